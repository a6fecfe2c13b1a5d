Partial Class AddOrEditProfile_StandardOnly
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim lblDateBirth As System.Windows.Forms.Label
        Dim lblPhone As System.Windows.Forms.Label
        Dim lblGovID As System.Windows.Forms.Label
        Dim lblAddress As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddOrEditProfile_StandardOnly))
        Me.lblNameDisplay = New System.Windows.Forms.Label
        Me.lblNameLong = New System.Windows.Forms.Label
        Me.lblIButton = New System.Windows.Forms.Label
        Me.lblPtrCompany = New System.Windows.Forms.Label
        Me.lblPtrShift = New System.Windows.Forms.Label
        Me.lblPtrDepartment = New System.Windows.Forms.Label
        Me.lblPtrPayType = New System.Windows.Forms.Label
        Me.lblPtrHoliday = New System.Windows.Forms.Label
        Me.lblPtrLocation = New System.Windows.Forms.Label
        Me.lblTitle = New System.Windows.Forms.Label
        Me.lblDateStart = New System.Windows.Forms.Label
        Me.lblDateEnd = New System.Windows.Forms.Label
        Me.lblPayRate = New System.Windows.Forms.Label
        Me.lblQuickbooksID = New System.Windows.Forms.Label
        Me.lblAltID = New System.Windows.Forms.Label
        Me.tabctrlAddOrEditPayrollProfile = New System.Windows.Forms.TabControl
        Me.tabProfile = New System.Windows.Forms.TabPage
        Me.cbOnTimeEnable = New System.Windows.Forms.CheckBox
        Me.cbSnapToEnable = New System.Windows.Forms.CheckBox
        Me.cbForcedInOut = New System.Windows.Forms.CheckBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.gbPINNumber = New System.Windows.Forms.GroupBox
        Me.txtPINNumber = New System.Windows.Forms.TextBox
        Me.cbPINNumberEnable = New System.Windows.Forms.CheckBox
        Me.gboxIdentification = New System.Windows.Forms.GroupBox
        Me.lblUserID = New System.Windows.Forms.Label
        Me.txtUserId = New System.Windows.Forms.TextBox
        Me.PicBlack = New System.Windows.Forms.PictureBox
        Me.PicYellow = New System.Windows.Forms.PictureBox
        Me.PicRed = New System.Windows.Forms.PictureBox
        Me.PicGreen = New System.Windows.Forms.PictureBox
        Me.PicGray = New System.Windows.Forms.PictureBox
        Me.PicPurple = New System.Windows.Forms.PictureBox
        Me.PicOrange = New System.Windows.Forms.PictureBox
        Me.btnGetiButton = New System.Windows.Forms.Button
        Me.PicBlue = New System.Windows.Forms.PictureBox
        Me.txtIButton = New System.Windows.Forms.TextBox
        Me.cbUserIDEnable = New System.Windows.Forms.CheckBox
        Me.PicLightBlue = New System.Windows.Forms.PictureBox
        Me.PicTeal = New System.Windows.Forms.PictureBox
        Me.PicPeach = New System.Windows.Forms.PictureBox
        Me.PicBrown = New System.Windows.Forms.PictureBox
        Me.gbAutoLunch = New System.Windows.Forms.GroupBox
        Me.lblMinutes = New System.Windows.Forms.Label
        Me.numUDAutoLunchTime = New System.Windows.Forms.NumericUpDown
        Me.cboxPtrLocation = New System.Windows.Forms.ComboBox
        Me.cboxPtrHoliday = New System.Windows.Forms.ComboBox
        Me.cboxPtrPayType = New System.Windows.Forms.ComboBox
        Me.cboxPtrDepartment = New System.Windows.Forms.ComboBox
        Me.cboxPtrShift = New System.Windows.Forms.ComboBox
        Me.cboxPtrCompany = New System.Windows.Forms.ComboBox
        Me.cbAutoLunchEnable = New System.Windows.Forms.CheckBox
        Me.cbActive = New System.Windows.Forms.CheckBox
        Me.txtNameLong = New System.Windows.Forms.TextBox
        Me.txtNameDisplay = New System.Windows.Forms.TextBox
        Me.tabOptional = New System.Windows.Forms.TabPage
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtPayRate6 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtPayRate5 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtPayRate4 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtPayRate3 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtPayRate2 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtPayRate1 = New System.Windows.Forms.TextBox
        Me.lblNameMiddle = New System.Windows.Forms.Label
        Me.txtMiddleName = New System.Windows.Forms.TextBox
        Me.txtDateEndValue = New System.Windows.Forms.TextBox
        Me.txtDateStartValue = New System.Windows.Forms.TextBox
        Me.txtDateBirthValue = New System.Windows.Forms.TextBox
        Me.lblEndDate = New System.Windows.Forms.Label
        Me.lblStartDate = New System.Windows.Forms.Label
        Me.lblDateBirthCal = New System.Windows.Forms.Label
        Me.btnDeleteDateBirth = New System.Windows.Forms.Button
        Me.txtPhone = New System.Windows.Forms.TextBox
        Me.txtSSN = New System.Windows.Forms.TextBox
        Me.txtAddress = New System.Windows.Forms.TextBox
        Me.lblLastName = New System.Windows.Forms.Label
        Me.lblFirstName = New System.Windows.Forms.Label
        Me.txtLastName = New System.Windows.Forms.TextBox
        Me.txtFirstName = New System.Windows.Forms.TextBox
        Me.btnDeleteDateEnd = New System.Windows.Forms.Button
        Me.btnDeleteDateStart = New System.Windows.Forms.Button
        Me.txtAltID = New System.Windows.Forms.TextBox
        Me.txtQuickbooksID = New System.Windows.Forms.TextBox
        Me.txtPayRate = New System.Windows.Forms.TextBox
        Me.txtTitle = New System.Windows.Forms.TextBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnQuitSave = New System.Windows.Forms.Button
        Me.dsSetup = New FenlaLor.DSSetup
        Me.tamAddOrEditProfile_StandardOnly = New FenlaLor.DSSetupTableAdapters.TableAdapterManager
        Me.taTblPerson = New FenlaLor.DSSetupTableAdapters.tblPersonTableAdapter
        Me.taTblProfile = New FenlaLor.DSSetupTableAdapters.tblProfileTableAdapter
        Me.bsTblProfile = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsTblCompany = New System.Windows.Forms.BindingSource(Me.components)
        Me.taTblCompany = New FenlaLor.DSSetupTableAdapters.tblCompanyTableAdapter
        Me.bsTblShift = New System.Windows.Forms.BindingSource(Me.components)
        Me.taTblShift = New FenlaLor.DSSetupTableAdapters.tblShiftTableAdapter
        Me.bsTblDepartment = New System.Windows.Forms.BindingSource(Me.components)
        Me.taTblDepartment = New FenlaLor.DSSetupTableAdapters.tblDepartmentTableAdapter
        Me.bsTblPayType = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsTblHolidays = New System.Windows.Forms.BindingSource(Me.components)
        Me.taTblHolidays = New FenlaLor.DSSetupTableAdapters.tblHolidaysTableAdapter
        Me.taTblPayType = New FenlaLor.DSSetupTableAdapters.tblPayTypeTableAdapter
        Me.bsTblLocation = New System.Windows.Forms.BindingSource(Me.components)
        Me.taTblLocation = New FenlaLor.DSSetupTableAdapters.tblLocationTableAdapter
        Me.bsTblPerson = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnHelp = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.gboxPayRates = New System.Windows.Forms.GroupBox
        lblDateBirth = New System.Windows.Forms.Label
        lblPhone = New System.Windows.Forms.Label
        lblGovID = New System.Windows.Forms.Label
        lblAddress = New System.Windows.Forms.Label
        Me.tabctrlAddOrEditPayrollProfile.SuspendLayout()
        Me.tabProfile.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbPINNumber.SuspendLayout()
        Me.gboxIdentification.SuspendLayout()
        CType(Me.PicBlack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicYellow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicRed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGreen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGray, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPurple, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOrange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBlue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicLightBlue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicTeal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPeach, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBrown, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.bsTblPerson, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gboxPayRates.SuspendLayout()
        Me.SuspendLayout()
        'lblDateBirth
        resources.ApplyResources(lblDateBirth, "lblDateBirth")
        lblDateBirth.Name = "lblDateBirth"
        'lblPhone
        resources.ApplyResources(lblPhone, "lblPhone")
        lblPhone.Name = "lblPhone"
        'lblGovID
        resources.ApplyResources(lblGovID, "lblGovID")
        lblGovID.Name = "lblGovID"
        'lblAddress
        resources.ApplyResources(lblAddress, "lblAddress")
        lblAddress.Name = "lblAddress"
        'lblNameDisplay
        resources.ApplyResources(Me.lblNameDisplay, "lblNameDisplay")
        Me.lblNameDisplay.Name = "lblNameDisplay"
        'lblNameLong
        resources.ApplyResources(Me.lblNameLong, "lblNameLong")
        Me.lblNameLong.Name = "lblNameLong"
        'lblIButton
        resources.ApplyResources(Me.lblIButton, "lblIButton")
        Me.lblIButton.Name = "lblIButton"
        'lblPtrCompany
        resources.ApplyResources(Me.lblPtrCompany, "lblPtrCompany")
        Me.lblPtrCompany.Name = "lblPtrCompany"
        'lblPtrShift
        resources.ApplyResources(Me.lblPtrShift, "lblPtrShift")
        Me.lblPtrShift.Name = "lblPtrShift"
        'lblPtrDepartment
        resources.ApplyResources(Me.lblPtrDepartment, "lblPtrDepartment")
        Me.lblPtrDepartment.Name = "lblPtrDepartment"
        'lblPtrPayType
        resources.ApplyResources(Me.lblPtrPayType, "lblPtrPayType")
        Me.lblPtrPayType.Name = "lblPtrPayType"
        'lblPtrHoliday
        resources.ApplyResources(Me.lblPtrHoliday, "lblPtrHoliday")
        Me.lblPtrHoliday.Name = "lblPtrHoliday"
        'lblPtrLocation
        resources.ApplyResources(Me.lblPtrLocation, "lblPtrLocation")
        Me.lblPtrLocation.Name = "lblPtrLocation"
        'lblTitle
        resources.ApplyResources(Me.lblTitle, "lblTitle")
        Me.lblTitle.Name = "lblTitle"
        'lblDateStart
        resources.ApplyResources(Me.lblDateStart, "lblDateStart")
        Me.lblDateStart.Name = "lblDateStart"
        'lblDateEnd
        resources.ApplyResources(Me.lblDateEnd, "lblDateEnd")
        Me.lblDateEnd.Name = "lblDateEnd"
        'lblPayRate
        resources.ApplyResources(Me.lblPayRate, "lblPayRate")
        Me.lblPayRate.Name = "lblPayRate"
        'lblQuickbooksID
        resources.ApplyResources(Me.lblQuickbooksID, "lblQuickbooksID")
        Me.lblQuickbooksID.Name = "lblQuickbooksID"
        'lblAltID
        resources.ApplyResources(Me.lblAltID, "lblAltID")
        Me.lblAltID.Name = "lblAltID"
        'tabctrlAddOrEditPayrollProfile
        Me.tabctrlAddOrEditPayrollProfile.Controls.Add(Me.tabProfile)
        Me.tabctrlAddOrEditPayrollProfile.Controls.Add(Me.tabOptional)
        resources.ApplyResources(Me.tabctrlAddOrEditPayrollProfile, "tabctrlAddOrEditPayrollProfile")
        Me.tabctrlAddOrEditPayrollProfile.Name = "tabctrlAddOrEditPayrollProfile"
        Me.tabctrlAddOrEditPayrollProfile.SelectedIndex = 0
        'tabProfile
        resources.ApplyResources(Me.tabProfile, "tabProfile")
        Me.tabProfile.BackColor = System.Drawing.Color.White
        Me.tabProfile.Controls.Add(Me.cbOnTimeEnable)
        Me.tabProfile.Controls.Add(Me.cbSnapToEnable)
        Me.tabProfile.Controls.Add(Me.cbForcedInOut)
        Me.tabProfile.Controls.Add(Me.PictureBox1)
        Me.tabProfile.Controls.Add(Me.gbPINNumber)
        Me.tabProfile.Controls.Add(Me.cbPINNumberEnable)
        Me.tabProfile.Controls.Add(Me.gboxIdentification)
        Me.tabProfile.Controls.Add(Me.gbAutoLunch)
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
        Me.tabProfile.Name = "tabProfile"
        'cbOnTimeEnable
        resources.ApplyResources(Me.cbOnTimeEnable, "cbOnTimeEnable")
        Me.cbOnTimeEnable.Name = "cbOnTimeEnable"
        Me.cbOnTimeEnable.TabStop = False
        Me.cbOnTimeEnable.UseVisualStyleBackColor = True
        'cbSnapToEnable
        resources.ApplyResources(Me.cbSnapToEnable, "cbSnapToEnable")
        Me.cbSnapToEnable.Name = "cbSnapToEnable"
        Me.cbSnapToEnable.TabStop = False
        Me.cbSnapToEnable.UseVisualStyleBackColor = True
        'cbForcedInOut
        resources.ApplyResources(Me.cbForcedInOut, "cbForcedInOut")
        Me.cbForcedInOut.Name = "cbForcedInOut"
        Me.cbForcedInOut.TabStop = False
        Me.cbForcedInOut.UseVisualStyleBackColor = True
        'PictureBox1
        Me.PictureBox1.Image = My.Resources.Resources.ProfilePayroll48by48
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        'gbPINNumber
        Me.gbPINNumber.Controls.Add(Me.txtPINNumber)
        resources.ApplyResources(Me.gbPINNumber, "gbPINNumber")
        Me.gbPINNumber.Name = "gbPINNumber"
        Me.gbPINNumber.TabStop = False
        'txtPINNumber
        resources.ApplyResources(Me.txtPINNumber, "txtPINNumber")
        Me.txtPINNumber.Name = "txtPINNumber"
        'cbPINNumberEnable
        Me.cbPINNumberEnable.CausesValidation = False
        resources.ApplyResources(Me.cbPINNumberEnable, "cbPINNumberEnable")
        Me.cbPINNumberEnable.Name = "cbPINNumberEnable"
        Me.cbPINNumberEnable.TabStop = False
        Me.cbPINNumberEnable.UseVisualStyleBackColor = True
        'gboxIdentification
        Me.gboxIdentification.Controls.Add(Me.lblUserID)
        Me.gboxIdentification.Controls.Add(Me.txtUserId)
        Me.gboxIdentification.Controls.Add(Me.PicBlack)
        Me.gboxIdentification.Controls.Add(Me.PicYellow)
        Me.gboxIdentification.Controls.Add(Me.PicRed)
        Me.gboxIdentification.Controls.Add(Me.PicGreen)
        Me.gboxIdentification.Controls.Add(Me.PicGray)
        Me.gboxIdentification.Controls.Add(Me.PicPurple)
        Me.gboxIdentification.Controls.Add(Me.PicOrange)
        Me.gboxIdentification.Controls.Add(Me.btnGetiButton)
        Me.gboxIdentification.Controls.Add(Me.lblIButton)
        Me.gboxIdentification.Controls.Add(Me.PicBlue)
        Me.gboxIdentification.Controls.Add(Me.txtIButton)
        Me.gboxIdentification.Controls.Add(Me.cbUserIDEnable)
        Me.gboxIdentification.Controls.Add(Me.PicLightBlue)
        Me.gboxIdentification.Controls.Add(Me.PicTeal)
        Me.gboxIdentification.Controls.Add(Me.PicPeach)
        Me.gboxIdentification.Controls.Add(Me.PicBrown)
        resources.ApplyResources(Me.gboxIdentification, "gboxIdentification")
        Me.gboxIdentification.Name = "gboxIdentification"
        Me.gboxIdentification.TabStop = False
        'lblUserID
        resources.ApplyResources(Me.lblUserID, "lblUserID")
        Me.lblUserID.ForeColor = System.Drawing.Color.Black
        Me.lblUserID.Name = "lblUserID"
        'txtUserId
        resources.ApplyResources(Me.txtUserId, "txtUserId")
        Me.txtUserId.Name = "txtUserId"
        'PicBlack
        Me.PicBlack.Image = My.Resources.Resources.iButtonBlack
        resources.ApplyResources(Me.PicBlack, "PicBlack")
        Me.PicBlack.Name = "PicBlack"
        Me.PicBlack.TabStop = False
        'PicYellow
        Me.PicYellow.Image = My.Resources.Resources.iButtonYellow
        resources.ApplyResources(Me.PicYellow, "PicYellow")
        Me.PicYellow.Name = "PicYellow"
        Me.PicYellow.TabStop = False
        'PicRed
        Me.PicRed.Image = My.Resources.Resources.iButtonRed
        resources.ApplyResources(Me.PicRed, "PicRed")
        Me.PicRed.Name = "PicRed"
        Me.PicRed.TabStop = False
        'PicGreen
        Me.PicGreen.Image = My.Resources.Resources.iButtonGreen
        resources.ApplyResources(Me.PicGreen, "PicGreen")
        Me.PicGreen.Name = "PicGreen"
        Me.PicGreen.TabStop = False
        'PicGray
        Me.PicGray.Image = My.Resources.Resources.iButtonGray
        resources.ApplyResources(Me.PicGray, "PicGray")
        Me.PicGray.Name = "PicGray"
        Me.PicGray.TabStop = False
        'PicPurple
        Me.PicPurple.Image = My.Resources.Resources.iButtonPurple
        resources.ApplyResources(Me.PicPurple, "PicPurple")
        Me.PicPurple.Name = "PicPurple"
        Me.PicPurple.TabStop = False
        'PicOrange
        Me.PicOrange.Image = My.Resources.Resources.iButtonOrange
        resources.ApplyResources(Me.PicOrange, "PicOrange")
        Me.PicOrange.Name = "PicOrange"
        Me.PicOrange.TabStop = False
        'btnGetiButton
        resources.ApplyResources(Me.btnGetiButton, "btnGetiButton")
        Me.btnGetiButton.Name = "btnGetiButton"
        Me.btnGetiButton.UseVisualStyleBackColor = True
        'PicBlue
        Me.PicBlue.Image = My.Resources.Resources.iButtonBlue
        resources.ApplyResources(Me.PicBlue, "PicBlue")
        Me.PicBlue.Name = "PicBlue"
        Me.PicBlue.TabStop = False
        'txtIButton
        resources.ApplyResources(Me.txtIButton, "txtIButton")
        Me.txtIButton.Name = "txtIButton"
        'cbUserIDEnable
        Me.cbUserIDEnable.Checked = True
        Me.cbUserIDEnable.CheckState = System.Windows.Forms.CheckState.Checked
        resources.ApplyResources(Me.cbUserIDEnable, "cbUserIDEnable")
        Me.cbUserIDEnable.Name = "cbUserIDEnable"
        Me.cbUserIDEnable.TabStop = False
        Me.cbUserIDEnable.UseVisualStyleBackColor = True
        'PicLightBlue
        Me.PicLightBlue.Image = My.Resources.Resources.iButtonLtBlue31
        resources.ApplyResources(Me.PicLightBlue, "PicLightBlue")
        Me.PicLightBlue.Name = "PicLightBlue"
        Me.PicLightBlue.TabStop = False
        'PicTeal
        Me.PicTeal.Image = My.Resources.Resources.iButtonTeal31
        resources.ApplyResources(Me.PicTeal, "PicTeal")
        Me.PicTeal.Name = "PicTeal"
        Me.PicTeal.TabStop = False
        'PicPeach
        Me.PicPeach.Image = My.Resources.Resources.iButtonPeach31
        resources.ApplyResources(Me.PicPeach, "PicPeach")
        Me.PicPeach.Name = "PicPeach"
        Me.PicPeach.TabStop = False
        'PicBrown
        Me.PicBrown.Image = My.Resources.Resources.iButtonBrown31
        resources.ApplyResources(Me.PicBrown, "PicBrown")
        Me.PicBrown.Name = "PicBrown"
        Me.PicBrown.TabStop = False
        'gbAutoLunch
        Me.gbAutoLunch.Controls.Add(Me.lblMinutes)
        Me.gbAutoLunch.Controls.Add(Me.numUDAutoLunchTime)
        resources.ApplyResources(Me.gbAutoLunch, "gbAutoLunch")
        Me.gbAutoLunch.Name = "gbAutoLunch"
        Me.gbAutoLunch.TabStop = False
        'lblMinutes
        resources.ApplyResources(Me.lblMinutes, "lblMinutes")
        Me.lblMinutes.Name = "lblMinutes"
        'numUDAutoLunchTime
        resources.ApplyResources(Me.numUDAutoLunchTime, "numUDAutoLunchTime")
        Me.numUDAutoLunchTime.Name = "numUDAutoLunchTime"
        'cboxPtrLocation
        Me.cboxPtrLocation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboxPtrLocation, "cboxPtrLocation")
        Me.cboxPtrLocation.FormattingEnabled = True
        Me.cboxPtrLocation.Name = "cboxPtrLocation"
        Me.cboxPtrLocation.Sorted = True
        'cboxPtrHoliday
        Me.cboxPtrHoliday.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboxPtrHoliday, "cboxPtrHoliday")
        Me.cboxPtrHoliday.FormattingEnabled = True
        Me.cboxPtrHoliday.Name = "cboxPtrHoliday"
        'cboxPtrPayType
        Me.cboxPtrPayType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboxPtrPayType, "cboxPtrPayType")
        Me.cboxPtrPayType.FormattingEnabled = True
        Me.cboxPtrPayType.Name = "cboxPtrPayType"
        'cboxPtrDepartment
        Me.cboxPtrDepartment.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboxPtrDepartment, "cboxPtrDepartment")
        Me.cboxPtrDepartment.FormattingEnabled = True
        Me.cboxPtrDepartment.Name = "cboxPtrDepartment"
        Me.cboxPtrDepartment.Sorted = True
        'cboxPtrShift
        Me.cboxPtrShift.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboxPtrShift, "cboxPtrShift")
        Me.cboxPtrShift.FormattingEnabled = True
        Me.cboxPtrShift.Name = "cboxPtrShift"
        Me.cboxPtrShift.Sorted = True
        'cboxPtrCompany
        Me.cboxPtrCompany.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboxPtrCompany, "cboxPtrCompany")
        Me.cboxPtrCompany.FormattingEnabled = True
        Me.cboxPtrCompany.Name = "cboxPtrCompany"
        Me.cboxPtrCompany.Sorted = True
        'cbAutoLunchEnable
        resources.ApplyResources(Me.cbAutoLunchEnable, "cbAutoLunchEnable")
        Me.cbAutoLunchEnable.Name = "cbAutoLunchEnable"
        Me.cbAutoLunchEnable.TabStop = False
        Me.cbAutoLunchEnable.UseVisualStyleBackColor = True
        'cbActive
        Me.cbActive.Checked = True
        Me.cbActive.CheckState = System.Windows.Forms.CheckState.Checked
        resources.ApplyResources(Me.cbActive, "cbActive")
        Me.cbActive.Name = "cbActive"
        Me.cbActive.TabStop = False
        Me.cbActive.UseVisualStyleBackColor = True
        'txtNameLong
        resources.ApplyResources(Me.txtNameLong, "txtNameLong")
        Me.txtNameLong.Name = "txtNameLong"
        'txtNameDisplay
        resources.ApplyResources(Me.txtNameDisplay, "txtNameDisplay")
        Me.txtNameDisplay.Name = "txtNameDisplay"
        'tabOptional
        resources.ApplyResources(Me.tabOptional, "tabOptional")
        Me.tabOptional.BackColor = System.Drawing.Color.White
        Me.tabOptional.Controls.Add(Me.gboxPayRates)
        Me.tabOptional.Controls.Add(Me.lblNameMiddle)
        Me.tabOptional.Controls.Add(Me.txtMiddleName)
        Me.tabOptional.Controls.Add(Me.txtDateEndValue)
        Me.tabOptional.Controls.Add(Me.txtDateStartValue)
        Me.tabOptional.Controls.Add(Me.txtDateBirthValue)
        Me.tabOptional.Controls.Add(Me.lblEndDate)
        Me.tabOptional.Controls.Add(Me.lblStartDate)
        Me.tabOptional.Controls.Add(Me.lblDateBirthCal)
        Me.tabOptional.Controls.Add(Me.btnDeleteDateBirth)
        Me.tabOptional.Controls.Add(lblDateBirth)
        Me.tabOptional.Controls.Add(lblPhone)
        Me.tabOptional.Controls.Add(Me.txtPhone)
        Me.tabOptional.Controls.Add(lblGovID)
        Me.tabOptional.Controls.Add(Me.txtSSN)
        Me.tabOptional.Controls.Add(lblAddress)
        Me.tabOptional.Controls.Add(Me.txtAddress)
        Me.tabOptional.Controls.Add(Me.lblLastName)
        Me.tabOptional.Controls.Add(Me.lblFirstName)
        Me.tabOptional.Controls.Add(Me.txtLastName)
        Me.tabOptional.Controls.Add(Me.txtFirstName)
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
        Me.tabOptional.Name = "tabOptional"
        'Label6
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        'txtPayRate6
        resources.ApplyResources(Me.txtPayRate6, "txtPayRate6")
        Me.txtPayRate6.Name = "txtPayRate6"
        'Label5
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        'txtPayRate5
        resources.ApplyResources(Me.txtPayRate5, "txtPayRate5")
        Me.txtPayRate5.Name = "txtPayRate5"
        'Label4
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        'txtPayRate4
        resources.ApplyResources(Me.txtPayRate4, "txtPayRate4")
        Me.txtPayRate4.Name = "txtPayRate4"
        'Label3
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        'txtPayRate3
        resources.ApplyResources(Me.txtPayRate3, "txtPayRate3")
        Me.txtPayRate3.Name = "txtPayRate3"
        'Label2
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        'txtPayRate2
        resources.ApplyResources(Me.txtPayRate2, "txtPayRate2")
        Me.txtPayRate2.Name = "txtPayRate2"
        'Label1
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        'txtPayRate1
        resources.ApplyResources(Me.txtPayRate1, "txtPayRate1")
        Me.txtPayRate1.Name = "txtPayRate1"
        'lblNameMiddle
        resources.ApplyResources(Me.lblNameMiddle, "lblNameMiddle")
        Me.lblNameMiddle.Name = "lblNameMiddle"
        'txtMiddleName
        resources.ApplyResources(Me.txtMiddleName, "txtMiddleName")
        Me.txtMiddleName.Name = "txtMiddleName"
        'txtDateEndValue
        resources.ApplyResources(Me.txtDateEndValue, "txtDateEndValue")
        Me.txtDateEndValue.Name = "txtDateEndValue"
        Me.txtDateEndValue.Tag = "1"
        'txtDateStartValue
        resources.ApplyResources(Me.txtDateStartValue, "txtDateStartValue")
        Me.txtDateStartValue.Name = "txtDateStartValue"
        Me.txtDateStartValue.Tag = "0"
        'txtDateBirthValue
        resources.ApplyResources(Me.txtDateBirthValue, "txtDateBirthValue")
        Me.txtDateBirthValue.Name = "txtDateBirthValue"
        Me.txtDateBirthValue.Tag = "2"
        'lblEndDate
        Me.lblEndDate.Image = My.Resources.Resources.Calendar_scheduleHS
        resources.ApplyResources(Me.lblEndDate, "lblEndDate")
        Me.lblEndDate.Name = "lblEndDate"
        Me.lblEndDate.Tag = "1"
        'lblStartDate
        Me.lblStartDate.Image = My.Resources.Resources.Calendar_scheduleHS
        resources.ApplyResources(Me.lblStartDate, "lblStartDate")
        Me.lblStartDate.Name = "lblStartDate"
        Me.lblStartDate.Tag = "0"
        'lblDateBirthCal
        Me.lblDateBirthCal.Image = My.Resources.Resources.Calendar_scheduleHS
        resources.ApplyResources(Me.lblDateBirthCal, "lblDateBirthCal")
        Me.lblDateBirthCal.Name = "lblDateBirthCal"
        Me.lblDateBirthCal.Tag = "2"
        'btnDeleteDateBirth
        resources.ApplyResources(Me.btnDeleteDateBirth, "btnDeleteDateBirth")
        Me.btnDeleteDateBirth.Name = "btnDeleteDateBirth"
        Me.btnDeleteDateBirth.Tag = "2"
        Me.btnDeleteDateBirth.UseVisualStyleBackColor = True
        'txtPhone
        resources.ApplyResources(Me.txtPhone, "txtPhone")
        Me.txtPhone.Name = "txtPhone"
        'txtSSN
        resources.ApplyResources(Me.txtSSN, "txtSSN")
        Me.txtSSN.Name = "txtSSN"
        'txtAddress
        resources.ApplyResources(Me.txtAddress, "txtAddress")
        Me.txtAddress.Name = "txtAddress"
        'lblLastName
        resources.ApplyResources(Me.lblLastName, "lblLastName")
        Me.lblLastName.Name = "lblLastName"
        'lblFirstName
        resources.ApplyResources(Me.lblFirstName, "lblFirstName")
        Me.lblFirstName.Name = "lblFirstName"
        'txtLastName
        resources.ApplyResources(Me.txtLastName, "txtLastName")
        Me.txtLastName.Name = "txtLastName"
        'txtFirstName
        resources.ApplyResources(Me.txtFirstName, "txtFirstName")
        Me.txtFirstName.Name = "txtFirstName"
        'btnDeleteDateEnd
        resources.ApplyResources(Me.btnDeleteDateEnd, "btnDeleteDateEnd")
        Me.btnDeleteDateEnd.Name = "btnDeleteDateEnd"
        Me.btnDeleteDateEnd.Tag = "1"
        Me.btnDeleteDateEnd.UseVisualStyleBackColor = True
        'btnDeleteDateStart
        resources.ApplyResources(Me.btnDeleteDateStart, "btnDeleteDateStart")
        Me.btnDeleteDateStart.Name = "btnDeleteDateStart"
        Me.btnDeleteDateStart.Tag = "0"
        Me.btnDeleteDateStart.UseVisualStyleBackColor = True
        'txtAltID
        resources.ApplyResources(Me.txtAltID, "txtAltID")
        Me.txtAltID.Name = "txtAltID"
        'txtQuickbooksID
        resources.ApplyResources(Me.txtQuickbooksID, "txtQuickbooksID")
        Me.txtQuickbooksID.Name = "txtQuickbooksID"
        'txtPayRate
        resources.ApplyResources(Me.txtPayRate, "txtPayRate")
        Me.txtPayRate.Name = "txtPayRate"
        'txtTitle
        resources.ApplyResources(Me.txtTitle, "txtTitle")
        Me.txtTitle.Name = "txtTitle"
        'btnCancel
        resources.ApplyResources(Me.btnCancel, "btnCancel")
        Me.btnCancel.CausesValidation = False
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Name = "btnCancel"
        'btnQuitSave
        resources.ApplyResources(Me.btnQuitSave, "btnQuitSave")
        Me.btnQuitSave.Name = "btnQuitSave"
        'dsSetup
        Me.dsSetup.DataSetName = "DSSetup"
        Me.dsSetup.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'tamAddOrEditProfile_StandardOnly
        Me.tamAddOrEditProfile_StandardOnly.BackupDataSetBeforeUpdate = False
        Me.tamAddOrEditProfile_StandardOnly.tblAccessRightsCompanyTableAdapter = Nothing
        Me.tamAddOrEditProfile_StandardOnly.tblAccessRightsDepartmentTableAdapter = Nothing
        Me.tamAddOrEditProfile_StandardOnly.tblAccessRightsLocationTableAdapter = Nothing
        Me.tamAddOrEditProfile_StandardOnly.tblAccessRightsShiftTableAdapter = Nothing
        Me.tamAddOrEditProfile_StandardOnly.tblAccessUsersTableAdapter = Nothing
        Me.tamAddOrEditProfile_StandardOnly.tblCompanyTableAdapter = Nothing
        Me.tamAddOrEditProfile_StandardOnly.tblDayPartsTableAdapter = Nothing
        Me.tamAddOrEditProfile_StandardOnly.tblDepartmentTableAdapter = Nothing
        Me.tamAddOrEditProfile_StandardOnly.tblHolidaysTableAdapter = Nothing
        Me.tamAddOrEditProfile_StandardOnly.tblJobTableAdapter = Nothing
        Me.tamAddOrEditProfile_StandardOnly.tblJuryTableAdapter = Nothing
        Me.tamAddOrEditProfile_StandardOnly.tblLocationTableAdapter = Nothing
        Me.tamAddOrEditProfile_StandardOnly.tblOvertimeTableAdapter = Nothing
        Me.tamAddOrEditProfile_StandardOnly.tblPayTypeTableAdapter = Nothing
        Me.tamAddOrEditProfile_StandardOnly.tblPersonTableAdapter = Me.taTblPerson
        Me.tamAddOrEditProfile_StandardOnly.tblProfileTableAdapter = Me.taTblProfile
        Me.tamAddOrEditProfile_StandardOnly.tblPTOTableAdapter = Nothing
        Me.tamAddOrEditProfile_StandardOnly.tblShiftTableAdapter = Nothing
        Me.tamAddOrEditProfile_StandardOnly.tblSystemTableAdapter = Nothing
        Me.tamAddOrEditProfile_StandardOnly.tblTotalsTableAdapter = Nothing
        Me.tamAddOrEditProfile_StandardOnly.tblTransactionsTableAdapter = Nothing
        Me.tamAddOrEditProfile_StandardOnly.tblVacationTableAdapter = Nothing
        Me.tamAddOrEditProfile_StandardOnly.tblWarningsTableAdapter = Nothing
        Me.tamAddOrEditProfile_StandardOnly.UpdateOrder = FenlaLor.DSSetupTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        'taTblPerson
        Me.taTblPerson.ClearBeforeFill = True
        'taTblProfile
        Me.taTblProfile.ClearBeforeFill = True
        'bsTblProfile
        Me.bsTblProfile.DataMember = "tblProfile"
        Me.bsTblProfile.DataSource = Me.dsSetup
        'bsTblCompany
        Me.bsTblCompany.DataMember = "tblCompany"
        Me.bsTblCompany.DataSource = Me.dsSetup
        'taTblCompany
        Me.taTblCompany.ClearBeforeFill = True
        'bsTblShift
        Me.bsTblShift.DataMember = "tblShift"
        Me.bsTblShift.DataSource = Me.dsSetup
        'taTblShift
        Me.taTblShift.ClearBeforeFill = True
        'bsTblDepartment
        Me.bsTblDepartment.DataMember = "tblDepartment"
        Me.bsTblDepartment.DataSource = Me.dsSetup
        'taTblDepartment
        Me.taTblDepartment.ClearBeforeFill = True
        'bsTblPayType
        Me.bsTblPayType.DataMember = "tblPayType"
        Me.bsTblPayType.DataSource = Me.dsSetup
        'bsTblHolidays
        Me.bsTblHolidays.DataMember = "tblHolidays"
        Me.bsTblHolidays.DataSource = Me.dsSetup
        'taTblHolidays
        Me.taTblHolidays.ClearBeforeFill = True
        'taTblPayType
        Me.taTblPayType.ClearBeforeFill = True
        'bsTblLocation
        Me.bsTblLocation.DataMember = "tblLocation"
        Me.bsTblLocation.DataSource = Me.dsSetup
        'taTblLocation
        Me.taTblLocation.ClearBeforeFill = True
        'bsTblPerson
        Me.bsTblPerson.DataMember = "tblPerson"
        Me.bsTblPerson.DataSource = Me.dsSetup
        'btnHelp
        resources.ApplyResources(Me.btnHelp, "btnHelp")
        Me.btnHelp.Name = "btnHelp"
        'ToolTip1
        Me.ToolTip1.AutomaticDelay = 200
        Me.ToolTip1.AutoPopDelay = 15000
        Me.ToolTip1.InitialDelay = 200
        Me.ToolTip1.ReshowDelay = 40
        Me.ToolTip1.ShowAlways = True
        Me.ToolTip1.ToolTipTitle = "User ID Note"
        'gboxPayRates
        Me.gboxPayRates.Controls.Add(Me.Label6)
        Me.gboxPayRates.Controls.Add(Me.txtPayRate6)
        Me.gboxPayRates.Controls.Add(Me.Label5)
        Me.gboxPayRates.Controls.Add(Me.txtPayRate5)
        Me.gboxPayRates.Controls.Add(Me.Label4)
        Me.gboxPayRates.Controls.Add(Me.txtPayRate4)
        Me.gboxPayRates.Controls.Add(Me.Label3)
        Me.gboxPayRates.Controls.Add(Me.txtPayRate3)
        Me.gboxPayRates.Controls.Add(Me.Label2)
        Me.gboxPayRates.Controls.Add(Me.txtPayRate2)
        Me.gboxPayRates.Controls.Add(Me.Label1)
        Me.gboxPayRates.Controls.Add(Me.txtPayRate1)
        resources.ApplyResources(Me.gboxPayRates, "gboxPayRates")
        Me.gboxPayRates.Name = "gboxPayRates"
        Me.gboxPayRates.TabStop = False
        'AddOrEditProfile_StandardOnly
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnQuitSave)
        Me.Controls.Add(Me.tabctrlAddOrEditPayrollProfile)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AddOrEditProfile_StandardOnly"
        Me.ShowInTaskbar = False
        Me.tabctrlAddOrEditPayrollProfile.ResumeLayout(False)
        Me.tabProfile.ResumeLayout(False)
        Me.tabProfile.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbPINNumber.ResumeLayout(False)
        Me.gbPINNumber.PerformLayout()
        Me.gboxIdentification.ResumeLayout(False)
        Me.gboxIdentification.PerformLayout()
        CType(Me.PicBlack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicYellow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicRed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGray, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPurple, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOrange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBlue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicLightBlue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicTeal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPeach, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBrown, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.bsTblPerson, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gboxPayRates.ResumeLayout(False)
        Me.gboxPayRates.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
