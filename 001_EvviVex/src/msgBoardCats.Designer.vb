<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class msgBoardCats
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
        Me.ComboCat = New System.Windows.Forms.ComboBox()
        Me.ds1 = New System.Data.DataSet()
        Me.msgBoard = New System.Data.DataTable()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        CType(Me.ds1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.msgBoard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ComboCat
        '
        Me.ComboCat.DataSource = Me.msgBoard
        Me.ComboCat.DisplayMember = "msgBoardText"
        Me.ComboCat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboCat.FormattingEnabled = True
        Me.ComboCat.Location = New System.Drawing.Point(32, 84)
        Me.ComboCat.Name = "ComboCat"
        Me.ComboCat.Size = New System.Drawing.Size(279, 21)
        Me.ComboCat.TabIndex = 0
        Me.ComboCat.ValueMember = "msgBoardValue"
        '
        'ds1
        '
        Me.ds1.DataSetName = "NewDataSet"
        Me.ds1.Tables.AddRange(New System.Data.DataTable() {Me.msgBoard})
        '
        'msgBoard
        '
        Me.msgBoard.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2})
        Me.msgBoard.TableName = "msgBoard"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "msgBoardText"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "msgBoardValue"
        Me.DataColumn2.DataType = GetType(Long)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(40, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(178, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Select a message board product for "
        '
        'ButtonOK
        '
        Me.ButtonOK.Location = New System.Drawing.Point(68, 151)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(75, 23)
        Me.ButtonOK.TabIndex = 2
        Me.ButtonOK.Text = "OK"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Location = New System.Drawing.Point(175, 151)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(75, 23)
        Me.ButtonCancel.TabIndex = 3
        Me.ButtonCancel.Text = "Cancel"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'msgBoardCats
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(339, 211)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboCat)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "msgBoardCats"
        Me.Text = "Message Board Product"
        CType(Me.ds1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.msgBoard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ComboCat As System.Windows.Forms.ComboBox
    Friend WithEvents ds1 As System.Data.DataSet
    Friend WithEvents msgBoard As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
End Class
