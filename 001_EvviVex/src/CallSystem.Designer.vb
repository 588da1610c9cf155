Partial Class CallSystem
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CallSystem))
        Me.ComboQueue = New System.Windows.Forms.ComboBox()
        Me.QUEUESBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Data1 = New EvviVex.Data()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataGridCalls = New System.Windows.Forms.DataGridView()
        Me.PROBNUMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRODUCTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.category = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.prodCat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DevQTr2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRBSEVDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.docs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.newcall = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.idleTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fupind = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SCIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.devQTR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ABSTRACTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CUSNMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CUSCONDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.caltyp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QUEUEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LastUpdate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LstUpdt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CHDOPN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CALSTS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coder = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tester = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Updated = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TargetDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DueDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ptflist = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MsgBoardText = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DocText = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.openedBy = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CUSNUM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.devyear = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.finalTester = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Context = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ChangeProductToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeQueueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeSeverityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseCallToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HoldCallsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintCallToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintEvalInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetDueDateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetTargetDateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnlockBusyCallToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CALLHISTBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.PROBNUM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SCID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRBSEV = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CALLSTATUS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ABSTRACT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CUSNME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CUSCON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRODUCT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COMCNTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CALLTYPEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxCalls = New System.Windows.Forms.TextBox()
        Me.ButtonRefresh = New System.Windows.Forms.Button()
        Me.TM1 = New System.Windows.Forms.Timer(Me.components)
        Me.ButtonFilterCalls = New System.Windows.Forms.Button()
        Me.FilterContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CallTypesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OtherFiltersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FilterSCIDToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FilterSCIDSevToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FilterSevToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResetFilterToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Labellastrefresh = New System.Windows.Forms.Label()
        Me.ButtonPrintRls = New System.Windows.Forms.Button()
        Me.ButtonAdd = New System.Windows.Forms.Button()
        Me.ButtonSearch = New System.Windows.Forms.Button()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.ButtonNewQueue = New System.Windows.Forms.Button()
        Me.ButtonSort = New System.Windows.Forms.Button()
        Me.ButtonNotifications = New System.Windows.Forms.Button()
        Me.ButtonStats = New System.Windows.Forms.Button()
        Me.BackgroundWorker = New System.ComponentModel.BackgroundWorker()
        Me.ButtonHideColumns = New System.Windows.Forms.Button()
        Me.CALLHISTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CALLHISTTableAdapter = New EvviVex.DataTableAdapters.CALLHISTTableAdapter()
        Me.QUEUESTableAdapter = New EvviVex.DataTableAdapters.QUEUESTableAdapter()
        Me.CallcodeTableAdapter = New EvviVex.DataTableAdapters.callcodeTableAdapter()
        Me.SprdataTableAdapter = New EvviVex.DataTableAdapters.SPRDATATableAdapter()
        Me.SPRDATABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBusy = New System.Windows.Forms.PictureBox()
        Me.MonCustTableAdapter = New EvviVex.DataTableAdapters.monCustTableAdapter()
        Me.MonCust_BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupGAPulse = New System.Windows.Forms.GroupBox()
        Me.ButtonGA = New System.Windows.Forms.Button()
        Me.ButtonApprovePulse = New System.Windows.Forms.Button()
        Me.idleTimer = New System.Windows.Forms.Timer(Me.components)
        CType(Me.QUEUESBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Data1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridCalls, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Context.SuspendLayout()
        CType(Me.CALLHISTBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FilterContextMenuStrip.SuspendLayout()
        CType(Me.CALLHISTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPRDATABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBusy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MonCust_BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupGAPulse.SuspendLayout()
        Me.SuspendLayout()
        '
        'ComboQueue
        '
        Me.ComboQueue.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboQueue.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboQueue.DataSource = Me.QUEUESBindingSource
        Me.ComboQueue.DisplayMember = "QUEUE"
        Me.ComboQueue.FormattingEnabled = True
        Me.ComboQueue.Location = New System.Drawing.Point(525, 16)
        Me.ComboQueue.Name = "ComboQueue"
        Me.ComboQueue.Size = New System.Drawing.Size(71, 21)
        Me.ComboQueue.TabIndex = 2
        Me.ComboQueue.ValueMember = "QUEUE"
        '
        'QUEUESBindingSource
        '
        Me.QUEUESBindingSource.DataMember = "QUEUES"
        Me.QUEUESBindingSource.DataSource = Me.Data1
        '
        'Data1
        '
        Me.Data1.DataSetName = "Data"
        Me.Data1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(477, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Queue:"
        '
        'DataGridCalls
        '
        Me.DataGridCalls.AllowUserToAddRows = False
        Me.DataGridCalls.AllowUserToDeleteRows = False
        Me.DataGridCalls.AllowUserToResizeRows = False
        Me.DataGridCalls.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridCalls.AutoGenerateColumns = False
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridCalls.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridCalls.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridCalls.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PROBNUMDataGridViewTextBoxColumn, Me.PRODUCTDataGridViewTextBoxColumn, Me.category, Me.prodCat, Me.DevQTr2, Me.PRBSEVDataGridViewTextBoxColumn, Me.docs, Me.newcall, Me.idleTime, Me.fupind, Me.SCIDDataGridViewTextBoxColumn, Me.devQTR, Me.ABSTRACTDataGridViewTextBoxColumn, Me.CUSNMEDataGridViewTextBoxColumn, Me.CUSCONDataGridViewTextBoxColumn, Me.caltyp, Me.QUEUEDataGridViewTextBoxColumn, Me.LastUpdate, Me.LstUpdt, Me.CHDOPN, Me.CALSTS, Me.coder, Me.tester, Me.Updated, Me.TargetDate, Me.DueDate, Me.ptflist, Me.MsgBoardText, Me.DocText, Me.openedBy, Me.CUSNUM, Me.devyear, Me.finalTester})
        Me.DataGridCalls.ContextMenuStrip = Me.Context
        Me.DataGridCalls.DataSource = Me.CALLHISTBindingSource1
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridCalls.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridCalls.Location = New System.Drawing.Point(12, 61)
        Me.DataGridCalls.Name = "DataGridCalls"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridCalls.RowHeadersDefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridCalls.RowHeadersVisible = False
        Me.DataGridCalls.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridCalls.Size = New System.Drawing.Size(1029, 541)
        Me.DataGridCalls.TabIndex = 0
        '
        'PROBNUMDataGridViewTextBoxColumn
        '
        Me.PROBNUMDataGridViewTextBoxColumn.DataPropertyName = "PROBNUM"
        Me.PROBNUMDataGridViewTextBoxColumn.HeaderText = "Call #"
        Me.PROBNUMDataGridViewTextBoxColumn.MinimumWidth = 40
        Me.PROBNUMDataGridViewTextBoxColumn.Name = "PROBNUMDataGridViewTextBoxColumn"
        Me.PROBNUMDataGridViewTextBoxColumn.ReadOnly = True
        Me.PROBNUMDataGridViewTextBoxColumn.Width = 58
        '
        'PRODUCTDataGridViewTextBoxColumn
        '
        Me.PRODUCTDataGridViewTextBoxColumn.DataPropertyName = "PRODUCT"
        Me.PRODUCTDataGridViewTextBoxColumn.HeaderText = "Product"
        Me.PRODUCTDataGridViewTextBoxColumn.MinimumWidth = 40
        Me.PRODUCTDataGridViewTextBoxColumn.Name = "PRODUCTDataGridViewTextBoxColumn"
        Me.PRODUCTDataGridViewTextBoxColumn.ReadOnly = True
        Me.PRODUCTDataGridViewTextBoxColumn.Width = 150
        '
        'category
        '
        Me.category.DataPropertyName = "category"
        Me.category.HeaderText = "cat"
        Me.category.Name = "category"
        Me.category.ReadOnly = True
        Me.category.Visible = False
        '
        'prodCat
        '
        Me.prodCat.HeaderText = "Product Category"
        Me.prodCat.MinimumWidth = 40
        Me.prodCat.Name = "prodCat"
        Me.prodCat.ReadOnly = True
        Me.prodCat.Width = 140
        '
        'DevQTr2
        '
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DevQTr2.DefaultCellStyle = DataGridViewCellStyle26
        Me.DevQTr2.HeaderText = "Parcel"
        Me.DevQTr2.MinimumWidth = 20
        Me.DevQTr2.Name = "DevQTr2"
        Me.DevQTr2.ReadOnly = True
        Me.DevQTr2.Visible = False
        Me.DevQTr2.Width = 45
        '
        'PRBSEVDataGridViewTextBoxColumn
        '
        Me.PRBSEVDataGridViewTextBoxColumn.DataPropertyName = "PRBSEV"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PRBSEVDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle23
        Me.PRBSEVDataGridViewTextBoxColumn.HeaderText = "Sev"
        Me.PRBSEVDataGridViewTextBoxColumn.MinimumWidth = 30
        Me.PRBSEVDataGridViewTextBoxColumn.Name = "PRBSEVDataGridViewTextBoxColumn"
        Me.PRBSEVDataGridViewTextBoxColumn.ReadOnly = True
        Me.PRBSEVDataGridViewTextBoxColumn.Width = 45
        '
        'docs
        '
        Me.docs.DataPropertyName = "docs"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.docs.DefaultCellStyle = DataGridViewCellStyle24
        Me.docs.HeaderText = "Files"
        Me.docs.MinimumWidth = 20
        Me.docs.Name = "docs"
        Me.docs.ReadOnly = True
        Me.docs.Width = 36
        '
        'newcall
        '
        Me.newcall.DataPropertyName = "newcall"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.newcall.DefaultCellStyle = DataGridViewCellStyle27
        Me.newcall.HeaderText = "New Call"
        Me.newcall.MinimumWidth = 20
        Me.newcall.Name = "newcall"
        Me.newcall.ReadOnly = True
        Me.newcall.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.newcall.Width = 36
        '
        'idleTime
        '
        Me.idleTime.DataPropertyName = "idleTime"
        DataGridViewCellStyle28.NullValue = " "
        Me.idleTime.DefaultCellStyle = DataGridViewCellStyle28
        Me.idleTime.HeaderText = "Call Back Timer"
        Me.idleTime.MinimumWidth = 20
        Me.idleTime.Name = "idleTime"
        Me.idleTime.ReadOnly = True
        Me.idleTime.Width = 50
        '
        'fupind
        '
        Me.fupind.DataPropertyName = "fupind"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.fupind.DefaultCellStyle = DataGridViewCellStyle29
        Me.fupind.HeaderText = "Busy"
        Me.fupind.MinimumWidth = 20
        Me.fupind.Name = "fupind"
        Me.fupind.ReadOnly = True
        Me.fupind.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.fupind.Width = 37
        '
        'SCIDDataGridViewTextBoxColumn
        '
        Me.SCIDDataGridViewTextBoxColumn.DataPropertyName = "SCID"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.SCIDDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle30
        Me.SCIDDataGridViewTextBoxColumn.HeaderText = "SCID"
        Me.SCIDDataGridViewTextBoxColumn.MinimumWidth = 15
        Me.SCIDDataGridViewTextBoxColumn.Name = "SCIDDataGridViewTextBoxColumn"
        Me.SCIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.SCIDDataGridViewTextBoxColumn.Width = 57
        '
        'devQTR
        '
        Me.devQTR.DataPropertyName = "devQTR"
        Me.devQTR.HeaderText = "Parcel"
        Me.devQTR.MinimumWidth = 20
        Me.devQTR.Name = "devQTR"
        Me.devQTR.ReadOnly = True
        Me.devQTR.Width = 45
        '
        'ABSTRACTDataGridViewTextBoxColumn
        '
        Me.ABSTRACTDataGridViewTextBoxColumn.DataPropertyName = "ABSTRACT"
        Me.ABSTRACTDataGridViewTextBoxColumn.HeaderText = "Abstract"
        Me.ABSTRACTDataGridViewTextBoxColumn.MinimumWidth = 150
        Me.ABSTRACTDataGridViewTextBoxColumn.Name = "ABSTRACTDataGridViewTextBoxColumn"
        Me.ABSTRACTDataGridViewTextBoxColumn.ReadOnly = True
        Me.ABSTRACTDataGridViewTextBoxColumn.Width = 328
        '
        'CUSNMEDataGridViewTextBoxColumn
        '
        Me.CUSNMEDataGridViewTextBoxColumn.DataPropertyName = "CUSNME"
        Me.CUSNMEDataGridViewTextBoxColumn.HeaderText = "Customer Name"
        Me.CUSNMEDataGridViewTextBoxColumn.MinimumWidth = 120
        Me.CUSNMEDataGridViewTextBoxColumn.Name = "CUSNMEDataGridViewTextBoxColumn"
        Me.CUSNMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.CUSNMEDataGridViewTextBoxColumn.Width = 191
        '
        'CUSCONDataGridViewTextBoxColumn
        '
        Me.CUSCONDataGridViewTextBoxColumn.DataPropertyName = "CUSCON"
        Me.CUSCONDataGridViewTextBoxColumn.HeaderText = "Customer Contact"
        Me.CUSCONDataGridViewTextBoxColumn.MinimumWidth = 60
        Me.CUSCONDataGridViewTextBoxColumn.Name = "CUSCONDataGridViewTextBoxColumn"
        Me.CUSCONDataGridViewTextBoxColumn.ReadOnly = True
        Me.CUSCONDataGridViewTextBoxColumn.Width = 108
        '
        'caltyp
        '
        Me.caltyp.DataPropertyName = "caltyp"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.caltyp.DefaultCellStyle = DataGridViewCellStyle31
        Me.caltyp.HeaderText = "Call Type"
        Me.caltyp.MinimumWidth = 30
        Me.caltyp.Name = "caltyp"
        Me.caltyp.ReadOnly = True
        Me.caltyp.Width = 42
        '
        'QUEUEDataGridViewTextBoxColumn
        '
        Me.QUEUEDataGridViewTextBoxColumn.DataPropertyName = "QUEUE"
        Me.QUEUEDataGridViewTextBoxColumn.HeaderText = "QUEUE"
        Me.QUEUEDataGridViewTextBoxColumn.MinimumWidth = 45
        Me.QUEUEDataGridViewTextBoxColumn.Name = "QUEUEDataGridViewTextBoxColumn"
        Me.QUEUEDataGridViewTextBoxColumn.ReadOnly = True
        Me.QUEUEDataGridViewTextBoxColumn.Visible = False
        '
        'LastUpdate
        '
        Me.LastUpdate.DataPropertyName = "lastupdate"
        Me.LastUpdate.HeaderText = "Last Updated By"
        Me.LastUpdate.MinimumWidth = 45
        Me.LastUpdate.Name = "LastUpdate"
        Me.LastUpdate.ReadOnly = True
        '
        'LstUpdt
        '
        Me.LstUpdt.DataPropertyName = "LstUpdt"
        Me.LstUpdt.HeaderText = "Last Update Date Time"
        Me.LstUpdt.MinimumWidth = 45
        Me.LstUpdt.Name = "LstUpdt"
        Me.LstUpdt.ReadOnly = True
        Me.LstUpdt.Width = 129
        '
        'CHDOPN
        '
        Me.CHDOPN.DataPropertyName = "CHDOPN"
        Me.CHDOPN.HeaderText = "Open Date"
        Me.CHDOPN.MinimumWidth = 45
        Me.CHDOPN.Name = "CHDOPN"
        Me.CHDOPN.ReadOnly = True
        Me.CHDOPN.Width = 129
        '
        'CALSTS
        '
        Me.CALSTS.DataPropertyName = "CALSTS"
        Me.CALSTS.HeaderText = "CALSTS"
        Me.CALSTS.MinimumWidth = 45
        Me.CALSTS.Name = "CALSTS"
        Me.CALSTS.ReadOnly = True
        Me.CALSTS.Visible = False
        '
        'coder
        '
        Me.coder.DataPropertyName = "coder"
        Me.coder.HeaderText = "coder"
        Me.coder.Name = "coder"
        Me.coder.ReadOnly = True
        Me.coder.Visible = False
        '
        'tester
        '
        Me.tester.DataPropertyName = "tester"
        Me.tester.HeaderText = "tester"
        Me.tester.Name = "tester"
        Me.tester.ReadOnly = True
        Me.tester.Visible = False
        '
        'Updated
        '
        Me.Updated.DataPropertyName = "Updated"
        Me.Updated.HeaderText = "Updated"
        Me.Updated.Name = "Updated"
        Me.Updated.ReadOnly = True
        Me.Updated.Visible = False
        '
        'TargetDate
        '
        Me.TargetDate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.TargetDate.DataPropertyName = "TargetDate"
        Me.TargetDate.HeaderText = "Target Date"
        Me.TargetDate.MinimumWidth = 45
        Me.TargetDate.Name = "TargetDate"
        Me.TargetDate.ReadOnly = True
        Me.TargetDate.Width = 45
        '
        'DueDate
        '
        Me.DueDate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.DueDate.DataPropertyName = "DueDate"
        Me.DueDate.HeaderText = "Due Date"
        Me.DueDate.MinimumWidth = 45
        Me.DueDate.Name = "DueDate"
        Me.DueDate.ReadOnly = True
        Me.DueDate.Width = 45
        '
        'ptflist
        '
        Me.ptflist.DataPropertyName = "ptflist"
        Me.ptflist.HeaderText = "ptflist"
        Me.ptflist.Name = "ptflist"
        Me.ptflist.ReadOnly = True
        Me.ptflist.Visible = False
        '
        'MsgBoardText
        '
        Me.MsgBoardText.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.MsgBoardText.DataPropertyName = "MsgBoardText"
        Me.MsgBoardText.HeaderText = "Message Board"
        Me.MsgBoardText.MinimumWidth = 45
        Me.MsgBoardText.Name = "MsgBoardText"
        Me.MsgBoardText.ReadOnly = True
        Me.MsgBoardText.Width = 45
        '
        'DocText
        '
        Me.DocText.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.DocText.DataPropertyName = "DocText"
        Me.DocText.HeaderText = "Documentation"
        Me.DocText.MinimumWidth = 45
        Me.DocText.Name = "DocText"
        Me.DocText.ReadOnly = True
        Me.DocText.Width = 45
        '
        'openedBy
        '
        Me.openedBy.DataPropertyName = "openedBy"
        Me.openedBy.HeaderText = "Opened By"
        Me.openedBy.MinimumWidth = 45
        Me.openedBy.Name = "openedBy"
        '
        'CUSNUM
        '
        Me.CUSNUM.DataPropertyName = "CUSNUM"
        Me.CUSNUM.HeaderText = "CUSNUM"
        Me.CUSNUM.Name = "CUSNUM"
        Me.CUSNUM.Visible = False
        '
        'devyear
        '
        Me.devyear.DataPropertyName = "devyear"
        Me.devyear.HeaderText = "devyear"
        Me.devyear.Name = "devyear"
        Me.devyear.Visible = False
        '
        'finalTester
        '
        Me.finalTester.DataPropertyName = "finalTester"
        Me.finalTester.HeaderText = "finalTester"
        Me.finalTester.Name = "finalTester"
        Me.finalTester.Visible = False
        '
        'Context
        '
        Me.Context.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChangeProductToolStripMenuItem, Me.ChangeQueueToolStripMenuItem, Me.ChangeSeverityToolStripMenuItem, Me.CloseCallToolStripMenuItem, Me.HoldCallsToolStripMenuItem, Me.PrintCallToolStripMenuItem, Me.PrintEvalInformationToolStripMenuItem, Me.SetDueDateToolStripMenuItem, Me.SetTargetDateToolStripMenuItem, Me.UnlockBusyCallToolStripMenuItem})
        Me.Context.Name = "Context"
        Me.Context.Size = New System.Drawing.Size(190, 224)
        '
        'ChangeProductToolStripMenuItem
        '
        Me.ChangeProductToolStripMenuItem.Image = My.Resources.Resources.documents_preferences
        Me.ChangeProductToolStripMenuItem.Name = "ChangeProductToolStripMenuItem"
        Me.ChangeProductToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ChangeProductToolStripMenuItem.Text = "Change Product"
        '
        'ChangeQueueToolStripMenuItem
        '
        Me.ChangeQueueToolStripMenuItem.Image = My.Resources.Resources.server_into
        Me.ChangeQueueToolStripMenuItem.Name = "ChangeQueueToolStripMenuItem"
        Me.ChangeQueueToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ChangeQueueToolStripMenuItem.Text = "Change Queue"
        '
        'ChangeSeverityToolStripMenuItem
        '
        Me.ChangeSeverityToolStripMenuItem.Image = My.Resources.Resources.up_down
        Me.ChangeSeverityToolStripMenuItem.Name = "ChangeSeverityToolStripMenuItem"
        Me.ChangeSeverityToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ChangeSeverityToolStripMenuItem.Text = "Change Severity"
        '
        'CloseCallToolStripMenuItem
        '
        Me.CloseCallToolStripMenuItem.Image = My.Resources.Resources.delete
        Me.CloseCallToolStripMenuItem.Name = "CloseCallToolStripMenuItem"
        Me.CloseCallToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.CloseCallToolStripMenuItem.Text = "Close Call"
        '
        'HoldCallsToolStripMenuItem
        '
        Me.HoldCallsToolStripMenuItem.Image = My.Resources.Resources.media_pause
        Me.HoldCallsToolStripMenuItem.Name = "HoldCallsToolStripMenuItem"
        Me.HoldCallsToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.HoldCallsToolStripMenuItem.Text = "&Hold Calls"
        '
        'PrintCallToolStripMenuItem
        '
        Me.PrintCallToolStripMenuItem.Image = My.Resources.Resources.printer3
        Me.PrintCallToolStripMenuItem.Name = "PrintCallToolStripMenuItem"
        Me.PrintCallToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.PrintCallToolStripMenuItem.Text = "Print Call"
        '
        'PrintEvalInformationToolStripMenuItem
        '
        Me.PrintEvalInformationToolStripMenuItem.Image = My.Resources.Resources.note_find
        Me.PrintEvalInformationToolStripMenuItem.Name = "PrintEvalInformationToolStripMenuItem"
        Me.PrintEvalInformationToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.PrintEvalInformationToolStripMenuItem.Text = "Print Eval Information"
        '
        'SetDueDateToolStripMenuItem
        '
        Me.SetDueDateToolStripMenuItem.Image = My.Resources.Resources.calendar
        Me.SetDueDateToolStripMenuItem.Name = "SetDueDateToolStripMenuItem"
        Me.SetDueDateToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.SetDueDateToolStripMenuItem.Text = "Set Due Date"
        '
        'SetTargetDateToolStripMenuItem
        '
        Me.SetTargetDateToolStripMenuItem.Image = My.Resources.Resources.calendar
        Me.SetTargetDateToolStripMenuItem.Name = "SetTargetDateToolStripMenuItem"
        Me.SetTargetDateToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.SetTargetDateToolStripMenuItem.Text = "Set Target Date"
        '
        'UnlockBusyCallToolStripMenuItem
        '
        Me.UnlockBusyCallToolStripMenuItem.Image = My.Resources.Resources.lock_open1
        Me.UnlockBusyCallToolStripMenuItem.Name = "UnlockBusyCallToolStripMenuItem"
        Me.UnlockBusyCallToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.UnlockBusyCallToolStripMenuItem.Text = "Unlock Busy Call"
        '
        'CALLHISTBindingSource1
        '
        Me.CALLHISTBindingSource1.DataMember = "CALLHIST"
        Me.CALLHISTBindingSource1.DataSource = Me.Data1
        '
        'PROBNUM
        '
        Me.PROBNUM.DataPropertyName = "PROBNUM"
        Me.PROBNUM.HeaderText = "Call #"
        Me.PROBNUM.Name = "PROBNUM"
        '
        'SCID
        '
        Me.SCID.DataPropertyName = "SCID"
        Me.SCID.HeaderText = "SCID"
        Me.SCID.Name = "SCID"
        '
        'PRBSEV
        '
        Me.PRBSEV.DataPropertyName = "PRBSEV"
        Me.PRBSEV.HeaderText = "Sev"
        Me.PRBSEV.Name = "PRBSEV"
        '
        'CALLSTATUS
        '
        Me.CALLSTATUS.DataPropertyName = "CALLSTATUS"
        Me.CALLSTATUS.HeaderText = "Status"
        Me.CALLSTATUS.Name = "CALLSTATUS"
        '
        'ABSTRACT
        '
        Me.ABSTRACT.DataPropertyName = "ABSTRACT"
        Me.ABSTRACT.HeaderText = "Abstract"
        Me.ABSTRACT.Name = "ABSTRACT"
        '
        'CUSNME
        '
        Me.CUSNME.DataPropertyName = "CUSNME"
        Me.CUSNME.HeaderText = "Customer Name"
        Me.CUSNME.Name = "CUSNME"
        '
        'CUSCON
        '
        Me.CUSCON.DataPropertyName = "CUSCON"
        Me.CUSCON.HeaderText = "Customer Contact"
        Me.CUSCON.Name = "CUSCON"
        '
        'PRODUCT
        '
        Me.PRODUCT.DataPropertyName = "PRODUCT"
        Me.PRODUCT.HeaderText = "Product"
        Me.PRODUCT.Name = "PRODUCT"
        '
        'COMCNTDataGridViewTextBoxColumn
        '
        Me.COMCNTDataGridViewTextBoxColumn.DataPropertyName = "COMCNT"
        Me.COMCNTDataGridViewTextBoxColumn.HeaderText = "COMCNT"
        Me.COMCNTDataGridViewTextBoxColumn.Name = "COMCNTDataGridViewTextBoxColumn"
        Me.COMCNTDataGridViewTextBoxColumn.Visible = False
        '
        'CALLTYPEDataGridViewTextBoxColumn
        '
        Me.CALLTYPEDataGridViewTextBoxColumn.DataPropertyName = "CALLTYPE"
        Me.CALLTYPEDataGridViewTextBoxColumn.HeaderText = "CALLTYPE"
        Me.CALLTYPEDataGridViewTextBoxColumn.Name = "CALLTYPEDataGridViewTextBoxColumn"
        Me.CALLTYPEDataGridViewTextBoxColumn.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(644, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Calls:"
        '
        'TextBoxCalls
        '
        Me.TextBoxCalls.Enabled = False
        Me.TextBoxCalls.Location = New System.Drawing.Point(682, 18)
        Me.TextBoxCalls.Name = "TextBoxCalls"
        Me.TextBoxCalls.Size = New System.Drawing.Size(48, 20)
        Me.TextBoxCalls.TabIndex = 4
        Me.TextBoxCalls.TabStop = False
        Me.TextBoxCalls.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonRefresh
        '
        Me.ButtonRefresh.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.ButtonRefresh.Image = CType(resources.GetObject("ButtonRefresh.Image"), System.Drawing.Image)
        Me.ButtonRefresh.Location = New System.Drawing.Point(602, 14)
        Me.ButtonRefresh.Name = "ButtonRefresh"
        Me.ButtonRefresh.Size = New System.Drawing.Size(36, 23)
        Me.ButtonRefresh.TabIndex = 1
        Me.ButtonRefresh.UseVisualStyleBackColor = True
        '
        'TM1
        '
        Me.TM1.Interval = 12000
        '
        'ButtonFilterCalls
        '
        Me.ButtonFilterCalls.ContextMenuStrip = Me.FilterContextMenuStrip
        Me.ButtonFilterCalls.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.ButtonFilterCalls.Image = CType(resources.GetObject("ButtonFilterCalls.Image"), System.Drawing.Image)
        Me.ButtonFilterCalls.Location = New System.Drawing.Point(129, 10)
        Me.ButtonFilterCalls.Name = "ButtonFilterCalls"
        Me.ButtonFilterCalls.Size = New System.Drawing.Size(46, 31)
        Me.ButtonFilterCalls.TabIndex = 7
        Me.ButtonFilterCalls.UseVisualStyleBackColor = True
        '
        'FilterContextMenuStrip
        '
        Me.FilterContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CallTypesToolStripMenuItem, Me.OtherFiltersToolStripMenuItem})
        Me.FilterContextMenuStrip.Name = "FilterContextMenuStrip"
        Me.FilterContextMenuStrip.Size = New System.Drawing.Size(156, 48)
        '
        'CallTypesToolStripMenuItem
        '
        Me.CallTypesToolStripMenuItem.Name = "CallTypesToolStripMenuItem"
        Me.CallTypesToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.CallTypesToolStripMenuItem.Text = "Filter Call Types"
        '
        'OtherFiltersToolStripMenuItem
        '
        Me.OtherFiltersToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FilterSCIDToolStripMenuItem1, Me.FilterSCIDSevToolStripMenuItem1, Me.FilterSevToolStripMenuItem1, Me.ResetFilterToolStripMenuItem1})
        Me.OtherFiltersToolStripMenuItem.Name = "OtherFiltersToolStripMenuItem"
        Me.OtherFiltersToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.OtherFiltersToolStripMenuItem.Text = "Other Filters"
        '
        'FilterSCIDToolStripMenuItem1
        '
        Me.FilterSCIDToolStripMenuItem1.Name = "FilterSCIDToolStripMenuItem1"
        Me.FilterSCIDToolStripMenuItem1.Size = New System.Drawing.Size(162, 22)
        Me.FilterSCIDToolStripMenuItem1.Text = "Filter SCID"
        '
        'FilterSCIDSevToolStripMenuItem1
        '
        Me.FilterSCIDSevToolStripMenuItem1.Name = "FilterSCIDSevToolStripMenuItem1"
        Me.FilterSCIDSevToolStripMenuItem1.Size = New System.Drawing.Size(162, 22)
        Me.FilterSCIDSevToolStripMenuItem1.Text = "Filter SCID && Sev"
        '
        'FilterSevToolStripMenuItem1
        '
        Me.FilterSevToolStripMenuItem1.Name = "FilterSevToolStripMenuItem1"
        Me.FilterSevToolStripMenuItem1.Size = New System.Drawing.Size(162, 22)
        Me.FilterSevToolStripMenuItem1.Text = "Filter Sev"
        '
        'ResetFilterToolStripMenuItem1
        '
        Me.ResetFilterToolStripMenuItem1.Name = "ResetFilterToolStripMenuItem1"
        Me.ResetFilterToolStripMenuItem1.Size = New System.Drawing.Size(162, 22)
        Me.ResetFilterToolStripMenuItem1.Text = "Reset Filter"
        '
        'Labellastrefresh
        '
        Me.Labellastrefresh.AutoSize = True
        Me.Labellastrefresh.Location = New System.Drawing.Point(811, 14)
        Me.Labellastrefresh.Name = "Labellastrefresh"
        Me.Labellastrefresh.Size = New System.Drawing.Size(77, 13)
        Me.Labellastrefresh.TabIndex = 8
        Me.Labellastrefresh.Text = "Last Updated: "
        '
        'ButtonPrintRls
        '
        Me.ButtonPrintRls.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.ButtonPrintRls.Image = CType(resources.GetObject("ButtonPrintRls.Image"), System.Drawing.Image)
        Me.ButtonPrintRls.Location = New System.Drawing.Point(181, 10)
        Me.ButtonPrintRls.Name = "ButtonPrintRls"
        Me.ButtonPrintRls.Size = New System.Drawing.Size(46, 31)
        Me.ButtonPrintRls.TabIndex = 9
        Me.ButtonPrintRls.UseVisualStyleBackColor = True
        '
        'ButtonAdd
        '
        Me.ButtonAdd.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.ButtonAdd.Image = CType(resources.GetObject("ButtonAdd.Image"), System.Drawing.Image)
        Me.ButtonAdd.Location = New System.Drawing.Point(233, 10)
        Me.ButtonAdd.Name = "ButtonAdd"
        Me.ButtonAdd.Size = New System.Drawing.Size(46, 31)
        Me.ButtonAdd.TabIndex = 10
        Me.ButtonAdd.UseVisualStyleBackColor = True
        '
        'ButtonSearch
        '
        Me.ButtonSearch.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.ButtonSearch.Image = CType(resources.GetObject("ButtonSearch.Image"), System.Drawing.Image)
        Me.ButtonSearch.Location = New System.Drawing.Point(285, 10)
        Me.ButtonSearch.Name = "ButtonSearch"
        Me.ButtonSearch.Size = New System.Drawing.Size(46, 31)
        Me.ButtonSearch.TabIndex = 11
        Me.ButtonSearch.UseVisualStyleBackColor = True
        '
        'ButtonNewQueue
        '
        Me.ButtonNewQueue.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.ButtonNewQueue.Image = CType(resources.GetObject("ButtonNewQueue.Image"), System.Drawing.Image)
        Me.ButtonNewQueue.Location = New System.Drawing.Point(337, 10)
        Me.ButtonNewQueue.Name = "ButtonNewQueue"
        Me.ButtonNewQueue.Size = New System.Drawing.Size(46, 31)
        Me.ButtonNewQueue.TabIndex = 12
        Me.ButtonNewQueue.UseVisualStyleBackColor = True
        '
        'ButtonSort
        '
        Me.ButtonSort.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.ButtonSort.Image = CType(resources.GetObject("ButtonSort.Image"), System.Drawing.Image)
        Me.ButtonSort.Location = New System.Drawing.Point(77, 10)
        Me.ButtonSort.Name = "ButtonSort"
        Me.ButtonSort.Size = New System.Drawing.Size(46, 31)
        Me.ButtonSort.TabIndex = 13
        Me.ButtonSort.UseVisualStyleBackColor = True
        '
        'ButtonNotifications
        '
        Me.ButtonNotifications.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ButtonNotifications.Image = CType(resources.GetObject("ButtonNotifications.Image"), System.Drawing.Image)
        Me.ButtonNotifications.Location = New System.Drawing.Point(25, 10)
        Me.ButtonNotifications.Name = "ButtonNotifications"
        Me.ButtonNotifications.Size = New System.Drawing.Size(46, 31)
        Me.ButtonNotifications.TabIndex = 14
        Me.ButtonNotifications.UseVisualStyleBackColor = True
        '
        'ButtonStats
        '
        Me.ButtonStats.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.ButtonStats.Image = CType(resources.GetObject("ButtonStats.Image"), System.Drawing.Image)
        Me.ButtonStats.Location = New System.Drawing.Point(748, 12)
        Me.ButtonStats.Name = "ButtonStats"
        Me.ButtonStats.Size = New System.Drawing.Size(46, 31)
        Me.ButtonStats.TabIndex = 15
        Me.ButtonStats.UseVisualStyleBackColor = True
        '
        'BackgroundWorker
        '
        Me.BackgroundWorker.WorkerReportsProgress = True
        '
        'ButtonHideColumns
        '
        Me.ButtonHideColumns.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.ButtonHideColumns.Image = CType(resources.GetObject("ButtonHideColumns.Image"), System.Drawing.Image)
        Me.ButtonHideColumns.Location = New System.Drawing.Point(390, 10)
        Me.ButtonHideColumns.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonHideColumns.Name = "ButtonHideColumns"
        Me.ButtonHideColumns.Size = New System.Drawing.Size(46, 31)
        Me.ButtonHideColumns.TabIndex = 17
        Me.ButtonHideColumns.UseVisualStyleBackColor = True
        '
        'CALLHISTBindingSource
        '
        Me.CALLHISTBindingSource.DataMember = "CALLHIST"
        Me.CALLHISTBindingSource.DataSource = Me.Data1
        '
        'CALLHISTTableAdapter
        '
        Me.CALLHISTTableAdapter.ClearBeforeFill = True
        '
        'QUEUESTableAdapter
        '
        Me.QUEUESTableAdapter.ClearBeforeFill = True
        '
        'CallcodeTableAdapter
        '
        Me.CallcodeTableAdapter.ClearBeforeFill = True
        '
        'SprdataTableAdapter
        '
        Me.SprdataTableAdapter.ClearBeforeFill = True
        '
        'SPRDATABindingSource
        '
        Me.SPRDATABindingSource.DataMember = "SPRDATA"
        Me.SPRDATABindingSource.DataSource = Me.Data1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(811, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 13)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "Busy:"
        '
        'PictureBusy
        '
        Me.PictureBusy.Image = My.Resources.Resources.nav_plain_red
        Me.PictureBusy.Location = New System.Drawing.Point(850, 30)
        Me.PictureBusy.Name = "PictureBusy"
        Me.PictureBusy.Size = New System.Drawing.Size(23, 25)
        Me.PictureBusy.TabIndex = 19
        Me.PictureBusy.TabStop = False
        '
        'MonCustTableAdapter
        '
        Me.MonCustTableAdapter.ClearBeforeFill = True
        '
        'MonCust_BindingSource
        '
        Me.MonCust_BindingSource.DataMember = "monCust"
        '
        'GroupGAPulse
        '
        Me.GroupGAPulse.Controls.Add(Me.ButtonGA)
        Me.GroupGAPulse.Controls.Add(Me.ButtonApprovePulse)
        Me.GroupGAPulse.Location = New System.Drawing.Point(944, 10)
        Me.GroupGAPulse.Name = "GroupGAPulse"
        Me.GroupGAPulse.Size = New System.Drawing.Size(108, 45)
        Me.GroupGAPulse.TabIndex = 20
        Me.GroupGAPulse.TabStop = False
        Me.GroupGAPulse.Text = "PULSE and GA"
        '
        'ButtonGA
        '
        Me.ButtonGA.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.ButtonGA.Image = CType(resources.GetObject("ButtonGA.Image"), System.Drawing.Image)
        Me.ButtonGA.Location = New System.Drawing.Point(55, 12)
        Me.ButtonGA.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonGA.Name = "ButtonGA"
        Me.ButtonGA.Size = New System.Drawing.Size(46, 31)
        Me.ButtonGA.TabIndex = 22
        Me.ButtonGA.UseVisualStyleBackColor = True
        '
        'ButtonApprovePulse
        '
        Me.ButtonApprovePulse.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.ButtonApprovePulse.Image = CType(resources.GetObject("ButtonApprovePulse.Image"), System.Drawing.Image)
        Me.ButtonApprovePulse.Location = New System.Drawing.Point(7, 12)
        Me.ButtonApprovePulse.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonApprovePulse.Name = "ButtonApprovePulse"
        Me.ButtonApprovePulse.Size = New System.Drawing.Size(46, 31)
        Me.ButtonApprovePulse.TabIndex = 21
        Me.ButtonApprovePulse.UseVisualStyleBackColor = True
        '
        'idleTimer
        '
        Me.idleTimer.Enabled = True
        Me.idleTimer.Interval = 300000
        '
        'CallSystem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1053, 606)
        Me.Controls.Add(Me.GroupGAPulse)
        Me.Controls.Add(Me.PictureBusy)
        Me.Controls.Add(Me.ButtonHideColumns)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ButtonStats)
        Me.Controls.Add(Me.ButtonNotifications)
        Me.Controls.Add(Me.ButtonNewQueue)
        Me.Controls.Add(Me.ButtonSearch)
        Me.Controls.Add(Me.ButtonAdd)
        Me.Controls.Add(Me.Labellastrefresh)
        Me.Controls.Add(Me.DataGridCalls)
        Me.Controls.Add(Me.ButtonPrintRls)
        Me.Controls.Add(Me.TextBoxCalls)
        Me.Controls.Add(Me.ButtonSort)
        Me.Controls.Add(Me.ButtonFilterCalls)
        Me.Controls.Add(Me.ButtonRefresh)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboQueue)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MinimizeBox = False
        Me.Name = "CallSystem"
        Me.Text = "CallSystem"
        CType(Me.QUEUESBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Data1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridCalls, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Context.ResumeLayout(False)
        CType(Me.CALLHISTBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FilterContextMenuStrip.ResumeLayout(False)
        CType(Me.CALLHISTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SPRDATABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBusy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MonCust_BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupGAPulse.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
