' Defines the schema and row factory for the typed table tblProfileDataTable, nested in the
' dsTransCalc DataSet. InitClass creates 159 stored columns of Double, Integer, Short, String,
' Boolean and Date type, then makes idxProfile a non-null primary key and caps the length of each
' of the nine string columns. Row creation runs through the base DataTable: NewtblProfileRow calls
' NewRow, which calls back into the NewRowFromBuilder override, so rows this table builds come
' back as tblProfileRow. The column fields that InitClass assigns are the state the rest of the
' partial class reads, so InitClass must have run before any row is built or any column field is
' used. The null, uniqueness, type and length rules set here are enforced by System.Data when
' values are assigned or rows are added, not by checks in this code.
Partial Public Class dsTransCalc
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblProfileDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblProfileRow)
        
        ''' <summary>
        ''' Builds the table's schema in one pass. Each step creates a DataColumn with a name, a
        ''' .NET type, a Nothing expression (so the value is stored, not computed) and
        ''' MappingType.Element (so XML reads and writes treat the column as a child element), keeps
        ''' it in the matching field, and adds it to the base Columns collection. The order of the
        ''' Add calls fixes each column's ordinal, which is the position used by ItemArray and by
        ''' index-based access. Column names must be unique within the table, because Columns.Add
        ''' throws DuplicateNameException on a repeated name. Until this method runs, the column
        ''' fields are Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' First column added, so its ordinal is 0. The Add calls after it follow the pattern
            ' ordinal = position in this sequence: for example, ptrPerson is 1 and UserID is 2.
            ' Rearranging these lines changes every later ordinal and the layout of ItemArray.
            Me.columnidxProfile = New Global.System.Data.DataColumn("idxProfile", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidxProfile)
            ' Stored as Double, like idxProfile, idxHoliday, idxShift and ptrOvertime. Only
            ' idxProfile is later made non-null and unique. This column and the other Double
            ' columns accept DBNull and repeated values.
            Me.columnptrPerson = New Global.System.Data.DataColumn("ptrPerson", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptrPerson)
            ' Integer column. Assigning a value that cannot be converted to Integer, such as
            ' 3000000000, makes the table throw ArgumentException instead of storing a truncated
            ' number.
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            ' First of the string columns. No length limit applies at this point. The MaxLength
            ' values set at the end of the method cap this column at 16 characters, and three
            ' lines later the next two columns at 2.
            Me.columniButton = New Global.System.Data.DataColumn("iButton", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniButton)
            Me.columniButtonFamily = New Global.System.Data.DataColumn("iButtonFamily", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniButtonFamily)
            Me.columniButtonCS = New Global.System.Data.DataColumn("iButtonCS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniButtonCS)
            Me.columniButtonColor = New Global.System.Data.DataColumn("iButtonColor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniButtonColor)
            ' Boolean columns, like this one, accept DBNull as well as True and False, because
            ' only idxProfile has AllowDBNull turned off. Code that reads them must therefore
            ' handle three states.
            Me.columnActive = New Global.System.Data.DataColumn("Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActive)
            ' The only Short column. Its range is -32768 to 32767, so assigning 40000 fails
            ' conversion and throws ArgumentException. The neighbouring Integer columns would
            ' accept that value.
            Me.columnProfileType = New Global.System.Data.DataColumn("ProfileType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProfileType)
            Me.columnIDEnable = New Global.System.Data.DataColumn("IDEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDEnable)
            Me.columnAutoLunch = New Global.System.Data.DataColumn("AutoLunch", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoLunch)
            Me.columnAutoLunchTime = New Global.System.Data.DataColumn("AutoLunchTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoLunchTime)
            Me.columnSnapToEnable = New Global.System.Data.DataColumn("SnapToEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSnapToEnable)
            Me.columnOnTimeEnable = New Global.System.Data.DataColumn("OnTimeEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnTimeEnable)
            ' String column later capped at 10 characters.
            Me.columnKeyCode = New Global.System.Data.DataColumn("KeyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyCode)
            Me.columnDeleted = New Global.System.Data.DataColumn("Deleted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeleted)
            Me.columnException = New Global.System.Data.DataColumn("Exception", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnException)
            ' String column later capped at 20 characters. No other check is placed on its content
            ' here.
            Me.columnPayCycle = New Global.System.Data.DataColumn("PayCycle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayCycle)
            ' WeekDefinition, DayFirst and DayLast are plain Integer columns. The schema puts no
            ' range or ordering rule between DayFirst and DayLast, so any such rule has to be kept
            ' by the code that fills them.
            Me.columnWeekDefinition = New Global.System.Data.DataColumn("WeekDefinition", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeekDefinition)
            Me.columnDayFirst = New Global.System.Data.DataColumn("DayFirst", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDayFirst)
            Me.columnDayLast = New Global.System.Data.DataColumn("DayLast", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDayLast)
            ' Date columns hold a full System.DateTime, meaning a date part and a time part.
            ' Comparisons on them see both parts unless the caller strips one.
            Me.columnTimePeriod = New Global.System.Data.DataColumn("TimePeriod", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimePeriod)
            ' RoundingType and RoundingMinutes are unconstrained Integers. Zero, negative and
            ' DBNull values are all accepted by the table.
            Me.columnRoundingType = New Global.System.Data.DataColumn("RoundingType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoundingType)
            Me.columnRoundingMinutes = New Global.System.Data.DataColumn("RoundingMinutes", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoundingMinutes)
            ' idxHoliday is Double, like idxProfile, but has no uniqueness or non-null rule. Many
            ' rows may carry the same value.
            Me.columnidxHoliday = New Global.System.Data.DataColumn("idxHoliday", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidxHoliday)
            Me.columnNameHoliday = New Global.System.Data.DataColumn("NameHoliday", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameHoliday)
            ' ScheduleHours and Birthday are Boolean, even though BirthdayHours further down is an
            ' Integer column.
            Me.columnScheduleHours = New Global.System.Data.DataColumn("ScheduleHours", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScheduleHours)
            Me.columnBirthday = New Global.System.Data.DataColumn("Birthday", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthday)
            ' Date1 through Date20 form a run of twenty consecutive Date columns. Date1 has
            ' ordinal 28, so DateN sits at ordinal 27 + N; for example, Date20 is at 47.
            Me.columnDate1 = New Global.System.Data.DataColumn("Date1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate1)
            Me.columnDate2 = New Global.System.Data.DataColumn("Date2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate2)
            Me.columnDate3 = New Global.System.Data.DataColumn("Date3", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate3)
            Me.columnDate4 = New Global.System.Data.DataColumn("Date4", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate4)
            Me.columnDate5 = New Global.System.Data.DataColumn("Date5", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate5)
            Me.columnDate6 = New Global.System.Data.DataColumn("Date6", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate6)
            Me.columnDate7 = New Global.System.Data.DataColumn("Date7", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate7)
            Me.columnDate8 = New Global.System.Data.DataColumn("Date8", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate8)
            Me.columnDate9 = New Global.System.Data.DataColumn("Date9", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate9)
            Me.columnDate10 = New Global.System.Data.DataColumn("Date10", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate10)
            Me.columnDate11 = New Global.System.Data.DataColumn("Date11", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate11)
            Me.columnDate12 = New Global.System.Data.DataColumn("Date12", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate12)
            Me.columnDate13 = New Global.System.Data.DataColumn("Date13", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate13)
            Me.columnDate14 = New Global.System.Data.DataColumn("Date14", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate14)
            Me.columnDate15 = New Global.System.Data.DataColumn("Date15", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate15)
            Me.columnDate16 = New Global.System.Data.DataColumn("Date16", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate16)
            Me.columnDate17 = New Global.System.Data.DataColumn("Date17", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate17)
            Me.columnDate18 = New Global.System.Data.DataColumn("Date18", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate18)
            Me.columnDate19 = New Global.System.Data.DataColumn("Date19", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate19)
            Me.columnDate20 = New Global.System.Data.DataColumn("Date20", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate20)
            ' Date1Hours through Date20Hours follow directly in the same order as the dates. Each
            ' DateNHours column is therefore exactly 20 ordinals after its DateN: Date1 is at 28
            ' and Date1Hours at 48, Date20 at 47 and Date20Hours at 67. Inserting a column inside
            ' either run breaks this offset.
            Me.columnDate1Hours = New Global.System.Data.DataColumn("Date1Hours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate1Hours)
            Me.columnDate2Hours = New Global.System.Data.DataColumn("Date2Hours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate2Hours)
            Me.columnDate3Hours = New Global.System.Data.DataColumn("Date3Hours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate3Hours)
            Me.columnDate4Hours = New Global.System.Data.DataColumn("Date4Hours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate4Hours)
            Me.columnDate5Hours = New Global.System.Data.DataColumn("Date5Hours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate5Hours)
            Me.columnDate6Hours = New Global.System.Data.DataColumn("Date6Hours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate6Hours)
            Me.columnDate7Hours = New Global.System.Data.DataColumn("Date7Hours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate7Hours)
            Me.columnDate8Hours = New Global.System.Data.DataColumn("Date8Hours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate8Hours)
            Me.columnDate9Hours = New Global.System.Data.DataColumn("Date9Hours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate9Hours)
            Me.columnDate10Hours = New Global.System.Data.DataColumn("Date10Hours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate10Hours)
            Me.columnDate11Hours = New Global.System.Data.DataColumn("Date11Hours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate11Hours)
            Me.columnDate12Hours = New Global.System.Data.DataColumn("Date12Hours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate12Hours)
            Me.columnDate13Hours = New Global.System.Data.DataColumn("Date13Hours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate13Hours)
            Me.columnDate14Hours = New Global.System.Data.DataColumn("Date14Hours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate14Hours)
            Me.columnDate15Hours = New Global.System.Data.DataColumn("Date15Hours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate15Hours)
            Me.columnDate16Hours = New Global.System.Data.DataColumn("Date16Hours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate16Hours)
            Me.columnDate17Hours = New Global.System.Data.DataColumn("Date17Hours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate17Hours)
            Me.columnDate18Hours = New Global.System.Data.DataColumn("Date18Hours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate18Hours)
            Me.columnDate19Hours = New Global.System.Data.DataColumn("Date19Hours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate19Hours)
            Me.columnDate20Hours = New Global.System.Data.DataColumn("Date20Hours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate20Hours)
            ' Integer column added after the twenty DateNHours columns, at ordinal 68. It is not
            ' part of the numbered run.
            Me.columnBirthdayHours = New Global.System.Data.DataColumn("BirthdayHours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthdayHours)
            ' SortPriority is an Integer with no uniqueness rule, so equal values across rows are
            ' allowed. Any tie-break has to come from the code that sorts on it.
            Me.columnSortPriority = New Global.System.Data.DataColumn("SortPriority", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortPriority)
            ' Seven consecutive Boolean columns, from OTQualify to BereavementQualify at ordinals
            ' 70 through 76. Each one may also hold DBNull.
            Me.columnOTQualify = New Global.System.Data.DataColumn("OTQualify", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTQualify)
            Me.columnSickQualify = New Global.System.Data.DataColumn("SickQualify", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSickQualify)
            Me.columnVacQualify = New Global.System.Data.DataColumn("VacQualify", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVacQualify)
            Me.columnHolQualify = New Global.System.Data.DataColumn("HolQualify", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHolQualify)
            Me.columnPTOQualify = New Global.System.Data.DataColumn("PTOQualify", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTOQualify)
            Me.columnJuryQualify = New Global.System.Data.DataColumn("JuryQualify", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJuryQualify)
            Me.columnBereavementQualify = New Global.System.Data.DataColumn("BereavementQualify", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBereavementQualify)
            ' Hourly and SalaryFixed are independent Booleans. The schema does not prevent both
            ' from being True or both False.
            Me.columnHourly = New Global.System.Data.DataColumn("Hourly", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHourly)
            Me.columnSalaryFixed = New Global.System.Data.DataColumn("SalaryFixed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalaryFixed)
            ' SalaryHours is Double, so fractional values such as 37.5 are stored exactly as
            ' given. The Integer hour columns above would reject 37.5 as an unconvertible value
            ' only if it were not a whole number after conversion.
            Me.columnSalaryHours = New Global.System.Data.DataColumn("SalaryHours", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalaryHours)
            ' idxShift is Double while ptrCustomShift right after it is Integer. Code comparing
            ' the two has to convert one of them.
            Me.columnidxShift = New Global.System.Data.DataColumn("idxShift", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidxShift)
            Me.columnptrCustomShift = New Global.System.Data.DataColumn("ptrCustomShift", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptrCustomShift)
            ' NameShift is later capped at 30 characters, the same cap as NameHoliday.
            Me.columnNameShift = New Global.System.Data.DataColumn("NameShift", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameShift)
            Me.columnEnableLunches = New Global.System.Data.DataColumn("EnableLunches", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableLunches)
            Me.columnEnableAuto = New Global.System.Data.DataColumn("EnableAuto", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableAuto)
            ' AutoShiftLen, AutoTimeTilLunch and AutoLunchLen are typed as Date rather than as a
            ' number or TimeSpan. Any length kept in them is carried in a DateTime value.
            Me.columnAutoShiftLen = New Global.System.Data.DataColumn("AutoShiftLen", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoShiftLen)
            Me.columnAutoTimeTilLunch = New Global.System.Data.DataColumn("AutoTimeTilLunch", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoTimeTilLunch)
            Me.columnAutoLunchLen = New Global.System.Data.DataColumn("AutoLunchLen", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoLunchLen)
            ' Five blocks of seven columns start here, each ordered Mon through Sun: Enable
            ' (Boolean, ordinals 88–94), then Begin, End, LunchBegin and LunchEnd (Date). Because
            ' each block is seven wide, the same weekday in the next block is 7 ordinals later.
            ' For example, EnableMon is at 88, BeginMon at 95, EndMon at 102, LunchBeginMon at 109
            ' and LunchEndMon at 116.
            Me.columnEnableMon = New Global.System.Data.DataColumn("EnableMon", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableMon)
            Me.columnEnableTue = New Global.System.Data.DataColumn("EnableTue", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableTue)
            Me.columnEnableWed = New Global.System.Data.DataColumn("EnableWed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableWed)
            Me.columnEnableThu = New Global.System.Data.DataColumn("EnableThu", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableThu)
            Me.columnEnableFri = New Global.System.Data.DataColumn("EnableFri", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableFri)
            Me.columnEnableSat = New Global.System.Data.DataColumn("EnableSat", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableSat)
            Me.columnEnableSun = New Global.System.Data.DataColumn("EnableSun", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableSun)
            ' The Begin block starts at ordinal 95, with Mon first and Sun last (101). The schema
            ' places no rule that a Begin value precedes its End value.
            Me.columnBeginMon = New Global.System.Data.DataColumn("BeginMon", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeginMon)
            Me.columnBeginTue = New Global.System.Data.DataColumn("BeginTue", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeginTue)
            Me.columnBeginWed = New Global.System.Data.DataColumn("BeginWed", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeginWed)
            Me.columnBeginThu = New Global.System.Data.DataColumn("BeginThu", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeginThu)
            Me.columnBeginFri = New Global.System.Data.DataColumn("BeginFri", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeginFri)
            Me.columnBeginSat = New Global.System.Data.DataColumn("BeginSat", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeginSat)
            Me.columnBeginSun = New Global.System.Data.DataColumn("BeginSun", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeginSun)
            ' The End block starts at ordinal 102, in the same Mon-to-Sun order.
            Me.columnEndMon = New Global.System.Data.DataColumn("EndMon", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndMon)
            Me.columnEndTue = New Global.System.Data.DataColumn("EndTue", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndTue)
            Me.columnEndWed = New Global.System.Data.DataColumn("EndWed", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndWed)
            Me.columnEndThu = New Global.System.Data.DataColumn("EndThu", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndThu)
            Me.columnEndFri = New Global.System.Data.DataColumn("EndFri", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndFri)
            Me.columnEndSat = New Global.System.Data.DataColumn("EndSat", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndSat)
            Me.columnEndSun = New Global.System.Data.DataColumn("EndSun", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndSun)
            ' LunchBegin and LunchEnd repeat the Mon-to-Sun order at ordinals 109 and 116. Like
            ' the other Date columns, they accept DBNull.
            Me.columnLunchBeginMon = New Global.System.Data.DataColumn("LunchBeginMon", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLunchBeginMon)
            Me.columnLunchBeginTue = New Global.System.Data.DataColumn("LunchBeginTue", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLunchBeginTue)
            Me.columnLunchBeginWed = New Global.System.Data.DataColumn("LunchBeginWed", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLunchBeginWed)
            Me.columnLunchBeginThu = New Global.System.Data.DataColumn("LunchBeginThu", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLunchBeginThu)
            Me.columnLunchBeginFri = New Global.System.Data.DataColumn("LunchBeginFri", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLunchBeginFri)
            Me.columnLunchBeginSat = New Global.System.Data.DataColumn("LunchBeginSat", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLunchBeginSat)
            Me.columnLunchBeginSun = New Global.System.Data.DataColumn("LunchBeginSun", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLunchBeginSun)
            Me.columnLunchEndMon = New Global.System.Data.DataColumn("LunchEndMon", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLunchEndMon)
            Me.columnLunchEndTue = New Global.System.Data.DataColumn("LunchEndTue", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLunchEndTue)
            Me.columnLunchEndWed = New Global.System.Data.DataColumn("LunchEndWed", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLunchEndWed)
            Me.columnLunchEndThu = New Global.System.Data.DataColumn("LunchEndThu", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLunchEndThu)
            Me.columnLunchEndFri = New Global.System.Data.DataColumn("LunchEndFri", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLunchEndFri)
            Me.columnLunchEndSat = New Global.System.Data.DataColumn("LunchEndSat", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLunchEndSat)
            Me.columnLunchEndSun = New Global.System.Data.DataColumn("LunchEndSun", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLunchEndSun)
            ' Single Date column at ordinal 123, placed between the weekday blocks and the paired
            ' settings that follow.
            Me.columnDayBoundary = New Global.System.Data.DataColumn("DayBoundary", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDayBoundary)
            ' From here to LunchOutLateTime, the columns come in pairs: a Boolean ending in Enable
            ' is added immediately before an Integer ending in Time. The first pair sits at
            ' ordinals 124 and 125. The table does not tie the two columns of a pair together, so
            ' a Time value may be set while its Enable is False or DBNull.
            Me.columnSnapInBeforeEnable = New Global.System.Data.DataColumn("SnapInBeforeEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSnapInBeforeEnable)
            Me.columnSnapInBeforeTime = New Global.System.Data.DataColumn("SnapInBeforeTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSnapInBeforeTime)
            Me.columnSnapInAfterEnable = New Global.System.Data.DataColumn("SnapInAfterEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSnapInAfterEnable)
            Me.columnSnapInAfterTime = New Global.System.Data.DataColumn("SnapInAfterTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSnapInAfterTime)
            Me.columnSnapOutBeforeEnable = New Global.System.Data.DataColumn("SnapOutBeforeEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSnapOutBeforeEnable)
            Me.columnSnapOutBeforeTime = New Global.System.Data.DataColumn("SnapOutBeforeTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSnapOutBeforeTime)
            Me.columnSnapOutAfterEnable = New Global.System.Data.DataColumn("SnapOutAfterEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSnapOutAfterEnable)
            Me.columnSnapOutAfterTime = New Global.System.Data.DataColumn("SnapOutAfterTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSnapOutAfterTime)
            ' The Lunch variants of the four Snap pairs follow the same Before/After and In/Out
            ' order as the pairs above them.
            Me.columnSnapLunchInBeforeEnable = New Global.System.Data.DataColumn("SnapLunchInBeforeEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSnapLunchInBeforeEnable)
            Me.columnSnapLunchInBeforeTime = New Global.System.Data.DataColumn("SnapLunchInBeforeTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSnapLunchInBeforeTime)
            Me.columnSnapLunchInAfterEnable = New Global.System.Data.DataColumn("SnapLunchInAfterEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSnapLunchInAfterEnable)
            Me.columnSnapLunchInAfterTime = New Global.System.Data.DataColumn("SnapLunchInAfterTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSnapLunchInAfterTime)
            Me.columnSnapLunchOutBeforeEnable = New Global.System.Data.DataColumn("SnapLunchOutBeforeEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSnapLunchOutBeforeEnable)
            Me.columnSnapLunchOutBeforeTime = New Global.System.Data.DataColumn("SnapLunchOutBeforeTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSnapLunchOutBeforeTime)
            Me.columnSnapLunchOutAfterEnable = New Global.System.Data.DataColumn("SnapLunchOutAfterEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSnapLunchOutAfterEnable)
            Me.columnSnapLunchOutAfterTime = New Global.System.Data.DataColumn("SnapLunchOutAfterTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSnapLunchOutAfterTime)
            ' Eight more Enable/Time pairs, first without and then with the Lunch prefix, ending
            ' with LunchOutLateTime at ordinal 155.
            Me.columnInEarlyEnable = New Global.System.Data.DataColumn("InEarlyEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInEarlyEnable)
            Me.columnInEarlyTime = New Global.System.Data.DataColumn("InEarlyTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInEarlyTime)
            Me.columnInLateEnable = New Global.System.Data.DataColumn("InLateEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInLateEnable)
            Me.columnInLateTime = New Global.System.Data.DataColumn("InLateTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInLateTime)
            Me.columnOutEarlyEnable = New Global.System.Data.DataColumn("OutEarlyEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutEarlyEnable)
            Me.columnOutEarlyTime = New Global.System.Data.DataColumn("OutEarlyTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutEarlyTime)
            Me.columnOutLateEnable = New Global.System.Data.DataColumn("OutLateEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutLateEnable)
            Me.columnOutLateTime = New Global.System.Data.DataColumn("OutLateTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutLateTime)
            Me.columnLunchInEarlyEnable = New Global.System.Data.DataColumn("LunchInEarlyEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLunchInEarlyEnable)
            Me.columnLunchInEarlyTime = New Global.System.Data.DataColumn("LunchInEarlyTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLunchInEarlyTime)
            Me.columnLunchInLateEnable = New Global.System.Data.DataColumn("LunchInLateEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLunchInLateEnable)
            Me.columnLunchInLateTime = New Global.System.Data.DataColumn("LunchInLateTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLunchInLateTime)
            Me.columnLunchOutEarlyEnable = New Global.System.Data.DataColumn("LunchOutEarlyEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLunchOutEarlyEnable)
            Me.columnLunchOutEarlyTime = New Global.System.Data.DataColumn("LunchOutEarlyTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLunchOutEarlyTime)
            Me.columnLunchOutLateEnable = New Global.System.Data.DataColumn("LunchOutLateEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLunchOutLateEnable)
            Me.columnLunchOutLateTime = New Global.System.Data.DataColumn("LunchOutLateTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLunchOutLateTime)
            ' Expr2 is an ordinary stored Integer column at ordinal 156. Its Nothing expression
            ' means the table does not compute it.
            Me.columnExpr2 = New Global.System.Data.DataColumn("Expr2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr2)
            ' ptrOvertime at ordinal 157 and NameDisplay at 158 are the last two columns, which
            ' brings the table to 159 columns with ordinals 0 to 158.
            Me.columnptrOvertime = New Global.System.Data.DataColumn("ptrOvertime", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptrOvertime)
            Me.columnNameDisplay = New Global.System.Data.DataColumn("NameDisplay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameDisplay)
            ' Adds a UniqueConstraint named Constraint1 on idxProfile with the primary-key flag
            ' set to true. This makes idxProfile the table's PrimaryKey, so Rows.Find looks rows
            ' up by this Double value, and adding a second row with an equal value throws
            ' ConstraintException while the DataSet enforces constraints. Because Double equality
            ' is exact, 1 and 1.0000001 count as different keys.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidxProfile}, true))
            ' A row whose idxProfile is still DBNull cannot be added to the table. Rows.Add throws
            ' NoNullAllowedException, so callers must set this value first.
            Me.columnidxProfile.AllowDBNull = false
            ' Matches the column's own Unique flag to the single-column constraint added above, so
            ' the column and the constraint report the same rule.
            Me.columnidxProfile.Unique = true
            ' The nine MaxLength settings cover every String column in the table. Columns left
            ' unset keep the default of -1, which means no limit, but none of the string columns
            ' here remain unset. Assigning a longer string makes the table throw ArgumentException
            ' rather than cut the text.
            Me.columniButton.MaxLength = 16
            ' With a limit of 2, a value such as "ab" is stored, while "abc" is rejected when it
            ' is assigned.
            Me.columniButtonFamily.MaxLength = 2
            Me.columniButtonCS.MaxLength = 2
            ' iButtonColor allows up to 15 characters, the same cap as NameDisplay.
            Me.columniButtonColor.MaxLength = 15
            Me.columnKeyCode.MaxLength = 10
            Me.columnPayCycle.MaxLength = 20
            ' NameHoliday and NameShift share a 30-character cap.
            Me.columnNameHoliday.MaxLength = 30
            Me.columnNameShift.MaxLength = 30
            ' NameDisplay, the last column added, is capped at 15 characters.
            Me.columnNameDisplay.MaxLength = 15
        End Sub
        
        ''' <summary>
        ''' Returns a new, detached row that already has this table's 159 columns. The row is not
        ''' part of Rows until the caller passes it to Rows.Add, and it must be given a non-null,
        ''' unique idxProfile before that call succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblProfileRow() As tblProfileRow
            ' NewRow is the base DataTable method. It builds the row through the NewRowFromBuilder
            ' override below, so this cast to tblProfileRow holds for rows the table itself
            ' creates.
            Return CType(Me.NewRow,tblProfileRow)
        End Function
        
        ''' <summary>
        ''' Called by the base DataTable whenever it needs a new row object, including through
        ''' NewRow. Returning tblProfileRow here is what makes rows created by this table the typed
        ''' row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Hands the builder supplied by DataTable to the tblProfileRow constructor. The
            ' builder ties the new row to this table's column set.
            Return New tblProfileRow(builder)
        End Function
        
    End Class
    
End Class
