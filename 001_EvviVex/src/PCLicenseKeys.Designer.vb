<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCLicenseKeys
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
        Me.PanelGUI = New System.Windows.Forms.Panel()
        Me.ButtonAdd = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ButtonGenKey = New System.Windows.Forms.Button()
        Me.TextKey = New System.Windows.Forms.TextBox()
        Me.TextDesc = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextMax = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextUsed = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboProds = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PanelGUI.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelGUI
        '
        Me.PanelGUI.Controls.Add(Me.ButtonAdd)
        Me.PanelGUI.Controls.Add(Me.Label5)
        Me.PanelGUI.Controls.Add(Me.ButtonGenKey)
        Me.PanelGUI.Controls.Add(Me.TextKey)
        Me.PanelGUI.Controls.Add(Me.TextDesc)
        Me.PanelGUI.Controls.Add(Me.Label4)
        Me.PanelGUI.Controls.Add(Me.TextMax)
        Me.PanelGUI.Controls.Add(Me.Label3)
        Me.PanelGUI.Controls.Add(Me.TextUsed)
        Me.PanelGUI.Controls.Add(Me.Label2)
        Me.PanelGUI.Controls.Add(Me.ComboProds)
        Me.PanelGUI.Controls.Add(Me.Label1)
        Me.PanelGUI.Location = New System.Drawing.Point(12, 16)
        Me.PanelGUI.Name = "PanelGUI"
        Me.PanelGUI.Size = New System.Drawing.Size(579, 150)
        Me.PanelGUI.TabIndex = 0
        '
        'ButtonAdd
        '
        Me.ButtonAdd.Enabled = False
        Me.ButtonAdd.Location = New System.Drawing.Point(489, 102)
        Me.ButtonAdd.Name = "ButtonAdd"
        Me.ButtonAdd.Size = New System.Drawing.Size(75, 23)
        Me.ButtonAdd.TabIndex = 11
        Me.ButtonAdd.Text = "Add"
        Me.ButtonAdd.UseVisualStyleBackColor = True
        Me.ButtonAdd.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(220, 107)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(25, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Key"
        '
        'ButtonGenKey
        '
        Me.ButtonGenKey.Enabled = False
        Me.ButtonGenKey.Location = New System.Drawing.Point(408, 102)
        Me.ButtonGenKey.Name = "ButtonGenKey"
        Me.ButtonGenKey.Size = New System.Drawing.Size(75, 23)
        Me.ButtonGenKey.TabIndex = 9
        Me.ButtonGenKey.Text = "Generate"
        Me.ButtonGenKey.UseVisualStyleBackColor = True
        Me.ButtonGenKey.Visible = False
        '
        'TextKey
        '
        Me.TextKey.Location = New System.Drawing.Point(251, 104)
        Me.TextKey.Name = "TextKey"
        Me.TextKey.ReadOnly = True
        Me.TextKey.Size = New System.Drawing.Size(151, 20)
        Me.TextKey.TabIndex = 8
        '
        'TextDesc
        '
        Me.TextDesc.Location = New System.Drawing.Point(417, 34)
        Me.TextDesc.MaxLength = 250
        Me.TextDesc.Multiline = True
        Me.TextDesc.Name = "TextDesc"
        Me.TextDesc.Size = New System.Drawing.Size(147, 48)
        Me.TextDesc.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(379, 37)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Desc"
        '
        'TextMax
        '
        Me.TextMax.Location = New System.Drawing.Point(295, 62)
        Me.TextMax.Name = "TextMax"
        Me.TextMax.Size = New System.Drawing.Size(59, 20)
        Me.TextMax.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(220, 65)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Max Count"
        '
        'TextUsed
        '
        Me.TextUsed.Location = New System.Drawing.Point(295, 36)
        Me.TextUsed.Name = "TextUsed"
        Me.TextUsed.Size = New System.Drawing.Size(59, 20)
        Me.TextUsed.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(220, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Usage Count"
        '
        'ComboProds
        '
        Me.ComboProds.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboProds.FormattingEnabled = True
        Me.ComboProds.Items.AddRange(New Object() {"", "AGRONOMY", "CMS", "CONTAINER", "COUNTER", "EAD", "FEED", "GRAIN", "PALM", "PASSPORT", "PCENERGY", "SEED"})
        Me.ComboProds.Location = New System.Drawing.Point(68, 31)
        Me.ComboProds.Name = "ComboProds"
        Me.ComboProds.Size = New System.Drawing.Size(121, 21)
        Me.ComboProds.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(18, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Product"
        '
        'PCLicenseKeys
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(602, 178)
        Me.Controls.Add(Me.PanelGUI)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PCLicenseKeys"
        Me.Text = "PC License Keys"
        Me.PanelGUI.ResumeLayout(False)
        Me.PanelGUI.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelGUI As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ButtonGenKey As System.Windows.Forms.Button
    Friend WithEvents TextKey As System.Windows.Forms.TextBox
    Friend WithEvents TextDesc As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextMax As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextUsed As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboProds As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonAdd As System.Windows.Forms.Button
End Class
