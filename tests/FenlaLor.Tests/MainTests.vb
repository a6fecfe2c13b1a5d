Imports System.IO
Imports Microsoft.Win32
Imports Xunit
Imports FenlaLor

''' <summary>
''' The program's start as FrmMain's Load runs it (modMain shows FrmMain after the language
''' choice): the first run makes the data folder, logs in, chooses the evaluation and walks the
''' setup wizard; a second start goes to the login and the main window.
''' </summary>
Public Class MainTests

    Private Shared Sub Click(ByVal f As Form, ByVal name As String)
        StartDriver.Find(Of Button)(f, name).PerformClick()
    End Sub

    Private Shared Sub LogOn(ByVal drv As StartDriver, ByVal password As String)
        drv.OnForm(Of renlaTia.FrmLogon)(Sub(f)
                                    StartDriver.Find(Of TextBox)(f, "txtLoginName").Text = "Administrator"
                                    StartDriver.Find(Of TextBox)(f, "txtPassword").Text = password
                                    Click(f, "btnOK")
                                End Sub)
    End Sub

    Private Shared Sub ChooseEvaluation(ByVal drv As StartDriver)
        drv.OnForm(Of WizRegNumber)(Sub(f) Click(f, "btnEvaluation"))
        drv.Answer(DialogResult.OK)
        drv.OnForm(Of DiaVersionSelection)(Sub(f)
                                               StartDriver.Find(Of RadioButton)(f, "rbProfessional").Checked = True
                                               Click(f, "btnContinue")
                                           End Sub)
    End Sub

    <Fact>
    Public Sub FirstRun_ThenSecondStart_ReachTheMainWindow()
        Using drv As New StartDriver
            Dim folder As String = drv.Root.TrimEnd(Path.DirectorySeparatorChar)

            drv.OnForm(Of DataLocationOptions)(Sub(f) Click(f, "btnCreateNew"))
            drv.OnForm(Of DiaDataPath)(Sub(f)
                                           StartDriver.Find(Of Label)(f, "lblDefaultDataPath").Text = folder
                                           Click(f, "btnOK")
                                       End Sub)
            ' The template's administrator has no password until the wizard sets one.
            LogOn(drv, "")
            ChooseEvaluation(drv)
            drv.OnForm(Of WizWelcome)(Sub(f) Click(f, "OK_Button"))
            drv.OnForm(Of WizPassword)(Sub(f)
                                           StartDriver.Find(Of TextBox)(f, "txtPassword").Text = "secret"
                                           StartDriver.Find(Of TextBox)(f, "txtPassword2").Text = "secret"
                                           Click(f, "btnNext")
                                       End Sub)
            drv.OnForm(Of WizPayPeriod)(Sub(f)
                                            StartDriver.Find(Of RadioButton)(f, "rbWeekly").Checked = True
                                            Click(f, "btnNext")
                                        End Sub)
            ' Back from the week page returns to the pay period page.
            drv.OnForm(Of WizWeekly)(Sub(f) Click(f, "btnBack"))
            drv.OnForm(Of WizPayPeriod)(Sub(f)
                                            StartDriver.Find(Of RadioButton)(f, "rbBiweekly").Checked = True
                                            Click(f, "btnNext")
                                        End Sub)
            drv.OnForm(Of WizWeekly)(Sub(f)
                                         StartDriver.Find(Of RadioButton)(f, "rbMonday").Checked = True
                                         Click(f, "btnNext")
                                     End Sub)
            drv.OnForm(Of WizRounding)(Sub(f)
                                           StartDriver.Find(Of RadioButton)(f, "rbRoundingNo").Checked = True
                                           StartDriver.Find(Of ComboBox)(f, "cboxRoundingMinutes").Text = "15"
                                           Click(f, "btnOK")
                                       End Sub)
            drv.OnForm(Of WizShift)(Sub(f) Click(f, "btnNext"))
            drv.OnForm(Of WizOT)(Sub(f)
                                     StartDriver.Find(Of RadioButton)(f, "rb40Yes").Checked = True
                                     StartDriver.Find(Of RadioButton)(f, "rb8No").Checked = True
                                     StartDriver.Find(Of RadioButton)(f, "rbHolNo").Checked = True
                                     StartDriver.Find(Of RadioButton)(f, "rbVacNo").Checked = True
                                     StartDriver.Find(Of RadioButton)(f, "rbSickNo").Checked = True
                                     Click(f, "btnNext")
                                 End Sub)
            drv.OnForm(Of WizHoliday)(Sub(f) Click(f, "btnNext"))
            drv.OnForm(Of WizPayTypes)(Sub(f) Click(f, "btnNext"))
            drv.OnForm(Of WizCongrats)(Sub(f) Click(f, "btnYes"))

            Dim main As New FrmMain
            Try
                drv.Run(Sub() main.Show())
                Assert.True(main.Visible, String.Join(" | ", drv.Messages))
                Assert.True(File.Exists(Path.Combine(folder, "tpData.mdb")))
                Assert.Equal("Logged in: Administrator", StartDriver.Find(Of Label)(main, "lblLogin").Text)
                Assert.True(StartDriver.Find(Of DataGridView)(main, "dgvTrans").Visible)
            Finally
                main.Close()
                main.Dispose()
            End Try

            drv.UseDatabase(Path.Combine(folder, "tpData.mdb"))
            Dim taCompany As New DSTransactionTableAdapters.tblCompanyTableAdapter
            Assert.Equal("Bi-Weekly", CStr(taCompany.GetCompanyPayCycle(1)))
            Assert.Equal(1, CInt(taCompany.GetCompanyWeekDef(1)))
            Dim taSystem As New DSTransactionTableAdapters.tblSystemTableAdapter
            Assert.Equal("Eval-3010", CStr(taSystem.GetSerialNumber()))
            ' An evaluation, not a valid registration: the serial check stays in force.
            Assert.Equal("Eval", renlaTia.ModRestore.tpValidateSerialNumber(CStr(taSystem.GetSerialNumber())))

            ' Second start: straight to the login, where a wrong password is refused.
            LogOn(drv, "wrong")
            drv.Answer(DialogResult.OK)
            LogOn(drv, "secret")
            ChooseEvaluation(drv)
            main = New FrmMain
            Try
                drv.Run(Sub() main.Show())
                Assert.Contains("not correct", drv.Messages(drv.Messages.Count - 2))
                Assert.True(main.Visible, String.Join(" | ", drv.Messages))
            Finally
                main.Close()
                main.Dispose()
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' A data folder already in use (password set, evaluation chosen) and a start to the main window.
    ''' </summary>
    Private Shared Function StartInUse(ByVal drv As StartDriver) As FrmMain
        drv.MakeDataFolder()
        drv.UseDatabase(drv.Root & "tpData.mdb")
        Dim taUsers As New DSSetupTableAdapters.tblAccessUsersTableAdapter
        taUsers.SetAdminPassword("secret")
        Dim taSystem As New DSTransactionTableAdapters.tblSystemTableAdapter
        taSystem.SetSerialNumber("Eval-3010")
        drv.RegisterDataFolder()

        LogOn(drv, "secret")
        ChooseEvaluation(drv)
        Dim main As New FrmMain
        drv.Run(Sub() main.Show())
        Return main
    End Function

    <Fact>
    Public Sub MainWindowMenus_ViewColumnsAboutAndDataLocation()
        Using drv As New StartDriver
            Dim main As FrmMain = StartInUse(drv)
            Try
                Dim dgvTrans As DataGridView = StartDriver.Find(Of DataGridView)(main, "dgvTrans")
                Dim dgvProfileList As DataGridView = StartDriver.Find(Of DataGridView)(main, "dgvProfileList")

                drv.ClickMenu(main, "mnuViewProfileList")
                Assert.True(dgvProfileList.Visible)
                Assert.False(dgvTrans.Visible)
                drv.ClickMenu(main, "mnuViewTrans")
                Assert.True(dgvTrans.Visible)
                Assert.False(dgvProfileList.Visible)

                ' The profile view's columns: Day unticked is stored and hidden.
                drv.OnForm(Of FrmColumnSelect)(Sub(f)
                                                   Dim list As CheckedListBox = StartDriver.Find(Of CheckedListBox)(f, "CLstColumns")
                                                   list.SetItemChecked(list.Items.IndexOf("Day"), False)
                                                   Click(f, "BtnOK")
                                               End Sub)
                drv.ClickMenu(main, "mnuProfileColSelect")
                Dim stored As Object = Registry.CurrentUser.OpenSubKey(StartDriver.SettingsKey & "\View Column Profile").GetValue("ColDay")
                Assert.False(CBool(stored))
                Assert.False(dgvTrans.Columns("ColDay").Visible)

                drv.OnForm(Of RaldeRel.DiaAbout)(Sub(f) Click(f, "OKButton"))
                drv.ClickMenu(main, "mnuAbout")

                ' Data location: the listed folder opened again, then the login.
                drv.OnForm(Of DataLocationOptions)(Sub(f)
                                                       StartDriver.Find(Of ListBox)(f, "lboxDataSets").SelectedIndex = 0
                                                       Click(f, "btnOpen")
                                                   End Sub)
                LogOn(drv, "secret")
                Dim messagesBefore As Integer = drv.Messages.Count
                drv.ClickMenu(main, "mnuDataLocation")
                Assert.Equal("Current Transactions", main.Text)
                Assert.Equal(messagesBefore, drv.Messages.Count)
                Assert.True(main.Visible)
            Finally
                main.Close()
                main.Dispose()
            End Try
        End Using
    End Sub

End Class
