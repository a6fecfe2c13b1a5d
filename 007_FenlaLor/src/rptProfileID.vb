''' <summary>
''' Profile ID report: each profile's IDs, grouped by the Group By field.
''' </summary>
Public Class rptProfileID
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        AddTable("tblProfile", _
            "NameCompany", "NameLocation", "NameDepartment", "NameShift", "NamePayType", "NameLong", _
            "NameDisplay", "UserID", "AltID", "iButton", "Title", "PayRate", _
            "Active", "DateStart", "AutoLunch", "AutoLunchTime")
        AddGroup("tblProfile", "NameCompany")
        AddFormula("ModTransReportHeader", """""")
        AddFormula("ModDateFrom", """""")
        AddHeader("Profile ID Report")
        AddHeader("@ModTransReportHeader")
        AddHeader("@ModDateFrom")
        AddColumn("Name", "NameLong", 28)
        AddColumn("ID", "UserID", 10)
        AddColumn("Alt ID", "AltID", 10)
        AddColumn("iButton", "iButton", 20)
        SortFields = "NameLong"
    End Sub

End Class
