Option Strict Off
Option Explicit On

Namespace dsTransCalcTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class tblProfileTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _transaction As Global.System.Data.OleDb.OleDbTransaction
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Transaction() As Global.System.Data.OleDb.OleDbTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tblProfile"
            tableMapping.ColumnMappings.Add("idxProfile", "idxProfile")
            tableMapping.ColumnMappings.Add("ptrPerson", "ptrPerson")
            tableMapping.ColumnMappings.Add("UserID", "UserID")
            tableMapping.ColumnMappings.Add("iButton", "iButton")
            tableMapping.ColumnMappings.Add("iButtonFamily", "iButtonFamily")
            tableMapping.ColumnMappings.Add("iButtonCS", "iButtonCS")
            tableMapping.ColumnMappings.Add("iButtonColor", "iButtonColor")
            tableMapping.ColumnMappings.Add("Active", "Active")
            tableMapping.ColumnMappings.Add("ProfileType", "ProfileType")
            tableMapping.ColumnMappings.Add("IDEnable", "IDEnable")
            tableMapping.ColumnMappings.Add("AutoLunch", "AutoLunch")
            tableMapping.ColumnMappings.Add("AutoLunchTime", "AutoLunchTime")
            tableMapping.ColumnMappings.Add("SnapToEnable", "SnapToEnable")
            tableMapping.ColumnMappings.Add("OnTimeEnable", "OnTimeEnable")
            tableMapping.ColumnMappings.Add("KeyCode", "KeyCode")
            tableMapping.ColumnMappings.Add("Deleted", "Deleted")
            tableMapping.ColumnMappings.Add("Exception", "Exception")
            tableMapping.ColumnMappings.Add("PayCycle", "PayCycle")
            tableMapping.ColumnMappings.Add("WeekDefinition", "WeekDefinition")
            tableMapping.ColumnMappings.Add("DayFirst", "DayFirst")
            tableMapping.ColumnMappings.Add("DayLast", "DayLast")
            tableMapping.ColumnMappings.Add("TimePeriod", "TimePeriod")
            tableMapping.ColumnMappings.Add("RoundingType", "RoundingType")
            tableMapping.ColumnMappings.Add("RoundingMinutes", "RoundingMinutes")
            tableMapping.ColumnMappings.Add("idxHoliday", "idxHoliday")
            tableMapping.ColumnMappings.Add("NameHoliday", "NameHoliday")
            tableMapping.ColumnMappings.Add("ScheduleHours", "ScheduleHours")
            tableMapping.ColumnMappings.Add("Birthday", "Birthday")
            tableMapping.ColumnMappings.Add("Date1", "Date1")
            tableMapping.ColumnMappings.Add("Date2", "Date2")
            tableMapping.ColumnMappings.Add("Date3", "Date3")
            tableMapping.ColumnMappings.Add("Date4", "Date4")
            tableMapping.ColumnMappings.Add("Date5", "Date5")
            tableMapping.ColumnMappings.Add("Date6", "Date6")
            tableMapping.ColumnMappings.Add("Date7", "Date7")
            tableMapping.ColumnMappings.Add("Date8", "Date8")
            tableMapping.ColumnMappings.Add("Date9", "Date9")
            tableMapping.ColumnMappings.Add("Date10", "Date10")
            tableMapping.ColumnMappings.Add("Date11", "Date11")
            tableMapping.ColumnMappings.Add("Date12", "Date12")
            tableMapping.ColumnMappings.Add("Date13", "Date13")
            tableMapping.ColumnMappings.Add("Date14", "Date14")
            tableMapping.ColumnMappings.Add("Date15", "Date15")
            tableMapping.ColumnMappings.Add("Date16", "Date16")
            tableMapping.ColumnMappings.Add("Date17", "Date17")
            tableMapping.ColumnMappings.Add("Date18", "Date18")
            tableMapping.ColumnMappings.Add("Date19", "Date19")
            tableMapping.ColumnMappings.Add("Date20", "Date20")
            tableMapping.ColumnMappings.Add("Date1Hours", "Date1Hours")
            tableMapping.ColumnMappings.Add("Date2Hours", "Date2Hours")
            tableMapping.ColumnMappings.Add("Date3Hours", "Date3Hours")
            tableMapping.ColumnMappings.Add("Date4Hours", "Date4Hours")
            tableMapping.ColumnMappings.Add("Date5Hours", "Date5Hours")
            tableMapping.ColumnMappings.Add("Date6Hours", "Date6Hours")
            tableMapping.ColumnMappings.Add("Date7Hours", "Date7Hours")
            tableMapping.ColumnMappings.Add("Date8Hours", "Date8Hours")
            tableMapping.ColumnMappings.Add("Date9Hours", "Date9Hours")
            tableMapping.ColumnMappings.Add("Date10Hours", "Date10Hours")
            tableMapping.ColumnMappings.Add("Date11Hours", "Date11Hours")
            tableMapping.ColumnMappings.Add("Date12Hours", "Date12Hours")
            tableMapping.ColumnMappings.Add("Date13Hours", "Date13Hours")
            tableMapping.ColumnMappings.Add("Date14Hours", "Date14Hours")
            tableMapping.ColumnMappings.Add("Date15Hours", "Date15Hours")
            tableMapping.ColumnMappings.Add("Date16Hours", "Date16Hours")
            tableMapping.ColumnMappings.Add("Date17Hours", "Date17Hours")
            tableMapping.ColumnMappings.Add("Date18Hours", "Date18Hours")
            tableMapping.ColumnMappings.Add("Date19Hours", "Date19Hours")
            tableMapping.ColumnMappings.Add("Date20Hours", "Date20Hours")
            tableMapping.ColumnMappings.Add("BirthdayHours", "BirthdayHours")
            tableMapping.ColumnMappings.Add("SortPriority", "SortPriority")
            tableMapping.ColumnMappings.Add("OTQualify", "OTQualify")
            tableMapping.ColumnMappings.Add("SickQualify", "SickQualify")
            tableMapping.ColumnMappings.Add("VacQualify", "VacQualify")
            tableMapping.ColumnMappings.Add("HolQualify", "HolQualify")
            tableMapping.ColumnMappings.Add("PTOQualify", "PTOQualify")
            tableMapping.ColumnMappings.Add("JuryQualify", "JuryQualify")
            tableMapping.ColumnMappings.Add("BereavementQualify", "BereavementQualify")
            tableMapping.ColumnMappings.Add("Hourly", "Hourly")
            tableMapping.ColumnMappings.Add("SalaryFixed", "SalaryFixed")
            tableMapping.ColumnMappings.Add("SalaryHours", "SalaryHours")
            tableMapping.ColumnMappings.Add("idxShift", "idxShift")
            tableMapping.ColumnMappings.Add("ptrCustomShift", "ptrCustomShift")
            tableMapping.ColumnMappings.Add("NameShift", "NameShift")
            tableMapping.ColumnMappings.Add("EnableLunches", "EnableLunches")
            tableMapping.ColumnMappings.Add("EnableAuto", "EnableAuto")
            tableMapping.ColumnMappings.Add("AutoShiftLen", "AutoShiftLen")
            tableMapping.ColumnMappings.Add("AutoTimeTilLunch", "AutoTimeTilLunch")
            tableMapping.ColumnMappings.Add("AutoLunchLen", "AutoLunchLen")
            tableMapping.ColumnMappings.Add("EnableMon", "EnableMon")
            tableMapping.ColumnMappings.Add("EnableTue", "EnableTue")
            tableMapping.ColumnMappings.Add("EnableWed", "EnableWed")
            tableMapping.ColumnMappings.Add("EnableThu", "EnableThu")
            tableMapping.ColumnMappings.Add("EnableFri", "EnableFri")
            tableMapping.ColumnMappings.Add("EnableSat", "EnableSat")
            tableMapping.ColumnMappings.Add("EnableSun", "EnableSun")
            tableMapping.ColumnMappings.Add("BeginMon", "BeginMon")
            tableMapping.ColumnMappings.Add("BeginTue", "BeginTue")
            tableMapping.ColumnMappings.Add("BeginWed", "BeginWed")
            tableMapping.ColumnMappings.Add("BeginThu", "BeginThu")
            tableMapping.ColumnMappings.Add("BeginFri", "BeginFri")
            tableMapping.ColumnMappings.Add("BeginSat", "BeginSat")
            tableMapping.ColumnMappings.Add("BeginSun", "BeginSun")
            tableMapping.ColumnMappings.Add("EndMon", "EndMon")
            tableMapping.ColumnMappings.Add("EndTue", "EndTue")
            tableMapping.ColumnMappings.Add("EndWed", "EndWed")
            tableMapping.ColumnMappings.Add("EndThu", "EndThu")
            tableMapping.ColumnMappings.Add("EndFri", "EndFri")
            tableMapping.ColumnMappings.Add("EndSat", "EndSat")
            tableMapping.ColumnMappings.Add("EndSun", "EndSun")
            tableMapping.ColumnMappings.Add("LunchBeginMon", "LunchBeginMon")
            tableMapping.ColumnMappings.Add("LunchBeginTue", "LunchBeginTue")
            tableMapping.ColumnMappings.Add("LunchBeginWed", "LunchBeginWed")
            tableMapping.ColumnMappings.Add("LunchBeginThu", "LunchBeginThu")
            tableMapping.ColumnMappings.Add("LunchBeginFri", "LunchBeginFri")
            tableMapping.ColumnMappings.Add("LunchBeginSat", "LunchBeginSat")
            tableMapping.ColumnMappings.Add("LunchBeginSun", "LunchBeginSun")
            tableMapping.ColumnMappings.Add("LunchEndMon", "LunchEndMon")
            tableMapping.ColumnMappings.Add("LunchEndTue", "LunchEndTue")
            tableMapping.ColumnMappings.Add("LunchEndWed", "LunchEndWed")
            tableMapping.ColumnMappings.Add("LunchEndThu", "LunchEndThu")
            tableMapping.ColumnMappings.Add("LunchEndFri", "LunchEndFri")
            tableMapping.ColumnMappings.Add("LunchEndSat", "LunchEndSat")
            tableMapping.ColumnMappings.Add("LunchEndSun", "LunchEndSun")
            tableMapping.ColumnMappings.Add("DayBoundary", "DayBoundary")
            tableMapping.ColumnMappings.Add("SnapInBeforeEnable", "SnapInBeforeEnable")
            tableMapping.ColumnMappings.Add("SnapInBeforeTime", "SnapInBeforeTime")
            tableMapping.ColumnMappings.Add("SnapInAfterEnable", "SnapInAfterEnable")
            tableMapping.ColumnMappings.Add("SnapInAfterTime", "SnapInAfterTime")
            tableMapping.ColumnMappings.Add("SnapOutBeforeEnable", "SnapOutBeforeEnable")
            tableMapping.ColumnMappings.Add("SnapOutBeforeTime", "SnapOutBeforeTime")
            tableMapping.ColumnMappings.Add("SnapOutAfterEnable", "SnapOutAfterEnable")
            tableMapping.ColumnMappings.Add("SnapOutAfterTime", "SnapOutAfterTime")
            tableMapping.ColumnMappings.Add("SnapLunchInBeforeEnable", "SnapLunchInBeforeEnable")
            tableMapping.ColumnMappings.Add("SnapLunchInBeforeTime", "SnapLunchInBeforeTime")
            tableMapping.ColumnMappings.Add("SnapLunchInAfterEnable", "SnapLunchInAfterEnable")
            tableMapping.ColumnMappings.Add("SnapLunchInAfterTime", "SnapLunchInAfterTime")
            tableMapping.ColumnMappings.Add("SnapLunchOutBeforeEnable", "SnapLunchOutBeforeEnable")
            tableMapping.ColumnMappings.Add("SnapLunchOutBeforeTime", "SnapLunchOutBeforeTime")
            tableMapping.ColumnMappings.Add("SnapLunchOutAfterEnable", "SnapLunchOutAfterEnable")
            tableMapping.ColumnMappings.Add("SnapLunchOutAfterTime", "SnapLunchOutAfterTime")
            tableMapping.ColumnMappings.Add("InEarlyEnable", "InEarlyEnable")
            tableMapping.ColumnMappings.Add("InEarlyTime", "InEarlyTime")
            tableMapping.ColumnMappings.Add("InLateEnable", "InLateEnable")
            tableMapping.ColumnMappings.Add("InLateTime", "InLateTime")
            tableMapping.ColumnMappings.Add("OutEarlyEnable", "OutEarlyEnable")
            tableMapping.ColumnMappings.Add("OutEarlyTime", "OutEarlyTime")
            tableMapping.ColumnMappings.Add("OutLateEnable", "OutLateEnable")
            tableMapping.ColumnMappings.Add("OutLateTime", "OutLateTime")
            tableMapping.ColumnMappings.Add("LunchInEarlyEnable", "LunchInEarlyEnable")
            tableMapping.ColumnMappings.Add("LunchInEarlyTime", "LunchInEarlyTime")
            tableMapping.ColumnMappings.Add("LunchInLateEnable", "LunchInLateEnable")
            tableMapping.ColumnMappings.Add("LunchInLateTime", "LunchInLateTime")
            tableMapping.ColumnMappings.Add("LunchOutEarlyEnable", "LunchOutEarlyEnable")
            tableMapping.ColumnMappings.Add("LunchOutEarlyTime", "LunchOutEarlyTime")
            tableMapping.ColumnMappings.Add("LunchOutLateEnable", "LunchOutLateEnable")
            tableMapping.ColumnMappings.Add("LunchOutLateTime", "LunchOutLateTime")
            tableMapping.ColumnMappings.Add("Expr2", "Expr2")
            tableMapping.ColumnMappings.Add("ptrOvertime", "ptrOvertime")
            tableMapping.ColumnMappings.Add("NameCompany", "NameCompany")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.tpDataConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(1) {}
            
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        tblProfile.idxProfile, tblProfile.ptrPerson, tblProfile.UserID, t"& _ 
                "blProfile.iButtonColor, tblProfile.Active, tblProfile.ProfileType, tblProfile.ID"& _ 
                "Enable, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblProfile.AutoLunch, tblProfile.AutoLunchTime, "& _ 
                "tblProfile.SnapToEnable, tblProfile.OnTimeEnable, tblProfile.KeyCode, tblProfile."& _ 
                "[Exception], tblProfile.iButton, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblProfile.iButtonFamil"& _ 
                "y, tblProfile.iButtonCS, tblCompany.PayCycle, tblCompany.WeekDefinition, tblComp"& _ 
                "any.DayFirst, tblCompany.DayLast, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblCompany.TimePeriod, "& _ 
                "tblCompany.RoundingType, tblCompany.RoundingMinutes, tblHolidays.idxHoliday, tblH"& _ 
                "olidays.NameHoliday, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblHolidays.ScheduleHours, tblHolidays.Birth"& _ 
                "day, tblHolidays.Date1, tblHolidays.Date2, tblHolidays.Date3, tblHolidays.Date4,"& _ 
                " tblHolidays.Date5, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblHolidays.Date6, tblHolidays.Date7, tb"& _ 
                "lHolidays.Date8, tblHolidays.Date9, tblHolidays.Date10, tblHolidays.Date11, tblHo"& _ 
                "lidays.Date12, tblHolidays.Date13, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblHolidays.Date14, tblHolidays.Date15, "& _ 
                "tblHolidays.Date16, tblHolidays.Date17, tblHolidays.Date18, tblHolidays.Date19, t"& _ 
                "blHolidays.Date20, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblHolidays.Date1Hours, tblHolidays.Date2Hours"& _ 
                ", tblHolidays.Date3Hours, tblHolidays.Date4Hours, tblHolidays.Date5Hours, tblHoli"& _ 
                "days.Date6Hours, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblHolidays.Date7Hours, tblHolidays.Date8Hours"& _ 
                ", tblHolidays.Date9Hours, tblHolidays.Date10Hours, tblHolidays.Date11Hours, tblHo"& _ 
                "lidays.Date12Hours, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblHolidays.Date13Hours, tblHolidays.Date14Ho"& _ 
                "urs, tblHolidays.Date15Hours, tblHolidays.Date16Hours, tblHolidays.Date17Hours, t"& _ 
                "blHolidays.Date18Hours,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                          tblHolidays.Date19Hours, tblH"& _ 
                "olidays.Date20Hours, tblHolidays.BirthdayHours, tblHolidays.SortPriority, tblPayT"& _ 
                "ype.OTQualify, tblPayType.SickQualify, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblPayType.VacQualify, tb"& _ 
                "lPayType.HolQualify, tblPayType.PTOQualify, tblPayType.JuryQualify, tblPayType.Be"& _ 
                "reavementQualify, tblPayType.Hourly, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblPayType.SalaryFixed, tbl"& _ 
                "PayType.SalaryHours, tblShift.idxShift, tblShift.ptrCustomShift, tblShift.NameSh"& _ 
                "ift, tblShift.EnableLunches, tblShift.EnableAuto, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblShift.AutoShiftLen, "& _ 
                "tblShift.AutoTimeTilLunch, tblShift.AutoLunchLen, tblShift.EnableMon, tblShift.En"& _ 
                "ableTue, tblShift.EnableWed, tblShift.EnableThu, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblShift.EnableFri, tbl"& _ 
                "Shift.EnableSat, tblShift.EnableSun, tblShift.BeginMon, tblShift.BeginTue, tblShi"& _ 
                "ft.BeginWed, tblShift.BeginThu, tblShift.BeginFri, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblShift.BeginSat, tblS"& _ 
                "hift.BeginSun, tblShift.EndMon, tblShift.EndTue, tblShift.EndWed, tblShift.EndThu"& _ 
                ", tblShift.EndFri, tblShift.EndSat, tblShift.EndSun, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblShift"& _ 
                ".LunchBeginMon, tblShift.LunchBeginTue, tblShift.LunchBeginWed, tblShift.LunchBe"& _ 
                "ginThu, tblShift.LunchBeginFri, tblShift.LunchBeginSat, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblSh"& _ 
                "ift.LunchBeginSun, tblShift.LunchEndMon, tblShift.LunchEndTue, tblShift.LunchEnd"& _ 
                "Wed, tblShift.LunchEndThu, tblShift.LunchEndFri, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblShift.LunchEndSat, "& _ 
                "tblShift.LunchEndSun, tblShift.DayBoundary, tblShift.SnapInBeforeEnable, tblShift"& _ 
                ".SnapInBeforeTime, tblShift.SnapInAfterEnable, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblShift.SnapInAfterTim"& _ 
                "e, tblShift.SnapOutBeforeEnable, tblShift.SnapOutBeforeTime, tblShift.SnapOutAfte"& _ 
                "rEnable, tblShift.SnapOutAfterTime, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblShift.SnapLunchInBeforeE"& _ 
                "nable, tblShift.SnapLunchInBeforeTime, tblShift.SnapLunchInAfterEnable, tblShift."& _ 
                "SnapLunchInAfterTime, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblShift.SnapLunchOutBeforeEnable, tbl"& _ 
                "Shift.SnapLunchOutBeforeTime, tblShift.SnapLunchOutAfterEnable, tblShift.SnapLunc"& _ 
                "hOutAfterTime, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblShift.InEarlyEnable, tblShift.InEarlyTime,"& _ 
                " tblShift.InLateEnable, tblShift.InLateTime, tblShift.OutEarlyEnable, tblShift.Ou"& _ 
                "tEarlyTime, tblShift.OutLateEnable, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblShift.OutLateTime, tblSh"& _ 
                "ift.LunchInEarlyEnable, tblShift.LunchInEarlyTime, tblShift.LunchInLateEnable, tb"& _ 
                "lShift.LunchInLateTime, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblShift.LunchOutEarlyEnable, tblShift.LunchOut"& _ 
                "EarlyTime, tblShift.LunchOutLateEnable, tblShift.LunchOutLateTime, tblShift.SortP"& _ 
                "riority AS Expr2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblShift.Deleted, tblPayType.ptrOvertime, tblCo"& _ 
                "mpany.NameCompany"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            ((((tblProfile INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblCompany "& _ 
                "ON tblProfile.ptrCompany = tblCompany.idxCompany) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "tblHolidays ON tblProfile.ptrHoliday = tblHolidays.idxHoliday) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "tblPayType ON tblProfile.ptrPayType = tblPayType.idxPayType) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "tblShift ON tblProfile.ptrShift = tblShift.idxShift)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (tblProfile.idxProfile"& _ 
                " = ?)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("idxProfile", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "idxProfile", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "UPDATE       tblProfile"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                [Exception] = ?"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        "& _ 
                "(idxProfile = ?)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Exception", Global.System.Data.OleDb.OleDbType.[Boolean], 2, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Exception", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_idxProfile", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "idxProfile", Global.System.Data.DataRowVersion.Original, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function FillByIdx(ByVal dataTable As dsTransCalc.tblProfileDataTable, ByVal idxProfile As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(idxProfile,Decimal)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function SetException(ByVal Exception As Boolean, ByVal Original_idxProfile As Decimal) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(1)
            command.Parameters(0).Value = CType(Exception,Boolean)
            command.Parameters(1).Value = CType(Original_idxProfile,Decimal)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
