Option Strict Off
Option Explicit On

Partial Public Class DSTransaction
    Inherits Global.System.Data.DataSet
    
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Private Sub InitClass()
		Me.DataSetName = "DSTransaction"
		Me.Prefix = ""
		Me.Namespace = "http://tempuri.org/DSTransaction.xsd"
		Me.EnforceConstraints = true
		Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
		Me.tabletblCompany = New tblCompanyDataTable()
		MyBase.Tables.Add(Me.tabletblCompany)
		Me.tabletblDepartment = New tblDepartmentDataTable()
		MyBase.Tables.Add(Me.tabletblDepartment)
		Me.tabletblJob = New tblJobDataTable()
		MyBase.Tables.Add(Me.tabletblJob)
		Me.tabletblLocation = New tblLocationDataTable()
		MyBase.Tables.Add(Me.tabletblLocation)
		Me.tabletblPayType = New tblPayTypeDataTable()
		MyBase.Tables.Add(Me.tabletblPayType)
		Me.tabletblPerson = New tblPersonDataTable()
		MyBase.Tables.Add(Me.tabletblPerson)
		Me.tabletblProfile = New tblProfileDataTable()
		MyBase.Tables.Add(Me.tabletblProfile)
		Me.tabletblTotals = New tblTotalsDataTable()
		MyBase.Tables.Add(Me.tabletblTotals)
		Me.tabletblAccessRightsCompany = New tblAccessRightsCompanyDataTable()
		MyBase.Tables.Add(Me.tabletblAccessRightsCompany)
		Me.tabletblAccessRightsDepartment = New tblAccessRightsDepartmentDataTable()
		MyBase.Tables.Add(Me.tabletblAccessRightsDepartment)
		Me.tabletblAccessRightsLocation = New tblAccessRightsLocationDataTable()
		MyBase.Tables.Add(Me.tabletblAccessRightsLocation)
		Me.tabletblAccessRightsShift = New tblAccessRightsShiftDataTable()
		MyBase.Tables.Add(Me.tabletblAccessRightsShift)
		Me.tabletblAccessUsers = New tblAccessUsersDataTable()
		MyBase.Tables.Add(Me.tabletblAccessUsers)
		Me.tabletblJury = New tblJuryDataTable()
		MyBase.Tables.Add(Me.tabletblJury)
		Me.tabletblPTO = New tblPTODataTable()
		MyBase.Tables.Add(Me.tabletblPTO)
		Me.tabletblVacation = New tblVacationDataTable()
		MyBase.Tables.Add(Me.tabletblVacation)
		Me.tabletblShift = New tblShiftDataTable()
		MyBase.Tables.Add(Me.tabletblShift)
		Me.tabletblSystem = New tblSystemDataTable()
		MyBase.Tables.Add(Me.tabletblSystem)
		Me.tabletblHolidays = New tblHolidaysDataTable()
		MyBase.Tables.Add(Me.tabletblHolidays)
		Me.tabletblOvertime = New tblOvertimeDataTable()
		MyBase.Tables.Add(Me.tabletblOvertime)
		Me.tabletblTransactions1 = New tblTransactions1DataTable()
		MyBase.Tables.Add(Me.tabletblTransactions1)
		Me.tabletblWarnings = New tblWarningsDataTable()
		MyBase.Tables.Add(Me.tabletblWarnings)
		Me.tabletblDaily = New tblDailyDataTable()
		MyBase.Tables.Add(Me.tabletblDaily)
		Me.tabletblWeekly = New tblWeeklyDataTable()
		MyBase.Tables.Add(Me.tabletblWeekly)
		Me.tabletblProfile1 = New tblProfile1DataTable()
		MyBase.Tables.Add(Me.tabletblProfile1)
        Me.relationtblCompanytblProfile = New Global.System.Data.DataRelation("tblCompanytblProfile", New Global.System.Data.DataColumn() {Me.tabletblCompany.idxCompanyColumn}, New Global.System.Data.DataColumn() {Me.tabletblProfile.ptrCompanyColumn}, False)
        Me.Relations.Add(Me.relationtblCompanytblProfile)
        Me.relationtblDepartmenttblProfile = New Global.System.Data.DataRelation("tblDepartmenttblProfile", New Global.System.Data.DataColumn() {Me.tabletblDepartment.idxDepartmentColumn}, New Global.System.Data.DataColumn() {Me.tabletblProfile.ptrDepartmentColumn}, False)
        Me.Relations.Add(Me.relationtblDepartmenttblProfile)
        Me.relationtblLocationtblProfile = New Global.System.Data.DataRelation("tblLocationtblProfile", New Global.System.Data.DataColumn() {Me.tabletblLocation.idxLocationColumn}, New Global.System.Data.DataColumn() {Me.tabletblProfile.ptrLocationColumn}, False)
        Me.Relations.Add(Me.relationtblLocationtblProfile)
        Me.relationtblPayTypetblProfile = New Global.System.Data.DataRelation("tblPayTypetblProfile", New Global.System.Data.DataColumn() {Me.tabletblPayType.idxPayTypeColumn}, New Global.System.Data.DataColumn() {Me.tabletblProfile.ptrPayTypeColumn}, False)
        Me.Relations.Add(Me.relationtblPayTypetblProfile)
        Me.relationtblPersontblProfile = New Global.System.Data.DataRelation("tblPersontblProfile", New Global.System.Data.DataColumn() {Me.tabletblPerson.idxPersonColumn}, New Global.System.Data.DataColumn() {Me.tabletblProfile.ptrPersonColumn}, False)
        Me.Relations.Add(Me.relationtblPersontblProfile)
        Me.relationtblAccessUserstblAccessRightsCompany = New Global.System.Data.DataRelation("tblAccessUserstblAccessRightsCompany", New Global.System.Data.DataColumn() {Me.tabletblAccessUsers.idxAccessUserColumn}, New Global.System.Data.DataColumn() {Me.tabletblAccessRightsCompany.ptrAccessUserColumn}, False)
        Me.Relations.Add(Me.relationtblAccessUserstblAccessRightsCompany)
        Me.relationtblCompanytblAccessRightsCompany = New Global.System.Data.DataRelation("tblCompanytblAccessRightsCompany", New Global.System.Data.DataColumn() {Me.tabletblCompany.idxCompanyColumn}, New Global.System.Data.DataColumn() {Me.tabletblAccessRightsCompany.ptrCompanyColumn}, False)
        Me.Relations.Add(Me.relationtblCompanytblAccessRightsCompany)
        Me.relationtblAccessUserstblAccessRightsDepartment = New Global.System.Data.DataRelation("tblAccessUserstblAccessRightsDepartment", New Global.System.Data.DataColumn() {Me.tabletblAccessUsers.idxAccessUserColumn}, New Global.System.Data.DataColumn() {Me.tabletblAccessRightsDepartment.ptrAccessUserColumn}, False)
        Me.Relations.Add(Me.relationtblAccessUserstblAccessRightsDepartment)
        Me.relationtblDepartmenttblAccessRightsDepartment = New Global.System.Data.DataRelation("tblDepartmenttblAccessRightsDepartment", New Global.System.Data.DataColumn() {Me.tabletblDepartment.idxDepartmentColumn}, New Global.System.Data.DataColumn() {Me.tabletblAccessRightsDepartment.ptrDepartmentColumn}, False)
        Me.Relations.Add(Me.relationtblDepartmenttblAccessRightsDepartment)
        Me.relationtblAccessUserstblAccessRightsLocation = New Global.System.Data.DataRelation("tblAccessUserstblAccessRightsLocation", New Global.System.Data.DataColumn() {Me.tabletblAccessUsers.idxAccessUserColumn}, New Global.System.Data.DataColumn() {Me.tabletblAccessRightsLocation.ptrAccessUserColumn}, False)
        Me.Relations.Add(Me.relationtblAccessUserstblAccessRightsLocation)
        Me.relationtblLocationtblAccessRightsLocation = New Global.System.Data.DataRelation("tblLocationtblAccessRightsLocation", New Global.System.Data.DataColumn() {Me.tabletblLocation.idxLocationColumn}, New Global.System.Data.DataColumn() {Me.tabletblAccessRightsLocation.ptrLocationColumn}, False)
        Me.Relations.Add(Me.relationtblLocationtblAccessRightsLocation)
        Me.relationtblAccessUserstblAccessRightsShift = New Global.System.Data.DataRelation("tblAccessUserstblAccessRightsShift", New Global.System.Data.DataColumn() {Me.tabletblAccessUsers.idxAccessUserColumn}, New Global.System.Data.DataColumn() {Me.tabletblAccessRightsShift.ptrAccessUserColumn}, False)
        Me.Relations.Add(Me.relationtblAccessUserstblAccessRightsShift)
        Me.relationtblShifttblProfile = New Global.System.Data.DataRelation("tblShifttblProfile", New Global.System.Data.DataColumn() {Me.tabletblShift.idxShiftColumn}, New Global.System.Data.DataColumn() {Me.tabletblProfile.ptrShiftColumn}, False)
        Me.Relations.Add(Me.relationtblShifttblProfile)
        Me.relationtblShifttblAccessRightsShift = New Global.System.Data.DataRelation("tblShifttblAccessRightsShift", New Global.System.Data.DataColumn() {Me.tabletblShift.idxShiftColumn}, New Global.System.Data.DataColumn() {Me.tabletblAccessRightsShift.ptrShiftColumn}, False)
        Me.Relations.Add(Me.relationtblShifttblAccessRightsShift)
        Me.relationtblHolidaystblProfile = New Global.System.Data.DataRelation("tblHolidaystblProfile", New Global.System.Data.DataColumn() {Me.tabletblHolidays.idxHolidayColumn}, New Global.System.Data.DataColumn() {Me.tabletblProfile.ptrHolidayColumn}, False)
        Me.Relations.Add(Me.relationtblHolidaystblProfile)
        Me.relationtblOvertimetblPayType = New Global.System.Data.DataRelation("tblOvertimetblPayType", New Global.System.Data.DataColumn() {Me.tabletblOvertime.idxOvertimeColumn}, New Global.System.Data.DataColumn() {Me.tabletblPayType.ptrOvertimeColumn}, False)
        Me.Relations.Add(Me.relationtblOvertimetblPayType)
        Me.relationtblCompanytblTransactions1 = New Global.System.Data.DataRelation("tblCompanytblTransactions1", New Global.System.Data.DataColumn() {Me.tabletblCompany.idxCompanyColumn}, New Global.System.Data.DataColumn() {Me.tabletblTransactions1.ptrCompanyColumn}, False)
        Me.Relations.Add(Me.relationtblCompanytblTransactions1)
        Me.relationtblDepartmenttblTransactions1 = New Global.System.Data.DataRelation("tblDepartmenttblTransactions1", New Global.System.Data.DataColumn() {Me.tabletblDepartment.idxDepartmentColumn}, New Global.System.Data.DataColumn() {Me.tabletblTransactions1.ptrDepartmentColumn}, False)
        Me.Relations.Add(Me.relationtblDepartmenttblTransactions1)
        Me.relationtblJobtblTransactions1 = New Global.System.Data.DataRelation("tblJobtblTransactions1", New Global.System.Data.DataColumn() {Me.tabletblJob.idxJobColumn}, New Global.System.Data.DataColumn() {Me.tabletblTransactions1.ptrJob1Column}, False)
        Me.Relations.Add(Me.relationtblJobtblTransactions1)
        Me.relationtblLocationtblTransactions1 = New Global.System.Data.DataRelation("tblLocationtblTransactions1", New Global.System.Data.DataColumn() {Me.tabletblLocation.idxLocationColumn}, New Global.System.Data.DataColumn() {Me.tabletblTransactions1.ptrLocationColumn}, False)
        Me.Relations.Add(Me.relationtblLocationtblTransactions1)
        Me.relationtblProfiletblTransactions1 = New Global.System.Data.DataRelation("tblProfiletblTransactions1", New Global.System.Data.DataColumn() {Me.tabletblProfile.idxProfileColumn}, New Global.System.Data.DataColumn() {Me.tabletblTransactions1.ptrProfileColumn}, False)
        Me.Relations.Add(Me.relationtblProfiletblTransactions1)
        Me.relationtblShifttblTransactions1 = New Global.System.Data.DataRelation("tblShifttblTransactions1", New Global.System.Data.DataColumn() {Me.tabletblShift.idxShiftColumn}, New Global.System.Data.DataColumn() {Me.tabletblTransactions1.ptrShiftColumn}, False)
        Me.Relations.Add(Me.relationtblShifttblTransactions1)
        Me.relationtblProfiletblTransactions = New Global.System.Data.DataRelation("tblProfiletblTransactions", New Global.System.Data.DataColumn() {Me.tabletblProfile1.idxProfileColumn}, New Global.System.Data.DataColumn() {Me.tabletblTransactions1.ptrProfileColumn}, False)
        Me.Relations.Add(Me.relationtblProfiletblTransactions)
        Me.relationtblCompanytblProfile1 = New Global.System.Data.DataRelation("tblCompanytblProfile1", New Global.System.Data.DataColumn() {Me.tabletblCompany.idxCompanyColumn}, New Global.System.Data.DataColumn() {Me.tabletblProfile1.ptrCompanyColumn}, False)
        Me.Relations.Add(Me.relationtblCompanytblProfile1)
        Me.relationtblDepartmenttblProfile1 = New Global.System.Data.DataRelation("tblDepartmenttblProfile1", New Global.System.Data.DataColumn() {Me.tabletblDepartment.idxDepartmentColumn}, New Global.System.Data.DataColumn() {Me.tabletblProfile1.ptrDepartmentColumn}, False)
        Me.Relations.Add(Me.relationtblDepartmenttblProfile1)
        Me.relationtblHolidaystblProfile1 = New Global.System.Data.DataRelation("tblHolidaystblProfile1", New Global.System.Data.DataColumn() {Me.tabletblHolidays.idxHolidayColumn}, New Global.System.Data.DataColumn() {Me.tabletblProfile1.ptrHolidayColumn}, False)
        Me.Relations.Add(Me.relationtblHolidaystblProfile1)
        Me.relationtblLocationtblProfile1 = New Global.System.Data.DataRelation("tblLocationtblProfile1", New Global.System.Data.DataColumn() {Me.tabletblLocation.idxLocationColumn}, New Global.System.Data.DataColumn() {Me.tabletblProfile1.ptrLocationColumn}, False)
        Me.Relations.Add(Me.relationtblLocationtblProfile1)
        Me.relationtblPayTypetblProfile1 = New Global.System.Data.DataRelation("tblPayTypetblProfile1", New Global.System.Data.DataColumn() {Me.tabletblPayType.idxPayTypeColumn}, New Global.System.Data.DataColumn() {Me.tabletblProfile1.ptrPayTypeColumn}, False)
        Me.Relations.Add(Me.relationtblPayTypetblProfile1)
        Me.relationtblPersontblProfile1 = New Global.System.Data.DataRelation("tblPersontblProfile1", New Global.System.Data.DataColumn() {Me.tabletblPerson.idxPersonColumn}, New Global.System.Data.DataColumn() {Me.tabletblProfile1.ptrPersonColumn}, False)
        Me.Relations.Add(Me.relationtblPersontblProfile1)
        Me.relationtblShifttblProfile1 = New Global.System.Data.DataRelation("tblShifttblProfile1", New Global.System.Data.DataColumn() {Me.tabletblShift.idxShiftColumn}, New Global.System.Data.DataColumn() {Me.tabletblProfile1.ptrShiftColumn}, False)
        Me.Relations.Add(Me.relationtblShifttblProfile1)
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
	Private Function ShouldSerializetblJob() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Private Function ShouldSerializetblLocation() As Boolean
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
	Private Function ShouldSerializetblTotals() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Private Function ShouldSerializetblAccessRightsCompany() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Private Function ShouldSerializetblAccessRightsDepartment() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Private Function ShouldSerializetblAccessRightsLocation() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Private Function ShouldSerializetblAccessRightsShift() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Private Function ShouldSerializetblAccessUsers() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Private Function ShouldSerializetblJury() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Private Function ShouldSerializetblPTO() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Private Function ShouldSerializetblVacation() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Private Function ShouldSerializetblShift() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Private Function ShouldSerializetblSystem() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Private Function ShouldSerializetblHolidays() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Private Function ShouldSerializetblOvertime() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Private Function ShouldSerializetblTransactions1() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Private Function ShouldSerializetblWarnings() As Boolean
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
	Private Function ShouldSerializetblProfile1() As Boolean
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
		Dim ds As DSTransaction = New DSTransaction()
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
		
		<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Event tblCompanyRowChanging As tblCompanyRowChangeEventHandler
		
		<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Event tblCompanyRowChanged As tblCompanyRowChangeEventHandler
		
		<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Event tblCompanyRowDeleting As tblCompanyRowChangeEventHandler
		
		<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Event tblCompanyRowDeleted As tblCompanyRowChangeEventHandler
		
	End Class
	
End Class
