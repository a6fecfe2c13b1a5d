''' <summary>
''' Profile detail report: each profile's settings, grouped by the Group By field.
''' </summary>
Public Class rptProfileDetail
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        AddTable("tblProfile", _
            "NameCompany", "NameLocation", "NameDepartment", "NameShift", "NamePayType", "NameLong", _
            "NameDisplay", "UserID", "AltID", "iButton", "Title", "PayRate", _
            "Active", "DateStart", "AutoLunch", "AutoLunchTime")
        AddGroup("tblProfile", "NameCompany")
        AddFormula("ModTransReportHeader", """""")
        AddFormula("ModDateFrom", """""")
        AddHeader("Profile Detail Report")
        AddHeader("@ModTransReportHeader")
        AddHeader("@ModDateFrom")
        AddColumn("Name", "NameLong", 28)
        AddColumn("Title", "Title", 14)
        AddColumn("Location", "NameLocation", 14)
        AddColumn("Department", "NameDepartment", 14)
        AddColumn("Shift", "NameShift", 12)
        AddColumn("Pay Type", "NamePayType", 12)
        AddColumn("Pay Rate", "PayRate", 10, "0.00")
        AddColumn("Start", "DateStart", 11, "DATE")
        AddColumn("Active", "Active", 7)
        SortFields = "NameLong"
    End Sub

End Class
