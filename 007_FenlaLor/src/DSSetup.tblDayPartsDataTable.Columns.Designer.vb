Option Strict Off
Option Explicit On

Partial Public Class DSSetup
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblWarningsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblWarningsRow)
        
        Private columnidxWarning As Global.System.Data.DataColumn
        
        Private columnPtrAccessUser As Global.System.Data.DataColumn
        
        Private columnEnableTrans As Global.System.Data.DataColumn
        
        Private columnEnableDaily As Global.System.Data.DataColumn
        
        Private columnEnableWeekly As Global.System.Data.DataColumn
        
        Private columnEnableRunning As Global.System.Data.DataColumn
        
        Private columnEnableReg As Global.System.Data.DataColumn
        
        Private columnEnableOT1 As Global.System.Data.DataColumn
        
        Private columnEnableOT2 As Global.System.Data.DataColumn
        
        Private columnEnableOT3 As Global.System.Data.DataColumn
        
        Private columnValueTrans As Global.System.Data.DataColumn
        
        Private columnValueDaily As Global.System.Data.DataColumn
        
        Private columnValueWeekly As Global.System.Data.DataColumn
        
        Private columnValueRunning As Global.System.Data.DataColumn
        
        Private columnValueRegular As Global.System.Data.DataColumn
        
        Private columnValueOT1 As Global.System.Data.DataColumn
        
        Private columnValueOT2 As Global.System.Data.DataColumn
        
        Private columnValueOT3 As Global.System.Data.DataColumn
        
        Private columnColorTrans As Global.System.Data.DataColumn
        
        Private columnColorDaily As Global.System.Data.DataColumn
        
        Private columnColorWeekly As Global.System.Data.DataColumn
        
        Private columnColorRunning As Global.System.Data.DataColumn
        
        Private columnColorRegular As Global.System.Data.DataColumn
        
        Private columnColorOT1 As Global.System.Data.DataColumn
        
        Private columnColorOT2 As Global.System.Data.DataColumn
        
        Private columnColorOT3 As Global.System.Data.DataColumn
        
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
            If (Not (Me.tblWarningsRowChangedEvent) Is Nothing) Then
                RaiseEvent tblWarningsRowChanged(Me, New tblWarningsRowChangeEvent(CType(e.Row,tblWarningsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblWarningsRowChangingEvent) Is Nothing) Then
                RaiseEvent tblWarningsRowChanging(Me, New tblWarningsRowChangeEvent(CType(e.Row,tblWarningsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblWarningsRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblWarningsRowDeleted(Me, New tblWarningsRowChangeEvent(CType(e.Row,tblWarningsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblWarningsRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblWarningsRowDeleting(Me, New tblWarningsRowChangeEvent(CType(e.Row,tblWarningsRow), e.Action))
            End If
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
            Dim ds As DSSetup = New DSSetup()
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
    Partial Public Class tblDayPartsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblDayPartsRow)
        
        Private columnidxDayPart As Global.System.Data.DataColumn
        
        Private columnPayrateIndex As Global.System.Data.DataColumn
        
        Private columnPayrateName As Global.System.Data.DataColumn
        
        Private columnPayRateMult As Global.System.Data.DataColumn
        
        Private columnPayRateAddition As Global.System.Data.DataColumn
        
        Private columnEnable1Mon As Global.System.Data.DataColumn
        
        Private columnEnable1Tue As Global.System.Data.DataColumn
        
        Private columnEnable1Wed As Global.System.Data.DataColumn
        
        Private columnEnable1Thu As Global.System.Data.DataColumn
        
        Private columnEnable1Fri As Global.System.Data.DataColumn
        
        Private columnEnable1Sat As Global.System.Data.DataColumn
        
        Private columnEnable1Sun As Global.System.Data.DataColumn
        
        Private columnEnable1Hol As Global.System.Data.DataColumn
        
        Private columnStart1Mon As Global.System.Data.DataColumn
        
        Private columnStart1Tue As Global.System.Data.DataColumn
        
        Private columnStart1Wed As Global.System.Data.DataColumn
        
        Private columnStart1Thu As Global.System.Data.DataColumn
        
        Private columnStart1Fri As Global.System.Data.DataColumn
        
        Private columnStart1Sat As Global.System.Data.DataColumn
        
        Private columnStart1Sun As Global.System.Data.DataColumn
        
        Private columnStart1Hol As Global.System.Data.DataColumn
        
        Private columnEnd1Mon As Global.System.Data.DataColumn
        
        Private columnEnd1Tue As Global.System.Data.DataColumn
        
        Private columnEnd1Wed As Global.System.Data.DataColumn
        
        Private columnEnd1Thu As Global.System.Data.DataColumn
        
        Private columnEnd1Fri As Global.System.Data.DataColumn
        
        Private columnEnd1Sat As Global.System.Data.DataColumn
        
        Private columnEnd1Sun As Global.System.Data.DataColumn
        
        Private columnEnd1Hol As Global.System.Data.DataColumn
        
        Private columnEnable2Mon As Global.System.Data.DataColumn
        
        Private columnEnable2Tue As Global.System.Data.DataColumn
        
        Private columnEnable2Wed As Global.System.Data.DataColumn
        
        Private columnEnable2Thu As Global.System.Data.DataColumn
        
        Private columnEnable2Fri As Global.System.Data.DataColumn
        
        Private columnEnable2Sat As Global.System.Data.DataColumn
        
        Private columnEnable2Sun As Global.System.Data.DataColumn
        
        Private columnEnable2Hol As Global.System.Data.DataColumn
        
        Private columnStart2Mon As Global.System.Data.DataColumn
        
        Private columnStart2Tue As Global.System.Data.DataColumn
        
        Private columnStart2Wed As Global.System.Data.DataColumn
        
        Private columnStart2Thu As Global.System.Data.DataColumn
        
        Private columnStart2Fri As Global.System.Data.DataColumn
        
        Private columnStart2Sat As Global.System.Data.DataColumn
        
        Private columnStart2Sun As Global.System.Data.DataColumn
        
        Private columnStart2Hol As Global.System.Data.DataColumn
        
        Private columnEnd2Mon As Global.System.Data.DataColumn
        
        Private columnEnd2Tue As Global.System.Data.DataColumn
        
        Private columnEnd2Wed As Global.System.Data.DataColumn
        
        Private columnEnd2Thu As Global.System.Data.DataColumn
        
        Private columnEnd2Fri As Global.System.Data.DataColumn
        
        Private columnEnd2Sat As Global.System.Data.DataColumn
        
        Private columnEnd2Sun As Global.System.Data.DataColumn
        
        Private columnEnd2Hol As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblDayParts"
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
        Public ReadOnly Property idxDayPartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidxDayPart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayrateIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayrateIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayrateNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayrateName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayRateMultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayRateMult
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayRateAdditionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayRateAddition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Enable1MonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnable1Mon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Enable1TueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnable1Tue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Enable1WedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnable1Wed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Enable1ThuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnable1Thu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Enable1FriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnable1Fri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Enable1SatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnable1Sat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Enable1SunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnable1Sun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Enable1HolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnable1Hol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Start1MonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStart1Mon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Start1TueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStart1Tue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Start1WedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStart1Wed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Start1ThuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStart1Thu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Start1FriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStart1Fri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Start1SatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStart1Sat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Start1SunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStart1Sun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Start1HolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStart1Hol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property End1MonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnd1Mon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property End1TueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnd1Tue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property End1WedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnd1Wed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property End1ThuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnd1Thu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property End1FriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnd1Fri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property End1SatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnd1Sat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property End1SunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnd1Sun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property End1HolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnd1Hol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Enable2MonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnable2Mon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Enable2TueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnable2Tue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Enable2WedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnable2Wed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Enable2ThuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnable2Thu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Enable2FriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnable2Fri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Enable2SatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnable2Sat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Enable2SunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnable2Sun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Enable2HolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnable2Hol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Start2MonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStart2Mon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Start2TueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStart2Tue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Start2WedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStart2Wed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Start2ThuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStart2Thu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Start2FriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStart2Fri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Start2SatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStart2Sat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Start2SunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStart2Sun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Start2HolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStart2Hol
            End Get
        End Property
        
    End Class
    
End Class
