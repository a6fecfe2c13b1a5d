''' <summary>
''' Transaction approval report: the transactions with their approval mark.
''' </summary>
Public Class rptTransApproval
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
        AddFormula("SuppressPayRate", "True")
        AddFormula("GTitleVac", """Vac""")
        AddFormula("GTitleSick", """Sick""")
        AddFormula("GTitleHol", """Hol""")
        AddFormula("GTitlePTO", """PTO""")
        AddFormula("GTitleJury", """Jury""")
        AddFormula("GTitleBerv", """Berv""")
        AddHeader("Transaction Approval Report")
        AddHeader("@ModTransReportHeader")
        AddHeader("@ModDateFrom")
        AddColumn("Date", "@FormatTransDate", 11, "DATE")
        AddColumn("Day", "@FormatTransDOW", 5, "DOW")
        AddColumn("In", "@FormatTransTime", 10, "TIME")
        AddColumn("Out", "CalcAsOUT", 10, "TIME")
        AddColumn("Total", "TransTotal", 8, "HOURS")
        AddColumn("Approved", "Approved", 9)
        AddColumn("Pay Rate", "PayRate", 10, "0.00", "SuppressPayRate")
        AddGroupFooter("Employee Signature: ______________________________", "EmployeeSignature")
        AddGroupFooter("Supervisor Signature: ____________________________", "SupervisorSignature")
        SortFields = "CalcAsTransDate"
    End Sub

End Class
