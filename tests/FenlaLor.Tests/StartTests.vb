Imports System.IO
Imports System.Globalization
Imports System.Threading
Imports Microsoft.Win32
Imports Xunit
Imports FenlaLor

''' <summary>
''' The main program's start: the language choice modMain shows first, and the rules of the setup
''' wizard's pages (the pay cycle's branch, a password mismatch), each through the program's own
''' forms. The start itself, through FrmMain, is in MainTests.
''' </summary>
Public Class StartTests

    ''' <summary>
    ''' The language dialog is driven through its own controls: a queued step picks list entry 1 and
    ''' presses OK, and the asserts then read the choice back from the registry and from the
    ''' thread's UI culture.
    ''' </summary>
    <Fact>
    Public Sub LanguageChoice_AskedOnFirstStartAndRemembered()
        Using drv As New StartDriver
            ' The test changes the thread's UI culture, which later code on this thread would
            ' read, so the Finally puts the saved culture back even when an assert fails.
            Dim saved As CultureInfo = Thread.CurrentThread.CurrentUICulture
            Try
                drv.OnForm(Of SelectLanguage)(Sub(f)
                                                  ' Entry 1 of the list is the one the asserts below
                                                  ' expect to come back as fr-CA.
                                                  StartDriver.Find(Of ComboBox)(f, "cboLanguage").SelectedIndex = 1
                                                  StartDriver.Find(Of Button)(f, "btnOK").PerformClick()
                                              End Sub)
                ' The step is queued before Run starts the code that shows the dialog; the False
                ' argument is passed as it stands.
                drv.Run(Sub() Call New SelectLanguage().LoadSettingsAndShow(False))

                ' Reading the stored name shows the choice outlives this run, which the second
                ' start relies on.
                Assert.Equal("fr-CA", CStr(Registry.CurrentUser.OpenSubKey(StartDriver.SettingsKey).GetValue("Language")))
                Assert.Equal("fr-CA", Thread.CurrentThread.CurrentUICulture.Name)
                ' The English text is the fallback every culture reads.
                Assert.Equal("Current Transactions", StartDriver.CallModule("MLString", "ml_string", 677, ""))

                ' A second start asks no more (no dialog step is queued) and keeps the choice.
                Thread.CurrentThread.CurrentUICulture = CultureInfo.InvariantCulture
                drv.Run(Sub() Call New SelectLanguage().LoadSettingsAndShow(False))
                ' The culture was set to the invariant one just before, so fr-CA here can only
                ' come from the stored setting and not from the first run.
                Assert.Equal("fr-CA", Thread.CurrentThread.CurrentUICulture.Name)
            Finally
                Thread.CurrentThread.CurrentUICulture = saved
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Each wizard page is shown on its own with one queued step, and its DialogResult is collected
    ''' in order; the stored answers are then read back through the program's typed data set and
    ''' table adapters.
    ''' </summary>
    <Fact>
    Public Sub WizardPages_SemiMonthlyCycleBranchStoresItsAnswers()
        Using drv As New StartDriver
            drv.MakeDataFolder()
            ' Points the program at the fresh tpData.mdb in the driver's folder, so the pages
            ' write to a database this test owns.
            drv.UseDatabase(drv.Root & "tpData.mdb")
            Dim results As New List(Of DialogResult)

            drv.OnForm(Of WizPassword)(Sub(f)
                                           StartDriver.Find(Of TextBox)(f, "txtPassword").Text = "secret"
                                           ' Both boxes hold the same text, so Next accepts the
                                           ' password; the next test types two different ones.
                                           StartDriver.Find(Of TextBox)(f, "txtPassword2").Text = "secret"
                                           StartDriver.Find(Of Button)(f, "btnNext").PerformClick()
                                       End Sub)
            drv.Run(Sub() results.Add(New WizPassword().ShowDialog()))

            drv.OnForm(Of WizPayPeriod)(Sub(f)
                                            StartDriver.Find(Of RadioButton)(f, "rbSemimonthly").Checked = True
                                            StartDriver.Find(Of Button)(f, "btnNext").PerformClick()
                                        End Sub)
            drv.Run(Sub() results.Add(New WizPayPeriod().ShowDialog()))

            drv.OnForm(Of WizMonthly)(Sub(f)
                                          ' The lists are set by their text; the asserts below
                                          ' expect these two entries to be stored as the days 1
                                          ' and 15.
                                          StartDriver.Find(Of ComboBox)(f, "cboxFirst").Text = "1st of Month"
                                          StartDriver.Find(Of ComboBox)(f, "cboxSecond").Text = "15th of Month"
                                          StartDriver.Find(Of Button)(f, "btnNext").PerformClick()
                                      End Sub)
            drv.Run(Sub() results.Add(New WizMonthly().ShowDialog()))

            drv.OnForm(Of WizWeekDef)(Sub(f)
                                          StartDriver.Find(Of RadioButton)(f, "rbMonday").Checked = True
                                          StartDriver.Find(Of Button)(f, "btnNext").PerformClick()
                                      End Sub)
            drv.Run(Sub() results.Add(New WizWeekDef().ShowDialog()))

            drv.OnForm(Of WizRounding)(Sub(f)
                                           StartDriver.Find(Of RadioButton)(f, "rbRoundingYes").Checked = True
                                           StartDriver.Find(Of ComboBox)(f, "cboxRoundingMinutes").Text = "15"
                                           ' The last page closes through btnOK rather than
                                           ' btnNext.
                                           StartDriver.Find(Of Button)(f, "btnOK").PerformClick()
                                       End Sub)
            drv.Run(Sub() results.Add(New WizRounding().ShowDialog()))

            ' A semi-monthly cycle answers No, which leads to the monthly page.
            Assert.Equal({DialogResult.OK, DialogResult.No, DialogResult.OK, DialogResult.OK, DialogResult.OK}, results.ToArray())
            Dim ds As New DSTransaction
            Dim taUsers As New DSTransactionTableAdapters.tblAccessUsersTableAdapter
            ' Fill loads the users table so the row with key 1 can be picked out by Select.
            taUsers.Fill(ds.tblAccessUsers)
            Assert.Equal("secret", CStr(ds.tblAccessUsers.Select("idxAccessUser = 1")(0)("Password")))
            Dim taCompany As New DSTransactionTableAdapters.tblCompanyTableAdapter
            Assert.Equal("Semi-Monthly", CStr(taCompany.GetCompanyPayCycle(1)))
            Assert.Equal(1, CInt(taCompany.GetCompanyFirstDay(1)))
            Assert.Equal(15, CInt(taCompany.GetCompanyLastDay(1)))
            ' The Monday button is stored as 1.
            Assert.Equal(1, CInt(taCompany.GetCompanyWeekDef(1)))
            ' The 15 picked in the rounding list comes back as the number 15.
            Assert.Equal(15, CInt(taCompany.GetRoundingMinutes(1)))
        End Using
    End Sub

    <Fact>
    Public Sub WizardPassword_MismatchIsRefused()
        Using drv As New StartDriver
            drv.MakeDataFolder()
            drv.UseDatabase(drv.Root & "tpData.mdb")
            ' The page is made outside Run so its DialogResult can still be read after the dialog
            ' has closed.
            Dim page As New WizPassword
            drv.OnForm(Of WizPassword)(Sub(f)
                                           StartDriver.Find(Of TextBox)(f, "txtPassword").Text = "secret"
                                           StartDriver.Find(Of TextBox)(f, "txtPassword2").Text = "other"
                                           StartDriver.Find(Of Button)(f, "btnNext").PerformClick()
                                       End Sub)
            ' Answer covers the mismatch message that btnNext raises; the second WizPassword step
            ' then leaves the page through btnExit.
            drv.Answer(DialogResult.OK)
            drv.OnForm(Of WizPassword)(Sub(f) StartDriver.Find(Of Button)(f, "btnExit").PerformClick())
            drv.Run(Sub() page.ShowDialog())

            Assert.Contains("do not match", drv.Messages(0))
            ' Leaving through btnExit gives Cancel, so the wizard would not go on to the next
            ' page.
            Assert.Equal(DialogResult.Cancel, page.DialogResult)
            Dim ds As New DSTransaction
            Dim taUsers As New DSTransactionTableAdapters.tblAccessUsersTableAdapter
            taUsers.Fill(ds.tblAccessUsers)
            ' Appending an empty string turns a DBNull password into "", so the check passes for
            ' null or empty alike: the refused password was not written.
            Assert.Equal("", CStr(ds.tblAccessUsers.Select("idxAccessUser = 1")(0)("Password") & ""))
        End Using
    End Sub

    <Fact>
    Public Sub WizardMonthly_DaysKeptOrPickedAreStored()
        Using drv As New StartDriver
            drv.MakeDataFolder()
            Dim db As String = drv.Root & "tpData.mdb"
            drv.UseDatabase(db)
            ' The query joins both days into one text such as 24,26, so one compare checks the
            ' pair.
            Dim days As String = "SELECT DayFirst || ',' || DayLast FROM tblCompany WHERE idxCompany = 1"
            ' Days away from any default, so the first run shows whether the page loads the stored
            ' days and keeps them when only Next is pressed.
            StartDriver.Sql(db, "UPDATE tblCompany SET PayCycle = 'Semi-Monthly', DayFirst = 24, DayLast = 26 WHERE idxCompany = 1")

            ' The stored days, shown again and kept.
            drv.OnForm(Of WizMonthly)(Sub(f) StartDriver.Find(Of Button)(f, "btnNext").PerformClick())
            drv.Run(Sub() Call New WizMonthly().ShowDialog())
            Assert.Equal("24,26", CStr(StartDriver.Sql(db, days)))

            ' The 18th and the 25th picked from the lists.
            drv.OnForm(Of WizMonthly)(Sub(f)
                                          ' The lists start at the 1st with index 0, so index 17
                                          ' is the 18th and index 24 the 25th, stored as 18,25.
                                          StartDriver.Find(Of ComboBox)(f, "cboxFirst").SelectedIndex = 17
                                          StartDriver.Find(Of ComboBox)(f, "cboxSecond").SelectedIndex = 24
                                          StartDriver.Find(Of Button)(f, "btnNext").PerformClick()
                                      End Sub)
            drv.Run(Sub() Call New WizMonthly().ShowDialog())
            Assert.Equal("18,25", CStr(StartDriver.Sql(db, days)))
        End Using
    End Sub

End Class
