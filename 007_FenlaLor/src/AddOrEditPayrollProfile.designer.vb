Partial Class AddOrEditPayrollProfile
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddOrEditPayrollProfile))
        Me.lblNameDisplay = New System.Windows.Forms.Label()
        Me.lblNameLong = New System.Windows.Forms.Label()
        Me.lblIButton = New System.Windows.Forms.Label()
        Me.lblPtrCompany = New System.Windows.Forms.Label()
        Me.lblPtrShift = New System.Windows.Forms.Label()
        Me.lblPtrDepartment = New System.Windows.Forms.Label()
        Me.lblPtrPayType = New System.Windows.Forms.Label()
        Me.lblPtrHoliday = New System.Windows.Forms.Label()
        Me.lblPtrLocation = New System.Windows.Forms.Label()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblDateStart = New System.Windows.Forms.Label()
        Me.lblDateEnd = New System.Windows.Forms.Label()
        Me.lblPayRate = New System.Windows.Forms.Label()
        Me.lblQuickbooksID = New System.Windows.Forms.Label()
        Me.lblAltID = New System.Windows.Forms.Label()
        Me.lblNameDisplayLabel2 = New System.Windows.Forms.Label()
        Me.tabctrlAddOrEditPayrollProfile = New System.Windows.Forms.TabControl()
        Me.tabProfile = New System.Windows.Forms.TabPage()
        Me.gbPINNumber = New System.Windows.Forms.GroupBox()
        Me.txtPINNumber = New System.Windows.Forms.TextBox()
        Me.cbPINNumberEnable = New System.Windows.Forms.CheckBox()
        Me.cbOnTimeEnable = New System.Windows.Forms.CheckBox()
        Me.cbForcedInOut = New System.Windows.Forms.CheckBox()
        Me.cbSnapToEnable = New System.Windows.Forms.CheckBox()
        Me.gboxID = New System.Windows.Forms.GroupBox()
        Me.PicLightBlue = New System.Windows.Forms.PictureBox()
        Me.PicTeal = New System.Windows.Forms.PictureBox()
        Me.PicPeach = New System.Windows.Forms.PictureBox()
        Me.PicBrown = New System.Windows.Forms.PictureBox()
        Me.btnGetiButton = New System.Windows.Forms.Button()
        Me.txtIButton = New System.Windows.Forms.TextBox()
        Me.cbUserIDEnable = New System.Windows.Forms.CheckBox()
        Me.gbUserID = New System.Windows.Forms.GroupBox()
        Me.txtUserId = New System.Windows.Forms.TextBox()
        Me.PicBlue = New System.Windows.Forms.PictureBox()
        Me.PicOrange = New System.Windows.Forms.PictureBox()
        Me.PicPurple = New System.Windows.Forms.PictureBox()
        Me.PicGray = New System.Windows.Forms.PictureBox()
        Me.PicGreen = New System.Windows.Forms.PictureBox()
        Me.PicRed = New System.Windows.Forms.PictureBox()
        Me.PicYellow = New System.Windows.Forms.PictureBox()
        Me.PicBlack = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.gbAutoLunch = New System.Windows.Forms.GroupBox()
        Me.lblMinutes = New System.Windows.Forms.Label()
        Me.numUDAutoLunchTime = New System.Windows.Forms.NumericUpDown()
        Me.cboxPtrLocation = New System.Windows.Forms.ComboBox()
        Me.cboxPtrHoliday = New System.Windows.Forms.ComboBox()
        Me.cboxPtrPayType = New System.Windows.Forms.ComboBox()
        Me.cboxPtrDepartment = New System.Windows.Forms.ComboBox()
        Me.cboxPtrShift = New System.Windows.Forms.ComboBox()
        Me.cboxPtrCompany = New System.Windows.Forms.ComboBox()
        Me.cbAutoLunchEnable = New System.Windows.Forms.CheckBox()
        Me.cbActive = New System.Windows.Forms.CheckBox()
        Me.txtNameLong = New System.Windows.Forms.TextBox()
        Me.txtNameDisplay = New System.Windows.Forms.TextBox()
        Me.tabOptional = New System.Windows.Forms.TabPage()
        Me.lblEndDate = New System.Windows.Forms.Label()
        Me.lblStartDate = New System.Windows.Forms.Label()
        Me.lblDateEndValue = New System.Windows.Forms.Label()
        Me.lblDateStartValue = New System.Windows.Forms.Label()
        Me.btnDeleteDateEnd = New System.Windows.Forms.Button()
        Me.btnDeleteDateStart = New System.Windows.Forms.Button()
        Me.txtAltID = New System.Windows.Forms.TextBox()
        Me.txtQuickbooksID = New System.Windows.Forms.TextBox()
        Me.txtPayRate = New System.Windows.Forms.TextBox()
        Me.txtTitle = New System.Windows.Forms.TextBox()
        Me.lineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.lineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnQuitSave = New System.Windows.Forms.Button()
        Me.dsSetup = New FenlaLor.DSSetup()
        Me.tamAddOrEditPayrollProfile = New FenlaLor.DSSetupTableAdapters.TableAdapterManager()
        Me.taTblProfile = New FenlaLor.DSSetupTableAdapters.tblProfileTableAdapter()
        Me.bsTblProfile = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsTblCompany = New System.Windows.Forms.BindingSource(Me.components)
        Me.taTblCompany = New FenlaLor.DSSetupTableAdapters.tblCompanyTableAdapter()
        Me.bsTblShift = New System.Windows.Forms.BindingSource(Me.components)
        Me.taTblShift = New FenlaLor.DSSetupTableAdapters.tblShiftTableAdapter()
        Me.bsTblDepartment = New System.Windows.Forms.BindingSource(Me.components)
        Me.taTblDepartment = New FenlaLor.DSSetupTableAdapters.tblDepartmentTableAdapter()
        Me.bsTblPayType = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsTblHolidays = New System.Windows.Forms.BindingSource(Me.components)
        Me.taTblHolidays = New FenlaLor.DSSetupTableAdapters.tblHolidaysTableAdapter()
        Me.taTblPayType = New FenlaLor.DSSetupTableAdapters.tblPayTypeTableAdapter()
        Me.bsTblLocation = New System.Windows.Forms.BindingSource(Me.components)
        Me.taTblLocation = New FenlaLor.DSSetupTableAdapters.tblLocationTableAdapter()
        Me.tabctrlAddOrEditPayrollProfile.SuspendLayout()
        Me.tabProfile.SuspendLayout()
        Me.gbPINNumber.SuspendLayout()
        Me.gboxID.SuspendLayout()
        CType(Me.PicLightBlue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicTeal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPeach, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBrown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbUserID.SuspendLayout()
        CType(Me.PicBlue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOrange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPurple, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGray, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGreen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicRed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicYellow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBlack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbAutoLunch.SuspendLayout()
        CType(Me.numUDAutoLunchTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabOptional.SuspendLayout()
        CType(Me.dsSetup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblProfile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblCompany, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblShift, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblDepartment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblPayType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblHolidays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblNameDisplay
        '
        Me.lblNameDisplay.AutoSize = True
        Me.lblNameDisplay.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNameDisplay.Location = New System.Drawing.Point(104, 93)
        Me.lblNameDisplay.Name = "lblNameDisplay"
        Me.lblNameDisplay.Size = New System.Drawing.Size(77, 16)
        Me.lblNameDisplay.TabIndex = 3
        Me.lblNameDisplay.Text = "Name Display:"
        Me.lblNameDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNameLong
        '
        Me.lblNameLong.AutoSize = True
        Me.lblNameLong.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNameLong.Location = New System.Drawing.Point(102, 30)
        Me.lblNameLong.Name = "lblNameLong"
        Me.lblNameLong.Size = New System.Drawing.Size(79, 16)
        Me.lblNameLong.TabIndex = 4
        Me.lblNameLong.Text = "Profile Name:"
        Me.lblNameLong.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblIButton
        '
        Me.lblIButton.AutoSize = True
        Me.lblIButton.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIButton.Location = New System.Drawing.Point(17, 129)
        Me.lblIButton.Name = "lblIButton"
        Me.lblIButton.Size = New System.Drawing.Size(49, 16)
        Me.lblIButton.TabIndex = 9
        Me.lblIButton.Text = "iButton:"
        '
        'lblPtrCompany
        '
        Me.lblPtrCompany.AutoSize = True
        Me.lblPtrCompany.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPtrCompany.Location = New System.Drawing.Point(53, 222)
        Me.lblPtrCompany.Name = "lblPtrCompany"
        Me.lblPtrCompany.Size = New System.Drawing.Size(57, 16)
        Me.lblPtrCompany.TabIndex = 19
        Me.lblPtrCompany.Text = "Company:"
        Me.lblPtrCompany.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPtrShift
        '
        Me.lblPtrShift.AutoSize = True
        Me.lblPtrShift.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPtrShift.Location = New System.Drawing.Point(73, 265)
        Me.lblPtrShift.Name = "lblPtrShift"
        Me.lblPtrShift.Size = New System.Drawing.Size(35, 16)
        Me.lblPtrShift.TabIndex = 21
        Me.lblPtrShift.Text = "Shift:"
        Me.lblPtrShift.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPtrDepartment
        '
        Me.lblPtrDepartment.AutoSize = True
        Me.lblPtrDepartment.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPtrDepartment.Location = New System.Drawing.Point(36, 309)
        Me.lblPtrDepartment.Name = "lblPtrDepartment"
        Me.lblPtrDepartment.Size = New System.Drawing.Size(72, 16)
        Me.lblPtrDepartment.TabIndex = 23
        Me.lblPtrDepartment.Text = "Department:"
        Me.lblPtrDepartment.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPtrPayType
        '
        Me.lblPtrPayType.AutoSize = True
        Me.lblPtrPayType.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPtrPayType.Location = New System.Drawing.Point(51, 354)
        Me.lblPtrPayType.Name = "lblPtrPayType"
        Me.lblPtrPayType.Size = New System.Drawing.Size(57, 16)
        Me.lblPtrPayType.TabIndex = 25
        Me.lblPtrPayType.Text = "Pay Type:"
        Me.lblPtrPayType.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPtrHoliday
        '
        Me.lblPtrHoliday.AutoSize = True
        Me.lblPtrHoliday.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPtrHoliday.Location = New System.Drawing.Point(60, 400)
        Me.lblPtrHoliday.Name = "lblPtrHoliday"
        Me.lblPtrHoliday.Size = New System.Drawing.Size(48, 16)
        Me.lblPtrHoliday.TabIndex = 27
        Me.lblPtrHoliday.Text = "Holiday:"
        Me.lblPtrHoliday.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPtrLocation
        '
        Me.lblPtrLocation.AutoSize = True
        Me.lblPtrLocation.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPtrLocation.Location = New System.Drawing.Point(57, 177)
        Me.lblPtrLocation.Name = "lblPtrLocation"
        Me.lblPtrLocation.Size = New System.Drawing.Size(56, 16)
        Me.lblPtrLocation.TabIndex = 29
        Me.lblPtrLocation.Text = "Location:"
        Me.lblPtrLocation.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Location = New System.Drawing.Point(48, 78)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(34, 16)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "Title:"
        '
        'lblDateStart
        '
        Me.lblDateStart.AutoSize = True
        Me.lblDateStart.Location = New System.Drawing.Point(47, 137)
        Me.lblDateStart.Name = "lblDateStart"
        Me.lblDateStart.Size = New System.Drawing.Size(73, 16)
        Me.lblDateStart.TabIndex = 2
        Me.lblDateStart.Text = "Date of Hire:"
        '
        'lblDateEnd
        '
        Me.lblDateEnd.AutoSize = True
        Me.lblDateEnd.Location = New System.Drawing.Point(46, 193)
        Me.lblDateEnd.Name = "lblDateEnd"
        Me.lblDateEnd.Size = New System.Drawing.Size(57, 16)
        Me.lblDateEnd.TabIndex = 4
        Me.lblDateEnd.Text = "End Date:"
        '
        'lblPayRate
        '
        Me.lblPayRate.AutoSize = True
        Me.lblPayRate.Location = New System.Drawing.Point(48, 260)
        Me.lblPayRate.Name = "lblPayRate"
        Me.lblPayRate.Size = New System.Drawing.Size(56, 16)
        Me.lblPayRate.TabIndex = 6
        Me.lblPayRate.Text = "Pay Rate:"
        '
        'lblQuickbooksID
        '
        Me.lblQuickbooksID.AutoSize = True
        Me.lblQuickbooksID.Location = New System.Drawing.Point(48, 323)
        Me.lblQuickbooksID.Name = "lblQuickbooksID"
        Me.lblQuickbooksID.Size = New System.Drawing.Size(84, 16)
        Me.lblQuickbooksID.TabIndex = 8
        Me.lblQuickbooksID.Text = "Quickbooks ID:"
        Me.lblQuickbooksID.Visible = False
        '
        'lblAltID
        '
        Me.lblAltID.AutoSize = True
        Me.lblAltID.Location = New System.Drawing.Point(46, 26)
        Me.lblAltID.Name = "lblAltID"
        Me.lblAltID.Size = New System.Drawing.Size(82, 16)
        Me.lblAltID.TabIndex = 10
        Me.lblAltID.Text = "Alternative ID:"
        '
        'lblNameDisplayLabel2
        '
        Me.lblNameDisplayLabel2.AutoSize = True
        Me.lblNameDisplayLabel2.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNameDisplayLabel2.Location = New System.Drawing.Point(187, 93)
        Me.lblNameDisplayLabel2.Name = "lblNameDisplayLabel2"
        Me.lblNameDisplayLabel2.Size = New System.Drawing.Size(78, 16)
        Me.lblNameDisplayLabel2.TabIndex = 34
        Me.lblNameDisplayLabel2.Text = "(15 Char Max)"
        '
        'tabctrlAddOrEditPayrollProfile
        '
        Me.tabctrlAddOrEditPayrollProfile.Controls.Add(Me.tabProfile)
        Me.tabctrlAddOrEditPayrollProfile.Controls.Add(Me.tabOptional)
        Me.tabctrlAddOrEditPayrollProfile.Location = New System.Drawing.Point(12, 13)
        Me.tabctrlAddOrEditPayrollProfile.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tabctrlAddOrEditPayrollProfile.Name = "tabctrlAddOrEditPayrollProfile"
        Me.tabctrlAddOrEditPayrollProfile.SelectedIndex = 0
        Me.tabctrlAddOrEditPayrollProfile.Size = New System.Drawing.Size(637, 570)
        Me.tabctrlAddOrEditPayrollProfile.TabIndex = 1
        '
        'tabProfile
        '
        Me.tabProfile.AutoScroll = True
        Me.tabProfile.Controls.Add(Me.gbPINNumber)
        Me.tabProfile.Controls.Add(Me.cbPINNumberEnable)
        Me.tabProfile.Controls.Add(Me.cbOnTimeEnable)
        Me.tabProfile.Controls.Add(Me.cbForcedInOut)
        Me.tabProfile.Controls.Add(Me.cbSnapToEnable)
        Me.tabProfile.Controls.Add(Me.gboxID)
        Me.tabProfile.Controls.Add(Me.PictureBox1)
        Me.tabProfile.Controls.Add(Me.gbAutoLunch)
        Me.tabProfile.Controls.Add(Me.lblNameDisplayLabel2)
        Me.tabProfile.Controls.Add(Me.lblPtrLocation)
        Me.tabProfile.Controls.Add(Me.cboxPtrLocation)
        Me.tabProfile.Controls.Add(Me.lblPtrHoliday)
        Me.tabProfile.Controls.Add(Me.cboxPtrHoliday)
        Me.tabProfile.Controls.Add(Me.lblPtrPayType)
        Me.tabProfile.Controls.Add(Me.cboxPtrPayType)
        Me.tabProfile.Controls.Add(Me.lblPtrDepartment)
        Me.tabProfile.Controls.Add(Me.cboxPtrDepartment)
        Me.tabProfile.Controls.Add(Me.lblPtrShift)
        Me.tabProfile.Controls.Add(Me.cboxPtrShift)
        Me.tabProfile.Controls.Add(Me.lblPtrCompany)
        Me.tabProfile.Controls.Add(Me.cboxPtrCompany)
        Me.tabProfile.Controls.Add(Me.cbAutoLunchEnable)
        Me.tabProfile.Controls.Add(Me.cbActive)
        Me.tabProfile.Controls.Add(Me.lblNameLong)
        Me.tabProfile.Controls.Add(Me.txtNameLong)
        Me.tabProfile.Controls.Add(Me.lblNameDisplay)
        Me.tabProfile.Controls.Add(Me.txtNameDisplay)
        Me.tabProfile.Location = New System.Drawing.Point(4, 25)
        Me.tabProfile.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tabProfile.Name = "tabProfile"
        Me.tabProfile.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tabProfile.Size = New System.Drawing.Size(629, 541)
        Me.tabProfile.TabIndex = 0
        Me.tabProfile.Text = "    Profile    "
        Me.tabProfile.UseVisualStyleBackColor = True
        '
        'gbPINNumber
        '
        Me.gbPINNumber.Controls.Add(Me.txtPINNumber)
        Me.gbPINNumber.Location = New System.Drawing.Point(379, 476)
        Me.gbPINNumber.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gbPINNumber.Name = "gbPINNumber"
        Me.gbPINNumber.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gbPINNumber.Size = New System.Drawing.Size(153, 54)
        Me.gbPINNumber.TabIndex = 46
        Me.gbPINNumber.TabStop = False
        Me.gbPINNumber.Text = "PIN Number (4 digit)"
        Me.gbPINNumber.Visible = False
        '
        'txtPINNumber
        '
        Me.txtPINNumber.Enabled = False
        Me.txtPINNumber.Location = New System.Drawing.Point(44, 23)
        Me.txtPINNumber.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPINNumber.MaxLength = 255
        Me.txtPINNumber.Name = "txtPINNumber"
        Me.txtPINNumber.Size = New System.Drawing.Size(67, 20)
        Me.txtPINNumber.TabIndex = 54
        '
        'cbPINNumberEnable
        '
        Me.cbPINNumberEnable.CausesValidation = False
        Me.cbPINNumberEnable.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPINNumberEnable.Location = New System.Drawing.Point(341, 447)
        Me.cbPINNumberEnable.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbPINNumberEnable.Name = "cbPINNumberEnable"
        Me.cbPINNumberEnable.Size = New System.Drawing.Size(227, 32)
        Me.cbPINNumberEnable.TabIndex = 45
        Me.cbPINNumberEnable.TabStop = False
        Me.cbPINNumberEnable.Text = "Enable PIN Number Entry (User Defined)"
        Me.cbPINNumberEnable.UseVisualStyleBackColor = True
        Me.cbPINNumberEnable.Visible = False
        '
        'cbOnTimeEnable
        '
        Me.cbOnTimeEnable.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbOnTimeEnable.Location = New System.Drawing.Point(341, 372)
        Me.cbOnTimeEnable.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbOnTimeEnable.Name = "cbOnTimeEnable"
        Me.cbOnTimeEnable.Size = New System.Drawing.Size(177, 24)
        Me.cbOnTimeEnable.TabIndex = 44
        Me.cbOnTimeEnable.TabStop = False
        Me.cbOnTimeEnable.Text = "Enable Early/Late Tracking"
        Me.cbOnTimeEnable.UseVisualStyleBackColor = True
        '
        'cbForcedInOut
        '
        Me.cbForcedInOut.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbForcedInOut.Location = New System.Drawing.Point(341, 411)
        Me.cbForcedInOut.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbForcedInOut.Name = "cbForcedInOut"
        Me.cbForcedInOut.Size = New System.Drawing.Size(150, 24)
        Me.cbForcedInOut.TabIndex = 43
        Me.cbForcedInOut.TabStop = False
        Me.cbForcedInOut.Text = "Enable Forced In/Out"
        Me.cbForcedInOut.UseVisualStyleBackColor = True
        Me.cbForcedInOut.Visible = False
        '
        'cbSnapToEnable
        '
        Me.cbSnapToEnable.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSnapToEnable.Location = New System.Drawing.Point(341, 332)
        Me.cbSnapToEnable.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbSnapToEnable.Name = "cbSnapToEnable"
        Me.cbSnapToEnable.Size = New System.Drawing.Size(104, 22)
        Me.cbSnapToEnable.TabIndex = 41
        Me.cbSnapToEnable.TabStop = False
        Me.cbSnapToEnable.Text = "Enable Snap-to"
        Me.cbSnapToEnable.UseVisualStyleBackColor = True
        '
        'gboxID
        '
        Me.gboxID.Controls.Add(Me.btnGetiButton)
        Me.gboxID.Controls.Add(Me.txtIButton)
        Me.gboxID.Controls.Add(Me.lblIButton)
        Me.gboxID.Controls.Add(Me.cbUserIDEnable)
        Me.gboxID.Controls.Add(Me.gbUserID)
        Me.gboxID.Controls.Add(Me.PicBlack)
        Me.gboxID.Controls.Add(Me.PicLightBlue)
        Me.gboxID.Controls.Add(Me.PicTeal)
        Me.gboxID.Controls.Add(Me.PicPeach)
        Me.gboxID.Controls.Add(Me.PicBrown)
        Me.gboxID.Controls.Add(Me.PicBlue)
        Me.gboxID.Controls.Add(Me.PicOrange)
        Me.gboxID.Controls.Add(Me.PicPurple)
        Me.gboxID.Controls.Add(Me.PicGray)
        Me.gboxID.Controls.Add(Me.PicGreen)
        Me.gboxID.Controls.Add(Me.PicRed)
        Me.gboxID.Controls.Add(Me.PicYellow)
        Me.gboxID.Location = New System.Drawing.Point(297, 93)
        Me.gboxID.Name = "gboxID"
        Me.gboxID.Size = New System.Drawing.Size(292, 214)
        Me.gboxID.TabIndex = 36
        Me.gboxID.TabStop = False
        Me.gboxID.Text = "Identification"
        '
        'PicLightBlue
        '
        Me.PicLightBlue.Image = My.Resources.Resources.iButtonLtBlue31
        Me.PicLightBlue.Location = New System.Drawing.Point(199, 141)
        Me.PicLightBlue.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicLightBlue.Name = "PicLightBlue"
        Me.PicLightBlue.Size = New System.Drawing.Size(72, 34)
        Me.PicLightBlue.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicLightBlue.TabIndex = 45
        Me.PicLightBlue.TabStop = False
        '
        'PicTeal
        '
        Me.PicTeal.Image = My.Resources.Resources.iButtonTeal31
        Me.PicTeal.Location = New System.Drawing.Point(199, 141)
        Me.PicTeal.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicTeal.Name = "PicTeal"
        Me.PicTeal.Size = New System.Drawing.Size(72, 34)
        Me.PicTeal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicTeal.TabIndex = 44
        Me.PicTeal.TabStop = False
        '
        'PicPeach
        '
        Me.PicPeach.Image = My.Resources.Resources.iButtonPeach31
        Me.PicPeach.Location = New System.Drawing.Point(199, 141)
        Me.PicPeach.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicPeach.Name = "PicPeach"
        Me.PicPeach.Size = New System.Drawing.Size(72, 34)
        Me.PicPeach.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicPeach.TabIndex = 43
        Me.PicPeach.TabStop = False
        '
        'PicBrown
        '
        Me.PicBrown.Image = My.Resources.Resources.iButtonBrown31
        Me.PicBrown.Location = New System.Drawing.Point(199, 141)
        Me.PicBrown.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicBrown.Name = "PicBrown"
        Me.PicBrown.Size = New System.Drawing.Size(72, 34)
        Me.PicBrown.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicBrown.TabIndex = 42
        Me.PicBrown.TabStop = False
        '
        'btnGetiButton
        '
        Me.btnGetiButton.Font = New System.Drawing.Font("Trebuchet MS", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGetiButton.Location = New System.Drawing.Point(108, 177)
        Me.btnGetiButton.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnGetiButton.Name = "btnGetiButton"
        Me.btnGetiButton.Size = New System.Drawing.Size(74, 22)
        Me.btnGetiButton.TabIndex = 17
        Me.btnGetiButton.Text = "Get iButton"
        Me.btnGetiButton.UseVisualStyleBackColor = True
        '
        'txtIButton
        '
        Me.txtIButton.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIButton.Location = New System.Drawing.Point(39, 149)
        Me.txtIButton.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtIButton.MaxLength = 255
        Me.txtIButton.Name = "txtIButton"
        Me.txtIButton.Size = New System.Drawing.Size(143, 20)
        Me.txtIButton.TabIndex = 3
        '
        'cbUserIDEnable
        '
        Me.cbUserIDEnable.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbUserIDEnable.Location = New System.Drawing.Point(20, 30)
        Me.cbUserIDEnable.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbUserIDEnable.Name = "cbUserIDEnable"
        Me.cbUserIDEnable.Size = New System.Drawing.Size(172, 30)
        Me.cbUserIDEnable.TabIndex = 4
        Me.cbUserIDEnable.TabStop = False
        Me.cbUserIDEnable.Text = "Enable User ID Entry"
        Me.cbUserIDEnable.UseVisualStyleBackColor = True
        '
        'gbUserID
        '
        Me.gbUserID.Controls.Add(Me.txtUserId)
        Me.gbUserID.Location = New System.Drawing.Point(39, 58)
        Me.gbUserID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gbUserID.Name = "gbUserID"
        Me.gbUserID.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gbUserID.Size = New System.Drawing.Size(153, 56)
        Me.gbUserID.TabIndex = 5
        Me.gbUserID.TabStop = False
        Me.gbUserID.Text = "User ID (must be unique)"
        '
        'txtUserId
        '
        Me.txtUserId.Location = New System.Drawing.Point(37, 21)
        Me.txtUserId.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtUserId.MaxLength = 4
        Me.txtUserId.Name = "txtUserId"
        Me.txtUserId.Size = New System.Drawing.Size(84, 20)
        Me.txtUserId.TabIndex = 6
        Me.txtUserId.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PicBlue
        '
        Me.PicBlue.Image = My.Resources.Resources.iButtonBlue
        Me.PicBlue.Location = New System.Drawing.Point(199, 141)
        Me.PicBlue.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicBlue.Name = "PicBlue"
        Me.PicBlue.Size = New System.Drawing.Size(72, 34)
        Me.PicBlue.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicBlue.TabIndex = 41
        Me.PicBlue.TabStop = False
        '
        'PicOrange
        '
        Me.PicOrange.Image = My.Resources.Resources.iButtonOrange
        Me.PicOrange.Location = New System.Drawing.Point(199, 141)
        Me.PicOrange.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicOrange.Name = "PicOrange"
        Me.PicOrange.Size = New System.Drawing.Size(72, 34)
        Me.PicOrange.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicOrange.TabIndex = 40
        Me.PicOrange.TabStop = False
        '
        'PicPurple
        '
        Me.PicPurple.Image = My.Resources.Resources.iButtonPurple
        Me.PicPurple.Location = New System.Drawing.Point(199, 141)
        Me.PicPurple.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicPurple.Name = "PicPurple"
        Me.PicPurple.Size = New System.Drawing.Size(72, 34)
        Me.PicPurple.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicPurple.TabIndex = 39
        Me.PicPurple.TabStop = False
        '
        'PicGray
        '
        Me.PicGray.Image = My.Resources.Resources.iButtonGray
        Me.PicGray.Location = New System.Drawing.Point(199, 141)
        Me.PicGray.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicGray.Name = "PicGray"
        Me.PicGray.Size = New System.Drawing.Size(72, 34)
        Me.PicGray.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicGray.TabIndex = 38
        Me.PicGray.TabStop = False
        '
        'PicGreen
        '
        Me.PicGreen.Image = My.Resources.Resources.iButtonGreen
        Me.PicGreen.Location = New System.Drawing.Point(199, 141)
        Me.PicGreen.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicGreen.Name = "PicGreen"
        Me.PicGreen.Size = New System.Drawing.Size(72, 34)
        Me.PicGreen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicGreen.TabIndex = 37
        Me.PicGreen.TabStop = False
        '
        'PicRed
        '
        Me.PicRed.Image = My.Resources.Resources.iButtonRed
        Me.PicRed.Location = New System.Drawing.Point(199, 141)
        Me.PicRed.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicRed.Name = "PicRed"
        Me.PicRed.Size = New System.Drawing.Size(72, 34)
        Me.PicRed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicRed.TabIndex = 36
        Me.PicRed.TabStop = False
        '
        'PicYellow
        '
        Me.PicYellow.Image = My.Resources.Resources.iButtonYellow
        Me.PicYellow.Location = New System.Drawing.Point(199, 141)
        Me.PicYellow.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicYellow.Name = "PicYellow"
        Me.PicYellow.Size = New System.Drawing.Size(72, 34)
        Me.PicYellow.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicYellow.TabIndex = 35
        Me.PicYellow.TabStop = False
        '
        'PicBlack
        '
        Me.PicBlack.Image = My.Resources.Resources.iButtonBlack
        Me.PicBlack.Location = New System.Drawing.Point(199, 141)
        Me.PicBlack.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicBlack.Name = "PicBlack"
        Me.PicBlack.Size = New System.Drawing.Size(72, 34)
        Me.PicBlack.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicBlack.TabIndex = 34
        Me.PicBlack.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.ProfilePayroll48by48
        Me.PictureBox1.Location = New System.Drawing.Point(18, 16)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(61, 65)
        Me.PictureBox1.TabIndex = 35
        Me.PictureBox1.TabStop = False
        '
        'gbAutoLunch
        '
        Me.gbAutoLunch.Controls.Add(Me.lblMinutes)
        Me.gbAutoLunch.Controls.Add(Me.numUDAutoLunchTime)
        Me.gbAutoLunch.Location = New System.Drawing.Point(95, 476)
        Me.gbAutoLunch.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gbAutoLunch.Name = "gbAutoLunch"
        Me.gbAutoLunch.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gbAutoLunch.Size = New System.Drawing.Size(145, 54)
        Me.gbAutoLunch.TabIndex = 8
        Me.gbAutoLunch.TabStop = False
        Me.gbAutoLunch.Text = "Auto Lunch Time "
        '
        'lblMinutes
        '
        Me.lblMinutes.AutoSize = True
        Me.lblMinutes.Location = New System.Drawing.Point(84, 23)
        Me.lblMinutes.Name = "lblMinutes"
        Me.lblMinutes.Size = New System.Drawing.Size(47, 16)
        Me.lblMinutes.TabIndex = 10
        Me.lblMinutes.Text = "minutes"
        '
        'numUDAutoLunchTime
        '
        Me.numUDAutoLunchTime.Enabled = False
        Me.numUDAutoLunchTime.Location = New System.Drawing.Point(30, 21)
        Me.numUDAutoLunchTime.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.numUDAutoLunchTime.Name = "numUDAutoLunchTime"
        Me.numUDAutoLunchTime.Size = New System.Drawing.Size(48, 20)
        Me.numUDAutoLunchTime.TabIndex = 9
        '
        'cboxPtrLocation
        '
        Me.cboxPtrLocation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxPtrLocation.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboxPtrLocation.FormattingEnabled = True
        Me.cboxPtrLocation.Location = New System.Drawing.Point(119, 177)
        Me.cboxPtrLocation.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboxPtrLocation.Name = "cboxPtrLocation"
        Me.cboxPtrLocation.Size = New System.Drawing.Size(121, 24)
        Me.cboxPtrLocation.Sorted = True
        Me.cboxPtrLocation.TabIndex = 17
        '
        'cboxPtrHoliday
        '
        Me.cboxPtrHoliday.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxPtrHoliday.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboxPtrHoliday.FormattingEnabled = True
        Me.cboxPtrHoliday.Location = New System.Drawing.Point(118, 397)
        Me.cboxPtrHoliday.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboxPtrHoliday.Name = "cboxPtrHoliday"
        Me.cboxPtrHoliday.Size = New System.Drawing.Size(121, 24)
        Me.cboxPtrHoliday.TabIndex = 16
        '
        'cboxPtrPayType
        '
        Me.cboxPtrPayType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxPtrPayType.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboxPtrPayType.FormattingEnabled = True
        Me.cboxPtrPayType.Location = New System.Drawing.Point(118, 351)
        Me.cboxPtrPayType.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboxPtrPayType.Name = "cboxPtrPayType"
        Me.cboxPtrPayType.Size = New System.Drawing.Size(121, 24)
        Me.cboxPtrPayType.TabIndex = 14
        '
        'cboxPtrDepartment
        '
        Me.cboxPtrDepartment.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxPtrDepartment.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboxPtrDepartment.FormattingEnabled = True
        Me.cboxPtrDepartment.Location = New System.Drawing.Point(119, 306)
        Me.cboxPtrDepartment.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboxPtrDepartment.Name = "cboxPtrDepartment"
        Me.cboxPtrDepartment.Size = New System.Drawing.Size(121, 24)
        Me.cboxPtrDepartment.Sorted = True
        Me.cboxPtrDepartment.TabIndex = 13
        '
        'cboxPtrShift
        '
        Me.cboxPtrShift.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxPtrShift.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboxPtrShift.FormattingEnabled = True
        Me.cboxPtrShift.Location = New System.Drawing.Point(119, 262)
        Me.cboxPtrShift.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboxPtrShift.Name = "cboxPtrShift"
        Me.cboxPtrShift.Size = New System.Drawing.Size(121, 24)
        Me.cboxPtrShift.Sorted = True
        Me.cboxPtrShift.TabIndex = 12
        '
        'cboxPtrCompany
        '
        Me.cboxPtrCompany.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxPtrCompany.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboxPtrCompany.FormattingEnabled = True
        Me.cboxPtrCompany.Location = New System.Drawing.Point(119, 218)
        Me.cboxPtrCompany.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboxPtrCompany.Name = "cboxPtrCompany"
        Me.cboxPtrCompany.Size = New System.Drawing.Size(121, 24)
        Me.cboxPtrCompany.Sorted = True
        Me.cboxPtrCompany.TabIndex = 11
        '
        'cbAutoLunchEnable
        '
        Me.cbAutoLunchEnable.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAutoLunchEnable.Location = New System.Drawing.Point(65, 449)
        Me.cbAutoLunchEnable.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbAutoLunchEnable.Name = "cbAutoLunchEnable"
        Me.cbAutoLunchEnable.Size = New System.Drawing.Size(125, 30)
        Me.cbAutoLunchEnable.TabIndex = 7
        Me.cbAutoLunchEnable.TabStop = False
        Me.cbAutoLunchEnable.Text = "Enable Auto Lunch"
        Me.cbAutoLunchEnable.UseVisualStyleBackColor = True
        '
        'cbActive
        '
        Me.cbActive.Checked = True
        Me.cbActive.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbActive.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbActive.Location = New System.Drawing.Point(428, 40)
        Me.cbActive.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbActive.Name = "cbActive"
        Me.cbActive.Size = New System.Drawing.Size(75, 30)
        Me.cbActive.TabIndex = 1
        Me.cbActive.TabStop = False
        Me.cbActive.Text = "Active"
        Me.cbActive.UseVisualStyleBackColor = True
        '
        'txtNameLong
        '
        Me.txtNameLong.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNameLong.Location = New System.Drawing.Point(119, 50)
        Me.txtNameLong.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNameLong.MaxLength = 255
        Me.txtNameLong.Name = "txtNameLong"
        Me.txtNameLong.Size = New System.Drawing.Size(182, 20)
        Me.txtNameLong.TabIndex = 0
        '
        'txtNameDisplay
        '
        Me.txtNameDisplay.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNameDisplay.Location = New System.Drawing.Point(121, 113)
        Me.txtNameDisplay.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNameDisplay.MaxLength = 255
        Me.txtNameDisplay.Name = "txtNameDisplay"
        Me.txtNameDisplay.Size = New System.Drawing.Size(108, 20)
        Me.txtNameDisplay.TabIndex = 2
        '
        'tabOptional
        '
        Me.tabOptional.AutoScroll = True
        Me.tabOptional.Controls.Add(Me.lblEndDate)
        Me.tabOptional.Controls.Add(Me.lblStartDate)
        Me.tabOptional.Controls.Add(Me.lblDateEndValue)
        Me.tabOptional.Controls.Add(Me.lblDateStartValue)
        Me.tabOptional.Controls.Add(Me.btnDeleteDateEnd)
        Me.tabOptional.Controls.Add(Me.btnDeleteDateStart)
        Me.tabOptional.Controls.Add(Me.lblAltID)
        Me.tabOptional.Controls.Add(Me.txtAltID)
        Me.tabOptional.Controls.Add(Me.lblQuickbooksID)
        Me.tabOptional.Controls.Add(Me.txtQuickbooksID)
        Me.tabOptional.Controls.Add(Me.lblPayRate)
        Me.tabOptional.Controls.Add(Me.txtPayRate)
        Me.tabOptional.Controls.Add(Me.lblDateEnd)
        Me.tabOptional.Controls.Add(Me.lblDateStart)
        Me.tabOptional.Controls.Add(Me.lblTitle)
        Me.tabOptional.Controls.Add(Me.txtTitle)
        Me.tabOptional.Location = New System.Drawing.Point(4, 25)
        Me.tabOptional.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tabOptional.Name = "tabOptional"
        Me.tabOptional.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tabOptional.Size = New System.Drawing.Size(629, 541)
        Me.tabOptional.TabIndex = 2
        Me.tabOptional.Text = "   Optional   "
        Me.tabOptional.UseVisualStyleBackColor = True
        '
        'lblEndDate
        '
        Me.lblEndDate.Image = My.Resources.Resources.Calendar_scheduleHS
        Me.lblEndDate.Location = New System.Drawing.Point(137, 211)
        Me.lblEndDate.Name = "lblEndDate"
        Me.lblEndDate.Size = New System.Drawing.Size(19, 21)
        Me.lblEndDate.TabIndex = 1005
        Me.lblEndDate.Tag = "1"
        '
        'lblStartDate
        '
        Me.lblStartDate.Image = My.Resources.Resources.Calendar_scheduleHS
        Me.lblStartDate.Location = New System.Drawing.Point(137, 153)
        Me.lblStartDate.Name = "lblStartDate"
        Me.lblStartDate.Size = New System.Drawing.Size(19, 21)
        Me.lblStartDate.TabIndex = 1004
        Me.lblStartDate.Tag = "0"
        '
        'lblDateEndValue
        '
        Me.lblDateEndValue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDateEndValue.Location = New System.Drawing.Point(63, 211)
        Me.lblDateEndValue.Name = "lblDateEndValue"
        Me.lblDateEndValue.Size = New System.Drawing.Size(78, 22)
        Me.lblDateEndValue.TabIndex = 2
        Me.lblDateEndValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDateStartValue
        '
        Me.lblDateStartValue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDateStartValue.Location = New System.Drawing.Point(63, 155)
        Me.lblDateStartValue.Name = "lblDateStartValue"
        Me.lblDateStartValue.Size = New System.Drawing.Size(78, 19)
        Me.lblDateStartValue.TabIndex = 2
        Me.lblDateStartValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnDeleteDateEnd
        '
        Me.btnDeleteDateEnd.Font = New System.Drawing.Font("Trebuchet MS", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteDateEnd.Location = New System.Drawing.Point(162, 211)
        Me.btnDeleteDateEnd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnDeleteDateEnd.Name = "btnDeleteDateEnd"
        Me.btnDeleteDateEnd.Size = New System.Drawing.Size(46, 20)
        Me.btnDeleteDateEnd.TabIndex = 26
        Me.btnDeleteDateEnd.Tag = "1"
        Me.btnDeleteDateEnd.Text = "Clear"
        Me.btnDeleteDateEnd.UseVisualStyleBackColor = True
        Me.btnDeleteDateEnd.Visible = False
        '
        'btnDeleteDateStart
        '
        Me.btnDeleteDateStart.Font = New System.Drawing.Font("Trebuchet MS", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteDateStart.Location = New System.Drawing.Point(162, 153)
        Me.btnDeleteDateStart.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnDeleteDateStart.Name = "btnDeleteDateStart"
        Me.btnDeleteDateStart.Size = New System.Drawing.Size(46, 19)
        Me.btnDeleteDateStart.TabIndex = 24
        Me.btnDeleteDateStart.Tag = "0"
        Me.btnDeleteDateStart.Text = "Clear"
        Me.btnDeleteDateStart.UseVisualStyleBackColor = True
        Me.btnDeleteDateStart.Visible = False
        '
        'txtAltID
        '
        Me.txtAltID.Location = New System.Drawing.Point(62, 46)
        Me.txtAltID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtAltID.MaxLength = 255
        Me.txtAltID.Name = "txtAltID"
        Me.txtAltID.Size = New System.Drawing.Size(153, 20)
        Me.txtAltID.TabIndex = 21
        '
        'txtQuickbooksID
        '
        Me.txtQuickbooksID.Location = New System.Drawing.Point(62, 343)
        Me.txtQuickbooksID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtQuickbooksID.MaxLength = 255
        Me.txtQuickbooksID.Name = "txtQuickbooksID"
        Me.txtQuickbooksID.Size = New System.Drawing.Size(100, 20)
        Me.txtQuickbooksID.TabIndex = 28
        Me.txtQuickbooksID.Visible = False
        '
        'txtPayRate
        '
        Me.txtPayRate.Location = New System.Drawing.Point(62, 280)
        Me.txtPayRate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPayRate.MaxLength = 255
        Me.txtPayRate.Name = "txtPayRate"
        Me.txtPayRate.Size = New System.Drawing.Size(81, 20)
        Me.txtPayRate.TabIndex = 27
        '
        'txtTitle
        '
        Me.txtTitle.Location = New System.Drawing.Point(62, 98)
        Me.txtTitle.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTitle.MaxLength = 255
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Size = New System.Drawing.Size(100, 20)
        Me.txtTitle.TabIndex = 22
        '
        'lineShape2
        '
        Me.lineShape2.BorderColor = System.Drawing.Color.DarkGray
        Me.lineShape2.Name = "lineShape2"
        Me.lineShape2.X1 = 31
        Me.lineShape2.X2 = 560
        Me.lineShape2.Y1 = 274
        Me.lineShape2.Y2 = 274
        '
        'lineShape1
        '
        Me.lineShape1.BorderColor = System.Drawing.Color.DarkGray
        Me.lineShape1.Name = "lineShape1"
        Me.lineShape1.X1 = 34
        Me.lineShape1.X2 = 563
        Me.lineShape1.Y1 = 82
        Me.lineShape1.Y2 = 82
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnCancel.CausesValidation = False
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(529, 610)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(86, 28)
        Me.btnCancel.TabIndex = 999
        Me.btnCancel.Text = "Cancel"
        '
        'btnQuitSave
        '
        Me.btnQuitSave.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnQuitSave.Location = New System.Drawing.Point(420, 610)
        Me.btnQuitSave.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnQuitSave.Name = "btnQuitSave"
        Me.btnQuitSave.Size = New System.Drawing.Size(86, 28)
        Me.btnQuitSave.TabIndex = 1000
        Me.btnQuitSave.Text = "Save"
        '
        'dsSetup
        '
        Me.dsSetup.DataSetName = "DSSetup"
        Me.dsSetup.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tamAddOrEditPayrollProfile
        '
        Me.tamAddOrEditPayrollProfile.BackupDataSetBeforeUpdate = False
        Me.tamAddOrEditPayrollProfile.tblAccessRightsCompanyTableAdapter = Nothing
        Me.tamAddOrEditPayrollProfile.tblAccessRightsDepartmentTableAdapter = Nothing
        Me.tamAddOrEditPayrollProfile.tblAccessRightsLocationTableAdapter = Nothing
        Me.tamAddOrEditPayrollProfile.tblAccessRightsShiftTableAdapter = Nothing
        Me.tamAddOrEditPayrollProfile.tblAccessUsersTableAdapter = Nothing
        Me.tamAddOrEditPayrollProfile.tblCompanyTableAdapter = Nothing
        Me.tamAddOrEditPayrollProfile.tblDepartmentTableAdapter = Nothing
        Me.tamAddOrEditPayrollProfile.tblHolidaysTableAdapter = Nothing
        Me.tamAddOrEditPayrollProfile.tblJobTableAdapter = Nothing
        Me.tamAddOrEditPayrollProfile.tblJuryTableAdapter = Nothing
        Me.tamAddOrEditPayrollProfile.tblLocationTableAdapter = Nothing
        Me.tamAddOrEditPayrollProfile.tblOvertimeTableAdapter = Nothing
        Me.tamAddOrEditPayrollProfile.tblPayTypeTableAdapter = Nothing
        Me.tamAddOrEditPayrollProfile.tblPersonTableAdapter = Nothing
        Me.tamAddOrEditPayrollProfile.tblProfileTableAdapter = Me.taTblProfile
        Me.tamAddOrEditPayrollProfile.tblPTOTableAdapter = Nothing
        Me.tamAddOrEditPayrollProfile.tblShiftTableAdapter = Nothing
        Me.tamAddOrEditPayrollProfile.tblSystemTableAdapter = Nothing
        Me.tamAddOrEditPayrollProfile.tblTotalsTableAdapter = Nothing
        Me.tamAddOrEditPayrollProfile.tblTransactionsTableAdapter = Nothing
        Me.tamAddOrEditPayrollProfile.tblVacationTableAdapter = Nothing
        Me.tamAddOrEditPayrollProfile.tblWarningsTableAdapter = Nothing
        Me.tamAddOrEditPayrollProfile.UpdateOrder = FenlaLor.DSSetupTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'taTblProfile
        '
        Me.taTblProfile.ClearBeforeFill = True
        '
        'bsTblProfile
        '
        Me.bsTblProfile.DataMember = "tblProfile"
        Me.bsTblProfile.DataSource = Me.dsSetup
        '
        'bsTblCompany
        '
        Me.bsTblCompany.DataMember = "tblCompany"
        Me.bsTblCompany.DataSource = Me.dsSetup
        '
        'taTblCompany
        '
        Me.taTblCompany.ClearBeforeFill = True
        '
        'bsTblShift
        '
        Me.bsTblShift.DataMember = "tblShift"
        Me.bsTblShift.DataSource = Me.dsSetup
        '
        'taTblShift
        '
        Me.taTblShift.ClearBeforeFill = True
        '
        'bsTblDepartment
        '
        Me.bsTblDepartment.DataMember = "tblDepartment"
        Me.bsTblDepartment.DataSource = Me.dsSetup
        '
        'taTblDepartment
        '
        Me.taTblDepartment.ClearBeforeFill = True
        '
        'bsTblPayType
        '
        Me.bsTblPayType.DataMember = "tblPayType"
        Me.bsTblPayType.DataSource = Me.dsSetup
        '
        'bsTblHolidays
        '
        Me.bsTblHolidays.DataMember = "tblHolidays"
        Me.bsTblHolidays.DataSource = Me.dsSetup
        '
        'taTblHolidays
        '
        Me.taTblHolidays.ClearBeforeFill = True
        '
        'taTblPayType
        '
        Me.taTblPayType.ClearBeforeFill = True
        '
        'bsTblLocation
        '
        Me.bsTblLocation.DataMember = "tblLocation"
        Me.bsTblLocation.DataSource = Me.dsSetup
        '
        'taTblLocation
        '
        Me.taTblLocation.ClearBeforeFill = True
        '
        'AddOrEditPayrollProfile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(661, 661)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnQuitSave)
        Me.Controls.Add(Me.tabctrlAddOrEditPayrollProfile)
        Me.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AddOrEditPayrollProfile"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Add a New Payroll Profile"
        Me.tabctrlAddOrEditPayrollProfile.ResumeLayout(False)
        Me.tabProfile.ResumeLayout(False)
        Me.tabProfile.PerformLayout()
        Me.gbPINNumber.ResumeLayout(False)
        Me.gbPINNumber.PerformLayout()
        Me.gboxID.ResumeLayout(False)
        Me.gboxID.PerformLayout()
        CType(Me.PicLightBlue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicTeal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPeach, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBrown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbUserID.ResumeLayout(False)
        Me.gbUserID.PerformLayout()
        CType(Me.PicBlue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOrange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPurple, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGray, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicRed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicYellow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBlack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbAutoLunch.ResumeLayout(False)
        Me.gbAutoLunch.PerformLayout()
        CType(Me.numUDAutoLunchTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabOptional.ResumeLayout(False)
        Me.tabOptional.PerformLayout()
        CType(Me.dsSetup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblProfile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblCompany, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblShift, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblDepartment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblPayType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblHolidays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblLocation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
