Partial Class AddOrEditOvertime
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim lblTimesRate1 As System.Windows.Forms.Label
        Dim lblSundayOverRate1 As System.Windows.Forms.Label
        Dim lblSaturdayOverRate1 As System.Windows.Forms.Label
        Dim lbl7thOverRate1 As System.Windows.Forms.Label
        Dim lbl6thOverRate1 As System.Windows.Forms.Label
        Dim lblHolidayOverRate1 As System.Windows.Forms.Label
        Dim lblTimesRate2 As System.Windows.Forms.Label
        Dim lblSundayOverRate2 As System.Windows.Forms.Label
        Dim lblSaturdayOverRate2 As System.Windows.Forms.Label
        Dim lbl7thDayOverRate2 As System.Windows.Forms.Label
        Dim lblHolidayOverRate2 As System.Windows.Forms.Label
        Dim lblTimesRate3 As System.Windows.Forms.Label
        Dim lblSundayOverRate3 As System.Windows.Forms.Label
        Dim lblSaturdayOverRate3 As System.Windows.Forms.Label
        Dim lbl7thDayOverRate3 As System.Windows.Forms.Label
        Dim lbl6thDayOverRate3 As System.Windows.Forms.Label
        Dim lblHolidayOverRate3 As System.Windows.Forms.Label
        Dim lbl6thDayOverRate2 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddOrEditOvertime))
        Me.lblRate1 = New System.Windows.Forms.Label()
        Me.lblRate16thDay1 = New System.Windows.Forms.Label()
        Me.lblRate1Holiday1 = New System.Windows.Forms.Label()
        Me.tabctrlAddNewOvertime = New System.Windows.Forms.TabControl()
        Me.tabGeneral = New System.Windows.Forms.TabPage()
        Me.gbBereaver = New System.Windows.Forms.GroupBox()
        Me.rbBereaverNo = New System.Windows.Forms.RadioButton()
        Me.rbBereaverYes = New System.Windows.Forms.RadioButton()
        Me.lblBereaver = New System.Windows.Forms.Label()
        Me.gbJury = New System.Windows.Forms.GroupBox()
        Me.rbJuryNo = New System.Windows.Forms.RadioButton()
        Me.rbJuryYes = New System.Windows.Forms.RadioButton()
        Me.lblJury = New System.Windows.Forms.Label()
        Me.gbPTO = New System.Windows.Forms.GroupBox()
        Me.rbPTONo = New System.Windows.Forms.RadioButton()
        Me.rbPTOYes = New System.Windows.Forms.RadioButton()
        Me.lblPTO = New System.Windows.Forms.Label()
        Me.gbSick = New System.Windows.Forms.GroupBox()
        Me.rbSickNo = New System.Windows.Forms.RadioButton()
        Me.rbSickYes = New System.Windows.Forms.RadioButton()
        Me.lblSick = New System.Windows.Forms.Label()
        Me.gbVacation = New System.Windows.Forms.GroupBox()
        Me.rbVacationNo = New System.Windows.Forms.RadioButton()
        Me.rbVacationYes = New System.Windows.Forms.RadioButton()
        Me.lblVacation = New System.Windows.Forms.Label()
        Me.gbHoliday = New System.Windows.Forms.GroupBox()
        Me.rbHolidayNo = New System.Windows.Forms.RadioButton()
        Me.rbHolidayYes = New System.Windows.Forms.RadioButton()
        Me.lblHoliday = New System.Windows.Forms.Label()
        Me.txtOvertimeName = New System.Windows.Forms.TextBox()
        Me.lblOvertimeName = New System.Windows.Forms.Label()
        Me.tabPayRate1 = New System.Windows.Forms.TabPage()
        Me.btnPR1DayParts = New System.Windows.Forms.Button()
        Me.txtTimesRate1 = New System.Windows.Forms.TextBox()
        Me.gbByWeekRate1 = New System.Windows.Forms.GroupBox()
        Me.txtByWeekOverRate1 = New System.Windows.Forms.TextBox()
        Me.cboxByWeekEnabledRate1 = New System.Windows.Forms.CheckBox()
        Me.lblByWeekOverRate1 = New System.Windows.Forms.Label()
        Me.lblByWeekHoursRate1 = New System.Windows.Forms.Label()
        Me.gpBySpecialDayRate1 = New System.Windows.Forms.GroupBox()
        Me.txtSundayRate1 = New System.Windows.Forms.TextBox()
        Me.txtSaturdayRate1 = New System.Windows.Forms.TextBox()
        Me.txt7thDayRate1 = New System.Windows.Forms.TextBox()
        Me.lblSundayHoursRate1 = New System.Windows.Forms.Label()
        Me.lblSaturdayHoursRate1 = New System.Windows.Forms.Label()
        Me.lbl7thDayHoursRate1 = New System.Windows.Forms.Label()
        Me.lbl6thDayHoursRate1 = New System.Windows.Forms.Label()
        Me.txt6thDayRate1 = New System.Windows.Forms.TextBox()
        Me.cboxBySundayRate1 = New System.Windows.Forms.CheckBox()
        Me.cboxBySaturdayRate1 = New System.Windows.Forms.CheckBox()
        Me.cboxBy7thDayRate1 = New System.Windows.Forms.CheckBox()
        Me.cboxBy6thDayRate1 = New System.Windows.Forms.CheckBox()
        Me.lblHolidayHoursRate1 = New System.Windows.Forms.Label()
        Me.txtHolidayRate1 = New System.Windows.Forms.TextBox()
        Me.cboxByHolidayRate1 = New System.Windows.Forms.CheckBox()
        Me.gbByDayRate1 = New System.Windows.Forms.GroupBox()
        Me.txtByDayOverRate1 = New System.Windows.Forms.TextBox()
        Me.cboxByDayEnabledRate1 = New System.Windows.Forms.CheckBox()
        Me.lblByDayHoursRate1 = New System.Windows.Forms.Label()
        Me.lblByDayOverRate1 = New System.Windows.Forms.Label()
        Me.tabPayRate2 = New System.Windows.Forms.TabPage()
        Me.btnPR2DayParts = New System.Windows.Forms.Button()
        Me.txtTimesRate2 = New System.Windows.Forms.TextBox()
        Me.gbByWeekRate2 = New System.Windows.Forms.GroupBox()
        Me.txtByWeekOverRate2 = New System.Windows.Forms.TextBox()
        Me.cboxByWeekEnabledRate2 = New System.Windows.Forms.CheckBox()
        Me.lblByWeekOverRate2 = New System.Windows.Forms.Label()
        Me.lblByWeekHoursRate2 = New System.Windows.Forms.Label()
        Me.gpBySpecialDayRate2 = New System.Windows.Forms.GroupBox()
        Me.cboxBySundayRate2 = New System.Windows.Forms.CheckBox()
        Me.txtSundayRate2 = New System.Windows.Forms.TextBox()
        Me.cboxBySaturdayRate2 = New System.Windows.Forms.CheckBox()
        Me.txtSaturdayRate2 = New System.Windows.Forms.TextBox()
        Me.cboxBy7thDayRate2 = New System.Windows.Forms.CheckBox()
        Me.txt7thDayRate2 = New System.Windows.Forms.TextBox()
        Me.cboxBy6thDayRate2 = New System.Windows.Forms.CheckBox()
        Me.cboxByHolidayRate2 = New System.Windows.Forms.CheckBox()
        Me.lblSundayHoursRate2 = New System.Windows.Forms.Label()
        Me.lblSaturdayHoursRate2 = New System.Windows.Forms.Label()
        Me.lbl7thDayHoursRate2 = New System.Windows.Forms.Label()
        Me.lbl6thDayHoursRate2 = New System.Windows.Forms.Label()
        Me.txt6thDayRate2 = New System.Windows.Forms.TextBox()
        Me.lblHolidayHoursRate2 = New System.Windows.Forms.Label()
        Me.txtHolidayRate2 = New System.Windows.Forms.TextBox()
        Me.gbByDayRate2 = New System.Windows.Forms.GroupBox()
        Me.txtByDayOverRate2 = New System.Windows.Forms.TextBox()
        Me.cboxByDayEnabledRate2 = New System.Windows.Forms.CheckBox()
        Me.lblByDayHoursRate2 = New System.Windows.Forms.Label()
        Me.lblByDayOverRate2 = New System.Windows.Forms.Label()
        Me.tabPayRate3 = New System.Windows.Forms.TabPage()
        Me.btnPR3DayParts = New System.Windows.Forms.Button()
        Me.txtTimesRate3 = New System.Windows.Forms.TextBox()
        Me.gbByWeekRate3 = New System.Windows.Forms.GroupBox()
        Me.txtByWeekOverRate3 = New System.Windows.Forms.TextBox()
        Me.cboxByWeekEnabledRate3 = New System.Windows.Forms.CheckBox()
        Me.lblByWeekOverRate3 = New System.Windows.Forms.Label()
        Me.lblByWeekHoursRate3 = New System.Windows.Forms.Label()
        Me.gpBySpecialDayRate3 = New System.Windows.Forms.GroupBox()
        Me.cboxBySundayRate3 = New System.Windows.Forms.CheckBox()
        Me.txtSundayRate3 = New System.Windows.Forms.TextBox()
        Me.cboxBySaturdayRate3 = New System.Windows.Forms.CheckBox()
        Me.txtSaturdayRate3 = New System.Windows.Forms.TextBox()
        Me.cboxBy7thDayRate3 = New System.Windows.Forms.CheckBox()
        Me.txt7thDayRate3 = New System.Windows.Forms.TextBox()
        Me.cboxBy6thDayRate3 = New System.Windows.Forms.CheckBox()
        Me.cboxByHolidayRate3 = New System.Windows.Forms.CheckBox()
        Me.lblSundayHoursRate3 = New System.Windows.Forms.Label()
        Me.lblSaturdayHoursRate3 = New System.Windows.Forms.Label()
        Me.lbl7thDayHoursRate3 = New System.Windows.Forms.Label()
        Me.lbl6thDayHoursRate3 = New System.Windows.Forms.Label()
        Me.txt6thDayRate3 = New System.Windows.Forms.TextBox()
        Me.lblHolidayHoursRate3 = New System.Windows.Forms.Label()
        Me.txtHolidayRate3 = New System.Windows.Forms.TextBox()
        Me.gbByDayRate3 = New System.Windows.Forms.GroupBox()
        Me.txtByDayOverRate3 = New System.Windows.Forms.TextBox()
        Me.cboxByDayEnabledRate3 = New System.Windows.Forms.CheckBox()
        Me.lblByDayHoursRate3 = New System.Windows.Forms.Label()
        Me.lblByDayOverRate3 = New System.Windows.Forms.Label()
        Me.tabDayParts456 = New System.Windows.Forms.TabPage()
        Me.btnPR6DayParts = New System.Windows.Forms.Button()
        Me.btnPR5DayParts = New System.Windows.Forms.Button()
        Me.btnPR4DayParts = New System.Windows.Forms.Button()
        Me.btnQuitSave = New System.Windows.Forms.Button()
        Me.btnQuitCancel = New System.Windows.Forms.Button()
        Me.txtRate1SundayHours = New System.Windows.Forms.TextBox()
        Me.txtRate1SaturdayHours = New System.Windows.Forms.TextBox()
        Me.txtRate16thDayHours = New System.Windows.Forms.TextBox()
        Me.txtRate17thDayHours = New System.Windows.Forms.TextBox()
        Me.txtRate1Pay = New System.Windows.Forms.TextBox()
        Me.gbRate1ByWeek = New System.Windows.Forms.GroupBox()
        Me.txtRate1WeekHours = New System.Windows.Forms.TextBox()
        Me.lblRate1ByWeek1 = New System.Windows.Forms.Label()
        Me.lblRate1ByWeek2 = New System.Windows.Forms.Label()
        Me.gbRate1Special = New System.Windows.Forms.GroupBox()
        Me.lblRate1Holiday2 = New System.Windows.Forms.Label()
        Me.txtRate1HolidayHours = New System.Windows.Forms.TextBox()
        Me.gbRate1ByDay = New System.Windows.Forms.GroupBox()
        Me.txtRate1DayHours = New System.Windows.Forms.TextBox()
        Me.lblRate1ByDay2 = New System.Windows.Forms.Label()
        Me.lblRateByDay1 = New System.Windows.Forms.Label()
        Me.dsSetup = New FenlaLor.DSSetup()
        Me.taTblOvertime = New FenlaLor.DSSetupTableAdapters.tblOvertimeTableAdapter()
        Me.tamAddOrEditOvertime = New FenlaLor.DSSetupTableAdapters.TableAdapterManager()
        Me.bsTblOvertime = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnHelp = New System.Windows.Forms.Button()
        lblTimesRate1 = New System.Windows.Forms.Label()
        lblSundayOverRate1 = New System.Windows.Forms.Label()
        lblSaturdayOverRate1 = New System.Windows.Forms.Label()
        lbl7thOverRate1 = New System.Windows.Forms.Label()
        lbl6thOverRate1 = New System.Windows.Forms.Label()
        lblHolidayOverRate1 = New System.Windows.Forms.Label()
        lblTimesRate2 = New System.Windows.Forms.Label()
        lblSundayOverRate2 = New System.Windows.Forms.Label()
        lblSaturdayOverRate2 = New System.Windows.Forms.Label()
        lbl7thDayOverRate2 = New System.Windows.Forms.Label()
        lblHolidayOverRate2 = New System.Windows.Forms.Label()
        lblTimesRate3 = New System.Windows.Forms.Label()
        lblSundayOverRate3 = New System.Windows.Forms.Label()
        lblSaturdayOverRate3 = New System.Windows.Forms.Label()
        lbl7thDayOverRate3 = New System.Windows.Forms.Label()
        lbl6thDayOverRate3 = New System.Windows.Forms.Label()
        lblHolidayOverRate3 = New System.Windows.Forms.Label()
        lbl6thDayOverRate2 = New System.Windows.Forms.Label()
        Me.tabctrlAddNewOvertime.SuspendLayout()
        Me.tabGeneral.SuspendLayout()
        Me.gbBereaver.SuspendLayout()
        Me.gbJury.SuspendLayout()
        Me.gbPTO.SuspendLayout()
        Me.gbSick.SuspendLayout()
        Me.gbVacation.SuspendLayout()
        Me.gbHoliday.SuspendLayout()
        Me.tabPayRate1.SuspendLayout()
        Me.gbByWeekRate1.SuspendLayout()
        Me.gpBySpecialDayRate1.SuspendLayout()
        Me.gbByDayRate1.SuspendLayout()
        Me.tabPayRate2.SuspendLayout()
        Me.gbByWeekRate2.SuspendLayout()
        Me.gpBySpecialDayRate2.SuspendLayout()
        Me.gbByDayRate2.SuspendLayout()
        Me.tabPayRate3.SuspendLayout()
        Me.gbByWeekRate3.SuspendLayout()
        Me.gpBySpecialDayRate3.SuspendLayout()
        Me.gbByDayRate3.SuspendLayout()
        Me.tabDayParts456.SuspendLayout()
        Me.gbRate1ByWeek.SuspendLayout()
        Me.gbRate1Special.SuspendLayout()
        Me.gbRate1ByDay.SuspendLayout()
        CType(Me.dsSetup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblOvertime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTimesRate1
        '
        resources.ApplyResources(lblTimesRate1, "lblTimesRate1")
        lblTimesRate1.Name = "lblTimesRate1"
        '
        'lblSundayOverRate1
        '
        resources.ApplyResources(lblSundayOverRate1, "lblSundayOverRate1")
        lblSundayOverRate1.Name = "lblSundayOverRate1"
        '
        'lblSaturdayOverRate1
        '
        resources.ApplyResources(lblSaturdayOverRate1, "lblSaturdayOverRate1")
        lblSaturdayOverRate1.Name = "lblSaturdayOverRate1"
        '
        'lbl7thOverRate1
        '
        resources.ApplyResources(lbl7thOverRate1, "lbl7thOverRate1")
        lbl7thOverRate1.Name = "lbl7thOverRate1"
        '
        'lbl6thOverRate1
        '
        resources.ApplyResources(lbl6thOverRate1, "lbl6thOverRate1")
        lbl6thOverRate1.Name = "lbl6thOverRate1"
        '
        'lblHolidayOverRate1
        '
        resources.ApplyResources(lblHolidayOverRate1, "lblHolidayOverRate1")
        lblHolidayOverRate1.Name = "lblHolidayOverRate1"
        '
        'lblTimesRate2
        '
        resources.ApplyResources(lblTimesRate2, "lblTimesRate2")
        lblTimesRate2.Name = "lblTimesRate2"
        '
        'lblSundayOverRate2
        '
        resources.ApplyResources(lblSundayOverRate2, "lblSundayOverRate2")
        lblSundayOverRate2.Name = "lblSundayOverRate2"
        '
        'lblSaturdayOverRate2
        '
        resources.ApplyResources(lblSaturdayOverRate2, "lblSaturdayOverRate2")
        lblSaturdayOverRate2.Name = "lblSaturdayOverRate2"
        '
        'lbl7thDayOverRate2
        '
        resources.ApplyResources(lbl7thDayOverRate2, "lbl7thDayOverRate2")
        lbl7thDayOverRate2.Name = "lbl7thDayOverRate2"
        '
        'lblHolidayOverRate2
        '
        resources.ApplyResources(lblHolidayOverRate2, "lblHolidayOverRate2")
        lblHolidayOverRate2.Name = "lblHolidayOverRate2"
        '
        'lblTimesRate3
        '
        resources.ApplyResources(lblTimesRate3, "lblTimesRate3")
        lblTimesRate3.Name = "lblTimesRate3"
        '
        'lblSundayOverRate3
        '
        resources.ApplyResources(lblSundayOverRate3, "lblSundayOverRate3")
        lblSundayOverRate3.Name = "lblSundayOverRate3"
        '
        'lblSaturdayOverRate3
        '
        resources.ApplyResources(lblSaturdayOverRate3, "lblSaturdayOverRate3")
        lblSaturdayOverRate3.Name = "lblSaturdayOverRate3"
        '
        'lbl7thDayOverRate3
        '
        resources.ApplyResources(lbl7thDayOverRate3, "lbl7thDayOverRate3")
        lbl7thDayOverRate3.Name = "lbl7thDayOverRate3"
        '
        'lbl6thDayOverRate3
        '
        resources.ApplyResources(lbl6thDayOverRate3, "lbl6thDayOverRate3")
        lbl6thDayOverRate3.Name = "lbl6thDayOverRate3"
        '
        'lblHolidayOverRate3
        '
        resources.ApplyResources(lblHolidayOverRate3, "lblHolidayOverRate3")
        lblHolidayOverRate3.Name = "lblHolidayOverRate3"
        '
        'lbl6thDayOverRate2
        '
        resources.ApplyResources(lbl6thDayOverRate2, "lbl6thDayOverRate2")
        lbl6thDayOverRate2.Name = "lbl6thDayOverRate2"
        '
        'lblRate1
        '
        resources.ApplyResources(Me.lblRate1, "lblRate1")
        Me.lblRate1.Name = "lblRate1"
        '
        'lblRate16thDay1
        '
        resources.ApplyResources(Me.lblRate16thDay1, "lblRate16thDay1")
        Me.lblRate16thDay1.Name = "lblRate16thDay1"
        '
        'lblRate1Holiday1
        '
        resources.ApplyResources(Me.lblRate1Holiday1, "lblRate1Holiday1")
        Me.lblRate1Holiday1.Name = "lblRate1Holiday1"
        '
        'tabctrlAddNewOvertime
        '
        Me.tabctrlAddNewOvertime.Controls.Add(Me.tabGeneral)
        Me.tabctrlAddNewOvertime.Controls.Add(Me.tabPayRate1)
        Me.tabctrlAddNewOvertime.Controls.Add(Me.tabPayRate2)
        Me.tabctrlAddNewOvertime.Controls.Add(Me.tabPayRate3)
        Me.tabctrlAddNewOvertime.Controls.Add(Me.tabDayParts456)
        resources.ApplyResources(Me.tabctrlAddNewOvertime, "tabctrlAddNewOvertime")
        Me.tabctrlAddNewOvertime.Name = "tabctrlAddNewOvertime"
        Me.tabctrlAddNewOvertime.SelectedIndex = 0
        '
        'tabGeneral
        '
        Me.tabGeneral.BackColor = System.Drawing.Color.White
        Me.tabGeneral.Controls.Add(Me.gbBereaver)
        Me.tabGeneral.Controls.Add(Me.gbJury)
        Me.tabGeneral.Controls.Add(Me.gbPTO)
        Me.tabGeneral.Controls.Add(Me.gbSick)
        Me.tabGeneral.Controls.Add(Me.gbVacation)
        Me.tabGeneral.Controls.Add(Me.gbHoliday)
        Me.tabGeneral.Controls.Add(Me.txtOvertimeName)
        Me.tabGeneral.Controls.Add(Me.lblOvertimeName)
        resources.ApplyResources(Me.tabGeneral, "tabGeneral")
        Me.tabGeneral.Name = "tabGeneral"
        '
        'gbBereaver
        '
        Me.gbBereaver.Controls.Add(Me.rbBereaverNo)
        Me.gbBereaver.Controls.Add(Me.rbBereaverYes)
        Me.gbBereaver.Controls.Add(Me.lblBereaver)
        resources.ApplyResources(Me.gbBereaver, "gbBereaver")
        Me.gbBereaver.Name = "gbBereaver"
        Me.gbBereaver.TabStop = False
        '
        'rbBereaverNo
        '
        resources.ApplyResources(Me.rbBereaverNo, "rbBereaverNo")
        Me.rbBereaverNo.Checked = True
        Me.rbBereaverNo.Name = "rbBereaverNo"
        Me.rbBereaverNo.TabStop = True
        Me.rbBereaverNo.UseVisualStyleBackColor = True
        '
        'rbBereaverYes
        '
        resources.ApplyResources(Me.rbBereaverYes, "rbBereaverYes")
        Me.rbBereaverYes.Name = "rbBereaverYes"
        Me.rbBereaverYes.UseVisualStyleBackColor = True
        '
        'lblBereaver
        '
        resources.ApplyResources(Me.lblBereaver, "lblBereaver")
        Me.lblBereaver.Name = "lblBereaver"
        '
        'gbJury
        '
        Me.gbJury.Controls.Add(Me.rbJuryNo)
        Me.gbJury.Controls.Add(Me.rbJuryYes)
        Me.gbJury.Controls.Add(Me.lblJury)
        resources.ApplyResources(Me.gbJury, "gbJury")
        Me.gbJury.Name = "gbJury"
        Me.gbJury.TabStop = False
        '
        'rbJuryNo
        '
        resources.ApplyResources(Me.rbJuryNo, "rbJuryNo")
        Me.rbJuryNo.Checked = True
        Me.rbJuryNo.Name = "rbJuryNo"
        Me.rbJuryNo.TabStop = True
        Me.rbJuryNo.UseVisualStyleBackColor = True
        '
        'rbJuryYes
        '
        resources.ApplyResources(Me.rbJuryYes, "rbJuryYes")
        Me.rbJuryYes.Name = "rbJuryYes"
        Me.rbJuryYes.UseVisualStyleBackColor = True
        '
        'lblJury
        '
        resources.ApplyResources(Me.lblJury, "lblJury")
        Me.lblJury.Name = "lblJury"
        '
        'gbPTO
        '
        Me.gbPTO.Controls.Add(Me.rbPTONo)
        Me.gbPTO.Controls.Add(Me.rbPTOYes)
        Me.gbPTO.Controls.Add(Me.lblPTO)
        resources.ApplyResources(Me.gbPTO, "gbPTO")
        Me.gbPTO.Name = "gbPTO"
        Me.gbPTO.TabStop = False
        '
        'rbPTONo
        '
        resources.ApplyResources(Me.rbPTONo, "rbPTONo")
        Me.rbPTONo.Checked = True
        Me.rbPTONo.Name = "rbPTONo"
        Me.rbPTONo.TabStop = True
        Me.rbPTONo.UseVisualStyleBackColor = True
        '
        'rbPTOYes
        '
        resources.ApplyResources(Me.rbPTOYes, "rbPTOYes")
        Me.rbPTOYes.Name = "rbPTOYes"
        Me.rbPTOYes.UseVisualStyleBackColor = True
        '
        'lblPTO
        '
        resources.ApplyResources(Me.lblPTO, "lblPTO")
        Me.lblPTO.Name = "lblPTO"
        '
        'gbSick
        '
        Me.gbSick.Controls.Add(Me.rbSickNo)
        Me.gbSick.Controls.Add(Me.rbSickYes)
        Me.gbSick.Controls.Add(Me.lblSick)
        resources.ApplyResources(Me.gbSick, "gbSick")
        Me.gbSick.Name = "gbSick"
        Me.gbSick.TabStop = False
        '
        'rbSickNo
        '
        resources.ApplyResources(Me.rbSickNo, "rbSickNo")
        Me.rbSickNo.Checked = True
        Me.rbSickNo.Name = "rbSickNo"
        Me.rbSickNo.TabStop = True
        Me.rbSickNo.UseVisualStyleBackColor = True
        '
        'rbSickYes
        '
        resources.ApplyResources(Me.rbSickYes, "rbSickYes")
        Me.rbSickYes.Name = "rbSickYes"
        Me.rbSickYes.UseVisualStyleBackColor = True
        '
        'lblSick
        '
        resources.ApplyResources(Me.lblSick, "lblSick")
        Me.lblSick.Name = "lblSick"
        '
        'gbVacation
        '
        Me.gbVacation.Controls.Add(Me.rbVacationNo)
        Me.gbVacation.Controls.Add(Me.rbVacationYes)
        Me.gbVacation.Controls.Add(Me.lblVacation)
        resources.ApplyResources(Me.gbVacation, "gbVacation")
        Me.gbVacation.Name = "gbVacation"
        Me.gbVacation.TabStop = False
        '
        'rbVacationNo
        '
        resources.ApplyResources(Me.rbVacationNo, "rbVacationNo")
        Me.rbVacationNo.Checked = True
        Me.rbVacationNo.Name = "rbVacationNo"
        Me.rbVacationNo.TabStop = True
        Me.rbVacationNo.UseVisualStyleBackColor = True
        '
        'rbVacationYes
        '
        resources.ApplyResources(Me.rbVacationYes, "rbVacationYes")
        Me.rbVacationYes.Name = "rbVacationYes"
        Me.rbVacationYes.UseVisualStyleBackColor = True
        '
        'lblVacation
        '
        resources.ApplyResources(Me.lblVacation, "lblVacation")
        Me.lblVacation.Name = "lblVacation"
        '
        'gbHoliday
        '
        Me.gbHoliday.Controls.Add(Me.rbHolidayNo)
        Me.gbHoliday.Controls.Add(Me.rbHolidayYes)
        Me.gbHoliday.Controls.Add(Me.lblHoliday)
        resources.ApplyResources(Me.gbHoliday, "gbHoliday")
        Me.gbHoliday.Name = "gbHoliday"
        Me.gbHoliday.TabStop = False
        '
        'rbHolidayNo
        '
        resources.ApplyResources(Me.rbHolidayNo, "rbHolidayNo")
        Me.rbHolidayNo.Checked = True
        Me.rbHolidayNo.Name = "rbHolidayNo"
        Me.rbHolidayNo.TabStop = True
        Me.rbHolidayNo.UseVisualStyleBackColor = True
        '
        'rbHolidayYes
        '
        resources.ApplyResources(Me.rbHolidayYes, "rbHolidayYes")
        Me.rbHolidayYes.Name = "rbHolidayYes"
        Me.rbHolidayYes.UseVisualStyleBackColor = True
        '
        'lblHoliday
        '
        resources.ApplyResources(Me.lblHoliday, "lblHoliday")
        Me.lblHoliday.Name = "lblHoliday"
        '
        'txtOvertimeName
        '
        resources.ApplyResources(Me.txtOvertimeName, "txtOvertimeName")
        Me.txtOvertimeName.Name = "txtOvertimeName"
        '
        'lblOvertimeName
        '
        resources.ApplyResources(Me.lblOvertimeName, "lblOvertimeName")
        Me.lblOvertimeName.Name = "lblOvertimeName"
        '
        'tabPayRate1
        '
        Me.tabPayRate1.BackColor = System.Drawing.Color.White
        Me.tabPayRate1.Controls.Add(Me.btnPR1DayParts)
        Me.tabPayRate1.Controls.Add(lblTimesRate1)
        Me.tabPayRate1.Controls.Add(Me.txtTimesRate1)
        Me.tabPayRate1.Controls.Add(Me.gbByWeekRate1)
        Me.tabPayRate1.Controls.Add(Me.gpBySpecialDayRate1)
        Me.tabPayRate1.Controls.Add(Me.gbByDayRate1)
        resources.ApplyResources(Me.tabPayRate1, "tabPayRate1")
        Me.tabPayRate1.Name = "tabPayRate1"
        Me.tabPayRate1.UseVisualStyleBackColor = True
        '
        'btnPR1DayParts
        '
        resources.ApplyResources(Me.btnPR1DayParts, "btnPR1DayParts")
        Me.btnPR1DayParts.Name = "btnPR1DayParts"
        Me.btnPR1DayParts.UseVisualStyleBackColor = True
        '
        'txtTimesRate1
        '
        resources.ApplyResources(Me.txtTimesRate1, "txtTimesRate1")
        Me.txtTimesRate1.Name = "txtTimesRate1"
        '
        'gbByWeekRate1
        '
        Me.gbByWeekRate1.Controls.Add(Me.txtByWeekOverRate1)
        Me.gbByWeekRate1.Controls.Add(Me.cboxByWeekEnabledRate1)
        Me.gbByWeekRate1.Controls.Add(Me.lblByWeekOverRate1)
        Me.gbByWeekRate1.Controls.Add(Me.lblByWeekHoursRate1)
        resources.ApplyResources(Me.gbByWeekRate1, "gbByWeekRate1")
        Me.gbByWeekRate1.Name = "gbByWeekRate1"
        Me.gbByWeekRate1.TabStop = False
        '
        'txtByWeekOverRate1
        '
        resources.ApplyResources(Me.txtByWeekOverRate1, "txtByWeekOverRate1")
        Me.txtByWeekOverRate1.Name = "txtByWeekOverRate1"
        '
        'cboxByWeekEnabledRate1
        '
        resources.ApplyResources(Me.cboxByWeekEnabledRate1, "cboxByWeekEnabledRate1")
        Me.cboxByWeekEnabledRate1.Name = "cboxByWeekEnabledRate1"
        Me.cboxByWeekEnabledRate1.TabStop = False
        '
        'lblByWeekOverRate1
        '
        resources.ApplyResources(Me.lblByWeekOverRate1, "lblByWeekOverRate1")
        Me.lblByWeekOverRate1.Name = "lblByWeekOverRate1"
        '
        'lblByWeekHoursRate1
        '
        resources.ApplyResources(Me.lblByWeekHoursRate1, "lblByWeekHoursRate1")
        Me.lblByWeekHoursRate1.Name = "lblByWeekHoursRate1"
        '
        'gpBySpecialDayRate1
        '
        Me.gpBySpecialDayRate1.Controls.Add(Me.txtSundayRate1)
        Me.gpBySpecialDayRate1.Controls.Add(Me.txtSaturdayRate1)
        Me.gpBySpecialDayRate1.Controls.Add(Me.txt7thDayRate1)
        Me.gpBySpecialDayRate1.Controls.Add(lblSundayOverRate1)
        Me.gpBySpecialDayRate1.Controls.Add(lblSaturdayOverRate1)
        Me.gpBySpecialDayRate1.Controls.Add(lbl7thOverRate1)
        Me.gpBySpecialDayRate1.Controls.Add(Me.lblSundayHoursRate1)
        Me.gpBySpecialDayRate1.Controls.Add(Me.lblSaturdayHoursRate1)
        Me.gpBySpecialDayRate1.Controls.Add(Me.lbl7thDayHoursRate1)
        Me.gpBySpecialDayRate1.Controls.Add(Me.lbl6thDayHoursRate1)
        Me.gpBySpecialDayRate1.Controls.Add(lbl6thOverRate1)
        Me.gpBySpecialDayRate1.Controls.Add(Me.txt6thDayRate1)
        Me.gpBySpecialDayRate1.Controls.Add(Me.cboxBySundayRate1)
        Me.gpBySpecialDayRate1.Controls.Add(Me.cboxBySaturdayRate1)
        Me.gpBySpecialDayRate1.Controls.Add(Me.cboxBy7thDayRate1)
        Me.gpBySpecialDayRate1.Controls.Add(Me.cboxBy6thDayRate1)
        Me.gpBySpecialDayRate1.Controls.Add(Me.lblHolidayHoursRate1)
        Me.gpBySpecialDayRate1.Controls.Add(lblHolidayOverRate1)
        Me.gpBySpecialDayRate1.Controls.Add(Me.txtHolidayRate1)
        Me.gpBySpecialDayRate1.Controls.Add(Me.cboxByHolidayRate1)
        resources.ApplyResources(Me.gpBySpecialDayRate1, "gpBySpecialDayRate1")
        Me.gpBySpecialDayRate1.Name = "gpBySpecialDayRate1"
        Me.gpBySpecialDayRate1.TabStop = False
        '
        'txtSundayRate1
        '
        resources.ApplyResources(Me.txtSundayRate1, "txtSundayRate1")
        Me.txtSundayRate1.Name = "txtSundayRate1"
        '
        'txtSaturdayRate1
        '
        resources.ApplyResources(Me.txtSaturdayRate1, "txtSaturdayRate1")
        Me.txtSaturdayRate1.Name = "txtSaturdayRate1"
        '
        'txt7thDayRate1
        '
        resources.ApplyResources(Me.txt7thDayRate1, "txt7thDayRate1")
        Me.txt7thDayRate1.Name = "txt7thDayRate1"
        '
        'lblSundayHoursRate1
        '
        resources.ApplyResources(Me.lblSundayHoursRate1, "lblSundayHoursRate1")
        Me.lblSundayHoursRate1.Name = "lblSundayHoursRate1"
        '
        'lblSaturdayHoursRate1
        '
        resources.ApplyResources(Me.lblSaturdayHoursRate1, "lblSaturdayHoursRate1")
        Me.lblSaturdayHoursRate1.Name = "lblSaturdayHoursRate1"
        '
        'lbl7thDayHoursRate1
        '
        resources.ApplyResources(Me.lbl7thDayHoursRate1, "lbl7thDayHoursRate1")
        Me.lbl7thDayHoursRate1.Name = "lbl7thDayHoursRate1"
        '
        'lbl6thDayHoursRate1
        '
        resources.ApplyResources(Me.lbl6thDayHoursRate1, "lbl6thDayHoursRate1")
        Me.lbl6thDayHoursRate1.Name = "lbl6thDayHoursRate1"
        '
        'txt6thDayRate1
        '
        resources.ApplyResources(Me.txt6thDayRate1, "txt6thDayRate1")
        Me.txt6thDayRate1.Name = "txt6thDayRate1"
        '
        'cboxBySundayRate1
        '
        resources.ApplyResources(Me.cboxBySundayRate1, "cboxBySundayRate1")
        Me.cboxBySundayRate1.Name = "cboxBySundayRate1"
        Me.cboxBySundayRate1.TabStop = False
        '
        'cboxBySaturdayRate1
        '
        resources.ApplyResources(Me.cboxBySaturdayRate1, "cboxBySaturdayRate1")
        Me.cboxBySaturdayRate1.Name = "cboxBySaturdayRate1"
        Me.cboxBySaturdayRate1.TabStop = False
        '
        'cboxBy7thDayRate1
        '
        resources.ApplyResources(Me.cboxBy7thDayRate1, "cboxBy7thDayRate1")
        Me.cboxBy7thDayRate1.Name = "cboxBy7thDayRate1"
        Me.cboxBy7thDayRate1.TabStop = False
        '
        'cboxBy6thDayRate1
        '
        resources.ApplyResources(Me.cboxBy6thDayRate1, "cboxBy6thDayRate1")
        Me.cboxBy6thDayRate1.Name = "cboxBy6thDayRate1"
        Me.cboxBy6thDayRate1.TabStop = False
        '
        'lblHolidayHoursRate1
        '
        resources.ApplyResources(Me.lblHolidayHoursRate1, "lblHolidayHoursRate1")
        Me.lblHolidayHoursRate1.Name = "lblHolidayHoursRate1"
        '
        'txtHolidayRate1
        '
        resources.ApplyResources(Me.txtHolidayRate1, "txtHolidayRate1")
        Me.txtHolidayRate1.Name = "txtHolidayRate1"
        '
        'cboxByHolidayRate1
        '
        resources.ApplyResources(Me.cboxByHolidayRate1, "cboxByHolidayRate1")
        Me.cboxByHolidayRate1.Name = "cboxByHolidayRate1"
        Me.cboxByHolidayRate1.TabStop = False
        '
        'gbByDayRate1
        '
        Me.gbByDayRate1.Controls.Add(Me.txtByDayOverRate1)
        Me.gbByDayRate1.Controls.Add(Me.cboxByDayEnabledRate1)
        Me.gbByDayRate1.Controls.Add(Me.lblByDayHoursRate1)
        Me.gbByDayRate1.Controls.Add(Me.lblByDayOverRate1)
        resources.ApplyResources(Me.gbByDayRate1, "gbByDayRate1")
        Me.gbByDayRate1.Name = "gbByDayRate1"
        Me.gbByDayRate1.TabStop = False
        '
        'txtByDayOverRate1
        '
        resources.ApplyResources(Me.txtByDayOverRate1, "txtByDayOverRate1")
        Me.txtByDayOverRate1.Name = "txtByDayOverRate1"
        '
        'cboxByDayEnabledRate1
        '
        resources.ApplyResources(Me.cboxByDayEnabledRate1, "cboxByDayEnabledRate1")
        Me.cboxByDayEnabledRate1.Name = "cboxByDayEnabledRate1"
        Me.cboxByDayEnabledRate1.TabStop = False
        '
        'lblByDayHoursRate1
        '
        resources.ApplyResources(Me.lblByDayHoursRate1, "lblByDayHoursRate1")
        Me.lblByDayHoursRate1.Name = "lblByDayHoursRate1"
        '
        'lblByDayOverRate1
        '
        resources.ApplyResources(Me.lblByDayOverRate1, "lblByDayOverRate1")
        Me.lblByDayOverRate1.Name = "lblByDayOverRate1"
        '
        'tabPayRate2
        '
        Me.tabPayRate2.BackColor = System.Drawing.Color.White
        Me.tabPayRate2.Controls.Add(Me.btnPR2DayParts)
        Me.tabPayRate2.Controls.Add(lblTimesRate2)
        Me.tabPayRate2.Controls.Add(Me.txtTimesRate2)
        Me.tabPayRate2.Controls.Add(Me.gbByWeekRate2)
        Me.tabPayRate2.Controls.Add(Me.gpBySpecialDayRate2)
        Me.tabPayRate2.Controls.Add(Me.gbByDayRate2)
        resources.ApplyResources(Me.tabPayRate2, "tabPayRate2")
        Me.tabPayRate2.Name = "tabPayRate2"
        Me.tabPayRate2.UseVisualStyleBackColor = True
        '
        'btnPR2DayParts
        '
        resources.ApplyResources(Me.btnPR2DayParts, "btnPR2DayParts")
        Me.btnPR2DayParts.Name = "btnPR2DayParts"
        Me.btnPR2DayParts.UseVisualStyleBackColor = True
        '
        'txtTimesRate2
        '
        resources.ApplyResources(Me.txtTimesRate2, "txtTimesRate2")
        Me.txtTimesRate2.Name = "txtTimesRate2"
        '
        'gbByWeekRate2
        '
        Me.gbByWeekRate2.Controls.Add(Me.txtByWeekOverRate2)
        Me.gbByWeekRate2.Controls.Add(Me.cboxByWeekEnabledRate2)
        Me.gbByWeekRate2.Controls.Add(Me.lblByWeekOverRate2)
        Me.gbByWeekRate2.Controls.Add(Me.lblByWeekHoursRate2)
        resources.ApplyResources(Me.gbByWeekRate2, "gbByWeekRate2")
        Me.gbByWeekRate2.Name = "gbByWeekRate2"
        Me.gbByWeekRate2.TabStop = False
        '
        'txtByWeekOverRate2
        '
        resources.ApplyResources(Me.txtByWeekOverRate2, "txtByWeekOverRate2")
        Me.txtByWeekOverRate2.Name = "txtByWeekOverRate2"
        '
        'cboxByWeekEnabledRate2
        '
        resources.ApplyResources(Me.cboxByWeekEnabledRate2, "cboxByWeekEnabledRate2")
        Me.cboxByWeekEnabledRate2.Name = "cboxByWeekEnabledRate2"
        Me.cboxByWeekEnabledRate2.TabStop = False
        '
        'lblByWeekOverRate2
        '
        resources.ApplyResources(Me.lblByWeekOverRate2, "lblByWeekOverRate2")
        Me.lblByWeekOverRate2.Name = "lblByWeekOverRate2"
        '
        'lblByWeekHoursRate2
        '
        resources.ApplyResources(Me.lblByWeekHoursRate2, "lblByWeekHoursRate2")
        Me.lblByWeekHoursRate2.Name = "lblByWeekHoursRate2"
        '
        'gpBySpecialDayRate2
        '
        Me.gpBySpecialDayRate2.Controls.Add(lbl6thDayOverRate2)
        Me.gpBySpecialDayRate2.Controls.Add(Me.cboxBySundayRate2)
        Me.gpBySpecialDayRate2.Controls.Add(Me.txtSundayRate2)
        Me.gpBySpecialDayRate2.Controls.Add(Me.cboxBySaturdayRate2)
        Me.gpBySpecialDayRate2.Controls.Add(Me.txtSaturdayRate2)
        Me.gpBySpecialDayRate2.Controls.Add(Me.cboxBy7thDayRate2)
        Me.gpBySpecialDayRate2.Controls.Add(Me.txt7thDayRate2)
        Me.gpBySpecialDayRate2.Controls.Add(Me.cboxBy6thDayRate2)
        Me.gpBySpecialDayRate2.Controls.Add(lblSundayOverRate2)
        Me.gpBySpecialDayRate2.Controls.Add(Me.cboxByHolidayRate2)
        Me.gpBySpecialDayRate2.Controls.Add(lblSaturdayOverRate2)
        Me.gpBySpecialDayRate2.Controls.Add(lbl7thDayOverRate2)
        Me.gpBySpecialDayRate2.Controls.Add(Me.lblSundayHoursRate2)
        Me.gpBySpecialDayRate2.Controls.Add(Me.lblSaturdayHoursRate2)
        Me.gpBySpecialDayRate2.Controls.Add(Me.lbl7thDayHoursRate2)
        Me.gpBySpecialDayRate2.Controls.Add(Me.lbl6thDayHoursRate2)
        Me.gpBySpecialDayRate2.Controls.Add(Me.txt6thDayRate2)
        Me.gpBySpecialDayRate2.Controls.Add(Me.lblHolidayHoursRate2)
        Me.gpBySpecialDayRate2.Controls.Add(lblHolidayOverRate2)
        Me.gpBySpecialDayRate2.Controls.Add(Me.txtHolidayRate2)
        resources.ApplyResources(Me.gpBySpecialDayRate2, "gpBySpecialDayRate2")
        Me.gpBySpecialDayRate2.Name = "gpBySpecialDayRate2"
        Me.gpBySpecialDayRate2.TabStop = False
        '
        'cboxBySundayRate2
        '
        resources.ApplyResources(Me.cboxBySundayRate2, "cboxBySundayRate2")
        Me.cboxBySundayRate2.Name = "cboxBySundayRate2"
        Me.cboxBySundayRate2.TabStop = False
        '
        'txtSundayRate2
        '
        resources.ApplyResources(Me.txtSundayRate2, "txtSundayRate2")
        Me.txtSundayRate2.Name = "txtSundayRate2"
        '
        'cboxBySaturdayRate2
        '
        resources.ApplyResources(Me.cboxBySaturdayRate2, "cboxBySaturdayRate2")
        Me.cboxBySaturdayRate2.Name = "cboxBySaturdayRate2"
        Me.cboxBySaturdayRate2.TabStop = False
        '
        'txtSaturdayRate2
        '
        resources.ApplyResources(Me.txtSaturdayRate2, "txtSaturdayRate2")
        Me.txtSaturdayRate2.Name = "txtSaturdayRate2"
        '
        'cboxBy7thDayRate2
        '
        resources.ApplyResources(Me.cboxBy7thDayRate2, "cboxBy7thDayRate2")
        Me.cboxBy7thDayRate2.Name = "cboxBy7thDayRate2"
        Me.cboxBy7thDayRate2.TabStop = False
        '
        'txt7thDayRate2
        '
        resources.ApplyResources(Me.txt7thDayRate2, "txt7thDayRate2")
        Me.txt7thDayRate2.Name = "txt7thDayRate2"
        '
        'cboxBy6thDayRate2
        '
        resources.ApplyResources(Me.cboxBy6thDayRate2, "cboxBy6thDayRate2")
        Me.cboxBy6thDayRate2.Name = "cboxBy6thDayRate2"
        Me.cboxBy6thDayRate2.TabStop = False
        '
        'cboxByHolidayRate2
        '
        resources.ApplyResources(Me.cboxByHolidayRate2, "cboxByHolidayRate2")
        Me.cboxByHolidayRate2.Name = "cboxByHolidayRate2"
        Me.cboxByHolidayRate2.TabStop = False
        '
        'lblSundayHoursRate2
        '
        resources.ApplyResources(Me.lblSundayHoursRate2, "lblSundayHoursRate2")
        Me.lblSundayHoursRate2.Name = "lblSundayHoursRate2"
        '
        'lblSaturdayHoursRate2
        '
        resources.ApplyResources(Me.lblSaturdayHoursRate2, "lblSaturdayHoursRate2")
        Me.lblSaturdayHoursRate2.Name = "lblSaturdayHoursRate2"
        '
        'lbl7thDayHoursRate2
        '
        resources.ApplyResources(Me.lbl7thDayHoursRate2, "lbl7thDayHoursRate2")
        Me.lbl7thDayHoursRate2.Name = "lbl7thDayHoursRate2"
        '
        'lbl6thDayHoursRate2
        '
        resources.ApplyResources(Me.lbl6thDayHoursRate2, "lbl6thDayHoursRate2")
        Me.lbl6thDayHoursRate2.Name = "lbl6thDayHoursRate2"
        '
        'txt6thDayRate2
        '
        resources.ApplyResources(Me.txt6thDayRate2, "txt6thDayRate2")
        Me.txt6thDayRate2.Name = "txt6thDayRate2"
        '
        'lblHolidayHoursRate2
        '
        resources.ApplyResources(Me.lblHolidayHoursRate2, "lblHolidayHoursRate2")
        Me.lblHolidayHoursRate2.Name = "lblHolidayHoursRate2"
        '
        'txtHolidayRate2
        '
        resources.ApplyResources(Me.txtHolidayRate2, "txtHolidayRate2")
        Me.txtHolidayRate2.Name = "txtHolidayRate2"
        '
        'gbByDayRate2
        '
        Me.gbByDayRate2.Controls.Add(Me.txtByDayOverRate2)
        Me.gbByDayRate2.Controls.Add(Me.cboxByDayEnabledRate2)
        Me.gbByDayRate2.Controls.Add(Me.lblByDayHoursRate2)
        Me.gbByDayRate2.Controls.Add(Me.lblByDayOverRate2)
        resources.ApplyResources(Me.gbByDayRate2, "gbByDayRate2")
        Me.gbByDayRate2.Name = "gbByDayRate2"
        Me.gbByDayRate2.TabStop = False
        '
        'txtByDayOverRate2
        '
        resources.ApplyResources(Me.txtByDayOverRate2, "txtByDayOverRate2")
        Me.txtByDayOverRate2.Name = "txtByDayOverRate2"
        '
        'cboxByDayEnabledRate2
        '
        resources.ApplyResources(Me.cboxByDayEnabledRate2, "cboxByDayEnabledRate2")
        Me.cboxByDayEnabledRate2.Name = "cboxByDayEnabledRate2"
        Me.cboxByDayEnabledRate2.TabStop = False
        '
        'lblByDayHoursRate2
        '
        resources.ApplyResources(Me.lblByDayHoursRate2, "lblByDayHoursRate2")
        Me.lblByDayHoursRate2.Name = "lblByDayHoursRate2"
        '
        'lblByDayOverRate2
        '
        resources.ApplyResources(Me.lblByDayOverRate2, "lblByDayOverRate2")
        Me.lblByDayOverRate2.Name = "lblByDayOverRate2"
        '
        'tabPayRate3
        '
        Me.tabPayRate3.BackColor = System.Drawing.Color.White
        Me.tabPayRate3.Controls.Add(Me.btnPR3DayParts)
        Me.tabPayRate3.Controls.Add(lblTimesRate3)
        Me.tabPayRate3.Controls.Add(Me.txtTimesRate3)
        Me.tabPayRate3.Controls.Add(Me.gbByWeekRate3)
        Me.tabPayRate3.Controls.Add(Me.gpBySpecialDayRate3)
        Me.tabPayRate3.Controls.Add(Me.gbByDayRate3)
        resources.ApplyResources(Me.tabPayRate3, "tabPayRate3")
        Me.tabPayRate3.Name = "tabPayRate3"
        Me.tabPayRate3.UseVisualStyleBackColor = True
        '
        'btnPR3DayParts
        '
        resources.ApplyResources(Me.btnPR3DayParts, "btnPR3DayParts")
        Me.btnPR3DayParts.Name = "btnPR3DayParts"
        Me.btnPR3DayParts.UseVisualStyleBackColor = True
        '
        'txtTimesRate3
        '
        resources.ApplyResources(Me.txtTimesRate3, "txtTimesRate3")
        Me.txtTimesRate3.Name = "txtTimesRate3"
        '
        'gbByWeekRate3
        '
        Me.gbByWeekRate3.Controls.Add(Me.txtByWeekOverRate3)
        Me.gbByWeekRate3.Controls.Add(Me.cboxByWeekEnabledRate3)
        Me.gbByWeekRate3.Controls.Add(Me.lblByWeekOverRate3)
        Me.gbByWeekRate3.Controls.Add(Me.lblByWeekHoursRate3)
        resources.ApplyResources(Me.gbByWeekRate3, "gbByWeekRate3")
        Me.gbByWeekRate3.Name = "gbByWeekRate3"
        Me.gbByWeekRate3.TabStop = False
        '
        'txtByWeekOverRate3
        '
        resources.ApplyResources(Me.txtByWeekOverRate3, "txtByWeekOverRate3")
        Me.txtByWeekOverRate3.Name = "txtByWeekOverRate3"
        '
        'cboxByWeekEnabledRate3
        '
        resources.ApplyResources(Me.cboxByWeekEnabledRate3, "cboxByWeekEnabledRate3")
        Me.cboxByWeekEnabledRate3.Name = "cboxByWeekEnabledRate3"
        Me.cboxByWeekEnabledRate3.TabStop = False
        '
        'lblByWeekOverRate3
        '
        resources.ApplyResources(Me.lblByWeekOverRate3, "lblByWeekOverRate3")
        Me.lblByWeekOverRate3.Name = "lblByWeekOverRate3"
        '
        'lblByWeekHoursRate3
        '
        resources.ApplyResources(Me.lblByWeekHoursRate3, "lblByWeekHoursRate3")
        Me.lblByWeekHoursRate3.Name = "lblByWeekHoursRate3"
        '
        'gpBySpecialDayRate3
        '
        Me.gpBySpecialDayRate3.Controls.Add(Me.cboxBySundayRate3)
        Me.gpBySpecialDayRate3.Controls.Add(Me.txtSundayRate3)
        Me.gpBySpecialDayRate3.Controls.Add(Me.cboxBySaturdayRate3)
        Me.gpBySpecialDayRate3.Controls.Add(Me.txtSaturdayRate3)
        Me.gpBySpecialDayRate3.Controls.Add(Me.cboxBy7thDayRate3)
        Me.gpBySpecialDayRate3.Controls.Add(Me.txt7thDayRate3)
        Me.gpBySpecialDayRate3.Controls.Add(Me.cboxBy6thDayRate3)
        Me.gpBySpecialDayRate3.Controls.Add(lblSundayOverRate3)
        Me.gpBySpecialDayRate3.Controls.Add(Me.cboxByHolidayRate3)
        Me.gpBySpecialDayRate3.Controls.Add(lblSaturdayOverRate3)
        Me.gpBySpecialDayRate3.Controls.Add(lbl7thDayOverRate3)
        Me.gpBySpecialDayRate3.Controls.Add(Me.lblSundayHoursRate3)
        Me.gpBySpecialDayRate3.Controls.Add(Me.lblSaturdayHoursRate3)
        Me.gpBySpecialDayRate3.Controls.Add(Me.lbl7thDayHoursRate3)
        Me.gpBySpecialDayRate3.Controls.Add(Me.lbl6thDayHoursRate3)
        Me.gpBySpecialDayRate3.Controls.Add(lbl6thDayOverRate3)
        Me.gpBySpecialDayRate3.Controls.Add(Me.txt6thDayRate3)
        Me.gpBySpecialDayRate3.Controls.Add(Me.lblHolidayHoursRate3)
        Me.gpBySpecialDayRate3.Controls.Add(lblHolidayOverRate3)
        Me.gpBySpecialDayRate3.Controls.Add(Me.txtHolidayRate3)
        resources.ApplyResources(Me.gpBySpecialDayRate3, "gpBySpecialDayRate3")
        Me.gpBySpecialDayRate3.Name = "gpBySpecialDayRate3"
        Me.gpBySpecialDayRate3.TabStop = False
        '
        'cboxBySundayRate3
        '
        resources.ApplyResources(Me.cboxBySundayRate3, "cboxBySundayRate3")
        Me.cboxBySundayRate3.Name = "cboxBySundayRate3"
        Me.cboxBySundayRate3.TabStop = False
        '
        'txtSundayRate3
        '
        resources.ApplyResources(Me.txtSundayRate3, "txtSundayRate3")
        Me.txtSundayRate3.Name = "txtSundayRate3"
        '
        'cboxBySaturdayRate3
        '
        resources.ApplyResources(Me.cboxBySaturdayRate3, "cboxBySaturdayRate3")
        Me.cboxBySaturdayRate3.Name = "cboxBySaturdayRate3"
        Me.cboxBySaturdayRate3.TabStop = False
        '
        'txtSaturdayRate3
        '
        resources.ApplyResources(Me.txtSaturdayRate3, "txtSaturdayRate3")
        Me.txtSaturdayRate3.Name = "txtSaturdayRate3"
        '
        'cboxBy7thDayRate3
        '
        resources.ApplyResources(Me.cboxBy7thDayRate3, "cboxBy7thDayRate3")
        Me.cboxBy7thDayRate3.Name = "cboxBy7thDayRate3"
        Me.cboxBy7thDayRate3.TabStop = False
        '
        'txt7thDayRate3
        '
        resources.ApplyResources(Me.txt7thDayRate3, "txt7thDayRate3")
        Me.txt7thDayRate3.Name = "txt7thDayRate3"
        '
        'cboxBy6thDayRate3
        '
        resources.ApplyResources(Me.cboxBy6thDayRate3, "cboxBy6thDayRate3")
        Me.cboxBy6thDayRate3.Name = "cboxBy6thDayRate3"
        Me.cboxBy6thDayRate3.TabStop = False
        '
        'cboxByHolidayRate3
        '
        resources.ApplyResources(Me.cboxByHolidayRate3, "cboxByHolidayRate3")
        Me.cboxByHolidayRate3.Name = "cboxByHolidayRate3"
        Me.cboxByHolidayRate3.TabStop = False
        '
        'lblSundayHoursRate3
        '
        resources.ApplyResources(Me.lblSundayHoursRate3, "lblSundayHoursRate3")
        Me.lblSundayHoursRate3.Name = "lblSundayHoursRate3"
        '
        'lblSaturdayHoursRate3
        '
        resources.ApplyResources(Me.lblSaturdayHoursRate3, "lblSaturdayHoursRate3")
        Me.lblSaturdayHoursRate3.Name = "lblSaturdayHoursRate3"
        '
        'lbl7thDayHoursRate3
        '
        resources.ApplyResources(Me.lbl7thDayHoursRate3, "lbl7thDayHoursRate3")
        Me.lbl7thDayHoursRate3.Name = "lbl7thDayHoursRate3"
        '
        'lbl6thDayHoursRate3
        '
        resources.ApplyResources(Me.lbl6thDayHoursRate3, "lbl6thDayHoursRate3")
        Me.lbl6thDayHoursRate3.Name = "lbl6thDayHoursRate3"
        '
        'txt6thDayRate3
        '
        resources.ApplyResources(Me.txt6thDayRate3, "txt6thDayRate3")
        Me.txt6thDayRate3.Name = "txt6thDayRate3"
        '
        'lblHolidayHoursRate3
        '
        resources.ApplyResources(Me.lblHolidayHoursRate3, "lblHolidayHoursRate3")
        Me.lblHolidayHoursRate3.Name = "lblHolidayHoursRate3"
        '
        'txtHolidayRate3
        '
        resources.ApplyResources(Me.txtHolidayRate3, "txtHolidayRate3")
        Me.txtHolidayRate3.Name = "txtHolidayRate3"
        '
        'gbByDayRate3
        '
        Me.gbByDayRate3.Controls.Add(Me.txtByDayOverRate3)
        Me.gbByDayRate3.Controls.Add(Me.cboxByDayEnabledRate3)
        Me.gbByDayRate3.Controls.Add(Me.lblByDayHoursRate3)
        Me.gbByDayRate3.Controls.Add(Me.lblByDayOverRate3)
        resources.ApplyResources(Me.gbByDayRate3, "gbByDayRate3")
        Me.gbByDayRate3.Name = "gbByDayRate3"
        Me.gbByDayRate3.TabStop = False
        '
        'txtByDayOverRate3
        '
        resources.ApplyResources(Me.txtByDayOverRate3, "txtByDayOverRate3")
        Me.txtByDayOverRate3.Name = "txtByDayOverRate3"
        '
        'cboxByDayEnabledRate3
        '
        resources.ApplyResources(Me.cboxByDayEnabledRate3, "cboxByDayEnabledRate3")
        Me.cboxByDayEnabledRate3.Name = "cboxByDayEnabledRate3"
        Me.cboxByDayEnabledRate3.TabStop = False
        '
        'lblByDayHoursRate3
        '
        resources.ApplyResources(Me.lblByDayHoursRate3, "lblByDayHoursRate3")
        Me.lblByDayHoursRate3.Name = "lblByDayHoursRate3"
        '
        'lblByDayOverRate3
        '
        resources.ApplyResources(Me.lblByDayOverRate3, "lblByDayOverRate3")
        Me.lblByDayOverRate3.Name = "lblByDayOverRate3"
        '
        'tabDayParts456
        '
        Me.tabDayParts456.BackColor = System.Drawing.Color.White
        Me.tabDayParts456.Controls.Add(Me.btnPR6DayParts)
        Me.tabDayParts456.Controls.Add(Me.btnPR5DayParts)
        Me.tabDayParts456.Controls.Add(Me.btnPR4DayParts)
        resources.ApplyResources(Me.tabDayParts456, "tabDayParts456")
        Me.tabDayParts456.Name = "tabDayParts456"
        '
        'btnPR6DayParts
        '
        resources.ApplyResources(Me.btnPR6DayParts, "btnPR6DayParts")
        Me.btnPR6DayParts.Name = "btnPR6DayParts"
        Me.btnPR6DayParts.UseVisualStyleBackColor = True
        '
        'btnPR5DayParts
        '
        resources.ApplyResources(Me.btnPR5DayParts, "btnPR5DayParts")
        Me.btnPR5DayParts.Name = "btnPR5DayParts"
        Me.btnPR5DayParts.UseVisualStyleBackColor = True
        '
        'btnPR4DayParts
        '
        resources.ApplyResources(Me.btnPR4DayParts, "btnPR4DayParts")
        Me.btnPR4DayParts.Name = "btnPR4DayParts"
        Me.btnPR4DayParts.UseVisualStyleBackColor = True
        '
        'btnQuitSave
        '
        resources.ApplyResources(Me.btnQuitSave, "btnQuitSave")
        Me.btnQuitSave.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnQuitSave.Name = "btnQuitSave"
        Me.btnQuitSave.UseVisualStyleBackColor = True
        '
        'btnQuitCancel
        '
        resources.ApplyResources(Me.btnQuitCancel, "btnQuitCancel")
        Me.btnQuitCancel.CausesValidation = False
        Me.btnQuitCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnQuitCancel.Name = "btnQuitCancel"
        Me.btnQuitCancel.UseVisualStyleBackColor = True
        '
        'txtRate1SundayHours
        '
        resources.ApplyResources(Me.txtRate1SundayHours, "txtRate1SundayHours")
        Me.txtRate1SundayHours.Name = "txtRate1SundayHours"
        '
        'txtRate1SaturdayHours
        '
        resources.ApplyResources(Me.txtRate1SaturdayHours, "txtRate1SaturdayHours")
        Me.txtRate1SaturdayHours.Name = "txtRate1SaturdayHours"
        '
        'txtRate16thDayHours
        '
        resources.ApplyResources(Me.txtRate16thDayHours, "txtRate16thDayHours")
        Me.txtRate16thDayHours.Name = "txtRate16thDayHours"
        '
        'txtRate17thDayHours
        '
        resources.ApplyResources(Me.txtRate17thDayHours, "txtRate17thDayHours")
        Me.txtRate17thDayHours.Name = "txtRate17thDayHours"
        '
        'txtRate1Pay
        '
        resources.ApplyResources(Me.txtRate1Pay, "txtRate1Pay")
        Me.txtRate1Pay.Name = "txtRate1Pay"
        '
        'gbRate1ByWeek
        '
        Me.gbRate1ByWeek.Controls.Add(Me.txtRate1WeekHours)
        Me.gbRate1ByWeek.Controls.Add(Me.lblRate1ByWeek1)
        Me.gbRate1ByWeek.Controls.Add(Me.lblRate1ByWeek2)
        resources.ApplyResources(Me.gbRate1ByWeek, "gbRate1ByWeek")
        Me.gbRate1ByWeek.Name = "gbRate1ByWeek"
        Me.gbRate1ByWeek.TabStop = False
        '
        'txtRate1WeekHours
        '
        resources.ApplyResources(Me.txtRate1WeekHours, "txtRate1WeekHours")
        Me.txtRate1WeekHours.Name = "txtRate1WeekHours"
        '
        'lblRate1ByWeek1
        '
        resources.ApplyResources(Me.lblRate1ByWeek1, "lblRate1ByWeek1")
        Me.lblRate1ByWeek1.Name = "lblRate1ByWeek1"
        '
        'lblRate1ByWeek2
        '
        resources.ApplyResources(Me.lblRate1ByWeek2, "lblRate1ByWeek2")
        Me.lblRate1ByWeek2.Name = "lblRate1ByWeek2"
        '
        'gbRate1Special
        '
        Me.gbRate1Special.Controls.Add(Me.txtRate1SundayHours)
        Me.gbRate1Special.Controls.Add(Me.txtRate1SaturdayHours)
        Me.gbRate1Special.Controls.Add(Me.txtRate17thDayHours)
        Me.gbRate1Special.Controls.Add(Me.lblRate16thDay1)
        Me.gbRate1Special.Controls.Add(Me.txtRate16thDayHours)
        Me.gbRate1Special.Controls.Add(Me.lblRate1Holiday2)
        Me.gbRate1Special.Controls.Add(Me.lblRate1Holiday1)
        Me.gbRate1Special.Controls.Add(Me.txtRate1HolidayHours)
        resources.ApplyResources(Me.gbRate1Special, "gbRate1Special")
        Me.gbRate1Special.Name = "gbRate1Special"
        Me.gbRate1Special.TabStop = False
        '
        'lblRate1Holiday2
        '
        resources.ApplyResources(Me.lblRate1Holiday2, "lblRate1Holiday2")
        Me.lblRate1Holiday2.Name = "lblRate1Holiday2"
        '
        'txtRate1HolidayHours
        '
        resources.ApplyResources(Me.txtRate1HolidayHours, "txtRate1HolidayHours")
        Me.txtRate1HolidayHours.Name = "txtRate1HolidayHours"
        '
        'gbRate1ByDay
        '
        Me.gbRate1ByDay.Controls.Add(Me.txtRate1DayHours)
        Me.gbRate1ByDay.Controls.Add(Me.lblRate1ByDay2)
        Me.gbRate1ByDay.Controls.Add(Me.lblRateByDay1)
        resources.ApplyResources(Me.gbRate1ByDay, "gbRate1ByDay")
        Me.gbRate1ByDay.Name = "gbRate1ByDay"
        Me.gbRate1ByDay.TabStop = False
        '
        'txtRate1DayHours
        '
        resources.ApplyResources(Me.txtRate1DayHours, "txtRate1DayHours")
        Me.txtRate1DayHours.Name = "txtRate1DayHours"
        '
        'lblRate1ByDay2
        '
        resources.ApplyResources(Me.lblRate1ByDay2, "lblRate1ByDay2")
        Me.lblRate1ByDay2.Name = "lblRate1ByDay2"
        '
        'lblRateByDay1
        '
        resources.ApplyResources(Me.lblRateByDay1, "lblRateByDay1")
        Me.lblRateByDay1.Name = "lblRateByDay1"
        '
        'dsSetup
        '
        Me.dsSetup.DataSetName = "DSSetup"
        Me.dsSetup.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taTblOvertime
        '
        Me.taTblOvertime.ClearBeforeFill = True
        '
        'tamAddOrEditOvertime
        '
        Me.tamAddOrEditOvertime.BackupDataSetBeforeUpdate = False
        Me.tamAddOrEditOvertime.tblAccessRightsCompanyTableAdapter = Nothing
        Me.tamAddOrEditOvertime.tblAccessRightsDepartmentTableAdapter = Nothing
        Me.tamAddOrEditOvertime.tblAccessRightsLocationTableAdapter = Nothing
        Me.tamAddOrEditOvertime.tblAccessRightsShiftTableAdapter = Nothing
        Me.tamAddOrEditOvertime.tblAccessUsersTableAdapter = Nothing
        Me.tamAddOrEditOvertime.tblCompanyTableAdapter = Nothing
        Me.tamAddOrEditOvertime.tblDayPartsTableAdapter = Nothing
        Me.tamAddOrEditOvertime.tblDepartmentTableAdapter = Nothing
        Me.tamAddOrEditOvertime.tblHolidaysTableAdapter = Nothing
        Me.tamAddOrEditOvertime.tblJobTableAdapter = Nothing
        Me.tamAddOrEditOvertime.tblJuryTableAdapter = Nothing
        Me.tamAddOrEditOvertime.tblLocationTableAdapter = Nothing
        Me.tamAddOrEditOvertime.tblOvertimeTableAdapter = Me.taTblOvertime
        Me.tamAddOrEditOvertime.tblPayTypeTableAdapter = Nothing
        Me.tamAddOrEditOvertime.tblPersonTableAdapter = Nothing
        Me.tamAddOrEditOvertime.tblProfileTableAdapter = Nothing
        Me.tamAddOrEditOvertime.tblPTOTableAdapter = Nothing
        Me.tamAddOrEditOvertime.tblShiftTableAdapter = Nothing
        Me.tamAddOrEditOvertime.tblSystemTableAdapter = Nothing
        Me.tamAddOrEditOvertime.tblTotalsTableAdapter = Nothing
        Me.tamAddOrEditOvertime.tblTransactionsTableAdapter = Nothing
        Me.tamAddOrEditOvertime.tblVacationTableAdapter = Nothing
        Me.tamAddOrEditOvertime.tblWarningsTableAdapter = Nothing
        Me.tamAddOrEditOvertime.UpdateOrder = FenlaLor.DSSetupTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'bsTblOvertime
        '
        Me.bsTblOvertime.DataMember = "tblOvertime"
        Me.bsTblOvertime.DataSource = Me.dsSetup
        '
        'btnHelp
        '
        resources.ApplyResources(Me.btnHelp, "btnHelp")
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.UseVisualStyleBackColor = True
        '
        'AddOrEditOvertime
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.btnQuitCancel)
        Me.Controls.Add(Me.btnQuitSave)
        Me.Controls.Add(Me.tabctrlAddNewOvertime)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "AddOrEditOvertime"
        Me.tabctrlAddNewOvertime.ResumeLayout(False)
        Me.tabGeneral.ResumeLayout(False)
        Me.tabGeneral.PerformLayout()
        Me.gbBereaver.ResumeLayout(False)
        Me.gbBereaver.PerformLayout()
        Me.gbJury.ResumeLayout(False)
        Me.gbJury.PerformLayout()
        Me.gbPTO.ResumeLayout(False)
        Me.gbPTO.PerformLayout()
        Me.gbSick.ResumeLayout(False)
        Me.gbSick.PerformLayout()
        Me.gbVacation.ResumeLayout(False)
        Me.gbVacation.PerformLayout()
        Me.gbHoliday.ResumeLayout(False)
        Me.gbHoliday.PerformLayout()
        Me.tabPayRate1.ResumeLayout(False)
        Me.tabPayRate1.PerformLayout()
        Me.gbByWeekRate1.ResumeLayout(False)
        Me.gbByWeekRate1.PerformLayout()
        Me.gpBySpecialDayRate1.ResumeLayout(False)
        Me.gpBySpecialDayRate1.PerformLayout()
        Me.gbByDayRate1.ResumeLayout(False)
        Me.gbByDayRate1.PerformLayout()
        Me.tabPayRate2.ResumeLayout(False)
        Me.tabPayRate2.PerformLayout()
        Me.gbByWeekRate2.ResumeLayout(False)
        Me.gbByWeekRate2.PerformLayout()
        Me.gpBySpecialDayRate2.ResumeLayout(False)
        Me.gpBySpecialDayRate2.PerformLayout()
        Me.gbByDayRate2.ResumeLayout(False)
        Me.gbByDayRate2.PerformLayout()
        Me.tabPayRate3.ResumeLayout(False)
        Me.tabPayRate3.PerformLayout()
        Me.gbByWeekRate3.ResumeLayout(False)
        Me.gbByWeekRate3.PerformLayout()
        Me.gpBySpecialDayRate3.ResumeLayout(False)
        Me.gpBySpecialDayRate3.PerformLayout()
        Me.gbByDayRate3.ResumeLayout(False)
        Me.gbByDayRate3.PerformLayout()
        Me.tabDayParts456.ResumeLayout(False)
        Me.gbRate1ByWeek.ResumeLayout(False)
        Me.gbRate1ByWeek.PerformLayout()
        Me.gbRate1Special.ResumeLayout(False)
        Me.gbRate1Special.PerformLayout()
        Me.gbRate1ByDay.ResumeLayout(False)
        Me.gbRate1ByDay.PerformLayout()
        CType(Me.dsSetup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblOvertime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
