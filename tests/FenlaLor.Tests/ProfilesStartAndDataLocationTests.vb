Imports System.IO
Imports Microsoft.Win32
Imports Xunit
Imports FenlaLor

''' <summary>
''' A start on a database that holds profiles and punches, as modMain runs the program.
''' </summary>
Public Class ProfilesStartAndDataLocationTests

    Private Shared Sub Click(ByVal f As Form, ByVal name As String)
        StartDriver.Find(Of Button)(f, name).PerformClick()
    End Sub

    <Fact>
    Public Sub SecondStart_WithHourlyAndSalariedProfiles_ListsBothAndInsertsTheSalary()
        Using drv As New StartDriver
            drv.MakeDataFolder()
            Dim db As String = drv.Root & "tpData.mdb"
            Dim key As RegistryKey = Registry.CurrentUser.CreateSubKey(StartDriver.SettingsKey & "\DataPath")
            key.SetValue("0", drv.Root)
            key.Close()
            StartDriver.Sql(db, "UPDATE tblSystem SET SerialNumber = 'Eval-3010'")
            StartDriver.Sql(db, "INSERT INTO tblPayType (idxPayType, NamePayType, OTQualify, ptrOvertime, SickQualify, VacQualify, HolQualify, PTOQualify, JuryQualify, BereavementQualify, Hourly, SalaryFixed, SalaryHours, SortPriority) VALUES (2, 'Salary', 0, 1, 0, 0, 1, 0, 0, 0, 0, 0, 40, 2)")
            StartDriver.Sql(db, "UPDATE tblHolidays SET Date1 = @p0, Date1Hours = 480", Now.Date.AddDays(-1))
            For Each p As Object() In {New Object() {11, 41, "Hourly, Pat", 1}, New Object() {12, 42, "Salaried, Lee", 2}}
                StartDriver.Sql(db, "INSERT INTO tblProfile (idxProfile, UserID, NameDisplay, NameLong, Active, IDEnable, SnapToEnable, OnTimeEnable, AutoLunch, ProfileType, Deleted, ptrCompany, ptrShift, ptrDepartment, ptrLocation, ptrPayType, ptrHoliday, ptrPerson, PayRate) " &
                                    "VALUES (@p0, @p1, @p2, @p2, 1, 1, 0, 0, 0, 0, 0, 1, 1, 1, 1, @p3, 1, @p0, 10)", p)
                StartDriver.Sql(db, "INSERT INTO tblPerson (idxPerson, NameLong, Deleted) VALUES (@p0, @p1, 0)", p(0), p(2))
            Next
            For Each t As Object() In {New Object() {101, 1, Now.Date.AddHours(8)}, New Object() {102, 0, Now.Date.AddHours(12)}}
                StartDriver.Sql(db, "INSERT INTO tblTransactions (idxTransaction, ptrProfile, Status, TransDate, CalcAsTransDate, TransType, StationName, Ignore, Snapped, LeaveUnSnapped, AutoLunchValue, SuppressLunch, DollarAmount, TimeAmount, Deleted, NotCurrent, ptrCompany, ptrShift, ptrDepartment, ptrLocation) " &
                                    "VALUES (@p0, 11, @p1, @p2, @p2, 3, 'PC', 0, 0, 0, 0, 0, 0, 0, 0, 0, 1, 1, 1, 1)", t)
            Next

            Dim listed As New List(Of String)
            drv.OnForm(Of SelectLanguage)(Sub(f) Click(f, "btnOK"))
            drv.OnForm(Of renlaTia.FrmLogon)(Sub(f)
                                                 StartDriver.Find(Of TextBox)(f, "txtLoginName").Text = "Administrator"
                                                 Click(f, "btnOK")
                                             End Sub)
            drv.OnForm(Of WizRegNumber)(Sub(f) Click(f, "btnEvaluation"))
            drv.Answer(DialogResult.OK)
            drv.OnForm(Of DiaVersionSelection)(Sub(f)
                                                   StartDriver.Find(Of RadioButton)(f, "rbProfessional").Checked = True
                                                   Click(f, "btnContinue")
                                               End Sub)
            drv.Answer(DialogResult.OK)
            drv.OnForm(Of FrmMain)(Sub(f)
                                       For Each row As DataGridViewRow In StartDriver.Find(Of DataGridView)(f, "dgvProfile").Rows
                                           listed.Add(CStr(row.Cells("ColProfileName").Value))
                                       Next
                                       f.Close()
                                   End Sub)
            drv.Run(Sub() StartDriver.CallModule("modMain", "main"))

            Assert.Equal("New Holidays have been inserted.", drv.Messages(1))
            Assert.Equal({"Hourly, Pat", "Salaried, Lee"}, listed.ToArray())
            ' The salaried profile alone gets its holiday (type 12) and 40 salary hours (type 22), in minutes.
            Assert.Equal("12:12:480,12:22:2400", CStr(StartDriver.Sql(db, "SELECT GROUP_CONCAT(CAST(ptrProfile AS INTEGER) || ':' || TransType || ':' || TransTotal) FROM (SELECT * FROM tblTransactions WHERE TransType <> 3 ORDER BY TransType)")))
        End Using
    End Sub

End Class
