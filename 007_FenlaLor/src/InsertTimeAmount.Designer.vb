<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InsertTimeAmount
    Inherits InsertTimeAmountSuperClass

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InsertTimeAmount))
        Me.lblDate7 = New System.Windows.Forms.Label
        Me.lblDate6 = New System.Windows.Forms.Label
        Me.lblDate5 = New System.Windows.Forms.Label
        Me.lblDate4 = New System.Windows.Forms.Label
        Me.lblDate3 = New System.Windows.Forms.Label
        Me.lblDate2 = New System.Windows.Forms.Label
        Me.lblDate1 = New System.Windows.Forms.Label
        Me.cbDay7 = New System.Windows.Forms.CheckBox
        Me.cbDay6 = New System.Windows.Forms.CheckBox
        Me.cbDay5 = New System.Windows.Forms.CheckBox
        Me.cbDay4 = New System.Windows.Forms.CheckBox
        Me.cbDay3 = New System.Windows.Forms.CheckBox
        Me.cbDay2 = New System.Windows.Forms.CheckBox
        Me.cbDay1 = New System.Windows.Forms.CheckBox
        Me.lblStartDate = New System.Windows.Forms.Label
        Me.btnQuitCancel = New System.Windows.Forms.Button
        Me.btnSaveAdd = New System.Windows.Forms.Button
        Me.cboxProfileNameLong = New System.Windows.Forms.ComboBox
        Me.lblNameLong = New System.Windows.Forms.Label
        Me.lblTransactionType = New System.Windows.Forms.Label
        Me.cboxTransactionType = New System.Windows.Forms.ComboBox
        Me.lblDate = New System.Windows.Forms.Label
        Me.btnSaveQuit = New System.Windows.Forms.Button
        Me.btnNote1 = New System.Windows.Forms.Button
        Me.btnNote2 = New System.Windows.Forms.Button
        Me.btnNote3 = New System.Windows.Forms.Button
        Me.btnNote4 = New System.Windows.Forms.Button
        Me.btnNote5 = New System.Windows.Forms.Button
        Me.btnNote6 = New System.Windows.Forms.Button
        Me.btnNote7 = New System.Windows.Forms.Button
        Me.lblForNotes = New System.Windows.Forms.Label
        Me.lblTimeHeading = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.lblCalendar = New System.Windows.Forms.Label
        Me.tamInsertTimeAmount = New FenlaLor.DSTransactionTableAdapters.TableAdapterManager
        Me.taTransactions1 = New FenlaLor.DSTransactionTableAdapters.tblTransactions1TableAdapter
        Me.taTblTransactions = New FenlaLor.DSTransactionTableAdapters.tblTransactions1TableAdapter
        Me.taTblProfile = New FenlaLor.DSTransactionTableAdapters.tblProfileTableAdapter
        Me.dsTransaction = New FenlaLor.DSTransaction
        Me.bsTblTransactions = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsTblProfile = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnAllNotes = New System.Windows.Forms.Button
        Me.lblAllNotes = New System.Windows.Forms.Label
        Me.bsTblLocation = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsTblDepartment = New System.Windows.Forms.BindingSource(Me.components)
        Me.taTblLocation = New FenlaLor.DSTransactionTableAdapters.tblLocationTableAdapter
        Me.taTblDepartment = New FenlaLor.DSTransactionTableAdapters.tblDepartmentTableAdapter
        Me.bsTblShift = New System.Windows.Forms.BindingSource(Me.components)
        Me.taTblShift = New FenlaLor.DSTransactionTableAdapters.tblShiftTableAdapter
        Me.bsTblCompany = New System.Windows.Forms.BindingSource(Me.components)
        Me.taTblCompany = New FenlaLor.DSTransactionTableAdapters.tblCompanyTableAdapter
        Me.lblTransTimeOfDay = New System.Windows.Forms.Label
        Me.dtpTransTime1 = New System.Windows.Forms.DateTimePicker
        Me.dtpTransTime2 = New System.Windows.Forms.DateTimePicker
        Me.dtpTransTime3 = New System.Windows.Forms.DateTimePicker
        Me.dtpTransTime4 = New System.Windows.Forms.DateTimePicker
        Me.dtpTransTime5 = New System.Windows.Forms.DateTimePicker
        Me.dtpTransTime6 = New System.Windows.Forms.DateTimePicker
        Me.dtpTransTime7 = New System.Windows.Forms.DateTimePicker
        Me.taTblSystem = New FenlaLor.DSTransactionTableAdapters.tblSystemTableAdapter
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.nud7 = New System.Windows.Forms.NumericUpDown
        Me.nud6 = New System.Windows.Forms.NumericUpDown
        Me.nud5 = New System.Windows.Forms.NumericUpDown
        Me.nud4 = New System.Windows.Forms.NumericUpDown
        Me.nud3 = New System.Windows.Forms.NumericUpDown
        Me.nud2 = New System.Windows.Forms.NumericUpDown
        Me.nud1 = New System.Windows.Forms.NumericUpDown
        Me.lblPM2 = New System.Windows.Forms.Label
        Me.lblPM7 = New System.Windows.Forms.Label
        Me.lblPM6 = New System.Windows.Forms.Label
        Me.lblPM5 = New System.Windows.Forms.Label
        Me.lblPM4 = New System.Windows.Forms.Label
        Me.lblPM3 = New System.Windows.Forms.Label
        Me.lblPM1 = New System.Windows.Forms.Label
        Me.cboxNegative = New System.Windows.Forms.CheckBox
        Me.lblPtrCpmpany = New System.Windows.Forms.Label
        Me.cboxPtrCompany = New System.Windows.Forms.ComboBox
        Me.lblPtrLocation = New System.Windows.Forms.Label
        Me.cboxPtrLocation = New System.Windows.Forms.ComboBox
        Me.lblPtrDepartment = New System.Windows.Forms.Label
        Me.cboxPtrDepartment = New System.Windows.Forms.ComboBox
        Me.lblPtrShift = New System.Windows.Forms.Label
        Me.cboxPtrShift = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cboxPtrStation = New System.Windows.Forms.ComboBox
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsTransaction, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblTransactions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblProfile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblDepartment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblShift, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblCompany, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.nud7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblDate7
        '
        resources.ApplyResources(Me.lblDate7, "lblDate7")
        Me.lblDate7.Name = "lblDate7"
        Me.lblDate7.Tag = "6"
        '
        'lblDate6
        '
        resources.ApplyResources(Me.lblDate6, "lblDate6")
        Me.lblDate6.Name = "lblDate6"
        Me.lblDate6.Tag = "5"
        '
        'lblDate5
        '
        resources.ApplyResources(Me.lblDate5, "lblDate5")
        Me.lblDate5.Name = "lblDate5"
        Me.lblDate5.Tag = "4"
        '
        'lblDate4
        '
        resources.ApplyResources(Me.lblDate4, "lblDate4")
        Me.lblDate4.Name = "lblDate4"
        Me.lblDate4.Tag = "3"
        '
        'lblDate3
        '
        resources.ApplyResources(Me.lblDate3, "lblDate3")
        Me.lblDate3.Name = "lblDate3"
        Me.lblDate3.Tag = "2"
        '
        'lblDate2
        '
        resources.ApplyResources(Me.lblDate2, "lblDate2")
        Me.lblDate2.Name = "lblDate2"
        Me.lblDate2.Tag = "1"
        '
        'lblDate1
        '
        resources.ApplyResources(Me.lblDate1, "lblDate1")
        Me.lblDate1.Name = "lblDate1"
        Me.lblDate1.Tag = "0"
        '
        'cbDay7
        '
        resources.ApplyResources(Me.cbDay7, "cbDay7")
        Me.cbDay7.Name = "cbDay7"
        Me.cbDay7.Tag = "6"
        Me.cbDay7.UseVisualStyleBackColor = True
        '
        'cbDay6
        '
        resources.ApplyResources(Me.cbDay6, "cbDay6")
        Me.cbDay6.Name = "cbDay6"
        Me.cbDay6.Tag = "5"
        Me.cbDay6.UseVisualStyleBackColor = True
        '
        'cbDay5
        '
        resources.ApplyResources(Me.cbDay5, "cbDay5")
        Me.cbDay5.Name = "cbDay5"
        Me.cbDay5.Tag = "4"
        Me.cbDay5.UseVisualStyleBackColor = True
        '
        'cbDay4
        '
        resources.ApplyResources(Me.cbDay4, "cbDay4")
        Me.cbDay4.Name = "cbDay4"
        Me.cbDay4.Tag = "3"
        Me.cbDay4.UseVisualStyleBackColor = True
        '
        'cbDay3
        '
        resources.ApplyResources(Me.cbDay3, "cbDay3")
        Me.cbDay3.Name = "cbDay3"
        Me.cbDay3.Tag = "2"
        Me.cbDay3.UseVisualStyleBackColor = True
        '
        'cbDay2
        '
        resources.ApplyResources(Me.cbDay2, "cbDay2")
        Me.cbDay2.Name = "cbDay2"
        Me.cbDay2.Tag = "1"
        Me.cbDay2.UseVisualStyleBackColor = True
        '
        'cbDay1
        '
        resources.ApplyResources(Me.cbDay1, "cbDay1")
        Me.cbDay1.Name = "cbDay1"
        Me.cbDay1.Tag = "0"
        Me.cbDay1.UseVisualStyleBackColor = True
        '
        'lblStartDate
        '
        resources.ApplyResources(Me.lblStartDate, "lblStartDate")
        Me.lblStartDate.Name = "lblStartDate"
        '
        'btnQuitCancel
        '
        Me.btnQuitCancel.CausesValidation = False
        resources.ApplyResources(Me.btnQuitCancel, "btnQuitCancel")
        Me.btnQuitCancel.Name = "btnQuitCancel"
        Me.btnQuitCancel.UseVisualStyleBackColor = True
        '
        'btnSaveAdd
        '
        resources.ApplyResources(Me.btnSaveAdd, "btnSaveAdd")
        Me.btnSaveAdd.Name = "btnSaveAdd"
        Me.btnSaveAdd.UseVisualStyleBackColor = True
        '
        'cboxProfileNameLong
        '
        Me.cboxProfileNameLong.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboxProfileNameLong, "cboxProfileNameLong")
        Me.cboxProfileNameLong.FormattingEnabled = True
        Me.cboxProfileNameLong.Name = "cboxProfileNameLong"
        Me.cboxProfileNameLong.Sorted = True
        '
        'lblNameLong
        '
        resources.ApplyResources(Me.lblNameLong, "lblNameLong")
        Me.lblNameLong.Name = "lblNameLong"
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
        'lblDate
        '
        Me.lblDate.BackColor = System.Drawing.Color.White
        Me.lblDate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.lblDate, "lblDate")
        Me.lblDate.Name = "lblDate"
        '
        'btnSaveQuit
        '
        resources.ApplyResources(Me.btnSaveQuit, "btnSaveQuit")
        Me.btnSaveQuit.Name = "btnSaveQuit"
        Me.btnSaveQuit.UseVisualStyleBackColor = True
        '
        'btnNote1
        '
        resources.ApplyResources(Me.btnNote1, "btnNote1")
        Me.btnNote1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnNote1.FlatAppearance.BorderSize = 0
        Me.btnNote1.Name = "btnNote1"
        Me.btnNote1.Tag = "0"
        Me.btnNote1.UseVisualStyleBackColor = True
        '
        'btnNote2
        '
        resources.ApplyResources(Me.btnNote2, "btnNote2")
        Me.btnNote2.FlatAppearance.BorderSize = 0
        Me.btnNote2.Name = "btnNote2"
        Me.btnNote2.Tag = "1"
        Me.btnNote2.UseVisualStyleBackColor = True
        '
        'btnNote3
        '
        resources.ApplyResources(Me.btnNote3, "btnNote3")
        Me.btnNote3.FlatAppearance.BorderSize = 0
        Me.btnNote3.Name = "btnNote3"
        Me.btnNote3.Tag = "2"
        Me.btnNote3.UseVisualStyleBackColor = True
        '
        'btnNote4
        '
        resources.ApplyResources(Me.btnNote4, "btnNote4")
        Me.btnNote4.FlatAppearance.BorderSize = 0
        Me.btnNote4.Name = "btnNote4"
        Me.btnNote4.Tag = "3"
        Me.btnNote4.UseVisualStyleBackColor = True
        '
        'btnNote5
        '
        resources.ApplyResources(Me.btnNote5, "btnNote5")
        Me.btnNote5.FlatAppearance.BorderSize = 0
        Me.btnNote5.Name = "btnNote5"
        Me.btnNote5.Tag = "4"
        Me.btnNote5.UseVisualStyleBackColor = True
        '
        'btnNote6
        '
        resources.ApplyResources(Me.btnNote6, "btnNote6")
        Me.btnNote6.FlatAppearance.BorderSize = 0
        Me.btnNote6.Name = "btnNote6"
        Me.btnNote6.Tag = "5"
        Me.btnNote6.UseVisualStyleBackColor = True
        '
        'btnNote7
        '
        resources.ApplyResources(Me.btnNote7, "btnNote7")
        Me.btnNote7.FlatAppearance.BorderSize = 0
        Me.btnNote7.Name = "btnNote7"
        Me.btnNote7.Tag = "6"
        Me.btnNote7.UseVisualStyleBackColor = True
        '
        'lblForNotes
        '
        resources.ApplyResources(Me.lblForNotes, "lblForNotes")
        Me.lblForNotes.Name = "lblForNotes"
        '
        'lblTimeHeading
        '
        resources.ApplyResources(Me.lblTimeHeading, "lblTimeHeading")
        Me.lblTimeHeading.Name = "lblTimeHeading"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.FenlaLor.My.Resources.Resources.Redbox
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        '
        'lblCalendar
        '
        Me.lblCalendar.Image = Global.FenlaLor.My.Resources.Resources.Calendar_scheduleHS
        resources.ApplyResources(Me.lblCalendar, "lblCalendar")
        Me.lblCalendar.Name = "lblCalendar"
        Me.lblCalendar.Tag = "10"
        '
        'tamInsertTimeAmount
        '
        Me.tamInsertTimeAmount.BackupDataSetBeforeUpdate = False
        Me.tamInsertTimeAmount.tblAccessRightsCompanyTableAdapter = Nothing
        Me.tamInsertTimeAmount.tblAccessRightsDepartmentTableAdapter = Nothing
        Me.tamInsertTimeAmount.tblAccessRightsLocationTableAdapter = Nothing
        Me.tamInsertTimeAmount.tblAccessRightsShiftTableAdapter = Nothing
        Me.tamInsertTimeAmount.tblAccessUsersTableAdapter = Nothing
        Me.tamInsertTimeAmount.tblCompanyTableAdapter = Nothing
        Me.tamInsertTimeAmount.tblDepartmentTableAdapter = Nothing
        Me.tamInsertTimeAmount.tblHolidaysTableAdapter = Nothing
        Me.tamInsertTimeAmount.tblJobTableAdapter = Nothing
        Me.tamInsertTimeAmount.tblJuryTableAdapter = Nothing
        Me.tamInsertTimeAmount.tblLocationTableAdapter = Nothing
        Me.tamInsertTimeAmount.tblOvertimeTableAdapter = Nothing
        Me.tamInsertTimeAmount.tblPayTypeTableAdapter = Nothing
        Me.tamInsertTimeAmount.tblPersonTableAdapter = Nothing
        Me.tamInsertTimeAmount.tblProfile1TableAdapter = Nothing
        Me.tamInsertTimeAmount.tblPTOTableAdapter = Nothing
        Me.tamInsertTimeAmount.tblShiftTableAdapter = Nothing
        Me.tamInsertTimeAmount.tblSystemTableAdapter = Nothing
        Me.tamInsertTimeAmount.tblTotalsTableAdapter = Nothing
        Me.tamInsertTimeAmount.tblTransactions1TableAdapter = Me.taTransactions1
        Me.tamInsertTimeAmount.tblVacationTableAdapter = Nothing
        Me.tamInsertTimeAmount.tblWarningsTableAdapter = Nothing
        Me.tamInsertTimeAmount.UpdateOrder = FenlaLor.DSTransactionTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'taTransactions1
        '
        Me.taTransactions1.ClearBeforeFill = True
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
        'btnAllNotes
        '
        Me.btnAllNotes.BackColor = System.Drawing.Color.Transparent
        Me.btnAllNotes.FlatAppearance.BorderSize = 0
        resources.ApplyResources(Me.btnAllNotes, "btnAllNotes")
        Me.btnAllNotes.Name = "btnAllNotes"
        Me.btnAllNotes.Tag = "0"
        Me.btnAllNotes.UseVisualStyleBackColor = False
        '
        'lblAllNotes
        '
        resources.ApplyResources(Me.lblAllNotes, "lblAllNotes")
        Me.lblAllNotes.Name = "lblAllNotes"
        '
        'bsTblLocation
        '
        Me.bsTblLocation.DataMember = "tblLocation"
        Me.bsTblLocation.DataSource = Me.dsTransaction
        '
        'bsTblDepartment
        '
        Me.bsTblDepartment.DataMember = "tblDepartment"
        Me.bsTblDepartment.DataSource = Me.dsTransaction
        '
        'taTblLocation
        '
        Me.taTblLocation.ClearBeforeFill = True
        '
        'taTblDepartment
        '
        Me.taTblDepartment.ClearBeforeFill = True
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
        'bsTblCompany
        '
        Me.bsTblCompany.DataMember = "tblCompany"
        Me.bsTblCompany.DataSource = Me.dsTransaction
        '
        'taTblCompany
        '
        Me.taTblCompany.ClearBeforeFill = True
        '
        'lblTransTimeOfDay
        '
        resources.ApplyResources(Me.lblTransTimeOfDay, "lblTransTimeOfDay")
        Me.lblTransTimeOfDay.Name = "lblTransTimeOfDay"
        '
        'dtpTransTime1
        '
        resources.ApplyResources(Me.dtpTransTime1, "dtpTransTime1")
        Me.dtpTransTime1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTransTime1.Name = "dtpTransTime1"
        Me.dtpTransTime1.ShowUpDown = True
        Me.dtpTransTime1.Tag = "0"
        '
        'dtpTransTime2
        '
        resources.ApplyResources(Me.dtpTransTime2, "dtpTransTime2")
        Me.dtpTransTime2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTransTime2.Name = "dtpTransTime2"
        Me.dtpTransTime2.ShowUpDown = True
        Me.dtpTransTime2.Tag = "1"
        '
        'dtpTransTime3
        '
        resources.ApplyResources(Me.dtpTransTime3, "dtpTransTime3")
        Me.dtpTransTime3.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTransTime3.Name = "dtpTransTime3"
        Me.dtpTransTime3.ShowUpDown = True
        Me.dtpTransTime3.Tag = "2"
        '
        'dtpTransTime4
        '
        resources.ApplyResources(Me.dtpTransTime4, "dtpTransTime4")
        Me.dtpTransTime4.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTransTime4.Name = "dtpTransTime4"
        Me.dtpTransTime4.ShowUpDown = True
        Me.dtpTransTime4.Tag = "3"
        '
        'dtpTransTime5
        '
        resources.ApplyResources(Me.dtpTransTime5, "dtpTransTime5")
        Me.dtpTransTime5.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTransTime5.Name = "dtpTransTime5"
        Me.dtpTransTime5.ShowUpDown = True
        Me.dtpTransTime5.Tag = "4"
        '
        'dtpTransTime6
        '
        resources.ApplyResources(Me.dtpTransTime6, "dtpTransTime6")
        Me.dtpTransTime6.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTransTime6.Name = "dtpTransTime6"
        Me.dtpTransTime6.ShowUpDown = True
        Me.dtpTransTime6.Tag = "5"
        '
        'dtpTransTime7
        '
        resources.ApplyResources(Me.dtpTransTime7, "dtpTransTime7")
        Me.dtpTransTime7.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTransTime7.Name = "dtpTransTime7"
        Me.dtpTransTime7.ShowUpDown = True
        Me.dtpTransTime7.Tag = "6"
        '
        'taTblSystem
        '
        Me.taTblSystem.ClearBeforeFill = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.nud7)
        Me.GroupBox2.Controls.Add(Me.nud6)
        Me.GroupBox2.Controls.Add(Me.nud5)
        Me.GroupBox2.Controls.Add(Me.nud4)
        Me.GroupBox2.Controls.Add(Me.nud3)
        Me.GroupBox2.Controls.Add(Me.nud2)
        Me.GroupBox2.Controls.Add(Me.nud1)
        Me.GroupBox2.Controls.Add(Me.lblPM2)
        Me.GroupBox2.Controls.Add(Me.lblPM7)
        Me.GroupBox2.Controls.Add(Me.lblPM6)
        Me.GroupBox2.Controls.Add(Me.lblPM5)
        Me.GroupBox2.Controls.Add(Me.lblPM4)
        Me.GroupBox2.Controls.Add(Me.lblPM3)
        Me.GroupBox2.Controls.Add(Me.lblPM1)
        Me.GroupBox2.Controls.Add(Me.dtpTransTime7)
        Me.GroupBox2.Controls.Add(Me.dtpTransTime6)
        Me.GroupBox2.Controls.Add(Me.dtpTransTime5)
        Me.GroupBox2.Controls.Add(Me.dtpTransTime4)
        Me.GroupBox2.Controls.Add(Me.dtpTransTime3)
        Me.GroupBox2.Controls.Add(Me.dtpTransTime2)
        Me.GroupBox2.Controls.Add(Me.dtpTransTime1)
        Me.GroupBox2.Controls.Add(Me.lblTransTimeOfDay)
        Me.GroupBox2.Controls.Add(Me.lblTimeHeading)
        Me.GroupBox2.Controls.Add(Me.PictureBox1)
        Me.GroupBox2.Controls.Add(Me.PictureBox2)
        Me.GroupBox2.Controls.Add(Me.lblForNotes)
        Me.GroupBox2.Controls.Add(Me.btnNote7)
        Me.GroupBox2.Controls.Add(Me.btnNote6)
        Me.GroupBox2.Controls.Add(Me.btnNote5)
        Me.GroupBox2.Controls.Add(Me.btnNote4)
        Me.GroupBox2.Controls.Add(Me.btnNote3)
        Me.GroupBox2.Controls.Add(Me.btnNote2)
        Me.GroupBox2.Controls.Add(Me.btnNote1)
        Me.GroupBox2.Controls.Add(Me.lblDate7)
        Me.GroupBox2.Controls.Add(Me.lblDate6)
        Me.GroupBox2.Controls.Add(Me.lblDate5)
        Me.GroupBox2.Controls.Add(Me.lblDate4)
        Me.GroupBox2.Controls.Add(Me.lblDate3)
        Me.GroupBox2.Controls.Add(Me.lblDate2)
        Me.GroupBox2.Controls.Add(Me.lblDate1)
        Me.GroupBox2.Controls.Add(Me.cbDay7)
        Me.GroupBox2.Controls.Add(Me.cbDay6)
        Me.GroupBox2.Controls.Add(Me.cbDay5)
        Me.GroupBox2.Controls.Add(Me.cbDay4)
        Me.GroupBox2.Controls.Add(Me.cbDay3)
        Me.GroupBox2.Controls.Add(Me.cbDay2)
        Me.GroupBox2.Controls.Add(Me.cbDay1)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'nud7
        '
        Me.nud7.DecimalPlaces = 2
        Me.nud7.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        resources.ApplyResources(Me.nud7, "nud7")
        Me.nud7.Maximum = New Decimal(New Integer() {2359, 0, 0, 131072})
        Me.nud7.Name = "nud7"
        Me.nud7.Value = New Decimal(New Integer() {800, 0, 0, 131072})
        '
        'nud6
        '
        Me.nud6.DecimalPlaces = 2
        Me.nud6.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        resources.ApplyResources(Me.nud6, "nud6")
        Me.nud6.Maximum = New Decimal(New Integer() {2359, 0, 0, 131072})
        Me.nud6.Name = "nud6"
        Me.nud6.Value = New Decimal(New Integer() {800, 0, 0, 131072})
        '
        'nud5
        '
        Me.nud5.DecimalPlaces = 2
        Me.nud5.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        resources.ApplyResources(Me.nud5, "nud5")
        Me.nud5.Maximum = New Decimal(New Integer() {2359, 0, 0, 131072})
        Me.nud5.Name = "nud5"
        Me.nud5.Value = New Decimal(New Integer() {800, 0, 0, 131072})
        '
        'nud4
        '
        Me.nud4.DecimalPlaces = 2
        Me.nud4.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        resources.ApplyResources(Me.nud4, "nud4")
        Me.nud4.Maximum = New Decimal(New Integer() {2359, 0, 0, 131072})
        Me.nud4.Name = "nud4"
        Me.nud4.Value = New Decimal(New Integer() {800, 0, 0, 131072})
        '
        'nud3
        '
        Me.nud3.DecimalPlaces = 2
        Me.nud3.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        resources.ApplyResources(Me.nud3, "nud3")
        Me.nud3.Maximum = New Decimal(New Integer() {2359, 0, 0, 131072})
        Me.nud3.Name = "nud3"
        Me.nud3.Value = New Decimal(New Integer() {800, 0, 0, 131072})
        '
        'nud2
        '
        Me.nud2.DecimalPlaces = 2
        Me.nud2.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        resources.ApplyResources(Me.nud2, "nud2")
        Me.nud2.Maximum = New Decimal(New Integer() {2359, 0, 0, 131072})
        Me.nud2.Name = "nud2"
        Me.nud2.Value = New Decimal(New Integer() {800, 0, 0, 131072})
        '
        'nud1
        '
        Me.nud1.DecimalPlaces = 2
        Me.nud1.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        resources.ApplyResources(Me.nud1, "nud1")
        Me.nud1.Maximum = New Decimal(New Integer() {2359, 0, 0, 131072})
        Me.nud1.Name = "nud1"
        Me.nud1.Value = New Decimal(New Integer() {800, 0, 0, 131072})
        '
        'lblPM2
        '
        resources.ApplyResources(Me.lblPM2, "lblPM2")
        Me.lblPM2.Name = "lblPM2"
        '
        'lblPM7
        '
        resources.ApplyResources(Me.lblPM7, "lblPM7")
        Me.lblPM7.Name = "lblPM7"
        '
        'lblPM6
        '
        resources.ApplyResources(Me.lblPM6, "lblPM6")
        Me.lblPM6.Name = "lblPM6"
        '
        'lblPM5
        '
        resources.ApplyResources(Me.lblPM5, "lblPM5")
        Me.lblPM5.Name = "lblPM5"
        '
        'lblPM4
        '
        resources.ApplyResources(Me.lblPM4, "lblPM4")
        Me.lblPM4.Name = "lblPM4"
        '
        'lblPM3
        '
        resources.ApplyResources(Me.lblPM3, "lblPM3")
        Me.lblPM3.Name = "lblPM3"
        '
        'lblPM1
        '
        resources.ApplyResources(Me.lblPM1, "lblPM1")
        Me.lblPM1.Name = "lblPM1"
        '
        'cboxNegative
        '
        resources.ApplyResources(Me.cboxNegative, "cboxNegative")
        Me.cboxNegative.Name = "cboxNegative"
        Me.cboxNegative.UseVisualStyleBackColor = True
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
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'cboxPtrStation
        '
        Me.cboxPtrStation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboxPtrStation, "cboxPtrStation")
        Me.cboxPtrStation.FormattingEnabled = True
        Me.cboxPtrStation.Name = "cboxPtrStation"
        Me.cboxPtrStation.Sorted = True
        '
        'InsertTimeAmount
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cboxPtrStation)
        Me.Controls.Add(Me.lblPtrCpmpany)
        Me.Controls.Add(Me.cboxPtrCompany)
        Me.Controls.Add(Me.lblPtrLocation)
        Me.Controls.Add(Me.cboxPtrLocation)
        Me.Controls.Add(Me.lblPtrDepartment)
        Me.Controls.Add(Me.cboxPtrDepartment)
        Me.Controls.Add(Me.lblPtrShift)
        Me.Controls.Add(Me.cboxPtrShift)
        Me.Controls.Add(Me.cboxNegative)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.lblAllNotes)
        Me.Controls.Add(Me.btnAllNotes)
        Me.Controls.Add(Me.btnSaveQuit)
        Me.Controls.Add(Me.lblDate)
        Me.Controls.Add(Me.lblTransactionType)
        Me.Controls.Add(Me.cboxTransactionType)
        Me.Controls.Add(Me.cboxProfileNameLong)
        Me.Controls.Add(Me.lblNameLong)
        Me.Controls.Add(Me.lblCalendar)
        Me.Controls.Add(Me.btnQuitCancel)
        Me.Controls.Add(Me.btnSaveAdd)
        Me.Controls.Add(Me.lblStartDate)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "InsertTimeAmount"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsTransaction, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblTransactions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblProfile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblLocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblDepartment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblShift, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblCompany, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.nud7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblDate7 As System.Windows.Forms.Label
    Friend WithEvents lblDate6 As System.Windows.Forms.Label
    Friend WithEvents lblDate5 As System.Windows.Forms.Label
    Friend WithEvents lblDate4 As System.Windows.Forms.Label
    Friend WithEvents lblDate3 As System.Windows.Forms.Label
    Friend WithEvents lblDate2 As System.Windows.Forms.Label
    Friend WithEvents lblDate1 As System.Windows.Forms.Label
    Friend WithEvents cbDay7 As System.Windows.Forms.CheckBox
    Friend WithEvents cbDay6 As System.Windows.Forms.CheckBox
    Friend WithEvents cbDay5 As System.Windows.Forms.CheckBox
    Friend WithEvents cbDay4 As System.Windows.Forms.CheckBox
    Friend WithEvents cbDay3 As System.Windows.Forms.CheckBox
    Friend WithEvents cbDay2 As System.Windows.Forms.CheckBox
    Friend WithEvents cbDay1 As System.Windows.Forms.CheckBox
    Friend WithEvents lblStartDate As System.Windows.Forms.Label
    Friend WithEvents btnQuitCancel As System.Windows.Forms.Button
    Friend WithEvents btnSaveAdd As System.Windows.Forms.Button
    Friend WithEvents lblCalendar As System.Windows.Forms.Label
    Friend WithEvents cboxProfileNameLong As System.Windows.Forms.ComboBox
    Friend WithEvents lblNameLong As System.Windows.Forms.Label
    Friend WithEvents lblTransactionType As System.Windows.Forms.Label
    Friend WithEvents cboxTransactionType As System.Windows.Forms.ComboBox
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents tamInsertTimeAmount As FenlaLor.DSTransactionTableAdapters.TableAdapterManager
    Friend WithEvents taTblProfile As FenlaLor.DSTransactionTableAdapters.tblProfileTableAdapter
    Friend WithEvents taTblTransactions As FenlaLor.DSTransactionTableAdapters.tblTransactions1TableAdapter
    Friend WithEvents dsTransaction As FenlaLor.DSTransaction
    Friend WithEvents bsTblTransactions As System.Windows.Forms.BindingSource
    Friend WithEvents bsTblProfile As System.Windows.Forms.BindingSource
    Friend WithEvents btnSaveQuit As System.Windows.Forms.Button
    Friend WithEvents btnNote1 As System.Windows.Forms.Button
    Friend WithEvents btnNote2 As System.Windows.Forms.Button
    Friend WithEvents btnNote3 As System.Windows.Forms.Button
    Friend WithEvents btnNote4 As System.Windows.Forms.Button
    Friend WithEvents btnNote5 As System.Windows.Forms.Button
    Friend WithEvents btnNote6 As System.Windows.Forms.Button
    Friend WithEvents btnNote7 As System.Windows.Forms.Button
    Friend WithEvents lblForNotes As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents lblTimeHeading As System.Windows.Forms.Label
    Friend WithEvents btnAllNotes As System.Windows.Forms.Button
    Friend WithEvents lblAllNotes As System.Windows.Forms.Label
    Friend WithEvents bsTblLocation As System.Windows.Forms.BindingSource
    Friend WithEvents bsTblDepartment As System.Windows.Forms.BindingSource
    Friend WithEvents taTblLocation As FenlaLor.DSTransactionTableAdapters.tblLocationTableAdapter
    Friend WithEvents taTblDepartment As FenlaLor.DSTransactionTableAdapters.tblDepartmentTableAdapter
    Friend WithEvents bsTblShift As System.Windows.Forms.BindingSource
    Friend WithEvents taTblShift As FenlaLor.DSTransactionTableAdapters.tblShiftTableAdapter
    Friend WithEvents bsTblCompany As System.Windows.Forms.BindingSource
    Friend WithEvents taTblCompany As FenlaLor.DSTransactionTableAdapters.tblCompanyTableAdapter
    Friend WithEvents lblTransTimeOfDay As System.Windows.Forms.Label
    Friend WithEvents dtpTransTime1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpTransTime2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpTransTime3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpTransTime4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpTransTime5 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpTransTime6 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpTransTime7 As System.Windows.Forms.DateTimePicker
    Friend WithEvents taTblSystem As FenlaLor.DSTransactionTableAdapters.tblSystemTableAdapter
    Friend WithEvents taTransactions1 As FenlaLor.DSTransactionTableAdapters.tblTransactions1TableAdapter
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cboxNegative As System.Windows.Forms.CheckBox
    Friend WithEvents lblPM1 As System.Windows.Forms.Label
    Friend WithEvents lblPM2 As System.Windows.Forms.Label
    Friend WithEvents lblPM7 As System.Windows.Forms.Label
    Friend WithEvents lblPM6 As System.Windows.Forms.Label
    Friend WithEvents lblPM5 As System.Windows.Forms.Label
    Friend WithEvents lblPM4 As System.Windows.Forms.Label
    Friend WithEvents lblPM3 As System.Windows.Forms.Label
    Friend WithEvents lblPtrCpmpany As System.Windows.Forms.Label
    Friend WithEvents cboxPtrCompany As System.Windows.Forms.ComboBox
    Friend WithEvents lblPtrLocation As System.Windows.Forms.Label
    Friend WithEvents cboxPtrLocation As System.Windows.Forms.ComboBox
    Friend WithEvents lblPtrDepartment As System.Windows.Forms.Label
    Friend WithEvents cboxPtrDepartment As System.Windows.Forms.ComboBox
    Friend WithEvents lblPtrShift As System.Windows.Forms.Label
    Friend WithEvents cboxPtrShift As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboxPtrStation As System.Windows.Forms.ComboBox
    Friend WithEvents nud7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud1 As System.Windows.Forms.NumericUpDown
End Class
