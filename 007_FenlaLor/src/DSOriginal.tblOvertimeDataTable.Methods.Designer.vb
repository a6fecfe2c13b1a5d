Partial Public Class DSOriginal
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblOvertimeDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblOvertimeRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblOvertimeRowChanging As tblOvertimeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblOvertimeRowChanged As tblOvertimeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblOvertimeRowDeleting As tblOvertimeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblOvertimeRowDeleted As tblOvertimeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblOvertimeRow(ByVal row As tblOvertimeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblOvertimeRow( _
                    ByVal idxOvertime As Double,  _
                    ByVal NameOvertime As String,  _
                    ByVal IncludeVacation As Boolean,  _
                    ByVal IncludeSick As Boolean,  _
                    ByVal IncludeHoliday As Boolean,  _
                    ByVal IncludePTO As Boolean,  _
                    ByVal IncludeJury As Boolean,  _
                    ByVal IncludeBereavement As Boolean,  _
                    ByVal Rate1Multiplier As Double,  _
                    ByVal Rate1DayEnable As Boolean,  _
                    ByVal Rate1DayHours As Integer,  _
                    ByVal Rate1WeekEnable As Boolean,  _
                    ByVal Rate1WeekHours As Integer,  _
                    ByVal Rate1HolidayEnable As Boolean,  _
                    ByVal Rate1HolidayHours As Integer,  _
                    ByVal Rate17thDayEnable As Boolean,  _
                    ByVal Rate17thDayHours As Integer,  _
                    ByVal Rate16thDayEnable As Boolean,  _
                    ByVal Rate16thDayHours As Integer,  _
                    ByVal Rate1SatEnable As Boolean,  _
                    ByVal Rate1SatHours As Integer,  _
                    ByVal Rate1SunEnable As Boolean,  _
                    ByVal Rate1SunHours As Integer,  _
                    ByVal Rate2Multiplier As Double,  _
                    ByVal Rate2DayEnable As Boolean,  _
                    ByVal Rate2DayHours As Integer,  _
                    ByVal Rate2WeekEnable As Boolean,  _
                    ByVal Rate2WeekHours As Integer,  _
                    ByVal Rate2HolidayEnable As Boolean,  _
                    ByVal Rate2HolidayHours As Integer,  _
                    ByVal Rate27thDayEnable As Boolean,  _
                    ByVal Rate27thDayHours As Integer,  _
                    ByVal Rate26thDayEnable As Boolean,  _
                    ByVal Rate26thDayHours As Integer,  _
                    ByVal Rate2SatEnable As Boolean,  _
                    ByVal Rate2SatHours As Integer,  _
                    ByVal Rate2SunEnable As Boolean,  _
                    ByVal Rate2SunHours As Integer,  _
                    ByVal Rate3Multiplier As Double,  _
                    ByVal Rate3DayEnable As Boolean,  _
                    ByVal Rate3DayHours As Integer,  _
                    ByVal Rate3WeekEnable As Boolean,  _
                    ByVal Rate3WeekHours As Integer,  _
                    ByVal Rate3HolidayEnable As Boolean,  _
                    ByVal Rate3HolidayHours As Integer,  _
                    ByVal Rate37thDayEnable As Boolean,  _
                    ByVal Rate37thDayHours As Integer,  _
                    ByVal Rate36thDayEnable As Boolean,  _
                    ByVal Rate36thDayHours As Integer,  _
                    ByVal Rate3SatEnable As Boolean,  _
                    ByVal Rate3SatHours As Integer,  _
                    ByVal Rate3SunEnable As Boolean,  _
                    ByVal Rate3SunHours As Integer,  _
                    ByVal SortPriority As Integer,  _
                    ByVal EnableDayPart1 As Boolean,  _
                    ByVal EnableDayPart2 As Boolean,  _
                    ByVal EnableDayPart3 As Boolean,  _
                    ByVal EnableDayPart4 As Boolean,  _
                    ByVal EnableDayPart5 As Boolean,  _
                    ByVal EnableDayPart6 As Boolean,  _
                    ByVal ptrDayPart1 As Double,  _
                    ByVal ptrDayPart2 As Double,  _
                    ByVal ptrDayPart3 As Double,  _
                    ByVal ptrDayPart4 As Double,  _
                    ByVal ptrDayPart5 As Double,  _
                    ByVal ptrDayPart6 As Double) As tblOvertimeRow
            Dim rowtblOvertimeRow As tblOvertimeRow = CType(Me.NewRow,tblOvertimeRow)
            Dim columnValuesArray() As Object = New Object() {idxOvertime, NameOvertime, IncludeVacation, IncludeSick, IncludeHoliday, IncludePTO, IncludeJury, IncludeBereavement, Rate1Multiplier, Rate1DayEnable, Rate1DayHours, Rate1WeekEnable, Rate1WeekHours, Rate1HolidayEnable, Rate1HolidayHours, Rate17thDayEnable, Rate17thDayHours, Rate16thDayEnable, Rate16thDayHours, Rate1SatEnable, Rate1SatHours, Rate1SunEnable, Rate1SunHours, Rate2Multiplier, Rate2DayEnable, Rate2DayHours, Rate2WeekEnable, Rate2WeekHours, Rate2HolidayEnable, Rate2HolidayHours, Rate27thDayEnable, Rate27thDayHours, Rate26thDayEnable, Rate26thDayHours, Rate2SatEnable, Rate2SatHours, Rate2SunEnable, Rate2SunHours, Rate3Multiplier, Rate3DayEnable, Rate3DayHours, Rate3WeekEnable, Rate3WeekHours, Rate3HolidayEnable, Rate3HolidayHours, Rate37thDayEnable, Rate37thDayHours, Rate36thDayEnable, Rate36thDayHours, Rate3SatEnable, Rate3SatHours, Rate3SunEnable, Rate3SunHours, SortPriority, EnableDayPart1, EnableDayPart2, EnableDayPart3, EnableDayPart4, EnableDayPart5, EnableDayPart6, ptrDayPart1, ptrDayPart2, ptrDayPart3, ptrDayPart4, ptrDayPart5, ptrDayPart6}
            rowtblOvertimeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblOvertimeRow)
            Return rowtblOvertimeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByidxOvertime(ByVal idxOvertime As Double) As tblOvertimeRow
            Return CType(Me.Rows.Find(New Object() {idxOvertime}),tblOvertimeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblOvertimeDataTable = CType(MyBase.Clone,tblOvertimeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblOvertimeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnidxOvertime = MyBase.Columns("idxOvertime")
            Me.columnNameOvertime = MyBase.Columns("NameOvertime")
            Me.columnIncludeVacation = MyBase.Columns("IncludeVacation")
            Me.columnIncludeSick = MyBase.Columns("IncludeSick")
            Me.columnIncludeHoliday = MyBase.Columns("IncludeHoliday")
            Me.columnIncludePTO = MyBase.Columns("IncludePTO")
            Me.columnIncludeJury = MyBase.Columns("IncludeJury")
            Me.columnIncludeBereavement = MyBase.Columns("IncludeBereavement")
            Me.columnRate1Multiplier = MyBase.Columns("Rate1Multiplier")
            Me.columnRate1DayEnable = MyBase.Columns("Rate1DayEnable")
            Me.columnRate1DayHours = MyBase.Columns("Rate1DayHours")
            Me.columnRate1WeekEnable = MyBase.Columns("Rate1WeekEnable")
            Me.columnRate1WeekHours = MyBase.Columns("Rate1WeekHours")
            Me.columnRate1HolidayEnable = MyBase.Columns("Rate1HolidayEnable")
            Me.columnRate1HolidayHours = MyBase.Columns("Rate1HolidayHours")
            Me.columnRate17thDayEnable = MyBase.Columns("Rate17thDayEnable")
            Me.columnRate17thDayHours = MyBase.Columns("Rate17thDayHours")
            Me.columnRate16thDayEnable = MyBase.Columns("Rate16thDayEnable")
            Me.columnRate16thDayHours = MyBase.Columns("Rate16thDayHours")
            Me.columnRate1SatEnable = MyBase.Columns("Rate1SatEnable")
            Me.columnRate1SatHours = MyBase.Columns("Rate1SatHours")
            Me.columnRate1SunEnable = MyBase.Columns("Rate1SunEnable")
            Me.columnRate1SunHours = MyBase.Columns("Rate1SunHours")
            Me.columnRate2Multiplier = MyBase.Columns("Rate2Multiplier")
            Me.columnRate2DayEnable = MyBase.Columns("Rate2DayEnable")
            Me.columnRate2DayHours = MyBase.Columns("Rate2DayHours")
            Me.columnRate2WeekEnable = MyBase.Columns("Rate2WeekEnable")
            Me.columnRate2WeekHours = MyBase.Columns("Rate2WeekHours")
            Me.columnRate2HolidayEnable = MyBase.Columns("Rate2HolidayEnable")
            Me.columnRate2HolidayHours = MyBase.Columns("Rate2HolidayHours")
            Me.columnRate27thDayEnable = MyBase.Columns("Rate27thDayEnable")
            Me.columnRate27thDayHours = MyBase.Columns("Rate27thDayHours")
            Me.columnRate26thDayEnable = MyBase.Columns("Rate26thDayEnable")
            Me.columnRate26thDayHours = MyBase.Columns("Rate26thDayHours")
            Me.columnRate2SatEnable = MyBase.Columns("Rate2SatEnable")
            Me.columnRate2SatHours = MyBase.Columns("Rate2SatHours")
            Me.columnRate2SunEnable = MyBase.Columns("Rate2SunEnable")
            Me.columnRate2SunHours = MyBase.Columns("Rate2SunHours")
            Me.columnRate3Multiplier = MyBase.Columns("Rate3Multiplier")
            Me.columnRate3DayEnable = MyBase.Columns("Rate3DayEnable")
            Me.columnRate3DayHours = MyBase.Columns("Rate3DayHours")
            Me.columnRate3WeekEnable = MyBase.Columns("Rate3WeekEnable")
            Me.columnRate3WeekHours = MyBase.Columns("Rate3WeekHours")
            Me.columnRate3HolidayEnable = MyBase.Columns("Rate3HolidayEnable")
            Me.columnRate3HolidayHours = MyBase.Columns("Rate3HolidayHours")
            Me.columnRate37thDayEnable = MyBase.Columns("Rate37thDayEnable")
            Me.columnRate37thDayHours = MyBase.Columns("Rate37thDayHours")
            Me.columnRate36thDayEnable = MyBase.Columns("Rate36thDayEnable")
            Me.columnRate36thDayHours = MyBase.Columns("Rate36thDayHours")
            Me.columnRate3SatEnable = MyBase.Columns("Rate3SatEnable")
            Me.columnRate3SatHours = MyBase.Columns("Rate3SatHours")
            Me.columnRate3SunEnable = MyBase.Columns("Rate3SunEnable")
            Me.columnRate3SunHours = MyBase.Columns("Rate3SunHours")
            Me.columnSortPriority = MyBase.Columns("SortPriority")
            Me.columnEnableDayPart1 = MyBase.Columns("EnableDayPart1")
            Me.columnEnableDayPart2 = MyBase.Columns("EnableDayPart2")
            Me.columnEnableDayPart3 = MyBase.Columns("EnableDayPart3")
            Me.columnEnableDayPart4 = MyBase.Columns("EnableDayPart4")
            Me.columnEnableDayPart5 = MyBase.Columns("EnableDayPart5")
            Me.columnEnableDayPart6 = MyBase.Columns("EnableDayPart6")
            Me.columnptrDayPart1 = MyBase.Columns("ptrDayPart1")
            Me.columnptrDayPart2 = MyBase.Columns("ptrDayPart2")
            Me.columnptrDayPart3 = MyBase.Columns("ptrDayPart3")
            Me.columnptrDayPart4 = MyBase.Columns("ptrDayPart4")
            Me.columnptrDayPart5 = MyBase.Columns("ptrDayPart5")
            Me.columnptrDayPart6 = MyBase.Columns("ptrDayPart6")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnidxOvertime = New Global.System.Data.DataColumn("idxOvertime", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidxOvertime)
            Me.columnNameOvertime = New Global.System.Data.DataColumn("NameOvertime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameOvertime)
            Me.columnIncludeVacation = New Global.System.Data.DataColumn("IncludeVacation", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncludeVacation)
            Me.columnIncludeSick = New Global.System.Data.DataColumn("IncludeSick", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncludeSick)
            Me.columnIncludeHoliday = New Global.System.Data.DataColumn("IncludeHoliday", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncludeHoliday)
            Me.columnIncludePTO = New Global.System.Data.DataColumn("IncludePTO", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncludePTO)
            Me.columnIncludeJury = New Global.System.Data.DataColumn("IncludeJury", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncludeJury)
            Me.columnIncludeBereavement = New Global.System.Data.DataColumn("IncludeBereavement", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncludeBereavement)
            Me.columnRate1Multiplier = New Global.System.Data.DataColumn("Rate1Multiplier", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate1Multiplier)
            Me.columnRate1DayEnable = New Global.System.Data.DataColumn("Rate1DayEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate1DayEnable)
            Me.columnRate1DayHours = New Global.System.Data.DataColumn("Rate1DayHours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate1DayHours)
            Me.columnRate1WeekEnable = New Global.System.Data.DataColumn("Rate1WeekEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate1WeekEnable)
            Me.columnRate1WeekHours = New Global.System.Data.DataColumn("Rate1WeekHours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate1WeekHours)
            Me.columnRate1HolidayEnable = New Global.System.Data.DataColumn("Rate1HolidayEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate1HolidayEnable)
            Me.columnRate1HolidayHours = New Global.System.Data.DataColumn("Rate1HolidayHours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate1HolidayHours)
            Me.columnRate17thDayEnable = New Global.System.Data.DataColumn("Rate17thDayEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate17thDayEnable)
            Me.columnRate17thDayHours = New Global.System.Data.DataColumn("Rate17thDayHours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate17thDayHours)
            Me.columnRate16thDayEnable = New Global.System.Data.DataColumn("Rate16thDayEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate16thDayEnable)
            Me.columnRate16thDayHours = New Global.System.Data.DataColumn("Rate16thDayHours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate16thDayHours)
            Me.columnRate1SatEnable = New Global.System.Data.DataColumn("Rate1SatEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate1SatEnable)
            Me.columnRate1SatHours = New Global.System.Data.DataColumn("Rate1SatHours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate1SatHours)
            Me.columnRate1SunEnable = New Global.System.Data.DataColumn("Rate1SunEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate1SunEnable)
            Me.columnRate1SunHours = New Global.System.Data.DataColumn("Rate1SunHours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate1SunHours)
            Me.columnRate2Multiplier = New Global.System.Data.DataColumn("Rate2Multiplier", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate2Multiplier)
            Me.columnRate2DayEnable = New Global.System.Data.DataColumn("Rate2DayEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate2DayEnable)
            Me.columnRate2DayHours = New Global.System.Data.DataColumn("Rate2DayHours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate2DayHours)
            Me.columnRate2WeekEnable = New Global.System.Data.DataColumn("Rate2WeekEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate2WeekEnable)
            Me.columnRate2WeekHours = New Global.System.Data.DataColumn("Rate2WeekHours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate2WeekHours)
            Me.columnRate2HolidayEnable = New Global.System.Data.DataColumn("Rate2HolidayEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate2HolidayEnable)
            Me.columnRate2HolidayHours = New Global.System.Data.DataColumn("Rate2HolidayHours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate2HolidayHours)
            Me.columnRate27thDayEnable = New Global.System.Data.DataColumn("Rate27thDayEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate27thDayEnable)
            Me.columnRate27thDayHours = New Global.System.Data.DataColumn("Rate27thDayHours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate27thDayHours)
            Me.columnRate26thDayEnable = New Global.System.Data.DataColumn("Rate26thDayEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate26thDayEnable)
            Me.columnRate26thDayHours = New Global.System.Data.DataColumn("Rate26thDayHours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate26thDayHours)
            Me.columnRate2SatEnable = New Global.System.Data.DataColumn("Rate2SatEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate2SatEnable)
            Me.columnRate2SatHours = New Global.System.Data.DataColumn("Rate2SatHours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate2SatHours)
            Me.columnRate2SunEnable = New Global.System.Data.DataColumn("Rate2SunEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate2SunEnable)
            Me.columnRate2SunHours = New Global.System.Data.DataColumn("Rate2SunHours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate2SunHours)
            Me.columnRate3Multiplier = New Global.System.Data.DataColumn("Rate3Multiplier", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate3Multiplier)
            Me.columnRate3DayEnable = New Global.System.Data.DataColumn("Rate3DayEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate3DayEnable)
            Me.columnRate3DayHours = New Global.System.Data.DataColumn("Rate3DayHours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate3DayHours)
            Me.columnRate3WeekEnable = New Global.System.Data.DataColumn("Rate3WeekEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate3WeekEnable)
            Me.columnRate3WeekHours = New Global.System.Data.DataColumn("Rate3WeekHours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate3WeekHours)
            Me.columnRate3HolidayEnable = New Global.System.Data.DataColumn("Rate3HolidayEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate3HolidayEnable)
            Me.columnRate3HolidayHours = New Global.System.Data.DataColumn("Rate3HolidayHours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate3HolidayHours)
            Me.columnRate37thDayEnable = New Global.System.Data.DataColumn("Rate37thDayEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate37thDayEnable)
            Me.columnRate37thDayHours = New Global.System.Data.DataColumn("Rate37thDayHours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate37thDayHours)
            Me.columnRate36thDayEnable = New Global.System.Data.DataColumn("Rate36thDayEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate36thDayEnable)
            Me.columnRate36thDayHours = New Global.System.Data.DataColumn("Rate36thDayHours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate36thDayHours)
            Me.columnRate3SatEnable = New Global.System.Data.DataColumn("Rate3SatEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate3SatEnable)
            Me.columnRate3SatHours = New Global.System.Data.DataColumn("Rate3SatHours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate3SatHours)
            Me.columnRate3SunEnable = New Global.System.Data.DataColumn("Rate3SunEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate3SunEnable)
            Me.columnRate3SunHours = New Global.System.Data.DataColumn("Rate3SunHours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate3SunHours)
            Me.columnSortPriority = New Global.System.Data.DataColumn("SortPriority", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortPriority)
            Me.columnEnableDayPart1 = New Global.System.Data.DataColumn("EnableDayPart1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableDayPart1)
            Me.columnEnableDayPart2 = New Global.System.Data.DataColumn("EnableDayPart2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableDayPart2)
            Me.columnEnableDayPart3 = New Global.System.Data.DataColumn("EnableDayPart3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableDayPart3)
            Me.columnEnableDayPart4 = New Global.System.Data.DataColumn("EnableDayPart4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableDayPart4)
            Me.columnEnableDayPart5 = New Global.System.Data.DataColumn("EnableDayPart5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableDayPart5)
            Me.columnEnableDayPart6 = New Global.System.Data.DataColumn("EnableDayPart6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableDayPart6)
            Me.columnptrDayPart1 = New Global.System.Data.DataColumn("ptrDayPart1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptrDayPart1)
            Me.columnptrDayPart2 = New Global.System.Data.DataColumn("ptrDayPart2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptrDayPart2)
            Me.columnptrDayPart3 = New Global.System.Data.DataColumn("ptrDayPart3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptrDayPart3)
            Me.columnptrDayPart4 = New Global.System.Data.DataColumn("ptrDayPart4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptrDayPart4)
            Me.columnptrDayPart5 = New Global.System.Data.DataColumn("ptrDayPart5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptrDayPart5)
            Me.columnptrDayPart6 = New Global.System.Data.DataColumn("ptrDayPart6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptrDayPart6)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidxOvertime}, true))
            Me.columnidxOvertime.AllowDBNull = false
            Me.columnidxOvertime.Unique = true
            Me.columnNameOvertime.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblOvertimeRow() As tblOvertimeRow
            Return CType(Me.NewRow,tblOvertimeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblOvertimeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblOvertimeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblOvertimeRowChanged(Me, New tblOvertimeRowChangeEvent(CType(e.Row,tblOvertimeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblOvertimeRowChanging(Me, New tblOvertimeRowChangeEvent(CType(e.Row,tblOvertimeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblOvertimeRowDeleted(Me, New tblOvertimeRowChangeEvent(CType(e.Row,tblOvertimeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblOvertimeRowDeleting(Me, New tblOvertimeRowChangeEvent(CType(e.Row,tblOvertimeRow), e.Action))
        End Sub
        
    End Class
    
End Class
