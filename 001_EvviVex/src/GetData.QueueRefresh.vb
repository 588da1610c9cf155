' Refreshes local tracking and comment rows for every problem number whose CALLHISTTS change
' timestamp is at or after the saved updatets setting, and reloads single calls from CALLHIST into
' a caller's table. The two queue routines follow the same order: they hand each changed number to
' their adapter's Delete1, then read the matching CALLTRACK or CALLCMNT rows into a typed table
' and write them with the adapter's Update. The single-call loader converts raw codes and encoded
' dates into display fields and is gated by the shared isBusy setting. Each routine opens its own
' connection from constr, calls Uasetlibl right after the first Open, and reports most failures
' through err.Trap.
Imports System.ComponentModel
Imports System.Data.OleDb

Partial Public Class GetData

    ''' <summary>
    ''' Declared without a return type or Return statement, so callers always get Nothing; the work
    ''' is done through the CallTrack adapter.
    ''' </summary>
    Public Function GetTrackDataQueue()
        Dim myConn As New OleDbConnection(constr)
        Dim dtTrack As New Data.CallTrackDataTable

        Dim daTrack As New DataTableAdapters.CallTrackTableAdapter

        ' Declared outside the Try but only assigned per row; it holds the date text built for the
        ' current row.
        Dim trkdate As String

        Try
            Dim trkRow As Data.CallTrackRow
            Dim prbnbr As Integer

            Dim myCmd2 As OleDbCommand
            Dim mySelQuery As String = String.Empty

            Dim reader As OleDbDataReader


            myConn.Open()
            Uasetlibl(myConn)

            ' The updatets setting is placed straight into the SQL text, so it must already be in
            ' a form the database accepts for comparison with CHGTS.
            mySelQuery = String.Format("SELECT PRBNBR FROM CALLHISTTS WHERE CHGTS >={0}", My.Settings.updatets)
            myCmd2 = New OleDbCommand(mySelQuery, myConn)

            reader = myCmd2.ExecuteReader

            If reader.HasRows Then

                ' Every changed problem number goes to Delete1 before any new rows are read, and
                ' the fresh rows are written with Update afterwards.
                While reader.Read
                    daTrack.Delete1(reader("PRBNBR"))
                End While

            Else

            End If

            reader.Close()
            myCmd2.Dispose()
            myConn.Close()

            ' Uses the same CHGTS filter as the first query, so it covers the same problem
            ' numbers; ordering by PRBNBR then TCOUNT adds each problem's entries in
            ' tracking-count order.
            mySelQuery = String.Format("SELECT DISTINCT PRBNBR,TRKSTS,DATMTH,DATDAY,TIMCAL,DURTIM,SPRNME,TCOUNT,DEPT#,PRBSEV,TRKQUE,TRKPQ FROM CALLTRACK WHERE PRBNBR in(select prbnbr from callhistts where chgts >= {0}) order by PRBNBR,TCOUNT", My.Settings.updatets)

            myCmd2 = New OleDbCommand(mySelQuery, myConn)
            myConn.Open()
            myCmd2.Prepare()

            reader = myCmd2.ExecuteReader

            If reader.HasRows Then
                While reader.Read

                    trkRow = dtTrack.NewCallTrackRow
                    trkRow.prbnbr = reader("PRBNBR")

                    prbnbr = reader("PRBNBR")

                    trkRow.TRKSTS = reader("TRKSTS")
                    trkRow.sprname = reader("SPRNME")
                    trkRow.dept = reader("DEPT#")

                    ' FormatNumber with two decimals turns a severity of 3 into "3.00".
                    trkRow.prbsev = FormatNumber(reader("PRBSEV"), 2)
                    trkRow.trkque = reader("TRKQUE")
                    trkRow.trkpq = reader("TRKPQ")

                    trkRow.trckcount = reader("TCOUNT")

                    Dim mth, yr As String

                    Dim day As String = reader("DATDAY")

                    mth = reader("DATMTH")
                    Dim l = mth.Length

                    ' DATMTH is split by its length. For example, "202403" (6 characters) gives
                    ' month "03" and year "2024". "2024-03" (over 6) gives month from index 5,
                    ' "03", and year "2024". Shorter text takes the month from index 3 and a
                    ' two-digit year from the start. Any value shorter than 5 characters makes
                    ' Substring throw, which ends the loop in the Catch.
                    If l = 6 Then
                        mth = reader("DATMTH").ToString().Substring(4, 2)
                        yr = reader("DATMTH").ToString().Substring(0, 4)
                    ElseIf l > 6 Then
                        mth = reader("DATMTH").ToString().Substring(5, 2)
                        yr = reader("DATMTH").ToString().Substring(0, 4)
                    Else
                        mth = reader("DATMTH").ToString().Substring(3, 2)
                        yr = reader("DATMTH").ToString().Substring(0, 2)


                    End If
                    ' Builds a month/day/year string, for example "03/15/2024".
                    trkdate = $"{mth}/{day}/{yr}"


                    trkRow.trkdate = trkdate
                    trkRow.trktime = reader("timcal")
                    Dim duration As String = reader("durtim")

                    trkRow.trkdur = duration

                    ' Rows are only added to the local table here; nothing is written until the
                    ' single Update after the loop.
                    dtTrack.Rows.Add(trkRow)

                End While

                ' The new rows are in the Added state, so the adapter's Update sends them as
                ' inserts.
                daTrack.Update(dtTrack)
            Else

            End If

            reader.Close()
            myCmd2.Dispose()
            myConn.Close()
            myConn.Dispose()

        Catch ex As Exception
            err.Trap(ex, "Get Tracking Info Update")

        Finally
            ' Runs whether or not the Try block finished. Closing or disposing a connection that
            ' is already closed or disposed has no further effect.
            myConn.Close()
            myConn.Dispose()

        End Try
    End Function
    ''' <summary>
    ''' Also returns Nothing. It mirrors GetTrackDataQueue for CALLCMNT comment rows and uses the
    ''' same CHGTS filter.
    ''' </summary>
    Public Function GetCommentDataQueue()
        Dim myConn As New OleDbConnection(constr)
        Try
            Dim dtComment As New Data.CommentsDataTable
            Dim cmntRow As Data.CommentsRow
            Dim daComment As New DataTableAdapters.CommentsTableAdapter
            Dim mycmd As New OleDbCommand

            Dim reader As OleDbDataReader
            myConn.Open()
            Uasetlibl(myConn)
            Dim query As String = String.Format("SELECT PRBNBR FROM CALLHISTTS WHERE CHGTS >={0}", My.Settings.updatets)

            ' A single command object is used for both queries; it gets new text and its
            ' connection again before the second query runs.
            mycmd.CommandText = query
            mycmd.Connection = myConn

            reader = mycmd.ExecuteReader

            If reader.HasRows Then
                While reader.Read
                    daComment.Delete1(reader("PRBNBR"))
                End While
            Else
            End If
            reader.Close()
            mycmd.Dispose()
            myConn.Close()

            ' Although the query selects all columns, only CCOUNT, COMNT and PRBNBR are copied
            ' into each row.
            query = String.Format("SELECT distinct * FROM CALLCMNT WHERE PRBNBR IN(SELECT PRBNBR FROM CALLHISTTS WHERE CHGTS >= {0}) ORDER BY PRBNBR,CCOUNT", My.Settings.updatets)

            mycmd.CommandText = query
            mycmd.Connection = myConn
            myConn.Open()
            mycmd.Prepare()

            reader = mycmd.ExecuteReader

            If reader.HasRows Then

                While reader.Read

                    cmntRow = dtComment.NewCommentsRow()
                    cmntRow.ccount = reader("CCOUNT")
                    cmntRow.COMNT = reader("COMNT")
                    cmntRow.PRBNBR = reader("PRBNBR")
                    dtComment.Rows.Add(cmntRow)
                End While
                ' Update runs only when the query returned rows, so no write happens when nothing
                ' has changed since updatets.
                daComment.Update(dtComment)

            Else

            End If
            mycmd.Dispose()
            reader.Close()
            myConn.Close()
            myConn.Dispose()

        Catch ex As Exception
            err.Trap(ex, "GetCommentDataUpdate")

        Finally
            myConn.Close()
            myConn.Dispose()

        End Try
    End Function

    ''' <summary>
    ''' Loads one call into dtCH. When search is False, only a call whose CALSTS equals status
    ''' (default "P") is loaded. A status of "C" without search skips the query and only calls
    ''' Delete1. Also returns Nothing.
    ''' </summary>
    Public Function GetCallDataPrbnbr(prbnbr As Integer, dtCH As Data.CALLHISTDataTable, Optional status As String = "P", Optional search As Boolean = False)
        Dim myConn As New OleDbConnection(constr)
        Dim row As Data.CALLHISTRow
        Dim myCmd As New OleDbCommand

        Dim myCmd2 As New OleDbCommand
        Dim reader As OleDbDataReader
        Dim daCall As New DataTableAdapters.CALLHISTTableAdapter
        Dim daSprData As New DataTableAdapters.SPRDATATableAdapter
        Try

            ' isBusy is a saved setting used as a busy flag. While it is set, the whole load is
            ' skipped, but the flag is still cleared and saved after the If block.
            If Not My.Settings.isBusy Then
                My.Settings.isBusy = True

                'in case we are updating an existing call.
                daCall.Delete1(prbnbr)
                myConn.Open()
                Uasetlibl(myConn)

                ' For example, status "C" with search False goes to the Else branch. Any other
                ' status, or search True, runs the query.
                If status <> "C" Or search Then
                    Dim mySelQuery As String
                    If search = False Then
                        mySelQuery = String.Format("select prbnbr,CH#EFA,CH#EFB,CHMAIL,major,CUSNUM,CHAUID,PRBSEV,FUPIND,TRKCNT,CALINF,MCHTYP,CUSNME,CUSCON,QUEUE,CALTYP,CHTOPN,CHDOPN,CALSTS,CUSPHN,PHNEXT,CHUDF3,CHUDF4,CHUDF5,CHUDF7,CHUDF1,CH#EF1,CH#EF2,CH#EF3,CH#EF4,SCID,time,date,APRBNR,INTCNT,CHSTRN,CHBRKL,CHRTCC,CUSARA,CHUDF9,optfl1,optfl2,rmtown,ch#ef4,chudf2,  (SELECT sprnme FROM calltrack WHERE prbnbr = t1.prbnbr and TCOUNT = 1) as sprnme from callhist as t1 where PRBNBR = {0} and calsts = ?", prbnbr)
                    Else
                        mySelQuery = String.Format("select prbnbr,CH#EFA,CH#EFB,CHMAIL,major,CUSNUM,CHAUID,PRBSEV,FUPIND,TRKCNT,CALINF,MCHTYP,CUSNME,CUSCON,QUEUE,CALTYP,CHTOPN,CHDOPN,CALSTS,CUSPHN,PHNEXT,CHUDF3,CHUDF4,CHUDF5,CHUDF7,CHUDF1,CH#EF1,CH#EF2,CH#EF3,CH#EF4,SCID,time,date,APRBNR,INTCNT,CHSTRN,CHBRKL,CHRTCC,CUSARA,CHUDF9,optfl1,optfl2,rmtown,ch#ef4,chudf2,  (SELECT sprnme FROM calltrack WHERE prbnbr = t1.prbnbr and TCOUNT = 1) as sprnme from callhist as t1 where PRBNBR = {0} ", prbnbr)
                    End If

                    myCmd = New OleDbCommand(mySelQuery, myConn)

                    If search = False Then
                        ' Len of Nothing is 0, so the parameter size is at least 1. A Nothing
                        ' status is sent as an empty string.
                        myCmd.Parameters.Add("?", OleDbType.VarChar, Math.Max(1, Len(status))).Value = If(status, "")
                    End If

                    myCmd.Prepare()

                    reader = myCmd.ExecuteReader

                    If reader.HasRows Then
                        Dim e As Data.CALLHISTRow
                        reader.Read()
                        ' Rows.Find needs dtCH to have a primary key on the problem number. An
                        ' existing row is deleted and then accepted, which removes it from the
                        ' table without a pending delete. After that, Delete1 and Update run for
                        ' the same number.
                        e = dtCH.Rows.Find(prbnbr)
                        If Not e Is Nothing Then
                            e.Delete()
                            dtCH.AcceptChanges()
                            daCall.Delete1(reader("prbnbr"))
                            daCall.Update(dtCH)
                        End If
                        row = dtCH.Rows.Find(prbnbr)
                        ' The value found on the previous line is replaced at once by a fresh
                        ' detached row.
                        row = dtCH.NewCALLHISTRow
                        row.BeginEdit()

                        row.CUSNUM = Trim(reader("CUSNUM"))
                        row.SCID = Trim(reader("CHAUID"))
                        row.PRBSEV = Trim(Format(reader("PRBSEV"), "0.00"))
                        ' A follow-up flag of "F" is shown as blank; any other value is kept, with
                        ' spaces trimmed.
                        If reader("FUPIND") = "F" Then
                            row.fupind = ""
                        Else
                            row.fupind = Trim(reader("FUPIND"))
                        End If
                        ' A tracking count of exactly 1 marks the call as new with "N".
                        If reader("TRKCNT") = 1 Then
                            row.newcall = Trim("N")
                        Else
                            row.newcall = Trim("")
                        End If
                        row.ABSTRACT = Trim(reader("CALINF"))

                        row.PRODUCT = Trim(reader("MCHTYP"))
                        row.CUSNME = Trim(reader("CUSNME"))
                        row.CUSCON = Trim(reader("CUSCON"))
                        row.PROBNUM = Trim(reader("PRBNBR"))

                        row.QUEUE = Trim(reader("QUEUE"))
                        row.caltyp = Trim(reader("CALTYP"))

                        Dim time As String = DecodeTime(reader("CHTOPN"))
                        Dim opendate As String = DecodeDate(reader("CHDOPN"))

                        ' Joins the decoded open date and time and parses them with the current
                        ' culture. Text that does not parse throws and is handled in the Catch.
                        Dim dts As Date = Date.Parse(Trim($"{opendate} {time}"))
                        row.CHDOPN = dts
                        row.CALSTS = Trim(reader("CALSTS"))

                        row.cusphn = Trim(reader("CUSPHN"))
                        row.phnext = Trim(reader("PHNEXT"))
                        row.status = reader("CHUDF3")
                        row.task = reader("CHUDF4")
                        row.menuopt = reader("CHUDF5")

                        row.prog = reader("CHUDF7")
                        row.release = reader("CHUDF1")
                        row.aprbnbr = reader("APRBNR")

                        If reader("CH#EF1") <> "" Then
                            row.coder = reader("CH#EF1")
                        Else
                            row.coder = ""
                        End If

                        If reader("CH#EF2") <> "" Then
                            row.tester = reader("CH#EF2")
                        Else
                            row.tester = ""
                        End If

                        If reader("CH#EF3") <> "" Then
                            row.msgBoardTopic = reader("CH#EF3")
                        Else
                            row.msgBoardTopic = 0.0
                        End If
                        If reader("SCID") <> "" Then
                            row.lastupdate = daSprData.Assigned(reader("SCID"))
                        Else
                            row.lastupdate = ""
                        End If

                        ' In VB, comparing a string to vbNullString treats it as equal to "", so a
                        ' blank APRBNR becomes "0". This overrides the assignment made earlier.
                        If Trim(reader("APRBNR")) = vbNullString Then
                            row.aprbnbr = "0"
                        Else
                            row.aprbnbr = reader("APRBNR")
                        End If

                        ' A zero CH#EFA or CH#EFB leaves TargetDate or DueDate unset. Only nonzero
                        ' values are converted.
                        If reader("CH#EFA") <> 0 Then
                            row.TargetDate = Julian2Gregorian(reader("prbnbr"), reader("CH#EFA"))
                        End If
                        If reader("CH#EFB") <> 0 Then
                            row.DueDate = DecodeDate(reader("CH#EFB"))
                        End If

                        row.ptflist = reader("INTCNT")

                        ' The CHSTRN code maps to the message-board fields: "0" gives 0 (needed),
                        ' "1" gives 1 (not needed), and anything else gives -1 with empty text.
                        Select Case reader("CHSTRN")
                            Case "0"
                                row.MsgBoard = 0
                                row.MsgBoardText = "Message board needed"
                            Case "1"
                                row.MsgBoard = 1
                                row.MsgBoardText = "No message board needed"
                            Case Else
                                row.MsgBoard = -1
                                row.MsgBoardText = ""

                        End Select
                        row.category = Trim(reader("CHBRKL"))

                        ' CHRTCC is mapped the same way for the documentation fields.
                        Select Case reader("CHRTCC")
                            Case "0"
                                row.Documentation = 0
                                row.DocText = "Documentation needed"
                            Case "1"
                                row.Documentation = 1
                                row.DocText = "No documentation needed"
                            Case Else
                                row.Documentation = -1
                                row.DocText = ""

                        End Select

                        row.custType = reader("MAJOR")

                        ' Only a CUSARA of 1 sets docs to "Y"; other values leave the field
                        ' untouched.
                        If reader("CUSARA") = 1 Then
                            row.docs = "Y"
                        End If

                        If reader("CHUDF9") <> 0 Then
                            row.deliveryDate = DecodeDate(reader("CHUDF9"))
                        End If
                        ' sprnme comes from the call's CALLTRACK entry with TCOUNT 1. When no such
                        ' entry exists, the subquery returns DBNull and "DISPATCH" is used
                        ' instead.
                        Dim sprname As String = "DISPATCH"
                        If Not IsDBNull(reader("sprnme")) Then
                            sprname = reader("sprnme")
                        End If

                        row.openedBy = sprname.ToUpper.Trim

                        Dim devq As String = reader("optfl1")

                        ' The quarter gets a "Q" prefix: "3" becomes "Q3" and "Q3" stays the same.
                        ' An empty value becomes the bare "Q", which the next line turns back into
                        ' "".
                        If Not devq.StartsWith("Q") Then
                            devq = "Q" & devq
                        End If

                        If devq = "Q" Then devq = ""
                        row.devQTR = devq
                        row.devyear = reader("optfl2")
                        ' Non-numeric rmtown or CH#EF4 values leave rework or originalCall unset,
                        ' so CLng never sees them.
                        If IsNumeric(reader("rmtown")) Then
                            row.rework = CLng(reader("rmtown"))
                        End If
                        If IsNumeric(reader("Ch#ef4")) Then
                            row.originalCall = CLng(reader("ch#ef4"))

                        End If

                        row.finalTester = Trim(reader("chudf2"))
                        ' The row is added to dtCH before EndEdit, and it is then written by
                        ' itself through the adapter.
                        dtCH.Rows.Add(row)
                        row.EndEdit()
                    End If

                    daCall.Update(row)

                    reader.Close()
                Else
                    daCall.Delete1(prbnbr)

                End If
            End If

            My.Settings.isBusy = False

            My.Settings.Save()

        Catch ex As Exception
            My.Settings.isBusy = False
            ' Any exception whose text mentions an open DataReader is dropped silently; all others
            ' are logged. isBusy is always cleared here so later loads are not blocked.
            If Not ex.ToString.Contains("open DataReader ") Then
                err.Trap(ex, "Load Calls")
            End If

        Finally
            ' The reader is closed only on the success path. This block releases the connection
            ' and the first command whether or not the load succeeded.
            myConn.Close()
            myConn.Dispose()
            myCmd.Dispose()

        End Try
    End Function

End Class
