''' <summary>
''' Weekly report: each profile's transactions with the daily and weekly running totals.
''' </summary>
Public Class rptWeekly
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        AddTable("tblTransactions1", _
            "NameCompany", "NameLocation", "NameDepartment", "NameShift", "NamePayType", "NameLong", _
            "UserID", "StationName", "TransDate", "CalcAsTransDate", "TransDateOUT", "CalcAsOUT", _
            "Status", "TransType", "TransTotal", "DailyTotal", "WeekTotal", "RegularTime", _
            "OT1Total", "OT2Total", "OT3Total", "PayRate", "Approved", "OnTimeStatus", _
            "OnTimeAmount", "Note")
        AddGroup("tblTransactions1", "NameCompany")
        AddGroup("tblTransactions1", "NameLong", "PageBreak")
        AddFormula("ModDateFrom", """""")
        AddFormula("ModTransReportHeader", """""")
        AddFormula("FormatTransDate", "{tblTransactions1.CalcAsTransDate}")
        AddFormula("FormatTransDOW", "{tblTransactions1.CalcAsTransDate}")
        AddFormula("FormatTransTime", "{tblTransactions1.CalcAsTransDate}")
        AddFormula("AMPM", "False")
        AddFormula("PageBreak", "False")
        AddFormula("EmployeeSignature", "True")
        AddFormula("SupervisorSignature", "True")
        AddHeader("Weekly Report")
        AddHeader("@ModTransReportHeader")
        AddHeader("@ModDateFrom")
        AddColumn("Date", "@FormatTransDate", 11, "DATE")
        AddColumn("Day", "@FormatTransDOW", 5, "DOW")
        AddColumn("In", "@FormatTransTime", 10, "TIME")
        AddColumn("Out", "CalcAsOUT", 10, "TIME")
        AddColumn("Total", "TransTotal", 8, "HOURS")
        AddColumn("Daily", "DailyTotal", 8, "HOURS")
        AddColumn("Week", "WeekTotal", 8, "HOURS")
        AddGroupFooter("Employee Signature: ______________________________", "EmployeeSignature")
        AddGroupFooter("Supervisor Signature: ____________________________", "SupervisorSignature")
        SortFields = "CalcAsTransDate"
    End Sub

End Class
