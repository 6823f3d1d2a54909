'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("RCCarDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class RCCarDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableChassis As ChassisDataTable
    
    Private tableFrHingePinShim As FrHingePinShimDataTable
    
    Private tableFrInnerCamber As FrInnerCamberDataTable
    
    Private tableFrOuterCamber As FrOuterCamberDataTable
    
    Private tableFrSuspension As FrSuspensionDataTable
    
    Private tableRrHingePinShim As RrHingePinShimDataTable
    
    Private tableRrInnerCamber As RrInnerCamberDataTable
    
    Private tableRrOuterCamber As RrOuterCamberDataTable
    
    Private tableRrSuspension As RrSuspensionDataTable
    
    Private relationChassis_FrSuspension As Global.System.Data.DataRelation
    
    Private relationChassis_RrSuspension As Global.System.Data.DataRelation
    
    Private relationFrSuspension_FrHingePinShim As Global.System.Data.DataRelation
    
    Private relationFrSuspension_FrInnerCamber As Global.System.Data.DataRelation
    
    Private relationFrSuspension_FrOuterCamber As Global.System.Data.DataRelation
    
    Private relationRrSuspension_RrInnerCamber As Global.System.Data.DataRelation
    
    Private relationRrSuspension_RrOuterCamber As Global.System.Data.DataRelation
    
    Private relationRrSuspension_RrHingePinShim As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Chassis")) Is Nothing) Then
                MyBase.Tables.Add(New ChassisDataTable(ds.Tables("Chassis")))
            End If
            If (Not (ds.Tables("FrHingePinShim")) Is Nothing) Then
                MyBase.Tables.Add(New FrHingePinShimDataTable(ds.Tables("FrHingePinShim")))
            End If
            If (Not (ds.Tables("FrInnerCamber")) Is Nothing) Then
                MyBase.Tables.Add(New FrInnerCamberDataTable(ds.Tables("FrInnerCamber")))
            End If
            If (Not (ds.Tables("FrOuterCamber")) Is Nothing) Then
                MyBase.Tables.Add(New FrOuterCamberDataTable(ds.Tables("FrOuterCamber")))
            End If
            If (Not (ds.Tables("FrSuspension")) Is Nothing) Then
                MyBase.Tables.Add(New FrSuspensionDataTable(ds.Tables("FrSuspension")))
            End If
            If (Not (ds.Tables("RrHingePinShim")) Is Nothing) Then
                MyBase.Tables.Add(New RrHingePinShimDataTable(ds.Tables("RrHingePinShim")))
            End If
            If (Not (ds.Tables("RrInnerCamber")) Is Nothing) Then
                MyBase.Tables.Add(New RrInnerCamberDataTable(ds.Tables("RrInnerCamber")))
            End If
            If (Not (ds.Tables("RrOuterCamber")) Is Nothing) Then
                MyBase.Tables.Add(New RrOuterCamberDataTable(ds.Tables("RrOuterCamber")))
            End If
            If (Not (ds.Tables("RrSuspension")) Is Nothing) Then
                MyBase.Tables.Add(New RrSuspensionDataTable(ds.Tables("RrSuspension")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Chassis() As ChassisDataTable
        Get
            Return Me.tableChassis
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FrHingePinShim() As FrHingePinShimDataTable
        Get
            Return Me.tableFrHingePinShim
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FrInnerCamber() As FrInnerCamberDataTable
        Get
            Return Me.tableFrInnerCamber
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FrOuterCamber() As FrOuterCamberDataTable
        Get
            Return Me.tableFrOuterCamber
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FrSuspension() As FrSuspensionDataTable
        Get
            Return Me.tableFrSuspension
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RrHingePinShim() As RrHingePinShimDataTable
        Get
            Return Me.tableRrHingePinShim
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RrInnerCamber() As RrInnerCamberDataTable
        Get
            Return Me.tableRrInnerCamber
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RrOuterCamber() As RrOuterCamberDataTable
        Get
            Return Me.tableRrOuterCamber
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RrSuspension() As RrSuspensionDataTable
        Get
            Return Me.tableRrSuspension
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As RCCarDataSet = CType(MyBase.Clone,RCCarDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("Chassis")) Is Nothing) Then
                MyBase.Tables.Add(New ChassisDataTable(ds.Tables("Chassis")))
            End If
            If (Not (ds.Tables("FrHingePinShim")) Is Nothing) Then
                MyBase.Tables.Add(New FrHingePinShimDataTable(ds.Tables("FrHingePinShim")))
            End If
            If (Not (ds.Tables("FrInnerCamber")) Is Nothing) Then
                MyBase.Tables.Add(New FrInnerCamberDataTable(ds.Tables("FrInnerCamber")))
            End If
            If (Not (ds.Tables("FrOuterCamber")) Is Nothing) Then
                MyBase.Tables.Add(New FrOuterCamberDataTable(ds.Tables("FrOuterCamber")))
            End If
            If (Not (ds.Tables("FrSuspension")) Is Nothing) Then
                MyBase.Tables.Add(New FrSuspensionDataTable(ds.Tables("FrSuspension")))
            End If
            If (Not (ds.Tables("RrHingePinShim")) Is Nothing) Then
                MyBase.Tables.Add(New RrHingePinShimDataTable(ds.Tables("RrHingePinShim")))
            End If
            If (Not (ds.Tables("RrInnerCamber")) Is Nothing) Then
                MyBase.Tables.Add(New RrInnerCamberDataTable(ds.Tables("RrInnerCamber")))
            End If
            If (Not (ds.Tables("RrOuterCamber")) Is Nothing) Then
                MyBase.Tables.Add(New RrOuterCamberDataTable(ds.Tables("RrOuterCamber")))
            End If
            If (Not (ds.Tables("RrSuspension")) Is Nothing) Then
                MyBase.Tables.Add(New RrSuspensionDataTable(ds.Tables("RrSuspension")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableChassis = CType(MyBase.Tables("Chassis"),ChassisDataTable)
        If (initTable = true) Then
            If (Not (Me.tableChassis) Is Nothing) Then
                Me.tableChassis.InitVars
            End If
        End If
        Me.tableFrHingePinShim = CType(MyBase.Tables("FrHingePinShim"),FrHingePinShimDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFrHingePinShim) Is Nothing) Then
                Me.tableFrHingePinShim.InitVars
            End If
        End If
        Me.tableFrInnerCamber = CType(MyBase.Tables("FrInnerCamber"),FrInnerCamberDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFrInnerCamber) Is Nothing) Then
                Me.tableFrInnerCamber.InitVars
            End If
        End If
        Me.tableFrOuterCamber = CType(MyBase.Tables("FrOuterCamber"),FrOuterCamberDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFrOuterCamber) Is Nothing) Then
                Me.tableFrOuterCamber.InitVars
            End If
        End If
        Me.tableFrSuspension = CType(MyBase.Tables("FrSuspension"),FrSuspensionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFrSuspension) Is Nothing) Then
                Me.tableFrSuspension.InitVars
            End If
        End If
        Me.tableRrHingePinShim = CType(MyBase.Tables("RrHingePinShim"),RrHingePinShimDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRrHingePinShim) Is Nothing) Then
                Me.tableRrHingePinShim.InitVars
            End If
        End If
        Me.tableRrInnerCamber = CType(MyBase.Tables("RrInnerCamber"),RrInnerCamberDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRrInnerCamber) Is Nothing) Then
                Me.tableRrInnerCamber.InitVars
            End If
        End If
        Me.tableRrOuterCamber = CType(MyBase.Tables("RrOuterCamber"),RrOuterCamberDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRrOuterCamber) Is Nothing) Then
                Me.tableRrOuterCamber.InitVars
            End If
        End If
        Me.tableRrSuspension = CType(MyBase.Tables("RrSuspension"),RrSuspensionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRrSuspension) Is Nothing) Then
                Me.tableRrSuspension.InitVars
            End If
        End If
        Me.relationChassis_FrSuspension = Me.Relations("Chassis_FrSuspension")
        Me.relationChassis_RrSuspension = Me.Relations("Chassis_RrSuspension")
        Me.relationFrSuspension_FrHingePinShim = Me.Relations("FrSuspension_FrHingePinShim")
        Me.relationFrSuspension_FrInnerCamber = Me.Relations("FrSuspension_FrInnerCamber")
        Me.relationFrSuspension_FrOuterCamber = Me.Relations("FrSuspension_FrOuterCamber")
        Me.relationRrSuspension_RrInnerCamber = Me.Relations("RrSuspension_RrInnerCamber")
        Me.relationRrSuspension_RrOuterCamber = Me.Relations("RrSuspension_RrOuterCamber")
        Me.relationRrSuspension_RrHingePinShim = Me.Relations("RrSuspension_RrHingePinShim")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "RCCarDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/RCCarDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableChassis = New ChassisDataTable
        MyBase.Tables.Add(Me.tableChassis)
        Me.tableFrHingePinShim = New FrHingePinShimDataTable
        MyBase.Tables.Add(Me.tableFrHingePinShim)
        Me.tableFrInnerCamber = New FrInnerCamberDataTable
        MyBase.Tables.Add(Me.tableFrInnerCamber)
        Me.tableFrOuterCamber = New FrOuterCamberDataTable
        MyBase.Tables.Add(Me.tableFrOuterCamber)
        Me.tableFrSuspension = New FrSuspensionDataTable
        MyBase.Tables.Add(Me.tableFrSuspension)
        Me.tableRrHingePinShim = New RrHingePinShimDataTable
        MyBase.Tables.Add(Me.tableRrHingePinShim)
        Me.tableRrInnerCamber = New RrInnerCamberDataTable
        MyBase.Tables.Add(Me.tableRrInnerCamber)
        Me.tableRrOuterCamber = New RrOuterCamberDataTable
        MyBase.Tables.Add(Me.tableRrOuterCamber)
        Me.tableRrSuspension = New RrSuspensionDataTable
        MyBase.Tables.Add(Me.tableRrSuspension)
        Me.relationChassis_FrSuspension = New Global.System.Data.DataRelation("Chassis_FrSuspension", New Global.System.Data.DataColumn() {Me.tableChassis.ChassisIDColumn}, New Global.System.Data.DataColumn() {Me.tableFrSuspension.ChassisIDColumn}, false)
        Me.Relations.Add(Me.relationChassis_FrSuspension)
        Me.relationChassis_RrSuspension = New Global.System.Data.DataRelation("Chassis_RrSuspension", New Global.System.Data.DataColumn() {Me.tableChassis.ChassisIDColumn}, New Global.System.Data.DataColumn() {Me.tableRrSuspension.ChassisIDColumn}, false)
        Me.Relations.Add(Me.relationChassis_RrSuspension)
        Me.relationFrSuspension_FrHingePinShim = New Global.System.Data.DataRelation("FrSuspension_FrHingePinShim", New Global.System.Data.DataColumn() {Me.tableFrSuspension.SuspIDColumn}, New Global.System.Data.DataColumn() {Me.tableFrHingePinShim.SuspIDColumn}, false)
        Me.Relations.Add(Me.relationFrSuspension_FrHingePinShim)
        Me.relationFrSuspension_FrInnerCamber = New Global.System.Data.DataRelation("FrSuspension_FrInnerCamber", New Global.System.Data.DataColumn() {Me.tableFrSuspension.SuspIDColumn}, New Global.System.Data.DataColumn() {Me.tableFrInnerCamber.SuspIDColumn}, false)
        Me.Relations.Add(Me.relationFrSuspension_FrInnerCamber)
        Me.relationFrSuspension_FrOuterCamber = New Global.System.Data.DataRelation("FrSuspension_FrOuterCamber", New Global.System.Data.DataColumn() {Me.tableFrSuspension.SuspIDColumn}, New Global.System.Data.DataColumn() {Me.tableFrOuterCamber.SuspIDColumn}, false)
        Me.Relations.Add(Me.relationFrSuspension_FrOuterCamber)
        Me.relationRrSuspension_RrInnerCamber = New Global.System.Data.DataRelation("RrSuspension_RrInnerCamber", New Global.System.Data.DataColumn() {Me.tableRrSuspension.SuspIDColumn}, New Global.System.Data.DataColumn() {Me.tableRrInnerCamber.SuspIDColumn}, false)
        Me.Relations.Add(Me.relationRrSuspension_RrInnerCamber)
        Me.relationRrSuspension_RrOuterCamber = New Global.System.Data.DataRelation("RrSuspension_RrOuterCamber", New Global.System.Data.DataColumn() {Me.tableRrSuspension.SuspIDColumn}, New Global.System.Data.DataColumn() {Me.tableRrOuterCamber.SuspIDColumn}, false)
        Me.Relations.Add(Me.relationRrSuspension_RrOuterCamber)
        Me.relationRrSuspension_RrHingePinShim = New Global.System.Data.DataRelation("RrSuspension_RrHingePinShim", New Global.System.Data.DataColumn() {Me.tableRrSuspension.SuspIDColumn}, New Global.System.Data.DataColumn() {Me.tableRrHingePinShim.SuspIDColumn}, false)
        Me.Relations.Add(Me.relationRrSuspension_RrHingePinShim)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeChassis() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFrHingePinShim() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFrInnerCamber() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFrOuterCamber() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFrSuspension() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRrHingePinShim() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRrInnerCamber() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRrOuterCamber() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRrSuspension() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As RCCarDataSet = New RCCarDataSet
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ChassisDataTable
        Inherits Global.System.Data.TypedTableBase(Of ChassisRow)
        
        Private columnChassisID As Global.System.Data.DataColumn
        
        Private columnChassisName As Global.System.Data.DataColumn
        
        Private columnCarWidth As Global.System.Data.DataColumn
        
        Private columnChassisWidth As Global.System.Data.DataColumn
        
        Private columnChassisThk As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Chassis"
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
        Public ReadOnly Property ChassisIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChassisID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChassisNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChassisName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CarWidthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCarWidth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChassisWidthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChassisWidth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChassisThkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChassisThk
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ChassisRow
            Get
                Return CType(Me.Rows(index),ChassisRow)
            End Get
        End Property
        
        Public Event ChassisRowChanging As ChassisRowChangeEventHandler
        
        Public Event ChassisRowChanged As ChassisRowChangeEventHandler
        
        Public Event ChassisRowDeleting As ChassisRowChangeEventHandler
        
    End Class
    
End Class
