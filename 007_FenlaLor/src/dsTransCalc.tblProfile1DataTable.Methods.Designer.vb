Partial Public Class dsTransCalc
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblProfile1DataTable
        Inherits Global.System.Data.TypedTableBase(Of tblProfile1Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblProfile1Row( _
                    ByVal idxProfile As Double,  _
                    ByVal UserID As Integer,  _
                    ByVal NameDisplay As String,  _
                    ByVal iButton As String,  _
                    ByVal iButtonFamily As String,  _
                    ByVal iButtonCS As String,  _
                    ByVal Active As Boolean,  _
                    ByVal ProfileType As Short,  _
                    ByVal IDEnable As Boolean,  _
                    ByVal AutoLunch As Boolean,  _
                    ByVal AutoLunchTime As Integer,  _
                    ByVal SnapToEnable As Boolean,  _
                    ByVal OnTimeEnable As Boolean,  _
                    ByVal KeyCode As String,  _
                    ByVal Exception As Boolean,  _
                    ByVal PayCycle As String,  _
                    ByVal WeekDefinition As Integer,  _
                    ByVal DayFirst As Integer,  _
                    ByVal DayLast As Integer,  _
                    ByVal TimePeriod As Date,  _
                    ByVal RoundingType As Integer,  _
                    ByVal RoundingMinutes As Integer,  _
                    ByVal NameHoliday As String,  _
                    ByVal ScheduleHours As Boolean,  _
                    ByVal Birthday As Boolean,  _
                    ByVal Date1 As Date,  _
                    ByVal Date2 As Date,  _
                    ByVal Date3 As Date,  _
                    ByVal Date4 As Date,  _
                    ByVal Date5 As Date,  _
                    ByVal Date6 As Date,  _
                    ByVal Date7 As Date,  _
                    ByVal Date8 As Date,  _
                    ByVal Date9 As Date,  _
                    ByVal Date10 As Date,  _
                    ByVal Date11 As Date,  _
                    ByVal Date12 As Date,  _
                    ByVal Date13 As Date,  _
                    ByVal Date14 As Date,  _
                    ByVal Date15 As Date,  _
                    ByVal Date16 As Date,  _
                    ByVal Date17 As Date,  _
                    ByVal Date18 As Date,  _
                    ByVal Date19 As Date,  _
                    ByVal Date20 As Date,  _
                    ByVal Date1Hours As Integer,  _
                    ByVal Date2Hours As Integer,  _
                    ByVal Date3Hours As Integer,  _
                    ByVal Date4Hours As Integer,  _
                    ByVal Date5Hours As Integer,  _
                    ByVal Date6Hours As Integer,  _
                    ByVal Date7Hours As Integer,  _
                    ByVal Date8Hours As Integer,  _
                    ByVal Date9Hours As Integer,  _
                    ByVal Date10Hours As Integer,  _
                    ByVal Date11Hours As Integer,  _
                    ByVal Date12Hours As Integer,  _
                    ByVal Date13Hours As Integer,  _
                    ByVal Date14Hours As Integer,  _
                    ByVal Date15Hours As Integer,  _
                    ByVal Date16Hours As Integer,  _
                    ByVal Date17Hours As Integer,  _
                    ByVal Date18Hours As Integer,  _
                    ByVal Date19Hours As Integer,  _
                    ByVal Date20Hours As Integer,  _
                    ByVal BirthdayHours As Integer,  _
                    ByVal OTQualify As Boolean,  _
                    ByVal SickQualify As Boolean,  _
                    ByVal VacQualify As Boolean,  _
                    ByVal HolQualify As Boolean,  _
                    ByVal PTOQualify As Boolean,  _
                    ByVal JuryQualify As Boolean,  _
                    ByVal BereavementQualify As Boolean,  _
                    ByVal Hourly As Boolean,  _
                    ByVal SalaryFixed As Boolean,  _
                    ByVal SalaryHours As Double,  _
                    ByVal NameShift As String,  _
                    ByVal EnableLunches As Boolean,  _
                    ByVal EnableAuto As Boolean,  _
                    ByVal AutoShiftLen As Date,  _
                    ByVal AutoTimeTilLunch As Date,  _
                    ByVal AutoLunchLen As Date,  _
                    ByVal EnableMon As Boolean,  _
                    ByVal EnableTue As Boolean,  _
                    ByVal EnableWed As Boolean,  _
                    ByVal EnableThu As Boolean,  _
                    ByVal EnableFri As Boolean,  _
                    ByVal EnableSat As Boolean,  _
                    ByVal EnableSun As Boolean,  _
                    ByVal BeginMon As Date,  _
                    ByVal BeginTue As Date,  _
                    ByVal BeginWed As Date,  _
                    ByVal BeginThu As Date,  _
                    ByVal BeginFri As Date,  _
                    ByVal BeginSat As Date,  _
                    ByVal BeginSun As Date,  _
                    ByVal EndMon As Date,  _
                    ByVal EndTue As Date,  _
                    ByVal EndWed As Date,  _
                    ByVal EndThu As Date,  _
                    ByVal EndFri As Date,  _
                    ByVal EndSat As Date,  _
                    ByVal EndSun As Date,  _
                    ByVal LunchBeginMon As Date,  _
                    ByVal LunchBeginTue As Date,  _
                    ByVal LunchBeginWed As Date,  _
                    ByVal LunchBeginThu As Date,  _
                    ByVal LunchBeginFri As Date,  _
                    ByVal LunchBeginSat As Date,  _
                    ByVal LunchBeginSun As Date,  _
                    ByVal LunchEndMon As Date,  _
                    ByVal LunchEndTue As Date,  _
                    ByVal LunchEndWed As Date,  _
                    ByVal LunchEndThu As Date,  _
                    ByVal LunchEndFri As Date,  _
                    ByVal LunchEndSat As Date,  _
                    ByVal LunchEndSun As Date,  _
                    ByVal DayBoundary As Date,  _
                    ByVal SnapInBeforeEnable As Boolean,  _
                    ByVal SnapInBeforeTime As Integer,  _
                    ByVal SnapInAfterEnable As Boolean,  _
                    ByVal SnapInAfterTime As Integer,  _
                    ByVal SnapOutBeforeEnable As Boolean,  _
                    ByVal SnapOutBeforeTime As Integer,  _
                    ByVal SnapOutAfterEnable As Boolean,  _
                    ByVal SnapOutAfterTime As Integer,  _
                    ByVal SnapLunchInBeforeEnable As Boolean,  _
                    ByVal SnapLunchInBeforeTime As Integer,  _
                    ByVal SnapLunchInAfterEnable As Boolean,  _
                    ByVal SnapLunchInAfterTime As Integer,  _
                    ByVal SnapLunchOutBeforeEnable As Boolean,  _
                    ByVal SnapLunchOutBeforeTime As Integer,  _
                    ByVal SnapLunchOutAfterEnable As Boolean,  _
                    ByVal SnapLunchOutAfterTime As Integer,  _
                    ByVal InEarlyEnable As Boolean,  _
                    ByVal InEarlyTime As Integer,  _
                    ByVal InLateEnable As Boolean,  _
                    ByVal InLateTime As Integer,  _
                    ByVal OutEarlyEnable As Boolean,  _
                    ByVal OutEarlyTime As Integer,  _
                    ByVal OutLateEnable As Boolean,  _
                    ByVal OutLateTime As Integer,  _
                    ByVal LunchInEarlyEnable As Boolean,  _
                    ByVal LunchInEarlyTime As Integer,  _
                    ByVal LunchInLateEnable As Boolean,  _
                    ByVal LunchInLateTime As Integer,  _
                    ByVal LunchOutEarlyEnable As Boolean,  _
                    ByVal LunchOutEarlyTime As Integer,  _
                    ByVal LunchOutLateEnable As Boolean,  _
                    ByVal LunchOutLateTime As Integer,  _
                    ByVal ptrOvertime As Double,  _
                    ByVal NameLong As String,  _
                    ByVal ForcedInOut As Boolean,  _
                    ByVal KeyCodeEnable As Boolean,  _
                    ByVal DateBirth As Date,  _
                    ByVal NameCompany As String,  _
                    ByVal BreakTime As Short,  _
                    ByVal EnableIgnore As Boolean,  _
                    ByVal ExcessTime As Short,  _
                    ByVal EnableExcess As Boolean,  _
                    ByVal PayRate As Decimal,  _
                    ByVal ExcessTime1 As Integer,  _
                    ByVal PayRate3 As Decimal,  _
                    ByVal PayRate2 As Decimal,  _
                    ByVal PayRate1 As Decimal,  _
                    ByVal BreakTime1 As Integer,  _
                    ByVal PayRate4 As Decimal,  _
                    ByVal PayRate5 As Decimal,  _
                    ByVal PayRate6 As Decimal,  _
                    ByVal ptrCompany As Double,  _
                    ByVal ptrShift As Double,  _
                    ByVal ptrDepartment As Double,  _
                    ByVal ptrPayType As Double,  _
                    ByVal ptrHoliday As Double,  _
                    ByVal ptrLocation As Double) As tblProfile1Row
            Dim rowtblProfile1Row As tblProfile1Row = CType(Me.NewRow,tblProfile1Row)
            Dim columnValuesArray() As Object = New Object() {idxProfile, UserID, NameDisplay, iButton, iButtonFamily, iButtonCS, Active, ProfileType, IDEnable, AutoLunch, AutoLunchTime, SnapToEnable, OnTimeEnable, KeyCode, Exception, PayCycle, WeekDefinition, DayFirst, DayLast, TimePeriod, RoundingType, RoundingMinutes, NameHoliday, ScheduleHours, Birthday, Date1, Date2, Date3, Date4, Date5, Date6, Date7, Date8, Date9, Date10, Date11, Date12, Date13, Date14, Date15, Date16, Date17, Date18, Date19, Date20, Date1Hours, Date2Hours, Date3Hours, Date4Hours, Date5Hours, Date6Hours, Date7Hours, Date8Hours, Date9Hours, Date10Hours, Date11Hours, Date12Hours, Date13Hours, Date14Hours, Date15Hours, Date16Hours, Date17Hours, Date18Hours, Date19Hours, Date20Hours, BirthdayHours, OTQualify, SickQualify, VacQualify, HolQualify, PTOQualify, JuryQualify, BereavementQualify, Hourly, SalaryFixed, SalaryHours, NameShift, EnableLunches, EnableAuto, AutoShiftLen, AutoTimeTilLunch, AutoLunchLen, EnableMon, EnableTue, EnableWed, EnableThu, EnableFri, EnableSat, EnableSun, BeginMon, BeginTue, BeginWed, BeginThu, BeginFri, BeginSat, BeginSun, EndMon, EndTue, EndWed, EndThu, EndFri, EndSat, EndSun, LunchBeginMon, LunchBeginTue, LunchBeginWed, LunchBeginThu, LunchBeginFri, LunchBeginSat, LunchBeginSun, LunchEndMon, LunchEndTue, LunchEndWed, LunchEndThu, LunchEndFri, LunchEndSat, LunchEndSun, DayBoundary, SnapInBeforeEnable, SnapInBeforeTime, SnapInAfterEnable, SnapInAfterTime, SnapOutBeforeEnable, SnapOutBeforeTime, SnapOutAfterEnable, SnapOutAfterTime, SnapLunchInBeforeEnable, SnapLunchInBeforeTime, SnapLunchInAfterEnable, SnapLunchInAfterTime, SnapLunchOutBeforeEnable, SnapLunchOutBeforeTime, SnapLunchOutAfterEnable, SnapLunchOutAfterTime, InEarlyEnable, InEarlyTime, InLateEnable, InLateTime, OutEarlyEnable, OutEarlyTime, OutLateEnable, OutLateTime, LunchInEarlyEnable, LunchInEarlyTime, LunchInLateEnable, LunchInLateTime, LunchOutEarlyEnable, LunchOutEarlyTime, LunchOutLateEnable, LunchOutLateTime, ptrOvertime, NameLong, ForcedInOut, KeyCodeEnable, DateBirth, NameCompany, BreakTime, EnableIgnore, ExcessTime, EnableExcess, PayRate, ExcessTime1, PayRate3, PayRate2, PayRate1, BreakTime1, PayRate4, PayRate5, PayRate6, ptrCompany, ptrShift, ptrDepartment, ptrPayType, ptrHoliday, ptrLocation}
            rowtblProfile1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblProfile1Row)
            Return rowtblProfile1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByidxProfile(ByVal idxProfile As Double) As tblProfile1Row
            Return CType(Me.Rows.Find(New Object() {idxProfile}),tblProfile1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblProfile1DataTable = CType(MyBase.Clone,tblProfile1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblProfile1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnidxProfile = MyBase.Columns("idxProfile")
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnNameDisplay = MyBase.Columns("NameDisplay")
            Me.columniButton = MyBase.Columns("iButton")
            Me.columniButtonFamily = MyBase.Columns("iButtonFamily")
            Me.columniButtonCS = MyBase.Columns("iButtonCS")
            Me.columnActive = MyBase.Columns("Active")
            Me.columnProfileType = MyBase.Columns("ProfileType")
            Me.columnIDEnable = MyBase.Columns("IDEnable")
            Me.columnAutoLunch = MyBase.Columns("AutoLunch")
            Me.columnAutoLunchTime = MyBase.Columns("AutoLunchTime")
            Me.columnSnapToEnable = MyBase.Columns("SnapToEnable")
            Me.columnOnTimeEnable = MyBase.Columns("OnTimeEnable")
            Me.columnKeyCode = MyBase.Columns("KeyCode")
            Me.columnException = MyBase.Columns("Exception")
            Me.columnPayCycle = MyBase.Columns("PayCycle")
            Me.columnWeekDefinition = MyBase.Columns("WeekDefinition")
            Me.columnDayFirst = MyBase.Columns("DayFirst")
            Me.columnDayLast = MyBase.Columns("DayLast")
            Me.columnTimePeriod = MyBase.Columns("TimePeriod")
            Me.columnRoundingType = MyBase.Columns("RoundingType")
            Me.columnRoundingMinutes = MyBase.Columns("RoundingMinutes")
            Me.columnNameHoliday = MyBase.Columns("NameHoliday")
            Me.columnScheduleHours = MyBase.Columns("ScheduleHours")
            Me.columnBirthday = MyBase.Columns("Birthday")
            Me.columnDate1 = MyBase.Columns("Date1")
            Me.columnDate2 = MyBase.Columns("Date2")
            Me.columnDate3 = MyBase.Columns("Date3")
            Me.columnDate4 = MyBase.Columns("Date4")
            Me.columnDate5 = MyBase.Columns("Date5")
            Me.columnDate6 = MyBase.Columns("Date6")
            Me.columnDate7 = MyBase.Columns("Date7")
            Me.columnDate8 = MyBase.Columns("Date8")
            Me.columnDate9 = MyBase.Columns("Date9")
            Me.columnDate10 = MyBase.Columns("Date10")
            Me.columnDate11 = MyBase.Columns("Date11")
            Me.columnDate12 = MyBase.Columns("Date12")
            Me.columnDate13 = MyBase.Columns("Date13")
            Me.columnDate14 = MyBase.Columns("Date14")
            Me.columnDate15 = MyBase.Columns("Date15")
            Me.columnDate16 = MyBase.Columns("Date16")
            Me.columnDate17 = MyBase.Columns("Date17")
            Me.columnDate18 = MyBase.Columns("Date18")
            Me.columnDate19 = MyBase.Columns("Date19")
            Me.columnDate20 = MyBase.Columns("Date20")
            Me.columnDate1Hours = MyBase.Columns("Date1Hours")
            Me.columnDate2Hours = MyBase.Columns("Date2Hours")
            Me.columnDate3Hours = MyBase.Columns("Date3Hours")
            Me.columnDate4Hours = MyBase.Columns("Date4Hours")
            Me.columnDate5Hours = MyBase.Columns("Date5Hours")
            Me.columnDate6Hours = MyBase.Columns("Date6Hours")
            Me.columnDate7Hours = MyBase.Columns("Date7Hours")
            Me.columnDate8Hours = MyBase.Columns("Date8Hours")
            Me.columnDate9Hours = MyBase.Columns("Date9Hours")
            Me.columnDate10Hours = MyBase.Columns("Date10Hours")
            Me.columnDate11Hours = MyBase.Columns("Date11Hours")
            Me.columnDate12Hours = MyBase.Columns("Date12Hours")
            Me.columnDate13Hours = MyBase.Columns("Date13Hours")
            Me.columnDate14Hours = MyBase.Columns("Date14Hours")
            Me.columnDate15Hours = MyBase.Columns("Date15Hours")
            Me.columnDate16Hours = MyBase.Columns("Date16Hours")
            Me.columnDate17Hours = MyBase.Columns("Date17Hours")
            Me.columnDate18Hours = MyBase.Columns("Date18Hours")
            Me.columnDate19Hours = MyBase.Columns("Date19Hours")
            Me.columnDate20Hours = MyBase.Columns("Date20Hours")
            Me.columnBirthdayHours = MyBase.Columns("BirthdayHours")
            Me.columnOTQualify = MyBase.Columns("OTQualify")
            Me.columnSickQualify = MyBase.Columns("SickQualify")
            Me.columnVacQualify = MyBase.Columns("VacQualify")
            Me.columnHolQualify = MyBase.Columns("HolQualify")
            Me.columnPTOQualify = MyBase.Columns("PTOQualify")
            Me.columnJuryQualify = MyBase.Columns("JuryQualify")
            Me.columnBereavementQualify = MyBase.Columns("BereavementQualify")
            Me.columnHourly = MyBase.Columns("Hourly")
            Me.columnSalaryFixed = MyBase.Columns("SalaryFixed")
            Me.columnSalaryHours = MyBase.Columns("SalaryHours")
            Me.columnNameShift = MyBase.Columns("NameShift")
            Me.columnEnableLunches = MyBase.Columns("EnableLunches")
            Me.columnEnableAuto = MyBase.Columns("EnableAuto")
            Me.columnAutoShiftLen = MyBase.Columns("AutoShiftLen")
            Me.columnAutoTimeTilLunch = MyBase.Columns("AutoTimeTilLunch")
            Me.columnAutoLunchLen = MyBase.Columns("AutoLunchLen")
            Me.columnEnableMon = MyBase.Columns("EnableMon")
            Me.columnEnableTue = MyBase.Columns("EnableTue")
            Me.columnEnableWed = MyBase.Columns("EnableWed")
            Me.columnEnableThu = MyBase.Columns("EnableThu")
            Me.columnEnableFri = MyBase.Columns("EnableFri")
            Me.columnEnableSat = MyBase.Columns("EnableSat")
            Me.columnEnableSun = MyBase.Columns("EnableSun")
            Me.columnBeginMon = MyBase.Columns("BeginMon")
            Me.columnBeginTue = MyBase.Columns("BeginTue")
            Me.columnBeginWed = MyBase.Columns("BeginWed")
            Me.columnBeginThu = MyBase.Columns("BeginThu")
            Me.columnBeginFri = MyBase.Columns("BeginFri")
            Me.columnBeginSat = MyBase.Columns("BeginSat")
            Me.columnBeginSun = MyBase.Columns("BeginSun")
            Me.columnEndMon = MyBase.Columns("EndMon")
            Me.columnEndTue = MyBase.Columns("EndTue")
            Me.columnEndWed = MyBase.Columns("EndWed")
            Me.columnEndThu = MyBase.Columns("EndThu")
            Me.columnEndFri = MyBase.Columns("EndFri")
            Me.columnEndSat = MyBase.Columns("EndSat")
            Me.columnEndSun = MyBase.Columns("EndSun")
            Me.columnLunchBeginMon = MyBase.Columns("LunchBeginMon")
            Me.columnLunchBeginTue = MyBase.Columns("LunchBeginTue")
            Me.columnLunchBeginWed = MyBase.Columns("LunchBeginWed")
            Me.columnLunchBeginThu = MyBase.Columns("LunchBeginThu")
            Me.columnLunchBeginFri = MyBase.Columns("LunchBeginFri")
            Me.columnLunchBeginSat = MyBase.Columns("LunchBeginSat")
            Me.columnLunchBeginSun = MyBase.Columns("LunchBeginSun")
            Me.columnLunchEndMon = MyBase.Columns("LunchEndMon")
            Me.columnLunchEndTue = MyBase.Columns("LunchEndTue")
            Me.columnLunchEndWed = MyBase.Columns("LunchEndWed")
            Me.columnLunchEndThu = MyBase.Columns("LunchEndThu")
            Me.columnLunchEndFri = MyBase.Columns("LunchEndFri")
            Me.columnLunchEndSat = MyBase.Columns("LunchEndSat")
            Me.columnLunchEndSun = MyBase.Columns("LunchEndSun")
            Me.columnDayBoundary = MyBase.Columns("DayBoundary")
            Me.columnSnapInBeforeEnable = MyBase.Columns("SnapInBeforeEnable")
            Me.columnSnapInBeforeTime = MyBase.Columns("SnapInBeforeTime")
            Me.columnSnapInAfterEnable = MyBase.Columns("SnapInAfterEnable")
            Me.columnSnapInAfterTime = MyBase.Columns("SnapInAfterTime")
            Me.columnSnapOutBeforeEnable = MyBase.Columns("SnapOutBeforeEnable")
            Me.columnSnapOutBeforeTime = MyBase.Columns("SnapOutBeforeTime")
            Me.columnSnapOutAfterEnable = MyBase.Columns("SnapOutAfterEnable")
            Me.columnSnapOutAfterTime = MyBase.Columns("SnapOutAfterTime")
            Me.columnSnapLunchInBeforeEnable = MyBase.Columns("SnapLunchInBeforeEnable")
            Me.columnSnapLunchInBeforeTime = MyBase.Columns("SnapLunchInBeforeTime")
            Me.columnSnapLunchInAfterEnable = MyBase.Columns("SnapLunchInAfterEnable")
            Me.columnSnapLunchInAfterTime = MyBase.Columns("SnapLunchInAfterTime")
            Me.columnSnapLunchOutBeforeEnable = MyBase.Columns("SnapLunchOutBeforeEnable")
            Me.columnSnapLunchOutBeforeTime = MyBase.Columns("SnapLunchOutBeforeTime")
            Me.columnSnapLunchOutAfterEnable = MyBase.Columns("SnapLunchOutAfterEnable")
            Me.columnSnapLunchOutAfterTime = MyBase.Columns("SnapLunchOutAfterTime")
            Me.columnInEarlyEnable = MyBase.Columns("InEarlyEnable")
            Me.columnInEarlyTime = MyBase.Columns("InEarlyTime")
            Me.columnInLateEnable = MyBase.Columns("InLateEnable")
            Me.columnInLateTime = MyBase.Columns("InLateTime")
            Me.columnOutEarlyEnable = MyBase.Columns("OutEarlyEnable")
            Me.columnOutEarlyTime = MyBase.Columns("OutEarlyTime")
            Me.columnOutLateEnable = MyBase.Columns("OutLateEnable")
            Me.columnOutLateTime = MyBase.Columns("OutLateTime")
            Me.columnLunchInEarlyEnable = MyBase.Columns("LunchInEarlyEnable")
            Me.columnLunchInEarlyTime = MyBase.Columns("LunchInEarlyTime")
            Me.columnLunchInLateEnable = MyBase.Columns("LunchInLateEnable")
            Me.columnLunchInLateTime = MyBase.Columns("LunchInLateTime")
            Me.columnLunchOutEarlyEnable = MyBase.Columns("LunchOutEarlyEnable")
            Me.columnLunchOutEarlyTime = MyBase.Columns("LunchOutEarlyTime")
            Me.columnLunchOutLateEnable = MyBase.Columns("LunchOutLateEnable")
            Me.columnLunchOutLateTime = MyBase.Columns("LunchOutLateTime")
            Me.columnptrOvertime = MyBase.Columns("ptrOvertime")
            Me.columnNameLong = MyBase.Columns("NameLong")
            Me.columnForcedInOut = MyBase.Columns("ForcedInOut")
            Me.columnKeyCodeEnable = MyBase.Columns("KeyCodeEnable")
            Me.columnDateBirth = MyBase.Columns("DateBirth")
            Me.columnNameCompany = MyBase.Columns("NameCompany")
            Me.columnBreakTime = MyBase.Columns("BreakTime")
            Me.columnEnableIgnore = MyBase.Columns("EnableIgnore")
            Me.columnExcessTime = MyBase.Columns("ExcessTime")
            Me.columnEnableExcess = MyBase.Columns("EnableExcess")
            Me.columnPayRate = MyBase.Columns("PayRate")
            Me.columnExcessTime1 = MyBase.Columns("ExcessTime1")
            Me.columnPayRate3 = MyBase.Columns("PayRate3")
            Me.columnPayRate2 = MyBase.Columns("PayRate2")
            Me.columnPayRate1 = MyBase.Columns("PayRate1")
            Me.columnBreakTime1 = MyBase.Columns("BreakTime1")
            Me.columnPayRate4 = MyBase.Columns("PayRate4")
            Me.columnPayRate5 = MyBase.Columns("PayRate5")
            Me.columnPayRate6 = MyBase.Columns("PayRate6")
            Me.columnptrCompany = MyBase.Columns("ptrCompany")
            Me.columnptrShift = MyBase.Columns("ptrShift")
            Me.columnptrDepartment = MyBase.Columns("ptrDepartment")
            Me.columnptrPayType = MyBase.Columns("ptrPayType")
            Me.columnptrHoliday = MyBase.Columns("ptrHoliday")
            Me.columnptrLocation = MyBase.Columns("ptrLocation")
        End Sub
        
    End Class
    
End Class
