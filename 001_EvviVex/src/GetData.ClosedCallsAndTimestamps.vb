' Copies the records of one closed support call from an OleDb data source into local typed tables,
' and supplies other lookups: customer restrictions, the latest history change stamp, formatted
' call comments, server date and time, evaluation data and key activation text. GetClosedCall
' first deletes the call's local comment, tracking and history rows. It then reads each remote
' table in turn, builds rows in a typed DataTable and pushes them through the matching table
' adapter's Update. Most methods open their own connection from Parms connection strings and call
' helper.Uasetlibl on it before the first query, while GetCustomerRestrictions works on a
' connection the caller has opened. Errors in most methods go to err.Trap rather than propagating
' to the caller.
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports EvviVex.DataTableAdapters

Partial Public Class GetData

    ''' <summary>
    ''' Reloads one call by its number. The three deletes clear the local copies first, so the
    ''' Update calls that follow insert a fresh set instead of adding to rows already present. All
    ''' three reads share one connection, which is re-opened only if it is not open. Any failure
    ''' ends in err.Trap, with the reader closed and the connection disposed in Finally.
    ''' </summary>
    Public Function GetClosedCall(prbnbr As Integer)
        Dim con As OleDbConnection = Nothing
        Dim sdr As OleDbDataReader = Nothing
        Try
            Dim chdt As New Data.CALLHISTDataTable
            Dim chrw As Data.CALLHISTRow

            Dim ctdt As New Data.CallTrackDataTable
            Dim ctrw As Data.CallTrackRow
            Dim ctta As New DataTableAdapters.CallTrackTableAdapter

            Dim cdt As New Data.CommentsDataTable
            Dim crw As Data.CommentsRow
            Dim cta As New DataTableAdapters.CommentsTableAdapter

            con = New OleDbConnection(Parms.constr)
            Dim cmd As OleDbCommand = New OleDbCommand
            Dim strsql As String
            Dim trkdate As String

            Dim lastyr As New Date
            lastyr = Date.Today
            lastyr = lastyr.AddYears(-1)

            trkdate = lastyr.ToString("yyyyMMdd")

            'delete the call from the database if it is already present
            cta.Delete1(prbnbr)
            ctta.Delete1(prbnbr)
            dtaCh.Delete1(prbnbr)

            con.Open()

            helper.Uasetlibl(con)

            strsql = String.Format("select distinct * from callcmnt where prbnbr = {0}", prbnbr)
            cmd.CommandText = strsql
            cmd.Connection = con
            cmd.Prepare()
            sdr = cmd.ExecuteReader
            ' Each comment becomes a new row, so cta.Update inserts them. When the source has no
            ' rows the Update is skipped and the call is left with no local comments.
            If sdr.HasRows = True Then
                While sdr.Read
                    crw = cdt.NewCommentsRow
                    crw.ccount = sdr.Item("CCOUNT")
                    crw.COMNT = sdr.Item("COMNT")
                    crw.PRBNBR = sdr.Item("PRBNBR")
                    cdt.Rows.Add(crw)
                End While
                cta.Update(cdt)
            Else
            End If

            cmd.Dispose()
            sdr.Close()

            'read calltrack table first
            'need to put this in order before importing the data
            'otherwise the started date may not be updated correctly
            strsql = String.Format("SELECT PRBNBR,TRKSTS,DATMTH,DATDAY,TIMCAL,DURTIM,SPRNME,TCOUNT,DEPT#,PRBSEV,TRKQUE,TRKPQ FROM CALLTRACK WHERE PRBNBR ={0} order by PRBNBR,TCOUNT", prbnbr)
            cmd = New OleDbCommand(strsql, con)
            If con.State <> ConnectionState.Open Then
                con.Open()
            End If
            cmd.Prepare()
            sdr = cmd.ExecuteReader
            If sdr.HasRows = True Then
                While sdr.Read = True
                    ctrw = ctdt.NewCallTrackRow
                    ctrw.prbnbr = sdr.Item("PRBNBR")
                    ctrw.TRKSTS = sdr.Item("TRKSTS")
                    ctrw.sprname = sdr.Item("SPRNME")
                    ctrw.dept = sdr.Item("DEPT#")
                    ' FormatNumber returns text with two decimals, so a severity of 3 is stored as
                    ' "3.00".
                    ctrw.prbsev = FormatNumber(sdr.Item("PRBSEV"), 2)
                    ctrw.trkque = sdr.Item("TRKQUE")
                    ctrw.trkpq = sdr.Item("TRKPQ")
                    ctrw.trckcount = sdr.Item("TCOUNT")

                    Dim trackdate As String

                    Dim mth As String
                    Dim year As String
                    Dim DayOfTheMonth As String = sdr.Item("DATDAY")
                    Dim month As String = sdr.Item("DATMTH")

                    ' DATMTH is split by its length. Six characters such as "202403" give month
                    ' "03" and year "2024". Longer values such as "2024-03" skip the character at
                    ' index 4. Shorter ones take a two-digit year from the start and the month
                    ' from index 3, so "24-03" gives "03" and "24". A value under five characters
                    ' makes Substring throw, which ends the whole import in the Catch.
                    Select Case month.Length
                        Case 6
                            mth = sdr.Item("DATMTH").ToString.Substring(4, 2)
                            year = sdr.Item("DATMTH").ToString.Substring(0, 4)
                        Case Is > 6
                            mth = sdr.Item("DATMTH").ToString.Substring(5, 2)
                            year = sdr.Item("DATMTH").ToString.Substring(0, 4)
                        Case Else
                            mth = sdr.Item("DATMTH").ToString.Substring(3, 2)
                            year = sdr.Item("DATMTH").ToString.Substring(0, 2)
                    End Select

                    ' The date is built as month/day/year text, for example "03/15/2024", with the
                    ' day taken unchanged from DATDAY.
                    trackdate = String.Format("{0}/{1}/{2}", mth, DayOfTheMonth, year)
                    ctrw.trkdate = trackdate

                    ctrw.trktime = sdr.Item("timcal")
                    Dim durtim As String = sdr.Item("durtim")
                    ctrw.trkdur = durtim
                    ctdt.Rows.Add(ctrw)

                End While
                ctta.Update(ctdt)
            Else
            End If

            sdr.Close()
            cmd.Dispose()

            ' The correlated subquery returns the SPRNME of tracking entry 1 (TCOUNT = 1) of the
            ' same call alongside each history row.
            strsql = String.Format("select prbnbr,CH#EFA,CH#EFB,CHMAIL,major,CUSNUM,CHAUID,PRBSEV,FUPIND,TRKCNT,CALINF,MCHTYP,CUSNME,CUSCON,QUEUE,CALTYP,CHTOPN,CHDOPN,CALSTS,CUSPHN,PHNEXT,CHUDF3,CHUDF4,CHUDF5,CHUDF7,CHUDF1,CH#EF1,CH#EF2,CH#EF3,CH#EF4,SCID,time,date,APRBNR,INTCNT,CHSTRN,CHBRKL,CHRTCC,CUSARA,CHUDF9,optfl1,optfl2,rmtown,ch#ef4,  (SELECT sprnme FROM calltrack WHERE prbnbr = t1.prbnbr and TCOUNT = 1) as sprnme from callhist as t1 where prbnbr = {0}", prbnbr)
            cmd = New OleDbCommand(strsql, con)
            If con.State <> ConnectionState.Open Then
                con.Open()
            End If
            cmd.Prepare()
            sdr = cmd.ExecuteReader
            If sdr.HasRows = True Then
                While sdr.Read
                    chrw = chdt.NewCALLHISTRow
                    chrw.CUSNUM = Trim(sdr.Item("CUSNUM"))
                    chrw.SCID = Trim(sdr.Item("CHAUID"))
                    chrw.PRBSEV = Trim(Format(sdr.Item("PRBSEV"), "0.00"))
                    ' An FUPIND of "B" maps to 1 and any other value to 0. A TRKCNT of exactly 1
                    ' likewise marks the call as new.
                    If sdr.Item("FUPIND") = "B" Then
                        chrw.fupind = 1
                    Else
                        chrw.fupind = 0
                    End If
                    If sdr.Item("TRKCNT") = 1 Then
                        chrw.newcall = 1
                    Else
                        chrw.newcall = 0
                    End If
                    chrw.ABSTRACT = Trim(sdr.Item("CALINF"))
                    chrw.PRODUCT = Trim(sdr.Item("MCHTYP"))
                    chrw.CUSNME = Trim(sdr.Item("CUSNME"))
                    chrw.CUSCON = Trim(sdr.Item("CUSCON"))
                    chrw.PROBNUM = Trim(sdr.Item("PRBNBR"))
                    chrw.QUEUE = Trim(sdr.Item("QUEUE"))
                    chrw.caltyp = Trim(sdr.Item("CALTYP"))
                    ' The open time and open date are decoded separately, joined as "date time"
                    ' and parsed by Date.Parse under the current culture. A result that cannot be
                    ' parsed throws and ends the import in the Catch.
                    Dim tmp As String = helper.DecodeTime(sdr.Item("CHTOPN"))
                    Dim dtmp As String = helper.DecodeDate(sdr.Item("CHDOPN"))
                    Dim chdopn As Date = Date.Parse(Trim(String.Format("{0} {1}", dtmp, tmp)))
                    chrw.CHDOPN = chdopn
                    chrw.CALSTS = Trim(sdr.Item("CALSTS"))
                    chrw.cusphn = Trim(sdr.Item("CUSPHN"))
                    chrw.phnext = Trim(sdr.Item("PHNEXT"))
                    chrw.status = sdr.Item("CHUDF3")
                    chrw.task = sdr.Item("CHUDF4")
                    chrw.menuopt = sdr.Item("CHUDF5")
                    chrw.prog = sdr.Item("CHUDF7")
                    chrw.release = sdr.Item("CHUDF1")
                    ' Empty CH#EF1 and CH#EF2 values store "" for coder and tester, but an empty
                    ' CH#EF3 stores 0 as the message board topic.
                    If sdr.Item("CH#EF1") <> "" Then
                        chrw.coder = sdr.Item("CH#EF1")
                    Else
                        chrw.coder = ""
                    End If
                    If sdr.Item("CH#EF2") <> "" Then
                        chrw.tester = sdr.Item("CH#EF2")
                    Else
                        chrw.tester = ""
                    End If
                    If sdr.Item("CH#EF3") <> "" Then
                        chrw.msgBoardTopic = sdr.Item("CH#EF3")
                    Else
                        chrw.msgBoardTopic = 0
                    End If
                    chrw.aprbnbr = sdr.Item("APRBNR")
                    chrw.ptflist = sdr.Item("INTCNT")
                    'message board
                    Select Case sdr.Item("CHSTRN")
                        ' CHSTRN and CHRTCC follow the same three-way scheme. "0" maps to 0 with a
                        ' "needed" text, "1" maps to 1 with a "not needed" text, and any other
                        ' value maps to -1 with empty text.
                        Case "0"
                            chrw.MsgBoard = 0
                            chrw.MsgBoardText = "Message board needed"
                        Case "1"
                            chrw.MsgBoard = 1
                            chrw.MsgBoardText = "No message board needed"
                        Case Else
                            chrw.MsgBoard = -1
                            chrw.MsgBoardText = ""
                    End Select

                    'category
                    chrw.category = Trim(sdr.Item("CHBRKL"))


                    Select Case sdr.Item("CHRTCC")
                        Case "0"
                            chrw.Documentation = 0
                            chrw.DocText = "Documentation needed"
                        Case "1"
                            chrw.Documentation = 1
                            chrw.DocText = "No documentation needed"
                        Case Else
                            chrw.Documentation = -1
                            chrw.DocText = ""
                    End Select
                    chrw.custType = sdr.Item("MAJOR")

                    ' docs is set to "Y" only when CUSARA is non-zero; otherwise the row keeps the
                    ' column's default.
                    If sdr.Item("CUSARA") <> 0 Then
                        chrw.docs = "Y"
                    End If

                    chrw.deliveryDate = helper.DecodeDate(sdr.Item("CHUDF9"))

                    'clean up optfl1 and optfl2 when their missing
                    Dim dq As String = sdr.Item("optfl1")
                    ' For example, "3" becomes "Q3" and "Q3" is left as it is. An empty value
                    ' first becomes "Q" and is then reset to "".
                    If dq.StartsWith("Q") = False Then
                        dq = "Q" & dq
                    End If
                    If dq = "Q" Then dq = ""
                    chrw.devQTR = dq
                    chrw.devyear = sdr.Item("optfl2")

                    ' rework and originalCall are assigned only when the source value is numeric;
                    ' otherwise they keep their defaults.
                    If IsNumeric(sdr.Item("rmtown")) = True Then chrw.rework = CLng(sdr.Item("rmtown"))

                    If IsNumeric(sdr.Item("Ch#ef4")) = True Then chrw.originalCall = CLng(sdr.Item("ch#ef4"))

                    chdt.Rows.Add(chrw)
                End While

                dtaCh.Update(chdt)
            Else
            End If

            sdr.Close()
            cmd.Dispose()

            con.Close()
            con.Dispose()

        Catch ex As Exception
            err.Trap(ex, "GetClosedCall", True, Nothing, Nothing)
        Finally
            If sdr IsNot Nothing Then sdr.Close()
            If con IsNot Nothing Then con.Dispose()
        End Try
    End Function

    'get customer security 
    Public Function GetCustomerRestrictions(con As OleDbConnection)
        ' Replaces the whole local cmsauth table with the remote one, using the caller's open
        ' connection and leaving it open. A count query runs first so that the read loop can
        ' report percentage progress. For example, row 25 of 200 reports (25 / 200) * 100 = 12.5.
        ' If the read throws, the Catch skips the delete and the local table stays as it was.
        Dim csrw As Data.cmsauthRow
        Dim cmd As OleDbCommand = New OleDbCommand
        Dim sdr As OleDbDataReader = Nothing
        Dim csdt As New Data.cmsauthDataTable
        Dim cstda As New DataTableAdapters.cmsauthTableAdapter
        Dim strsql As String
        Dim cnt As Integer

        Try
            helper.Uasetlibl(con)

            strsql = String.Format("Select count(*) from cmsauth")
            cmd = New OleDbCommand(strsql, con)
            cmd.Prepare()
            Dim count As Integer = cmd.ExecuteScalar

            strsql = String.Format("Select * from cmsauth")
            cmd = New OleDbCommand(strsql, con)
            cmd.Prepare()
            sdr = cmd.ExecuteReader
            If sdr.HasRows = True Then
                While sdr.Read
                    cnt += 1
                    csrw = csdt.NewcmsauthRow
                    csrw.cusnum = sdr.Item("cusnum")
                    csrw.cusrest = sdr.Item("cusrest")
                    csdt.Rows.Add(csrw)
                    If bwtOn = True Then bwt.ReportProgress((cnt / count) * 100, "Downloading Customer Restrictions...")
                End While
                If bwtOn = True Then bwt.ReportProgress(100)
            End If
            sdr.Close()
            ' Every local restriction is removed only once the remote read has completed.
            cstda.DeleteAll()
            ' Every row read was added as new, so Update inserts all of them into the table that
            ' was just emptied.
            cstda.Update(csdt)
        Catch ex As Exception
            err.Trap(ex, "GetCustomerRestrictions", False, Nothing, Nothing)
        Finally
            If sdr IsNot Nothing Then sdr.Close()
        End Try

    End Function
    ''' <summary>
    ''' Returns the newest chgts value from CALLHISTTS as text in a yyyy-MM-dd-HH.mm.ss.ffffff
    ''' shape, with the hour padded to two digits. When the table is empty, MAX yields NULL and the
    ''' current local time is used instead. An exception is swallowed and the function reaches its
    ''' end without a Return, so the caller gets Nothing.
    ''' </summary>
    Public Function MaxTimeStamp()
        Dim maxTS As String
        Dim conn As OleDbConnection = Nothing
        Try
            Dim p As New Parms
            conn = New OleDbConnection(Parms.constr)
            conn.Open()

            helper.Uasetlibl(conn)

            Dim sql As String = "select max(chgts) from CALLHISTTS"
            Dim cmd As New OleDbCommand(sql, conn)
            cmd.Prepare()
            Dim sdr As OleDbDataReader = cmd.ExecuteReader
            While sdr.Read
                If IsDBNull(sdr.Item(0)) = False Then
                    maxTS = sdr.Item(0)
                Else
                    maxTS = Now.ToString("yyyy-MM-dd-HH.mm.ss.ffffff")
                End If
            End While
            sdr.Close()
            ' bef keeps the first 11 characters ("yyyy-MM-dd-") and hrs reads the digits up to
            ' the next "." as a number. beh runs from that "." to the end, so "...-9.05.00.123456"
            ' style hours become "09".
            Dim bef As String = maxTS.Substring(0, 11)
            Dim hrEnd As Integer = maxTS.IndexOf(".", 11)
            Dim hrs As Integer = maxTS.Substring(11, hrEnd - 11)
            Dim beh As String = maxTS.Substring(hrEnd)
            ' hrs is an Integer, so an hour of 14 is rebuilt unchanged. An hour already written as
            ' "09" is read as 9 and comes out as "09" again.
            If hrs < 10 Then
                maxTS = String.Format("{0}0{1}{2}", bef, hrs, beh)
            Else
                maxTS = String.Format("{0}{1}{2}", bef, hrs, beh)
            End If
            Return maxTS

        Catch ex As Exception

        Finally
            If conn IsNot Nothing Then conn.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Builds one text block from all comment rows of a call, ordered by seq. A comment with text
    ''' is followed by a line "USRID - time", and a row with empty text adds only that line; every
    ''' line ends in vbCrLf. The call number is bound to the ? placeholder. With no rows, or after
    ''' an error trapped as GetCommentInfo, the result is Nothing.
    ''' </summary>
    Public Function GetComments(prbnbr)
        'get comments for a call

        Try
            Dim con As OleDbConnection = New OleDbConnection(Parms.constr)
            Dim strsql As String
            Dim cmd As OleDbCommand
            Dim sdr As OleDbDataReader


            con.Open()

            helper.Uasetlibl(con)

            strsql = "SELECT * FROM CALLCOMMENT WHERE PRBNBR =? order by seq asc"

            cmd = New OleDbCommand(strsql, con)
            cmd.Parameters.Add("@prbnbr", OleDbType.Integer).Value = prbnbr
            cmd.Prepare()
            sdr = cmd.ExecuteReader
            Dim ncm As String
            If sdr.HasRows = True Then
                While sdr.Read
                    Dim ts As String = sdr.Item("TS")
                    'them below is a string
                    ts = helper.DDate(ts)

                    Dim stampLine As String = String.Format("{0} - {1}", sdr.Item("USRID"), ts)

                    If sdr.Item("CMMNT") <> Nothing Or sdr.Item("CMMNT") <> "" Then
                        ncm = ncm + sdr.Item("CMMNT")
                        ncm = ncm & vbCrLf
                        ncm = ncm + stampLine
                        ncm = ncm & vbCrLf
                    Else
                        ncm = ncm + stampLine
                        ncm = ncm & vbCrLf
                    End If

                End While
            End If

            cmd.Dispose()
            sdr.Close()
            con.Close()
            con.Dispose()
            Return ncm
        Catch ex As Exception
            err.Trap(ex, "GetCommentInfo", True, Nothing, Nothing)
        End Try
    End Function
    ''' <summary>
    ''' Runs the QGPL.CHARTS stored procedure on the Parms.constr4 connection and returns its output
    ''' parameter, a 26-character string. OleDb binds parameters by position, so this single output
    ''' parameter is matched by order, not by its name.
    ''' </summary>
    Public Function GetCurrentTime()
        Try
            Dim ct As String = Nothing

            '" 2006-08-05-10.43.20.000000"
            'create the command
            ''call "qgpl.charts" (?)
            Dim cmd As New OleDbCommand("QGPL.CHARTS")
            'make is a stored procedure
            cmd.CommandType = CommandType.StoredProcedure
            'connection
            Dim con4 As OleDbConnection = New OleDbConnection(Parms.constr4)
            cmd.Connection = con4
            con4.Open()
            'add the parameters
            ''in the correct order
            cmd.Parameters.Add("@CHARTIME", OleDbType.VarChar, 26).Direction = ParameterDirection.Output

            'run the command
            cmd.ExecuteNonQuery()
            'get the values
            ct = cmd.Parameters("@CHARTIME").Value
            con4.Close()
            cmd.Dispose()
            Return ct

        Catch ex As Exception
            err.Trap(ex, "Get Current Time", True, Nothing, Nothing)
        End Try
    End Function
    ''' <summary>
    ''' Builds a Date from the server's CURRENT_DATE and CURRENT_TIME, read as two scalar queries
    ''' against u4trnh on one connection. prbnbr and action are used only for the debug log line.
    ''' The action codes H, O and U are expanded to words, and any other code is logged unchanged.
    ''' </summary>
    Public Function GetCurrentDateTime(prbnbr As Integer, action As String)
        'returns the current date and time in an S36 date time format
        'so it can be used to insert stamps into DB2
        'like an overLoad for getCurrentTime()

        Try
            Dim dt As Date
            Dim conn As OleDbConnection = New OleDbConnection(Parms.constr)
            Dim cmd As OleDbCommand = New OleDbCommand("SELECT (Current_date) FROM u4trnh FOR FETCH ONLY", conn)
            conn.Open()
            helper.Uasetlibl(conn)
            cmd.Prepare()
            cmd.ExecuteNonQuery()

            'this will be the date
            Dim ndate As Date = CDate(cmd.ExecuteScalar)
            cmd = New OleDbCommand("SELECT (Current_time) FROM u4trnh FOR FETCH ONLY", conn)
            Dim ntime As String = cmd.ExecuteScalar

            'now we have to stich the two together

            conn.Close()
            cmd.Dispose()
            'take out the periods and replace with with
            ntime = ntime.Replace(".", ":")
            ' The time arrives with periods, for example "10.43.20", which become "10:43:20"
            ' before being joined to the culture's short date and converted with CDate.
            dt = CDate(String.Format("{0} {1}", ndate.ToShortDateString, ntime))
            Select Case action
                Case "H"
                    action = "Hours"
                Case "O"
                    action = "Open"
                Case "U"
                    action = "Update"
            End Select

            ' When the debug setting is on, each call appends one line to timestamps.txt in the
            ' current working directory. The line holds the call number, the server time, the
            ' local time and the action.
            If My.Settings.debug = True Then
                Dim sw As New IO.StreamWriter("timestamps.txt", True)
                With sw
                    .Write(String.Format("{0} - {1} - {2} - {3}{4}", prbnbr, dt, Now.ToString, action, vbNewLine))
                    .Flush()
                    .Close()
                End With
            End If

            Return dt

        Catch ex As Exception
            err.Trap(ex, "Get Current Time", True, Nothing, Nothing)
        End Try
    End Function
    ''' <summary>
    ''' Returns the evaluation record of a call as one string of eight fields joined by "::", in the
    ''' order listed below. If several rows match, each one overwrites the previous, so the last row
    ''' read wins. No row, an error, or a result equal to the fixed pattern below all return
    ''' Nothing.
    ''' </summary>
    Public Function getEvalCallData(prbnbr As Long)
        Dim dtaa As String = Nothing
        Try
            Dim con As OleDbConnection = New OleDbConnection(Parms.constr)
            con.Open()

            helper.Uasetlibl(con)
            Dim cmd As OleDbCommand
            Dim sdr As OleDbDataReader
            Dim strsql As String = String.Format("SELECT * FROM CMSEVALCLS WHERE ECPROB={0}", prbnbr)
            cmd = New OleDbCommand(strsql, con)
            cmd.Prepare()
            sdr = cmd.ExecuteReader

            If sdr.HasRows = True Then
                While sdr.Read = True
                    'eccol 1 description
                    'eccol 2 outline
                    'eccol 3 benefits
                    'eccol 4 customizations
                    'eccol 5 files
                    'eccol 6 forecast
                    'eccol 7 scale
                    'eccol 8 user status -- enabled, disabled, declined
                    dtaa = String.Format("{0}::{1}::{2}::{3}::{4}::{5}::{6}::{7}", sdr.Item("ecdesc"), sdr.Item("ecoutline"), sdr.Item("ecbenefit"), sdr.Item("eccustom"), sdr.Item("ecfiles"), sdr.Item("ecfore"), sdr.Item("ecscale"), sdr.Item("ecstatus"))
                End While
                If dtaa = "::::0::0::::::0" Then dtaa = Nothing
            End If

            cmd.Dispose()
            sdr.Close()
            con.Close()
            con.Dispose()

        Catch ex As Exception
            err.Trap(ex, "Get Eval Call Data ", True, Nothing, Nothing)
        End Try
        Return dtaa
    End Function
    ''' <summary>
    ''' Builds a readable summary of a customer's key activations from UAPCLIC, using the "as400"
    ''' connection string. The text starts with a header line. Each row then adds two line breaks,
    ''' "PLKEY   plpackage   count of max activated", and the description on its own line. For
    ''' example, plmax 5 with plcount 3 reads "3 of 5 activated", while a plmax of 0 or 10000 shows
    ''' as "Unlimited". A NULL description gives an empty line. On error, a message box shows the
    ''' exception and the function returns Nothing.
    ''' </summary>
    Public Function GetKeyData(custno As Long)
        'over on the as400 there is a customer key table called uaplic
        'it contains activation information
        'this eliminates the old uaplcfil file
        'it has a UAPCLICL view showing only basic key info: company, key cd, desc, activation count
        Dim mconn As New MySqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings("alderiapc").ConnectionString)
        Dim mcmd As New MySqlCommand
        Dim myr As MySqlDataReader
        'hook into the as400
        Dim conn As OleDbConnection = New OleDbConnection(System.Configuration.ConfigurationManager.ConnectionStrings("as400").ConnectionString)
        Dim cmd As New OleDbCommand
        Dim sdr As OleDbDataReader = Nothing
        Dim sql As String
        Dim rec As String = Nothing
        Dim ttr As String = Nothing

        Try
            'bring back all records linked to his customer number
            rec = "New UAPCLIC File data" & vbCrLf
            sql = String.Format("select * from UAPCLIC where PLCNO = {0}", custno)
            cmd = New OleDbCommand(sql, conn)
            conn.Open()
            cmd.Prepare()
            sdr = cmd.ExecuteReader
            If sdr.HasRows = True Then
                While sdr.Read
                    Dim co As String = sdr.Item("PLKEY")
                    Dim key As String = sdr.Item("plpackage")
                    'get key code desc
                    Dim kdesc As String
                    If IsDBNull(sdr.Item("pldesc")) = False Then
                        kdesc = sdr.Item("pldesc")
                    Else
                        kdesc = ""
                    End If

                    Dim max As String = sdr.Item("plmax")
                    Dim cnt As String = sdr.Item("plcount")

                    If max = 0 Or max = 10000 Then max = "Unlimited"

                    ttr = String.Format("{0}   {1}   {2} of {3} activated {4}{5}", co, key, cnt, max, vbCrLf, kdesc)
                    rec = rec & vbCrLf & vbCrLf & ttr
                End While
            End If
            sdr.Close()
            cmd.Dispose()

            conn.Close()

            Return rec

        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            If sdr IsNot Nothing Then sdr.Close()
            conn.Close()
        End Try
    End Function
End Class
