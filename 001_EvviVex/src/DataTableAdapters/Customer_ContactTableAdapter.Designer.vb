Option Strict Off
Option Explicit On

Namespace DataTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Customer_ContactTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Customer_Contact"
            tableMapping.ColumnMappings.Add("CMCNO", "CMCNO")
            tableMapping.ColumnMappings.Add("CMCTNM", "CMCTNM")
            tableMapping.ColumnMappings.Add("CMCTY", "CMCTY")
            tableMapping.ColumnMappings.Add("CMPHON", "CMPHON")
            tableMapping.ColumnMappings.Add("CMEXT", "CMEXT")
            tableMapping.ColumnMappings.Add("CMFAX", "CMFAX")
            tableMapping.ColumnMappings.Add("CMEADR", "CMEADR")
            tableMapping.ColumnMappings.Add("CMPMCO", "CMPMCO")
            tableMapping.ColumnMappings.Add("CMDEFAULT", "CMDEFAULT")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [customer_contact] WHERE (([CMCNO] = @Original_CMCNO) AND ([CMCTNM] "& _ 
                "= @Original_CMCTNM) AND ([CMCTY] = @Original_CMCTY) AND ([CMPHON] = @Original_CM"& _ 
                "PHON) AND ([CMEXT] = @Original_CMEXT) AND ([CMFAX] = @Original_CMFAX) AND ([CMEA"& _ 
                "DR] = @Original_CMEADR) AND ([CMPMCO] = @Original_CMPMCO) AND ([CMDEFAULT] = @Or"& _ 
                "iginal_CMDEFAULT))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CMCNO", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CMCNO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CMCTNM", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CMCTNM", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CMCTY", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CMCTY", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CMPHON", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CMPHON", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CMEXT", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CMEXT", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CMFAX", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CMFAX", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CMEADR", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CMEADR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CMPMCO", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CMPMCO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CMDEFAULT", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CMDEFAULT", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [customer_contact] ([CMCNO], [CMCTNM], [CMCTY], [CMPHON], [CMEXT], ["& _ 
                "CMFAX], [CMEADR], [CMPMCO], [CMDEFAULT]) VALUES (@CMCNO, @CMCTNM, @CMCTY, @CMPHO"& _ 
                "N, @CMEXT, @CMFAX, @CMEADR, @CMPMCO, @CMDEFAULT);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT "& _ 
                "CMCNO, CMCTNM, CMCTY, CMPHON, CMEXT, CMFAX, CMEADR, CMPMCO, CMDEFAULT FROM Custom"& _ 
                "er_Contact WHERE (CMCNO = @CMCNO) AND (CMCTNM = @CMCTNM) AND (CMCTY = @CMCTY)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CMCNO", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CMCNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CMCTNM", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CMCTNM", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CMCTY", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CMCTY", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CMPHON", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CMPHON", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CMEXT", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CMEXT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CMFAX", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CMFAX", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CMEADR", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CMEADR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CMPMCO", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CMPMCO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CMDEFAULT", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CMDEFAULT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [customer_contact] SET [CMCNO] = @CMCNO, [CMCTNM] = @CMCTNM, [CMCTY] = @CM"& _ 
                "CTY, [CMPHON] = @CMPHON, [CMEXT] = @CMEXT, [CMFAX] = @CMFAX, [CMEADR] = @CMEADR,"& _ 
                " [CMPMCO] = @CMPMCO, [CMDEFAULT] = @CMDEFAULT WHERE (([CMCNO] = @Original_CMCNO)"& _ 
                " AND ([CMCTNM] = @Original_CMCTNM) AND ([CMCTY] = @Original_CMCTY) AND ([CMPHON]"& _ 
                " = @Original_CMPHON) AND ([CMEXT] = @Original_CMEXT) AND ([CMFAX] = @Original_CM"& _ 
                "FAX) AND ([CMEADR] = @Original_CMEADR) AND ([CMPMCO] = @Original_CMPMCO) AND ([C"& _ 
                "MDEFAULT] = @Original_CMDEFAULT));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT CMCNO, CMCTNM, CMCTY, CMPHON,"& _ 
                " CMEXT, CMFAX, CMEADR, CMPMCO, CMDEFAULT FROM Customer_Contact WHERE (CMCNO = @"& _ 
                "CMCNO) AND (CMCTNM = @CMCTNM) AND (CMCTY = @CMCTY)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CMCNO", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CMCNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CMCTNM", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CMCTNM", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CMCTY", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CMCTY", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CMPHON", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CMPHON", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CMEXT", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CMEXT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CMFAX", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CMFAX", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CMEADR", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CMEADR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CMPMCO", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CMPMCO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CMDEFAULT", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CMDEFAULT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CMCNO", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CMCNO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CMCTNM", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CMCTNM", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CMCTY", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CMCTY", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CMPHON", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CMPHON", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CMEXT", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CMEXT", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CMFAX", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CMFAX", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CMEADR", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CMEADR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CMPMCO", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CMPMCO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CMDEFAULT", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CMDEFAULT", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.EvviVex.My.MySettings.Default.DataConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(5) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "Select * from customer_contact"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT CMCNO, upper(CMCTNM), CMCTY, CMDEFAULT, CMEADR, CMEXT, CMFAX, CMPHON, CMP"& _ 
                "MCO FROM Customer_Contact WHERE (CMCNO = @cmcno) AND (upper(CMCTNM) = @cmctnm)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cmcno", Global.System.Data.SqlDbType.[Char], 7, Global.System.Data.ParameterDirection.Input, 0, 0, "CMCNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cmctnm", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "DELETE FROM customer_contact"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT        distinct *"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Customer_Contact"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHE"& _ 
                "RE        (CMCNO = @cmcno)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cmcno", Global.System.Data.SqlDbType.[Char], 7, Global.System.Data.ParameterDirection.Input, 0, 0, "CMCNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "Select distinct upper(cmctnm) from customer_contact where cmcno = @cmcno"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cmcno", Global.System.Data.SqlDbType.[Char], 7, Global.System.Data.ParameterDirection.Input, 0, 0, "CMCNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT CMCNO, upper(CMCTNM), CMCTY, CMDEFAULT, CMEADR, CMEXT, CMFAX, CMPHON, CMP"& _ 
                "MCO FROM Customer_Contact WHERE (CMCNO = @cmcno) AND (upper(CMCTNM) = @cmctnm) A"& _ 
                "ND (CMCTY = @CMCTY)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cmcno", Global.System.Data.SqlDbType.[Char], 7, Global.System.Data.ParameterDirection.Input, 0, 0, "CMCNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cmctnm", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CMCTY", Global.System.Data.SqlDbType.[Char], 25, Global.System.Data.ParameterDirection.Input, 0, 0, "CMCTY", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As Data.Customer_ContactDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function Cust_Con(ByVal dataTable As Data.Customer_ContactDataTable, ByVal cmcno As String, ByVal cmctnm As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (cmcno Is Nothing) Then
                Throw New Global.System.ArgumentNullException("cmcno")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(cmcno,String)
            End If
            If (cmctnm Is Nothing) Then
                Throw New Global.System.ArgumentNullException("cmctnm")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(cmctnm,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function Fill_CNO(ByVal dataTable As Data.Customer_ContactDataTable, ByVal cmcno As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (cmcno Is Nothing) Then
                Throw New Global.System.ArgumentNullException("cmcno")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(cmcno,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function Fill_Cno_cname(ByVal dataTable As Data.Customer_ContactDataTable, ByVal cmcno As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (cmcno Is Nothing) Then
                Throw New Global.System.ArgumentNullException("cmcno")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(cmcno,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function Fill_CNO_CNAME_LOC(ByVal dataTable As Data.Customer_ContactDataTable, ByVal cmcno As String, ByVal cmctnm As String, ByVal CMCTY As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (cmcno Is Nothing) Then
                Throw New Global.System.ArgumentNullException("cmcno")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(cmcno,String)
            End If
            If (cmctnm Is Nothing) Then
                Throw New Global.System.ArgumentNullException("cmctnm")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(cmctnm,String)
            End If
            If (CMCTY Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CMCTY")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(CMCTY,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As Data.Customer_ContactDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As Data) As Integer
            Return Me.Adapter.Update(dataSet, "Customer_Contact")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_CMCNO As String, ByVal Original_CMCTNM As String, ByVal Original_CMCTY As String, ByVal Original_CMPHON As String, ByVal Original_CMEXT As String, ByVal Original_CMFAX As String, ByVal Original_CMEADR As String, ByVal Original_CMPMCO As String, ByVal Original_CMDEFAULT As String) As Integer
            If (Original_CMCNO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CMCNO")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_CMCNO,String)
            End If
            If (Original_CMCTNM Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CMCTNM")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_CMCTNM,String)
            End If
            If (Original_CMCTY Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CMCTY")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_CMCTY,String)
            End If
            If (Original_CMPHON Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CMPHON")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_CMPHON,String)
            End If
            If (Original_CMEXT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CMEXT")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_CMEXT,String)
            End If
            If (Original_CMFAX Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CMFAX")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_CMFAX,String)
            End If
            If (Original_CMEADR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CMEADR")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_CMEADR,String)
            End If
            If (Original_CMPMCO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CMPMCO")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_CMPMCO,String)
            End If
            If (Original_CMDEFAULT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CMDEFAULT")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_CMDEFAULT,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal CMCNO As String, ByVal CMCTNM As String, ByVal CMCTY As String, ByVal CMPHON As String, ByVal CMEXT As String, ByVal CMFAX As String, ByVal CMEADR As String, ByVal CMPMCO As String, ByVal CMDEFAULT As String) As Integer
            If (CMCNO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CMCNO")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(CMCNO,String)
            End If
            If (CMCTNM Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CMCTNM")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(CMCTNM,String)
            End If
            If (CMCTY Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CMCTY")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(CMCTY,String)
            End If
            If (CMPHON Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CMPHON")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(CMPHON,String)
            End If
            If (CMEXT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CMEXT")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(CMEXT,String)
            End If
            If (CMFAX Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CMFAX")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(CMFAX,String)
            End If
            If (CMEADR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CMEADR")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(CMEADR,String)
            End If
            If (CMPMCO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CMPMCO")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(CMPMCO,String)
            End If
            If (CMDEFAULT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CMDEFAULT")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(CMDEFAULT,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal CMCNO As String, ByVal CMCTNM As String, ByVal CMCTY As String, ByVal CMPHON As String, ByVal CMEXT As String, ByVal CMFAX As String, ByVal CMEADR As String, ByVal CMPMCO As String, ByVal CMDEFAULT As String, ByVal Original_CMCNO As String, ByVal Original_CMCTNM As String, ByVal Original_CMCTY As String, ByVal Original_CMPHON As String, ByVal Original_CMEXT As String, ByVal Original_CMFAX As String, ByVal Original_CMEADR As String, ByVal Original_CMPMCO As String, ByVal Original_CMDEFAULT As String) As Integer
            If (CMCNO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CMCNO")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(CMCNO,String)
            End If
            If (CMCTNM Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CMCTNM")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(CMCTNM,String)
            End If
            If (CMCTY Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CMCTY")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(CMCTY,String)
            End If
            If (CMPHON Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CMPHON")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(CMPHON,String)
            End If
            If (CMEXT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CMEXT")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(CMEXT,String)
            End If
            If (CMFAX Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CMFAX")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(CMFAX,String)
            End If
            If (CMEADR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CMEADR")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(CMEADR,String)
            End If
            If (CMPMCO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CMPMCO")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(CMPMCO,String)
            End If
            If (CMDEFAULT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CMDEFAULT")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(CMDEFAULT,String)
            End If
            If (Original_CMCNO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CMCNO")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_CMCNO,String)
            End If
            If (Original_CMCTNM Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CMCTNM")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_CMCTNM,String)
            End If
            If (Original_CMCTY Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CMCTY")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_CMCTY,String)
            End If
            If (Original_CMPHON Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CMPHON")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_CMPHON,String)
            End If
            If (Original_CMEXT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CMEXT")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_CMEXT,String)
            End If
            If (Original_CMFAX Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CMFAX")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_CMFAX,String)
            End If
            If (Original_CMEADR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CMEADR")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_CMEADR,String)
            End If
            If (Original_CMPMCO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CMPMCO")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_CMPMCO,String)
            End If
            If (Original_CMDEFAULT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CMDEFAULT")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_CMDEFAULT,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal CMPHON As String, ByVal CMEXT As String, ByVal CMFAX As String, ByVal CMEADR As String, ByVal CMPMCO As String, ByVal CMDEFAULT As String, ByVal Original_CMCNO As String, ByVal Original_CMCTNM As String, ByVal Original_CMCTY As String, ByVal Original_CMPHON As String, ByVal Original_CMEXT As String, ByVal Original_CMFAX As String, ByVal Original_CMEADR As String, ByVal Original_CMPMCO As String, ByVal Original_CMDEFAULT As String) As Integer
            Return Me.Update(Original_CMCNO, Original_CMCTNM, Original_CMCTY, CMPHON, CMEXT, CMFAX, CMEADR, CMPMCO, CMDEFAULT, Original_CMCNO, Original_CMCTNM, Original_CMCTY, Original_CMPHON, Original_CMEXT, Original_CMFAX, Original_CMEADR, Original_CMPMCO, Original_CMDEFAULT)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteAll() As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(2)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
