<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddOrEditPayType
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddOrEditPayType))
        Me.txtBasedOnHours = New System.Windows.Forms.TextBox()
        Me.rbBasedOnHours = New System.Windows.Forms.RadioButton()
        Me.lblPayTypeName = New System.Windows.Forms.Label()
        Me.lblSalaryOrHourly = New System.Windows.Forms.Label()
        Me.rbBasedOnShift = New System.Windows.Forms.RadioButton()
        Me.gbSalaryOrHourly = New System.Windows.Forms.GroupBox()
        Me.panNumHours = New System.Windows.Forms.Panel()
        Me.lblBasedOnHours = New System.Windows.Forms.Label()
        Me.rbHourly = New System.Windows.Forms.RadioButton()
        Me.rbSalary = New System.Windows.Forms.RadioButton()
        Me.txtPayTypeName = New System.Windows.Forms.TextBox()
        Me.gbHoliday = New System.Windows.Forms.GroupBox()
        Me.lblQualifyHoliday = New System.Windows.Forms.Label()
        Me.rbQualifyYesHoliday = New System.Windows.Forms.RadioButton()
        Me.rbQualifyNoHoliday = New System.Windows.Forms.RadioButton()
        Me.gbVacation = New System.Windows.Forms.GroupBox()
        Me.rbQualifyNoVacation = New System.Windows.Forms.RadioButton()
        Me.rbQualifyYesVacation = New System.Windows.Forms.RadioButton()
        Me.lblQualifyVacation = New System.Windows.Forms.Label()
        Me.gbOvertime = New System.Windows.Forms.GroupBox()
        Me.panOvertimePay = New System.Windows.Forms.Panel()
        Me.lblOvertimeCheckBox = New System.Windows.Forms.Label()
        Me.cboxOvertime = New System.Windows.Forms.ComboBox()
        Me.lblQualifyOvertime = New System.Windows.Forms.Label()
        Me.rbQualifyNoOvertime = New System.Windows.Forms.RadioButton()
        Me.rbQualifyYesOvertime = New System.Windows.Forms.RadioButton()
        Me.bsTblOvertime = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsSetup = New FenlaLor.DSSetup()
        Me.lblQualifySick = New System.Windows.Forms.Label()
        Me.gbSick = New System.Windows.Forms.GroupBox()
        Me.rbQualifyNoSick = New System.Windows.Forms.RadioButton()
        Me.rbQualifyYesSick = New System.Windows.Forms.RadioButton()
        Me.gbBereavement = New System.Windows.Forms.GroupBox()
        Me.lblQualifylBereavement = New System.Windows.Forms.Label()
        Me.rbQualifyNoBereavement = New System.Windows.Forms.RadioButton()
        Me.rbQualifyYesBereavement = New System.Windows.Forms.RadioButton()
        Me.lblQualifyJury = New System.Windows.Forms.Label()
        Me.gbJury = New System.Windows.Forms.GroupBox()
        Me.rbQualifyNoJury = New System.Windows.Forms.RadioButton()
        Me.rbQualifyYesJury = New System.Windows.Forms.RadioButton()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnQuitSave = New System.Windows.Forms.Button()
        Me.bsTblPayType = New System.Windows.Forms.BindingSource(Me.components)
        Me.tamAddOrEditPayType = New FenlaLor.DSSetupTableAdapters.TableAdapterManager()
        Me.taTblOvertime = New FenlaLor.DSSetupTableAdapters.tblOvertimeTableAdapter()
        Me.taTblPayType = New FenlaLor.DSSetupTableAdapters.tblPayTypeTableAdapter()
        Me.lblQualifyPTO = New System.Windows.Forms.Label()
        Me.rbQualifyYesPTO = New System.Windows.Forms.RadioButton()
        Me.rbQualifyNoPTO = New System.Windows.Forms.RadioButton()
        Me.gbPTO = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnHelp = New System.Windows.Forms.Button()
        Me.gbSalaryOrHourly.SuspendLayout()
        Me.panNumHours.SuspendLayout()
        Me.gbHoliday.SuspendLayout()
        Me.gbVacation.SuspendLayout()
        Me.gbOvertime.SuspendLayout()
        Me.panOvertimePay.SuspendLayout()
        CType(Me.bsTblOvertime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsSetup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbSick.SuspendLayout()
        Me.gbBereavement.SuspendLayout()
        Me.gbJury.SuspendLayout()
        CType(Me.bsTblPayType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbPTO.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtBasedOnHours
        '
        resources.ApplyResources(Me.txtBasedOnHours, "txtBasedOnHours")
        Me.txtBasedOnHours.Name = "txtBasedOnHours"
        '
        'rbBasedOnHours
        '
        resources.ApplyResources(Me.rbBasedOnHours, "rbBasedOnHours")
        Me.rbBasedOnHours.Checked = True
        Me.rbBasedOnHours.Name = "rbBasedOnHours"
        Me.rbBasedOnHours.TabStop = True
        Me.rbBasedOnHours.UseVisualStyleBackColor = True
        '
        'lblPayTypeName
        '
        resources.ApplyResources(Me.lblPayTypeName, "lblPayTypeName")
        Me.lblPayTypeName.Name = "lblPayTypeName"
        '
        'lblSalaryOrHourly
        '
        resources.ApplyResources(Me.lblSalaryOrHourly, "lblSalaryOrHourly")
        Me.lblSalaryOrHourly.Name = "lblSalaryOrHourly"
        '
        'rbBasedOnShift
        '
        resources.ApplyResources(Me.rbBasedOnShift, "rbBasedOnShift")
        Me.rbBasedOnShift.Name = "rbBasedOnShift"
        Me.rbBasedOnShift.UseVisualStyleBackColor = True
        '
        'gbSalaryOrHourly
        '
        Me.gbSalaryOrHourly.Controls.Add(Me.panNumHours)
        Me.gbSalaryOrHourly.Controls.Add(Me.lblSalaryOrHourly)
        Me.gbSalaryOrHourly.Controls.Add(Me.rbHourly)
        Me.gbSalaryOrHourly.Controls.Add(Me.rbSalary)
        resources.ApplyResources(Me.gbSalaryOrHourly, "gbSalaryOrHourly")
        Me.gbSalaryOrHourly.Name = "gbSalaryOrHourly"
        Me.gbSalaryOrHourly.TabStop = False
        '
        'panNumHours
        '
        Me.panNumHours.Controls.Add(Me.txtBasedOnHours)
        Me.panNumHours.Controls.Add(Me.lblBasedOnHours)
        Me.panNumHours.Controls.Add(Me.rbBasedOnHours)
        Me.panNumHours.Controls.Add(Me.rbBasedOnShift)
        resources.ApplyResources(Me.panNumHours, "panNumHours")
        Me.panNumHours.Name = "panNumHours"
        Me.panNumHours.TabStop = True
        '
        'lblBasedOnHours
        '
        resources.ApplyResources(Me.lblBasedOnHours, "lblBasedOnHours")
        Me.lblBasedOnHours.Name = "lblBasedOnHours"
        '
        'rbHourly
        '
        resources.ApplyResources(Me.rbHourly, "rbHourly")
        Me.rbHourly.Checked = True
        Me.rbHourly.Name = "rbHourly"
        Me.rbHourly.TabStop = True
        Me.rbHourly.UseVisualStyleBackColor = True
        '
        'rbSalary
        '
        resources.ApplyResources(Me.rbSalary, "rbSalary")
        Me.rbSalary.Name = "rbSalary"
        Me.rbSalary.UseVisualStyleBackColor = True
        '
        'txtPayTypeName
        '
        resources.ApplyResources(Me.txtPayTypeName, "txtPayTypeName")
        Me.txtPayTypeName.Name = "txtPayTypeName"
        '
        'gbHoliday
        '
        Me.gbHoliday.Controls.Add(Me.lblQualifyHoliday)
        Me.gbHoliday.Controls.Add(Me.rbQualifyYesHoliday)
        Me.gbHoliday.Controls.Add(Me.rbQualifyNoHoliday)
        resources.ApplyResources(Me.gbHoliday, "gbHoliday")
        Me.gbHoliday.Name = "gbHoliday"
        Me.gbHoliday.TabStop = False
        '
        'lblQualifyHoliday
        '
        resources.ApplyResources(Me.lblQualifyHoliday, "lblQualifyHoliday")
        Me.lblQualifyHoliday.Name = "lblQualifyHoliday"
        '
        'rbQualifyYesHoliday
        '
        resources.ApplyResources(Me.rbQualifyYesHoliday, "rbQualifyYesHoliday")
        Me.rbQualifyYesHoliday.Name = "rbQualifyYesHoliday"
        Me.rbQualifyYesHoliday.UseVisualStyleBackColor = True
        '
        'rbQualifyNoHoliday
        '
        resources.ApplyResources(Me.rbQualifyNoHoliday, "rbQualifyNoHoliday")
        Me.rbQualifyNoHoliday.Checked = True
        Me.rbQualifyNoHoliday.Name = "rbQualifyNoHoliday"
        Me.rbQualifyNoHoliday.TabStop = True
        Me.rbQualifyNoHoliday.UseVisualStyleBackColor = True
        '
        'gbVacation
        '
        Me.gbVacation.Controls.Add(Me.rbQualifyNoVacation)
        Me.gbVacation.Controls.Add(Me.rbQualifyYesVacation)
        Me.gbVacation.Controls.Add(Me.lblQualifyVacation)
        resources.ApplyResources(Me.gbVacation, "gbVacation")
        Me.gbVacation.Name = "gbVacation"
        Me.gbVacation.TabStop = False
        '
        'rbQualifyNoVacation
        '
        resources.ApplyResources(Me.rbQualifyNoVacation, "rbQualifyNoVacation")
        Me.rbQualifyNoVacation.Checked = True
        Me.rbQualifyNoVacation.Name = "rbQualifyNoVacation"
        Me.rbQualifyNoVacation.TabStop = True
        Me.rbQualifyNoVacation.UseVisualStyleBackColor = True
        '
        'rbQualifyYesVacation
        '
        resources.ApplyResources(Me.rbQualifyYesVacation, "rbQualifyYesVacation")
        Me.rbQualifyYesVacation.Name = "rbQualifyYesVacation"
        Me.rbQualifyYesVacation.UseVisualStyleBackColor = True
        '
        'lblQualifyVacation
        '
        resources.ApplyResources(Me.lblQualifyVacation, "lblQualifyVacation")
        Me.lblQualifyVacation.Name = "lblQualifyVacation"
        '
        'gbOvertime
        '
        Me.gbOvertime.Controls.Add(Me.panOvertimePay)
        Me.gbOvertime.Controls.Add(Me.lblQualifyOvertime)
        Me.gbOvertime.Controls.Add(Me.rbQualifyNoOvertime)
        Me.gbOvertime.Controls.Add(Me.rbQualifyYesOvertime)
        resources.ApplyResources(Me.gbOvertime, "gbOvertime")
        Me.gbOvertime.Name = "gbOvertime"
        Me.gbOvertime.TabStop = False
        '
        'panOvertimePay
        '
        resources.ApplyResources(Me.panOvertimePay, "panOvertimePay")
        Me.panOvertimePay.Controls.Add(Me.lblOvertimeCheckBox)
        Me.panOvertimePay.Controls.Add(Me.cboxOvertime)
        Me.panOvertimePay.Name = "panOvertimePay"
        '
        'lblOvertimeCheckBox
        '
        resources.ApplyResources(Me.lblOvertimeCheckBox, "lblOvertimeCheckBox")
        Me.lblOvertimeCheckBox.Name = "lblOvertimeCheckBox"
        '
        'cboxOvertime
        '
        Me.cboxOvertime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxOvertime.FormattingEnabled = True
        resources.ApplyResources(Me.cboxOvertime, "cboxOvertime")
        Me.cboxOvertime.Name = "cboxOvertime"
        '
        'lblQualifyOvertime
        '
        resources.ApplyResources(Me.lblQualifyOvertime, "lblQualifyOvertime")
        Me.lblQualifyOvertime.Name = "lblQualifyOvertime"
        '
        'rbQualifyNoOvertime
        '
        resources.ApplyResources(Me.rbQualifyNoOvertime, "rbQualifyNoOvertime")
        Me.rbQualifyNoOvertime.Name = "rbQualifyNoOvertime"
        Me.rbQualifyNoOvertime.UseVisualStyleBackColor = True
        '
        'rbQualifyYesOvertime
        '
        resources.ApplyResources(Me.rbQualifyYesOvertime, "rbQualifyYesOvertime")
        Me.rbQualifyYesOvertime.Checked = True
        Me.rbQualifyYesOvertime.Name = "rbQualifyYesOvertime"
        Me.rbQualifyYesOvertime.TabStop = True
        Me.rbQualifyYesOvertime.UseVisualStyleBackColor = True
        '
        'bsTblOvertime
        '
        Me.bsTblOvertime.DataMember = "tblOvertime"
        Me.bsTblOvertime.DataSource = Me.dsSetup
        '
        'dsSetup
        '
        Me.dsSetup.DataSetName = "DSSetup"
        Me.dsSetup.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblQualifySick
        '
        resources.ApplyResources(Me.lblQualifySick, "lblQualifySick")
        Me.lblQualifySick.Name = "lblQualifySick"
        '
        'gbSick
        '
        resources.ApplyResources(Me.gbSick, "gbSick")
        Me.gbSick.Controls.Add(Me.lblQualifySick)
        Me.gbSick.Controls.Add(Me.rbQualifyNoSick)
        Me.gbSick.Controls.Add(Me.rbQualifyYesSick)
        Me.gbSick.Name = "gbSick"
        Me.gbSick.TabStop = False
        '
        'rbQualifyNoSick
        '
        resources.ApplyResources(Me.rbQualifyNoSick, "rbQualifyNoSick")
        Me.rbQualifyNoSick.Checked = True
        Me.rbQualifyNoSick.Name = "rbQualifyNoSick"
        Me.rbQualifyNoSick.TabStop = True
        Me.rbQualifyNoSick.UseVisualStyleBackColor = True
        '
        'rbQualifyYesSick
        '
        resources.ApplyResources(Me.rbQualifyYesSick, "rbQualifyYesSick")
        Me.rbQualifyYesSick.Name = "rbQualifyYesSick"
        Me.rbQualifyYesSick.UseVisualStyleBackColor = True
        '
        'gbBereavement
        '
        Me.gbBereavement.Controls.Add(Me.lblQualifylBereavement)
        Me.gbBereavement.Controls.Add(Me.rbQualifyNoBereavement)
        Me.gbBereavement.Controls.Add(Me.rbQualifyYesBereavement)
        resources.ApplyResources(Me.gbBereavement, "gbBereavement")
        Me.gbBereavement.Name = "gbBereavement"
        Me.gbBereavement.TabStop = False
        '
        'lblQualifylBereavement
        '
        resources.ApplyResources(Me.lblQualifylBereavement, "lblQualifylBereavement")
        Me.lblQualifylBereavement.Name = "lblQualifylBereavement"
        '
        'rbQualifyNoBereavement
        '
        resources.ApplyResources(Me.rbQualifyNoBereavement, "rbQualifyNoBereavement")
        Me.rbQualifyNoBereavement.Checked = True
        Me.rbQualifyNoBereavement.Name = "rbQualifyNoBereavement"
        Me.rbQualifyNoBereavement.TabStop = True
        Me.rbQualifyNoBereavement.UseVisualStyleBackColor = True
        '
        'rbQualifyYesBereavement
        '
        resources.ApplyResources(Me.rbQualifyYesBereavement, "rbQualifyYesBereavement")
        Me.rbQualifyYesBereavement.Name = "rbQualifyYesBereavement"
        Me.rbQualifyYesBereavement.UseVisualStyleBackColor = True
        '
        'lblQualifyJury
        '
        resources.ApplyResources(Me.lblQualifyJury, "lblQualifyJury")
        Me.lblQualifyJury.Name = "lblQualifyJury"
        '
        'gbJury
        '
        Me.gbJury.Controls.Add(Me.lblQualifyJury)
        Me.gbJury.Controls.Add(Me.rbQualifyNoJury)
        Me.gbJury.Controls.Add(Me.rbQualifyYesJury)
        resources.ApplyResources(Me.gbJury, "gbJury")
        Me.gbJury.Name = "gbJury"
        Me.gbJury.TabStop = False
        '
        'rbQualifyNoJury
        '
        resources.ApplyResources(Me.rbQualifyNoJury, "rbQualifyNoJury")
        Me.rbQualifyNoJury.Checked = True
        Me.rbQualifyNoJury.Name = "rbQualifyNoJury"
        Me.rbQualifyNoJury.TabStop = True
        Me.rbQualifyNoJury.UseVisualStyleBackColor = True
        '
        'rbQualifyYesJury
        '
        resources.ApplyResources(Me.rbQualifyYesJury, "rbQualifyYesJury")
        Me.rbQualifyYesJury.Name = "rbQualifyYesJury"
        Me.rbQualifyYesJury.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        resources.ApplyResources(Me.btnCancel, "btnCancel")
        Me.btnCancel.CausesValidation = False
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Name = "btnCancel"
        '
        'btnQuitSave
        '
        resources.ApplyResources(Me.btnQuitSave, "btnQuitSave")
        Me.btnQuitSave.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnQuitSave.Name = "btnQuitSave"
        '
        'bsTblPayType
        '
        Me.bsTblPayType.DataMember = "tblPayType"
        Me.bsTblPayType.DataSource = Me.dsSetup
        '
        'tamAddOrEditPayType
        '
        Me.tamAddOrEditPayType.BackupDataSetBeforeUpdate = False
        Me.tamAddOrEditPayType.tblAccessRightsCompanyTableAdapter = Nothing
        Me.tamAddOrEditPayType.tblAccessRightsDepartmentTableAdapter = Nothing
        Me.tamAddOrEditPayType.tblAccessRightsLocationTableAdapter = Nothing
        Me.tamAddOrEditPayType.tblAccessRightsShiftTableAdapter = Nothing
        Me.tamAddOrEditPayType.tblAccessUsersTableAdapter = Nothing
        Me.tamAddOrEditPayType.tblCompanyTableAdapter = Nothing
        Me.tamAddOrEditPayType.tblDayPartsTableAdapter = Nothing
        Me.tamAddOrEditPayType.tblDepartmentTableAdapter = Nothing
        Me.tamAddOrEditPayType.tblHolidaysTableAdapter = Nothing
        Me.tamAddOrEditPayType.tblJobTableAdapter = Nothing
        Me.tamAddOrEditPayType.tblJuryTableAdapter = Nothing
        Me.tamAddOrEditPayType.tblLocationTableAdapter = Nothing
        Me.tamAddOrEditPayType.tblOvertimeTableAdapter = Me.taTblOvertime
        Me.tamAddOrEditPayType.tblPayTypeTableAdapter = Me.taTblPayType
        Me.tamAddOrEditPayType.tblPersonTableAdapter = Nothing
        Me.tamAddOrEditPayType.tblProfileTableAdapter = Nothing
        Me.tamAddOrEditPayType.tblPTOTableAdapter = Nothing
        Me.tamAddOrEditPayType.tblShiftTableAdapter = Nothing
        Me.tamAddOrEditPayType.tblSystemTableAdapter = Nothing
        Me.tamAddOrEditPayType.tblTotalsTableAdapter = Nothing
        Me.tamAddOrEditPayType.tblTransactionsTableAdapter = Nothing
        Me.tamAddOrEditPayType.tblVacationTableAdapter = Nothing
        Me.tamAddOrEditPayType.tblWarningsTableAdapter = Nothing
        Me.tamAddOrEditPayType.UpdateOrder = FenlaLor.DSSetupTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'taTblOvertime
        '
        Me.taTblOvertime.ClearBeforeFill = True
        '
        'taTblPayType
        '
        Me.taTblPayType.ClearBeforeFill = True
        '
        'lblQualifyPTO
        '
        resources.ApplyResources(Me.lblQualifyPTO, "lblQualifyPTO")
        Me.lblQualifyPTO.Name = "lblQualifyPTO"
        '
        'rbQualifyYesPTO
        '
        resources.ApplyResources(Me.rbQualifyYesPTO, "rbQualifyYesPTO")
        Me.rbQualifyYesPTO.Name = "rbQualifyYesPTO"
        Me.rbQualifyYesPTO.UseVisualStyleBackColor = True
        '
        'rbQualifyNoPTO
        '
        resources.ApplyResources(Me.rbQualifyNoPTO, "rbQualifyNoPTO")
        Me.rbQualifyNoPTO.Checked = True
        Me.rbQualifyNoPTO.Name = "rbQualifyNoPTO"
        Me.rbQualifyNoPTO.TabStop = True
        Me.rbQualifyNoPTO.UseVisualStyleBackColor = True
        '
        'gbPTO
        '
        Me.gbPTO.Controls.Add(Me.lblQualifyPTO)
        Me.gbPTO.Controls.Add(Me.rbQualifyNoPTO)
        Me.gbPTO.Controls.Add(Me.rbQualifyYesPTO)
        resources.ApplyResources(Me.gbPTO, "gbPTO")
        Me.gbPTO.Name = "gbPTO"
        Me.gbPTO.TabStop = False
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'btnHelp
        '
        resources.ApplyResources(Me.btnHelp, "btnHelp")
        Me.btnHelp.Name = "btnHelp"
        '
        'AddOrEditPayType
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnQuitSave)
        Me.Controls.Add(Me.gbBereavement)
        Me.Controls.Add(Me.gbVacation)
        Me.Controls.Add(Me.gbJury)
        Me.Controls.Add(Me.gbOvertime)
        Me.Controls.Add(Me.gbSick)
        Me.Controls.Add(Me.gbHoliday)
        Me.Controls.Add(Me.lblPayTypeName)
        Me.Controls.Add(Me.gbSalaryOrHourly)
        Me.Controls.Add(Me.txtPayTypeName)
        Me.Controls.Add(Me.gbPTO)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "AddOrEditPayType"
        Me.gbSalaryOrHourly.ResumeLayout(False)
        Me.gbSalaryOrHourly.PerformLayout()
        Me.panNumHours.ResumeLayout(False)
        Me.panNumHours.PerformLayout()
        Me.gbHoliday.ResumeLayout(False)
        Me.gbHoliday.PerformLayout()
        Me.gbVacation.ResumeLayout(False)
        Me.gbVacation.PerformLayout()
        Me.gbOvertime.ResumeLayout(False)
        Me.gbOvertime.PerformLayout()
        Me.panOvertimePay.ResumeLayout(False)
        Me.panOvertimePay.PerformLayout()
        CType(Me.bsTblOvertime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsSetup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbSick.ResumeLayout(False)
        Me.gbSick.PerformLayout()
        Me.gbBereavement.ResumeLayout(False)
        Me.gbBereavement.PerformLayout()
        Me.gbJury.ResumeLayout(False)
        Me.gbJury.PerformLayout()
        CType(Me.bsTblPayType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbPTO.ResumeLayout(False)
        Me.gbPTO.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtBasedOnHours As System.Windows.Forms.TextBox
    Friend WithEvents rbBasedOnHours As System.Windows.Forms.RadioButton
    Friend WithEvents lblPayTypeName As System.Windows.Forms.Label
    Friend WithEvents lblSalaryOrHourly As System.Windows.Forms.Label
    Friend WithEvents rbBasedOnShift As System.Windows.Forms.RadioButton
    Friend WithEvents gbSalaryOrHourly As System.Windows.Forms.GroupBox
    Friend WithEvents panNumHours As System.Windows.Forms.Panel
    Friend WithEvents lblBasedOnHours As System.Windows.Forms.Label
    Friend WithEvents rbHourly As System.Windows.Forms.RadioButton
    Friend WithEvents rbSalary As System.Windows.Forms.RadioButton
    Friend WithEvents txtPayTypeName As System.Windows.Forms.TextBox
    Friend WithEvents gbHoliday As System.Windows.Forms.GroupBox
    Friend WithEvents lblQualifyHoliday As System.Windows.Forms.Label
    Friend WithEvents rbQualifyYesHoliday As System.Windows.Forms.RadioButton
    Friend WithEvents rbQualifyNoHoliday As System.Windows.Forms.RadioButton
    Friend WithEvents gbVacation As System.Windows.Forms.GroupBox
    Friend WithEvents rbQualifyNoVacation As System.Windows.Forms.RadioButton
    Friend WithEvents rbQualifyYesVacation As System.Windows.Forms.RadioButton
    Friend WithEvents lblQualifyVacation As System.Windows.Forms.Label
    Friend WithEvents gbOvertime As System.Windows.Forms.GroupBox
    Friend WithEvents lblQualifyOvertime As System.Windows.Forms.Label
    Friend WithEvents rbQualifyNoOvertime As System.Windows.Forms.RadioButton
    Friend WithEvents rbQualifyYesOvertime As System.Windows.Forms.RadioButton
    Friend WithEvents lblQualifySick As System.Windows.Forms.Label
    Friend WithEvents gbSick As System.Windows.Forms.GroupBox
    Friend WithEvents rbQualifyNoSick As System.Windows.Forms.RadioButton
    Friend WithEvents rbQualifyYesSick As System.Windows.Forms.RadioButton
    Friend WithEvents gbBereavement As System.Windows.Forms.GroupBox
    Friend WithEvents lblQualifylBereavement As System.Windows.Forms.Label
    Friend WithEvents rbQualifyNoBereavement As System.Windows.Forms.RadioButton
    Friend WithEvents rbQualifyYesBereavement As System.Windows.Forms.RadioButton
    Friend WithEvents lblQualifyJury As System.Windows.Forms.Label
    Friend WithEvents gbJury As System.Windows.Forms.GroupBox
    Friend WithEvents rbQualifyNoJury As System.Windows.Forms.RadioButton
    Friend WithEvents rbQualifyYesJury As System.Windows.Forms.RadioButton
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnQuitSave As System.Windows.Forms.Button
    Friend WithEvents dsSetup As FenlaLor.DSSetup
    Friend WithEvents bsTblPayType As System.Windows.Forms.BindingSource
    Friend WithEvents tamAddOrEditPayType As FenlaLor.DSSetupTableAdapters.TableAdapterManager
    Friend WithEvents taTblPayType As FenlaLor.DSSetupTableAdapters.tblPayTypeTableAdapter
    Friend WithEvents panOvertimePay As System.Windows.Forms.Panel
    Friend WithEvents lblOvertimeCheckBox As System.Windows.Forms.Label
    Friend WithEvents cboxOvertime As System.Windows.Forms.ComboBox
    Friend WithEvents lblQualifyPTO As System.Windows.Forms.Label
    Friend WithEvents rbQualifyYesPTO As System.Windows.Forms.RadioButton
    Friend WithEvents rbQualifyNoPTO As System.Windows.Forms.RadioButton
    Friend WithEvents gbPTO As System.Windows.Forms.GroupBox
    Friend WithEvents bsTblOvertime As System.Windows.Forms.BindingSource
    Friend WithEvents taTblOvertime As FenlaLor.DSSetupTableAdapters.tblOvertimeTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnHelp As System.Windows.Forms.Button
End Class
