Option Strict Off
Option Explicit On

Partial Public Class dsTPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblOvertimeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate1WeekHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate1WeekHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate1WeekHoursNull()
            Me(Me.tabletblOvertime.Rate1WeekHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate1HolidayEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate1HolidayEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate1HolidayEnableNull()
            Me(Me.tabletblOvertime.Rate1HolidayEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate1HolidayHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate1HolidayHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate1HolidayHoursNull()
            Me(Me.tabletblOvertime.Rate1HolidayHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate17thDayEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate17thDayEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate17thDayEnableNull()
            Me(Me.tabletblOvertime.Rate17thDayEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate17thDayHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate17thDayHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate17thDayHoursNull()
            Me(Me.tabletblOvertime.Rate17thDayHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate16thDayEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate16thDayEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate16thDayEnableNull()
            Me(Me.tabletblOvertime.Rate16thDayEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate16thDayHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate16thDayHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate16thDayHoursNull()
            Me(Me.tabletblOvertime.Rate16thDayHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate1SatEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate1SatEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate1SatEnableNull()
            Me(Me.tabletblOvertime.Rate1SatEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate1SatHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate1SatHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate1SatHoursNull()
            Me(Me.tabletblOvertime.Rate1SatHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate1SunEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate1SunEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate1SunEnableNull()
            Me(Me.tabletblOvertime.Rate1SunEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate1SunHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate1SunHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate1SunHoursNull()
            Me(Me.tabletblOvertime.Rate1SunHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate2MultiplierNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate2MultiplierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate2MultiplierNull()
            Me(Me.tabletblOvertime.Rate2MultiplierColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate2DayEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate2DayEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate2DayEnableNull()
            Me(Me.tabletblOvertime.Rate2DayEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate2DayHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate2DayHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate2DayHoursNull()
            Me(Me.tabletblOvertime.Rate2DayHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate2WeekEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate2WeekEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate2WeekEnableNull()
            Me(Me.tabletblOvertime.Rate2WeekEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate2WeekHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate2WeekHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate2WeekHoursNull()
            Me(Me.tabletblOvertime.Rate2WeekHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate2HolidayEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate2HolidayEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate2HolidayEnableNull()
            Me(Me.tabletblOvertime.Rate2HolidayEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate2HolidayHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate2HolidayHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate2HolidayHoursNull()
            Me(Me.tabletblOvertime.Rate2HolidayHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate27thDayEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate27thDayEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate27thDayEnableNull()
            Me(Me.tabletblOvertime.Rate27thDayEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate27thDayHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate27thDayHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate27thDayHoursNull()
            Me(Me.tabletblOvertime.Rate27thDayHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate26thDayEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate26thDayEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate26thDayEnableNull()
            Me(Me.tabletblOvertime.Rate26thDayEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate26thDayHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate26thDayHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate26thDayHoursNull()
            Me(Me.tabletblOvertime.Rate26thDayHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate2SatEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate2SatEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate2SatEnableNull()
            Me(Me.tabletblOvertime.Rate2SatEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate2SatHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate2SatHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate2SatHoursNull()
            Me(Me.tabletblOvertime.Rate2SatHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate2SunEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate2SunEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate2SunEnableNull()
            Me(Me.tabletblOvertime.Rate2SunEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate2SunHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate2SunHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate2SunHoursNull()
            Me(Me.tabletblOvertime.Rate2SunHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate3MultiplierNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate3MultiplierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate3MultiplierNull()
            Me(Me.tabletblOvertime.Rate3MultiplierColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate3DayEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate3DayEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate3DayEnableNull()
            Me(Me.tabletblOvertime.Rate3DayEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate3DayHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate3DayHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate3DayHoursNull()
            Me(Me.tabletblOvertime.Rate3DayHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate3WeekEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate3WeekEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate3WeekEnableNull()
            Me(Me.tabletblOvertime.Rate3WeekEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate3WeekHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate3WeekHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate3WeekHoursNull()
            Me(Me.tabletblOvertime.Rate3WeekHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate3HolidayEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate3HolidayEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate3HolidayEnableNull()
            Me(Me.tabletblOvertime.Rate3HolidayEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate3HolidayHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate3HolidayHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate3HolidayHoursNull()
            Me(Me.tabletblOvertime.Rate3HolidayHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate37thDayEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate37thDayEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate37thDayEnableNull()
            Me(Me.tabletblOvertime.Rate37thDayEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate37thDayHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate37thDayHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate37thDayHoursNull()
            Me(Me.tabletblOvertime.Rate37thDayHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate36thDayEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate36thDayEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate36thDayEnableNull()
            Me(Me.tabletblOvertime.Rate36thDayEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate36thDayHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate36thDayHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate36thDayHoursNull()
            Me(Me.tabletblOvertime.Rate36thDayHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate3SatEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate3SatEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate3SatEnableNull()
            Me(Me.tabletblOvertime.Rate3SatEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate3SatHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate3SatHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate3SatHoursNull()
            Me(Me.tabletblOvertime.Rate3SatHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate3SunEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate3SunEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate3SunEnableNull()
            Me(Me.tabletblOvertime.Rate3SunEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate3SunHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate3SunHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate3SunHoursNull()
            Me(Me.tabletblOvertime.Rate3SunHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherDayDate1Null() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.OtherDayDate1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherDayDate1Null()
            Me(Me.tabletblOvertime.OtherDayDate1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherDayRate1Null() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.OtherDayRate1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherDayRate1Null()
            Me(Me.tabletblOvertime.OtherDayRate1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherDayHours1Null() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.OtherDayHours1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherDayHours1Null()
            Me(Me.tabletblOvertime.OtherDayHours1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherDayComment1Null() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.OtherDayComment1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherDayComment1Null()
            Me(Me.tabletblOvertime.OtherDayComment1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherDayDate2Null() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.OtherDayDate2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherDayDate2Null()
            Me(Me.tabletblOvertime.OtherDayDate2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherDayRate2Null() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.OtherDayRate2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherDayRate2Null()
            Me(Me.tabletblOvertime.OtherDayRate2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherDayHours2Null() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.OtherDayHours2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherDayHours2Null()
            Me(Me.tabletblOvertime.OtherDayHours2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherDayComment2Null() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.OtherDayComment2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherDayComment2Null()
            Me(Me.tabletblOvertime.OtherDayComment2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherDayDate3Null() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.OtherDayDate3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherDayDate3Null()
            Me(Me.tabletblOvertime.OtherDayDate3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherDayRate3Null() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.OtherDayRate3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherDayRate3Null()
            Me(Me.tabletblOvertime.OtherDayRate3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherDayHours3Null() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.OtherDayHours3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherDayHours3Null()
            Me(Me.tabletblOvertime.OtherDayHours3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherDayComment3Null() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.OtherDayComment3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherDayComment3Null()
            Me(Me.tabletblOvertime.OtherDayComment3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherDayDate4Null() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.OtherDayDate4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherDayDate4Null()
            Me(Me.tabletblOvertime.OtherDayDate4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherDayRate4Null() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.OtherDayRate4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherDayRate4Null()
            Me(Me.tabletblOvertime.OtherDayRate4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherDayHours4Null() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.OtherDayHours4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherDayHours4Null()
            Me(Me.tabletblOvertime.OtherDayHours4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherDayComment4Null() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.OtherDayComment4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherDayComment4Null()
            Me(Me.tabletblOvertime.OtherDayComment4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherDayDate5Null() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.OtherDayDate5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherDayDate5Null()
            Me(Me.tabletblOvertime.OtherDayDate5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherDayRate5Null() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.OtherDayRate5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherDayRate5Null()
            Me(Me.tabletblOvertime.OtherDayRate5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherDayHours5Null() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.OtherDayHours5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherDayHours5Null()
            Me(Me.tabletblOvertime.OtherDayHours5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherDayComment5Null() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.OtherDayComment5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherDayComment5Null()
            Me(Me.tabletblOvertime.OtherDayComment5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherDayDate6Null() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.OtherDayDate6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherDayDate6Null()
            Me(Me.tabletblOvertime.OtherDayDate6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherDayRate6Null() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.OtherDayRate6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherDayRate6Null()
            Me(Me.tabletblOvertime.OtherDayRate6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherDayHours6Null() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.OtherDayHours6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherDayHours6Null()
            Me(Me.tabletblOvertime.OtherDayHours6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherDayComment6Null() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.OtherDayComment6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherDayComment6Null()
            Me(Me.tabletblOvertime.OtherDayComment6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherDayDate7Null() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.OtherDayDate7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherDayDate7Null()
            Me(Me.tabletblOvertime.OtherDayDate7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherDayRate7Null() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.OtherDayRate7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherDayRate7Null()
            Me(Me.tabletblOvertime.OtherDayRate7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherDayHours7Null() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.OtherDayHours7Column)
        End Function
        
    End Class
    
End Class
