Option Strict Off
Option Explicit On

Partial Public Class DSOriginal
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblHolidaysDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblHolidaysRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Date15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Date16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Date17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Date18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Date19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Date20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Date1HoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate1Hours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Date2HoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate2Hours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Date3HoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate3Hours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Date4HoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate4Hours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Date5HoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate5Hours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Date6HoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate6Hours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Date7HoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate7Hours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Date8HoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate8Hours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Date9HoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate9Hours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Date10HoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate10Hours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Date11HoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate11Hours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Date12HoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate12Hours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Date13HoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate13Hours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Date14HoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate14Hours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Date15HoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate15Hours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Date16HoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate16Hours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Date17HoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate17Hours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Date18HoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate18Hours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Date19HoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate19Hours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Date20HoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate20Hours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BirthdayHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBirthdayHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SortPriorityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSortPriority
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblHolidaysRow
            Get
                Return CType(Me.Rows(index),tblHolidaysRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblHolidaysRowChanging As tblHolidaysRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblHolidaysRowChanged As tblHolidaysRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblHolidaysRowDeleting As tblHolidaysRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblHolidaysRowDeleted As tblHolidaysRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblHolidaysRow(ByVal row As tblHolidaysRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblHolidaysRow( _
                    ByVal idxHoliday As Double,  _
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
                    ByVal SortPriority As Integer) As tblHolidaysRow
            Dim rowtblHolidaysRow As tblHolidaysRow = CType(Me.NewRow,tblHolidaysRow)
            Dim columnValuesArray() As Object = New Object() {idxHoliday, NameHoliday, ScheduleHours, Birthday, Date1, Date2, Date3, Date4, Date5, Date6, Date7, Date8, Date9, Date10, Date11, Date12, Date13, Date14, Date15, Date16, Date17, Date18, Date19, Date20, Date1Hours, Date2Hours, Date3Hours, Date4Hours, Date5Hours, Date6Hours, Date7Hours, Date8Hours, Date9Hours, Date10Hours, Date11Hours, Date12Hours, Date13Hours, Date14Hours, Date15Hours, Date16Hours, Date17Hours, Date18Hours, Date19Hours, Date20Hours, BirthdayHours, SortPriority}
            rowtblHolidaysRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblHolidaysRow)
            Return rowtblHolidaysRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByidxHoliday(ByVal idxHoliday As Double) As tblHolidaysRow
            Return CType(Me.Rows.Find(New Object() {idxHoliday}),tblHolidaysRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblHolidaysDataTable = CType(MyBase.Clone,tblHolidaysDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblHolidaysDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnidxHoliday = MyBase.Columns("idxHoliday")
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
            Me.columnSortPriority = MyBase.Columns("SortPriority")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnidxHoliday = New Global.System.Data.DataColumn("idxHoliday", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidxHoliday)
            Me.columnNameHoliday = New Global.System.Data.DataColumn("NameHoliday", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameHoliday)
            Me.columnScheduleHours = New Global.System.Data.DataColumn("ScheduleHours", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScheduleHours)
            Me.columnBirthday = New Global.System.Data.DataColumn("Birthday", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthday)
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
            Me.columnBirthdayHours = New Global.System.Data.DataColumn("BirthdayHours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthdayHours)
            Me.columnSortPriority = New Global.System.Data.DataColumn("SortPriority", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortPriority)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidxHoliday}, true))
            Me.columnidxHoliday.AllowDBNull = false
            Me.columnidxHoliday.Unique = true
            Me.columnNameHoliday.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblHolidaysRow() As tblHolidaysRow
            Return CType(Me.NewRow,tblHolidaysRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblHolidaysRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblHolidaysRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblHolidaysRowChangedEvent) Is Nothing) Then
                RaiseEvent tblHolidaysRowChanged(Me, New tblHolidaysRowChangeEvent(CType(e.Row,tblHolidaysRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblHolidaysRowChangingEvent) Is Nothing) Then
                RaiseEvent tblHolidaysRowChanging(Me, New tblHolidaysRowChangeEvent(CType(e.Row,tblHolidaysRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblHolidaysRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblHolidaysRowDeleted(Me, New tblHolidaysRowChangeEvent(CType(e.Row,tblHolidaysRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblHolidaysRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblHolidaysRowDeleting(Me, New tblHolidaysRowChangeEvent(CType(e.Row,tblHolidaysRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
