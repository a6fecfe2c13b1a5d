Partial Public Class DSTransaction
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblWarningsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblWarningsRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnableDailyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableDaily
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnableWeeklyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableWeekly
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnableRunningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableRunning
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnableRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableReg
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnableOT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableOT1
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnableOT2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableOT2
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnableOT3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableOT3
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValueTransColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValueTrans
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValueDailyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValueDaily
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValueWeeklyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValueWeekly
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValueRunningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValueRunning
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValueRegularColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValueRegular
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValueOT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnValueOT1
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValueOT2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnValueOT2
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValueOT3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnValueOT3
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ColorTransColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColorTrans
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ColorDailyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColorDaily
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ColorWeeklyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColorWeekly
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ColorRunningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColorRunning
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ColorRegularColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColorRegular
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ColorOT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColorOT1
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ColorOT2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColorOT2
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ColorOT3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColorOT3
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblWarningsRow
            Get
                Return CType(Me.Rows(index),tblWarningsRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblWarningsRow(ByVal row As tblWarningsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblWarningsRow(ByVal idxWarning As Double, ByVal PtrAccessUser As Double, ByVal EnableTrans As Boolean, ByVal EnableDaily As Boolean, ByVal EnableWeekly As Boolean, ByVal EnableRunning As Boolean, ByVal EnableReg As Boolean, ByVal EnableOT1 As Boolean, ByVal EnableOT2 As Boolean, ByVal EnableOT3 As Boolean, ByVal ValueTrans As Decimal, ByVal ValueDaily As Decimal, ByVal ValueWeekly As Decimal, ByVal ValueRunning As Decimal, ByVal ValueRegular As Decimal, ByVal ValueOT1 As Decimal, ByVal ValueOT2 As Decimal, ByVal ValueOT3 As Decimal, ByVal ColorTrans As Integer, ByVal ColorDaily As Integer, ByVal ColorWeekly As Integer, ByVal ColorRunning As Integer, ByVal ColorRegular As Integer, ByVal ColorOT1 As Integer, ByVal ColorOT2 As Integer, ByVal ColorOT3 As Integer) As tblWarningsRow
            Dim rowtblWarningsRow As tblWarningsRow = CType(Me.NewRow,tblWarningsRow)
            Dim columnValuesArray() As Object = New Object() {idxWarning, PtrAccessUser, EnableTrans, EnableDaily, EnableWeekly, EnableRunning, EnableReg, EnableOT1, EnableOT2, EnableOT3, ValueTrans, ValueDaily, ValueWeekly, ValueRunning, ValueRegular, ValueOT1, ValueOT2, ValueOT3, ColorTrans, ColorDaily, ColorWeekly, ColorRunning, ColorRegular, ColorOT1, ColorOT2, ColorOT3}
            rowtblWarningsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblWarningsRow)
            Return rowtblWarningsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByidxWarning(ByVal idxWarning As Double) As tblWarningsRow
            Return CType(Me.Rows.Find(New Object() {idxWarning}),tblWarningsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblWarningsDataTable = CType(MyBase.Clone,tblWarningsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblWarningsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnidxWarning = MyBase.Columns("idxWarning")
            Me.columnPtrAccessUser = MyBase.Columns("PtrAccessUser")
            Me.columnEnableTrans = MyBase.Columns("EnableTrans")
            Me.columnEnableDaily = MyBase.Columns("EnableDaily")
            Me.columnEnableWeekly = MyBase.Columns("EnableWeekly")
            Me.columnEnableRunning = MyBase.Columns("EnableRunning")
            Me.columnEnableReg = MyBase.Columns("EnableReg")
            Me.columnEnableOT1 = MyBase.Columns("EnableOT1")
            Me.columnEnableOT2 = MyBase.Columns("EnableOT2")
            Me.columnEnableOT3 = MyBase.Columns("EnableOT3")
            Me.columnValueTrans = MyBase.Columns("ValueTrans")
            Me.columnValueDaily = MyBase.Columns("ValueDaily")
            Me.columnValueWeekly = MyBase.Columns("ValueWeekly")
            Me.columnValueRunning = MyBase.Columns("ValueRunning")
            Me.columnValueRegular = MyBase.Columns("ValueRegular")
            Me.columnValueOT1 = MyBase.Columns("ValueOT1")
            Me.columnValueOT2 = MyBase.Columns("ValueOT2")
            Me.columnValueOT3 = MyBase.Columns("ValueOT3")
            Me.columnColorTrans = MyBase.Columns("ColorTrans")
            Me.columnColorDaily = MyBase.Columns("ColorDaily")
            Me.columnColorWeekly = MyBase.Columns("ColorWeekly")
            Me.columnColorRunning = MyBase.Columns("ColorRunning")
            Me.columnColorRegular = MyBase.Columns("ColorRegular")
            Me.columnColorOT1 = MyBase.Columns("ColorOT1")
            Me.columnColorOT2 = MyBase.Columns("ColorOT2")
            Me.columnColorOT3 = MyBase.Columns("ColorOT3")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnidxWarning = New Global.System.Data.DataColumn("idxWarning", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidxWarning)
            Me.columnPtrAccessUser = New Global.System.Data.DataColumn("PtrAccessUser", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPtrAccessUser)
            Me.columnEnableTrans = New Global.System.Data.DataColumn("EnableTrans", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableTrans)
            Me.columnEnableDaily = New Global.System.Data.DataColumn("EnableDaily", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableDaily)
            Me.columnEnableWeekly = New Global.System.Data.DataColumn("EnableWeekly", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableWeekly)
            Me.columnEnableRunning = New Global.System.Data.DataColumn("EnableRunning", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableRunning)
            Me.columnEnableReg = New Global.System.Data.DataColumn("EnableReg", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableReg)
            Me.columnEnableOT1 = New Global.System.Data.DataColumn("EnableOT1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableOT1)
            Me.columnEnableOT2 = New Global.System.Data.DataColumn("EnableOT2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableOT2)
            Me.columnEnableOT3 = New Global.System.Data.DataColumn("EnableOT3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableOT3)
            Me.columnValueTrans = New Global.System.Data.DataColumn("ValueTrans", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueTrans)
            Me.columnValueDaily = New Global.System.Data.DataColumn("ValueDaily", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueDaily)
            Me.columnValueWeekly = New Global.System.Data.DataColumn("ValueWeekly", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueWeekly)
            Me.columnValueRunning = New Global.System.Data.DataColumn("ValueRunning", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueRunning)
            Me.columnValueRegular = New Global.System.Data.DataColumn("ValueRegular", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueRegular)
            Me.columnValueOT1 = New Global.System.Data.DataColumn("ValueOT1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueOT1)
            Me.columnValueOT2 = New Global.System.Data.DataColumn("ValueOT2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueOT2)
            Me.columnValueOT3 = New Global.System.Data.DataColumn("ValueOT3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueOT3)
            Me.columnColorTrans = New Global.System.Data.DataColumn("ColorTrans", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorTrans)
            Me.columnColorDaily = New Global.System.Data.DataColumn("ColorDaily", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorDaily)
            Me.columnColorWeekly = New Global.System.Data.DataColumn("ColorWeekly", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorWeekly)
            Me.columnColorRunning = New Global.System.Data.DataColumn("ColorRunning", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorRunning)
            Me.columnColorRegular = New Global.System.Data.DataColumn("ColorRegular", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorRegular)
            Me.columnColorOT1 = New Global.System.Data.DataColumn("ColorOT1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorOT1)
            Me.columnColorOT2 = New Global.System.Data.DataColumn("ColorOT2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorOT2)
            Me.columnColorOT3 = New Global.System.Data.DataColumn("ColorOT3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorOT3)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidxWarning}, true))
            Me.columnidxWarning.AllowDBNull = false
            Me.columnidxWarning.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblWarningsRow() As tblWarningsRow
            Return CType(Me.NewRow,tblWarningsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblWarningsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblWarningsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblWarningsRowChanged(Me, New tblWarningsRowChangeEvent(CType(e.Row,tblWarningsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblWarningsRowChanging(Me, New tblWarningsRowChangeEvent(CType(e.Row,tblWarningsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblWarningsRowDeleted(Me, New tblWarningsRowChangeEvent(CType(e.Row,tblWarningsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblWarningsRowDeleting(Me, New tblWarningsRowChangeEvent(CType(e.Row,tblWarningsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblWarningsRow(ByVal row As tblWarningsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DSTransaction = New DSTransaction()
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
            attribute2.FixedValue = "tblWarningsDataTable"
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
        
        Private columnTrans3 As Global.System.Data.DataColumn
        
        Private columnTrans4 As Global.System.Data.DataColumn
        
        Private columnIn1Time As Global.System.Data.DataColumn
        
        Private columnOut1Time As Global.System.Data.DataColumn
        
        Private columnIn2Time As Global.System.Data.DataColumn
        
        Private columnOut2Time As Global.System.Data.DataColumn
        
        Private columnIn3Time As Global.System.Data.DataColumn
        
        Private columnOut3Time As Global.System.Data.DataColumn
        
        Private columnIn4Time As Global.System.Data.DataColumn
        
        Private columnOut4Time As Global.System.Data.DataColumn
        
        Private columnAbsent As Global.System.Data.DataColumn
        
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
        
    End Class
    
End Class
