Option Strict Off
Option Explicit On

Partial Public Class dsTPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblOvertimeDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblOvertimeRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rate1DayHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate1DayHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rate1WeekEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate1WeekEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rate1WeekHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate1WeekHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rate1HolidayEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate1HolidayEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rate1HolidayHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate1HolidayHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rate17thDayEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate17thDayEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rate17thDayHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate17thDayHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rate16thDayEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate16thDayEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rate16thDayHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate16thDayHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rate1SatEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate1SatEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rate1SatHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate1SatHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rate1SunEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate1SunEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rate1SunHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate1SunHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rate2MultiplierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate2Multiplier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rate2DayEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate2DayEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rate2DayHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate2DayHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rate2WeekEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate2WeekEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rate2WeekHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate2WeekHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rate2HolidayEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate2HolidayEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rate2HolidayHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate2HolidayHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rate27thDayEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate27thDayEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rate27thDayHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate27thDayHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rate26thDayEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate26thDayEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rate26thDayHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate26thDayHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rate2SatEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate2SatEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rate2SatHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate2SatHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rate2SunEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate2SunEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rate2SunHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate2SunHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rate3MultiplierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate3Multiplier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rate3DayEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate3DayEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rate3DayHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate3DayHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rate3WeekEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate3WeekEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rate3WeekHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate3WeekHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rate3HolidayEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate3HolidayEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rate3HolidayHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate3HolidayHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rate37thDayEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate37thDayEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rate37thDayHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate37thDayHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rate36thDayEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate36thDayEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rate36thDayHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate36thDayHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rate3SatEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate3SatEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rate3SatHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate3SatHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rate3SunEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate3SunEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rate3SunHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate3SunHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherDayDate1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherDayDate1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherDayRate1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherDayRate1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherDayHours1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherDayHours1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherDayComment1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherDayComment1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherDayDate2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherDayDate2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherDayRate2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherDayRate2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherDayHours2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherDayHours2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherDayComment2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherDayComment2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherDayDate3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherDayDate3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherDayRate3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherDayRate3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherDayHours3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherDayHours3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherDayComment3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherDayComment3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherDayDate4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherDayDate4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherDayRate4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherDayRate4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherDayHours4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherDayHours4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherDayComment4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherDayComment4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherDayDate5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherDayDate5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherDayRate5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherDayRate5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherDayHours5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherDayHours5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherDayComment5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherDayComment5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherDayDate6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherDayDate6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherDayRate6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherDayRate6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherDayHours6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherDayHours6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherDayComment6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherDayComment6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherDayDate7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherDayDate7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherDayRate7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherDayRate7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherDayHours7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherDayHours7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherDayComment7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherDayComment7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherDayDate8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherDayDate8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherDayRate8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherDayRate8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherDayHours8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherDayHours8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherDayComment8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherDayComment8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherDayDate9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherDayDate9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherDayRate9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherDayRate9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherDayHours9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherDayHours9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherDayComment9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherDayComment9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherDayDate10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherDayDate10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherDayRate10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherDayRate10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherDayHours10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherDayHours10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherDayComment10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherDayComment10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SortPriorityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSortPriority
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblOvertimeRow
            Get
                Return CType(Me.Rows(index),tblOvertimeRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblOvertimeRow(ByVal row As tblOvertimeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblOvertimeRow(ByVal idxOvertime As Double, ByVal NameOvertime As String, ByVal IncludeVacation As Boolean, ByVal IncludeSick As Boolean, ByVal IncludeHoliday As Boolean, ByVal IncludePTO As Boolean, ByVal IncludeJury As Boolean, ByVal IncludeBereavement As Boolean, ByVal Rate1Multiplier As Double, ByVal Rate1DayEnable As Boolean, ByVal Rate1DayHours As Double, ByVal Rate1WeekEnable As Boolean, ByVal Rate1WeekHours As Double, ByVal Rate1HolidayEnable As Boolean, ByVal Rate1HolidayHours As Double, ByVal Rate17thDayEnable As Boolean, ByVal Rate17thDayHours As Double, ByVal Rate16thDayEnable As Boolean, ByVal Rate16thDayHours As Double, ByVal Rate1SatEnable As Boolean, ByVal Rate1SatHours As Double, ByVal Rate1SunEnable As Boolean, ByVal Rate1SunHours As Double, ByVal Rate2Multiplier As Double, ByVal Rate2DayEnable As Boolean, ByVal Rate2DayHours As Double, ByVal Rate2WeekEnable As Boolean, ByVal Rate2WeekHours As Double, ByVal Rate2HolidayEnable As Boolean, ByVal Rate2HolidayHours As Double, ByVal Rate27thDayEnable As Boolean, ByVal Rate27thDayHours As Double, ByVal Rate26thDayEnable As Boolean, ByVal Rate26thDayHours As Double, ByVal Rate2SatEnable As Boolean, ByVal Rate2SatHours As Double, ByVal Rate2SunEnable As Boolean, ByVal Rate2SunHours As Double, ByVal Rate3Multiplier As Double, ByVal Rate3DayEnable As Boolean, ByVal Rate3DayHours As Double, ByVal Rate3WeekEnable As Boolean, ByVal Rate3WeekHours As Double, ByVal Rate3HolidayEnable As Boolean, ByVal Rate3HolidayHours As Double, ByVal Rate37thDayEnable As Boolean, ByVal Rate37thDayHours As Double, ByVal Rate36thDayEnable As Boolean, ByVal Rate36thDayHours As Double, ByVal Rate3SatEnable As Boolean, ByVal Rate3SatHours As Double, ByVal Rate3SunEnable As Boolean, ByVal Rate3SunHours As Double, ByVal OtherDayDate1 As Date, ByVal OtherDayRate1 As Double, ByVal OtherDayHours1 As Double, ByVal OtherDayComment1 As String, ByVal OtherDayDate2 As Date, ByVal OtherDayRate2 As Double, ByVal OtherDayHours2 As Double, ByVal OtherDayComment2 As String, ByVal OtherDayDate3 As Date, ByVal OtherDayRate3 As Double, ByVal OtherDayHours3 As Double, ByVal OtherDayComment3 As String, ByVal OtherDayDate4 As Date, ByVal OtherDayRate4 As Double, ByVal OtherDayHours4 As Double, ByVal OtherDayComment4 As String, ByVal OtherDayDate5 As Date, ByVal OtherDayRate5 As Double, ByVal OtherDayHours5 As Double, ByVal OtherDayComment5 As String, ByVal OtherDayDate6 As Date, ByVal OtherDayRate6 As Double, ByVal OtherDayHours6 As Double, ByVal OtherDayComment6 As String, ByVal OtherDayDate7 As Date, ByVal OtherDayRate7 As Double, ByVal OtherDayHours7 As Double, ByVal OtherDayComment7 As String, ByVal OtherDayDate8 As Date, ByVal OtherDayRate8 As Double, ByVal OtherDayHours8 As Double, ByVal OtherDayComment8 As String, ByVal OtherDayDate9 As Date, ByVal OtherDayRate9 As Double, ByVal OtherDayHours9 As Double, ByVal OtherDayComment9 As String, ByVal OtherDayDate10 As Date, ByVal OtherDayRate10 As Double, ByVal OtherDayHours10 As Double, ByVal OtherDayComment10 As String, ByVal SortPriority As Integer) As tblOvertimeRow
            Dim rowtblOvertimeRow As tblOvertimeRow = CType(Me.NewRow,tblOvertimeRow)
            Dim columnValuesArray() As Object = New Object() {idxOvertime, NameOvertime, IncludeVacation, IncludeSick, IncludeHoliday, IncludePTO, IncludeJury, IncludeBereavement, Rate1Multiplier, Rate1DayEnable, Rate1DayHours, Rate1WeekEnable, Rate1WeekHours, Rate1HolidayEnable, Rate1HolidayHours, Rate17thDayEnable, Rate17thDayHours, Rate16thDayEnable, Rate16thDayHours, Rate1SatEnable, Rate1SatHours, Rate1SunEnable, Rate1SunHours, Rate2Multiplier, Rate2DayEnable, Rate2DayHours, Rate2WeekEnable, Rate2WeekHours, Rate2HolidayEnable, Rate2HolidayHours, Rate27thDayEnable, Rate27thDayHours, Rate26thDayEnable, Rate26thDayHours, Rate2SatEnable, Rate2SatHours, Rate2SunEnable, Rate2SunHours, Rate3Multiplier, Rate3DayEnable, Rate3DayHours, Rate3WeekEnable, Rate3WeekHours, Rate3HolidayEnable, Rate3HolidayHours, Rate37thDayEnable, Rate37thDayHours, Rate36thDayEnable, Rate36thDayHours, Rate3SatEnable, Rate3SatHours, Rate3SunEnable, Rate3SunHours, OtherDayDate1, OtherDayRate1, OtherDayHours1, OtherDayComment1, OtherDayDate2, OtherDayRate2, OtherDayHours2, OtherDayComment2, OtherDayDate3, OtherDayRate3, OtherDayHours3, OtherDayComment3, OtherDayDate4, OtherDayRate4, OtherDayHours4, OtherDayComment4, OtherDayDate5, OtherDayRate5, OtherDayHours5, OtherDayComment5, OtherDayDate6, OtherDayRate6, OtherDayHours6, OtherDayComment6, OtherDayDate7, OtherDayRate7, OtherDayHours7, OtherDayComment7, OtherDayDate8, OtherDayRate8, OtherDayHours8, OtherDayComment8, OtherDayDate9, OtherDayRate9, OtherDayHours9, OtherDayComment9, OtherDayDate10, OtherDayRate10, OtherDayHours10, OtherDayComment10, SortPriority}
            rowtblOvertimeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblOvertimeRow)
            Return rowtblOvertimeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidxOvertime(ByVal idxOvertime As Double) As tblOvertimeRow
            Return CType(Me.Rows.Find(New Object() {idxOvertime}),tblOvertimeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblOvertimeDataTable = CType(MyBase.Clone,tblOvertimeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblOvertimeDataTable()
        End Function
        
    End Class
    
End Class
