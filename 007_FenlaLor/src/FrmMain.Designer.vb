Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle63 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle64 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.mnuMain = New System.Windows.Forms.MenuStrip
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDataLocation = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuConnectToCloud = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCloudLocation = New System.Windows.Forms.ToolStripMenuItem
        Me.LineCloud = New System.Windows.Forms.ToolStripSeparator
        Me.mnuPayrollExport = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPayrollDownload = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuLine33 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuUserDefined = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCreateUserDefined = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuLine101 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuExport = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuExportTrans = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuImportTrans = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuClockManager = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuImportPhoneTrans = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuView = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuViewTrans = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuViewProfileList = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuLineLine6 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuAllColSelect = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuProfileColSelect = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuLine4 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuWarnings = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuRefresh = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPeriods = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuExtract = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOpenCurrent = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOpenPeriod = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuReCalc = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuReCalcProfile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSetup = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSetupLocation = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSetupCompanies = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSetupShifts = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSetupDept = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSetupOvertime = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSetupHolidays = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSetupPayTypes = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSetupProfile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSetupProfileStandard = New System.Windows.Forms.ToolStripMenuItem
        Me.LineClockManager = New System.Windows.Forms.ToolStripSeparator
        Me.mnuClockManager2 = New System.Windows.Forms.ToolStripMenuItem
        Me.LineVetro = New System.Windows.Forms.ToolStripSeparator
        Me.mnuVetroWizard = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTransferChangesToVetro = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuVetroComm = New System.Windows.Forms.ToolStripMenuItem
        Me.LineExtreme = New System.Windows.Forms.ToolStripSeparator
        Me.MnuExtremeDataMgr = New System.Windows.Forms.ToolStripMenuItem
        Me.LineTap = New System.Windows.Forms.ToolStripSeparator
        Me.mnuTapDataMgr = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuEditTransactions = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuModifyTrans = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDelete = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuLine1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuInsertInTransaction = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuInsertOutTransaction = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuInsertTimeAmount = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuInsertPayAmount = New System.Windows.Forms.ToolStripMenuItem
        Me.LineNote = New System.Windows.Forms.ToolStripSeparator
        Me.mnuAddNote = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuInsertAllHolidays = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuLine8 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuAdjustDateTime = New System.Windows.Forms.ToolStripMenuItem
        Me.LineToggle = New System.Windows.Forms.ToolStripSeparator
        Me.mnuToggleSnap = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuToggleIgnore = New System.Windows.Forms.ToolStripMenuItem
        Me.LineSalarySuppress = New System.Windows.Forms.ToolStripSeparator
        Me.mnuSuppressSalaryInsert = New System.Windows.Forms.ToolStripMenuItem
        Me.LineApprove = New System.Windows.Forms.ToolStripSeparator
        Me.mnuApproveTransaction = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuUnApproveTransaction = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuReports = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSummaryMain = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSumShort = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSumExpanded = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSumIDs = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSumMultiPayRate = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuTransactionMain = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTrans = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTransCompact = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTransExtended = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTransComparison = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTransApproval = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTransMultiPayRate = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuProfileMain = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuProCompact = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuProDetail = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuProID = New System.Windows.Forms.ToolStripMenuItem
        Me.LineProReports = New System.Windows.Forms.ToolStripSeparator
        Me.mnuJobsite = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOutTime = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOntime = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuWeekly = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAdministrative = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuLoginAccountSetup = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuLine5 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuAutoLunchSetup = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuChangePastPeriodDates = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuInOutBufferSetup = New System.Windows.Forms.ToolStripMenuItem
        Me.LinePC = New System.Windows.Forms.ToolStripSeparator
        Me.mnuPCAdministration = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuLine7 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuReverseExtraction = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAMPM = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuBackup = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPayrateMultiplier = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelpTool = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuLine15 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuPurchase = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFAQ = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuLine10 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuCheckForUpdates = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuLine9 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuDownloadCenter = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuLine16 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTechnicalSupport = New System.Windows.Forms.ToolStripMenuItem
        Me.dgvTrans = New System.Windows.Forms.DataGridView
        Me.ColApproved = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ColStatus = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColTransDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColCalcAsTransDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColDay = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColCalcAsTime = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColTimeAmount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColAutoLunchValue = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColTransType = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColTransTotal = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColDailyTotal = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColWeekTotal = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColRunningTotal = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColRegularTime = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColOT1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColOT2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColOT3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColPR4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColPR5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColPR6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColRegularTotal = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColOT1Total = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColOT2Total = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColOT3Total = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColPR4Total = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColPR5Total = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColPR6Total = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColIgnore = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ColInserted = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ColSnap = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ColOnTime = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColNote = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColDollarAmount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColStationName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColIdxTransaction = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cmsDGVTrans = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmnuModifyTransaction = New System.Windows.Forms.ToolStripMenuItem
        Me.cmnuDeleteTransaction = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.cmnuInsertInTransaction = New System.Windows.Forms.ToolStripMenuItem
        Me.cmnuInsertOutTransaction = New System.Windows.Forms.ToolStripMenuItem
        Me.cmnuInsertPayAmountTransaction = New System.Windows.Forms.ToolStripMenuItem
        Me.cmnuInsertTimeAmountTransaction = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator
        Me.cmnuAddNote = New System.Windows.Forms.ToolStripMenuItem
        Me.cmsLineNote = New System.Windows.Forms.ToolStripSeparator
        Me.cmnuToggleSnap = New System.Windows.Forms.ToolStripMenuItem
        Me.cmnuToggleIgnore = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.cmnuModifyTime = New System.Windows.Forms.ToolStripMenuItem
        Me.LineApproveTrans = New System.Windows.Forms.ToolStripSeparator
        Me.cmnuApproveTransaction = New System.Windows.Forms.ToolStripMenuItem
        Me.cmnuUnapproveTransaction = New System.Windows.Forms.ToolStripMenuItem
        Me.ColName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColLocationName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColDepartmentName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColCompanyName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColShiftName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColCanEditRow = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ColSnapEnable = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.bsTransactions = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsTransaction = New FenlaLor.DSTransaction
        Me.colorDiaWarnings = New System.Windows.Forms.ColorDialog
        Me.dgvProfile = New System.Windows.Forms.DataGridView
        Me.ColProfileName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Colidx = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColX = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.bsProfile = New System.Windows.Forms.BindingSource(Me.components)
        Me.toolTipNote = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmsDGVProfile = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmnuModifyProfile = New System.Windows.Forms.ToolStripMenuItem
        Me.cmnuDeleteProfile = New System.Windows.Forms.ToolStripMenuItem
        Me.lblTotalHours = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.dgvProfileList = New System.Windows.Forms.DataGridView
        Me.ColActive = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ColidxProfile = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColNameLong = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColNameLocation = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColNameCompany = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColNameDepartment = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColNameShift = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColNamePayType = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColNameHoliday = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColIDEnable = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ColIDUser = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColiButton = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColAutoLunchEnable = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ColAutoLunch = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColSnapToEnable = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ColOnTimeEnable = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ColAltID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColTitle = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColStartDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColEndDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColPayRate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cmuMainProfile = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmuModifyProfile = New System.Windows.Forms.ToolStripMenuItem
        Me.cmuDeleteProfile = New System.Windows.Forms.ToolStripMenuItem
        Me.pnlDataSets = New System.Windows.Forms.Panel
        Me.btnExtractData = New System.Windows.Forms.Button
        Me.btnOpenDataSet = New System.Windows.Forms.Button
        Me.pnlTransEdit = New System.Windows.Forms.Panel
        Me.btnInsertTime = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnInsertOUT = New System.Windows.Forms.Button
        Me.btnInsertIN = New System.Windows.Forms.Button
        Me.tmrReCalc = New System.Windows.Forms.Timer(Me.components)
        Me.tmrUSBScan = New System.Windows.Forms.Timer(Me.components)
        Me.tmrGenericDelay = New System.Windows.Forms.Timer(Me.components)
        Me.tmrUpdateChecker = New System.Windows.Forms.Timer(Me.components)
        Me.tmrCheckForStations = New System.Windows.Forms.Timer(Me.components)
        Me.PanelProgress = New System.Windows.Forms.Panel
        Me.pBar = New System.Windows.Forms.ProgressBar
        Me.lblpBar = New System.Windows.Forms.Label
        Me.dsTransTotals = New FenlaLor.DSTransTotals
        Me.taDSTransTotalsProfile = New FenlaLor.DSTransTotalsTableAdapters.tblProfileTableAdapter
        Me.taDSTransTotalsTransactions = New FenlaLor.DSTransTotalsTableAdapters.tblTransactionsTableAdapter
        Me.DstpNetwork = New FenlaLor.dstpNetwork
        Me.ta2700 = New FenlaLor.dstpNetworkTableAdapters.tbl2700TableAdapter
        Me.dsProfile = New FenlaLor.DSProfile
        Me.lblExtractWarning = New System.Windows.Forms.Label
        Me.ToolTipExtract = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblReadOnly = New System.Windows.Forms.Label
        Me.lblLogin = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.lblCloudConnected = New System.Windows.Forms.Label
        Me.picCloud = New System.Windows.Forms.PictureBox
        Me.taTransactions = New FenlaLor.DSTransactionTableAdapters.tblTransactions1TableAdapter
        Me.taProfile = New FenlaLor.DSTransactionTableAdapters.tblProfileTableAdapter
        Me.bsAccessUsers = New System.Windows.Forms.BindingSource(Me.components)
        Me.taShift = New FenlaLor.DSTransactionTableAdapters.tblShiftTableAdapter
        Me.taCompany = New FenlaLor.DSTransactionTableAdapters.tblCompanyTableAdapter
        Me.bsSystem = New System.Windows.Forms.BindingSource(Me.components)
        Me.taSystem = New FenlaLor.DSTransactionTableAdapters.tblSystemTableAdapter
        Me.bsCompany = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsLocation = New System.Windows.Forms.BindingSource(Me.components)
        Me.taLocation = New FenlaLor.DSTransactionTableAdapters.tblLocationTableAdapter
        Me.bsDepartment = New System.Windows.Forms.BindingSource(Me.components)
        Me.taDepartment = New FenlaLor.DSTransactionTableAdapters.tblDepartmentTableAdapter
        Me.bsShift = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsPerson = New System.Windows.Forms.BindingSource(Me.components)
        Me.taPerson = New FenlaLor.DSTransactionTableAdapters.tblPersonTableAdapter
        Me.taTransactions1 = New FenlaLor.DSTransactionTableAdapters.tblTransactions1TableAdapter
        Me.bsOvertime = New System.Windows.Forms.BindingSource(Me.components)
        Me.taOvertime = New FenlaLor.DSTransactionTableAdapters.tblOvertimeTableAdapter
        Me.TableAdapterManager = New FenlaLor.DSTransactionTableAdapters.TableAdapterManager
        Me.bsPayTypes = New System.Windows.Forms.BindingSource(Me.components)
        Me.taPayTypes = New FenlaLor.DSTransactionTableAdapters.tblPayTypeTableAdapter
        Me.bsHolidays = New System.Windows.Forms.BindingSource(Me.components)
        Me.taHolidays = New FenlaLor.DSTransactionTableAdapters.tblHolidaysTableAdapter
        Me.taAccessUsers = New FenlaLor.DSTransactionTableAdapters.tblAccessUsersTableAdapter
        Me.TblProfile1TableAdapter = New FenlaLor.DSTransactionTableAdapters.tblProfile1TableAdapter
        Me.taWarnings = New FenlaLor.DSTransactionTableAdapters.tblWarningsTableAdapter
        Me.btnAllTrans = New System.Windows.Forms.Button
        Me.picExtractTrans = New System.Windows.Forms.PictureBox
        Me.btnViewTransProfile = New System.Windows.Forms.Button
        Me.mnuMain.SuspendLayout()
        CType(Me.dgvTrans, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsDGVTrans.SuspendLayout()
        CType(Me.bsTransactions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsTransaction, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvProfile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsProfile, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsDGVProfile.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.dgvProfileList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmuMainProfile.SuspendLayout()
        Me.pnlDataSets.SuspendLayout()
        Me.pnlTransEdit.SuspendLayout()
        Me.PanelProgress.SuspendLayout()
        CType(Me.dsTransTotals, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DstpNetwork, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsProfile, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.picCloud, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsAccessUsers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsSystem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCompany, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsDepartment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsShift, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPerson, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsOvertime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPayTypes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsHolidays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picExtractTrans, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'mnuMain
        '
        resources.ApplyResources(Me.mnuMain, "mnuMain")
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuView, Me.mnuPeriods, Me.mnuSetup, Me.mnuEditTransactions, Me.mnuReports, Me.mnuAdministrative, Me.mnuHelp})
        Me.mnuMain.Name = "mnuMain"
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuDataLocation, Me.toolStripSeparator2, Me.mnuConnectToCloud, Me.mnuCloudLocation, Me.LineCloud, Me.mnuPayrollExport, Me.mnuUserDefined, Me.mnuExport, Me.mnuClockManager, Me.mnuImportPhoneTrans, Me.ToolStripSeparator3, Me.mnuExit})
        Me.mnuFile.ForeColor = System.Drawing.Color.Black
        Me.mnuFile.Name = "mnuFile"
        resources.ApplyResources(Me.mnuFile, "mnuFile")
        '
        'mnuDataLocation
        '
        Me.mnuDataLocation.Name = "mnuDataLocation"
        resources.ApplyResources(Me.mnuDataLocation, "mnuDataLocation")
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        resources.ApplyResources(Me.toolStripSeparator2, "toolStripSeparator2")
        '
        'mnuConnectToCloud
        '
        Me.mnuConnectToCloud.Name = "mnuConnectToCloud"
        resources.ApplyResources(Me.mnuConnectToCloud, "mnuConnectToCloud")
        '
        'mnuCloudLocation
        '
        Me.mnuCloudLocation.Name = "mnuCloudLocation"
        resources.ApplyResources(Me.mnuCloudLocation, "mnuCloudLocation")
        '
        'LineCloud
        '
        Me.LineCloud.Name = "LineCloud"
        resources.ApplyResources(Me.LineCloud, "LineCloud")
        '
        'mnuPayrollExport
        '
        Me.mnuPayrollExport.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuPayrollDownload, Me.mnuLine33})
        Me.mnuPayrollExport.Name = "mnuPayrollExport"
        resources.ApplyResources(Me.mnuPayrollExport, "mnuPayrollExport")
        '
        'mnuPayrollDownload
        '
        Me.mnuPayrollDownload.Name = "mnuPayrollDownload"
        resources.ApplyResources(Me.mnuPayrollDownload, "mnuPayrollDownload")
        '
        'mnuLine33
        '
        Me.mnuLine33.Name = "mnuLine33"
        resources.ApplyResources(Me.mnuLine33, "mnuLine33")
        '
        'mnuUserDefined
        '
        Me.mnuUserDefined.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuCreateUserDefined, Me.mnuLine101})
        Me.mnuUserDefined.Name = "mnuUserDefined"
        resources.ApplyResources(Me.mnuUserDefined, "mnuUserDefined")
        '
        'mnuCreateUserDefined
        '
        Me.mnuCreateUserDefined.Name = "mnuCreateUserDefined"
        resources.ApplyResources(Me.mnuCreateUserDefined, "mnuCreateUserDefined")
        '
        'mnuLine101
        '
        Me.mnuLine101.Name = "mnuLine101"
        resources.ApplyResources(Me.mnuLine101, "mnuLine101")
        '
        'mnuExport
        '
        Me.mnuExport.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuExportTrans, Me.mnuImportTrans})
        Me.mnuExport.Name = "mnuExport"
        resources.ApplyResources(Me.mnuExport, "mnuExport")
        '
        'mnuExportTrans
        '
        Me.mnuExportTrans.Name = "mnuExportTrans"
        resources.ApplyResources(Me.mnuExportTrans, "mnuExportTrans")
        '
        'mnuImportTrans
        '
        Me.mnuImportTrans.Name = "mnuImportTrans"
        resources.ApplyResources(Me.mnuImportTrans, "mnuImportTrans")
        '
        'mnuClockManager
        '
        Me.mnuClockManager.Name = "mnuClockManager"
        resources.ApplyResources(Me.mnuClockManager, "mnuClockManager")
        '
        'mnuImportPhoneTrans
        '
        Me.mnuImportPhoneTrans.Name = "mnuImportPhoneTrans"
        resources.ApplyResources(Me.mnuImportPhoneTrans, "mnuImportPhoneTrans")
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        'mnuExit
        '
        Me.mnuExit.Name = "mnuExit"
        resources.ApplyResources(Me.mnuExit, "mnuExit")
        '
        'mnuView
        '
        Me.mnuView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuViewTrans, Me.mnuViewProfileList, Me.mnuLineLine6, Me.mnuAllColSelect, Me.mnuProfileColSelect, Me.mnuLine4, Me.mnuWarnings, Me.ToolStripSeparator7, Me.mnuRefresh})
        Me.mnuView.ForeColor = System.Drawing.Color.Black
        Me.mnuView.Name = "mnuView"
        resources.ApplyResources(Me.mnuView, "mnuView")
        '
        'mnuViewTrans
        '
        Me.mnuViewTrans.Checked = True
        Me.mnuViewTrans.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuViewTrans.Name = "mnuViewTrans"
        resources.ApplyResources(Me.mnuViewTrans, "mnuViewTrans")
        '
        'mnuViewProfileList
        '
        Me.mnuViewProfileList.Name = "mnuViewProfileList"
        resources.ApplyResources(Me.mnuViewProfileList, "mnuViewProfileList")
        '
        'mnuLineLine6
        '
        Me.mnuLineLine6.Name = "mnuLineLine6"
        resources.ApplyResources(Me.mnuLineLine6, "mnuLineLine6")
        '
        'mnuAllColSelect
        '
        Me.mnuAllColSelect.Name = "mnuAllColSelect"
        resources.ApplyResources(Me.mnuAllColSelect, "mnuAllColSelect")
        '
        'mnuProfileColSelect
        '
        Me.mnuProfileColSelect.Name = "mnuProfileColSelect"
        resources.ApplyResources(Me.mnuProfileColSelect, "mnuProfileColSelect")
        '
        'mnuLine4
        '
        Me.mnuLine4.Name = "mnuLine4"
        resources.ApplyResources(Me.mnuLine4, "mnuLine4")
        '
        'mnuWarnings
        '
        Me.mnuWarnings.Name = "mnuWarnings"
        resources.ApplyResources(Me.mnuWarnings, "mnuWarnings")
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        resources.ApplyResources(Me.ToolStripSeparator7, "ToolStripSeparator7")
        '
        'mnuRefresh
        '
        Me.mnuRefresh.Name = "mnuRefresh"
        resources.ApplyResources(Me.mnuRefresh, "mnuRefresh")
        '
        'mnuPeriods
        '
        Me.mnuPeriods.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuExtract, Me.mnuOpenCurrent, Me.mnuOpenPeriod, Me.toolStripSeparator1, Me.mnuReCalc, Me.mnuReCalcProfile})
        Me.mnuPeriods.ForeColor = System.Drawing.Color.Black
        Me.mnuPeriods.Name = "mnuPeriods"
        resources.ApplyResources(Me.mnuPeriods, "mnuPeriods")
        '
        'mnuExtract
        '
        Me.mnuExtract.Name = "mnuExtract"
        resources.ApplyResources(Me.mnuExtract, "mnuExtract")
        '
        'mnuOpenCurrent
        '
        Me.mnuOpenCurrent.Name = "mnuOpenCurrent"
        resources.ApplyResources(Me.mnuOpenCurrent, "mnuOpenCurrent")
        '
        'mnuOpenPeriod
        '
        Me.mnuOpenPeriod.Name = "mnuOpenPeriod"
        resources.ApplyResources(Me.mnuOpenPeriod, "mnuOpenPeriod")
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        resources.ApplyResources(Me.toolStripSeparator1, "toolStripSeparator1")
        '
        'mnuReCalc
        '
        Me.mnuReCalc.Name = "mnuReCalc"
        resources.ApplyResources(Me.mnuReCalc, "mnuReCalc")
        '
        'mnuReCalcProfile
        '
        Me.mnuReCalcProfile.Name = "mnuReCalcProfile"
        resources.ApplyResources(Me.mnuReCalcProfile, "mnuReCalcProfile")
        '
        'mnuSetup
        '
        Me.mnuSetup.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSetupLocation, Me.mnuSetupCompanies, Me.mnuSetupShifts, Me.mnuSetupDept, Me.mnuSetupOvertime, Me.mnuSetupHolidays, Me.mnuSetupPayTypes, Me.mnuSetupProfile, Me.mnuSetupProfileStandard, Me.LineClockManager, Me.mnuClockManager2, Me.LineVetro, Me.mnuVetroWizard, Me.mnuTransferChangesToVetro, Me.mnuVetroComm, Me.LineExtreme, Me.MnuExtremeDataMgr, Me.LineTap, Me.mnuTapDataMgr})
        resources.ApplyResources(Me.mnuSetup, "mnuSetup")
        Me.mnuSetup.ForeColor = System.Drawing.Color.Black
        Me.mnuSetup.Name = "mnuSetup"
        '
        'mnuSetupLocation
        '
        Me.mnuSetupLocation.Name = "mnuSetupLocation"
        resources.ApplyResources(Me.mnuSetupLocation, "mnuSetupLocation")
        '
        'mnuSetupCompanies
        '
        Me.mnuSetupCompanies.Name = "mnuSetupCompanies"
        resources.ApplyResources(Me.mnuSetupCompanies, "mnuSetupCompanies")
        '
        'mnuSetupShifts
        '
        Me.mnuSetupShifts.Name = "mnuSetupShifts"
        resources.ApplyResources(Me.mnuSetupShifts, "mnuSetupShifts")
        '
        'mnuSetupDept
        '
        Me.mnuSetupDept.Name = "mnuSetupDept"
        resources.ApplyResources(Me.mnuSetupDept, "mnuSetupDept")
        '
        'mnuSetupOvertime
        '
        Me.mnuSetupOvertime.Name = "mnuSetupOvertime"
        resources.ApplyResources(Me.mnuSetupOvertime, "mnuSetupOvertime")
        '
        'mnuSetupHolidays
        '
        Me.mnuSetupHolidays.Name = "mnuSetupHolidays"
        resources.ApplyResources(Me.mnuSetupHolidays, "mnuSetupHolidays")
        '
        'mnuSetupPayTypes
        '
        Me.mnuSetupPayTypes.Name = "mnuSetupPayTypes"
        resources.ApplyResources(Me.mnuSetupPayTypes, "mnuSetupPayTypes")
        '
        'mnuSetupProfile
        '
        Me.mnuSetupProfile.Name = "mnuSetupProfile"
        resources.ApplyResources(Me.mnuSetupProfile, "mnuSetupProfile")
        '
        'mnuSetupProfileStandard
        '
        Me.mnuSetupProfileStandard.Name = "mnuSetupProfileStandard"
        resources.ApplyResources(Me.mnuSetupProfileStandard, "mnuSetupProfileStandard")
        '
        'LineClockManager
        '
        Me.LineClockManager.Name = "LineClockManager"
        resources.ApplyResources(Me.LineClockManager, "LineClockManager")
        '
        'mnuClockManager2
        '
        Me.mnuClockManager2.Name = "mnuClockManager2"
        resources.ApplyResources(Me.mnuClockManager2, "mnuClockManager2")
        '
        'LineVetro
        '
        Me.LineVetro.Name = "LineVetro"
        resources.ApplyResources(Me.LineVetro, "LineVetro")
        '
        'mnuVetroWizard
        '
        Me.mnuVetroWizard.Name = "mnuVetroWizard"
        resources.ApplyResources(Me.mnuVetroWizard, "mnuVetroWizard")
        '
        'mnuTransferChangesToVetro
        '
        Me.mnuTransferChangesToVetro.Name = "mnuTransferChangesToVetro"
        resources.ApplyResources(Me.mnuTransferChangesToVetro, "mnuTransferChangesToVetro")
        '
        'mnuVetroComm
        '
        Me.mnuVetroComm.Name = "mnuVetroComm"
        resources.ApplyResources(Me.mnuVetroComm, "mnuVetroComm")
        '
        'LineExtreme
        '
        Me.LineExtreme.Name = "LineExtreme"
        resources.ApplyResources(Me.LineExtreme, "LineExtreme")
        '
        'MnuExtremeDataMgr
        '
        Me.MnuExtremeDataMgr.Name = "MnuExtremeDataMgr"
        resources.ApplyResources(Me.MnuExtremeDataMgr, "MnuExtremeDataMgr")
        '
        'LineTap
        '
        Me.LineTap.Name = "LineTap"
        resources.ApplyResources(Me.LineTap, "LineTap")
        '
        'mnuTapDataMgr
        '
        Me.mnuTapDataMgr.Name = "mnuTapDataMgr"
        resources.ApplyResources(Me.mnuTapDataMgr, "mnuTapDataMgr")
        '
        'mnuEditTransactions
        '
        Me.mnuEditTransactions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuModifyTrans, Me.mnuDelete, Me.mnuLine1, Me.mnuInsertInTransaction, Me.mnuInsertOutTransaction, Me.mnuInsertTimeAmount, Me.mnuInsertPayAmount, Me.LineNote, Me.mnuAddNote, Me.ToolStripSeparator16, Me.mnuInsertAllHolidays, Me.mnuLine8, Me.mnuAdjustDateTime, Me.LineToggle, Me.mnuToggleSnap, Me.mnuToggleIgnore, Me.LineSalarySuppress, Me.mnuSuppressSalaryInsert, Me.LineApprove, Me.mnuApproveTransaction, Me.mnuUnApproveTransaction})
        Me.mnuEditTransactions.ForeColor = System.Drawing.Color.Black
        Me.mnuEditTransactions.Name = "mnuEditTransactions"
        resources.ApplyResources(Me.mnuEditTransactions, "mnuEditTransactions")
        '
        'mnuModifyTrans
        '
        Me.mnuModifyTrans.Name = "mnuModifyTrans"
        resources.ApplyResources(Me.mnuModifyTrans, "mnuModifyTrans")
        '
        'mnuDelete
        '
        Me.mnuDelete.Name = "mnuDelete"
        resources.ApplyResources(Me.mnuDelete, "mnuDelete")
        '
        'mnuLine1
        '
        Me.mnuLine1.Name = "mnuLine1"
        resources.ApplyResources(Me.mnuLine1, "mnuLine1")
        '
        'mnuInsertInTransaction
        '
        Me.mnuInsertInTransaction.Name = "mnuInsertInTransaction"
        resources.ApplyResources(Me.mnuInsertInTransaction, "mnuInsertInTransaction")
        '
        'mnuInsertOutTransaction
        '
        Me.mnuInsertOutTransaction.Name = "mnuInsertOutTransaction"
        resources.ApplyResources(Me.mnuInsertOutTransaction, "mnuInsertOutTransaction")
        '
        'mnuInsertTimeAmount
        '
        Me.mnuInsertTimeAmount.Name = "mnuInsertTimeAmount"
        resources.ApplyResources(Me.mnuInsertTimeAmount, "mnuInsertTimeAmount")
        '
        'mnuInsertPayAmount
        '
        Me.mnuInsertPayAmount.Name = "mnuInsertPayAmount"
        resources.ApplyResources(Me.mnuInsertPayAmount, "mnuInsertPayAmount")
        '
        'LineNote
        '
        Me.LineNote.Name = "LineNote"
        resources.ApplyResources(Me.LineNote, "LineNote")
        '
        'mnuAddNote
        '
        Me.mnuAddNote.Name = "mnuAddNote"
        resources.ApplyResources(Me.mnuAddNote, "mnuAddNote")
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        resources.ApplyResources(Me.ToolStripSeparator16, "ToolStripSeparator16")
        '
        'mnuInsertAllHolidays
        '
        Me.mnuInsertAllHolidays.Name = "mnuInsertAllHolidays"
        resources.ApplyResources(Me.mnuInsertAllHolidays, "mnuInsertAllHolidays")
        '
        'mnuLine8
        '
        Me.mnuLine8.Name = "mnuLine8"
        resources.ApplyResources(Me.mnuLine8, "mnuLine8")
        '
        'mnuAdjustDateTime
        '
        Me.mnuAdjustDateTime.Name = "mnuAdjustDateTime"
        resources.ApplyResources(Me.mnuAdjustDateTime, "mnuAdjustDateTime")
        '
        'LineToggle
        '
        Me.LineToggle.Name = "LineToggle"
        resources.ApplyResources(Me.LineToggle, "LineToggle")
        '
        'mnuToggleSnap
        '
        Me.mnuToggleSnap.Name = "mnuToggleSnap"
        resources.ApplyResources(Me.mnuToggleSnap, "mnuToggleSnap")
        '
        'mnuToggleIgnore
        '
        Me.mnuToggleIgnore.Name = "mnuToggleIgnore"
        resources.ApplyResources(Me.mnuToggleIgnore, "mnuToggleIgnore")
        '
        'LineSalarySuppress
        '
        Me.LineSalarySuppress.Name = "LineSalarySuppress"
        resources.ApplyResources(Me.LineSalarySuppress, "LineSalarySuppress")
        '
        'mnuSuppressSalaryInsert
        '
        Me.mnuSuppressSalaryInsert.Name = "mnuSuppressSalaryInsert"
        resources.ApplyResources(Me.mnuSuppressSalaryInsert, "mnuSuppressSalaryInsert")
        '
        'LineApprove
        '
        Me.LineApprove.Name = "LineApprove"
        resources.ApplyResources(Me.LineApprove, "LineApprove")
        '
        'mnuApproveTransaction
        '
        Me.mnuApproveTransaction.Name = "mnuApproveTransaction"
        resources.ApplyResources(Me.mnuApproveTransaction, "mnuApproveTransaction")
        '
        'mnuUnApproveTransaction
        '
        Me.mnuUnApproveTransaction.Name = "mnuUnApproveTransaction"
        resources.ApplyResources(Me.mnuUnApproveTransaction, "mnuUnApproveTransaction")
        '
        'mnuReports
        '
        Me.mnuReports.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSummaryMain, Me.ToolStripSeparator4, Me.mnuTransactionMain, Me.ToolStripSeparator5, Me.mnuProfileMain, Me.LineProReports, Me.mnuJobsite, Me.mnuOutTime, Me.mnuOntime, Me.mnuWeekly})
        Me.mnuReports.ForeColor = System.Drawing.Color.Black
        Me.mnuReports.Name = "mnuReports"
        resources.ApplyResources(Me.mnuReports, "mnuReports")
        '
        'mnuSummaryMain
        '
        Me.mnuSummaryMain.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSumShort, Me.mnuSumExpanded, Me.mnuSumIDs, Me.mnuSumMultiPayRate})
        Me.mnuSummaryMain.Name = "mnuSummaryMain"
        resources.ApplyResources(Me.mnuSummaryMain, "mnuSummaryMain")
        '
        'mnuSumShort
        '
        Me.mnuSumShort.Name = "mnuSumShort"
        resources.ApplyResources(Me.mnuSumShort, "mnuSumShort")
        '
        'mnuSumExpanded
        '
        Me.mnuSumExpanded.Name = "mnuSumExpanded"
        resources.ApplyResources(Me.mnuSumExpanded, "mnuSumExpanded")
        '
        'mnuSumIDs
        '
        Me.mnuSumIDs.Name = "mnuSumIDs"
        resources.ApplyResources(Me.mnuSumIDs, "mnuSumIDs")
        '
        'mnuSumMultiPayRate
        '
        Me.mnuSumMultiPayRate.Name = "mnuSumMultiPayRate"
        resources.ApplyResources(Me.mnuSumMultiPayRate, "mnuSumMultiPayRate")
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        '
        'mnuTransactionMain
        '
        Me.mnuTransactionMain.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTrans, Me.mnuTransCompact, Me.mnuTransExtended, Me.mnuTransComparison, Me.mnuTransApproval, Me.mnuTransMultiPayRate})
        Me.mnuTransactionMain.Name = "mnuTransactionMain"
        resources.ApplyResources(Me.mnuTransactionMain, "mnuTransactionMain")
        '
        'mnuTrans
        '
        Me.mnuTrans.Name = "mnuTrans"
        resources.ApplyResources(Me.mnuTrans, "mnuTrans")
        '
        'mnuTransCompact
        '
        Me.mnuTransCompact.Name = "mnuTransCompact"
        resources.ApplyResources(Me.mnuTransCompact, "mnuTransCompact")
        '
        'mnuTransExtended
        '
        Me.mnuTransExtended.Name = "mnuTransExtended"
        resources.ApplyResources(Me.mnuTransExtended, "mnuTransExtended")
        '
        'mnuTransComparison
        '
        Me.mnuTransComparison.Name = "mnuTransComparison"
        resources.ApplyResources(Me.mnuTransComparison, "mnuTransComparison")
        '
        'mnuTransApproval
        '
        Me.mnuTransApproval.Name = "mnuTransApproval"
        resources.ApplyResources(Me.mnuTransApproval, "mnuTransApproval")
        '
        'mnuTransMultiPayRate
        '
        Me.mnuTransMultiPayRate.Name = "mnuTransMultiPayRate"
        resources.ApplyResources(Me.mnuTransMultiPayRate, "mnuTransMultiPayRate")
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        resources.ApplyResources(Me.ToolStripSeparator5, "ToolStripSeparator5")
        '
        'mnuProfileMain
        '
        Me.mnuProfileMain.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuProCompact, Me.mnuProDetail, Me.mnuProID})
        Me.mnuProfileMain.Name = "mnuProfileMain"
        resources.ApplyResources(Me.mnuProfileMain, "mnuProfileMain")
        '
        'mnuProCompact
        '
        Me.mnuProCompact.Name = "mnuProCompact"
        resources.ApplyResources(Me.mnuProCompact, "mnuProCompact")
        '
        'mnuProDetail
        '
        Me.mnuProDetail.Name = "mnuProDetail"
        resources.ApplyResources(Me.mnuProDetail, "mnuProDetail")
        '
        'mnuProID
        '
        Me.mnuProID.Name = "mnuProID"
        resources.ApplyResources(Me.mnuProID, "mnuProID")
        '
        'LineProReports
        '
        Me.LineProReports.Name = "LineProReports"
        resources.ApplyResources(Me.LineProReports, "LineProReports")
        '
        'mnuJobsite
        '
        Me.mnuJobsite.Name = "mnuJobsite"
        resources.ApplyResources(Me.mnuJobsite, "mnuJobsite")
        '
        'mnuOutTime
        '
        Me.mnuOutTime.Name = "mnuOutTime"
        resources.ApplyResources(Me.mnuOutTime, "mnuOutTime")
        '
        'mnuOntime
        '
        Me.mnuOntime.Name = "mnuOntime"
        resources.ApplyResources(Me.mnuOntime, "mnuOntime")
        '
        'mnuWeekly
        '
        Me.mnuWeekly.Name = "mnuWeekly"
        resources.ApplyResources(Me.mnuWeekly, "mnuWeekly")
        '
        'mnuAdministrative
        '
        Me.mnuAdministrative.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuLoginAccountSetup, Me.mnuLine5, Me.mnuAutoLunchSetup, Me.mnuChangePastPeriodDates, Me.mnuInOutBufferSetup, Me.LinePC, Me.mnuPCAdministration, Me.mnuLine7, Me.mnuReverseExtraction, Me.mnuAMPM, Me.mnuBackup, Me.mnuPayrateMultiplier})
        Me.mnuAdministrative.ForeColor = System.Drawing.Color.Black
        Me.mnuAdministrative.Name = "mnuAdministrative"
        resources.ApplyResources(Me.mnuAdministrative, "mnuAdministrative")
        '
        'mnuLoginAccountSetup
        '
        Me.mnuLoginAccountSetup.Name = "mnuLoginAccountSetup"
        resources.ApplyResources(Me.mnuLoginAccountSetup, "mnuLoginAccountSetup")
        '
        'mnuLine5
        '
        Me.mnuLine5.Name = "mnuLine5"
        resources.ApplyResources(Me.mnuLine5, "mnuLine5")
        '
        'mnuAutoLunchSetup
        '
        Me.mnuAutoLunchSetup.Name = "mnuAutoLunchSetup"
        resources.ApplyResources(Me.mnuAutoLunchSetup, "mnuAutoLunchSetup")
        '
        'mnuChangePastPeriodDates
        '
        Me.mnuChangePastPeriodDates.Name = "mnuChangePastPeriodDates"
        resources.ApplyResources(Me.mnuChangePastPeriodDates, "mnuChangePastPeriodDates")
        '
        'mnuInOutBufferSetup
        '
        Me.mnuInOutBufferSetup.Name = "mnuInOutBufferSetup"
        resources.ApplyResources(Me.mnuInOutBufferSetup, "mnuInOutBufferSetup")
        '
        'LinePC
        '
        Me.LinePC.Name = "LinePC"
        resources.ApplyResources(Me.LinePC, "LinePC")
        '
        'mnuPCAdministration
        '
        Me.mnuPCAdministration.Name = "mnuPCAdministration"
        resources.ApplyResources(Me.mnuPCAdministration, "mnuPCAdministration")
        '
        'mnuLine7
        '
        Me.mnuLine7.Name = "mnuLine7"
        resources.ApplyResources(Me.mnuLine7, "mnuLine7")
        '
        'mnuReverseExtraction
        '
        Me.mnuReverseExtraction.Name = "mnuReverseExtraction"
        resources.ApplyResources(Me.mnuReverseExtraction, "mnuReverseExtraction")
        '
        'mnuAMPM
        '
        Me.mnuAMPM.Name = "mnuAMPM"
        resources.ApplyResources(Me.mnuAMPM, "mnuAMPM")
        '
        'mnuBackup
        '
        Me.mnuBackup.Name = "mnuBackup"
        resources.ApplyResources(Me.mnuBackup, "mnuBackup")
        '
        'mnuPayrateMultiplier
        '
        Me.mnuPayrateMultiplier.Name = "mnuPayrateMultiplier"
        resources.ApplyResources(Me.mnuPayrateMultiplier, "mnuPayrateMultiplier")
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHelpTool, Me.mnuLine15, Me.mnuPurchase, Me.mnuFAQ, Me.mnuLine10, Me.mnuCheckForUpdates, Me.mnuLine9, Me.mnuDownloadCenter, Me.mnuLine16, Me.mnuAbout, Me.mnuTechnicalSupport})
        Me.mnuHelp.ForeColor = System.Drawing.Color.Black
        Me.mnuHelp.Name = "mnuHelp"
        resources.ApplyResources(Me.mnuHelp, "mnuHelp")
        '
        'mnuHelpTool
        '
        Me.mnuHelpTool.Name = "mnuHelpTool"
        resources.ApplyResources(Me.mnuHelpTool, "mnuHelpTool")
        '
        'mnuLine15
        '
        Me.mnuLine15.Name = "mnuLine15"
        resources.ApplyResources(Me.mnuLine15, "mnuLine15")
        '
        'mnuPurchase
        '
        Me.mnuPurchase.Name = "mnuPurchase"
        resources.ApplyResources(Me.mnuPurchase, "mnuPurchase")
        '
        'mnuFAQ
        '
        Me.mnuFAQ.Name = "mnuFAQ"
        resources.ApplyResources(Me.mnuFAQ, "mnuFAQ")
        '
        'mnuLine10
        '
        Me.mnuLine10.Name = "mnuLine10"
        resources.ApplyResources(Me.mnuLine10, "mnuLine10")
        '
        'mnuCheckForUpdates
        '
        Me.mnuCheckForUpdates.Name = "mnuCheckForUpdates"
        resources.ApplyResources(Me.mnuCheckForUpdates, "mnuCheckForUpdates")
        '
        'mnuLine9
        '
        Me.mnuLine9.Name = "mnuLine9"
        resources.ApplyResources(Me.mnuLine9, "mnuLine9")
        '
        'mnuDownloadCenter
        '
        Me.mnuDownloadCenter.Name = "mnuDownloadCenter"
        resources.ApplyResources(Me.mnuDownloadCenter, "mnuDownloadCenter")
        '
        'mnuLine16
        '
        Me.mnuLine16.Name = "mnuLine16"
        resources.ApplyResources(Me.mnuLine16, "mnuLine16")
        '
        'mnuAbout
        '
        Me.mnuAbout.Name = "mnuAbout"
        resources.ApplyResources(Me.mnuAbout, "mnuAbout")
        '
        'mnuTechnicalSupport
        '
        Me.mnuTechnicalSupport.Name = "mnuTechnicalSupport"
        resources.ApplyResources(Me.mnuTechnicalSupport, "mnuTechnicalSupport")
        '
        'dgvTrans
        '
        Me.dgvTrans.AllowUserToAddRows = False
        Me.dgvTrans.AllowUserToDeleteRows = False
        Me.dgvTrans.AllowUserToResizeRows = False
        resources.ApplyResources(Me.dgvTrans, "dgvTrans")
        Me.dgvTrans.AutoGenerateColumns = False
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle48.BackColor = System.Drawing.Color.DarkSeaGreen
        DataGridViewCellStyle48.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle48.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle48.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle48.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle48.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvTrans.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle48
        Me.dgvTrans.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColApproved, Me.ColStatus, Me.ColTransDate, Me.ColCalcAsTransDate, Me.ColDay, Me.ColCalcAsTime, Me.ColTimeAmount, Me.ColAutoLunchValue, Me.ColTransType, Me.ColTransTotal, Me.ColDailyTotal, Me.ColWeekTotal, Me.ColRunningTotal, Me.ColRegularTime, Me.ColOT1, Me.ColOT2, Me.ColOT3, Me.ColPR4, Me.ColPR5, Me.ColPR6, Me.ColRegularTotal, Me.ColOT1Total, Me.ColOT2Total, Me.ColOT3Total, Me.ColPR4Total, Me.ColPR5Total, Me.ColPR6Total, Me.ColIgnore, Me.ColInserted, Me.ColSnap, Me.ColOnTime, Me.ColNote, Me.ColDollarAmount, Me.ColStationName, Me.ColIdxTransaction, Me.ColName, Me.ColLocationName, Me.ColDepartmentName, Me.ColCompanyName, Me.ColShiftName, Me.ColCanEditRow, Me.ColSnapEnable})
        Me.dgvTrans.DataSource = Me.bsTransactions
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle50.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle50.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle50.ForeColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle50.SelectionBackColor = System.Drawing.Color.CadetBlue
        DataGridViewCellStyle50.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle50.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvTrans.DefaultCellStyle = DataGridViewCellStyle50
        Me.dgvTrans.EnableHeadersVisualStyles = False
        Me.dgvTrans.Name = "dgvTrans"
        Me.dgvTrans.RowHeadersVisible = False
        DataGridViewCellStyle59.ForeColor = System.Drawing.Color.Black
        Me.dgvTrans.RowsDefaultCellStyle = DataGridViewCellStyle59
        Me.dgvTrans.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'ColApproved
        '
        Me.ColApproved.DataPropertyName = "Approved"
        resources.ApplyResources(Me.ColApproved, "ColApproved")
        Me.ColApproved.Name = "ColApproved"
        Me.ColApproved.ReadOnly = True
        '
        'ColStatus
        '
        Me.ColStatus.DataPropertyName = "Status"
        resources.ApplyResources(Me.ColStatus, "ColStatus")
        Me.ColStatus.Name = "ColStatus"
        Me.ColStatus.ReadOnly = True
        Me.ColStatus.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColStatus.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColTransDate
        '
        Me.ColTransDate.DataPropertyName = "TransDate"
        DataGridViewCellStyle2.Format = "g"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.ColTransDate.DefaultCellStyle = DataGridViewCellStyle2
        resources.ApplyResources(Me.ColTransDate, "ColTransDate")
        Me.ColTransDate.Name = "ColTransDate"
        Me.ColTransDate.ReadOnly = True
        Me.ColTransDate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'ColCalcAsTransDate
        '
        Me.ColCalcAsTransDate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.ColCalcAsTransDate.DataPropertyName = "CalcAsTransDate"
        DataGridViewCellStyle60.Format = "MMM d"
        DataGridViewCellStyle60.NullValue = Nothing
        Me.ColCalcAsTransDate.DefaultCellStyle = DataGridViewCellStyle60
        resources.ApplyResources(Me.ColCalcAsTransDate, "ColCalcAsTransDate")
        Me.ColCalcAsTransDate.Name = "ColCalcAsTransDate"
        Me.ColCalcAsTransDate.ReadOnly = True
        Me.ColCalcAsTransDate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColCalcAsTransDate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColDay
        '
        Me.ColDay.DataPropertyName = "CalcAsTransDate"
        DataGridViewCellStyle57.Format = "ddd"
        DataGridViewCellStyle57.NullValue = Nothing
        Me.ColDay.DefaultCellStyle = DataGridViewCellStyle57
        resources.ApplyResources(Me.ColDay, "ColDay")
        Me.ColDay.Name = "ColDay"
        Me.ColDay.ReadOnly = True
        Me.ColDay.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColDay.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColCalcAsTime
        '
        Me.ColCalcAsTime.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.ColCalcAsTime.DataPropertyName = "CalcAsTransDate"
        DataGridViewCellStyle58.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle58.Format = "t"
        DataGridViewCellStyle58.NullValue = Nothing
        Me.ColCalcAsTime.DefaultCellStyle = DataGridViewCellStyle58
        resources.ApplyResources(Me.ColCalcAsTime, "ColCalcAsTime")
        Me.ColCalcAsTime.Name = "ColCalcAsTime"
        Me.ColCalcAsTime.ReadOnly = True
        Me.ColCalcAsTime.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColCalcAsTime.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColTimeAmount
        '
        Me.ColTimeAmount.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.ColTimeAmount.DataPropertyName = "TimeAmount"
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ColTimeAmount.DefaultCellStyle = DataGridViewCellStyle40
        resources.ApplyResources(Me.ColTimeAmount, "ColTimeAmount")
        Me.ColTimeAmount.Name = "ColTimeAmount"
        Me.ColTimeAmount.ReadOnly = True
        Me.ColTimeAmount.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColTimeAmount.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColAutoLunchValue
        '
        Me.ColAutoLunchValue.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.ColAutoLunchValue.DataPropertyName = "AutoLunchValue"
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ColAutoLunchValue.DefaultCellStyle = DataGridViewCellStyle41
        resources.ApplyResources(Me.ColAutoLunchValue, "ColAutoLunchValue")
        Me.ColAutoLunchValue.Name = "ColAutoLunchValue"
        Me.ColAutoLunchValue.ReadOnly = True
        Me.ColAutoLunchValue.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColAutoLunchValue.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColTransType
        '
        Me.ColTransType.DataPropertyName = "TransType"
        resources.ApplyResources(Me.ColTransType, "ColTransType")
        Me.ColTransType.Name = "ColTransType"
        Me.ColTransType.ReadOnly = True
        Me.ColTransType.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColTransType.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColTransTotal
        '
        Me.ColTransTotal.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.ColTransTotal.DataPropertyName = "TransTotal"
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ColTransTotal.DefaultCellStyle = DataGridViewCellStyle42
        resources.ApplyResources(Me.ColTransTotal, "ColTransTotal")
        Me.ColTransTotal.Name = "ColTransTotal"
        Me.ColTransTotal.ReadOnly = True
        Me.ColTransTotal.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColTransTotal.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColDailyTotal
        '
        Me.ColDailyTotal.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.ColDailyTotal.DataPropertyName = "DailyTotal"
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ColDailyTotal.DefaultCellStyle = DataGridViewCellStyle43
        resources.ApplyResources(Me.ColDailyTotal, "ColDailyTotal")
        Me.ColDailyTotal.Name = "ColDailyTotal"
        Me.ColDailyTotal.ReadOnly = True
        Me.ColDailyTotal.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColDailyTotal.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColWeekTotal
        '
        Me.ColWeekTotal.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.ColWeekTotal.DataPropertyName = "WeekTotal"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ColWeekTotal.DefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.ColWeekTotal, "ColWeekTotal")
        Me.ColWeekTotal.Name = "ColWeekTotal"
        Me.ColWeekTotal.ReadOnly = True
        Me.ColWeekTotal.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColWeekTotal.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColRunningTotal
        '
        Me.ColRunningTotal.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.ColRunningTotal.DataPropertyName = "RunningTotal"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ColRunningTotal.DefaultCellStyle = DataGridViewCellStyle3
        resources.ApplyResources(Me.ColRunningTotal, "ColRunningTotal")
        Me.ColRunningTotal.Name = "ColRunningTotal"
        Me.ColRunningTotal.ReadOnly = True
        Me.ColRunningTotal.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColRunningTotal.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColRegularTime
        '
        Me.ColRegularTime.DataPropertyName = "RegularTime"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ColRegularTime.DefaultCellStyle = DataGridViewCellStyle4
        resources.ApplyResources(Me.ColRegularTime, "ColRegularTime")
        Me.ColRegularTime.Name = "ColRegularTime"
        Me.ColRegularTime.ReadOnly = True
        '
        'ColOT1
        '
        Me.ColOT1.DataPropertyName = "OT1"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ColOT1.DefaultCellStyle = DataGridViewCellStyle33
        resources.ApplyResources(Me.ColOT1, "ColOT1")
        Me.ColOT1.Name = "ColOT1"
        Me.ColOT1.ReadOnly = True
        Me.ColOT1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'ColOT2
        '
        Me.ColOT2.DataPropertyName = "OT2"
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ColOT2.DefaultCellStyle = DataGridViewCellStyle34
        resources.ApplyResources(Me.ColOT2, "ColOT2")
        Me.ColOT2.Name = "ColOT2"
        Me.ColOT2.ReadOnly = True
        Me.ColOT2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'ColOT3
        '
        Me.ColOT3.DataPropertyName = "OT3"
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ColOT3.DefaultCellStyle = DataGridViewCellStyle35
        resources.ApplyResources(Me.ColOT3, "ColOT3")
        Me.ColOT3.Name = "ColOT3"
        Me.ColOT3.ReadOnly = True
        Me.ColOT3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'ColPR4
        '
        Me.ColPR4.DataPropertyName = "PR4"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ColPR4.DefaultCellStyle = DataGridViewCellStyle32
        resources.ApplyResources(Me.ColPR4, "ColPR4")
        Me.ColPR4.Name = "ColPR4"
        Me.ColPR4.ReadOnly = True
        Me.ColPR4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'ColPR5
        '
        Me.ColPR5.DataPropertyName = "PR5"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ColPR5.DefaultCellStyle = DataGridViewCellStyle8
        resources.ApplyResources(Me.ColPR5, "ColPR5")
        Me.ColPR5.Name = "ColPR5"
        Me.ColPR5.ReadOnly = True
        Me.ColPR5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'ColPR6
        '
        Me.ColPR6.DataPropertyName = "PR6"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ColPR6.DefaultCellStyle = DataGridViewCellStyle9
        resources.ApplyResources(Me.ColPR6, "ColPR6")
        Me.ColPR6.Name = "ColPR6"
        Me.ColPR6.ReadOnly = True
        Me.ColPR6.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'ColRegularTotal
        '
        Me.ColRegularTotal.DataPropertyName = "RegularTotal"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ColRegularTotal.DefaultCellStyle = DataGridViewCellStyle5
        resources.ApplyResources(Me.ColRegularTotal, "ColRegularTotal")
        Me.ColRegularTotal.Name = "ColRegularTotal"
        Me.ColRegularTotal.ReadOnly = True
        Me.ColRegularTotal.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'ColOT1Total
        '
        Me.ColOT1Total.DataPropertyName = "OT1Total"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ColOT1Total.DefaultCellStyle = DataGridViewCellStyle10
        resources.ApplyResources(Me.ColOT1Total, "ColOT1Total")
        Me.ColOT1Total.Name = "ColOT1Total"
        Me.ColOT1Total.ReadOnly = True
        Me.ColOT1Total.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'ColOT2Total
        '
        Me.ColOT2Total.DataPropertyName = "OT2Total"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ColOT2Total.DefaultCellStyle = DataGridViewCellStyle11
        resources.ApplyResources(Me.ColOT2Total, "ColOT2Total")
        Me.ColOT2Total.Name = "ColOT2Total"
        Me.ColOT2Total.ReadOnly = True
        Me.ColOT2Total.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'ColOT3Total
        '
        Me.ColOT3Total.DataPropertyName = "OT3Total"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ColOT3Total.DefaultCellStyle = DataGridViewCellStyle12
        resources.ApplyResources(Me.ColOT3Total, "ColOT3Total")
        Me.ColOT3Total.Name = "ColOT3Total"
        Me.ColOT3Total.ReadOnly = True
        Me.ColOT3Total.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'ColPR4Total
        '
        Me.ColPR4Total.DataPropertyName = "PR4Total"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ColPR4Total.DefaultCellStyle = DataGridViewCellStyle13
        resources.ApplyResources(Me.ColPR4Total, "ColPR4Total")
        Me.ColPR4Total.Name = "ColPR4Total"
        Me.ColPR4Total.ReadOnly = True
        Me.ColPR4Total.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'ColPR5Total
        '
        Me.ColPR5Total.DataPropertyName = "PR5Total"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ColPR5Total.DefaultCellStyle = DataGridViewCellStyle14
        resources.ApplyResources(Me.ColPR5Total, "ColPR5Total")
        Me.ColPR5Total.Name = "ColPR5Total"
        Me.ColPR5Total.ReadOnly = True
        Me.ColPR5Total.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'ColPR6Total
        '
        Me.ColPR6Total.DataPropertyName = "PR6Total"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ColPR6Total.DefaultCellStyle = DataGridViewCellStyle15
        resources.ApplyResources(Me.ColPR6Total, "ColPR6Total")
        Me.ColPR6Total.Name = "ColPR6Total"
        Me.ColPR6Total.ReadOnly = True
        Me.ColPR6Total.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'ColIgnore
        '
        Me.ColIgnore.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.ColIgnore.DataPropertyName = "Ignore"
        resources.ApplyResources(Me.ColIgnore, "ColIgnore")
        Me.ColIgnore.Name = "ColIgnore"
        '
        'ColInserted
        '
        Me.ColInserted.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.ColInserted.DataPropertyName = "Inserted"
        resources.ApplyResources(Me.ColInserted, "ColInserted")
        Me.ColInserted.Name = "ColInserted"
        Me.ColInserted.ReadOnly = True
        Me.ColInserted.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'ColSnap
        '
        Me.ColSnap.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.ColSnap.DataPropertyName = "Snapped"
        resources.ApplyResources(Me.ColSnap, "ColSnap")
        Me.ColSnap.Name = "ColSnap"
        Me.ColSnap.ReadOnly = True
        Me.ColSnap.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'ColOnTime
        '
        Me.ColOnTime.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.ColOnTime.DataPropertyName = "OnTimeStatus"
        resources.ApplyResources(Me.ColOnTime, "ColOnTime")
        Me.ColOnTime.Name = "ColOnTime"
        Me.ColOnTime.ReadOnly = True
        Me.ColOnTime.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColOnTime.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColNote
        '
        Me.ColNote.DataPropertyName = "Note"
        resources.ApplyResources(Me.ColNote, "ColNote")
        Me.ColNote.Name = "ColNote"
        Me.ColNote.ReadOnly = True
        Me.ColNote.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColNote.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColDollarAmount
        '
        Me.ColDollarAmount.DataPropertyName = "DollarAmount"
        DataGridViewCellStyle16.Format = "C2"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.ColDollarAmount.DefaultCellStyle = DataGridViewCellStyle16
        resources.ApplyResources(Me.ColDollarAmount, "ColDollarAmount")
        Me.ColDollarAmount.Name = "ColDollarAmount"
        Me.ColDollarAmount.ReadOnly = True
        Me.ColDollarAmount.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColDollarAmount.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColStationName
        '
        Me.ColStationName.DataPropertyName = "StationName"
        resources.ApplyResources(Me.ColStationName, "ColStationName")
        Me.ColStationName.Name = "ColStationName"
        Me.ColStationName.ReadOnly = True
        Me.ColStationName.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColStationName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColIdxTransaction
        '
        Me.ColIdxTransaction.ContextMenuStrip = Me.cmsDGVTrans
        Me.ColIdxTransaction.DataPropertyName = "idxTransaction"
        resources.ApplyResources(Me.ColIdxTransaction, "ColIdxTransaction")
        Me.ColIdxTransaction.Name = "ColIdxTransaction"
        Me.ColIdxTransaction.ReadOnly = True
        Me.ColIdxTransaction.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'cmsDGVTrans
        '
        Me.cmsDGVTrans.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmnuModifyTransaction, Me.cmnuDeleteTransaction, Me.ToolStripSeparator11, Me.cmnuInsertInTransaction, Me.cmnuInsertOutTransaction, Me.cmnuInsertPayAmountTransaction, Me.cmnuInsertTimeAmountTransaction, Me.ToolStripSeparator15, Me.cmnuAddNote, Me.cmsLineNote, Me.cmnuToggleSnap, Me.cmnuToggleIgnore, Me.ToolStripSeparator9, Me.cmnuModifyTime, Me.LineApproveTrans, Me.cmnuApproveTransaction, Me.cmnuUnapproveTransaction})
        Me.cmsDGVTrans.Name = "ContextMenuStrip1"
        resources.ApplyResources(Me.cmsDGVTrans, "cmsDGVTrans")
        '
        'cmnuModifyTransaction
        '
        resources.ApplyResources(Me.cmnuModifyTransaction, "cmnuModifyTransaction")
        Me.cmnuModifyTransaction.Name = "cmnuModifyTransaction"
        '
        'cmnuDeleteTransaction
        '
        resources.ApplyResources(Me.cmnuDeleteTransaction, "cmnuDeleteTransaction")
        Me.cmnuDeleteTransaction.Name = "cmnuDeleteTransaction"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        resources.ApplyResources(Me.ToolStripSeparator11, "ToolStripSeparator11")
        '
        'cmnuInsertInTransaction
        '
        resources.ApplyResources(Me.cmnuInsertInTransaction, "cmnuInsertInTransaction")
        Me.cmnuInsertInTransaction.Name = "cmnuInsertInTransaction"
        '
        'cmnuInsertOutTransaction
        '
        resources.ApplyResources(Me.cmnuInsertOutTransaction, "cmnuInsertOutTransaction")
        Me.cmnuInsertOutTransaction.Name = "cmnuInsertOutTransaction"
        '
        'cmnuInsertPayAmountTransaction
        '
        resources.ApplyResources(Me.cmnuInsertPayAmountTransaction, "cmnuInsertPayAmountTransaction")
        Me.cmnuInsertPayAmountTransaction.Name = "cmnuInsertPayAmountTransaction"
        '
        'cmnuInsertTimeAmountTransaction
        '
        resources.ApplyResources(Me.cmnuInsertTimeAmountTransaction, "cmnuInsertTimeAmountTransaction")
        Me.cmnuInsertTimeAmountTransaction.Name = "cmnuInsertTimeAmountTransaction"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        resources.ApplyResources(Me.ToolStripSeparator15, "ToolStripSeparator15")
        '
        'cmnuAddNote
        '
        Me.cmnuAddNote.Name = "cmnuAddNote"
        resources.ApplyResources(Me.cmnuAddNote, "cmnuAddNote")
        '
        'cmsLineNote
        '
        Me.cmsLineNote.Name = "cmsLineNote"
        resources.ApplyResources(Me.cmsLineNote, "cmsLineNote")
        '
        'cmnuToggleSnap
        '
        resources.ApplyResources(Me.cmnuToggleSnap, "cmnuToggleSnap")
        Me.cmnuToggleSnap.Name = "cmnuToggleSnap"
        '
        'cmnuToggleIgnore
        '
        Me.cmnuToggleIgnore.Name = "cmnuToggleIgnore"
        resources.ApplyResources(Me.cmnuToggleIgnore, "cmnuToggleIgnore")
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        resources.ApplyResources(Me.ToolStripSeparator9, "ToolStripSeparator9")
        '
        'cmnuModifyTime
        '
        Me.cmnuModifyTime.Name = "cmnuModifyTime"
        resources.ApplyResources(Me.cmnuModifyTime, "cmnuModifyTime")
        '
        'LineApproveTrans
        '
        Me.LineApproveTrans.Name = "LineApproveTrans"
        resources.ApplyResources(Me.LineApproveTrans, "LineApproveTrans")
        '
        'cmnuApproveTransaction
        '
        Me.cmnuApproveTransaction.Name = "cmnuApproveTransaction"
        resources.ApplyResources(Me.cmnuApproveTransaction, "cmnuApproveTransaction")
        '
        'cmnuUnapproveTransaction
        '
        Me.cmnuUnapproveTransaction.Name = "cmnuUnapproveTransaction"
        resources.ApplyResources(Me.cmnuUnapproveTransaction, "cmnuUnapproveTransaction")
        '
        'ColName
        '
        Me.ColName.DataPropertyName = "NameLong"
        resources.ApplyResources(Me.ColName, "ColName")
        Me.ColName.Name = "ColName"
        Me.ColName.ReadOnly = True
        Me.ColName.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColLocationName
        '
        Me.ColLocationName.DataPropertyName = "NameLocation"
        resources.ApplyResources(Me.ColLocationName, "ColLocationName")
        Me.ColLocationName.Name = "ColLocationName"
        Me.ColLocationName.ReadOnly = True
        Me.ColLocationName.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColLocationName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColDepartmentName
        '
        Me.ColDepartmentName.DataPropertyName = "NameDepartment"
        resources.ApplyResources(Me.ColDepartmentName, "ColDepartmentName")
        Me.ColDepartmentName.Name = "ColDepartmentName"
        Me.ColDepartmentName.ReadOnly = True
        Me.ColDepartmentName.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColDepartmentName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColCompanyName
        '
        Me.ColCompanyName.DataPropertyName = "NameCompany"
        resources.ApplyResources(Me.ColCompanyName, "ColCompanyName")
        Me.ColCompanyName.Name = "ColCompanyName"
        Me.ColCompanyName.ReadOnly = True
        Me.ColCompanyName.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColCompanyName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColShiftName
        '
        Me.ColShiftName.DataPropertyName = "NameShift"
        resources.ApplyResources(Me.ColShiftName, "ColShiftName")
        Me.ColShiftName.Name = "ColShiftName"
        Me.ColShiftName.ReadOnly = True
        Me.ColShiftName.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColShiftName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColCanEditRow
        '
        Me.ColCanEditRow.ContextMenuStrip = Me.cmsDGVTrans
        resources.ApplyResources(Me.ColCanEditRow, "ColCanEditRow")
        Me.ColCanEditRow.Name = "ColCanEditRow"
        Me.ColCanEditRow.ReadOnly = True
        '
        'ColSnapEnable
        '
        Me.ColSnapEnable.DataPropertyName = "SnapToEnable"
        resources.ApplyResources(Me.ColSnapEnable, "ColSnapEnable")
        Me.ColSnapEnable.Name = "ColSnapEnable"
        Me.ColSnapEnable.ReadOnly = True
        Me.ColSnapEnable.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'bsTransactions
        '
        Me.bsTransactions.DataMember = "tblTransactions1"
        Me.bsTransactions.DataSource = Me.dsTransaction
        '
        'dsTransaction
        '
        Me.dsTransaction.DataSetName = "DSTransaction"
        Me.dsTransaction.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dgvProfile
        '
        Me.dgvProfile.AllowUserToAddRows = False
        Me.dgvProfile.AllowUserToDeleteRows = False
        Me.dgvProfile.AllowUserToResizeColumns = False
        Me.dgvProfile.AllowUserToResizeRows = False
        DataGridViewCellStyle64.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvProfile.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle64
        resources.ApplyResources(Me.dgvProfile, "dgvProfile")
        Me.dgvProfile.AutoGenerateColumns = False
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.DarkSeaGreen
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvProfile.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.dgvProfile.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvProfile.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColProfileName, Me.Colidx, Me.ColX})
        Me.dgvProfile.DataSource = Me.bsProfile
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle23.ForeColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.Color.CadetBlue
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvProfile.DefaultCellStyle = DataGridViewCellStyle23
        Me.dgvProfile.MultiSelect = False
        Me.dgvProfile.Name = "dgvProfile"
        Me.dgvProfile.ReadOnly = True
        Me.dgvProfile.RowHeadersVisible = False
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.Black
        Me.dgvProfile.RowsDefaultCellStyle = DataGridViewCellStyle19
        '
        'ColProfileName
        '
        Me.ColProfileName.DataPropertyName = "NameLong"
        resources.ApplyResources(Me.ColProfileName, "ColProfileName")
        Me.ColProfileName.Name = "ColProfileName"
        Me.ColProfileName.ReadOnly = True
        '
        'Colidx
        '
        Me.Colidx.DataPropertyName = "idxProfile"
        resources.ApplyResources(Me.Colidx, "Colidx")
        Me.Colidx.Name = "Colidx"
        Me.Colidx.ReadOnly = True
        Me.Colidx.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'ColX
        '
        Me.ColX.DataPropertyName = "Exception"
        resources.ApplyResources(Me.ColX, "ColX")
        Me.ColX.Name = "ColX"
        Me.ColX.ReadOnly = True
        '
        'bsProfile
        '
        Me.bsProfile.DataMember = "tblProfile"
        Me.bsProfile.DataSource = Me.dsTransaction
        '
        'toolTipNote
        '
        Me.toolTipNote.AutoPopDelay = 5000
        Me.toolTipNote.InitialDelay = 0
        Me.toolTipNote.ReshowDelay = 100
        Me.toolTipNote.ToolTipTitle = "Note"
        '
        'cmsDGVProfile
        '
        Me.cmsDGVProfile.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmnuModifyProfile, Me.cmnuDeleteProfile})
        Me.cmsDGVProfile.Name = "ContextMenuStrip1"
        resources.ApplyResources(Me.cmsDGVProfile, "cmsDGVProfile")
        '
        'cmnuModifyProfile
        '
        Me.cmnuModifyProfile.Name = "cmnuModifyProfile"
        resources.ApplyResources(Me.cmnuModifyProfile, "cmnuModifyProfile")
        '
        'cmnuDeleteProfile
        '
        Me.cmnuDeleteProfile.Name = "cmnuDeleteProfile"
        resources.ApplyResources(Me.cmnuDeleteProfile, "cmnuDeleteProfile")
        '
        'lblTotalHours
        '
        resources.ApplyResources(Me.lblTotalHours, "lblTotalHours")
        Me.lblTotalHours.Name = "lblTotalHours"
        '
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Controls.Add(Me.lblTotalHours)
        Me.Panel1.Name = "Panel1"
        '
        'dgvProfileList
        '
        Me.dgvProfileList.AllowUserToAddRows = False
        Me.dgvProfileList.AllowUserToDeleteRows = False
        Me.dgvProfileList.AllowUserToOrderColumns = True
        Me.dgvProfileList.AllowUserToResizeRows = False
        resources.ApplyResources(Me.dgvProfileList, "dgvProfileList")
        Me.dgvProfileList.AutoGenerateColumns = False
        Me.dgvProfileList.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle62.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle62.BackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle62.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle62.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle62.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle62.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle62.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvProfileList.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle62
        Me.dgvProfileList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvProfileList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColActive, Me.ColidxProfile, Me.ColNameLong, Me.ColNameLocation, Me.ColNameCompany, Me.ColNameDepartment, Me.ColNameShift, Me.ColNamePayType, Me.ColNameHoliday, Me.ColIDEnable, Me.ColIDUser, Me.ColiButton, Me.ColAutoLunchEnable, Me.ColAutoLunch, Me.ColSnapToEnable, Me.ColOnTimeEnable, Me.ColAltID, Me.ColTitle, Me.ColStartDate, Me.ColEndDate, Me.ColPayRate})
        Me.dgvProfileList.DataSource = Me.bsProfile
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.Color.CadetBlue
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvProfileList.DefaultCellStyle = DataGridViewCellStyle20
        Me.dgvProfileList.EnableHeadersVisualStyles = False
        Me.dgvProfileList.MultiSelect = False
        Me.dgvProfileList.Name = "dgvProfileList"
        Me.dgvProfileList.ReadOnly = True
        Me.dgvProfileList.RowHeadersVisible = False
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.Black
        Me.dgvProfileList.RowsDefaultCellStyle = DataGridViewCellStyle21
        Me.dgvProfileList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'ColActive
        '
        Me.ColActive.DataPropertyName = "Active"
        resources.ApplyResources(Me.ColActive, "ColActive")
        Me.ColActive.Name = "ColActive"
        Me.ColActive.ReadOnly = True
        '
        'ColidxProfile
        '
        Me.ColidxProfile.DataPropertyName = "idxProfile"
        resources.ApplyResources(Me.ColidxProfile, "ColidxProfile")
        Me.ColidxProfile.Name = "ColidxProfile"
        Me.ColidxProfile.ReadOnly = True
        '
        'ColNameLong
        '
        Me.ColNameLong.DataPropertyName = "NameLong"
        resources.ApplyResources(Me.ColNameLong, "ColNameLong")
        Me.ColNameLong.Name = "ColNameLong"
        Me.ColNameLong.ReadOnly = True
        '
        'ColNameLocation
        '
        Me.ColNameLocation.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ColNameLocation.DataPropertyName = "NameLocation"
        resources.ApplyResources(Me.ColNameLocation, "ColNameLocation")
        Me.ColNameLocation.Name = "ColNameLocation"
        Me.ColNameLocation.ReadOnly = True
        '
        'ColNameCompany
        '
        Me.ColNameCompany.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ColNameCompany.DataPropertyName = "NameCompany"
        resources.ApplyResources(Me.ColNameCompany, "ColNameCompany")
        Me.ColNameCompany.Name = "ColNameCompany"
        Me.ColNameCompany.ReadOnly = True
        '
        'ColNameDepartment
        '
        Me.ColNameDepartment.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ColNameDepartment.DataPropertyName = "NameDepartment"
        resources.ApplyResources(Me.ColNameDepartment, "ColNameDepartment")
        Me.ColNameDepartment.Name = "ColNameDepartment"
        Me.ColNameDepartment.ReadOnly = True
        '
        'ColNameShift
        '
        Me.ColNameShift.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ColNameShift.DataPropertyName = "NameShift"
        resources.ApplyResources(Me.ColNameShift, "ColNameShift")
        Me.ColNameShift.Name = "ColNameShift"
        Me.ColNameShift.ReadOnly = True
        '
        'ColNamePayType
        '
        Me.ColNamePayType.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ColNamePayType.DataPropertyName = "NamePayType"
        resources.ApplyResources(Me.ColNamePayType, "ColNamePayType")
        Me.ColNamePayType.Name = "ColNamePayType"
        Me.ColNamePayType.ReadOnly = True
        '
        'ColNameHoliday
        '
        Me.ColNameHoliday.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ColNameHoliday.DataPropertyName = "NameHoliday"
        resources.ApplyResources(Me.ColNameHoliday, "ColNameHoliday")
        Me.ColNameHoliday.Name = "ColNameHoliday"
        Me.ColNameHoliday.ReadOnly = True
        '
        'ColIDEnable
        '
        Me.ColIDEnable.DataPropertyName = "IDEnable"
        resources.ApplyResources(Me.ColIDEnable, "ColIDEnable")
        Me.ColIDEnable.Name = "ColIDEnable"
        Me.ColIDEnable.ReadOnly = True
        '
        'ColIDUser
        '
        Me.ColIDUser.DataPropertyName = "UserID"
        DataGridViewCellStyle63.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ColIDUser.DefaultCellStyle = DataGridViewCellStyle63
        resources.ApplyResources(Me.ColIDUser, "ColIDUser")
        Me.ColIDUser.Name = "ColIDUser"
        Me.ColIDUser.ReadOnly = True
        '
        'ColiButton
        '
        Me.ColiButton.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ColiButton.DataPropertyName = "iButton"
        resources.ApplyResources(Me.ColiButton, "ColiButton")
        Me.ColiButton.Name = "ColiButton"
        Me.ColiButton.ReadOnly = True
        '
        'ColAutoLunchEnable
        '
        Me.ColAutoLunchEnable.DataPropertyName = "AutoLunch"
        resources.ApplyResources(Me.ColAutoLunchEnable, "ColAutoLunchEnable")
        Me.ColAutoLunchEnable.Name = "ColAutoLunchEnable"
        Me.ColAutoLunchEnable.ReadOnly = True
        '
        'ColAutoLunch
        '
        Me.ColAutoLunch.DataPropertyName = "AutoLunchTime"
        resources.ApplyResources(Me.ColAutoLunch, "ColAutoLunch")
        Me.ColAutoLunch.Name = "ColAutoLunch"
        Me.ColAutoLunch.ReadOnly = True
        '
        'ColSnapToEnable
        '
        Me.ColSnapToEnable.DataPropertyName = "SnapToEnable"
        resources.ApplyResources(Me.ColSnapToEnable, "ColSnapToEnable")
        Me.ColSnapToEnable.Name = "ColSnapToEnable"
        Me.ColSnapToEnable.ReadOnly = True
        '
        'ColOnTimeEnable
        '
        Me.ColOnTimeEnable.DataPropertyName = "OnTimeEnable"
        resources.ApplyResources(Me.ColOnTimeEnable, "ColOnTimeEnable")
        Me.ColOnTimeEnable.Name = "ColOnTimeEnable"
        Me.ColOnTimeEnable.ReadOnly = True
        '
        'ColAltID
        '
        Me.ColAltID.DataPropertyName = "AltID"
        resources.ApplyResources(Me.ColAltID, "ColAltID")
        Me.ColAltID.Name = "ColAltID"
        Me.ColAltID.ReadOnly = True
        '
        'ColTitle
        '
        Me.ColTitle.DataPropertyName = "Title"
        resources.ApplyResources(Me.ColTitle, "ColTitle")
        Me.ColTitle.Name = "ColTitle"
        Me.ColTitle.ReadOnly = True
        '
        'ColStartDate
        '
        Me.ColStartDate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ColStartDate.DataPropertyName = "DateStart"
        resources.ApplyResources(Me.ColStartDate, "ColStartDate")
        Me.ColStartDate.Name = "ColStartDate"
        Me.ColStartDate.ReadOnly = True
        '
        'ColEndDate
        '
        Me.ColEndDate.DataPropertyName = "DateEnd"
        resources.ApplyResources(Me.ColEndDate, "ColEndDate")
        Me.ColEndDate.Name = "ColEndDate"
        Me.ColEndDate.ReadOnly = True
        '
        'ColPayRate
        '
        Me.ColPayRate.DataPropertyName = "PayRate"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ColPayRate.DefaultCellStyle = DataGridViewCellStyle18
        resources.ApplyResources(Me.ColPayRate, "ColPayRate")
        Me.ColPayRate.Name = "ColPayRate"
        Me.ColPayRate.ReadOnly = True
        '
        'cmuMainProfile
        '
        Me.cmuMainProfile.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmuModifyProfile, Me.cmuDeleteProfile})
        Me.cmuMainProfile.Name = "cmuMainProfile"
        resources.ApplyResources(Me.cmuMainProfile, "cmuMainProfile")
        '
        'cmuModifyProfile
        '
        Me.cmuModifyProfile.Name = "cmuModifyProfile"
        resources.ApplyResources(Me.cmuModifyProfile, "cmuModifyProfile")
        '
        'cmuDeleteProfile
        '
        Me.cmuDeleteProfile.Name = "cmuDeleteProfile"
        resources.ApplyResources(Me.cmuDeleteProfile, "cmuDeleteProfile")
        '
        'pnlDataSets
        '
        Me.pnlDataSets.BackColor = System.Drawing.Color.Transparent
        Me.pnlDataSets.Controls.Add(Me.btnExtractData)
        Me.pnlDataSets.Controls.Add(Me.btnOpenDataSet)
        resources.ApplyResources(Me.pnlDataSets, "pnlDataSets")
        Me.pnlDataSets.Name = "pnlDataSets"
        '
        'btnExtractData
        '
        resources.ApplyResources(Me.btnExtractData, "btnExtractData")
        Me.btnExtractData.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnExtractData.Name = "btnExtractData"
        Me.btnExtractData.UseVisualStyleBackColor = True
        '
        'btnOpenDataSet
        '
        resources.ApplyResources(Me.btnOpenDataSet, "btnOpenDataSet")
        Me.btnOpenDataSet.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnOpenDataSet.Name = "btnOpenDataSet"
        Me.btnOpenDataSet.UseVisualStyleBackColor = True
        '
        'pnlTransEdit
        '
        Me.pnlTransEdit.BackColor = System.Drawing.Color.Transparent
        Me.pnlTransEdit.Controls.Add(Me.btnInsertTime)
        Me.pnlTransEdit.Controls.Add(Me.btnDelete)
        Me.pnlTransEdit.Controls.Add(Me.btnInsertOUT)
        Me.pnlTransEdit.Controls.Add(Me.btnInsertIN)
        resources.ApplyResources(Me.pnlTransEdit, "pnlTransEdit")
        Me.pnlTransEdit.Name = "pnlTransEdit"
        '
        'btnInsertTime
        '
        resources.ApplyResources(Me.btnInsertTime, "btnInsertTime")
        Me.btnInsertTime.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnInsertTime.Name = "btnInsertTime"
        Me.btnInsertTime.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        resources.ApplyResources(Me.btnDelete, "btnDelete")
        Me.btnDelete.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnInsertOUT
        '
        resources.ApplyResources(Me.btnInsertOUT, "btnInsertOUT")
        Me.btnInsertOUT.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnInsertOUT.Name = "btnInsertOUT"
        Me.btnInsertOUT.UseVisualStyleBackColor = True
        '
        'btnInsertIN
        '
        Me.btnInsertIN.BackColor = System.Drawing.Color.LightGray
        Me.btnInsertIN.BackgroundImage = My.Resources.Resources.Button
        resources.ApplyResources(Me.btnInsertIN, "btnInsertIN")
        Me.btnInsertIN.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnInsertIN.Name = "btnInsertIN"
        Me.btnInsertIN.UseVisualStyleBackColor = False
        '
        'tmrReCalc
        '
        Me.tmrReCalc.Interval = 5000
        '
        'tmrUSBScan
        '
        Me.tmrUSBScan.Interval = 2000
        '
        'tmrGenericDelay
        '
        Me.tmrGenericDelay.Interval = 2000
        '
        'tmrUpdateChecker
        '
        Me.tmrUpdateChecker.Interval = 5000
        '
        'tmrCheckForStations
        '
        Me.tmrCheckForStations.Interval = 60000
        '
        'PanelProgress
        '
        Me.PanelProgress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelProgress.Controls.Add(Me.pBar)
        Me.PanelProgress.Controls.Add(Me.lblpBar)
        resources.ApplyResources(Me.PanelProgress, "PanelProgress")
        Me.PanelProgress.Name = "PanelProgress"
        '
        'pBar
        '
        resources.ApplyResources(Me.pBar, "pBar")
        Me.pBar.Name = "pBar"
        '
        'lblpBar
        '
        resources.ApplyResources(Me.lblpBar, "lblpBar")
        Me.lblpBar.ForeColor = System.Drawing.Color.Black
        Me.lblpBar.Name = "lblpBar"
        '
        'dsTransTotals
        '
        Me.dsTransTotals.DataSetName = "dsTransTotals"
        Me.dsTransTotals.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taDSTransTotalsProfile
        '
        Me.taDSTransTotalsProfile.ClearBeforeFill = True
        '
        'taDSTransTotalsTransactions
        '
        Me.taDSTransTotalsTransactions.ClearBeforeFill = True
        '
        'DstpNetwork
        '
        Me.DstpNetwork.DataSetName = "dstpNetwork"
        Me.DstpNetwork.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ta2700
        '
        Me.ta2700.ClearBeforeFill = True
        '
        'dsProfile
        '
        Me.dsProfile.DataSetName = "dsProfile"
        Me.dsProfile.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblExtractWarning
        '
        resources.ApplyResources(Me.lblExtractWarning, "lblExtractWarning")
        Me.lblExtractWarning.BackColor = System.Drawing.Color.Black
        Me.lblExtractWarning.ForeColor = System.Drawing.Color.White
        Me.lblExtractWarning.Name = "lblExtractWarning"
        '
        'ToolTipExtract
        '
        Me.ToolTipExtract.ShowAlways = True
        Me.ToolTipExtract.ToolTipTitle = "Extract Pay Period Reminder"
        '
        'lblReadOnly
        '
        resources.ApplyResources(Me.lblReadOnly, "lblReadOnly")
        Me.lblReadOnly.BackColor = System.Drawing.Color.Black
        Me.lblReadOnly.ForeColor = System.Drawing.Color.White
        Me.lblReadOnly.Name = "lblReadOnly"
        '
        'lblLogin
        '
        resources.ApplyResources(Me.lblLogin, "lblLogin")
        Me.lblLogin.BackColor = System.Drawing.Color.Black
        Me.lblLogin.ForeColor = System.Drawing.Color.White
        Me.lblLogin.Name = "lblLogin"
        '
        'Panel2
        '
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Controls.Add(Me.lblCloudConnected)
        Me.Panel2.Controls.Add(Me.picCloud)
        Me.Panel2.Controls.Add(Me.lblLogin)
        Me.Panel2.Name = "Panel2"
        '
        'lblCloudConnected
        '
        resources.ApplyResources(Me.lblCloudConnected, "lblCloudConnected")
        Me.lblCloudConnected.BackColor = System.Drawing.Color.Black
        Me.lblCloudConnected.ForeColor = System.Drawing.Color.White
        Me.lblCloudConnected.Name = "lblCloudConnected"
        '
        'picCloud
        '
        Me.picCloud.Image = My.Resources.Resources.Cloud_Black_Icon
        resources.ApplyResources(Me.picCloud, "picCloud")
        Me.picCloud.Name = "picCloud"
        Me.picCloud.TabStop = False
        '
        'taTransactions
        '
        Me.taTransactions.ClearBeforeFill = True
        '
        'taProfile
        '
        Me.taProfile.ClearBeforeFill = True
        '
        'bsAccessUsers
        '
        Me.bsAccessUsers.DataMember = "tblAccessUsers"
        Me.bsAccessUsers.DataSource = Me.dsTransaction
        '
        'taShift
        '
        Me.taShift.ClearBeforeFill = True
        '
        'taCompany
        '
        Me.taCompany.ClearBeforeFill = True
        '
        'bsSystem
        '
        Me.bsSystem.DataMember = "tblSystem"
        Me.bsSystem.DataSource = Me.dsTransaction
        '
        'taSystem
        '
        Me.taSystem.ClearBeforeFill = True
        '
        'bsCompany
        '
        Me.bsCompany.DataMember = "tblCompany"
        Me.bsCompany.DataSource = Me.dsTransaction
        '
        'bsLocation
        '
        Me.bsLocation.DataMember = "tblLocation"
        Me.bsLocation.DataSource = Me.dsTransaction
        '
        'taLocation
        '
        Me.taLocation.ClearBeforeFill = True
        '
        'bsDepartment
        '
        Me.bsDepartment.DataMember = "tblDepartment"
        Me.bsDepartment.DataSource = Me.dsTransaction
        '
        'taDepartment
        '
        Me.taDepartment.ClearBeforeFill = True
        '
        'bsShift
        '
        Me.bsShift.DataMember = "tblShift"
        Me.bsShift.DataSource = Me.dsTransaction
        '
        'bsPerson
        '
        Me.bsPerson.DataMember = "tblPerson"
        Me.bsPerson.DataSource = Me.dsTransaction
        '
        'taPerson
        '
        Me.taPerson.ClearBeforeFill = True
        '
        'taTransactions1
        '
        Me.taTransactions1.ClearBeforeFill = True
        '
        'bsOvertime
        '
        Me.bsOvertime.DataMember = "tblOvertime"
        Me.bsOvertime.DataSource = Me.dsTransaction
        '
        'taOvertime
        '
        Me.taOvertime.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tblAccessRightsCompanyTableAdapter = Nothing
        Me.TableAdapterManager.tblAccessRightsDepartmentTableAdapter = Nothing
        Me.TableAdapterManager.tblAccessRightsLocationTableAdapter = Nothing
        Me.TableAdapterManager.tblAccessRightsShiftTableAdapter = Nothing
        Me.TableAdapterManager.tblAccessUsersTableAdapter = Nothing
        Me.TableAdapterManager.tblCompanyTableAdapter = Me.taCompany
        Me.TableAdapterManager.tblDailyTableAdapter = Nothing
        Me.TableAdapterManager.tblDepartmentTableAdapter = Me.taDepartment
        Me.TableAdapterManager.tblHolidaysTableAdapter = Nothing
        Me.TableAdapterManager.tblJobTableAdapter = Nothing
        Me.TableAdapterManager.tblJuryTableAdapter = Nothing
        Me.TableAdapterManager.tblLocationTableAdapter = Me.taLocation
        Me.TableAdapterManager.tblOvertimeTableAdapter = Me.taOvertime
        Me.TableAdapterManager.tblPayTypeTableAdapter = Nothing
        Me.TableAdapterManager.tblPersonTableAdapter = Me.taPerson
        Me.TableAdapterManager.tblProfile1TableAdapter = Nothing
        Me.TableAdapterManager.tblPTOTableAdapter = Nothing
        Me.TableAdapterManager.tblShiftTableAdapter = Me.taShift
        Me.TableAdapterManager.tblSystemTableAdapter = Me.taSystem
        Me.TableAdapterManager.tblTotalsTableAdapter = Nothing
        Me.TableAdapterManager.tblTransactions1TableAdapter = Me.taTransactions1
        Me.TableAdapterManager.tblVacationTableAdapter = Nothing
        Me.TableAdapterManager.tblWarningsTableAdapter = Nothing
        Me.TableAdapterManager.tblWeeklyTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = FenlaLor.DSTransactionTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'bsPayTypes
        '
        Me.bsPayTypes.DataMember = "tblPayType"
        Me.bsPayTypes.DataSource = Me.dsTransaction
        '
        'taPayTypes
        '
        Me.taPayTypes.ClearBeforeFill = True
        '
        'bsHolidays
        '
        Me.bsHolidays.DataMember = "tblHolidays"
        Me.bsHolidays.DataSource = Me.dsTransaction
        '
        'taHolidays
        '
        Me.taHolidays.ClearBeforeFill = True
        '
        'taAccessUsers
        '
        Me.taAccessUsers.ClearBeforeFill = True
        '
        'TblProfile1TableAdapter
        '
        Me.TblProfile1TableAdapter.ClearBeforeFill = True
        '
        'taWarnings
        '
        Me.taWarnings.ClearBeforeFill = True
        '
        'btnAllTrans
        '
        Me.btnAllTrans.BackgroundImage = My.Resources.Resources.ButtonPressed
        resources.ApplyResources(Me.btnAllTrans, "btnAllTrans")
        Me.btnAllTrans.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnAllTrans.Name = "btnAllTrans"
        Me.btnAllTrans.UseVisualStyleBackColor = True
        '
        'picExtractTrans
        '
        resources.ApplyResources(Me.picExtractTrans, "picExtractTrans")
        Me.picExtractTrans.BackColor = System.Drawing.Color.Black
        Me.picExtractTrans.Image = My.Resources.Resources.Task_Inspector_Warning
        Me.picExtractTrans.Name = "picExtractTrans"
        Me.picExtractTrans.TabStop = False
        '
        'btnViewTransProfile
        '
        Me.btnViewTransProfile.BackgroundImage = My.Resources.Resources.Button
        resources.ApplyResources(Me.btnViewTransProfile, "btnViewTransProfile")
        Me.btnViewTransProfile.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnViewTransProfile.Name = "btnViewTransProfile"
        Me.btnViewTransProfile.UseVisualStyleBackColor = True
        '
        'FrmMain
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblReadOnly)
        Me.Controls.Add(Me.btnAllTrans)
        Me.Controls.Add(Me.PanelProgress)
        Me.Controls.Add(Me.picExtractTrans)
        Me.Controls.Add(Me.btnViewTransProfile)
        Me.Controls.Add(Me.lblExtractWarning)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.mnuMain)
        Me.Controls.Add(Me.pnlTransEdit)
        Me.Controls.Add(Me.pnlDataSets)
        Me.Controls.Add(Me.dgvProfile)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.dgvTrans)
        Me.Controls.Add(Me.dgvProfileList)
        Me.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.mnuMain
        Me.Name = "FrmMain"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        CType(Me.dgvTrans, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsDGVTrans.ResumeLayout(False)
        CType(Me.bsTransactions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsTransaction, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvProfile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsProfile, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsDGVProfile.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.dgvProfileList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmuMainProfile.ResumeLayout(False)
        Me.pnlDataSets.ResumeLayout(False)
        Me.pnlTransEdit.ResumeLayout(False)
        Me.PanelProgress.ResumeLayout(False)
        Me.PanelProgress.PerformLayout()
        CType(Me.dsTransTotals, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DstpNetwork, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsProfile, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.picCloud, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsAccessUsers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsSystem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCompany, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsLocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsDepartment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsShift, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPerson, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsOvertime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPayTypes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsHolidays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picExtractTrans, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
