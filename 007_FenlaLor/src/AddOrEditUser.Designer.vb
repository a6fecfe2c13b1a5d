<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddOrEditUser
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddOrEditUser))
        Me.gbLogin = New System.Windows.Forms.GroupBox()
        Me.lblPassword = New System.Windows.Forms.Label()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.lblLoginName = New System.Windows.Forms.Label()
        Me.txtLoginName = New System.Windows.Forms.TextBox()
        Me.cbHardwareAccess = New System.Windows.Forms.CheckBox()
        Me.rbShift = New System.Windows.Forms.RadioButton()
        Me.rbDepartment = New System.Windows.Forms.RadioButton()
        Me.gbSelectAccess = New System.Windows.Forms.GroupBox()
        Me.cboxReadOnly = New System.Windows.Forms.CheckBox()
        Me.dgvRights = New System.Windows.Forms.DataGridView()
        Me.colSelect = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colEdit = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colView = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colIdx = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.rbLocation = New System.Windows.Forms.RadioButton()
        Me.rbCompany = New System.Windows.Forms.RadioButton()
        Me.lblFullRights = New System.Windows.Forms.Label()
        Me.lblNameLast = New System.Windows.Forms.Label()
        Me.lblNameFirst = New System.Windows.Forms.Label()
        Me.cbAdministrativeRights = New System.Windows.Forms.CheckBox()
        Me.txtNameLast = New System.Windows.Forms.TextBox()
        Me.gbUserInfo = New System.Windows.Forms.GroupBox()
        Me.txtNameFirst = New System.Windows.Forms.TextBox()
        Me.btnQuitCancel = New System.Windows.Forms.Button()
        Me.btnQuitSave = New System.Windows.Forms.Button()
        Me.dsSetup = New FenlaLor.DSSetup()
        Me.bsTblAccessRightsShift = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsTblAccessRightsDepartment = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsTblAccessRightsLocation = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsTblAccessRightsCompany = New System.Windows.Forms.BindingSource(Me.components)
        Me.taTblCompany = New FenlaLor.DSSetupTableAdapters.tblCompanyTableAdapter()
        Me.taTblLocation = New FenlaLor.DSSetupTableAdapters.tblLocationTableAdapter()
        Me.taTblDepartment = New FenlaLor.DSSetupTableAdapters.tblDepartmentTableAdapter()
        Me.taTblAccessRightsCompany = New FenlaLor.DSSetupTableAdapters.tblAccessRightsCompanyTableAdapter()
        Me.taTblAccessRightsShift = New FenlaLor.DSSetupTableAdapters.tblAccessRightsShiftTableAdapter()
        Me.taTblAccessRightsDepartment = New FenlaLor.DSSetupTableAdapters.tblAccessRightsDepartmentTableAdapter()
        Me.taTblAccessRightsLocation = New FenlaLor.DSSetupTableAdapters.tblAccessRightsLocationTableAdapter()
        Me.tamAddOrEditUser = New FenlaLor.DSSetupTableAdapters.TableAdapterManager()
        Me.taTblAccessUsers = New FenlaLor.DSSetupTableAdapters.tblAccessUsersTableAdapter()
        Me.bsTblAccessUsers = New System.Windows.Forms.BindingSource(Me.components)
        Me.taTblShift = New FenlaLor.DSSetupTableAdapters.tblShiftTableAdapter()
        Me.gbLogin.SuspendLayout()
        Me.gbSelectAccess.SuspendLayout()
        CType(Me.dgvRights, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbUserInfo.SuspendLayout()
        CType(Me.dsSetup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblAccessRightsShift, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblAccessRightsDepartment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblAccessRightsLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblAccessRightsCompany, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblAccessUsers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gbLogin
        '
        Me.gbLogin.Controls.Add(Me.lblPassword)
        Me.gbLogin.Controls.Add(Me.txtPassword)
        Me.gbLogin.Controls.Add(Me.lblLoginName)
        Me.gbLogin.Controls.Add(Me.txtLoginName)
        resources.ApplyResources(Me.gbLogin, "gbLogin")
        Me.gbLogin.Name = "gbLogin"
        Me.gbLogin.TabStop = False
        '
        'lblPassword
        '
        resources.ApplyResources(Me.lblPassword, "lblPassword")
        Me.lblPassword.Name = "lblPassword"
        '
        'txtPassword
        '
        resources.ApplyResources(Me.txtPassword, "txtPassword")
        Me.txtPassword.Name = "txtPassword"
        '
        'lblLoginName
        '
        resources.ApplyResources(Me.lblLoginName, "lblLoginName")
        Me.lblLoginName.Name = "lblLoginName"
        '
        'txtLoginName
        '
        resources.ApplyResources(Me.txtLoginName, "txtLoginName")
        Me.txtLoginName.Name = "txtLoginName"
        '
        'cbHardwareAccess
        '
        resources.ApplyResources(Me.cbHardwareAccess, "cbHardwareAccess")
        Me.cbHardwareAccess.Name = "cbHardwareAccess"
        Me.cbHardwareAccess.TabStop = False
        Me.cbHardwareAccess.UseVisualStyleBackColor = True
        '
        'rbShift
        '
        resources.ApplyResources(Me.rbShift, "rbShift")
        Me.rbShift.Name = "rbShift"
        Me.rbShift.UseVisualStyleBackColor = True
        '
        'rbDepartment
        '
        resources.ApplyResources(Me.rbDepartment, "rbDepartment")
        Me.rbDepartment.Name = "rbDepartment"
        Me.rbDepartment.UseVisualStyleBackColor = True
        '
        'gbSelectAccess
        '
        Me.gbSelectAccess.Controls.Add(Me.cboxReadOnly)
        Me.gbSelectAccess.Controls.Add(Me.cbHardwareAccess)
        Me.gbSelectAccess.Controls.Add(Me.dgvRights)
        Me.gbSelectAccess.Controls.Add(Me.rbShift)
        Me.gbSelectAccess.Controls.Add(Me.rbDepartment)
        Me.gbSelectAccess.Controls.Add(Me.rbLocation)
        Me.gbSelectAccess.Controls.Add(Me.rbCompany)
        Me.gbSelectAccess.Controls.Add(Me.lblFullRights)
        resources.ApplyResources(Me.gbSelectAccess, "gbSelectAccess")
        Me.gbSelectAccess.Name = "gbSelectAccess"
        Me.gbSelectAccess.TabStop = False
        '
        'cboxReadOnly
        '
        resources.ApplyResources(Me.cboxReadOnly, "cboxReadOnly")
        Me.cboxReadOnly.Name = "cboxReadOnly"
        Me.cboxReadOnly.TabStop = False
        Me.cboxReadOnly.UseVisualStyleBackColor = True
        '
        'dgvRights
        '
        Me.dgvRights.AllowUserToAddRows = False
        Me.dgvRights.AllowUserToDeleteRows = False
        Me.dgvRights.AllowUserToResizeRows = False
        Me.dgvRights.BackgroundColor = System.Drawing.SystemColors.Control
        Me.dgvRights.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvRights.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvRights.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colSelect, Me.colName, Me.colEdit, Me.colView, Me.colIdx})
        resources.ApplyResources(Me.dgvRights, "dgvRights")
        Me.dgvRights.Name = "dgvRights"
        Me.dgvRights.RowHeadersVisible = False
        Me.dgvRights.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'colSelect
        '
        resources.ApplyResources(Me.colSelect, "colSelect")
        Me.colSelect.Name = "ColSelect"
        Me.colSelect.ReadOnly = True
        '
        'colName
        '
        resources.ApplyResources(Me.colName, "colName")
        Me.colName.Name = "colName"
        Me.colName.ReadOnly = True
        '
        'colEdit
        '
        resources.ApplyResources(Me.colEdit, "colEdit")
        Me.colEdit.Name = "ColEdit"
        Me.colEdit.ReadOnly = True
        '
        'colView
        '
        Me.colView.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        resources.ApplyResources(Me.colView, "colView")
        Me.colView.Name = "ColView"
        Me.colView.ReadOnly = True
        '
        'colIdx
        '
        resources.ApplyResources(Me.colIdx, "colIdx")
        Me.colIdx.Name = "ColIdx"
        Me.colIdx.ReadOnly = True
        '
        'rbLocation
        '
        resources.ApplyResources(Me.rbLocation, "rbLocation")
        Me.rbLocation.Name = "rbLocation"
        Me.rbLocation.UseVisualStyleBackColor = True
        '
        'rbCompany
        '
        resources.ApplyResources(Me.rbCompany, "rbCompany")
        Me.rbCompany.Name = "rbCompany"
        Me.rbCompany.UseVisualStyleBackColor = True
        '
        'lblFullRights
        '
        resources.ApplyResources(Me.lblFullRights, "lblFullRights")
        Me.lblFullRights.Name = "lblFullRights"
        '
        'lblNameLast
        '
        resources.ApplyResources(Me.lblNameLast, "lblNameLast")
        Me.lblNameLast.Name = "lblNameLast"
        '
        'lblNameFirst
        '
        resources.ApplyResources(Me.lblNameFirst, "lblNameFirst")
        Me.lblNameFirst.Name = "lblNameFirst"
        '
        'cbAdministrativeRights
        '
        resources.ApplyResources(Me.cbAdministrativeRights, "cbAdministrativeRights")
        Me.cbAdministrativeRights.Name = "cbAdministrativeRights"
        Me.cbAdministrativeRights.TabStop = False
        Me.cbAdministrativeRights.UseVisualStyleBackColor = True
        '
        'txtNameLast
        '
        resources.ApplyResources(Me.txtNameLast, "txtNameLast")
        Me.txtNameLast.Name = "txtNameLast"
        '
        'gbUserInfo
        '
        Me.gbUserInfo.Controls.Add(Me.lblNameLast)
        Me.gbUserInfo.Controls.Add(Me.lblNameFirst)
        Me.gbUserInfo.Controls.Add(Me.txtNameFirst)
        Me.gbUserInfo.Controls.Add(Me.txtNameLast)
        resources.ApplyResources(Me.gbUserInfo, "gbUserInfo")
        Me.gbUserInfo.Name = "gbUserInfo"
        Me.gbUserInfo.TabStop = False
        '
        'txtNameFirst
        '
        resources.ApplyResources(Me.txtNameFirst, "txtNameFirst")
        Me.txtNameFirst.Name = "txtNameFirst"
        '
        'btnQuitCancel
        '
        Me.btnQuitCancel.CausesValidation = False
        resources.ApplyResources(Me.btnQuitCancel, "btnQuitCancel")
        Me.btnQuitCancel.Name = "btnQuitCancel"
        Me.btnQuitCancel.UseVisualStyleBackColor = True
        '
        'btnQuitSave
        '
        resources.ApplyResources(Me.btnQuitSave, "btnQuitSave")
        Me.btnQuitSave.Name = "btnQuitSave"
        Me.btnQuitSave.UseVisualStyleBackColor = True
        '
        'dsSetup
        '
        Me.dsSetup.DataSetName = "DSSetup"
        Me.dsSetup.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'bsTblAccessRightsShift
        '
        Me.bsTblAccessRightsShift.DataMember = "tblAccessRightsShift"
        Me.bsTblAccessRightsShift.DataSource = Me.dsSetup
        '
        'bsTblAccessRightsDepartment
        '
        Me.bsTblAccessRightsDepartment.DataMember = "tblAccessRightsDepartment"
        Me.bsTblAccessRightsDepartment.DataSource = Me.dsSetup
        '
        'bsTblAccessRightsLocation
        '
        Me.bsTblAccessRightsLocation.DataMember = "tblAccessRightsLocation"
        Me.bsTblAccessRightsLocation.DataSource = Me.dsSetup
        '
        'bsTblAccessRightsCompany
        '
        Me.bsTblAccessRightsCompany.DataMember = "tblAccessRightsCompany"
        Me.bsTblAccessRightsCompany.DataSource = Me.dsSetup
        '
        'taTblCompany
        '
        Me.taTblCompany.ClearBeforeFill = True
        '
        'taTblLocation
        '
        Me.taTblLocation.ClearBeforeFill = True
        '
        'taTblDepartment
        '
        Me.taTblDepartment.ClearBeforeFill = True
        '
        'taTblAccessRightsCompany
        '
        Me.taTblAccessRightsCompany.ClearBeforeFill = True
        '
        'taTblAccessRightsShift
        '
        Me.taTblAccessRightsShift.ClearBeforeFill = True
        '
        'taTblAccessRightsDepartment
        '
        Me.taTblAccessRightsDepartment.ClearBeforeFill = True
        '
        'taTblAccessRightsLocation
        '
        Me.taTblAccessRightsLocation.ClearBeforeFill = True
        '
        'tamAddOrEditUser
        '
        Me.tamAddOrEditUser.BackupDataSetBeforeUpdate = False
        Me.tamAddOrEditUser.tblAccessRightsCompanyTableAdapter = Me.taTblAccessRightsCompany
        Me.tamAddOrEditUser.tblAccessRightsDepartmentTableAdapter = Me.taTblAccessRightsDepartment
        Me.tamAddOrEditUser.tblAccessRightsLocationTableAdapter = Me.taTblAccessRightsLocation
        Me.tamAddOrEditUser.tblAccessRightsShiftTableAdapter = Me.taTblAccessRightsShift
        Me.tamAddOrEditUser.tblAccessUsersTableAdapter = Me.taTblAccessUsers
        Me.tamAddOrEditUser.tblCompanyTableAdapter = Nothing
        Me.tamAddOrEditUser.tblDayPartsTableAdapter = Nothing
        Me.tamAddOrEditUser.tblDepartmentTableAdapter = Nothing
        Me.tamAddOrEditUser.tblHolidaysTableAdapter = Nothing
        Me.tamAddOrEditUser.tblJobTableAdapter = Nothing
        Me.tamAddOrEditUser.tblJuryTableAdapter = Nothing
        Me.tamAddOrEditUser.tblLocationTableAdapter = Nothing
        Me.tamAddOrEditUser.tblOvertimeTableAdapter = Nothing
        Me.tamAddOrEditUser.tblPayTypeTableAdapter = Nothing
        Me.tamAddOrEditUser.tblPersonTableAdapter = Nothing
        Me.tamAddOrEditUser.tblProfileTableAdapter = Nothing
        Me.tamAddOrEditUser.tblPTOTableAdapter = Nothing
        Me.tamAddOrEditUser.tblShiftTableAdapter = Nothing
        Me.tamAddOrEditUser.tblSystemTableAdapter = Nothing
        Me.tamAddOrEditUser.tblTotalsTableAdapter = Nothing
        Me.tamAddOrEditUser.tblTransactionsTableAdapter = Nothing
        Me.tamAddOrEditUser.tblVacationTableAdapter = Nothing
        Me.tamAddOrEditUser.tblWarningsTableAdapter = Nothing
        Me.tamAddOrEditUser.UpdateOrder = FenlaLor.DSSetupTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'taTblAccessUsers
        '
        Me.taTblAccessUsers.ClearBeforeFill = True
        '
        'bsTblAccessUsers
        '
        Me.bsTblAccessUsers.DataMember = "tblAccessUsers"
        Me.bsTblAccessUsers.DataSource = Me.dsSetup
        '
        'taTblShift
        '
        Me.taTblShift.ClearBeforeFill = True
        '
        'AddOrEditUser
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.btnQuitCancel)
        Me.Controls.Add(Me.btnQuitSave)
        Me.Controls.Add(Me.gbLogin)
        Me.Controls.Add(Me.cbAdministrativeRights)
        Me.Controls.Add(Me.gbUserInfo)
        Me.Controls.Add(Me.gbSelectAccess)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "AddOrEditUser"
        Me.gbLogin.ResumeLayout(False)
        Me.gbLogin.PerformLayout()
        Me.gbSelectAccess.ResumeLayout(False)
        Me.gbSelectAccess.PerformLayout()
        CType(Me.dgvRights, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbUserInfo.ResumeLayout(False)
        Me.gbUserInfo.PerformLayout()
        CType(Me.dsSetup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblAccessRightsShift, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblAccessRightsDepartment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblAccessRightsLocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblAccessRightsCompany, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblAccessUsers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gbLogin As System.Windows.Forms.GroupBox
    Friend WithEvents lblPassword As System.Windows.Forms.Label
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents lblLoginName As System.Windows.Forms.Label
    Friend WithEvents txtLoginName As System.Windows.Forms.TextBox
    Friend WithEvents cbHardwareAccess As System.Windows.Forms.CheckBox
    Friend WithEvents rbShift As System.Windows.Forms.RadioButton
    Friend WithEvents rbDepartment As System.Windows.Forms.RadioButton
    Friend WithEvents gbSelectAccess As System.Windows.Forms.GroupBox
    Friend WithEvents dgvRights As System.Windows.Forms.DataGridView
    Friend WithEvents rbLocation As System.Windows.Forms.RadioButton
    Friend WithEvents rbCompany As System.Windows.Forms.RadioButton
    Friend WithEvents lblNameLast As System.Windows.Forms.Label
    Friend WithEvents lblNameFirst As System.Windows.Forms.Label
    Friend WithEvents cbAdministrativeRights As System.Windows.Forms.CheckBox
    Friend WithEvents txtNameLast As System.Windows.Forms.TextBox
    Friend WithEvents gbUserInfo As System.Windows.Forms.GroupBox
    Friend WithEvents txtNameFirst As System.Windows.Forms.TextBox
    Friend WithEvents dsSetup As FenlaLor.DSSetup
    Friend WithEvents bsTblAccessRightsShift As System.Windows.Forms.BindingSource
    Friend WithEvents bsTblAccessRightsDepartment As System.Windows.Forms.BindingSource
    Friend WithEvents bsTblAccessRightsLocation As System.Windows.Forms.BindingSource
    Friend WithEvents bsTblAccessRightsCompany As System.Windows.Forms.BindingSource
    Friend WithEvents taTblCompany As FenlaLor.DSSetupTableAdapters.tblCompanyTableAdapter
    Friend WithEvents taTblLocation As FenlaLor.DSSetupTableAdapters.tblLocationTableAdapter
    Friend WithEvents taTblDepartment As FenlaLor.DSSetupTableAdapters.tblDepartmentTableAdapter
    Friend WithEvents taTblAccessRightsCompany As FenlaLor.DSSetupTableAdapters.tblAccessRightsCompanyTableAdapter
    Friend WithEvents taTblAccessRightsShift As FenlaLor.DSSetupTableAdapters.tblAccessRightsShiftTableAdapter
    Friend WithEvents taTblAccessRightsDepartment As FenlaLor.DSSetupTableAdapters.tblAccessRightsDepartmentTableAdapter
    Friend WithEvents taTblAccessRightsLocation As FenlaLor.DSSetupTableAdapters.tblAccessRightsLocationTableAdapter
    Friend WithEvents tamAddOrEditUser As FenlaLor.DSSetupTableAdapters.TableAdapterManager
    Friend WithEvents btnQuitCancel As System.Windows.Forms.Button
    Friend WithEvents btnQuitSave As System.Windows.Forms.Button
    Friend WithEvents lblFullRights As System.Windows.Forms.Label
    Friend WithEvents taTblAccessUsers As FenlaLor.DSSetupTableAdapters.tblAccessUsersTableAdapter
    Friend WithEvents bsTblAccessUsers As System.Windows.Forms.BindingSource
    Friend WithEvents taTblShift As FenlaLor.DSSetupTableAdapters.tblShiftTableAdapter
    Friend WithEvents cboxReadOnly As System.Windows.Forms.CheckBox
    Friend WithEvents colSelect As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colEdit As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colView As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colIdx As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
