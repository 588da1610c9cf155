' Refreshes a local call-history table from the server's call tables, pulling only the calls whose
' change timestamp is at or after the saved update time in My.Settings.updatets. GetCallDataQueue
' first collects the changed problem numbers into a comma-separated list, deletes the closed ('C')
' ones locally through dtaCh.Delete1, and then reads the pending ('P') ones with every mapped
' column. Each pending call is matched by primary key against the filled local table, rebuilt or
' created, mapped field by field and written back through dtaCh. Two near-identical branches do
' this work, chosen by bwtOn; only the first counts pending calls and reports per-row progress on
' bwt.
Imports System.Data.OleDb
Imports System.ComponentModel
Imports System.Data.Odbc
Imports MySql.Data.MySqlClient
Partial Public Class GetData

#Region "GetCallDataQueue"
    ''' <summary>
    ''' Nothing is ever assigned as a return value, so the function yields Nothing and its effect is
    ''' the rows written through dtaCh. When queueName is "NEWCLS" each row also gets an idle time
    ''' in minutes; any other value, including the default empty string, stores zero.
    ''' </summary>
    Public Function GetCallDataQueue(Optional ByVal queueName As String = "")

        ' The connection and the command variable are closed and disposed in Finally, so every
        ' exit path, including an exception, releases them.
        Dim conn = New OleDbConnection(Parms.constr)
        Dim dtCallHistory As Data.CALLHISTDataTable = New Data.CALLHISTDataTable
        Dim drCallHistory As Data.CALLHISTRow
        Dim cmd As New OleDbCommand
        Dim cmdClosed As OleDbCommand = New OleDbCommand
        Dim dr As OleDbDataReader
        Dim sql As String
        Dim ts As String = My.Settings.updatets
        ' Starts as Nothing so the first numeric problem number is appended without a leading
        ' comma; it then grows as "101,102,105" and is pasted into the IN clauses below.
        Dim changedPrbnbrs As String = Nothing

        Dim isNewRow As Boolean = False
        Dim s As Integer = 0
        Dim stmp As String
        Dim timeStampField As String = ""
        Try
            Dim currentTime As Date
            ' The two branches run the same queries and mapping; this one also counts pending
            ' calls first so it can turn each processed row into a percentage for the background
            ' worker.
            If bwtOn Then
                If BackgroundWorkerEnabled Then
                    bwt.ReportProgress(s)
                End If
                conn.Open()
                ' Called right after Open and before any query, on the same connection that all
                ' later commands use.
                helper.Uasetlibl(conn)
                ' The server timestamp, not the local clock, is the reference for the idle-time
                ' calculation further down.
                currentTime = CDate(helper.getSystemTimestamp())
                ' Counts every pending call, not only the changed ones, so it is the denominator
                ' of the per-row progress percentage.
                sql = "Select count(*) from callhist where calsts = 'P'"
                cmd = New OleDbCommand(sql, conn)
                cmd.Prepare()
                Dim totalCount As Integer = cmd.ExecuteScalar()

                cmd = New OleDbCommand
                timeStampField = "timeStamp"
                ' The single "?" is a positional OLE DB parameter; the name given to AddWithValue
                ' is ignored and only the order of parameters matters.
                sql = "SELECT PRBNBR FROM callhistts WHERE CHGTS >= ?"
                cmd.CommandText = sql
                cmd.Parameters.AddWithValue("@chgts", My.Settings.updatets)
                stmp = My.Settings.updatets
                cmd.Connection = conn
                dr = cmd.ExecuteReader
                If dr.HasRows Then
                    Do While dr.Read()
                        Dim p As String = dr("prbnbr")
                        ' Non-numeric problem numbers are skipped so the comma list pasted into
                        ' the later IN clauses holds only numbers.
                        If Not IsNumeric(p) Then Continue Do
                        If changedPrbnbrs <> Nothing Then
                            changedPrbnbrs = changedPrbnbrs & "," & p
                        Else
                            changedPrbnbrs = changedPrbnbrs & p
                        End If
                    Loop
                End If
                dr.Close()
                cmd.Dispose()
                timeStampField = "closedCalls"
                ' When nothing changed since the saved time, both the delete and the main pull are
                ' skipped and only the final Update and progress reports run.
                If changedPrbnbrs <> Nothing Then
                    sql = $"select prbnbr from callhist where calsts = 'C' and prbnbr in({changedPrbnbrs})"
                    cmd = New OleDbCommand(sql, conn)
                    cmd.Prepare()
                    dr = cmd.ExecuteReader
                    If dr.HasRows Then
                        While dr.Read()
                            ' Closed calls are removed from the local store by problem number, one
                            ' call per closed row, before any pending rows are merged.
                            dtaCh.Delete1(dr("prbnbr"))
                        End While
                    End If
                    dr.Close()
                    cmd.Dispose()

                    timeStampField = "mainPull"
                    ' The two subqueries add the opener name from the calltrack row whose TCOUNT
                    ' is 1, and a count of matching cmsdocs rows; ordering by severity then
                    ' problem number fixes the order in which rows are processed and progress
                    ' advances.
                    sql = $"select prbnbr,CH#EFA,CHMAIL,major,CH#EFB,CUSNUM,CHAUID,PRBSEV,FUPIND,TRKCNT,CALINF,MCHTYP,CUSNME,CUSCON,QUEUE,CALTYP,CHTOPN,CHDOPN,CALSTS,CUSPHN,PHNEXT,CHUDF3,CHUDF4,CHUDF5,CHUDF7,CHUDF1,CH#EF1,CH#EF2,CH#EF3,CH#EF4,SCID,time,date,APRBNR,INTCNT,CHSTRN,CHBRKL,CHRTCC,CUSARA,CHUDF9,optfl1,optfl2,rmtown,ch#ef4,chudf2,  (SELECT sprnme FROM calltrack WHERE prbnbr = t1.prbnbr and TCOUNT = 1) as sprnme, (select count(*) from cmsdocs where cdprob = prbnbr and cdcno = cusnum) as cmdocs  from callhist as t1 where prbnbr in ( {changedPrbnbrs} ) and calsts ='P' order by prbsev,prbnbr"
                    cmd = New OleDbCommand(sql, conn)
                    cmd.Prepare()
                    dr = cmd.ExecuteReader
                    If dr.HasRows Then
                        ' The local table is filled only when there are pending rows to merge, so
                        ' Rows.Find below can match existing calls; Find needs the table's primary
                        ' key, which is the problem number.
                        dtaCh.Fill(dtCallHistory)
                        Do While dr.Read()
                            Dim datesCleared As Boolean = False
                            isNewRow = False
                            drCallHistory = dtCallHistory.Rows.Find(New Object() {dr("prbnbr")})
                            If drCallHistory IsNot Nothing Then
                                ' A zero in CH#EFA or CH#EFB is treated as no date. If the server
                                ' cleared a date that the local row still holds, the local row is
                                ' deleted so the rebuilt row starts with that date null instead of
                                ' keeping the old value.
                                If dr("CH#EFA") = 0 And Not drCallHistory.IsTargetDateNull Then datesCleared = True
                                If dr("CH#EFB") = 0 And Not drCallHistory.IsDueDateNull Then datesCleared = True
                                If datesCleared Then
                                    ' Delete followed by Update writes the deletion at once; with
                                    ' the adapter's default accept-on-update the row then leaves
                                    ' the table, which is why the second Find below returns
                                    ' Nothing and a fresh row is created.
                                    drCallHistory.Delete()
                                    dtaCh.Update(drCallHistory)

                                End If

                            End If
                            ' Looked up again because the row may just have been removed; a row
                            ' that still exists is updated in place, otherwise a new row is built
                            ' and added after mapping.
                            drCallHistory = dtCallHistory.Rows.Find(New Object() {dr("prbnbr")})
                            If drCallHistory Is Nothing Then
                                isNewRow = True
                                drCallHistory = dtCallHistory.NewCALLHISTRow
                            End If

                            drCallHistory.CUSNUM = Trim(dr("CUSNUM"))
                            drCallHistory.SCID = Trim(dr("CHAUID"))
                            ' Severity is formatted with two decimals, so a value of 2 is stored
                            ' as "2.00".
                            drCallHistory.PRBSEV = Trim(Format(dr("PRBSEV"), "0.00"))
                            ' An "F" follow-up flag is stored as blank; any other value is kept
                            ' trimmed.
                            If dr("FUPIND") = "F" Then
                                drCallHistory.fupind = ""
                            Else
                                drCallHistory.fupind = Trim(dr("FUPIND"))
                            End If
                            ' A track count of exactly 1 marks the call as new with "N"; any other
                            ' count leaves the flag blank.
                            If dr("TRKCNT") = 1 Then
                                drCallHistory.newcall = Trim("N")
                            Else
                                drCallHistory.newcall = Trim("")
                            End If
                            drCallHistory.ABSTRACT = Trim(dr("CALINF"))
                            drCallHistory.PRODUCT = Trim(dr("MCHTYP"))
                            drCallHistory.CUSNME = Trim(dr("CUSNME"))
                            drCallHistory.CUSCON = Trim(dr("CUSCON"))
                            drCallHistory.PROBNUM = Trim(dr("PRBNBR"))
                            drCallHistory.QUEUE = Trim(dr("QUEUE"))
                            drCallHistory.caltyp = Trim(dr("CALTYP"))
                            ' Decoded date and time strings are joined as "date time" and parsed
                            ' with Date.Parse, which follows the current culture, so the decoded
                            ' text must match that culture's format or the row throws.
                            Dim chtopn As String = helper.DecodeTime(dr("CHTOPN"))
                            Dim chdopn As String = helper.DecodeDate(dr("CHDOPN"))
                            Dim dateTimeOpen As Date = Date.Parse(Trim($"{chdopn} {chtopn}"))
                            drCallHistory.CHDOPN = dateTimeOpen
                            drCallHistory.CALSTS = Trim(dr("CALSTS"))
                            drCallHistory.cusphn = Trim(dr("CUSPHN"))
                            drCallHistory.phnext = Trim(dr("PHNEXT"))
                            drCallHistory.status = dr("CHUDF3")
                            drCallHistory.task = dr("CHUDF4")
                            drCallHistory.menuopt = dr("CHUDF5")
                            drCallHistory.prog = dr("CHUDF7")
                            drCallHistory.release = dr("CHUDF1")
                            ' Empty coder, tester and topic values fall back to "" or 0; the topic
                            ' fallback is the number 0 rather than blank text.
                            If dr("CH#EF1") <> "" Then
                                drCallHistory.coder = dr("CH#EF1")
                            Else
                                drCallHistory.coder = ""
                            End If
                            If dr("CH#EF2") <> "" Then
                                drCallHistory.tester = dr("CH#EF2")
                            Else
                                drCallHistory.tester = ""
                            End If
                            If dr("CH#EF3") <> "" Then
                                drCallHistory.msgBoardTopic = dr("CH#EF3")
                            Else
                                drCallHistory.msgBoardTopic = 0
                            End If
                            ' The lookup by SCID runs twice, once for the DBNull test and once for
                            ' the value; a DBNull result becomes an empty string.
                            If Not IsDBNull(dtSCID.Assigned(dr("SCID"))) Then
                                drCallHistory.lastupdate = dtSCID.Assigned(dr("SCID"))
                            Else
                                drCallHistory.lastupdate = ""
                            End If
                            ' Target and due dates are written only when non-zero; a zero leaves
                            ' the column as it is, which after the delete-and-rebuild above means
                            ' null.
                            If dr("CH#EFA") <> 0 Then
                                drCallHistory.TargetDate = helper.Julian2Gregorian(dr("prbnbr"), dr("CH#EFA"))

                            End If
                            If dr("CH#EFB") <> 0 Then
                                drCallHistory.DueDate = helper.DecodeDate(dr("CH#EFB"))
                            End If
                            ' The same decode-and-parse pattern gives the last-update timestamp,
                            ' which idle time is measured from.
                            chtopn = helper.DecodeTime(dr("time"))
                            chdopn = helper.DecodeDate(dr("date"))
                            dateTimeOpen = Date.Parse(Trim($"{chdopn} {chtopn}"))
                            drCallHistory.LstUpdt = dateTimeOpen

                            ' A blank linked problem number is stored as "0" so the column is
                            ' never empty.
                            If Trim(dr("APRBNR")) = vbNullString Then
                                drCallHistory.aprbnbr = "0"
                            Else
                                drCallHistory.aprbnbr = dr("APRBNR")
                            End If
                            drCallHistory.ptflist = dr("INTCNT")
                            ' Three-way mapping: "0" and "1" set 0 or 1 with a matching text, and
                            ' any other value stores -1 with blank text; CHRTCC below follows the
                            ' same pattern for documentation.
                            Select Case dr("CHSTRN")
                                Case "0"
                                    drCallHistory.MsgBoard = 0
                                    drCallHistory.MsgBoardText = "Message board needed"
                                Case "1"
                                    drCallHistory.MsgBoard = 1
                                    drCallHistory.MsgBoardText = "No message board needed"
                                Case Else
                                    drCallHistory.MsgBoard = -1
                                    drCallHistory.MsgBoardText = ""
                            End Select
                            drCallHistory.category = Trim(dr("CHBRKL"))
                            Select Case dr("CHRTCC")
                                Case "0"
                                    drCallHistory.Documentation = 0
                                    drCallHistory.DocText = "Documentation needed"
                                Case "1"
                                    drCallHistory.Documentation = 1
                                    drCallHistory.DocText = "No documentation needed"
                                Case Else
                                    drCallHistory.Documentation = -1
                                    drCallHistory.DocText = ""
                            End Select
                            drCallHistory.custType = dr("MAJOR")
                            ' docs is set again from the cmdocs count further down, and that later
                            ' assignment decides its stored value.
                            If dr("CUSARA") = 1 Then
                                drCallHistory.docs = ("Y")
                            End If

                            If dr("CHUDF9") <> 0 Then
                                drCallHistory.deliveryDate = helper.DecodeDate(dr("CHUDF9"))
                            End If
                            Dim wSopener As String = "DISPATCH"
                            ' Opener name defaults to "DISPATCH" when the calltrack subquery finds
                            ' no row; it is stored upper-cased and trimmed.
                            If Not IsDBNull(dr("sprnme")) Then wSopener = dr("sprnme")
                            ' For "NEWCLS" idle time is whole minutes from LstUpdt to the server
                            ' time, e.g. last update 10:00 and server time 11:30 gives 90.
                            If queueName = "NEWCLS" Then
                                Dim min = DateDiff(DateInterval.Minute, drCallHistory.LstUpdt, currentTime)
                                drCallHistory.idleTime = min
                            Else
                                drCallHistory.idleTime = 0
                            End If
                            drCallHistory.openedBy = wSopener.ToUpper.Trim
                            Dim wDevQtr As String = dr("optfl1")
                            ' Quarter text gets a "Q" prefix unless it already has one, so "3"
                            ' becomes "Q3"; an empty value becomes "Q" and the next line turns
                            ' that back into "".
                            If Not wDevQtr.StartsWith("Q") Then wDevQtr = "Q" & wDevQtr
                            If wDevQtr = "Q" Then wDevQtr = ""
                            drCallHistory.devQTR = wDevQtr
                            drCallHistory.devyear = dr("optfl2")

                            ' Rework and original-call numbers are set only when numeric;
                            ' otherwise an existing row keeps its previous values.
                            If IsNumeric(dr("rmtown")) Then
                                drCallHistory.rework = CLng(dr("rmtown"))
                            End If
                            If IsNumeric(dr("Ch#ef4")) Then
                                drCallHistory.originalCall = CLng(dr("ch#ef4"))
                            End If
                            drCallHistory.finalTester = Trim(dr("chudf2"))
                            ' The document count from the cmsdocs subquery sets docs to "Y" for
                            ' one or more documents and blank for none.
                            If dr("cmdocs") > 0 Then
                                drCallHistory.docs = "Y"
                            Else
                                drCallHistory.docs = ""
                            End If
                            ' New rows must be added to the table before Update so the adapter
                            ' sees them as inserts; existing rows are sent as modifications.
                            If isNewRow Then dtCallHistory.Rows.Add(drCallHistory)
                            dtaCh.Update(drCallHistory)
                            s += 1
                            ' Percentage of all pending calls processed so far, e.g. the 10th row
                            ' of 50 pending gives 10 / 50 * 100 = 20; because only changed calls
                            ' are read, the value can stay below 100 until the next line.
                            bwt.ReportProgress(s / totalCount * 100, "Downloading Call Data...")


                        Loop
                    End If
                    bwt.ReportProgress(100)
                End If
            Else
                ' Same queries and mapping as the branch above, but without the pending count or
                ' per-row progress, so no percentage is computed.
                conn.Open()
                helper.Uasetlibl(conn)
                currentTime = CDate(helper.getSystemTimestamp())

                cmd = New OleDbCommand
                timeStampField = "timeStamp no BGW"
                sql = "SELECT PRBNBR FROM callhistts WHERE CHGTS >= ?"
                cmd.CommandText = sql
                cmd.Parameters.AddWithValue("@chgts", My.Settings.updatets)
                stmp = My.Settings.updatets
                cmd.Connection = conn
                dr = cmd.ExecuteReader
                If dr.HasRows Then
                    Do While dr.Read()
                        Dim p As String = dr("prbnbr")
                        If Not IsNumeric(p) Then Continue Do
                        If changedPrbnbrs <> Nothing Then
                            changedPrbnbrs = changedPrbnbrs & "," & p
                        Else
                            changedPrbnbrs = changedPrbnbrs & p
                        End If
                    Loop
                End If
                dr.Close()
                cmd.Dispose()
                ' As above, an empty change list skips both the closed-call deletion and the
                ' pending pull.
                If changedPrbnbrs <> Nothing Then
                    sql = $"select prbnbr from callhist where calsts = 'C' and prbnbr in({changedPrbnbrs})"
                    cmd = New OleDbCommand(sql, conn)
                    cmd.Prepare()
                    dr = cmd.ExecuteReader
                    If dr.HasRows Then
                        While dr.Read()
                            dtaCh.Delete1(dr("prbnbr"))
                        End While
                    End If
                    dr.Close()
                    cmd.Dispose()

                    ' Identical column list and subqueries to the first branch, so the mapping
                    ' below reads the same fields.
                    sql = $"select prbnbr,CH#EFA,CHMAIL,major,CH#EFB,CUSNUM,CHAUID,PRBSEV,FUPIND,TRKCNT,CALINF,MCHTYP,CUSNME,CUSCON,QUEUE,CALTYP,CHTOPN,CHDOPN,CALSTS,CUSPHN,PHNEXT,CHUDF3,CHUDF4,CHUDF5,CHUDF7,CHUDF1,CH#EF1,CH#EF2,CH#EF3,CH#EF4,SCID,time,date,APRBNR,INTCNT,CHSTRN,CHBRKL,CHRTCC,CUSARA,CHUDF9,optfl1,optfl2,rmtown,ch#ef4,chudf2,  (SELECT sprnme FROM calltrack WHERE prbnbr = t1.prbnbr and TCOUNT = 1) as sprnme, (select count(*) from cmsdocs where cdprob = prbnbr and cdcno = cusnum) as cmdocs  from callhist as t1 where prbnbr in ( {changedPrbnbrs} ) and calsts ='P' order by prbsev,prbnbr"

                    cmd = New OleDbCommand(sql, conn)
                    cmd.Prepare()
                    dr = cmd.ExecuteReader
                    If dr.HasRows Then
                        ' Filled only when pending rows exist, so the primary-key lookup can find
                        ' calls already stored locally.
                        dtaCh.Fill(dtCallHistory)
                        Do While dr.Read()
                            Dim datesCleared As Boolean = False
                            isNewRow = False
                            ' Same rule as above: a date cleared on the server forces the local
                            ' row to be deleted and rebuilt so the date ends up null.
                            drCallHistory = dtCallHistory.Rows.Find(New Object() {dr("prbnbr")})
                            If drCallHistory IsNot Nothing Then
                                If dr("CH#EFA") = 0 And Not drCallHistory.IsTargetDateNull Then datesCleared = True
                                If dr("CH#EFB") = 0 And Not drCallHistory.IsDueDateNull Then datesCleared = True
                                If datesCleared Then
                                    drCallHistory.Delete()
                                    dtaCh.Update(drCallHistory)

                                End If

                            End If
                            drCallHistory = dtCallHistory.Rows.Find(New Object() {dr("prbnbr")})
                            If drCallHistory Is Nothing Then
                                isNewRow = True
                                drCallHistory = dtCallHistory.NewCALLHISTRow
                            End If

                            drCallHistory.CUSNUM = Trim(dr("CUSNUM"))
                            drCallHistory.SCID = Trim(dr("CHAUID"))
                            drCallHistory.PRBSEV = Trim(Format(dr("PRBSEV"), "0.00"))
                            If dr("FUPIND") = "F" Then
                                drCallHistory.fupind = ""
                            Else
                                drCallHistory.fupind = Trim(dr("FUPIND"))
                            End If
                            If dr("TRKCNT") = 1 Then
                                drCallHistory.newcall = Trim("N")
                            Else
                                drCallHistory.newcall = Trim("")
                            End If
                            drCallHistory.ABSTRACT = Trim(dr("CALINF"))
                            drCallHistory.PRODUCT = Trim(dr("MCHTYP"))
                            drCallHistory.CUSNME = Trim(dr("CUSNME"))
                            drCallHistory.CUSCON = Trim(dr("CUSCON"))
                            drCallHistory.PROBNUM = Trim(dr("PRBNBR"))
                            drCallHistory.QUEUE = Trim(dr("QUEUE"))
                            drCallHistory.caltyp = Trim(dr("CALTYP"))
                            Dim chtopn As String = helper.DecodeTime(dr("CHTOPN"))
                            Dim chdopn As String = helper.DecodeDate(dr("CHDOPN"))
                            Dim dateTimeOpen As Date = Date.Parse(Trim($"{chdopn} {chtopn}"))
                            drCallHistory.CHDOPN = dateTimeOpen
                            drCallHistory.CALSTS = Trim(dr("CALSTS"))
                            drCallHistory.cusphn = Trim(dr("CUSPHN"))
                            drCallHistory.phnext = Trim(dr("PHNEXT"))
                            drCallHistory.status = dr("CHUDF3")
                            drCallHistory.task = dr("CHUDF4")
                            drCallHistory.menuopt = dr("CHUDF5")
                            drCallHistory.prog = dr("CHUDF7")
                            drCallHistory.release = dr("CHUDF1")
                            If dr("CH#EF1") <> "" Then
                                drCallHistory.coder = dr("CH#EF1")
                            Else
                                drCallHistory.coder = ""
                            End If
                            If dr("CH#EF2") <> "" Then
                                drCallHistory.tester = dr("CH#EF2")
                            Else
                                drCallHistory.tester = ""
                            End If
                            If dr("CH#EF3") <> "" Then
                                drCallHistory.msgBoardTopic = dr("CH#EF3")
                            Else
                                drCallHistory.msgBoardTopic = 0
                            End If
                            If Not IsDBNull(dtSCID.Assigned(dr("SCID"))) Then
                                drCallHistory.lastupdate = dtSCID.Assigned(dr("SCID"))
                            Else
                                drCallHistory.lastupdate = ""
                            End If
                            ' Here the last-update time is decoded before the target and due
                            ' dates, a different order from the first branch with the same stored
                            ' result.
                            chtopn = helper.DecodeTime(dr("time"))
                            chdopn = helper.DecodeDate(dr("date"))
                            dateTimeOpen = Date.Parse(Trim($"{chdopn} {chtopn}"))
                            drCallHistory.LstUpdt = dateTimeOpen

                            If Trim(dr("APRBNR")) = vbNullString Then
                                drCallHistory.aprbnbr = "0"
                            Else
                                drCallHistory.aprbnbr = dr("APRBNR")
                            End If
                            If dr("CH#EFA") <> 0 Then
                                drCallHistory.TargetDate = helper.Julian2Gregorian(dr("prbnbr"), dr("CH#EFA"))

                            End If
                            If dr("CH#EFB") <> 0 Then
                                drCallHistory.DueDate = helper.DecodeDate(dr("CH#EFB"))
                            End If
                            drCallHistory.ptflist = dr("INTCNT")
                            Select Case dr("CHSTRN")
                                Case "0"
                                    drCallHistory.MsgBoard = 0
                                    drCallHistory.MsgBoardText = "Message board needed"
                                Case "1"
                                    drCallHistory.MsgBoard = 1
                                    drCallHistory.MsgBoardText = "No message board needed"
                                Case Else
                                    drCallHistory.MsgBoard = -1
                                    drCallHistory.MsgBoardText = ""
                            End Select
                            drCallHistory.category = Trim(dr("CHBRKL"))
                            Select Case dr("CHRTCC")
                                Case "0"
                                    drCallHistory.Documentation = 0
                                    drCallHistory.DocText = "Documentation needed"
                                Case "1"
                                    drCallHistory.Documentation = 1
                                    drCallHistory.DocText = "No documentation needed"
                                Case Else
                                    drCallHistory.Documentation = -1
                                    drCallHistory.DocText = ""
                            End Select
                            drCallHistory.custType = dr("MAJOR")
                            If dr("CUSARA") = 1 Then
                                drCallHistory.docs = ("Y")
                            End If

                            If dr("CHUDF9") <> 0 Then
                                drCallHistory.deliveryDate = helper.DecodeDate(dr("CHUDF9"))
                            End If
                            Dim wSopener As String = "DISPATCH"
                            If Not IsDBNull(dr("sprnme")) Then wSopener = dr("sprnme")
                            ' Idle time in minutes is again computed only for the "NEWCLS" queue
                            ' and is zero for every other queue.
                            If queueName = "NEWCLS" Then
                                Dim min = DateDiff(DateInterval.Minute, drCallHistory.LstUpdt, currentTime)
                                drCallHistory.idleTime = min
                            Else
                                drCallHistory.idleTime = 0
                            End If
                            drCallHistory.openedBy = wSopener.ToUpper.Trim
                            Dim wDevQtr As String = dr("optfl1")
                            ' Quarter normalisation matches the first branch: a missing "Q" is
                            ' prefixed and a bare "Q" becomes empty.
                            If Not wDevQtr.StartsWith("Q") Then wDevQtr = "Q" & wDevQtr
                            If wDevQtr = "Q" Then wDevQtr = ""
                            drCallHistory.devQTR = wDevQtr
                            drCallHistory.devyear = dr("optfl2")

                            If IsNumeric(dr("rmtown")) Then
                                drCallHistory.rework = CLng(dr("rmtown"))
                            End If
                            If IsNumeric(dr("Ch#ef4")) Then
                                drCallHistory.originalCall = CLng(dr("ch#ef4"))
                            End If
                            drCallHistory.finalTester = Trim(dr("chudf2"))
                            If dr("cmdocs") > 0 Then
                                drCallHistory.docs = "Y"
                            Else
                                drCallHistory.docs = ""
                            End If

                            ' Adds new rows before the per-row Update so they are written as
                            ' inserts.
                            If isNewRow Then dtCallHistory.Rows.Add(drCallHistory)
                            dtaCh.Update(drCallHistory)


                        Loop
                    End If
                End If
            End If
            ' Both branches end here; this call and the final reset to 0 run even when the
            ' non-worker branch was taken.
            bwt.ReportProgress(100, "Saving Call Data...")
            ' Saves any changes still pending in the table after the per-row updates, such as rows
            ' whose own Update did not run.
            dtaCh.Update(dtCallHistory)
            bwt.ReportProgress(0, "Ready")
            ' Closes the last reader used; in every path the reader has been assigned by the
            ' change-list query before this point.
            dr.Close()
        Catch ex As Exception
            ' Exceptions are handed to err.Trap and not rethrown, so a failed query or parse stops
            ' the merge without reaching the caller; rows already updated stay written.
            err.Trap(ex, "Load Calls Update", True, Nothing, Nothing)

        Finally
            ' Runs on success and on failure, releasing the connection and the last command.
            conn.Close()
            conn.Dispose()
            cmd.Dispose()
        End Try
    End Function ' getCallDataQueue


#End Region


End Class
