Partial Public Class DSSetup
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblSystemDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblSystemRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AllowMultipleAutoLunchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowMultipleAutoLunch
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblSystemRow
            Get
                Return CType(Me.Rows(index),tblSystemRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblSystemRowChanging As tblSystemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblSystemRowChanged As tblSystemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblSystemRowDeleting As tblSystemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblSystemRowDeleted As tblSystemRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblSystemRow(ByVal row As tblSystemRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblSystemRow(ByVal idxSystem As Double, ByVal DBVersion As Double, ByVal Job1Enable As Boolean, ByVal UserDefined1Enable As Boolean, ByVal Data1PromptText As String, ByVal Data1PromptLength As Short, ByVal UserIDLength As Short, ByVal TimeBeforeAutoLunch As Integer, ByVal StartDatePeriod As Date, ByVal EndDatePeriod As Date, ByVal InBuffer As Short, ByVal OutBuffer As Short, ByVal SerialNumber As String, ByVal RegistrationDate As Date, ByVal FirstName As String, ByVal LastName As String, ByVal Company As String, ByVal Address1 As String, ByVal Address2 As String, ByVal City As String, ByVal State As String, ByVal PostalCode As String, ByVal Country As String, ByVal Email As String, ByVal Phone As String, ByVal LastHolidayInsertion As Date, ByVal AMPM As Boolean, ByVal ExtractedTimePeriod As Boolean, ByVal NeedsToBeCalculated As Boolean, ByVal SupportRegistration As String, ByVal SuppressVetroWizard As Boolean, ByVal SuppressSalaryInsert As Boolean, ByVal AllowMultipleAutoLunch As Boolean) As tblSystemRow
            Dim rowtblSystemRow As tblSystemRow = CType(Me.NewRow,tblSystemRow)
            Dim columnValuesArray() As Object = New Object() {idxSystem, DBVersion, Job1Enable, UserDefined1Enable, Data1PromptText, Data1PromptLength, UserIDLength, TimeBeforeAutoLunch, StartDatePeriod, EndDatePeriod, InBuffer, OutBuffer, SerialNumber, RegistrationDate, FirstName, LastName, Company, Address1, Address2, City, State, PostalCode, Country, Email, Phone, LastHolidayInsertion, AMPM, ExtractedTimePeriod, NeedsToBeCalculated, SupportRegistration, SuppressVetroWizard, SuppressSalaryInsert, AllowMultipleAutoLunch}
            rowtblSystemRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblSystemRow)
            Return rowtblSystemRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByidxSystem(ByVal idxSystem As Double) As tblSystemRow
            Return CType(Me.Rows.Find(New Object() {idxSystem}),tblSystemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblSystemDataTable = CType(MyBase.Clone,tblSystemDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblSystemDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnidxSystem = MyBase.Columns("idxSystem")
            Me.columnDBVersion = MyBase.Columns("DBVersion")
            Me.columnJob1Enable = MyBase.Columns("Job1Enable")
            Me.columnUserDefined1Enable = MyBase.Columns("UserDefined1Enable")
            Me.columnData1PromptText = MyBase.Columns("Data1PromptText")
            Me.columnData1PromptLength = MyBase.Columns("Data1PromptLength")
            Me.columnUserIDLength = MyBase.Columns("UserIDLength")
            Me.columnTimeBeforeAutoLunch = MyBase.Columns("TimeBeforeAutoLunch")
            Me.columnStartDatePeriod = MyBase.Columns("StartDatePeriod")
            Me.columnEndDatePeriod = MyBase.Columns("EndDatePeriod")
            Me.columnInBuffer = MyBase.Columns("InBuffer")
            Me.columnOutBuffer = MyBase.Columns("OutBuffer")
            Me.columnSerialNumber = MyBase.Columns("SerialNumber")
            Me.columnRegistrationDate = MyBase.Columns("RegistrationDate")
            Me.columnFirstName = MyBase.Columns("FirstName")
            Me.columnLastName = MyBase.Columns("LastName")
            Me.columnCompany = MyBase.Columns("Company")
            Me.columnAddress1 = MyBase.Columns("Address1")
            Me.columnAddress2 = MyBase.Columns("Address2")
            Me.columnCity = MyBase.Columns("City")
            Me.columnState = MyBase.Columns("State")
            Me.columnPostalCode = MyBase.Columns("PostalCode")
            Me.columnCountry = MyBase.Columns("Country")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnPhone = MyBase.Columns("Phone")
            Me.columnLastHolidayInsertion = MyBase.Columns("LastHolidayInsertion")
            Me.columnAMPM = MyBase.Columns("AMPM")
            Me.columnExtractedTimePeriod = MyBase.Columns("ExtractedTimePeriod")
            Me.columnNeedsToBeCalculated = MyBase.Columns("NeedsToBeCalculated")
            Me.columnSupportRegistration = MyBase.Columns("SupportRegistration")
            Me.columnSuppressVetroWizard = MyBase.Columns("SuppressVetroWizard")
            Me.columnSuppressSalaryInsert = MyBase.Columns("SuppressSalaryInsert")
            Me.columnAllowMultipleAutoLunch = MyBase.Columns("AllowMultipleAutoLunch")
        End Sub
        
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
            Me.columnAllowMultipleAutoLunch = New Global.System.Data.DataColumn("AllowMultipleAutoLunch", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowMultipleAutoLunch)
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
    Partial Public Class tblHolidaysDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblHolidaysRow)
        
        Private columnidxHoliday As Global.System.Data.DataColumn
        
        Private columnNameHoliday As Global.System.Data.DataColumn
        
        Private columnScheduleHours As Global.System.Data.DataColumn
        
        Private columnBirthday As Global.System.Data.DataColumn
        
        Private columnDate1 As Global.System.Data.DataColumn
        
        Private columnDate2 As Global.System.Data.DataColumn
        
        Private columnDate3 As Global.System.Data.DataColumn
        
        Private columnDate4 As Global.System.Data.DataColumn
        
        Private columnDate5 As Global.System.Data.DataColumn
        
        Private columnDate6 As Global.System.Data.DataColumn
        
        Private columnDate7 As Global.System.Data.DataColumn
        
        Private columnDate8 As Global.System.Data.DataColumn
        
        Private columnDate9 As Global.System.Data.DataColumn
        
        Private columnDate10 As Global.System.Data.DataColumn
        
        Private columnDate11 As Global.System.Data.DataColumn
        
        Private columnDate12 As Global.System.Data.DataColumn
        
        Private columnDate13 As Global.System.Data.DataColumn
        
        Private columnDate14 As Global.System.Data.DataColumn
        
        Private columnDate15 As Global.System.Data.DataColumn
        
        Private columnDate16 As Global.System.Data.DataColumn
        
        Private columnDate17 As Global.System.Data.DataColumn
        
        Private columnDate18 As Global.System.Data.DataColumn
        
        Private columnDate19 As Global.System.Data.DataColumn
        
        Private columnDate20 As Global.System.Data.DataColumn
        
        Private columnDate1Hours As Global.System.Data.DataColumn
        
        Private columnDate2Hours As Global.System.Data.DataColumn
        
        Private columnDate3Hours As Global.System.Data.DataColumn
        
        Private columnDate4Hours As Global.System.Data.DataColumn
        
        Private columnDate5Hours As Global.System.Data.DataColumn
        
        Private columnDate6Hours As Global.System.Data.DataColumn
        
        Private columnDate7Hours As Global.System.Data.DataColumn
        
        Private columnDate8Hours As Global.System.Data.DataColumn
        
        Private columnDate9Hours As Global.System.Data.DataColumn
        
        Private columnDate10Hours As Global.System.Data.DataColumn
        
        Private columnDate11Hours As Global.System.Data.DataColumn
        
        Private columnDate12Hours As Global.System.Data.DataColumn
        
        Private columnDate13Hours As Global.System.Data.DataColumn
        
        Private columnDate14Hours As Global.System.Data.DataColumn
        
        Private columnDate15Hours As Global.System.Data.DataColumn
        
        Private columnDate16Hours As Global.System.Data.DataColumn
        
        Private columnDate17Hours As Global.System.Data.DataColumn
        
        Private columnDate18Hours As Global.System.Data.DataColumn
        
        Private columnDate19Hours As Global.System.Data.DataColumn
        
        Private columnDate20Hours As Global.System.Data.DataColumn
        
        Private columnBirthdayHours As Global.System.Data.DataColumn
        
        Private columnSortPriority As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblHolidays"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idxHolidayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidxHoliday
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NameHolidayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameHoliday
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ScheduleHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScheduleHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BirthdayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBirthday
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Date1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Date2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Date3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Date4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Date5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate5
            End Get
        End Property
        
    End Class
    
End Class
