Imports System.Globalization
Imports System.IO
Imports System.Threading
Imports Xunit
Imports FenlaLor

''' <summary>
''' Periods > Extract with a second company, from the program's start,
''' on a data folder with one profile and last week's punches in each company.
''' </summary>
Public Class ExtractTwoCompaniesTests
    Implements IDisposable

    Private ReadOnly drv As New StartDriver
    Private ReadOnly savedCulture As CultureInfo = Thread.CurrentThread.CurrentCulture
    Private ReadOnly weekStart As Date = Today.AddDays(-7 - Today.DayOfWeek)
    Private main As FrmMain

    Public Sub New()
        Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
        drv.MakeDataFolder()
        Dim db As String = drv.Root & "tpData.mdb"
        drv.UseDatabase(db)
        StartDriver.Sql(db, "UPDATE tblSystem SET SerialNumber = 'Eval-3010', SuppressSalaryInsert = 1")
        StartDriver.Sql(db, "INSERT INTO tblCompany SELECT 2, 'Branch', PayCycle, WeekDefinition, DayFirst, DayLast, TimePeriod, Address, Phone, Fax, TaxID, FedID, StateID, SICCode, InBuffer, OutBuffer, RoundingType, RoundingMinutes, SortPriority, Deleted FROM tblCompany")
        For p As Integer = 1 To 2
            StartDriver.Sql(db, "INSERT INTO tblProfile (idxProfile, UserID, NameDisplay, NameLong, Active, ptrCompany, ptrShift, ptrDepartment, ptrPayType, ptrLocation, ptrHoliday, PayRate, Deleted, ptrPerson) " &
                            "VALUES (@p0, @p0, @p1, @p1, 1, @p0, 1, 1, 1, 1, 1, 10, 0, @p0)", p, "Person " & p)
            For i As Integer = 0 To 1
                StartDriver.Sql(db, "INSERT INTO tblTransactions (idxTransaction, ptrProfile, Status, TransDate, CalcAsTransDate, TransType, ptrCompany, Deleted, NotCurrent, StationName) " &
                                "VALUES (@p0, @p1, @p2, @p3, @p3, 1, @p1, 0, 0, 'PC')", p * 2 + i, p, 1 - i, weekStart.AddDays(p).AddHours(9 + i * 4).ToString("yyyy-MM-dd HH:mm:ss"))
            Next
        Next
        drv.RegisterDataFolder()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If main IsNot Nothing Then main.Close() : main.Dispose()
        Thread.CurrentThread.CurrentCulture = savedCulture
        drv.Dispose()
    End Sub

    <Fact>
    Public Sub Extract_WithTwoCompaniesOpensOnTheFirstAndExtractsTheChosenOne()
        main = drv.StartMain("Administrator", "")

        drv.OnForm(Of DiaExtract)(Sub(f)
                                      Assert.Equal("Company", StartDriver.Find(Of ComboBox)(f, "cboxCompany").Text)
                                      StartDriver.Find(Of ComboBox)(f, "cboxCompany").SelectedIndex = 1
                                      StartDriver.Find(Of Label)(f, "lblDateEnd").Text = weekStart.AddDays(6).ToShortDateString
                                      StartDriver.Find(Of Button)(f, "btnOK").PerformClick()
                                  End Sub)
        drv.Answer(DialogResult.No)
        drv.ClickMenu(main, "mnuExtract")
        Dim periodDb As String = Path.Combine(drv.Root, "Branch", weekStart.ToString("yyyy-MM-dd") & " to " & weekStart.AddDays(6).ToString("yyyy-MM-dd"), "tpData.mdb")
        Assert.Equal(2L, CLng(StartDriver.Sql(periodDb, "SELECT COUNT(*) FROM tblTransactions WHERE ptrProfile = 2")))
        Assert.Equal(2L, CLng(StartDriver.Sql(periodDb, "SELECT COUNT(*) FROM tblTransactions")))
    End Sub
End Class
