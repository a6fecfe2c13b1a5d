Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports Microsoft.Win32
Imports Xunit
Imports FenlaLor

''' <summary>
''' The device jobs started from the main window: its USB scan noticing a Vetro clock's files on
''' the folder playing the USB drive, and File > Connect to Cloud turned on and off.
''' </summary>
Public Class DeviceMainTests
    Implements IDisposable

    ''' <summary>
    ''' A new driver and main window for each test, both disposed in Dispose.
    ''' </summary>
    Private ReadOnly drv As New StartDriver
    Private ReadOnly frm As FrmMain

    ''' <summary>
    ''' The database, the network connection string, the settings key, TPDataPath, the application
    ''' path and the login index are all set before FrmMain is built.
    ''' </summary>
    Public Sub New()
        drv.MakeDataFolder()
        drv.UseDatabase(drv.Root & "tpData.mdb")
        StartDriver.Setting("tpNetworkConnectionString") = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & drv.Root & "tpNetwork.mdb;Persist Security Info=True"
        Sql("tpData.mdb", "INSERT INTO tblProfile (idxProfile, UserID, NameDisplay, NameLong, iButton, iButtonCS, iButtonFamily, Active, IDEnable, SnapToEnable, OnTimeEnable, AutoLunch, ProfileType, Deleted, ptrCompany, ptrShift, ptrDepartment, ptrLocation, ptrPayType, ptrHoliday, ptrPerson, PayRate) " &
                           "VALUES (9, 42, 'Pat Smith', 'Smith, Pat', '000000000000', '00', '00', 1, 1, 0, 0, 0, 0, 0, 1, 1, 1, 1, 1, 1, 1, 10)")
        ' Creates the settings key under the current user so the window's registry reads find it.
        Registry.CurrentUser.CreateSubKey(StartDriver.SettingsKey).Close()
        Dim field As FieldInfo = GetType(FrmMain).Assembly.GetType("FenlaLor.TPRegistryMod").GetField("TPDataPath")
        ' TPDataPath is a structure: fields are set on a boxed copy, and the box is stored back at
        ' the end.
        Dim rec As ValueType = CType(field.GetValue(Nothing), ValueType)
        rec.GetType().GetField("Root").SetValue(rec, drv.Root)
        rec.GetType().GetField("Database").SetValue(rec, drv.Root & "tpData.mdb")
        rec.GetType().GetField("currentPayPeriod").SetValue(rec, True)
        field.SetValue(Nothing, rec)
        renlaTia.ModRestore.tpAppPath.Root = StartDriver.AppFolder.TrimEnd(Path.DirectorySeparatorChar)
        renlaTia.ModRestore.tpLogin.IdxUser = "1"

        ' The window without its start sequence (login, registration, wizard).
        frm = New FrmMain()
        Dim load As MethodInfo = GetType(FrmMain).GetMethod("FrmMain_Load", BindingFlags.NonPublic Or BindingFlags.Instance)
        ' RemoveHandler matches a delegate with the same target and method, so Show no longer runs
        ' FrmMain_Load.
        RemoveHandler frm.Load, CType([Delegate].CreateDelegate(GetType(EventHandler), frm, load), EventHandler)
        frm.Show()
        ' The steps of FrmMain_Load that prepare the grids.
        Dim grid As DataGridView = CType(GetType(FrmMain).GetProperty("dgvTrans", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(frm), DataGridView)
        Dim headerType As Type = GetType(FrmMain).Assembly.GetType("FenlaLor.TransMod+tpColHeaders")
        ' An empty header array sized to the grid's columns, with the upper bound of visible
        ' columns one less, is set before the view-column calls that follow.
        GetType(FrmMain).Assembly.GetType("FenlaLor.TransMod").GetField("tpColHeadersList").SetValue(Nothing, Array.CreateInstance(headerType, grid.ColumnCount))
        GetType(FrmMain).Assembly.GetType("FenlaLor.TPRegistryMod").GetField("colUpperBoundVisibleDGVTrans").SetValue(Nothing, grid.ColumnCount - 1)
        frm.TPGetViewColumnAll()
        frm.TPGetViewColumnProfile()
        frm.TPSetUserAccess()
        frm.TPGetWarnings()
        frm.DisplayDGVTrans(True)
        ' Handles the messages left by Show and the grid setup before a test starts.
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' The form is disposed before the driver that owns the data folder.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Environment.SetEnvironmentVariable("ZALVAREX_USB_DRIVE", Nothing)
        frm.Dispose()
        drv.Dispose()
    End Sub

    Private Function Sql(ByVal db As String, ByVal text As String) As Object
        Return StartDriver.Sql(drv.Root & db, text)
    End Function

    ''' <summary>
    ''' Reads a menu item from the form by property name; the tests use it for mnuConnectToCloud.
    ''' </summary>
    Private Function Item(ByVal name As String) As ToolStripMenuItem
        Return CType(GetType(FrmMain).GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(frm), ToolStripMenuItem)
    End Function

    ''' <summary>A Vetro station, and its clock's files on the folder playing the USB drive, plugged in.</summary>
    Private Function PlugInVetroDrive() As String
        ' Builds the station row and a one-punch file under the data root; only setting the
        ' variable makes the scan see the folder.
        Dim usb As String = Path.Combine(drv.Root, "USB")
        Directory.CreateDirectory(usb)
        Sql("tpNetwork.mdb", "CREATE TABLE tbl4520 ([PKey] INTEGER PRIMARY KEY, [LogicalName] TEXT, [SerialNumber] TEXT, [CompanyName] TEXT, [MfgDateTime] TEXT, [FirmwareVersion] TEXT, [LastImportDateTime] TEXT, " &
                             "[IPAddress] TEXT, [SubnetMask] TEXT, [MACaddress] TEXT, [Password] TEXT, [Ethernet_Enabled] BOOLEAN, [Gateway] TEXT, [DHCP_Enabled] BOOLEAN, [Sync_Enabled] BOOLEAN, [Sync_Interval] INTEGER)")
        Sql("tpNetwork.mdb", "INSERT INTO tbl4520 (PKey, SerialNumber, LogicalName) VALUES (1, '4520-123456', 'Front Door')")
        File.WriteAllText(Path.Combine(usb, "V123456.TPS"), "1,0042,A10000001234AB01,""Pat Smith           """ & vbCrLf)
        File.WriteAllText(Path.Combine(usb, "V123456A.TPD"), "1,42,2026-12-14,08:00:00" & vbCrLf)
        ' The drive is plugged in.
        Environment.SetEnvironmentVariable("ZALVAREX_USB_DRIVE", usb)
        Return usb
    End Function

    ''' <summary>
    ''' One scan tick imports the drive's punch file; a second tick with the same drive still
    ''' present shows nothing new.
    ''' </summary>
    <Fact>
    Public Sub UsbScan_NoticesTheVetroDriveAndImportsItsPunchFile()
        Dim usb As String = PlugInVetroDrive()
        ' Activates the window before the tick runs.
        frm.Activate()
        Application.DoEvents()
        drv.Answer(DialogResult.OK)
        ' The tick handler is invoked directly rather than waiting for the timer.
        Dim tick As MethodInfo = GetType(FrmMain).GetMethod("tmrUSBScan_Tick", BindingFlags.NonPublic Or BindingFlags.Instance)
        drv.Run(Sub() tick.Invoke(frm, {Nothing, EventArgs.Empty}))
        Assert.Equal("1 transactions were imported successfully!", drv.Messages(0))
        Assert.Equal(1, CInt(Sql("tpData.mdb", "SELECT COUNT(*) FROM tblTransactions WHERE ptrProfile = 9 AND StationName = 'Front Door'")))
        ' The punch file has left the drive after the import.
        Assert.False(File.Exists(Path.Combine(usb, "V123456A.TPD")))

        ' The same drive is not read again until it has been taken out.
        drv.Run(Sub() tick.Invoke(frm, {Nothing, EventArgs.Empty}))
        ' Still one message: the second tick did not read the drive again.
        Assert.Equal(1, drv.Messages.Count)
    End Sub

    <Fact>
    Public Sub UsbScan_ImportDialogDisposedOnceClosed_NoOwnedFormLeftToTheFinalizer()
        PlugInVetroDrive()
        ' Thread of the test; the owned message box must leave its owner on this thread.
        Dim ui As Integer = Thread.CurrentThread.ManagedThreadId
        Dim leftOn As Integer = 0
        ' Mono makes the import dialog the owner of the message box it shows; the box leaves its
        ' owner when the dialog is disposed, or else on the finalizer thread.
        drv.OnForm(Of Form)(Sub(f) AddHandler If(f.Owner, f).ControlRemoved, Sub() leftOn = Thread.CurrentThread.ManagedThreadId)
        drv.Answer(DialogResult.OK)
        Dim tick As MethodInfo = GetType(FrmMain).GetMethod("tmrUSBScan_Tick", BindingFlags.NonPublic Or BindingFlags.Instance)
        drv.Run(Sub() tick.Invoke(frm, {Nothing, EventArgs.Empty}))
        ' Forces finalizers to run now, so a removal left to the finalizer thread would change
        ' leftOn before the assertion.
        GC.Collect()
        GC.WaitForPendingFinalizers()
        Assert.Equal(ui, leftOn)
    End Sub

    ''' <summary>
    ''' Turning the menu on finds the Dropbox folder from host.db, writes one CSV per profile and
    ''' stores the flag; a second click turns it off.
    ''' </summary>
    <Fact>
    Public Sub ConnectToCloud_WritesProfilesAndLocations_AndTurnsOff()
        Dim config As String = Path.Combine(drv.Root, "config")
        Dim dropbox As String = Path.Combine(drv.Root, "Dropbox")
        Directory.CreateDirectory(Path.Combine(config, "Dropbox"))
        Directory.CreateDirectory(dropbox)
        ' The second line of host.db is the Base64 of the Dropbox folder path; the program finds
        ' it under XDG_CONFIG_HOME.
        File.WriteAllLines(Path.Combine(config, "Dropbox", "host.db"), {"0", Convert.ToBase64String(Text.Encoding.ASCII.GetBytes(dropbox))})
        ' Restored in Finally so other tests see the original configuration folder.
        Dim savedConfig As String = Environment.GetEnvironmentVariable("XDG_CONFIG_HOME")
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", config)
        Try
            ' Yes on the question and Continue on the detected service, in the order the dialogs
            ' appear.
            drv.OnForm(Of DiaCloudQuestions)(Sub(f) StartDriver.Find(Of Button)(f, "btnYes").PerformClick())
            drv.OnForm(Of DiaCloudServiceDetected)(Sub(f) StartDriver.Find(Of Button)(f, "btnContinue").PerformClick())
            drv.Run(Sub() Item("mnuConnectToCloud").PerformClick())
        Finally
            Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", savedConfig)
        End Try
        Dim cloud As String = Path.Combine(dropbox, "ZalvaRex Cloud")
        Assert.True(Item("mnuConnectToCloud").Checked)
        Assert.True(CBool(Sql("tpData.mdb", "SELECT EnableCloudConnection FROM tblSystem")))
        ' Each profile file is named by its UserID padded to four digits, and its line starts with
        ' a 0, the quoted NameDisplay and the same padded UserID.
        Assert.StartsWith("0,""Pat Smith"",0042,", File.ReadAllText(Path.Combine(cloud, "0042.csv")))
        ' The location's DWP file gives back its record; the path is kept for the next start.
        Assert.Equal("!!!!", New AddOrEditLocation(1).tpGetRemoteLocationPassword("Location"))
        ' The cloud path is stored with a trailing backslash.
        Assert.Equal(cloud & "\", CStr(StartDriver.CallModule("tpCloudWizardMod", "GetCloudPath")))

        ' A second click turns the connection off with no dialogs to answer.
        Item("mnuConnectToCloud").PerformClick()
        Assert.False(Item("mnuConnectToCloud").Checked)
        Assert.False(CBool(Sql("tpData.mdb", "SELECT EnableCloudConnection FROM tblSystem")))
    End Sub

End Class
