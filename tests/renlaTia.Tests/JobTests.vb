Imports System.IO
Imports Xunit

''' <summary>
''' One test per job of the backup/restore utility, each from the program's main form with a data
''' folder made from the tpData.mdb template (see ProgramDriver).
''' </summary>
Public Class JobTests

    ''' <summary>
    ''' Uses the same date format as the expected backup file name.
    ''' </summary>
    Private Shared ReadOnly Today As String = Format(Now, "yyyy-MM-dd")

    <Fact>
    Public Sub Login_RefusesWrongPassword_AcceptsAdministrator_EndsWithoutAdminPassword()
        ' Template as shipped: the administrator has no password yet.
        Using p As New ProgramDriver(setAdminPassword:=False)
            ' Starting at True means the assertion passes only if TPGetLogin really returned
            ' False.
            Dim loggedIn As Boolean = True
            ' Answers the message that reports the administrator password has not been set.
            p.Answer(DialogResult.OK)
            p.Run(Sub()
                      ProgramDriver.GetRegistryEntries()
                      loggedIn = New FrmMain().TPGetLogin()
                  End Sub)
            Assert.False(loggedIn)
            Assert.Contains("Administrator password has not been set", p.Messages(0))
        End Using

        Using p As New ProgramDriver()
            ' The wrong password is refused with a message, which is answered OK. A second attempt
            ' with a lowercase user name then succeeds.
            p.LogOn("Administrator", "wrong")
            p.Answer(DialogResult.OK)
            p.LogOn("administrator", ProgramDriver.AdminPassword)
            p.StartMain()
            Assert.Contains("not correct", p.Messages(0))
            Assert.True(p.Main.Visible)
            ' The user name is stored as "Administrator" even though it was typed in lowercase.
            Assert.Equal("Administrator", tpLogin.UserName)
            Assert.Equal("1", tpLogin.IdxUser)
        End Using
    End Sub

    <Fact>
    Public Sub BackUpCurrentTransactions_CopiesDatabaseAsNextCurrentName()
        Using p As New ProgramDriver()
            p.StartLoggedIn()
            Dim listed As New List(Of String)
            ' Two handlers for FrmCurrentBackup. The first presses OK to make the backup. The
            ' second, after the result message is answered, reads the list and cancels.
            p.OnForm(Of FrmCurrentBackup)(Sub(f) ProgramDriver.Find(Of Button)(f, "OK_Button").PerformClick())
            p.Answer(DialogResult.OK)
            p.OnForm(Of FrmCurrentBackup)(Sub(f)
                                              For Each item As Object In ProgramDriver.Find(Of ListBox)(f, "lstBackups").Items
                                                  listed.Add(CStr(item))
                                              Next
                                              ProgramDriver.Find(Of Button)(f, "Cancel_Button").PerformClick()
                                          End Sub)
            p.ClickMain("btnBackupCurrent")

            ' With an empty Backup folder the first backup of the day gets "(00)", as in "Current
            ' 2024-01-05 (00).BAK".
            Dim backup As String = Path.Combine(p.Root & "Backup", "Current " & Today & " (00).BAK")
            ' The backup must be an exact byte copy of tpData.mdb.
            Assert.Equal(File.ReadAllBytes(p.Root & "tpData.mdb"), File.ReadAllBytes(backup))
            Assert.Equal({Path.GetFileName(backup)}, listed.ToArray())
            ' The folder used is stored with a trailing backslash.
            Assert.Equal(p.Root & "Backup\", ProgramDriver.BackupLocation)
        End Using
    End Sub

    <Fact>
    Public Sub RestoreCurrentTransactions_AfterTwoConfirmations_ReplacesDatabase()
        Using p As New ProgramDriver()
            Directory.CreateDirectory(p.Root & "Backup")
            Dim backup As String = Path.Combine(p.Root & "Backup", "Current 2024-01-05 (00).BAK")
            File.WriteAllText(backup, "backed-up database")
            p.StartLoggedIn()
            ' Restore asks for confirmation twice, each answered Yes, then shows a result that is
            ' answered OK.
            p.OnForm(Of FrmCurrentRestore)(Sub(f) ProgramDriver.Find(Of Button)(f, "btnRestore").PerformClick())
            p.Answer(DialogResult.Yes)
            p.Answer(DialogResult.Yes)
            p.Answer(DialogResult.OK)
            p.OnForm(Of FrmCurrentRestore)(Sub(f) ProgramDriver.Find(Of Button)(f, "Cancel_Button").PerformClick())
            p.ClickMain("btnRestoreCurrent")

            ' Three messages in all: two confirmations and the result.
            Assert.Equal(3, p.Messages.Count)
            ' Plain text stands in the .BAK file, so the copy can be compared as text.
            Assert.Equal("backed-up database", File.ReadAllText(p.Root & "tpData.mdb"))
        End Using
    End Sub

    <Fact>
    Public Sub BackUpExtractedTimePeriod_CopiesPeriodDatabaseAsCompanyPlusPeriod()
        Using p As New ProgramDriver()
            Directory.CreateDirectory(p.Root & "Backup")
            ' A company folder holds one folder per time period, each with its own tpData.mdb.
            Directory.CreateDirectory(p.Root & "Acme/2024-01-15")
            File.WriteAllText(p.Root & "Acme/2024-01-15/tpData.mdb", "period database")
            ' The location is set without a trailing separator, and the backup must still land
            ' inside the Backup folder.
            ProgramDriver.BackupLocation = p.Root & "Backup"
            p.StartLoggedIn()
            p.OnForm(Of FrmPastBackup)(Sub(f) ProgramDriver.Find(Of Button)(f, "btnBackup").PerformClick())
            p.Answer(DialogResult.OK)
            p.OnForm(Of FrmPastBackup)(Sub(f) ProgramDriver.Find(Of Button)(f, "btnCancel").PerformClick())
            p.ClickMain("btnBackupPast")

            ' The file name is the company, " + ", then the period, with .BAK added.
            Assert.Equal("period database", File.ReadAllText(Path.Combine(p.Root & "Backup", "Acme + 2024-01-15.BAK")))
        End Using
    End Sub

    <Fact>
    Public Sub RestoreExtractedTimePeriod_CreatesCompanyAndPeriodFolders()
        Using p As New ProgramDriver()
            Directory.CreateDirectory(p.Root & "Backup")
            ' The restore reads the company and period back from the file name and rebuilds the
            ' folders Acme/2024-01-15.
            File.WriteAllText(Path.Combine(p.Root & "Backup", "Acme + 2024-01-15.BAK"), "period backup")
            ProgramDriver.BackupLocation = p.Root & "Backup"
            p.StartLoggedIn()
            p.OnForm(Of FrmPastRestore)(Sub(f) ProgramDriver.Find(Of Button)(f, "btnRestore").PerformClick())
            p.Answer(DialogResult.OK)
            p.OnForm(Of FrmPastRestore)(Sub(f) ProgramDriver.Find(Of Button)(f, "btnClose").PerformClick())
            p.ClickMain("btnRestorePast")

            Assert.Equal("period backup", File.ReadAllText(p.Root & "Acme/2024-01-15/tpData.mdb"))
        End Using
    End Sub

    <Fact>
    Public Sub DeleteBackupFiles_DeletesSelectedBackupAfterConfirm()
        Using p As New ProgramDriver()
            Directory.CreateDirectory(p.Root & "Backup")
            File.WriteAllText(Path.Combine(p.Root & "Backup", "Current 2024-01-05 (00).BAK"), "current")
            File.WriteAllText(Path.Combine(p.Root & "Backup", "Acme + 2024-01-15.BAK"), "period")
            ProgramDriver.BackupLocation = p.Root & "Backup"
            p.StartLoggedIn()
            p.OnForm(Of FrmDeleteBackups)(Sub(f)
                                              ' The list shows bare file names, so the item is
                                              ' chosen by its name alone.
                                              ProgramDriver.Find(Of ListBox)(f, "lstBackups").SelectedItem = "Acme + 2024-01-15.BAK"
                                              ProgramDriver.Find(Of Button)(f, "btnDelete").PerformClick()
                                          End Sub)
            p.Answer(DialogResult.Yes)
            p.OnForm(Of FrmDeleteBackups)(Sub(f) ProgramDriver.Find(Of Button)(f, "btnClose").PerformClick())
            p.ClickMain("btnCurrentDelete")

            Assert.False(File.Exists(Path.Combine(p.Root & "Backup", "Acme + 2024-01-15.BAK")))
            ' The backup that was not selected is kept.
            Assert.True(File.Exists(Path.Combine(p.Root & "Backup", "Current 2024-01-05 (00).BAK")))
        End Using
    End Sub

    <Fact>
    Public Sub DeleteExtractedTimePeriod_DeletesSelectedPeriodFolderAfterConfirm()
        Using p As New ProgramDriver()
            Directory.CreateDirectory(p.Root & "Backup")
            Directory.CreateDirectory(p.Root & "Acme/2024-01-01")
            Directory.CreateDirectory(p.Root & "Acme/2024-01-15")
            File.WriteAllText(p.Root & "Acme/2024-01-15/tpData.mdb", "period database")
            p.StartLoggedIn()
            p.OnForm(Of FrmDeletePast)(Sub(f)
                                           ' Only the selected period folder is removed, and its
                                           ' sibling 2024-01-01 stays.
                                           ProgramDriver.Find(Of ListBox)(f, "lstTimePeriods").SelectedItem = "2024-01-15"
                                           ProgramDriver.Find(Of Button)(f, "btnDelete").PerformClick()
                                       End Sub)
            p.Answer(DialogResult.Yes)
            p.OnForm(Of FrmDeletePast)(Sub(f) ProgramDriver.Find(Of Button)(f, "btnClose").PerformClick())
            p.ClickMain("btnPastDelete")

            Assert.False(Directory.Exists(p.Root & "Acme/2024-01-15"))
            Assert.True(Directory.Exists(p.Root & "Acme/2024-01-01"))
        End Using
    End Sub

    <Fact>
    Public Sub BackupForms_WithTheStoredBackupFolderGone_OpenWithAnEmptyList()
        Using p As New ProgramDriver()
            ' This folder is never created, so the stored location points nowhere.
            ProgramDriver.BackupLocation = p.Root & "Removed backups"
            Dim counts As New List(Of Integer)
            p.StartLoggedIn()
            p.OnForm(Of FrmDeleteBackups)(Sub(f)
                                              counts.Add(ProgramDriver.Find(Of ListBox)(f, "lstBackups").Items.Count)
                                              ProgramDriver.Find(Of Button)(f, "btnClose").PerformClick()
                                          End Sub)
            p.ClickMain("btnCurrentDelete")
            p.OnForm(Of FrmCurrentRestore)(Sub(f)
                                               counts.Add(ProgramDriver.Find(Of ListBox)(f, "lstBackups").Items.Count)
                                               ProgramDriver.Find(Of Button)(f, "Cancel_Button").PerformClick()
                                           End Sub)
            p.ClickMain("btnRestoreCurrent")

            Assert.Equal({0, 0}, counts.ToArray())
            ' A missing backup folder gives empty lists and shows no message.
            Assert.Empty(p.Messages)
        End Using

        ' First run: no backup folder stored at all.
        Using p As New ProgramDriver()
            Dim counts As New List(Of Integer)
            p.StartLoggedIn()
            p.OnForm(Of FrmPastBackup)(Sub(f)
                                           counts.Add(ProgramDriver.Find(Of ListBox)(f, "lstBackups").Items.Count)
                                           ProgramDriver.Find(Of Button)(f, "btnCancel").PerformClick()
                                       End Sub)
            p.ClickMain("btnBackupPast")
            p.OnForm(Of FrmPastRestore)(Sub(f)
                                            counts.Add(ProgramDriver.Find(Of ListBox)(f, "lstBackups").Items.Count)
                                            ProgramDriver.Find(Of Button)(f, "btnClose").PerformClick()
                                        End Sub)
            p.ClickMain("btnRestorePast")

            Assert.Equal({0, 0}, counts.ToArray())
            Assert.Empty(p.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub DeleteExtractedTimePeriod_WithTheOnlyFolderBeingOneCompany_ListsItsPeriods()
        Using p As New ProgramDriver()
            ' Acme is the only folder under the root here, so the form should select it by itself
            ' and list its periods without any user choice.
            Directory.CreateDirectory(p.Root & "Acme/2024-01-15")
            Dim periods As New List(Of String)
            p.StartLoggedIn()
            p.OnForm(Of FrmDeletePast)(Sub(f)
                                           periods.Add(ProgramDriver.Find(Of ComboBox)(f, "cboxCompanies").Text)
                                           For Each item As Object In ProgramDriver.Find(Of ListBox)(f, "lstTimePeriods").Items
                                               periods.Add(CStr(item))
                                           Next
                                           ProgramDriver.Find(Of Button)(f, "btnClose").PerformClick()
                                       End Sub)
            p.ClickMain("btnPastDelete")

            Assert.Equal({"Acme", "2024-01-15"}, periods.ToArray())
        End Using
    End Sub

End Class
