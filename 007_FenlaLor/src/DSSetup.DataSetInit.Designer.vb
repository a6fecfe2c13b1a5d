Partial Public Class DSSetup
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletblAccessRightsCompany = CType(MyBase.Tables("tblAccessRightsCompany"),tblAccessRightsCompanyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblAccessRightsCompany) Is Nothing) Then
                Me.tabletblAccessRightsCompany.InitVars
            End If
        End If
        Me.tabletblAccessRightsDepartment = CType(MyBase.Tables("tblAccessRightsDepartment"),tblAccessRightsDepartmentDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblAccessRightsDepartment) Is Nothing) Then
                Me.tabletblAccessRightsDepartment.InitVars
            End If
        End If
        Me.tabletblAccessRightsLocation = CType(MyBase.Tables("tblAccessRightsLocation"),tblAccessRightsLocationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblAccessRightsLocation) Is Nothing) Then
                Me.tabletblAccessRightsLocation.InitVars
            End If
        End If
        Me.tabletblAccessRightsShift = CType(MyBase.Tables("tblAccessRightsShift"),tblAccessRightsShiftDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblAccessRightsShift) Is Nothing) Then
                Me.tabletblAccessRightsShift.InitVars
            End If
        End If
        Me.tabletblCompany = CType(MyBase.Tables("tblCompany"),tblCompanyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCompany) Is Nothing) Then
                Me.tabletblCompany.InitVars
            End If
        End If
        Me.tabletblDepartment = CType(MyBase.Tables("tblDepartment"),tblDepartmentDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblDepartment) Is Nothing) Then
                Me.tabletblDepartment.InitVars
            End If
        End If
        Me.tabletblJob = CType(MyBase.Tables("tblJob"),tblJobDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblJob) Is Nothing) Then
                Me.tabletblJob.InitVars
            End If
        End If
        Me.tabletblJury = CType(MyBase.Tables("tblJury"),tblJuryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblJury) Is Nothing) Then
                Me.tabletblJury.InitVars
            End If
        End If
        Me.tabletblLocation = CType(MyBase.Tables("tblLocation"),tblLocationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblLocation) Is Nothing) Then
                Me.tabletblLocation.InitVars
            End If
        End If
        Me.tabletblPayType = CType(MyBase.Tables("tblPayType"),tblPayTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPayType) Is Nothing) Then
                Me.tabletblPayType.InitVars
            End If
        End If
        Me.tabletblPerson = CType(MyBase.Tables("tblPerson"),tblPersonDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPerson) Is Nothing) Then
                Me.tabletblPerson.InitVars
            End If
        End If
        Me.tabletblPTO = CType(MyBase.Tables("tblPTO"),tblPTODataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPTO) Is Nothing) Then
                Me.tabletblPTO.InitVars
            End If
        End If
        Me.tabletblTotals = CType(MyBase.Tables("tblTotals"),tblTotalsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTotals) Is Nothing) Then
                Me.tabletblTotals.InitVars
            End If
        End If
        Me.tabletblTransactions = CType(MyBase.Tables("tblTransactions"),tblTransactionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTransactions) Is Nothing) Then
                Me.tabletblTransactions.InitVars
            End If
        End If
        Me.tabletblVacation = CType(MyBase.Tables("tblVacation"),tblVacationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblVacation) Is Nothing) Then
                Me.tabletblVacation.InitVars
            End If
        End If
        Me.tabletblShift = CType(MyBase.Tables("tblShift"),tblShiftDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblShift) Is Nothing) Then
                Me.tabletblShift.InitVars
            End If
        End If
        Me.tabletblProfile = CType(MyBase.Tables("tblProfile"),tblProfileDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblProfile) Is Nothing) Then
                Me.tabletblProfile.InitVars
            End If
        End If
        Me.tabletblAccessUsers = CType(MyBase.Tables("tblAccessUsers"),tblAccessUsersDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblAccessUsers) Is Nothing) Then
                Me.tabletblAccessUsers.InitVars
            End If
        End If
        Me.tabletblSystem = CType(MyBase.Tables("tblSystem"),tblSystemDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSystem) Is Nothing) Then
                Me.tabletblSystem.InitVars
            End If
        End If
        Me.tabletblHolidays = CType(MyBase.Tables("tblHolidays"),tblHolidaysDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblHolidays) Is Nothing) Then
                Me.tabletblHolidays.InitVars
            End If
        End If
        Me.tabletblOvertime = CType(MyBase.Tables("tblOvertime"),tblOvertimeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblOvertime) Is Nothing) Then
                Me.tabletblOvertime.InitVars
            End If
        End If
        Me.tabletblWarnings = CType(MyBase.Tables("tblWarnings"),tblWarningsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblWarnings) Is Nothing) Then
                Me.tabletblWarnings.InitVars
            End If
        End If
        Me.tabletblDayParts = CType(MyBase.Tables("tblDayParts"),tblDayPartsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblDayParts) Is Nothing) Then
                Me.tabletblDayParts.InitVars
            End If
        End If
        Me.relationtblCompanytblAccessRightsCompany = Me.Relations("tblCompanytblAccessRightsCompany")
        Me.relationtblDepartmenttblAccessRightsDepartment = Me.Relations("tblDepartmenttblAccessRightsDepartment")
        Me.relationtblLocationtblAccessRightsLocation = Me.Relations("tblLocationtblAccessRightsLocation")
        Me.relationtblCompanytblTransactions = Me.Relations("tblCompanytblTransactions")
        Me.relationtblDepartmenttblTransactions = Me.Relations("tblDepartmenttblTransactions")
        Me.relationtblJobtblTransactions = Me.Relations("tblJobtblTransactions")
        Me.relationtblLocationtblTransactions = Me.Relations("tblLocationtblTransactions")
        Me.relationtblShifttblAccessRightsShift = Me.Relations("tblShifttblAccessRightsShift")
        Me.relationtblShifttblTransactions = Me.Relations("tblShifttblTransactions")
        Me.relationtblProfiletblTransactions = Me.Relations("tblProfiletblTransactions")
        Me.relationtblCompanytblProfile = Me.Relations("tblCompanytblProfile")
        Me.relationtblDepartmenttblProfile = Me.Relations("tblDepartmenttblProfile")
        Me.relationtblPayTypetblProfile = Me.Relations("tblPayTypetblProfile")
        Me.relationtblPersontblProfile = Me.Relations("tblPersontblProfile")
        Me.relationtblShifttblProfile = Me.Relations("tblShifttblProfile")
        Me.relationtblLocationtblProfile = Me.Relations("tblLocationtblProfile")
        Me.relationtblAccessUserstblAccessRightsShift = Me.Relations("tblAccessUserstblAccessRightsShift")
        Me.relationtblAccessUserstblAccessRightsLocation = Me.Relations("tblAccessUserstblAccessRightsLocation")
        Me.relationtblAccessUserstblAccessRightsDepartment = Me.Relations("tblAccessUserstblAccessRightsDepartment")
        Me.relationtblAccessUserstblAccessRightsCompany = Me.Relations("tblAccessUserstblAccessRightsCompany")
        Me.relationtblHolidaystblProfile = Me.Relations("tblHolidaystblProfile")
        Me.relationtblOvertimetblPayType = Me.Relations("tblOvertimetblPayType")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DSSetup"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DSSetup.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblAccessRightsCompany = New tblAccessRightsCompanyDataTable()
        MyBase.Tables.Add(Me.tabletblAccessRightsCompany)
        Me.tabletblAccessRightsDepartment = New tblAccessRightsDepartmentDataTable()
        MyBase.Tables.Add(Me.tabletblAccessRightsDepartment)
        Me.tabletblAccessRightsLocation = New tblAccessRightsLocationDataTable()
        MyBase.Tables.Add(Me.tabletblAccessRightsLocation)
        Me.tabletblAccessRightsShift = New tblAccessRightsShiftDataTable()
        MyBase.Tables.Add(Me.tabletblAccessRightsShift)
        Me.tabletblCompany = New tblCompanyDataTable()
        MyBase.Tables.Add(Me.tabletblCompany)
        Me.tabletblDepartment = New tblDepartmentDataTable()
        MyBase.Tables.Add(Me.tabletblDepartment)
        Me.tabletblJob = New tblJobDataTable()
        MyBase.Tables.Add(Me.tabletblJob)
        Me.tabletblJury = New tblJuryDataTable()
        MyBase.Tables.Add(Me.tabletblJury)
        Me.tabletblLocation = New tblLocationDataTable()
        MyBase.Tables.Add(Me.tabletblLocation)
        Me.tabletblPayType = New tblPayTypeDataTable()
        MyBase.Tables.Add(Me.tabletblPayType)
        Me.tabletblPerson = New tblPersonDataTable()
        MyBase.Tables.Add(Me.tabletblPerson)
        Me.tabletblPTO = New tblPTODataTable()
        MyBase.Tables.Add(Me.tabletblPTO)
        Me.tabletblTotals = New tblTotalsDataTable()
        MyBase.Tables.Add(Me.tabletblTotals)
        Me.tabletblTransactions = New tblTransactionsDataTable()
        MyBase.Tables.Add(Me.tabletblTransactions)
        Me.tabletblVacation = New tblVacationDataTable()
        MyBase.Tables.Add(Me.tabletblVacation)
        Me.tabletblShift = New tblShiftDataTable()
        MyBase.Tables.Add(Me.tabletblShift)
        Me.tabletblProfile = New tblProfileDataTable()
        MyBase.Tables.Add(Me.tabletblProfile)
        Me.tabletblAccessUsers = New tblAccessUsersDataTable()
        MyBase.Tables.Add(Me.tabletblAccessUsers)
        Me.tabletblSystem = New tblSystemDataTable()
        MyBase.Tables.Add(Me.tabletblSystem)
        Me.tabletblHolidays = New tblHolidaysDataTable()
        MyBase.Tables.Add(Me.tabletblHolidays)
        Me.tabletblOvertime = New tblOvertimeDataTable()
        MyBase.Tables.Add(Me.tabletblOvertime)
        Me.tabletblWarnings = New tblWarningsDataTable()
        MyBase.Tables.Add(Me.tabletblWarnings)
        Me.tabletblDayParts = New tblDayPartsDataTable()
        MyBase.Tables.Add(Me.tabletblDayParts)
        Me.relationtblCompanytblAccessRightsCompany = New Global.System.Data.DataRelation("tblCompanytblAccessRightsCompany", New Global.System.Data.DataColumn() {Me.tabletblCompany.idxCompanyColumn}, New Global.System.Data.DataColumn() {Me.tabletblAccessRightsCompany.ptrCompanyColumn}, false)
        Me.Relations.Add(Me.relationtblCompanytblAccessRightsCompany)
        Me.relationtblDepartmenttblAccessRightsDepartment = New Global.System.Data.DataRelation("tblDepartmenttblAccessRightsDepartment", New Global.System.Data.DataColumn() {Me.tabletblDepartment.idxDepartmentColumn}, New Global.System.Data.DataColumn() {Me.tabletblAccessRightsDepartment.ptrDepartmentColumn}, false)
        Me.Relations.Add(Me.relationtblDepartmenttblAccessRightsDepartment)
        Me.relationtblLocationtblAccessRightsLocation = New Global.System.Data.DataRelation("tblLocationtblAccessRightsLocation", New Global.System.Data.DataColumn() {Me.tabletblLocation.idxLocationColumn}, New Global.System.Data.DataColumn() {Me.tabletblAccessRightsLocation.ptrLocationColumn}, false)
        Me.Relations.Add(Me.relationtblLocationtblAccessRightsLocation)
        Me.relationtblCompanytblTransactions = New Global.System.Data.DataRelation("tblCompanytblTransactions", New Global.System.Data.DataColumn() {Me.tabletblCompany.idxCompanyColumn}, New Global.System.Data.DataColumn() {Me.tabletblTransactions.ptrCompanyColumn}, false)
        Me.Relations.Add(Me.relationtblCompanytblTransactions)
        Me.relationtblDepartmenttblTransactions = New Global.System.Data.DataRelation("tblDepartmenttblTransactions", New Global.System.Data.DataColumn() {Me.tabletblDepartment.idxDepartmentColumn}, New Global.System.Data.DataColumn() {Me.tabletblTransactions.ptrDepartmentColumn}, false)
        Me.Relations.Add(Me.relationtblDepartmenttblTransactions)
        Me.relationtblJobtblTransactions = New Global.System.Data.DataRelation("tblJobtblTransactions", New Global.System.Data.DataColumn() {Me.tabletblJob.idxJobColumn}, New Global.System.Data.DataColumn() {Me.tabletblTransactions.ptrJob1Column}, false)
        Me.Relations.Add(Me.relationtblJobtblTransactions)
        Me.relationtblLocationtblTransactions = New Global.System.Data.DataRelation("tblLocationtblTransactions", New Global.System.Data.DataColumn() {Me.tabletblLocation.idxLocationColumn}, New Global.System.Data.DataColumn() {Me.tabletblTransactions.ptrLocationColumn}, false)
        Me.Relations.Add(Me.relationtblLocationtblTransactions)
        Me.relationtblShifttblAccessRightsShift = New Global.System.Data.DataRelation("tblShifttblAccessRightsShift", New Global.System.Data.DataColumn() {Me.tabletblShift.idxShiftColumn}, New Global.System.Data.DataColumn() {Me.tabletblAccessRightsShift.ptrShiftColumn}, false)
        Me.Relations.Add(Me.relationtblShifttblAccessRightsShift)
        Me.relationtblShifttblTransactions = New Global.System.Data.DataRelation("tblShifttblTransactions", New Global.System.Data.DataColumn() {Me.tabletblShift.idxShiftColumn}, New Global.System.Data.DataColumn() {Me.tabletblTransactions.ptrShiftColumn}, false)
        Me.Relations.Add(Me.relationtblShifttblTransactions)
        Me.relationtblProfiletblTransactions = New Global.System.Data.DataRelation("tblProfiletblTransactions", New Global.System.Data.DataColumn() {Me.tabletblProfile.idxProfileColumn}, New Global.System.Data.DataColumn() {Me.tabletblTransactions.ptrProfileColumn}, false)
        Me.Relations.Add(Me.relationtblProfiletblTransactions)
        Me.relationtblCompanytblProfile = New Global.System.Data.DataRelation("tblCompanytblProfile", New Global.System.Data.DataColumn() {Me.tabletblCompany.idxCompanyColumn}, New Global.System.Data.DataColumn() {Me.tabletblProfile.ptrCompanyColumn}, false)
        Me.Relations.Add(Me.relationtblCompanytblProfile)
        Me.relationtblDepartmenttblProfile = New Global.System.Data.DataRelation("tblDepartmenttblProfile", New Global.System.Data.DataColumn() {Me.tabletblDepartment.idxDepartmentColumn}, New Global.System.Data.DataColumn() {Me.tabletblProfile.ptrDepartmentColumn}, false)
        Me.Relations.Add(Me.relationtblDepartmenttblProfile)
        Me.relationtblPayTypetblProfile = New Global.System.Data.DataRelation("tblPayTypetblProfile", New Global.System.Data.DataColumn() {Me.tabletblPayType.idxPayTypeColumn}, New Global.System.Data.DataColumn() {Me.tabletblProfile.ptrPayTypeColumn}, false)
        Me.Relations.Add(Me.relationtblPayTypetblProfile)
        Me.relationtblPersontblProfile = New Global.System.Data.DataRelation("tblPersontblProfile", New Global.System.Data.DataColumn() {Me.tabletblPerson.idxPersonColumn}, New Global.System.Data.DataColumn() {Me.tabletblProfile.ptrPersonColumn}, false)
        Me.Relations.Add(Me.relationtblPersontblProfile)
        Me.relationtblShifttblProfile = New Global.System.Data.DataRelation("tblShifttblProfile", New Global.System.Data.DataColumn() {Me.tabletblShift.idxShiftColumn}, New Global.System.Data.DataColumn() {Me.tabletblProfile.ptrShiftColumn}, false)
        Me.Relations.Add(Me.relationtblShifttblProfile)
        Me.relationtblLocationtblProfile = New Global.System.Data.DataRelation("tblLocationtblProfile", New Global.System.Data.DataColumn() {Me.tabletblLocation.idxLocationColumn}, New Global.System.Data.DataColumn() {Me.tabletblProfile.ptrLocationColumn}, false)
        Me.Relations.Add(Me.relationtblLocationtblProfile)
        Me.relationtblAccessUserstblAccessRightsShift = New Global.System.Data.DataRelation("tblAccessUserstblAccessRightsShift", New Global.System.Data.DataColumn() {Me.tabletblAccessUsers.idxAccessUserColumn}, New Global.System.Data.DataColumn() {Me.tabletblAccessRightsShift.ptrAccessUserColumn}, false)
        Me.Relations.Add(Me.relationtblAccessUserstblAccessRightsShift)
        Me.relationtblAccessUserstblAccessRightsLocation = New Global.System.Data.DataRelation("tblAccessUserstblAccessRightsLocation", New Global.System.Data.DataColumn() {Me.tabletblAccessUsers.idxAccessUserColumn}, New Global.System.Data.DataColumn() {Me.tabletblAccessRightsLocation.ptrAccessUserColumn}, false)
        Me.Relations.Add(Me.relationtblAccessUserstblAccessRightsLocation)
        Me.relationtblAccessUserstblAccessRightsDepartment = New Global.System.Data.DataRelation("tblAccessUserstblAccessRightsDepartment", New Global.System.Data.DataColumn() {Me.tabletblAccessUsers.idxAccessUserColumn}, New Global.System.Data.DataColumn() {Me.tabletblAccessRightsDepartment.ptrAccessUserColumn}, false)
        Me.Relations.Add(Me.relationtblAccessUserstblAccessRightsDepartment)
        Me.relationtblAccessUserstblAccessRightsCompany = New Global.System.Data.DataRelation("tblAccessUserstblAccessRightsCompany", New Global.System.Data.DataColumn() {Me.tabletblAccessUsers.idxAccessUserColumn}, New Global.System.Data.DataColumn() {Me.tabletblAccessRightsCompany.ptrAccessUserColumn}, false)
        Me.Relations.Add(Me.relationtblAccessUserstblAccessRightsCompany)
        Me.relationtblHolidaystblProfile = New Global.System.Data.DataRelation("tblHolidaystblProfile", New Global.System.Data.DataColumn() {Me.tabletblHolidays.idxHolidayColumn}, New Global.System.Data.DataColumn() {Me.tabletblProfile.ptrHolidayColumn}, false)
        Me.Relations.Add(Me.relationtblHolidaystblProfile)
        Me.relationtblOvertimetblPayType = New Global.System.Data.DataRelation("tblOvertimetblPayType", New Global.System.Data.DataColumn() {Me.tabletblOvertime.idxOvertimeColumn}, New Global.System.Data.DataColumn() {Me.tabletblPayType.ptrOvertimeColumn}, false)
        Me.Relations.Add(Me.relationtblOvertimetblPayType)
    End Sub
    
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
    Private Function ShouldSerializetblJury() As Boolean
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
    Private Function ShouldSerializetblPTO() As Boolean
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
    Private Function ShouldSerializetblProfile() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblAccessUsers() As Boolean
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
    Private Function ShouldSerializetblWarnings() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblDayParts() As Boolean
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
        Dim ds As DSSetup = New DSSetup()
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
    Partial Public Class tblAccessRightsCompanyDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblAccessRightsCompanyRow)
        
        Private columnidxAccessCompany As Global.System.Data.DataColumn
        
        Private columnptrAccessUser As Global.System.Data.DataColumn
        
        Private columnptrCompany As Global.System.Data.DataColumn
        
        Private columnEditEnable As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblAccessRightsCompanyRowChanging As tblAccessRightsCompanyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblAccessRightsCompanyRowChanged As tblAccessRightsCompanyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblAccessRightsCompanyRowDeleting As tblAccessRightsCompanyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblAccessRightsCompanyRowDeleted As tblAccessRightsCompanyRowChangeEventHandler
        
    End Class
    
End Class
