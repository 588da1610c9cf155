<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddIFS2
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
        Me.TVIFS = New System.Windows.Forms.TreeView()
        Me.LVIFS = New System.Windows.Forms.ListView()
        Me.ObjectName = New System.Windows.Forms.ColumnHeader()
        Me.ObjectType = New System.Windows.Forms.ColumnHeader()
        Me.ObjectSize = New System.Windows.Forms.ColumnHeader()
        Me.SuspendLayout()
        '
        'TVIFS
        '
        Me.TVIFS.Location = New System.Drawing.Point(2, 2)
        Me.TVIFS.Name = "TVIFS"
        Me.TVIFS.PathSeparator = "/"
        Me.TVIFS.Size = New System.Drawing.Size(229, 325)
        Me.TVIFS.TabIndex = 0
        '
        'LVIFS
        '
        Me.LVIFS.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ObjectName, Me.ObjectType, Me.ObjectSize})
        Me.LVIFS.Location = New System.Drawing.Point(237, 2)
        Me.LVIFS.MultiSelect = False
        Me.LVIFS.Name = "LVIFS"
        Me.LVIFS.Size = New System.Drawing.Size(373, 325)
        Me.LVIFS.TabIndex = 1
        Me.LVIFS.UseCompatibleStateImageBehavior = False
        Me.LVIFS.View = System.Windows.Forms.View.Details
        '
        'ObjectName
        '
        Me.ObjectName.Text = "Object Name"
        Me.ObjectName.Width = 160
        '
        'ObjectType
        '
        Me.ObjectType.Text = "Object Type"
        Me.ObjectType.Width = 75
        '
        'ObjectSize
        '
        Me.ObjectSize.Text = "Object Size"
        Me.ObjectSize.Width = 160
        '
        'AddIFS2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(611, 371)
        Me.Controls.Add(Me.LVIFS)
        Me.Controls.Add(Me.TVIFS)
        Me.Name = "AddIFS2"
        Me.Text = "AddIFS2"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TVIFS As TreeView
    Friend WithEvents LVIFS As ListView
    Friend WithEvents ObjectName As ColumnHeader
    Friend WithEvents ObjectType As ColumnHeader
    Friend WithEvents ObjectSize As ColumnHeader
End Class
