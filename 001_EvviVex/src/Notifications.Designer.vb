<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Notifications
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Notifications))
        Me.ButtonSavePost = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBody = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextSubject = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboProduct = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboVersion = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioEnhance = New System.Windows.Forms.RadioButton()
        Me.RadioFix = New System.Windows.Forms.RadioButton()
        Me.ButtonAddFile = New System.Windows.Forms.Button()
        Me.ButtonApprove = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DataGridFiles = New System.Windows.Forms.DataGridView()
        Me.postID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sequence = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FileName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FileURL = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.ButtonDeleteFile = New System.Windows.Forms.Button()
        Me.CheckExtraAuthority = New System.Windows.Forms.CheckBox()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridFiles, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonSavePost
        '
        Me.ButtonSavePost.Location = New System.Drawing.Point(486, 360)
        Me.ButtonSavePost.Name = "ButtonSavePost"
        Me.ButtonSavePost.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSavePost.TabIndex = 18
        Me.ButtonSavePost.Text = "Save Post"
        Me.ButtonSavePost.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(23, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 13)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "Post Body"
        '
        'TextBody
        '
        Me.TextBody.Location = New System.Drawing.Point(87, 109)
        Me.TextBody.MaxLength = 2500
        Me.TextBody.Multiline = True
        Me.TextBody.Name = "TextBody"
        Me.TextBody.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBody.Size = New System.Drawing.Size(555, 191)
        Me.TextBody.TabIndex = 16
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(23, 86)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 13)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "Subject"
        '
        'TextSubject
        '
        Me.TextSubject.Location = New System.Drawing.Point(87, 83)
        Me.TextSubject.MaxLength = 500
        Me.TextSubject.Name = "TextSubject"
        Me.TextSubject.Size = New System.Drawing.Size(555, 20)
        Me.TextSubject.TabIndex = 14
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(23, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Product"
        '
        'ComboProduct
        '
        Me.ComboProduct.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboProduct.FormattingEnabled = True
        Me.ComboProduct.Location = New System.Drawing.Point(87, 56)
        Me.ComboProduct.Name = "ComboProduct"
        Me.ComboProduct.Size = New System.Drawing.Size(118, 21)
        Me.ComboProduct.TabIndex = 12
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(244, 59)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Version"
        '
        'ComboVersion
        '
        Me.ComboVersion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboVersion.FormattingEnabled = True
        Me.ComboVersion.Items.AddRange(New Object() {"8.1"})
        Me.ComboVersion.Location = New System.Drawing.Point(308, 56)
        Me.ComboVersion.Name = "ComboVersion"
        Me.ComboVersion.Size = New System.Drawing.Size(65, 21)
        Me.ComboVersion.TabIndex = 10
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioEnhance)
        Me.GroupBox1.Controls.Add(Me.RadioFix)
        Me.GroupBox1.Location = New System.Drawing.Point(491, 32)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(151, 43)
        Me.GroupBox1.TabIndex = 20
        Me.GroupBox1.TabStop = False
        '
        'RadioEnhance
        '
        Me.RadioEnhance.AutoSize = True
        Me.RadioEnhance.Location = New System.Drawing.Point(50, 17)
        Me.RadioEnhance.Name = "RadioEnhance"
        Me.RadioEnhance.Size = New System.Drawing.Size(91, 17)
        Me.RadioEnhance.TabIndex = 22
        Me.RadioEnhance.TabStop = True
        Me.RadioEnhance.Text = "Enhancement"
        Me.RadioEnhance.UseVisualStyleBackColor = True
        '
        'RadioFix
        '
        Me.RadioFix.AutoSize = True
        Me.RadioFix.Location = New System.Drawing.Point(6, 17)
        Me.RadioFix.Name = "RadioFix"
        Me.RadioFix.Size = New System.Drawing.Size(38, 17)
        Me.RadioFix.TabIndex = 21
        Me.RadioFix.TabStop = True
        Me.RadioFix.Text = "Fix"
        Me.RadioFix.UseVisualStyleBackColor = True
        '
        'ButtonAddFile
        '
        Me.ButtonAddFile.Location = New System.Drawing.Point(567, 360)
        Me.ButtonAddFile.Name = "ButtonAddFile"
        Me.ButtonAddFile.Size = New System.Drawing.Size(75, 23)
        Me.ButtonAddFile.TabIndex = 21
        Me.ButtonAddFile.Text = "Add File"
        Me.ButtonAddFile.UseVisualStyleBackColor = True
        '
        'ButtonApprove
        '
        Me.ButtonApprove.Location = New System.Drawing.Point(405, 360)
        Me.ButtonApprove.Name = "ButtonApprove"
        Me.ButtonApprove.Size = New System.Drawing.Size(75, 23)
        Me.ButtonApprove.TabIndex = 22
        Me.ButtonApprove.Text = "Approve Post"
        Me.ButtonApprove.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(26, 325)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(28, 13)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "Files"
        '
        'DataGridFiles
        '
        Me.DataGridFiles.AllowUserToAddRows = False
        Me.DataGridFiles.AllowUserToDeleteRows = False
        Me.DataGridFiles.AllowUserToOrderColumns = True
        Me.DataGridFiles.AllowUserToResizeRows = False
        Me.DataGridFiles.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridFiles.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.postID, Me.Sequence, Me.FileName, Me.FileURL})
        Me.DataGridFiles.Location = New System.Drawing.Point(87, 306)
        Me.DataGridFiles.Name = "DataGridFiles"
        Me.DataGridFiles.ReadOnly = True
        Me.DataGridFiles.RowHeadersVisible = False
        Me.DataGridFiles.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridFiles.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridFiles.Size = New System.Drawing.Size(312, 96)
        Me.DataGridFiles.TabIndex = 25
        '
        'postID
        '
        Me.postID.HeaderText = "prbnbr"
        Me.postID.Name = "postID"
        Me.postID.ReadOnly = True
        Me.postID.Visible = False
        '
        'Sequence
        '
        Me.Sequence.HeaderText = "Seq"
        Me.Sequence.Name = "Sequence"
        Me.Sequence.ReadOnly = True
        Me.Sequence.Width = 50
        '
        'FileName
        '
        Me.FileName.HeaderText = "File Name"
        Me.FileName.Name = "FileName"
        Me.FileName.ReadOnly = True
        '
        'FileURL
        '
        Me.FileURL.HeaderText = "URL"
        Me.FileURL.LinkBehavior = System.Windows.Forms.LinkBehavior.AlwaysUnderline
        Me.FileURL.Name = "FileURL"
        Me.FileURL.ReadOnly = True
        Me.FileURL.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.FileURL.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'ButtonDeleteFile
        '
        Me.ButtonDeleteFile.Location = New System.Drawing.Point(567, 389)
        Me.ButtonDeleteFile.Name = "ButtonDeleteFile"
        Me.ButtonDeleteFile.Size = New System.Drawing.Size(75, 23)
        Me.ButtonDeleteFile.TabIndex = 26
        Me.ButtonDeleteFile.Text = "Delete File"
        Me.ButtonDeleteFile.UseVisualStyleBackColor = True
        '
        'CheckExtraAuthority
        '
        Me.CheckExtraAuthority.AutoSize = True
        Me.CheckExtraAuthority.Location = New System.Drawing.Point(491, 9)
        Me.CheckExtraAuthority.Name = "CheckExtraAuthority"
        Me.CheckExtraAuthority.Size = New System.Drawing.Size(139, 17)
        Me.CheckExtraAuthority.TabIndex = 27
        Me.CheckExtraAuthority.Text = "Requires Extra Authority"
        Me.CheckExtraAuthority.UseVisualStyleBackColor = True
        '
        'Notifications
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(665, 414)
        Me.Controls.Add(Me.CheckExtraAuthority)
        Me.Controls.Add(Me.ButtonDeleteFile)
        Me.Controls.Add(Me.DataGridFiles)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ButtonApprove)
        Me.Controls.Add(Me.ButtonAddFile)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ButtonSavePost)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBody)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextSubject)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboProduct)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboVersion)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Notifications"
        Me.Text = "PULSE"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DataGridFiles, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonSavePost As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBody As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextSubject As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboProduct As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboVersion As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioEnhance As System.Windows.Forms.RadioButton
    Friend WithEvents RadioFix As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonAddFile As System.Windows.Forms.Button
    Friend WithEvents ButtonApprove As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DataGridFiles As System.Windows.Forms.DataGridView
    Friend WithEvents postID As DataGridViewTextBoxColumn
    Friend WithEvents Sequence As DataGridViewTextBoxColumn
    Friend WithEvents FileName As DataGridViewTextBoxColumn
    Friend WithEvents FileURL As DataGridViewLinkColumn
    Friend WithEvents ButtonDeleteFile As Button
    Friend WithEvents CheckExtraAuthority As CheckBox
End Class
