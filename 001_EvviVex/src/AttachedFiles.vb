' Lists the documents stored as blobs in the cmsdocs table for one customer number and problem
' number, and lets the user add, delete, open, copy, paste and publish them to a message board.
' cusnum and prbnbr must be set before the form loads, because Load calls GetFileList unless
' isNewCall is true, and every query filters on them. Uploads come from the file dialog, drag and
' drop (including Outlook attachments saved to the temp folder) or the clipboard, and all pass
' through AddFiles or helper.UploadFile before the list is reloaded. Opening, copying and
' publishing first write the blob into the files folder beside the program through GetFile, with
' ResolveFilePath keeping each name inside that folder.
Imports System.Data.OleDb
Imports System.Runtime.InteropServices
Imports MySql.Data.MySqlClient
Imports Microsoft.Office.Interop
Imports System.Net
Imports System.IO.Compression
Imports System.Web
Imports System.IO

Public Class AttachedFiles
    Dim err As New ErrorWriter
    Dim gd As New GetData
    Public cusnum As Integer
    Public prbnbr As Integer
    ''' <summary>
    ''' Folder for files read back from the database. Load creates it, GetFile writes into it, and
    ''' ResolveFilePath rejects any name that would resolve outside it.
    ''' </summary>
    Dim outpath As String = String.Format("{0}\files", My.Application.Info.DirectoryPath)
    Dim msgBoardPostPath As String = "http://updates.example/cmsscripts/"
    Dim cpypath As String
    ''' <summary>
    ''' Set for the whole of GetFile and reset in its Finally, so the Open button and a double click
    ''' do nothing while a file is being written or started.
    ''' </summary>
    Dim isOpening As Boolean = False
    ''' <summary>
    ''' Callers read this through fileCount. FormClosing stores only 0 or 1, while the Close button
    ''' stores the full row count, so treat a nonzero value as "rows exist" rather than as a count.
    ''' </summary>
    Public _fCount As Integer
    Private _isNewCall As Boolean = False
    ''' <summary>
    ''' Zero means no board post exists yet. ButtonMessageBoard then creates one and stores the ID
    ''' it parses, so later clicks reuse the same post.
    ''' </summary>
    Private _msgBoardPostID As Long
    ''' <summary>
    ''' Passed as the post text to helper.updateMessageBoard when a post is created.
    ''' </summary>
    Private _callAbstract As String

    Private helper As New helper

    ReadOnly Property fileCount() As Integer
        Get
            Return _fCount
        End Get
    End Property

    WriteOnly Property isNewCall As Boolean
        Set(ByVal value As Boolean)
            _isNewCall = value
        End Set
    End Property

    Property msgBoardPostID As Long
        Set(ByVal value As Long)
            _msgBoardPostID = value
        End Set
        Get
            Return _msgBoardPostID
        End Get
    End Property

    WriteOnly Property callAbstract As String
        Set(value As String)
            _callAbstract = value
        End Set
    End Property
    ''' <summary>
    ''' Reduces the result to a flag: 1 when the list still holds any row, otherwise 0.
    ''' </summary>
    Private Sub AttachedFiles_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If ListViewDocs.Items.Count > 0 Then
            _fCount = 1

        Else
            _fCount = 0
        End If
    End Sub
    ''' <summary>
    ''' The theme is applied only when the saved setting is exactly "dark"; otherwise the designer
    ''' colours remain.
    ''' </summary>
    Private Sub AttachedFiles_Load(sender As Object, e As EventArgs) Handles Me.Load
        If _isNewCall = False Then GetFileList()
        If Not System.IO.Directory.Exists(outpath) Then
            System.IO.Directory.CreateDirectory(outpath)
        End If
        If My.Settings.theme = "dark" Then setTheme()

    End Sub

    Private Sub ButtonAdd_Click(sender As Object, e As EventArgs) Handles ButtonAdd.Click
        ' *********************************************************************************
        ' This is the section that is executed when the Add File button is clicked
        ' *********************************************************************************
        Dim openfiledialog As New OpenFileDialog()

        With openfiledialog
            .Multiselect = True
            ' The FileName test skips the upload when the dialog returns OK with no file chosen.
            ' The full FileNames array is passed, so a multi-selection uploads every file.
            If .ShowDialog() = DialogResult.OK And .FileName <> Nothing Then
                AddFiles(openfiledialog.FileNames)
            End If
        End With
    End Sub

    Private Sub ButtonClose_Click(sender As Object, e As EventArgs) Handles ButtonClose.Click
        ' *********************************************************************************
        ' This sub handles the Close button
        ' *********************************************************************************
        _fCount = ListViewDocs.Items.Count
        ' Disposing right after setting DialogResult ends the dialog; _fCount is stored first so
        ' it is already set when the caller reads it.
        DialogResult = Windows.Forms.DialogResult.OK

        Me.Dispose()
        Return
    End Sub

    Private Sub ButtonDelete_Click(sender As Object, e As EventArgs) Handles ButtonDelete.Click
        ' *********************************************************************************
        ' This sub handles the delete button
        ' *********************************************************************************

        If ListViewDocs.SelectedItems.Count = 1 Then
            ' Column 1 holds the file name and column 0 the sequence, as laid out by GetFileList.
            ' The sequence text is converted implicitly to Integer.
            Dim filename As String = ListViewDocs.FocusedItem.SubItems(1).Text
            Dim sequence As Integer = ListViewDocs.FocusedItem.SubItems(0).Text
            DeleteFile(filename, sequence)
        End If
    End Sub

    Private Sub ButtonMessageBoard_Click(sender As Object, e As EventArgs) Handles ButtonMessageBoard.Click
        Dim conn As New OleDbConnection(Parms.constr)
        Try
            Dim failList As String = Nothing
            Dim recnbr As Integer = 0
            ' A post is created only on the first publish. helper.updateMessageBoard answers with
            ' a comma-separated status string.
            If _msgBoardPostID = 0 Then
                Dim m_result As String = helper.updateMessageBoard(prbnbr, _callAbstract, cusnum, 0)
                ' No board for the product: it is picked for the product, then the post is made.
                If m_result = "Failed,8" Then
                    ' The product is taken from the first CALLHIST row for this problem.
                    ' Cancelling the category dialog returns before anything is marked; the
                    ' Finally still closes the unopened connection.
                    Dim dt As New Data.CALLHISTDataTable
                    Dim ta As New DataTableAdapters.CALLHISTTableAdapter
                    ta.Fill_Prbnbr(dt, prbnbr)
                    Dim cats As New msgBoardCats
                    cats.CMSProduct = dt(0).PRODUCT
                    If cats.ShowDialog() <> DialogResult.OK Then Return
                    m_result = helper.updateMessageBoard(prbnbr, _callAbstract, cusnum, 0)
                End If
                ' The text after the first comma is converted to Long and kept as the post ID. A
                ' reply with no comma throws here and is trapped below.
                Dim m_results() As String = m_result.Split(",")
                Dim result As String = m_results(0)
                _msgBoardPostID = m_results(1)
            End If
            conn.Open()
            helper.Uasetlibl(conn)
            ' First pass: each checked row gets cdcomnt = '1', the same flag GetFileList reads to
            ' re-check rows, so the selection is persisted before any upload.
            For Each itm As ListViewItem In ListViewDocs.Items
                If itm.Checked Then
                    Dim seq As Integer = itm.SubItems(0).Text

                    Dim sql As String = String.Format("update cmsdocs set cdcomnt = '1' where cdcno = {0} and cdprob = {1} and cdseq = {2}", cusnum, prbnbr, seq)
                    Dim cmd As New OleDbCommand(sql, conn)
                    cmd.Prepare()

                    cmd.ExecuteNonQuery()
                End If
            Next


            ' Second pass: each checked file is written locally and sent. A name that would escape
            ' outpath is listed as failed and skipped without reading its blob.
            For Each itm As ListViewItem In ListViewDocs.Items
                If itm.Checked Then

                    Dim seq As Integer = itm.SubItems(0).Text
                    Dim filename As String = itm.SubItems(1).Text

                    Dim localPath As String = ResolveFilePath(outpath, filename)
                    If localPath Is Nothing Then
                        If IsNothing(failList) Then
                            failList = filename
                        Else
                            failList &= "," & filename
                        End If
                        Continue For
                    End If

                    ' copy = True writes the blob to outpath without opening it, so the upload
                    ' reads the current stored bytes.
                    GetFile(filename, seq, True)
                    filename = localPath
                    If sendMsgBoardDocs(msgBoardPostID, prbnbr, cusnum, filename) <> "Success" Then
                        If IsNothing(failList) Then
                            failList = filename
                        Else
                            failList &= "," & filename
                        End If
                    End If
                End If
            Next
            ' failList is comma-separated. For the message, commas become line breaks, e.g.
            ' "a.pdf,b.doc" is shown on two lines.
            If IsNothing(failList) = True Then
                MessageBox.Show("Call files set for message board update.", "Call Files updated", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Else
                Dim errlist As String = failList.Replace(",", vbCrLf)
                MessageBox.Show("The below file did not get updated." & vbCrLf & errlist, "Call Files update failed", MessageBoxButtons.OK, MessageBoxIcon.Error)

            End If

        Catch ex As Exception
            err.Trap(ex, "setMsgboardStatus")
        Finally
            conn.Close()

        End Try

    End Sub

    Private Sub ButtonOpen_Click(sender As Object, e As EventArgs) Handles ButtonOpen.Click
        ' *********************************************************************************
        ' This sub handles the open button
        ' *********************************************************************************

        Try
            ' The same guard and lookup as the double-click handler. Any exception is swallowed
            ' without a message.
            If Not isOpening Then
                If ListViewDocs.SelectedIndices.Count = 1 Then

                    Dim filename As String = ListViewDocs.FocusedItem.SubItems(1).Text
                    Dim sequence As Integer = ListViewDocs.FocusedItem.SubItems(0).Text

                    GetFile(filename, sequence)
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub ListViewDocs_DoubleClick(sender As Object, e As EventArgs) Handles ListViewDocs.DoubleClick
        ' *********************************************************************************
        ' This sub handles the double click event
        ' *********************************************************************************

        Try
            If Not isOpening Then
                If ListViewDocs.SelectedIndices.Count = 1 Then

                    Dim filename As String = ListViewDocs.FocusedItem.SubItems(1).Text
                    Dim sequence As Integer = ListViewDocs.FocusedItem.SubItems(0).Text

                    GetFile(filename, sequence)
                End If
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub ListViewDocs_DragDrop(sender As Object, e As DragEventArgs) Handles ListViewDocs.DragDrop
        ' *********************************************************************************
        ' This sub adds a file to the call for every document that is dropped into the path
        ' *********************************************************************************
        Try

            Dim posted As New ListViewItem
            Dim retryCount As Long = 3

            ' Builds "name-size" entries joined by commas from the rows, with underscores turned
            ' back into spaces. For example, "my_report.pdf" shown as "12 KB" becomes "my
            ' report.pdf-12 KB".
            Dim existingFiles As String = Nothing
            Dim files() As String
            Dim filepath As String = Nothing
            For Each itm As ListViewItem In ListViewDocs.Items
                If IsNothing(existingFiles) Then
                    existingFiles = String.Format("{0}-{1}", itm.SubItems(1).Text.Replace("_", " "), itm.SubItems(2).Text)
                Else
                    existingFiles = String.Format("{0},{1}", existingFiles, String.Format("{0}-{1}", itm.SubItems(1).Text.Replace("_", " "), itm.SubItems(2).Text))
                End If
            Next


            Try

                Dim ol As Outlook.Application
                ' Attaches to a running Outlook. If none is running this throws, the inner Catch
                ' shows the error, and the code falls back to the plain file-drop data below.
                ol = GetObject(, "Outlook.Application")
                ' This format is present when mail content is dragged from Outlook. The
                ' attachments are then taken from every mail currently selected in Outlook, not
                ' from the dropped data itself.
                If e.Data.GetDataPresent("FileGroupDescriptor") Then
                    Dim att As New List(Of String)
                    For Each em As Outlook.MailItem In ol.ActiveExplorer().Selection
                        Dim attachments As Long = em.Attachments.Count

                        ' The Outlook Attachments collection is 1-based, hence 1 To Count.
                        For f As Integer = 1 To attachments
' Retry target. retryCount starts at 3, so the retry runs at most once: after the increment to 4, a
' second failure skips this attachment without saving it.
RetryAttachment:
                            Dim filename As String = em.Attachments(f).FileName
                            Dim filesize As Long = em.Attachments(f).Size
                            Dim ispresent As Boolean = False

                            If Not IsNothing(existingFiles) Then
                                Dim filesarray() As String = existingFiles.Split(",")
                                For Each flist In filesarray
                                    ' Splits at the last hyphen so names containing hyphens stay
                                    ' whole: "a-b.pdf-12 KB" gives "a-b.pdf" and "12 KB".
                                    Dim fl As String = flist.Substring(0, flist.LastIndexOf("-"))
                                    Dim fs As String = flist.Substring(flist.LastIndexOf("-") + 1)
                                    If filename = fl Then
                                        ' The byte size is formatted the same way GetFileList
                                        ' formats cdsize, e.g. 12,345 bytes gives "12 KB". An
                                        ' attachment counts as already present only when both name
                                        ' and rounded size match a row.
                                        If String.Format("{0} KB", FormatNumber(filesize / 1000, 0)) = fs Then
                                            ispresent = True
                                            Exit For
                                        End If
                                    End If
                                Next
                            End If
                            If ispresent = True Then Continue For
                            Try

                                ' Each attachment is saved in the temp folder under its own name,
                                ' and that path is what gets uploaded.
                                filepath = String.Format("{0}\{1}", My.Computer.FileSystem.SpecialDirectories.Temp, filename)
                                em.Attachments(f).SaveAsFile(filepath)
                                att.Add(filepath)
                            Catch ex As Exception
                                ' On a save failure, temp files starting with the attachment's
                                ' base name are deleted before jumping back to retry.
                                If retryCount <= 3 Then
                                    Try
                                        Dim di As New IO.DirectoryInfo(My.Computer.FileSystem.SpecialDirectories.Temp)
                                        Dim aryFi As IO.FileInfo() = di.GetFiles(IO.Path.GetFileNameWithoutExtension(filepath) & "*", System.IO.SearchOption.TopDirectoryOnly)
                                        Dim fi As IO.FileInfo
                                        For Each fi In aryFi
                                            File.Delete(fi.FullName)
                                        Next
                                    Catch aex As Exception

                                    End Try


                                    retryCount += 1
                                    GoTo RetryAttachment
                                End If

                            End Try

                            ' Refreshed after each attachment, so files ends up holding every
                            ' saved path.
                            If att.Count <> 0 Then
                                files = att.ToArray
                            End If
                        Next
                    Next
                End If

            Catch ex As Exception
                MsgBox(ex.ToString)
            End Try

            ' When nothing was taken from Outlook, the ordinary dropped paths are used instead.
            ' With neither present, nothing is uploaded.
            If IsNothing(files) = True Then
                files = e.Data.GetData(DataFormats.FileDrop)
            End If
            If IsNothing(files) = True Then Exit Sub
            AddFiles(files)
        Catch ex As Exception
            err.Trap(ex, "DragDropFiles")
        End Try
    End Sub

    Private Sub ListViewDocs_DragEnter(sender As Object, e As DragEventArgs) Handles ListViewDocs.DragEnter
        'This is needed to allow dragging to the listview
        e.Effect = DragDropEffects.Copy
    End Sub

    ''' <summary>
    ''' Writes the blob into outpath without opening it, puts that path on the clipboard as a
    ''' file-drop list, then closes the form so the file can be pasted into another call.
    ''' </summary>
    Private Sub CopyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyToolStripMenuItem.Click
        ' *********************************************************************************
        ' This sub allows for copying of an attached document to another call
        ' *********************************************************************************
        If ListViewDocs.SelectedIndices.Count = 1 Then
            Dim filename As String = ListViewDocs.FocusedItem.SubItems(1).Text

            Dim sequence As Integer = ListViewDocs.FocusedItem.SubItems(0).Text

            GetFile(filename, sequence, True)


            CopyFile(String.Format("{0}\{1}", outpath, filename))
            Close()
        End If

    End Sub

    Private Sub PasteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PasteToolStripMenuItem.Click
        ' *********************************************************************************
        ' this sub allows for copying of an attached document to another call
        ' *********************************************************************************

        PasteFile()

    End Sub

    Private Sub AddFiles(filenames() As String)
        ' *********************************************************************************
        ' this sub adds a file to the call
        ' *********************************************************************************

        Try

            For Each filename As String In filenames

                Dim fname As String = Path.GetFileName(filename)
                ' A leading "~" is removed by renaming the file on disk, e.g. "~draft.docx"
                ' becomes "draft.docx". If the rename throws, the Catch ends the loop and the
                ' remaining files are not uploaded.
                If fname.StartsWith("~") Then
                    Dim directory As String = Path.GetDirectoryName(filename)
                    Dim newFileName As String = String.Format("{0}\{1}", directory, fname.Substring(1, fname.Length - 1))
                    My.Computer.FileSystem.RenameFile(filename, Path.GetFileName(newFileName))
                    filename = newFileName
                End If

                ' An empty result means success; any other text is shown as the error. The list is
                ' reloaded after each success and once more after the loop.
                Dim result As String = helper.UploadFile(filename, prbnbr, cusnum)
                If result = "" Then
                    GetFileList()
                Else
                    MessageBox.Show(result, "File Upload Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Next filename


            GetFileList()

        Catch ex As Exception
            err.Trap(ex, "AddFile")
        End Try
    End Sub

    Private Sub DeleteFile(filename As String, sequence As Integer)
        ' *********************************************************************************
        ' This sub deletes a file attachment for a call
        ' *********************************************************************************

        Dim conn As New OleDbConnection(Parms.constr)
        Try


            conn.Open()
            helper.Uasetlibl(conn)
            ' Only the file name is bound as a parameter; the numbers are formatted into the text.
            ' Math.Max gives the parameter a length of at least 1 even for an empty name.
            Dim sql As String = String.Format("delete from cmsdocs where cdprob = {0} and cdfname = ? and cdseq = {1}", prbnbr, sequence)
            Dim cmd As New OleDbCommand(sql, conn)
            cmd.Parameters.Add("cdfname", OleDbType.VarChar, Math.Max(Len(filename), 1)).Value = filename
            cmd.Prepare()
            cmd.ExecuteNonQuery()
            cmd.Dispose()

            conn.Close()

            ' Reloading the list removes the deleted row from the view.
            GetFileList()


        Catch ex As Exception
            err.Trap(ex, "DeleteFile")
        Finally

            conn.Close()

        End Try
    End Sub

    Private Sub GetFile(filename As String, sequence As Integer, Optional copy As Boolean = False)
        ' *********************************************************************************
        ' this sub gets the specified file and opens it
        ' *********************************************************************************

        isOpening = True

        Dim ftpfile As String = String.Format("/tmp/{0}", filename)
        Dim conn As New OleDbConnection(Parms.constr)
        Try

            ' The row is matched on customer, problem, file name and sequence, so identically
            ' named files with different sequences stay distinct.
            Dim sql = String.Format("select cdfile from cmsdocs where cdcno = {0} and cdprob ={1} and cdfname = ? and cdseq = {2}", cusnum, prbnbr, sequence)

            Dim cmd As New System.Data.OleDb.OleDbCommand
            cmd.Connection = conn
            conn.Open()
            helper.Uasetlibl(conn)
            cmd.CommandText = sql
            cmd.Parameters.Add("cdfname", OleDbType.VarChar, Math.Max(Len(filename), 1)).Value = filename
            cmd.Prepare()


            ' The bytes are written under outpath, the "files" folder beside the program. The check
            ' runs before ExecuteScalar, so a rejected name never reads the stored blob.
            Dim fileToSave As String = ResolveFilePath(outpath, filename)
            If fileToSave Is Nothing Then
                Throw New ArgumentException(String.Format("Invalid file name: {0}", filename))
            End If

            ' The single cdfile column is cast to a byte array. WriteAllBytes replaces any file
            ' already at that path.
            Dim bytes() As Byte = CType(cmd.ExecuteScalar(), Byte())
            File.WriteAllBytes(fileToSave, bytes)
            ' A copy is only written out, not opened.
            If copy Then Exit Sub

            ' Starting a process on a document path opens it with the program associated with its
            ' type.
            Dim psi = New System.Diagnostics.ProcessStartInfo(fileToSave)
            psi.WindowStyle = ProcessWindowStyle.Hidden
            Dim p = New System.Diagnostics.Process()

            p.StartInfo = psi

            'Here I actually execute the process opening the corresponding file.
            p.Start()



        Catch ex As Reflection.TargetInvocationException

            ' Reflection invocation errors are trapped under their own tag, with the extra flag
            ' set, separately from other failures.
            err.Trap(ex, "reflectionError", True)


        Catch ex As Exception
            err.Trap(ex, "OpenFile")
        Finally
            conn.Close()

            ' Each deletion is wrapped on its own, so a failure on one file does not stop the
            ' other or the isOpening reset. Both names are relative to the current directory.
            Try

                If File.Exists("cmsftps.txt") Then
                    File.Delete("cmsftps.txt")
                End If


            Catch ex As Exception

            End Try

            Try

                If File.Exists("cmsftp.bat") Then
                    File.Delete("cmsftp.bat")
                End If

            Catch ex As Exception

            End Try

            isOpening = False
        End Try
    End Sub

    ''' <summary>
    ''' Returns the full path for name under baseDir, or Nothing when it would land outside. The
    ''' root gets exactly one trailing separator, so "C:\app\files" and "C:\app\files\" both become
    ''' "C:\app\files\".
    ''' </summary>
    Private Function ResolveFilePath(baseDir As String, name As String) As String
        Dim root As String = Path.GetFullPath(baseDir).TrimEnd(Path.DirectorySeparatorChar) & Path.DirectorySeparatorChar
        ' GetFullPath collapses "..": "..\x.txt" resolves to "C:\app\x.txt" and fails the prefix
        ' test. An absolute name replaces the root in Combine and also fails. The trailing
        ' separator stops a sibling such as "C:\app\files2\" from matching.
        Dim full As String = Path.GetFullPath(Path.Combine(root, name))
        If Not full.StartsWith(root, StringComparison.OrdinalIgnoreCase) Then Return Nothing
        Return full
    End Function

    Private Sub GetFileList()
        ' *********************************************************************************
        ' This sub gets the list of docs attached to this project issue
        ' when adding a call project is set to zero.  
        ' *********************************************************************************

        Dim conn As New OleDbConnection(Parms.constr)
        Try

            Dim counter As Integer = 0
            Dim sql As String = String.Format("Select * from cmsdocs where cdcno = {0} and cdprob = {1}", cusnum, prbnbr)

            Dim cmd As New OleDbCommand(sql, conn)
            conn.Open()
            helper.Uasetlibl(conn)
            cmd.Prepare()
            Dim reader As OleDbDataReader = cmd.ExecuteReader

            ' Clearing before reading keeps counter equal to each new item's index, so the Checked
            ' flag lands on the matching row.
            ListViewDocs.Items.Clear()
            If reader.HasRows = True Then
                While reader.Read
                    Dim list(3) As String
                    list(0) = reader.Item("cdseq")
                    list(1) = reader.Item("cdfname")
                    ' The size is shown in thousands of bytes without decimals, e.g. 12,345
                    ' becomes "12 KB". The drag-drop duplicate test depends on this same text.
                    list(2) = String.Format("{0} KB", FormatNumber(reader.Item("cdsize") / 1000, 0))

                    list(3) = reader.Item("cdts")
                    Dim lvi As New ListViewItem(list)
                    ListViewDocs.Items.Add(lvi)
                    ' Trimmed because the stored flag may carry padding. Only "1" checks the row;
                    ' the message board pass writes that value.
                    If Trim(reader.Item("cdcomnt")) = "1" Then
                        ListViewDocs.Items(counter).Checked = True
                    End If
                    counter += 1
                End While
                ListViewDocs.Refresh()
            End If
            conn.Close()
            reader.Close()

        Catch ex As Exception
            err.Trap(ex, "getfiles")
        Finally
            conn.Close()
        End Try
    End Sub

    Private Sub CopyFile(filename As String)
        ' *********************************************************************************
        ' This sub copies a file to the clipboard for moving to another call
        ' *********************************************************************************

        Dim fFilename As New System.Collections.Specialized.StringCollection

        fFilename.Add(filename)
        ' Puts a single path on the clipboard in the same file-drop format that PasteFile and
        ' Explorer read.
        Clipboard.SetFileDropList(fFilename)

    End Sub

    Private Sub PasteFile()
        ' *********************************************************************************
        ' This sub pastes a file from the clipboard to another call
        ' *********************************************************************************

        Try
            Dim oARfilecol As System.Collections.Specialized.StringCollection = Nothing
            ' Retrieve the filenames from the Clipboard if it contains files and
            ' add to Array list
            If Clipboard.ContainsFileDropList Then
                oARfilecol = Clipboard.GetFileDropList()
            End If

            ' Upload the file if the Clipboard contained a single file
            If Not IsNothing(oARfilecol) AndAlso oARfilecol.Count > 0 Then
                ' Uploads only when exactly one file is on the clipboard; with several files
                ' nothing happens and no message is shown.
                If oARfilecol.Count = 1 Then
                    Dim filename As String = oARfilecol(0)

                    Dim result As String = helper.UploadFile(filename, prbnbr, cusnum)
                    If result = "" Then
                        GetFileList()
                    Else
                        MessageBox.Show(result, "File Upload Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                End If
            End If
        Catch ex As Exception
            err.Trap(ex, "PasteFile")
        End Try


    End Sub

    ''' <summary>
    ''' Shared, so the form's state is not used; all IDs come in as arguments. It returns "Success"
    ''' or "Failed,0", and the caller compares only against "Success".
    ''' </summary>
    Public Shared Function sendMsgBoardDocs(ByVal topicID As Long, ByVal prbnbr As Long, ByVal cno As Long, ByVal fileName As String)
        Try

            Using wClient As New System.Net.WebClient()
                ' First posts the file bytes, then registers the escaped file name against the
                ' topic in both the query and the body. For example, "C:\app\files\my report.pdf"
                ' is sent as "my%20report.pdf".
                wClient.UploadFile("http://updates.example/cmsscripts/upload.php", fileName)
                Dim uriString As New Uri(String.Format("http://updates.example/cmsscripts/updatedb.php?topicid={0}&filename={1}", topicID, Uri.EscapeDataString(IO.Path.GetFileName(fileName))))

                wClient.UploadString(uriString, String.Format("topicid={0}&filename={1}", topicID, Uri.EscapeDataString(Path.GetFileName(fileName))))
            End Using

            Return "Success"


        Catch ex As Exception
            Dim err As New ErrorWriter
            err.Trap(ex, "UpdateMessageBoardDocs")
            Return "Failed,0"
        End Try

    End Function

    ''' <summary>
    ''' Recolours the form, its direct controls and the children of any GroupBox. Controls nested
    ''' deeper keep their colours, and the text colour is the fourth entry returned for the dark
    ''' theme.
    ''' </summary>
    Private Sub setTheme()
        Dim helper As New helper
        Dim clrs() As String = helper.getThemeColors("dark")

        Me.BackColor = Color.FromArgb(37, 37, 38)
        For Each c As Control In Me.Controls
            c.BackColor = Color.FromArgb(37, 37, 38)
            c.ForeColor = Color.FromName(clrs(3))
            For Each cc As Control In c.Controls
                If c.GetType = GetType(GroupBox) Then
                    For Each control As Control In c.Controls
                        control.BackColor = Color.FromArgb(37, 37, 38)
                        control.ForeColor = Color.FromName(clrs(3))
                    Next
                End If
            Next
        Next
    End Sub

End Class
