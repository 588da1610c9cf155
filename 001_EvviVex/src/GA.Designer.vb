<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GA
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
        Me.GridGA = New System.Windows.Forms.DataGridView()
        Me.LabelSev = New System.Windows.Forms.Label()
        Me.NumericSev = New System.Windows.Forms.NumericUpDown()
        Me.LabelExpire = New System.Windows.Forms.Label()
        Me.NumericExpire = New System.Windows.Forms.NumericUpDown()
        Me.CheckActive = New System.Windows.Forms.CheckBox()
        Me.LabelProd = New System.Windows.Forms.Label()
        Me.ComboProd = New System.Windows.Forms.ComboBox()
        Me.LabelStart = New System.Windows.Forms.Label()
        Me.DateStart = New System.Windows.Forms.DateTimePicker()
        Me.LabelEnd = New System.Windows.Forms.Label()
        Me.DateEnd = New System.Windows.Forms.DateTimePicker()
        Me.LabelSystem = New System.Windows.Forms.Label()
        Me.TextSystem = New System.Windows.Forms.TextBox()
        Me.LabelBody = New System.Windows.Forms.Label()
        Me.TextBody = New System.Windows.Forms.TextBox()
        Me.LabelUrl = New System.Windows.Forms.Label()
        Me.TextUrl = New System.Windows.Forms.TextBox()
        Me.LabelUrlText = New System.Windows.Forms.Label()
        Me.TextUrlText = New System.Windows.Forms.TextBox()
        Me.ButtonNew = New System.Windows.Forms.Button()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.ButtonDelete = New System.Windows.Forms.Button()
        Me.ButtonStatus = New System.Windows.Forms.Button()
        Me.ButtonClose = New System.Windows.Forms.Button()
        CType(Me.GridGA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericSev, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericExpire, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridGA
        '
        Me.GridGA.AllowUserToAddRows = False
        Me.GridGA.AllowUserToDeleteRows = False
        Me.GridGA.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridGA.Location = New System.Drawing.Point(12, 12)
        Me.GridGA.MultiSelect = False
        Me.GridGA.Name = "GridGA"
        Me.GridGA.ReadOnly = True
        Me.GridGA.RowHeadersVisible = False
        Me.GridGA.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GridGA.Size = New System.Drawing.Size(760, 250)
        Me.GridGA.TabIndex = 0
        '
        'LabelSev
        '
        Me.LabelSev.AutoSize = True
        Me.LabelSev.Location = New System.Drawing.Point(12, 278)
        Me.LabelSev.Name = "LabelSev"
        Me.LabelSev.Size = New System.Drawing.Size(52, 13)
        Me.LabelSev.TabIndex = 1
        Me.LabelSev.Text = "Severity:"
        '
        'NumericSev
        '
        Me.NumericSev.Location = New System.Drawing.Point(80, 275)
        Me.NumericSev.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericSev.Name = "NumericSev"
        Me.NumericSev.Size = New System.Drawing.Size(50, 20)
        Me.NumericSev.TabIndex = 2
        '
        'LabelExpire
        '
        Me.LabelExpire.AutoSize = True
        Me.LabelExpire.Location = New System.Drawing.Point(150, 278)
        Me.LabelExpire.Name = "LabelExpire"
        Me.LabelExpire.Size = New System.Drawing.Size(79, 13)
        Me.LabelExpire.TabIndex = 3
        Me.LabelExpire.Text = "Expire (min):"
        '
        'NumericExpire
        '
        Me.NumericExpire.Location = New System.Drawing.Point(235, 275)
        Me.NumericExpire.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NumericExpire.Name = "NumericExpire"
        Me.NumericExpire.Size = New System.Drawing.Size(70, 20)
        Me.NumericExpire.TabIndex = 4
        '
        'CheckActive
        '
        Me.CheckActive.AutoSize = True
        Me.CheckActive.Location = New System.Drawing.Point(330, 277)
        Me.CheckActive.Name = "CheckActive"
        Me.CheckActive.Size = New System.Drawing.Size(56, 17)
        Me.CheckActive.TabIndex = 5
        Me.CheckActive.Text = "Active"
        Me.CheckActive.UseVisualStyleBackColor = True
        '
        'LabelProd
        '
        Me.LabelProd.AutoSize = True
        Me.LabelProd.Location = New System.Drawing.Point(420, 278)
        Me.LabelProd.Name = "LabelProd"
        Me.LabelProd.Size = New System.Drawing.Size(47, 13)
        Me.LabelProd.TabIndex = 6
        Me.LabelProd.Text = "Product:"
        '
        'ComboProd
        '
        Me.ComboProd.FormattingEnabled = True
        Me.ComboProd.Items.AddRange(New Object() {"Edge Main Menu", "Edge GL", "Edge AP", "Edge Payroll", "Edge AR", "Edge Invoicing", "Edge Grain", "Edge Agronomy", "Edge Energy", "Edge Energy Dispatch", "Edge Inventory", "Edge Patronage", "Edge Seed", "Edge Feed", "Edge Feed Dispatch", "Edge Crop Protection", "Edge CRM", "Interfaces", "Credit Ops Portal", "Edge Admin"})
        Me.ComboProd.Location = New System.Drawing.Point(480, 275)
        Me.ComboProd.Name = "ComboProd"
        Me.ComboProd.Size = New System.Drawing.Size(180, 21)
        Me.ComboProd.TabIndex = 7
        '
        'LabelStart
        '
        Me.LabelStart.AutoSize = True
        Me.LabelStart.Location = New System.Drawing.Point(12, 308)
        Me.LabelStart.Name = "LabelStart"
        Me.LabelStart.Size = New System.Drawing.Size(32, 13)
        Me.LabelStart.TabIndex = 8
        Me.LabelStart.Text = "Start:"
        '
        'DateStart
        '
        Me.DateStart.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateStart.Location = New System.Drawing.Point(80, 305)
        Me.DateStart.Name = "DateStart"
        Me.DateStart.ShowCheckBox = True
        Me.DateStart.Size = New System.Drawing.Size(130, 20)
        Me.DateStart.TabIndex = 9
        '
        'LabelEnd
        '
        Me.LabelEnd.AutoSize = True
        Me.LabelEnd.Location = New System.Drawing.Point(230, 308)
        Me.LabelEnd.Name = "LabelEnd"
        Me.LabelEnd.Size = New System.Drawing.Size(29, 13)
        Me.LabelEnd.TabIndex = 10
        Me.LabelEnd.Text = "End:"
        '
        'DateEnd
        '
        Me.DateEnd.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateEnd.Location = New System.Drawing.Point(270, 305)
        Me.DateEnd.Name = "DateEnd"
        Me.DateEnd.ShowCheckBox = True
        Me.DateEnd.Size = New System.Drawing.Size(130, 20)
        Me.DateEnd.TabIndex = 11
        '
        'LabelSystem
        '
        Me.LabelSystem.AutoSize = True
        Me.LabelSystem.Location = New System.Drawing.Point(420, 308)
        Me.LabelSystem.Name = "LabelSystem"
        Me.LabelSystem.Size = New System.Drawing.Size(44, 13)
        Me.LabelSystem.TabIndex = 12
        Me.LabelSystem.Text = "System:"
        '
        'TextSystem
        '
        Me.TextSystem.Location = New System.Drawing.Point(480, 305)
        Me.TextSystem.MaxLength = 256
        Me.TextSystem.Name = "TextSystem"
        Me.TextSystem.Size = New System.Drawing.Size(180, 20)
        Me.TextSystem.TabIndex = 13
        '
        'LabelBody
        '
        Me.LabelBody.AutoSize = True
        Me.LabelBody.Location = New System.Drawing.Point(12, 338)
        Me.LabelBody.Name = "LabelBody"
        Me.LabelBody.Size = New System.Drawing.Size(31, 13)
        Me.LabelBody.TabIndex = 14
        Me.LabelBody.Text = "Text:"
        '
        'TextBody
        '
        Me.TextBody.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBody.Location = New System.Drawing.Point(80, 335)
        Me.TextBody.MaxLength = 300
        Me.TextBody.Multiline = True
        Me.TextBody.Name = "TextBody"
        Me.TextBody.Size = New System.Drawing.Size(692, 60)
        Me.TextBody.TabIndex = 15
        '
        'LabelUrl
        '
        Me.LabelUrl.AutoSize = True
        Me.LabelUrl.Location = New System.Drawing.Point(12, 408)
        Me.LabelUrl.Name = "LabelUrl"
        Me.LabelUrl.Size = New System.Drawing.Size(32, 13)
        Me.LabelUrl.TabIndex = 16
        Me.LabelUrl.Text = "URL:"
        '
        'TextUrl
        '
        Me.TextUrl.Location = New System.Drawing.Point(80, 405)
        Me.TextUrl.MaxLength = 256
        Me.TextUrl.Name = "TextUrl"
        Me.TextUrl.Size = New System.Drawing.Size(300, 20)
        Me.TextUrl.TabIndex = 17
        '
        'LabelUrlText
        '
        Me.LabelUrlText.AutoSize = True
        Me.LabelUrlText.Location = New System.Drawing.Point(400, 408)
        Me.LabelUrlText.Name = "LabelUrlText"
        Me.LabelUrlText.Size = New System.Drawing.Size(55, 13)
        Me.LabelUrlText.TabIndex = 18
        Me.LabelUrlText.Text = "URL Text:"
        '
        'TextUrlText
        '
        Me.TextUrlText.Location = New System.Drawing.Point(470, 405)
        Me.TextUrlText.MaxLength = 300
        Me.TextUrlText.Name = "TextUrlText"
        Me.TextUrlText.Size = New System.Drawing.Size(302, 20)
        Me.TextUrlText.TabIndex = 19
        '
        'ButtonNew
        '
        Me.ButtonNew.Location = New System.Drawing.Point(80, 445)
        Me.ButtonNew.Name = "ButtonNew"
        Me.ButtonNew.Size = New System.Drawing.Size(75, 23)
        Me.ButtonNew.TabIndex = 20
        Me.ButtonNew.Text = "New"
        Me.ButtonNew.UseVisualStyleBackColor = True
        '
        'ButtonSave
        '
        Me.ButtonSave.Location = New System.Drawing.Point(165, 445)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSave.TabIndex = 21
        Me.ButtonSave.Text = "Save"
        Me.ButtonSave.UseVisualStyleBackColor = True
        '
        'ButtonDelete
        '
        Me.ButtonDelete.Location = New System.Drawing.Point(250, 445)
        Me.ButtonDelete.Name = "ButtonDelete"
        Me.ButtonDelete.Size = New System.Drawing.Size(75, 23)
        Me.ButtonDelete.TabIndex = 22
        Me.ButtonDelete.Text = "Delete"
        Me.ButtonDelete.UseVisualStyleBackColor = True
        '
        'ButtonStatus
        '
        Me.ButtonStatus.Location = New System.Drawing.Point(335, 445)
        Me.ButtonStatus.Name = "ButtonStatus"
        Me.ButtonStatus.Size = New System.Drawing.Size(95, 23)
        Me.ButtonStatus.TabIndex = 23
        Me.ButtonStatus.Text = "Active On/Off"
        Me.ButtonStatus.UseVisualStyleBackColor = True
        '
        'ButtonClose
        '
        Me.ButtonClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonClose.Location = New System.Drawing.Point(697, 445)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(75, 23)
        Me.ButtonClose.TabIndex = 24
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'GA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonClose
        Me.ClientSize = New System.Drawing.Size(784, 481)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.ButtonStatus)
        Me.Controls.Add(Me.ButtonDelete)
        Me.Controls.Add(Me.ButtonSave)
        Me.Controls.Add(Me.ButtonNew)
        Me.Controls.Add(Me.TextUrlText)
        Me.Controls.Add(Me.LabelUrlText)
        Me.Controls.Add(Me.TextUrl)
        Me.Controls.Add(Me.LabelUrl)
        Me.Controls.Add(Me.TextBody)
        Me.Controls.Add(Me.LabelBody)
        Me.Controls.Add(Me.TextSystem)
        Me.Controls.Add(Me.LabelSystem)
        Me.Controls.Add(Me.DateEnd)
        Me.Controls.Add(Me.LabelEnd)
        Me.Controls.Add(Me.DateStart)
        Me.Controls.Add(Me.LabelStart)
        Me.Controls.Add(Me.ComboProd)
        Me.Controls.Add(Me.LabelProd)
        Me.Controls.Add(Me.CheckActive)
        Me.Controls.Add(Me.NumericExpire)
        Me.Controls.Add(Me.LabelExpire)
        Me.Controls.Add(Me.NumericSev)
        Me.Controls.Add(Me.LabelSev)
        Me.Controls.Add(Me.GridGA)
        Me.Name = "GA"
        Me.Text = "GA Announcements"
        CType(Me.GridGA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericSev, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericExpire, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GridGA As System.Windows.Forms.DataGridView
    Friend WithEvents LabelSev As System.Windows.Forms.Label
    Friend WithEvents NumericSev As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelExpire As System.Windows.Forms.Label
    Friend WithEvents NumericExpire As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckActive As System.Windows.Forms.CheckBox
    Friend WithEvents LabelProd As System.Windows.Forms.Label
    Friend WithEvents ComboProd As System.Windows.Forms.ComboBox
    Friend WithEvents LabelStart As System.Windows.Forms.Label
    Friend WithEvents DateStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents LabelEnd As System.Windows.Forms.Label
    Friend WithEvents DateEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents LabelSystem As System.Windows.Forms.Label
    Friend WithEvents TextSystem As System.Windows.Forms.TextBox
    Friend WithEvents LabelBody As System.Windows.Forms.Label
    Friend WithEvents TextBody As System.Windows.Forms.TextBox
    Friend WithEvents LabelUrl As System.Windows.Forms.Label
    Friend WithEvents TextUrl As System.Windows.Forms.TextBox
    Friend WithEvents LabelUrlText As System.Windows.Forms.Label
    Friend WithEvents TextUrlText As System.Windows.Forms.TextBox
    Friend WithEvents ButtonNew As System.Windows.Forms.Button
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents ButtonDelete As System.Windows.Forms.Button
    Friend WithEvents ButtonStatus As System.Windows.Forms.Button
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
End Class
