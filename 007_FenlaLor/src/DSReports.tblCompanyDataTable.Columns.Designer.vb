Partial Public Class DSReports
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DSReports"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DSReports.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblCompany = New tblCompanyDataTable()
        MyBase.Tables.Add(Me.tabletblCompany)
        Me.tabletblDepartment = New tblDepartmentDataTable()
        MyBase.Tables.Add(Me.tabletblDepartment)
        Me.tabletblHolidays = New tblHolidaysDataTable()
        MyBase.Tables.Add(Me.tabletblHolidays)
        Me.tabletblLocation = New tblLocationDataTable()
        MyBase.Tables.Add(Me.tabletblLocation)
        Me.tabletblOvertime = New tblOvertimeDataTable()
        MyBase.Tables.Add(Me.tabletblOvertime)
        Me.tabletblPayType = New tblPayTypeDataTable()
        MyBase.Tables.Add(Me.tabletblPayType)
        Me.tabletblPerson = New tblPersonDataTable()
        MyBase.Tables.Add(Me.tabletblPerson)
        Me.tabletblProfile = New tblProfileDataTable()
        MyBase.Tables.Add(Me.tabletblProfile)
        Me.tabletblShift = New tblShiftDataTable()
        MyBase.Tables.Add(Me.tabletblShift)
        Me.tabletblTotals = New tblTotalsDataTable()
        MyBase.Tables.Add(Me.tabletblTotals)
        Me.tabletblTransactions = New tblTransactionsDataTable()
        MyBase.Tables.Add(Me.tabletblTransactions)
        Me.tabletblTransactions3 = New tblTransactions3DataTable()
        MyBase.Tables.Add(Me.tabletblTransactions3)
        Me.tabletblSystem = New tblSystemDataTable()
        MyBase.Tables.Add(Me.tabletblSystem)
        Me.tabletblTransactions1 = New tblTransactions1DataTable()
        MyBase.Tables.Add(Me.tabletblTransactions1)
        Me.tabletblDaily = New tblDailyDataTable()
        MyBase.Tables.Add(Me.tabletblDaily)
        Me.tabletblWeekly = New tblWeeklyDataTable()
        MyBase.Tables.Add(Me.tabletblWeekly)
        Me.relationtblOvertimetblPayType = New Global.System.Data.DataRelation("tblOvertimetblPayType", New Global.System.Data.DataColumn() {Me.tabletblOvertime.idxOvertimeColumn}, New Global.System.Data.DataColumn() {Me.tabletblPayType.ptrOvertimeColumn}, False)
        Me.Relations.Add(Me.relationtblOvertimetblPayType)
        Me.relationtblCompanytblProfile = New Global.System.Data.DataRelation("tblCompanytblProfile", New Global.System.Data.DataColumn() {Me.tabletblCompany.idxCompanyColumn}, New Global.System.Data.DataColumn() {Me.tabletblProfile.ptrCompanyColumn}, False)
        Me.Relations.Add(Me.relationtblCompanytblProfile)
        Me.relationtblDepartmenttblProfile = New Global.System.Data.DataRelation("tblDepartmenttblProfile", New Global.System.Data.DataColumn() {Me.tabletblDepartment.idxDepartmentColumn}, New Global.System.Data.DataColumn() {Me.tabletblProfile.ptrDepartmentColumn}, False)
        Me.Relations.Add(Me.relationtblDepartmenttblProfile)
        Me.relationtblHolidaystblProfile = New Global.System.Data.DataRelation("tblHolidaystblProfile", New Global.System.Data.DataColumn() {Me.tabletblHolidays.idxHolidayColumn}, New Global.System.Data.DataColumn() {Me.tabletblProfile.ptrHolidayColumn}, False)
        Me.Relations.Add(Me.relationtblHolidaystblProfile)
        Me.relationtblLocationtblProfile = New Global.System.Data.DataRelation("tblLocationtblProfile", New Global.System.Data.DataColumn() {Me.tabletblLocation.idxLocationColumn}, New Global.System.Data.DataColumn() {Me.tabletblProfile.ptrLocationColumn}, False)
        Me.Relations.Add(Me.relationtblLocationtblProfile)
        Me.relationtblPayTypetblProfile = New Global.System.Data.DataRelation("tblPayTypetblProfile", New Global.System.Data.DataColumn() {Me.tabletblPayType.idxPayTypeColumn}, New Global.System.Data.DataColumn() {Me.tabletblProfile.ptrPayTypeColumn}, False)
        Me.Relations.Add(Me.relationtblPayTypetblProfile)
        Me.relationtblPersontblProfile = New Global.System.Data.DataRelation("tblPersontblProfile", New Global.System.Data.DataColumn() {Me.tabletblPerson.idxPersonColumn}, New Global.System.Data.DataColumn() {Me.tabletblProfile.ptrPersonColumn}, False)
        Me.Relations.Add(Me.relationtblPersontblProfile)
        Me.relationtblShifttblProfile = New Global.System.Data.DataRelation("tblShifttblProfile", New Global.System.Data.DataColumn() {Me.tabletblShift.idxShiftColumn}, New Global.System.Data.DataColumn() {Me.tabletblProfile.ptrShiftColumn}, False)
        Me.Relations.Add(Me.relationtblShifttblProfile)
        Me.relationtblCompanytblTransactions = New Global.System.Data.DataRelation("tblCompanytblTransactions", New Global.System.Data.DataColumn() {Me.tabletblCompany.idxCompanyColumn}, New Global.System.Data.DataColumn() {Me.tabletblTransactions.ptrCompanyColumn}, False)
        Me.Relations.Add(Me.relationtblCompanytblTransactions)
        Me.relationtblDepartmenttblTransactions = New Global.System.Data.DataRelation("tblDepartmenttblTransactions", New Global.System.Data.DataColumn() {Me.tabletblDepartment.idxDepartmentColumn}, New Global.System.Data.DataColumn() {Me.tabletblTransactions.ptrDepartmentColumn}, False)
        Me.Relations.Add(Me.relationtblDepartmenttblTransactions)
        Me.relationtblLocationtblTransactions = New Global.System.Data.DataRelation("tblLocationtblTransactions", New Global.System.Data.DataColumn() {Me.tabletblLocation.idxLocationColumn}, New Global.System.Data.DataColumn() {Me.tabletblTransactions.ptrLocationColumn}, False)
        Me.Relations.Add(Me.relationtblLocationtblTransactions)
        Me.relationtblProfiletblTransactions = New Global.System.Data.DataRelation("tblProfiletblTransactions", New Global.System.Data.DataColumn() {Me.tabletblProfile.idxProfileColumn}, New Global.System.Data.DataColumn() {Me.tabletblTransactions.ptrProfileColumn}, False)
        Me.Relations.Add(Me.relationtblProfiletblTransactions)
        Me.relationtblShifttblTransactions = New Global.System.Data.DataRelation("tblShifttblTransactions", New Global.System.Data.DataColumn() {Me.tabletblShift.idxShiftColumn}, New Global.System.Data.DataColumn() {Me.tabletblTransactions.ptrShiftColumn}, False)
        Me.Relations.Add(Me.relationtblShifttblTransactions)
        Me.relationtblCompanytblTransactions1 = New Global.System.Data.DataRelation("tblCompanytblTransactions1", New Global.System.Data.DataColumn() {Me.tabletblCompany.idxCompanyColumn}, New Global.System.Data.DataColumn() {Me.tabletblTransactions3.ptrCompanyColumn}, False)
        Me.Relations.Add(Me.relationtblCompanytblTransactions1)
        Me.relationtblDepartmenttblTransactions1 = New Global.System.Data.DataRelation("tblDepartmenttblTransactions1", New Global.System.Data.DataColumn() {Me.tabletblDepartment.idxDepartmentColumn}, New Global.System.Data.DataColumn() {Me.tabletblTransactions3.ptrDepartmentColumn}, False)
        Me.Relations.Add(Me.relationtblDepartmenttblTransactions1)
        Me.relationtblLocationtblTransactions1 = New Global.System.Data.DataRelation("tblLocationtblTransactions1", New Global.System.Data.DataColumn() {Me.tabletblLocation.idxLocationColumn}, New Global.System.Data.DataColumn() {Me.tabletblTransactions3.ptrLocationColumn}, False)
        Me.Relations.Add(Me.relationtblLocationtblTransactions1)
        Me.relationtblShifttblTransactions1 = New Global.System.Data.DataRelation("tblShifttblTransactions1", New Global.System.Data.DataColumn() {Me.tabletblShift.idxShiftColumn}, New Global.System.Data.DataColumn() {Me.tabletblTransactions3.ptrShiftColumn}, False)
        Me.Relations.Add(Me.relationtblShifttblTransactions1)
        Me.relationtblCompanytblTransactions2 = New Global.System.Data.DataRelation("tblCompanytblTransactions2", New Global.System.Data.DataColumn() {Me.tabletblCompany.idxCompanyColumn}, New Global.System.Data.DataColumn() {Me.tabletblTransactions1.ptrCompanyColumn}, False)
        Me.Relations.Add(Me.relationtblCompanytblTransactions2)
        Me.relationtblDepartmenttblTransactions2 = New Global.System.Data.DataRelation("tblDepartmenttblTransactions2", New Global.System.Data.DataColumn() {Me.tabletblDepartment.idxDepartmentColumn}, New Global.System.Data.DataColumn() {Me.tabletblTransactions1.ptrDepartmentColumn}, False)
        Me.Relations.Add(Me.relationtblDepartmenttblTransactions2)
        Me.relationtblLocationtblTransactions2 = New Global.System.Data.DataRelation("tblLocationtblTransactions2", New Global.System.Data.DataColumn() {Me.tabletblLocation.idxLocationColumn}, New Global.System.Data.DataColumn() {Me.tabletblTransactions1.ptrLocationColumn}, False)
        Me.Relations.Add(Me.relationtblLocationtblTransactions2)
        Me.relationtblShifttblTransactions2 = New Global.System.Data.DataRelation("tblShifttblTransactions2", New Global.System.Data.DataColumn() {Me.tabletblShift.idxShiftColumn}, New Global.System.Data.DataColumn() {Me.tabletblTransactions1.ptrShiftColumn}, False)
        Me.Relations.Add(Me.relationtblShifttblTransactions2)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblCompany() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblDepartment() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblHolidays() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblLocation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblOvertime() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblPayType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblPerson() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblProfile() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblShift() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblTotals() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblTransactions() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblTransactions3() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblSystem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblTransactions1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblDaily() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblWeekly() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DSReports = New DSReports()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblCompanyDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblCompanyRow)
        
        Private columnidxCompany As Global.System.Data.DataColumn
        
        Private columnNameCompany As Global.System.Data.DataColumn
        
        Private columnPayCycle As Global.System.Data.DataColumn
        
        Private columnWeekDefinition As Global.System.Data.DataColumn
        
        Private columnDayFirst As Global.System.Data.DataColumn
        
        Private columnDayLast As Global.System.Data.DataColumn
        
        Private columnTimePeriod As Global.System.Data.DataColumn
        
        Private columnAddress As Global.System.Data.DataColumn
        
        Private columnPhone As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnTaxID As Global.System.Data.DataColumn
        
        Private columnFedID As Global.System.Data.DataColumn
        
        Private columnStateID As Global.System.Data.DataColumn
        
        Private columnSICCode As Global.System.Data.DataColumn
        
        Private columnInBuffer As Global.System.Data.DataColumn
        
        Private columnOutBuffer As Global.System.Data.DataColumn
        
        Private columnRoundingType As Global.System.Data.DataColumn
        
        Private columnRoundingMinutes As Global.System.Data.DataColumn
        
        Private columnSortPriority As Global.System.Data.DataColumn
        
        Private columnDeleted As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblCompany"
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
        Public ReadOnly Property idxCompanyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidxCompany
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NameCompanyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameCompany
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayCycleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayCycle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WeekDefinitionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeekDefinition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DayFirstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDayFirst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DayLastColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDayLast
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TimePeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimePeriod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TaxIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FedIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFedID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StateIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStateID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SICCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSICCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InBufferColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInBuffer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OutBufferColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutBuffer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RoundingTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoundingType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RoundingMinutesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoundingMinutes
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DeletedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeleted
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblCompanyRow
            Get
                Return CType(Me.Rows(index),tblCompanyRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblCompanyRowChanging As tblCompanyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblCompanyRowChanged As tblCompanyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblCompanyRowDeleting As tblCompanyRowChangeEventHandler
        
    End Class
    
End Class
