<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddObject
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
        Me.TextObjType = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextObjName = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextLibrary = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ButtonCancel = New System.Windows.Forms.Button
        Me.ButtonOK = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Combovrm = New System.Windows.Forms.ComboBox
        Me.PanelExit = New System.Windows.Forms.Panel
        Me.ComboExitType = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.ComboRunOpt = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextUserData = New System.Windows.Forms.TextBox
        Me.LabelUserData = New System.Windows.Forms.Label
        Me.PanelExit.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextObjType
        '
        Me.TextObjType.Location = New System.Drawing.Point(12, 114)
        Me.TextObjType.Name = "TextObjType"
        Me.TextObjType.Size = New System.Drawing.Size(159, 20)
        Me.TextObjType.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 98)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 13)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Object Type"
        '
        'TextObjName
        '
        Me.TextObjName.Location = New System.Drawing.Point(12, 70)
        Me.TextObjName.Name = "TextObjName"
        Me.TextObjName.Size = New System.Drawing.Size(159, 20)
        Me.TextObjName.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Object Name"
        '
        'TextLibrary
        '
        Me.TextLibrary.Location = New System.Drawing.Point(12, 25)
        Me.TextLibrary.Name = "TextLibrary"
        Me.TextLibrary.Size = New System.Drawing.Size(159, 20)
        Me.TextLibrary.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Object Library"
        '
        'ButtonCancel
        '
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Location = New System.Drawing.Point(93, 351)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(75, 23)
        Me.ButtonCancel.TabIndex = 5
        Me.ButtonCancel.Text = "Cancel"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'ButtonOK
        '
        Me.ButtonOK.Location = New System.Drawing.Point(12, 351)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(75, 23)
        Me.ButtonOK.TabIndex = 4
        Me.ButtonOK.Text = "OK"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 143)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 13)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Version"
        '
        'Combovrm
        '
        Me.Combovrm.FormattingEnabled = True
        Me.Combovrm.Items.AddRange(New Object() {"", "V7R0M0", "V8R0M0", "V8R1M0"})
        Me.Combovrm.Location = New System.Drawing.Point(12, 159)
        Me.Combovrm.Name = "Combovrm"
        Me.Combovrm.Size = New System.Drawing.Size(121, 21)
        Me.Combovrm.TabIndex = 3
        '
        'PanelExit
        '
        Me.PanelExit.Controls.Add(Me.ComboExitType)
        Me.PanelExit.Controls.Add(Me.Label6)
        Me.PanelExit.Controls.Add(Me.ComboRunOpt)
        Me.PanelExit.Controls.Add(Me.Label5)
        Me.PanelExit.Controls.Add(Me.TextUserData)
        Me.PanelExit.Controls.Add(Me.LabelUserData)
        Me.PanelExit.Location = New System.Drawing.Point(3, 186)
        Me.PanelExit.Name = "PanelExit"
        Me.PanelExit.Size = New System.Drawing.Size(183, 159)
        Me.PanelExit.TabIndex = 16
        '
        'ComboExitType
        '
        Me.ComboExitType.FormattingEnabled = True
        Me.ComboExitType.Items.AddRange(New Object() {"", "*PTF", "*OBJLIST"})
        Me.ComboExitType.Location = New System.Drawing.Point(9, 71)
        Me.ComboExitType.Name = "ComboExitType"
        Me.ComboExitType.Size = New System.Drawing.Size(121, 21)
        Me.ComboExitType.TabIndex = 26
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(9, 55)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(51, 13)
        Me.Label6.TabIndex = 27
        Me.Label6.Text = "Exit Type"
        '
        'ComboRunOpt
        '
        Me.ComboRunOpt.FormattingEnabled = True
        Me.ComboRunOpt.Items.AddRange(New Object() {"", "*BOTH", "*APPLY", "*REMOVE", "*PREAPY", "*PERMV", "*PREBTH"})
        Me.ComboRunOpt.Location = New System.Drawing.Point(9, 21)
        Me.ComboRunOpt.Name = "ComboRunOpt"
        Me.ComboRunOpt.Size = New System.Drawing.Size(121, 21)
        Me.ComboRunOpt.TabIndex = 24
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(9, 5)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 13)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "Run Option"
        '
        'TextUserData
        '
        Me.TextUserData.Location = New System.Drawing.Point(12, 122)
        Me.TextUserData.MaxLength = 50
        Me.TextUserData.Name = "TextUserData"
        Me.TextUserData.Size = New System.Drawing.Size(159, 20)
        Me.TextUserData.TabIndex = 22
        '
        'LabelUserData
        '
        Me.LabelUserData.AutoSize = True
        Me.LabelUserData.Location = New System.Drawing.Point(9, 106)
        Me.LabelUserData.Name = "LabelUserData"
        Me.LabelUserData.Size = New System.Drawing.Size(55, 13)
        Me.LabelUserData.TabIndex = 23
        Me.LabelUserData.Text = "User Data"
        '
        'AddObject
        '
        Me.AcceptButton = Me.ButtonOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(189, 386)
        Me.Controls.Add(Me.PanelExit)
        Me.Controls.Add(Me.Combovrm)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextObjType)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextObjName)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextLibrary)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonOK)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AddObject"
        Me.Text = "Add Object"
        Me.PanelExit.ResumeLayout(False)
        Me.PanelExit.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextObjType As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextObjName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextLibrary As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Combovrm As System.Windows.Forms.ComboBox
    Friend WithEvents PanelExit As System.Windows.Forms.Panel
    Friend WithEvents ComboExitType As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboRunOpt As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextUserData As System.Windows.Forms.TextBox
    Friend WithEvents LabelUserData As System.Windows.Forms.Label
End Class
