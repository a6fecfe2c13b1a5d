Partial Class FrmReport
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmReport))
        Me.dtpBegin = New System.Windows.Forms.DateTimePicker()
        Me.dtpEnd = New System.Windows.Forms.DateTimePicker()
        Me.lblToTitle = New System.Windows.Forms.Label()
        Me.cboxDateRanges = New System.Windows.Forms.ComboBox()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.cboxGroupBy = New System.Windows.Forms.ComboBox()
        Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.rptSummary1 = New rptSummary()
        Me.rptTrans1 = New rptTrans()
        Me.lblGroupBy = New System.Windows.Forms.Label()
        Me.lblFromTitle = New System.Windows.Forms.Label()
        Me.cboxRules = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.chkSupervisorSignature = New System.Windows.Forms.CheckBox()
        Me.chkEmployeeSignature = New System.Windows.Forms.CheckBox()
        Me.chkShowPayrate = New System.Windows.Forms.CheckBox()
        Me.chkNoTrans = New System.Windows.Forms.CheckBox()
        Me.dtpEndTime = New System.Windows.Forms.DateTimePicker()
        Me.btnRefreshDateRange = New System.Windows.Forms.Button()
        Me.btnLastPage = New System.Windows.Forms.Button()
        Me.btnFirstPage = New System.Windows.Forms.Button()
        Me.btnPrev = New System.Windows.Forms.Button()
        Me.dtpBeginTime = New System.Windows.Forms.DateTimePicker()
        Me.pnlLimits = New System.Windows.Forms.Panel()
        Me.txtUpperLimit = New System.Windows.Forms.TextBox()
        Me.txtLowerLimit = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LblLimitNote2 = New System.Windows.Forms.Label()
        Me.lblLimitNote1 = New System.Windows.Forms.Label()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.chkPageBreak = New System.Windows.Forms.CheckBox()
        Me.bsWeekly = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSReports = New FenlaLor.DSReports()
        Me.btnRefreshGroup = New System.Windows.Forms.Button()
        Me.btnRefreshProfile = New System.Windows.Forms.Button()
        Me.rbGroup = New System.Windows.Forms.RadioButton()
        Me.rbProfiles = New System.Windows.Forms.RadioButton()
        Me.lstNames = New System.Windows.Forms.ListBox()
        Me.bsProfile = New System.Windows.Forms.BindingSource(Me.components)
        Me.rbAllProfiles = New System.Windows.Forms.RadioButton()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnExport = New System.Windows.Forms.Button()
        Me.bsTransactions = New System.Windows.Forms.BindingSource(Me.components)
        Me.taTransactions = New FenlaLor.DSReportsTableAdapters.tblTransactions1TableAdapter()
        Me.taProfile = New FenlaLor.DSReportsTableAdapters.tblProfileTableAdapter()
        Me.bsCompany = New System.Windows.Forms.BindingSource(Me.components)
        Me.taCompany = New FenlaLor.DSReportsTableAdapters.tblCompanyTableAdapter()
        Me.TableAdapterManager = New FenlaLor.DSReportsTableAdapters.TableAdapterManager()
        Me.taDepartment = New FenlaLor.DSReportsTableAdapters.tblDepartmentTableAdapter()
        Me.taLocation = New FenlaLor.DSReportsTableAdapters.tblLocationTableAdapter()
        Me.taShift = New FenlaLor.DSReportsTableAdapters.tblShiftTableAdapter()
        Me.bsDepartment = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsLocation = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsShift = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsPayType = New System.Windows.Forms.BindingSource(Me.components)
        Me.taPayType = New FenlaLor.DSReportsTableAdapters.tblPayTypeTableAdapter()
        Me.bsOT = New System.Windows.Forms.BindingSource(Me.components)
        Me.taOT = New FenlaLor.DSReportsTableAdapters.tblOvertimeTableAdapter()
        Me.bsHoliday = New System.Windows.Forms.BindingSource(Me.components)
        Me.taHoliday = New FenlaLor.DSReportsTableAdapters.tblHolidaysTableAdapter()
        Me.taWeekly = New FenlaLor.DSReportsTableAdapters.tblWeeklyTableAdapter()
        Me.bsDaily = New System.Windows.Forms.BindingSource(Me.components)
        Me.taDaily = New FenlaLor.DSReportsTableAdapters.tblDailyTableAdapter()
        Me.PanelProgress = New System.Windows.Forms.Panel()
        Me.lblProgress = New System.Windows.Forms.Label()
        Me.ProgBarReport = New System.Windows.Forms.ProgressBar()
        Me.Panel1.SuspendLayout()
        Me.pnlLimits.SuspendLayout()
        CType(Me.bsWeekly, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsProfile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTransactions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCompany, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsDepartment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsShift, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPayType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsOT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsHoliday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsDaily, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelProgress.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtpBegin
        '
        resources.ApplyResources(Me.dtpBegin, "dtpBegin")
        Me.dtpBegin.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpBegin.Name = "dtpBegin"
        '
        'dtpEnd
        '
        resources.ApplyResources(Me.dtpEnd, "dtpEnd")
        Me.dtpEnd.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpEnd.Name = "dtpEnd"
        '
        'lblToTitle
        '
        resources.ApplyResources(Me.lblToTitle, "lblToTitle")
        Me.lblToTitle.BackColor = System.Drawing.SystemColors.Control
        Me.lblToTitle.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblToTitle.Name = "lblToTitle"
        '
        'cboxDateRanges
        '
        resources.ApplyResources(Me.cboxDateRanges, "cboxDateRanges")
        Me.cboxDateRanges.FormattingEnabled = True
        Me.cboxDateRanges.Items.AddRange(New Object() {resources.GetString("cboxDateRanges.Items"), resources.GetString("cboxDateRanges.Items1"), resources.GetString("cboxDateRanges.Items2"), resources.GetString("cboxDateRanges.Items3"), resources.GetString("cboxDateRanges.Items4"), resources.GetString("cboxDateRanges.Items5"), resources.GetString("cboxDateRanges.Items6"), resources.GetString("cboxDateRanges.Items7"), resources.GetString("cboxDateRanges.Items8"), resources.GetString("cboxDateRanges.Items9")})
        Me.cboxDateRanges.Name = "cboxDateRanges"
        '
        'btnRefresh
        '
        resources.ApplyResources(Me.btnRefresh, "btnRefresh")
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'cboxGroupBy
        '
        resources.ApplyResources(Me.cboxGroupBy, "cboxGroupBy")
        Me.cboxGroupBy.FormattingEnabled = True
        Me.cboxGroupBy.Items.AddRange(New Object() {resources.GetString("cboxGroupBy.Items"), resources.GetString("cboxGroupBy.Items1"), resources.GetString("cboxGroupBy.Items2"), resources.GetString("cboxGroupBy.Items3"), resources.GetString("cboxGroupBy.Items4")})
        Me.cboxGroupBy.Name = "cboxGroupBy"
        '
        'CrystalReportViewer1
        '
        Me.CrystalReportViewer1.ActiveViewIndex = 0
        resources.ApplyResources(Me.CrystalReportViewer1, "CrystalReportViewer1")
        Me.CrystalReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CrystalReportViewer1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CrystalReportViewer1.DisplayStatusBar = False
        Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
        Me.CrystalReportViewer1.ReportSource = Me.rptSummary1
        '
        'lblGroupBy
        '
        resources.ApplyResources(Me.lblGroupBy, "lblGroupBy")
        Me.lblGroupBy.BackColor = System.Drawing.SystemColors.Control
        Me.lblGroupBy.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblGroupBy.Name = "lblGroupBy"
        '
        'lblFromTitle
        '
        resources.ApplyResources(Me.lblFromTitle, "lblFromTitle")
        Me.lblFromTitle.BackColor = System.Drawing.SystemColors.Control
        Me.lblFromTitle.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblFromTitle.Name = "lblFromTitle"
        '
        'cboxRules
        '
        resources.ApplyResources(Me.cboxRules, "cboxRules")
        Me.cboxRules.FormattingEnabled = True
        Me.cboxRules.Items.AddRange(New Object() {resources.GetString("cboxRules.Items"), resources.GetString("cboxRules.Items1")})
        Me.cboxRules.Name = "cboxRules"
        '
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.Controls.Add(Me.chkSupervisorSignature)
        Me.Panel1.Controls.Add(Me.chkEmployeeSignature)
        Me.Panel1.Controls.Add(Me.chkShowPayrate)
        Me.Panel1.Controls.Add(Me.chkNoTrans)
        Me.Panel1.Controls.Add(Me.dtpEndTime)
        Me.Panel1.Controls.Add(Me.btnRefreshDateRange)
        Me.Panel1.Controls.Add(Me.btnLastPage)
        Me.Panel1.Controls.Add(Me.btnFirstPage)
        Me.Panel1.Controls.Add(Me.btnPrev)
        Me.Panel1.Controls.Add(Me.dtpBeginTime)
        Me.Panel1.Controls.Add(Me.pnlLimits)
        Me.Panel1.Controls.Add(Me.btnNext)
        Me.Panel1.Controls.Add(Me.chkPageBreak)
        Me.Panel1.Controls.Add(Me.lblGroupBy)
        Me.Panel1.Controls.Add(Me.dtpBegin)
        Me.Panel1.Controls.Add(Me.cboxRules)
        Me.Panel1.Controls.Add(Me.lblFromTitle)
        Me.Panel1.Controls.Add(Me.cboxGroupBy)
        Me.Panel1.Controls.Add(Me.cboxDateRanges)
        Me.Panel1.Controls.Add(Me.lblToTitle)
        Me.Panel1.Controls.Add(Me.dtpEnd)
        Me.Panel1.Name = "Panel1"
        '
        'chkSupervisorSignature
        '
        resources.ApplyResources(Me.chkSupervisorSignature, "chkSupervisorSignature")
        Me.chkSupervisorSignature.Name = "chkSupervisorSignature"
        Me.chkSupervisorSignature.UseVisualStyleBackColor = True
        '
        'chkEmployeeSignature
        '
        resources.ApplyResources(Me.chkEmployeeSignature, "chkEmployeeSignature")
        Me.chkEmployeeSignature.Name = "chkEmployeeSignature"
        Me.chkEmployeeSignature.UseVisualStyleBackColor = True
        '
        'chkShowPayrate
        '
        resources.ApplyResources(Me.chkShowPayrate, "chkShowPayrate")
        Me.chkShowPayrate.Name = "chkShowPayrate"
        Me.chkShowPayrate.UseVisualStyleBackColor = True
        '
        'chkNoTrans
        '
        resources.ApplyResources(Me.chkNoTrans, "chkNoTrans")
        Me.chkNoTrans.Name = "chkNoTrans"
        Me.chkNoTrans.UseVisualStyleBackColor = True
        '
        'dtpEndTime
        '
        resources.ApplyResources(Me.dtpEndTime, "dtpEndTime")
        Me.dtpEndTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpEndTime.Name = "dtpEndTime"
        Me.dtpEndTime.ShowUpDown = True
        Me.dtpEndTime.Value = New Date(2011, 3, 13, 23, 59, 0, 0)
        '
        'btnRefreshDateRange
        '
        resources.ApplyResources(Me.btnRefreshDateRange, "btnRefreshDateRange")
        Me.btnRefreshDateRange.Name = "btnRefreshDateRange"
        Me.btnRefreshDateRange.UseVisualStyleBackColor = True
        '
        'btnLastPage
        '
        resources.ApplyResources(Me.btnLastPage, "btnLastPage")
        Me.btnLastPage.Name = "btnLastPage"
        Me.btnLastPage.UseVisualStyleBackColor = True
        '
        'btnFirstPage
        '
        resources.ApplyResources(Me.btnFirstPage, "btnFirstPage")
        Me.btnFirstPage.Name = "btnFirstPage"
        Me.btnFirstPage.UseVisualStyleBackColor = True
        '
        'btnPrev
        '
        resources.ApplyResources(Me.btnPrev, "btnPrev")
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.UseVisualStyleBackColor = True
        '
        'dtpBeginTime
        '
        resources.ApplyResources(Me.dtpBeginTime, "dtpBeginTime")
        Me.dtpBeginTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpBeginTime.Name = "dtpBeginTime"
        Me.dtpBeginTime.ShowUpDown = True
        Me.dtpBeginTime.Value = New Date(2011, 3, 13, 0, 0, 0, 0)
        '
        'pnlLimits
        '
        Me.pnlLimits.Controls.Add(Me.txtUpperLimit)
        Me.pnlLimits.Controls.Add(Me.txtLowerLimit)
        Me.pnlLimits.Controls.Add(Me.Label2)
        Me.pnlLimits.Controls.Add(Me.LblLimitNote2)
        Me.pnlLimits.Controls.Add(Me.lblLimitNote1)
        resources.ApplyResources(Me.pnlLimits, "pnlLimits")
        Me.pnlLimits.Name = "pnlLimits"
        '
        'txtUpperLimit
        '
        resources.ApplyResources(Me.txtUpperLimit, "txtUpperLimit")
        Me.txtUpperLimit.Name = "txtUpperLimit"
        '
        'txtLowerLimit
        '
        resources.ApplyResources(Me.txtLowerLimit, "txtLowerLimit")
        Me.txtLowerLimit.Name = "txtLowerLimit"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label2.Name = "Label2"
        '
        'LblLimitNote2
        '
        resources.ApplyResources(Me.LblLimitNote2, "LblLimitNote2")
        Me.LblLimitNote2.BackColor = System.Drawing.SystemColors.Control
        Me.LblLimitNote2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.LblLimitNote2.Name = "LblLimitNote2"
        '
        'lblLimitNote1
        '
        resources.ApplyResources(Me.lblLimitNote1, "lblLimitNote1")
        Me.lblLimitNote1.BackColor = System.Drawing.SystemColors.Control
        Me.lblLimitNote1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblLimitNote1.Name = "lblLimitNote1"
        '
        'btnNext
        '
        resources.ApplyResources(Me.btnNext, "btnNext")
        Me.btnNext.Name = "btnNext"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'chkPageBreak
        '
        resources.ApplyResources(Me.chkPageBreak, "chkPageBreak")
        Me.chkPageBreak.Checked = True
        Me.chkPageBreak.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPageBreak.Name = "chkPageBreak"
        Me.chkPageBreak.UseVisualStyleBackColor = True
        '
        'bsWeekly
        '
        Me.bsWeekly.DataMember = "tblWeekly"
        Me.bsWeekly.DataSource = Me.DSReports
        '
        'DSReports
        '
        Me.DSReports.DataSetName = "DSReports"
        Me.DSReports.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnRefreshGroup
        '
        resources.ApplyResources(Me.btnRefreshGroup, "btnRefreshGroup")
        Me.btnRefreshGroup.Name = "btnRefreshGroup"
        Me.btnRefreshGroup.UseVisualStyleBackColor = True
        '
        'btnRefreshProfile
        '
        resources.ApplyResources(Me.btnRefreshProfile, "btnRefreshProfile")
        Me.btnRefreshProfile.Name = "btnRefreshProfile"
        Me.btnRefreshProfile.UseVisualStyleBackColor = True
        '
        'rbGroup
        '
        resources.ApplyResources(Me.rbGroup, "rbGroup")
        Me.rbGroup.Name = "rbGroup"
        Me.rbGroup.UseVisualStyleBackColor = True
        '
        'rbProfiles
        '
        resources.ApplyResources(Me.rbProfiles, "rbProfiles")
        Me.rbProfiles.Name = "rbProfiles"
        Me.rbProfiles.UseVisualStyleBackColor = True
        '
        'lstNames
        '
        resources.ApplyResources(Me.lstNames, "lstNames")
        Me.lstNames.DataSource = Me.bsProfile
        Me.lstNames.DisplayMember = "NameLong"
        Me.lstNames.FormattingEnabled = True
        Me.lstNames.Name = "lstNames"
        Me.lstNames.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lstNames.Sorted = True
        '
        'bsProfile
        '
        Me.bsProfile.DataMember = "tblProfile"
        Me.bsProfile.DataSource = Me.DSReports
        '
        'rbAllProfiles
        '
        resources.ApplyResources(Me.rbAllProfiles, "rbAllProfiles")
        Me.rbAllProfiles.Checked = True
        Me.rbAllProfiles.Name = "rbAllProfiles"
        Me.rbAllProfiles.TabStop = True
        Me.rbAllProfiles.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        resources.ApplyResources(Me.btnPrint, "btnPrint")
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnExport
        '
        resources.ApplyResources(Me.btnExport, "btnExport")
        Me.btnExport.Name = "btnExport"
        Me.btnExport.UseVisualStyleBackColor = True
        '
        'bsTransactions
        '
        Me.bsTransactions.DataMember = "tblTransactions1"
        Me.bsTransactions.DataSource = Me.DSReports
        '
        'taTransactions
        '
        Me.taTransactions.ClearBeforeFill = True
        '
        'taProfile
        '
        Me.taProfile.ClearBeforeFill = True
        '
        'bsCompany
        '
        Me.bsCompany.DataMember = "tblCompany"
        Me.bsCompany.DataSource = Me.DSReports
        '
        'taCompany
        '
        Me.taCompany.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tblCompanyTableAdapter = Me.taCompany
        Me.TableAdapterManager.tblDailyTableAdapter = Nothing
        Me.TableAdapterManager.tblDepartmentTableAdapter = Me.taDepartment
        Me.TableAdapterManager.tblHolidaysTableAdapter = Nothing
        Me.TableAdapterManager.tblLocationTableAdapter = Me.taLocation
        Me.TableAdapterManager.tblOvertimeTableAdapter = Nothing
        Me.TableAdapterManager.tblPayTypeTableAdapter = Nothing
        Me.TableAdapterManager.tblPersonTableAdapter = Nothing
        Me.TableAdapterManager.tblShiftTableAdapter = Me.taShift
        Me.TableAdapterManager.tblSystemTableAdapter = Nothing
        Me.TableAdapterManager.tblTotalsTableAdapter = Nothing
        Me.TableAdapterManager.tblWeeklyTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = FenlaLor.DSReportsTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'taDepartment
        '
        Me.taDepartment.ClearBeforeFill = True
        '
        'taLocation
        '
        Me.taLocation.ClearBeforeFill = True
        '
        'taShift
        '
        Me.taShift.ClearBeforeFill = True
        '
        'bsDepartment
        '
        Me.bsDepartment.DataMember = "tblDepartment"
        Me.bsDepartment.DataSource = Me.DSReports
        '
        'bsLocation
        '
        Me.bsLocation.DataMember = "tblLocation"
        Me.bsLocation.DataSource = Me.DSReports
        '
        'bsShift
        '
        Me.bsShift.DataMember = "tblShift"
        Me.bsShift.DataSource = Me.DSReports
        '
        'bsPayType
        '
        Me.bsPayType.DataMember = "tblPayType"
        Me.bsPayType.DataSource = Me.DSReports
        '
        'taPayType
        '
        Me.taPayType.ClearBeforeFill = True
        '
        'bsOT
        '
        Me.bsOT.DataMember = "tblOvertime"
        Me.bsOT.DataSource = Me.DSReports
        '
        'taOT
        '
        Me.taOT.ClearBeforeFill = True
        '
        'bsHoliday
        '
        Me.bsHoliday.DataMember = "tblHolidays"
        Me.bsHoliday.DataSource = Me.DSReports
        '
        'taHoliday
        '
        Me.taHoliday.ClearBeforeFill = True
        '
        'taWeekly
        '
        Me.taWeekly.ClearBeforeFill = True
        '
        'bsDaily
        '
        Me.bsDaily.DataMember = "tblDaily"
        Me.bsDaily.DataSource = Me.DSReports
        '
        'taDaily
        '
        Me.taDaily.ClearBeforeFill = True
        '
        'PanelProgress
        '
        Me.PanelProgress.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PanelProgress.Controls.Add(Me.lblProgress)
        Me.PanelProgress.Controls.Add(Me.ProgBarReport)
        resources.ApplyResources(Me.PanelProgress, "PanelProgress")
        Me.PanelProgress.Name = "PanelProgress"
        '
        'lblProgress
        '
        resources.ApplyResources(Me.lblProgress, "lblProgress")
        Me.lblProgress.Name = "lblProgress"
        '
        'ProgBarReport
        '
        resources.ApplyResources(Me.ProgBarReport, "ProgBarReport")
        Me.ProgBarReport.Name = "ProgBarReport"
        '
        'FrmReport
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.Controls.Add(Me.PanelProgress)
        Me.Controls.Add(Me.btnRefreshGroup)
        Me.Controls.Add(Me.btnRefreshProfile)
        Me.Controls.Add(Me.rbGroup)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnRefresh)
        Me.Controls.Add(Me.rbProfiles)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.lstNames)
        Me.Controls.Add(Me.rbAllProfiles)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.CrystalReportViewer1)
        Me.Name = "FrmReport"
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pnlLimits.ResumeLayout(False)
        Me.pnlLimits.PerformLayout()
        CType(Me.bsWeekly, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsProfile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTransactions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCompany, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsDepartment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsLocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsShift, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPayType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsOT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsHoliday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsDaily, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelProgress.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bsTransactions As System.Windows.Forms.BindingSource
    Friend WithEvents DSReports As FenlaLor.DSReports
    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents rptTrans1 As FenlaLor.rptTrans
    Friend WithEvents taTransactions As FenlaLor.DSReportsTableAdapters.tblTransactions1TableAdapter
    Friend WithEvents dtpBegin As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblToTitle As System.Windows.Forms.Label
    Friend WithEvents cboxDateRanges As System.Windows.Forms.ComboBox
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents cboxGroupBy As System.Windows.Forms.ComboBox
    Friend WithEvents taProfile As FenlaLor.DSReportsTableAdapters.tblProfileTableAdapter
    Friend WithEvents bsProfile As System.Windows.Forms.BindingSource
    Friend WithEvents lblGroupBy As System.Windows.Forms.Label
    Friend WithEvents lblFromTitle As System.Windows.Forms.Label
    Friend WithEvents cboxRules As System.Windows.Forms.ComboBox
    Friend WithEvents bsCompany As System.Windows.Forms.BindingSource
    Friend WithEvents taCompany As FenlaLor.DSReportsTableAdapters.tblCompanyTableAdapter
    Friend WithEvents TableAdapterManager As FenlaLor.DSReportsTableAdapters.TableAdapterManager
End Class
