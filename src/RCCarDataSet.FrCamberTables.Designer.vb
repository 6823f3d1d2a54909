Option Strict Off
Option Explicit On

Partial Public Class RCCarDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FrInnerCamberDataTable
        Inherits Global.System.Data.TypedTableBase(Of FrInnerCamberRow)
        
        Public Event FrInnerCamberRowDeleting As FrInnerCamberRowChangeEventHandler
        
        Public Event FrInnerCamberRowDeleted As FrInnerCamberRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFrInnerCamberRow(ByVal row As FrInnerCamberRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFrInnerCamberRow(ByVal HorOffset As Single, ByVal VertOffset As Single, ByVal parentFrSuspensionRowByFrSuspension_FrInnerCamber As FrSuspensionRow) As FrInnerCamberRow
            Dim rowFrInnerCamberRow As FrInnerCamberRow = CType(Me.NewRow,FrInnerCamberRow)
            Dim columnValuesArray() As Object = New Object() {HorOffset, VertOffset, Nothing, Nothing}
            If (Not (parentFrSuspensionRowByFrSuspension_FrInnerCamber) Is Nothing) Then
                columnValuesArray(2) = parentFrSuspensionRowByFrSuspension_FrInnerCamber(0)
            End If
            rowFrInnerCamberRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFrInnerCamberRow)
            Return rowFrInnerCamberRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByICambID(ByVal ICambID As Integer) As FrInnerCamberRow
            Return CType(Me.Rows.Find(New Object() {ICambID}),FrInnerCamberRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FrInnerCamberDataTable = CType(MyBase.Clone,FrInnerCamberDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FrInnerCamberDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnHorOffset = MyBase.Columns("HorOffset")
            Me.columnVertOffset = MyBase.Columns("VertOffset")
            Me.columnSuspID = MyBase.Columns("SuspID")
            Me.columnICambID = MyBase.Columns("ICambID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnHorOffset = New Global.System.Data.DataColumn("HorOffset", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHorOffset)
            Me.columnVertOffset = New Global.System.Data.DataColumn("VertOffset", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVertOffset)
            Me.columnSuspID = New Global.System.Data.DataColumn("SuspID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuspID)
            Me.columnICambID = New Global.System.Data.DataColumn("ICambID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnICambID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnICambID}, true))
            Me.columnHorOffset.AllowDBNull = false
            Me.columnVertOffset.AllowDBNull = false
            Me.columnSuspID.AllowDBNull = false
            Me.columnICambID.AutoIncrement = true
            Me.columnICambID.AutoIncrementSeed = -1
            Me.columnICambID.AutoIncrementStep = -1
            Me.columnICambID.AllowDBNull = false
            Me.columnICambID.ReadOnly = true
            Me.columnICambID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFrInnerCamberRow() As FrInnerCamberRow
            Return CType(Me.NewRow,FrInnerCamberRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FrInnerCamberRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FrInnerCamberRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FrInnerCamberRowChangedEvent) Is Nothing) Then
                RaiseEvent FrInnerCamberRowChanged(Me, New FrInnerCamberRowChangeEvent(CType(e.Row,FrInnerCamberRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FrInnerCamberRowChangingEvent) Is Nothing) Then
                RaiseEvent FrInnerCamberRowChanging(Me, New FrInnerCamberRowChangeEvent(CType(e.Row,FrInnerCamberRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FrInnerCamberRowDeletedEvent) Is Nothing) Then
                RaiseEvent FrInnerCamberRowDeleted(Me, New FrInnerCamberRowChangeEvent(CType(e.Row,FrInnerCamberRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FrInnerCamberRowDeletingEvent) Is Nothing) Then
                RaiseEvent FrInnerCamberRowDeleting(Me, New FrInnerCamberRowChangeEvent(CType(e.Row,FrInnerCamberRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFrInnerCamberRow(ByVal row As FrInnerCamberRow)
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
            attribute2.FixedValue = "FrInnerCamberDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FrOuterCamberDataTable
        Inherits Global.System.Data.TypedTableBase(Of FrOuterCamberRow)
        
        Private columnOCambID As Global.System.Data.DataColumn
        
        Private columnHorOffset As Global.System.Data.DataColumn
        
        Private columnVertOffset As Global.System.Data.DataColumn
        
        Private columnSuspID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FrOuterCamber"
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
        Public ReadOnly Property OCambIDColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnOCambID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HorOffsetColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnHorOffset
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VertOffsetColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnVertOffset
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SuspIDColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnSuspID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FrOuterCamberRow
            Get
                Return CType(Me.Rows(index),FrOuterCamberRow)
            End Get
        End Property
        
        Public Event FrOuterCamberRowChanging As FrOuterCamberRowChangeEventHandler
        
        Public Event FrOuterCamberRowChanged As FrOuterCamberRowChangeEventHandler
        
        Public Event FrOuterCamberRowDeleting As FrOuterCamberRowChangeEventHandler
        
        Public Event FrOuterCamberRowDeleted As FrOuterCamberRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFrOuterCamberRow(ByVal row As FrOuterCamberRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFrOuterCamberRow(ByVal HorOffset As Single, ByVal VertOffset As Single, ByVal parentFrSuspensionRowByFrSuspension_FrOuterCamber As FrSuspensionRow) As FrOuterCamberRow
            Dim rowFrOuterCamberRow As FrOuterCamberRow = CType(Me.NewRow,FrOuterCamberRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, HorOffset, VertOffset, Nothing}
            If (Not (parentFrSuspensionRowByFrSuspension_FrOuterCamber) Is Nothing) Then
                columnValuesArray(3) = parentFrSuspensionRowByFrSuspension_FrOuterCamber(0)
            End If
            rowFrOuterCamberRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFrOuterCamberRow)
            Return rowFrOuterCamberRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByOCambID(ByVal OCambID As Integer) As FrOuterCamberRow
            Return CType(Me.Rows.Find(New Object() {OCambID}),FrOuterCamberRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FrOuterCamberDataTable = CType(MyBase.Clone,FrOuterCamberDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FrOuterCamberDataTable()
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
        Public Function NewFrOuterCamberRow() As FrOuterCamberRow
            Return CType(Me.NewRow,FrOuterCamberRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FrOuterCamberRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FrOuterCamberRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FrOuterCamberRowChangedEvent) Is Nothing) Then
                RaiseEvent FrOuterCamberRowChanged(Me, New FrOuterCamberRowChangeEvent(CType(e.Row,FrOuterCamberRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FrOuterCamberRowChangingEvent) Is Nothing) Then
                RaiseEvent FrOuterCamberRowChanging(Me, New FrOuterCamberRowChangeEvent(CType(e.Row,FrOuterCamberRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FrOuterCamberRowDeletedEvent) Is Nothing) Then
                RaiseEvent FrOuterCamberRowDeleted(Me, New FrOuterCamberRowChangeEvent(CType(e.Row,FrOuterCamberRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FrOuterCamberRowDeletingEvent) Is Nothing) Then
                RaiseEvent FrOuterCamberRowDeleting(Me, New FrOuterCamberRowChangeEvent(CType(e.Row,FrOuterCamberRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFrOuterCamberRow(ByVal row As FrOuterCamberRow)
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
            attribute2.FixedValue = "FrOuterCamberDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FrSuspensionDataTable
        Inherits Global.System.Data.TypedTableBase(Of FrSuspensionRow)
        
        Private columnSuspID As Global.System.Data.DataColumn
        
        Private columnRideHght As Global.System.Data.DataColumn
        
        Private columnX1 As Global.System.Data.DataColumn
        
        Private columnY1 As Global.System.Data.DataColumn
        
        Private columnLarm As Global.System.Data.DataColumn
        
        Private columnX2 As Global.System.Data.DataColumn
        
        Private columnY2 As Global.System.Data.DataColumn
        
        Private columnLCambLnk As Global.System.Data.DataColumn
        
        Private columnLaxle As Global.System.Data.DataColumn
        
        Private columnLKing As Global.System.Data.DataColumn
        
        Private columnChassisID As Global.System.Data.DataColumn
        
        Private columnCamber As Global.System.Data.DataColumn
        
        Private columnTireDia As Global.System.Data.DataColumn
        
        Private columnTireWidth As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FrSuspension"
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
        Public ReadOnly Property SuspIDColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnSuspID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RideHghtColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnRideHght
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property X1Column As Global.System.Data.DataColumn
            Get
                Return Me.columnX1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Y1Column As Global.System.Data.DataColumn
            Get
                Return Me.columnY1
            End Get
        End Property
        
    End Class
    
End Class
