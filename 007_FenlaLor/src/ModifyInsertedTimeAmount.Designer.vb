<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ModifyInsertedTimeAmount
    Inherits FenlaLor.InsertTimeAmountSuperClass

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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ModifyInsertedTimeAmount))
        Me.lblpInsertedTimeAmount = New System.Windows.Forms.Label
        Me.lblTransactionType = New System.Windows.Forms.Label
        Me.cboxTransactionType = New System.Windows.Forms.ComboBox
        Me.lblNameLong = New System.Windows.Forms.Label
        Me.btnQuitCancel = New System.Windows.Forms.Button
        Me.lblTransDateValue = New System.Windows.Forms.Label
        Me.btnQuitSave = New System.Windows.Forms.Button
        Me.lblDate = New System.Windows.Forms.Label
        Me.txtProfileNameLong = New System.Windows.Forms.TextBox
        Me.txtNote = New System.Windows.Forms.TextBox
        Me.lblCalendar = New System.Windows.Forms.Label
        Me.taTblTransactions = New FenlaLor.DSTransactionTableAdapters.tblTransactions1TableAdapter
        Me.taTblProfile = New FenlaLor.DSTransactionTableAdapters.tblProfileTableAdapter
        Me.dsTransaction = New FenlaLor.DSTransaction
        Me.tamModifyInsertedTimeAmount = New FenlaLor.DSTransactionTableAdapters.TableAdapterManager
        Me.taTransactions1 = New FenlaLor.DSTransactionTableAdapters.tblTransactions1TableAdapter
        Me.bsTblTransactions = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsTblProfile = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblPtrCpmpany = New System.Windows.Forms.Label
        Me.cboxPtrCompany = New System.Windows.Forms.ComboBox
        Me.lblPtrLocation = New System.Windows.Forms.Label
        Me.cboxPtrLocation = New System.Windows.Forms.ComboBox
        Me.lblPtrDepartment = New System.Windows.Forms.Label
        Me.cboxPtrDepartment = New System.Windows.Forms.ComboBox
        Me.lblPtrShift = New System.Windows.Forms.Label
        Me.cboxPtrShift = New System.Windows.Forms.ComboBox
        Me.taTblCompany = New FenlaLor.DSTransactionTableAdapters.tblCompanyTableAdapter
        Me.bsTblCompany = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsTblShift = New System.Windows.Forms.BindingSource(Me.components)
        Me.taTblShift = New FenlaLor.DSTransactionTableAdapters.tblShiftTableAdapter
        Me.bsTblLocation = New System.Windows.Forms.BindingSource(Me.components)
        Me.taTblLocation = New FenlaLor.DSTransactionTableAdapters.tblLocationTableAdapter
        Me.taTblDepartment = New FenlaLor.DSTransactionTableAdapters.tblDepartmentTableAdapter
        Me.bsTblDepartment = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtpTransTime = New System.Windows.Forms.DateTimePicker
        Me.lblTransTime = New System.Windows.Forms.Label
        Me.taTblSystem = New FenlaLor.DSTransactionTableAdapters.tblSystemTableAdapter
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblPM = New System.Windows.Forms.Label
        Me.cboxNegative = New System.Windows.Forms.CheckBox
        Me.lblNote = New System.Windows.Forms.Label
        Me.nudTimeAmount = New System.Windows.Forms.NumericUpDown
        CType(Me.dsTransaction, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblTransactions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblProfile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblCompany, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblShift, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblDepartment, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.nudTimeAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblpInsertedTimeAmount
        '
        resources.ApplyResources(Me.lblpInsertedTimeAmount, "lblpInsertedTimeAmount")
        Me.lblpInsertedTimeAmount.Name = "lblpInsertedTimeAmount"
        '
        'lblTransactionType
        '
        resources.ApplyResources(Me.lblTransactionType, "lblTransactionType")
        Me.lblTransactionType.Name = "lblTransactionType"
        '
        'cboxTransactionType
        '
        Me.cboxTransactionType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxTransactionType.FormattingEnabled = True
        resources.ApplyResources(Me.cboxTransactionType, "cboxTransactionType")
        Me.cboxTransactionType.Name = "cboxTransactionType"
        '
        'lblNameLong
        '
        resources.ApplyResources(Me.lblNameLong, "lblNameLong")
        Me.lblNameLong.Name = "lblNameLong"
        '
        'btnQuitCancel
        '
        Me.btnQuitCancel.CausesValidation = False
        resources.ApplyResources(Me.btnQuitCancel, "btnQuitCancel")
        Me.btnQuitCancel.Name = "btnQuitCancel"
        Me.btnQuitCancel.UseVisualStyleBackColor = True
        '
        'lblTransDateValue
        '
        Me.lblTransDateValue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.lblTransDateValue, "lblTransDateValue")
        Me.lblTransDateValue.Name = "lblTransDateValue"
        Me.lblTransDateValue.Tag = "0"
        '
        'btnQuitSave
        '
        resources.ApplyResources(Me.btnQuitSave, "btnQuitSave")
        Me.btnQuitSave.Name = "btnQuitSave"
        Me.btnQuitSave.UseVisualStyleBackColor = True
        '
        'lblDate
        '
        resources.ApplyResources(Me.lblDate, "lblDate")
        Me.lblDate.Name = "lblDate"
        '
        'txtProfileNameLong
        '
        Me.txtProfileNameLong.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txtProfileNameLong, "txtProfileNameLong")
        Me.txtProfileNameLong.Name = "txtProfileNameLong"
        Me.txtProfileNameLong.ReadOnly = True
        '
        'txtNote
        '
        resources.ApplyResources(Me.txtNote, "txtNote")
        Me.txtNote.Name = "txtNote"
        '
        'lblCalendar
        '
        Me.lblCalendar.Image = My.Resources.Resources.Calendar_scheduleHS
        resources.ApplyResources(Me.lblCalendar, "lblCalendar")
        Me.lblCalendar.Name = "lblCalendar"
        Me.lblCalendar.Tag = "10"
        '
        'taTblTransactions
        '
        Me.taTblTransactions.ClearBeforeFill = True
        '
        'taTblProfile
        '
        Me.taTblProfile.ClearBeforeFill = True
        '
        'dsTransaction
        '
        Me.dsTransaction.DataSetName = "DSTransaction"
        Me.dsTransaction.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tamModifyInsertedTimeAmount
        '
        Me.tamModifyInsertedTimeAmount.BackupDataSetBeforeUpdate = False
        Me.tamModifyInsertedTimeAmount.tblAccessRightsCompanyTableAdapter = Nothing
        Me.tamModifyInsertedTimeAmount.tblAccessRightsDepartmentTableAdapter = Nothing
        Me.tamModifyInsertedTimeAmount.tblAccessRightsLocationTableAdapter = Nothing
        Me.tamModifyInsertedTimeAmount.tblAccessRightsShiftTableAdapter = Nothing
        Me.tamModifyInsertedTimeAmount.tblAccessUsersTableAdapter = Nothing
        Me.tamModifyInsertedTimeAmount.tblCompanyTableAdapter = Nothing
        Me.tamModifyInsertedTimeAmount.tblDailyTableAdapter = Nothing
        Me.tamModifyInsertedTimeAmount.tblDepartmentTableAdapter = Nothing
        Me.tamModifyInsertedTimeAmount.tblHolidaysTableAdapter = Nothing
        Me.tamModifyInsertedTimeAmount.tblJobTableAdapter = Nothing
        Me.tamModifyInsertedTimeAmount.tblJuryTableAdapter = Nothing
        Me.tamModifyInsertedTimeAmount.tblLocationTableAdapter = Nothing
        Me.tamModifyInsertedTimeAmount.tblOvertimeTableAdapter = Nothing
        Me.tamModifyInsertedTimeAmount.tblPayTypeTableAdapter = Nothing
        Me.tamModifyInsertedTimeAmount.tblPersonTableAdapter = Nothing
        Me.tamModifyInsertedTimeAmount.tblProfile1TableAdapter = Nothing
        Me.tamModifyInsertedTimeAmount.tblPTOTableAdapter = Nothing
        Me.tamModifyInsertedTimeAmount.tblShiftTableAdapter = Nothing
        Me.tamModifyInsertedTimeAmount.tblSystemTableAdapter = Nothing
        Me.tamModifyInsertedTimeAmount.tblTotalsTableAdapter = Nothing
        Me.tamModifyInsertedTimeAmount.tblTransactions1TableAdapter = Me.taTransactions1
        Me.tamModifyInsertedTimeAmount.tblVacationTableAdapter = Nothing
        Me.tamModifyInsertedTimeAmount.tblWarningsTableAdapter = Nothing
        Me.tamModifyInsertedTimeAmount.tblWeeklyTableAdapter = Nothing
        Me.tamModifyInsertedTimeAmount.UpdateOrder = FenlaLor.DSTransactionTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'taTransactions1
        '
        Me.taTransactions1.ClearBeforeFill = True
        '
        'bsTblTransactions
        '
        Me.bsTblTransactions.DataMember = "tblTransactions1"
        Me.bsTblTransactions.DataSource = Me.dsTransaction
        '
        'bsTblProfile
        '
        Me.bsTblProfile.DataMember = "tblProfile"
        Me.bsTblProfile.DataSource = Me.dsTransaction
        '
        'lblPtrCpmpany
        '
        resources.ApplyResources(Me.lblPtrCpmpany, "lblPtrCpmpany")
        Me.lblPtrCpmpany.Name = "lblPtrCpmpany"
        '
        'cboxPtrCompany
        '
        Me.cboxPtrCompany.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboxPtrCompany, "cboxPtrCompany")
        Me.cboxPtrCompany.FormattingEnabled = True
        Me.cboxPtrCompany.Name = "cboxPtrCompany"
        Me.cboxPtrCompany.Sorted = True
        '
        'lblPtrLocation
        '
        resources.ApplyResources(Me.lblPtrLocation, "lblPtrLocation")
        Me.lblPtrLocation.Name = "lblPtrLocation"
        '
        'cboxPtrLocation
        '
        Me.cboxPtrLocation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboxPtrLocation, "cboxPtrLocation")
        Me.cboxPtrLocation.FormattingEnabled = True
        Me.cboxPtrLocation.Name = "cboxPtrLocation"
        Me.cboxPtrLocation.Sorted = True
        '
        'lblPtrDepartment
        '
        resources.ApplyResources(Me.lblPtrDepartment, "lblPtrDepartment")
        Me.lblPtrDepartment.Name = "lblPtrDepartment"
        '
        'cboxPtrDepartment
        '
        Me.cboxPtrDepartment.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboxPtrDepartment, "cboxPtrDepartment")
        Me.cboxPtrDepartment.FormattingEnabled = True
        Me.cboxPtrDepartment.Name = "cboxPtrDepartment"
        Me.cboxPtrDepartment.Sorted = True
        '
        'lblPtrShift
        '
        resources.ApplyResources(Me.lblPtrShift, "lblPtrShift")
        Me.lblPtrShift.Name = "lblPtrShift"
        '
        'cboxPtrShift
        '
        Me.cboxPtrShift.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboxPtrShift, "cboxPtrShift")
        Me.cboxPtrShift.FormattingEnabled = True
        Me.cboxPtrShift.Name = "cboxPtrShift"
        Me.cboxPtrShift.Sorted = True
        '
        'taTblCompany
        '
        Me.taTblCompany.ClearBeforeFill = True
        '
        'bsTblCompany
        '
        Me.bsTblCompany.DataMember = "tblCompany"
        Me.bsTblCompany.DataSource = Me.dsTransaction
        '
        'bsTblShift
        '
        Me.bsTblShift.DataMember = "tblShift"
        Me.bsTblShift.DataSource = Me.dsTransaction
        '
        'taTblShift
        '
        Me.taTblShift.ClearBeforeFill = True
        '
        'bsTblLocation
        '
        Me.bsTblLocation.DataMember = "tblLocation"
        Me.bsTblLocation.DataSource = Me.dsTransaction
        '
        'taTblLocation
        '
        Me.taTblLocation.ClearBeforeFill = True
        '
        'taTblDepartment
        '
        Me.taTblDepartment.ClearBeforeFill = True
        '
        'bsTblDepartment
        '
        Me.bsTblDepartment.DataMember = "tblDepartment"
        Me.bsTblDepartment.DataSource = Me.dsTransaction
        '
        'dtpTransTime
        '
        resources.ApplyResources(Me.dtpTransTime, "dtpTransTime")
        Me.dtpTransTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTransTime.Name = "dtpTransTime"
        Me.dtpTransTime.ShowUpDown = True
        '
        'lblTransTime
        '
        resources.ApplyResources(Me.lblTransTime, "lblTransTime")
        Me.lblTransTime.Name = "lblTransTime"
        '
        'taTblSystem
        '
        Me.taTblSystem.ClearBeforeFill = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblPtrCpmpany)
        Me.GroupBox1.Controls.Add(Me.cboxPtrCompany)
        Me.GroupBox1.Controls.Add(Me.lblPtrLocation)
        Me.GroupBox1.Controls.Add(Me.cboxPtrLocation)
        Me.GroupBox1.Controls.Add(Me.lblPtrDepartment)
        Me.GroupBox1.Controls.Add(Me.cboxPtrDepartment)
        Me.GroupBox1.Controls.Add(Me.lblPtrShift)
        Me.GroupBox1.Controls.Add(Me.cboxPtrShift)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'lblPM
        '
        resources.ApplyResources(Me.lblPM, "lblPM")
        Me.lblPM.Name = "lblPM"
        '
        'cboxNegative
        '
        resources.ApplyResources(Me.cboxNegative, "cboxNegative")
        Me.cboxNegative.Name = "cboxNegative"
        Me.cboxNegative.UseVisualStyleBackColor = True
        '
        'lblNote
        '
        resources.ApplyResources(Me.lblNote, "lblNote")
        Me.lblNote.Name = "lblNote"
        '
        'nudTimeAmount
        '
        Me.nudTimeAmount.DecimalPlaces = 2
        Me.nudTimeAmount.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        resources.ApplyResources(Me.nudTimeAmount, "nudTimeAmount")
        Me.nudTimeAmount.Name = "nudTimeAmount"
        Me.nudTimeAmount.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ModifyInsertedTimeAmount
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.nudTimeAmount)
        Me.Controls.Add(Me.lblNote)
        Me.Controls.Add(Me.cboxNegative)
        Me.Controls.Add(Me.lblPM)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lblTransTime)
        Me.Controls.Add(Me.dtpTransTime)
        Me.Controls.Add(Me.lblCalendar)
        Me.Controls.Add(Me.txtNote)
        Me.Controls.Add(Me.txtProfileNameLong)
        Me.Controls.Add(Me.lblDate)
        Me.Controls.Add(Me.btnQuitSave)
        Me.Controls.Add(Me.lblpInsertedTimeAmount)
        Me.Controls.Add(Me.lblTransactionType)
        Me.Controls.Add(Me.cboxTransactionType)
        Me.Controls.Add(Me.lblNameLong)
        Me.Controls.Add(Me.btnQuitCancel)
        Me.Controls.Add(Me.lblTransDateValue)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "ModifyInsertedTimeAmount"
        CType(Me.dsTransaction, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblTransactions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblProfile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblCompany, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblShift, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblLocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblDepartment, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.nudTimeAmount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblpInsertedTimeAmount As System.Windows.Forms.Label
    Friend WithEvents lblTransactionType As System.Windows.Forms.Label
    Friend WithEvents cboxTransactionType As System.Windows.Forms.ComboBox
    Friend WithEvents lblNameLong As System.Windows.Forms.Label
    Friend WithEvents btnQuitCancel As System.Windows.Forms.Button
    Friend WithEvents lblTransDateValue As System.Windows.Forms.Label
    Friend WithEvents btnQuitSave As System.Windows.Forms.Button
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents txtProfileNameLong As System.Windows.Forms.TextBox
    Friend WithEvents txtNote As System.Windows.Forms.TextBox
    Friend WithEvents lblCalendar As System.Windows.Forms.Label
    Friend WithEvents taTblTransactions As FenlaLor.DSTransactionTableAdapters.tblTransactions1TableAdapter
    Friend WithEvents taTblProfile As FenlaLor.DSTransactionTableAdapters.tblProfileTableAdapter
    Friend WithEvents dsTransaction As FenlaLor.DSTransaction
    Friend WithEvents tamModifyInsertedTimeAmount As FenlaLor.DSTransactionTableAdapters.TableAdapterManager
    Friend WithEvents bsTblTransactions As System.Windows.Forms.BindingSource
    Friend WithEvents bsTblProfile As System.Windows.Forms.BindingSource
    Friend WithEvents lblPtrCpmpany As System.Windows.Forms.Label
    Friend WithEvents cboxPtrCompany As System.Windows.Forms.ComboBox
    Friend WithEvents lblPtrLocation As System.Windows.Forms.Label
    Friend WithEvents cboxPtrLocation As System.Windows.Forms.ComboBox
    Friend WithEvents lblPtrDepartment As System.Windows.Forms.Label
    Friend WithEvents cboxPtrDepartment As System.Windows.Forms.ComboBox
    Friend WithEvents lblPtrShift As System.Windows.Forms.Label
    Friend WithEvents cboxPtrShift As System.Windows.Forms.ComboBox
    Friend WithEvents taTblCompany As FenlaLor.DSTransactionTableAdapters.tblCompanyTableAdapter
    Friend WithEvents bsTblCompany As System.Windows.Forms.BindingSource
    Friend WithEvents bsTblShift As System.Windows.Forms.BindingSource
    Friend WithEvents taTblShift As FenlaLor.DSTransactionTableAdapters.tblShiftTableAdapter
    Friend WithEvents bsTblLocation As System.Windows.Forms.BindingSource
    Friend WithEvents taTblLocation As FenlaLor.DSTransactionTableAdapters.tblLocationTableAdapter
    Friend WithEvents taTblDepartment As FenlaLor.DSTransactionTableAdapters.tblDepartmentTableAdapter
    Friend WithEvents bsTblDepartment As System.Windows.Forms.BindingSource
    Friend WithEvents dtpTransTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblTransTime As System.Windows.Forms.Label
    Friend WithEvents taTblSystem As FenlaLor.DSTransactionTableAdapters.tblSystemTableAdapter
    Friend WithEvents taTransactions1 As FenlaLor.DSTransactionTableAdapters.tblTransactions1TableAdapter
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblPM As System.Windows.Forms.Label
    Friend WithEvents cboxNegative As System.Windows.Forms.CheckBox
    Friend WithEvents lblNote As System.Windows.Forms.Label
    Friend WithEvents nudTimeAmount As System.Windows.Forms.NumericUpDown
End Class
