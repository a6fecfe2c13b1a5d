''' <summary>
''' Summary report with the profile's pay rate (SuppressPayRate).
''' </summary>
Public Class rptSummaryMultiPayRate
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        AddTable("tblTransactions1", _
            "NameCompany", "NameLocation", "NameDepartment", "NameShift", "NamePayType", "NameLong", _
            "UserID", "StationName", "TransDate", "CalcAsTransDate", "TransDateOUT", "CalcAsOUT", _
            "Status", "TransType", "TransTotal", "DailyTotal", "WeekTotal", "RegularTime", _
            "OT1Total", "OT2Total", "OT3Total", "PayRate", "Approved", "OnTimeStatus", _
            "OnTimeAmount", "Note")
        AddGroup("tblTransactions1", "NameCompany")
        AddGroup("tblTransactions1", "NameLong")
        AddFormula("ModDateFrom", """""")
        AddFormula("SuppressPayRate", "True")
        AddFormula("SupervisorSignature", "True")
        AddFormula("GTitleVac", """Vac""")
        AddFormula("GTitleSick", """Sick""")
        AddFormula("GTitleHol", """Hol""")
        AddFormula("GTitlePTO", """PTO""")
        AddFormula("GTitleJury", """Jury""")
        AddFormula("GTitleBerv", """Berv""")
        AddHeader("Multi-Pay Rate Summary Report")
        AddHeader("@ModDateFrom")
        AddColumn("Name", "NameLong", 28)
        AddColumn("Regular", "RegularTime", 9, "HOURS")
        AddColumn("OT1", "OT1Total", 8, "HOURS")
        AddColumn("OT2", "OT2Total", 8, "HOURS")
        AddColumn("OT3", "OT3Total", 8, "HOURS")
        AddColumn("Total", "TransTotal", 9, "HOURS")
        AddColumn("Pay Rate", "PayRate", 10, "0.00", "SuppressPayRate")
        AddGroupFooter("Supervisor Signature: ____________________________", "SupervisorSignature")
        SummaryOnly = True
    End Sub

End Class
