' Reads and writes rows of the CALLHIST table through SQL Server, loading them into a typed
' CALLHISTDataTable. InitConnection builds one SqlConnection from the DataConnectionString
' setting, and InitCommandCollection builds sixteen text commands on that connection, each with
' its own typed parameters. Each Fill variant points the Adapter's single SelectCommand at one of
' those commands, checks and sets its parameters, clears the table when ClearBeforeFill is true,
' and then lets the adapter load the rows. The Update overloads hand changed rows back to the same
' Adapter. Because every Fill reassigns SelectCommand, the last Fill called decides which query
' the adapter holds afterwards, so calls on one instance must not overlap.
Namespace DataTableAdapters
    
    Partial Public Class CALLHISTTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' One connection for the whole adapter. InitConnection only sets its connection string and
        ''' never opens it.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Holds sixteen commands, indexed 0 to 15. The Fill methods pick them by fixed index, so
        ''' reordering entries here silently changes which query each Fill method runs.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' Creates the connection from the application's DataConnectionString setting. A closed
        ''' connection is enough, because DbDataAdapter.Fill opens a closed connection for the load
        ''' and closes it again afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.EvviVex.My.MySettings.Default.DataConnectionString
        End Sub
        
        ''' <summary>
        ''' Builds every query the adapter can run. Each command gets Me.Connection rather than the
        ''' field, so all of them share whatever connection that property returns. The array bound
        ''' of 15 gives sixteen slots, so adding a query means raising the bound and using index 16.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(15) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Command 0 returns the whole table ordered by severity and then problem number. Fill
            ' uses it.
            Me._commandCollection(0).CommandText = "SELECT * FROM CALLHIST ORDER BY PRBSEV, PROBNUM"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT aprbnbr FROM CALLHIST WHERE (PROBNUM = @probnum)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            ' PROBNUM parameters are Char of size 7, so a longer input string is cut to its first
            ' seven characters when sent. Char comparison ignores trailing blanks, so 'A12'
            ' matches a stored 'A12    '.
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@probnum", Global.System.Data.SqlDbType.Char, 7, Global.System.Data.ParameterDirection.Input, 0, 0, "PROBNUM", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            ' Command 2 yields a single count of rows in one queue rather than rows. That makes it
            ' a scalar query, not one for Fill.
            Me._commandCollection(2).CommandText = "SELECT COUNT(*) FROM CALLHIST where queue = @queue"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            ' QUEUE parameters are Char of size 6, so input longer than six characters is
            ' truncated before the comparison.
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@queue", Global.System.Data.SqlDbType.[Char], 6, Global.System.Data.ParameterDirection.Input, 0, 0, "QUEUE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT CUSNME FROM CALLHIST WHERE (PROBNUM = @probnum)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@probnum", Global.System.Data.SqlDbType.Char, 7, Global.System.Data.ParameterDirection.Input, 0, 0, "PROBNUM", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            ' This parameter reads the Original row version. When it is bound from a DataRow, it
            ' targets the key the row was loaded with, even if PROBNUM was edited since.
            Me._commandCollection(4).CommandText = "DELETE FROM CALLHIST WHERE PROBNUM = @PROBNUM"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PROBNUM", Global.System.Data.SqlDbType.Char, 7, Global.System.Data.ParameterDirection.Input, 0, 0, "PROBNUM", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            ' There is no WHERE clause, so running command 5 deletes every row in CALLHIST.
            Me._commandCollection(5).CommandText = "DELETE FROM CALLHIST"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT lastupdate FROM CALLHIST WHERE (PROBNUM = @probnum)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@probnum", Global.System.Data.SqlDbType.Char, 7, Global.System.Data.ParameterDirection.Input, 0, 0, "PROBNUM", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            ' Command 7 fetches all columns for one problem number. Fill_Prbnbr uses it.
            Me._commandCollection(7).CommandText = "SELECT * FROM CALLHIST WHERE (PROBNUM = @probnum)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@probnum", Global.System.Data.SqlDbType.Char, 7, Global.System.Data.ParameterDirection.Input, 0, 0, "PROBNUM", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(8).Connection = Me.Connection
            ' Command 8 returns one queue's rows in the same severity-then-number order as command
            ' 0. Fill_Queue uses it.
            Me._commandCollection(8).CommandText = "SELECT * FROM CALLHIST WHERE (QUEUE = @queue) ORDER BY PRBSEV, PROBNUM"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@queue", Global.System.Data.SqlDbType.[Char], 6, Global.System.Data.ParameterDirection.Input, 0, 0, "QUEUE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(9).Connection = Me.Connection
            ' Command 9 has the same queue filter but no ORDER BY, so row order is whatever the
            ' server returns.
            Me._commandCollection(9).CommandText = "SELECT * FROM CALLHIST WHERE (QUEUE = @QUEUE)"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QUEUE", Global.System.Data.SqlDbType.[Char], 6, Global.System.Data.ParameterDirection.Input, 0, 0, "QUEUE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(10).Connection = Me.Connection
            ' @SCID is a single value, not a list. The IN keeps rows whose SCID equals it or is
            ' blank: SCID 'K1' returns the queue's 'K1' rows plus its unassigned rows, while
            ' 'K1,K2' is compared as one whole string.
            Me._commandCollection(10).CommandText = "SELECT * FROM CALLHIST WHERE (QUEUE = @queue) AND (SCID IN (@SCID, ' ')) ORDER BY" & _
                " PRBSEV, PROBNUM"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@queue", Global.System.Data.SqlDbType.[Char], 6, Global.System.Data.ParameterDirection.Input, 0, 0, "QUEUE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The source column is empty, so this parameter is tied to no DataRow column. Only the
            ' Value set explicitly by the caller counts.
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SCID", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(11) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(11).Connection = Me.Connection
            ' Command 11 adds a severity ceiling to command 10. Severities 1, 2 and 2.00 pass,
            ' while 2.5 and 3 are dropped.
            Me._commandCollection(11).CommandText = "SELECT * FROM CALLHIST WHERE (QUEUE = @queue) AND (SCID IN (@SCID, ' ')) AND (PRB"& _
                "SEV <= 2.00) ORDER BY PRBSEV, PROBNUM"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@queue", Global.System.Data.SqlDbType.[Char], 6, Global.System.Data.ParameterDirection.Input, 0, 0, "QUEUE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SCID", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(12) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(12).Connection = Me.Connection
            ' Command 12 uses the same severity ceiling as command 11 but has no SCID condition.
            ' It keeps every row of the queue whose PRBSEV is at most 2.00.
            Me._commandCollection(12).CommandText = "SELECT * FROM CALLHIST WHERE (QUEUE = @queue) AND (PRBSEV <= 2.00) ORDER BY PRBSEV"& _
                ", PROBNUM"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@queue", Global.System.Data.SqlDbType.[Char], 6, Global.System.Data.ParameterDirection.Input, 0, 0, "QUEUE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(13) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(13).Connection = Me.Connection
            ' Commands 13 and 14 each return one column for a problem number. An unknown number
            ' yields no row rather than an error.
            Me._commandCollection(13).CommandText = "SELECT PONumber FROM CALLHIST WHERE (PROBNUM = @probnum)"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@probnum", Global.System.Data.SqlDbType.Char, 7, Global.System.Data.ParameterDirection.Input, 0, 0, "PROBNUM", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(14) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(14).Connection = Me.Connection
            Me._commandCollection(14).CommandText = "SELECT ptflist FROM CALLHIST WHERE (PROBNUM = @probnum)"
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@probnum", Global.System.Data.SqlDbType.Char, 7, Global.System.Data.ParameterDirection.Input, 0, 0, "PROBNUM", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(15).Connection = Me.Connection
            ' Both probnum and cusnum must match, so a problem number paired with the wrong
            ' customer number updates no row and leaves doclist unchanged.
            Me._commandCollection(15).CommandText = "UPDATE callhist set doclist='Y' where probnum=@probnum and cusnum=@cusnum"
            Me._commandCollection(15).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@probnum", Global.System.Data.SqlDbType.Char, 7, Global.System.Data.ParameterDirection.Input, 0, 0, "PROBNUM", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Customer numbers are Char of size 11, and this parameter also reads the Original row
            ' version, like the probnum parameter above it.
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cusnum", Global.System.Data.SqlDbType.Char, 11, Global.System.Data.ParameterDirection.Input, 0, 0, "CUSNUM", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        ''' <summary>
        ''' Loads the whole table through command 0. It returns DbDataAdapter.Fill's count of rows
        ''' added or refreshed. With ClearBeforeFill false, new rows join those already held, and a
        ''' row whose primary key already exists is refreshed instead of duplicated.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As Data.CALLHISTDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Loads the rows for one problem number through command 7. The null check runs before the
        ''' table is cleared, so a null argument throws ArgumentNullException and leaves the
        ''' existing rows untouched, though SelectCommand has already been switched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function Fill_Prbnbr(ByVal dataTable As Data.CALLHISTDataTable, ByVal probnum As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            If (probnum Is Nothing) Then
                Throw New Global.System.ArgumentNullException("probnum")
            Else
                ' The value stays on the command object until the next call on this index
                ' overwrites it.
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(probnum,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Loads one queue's rows in severity-then-number order through command 8. Apart from the
        ''' query, it behaves like Fill_Prbnbr: it checks for null first, clears optionally, and
        ''' then loads.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function Fill_Queue(ByVal dataTable As Data.CALLHISTDataTable, ByVal queue As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            If (queue Is Nothing) Then
                Throw New Global.System.ArgumentNullException("queue")
            Else
                ' This is the only parameter of command 8, so index 0 is the @queue value.
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(queue,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Loads one queue through command 9. Unlike Fill_Queue, it applies no sort, so the table
        ''' keeps rows in server order unless a view sorts them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function Fill_Queue_PRBNBR(ByVal dataTable As Data.CALLHISTDataTable, ByVal QUEUE As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(9)
            If (QUEUE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("QUEUE")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(QUEUE,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Loads one queue's rows for a given SCID, plus the queue's unassigned rows, through
        ''' command 10. Both arguments are checked before anything is cleared. If queue is null, the
        ''' exception is raised before SCID is examined.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function Fill_Queue_SCID(ByVal dataTable As Data.CALLHISTDataTable, ByVal queue As String, ByVal SCID As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(10)
            If (queue Is Nothing) Then
                Throw New Global.System.ArgumentNullException("queue")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(queue,String)
            End If
            If (SCID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SCID")
            Else
                ' Parameter 1 is @SCID, matching the order in which the parameters were added to
                ' command 10.
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(SCID,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Works like Fill_Queue_SCID but runs command 11, so rows with severity above 2.00 are
        ''' excluded as well. With queue 'Q1' and SCID 'K1', a 'K1' row of severity 3 is left out.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function Fill_Queue_SCID_sev(ByVal dataTable As Data.CALLHISTDataTable, ByVal queue As String, ByVal SCID As String) As Integer
            ' Index 11 must stay paired with the two-parameter severity query. Pointing it at a
            ' command with fewer parameters would make the Parameters(1) assignment fail.
            Me.Adapter.SelectCommand = Me.CommandCollection(11)
            If (queue Is Nothing) Then
                Throw New Global.System.ArgumentNullException("queue")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(queue,String)
            End If
            If (SCID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SCID")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(SCID,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Loads one queue's rows with severity at most 2.00 through command 12, ignoring SCID. The
        ''' null check again comes before the clear.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function Fill_queue_sev(ByVal dataTable As Data.CALLHISTDataTable, ByVal queue As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(12)
            If (queue Is Nothing) Then
                Throw New Global.System.ArgumentNullException("queue")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(queue,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Writes every added, modified and deleted row of the table back through the adapter and
        ''' returns the number of rows it reports as updated. If a command affects no row, the
        ''' adapter raises DBConcurrencyException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As Data.CALLHISTDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        ''' <summary>
        ''' Updates only the dataset table that the adapter maps to the name "CALLHIST". Other
        ''' tables in the same dataset are not sent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As Data) As Integer
            Return Me.Adapter.Update(dataSet, "CALLHIST")
        End Function
        
        ''' <summary>
        ''' Wraps the single row in a one-element array, so only that row's pending change is sent
        ''' and its siblings keep their state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        ''' <summary>
        ''' Sends just the given rows. Rows with no pending change are skipped by the adapter, so an
        ''' array of unchanged rows returns 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
    End Class
    
End Namespace
