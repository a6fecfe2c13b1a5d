Partial Public Class DSReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblOvertimeDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblOvertimeRow)
        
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
                    ByVal SortPriority As Integer) As tblOvertimeRow
            Dim rowtblOvertimeRow As tblOvertimeRow = CType(Me.NewRow,tblOvertimeRow)
            Dim columnValuesArray() As Object = New Object() {idxOvertime, NameOvertime, IncludeVacation, IncludeSick, IncludeHoliday, IncludePTO, IncludeJury, IncludeBereavement, Rate1Multiplier, Rate1DayEnable, Rate1DayHours, Rate1WeekEnable, Rate1WeekHours, Rate1HolidayEnable, Rate1HolidayHours, Rate17thDayEnable, Rate17thDayHours, Rate16thDayEnable, Rate16thDayHours, Rate1SatEnable, Rate1SatHours, Rate1SunEnable, Rate1SunHours, Rate2Multiplier, Rate2DayEnable, Rate2DayHours, Rate2WeekEnable, Rate2WeekHours, Rate2HolidayEnable, Rate2HolidayHours, Rate27thDayEnable, Rate27thDayHours, Rate26thDayEnable, Rate26thDayHours, Rate2SatEnable, Rate2SatHours, Rate2SunEnable, Rate2SunHours, Rate3Multiplier, Rate3DayEnable, Rate3DayHours, Rate3WeekEnable, Rate3WeekHours, Rate3HolidayEnable, Rate3HolidayHours, Rate37thDayEnable, Rate37thDayHours, Rate36thDayEnable, Rate36thDayHours, Rate3SatEnable, Rate3SatHours, Rate3SunEnable, Rate3SunHours, SortPriority}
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblOvertimeRow(ByVal row As tblOvertimeRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DSReports = New DSReports()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblOvertimeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblPayTypeDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblPayTypeRow)
        
        Private columnidxPayType As Global.System.Data.DataColumn
        
        Private columnNamePayType As Global.System.Data.DataColumn
        
        Private columnOTQualify As Global.System.Data.DataColumn
        
        Private columnptrOvertime As Global.System.Data.DataColumn
        
        Private columnSickQualify As Global.System.Data.DataColumn
        
        Private columnVacQualify As Global.System.Data.DataColumn
        
        Private columnHolQualify As Global.System.Data.DataColumn
        
        Private columnPTOQualify As Global.System.Data.DataColumn
        
        Private columnJuryQualify As Global.System.Data.DataColumn
        
        Private columnBereavementQualify As Global.System.Data.DataColumn
        
        Private columnHourly As Global.System.Data.DataColumn
        
        Private columnSalaryFixed As Global.System.Data.DataColumn
        
        Private columnSalaryHours As Global.System.Data.DataColumn
        
        Private columnSortPriority As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblPayType"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblPayTypeRowChanging As tblPayTypeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblPayTypeRowChanged As tblPayTypeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblPayTypeRowDeleting As tblPayTypeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblPayTypeRowDeleted As tblPayTypeRowChangeEventHandler
        
    End Class
    
End Class
