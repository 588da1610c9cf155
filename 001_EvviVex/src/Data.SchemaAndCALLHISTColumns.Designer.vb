Partial Public Class Data
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableCALLHIST = CType(MyBase.Tables("CALLHIST"),CALLHISTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCALLHIST) Is Nothing) Then
                Me.tableCALLHIST.InitVars
            End If
        End If
        Me.tableComments = CType(MyBase.Tables("Comments"),CommentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComments) Is Nothing) Then
                Me.tableComments.InitVars
            End If
        End If
        Me.tableSPRDATA = CType(MyBase.Tables("SPRDATA"),SPRDATADataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPRDATA) Is Nothing) Then
                Me.tableSPRDATA.InitVars
            End If
        End If
        Me.tablecallcode = CType(MyBase.Tables("callcode"),callcodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecallcode) Is Nothing) Then
                Me.tablecallcode.InitVars
            End If
        End If
        Me.tableproducts = CType(MyBase.Tables("products"),productsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableproducts) Is Nothing) Then
                Me.tableproducts.InitVars
            End If
        End If
        Me.tableCustomer = CType(MyBase.Tables("Customer"),CustomerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomer) Is Nothing) Then
                Me.tableCustomer.InitVars
            End If
        End If
        Me.tableCallFiles = CType(MyBase.Tables("CallFiles"),CallFilesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCallFiles) Is Nothing) Then
                Me.tableCallFiles.InitVars
            End If
        End If
        Me.tableCallTrack = CType(MyBase.Tables("CallTrack"),CallTrackDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCallTrack) Is Nothing) Then
                Me.tableCallTrack.InitVars
            End If
        End If
        Me.tableQUEUES = CType(MyBase.Tables("QUEUES"),QUEUESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQUEUES) Is Nothing) Then
                Me.tableQUEUES.InitVars
            End If
        End If
        Me.tableEmailTypes = CType(MyBase.Tables("EmailTypes"),EmailTypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmailTypes) Is Nothing) Then
                Me.tableEmailTypes.InitVars
            End If
        End If
        Me.tableFormats = CType(MyBase.Tables("Formats"),FormatsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFormats) Is Nothing) Then
                Me.tableFormats.InitVars
            End If
        End If
        Me.tablePTFOBJ = CType(MyBase.Tables("PTFOBJ"),PTFOBJDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePTFOBJ) Is Nothing) Then
                Me.tablePTFOBJ.InitVars
            End If
        End If
        Me.tableStatusTypes = CType(MyBase.Tables("StatusTypes"),StatusTypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStatusTypes) Is Nothing) Then
                Me.tableStatusTypes.InitVars
            End If
        End If
        Me.tableCustomer_Contact = CType(MyBase.Tables("Customer_Contact"),Customer_ContactDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomer_Contact) Is Nothing) Then
                Me.tableCustomer_Contact.InitVars
            End If
        End If
        Me.tableCustomer_Master = CType(MyBase.Tables("Customer_Master"),Customer_MasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomer_Master) Is Nothing) Then
                Me.tableCustomer_Master.InitVars
            End If
        End If
        Me.tableCustomer_Contact_City = CType(MyBase.Tables("Customer_Contact_City"),Customer_Contact_CityDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomer_Contact_City) Is Nothing) Then
                Me.tableCustomer_Contact_City.InitVars
            End If
        End If
        Me.tableIFSToken = CType(MyBase.Tables("IFSToken"),IFSTokenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIFSToken) Is Nothing) Then
                Me.tableIFSToken.InitVars
            End If
        End If
        Me.tableSpecial_Instructions = CType(MyBase.Tables("Special_Instructions"),Special_InstructionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSpecial_Instructions) Is Nothing) Then
                Me.tableSpecial_Instructions.InitVars
            End If
        End If
        Me.tableCall_Filters = CType(MyBase.Tables("Call_Filters"),Call_FiltersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCall_Filters) Is Nothing) Then
                Me.tableCall_Filters.InitVars
            End If
        End If
        Me.tablecms_notify = CType(MyBase.Tables("cms_notify"),cms_notifyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecms_notify) Is Nothing) Then
                Me.tablecms_notify.InitVars
            End If
        End If
        Me.tableSearchFiles = CType(MyBase.Tables("SearchFiles"),SearchFilesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSearchFiles) Is Nothing) Then
                Me.tableSearchFiles.InitVars
            End If
        End If
        Me.tablecmsauth = CType(MyBase.Tables("cmsauth"),cmsauthDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecmsauth) Is Nothing) Then
                Me.tablecmsauth.InitVars
            End If
        End If
        Me.tableProspects = CType(MyBase.Tables("Prospects"),ProspectsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProspects) Is Nothing) Then
                Me.tableProspects.InitVars
            End If
        End If
        Me.tablecms_categories = CType(MyBase.Tables("cms_categories"),cms_categoriesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecms_categories) Is Nothing) Then
                Me.tablecms_categories.InitVars
            End If
        End If
        Me.tablecmseagv = CType(MyBase.Tables("cmseagv"),cmseagvDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecmseagv) Is Nothing) Then
                Me.tablecmseagv.InitVars
            End If
        End If
        Me.tableinstance_detail = CType(MyBase.Tables("instance_detail"),instance_detailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableinstance_detail) Is Nothing) Then
                Me.tableinstance_detail.InitVars
            End If
        End If
        Me.tablemonCust = CType(MyBase.Tables("monCust"),monCustDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemonCust) Is Nothing) Then
                Me.tablemonCust.InitVars
            End If
        End If
        Me.tableDBUpdates = CType(MyBase.Tables("DBUpdates"),DBUpdatesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDBUpdates) Is Nothing) Then
                Me.tableDBUpdates.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "Data"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Data.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCALLHIST = New CALLHISTDataTable()
        MyBase.Tables.Add(Me.tableCALLHIST)
        Me.tableComments = New CommentsDataTable()
        MyBase.Tables.Add(Me.tableComments)
        Me.tableSPRDATA = New SPRDATADataTable()
        MyBase.Tables.Add(Me.tableSPRDATA)
        Me.tablecallcode = New callcodeDataTable()
        MyBase.Tables.Add(Me.tablecallcode)
        Me.tableproducts = New productsDataTable()
        MyBase.Tables.Add(Me.tableproducts)
        Me.tableCustomer = New CustomerDataTable()
        MyBase.Tables.Add(Me.tableCustomer)
        Me.tableCallFiles = New CallFilesDataTable()
        MyBase.Tables.Add(Me.tableCallFiles)
        Me.tableCallTrack = New CallTrackDataTable()
        MyBase.Tables.Add(Me.tableCallTrack)
        Me.tableQUEUES = New QUEUESDataTable()
        MyBase.Tables.Add(Me.tableQUEUES)
        Me.tableEmailTypes = New EmailTypesDataTable()
        MyBase.Tables.Add(Me.tableEmailTypes)
        Me.tableFormats = New FormatsDataTable()
        MyBase.Tables.Add(Me.tableFormats)
        Me.tablePTFOBJ = New PTFOBJDataTable()
        MyBase.Tables.Add(Me.tablePTFOBJ)
        Me.tableStatusTypes = New StatusTypesDataTable()
        MyBase.Tables.Add(Me.tableStatusTypes)
        Me.tableCustomer_Contact = New Customer_ContactDataTable()
        MyBase.Tables.Add(Me.tableCustomer_Contact)
        Me.tableCustomer_Master = New Customer_MasterDataTable()
        MyBase.Tables.Add(Me.tableCustomer_Master)
        Me.tableCustomer_Contact_City = New Customer_Contact_CityDataTable()
        MyBase.Tables.Add(Me.tableCustomer_Contact_City)
        Me.tableIFSToken = New IFSTokenDataTable()
        MyBase.Tables.Add(Me.tableIFSToken)
        Me.tableSpecial_Instructions = New Special_InstructionsDataTable()
        MyBase.Tables.Add(Me.tableSpecial_Instructions)
        Me.tableCall_Filters = New Call_FiltersDataTable()
        MyBase.Tables.Add(Me.tableCall_Filters)
        Me.tablecms_notify = New cms_notifyDataTable()
        MyBase.Tables.Add(Me.tablecms_notify)
        Me.tableSearchFiles = New SearchFilesDataTable()
        MyBase.Tables.Add(Me.tableSearchFiles)
        Me.tablecmsauth = New cmsauthDataTable()
        MyBase.Tables.Add(Me.tablecmsauth)
        Me.tableProspects = New ProspectsDataTable()
        MyBase.Tables.Add(Me.tableProspects)
        Me.tablecms_categories = New cms_categoriesDataTable()
        MyBase.Tables.Add(Me.tablecms_categories)
        Me.tablecmseagv = New cmseagvDataTable()
        MyBase.Tables.Add(Me.tablecmseagv)
        Me.tableinstance_detail = New instance_detailDataTable()
        MyBase.Tables.Add(Me.tableinstance_detail)
        Me.tablemonCust = New monCustDataTable()
        MyBase.Tables.Add(Me.tablemonCust)
        Me.tableDBUpdates = New DBUpdatesDataTable()
        MyBase.Tables.Add(Me.tableDBUpdates)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeCALLHIST() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeComments() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSPRDATA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecallcode() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeproducts() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeCustomer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeCallFiles() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeCallTrack() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeQUEUES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeEmailTypes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeFormats() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePTFOBJ() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeStatusTypes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeCustomer_Contact() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeCustomer_Master() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeCustomer_Contact_City() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeIFSToken() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSpecial_Instructions() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeCall_Filters() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecms_notify() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSearchFiles() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecmsauth() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeProspects() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecms_categories() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecmseagv() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeinstance_detail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemonCust() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeDBUpdates() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As Data = New Data()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CALLHISTDataTable
        Inherits Global.System.Data.TypedTableBase(Of CALLHISTRow)
        
        Private columnSCID As Global.System.Data.DataColumn
        
        Private columnQUEUE As Global.System.Data.DataColumn
        
        Private columnPROBNUM As Global.System.Data.DataColumn
        
        Private columnABSTRACT As Global.System.Data.DataColumn
        
        Private columnPRODUCT As Global.System.Data.DataColumn
        
        Private columnPRBSEV As Global.System.Data.DataColumn
        
        Private columnCUSNME As Global.System.Data.DataColumn
        
        Private columnCUSCON As Global.System.Data.DataColumn
        
        Private columnTIMESTAMP As Global.System.Data.DataColumn
        
        Private columnCALSTS As Global.System.Data.DataColumn
        
        Private columncaltyp As Global.System.Data.DataColumn
        
        Private columncusphn As Global.System.Data.DataColumn
        
        Private columnphnext As Global.System.Data.DataColumn
        
        Private columnstatus As Global.System.Data.DataColumn
        
        Private columntask As Global.System.Data.DataColumn
        
        Private columnmenuopt As Global.System.Data.DataColumn
        
        Private columnrelease As Global.System.Data.DataColumn
        
        Private columnprog As Global.System.Data.DataColumn
        
        Private columnCUSNUM As Global.System.Data.DataColumn
        
        Private columnCHDOPN As Global.System.Data.DataColumn
        
        Private columnfupind As Global.System.Data.DataColumn
        
        Private columnnewcall As Global.System.Data.DataColumn
        
        Private columnlastupdate As Global.System.Data.DataColumn
        
        Private columncoder As Global.System.Data.DataColumn
        
        Private columntester As Global.System.Data.DataColumn
        
        Private columnupdated As Global.System.Data.DataColumn
        
        Private columnLstUpdt As Global.System.Data.DataColumn
        
        Private columnchmail As Global.System.Data.DataColumn
        
        Private columnaprbnbr As Global.System.Data.DataColumn
        
        Private columnptflist As Global.System.Data.DataColumn
        
        Private columnPONumber As Global.System.Data.DataColumn
        
        Private columnTargetDate As Global.System.Data.DataColumn
        
        Private columnDueDate As Global.System.Data.DataColumn
        
        Private columnMsgBoard As Global.System.Data.DataColumn
        
        Private columnDocumentation As Global.System.Data.DataColumn
        
        Private columnMsgBoardText As Global.System.Data.DataColumn
        
        Private columnDocText As Global.System.Data.DataColumn
        
        Private columndocs As Global.System.Data.DataColumn
        
        Private columncustType As Global.System.Data.DataColumn
        
        Private columncategory As Global.System.Data.DataColumn
        
        Private columnmsgBoardTopic As Global.System.Data.DataColumn
        
        Private columndeliveryDate As Global.System.Data.DataColumn
        
        Private columnopenedBy As Global.System.Data.DataColumn
        
        Private columndevQTR As Global.System.Data.DataColumn
        
        Private columndevyear As Global.System.Data.DataColumn
        
        Private columnidleTime As Global.System.Data.DataColumn
        
        Private columnidleTime1 As Global.System.Data.DataColumn
        
        Private columnrework As Global.System.Data.DataColumn
        
        Private columnoriginalCall As Global.System.Data.DataColumn
        
        Private columnfinalTester As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CALLHIST"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SCIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSCID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QUEUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQUEUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PROBNUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROBNUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ABSTRACTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnABSTRACT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRODUCTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRODUCT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRBSEVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRBSEV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CUSNMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUSNME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CUSCONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUSCON
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TIMESTAMPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIMESTAMP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CALSTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCALSTS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property caltypColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncaltyp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cusphnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncusphn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property phnextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnphnext
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property taskColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntask
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property menuoptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmenuopt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property releaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrelease
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property progColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CUSNUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUSNUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CHDOPNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHDOPN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fupindColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfupind
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property newcallColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnewcall
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property lastupdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlastupdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property coderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncoder
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CALLHISTRowChanging As CALLHISTRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CALLHISTRowChanged As CALLHISTRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CALLHISTRowDeleting As CALLHISTRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CALLHISTRowDeleted As CALLHISTRowChangeEventHandler
        
    End Class
    
End Class
