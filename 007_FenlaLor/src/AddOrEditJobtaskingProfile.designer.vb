<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddOrEditJobtaskingProfile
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
        Me.btnQuitCancel = New System.Windows.Forms.Button()
        Me.btnQuitSave = New System.Windows.Forms.Button()
        Me.cbActive = New System.Windows.Forms.CheckBox()
        Me.lblNameLong = New System.Windows.Forms.Label()
        Me.txtNameLong = New System.Windows.Forms.TextBox()
        Me.gbAutoLunch = New System.Windows.Forms.GroupBox()
        Me.numUDAutoLunchTime = New System.Windows.Forms.NumericUpDown()
        Me.gbUserID = New System.Windows.Forms.GroupBox()
        Me.txtUserId = New System.Windows.Forms.TextBox()
        Me.lblNameDisplayLabel2 = New System.Windows.Forms.Label()
        Me.cbAutoLunchEnable = New System.Windows.Forms.CheckBox()
        Me.lblIButton = New System.Windows.Forms.Label()
        Me.txtIButton = New System.Windows.Forms.TextBox()
        Me.cbUserIDEnable = New System.Windows.Forms.CheckBox()
        Me.lblNameDisplay = New System.Windows.Forms.Label()
        Me.txtNameDisplay = New System.Windows.Forms.TextBox()
        Me.lblAltID = New System.Windows.Forms.Label()
        Me.txtAltID = New System.Windows.Forms.TextBox()
        Me.lblDateEndValue = New System.Windows.Forms.Label()
        Me.lblDateStartValue = New System.Windows.Forms.Label()
        Me.btnDeleteDateEnd = New System.Windows.Forms.Button()
        Me.btnDeleteDateStart = New System.Windows.Forms.Button()
        Me.lblQuickbooksID = New System.Windows.Forms.Label()
        Me.txtQuickbooksID = New System.Windows.Forms.TextBox()
        Me.lblPayRate = New System.Windows.Forms.Label()
        Me.txtPayRate = New System.Windows.Forms.TextBox()
        Me.lblDateEnd = New System.Windows.Forms.Label()
        Me.lblDateStart = New System.Windows.Forms.Label()
        Me.bsTblProfile = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsSetup = New FenlaLor.DSSetup()
        Me.taTblProfile = New FenlaLor.DSSetupTableAdapters.tblProfileTableAdapter()
        Me.tamAddOrEditJobTrackingProfile = New FenlaLor.DSSetupTableAdapters.TableAdapterManager()
        Me.lblPtrCompany = New System.Windows.Forms.Label()
        Me.cboxPtrCompany = New System.Windows.Forms.ComboBox()
        Me.lblPtrDepartment = New System.Windows.Forms.Label()
        Me.cboxPtrDepartment = New System.Windows.Forms.ComboBox()
        Me.lblPtrLocation = New System.Windows.Forms.Label()
        Me.cboxPtrLocation = New System.Windows.Forms.ComboBox()
        Me.bsTblCompany = New System.Windows.Forms.BindingSource(Me.components)
        Me.taTblCompany = New FenlaLor.DSSetupTableAdapters.tblCompanyTableAdapter()
        Me.bsTblDepartment = New System.Windows.Forms.BindingSource(Me.components)
        Me.taTblDepartment = New FenlaLor.DSSetupTableAdapters.tblDepartmentTableAdapter()
        Me.bsTblLocation = New System.Windows.Forms.BindingSource(Me.components)
        Me.taTblLocation = New FenlaLor.DSSetupTableAdapters.tblLocationTableAdapter()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.gboxID = New System.Windows.Forms.GroupBox()
        Me.lblStartDate = New System.Windows.Forms.Label()
        Me.lblEndDate = New System.Windows.Forms.Label()
        Me.gboxSetup = New System.Windows.Forms.GroupBox()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.gbAutoLunch.SuspendLayout()
        CType(Me.numUDAutoLunchTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbUserID.SuspendLayout()
        CType(Me.bsTblProfile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsSetup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblCompany, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblDepartment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gboxID.SuspendLayout()
        Me.gboxSetup.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnQuitCancel
        '
        Me.btnQuitCancel.CausesValidation = False
        Me.btnQuitCancel.Location = New System.Drawing.Point(509, 500)
        Me.btnQuitCancel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnQuitCancel.Name = "btnQuitCancel"
        Me.btnQuitCancel.Size = New System.Drawing.Size(94, 28)
        Me.btnQuitCancel.TabIndex = 999
        Me.btnQuitCancel.Text = "Cancel"
        Me.btnQuitCancel.UseVisualStyleBackColor = True
        '
        'btnQuitSave
        '
        Me.btnQuitSave.Location = New System.Drawing.Point(399, 500)
        Me.btnQuitSave.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnQuitSave.Name = "btnQuitSave"
        Me.btnQuitSave.Size = New System.Drawing.Size(94, 28)
        Me.btnQuitSave.TabIndex = 1000
        Me.btnQuitSave.Text = "Close"
        Me.btnQuitSave.UseVisualStyleBackColor = True
        '
        'cbActive
        '
        Me.cbActive.Checked = True
        Me.cbActive.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbActive.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbActive.Location = New System.Drawing.Point(551, 16)
        Me.cbActive.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbActive.Name = "cbActive"
        Me.cbActive.Size = New System.Drawing.Size(75, 22)
        Me.cbActive.TabIndex = 1
        Me.cbActive.TabStop = False
        Me.cbActive.Text = "Active"
        Me.cbActive.UseVisualStyleBackColor = True
        '
        'lblNameLong
        '
        Me.lblNameLong.AutoSize = True
        Me.lblNameLong.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNameLong.Location = New System.Drawing.Point(109, 16)
        Me.lblNameLong.Name = "lblNameLong"
        Me.lblNameLong.Size = New System.Drawing.Size(74, 16)
        Me.lblNameLong.TabIndex = 7
        Me.lblNameLong.Text = "Profile Name:"
        Me.lblNameLong.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtNameLong
        '
        Me.txtNameLong.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNameLong.Location = New System.Drawing.Point(125, 36)
        Me.txtNameLong.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNameLong.MaxLength = 255
        Me.txtNameLong.Name = "txtNameLong"
        Me.txtNameLong.Size = New System.Drawing.Size(182, 20)
        Me.txtNameLong.TabIndex = 0
        '
        'gbAutoLunch
        '
        Me.gbAutoLunch.Controls.Add(Me.numUDAutoLunchTime)
        Me.gbAutoLunch.Location = New System.Drawing.Point(143, 479)
        Me.gbAutoLunch.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gbAutoLunch.Name = "gbAutoLunch"
        Me.gbAutoLunch.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gbAutoLunch.Size = New System.Drawing.Size(164, 55)
        Me.gbAutoLunch.TabIndex = 11
        Me.gbAutoLunch.TabStop = False
        Me.gbAutoLunch.Text = "Auto Lunch Time (minutes)"
        '
        'numUDAutoLunchTime
        '
        Me.numUDAutoLunchTime.Enabled = False
        Me.numUDAutoLunchTime.Location = New System.Drawing.Point(36, 21)
        Me.numUDAutoLunchTime.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.numUDAutoLunchTime.Name = "numUDAutoLunchTime"
        Me.numUDAutoLunchTime.Size = New System.Drawing.Size(45, 20)
        Me.numUDAutoLunchTime.TabIndex = 12
        '
        'gbUserID
        '
        Me.gbUserID.Controls.Add(Me.txtUserId)
        Me.gbUserID.Location = New System.Drawing.Point(36, 51)
        Me.gbUserID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gbUserID.Name = "gbUserID"
        Me.gbUserID.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gbUserID.Size = New System.Drawing.Size(153, 56)
        Me.gbUserID.TabIndex = 5
        Me.gbUserID.TabStop = False
        Me.gbUserID.Text = "User ID"
        '
        'txtUserId
        '
        Me.txtUserId.Enabled = False
        Me.txtUserId.Location = New System.Drawing.Point(27, 21)
        Me.txtUserId.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtUserId.MaxLength = 255
        Me.txtUserId.Name = "txtUserId"
        Me.txtUserId.Size = New System.Drawing.Size(109, 20)
        Me.txtUserId.TabIndex = 6
        '
        'lblNameDisplayLabel2
        '
        Me.lblNameDisplayLabel2.AutoSize = True
        Me.lblNameDisplayLabel2.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNameDisplayLabel2.Location = New System.Drawing.Point(424, 16)
        Me.lblNameDisplayLabel2.Name = "lblNameDisplayLabel2"
        Me.lblNameDisplayLabel2.Size = New System.Drawing.Size(78, 16)
        Me.lblNameDisplayLabel2.TabIndex = 47
        Me.lblNameDisplayLabel2.Text = "(15 Char Max)"
        '
        'cbAutoLunchEnable
        '
        Me.cbAutoLunchEnable.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAutoLunchEnable.Location = New System.Drawing.Point(125, 451)
        Me.cbAutoLunchEnable.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbAutoLunchEnable.Name = "cbAutoLunchEnable"
        Me.cbAutoLunchEnable.Size = New System.Drawing.Size(125, 20)
        Me.cbAutoLunchEnable.TabIndex = 10
        Me.cbAutoLunchEnable.TabStop = False
        Me.cbAutoLunchEnable.Text = "Enable Auto Lunch"
        Me.cbAutoLunchEnable.UseVisualStyleBackColor = True
        '
        'lblIButton
        '
        Me.lblIButton.AutoSize = True
        Me.lblIButton.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIButton.Location = New System.Drawing.Point(12, 112)
        Me.lblIButton.Name = "lblIButton"
        Me.lblIButton.Size = New System.Drawing.Size(49, 16)
        Me.lblIButton.TabIndex = 44
        Me.lblIButton.Text = "iButton:"
        '
        'txtIButton
        '
        Me.txtIButton.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIButton.Location = New System.Drawing.Point(29, 132)
        Me.txtIButton.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtIButton.MaxLength = 255
        Me.txtIButton.Name = "txtIButton"
        Me.txtIButton.Size = New System.Drawing.Size(139, 20)
        Me.txtIButton.TabIndex = 2
        '
        'cbUserIDEnable
        '
        Me.cbUserIDEnable.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbUserIDEnable.Location = New System.Drawing.Point(15, 21)
        Me.cbUserIDEnable.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbUserIDEnable.Name = "cbUserIDEnable"
        Me.cbUserIDEnable.Size = New System.Drawing.Size(189, 30)
        Me.cbUserIDEnable.TabIndex = 4
        Me.cbUserIDEnable.TabStop = False
        Me.cbUserIDEnable.Text = "Enable User ID Entry"
        Me.cbUserIDEnable.UseVisualStyleBackColor = True
        '
        'lblNameDisplay
        '
        Me.lblNameDisplay.AutoSize = True
        Me.lblNameDisplay.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNameDisplay.Location = New System.Drawing.Point(341, 16)
        Me.lblNameDisplay.Name = "lblNameDisplay"
        Me.lblNameDisplay.Size = New System.Drawing.Size(77, 16)
        Me.lblNameDisplay.TabIndex = 38
        Me.lblNameDisplay.Text = "Display Name:"
        Me.lblNameDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtNameDisplay
        '
        Me.txtNameDisplay.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNameDisplay.Location = New System.Drawing.Point(357, 36)
        Me.txtNameDisplay.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNameDisplay.MaxLength = 255
        Me.txtNameDisplay.Name = "txtNameDisplay"
        Me.txtNameDisplay.Size = New System.Drawing.Size(108, 20)
        Me.txtNameDisplay.TabIndex = 3
        '
        'lblAltID
        '
        Me.lblAltID.AutoSize = True
        Me.lblAltID.Location = New System.Drawing.Point(15, 167)
        Me.lblAltID.Name = "lblAltID"
        Me.lblAltID.Size = New System.Drawing.Size(82, 16)
        Me.lblAltID.TabIndex = 50
        Me.lblAltID.Text = "Alternative ID:"
        '
        'txtAltID
        '
        Me.txtAltID.Location = New System.Drawing.Point(29, 187)
        Me.txtAltID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtAltID.MaxLength = 255
        Me.txtAltID.Name = "txtAltID"
        Me.txtAltID.Size = New System.Drawing.Size(139, 20)
        Me.txtAltID.TabIndex = 7
        '
        'lblDateEndValue
        '
        Me.lblDateEndValue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDateEndValue.Location = New System.Drawing.Point(393, 412)
        Me.lblDateEndValue.Name = "lblDateEndValue"
        Me.lblDateEndValue.Size = New System.Drawing.Size(78, 17)
        Me.lblDateEndValue.TabIndex = 146
        Me.lblDateEndValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDateStartValue
        '
        Me.lblDateStartValue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDateStartValue.Location = New System.Drawing.Point(143, 409)
        Me.lblDateStartValue.Name = "lblDateStartValue"
        Me.lblDateStartValue.Size = New System.Drawing.Size(78, 18)
        Me.lblDateStartValue.TabIndex = 145
        Me.lblDateStartValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnDeleteDateEnd
        '
        Me.btnDeleteDateEnd.Font = New System.Drawing.Font("Trebuchet MS", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteDateEnd.Location = New System.Drawing.Point(496, 410)
        Me.btnDeleteDateEnd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnDeleteDateEnd.Name = "btnDeleteDateEnd"
        Me.btnDeleteDateEnd.Size = New System.Drawing.Size(47, 19)
        Me.btnDeleteDateEnd.TabIndex = 16
        Me.btnDeleteDateEnd.Tag = "1"
        Me.btnDeleteDateEnd.Text = "Clear"
        Me.btnDeleteDateEnd.UseVisualStyleBackColor = True
        Me.btnDeleteDateEnd.Visible = False
        '
        'btnDeleteDateStart
        '
        Me.btnDeleteDateStart.Font = New System.Drawing.Font("Trebuchet MS", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteDateStart.Location = New System.Drawing.Point(246, 410)
        Me.btnDeleteDateStart.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnDeleteDateStart.Name = "btnDeleteDateStart"
        Me.btnDeleteDateStart.Size = New System.Drawing.Size(47, 20)
        Me.btnDeleteDateStart.TabIndex = 14
        Me.btnDeleteDateStart.Tag = "0"
        Me.btnDeleteDateStart.Text = "Clear"
        Me.btnDeleteDateStart.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDeleteDateStart.UseVisualStyleBackColor = True
        Me.btnDeleteDateStart.Visible = False
        '
        'lblQuickbooksID
        '
        Me.lblQuickbooksID.AutoSize = True
        Me.lblQuickbooksID.Location = New System.Drawing.Point(15, 221)
        Me.lblQuickbooksID.Name = "lblQuickbooksID"
        Me.lblQuickbooksID.Size = New System.Drawing.Size(84, 16)
        Me.lblQuickbooksID.TabIndex = 139
        Me.lblQuickbooksID.Text = "Quickbooks ID:"
        '
        'txtQuickbooksID
        '
        Me.txtQuickbooksID.Location = New System.Drawing.Point(29, 241)
        Me.txtQuickbooksID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtQuickbooksID.MaxLength = 255
        Me.txtQuickbooksID.Name = "txtQuickbooksID"
        Me.txtQuickbooksID.Size = New System.Drawing.Size(139, 20)
        Me.txtQuickbooksID.TabIndex = 9
        '
        'lblPayRate
        '
        Me.lblPayRate.AutoSize = True
        Me.lblPayRate.Location = New System.Drawing.Point(28, 209)
        Me.lblPayRate.Name = "lblPayRate"
        Me.lblPayRate.Size = New System.Drawing.Size(70, 16)
        Me.lblPayRate.TabIndex = 137
        Me.lblPayRate.Text = "Hourly Rate:"
        '
        'txtPayRate
        '
        Me.txtPayRate.Location = New System.Drawing.Point(45, 229)
        Me.txtPayRate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPayRate.MaxLength = 255
        Me.txtPayRate.Name = "txtPayRate"
        Me.txtPayRate.Size = New System.Drawing.Size(100, 20)
        Me.txtPayRate.TabIndex = 8
        '
        'lblDateEnd
        '
        Me.lblDateEnd.AutoSize = True
        Me.lblDateEnd.Location = New System.Drawing.Point(372, 390)
        Me.lblDateEnd.Name = "lblDateEnd"
        Me.lblDateEnd.Size = New System.Drawing.Size(57, 16)
        Me.lblDateEnd.TabIndex = 136
        Me.lblDateEnd.Text = "End Date:"
        '
        'lblDateStart
        '
        Me.lblDateStart.AutoSize = True
        Me.lblDateStart.Location = New System.Drawing.Point(122, 390)
        Me.lblDateStart.Name = "lblDateStart"
        Me.lblDateStart.Size = New System.Drawing.Size(73, 16)
        Me.lblDateStart.TabIndex = 135
        Me.lblDateStart.Text = "Date of Hire:"
        '
        'bsTblProfile
        '
        Me.bsTblProfile.DataMember = "tblProfile"
        Me.bsTblProfile.DataSource = Me.dsSetup
        '
        'dsSetup
        '
        Me.dsSetup.DataSetName = "DSSetup"
        Me.dsSetup.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taTblProfile
        '
        Me.taTblProfile.ClearBeforeFill = True
        '
        'tamAddOrEditJobTrackingProfile
        '
        Me.tamAddOrEditJobTrackingProfile.BackupDataSetBeforeUpdate = False
        Me.tamAddOrEditJobTrackingProfile.tblAccessRightsCompanyTableAdapter = Nothing
        Me.tamAddOrEditJobTrackingProfile.tblAccessRightsDepartmentTableAdapter = Nothing
        Me.tamAddOrEditJobTrackingProfile.tblAccessRightsLocationTableAdapter = Nothing
        Me.tamAddOrEditJobTrackingProfile.tblAccessRightsShiftTableAdapter = Nothing
        Me.tamAddOrEditJobTrackingProfile.tblAccessUsersTableAdapter = Nothing
        Me.tamAddOrEditJobTrackingProfile.tblCompanyTableAdapter = Nothing
        Me.tamAddOrEditJobTrackingProfile.tblDepartmentTableAdapter = Nothing
        Me.tamAddOrEditJobTrackingProfile.tblHolidaysTableAdapter = Nothing
        Me.tamAddOrEditJobTrackingProfile.tblJobTableAdapter = Nothing
        Me.tamAddOrEditJobTrackingProfile.tblJuryTableAdapter = Nothing
        Me.tamAddOrEditJobTrackingProfile.tblLocationTableAdapter = Nothing
        Me.tamAddOrEditJobTrackingProfile.tblOvertimeTableAdapter = Nothing
        Me.tamAddOrEditJobTrackingProfile.tblPayTypeTableAdapter = Nothing
        Me.tamAddOrEditJobTrackingProfile.tblPersonTableAdapter = Nothing
        Me.tamAddOrEditJobTrackingProfile.tblProfileTableAdapter = Me.taTblProfile
        Me.tamAddOrEditJobTrackingProfile.tblPTOTableAdapter = Nothing
        Me.tamAddOrEditJobTrackingProfile.tblShiftTableAdapter = Nothing
        Me.tamAddOrEditJobTrackingProfile.tblSystemTableAdapter = Nothing
        Me.tamAddOrEditJobTrackingProfile.tblTotalsTableAdapter = Nothing
        Me.tamAddOrEditJobTrackingProfile.tblTransactionsTableAdapter = Nothing
        Me.tamAddOrEditJobTrackingProfile.tblVacationTableAdapter = Nothing
        Me.tamAddOrEditJobTrackingProfile.UpdateOrder = FenlaLor.DSSetupTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'lblPtrCompany
        '
        Me.lblPtrCompany.AutoSize = True
        Me.lblPtrCompany.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPtrCompany.Location = New System.Drawing.Point(25, 86)
        Me.lblPtrCompany.Name = "lblPtrCompany"
        Me.lblPtrCompany.Size = New System.Drawing.Size(57, 16)
        Me.lblPtrCompany.TabIndex = 147
        Me.lblPtrCompany.Text = "Company:"
        Me.lblPtrCompany.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboxPtrCompany
        '
        Me.cboxPtrCompany.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxPtrCompany.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboxPtrCompany.FormattingEnabled = True
        Me.cboxPtrCompany.Location = New System.Drawing.Point(41, 106)
        Me.cboxPtrCompany.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboxPtrCompany.Name = "cboxPtrCompany"
        Me.cboxPtrCompany.Size = New System.Drawing.Size(121, 24)
        Me.cboxPtrCompany.Sorted = True
        Me.cboxPtrCompany.TabIndex = 17
        '
        'lblPtrDepartment
        '
        Me.lblPtrDepartment.AutoSize = True
        Me.lblPtrDepartment.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPtrDepartment.Location = New System.Drawing.Point(28, 141)
        Me.lblPtrDepartment.Name = "lblPtrDepartment"
        Me.lblPtrDepartment.Size = New System.Drawing.Size(72, 16)
        Me.lblPtrDepartment.TabIndex = 149
        Me.lblPtrDepartment.Text = "Department:"
        Me.lblPtrDepartment.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboxPtrDepartment
        '
        Me.cboxPtrDepartment.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxPtrDepartment.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboxPtrDepartment.FormattingEnabled = True
        Me.cboxPtrDepartment.Location = New System.Drawing.Point(41, 161)
        Me.cboxPtrDepartment.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboxPtrDepartment.Name = "cboxPtrDepartment"
        Me.cboxPtrDepartment.Size = New System.Drawing.Size(121, 24)
        Me.cboxPtrDepartment.Sorted = True
        Me.cboxPtrDepartment.TabIndex = 18
        '
        'lblPtrLocation
        '
        Me.lblPtrLocation.AutoSize = True
        Me.lblPtrLocation.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPtrLocation.Location = New System.Drawing.Point(25, 31)
        Me.lblPtrLocation.Name = "lblPtrLocation"
        Me.lblPtrLocation.Size = New System.Drawing.Size(56, 16)
        Me.lblPtrLocation.TabIndex = 151
        Me.lblPtrLocation.Text = "Location:"
        Me.lblPtrLocation.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboxPtrLocation
        '
        Me.cboxPtrLocation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxPtrLocation.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboxPtrLocation.FormattingEnabled = True
        Me.cboxPtrLocation.Location = New System.Drawing.Point(41, 51)
        Me.cboxPtrLocation.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboxPtrLocation.Name = "cboxPtrLocation"
        Me.cboxPtrLocation.Size = New System.Drawing.Size(121, 24)
        Me.cboxPtrLocation.Sorted = True
        Me.cboxPtrLocation.TabIndex = 19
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
        'bsTblDepartment
        '
        Me.bsTblDepartment.DataMember = "tblDepartment"
        Me.bsTblDepartment.DataSource = Me.dsSetup
        '
        'taTblDepartment
        '
        Me.taTblDepartment.ClearBeforeFill = True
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
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.ProfileJob48by48
        Me.PictureBox1.Location = New System.Drawing.Point(17, 16)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(60, 56)
        Me.PictureBox1.TabIndex = 1001
        Me.PictureBox1.TabStop = False
        '
        'gboxID
        '
        Me.gboxID.Controls.Add(Me.cbUserIDEnable)
        Me.gboxID.Controls.Add(Me.gbUserID)
        Me.gboxID.Controls.Add(Me.txtIButton)
        Me.gboxID.Controls.Add(Me.lblIButton)
        Me.gboxID.Controls.Add(Me.txtAltID)
        Me.gboxID.Controls.Add(Me.lblAltID)
        Me.gboxID.Controls.Add(Me.txtQuickbooksID)
        Me.gboxID.Controls.Add(Me.lblQuickbooksID)
        Me.gboxID.Location = New System.Drawing.Point(125, 87)
        Me.gboxID.Name = "gboxID"
        Me.gboxID.Size = New System.Drawing.Size(213, 292)
        Me.gboxID.TabIndex = 1002
        Me.gboxID.TabStop = False
        Me.gboxID.Text = "Identification"
        '
        'lblStartDate
        '
        Me.lblStartDate.Image = My.Resources.Resources.Calendar_scheduleHS
        Me.lblStartDate.Location = New System.Drawing.Point(221, 409)
        Me.lblStartDate.Name = "lblStartDate"
        Me.lblStartDate.Size = New System.Drawing.Size(19, 21)
        Me.lblStartDate.TabIndex = 1003
        Me.lblStartDate.Tag = "0"
        '
        'lblEndDate
        '
        Me.lblEndDate.Image = My.Resources.Resources.Calendar_scheduleHS
        Me.lblEndDate.Location = New System.Drawing.Point(471, 409)
        Me.lblEndDate.Name = "lblEndDate"
        Me.lblEndDate.Size = New System.Drawing.Size(19, 24)
        Me.lblEndDate.TabIndex = 1004
        Me.lblEndDate.Tag = "1"
        '
        'gboxSetup
        '
        Me.gboxSetup.Controls.Add(Me.cboxPtrLocation)
        Me.gboxSetup.Controls.Add(Me.lblPtrLocation)
        Me.gboxSetup.Controls.Add(Me.lblPtrCompany)
        Me.gboxSetup.Controls.Add(Me.cboxPtrDepartment)
        Me.gboxSetup.Controls.Add(Me.cboxPtrCompany)
        Me.gboxSetup.Controls.Add(Me.lblPtrDepartment)
        Me.gboxSetup.Controls.Add(Me.lblPayRate)
        Me.gboxSetup.Controls.Add(Me.txtPayRate)
        Me.gboxSetup.Location = New System.Drawing.Point(367, 88)
        Me.gboxSetup.Name = "gboxSetup"
        Me.gboxSetup.Size = New System.Drawing.Size(198, 291)
        Me.gboxSetup.TabIndex = 1005
        Me.gboxSetup.TabStop = False
        Me.gboxSetup.Text = "Setup"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(648, 553)
        Me.ShapeContainer1.TabIndex = 1006
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 126
        Me.LineShape1.X2 = 624
        Me.LineShape1.Y1 = 73
        Me.LineShape1.Y2 = 73
        '
        'AddOrEditJobtaskingProfile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(648, 553)
        Me.Controls.Add(Me.gboxSetup)
        Me.Controls.Add(Me.lblEndDate)
        Me.Controls.Add(Me.lblStartDate)
        Me.Controls.Add(Me.gboxID)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblDateEndValue)
        Me.Controls.Add(Me.lblDateStartValue)
        Me.Controls.Add(Me.btnDeleteDateEnd)
        Me.Controls.Add(Me.btnDeleteDateStart)
        Me.Controls.Add(Me.lblDateEnd)
        Me.Controls.Add(Me.lblDateStart)
        Me.Controls.Add(Me.gbAutoLunch)
        Me.Controls.Add(Me.lblNameDisplayLabel2)
        Me.Controls.Add(Me.cbAutoLunchEnable)
        Me.Controls.Add(Me.lblNameDisplay)
        Me.Controls.Add(Me.txtNameDisplay)
        Me.Controls.Add(Me.cbActive)
        Me.Controls.Add(Me.lblNameLong)
        Me.Controls.Add(Me.txtNameLong)
        Me.Controls.Add(Me.btnQuitCancel)
        Me.Controls.Add(Me.btnQuitSave)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "AddOrEditJobtaskingProfile"
        Me.Text = "Add a Job Tasking Profile"
        Me.gbAutoLunch.ResumeLayout(False)
        CType(Me.numUDAutoLunchTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbUserID.ResumeLayout(False)
        Me.gbUserID.PerformLayout()
        CType(Me.bsTblProfile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsSetup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblCompany, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblDepartment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblLocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gboxID.ResumeLayout(False)
        Me.gboxID.PerformLayout()
        Me.gboxSetup.ResumeLayout(False)
        Me.gboxSetup.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnQuitCancel As System.Windows.Forms.Button
    Friend WithEvents btnQuitSave As System.Windows.Forms.Button
    Friend WithEvents cbActive As System.Windows.Forms.CheckBox
    Friend WithEvents lblNameLong As System.Windows.Forms.Label
    Friend WithEvents txtNameLong As System.Windows.Forms.TextBox
    Friend WithEvents gbAutoLunch As System.Windows.Forms.GroupBox
    Friend WithEvents numUDAutoLunchTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents gbUserID As System.Windows.Forms.GroupBox
    Friend WithEvents txtUserId As System.Windows.Forms.TextBox
    Friend WithEvents lblNameDisplayLabel2 As System.Windows.Forms.Label
    Friend WithEvents cbAutoLunchEnable As System.Windows.Forms.CheckBox
    Friend WithEvents lblIButton As System.Windows.Forms.Label
    Friend WithEvents txtIButton As System.Windows.Forms.TextBox
    Friend WithEvents cbUserIDEnable As System.Windows.Forms.CheckBox
    Friend WithEvents lblNameDisplay As System.Windows.Forms.Label
    Friend WithEvents txtNameDisplay As System.Windows.Forms.TextBox
    Friend WithEvents lblAltID As System.Windows.Forms.Label
    Friend WithEvents txtAltID As System.Windows.Forms.TextBox
    Friend WithEvents lblDateEndValue As System.Windows.Forms.Label
    Friend WithEvents lblDateStartValue As System.Windows.Forms.Label
    Friend WithEvents btnDeleteDateEnd As System.Windows.Forms.Button
    Friend WithEvents btnDeleteDateStart As System.Windows.Forms.Button
    Friend WithEvents lblQuickbooksID As System.Windows.Forms.Label
    Friend WithEvents txtQuickbooksID As System.Windows.Forms.TextBox
    Friend WithEvents lblPayRate As System.Windows.Forms.Label
    Friend WithEvents txtPayRate As System.Windows.Forms.TextBox
    Friend WithEvents lblDateEnd As System.Windows.Forms.Label
    Friend WithEvents lblDateStart As System.Windows.Forms.Label
    Friend WithEvents bsTblProfile As System.Windows.Forms.BindingSource
    Friend WithEvents dsSetup As FenlaLor.DSSetup
    Friend WithEvents taTblProfile As FenlaLor.DSSetupTableAdapters.tblProfileTableAdapter
    Friend WithEvents tamAddOrEditJobTrackingProfile As FenlaLor.DSSetupTableAdapters.TableAdapterManager
    Friend WithEvents lblPtrCompany As System.Windows.Forms.Label
    Friend WithEvents cboxPtrCompany As System.Windows.Forms.ComboBox
    Friend WithEvents lblPtrDepartment As System.Windows.Forms.Label
    Friend WithEvents cboxPtrDepartment As System.Windows.Forms.ComboBox
    Friend WithEvents lblPtrLocation As System.Windows.Forms.Label
    Friend WithEvents cboxPtrLocation As System.Windows.Forms.ComboBox
    Friend WithEvents bsTblCompany As System.Windows.Forms.BindingSource
    Friend WithEvents taTblCompany As FenlaLor.DSSetupTableAdapters.tblCompanyTableAdapter
    Friend WithEvents bsTblDepartment As System.Windows.Forms.BindingSource
    Friend WithEvents taTblDepartment As FenlaLor.DSSetupTableAdapters.tblDepartmentTableAdapter
    Friend WithEvents bsTblLocation As System.Windows.Forms.BindingSource
    Friend WithEvents taTblLocation As FenlaLor.DSSetupTableAdapters.tblLocationTableAdapter
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents gboxID As System.Windows.Forms.GroupBox
    Friend WithEvents lblStartDate As System.Windows.Forms.Label
    Friend WithEvents lblEndDate As System.Windows.Forms.Label
    Friend WithEvents gboxSetup As System.Windows.Forms.GroupBox
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
End Class
