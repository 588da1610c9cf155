Partial Class FilterCalls
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FilterCalls))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.ButtonReset = New System.Windows.Forms.Button
        Me.CheckACH = New System.Windows.Forms.CheckBox
        Me.CheckActivant = New System.Windows.Forms.CheckBox
        Me.CheckAge = New System.Windows.Forms.CheckBox
        Me.CheckAims = New System.Windows.Forms.CheckBox
        Me.Checkap = New System.Windows.Forms.CheckBox
        Me.Checkar = New System.Windows.Forms.CheckBox
        Me.Checkas400 = New System.Windows.Forms.CheckBox
        Me.Checkaudit = New System.Windows.Forms.CheckBox
        Me.Checkauthority = New System.Windows.Forms.CheckBox
        Me.Checkbackup = New System.Windows.Forms.CheckBox
        Me.CheckDocStorage = New System.Windows.Forms.CheckBox
        Me.CheckDisUser = New System.Windows.Forms.CheckBox
        Me.CheckDB2Q = New System.Windows.Forms.CheckBox
        Me.CheckCRM = New System.Windows.Forms.CheckBox
        Me.CheckCreditCardSwipe = New System.Windows.Forms.CheckBox
        Me.CheckCreditCardSoft = New System.Windows.Forms.CheckBox
        Me.CheckConversion = New System.Windows.Forms.CheckBox
        Me.CheckContracts = New System.Windows.Forms.CheckBox
        Me.CheckContainer = New System.Windows.Forms.CheckBox
        Me.CheckComm = New System.Windows.Forms.CheckBox
        Me.CheckFert = New System.Windows.Forms.CheckBox
        Me.CheckFeed = New System.Windows.Forms.CheckBox
        Me.CheckFarmPlan = New System.Windows.Forms.CheckBox
        Me.CheckEnergy = New System.Windows.Forms.CheckBox
        Me.CheckEagvMgmt = New System.Windows.Forms.CheckBox
        Me.CheckEdocs = New System.Windows.Forms.CheckBox
        Me.CheckEalderia = New System.Windows.Forms.CheckBox
        Me.CheckEagvReports = New System.Windows.Forms.CheckBox
        Me.CheckEagvPTRG = New System.Windows.Forms.CheckBox
        Me.CheckEagvMarket = New System.Windows.Forms.CheckBox
        Me.CheckOverlay = New System.Windows.Forms.CheckBox
        Me.CheckOrders = New System.Windows.Forms.CheckBox
        Me.CheckNucomm = New System.Windows.Forms.CheckBox
        Me.CheckNet = New System.Windows.Forms.CheckBox
        Me.CheckMSGBRD = New System.Windows.Forms.CheckBox
        Me.CheckMS = New System.Windows.Forms.CheckBox
        Me.CheckMiscHW = New System.Windows.Forms.CheckBox
        Me.CheckMisc = New System.Windows.Forms.CheckBox
        Me.CheckMidCom = New System.Windows.Forms.CheckBox
        Me.CheckMap = New System.Windows.Forms.CheckBox
        Me.CheckXML = New System.Windows.Forms.CheckBox
        Me.CheckWin = New System.Windows.Forms.CheckBox
        Me.CheckWilnet = New System.Windows.Forms.CheckBox
        Me.CheckQuery = New System.Windows.Forms.CheckBox
        Me.CheckPTFTOOL = New System.Windows.Forms.CheckBox
        Me.CheckPT = New System.Windows.Forms.CheckBox
        Me.CheckProfit = New System.Windows.Forms.CheckBox
        Me.CheckPrinter = New System.Windows.Forms.CheckBox
        Me.CheckPR = New System.Windows.Forms.CheckBox
        Me.CheckPortable = New System.Windows.Forms.CheckBox
        Me.CheckPinnacle = New System.Windows.Forms.CheckBox
        Me.CheckPERF = New System.Windows.Forms.CheckBox
        Me.CheckPDF = New System.Windows.Forms.CheckBox
        Me.CheckWacovia = New System.Windows.Forms.CheckBox
        Me.CheckThermalPrinters = New System.Windows.Forms.CheckBox
        Me.CheckSys = New System.Windows.Forms.CheckBox
        Me.CheckSigPads = New System.Windows.Forms.CheckBox
        Me.CheckSigPadSoft = New System.Windows.Forms.CheckBox
        Me.CheckSequel = New System.Windows.Forms.CheckBox
        Me.CheckSeed = New System.Windows.Forms.CheckBox
        Me.CheckSecurity = New System.Windows.Forms.CheckBox
        Me.CheckScale = New System.Windows.Forms.CheckBox
        Me.CheckRoute = New System.Windows.Forms.CheckBox
        Me.CheckPCTIME = New System.Windows.Forms.CheckBox
        Me.CheckPCSEED = New System.Windows.Forms.CheckBox
        Me.CheckPCINVENT = New System.Windows.Forms.CheckBox
        Me.CheckPCINV = New System.Windows.Forms.CheckBox
        Me.CheckPCGSCALE = New System.Windows.Forms.CheckBox
        Me.CheckPCFSCALE = New System.Windows.Forms.CheckBox
        Me.CheckPCENDIS = New System.Windows.Forms.CheckBox
        Me.CheckPCAGR = New System.Windows.Forms.CheckBox
        Me.CheckPC = New System.Windows.Forms.CheckBox
        Me.CheckPassport = New System.Windows.Forms.CheckBox
        Me.CheckMailMgr = New System.Windows.Forms.CheckBox
        Me.CheckMailComm = New System.Windows.Forms.CheckBox
        Me.CheckLotus = New System.Windows.Forms.CheckBox
        Me.CheckLic = New System.Windows.Forms.CheckBox
        Me.CheckInvest = New System.Windows.Forms.CheckBox
        Me.CheckInv = New System.Windows.Forms.CheckBox
        Me.CheckInterfaces = New System.Windows.Forms.CheckBox
        Me.CheckGrain = New System.Windows.Forms.CheckBox
        Me.CheckGL = New System.Windows.Forms.CheckBox
        Me.CheckFMS = New System.Windows.Forms.CheckBox
        Me.CheckEagvGrainPurch = New System.Windows.Forms.CheckBox
        Me.CheckEagvGrainCash = New System.Windows.Forms.CheckBox
        Me.CheckEagvGrain = New System.Windows.Forms.CheckBox
        Me.CheckEagvGap = New System.Windows.Forms.CheckBox
        Me.CheckEagvFinStmts = New System.Windows.Forms.CheckBox
        Me.CheckEagvEPay = New System.Windows.Forms.CheckBox
        Me.CheckEagvCDPR = New System.Windows.Forms.CheckBox
        Me.CheckEagvEOY = New System.Windows.Forms.CheckBox
        Me.CheckDTNPortal = New System.Windows.Forms.CheckBox
        Me.CheckDR = New System.Windows.Forms.CheckBox
        Me.CheckCMS = New System.Windows.Forms.CheckBox
        Me.CheckClientAccess = New System.Windows.Forms.CheckBox
        Me.CheckCI = New System.Windows.Forms.CheckBox
        Me.CheckCFN = New System.Windows.Forms.CheckBox
        Me.CheckCDMSInv = New System.Windows.Forms.CheckBox
        Me.CheckCDMS = New System.Windows.Forms.CheckBox
        Me.CheckCashd = New System.Windows.Forms.CheckBox
        Me.CheckCardtrol = New System.Windows.Forms.CheckBox
        Me.CheckBinprintersoftware = New System.Windows.Forms.CheckBox
        Me.CheckBarcodescanners = New System.Windows.Forms.CheckBox
        Me.CheckPCENERGY = New System.Windows.Forms.CheckBox
        Me.CheckRFD = New System.Windows.Forms.CheckBox
        Me.CheckPCExpress = New System.Windows.Forms.CheckBox
        Me.CheckASP = New System.Windows.Forms.CheckBox
        Me.CheckProg = New System.Windows.Forms.CheckBox
        Me.CheckWeb = New System.Windows.Forms.CheckBox
        Me.CheckEGSales = New System.Windows.Forms.CheckBox
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonReset, 2, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(651, 521)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(234, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(5, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(83, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'ButtonReset
        '
        Me.ButtonReset.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ButtonReset.Location = New System.Drawing.Point(161, 3)
        Me.ButtonReset.Name = "ButtonReset"
        Me.ButtonReset.Size = New System.Drawing.Size(67, 23)
        Me.ButtonReset.TabIndex = 131
        Me.ButtonReset.Text = "Reset"
        '
        'CheckACH
        '
        Me.CheckACH.AutoSize = True
        Me.CheckACH.Location = New System.Drawing.Point(12, 22)
        Me.CheckACH.Name = "CheckACH"
        Me.CheckACH.Size = New System.Drawing.Size(48, 17)
        Me.CheckACH.TabIndex = 1
        Me.CheckACH.Text = "ACH"
        Me.CheckACH.UseVisualStyleBackColor = True
        '
        'CheckActivant
        '
        Me.CheckActivant.AutoSize = True
        Me.CheckActivant.Location = New System.Drawing.Point(12, 45)
        Me.CheckActivant.Name = "CheckActivant"
        Me.CheckActivant.Size = New System.Drawing.Size(65, 17)
        Me.CheckActivant.TabIndex = 2
        Me.CheckActivant.Text = "Activant"
        Me.CheckActivant.UseVisualStyleBackColor = True
        '
        'CheckAge
        '
        Me.CheckAge.AutoSize = True
        Me.CheckAge.Location = New System.Drawing.Point(12, 68)
        Me.CheckAge.Name = "CheckAge"
        Me.CheckAge.Size = New System.Drawing.Size(48, 17)
        Me.CheckAge.TabIndex = 3
        Me.CheckAge.Text = "AGE"
        Me.CheckAge.UseVisualStyleBackColor = True
        '
        'CheckAims
        '
        Me.CheckAims.AutoSize = True
        Me.CheckAims.Location = New System.Drawing.Point(12, 91)
        Me.CheckAims.Name = "CheckAims"
        Me.CheckAims.Size = New System.Drawing.Size(52, 17)
        Me.CheckAims.TabIndex = 4
        Me.CheckAims.Text = "AIMS"
        Me.CheckAims.UseVisualStyleBackColor = True
        '
        'Checkap
        '
        Me.Checkap.AutoSize = True
        Me.Checkap.Location = New System.Drawing.Point(12, 114)
        Me.Checkap.Name = "Checkap"
        Me.Checkap.Size = New System.Drawing.Size(40, 17)
        Me.Checkap.TabIndex = 5
        Me.Checkap.Text = "AP"
        Me.Checkap.UseVisualStyleBackColor = True
        '
        'Checkar
        '
        Me.Checkar.AutoSize = True
        Me.Checkar.Location = New System.Drawing.Point(12, 137)
        Me.Checkar.Name = "Checkar"
        Me.Checkar.Size = New System.Drawing.Size(41, 17)
        Me.Checkar.TabIndex = 6
        Me.Checkar.Text = "AR"
        Me.Checkar.UseVisualStyleBackColor = True
        '
        'Checkas400
        '
        Me.Checkas400.AutoSize = True
        Me.Checkas400.Location = New System.Drawing.Point(12, 160)
        Me.Checkas400.Name = "Checkas400"
        Me.Checkas400.Size = New System.Drawing.Size(58, 17)
        Me.Checkas400.TabIndex = 7
        Me.Checkas400.Text = "AS400"
        Me.Checkas400.UseVisualStyleBackColor = True
        '
        'Checkaudit
        '
        Me.Checkaudit.AutoSize = True
        Me.Checkaudit.Location = New System.Drawing.Point(12, 207)
        Me.Checkaudit.Name = "Checkaudit"
        Me.Checkaudit.Size = New System.Drawing.Size(50, 17)
        Me.Checkaudit.TabIndex = 8
        Me.Checkaudit.Text = "Audit"
        Me.Checkaudit.UseVisualStyleBackColor = True
        '
        'Checkauthority
        '
        Me.Checkauthority.AutoSize = True
        Me.Checkauthority.Location = New System.Drawing.Point(12, 230)
        Me.Checkauthority.Name = "Checkauthority"
        Me.Checkauthority.Size = New System.Drawing.Size(67, 17)
        Me.Checkauthority.TabIndex = 9
        Me.Checkauthority.Text = "Authority"
        Me.Checkauthority.UseVisualStyleBackColor = True
        '
        'Checkbackup
        '
        Me.Checkbackup.AutoSize = True
        Me.Checkbackup.Location = New System.Drawing.Point(12, 253)
        Me.Checkbackup.Name = "Checkbackup"
        Me.Checkbackup.Size = New System.Drawing.Size(63, 17)
        Me.Checkbackup.TabIndex = 10
        Me.Checkbackup.Text = "Backup"
        Me.Checkbackup.UseVisualStyleBackColor = True
        '
        'CheckDocStorage
        '
        Me.CheckDocStorage.AutoSize = True
        Me.CheckDocStorage.Location = New System.Drawing.Point(127, 253)
        Me.CheckDocStorage.Name = "CheckDocStorage"
        Me.CheckDocStorage.Size = New System.Drawing.Size(86, 17)
        Me.CheckDocStorage.TabIndex = 20
        Me.CheckDocStorage.Text = "Doc Storage"
        Me.CheckDocStorage.UseVisualStyleBackColor = True
        '
        'CheckDisUser
        '
        Me.CheckDisUser.AutoSize = True
        Me.CheckDisUser.Location = New System.Drawing.Point(127, 230)
        Me.CheckDisUser.Name = "CheckDisUser"
        Me.CheckDisUser.Size = New System.Drawing.Size(74, 17)
        Me.CheckDisUser.TabIndex = 19
        Me.CheckDisUser.Text = "DISUSER"
        Me.CheckDisUser.UseVisualStyleBackColor = True
        '
        'CheckDB2Q
        '
        Me.CheckDB2Q.AutoSize = True
        Me.CheckDB2Q.Location = New System.Drawing.Point(127, 207)
        Me.CheckDB2Q.Name = "CheckDB2Q"
        Me.CheckDB2Q.Size = New System.Drawing.Size(55, 17)
        Me.CheckDB2Q.TabIndex = 18
        Me.CheckDB2Q.Text = "DB2Q"
        Me.CheckDB2Q.UseVisualStyleBackColor = True
        '
        'CheckCRM
        '
        Me.CheckCRM.AutoSize = True
        Me.CheckCRM.Location = New System.Drawing.Point(127, 184)
        Me.CheckCRM.Name = "CheckCRM"
        Me.CheckCRM.Size = New System.Drawing.Size(50, 17)
        Me.CheckCRM.TabIndex = 17
        Me.CheckCRM.Text = "CRM"
        Me.CheckCRM.UseVisualStyleBackColor = True
        '
        'CheckCreditCardSwipe
        '
        Me.CheckCreditCardSwipe.AutoSize = True
        Me.CheckCreditCardSwipe.Location = New System.Drawing.Point(127, 161)
        Me.CheckCreditCardSwipe.Name = "CheckCreditCardSwipe"
        Me.CheckCreditCardSwipe.Size = New System.Drawing.Size(110, 17)
        Me.CheckCreditCardSwipe.TabIndex = 16
        Me.CheckCreditCardSwipe.Text = "Credit Card Swipe"
        Me.CheckCreditCardSwipe.UseVisualStyleBackColor = True
        '
        'CheckCreditCardSoft
        '
        Me.CheckCreditCardSoft.AutoSize = True
        Me.CheckCreditCardSoft.Location = New System.Drawing.Point(127, 137)
        Me.CheckCreditCardSoft.Name = "CheckCreditCardSoft"
        Me.CheckCreditCardSoft.Size = New System.Drawing.Size(123, 17)
        Me.CheckCreditCardSoft.TabIndex = 15
        Me.CheckCreditCardSoft.Text = "Credit Card Software"
        Me.CheckCreditCardSoft.UseVisualStyleBackColor = True
        '
        'CheckConversion
        '
        Me.CheckConversion.AutoSize = True
        Me.CheckConversion.Location = New System.Drawing.Point(127, 115)
        Me.CheckConversion.Name = "CheckConversion"
        Me.CheckConversion.Size = New System.Drawing.Size(97, 17)
        Me.CheckConversion.TabIndex = 14
        Me.CheckConversion.Text = "CONVERSION"
        Me.CheckConversion.UseVisualStyleBackColor = True
        '
        'CheckContracts
        '
        Me.CheckContracts.AutoSize = True
        Me.CheckContracts.Location = New System.Drawing.Point(127, 92)
        Me.CheckContracts.Name = "CheckContracts"
        Me.CheckContracts.Size = New System.Drawing.Size(92, 17)
        Me.CheckContracts.TabIndex = 13
        Me.CheckContracts.Text = "CONTRACTS"
        Me.CheckContracts.UseVisualStyleBackColor = True
        '
        'CheckContainer
        '
        Me.CheckContainer.AutoSize = True
        Me.CheckContainer.Location = New System.Drawing.Point(127, 69)
        Me.CheckContainer.Name = "CheckContainer"
        Me.CheckContainer.Size = New System.Drawing.Size(104, 17)
        Me.CheckContainer.TabIndex = 12
        Me.CheckContainer.Text = "CONTAINRTRK"
        Me.CheckContainer.UseVisualStyleBackColor = True
        '
        'CheckComm
        '
        Me.CheckComm.AutoSize = True
        Me.CheckComm.Location = New System.Drawing.Point(127, 46)
        Me.CheckComm.Name = "CheckComm"
        Me.CheckComm.Size = New System.Drawing.Size(59, 17)
        Me.CheckComm.TabIndex = 11
        Me.CheckComm.Text = "COMM"
        Me.CheckComm.UseVisualStyleBackColor = True
        '
        'CheckFert
        '
        Me.CheckFert.AutoSize = True
        Me.CheckFert.Location = New System.Drawing.Point(258, 280)
        Me.CheckFert.Name = "CheckFert"
        Me.CheckFert.Size = New System.Drawing.Size(44, 17)
        Me.CheckFert.TabIndex = 30
        Me.CheckFert.Text = "Fert"
        Me.CheckFert.UseVisualStyleBackColor = True
        '
        'CheckFeed
        '
        Me.CheckFeed.AutoSize = True
        Me.CheckFeed.Location = New System.Drawing.Point(257, 257)
        Me.CheckFeed.Name = "CheckFeed"
        Me.CheckFeed.Size = New System.Drawing.Size(50, 17)
        Me.CheckFeed.TabIndex = 29
        Me.CheckFeed.Text = "Feed"
        Me.CheckFeed.UseVisualStyleBackColor = True
        '
        'CheckFarmPlan
        '
        Me.CheckFarmPlan.AutoSize = True
        Me.CheckFarmPlan.Location = New System.Drawing.Point(257, 234)
        Me.CheckFarmPlan.Name = "CheckFarmPlan"
        Me.CheckFarmPlan.Size = New System.Drawing.Size(49, 17)
        Me.CheckFarmPlan.TabIndex = 28
        Me.CheckFarmPlan.Text = "Farm"
        Me.CheckFarmPlan.UseVisualStyleBackColor = True
        '
        'CheckEnergy
        '
        Me.CheckEnergy.AutoSize = True
        Me.CheckEnergy.Location = New System.Drawing.Point(257, 211)
        Me.CheckEnergy.Name = "CheckEnergy"
        Me.CheckEnergy.Size = New System.Drawing.Size(59, 17)
        Me.CheckEnergy.TabIndex = 27
        Me.CheckEnergy.Text = "Energy"
        Me.CheckEnergy.UseVisualStyleBackColor = True
        '
        'CheckEagvMgmt
        '
        Me.CheckEagvMgmt.AutoSize = True
        Me.CheckEagvMgmt.Location = New System.Drawing.Point(257, 188)
        Me.CheckEagvMgmt.Name = "CheckEagvMgmt"
        Me.CheckEagvMgmt.Size = New System.Drawing.Size(66, 17)
        Me.CheckEagvMgmt.TabIndex = 26
        Me.CheckEagvMgmt.Text = "EMGMT"
        Me.CheckEagvMgmt.UseVisualStyleBackColor = True
        '
        'CheckEdocs
        '
        Me.CheckEdocs.AutoSize = True
        Me.CheckEdocs.Location = New System.Drawing.Point(257, 165)
        Me.CheckEdocs.Name = "CheckEdocs"
        Me.CheckEdocs.Size = New System.Drawing.Size(85, 17)
        Me.CheckEdocs.TabIndex = 25
        Me.CheckEdocs.Text = "Edocuments"
        Me.CheckEdocs.UseVisualStyleBackColor = True
        '
        'CheckEalderia
        '
        Me.CheckEalderia.AutoSize = True
        Me.CheckEalderia.Location = New System.Drawing.Point(257, 142)
        Me.CheckEalderia.Name = "CheckEalderia"
        Me.CheckEalderia.Size = New System.Drawing.Size(84, 17)
        Me.CheckEalderia.TabIndex = 24
        Me.CheckEalderia.Text = "Ealderia"
        Me.CheckEalderia.UseVisualStyleBackColor = True
        '
        'CheckEagvReports
        '
        Me.CheckEagvReports.AutoSize = True
        Me.CheckEagvReports.Location = New System.Drawing.Point(257, 92)
        Me.CheckEagvReports.Name = "CheckEagvReports"
        Me.CheckEagvReports.Size = New System.Drawing.Size(91, 17)
        Me.CheckEagvReports.TabIndex = 23
        Me.CheckEagvReports.Text = "Eagv Reports"
        Me.CheckEagvReports.UseVisualStyleBackColor = True
        '
        'CheckEagvPTRG
        '
        Me.CheckEagvPTRG.AutoSize = True
        Me.CheckEagvPTRG.Location = New System.Drawing.Point(257, 69)
        Me.CheckEagvPTRG.Name = "CheckEagvPTRG"
        Me.CheckEagvPTRG.Size = New System.Drawing.Size(84, 17)
        Me.CheckEagvPTRG.TabIndex = 22
        Me.CheckEagvPTRG.Text = "Eagv PTRG"
        Me.CheckEagvPTRG.UseVisualStyleBackColor = True
        '
        'CheckEagvMarket
        '
        Me.CheckEagvMarket.AutoSize = True
        Me.CheckEagvMarket.Location = New System.Drawing.Point(257, 46)
        Me.CheckEagvMarket.Name = "CheckEagvMarket"
        Me.CheckEagvMarket.Size = New System.Drawing.Size(108, 17)
        Me.CheckEagvMarket.TabIndex = 21
        Me.CheckEagvMarket.Text = "Eagv Market Pos"
        Me.CheckEagvMarket.UseVisualStyleBackColor = True
        '
        'CheckOverlay
        '
        Me.CheckOverlay.AutoSize = True
        Me.CheckOverlay.Location = New System.Drawing.Point(387, 281)
        Me.CheckOverlay.Name = "CheckOverlay"
        Me.CheckOverlay.Size = New System.Drawing.Size(62, 17)
        Me.CheckOverlay.TabIndex = 40
        Me.CheckOverlay.Text = "Overlay"
        Me.CheckOverlay.UseVisualStyleBackColor = True
        '
        'CheckOrders
        '
        Me.CheckOrders.AutoSize = True
        Me.CheckOrders.Location = New System.Drawing.Point(387, 258)
        Me.CheckOrders.Name = "CheckOrders"
        Me.CheckOrders.Size = New System.Drawing.Size(57, 17)
        Me.CheckOrders.TabIndex = 39
        Me.CheckOrders.Text = "Orders"
        Me.CheckOrders.UseVisualStyleBackColor = True
        '
        'CheckNucomm
        '
        Me.CheckNucomm.AutoSize = True
        Me.CheckNucomm.Location = New System.Drawing.Point(387, 235)
        Me.CheckNucomm.Name = "CheckNucomm"
        Me.CheckNucomm.Size = New System.Drawing.Size(68, 17)
        Me.CheckNucomm.TabIndex = 38
        Me.CheckNucomm.Text = "Nucomm"
        Me.CheckNucomm.UseVisualStyleBackColor = True
        '
        'CheckNet
        '
        Me.CheckNet.AutoSize = True
        Me.CheckNet.Location = New System.Drawing.Point(387, 212)
        Me.CheckNet.Name = "CheckNet"
        Me.CheckNet.Size = New System.Drawing.Size(43, 17)
        Me.CheckNet.TabIndex = 37
        Me.CheckNet.Text = "Net"
        Me.CheckNet.UseVisualStyleBackColor = True
        '
        'CheckMSGBRD
        '
        Me.CheckMSGBRD.AutoSize = True
        Me.CheckMSGBRD.Location = New System.Drawing.Point(387, 189)
        Me.CheckMSGBRD.Name = "CheckMSGBRD"
        Me.CheckMSGBRD.Size = New System.Drawing.Size(73, 17)
        Me.CheckMSGBRD.TabIndex = 36
        Me.CheckMSGBRD.Text = "MSGBRD"
        Me.CheckMSGBRD.UseVisualStyleBackColor = True
        '
        'CheckMS
        '
        Me.CheckMS.AutoSize = True
        Me.CheckMS.Location = New System.Drawing.Point(387, 166)
        Me.CheckMS.Name = "CheckMS"
        Me.CheckMS.Size = New System.Drawing.Size(87, 17)
        Me.CheckMS.TabIndex = 35
        Me.CheckMS.Text = "MS Products"
        Me.CheckMS.UseVisualStyleBackColor = True
        '
        'CheckMiscHW
        '
        Me.CheckMiscHW.AutoSize = True
        Me.CheckMiscHW.Location = New System.Drawing.Point(387, 143)
        Me.CheckMiscHW.Name = "CheckMiscHW"
        Me.CheckMiscHW.Size = New System.Drawing.Size(70, 17)
        Me.CheckMiscHW.TabIndex = 34
        Me.CheckMiscHW.Text = "Misc HW"
        Me.CheckMiscHW.UseVisualStyleBackColor = True
        '
        'CheckMisc
        '
        Me.CheckMisc.AutoSize = True
        Me.CheckMisc.Location = New System.Drawing.Point(387, 120)
        Me.CheckMisc.Name = "CheckMisc"
        Me.CheckMisc.Size = New System.Drawing.Size(48, 17)
        Me.CheckMisc.TabIndex = 33
        Me.CheckMisc.Text = "Misc"
        Me.CheckMisc.UseVisualStyleBackColor = True
        '
        'CheckMidCom
        '
        Me.CheckMidCom.AutoSize = True
        Me.CheckMidCom.Location = New System.Drawing.Point(387, 97)
        Me.CheckMidCom.Name = "CheckMidCom"
        Me.CheckMidCom.Size = New System.Drawing.Size(67, 17)
        Me.CheckMidCom.TabIndex = 32
        Me.CheckMidCom.Text = "Mid-Com"
        Me.CheckMidCom.UseVisualStyleBackColor = True
        '
        'CheckMap
        '
        Me.CheckMap.AutoSize = True
        Me.CheckMap.Location = New System.Drawing.Point(387, 74)
        Me.CheckMap.Name = "CheckMap"
        Me.CheckMap.Size = New System.Drawing.Size(49, 17)
        Me.CheckMap.TabIndex = 31
        Me.CheckMap.Text = "MAP"
        Me.CheckMap.UseVisualStyleBackColor = True
        '
        'CheckXML
        '
        Me.CheckXML.AutoSize = True
        Me.CheckXML.Location = New System.Drawing.Point(651, 231)
        Me.CheckXML.Name = "CheckXML"
        Me.CheckXML.Size = New System.Drawing.Size(48, 17)
        Me.CheckXML.TabIndex = 53
        Me.CheckXML.Text = "XML"
        Me.CheckXML.UseVisualStyleBackColor = True
        '
        'CheckWin
        '
        Me.CheckWin.AutoSize = True
        Me.CheckWin.Location = New System.Drawing.Point(651, 208)
        Me.CheckWin.Name = "CheckWin"
        Me.CheckWin.Size = New System.Drawing.Size(45, 17)
        Me.CheckWin.TabIndex = 52
        Me.CheckWin.Text = "Win"
        Me.CheckWin.UseVisualStyleBackColor = True
        '
        'CheckWilnet
        '
        Me.CheckWilnet.AutoSize = True
        Me.CheckWilnet.Location = New System.Drawing.Point(651, 185)
        Me.CheckWilnet.Name = "CheckWilnet"
        Me.CheckWilnet.Size = New System.Drawing.Size(56, 17)
        Me.CheckWilnet.TabIndex = 51
        Me.CheckWilnet.Text = "Wilnet"
        Me.CheckWilnet.UseVisualStyleBackColor = True
        '
        'CheckQuery
        '
        Me.CheckQuery.AutoSize = True
        Me.CheckQuery.Location = New System.Drawing.Point(508, 345)
        Me.CheckQuery.Name = "CheckQuery"
        Me.CheckQuery.Size = New System.Drawing.Size(64, 17)
        Me.CheckQuery.TabIndex = 50
        Me.CheckQuery.Text = "QUERY"
        Me.CheckQuery.UseVisualStyleBackColor = True
        '
        'CheckPTFTOOL
        '
        Me.CheckPTFTOOL.AutoSize = True
        Me.CheckPTFTOOL.Location = New System.Drawing.Point(508, 322)
        Me.CheckPTFTOOL.Name = "CheckPTFTOOL"
        Me.CheckPTFTOOL.Size = New System.Drawing.Size(75, 17)
        Me.CheckPTFTOOL.TabIndex = 49
        Me.CheckPTFTOOL.Text = "PTFTOOL"
        Me.CheckPTFTOOL.UseVisualStyleBackColor = True
        '
        'CheckPT
        '
        Me.CheckPT.AutoSize = True
        Me.CheckPT.Location = New System.Drawing.Point(508, 299)
        Me.CheckPT.Name = "CheckPT"
        Me.CheckPT.Size = New System.Drawing.Size(40, 17)
        Me.CheckPT.TabIndex = 48
        Me.CheckPT.Text = "PT"
        Me.CheckPT.UseVisualStyleBackColor = True
        '
        'CheckProfit
        '
        Me.CheckProfit.AutoSize = True
        Me.CheckProfit.Location = New System.Drawing.Point(508, 252)
        Me.CheckProfit.Name = "CheckProfit"
        Me.CheckProfit.Size = New System.Drawing.Size(50, 17)
        Me.CheckProfit.TabIndex = 47
        Me.CheckProfit.Text = "Profit"
        Me.CheckProfit.UseVisualStyleBackColor = True
        '
        'CheckPrinter
        '
        Me.CheckPrinter.AutoSize = True
        Me.CheckPrinter.Location = New System.Drawing.Point(508, 229)
        Me.CheckPrinter.Name = "CheckPrinter"
        Me.CheckPrinter.Size = New System.Drawing.Size(56, 17)
        Me.CheckPrinter.TabIndex = 46
        Me.CheckPrinter.Text = "Printer"
        Me.CheckPrinter.UseVisualStyleBackColor = True
        '
        'CheckPR
        '
        Me.CheckPR.AutoSize = True
        Me.CheckPR.Location = New System.Drawing.Point(508, 206)
        Me.CheckPR.Name = "CheckPR"
        Me.CheckPR.Size = New System.Drawing.Size(41, 17)
        Me.CheckPR.TabIndex = 45
        Me.CheckPR.Text = "PR"
        Me.CheckPR.UseVisualStyleBackColor = True
        '
        'CheckPortable
        '
        Me.CheckPortable.AutoSize = True
        Me.CheckPortable.Location = New System.Drawing.Point(508, 183)
        Me.CheckPortable.Name = "CheckPortable"
        Me.CheckPortable.Size = New System.Drawing.Size(116, 17)
        Me.CheckPortable.TabIndex = 44
        Me.CheckPortable.Text = "Portable Tablet Inv"
        Me.CheckPortable.UseVisualStyleBackColor = True
        '
        'CheckPinnacle
        '
        Me.CheckPinnacle.AutoSize = True
        Me.CheckPinnacle.Location = New System.Drawing.Point(508, 160)
        Me.CheckPinnacle.Name = "CheckPinnacle"
        Me.CheckPinnacle.Size = New System.Drawing.Size(67, 17)
        Me.CheckPinnacle.TabIndex = 43
        Me.CheckPinnacle.Text = "Pinnacle"
        Me.CheckPinnacle.UseVisualStyleBackColor = True
        '
        'CheckPERF
        '
        Me.CheckPERF.AutoSize = True
        Me.CheckPERF.Location = New System.Drawing.Point(508, 137)
        Me.CheckPERF.Name = "CheckPERF"
        Me.CheckPERF.Size = New System.Drawing.Size(54, 17)
        Me.CheckPERF.TabIndex = 42
        Me.CheckPERF.Text = "PERF"
        Me.CheckPERF.UseVisualStyleBackColor = True
        '
        'CheckPDF
        '
        Me.CheckPDF.AutoSize = True
        Me.CheckPDF.Location = New System.Drawing.Point(508, 114)
        Me.CheckPDF.Name = "CheckPDF"
        Me.CheckPDF.Size = New System.Drawing.Size(47, 17)
        Me.CheckPDF.TabIndex = 41
        Me.CheckPDF.Text = "PDF"
        Me.CheckPDF.UseVisualStyleBackColor = True
        '
        'CheckWacovia
        '
        Me.CheckWacovia.AutoSize = True
        Me.CheckWacovia.Location = New System.Drawing.Point(651, 138)
        Me.CheckWacovia.Name = "CheckWacovia"
        Me.CheckWacovia.Size = New System.Drawing.Size(69, 17)
        Me.CheckWacovia.TabIndex = 130
        Me.CheckWacovia.Text = "Wacovia"
        Me.CheckWacovia.UseVisualStyleBackColor = True
        '
        'CheckThermalPrinters
        '
        Me.CheckThermalPrinters.AutoSize = True
        Me.CheckThermalPrinters.Location = New System.Drawing.Point(651, 115)
        Me.CheckThermalPrinters.Name = "CheckThermalPrinters"
        Me.CheckThermalPrinters.Size = New System.Drawing.Size(102, 17)
        Me.CheckThermalPrinters.TabIndex = 129
        Me.CheckThermalPrinters.Text = "Thermal Printers"
        Me.CheckThermalPrinters.UseVisualStyleBackColor = True
        '
        'CheckSys
        '
        Me.CheckSys.AutoSize = True
        Me.CheckSys.Location = New System.Drawing.Point(651, 92)
        Me.CheckSys.Name = "CheckSys"
        Me.CheckSys.Size = New System.Drawing.Size(43, 17)
        Me.CheckSys.TabIndex = 128
        Me.CheckSys.Text = "Sys"
        Me.CheckSys.UseVisualStyleBackColor = True
        '
        'CheckSigPads
        '
        Me.CheckSigPads.AutoSize = True
        Me.CheckSigPads.Location = New System.Drawing.Point(651, 69)
        Me.CheckSigPads.Name = "CheckSigPads"
        Me.CheckSigPads.Size = New System.Drawing.Size(98, 17)
        Me.CheckSigPads.TabIndex = 127
        Me.CheckSigPads.Text = "Signature Pads"
        Me.CheckSigPads.UseVisualStyleBackColor = True
        '
        'CheckSigPadSoft
        '
        Me.CheckSigPadSoft.AutoSize = True
        Me.CheckSigPadSoft.Location = New System.Drawing.Point(651, 46)
        Me.CheckSigPadSoft.Name = "CheckSigPadSoft"
        Me.CheckSigPadSoft.Size = New System.Drawing.Size(138, 17)
        Me.CheckSigPadSoft.TabIndex = 126
        Me.CheckSigPadSoft.Text = "Signature Pad Software"
        Me.CheckSigPadSoft.UseVisualStyleBackColor = True
        '
        'CheckSequel
        '
        Me.CheckSequel.AutoSize = True
        Me.CheckSequel.Location = New System.Drawing.Point(651, 23)
        Me.CheckSequel.Name = "CheckSequel"
        Me.CheckSequel.Size = New System.Drawing.Size(59, 17)
        Me.CheckSequel.TabIndex = 125
        Me.CheckSequel.Text = "Sequel"
        Me.CheckSequel.UseVisualStyleBackColor = True
        '
        'CheckSeed
        '
        Me.CheckSeed.AutoSize = True
        Me.CheckSeed.Location = New System.Drawing.Point(508, 461)
        Me.CheckSeed.Name = "CheckSeed"
        Me.CheckSeed.Size = New System.Drawing.Size(51, 17)
        Me.CheckSeed.TabIndex = 124
        Me.CheckSeed.Text = "Seed"
        Me.CheckSeed.UseVisualStyleBackColor = True
        '
        'CheckSecurity
        '
        Me.CheckSecurity.AutoSize = True
        Me.CheckSecurity.Location = New System.Drawing.Point(508, 438)
        Me.CheckSecurity.Name = "CheckSecurity"
        Me.CheckSecurity.Size = New System.Drawing.Size(64, 17)
        Me.CheckSecurity.TabIndex = 123
        Me.CheckSecurity.Text = "Security"
        Me.CheckSecurity.UseVisualStyleBackColor = True
        '
        'CheckScale
        '
        Me.CheckScale.AutoSize = True
        Me.CheckScale.Location = New System.Drawing.Point(508, 415)
        Me.CheckScale.Name = "CheckScale"
        Me.CheckScale.Size = New System.Drawing.Size(60, 17)
        Me.CheckScale.TabIndex = 122
        Me.CheckScale.Text = "SCALE"
        Me.CheckScale.UseVisualStyleBackColor = True
        '
        'CheckRoute
        '
        Me.CheckRoute.AutoSize = True
        Me.CheckRoute.Location = New System.Drawing.Point(508, 391)
        Me.CheckRoute.Name = "CheckRoute"
        Me.CheckRoute.Size = New System.Drawing.Size(64, 17)
        Me.CheckRoute.TabIndex = 121
        Me.CheckRoute.Text = "ROUTE"
        Me.CheckRoute.UseVisualStyleBackColor = True
        '
        'CheckPCTIME
        '
        Me.CheckPCTIME.AutoSize = True
        Me.CheckPCTIME.Location = New System.Drawing.Point(508, 91)
        Me.CheckPCTIME.Name = "CheckPCTIME"
        Me.CheckPCTIME.Size = New System.Drawing.Size(66, 17)
        Me.CheckPCTIME.TabIndex = 120
        Me.CheckPCTIME.Text = "PCTIME"
        Me.CheckPCTIME.UseVisualStyleBackColor = True
        '
        'CheckPCSEED
        '
        Me.CheckPCSEED.AutoSize = True
        Me.CheckPCSEED.Location = New System.Drawing.Point(508, 68)
        Me.CheckPCSEED.Name = "CheckPCSEED"
        Me.CheckPCSEED.Size = New System.Drawing.Size(69, 17)
        Me.CheckPCSEED.TabIndex = 119
        Me.CheckPCSEED.Text = "PCSEED"
        Me.CheckPCSEED.UseVisualStyleBackColor = True
        '
        'CheckPCINVENT
        '
        Me.CheckPCINVENT.AutoSize = True
        Me.CheckPCINVENT.Location = New System.Drawing.Point(508, 45)
        Me.CheckPCINVENT.Name = "CheckPCINVENT"
        Me.CheckPCINVENT.Size = New System.Drawing.Size(80, 17)
        Me.CheckPCINVENT.TabIndex = 118
        Me.CheckPCINVENT.Text = "PCINVENT"
        Me.CheckPCINVENT.UseVisualStyleBackColor = True
        '
        'CheckPCINV
        '
        Me.CheckPCINV.AutoSize = True
        Me.CheckPCINV.Location = New System.Drawing.Point(508, 23)
        Me.CheckPCINV.Name = "CheckPCINV"
        Me.CheckPCINV.Size = New System.Drawing.Size(58, 17)
        Me.CheckPCINV.TabIndex = 117
        Me.CheckPCINV.Text = "PCINV"
        Me.CheckPCINV.UseVisualStyleBackColor = True
        '
        'CheckPCGSCALE
        '
        Me.CheckPCGSCALE.AutoSize = True
        Me.CheckPCGSCALE.Location = New System.Drawing.Point(387, 460)
        Me.CheckPCGSCALE.Name = "CheckPCGSCALE"
        Me.CheckPCGSCALE.Size = New System.Drawing.Size(82, 17)
        Me.CheckPCGSCALE.TabIndex = 116
        Me.CheckPCGSCALE.Text = "PCGSCALE"
        Me.CheckPCGSCALE.UseVisualStyleBackColor = True
        '
        'CheckPCFSCALE
        '
        Me.CheckPCFSCALE.AutoSize = True
        Me.CheckPCFSCALE.Location = New System.Drawing.Point(387, 438)
        Me.CheckPCFSCALE.Name = "CheckPCFSCALE"
        Me.CheckPCFSCALE.Size = New System.Drawing.Size(80, 17)
        Me.CheckPCFSCALE.TabIndex = 115
        Me.CheckPCFSCALE.Text = "PCFSCALE"
        Me.CheckPCFSCALE.UseVisualStyleBackColor = True
        '
        'CheckPCENDIS
        '
        Me.CheckPCENDIS.AutoSize = True
        Me.CheckPCENDIS.Location = New System.Drawing.Point(387, 369)
        Me.CheckPCENDIS.Name = "CheckPCENDIS"
        Me.CheckPCENDIS.Size = New System.Drawing.Size(73, 17)
        Me.CheckPCENDIS.TabIndex = 114
        Me.CheckPCENDIS.Text = "PCENDIS"
        Me.CheckPCENDIS.UseVisualStyleBackColor = True
        '
        'CheckPCAGR
        '
        Me.CheckPCAGR.AutoSize = True
        Me.CheckPCAGR.Location = New System.Drawing.Point(387, 346)
        Me.CheckPCAGR.Name = "CheckPCAGR"
        Me.CheckPCAGR.Size = New System.Drawing.Size(63, 17)
        Me.CheckPCAGR.TabIndex = 113
        Me.CheckPCAGR.Text = "PCAGR"
        Me.CheckPCAGR.UseVisualStyleBackColor = True
        '
        'CheckPC
        '
        Me.CheckPC.AutoSize = True
        Me.CheckPC.Location = New System.Drawing.Point(387, 323)
        Me.CheckPC.Name = "CheckPC"
        Me.CheckPC.Size = New System.Drawing.Size(40, 17)
        Me.CheckPC.TabIndex = 112
        Me.CheckPC.Text = "PC"
        Me.CheckPC.UseVisualStyleBackColor = True
        '
        'CheckPassport
        '
        Me.CheckPassport.AutoSize = True
        Me.CheckPassport.Location = New System.Drawing.Point(387, 300)
        Me.CheckPassport.Name = "CheckPassport"
        Me.CheckPassport.Size = New System.Drawing.Size(67, 17)
        Me.CheckPassport.TabIndex = 111
        Me.CheckPassport.Text = "Passport"
        Me.CheckPassport.UseVisualStyleBackColor = True
        '
        'CheckMailMgr
        '
        Me.CheckMailMgr.AutoSize = True
        Me.CheckMailMgr.Location = New System.Drawing.Point(387, 51)
        Me.CheckMailMgr.Name = "CheckMailMgr"
        Me.CheckMailMgr.Size = New System.Drawing.Size(63, 17)
        Me.CheckMailMgr.TabIndex = 110
        Me.CheckMailMgr.Text = "MailMgr"
        Me.CheckMailMgr.UseVisualStyleBackColor = True
        '
        'CheckMailComm
        '
        Me.CheckMailComm.AutoSize = True
        Me.CheckMailComm.Location = New System.Drawing.Point(387, 23)
        Me.CheckMailComm.Name = "CheckMailComm"
        Me.CheckMailComm.Size = New System.Drawing.Size(74, 17)
        Me.CheckMailComm.TabIndex = 109
        Me.CheckMailComm.Text = "MailComm"
        Me.CheckMailComm.UseVisualStyleBackColor = True
        '
        'CheckLotus
        '
        Me.CheckLotus.AutoSize = True
        Me.CheckLotus.Location = New System.Drawing.Point(257, 460)
        Me.CheckLotus.Name = "CheckLotus"
        Me.CheckLotus.Size = New System.Drawing.Size(52, 17)
        Me.CheckLotus.TabIndex = 108
        Me.CheckLotus.Text = "Lotus"
        Me.CheckLotus.UseVisualStyleBackColor = True
        '
        'CheckLic
        '
        Me.CheckLic.AutoSize = True
        Me.CheckLic.Location = New System.Drawing.Point(257, 441)
        Me.CheckLic.Name = "CheckLic"
        Me.CheckLic.Size = New System.Drawing.Size(40, 17)
        Me.CheckLic.TabIndex = 107
        Me.CheckLic.Text = "Lic"
        Me.CheckLic.UseVisualStyleBackColor = True
        '
        'CheckInvest
        '
        Me.CheckInvest.AutoSize = True
        Me.CheckInvest.Location = New System.Drawing.Point(257, 418)
        Me.CheckInvest.Name = "CheckInvest"
        Me.CheckInvest.Size = New System.Drawing.Size(83, 17)
        Me.CheckInvest.TabIndex = 106
        Me.CheckInvest.Text = "Investments"
        Me.CheckInvest.UseVisualStyleBackColor = True
        '
        'CheckInv
        '
        Me.CheckInv.AutoSize = True
        Me.CheckInv.Location = New System.Drawing.Point(257, 395)
        Me.CheckInv.Name = "CheckInv"
        Me.CheckInv.Size = New System.Drawing.Size(41, 17)
        Me.CheckInv.TabIndex = 105
        Me.CheckInv.Text = "Inv"
        Me.CheckInv.UseVisualStyleBackColor = True
        '
        'CheckInterfaces
        '
        Me.CheckInterfaces.AutoSize = True
        Me.CheckInterfaces.Location = New System.Drawing.Point(257, 372)
        Me.CheckInterfaces.Name = "CheckInterfaces"
        Me.CheckInterfaces.Size = New System.Drawing.Size(73, 17)
        Me.CheckInterfaces.TabIndex = 104
        Me.CheckInterfaces.Text = "Interfaces"
        Me.CheckInterfaces.UseVisualStyleBackColor = True
        '
        'CheckGrain
        '
        Me.CheckGrain.AutoSize = True
        Me.CheckGrain.Location = New System.Drawing.Point(257, 349)
        Me.CheckGrain.Name = "CheckGrain"
        Me.CheckGrain.Size = New System.Drawing.Size(51, 17)
        Me.CheckGrain.TabIndex = 103
        Me.CheckGrain.Text = "Grain"
        Me.CheckGrain.UseVisualStyleBackColor = True
        '
        'CheckGL
        '
        Me.CheckGL.AutoSize = True
        Me.CheckGL.Location = New System.Drawing.Point(257, 326)
        Me.CheckGL.Name = "CheckGL"
        Me.CheckGL.Size = New System.Drawing.Size(40, 17)
        Me.CheckGL.TabIndex = 102
        Me.CheckGL.Text = "GL"
        Me.CheckGL.UseVisualStyleBackColor = True
        '
        'CheckFMS
        '
        Me.CheckFMS.AutoSize = True
        Me.CheckFMS.Location = New System.Drawing.Point(257, 303)
        Me.CheckFMS.Name = "CheckFMS"
        Me.CheckFMS.Size = New System.Drawing.Size(48, 17)
        Me.CheckFMS.TabIndex = 101
        Me.CheckFMS.Text = "FMS"
        Me.CheckFMS.UseVisualStyleBackColor = True
        '
        'CheckEagvGrainPurch
        '
        Me.CheckEagvGrainPurch.AutoSize = True
        Me.CheckEagvGrainPurch.Location = New System.Drawing.Point(258, 23)
        Me.CheckEagvGrainPurch.Name = "CheckEagvGrainPurch"
        Me.CheckEagvGrainPurch.Size = New System.Drawing.Size(110, 17)
        Me.CheckEagvGrainPurch.TabIndex = 100
        Me.CheckEagvGrainPurch.Text = "Eagv Grain Purch"
        Me.CheckEagvGrainPurch.UseVisualStyleBackColor = True
        '
        'CheckEagvGrainCash
        '
        Me.CheckEagvGrainCash.AutoSize = True
        Me.CheckEagvGrainCash.Location = New System.Drawing.Point(127, 460)
        Me.CheckEagvGrainCash.Name = "CheckEagvGrainCash"
        Me.CheckEagvGrainCash.Size = New System.Drawing.Size(94, 17)
        Me.CheckEagvGrainCash.TabIndex = 99
        Me.CheckEagvGrainCash.Text = "E-Grain  $ Pos"
        Me.CheckEagvGrainCash.UseVisualStyleBackColor = True
        '
        'CheckEagvGrain
        '
        Me.CheckEagvGrain.AutoSize = True
        Me.CheckEagvGrain.Location = New System.Drawing.Point(127, 437)
        Me.CheckEagvGrain.Name = "CheckEagvGrain"
        Me.CheckEagvGrain.Size = New System.Drawing.Size(83, 17)
        Me.CheckEagvGrain.TabIndex = 98
        Me.CheckEagvGrain.Text = "EAGV Grain"
        Me.CheckEagvGrain.UseVisualStyleBackColor = True
        '
        'CheckEagvGap
        '
        Me.CheckEagvGap.AutoSize = True
        Me.CheckEagvGap.Location = New System.Drawing.Point(127, 414)
        Me.CheckEagvGap.Name = "CheckEagvGap"
        Me.CheckEagvGap.Size = New System.Drawing.Size(80, 17)
        Me.CheckEagvGap.TabIndex = 97
        Me.CheckEagvGap.Text = "EAGV GAP"
        Me.CheckEagvGap.UseVisualStyleBackColor = True
        '
        'CheckEagvFinStmts
        '
        Me.CheckEagvFinStmts.AutoSize = True
        Me.CheckEagvFinStmts.Location = New System.Drawing.Point(127, 391)
        Me.CheckEagvFinStmts.Name = "CheckEagvFinStmts"
        Me.CheckEagvFinStmts.Size = New System.Drawing.Size(101, 17)
        Me.CheckEagvFinStmts.TabIndex = 96
        Me.CheckEagvFinStmts.Text = "EAGV Fin Stmts"
        Me.CheckEagvFinStmts.UseVisualStyleBackColor = True
        '
        'CheckEagvEPay
        '
        Me.CheckEagvEPay.AutoSize = True
        Me.CheckEagvEPay.Location = New System.Drawing.Point(127, 368)
        Me.CheckEagvEPay.Name = "CheckEagvEPay"
        Me.CheckEagvEPay.Size = New System.Drawing.Size(86, 17)
        Me.CheckEagvEPay.TabIndex = 95
        Me.CheckEagvEPay.Text = "EAGV EPAY"
        Me.CheckEagvEPay.UseVisualStyleBackColor = True
        '
        'CheckEagvCDPR
        '
        Me.CheckEagvCDPR.AutoSize = True
        Me.CheckEagvCDPR.Location = New System.Drawing.Point(127, 345)
        Me.CheckEagvCDPR.Name = "CheckEagvCDPR"
        Me.CheckEagvCDPR.Size = New System.Drawing.Size(88, 17)
        Me.CheckEagvCDPR.TabIndex = 94
        Me.CheckEagvCDPR.Text = "EAGV CDPR"
        Me.CheckEagvCDPR.UseVisualStyleBackColor = True
        '
        'CheckEagvEOY
        '
        Me.CheckEagvEOY.AutoSize = True
        Me.CheckEagvEOY.Location = New System.Drawing.Point(127, 322)
        Me.CheckEagvEOY.Name = "CheckEagvEOY"
        Me.CheckEagvEOY.Size = New System.Drawing.Size(98, 17)
        Me.CheckEagvEOY.TabIndex = 93
        Me.CheckEagvEOY.Text = "EAGV AR EOY"
        Me.CheckEagvEOY.UseVisualStyleBackColor = True
        '
        'CheckDTNPortal
        '
        Me.CheckDTNPortal.AutoSize = True
        Me.CheckDTNPortal.Location = New System.Drawing.Point(127, 299)
        Me.CheckDTNPortal.Name = "CheckDTNPortal"
        Me.CheckDTNPortal.Size = New System.Drawing.Size(79, 17)
        Me.CheckDTNPortal.TabIndex = 92
        Me.CheckDTNPortal.Text = "DTN Portal"
        Me.CheckDTNPortal.UseVisualStyleBackColor = True
        '
        'CheckDR
        '
        Me.CheckDR.AutoSize = True
        Me.CheckDR.Location = New System.Drawing.Point(127, 277)
        Me.CheckDR.Name = "CheckDR"
        Me.CheckDR.Size = New System.Drawing.Size(42, 17)
        Me.CheckDR.TabIndex = 91
        Me.CheckDR.Text = "DR"
        Me.CheckDR.UseVisualStyleBackColor = True
        '
        'CheckCMS
        '
        Me.CheckCMS.AutoSize = True
        Me.CheckCMS.Location = New System.Drawing.Point(127, 22)
        Me.CheckCMS.Name = "CheckCMS"
        Me.CheckCMS.Size = New System.Drawing.Size(49, 17)
        Me.CheckCMS.TabIndex = 90
        Me.CheckCMS.Text = "CMS"
        Me.CheckCMS.UseVisualStyleBackColor = True
        '
        'CheckClientAccess
        '
        Me.CheckClientAccess.AutoSize = True
        Me.CheckClientAccess.Location = New System.Drawing.Point(12, 461)
        Me.CheckClientAccess.Name = "CheckClientAccess"
        Me.CheckClientAccess.Size = New System.Drawing.Size(90, 17)
        Me.CheckClientAccess.TabIndex = 89
        Me.CheckClientAccess.Text = "Client Access"
        Me.CheckClientAccess.UseVisualStyleBackColor = True
        '
        'CheckCI
        '
        Me.CheckCI.AutoSize = True
        Me.CheckCI.Location = New System.Drawing.Point(12, 437)
        Me.CheckCI.Name = "CheckCI"
        Me.CheckCI.Size = New System.Drawing.Size(36, 17)
        Me.CheckCI.TabIndex = 88
        Me.CheckCI.Text = "CI"
        Me.CheckCI.UseVisualStyleBackColor = True
        '
        'CheckCFN
        '
        Me.CheckCFN.AutoSize = True
        Me.CheckCFN.Location = New System.Drawing.Point(12, 414)
        Me.CheckCFN.Name = "CheckCFN"
        Me.CheckCFN.Size = New System.Drawing.Size(47, 17)
        Me.CheckCFN.TabIndex = 87
        Me.CheckCFN.Text = "CFN"
        Me.CheckCFN.UseVisualStyleBackColor = True
        '
        'CheckCDMSInv
        '
        Me.CheckCDMSInv.AutoSize = True
        Me.CheckCDMSInv.Location = New System.Drawing.Point(12, 391)
        Me.CheckCDMSInv.Name = "CheckCDMSInv"
        Me.CheckCDMSInv.Size = New System.Drawing.Size(101, 17)
        Me.CheckCDMSInv.TabIndex = 86
        Me.CheckCDMSInv.Text = "CDMS Invocing"
        Me.CheckCDMSInv.UseVisualStyleBackColor = True
        '
        'CheckCDMS
        '
        Me.CheckCDMS.AutoSize = True
        Me.CheckCDMS.Location = New System.Drawing.Point(12, 368)
        Me.CheckCDMS.Name = "CheckCDMS"
        Me.CheckCDMS.Size = New System.Drawing.Size(57, 17)
        Me.CheckCDMS.TabIndex = 85
        Me.CheckCDMS.Text = "CDMS"
        Me.CheckCDMS.UseVisualStyleBackColor = True
        '
        'CheckCashd
        '
        Me.CheckCashd.AutoSize = True
        Me.CheckCashd.Location = New System.Drawing.Point(12, 345)
        Me.CheckCashd.Name = "CheckCashd"
        Me.CheckCashd.Size = New System.Drawing.Size(92, 17)
        Me.CheckCashd.TabIndex = 84
        Me.CheckCashd.Text = "Cash Drawers"
        Me.CheckCashd.UseVisualStyleBackColor = True
        '
        'CheckCardtrol
        '
        Me.CheckCardtrol.AutoSize = True
        Me.CheckCardtrol.Location = New System.Drawing.Point(12, 322)
        Me.CheckCardtrol.Name = "CheckCardtrol"
        Me.CheckCardtrol.Size = New System.Drawing.Size(62, 17)
        Me.CheckCardtrol.TabIndex = 83
        Me.CheckCardtrol.Text = "Cardtrol"
        Me.CheckCardtrol.UseVisualStyleBackColor = True
        '
        'CheckBinprintersoftware
        '
        Me.CheckBinprintersoftware.AutoSize = True
        Me.CheckBinprintersoftware.Location = New System.Drawing.Point(12, 299)
        Me.CheckBinprintersoftware.Name = "CheckBinprintersoftware"
        Me.CheckBinprintersoftware.Size = New System.Drawing.Size(119, 17)
        Me.CheckBinprintersoftware.TabIndex = 82
        Me.CheckBinprintersoftware.Text = "Bin Printer Software"
        Me.CheckBinprintersoftware.UseVisualStyleBackColor = True
        '
        'CheckBarcodescanners
        '
        Me.CheckBarcodescanners.AutoSize = True
        Me.CheckBarcodescanners.Location = New System.Drawing.Point(12, 277)
        Me.CheckBarcodescanners.Name = "CheckBarcodescanners"
        Me.CheckBarcodescanners.Size = New System.Drawing.Size(118, 17)
        Me.CheckBarcodescanners.TabIndex = 81
        Me.CheckBarcodescanners.Text = "Bar Code Scanners"
        Me.CheckBarcodescanners.UseVisualStyleBackColor = True
        '
        'CheckPCENERGY
        '
        Me.CheckPCENERGY.AutoSize = True
        Me.CheckPCENERGY.Location = New System.Drawing.Point(387, 392)
        Me.CheckPCENERGY.Name = "CheckPCENERGY"
        Me.CheckPCENERGY.Size = New System.Drawing.Size(85, 17)
        Me.CheckPCENERGY.TabIndex = 132
        Me.CheckPCENERGY.Text = "PCENERGY"
        Me.CheckPCENERGY.UseVisualStyleBackColor = True
        '
        'CheckRFD
        '
        Me.CheckRFD.AutoSize = True
        Me.CheckRFD.Location = New System.Drawing.Point(508, 368)
        Me.CheckRFD.Name = "CheckRFD"
        Me.CheckRFD.Size = New System.Drawing.Size(48, 17)
        Me.CheckRFD.TabIndex = 133
        Me.CheckRFD.Text = "RFD"
        Me.CheckRFD.UseVisualStyleBackColor = True
        '
        'CheckPCExpress
        '
        Me.CheckPCExpress.AutoSize = True
        Me.CheckPCExpress.Location = New System.Drawing.Point(387, 415)
        Me.CheckPCExpress.Name = "CheckPCExpress"
        Me.CheckPCExpress.Size = New System.Drawing.Size(90, 17)
        Me.CheckPCExpress.TabIndex = 134
        Me.CheckPCExpress.Text = "PCEXPRESS"
        Me.CheckPCExpress.UseVisualStyleBackColor = True
        '
        'CheckASP
        '
        Me.CheckASP.AutoSize = True
        Me.CheckASP.Location = New System.Drawing.Point(12, 183)
        Me.CheckASP.Name = "CheckASP"
        Me.CheckASP.Size = New System.Drawing.Size(47, 17)
        Me.CheckASP.TabIndex = 135
        Me.CheckASP.Text = "ASP"
        Me.CheckASP.UseVisualStyleBackColor = True
        '
        'CheckProg
        '
        Me.CheckProg.AutoSize = True
        Me.CheckProg.Location = New System.Drawing.Point(508, 276)
        Me.CheckProg.Name = "CheckProg"
        Me.CheckProg.Size = New System.Drawing.Size(57, 17)
        Me.CheckProg.TabIndex = 136
        Me.CheckProg.Text = "PROG"
        Me.CheckProg.UseVisualStyleBackColor = True
        '
        'CheckWeb
        '
        Me.CheckWeb.AutoSize = True
        Me.CheckWeb.Location = New System.Drawing.Point(651, 162)
        Me.CheckWeb.Name = "CheckWeb"
        Me.CheckWeb.Size = New System.Drawing.Size(51, 17)
        Me.CheckWeb.TabIndex = 137
        Me.CheckWeb.Text = "WEB"
        Me.CheckWeb.UseVisualStyleBackColor = True
        '
        'CheckEGSales
        '
        Me.CheckEGSales.AutoSize = True
        Me.CheckEGSales.Location = New System.Drawing.Point(257, 119)
        Me.CheckEGSales.Name = "CheckEGSales"
        Me.CheckEGSales.Size = New System.Drawing.Size(129, 17)
        Me.CheckEGSales.TabIndex = 138
        Me.CheckEGSales.Text = "EAGV GRAIN SALES"
        Me.CheckEGSales.UseVisualStyleBackColor = True
        '
        'FilterCalls
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(897, 562)
        Me.Controls.Add(Me.CheckEGSales)
        Me.Controls.Add(Me.CheckWeb)
        Me.Controls.Add(Me.CheckProg)
        Me.Controls.Add(Me.CheckASP)
        Me.Controls.Add(Me.CheckPCExpress)
        Me.Controls.Add(Me.CheckRFD)
        Me.Controls.Add(Me.CheckPCENERGY)
        Me.Controls.Add(Me.CheckWacovia)
        Me.Controls.Add(Me.CheckThermalPrinters)
        Me.Controls.Add(Me.CheckSys)
        Me.Controls.Add(Me.CheckSigPads)
        Me.Controls.Add(Me.CheckSigPadSoft)
        Me.Controls.Add(Me.CheckSequel)
        Me.Controls.Add(Me.CheckSeed)
        Me.Controls.Add(Me.CheckSecurity)
        Me.Controls.Add(Me.CheckScale)
        Me.Controls.Add(Me.CheckRoute)
        Me.Controls.Add(Me.CheckPCTIME)
        Me.Controls.Add(Me.CheckPCSEED)
        Me.Controls.Add(Me.CheckPCINVENT)
        Me.Controls.Add(Me.CheckPCINV)
        Me.Controls.Add(Me.CheckPCGSCALE)
        Me.Controls.Add(Me.CheckPCFSCALE)
        Me.Controls.Add(Me.CheckPCENDIS)
        Me.Controls.Add(Me.CheckPCAGR)
        Me.Controls.Add(Me.CheckPC)
        Me.Controls.Add(Me.CheckPassport)
        Me.Controls.Add(Me.CheckMailMgr)
        Me.Controls.Add(Me.CheckMailComm)
        Me.Controls.Add(Me.CheckLotus)
        Me.Controls.Add(Me.CheckLic)
        Me.Controls.Add(Me.CheckInvest)
        Me.Controls.Add(Me.CheckInv)
        Me.Controls.Add(Me.CheckInterfaces)
        Me.Controls.Add(Me.CheckGrain)
        Me.Controls.Add(Me.CheckGL)
        Me.Controls.Add(Me.CheckFMS)
        Me.Controls.Add(Me.CheckEagvGrainPurch)
        Me.Controls.Add(Me.CheckEagvGrainCash)
        Me.Controls.Add(Me.CheckEagvGrain)
        Me.Controls.Add(Me.CheckEagvGap)
        Me.Controls.Add(Me.CheckEagvFinStmts)
        Me.Controls.Add(Me.CheckEagvEPay)
        Me.Controls.Add(Me.CheckEagvCDPR)
        Me.Controls.Add(Me.CheckEagvEOY)
        Me.Controls.Add(Me.CheckDTNPortal)
        Me.Controls.Add(Me.CheckDR)
        Me.Controls.Add(Me.CheckCMS)
        Me.Controls.Add(Me.CheckClientAccess)
        Me.Controls.Add(Me.CheckCI)
        Me.Controls.Add(Me.CheckCFN)
        Me.Controls.Add(Me.CheckCDMSInv)
        Me.Controls.Add(Me.CheckCDMS)
        Me.Controls.Add(Me.CheckCashd)
        Me.Controls.Add(Me.CheckCardtrol)
        Me.Controls.Add(Me.CheckBinprintersoftware)
        Me.Controls.Add(Me.CheckBarcodescanners)
        Me.Controls.Add(Me.CheckXML)
        Me.Controls.Add(Me.CheckWin)
        Me.Controls.Add(Me.CheckWilnet)
        Me.Controls.Add(Me.CheckQuery)
        Me.Controls.Add(Me.CheckPTFTOOL)
        Me.Controls.Add(Me.CheckPT)
        Me.Controls.Add(Me.CheckProfit)
        Me.Controls.Add(Me.CheckPrinter)
        Me.Controls.Add(Me.CheckPR)
        Me.Controls.Add(Me.CheckPortable)
        Me.Controls.Add(Me.CheckPinnacle)
        Me.Controls.Add(Me.CheckPERF)
        Me.Controls.Add(Me.CheckPDF)
        Me.Controls.Add(Me.CheckOverlay)
        Me.Controls.Add(Me.CheckOrders)
        Me.Controls.Add(Me.CheckNucomm)
        Me.Controls.Add(Me.CheckNet)
        Me.Controls.Add(Me.CheckMSGBRD)
        Me.Controls.Add(Me.CheckMS)
        Me.Controls.Add(Me.CheckMiscHW)
        Me.Controls.Add(Me.CheckMisc)
        Me.Controls.Add(Me.CheckMidCom)
        Me.Controls.Add(Me.CheckMap)
        Me.Controls.Add(Me.CheckFert)
        Me.Controls.Add(Me.CheckFeed)
        Me.Controls.Add(Me.CheckFarmPlan)
        Me.Controls.Add(Me.CheckEnergy)
        Me.Controls.Add(Me.CheckEagvMgmt)
        Me.Controls.Add(Me.CheckEdocs)
        Me.Controls.Add(Me.CheckEalderia)
        Me.Controls.Add(Me.CheckEagvReports)
        Me.Controls.Add(Me.CheckEagvPTRG)
        Me.Controls.Add(Me.CheckEagvMarket)
        Me.Controls.Add(Me.CheckDocStorage)
        Me.Controls.Add(Me.CheckDisUser)
        Me.Controls.Add(Me.CheckDB2Q)
        Me.Controls.Add(Me.CheckCRM)
        Me.Controls.Add(Me.CheckCreditCardSwipe)
        Me.Controls.Add(Me.CheckCreditCardSoft)
        Me.Controls.Add(Me.CheckConversion)
        Me.Controls.Add(Me.CheckContracts)
        Me.Controls.Add(Me.CheckContainer)
        Me.Controls.Add(Me.CheckComm)
        Me.Controls.Add(Me.Checkbackup)
        Me.Controls.Add(Me.Checkauthority)
        Me.Controls.Add(Me.Checkaudit)
        Me.Controls.Add(Me.Checkas400)
        Me.Controls.Add(Me.Checkar)
        Me.Controls.Add(Me.Checkap)
        Me.Controls.Add(Me.CheckAims)
        Me.Controls.Add(Me.CheckAge)
        Me.Controls.Add(Me.CheckActivant)
        Me.Controls.Add(Me.CheckACH)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FilterCalls"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "FilterCalls"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
