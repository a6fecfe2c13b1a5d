Imports System.Globalization
Imports System.IO
Imports System.Threading
Imports Xunit
Imports FenlaLor

''' <summary>
''' Periods > Extract under a US region with its buffers, the AM/PM switch on the transaction grid,
''' a Company-access read-only login and PC Administration's Remove, each from the program's start
''' (FrmMain's Load: login, evaluation) on a data folder with two profiles and last week's punches.
''' </summary>
Public Class PeriodsAccessLicenceTests
    Implements IDisposable

    ''' <summary>
    ''' Shared helper that builds the data folder, logs in, clicks menus and answers dialogs; it is
    ''' disposed last in Dispose, after the form it started is closed.
    ''' </summary>
    Private ReadOnly drv As New StartDriver
    ''' <summary>
    ''' Field initializers run before the constructor body, so this holds the thread's culture from
    ''' before the switch to en-US below, and Dispose restores it.
    ''' </summary>
    Private ReadOnly savedCulture As CultureInfo = Thread.CurrentThread.CurrentCulture
    Private ReadOnly db As String
    ''' <summary>
    ''' Subtracting DayOfWeek goes back to this week's Sunday, and the extra seven days reach the
    ''' Sunday before it. For example, a Wednesday (DayOfWeek 3) goes back ten days. The period
    ''' under test therefore runs from that Sunday through the Saturday six days later.
    ''' </summary>
    Private ReadOnly weekStart As Date = Today.AddDays(-7 - Today.DayOfWeek)
    Private main As FrmMain

    Public Sub New()
        ' en-US fixes the strings the asserts compare against: ToShortDateString gives
        ' month/day/year, and the pickers show 12-hour times such as "11:59 PM".
        Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
        drv.MakeDataFolder()
        ' Path is joined by plain concatenation, so drv.Root is expected to end with a separator.
        db = drv.Root & "tpData.mdb"
        drv.UseDatabase(db)
        ' Every login user gets the password "secret", which each StartMain call below passes with
        ' "Administrator".
        StartDriver.Sql(db, "UPDATE tblAccessUsers SET Password = 'secret'")
        StartDriver.Sql(db, "UPDATE tblSystem SET SerialNumber = 'Eval-3010', SuppressSalaryInsert = 1")
        For p As Integer = 1 To 2
            ' Profile p belongs to company p and person p. Profile 2 is therefore the only one in
            ' company 2, which the company-access test relies on when it expects to see just
            ' "Person 2".
            StartDriver.Sql(db, "INSERT INTO tblProfile (idxProfile, UserID, NameDisplay, NameLong, Active, ptrCompany, ptrShift, ptrDepartment, ptrPayType, ptrLocation, ptrHoliday, PayRate, Deleted, ptrPerson) " &
                            "VALUES (@p0, @p0, @p1, @p1, 1, @p0, 1, 1, 1, 1, 1, 10, 0, @p0)", p, "Person " & p)
        Next
        ' Company 1: Monday 13:00 to 16:30, and Saturday 23:00 to Sunday 0:20 across the period's end.
        Dim punches() As Date = {weekStart.AddDays(1).AddHours(13), weekStart.AddDays(1).AddHours(16.5), weekStart.AddDays(6).AddHours(23), weekStart.AddDays(7).AddMinutes(20)}
        ' Status alternates because Mod binds tighter than minus: i = 0, 1, 2, 3 gives 1, 0, 1, 0.
        ' All four punches belong to profile 1 in company 1, and the last one falls on the Sunday
        ' after the period's Saturday.
        For i As Integer = 0 To punches.Length - 1
            ' Dates go in as "yyyy-MM-dd HH:mm:ss" text, which keeps the stored value independent
            ' of the en-US culture set above.
            StartDriver.Sql(db, "INSERT INTO tblTransactions (idxTransaction, ptrProfile, Status, TransDate, CalcAsTransDate, TransType, ptrCompany, Deleted, NotCurrent, StationName) " &
                            "VALUES (@p0, 1, @p1, @p2, @p2, 1, 1, 0, 0, 'PC')", i + 1, 1 - i Mod 2, punches(i).ToString("yyyy-MM-dd HH:mm:ss"))
        Next
        ' Registered only after every row is written, so the program's start sees the finished
        ' data folder.
        drv.RegisterDataFolder()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Only tests that started the program have a main form to close; the user-editor test
        ' never sets it.
        If main IsNot Nothing Then main.Close() : main.Dispose()
        Thread.CurrentThread.CurrentCulture = savedCulture
        ' The next test starts with the full access a new process has.
        GetType(FrmMain).Assembly.GetType("FenlaLor.TransMod").GetField("tpAccessType").SetValue(Nothing, "Full")
        ' Runs after the form is closed and the access field is reset, so the driver is torn down
        ' last.
        drv.Dispose()
    End Sub

    <Fact>
    Public Sub Extract_OpensOnLastWeekUnderUsRegionKeepsAReversedRangeAndTakesTheOutBuffer()
        ' Each OnForm and Answer is queued before the menu click that brings up its form or
        ' message. The handlers therefore run in the order listed when those windows appear.
        main = drv.StartMain("Administrator", "secret")
        drv.OnForm(Of ModifyDefaultPayPeriodBuffers)(Sub(f)
                                                         ' Sets the out buffer to 30, which the extraction
                                                         ' below is expected to take into account.
                                                         StartDriver.Find(Of NumericUpDown)(f, "numUDOutBuffer").Value = 30
                                                         StartDriver.Find(Of Button)(f, "btnOK").PerformClick()
                                                     End Sub)
        drv.ClickMenu(main, "mnuInOutBufferSetup")
        Dim weekEnd As String = weekStart.AddDays(6).ToShortDateString
        drv.OnForm(Of DiaExtract)(Sub(f)
                                      Assert.Equal(weekStart.ToShortDateString, StartDriver.Find(Of Label)(f, "lblDateStart").Text)
                                      ' With en-US culture the end time shows in 12-hour form; the
                                      ' same check after the AM/PM switch expects "23:59".
                                      Assert.Equal("11:59 PM", StartDriver.Find(Of DateTimePicker)(f, "dtpTimeEnd").Text)
                                      StartDriver.Find(Of Label)(f, "lblDateEnd").Text = weekStart.AddDays(-1).ToShortDateString
                                      StartDriver.Find(Of Button)(f, "btnOK").PerformClick()
                                  End Sub)
        ' Dismisses the reversed-range warning queued for by the first DiaExtract handler.
        drv.Answer(DialogResult.OK)
        ' Still open after the warning: the corrected range is extracted without a backup.
        drv.OnForm(Of DiaExtract)(Sub(f)
                                      StartDriver.Find(Of Label)(f, "lblDateEnd").Text = weekEnd
                                      StartDriver.Find(Of Button)(f, "btnOK").PerformClick()
                                  End Sub)
        ' No is the answer to the prompt that follows the corrected range, so the extraction runs
        ' without a backup.
        drv.Answer(DialogResult.No)
        drv.ClickMenu(main, "mnuExtract")
        Assert.Contains("The start date must be before the end date.", drv.Messages)
        ' Read after the extraction so it points at the period folder that extraction just
        ' created.
        Dim periodDb As String = LastWeekDb
        Assert.Equal(4L, CLng(StartDriver.Sql(periodDb, "SELECT COUNT(*) FROM tblTransactions")))
        ' After extracting, the main window's caption names the pay period that is now open.
        Assert.StartsWith("Pay Period:", main.Text)

        ' 24-hour time: the dialog opens as well.
        drv.ClickMenu(main, "mnuAMPM")
        ' Only checks that the dialog opens and shows 24-hour time, then cancels so nothing more
        ' is extracted.
        drv.OnForm(Of DiaExtract)(Sub(f)
                                      Assert.Equal("23:59", StartDriver.Find(Of DateTimePicker)(f, "dtpTimeEnd").Text)
                                      f.DialogResult = DialogResult.Cancel
                                  End Sub)
        drv.ClickMenu(main, "mnuExtract")
    End Sub

    ''' <summary>The tpData.mdb of last week's period folder, once extracted.</summary>
    Private ReadOnly Property LastWeekDb As String
        Get
            ' The period folder is named from the first and last day of the week, both in
            ' yyyy-MM-dd form and joined by " to ", under the data folder's Company directory.
            Return Path.Combine(drv.Root, "Company", weekStart.ToString("yyyy-MM-dd") & " to " & weekStart.AddDays(6).ToString("yyyy-MM-dd"), "tpData.mdb")
        End Get
    End Property

    ''' <summary>Starts the program and extracts last week, which opens that period.</summary>
    Private Sub StartAndExtractLastWeek()
        main = drv.StartMain("Administrator", "secret")
        drv.OnForm(Of DiaExtract)(Sub(f)
                                      ' Only the end date changes; the start already defaults to
                                      ' weekStart, as the extract test asserts.
                                      StartDriver.Find(Of Label)(f, "lblDateEnd").Text = weekStart.AddDays(6).ToShortDateString
                                      StartDriver.Find(Of Button)(f, "btnOK").PerformClick()
                                  End Sub)
        drv.Answer(DialogResult.No)
        drv.ClickMenu(main, "mnuExtract")
    End Sub

    <Fact>
    Public Sub ChangePastPeriodDates_ThenReverseExtraction_MovesTheRenamedPeriodBack()
        StartAndExtractLastWeek()
        ' OK on the open-period dialog keeps its default choice, which is the single period just
        ' extracted.
        drv.OnForm(Of DiaOpenPayPeriod)(Sub(f) StartDriver.Find(Of Button)(f, "btnOK").PerformClick())
        drv.OnForm(Of SelectStartAndEndDates)(Sub(f)
                                                  ' Moves the period's end one day later, so the
                                                  ' folder has to be renamed before the reverse
                                                  ' extraction.
                                                  StartDriver.Find(Of DateTimePicker)(f, "dtpEnd").Value = weekStart.AddDays(7)
                                                  StartDriver.Find(Of Button)(f, "OK_Button").PerformClick()
                                              End Sub)
        drv.ClickMenu(main, "mnuChangePastPeriodDates")
        ' Yes is queued for the prompt raised by the reverse-extraction click that follows.
        drv.Answer(DialogResult.Yes)
        drv.ClickMenu(main, "mnuReverseExtraction")
        Assert.Equal(4L, CLng(StartDriver.Sql(db, "SELECT COUNT(*) FROM tblTransactions")))
        ' After the reversal no period folder remains and all four punches are back in the current
        ' data, so the renamed folder was found and moved back.
        Assert.Empty(Directory.GetDirectories(Path.Combine(drv.Root, "Company")))
    End Sub

    <Fact>
    Public Sub ChangePastPeriodDates_ToTheDatesOfAnotherPeriod_ChangesNeitherPeriod()
        StartAndExtractLastWeek()
        Dim periodDb As String = LastWeekDb
        ' The week before is a period of its own.
        Dim otherName As String = weekStart.AddDays(-7).ToString("yyyy-MM-dd") & " to " & weekStart.AddDays(-1).ToString("yyyy-MM-dd")
        Dim otherDb As String = Path.Combine(drv.Root, "Company", otherName, "tpData.mdb")
        Directory.CreateDirectory(Path.GetDirectoryName(otherDb))
        File.Copy(periodDb, otherDb)
        ' The copied database is given the earlier week's dates, so both folder name and contents
        ' look like a real earlier period.
        StartDriver.Sql(otherDb, "UPDATE tblSystem SET StartDatePeriod = @p0, EndDatePeriod = @p1", weekStart.AddDays(-7), weekStart.AddDays(-1))
        drv.OnForm(Of DiaOpenPayPeriod)(Sub(f)
                                            Dim periods As ComboBox = StartDriver.Find(Of ComboBox)(f, "cboxDates")
                                            ' Picks the extracted period by its folder name, since
                                            ' the combo box now lists both periods.
                                            periods.SelectedIndex = periods.Items.IndexOf(Path.GetFileName(Path.GetDirectoryName(periodDb)))
                                            StartDriver.Find(Of Button)(f, "btnOK").PerformClick()
                                        End Sub)
        drv.OnForm(Of SelectStartAndEndDates)(Sub(f)
                                                  StartDriver.Find(Of DateTimePicker)(f, "dtpStart").Value = weekStart.AddDays(-7)
                                                  StartDriver.Find(Of DateTimePicker)(f, "dtpEnd").Value = weekStart.AddDays(-1)
                                                  ' Asks for exactly the other period's dates, so the
                                                  ' rename would reuse that period's folder.
                                                  StartDriver.Find(Of Button)(f, "OK_Button").PerformClick()
                                              End Sub)
        drv.Answer(DialogResult.OK)
        drv.ClickMenu(main, "mnuChangePastPeriodDates")
        Assert.Contains("Directory already exists.", drv.Messages)
        Assert.Equal(weekStart, CDate(StartDriver.Sql(periodDb, "SELECT StartDatePeriod FROM tblSystem")).Date)
        ' Both periods keep their own start dates, so the refused rename changed neither database.
        Assert.Equal(weekStart.AddDays(-7), CDate(StartDriver.Sql(otherDb, "SELECT StartDatePeriod FROM tblSystem")).Date)
    End Sub

    <Fact>
    Public Sub ChangePastPeriodDates_CancelOnTheDates_KeepsTheDataThatWasOpen()
        StartAndExtractLastWeek()
        Dim periodDb As String = LastWeekDb
        ' Cancelled once with the past period open, once with the current data open; an IN punch follows each.
        For Each current As Boolean In New Boolean() {False, True}
            ' The second pass switches back to the current data first, so the cancel is tried with
            ' each kind of data open.
            If current Then drv.ClickMenu(main, "mnuOpenCurrent")
            drv.OnForm(Of DiaOpenPayPeriod)(Sub(f) StartDriver.Find(Of Button)(f, "btnOK").PerformClick())
            ' Cancelling the dates must leave open whichever data was open before, and the punch
            ' inserted next shows which one that is.
            drv.OnForm(Of SelectStartAndEndDates)(Sub(f) f.DialogResult = DialogResult.Cancel)
            drv.ClickMenu(main, "mnuChangePastPeriodDates")
            drv.OnForm(Of InsertPunchTransaction)(Sub(f) StartDriver.Find(Of Button)(f, "btnQuitSave").PerformClick())
            drv.ClickMenu(main, "mnuInsertInTransaction")
        Next
        ' Three punches were extracted; Sunday's 0:20 OUT stayed in the current data.
        Assert.Equal(4L, CLng(StartDriver.Sql(periodDb, "SELECT COUNT(*) FROM tblTransactions")))
        Assert.Equal(2L, CLng(StartDriver.Sql(db, "SELECT COUNT(*) FROM tblTransactions")))
    End Sub

    <Fact>
    Public Sub AmPm_SwitchesTheGridTimes()
        main = drv.StartMain("Administrator", "secret")
        Dim grid As DataGridView = StartDriver.Find(Of DataGridView)(main, "dgvTrans")
        ' Row 0 holds the Monday 13:00 punch, so its time reads "1:00 PM" before the switch and
        ' "13:00" after it.
        Assert.Equal("1:00 PM", grid("ColCalcAsTime", 0).FormattedValue)
        drv.ClickMenu(main, "mnuAMPM")
        Assert.Equal("13:00", grid("ColCalcAsTime", 0).FormattedValue)
        ' The transaction date column also takes the 24-hour form, after the short date.
        Assert.Equal(weekStart.AddDays(1).ToShortDateString & " 13:00", grid("ColTransDate", 0).FormattedValue)
    End Sub

    <Fact>
    Public Sub CompanyAccessReadOnlyUser_SeesOnlyThatCompanyReadOnly()
        ' Copies company 1 row for row as company 2, "Branch", so two companies can be chosen in
        ' the rights grid.
        StartDriver.Sql(db, "INSERT INTO tblCompany SELECT 2, 'Branch', PayCycle, WeekDefinition, DayFirst, DayLast, TimePeriod, Address, Phone, Fax, TaxID, FedID, StateID, SICCode, InBuffer, OutBuffer, RoundingType, RoundingMinutes, SortPriority, Deleted FROM tblCompany")
        main = drv.StartMain("Administrator", "secret")
        drv.OnForm(Of AddOrEditUser)(Sub(f)
                                         StartDriver.Find(Of TextBox)(f, "txtLoginName").Text = "clerk"
                                         StartDriver.Find(Of TextBox)(f, "txtPassword").Text = "pw"
                                         StartDriver.Find(Of RadioButton)(f, "rbCompany").Checked = True
                                         Dim rights As DataGridView = StartDriver.Find(Of DataGridView)(f, "dgvRights")
                                         ' The private CellClick handler is called through
                                         ' reflection because setting a cell's value does not
                                         ' raise a click. Column 0 of the row whose ColIdx is 2
                                         ' selects company 2.
                                         Dim cellClick As Reflection.MethodInfo = GetType(AddOrEditUser).GetMethod("dgvRights_CellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                         For r As Integer = 0 To rights.Rows.Count - 1
                                             If CInt(rights("ColIdx", r).Value) = 2 Then cellClick.Invoke(f, New Object() {rights, New DataGridViewCellEventArgs(0, r)})
                                         Next
                                         StartDriver.Find(Of CheckBox)(f, "cboxReadOnly").Checked = True
                                         StartDriver.Find(Of Button)(f, "btnQuitSave").PerformClick()
                                     End Sub)
        ' Index 0 opens the editor for a new user. The name array lists the logins already stored
        ' and grows with each user the tests save.
        drv.Run(Sub() Call New AddOrEditUser(0, New String() {"Administrator"}).ShowDialog())
        Assert.True(CBool(StartDriver.Sql(db, "SELECT AccessCompany FROM tblAccessUsers WHERE LoginName = 'clerk'")))
        ' Exactly one right row is stored, for company 2 with EditEnable 0, because the read-only
        ' box was ticked.
        Assert.Equal(1L, CLng(StartDriver.Sql(db, "SELECT COUNT(*) FROM tblAccessRightsCompany WHERE ptrCompany = 2 AND EditEnable = 0")))
        main.Close()

        ' The same program start as before, now as the restricted user, who sees only profile 2
        ' since only it belongs to company 2.
        main = drv.StartMain("clerk", "pw")
        Dim profiles As DataGridView = StartDriver.Find(Of DataGridView)(main, "dgvProfile")
        Assert.Equal(1, profiles.Rows.Count)
        Assert.Equal("Person 2", profiles("ColProfileName", 0).FormattedValue)
        ' The module field reports editing as disabled for this read-only login.
        Assert.False(CBool(StartDriver.CallModule("TransMod", "tpSysInfo").EditEnabled))
    End Sub

    <Fact>
    Public Sub PcAdministration_RemoveDeletesTheLicenceOnOkOnly()
        Dim network As String = drv.Root & "tpNetwork.mdb"
        For Each pc As String In New String() {"PC1", "PC2"}
            ' Two licence rows give the grid a second row to select and remove.
            StartDriver.Sql(network, "INSERT INTO tbl2700 (ComputerName, EnablePassword, Password) VALUES (@p0, 0, '')", pc)
        Next
        main = drv.StartMain("Administrator", "secret")
        ' The first pass closes the dialog without OK, so the removal must not be saved. The
        ' second pass presses OK, so it must be.
        For Each ok As Boolean In New Boolean() {False, True}
            drv.OnForm(Of DiaPCAdministration)(Sub(f)
                                                   Dim grid As DataGridView = StartDriver.Find(Of DataGridView)(f, "dgvLicence")
                                                   ' Selects the second row, which holds PC2 according
                                                   ' to the assert after OK.
                                                   grid.Rows(1).Selected = True
                                                   StartDriver.Find(Of Button)(f, "btnRemove").PerformClick()
                                               End Sub)
            drv.Answer(DialogResult.Yes)
            drv.OnForm(Of DiaPCAdministration)(Sub(f)
                                                   If ok Then StartDriver.Find(Of Button)(f, "btnOK").PerformClick() Else f.Close()
                                               End Sub)
            drv.ClickMenu(main, "mnuPCAdministration")
            ' The inner ORDER BY fixes the order group_concat sees, so the result is "PC1,PC2"
            ' while both remain and "PC1" after the removal.
            Assert.Equal(If(ok, "PC1", "PC1,PC2"), CStr(StartDriver.Sql(network, "SELECT group_concat(ComputerName) FROM (SELECT ComputerName FROM tbl2700 ORDER BY 1)")))
        Next
    End Sub

    <Fact>
    Public Sub Extract_CopiesTheUsersAccessRightsIntoThePeriod()
        For Each kind As String In New String() {"Company", "Department", "Location", "Shift"}
            ' One row for user 1 and item 1 in each of the four rights tables, so the period copy
            ' of each table can be counted.
            StartDriver.Sql(db, "INSERT INTO tblAccessRights" & kind & " VALUES (1, 1, 1, 0)")
        Next
        StartAndExtractLastWeek()
        Dim periodDb As String = LastWeekDb
        For Each kind As String In New String() {"Company", "Department", "Location", "Shift"}
            ' Each table arrives in the period database with its single row.
            Assert.Equal(1L, CLng(StartDriver.Sql(periodDb, "SELECT COUNT(*) FROM tblAccessRights" & kind)))
        Next
    End Sub

    <Fact>
    Public Sub UserEditor_SavesEachRowsRightAndAnEditWithoutRights()
        StartDriver.Sql(db, "INSERT INTO tblCompany SELECT 2, 'Branch', PayCycle, WeekDefinition, DayFirst, DayLast, TimePeriod, Address, Phone, Fax, TaxID, FedID, StateID, SICCode, InBuffer, OutBuffer, RoundingType, RoundingMinutes, SortPriority, Deleted FROM tblCompany")
        Dim cellClick As Reflection.MethodInfo = GetType(AddOrEditUser).GetMethod("dgvRights_CellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' Both companies chosen: company 1 may be edited, company 2 only viewed (its View cell clicked).
        drv.OnForm(Of AddOrEditUser)(Sub(f)
                                         StartDriver.Find(Of TextBox)(f, "txtLoginName").Text = "clerk"
                                         StartDriver.Find(Of TextBox)(f, "txtPassword").Text = "pw"
                                         StartDriver.Find(Of RadioButton)(f, "rbCompany").Checked = True
                                         Dim rights As DataGridView = StartDriver.Find(Of DataGridView)(f, "dgvRights")
                                         For r As Integer = 0 To rights.Rows.Count - 1
                                             ' Column 0 chooses each company; company 2's row also
                                             ' gets its column 3 (View) cell clicked, which leaves
                                             ' it view-only.
                                             cellClick.Invoke(f, New Object() {rights, New DataGridViewCellEventArgs(0, r)})
                                             If CInt(rights("ColIdx", r).Value) = 2 Then cellClick.Invoke(f, New Object() {rights, New DataGridViewCellEventArgs(3, r)})
                                         Next
                                         StartDriver.Find(Of Button)(f, "btnQuitSave").PerformClick()
                                     End Sub)
        drv.Run(Sub() Call New AddOrEditUser(0, New String() {"Administrator"}).ShowDialog())
        Assert.Equal(1L, CLng(StartDriver.Sql(db, "SELECT COUNT(*) FROM tblAccessRightsCompany WHERE ptrCompany = 1 AND EditEnable <> 0")))
        ' Each company keeps its own setting, so the rights are saved row by row rather than as
        ' one value for all rows.
        Assert.Equal(1L, CLng(StartDriver.Sql(db, "SELECT COUNT(*) FROM tblAccessRightsCompany WHERE ptrCompany = 2 AND EditEnable = 0")))

        ' A user with no access chosen: a later change of the password is saved.
        drv.OnForm(Of AddOrEditUser)(Sub(f)
                                         StartDriver.Find(Of TextBox)(f, "txtLoginName").Text = "guest"
                                         StartDriver.Find(Of TextBox)(f, "txtPassword").Text = "pw"
                                         StartDriver.Find(Of Button)(f, "btnQuitSave").PerformClick()
                                     End Sub)
        drv.Run(Sub() Call New AddOrEditUser(0, New String() {"Administrator", "clerk"}).ShowDialog())
        ' The new user's index is read back so the editor can be reopened on that same record.
        Dim guest As Double = CDbl(StartDriver.Sql(db, "SELECT idxAccessUser FROM tblAccessUsers WHERE LoginName = 'guest'"))
        drv.OnForm(Of AddOrEditUser)(Sub(f)
                                         StartDriver.Find(Of TextBox)(f, "txtPassword").Text = "pw2"
                                         StartDriver.Find(Of Button)(f, "btnQuitSave").PerformClick()
                                     End Sub)
        ' Opening with guest's index edits the existing user, who has no rights rows; the changed
        ' password must still be written.
        drv.Run(Sub() Call New AddOrEditUser(guest, New String() {"Administrator", "clerk", "guest"}).ShowDialog())
        Assert.Equal("pw2", CStr(StartDriver.Sql(db, "SELECT Password FROM tblAccessUsers WHERE LoginName = 'guest'")))
    End Sub

End Class
