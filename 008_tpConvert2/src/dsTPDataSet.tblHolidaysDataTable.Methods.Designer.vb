Option Strict Off
Option Explicit On

Partial Public Class dsTPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblHolidaysDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblHolidaysRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblHolidaysRow(ByVal idxHoliday As Double, ByVal NameHoliday As String, ByVal ScheduleHours As Boolean, ByVal Birthday As Boolean, ByVal Date1 As Date, ByVal Date2 As Date, ByVal Date3 As Date, ByVal Date4 As Date, ByVal Date5 As Date, ByVal Date6 As Date, ByVal Date7 As Date, ByVal Date8 As Date, ByVal Date9 As Date, ByVal Date10 As Date, ByVal Date11 As Date, ByVal Date12 As Date, ByVal Date13 As Date, ByVal Date14 As Date, ByVal Date15 As Date, ByVal Date16 As Date, ByVal Date17 As Date, ByVal Date18 As Date, ByVal Date19 As Date, ByVal Date20 As Date, ByVal Date1Hours As Double, ByVal Date2Hours As Double, ByVal Date3Hours As Double, ByVal Date4Hours As Double, ByVal Date5Hours As Double, ByVal Date6Hours As Double, ByVal Date7Hours As Double, ByVal Date8Hours As Double, ByVal Date9Hours As Double, ByVal Date10Hours As Double, ByVal Date11Hours As Double, ByVal Date12Hours As Double, ByVal Date13Hours As Double, ByVal Date14Hours As Double, ByVal Date15Hours As Double, ByVal Date16Hours As Double, ByVal Date17Hours As Double, ByVal Date18Hours As Double, ByVal Date19Hours As Double, ByVal Date20Hours As Double, ByVal BirthdayHours As Double, ByVal SortPriority As Integer) As tblHolidaysRow
            Dim rowtblHolidaysRow As tblHolidaysRow = CType(Me.NewRow,tblHolidaysRow)
            Dim columnValuesArray() As Object = New Object() {idxHoliday, NameHoliday, ScheduleHours, Birthday, Date1, Date2, Date3, Date4, Date5, Date6, Date7, Date8, Date9, Date10, Date11, Date12, Date13, Date14, Date15, Date16, Date17, Date18, Date19, Date20, Date1Hours, Date2Hours, Date3Hours, Date4Hours, Date5Hours, Date6Hours, Date7Hours, Date8Hours, Date9Hours, Date10Hours, Date11Hours, Date12Hours, Date13Hours, Date14Hours, Date15Hours, Date16Hours, Date17Hours, Date18Hours, Date19Hours, Date20Hours, BirthdayHours, SortPriority}
            rowtblHolidaysRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblHolidaysRow)
            Return rowtblHolidaysRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidxHoliday(ByVal idxHoliday As Double) As tblHolidaysRow
            Return CType(Me.Rows.Find(New Object() {idxHoliday}),tblHolidaysRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblHolidaysDataTable = CType(MyBase.Clone,tblHolidaysDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblHolidaysDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            Me.columnDate1Hours = New Global.System.Data.DataColumn("Date1Hours", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate1Hours)
            Me.columnDate2Hours = New Global.System.Data.DataColumn("Date2Hours", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate2Hours)
            Me.columnDate3Hours = New Global.System.Data.DataColumn("Date3Hours", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate3Hours)
            Me.columnDate4Hours = New Global.System.Data.DataColumn("Date4Hours", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate4Hours)
            Me.columnDate5Hours = New Global.System.Data.DataColumn("Date5Hours", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate5Hours)
            Me.columnDate6Hours = New Global.System.Data.DataColumn("Date6Hours", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate6Hours)
            Me.columnDate7Hours = New Global.System.Data.DataColumn("Date7Hours", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate7Hours)
            Me.columnDate8Hours = New Global.System.Data.DataColumn("Date8Hours", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate8Hours)
            Me.columnDate9Hours = New Global.System.Data.DataColumn("Date9Hours", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate9Hours)
            Me.columnDate10Hours = New Global.System.Data.DataColumn("Date10Hours", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate10Hours)
            Me.columnDate11Hours = New Global.System.Data.DataColumn("Date11Hours", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate11Hours)
            Me.columnDate12Hours = New Global.System.Data.DataColumn("Date12Hours", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate12Hours)
            Me.columnDate13Hours = New Global.System.Data.DataColumn("Date13Hours", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate13Hours)
            Me.columnDate14Hours = New Global.System.Data.DataColumn("Date14Hours", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate14Hours)
            Me.columnDate15Hours = New Global.System.Data.DataColumn("Date15Hours", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate15Hours)
            Me.columnDate16Hours = New Global.System.Data.DataColumn("Date16Hours", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate16Hours)
            Me.columnDate17Hours = New Global.System.Data.DataColumn("Date17Hours", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate17Hours)
            Me.columnDate18Hours = New Global.System.Data.DataColumn("Date18Hours", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate18Hours)
            Me.columnDate19Hours = New Global.System.Data.DataColumn("Date19Hours", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate19Hours)
            Me.columnDate20Hours = New Global.System.Data.DataColumn("Date20Hours", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate20Hours)
            Me.columnBirthdayHours = New Global.System.Data.DataColumn("BirthdayHours", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthdayHours)
            Me.columnSortPriority = New Global.System.Data.DataColumn("SortPriority", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortPriority)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidxHoliday}, true))
            Me.columnidxHoliday.AllowDBNull = false
            Me.columnidxHoliday.Unique = true
            Me.columnNameHoliday.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblHolidaysRow() As tblHolidaysRow
            Return CType(Me.NewRow,tblHolidaysRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblHolidaysRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblHolidaysRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblHolidaysRowChangedEvent) Is Nothing) Then
                RaiseEvent tblHolidaysRowChanged(Me, New tblHolidaysRowChangeEvent(CType(e.Row,tblHolidaysRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblHolidaysRowChangingEvent) Is Nothing) Then
                RaiseEvent tblHolidaysRowChanging(Me, New tblHolidaysRowChangeEvent(CType(e.Row,tblHolidaysRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblHolidaysRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblHolidaysRowDeleted(Me, New tblHolidaysRowChangeEvent(CType(e.Row,tblHolidaysRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblHolidaysRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblHolidaysRowDeleting(Me, New tblHolidaysRowChangeEvent(CType(e.Row,tblHolidaysRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblHolidaysRow(ByVal row As tblHolidaysRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsTPDataSet = New dsTPDataSet()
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
            attribute2.FixedValue = "tblHolidaysDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblLocationDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblLocationRow)
        
        Private columnidxLocation As Global.System.Data.DataColumn
        
        Private columnNameLocation As Global.System.Data.DataColumn
        
        Private columnSortPriority As Global.System.Data.DataColumn
        
        Private columnDeleted As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblLocation"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idxLocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidxLocation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameLocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameLocation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SortPriorityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSortPriority
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DeletedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeleted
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblLocationRow
            Get
                Return CType(Me.Rows(index),tblLocationRow)
            End Get
        End Property
        
        Public Event tblLocationRowChanging As tblLocationRowChangeEventHandler
        
        Public Event tblLocationRowChanged As tblLocationRowChangeEventHandler
        
        Public Event tblLocationRowDeleting As tblLocationRowChangeEventHandler
        
        Public Event tblLocationRowDeleted As tblLocationRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblLocationRow(ByVal row As tblLocationRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblLocationRow(ByVal idxLocation As Double, ByVal NameLocation As String, ByVal SortPriority As Integer, ByVal Deleted As Boolean) As tblLocationRow
            Dim rowtblLocationRow As tblLocationRow = CType(Me.NewRow,tblLocationRow)
            Dim columnValuesArray() As Object = New Object() {idxLocation, NameLocation, SortPriority, Deleted}
            rowtblLocationRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblLocationRow)
            Return rowtblLocationRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidxLocation(ByVal idxLocation As Double) As tblLocationRow
            Return CType(Me.Rows.Find(New Object() {idxLocation}),tblLocationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblLocationDataTable = CType(MyBase.Clone,tblLocationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblLocationDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidxLocation = MyBase.Columns("idxLocation")
            Me.columnNameLocation = MyBase.Columns("NameLocation")
            Me.columnSortPriority = MyBase.Columns("SortPriority")
            Me.columnDeleted = MyBase.Columns("Deleted")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidxLocation = New Global.System.Data.DataColumn("idxLocation", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidxLocation)
            Me.columnNameLocation = New Global.System.Data.DataColumn("NameLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameLocation)
            Me.columnSortPriority = New Global.System.Data.DataColumn("SortPriority", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortPriority)
            Me.columnDeleted = New Global.System.Data.DataColumn("Deleted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeleted)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidxLocation}, true))
            Me.columnidxLocation.AllowDBNull = false
            Me.columnidxLocation.Unique = true
            Me.columnNameLocation.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblLocationRow() As tblLocationRow
            Return CType(Me.NewRow,tblLocationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblLocationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblLocationRow)
        End Function
        
    End Class
    
End Class
