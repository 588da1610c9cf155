' Produces a record of one call, found by its number, in two forms. PrintCall lays the fields and
' wrapped comments out on a Document and sends it to a named printer. PrintCall2 writes the same
' fields as plain text to a per-call file under the application's files folder. Both load the call
' through the CALLHIST table adapter, look up the row by its key, map the status code to Open or
' Closed, and split the text from GetComments on CRLF before wrapping long lines at the last
' space. Errors inside the Try blocks are shown in a message box rather than rethrown, and neither
' function returns a value, so callers receive Nothing.
Imports System.Data.SqlClient
Imports System.IO
Imports ADODB

Partial Public Class helper

#Region "Printing Functions"

    ''' <summary>
    ''' copies arrives as text and is converted with CInt only at print time, so a non-numeric value
    ''' throws there, after the whole layout has been built, and ends in the message box.
    ''' </summary>
    Public Shared Function PrintCall(ByVal prbnbr As Integer, ByVal printer As String, ByVal copies As String)

        Try
            Dim ta As New EvviVex.DataTableAdapters.CALLHISTTableAdapter
            Dim dt As New EvviVex.Data.CALLHISTDataTable
            ' Fill_Prbnbr loads rows for the call, then Rows.Find looks it up by primary key; Find
            ' returns Nothing when no row matches, and the first field access below then throws,
            ' which the Catch reports.
            ta.Fill_Prbnbr(dt, prbnbr)
            Dim dr As Data.CALLHISTRow = dt.Rows.Find(prbnbr)

            Dim pd As New Printing.PrintDocument
            Dim p As New Document
            Dim prntFont As New Font("Courier New", 8, FontStyle.Regular)
            Dim prntFontBold As New Font("Courier New", 8, FontStyle.Bold)
            Dim prntFontB10 As New Font("Courier New", 10, FontStyle.Regular)
            Dim prntFontB10B As New Font("Courier New", 10, FontStyle.Bold)
            Dim prntFontB12 As New Font("Courier New", 12, FontStyle.Regular)
            Dim prntFontB12B As New Font("Courier New", 12, FontStyle.Bold)
            Dim fBrush As Brush = Brushes.Black
            Dim sfLeft As New StringFormat
            Dim sfCenter As New StringFormat
            Dim sfRight As New StringFormat


            ' Header block: labels sit at x 25 with their values at 175, and a second column puts
            ' labels at 460 and values at 615; in each printed row only the last Add passes True.
            p.Add("Call Record Printout", prntFontB12B, fBrush, 200, prntFontB10B.GetHeight, sfLeft, True)
            p.Add(15)
            p.Add("Call#:", prntFontB10B, fBrush, 25, prntFontB10B.GetHeight, sfLeft)
            p.Add(prbnbr, prntFontB10, fBrush, 175, prntFontB10B.GetHeight, sfLeft, True)
            p.Add("Date:", prntFontB10B, fBrush, 25, prntFontB10B.GetHeight, sfLeft)
            p.Add(dr.CHDOPN, prntFontB10, fBrush, 175, prntFontB10B.GetHeight, sfLeft, True)
            p.Add("Customer:", prntFontB10B, fBrush, 25, prntFontB10.GetHeight, sfLeft)
            p.Add(dr.CUSNME, prntFontB10, fBrush, 175, prntFontB10.GetHeight, sfLeft, True)
            p.Add("Contact:", prntFontB10B, fBrush, 25, prntFontB10.GetHeight, sfLeft)
            p.Add(dr.CUSCON, prntFontB10, fBrush, 175, prntFontB10.GetHeight, sfLeft, True)
            p.Add("Phone:", prntFontB10B, fBrush, 25, prntFontB10.GetHeight, sfLeft)
            p.Add(dr.cusphn, prntFontB10, fBrush, 175, prntFontB10.GetHeight, sfLeft, True)
            p.Add("Product", prntFontB10B, fBrush, 25, prntFontB10.GetHeight, sfLeft)
            p.Add(dr.PRODUCT, prntFontB10, fBrush, 175, prntFontB10.GetHeight, sfLeft)
            p.Add("Release/Update", prntFontB10B, fBrush, 460, prntFontB10.GetHeight, sfLeft)
            p.Add(dr.release, prntFontB10, fBrush, 615, prntFontB10.GetHeight, sfLeft, True)
            p.Add("Call Type", prntFontB10B, fBrush, 25, prntFontB10.GetHeight, sfLeft)
            p.Add(dr.caltyp, prntFontB10, fBrush, 175, prntFontB10.GetHeight, sfLeft)
            p.Add("Menu-Option", prntFontB10B, fBrush, 460, prntFontB10.GetHeight, sfLeft)
            p.Add(dr.menuopt, prntFontB10, fBrush, 615, prntFontB10.GetHeight, sfLeft, True)
            p.Add("Call Status ", prntFontB10B, fBrush, 25, prntFontB10.GetHeight, sfLeft)
            ' In VB a string compared with = Nothing is also true when it is empty, so an empty or
            ' "P" status prints as Open and every other code as Closed; Or evaluates both
            ' comparisons.
            If dr.CALSTS = Nothing Or dr.CALSTS = "P" Then
                p.Add("Open", prntFontB10, fBrush, 175, prntFontB10.GetHeight, sfLeft)
            Else
                p.Add("Closed", prntFontB10, fBrush, 175, prntFontB10.GetHeight, sfLeft)
            End If
            p.Add("Project Status", prntFontB10B, fBrush, 460, prntFontB10.GetHeight, sfLeft)
            p.Add(dr.status, prntFontB10, fBrush, 615, prntFontB10.GetHeight, sfLeft, True)
            p.Add("Queue", prntFontB10B, fBrush, 25, prntFontB10.GetHeight, sfLeft)
            p.Add(dr.QUEUE, prntFontB10, fBrush, 175, prntFontB10.GetHeight, sfLeft)
            p.Add("Program", prntFontB10B, fBrush, 460, prntFontB10.GetHeight, sfLeft)
            p.Add(dr.prog, prntFontB10, fBrush, 615, prntFontB10.GetHeight, sfLeft, True)
            p.Add("Last Updated By", prntFontB10B, fBrush, 25, prntFontB10.GetHeight, sfLeft)
            p.Add(dr.lastupdate, prntFontB10, fBrush, 175, prntFontB10.GetHeight, sfLeft)
            p.Add("Task", prntFontB10B, fBrush, 460, prntFontB10.GetHeight, sfLeft)
            p.Add(dr.task, prntFontB10, fBrush, 615, prntFontB10.GetHeight, sfLeft, True)
            p.Add("Assigned To", prntFontB10B, fBrush, 25, prntFontB10.GetHeight, sfLeft)
            p.Add(dr.SCID, prntFontB10, fBrush, 175, prntFontB10.GetHeight, sfLeft, True)
            p.Add("Coder", prntFontB10B, fBrush, 25, prntFontB10.GetHeight, sfLeft)
            p.Add(dr.coder, prntFontB10, fBrush, 175, prntFontB10.GetHeight, sfLeft, True)
            p.Add("Tester", prntFontB10B, fBrush, 25, prntFontB10.GetHeight, sfLeft)
            p.Add(dr.tester, prntFontB10, fBrush, 175, prntFontB10.GetHeight, sfLeft, True)
            p.Add("Abstract", prntFontB10B, fBrush, 25, prntFontB10.GetHeight, sfLeft)
            p.Add(dr.ABSTRACT, prntFontB10, fBrush, 175, prntFontB10.GetHeight, sfLeft, True)
            p.Add(Pens.Gray, 25, 775, 0)
            p.Add(15)

            p.Add("Comments:", prntFontB10B, fBrush, 25, prntFontB10.GetHeight, sfLeft, True)

            ' Comments are split on CRLF; empty lines and single-space lines are dropped below
            ' rather than printed, so gaps between paragraphs do not appear in the printout.
            Dim c As String = GetComments(prbnbr, False)
            Dim lines As String() = c.Split(New String() {vbCrLf}, StringSplitOptions.None)
            For Each i As String In lines
                If i <> vbCrLf Then
                    ' Long lines are wrapped to 95 characters and indented at x 45. Example: a
                    ' 120-character line whose last space within the first 95 is at index 80
                    ' prints its first 80 characters, leaving 40 that start with that space; since
                    ' 40 is not over 95 the loop ends and the remainder is printed as it stands.
                    If i.Length > 95 Then
                        While i.Length > 95
                            Dim TempC As String = i.Substring(0, 95)
                            Dim SpLoc As Integer = TempC.LastIndexOf(" ")
                            ' When no space falls after index 0, or only spaces stand before it,
                            ' all 95 characters print, so a long word is split mid-word.
                            If SpLoc > 0 AndAlso TempC.Substring(0, SpLoc).Trim() <> "" Then TempC = TempC.Substring(0, SpLoc)
                            If TempC.StartsWith(" ") Then TempC = TempC.Substring(1, TempC.Length - 1)
                            p.Add(TempC, prntFontB10, fBrush, 45, prntFontB10.GetHeight, sfLeft, True)
                            ' Replace drops each occurrence of the printed piece from the line;
                            ' the line shrinking this way is what ends the loop.
                            i = i.Replace(TempC, "")
                        End While
                        If i <> "" And i <> " " Then
                            p.Add(i, prntFontB10, fBrush, 45, prntFontB10.GetHeight, sfLeft, True)
                        End If
                    Else
                        If i <> "" And i <> " " Then
                            p.Add(i, prntFontB10, fBrush, 45, prntFontB10.GetHeight, sfLeft, True)
                        End If
                    End If
                End If
            Next

            ' Print receives the copy count and the printer name, and the fonts are disposed after
            ' it returns.
            p.Print(CInt(copies), False, printer, False)
            prntFont.Dispose()
            prntFontBold.Dispose()
            prntFontB10.Dispose()
            prntFontB10B.Dispose()
            prntFontB12.Dispose()
            prntFontB12B.Dispose()
        Catch ex As Exception
            ' Any failure, from a missing row to a bad copy count, is shown to the user in full
            ' and not rethrown.
            MsgBox(ex.ToString)
        End Try
    End Function

    ''' <summary>
    ''' With tracking True only the header fields are written and the comments section is skipped.
    ''' </summary>
    Public Shared Function PrintCall2(ByVal prbnbr As Integer, ByVal tracking As Boolean)
        Dim sw As IO.StreamWriter
        ' The writer is opened before the Try, so a failure to create the file, such as a missing
        ' files folder, reaches the caller instead of the message box; passing False overwrites
        ' any earlier printout of the same call.
        sw = New IO.StreamWriter(String.Format("{0}\files\{1}_callprint.txt", My.Application.Info.DirectoryPath, prbnbr), False)
        Try
            Dim ta As New EvviVex.DataTableAdapters.CALLHISTTableAdapter
            Dim dt As New EvviVex.Data.CALLHISTDataTable
            ta.Fill_Prbnbr(dt, prbnbr)
            Dim dr As Data.CALLHISTRow = dt.Rows.Find(prbnbr)

            '------------------------------------------------------------------
            Dim pd As New Printing.PrintDocument
            '------------------------------------------------------------------
            Dim CommentLine As String = "                "
            '------------------------------------------------------------------

            With sw
                .WriteLine("Call Record Printout" & vbCrLf)
                .WriteLine(String.Format("Call #:   {0}", prbnbr))
                .WriteLine(String.Format("Date:   {0}", dr.CHDOPN))
                .WriteLine(String.Format("Customer:   {0}", dr.CUSNME))
                .WriteLine(String.Format("Contact:   {0}", dr.CUSCON))
                .WriteLine(String.Format("Phone:   {0}", dr.cusphn))
                .WriteLine(String.Format("Product:   {0}", dr.PRODUCT))
                .WriteLine(String.Format("Release/Update:   {0}", dr.release))
                .WriteLine(String.Format("Call Type:   {0}", dr.caltyp))
                .WriteLine(String.Format("Menu-Option:   {0}", dr.menuopt))
                ' Same status rule as in PrintCall: an empty or "P" code is written as Open, every
                ' other code as Closed.
                If dr.CALSTS = Nothing Or dr.CALSTS = "P" Then
                    .WriteLine(String.Format("Call Status:   {0}", "Open"))
                Else
                    .WriteLine(String.Format("Call Status:   {0}", "Closed"))
                End If
                .WriteLine(String.Format("Project Status:   {0}", dr.status))
                .WriteLine(String.Format("Queue:   {0}", dr.QUEUE))
                .WriteLine(String.Format("Program:   {0}", dr.prog))
                .WriteLine(String.Format("Last Updated By:   {0}", dr.lastupdate))
                .WriteLine(String.Format("Task:   {0}", dr.task))
                .WriteLine(String.Format("Assigned To:   {0}", dr.SCID))
                .WriteLine(String.Format("Coder:   {0}", dr.coder))
                .WriteLine(String.Format("Tester:   {0}", dr.tester))
                .WriteLine(String.Format("Abstract:   {0}", dr.ABSTRACT))
                .WriteLine("--------------------------------------------------------------------------------------------------------------------------------")
                '------------------------------------------------------------------

                If tracking = False Then
                    .WriteLine("Comments:" & vbCrLf)
                    Dim c As String = GetComments(prbnbr, False)
                    Dim lines As String()
                    ' When GetComments yields Nothing, the file is flushed and closed holding only
                    ' the header and the Comments heading, and the function exits early.
                    If Not IsNothing(c) Then
                        lines = c.Split(New String() {vbCrLf}, StringSplitOptions.None)
                    Else
                        .Flush()
                        .Close()
                        Exit Function
                    End If
                    For Each i As String In lines
                        If i <> vbCrLf Then
                            ' Same wrapping as in PrintCall but at 90 characters, each piece
                            ' written as its own line. Example: a 100-character line whose last
                            ' space in the first 90 is at index 70 writes 70 characters, then the
                            ' 30 left, beginning with a space, are written unchanged.
                            If i.Length > 90 Then
                                While i.Length > 90
                                    Dim tmp As String = i.Substring(0, 90)
                                    Dim iSpace As Integer = tmp.LastIndexOf(" ")
                                    If iSpace > 0 AndAlso tmp.Substring(0, iSpace).Trim() <> "" Then tmp = tmp.Substring(0, iSpace)
                                    tmp = tmp.Replace(vbCrLf, "")
                                    If tmp.StartsWith(" ") Then tmp = tmp.Substring(1, tmp.Length - 1)
                                    .WriteLine(tmp)
                                    ' Removing the written piece shrinks the line toward the
                                    ' loop's end; the guard avoids calling Replace with an empty
                                    ' string, which throws.
                                    If tmp <> "" Then i = i.Replace(tmp, "")
                                End While
                                i = i.Replace(vbCrLf, "")
                                If i <> "" And i <> " " Then
                                    .WriteLine(i)
                                End If
                            Else
                                i = i.Replace(vbCrLf, "")
                                If i <> "" And i <> " " Then
                                    .WriteLine(i)
                                End If
                            End If
                        End If
                    Next
                End If
                ' Flush and Close end the writer on the normal path; the Catch does the same when
                ' an error occurs midway, so whatever was written before the error still reaches
                ' the file.
                .Flush()
                .Close()
            End With
        Catch ex As Exception
            sw.Flush()
            sw.Close()
            MsgBox(ex.ToString)
        End Try
    End Function

#End Region

End Class
