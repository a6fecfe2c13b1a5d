''' <summary>
''' On-time report: each transaction's on-time status and the minutes early or late.
''' </summary>
Public Class rptOntime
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
        AddHeader("On-Time Report")
        AddHeader("@ModTransReportHeader")
        AddHeader("@ModDateFrom")
        AddColumn("Date", "@FormatTransDate", 11, "DATE")
        AddColumn("Day", "@FormatTransDOW", 5, "DOW")
        AddColumn("In", "@FormatTransTime", 10, "TIME")
        AddColumn("Status", "OnTimeStatus", 8)
        AddColumn("Minutes", "OnTimeAmount", 8)
        SortFields = "CalcAsTransDate"
    End Sub

End Class
