<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddOrEditLockProfile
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
        Me.bsTblProfile = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsSetup = New FenlaLor.DSSetup()
        Me.tamAddOrEditLockProfile = New FenlaLor.DSSetupTableAdapters.TableAdapterManager()
        Me.taTblCompany = New FenlaLor.DSSetupTableAdapters.tblCompanyTableAdapter()
        Me.taTblDepartment = New FenlaLor.DSSetupTableAdapters.tblDepartmentTableAdapter()
        Me.taTblLocation = New FenlaLor.DSSetupTableAdapters.tblLocationTableAdapter()
        Me.taTblProfile = New FenlaLor.DSSetupTableAdapters.tblProfileTableAdapter()
        Me.bsTblCompany = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsTblDepartment = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsTblLocation = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblPtrLocation = New System.Windows.Forms.Label()
        Me.cboxPtrLocation = New System.Windows.Forms.ComboBox()
        Me.lblPtrDepartment = New System.Windows.Forms.Label()
        Me.cboxPtrDepartment = New System.Windows.Forms.ComboBox()
        Me.lblPtrCompany = New System.Windows.Forms.Label()
        Me.cboxPtrCompany = New System.Windows.Forms.ComboBox()
        Me.lblDateEndValue = New System.Windows.Forms.Label()
        Me.lblDateStartValue = New System.Windows.Forms.Label()
        Me.btnDeleteDateEnd = New System.Windows.Forms.Button()
        Me.btnDeleteDateStart = New System.Windows.Forms.Button()
        Me.lblDateEnd = New System.Windows.Forms.Label()
        Me.lblDateStart = New System.Windows.Forms.Label()
        Me.lblAltID = New System.Windows.Forms.Label()
        Me.txtAltID = New System.Windows.Forms.TextBox()
        Me.gbAutoLunch = New System.Windows.Forms.GroupBox()
        Me.lblMinutes = New System.Windows.Forms.Label()
        Me.numUDAutoLunchTime = New System.Windows.Forms.NumericUpDown()
        Me.lblNameDisplayLabel2 = New System.Windows.Forms.Label()
        Me.cbAutoLunchEnable = New System.Windows.Forms.CheckBox()
        Me.lblIButton = New System.Windows.Forms.Label()
        Me.txtIButton = New System.Windows.Forms.TextBox()
        Me.lblNameDisplay = New System.Windows.Forms.Label()
        Me.txtNameDisplay = New System.Windows.Forms.TextBox()
        Me.cbActive = New System.Windows.Forms.CheckBox()
        Me.lblNameLong = New System.Windows.Forms.Label()
        Me.txtNameLong = New System.Windows.Forms.TextBox()
        Me.btnQuitCancel = New System.Windows.Forms.Button()
        Me.btnQuitSave = New System.Windows.Forms.Button()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.txtTitle = New System.Windows.Forms.TextBox()
        Me.PicKeyProfile = New System.Windows.Forms.PictureBox()
        Me.lblStartDate = New System.Windows.Forms.Label()
        Me.lblEndDate = New System.Windows.Forms.Label()
        CType(Me.bsTblProfile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsSetup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblCompany, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblDepartment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbAutoLunch.SuspendLayout()
        CType(Me.numUDAutoLunchTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicKeyProfile, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'tamAddOrEditLockProfile
        '
        Me.tamAddOrEditLockProfile.BackupDataSetBeforeUpdate = False
        Me.tamAddOrEditLockProfile.tblAccessRightsCompanyTableAdapter = Nothing
        Me.tamAddOrEditLockProfile.tblAccessRightsDepartmentTableAdapter = Nothing
        Me.tamAddOrEditLockProfile.tblAccessRightsLocationTableAdapter = Nothing
        Me.tamAddOrEditLockProfile.tblAccessRightsShiftTableAdapter = Nothing
        Me.tamAddOrEditLockProfile.tblAccessUsersTableAdapter = Nothing
        Me.tamAddOrEditLockProfile.tblCompanyTableAdapter = Me.taTblCompany
        Me.tamAddOrEditLockProfile.tblDepartmentTableAdapter = Me.taTblDepartment
        Me.tamAddOrEditLockProfile.tblHolidaysTableAdapter = Nothing
        Me.tamAddOrEditLockProfile.tblJobTableAdapter = Nothing
        Me.tamAddOrEditLockProfile.tblJuryTableAdapter = Nothing
        Me.tamAddOrEditLockProfile.tblLocationTableAdapter = Me.taTblLocation
        Me.tamAddOrEditLockProfile.tblOvertimeTableAdapter = Nothing
        Me.tamAddOrEditLockProfile.tblPayTypeTableAdapter = Nothing
        Me.tamAddOrEditLockProfile.tblPersonTableAdapter = Nothing
        Me.tamAddOrEditLockProfile.tblProfileTableAdapter = Me.taTblProfile
        Me.tamAddOrEditLockProfile.tblPTOTableAdapter = Nothing
        Me.tamAddOrEditLockProfile.tblShiftTableAdapter = Nothing
        Me.tamAddOrEditLockProfile.tblSystemTableAdapter = Nothing
        Me.tamAddOrEditLockProfile.tblTotalsTableAdapter = Nothing
        Me.tamAddOrEditLockProfile.tblTransactionsTableAdapter = Nothing
        Me.tamAddOrEditLockProfile.tblVacationTableAdapter = Nothing
        Me.tamAddOrEditLockProfile.UpdateOrder = FenlaLor.DSSetupTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'taTblCompany
        '
        Me.taTblCompany.ClearBeforeFill = True
        '
        'taTblDepartment
        '
        Me.taTblDepartment.ClearBeforeFill = True
        '
        'taTblLocation
        '
        Me.taTblLocation.ClearBeforeFill = True
        '
        'taTblProfile
        '
        Me.taTblProfile.ClearBeforeFill = True
        '
        'bsTblCompany
        '
        Me.bsTblCompany.DataMember = "tblCompany"
        Me.bsTblCompany.DataSource = Me.dsSetup
        '
        'bsTblDepartment
        '
        Me.bsTblDepartment.DataMember = "tblDepartment"
        Me.bsTblDepartment.DataSource = Me.dsSetup
        '
        'bsTblLocation
        '
        Me.bsTblLocation.DataMember = "tblLocation"
        Me.bsTblLocation.DataSource = Me.dsSetup
        '
        'lblPtrLocation
        '
        Me.lblPtrLocation.AutoSize = True
        Me.lblPtrLocation.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPtrLocation.Location = New System.Drawing.Point(55, 184)
        Me.lblPtrLocation.Name = "lblPtrLocation"
        Me.lblPtrLocation.Size = New System.Drawing.Size(56, 16)
        Me.lblPtrLocation.TabIndex = 185
        Me.lblPtrLocation.Text = "Location:"
        Me.lblPtrLocation.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboxPtrLocation
        '
        Me.cboxPtrLocation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxPtrLocation.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboxPtrLocation.FormattingEnabled = True
        Me.cboxPtrLocation.Location = New System.Drawing.Point(120, 180)
        Me.cboxPtrLocation.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboxPtrLocation.Name = "cboxPtrLocation"
        Me.cboxPtrLocation.Size = New System.Drawing.Size(121, 24)
        Me.cboxPtrLocation.Sorted = True
        Me.cboxPtrLocation.TabIndex = 15
        '
        'lblPtrDepartment
        '
        Me.lblPtrDepartment.AutoSize = True
        Me.lblPtrDepartment.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPtrDepartment.Location = New System.Drawing.Point(39, 265)
        Me.lblPtrDepartment.Name = "lblPtrDepartment"
        Me.lblPtrDepartment.Size = New System.Drawing.Size(72, 16)
        Me.lblPtrDepartment.TabIndex = 183
        Me.lblPtrDepartment.Text = "Department:"
        Me.lblPtrDepartment.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboxPtrDepartment
        '
        Me.cboxPtrDepartment.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxPtrDepartment.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboxPtrDepartment.FormattingEnabled = True
        Me.cboxPtrDepartment.Location = New System.Drawing.Point(120, 264)
        Me.cboxPtrDepartment.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboxPtrDepartment.Name = "cboxPtrDepartment"
        Me.cboxPtrDepartment.Size = New System.Drawing.Size(121, 24)
        Me.cboxPtrDepartment.Sorted = True
        Me.cboxPtrDepartment.TabIndex = 14
        '
        'lblPtrCompany
        '
        Me.lblPtrCompany.AutoSize = True
        Me.lblPtrCompany.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPtrCompany.Location = New System.Drawing.Point(54, 225)
        Me.lblPtrCompany.Name = "lblPtrCompany"
        Me.lblPtrCompany.Size = New System.Drawing.Size(57, 16)
        Me.lblPtrCompany.TabIndex = 181
        Me.lblPtrCompany.Text = "Company:"
        Me.lblPtrCompany.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboxPtrCompany
        '
        Me.cboxPtrCompany.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxPtrCompany.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboxPtrCompany.FormattingEnabled = True
        Me.cboxPtrCompany.Location = New System.Drawing.Point(120, 222)
        Me.cboxPtrCompany.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboxPtrCompany.Name = "cboxPtrCompany"
        Me.cboxPtrCompany.Size = New System.Drawing.Size(121, 24)
        Me.cboxPtrCompany.Sorted = True
        Me.cboxPtrCompany.TabIndex = 13
        '
        'lblDateEndValue
        '
        Me.lblDateEndValue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDateEndValue.Location = New System.Drawing.Point(398, 310)
        Me.lblDateEndValue.Name = "lblDateEndValue"
        Me.lblDateEndValue.Size = New System.Drawing.Size(78, 22)
        Me.lblDateEndValue.TabIndex = 180
        Me.lblDateEndValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDateStartValue
        '
        Me.lblDateStartValue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDateStartValue.Location = New System.Drawing.Point(122, 312)
        Me.lblDateStartValue.Name = "lblDateStartValue"
        Me.lblDateStartValue.Size = New System.Drawing.Size(78, 20)
        Me.lblDateStartValue.TabIndex = 179
        Me.lblDateStartValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnDeleteDateEnd
        '
        Me.btnDeleteDateEnd.Font = New System.Drawing.Font("Trebuchet MS", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteDateEnd.Location = New System.Drawing.Point(498, 311)
        Me.btnDeleteDateEnd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnDeleteDateEnd.Name = "btnDeleteDateEnd"
        Me.btnDeleteDateEnd.Size = New System.Drawing.Size(49, 20)
        Me.btnDeleteDateEnd.TabIndex = 12
        Me.btnDeleteDateEnd.Tag = "1"
        Me.btnDeleteDateEnd.Text = "Clear"
        Me.btnDeleteDateEnd.UseVisualStyleBackColor = True
        Me.btnDeleteDateEnd.Visible = False
        '
        'btnDeleteDateStart
        '
        Me.btnDeleteDateStart.Font = New System.Drawing.Font("Trebuchet MS", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteDateStart.Location = New System.Drawing.Point(230, 313)
        Me.btnDeleteDateStart.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnDeleteDateStart.Name = "btnDeleteDateStart"
        Me.btnDeleteDateStart.Size = New System.Drawing.Size(49, 20)
        Me.btnDeleteDateStart.TabIndex = 10
        Me.btnDeleteDateStart.Tag = "0"
        Me.btnDeleteDateStart.Text = "Clear"
        Me.btnDeleteDateStart.UseVisualStyleBackColor = True
        Me.btnDeleteDateStart.Visible = False
        '
        'lblDateEnd
        '
        Me.lblDateEnd.AutoSize = True
        Me.lblDateEnd.Location = New System.Drawing.Point(335, 313)
        Me.lblDateEnd.Name = "lblDateEnd"
        Me.lblDateEnd.Size = New System.Drawing.Size(57, 16)
        Me.lblDateEnd.TabIndex = 170
        Me.lblDateEnd.Text = "Date End:"
        '
        'lblDateStart
        '
        Me.lblDateStart.AutoSize = True
        Me.lblDateStart.Location = New System.Drawing.Point(39, 317)
        Me.lblDateStart.Name = "lblDateStart"
        Me.lblDateStart.Size = New System.Drawing.Size(65, 16)
        Me.lblDateStart.TabIndex = 169
        Me.lblDateStart.Text = "Date Start:"
        '
        'lblAltID
        '
        Me.lblAltID.AutoSize = True
        Me.lblAltID.Location = New System.Drawing.Point(310, 229)
        Me.lblAltID.Name = "lblAltID"
        Me.lblAltID.Size = New System.Drawing.Size(82, 16)
        Me.lblAltID.TabIndex = 167
        Me.lblAltID.Text = "Alternative ID:"
        '
        'txtAltID
        '
        Me.txtAltID.Location = New System.Drawing.Point(394, 225)
        Me.txtAltID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtAltID.Name = "txtAltID"
        Me.txtAltID.MaxLength = 255
        Me.txtAltID.Size = New System.Drawing.Size(153, 20)
        Me.txtAltID.TabIndex = 4
        '
        'gbAutoLunch
        '
        Me.gbAutoLunch.Controls.Add(Me.lblMinutes)
        Me.gbAutoLunch.Controls.Add(Me.numUDAutoLunchTime)
        Me.gbAutoLunch.Location = New System.Drawing.Point(137, 385)
        Me.gbAutoLunch.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gbAutoLunch.Name = "gbAutoLunch"
        Me.gbAutoLunch.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gbAutoLunch.Size = New System.Drawing.Size(172, 54)
        Me.gbAutoLunch.TabIndex = 7
        Me.gbAutoLunch.TabStop = False
        Me.gbAutoLunch.Text = "Auto Lunch Time"
        '
        'lblMinutes
        '
        Me.lblMinutes.AutoSize = True
        Me.lblMinutes.Location = New System.Drawing.Point(95, 23)
        Me.lblMinutes.Name = "lblMinutes"
        Me.lblMinutes.Size = New System.Drawing.Size(47, 16)
        Me.lblMinutes.TabIndex = 170
        Me.lblMinutes.Text = "minutes"
        '
        'numUDAutoLunchTime
        '
        Me.numUDAutoLunchTime.Enabled = False
        Me.numUDAutoLunchTime.Location = New System.Drawing.Point(34, 21)
        Me.numUDAutoLunchTime.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.numUDAutoLunchTime.Name = "numUDAutoLunchTime"
        Me.numUDAutoLunchTime.Size = New System.Drawing.Size(55, 20)
        Me.numUDAutoLunchTime.TabIndex = 8
        '
        'lblNameDisplayLabel2
        '
        Me.lblNameDisplayLabel2.AutoSize = True
        Me.lblNameDisplayLabel2.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNameDisplayLabel2.Location = New System.Drawing.Point(236, 132)
        Me.lblNameDisplayLabel2.Name = "lblNameDisplayLabel2"
        Me.lblNameDisplayLabel2.Size = New System.Drawing.Size(78, 16)
        Me.lblNameDisplayLabel2.TabIndex = 164
        Me.lblNameDisplayLabel2.Text = "(15 Char Max)"
        '
        'cbAutoLunchEnable
        '
        Me.cbAutoLunchEnable.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAutoLunchEnable.Location = New System.Drawing.Point(116, 356)
        Me.cbAutoLunchEnable.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbAutoLunchEnable.Name = "cbAutoLunchEnable"
        Me.cbAutoLunchEnable.Size = New System.Drawing.Size(125, 30)
        Me.cbAutoLunchEnable.TabIndex = 6
        Me.cbAutoLunchEnable.TabStop = False
        Me.cbAutoLunchEnable.Text = "Enable Auto Lunch"
        Me.cbAutoLunchEnable.UseVisualStyleBackColor = True
        '
        'lblIButton
        '
        Me.lblIButton.AutoSize = True
        Me.lblIButton.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIButton.Location = New System.Drawing.Point(343, 183)
        Me.lblIButton.Name = "lblIButton"
        Me.lblIButton.Size = New System.Drawing.Size(49, 16)
        Me.lblIButton.TabIndex = 161
        Me.lblIButton.Text = "iButton:"
        '
        'txtIButton
        '
        Me.txtIButton.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIButton.Location = New System.Drawing.Point(394, 180)
        Me.txtIButton.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtIButton.Name = "txtIButton"
        Me.txtIButton.MaxLength = 255
        Me.txtIButton.Size = New System.Drawing.Size(143, 20)
        Me.txtIButton.TabIndex = 2
        '
        'lblNameDisplay
        '
        Me.lblNameDisplay.AutoSize = True
        Me.lblNameDisplay.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNameDisplay.Location = New System.Drawing.Point(39, 129)
        Me.lblNameDisplay.Name = "lblNameDisplay"
        Me.lblNameDisplay.Size = New System.Drawing.Size(77, 16)
        Me.lblNameDisplay.TabIndex = 158
        Me.lblNameDisplay.Text = "Name Display:"
        Me.lblNameDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtNameDisplay
        '
        Me.txtNameDisplay.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNameDisplay.Location = New System.Drawing.Point(122, 130)
        Me.txtNameDisplay.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNameDisplay.Name = "txtNameDisplay"
        Me.txtNameDisplay.MaxLength = 255
        Me.txtNameDisplay.Size = New System.Drawing.Size(108, 20)
        Me.txtNameDisplay.TabIndex = 3
        '
        'cbActive
        '
        Me.cbActive.Checked = True
        Me.cbActive.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbActive.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbActive.Location = New System.Drawing.Point(377, 46)
        Me.cbActive.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbActive.Name = "cbActive"
        Me.cbActive.Size = New System.Drawing.Size(75, 30)
        Me.cbActive.TabIndex = 1
        Me.cbActive.TabStop = False
        Me.cbActive.Text = "Active"
        Me.cbActive.UseVisualStyleBackColor = True
        '
        'lblNameLong
        '
        Me.lblNameLong.AutoSize = True
        Me.lblNameLong.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNameLong.Location = New System.Drawing.Point(103, 33)
        Me.lblNameLong.Name = "lblNameLong"
        Me.lblNameLong.Size = New System.Drawing.Size(74, 16)
        Me.lblNameLong.TabIndex = 155
        Me.lblNameLong.Text = "Profile Name:"
        Me.lblNameLong.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtNameLong
        '
        Me.txtNameLong.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNameLong.Location = New System.Drawing.Point(122, 56)
        Me.txtNameLong.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNameLong.Name = "txtNameLong"
        Me.txtNameLong.MaxLength = 255
        Me.txtNameLong.Size = New System.Drawing.Size(182, 20)
        Me.txtNameLong.TabIndex = 0
        '
        'btnQuitCancel
        '
        Me.btnQuitCancel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnQuitCancel.CausesValidation = False
        Me.btnQuitCancel.Location = New System.Drawing.Point(462, 402)
        Me.btnQuitCancel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnQuitCancel.Name = "btnQuitCancel"
        Me.btnQuitCancel.Size = New System.Drawing.Size(75, 28)
        Me.btnQuitCancel.TabIndex = 999
        Me.btnQuitCancel.Text = "Cancel"
        Me.btnQuitCancel.UseVisualStyleBackColor = True
        '
        'btnQuitSave
        '
        Me.btnQuitSave.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnQuitSave.Location = New System.Drawing.Point(357, 402)
        Me.btnQuitSave.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnQuitSave.Name = "btnQuitSave"
        Me.btnQuitSave.Size = New System.Drawing.Size(78, 28)
        Me.btnQuitSave.TabIndex = 1000
        Me.btnQuitSave.Text = "Close"
        Me.btnQuitSave.UseVisualStyleBackColor = True
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Location = New System.Drawing.Point(358, 133)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(34, 16)
        Me.lblTitle.TabIndex = 187
        Me.lblTitle.Text = "Title:"
        '
        'txtTitle
        '
        Me.txtTitle.Location = New System.Drawing.Point(394, 129)
        Me.txtTitle.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.MaxLength = 255
        Me.txtTitle.Size = New System.Drawing.Size(100, 20)
        Me.txtTitle.TabIndex = 5
        '
        'PicKeyProfile
        '
        Me.PicKeyProfile.Image = My.Resources.Resources.ProfileKey48by48
        Me.PicKeyProfile.Location = New System.Drawing.Point(25, 16)
        Me.PicKeyProfile.Name = "PicKeyProfile"
        Me.PicKeyProfile.Size = New System.Drawing.Size(57, 60)
        Me.PicKeyProfile.TabIndex = 1001
        Me.PicKeyProfile.TabStop = False
        '
        'lblStartDate
        '
        Me.lblStartDate.Image = My.Resources.Resources.Calendar_scheduleHS
        Me.lblStartDate.Location = New System.Drawing.Point(205, 314)
        Me.lblStartDate.Name = "lblStartDate"
        Me.lblStartDate.Size = New System.Drawing.Size(19, 21)
        Me.lblStartDate.TabIndex = 1005
        Me.lblStartDate.Tag = "0"
        '
        'lblEndDate
        '
        Me.lblEndDate.Image = My.Resources.Resources.Calendar_scheduleHS
        Me.lblEndDate.Location = New System.Drawing.Point(475, 311)
        Me.lblEndDate.Name = "lblEndDate"
        Me.lblEndDate.Size = New System.Drawing.Size(19, 21)
        Me.lblEndDate.TabIndex = 1006
        Me.lblEndDate.Tag = "1"
        '
        'AddOrEditLockProfile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(577, 463)
        Me.Controls.Add(Me.lblEndDate)
        Me.Controls.Add(Me.lblStartDate)
        Me.Controls.Add(Me.PicKeyProfile)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.txtTitle)
        Me.Controls.Add(Me.lblPtrLocation)
        Me.Controls.Add(Me.cboxPtrLocation)
        Me.Controls.Add(Me.lblPtrDepartment)
        Me.Controls.Add(Me.cboxPtrDepartment)
        Me.Controls.Add(Me.lblPtrCompany)
        Me.Controls.Add(Me.cboxPtrCompany)
        Me.Controls.Add(Me.lblDateEndValue)
        Me.Controls.Add(Me.lblDateStartValue)
        Me.Controls.Add(Me.btnDeleteDateEnd)
        Me.Controls.Add(Me.btnDeleteDateStart)
        Me.Controls.Add(Me.lblDateEnd)
        Me.Controls.Add(Me.lblDateStart)
        Me.Controls.Add(Me.lblAltID)
        Me.Controls.Add(Me.txtAltID)
        Me.Controls.Add(Me.gbAutoLunch)
        Me.Controls.Add(Me.lblNameDisplayLabel2)
        Me.Controls.Add(Me.cbAutoLunchEnable)
        Me.Controls.Add(Me.lblIButton)
        Me.Controls.Add(Me.txtIButton)
        Me.Controls.Add(Me.lblNameDisplay)
        Me.Controls.Add(Me.txtNameDisplay)
        Me.Controls.Add(Me.cbActive)
        Me.Controls.Add(Me.lblNameLong)
        Me.Controls.Add(Me.txtNameLong)
        Me.Controls.Add(Me.btnQuitCancel)
        Me.Controls.Add(Me.btnQuitSave)
        Me.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "AddOrEditLockProfile"
        Me.Text = "Add a Lock Profile"
        CType(Me.bsTblProfile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsSetup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblCompany, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblDepartment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblLocation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbAutoLunch.ResumeLayout(False)
        Me.gbAutoLunch.PerformLayout()
        CType(Me.numUDAutoLunchTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicKeyProfile, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bsTblProfile As System.Windows.Forms.BindingSource
    Friend WithEvents dsSetup As FenlaLor.DSSetup
    Friend WithEvents tamAddOrEditLockProfile As FenlaLor.DSSetupTableAdapters.TableAdapterManager
    Friend WithEvents taTblProfile As FenlaLor.DSSetupTableAdapters.tblProfileTableAdapter
    Friend WithEvents bsTblCompany As System.Windows.Forms.BindingSource
    Friend WithEvents taTblCompany As FenlaLor.DSSetupTableAdapters.tblCompanyTableAdapter
    Friend WithEvents bsTblDepartment As System.Windows.Forms.BindingSource
    Friend WithEvents taTblDepartment As FenlaLor.DSSetupTableAdapters.tblDepartmentTableAdapter
    Friend WithEvents taTblLocation As FenlaLor.DSSetupTableAdapters.tblLocationTableAdapter
    Friend WithEvents bsTblLocation As System.Windows.Forms.BindingSource
    Friend WithEvents lblPtrLocation As System.Windows.Forms.Label
    Friend WithEvents cboxPtrLocation As System.Windows.Forms.ComboBox
    Friend WithEvents lblPtrDepartment As System.Windows.Forms.Label
    Friend WithEvents cboxPtrDepartment As System.Windows.Forms.ComboBox
    Friend WithEvents lblPtrCompany As System.Windows.Forms.Label
    Friend WithEvents cboxPtrCompany As System.Windows.Forms.ComboBox
    Friend WithEvents lblDateEndValue As System.Windows.Forms.Label
    Friend WithEvents lblDateStartValue As System.Windows.Forms.Label
    Friend WithEvents btnDeleteDateEnd As System.Windows.Forms.Button
    Friend WithEvents btnDeleteDateStart As System.Windows.Forms.Button
    Friend WithEvents lblDateEnd As System.Windows.Forms.Label
    Friend WithEvents lblDateStart As System.Windows.Forms.Label
    Friend WithEvents lblAltID As System.Windows.Forms.Label
    Friend WithEvents txtAltID As System.Windows.Forms.TextBox
    Friend WithEvents gbAutoLunch As System.Windows.Forms.GroupBox
    Friend WithEvents numUDAutoLunchTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblNameDisplayLabel2 As System.Windows.Forms.Label
    Friend WithEvents cbAutoLunchEnable As System.Windows.Forms.CheckBox
    Friend WithEvents lblIButton As System.Windows.Forms.Label
    Friend WithEvents txtIButton As System.Windows.Forms.TextBox
    Friend WithEvents lblNameDisplay As System.Windows.Forms.Label
    Friend WithEvents txtNameDisplay As System.Windows.Forms.TextBox
    Friend WithEvents cbActive As System.Windows.Forms.CheckBox
    Friend WithEvents lblNameLong As System.Windows.Forms.Label
    Friend WithEvents txtNameLong As System.Windows.Forms.TextBox
    Friend WithEvents btnQuitCancel As System.Windows.Forms.Button
    Friend WithEvents btnQuitSave As System.Windows.Forms.Button
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents txtTitle As System.Windows.Forms.TextBox
    Friend WithEvents PicKeyProfile As System.Windows.Forms.PictureBox
    Friend WithEvents lblStartDate As System.Windows.Forms.Label
    Friend WithEvents lblEndDate As System.Windows.Forms.Label
    Friend WithEvents lblMinutes As System.Windows.Forms.Label
End Class
