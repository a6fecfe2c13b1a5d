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
            drv.RegisterDataFolder()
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

    ''' <summary>Acts on whichever of the data location's dialogs is up, so a wrong order shows in the data, not as a hang.</summary>
    Private Shared Sub DataLocationStep(ByVal f As Form, ByVal folder As String, ByVal password As String, ByVal newPassword As String)
        Select Case f.GetType().Name
            Case "DiaDataPath"
                StartDriver.Find(Of Label)(f, "lblDefaultDataPath").Text = folder
                Click(f, "btnOK")
            Case "FrmLogon"
                StartDriver.Find(Of TextBox)(f, "txtLoginName").Text = "Administrator"
                StartDriver.Find(Of TextBox)(f, "txtPassword").Text = password
                Click(f, "btnOK")
            Case "WizWelcome"
                Click(f, "OK_Button")
            Case "WizPassword"
                StartDriver.Find(Of TextBox)(f, "txtPassword").Text = newPassword
                StartDriver.Find(Of TextBox)(f, "txtPassword2").Text = newPassword
                Click(f, "btnNext")
            Case "WizPayPeriod"
                StartDriver.Find(Of RadioButton)(f, "rbBiweekly").Checked = True
                Click(f, "btnNext")
            Case "WizRounding"
                StartDriver.Find(Of RadioButton)(f, "rbRoundingYes").Checked = True
                StartDriver.Find(Of ComboBox)(f, "cboxRoundingMinutes").Text = "15"
                Click(f, "btnOK")
            Case "WizOT"
                For Each name As String In {"rb40Yes", "rb8No", "rbHolNo", "rbVacNo", "rbSickNo"}
                    StartDriver.Find(Of RadioButton)(f, name).Checked = True
                Next
                Click(f, "btnNext")
            Case "WizCongrats"
                Click(f, "btnYes")
            Case Else
                Click(f, "btnNext")
        End Select
    End Sub

    <Fact>
    Public Sub DataLocation_NewDatabase_WizardAndLoginWorkOnIt_AndTheOldOneIsOpenedAgain()
        Using drv As New StartDriver
            drv.MakeDataFolder()
            Dim a As String = drv.Root & "tpData.mdb"
            Dim b As String = drv.Root & "B"
            drv.UseDatabase(a)
            StartDriver.Sql(a, "UPDATE tblAccessUsers SET Password = 'pw1' WHERE idxAccessUser = 1")
            StartDriver.Sql(a, "UPDATE tblSystem SET SerialNumber = 'Eval-3010'")
            drv.RegisterDataFolder()
            drv.OnForm(Of renlaTia.FrmLogon)(Sub(f) DataLocationStep(f, "", "pw1", ""))
            drv.OnForm(Of WizRegNumber)(Sub(f) Click(f, "btnEvaluation"))
            drv.Answer(DialogResult.OK)
            drv.OnForm(Of DiaVersionSelection)(Sub(f) Click(f, "btnContinue"))
            Dim main As New FrmMain
            drv.Run(Sub() main.Show())
            Dim menu As ToolStripItem = CType(main.MainMenuStrip.Items(0), ToolStripMenuItem).DropDownItems.Find("mnuDataLocation", True)(0)
            Try
                ' A new database in folder B: login with the template's empty password, then the wizard.
                drv.OnForm(Of DataLocationOptions)(Sub(f) Click(f, "btnCreateNew"))
                For i As Integer = 1 To 12
                    drv.OnForm(Of Form)(Sub(f) DataLocationStep(f, b, "", "pw2"))
                Next
                drv.Run(Sub() menu.PerformClick())
                Dim answers As String = "SELECT (SELECT Password FROM tblAccessUsers WHERE idxAccessUser = 1) || ',' || PayCycle || ',' || RoundingType || ',' || RoundingMinutes FROM tblCompany WHERE idxCompany = 1"
                Assert.Equal("pw2,Bi-Weekly,1,15", CStr(StartDriver.Sql(b & "/tpData.mdb", answers)))
                Assert.Equal("pw1,Weekly,0,15", CStr(StartDriver.Sql(a, answers)))

                ' Back to A from the list with its own password, then to B with its own.
                For Each pick As String() In {New String() {"1", "pw1"}, New String() {"1", "pw2"}}
                    drv.OnForm(Of DataLocationOptions)(Sub(f)
                                                           StartDriver.Find(Of ListBox)(f, "lboxDataSets").SelectedIndex = CInt(pick(0))
                                                           Click(f, "btnOpen")
                                                       End Sub)
                    drv.OnForm(Of renlaTia.FrmLogon)(Sub(f) DataLocationStep(f, "", pick(1), ""))
                    drv.Run(Sub() menu.PerformClick())
                Next
                Assert.Equal(1, drv.Messages.Count)
                Assert.Contains(b, StartDriver.Setting("ZalvaRexConnectionString"))
            Finally
                main.Close()
                main.Dispose()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub WizardRoundingDefaults_ThenPhoneImport_StoresTheRoundedPunches()
        Using drv As New StartDriver
            drv.MakeDataFolder()
            Dim db As String = drv.Root & "tpData.mdb"
            drv.UseDatabase(db)
            drv.RegisterDataFolder()
            StartDriver.CallModule("TPRegistryMod", "TPGetDataPath")
            renlaTia.ModRestore.tpLogin.IdxUser = 1
            StartDriver.Setting("tpNetworkConnectionString") = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & drv.Root & "tpNetwork.mdb"
            StartDriver.Sql(db, "INSERT INTO tblProfile (idxProfile, UserID, NameDisplay, NameLong, Active, IDEnable, SnapToEnable, OnTimeEnable, AutoLunch, ProfileType, Deleted, ptrCompany, ptrShift, ptrDepartment, ptrLocation, ptrPayType, ptrHoliday, ptrPerson, PayRate) " &
                                "VALUES (9, 42, 'Pat', 'Smith, Pat', 1, 1, 0, 0, 0, 0, 0, 1, 1, 1, 1, 1, 1, 1, 10)")
            ' The rounding page as the wizard shows it, OK without a choice.
            drv.OnForm(Of WizRounding)(Sub(f) Click(f, "btnOK"))
            drv.Run(Sub() Call New WizRounding().ShowDialog())

            Dim phone As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "Dropbox", "ZalvaRex-Phone")
            Directory.CreateDirectory(phone)
            Dim punches As String = Path.Combine(phone, "iP" & Guid.NewGuid().ToString("N") & ".csv")
            Try
                File.WriteAllLines(punches, {"IN,42,Pat,2026-12-14 08:07:00,0,iPhone Pat", "OUT,42,Pat,2026-12-14 16:53:00,0,iPhone Pat", ""})
                drv.OnForm(Of DiaImportiPhone)(Sub(f) Click(f, "btnImport"))
                drv.Answer(DialogResult.OK)
                drv.OnForm(Of DiaImportiPhone)(Sub(f) Click(f, "btnClose"))
                drv.Run(Sub() Call New DiaImportiPhone().ShowDialog())
            Finally
                File.Delete(punches)
            End Try
            Assert.Equal("2 transactions were imported successfully!", drv.Messages(0))
            Assert.Equal("2026-12-14 08:00:00,2026-12-14 17:00:00", CStr(StartDriver.Sql(db, "SELECT GROUP_CONCAT(CalcAsTransDate) FROM (SELECT CalcAsTransDate FROM tblTransactions ORDER BY TransDate)")))
        End Using
    End Sub

End Class
