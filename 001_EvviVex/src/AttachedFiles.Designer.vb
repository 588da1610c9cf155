<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AttachedFiles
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttachedFiles))
        Me.ListViewDocs = New System.Windows.Forms.ListView()
        Me.Sequence = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.FileName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.FileSize = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.TimeStamp = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ContextMenuFiles = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.ButtonAdd = New System.Windows.Forms.Button()
        Me.ButtonOpen = New System.Windows.Forms.Button()
        Me.ButtonDelete = New System.Windows.Forms.Button()
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.ButtonMessageBoard = New System.Windows.Forms.Button()
        Me.ContextMenuFiles.SuspendLayout()
        Me.SuspendLayout()
        '
        'ListViewDocs
        '
        Me.ListViewDocs.AllowDrop = True
        Me.ListViewDocs.CheckBoxes = True
        Me.ListViewDocs.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Sequence, Me.FileName, Me.FileSize, Me.TimeStamp})
        Me.ListViewDocs.ContextMenuStrip = Me.ContextMenuFiles
        Me.ListViewDocs.FullRowSelect = True
        Me.ListViewDocs.HideSelection = False
        Me.ListViewDocs.LargeImageList = Me.ImageList
        Me.ListViewDocs.Location = New System.Drawing.Point(12, 12)
        Me.ListViewDocs.Name = "ListViewDocs"
        Me.ListViewDocs.Size = New System.Drawing.Size(658, 384)
        Me.ListViewDocs.TabIndex = 0
        Me.ListViewDocs.UseCompatibleStateImageBehavior = False
        Me.ListViewDocs.View = System.Windows.Forms.View.Details
        '
        'Sequence
        '
        Me.Sequence.Text = "Seq"
        Me.Sequence.Width = 45
        '
        'FileName
        '
        Me.FileName.Text = "File Name"
        Me.FileName.Width = 150
        '
        'FileSize
        '
        Me.FileSize.Text = "File Size"
        Me.FileSize.Width = 190
        '
        'TimeStamp
        '
        Me.TimeStamp.Text = "Added"
        Me.TimeStamp.Width = 200
        '
        'ContextMenuFiles
        '
        Me.ContextMenuFiles.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem})
        Me.ContextMenuFiles.Name = "ContextMenuFiles"
        Me.ContextMenuFiles.Size = New System.Drawing.Size(103, 48)
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(102, 22)
        Me.CopyToolStripMenuItem.Text = "&Copy"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(102, 22)
        Me.PasteToolStripMenuItem.Text = "&Paste"
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList.Images.SetKeyName(0, "Excel Icon.ico")
        Me.ImageList.Images.SetKeyName(1, "Word353545.ico")
        Me.ImageList.Images.SetKeyName(2, "pdf.ico")
        '
        'ButtonAdd
        '
        Me.ButtonAdd.Location = New System.Drawing.Point(221, 402)
        Me.ButtonAdd.Name = "ButtonAdd"
        Me.ButtonAdd.Size = New System.Drawing.Size(75, 23)
        Me.ButtonAdd.TabIndex = 1
        Me.ButtonAdd.Text = "Add File"
        Me.ButtonAdd.UseVisualStyleBackColor = True
        '
        'ButtonOpen
        '
        Me.ButtonOpen.Location = New System.Drawing.Point(302, 402)
        Me.ButtonOpen.Name = "ButtonOpen"
        Me.ButtonOpen.Size = New System.Drawing.Size(75, 23)
        Me.ButtonOpen.TabIndex = 2
        Me.ButtonOpen.Text = "Open File"
        Me.ButtonOpen.UseVisualStyleBackColor = True
        '
        'ButtonDelete
        '
        Me.ButtonDelete.Location = New System.Drawing.Point(383, 402)
        Me.ButtonDelete.Name = "ButtonDelete"
        Me.ButtonDelete.Size = New System.Drawing.Size(75, 23)
        Me.ButtonDelete.TabIndex = 3
        Me.ButtonDelete.Text = "Delete File"
        Me.ButtonDelete.UseVisualStyleBackColor = True
        '
        'ButtonClose
        '
        Me.ButtonClose.Location = New System.Drawing.Point(464, 402)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(75, 23)
        Me.ButtonClose.TabIndex = 4
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'ButtonMessageBoard
        '
        Me.ButtonMessageBoard.Location = New System.Drawing.Point(12, 402)
        Me.ButtonMessageBoard.Name = "ButtonMessageBoard"
        Me.ButtonMessageBoard.Size = New System.Drawing.Size(173, 23)
        Me.ButtonMessageBoard.TabIndex = 5
        Me.ButtonMessageBoard.Text = "Save Message Board Changes"
        Me.ButtonMessageBoard.UseVisualStyleBackColor = True
        '
        'AttachedFiles
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(682, 431)
        Me.Controls.Add(Me.ButtonMessageBoard)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.ButtonDelete)
        Me.Controls.Add(Me.ButtonOpen)
        Me.Controls.Add(Me.ButtonAdd)
        Me.Controls.Add(Me.ListViewDocs)
        Me.Name = "AttachedFiles"
        Me.Text = "AttachedFiles"
        Me.ContextMenuFiles.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ListViewDocs As ListView
    Friend WithEvents ImageList As ImageList
    Friend WithEvents ButtonAdd As Button
    Friend WithEvents ButtonOpen As Button
    Friend WithEvents ButtonDelete As Button
    Friend WithEvents ButtonClose As Button
    Friend WithEvents FileName As ColumnHeader
    Friend WithEvents FileSize As ColumnHeader
    Friend WithEvents ContextMenuFiles As ContextMenuStrip
    Friend WithEvents PasteToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Sequence As ColumnHeader
    Friend WithEvents TimeStamp As ColumnHeader
    Friend WithEvents CopyToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ButtonMessageBoard As Button
End Class
