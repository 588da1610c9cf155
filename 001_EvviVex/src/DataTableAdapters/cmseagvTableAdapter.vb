' Loads rows of the cmseagv table from SQL Server into a typed table and writes inserts, updates
' and deletes back, either from that table's pending changes or from values passed in directly.
' One lazily created connection, built from the DataConnectionString application setting, is
' shared by the SqlDataAdapter's insert, update and delete commands and by an array of five extra
' commands used by the Fill and custom delete methods. Each Fill method points the adapter's
' SelectCommand at one array entry, sets its parameters and loads the results. The Insert, Update
' and Delete methods set parameters by position, open the connection only if it was not already
' open, and close it again only if they opened it. Updates and deletes match on every original
' column value, so a row changed elsewhere since it was read is left alone and the call reports
' zero rows affected.
Imports System.Data.SqlClient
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
    Public Class cmseagvTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Created on first use by the Adapter property. It holds the insert, update and delete
        ''' commands built in InitAdapter, and each Fill method reassigns its SelectCommand.
        ''' </summary>
        Private WithEvents _adapter As SqlDataAdapter
        
        ''' <summary>
        ''' Created on first use by the Connection getter. Every command in this class is bound to
        ''' this object, so replacing it must go through the Connection setter to keep them in step.
        ''' </summary>
        Private _connection As SqlConnection
        
        ''' <summary>
        ''' The five commands built in InitCommandCollection. Methods pick them by fixed index, so
        ''' the order of the entries must not change.
        ''' </summary>
        Private _commandCollection() As SqlCommand
        
        ''' <summary>
        ''' Backing field for ClearBeforeFill; the constructor sets it to True.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        ''' <summary>
        ''' Sets ClearBeforeFill to True so that, unless a caller changes it, every Fill replaces
        ''' the table's contents. The adapter, connection and command array are not built here but
        ''' on first use.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        ''' <summary>
        ''' Builds the adapter on first access, which reads Connection and so may create the
        ''' connection as well. Every method that uses the insert, update or delete commands goes
        ''' through this property, so those commands always exist before their parameters are set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private ReadOnly Property Adapter() As SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        ''' <summary>
        ''' The getter creates the connection from settings on first access. The setter rebinds
        ''' every command this class holds to the new connection; reading Adapter and
        ''' CommandCollection inside it forces both to be built if they do not exist yet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Connection() As SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' Stored first so that if reading Adapter below triggers InitAdapter, the new
                ' commands receive this connection through the getter instead of a fresh one built
                ' from settings.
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
                ' The adapter's SelectCommand needs no separate rebinding because the Fill methods
                ' only ever assign it one of these array entries.
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        ''' <summary>
        ''' Builds the five-command array on first access. Each entry is bound to the connection
        ''' when it is created, and later connection changes reach the entries only through the
        ''' Connection setter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        ''' <summary>
        ''' When True, each Fill method empties the target table before loading. When False, the
        ''' loaded rows go into the table alongside whatever it already holds.
        ''' </summary>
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
        
        ''' <summary>
        ''' Builds the table mapping and the insert, update and delete commands. These serve both
        ''' the Update overloads that take rows and the Insert, Update and Delete methods that take
        ''' values. Those methods set parameters by index, so the order in which parameters are
        ''' added here must match the indexes they use.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New SqlDataAdapter()
            ' Maps the default result-set name Table, which Fill produces, to the typed table
            ' cmseagv, with each column mapped to a column of the same name.
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "cmseagv"
            tableMapping.ColumnMappings.Add("cmcust", "cmcust")
            tableMapping.ColumnMappings.Add("cmseq", "cmseq")
            tableMapping.ColumnMappings.Add("cmelnk", "cmelnk")
            tableMapping.ColumnMappings.Add("cmadmn", "cmadmn")
            tableMapping.ColumnMappings.Add("cmpwd", "cmpwd")
            tableMapping.ColumnMappings.Add("cmtype", "cmtype")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' This is an optimistic delete: a row is removed only if its key and every other
            ' column still equal the values originally read. Each nullable column uses a flag and
            ' value pair, because = never matches NULL in SQL. For example, an original cmelnk of
            ' NULL sets the flag to 1 and the IS NULL branch matches. An original cmelnk holding
            ' some text sets the flag to 0, so only rows holding that same text match.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [cmseagv] WHERE (([cmcust] = @Original_cmcust) AND ([cmseq] = @Origi"& _ 
                "nal_cmseq) AND ((@IsNull_cmelnk = 1 AND [cmelnk] IS NULL) OR ([cmelnk] = @Origi"& _ 
                "nal_cmelnk)) AND ((@IsNull_cmadmn = 1 AND [cmadmn] IS NULL) OR ([cmadmn] = @Ori"& _ 
                "ginal_cmadmn)) AND ((@IsNull_cmpwd = 1 AND [cmpwd] IS NULL) OR ([cmpwd] = @Origi"& _ 
                "nal_cmpwd)) AND ((@IsNull_cmtype = 1 AND [cmtype] IS NULL) OR ([cmtype] = @Origi"& _ 
                "nal_cmtype)))"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            ' Key parameters read the Original row version and are declared with precision 7 and 1
            ' at scale 0, so cmcust carries a whole number of up to seven digits and cmseq a
            ' single digit.
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_cmcust", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, 7, 0, "cmcust", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_cmseq", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, 1, 0, "cmseq", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The True argument is SourceColumnNullMapping. When the adapter saves from rows, it
            ' sets this flag to 1 if the original cmelnk is null and to 0 otherwise, pairing it
            ' with the value parameter that follows.
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@IsNull_cmelnk", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cmelnk", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_cmelnk", System.Data.SqlDbType.[Char], 0, System.Data.ParameterDirection.Input, 0, 0, "cmelnk", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@IsNull_cmadmn", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cmadmn", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_cmadmn", System.Data.SqlDbType.[Char], 0, System.Data.ParameterDirection.Input, 0, 0, "cmadmn", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@IsNull_cmpwd", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cmpwd", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_cmpwd", System.Data.SqlDbType.[Char], 0, System.Data.ParameterDirection.Input, 0, 0, "cmpwd", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@IsNull_cmtype", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cmtype", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_cmtype", System.Data.SqlDbType.[Char], 0, System.Data.ParameterDirection.Input, 0, 0, "cmtype", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' The insert runs in a batch with a SELECT of the same key. When the adapter inserts a
            ' DataRow, the values the server stored come back and are written into that row.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [cmseagv] ([cmcust], [cmseq], [cmelnk], [cmadmn], [cmpwd], [cmtype]) "& _ 
                "VALUES (@cmcust, @cmseq, @cmelnk, @cmadmn, @cmpwd, @cmtype);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT cmcust, cmseq, cmelnk, cmadmn, cmpwd, cmtype FROM cmseagv"& _ 
                " WHERE (cmcust = @cmcust) AND (cmseq = @cmseq)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            ' Value parameters for insert and update read the Current row version, which holds the
            ' values the caller has set on the row.
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@cmcust", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, 7, 0, "cmcust", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@cmseq", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, 1, 0, "cmseq", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@cmelnk", System.Data.SqlDbType.[Char], 0, System.Data.ParameterDirection.Input, 0, 0, "cmelnk", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@cmadmn", System.Data.SqlDbType.[Char], 0, System.Data.ParameterDirection.Input, 0, 0, "cmadmn", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@cmpwd", System.Data.SqlDbType.[Char], 0, System.Data.ParameterDirection.Input, 0, 0, "cmpwd", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@cmtype", System.Data.SqlDbType.[Char], 0, System.Data.ParameterDirection.Input, 0, 0, "cmtype", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' The SET part writes the Current values, including both key columns, and the WHERE
            ' part repeats the delete's original-value match. The trailing SELECT reads the row
            ' back by its new key, so a changed cmcust or cmseq is still found afterwards.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [cmseagv] SET [cmcust] = @cmcust, [cmseq] = @cmseq, [cmelnk] = @cmelnk, ["& _ 
                "cmadmn] = @cmadmn, [cmpwd] = @cmpwd, [cmtype] = @cmtype WHERE (([cmcust] = @Origi"& _ 
                "nal_cmcust) AND ([cmseq] = @Original_cmseq) AND ((@IsNull_cmelnk = 1 AND [cmelnk"& _ 
                "] IS NULL) OR ([cmelnk] = @Original_cmelnk)) AND ((@IsNull_cmadmn = 1 AND [cmadm"& _ 
                "n] IS NULL) OR ([cmadmn] = @Original_cmadmn)) AND ((@IsNull_cmpwd = 1 AND [cmpwd"& _ 
                "] IS NULL) OR ([cmpwd] = @Original_cmpwd)) AND ((@IsNull_cmtype = 1 AND [cmtype]"& _ 
                " IS NULL) OR ([cmtype] = @Original_cmtype)));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT cmcust, cmseq, cmelnk, cmadmn, cmpwd, cmty"& _ 
                "pe FROM cmseagv WHERE (cmcust = @cmcust) AND (cmseq = @cmseq)"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            ' Parameter names are shared within one command, so @cmcust in the SET clause and in
            ' the trailing SELECT both take this single Current value.
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@cmcust", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, 7, 0, "cmcust", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@cmseq", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, 1, 0, "cmseq", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@cmelnk", System.Data.SqlDbType.[Char], 0, System.Data.ParameterDirection.Input, 0, 0, "cmelnk", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@cmadmn", System.Data.SqlDbType.[Char], 0, System.Data.ParameterDirection.Input, 0, 0, "cmadmn", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@cmpwd", System.Data.SqlDbType.[Char], 0, System.Data.ParameterDirection.Input, 0, 0, "cmpwd", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@cmtype", System.Data.SqlDbType.[Char], 0, System.Data.ParameterDirection.Input, 0, 0, "cmtype", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' From index 6 on, these parameters mirror the delete command's ten original-value
            ' parameters in the same order. The value-based Update method fills indexes 6 to 15 on
            ' that assumption.
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_cmcust", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, 7, 0, "cmcust", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_cmseq", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, 1, 0, "cmseq", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@IsNull_cmelnk", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cmelnk", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_cmelnk", System.Data.SqlDbType.[Char], 0, System.Data.ParameterDirection.Input, 0, 0, "cmelnk", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@IsNull_cmadmn", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cmadmn", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_cmadmn", System.Data.SqlDbType.[Char], 0, System.Data.ParameterDirection.Input, 0, 0, "cmadmn", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@IsNull_cmpwd", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cmpwd", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_cmpwd", System.Data.SqlDbType.[Char], 0, System.Data.ParameterDirection.Input, 0, 0, "cmpwd", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@IsNull_cmtype", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "cmtype", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_cmtype", System.Data.SqlDbType.[Char], 0, System.Data.ParameterDirection.Input, 0, 0, "cmtype", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        ''' <summary>
        ''' Creates the connection from the DataConnectionString application setting without opening
        ''' it. The Fill methods and each command method open and close it as needed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New SqlConnection()
            Me._connection.ConnectionString = Global.EvviVex.My.MySettings.Default.DataConnectionString
        End Sub
        
        ''' <summary>
        ''' Builds the extra commands by index: 0 selects all rows for Fill, 1 deletes by cmcust and
        ''' cmseq for Delete_Cust_Seq, 2 deletes every row for DeleteAll, 3 selects by cmcust for
        ''' Fill_CMCUST, and 4 selects by both for Fill_Cust_Seq.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' A Visual Basic array bound of 4 gives five elements, indexes 0 to 4.
            Me._commandCollection = New SqlCommand(4) {}
            Me._commandCollection(0) = New SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' The select * queries return columns under their server names, which the identity
            ' column mappings from InitAdapter carry unchanged into the typed table.
            Me._commandCollection(0).CommandText = "select * from cmseagv"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
            Me._commandCollection(1) = New SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "delete from cmseagv where cmcust =@cmcust and cmseq=@cmseq"
            Me._commandCollection(1).CommandType = System.Data.CommandType.Text
            ' Delete_Cust_Seq sets these values directly. The source column and row version
            ' settings would only matter if an adapter ran this command against rows.
            Me._commandCollection(1).Parameters.Add(New SqlParameter("@cmcust", System.Data.SqlDbType.Decimal, 5, System.Data.ParameterDirection.Input, 7, 0, "cmcust", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New SqlParameter("@cmseq", System.Data.SqlDbType.Decimal, 5, System.Data.ParameterDirection.Input, 1, 0, "cmseq", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            ' With no WHERE clause, running this removes every row in cmseagv.
            Me._commandCollection(2).CommandText = "delete from cmseagv"
            Me._commandCollection(2).CommandType = System.Data.CommandType.Text
            Me._commandCollection(3) = New SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT * FROM cmseagv WHERE (cmcust = @cmcust)"
            Me._commandCollection(3).CommandType = System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New SqlParameter("@cmcust", System.Data.SqlDbType.Decimal, 5, System.Data.ParameterDirection.Input, 7, 0, "cmcust", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT * FROM cmseagv WHERE (cmcust = @cmcust) AND (cmseq = @cmseq)"
            Me._commandCollection(4).CommandType = System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New SqlParameter("@cmcust", System.Data.SqlDbType.Decimal, 5, System.Data.ParameterDirection.Input, 7, 0, "cmcust", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New SqlParameter("@cmseq", System.Data.SqlDbType.Decimal, 5, System.Data.ParameterDirection.Input, 1, 0, "cmseq", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        ''' <summary>
        ''' Loads all rows through entry 0 of the command array. It returns the count
        ''' DbDataAdapter.Fill reports, which is the number of rows added to or refreshed in the
        ''' table; an empty server table gives 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As Data.cmseagvDataTable) As Integer
            ' The adapter keeps this SelectCommand after the call until another Fill method
            ' replaces it.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' Clearing happens before the query runs, so if the query then fails, the table is
            ' left empty.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Fill opens the connection itself if it is closed and returns it to the closed state
            ' when it is done.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Loads only rows whose cmcust equals the argument, using entry 3. For example, passing
        ''' 1234 selects the rows with cmcust 1234 and returns how many were loaded, or 0 if there
        ''' are none.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function Fill_CMCUST(ByVal dataTable As Data.cmseagvDataTable, ByVal cmcust As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            ' Parameter values live on the shared command object, so each call overwrites whatever
            ' value the previous call left there.
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(cmcust,Decimal)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Loads rows matching both cmcust and cmseq through entry 4. Parameter 0 is cmcust and
        ''' parameter 1 is cmseq, in the order InitCommandCollection added them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function Fill_Cust_Seq(ByVal dataTable As Data.cmseagvDataTable, ByVal cmcust As Decimal, ByVal cmseq As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(cmcust,Decimal)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(cmseq,Decimal)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Sends every pending change in the table to the server. Added rows run the insert
        ''' command, modified rows the update command and deleted rows the delete command; unchanged
        ''' rows are skipped. If an update or delete affects no row because the original values no
        ''' longer match, the adapter raises DBConcurrencyException. Otherwise the method returns
        ''' the number of rows saved.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As Data.cmseagvDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        ''' <summary>
        ''' Works like the table overload but finds the table inside the dataset by the name
        ''' cmseagv.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As Data) As Integer
            Return Me.Adapter.Update(dataSet, "cmseagv")
        End Function
        
        ''' <summary>
        ''' Wraps the single row in an array so the array overload's rules apply; the row's RowState
        ''' decides which command runs, if any.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        ''' <summary>
        ''' Saves just the given rows, each according to its RowState, and returns how many were
        ''' saved successfully.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        ''' <summary>
        ''' Deletes the row matching all six original values directly, without a DataTable. A
        ''' Nothing string for a nullable column sets that column's flag to 1 and its value to
        ''' DBNull, so only a NULL in that column matches. Returns the number of rows deleted, which
        ''' is 0 when no row still holds exactly these values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_cmcust As Decimal, ByVal Original_cmseq As Decimal, ByVal Original_cmelnk As String, ByVal Original_cmadmn As String, ByVal Original_cmpwd As String, ByVal Original_cmtype As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_cmcust,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_cmseq,Decimal)
            ' Indexes 2 and 3 are the flag and value pair for cmelnk. The same pattern follows for
            ' cmadmn at 4 and 5, cmpwd at 6 and 7, and cmtype at 8 and 9.
            If (Original_cmelnk Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_cmelnk,String)
            End If
            If (Original_cmadmn Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_cmadmn,String)
            End If
            If (Original_cmpwd Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_cmpwd,String)
            End If
            If (Original_cmtype Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_cmtype,String)
            End If
            ' The connection is opened only when it is not already open. The Finally block closes
            ' it only if it was Closed on entry, so a caller that opened it beforehand keeps it
            ' open across this call, even when the command throws.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                ' ExecuteNonQuery returns the number of rows the DELETE affected.
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' Inserts one row from the given values, storing NULL for any of the four string columns
        ''' passed as Nothing. The two Decimal keys have no null path, because Nothing for a Decimal
        ''' is 0. The return value counts only rows affected by the INSERT, so one successful row
        ''' gives 1; the trailing SELECT adds nothing to that count, and its result is discarded
        ''' here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal cmcust As Decimal, ByVal cmseq As Decimal, ByVal cmelnk As String, ByVal cmadmn As String, ByVal cmpwd As String, ByVal cmtype As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(cmcust,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(cmseq,Decimal)
            If (cmelnk Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(cmelnk,String)
            End If
            If (cmadmn Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(cmadmn,String)
            End If
            If (cmpwd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(cmpwd,String)
            End If
            If (cmtype Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(cmtype,String)
            End If
            ' This follows the same open-if-needed and close-only-if-it-was-closed pattern as
            ' Delete.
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
        
        ''' <summary>
        ''' Finds the row by all the original values and sets all six columns to the new values,
        ''' including cmcust and cmseq, so the key itself can be changed. New string values passed
        ''' as Nothing store NULL, while original strings passed as Nothing match only NULL. Returns
        ''' 0 when no row still holds the original values, for example when cmtype was changed
        ''' elsewhere after the row was read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal cmcust As Decimal, ByVal cmseq As Decimal, ByVal cmelnk As String, ByVal cmadmn As String, ByVal cmpwd As String, ByVal cmtype As String, ByVal Original_cmcust As Decimal, ByVal Original_cmseq As Decimal, ByVal Original_cmelnk As String, ByVal Original_cmadmn As String, ByVal Original_cmpwd As String, ByVal Original_cmtype As String) As Integer
            ' Indexes 0 to 5 are the SET values, in column order.
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(cmcust,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(cmseq,Decimal)
            If (cmelnk Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(cmelnk,String)
            End If
            If (cmadmn Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(cmadmn,String)
            End If
            If (cmpwd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(cmpwd,String)
            End If
            If (cmtype Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(cmtype,String)
            End If
            ' Indexes 6 to 15 are the WHERE values: first the two keys, then a flag and value pair
            ' for each nullable column.
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Original_cmcust,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Original_cmseq,Decimal)
            If (Original_cmelnk Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_cmelnk,String)
            End If
            If (Original_cmadmn Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_cmadmn,String)
            End If
            If (Original_cmpwd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_cmpwd,String)
            End If
            If (Original_cmtype Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_cmtype,String)
            End If
            ' This uses the same connection handling as Delete: the connection stays open
            ' afterwards only if it was open before the call.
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
        
        ''' <summary>
        ''' This overload keeps the key unchanged by passing Original_cmcust and Original_cmseq as
        ''' both the new and the original key values to the full Update. For example, with an
        ''' original key of 1234 and 3, it rewrites only the four other columns of that row, and the
        ''' trailing SELECT still finds the row at 1234 and 3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal cmelnk As String, ByVal cmadmn As String, ByVal cmpwd As String, ByVal cmtype As String, ByVal Original_cmcust As Decimal, ByVal Original_cmseq As Decimal, ByVal Original_cmelnk As String, ByVal Original_cmadmn As String, ByVal Original_cmpwd As String, ByVal Original_cmtype As String) As Integer
            Return Me.Update(Original_cmcust, Original_cmseq, cmelnk, cmadmn, cmpwd, cmtype, Original_cmcust, Original_cmseq, Original_cmelnk, Original_cmadmn, Original_cmpwd, Original_cmtype)
        End Function
        
        ''' <summary>
        ''' Deletes by key alone through entry 1, without comparing the other columns, so the rows
        ''' are removed whatever their current contents. Returns the number of rows deleted, which
        ''' is 0 when no row has that cmcust and cmseq.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function Delete_Cust_Seq(ByVal cmcust As Decimal, ByVal cmseq As Decimal) As Integer
            Dim command As SqlCommand = Me.CommandCollection(1)
            command.Parameters(0).Value = CType(cmcust,Decimal)
            command.Parameters(1).Value = CType(cmseq,Decimal)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            ' Declared outside the Try block so the value can be returned after Finally has
            ' restored the connection state.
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
        
        ''' <summary>
        ''' Runs entry 2, which removes every row of cmseagv on the server, and returns how many
        ''' rows were deleted; the result is 0 when the table was already empty. Rows already loaded
        ''' into a DataTable are left untouched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteAll() As Integer
            Dim command As SqlCommand = Me.CommandCollection(2)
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
