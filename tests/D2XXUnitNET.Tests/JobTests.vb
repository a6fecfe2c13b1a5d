Imports System.IO
Imports Microsoft.Win32
Imports D2XXUnit_NET
Imports Xunit

''' <summary>
''' One test per job of the USB terminal driver, each from the program's start (FrmDriverMain's Load) on the
''' stand-in terminal.
''' </summary>
Public Class JobTests

    ''' <summary>
    ''' Drives the driver's main form end to end through DriverHarness: each test starts it, feeds
    ''' terminal packets with Send or SendAndWaitDisplay, clicks menu items, then checks the frames
    ''' the driver sent back, the display text, the registry and rows read from tpData.mdb and
    ''' tpNetwork.mdb. Scalar wraps Query to return the first column of the first row, or Nothing
    ''' when no row is found, so callers that convert its result with CInt or CDbl rely on a row
    ''' being there. Work the driver finishes on its own is awaited with WaitFor and a timeout in
    ''' seconds rather than checked at once. Failure messages carry h.Messages, so a failed wait
    ''' shows what the driver reported.
    ''' </summary>
    Private Shared Function Scalar(ByVal db As String, ByVal sql As String, ParamArray values() As Object) As Object
        Dim t As DataTable = DriverHarness.Query(db, sql, values)
        Return If(t.Rows.Count = 0, Nothing, t.Rows(0)(0))
    End Function

    <Fact>
    Public Sub StartUpgradesTheSchemaAndSetsUpThisStation()
        Using h As New DriverHarness
            ' Start runs the main form's start-up, and every assertion below reads what that
            ' start-up left in the databases and on the form.
            h.Start()
            ' The third argument is a precision of three decimal places, so a Double read back as
            ' 4.2999… still equals 4.3.
            Assert.Equal(4.3, CDbl(Scalar("tpData.mdb", "SELECT DBVersion FROM tblSystem")), 3)
            ' The columns the 4.1 to 4.3 steps add are there again.
            Dim shift As DataTable = DriverHarness.Query("tpData.mdb", "SELECT BreakTime, EnableIgnore, ExcessTime, EnableExcess FROM tblShift")
            ' A query naming a column the table lacks fails, so the query returning at all shows
            ' the upgraded columns exist; the count confirms all four came back.
            Assert.Equal(4, shift.Columns.Count)
            Dim sys As DataTable = DriverHarness.Query("tpData.mdb", "SELECT SupportRegistration, SuppressVetroWizard, SuppressSalaryInsert FROM tblSystem")
            Assert.Equal(3, sys.Columns.Count)
            ' This computer's station row, with the defaults.
            Dim stn As DataTable = DriverHarness.Query("tpNetwork.mdb", "SELECT LogicalName, LanguageSelection FROM tbl2800 WHERE ComputerName = ?", tpRemoteName())
            ' Exactly one row for this computer's name, so the start wrote its station row once.
            Assert.Equal(1, stn.Rows.Count)
            Assert.True(h.Control(Of Label)("LblConnection").Text.Length > 0)
            Assert.True(DriverHarness.USBDriver.Connected_F)
        End Using
    End Sub

    ''' <summary>
    ''' Takes the ComputerName of whichever tbl2800 row comes first, with no ORDER BY; with the
    ''' single station row the start writes, that is this computer, and an empty table makes Rows(0)
    ''' throw.
    ''' </summary>
    Private Shared Function tpRemoteName() As String
        Return CStr(DriverHarness.Query("tpNetwork.mdb", "SELECT ComputerName FROM tbl2800").Rows(0)(0))
    End Function

    <Fact>
    Public Sub IdentifiesTheTerminalAndSendsItTheTime()
        Using h As New DriverHarness
            ' Zeroing serial and version before Start means any values read later can only have
            ' come from the terminal's answer to the identify request.
            DriverHarness.Execute(DriverHarness.Root, "tpNetwork.mdb", "UPDATE tbl2800 SET SerialNumber = 0, VersionNumber = '0'", New Object() {})
            h.Start()
            ' The terminal answers the identify request; serial and version go to this computer's row,
            ' then the time goes out.
            Assert.True(DriverHarness.WaitFor(Function() DriverHarness.Frames().Any(Function(f) f.Cmd = &H3), 15), String.Join(" | ", h.Messages))
            ' Polled for up to 5 seconds rather than read once, since the serial is written by the
            ' driver's handling of the terminal's reply, not by the test thread.
            Assert.True(DriverHarness.WaitFor(Function() CInt(Scalar("tpNetwork.mdb", "SELECT SerialNumber FROM tbl2800")) = DriverHarness.StationSerial, 5))
            Assert.Equal("3", CStr(Scalar("tpNetwork.mdb", "SELECT VersionNumber FROM tbl2800")))
            Assert.Equal("12345", DriverHarness.USBDriver.RemoteSerialNumber)
            ' And, not AndAlso, evaluates all three flags; the assertion holds only when keypad,
            ' PIN and in/out are all enabled.
            Assert.True(DriverHarness.USBDriver.KeypadEnabled And DriverHarness.USBDriver.PINEnabled And DriverHarness.USBDriver.InOutEnabled)
            Dim time As String = DriverHarness.Frames().Last(Function(f) f.Cmd = &H3).Text
            ' The time frame's text must begin with this month's three-letter English
            ' abbreviation; InvariantCulture keeps the expected text the same on any test
            ' machine's culture.
            Assert.StartsWith(Now.ToString("MMM", Globalization.CultureInfo.InvariantCulture), time)
            ' A get-time request from the terminal is answered with the time as well.
            Dim before As Integer = DriverHarness.Frames().Where(Function(f) f.Cmd = &H3).Count()
            ' Command &H5 with an empty body is the get-time request; counting the &H3 frames just
            ' before lets the wait see a new time frame rather than the one sent at start-up.
            DriverHarness.Send(&H5, New Byte() {})
            Assert.True(DriverHarness.WaitFor(Function() DriverHarness.Frames().Where(Function(f) f.Cmd = &H3).Count() > before, 10))
        End Using
    End Sub

    <Fact>
    Public Sub PunchesByiButtonAndKeypadAreRecordedAndTotalled()
        Using h As New DriverHarness
            h.Start()
            ' Counted before the punches so the later before + 2 check holds whatever rows the
            ' template already has for the profile.
            Dim before As Integer = CInt(Scalar("tpData.mdb", "SELECT COUNT(*) FROM tblTransactions WHERE ptrProfile = ?", DriverHarness.ProfileIdx))

            ' Badge, then IN.
            Dim shown As String = h.SendAndWaitDisplay(&H2, DriverHarness.IButton)
            ' Command &H2 carries the badge; the display answer names the profile before any IN or
            ' OUT is chosen.
            Assert.Contains(DriverHarness.NameDisplay, shown)
            ' Key "A", sent as command &H3, is the IN key here; the display then leads with '>'.
            shown = h.SendAndWaitDisplay(&H3, System.Text.Encoding.ASCII.GetBytes("A"))
            Assert.StartsWith(">" & DriverHarness.NameDisplay, shown)

            ' Keypad ID, then OUT.
            shown = h.SendAndWaitDisplay(&H3, System.Text.Encoding.ASCII.GetBytes(DriverHarness.UserID))
            Assert.Contains(DriverHarness.NameDisplay, shown)
            ' Key "B" is OUT; the OUT display leads with a space where the IN display had '>'.
            shown = h.SendAndWaitDisplay(&H3, System.Text.Encoding.ASCII.GetBytes("B"))
            Assert.StartsWith(" " & DriverHarness.NameDisplay, shown)

            ' Ordering by TransDate then Status descending puts an IN (Status 1) ahead of an OUT
            ' (Status 0) stored at the same time, so the last two rows are this test's IN and OUT
            ' in that order.
            Dim rows As DataTable = DriverHarness.Query("tpData.mdb", "SELECT Status, TransType, StationName, TransTotal, DailyTotal FROM tblTransactions WHERE ptrProfile = ? ORDER BY TransDate, Status DESC", DriverHarness.ProfileIdx)
            Assert.Equal(before + 2, rows.Rows.Count)
            ' Counting from the end relies on the two new punches having the latest TransDate for
            ' the profile.
            Dim inRow As DataRow = rows.Rows(rows.Rows.Count - 2)
            Dim outRow As DataRow = rows.Rows(rows.Rows.Count - 1)
            ' The IN, made after the badge, is stored with Status 1 and TransType 2; the OUT, made
            ' after a keypad ID, with Status 0 and TransType 1.
            Assert.Equal(1, CInt(inRow("Status")))
            Assert.Equal(2, CInt(inRow("TransType")))
            Assert.Equal(0, CInt(outRow("Status")))
            Assert.Equal(1, CInt(outRow("TransType")))
            Assert.Equal("Station 1", CStr(outRow("StationName")))
            ' The profile is recalculated after the OUT is shown: its totals row is written.
            Assert.True(DriverHarness.WaitFor(Function() CInt(Scalar("tpData.mdb", "SELECT COUNT(*) FROM tblTotals WHERE ptrProfile = ?", DriverHarness.ProfileIdx)) >= 1, 10), String.Join(" | ", h.Messages))

            ' An unknown ID is refused on the terminal's display.
            shown = h.SendAndWaitDisplay(&H3, System.Text.Encoding.ASCII.GetBytes("9999"))
            ' The refusal fills all 32 display characters, two lines of 16, padded with spaces.
            Assert.Equal("    INVALID          ENTRY!     ", shown)
        End Using
    End Sub

    <Fact>
    Public Sub RegistersAnIButtonFor007()
        Using h As New DriverHarness
            h.Start()
            ' Counted so the end can show that registering a badge adds no transaction.
            Dim before As Integer = CInt(Scalar("tpData.mdb", "SELECT COUNT(*) FROM tblTransactions"))
            ' Deleting iButton.int first means its later existence can only come from this
            ' registration.
            File.Delete(DriverHarness.Root & "iButton.int")
            ' With the request file in place, the next badge read registers the quoted name
            ' instead of punching.
            File.WriteAllText(DriverHarness.Root & "iBRegister.int", """Smith, Al""" & vbCrLf)
            ' Badge bytes 01 11 22 33 44 55, sent as command &H2.
            Dim shown As String = h.SendAndWaitDisplay(&H2, New Byte() {&H1, &H11, &H22, &H33, &H44, &H55})
            Assert.Equal(" Registered To:        Smith, Al", shown)
            ' The request file is taken and the badge written back once the display is out.
            Assert.True(DriverHarness.WaitFor(Function() Not File.Exists(DriverHarness.Root & "iBRegister.int") AndAlso File.Exists(DriverHarness.Root & "iButton.int"), 5))
            ' A condition that is never true makes WaitFor simply pause 0.3 seconds, giving the
            ' driver time to finish writing iButton.int before it is read.
            DriverHarness.WaitFor(Function() False, 0.3)
            ' The badge is written as two hex digits per byte: 01 11 22 33 44 55 becomes
            ' 011122334455.
            Assert.Equal("011122334455", File.ReadAllLines(DriverHarness.Root & "iButton.int")(0))
            Assert.Equal(before, CInt(Scalar("tpData.mdb", "SELECT COUNT(*) FROM tblTransactions")))
        End Using
    End Sub

    <Fact>
    Public Sub StationProperties()
        Using h As New DriverHarness
            h.Start()
            ' Station Properties: new name and language saved to tbl2800; the language is written to the
            ' terminal's EEPROM and read back.
            h.OnForm(Of FrmPropStation)(Sub(f)
                                            ' The serial label reads "?" until the terminal
                                            ' answers; the wait is capped at 2 seconds and its
                                            ' result is not checked, so the save goes ahead either
                                            ' way.
                                            DriverHarness.WaitFor(Function() DriverHarness.Find(Of Label)(f, "LblSerialNumber").Text <> "?", 2)
                                            DriverHarness.Find(Of TextBox)(f, "TxtLogicalName").Text = "Front Door"
                                            DriverHarness.Find(Of ComboBox)(f, "ComboLanguage").SelectedItem = "Spanish"
                                            DriverHarness.Find(Of Button)(f, "BtnSave").PerformClick()
                                        End Sub)
            ' The handler is registered by OnForm before this click opens the dialog, which is why
            ' OnForm comes first.
            h.Click("ConMnuStationProp")
            Assert.Equal("Front Door", CStr(Scalar("tpNetwork.mdb", "SELECT LogicalName FROM tbl2800")))
            Assert.Equal("Spanish", CStr(Scalar("tpNetwork.mdb", "SELECT LanguageSelection FROM tbl2800")))
            ' &H40 frames are the EEPROM writes; each expected text is one character, a space,
            ' then 32 characters of the chosen language's message.
            Dim ee = DriverHarness.Frames().Where(Function(f) f.Cmd = &H40).Select(Function(f) f.Text).ToList()
            Assert.Contains("2 " & "   Por favor    Prueba otra ves ", ee)
            Assert.Contains("R " & "  No Tenemos      Comunicacion  ", ee)
            ' A write the driver reported as failing would appear in Messages beginning with
            ' "Error writing".
            Assert.Empty(h.Messages.Where(Function(m) m.StartsWith("Error writing")))
        End Using
    End Sub

    <Fact>
    Public Sub DebugViewStartupTrayAboutAndClose()
        Using h As New DriverHarness
            h.Start()
            ' Debug view on: the packets are shown in hex.
            h.Click("MenuDebugOn")
            Assert.True(h.Control(Of TextBox)("TxtDebug").Visible)
            ' Asking for the station ID produces traffic for the debug view, which shows bytes in
            ' brackets; the wait looks for AA and 55 written that way.
            h.Click("MenuGetStationID")
            Assert.True(DriverHarness.WaitFor(Function() h.Control(Of TextBox)("TxtDebug").Text.Contains("[AA][55]"), 10),
                        "connected " & DriverHarness.USBDriver.Connected_F & "; " & h.Control(Of TextBox)("TxtDebug").Text & "; " & String.Join(" | ", h.Messages))
            ' The same item toggles, so a second click hides the view.
            h.Click("MenuDebugOn")
            Assert.False(h.Control(Of TextBox)("TxtDebug").Visible, "debug off")

            ' Run at logon: File > Startup writes and removes the HKCU Run value.
            Dim run As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Run")
            ' DeleteValue with False does not throw when the value is absent, so the test starts
            ' with no Run value whatever the machine had.
            run.DeleteValue("TP USB driver", False)
            ' The check mark is cleared by hand so the next click turns startup on rather than
            ' off.
            h.Control(Of MenuItem)("MenuStartup").Checked = False
            h.Click("MenuStartup")
            Assert.Equal(Application.ExecutablePath, CStr(Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run").GetValue("TP USB driver")))
            ' A second click takes the value out again.
            h.Click("MenuStartup")
            Assert.Null(Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run").GetValue("TP USB driver"))

            ' Tray: minimise hides the window behind the tray icon; Open brings it back.
            h.Control(Of Button)("BtnMinimize").PerformClick()
            ' Minimising hides the main form while the tray icon stays visible.
            Assert.False(h.Main.Visible, "minimised")
            Assert.True(h.Control(Of NotifyIcon)("NI").Visible)
            h.Click("MenuOpen")
            Assert.True(h.Main.Visible)

            ' About shows the registration.
            Dim serial As String = Nothing
            ' The handler copies the label text out and closes the dialog from inside, so the
            ' About click can return to the test.
            h.OnForm(Of FrmAbout)(Sub(f)
                                      serial = DriverHarness.Find(Of Label)(f, "LblSerial").Text
                                      f.Close()
                                  End Sub)
            h.Click("MenuAbout")
            Assert.Equal("Serial No:      1234-56789", serial)

            ' Close asks first; answered No, the driver keeps running.
            h.Answers.Enqueue(DialogResult.No)
            ' Exit takes the queued No as the answer to its question, so the form stays open and
            ' the terminal stays connected.
            h.Click("MenuExit")
            Assert.Contains(h.Messages, Function(m) m.StartsWith("CommandDriver is still running"))
            Assert.True(DriverHarness.USBDriver.Connected_F)
        End Using
    End Sub
End Class
