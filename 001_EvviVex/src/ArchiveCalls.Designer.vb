<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ArchiveCalls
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
        Me.ButtonCallCounts = New System.Windows.Forms.Button()
        Me.TextArchDate = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LabelCallhistCount = New System.Windows.Forms.Label()
        Me.LabelCallTrackCount = New System.Windows.Forms.Label()
        Me.LabelCallHistcnt = New System.Windows.Forms.Label()
        Me.LabelcalltrackCnt = New System.Windows.Forms.Label()
        Me.ButtonArchive = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ButtonCallCounts
        '
        Me.ButtonCallCounts.Location = New System.Drawing.Point(15, 93)
        Me.ButtonCallCounts.Name = "ButtonCallCounts"
        Me.ButtonCallCounts.Size = New System.Drawing.Size(75, 23)
        Me.ButtonCallCounts.TabIndex = 1
        Me.ButtonCallCounts.Text = "Call Count"
        Me.ButtonCallCounts.UseVisualStyleBackColor = True
        '
        'TextArchDate
        '
        Me.TextArchDate.Location = New System.Drawing.Point(197, 22)
        Me.TextArchDate.Name = "TextArchDate"
        Me.TextArchDate.Size = New System.Drawing.Size(100, 20)
        Me.TextArchDate.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(179, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Date to archive through (yyyymmdd):"
        '
        'LabelCallhistCount
        '
        Me.LabelCallhistCount.AutoSize = True
        Me.LabelCallhistCount.Location = New System.Drawing.Point(112, 88)
        Me.LabelCallhistCount.Name = "LabelCallhistCount"
        Me.LabelCallhistCount.Size = New System.Drawing.Size(150, 13)
        Me.LabelCallhistCount.TabIndex = 4
        Me.LabelCallhistCount.Text = "Calls in CALLHIST to archive: "
        '
        'LabelCallTrackCount
        '
        Me.LabelCallTrackCount.AutoSize = True
        Me.LabelCallTrackCount.Location = New System.Drawing.Point(112, 110)
        Me.LabelCallTrackCount.Name = "LabelCallTrackCount"
        Me.LabelCallTrackCount.Size = New System.Drawing.Size(158, 13)
        Me.LabelCallTrackCount.TabIndex = 5
        Me.LabelCallTrackCount.Text = "Calls in CALLTRACK to archive:"
        '
        'LabelCallHistcnt
        '
        Me.LabelCallHistcnt.AutoSize = True
        Me.LabelCallHistcnt.Location = New System.Drawing.Point(276, 88)
        Me.LabelCallHistcnt.Name = "LabelCallHistcnt"
        Me.LabelCallHistcnt.Size = New System.Drawing.Size(69, 13)
        Me.LabelCallHistcnt.TabIndex = 6
        Me.LabelCallHistcnt.Text = "callhist count"
        '
        'LabelcalltrackCnt
        '
        Me.LabelcalltrackCnt.AutoSize = True
        Me.LabelcalltrackCnt.Location = New System.Drawing.Point(276, 110)
        Me.LabelcalltrackCnt.Name = "LabelcalltrackCnt"
        Me.LabelcalltrackCnt.Size = New System.Drawing.Size(77, 13)
        Me.LabelcalltrackCnt.TabIndex = 7
        Me.LabelcalltrackCnt.Text = "calltrack count"
        '
        'ButtonArchive
        '
        Me.ButtonArchive.Location = New System.Drawing.Point(279, 170)
        Me.ButtonArchive.Name = "ButtonArchive"
        Me.ButtonArchive.Size = New System.Drawing.Size(75, 23)
        Me.ButtonArchive.TabIndex = 8
        Me.ButtonArchive.Text = "Archive Calls"
        Me.ButtonArchive.UseVisualStyleBackColor = True
        '
        'ArchiveCalls
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(433, 251)
        Me.Controls.Add(Me.ButtonArchive)
        Me.Controls.Add(Me.LabelcalltrackCnt)
        Me.Controls.Add(Me.LabelCallHistcnt)
        Me.Controls.Add(Me.LabelCallTrackCount)
        Me.Controls.Add(Me.LabelCallhistCount)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextArchDate)
        Me.Controls.Add(Me.ButtonCallCounts)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ArchiveCalls"
        Me.Text = "Archive Calls"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonCallCounts As System.Windows.Forms.Button
    Friend WithEvents TextArchDate As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LabelCallhistCount As System.Windows.Forms.Label
    Friend WithEvents LabelCallTrackCount As System.Windows.Forms.Label
    Friend WithEvents LabelCallHistcnt As System.Windows.Forms.Label
    Friend WithEvents LabelcalltrackCnt As System.Windows.Forms.Label
    Friend WithEvents ButtonArchive As System.Windows.Forms.Button
End Class
