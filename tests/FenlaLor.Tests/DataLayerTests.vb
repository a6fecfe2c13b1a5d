Imports System.IO
Imports Xunit
Imports FenlaLor

<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each dataset group filled and updated through its own adapters on a copy of the tpData.mdb template.
''' </summary>
Public Class DataLayerTests
    Implements IDisposable

    ''' <summary>
    ''' Exercises FenlaLor's typed datasets and table adapters against a private copy of the
    ''' tpData.mdb template: the constructor copies the template to a uniquely named file in the
    ''' temp folder and points the program's connection setting at it, and Dispose deletes the copy.
    ''' xUnit makes a new instance for each test, so each test starts from an unchanged template.
    ''' The assembly attribute turns off parallel runs because UseDatabase writes one process-wide
    ''' setting that the adapters read. Each test writes rows through one adapter and reads them
    ''' back through the same or another dataset's adapter.
    ''' </summary>
    Private ReadOnly dbPath As String

    Public Sub New()
        ' A GUID in the name keeps copies from different tests and runs apart.
        dbPath = Path.Combine(Path.GetTempPath(), "FenlaLorTests_" & Guid.NewGuid().ToString("N") & ".mdb")
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Database", "tpData.mdb"), dbPath)
        ' The program points its adapters at the current database through this setting (My.Settings is Friend).
        UseDatabase(dbPath)
    End Sub

    Private Shared Sub UseDatabase(ByVal file As String)
        ' The settings class is found by name on the program's assembly and used through its
        ' ApplicationSettingsBase base type, since it cannot be named from here.
        Dim settingsType As Type = GetType(DSSetup).Assembly.GetType("FenlaLor.My.MySettings")
        Dim settings = CType(settingsType.GetProperty("Default").GetValue(Nothing), Configuration.ApplicationSettingsBase)
        ' The indexer changes the value in memory for this process only; nothing is saved to a
        ' config file.
        settings("ZalvaRexConnectionString") = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & file & ";Persist Security Info=True"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' A file still held open would make Delete throw; the empty Catch swallows it so cleanup
        ' never fails a test.
        Try
            File.Delete(dbPath)
        Catch
        End Try
    End Sub

    <Fact>
    Public Sub DSSetup_ManagerInsertsAndQueriesFindIt()
        Dim ds As New DSSetup
        Dim taDepartment As New DSSetupTableAdapters.tblDepartmentTableAdapter
        Dim manager As New DSSetupTableAdapters.TableAdapterManager
        manager.tblDepartmentTableAdapter = taDepartment
        taDepartment.FillAndSort(ds.tblDepartment)
        ' The count before the insert lets the final check allow for departments the template
        ' already has.
        Dim before As Integer = ds.tblDepartment.Count
        ds.tblDepartment.AddtblDepartmentRow(77.5, "Shipping", 5, False)
        ' UpdateAll sends the added row through the department adapter assigned to the manager
        ' above; without that assignment the manager has no adapter for the table.
        manager.UpdateAll(ds)

        ' Refills with only the rows matching the name, so one row means the insert reached the
        ' file.
        taDepartment.FillByNameAndIdx(ds.tblDepartment, "Shipping")
        Assert.Equal(1, ds.tblDepartment.Count)
        Assert.Equal(77.5, ds.tblDepartment(0).idxDepartment)
        Assert.Equal("Shipping", taDepartment.GetNameByIdx(77.5))

        ' The row is flagged rather than removed: after a refill the count is still before + 1 and
        ' its Deleted is True.
        taDepartment.SetDeletedStatus(77.5)
        taDepartment.FillAndSort(ds.tblDepartment)
        Assert.Equal(before + 1, ds.tblDepartment.Count)
        Assert.True(ds.tblDepartment.FindByidxDepartment(77.5).Deleted)
    End Sub

    <Fact>
    Public Sub DSTransaction_TransactionRoundTripAndCompanySetters()
        Dim taTrans As New DSTransactionTableAdapters.tblTransactions1TableAdapter
        Dim stamp As New Date(2024, 3, 4, 8, 30, 0)
        ' The positional Insert supplies every column in order; only index 501, profile 9 and the
        ' date are checked below.
        taTrans.Insert(501, 9, 1, stamp, stamp, False, 1, 0, 1, 1, 1, 1, 0, 0, 0, 0, False, False, False, 1, "n", "Station", 0, 0, 0, False, 0, 0, stamp, 0, False,
                       0, 0, 0, 0, 0, 0, 0, 0, False, 0, 0, False, 0, False, 0, 0, 0, 0, 0, 0)
        Dim ds As New DSTransaction
        taTrans.FillByIdx(ds.tblTransactions1, 501)
        Assert.Equal(1, ds.tblTransactions1.Count)
        Assert.Equal(stamp, ds.tblTransactions1(0).TransDate)
        Assert.Equal(1, CInt(taTrans.GetDuplicateTransCount(stamp, 1, 9)))
        Assert.Equal(9.0, CDbl(taTrans.GetProfileIdx(501)))

        ds.tblTransactions1(0).Status = 2
        ' Status is saved through the row and Update, while Approved is set by a direct command;
        ' the refill then shows both took effect.
        taTrans.Update(ds.tblTransactions1)
        taTrans.SetApproved(3, 501)
        taTrans.FillByIdx(ds.tblTransactions1, 501)
        Assert.True(ds.tblTransactions1(0).Approved)
        Assert.Equal(2, CInt(taTrans.GetStatus(501)))

        ' The callers pass the company index first: SetCompanyWeekDef(1, 1).
        Dim taCompany As New DSTransactionTableAdapters.tblCompanyTableAdapter
        taCompany.SetCompanyWeekDef(1, 3)
        taCompany.SetRoundingType(1, 1)
        Assert.Equal(3, CInt(taCompany.GetCompanyWeekDef(1)))
        Assert.Equal(1, CInt(taCompany.GetRoundType(1)))

        Dim taSystem As New DSTransactionTableAdapters.tblSystemTableAdapter
        ' 4.75 is the template's stored version; SetDBVersion changes only this test's copy.
        Assert.Equal(4.75, CDbl(taSystem.GetDBVersion))
        taSystem.SetDBVersion(4.4)
        Assert.Equal(4.4, CDbl(taSystem.GetDBVersion))
    End Sub

    <Fact>
    Public Sub DSReports_FillsCompanyAndPeriod()
        Dim ds As New DSReports
        Dim taCompany As New DSReportsTableAdapters.tblCompanyTableAdapter
        taCompany.FillByidxCompany(ds.tblCompany, 1)
        Assert.Equal(1, ds.tblCompany.Count)
        Dim taSystem As New DSReportsTableAdapters.tblSystemTableAdapter
        ' Only the template's values are checked: the period flag reads False and the start date
        ' converts to a Date.
        Assert.False(CBool(taSystem.GetExtractedPayPeriod))
        Assert.IsType(Of Date)(CType(taSystem.GetStartDatePeriod, Date))
    End Sub

    <Fact>
    Public Sub DSOriginal_To_DSExtract_CopiesPeriodTransactions()
        Dim taTrans As New DSTransactionTableAdapters.tblTransactions1TableAdapter
        Dim inside As New Date(2024, 5, 2, 9, 0, 0)
        Dim outside As New Date(2024, 6, 2, 9, 0, 0)
        ' The month doubles as the index, 5 for the May row and 6 for the June one, so the two
        ' inserts do not collide.
        For Each d In {inside, outside}
            taTrans.Insert(d.Month, 9, 1, d, d, False, 1, 0, 1, 1, 1, 1, 0, 0, 0, 0, False, False, False, 1, "", "", 0, 0, 0, False, 0, 0, d, 0, False,
                           0, 0, 0, 0, 0, 0, 0, 0, False, 0, 0, False, 0, False, 0, 0, 0, 0, 0, 0)
        Next
        Dim dsOriginal As New DSOriginal
        Dim taOrig As New DSOriginalTableAdapters.tblTransactionsTableAdapter
        ' The range covers May only, so just the first row comes back.
        taOrig.FillByCompanyAndDate(dsOriginal.tblTransactions, New Date(2024, 5, 1), New Date(2024, 5, 31), 1)
        Assert.Equal(1, dsOriginal.tblTransactions.Count)

        ' A second template copy is the extract target, and the setting is switched to it before
        ' the extract adapter is created.
        Dim extractPath As String = dbPath & ".extract.mdb"
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Database", "tpData.mdb"), extractPath)
        Try
            UseDatabase(extractPath)
            Dim dsExtract As New DSExtract
            Dim taExt As New DSExtractTableAdapters.tblTransactionsTableAdapter
            dsExtract.tblTransactions.Merge(dsOriginal.tblTransactions)
            ' Merge keeps the rows Unchanged as they were filled, so each is marked Added for
            ' Update to insert it.
            For Each r As DataRow In dsExtract.tblTransactions.Rows
                r.SetAdded()
            Next
            taExt.Update(dsExtract.tblTransactions)
            ' Only the May row reaches the extract database.
            Assert.Equal(1, CInt(taExt.GetCountTransByDate(New Date(2024, 5, 1), New Date(2024, 5, 31))))
            Assert.Equal(0, CInt(taExt.GetCountTransByDate(New Date(2024, 6, 1), New Date(2024, 6, 30))))
        Finally
            File.Delete(extractPath)
        End Try
    End Sub

    <Fact>
    Public Sub DsTransCalc_And_DSTransTotals_UpdateTransactions()
        Dim stamp As New Date(2024, 7, 1, 7, 0, 0)
        Dim taCalc As New dsTransCalcTableAdapters.tblTransactionsTableAdapter
        Dim ds As New dsTransCalc
        taCalc.FillByProIdx(ds.tblTransactions, 12)
        Dim row = ds.tblTransactions.NewtblTransactionsRow()
        row.idxTransaction = 901 : row.ptrProfile = 12 : row.Status = 1 : row.TransDate = stamp : row.CalcAsTransDate = stamp
        ' All flags are set explicitly so none is left DBNull in the new row.
        row.Snapped = False : row.Deleted = False : row.Modified = False : row.Inserted = False : row.NotCurrent = False
        row.LeaveUnSnapped = False : row.Ignore = False : row.Approved = False : row.SuppressLunch = False
        ds.tblTransactions.AddtblTransactionsRow(row)
        ' After Update the row is accepted, so its original values are the ones just stored.
        taCalc.Update(ds.tblTransactions)
        ' An update through the optimistic-concurrency command finds the row by its original values.
        row.TransTotal = 480
        ' Update returns the rows affected; 1 means the command matched the row by those original
        ' values and changed it.
        Assert.Equal(1, taCalc.Update(ds.tblTransactions))

        Dim dsTotals As New DSTransTotals
        Dim taTotals As New DSTransTotalsTableAdapters.tblTransactionsTableAdapter
        ' Another dataset's adapter reads the same row, showing the total reached the file.
        taTotals.FillByIdx(dsTotals.tblTransactions, 901)
        Assert.Equal(480, dsTotals.tblTransactions(0).TransTotal)
        dsTotals.tblTransactions(0).DailyTotal = 60
        taTotals.Update(dsTotals.tblTransactions)
        ' Refilling a table with a primary key updates the existing row in place, so
        ' FindByidxTransaction sees the new DailyTotal.
        taCalc.FillByProIdx(ds.tblTransactions, 12)
        Assert.Equal(60, ds.tblTransactions.FindByidxTransaction(901).DailyTotal)
    End Sub

    <Fact>
    Public Sub DSProfile_FindsProfileByUserIdAndStoresIButton()
        Dim dsSetup As New DSSetup
        Dim taProfile As New DSSetupTableAdapters.tblProfileTableAdapter
        taProfile.Fill(dsSetup.tblProfile)
        Dim p = dsSetup.tblProfile.NewtblProfileRow()
        p.idxProfile = 44 : p.ptrPerson = 1 : p.UserID = 1234 : p.NameLong = "Pat Doe" : p.Active = True : p.Deleted = False
        dsSetup.tblProfile.AddtblProfileRow(p)
        ' Saved through the setup dataset so the profile dataset's adapter can find it by UserID.
        taProfile.Update(dsSetup.tblProfile)

        Dim ta As New DSProfileTableAdapters.tblProfileTableAdapter
        Dim found = ta.GetByUserID(1234)
        Assert.Equal(1, found.Count)
        ' The profile index comes from the lookup above; the badge value given second is what
        ' FillByiButton then finds the row by.
        ta.SetiButtonByIdx("01", "0000ABCDEF12", "7F", "Black", found(0).idxProfile)
        Dim ds As New DSProfile
        ta.FillByiButton(ds.tblProfile, "0000ABCDEF12")
        Assert.Equal("Pat Doe", ds.tblProfile(0).NameLong)
    End Sub

End Class
