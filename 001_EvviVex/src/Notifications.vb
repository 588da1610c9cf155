''' <summary>
''' A dialog for writing a product notification linked to a problem number (PRBNBR), then saving or
''' approving it through helper and managing the files attached to that number. Callers set the
''' write-only properties and PRBNBR/MsgboardTopic before the form loads, because Load reads them
''' through resetInterface and setDefaultValues. Those either prefill the fields from the properties
''' or reload an existing post. Save and Approve both validate with canSave, pass the fields to
''' helper.saveNotification, split its comma-separated reply, keep the returned topic id and set
''' DialogResult. With ReleaseQueue set and savePost not yet run, closing the form saves without
''' prompts or validation.
''' </summary>
Public Class Notifications

    Private helper As New helper
    ''' <summary>
    ''' Bound to ComboProduct. Its columns and the prodid key are defined in Load before helper
    ''' fills it.
    ''' </summary>
    Private prods As New DataTable

    Private _product As String
    Private _version As String
    Private _subject As String
    ''' <summary>
    ''' "F" selects the Fix radio in setDefaultValues; any other value selects Enhance.
    ''' </summary>
    Private _EorF As String
    ''' <summary>
    ''' Held as a string and converted with CLng when fetching or saving. A successful save or
    ''' approval replaces it with the topic id the server returns.
    ''' </summary>
    Private _msgboardTopic As String
    Private _prbnbr As Long
    Private _approval As Boolean


    Public WriteOnly Property Approval As Boolean
        Set(value As Boolean)
            _approval = value
        End Set
    End Property
    ''' <summary>
    ''' Becomes True only after a successful approval. Plain saves also return DialogResult.OK, so
    ''' callers use this flag to tell the two apart.
    ''' </summary>
    Private _isApproved As Boolean = False
    Public ReadOnly Property isApproved As Boolean
        Get
            Return _isApproved
        End Get
    End Property


    ''' <summary>
    ''' Set when setDefaultValues loaded a stored post. It is passed as the last saveNotification
    ''' argument by savePost only.
    ''' </summary>
    Private _recall As Boolean = False


    Public WriteOnly Property Product As String
        Set(value As String)
            _product = value
        End Set
    End Property
    Public WriteOnly Property Subject As String
        Set(value As String)
            _subject = value
        End Set
    End Property
    Public WriteOnly Property Version As String
        Set(value As String)
            _version = value
        End Set
    End Property
    Public WriteOnly Property EorF As String
        Set(value As String)
            _EorF = value
        End Set
    End Property

    ''' <summary>
    ''' When True, FormClosing triggers a silent save.
    ''' </summary>
    Private _rlsQueue As Boolean = False
    Public WriteOnly Property ReleaseQueue As Boolean
        Set(value As Boolean)
            _rlsQueue = value
        End Set
    End Property

    Public Property MsgboardTopic As String
        Get
            Return _msgboardTopic
        End Get
        Set(value As String)
            _msgboardTopic = value
        End Set
    End Property
    Public Property PRBNBR As Long
        Get
            Return _prbnbr
        End Get
        Set(value As Long)
            _prbnbr = value
        End Set
    End Property
    ''' <summary>
    ''' Set at the start of savePost, before validation, so any save attempt stops the close-time
    ''' auto-save.
    ''' </summary>
    Private _postSave As Boolean = False
    ''' <summary>
    ''' Set only by FormClosing. It bypasses every canSave check and suppresses the result message
    ''' boxes.
    ''' </summary>
    Private _overrideSave As Boolean = False

    Private Sub ButtonSavePost_Click(sender As Object, e As EventArgs) Handles ButtonSavePost.Click
        savePost()
    End Sub

    Private Sub Notifications_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try

            ButtonAddFile.Enabled = True
            ' The approve button appears only if Approval was set to True before the form loaded.
            ButtonApprove.Visible = _approval

            prods.Columns.Add("prodid", GetType(String))
            prods.Columns.Add("desc", GetType(String))
            prods.Columns.Add("board", GetType(String))
            Dim dc(0) As DataColumn

            dc(0) = prods.Columns("prodid")
            prods.PrimaryKey = dc

        Catch ex As Exception

        End Try

        ' Runs after the table schema exists, because getProducts fills and binds that keyed
        ' table.
        resetInterface()


        ' The theme is applied last, after the controls are filled.
        If My.Settings.theme = "dark" Then
            setTheme()
        End If

    End Sub
    Private Sub resetInterface()
        getProducts()
        getFiles()

        ' The fields are cleared first, then setDefaultValues refills them from the properties or
        ' from a stored post.
        TextSubject.Text = ""
        TextBody.Text = ""
        ComboProduct.SelectedIndex = -1

        RadioEnhance.Checked = True

        setDefaultValues()
    End Sub

    Private Sub getProducts()
        ' helper receives the keyed table and its return value replaces prods.
        prods = helper.getNotificationProds(prods)

        ComboProduct.DataSource = prods
        ComboProduct.DisplayMember = "desc"
        ' SelectedValue is the board column, not prodid. Both _product and the saved product value
        ' therefore refer to board.
        ComboProduct.ValueMember = "board"
    End Sub

    Private Sub ButtonClearPost_Click(sender As Object, e As EventArgs)
        resetInterface()
    End Sub

    Private Sub setDefaultValues()

        ' Decides whether fields come from the caller's properties or from the stored post for
        ' PRBNBR.
        Dim exists As Boolean = helper.postExists(PRBNBR)

        If exists = False Then
            ' The version combo always shows its first entry. Saves send the fixed string "8.1"
            ' regardless.
            ComboVersion.SelectedIndex = 0
            TextSubject.Text = _subject
            ComboProduct.SelectedValue = _product
            If _EorF = "F" Then
                RadioFix.Checked = True
            Else
                RadioEnhance.Checked = True
            End If
        Else

            Dim post As String

            ' Fetches by topic id when one is known, otherwise by PRBNBR.
            If _msgboardTopic <> 0 Then
                post = helper.getNotification(CLng(_msgboardTopic))
            Else
                post = helper.getNotification(PRBNBR)
            End If
            Dim postArray As String()
            ' Uses subject (0), message (2), type (4) and the board value at index 8; only a type
            ' of exactly "FIX" selects the Fix radio.
            postArray = post.Split(";")
            'subject(0);version(1);message(2);datetime(3);type(4);pulse(5);prid(6);hasfiles(7)
            ComboVersion.SelectedIndex = 0
            TextSubject.Text = postArray(0)
            TextBody.Text = postArray(2)
            Dim et As String
            et = postArray(4)
            ComboProduct.SelectedValue = postArray(8)
            If et = "FIX" Then
                RadioFix.Checked = True
            Else
                RadioEnhance.Checked = True
            End If
            ' The window title shows the topic id of the reloaded post.
            Me.Text = "PULSE - " & _msgboardTopic
            _recall = True

        End If
    End Sub

    ''' <summary>
    ''' Checks body, subject, product and version in that order. The first failure shows its error
    ''' and returns False. Under _overrideSave it returns True without checking.
    ''' </summary>
    Private Function canSave() As Boolean
        If _overrideSave = False Then
            If TextBody.Text.Trim = "" Then
                MessageBox.Show("Notification text required", "Notification Text Requried", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If
            If TextSubject.Text.Trim = "" Then
                MessageBox.Show("Notification subject required", "Notification Subject Requried", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If
            If ComboProduct.SelectedIndex = -1 Then
                MessageBox.Show("Notification product required", "Notification Product Requried", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If
            If ComboVersion.SelectedIndex = -1 Then
                MessageBox.Show("Notification Version required", "Notification Version Requried", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If
        End If
        Return True

    End Function

    Private Sub ButtonApprove_Click(sender As Object, e As EventArgs) Handles ButtonApprove.Click

        If canSave() = False Then
            Exit Sub
        End If

        Dim EorF As String
        If RadioEnhance.Checked Then
            EorF = "E"
        Else
            EorF = "F"
        End If

        Dim version As String
        version = "8.1"

        Dim s As String

        ' The eighth argument is True to mark approval, and recall is always False here.
        s = helper.saveNotification(TextSubject.Text, CStr(ComboProduct.SelectedValue), TextBody.Text, EorF, version, PRBNBR, CLng(_msgboardTopic), True, False)

        Dim output As String()

        ' The reply looks like "Success,<topic id>". Any other first field leaves the form open
        ' without a message.
        output = s.Split(",")

        If output(0) = "Success" Then

            _msgboardTopic = output(1)

            MessageBox.Show("Notification has been Approved.", "Notification Approved", MessageBoxButtons.OK, MessageBoxIcon.Information)
            _isApproved = True
            ' Setting DialogResult closes a modally shown form.
            DialogResult = DialogResult.OK

        End If


    End Sub

    Private Sub ButtonAddFile_Click(sender As Object, e As EventArgs) Handles ButtonAddFile.Click

        ' Each selected file is uploaded under PRBNBR along with helper.fileURL for it. The grid
        ' is reloaded afterwards, even if the dialog was cancelled.
        Dim ofd As OpenFileDialog = New OpenFileDialog
        With ofd

            .Multiselect = True

            If .ShowDialog() = DialogResult.OK Then
                For Each selectedFile As String In .FileNames
                    helper.uploadFiles(PRBNBR, selectedFile, CStr(helper.fileURL(selectedFile)))
                Next
            End If
        End With

        getFiles()

    End Sub

    Private Sub getFiles()

        ' The grid is rebuilt from scratch. If helper returns Nothing, it stays empty.
        DataGridFiles.Rows.Clear()

        Dim files As String()

        files = helper.getFiles(PRBNBR)

        If IsNothing(files) = False Then
            For Each line As String In files
                'prbnbr(0);sequence(1);file(2);url(3)
                Dim array As String()
                array = line.Split(";")
                Dim post As Long
                post = CLng(array(0))
                Dim seq As Long
                seq = CLng(array(1))
                Dim file As String
                file = array(2)
                Dim url As String
                url = array(3)

                DataGridFiles.Rows.Add(post, seq, file, url)

            Next
        End If

    End Sub

    Private Sub DataGridFiles_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridFiles.CellContentClick
        ' Column 3 holds the URL. Process.Start opens it with the system's default handler.
        If e.ColumnIndex = 3 Then
            Dim url As String
            url = DataGridFiles.Rows(e.RowIndex).Cells(e.ColumnIndex).Value
            System.Diagnostics.Process.Start(url)
        End If

    End Sub

    Private Sub ButtonDeleteFile_Click(sender As Object, e As EventArgs) Handles ButtonDeleteFile.Click

        ' Deletes only when exactly one row is selected, identifying the file by its postID and
        ' Sequence cells.
        If DataGridFiles.SelectedRows.Count = 1 Then
            Dim prb As Long
            prb = DataGridFiles.SelectedRows(0).Cells("postID").Value
            Dim seq As Long
            seq = DataGridFiles.SelectedRows(0).Cells("Sequence").Value

            helper.deleteFile(prb, seq)
            getFiles()
        End If


    End Sub


    Private Sub savePost()

        ' Set before validation, so even a rejected attempt counts as saved for FormClosing.
        _postSave = True
        If canSave() = False Then
            Exit Sub
        End If

        Dim EorF As String
        If RadioEnhance.Checked Then
            EorF = "E"
        Else
            EorF = "F"
        End If

        Dim version As String
        version = "8.1"

        Dim s As String
        'post the thing
        s = helper.saveNotification(TextSubject.Text, CStr(ComboProduct.SelectedValue), TextBody.Text, EorF, version, PRBNBR, CLng(_msgboardTopic), False, _recall)

        Dim output As String()

        output = s.Split(",")

        If output(0) = "Success" Then

            _msgboardTopic = output(1)

            ' Under override no message is shown. A failed save still sets DialogResult.OK, so the
            ' close goes ahead.
            If _overrideSave = False Then
                MessageBox.Show("Notification has been added to the system.", "Notification Added", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            DialogResult = DialogResult.OK
        Else
            If _overrideSave = False Then
                MessageBox.Show("Notification was not added to the system.", "Notification Not Added", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                DialogResult = DialogResult.OK
            End If
        End If

    End Sub


    Private Sub setTheme()
        Dim h As New helper
        Dim colors As String()
        colors = h.getThemeColors("dark")
        ' The background is a fixed color. The foreground is the named color in the fourth entry
        ' of the dark theme colors.
        Dim themeBack As Color = Color.FromArgb(37, 37, 38)

        Dim themeFore As Color = Color.FromName(colors(3))
        Me.BackColor = themeBack

        ' Every top-level control gets the theme colors. Children of GroupBox controls are
        ' recolored too, but deeper nesting is not.
        For Each control As Control In Controls
            control.BackColor = themeBack
            control.ForeColor = themeFore
            For Each subControl As Control In control.Controls
                If control.GetType() Is GetType(GroupBox) Then
                    For Each con As Control In control.Controls
                        con.BackColor = themeBack
                        con.ForeColor = themeFore
                    Next
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' With ReleaseQueue set and no earlier save attempt, closing saves the current fields through
    ''' savePost with validation and messages off.
    ''' </summary>
    Private Sub Notifications_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If _postSave = False Then
            If _rlsQueue = True Then
                _overrideSave = True
                savePost()
            End If
        End If
    End Sub
End Class
