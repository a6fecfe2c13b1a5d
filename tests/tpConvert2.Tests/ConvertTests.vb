Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The three jobs, each checked on one run of the converter from its start (ConversionRun).</summary>
Public Class ConvertTests
    Implements IClassFixture(Of ConversionRun)

    ''' <summary>
    ''' xUnit builds one ConversionRun for this class and hands the same instance to every fact, so
    ''' all three facts read the databases of a single conversion and none of them may change those
    ''' files.
    ''' </summary>
    Private ReadOnly run As ConversionRun

    Public Sub New(ByVal run As ConversionRun)
        Me.run = run
    End Sub

    <Fact>
    Public Sub Convert_WritesTheOldSetupPeopleAndPunchesIntoTheNewDatabase()
        ' If the conversion stopped early, this check fails first, before any of the table checks
        ' below.
        Assert.Contains("successfully converted", run.Output)
        Const db As String = "TPData.mdb"
        Assert.Equal({"General", "Office", "Production", "Shipping"}, run.Column(db, "SELECT NameDepartment FROM tblDepartment ORDER BY NameDepartment"))
        ' Index (0) takes the first row. If no holiday schedule named Standard exists, this line
        ' throws instead of failing an assertion.
        Dim hol = run.Query(db, "SELECT idxHoliday, Date1, Date1Hours, Date3Hours, Date4 FROM tblHolidays WHERE NameHoliday = 'Standard'")(0)
        Assert.Equal(1.0, hol(0))
        Assert.Equal(#12/25/2008#, CDate(hol(1)))
        Assert.Equal({480.0, 240.0}, {CDbl(hol(2)), CDbl(hol(3))})
        ' Date4 must be NULL, so an unused holiday slot in the old data is left empty and not
        ' given a placeholder date.
        Assert.IsType(Of DBNull)(hol(4))
        Assert.Equal({"Daily 8", "No Overtime", "Weekly 40"}, run.Column(db, "SELECT NameOvertime FROM tblOvertime ORDER BY NameOvertime"))
        ' The pay type's overtime index 1 names the second policy of Overtime.Int.
        Assert.Equal({"Daily 8"}, run.Column(db, "SELECT o.NameOvertime FROM tblPayType p JOIN tblOvertime o ON o.idxOvertime = p.ptrOvertime WHERE p.NamePayType = 'Hourly OT'"))
        ' Shift times are compared as full dates on 1/1/2007, so the converter must write that
        ' fixed day together with the time of day.
        Dim shift = run.Query(db, "SELECT BeginMon, EndMon, LunchBeginMon, EnableSat, InEarlyEnable, InEarlyTime FROM tblShift WHERE NameShift = 'Day Shift'")(0)
        Assert.Equal({#1/1/2007 8:00:00 AM#, #1/1/2007 5:00:00 PM#, #1/1/2007 12:00:00 PM#}, {CDate(shift(0)), CDate(shift(1)), CDate(shift(2))})
        ' The on-time settings come from Setup.int.
        Assert.Equal({False, True}, {CBool(shift(3)), CBool(shift(4))})
        ' CLng makes the check pass whatever integer width the provider returns for InEarlyTime.
        Assert.Equal(5L, CLng(shift(5)))
        ' Pay cycle from the company's Period.int line; rounding from Setup.int.
        Assert.Equal({"Acme Logistics|Semi-Monthly|2|15", "Acme Manufacturing|Weekly|2|15"}, run.Column(db, "SELECT NameCompany || '|' || PayCycle || '|' || RoundingType || '|' || RoundingMinutes FROM tblCompany ORDER BY NameCompany"))
        Assert.Equal({"Jones", "Smith", "Timer"}, run.Column(db, "SELECT NameLast FROM tblPerson ORDER BY NameLast"))
        ' Mary's profile points at the second company, department, pay type and holiday schedule of the old files.
        Assert.Equal({"2|E6|00000F0E0D0C|01|1|Acme Logistics|Shipping|Salary|Office"}, run.Column(db,
            "SELECT p.UserID || '|' || p.iButtonCS || '|' || p.iButton || '|' || p.iButtonFamily || '|' || p.Active || '|' || c.NameCompany || '|' || d.NameDepartment || '|' || t.NamePayType || '|' || h.NameHoliday " &
            "FROM tblProfile p JOIN tblCompany c ON c.idxCompany = p.ptrCompany JOIN tblDepartment d ON d.idxDepartment = p.ptrDepartment " &
            "JOIN tblPayType t ON t.idxPayType = p.ptrPayType JOIN tblHolidays h ON h.idxHoliday = p.ptrHoliday WHERE p.UserID = 2"))
        ' Concatenating with '' turns Active into text so it can be compared with the string "0".
        ' Person 3 must come out inactive.
        Assert.Equal({"0"}, run.Column(db, "SELECT Active || '' FROM tblProfile WHERE UserID = 3"))
        ' Ordered by TransDate: person 1's two status-0 punches on Dec 1, then person 2's status-1
        ' punch, then the status-2 record dated midnight with station name System.
        Assert.Equal({"1|0|2008-12-01 08:00:00|Front Door", "1|0|2008-12-01 17:05:00|Front Door", "2|1|2008-12-02 22:00:00|Back Door", "2|2|2008-12-03 00:00:00|System"},
                     run.Column(db, "SELECT p.UserID || '|' || t.Status || '|' || t.TransDate || '|' || t.StationName FROM tblTransactions t JOIN tblProfile p ON p.idxProfile = t.ptrProfile ORDER BY t.TransDate"))
        ' Of the converted punches, only the status-2 row is checked for a TimeAmount.
        Assert.Equal({"498"}, run.Column(db, "SELECT TimeAmount FROM tblTransactions WHERE Status = 2"))
        ' The new database version is expected in the tblSystem row with index 1.
        Assert.Equal({"4.1"}, run.Column(db, "SELECT DBVersion FROM tblSystem WHERE idxSystem = 1"))
        ' Besides the .mdb files, the run must also leave tpData.cpy in the new folder.
        Assert.True(IO.File.Exists(IO.Path.Combine(run.NewDir, "tpData.cpy")))
    End Sub

    ''' <summary>
    ''' CAST to INTEGER makes the concatenated text read 720 rather than a decimal form. 720 = 12 ×
    ''' 60, 480 = 8 × 60 and 3600 = 60 × 60, which are the day and week limits in minutes.
    ''' </summary>
    <Fact>
    Public Sub Convert_StoresTheDefaultNoOvertimeLimitsInMinutes()
        ' Rate 2 from 12 a day and 60 a week, rate 3 from 8 a day and 60 a week, like the converted policies.
        Assert.Equal({"720|3600|480|3600"}, run.Column("TPData.mdb", "SELECT CAST(Rate2DayHours AS INTEGER) || '|' || CAST(Rate2WeekHours AS INTEGER) || '|' || CAST(Rate3DayHours AS INTEGER) || '|' || CAST(Rate3WeekHours AS INTEGER) FROM tblOvertime WHERE NameOvertime = 'No Overtime'"))
    End Sub

    <Fact>
    Public Sub CopyHardwareSetup_WritesTheOldNetworkRowsIntoTpNetwork()
        ' A failed copy into tpNetwork shows "Error copying data" in the output, so that text is
        ' checked before any tables are read.
        Assert.DoesNotContain("Error copying data", run.Output)
        Const db As String = "tpNetwork.mdb"
        Assert.Equal({"FRONTDESK|12345|1|1|7|secret|Acme Manufacturing"},
                     run.Column(db, "SELECT ComputerName || '|' || SerialNumber || '|' || EnableIDEntry || '|' || EnableOnSiteOffSite || '|' || HotKey || '|' || Password || '|' || CompanyName FROM tbl2700"))
        Assert.Equal({"3|Lobby Clock|English", "4|Dock Clock|English"}, run.Column(db, "SELECT PKey || '|' || LogicalName || '|' || LanguageSelection FROM tbl2800 ORDER BY PKey"))
        Assert.Equal({"5|Shop Floor|2830-0042|10|12"}, run.Column(db, "SELECT PKey || '|' || LogicalName || '|' || SerialNumber || '|' || HeadValue || '|' || TailValue FROM tbl2830"))
        ' Index is bracketed because it is a reserved word in this SQL.
        Assert.Equal({"1|FRONTDESK|Front Desk PC", "2|BACKOFFICE|Back Office PC"}, run.Column(db, "SELECT [Index] || '|' || ComputerName || '|' || LogicalName FROM tblComputer ORDER BY [Index]"))
    End Sub

    <Fact>
    Public Sub SetAdministratorPassword_RefusesDifferentEntriesThenSavesTheMatchingOne()
        ' The refusal text together with the single saved row shows that the mismatched entry was
        ' turned down and a later matching entry was saved.
        Assert.Contains("The two password entries do not match.", run.Output)
        ' Exactly one access user is expected: index 1, with both AdminRights and AccessHardware
        ' set.
        Assert.Equal({"1|Administrator|Secret9|1|1"}, run.Column("TPData.mdb", "SELECT CAST(idxAccessUser AS INTEGER) || '|' || LoginName || '|' || Password || '|' || AdminRights || '|' || AccessHardware FROM tblAccessUsers"))
    End Sub
End Class
