' Turns a call's text export into a formatted printout and sends it to a printer. PrintCall3 reads
' the export file for a call number line by line and turns each line into positioned entries on a
' Document: a header, label/value fields in two columns, separator rules and a comments block. It
' can then append a parts list table, built by GetPartsList, and a call-tracking table from
' GetTrackInfo. The export file is consumed: it is closed and deleted once printing ends or fails.
Imports System.IO

Partial Public Class helper


    ''' <summary>
    ''' The text is read from files\{prbnbr}_callprint.txt under the application directory, so that
    ''' file must already exist. copies is handed to Document.Print as a string. The function has no
    ''' Return statement, so callers always receive Nothing. printTracking alone also brings in the
    ''' parts section, because that block tests either flag.
    ''' </summary>
    Public Shared Function PrintCall3(ByVal prbnbr As Integer, ByVal printer As String, ByVal copies As String, ByVal printparts As Boolean, ByVal printTracking As Boolean)

        ' The reader is opened before the Try. A missing or locked file therefore throws straight
        ' to the caller, with no message box and no delete of the file.
        Dim re As New StreamReader(String.Format("{0}\files\{1}_callprint.txt", My.Application.Info.DirectoryPath, prbnbr))

        Try

#Region "print"

            Dim doc As New Document

            Dim cellFont As New Font("Courier New", 8, FontStyle.Regular)
            Dim cellFontBold As New Font("Courier New", 8, FontStyle.Bold)
            Dim f10 As New Font("Courier New", 10, FontStyle.Regular)
            Dim f10b As New Font("Courier New", 10, FontStyle.Bold)

            Dim headerFont As New Font("Courier New", 12, FontStyle.Regular)
            Dim headerFontbold As New Font("Courier New", 12, FontStyle.Bold)

            Dim sf As New StringFormat
            Dim sf1 As New StringFormat
            Dim sf2 As New StringFormat

            Dim sr As StreamReader = re
            Dim rc As Integer

            'top of page
            doc.Add(sr.ReadLine, headerFontbold, Brushes.Black, 200, f10b.GetHeight, sf, True)
            doc.Add(15)

            rc = 1
            ' These flags persist across loop iterations. Only sectionTitle and the per-line
            ' printtitlecolon are ever read. The others are set but never tested.
            Dim sectionTitle As Boolean = False

            Dim sectionDetail As Boolean = False
            Dim productCommentSwitch As Boolean = False
            Dim productComments As Boolean = False
            Dim commentSwitch As Boolean = False
            Dim commentDetail As Boolean = False

            While Not sr.EndOfStream
                Dim lineText As String
                lineText = sr.ReadLine

                ' Blank lines are skipped entirely. Because this uses And rather than AndAlso,
                ' both comparisons are always evaluated.
                If lineText <> "" And lineText <> vbCrLf Then
                    ' A line of dashes becomes a gray rule from x=25 to x=775 instead of text.
                    If Not lineText.Contains("------------------------------------") Then
                        ''only print text with actuall text in it 
                        If lineText.Contains("Comments:") Then
                            sectionTitle = True
                        End If
                        '****New changes for version 7.6 ***********

                        Dim printtitlecolon As Boolean = True
                        ' Before the comments section, only lines with a colon are printed. A line
                        ' without a colon here is dropped silently.
                        If sectionTitle = False Then

                            '*******************************************
                            If lineText.Contains(":") Then
                                ' The label is everything up to and including the first colon, and
                                ' the value is the line with that label removed. For "Call Type:
                                ' Bug", sectname is "Call Type:" and sectcontent is " Bug", which
                                ' Trim turns into "Bug". Replace removes every occurrence, so a
                                ' value repeating the label loses that text too.
                                Dim sectname As String = lineText.Substring(0, lineText.IndexOf(":") + 1)
                                Dim sectcontent As String = lineText.Replace(sectname, "")
                                ' Labels in this first group go in the left column, with the label
                                ' at x=25 and the value at x=175. Both calls pass False as the
                                ' last argument, while the right-column group further down passes
                                ' True on its value call. A left field and the right field after
                                ' it are therefore handed to doc with only the second one closed.
                                If lineText.Contains("Product:") Then
                                    doc.Add(sectname, f10b, Brushes.Black, 25, f10b.GetHeight, sf, False)
                                    doc.Add(Trim(sectcontent), f10, Brushes.Black, 175, f10.GetHeight, sf, False)
                                    sectionDetail = True
                                    printtitlecolon = False
                                End If
                                ' These label tests are independent Ifs using Contains on the
                                ' whole line, not on sectname. A line containing two known labels,
                                ' or a label inside its value, is added once per match. For
                                ' example, a label ending in "Task:" also matches the Task test.
                                If lineText.Contains("Call Type:") Then
                                    doc.Add(sectname, f10b, Brushes.Black, 25, f10b.GetHeight, sf, False)
                                    doc.Add(Trim(sectcontent), f10, Brushes.Black, 175, f10.GetHeight, sf, False)
                                    sectionDetail = True
                                    printtitlecolon = False
                                End If
                                If lineText.Contains("Call Status:") Then
                                    doc.Add(sectname, f10b, Brushes.Black, 25, f10b.GetHeight, sf, False)
                                    doc.Add(Trim(sectcontent), f10, Brushes.Black, 175, f10.GetHeight, sf, False)
                                    sectionDetail = True
                                    printtitlecolon = False
                                End If
                                If lineText.Contains("Queue:") Then
                                    doc.Add(sectname, f10b, Brushes.Black, 25, f10b.GetHeight, sf, False)
                                    doc.Add(Trim(sectcontent), f10, Brushes.Black, 175, f10.GetHeight, sf, False)
                                    sectionDetail = True
                                    printtitlecolon = False
                                End If
                                If lineText.Contains("Last Updated By:") Then
                                    doc.Add(sectname, f10b, Brushes.Black, 25, f10b.GetHeight, sf, False)
                                    doc.Add(Trim(sectcontent), f10, Brushes.Black, 175, f10.GetHeight, sf, False)
                                    sectionDetail = True
                                    printtitlecolon = False
                                End If
                                '************************************************
                                If lineText.Contains("Release/Update:") Then
                                    ' Labels in this second group go in the right column, with the
                                    ' label at x=460 and the value at x=615. Their value call
                                    ' passes True.
                                    doc.Add(sectname, f10b, Brushes.Black, 460, f10b.GetHeight, sf, False)
                                    doc.Add(Trim(sectcontent), f10, Brushes.Black, 615, f10.GetHeight, sf, True)
                                    sectionDetail = True
                                    printtitlecolon = False
                                End If
                                If lineText.Contains("Menu-Option:") Then
                                    doc.Add(sectname, f10b, Brushes.Black, 460, f10b.GetHeight, sf, False)
                                    doc.Add(Trim(sectcontent), f10, Brushes.Black, 615, f10.GetHeight, sf, True)
                                    sectionDetail = True
                                    printtitlecolon = False
                                End If
                                If lineText.Contains("Project Status:") Then
                                    doc.Add(sectname, f10b, Brushes.Black, 460, f10b.GetHeight, sf, False)
                                    doc.Add(Trim(sectcontent), f10, Brushes.Black, 615, f10.GetHeight, sf, True)
                                    sectionDetail = True
                                    printtitlecolon = False
                                End If
                                If lineText.Contains("Program:") Then
                                    doc.Add(sectname, f10b, Brushes.Black, 460, f10b.GetHeight, sf, False)
                                    doc.Add(Trim(sectcontent), f10, Brushes.Black, 615, f10.GetHeight, sf, True)
                                    sectionDetail = True
                                    printtitlecolon = False
                                End If
                                If lineText.Contains("Task:") Then
                                    doc.Add(sectname, f10b, Brushes.Black, 460, f10b.GetHeight, sf, False)
                                    doc.Add(Trim(sectcontent), f10, Brushes.Black, 615, f10.GetHeight, sf, True)
                                    sectionDetail = True
                                    printtitlecolon = False
                                End If

                                ' This is the fallback for a label not in either list. It prints
                                ' the label at 25 and the value at 175, passing True so the entry
                                ' is closed on its own.
                                If printtitlecolon Then doc.Add(Trim(sectname), f10b, Brushes.Black, 25, f10b.GetHeight, sf, False) : doc.Add(Trim(sectcontent), f10, Brushes.Black, 175, f10.GetHeight, sf, True)
                            End If


                        Else
                            ' Only a line that is exactly "Comments:" prints the heading. A line
                            ' that merely contains it, such as "Comments: x", falls to the
                            ' indented branch and keeps its label text.
                            If lineText = "Comments:" Then
                                doc.Add(Trim(lineText), f10b, Brushes.Black, 25, f10b.GetHeight, sf, True)
                                doc.Add(15)
                            Else

                                lineText = lineText.Replace(vbCrLf, "")
                                ' like regular comments had to pad it the other comments are padded already
                                doc.Add(Trim(lineText), f10, Brushes.Black, 45, f10.GetHeight, sf, True)

                            End If

                        End If
                    Else
                        doc.Add(Pens.Gray, 25, 775, 0)
                        doc.Add(15)
                    End If
                End If
            End While
            ' This clears only the alias. The underlying reader is still referenced by re, which
            ' the Finally block closes.
            sr = Nothing
            '' print part list
            If printparts = True Or printTracking = True Then
                ' Column order matters: row(6) below reads by position, and APTFTYP is the seventh
                ' column added (index 6). Inserting or reordering columns here changes what the
                ' *IFS test looks at.
                Dim parts As New DataTable
                parts.Columns.Add("APTFID")
                parts.Columns.Add("APTFPROD")
                parts.Columns.Add("APTFOPT")
                parts.Columns.Add("APTFRLS")
                parts.Columns.Add("APTFOBJ")
                parts.Columns.Add("APTFLIB")
                parts.Columns.Add("APTFTYP")
                parts.Columns.Add("APTFDATE")
                parts.Columns.Add("APTFDATEL")
                parts.Columns.Add("APTFSRC")
                parts.Columns.Add("APTFDESC")
                parts.Columns.Add("APTFRMDIR")
                parts.Columns.Add("APTFTODIR")
                parts.Columns.Add("APTFUSRID")
                Dim Aptftr As New EvviVex.DataTableAdapters.CALLHISTTableAdapter

                ' The lookup result replaces the call number when it is non-zero. If the adapter
                ' returns 0, the original prbnbr is used to fetch parts.
                Dim APRBNBR As Integer = Aptftr.APRBNBR(prbnbr)
                If APRBNBR = 0 Then
                    APRBNBR = prbnbr
                End If
                GetPartsList(APRBNBR, parts)

                ' With no part rows, neither the "Parts List:" heading nor the column headers are
                ' emitted.
                If parts.Rows.Count > 0 Then
                    doc.Add("Parts List:", cellFontBold, Brushes.Black, 0, cellFontBold.GetHeight, sf, True)
                    doc.Add(Pens.Gray, 0, 775, 0)
                    doc.Add(15)

                    doc.Add("PTF#", cellFontBold, Brushes.Black, 0, cellFontBold.GetHeight, sf, False)
                    doc.Add("Product", cellFontBold, Brushes.Black, 55, cellFontBold.GetHeight, sf, False)
                    doc.Add("Release", cellFontBold, Brushes.Black, 115, cellFontBold.GetHeight, sf, False)
                    doc.Add("Object", cellFontBold, Brushes.Black, 170, cellFontBold.GetHeight, sf, False)
                    doc.Add("Library", cellFontBold, Brushes.Black, 235, cellFontBold.GetHeight, sf, False)
                    doc.Add("Type", cellFontBold, Brushes.Black, 325, cellFontBold.GetHeight, sf, False)
                    doc.Add("Source File", cellFontBold, Brushes.Black, 375, cellFontBold.GetHeight, sf, False)
                    doc.Add("Description", cellFontBold, Brushes.Black, 465, cellFontBold.GetHeight, sf, False)

                    doc.Add(15)

                    For Each row As DataRow In parts.Rows
                        Dim isifs As Boolean = False
                        ' A type of "*IFS" switches the row to an alternate layout. A DBNull type
                        ' is treated as not IFS.
                        If IsDBNull(row(6)) = False Then
                            If row(6) = "*IFS" Then isifs = True
                        End If

                        If IsDBNull(row("APTFID")) = False Then doc.Add(row("APTFID"), cellFont, Brushes.Black, 0, cellFont.GetHeight, sf, False)
                        If IsDBNull(row("APTFPROD")) = False Then doc.Add(row("APTFPROD"), cellFont, Brushes.Black, 55, cellFont.GetHeight, sf, False)
                        If IsDBNull(row("APTFRLS")) = False Then doc.Add(row("APTFRLS"), cellFont, Brushes.Black, 115, cellFont.GetHeight, sf, False)
                        ' In the standard layout, APTFLIB and APTFTODIR share x=235, and APTFSRC
                        ' and APTFRMDIR share x=375. When both members of a pair are non-null,
                        ' both are drawn at the same position. Only the description call passes
                        ' True, so a row with a null description is never closed by this block.
                        If isifs = False Then
                            If IsDBNull(row("APTFOBJ")) = False Then doc.Add(row("APTFOBJ"), cellFont, Brushes.Black, 165, cellFont.GetHeight, sf, False)
                            If IsDBNull(row("APTFLIB")) = False Then doc.Add(row("APTFLIB"), cellFont, Brushes.Black, 235, cellFont.GetHeight, sf, False)
                            If IsDBNull(row("APTFTODIR")) = False Then doc.Add(row("APTFTODIR"), cellFont, Brushes.Black, 235, cellFont.GetHeight, sf, False)
                            If IsDBNull(row("APTFTYP")) = False Then doc.Add(row("APTFTYP"), cellFont, Brushes.Black, 325, cellFont.GetHeight, sf, False)
                            If IsDBNull(row("APTFSRC")) = False Then doc.Add(row("APTFSRC"), cellFont, Brushes.Black, 375, cellFont.GetHeight, sf, False)
                            If IsDBNull(row("APTFRMDIR")) = False Then doc.Add(row("APTFRMDIR"), cellFont, Brushes.Black, 375, cellFont.GetHeight, sf, False)
                            If IsDBNull(row("APTFDESC")) = False Then doc.Add(row("APTFDESC"), cellFont, Brushes.Black, 465, cellFont.GetHeight, sf, True)
                        Else
                            ' In the *IFS layout, the object stays at 165, the to-directory moves
                            ' to 325 and the from-directory to 465, which closes the first line.
                            ' The description then follows on a second line at 465.
                            doc.Add(2)
                            If IsDBNull(row("APTFOBJ")) = False Then doc.Add(row("APTFOBJ"), cellFont, Brushes.Black, 165, cellFont.GetHeight, sf, False)
                            If IsDBNull(row("APTFTODIR")) = False Then doc.Add(row("APTFTODIR"), cellFont, Brushes.Black, 325, cellFont.GetHeight, sf, False)
                            If IsDBNull(row("APTFRMDIR")) = False Then doc.Add(row("APTFRMDIR"), cellFont, Brushes.Black, 465, cellFont.GetHeight, sf, True)
                            doc.Add(2)
                            If IsDBNull(row("APTFDESC")) = False Then doc.Add(row("APTFDESC"), cellFont, Brushes.Black, 465, cellFont.GetHeight, sf, True)
                        End If

                    Next
                End If


            End If
            If printTracking = True Then
                ' The tracking table is fetched with the original prbnbr, not the APRBNBR used for
                ' parts. Rows are also filtered against prbnbr in the loop.
                Dim tracking As DataTable = GetTrackInfo(prbnbr)
                ' Headers use col1, col2 and col6 to col9, and data rows use the matching w
                ' offsets. The activity number is drawn at 10 under a header at 0, while the other
                ' columns align exactly. col3 to col5 and their w values are declared but not
                ' referenced.
                Dim col1 As Long = 0
                Dim col2 As Long = 85
                Dim col3 As Long = 250
                Dim col4 As Long = 325
                Dim col5 As Long = 400
                Dim col6 As Long = 250
                Dim col7 As Long = 325
                Dim col8 As Long = 450
                Dim col9 As Long = 500
                Dim col1w As Long = 10
                Dim col2w As Long = 85
                Dim col3w As Long = 240
                Dim col4w As Long = 325
                Dim col5w As Long = 425

                Dim col6w As Long = 250
                Dim col7w As Long = 325
                Dim col8w As Long = 450
                Dim col9w As Long = 500

                doc.Add("Call Tracking:", cellFontBold, Brushes.Black, col1, cellFontBold.GetHeight, sf, True)
                doc.Add(Pens.Gray, 0, 775, 0)
                doc.Add(15)
                doc.Add("Activity#", cellFontBold, Brushes.Black, col1, cellFontBold.GetHeight, sf, False)
                doc.Add("Activity Date/Time", cellFontBold, Brushes.Black, col2, cellFontBold.GetHeight, sf, False)
                doc.Add("Queue", cellFontBold, Brushes.Black, col6, cellFontBold.GetHeight, sf, False)
                doc.Add("Previous Queue", cellFontBold, Brushes.Black, col7, cellFontBold.GetHeight, sf, False)
                doc.Add("Dept", cellFontBold, Brushes.Black, col8, cellFontBold.GetHeight, sf, False)
                doc.Add("User", cellFontBold, Brushes.Black, col9, cellFontBold.GetHeight, sf, True)
                doc.Add(15)
                For Each tr As DataRow In tracking.Rows
                    'Prints the call tracking rows to the printout. Column headers along with column order are specified below

                    If tr("prbnbr") = prbnbr Then
                        ' Every field is passed through Trim. This assumes all six tracking
                        ' columns hold values Trim can accept for each printed row.
                        doc.Add(Trim(tr("trckcount")), cellFont, Brushes.Black, col1w, cellFont.GetHeight, sf, False)
                        doc.Add(Trim(tr("trkdate")), cellFont, Brushes.Black, col2w, cellFont.GetHeight, sf, False)
                        doc.Add(Trim(tr("trkque")), cellFont, Brushes.Black, col6w, cellFont.GetHeight, sf, False)
                        ' Only this column uses sf2. Like sf, it is a StringFormat created with
                        ' default settings.
                        doc.Add(Trim(tr("trkpq")), cellFont, Brushes.Black, col7w, cellFont.GetHeight, sf2, False)
                        doc.Add(Trim(tr("dept")), cellFont, Brushes.Black, col8w, cellFont.GetHeight, sf, False)
                        doc.Add(Trim(tr("sprname")), cellFont, Brushes.Black, col9w, cellFont.GetHeight, sf, True)
                        doc.Add(5)
                    End If

                Next

            End If

            ' The fonts are disposed only after Print returns. An exception anywhere above jumps
            ' to Catch and skips these Dispose calls.
            doc.Print(copies, False, printer, False)
            cellFont.Dispose()
            cellFontBold.Dispose()
            f10.Dispose()
            f10b.Dispose()
            headerFont.Dispose()
            headerFontbold.Dispose()

#End Region

        Catch ex As Exception


            ' Any failure while building or printing is reported to the user as the full exception
            ' text. The function then continues to Finally rather than rethrowing.
            MsgBox(ex.ToString)
        Finally
            ' This runs on both success and failure, so the export file is always removed after an
            ' attempt. Printing again requires the file to be written again. Errors while deleting
            ' are swallowed by the empty Catch.
            re.Close()
            Try
                File.Delete(String.Format("{0}\files\{1}_callprint.txt", My.Application.Info.DirectoryPath, prbnbr))
            Catch ex As Exception
            End Try

        End Try


    End Function

End Class
