'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Data"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class Data
    Inherits Global.System.Data.DataSet
    
    Private tableCALLHIST As CALLHISTDataTable
    
    Private tableComments As CommentsDataTable
    
    Private tableSPRDATA As SPRDATADataTable
    
    Private tablecallcode As callcodeDataTable
    
    Private tableproducts As productsDataTable
    
    Private tableCustomer As CustomerDataTable
    
    Private tableCallFiles As CallFilesDataTable
    
    Private tableCallTrack As CallTrackDataTable
    
    Private tableQUEUES As QUEUESDataTable
    
    Private tableEmailTypes As EmailTypesDataTable
    
    Private tableFormats As FormatsDataTable
    
    Private tablePTFOBJ As PTFOBJDataTable
    
    Private tableStatusTypes As StatusTypesDataTable
    
    Private tableCustomer_Contact As Customer_ContactDataTable
    
    Private tableCustomer_Master As Customer_MasterDataTable
    
    Private tableCustomer_Contact_City As Customer_Contact_CityDataTable
    
    Private tableIFSToken As IFSTokenDataTable
    
    Private tableSpecial_Instructions As Special_InstructionsDataTable
    
    Private tableCall_Filters As Call_FiltersDataTable
    
    Private tablecms_notify As cms_notifyDataTable
    
    Private tableSearchFiles As SearchFilesDataTable
    
    Private tablecmsauth As cmsauthDataTable
    
    Private tableProspects As ProspectsDataTable
    
    Private tablecms_categories As cms_categoriesDataTable
    
    Private tablecmseagv As cmseagvDataTable
    
    Private tableinstance_detail As instance_detailDataTable
    
    Private tablemonCust As monCustDataTable
    
    Private tableDBUpdates As DBUpdatesDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            If (Not (ds.Tables("CALLHIST")) Is Nothing) Then
                MyBase.Tables.Add(New CALLHISTDataTable(ds.Tables("CALLHIST")))
            End If
            If (Not (ds.Tables("Comments")) Is Nothing) Then
                MyBase.Tables.Add(New CommentsDataTable(ds.Tables("Comments")))
            End If
            If (Not (ds.Tables("SPRDATA")) Is Nothing) Then
                MyBase.Tables.Add(New SPRDATADataTable(ds.Tables("SPRDATA")))
            End If
            If (Not (ds.Tables("callcode")) Is Nothing) Then
                MyBase.Tables.Add(New callcodeDataTable(ds.Tables("callcode")))
            End If
            If (Not (ds.Tables("products")) Is Nothing) Then
                MyBase.Tables.Add(New productsDataTable(ds.Tables("products")))
            End If
            If (Not (ds.Tables("Customer")) Is Nothing) Then
                MyBase.Tables.Add(New CustomerDataTable(ds.Tables("Customer")))
            End If
            If (Not (ds.Tables("CallFiles")) Is Nothing) Then
                MyBase.Tables.Add(New CallFilesDataTable(ds.Tables("CallFiles")))
            End If
            If (Not (ds.Tables("CallTrack")) Is Nothing) Then
                MyBase.Tables.Add(New CallTrackDataTable(ds.Tables("CallTrack")))
            End If
            If (Not (ds.Tables("QUEUES")) Is Nothing) Then
                MyBase.Tables.Add(New QUEUESDataTable(ds.Tables("QUEUES")))
            End If
            If (Not (ds.Tables("EmailTypes")) Is Nothing) Then
                MyBase.Tables.Add(New EmailTypesDataTable(ds.Tables("EmailTypes")))
            End If
            If (Not (ds.Tables("Formats")) Is Nothing) Then
                MyBase.Tables.Add(New FormatsDataTable(ds.Tables("Formats")))
            End If
            If (Not (ds.Tables("PTFOBJ")) Is Nothing) Then
                MyBase.Tables.Add(New PTFOBJDataTable(ds.Tables("PTFOBJ")))
            End If
            If (Not (ds.Tables("StatusTypes")) Is Nothing) Then
                MyBase.Tables.Add(New StatusTypesDataTable(ds.Tables("StatusTypes")))
            End If
            If (Not (ds.Tables("Customer_Contact")) Is Nothing) Then
                MyBase.Tables.Add(New Customer_ContactDataTable(ds.Tables("Customer_Contact")))
            End If
            If (Not (ds.Tables("Customer_Master")) Is Nothing) Then
                MyBase.Tables.Add(New Customer_MasterDataTable(ds.Tables("Customer_Master")))
            End If
            If (Not (ds.Tables("Customer_Contact_City")) Is Nothing) Then
                MyBase.Tables.Add(New Customer_Contact_CityDataTable(ds.Tables("Customer_Contact_City")))
            End If
            If (Not (ds.Tables("IFSToken")) Is Nothing) Then
                MyBase.Tables.Add(New IFSTokenDataTable(ds.Tables("IFSToken")))
            End If
            If (Not (ds.Tables("Special_Instructions")) Is Nothing) Then
                MyBase.Tables.Add(New Special_InstructionsDataTable(ds.Tables("Special_Instructions")))
            End If
            If (Not (ds.Tables("Call_Filters")) Is Nothing) Then
                MyBase.Tables.Add(New Call_FiltersDataTable(ds.Tables("Call_Filters")))
            End If
            If (Not (ds.Tables("cms_notify")) Is Nothing) Then
                MyBase.Tables.Add(New cms_notifyDataTable(ds.Tables("cms_notify")))
            End If
            If (Not (ds.Tables("SearchFiles")) Is Nothing) Then
                MyBase.Tables.Add(New SearchFilesDataTable(ds.Tables("SearchFiles")))
            End If
            If (Not (ds.Tables("cmsauth")) Is Nothing) Then
                MyBase.Tables.Add(New cmsauthDataTable(ds.Tables("cmsauth")))
            End If
            If (Not (ds.Tables("Prospects")) Is Nothing) Then
                MyBase.Tables.Add(New ProspectsDataTable(ds.Tables("Prospects")))
            End If
            If (Not (ds.Tables("cms_categories")) Is Nothing) Then
                MyBase.Tables.Add(New cms_categoriesDataTable(ds.Tables("cms_categories")))
            End If
            If (Not (ds.Tables("cmseagv")) Is Nothing) Then
                MyBase.Tables.Add(New cmseagvDataTable(ds.Tables("cmseagv")))
            End If
            If (Not (ds.Tables("instance_detail")) Is Nothing) Then
                MyBase.Tables.Add(New instance_detailDataTable(ds.Tables("instance_detail")))
            End If
            If (Not (ds.Tables("monCust")) Is Nothing) Then
                MyBase.Tables.Add(New monCustDataTable(ds.Tables("monCust")))
            End If
            If (Not (ds.Tables("DBUpdates")) Is Nothing) Then
                MyBase.Tables.Add(New DBUpdatesDataTable(ds.Tables("DBUpdates")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CALLHIST() As CALLHISTDataTable
        Get
            Return Me.tableCALLHIST
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Comments() As CommentsDataTable
        Get
            Return Me.tableComments
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPRDATA() As SPRDATADataTable
        Get
            Return Me.tableSPRDATA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property callcode() As callcodeDataTable
        Get
            Return Me.tablecallcode
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property products() As productsDataTable
        Get
            Return Me.tableproducts
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Customer() As CustomerDataTable
        Get
            Return Me.tableCustomer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CallFiles() As CallFilesDataTable
        Get
            Return Me.tableCallFiles
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CallTrack() As CallTrackDataTable
        Get
            Return Me.tableCallTrack
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property QUEUES() As QUEUESDataTable
        Get
            Return Me.tableQUEUES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EmailTypes() As EmailTypesDataTable
        Get
            Return Me.tableEmailTypes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Formats() As FormatsDataTable
        Get
            Return Me.tableFormats
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PTFOBJ() As PTFOBJDataTable
        Get
            Return Me.tablePTFOBJ
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StatusTypes() As StatusTypesDataTable
        Get
            Return Me.tableStatusTypes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Customer_Contact() As Customer_ContactDataTable
        Get
            Return Me.tableCustomer_Contact
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Customer_Master() As Customer_MasterDataTable
        Get
            Return Me.tableCustomer_Master
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Customer_Contact_City() As Customer_Contact_CityDataTable
        Get
            Return Me.tableCustomer_Contact_City
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IFSToken() As IFSTokenDataTable
        Get
            Return Me.tableIFSToken
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Special_Instructions() As Special_InstructionsDataTable
        Get
            Return Me.tableSpecial_Instructions
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Call_Filters() As Call_FiltersDataTable
        Get
            Return Me.tableCall_Filters
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cms_notify() As cms_notifyDataTable
        Get
            Return Me.tablecms_notify
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SearchFiles() As SearchFilesDataTable
        Get
            Return Me.tableSearchFiles
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cmsauth() As cmsauthDataTable
        Get
            Return Me.tablecmsauth
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Prospects() As ProspectsDataTable
        Get
            Return Me.tableProspects
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cms_categories() As cms_categoriesDataTable
        Get
            Return Me.tablecms_categories
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cmseagv() As cmseagvDataTable
        Get
            Return Me.tablecmseagv
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property instance_detail() As instance_detailDataTable
        Get
            Return Me.tableinstance_detail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property monCust() As monCustDataTable
        Get
            Return Me.tablemonCust
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DBUpdates() As DBUpdatesDataTable
        Get
            Return Me.tableDBUpdates
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As Data = CType(MyBase.Clone,Data)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("CALLHIST")) Is Nothing) Then
                MyBase.Tables.Add(New CALLHISTDataTable(ds.Tables("CALLHIST")))
            End If
            If (Not (ds.Tables("Comments")) Is Nothing) Then
                MyBase.Tables.Add(New CommentsDataTable(ds.Tables("Comments")))
            End If
            If (Not (ds.Tables("SPRDATA")) Is Nothing) Then
                MyBase.Tables.Add(New SPRDATADataTable(ds.Tables("SPRDATA")))
            End If
            If (Not (ds.Tables("callcode")) Is Nothing) Then
                MyBase.Tables.Add(New callcodeDataTable(ds.Tables("callcode")))
            End If
            If (Not (ds.Tables("products")) Is Nothing) Then
                MyBase.Tables.Add(New productsDataTable(ds.Tables("products")))
            End If
            If (Not (ds.Tables("Customer")) Is Nothing) Then
                MyBase.Tables.Add(New CustomerDataTable(ds.Tables("Customer")))
            End If
            If (Not (ds.Tables("CallFiles")) Is Nothing) Then
                MyBase.Tables.Add(New CallFilesDataTable(ds.Tables("CallFiles")))
            End If
            If (Not (ds.Tables("CallTrack")) Is Nothing) Then
                MyBase.Tables.Add(New CallTrackDataTable(ds.Tables("CallTrack")))
            End If
            If (Not (ds.Tables("QUEUES")) Is Nothing) Then
                MyBase.Tables.Add(New QUEUESDataTable(ds.Tables("QUEUES")))
            End If
            If (Not (ds.Tables("EmailTypes")) Is Nothing) Then
                MyBase.Tables.Add(New EmailTypesDataTable(ds.Tables("EmailTypes")))
            End If
            If (Not (ds.Tables("Formats")) Is Nothing) Then
                MyBase.Tables.Add(New FormatsDataTable(ds.Tables("Formats")))
            End If
            If (Not (ds.Tables("PTFOBJ")) Is Nothing) Then
                MyBase.Tables.Add(New PTFOBJDataTable(ds.Tables("PTFOBJ")))
            End If
            If (Not (ds.Tables("StatusTypes")) Is Nothing) Then
                MyBase.Tables.Add(New StatusTypesDataTable(ds.Tables("StatusTypes")))
            End If
            If (Not (ds.Tables("Customer_Contact")) Is Nothing) Then
                MyBase.Tables.Add(New Customer_ContactDataTable(ds.Tables("Customer_Contact")))
            End If
            If (Not (ds.Tables("Customer_Master")) Is Nothing) Then
                MyBase.Tables.Add(New Customer_MasterDataTable(ds.Tables("Customer_Master")))
            End If
            If (Not (ds.Tables("Customer_Contact_City")) Is Nothing) Then
                MyBase.Tables.Add(New Customer_Contact_CityDataTable(ds.Tables("Customer_Contact_City")))
            End If
            If (Not (ds.Tables("IFSToken")) Is Nothing) Then
                MyBase.Tables.Add(New IFSTokenDataTable(ds.Tables("IFSToken")))
            End If
            If (Not (ds.Tables("Special_Instructions")) Is Nothing) Then
                MyBase.Tables.Add(New Special_InstructionsDataTable(ds.Tables("Special_Instructions")))
            End If
            If (Not (ds.Tables("Call_Filters")) Is Nothing) Then
                MyBase.Tables.Add(New Call_FiltersDataTable(ds.Tables("Call_Filters")))
            End If
            If (Not (ds.Tables("cms_notify")) Is Nothing) Then
                MyBase.Tables.Add(New cms_notifyDataTable(ds.Tables("cms_notify")))
            End If
            If (Not (ds.Tables("SearchFiles")) Is Nothing) Then
                MyBase.Tables.Add(New SearchFilesDataTable(ds.Tables("SearchFiles")))
            End If
            If (Not (ds.Tables("cmsauth")) Is Nothing) Then
                MyBase.Tables.Add(New cmsauthDataTable(ds.Tables("cmsauth")))
            End If
            If (Not (ds.Tables("Prospects")) Is Nothing) Then
                MyBase.Tables.Add(New ProspectsDataTable(ds.Tables("Prospects")))
            End If
            If (Not (ds.Tables("cms_categories")) Is Nothing) Then
                MyBase.Tables.Add(New cms_categoriesDataTable(ds.Tables("cms_categories")))
            End If
            If (Not (ds.Tables("cmseagv")) Is Nothing) Then
                MyBase.Tables.Add(New cmseagvDataTable(ds.Tables("cmseagv")))
            End If
            If (Not (ds.Tables("instance_detail")) Is Nothing) Then
                MyBase.Tables.Add(New instance_detailDataTable(ds.Tables("instance_detail")))
            End If
            If (Not (ds.Tables("monCust")) Is Nothing) Then
                MyBase.Tables.Add(New monCustDataTable(ds.Tables("monCust")))
            End If
            If (Not (ds.Tables("DBUpdates")) Is Nothing) Then
                MyBase.Tables.Add(New DBUpdatesDataTable(ds.Tables("DBUpdates")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
