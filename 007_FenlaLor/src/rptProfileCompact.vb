''' <summary>
''' Compact profile report: one line per profile, grouped by the Group By field.
''' </summary>
Public Class rptProfileCompact
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        AddTable("tblProfile", _
            "NameCompany", "NameLocation", "NameDepartment", "NameShift", "NamePayType", "NameLong", _
            "NameDisplay", "UserID", "AltID", "iButton", "Title", "PayRate", _
            "Active", "DateStart", "AutoLunch", "AutoLunchTime")
        AddGroup("tblProfile", "NameCompany")
        AddFormula("ModTransReportHeader", """""")
        AddFormula("ModDateFrom", """""")
        AddHeader("Profile Report")
        AddHeader("@ModTransReportHeader")
        AddHeader("@ModDateFrom")
        AddColumn("Name", "NameLong", 28)
        AddColumn("ID", "UserID", 10)
        AddColumn("Department", "NameDepartment", 16)
        AddColumn("Shift", "NameShift", 14)
        AddColumn("Pay Type", "NamePayType", 14)
        SortFields = "NameLong"
    End Sub

End Class
