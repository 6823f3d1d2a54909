Option Strict Off
Option Explicit On

Partial Public Class RCCarDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RrHingePinShimDataTable
        Inherits Global.System.Data.TypedTableBase(Of RrHingePinShimRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As RCCarDataSet = New RCCarDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "RrHingePinShimDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RrInnerCamberDataTable
        Inherits Global.System.Data.TypedTableBase(Of RrInnerCamberRow)
        
        Private columnOCambID As Global.System.Data.DataColumn
        
        Private columnHorOffset As Global.System.Data.DataColumn
        
        Private columnVertOffset As Global.System.Data.DataColumn
        
        Private columnSuspID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RrInnerCamber"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OCambIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOCambID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HorOffsetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHorOffset
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VertOffsetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVertOffset
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SuspIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuspID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As RrInnerCamberRow
            Get
                Return CType(Me.Rows(index),RrInnerCamberRow)
            End Get
        End Property
        
        Public Event RrInnerCamberRowChanging As RrInnerCamberRowChangeEventHandler
        
        Public Event RrInnerCamberRowChanged As RrInnerCamberRowChangeEventHandler
        
        Public Event RrInnerCamberRowDeleting As RrInnerCamberRowChangeEventHandler
        
        Public Event RrInnerCamberRowDeleted As RrInnerCamberRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddRrInnerCamberRow(ByVal row As RrInnerCamberRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddRrInnerCamberRow(ByVal HorOffset As Single, ByVal VertOffset As Single, ByVal parentRrSuspensionRowByRrSuspension_RrInnerCamber As RrSuspensionRow) As RrInnerCamberRow
            Dim rowRrInnerCamberRow As RrInnerCamberRow = CType(Me.NewRow,RrInnerCamberRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, HorOffset, VertOffset, Nothing}
            If (Not (parentRrSuspensionRowByRrSuspension_RrInnerCamber) Is Nothing) Then
                columnValuesArray(3) = parentRrSuspensionRowByRrSuspension_RrInnerCamber(0)
            End If
            rowRrInnerCamberRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRrInnerCamberRow)
            Return rowRrInnerCamberRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByOCambID(ByVal OCambID As Integer) As RrInnerCamberRow
            Return CType(Me.Rows.Find(New Object() {OCambID}),RrInnerCamberRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RrInnerCamberDataTable = CType(MyBase.Clone,RrInnerCamberDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RrInnerCamberDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnOCambID = MyBase.Columns("OCambID")
            Me.columnHorOffset = MyBase.Columns("HorOffset")
            Me.columnVertOffset = MyBase.Columns("VertOffset")
            Me.columnSuspID = MyBase.Columns("SuspID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnOCambID = New Global.System.Data.DataColumn("OCambID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOCambID)
            Me.columnHorOffset = New Global.System.Data.DataColumn("HorOffset", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHorOffset)
            Me.columnVertOffset = New Global.System.Data.DataColumn("VertOffset", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVertOffset)
            Me.columnSuspID = New Global.System.Data.DataColumn("SuspID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuspID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnOCambID}, true))
            Me.columnOCambID.AutoIncrement = true
            Me.columnOCambID.AutoIncrementSeed = -1
            Me.columnOCambID.AutoIncrementStep = -1
            Me.columnOCambID.AllowDBNull = false
            Me.columnOCambID.ReadOnly = true
            Me.columnOCambID.Unique = true
            Me.columnHorOffset.AllowDBNull = false
            Me.columnVertOffset.AllowDBNull = false
            Me.columnSuspID.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewRrInnerCamberRow() As RrInnerCamberRow
            Return CType(Me.NewRow,RrInnerCamberRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RrInnerCamberRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RrInnerCamberRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RrInnerCamberRowChangedEvent) Is Nothing) Then
                RaiseEvent RrInnerCamberRowChanged(Me, New RrInnerCamberRowChangeEvent(CType(e.Row,RrInnerCamberRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RrInnerCamberRowChangingEvent) Is Nothing) Then
                RaiseEvent RrInnerCamberRowChanging(Me, New RrInnerCamberRowChangeEvent(CType(e.Row,RrInnerCamberRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RrInnerCamberRowDeletedEvent) Is Nothing) Then
                RaiseEvent RrInnerCamberRowDeleted(Me, New RrInnerCamberRowChangeEvent(CType(e.Row,RrInnerCamberRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RrInnerCamberRowDeletingEvent) Is Nothing) Then
                RaiseEvent RrInnerCamberRowDeleting(Me, New RrInnerCamberRowChangeEvent(CType(e.Row,RrInnerCamberRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRrInnerCamberRow(ByVal row As RrInnerCamberRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As RCCarDataSet = New RCCarDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "RrInnerCamberDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class RrOuterCamberDataTable
        Inherits Global.System.Data.TypedTableBase(Of RrOuterCamberRow)
        
        Private columnOCambID As Global.System.Data.DataColumn
        
        Private columnHorOffset As Global.System.Data.DataColumn
        
        Private columnVertOffset As Global.System.Data.DataColumn
        
        Private columnSuspID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RrOuterCamber"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OCambIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOCambID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HorOffsetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHorOffset
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VertOffsetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVertOffset
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SuspIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuspID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As RrOuterCamberRow
            Get
                Return CType(Me.Rows(index),RrOuterCamberRow)
            End Get
        End Property
        
        Public Event RrOuterCamberRowChanging As RrOuterCamberRowChangeEventHandler
        
        Public Event RrOuterCamberRowChanged As RrOuterCamberRowChangeEventHandler
        
        Public Event RrOuterCamberRowDeleting As RrOuterCamberRowChangeEventHandler
        
        Public Event RrOuterCamberRowDeleted As RrOuterCamberRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddRrOuterCamberRow(ByVal row As RrOuterCamberRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddRrOuterCamberRow(ByVal HorOffset As Single, ByVal VertOffset As Single, ByVal parentRrSuspensionRowByRrSuspension_RrOuterCamber As RrSuspensionRow) As RrOuterCamberRow
            Dim rowRrOuterCamberRow As RrOuterCamberRow = CType(Me.NewRow,RrOuterCamberRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, HorOffset, VertOffset, Nothing}
            If (Not (parentRrSuspensionRowByRrSuspension_RrOuterCamber) Is Nothing) Then
                columnValuesArray(3) = parentRrSuspensionRowByRrSuspension_RrOuterCamber(0)
            End If
            rowRrOuterCamberRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRrOuterCamberRow)
            Return rowRrOuterCamberRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByOCambID(ByVal OCambID As Integer) As RrOuterCamberRow
            Return CType(Me.Rows.Find(New Object() {OCambID}),RrOuterCamberRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RrOuterCamberDataTable = CType(MyBase.Clone,RrOuterCamberDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RrOuterCamberDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnOCambID = MyBase.Columns("OCambID")
            Me.columnHorOffset = MyBase.Columns("HorOffset")
            Me.columnVertOffset = MyBase.Columns("VertOffset")
            Me.columnSuspID = MyBase.Columns("SuspID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnOCambID = New Global.System.Data.DataColumn("OCambID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOCambID)
            Me.columnHorOffset = New Global.System.Data.DataColumn("HorOffset", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHorOffset)
            Me.columnVertOffset = New Global.System.Data.DataColumn("VertOffset", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVertOffset)
            Me.columnSuspID = New Global.System.Data.DataColumn("SuspID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuspID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnOCambID}, true))
            Me.columnOCambID.AutoIncrement = true
            Me.columnOCambID.AutoIncrementSeed = -1
            Me.columnOCambID.AutoIncrementStep = -1
            Me.columnOCambID.AllowDBNull = false
            Me.columnOCambID.ReadOnly = true
            Me.columnOCambID.Unique = true
            Me.columnHorOffset.AllowDBNull = false
            Me.columnVertOffset.AllowDBNull = false
            Me.columnSuspID.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewRrOuterCamberRow() As RrOuterCamberRow
            Return CType(Me.NewRow,RrOuterCamberRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RrOuterCamberRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RrOuterCamberRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RrOuterCamberRowChangedEvent) Is Nothing) Then
                RaiseEvent RrOuterCamberRowChanged(Me, New RrOuterCamberRowChangeEvent(CType(e.Row,RrOuterCamberRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RrOuterCamberRowChangingEvent) Is Nothing) Then
                RaiseEvent RrOuterCamberRowChanging(Me, New RrOuterCamberRowChangeEvent(CType(e.Row,RrOuterCamberRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
