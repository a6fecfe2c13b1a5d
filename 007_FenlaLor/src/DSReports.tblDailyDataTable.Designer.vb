Partial Public Class DSReports
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblDailyDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblDailyRow)
        
        Private columnidxDay As Global.System.Data.DataColumn
        
        Private columnDayDate As Global.System.Data.DataColumn
        
        Private columnTrans1 As Global.System.Data.DataColumn
        
        Private columnTrans2 As Global.System.Data.DataColumn
        
        Private columnReg As Global.System.Data.DataColumn
        
        Private columnVac As Global.System.Data.DataColumn
        
        Private columnHol As Global.System.Data.DataColumn
        
        Private columnSick As Global.System.Data.DataColumn
        
        Private columnPTO As Global.System.Data.DataColumn
        
        Private columnBerv As Global.System.Data.DataColumn
        
        Private columnJury As Global.System.Data.DataColumn
        
        Private columnOT1 As Global.System.Data.DataColumn
        
        Private columnOT2 As Global.System.Data.DataColumn
        
        Private columnOT3 As Global.System.Data.DataColumn
        
        Private columnPR4 As Global.System.Data.DataColumn
        
        Private columnPR5 As Global.System.Data.DataColumn
        
        Private columnPR6 As Global.System.Data.DataColumn
        
        Private columnAbsent As Global.System.Data.DataColumn
        
        Private columnTrans3 As Global.System.Data.DataColumn
        
        Private columnIn1Time As Global.System.Data.DataColumn
        
        Private columnOut1Time As Global.System.Data.DataColumn
        
        Private columnIn2Time As Global.System.Data.DataColumn
        
        Private columnOut2Time As Global.System.Data.DataColumn
        
        Private columnIn3Time As Global.System.Data.DataColumn
        
        Private columnOut3Time As Global.System.Data.DataColumn
        
        Private columnTrans4 As Global.System.Data.DataColumn
        
        Private columnIn4Time As Global.System.Data.DataColumn
        
        Private columnOut4Time As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblDaily"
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idxDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidxDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DayDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDayDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Trans1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrans1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Trans2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrans2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VacColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVac
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SickColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSick
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BervColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBerv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JuryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJury
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOT1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OT2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOT2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OT3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOT3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PR4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPR4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PR5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPR5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PR6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPR6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AbsentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAbsent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Trans3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrans3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property In1TimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIn1Time
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Out1TimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOut1Time
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property In2TimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIn2Time
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Out2TimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOut2Time
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property In3TimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIn3Time
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Out3TimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOut3Time
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Trans4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrans4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property In4TimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIn4Time
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Out4TimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOut4Time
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblDailyRow
            Get
                Return CType(Me.Rows(index),tblDailyRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblDailyRowChanging As tblDailyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblDailyRowChanged As tblDailyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblDailyRowDeleting As tblDailyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblDailyRowDeleted As tblDailyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblDailyRow(ByVal row As tblDailyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblDailyRow(ByVal idxDay As Double, ByVal DayDate As Date, ByVal Trans1 As String, ByVal Trans2 As String, ByVal Reg As String, ByVal Vac As String, ByVal Hol As String, ByVal Sick As String, ByVal PTO As String, ByVal Berv As String, ByVal Jury As String, ByVal OT1 As String, ByVal OT2 As String, ByVal OT3 As String, ByVal PR4 As String, ByVal PR5 As String, ByVal PR6 As String, ByVal Absent As String, ByVal Trans3 As String, ByVal In1Time As String, ByVal Out1Time As String, ByVal In2Time As String, ByVal Out2Time As String, ByVal In3Time As String, ByVal Out3Time As String, ByVal Trans4 As String, ByVal In4Time As String, ByVal Out4Time As String) As tblDailyRow
            Dim rowtblDailyRow As tblDailyRow = CType(Me.NewRow,tblDailyRow)
            Dim columnValuesArray() As Object = New Object() {idxDay, DayDate, Trans1, Trans2, Reg, Vac, Hol, Sick, PTO, Berv, Jury, OT1, OT2, OT3, PR4, PR5, PR6, Absent, Trans3, In1Time, Out1Time, In2Time, Out2Time, In3Time, Out3Time, Trans4, In4Time, Out4Time}
            rowtblDailyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblDailyRow)
            Return rowtblDailyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByidxDay(ByVal idxDay As Double) As tblDailyRow
            Return CType(Me.Rows.Find(New Object() {idxDay}),tblDailyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblDailyDataTable = CType(MyBase.Clone,tblDailyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblDailyDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnidxDay = MyBase.Columns("idxDay")
            Me.columnDayDate = MyBase.Columns("DayDate")
            Me.columnTrans1 = MyBase.Columns("Trans1")
            Me.columnTrans2 = MyBase.Columns("Trans2")
            Me.columnReg = MyBase.Columns("Reg")
            Me.columnVac = MyBase.Columns("Vac")
            Me.columnHol = MyBase.Columns("Hol")
            Me.columnSick = MyBase.Columns("Sick")
            Me.columnPTO = MyBase.Columns("PTO")
            Me.columnBerv = MyBase.Columns("Berv")
            Me.columnJury = MyBase.Columns("Jury")
            Me.columnOT1 = MyBase.Columns("OT1")
            Me.columnOT2 = MyBase.Columns("OT2")
            Me.columnOT3 = MyBase.Columns("OT3")
            Me.columnPR4 = MyBase.Columns("PR4")
            Me.columnPR5 = MyBase.Columns("PR5")
            Me.columnPR6 = MyBase.Columns("PR6")
            Me.columnAbsent = MyBase.Columns("Absent")
            Me.columnTrans3 = MyBase.Columns("Trans3")
            Me.columnIn1Time = MyBase.Columns("In1Time")
            Me.columnOut1Time = MyBase.Columns("Out1Time")
            Me.columnIn2Time = MyBase.Columns("In2Time")
            Me.columnOut2Time = MyBase.Columns("Out2Time")
            Me.columnIn3Time = MyBase.Columns("In3Time")
            Me.columnOut3Time = MyBase.Columns("Out3Time")
            Me.columnTrans4 = MyBase.Columns("Trans4")
            Me.columnIn4Time = MyBase.Columns("In4Time")
            Me.columnOut4Time = MyBase.Columns("Out4Time")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnidxDay = New Global.System.Data.DataColumn("idxDay", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidxDay)
            Me.columnDayDate = New Global.System.Data.DataColumn("DayDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDayDate)
            Me.columnTrans1 = New Global.System.Data.DataColumn("Trans1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrans1)
            Me.columnTrans2 = New Global.System.Data.DataColumn("Trans2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrans2)
            Me.columnReg = New Global.System.Data.DataColumn("Reg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReg)
            Me.columnVac = New Global.System.Data.DataColumn("Vac", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVac)
            Me.columnHol = New Global.System.Data.DataColumn("Hol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHol)
            Me.columnSick = New Global.System.Data.DataColumn("Sick", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSick)
            Me.columnPTO = New Global.System.Data.DataColumn("PTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTO)
            Me.columnBerv = New Global.System.Data.DataColumn("Berv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBerv)
            Me.columnJury = New Global.System.Data.DataColumn("Jury", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJury)
            Me.columnOT1 = New Global.System.Data.DataColumn("OT1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOT1)
            Me.columnOT2 = New Global.System.Data.DataColumn("OT2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOT2)
            Me.columnOT3 = New Global.System.Data.DataColumn("OT3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOT3)
            Me.columnPR4 = New Global.System.Data.DataColumn("PR4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPR4)
            Me.columnPR5 = New Global.System.Data.DataColumn("PR5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPR5)
            Me.columnPR6 = New Global.System.Data.DataColumn("PR6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPR6)
            Me.columnAbsent = New Global.System.Data.DataColumn("Absent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbsent)
            Me.columnTrans3 = New Global.System.Data.DataColumn("Trans3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrans3)
            Me.columnIn1Time = New Global.System.Data.DataColumn("In1Time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIn1Time)
            Me.columnOut1Time = New Global.System.Data.DataColumn("Out1Time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOut1Time)
            Me.columnIn2Time = New Global.System.Data.DataColumn("In2Time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIn2Time)
            Me.columnOut2Time = New Global.System.Data.DataColumn("Out2Time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOut2Time)
            Me.columnIn3Time = New Global.System.Data.DataColumn("In3Time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIn3Time)
            Me.columnOut3Time = New Global.System.Data.DataColumn("Out3Time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOut3Time)
            Me.columnTrans4 = New Global.System.Data.DataColumn("Trans4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrans4)
            Me.columnIn4Time = New Global.System.Data.DataColumn("In4Time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIn4Time)
            Me.columnOut4Time = New Global.System.Data.DataColumn("Out4Time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOut4Time)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidxDay}, true))
            Me.columnidxDay.AllowDBNull = false
            Me.columnidxDay.Unique = true
            Me.columnTrans3.MaxLength = 7
            Me.columnIn1Time.MaxLength = 10
            Me.columnOut1Time.MaxLength = 10
            Me.columnIn2Time.MaxLength = 10
            Me.columnOut2Time.MaxLength = 10
            Me.columnIn3Time.MaxLength = 10
            Me.columnOut3Time.MaxLength = 10
            Me.columnTrans4.MaxLength = 7
            Me.columnIn4Time.MaxLength = 10
            Me.columnOut4Time.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblDailyRow() As tblDailyRow
            Return CType(Me.NewRow,tblDailyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblDailyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblDailyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblDailyRowChangedEvent) Is Nothing) Then
                RaiseEvent tblDailyRowChanged(Me, New tblDailyRowChangeEvent(CType(e.Row,tblDailyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblDailyRowChangingEvent) Is Nothing) Then
                RaiseEvent tblDailyRowChanging(Me, New tblDailyRowChangeEvent(CType(e.Row,tblDailyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblDailyRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblDailyRowDeleted(Me, New tblDailyRowChangeEvent(CType(e.Row,tblDailyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblDailyRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblDailyRowDeleting(Me, New tblDailyRowChangeEvent(CType(e.Row,tblDailyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblDailyRow(ByVal row As tblDailyRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
