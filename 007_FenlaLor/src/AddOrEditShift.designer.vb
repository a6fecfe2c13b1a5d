Partial Class AddOrEditShift
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddOrEditShift))
        Me.tabctrlDailyShiftLunch = New System.Windows.Forms.TabControl()
        Me.tabDailyShiftLunch = New System.Windows.Forms.TabPage()
        Me.gbMain = New System.Windows.Forms.GroupBox()
        Me.gbAllLunches = New System.Windows.Forms.GroupBox()
        Me.dtpLbSun = New System.Windows.Forms.DateTimePicker()
        Me.dtpLeSun = New System.Windows.Forms.DateTimePicker()
        Me.dtpLbFri = New System.Windows.Forms.DateTimePicker()
        Me.dtpLeFri = New System.Windows.Forms.DateTimePicker()
        Me.dtpLbWed = New System.Windows.Forms.DateTimePicker()
        Me.dtpLeWed = New System.Windows.Forms.DateTimePicker()
        Me.dtpLbMon = New System.Windows.Forms.DateTimePicker()
        Me.dtpLeMon = New System.Windows.Forms.DateTimePicker()
        Me.lblSun2 = New System.Windows.Forms.Label()
        Me.lblSun3 = New System.Windows.Forms.Label()
        Me.lblFri2 = New System.Windows.Forms.Label()
        Me.lblFri3 = New System.Windows.Forms.Label()
        Me.lblWed2 = New System.Windows.Forms.Label()
        Me.lblWed3 = New System.Windows.Forms.Label()
        Me.lblMon3 = New System.Windows.Forms.Label()
        Me.lblMon2 = New System.Windows.Forms.Label()
        Me.lblLunchIn = New System.Windows.Forms.Label()
        Me.lblLunchOut = New System.Windows.Forms.Label()
        Me.dtpLbTue = New System.Windows.Forms.DateTimePicker()
        Me.dtpLbThu = New System.Windows.Forms.DateTimePicker()
        Me.dtpLbSat = New System.Windows.Forms.DateTimePicker()
        Me.dtpLeTue = New System.Windows.Forms.DateTimePicker()
        Me.dtpLeThu = New System.Windows.Forms.DateTimePicker()
        Me.dtpLeSat = New System.Windows.Forms.DateTimePicker()
        Me.lblTue2 = New System.Windows.Forms.Label()
        Me.lblTue3 = New System.Windows.Forms.Label()
        Me.lblThu2 = New System.Windows.Forms.Label()
        Me.lblThu3 = New System.Windows.Forms.Label()
        Me.lblSat2 = New System.Windows.Forms.Label()
        Me.lblSat3 = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape8 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape7 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape6 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.btnCopy = New System.Windows.Forms.Button()
        Me.lblSun4 = New System.Windows.Forms.Label()
        Me.lblSun1 = New System.Windows.Forms.Label()
        Me.lblSat4 = New System.Windows.Forms.Label()
        Me.lblSat1 = New System.Windows.Forms.Label()
        Me.lblFri4 = New System.Windows.Forms.Label()
        Me.lblFri1 = New System.Windows.Forms.Label()
        Me.lblThu4 = New System.Windows.Forms.Label()
        Me.lblThu1 = New System.Windows.Forms.Label()
        Me.lblWed4 = New System.Windows.Forms.Label()
        Me.lblWed1 = New System.Windows.Forms.Label()
        Me.lblTue4 = New System.Windows.Forms.Label()
        Me.lblTue1 = New System.Windows.Forms.Label()
        Me.lblMon4 = New System.Windows.Forms.Label()
        Me.lblMon1 = New System.Windows.Forms.Label()
        Me.cboxSunday = New System.Windows.Forms.CheckBox()
        Me.cboxMonday = New System.Windows.Forms.CheckBox()
        Me.cboxWednesday = New System.Windows.Forms.CheckBox()
        Me.cboxThursday = New System.Windows.Forms.CheckBox()
        Me.cboxSaturday = New System.Windows.Forms.CheckBox()
        Me.cboxTuesday = New System.Windows.Forms.CheckBox()
        Me.cboxFriday = New System.Windows.Forms.CheckBox()
        Me.dtpSeSun = New System.Windows.Forms.DateTimePicker()
        Me.dtpSeSat = New System.Windows.Forms.DateTimePicker()
        Me.dtpSeFri = New System.Windows.Forms.DateTimePicker()
        Me.dtpSeThu = New System.Windows.Forms.DateTimePicker()
        Me.dtpSeWed = New System.Windows.Forms.DateTimePicker()
        Me.dtpSeTue = New System.Windows.Forms.DateTimePicker()
        Me.dtpSeMon = New System.Windows.Forms.DateTimePicker()
        Me.dtpSbSun = New System.Windows.Forms.DateTimePicker()
        Me.dtpSbSat = New System.Windows.Forms.DateTimePicker()
        Me.dtpSbFri = New System.Windows.Forms.DateTimePicker()
        Me.dtpSbThu = New System.Windows.Forms.DateTimePicker()
        Me.dtpSbWed = New System.Windows.Forms.DateTimePicker()
        Me.dtpSbTue = New System.Windows.Forms.DateTimePicker()
        Me.dtpSbMon = New System.Windows.Forms.DateTimePicker()
        Me.lblShiftOut = New System.Windows.Forms.Label()
        Me.lblShiftIn = New System.Windows.Forms.Label()
        Me.lblLunchHeading = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.gbIncludeLunch = New System.Windows.Forms.GroupBox()
        Me.rbIncludeLunchesNo = New System.Windows.Forms.RadioButton()
        Me.rbIncludeLunchesYes = New System.Windows.Forms.RadioButton()
        Me.lblIncludeLunch = New System.Windows.Forms.Label()
        Me.lblShiftName = New System.Windows.Forms.Label()
        Me.txtShiftName = New System.Windows.Forms.TextBox()
        Me.tabSnap = New System.Windows.Forms.TabPage()
        Me.gbSnapShiftIn = New System.Windows.Forms.GroupBox()
        Me.lblAfterShiftOutSnapMinutes = New System.Windows.Forms.Label()
        Me.numUDSnapAfterShiftOut = New System.Windows.Forms.NumericUpDown()
        Me.cbAfterShiftOutSnap = New System.Windows.Forms.CheckBox()
        Me.numUDSnapBeforeShiftOut = New System.Windows.Forms.NumericUpDown()
        Me.lblBeforeShiftOutSnapMinutes = New System.Windows.Forms.Label()
        Me.cbBeforeShiftOutSnap = New System.Windows.Forms.CheckBox()
        Me.numUDSnapAfterShiftIn = New System.Windows.Forms.NumericUpDown()
        Me.lblAfterShiftInSnapMinutes = New System.Windows.Forms.Label()
        Me.cbAfterShiftInSnap = New System.Windows.Forms.CheckBox()
        Me.numUDSnapBeforeShiftIn = New System.Windows.Forms.NumericUpDown()
        Me.lblBeforeShiftInSnapMinutes = New System.Windows.Forms.Label()
        Me.cbBeforeShiftInSnap = New System.Windows.Forms.CheckBox()
        Me.gbSnapSetAllSnap = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.numUDSnapAll = New System.Windows.Forms.NumericUpDown()
        Me.btnSetAllSnap = New System.Windows.Forms.Button()
        Me.lblSetAllSnap = New System.Windows.Forms.Label()
        Me.gbSnapLunchOut = New System.Windows.Forms.GroupBox()
        Me.lblAfterLunchInSnapMinutes = New System.Windows.Forms.Label()
        Me.numUDSnapAfterLunchIn = New System.Windows.Forms.NumericUpDown()
        Me.cbAfterLunchInSnap = New System.Windows.Forms.CheckBox()
        Me.numUDSnapBeforeLunchIn = New System.Windows.Forms.NumericUpDown()
        Me.lblBeforeLunchInSnapMinutes = New System.Windows.Forms.Label()
        Me.cbBeforeLunchInSnap = New System.Windows.Forms.CheckBox()
        Me.numUDSnapAfterLunchOut = New System.Windows.Forms.NumericUpDown()
        Me.cbAfterLunchOutSnap = New System.Windows.Forms.CheckBox()
        Me.lblAfterLunchOutSnapMinutes = New System.Windows.Forms.Label()
        Me.cbBeforeLunchOutSnap = New System.Windows.Forms.CheckBox()
        Me.numUDSnapBeforeLunchOut = New System.Windows.Forms.NumericUpDown()
        Me.lblBeforeLunchOutSnapMinutes = New System.Windows.Forms.Label()
        Me.tabEarlyLate = New System.Windows.Forms.TabPage()
        Me.gbEarlyLateShiftOut = New System.Windows.Forms.GroupBox()
        Me.lblAfterLunchOutEarlyLateMinutes = New System.Windows.Forms.Label()
        Me.lblAfterLunchInEarlyLateMinutes = New System.Windows.Forms.Label()
        Me.numUDEarlyLateAfterLunchOut = New System.Windows.Forms.NumericUpDown()
        Me.cbAfterLunchOutEarlyLate = New System.Windows.Forms.CheckBox()
        Me.numUDEarlyLateAfterLunchIn = New System.Windows.Forms.NumericUpDown()
        Me.lblBeforeLunchOutEarlyLateMinutes = New System.Windows.Forms.Label()
        Me.numUDEarlyLateBeforeLunchOut = New System.Windows.Forms.NumericUpDown()
        Me.cbBeforeLunchOutEarlyLate = New System.Windows.Forms.CheckBox()
        Me.cbBeforeLunchInEarlyLate = New System.Windows.Forms.CheckBox()
        Me.cbAfterLunchInEarlyLate = New System.Windows.Forms.CheckBox()
        Me.numUDEarlyLateBeforeLunchIn = New System.Windows.Forms.NumericUpDown()
        Me.lblBeforeLunchInEarlyLateMinutes = New System.Windows.Forms.Label()
        Me.gbEarlyLateSetAllEarlyLate = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.numUDEarlyLateAll = New System.Windows.Forms.NumericUpDown()
        Me.btnSetAllEarlyLate = New System.Windows.Forms.Button()
        Me.lblSetAllEarlyLate = New System.Windows.Forms.Label()
        Me.gbEarlyLateShiftIn = New System.Windows.Forms.GroupBox()
        Me.lblAfterShiftOutEarlyLateMinutes = New System.Windows.Forms.Label()
        Me.numUDEarlyLateAfterShiftOut = New System.Windows.Forms.NumericUpDown()
        Me.numUDEarlyLateAfterShiftIn = New System.Windows.Forms.NumericUpDown()
        Me.cbAfterShiftOutEarlyLate = New System.Windows.Forms.CheckBox()
        Me.lblAfterShiftInEarlyLateMinutes = New System.Windows.Forms.Label()
        Me.cbBeforeShiftOutEarlyLate = New System.Windows.Forms.CheckBox()
        Me.lblBeforeShiftOutEarlyLateMinutes = New System.Windows.Forms.Label()
        Me.numUDEarlyLateBeforeShiftOut = New System.Windows.Forms.NumericUpDown()
        Me.cbAfterShiftInEarlyLate = New System.Windows.Forms.CheckBox()
        Me.cbBeforeShiftInEarlyLate = New System.Windows.Forms.CheckBox()
        Me.numUDEarlyLateBeforeShiftIn = New System.Windows.Forms.NumericUpDown()
        Me.lblBeforeShiftInEarlyLateMinutes = New System.Windows.Forms.Label()
        Me.tabDefOfDay = New System.Windows.Forms.TabPage()
        Me.lblDayExplain = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblExplainer = New System.Windows.Forms.Label()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.dtpDayBoundary = New System.Windows.Forms.DateTimePicker()
        Me.tabBreaks = New System.Windows.Forms.TabPage()
        Me.gboxBreakPenalty = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.nudDeduction = New System.Windows.Forms.NumericUpDown()
        Me.chkDeduction = New System.Windows.Forms.CheckBox()
        Me.gboxBreakMonitoring = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.chkEnableIgnore = New System.Windows.Forms.CheckBox()
        Me.nudBreaktime = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblBreaksHeaders = New System.Windows.Forms.Label()
        Me.btnQuitCancel = New System.Windows.Forms.Button()
        Me.btnQuitSave = New System.Windows.Forms.Button()
        Me.toolTipCopy = New System.Windows.Forms.ToolTip(Me.components)
        Me.bsTblShift = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsSetup = New FenlaLor.DSSetup()
        Me.taTblShift = New FenlaLor.DSSetupTableAdapters.tblShiftTableAdapter()
        Me.tamAddOrEditShift = New FenlaLor.DSSetupTableAdapters.TableAdapterManager()
        Me.btnHelp = New System.Windows.Forms.Button()
        Me.tabctrlDailyShiftLunch.SuspendLayout()
        Me.tabDailyShiftLunch.SuspendLayout()
        Me.gbMain.SuspendLayout()
        Me.gbAllLunches.SuspendLayout()
        Me.gbIncludeLunch.SuspendLayout()
        Me.tabSnap.SuspendLayout()
        Me.gbSnapShiftIn.SuspendLayout()
        CType(Me.numUDSnapAfterShiftOut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numUDSnapBeforeShiftOut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numUDSnapAfterShiftIn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numUDSnapBeforeShiftIn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbSnapSetAllSnap.SuspendLayout()
        CType(Me.numUDSnapAll, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbSnapLunchOut.SuspendLayout()
        CType(Me.numUDSnapAfterLunchIn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numUDSnapBeforeLunchIn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numUDSnapAfterLunchOut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numUDSnapBeforeLunchOut, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabEarlyLate.SuspendLayout()
        Me.gbEarlyLateShiftOut.SuspendLayout()
        CType(Me.numUDEarlyLateAfterLunchOut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numUDEarlyLateAfterLunchIn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numUDEarlyLateBeforeLunchOut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numUDEarlyLateBeforeLunchIn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbEarlyLateSetAllEarlyLate.SuspendLayout()
        CType(Me.numUDEarlyLateAll, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbEarlyLateShiftIn.SuspendLayout()
        CType(Me.numUDEarlyLateAfterShiftOut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numUDEarlyLateAfterShiftIn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numUDEarlyLateBeforeShiftOut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numUDEarlyLateBeforeShiftIn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabDefOfDay.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabBreaks.SuspendLayout()
        Me.gboxBreakPenalty.SuspendLayout()
        CType(Me.nudDeduction, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gboxBreakMonitoring.SuspendLayout()
        CType(Me.nudBreaktime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblShift, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsSetup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabctrlDailyShiftLunch
        '
        Me.tabctrlDailyShiftLunch.Controls.Add(Me.tabDailyShiftLunch)
        Me.tabctrlDailyShiftLunch.Controls.Add(Me.tabSnap)
        Me.tabctrlDailyShiftLunch.Controls.Add(Me.tabEarlyLate)
        Me.tabctrlDailyShiftLunch.Controls.Add(Me.tabDefOfDay)
        Me.tabctrlDailyShiftLunch.Controls.Add(Me.tabBreaks)
        resources.ApplyResources(Me.tabctrlDailyShiftLunch, "tabctrlDailyShiftLunch")
        Me.tabctrlDailyShiftLunch.Name = "tabctrlDailyShiftLunch"
        Me.tabctrlDailyShiftLunch.SelectedIndex = 0
        Me.tabctrlDailyShiftLunch.TabStop = False
        '
        'tabDailyShiftLunch
        '
        Me.tabDailyShiftLunch.BackColor = System.Drawing.Color.White
        Me.tabDailyShiftLunch.Controls.Add(Me.gbMain)
        Me.tabDailyShiftLunch.Controls.Add(Me.gbIncludeLunch)
        Me.tabDailyShiftLunch.Controls.Add(Me.lblShiftName)
        Me.tabDailyShiftLunch.Controls.Add(Me.txtShiftName)
        resources.ApplyResources(Me.tabDailyShiftLunch, "tabDailyShiftLunch")
        Me.tabDailyShiftLunch.Name = "tabDailyShiftLunch"
        Me.tabDailyShiftLunch.Tag = "6"
        '
        'gbMain
        '
        Me.gbMain.BackColor = System.Drawing.Color.Transparent
        Me.gbMain.Controls.Add(Me.gbAllLunches)
        Me.gbMain.Controls.Add(Me.btnCopy)
        Me.gbMain.Controls.Add(Me.lblSun4)
        Me.gbMain.Controls.Add(Me.lblSun1)
        Me.gbMain.Controls.Add(Me.lblSat4)
        Me.gbMain.Controls.Add(Me.lblSat1)
        Me.gbMain.Controls.Add(Me.lblFri4)
        Me.gbMain.Controls.Add(Me.lblFri1)
        Me.gbMain.Controls.Add(Me.lblThu4)
        Me.gbMain.Controls.Add(Me.lblThu1)
        Me.gbMain.Controls.Add(Me.lblWed4)
        Me.gbMain.Controls.Add(Me.lblWed1)
        Me.gbMain.Controls.Add(Me.lblTue4)
        Me.gbMain.Controls.Add(Me.lblTue1)
        Me.gbMain.Controls.Add(Me.lblMon4)
        Me.gbMain.Controls.Add(Me.lblMon1)
        Me.gbMain.Controls.Add(Me.cboxSunday)
        Me.gbMain.Controls.Add(Me.cboxMonday)
        Me.gbMain.Controls.Add(Me.cboxWednesday)
        Me.gbMain.Controls.Add(Me.cboxThursday)
        Me.gbMain.Controls.Add(Me.cboxSaturday)
        Me.gbMain.Controls.Add(Me.cboxTuesday)
        Me.gbMain.Controls.Add(Me.cboxFriday)
        Me.gbMain.Controls.Add(Me.dtpSeSun)
        Me.gbMain.Controls.Add(Me.dtpSeSat)
        Me.gbMain.Controls.Add(Me.dtpSeFri)
        Me.gbMain.Controls.Add(Me.dtpSeThu)
        Me.gbMain.Controls.Add(Me.dtpSeWed)
        Me.gbMain.Controls.Add(Me.dtpSeTue)
        Me.gbMain.Controls.Add(Me.dtpSeMon)
        Me.gbMain.Controls.Add(Me.dtpSbSun)
        Me.gbMain.Controls.Add(Me.dtpSbSat)
        Me.gbMain.Controls.Add(Me.dtpSbFri)
        Me.gbMain.Controls.Add(Me.dtpSbThu)
        Me.gbMain.Controls.Add(Me.dtpSbWed)
        Me.gbMain.Controls.Add(Me.dtpSbTue)
        Me.gbMain.Controls.Add(Me.dtpSbMon)
        Me.gbMain.Controls.Add(Me.lblShiftOut)
        Me.gbMain.Controls.Add(Me.lblShiftIn)
        Me.gbMain.Controls.Add(Me.lblLunchHeading)
        Me.gbMain.Controls.Add(Me.ShapeContainer1)
        Me.gbMain.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        resources.ApplyResources(Me.gbMain, "gbMain")
        Me.gbMain.Name = "gbMain"
        Me.gbMain.TabStop = False
        '
        'gbAllLunches
        '
        Me.gbAllLunches.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.gbAllLunches, "gbAllLunches")
        Me.gbAllLunches.Controls.Add(Me.dtpLbSun)
        Me.gbAllLunches.Controls.Add(Me.dtpLeSun)
        Me.gbAllLunches.Controls.Add(Me.dtpLbFri)
        Me.gbAllLunches.Controls.Add(Me.dtpLeFri)
        Me.gbAllLunches.Controls.Add(Me.dtpLbWed)
        Me.gbAllLunches.Controls.Add(Me.dtpLeWed)
        Me.gbAllLunches.Controls.Add(Me.dtpLbMon)
        Me.gbAllLunches.Controls.Add(Me.dtpLeMon)
        Me.gbAllLunches.Controls.Add(Me.lblSun2)
        Me.gbAllLunches.Controls.Add(Me.lblSun3)
        Me.gbAllLunches.Controls.Add(Me.lblFri2)
        Me.gbAllLunches.Controls.Add(Me.lblFri3)
        Me.gbAllLunches.Controls.Add(Me.lblWed2)
        Me.gbAllLunches.Controls.Add(Me.lblWed3)
        Me.gbAllLunches.Controls.Add(Me.lblMon3)
        Me.gbAllLunches.Controls.Add(Me.lblMon2)
        Me.gbAllLunches.Controls.Add(Me.lblLunchIn)
        Me.gbAllLunches.Controls.Add(Me.lblLunchOut)
        Me.gbAllLunches.Controls.Add(Me.dtpLbTue)
        Me.gbAllLunches.Controls.Add(Me.dtpLbThu)
        Me.gbAllLunches.Controls.Add(Me.dtpLbSat)
        Me.gbAllLunches.Controls.Add(Me.dtpLeTue)
        Me.gbAllLunches.Controls.Add(Me.dtpLeThu)
        Me.gbAllLunches.Controls.Add(Me.dtpLeSat)
        Me.gbAllLunches.Controls.Add(Me.lblTue2)
        Me.gbAllLunches.Controls.Add(Me.lblTue3)
        Me.gbAllLunches.Controls.Add(Me.lblThu2)
        Me.gbAllLunches.Controls.Add(Me.lblThu3)
        Me.gbAllLunches.Controls.Add(Me.lblSat2)
        Me.gbAllLunches.Controls.Add(Me.lblSat3)
        Me.gbAllLunches.Controls.Add(Me.ShapeContainer2)
        Me.gbAllLunches.Name = "gbAllLunches"
        Me.gbAllLunches.TabStop = False
        '
        'dtpLbSun
        '
        resources.ApplyResources(Me.dtpLbSun, "dtpLbSun")
        Me.dtpLbSun.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpLbSun.Name = "dtpLbSun"
        Me.dtpLbSun.ShowUpDown = True
        Me.dtpLbSun.Tag = "6"
        Me.dtpLbSun.Value = New Date(2007, 1, 7, 12, 0, 0, 0)
        '
        'dtpLeSun
        '
        resources.ApplyResources(Me.dtpLeSun, "dtpLeSun")
        Me.dtpLeSun.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpLeSun.Name = "dtpLeSun"
        Me.dtpLeSun.ShowUpDown = True
        Me.dtpLeSun.Tag = "6"
        Me.dtpLeSun.Value = New Date(2007, 1, 7, 13, 0, 0, 0)
        '
        'dtpLbFri
        '
        resources.ApplyResources(Me.dtpLbFri, "dtpLbFri")
        Me.dtpLbFri.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpLbFri.Name = "dtpLbFri"
        Me.dtpLbFri.ShowUpDown = True
        Me.dtpLbFri.Tag = "4"
        Me.dtpLbFri.Value = New Date(2007, 1, 5, 12, 0, 0, 0)
        '
        'dtpLeFri
        '
        resources.ApplyResources(Me.dtpLeFri, "dtpLeFri")
        Me.dtpLeFri.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpLeFri.Name = "dtpLeFri"
        Me.dtpLeFri.ShowUpDown = True
        Me.dtpLeFri.Tag = "4"
        Me.dtpLeFri.Value = New Date(2007, 1, 5, 13, 0, 0, 0)
        '
        'dtpLbWed
        '
        resources.ApplyResources(Me.dtpLbWed, "dtpLbWed")
        Me.dtpLbWed.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpLbWed.Name = "dtpLbWed"
        Me.dtpLbWed.ShowUpDown = True
        Me.dtpLbWed.Tag = "2"
        Me.dtpLbWed.Value = New Date(2007, 1, 3, 12, 0, 0, 0)
        '
        'dtpLeWed
        '
        resources.ApplyResources(Me.dtpLeWed, "dtpLeWed")
        Me.dtpLeWed.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpLeWed.Name = "dtpLeWed"
        Me.dtpLeWed.ShowUpDown = True
        Me.dtpLeWed.Tag = "2"
        Me.dtpLeWed.Value = New Date(2007, 1, 3, 13, 0, 0, 0)
        '
        'dtpLbMon
        '
        resources.ApplyResources(Me.dtpLbMon, "dtpLbMon")
        Me.dtpLbMon.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpLbMon.Name = "dtpLbMon"
        Me.dtpLbMon.ShowUpDown = True
        Me.dtpLbMon.Tag = "0"
        Me.dtpLbMon.Value = New Date(2007, 1, 1, 12, 0, 0, 0)
        '
        'dtpLeMon
        '
        resources.ApplyResources(Me.dtpLeMon, "dtpLeMon")
        Me.dtpLeMon.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpLeMon.Name = "dtpLeMon"
        Me.dtpLeMon.ShowUpDown = True
        Me.dtpLeMon.Tag = "0"
        Me.dtpLeMon.Value = New Date(2007, 1, 1, 13, 0, 0, 0)
        '
        'lblSun2
        '
        Me.lblSun2.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Me.lblSun2, "lblSun2")
        Me.lblSun2.Name = "lblSun2"
        '
        'lblSun3
        '
        Me.lblSun3.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Me.lblSun3, "lblSun3")
        Me.lblSun3.Name = "lblSun3"
        '
        'lblFri2
        '
        Me.lblFri2.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Me.lblFri2, "lblFri2")
        Me.lblFri2.Name = "lblFri2"
        '
        'lblFri3
        '
        Me.lblFri3.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Me.lblFri3, "lblFri3")
        Me.lblFri3.Name = "lblFri3"
        '
        'lblWed2
        '
        Me.lblWed2.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Me.lblWed2, "lblWed2")
        Me.lblWed2.Name = "lblWed2"
        '
        'lblWed3
        '
        Me.lblWed3.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Me.lblWed3, "lblWed3")
        Me.lblWed3.Name = "lblWed3"
        '
        'lblMon3
        '
        Me.lblMon3.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Me.lblMon3, "lblMon3")
        Me.lblMon3.Name = "lblMon3"
        '
        'lblMon2
        '
        Me.lblMon2.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Me.lblMon2, "lblMon2")
        Me.lblMon2.Name = "lblMon2"
        '
        'lblLunchIn
        '
        resources.ApplyResources(Me.lblLunchIn, "lblLunchIn")
        Me.lblLunchIn.BackColor = System.Drawing.Color.Transparent
        Me.lblLunchIn.Name = "lblLunchIn"
        '
        'lblLunchOut
        '
        resources.ApplyResources(Me.lblLunchOut, "lblLunchOut")
        Me.lblLunchOut.BackColor = System.Drawing.Color.Transparent
        Me.lblLunchOut.Name = "lblLunchOut"
        '
        'dtpLbTue
        '
        resources.ApplyResources(Me.dtpLbTue, "dtpLbTue")
        Me.dtpLbTue.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpLbTue.Name = "dtpLbTue"
        Me.dtpLbTue.ShowUpDown = True
        Me.dtpLbTue.Tag = "1"
        Me.dtpLbTue.Value = New Date(2007, 1, 2, 12, 0, 0, 0)
        '
        'dtpLbThu
        '
        resources.ApplyResources(Me.dtpLbThu, "dtpLbThu")
        Me.dtpLbThu.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpLbThu.Name = "dtpLbThu"
        Me.dtpLbThu.ShowUpDown = True
        Me.dtpLbThu.Tag = "3"
        Me.dtpLbThu.Value = New Date(2007, 1, 4, 12, 0, 0, 0)
        '
        'dtpLbSat
        '
        resources.ApplyResources(Me.dtpLbSat, "dtpLbSat")
        Me.dtpLbSat.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpLbSat.Name = "dtpLbSat"
        Me.dtpLbSat.ShowUpDown = True
        Me.dtpLbSat.Tag = "5"
        Me.dtpLbSat.Value = New Date(2007, 1, 6, 12, 0, 0, 0)
        '
        'dtpLeTue
        '
        resources.ApplyResources(Me.dtpLeTue, "dtpLeTue")
        Me.dtpLeTue.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpLeTue.Name = "dtpLeTue"
        Me.dtpLeTue.ShowUpDown = True
        Me.dtpLeTue.Tag = "1"
        Me.dtpLeTue.Value = New Date(2007, 1, 2, 13, 0, 0, 0)
        '
        'dtpLeThu
        '
        resources.ApplyResources(Me.dtpLeThu, "dtpLeThu")
        Me.dtpLeThu.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpLeThu.Name = "dtpLeThu"
        Me.dtpLeThu.ShowUpDown = True
        Me.dtpLeThu.Tag = "3"
        Me.dtpLeThu.Value = New Date(2007, 1, 4, 13, 0, 0, 0)
        '
        'dtpLeSat
        '
        resources.ApplyResources(Me.dtpLeSat, "dtpLeSat")
        Me.dtpLeSat.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpLeSat.Name = "dtpLeSat"
        Me.dtpLeSat.ShowUpDown = True
        Me.dtpLeSat.Tag = "5"
        Me.dtpLeSat.Value = New Date(2007, 1, 6, 13, 0, 0, 0)
        '
        'lblTue2
        '
        Me.lblTue2.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lblTue2, "lblTue2")
        Me.lblTue2.Name = "lblTue2"
        '
        'lblTue3
        '
        Me.lblTue3.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lblTue3, "lblTue3")
        Me.lblTue3.Name = "lblTue3"
        '
        'lblThu2
        '
        Me.lblThu2.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lblThu2, "lblThu2")
        Me.lblThu2.Name = "lblThu2"
        '
        'lblThu3
        '
        Me.lblThu3.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lblThu3, "lblThu3")
        Me.lblThu3.Name = "lblThu3"
        '
        'lblSat2
        '
        Me.lblSat2.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lblSat2, "lblSat2")
        Me.lblSat2.Name = "lblSat2"
        '
        'lblSat3
        '
        Me.lblSat3.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lblSat3, "lblSat3")
        Me.lblSat3.Name = "lblSat3"
        '
        'ShapeContainer2
        '
        resources.ApplyResources(Me.ShapeContainer2, "ShapeContainer2")
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape8, Me.RectangleShape7, Me.RectangleShape6, Me.RectangleShape5})
        Me.ShapeContainer2.TabStop = False
        '
        'RectangleShape8
        '
        resources.ApplyResources(Me.RectangleShape8, "RectangleShape8")
        Me.RectangleShape8.Name = "RectangleShape8"
        '
        'RectangleShape7
        '
        resources.ApplyResources(Me.RectangleShape7, "RectangleShape7")
        Me.RectangleShape7.Name = "RectangleShape7"
        '
        'RectangleShape6
        '
        resources.ApplyResources(Me.RectangleShape6, "RectangleShape6")
        Me.RectangleShape6.Name = "RectangleShape6"
        '
        'RectangleShape5
        '
        resources.ApplyResources(Me.RectangleShape5, "RectangleShape5")
        Me.RectangleShape5.Name = "RectangleShape5"
        '
        'btnCopy
        '
        resources.ApplyResources(Me.btnCopy, "btnCopy")
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.TabStop = False
        Me.btnCopy.Tag = ""
        Me.btnCopy.UseVisualStyleBackColor = True
        '
        'lblSun4
        '
        Me.lblSun4.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Me.lblSun4, "lblSun4")
        Me.lblSun4.Name = "lblSun4"
        '
        'lblSun1
        '
        Me.lblSun1.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Me.lblSun1, "lblSun1")
        Me.lblSun1.Name = "lblSun1"
        '
        'lblSat4
        '
        resources.ApplyResources(Me.lblSat4, "lblSat4")
        Me.lblSat4.Name = "lblSat4"
        '
        'lblSat1
        '
        resources.ApplyResources(Me.lblSat1, "lblSat1")
        Me.lblSat1.Name = "lblSat1"
        '
        'lblFri4
        '
        Me.lblFri4.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Me.lblFri4, "lblFri4")
        Me.lblFri4.Name = "lblFri4"
        '
        'lblFri1
        '
        Me.lblFri1.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Me.lblFri1, "lblFri1")
        Me.lblFri1.Name = "lblFri1"
        '
        'lblThu4
        '
        resources.ApplyResources(Me.lblThu4, "lblThu4")
        Me.lblThu4.Name = "lblThu4"
        '
        'lblThu1
        '
        resources.ApplyResources(Me.lblThu1, "lblThu1")
        Me.lblThu1.Name = "lblThu1"
        '
        'lblWed4
        '
        Me.lblWed4.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Me.lblWed4, "lblWed4")
        Me.lblWed4.Name = "lblWed4"
        '
        'lblWed1
        '
        Me.lblWed1.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Me.lblWed1, "lblWed1")
        Me.lblWed1.Name = "lblWed1"
        '
        'lblTue4
        '
        resources.ApplyResources(Me.lblTue4, "lblTue4")
        Me.lblTue4.Name = "lblTue4"
        '
        'lblTue1
        '
        resources.ApplyResources(Me.lblTue1, "lblTue1")
        Me.lblTue1.Name = "lblTue1"
        '
        'lblMon4
        '
        Me.lblMon4.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Me.lblMon4, "lblMon4")
        Me.lblMon4.Name = "lblMon4"
        '
        'lblMon1
        '
        Me.lblMon1.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Me.lblMon1, "lblMon1")
        Me.lblMon1.Name = "lblMon1"
        '
        'cboxSunday
        '
        resources.ApplyResources(Me.cboxSunday, "cboxSunday")
        Me.cboxSunday.Name = "cboxSunday"
        Me.cboxSunday.TabStop = False
        Me.cboxSunday.Tag = "6"
        Me.cboxSunday.UseVisualStyleBackColor = True
        '
        'cboxMonday
        '
        resources.ApplyResources(Me.cboxMonday, "cboxMonday")
        Me.cboxMonday.Name = "cboxMonday"
        Me.cboxMonday.TabStop = False
        Me.cboxMonday.Tag = "0"
        Me.cboxMonday.UseVisualStyleBackColor = True
        '
        'cboxWednesday
        '
        resources.ApplyResources(Me.cboxWednesday, "cboxWednesday")
        Me.cboxWednesday.Name = "cboxWednesday"
        Me.cboxWednesday.TabStop = False
        Me.cboxWednesday.Tag = "2"
        Me.cboxWednesday.UseVisualStyleBackColor = True
        '
        'cboxThursday
        '
        resources.ApplyResources(Me.cboxThursday, "cboxThursday")
        Me.cboxThursday.Name = "cboxThursday"
        Me.cboxThursday.TabStop = False
        Me.cboxThursday.Tag = "3"
        Me.cboxThursday.UseVisualStyleBackColor = True
        '
        'cboxSaturday
        '
        resources.ApplyResources(Me.cboxSaturday, "cboxSaturday")
        Me.cboxSaturday.Name = "cboxSaturday"
        Me.cboxSaturday.TabStop = False
        Me.cboxSaturday.Tag = "5"
        Me.cboxSaturday.UseVisualStyleBackColor = True
        '
        'cboxTuesday
        '
        resources.ApplyResources(Me.cboxTuesday, "cboxTuesday")
        Me.cboxTuesday.Name = "cboxTuesday"
        Me.cboxTuesday.TabStop = False
        Me.cboxTuesday.Tag = "1"
        Me.cboxTuesday.UseVisualStyleBackColor = True
        '
        'cboxFriday
        '
        resources.ApplyResources(Me.cboxFriday, "cboxFriday")
        Me.cboxFriday.Name = "cboxFriday"
        Me.cboxFriday.TabStop = False
        Me.cboxFriday.Tag = "4"
        Me.cboxFriday.UseVisualStyleBackColor = True
        '
        'dtpSeSun
        '
        resources.ApplyResources(Me.dtpSeSun, "dtpSeSun")
        Me.dtpSeSun.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSeSun.Name = "dtpSeSun"
        Me.dtpSeSun.ShowUpDown = True
        Me.dtpSeSun.Tag = "6"
        Me.dtpSeSun.Value = New Date(2007, 1, 7, 17, 0, 0, 0)
        '
        'dtpSeSat
        '
        resources.ApplyResources(Me.dtpSeSat, "dtpSeSat")
        Me.dtpSeSat.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSeSat.Name = "dtpSeSat"
        Me.dtpSeSat.ShowUpDown = True
        Me.dtpSeSat.Tag = "5"
        Me.dtpSeSat.Value = New Date(2007, 1, 6, 17, 0, 0, 0)
        '
        'dtpSeFri
        '
        resources.ApplyResources(Me.dtpSeFri, "dtpSeFri")
        Me.dtpSeFri.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSeFri.Name = "dtpSeFri"
        Me.dtpSeFri.ShowUpDown = True
        Me.dtpSeFri.Tag = "4"
        Me.dtpSeFri.Value = New Date(2007, 1, 5, 17, 0, 0, 0)
        '
        'dtpSeThu
        '
        resources.ApplyResources(Me.dtpSeThu, "dtpSeThu")
        Me.dtpSeThu.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSeThu.Name = "dtpSeThu"
        Me.dtpSeThu.ShowUpDown = True
        Me.dtpSeThu.Tag = "3"
        Me.dtpSeThu.Value = New Date(2007, 1, 4, 17, 0, 0, 0)
        '
        'dtpSeWed
        '
        resources.ApplyResources(Me.dtpSeWed, "dtpSeWed")
        Me.dtpSeWed.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSeWed.Name = "dtpSeWed"
        Me.dtpSeWed.ShowUpDown = True
        Me.dtpSeWed.Tag = "2"
        Me.dtpSeWed.Value = New Date(2007, 1, 3, 17, 0, 0, 0)
        '
        'dtpSeTue
        '
        resources.ApplyResources(Me.dtpSeTue, "dtpSeTue")
        Me.dtpSeTue.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSeTue.Name = "dtpSeTue"
        Me.dtpSeTue.ShowUpDown = True
        Me.dtpSeTue.Tag = "1"
        Me.dtpSeTue.Value = New Date(2007, 1, 2, 17, 0, 0, 0)
        '
        'dtpSeMon
        '
        resources.ApplyResources(Me.dtpSeMon, "dtpSeMon")
        Me.dtpSeMon.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSeMon.Name = "dtpSeMon"
        Me.dtpSeMon.ShowUpDown = True
        Me.dtpSeMon.Tag = "0"
        Me.dtpSeMon.Value = New Date(2007, 1, 1, 17, 0, 0, 0)
        '
        'dtpSbSun
        '
        resources.ApplyResources(Me.dtpSbSun, "dtpSbSun")
        Me.dtpSbSun.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSbSun.Name = "dtpSbSun"
        Me.dtpSbSun.ShowUpDown = True
        Me.dtpSbSun.Tag = "6"
        Me.dtpSbSun.Value = New Date(2007, 1, 7, 8, 0, 0, 0)
        '
        'dtpSbSat
        '
        resources.ApplyResources(Me.dtpSbSat, "dtpSbSat")
        Me.dtpSbSat.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSbSat.Name = "dtpSbSat"
        Me.dtpSbSat.ShowUpDown = True
        Me.dtpSbSat.Tag = "5"
        Me.dtpSbSat.Value = New Date(2007, 1, 6, 8, 0, 0, 0)
        '
        'dtpSbFri
        '
        resources.ApplyResources(Me.dtpSbFri, "dtpSbFri")
        Me.dtpSbFri.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSbFri.Name = "dtpSbFri"
        Me.dtpSbFri.ShowUpDown = True
        Me.dtpSbFri.Tag = "4"
        Me.dtpSbFri.Value = New Date(2007, 1, 5, 8, 0, 0, 0)
        '
        'dtpSbThu
        '
        resources.ApplyResources(Me.dtpSbThu, "dtpSbThu")
        Me.dtpSbThu.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSbThu.Name = "dtpSbThu"
        Me.dtpSbThu.ShowUpDown = True
        Me.dtpSbThu.Tag = "3"
        Me.dtpSbThu.Value = New Date(2007, 1, 4, 8, 0, 0, 0)
        '
        'dtpSbWed
        '
        resources.ApplyResources(Me.dtpSbWed, "dtpSbWed")
        Me.dtpSbWed.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSbWed.Name = "dtpSbWed"
        Me.dtpSbWed.ShowUpDown = True
        Me.dtpSbWed.Tag = "2"
        Me.dtpSbWed.Value = New Date(2007, 1, 3, 8, 0, 0, 0)
        '
        'dtpSbTue
        '
        resources.ApplyResources(Me.dtpSbTue, "dtpSbTue")
        Me.dtpSbTue.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSbTue.Name = "dtpSbTue"
        Me.dtpSbTue.ShowUpDown = True
        Me.dtpSbTue.Tag = "1"
        Me.dtpSbTue.Value = New Date(2007, 1, 2, 8, 0, 0, 0)
        '
        'dtpSbMon
        '
        resources.ApplyResources(Me.dtpSbMon, "dtpSbMon")
        Me.dtpSbMon.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSbMon.Name = "dtpSbMon"
        Me.dtpSbMon.ShowUpDown = True
        Me.dtpSbMon.Tag = "0"
        Me.dtpSbMon.Value = New Date(2007, 1, 1, 8, 0, 0, 0)
        '
        'lblShiftOut
        '
        resources.ApplyResources(Me.lblShiftOut, "lblShiftOut")
        Me.lblShiftOut.Name = "lblShiftOut"
        '
        'lblShiftIn
        '
        resources.ApplyResources(Me.lblShiftIn, "lblShiftIn")
        Me.lblShiftIn.Name = "lblShiftIn"
        '
        'lblLunchHeading
        '
        resources.ApplyResources(Me.lblLunchHeading, "lblLunchHeading")
        Me.lblLunchHeading.Name = "lblLunchHeading"
        '
        'ShapeContainer1
        '
        resources.ApplyResources(Me.ShapeContainer1, "ShapeContainer1")
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape4, Me.RectangleShape3, Me.RectangleShape2, Me.RectangleShape1})
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape4
        '
        resources.ApplyResources(Me.RectangleShape4, "RectangleShape4")
        Me.RectangleShape4.Name = "RectangleShape4"
        '
        'RectangleShape3
        '
        resources.ApplyResources(Me.RectangleShape3, "RectangleShape3")
        Me.RectangleShape3.Name = "RectangleShape3"
        '
        'RectangleShape2
        '
        resources.ApplyResources(Me.RectangleShape2, "RectangleShape2")
        Me.RectangleShape2.Name = "RectangleShape2"
        '
        'RectangleShape1
        '
        resources.ApplyResources(Me.RectangleShape1, "RectangleShape1")
        Me.RectangleShape1.Name = "RectangleShape1"
        '
        'gbIncludeLunch
        '
        Me.gbIncludeLunch.Controls.Add(Me.rbIncludeLunchesNo)
        Me.gbIncludeLunch.Controls.Add(Me.rbIncludeLunchesYes)
        Me.gbIncludeLunch.Controls.Add(Me.lblIncludeLunch)
        resources.ApplyResources(Me.gbIncludeLunch, "gbIncludeLunch")
        Me.gbIncludeLunch.Name = "gbIncludeLunch"
        Me.gbIncludeLunch.TabStop = False
        '
        'rbIncludeLunchesNo
        '
        resources.ApplyResources(Me.rbIncludeLunchesNo, "rbIncludeLunchesNo")
        Me.rbIncludeLunchesNo.Name = "rbIncludeLunchesNo"
        Me.rbIncludeLunchesNo.UseVisualStyleBackColor = True
        '
        'rbIncludeLunchesYes
        '
        resources.ApplyResources(Me.rbIncludeLunchesYes, "rbIncludeLunchesYes")
        Me.rbIncludeLunchesYes.Checked = True
        Me.rbIncludeLunchesYes.Name = "rbIncludeLunchesYes"
        Me.rbIncludeLunchesYes.TabStop = True
        Me.rbIncludeLunchesYes.UseVisualStyleBackColor = True
        '
        'lblIncludeLunch
        '
        resources.ApplyResources(Me.lblIncludeLunch, "lblIncludeLunch")
        Me.lblIncludeLunch.Name = "lblIncludeLunch"
        '
        'lblShiftName
        '
        resources.ApplyResources(Me.lblShiftName, "lblShiftName")
        Me.lblShiftName.Name = "lblShiftName"
        '
        'txtShiftName
        '
        resources.ApplyResources(Me.txtShiftName, "txtShiftName")
        Me.txtShiftName.Name = "txtShiftName"
        '
        'tabSnap
        '
        Me.tabSnap.BackColor = System.Drawing.Color.White
        Me.tabSnap.Controls.Add(Me.gbSnapShiftIn)
        Me.tabSnap.Controls.Add(Me.gbSnapSetAllSnap)
        Me.tabSnap.Controls.Add(Me.gbSnapLunchOut)
        resources.ApplyResources(Me.tabSnap, "tabSnap")
        Me.tabSnap.Name = "tabSnap"
        '
        'gbSnapShiftIn
        '
        Me.gbSnapShiftIn.Controls.Add(Me.lblAfterShiftOutSnapMinutes)
        Me.gbSnapShiftIn.Controls.Add(Me.numUDSnapAfterShiftOut)
        Me.gbSnapShiftIn.Controls.Add(Me.cbAfterShiftOutSnap)
        Me.gbSnapShiftIn.Controls.Add(Me.numUDSnapBeforeShiftOut)
        Me.gbSnapShiftIn.Controls.Add(Me.lblBeforeShiftOutSnapMinutes)
        Me.gbSnapShiftIn.Controls.Add(Me.cbBeforeShiftOutSnap)
        Me.gbSnapShiftIn.Controls.Add(Me.numUDSnapAfterShiftIn)
        Me.gbSnapShiftIn.Controls.Add(Me.lblAfterShiftInSnapMinutes)
        Me.gbSnapShiftIn.Controls.Add(Me.cbAfterShiftInSnap)
        Me.gbSnapShiftIn.Controls.Add(Me.numUDSnapBeforeShiftIn)
        Me.gbSnapShiftIn.Controls.Add(Me.lblBeforeShiftInSnapMinutes)
        Me.gbSnapShiftIn.Controls.Add(Me.cbBeforeShiftInSnap)
        resources.ApplyResources(Me.gbSnapShiftIn, "gbSnapShiftIn")
        Me.gbSnapShiftIn.Name = "gbSnapShiftIn"
        Me.gbSnapShiftIn.TabStop = False
        '
        'lblAfterShiftOutSnapMinutes
        '
        resources.ApplyResources(Me.lblAfterShiftOutSnapMinutes, "lblAfterShiftOutSnapMinutes")
        Me.lblAfterShiftOutSnapMinutes.Name = "lblAfterShiftOutSnapMinutes"
        '
        'numUDSnapAfterShiftOut
        '
        resources.ApplyResources(Me.numUDSnapAfterShiftOut, "numUDSnapAfterShiftOut")
        Me.numUDSnapAfterShiftOut.Maximum = New Decimal(New Integer() {1440, 0, 0, 0})
        Me.numUDSnapAfterShiftOut.Name = "numUDSnapAfterShiftOut"
        Me.numUDSnapAfterShiftOut.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'cbAfterShiftOutSnap
        '
        resources.ApplyResources(Me.cbAfterShiftOutSnap, "cbAfterShiftOutSnap")
        Me.cbAfterShiftOutSnap.Name = "cbAfterShiftOutSnap"
        Me.cbAfterShiftOutSnap.UseVisualStyleBackColor = True
        '
        'numUDSnapBeforeShiftOut
        '
        resources.ApplyResources(Me.numUDSnapBeforeShiftOut, "numUDSnapBeforeShiftOut")
        Me.numUDSnapBeforeShiftOut.Maximum = New Decimal(New Integer() {1440, 0, 0, 0})
        Me.numUDSnapBeforeShiftOut.Name = "numUDSnapBeforeShiftOut"
        Me.numUDSnapBeforeShiftOut.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'lblBeforeShiftOutSnapMinutes
        '
        resources.ApplyResources(Me.lblBeforeShiftOutSnapMinutes, "lblBeforeShiftOutSnapMinutes")
        Me.lblBeforeShiftOutSnapMinutes.Name = "lblBeforeShiftOutSnapMinutes"
        '
        'cbBeforeShiftOutSnap
        '
        resources.ApplyResources(Me.cbBeforeShiftOutSnap, "cbBeforeShiftOutSnap")
        Me.cbBeforeShiftOutSnap.Name = "cbBeforeShiftOutSnap"
        Me.cbBeforeShiftOutSnap.UseVisualStyleBackColor = True
        '
        'numUDSnapAfterShiftIn
        '
        resources.ApplyResources(Me.numUDSnapAfterShiftIn, "numUDSnapAfterShiftIn")
        Me.numUDSnapAfterShiftIn.Maximum = New Decimal(New Integer() {1440, 0, 0, 0})
        Me.numUDSnapAfterShiftIn.Name = "numUDSnapAfterShiftIn"
        Me.numUDSnapAfterShiftIn.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'lblAfterShiftInSnapMinutes
        '
        resources.ApplyResources(Me.lblAfterShiftInSnapMinutes, "lblAfterShiftInSnapMinutes")
        Me.lblAfterShiftInSnapMinutes.Name = "lblAfterShiftInSnapMinutes"
        '
        'cbAfterShiftInSnap
        '
        resources.ApplyResources(Me.cbAfterShiftInSnap, "cbAfterShiftInSnap")
        Me.cbAfterShiftInSnap.Name = "cbAfterShiftInSnap"
        Me.cbAfterShiftInSnap.UseVisualStyleBackColor = True
        '
        'numUDSnapBeforeShiftIn
        '
        resources.ApplyResources(Me.numUDSnapBeforeShiftIn, "numUDSnapBeforeShiftIn")
        Me.numUDSnapBeforeShiftIn.Maximum = New Decimal(New Integer() {1440, 0, 0, 0})
        Me.numUDSnapBeforeShiftIn.Name = "numUDSnapBeforeShiftIn"
        Me.numUDSnapBeforeShiftIn.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'lblBeforeShiftInSnapMinutes
        '
        resources.ApplyResources(Me.lblBeforeShiftInSnapMinutes, "lblBeforeShiftInSnapMinutes")
        Me.lblBeforeShiftInSnapMinutes.Name = "lblBeforeShiftInSnapMinutes"
        '
        'cbBeforeShiftInSnap
        '
        resources.ApplyResources(Me.cbBeforeShiftInSnap, "cbBeforeShiftInSnap")
        Me.cbBeforeShiftInSnap.Name = "cbBeforeShiftInSnap"
        Me.cbBeforeShiftInSnap.UseVisualStyleBackColor = True
        '
        'gbSnapSetAllSnap
        '
        Me.gbSnapSetAllSnap.Controls.Add(Me.Label1)
        Me.gbSnapSetAllSnap.Controls.Add(Me.numUDSnapAll)
        Me.gbSnapSetAllSnap.Controls.Add(Me.btnSetAllSnap)
        Me.gbSnapSetAllSnap.Controls.Add(Me.lblSetAllSnap)
        resources.ApplyResources(Me.gbSnapSetAllSnap, "gbSnapSetAllSnap")
        Me.gbSnapSetAllSnap.Name = "gbSnapSetAllSnap"
        Me.gbSnapSetAllSnap.TabStop = False
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'numUDSnapAll
        '
        resources.ApplyResources(Me.numUDSnapAll, "numUDSnapAll")
        Me.numUDSnapAll.Maximum = New Decimal(New Integer() {1440, 0, 0, 0})
        Me.numUDSnapAll.Name = "numUDSnapAll"
        Me.numUDSnapAll.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'btnSetAllSnap
        '
        resources.ApplyResources(Me.btnSetAllSnap, "btnSetAllSnap")
        Me.btnSetAllSnap.Name = "btnSetAllSnap"
        Me.btnSetAllSnap.TabStop = False
        Me.btnSetAllSnap.UseVisualStyleBackColor = True
        '
        'lblSetAllSnap
        '
        resources.ApplyResources(Me.lblSetAllSnap, "lblSetAllSnap")
        Me.lblSetAllSnap.Name = "lblSetAllSnap"
        '
        'gbSnapLunchOut
        '
        Me.gbSnapLunchOut.Controls.Add(Me.lblAfterLunchInSnapMinutes)
        Me.gbSnapLunchOut.Controls.Add(Me.numUDSnapAfterLunchIn)
        Me.gbSnapLunchOut.Controls.Add(Me.cbAfterLunchInSnap)
        Me.gbSnapLunchOut.Controls.Add(Me.numUDSnapBeforeLunchIn)
        Me.gbSnapLunchOut.Controls.Add(Me.lblBeforeLunchInSnapMinutes)
        Me.gbSnapLunchOut.Controls.Add(Me.cbBeforeLunchInSnap)
        Me.gbSnapLunchOut.Controls.Add(Me.numUDSnapAfterLunchOut)
        Me.gbSnapLunchOut.Controls.Add(Me.cbAfterLunchOutSnap)
        Me.gbSnapLunchOut.Controls.Add(Me.lblAfterLunchOutSnapMinutes)
        Me.gbSnapLunchOut.Controls.Add(Me.cbBeforeLunchOutSnap)
        Me.gbSnapLunchOut.Controls.Add(Me.numUDSnapBeforeLunchOut)
        Me.gbSnapLunchOut.Controls.Add(Me.lblBeforeLunchOutSnapMinutes)
        resources.ApplyResources(Me.gbSnapLunchOut, "gbSnapLunchOut")
        Me.gbSnapLunchOut.Name = "gbSnapLunchOut"
        Me.gbSnapLunchOut.TabStop = False
        '
        'lblAfterLunchInSnapMinutes
        '
        resources.ApplyResources(Me.lblAfterLunchInSnapMinutes, "lblAfterLunchInSnapMinutes")
        Me.lblAfterLunchInSnapMinutes.Name = "lblAfterLunchInSnapMinutes"
        '
        'numUDSnapAfterLunchIn
        '
        resources.ApplyResources(Me.numUDSnapAfterLunchIn, "numUDSnapAfterLunchIn")
        Me.numUDSnapAfterLunchIn.Maximum = New Decimal(New Integer() {1440, 0, 0, 0})
        Me.numUDSnapAfterLunchIn.Name = "numUDSnapAfterLunchIn"
        Me.numUDSnapAfterLunchIn.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'cbAfterLunchInSnap
        '
        resources.ApplyResources(Me.cbAfterLunchInSnap, "cbAfterLunchInSnap")
        Me.cbAfterLunchInSnap.Name = "cbAfterLunchInSnap"
        Me.cbAfterLunchInSnap.UseVisualStyleBackColor = True
        '
        'numUDSnapBeforeLunchIn
        '
        resources.ApplyResources(Me.numUDSnapBeforeLunchIn, "numUDSnapBeforeLunchIn")
        Me.numUDSnapBeforeLunchIn.Maximum = New Decimal(New Integer() {1440, 0, 0, 0})
        Me.numUDSnapBeforeLunchIn.Name = "numUDSnapBeforeLunchIn"
        Me.numUDSnapBeforeLunchIn.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'lblBeforeLunchInSnapMinutes
        '
        resources.ApplyResources(Me.lblBeforeLunchInSnapMinutes, "lblBeforeLunchInSnapMinutes")
        Me.lblBeforeLunchInSnapMinutes.Name = "lblBeforeLunchInSnapMinutes"
        '
        'cbBeforeLunchInSnap
        '
        resources.ApplyResources(Me.cbBeforeLunchInSnap, "cbBeforeLunchInSnap")
        Me.cbBeforeLunchInSnap.Name = "cbBeforeLunchInSnap"
        Me.cbBeforeLunchInSnap.UseVisualStyleBackColor = True
        '
        'numUDSnapAfterLunchOut
        '
        resources.ApplyResources(Me.numUDSnapAfterLunchOut, "numUDSnapAfterLunchOut")
        Me.numUDSnapAfterLunchOut.Maximum = New Decimal(New Integer() {1440, 0, 0, 0})
        Me.numUDSnapAfterLunchOut.Name = "numUDSnapAfterLunchOut"
        Me.numUDSnapAfterLunchOut.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'cbAfterLunchOutSnap
        '
        resources.ApplyResources(Me.cbAfterLunchOutSnap, "cbAfterLunchOutSnap")
        Me.cbAfterLunchOutSnap.Name = "cbAfterLunchOutSnap"
        Me.cbAfterLunchOutSnap.UseVisualStyleBackColor = True
        '
        'lblAfterLunchOutSnapMinutes
        '
        resources.ApplyResources(Me.lblAfterLunchOutSnapMinutes, "lblAfterLunchOutSnapMinutes")
        Me.lblAfterLunchOutSnapMinutes.Name = "lblAfterLunchOutSnapMinutes"
        '
        'cbBeforeLunchOutSnap
        '
        resources.ApplyResources(Me.cbBeforeLunchOutSnap, "cbBeforeLunchOutSnap")
        Me.cbBeforeLunchOutSnap.Name = "cbBeforeLunchOutSnap"
        Me.cbBeforeLunchOutSnap.UseVisualStyleBackColor = True
        '
        'numUDSnapBeforeLunchOut
        '
        resources.ApplyResources(Me.numUDSnapBeforeLunchOut, "numUDSnapBeforeLunchOut")
        Me.numUDSnapBeforeLunchOut.Maximum = New Decimal(New Integer() {1440, 0, 0, 0})
        Me.numUDSnapBeforeLunchOut.Name = "numUDSnapBeforeLunchOut"
        Me.numUDSnapBeforeLunchOut.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'lblBeforeLunchOutSnapMinutes
        '
        resources.ApplyResources(Me.lblBeforeLunchOutSnapMinutes, "lblBeforeLunchOutSnapMinutes")
        Me.lblBeforeLunchOutSnapMinutes.Name = "lblBeforeLunchOutSnapMinutes"
        '
        'tabEarlyLate
        '
        Me.tabEarlyLate.BackColor = System.Drawing.Color.White
        Me.tabEarlyLate.Controls.Add(Me.gbEarlyLateShiftOut)
        Me.tabEarlyLate.Controls.Add(Me.gbEarlyLateSetAllEarlyLate)
        Me.tabEarlyLate.Controls.Add(Me.gbEarlyLateShiftIn)
        resources.ApplyResources(Me.tabEarlyLate, "tabEarlyLate")
        Me.tabEarlyLate.Name = "tabEarlyLate"
        '
        'gbEarlyLateShiftOut
        '
        Me.gbEarlyLateShiftOut.Controls.Add(Me.lblAfterLunchOutEarlyLateMinutes)
        Me.gbEarlyLateShiftOut.Controls.Add(Me.lblAfterLunchInEarlyLateMinutes)
        Me.gbEarlyLateShiftOut.Controls.Add(Me.numUDEarlyLateAfterLunchOut)
        Me.gbEarlyLateShiftOut.Controls.Add(Me.cbAfterLunchOutEarlyLate)
        Me.gbEarlyLateShiftOut.Controls.Add(Me.numUDEarlyLateAfterLunchIn)
        Me.gbEarlyLateShiftOut.Controls.Add(Me.lblBeforeLunchOutEarlyLateMinutes)
        Me.gbEarlyLateShiftOut.Controls.Add(Me.numUDEarlyLateBeforeLunchOut)
        Me.gbEarlyLateShiftOut.Controls.Add(Me.cbBeforeLunchOutEarlyLate)
        Me.gbEarlyLateShiftOut.Controls.Add(Me.cbBeforeLunchInEarlyLate)
        Me.gbEarlyLateShiftOut.Controls.Add(Me.cbAfterLunchInEarlyLate)
        Me.gbEarlyLateShiftOut.Controls.Add(Me.numUDEarlyLateBeforeLunchIn)
        Me.gbEarlyLateShiftOut.Controls.Add(Me.lblBeforeLunchInEarlyLateMinutes)
        resources.ApplyResources(Me.gbEarlyLateShiftOut, "gbEarlyLateShiftOut")
        Me.gbEarlyLateShiftOut.Name = "gbEarlyLateShiftOut"
        Me.gbEarlyLateShiftOut.TabStop = False
        '
        'lblAfterLunchOutEarlyLateMinutes
        '
        resources.ApplyResources(Me.lblAfterLunchOutEarlyLateMinutes, "lblAfterLunchOutEarlyLateMinutes")
        Me.lblAfterLunchOutEarlyLateMinutes.Name = "lblAfterLunchOutEarlyLateMinutes"
        '
        'lblAfterLunchInEarlyLateMinutes
        '
        resources.ApplyResources(Me.lblAfterLunchInEarlyLateMinutes, "lblAfterLunchInEarlyLateMinutes")
        Me.lblAfterLunchInEarlyLateMinutes.Name = "lblAfterLunchInEarlyLateMinutes"
        '
        'numUDEarlyLateAfterLunchOut
        '
        resources.ApplyResources(Me.numUDEarlyLateAfterLunchOut, "numUDEarlyLateAfterLunchOut")
        Me.numUDEarlyLateAfterLunchOut.Maximum = New Decimal(New Integer() {1440, 0, 0, 0})
        Me.numUDEarlyLateAfterLunchOut.Name = "numUDEarlyLateAfterLunchOut"
        Me.numUDEarlyLateAfterLunchOut.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'cbAfterLunchOutEarlyLate
        '
        resources.ApplyResources(Me.cbAfterLunchOutEarlyLate, "cbAfterLunchOutEarlyLate")
        Me.cbAfterLunchOutEarlyLate.Name = "cbAfterLunchOutEarlyLate"
        Me.cbAfterLunchOutEarlyLate.UseVisualStyleBackColor = True
        '
        'numUDEarlyLateAfterLunchIn
        '
        resources.ApplyResources(Me.numUDEarlyLateAfterLunchIn, "numUDEarlyLateAfterLunchIn")
        Me.numUDEarlyLateAfterLunchIn.Maximum = New Decimal(New Integer() {1440, 0, 0, 0})
        Me.numUDEarlyLateAfterLunchIn.Name = "numUDEarlyLateAfterLunchIn"
        Me.numUDEarlyLateAfterLunchIn.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'lblBeforeLunchOutEarlyLateMinutes
        '
        resources.ApplyResources(Me.lblBeforeLunchOutEarlyLateMinutes, "lblBeforeLunchOutEarlyLateMinutes")
        Me.lblBeforeLunchOutEarlyLateMinutes.Name = "lblBeforeLunchOutEarlyLateMinutes"
        '
        'numUDEarlyLateBeforeLunchOut
        '
        resources.ApplyResources(Me.numUDEarlyLateBeforeLunchOut, "numUDEarlyLateBeforeLunchOut")
        Me.numUDEarlyLateBeforeLunchOut.Maximum = New Decimal(New Integer() {1440, 0, 0, 0})
        Me.numUDEarlyLateBeforeLunchOut.Name = "numUDEarlyLateBeforeLunchOut"
        Me.numUDEarlyLateBeforeLunchOut.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'cbBeforeLunchOutEarlyLate
        '
        resources.ApplyResources(Me.cbBeforeLunchOutEarlyLate, "cbBeforeLunchOutEarlyLate")
        Me.cbBeforeLunchOutEarlyLate.Name = "cbBeforeLunchOutEarlyLate"
        Me.cbBeforeLunchOutEarlyLate.UseVisualStyleBackColor = True
        '
        'cbBeforeLunchInEarlyLate
        '
        resources.ApplyResources(Me.cbBeforeLunchInEarlyLate, "cbBeforeLunchInEarlyLate")
        Me.cbBeforeLunchInEarlyLate.Name = "cbBeforeLunchInEarlyLate"
        Me.cbBeforeLunchInEarlyLate.UseVisualStyleBackColor = True
        '
        'cbAfterLunchInEarlyLate
        '
        resources.ApplyResources(Me.cbAfterLunchInEarlyLate, "cbAfterLunchInEarlyLate")
        Me.cbAfterLunchInEarlyLate.Name = "cbAfterLunchInEarlyLate"
        Me.cbAfterLunchInEarlyLate.UseVisualStyleBackColor = True
        '
        'numUDEarlyLateBeforeLunchIn
        '
        resources.ApplyResources(Me.numUDEarlyLateBeforeLunchIn, "numUDEarlyLateBeforeLunchIn")
        Me.numUDEarlyLateBeforeLunchIn.Maximum = New Decimal(New Integer() {1440, 0, 0, 0})
        Me.numUDEarlyLateBeforeLunchIn.Name = "numUDEarlyLateBeforeLunchIn"
        Me.numUDEarlyLateBeforeLunchIn.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'lblBeforeLunchInEarlyLateMinutes
        '
        resources.ApplyResources(Me.lblBeforeLunchInEarlyLateMinutes, "lblBeforeLunchInEarlyLateMinutes")
        Me.lblBeforeLunchInEarlyLateMinutes.Name = "lblBeforeLunchInEarlyLateMinutes"
        '
        'gbEarlyLateSetAllEarlyLate
        '
        Me.gbEarlyLateSetAllEarlyLate.Controls.Add(Me.Label2)
        Me.gbEarlyLateSetAllEarlyLate.Controls.Add(Me.numUDEarlyLateAll)
        Me.gbEarlyLateSetAllEarlyLate.Controls.Add(Me.btnSetAllEarlyLate)
        Me.gbEarlyLateSetAllEarlyLate.Controls.Add(Me.lblSetAllEarlyLate)
        resources.ApplyResources(Me.gbEarlyLateSetAllEarlyLate, "gbEarlyLateSetAllEarlyLate")
        Me.gbEarlyLateSetAllEarlyLate.Name = "gbEarlyLateSetAllEarlyLate"
        Me.gbEarlyLateSetAllEarlyLate.TabStop = False
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'numUDEarlyLateAll
        '
        resources.ApplyResources(Me.numUDEarlyLateAll, "numUDEarlyLateAll")
        Me.numUDEarlyLateAll.Maximum = New Decimal(New Integer() {1440, 0, 0, 0})
        Me.numUDEarlyLateAll.Name = "numUDEarlyLateAll"
        Me.numUDEarlyLateAll.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'btnSetAllEarlyLate
        '
        resources.ApplyResources(Me.btnSetAllEarlyLate, "btnSetAllEarlyLate")
        Me.btnSetAllEarlyLate.Name = "btnSetAllEarlyLate"
        Me.btnSetAllEarlyLate.TabStop = False
        Me.btnSetAllEarlyLate.UseVisualStyleBackColor = True
        '
        'lblSetAllEarlyLate
        '
        resources.ApplyResources(Me.lblSetAllEarlyLate, "lblSetAllEarlyLate")
        Me.lblSetAllEarlyLate.Name = "lblSetAllEarlyLate"
        '
        'gbEarlyLateShiftIn
        '
        Me.gbEarlyLateShiftIn.Controls.Add(Me.lblAfterShiftOutEarlyLateMinutes)
        Me.gbEarlyLateShiftIn.Controls.Add(Me.numUDEarlyLateAfterShiftOut)
        Me.gbEarlyLateShiftIn.Controls.Add(Me.numUDEarlyLateAfterShiftIn)
        Me.gbEarlyLateShiftIn.Controls.Add(Me.cbAfterShiftOutEarlyLate)
        Me.gbEarlyLateShiftIn.Controls.Add(Me.lblAfterShiftInEarlyLateMinutes)
        Me.gbEarlyLateShiftIn.Controls.Add(Me.cbBeforeShiftOutEarlyLate)
        Me.gbEarlyLateShiftIn.Controls.Add(Me.lblBeforeShiftOutEarlyLateMinutes)
        Me.gbEarlyLateShiftIn.Controls.Add(Me.numUDEarlyLateBeforeShiftOut)
        Me.gbEarlyLateShiftIn.Controls.Add(Me.cbAfterShiftInEarlyLate)
        Me.gbEarlyLateShiftIn.Controls.Add(Me.cbBeforeShiftInEarlyLate)
        Me.gbEarlyLateShiftIn.Controls.Add(Me.numUDEarlyLateBeforeShiftIn)
        Me.gbEarlyLateShiftIn.Controls.Add(Me.lblBeforeShiftInEarlyLateMinutes)
        resources.ApplyResources(Me.gbEarlyLateShiftIn, "gbEarlyLateShiftIn")
        Me.gbEarlyLateShiftIn.Name = "gbEarlyLateShiftIn"
        Me.gbEarlyLateShiftIn.TabStop = False
        '
        'lblAfterShiftOutEarlyLateMinutes
        '
        resources.ApplyResources(Me.lblAfterShiftOutEarlyLateMinutes, "lblAfterShiftOutEarlyLateMinutes")
        Me.lblAfterShiftOutEarlyLateMinutes.Name = "lblAfterShiftOutEarlyLateMinutes"
        '
        'numUDEarlyLateAfterShiftOut
        '
        resources.ApplyResources(Me.numUDEarlyLateAfterShiftOut, "numUDEarlyLateAfterShiftOut")
        Me.numUDEarlyLateAfterShiftOut.Maximum = New Decimal(New Integer() {1440, 0, 0, 0})
        Me.numUDEarlyLateAfterShiftOut.Name = "numUDEarlyLateAfterShiftOut"
        Me.numUDEarlyLateAfterShiftOut.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'numUDEarlyLateAfterShiftIn
        '
        resources.ApplyResources(Me.numUDEarlyLateAfterShiftIn, "numUDEarlyLateAfterShiftIn")
        Me.numUDEarlyLateAfterShiftIn.Maximum = New Decimal(New Integer() {1440, 0, 0, 0})
        Me.numUDEarlyLateAfterShiftIn.Name = "numUDEarlyLateAfterShiftIn"
        Me.numUDEarlyLateAfterShiftIn.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'cbAfterShiftOutEarlyLate
        '
        resources.ApplyResources(Me.cbAfterShiftOutEarlyLate, "cbAfterShiftOutEarlyLate")
        Me.cbAfterShiftOutEarlyLate.Name = "cbAfterShiftOutEarlyLate"
        Me.cbAfterShiftOutEarlyLate.UseVisualStyleBackColor = True
        '
        'lblAfterShiftInEarlyLateMinutes
        '
        resources.ApplyResources(Me.lblAfterShiftInEarlyLateMinutes, "lblAfterShiftInEarlyLateMinutes")
        Me.lblAfterShiftInEarlyLateMinutes.Name = "lblAfterShiftInEarlyLateMinutes"
        '
        'cbBeforeShiftOutEarlyLate
        '
        resources.ApplyResources(Me.cbBeforeShiftOutEarlyLate, "cbBeforeShiftOutEarlyLate")
        Me.cbBeforeShiftOutEarlyLate.Name = "cbBeforeShiftOutEarlyLate"
        Me.cbBeforeShiftOutEarlyLate.UseVisualStyleBackColor = False
        '
        'lblBeforeShiftOutEarlyLateMinutes
        '
        resources.ApplyResources(Me.lblBeforeShiftOutEarlyLateMinutes, "lblBeforeShiftOutEarlyLateMinutes")
        Me.lblBeforeShiftOutEarlyLateMinutes.Name = "lblBeforeShiftOutEarlyLateMinutes"
        '
        'numUDEarlyLateBeforeShiftOut
        '
        resources.ApplyResources(Me.numUDEarlyLateBeforeShiftOut, "numUDEarlyLateBeforeShiftOut")
        Me.numUDEarlyLateBeforeShiftOut.Maximum = New Decimal(New Integer() {1440, 0, 0, 0})
        Me.numUDEarlyLateBeforeShiftOut.Name = "numUDEarlyLateBeforeShiftOut"
        Me.numUDEarlyLateBeforeShiftOut.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'cbAfterShiftInEarlyLate
        '
        resources.ApplyResources(Me.cbAfterShiftInEarlyLate, "cbAfterShiftInEarlyLate")
        Me.cbAfterShiftInEarlyLate.Name = "cbAfterShiftInEarlyLate"
        Me.cbAfterShiftInEarlyLate.UseVisualStyleBackColor = True
        '
        'cbBeforeShiftInEarlyLate
        '
        resources.ApplyResources(Me.cbBeforeShiftInEarlyLate, "cbBeforeShiftInEarlyLate")
        Me.cbBeforeShiftInEarlyLate.Name = "cbBeforeShiftInEarlyLate"
        Me.cbBeforeShiftInEarlyLate.UseVisualStyleBackColor = True
        '
        'numUDEarlyLateBeforeShiftIn
        '
        resources.ApplyResources(Me.numUDEarlyLateBeforeShiftIn, "numUDEarlyLateBeforeShiftIn")
        Me.numUDEarlyLateBeforeShiftIn.Maximum = New Decimal(New Integer() {1440, 0, 0, 0})
        Me.numUDEarlyLateBeforeShiftIn.Name = "numUDEarlyLateBeforeShiftIn"
        Me.numUDEarlyLateBeforeShiftIn.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'lblBeforeShiftInEarlyLateMinutes
        '
        resources.ApplyResources(Me.lblBeforeShiftInEarlyLateMinutes, "lblBeforeShiftInEarlyLateMinutes")
        Me.lblBeforeShiftInEarlyLateMinutes.Name = "lblBeforeShiftInEarlyLateMinutes"
        '
        'tabDefOfDay
        '
        Me.tabDefOfDay.BackColor = System.Drawing.Color.White
        Me.tabDefOfDay.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tabDefOfDay.Controls.Add(Me.lblDayExplain)
        Me.tabDefOfDay.Controls.Add(Me.PictureBox1)
        Me.tabDefOfDay.Controls.Add(Me.lblExplainer)
        Me.tabDefOfDay.Controls.Add(Me.lblHeader)
        Me.tabDefOfDay.Controls.Add(Me.dtpDayBoundary)
        resources.ApplyResources(Me.tabDefOfDay, "tabDefOfDay")
        Me.tabDefOfDay.Name = "tabDefOfDay"
        '
        'lblDayExplain
        '
        resources.ApplyResources(Me.lblDayExplain, "lblDayExplain")
        Me.lblDayExplain.Name = "lblDayExplain"
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'lblExplainer
        '
        resources.ApplyResources(Me.lblExplainer, "lblExplainer")
        Me.lblExplainer.Name = "lblExplainer"
        '
        'lblHeader
        '
        resources.ApplyResources(Me.lblHeader, "lblHeader")
        Me.lblHeader.Name = "lblHeader"
        '
        'dtpDayBoundary
        '
        resources.ApplyResources(Me.dtpDayBoundary, "dtpDayBoundary")
        Me.dtpDayBoundary.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDayBoundary.Name = "dtpDayBoundary"
        Me.dtpDayBoundary.ShowUpDown = True
        Me.dtpDayBoundary.Tag = "0"
        '
        'tabBreaks
        '
        Me.tabBreaks.BackColor = System.Drawing.Color.White
        Me.tabBreaks.Controls.Add(Me.gboxBreakPenalty)
        Me.tabBreaks.Controls.Add(Me.gboxBreakMonitoring)
        Me.tabBreaks.Controls.Add(Me.Label3)
        Me.tabBreaks.Controls.Add(Me.lblBreaksHeaders)
        resources.ApplyResources(Me.tabBreaks, "tabBreaks")
        Me.tabBreaks.Name = "tabBreaks"
        '
        'gboxBreakPenalty
        '
        Me.gboxBreakPenalty.Controls.Add(Me.Label7)
        Me.gboxBreakPenalty.Controls.Add(Me.Label6)
        Me.gboxBreakPenalty.Controls.Add(Me.nudDeduction)
        Me.gboxBreakPenalty.Controls.Add(Me.chkDeduction)
        resources.ApplyResources(Me.gboxBreakPenalty, "gboxBreakPenalty")
        Me.gboxBreakPenalty.Name = "gboxBreakPenalty"
        Me.gboxBreakPenalty.TabStop = False
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'nudDeduction
        '
        resources.ApplyResources(Me.nudDeduction, "nudDeduction")
        Me.nudDeduction.Name = "nudDeduction"
        '
        'chkDeduction
        '
        resources.ApplyResources(Me.chkDeduction, "chkDeduction")
        Me.chkDeduction.Name = "chkDeduction"
        Me.chkDeduction.UseVisualStyleBackColor = True
        '
        'gboxBreakMonitoring
        '
        Me.gboxBreakMonitoring.Controls.Add(Me.Label5)
        Me.gboxBreakMonitoring.Controls.Add(Me.Label4)
        Me.gboxBreakMonitoring.Controls.Add(Me.chkEnableIgnore)
        Me.gboxBreakMonitoring.Controls.Add(Me.nudBreaktime)
        resources.ApplyResources(Me.gboxBreakMonitoring, "gboxBreakMonitoring")
        Me.gboxBreakMonitoring.Name = "gboxBreakMonitoring"
        Me.gboxBreakMonitoring.TabStop = False
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'chkEnableIgnore
        '
        resources.ApplyResources(Me.chkEnableIgnore, "chkEnableIgnore")
        Me.chkEnableIgnore.Name = "chkEnableIgnore"
        Me.chkEnableIgnore.UseVisualStyleBackColor = True
        '
        'nudBreaktime
        '
        resources.ApplyResources(Me.nudBreaktime, "nudBreaktime")
        Me.nudBreaktime.Name = "nudBreaktime"
        Me.nudBreaktime.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'lblBreaksHeaders
        '
        resources.ApplyResources(Me.lblBreaksHeaders, "lblBreaksHeaders")
        Me.lblBreaksHeaders.Name = "lblBreaksHeaders"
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
        'toolTipCopy
        '
        Me.toolTipCopy.AutomaticDelay = 50
        Me.toolTipCopy.AutoPopDelay = 9000
        Me.toolTipCopy.InitialDelay = 50
        Me.toolTipCopy.IsBalloon = True
        Me.toolTipCopy.ReshowDelay = 10
        Me.toolTipCopy.ShowAlways = True
        Me.toolTipCopy.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.toolTipCopy.ToolTipTitle = "Copy Button"
        '
        'bsTblShift
        '
        Me.bsTblShift.DataMember = "tblShift"
        Me.bsTblShift.DataSource = Me.dsSetup
        '
        'dsSetup
        '
        Me.dsSetup.DataSetName = "DSSetup"
        Me.dsSetup.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taTblShift
        '
        Me.taTblShift.ClearBeforeFill = True
        '
        'tamAddOrEditShift
        '
        Me.tamAddOrEditShift.BackupDataSetBeforeUpdate = False
        Me.tamAddOrEditShift.tblAccessRightsCompanyTableAdapter = Nothing
        Me.tamAddOrEditShift.tblAccessRightsDepartmentTableAdapter = Nothing
        Me.tamAddOrEditShift.tblAccessRightsLocationTableAdapter = Nothing
        Me.tamAddOrEditShift.tblAccessRightsShiftTableAdapter = Nothing
        Me.tamAddOrEditShift.tblAccessUsersTableAdapter = Nothing
        Me.tamAddOrEditShift.tblCompanyTableAdapter = Nothing
        Me.tamAddOrEditShift.tblDepartmentTableAdapter = Nothing
        Me.tamAddOrEditShift.tblHolidaysTableAdapter = Nothing
        Me.tamAddOrEditShift.tblJobTableAdapter = Nothing
        Me.tamAddOrEditShift.tblJuryTableAdapter = Nothing
        Me.tamAddOrEditShift.tblLocationTableAdapter = Nothing
        Me.tamAddOrEditShift.tblOvertimeTableAdapter = Nothing
        Me.tamAddOrEditShift.tblPayTypeTableAdapter = Nothing
        Me.tamAddOrEditShift.tblPersonTableAdapter = Nothing
        Me.tamAddOrEditShift.tblProfileTableAdapter = Nothing
        Me.tamAddOrEditShift.tblPTOTableAdapter = Nothing
        Me.tamAddOrEditShift.tblShiftTableAdapter = Me.taTblShift
        Me.tamAddOrEditShift.tblSystemTableAdapter = Nothing
        Me.tamAddOrEditShift.tblTotalsTableAdapter = Nothing
        Me.tamAddOrEditShift.tblTransactionsTableAdapter = Nothing
        Me.tamAddOrEditShift.tblVacationTableAdapter = Nothing
        Me.tamAddOrEditShift.tblWarningsTableAdapter = Nothing
        Me.tamAddOrEditShift.UpdateOrder = FenlaLor.DSSetupTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'btnHelp
        '
        resources.ApplyResources(Me.btnHelp, "btnHelp")
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.UseVisualStyleBackColor = True
        '
        'AddOrEditShift
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.tabctrlDailyShiftLunch)
        Me.Controls.Add(Me.btnQuitCancel)
        Me.Controls.Add(Me.btnQuitSave)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "AddOrEditShift"
        Me.tabctrlDailyShiftLunch.ResumeLayout(False)
        Me.tabDailyShiftLunch.ResumeLayout(False)
        Me.tabDailyShiftLunch.PerformLayout()
        Me.gbMain.ResumeLayout(False)
        Me.gbMain.PerformLayout()
        Me.gbAllLunches.ResumeLayout(False)
        Me.gbAllLunches.PerformLayout()
        Me.gbIncludeLunch.ResumeLayout(False)
        Me.gbIncludeLunch.PerformLayout()
        Me.tabSnap.ResumeLayout(False)
        Me.gbSnapShiftIn.ResumeLayout(False)
        Me.gbSnapShiftIn.PerformLayout()
        CType(Me.numUDSnapAfterShiftOut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numUDSnapBeforeShiftOut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numUDSnapAfterShiftIn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numUDSnapBeforeShiftIn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbSnapSetAllSnap.ResumeLayout(False)
        Me.gbSnapSetAllSnap.PerformLayout()
        CType(Me.numUDSnapAll, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbSnapLunchOut.ResumeLayout(False)
        Me.gbSnapLunchOut.PerformLayout()
        CType(Me.numUDSnapAfterLunchIn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numUDSnapBeforeLunchIn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numUDSnapAfterLunchOut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numUDSnapBeforeLunchOut, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabEarlyLate.ResumeLayout(False)
        Me.gbEarlyLateShiftOut.ResumeLayout(False)
        Me.gbEarlyLateShiftOut.PerformLayout()
        CType(Me.numUDEarlyLateAfterLunchOut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numUDEarlyLateAfterLunchIn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numUDEarlyLateBeforeLunchOut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numUDEarlyLateBeforeLunchIn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbEarlyLateSetAllEarlyLate.ResumeLayout(False)
        Me.gbEarlyLateSetAllEarlyLate.PerformLayout()
        CType(Me.numUDEarlyLateAll, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbEarlyLateShiftIn.ResumeLayout(False)
        Me.gbEarlyLateShiftIn.PerformLayout()
        CType(Me.numUDEarlyLateAfterShiftOut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numUDEarlyLateAfterShiftIn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numUDEarlyLateBeforeShiftOut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numUDEarlyLateBeforeShiftIn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabDefOfDay.ResumeLayout(False)
        Me.tabDefOfDay.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabBreaks.ResumeLayout(False)
        Me.tabBreaks.PerformLayout()
        Me.gboxBreakPenalty.ResumeLayout(False)
        Me.gboxBreakPenalty.PerformLayout()
        CType(Me.nudDeduction, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gboxBreakMonitoring.ResumeLayout(False)
        Me.gboxBreakMonitoring.PerformLayout()
        CType(Me.nudBreaktime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblShift, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsSetup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
