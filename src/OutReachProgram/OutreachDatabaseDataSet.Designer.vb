Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("OutreachDatabaseDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class OutreachDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableClient As ClientDataTable
    
    Private tableClothing_Services As Clothing_ServicesDataTable
    
    Private tableRequested_Services As Requested_ServicesDataTable
    
    Private tableContact_Info As Contact_InfoDataTable
    
    Private tableFinancial_Aid As Financial_AidDataTable
    
    Private tableFinancial_Info As Financial_InfoDataTable
    
    Private tableHousing_Services As Housing_ServicesDataTable
    
    Private tableHygene_Services As Hygene_ServicesDataTable
    
    Private tablePersonal_Info As Personal_InfoDataTable
    
    Private relationFK__Clothing_Ser__ID__1B0907CE As Global.System.Data.DataRelation
    
    Private relationFK__Requested_Se__ID__1920BF5C As Global.System.Data.DataRelation
    
    Private relationFK__Contact_Info__ID__117F9D94 As Global.System.Data.DataRelation
    
    Private relationFK__Financial_Ai__ID__15502E78 As Global.System.Data.DataRelation
    
    Private relationFK__Financial_In__ID__1367E606 As Global.System.Data.DataRelation
    
    Private relationFK__Housing_Serv__ID__1ED998B2 As Global.System.Data.DataRelation
    
    Private relationFK__Hygene_Servi__ID__1CF15040 As Global.System.Data.DataRelation
    
    Private relationFK__Personal_Inf__ID__173876EA As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Client")) Is Nothing) Then
                MyBase.Tables.Add(New ClientDataTable(ds.Tables("Client")))
            End If
            If (Not (ds.Tables("Clothing_Services")) Is Nothing) Then
                MyBase.Tables.Add(New Clothing_ServicesDataTable(ds.Tables("Clothing_Services")))
            End If
            If (Not (ds.Tables("Requested_Services")) Is Nothing) Then
                MyBase.Tables.Add(New Requested_ServicesDataTable(ds.Tables("Requested_Services")))
            End If
            If (Not (ds.Tables("Contact_Info")) Is Nothing) Then
                MyBase.Tables.Add(New Contact_InfoDataTable(ds.Tables("Contact_Info")))
            End If
            If (Not (ds.Tables("Financial_Aid")) Is Nothing) Then
                MyBase.Tables.Add(New Financial_AidDataTable(ds.Tables("Financial_Aid")))
            End If
            If (Not (ds.Tables("Financial_Info")) Is Nothing) Then
                MyBase.Tables.Add(New Financial_InfoDataTable(ds.Tables("Financial_Info")))
            End If
            If (Not (ds.Tables("Housing_Services")) Is Nothing) Then
                MyBase.Tables.Add(New Housing_ServicesDataTable(ds.Tables("Housing_Services")))
            End If
            If (Not (ds.Tables("Hygene_Services")) Is Nothing) Then
                MyBase.Tables.Add(New Hygene_ServicesDataTable(ds.Tables("Hygene_Services")))
            End If
            If (Not (ds.Tables("Personal_Info")) Is Nothing) Then
                MyBase.Tables.Add(New Personal_InfoDataTable(ds.Tables("Personal_Info")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Client() As ClientDataTable
        Get
            Return Me.tableClient
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Clothing_Services() As Clothing_ServicesDataTable
        Get
            Return Me.tableClothing_Services
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Requested_Services() As Requested_ServicesDataTable
        Get
            Return Me.tableRequested_Services
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Contact_Info() As Contact_InfoDataTable
        Get
            Return Me.tableContact_Info
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Financial_Aid() As Financial_AidDataTable
        Get
            Return Me.tableFinancial_Aid
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Financial_Info() As Financial_InfoDataTable
        Get
            Return Me.tableFinancial_Info
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Housing_Services() As Housing_ServicesDataTable
        Get
            Return Me.tableHousing_Services
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Hygene_Services() As Hygene_ServicesDataTable
        Get
            Return Me.tableHygene_Services
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Personal_Info() As Personal_InfoDataTable
        Get
            Return Me.tablePersonal_Info
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As OutreachDatabaseDataSet = CType(MyBase.Clone,OutreachDatabaseDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Client")) Is Nothing) Then
                MyBase.Tables.Add(New ClientDataTable(ds.Tables("Client")))
            End If
            If (Not (ds.Tables("Clothing_Services")) Is Nothing) Then
                MyBase.Tables.Add(New Clothing_ServicesDataTable(ds.Tables("Clothing_Services")))
            End If
            If (Not (ds.Tables("Requested_Services")) Is Nothing) Then
                MyBase.Tables.Add(New Requested_ServicesDataTable(ds.Tables("Requested_Services")))
            End If
            If (Not (ds.Tables("Contact_Info")) Is Nothing) Then
                MyBase.Tables.Add(New Contact_InfoDataTable(ds.Tables("Contact_Info")))
            End If
            If (Not (ds.Tables("Financial_Aid")) Is Nothing) Then
                MyBase.Tables.Add(New Financial_AidDataTable(ds.Tables("Financial_Aid")))
            End If
            If (Not (ds.Tables("Financial_Info")) Is Nothing) Then
                MyBase.Tables.Add(New Financial_InfoDataTable(ds.Tables("Financial_Info")))
            End If
            If (Not (ds.Tables("Housing_Services")) Is Nothing) Then
                MyBase.Tables.Add(New Housing_ServicesDataTable(ds.Tables("Housing_Services")))
            End If
            If (Not (ds.Tables("Hygene_Services")) Is Nothing) Then
                MyBase.Tables.Add(New Hygene_ServicesDataTable(ds.Tables("Hygene_Services")))
            End If
            If (Not (ds.Tables("Personal_Info")) Is Nothing) Then
                MyBase.Tables.Add(New Personal_InfoDataTable(ds.Tables("Personal_Info")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableClient = CType(MyBase.Tables("Client"),ClientDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClient) Is Nothing) Then
                Me.tableClient.InitVars
            End If
        End If
        Me.tableClothing_Services = CType(MyBase.Tables("Clothing_Services"),Clothing_ServicesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClothing_Services) Is Nothing) Then
                Me.tableClothing_Services.InitVars
            End If
        End If
        Me.tableRequested_Services = CType(MyBase.Tables("Requested_Services"),Requested_ServicesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRequested_Services) Is Nothing) Then
                Me.tableRequested_Services.InitVars
            End If
        End If
        Me.tableContact_Info = CType(MyBase.Tables("Contact_Info"),Contact_InfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableContact_Info) Is Nothing) Then
                Me.tableContact_Info.InitVars
            End If
        End If
        Me.tableFinancial_Aid = CType(MyBase.Tables("Financial_Aid"),Financial_AidDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFinancial_Aid) Is Nothing) Then
                Me.tableFinancial_Aid.InitVars
            End If
        End If
        Me.tableFinancial_Info = CType(MyBase.Tables("Financial_Info"),Financial_InfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFinancial_Info) Is Nothing) Then
                Me.tableFinancial_Info.InitVars
            End If
        End If
        Me.tableHousing_Services = CType(MyBase.Tables("Housing_Services"),Housing_ServicesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHousing_Services) Is Nothing) Then
                Me.tableHousing_Services.InitVars
            End If
        End If
        Me.tableHygene_Services = CType(MyBase.Tables("Hygene_Services"),Hygene_ServicesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHygene_Services) Is Nothing) Then
                Me.tableHygene_Services.InitVars
            End If
        End If
        Me.tablePersonal_Info = CType(MyBase.Tables("Personal_Info"),Personal_InfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePersonal_Info) Is Nothing) Then
                Me.tablePersonal_Info.InitVars
            End If
        End If
        Me.relationFK__Clothing_Ser__ID__1B0907CE = Me.Relations("FK__Clothing_Ser__ID__1B0907CE")
        Me.relationFK__Requested_Se__ID__1920BF5C = Me.Relations("FK__Requested_Se__ID__1920BF5C")
        Me.relationFK__Contact_Info__ID__117F9D94 = Me.Relations("FK__Contact_Info__ID__117F9D94")
        Me.relationFK__Financial_Ai__ID__15502E78 = Me.Relations("FK__Financial_Ai__ID__15502E78")
        Me.relationFK__Financial_In__ID__1367E606 = Me.Relations("FK__Financial_In__ID__1367E606")
        Me.relationFK__Housing_Serv__ID__1ED998B2 = Me.Relations("FK__Housing_Serv__ID__1ED998B2")
        Me.relationFK__Hygene_Servi__ID__1CF15040 = Me.Relations("FK__Hygene_Servi__ID__1CF15040")
        Me.relationFK__Personal_Inf__ID__173876EA = Me.Relations("FK__Personal_Inf__ID__173876EA")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "OutreachDatabaseDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/OutreachDatabaseDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableClient = New ClientDataTable()
        MyBase.Tables.Add(Me.tableClient)
        Me.tableClothing_Services = New Clothing_ServicesDataTable()
        MyBase.Tables.Add(Me.tableClothing_Services)
        Me.tableRequested_Services = New Requested_ServicesDataTable()
        MyBase.Tables.Add(Me.tableRequested_Services)
        Me.tableContact_Info = New Contact_InfoDataTable()
        MyBase.Tables.Add(Me.tableContact_Info)
        Me.tableFinancial_Aid = New Financial_AidDataTable()
        MyBase.Tables.Add(Me.tableFinancial_Aid)
        Me.tableFinancial_Info = New Financial_InfoDataTable()
        MyBase.Tables.Add(Me.tableFinancial_Info)
        Me.tableHousing_Services = New Housing_ServicesDataTable()
        MyBase.Tables.Add(Me.tableHousing_Services)
        Me.tableHygene_Services = New Hygene_ServicesDataTable()
        MyBase.Tables.Add(Me.tableHygene_Services)
        Me.tablePersonal_Info = New Personal_InfoDataTable()
        MyBase.Tables.Add(Me.tablePersonal_Info)
        Me.relationFK__Clothing_Ser__ID__1B0907CE = New Global.System.Data.DataRelation("FK__Clothing_Ser__ID__1B0907CE", New Global.System.Data.DataColumn() {Me.tableClient.IDColumn}, New Global.System.Data.DataColumn() {Me.tableClothing_Services.IDColumn}, false)
        Me.Relations.Add(Me.relationFK__Clothing_Ser__ID__1B0907CE)
        Me.relationFK__Requested_Se__ID__1920BF5C = New Global.System.Data.DataRelation("FK__Requested_Se__ID__1920BF5C", New Global.System.Data.DataColumn() {Me.tableClient.IDColumn}, New Global.System.Data.DataColumn() {Me.tableRequested_Services.IDColumn}, false)
        Me.Relations.Add(Me.relationFK__Requested_Se__ID__1920BF5C)
        Me.relationFK__Contact_Info__ID__117F9D94 = New Global.System.Data.DataRelation("FK__Contact_Info__ID__117F9D94", New Global.System.Data.DataColumn() {Me.tableClient.IDColumn}, New Global.System.Data.DataColumn() {Me.tableContact_Info.IDColumn}, false)
        Me.Relations.Add(Me.relationFK__Contact_Info__ID__117F9D94)
        Me.relationFK__Financial_Ai__ID__15502E78 = New Global.System.Data.DataRelation("FK__Financial_Ai__ID__15502E78", New Global.System.Data.DataColumn() {Me.tableClient.IDColumn}, New Global.System.Data.DataColumn() {Me.tableFinancial_Aid.IDColumn}, false)
        Me.Relations.Add(Me.relationFK__Financial_Ai__ID__15502E78)
        Me.relationFK__Financial_In__ID__1367E606 = New Global.System.Data.DataRelation("FK__Financial_In__ID__1367E606", New Global.System.Data.DataColumn() {Me.tableClient.IDColumn}, New Global.System.Data.DataColumn() {Me.tableFinancial_Info.IDColumn}, false)
        Me.Relations.Add(Me.relationFK__Financial_In__ID__1367E606)
        Me.relationFK__Housing_Serv__ID__1ED998B2 = New Global.System.Data.DataRelation("FK__Housing_Serv__ID__1ED998B2", New Global.System.Data.DataColumn() {Me.tableClient.IDColumn}, New Global.System.Data.DataColumn() {Me.tableHousing_Services.IDColumn}, false)
        Me.Relations.Add(Me.relationFK__Housing_Serv__ID__1ED998B2)
        Me.relationFK__Hygene_Servi__ID__1CF15040 = New Global.System.Data.DataRelation("FK__Hygene_Servi__ID__1CF15040", New Global.System.Data.DataColumn() {Me.tableClient.IDColumn}, New Global.System.Data.DataColumn() {Me.tableHygene_Services.IDColumn}, false)
        Me.Relations.Add(Me.relationFK__Hygene_Servi__ID__1CF15040)
        Me.relationFK__Personal_Inf__ID__173876EA = New Global.System.Data.DataRelation("FK__Personal_Inf__ID__173876EA", New Global.System.Data.DataColumn() {Me.tableClient.IDColumn}, New Global.System.Data.DataColumn() {Me.tablePersonal_Info.IDColumn}, false)
        Me.Relations.Add(Me.relationFK__Personal_Inf__ID__173876EA)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeClient() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeClothing_Services() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRequested_Services() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeContact_Info() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFinancial_Aid() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFinancial_Info() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeHousing_Services() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeHygene_Services() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePersonal_Info() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class
