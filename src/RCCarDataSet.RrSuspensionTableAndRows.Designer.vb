Partial Public Class RCCarDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RrOuterCamberDataTable
        Inherits Global.System.Data.TypedTableBase(Of RrOuterCamberRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent RrOuterCamberRowDeleted(Me, New RrOuterCamberRowChangeEvent(CType(e.Row,RrOuterCamberRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent RrOuterCamberRowDeleting(Me, New RrOuterCamberRowChangeEvent(CType(e.Row,RrOuterCamberRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRrOuterCamberRow(ByVal row As RrOuterCamberRow)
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
            attribute2.FixedValue = "RrOuterCamberDataTable"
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
    Public Class RrSuspensionDataTable
        Inherits Global.System.Data.TypedTableBase(Of RrSuspensionRow)
        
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
            Me.TableName = "RrSuspension"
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
        Public ReadOnly Property SuspIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuspID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RideHghtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRideHght
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property X1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnX1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Y1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnY1
            End Get
        End Property
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As RrSuspensionRow
            Get
                Return CType(Me.Rows(index),RrSuspensionRow)
            End Get
        End Property
        
        Public Event RrSuspensionRowChanging As RrSuspensionRowChangeEventHandler
        
        Public Event RrSuspensionRowChanged As RrSuspensionRowChangeEventHandler
        
        Public Event RrSuspensionRowDeleting As RrSuspensionRowChangeEventHandler
        
        Public Event RrSuspensionRowDeleted As RrSuspensionRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddRrSuspensionRow(ByVal row As RrSuspensionRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddRrSuspensionRow( _
                    ByVal RideHght As Single,  _
                    ByVal X1 As Single,  _
                    ByVal Y1 As Single,  _
                    ByVal Larm As Single,  _
                    ByVal X2 As Single,  _
                    ByVal Y2 As Single,  _
                    ByVal LCambLnk As Single,  _
                    ByVal Laxle As Single,  _
                    ByVal LKing As Single,  _
                    ByVal parentChassisRowByChassis_RrSuspension As ChassisRow,  _
                    ByVal Camber As Single,  _
                    ByVal TireDia As Single,  _
                    ByVal TireWidth As Single) As RrSuspensionRow
            Dim rowRrSuspensionRow As RrSuspensionRow = CType(Me.NewRow,RrSuspensionRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, RideHght, X1, Y1, Larm, X2, Y2, LCambLnk, Laxle, LKing, Nothing, Camber, TireDia, TireWidth}
            If (Not (parentChassisRowByChassis_RrSuspension) Is Nothing) Then
                columnValuesArray(10) = parentChassisRowByChassis_RrSuspension(0)
            End If
            rowRrSuspensionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRrSuspensionRow)
            Return rowRrSuspensionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySuspID(ByVal SuspID As Integer) As RrSuspensionRow
            Return CType(Me.Rows.Find(New Object() {SuspID}),RrSuspensionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RrSuspensionDataTable = CType(MyBase.Clone,RrSuspensionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RrSuspensionDataTable()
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
            Me.columnChassisID.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewRrSuspensionRow() As RrSuspensionRow
            Return CType(Me.NewRow,RrSuspensionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RrSuspensionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RrSuspensionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent RrSuspensionRowChanged(Me, New RrSuspensionRowChangeEvent(CType(e.Row,RrSuspensionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent RrSuspensionRowChanging(Me, New RrSuspensionRowChangeEvent(CType(e.Row,RrSuspensionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent RrSuspensionRowDeleted(Me, New RrSuspensionRowChangeEvent(CType(e.Row,RrSuspensionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent RrSuspensionRowDeleting(Me, New RrSuspensionRowChangeEvent(CType(e.Row,RrSuspensionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRrSuspensionRow(ByVal row As RrSuspensionRow)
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
            attribute2.FixedValue = "RrSuspensionDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ChassisRow
        Inherits Global.System.Data.DataRow
        
        Private tableChassis As ChassisDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableChassis = CType(Me.Table,ChassisDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChassisID() As Integer
            Get
                Return CType(Me(Me.tableChassis.ChassisIDColumn),Integer)
            End Get
            Set
                Me(Me.tableChassis.ChassisIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChassisName() As String
            Get
                Return CType(Me(Me.tableChassis.ChassisNameColumn),String)
            End Get
            Set
                Me(Me.tableChassis.ChassisNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CarWidth() As Single
            Get
                Return CType(Me(Me.tableChassis.CarWidthColumn),Single)
            End Get
            Set
                Me(Me.tableChassis.CarWidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChassisWidth() As Single
            Get
                Return CType(Me(Me.tableChassis.ChassisWidthColumn),Single)
            End Get
            Set
                Me(Me.tableChassis.ChassisWidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChassisThk() As Single
            Get
                Return CType(Me(Me.tableChassis.ChassisThkColumn),Single)
            End Get
            Set
                Me(Me.tableChassis.ChassisThkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetFrSuspensionRows() As FrSuspensionRow()
            If (Me.Table.ChildRelations("Chassis_FrSuspension") Is Nothing) Then
                Return New FrSuspensionRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Chassis_FrSuspension")),FrSuspensionRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetRrSuspensionRows() As RrSuspensionRow()
            If (Me.Table.ChildRelations("Chassis_RrSuspension") Is Nothing) Then
                Return New RrSuspensionRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Chassis_RrSuspension")),RrSuspensionRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FrHingePinShimRow
        Inherits Global.System.Data.DataRow
        
        Private tableFrHingePinShim As FrHingePinShimDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFrHingePinShim = CType(Me.Table,FrHingePinShimDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FrHPinID() As Integer
            Get
                Return CType(Me(Me.tableFrHingePinShim.FrHPinIDColumn),Integer)
            End Get
            Set
                Me(Me.tableFrHingePinShim.FrHPinIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShimThk() As Single
            Get
                Return CType(Me(Me.tableFrHingePinShim.ShimThkColumn),Single)
            End Get
            Set
                Me(Me.tableFrHingePinShim.ShimThkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SuspID() As Integer
            Get
                Return CType(Me(Me.tableFrHingePinShim.SuspIDColumn),Integer)
            End Get
            Set
                Me(Me.tableFrHingePinShim.SuspIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FrSuspensionRow() As FrSuspensionRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FrSuspension_FrHingePinShim")),FrSuspensionRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FrSuspension_FrHingePinShim"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class FrInnerCamberRow
        Inherits Global.System.Data.DataRow
        
        Private tableFrInnerCamber As FrInnerCamberDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFrInnerCamber = CType(Me.Table,FrInnerCamberDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HorOffset() As Single
            Get
                Return CType(Me(Me.tableFrInnerCamber.HorOffsetColumn),Single)
            End Get
            Set
                Me(Me.tableFrInnerCamber.HorOffsetColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
