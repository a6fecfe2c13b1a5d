Imports System.IO
Imports System.Reflection
Imports Xunit

''' <summary>
''' One test per job of the Vetro Setup Wizard, each from its Sub Main with a data folder made from the
''' tpNetwork.mdb template and the Vetro clock stand-in (stubs/VetroClock) on 127.0.0.1; then the parsing
''' of a discovery reply.
''' </summary>
Public Class WizardTests

    ''' <summary>
    ''' Starts from a data folder at DatabaseVersion 4.0. The first run of Sub Main is expected to
    ''' raise it to 4.1 and create an empty tbl4520. The second run, already at 4.1, must show no
    ''' message and no page other than the intro.
    ''' </summary>
    <Fact>
    Public Sub Upgrade_Below41_CreatesTbl4520AndSetsVersion_OnlyOnce()
        Using p As New WizardDriver()
            ' Checks the starting version, so that a later 4.1 can only come from the first run of
            ' Main.
            Assert.Equal("4.0", p.Query("SELECT DatabaseVersion FROM tblSys").Rows(0)(0))
            ' The click is registered before RunMain, so the intro page is cancelled as soon as it
            ' appears and Main returns once its startup work is done.
            p.Click(Of VetroWizard.WizIntro)("btnCancel")
            p.RunMain()
            Assert.Equal("4.1", p.Query("SELECT DatabaseVersion FROM tblSys").Rows(0)(0))
            ' Zero rows, not a query error, shows that the table exists after the upgrade and that
            ' the upgrade adds no stations.
            Assert.Equal(0, p.Query("SELECT * FROM tbl4520").Rows.Count)

            ' At 4.1 the table is not created again (a second CREATE TABLE would fail with a message).
            p.Click(Of VetroWizard.WizIntro)("btnCancel")
            p.RunMain()
            ' Messages gathers every message box from both runs, so it stays empty only if the
            ' second run skipped the CREATE TABLE.
            Assert.Empty(p.Messages)
            ' One WizIntro per run and nothing else shows that each run stopped at the intro page.
            Assert.Equal({"WizIntro", "WizIntro"}, p.Pages.ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub KnownStations_AreLoadedIntoVetro()
        Using p As New WizardDriver()
            ' This first run only upgrades the database, so that tbl4520 exists before the rows
            ' below are inserted.
            p.Click(Of VetroWizard.WizIntro)("btnCancel")
            p.RunMain()
            ' The OleDb "?" parameters are positional, so the values must follow the column order
            ' of the INSERT.
            p.Execute("INSERT INTO tbl4520 (LogicalName, SerialNumber, CompanyName, MfgDateTime, FirmwareVersion, [Password]) VALUES (?, ?, ?, ?, ?, ?)",
                      "Front Door", "4520-0001234", "Test Company", "2009-03-14 10:22", "1.07", "1234")
            p.Execute("INSERT INTO tbl4520 (LogicalName, SerialNumber, CompanyName, MfgDateTime, FirmwareVersion, [Password]) VALUES (?, ?, ?, ?, ?, ?)",
                      "Warehouse", "4521-0000077", "", "2010-01-02 08:00", "1.10", "")
            ' PKey is assigned by the database, so it is read back here to check the Idx that the
            ' wizard loads.
            Dim firstKey As Integer = CInt(p.Query("SELECT PKey FROM tbl4520 WHERE LogicalName = ?", "Front Door").Rows(0)(0))

            p.Click(Of VetroWizard.WizIntro)("btnCancel")
            ' This second run reads the two stored stations into the Vetro array at startup.
            p.RunMain()

            ' Vetro is a shared array in the Main module, so reflection reads it with a Nothing
            ' target.
            Dim vetro As Array = WizardDriver.ModuleField("Main", "Vetro").GetValue(Nothing)
            Dim first As Object = vetro.GetValue(0)
            Assert.True(WizardDriver.Field(first, "Visible"))
            ' Idx is held as a Double, so the key is converted first: a boxed Integer never equals
            ' a boxed Double.
            Assert.Equal(CDbl(firstKey), WizardDriver.Field(first, "Idx"))
            ' The stored SerialNumber "4520-0001234" is split at the dash into ModelNumber "4520"
            ' and SerialNumber "0001234".
            Assert.Equal("4520", WizardDriver.Field(first, "ModelNumber"))
            Assert.Equal("0001234", WizardDriver.Field(first, "SerialNumber"))
            Assert.Equal("Front Door", WizardDriver.Field(first, "LogicalName"))
            Assert.Equal("Test Company", WizardDriver.Field(first, "CompanyName"))
            Assert.Equal("2009-03-14 10:22", WizardDriver.Field(first, "MfgDateTime"))
            Assert.Equal("1.07", WizardDriver.Field(first, "FirmwareVersion"))
            Assert.Equal("1234", WizardDriver.Field(first, "Password"))
            ' The second row, "4521-0000077", gives "4521" and "0000077", so the model comes from
            ' the text and is not fixed to 4520.
            Assert.Equal("4521", WizardDriver.Field(vetro.GetValue(1), "ModelNumber"))
            Assert.Equal("0000077", WizardDriver.Field(vetro.GetValue(1), "SerialNumber"))
            ' Only two rows exist, so the third slot must stay hidden.
            Assert.False(WizardDriver.Field(vetro.GetValue(2), "Visible"))
        End Using
    End Sub

    ''' <summary>
    ''' Finish ends the program with End, which would also end the test host. So this test runs the
    ''' wizard in a child process and reads its printed page trace and exit code.
    ''' </summary>
    <Fact>
    Public Sub AddStation_FoundBySearch_SavedIntoTbl4520_FinishEndsProgram()
        Using p As New WizardDriver()
            ' The clock answers discovery with this serial, and its port is passed on to the
            ' child.
            Dim port As Integer = p.StartClock("4520-0001234")
            ' Launches this test assembly under mono with the arguments finish, the data folder
            ' and the port. The paths are quoted so that spaces survive.
            Dim child As New ProcessStartInfo("mono", """" & GetType(WizardTests).Assembly.Location & """ finish """ & p.Root & """ " & port)
            child.UseShellExecute = False
            ' The child's standard output carries the PAGE lines and the RETURNED marker that are
            ' checked below.
            child.RedirectStandardOutput = True
            ' MONO_IOMAP=all lets mono resolve Windows-style paths with backslashes and a
            ' different letter case.
            child.EnvironmentVariables("MONO_IOMAP") = "all"
            Dim output As String
            Dim exitCode As Integer
            Using proc As Process = Process.Start(child)
                ' The output is read to the end before waiting, so the child cannot block on a
                ' full output pipe while the test waits for it to exit.
                output = proc.StandardOutput.ReadToEnd()
                ' A child still running after 60 seconds is killed, so a hung wizard cannot block
                ' the test run.
                If Not proc.WaitForExit(60000) Then proc.Kill()
                exitCode = proc.ExitCode
            End Using

            ' End after Finish: the process ends with 0 without coming back from Sub Main.
            Assert.DoesNotContain("RETURNED", output)
            Assert.Equal(0, exitCode)
            ' Carriage returns are removed so that the vbLf-joined page list matches on either
            ' line ending. This path includes WizNewStationSteps, unlike the DHCP path in the
            ' cancel test.
            Assert.Contains("PAGE WizIntro" & vbLf & "PAGE WizGetNewStation" & vbLf & "PAGE WizEthernet" & vbLf &
                            "PAGE WizNewStationSteps" & vbLf & "PAGE WiziButtons" & vbLf & "PAGE WizFinish", output.Replace(vbCr, ""))
            Dim rows As DataTable = p.Query("SELECT * FROM tbl4520")
            ' Finish saves exactly one row for the station that was found.
            Assert.Equal(1, rows.Rows.Count)
            Dim r As DataRow = rows.Rows(0)
            Assert.Equal("Front Door", r("LogicalName"))
            ' tbl4520 keeps the serial whole, dash included, while the Vetro fields hold it split.
            Assert.Equal("4520-0001234", r("SerialNumber"))
            Assert.Equal("2009-03-14 10:22", r("MfgDateTime"))
            Assert.Equal("1.07", r("FirmwareVersion"))
            Assert.Equal("00-50-C2-12-34-56", r("MACaddress"))
            Assert.Equal("192.168.1.50", r("IPAddress"))
            Assert.Equal("255.255.255.0", r("SubnetMask"))
            Assert.Equal("1234", r("Password"))
        End Using
    End Sub

    ''' <summary>
    ''' The clock answers with a serial that is already in tbl4520, so the search must report no new
    ''' station and keep Next disabled.
    ''' </summary>
    <Fact>
    Public Sub Search_StationAlreadyInTbl4520_IsNotOfferedAsNew()
        Using p As New WizardDriver()
            ' This first run creates tbl4520 so that the known station can be inserted.
            p.Click(Of VetroWizard.WizIntro)("btnCancel")
            p.RunMain()
            p.Execute("INSERT INTO tbl4520 (LogicalName, SerialNumber, CompanyName, MfgDateTime, FirmwareVersion, [Password]) VALUES (?, ?, ?, ?, ?, ?)",
                      "Front Door", "4520-0001234", "", "2009-03-14 10:22", "1.07", "")
            p.StartClock("4520-0001234")
            ' These start values make both assertions fail if the callback never gets past the
            ' Searching status.
            Dim status As String = Nothing
            Dim nextEnabled As Boolean = True
            p.Click(Of VetroWizard.WizIntro)("btnNext")
            p.Click(Of VetroWizard.WizGetNewStation)("btnSearch")
            ' The callback returns False while the status still begins with Searching. Once the
            ' search is over, it records the result, cancels the wizard and returns True.
            p.OnPage(Of VetroWizard.WizGetNewStation)(Function(f)
                                                          status = WizardDriver.Find(Of Label)(f, "lblStatus").Text
                                                          If status.StartsWith("Searching") Then Return False
                                                          nextEnabled = WizardDriver.Find(Of Button)(f, "btnNext").Enabled
                                                          ' Cancelling here ends the wizard, so RunMain
                                                          ' returns.
                                                          WizardDriver.Find(Of Button)(f, "btnCancel").PerformClick()
                                                          Return True
                                                      End Function)
            p.RunMain()

            Assert.StartsWith("No new station", status)
            Assert.False(nextEnabled)
            ' FoundNew_F is a shared module field, and it stays False because the reply matched a
            ' station that is already known.
            Assert.False(WizardDriver.ModuleField("tpVetroMod", "FoundNew_F").GetValue(Nothing))
            ' The known station is not added a second time.
            Assert.Equal(1, p.Query("SELECT * FROM tbl4520").Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub Cancel_AfterSettingsTaken_EndsWithoutSaving()
        Using p As New WizardDriver()
            ' This serial is not in tbl4520, so the station is offered as new.
            p.StartClock("4520-0009876")
            p.Click(Of VetroWizard.WizIntro)("btnNext")
            p.SearchAndNext()
            ' DHCP: nothing to enter at the station, so the hardware steps are skipped.
            p.Click(Of VetroWizard.WizEthernet)("btnNext")
            ' Cancelling at this page, after the network settings were taken and before WizFinish,
            ' must save nothing.
            p.Click(Of VetroWizard.WiziButtons)("btnCancel")
            p.RunMain()

            ' WizNewStationSteps is absent, which confirms that the DHCP path skips the hardware
            ' steps.
            Assert.Equal({"WizIntro", "WizGetNewStation", "WizEthernet", "WiziButtons"}, p.Pages.ToArray())
            Assert.Equal(0, p.Query("SELECT * FROM tbl4520").Rows.Count)
        End Using
    End Sub

    ''' <summary>
    ''' Feeds raw UDP replies to ReceiveCallBack through a loopback socket and checks which ones are
    ''' accepted into VetroNew. No database or wizard page is involved.
    ''' </summary>
    <Fact>
    Public Sub DiscoveryReply_IsParsedIntoVetroNew()
        ' The callback may be non-public, so both public and non-public static methods are
        ' searched.
        Dim receiveCallBack As MethodInfo = WizardDriver.Wizard.GetType("VetroWizard.tpVetroMod").GetMethod("ReceiveCallBack", BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim display As FieldInfo = WizardDriver.ModuleField("tpVetroMod", "Display_F")
        Dim found As FieldInfo = WizardDriver.ModuleField("tpVetroMod", "FoundNew_F")
        ' "+" is the reflection separator for a type nested in tpVetroMod.
        Dim stateType As Type = WizardDriver.Wizard.GetType("VetroWizard.tpVetroMod+UDPState")
        ' Typed ValueType, so that the boxed record is filled in place (an Object variable is copied).
        Dim state As ValueType = Activator.CreateInstance(stateType)
        ' Port 0 lets the system pick a free port, so parallel runs cannot collide.
        Dim listener As New Net.Sockets.UdpClient(New Net.IPEndPoint(Net.IPAddress.Loopback, 0))
        stateType.GetField("UDPClient").SetValue(state, listener)
        ' IPAddress.Any with port 0 is the placeholder endpoint that a receive fills in with the
        ' sender's address.
        stateType.GetField("EP").SetValue(state, New Net.IPEndPoint(Net.IPAddress.Any, 0))
        Dim sender As New Net.Sockets.UdpClient(New Net.IPEndPoint(Net.IPAddress.Loopback, 0))
        ' Replies go to the port the listener actually bound, read back from its socket.
        Dim target As Net.IPEndPoint = listener.Client.LocalEndPoint
        ' The send helper clears Display_F, sends the reply, then polls every 20 ms for up to 2 s
        ' until Display_F turns True. A True result means the callback took the reply; a rejected
        ' reply returns False after the 2 s wait.
        Dim send = Function(reply As String) As Boolean
                       display.SetValue(Nothing, False)
                       Dim bytes() As Byte = System.Text.Encoding.ASCII.GetBytes(reply)
                       sender.Send(bytes, bytes.Length, target)
                       Dim until As DateTime = DateTime.Now.AddSeconds(2)
                       Do While Not display.GetValue(Nothing) AndAlso DateTime.Now < until
                           Threading.Thread.Sleep(20)
                       Loop
                       Return display.GetValue(Nothing)
                   End Function
        Try
            ' A static search (no database needed) looks only at the reply from SearchIP.
            WizardDriver.ModuleField("tpVetroMod", "AddNew_F").SetValue(Nothing, True)
            WizardDriver.ModuleField("tpVetroMod", "AddNewStatic_F").SetValue(Nothing, True)
            WizardDriver.ModuleField("tpVetroMod", "SearchIP").SetValue(Nothing, "127.0.0.1")
            found.SetValue(Nothing, False)
            ' Receiving starts only once here, so the replies after the first reach
            ' ReceiveCallBack only if it starts the next receive itself.
            listener.BeginReceive(Sub(ar) receiveCallBack.Invoke(Nothing, New Object() {ar}), state)

            ' The wrong leading word, HELLO instead of VETRO, is rejected even though the field
            ' count is right.
            Assert.False(send("HELLO+00-50-C2-12-34-56+4520-0001234+x+2009+1.07"))
            ' The right leading word with only three fields is also rejected.
            Assert.False(send("VETRO+00-50-C2-12-34-56+4520-0001234"))
            Assert.False(found.GetValue(Nothing))

            ' The six "+" fields are VETRO, MAC, serial, company, manufacture date and firmware.
            ' "4520-0001234" is again split into model "4520" and serial "0001234".
            Assert.True(send("VETRO+00-50-C2-12-34-56+4520-0001234+Test Company+2009-03-14 10:22+1.07"))
            Assert.True(found.GetValue(Nothing))
            ' Accepting a station clears AddNew_F, so the search takes no further station.
            Assert.False(WizardDriver.ModuleField("tpVetroMod", "AddNew_F").GetValue(Nothing))
            Dim v As Object = WizardDriver.ModuleField("Main", "VetroNew").GetValue(Nothing)
            ' The reply has no IP field, so IPAddress comes from the address that sent the
            ' datagram.
            Assert.Equal("127.0.0.1", WizardDriver.Field(v, "IPAddress"))
            Assert.Equal("00-50-C2-12-34-56", WizardDriver.Field(v, "MACAddress"))
            Assert.Equal("4520", WizardDriver.Field(v, "ModelNumber"))
            Assert.Equal("0001234", WizardDriver.Field(v, "SerialNumber"))
            Assert.Equal("2009-03-14 10:22", WizardDriver.Field(v, "MfgDateTime"))
            Assert.Equal("1.07", WizardDriver.Field(v, "FirmwareVersion"))

            ' A reply from another address than the one searched is not taken.
            WizardDriver.ModuleField("tpVetroMod", "AddNew_F").SetValue(Nothing, True)
            WizardDriver.ModuleField("tpVetroMod", "AddNewStatic_F").SetValue(Nothing, True)
            WizardDriver.ModuleField("tpVetroMod", "SearchIP").SetValue(Nothing, "10.1.2.3")
            found.SetValue(Nothing, False)
            Assert.True(send("VETRO+00-50-C2-65-43-21+4520-0005555+Test Company+2010-01-01 00:00+1.08"))
            Assert.False(found.GetValue(Nothing))
        Finally
            ' These module flags are shared state, so they are cleared even if an assertion fails.
            ' Later tests in the same process then do not start inside a search.
            WizardDriver.ModuleField("tpVetroMod", "AddNew_F").SetValue(Nothing, False)
            WizardDriver.ModuleField("tpVetroMod", "AddNewStatic_F").SetValue(Nothing, False)
            listener.Close()
            sender.Close()
        End Try
    End Sub

End Class
