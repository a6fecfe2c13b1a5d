Option Strict Off
Option Explicit On

Partial Public Class DSReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblSystemDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblSystemRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnidxSystem = New Global.System.Data.DataColumn("idxSystem", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidxSystem)
            Me.columnDBVersion = New Global.System.Data.DataColumn("DBVersion", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDBVersion)
            Me.columnJob1Enable = New Global.System.Data.DataColumn("Job1Enable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJob1Enable)
            Me.columnUserDefined1Enable = New Global.System.Data.DataColumn("UserDefined1Enable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserDefined1Enable)
            Me.columnData1PromptText = New Global.System.Data.DataColumn("Data1PromptText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnData1PromptText)
            Me.columnData1PromptLength = New Global.System.Data.DataColumn("Data1PromptLength", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnData1PromptLength)
            Me.columnUserIDLength = New Global.System.Data.DataColumn("UserIDLength", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserIDLength)
            Me.columnTimeBeforeAutoLunch = New Global.System.Data.DataColumn("TimeBeforeAutoLunch", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeBeforeAutoLunch)
            Me.columnStartDatePeriod = New Global.System.Data.DataColumn("StartDatePeriod", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDatePeriod)
            Me.columnEndDatePeriod = New Global.System.Data.DataColumn("EndDatePeriod", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndDatePeriod)
            Me.columnInBuffer = New Global.System.Data.DataColumn("InBuffer", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInBuffer)
            Me.columnOutBuffer = New Global.System.Data.DataColumn("OutBuffer", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutBuffer)
            Me.columnSerialNumber = New Global.System.Data.DataColumn("SerialNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerialNumber)
            Me.columnRegistrationDate = New Global.System.Data.DataColumn("RegistrationDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistrationDate)
            Me.columnFirstName = New Global.System.Data.DataColumn("FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstName)
            Me.columnLastName = New Global.System.Data.DataColumn("LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastName)
            Me.columnCompany = New Global.System.Data.DataColumn("Company", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompany)
            Me.columnAddress1 = New Global.System.Data.DataColumn("Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress1)
            Me.columnAddress2 = New Global.System.Data.DataColumn("Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress2)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnPostalCode = New Global.System.Data.DataColumn("PostalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostalCode)
            Me.columnCountry = New Global.System.Data.DataColumn("Country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountry)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnPhone = New Global.System.Data.DataColumn("Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone)
            Me.columnLastHolidayInsertion = New Global.System.Data.DataColumn("LastHolidayInsertion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastHolidayInsertion)
            Me.columnAMPM = New Global.System.Data.DataColumn("AMPM", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAMPM)
            Me.columnExtractedTimePeriod = New Global.System.Data.DataColumn("ExtractedTimePeriod", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtractedTimePeriod)
            Me.columnNeedsToBeCalculated = New Global.System.Data.DataColumn("NeedsToBeCalculated", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNeedsToBeCalculated)
            Me.columnSupportRegistration = New Global.System.Data.DataColumn("SupportRegistration", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupportRegistration)
            Me.columnSuppressVetroWizard = New Global.System.Data.DataColumn("SuppressVetroWizard", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuppressVetroWizard)
            Me.columnSuppressSalaryInsert = New Global.System.Data.DataColumn("SuppressSalaryInsert", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuppressSalaryInsert)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidxSystem}, true))
            Me.columnidxSystem.AllowDBNull = false
            Me.columnidxSystem.Unique = true
            Me.columnData1PromptText.MaxLength = 35
            Me.columnSerialNumber.MaxLength = 21
            Me.columnFirstName.MaxLength = 30
            Me.columnLastName.MaxLength = 30
            Me.columnCompany.MaxLength = 50
            Me.columnAddress1.MaxLength = 50
            Me.columnAddress2.MaxLength = 50
            Me.columnCity.MaxLength = 50
            Me.columnState.MaxLength = 30
            Me.columnPostalCode.MaxLength = 20
            Me.columnCountry.MaxLength = 50
            Me.columnEmail.MaxLength = 50
            Me.columnPhone.MaxLength = 25
            Me.columnSupportRegistration.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblSystemRow() As tblSystemRow
            Return CType(Me.NewRow,tblSystemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblSystemRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblSystemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblSystemRowChangedEvent) Is Nothing) Then
                RaiseEvent tblSystemRowChanged(Me, New tblSystemRowChangeEvent(CType(e.Row,tblSystemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblSystemRowChangingEvent) Is Nothing) Then
                RaiseEvent tblSystemRowChanging(Me, New tblSystemRowChangeEvent(CType(e.Row,tblSystemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblSystemRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblSystemRowDeleted(Me, New tblSystemRowChangeEvent(CType(e.Row,tblSystemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblSystemRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblSystemRowDeleting(Me, New tblSystemRowChangeEvent(CType(e.Row,tblSystemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblSystemRow(ByVal row As tblSystemRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As FenlaLor.DSReports = New FenlaLor.DSReports()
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
            attribute2.FixedValue = "tblSystemDataTable"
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
    Partial Public Class tblTransactions1DataTable
        Inherits Global.System.Data.TypedTableBase(Of tblTransactions1Row)
        
        Private columnidxTransaction As Global.System.Data.DataColumn
        
        Private columnptrProfile As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnTransDate As Global.System.Data.DataColumn
        
        Private columnCalcAsTransDate As Global.System.Data.DataColumn
        
        Private columnOnTimeStatus As Global.System.Data.DataColumn
        
        Private columnOnTimeAmount As Global.System.Data.DataColumn
        
        Private columnSnapped As Global.System.Data.DataColumn
        
        Private columnTransType As Global.System.Data.DataColumn
        
        Private columnAutoLunchValue As Global.System.Data.DataColumn
        
        Private columnptrDepartment As Global.System.Data.DataColumn
        
        Private columnptrShift As Global.System.Data.DataColumn
        
        Private columnptrLocation As Global.System.Data.DataColumn
        
        Private columnptrCompany As Global.System.Data.DataColumn
        
        Private columnTransTotal As Global.System.Data.DataColumn
        
        Private columnOutTransTotal As Global.System.Data.DataColumn
        
        Private columnDailyTotal As Global.System.Data.DataColumn
        
        Private columnWeekTotal As Global.System.Data.DataColumn
        
        Private columnRunningTotal As Global.System.Data.DataColumn
        
        Private columnDeleted As Global.System.Data.DataColumn
        
        Private columnModified As Global.System.Data.DataColumn
        
        Private columnInserted As Global.System.Data.DataColumn
        
        Private columnptrAccessUser As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Private columnStationName As Global.System.Data.DataColumn
        
        Private columnptrJob1 As Global.System.Data.DataColumn
        
        Private columninptrPrevTrans As Global.System.Data.DataColumn
        
        Private columninptrModified As Global.System.Data.DataColumn
        
        Private columnDollarAmount As Global.System.Data.DataColumn
        
        Private columnNotCurrent As Global.System.Data.DataColumn
        
        Private columnTimeAmount As Global.System.Data.DataColumn
        
        Private columnModifiedDate As Global.System.Data.DataColumn
        
        Private columnLeaveUnSnapped As Global.System.Data.DataColumn
        
        Private columnRegularTotal As Global.System.Data.DataColumn
        
        Private columnOT1Total As Global.System.Data.DataColumn
        
        Private columnOT2Total As Global.System.Data.DataColumn
        
        Private columnOT3Total As Global.System.Data.DataColumn
        
        Private columnRegularTime As Global.System.Data.DataColumn
        
        Private columnOT1 As Global.System.Data.DataColumn
        
        Private columnOT2 As Global.System.Data.DataColumn
        
        Private columnOT3 As Global.System.Data.DataColumn
        
        Private columnIgnore As Global.System.Data.DataColumn
        
        Private columnApproved As Global.System.Data.DataColumn
        
        Private columnApprovedBy As Global.System.Data.DataColumn
        
        Private columnSuppressLunch As Global.System.Data.DataColumn
        
        Private columnPR4Total As Global.System.Data.DataColumn
        
        Private columnPR5Total As Global.System.Data.DataColumn
        
        Private columnPR6Total As Global.System.Data.DataColumn
        
        Private columnPR4 As Global.System.Data.DataColumn
        
        Private columnPR5 As Global.System.Data.DataColumn
        
        Private columnPR6 As Global.System.Data.DataColumn
        
        Private columnNameLong As Global.System.Data.DataColumn
        
        Private columnNameDisplay As Global.System.Data.DataColumn
        
        Private columnNameCompany As Global.System.Data.DataColumn
        
        Private columnNameLocation As Global.System.Data.DataColumn
        
        Private columnNameDepartment As Global.System.Data.DataColumn
        
        Private columnNameShift As Global.System.Data.DataColumn
        
        Private columnCalcAsOUT As Global.System.Data.DataColumn
        
        Private columnStatusOUT As Global.System.Data.DataColumn
        
        Private columnTransTypeOUT As Global.System.Data.DataColumn
        
        Private columnTransTotalOUT As Global.System.Data.DataColumn
        
        Private columnTransDateOUT As Global.System.Data.DataColumn
        
        Private columnStationNameOUT As Global.System.Data.DataColumn
        
        Private columnOnTimeAmountOUT As Global.System.Data.DataColumn
        
        Private columnOutTransTotalOUT As Global.System.Data.DataColumn
        
        Private columnUserID As Global.System.Data.DataColumn
        
        Private columniButton As Global.System.Data.DataColumn
        
        Private columnActive As Global.System.Data.DataColumn
        
        Private columnIDEnable As Global.System.Data.DataColumn
        
        Private columnAutoLunch As Global.System.Data.DataColumn
        
        Private columnSnapToEnable As Global.System.Data.DataColumn
        
        Private columnOnTimeEnable As Global.System.Data.DataColumn
        
        Private columnAltID As Global.System.Data.DataColumn
        
        Private columnPayRate As Global.System.Data.DataColumn
        
        Private columnAutoLunchTime As Global.System.Data.DataColumn
        
        Private columnTitle As Global.System.Data.DataColumn
        
        Private columnRate1Multiplier As Global.System.Data.DataColumn
        
        Private columnRate2Multiplier As Global.System.Data.DataColumn
        
        Private columnRate3Multiplier As Global.System.Data.DataColumn
        
        Private columnNamePayType As Global.System.Data.DataColumn
        
        Private columnHourly As Global.System.Data.DataColumn
        
        Private columnSalaryFixed As Global.System.Data.DataColumn
        
        Private columnLoginName As Global.System.Data.DataColumn
        
        Private columnApprovedBy1 As Global.System.Data.DataColumn
        
        Private columnPayRate6 As Global.System.Data.DataColumn
        
        Private columnPayRate5 As Global.System.Data.DataColumn
        
        Private columnPayRate4 As Global.System.Data.DataColumn
        
        Private columnPayRate3 As Global.System.Data.DataColumn
        
        Private columnPayRate2 As Global.System.Data.DataColumn
        
        Private columnPayRate1 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblTransactions1"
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
        Public ReadOnly Property idxTransactionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidxTransaction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ptrProfileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnptrProfile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TransDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CalcAsTransDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalcAsTransDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OnTimeStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOnTimeStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OnTimeAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOnTimeAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SnappedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSnapped
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TransTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AutoLunchValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoLunchValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ptrDepartmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnptrDepartment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ptrShiftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnptrShift
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ptrLocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnptrLocation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ptrCompanyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnptrCompany
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TransTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OutTransTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutTransTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DailyTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDailyTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WeekTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeekTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RunningTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRunningTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DeletedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeleted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ModifiedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModified
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InsertedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInserted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ptrAccessUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnptrAccessUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StationNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStationName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ptrJob1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnptrJob1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property inptrPrevTransColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninptrPrevTrans
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property inptrModifiedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninptrModified
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DollarAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDollarAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NotCurrentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotCurrent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TimeAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ModifiedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModifiedDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LeaveUnSnappedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeaveUnSnapped
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RegularTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegularTotal
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblTransactions1RowChanging As tblTransactions1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblTransactions1RowChanged As tblTransactions1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblTransactions1RowDeleting As tblTransactions1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblTransactions1RowDeleted As tblTransactions1RowChangeEventHandler
        
    End Class
    
End Class
