<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CallMessages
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
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.DataGridNotify = New System.Windows.Forms.DataGridView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DataGridProbs = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Selected = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.cn_qname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cn_selected = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        CType(Me.DataGridNotify, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridProbs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonOK
        '
        Me.ButtonOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonOK.Location = New System.Drawing.Point(333, 265)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(75, 23)
        Me.ButtonOK.TabIndex = 1
        Me.ButtonOK.Text = "OK"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonCancel.Location = New System.Drawing.Point(414, 265)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(75, 23)
        Me.ButtonCancel.TabIndex = 2
        Me.ButtonCancel.Text = "Cancel"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'DataGridNotify
        '
        Me.DataGridNotify.AllowUserToAddRows = False
        Me.DataGridNotify.AllowUserToDeleteRows = False
        Me.DataGridNotify.AllowUserToResizeRows = False
        Me.DataGridNotify.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridNotify.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cn_qname, Me.cn_selected})
        Me.DataGridNotify.Location = New System.Drawing.Point(15, 35)
        Me.DataGridNotify.Name = "DataGridNotify"
        Me.DataGridNotify.RowHeadersVisible = False
        Me.DataGridNotify.Size = New System.Drawing.Size(252, 218)
        Me.DataGridNotify.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(118, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 17)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Queues"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(378, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 17)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Calls"
        '
        'DataGridProbs
        '
        Me.DataGridProbs.AllowUserToAddRows = False
        Me.DataGridProbs.AllowUserToDeleteRows = False
        Me.DataGridProbs.AllowUserToResizeColumns = False
        Me.DataGridProbs.AllowUserToResizeRows = False
        Me.DataGridProbs.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridProbs.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.Selected})
        Me.DataGridProbs.Location = New System.Drawing.Point(306, 35)
        Me.DataGridProbs.Name = "DataGridProbs"
        Me.DataGridProbs.RowHeadersVisible = False
        Me.DataGridProbs.Size = New System.Drawing.Size(193, 218)
        Me.DataGridProbs.TabIndex = 6
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.DataGridViewTextBoxColumn1.HeaderText = "Problem #"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 80
        '
        'Selected
        '
        Me.Selected.HeaderText = "Selected"
        Me.Selected.Name = "Selected"
        '
        'cn_qname
        '
        Me.cn_qname.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.cn_qname.HeaderText = "Queue Name"
        Me.cn_qname.Name = "cn_qname"
        Me.cn_qname.Width = 95
        '
        'cn_selected
        '
        Me.cn_selected.HeaderText = "Selected"
        Me.cn_selected.MinimumWidth = 135
        Me.cn_selected.Name = "cn_selected"
        Me.cn_selected.Width = 135
        '
        'CallMessages
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(526, 300)
        Me.Controls.Add(Me.DataGridProbs)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridNotify)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonOK)
        Me.Name = "CallMessages"
        Me.Text = "Notifications"
        CType(Me.DataGridNotify, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridProbs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ButtonOK As Button
    Friend WithEvents ButtonCancel As Button
    Friend WithEvents PRBNBRDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents USRIDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TsDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ViewedDataGridViewTextBoxColumn As DataGridViewCheckBoxColumn
    Friend WithEvents CnmessageDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CnviewedDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CnseqDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataGridNotify As DataGridView
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents DataGridProbs As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents Selected As DataGridViewCheckBoxColumn
    Friend WithEvents cn_qname As DataGridViewTextBoxColumn
    Friend WithEvents cn_selected As DataGridViewCheckBoxColumn
End Class
