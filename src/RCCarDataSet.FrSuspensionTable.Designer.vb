Option Strict Off
Option Explicit On

Partial Public Class RCCarDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FrSuspensionDataTable
        Inherits Global.System.Data.TypedTableBase(Of FrSuspensionRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LarmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLarm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property X2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnX2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Y2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnY2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LCambLnkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLCambLnk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LaxleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLaxle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LKingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLKing
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChassisIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChassisID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CamberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCamber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TireDiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTireDia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TireWidthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTireWidth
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FrSuspensionRow
            Get
                Return CType(Me.Rows(index),FrSuspensionRow)
            End Get
        End Property
        
        Public Event FrSuspensionRowChanging As FrSuspensionRowChangeEventHandler
        
        Public Event FrSuspensionRowChanged As FrSuspensionRowChangeEventHandler
        
        Public Event FrSuspensionRowDeleting As FrSuspensionRowChangeEventHandler
        
        Public Event FrSuspensionRowDeleted As FrSuspensionRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFrSuspensionRow(ByVal row As FrSuspensionRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFrSuspensionRow(ByVal RideHght As Single, ByVal X1 As Single, ByVal Y1 As Single, ByVal Larm As Single, ByVal X2 As Single, ByVal Y2 As Single, ByVal LCambLnk As Single, ByVal Laxle As Single, ByVal LKing As Single, ByVal parentChassisRowByChassis_FrSuspension As ChassisRow, ByVal Camber As Single, ByVal TireDia As Single, ByVal TireWidth As Single) As FrSuspensionRow
            Dim rowFrSuspensionRow As FrSuspensionRow = CType(Me.NewRow,FrSuspensionRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, RideHght, X1, Y1, Larm, X2, Y2, LCambLnk, Laxle, LKing, Nothing, Camber, TireDia, TireWidth}
            If (Not (parentChassisRowByChassis_FrSuspension) Is Nothing) Then
                columnValuesArray(10) = parentChassisRowByChassis_FrSuspension(0)
            End If
            rowFrSuspensionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFrSuspensionRow)
            Return rowFrSuspensionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySuspID(ByVal SuspID As Integer) As FrSuspensionRow
            Return CType(Me.Rows.Find(New Object() {SuspID}),FrSuspensionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FrSuspensionDataTable = CType(MyBase.Clone,FrSuspensionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FrSuspensionDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSuspID = MyBase.Columns("SuspID")
            Me.columnRideHght = MyBase.Columns("RideHght")
            Me.columnX1 = MyBase.Columns("X1")
            Me.columnY1 = MyBase.Columns("Y1")
            Me.columnLarm = MyBase.Columns("Larm")
            Me.columnX2 = MyBase.Columns("X2")
            Me.columnY2 = MyBase.Columns("Y2")
            Me.columnLCambLnk = MyBase.Columns("LCambLnk")
            Me.columnLaxle = MyBase.Columns("Laxle")
            Me.columnLKing = MyBase.Columns("LKing")
            Me.columnChassisID = MyBase.Columns("ChassisID")
            Me.columnCamber = MyBase.Columns("Camber")
            Me.columnTireDia = MyBase.Columns("TireDia")
            Me.columnTireWidth = MyBase.Columns("TireWidth")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSuspID = New Global.System.Data.DataColumn("SuspID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuspID)
            Me.columnRideHght = New Global.System.Data.DataColumn("RideHght", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRideHght)
            Me.columnX1 = New Global.System.Data.DataColumn("X1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnX1)
            Me.columnY1 = New Global.System.Data.DataColumn("Y1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnY1)
            Me.columnLarm = New Global.System.Data.DataColumn("Larm", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLarm)
            Me.columnX2 = New Global.System.Data.DataColumn("X2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnX2)
            Me.columnY2 = New Global.System.Data.DataColumn("Y2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnY2)
            Me.columnLCambLnk = New Global.System.Data.DataColumn("LCambLnk", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLCambLnk)
            Me.columnLaxle = New Global.System.Data.DataColumn("Laxle", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLaxle)
            Me.columnLKing = New Global.System.Data.DataColumn("LKing", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLKing)
            Me.columnChassisID = New Global.System.Data.DataColumn("ChassisID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChassisID)
            Me.columnCamber = New Global.System.Data.DataColumn("Camber", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCamber)
            Me.columnTireDia = New Global.System.Data.DataColumn("TireDia", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTireDia)
            Me.columnTireWidth = New Global.System.Data.DataColumn("TireWidth", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTireWidth)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSuspID}, true))
            Me.columnSuspID.AutoIncrement = true
            Me.columnSuspID.AutoIncrementSeed = -1
            Me.columnSuspID.AutoIncrementStep = -1
            Me.columnSuspID.AllowDBNull = false
            Me.columnSuspID.ReadOnly = true
            Me.columnSuspID.Unique = true
            Me.columnRideHght.AllowDBNull = false
            Me.columnX1.AllowDBNull = false
            Me.columnY1.AllowDBNull = false
            Me.columnLarm.AllowDBNull = false
            Me.columnX2.AllowDBNull = false
            Me.columnY2.AllowDBNull = false
            Me.columnLCambLnk.AllowDBNull = false
            Me.columnLaxle.AllowDBNull = false
            Me.columnLKing.AllowDBNull = false
            Me.columnChassisID.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFrSuspensionRow() As FrSuspensionRow
            Return CType(Me.NewRow,FrSuspensionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FrSuspensionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FrSuspensionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FrSuspensionRowChangedEvent) Is Nothing) Then
                RaiseEvent FrSuspensionRowChanged(Me, New FrSuspensionRowChangeEvent(CType(e.Row,FrSuspensionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FrSuspensionRowChangingEvent) Is Nothing) Then
                RaiseEvent FrSuspensionRowChanging(Me, New FrSuspensionRowChangeEvent(CType(e.Row,FrSuspensionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FrSuspensionRowDeletedEvent) Is Nothing) Then
                RaiseEvent FrSuspensionRowDeleted(Me, New FrSuspensionRowChangeEvent(CType(e.Row,FrSuspensionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FrSuspensionRowDeletingEvent) Is Nothing) Then
                RaiseEvent FrSuspensionRowDeleting(Me, New FrSuspensionRowChangeEvent(CType(e.Row,FrSuspensionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFrSuspensionRow(ByVal row As FrSuspensionRow)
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
            attribute2.FixedValue = "FrSuspensionDataTable"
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
    Partial Public Class RrHingePinShimDataTable
        Inherits Global.System.Data.TypedTableBase(Of RrHingePinShimRow)
        
        Private columnShimThk As Global.System.Data.DataColumn
        
        Private columnSuspID As Global.System.Data.DataColumn
        
        Private columnRrHPinID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RrHingePinShim"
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
        Public ReadOnly Property ShimThkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShimThk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SuspIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuspID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RrHPinIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRrHPinID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As RrHingePinShimRow
            Get
                Return CType(Me.Rows(index),RrHingePinShimRow)
            End Get
        End Property
        
        Public Event RrHingePinShimRowChanging As RrHingePinShimRowChangeEventHandler
        
        Public Event RrHingePinShimRowChanged As RrHingePinShimRowChangeEventHandler
        
        Public Event RrHingePinShimRowDeleting As RrHingePinShimRowChangeEventHandler
        
        Public Event RrHingePinShimRowDeleted As RrHingePinShimRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddRrHingePinShimRow(ByVal row As RrHingePinShimRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddRrHingePinShimRow(ByVal ShimThk As Single, ByVal parentRrSuspensionRowByRrSuspension_RrHingePinShim As RrSuspensionRow) As RrHingePinShimRow
            Dim rowRrHingePinShimRow As RrHingePinShimRow = CType(Me.NewRow,RrHingePinShimRow)
            Dim columnValuesArray() As Object = New Object() {ShimThk, Nothing, Nothing}
            If (Not (parentRrSuspensionRowByRrSuspension_RrHingePinShim) Is Nothing) Then
                columnValuesArray(1) = parentRrSuspensionRowByRrSuspension_RrHingePinShim(0)
            End If
            rowRrHingePinShimRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRrHingePinShimRow)
            Return rowRrHingePinShimRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByRrHPinID(ByVal RrHPinID As Integer) As RrHingePinShimRow
            Return CType(Me.Rows.Find(New Object() {RrHPinID}),RrHingePinShimRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RrHingePinShimDataTable = CType(MyBase.Clone,RrHingePinShimDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RrHingePinShimDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnShimThk = MyBase.Columns("ShimThk")
            Me.columnSuspID = MyBase.Columns("SuspID")
            Me.columnRrHPinID = MyBase.Columns("RrHPinID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnShimThk = New Global.System.Data.DataColumn("ShimThk", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShimThk)
            Me.columnSuspID = New Global.System.Data.DataColumn("SuspID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuspID)
            Me.columnRrHPinID = New Global.System.Data.DataColumn("RrHPinID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRrHPinID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRrHPinID}, true))
            Me.columnShimThk.AllowDBNull = false
            Me.columnSuspID.AllowDBNull = false
            Me.columnRrHPinID.AutoIncrement = true
            Me.columnRrHPinID.AutoIncrementSeed = -1
            Me.columnRrHPinID.AutoIncrementStep = -1
            Me.columnRrHPinID.AllowDBNull = false
            Me.columnRrHPinID.ReadOnly = true
            Me.columnRrHPinID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewRrHingePinShimRow() As RrHingePinShimRow
            Return CType(Me.NewRow,RrHingePinShimRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RrHingePinShimRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RrHingePinShimRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RrHingePinShimRowChangedEvent) Is Nothing) Then
                RaiseEvent RrHingePinShimRowChanged(Me, New RrHingePinShimRowChangeEvent(CType(e.Row,RrHingePinShimRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RrHingePinShimRowChangingEvent) Is Nothing) Then
                RaiseEvent RrHingePinShimRowChanging(Me, New RrHingePinShimRowChangeEvent(CType(e.Row,RrHingePinShimRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RrHingePinShimRowDeletedEvent) Is Nothing) Then
                RaiseEvent RrHingePinShimRowDeleted(Me, New RrHingePinShimRowChangeEvent(CType(e.Row,RrHingePinShimRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RrHingePinShimRowDeletingEvent) Is Nothing) Then
                RaiseEvent RrHingePinShimRowDeleting(Me, New RrHingePinShimRowChangeEvent(CType(e.Row,RrHingePinShimRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRrHingePinShimRow(ByVal row As RrHingePinShimRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
