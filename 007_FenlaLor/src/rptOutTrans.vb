''' <summary>
''' Out time report: each transaction's out date and time with the out total.
''' </summary>
Public Class rptOutTrans
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        AddTable("tblTransactions1", _
            "NameCompany", "NameLocation", "NameDepartment", "NameShift", "NamePayType", "NameLong", _
            "UserID", "StationName", "TransDate", "CalcAsTransDate", "TransDateOUT", "CalcAsOUT", _
            "Status", "TransType", "TransTotal", "DailyTotal", "WeekTotal", "RegularTime", _
            "OT1Total", "OT2Total", "OT3Total", "PayRate", "Approved", "OnTimeStatus", _
            "OnTimeAmount", "Note", "OutTransTotal")
        AddGroup("tblTransactions1", "NameCompany")
        AddGroup("tblTransactions1", "NameLong")
        AddFormula("ModDateFrom", """""")
        AddFormula("FormatTransDate", "{tblTransactions1.CalcAsTransDate}")
        AddFormula("FormatTransDOW", "{tblTransactions1.CalcAsTransDate}")
        AddFormula("FormatTransTime", "{tblTransactions1.CalcAsTransDate}")
        AddFormula("FormatTransDateOUT", "{tblTransactions1.CalcAsOUT}")
        AddFormula("FormatTransDOWOUT", "{tblTransactions1.CalcAsOUT}")
        AddFormula("FormatTransTimeOUT", "{tblTransactions1.CalcAsOUT}")
        AddFormula("ModTransReportHeader", """""")
        AddFormula("AMPM", "False")
        AddHeader("Out Time Report")
        AddHeader("@ModTransReportHeader")
        AddHeader("@ModDateFrom")
        AddColumn("Date", "@FormatTransDate", 11, "DATE")
        AddColumn("Day", "@FormatTransDOW", 5, "DOW")
        AddColumn("In", "@FormatTransTime", 10, "TIME")
        AddColumn("Out Date", "@FormatTransDateOUT", 11, "DATE")
        AddColumn("Out Day", "@FormatTransDOWOUT", 8, "DOW")
        AddColumn("Out", "@FormatTransTimeOUT", 10, "TIME")
        AddColumn("Out Total", "OutTransTotal", 10, "HOURS")
        SortFields = "CalcAsTransDate"
    End Sub

End Class
