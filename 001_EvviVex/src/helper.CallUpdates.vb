' Shared routines here write help-desk call, contact and customer records to a database over
' OleDb, using stored procedures and SQL text, and an instance method logs in to a web API and
' keeps its token. Most shared methods open their own connection from Parms.constr() and call
' Uasetlibl before their statements. PromoteStatus instead runs on a connection the caller
' supplies, and PromoteEdgeAuthority connects with Parms.constr2(). The instance fields JSON,
' parms and token are used only by EdgeConnect. Functions declared without an As clause return
' Object, and most failures are caught and turned into a return value or a message box.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.IO
Imports System.Net

Partial Public Class helper
    ''' <summary>
    ''' Parses the login response body in EdgeConnect as either an AGVError or an EdgeAuthorization.
    ''' </summary>
    Private JSON As New System.Web.Script.Serialization.JavaScriptSerializer
    ''' <summary>
    ''' Instance copy of Parms that supplies the URL and credentials for EdgeConnect and receives
    ''' the token; the shared methods call Parms.constr() directly instead.
    ''' </summary>
    Private parms As New Parms

    ''' <summary>
    ''' Stays Nothing until EdgeConnect gets an OK response without errors and parses a token from
    ''' it.
    ''' </summary>
    Public token As String

    ''' <summary>
    ''' Runs ptflib.prmobj on the constr2 connection and returns True if it executes without an
    ''' exception, or False if anything throws; the Finally block closes the connection in both
    ''' cases.
    ''' </summary>
    Shared Function PromoteEdgeAuthority()
        Dim _con As New OleDbConnection(Parms.constr2())
        Try
            Dim cmd As OleDbCommand
            Dim source = "ptflib.prmobj"
            cmd = New OleDbCommand(source, _con)
            _con.Open()

            cmd.CommandType = CommandType.StoredProcedure
            cmd.Parameters.Add("@CALLNBR", OleDbType.Integer).Direction = ParameterDirection.Input
            cmd.Parameters.Add("@VRM", OleDbType.Char, 6).Direction = ParameterDirection.Input

            ' Only the second parameter, @VRM, is given a value here: the literal "*ALL".
            cmd.Parameters(1).Value = "*ALL"

            cmd.Prepare()
            cmd.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            Return False

        Finally
            _con.Close()
        End Try
    End Function

    Shared Function PromoteStatus(ByVal con As OleDbConnection, _obj As String, ptfLevel As String)
        Dim result As Boolean
        Try
            Dim source As String

            source = "ptflib.testtime"
            Dim cmd As New OleDbCommand(source, con)
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Parameters.Add("@OBJECT", OleDbType.VarChar, 256).Direction = ParameterDirection.InputOutput
            cmd.Parameters.Add("@NEEDSPROM", OleDbType.Char, 1).Direction = ParameterDirection.InputOutput
            cmd.Parameters.Add("@LVL", OleDbType.VarChar, 10).Direction = ParameterDirection.InputOutput

            cmd.Parameters(0).Value = _obj
            ' @NEEDSPROM starts empty so that the value read back afterwards comes from the
            ' procedure.
            cmd.Parameters(1).Value = ""
            cmd.Parameters(2).Value = ptfLevel

            cmd.Prepare()
            cmd.ExecuteNonQuery()
            Dim s = CType(cmd.Parameters("@NEEDSPROM").Value, String)
            Select Case s
                Case "1"
                    Return True
                Case Else

            End Select
            Return False
        Catch ex As Exception
            Return True
        End Try
    End Function
    ''' <summary>
    ''' Calls qusrsys.uasetlibl with My.Settings.datalib upper-cased and quoted into the CALL text.
    ''' The connection must already be open. Every exception is discarded, so callers carry on with
    ''' their own statements whether or not this succeeded.
    ''' </summary>
    Shared Function Uasetlibl(con As OleDbConnection)
        Try
            Dim q = String.Format("CALL qusrsys.uasetlibl('{0}')", My.Settings.datalib.ToUpper)
            Dim cmd As New OleDbCommand(q, con)
            cmd.Connection = con
            cmd.CommandText = q
            cmd.Prepare()
            cmd.ExecuteNonQuery()
            cmd.Dispose()
        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Runs three statements in order on one connection: it blanks FUPIND in CALLHIST, deletes the
    ''' BusyCall row and stamps CALLHISTts. They are not in a transaction, so if a later statement
    ''' throws, the earlier ones stay applied and the error is discarded.
    ''' </summary>
    Shared Function UnLockCall(prbnbr As Integer)
        Dim lcon As OleDbConnection = Nothing
        Try


            Dim p As New Parms
            Dim gData As New GetData
            lcon = New OleDbConnection(Parms.constr())
            Dim lsource, bsource, hsource As Object
            Dim lcmd As OleDbCommand
            'added to CallHistTs table
            lcon.Open()
            Uasetlibl(lcon)
            lsource = String.Format("UPDATE CALLHIST SET FUPIND = ' ' WHERE PRBNBR = {0}", prbnbr)
            ' BusyCall is matched against a quoted value (call 123 gives PRBNBR = '123'), while
            ' CALLHIST and CALLHISTts use the bare number.
            bsource = String.Format("DELETE FROM BusyCall WHERE PRBNBR = '{0}'", prbnbr)
            ' chgts gets the text from GetCurrentTime inside quotes, and lastuser takes the
            ' database's own USER value rather than anything passed in.
            hsource = String.Format("update CALLHISTts set chgts = '{0}', lastuser = User where prbnbr = {1}", gData.GetCurrentTime(), prbnbr)

            lcmd = New OleDbCommand(lsource, lcon)
            lcmd.Prepare()
            lcmd.ExecuteNonQuery()
            lcmd.Dispose()

            lcmd = New OleDbCommand(bsource, lcon)
            lcmd.Prepare()
            lcmd.ExecuteNonQuery()
            lcmd.Dispose()

            lcmd = New OleDbCommand(hsource, lcon)
            lcmd.Prepare()
            lcmd.ExecuteNonQuery()
            lcmd.Dispose()

            lcon.Close()
            lcon.Dispose()


            ' Exit Function still runs the Finally block, and the function returns Nothing.
            Exit Function

        Catch ex As Exception

        Finally
            If lcon IsNot Nothing Then lcon.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Passes the 32 arguments to the stored procedure CALLEDIT strictly by position. The order of
    ''' the Parameters.Add calls and the indexes below must stay in step with each other and with
    ''' the procedure's parameter list. The method returns no value, and failures surface only as a
    ''' message box.
    ''' </summary>
    Shared Function UpdateCallRecords(prbnbr As Integer, PRBSEV As Double, ext As Integer, durtim As Double, cusnum As String, dept As String, queue As String, mchtyp As String, caltyp As String, cusnme As String, cuscon As String, cusphn As String, calinf As String, calsts As String, calts As String, trksts As String, fldcal As String, sprnme As String, scid As String, commnt As String, bluecmnt As String, assign As Integer, status As String, task As String, menuopt As String, release As String, prog As String, chanam As String, chauid As String, chadpt As String, recall As String, expand As String)
        Dim con As OleDbConnection = Nothing
        Try
            Dim errWrtr As New ErrorWriter
            con = New OleDbConnection(Parms.constr())
            con.Open()
            Uasetlibl(con)
            Dim source As String
            source = "CALLEDIT"
            Dim cmd As New OleDbCommand(source, con)
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Parameters.Add("@PRBNBR", OleDbType.Integer).Direction = ParameterDirection.Input
            cmd.Parameters.Add("@PRBSEV", OleDbType.Integer).Direction = ParameterDirection.Input
            cmd.Parameters.Add("@PHEXT", OleDbType.Integer).Direction = ParameterDirection.Input
            cmd.Parameters.Add("@DURTIM", OleDbType.Integer).Direction = ParameterDirection.Input
            cmd.Parameters.Add("@CUSNUM", OleDbType.Char, 11).Direction = ParameterDirection.Input
            cmd.Parameters.Add("@DEPT", OleDbType.Char, 3).Direction = ParameterDirection.Input
            cmd.Parameters.Add("@QUEUE", OleDbType.Char, 6).Direction = ParameterDirection.Input
            cmd.Parameters.Add("@MCHTYP", OleDbType.Char, 20).Direction = ParameterDirection.Input
            cmd.Parameters.Add("@CALTYP", OleDbType.Char, 2).Direction = ParameterDirection.Input
            cmd.Parameters.Add("@CUSNME", OleDbType.Char, 36).Direction = ParameterDirection.Input
            cmd.Parameters.Add("@CUSCON", OleDbType.Char, 20).Direction = ParameterDirection.Input
            cmd.Parameters.Add("@CUSPHN", OleDbType.Char, 15).Direction = ParameterDirection.Input
            cmd.Parameters.Add("@CALINF", OleDbType.Char, 68).Direction = ParameterDirection.Input
            cmd.Parameters.Add("@CALSTS", OleDbType.Char, 1).Direction = ParameterDirection.Input
            cmd.Parameters.Add("@CALTS", OleDbType.Char, 22).Direction = ParameterDirection.Input
            cmd.Parameters.Add("@TRKSTS", OleDbType.Char, 1).Direction = ParameterDirection.Input
            cmd.Parameters.Add("@FLDCAL", OleDbType.Char, 1).Direction = ParameterDirection.Input
            cmd.Parameters.Add("@SPRNME", OleDbType.Char, 10).Direction = ParameterDirection.Input
            cmd.Parameters.Add("@SCID", OleDbType.Char, 3).Direction = ParameterDirection.Input
            cmd.Parameters.Add("@COMMNT", OleDbType.VarChar, 32340).Direction = ParameterDirection.Input
            cmd.Parameters.Add("@BLUECMT", OleDbType.Char, 78).Direction = ParameterDirection.Input
            cmd.Parameters.Add("@ASSIGN", OleDbType.SmallInt).Direction = ParameterDirection.Input
            cmd.Parameters.Add("@STATUS", OleDbType.Char, 10).Direction = ParameterDirection.Input
            cmd.Parameters.Add("@TASK", OleDbType.Char, 10).Direction = ParameterDirection.Input
            cmd.Parameters.Add("@MENU", OleDbType.Char, 10).Direction = ParameterDirection.Input
            cmd.Parameters.Add("@RELEASE", OleDbType.Char, 10).Direction = ParameterDirection.Input
            cmd.Parameters.Add("@PROG", OleDbType.Char, 10).Direction = ParameterDirection.Input
            cmd.Parameters.Add("@CHANAM", OleDbType.Char, 10).Direction = ParameterDirection.Input
            cmd.Parameters.Add("@CHAUID", OleDbType.Char, 3).Direction = ParameterDirection.Input
            cmd.Parameters.Add("@CHADPT", OleDbType.Char, 3).Direction = ParameterDirection.Input
            cmd.Parameters.Add("@RECALL", OleDbType.Char, 10).Direction = ParameterDirection.Input
            cmd.Parameters.Add("@EXPAND", OleDbType.Char, 512).Direction = ParameterDirection.Input

            cmd.Parameters(0).Value = prbnbr
            cmd.Parameters(1).Value = PRBSEV
            ' Trim turns the Integer extension into text (42 becomes "42") before it goes into the
            ' Integer parameter.
            cmd.Parameters(2).Value = Trim(ext)
            cmd.Parameters(3).Value = durtim
            cmd.Parameters(4).Value = cusnum
            cmd.Parameters(5).Value = dept
            cmd.Parameters(6).Value = queue
            cmd.Parameters(7).Value = mchtyp
            cmd.Parameters(8).Value = caltyp
            cmd.Parameters(9).Value = cusnme
            cmd.Parameters(10).Value = cuscon
            ' A number without "(" goes through cPhone before sending, while one that already
            ' contains "(" is sent unchanged; a Nothing value throws here and ends up in the
            ' general catch.
            If cusphn.Contains("(") = False Then
                cusphn = cPhone(cusphn)
            End If
            cmd.Parameters(11).Value = cusphn
            cmd.Parameters(12).Value = calinf
            cmd.Parameters(13).Value = calsts
            ' Keeps calts within the 22-character @CALTS field: a 26-character value keeps only
            ' its first 22 characters.
            If calts.Length > 22 Then
                calts = calts.Substring(0, 22)
            End If
            cmd.Parameters(14).Value = calts
            cmd.Parameters(15).Value = trksts
            cmd.Parameters(16).Value = fldcal
            cmd.Parameters(17).Value = sprnme
            cmd.Parameters(18).Value = scid
            cmd.Parameters(19).Value = commnt
            cmd.Parameters(20).Value = bluecmnt
            cmd.Parameters(21).Value = assign
            cmd.Parameters(22).Value = Trim(status)
            cmd.Parameters(23).Value = task
            cmd.Parameters(24).Value = menuopt
            cmd.Parameters(25).Value = release
            cmd.Parameters(26).Value = prog
            cmd.Parameters(27).Value = chanam
            cmd.Parameters(28).Value = chauid
            cmd.Parameters(29).Value = chadpt
            cmd.Parameters(30).Value = recall
            cmd.Parameters(31).Value = expand
            ' In debug mode, writes every parameter value in index order, then a separator, then
            ' expand again, to debugCalls\<call number>.txt under the application folder. False
            ' means the file is overwritten on each save. If that folder is missing, the writer
            ' throws, the message box appears and CALLEDIT is not executed.
            If My.Settings.debug = True Then
                Dim testWriter As New StreamWriter($"{My.Application.Info.DirectoryPath}\debugCalls\{prbnbr}.txt", False)
                testWriter.WriteLine("Call# " & prbnbr)
                For Each p As OleDbParameter In cmd.Parameters
                    testWriter.WriteLine(p.Value)
                Next
                testWriter.WriteLine()
                testWriter.WriteLine("-----------------------------")
                testWriter.WriteLine()
                testWriter.Write(expand)
                testWriter.Flush()
                testWriter.Close()
                testWriter.Dispose()
            End If

            ' Reopens the connection if it is no longer open and repeats the library setup right
            ' before the procedure runs.
            cmd.Connection = con
            If con.State <> ConnectionState.Open Then
                con.Open()
            End If
            Uasetlibl(con)
            cmd.Prepare()
            cmd.ExecuteNonQuery()
            con.Close()
            con.Dispose()

        Catch ex As SqlException

        Catch ex As Exception
            ' Errors whose text mentions "disposed object" are suppressed; any other error is
            ' shown in full.
            If ex.ToString.Contains("disposed object") = False Then
                MessageBox.Show(String.Format("{0}", ex), "Update Call Records", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        Finally
            If con IsNot Nothing Then con.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Inserts a new CMSCONTACT row with cmdefault fixed to 'N'. OleDb binds the ? markers by
    ''' position, not by the names given to AddWithValue, so the Add order must match the column
    ''' list. cno, loc and contact are trimmed, contact is upper-cased, and phone and fax pass
    ''' through dPhone.
    ''' </summary>
    Shared Function UpdateContactRecords(cno As String, contact As String, loc As String, phone As String, ext As String, fax As String, email As String, commethod As String)

        Dim source As String
        Dim con As New OleDbConnection(Parms.constr())
        Dim cmd As New OleDbCommand
        Try
            con.Open()
            Uasetlibl(con)
            source = "insert INTO CMSCONTACT (cmcno,cmctnm,cmcty,cmphon,cmext,cmfax,CMEADR,cmpmcom,cmdefault) VALUES(?,?,?,?,?,?,?,?,'N')"
            cmd.CommandText = source
            cmd.Parameters.AddWithValue("cmcno", Trim(cno))
            cmd.Parameters.AddWithValue("cmctnm", Trim(contact).ToUpper)
            cmd.Parameters.AddWithValue("cmcty", Trim(loc))
            cmd.Parameters.AddWithValue("cmphon", dPhone(phone))
            cmd.Parameters.AddWithValue("cmext", ext)
            cmd.Parameters.AddWithValue("cmfax", dPhone(fax))
            cmd.Parameters.AddWithValue("CMEADR", email)
            cmd.Parameters.AddWithValue("cmpmcom", commethod)
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            con.Close()
            cmd.Dispose()
        Catch ex As Exception
            MessageBox.Show(String.Format("{0}", ex), "Update Contact Records", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            con.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Updates one U4CSTMR row chosen by CSCNO and returns True if ExecuteNonQuery completes, even
    ''' when no row matched, or False on any exception.
    ''' </summary>
    Shared Function UpdateCustomerInfo(cusnum As Integer, supid As String, library As String, system As String, phone As String, version As Integer, iASP As String, custSupid As String)
        Dim source As String
        Dim con As New OleDbConnection(Parms.constr())
        Dim cmd As New OleDbCommand
        Dim ret As Boolean = False
        Try
            con.Open()
            Uasetlibl(con)
            cmd.CommandText = "UPDATE U4CSTMR SET CSDSC1 = ?, CSDSC2 = ?, CSDSC3 = ?, CSPHON = ?, CSMILE = ?, CSDSC4 = ?, CSDSC5 = ? WHERE CSCNO = ?"

            ' The ? markers bind by position, so the names given here do not matter. supid,
            ' library, system, phone, version, iASP, custSupid and cusnum fill CSDSC1, CSDSC2,
            ' CSDSC3, CSPHON, CSMILE, CSDSC4, CSDSC5 and CSCNO in that order.
            cmd.Parameters.Add("CSDSC1", OleDbType.Char, 10).Value = supid
            cmd.Parameters.Add("CSDSC2", OleDbType.Char, 10).Value = library
            cmd.Parameters.Add("CSDSC2", OleDbType.Char, 45).Value = system
            cmd.Parameters.Add("CSPHON", OleDbType.Char, 10).Value = phone
            cmd.Parameters.Add("CSMILE", OleDbType.Integer).Value = version
            cmd.Parameters.Add("CSDSC4", OleDbType.Char, 10).Value = iASP
            cmd.Parameters.Add("CSDSC4", OleDbType.Char, 10).Value = custSupid
            cmd.Parameters.Add("CSCNO", OleDbType.Integer).Value = cusnum

            cmd.Connection = con
            cmd.Prepare()
            cmd.ExecuteNonQuery()
            con.Close()
            cmd.Dispose()
            ret = True
        Catch ex As Exception
            ret = False

        Finally
            con.Dispose()
        End Try
        Return ret

    End Function

    Shared Function procTester()
        Dim _con As New OleDbConnection(Parms.constr())
        Try
            Dim cmd As OleDbCommand
            Dim prbnbr As Int64 = 506970
            Dim source = "bk.calltest"
            Dim haspart As String

            cmd = New OleDbCommand(source, _con)
            _con.Open()
            cmd.CommandType = CommandType.StoredProcedure

            cmd.Parameters.Add("@PRBNBR", OleDbType.Integer).Direction = ParameterDirection.InputOutput
            cmd.Parameters.Add("@HASPARTS", OleDbType.Char, 1).Direction = ParameterDirection.Output

            cmd.Parameters(0).Value = prbnbr
            cmd.Parameters(1).Value = ""

            cmd.Prepare()
            cmd.ExecuteNonQuery()
            haspart = cmd.Parameters(1).Value
            Return True
        Catch ex As Exception
            Return False
        Finally
            _con.Close()
        End Try
    End Function

    ''' <summary>
    ''' Returns the CMSCATS descriptions for CCPROD 'QUERY', each prefixed "QUERY - " and joined by
    ''' ";;". Rows A and B give "QUERY - A;;QUERY - B", and no rows gives Nothing. There is no Try
    ''' block, so exceptions reach the caller.
    ''' </summary>
    Shared Function getQueryMods()
        Dim p As New Parms
        Dim _con As New OleDbConnection(Parms.constr())
        Dim lsource As String
        Dim r As String = Nothing
        _con.Open()
        Uasetlibl(_con)

        lsource = "SELECT concat('QUERY - ',ccdesc) FROM cmscats WHERE CCPROD ='QUERY'"
        Dim cmd = New OleDbCommand(lsource, _con)
        cmd.Prepare()
        Dim rdr As OleDbDataReader = cmd.ExecuteReader

        While rdr.Read
            ' The first row is assigned directly so the result never begins with a separator.
            If IsNothing(r) Then
                r = rdr(0)
            Else
                r += ";;" & rdr(0)
            End If
        End While

        rdr.Close()
        cmd.Dispose()
        _con.Close()
        Return r
    End Function


    ''' <summary>
    ''' Moves a call from the old to the new customer in CMSDOCS, then CALLTRACK, then CALLHIST,
    ''' touching only rows still on the old number. stage names the statement in progress so that a
    ''' failure message says where it stopped, and updates already done stay applied. The method
    ''' returns "Success" or that failure text.
    ''' </summary>
    Shared Function ChangeCustomer(prbnbr As Integer, oCustno As Integer, nCustno As Integer, nCustName As String)
        Dim source As String = Nothing
        Dim con As New OleDbConnection(Parms.constr())
        Dim stage As String = "CMSDocs"
        Try
            con.Open()
            Uasetlibl(con)
            source = String.Format("Update CMSDOCS set CDCNO = {0} where CDPROB = {1} and CDCNO = {2}", nCustno, prbnbr, oCustno)
            Dim cmd As New OleDbCommand(source, con)

            cmd.Prepare()
            cmd.ExecuteNonQuery()

            stage = "CallTrack"
            ' CALLTRACK and CALLHIST compare cusnum as quoted text, whereas CMSDOCS compares CDCNO
            ' as a number.
            source = String.Format("Update calltrack set cusnum = '{0}' where prbnbr = {1} and cusnum = '{2}'", nCustno, prbnbr, oCustno)
            cmd = New OleDbCommand(source, con)

            cmd.Prepare()
            cmd.ExecuteNonQuery()

            stage = "CallHist"
            ' Padding to 36 before Substring keeps short names from throwing, and longer names are
            ' cut to 36 characters. Quotes are then doubled for the SQL literal (O'Neil becomes
            ' O''Neil), and trailing padding is trimmed.
            source = String.Format("Update callhist set cusnum = '{0}', cusnme ='{1}' where prbnbr = {2} and cusnum = '{3}'", nCustno, nCustName.PadRight(36, " ").Substring(0, 36).Replace("'", "''").Trim, prbnbr, oCustno)
            cmd = New OleDbCommand(source, con)

            cmd.Prepare()
            cmd.ExecuteNonQuery()
            cmd.Dispose()

            con.Close()
            con.Dispose()
            Return "Success"
        Catch ex As Exception
            Return $"Customer change failed at statment {stage}"
        Finally
            con.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Sets TLS 1.2 process-wide, then logs in with a GET request carrying parms.edgeURL, edgeuser,
    ''' edgePW and company "A". It returns False if the request throws (shown in a message box), if
    ''' the status is not OK, or if the body contains "AGV_Errors". Otherwise it returns True, even
    ''' when the token cannot be parsed.
    ''' </summary>
    Function EdgeConnect() As Boolean

        ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
        Dim source As String
        Dim edgeok As Boolean

        source = String.Format("{0}/api/user.service.php?action=login&username={1}&password={2}&company={3}", parms.edgeURL, parms.edgeuser, parms.edgePW, "A")

        Dim edgereq As WebRequest = WebRequest.Create(source)
        Dim edgeresp As WebResponse
        Try
            edgeresp = edgereq.GetResponse()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "An error has occurred", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try

        Dim httpResp As HttpWebResponse
        httpResp = CType(edgeresp, HttpWebResponse)
        If httpResp.StatusCode = HttpStatusCode.OK Then
            Dim responseStream As Stream = edgeresp.GetResponseStream()
            Dim edgeReader As New StreamReader(responseStream)
            Dim myData = edgeReader.ReadToEnd()

            edgeReader.Close()
            ' The error check is a plain substring test on the raw body, made before any parsing.
            If myData.Contains("AGV_Errors") = True Then
                edgeok = False

                Try
                    Dim edgeError As AGVError = JSON.Deserialize(Of AGVError)(myData)
                    ' Only the first error message is shown; a body that fails to parse as
                    ' AGVError shows nothing.
                    If edgeError.AGV_Errors.Length > 0 Then
                        MessageBox.Show(edgeError.AGV_Errors(0).message, "An error has occurred", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                Catch ex As Exception

                End Try
            Else
                edgeok = True
                Try
                    ' On success the same token is stored both in parms.edgeToken and in this
                    ' object's token field.
                    Dim edgeData As EdgeAuthorization = JSON.Deserialize(Of EdgeAuthorization)(myData)
                    parms.edgeToken = edgeData.token
                    token = edgeData.token
                Catch ex As Exception

                End Try
            End If
        Else
            edgeok = False
        End If

        Return edgeok
    End Function

    Shared Function GetDocList(prbnbr As Integer, cno As Integer)
        'returns 1 if a document has been attached for this call, otherwise 0
        Dim source As String
        Dim returnVal As Integer = 0
        Dim con As OleDbConnection = Nothing
        Try

            source = String.Format("select count(*) from cmsdocs where cdprob = {0} and cdcno ={1}", prbnbr, cno)
            con = New OleDbConnection(Parms.constr())
            con.Open()
            Dim cmd As New OleDbCommand(source, con)
            cmd.Prepare()
            Dim docCount = cmd.ExecuteScalar
            ' ExecuteScalar returns Object, so this comparison is late-bound: a count of 3 gives
            ' 1. Any exception leaves 0, which looks the same as having no documents.
            If docCount <> 0 Then
                returnVal = 1
            End If
            con.Close()
        Catch ex As Exception

        Finally
            If con IsNot Nothing Then con.Dispose()
        End Try
        Return returnVal
    End Function
    'Added new table creation that captures the CALLTRACK Entries with the time they were made
    Private Shared Function GetTrackInfo(prbnbr As Int64)

        ' Reads every CALLTRACK entry for the call into a new DataTable, one row per entry, with
        ' date and time merged into trkdate. It also sums the durations into totalDuration. It
        ' returns the table, or Nothing if any step throws.
        Dim totalDuration As Integer
        Dim tcon As OleDbConnection = Nothing
        Try
            tcon = New OleDbConnection(Parms.constr())
            Dim dateString, source As String
            'new table holds trackfile info 
            Dim newth As New DataTable
            ' Columns are added without a type, so each one holds String values.
            newth.Columns.Add("prbnbr")
            newth.Columns.Add("trckcount")
            newth.Columns.Add("trkdate")
            newth.Columns.Add("trkdur")
            newth.Columns.Add("trksts")
            newth.Columns.Add("prbsev")
            newth.Columns.Add("trkque")
            newth.Columns.Add("trkpq")
            newth.Columns.Add("dept")
            newth.Columns.Add("sprname")

            source = String.Format("SELECT TRKSTS,DATMTH,DATDAY,TIMCAL,DURTIM,SPRNME,TCOUNT,DEPT#,PRBSEV,TRKQUE,TRKPQ FROM CALLTRACK WHERE PRBNBR = {0}", prbnbr)

            Dim cmd As New OleDbCommand(source, tcon)
            If tcon.State <> ConnectionState.Open Then
                tcon.Open()
            End If
            cmd.Prepare()

            Dim trd As OleDbDataReader = cmd.ExecuteReader

            While trd.Read

                Dim dy As String = trd("DATDAY")
                Dim mth, yr As String
                Dim smth As String = trd("DATMTH")

                ' DATMTH is split by length. With 6 characters, the year is positions 1–4 and the
                ' month 5–6. With more, the year is 1–4 and the month 6–7. With fewer, the year is
                ' 1–2 and the month 4–5.
                Dim ln As Integer = smth.Length
                If ln = 6 Then
                    mth = trd("DATMTH").ToString.Substring(4, 2)
                    yr = trd("DATMTH").ToString.Substring(0, 4)
                ElseIf ln > 6 Then
                    mth = trd("DATMTH").ToString.Substring(5, 2)
                    yr = trd("DATMTH").ToString.Substring(0, 4)
                Else
                    mth = trd("DATMTH").ToString.Substring(3, 2)
                    yr = trd("DATMTH").ToString.Substring(0, 2)
                End If
                dateString = String.Format("{0}/{1}/{2}", mth, dy, yr)
                Dim trksts As String = trd("TRKSTS")
                ' The month/day/year text becomes a Date through implicit conversion, which throws
                ' for any text that does not form a valid date.
                Dim trkdate As Date = dateString
                Dim tmcal As Date = DecodeTime(trd("TIMCAL"))
                Dim tmdur As String = trd("durtim")
                totalDuration += trd("durtim")
                Dim tsprname As String = trd("SPRNME")
                Dim ttcount As Integer = trd("TCOUNT")
                Dim tdept As String = trd("DEPT#")
                Dim tprbsev As Integer = trd("PRBSEV")
                Dim tque As String = trd("TRKQUE")
                Dim tpq As String = trd("TRKPQ")
                Dim nr As DataRow = newth.NewRow
                nr("prbnbr") = prbnbr
                nr("trckcount") = ttcount
                ' Joins the short date and short time strings and parses them again, so trkdate
                ' keeps only what those two formats show.
                nr("trkdate") = CDate(String.Format("{0} {1}", trkdate.ToShortDateString, tmcal.ToShortTimeString))
                nr("trkdur") = tmdur
                ' DataRow lookup by column name ignores case, so "TRKSTS" fills the trksts column.
                nr("TRKSTS") = trksts
                nr("prbsev") = tprbsev
                nr("trkque") = tque
                nr("trkpq") = tpq
                nr("dept") = tdept
                nr("sprname") = tsprname
                newth.Rows.Add(nr)
            End While
            trd.Close()
            cmd.Dispose()
            tcon.Close()
            tcon.Dispose()
            Return newth
        Catch ex As Exception

        Finally
            ' Runs on both paths; disposing a connection that the body already disposed is
            ' harmless.
            If tcon IsNot Nothing Then tcon.Dispose()
        End Try


    End Function

End Class
