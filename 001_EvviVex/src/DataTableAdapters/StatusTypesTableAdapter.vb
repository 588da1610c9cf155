' Reads and writes the StatusTypes table, whose rows pair an Opt code with a text value, through a
' SQL Server connection. The adapter, the connection and the array of extra queries are each built
' lazily on first access. Until then nothing is created and the database is not touched. Fill and
' the table-based Update overloads go through the SqlDataAdapter and its table mapping. The
' value-based Insert, Delete and Update methods, DeleteAll and Desc each run one command directly.
' Each direct command opens the connection only if it is not already open, and closes it
' afterwards only if it was closed before, so a caller that opened the connection keeps it open
' across calls.
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Data.Common
Imports System.Data.SqlClient

Namespace DataTableAdapters

    ''' <summary>
    ''' Inherits Component so it can sit on a designer surface. The DataObject attributes mark Fill,
    ''' Insert, Update and Delete as the default methods that data-binding designers offer for this
    ''' table.
    ''' </summary>
    <DesignerCategory("code"),
     ToolboxItem(True),
     DataObject(True),
     Designer("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),
     HelpKeyword("vs.data.TableAdapter")>
    Public Class StatusTypesTableAdapter
        Inherits Component

        ''' <summary>
        ''' Built on first read of Adapter and holds the table mapping plus the insert, update and
        ''' delete commands. Fill assigns its SelectCommand on each call.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private WithEvents _adapter As SqlDataAdapter

        ''' <summary>
        ''' Created from application settings on first read of Connection, unless a caller assigns a
        ''' connection before that.
        ''' </summary>
        Private _connection As SqlConnection

        ''' <summary>
        ''' Three commands addressed by position: 0 selects every row for Fill, 1 deletes every row
        ''' for DeleteAll, and 2 looks up text for Desc. The methods that read them depend on these
        ''' indexes.
        ''' </summary>
        Private _commandCollection() As SqlCommand

        Private _clearBeforeFill As Boolean

        <DebuggerNonUserCode(),
         CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub New()
            MyBase.New()
            ' Defaults to True, so Fill replaces the table's contents unless a caller turns this
            ' off.
            Me.ClearBeforeFill = True
        End Sub

        <DebuggerNonUserCode(),
         CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Private ReadOnly Property Adapter() As SqlDataAdapter
            Get
                ' InitAdapter reads Connection in turn, so the first adapter access may also build
                ' the connection.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        <DebuggerNonUserCode(),
         CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Property Connection() As SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(value As SqlConnection)
                ' The new value is stored before Adapter is touched. If the adapter has not been
                ' built yet, reading Adapter below runs InitAdapter, which reads Connection and so
                ' already picks up this value.
                Me._connection = value
                ' Commands built earlier still hold the old connection, so each existing one is
                ' repointed; the null checks skip commands that were never created.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Reading CommandCollection builds the array if needed, so the select command that
                ' Fill uses also follows the new connection.
                For i As Integer = 0 To Me.CommandCollection.Length - 1
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        Me.CommandCollection(i).Connection = value
                    End If
                Next
            End Set
        End Property

        <DebuggerNonUserCode(),
         CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected ReadOnly Property CommandCollection() As SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property

        <DebuggerNonUserCode(),
         CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        <DebuggerNonUserCode(),
         CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Private Sub InitAdapter()
            Me._adapter = New SqlDataAdapter()
            ' The adapter names the first result set "Table". This mapping routes it into the
            ' StatusTypes table, with the Opt and text columns kept under the same names.
            Dim tableMapping As DataTableMapping = New DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "StatusTypes"
            tableMapping.ColumnMappings.Add("Opt", "Opt")
            tableMapping.ColumnMappings.Add("text", "text")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' Optimistic concurrency: the row is deleted only if both columns still hold the
            ' values originally read. A row changed elsewhere since it was loaded matches nothing.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [StatusTypes] WHERE (([Opt] = @Original_Opt) AND ([text] = @Original_text))"
            Me._adapter.DeleteCommand.CommandType = CommandType.Text
            ' Original-version parameters take the row's values as they were when loaded, not any
            ' edits made since.
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_Opt", SqlDbType.Char, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Opt", DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlParameter("@Original_text", SqlDbType.Char, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "text", DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [StatusTypes] ([Opt], [text]) VALUES (@Opt, @text)"
            Me._adapter.InsertCommand.CommandType = CommandType.Text
            ' Current-version parameters take the row's present values, so an inserted row sends
            ' what the caller set.
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@Opt", SqlDbType.Char, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Opt", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New SqlParameter("@text", SqlDbType.Char, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "text", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' Opt itself may change, because the WHERE clause finds the row by its original Opt
            ' and text rather than by the new ones.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [StatusTypes] SET [Opt] = @Opt, [text] = @text WHERE (([Opt] = @Original_Opt) AND ([text] = @Original_text))"
            Me._adapter.UpdateCommand.CommandType = CommandType.Text
            ' The value-based Update sets Parameters(0) to (3) by position. This order (new Opt,
            ' new text, original Opt, original text) must stay in step with it.
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Opt", SqlDbType.Char, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Opt", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@text", SqlDbType.Char, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "text", DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_Opt", SqlDbType.Char, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Opt", DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlParameter("@Original_text", SqlDbType.Char, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "text", DataRowVersion.Original, False, Nothing, "", "", ""))
        End Sub

        <DebuggerNonUserCode(),
         CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Private Sub InitConnection()
            Me._connection = New SqlConnection()
            ' The connection string comes from the DataConnectionString application setting; the
            ' connection is not opened here.
            Me._connection.ConnectionString = My.MySettings.Default.DataConnectionString
        End Sub

        <DebuggerNonUserCode(),
         CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Private Sub InitCommandCollection()
            ' New SqlCommand(2) declares an upper bound of 2, which gives three slots, indexes 0
            ' to 2.
            Me._commandCollection = New SqlCommand(2) {}
            Me._commandCollection(0) = New SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT * FROM StatusTypes"
            Me._commandCollection(0).CommandType = CommandType.Text
            Me._commandCollection(1) = New SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "DELETE FROM StatusTypes"
            Me._commandCollection(1).CommandType = CommandType.Text
            Me._commandCollection(2) = New SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT text FROM StatusTypes where OPT = @opt"
            Me._commandCollection(2).CommandType = CommandType.Text
            ' Desc sets this parameter positionally, as Parameters(0).
            Me._commandCollection(2).Parameters.Add(New SqlParameter("@opt", SqlDbType.Char, 10, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Opt", DataRowVersion.Current, False, Nothing, "", "", ""))
        End Sub

        <DebuggerNonUserCode(),
         CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
         HelpKeyword("vs.data.TableAdapter"),
         DataObjectMethod(DataObjectMethodType.Fill, True)>
        Public Overridable Function Fill(ByVal dataTable As Global.EvviVex.Data.StatusTypesDataTable) As Integer
            ' SelectCommand is reassigned on every call so that Fill always runs the select-all
            ' query at index 0. The adapter opens a closed connection for the read and closes it
            ' again.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' With ClearBeforeFill set to False, existing rows stay and the fetched rows are
            ' loaded alongside them.
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            ' The result is the number of rows the adapter added or refreshed; an empty
            ' StatusTypes table gives 0.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <DebuggerNonUserCode(),
         CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
         HelpKeyword("vs.data.TableAdapter")>
        Public Overridable Overloads Function Update(ByVal dataTable As Global.EvviVex.Data.StatusTypesDataTable) As Integer
            ' The adapter runs InsertCommand, UpdateCommand or DeleteCommand for each row
            ' according to its RowState, and skips unchanged rows. A modified or deleted row whose
            ' original values no longer match makes the adapter raise DBConcurrencyException.
            Return Me.Adapter.Update(dataTable)
        End Function

        <DebuggerNonUserCode(),
         CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
         HelpKeyword("vs.data.TableAdapter")>
        Public Overridable Overloads Function Update(ByVal dataSet As Global.EvviVex.Data) As Integer
            ' Only the StatusTypes table of the data set is sent; other tables are left alone.
            Return Me.Adapter.Update(dataSet, "StatusTypes")
        End Function

        <DebuggerNonUserCode(),
         CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
         HelpKeyword("vs.data.TableAdapter")>
        Public Overridable Overloads Function Update(ByVal dataRow As DataRow) As Integer
            ' The single row is wrapped in a one-element array so the adapter's row-array overload
            ' handles it.
            Return Me.Adapter.Update(New DataRow() {dataRow})
        End Function

        <DebuggerNonUserCode(),
         CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
         HelpKeyword("vs.data.TableAdapter")>
        Public Overridable Overloads Function Update(ByVal dataRows() As DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function

        <DebuggerNonUserCode(),
         CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
         HelpKeyword("vs.data.TableAdapter"),
         DataObjectMethod(DataObjectMethodType.Delete, True)>
        Public Overridable Overloads Function Delete(ByVal Original_Opt As String, ByVal Original_text As String) As Integer
            ' Null is rejected before anything runs. The two values fill DeleteCommand's
            ' original-value parameters by position.
            If (Original_Opt Is Nothing) Then
                Throw New ArgumentNullException("Original_Opt")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Opt, String)
            End If
            If (Original_text Is Nothing) Then
                Throw New ArgumentNullException("Original_text")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_text, String)
            End If
            ' The state is tested bitwise against Open. The prior state is kept so that Finally
            ' closes a connection that was closed before, without closing one the caller opened.
            Dim previousConnectionState As ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And ConnectionState.Open) <> ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open()
            End If
            Try
                ' Returns the rows affected: 1 when a row matched both values, and 0 when that row
                ' was already gone or had changed.
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery()
                Return returnValue
            Finally
                If (previousConnectionState = ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close()
                End If
            End Try
        End Function

        <DebuggerNonUserCode(),
         CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
         HelpKeyword("vs.data.TableAdapter"),
         DataObjectMethod(DataObjectMethodType.Insert, True)>
        Public Overridable Overloads Function Insert(ByVal Opt As String, ByVal text As String) As Integer
            ' Both values are required; a null throws ArgumentNullException before the connection
            ' is opened.
            If (Opt Is Nothing) Then
                Throw New ArgumentNullException("Opt")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Opt, String)
            End If
            If (text Is Nothing) Then
                Throw New ArgumentNullException("text")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(text, String)
            End If
            Dim previousConnectionState As ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And ConnectionState.Open) <> ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open()
            End If
            Try
                ' Returns the rows inserted. A failure on the server raises SqlException rather
                ' than returning 0.
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery()
                Return returnValue
            Finally
                If (previousConnectionState = ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close()
                End If
            End Try
        End Function

        <DebuggerNonUserCode(),
         CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
         HelpKeyword("vs.data.TableAdapter"),
         DataObjectMethod(DataObjectMethodType.Update, True)>
        Public Overridable Overloads Function Update(ByVal Opt As String, ByVal text As String, ByVal Original_Opt As String, ByVal Original_text As String) As Integer
            ' Positions 0 to 3 match the order in which InitAdapter added the parameters: new Opt,
            ' new text, original Opt, original text.
            If (Opt Is Nothing) Then
                Throw New ArgumentNullException("Opt")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Opt, String)
            End If
            If (text Is Nothing) Then
                Throw New ArgumentNullException("text")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(text, String)
            End If
            If (Original_Opt Is Nothing) Then
                Throw New ArgumentNullException("Original_Opt")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Original_Opt, String)
            End If
            If (Original_text Is Nothing) Then
                Throw New ArgumentNullException("Original_text")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Original_text, String)
            End If
            Dim previousConnectionState As ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And ConnectionState.Open) <> ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open()
            End If
            Try
                ' Example: Update("A", "New", "A", "Old") changes the row whose Opt is A and text
                ' is Old, and returns 1. If that row's text had already changed, nothing matches
                ' and the result is 0, with no exception.
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery()
                Return returnValue
            Finally
                If (previousConnectionState = ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close()
                End If
            End Try
        End Function

        <DebuggerNonUserCode(),
         CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
         HelpKeyword("vs.data.TableAdapter"),
         DataObjectMethod(DataObjectMethodType.Update, True)>
        Public Overridable Overloads Function Update(ByVal text As String, ByVal Original_Opt As String, ByVal Original_text As String) As Integer
            ' Keeps the key by passing Original_Opt as both the new and the original Opt, so only
            ' text changes. For example, Update("New", "A", "Old") runs as Update("A", "New", "A",
            ' "Old").
            Return Me.Update(Original_Opt, text, Original_Opt, Original_text)
        End Function

        <DebuggerNonUserCode(),
         CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
         HelpKeyword("vs.data.TableAdapter"),
         DataObjectMethod(DataObjectMethodType.Delete, False)>
        Public Overridable Function DeleteAll() As Integer
            ' Runs the unfiltered DELETE at index 1 and returns how many rows it removed, 0 on an
            ' empty table. No DataTable in memory is changed.
            Dim command As SqlCommand = Me.CommandCollection(1)
            Dim previousConnectionState As ConnectionState = command.Connection.State
            If ((command.Connection.State And ConnectionState.Open) <> ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Integer
            Try
                returnValue = command.ExecuteNonQuery()
            Finally
                If (previousConnectionState = ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            Return returnValue
        End Function

        <DebuggerNonUserCode(),
         CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
         HelpKeyword("vs.data.TableAdapter")>
        Public Overridable Function Desc(ByVal opt As String) As String
            ' Looks up the text for one Opt code. The parameter lives on the shared command
            ' object, so each call overwrites the previous value.
            Dim command As SqlCommand = Me.CommandCollection(2)
            If (opt Is Nothing) Then
                Throw New ArgumentNullException("opt")
            Else
                command.Parameters(0).Value = CType(opt, String)
            End If
            Dim previousConnectionState As ConnectionState = command.Connection.State
            If ((command.Connection.State And ConnectionState.Open) <> ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Object
            Try
                ' ExecuteScalar returns the first column of the first row. If several rows share
                ' the Opt, only the first one returned is used.
                returnValue = command.ExecuteScalar()
            Finally
                If (previousConnectionState = ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            ' No matching row makes ExecuteScalar return Nothing, and a NULL text returns DBNull.
            ' Both come back as Nothing, so a caller cannot tell them apart.
            If ((returnValue Is Nothing) OrElse (returnValue.GetType Is GetType(DBNull))) Then
                Return Nothing
            Else
                Return CStr(returnValue)
            End If
        End Function
    End Class
End Namespace
