' Pulls reference data from MySQL and OleDb sources into local typed tables, user settings or
' caller-supplied DataTables, and builds small string results for callers. The bulk loaders clear
' their local table through its adapter, read the source rows into a new typed table, report
' percentage progress when background reporting is on, and then write the table back through the
' adapter. The PULSE pair runs in order: getPendingPULSEnotifications leaves postQueue and postSev
' blank, and mapPULSECallSevs then fills them per post. Most failures go to err.Trap rather than
' being raised to the caller.
Imports System.Data.OleDb
Imports System.ComponentModel
Imports MySql.Data.MySqlClient
Imports EvviVex.DataTableAdapters

Partial Public Class GetData
    ''' <summary>
    ''' Resolves the customer's ETA database name through etaXref and reads its user_access rows,
    ''' collecting "database   password" lines. If the status flag is false, edgelink is not
    ''' "LinkLabel1" and edgelink contains "edge", that text is replaced by a client URL built from
    ''' the edgelink prefix. Otherwise the collected lines are returned.
    ''' </summary>
    Public Function GetETAInfo(custno As Long, edgelink As String)

        Dim cmd As New MySqlCommand
        Dim con As New MySqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings("eta").ConnectionString)
        Dim rdr As MySqlDataReader
        Dim strSQL As String
        Dim strResults As String = Nothing
        Dim strLine As String = Nothing
        Dim blnError As Boolean = False
        Try
            Dim db As String = etaXref(custno)
            strSQL = "select ua_database,ua_status,ua_password from user_access where ua_database=@db"
            cmd.CommandText = strSQL
            ' Customer numbers that etaXref does not map give Nothing, which is sent as an empty
            ' string instead.
            cmd.Parameters.AddWithValue("@db", If(db, ""))
            cmd.Connection = con
            con.Open()
            cmd.Prepare()
            rdr = cmd.ExecuteReader
            If rdr.HasRows Then
                Do While rdr.Read
                    ' Each row overwrites the flag, so only the last row read decides the branch
                    ' below; with no rows it stays False.
                    blnError = rdr("ua_status")
                    strLine = String.Format("{0}   {1}", rdr("ua_database"), rdr("ua_password"))
                    ' strResults starts as Nothing, which VB string concatenation treats as empty,
                    ' so the result opens with two line breaks before the first line.
                    strResults = strResults + vbCrLf + vbCrLf + strLine

                Loop
            End If
            rdr.Close()

            If blnError = False Then
                If edgelink <> "LinkLabel1" Then
                    If edgelink.Contains("edge") Then
                        Dim baseURL As String = edgelink.Substring(0, edgelink.ToLower.IndexOf("edge"))

                        Dim eta As String = "edgev81/prod/pub/u3/etaClient.php"
                        strResults = baseURL & eta
                    End If

                End If
            End If
            Return strResults

        Catch ex As Exception
            ' After the message box the function ends without a Return and yields Nothing.
            MsgBox(ex.ToString)
        Finally
            con.Close()
        End Try
    End Function

    ''' <summary>
    ''' Maps a fixed set of customer numbers to ETA database names; any other number falls out of
    ''' the Select Case and returns Nothing.
    ''' </summary>
    Public Function etaXref(cno As Long)
        Select Case cno
            Case 17850
                Return "ETA_GGC"
            Case 17851
                Return "ETA_GFC"
            Case 17852
                Return "ETA_GLC"
            Case 18700
                Return "ETA_BVC"
            Case 18525
                Return "ETA_HGL"
            Case 27777
                Return "ETA_VFS"
            Case 30360
                Return "ETA_URSA"
            Case 29400
                Return "ETA_ROGGEN"
        End Select

    End Function

    ''' <summary>
    ''' The count query exists only to scale progress: with reccnt 200, the 50th row reports (50 /
    ''' 200) * 100 = 25 percent.
    ''' </summary>
    Public Function GetTokens()
        Dim myConnectionA9 As New OleDb.OleDbConnection(constr3)
        Dim row As Data.IFSTokenRow
        Dim command As OleDbCommand = New OleDbCommand
        Dim reader As OleDbDataReader
        Dim ifs As New Data.IFSTokenDataTable
        Dim dta As New DataTableAdapters.IFSTokenTableAdapter
        Dim sql As String
        Dim reccnt As Integer
        Dim cnt As Integer


        Try
            ' The local table is emptied before the source is opened, so a failed source read
            ' leaves it empty until the next successful run.
            dta.DeleteAll()
            myConnectionA9.Open()
            sql = String.Format("Select count(*) from ptflib.uaifstoken")
            command = New OleDbCommand(sql, myConnectionA9)
            command.Prepare()
            reccnt = command.ExecuteScalar
            sql = String.Format("Select * from ptflib.uaifstoken")
            command = New OleDbCommand(sql, myConnectionA9)
            command.Prepare()
            reader = command.ExecuteReader()
            If reader.HasRows Then
                Do While reader.Read
                    cnt += 1
                    row = ifs.NewIFSTokenRow
                    row.IFDIR = reader("ifdir")
                    row.IFTOKEN = reader("iftoken")
                    ifs.Rows.Add(row)
                    If bwtOn Then bwt.ReportProgress((cnt / reccnt) * 100, "Downloading IFS Token List...")
                Loop
                If bwtOn Then bwt.ReportProgress(100)
                ' Update runs only when the source returned rows, so an empty source leaves the
                ' local table empty.
                dta.Update(ifs)
            End If
            reader.Close()
        Catch ex As Exception
            err.Trap(ex, "GetTokens", False, Nothing, Nothing)
        Finally
            myConnectionA9.Close()
        End Try
    End Function
    ''' <summary>
    ''' Stores the CMS ZendPath value from uainifile in My.Settings and saves it at once. The
    ''' connection is used as given and never opened or closed here, so the caller must supply an
    ''' open one.
    ''' </summary>
    Public Function GetZendPath(data As Data, con As System.Data.OleDb.OleDbConnection)
        Try
            Dim sql = "Select ifvalue from uainifile where ifsection = 'CMS' and ifid='ZendPath'"
            Dim cmd = New OleDb.OleDbCommand(sql, con)
            cmd.Prepare()
            My.Settings.ZendPath = cmd.ExecuteScalar
            My.Settings.Save()
            cmd.Dispose()
        Catch ex As Exception
            err.Trap(ex, "GetZendPath", False, Nothing, Nothing)
        End Try
    End Function
    ''' <summary>
    ''' Walks every local call-history row and marks its document list through dtaCh.UpdateDocList
    ''' only when helper.GetDocList returns exactly 1 for that problem and customer.
    ''' </summary>
    Public Function updateDocList()

        Try
            Dim dt As New Data.CALLHISTDataTable
            dtaCh.Fill(dt)
            For Each row As Data.CALLHISTRow In dt.Rows
                If helper.GetDocList(row.PROBNUM, row.CUSNUM) = 1 Then
                    dtaCh.UpdateDocList(row.PROBNUM, row.CUSNUM)
                End If
            Next
        Catch ex As Exception
            err.Trap(ex, "updateDocList", False, Nothing, Nothing)
        End Try
    End Function
    ''' <summary>
    ''' Joins each board as "id;name" with colons between boards, e.g. boards 1 "General" and 2
    ''' "News" give "1;General:2;News". It returns Nothing when no rows match or when an exception
    ''' is raised, since the handler is empty.
    ''' </summary>
    Public Function getMsgBoardCats()
        Try
            Dim strResults As String
            Dim con As New MySqlConnection(constr6)
            Dim cmd As New MySqlCommand
            cmd.Connection = con
            If con.State <> ConnectionState.Open Then con.Open()
            cmd.CommandText = "select id_board,name from smf_boards where id_board not in (87,88)"
            cmd.Prepare()
            Dim rdr As MySqlDataReader = cmd.ExecuteReader
            If rdr.HasRows Then
                Do While rdr.Read
                    If IsNothing(strResults) Then
                        strResults = String.Format("{0};{1}", rdr(0), rdr(1))
                    Else
                        strResults = String.Format("{0}:{1};{2}", strResults, rdr(0), rdr(1))
                    End If
                Loop
            End If
            rdr.Close()
            con.Close()
            Return strResults
        Catch ex As Exception

        End Try
    End Function
    ''' <summary>
    ''' Reloads the whole instcdtl table into the local instance_detail table through the caller's
    ''' connection, which is opened if needed and left open afterwards.
    ''' </summary>
    Public Function getInstanceDetails(data As Data, con As System.Data.OleDb.OleDbConnection)
        Try
            Dim row As Data.instance_detailRow
            Dim DT As New Data.instance_detailDataTable
            Dim dta As New DataTableAdapters.instance_detailTableAdapter
            Dim sql As String
            Dim cnt As Integer
            Dim reccnt As Integer
            Dim reader As OleDb.OleDbDataReader

            dta.DeleteAll()

            If con.State <> ConnectionState.Open Then con.Open()
            sql = String.Format("Select count(*) from instcdtl")
            Dim cmd As OleDbCommand = New OleDbCommand(sql, con)
            cmd.Prepare()
            reccnt = cmd.ExecuteScalar
            sql = "SELECT * from instcdtl"
            cmd = New OleDbCommand(sql, con)
            cmd.Prepare()
            reader = cmd.ExecuteReader
            If reader.HasRows Then
                Do While reader.Read
                    cnt += 1
                    row = DT.Newinstance_detailRow
                    row.prbnbr = reader("prbnbr")
                    ' The source column names ifield and idata differ from the local iffield and
                    ' ifvalue; values are trimmed.
                    row.iffield = Trim(reader("ifield"))
                    row.ifvalue = Trim(reader("idata"))
                    DT.Rows.Add(row)
                    ' Per-row progress is gated on BackgroundWorkerEnabled, while the closing
                    ' report below checks bwtOn.
                    If BackgroundWorkerEnabled = True Then bwt.ReportProgress((cnt / reccnt) * 100, "Downloading Instance Details")
                Loop
                If bwtOn Then bwt.ReportProgress(100, "Saving Instance Details")
            End If
            reader.Close()
            cmd.Dispose()
            ' Unlike GetTokens, Update runs even when the source had no rows.
            dta.Update(DT)
        Catch ex As Exception
            err.Trap(ex, "getInstanceDetails", False, Nothing, Nothing)
        End Try
    End Function
    ''' <summary>
    ''' Although only one problem number's details are read, DeleteAll clears the entire local table
    ''' first, so afterwards it holds that problem's rows alone. It opens its own connection and
    ''' reports no progress.
    ''' </summary>
    Public Function getInstanceDetailsPrbnbr(data As Data, prbnbr As Long)
        Try
            Dim row As Data.instance_detailRow
            Dim DT As New Data.instance_detailDataTable
            Dim dta As New DataTableAdapters.instance_detailTableAdapter
            Dim con As New OleDbConnection(constr)
            dta.DeleteAll()
            Dim sql = "SELECT * from instcdtl where prbnbr = " & prbnbr
            Dim cmd As OleDbCommand = New OleDbCommand(sql, con)
            con.Open()
            cmd.Prepare()
            Dim reader As OleDb.OleDbDataReader = cmd.ExecuteReader
            If reader.HasRows Then
                Do While reader.Read
                    row = DT.Newinstance_detailRow
                    row.prbnbr = reader("prbnbr")
                    row.iffield = Trim(reader("ifield"))
                    row.ifvalue = Trim(reader("idata"))
                    DT.Rows.Add(row)
                Loop
            End If
            reader.Close()
            con.Close()
            cmd.Dispose()
            dta.Update(DT)
        Catch ex As Exception
            err.Trap(ex, "getInstanceDetails", False, Nothing, Nothing)
        End Try
    End Function
    ''' <summary>
    ''' Returns the tstData value of the 'tstPlan' row for the problem; when an exception is
    ''' trapped, strPlan keeps its initial value.
    ''' </summary>
    Public Function getTestPlan(prbnbr As Long)
        Dim strPlan As String = ""
        Try

            Dim con As New OleDbConnection(constr)
            Dim sql As String
            sql = "SELECT tstData from cmststpln where tstfld = 'tstPlan' and prbnbr = " & prbnbr
            Dim cmd As New OleDbCommand(sql, con)
            con.Open()
            cmd.Prepare()
            strPlan = cmd.ExecuteScalar
            cmd.Dispose()
            con.Close()

        Catch ex As Exception
            err.Trap(ex, "getTestPlan", False, Nothing, Nothing)

        End Try
        Return strPlan
    End Function
    ''' <summary>
    ''' Appends each post whose MBAPPROVE is neither 'N' nor 'Y' to the caller's table, newest mbts
    ''' first, and returns that same table. The table must already contain the ten post columns set
    ''' below.
    ''' </summary>
    Public Function getPendingPULSEnotifications(pulseData As DataTable)
        Dim err As New ErrorWriter
        Dim cs As String = Nothing
        Try
            Dim con As New OleDbConnection(constr8)
            Dim sql As String = "select * from msgbpost where MBAPPROVE not in ('N','Y') order by mbts desc"
            Dim cmd As New OleDbCommand(sql, con)
            cmd.CommandText = sql
            cmd.Connection = con
            If con.State <> ConnectionState.Open Then
                con.Open()
            End If
            cmd.Prepare()
            Dim rdr As OleDb.OleDbDataReader = cmd.ExecuteReader
            If rdr.HasRows Then
                Do While rdr.Read
                    Dim row As DataRow
                    row = pulseData.NewRow
                    row("postID") = rdr("mbpost")
                    row("postUser") = rdr("mbuser")
                    row("postSub") = rdr("mbsub")
                    row("postBody") = rdr("mbbody")
                    row("postType") = rdr("mbtype")
                    row("postVersion") = rdr("mbversion")
                    row("postProd") = rdr("mbprod")
                    row("postTimeStamp") = rdr("mbts")
                    ' Blank placeholders, filled in later by mapPULSECallSevs.
                    row("postQueue") = ""
                    row("postSev") = ""
                    pulseData.Rows.Add(row)

                Loop
            End If
            rdr.Close()
            con.Close()

        Catch ex As Exception
            err.Trap(ex, "getNotifications", True, Nothing, Nothing)
        End Try
        Return pulseData
    End Function
    ''' <summary>
    ''' Uses each row's postID as a callhist prbnbr to fetch its queue. One connection is opened on
    ''' first use and reused for every row. Only the queue "RLS" sets postSev to "A"; other rows
    ''' keep the postSev they already had.
    ''' </summary>
    Public Function mapPULSECallSevs(pulseData As DataTable)
        Dim err As New ErrorWriter
        Dim cs As String = Nothing
        Dim con As OleDbConnection
        Dim id As Long
        Try
            con = New OleDbConnection(constr)
            For Each row As DataRow In pulseData.Rows
                id = row("postID")
                Dim sql As String = "select queue from callhist where prbnbr = " & row("postID")
                Dim getq As New OleDbCommand(sql, con)
                getq.CommandText = sql
                getq.Connection = con
                If con.State <> ConnectionState.Open Then
                    con.Open()
                End If
                Dim queue As String = getq.ExecuteScalar
                row("postQueue") = queue
                If queue = "RLS" Then
                    row("postSev") = "A"
                End If
                ' Accepting after every row leaves the table with no pending changes, so callers
                ' cannot tell which rows this pass modified.
                pulseData.AcceptChanges()
            Next

        Catch ex As Exception
            err.Trap(ex, "mapPULSECallSevs", True, Nothing, Nothing)
        Finally
            ' The check covers a failure before the connection object is created.
            If con IsNot Nothing Then con.Close()
        End Try
        Return pulseData
    End Function


End Class
