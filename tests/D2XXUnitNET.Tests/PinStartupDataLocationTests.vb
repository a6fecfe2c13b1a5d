Imports Microsoft.Win32
Imports D2XXUnit_NET
Imports Xunit

''' <summary>
''' PIN entry, File > Startup on a fresh user, File > Change Data Location and Station Properties, each from
''' the program's start on the stand-in terminal.
''' </summary>
Public Class PinStartupDataLocationTests

    ''' <summary>
    ''' Drives the main form through DriverHarness for PIN entry, the Run-at-logon menu on a user
    ''' with no Run key, switching the data location and the Station Properties dialog, then checks
    ''' display text, stored transactions, the registry and the dialog's labels. Ascii turns a
    ''' string into the body of a keypad, key or PIN packet. Tests that need PIN entry set
    ''' tpCommonMod.tpStnOpt(0).PIN after Start, changing shared module state that the running
    ''' driver reads when it handles the next packet.
    ''' </summary>
    Private Shared Function Ascii(ByVal s As String) As Byte()
        Return System.Text.Encoding.ASCII.GetBytes(s)
    End Function

    <Fact>
    Public Sub PinEntryShowsTheProfileAndOnlyTheRightPinLetsInOutPunch()
        Using h As New DriverHarness
            h.Start()
            ' Set after Start so it overrides whatever the start loaded for this station.
            tpCommonMod.tpStnOpt(0).PIN = True
            ' A function rather than a value, so each call queries the count afresh.
            Dim count As Func(Of Integer) = Function() CInt(DriverHarness.Query("tpData.mdb", "SELECT COUNT(*) FROM tblTransactions WHERE ptrProfile = ?", DriverHarness.ProfileIdx).Rows(0)(0))
            Dim before As Integer = count()
            ' With PIN on, the ID alone shows the name padded to 32 characters with no '>', and
            ' the count check below shows it does not punch.
            Assert.Equal((" " & DriverHarness.NameDisplay).PadRight(32), h.SendAndWaitDisplay(&H3, Ascii(DriverHarness.UserID)))
            ' Command &H4 carries the PIN digits.
            Dim shown As String = h.SendAndWaitDisplay(&H4, Ascii("1234"))
            ' Substring(0, 16) limits the check to the first display line.
            Assert.Contains(DriverHarness.NameDisplay, shown.Substring(0, 16))
            Assert.StartsWith(">" & DriverHarness.NameDisplay, h.SendAndWaitDisplay(&H3, Ascii("A")))
            Assert.Equal(before + 1, count())

            ' A wrong PIN is denied and the OUT key that follows punches nothing.
            h.SendAndWaitDisplay(&H2, DriverHarness.IButton)
            ' A wrong PIN after the badge shows the denial on the first line.
            Assert.Equal(" Access Denied! ", h.SendAndWaitDisplay(&H4, Ascii("0000")).Substring(0, 16))
            ' Only sent, not awaited; the next display answer comes after the driver has handled
            ' this OUT key.
            DriverHarness.Send(&H3, Ascii("B"))
            Assert.Equal("    INVALID          ENTRY!     ", h.SendAndWaitDisplay(&H3, Ascii("9999")))
            ' Still before + 1: the OUT key after the denied PIN stored nothing.
            Assert.Equal(before + 1, count())
        End Using
    End Sub

    <Fact>
    Public Sub StartupWritesTheRunValueOnAFreshUserAndTheNextStartRemovesIt()
        Const run As String = "Software\Microsoft\Windows\CurrentVersion\Run"
        ' DeleteSubKeyTree with False does not throw when the key is missing; removing the whole
        ' Run key makes the menu create the key as well as the value.
        Registry.CurrentUser.DeleteSubKeyTree(run, False)
        Using h As New DriverHarness
            h.Start()
            h.Click("MenuStartup")
            Assert.Equal(Application.ExecutablePath, CStr(Registry.CurrentUser.OpenSubKey(run).GetValue("TP USB driver")))
        End Using
        ' A second harness is a second start, which has to read the value back to set the check
        ' mark.
        Using h As New DriverHarness
            h.Start()
            Assert.True(h.Control(Of MenuItem)("MenuStartup").Checked)
            h.Click("MenuStartup")
            Assert.Null(Registry.CurrentUser.OpenSubKey(run).GetValue("TP USB driver"))
        End Using
    End Sub

    <Fact>
    Public Sub ChangeDataLocationSwitchesTheDriverToTheChosenDatabase()
        ' A second data folder whose profile shows a different display name, so the terminal's
        ' display reveals which database the driver reads.
        Dim other As String = DriverHarness.MakeDataFolder(True, False)
        DriverHarness.Execute(other, "UPDATE tblProfile SET NameDisplay = ?", "Sam Roe")
        Using h As New DriverHarness
            ' Set before Start so the other folder is among the data sets the dialog lists; the
            ' entry at index 1 is picked below.
            Registry.CurrentUser.CreateSubKey(DriverHarness.DataPathKey).SetValue("1", other)
            h.Start()
            ' Before the switch the ID still shows the default folder's name.
            Assert.Contains(DriverHarness.NameDisplay, h.SendAndWaitDisplay(&H3, Ascii(DriverHarness.UserID)))
            h.OnForm(Of DataLocationOptions)(Sub(f)
                                                 DriverHarness.Find(Of ListBox)(f, "lboxDataSets").SelectedIndex = 1
                                                 DriverHarness.Find(Of Button)(f, "btnOpen").PerformClick()
                                             End Sub)
            h.Click("MenuChangeDataLocation")
            Assert.Contains("Sam Roe", h.SendAndWaitDisplay(&H3, Ascii(DriverHarness.UserID)))
        End Using
    End Sub

    <Fact>
    Public Sub StationPropertiesShowsTheTerminalsAnswer()
        Using h As New DriverHarness
            h.Start()
            ' The terminal answers the dialog's identify request at once (the harness answers on the form's thread).
            Dim asked As Integer = DriverHarness.Frames().Where(Function(f) f.Cmd = &H20).Count()
            ' Plays the terminal on another thread: it waits until a new &H20 request has gone
            ' out, counted against asked, and only then replies, so the reply answers the dialog's
            ' own request.
            Dim terminal As New Threading.Thread(Sub()
                                                     Do While DriverHarness.Frames().Where(Function(f) f.Cmd = &H20).Count() = asked
                                                         Threading.Thread.Sleep(10)
                                                     Loop
                                                     DriverHarness.Send(&H20, New Byte() {&H1, &H2C, 4, 13})
                                                 End Sub)
            terminal.Start()
            Dim shown As String = Nothing
            ' The dialog fills itself once it is up, after the harness's first look at it.
            h.OnForm(Of FrmPropStation)(Sub(f) f.Refresh())
            h.OnForm(Of FrmPropStation)(Sub(f)
                                            ' The four values are joined with spaces so one
                                            ' assertion compares them; the Boolean prints as True
                                            ' or False.
                                            shown = DriverHarness.Find(Of Label)(f, "LblSerialNumber").Text & " " & DriverHarness.Find(Of Label)(f, "LblVersionNumber").Text &
                                                    " " & DriverHarness.Find(Of Label)(f, "LblNoofKeys").Text & " " & DriverHarness.Find(Of CheckBox)(f, "ChkEnableOnSiteOffSite").Checked
                                            ' Cancel closes the dialog without saving anything.
                                            DriverHarness.Find(Of Button)(f, "BtnCancel").PerformClick()
                                        End Sub)
            h.Click("ConMnuStationProp")
            Assert.Equal("2800-12345 3 4 False", shown)
        End Using
    End Sub

    ''' <summary>The PIN answer carries its action and time-out bytes in the order of every other display packet.</summary>
    <Fact>
    Public Sub PinAnswerSendsActionBeforeTimeOut()
        Using h As New DriverHarness
            h.Start()
            tpCommonMod.tpStnOpt(0).PIN = True
            h.SendAndWaitDisplay(&H3, Ascii(DriverHarness.UserID))
            h.SendAndWaitDisplay(&H4, Ascii("1234"))
            ' The last &H2 frame is the display answer to the PIN; its text fills bytes 0 to 31,
            ' so bytes 32 and 33 follow the text and must be 1 then 5.
            Dim d() As Byte = DriverHarness.Frames().Last(Function(f) f.Cmd = &H2).Data
            Assert.Equal({1, 5}, {CInt(d(32)), CInt(d(33))})
        End Using
    End Sub
End Class
