Imports System.IO
Imports Xunit
Imports selriLix

<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test starts from a fresh data folder registered as the data path, and from a reset Ui
''' module. Ui is shared module state, and test parallelization is turned off for the assembly.
''' </summary>
Public Class SelriLixTests
    Implements IDisposable

    ''' <summary>
    ''' Ends in "/", so file names are appended to it directly, as in root &amp; "tpData.mdb".
    ''' </summary>
    Private ReadOnly root As String
    ''' <summary>
    ''' Kept in a field so that Dispose still releases the form when an assertion fails partway
    ''' through a test.
    ''' </summary>
    Private main As FrmMain

    ''' <summary>
    ''' Reset clears messages and dialog steps left by an earlier test, so that Assert.Single and
    ''' Assert.Equal on Ui.Messages see only this test's message boxes. It also starts the timer
    ''' that answers them.
    ''' </summary>
    Public Sub New()
        Ui.Reset()
        root = Ui.NewDataFolder()
    End Sub

    ''' <summary>
    ''' The form's startup code runs when it is shown, so the tests change the database through
    ''' Ui.Db before they call this.
    ''' </summary>
    Private Function StartMain() As FrmMain
        main = New FrmMain
        main.Show()
        Return main
    End Function

    ''' <summary>
    ''' A temp folder that cannot be deleted does not fail the test.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If main IsNot Nothing Then main.Dispose()
        Try
            Directory.Delete(root, True)
        Catch
        End Try
    End Sub

    <Fact>
    Public Sub SupportStatus_CountsThirtyDaysFromRegistration()
        Ui.Db(root, "UPDATE tblSystem SET RegistrationDate = ?", Now.AddDays(-10).AddMinutes(5))
        StartMain()
        Assert.Equal("Your Support Agreement will expire in 21 days.", Ui.Ctl(main, "lblNotice1").Text)
        ' Disposed here because StartMain replaces the field, and Dispose would only reach the
        ' second form.
        main.Dispose()

        ' Forty days is past the 30-day term, so both notice labels are expected to show the
        ' expired text.
        Ui.Db(root, "UPDATE tblSystem SET RegistrationDate = ?", Now.AddDays(-40))
        StartMain()
        Assert.Equal("Your Support Agreement has expired.", Ui.Ctl(main, "lblNotice1").Text)
        Assert.Equal("Click the 'Purchase Support Agreement' below to renew.", Ui.Ctl(main, "lblNotice2").Text)
    End Sub

    <Fact>
    Public Sub SupportCode_InvalidCodeIsRefusedAndNotSaved()
        StartMain()
        ' The step must be queued before the click. The click opens the dialog and does not return
        ' until the dialog closes, and meanwhile the Ui timer runs this action on it.
        Ui.OnDialog("FrmSupportCode", Sub(f)
                                          Ui.Ctl(f, "txtSupportCode").Text = "ZZ99XX99MMA"
                                          ' The message box that Save raises is answered by the
                                          ' timer and its text is recorded in Ui.Messages.
                                          Ui.Click(f, "lblSave_Click")
                                          Ui.Click(f, "lblClose_Click")
                                      End Sub)
        Ui.Click(main, "lblPurchase_Click")
        Assert.Contains("Invalid Support Code!", Ui.Messages)
        ' For a SELECT, Db returns ExecuteScalar, so this reads the first row's column and shows
        ' that the refused code was not written.
        Assert.Equal("", Ui.Db(root, "SELECT SupportRegistration FROM tblSystem"))
    End Sub

    <Fact>
    Public Sub SupportCode_RefusedWhenSoftwareNotActivated()
        ' With no tblSystem row, exactly one message box is expected and no dialog step is queued.
        Ui.Db(root, "DELETE FROM tblSystem")
        StartMain()
        Ui.Click(main, "lblPurchase_Click")
        Assert.Single(Ui.Messages)
        Assert.StartsWith("The software has not been activated!", Ui.Messages(0))
    End Sub

    <Fact>
    Public Sub Transfer_RefusedWhenSupportExpired()
        ' The support term has expired (40 days is more than 30), so the transfer is refused with
        ' one message before any dialog opens.
        Ui.Db(root, "UPDATE tblSystem SET RegistrationDate = ?", Now.AddDays(-40))
        StartMain()
        Ui.Click(main, "lblTransfer_Click")
        Assert.Single(Ui.Messages)
        Assert.StartsWith("Your support agreement with ZalvaRex has expired.", Ui.Messages(0))
    End Sub

    <Fact>
    Public Sub Transfer_CopiesDataFolderAndChosenPeriodsIntoDropbox()
        ' Registering today keeps support active, so the transfer dialog does open.
        Ui.Db(root, "UPDATE tblSystem SET RegistrationDate = ?", Now)
        ' Fixture: a Backup folder and a company period folder, which are expected in the copy,
        ' and a top-level zip, which is expected to be left out.
        Directory.CreateDirectory(root & "Backup")
        File.WriteAllText(root & "Backup/b.txt", "backup")
        Directory.CreateDirectory(root & "Company/Period 1")
        File.WriteAllText(root & "Company/Period 1/t.txt", "period")
        File.WriteAllText(root & "archive.zip", "skipped")
        Dim support = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "Dropbox", "ZalvaRex-Support")
        ' Records whether the support folder was absent before the test, so that the Finally block
        ' removes only what the test made.
        Dim made = Not Directory.Exists(support)
        Directory.CreateDirectory(support)
        Try
            StartMain()
            Ui.OnDialog("FrmDataTransfer", Sub(f)
                                               CType(Ui.Ctl(f, "chkCurrent"), CheckBox).Checked = False
                                               Dim periods = CType(Ui.Ctl(f, "clboxPayPeriods"), CheckedListBox)
                                               periods.SetItemChecked(periods.Items.IndexOf("Period 1"), True)
                                               Ui.Click(f, "btnTransfer_Click")
                                           End Sub)
            Ui.Click(main, "lblTransfer_Click")

            Assert.Equal({"The current transaction data was transferred successfully.", "The selected past pay period data was transferred successfully."}, Ui.Messages)
            Assert.True(File.Exists(root & "tpInfo.txt"))
            ' The copy is named after the data folder. Trimming the trailing "/" makes GetFileName
            ' return that folder's name instead of an empty string.
            Dim folder = Path.GetFileName(root.TrimEnd("/"c))
            Dim copied = Path.Combine(support, folder)
            Assert.True(File.Exists(Path.Combine(copied, "tpData.mdb")))
            Assert.Contains("Serial Number:", File.ReadAllText(Path.Combine(copied, "tpInfo.txt")))
            Assert.False(File.Exists(Path.Combine(copied, "archive.zip")))
            Assert.Equal("backup", File.ReadAllText(Path.Combine(copied, "Backup", "b.txt")))
            Assert.Equal("period", File.ReadAllText(Path.Combine(copied, "Company", "Period 1", "t.txt")))
        Finally
            If made Then Directory.Delete(Path.GetDirectoryName(support), True)
        End Try
    End Sub

    <Fact>
    Public Sub SystemInformation_ShowsRegistrationPathsAndSupportDates()
        ' A fixed registration date lets the expected expiry be computed as that date plus 30
        ' days, in long date form.
        Dim regDate = New Date(2026, 3, 1, 9, 0, 0)
        Ui.Db(root, "UPDATE tblSystem SET FirstName = ?, LastName = ?, Company = ?, SerialNumber = ?, RegistrationDate = ?", "Jane", "Sample", "Example Company", "TEST-SERIAL", regDate)
        StartMain()
        Dim shown As New Dictionary(Of String, String)
        Ui.OnDialog("FrmSysInfo", Sub(f)
                                      ' The texts are read inside the dialog action, because the
                                      ' dialog is already closed when Click returns.
                                      For Each n In {"lblName", "lblCompany", "lblSerialNumber", "lblDataPath", "lblSupportExpires", "lblVerCentral"}
                                          shown(n) = Ui.Ctl(f, n).Text
                                      Next
                                      Ui.Click(f, "btnClose_Click")
                                  End Sub)
        Ui.Click(main, "lblSystem_Click")
        Assert.Equal("Jane Sample", shown("lblName"))
        Assert.Equal("Example Company", shown("lblCompany"))
        Assert.Equal("TEST-SERIAL", shown("lblSerialNumber"))
        ' Compared with root as registered, including its trailing "/".
        Assert.Equal(root, shown("lblDataPath"))
        Assert.Equal(regDate.AddDays(30).ToLongDateString, shown("lblSupportExpires"))
        Assert.Equal("Not Installed", shown("lblVerCentral"))
    End Sub

    <Fact>
    Public Sub InitializeUsbDrive_WritesStationSetupFile()
        ' A temp folder stands in as a drive. It reaches the program through the environment
        ' variable below, and the test expects it in cboxDrives.
        Dim drive = Path.Combine(Path.GetTempPath, "zrxusb" & Guid.NewGuid.ToString("N").Substring(0, 8)) & "/"
        Directory.CreateDirectory(drive)
        Environment.SetEnvironmentVariable("ZALVAREX_USB_DRIVE", drive)
        Try
            StartMain()
            Ui.OnDialog("FrmUSBDrive", Sub(f)
                                           Dim drives = CType(Ui.Ctl(f, "cboxDrives"), ComboBox)
                                           drives.SelectedIndex = -1
                                           Ui.Click(f, "btnInitialize_Click")
                                           drives.SelectedItem = drive
                                           Ui.Click(f, "btnInitialize_Click")
                                           Ui.Ctl(f, "txtStation").Text = "Front Door"
                                           Ui.Ctl(f, "txtCompany").Text = "Company"
                                           Ui.Click(f, "btnInitialize_Click")
                                           f.Close() ' still open when no drive was taken
                                       End Sub)
            Ui.Click(main, "lblUSBDrive_Click")
            Assert.Equal({"Please insert a USB drive and select it.", "Please enter the station name and the company name.", "The USB drive was initialized successfully."}, Ui.Messages)
            ' Each line is a two-digit code, a colon, and a value padded with spaces to 17
            ' characters. For example, "Front Door" is 10 characters plus 7 spaces, and the 03
            ' line is 10 digits plus 7 spaces.
            Dim lines = File.ReadAllLines(drive & "X0000000.TPI")
            Assert.Equal("24:Front Door       ", lines(0))
            Assert.Equal("25:Company          ", lines(1))
            Assert.Matches("^03:\d{10}       $", lines(2))
            Assert.Equal("04:                 ", lines(3))
            Assert.Equal("99:Y                ", lines(4))
        Finally
            ' Cleared so that later tests in the process do not see the fake drive.
            Environment.SetEnvironmentVariable("ZALVAREX_USB_DRIVE", Nothing)
            Directory.Delete(drive, True)
        End Try
    End Sub
End Class

''' <summary>
''' Starts the built program as a separate mono process on a private Xvfb display and clicks its
''' labels from outside through XClick.
''' </summary>
Public Class SelriLixLaunchTests
    Implements IDisposable

    Private ReadOnly root As String = Ui.NewDataFolder()
    ''' <summary>
    ''' Stopped in list order by Dispose. The program is inserted at index 0, so it ends before the
    ''' X server it draws on.
    ''' </summary>
    Private ReadOnly started As New List(Of Process)

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each p In started
            Try
                ' Terminated, not killed, so that the X server removes its lock file.
                If Not p.HasExited Then Process.Start("kill", "-TERM " & p.Id).WaitForExit()
                ' The bounded wait keeps Dispose from hanging on a process that ignores the
                ' signal.
                p.WaitForExit(5000)
            Catch
            End Try
        Next
        Try
            Directory.Delete(root, True)
        Catch
        End Try
    End Sub

    ''' <summary>The processes now running the program file of that name.</summary>
    Private Shared Function Running(ByVal exe As String) As List(Of Integer)
        ' Each numeric entry under /proc is a process, and its cmdline file holds the arguments
        ' separated by NUL characters. A process matches when any argument ends with the program
        ' file name.
        Dim ids As New List(Of Integer)
        For Each d In Directory.GetDirectories("/proc")
            Dim id As Integer
            If Not Integer.TryParse(Path.GetFileName(d), id) Then Continue For
            ' A process can exit between the directory listing and the read, so read errors are
            ' skipped.
            Try
                If File.ReadAllText(d & "/cmdline").Split(ChrW(0)).Any(Function(a) a.EndsWith("/" & exe) OrElse a.EndsWith("" & exe)) Then ids.Add(id)
            Catch
            End Try
        Next
        Return ids
    End Function

    <Fact>
    Public Sub RegisterAndDatabaseMaintenance_StartTheUtilitiesBesideIt()
        ' The built program lies four levels up under out, beside the utilities it starts.
        Dim folder = Path.GetDirectoryName(GetType(FrmMain).Assembly.Location)
        Dim program = Path.GetFullPath(Path.Combine(folder, "..", "..", "..", "..", "out", "ZalvaRex Central", "selriLix.exe"))
        ' A display of its own, where no window of this test process can take the clicks.
        Dim n = Enumerable.Range(90, 100).First(Function(i) Not File.Exists("/tmp/.X" & i & "-lock") AndAlso Not File.Exists("/tmp/.X11-unix/X" & i))
        Dim display = ":" & n
        started.Add(Process.Start(New ProcessStartInfo("Xvfb", display & " -screen 0 1024x768x24 -nolisten tcp") With {.UseShellExecute = False}))
        ' The socket file appearing means the server accepts clients. Waiting stops after 10
        ' seconds even if it never appears.
        Dim ready = Now.AddSeconds(10)
        Do Until File.Exists("/tmp/.X11-unix/X" & n) OrElse Now > ready
            Threading.Thread.Sleep(100)
        Loop
        Dim psi As New ProcessStartInfo("mono", """" & program & """") With {.UseShellExecute = False}
        psi.EnvironmentVariables("DISPLAY") = display
        started.Insert(0, Process.Start(psi))
        ' The centres of lblRegister and lblDatabase on the 600 x 403 form.
        For Each job In {New With {.Label = New Drawing.Point(166, 222), .Exe = "ixdaVia.exe"},
                         New With {.Label = New Drawing.Point(401, 222), .Exe = "tpRepair.exe"}}
            ' Nothing of that name may run beforehand, so any process found afterwards was started
            ' by the click.
            Assert.Empty(Running(job.Exe))
            Dim ids As New List(Of Integer)
            ' Up to four clicks, each followed by up to 4 seconds of polling every 200 ms. A click
            ' that starts nothing is repeated.
            For attempt = 1 To 4
                ' ClickAt waits up to 20 seconds for the window titled like this, and scales the
                ' design point to the form's size on screen.
                Assert.True(XClick.ClickAt(display, "ZalvaRex Support Utility", job.Label.X, job.Label.Y, New Drawing.Size(600, 403), 20000, New List(Of IntPtr)))
                Dim until = Now.AddSeconds(4)
                Do While ids.Count = 0 AndAlso Now < until
                    Threading.Thread.Sleep(200)
                    ids = Running(job.Exe)
                Loop
                If ids.Count > 0 Then Exit For
            Next
            Assert.NotEmpty(ids)
            ' Its window would cover the main screen's next label.
            For Each id In ids
                Dim utility = Process.GetProcessById(id)
                utility.Kill()
                utility.WaitForExit(5000)
            Next
        Next
    End Sub
End Class
