Partial Public Class DSSetup
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblDayPartsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblDayPartsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property End2MonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnd2Mon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property End2TueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnd2Tue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property End2WedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnd2Wed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property End2ThuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnd2Thu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property End2FriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnd2Fri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property End2SatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnd2Sat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property End2SunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnd2Sun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property End2HolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnd2Hol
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblDayPartsRow
            Get
                Return CType(Me.Rows(index),tblDayPartsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblDayPartsRowChanging As tblDayPartsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblDayPartsRowChanged As tblDayPartsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblDayPartsRowDeleting As tblDayPartsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblDayPartsRowDeleted As tblDayPartsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblDayPartsRow(ByVal row As tblDayPartsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblDayPartsRow( _
                    ByVal idxDayPart As Double,  _
                    ByVal PayrateIndex As Integer,  _
                    ByVal PayrateName As String,  _
                    ByVal PayRateMult As Double,  _
                    ByVal PayRateAddition As Double,  _
                    ByVal Enable1Mon As Boolean,  _
                    ByVal Enable1Tue As Boolean,  _
                    ByVal Enable1Wed As Boolean,  _
                    ByVal Enable1Thu As Boolean,  _
                    ByVal Enable1Fri As Boolean,  _
                    ByVal Enable1Sat As Boolean,  _
                    ByVal Enable1Sun As Boolean,  _
                    ByVal Enable1Hol As Boolean,  _
                    ByVal Start1Mon As Date,  _
                    ByVal Start1Tue As Date,  _
                    ByVal Start1Wed As Date,  _
                    ByVal Start1Thu As Date,  _
                    ByVal Start1Fri As Date,  _
                    ByVal Start1Sat As Date,  _
                    ByVal Start1Sun As Date,  _
                    ByVal Start1Hol As Date,  _
                    ByVal End1Mon As Date,  _
                    ByVal End1Tue As Date,  _
                    ByVal End1Wed As Date,  _
                    ByVal End1Thu As Date,  _
                    ByVal End1Fri As Date,  _
                    ByVal End1Sat As Date,  _
                    ByVal End1Sun As Date,  _
                    ByVal End1Hol As Date,  _
                    ByVal Enable2Mon As Boolean,  _
                    ByVal Enable2Tue As Boolean,  _
                    ByVal Enable2Wed As Boolean,  _
                    ByVal Enable2Thu As Boolean,  _
                    ByVal Enable2Fri As Boolean,  _
                    ByVal Enable2Sat As Boolean,  _
                    ByVal Enable2Sun As Boolean,  _
                    ByVal Enable2Hol As Boolean,  _
                    ByVal Start2Mon As Date,  _
                    ByVal Start2Tue As Date,  _
                    ByVal Start2Wed As Date,  _
                    ByVal Start2Thu As Date,  _
                    ByVal Start2Fri As Date,  _
                    ByVal Start2Sat As Date,  _
                    ByVal Start2Sun As Date,  _
                    ByVal Start2Hol As Date,  _
                    ByVal End2Mon As Date,  _
                    ByVal End2Tue As Date,  _
                    ByVal End2Wed As Date,  _
                    ByVal End2Thu As Date,  _
                    ByVal End2Fri As Date,  _
                    ByVal End2Sat As Date,  _
                    ByVal End2Sun As Date,  _
                    ByVal End2Hol As Date) As tblDayPartsRow
            Dim rowtblDayPartsRow As tblDayPartsRow = CType(Me.NewRow,tblDayPartsRow)
            Dim columnValuesArray() As Object = New Object() {idxDayPart, PayrateIndex, PayrateName, PayRateMult, PayRateAddition, Enable1Mon, Enable1Tue, Enable1Wed, Enable1Thu, Enable1Fri, Enable1Sat, Enable1Sun, Enable1Hol, Start1Mon, Start1Tue, Start1Wed, Start1Thu, Start1Fri, Start1Sat, Start1Sun, Start1Hol, End1Mon, End1Tue, End1Wed, End1Thu, End1Fri, End1Sat, End1Sun, End1Hol, Enable2Mon, Enable2Tue, Enable2Wed, Enable2Thu, Enable2Fri, Enable2Sat, Enable2Sun, Enable2Hol, Start2Mon, Start2Tue, Start2Wed, Start2Thu, Start2Fri, Start2Sat, Start2Sun, Start2Hol, End2Mon, End2Tue, End2Wed, End2Thu, End2Fri, End2Sat, End2Sun, End2Hol}
            rowtblDayPartsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblDayPartsRow)
            Return rowtblDayPartsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByidxDayPart(ByVal idxDayPart As Double) As tblDayPartsRow
            Return CType(Me.Rows.Find(New Object() {idxDayPart}),tblDayPartsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblDayPartsDataTable = CType(MyBase.Clone,tblDayPartsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblDayPartsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnidxDayPart = MyBase.Columns("idxDayPart")
            Me.columnPayrateIndex = MyBase.Columns("PayrateIndex")
            Me.columnPayrateName = MyBase.Columns("PayrateName")
            Me.columnPayRateMult = MyBase.Columns("PayRateMult")
            Me.columnPayRateAddition = MyBase.Columns("PayRateAddition")
            Me.columnEnable1Mon = MyBase.Columns("Enable1Mon")
            Me.columnEnable1Tue = MyBase.Columns("Enable1Tue")
            Me.columnEnable1Wed = MyBase.Columns("Enable1Wed")
            Me.columnEnable1Thu = MyBase.Columns("Enable1Thu")
            Me.columnEnable1Fri = MyBase.Columns("Enable1Fri")
            Me.columnEnable1Sat = MyBase.Columns("Enable1Sat")
            Me.columnEnable1Sun = MyBase.Columns("Enable1Sun")
            Me.columnEnable1Hol = MyBase.Columns("Enable1Hol")
            Me.columnStart1Mon = MyBase.Columns("Start1Mon")
            Me.columnStart1Tue = MyBase.Columns("Start1Tue")
            Me.columnStart1Wed = MyBase.Columns("Start1Wed")
            Me.columnStart1Thu = MyBase.Columns("Start1Thu")
            Me.columnStart1Fri = MyBase.Columns("Start1Fri")
            Me.columnStart1Sat = MyBase.Columns("Start1Sat")
            Me.columnStart1Sun = MyBase.Columns("Start1Sun")
            Me.columnStart1Hol = MyBase.Columns("Start1Hol")
            Me.columnEnd1Mon = MyBase.Columns("End1Mon")
            Me.columnEnd1Tue = MyBase.Columns("End1Tue")
            Me.columnEnd1Wed = MyBase.Columns("End1Wed")
            Me.columnEnd1Thu = MyBase.Columns("End1Thu")
            Me.columnEnd1Fri = MyBase.Columns("End1Fri")
            Me.columnEnd1Sat = MyBase.Columns("End1Sat")
            Me.columnEnd1Sun = MyBase.Columns("End1Sun")
            Me.columnEnd1Hol = MyBase.Columns("End1Hol")
            Me.columnEnable2Mon = MyBase.Columns("Enable2Mon")
            Me.columnEnable2Tue = MyBase.Columns("Enable2Tue")
            Me.columnEnable2Wed = MyBase.Columns("Enable2Wed")
            Me.columnEnable2Thu = MyBase.Columns("Enable2Thu")
            Me.columnEnable2Fri = MyBase.Columns("Enable2Fri")
            Me.columnEnable2Sat = MyBase.Columns("Enable2Sat")
            Me.columnEnable2Sun = MyBase.Columns("Enable2Sun")
            Me.columnEnable2Hol = MyBase.Columns("Enable2Hol")
            Me.columnStart2Mon = MyBase.Columns("Start2Mon")
            Me.columnStart2Tue = MyBase.Columns("Start2Tue")
            Me.columnStart2Wed = MyBase.Columns("Start2Wed")
            Me.columnStart2Thu = MyBase.Columns("Start2Thu")
            Me.columnStart2Fri = MyBase.Columns("Start2Fri")
            Me.columnStart2Sat = MyBase.Columns("Start2Sat")
            Me.columnStart2Sun = MyBase.Columns("Start2Sun")
            Me.columnStart2Hol = MyBase.Columns("Start2Hol")
            Me.columnEnd2Mon = MyBase.Columns("End2Mon")
            Me.columnEnd2Tue = MyBase.Columns("End2Tue")
            Me.columnEnd2Wed = MyBase.Columns("End2Wed")
            Me.columnEnd2Thu = MyBase.Columns("End2Thu")
            Me.columnEnd2Fri = MyBase.Columns("End2Fri")
            Me.columnEnd2Sat = MyBase.Columns("End2Sat")
            Me.columnEnd2Sun = MyBase.Columns("End2Sun")
            Me.columnEnd2Hol = MyBase.Columns("End2Hol")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnidxDayPart = New Global.System.Data.DataColumn("idxDayPart", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidxDayPart)
            Me.columnPayrateIndex = New Global.System.Data.DataColumn("PayrateIndex", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayrateIndex)
            Me.columnPayrateName = New Global.System.Data.DataColumn("PayrateName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayrateName)
            Me.columnPayRateMult = New Global.System.Data.DataColumn("PayRateMult", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayRateMult)
            Me.columnPayRateAddition = New Global.System.Data.DataColumn("PayRateAddition", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayRateAddition)
            Me.columnEnable1Mon = New Global.System.Data.DataColumn("Enable1Mon", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnable1Mon)
            Me.columnEnable1Tue = New Global.System.Data.DataColumn("Enable1Tue", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnable1Tue)
            Me.columnEnable1Wed = New Global.System.Data.DataColumn("Enable1Wed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnable1Wed)
            Me.columnEnable1Thu = New Global.System.Data.DataColumn("Enable1Thu", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnable1Thu)
            Me.columnEnable1Fri = New Global.System.Data.DataColumn("Enable1Fri", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnable1Fri)
            Me.columnEnable1Sat = New Global.System.Data.DataColumn("Enable1Sat", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnable1Sat)
            Me.columnEnable1Sun = New Global.System.Data.DataColumn("Enable1Sun", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnable1Sun)
            Me.columnEnable1Hol = New Global.System.Data.DataColumn("Enable1Hol", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnable1Hol)
            Me.columnStart1Mon = New Global.System.Data.DataColumn("Start1Mon", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStart1Mon)
            Me.columnStart1Tue = New Global.System.Data.DataColumn("Start1Tue", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStart1Tue)
            Me.columnStart1Wed = New Global.System.Data.DataColumn("Start1Wed", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStart1Wed)
            Me.columnStart1Thu = New Global.System.Data.DataColumn("Start1Thu", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStart1Thu)
            Me.columnStart1Fri = New Global.System.Data.DataColumn("Start1Fri", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStart1Fri)
            Me.columnStart1Sat = New Global.System.Data.DataColumn("Start1Sat", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStart1Sat)
            Me.columnStart1Sun = New Global.System.Data.DataColumn("Start1Sun", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStart1Sun)
            Me.columnStart1Hol = New Global.System.Data.DataColumn("Start1Hol", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStart1Hol)
            Me.columnEnd1Mon = New Global.System.Data.DataColumn("End1Mon", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnd1Mon)
            Me.columnEnd1Tue = New Global.System.Data.DataColumn("End1Tue", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnd1Tue)
            Me.columnEnd1Wed = New Global.System.Data.DataColumn("End1Wed", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnd1Wed)
            Me.columnEnd1Thu = New Global.System.Data.DataColumn("End1Thu", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnd1Thu)
            Me.columnEnd1Fri = New Global.System.Data.DataColumn("End1Fri", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnd1Fri)
            Me.columnEnd1Sat = New Global.System.Data.DataColumn("End1Sat", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnd1Sat)
            Me.columnEnd1Sun = New Global.System.Data.DataColumn("End1Sun", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnd1Sun)
            Me.columnEnd1Hol = New Global.System.Data.DataColumn("End1Hol", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnd1Hol)
            Me.columnEnable2Mon = New Global.System.Data.DataColumn("Enable2Mon", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnable2Mon)
            Me.columnEnable2Tue = New Global.System.Data.DataColumn("Enable2Tue", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnable2Tue)
            Me.columnEnable2Wed = New Global.System.Data.DataColumn("Enable2Wed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnable2Wed)
            Me.columnEnable2Thu = New Global.System.Data.DataColumn("Enable2Thu", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnable2Thu)
            Me.columnEnable2Fri = New Global.System.Data.DataColumn("Enable2Fri", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnable2Fri)
            Me.columnEnable2Sat = New Global.System.Data.DataColumn("Enable2Sat", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnable2Sat)
            Me.columnEnable2Sun = New Global.System.Data.DataColumn("Enable2Sun", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnable2Sun)
            Me.columnEnable2Hol = New Global.System.Data.DataColumn("Enable2Hol", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnable2Hol)
            Me.columnStart2Mon = New Global.System.Data.DataColumn("Start2Mon", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStart2Mon)
            Me.columnStart2Tue = New Global.System.Data.DataColumn("Start2Tue", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStart2Tue)
            Me.columnStart2Wed = New Global.System.Data.DataColumn("Start2Wed", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStart2Wed)
            Me.columnStart2Thu = New Global.System.Data.DataColumn("Start2Thu", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStart2Thu)
            Me.columnStart2Fri = New Global.System.Data.DataColumn("Start2Fri", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStart2Fri)
            Me.columnStart2Sat = New Global.System.Data.DataColumn("Start2Sat", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStart2Sat)
            Me.columnStart2Sun = New Global.System.Data.DataColumn("Start2Sun", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStart2Sun)
            Me.columnStart2Hol = New Global.System.Data.DataColumn("Start2Hol", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStart2Hol)
            Me.columnEnd2Mon = New Global.System.Data.DataColumn("End2Mon", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnd2Mon)
            Me.columnEnd2Tue = New Global.System.Data.DataColumn("End2Tue", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnd2Tue)
            Me.columnEnd2Wed = New Global.System.Data.DataColumn("End2Wed", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnd2Wed)
            Me.columnEnd2Thu = New Global.System.Data.DataColumn("End2Thu", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnd2Thu)
            Me.columnEnd2Fri = New Global.System.Data.DataColumn("End2Fri", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnd2Fri)
            Me.columnEnd2Sat = New Global.System.Data.DataColumn("End2Sat", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnd2Sat)
            Me.columnEnd2Sun = New Global.System.Data.DataColumn("End2Sun", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnd2Sun)
            Me.columnEnd2Hol = New Global.System.Data.DataColumn("End2Hol", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnd2Hol)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidxDayPart}, true))
            Me.columnidxDayPart.AllowDBNull = false
            Me.columnidxDayPart.Unique = true
            Me.columnPayrateName.MaxLength = 25
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblDayPartsRow() As tblDayPartsRow
            Return CType(Me.NewRow,tblDayPartsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblDayPartsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblDayPartsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblDayPartsRowChangedEvent) Is Nothing) Then
                RaiseEvent tblDayPartsRowChanged(Me, New tblDayPartsRowChangeEvent(CType(e.Row,tblDayPartsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblDayPartsRowChangingEvent) Is Nothing) Then
                RaiseEvent tblDayPartsRowChanging(Me, New tblDayPartsRowChangeEvent(CType(e.Row,tblDayPartsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblDayPartsRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblDayPartsRowDeleted(Me, New tblDayPartsRowChangeEvent(CType(e.Row,tblDayPartsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblDayPartsRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblDayPartsRowDeleting(Me, New tblDayPartsRowChangeEvent(CType(e.Row,tblDayPartsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblDayPartsRow(ByVal row As tblDayPartsRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
