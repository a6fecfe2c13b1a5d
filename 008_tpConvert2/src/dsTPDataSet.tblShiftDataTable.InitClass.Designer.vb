Partial Public Class dsTPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblShiftDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblShiftRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidxShift = New Global.System.Data.DataColumn("idxShift", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidxShift)
            Me.columnptrCustomShift = New Global.System.Data.DataColumn("ptrCustomShift", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptrCustomShift)
            Me.columnNameShift = New Global.System.Data.DataColumn("NameShift", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameShift)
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
            Me.columnDayBoundary = New Global.System.Data.DataColumn("DayBoundary", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDayBoundary)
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
            Me.columnEnableLunches = New Global.System.Data.DataColumn("EnableLunches", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableLunches)
            Me.columnEnableAuto = New Global.System.Data.DataColumn("EnableAuto", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableAuto)
            Me.columnAutoShiftLen = New Global.System.Data.DataColumn("AutoShiftLen", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoShiftLen)
            Me.columnAutoTimeTilLunch = New Global.System.Data.DataColumn("AutoTimeTilLunch", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoTimeTilLunch)
            Me.columnAutoLunchLen = New Global.System.Data.DataColumn("AutoLunchLen", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoLunchLen)
            Me.columnSortPriority = New Global.System.Data.DataColumn("SortPriority", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortPriority)
            Me.columnDeleted = New Global.System.Data.DataColumn("Deleted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeleted)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidxShift}, true))
            Me.columnidxShift.AllowDBNull = false
            Me.columnidxShift.Unique = true
            Me.columnNameShift.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblShiftRow() As tblShiftRow
            Return CType(Me.NewRow,tblShiftRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblShiftRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblShiftRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblShiftRowChanged(Me, New tblShiftRowChangeEvent(CType(e.Row,tblShiftRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblShiftRowChanging(Me, New tblShiftRowChangeEvent(CType(e.Row,tblShiftRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblShiftRowDeleted(Me, New tblShiftRowChangeEvent(CType(e.Row,tblShiftRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblShiftRowDeleting(Me, New tblShiftRowChangeEvent(CType(e.Row,tblShiftRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblShiftRow(ByVal row As tblShiftRow)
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
            attribute2.FixedValue = "tblShiftDataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblCompanyDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblCompanyRow)
        
        Private columnidxCompany As Global.System.Data.DataColumn
        
        Private columnNameCompany As Global.System.Data.DataColumn
        
        Private columnWeekDefinition As Global.System.Data.DataColumn
        
        Private columnDayFirst As Global.System.Data.DataColumn
        
        Private columnDayLast As Global.System.Data.DataColumn
        
        Private columnTimePeriod As Global.System.Data.DataColumn
        
        Private columnPhone As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnTaxID As Global.System.Data.DataColumn
        
        Private columnFedID As Global.System.Data.DataColumn
        
        Private columnStateID As Global.System.Data.DataColumn
        
        Private columnSICCode As Global.System.Data.DataColumn
        
        Private columnPayCycle As Global.System.Data.DataColumn
        
        Private columnInBuffer As Global.System.Data.DataColumn
        
        Private columnOutBuffer As Global.System.Data.DataColumn
        
        Private columnRoundingType As Global.System.Data.DataColumn
        
        Private columnRoundingMinutes As Global.System.Data.DataColumn
        
        Private columnAddress As Global.System.Data.DataColumn
        
        Private columnSortPriority As Global.System.Data.DataColumn
        
        Private columnDeleted As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblCompany"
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
        Public ReadOnly Property idxCompanyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidxCompany
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameCompanyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameCompany
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WeekDefinitionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeekDefinition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DayFirstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDayFirst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DayLastColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDayLast
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TimePeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimePeriod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaxIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FedIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFedID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StateIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStateID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SICCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSICCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PayCycleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayCycle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InBufferColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInBuffer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OutBufferColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutBuffer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RoundingTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoundingType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RoundingMinutesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoundingMinutes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblCompanyRow
            Get
                Return CType(Me.Rows(index),tblCompanyRow)
            End Get
        End Property
        
        Public Event tblCompanyRowChanging As tblCompanyRowChangeEventHandler
        
        Public Event tblCompanyRowChanged As tblCompanyRowChangeEventHandler
        
        Public Event tblCompanyRowDeleting As tblCompanyRowChangeEventHandler
        
    End Class
    
End Class
