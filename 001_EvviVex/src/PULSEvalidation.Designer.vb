<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PULSEvalidation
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
        Me.DataGridNotifications = New System.Windows.Forms.DataGridView()
        Me.PostIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.postQueue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PostVersionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PostUserDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PostTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PostProdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PostSubDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PostBodyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PostTimeStampDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sev = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Context = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ApproveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DenyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DS1 = New System.Data.DataSet()
        Me.PULSE = New System.Data.DataTable()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.DataColumn4 = New System.Data.DataColumn()
        Me.DataColumn5 = New System.Data.DataColumn()
        Me.DataColumn6 = New System.Data.DataColumn()
        Me.DataColumn7 = New System.Data.DataColumn()
        Me.DataColumn8 = New System.Data.DataColumn()
        Me.DataColumn9 = New System.Data.DataColumn()
        Me.DataColumn10 = New System.Data.DataColumn()
        Me.TimerRefresh = New System.Windows.Forms.Timer(Me.components)
        CType(Me.DataGridNotifications, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Context.SuspendLayout()
        CType(Me.DS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PULSE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridNotifications
        '
        Me.DataGridNotifications.AllowUserToAddRows = False
        Me.DataGridNotifications.AllowUserToDeleteRows = False
        Me.DataGridNotifications.AllowUserToResizeRows = False
        Me.DataGridNotifications.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridNotifications.AutoGenerateColumns = False
        Me.DataGridNotifications.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridNotifications.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PostIDDataGridViewTextBoxColumn, Me.postQueue, Me.PostVersionDataGridViewTextBoxColumn, Me.PostUserDataGridViewTextBoxColumn, Me.PostTypeDataGridViewTextBoxColumn, Me.PostProdDataGridViewTextBoxColumn, Me.PostSubDataGridViewTextBoxColumn, Me.PostBodyDataGridViewTextBoxColumn, Me.PostTimeStampDataGridViewTextBoxColumn, Me.sev})
        Me.DataGridNotifications.ContextMenuStrip = Me.Context
        Me.DataGridNotifications.DataMember = "PULSE"
        Me.DataGridNotifications.DataSource = Me.DS1
        Me.DataGridNotifications.Location = New System.Drawing.Point(-2, 1)
        Me.DataGridNotifications.Name = "DataGridNotifications"
        Me.DataGridNotifications.ReadOnly = True
        Me.DataGridNotifications.RowHeadersVisible = False
        Me.DataGridNotifications.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridNotifications.Size = New System.Drawing.Size(1041, 632)
        Me.DataGridNotifications.TabIndex = 0
        '
        'PostIDDataGridViewTextBoxColumn
        '
        Me.PostIDDataGridViewTextBoxColumn.DataPropertyName = "postID"
        Me.PostIDDataGridViewTextBoxColumn.HeaderText = "Call#"
        Me.PostIDDataGridViewTextBoxColumn.Name = "PostIDDataGridViewTextBoxColumn"
        Me.PostIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.PostIDDataGridViewTextBoxColumn.Width = 50
        '
        'postQueue
        '
        Me.postQueue.DataPropertyName = "postQueue"
        Me.postQueue.HeaderText = "Queue"
        Me.postQueue.Name = "postQueue"
        Me.postQueue.ReadOnly = True
        '
        'PostVersionDataGridViewTextBoxColumn
        '
        Me.PostVersionDataGridViewTextBoxColumn.DataPropertyName = "postVersion"
        Me.PostVersionDataGridViewTextBoxColumn.HeaderText = "Version"
        Me.PostVersionDataGridViewTextBoxColumn.Name = "PostVersionDataGridViewTextBoxColumn"
        Me.PostVersionDataGridViewTextBoxColumn.ReadOnly = True
        Me.PostVersionDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PostVersionDataGridViewTextBoxColumn.Width = 80
        '
        'PostUserDataGridViewTextBoxColumn
        '
        Me.PostUserDataGridViewTextBoxColumn.DataPropertyName = "postUser"
        Me.PostUserDataGridViewTextBoxColumn.HeaderText = "User"
        Me.PostUserDataGridViewTextBoxColumn.Name = "PostUserDataGridViewTextBoxColumn"
        Me.PostUserDataGridViewTextBoxColumn.ReadOnly = True
        Me.PostUserDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PostTypeDataGridViewTextBoxColumn
        '
        Me.PostTypeDataGridViewTextBoxColumn.DataPropertyName = "postType"
        Me.PostTypeDataGridViewTextBoxColumn.HeaderText = "Type"
        Me.PostTypeDataGridViewTextBoxColumn.Name = "PostTypeDataGridViewTextBoxColumn"
        Me.PostTypeDataGridViewTextBoxColumn.ReadOnly = True
        Me.PostTypeDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PostProdDataGridViewTextBoxColumn
        '
        Me.PostProdDataGridViewTextBoxColumn.DataPropertyName = "postProd"
        Me.PostProdDataGridViewTextBoxColumn.HeaderText = "Product"
        Me.PostProdDataGridViewTextBoxColumn.Name = "PostProdDataGridViewTextBoxColumn"
        Me.PostProdDataGridViewTextBoxColumn.ReadOnly = True
        Me.PostProdDataGridViewTextBoxColumn.Width = 85
        '
        'PostSubDataGridViewTextBoxColumn
        '
        Me.PostSubDataGridViewTextBoxColumn.DataPropertyName = "postSub"
        Me.PostSubDataGridViewTextBoxColumn.HeaderText = "Subject"
        Me.PostSubDataGridViewTextBoxColumn.Name = "PostSubDataGridViewTextBoxColumn"
        Me.PostSubDataGridViewTextBoxColumn.ReadOnly = True
        Me.PostSubDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PostSubDataGridViewTextBoxColumn.Width = 150
        '
        'PostBodyDataGridViewTextBoxColumn
        '
        Me.PostBodyDataGridViewTextBoxColumn.DataPropertyName = "postBody"
        Me.PostBodyDataGridViewTextBoxColumn.HeaderText = "Body"
        Me.PostBodyDataGridViewTextBoxColumn.Name = "PostBodyDataGridViewTextBoxColumn"
        Me.PostBodyDataGridViewTextBoxColumn.ReadOnly = True
        Me.PostBodyDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PostBodyDataGridViewTextBoxColumn.Width = 150
        '
        'PostTimeStampDataGridViewTextBoxColumn
        '
        Me.PostTimeStampDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.PostTimeStampDataGridViewTextBoxColumn.DataPropertyName = "postTimeStamp"
        Me.PostTimeStampDataGridViewTextBoxColumn.HeaderText = "TimeStamp"
        Me.PostTimeStampDataGridViewTextBoxColumn.Name = "PostTimeStampDataGridViewTextBoxColumn"
        Me.PostTimeStampDataGridViewTextBoxColumn.ReadOnly = True
        Me.PostTimeStampDataGridViewTextBoxColumn.Width = 5
        '
        'sev
        '
        Me.sev.DataPropertyName = "postSev"
        Me.sev.HeaderText = "sev"
        Me.sev.Name = "sev"
        Me.sev.ReadOnly = True
        Me.sev.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.sev.Visible = False
        '
        'Context
        '
        Me.Context.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ApproveToolStripMenuItem, Me.DenyToolStripMenuItem})
        Me.Context.Name = "Context"
        Me.Context.Size = New System.Drawing.Size(120, 48)
        '
        'ApproveToolStripMenuItem
        '
        Me.ApproveToolStripMenuItem.Image = My.Resources.Resources.documents_preferences
        Me.ApproveToolStripMenuItem.Name = "ApproveToolStripMenuItem"
        Me.ApproveToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.ApproveToolStripMenuItem.Text = "Approve"
        '
        'DenyToolStripMenuItem
        '
        Me.DenyToolStripMenuItem.Image = My.Resources.Resources.document_error
        Me.DenyToolStripMenuItem.Name = "DenyToolStripMenuItem"
        Me.DenyToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.DenyToolStripMenuItem.Text = "Deny"
        '
        'DS1
        '
        Me.DS1.DataSetName = "NewDataSet"
        Me.DS1.Tables.AddRange(New System.Data.DataTable() {Me.PULSE})
        '
        'PULSE
        '
        Me.PULSE.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10})
        Me.PULSE.Constraints.AddRange(New System.Data.Constraint() {New System.Data.UniqueConstraint("Constraint1", New String() {"postID"}, True)})
        Me.PULSE.PrimaryKey = New System.Data.DataColumn() {Me.DataColumn1}
        Me.PULSE.TableName = "PULSE"
        '
        'DataColumn1
        '
        Me.DataColumn1.AllowDBNull = False
        Me.DataColumn1.Caption = "Call#"
        Me.DataColumn1.ColumnName = "postID"
        '
        'DataColumn2
        '
        Me.DataColumn2.Caption = "Post User"
        Me.DataColumn2.ColumnName = "postUser"
        '
        'DataColumn3
        '
        Me.DataColumn3.Caption = "Subject"
        Me.DataColumn3.ColumnName = "postSub"
        '
        'DataColumn4
        '
        Me.DataColumn4.Caption = "Body"
        Me.DataColumn4.ColumnName = "postBody"
        '
        'DataColumn5
        '
        Me.DataColumn5.Caption = "Product"
        Me.DataColumn5.ColumnName = "postProd"
        '
        'DataColumn6
        '
        Me.DataColumn6.Caption = "Type"
        Me.DataColumn6.ColumnName = "postType"
        '
        'DataColumn7
        '
        Me.DataColumn7.Caption = "Version"
        Me.DataColumn7.ColumnName = "postVersion"
        '
        'DataColumn8
        '
        Me.DataColumn8.Caption = "TimeStamp"
        Me.DataColumn8.ColumnName = "postTimeStamp"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "postQueue"
        Me.DataColumn9.DefaultValue = ""
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "postSev"
        Me.DataColumn10.DefaultValue = ""
        '
        'TimerRefresh
        '
        Me.TimerRefresh.Interval = 300000
        '
        'PULSEvalidation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1040, 633)
        Me.Controls.Add(Me.DataGridNotifications)
        Me.MinimizeBox = False
        Me.Name = "PULSEvalidation"
        Me.Text = "Pending PULSE Approvals"
        CType(Me.DataGridNotifications, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Context.ResumeLayout(False)
        CType(Me.DS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PULSE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridNotifications As DataGridView
    Friend WithEvents DS1 As DataSet
    Friend WithEvents PULSE As DataTable
    Friend WithEvents DataColumn1 As DataColumn
    Friend WithEvents DataColumn2 As DataColumn
    Friend WithEvents DataColumn3 As DataColumn
    Friend WithEvents DataColumn4 As DataColumn
    Friend WithEvents DataColumn5 As DataColumn
    Friend WithEvents DataColumn6 As DataColumn
    Friend WithEvents DataColumn7 As DataColumn
    Friend WithEvents DataColumn8 As DataColumn
    Friend WithEvents DataColumn9 As DataColumn
    Friend WithEvents DataColumn10 As DataColumn
    Friend WithEvents PostIDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents postQueue As DataGridViewTextBoxColumn
    Friend WithEvents PostVersionDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PostUserDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PostTypeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PostProdDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PostSubDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PostBodyDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PostTimeStampDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents sev As DataGridViewTextBoxColumn
    Friend WithEvents TimerRefresh As Timer
    Friend WithEvents Context As ContextMenuStrip
    Friend WithEvents ApproveToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DenyToolStripMenuItem As ToolStripMenuItem
End Class
