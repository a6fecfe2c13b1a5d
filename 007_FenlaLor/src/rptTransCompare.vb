''' <summary>
''' Comparison report: each transaction's raw time beside its time with rules applied.
''' </summary>
Public Class rptTransCompare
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
        AddFormula("AMPM", "False")
        AddFormula("SuppressPayRate", "True")
        AddFormula("PageBreak", "False")
        AddFormula("EmployeeSignature", "True")
        AddFormula("SupervisorSignature", "True")
        AddFormula("GTitleVac", """Vac""")
        AddFormula("GTitleSick", """Sick""")
        AddFormula("GTitleHol", """Hol""")
        AddFormula("GTitlePTO", """PTO""")
        AddFormula("GTitleJury", """Jury""")
        AddFormula("GTitleBerv", """Berv""")
        AddHeader("Comparison Report")
        AddHeader("@ModDateFrom")
        AddColumn("Date", "TransDate", 11, "DATE")
        AddColumn("Day", "TransDate", 5, "DOW")
        AddColumn("In Raw", "TransDate", 10, "TIME")
        AddColumn("In Rules", "CalcAsTransDate", 10, "TIME")
        AddColumn("Out Raw", "TransDateOUT", 10, "TIME")
        AddColumn("Out Rules", "CalcAsOUT", 10, "TIME")
        AddColumn("Total", "TransTotal", 8, "HOURS")
        AddColumn("Pay Rate", "PayRate", 10, "0.00", "SuppressPayRate")
        AddGroupFooter("Employee Signature: ______________________________", "EmployeeSignature")
        AddGroupFooter("Supervisor Signature: ____________________________", "SupervisorSignature")
        SortFields = "TransDate"
    End Sub

End Class
