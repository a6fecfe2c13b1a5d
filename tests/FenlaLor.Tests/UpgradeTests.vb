Imports System.IO
Imports Xunit
Imports FenlaLor

''' <summary>
''' A past pay period's tpData.mdb as the database converter writes it (its blank template at version 4.1)
''' brought up to the current design by the program's own upgrade steps.
''' </summary>
Public Class UpgradeTests

    ''' <summary>The converter's blank template, made from its SQL as the build makes templates.</summary>
    Private Shared Sub MakeConverterDatabase(ByVal file As String)
        Dim folder As New DirectoryInfo(StartDriver.AppFolder)
        Do Until Directory.Exists(Path.Combine(folder.FullName, "008_tpConvert2"))
            folder = folder.Parent
        Loop
        Dim sqlite As New ProcessStartInfo("sqlite3", "-bail """ & file & """ "".read '" & Path.Combine(folder.FullName, "008_tpConvert2", "src", "Database", "tpData.sql") & "'""")
        sqlite.UseShellExecute = False
        Using p As Process = Process.Start(sqlite)
            p.WaitForExit()
            Assert.Equal(0, p.ExitCode)
        End Using
    End Sub

    <Fact>
    Public Sub ConvertedPayPeriodDatabase_UpgradesFrom41To475AndKeepsItsRows()
        Using drv As New StartDriver
            drv.MakeDataFolder()
            drv.UseDatabase(drv.Root & "tpData.mdb")
            Dim periodFolder As String = Path.Combine(drv.Root, "Main", "2024-03-01")
            Directory.CreateDirectory(periodFolder)
            Dim oldDatabase As String = Path.Combine(periodFolder, "tpData.mdb")
            MakeConverterDatabase(oldDatabase)

            Dim oldConnection As String = CStr(StartDriver.CallModule("TPUtilityMod", "TPChangeDatabaseDataSource", StartDriver.Setting("ZalvaRexConnectionString"), oldDatabase))
            ' The system record the converter adds, and an employee and a shift of the old period.
            StartDriver.Sql(oldDatabase, "INSERT INTO tblSystem (idxSystem, DBVersion, Job1Enable, UserDefined1Enable, Data1PromptText, Data1PromptLength, UserIDLength, TimeBeforeAutoLunch, InBuffer, OutBuffer, AMPM, ExtractedTimePeriod, NeedsToBeCalculated) " &
                             "VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12)", 1, 4.1, False, False, "", 4, 4, 360, 0, 0, True, True, True)
            StartDriver.Sql(oldDatabase, "INSERT INTO tblProfile (idxProfile, UserID, NameDisplay, NameLong, PayRate, Active, Deleted) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6)", 9, 42, "Pat Smith", "Smith, Pat", 12.5, True, False)
            StartDriver.Sql(oldDatabase, "INSERT INTO tblShift (idxShift, NameShift) VALUES (@p0, @p1)", 3, "Nights")

            ' As the start's walk over the pay-period folders does it.
            drv.Run(Sub() StartDriver.CallModule("tpDatabaseMod", "tpUpdateExtDatabaseDesign2", oldConnection))

            Assert.Equal(4.75, CDbl(StartDriver.Sql(oldDatabase, "SELECT DBVersion FROM tblSystem WHERE idxSystem = 1")))
            ' The tables and columns the 4.2 to 4.75 steps add.
            Assert.Equal(0, CInt(StartDriver.Sql(oldDatabase, "SELECT COUNT(*) FROM tblDayParts")))
            Assert.Equal(0, CInt(StartDriver.Sql(oldDatabase, "SELECT COUNT(*) FROM tblWeekly")))
            Assert.Equal(0, CInt(StartDriver.Sql(oldDatabase, "SELECT COUNT(*) FROM tblDaily")))
            Assert.True(IsDBNull(StartDriver.Sql(oldDatabase, "SELECT PayRate1 FROM tblProfile WHERE idxProfile = 9")))
            Assert.True(IsDBNull(StartDriver.Sql(oldDatabase, "SELECT EnableCloudConnection FROM tblSystem WHERE idxSystem = 1")))
            Assert.Equal(0, CInt(StartDriver.Sql(oldDatabase, "SELECT COUNT(Approved) FROM tblTransactions")))
            Assert.Equal(0, CInt(StartDriver.Sql(oldDatabase, "SELECT COUNT(ptrDayPart1) FROM tblOvertime")))
            Assert.Equal(0, CInt(StartDriver.Sql(oldDatabase, "SELECT COUNT(PR6Total) + COUNT(ptrLocation) FROM tblTotals")))
            Assert.Equal(0, CInt(StartDriver.Sql(oldDatabase, "SELECT COUNT(BreakTime) FROM tblShift WHERE idxShift <> 3")))
            ' The old rows are still there.
            Assert.Equal("Smith, Pat", CStr(StartDriver.Sql(oldDatabase, "SELECT NameLong FROM tblProfile WHERE idxProfile = 9")))
            Assert.Equal(12.5, CDbl(StartDriver.Sql(oldDatabase, "SELECT PayRate FROM tblProfile WHERE idxProfile = 9")))
            Assert.Equal("Nights", CStr(StartDriver.Sql(oldDatabase, "SELECT NameShift FROM tblShift WHERE idxShift = 3")))
            Assert.Equal(1, CInt(StartDriver.Sql(oldDatabase, "SELECT COUNT(*) FROM tblSystem")))
            ' The main database stays the one in use.
            Assert.Equal("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & drv.Root & "tpData.mdb;Persist Security Info=True", StartDriver.Setting("ZalvaRexConnectionString"))
        End Using
    End Sub

End Class
