Option Strict Off
Option Explicit On

Partial Public Class DSTransaction
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("tblCompany")) Is Nothing) Then
                MyBase.Tables.Add(New tblCompanyDataTable(ds.Tables("tblCompany")))
            End If
            If (Not (ds.Tables("tblDepartment")) Is Nothing) Then
                MyBase.Tables.Add(New tblDepartmentDataTable(ds.Tables("tblDepartment")))
            End If
            If (Not (ds.Tables("tblJob")) Is Nothing) Then
                MyBase.Tables.Add(New tblJobDataTable(ds.Tables("tblJob")))
            End If
            If (Not (ds.Tables("tblLocation")) Is Nothing) Then
                MyBase.Tables.Add(New tblLocationDataTable(ds.Tables("tblLocation")))
            End If
            If (Not (ds.Tables("tblPayType")) Is Nothing) Then
                MyBase.Tables.Add(New tblPayTypeDataTable(ds.Tables("tblPayType")))
            End If
            If (Not (ds.Tables("tblPerson")) Is Nothing) Then
                MyBase.Tables.Add(New tblPersonDataTable(ds.Tables("tblPerson")))
            End If
            If (Not (ds.Tables("tblProfile")) Is Nothing) Then
                MyBase.Tables.Add(New tblProfileDataTable(ds.Tables("tblProfile")))
            End If
            If (Not (ds.Tables("tblTotals")) Is Nothing) Then
                MyBase.Tables.Add(New tblTotalsDataTable(ds.Tables("tblTotals")))
            End If
            If (Not (ds.Tables("tblAccessRightsCompany")) Is Nothing) Then
                MyBase.Tables.Add(New tblAccessRightsCompanyDataTable(ds.Tables("tblAccessRightsCompany")))
            End If
            If (Not (ds.Tables("tblAccessRightsDepartment")) Is Nothing) Then
                MyBase.Tables.Add(New tblAccessRightsDepartmentDataTable(ds.Tables("tblAccessRightsDepartment")))
            End If
            If (Not (ds.Tables("tblAccessRightsLocation")) Is Nothing) Then
                MyBase.Tables.Add(New tblAccessRightsLocationDataTable(ds.Tables("tblAccessRightsLocation")))
            End If
            If (Not (ds.Tables("tblAccessRightsShift")) Is Nothing) Then
                MyBase.Tables.Add(New tblAccessRightsShiftDataTable(ds.Tables("tblAccessRightsShift")))
            End If
            If (Not (ds.Tables("tblAccessUsers")) Is Nothing) Then
                MyBase.Tables.Add(New tblAccessUsersDataTable(ds.Tables("tblAccessUsers")))
            End If
            If (Not (ds.Tables("tblJury")) Is Nothing) Then
                MyBase.Tables.Add(New tblJuryDataTable(ds.Tables("tblJury")))
            End If
            If (Not (ds.Tables("tblPTO")) Is Nothing) Then
                MyBase.Tables.Add(New tblPTODataTable(ds.Tables("tblPTO")))
            End If
            If (Not (ds.Tables("tblVacation")) Is Nothing) Then
                MyBase.Tables.Add(New tblVacationDataTable(ds.Tables("tblVacation")))
            End If
            If (Not (ds.Tables("tblShift")) Is Nothing) Then
                MyBase.Tables.Add(New tblShiftDataTable(ds.Tables("tblShift")))
            End If
            If (Not (ds.Tables("tblSystem")) Is Nothing) Then
                MyBase.Tables.Add(New tblSystemDataTable(ds.Tables("tblSystem")))
            End If
            If (Not (ds.Tables("tblHolidays")) Is Nothing) Then
                MyBase.Tables.Add(New tblHolidaysDataTable(ds.Tables("tblHolidays")))
            End If
            If (Not (ds.Tables("tblOvertime")) Is Nothing) Then
                MyBase.Tables.Add(New tblOvertimeDataTable(ds.Tables("tblOvertime")))
            End If
            If (Not (ds.Tables("tblTransactions1")) Is Nothing) Then
                MyBase.Tables.Add(New tblTransactions1DataTable(ds.Tables("tblTransactions1")))
            End If
            If (Not (ds.Tables("tblWarnings")) Is Nothing) Then
                MyBase.Tables.Add(New tblWarningsDataTable(ds.Tables("tblWarnings")))
            End If
            If (Not (ds.Tables("tblDaily")) Is Nothing) Then
                MyBase.Tables.Add(New tblDailyDataTable(ds.Tables("tblDaily")))
            End If
            If (Not (ds.Tables("tblWeekly")) Is Nothing) Then
                MyBase.Tables.Add(New tblWeeklyDataTable(ds.Tables("tblWeekly")))
            End If
            If (Not (ds.Tables("tblProfile1")) Is Nothing) Then
                MyBase.Tables.Add(New tblProfile1DataTable(ds.Tables("tblProfile1")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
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
        Me.tabletblProfile = CType(MyBase.Tables("tblProfile"),tblProfileDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblProfile) Is Nothing) Then
                Me.tabletblProfile.InitVars
            End If
        End If
        Me.tabletblTotals = CType(MyBase.Tables("tblTotals"),tblTotalsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTotals) Is Nothing) Then
                Me.tabletblTotals.InitVars
            End If
        End If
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
        Me.tabletblAccessUsers = CType(MyBase.Tables("tblAccessUsers"),tblAccessUsersDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblAccessUsers) Is Nothing) Then
                Me.tabletblAccessUsers.InitVars
            End If
        End If
        Me.tabletblJury = CType(MyBase.Tables("tblJury"),tblJuryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblJury) Is Nothing) Then
                Me.tabletblJury.InitVars
            End If
        End If
        Me.tabletblPTO = CType(MyBase.Tables("tblPTO"),tblPTODataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPTO) Is Nothing) Then
                Me.tabletblPTO.InitVars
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
        Me.tabletblTransactions1 = CType(MyBase.Tables("tblTransactions1"),tblTransactions1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTransactions1) Is Nothing) Then
                Me.tabletblTransactions1.InitVars
            End If
        End If
        Me.tabletblWarnings = CType(MyBase.Tables("tblWarnings"),tblWarningsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblWarnings) Is Nothing) Then
                Me.tabletblWarnings.InitVars
            End If
        End If
        Me.tabletblDaily = CType(MyBase.Tables("tblDaily"),tblDailyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblDaily) Is Nothing) Then
                Me.tabletblDaily.InitVars
            End If
        End If
        Me.tabletblWeekly = CType(MyBase.Tables("tblWeekly"),tblWeeklyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblWeekly) Is Nothing) Then
                Me.tabletblWeekly.InitVars
            End If
        End If
        Me.tabletblProfile1 = CType(MyBase.Tables("tblProfile1"),tblProfile1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblProfile1) Is Nothing) Then
                Me.tabletblProfile1.InitVars
            End If
        End If
        Me.relationtblCompanytblProfile = Me.Relations("tblCompanytblProfile")
        Me.relationtblDepartmenttblProfile = Me.Relations("tblDepartmenttblProfile")
        Me.relationtblLocationtblProfile = Me.Relations("tblLocationtblProfile")
        Me.relationtblPayTypetblProfile = Me.Relations("tblPayTypetblProfile")
        Me.relationtblPersontblProfile = Me.Relations("tblPersontblProfile")
        Me.relationtblAccessUserstblAccessRightsCompany = Me.Relations("tblAccessUserstblAccessRightsCompany")
        Me.relationtblCompanytblAccessRightsCompany = Me.Relations("tblCompanytblAccessRightsCompany")
        Me.relationtblAccessUserstblAccessRightsDepartment = Me.Relations("tblAccessUserstblAccessRightsDepartment")
        Me.relationtblDepartmenttblAccessRightsDepartment = Me.Relations("tblDepartmenttblAccessRightsDepartment")
        Me.relationtblAccessUserstblAccessRightsLocation = Me.Relations("tblAccessUserstblAccessRightsLocation")
        Me.relationtblLocationtblAccessRightsLocation = Me.Relations("tblLocationtblAccessRightsLocation")
        Me.relationtblAccessUserstblAccessRightsShift = Me.Relations("tblAccessUserstblAccessRightsShift")
        Me.relationtblShifttblProfile = Me.Relations("tblShifttblProfile")
        Me.relationtblShifttblAccessRightsShift = Me.Relations("tblShifttblAccessRightsShift")
        Me.relationtblHolidaystblProfile = Me.Relations("tblHolidaystblProfile")
        Me.relationtblOvertimetblPayType = Me.Relations("tblOvertimetblPayType")
        Me.relationtblCompanytblTransactions1 = Me.Relations("tblCompanytblTransactions1")
        Me.relationtblDepartmenttblTransactions1 = Me.Relations("tblDepartmenttblTransactions1")
        Me.relationtblJobtblTransactions1 = Me.Relations("tblJobtblTransactions1")
        Me.relationtblLocationtblTransactions1 = Me.Relations("tblLocationtblTransactions1")
        Me.relationtblProfiletblTransactions1 = Me.Relations("tblProfiletblTransactions1")
        Me.relationtblShifttblTransactions1 = Me.Relations("tblShifttblTransactions1")
        Me.relationtblProfiletblTransactions = Me.Relations("tblProfiletblTransactions")
        Me.relationtblCompanytblProfile1 = Me.Relations("tblCompanytblProfile1")
        Me.relationtblDepartmenttblProfile1 = Me.Relations("tblDepartmenttblProfile1")
        Me.relationtblHolidaystblProfile1 = Me.Relations("tblHolidaystblProfile1")
        Me.relationtblLocationtblProfile1 = Me.Relations("tblLocationtblProfile1")
        Me.relationtblPayTypetblProfile1 = Me.Relations("tblPayTypetblProfile1")
        Me.relationtblPersontblProfile1 = Me.Relations("tblPersontblProfile1")
        Me.relationtblShifttblProfile1 = Me.Relations("tblShifttblProfile1")
    End Sub
    
End Class
