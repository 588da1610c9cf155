' Rebuilds the locally stored call table from the open calls (status 'P') in callhist, read over
' an OleDb connection made from Parms.constr. GetCallData runs one of two near-identical read
' loops, chosen by bwtOn. Each loop turns every source row into a CALLHISTRow in a fresh
' CALLHISTDataTable: it trims text, maps codes to display values and decodes packed dates and
' times through Helper. Only after reading does it replace the stored rows through dtaCh,
' reporting progress to bwt when BackgroundWorkerEnabled is set. Errors go to err.Trap, and the
' Finally block closes the connection and disposes it and the command.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports EvviVex.Data
Imports System.Math
Partial Public Class GetData


    ''' <summary>
    ''' Has no Return statement, so it yields Nothing. Its effect is the replaced dtaCh data plus
    ''' progress messages. Every row also reads the shared dtSCID lookup, so that lookup has to be
    ''' usable when this runs.
    ''' </summary>
    Function GetCallData()
        Dim cn As New System.Data.OleDb.OleDbConnection(Parms.constr)

        Dim dr As CALLHISTRow
        Dim cmd As New OleDb.OleDbCommand
        Dim dra As OleDb.OleDbDataReader
        Dim dta As New CALLHISTDataTable
        Dim sql As String

        Dim ua As String
        Try
            If bwtOn Then
                Dim ctr As Integer = 0
                ' The table is emptied only after every row has been read. If a step throws first,
                ' the local table keeps its previous rows.
                cn.Open()
                Helper.Uasetlibl(cn)
                ' This count serves only as the denominator for the progress percentage. It
                ' includes open calls whose customers the main query drops, so per-row progress
                ' can stop short of 100 before the final report.
                sql = "Select count(*) from callhist where calsts = 'P'"
                cmd = New OleDbCommand(sql, cn)
                cmd.Prepare()
                Dim RecCount As Integer = cmd.ExecuteScalar
                cmd = New OleDbCommand
                ' The bwtOn query keeps only calls whose customer is in u4cstmr with csact other
                ' than 'I'. Two subqueries add sprnme, taken from the calltrack entry with TCOUNT
                ' = 1, and cmdocs, the number of cmsdocs rows for this problem and customer. Rows
                ' are ordered by severity, then problem number.
                sql = "select prbnbr,CH#EFA,CHMAIL,major,CH#EFB,CUSNUM,CHAUID,PRBSEV,FUPIND,TRKCNT,CALINF,MCHTYP,CUSNME,CUSCON,QUEUE,CALTYP,CHTOPN,CHDOPN,CALSTS,CUSPHN,PHNEXT,CHUDF3,CHUDF4,CHUDF5,CHUDF7,CHUDF1,CH#EF1,CH#EF2,CH#EF3,CH#EF4,SCID,time,date,APRBNR,INTCNT,CHSTRN,CHBRKL,CHRTCC,CUSARA,CHUDF9,optfl1,optfl2,rmtown,ch#ef4,chudf2, (SELECT sprnme FROM calltrack WHERE prbnbr = t1.prbnbr and TCOUNT = 1) as sprnme, (select count(*) from cmsdocs where cdprob = prbnbr and cdcno = cusnum) as cmdocs from callhist as t1 where calsts = 'P'  and cusnum in (select cscno from u4cstmr where csact <> 'I') order by PRBSEV, PRBNBR"
                cmd.CommandText = sql
                cmd.Connection = cn
                cmd.Prepare()
                dra = cmd.ExecuteReader

                While dra.Read
                    dr = dta.NewCALLHISTRow
                    dr.CUSNUM = Trim(dra("CUSNUM"))
                    dr.SCID = Trim(dra("CHAUID"))
                    ' Severity is stored as text with two decimals, so a value of 2 becomes
                    ' "2.00".
                    dr.PRBSEV = Trim(Format(dra("PRBSEV"), "0.00"))
                    ' A follow-up flag of "F" is shown blank; any other value is kept, trimmed.
                    If dra("FUPIND") = "F" Then
                        dr.fupind = ""
                    Else
                        dr.fupind = Trim(dra("FUPIND"))
                    End If
                    ' Trim(" ") yields an empty string, so newcall is either "N" (tracking count
                    ' exactly 1) or "".
                    If dra("TRKCNT") = 1 Then
                        dr.newcall = Trim("N")
                    Else
                        dr.newcall = Trim(" ")
                    End If
                    dr.ABSTRACT = Trim(dra("CALINF"))
                    dr.PRODUCT = Trim(dra("MCHTYP"))

                    dr.CUSNME = Trim(dra("CUSNME"))
                    dr.CUSNUM = Trim(dra("CUSNUM"))
                    dr.CUSCON = Trim(dra("CUSCON"))
                    dr.PROBNUM = Trim(dra("PRBNBR"))
                    dr.QUEUE = Trim(dra("QUEUE"))
                    dr.caltyp = Trim(dra("CALTYP"))
                    ' Date.Parse reads the joined "date time" text under the current culture. If
                    ' Helper's decoded text doesn't parse, it throws, and the catch ends the whole
                    ' load before anything is saved.
                    Dim xtime As String = Helper.DecodeTime(dra("CHTOPN"))
                    Dim xdate As String = Helper.DecodeDate(dra("CHDOPN"))
                    Dim cdopn As Date = Date.Parse(Trim(String.Format("{0} {1}", xdate, xtime)))
                    dr.CHDOPN = cdopn
                    dr.CALSTS = Trim(dra("CALSTS"))
                    dr.cusphn = Trim(dra("CUSPHN"))
                    dr.phnext = Trim(dra("PHNEXT"))
                    If dra("CHUDF3") <> "" Then
                        dr.status = dra("CHUDF3")
                    Else
                        dr.status = ""
                    End If
                    If dra("CHUDF4") <> "" Then
                        dr.task = dra("CHUDF4")
                    Else
                        dr.task = ""
                    End If
                    If dra("CHUDF5") <> "" Then
                        dr.menuopt = dra("CHUDF5")
                    Else
                        dr.menuopt = ""
                    End If
                    If dra("CHUDF7") <> "" Then
                        dr.prog = dra("CHUDF7")
                    Else
                        dr.prog = ""
                    End If
                    If dra("CHUDF1") <> "" Then
                        dr.release = dra("CHUDF1")
                    Else
                        dr.release = ""
                    End If
                    If dra("CH#EF1") <> "" Then
                        dr.coder = dra("CH#EF1")
                    Else
                        dr.coder = ""
                    End If
                    If dra("CH#EF2") <> "" Then
                        dr.tester = dra("CH#EF2")
                    Else
                        dr.tester = ""
                    End If
                    If dra("CH#EF3") <> "" Then
                        dr.msgBoardTopic = dra("CH#EF3")
                    Else
                        ' Unlike the other optional fields, which default to "", an empty
                        ' message-board topic becomes 0.
                        dr.msgBoardTopic = 0
                    End If
                    ' dtSCID.Assigned is looked up with the row's SCID column, not the CHAUID
                    ' value copied into dr.SCID. A DBNull result becomes "".
                    If Not IsDBNull(dtSCID.Assigned(dra("SCID"))) Then
                        dr.lastupdate = dtSCID.Assigned(dra("SCID"))
                    Else
                        dr.lastupdate = ""
                    End If
                    dr.chmail = dra("CHMAIL")
                    dr.updated = dra("date")
                    ' A zero in CH#EFA means no target date, and the field stays unset. Otherwise
                    ' the date is worked out from the problem number together with CH#EFA.
                    If dra("CH#EFA") <> 0 Then
                        dr.TargetDate = Helper.Julian2Gregorian(dra("prbnbr"), dra("CH#EFA"))
                    End If
                    If dra("CH#EFB") <> 0 Then
                        dr.DueDate = Helper.DecodeDate(dra("CH#EFB"))
                    End If
                    ' The last-update stamp is built the same way as CHDOPN, from the row's time
                    ' and date columns.
                    xtime = Helper.DecodeTime(dra("time"))
                    xdate = Helper.DecodeDate(dra("date"))
                    cdopn = Date.Parse(Trim(String.Format("{0} {1}", xdate, xtime)))
                    dr.LstUpdt = cdopn
                    ' In Visual Basic a string compared to Nothing counts as "", so a blank or
                    ' all-space APRBNR is stored as "0".
                    If Trim(dra("APRBNR")) = Nothing Then
                        dr.aprbnbr = "0"
                    Else
                        dr.aprbnbr = dra("APRBNR")
                    End If
                    dr.ptflist = dra("INTCNT")
                    ' Only "0" and "1" map to a flag and its text. Any other value gives -1 and
                    ' empty text, so callers can tell an unset code apart.
                    Select Case dra("CHSTRN")
                        Case "0"
                            dr.MsgBoard = 0
                            dr.MsgBoardText = "Message board needed"
                        Case "1"
                            dr.MsgBoard = 1
                            dr.MsgBoardText = "No message board needed"
                        Case Else
                            dr.MsgBoard = -1
                            dr.MsgBoardText = ""
                    End Select

                    dr.category = Trim(dra("CHBRKL"))

                    Select Case dra("CHRTCC")
                        Case "0"
                            dr.Documentation = 0
                            dr.DocText = "Documentation needed"
                        Case "1"
                            dr.Documentation = 1
                            dr.DocText = "No documentation needed"
                        Case Else
                            dr.Documentation = -1
                            dr.DocText = ""
                    End Select

                    dr.custType = dra("MAJOR")
                    If dra("CUSARA") = 1 Then
                        dr.docs = "Y"
                    End If

                    If dra("CHUDF9") <> 0 Then
                        dr.deliveryDate = Helper.DecodeDate(dra("CHUDF9"))
                    End If

                    ' If the first calltrack entry has no name, the subquery returns DBNull and
                    ' the opener defaults to "DISPATCH". Either way it is stored upper-cased and
                    ' trimmed.
                    Dim xsp As String = "DISPATCH"
                    If Not IsDBNull(dra("sprnme")) Then
                        xsp = dra("sprnme")
                    End If
                    dr.openedBy = xsp.ToUpper.Trim


                    ' A quarter is stored with a leading "Q": "3" becomes "Q3" and "Q3" stays. An
                    ' empty value first becomes "Q" and is then reset to "".
                    Dim xdq As String = dra("optfl1")
                    If xdq.StartsWith("Q") = False Then
                        xdq = "Q" + xdq
                    End If
                    If xdq = "Q" Then
                        xdq = ""
                    End If
                    dr.devQTR = xdq
                    dr.devyear = dra("optfl2")

                    ' Non-numeric values leave rework and originalCall unset rather than failing
                    ' the row.
                    If IsNumeric(dra("rmtown")) Then dr.rework = CLng(dra("rmtown"))

                    If IsNumeric(dra("Ch#ef4")) Then dr.originalCall = CLng(dra("ch#ef4"))


                    dr.finalTester = dra("chudf2")
                    ' The final docs value depends on whether any cmsdocs rows matched: "Y" if so,
                    ' otherwise "".
                    If dra("cmdocs") > 0 Then
                        dr.docs = "Y"
                    Else
                        dr.docs = ""
                    End If
                    dta.Rows.Add(dr)
                    ctr += 1
                    ' The percentage is computed in floating point and rounded by CInt. For
                    ' example, 3 of 8 rows gives 37.5, which rounds to 38.
                    If BackgroundWorkerEnabled Then bwt.ReportProgress(CInt(ctr / RecCount * 100), "Downloading Call Data...")

                End While
                ' Forces the bar to full, since the filtered row count can finish below RecCount.
                If BackgroundWorkerEnabled Then bwt.ReportProgress(100)
            Else
                ' This branch also sets chmail and custType in rows saved from here.
                cn.Open()
        Helper.Uasetlibl(cn)
        ' The query for this branch has no active-customer filter, so calls for every customer are
        ' loaded. It reuses the command created at declaration.
        sql = "select prbnbr,CH#EFA,CH#EFB,CHMAIL,major,CUSNUM,CHAUID,PRBSEV,FUPIND,TRKCNT,CALINF,MCHTYP,CUSNME,CUSCON,QUEUE,CALTYP,CHTOPN,CHDOPN,CALSTS,CUSPHN,PHNEXT,CHUDF3,CHUDF4,CHUDF5,CHUDF7,CHUDF1,CH#EF1,CH#EF2,CH#EF3,CH#EF4,SCID,time,date,APRBNR,INTCNT,CHSTRN,CHBRKL,CHRTCC,CUSARA,CHUDF9,optfl1,optfl2,rmtown,ch#ef4,chudf2, (SELECT sprnme FROM calltrack WHERE prbnbr = t1.prbnbr and TCOUNT = 1) as sprnme, (select count(*) from cmsdocs where cdprob = prbnbr and cdcno = cusnum) as cmdocs  from callhist as t1 where calsts = 'P' order by PRBSEV, PRBNBR"

        cmd.CommandText = sql
        cmd.Connection = cn
        cmd.Prepare()
        dra = cmd.ExecuteReader

        ' The mapping in this loop matches the one above, but it reports no per-row progress.
        While dra.Read
            dr = dta.NewCALLHISTRow
            dr.CUSNUM = Trim(dra("CUSNUM"))
            dr.SCID = Trim(dra("CHAUID"))
            dr.PRBSEV = Trim(Format(dra("PRBSEV"), "0.00"))
            If dra("FUPIND") = "F" Then
                dr.fupind = ""
            Else
                dr.fupind = Trim(dra("FUPIND"))
            End If
            If dra("TRKCNT") = 1 Then
                dr.newcall = Trim("N")
            Else
                dr.newcall = Trim(" ")
            End If
            dr.ABSTRACT = Trim(dra("CALINF"))
            dr.PRODUCT = Trim(dra("MCHTYP"))

            dr.CUSNME = Trim(dra("CUSNME"))
            dr.CUSNUM = Trim(dra("CUSNUM"))
            dr.CUSCON = Trim(dra("CUSCON"))
            dr.PROBNUM = Trim(dra("PRBNBR"))
            dr.QUEUE = Trim(dra("QUEUE"))
            dr.caltyp = Trim(dra("CALTYP"))
            Dim xtime As String = Helper.DecodeTime(dra("CHTOPN"))
            Dim xdate As String = Helper.DecodeDate(dra("CHDOPN"))
            Dim cdopn As Date = Date.Parse(Trim(String.Format("{0} {1}", xdate, xtime)))
            dr.CHDOPN = cdopn
            dr.CALSTS = Trim(dra("CALSTS"))
            dr.cusphn = Trim(dra("CUSPHN"))
            dr.phnext = Trim(dra("PHNEXT"))
            If dra("CHUDF3") <> "" Then
                dr.status = dra("CHUDF3")
            Else
                dr.status = ""
            End If
            If dra("CHUDF4") <> "" Then
                dr.task = dra("CHUDF4")
            Else
                dr.task = ""
            End If
            If dra("CHUDF5") <> "" Then
                dr.menuopt = dra("CHUDF5")
            Else
                dr.menuopt = ""
            End If
            If dra("CHUDF7") <> "" Then
                dr.prog = dra("CHUDF7")
            Else
                dr.prog = ""
            End If
            If dra("CHUDF1") <> "" Then
                dr.release = dra("CHUDF1")
            Else
                dr.release = ""
            End If
            If dra("CH#EF1") <> "" Then
                dr.coder = dra("CH#EF1")
            Else
                dr.coder = ""
            End If
            If dra("CH#EF2") <> "" Then
                dr.tester = dra("CH#EF2")
            Else
                dr.tester = ""
            End If
            If dra("CH#EF3") <> "" Then
                dr.msgBoardTopic = dra("CH#EF3")
            Else
                dr.msgBoardTopic = 0
            End If
            If Not IsDBNull(dtSCID.Assigned(dra("SCID"))) Then
                dr.lastupdate = dtSCID.Assigned(dra("SCID"))
            Else
                dr.lastupdate = ""
            End If
            dr.chmail = dra("CHMAIL")
            dr.updated = dra("date")
            If dra("CH#EFA") <> 0 Then
                dr.TargetDate = Helper.Julian2Gregorian(dra("prbnbr"), dra("CH#EFA"))
            End If
            If dra("CH#EFB") <> 0 Then
                dr.DueDate = Helper.DecodeDate(dra("CH#EFB"))
            End If
            xtime = Helper.DecodeTime(dra("time"))
            xdate = Helper.DecodeDate(dra("date"))
            cdopn = Date.Parse(Trim(String.Format("{0} {1}", xdate, xtime)))
            dr.LstUpdt = cdopn
            If Trim(dra("APRBNR")) = Nothing Then
                dr.aprbnbr = "0"
            Else
                dr.aprbnbr = dra("APRBNR")
            End If
            dr.ptflist = dra("INTCNT")
            Select Case dra("CHSTRN")
                Case "0"
                    dr.MsgBoard = 0
                    dr.MsgBoardText = "Message board needed"
                Case "1"
                    dr.MsgBoard = 1
                    dr.MsgBoardText = "No message board needed"
                Case Else
                    dr.MsgBoard = -1
                    dr.MsgBoardText = ""
            End Select

            dr.category = Trim(dra("CHBRKL"))

            Select Case dra("CHRTCC")
                Case "0"
                    dr.Documentation = 0
                    dr.DocText = "Documentation needed"
                Case "1"
                    dr.Documentation = 1
                    dr.DocText = "No documentation needed"
                Case Else
                    dr.Documentation = -1
                    dr.DocText = ""
            End Select

            dr.custType = dra("MAJOR")
            If dra("CUSARA") = 1 Then
                dr.docs = "Y"
            End If
            If dra("CHUDF9") <> 0 Then
                dr.deliveryDate = Helper.DecodeDate(dra("CHUDF9"))
            End If
            Dim xsp As String = "DISPATCH"
            If Not IsDBNull(dra("sprnme")) Then
                xsp = dra("sprnme")
            End If
            dr.openedBy = xsp.ToUpper.Trim


            Dim xdq As String = dra("optfl1")
            If xdq.StartsWith("Q") = False Then
                xdq = "Q" + xdq
            End If
            If xdq = "Q" Then
                xdq = ""
            End If
            dr.devQTR = xdq
            dr.devyear = dra("optfl2")

            If IsNumeric(dra("rmtown")) Then dr.rework = CLng(dra("rmtown"))

            If IsNumeric(dra("Ch#ef4")) Then dr.originalCall = CLng(dra("ch#ef4"))

            dr.finalTester = dra("chudf2")
            If dra("CMDOCS") > 0 Then
                dr.docs = "Y"
            Else
                dr.docs = ""
            End If
            dta.Rows.Add(dr)
        End While
            End If

            ' Both branches meet here, after all rows have been read into dta.
            If BackgroundWorkerEnabled Then bwt.ReportProgress(100, "Saving Call Data...")
            ' Every row in dta was added as new, so Update inserts them all. Together with
            ' DeleteAll, this swaps the stored call set for the one just read.
            dtaCh.DeleteAll()
            dtaCh.Update(dta)
        ' Resets the progress display to 0 with "Ready" once the save has finished.
        If BackgroundWorkerEnabled Then bwt.ReportProgress(0, "Ready")
        dra.Close()
        Catch ex As SqlException
            ' Every error is passed to err.Trap with a label, and the function then returns
            ' without saving.
            err.Trap(ex, "PKEY Refresh", True, Nothing, Nothing)
        Catch ex As Exception
            err.Trap(ex, "Load Calls", True, Nothing, Nothing)
        Finally
            ' Runs on success or failure, so the connection is closed and released even after a
            ' trapped error.
            cn.Close()
            cn.Dispose()
            cmd.Dispose()
        End Try
    End Function

End Class
