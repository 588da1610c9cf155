' Shared helpers for call records: most open their own OleDb connection from the Parms connection
' string, run one or a few statements and close it again, and none of these methods keeps a field
' between calls. One method builds a single printed report of call details and evaluation answers
' for a comma-separated list of call numbers. Two methods apply the same date cut-off to callhist
' and calltrack: one counts the rows and the other copies them into archive tables. Locking writes
' a BUSYCALL row that the lock check reads back, while the rest fetch a call's queue or comments,
' a new call number, the server time or version, or run a promotion procedure. Most catch their
' own errors and return Nothing or False, while three have no handler and let errors reach the
' caller.
Imports System.Data.OleDb
Imports EvviVex.Data
Imports System.Drawing.Font
Imports System.Net.Mail

Partial Public Class helper

    ''' <summary>
    ''' Builds one Document with a block for each call number in prbnbr and prints it once at the
    ''' end to the named printer. When callOpen is False, the eval answers are loaded from the
    ''' database for each call and the optional parameters are overwritten. When it is True, the
    ''' caller's values are printed as given. The function returns Nothing whether it prints or an
    ''' error is shown in a message box.
    ''' </summary>
    Public Shared Function PrintCallEvalNotes(prbnbr As String, printer As String, copies As String, callOpen As Boolean, Optional evaldesc As String = Nothing, Optional evaloutline As String = Nothing, Optional evalBenefit As String = Nothing, Optional evalCustom As String = Nothing, Optional evalFiles As String = Nothing, Optional evalFixOrEnhancement As String = Nothing, Optional evalScale As String = Nothing, Optional evalStatus As String = Nothing)
        Try
            Dim pf As New Document
            Dim font8 As New Font("Courier New", 8, FontStyle.Regular)
            Dim font8Bold As New Font("Courier New", 8, FontStyle.Bold)
            Dim font10 As New Font("Courier New", 10, FontStyle.Regular)
            Dim font10Bold As New Font("Courier New", 10, FontStyle.Bold)
            Dim font12 As New Font("Courier New", 12, FontStyle.Regular)
            Dim font12Bold As New Font("Courier New", 12, FontStyle.Bold)
            Dim stringformatleft As New StringFormat
            Dim stringformatleftc As New StringFormat
            Dim stringformatright As New StringFormat
            Dim callhistadpt As New DataTableAdapters.CALLHISTTableAdapter
            Dim callhistdt As New Data.CALLHISTDataTable
            Dim callhistrow As Data.CALLHISTRow
            Dim currheight As Long = 1
            Dim maxheight As Long = 500
            Dim pausheight As Long = 386

            ' Numbers are handled from last to first, so "101,102,103" prints 103, then 102, then
            ' 101. lastNbr holds the first listed number, which therefore prints last. Any entry
            ' that is not a number, including an empty one from "101,,103", fails CLng or CInt,
            ' and the whole print is abandoned in the catch.
            Dim nbrArray() As String = prbnbr.Split(",")
            Dim nbrCount As Long = nbrArray.Length
            Dim lastNbr As Long = CLng(nbrArray(0))

            For i As Integer = nbrCount - 1 To 0 Step -1

                Dim num As Integer = CInt(nbrArray(i))
                currheight = 1
                ' The same DataTable is reused for every number, and Rows.Find looks the row up by
                ' primary key, so the key must be the call number. A number with no row is skipped
                ' and adds nothing to the document.
                callhistadpt.Fill_Prbnbr(callhistdt, CStr(num))
                callhistrow = callhistdt.Rows.Find(num)
                If IsNothing(callhistrow) Then
                    Continue For
                End If
                ' Each detail row is a bold label followed by its value. Labels sit at x 25 with
                ' values at 175, and a second pair on the same row uses 460 and 615. The final
                ' Boolean is True only on the last item of each row and False where another pair
                ' follows.
                pf.Add("Eval Details for Call " & CStr(num), font12Bold, Brushes.Black, 25, font10Bold.GetHeight, stringformatleft, True)
                pf.Add(15)
                pf.Add("Call #:", font10Bold, Brushes.Black, 25, font10Bold.GetHeight, stringformatleft, False)
                pf.Add(Trim(callhistrow.PROBNUM), font10, Brushes.Black, 175, font10.GetHeight, stringformatleft, True)
                pf.Add("Customer:", font10Bold, Brushes.Black, 25, font10Bold.GetHeight, stringformatleft, False)
                pf.Add(Trim(callhistrow.CUSNME), font10, Brushes.Black, 175, font10.GetHeight, stringformatleft, True)
                pf.Add("Phone:", font10Bold, Brushes.Black, 25, font10Bold.GetHeight, stringformatleft, False)
                pf.Add(Trim(callhistrow.cusphn), font10, Brushes.Black, 175, font10.GetHeight, stringformatleft, True)
                pf.Add("Product:", font10Bold, Brushes.Black, 25, font10Bold.GetHeight, stringformatleft, False)
                pf.Add(Trim(callhistrow.PRODUCT), font10, Brushes.Black, 175, font10.GetHeight, stringformatleft, False)
                pf.Add("Release/Update:", font10Bold, Brushes.Black, 460, font10Bold.GetHeight, stringformatleft, False)
                pf.Add(Trim(callhistrow.release), font10, Brushes.Black, 615, font10.GetHeight, stringformatleft, True)
                pf.Add("Call Type:", font10Bold, Brushes.Black, 25, font10Bold.GetHeight, stringformatleft, False)
                pf.Add(Trim(callhistrow.caltyp), font10, Brushes.Black, 175, font10.GetHeight, stringformatleft, False)
                pf.Add("Menu-Option:", font10Bold, Brushes.Black, 460, font10Bold.GetHeight, stringformatleft, False)
                pf.Add(Trim(callhistrow.menuopt), font10, Brushes.Black, 615, font10.GetHeight, stringformatleft, True)
                pf.Add("Call Status:", font10Bold, Brushes.Black, 25, font10Bold.GetHeight, stringformatleft, False)
                pf.Add(Trim(callhistrow.CALSTS), font10, Brushes.Black, 175, font10.GetHeight, stringformatleft, False)
                pf.Add("Project Status:", font10Bold, Brushes.Black, 460, font10Bold.GetHeight, stringformatleft, False)
                pf.Add(Trim(callhistrow.status), font10, Brushes.Black, 615, font10.GetHeight, stringformatleft, True)
                pf.Add("Queue:", font10Bold, Brushes.Black, 25, font10Bold.GetHeight, stringformatleft, False)
                pf.Add(Trim(callhistrow.QUEUE), font10, Brushes.Black, 175, font10.GetHeight, stringformatleft, False)
                pf.Add("Program:", font10Bold, Brushes.Black, 460, font10Bold.GetHeight, stringformatleft, False)
                pf.Add(Trim(callhistrow.prog), font10, Brushes.Black, 615, font10.GetHeight, stringformatleft, True)
                pf.Add("Last Updated By:", font10Bold, Brushes.Black, 25, font10Bold.GetHeight, stringformatleft, False)
                pf.Add(Trim(callhistrow.lastupdate), font10, Brushes.Black, 175, font10.GetHeight, stringformatleft, False)
                pf.Add("Task:", font10Bold, Brushes.Black, 460, font10Bold.GetHeight, stringformatleft, False)
                pf.Add(Trim(callhistrow.task), font10, Brushes.Black, 615, font10.GetHeight, stringformatleft, True)
                pf.Add("Assigned To:", font10Bold, Brushes.Black, 25, font10Bold.GetHeight, stringformatleft, False)
                pf.Add(Trim(callhistrow.SCID), font10, Brushes.Black, 175, font10.GetHeight, stringformatleft, True)
                pf.Add("Coder:", font10Bold, Brushes.Black, 25, font10Bold.GetHeight, stringformatleft, False)
                pf.Add(Trim(callhistrow.coder), font10, Brushes.Black, 175, font10.GetHeight, stringformatleft, True)
                pf.Add("Tester:", font10Bold, Brushes.Black, 25, font10Bold.GetHeight, stringformatleft, False)
                pf.Add(Trim(callhistrow.tester), font10, Brushes.Black, 175, font10.GetHeight, stringformatleft, True)
                pf.Add("Abstract:", font10Bold, Brushes.Black, 25, font10Bold.GetHeight, stringformatleft, False)
                pf.Add(Trim(callhistrow.ABSTRACT), font10, Brushes.Black, 175, font10.GetHeight, stringformatleft, True)

                If callOpen = False Then
                    'Get EvalData
                    Dim gd2 As New GetData
                    ' The eval data comes back as one colon-separated string, and only pieces 0,
                    ' 2, 4 and so on up to 14 are read. The string therefore needs at least 15
                    ' pieces, or indexing fails into the catch. A Nothing result skips the rest of
                    ' this call's block.
                    Dim callArray As String = gd2.getEvalCallData(num)
                    If IsNothing(callArray) = False Then
                        Dim Eval() As String
                        Eval = callArray.Split(":")
                        evaldesc = Eval(0).Replace(":", "")
                        evaloutline = Eval(2).Replace(":", "")
                        evalBenefit = Eval(4).Replace(":", "")
                        evalCustom = Eval(6).Replace(":", "")
                        evalFiles = Eval(8).Replace(":", "")
                        evalFixOrEnhancement = Eval(10).Replace(":", "")
                        evalScale = Eval(12).Replace(":", "")
                        evalStatus = Eval(14).Replace(":", "")

                        ' The custom and benefit answers are compared as numbers: "0" becomes No
                        ' and "1" becomes Yes. Any other number is printed unchanged, and
                        ' non-numeric text raises a conversion error that ends the print. These
                        ' conversions run only when the data was loaded here.
                        Select Case evalCustom
                            Case 0
                                evalCustom = "No"
                            Case 1
                                evalCustom = "Yes"
                        End Select

                        Select Case evalBenefit
                            Case 0
                                evalBenefit = "No"
                            Case 1
                                evalBenefit = "Yes"
                        End Select
                    Else
                        Continue For
                    End If
                End If

                Dim statusLabel As String = ""
                ' The status is also compared as a number, for both callOpen paths. 0 is Approved,
                ' 1 is Denied and 2 is Needs More Information. Any other number gives an empty
                ' label, and the status row is left out.
                Select Case evalStatus
                    Case 0
                        statusLabel = "Approved"
                    Case 1
                        statusLabel = "Denied"
                    Case 2
                        statusLabel = "Needs More Information"
                    Case Else
                        statusLabel = ""
                End Select

                If statusLabel <> "" Then
                    pf.Add("Eval Status: ", font10Bold, Brushes.Black, 25, font10Bold.GetHeight, stringformatleft, False)
                    pf.Add(Trim(statusLabel), font10, Brushes.Black, 175, font10.GetHeight, stringformatleft, True)
                End If

                pf.Add(Pens.Gray, 25, 775, 0)
                pf.Add("Description", font12Bold, Brushes.Black, 25, font10Bold.GetHeight, stringformatleftc, True)
                pf.Add(15)
                currheight = currheight + 34
                Dim s = evaldesc
                Dim line As String
                ' Text is cut into fixed 75-character pieces, even mid-word. Line breaks become
                ' spaces and double spaces become single spaces. For example, a 160-character
                ' description with no breaks prints as 75, 75 and then 10 characters. evaldesc
                ' must not be Nothing here.
                While s.Length > 75
                    line = s.Substring(0, 75).Replace(vbCrLf, " ").Replace("  ", " ")
                    pf.Add(line, font10, Brushes.Black, 25, font10.GetHeight, stringformatleft, True)
                    s = s.Remove(0, 75).Replace(vbCrLf, " ").Replace("  ", " ")
                    currheight = currheight + 2
                End While
                pf.Add(25)
                pf.Add(s.Replace(vbCrLf, " "), font10, Brushes.Black, 25, font10.GetHeight, stringformatleft, True)
                pf.Add(15)

                ' The outline is wrapped the same way as the description, but it gets no extra
                ' spacing before its final piece.
                pf.Add("Outline", font12Bold, Brushes.Black, 25, font10Bold.GetHeight, stringformatleftc, True)
                pf.Add(15)
                currheight = currheight + 31
                Dim s2 = evaloutline
                Dim line2 As String
                While s2.Length > 75
                    line2 = s2.Substring(0, 75).Replace(vbCrLf, " ").Replace("  ", " ")
                    pf.Add(line2, font10, Brushes.Black, 25, font10.GetHeight, stringformatleft, True)
                    s2 = s2.Remove(0, 75).Replace(vbCrLf, " ").Replace("  ", " ")
                    currheight = currheight + 2
                End While
                pf.Add(s2.Replace(vbCrLf, " "), font10, Brushes.Black, 25, font10.GetHeight, stringformatleft, True)
                pf.Add(20)

                ' The yes/no answers, the file list and the scale are each printed as one value at
                ' x 350. Unlike the description and outline, they are never cut into 75-character
                ' pieces, however long they are.
                pf.Add("Will this benefit other customers: ", font10Bold, Brushes.Black, 25, font10Bold.GetHeight, stringformatleft, False)
                pf.Add(evalBenefit, font10, Brushes.Black, 350, font10.GetHeight, stringformatleft, True)
                pf.Add(15)
                pf.Add("Is this a custom interface: ", font10Bold, Brushes.Black, 25, font10Bold.GetHeight, stringformatleft, False)
                pf.Add(evalCustom, font10, Brushes.Black, 350, font10.GetHeight, stringformatleft, True)
                pf.Add(15)
                pf.Add("List of files impacted: ", font10Bold, Brushes.Black, 25, font10Bold.GetHeight, stringformatleft, False)
                pf.Add(evalFiles, font10, Brushes.Black, 350, font10.GetHeight, stringformatleft, True)
                pf.Add(25)
                Dim evalfe As String = "Fix"
                ' Only an exact "E" prints Enhancement; any other value, including an empty string
                ' or a lowercase "e", prints Fix.
                If evalFixOrEnhancement = "E" Then
                    evalfe = "Enhancement"
                End If
                pf.Add("Is this a fix or an enhancement: ", font10Bold, Brushes.Black, 25, font10Bold.GetHeight, stringformatleft, False)
                pf.Add(evalfe, font10, Brushes.Black, 350, font10.GetHeight, stringformatleft, True)
                pf.Add(15)
                pf.Add("How highly is this recommended: ", font10Bold, Brushes.Black, 25, font10Bold.GetHeight, stringformatleft, False)
                pf.Add(evalScale, font10, Brushes.Black, 350, font10.GetHeight, stringformatleft, True)
                pf.Add(35)
                ' A separator line follows every block except the one for lastNbr. Because of the
                ' reverse loop, that block is the last one printed, so the document never ends
                ' with a separator.
                If num <> lastNbr Then
                    pf.Add("=================================================================================", font10Bold, Brushes.Black, 25, font10Bold.GetHeight, stringformatleft, True)
                    pf.Add(35)
                End If
                ' These fields are reset after each block. With callOpen True, the caller's values
                ' therefore appear only in the first block printed (the last number in the list),
                ' and later blocks print empty text for them.
                evaldesc = ""
                evaloutline = ""
                evalBenefit = ""
                evalCustom = ""
                evalFiles = ""
                evalFixOrEnhancement = ""
                evalScale = ""

            Next

            ' All blocks reach the printer in a single Print call, so copies applies to the whole
            ' document. copies must convert to an integer, or the print fails into the catch.
            pf.Print(CInt(copies), False, printer, False)
            font8.Dispose()
            font8Bold.Dispose()
            font10.Dispose()
            font10Bold.Dispose()
            font12.Dispose()
            font12Bold.Dispose()
            Exit Function

        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally

        End Try

    End Function

    ''' <summary>
    ''' Copies callhist rows dated on or before archDate into cmscallarc, and then calltrack rows
    ''' into cmstrkarc; nothing here removes the source rows. The returned string is built from
    ''' whatever rows the statements return: the first column of the last row from the first
    ''' statement, then "-" and the first column of each row from the second.
    ''' </summary>
    Public Shared Function ArchCalls(archDate As String)

        Dim parmsConnection As OleDbConnection = Nothing
        Try
            Dim parms As New EvviVex.Parms
            Dim getScalarValue As String = Nothing

            parmsConnection = New OleDbConnection(parms.constr)
            ' DATE is double-quoted so the database reads it as a column name rather than the
            ' reserved word. OleDb binds ? markers by position, not by the @archDate name, so each
            ' command's parameters must be added in the order their markers appear.
            Dim qString As String = String.Format("insert into cmscallarc (Select * from callhist where " & Chr(34) & "DATE" & Chr(34) & " <= ? )")

            Dim command As New OleDbCommand(qString, parmsConnection)
            command.Parameters.AddWithValue("@archDate", archDate)
            Dim reader As OleDbDataReader

            parmsConnection.Open()
            command.Prepare()
            reader = command.ExecuteReader
            If reader.HasRows = True Then
                While reader.Read
                    getScalarValue = reader.Item(0)

                End While
            End If
            reader.Close()

            ' datmth is a year and month, compared against archDate's year and month, so both
            ' archives share one cut-off. The two inserts are separate statements with no
            ' transaction between them. If the second fails, the first copy remains.
            qString = String.Format("insert into cmstrkarc (Select * from calltrack where datmth <= ? )")
            command = New OleDbCommand(qString, parmsConnection)
            ' Left keeps the first six characters of archDate, and a shorter archDate is passed
            ' whole.
            command.Parameters.AddWithValue("@archDate", Left(archDate, 6))
            command.Prepare()
            reader = command.ExecuteReader
            If reader.HasRows = True Then
                While reader.Read
                    getScalarValue += "-" & reader.Item(0)

                End While
            End If
            reader.Close()

            command.Dispose()
            parmsConnection.Close()
            parmsConnection.Dispose()

            ' Any error closes the connection and is shown; the function then returns Nothing.
            Return getScalarValue
        Catch ex As Exception
            If parmsConnection IsNot Nothing Then parmsConnection.Dispose()
            MsgBox(ex.ToString)
        End Try

    End Function

    ''' <summary>
    ''' Runs the same two filters as ArchCalls but counts the rows instead of copying them. The
    ''' result has the form callhist count, "-", calltrack count: for example "120-45" when 120 call
    ''' rows and 45 tracking rows fall on or before the cut-off. The WHERE clauses must stay
    ''' identical to those in ArchCalls for the counts to describe what it copies. Errors are
    ''' swallowed and give Nothing.
    ''' </summary>
    Public Shared Function ArchCallCount(archDate As String)

        Try
            Dim parms As New EvviVex.Parms
            Dim getScalarValue As String = Nothing

            Dim parmsConnection As New OleDbConnection(parms.constr)
            Dim qString As String = String.Format("Select count(*) from callhist where " & Chr(34) & "DATE" & Chr(34) & " <= ?")

            Dim command As New OleDbCommand(qString, parmsConnection)
            command.Parameters.AddWithValue("@archDate", archDate)
            Dim reader As OleDbDataReader

            parmsConnection.Open()
            command.Prepare()
            reader = command.ExecuteReader
            If reader.HasRows = True Then
                While reader.Read
                    getScalarValue = reader.Item(0)

                End While
            End If
            reader.Close()

            qString = String.Format("Select count(*) from calltrack where datmth <= ?")
            command = New OleDbCommand(qString, parmsConnection)
            command.Parameters.AddWithValue("@archDate", Left(archDate, 6))
            command.Prepare()
            reader = command.ExecuteReader
            If reader.HasRows = True Then
                While reader.Read
                    getScalarValue += "-" & reader.Item(0)

                End While
            End If
            reader.Close()
            command.Dispose()

            parmsConnection.Close()
            parmsConnection.Dispose()

            Return getScalarValue

        Catch ex As Exception

        End Try

    End Function

    ''' <summary>
    ''' Returns the user stored in BUSYCALL for this call, as written by LockCall, or Nothing when
    ''' no row exists. If several rows match, the last one read wins. The number is compared as
    ''' quoted text, the same form LockCall inserts. Errors are swallowed and also return Nothing,
    ''' the same value as for an unlocked call.
    ''' </summary>
    Public Shared Function CallLocked(prbnbr As Integer)
        Try

            Dim parms As New EvviVex.Parms
            Dim getScalarValue As String = Nothing
            Dim parmsConnection As New OleDbConnection(parms.constr)
            ' USER is double-quoted so it names the column instead of the database's current-user
            ' value.
            Dim qString As String = String.Format("Select " & Chr(34) & "USER" & Chr(34) & " from BUSYCALL WHERE PRBNBR = '{0}'", prbnbr)
            Dim command As New OleDbCommand(qString, parmsConnection)
            Dim reader As OleDbDataReader

            parmsConnection.Open()

            command.Prepare()

            reader = command.ExecuteReader
            If reader.HasRows = True Then
                While reader.Read
                    getScalarValue = reader.Item(0)

                End While

            End If
            reader.Close()
            command.Dispose()
            parmsConnection.Close()
            parmsConnection.Dispose()

            Return getScalarValue

        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' ExecuteScalar yields the queue of the first matching callhist row, or Nothing when no row
    ''' matches. Errors are swallowed, and the function then returns Nothing.
    ''' </summary>
    Public Shared Function CallQueue(prbnbr As Integer)
        Try

            Dim parms As New EvviVex.Parms
            Dim getScalarValue As String = Nothing
            Dim parmsConnection As New OleDbConnection(parms.constr)
            Dim qString As String = String.Format("Select queue from callhist WHERE PRBNBR = '{0}'", prbnbr)
            Dim command As New OleDbCommand(qString, parmsConnection)

            parmsConnection.Open()

            command.Prepare()

            getScalarValue = command.ExecuteScalar

            command.Dispose()
            parmsConnection.Close()
            parmsConnection.Dispose()

            Return getScalarValue

        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Builds one text block from a call's comments. Normally every comment row is appended in seq
    ''' order, ascending unless the commentReverseSort setting asks for descending. In msgBoard mode
    ''' only the comment with the highest seq is returned, followed by a line break, so a call with
    ''' no comments gives just that line break. Errors are shown in a message box and return
    ''' Nothing.
    ''' </summary>
    Public Shared Function GetComments(prbnbr As Long, Optional msgBoard As Boolean = False)
        Dim Conn As OleDbConnection = Nothing
        Try

            Conn = New OleDbConnection(Parms.constr)
            Dim Command As OleDbCommand

            Dim Reader As OleDbDataReader
            Dim getScalarValue As String = Nothing
            Conn.Open()
            Uasetlibl(Conn) 'Version 7 change

            Dim qString As String = String.Empty

            If msgBoard = False Then
                Dim sort As String = " asc "
                If My.Settings.commentReverseSort = True Then
                    sort = " desc "
                End If

                qString = String.Format("SELECT * FROM CALLCOMMENT WHERE PRBNBR ={0} order by seq {1}", prbnbr, sort)
                Command = New OleDbCommand(qString, Conn)
                Command.Prepare()
                Reader = Command.ExecuteReader
                If Reader.HasRows = True Then
                    Dim ts As String
                    While Reader.Read
                        ts = Reader("TS")
                        ts = DDate(ts)
                        Dim cleanHeader As String = String.Format("{0} - {1}", Reader("USRID"), ts)
                        ' Each comment body is written first, and its "user - time" header goes on
                        ' the line after it, so the header closes each entry rather than opening
                        ' it.
                        If Reader("CMMNT") <> Nothing Or Reader("CMMNT") <> "" Then
                            Dim comment As String = Reader("CMMNT")
                            Dim buildstring As String = Nothing
                            Dim h As Integer
                            Dim length As Integer = Len(comment)
                            ' A line feed ends a piece: the piece gets CR LF and is appended with
                            ' a leading space, then restarts empty. Carriage returns are kept,
                            ' tabs and other control characters and codes above 126 become spaces,
                            ' and printable ASCII passes through. For example, "ab" CR LF "cd"
                            ' appends " ab", CR, CR LF, and then "cd" is added after the loop with
                            ' no leading space.
                            For i = 1 To length
                                h = Asc(Mid(comment, i, 1))

                                Select Case h
                                    Case 13
                                        buildstring = buildstring & Chr(h)
                                    Case 10
                                        buildstring = buildstring & vbCrLf
                                        getScalarValue = getScalarValue & String.Format(" {0}", buildstring)
                                        buildstring = buildstring.Remove(0, buildstring.Length)
                                    Case Is > 126, Is < 32
                                        buildstring = buildstring & " "
                                    Case Else
                                        buildstring = buildstring & Chr(h)

                                End Select
                            Next
                            getScalarValue = getScalarValue & buildstring
                            getScalarValue = getScalarValue & vbCrLf
                            getScalarValue = getScalarValue & cleanHeader
                            getScalarValue = getScalarValue & vbCrLf
                        Else
                            getScalarValue = getScalarValue & cleanHeader
                            getScalarValue = getScalarValue & vbCrLf
                        End If

                    End While

                    Reader.Close()
                End If
            Else
                ' Descending seq order makes ExecuteScalar return the newest comment only; a
                ' missing row formats as empty text before the line break.
                qString = String.Format("SELECT cmmnt FROM CALLCOMMENT WHERE PRBNBR ={0} order by seq desc", prbnbr)
                Command = New OleDbCommand(qString, Conn)
                Command.Prepare()

                getScalarValue = String.Format("{0}{1}", Command.ExecuteScalar, vbCrLf)
            End If

            Command.Dispose()
            Conn.Close()
            Conn.Dispose()

            Return getScalarValue

        Catch ex As Exception
            MsgBox(ex.ToString)
            If Conn IsNot Nothing Then Conn.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Asks the stored procedure ucmsv8.NEWNBR for the next call number through its single integer
    ''' output parameter. There is no handler here, so any error goes to the caller.
    ''' </summary>
    Public Shared Function GetNextPrbNbr()
        Dim parms As New EvviVex.Parms
        Dim newPrbNbr As Integer
        Dim parmsConnection As New OleDbConnection(parms.constr)
        parmsConnection.Open()
        Uasetlibl(parmsConnection) 'Version 7 change
        Dim qString As String = "ucmsv8.NEWNBR"
        Dim command As New OleDbCommand(qString, parmsConnection)
        command.CommandType = CommandType.StoredProcedure

        command.Parameters.Add("@NextPrbNbr", OleDbType.Integer).Direction = ParameterDirection.Output
        command.Connection = parmsConnection

        command.Prepare()

        command.ExecuteNonQuery()

        newPrbNbr = command.Parameters("@NextPrbNbr").Value

        parmsConnection.Close()
        parmsConnection.Dispose()
        Return newPrbNbr

    End Function

    ''' <summary>
    ''' current_timestamp is evaluated by the database, so the time comes from the server's clock
    ''' rather than this machine's. decodeSystemTimestamp's result is stored as a Date. Errors reach
    ''' the caller.
    ''' </summary>
    Public Shared Function getSystemTimestamp()
        Dim parms As New EvviVex.Parms
        Dim parmsConnection As New OleDbConnection(parms.constr)
        parmsConnection.Open()
        Uasetlibl(parmsConnection) 'Version 7 change
        Dim qString As String = "select current_timestamp from u4const"
        Dim command As New OleDbCommand(qString, parmsConnection)
        Dim currentTime As Date
        command.Prepare()
        currentTime = decodeSystemTimestamp(command.ExecuteScalar)
        parmsConnection.Close()
        parmsConnection.Dispose()
        Return currentTime
    End Function

    Public Shared Function GetVersion()
        Dim parms As New EvviVex.Parms
        Dim version As String

        Dim parmsConnection As New OleDbConnection(parms.constr)
        parmsConnection.Open()
        Uasetlibl(parmsConnection) 'Version 7 change
        ' sysibm.sysdummy1 is the DB2 one-row table, so getversion() is evaluated exactly once,
        ' and that single value is returned. Errors reach the caller.
        Dim qString As String = "select getversion() from sysibm.sysdummy1"
        Dim command As New OleDbCommand(qString, parmsConnection)

        command.Prepare()
        version = command.ExecuteScalar
        parmsConnection.Close()
        parmsConnection.Dispose()
        Return version

    End Function

    ''' <summary>
    ''' Marks a call busy in three steps on one connection. First it sets FUPIND to 'B' in CALLHIST.
    ''' Then it stamps CALLHISTts with GetData's current time and the database's User value. Finally
    ''' it inserts the BUSYCALL row that CallLocked reads back. Each step has its own handler, so a
    ''' failure is passed to ErrorWriter.Trap and the next step still runs. No transaction wraps
    ''' them, and the function always returns Nothing.
    ''' </summary>
    Public Shared Function LockCall(prbnbr As Integer)
        Try
            Dim errWriter As New ErrorWriter
            Dim parms As New EvviVex.Parms
            Dim gd As New GetData

            Dim parmsConnection As New OleDbConnection(parms.constr)
            Dim command As New OleDb.OleDbCommand
            command.Connection = parmsConnection

            parmsConnection.Open()
            Dim query As Object = String.Format("UPDATE CALLHIST SET FUPIND = 'B' WHERE PRBNBR = {0}", prbnbr)
            Dim busyqString As Object = String.Format("Insert into BusyCall (PRBNBR,USER) values('{0}',User)", prbnbr)
            ' The time is placed in the SQL as quoted text, so GetCurrentTime must produce a
            ' string the chgts column accepts.
            Dim tsString As Object = String.Format("update CALLHISTts set chgts = '{0}', lastuser = User where prbnbr = {1}", gd.GetCurrentTime, prbnbr)

            Try 'Lock CALLHIST
                command.CommandText = query
                command.Prepare()
                command.ExecuteNonQuery()
                command.Dispose()
            Catch ex As Exception
                errWriter.Trap(ex, "LockCallhist", True, Nothing, Nothing)
            End Try

            Try 'Update CALLHISTts
                command = New OleDbCommand(tsString, parmsConnection)
                command.Prepare()
                command.ExecuteNonQuery()
            Catch ex As Exception
                errWriter.Trap(ex, "LockBusyCall", True, Nothing, Nothing)
            End Try

            Try 'Lock BUSYCALL
                command = New OleDbCommand(busyqString, parmsConnection)
                command.Prepare()
                command.ExecuteNonQuery()
            Catch ex As Exception
                errWriter.Trap(ex, "LockCallhistts", True, Nothing, Nothing)
            End Try

            command.Dispose()
            parmsConnection.Close()
            parmsConnection.Dispose()

        Catch ex As Exception

        End Try

    End Function

    ''' <summary>
    ''' Calls ptflib.prmcall through the second connection string with the call number, a
    ''' six-character VRM and a level of up to ten characters. It returns True when the call runs
    ''' and False on any error, keeping no error detail. The Finally block closes the connection
    ''' after either Return.
    ''' </summary>
    Public Shared Function PromoteCall(prbnbr As Integer, ptfLevel As String, vrm As String)
        'Call ptflib/prmcall parm(#callnbr vrm lvl)
        Dim parmsConnection As New OleDbConnection(Parms.constr2)
        Try
            Dim qString As String = "ptflib.prmcall"
            Dim command As New OleDbCommand(qString, parmsConnection)

            parmsConnection.Open()
            command.CommandType = CommandType.StoredProcedure

            ' OleDb binds stored-procedure parameters by position, so these three must stay in the
            ' procedure's order; the @ names play no part in matching.
            command.Parameters.Add("@CALLNBR", OleDbType.Integer).Direction = ParameterDirection.Input
            command.Parameters(0).Value = prbnbr

            command.Parameters.Add("@VRM", OleDbType.Char, 6).Direction = ParameterDirection.Input
            command.Parameters(1).Value = vrm

            command.Parameters.Add("@LVL", OleDbType.VarChar, 10).Direction = ParameterDirection.Input
            command.Parameters(2).Value = ptfLevel

            command.Prepare()


            command.ExecuteNonQuery()

            Return True

        Catch ex As Exception

            Return False

        Finally
            parmsConnection.Close()
        End Try

    End Function

End Class
