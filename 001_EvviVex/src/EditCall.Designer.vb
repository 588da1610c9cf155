<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EditCall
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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabCall = New System.Windows.Forms.TabPage()
        Me.TabComments = New System.Windows.Forms.TabPage()
        Me.TabEval = New System.Windows.Forms.TabPage()
        Me.TabCustomer = New System.Windows.Forms.TabPage()
        Me.PanelCall = New System.Windows.Forms.Panel()
        Me.LabelCustomer = New System.Windows.Forms.Label()
        Me.ComboCustomer = New System.Windows.Forms.ComboBox()
        Me.ButtonNewCustomer = New System.Windows.Forms.Button()
        Me.LabelCusnum = New System.Windows.Forms.Label()
        Me.LabelContact = New System.Windows.Forms.Label()
        Me.ComboContact = New System.Windows.Forms.ComboBox()
        Me.LabelPhone = New System.Windows.Forms.Label()
        Me.TextPhone = New System.Windows.Forms.TextBox()
        Me.LabelExt = New System.Windows.Forms.Label()
        Me.TextExt = New System.Windows.Forms.TextBox()
        Me.LabelProduct = New System.Windows.Forms.Label()
        Me.ComboProduct = New System.Windows.Forms.ComboBox()
        Me.LabelCallType = New System.Windows.Forms.Label()
        Me.ComboCallType = New System.Windows.Forms.ComboBox()
        Me.LabelSeverity = New System.Windows.Forms.Label()
        Me.ComboSeverity = New System.Windows.Forms.ComboBox()
        Me.LabelQueue = New System.Windows.Forms.Label()
        Me.ComboQueue = New System.Windows.Forms.ComboBox()
        Me.LabelStatus = New System.Windows.Forms.Label()
        Me.ComboStatus = New System.Windows.Forms.ComboBox()
        Me.LabelAbstract = New System.Windows.Forms.Label()
        Me.TextAbstract = New System.Windows.Forms.TextBox()
        Me.LabelSpecial = New System.Windows.Forms.Label()
        Me.LabelComment = New System.Windows.Forms.Label()
        Me.TextComment = New System.Windows.Forms.TextBox()
        Me.GroupParts = New System.Windows.Forms.GroupBox()
        Me.DataGridParts = New System.Windows.Forms.DataGridView()
        Me.ButtonAddObject = New System.Windows.Forms.Button()
        Me.ButtonAddIFS = New System.Windows.Forms.Button()
        Me.LabelPTFLevel = New System.Windows.Forms.Label()
        Me.TextPTFLevel = New System.Windows.Forms.TextBox()
        Me.ButtonPromote = New System.Windows.Forms.Button()
        Me.TextComments = New System.Windows.Forms.TextBox()
        Me.DataGridTrack = New System.Windows.Forms.DataGridView()
        Me.LabelEvalDesc = New System.Windows.Forms.Label()
        Me.TextEvalDesc = New System.Windows.Forms.TextBox()
        Me.LabelEvalOutline = New System.Windows.Forms.Label()
        Me.TextEvalOutline = New System.Windows.Forms.TextBox()
        Me.LabelBenefit = New System.Windows.Forms.Label()
        Me.ComboBenefit = New System.Windows.Forms.ComboBox()
        Me.LabelCustom = New System.Windows.Forms.Label()
        Me.ComboCustom = New System.Windows.Forms.ComboBox()
        Me.LabelEvalFiles = New System.Windows.Forms.Label()
        Me.TextEvalFiles = New System.Windows.Forms.TextBox()
        Me.LabelFixOrEnhancement = New System.Windows.Forms.Label()
        Me.RadioFix = New System.Windows.Forms.RadioButton()
        Me.RadioEnhance = New System.Windows.Forms.RadioButton()
        Me.LabelScale = New System.Windows.Forms.Label()
        Me.TextScale = New System.Windows.Forms.TextBox()
        Me.LabelEvalStatus = New System.Windows.Forms.Label()
        Me.ComboEvalStatus = New System.Windows.Forms.ComboBox()
        Me.LabelInstance = New System.Windows.Forms.Label()
        Me.DataGridInstance = New System.Windows.Forms.DataGridView()
        Me.ColumnField = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LabelInstComment = New System.Windows.Forms.Label()
        Me.TextInstComment = New System.Windows.Forms.TextBox()
        Me.LabelTestPlan = New System.Windows.Forms.Label()
        Me.TextTestPlan = New System.Windows.Forms.TextBox()
        Me.ButtonSaveEval = New System.Windows.Forms.Button()
        Me.ButtonDeleteInstance = New System.Windows.Forms.Button()
        Me.ButtonPrintEval = New System.Windows.Forms.Button()
        Me.GroupContact = New System.Windows.Forms.GroupBox()
        Me.LabelLocation = New System.Windows.Forms.Label()
        Me.TextLocation = New System.Windows.Forms.TextBox()
        Me.LabelFax = New System.Windows.Forms.Label()
        Me.TextFax = New System.Windows.Forms.TextBox()
        Me.LabelEmail = New System.Windows.Forms.Label()
        Me.TextEmail = New System.Windows.Forms.TextBox()
        Me.LabelComMethod = New System.Windows.Forms.Label()
        Me.TextComMethod = New System.Windows.Forms.TextBox()
        Me.ButtonSaveContact = New System.Windows.Forms.Button()
        Me.GroupCustomer = New System.Windows.Forms.GroupBox()
        Me.LabelSupID = New System.Windows.Forms.Label()
        Me.TextSupID = New System.Windows.Forms.TextBox()
        Me.LabelLibrary = New System.Windows.Forms.Label()
        Me.TextLibrary = New System.Windows.Forms.TextBox()
        Me.LabelSystem = New System.Windows.Forms.Label()
        Me.TextSystem = New System.Windows.Forms.TextBox()
        Me.LabelCustPhone = New System.Windows.Forms.Label()
        Me.TextCustPhone = New System.Windows.Forms.TextBox()
        Me.LabelVersion = New System.Windows.Forms.Label()
        Me.TextVersion = New System.Windows.Forms.TextBox()
        Me.LabelIASP = New System.Windows.Forms.Label()
        Me.TextIASP = New System.Windows.Forms.TextBox()
        Me.LabelCustSupID = New System.Windows.Forms.Label()
        Me.TextCustSupID = New System.Windows.Forms.TextBox()
        Me.ButtonSaveCustomer = New System.Windows.Forms.Button()
        Me.LabelBalances = New System.Windows.Forms.Label()
        Me.LabelCredit = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LabelETA = New System.Windows.Forms.Label()
        Me.TextETA = New System.Windows.Forms.TextBox()
        Me.ButtonLicenseKeys = New System.Windows.Forms.Button()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.ButtonCloseCall = New System.Windows.Forms.Button()
        Me.ButtonFiles = New System.Windows.Forms.Button()
        Me.ButtonPrint = New System.Windows.Forms.Button()
        Me.ButtonEmail = New System.Windows.Forms.Button()
        Me.ButtonPulse = New System.Windows.Forms.Button()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.TabCall.SuspendLayout()
        Me.TabComments.SuspendLayout()
        Me.TabEval.SuspendLayout()
        Me.TabCustomer.SuspendLayout()
        Me.PanelCall.SuspendLayout()
        Me.GroupParts.SuspendLayout()
        Me.GroupContact.SuspendLayout()
        Me.GroupCustomer.SuspendLayout()
        CType(Me.DataGridParts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridTrack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridInstance, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabCall)
        Me.TabControl1.Controls.Add(Me.TabComments)
        Me.TabControl1.Controls.Add(Me.TabEval)
        Me.TabControl1.Controls.Add(Me.TabCustomer)
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(744, 506)
        Me.TabControl1.TabIndex = 0
        '
        'TabCall
        '
        Me.TabCall.Controls.Add(Me.PanelCall)
        Me.TabCall.Controls.Add(Me.LabelComment)
        Me.TabCall.Controls.Add(Me.TextComment)
        Me.TabCall.Controls.Add(Me.GroupParts)
        Me.TabCall.Location = New System.Drawing.Point(4, 22)
        Me.TabCall.Name = "TabCall"
        Me.TabCall.Padding = New System.Windows.Forms.Padding(3)
        Me.TabCall.Size = New System.Drawing.Size(736, 480)
        Me.TabCall.TabIndex = 0
        Me.TabCall.Text = "Call"
        Me.TabCall.UseVisualStyleBackColor = True
        '
        'TabComments
        '
        Me.TabComments.Controls.Add(Me.TextComments)
        Me.TabComments.Controls.Add(Me.DataGridTrack)
        Me.TabComments.Location = New System.Drawing.Point(4, 22)
        Me.TabComments.Name = "TabComments"
        Me.TabComments.Padding = New System.Windows.Forms.Padding(3)
        Me.TabComments.Size = New System.Drawing.Size(736, 480)
        Me.TabComments.TabIndex = 1
        Me.TabComments.Text = "Comments"
        Me.TabComments.UseVisualStyleBackColor = True
        '
        'TabEval
        '
        Me.TabEval.Controls.Add(Me.LabelEvalDesc)
        Me.TabEval.Controls.Add(Me.TextEvalDesc)
        Me.TabEval.Controls.Add(Me.LabelEvalOutline)
        Me.TabEval.Controls.Add(Me.TextEvalOutline)
        Me.TabEval.Controls.Add(Me.LabelBenefit)
        Me.TabEval.Controls.Add(Me.ComboBenefit)
        Me.TabEval.Controls.Add(Me.LabelCustom)
        Me.TabEval.Controls.Add(Me.ComboCustom)
        Me.TabEval.Controls.Add(Me.LabelEvalFiles)
        Me.TabEval.Controls.Add(Me.TextEvalFiles)
        Me.TabEval.Controls.Add(Me.LabelFixOrEnhancement)
        Me.TabEval.Controls.Add(Me.RadioFix)
        Me.TabEval.Controls.Add(Me.RadioEnhance)
        Me.TabEval.Controls.Add(Me.LabelScale)
        Me.TabEval.Controls.Add(Me.TextScale)
        Me.TabEval.Controls.Add(Me.LabelEvalStatus)
        Me.TabEval.Controls.Add(Me.ComboEvalStatus)
        Me.TabEval.Controls.Add(Me.LabelInstance)
        Me.TabEval.Controls.Add(Me.DataGridInstance)
        Me.TabEval.Controls.Add(Me.LabelInstComment)
        Me.TabEval.Controls.Add(Me.TextInstComment)
        Me.TabEval.Controls.Add(Me.LabelTestPlan)
        Me.TabEval.Controls.Add(Me.TextTestPlan)
        Me.TabEval.Controls.Add(Me.ButtonSaveEval)
        Me.TabEval.Controls.Add(Me.ButtonDeleteInstance)
        Me.TabEval.Controls.Add(Me.ButtonPrintEval)
        Me.TabEval.Location = New System.Drawing.Point(4, 22)
        Me.TabEval.Name = "TabEval"
        Me.TabEval.Padding = New System.Windows.Forms.Padding(3)
        Me.TabEval.Size = New System.Drawing.Size(736, 480)
        Me.TabEval.TabIndex = 2
        Me.TabEval.Text = "Eval"
        Me.TabEval.UseVisualStyleBackColor = True
        '
        'TabCustomer
        '
        Me.TabCustomer.Controls.Add(Me.GroupContact)
        Me.TabCustomer.Controls.Add(Me.GroupCustomer)
        Me.TabCustomer.Controls.Add(Me.LabelBalances)
        Me.TabCustomer.Controls.Add(Me.LabelCredit)
        Me.TabCustomer.Controls.Add(Me.LinkLabel1)
        Me.TabCustomer.Controls.Add(Me.LabelETA)
        Me.TabCustomer.Controls.Add(Me.TextETA)
        Me.TabCustomer.Controls.Add(Me.ButtonLicenseKeys)
        Me.TabCustomer.Location = New System.Drawing.Point(4, 22)
        Me.TabCustomer.Name = "TabCustomer"
        Me.TabCustomer.Padding = New System.Windows.Forms.Padding(3)
        Me.TabCustomer.Size = New System.Drawing.Size(736, 480)
        Me.TabCustomer.TabIndex = 3
        Me.TabCustomer.Text = "Customer"
        Me.TabCustomer.UseVisualStyleBackColor = True
        '
        'PanelCall
        '
        Me.PanelCall.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelCall.Controls.Add(Me.LabelCustomer)
        Me.PanelCall.Controls.Add(Me.ComboCustomer)
        Me.PanelCall.Controls.Add(Me.ButtonNewCustomer)
        Me.PanelCall.Controls.Add(Me.LabelCusnum)
        Me.PanelCall.Controls.Add(Me.LabelContact)
        Me.PanelCall.Controls.Add(Me.ComboContact)
        Me.PanelCall.Controls.Add(Me.LabelPhone)
        Me.PanelCall.Controls.Add(Me.TextPhone)
        Me.PanelCall.Controls.Add(Me.LabelExt)
        Me.PanelCall.Controls.Add(Me.TextExt)
        Me.PanelCall.Controls.Add(Me.LabelProduct)
        Me.PanelCall.Controls.Add(Me.ComboProduct)
        Me.PanelCall.Controls.Add(Me.LabelCallType)
        Me.PanelCall.Controls.Add(Me.ComboCallType)
        Me.PanelCall.Controls.Add(Me.LabelSeverity)
        Me.PanelCall.Controls.Add(Me.ComboSeverity)
        Me.PanelCall.Controls.Add(Me.LabelQueue)
        Me.PanelCall.Controls.Add(Me.ComboQueue)
        Me.PanelCall.Controls.Add(Me.LabelStatus)
        Me.PanelCall.Controls.Add(Me.ComboStatus)
        Me.PanelCall.Controls.Add(Me.LabelAbstract)
        Me.PanelCall.Controls.Add(Me.TextAbstract)
        Me.PanelCall.Controls.Add(Me.LabelSpecial)
        Me.PanelCall.Location = New System.Drawing.Point(0, 0)
        Me.PanelCall.Name = "PanelCall"
        Me.PanelCall.Size = New System.Drawing.Size(736, 160)
        Me.PanelCall.TabIndex = 0
        '
        'LabelCustomer
        '
        Me.LabelCustomer.AutoSize = True
        Me.LabelCustomer.Location = New System.Drawing.Point(8, 12)
        Me.LabelCustomer.Name = "LabelCustomer"
        Me.LabelCustomer.Size = New System.Drawing.Size(50, 13)
        Me.LabelCustomer.TabIndex = 0
        Me.LabelCustomer.Text = "Customer"
        '
        'ComboCustomer
        '
        Me.ComboCustomer.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboCustomer.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboCustomer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.ComboCustomer.FormattingEnabled = True
        Me.ComboCustomer.Location = New System.Drawing.Point(90, 9)
        Me.ComboCustomer.MaxLength = 36
        Me.ComboCustomer.Name = "ComboCustomer"
        Me.ComboCustomer.Size = New System.Drawing.Size(330, 21)
        Me.ComboCustomer.TabIndex = 1
        Me.ComboCustomer.Tag = "Customer"
        '
        'ButtonNewCustomer
        '
        Me.ButtonNewCustomer.Location = New System.Drawing.Point(426, 8)
        Me.ButtonNewCustomer.Name = "ButtonNewCustomer"
        Me.ButtonNewCustomer.Size = New System.Drawing.Size(60, 23)
        Me.ButtonNewCustomer.TabIndex = 2
        Me.ButtonNewCustomer.Text = "New"
        Me.ButtonNewCustomer.UseVisualStyleBackColor = True
        '
        'LabelCusnum
        '
        Me.LabelCusnum.AutoSize = True
        Me.LabelCusnum.Location = New System.Drawing.Point(496, 12)
        Me.LabelCusnum.Name = "LabelCusnum"
        Me.LabelCusnum.Size = New System.Drawing.Size(2, 13)
        Me.LabelCusnum.TabIndex = 3
        '
        'LabelContact
        '
        Me.LabelContact.AutoSize = True
        Me.LabelContact.Location = New System.Drawing.Point(8, 39)
        Me.LabelContact.Name = "LabelContact"
        Me.LabelContact.Size = New System.Drawing.Size(44, 13)
        Me.LabelContact.TabIndex = 4
        Me.LabelContact.Text = "Contact"
        '
        'ComboContact
        '
        Me.ComboContact.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.ComboContact.FormattingEnabled = True
        Me.ComboContact.Location = New System.Drawing.Point(90, 36)
        Me.ComboContact.MaxLength = 20
        Me.ComboContact.Name = "ComboContact"
        Me.ComboContact.Size = New System.Drawing.Size(200, 21)
        Me.ComboContact.TabIndex = 5
        Me.ComboContact.Tag = "Contact"
        '
        'LabelPhone
        '
        Me.LabelPhone.AutoSize = True
        Me.LabelPhone.Location = New System.Drawing.Point(300, 39)
        Me.LabelPhone.Name = "LabelPhone"
        Me.LabelPhone.Size = New System.Drawing.Size(32, 13)
        Me.LabelPhone.TabIndex = 6
        Me.LabelPhone.Text = "Phone"
        '
        'TextPhone
        '
        Me.TextPhone.Location = New System.Drawing.Point(345, 36)
        Me.TextPhone.MaxLength = 15
        Me.TextPhone.Name = "TextPhone"
        Me.TextPhone.Size = New System.Drawing.Size(120, 20)
        Me.TextPhone.TabIndex = 7
        '
        'LabelExt
        '
        Me.LabelExt.AutoSize = True
        Me.LabelExt.Location = New System.Drawing.Point(475, 39)
        Me.LabelExt.Name = "LabelExt"
        Me.LabelExt.Size = New System.Drawing.Size(20, 13)
        Me.LabelExt.TabIndex = 8
        Me.LabelExt.Text = "Ext"
        '
        'TextExt
        '
        Me.TextExt.Location = New System.Drawing.Point(500, 36)
        Me.TextExt.MaxLength = 5
        Me.TextExt.Name = "TextExt"
        Me.TextExt.Size = New System.Drawing.Size(60, 20)
        Me.TextExt.TabIndex = 9
        '
        'LabelProduct
        '
        Me.LabelProduct.AutoSize = True
        Me.LabelProduct.Location = New System.Drawing.Point(8, 66)
        Me.LabelProduct.Name = "LabelProduct"
        Me.LabelProduct.Size = New System.Drawing.Size(44, 13)
        Me.LabelProduct.TabIndex = 10
        Me.LabelProduct.Text = "Product"
        '
        'ComboProduct
        '
        Me.ComboProduct.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboProduct.FormattingEnabled = True
        Me.ComboProduct.Location = New System.Drawing.Point(90, 63)
        Me.ComboProduct.Name = "ComboProduct"
        Me.ComboProduct.Size = New System.Drawing.Size(200, 21)
        Me.ComboProduct.TabIndex = 11
        Me.ComboProduct.Tag = "Product"
        '
        'LabelCallType
        '
        Me.LabelCallType.AutoSize = True
        Me.LabelCallType.Location = New System.Drawing.Point(300, 66)
        Me.LabelCallType.Name = "LabelCallType"
        Me.LabelCallType.Size = New System.Drawing.Size(56, 13)
        Me.LabelCallType.TabIndex = 12
        Me.LabelCallType.Text = "Call Type"
        '
        'ComboCallType
        '
        Me.ComboCallType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboCallType.FormattingEnabled = True
        Me.ComboCallType.Location = New System.Drawing.Point(360, 63)
        Me.ComboCallType.Name = "ComboCallType"
        Me.ComboCallType.Size = New System.Drawing.Size(200, 21)
        Me.ComboCallType.TabIndex = 13
        Me.ComboCallType.Tag = "Call Type"
        '
        'LabelSeverity
        '
        Me.LabelSeverity.AutoSize = True
        Me.LabelSeverity.Location = New System.Drawing.Point(8, 93)
        Me.LabelSeverity.Name = "LabelSeverity"
        Me.LabelSeverity.Size = New System.Drawing.Size(50, 13)
        Me.LabelSeverity.TabIndex = 14
        Me.LabelSeverity.Text = "Severity"
        '
        'ComboSeverity
        '
        Me.ComboSeverity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboSeverity.FormattingEnabled = True
        Me.ComboSeverity.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.ComboSeverity.Location = New System.Drawing.Point(90, 90)
        Me.ComboSeverity.Name = "ComboSeverity"
        Me.ComboSeverity.Size = New System.Drawing.Size(50, 21)
        Me.ComboSeverity.TabIndex = 15
        Me.ComboSeverity.Tag = "Severity"
        '
        'LabelQueue
        '
        Me.LabelQueue.AutoSize = True
        Me.LabelQueue.Location = New System.Drawing.Point(150, 93)
        Me.LabelQueue.Name = "LabelQueue"
        Me.LabelQueue.Size = New System.Drawing.Size(32, 13)
        Me.LabelQueue.TabIndex = 16
        Me.LabelQueue.Text = "Queue"
        '
        'ComboQueue
        '
        Me.ComboQueue.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboQueue.FormattingEnabled = True
        Me.ComboQueue.Location = New System.Drawing.Point(195, 90)
        Me.ComboQueue.Name = "ComboQueue"
        Me.ComboQueue.Size = New System.Drawing.Size(95, 21)
        Me.ComboQueue.TabIndex = 17
        Me.ComboQueue.Tag = "Queue"
        '
        'LabelStatus
        '
        Me.LabelStatus.AutoSize = True
        Me.LabelStatus.Location = New System.Drawing.Point(300, 93)
        Me.LabelStatus.Name = "LabelStatus"
        Me.LabelStatus.Size = New System.Drawing.Size(38, 13)
        Me.LabelStatus.TabIndex = 18
        Me.LabelStatus.Text = "Status"
        '
        'ComboStatus
        '
        Me.ComboStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboStatus.FormattingEnabled = True
        Me.ComboStatus.Location = New System.Drawing.Point(360, 90)
        Me.ComboStatus.Name = "ComboStatus"
        Me.ComboStatus.Size = New System.Drawing.Size(200, 21)
        Me.ComboStatus.TabIndex = 19
        '
        'LabelAbstract
        '
        Me.LabelAbstract.AutoSize = True
        Me.LabelAbstract.Location = New System.Drawing.Point(8, 120)
        Me.LabelAbstract.Name = "LabelAbstract"
        Me.LabelAbstract.Size = New System.Drawing.Size(50, 13)
        Me.LabelAbstract.TabIndex = 20
        Me.LabelAbstract.Text = "Abstract"
        '
        'TextAbstract
        '
        Me.TextAbstract.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextAbstract.Location = New System.Drawing.Point(90, 117)
        Me.TextAbstract.MaxLength = 68
        Me.TextAbstract.Name = "TextAbstract"
        Me.TextAbstract.Size = New System.Drawing.Size(630, 20)
        Me.TextAbstract.TabIndex = 21
        Me.TextAbstract.Tag = "Abstract"
        '
        'LabelSpecial
        '
        Me.LabelSpecial.AutoSize = True
        Me.LabelSpecial.ForeColor = System.Drawing.Color.Red
        Me.LabelSpecial.Location = New System.Drawing.Point(90, 142)
        Me.LabelSpecial.Name = "LabelSpecial"
        Me.LabelSpecial.Size = New System.Drawing.Size(2, 13)
        Me.LabelSpecial.TabIndex = 22
        '
        'LabelComment
        '
        Me.LabelComment.AutoSize = True
        Me.LabelComment.Location = New System.Drawing.Point(8, 168)
        Me.LabelComment.Name = "LabelComment"
        Me.LabelComment.Size = New System.Drawing.Size(44, 13)
        Me.LabelComment.TabIndex = 1
        Me.LabelComment.Text = "Comment"
        '
        'TextComment
        '
        Me.TextComment.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextComment.Location = New System.Drawing.Point(90, 165)
        Me.TextComment.Multiline = True
        Me.TextComment.Name = "TextComment"
        Me.TextComment.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextComment.Size = New System.Drawing.Size(630, 110)
        Me.TextComment.TabIndex = 2
        '
        'GroupParts
        '
        Me.GroupParts.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupParts.Controls.Add(Me.DataGridParts)
        Me.GroupParts.Controls.Add(Me.ButtonAddObject)
        Me.GroupParts.Controls.Add(Me.ButtonAddIFS)
        Me.GroupParts.Controls.Add(Me.LabelPTFLevel)
        Me.GroupParts.Controls.Add(Me.TextPTFLevel)
        Me.GroupParts.Controls.Add(Me.ButtonPromote)
        Me.GroupParts.Location = New System.Drawing.Point(8, 284)
        Me.GroupParts.Name = "GroupParts"
        Me.GroupParts.Size = New System.Drawing.Size(720, 190)
        Me.GroupParts.TabIndex = 3
        Me.GroupParts.Text = "PTF Parts"
        '
        'DataGridParts
        '
        Me.DataGridParts.AllowUserToAddRows = False
        Me.DataGridParts.AllowUserToDeleteRows = False
        Me.DataGridParts.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridParts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridParts.Location = New System.Drawing.Point(6, 19)
        Me.DataGridParts.Name = "DataGridParts"
        Me.DataGridParts.ReadOnly = True
        Me.DataGridParts.Size = New System.Drawing.Size(600, 165)
        Me.DataGridParts.TabIndex = 0
        '
        'ButtonAddObject
        '
        Me.ButtonAddObject.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonAddObject.Location = New System.Drawing.Point(612, 19)
        Me.ButtonAddObject.Name = "ButtonAddObject"
        Me.ButtonAddObject.Size = New System.Drawing.Size(100, 23)
        Me.ButtonAddObject.TabIndex = 1
        Me.ButtonAddObject.Text = "Add Object"
        Me.ButtonAddObject.UseVisualStyleBackColor = True
        '
        'ButtonAddIFS
        '
        Me.ButtonAddIFS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonAddIFS.Location = New System.Drawing.Point(612, 48)
        Me.ButtonAddIFS.Name = "ButtonAddIFS"
        Me.ButtonAddIFS.Size = New System.Drawing.Size(100, 23)
        Me.ButtonAddIFS.TabIndex = 2
        Me.ButtonAddIFS.Text = "Add IFS"
        Me.ButtonAddIFS.UseVisualStyleBackColor = True
        '
        'LabelPTFLevel
        '
        Me.LabelPTFLevel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelPTFLevel.AutoSize = True
        Me.LabelPTFLevel.Location = New System.Drawing.Point(612, 80)
        Me.LabelPTFLevel.Name = "LabelPTFLevel"
        Me.LabelPTFLevel.Size = New System.Drawing.Size(32, 13)
        Me.LabelPTFLevel.TabIndex = 3
        Me.LabelPTFLevel.Text = "Level"
        '
        'TextPTFLevel
        '
        Me.TextPTFLevel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextPTFLevel.Location = New System.Drawing.Point(612, 96)
        Me.TextPTFLevel.MaxLength = 10
        Me.TextPTFLevel.Name = "TextPTFLevel"
        Me.TextPTFLevel.Size = New System.Drawing.Size(100, 20)
        Me.TextPTFLevel.TabIndex = 4
        '
        'ButtonPromote
        '
        Me.ButtonPromote.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonPromote.Location = New System.Drawing.Point(612, 122)
        Me.ButtonPromote.Name = "ButtonPromote"
        Me.ButtonPromote.Size = New System.Drawing.Size(100, 23)
        Me.ButtonPromote.TabIndex = 5
        Me.ButtonPromote.Text = "Promote"
        Me.ButtonPromote.UseVisualStyleBackColor = True
        '
        'TextComments
        '
        Me.TextComments.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextComments.Location = New System.Drawing.Point(6, 6)
        Me.TextComments.Multiline = True
        Me.TextComments.Name = "TextComments"
        Me.TextComments.ReadOnly = True
        Me.TextComments.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextComments.Size = New System.Drawing.Size(724, 280)
        Me.TextComments.TabIndex = 0
        '
        'DataGridTrack
        '
        Me.DataGridTrack.AllowUserToAddRows = False
        Me.DataGridTrack.AllowUserToDeleteRows = False
        Me.DataGridTrack.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridTrack.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridTrack.Location = New System.Drawing.Point(6, 292)
        Me.DataGridTrack.Name = "DataGridTrack"
        Me.DataGridTrack.ReadOnly = True
        Me.DataGridTrack.Size = New System.Drawing.Size(724, 182)
        Me.DataGridTrack.TabIndex = 1
        '
        'LabelEvalDesc
        '
        Me.LabelEvalDesc.AutoSize = True
        Me.LabelEvalDesc.Location = New System.Drawing.Point(8, 8)
        Me.LabelEvalDesc.Name = "LabelEvalDesc"
        Me.LabelEvalDesc.Size = New System.Drawing.Size(68, 13)
        Me.LabelEvalDesc.TabIndex = 0
        Me.LabelEvalDesc.Text = "Description"
        '
        'TextEvalDesc
        '
        Me.TextEvalDesc.Location = New System.Drawing.Point(8, 24)
        Me.TextEvalDesc.MaxLength = 512
        Me.TextEvalDesc.Multiline = True
        Me.TextEvalDesc.Name = "TextEvalDesc"
        Me.TextEvalDesc.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextEvalDesc.Size = New System.Drawing.Size(350, 90)
        Me.TextEvalDesc.TabIndex = 1
        '
        'LabelEvalOutline
        '
        Me.LabelEvalOutline.AutoSize = True
        Me.LabelEvalOutline.Location = New System.Drawing.Point(370, 8)
        Me.LabelEvalOutline.Name = "LabelEvalOutline"
        Me.LabelEvalOutline.Size = New System.Drawing.Size(44, 13)
        Me.LabelEvalOutline.TabIndex = 2
        Me.LabelEvalOutline.Text = "Outline"
        '
        'TextEvalOutline
        '
        Me.TextEvalOutline.Location = New System.Drawing.Point(370, 24)
        Me.TextEvalOutline.MaxLength = 512
        Me.TextEvalOutline.Multiline = True
        Me.TextEvalOutline.Name = "TextEvalOutline"
        Me.TextEvalOutline.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextEvalOutline.Size = New System.Drawing.Size(350, 90)
        Me.TextEvalOutline.TabIndex = 3
        '
        'LabelBenefit
        '
        Me.LabelBenefit.AutoSize = True
        Me.LabelBenefit.Location = New System.Drawing.Point(8, 124)
        Me.LabelBenefit.Name = "LabelBenefit"
        Me.LabelBenefit.Size = New System.Drawing.Size(200, 13)
        Me.LabelBenefit.TabIndex = 4
        Me.LabelBenefit.Text = "Will this benefit other customers"
        '
        'ComboBenefit
        '
        Me.ComboBenefit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBenefit.FormattingEnabled = True
        Me.ComboBenefit.Items.AddRange(New Object() {"Yes", "No"})
        Me.ComboBenefit.Location = New System.Drawing.Point(220, 121)
        Me.ComboBenefit.Name = "ComboBenefit"
        Me.ComboBenefit.Size = New System.Drawing.Size(60, 21)
        Me.ComboBenefit.TabIndex = 5
        '
        'LabelCustom
        '
        Me.LabelCustom.AutoSize = True
        Me.LabelCustom.Location = New System.Drawing.Point(300, 124)
        Me.LabelCustom.Name = "LabelCustom"
        Me.LabelCustom.Size = New System.Drawing.Size(158, 13)
        Me.LabelCustom.TabIndex = 6
        Me.LabelCustom.Text = "Is this a custom interface"
        '
        'ComboCustom
        '
        Me.ComboCustom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboCustom.FormattingEnabled = True
        Me.ComboCustom.Items.AddRange(New Object() {"Yes", "No"})
        Me.ComboCustom.Location = New System.Drawing.Point(470, 121)
        Me.ComboCustom.Name = "ComboCustom"
        Me.ComboCustom.Size = New System.Drawing.Size(60, 21)
        Me.ComboCustom.TabIndex = 7
        '
        'LabelEvalFiles
        '
        Me.LabelEvalFiles.AutoSize = True
        Me.LabelEvalFiles.Location = New System.Drawing.Point(8, 151)
        Me.LabelEvalFiles.Name = "LabelEvalFiles"
        Me.LabelEvalFiles.Size = New System.Drawing.Size(134, 13)
        Me.LabelEvalFiles.TabIndex = 8
        Me.LabelEvalFiles.Text = "List of files impacted"
        '
        'TextEvalFiles
        '
        Me.TextEvalFiles.Location = New System.Drawing.Point(220, 148)
        Me.TextEvalFiles.MaxLength = 150
        Me.TextEvalFiles.Name = "TextEvalFiles"
        Me.TextEvalFiles.Size = New System.Drawing.Size(500, 20)
        Me.TextEvalFiles.TabIndex = 9
        '
        'LabelFixOrEnhancement
        '
        Me.LabelFixOrEnhancement.AutoSize = True
        Me.LabelFixOrEnhancement.Location = New System.Drawing.Point(8, 177)
        Me.LabelFixOrEnhancement.Name = "LabelFixOrEnhancement"
        Me.LabelFixOrEnhancement.Size = New System.Drawing.Size(188, 13)
        Me.LabelFixOrEnhancement.TabIndex = 10
        Me.LabelFixOrEnhancement.Text = "Is this a fix or an enhancement"
        '
        'RadioFix
        '
        Me.RadioFix.AutoSize = True
        Me.RadioFix.Location = New System.Drawing.Point(220, 175)
        Me.RadioFix.Name = "RadioFix"
        Me.RadioFix.Size = New System.Drawing.Size(50, 17)
        Me.RadioFix.TabIndex = 11
        Me.RadioFix.Text = "Fix"
        Me.RadioFix.UseVisualStyleBackColor = True
        '
        'RadioEnhance
        '
        Me.RadioEnhance.AutoSize = True
        Me.RadioEnhance.Checked = True
        Me.RadioEnhance.Location = New System.Drawing.Point(280, 175)
        Me.RadioEnhance.Name = "RadioEnhance"
        Me.RadioEnhance.Size = New System.Drawing.Size(90, 17)
        Me.RadioEnhance.TabIndex = 12
        Me.RadioEnhance.TabStop = True
        Me.RadioEnhance.Text = "Enhancement"
        Me.RadioEnhance.UseVisualStyleBackColor = True
        '
        'LabelScale
        '
        Me.LabelScale.AutoSize = True
        Me.LabelScale.Location = New System.Drawing.Point(8, 204)
        Me.LabelScale.Name = "LabelScale"
        Me.LabelScale.Size = New System.Drawing.Size(182, 13)
        Me.LabelScale.TabIndex = 13
        Me.LabelScale.Text = "How highly is this recommended"
        '
        'TextScale
        '
        Me.TextScale.Location = New System.Drawing.Point(220, 201)
        Me.TextScale.Name = "TextScale"
        Me.TextScale.Size = New System.Drawing.Size(60, 20)
        Me.TextScale.TabIndex = 14
        '
        'LabelEvalStatus
        '
        Me.LabelEvalStatus.AutoSize = True
        Me.LabelEvalStatus.Location = New System.Drawing.Point(300, 204)
        Me.LabelEvalStatus.Name = "LabelEvalStatus"
        Me.LabelEvalStatus.Size = New System.Drawing.Size(68, 13)
        Me.LabelEvalStatus.TabIndex = 15
        Me.LabelEvalStatus.Text = "Eval Status"
        '
        'ComboEvalStatus
        '
        Me.ComboEvalStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboEvalStatus.FormattingEnabled = True
        Me.ComboEvalStatus.Items.AddRange(New Object() {"Approved", "Denied", "Needs More Information"})
        Me.ComboEvalStatus.Location = New System.Drawing.Point(370, 201)
        Me.ComboEvalStatus.Name = "ComboEvalStatus"
        Me.ComboEvalStatus.Size = New System.Drawing.Size(180, 21)
        Me.ComboEvalStatus.TabIndex = 16
        '
        'LabelInstance
        '
        Me.LabelInstance.AutoSize = True
        Me.LabelInstance.Location = New System.Drawing.Point(8, 230)
        Me.LabelInstance.Name = "LabelInstance"
        Me.LabelInstance.Size = New System.Drawing.Size(92, 13)
        Me.LabelInstance.TabIndex = 17
        Me.LabelInstance.Text = "Instance Detail"
        '
        'DataGridInstance
        '
        Me.DataGridInstance.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnField, Me.ColumnValue})
        Me.DataGridInstance.AllowUserToDeleteRows = False
        Me.DataGridInstance.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridInstance.Location = New System.Drawing.Point(8, 246)
        Me.DataGridInstance.Name = "DataGridInstance"
        Me.DataGridInstance.Size = New System.Drawing.Size(350, 150)
        Me.DataGridInstance.TabIndex = 18
        '
        'ColumnField
        '
        Me.ColumnField.HeaderText = "Field"
        Me.ColumnField.Name = "ColumnField"
        '
        'ColumnValue
        '
        Me.ColumnValue.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ColumnValue.HeaderText = "Value"
        Me.ColumnValue.Name = "ColumnValue"
        '
        'LabelInstComment
        '
        Me.LabelInstComment.AutoSize = True
        Me.LabelInstComment.Location = New System.Drawing.Point(370, 230)
        Me.LabelInstComment.Name = "LabelInstComment"
        Me.LabelInstComment.Size = New System.Drawing.Size(104, 13)
        Me.LabelInstComment.TabIndex = 19
        Me.LabelInstComment.Text = "Instance Comments"
        '
        'TextInstComment
        '
        Me.TextInstComment.Location = New System.Drawing.Point(370, 246)
        Me.TextInstComment.Multiline = True
        Me.TextInstComment.Name = "TextInstComment"
        Me.TextInstComment.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextInstComment.Size = New System.Drawing.Size(350, 60)
        Me.TextInstComment.TabIndex = 20
        '
        'LabelTestPlan
        '
        Me.LabelTestPlan.AutoSize = True
        Me.LabelTestPlan.Location = New System.Drawing.Point(370, 312)
        Me.LabelTestPlan.Name = "LabelTestPlan"
        Me.LabelTestPlan.Size = New System.Drawing.Size(56, 13)
        Me.LabelTestPlan.TabIndex = 21
        Me.LabelTestPlan.Text = "Test Plan"
        '
        'TextTestPlan
        '
        Me.TextTestPlan.Location = New System.Drawing.Point(370, 328)
        Me.TextTestPlan.Multiline = True
        Me.TextTestPlan.Name = "TextTestPlan"
        Me.TextTestPlan.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextTestPlan.Size = New System.Drawing.Size(350, 68)
        Me.TextTestPlan.TabIndex = 22
        '
        'ButtonSaveEval
        '
        Me.ButtonSaveEval.Location = New System.Drawing.Point(8, 410)
        Me.ButtonSaveEval.Name = "ButtonSaveEval"
        Me.ButtonSaveEval.Size = New System.Drawing.Size(100, 23)
        Me.ButtonSaveEval.TabIndex = 23
        Me.ButtonSaveEval.Text = "Save Eval"
        Me.ButtonSaveEval.UseVisualStyleBackColor = True
        '
        'ButtonDeleteInstance
        '
        Me.ButtonDeleteInstance.Location = New System.Drawing.Point(114, 410)
        Me.ButtonDeleteInstance.Name = "ButtonDeleteInstance"
        Me.ButtonDeleteInstance.Size = New System.Drawing.Size(140, 23)
        Me.ButtonDeleteInstance.TabIndex = 24
        Me.ButtonDeleteInstance.Text = "Delete Instance Detail"
        Me.ButtonDeleteInstance.UseVisualStyleBackColor = True
        '
        'ButtonPrintEval
        '
        Me.ButtonPrintEval.Location = New System.Drawing.Point(260, 410)
        Me.ButtonPrintEval.Name = "ButtonPrintEval"
        Me.ButtonPrintEval.Size = New System.Drawing.Size(100, 23)
        Me.ButtonPrintEval.TabIndex = 25
        Me.ButtonPrintEval.Text = "Print Eval"
        Me.ButtonPrintEval.UseVisualStyleBackColor = True
        '
        'GroupContact
        '
        Me.GroupContact.Controls.Add(Me.LabelLocation)
        Me.GroupContact.Controls.Add(Me.TextLocation)
        Me.GroupContact.Controls.Add(Me.LabelFax)
        Me.GroupContact.Controls.Add(Me.TextFax)
        Me.GroupContact.Controls.Add(Me.LabelEmail)
        Me.GroupContact.Controls.Add(Me.TextEmail)
        Me.GroupContact.Controls.Add(Me.LabelComMethod)
        Me.GroupContact.Controls.Add(Me.TextComMethod)
        Me.GroupContact.Controls.Add(Me.ButtonSaveContact)
        Me.GroupContact.Location = New System.Drawing.Point(8, 8)
        Me.GroupContact.Name = "GroupContact"
        Me.GroupContact.Size = New System.Drawing.Size(350, 170)
        Me.GroupContact.TabIndex = 0
        Me.GroupContact.Text = "Contact"
        '
        'LabelLocation
        '
        Me.LabelLocation.AutoSize = True
        Me.LabelLocation.Location = New System.Drawing.Point(8, 22)
        Me.LabelLocation.Name = "LabelLocation"
        Me.LabelLocation.Size = New System.Drawing.Size(50, 13)
        Me.LabelLocation.TabIndex = 0
        Me.LabelLocation.Text = "Location"
        '
        'TextLocation
        '
        Me.TextLocation.Location = New System.Drawing.Point(90, 19)
        Me.TextLocation.MaxLength = 25
        Me.TextLocation.Name = "TextLocation"
        Me.TextLocation.Size = New System.Drawing.Size(250, 20)
        Me.TextLocation.TabIndex = 1
        '
        'LabelFax
        '
        Me.LabelFax.AutoSize = True
        Me.LabelFax.Location = New System.Drawing.Point(8, 49)
        Me.LabelFax.Name = "LabelFax"
        Me.LabelFax.Size = New System.Drawing.Size(20, 13)
        Me.LabelFax.TabIndex = 2
        Me.LabelFax.Text = "Fax"
        '
        'TextFax
        '
        Me.TextFax.Location = New System.Drawing.Point(90, 46)
        Me.TextFax.Name = "TextFax"
        Me.TextFax.Size = New System.Drawing.Size(120, 20)
        Me.TextFax.TabIndex = 3
        '
        'LabelEmail
        '
        Me.LabelEmail.AutoSize = True
        Me.LabelEmail.Location = New System.Drawing.Point(8, 76)
        Me.LabelEmail.Name = "LabelEmail"
        Me.LabelEmail.Size = New System.Drawing.Size(32, 13)
        Me.LabelEmail.TabIndex = 4
        Me.LabelEmail.Text = "Email"
        '
        'TextEmail
        '
        Me.TextEmail.Location = New System.Drawing.Point(90, 73)
        Me.TextEmail.MaxLength = 60
        Me.TextEmail.Name = "TextEmail"
        Me.TextEmail.Size = New System.Drawing.Size(250, 20)
        Me.TextEmail.TabIndex = 5
        '
        'LabelComMethod
        '
        Me.LabelComMethod.AutoSize = True
        Me.LabelComMethod.Location = New System.Drawing.Point(8, 103)
        Me.LabelComMethod.Name = "LabelComMethod"
        Me.LabelComMethod.Size = New System.Drawing.Size(62, 13)
        Me.LabelComMethod.TabIndex = 6
        Me.LabelComMethod.Text = "Contact By"
        '
        'TextComMethod
        '
        Me.TextComMethod.Location = New System.Drawing.Point(90, 100)
        Me.TextComMethod.MaxLength = 10
        Me.TextComMethod.Name = "TextComMethod"
        Me.TextComMethod.Size = New System.Drawing.Size(120, 20)
        Me.TextComMethod.TabIndex = 7
        '
        'ButtonSaveContact
        '
        Me.ButtonSaveContact.Location = New System.Drawing.Point(90, 130)
        Me.ButtonSaveContact.Name = "ButtonSaveContact"
        Me.ButtonSaveContact.Size = New System.Drawing.Size(110, 23)
        Me.ButtonSaveContact.TabIndex = 8
        Me.ButtonSaveContact.Text = "Save Contact"
        Me.ButtonSaveContact.UseVisualStyleBackColor = True
        '
        'GroupCustomer
        '
        Me.GroupCustomer.Controls.Add(Me.LabelSupID)
        Me.GroupCustomer.Controls.Add(Me.TextSupID)
        Me.GroupCustomer.Controls.Add(Me.LabelLibrary)
        Me.GroupCustomer.Controls.Add(Me.TextLibrary)
        Me.GroupCustomer.Controls.Add(Me.LabelSystem)
        Me.GroupCustomer.Controls.Add(Me.TextSystem)
        Me.GroupCustomer.Controls.Add(Me.LabelCustPhone)
        Me.GroupCustomer.Controls.Add(Me.TextCustPhone)
        Me.GroupCustomer.Controls.Add(Me.LabelVersion)
        Me.GroupCustomer.Controls.Add(Me.TextVersion)
        Me.GroupCustomer.Controls.Add(Me.LabelIASP)
        Me.GroupCustomer.Controls.Add(Me.TextIASP)
        Me.GroupCustomer.Controls.Add(Me.LabelCustSupID)
        Me.GroupCustomer.Controls.Add(Me.TextCustSupID)
        Me.GroupCustomer.Controls.Add(Me.ButtonSaveCustomer)
        Me.GroupCustomer.Location = New System.Drawing.Point(370, 8)
        Me.GroupCustomer.Name = "GroupCustomer"
        Me.GroupCustomer.Size = New System.Drawing.Size(358, 250)
        Me.GroupCustomer.TabIndex = 1
        Me.GroupCustomer.Text = "Customer"
        '
        'LabelSupID
        '
        Me.LabelSupID.AutoSize = True
        Me.LabelSupID.Location = New System.Drawing.Point(8, 22)
        Me.LabelSupID.Name = "LabelSupID"
        Me.LabelSupID.Size = New System.Drawing.Size(62, 13)
        Me.LabelSupID.TabIndex = 0
        Me.LabelSupID.Text = "Support ID"
        '
        'TextSupID
        '
        Me.TextSupID.Location = New System.Drawing.Point(130, 19)
        Me.TextSupID.MaxLength = 10
        Me.TextSupID.Name = "TextSupID"
        Me.TextSupID.Size = New System.Drawing.Size(120, 20)
        Me.TextSupID.TabIndex = 1
        '
        'LabelLibrary
        '
        Me.LabelLibrary.AutoSize = True
        Me.LabelLibrary.Location = New System.Drawing.Point(8, 49)
        Me.LabelLibrary.Name = "LabelLibrary"
        Me.LabelLibrary.Size = New System.Drawing.Size(44, 13)
        Me.LabelLibrary.TabIndex = 2
        Me.LabelLibrary.Text = "Library"
        '
        'TextLibrary
        '
        Me.TextLibrary.Location = New System.Drawing.Point(130, 46)
        Me.TextLibrary.MaxLength = 10
        Me.TextLibrary.Name = "TextLibrary"
        Me.TextLibrary.Size = New System.Drawing.Size(120, 20)
        Me.TextLibrary.TabIndex = 3
        '
        'LabelSystem
        '
        Me.LabelSystem.AutoSize = True
        Me.LabelSystem.Location = New System.Drawing.Point(8, 76)
        Me.LabelSystem.Name = "LabelSystem"
        Me.LabelSystem.Size = New System.Drawing.Size(38, 13)
        Me.LabelSystem.TabIndex = 4
        Me.LabelSystem.Text = "System"
        '
        'TextSystem
        '
        Me.TextSystem.Location = New System.Drawing.Point(130, 73)
        Me.TextSystem.MaxLength = 45
        Me.TextSystem.Name = "TextSystem"
        Me.TextSystem.Size = New System.Drawing.Size(220, 20)
        Me.TextSystem.TabIndex = 5
        '
        'LabelCustPhone
        '
        Me.LabelCustPhone.AutoSize = True
        Me.LabelCustPhone.Location = New System.Drawing.Point(8, 103)
        Me.LabelCustPhone.Name = "LabelCustPhone"
        Me.LabelCustPhone.Size = New System.Drawing.Size(32, 13)
        Me.LabelCustPhone.TabIndex = 6
        Me.LabelCustPhone.Text = "Phone"
        '
        'TextCustPhone
        '
        Me.TextCustPhone.Location = New System.Drawing.Point(130, 100)
        Me.TextCustPhone.Name = "TextCustPhone"
        Me.TextCustPhone.Size = New System.Drawing.Size(120, 20)
        Me.TextCustPhone.TabIndex = 7
        '
        'LabelVersion
        '
        Me.LabelVersion.AutoSize = True
        Me.LabelVersion.Location = New System.Drawing.Point(8, 130)
        Me.LabelVersion.Name = "LabelVersion"
        Me.LabelVersion.Size = New System.Drawing.Size(44, 13)
        Me.LabelVersion.TabIndex = 8
        Me.LabelVersion.Text = "Version"
        '
        'TextVersion
        '
        Me.TextVersion.Location = New System.Drawing.Point(130, 127)
        Me.TextVersion.Name = "TextVersion"
        Me.TextVersion.Size = New System.Drawing.Size(60, 20)
        Me.TextVersion.TabIndex = 9
        '
        'LabelIASP
        '
        Me.LabelIASP.AutoSize = True
        Me.LabelIASP.Location = New System.Drawing.Point(8, 157)
        Me.LabelIASP.Name = "LabelIASP"
        Me.LabelIASP.Size = New System.Drawing.Size(26, 13)
        Me.LabelIASP.TabIndex = 10
        Me.LabelIASP.Text = "iASP"
        '
        'TextIASP
        '
        Me.TextIASP.Location = New System.Drawing.Point(130, 154)
        Me.TextIASP.MaxLength = 10
        Me.TextIASP.Name = "TextIASP"
        Me.TextIASP.Size = New System.Drawing.Size(120, 20)
        Me.TextIASP.TabIndex = 11
        '
        'LabelCustSupID
        '
        Me.LabelCustSupID.AutoSize = True
        Me.LabelCustSupID.Location = New System.Drawing.Point(8, 184)
        Me.LabelCustSupID.Name = "LabelCustSupID"
        Me.LabelCustSupID.Size = New System.Drawing.Size(116, 13)
        Me.LabelCustSupID.TabIndex = 12
        Me.LabelCustSupID.Text = "Customer Support ID"
        '
        'TextCustSupID
        '
        Me.TextCustSupID.Location = New System.Drawing.Point(130, 181)
        Me.TextCustSupID.MaxLength = 10
        Me.TextCustSupID.Name = "TextCustSupID"
        Me.TextCustSupID.Size = New System.Drawing.Size(120, 20)
        Me.TextCustSupID.TabIndex = 13
        '
        'ButtonSaveCustomer
        '
        Me.ButtonSaveCustomer.Location = New System.Drawing.Point(130, 212)
        Me.ButtonSaveCustomer.Name = "ButtonSaveCustomer"
        Me.ButtonSaveCustomer.Size = New System.Drawing.Size(110, 23)
        Me.ButtonSaveCustomer.TabIndex = 14
        Me.ButtonSaveCustomer.Text = "Save Customer"
        Me.ButtonSaveCustomer.UseVisualStyleBackColor = True
        '
        'LabelBalances
        '
        Me.LabelBalances.AutoSize = True
        Me.LabelBalances.Location = New System.Drawing.Point(8, 190)
        Me.LabelBalances.Name = "LabelBalances"
        Me.LabelBalances.Size = New System.Drawing.Size(2, 13)
        Me.LabelBalances.TabIndex = 2
        '
        'LabelCredit
        '
        Me.LabelCredit.AutoSize = True
        Me.LabelCredit.Location = New System.Drawing.Point(8, 212)
        Me.LabelCredit.Name = "LabelCredit"
        Me.LabelCredit.Size = New System.Drawing.Size(2, 13)
        Me.LabelCredit.TabIndex = 3
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(8, 240)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(62, 13)
        Me.LinkLabel1.TabIndex = 4
        Me.LinkLabel1.Text = "LinkLabel1"
        Me.LinkLabel1.Visible = False
        '
        'LabelETA
        '
        Me.LabelETA.AutoSize = True
        Me.LabelETA.Location = New System.Drawing.Point(8, 264)
        Me.LabelETA.Name = "LabelETA"
        Me.LabelETA.Size = New System.Drawing.Size(20, 13)
        Me.LabelETA.TabIndex = 5
        Me.LabelETA.Text = "ETA"
        '
        'TextETA
        '
        Me.TextETA.Location = New System.Drawing.Point(8, 280)
        Me.TextETA.Multiline = True
        Me.TextETA.Name = "TextETA"
        Me.TextETA.ReadOnly = True
        Me.TextETA.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextETA.Size = New System.Drawing.Size(350, 80)
        Me.TextETA.TabIndex = 6
        '
        'ButtonLicenseKeys
        '
        Me.ButtonLicenseKeys.Location = New System.Drawing.Point(8, 370)
        Me.ButtonLicenseKeys.Name = "ButtonLicenseKeys"
        Me.ButtonLicenseKeys.Size = New System.Drawing.Size(120, 23)
        Me.ButtonLicenseKeys.TabIndex = 7
        Me.ButtonLicenseKeys.Text = "PC License Keys"
        Me.ButtonLicenseKeys.UseVisualStyleBackColor = True
        '
        'ButtonSave
        '
        Me.ButtonSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonSave.Location = New System.Drawing.Point(8, 524)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(90, 23)
        Me.ButtonSave.TabIndex = 1
        Me.ButtonSave.Text = "&Save"
        Me.ButtonSave.UseVisualStyleBackColor = True
        '
        'ButtonCloseCall
        '
        Me.ButtonCloseCall.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonCloseCall.Location = New System.Drawing.Point(104, 524)
        Me.ButtonCloseCall.Name = "ButtonCloseCall"
        Me.ButtonCloseCall.Size = New System.Drawing.Size(90, 23)
        Me.ButtonCloseCall.TabIndex = 2
        Me.ButtonCloseCall.Text = "Close Call"
        Me.ButtonCloseCall.UseVisualStyleBackColor = True
        '
        'ButtonFiles
        '
        Me.ButtonFiles.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonFiles.Location = New System.Drawing.Point(200, 524)
        Me.ButtonFiles.Name = "ButtonFiles"
        Me.ButtonFiles.Size = New System.Drawing.Size(90, 23)
        Me.ButtonFiles.TabIndex = 3
        Me.ButtonFiles.Text = "Files"
        Me.ButtonFiles.UseVisualStyleBackColor = True
        '
        'ButtonPrint
        '
        Me.ButtonPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonPrint.Location = New System.Drawing.Point(296, 524)
        Me.ButtonPrint.Name = "ButtonPrint"
        Me.ButtonPrint.Size = New System.Drawing.Size(90, 23)
        Me.ButtonPrint.TabIndex = 4
        Me.ButtonPrint.Text = "&Print"
        Me.ButtonPrint.UseVisualStyleBackColor = True
        '
        'ButtonEmail
        '
        Me.ButtonEmail.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonEmail.Location = New System.Drawing.Point(392, 524)
        Me.ButtonEmail.Name = "ButtonEmail"
        Me.ButtonEmail.Size = New System.Drawing.Size(90, 23)
        Me.ButtonEmail.TabIndex = 5
        Me.ButtonEmail.Text = "&Email"
        Me.ButtonEmail.UseVisualStyleBackColor = True
        '
        'ButtonPulse
        '
        Me.ButtonPulse.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonPulse.Location = New System.Drawing.Point(488, 524)
        Me.ButtonPulse.Name = "ButtonPulse"
        Me.ButtonPulse.Size = New System.Drawing.Size(90, 23)
        Me.ButtonPulse.TabIndex = 6
        Me.ButtonPulse.Text = "PULSE"
        Me.ButtonPulse.UseVisualStyleBackColor = True
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonCancel.Location = New System.Drawing.Point(662, 524)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(90, 23)
        Me.ButtonCancel.TabIndex = 7
        Me.ButtonCancel.Text = "Cancel"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'EditCall
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(760, 560)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ButtonSave)
        Me.Controls.Add(Me.ButtonCloseCall)
        Me.Controls.Add(Me.ButtonFiles)
        Me.Controls.Add(Me.ButtonPrint)
        Me.Controls.Add(Me.ButtonEmail)
        Me.Controls.Add(Me.ButtonPulse)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Name = "EditCall"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EditCall"
        Me.TabControl1.ResumeLayout(False)
        Me.TabCall.ResumeLayout(False)
        Me.TabCall.PerformLayout()
        Me.TabComments.ResumeLayout(False)
        Me.TabComments.PerformLayout()
        Me.TabEval.ResumeLayout(False)
        Me.TabEval.PerformLayout()
        Me.TabCustomer.ResumeLayout(False)
        Me.TabCustomer.PerformLayout()
        Me.PanelCall.ResumeLayout(False)
        Me.PanelCall.PerformLayout()
        Me.GroupParts.ResumeLayout(False)
        Me.GroupParts.PerformLayout()
        Me.GroupContact.ResumeLayout(False)
        Me.GroupContact.PerformLayout()
        Me.GroupCustomer.ResumeLayout(False)
        Me.GroupCustomer.PerformLayout()
        CType(Me.DataGridParts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridTrack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridInstance, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabCall As System.Windows.Forms.TabPage
    Friend WithEvents TabComments As System.Windows.Forms.TabPage
    Friend WithEvents TabEval As System.Windows.Forms.TabPage
    Friend WithEvents TabCustomer As System.Windows.Forms.TabPage
    Friend WithEvents PanelCall As System.Windows.Forms.Panel
    Friend WithEvents LabelCustomer As System.Windows.Forms.Label
    Friend WithEvents ComboCustomer As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonNewCustomer As System.Windows.Forms.Button
    Friend WithEvents LabelCusnum As System.Windows.Forms.Label
    Friend WithEvents LabelContact As System.Windows.Forms.Label
    Friend WithEvents ComboContact As System.Windows.Forms.ComboBox
    Friend WithEvents LabelPhone As System.Windows.Forms.Label
    Friend WithEvents TextPhone As System.Windows.Forms.TextBox
    Friend WithEvents LabelExt As System.Windows.Forms.Label
    Friend WithEvents TextExt As System.Windows.Forms.TextBox
    Friend WithEvents LabelProduct As System.Windows.Forms.Label
    Friend WithEvents ComboProduct As System.Windows.Forms.ComboBox
    Friend WithEvents LabelCallType As System.Windows.Forms.Label
    Friend WithEvents ComboCallType As System.Windows.Forms.ComboBox
    Friend WithEvents LabelSeverity As System.Windows.Forms.Label
    Friend WithEvents ComboSeverity As System.Windows.Forms.ComboBox
    Friend WithEvents LabelQueue As System.Windows.Forms.Label
    Friend WithEvents ComboQueue As System.Windows.Forms.ComboBox
    Friend WithEvents LabelStatus As System.Windows.Forms.Label
    Friend WithEvents ComboStatus As System.Windows.Forms.ComboBox
    Friend WithEvents LabelAbstract As System.Windows.Forms.Label
    Friend WithEvents TextAbstract As System.Windows.Forms.TextBox
    Friend WithEvents LabelSpecial As System.Windows.Forms.Label
    Friend WithEvents LabelComment As System.Windows.Forms.Label
    Friend WithEvents TextComment As System.Windows.Forms.TextBox
    Friend WithEvents GroupParts As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridParts As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonAddObject As System.Windows.Forms.Button
    Friend WithEvents ButtonAddIFS As System.Windows.Forms.Button
    Friend WithEvents LabelPTFLevel As System.Windows.Forms.Label
    Friend WithEvents TextPTFLevel As System.Windows.Forms.TextBox
    Friend WithEvents ButtonPromote As System.Windows.Forms.Button
    Friend WithEvents TextComments As System.Windows.Forms.TextBox
    Friend WithEvents DataGridTrack As System.Windows.Forms.DataGridView
    Friend WithEvents LabelEvalDesc As System.Windows.Forms.Label
    Friend WithEvents TextEvalDesc As System.Windows.Forms.TextBox
    Friend WithEvents LabelEvalOutline As System.Windows.Forms.Label
    Friend WithEvents TextEvalOutline As System.Windows.Forms.TextBox
    Friend WithEvents LabelBenefit As System.Windows.Forms.Label
    Friend WithEvents ComboBenefit As System.Windows.Forms.ComboBox
    Friend WithEvents LabelCustom As System.Windows.Forms.Label
    Friend WithEvents ComboCustom As System.Windows.Forms.ComboBox
    Friend WithEvents LabelEvalFiles As System.Windows.Forms.Label
    Friend WithEvents TextEvalFiles As System.Windows.Forms.TextBox
    Friend WithEvents LabelFixOrEnhancement As System.Windows.Forms.Label
    Friend WithEvents RadioFix As System.Windows.Forms.RadioButton
    Friend WithEvents RadioEnhance As System.Windows.Forms.RadioButton
    Friend WithEvents LabelScale As System.Windows.Forms.Label
    Friend WithEvents TextScale As System.Windows.Forms.TextBox
    Friend WithEvents LabelEvalStatus As System.Windows.Forms.Label
    Friend WithEvents ComboEvalStatus As System.Windows.Forms.ComboBox
    Friend WithEvents LabelInstance As System.Windows.Forms.Label
    Friend WithEvents DataGridInstance As System.Windows.Forms.DataGridView
    Friend WithEvents ColumnField As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnValue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LabelInstComment As System.Windows.Forms.Label
    Friend WithEvents TextInstComment As System.Windows.Forms.TextBox
    Friend WithEvents LabelTestPlan As System.Windows.Forms.Label
    Friend WithEvents TextTestPlan As System.Windows.Forms.TextBox
    Friend WithEvents ButtonSaveEval As System.Windows.Forms.Button
    Friend WithEvents ButtonDeleteInstance As System.Windows.Forms.Button
    Friend WithEvents ButtonPrintEval As System.Windows.Forms.Button
    Friend WithEvents GroupContact As System.Windows.Forms.GroupBox
    Friend WithEvents LabelLocation As System.Windows.Forms.Label
    Friend WithEvents TextLocation As System.Windows.Forms.TextBox
    Friend WithEvents LabelFax As System.Windows.Forms.Label
    Friend WithEvents TextFax As System.Windows.Forms.TextBox
    Friend WithEvents LabelEmail As System.Windows.Forms.Label
    Friend WithEvents TextEmail As System.Windows.Forms.TextBox
    Friend WithEvents LabelComMethod As System.Windows.Forms.Label
    Friend WithEvents TextComMethod As System.Windows.Forms.TextBox
    Friend WithEvents ButtonSaveContact As System.Windows.Forms.Button
    Friend WithEvents GroupCustomer As System.Windows.Forms.GroupBox
    Friend WithEvents LabelSupID As System.Windows.Forms.Label
    Friend WithEvents TextSupID As System.Windows.Forms.TextBox
    Friend WithEvents LabelLibrary As System.Windows.Forms.Label
    Friend WithEvents TextLibrary As System.Windows.Forms.TextBox
    Friend WithEvents LabelSystem As System.Windows.Forms.Label
    Friend WithEvents TextSystem As System.Windows.Forms.TextBox
    Friend WithEvents LabelCustPhone As System.Windows.Forms.Label
    Friend WithEvents TextCustPhone As System.Windows.Forms.TextBox
    Friend WithEvents LabelVersion As System.Windows.Forms.Label
    Friend WithEvents TextVersion As System.Windows.Forms.TextBox
    Friend WithEvents LabelIASP As System.Windows.Forms.Label
    Friend WithEvents TextIASP As System.Windows.Forms.TextBox
    Friend WithEvents LabelCustSupID As System.Windows.Forms.Label
    Friend WithEvents TextCustSupID As System.Windows.Forms.TextBox
    Friend WithEvents ButtonSaveCustomer As System.Windows.Forms.Button
    Friend WithEvents LabelBalances As System.Windows.Forms.Label
    Friend WithEvents LabelCredit As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LabelETA As System.Windows.Forms.Label
    Friend WithEvents TextETA As System.Windows.Forms.TextBox
    Friend WithEvents ButtonLicenseKeys As System.Windows.Forms.Button
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents ButtonCloseCall As System.Windows.Forms.Button
    Friend WithEvents ButtonFiles As System.Windows.Forms.Button
    Friend WithEvents ButtonPrint As System.Windows.Forms.Button
    Friend WithEvents ButtonEmail As System.Windows.Forms.Button
    Friend WithEvents ButtonPulse As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
End Class
