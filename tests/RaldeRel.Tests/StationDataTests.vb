Imports System.IO
Imports RaldeRel
Imports Xunit

''' <summary>The jobs of the Extreme Data Manager, each driven through its dialogs.</summary>
Public Class StationDataTests

    ''' <summary>
    ''' The registry key the preferences dialog saves to and Get_Settings reads.
    ''' </summary>
    Private Const Key As String = "Software\ZalvaRex Corporation\Time and Attendance IV\Extreme\"
    ''' <summary>
    ''' A station header as data files begin: serial, dates, firmware, the name and company padded
    ''' to 16 characters, and the head and tail values in the 58 line.
    ''' </summary>
    Private Const Header As String = "51:283000001" & vbCrLf & "52:1501011200" & vbCrLf & "53:V01.00" & vbCrLf &
        "54:Front Door      " & vbCrLf & "55:Acme            " & vbCrLf & "56:1501150800" & vbCrLf &
        "57:1501020800" & vbCrLf & "58:0001600008" & vbCrLf

    ''' <summary>
    ''' One person and one profile whose iButton 0000012345AB ends the punch lines below; lines
    ''' ending in FFFFFF match no profile and become orphans.
    ''' </summary>
    Private Shared Sub AddProfile()
        TestData.Execute("tpData.mdb", "INSERT INTO tblPerson (idxPerson, NameLast, NameFirst, Deleted) VALUES (?, ?, ?, ?)", 1.0, "Smith", "Ann", False)
        TestData.Execute("tpData.mdb", "INSERT INTO tblProfile (idxProfile, ptrPerson, NameDisplay, iButton, Active, SnapToEnable, ptrCompany, ptrShift, ptrDepartment, ptrPayType, ptrHoliday, ptrLocation, Deleted) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)",
                         100.0, 1.0, "Ann", "0000012345AB", True, False, 1.0, 1.0, 1.0, 1.0, 1.0, 1.0, False)
    End Sub

    ''' <summary>
    ''' The menu item runs the wizard pages in turn; WizFour's step reads the setup file the wizard
    ''' wrote and writes the station's reply, which DiaNewStation then registers.
    ''' </summary>
    <Fact>
    Public Sub AddStationWizard_WritesTheSetupFile_AndRegistersTheStationFromItsReply()
        TestData.Reset()
        ' Marks the USB drive as present, as the wizard needs it for its files.
        norviVexMod.USB_Present_F = True
        Dim setupLines As String() = Nothing
        Dim main As New FrmMain
        Dim drv As New ModalDriver
        drv.On("WizOne", Sub(f)
                             CType(f, WizOne).TxtStationName.Text = "Front Door"
                             CType(f, WizOne).TxtCompanyName.Text = "Acme"
                             ModalDriver.Click(f, "BtnNext")
                         End Sub)
        drv.On("WizTwo", Sub(f) ModalDriver.Click(f, "BtnNext"))
        drv.On("WizThree", Sub(f) ModalDriver.Click(f, "BtnNext"))
        drv.On("WizFour", Sub(f)
                              'The station reads the setup file and answers with its setup reply.
                              setupLines = TestData.Lines(TestData.Usb & "X0000000.TPI")
                              ' The reply uses the header tags 51 to 55, here without padding.
                              File.WriteAllText(TestData.Usb & "X00001AA.TPI", "51:283000001" & vbCrLf & "52:1501011200" & vbCrLf &
                                                "53:V01.00" & vbCrLf & "54:Front Door" & vbCrLf & "55:Acme" & vbCrLf)
                          End Sub)
        drv.On("DiaNewStation", Sub(f) ModalDriver.Click(f, "BtnNext"))
        drv.Run(Sub() main.MnuAddStation.PerformClick())

        Assert.Equal("24:Front Door", setupLines(0))
        Assert.Equal("25:Acme", setupLines(1))
        Assert.Matches("^03:\d{10}$", setupLines(2))
        Assert.Equal("99:Y", setupLines(4))
        Dim rows = TestData.Query("Network.mdb", "SELECT * FROM [2830] WHERE SerialNumber = ?", "2830-00001")
        Assert.Equal("Front Door", rows.Rows(0)("LogicalName"))
        Assert.Equal("V01.00", rows.Rows(0)("FirmwareVersion"))
        ' The reply file is deleted once its station is registered.
        Assert.False(File.Exists(TestData.Usb & "X00001AA.TPI"))
    End Sub

    ''' <summary>
    ''' The four punch lines are an in punch, an out punch, a repeat of the in punch and a punch
    ''' from an unknown iButton, so each count on the result dialog gets a case.
    ''' </summary>
    <Fact>
    Public Sub ImportPunches_AddsNewPunches_SkipsDuplicates_KeepsOrphans_AndArchivesTheFile()
        TestData.Reset()
        AddProfile()
        ' Orphans are kept this time, so they are written to the orphan folder.
        norviVexMod.tpSettings.DiscardOrphans = False
        Dim dataFile As String = TestData.Usb & "X0000101.DAT"
        File.WriteAllText(dataFile, Header & "15011508300000012345AB" & vbCrLf & "95011517000000012345AB" & vbCrLf &
                          "15011508300000012345AB" & vbCrLf & "1501151000000000FFFFFF" & vbCrLf)
        ' Records lists the data files the import reads, in order.
        norviVexMod.Records = New String() {dataFile}
        Dim counts As String = ""
        Dim drv As New ModalDriver
        drv.On("DiaImportPrompt", Sub(f) ModalDriver.Click(f, "BtnImport"))
        ' No station is registered before this import, so the header's station is added through
        ' DiaAddStation and DiaNewStation.
        drv.On("DiaAddStation", Sub(f) ModalDriver.Click(f, "OK_Button"))
        drv.On("DiaNewStation", Sub(f) ModalDriver.Click(f, "BtnNext"))
        drv.On("DiaFileStats", Sub(f) ModalDriver.Click(f, "BtnContinue"))
        drv.On("DiaImportSuccessful", Sub(f)
                                          Dim d = CType(f, DiaImportSuccessful)
                                          counts = d.lblTotalCount.Text & "/" & d.lblNewCount.Text & "/" & d.lblDupCount.Text & "/" & d.lblOrphanCount.Text
                                          ModalDriver.Click(f, "OK_Button")
                                      End Sub)
        drv.Run(Sub() Call New DiaImportPrompt().ShowDialog())

        ' Total/new/duplicate/orphan: 4 lines, the in and out punches new, the repeat a duplicate,
        ' the FFFFFF punch an orphan.
        Assert.Equal("4/2/1/1", counts)
        Dim trans = TestData.Query("tpData.mdb", "SELECT * FROM tblTransactions WHERE ptrProfile = ? ORDER BY TransDate", 100.0)
        Assert.Equal(2, trans.Rows.Count)
        Assert.Equal(New Date(2015, 1, 15, 8, 30, 0), CDate(trans.Rows(0)("TransDate")))
        Assert.Equal(1, CInt(trans.Rows(0)("Status")))
        Assert.Equal(New Date(2015, 1, 15, 17, 0, 0), CDate(trans.Rows(1)("TransDate")))
        Assert.Equal(0, CInt(trans.Rows(1)("Status")))
        Assert.Equal(27, CInt(trans.Rows(1)("TransType")))
        'Recalculated after the import: the out punch closes 8:30 hours.
        Assert.Equal(510, CInt(trans.Rows(1)("TransTotal")))
        ' StationName comes from the header's padded 54 name, hence the Trim.
        Assert.Equal("Front Door", CStr(trans.Rows(0)("StationName")).Trim())
        ' The header's station appears once in table 2830 after the import.
        Assert.Equal(1, TestData.Query("Network.mdb", "SELECT * FROM [2830] WHERE SerialNumber = ?", "2830-00001").Rows.Count)
        ' Orphans go to a file of the data file's name under Extreme/Orphan Transactions.
        Assert.Contains("1501151000000000FFFFFF", File.ReadAllText(TestData.Root & "Extreme/Orphan Transactions/X0000101.DAT"))
        Assert.False(File.Exists(dataFile))
        ' With Archive on, the data file is moved from the Usb folder to Extreme/Archive.
        Assert.True(File.Exists(TestData.Root & "Extreme/Archive/X0000101.DAT"))
    End Sub

    ''' <summary>
    ''' In AE mode each matched punch is looked up in AE.mdb and appended to ExtremeData.csv in the
    ''' store folder.
    ''' </summary>
    <Fact>
    Public Sub ImportPunches_InAEMode_AppendsTheLookedUpEmployeesToExtremeDataCsv()
        TestData.Reset()
        ' The station is registered beforehand with the header's padded 54 name, and unlike the
        ' first import test no DiaAddStation or DiaNewStation step is queued.
        TestData.AddStation("Front Door      ", "2830-00001")
        File.Copy(TestData.Root & "Network.mdb", TestData.Root & "AE.mdb")
        ' tblLookUp maps the iButton to the employee id 5 and the task T7 that end up in the CSV.
        TestData.Execute("AE.mdb", "CREATE TABLE tblLookUp (iButton TEXT(16), TaskID TEXT(10), AEId INTEGER, Transfer YESNO)")
        TestData.Execute("AE.mdb", "INSERT INTO tblLookUp (iButton, TaskID, AEId, Transfer) VALUES (?, ?, ?, ?)", "0000012345AB", "T7", 5, True)
        'The shipped AEConnectionString names AE.mdb in the current folder.
        Directory.SetCurrentDirectory(TestData.Root)
        ' The store folder must exist; the next test shows the import stopping without it.
        Directory.CreateDirectory(norviVexMod.tpSettings.FileStorePath)
        ' AE_F is a shared module flag and is set back to False after the run so later tests
        ' import without AE mode.
        norviVexMod.AE_F = True
        Dim dataFile As String = TestData.Usb & "X0000101.DAT"
        File.WriteAllText(dataFile, Header & "15011508300000012345AB" & vbCrLf & "1501151000000000FFFFFF" & vbCrLf)
        norviVexMod.Records = New String() {dataFile}
        Dim drv As New ModalDriver
        drv.On("DiaImportPrompt", Sub(f) ModalDriver.Click(f, "BtnImport"))
        drv.On("DiaFileStats", Sub(f) ModalDriver.Click(f, "BtnContinue"))
        drv.On("DiaImportSuccessful", Sub(f) ModalDriver.Click(f, "OK_Button"))
        drv.Run(Sub() Call New DiaImportPrompt().ShowDialog())
        norviVexMod.AE_F = False

        Dim csv = File.ReadAllLines(norviVexMod.tpSettings.FileStorePath & "/ExtremeData.csv")
        Assert.Equal("Extreme Import to AE", csv(0))
        ' The matched punch gives one line carrying id 5 and task T7 from tblLookUp; the FFFFFF
        ' punch has no lookup row.
        Assert.Equal("5,0,""01/15/15"",""08:30"",101,0,Front Door,T7", csv(1))
        ' A title line and that one line; nothing is written for the orphan.
        Assert.Equal(2, csv.Length)
        ' The unmatched punch is counted in tpOrphanTransCount instead.
        Assert.Equal(1, norviVexMod.tpOrphanTransCount)
        'A later start reads the shipped string back from user.config.
        Assert.Equal("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=AE.mdb", (New Global.RaldeRel.My.MySettings).Item("AEConnectionString"))
    End Sub

    ''' <summary>
    ''' The same import with the store folder never created.
    ''' </summary>
    <Fact>
    Public Sub ImportPunches_InAEMode_WithNoStoreFolder_KeepsTheDataFile()
        TestData.Reset()
        TestData.AddStation("Front Door      ", "2830-00001")
        File.Copy(TestData.Root & "Network.mdb", TestData.Root & "AE.mdb")
        TestData.Execute("AE.mdb", "CREATE TABLE tblLookUp (iButton TEXT(16), TaskID TEXT(10), AEId INTEGER, Transfer YESNO)")
        TestData.Execute("AE.mdb", "INSERT INTO tblLookUp (iButton, TaskID, AEId, Transfer) VALUES (?, ?, ?, ?)", "0000012345AB", "T7", 5, True)
        Directory.SetCurrentDirectory(TestData.Root)
        norviVexMod.AE_F = True
        Dim dataFile As String = TestData.Usb & "X0000101.DAT"
        File.WriteAllText(dataFile, Header & "15011508300000012345AB" & vbCrLf)
        norviVexMod.Records = New String() {dataFile}
        Dim drv As New ModalDriver
        drv.On("DiaImportPrompt", Sub(f) ModalDriver.Click(f, "BtnImport"))
        drv.On("DiaFileStats", Sub(f) ModalDriver.Click(f, "BtnContinue"))
        ' No DiaImportSuccessful step is queued, since the import stops with a message.
        drv.Run(Sub() Call New DiaImportPrompt().ShowDialog())
        norviVexMod.AE_F = False

        ' The only message names the missing directory.
        Assert.StartsWith("The Directory:", drv.Messages.Single())
        ' The data file stays in the Usb folder.
        Assert.True(File.Exists(dataFile))
    End Sub

    ''' <summary>
    ''' Two files in one import: one message box and its No answer end the first file early, and the
    ''' second file is still read.
    ''' </summary>
    <Fact>
    Public Sub ImportPunches_GoesOnPastAShortLineAndADeclinedFile_AndKeepsOrphansPerFile()
        TestData.Reset()
        AddProfile()
        TestData.AddStation("Front Door      ", "2830-00001")
        norviVexMod.tpSettings.DiscardOrphans = False
        'File one: a punch, a cut-off line, an orphan, then a month-13 date where the user stops reading it.
        Dim first As String = TestData.Usb & "X0000101.DAT"
        Dim second As String = TestData.Usb & "X0000102.DAT"
        ' Line two has 13 characters, short of a 22-character punch line; line four carries month
        ' 13.
        File.WriteAllText(first, Header & "15011508300000012345AB" & vbCrLf & "1501151000000" & vbCrLf &
                          "1501151000000000FFFFFF" & vbCrLf & "15131508300000012345AB" & vbCrLf & "95011512000000012345AB" & vbCrLf)
        ' File two holds only the 17:00 out punch.
        File.WriteAllText(second, Header & "95011517000000012345AB" & vbCrLf)
        norviVexMod.Records = New String() {first, second}
        Dim counts As String = ""
        'Mono's message box gives its No button DialogResult Cancel.
        Dim drv As New ModalDriver With {.MessageAnswer = DialogResult.Cancel}
        drv.On("DiaImportPrompt", Sub(f) ModalDriver.Click(f, "BtnImport"))
        drv.On("DiaFileStats", Sub(f) ModalDriver.Click(f, "BtnContinue"))
        ' A second DiaFileStats step for the second file's header.
        drv.On("DiaFileStats", Sub(f) ModalDriver.Click(f, "BtnContinue"))
        drv.On("DiaImportSuccessful", Sub(f)
                                          Dim d = CType(f, DiaImportSuccessful)
                                          counts = d.lblTotalCount.Text & "/" & d.lblNewCount.Text & "/" & d.lblDupCount.Text & "/" & d.lblOrphanCount.Text
                                          ModalDriver.Click(f, "OK_Button")
                                      End Sub)
        drv.Run(Sub() Call New DiaImportPrompt().ShowDialog())

        ' The bad date raises the only message; answering No ends the reading of file one, and the
        ' import goes on to file two.
        Assert.StartsWith("Invalid Date entry in file", drv.Messages.Single())
        ' Counts 5/2/0/1: the new punches are the 08:30 in of file one and the 17:00 out of file
        ' two, with one orphan counted.
        Assert.Equal("5/2/0/1", counts)
        Dim trans = TestData.Query("tpData.mdb", "SELECT * FROM tblTransactions WHERE ptrProfile = ? ORDER BY TransDate", 100.0)
        Assert.Equal(2, trans.Rows.Count)
        ' The second row closes 510 minutes, 08:30 to 17:00, so it is file two's 17:00 punch: the
        ' 12:00 out after the bad date was never stored.
        Assert.Equal(510, CInt(trans.Rows(1)("TransTotal")))
        Dim orphans As String = File.ReadAllText(TestData.Root & "Extreme/Orphan Transactions/X0000101.DAT")
        ' The short line is kept whole in the orphan file, line ending included.
        Assert.Contains("1501151000000" & vbCrLf, orphans)
        Assert.Contains("1501151000000000FFFFFF", orphans)
        ' File two has no orphans, so no orphan file is made for it.
        Assert.False(File.Exists(TestData.Root & "Extreme/Orphan Transactions/X0000102.DAT"))
    End Sub

    ''' <summary>
    ''' Escape on the prompt must leave the data untouched.
    ''' </summary>
    <Fact>
    Public Sub ImportPrompt_EscapeImportsNothing()
        TestData.Reset()
        AddProfile()
        TestData.AddStation("Front Door      ", "2830-00001")
        Dim dataFile As String = TestData.Usb & "X0000101.DAT"
        File.WriteAllText(dataFile, Header & "15011508300000012345AB" & vbCrLf)
        norviVexMod.Records = New String() {dataFile}
        Dim drv As New ModalDriver
        drv.On("DiaImportPrompt", Sub(f)
                                      ' Calls ProcessDialogKey with Escape through reflection, as
                                      ' a key press on the form would reach it.
                                      f.GetType().GetMethod("ProcessDialogKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                                          Invoke(f, New Object() {Keys.Escape})
                                  End Sub)
        ' These steps stay unused when nothing is imported, and an unused step does not fail the
        ' test.
        drv.On("DiaFileStats", Sub(f) ModalDriver.Click(f, "BtnContinue"))
        drv.On("DiaImportSuccessful", Sub(f) ModalDriver.Click(f, "OK_Button"))
        drv.Run(Sub() Call New DiaImportPrompt().ShowDialog())

        ' The data file stays and no punch row exists, so Escape imported nothing.
        Assert.True(File.Exists(dataFile))
        Assert.Equal(0, TestData.Query("tpData.mdb", "SELECT * FROM tblTransactions WHERE ptrProfile = ?", 100.0).Rows.Count)
    End Sub

    ''' <summary>
    ''' DiaTransfer moves the listed files to the store folder; DiaEmailData then mails a data file
    ''' through SmtpStandIn.
    ''' </summary>
    <Fact>
    Public Sub TransferAndEmail_MoveTheDataFilesToTheStore_AndMailThem()
        TestData.Reset()
        Dim store As String = norviVexMod.tpSettings.FileStorePath
        ' The store folder is made first, as the move needs it.
        Directory.CreateDirectory(store)
        File.WriteAllText(TestData.Usb & "X0000101.DAT", Header)
        norviVexMod.Records = New String() {TestData.Usb & "X0000101.DAT"}
        Dim drv As New ModalDriver
        drv.On("DiaTransfer", Sub(f) ModalDriver.Click(f, "BtnContinue"))
        drv.Run(Sub() Call New DiaTransfer().ShowDialog())
        Assert.True(File.Exists(store & "/X0000101.DAT"))
        Assert.False(File.Exists(TestData.Usb & "X0000101.DAT"))

        ' A second file is written for the mail part, since the transfer moved the first one away.
        File.WriteAllText(TestData.Usb & "X0000102.DAT", Header)
        ' SmtpStandIn takes one connection only, so it is made right before the one mail.
        Dim smtp As New SmtpStandIn
        With norviVexMod.tpSettings
            .EmailSMTP = "127.0.0.1" : .EmailPort = smtp.Port.ToString() : .EmailSSLEnabled = False
            .EmailUserName = "clock" : .EmailPassword = "secret"
            .EmailTo = "office@example.com" : .EmailFrom = "clock@example.com" : .EmailSubject = "Punches" : .EmailBody = "Attached"
        End With
        ' A new driver, so Messages holds only this run's message.
        drv = New ModalDriver
        drv.On("DiaEmailData", Sub(f) ModalDriver.Click(f, "OK_Button"))
        drv.Run(Sub() Call New DiaEmailData().ShowDialog())
        Assert.Equal("Email was sent successfully!", drv.Messages.Single())
        ' The received DATA text holds the attached file's name and the subject header.
        Assert.Contains("X0000102.DAT", smtp.Received.Single())
        Assert.Contains("Subject: Punches", smtp.Received.Single())
    End Sub

    ''' <summary>
    ''' Two failed sends in one dialog, each expected to show the same error text.
    ''' </summary>
    <Fact>
    Public Sub EmailData_WithABadPortOrAnEmptyRecipient_ShowsTheError()
        TestData.Reset()
        With norviVexMod.tpSettings
            ' A blank server name and a port that is not a number make the first send fail.
            .EmailSMTP = " " : .EmailPort = "x" : .EmailTo = "office@example.com" : .EmailFrom = "clock@example.com"
        End With
        Dim drv As New ModalDriver
        drv.On("DiaEmailData", Sub(f)
                                   Try
                                       ' The error box opens inside the click and is answered from
                                       ' the timer, so Click returns before the settings are
                                       ' changed for the second try.
                                       ModalDriver.Click(f, "OK_Button")
                                       norviVexMod.tpSettings.EmailPort = "25"
                                       ' A blank recipient makes the second send fail even with
                                       ' port 25.
                                       CType(f, DiaEmailData).TxtTo.Text = " "
                                       ModalDriver.Click(f, "OK_Button")
                                   Finally
                                       ' Cancel closes the dialog even if a step throws, so
                                       ' ShowDialog returns and the run ends.
                                       ModalDriver.Click(f, "Cancel_Button")
                                   End Try
                               End Sub)
        drv.Run(Sub() Call New DiaEmailData().ShowDialog())
        ' One error message for each failed send.
        Assert.Equal(New String() {"Error Sending Email", "Error Sending Email"}, drv.Messages.ToArray())
    End Sub

    ''' <summary>
    ''' Each station dialog writes its command into the Usb folder, and the rename and note also
    ''' reach table 2830.
    ''' </summary>
    <Fact>
    Public Sub StationCommands_WriteTheirCommandFiles_AndUpdateTable2830()
        TestData.Reset()
        ' StnIndex selects the station the command dialogs act on; AddStation returns its slot.
        norviVexMod.StnIndex = TestData.AddStation("Front Door", "2830-00001")
        ' Each command rewrites this file, so its first line is read after each one.
        Dim commandFile As String = TestData.Usb & "X0000100.TPI"
        Dim drv As New ModalDriver
        drv.On("DiaDateTime", Sub(f) ModalDriver.Click(f, "OK_Button"))
        drv.Run(Sub() Call New DiaDateTime().ShowDialog())
        ' A ten-digit time value, then 99:Y closing the file.
        Assert.Matches("^03:\d{10}$", TestData.Lines(commandFile)(0))
        Assert.Equal("99:Y", TestData.Lines(commandFile)(1))

        drv = New ModalDriver
        drv.On("DiaRename", Sub(f)
                                CType(f, DiaRename).TxtStationName.Text = "Back Door"
                                ModalDriver.Click(f, "OK_Button")
                            End Sub)
        drv.Run(Sub() Call New DiaRename().ShowDialog())
        ' Tag 24 carries the new name, as in the setup file.
        Assert.Equal("24:Back Door", TestData.Lines(commandFile)(0))

        drv = New ModalDriver
        drv.On("DiaStnNote", Sub(f)
                                 CType(f, DiaStnNote).TxtNote.Text = "By the dock"
                                 ModalDriver.Click(f, "OK_Button")
                             End Sub)
        drv.Run(Sub() Call New DiaStnNote().ShowDialog())
        ' Read after the note, the row holds both the new name and the note.
        Dim row = TestData.Query("Network.mdb", "SELECT * FROM [2830] WHERE SerialNumber = ?", "2830-00001").Rows(0)
        Assert.Equal("Back Door", row("LogicalName"))
        Assert.Equal("By the dock", row("StnNotes"))

        Dim written As New List(Of String)
        Dim shown As String = ""
        drv = New ModalDriver
        drv.On("DiaStnProperties", Sub(f)
                                       ' The head label shows the stored head 22 both as hex 00016
                                       ' and as decimal 22.
                                       shown = CType(f, DiaStnProperties).LblSerialNumber.Text & " " & CType(f, DiaStnProperties).LblHeadValue.Text
                                       ' BtnAdvanced opens DiaAdvanced modally inside this click;
                                       ' its step runs from the timer in that nested loop, and the
                                       ' click returns when DiaAdvanced closes, after which OK
                                       ' closes the properties dialog.
                                       ModalDriver.Click(f, "BtnAdvanced")
                                       ModalDriver.Click(f, "OK_Button")
                                   End Sub)
        drv.On("DiaAdvanced", Sub(f)
                                  Dim d = CType(f, DiaAdvanced)
                                  d.NUDSubtractFromTail.Value = 2
                                  ' Each button rewrites the command file, so its first line is
                                  ' read right after the click.
                                  ModalDriver.Click(f, "BtnSubtractFromTail")
                                  written.Add(TestData.Lines(commandFile)(0))
                                  d.NUDAddtoHead.Value = 1
                                  ModalDriver.Click(f, "BtnAddtoHead")
                                  written.Add(TestData.Lines(commandFile)(0))
                                  d.NUDHead.Value = 2
                                  d.NUDTail.Value = 1
                                  ModalDriver.Click(f, "BtnSetAddressLocations")
                                  written.Add(TestData.Lines(commandFile)(0))
                                  ModalDriver.Click(f, "BtnResetMemory")
                                  written.Add(TestData.Lines(commandFile)(0))
                                  ModalDriver.Click(f, "OK_Button")
                              End Sub)
        drv.Run(Sub() Call New DiaStnProperties().ShowDialog())
        Assert.Equal("2830-00001 00016:22", shown)
        ' The lines carry 00016 and 0000B, the five-digit hex forms of the head 22 and tail 11
        ' that AddStation stored; tag 06 has no value.
        Assert.Equal(New String() {"07:00016", "08:0000B", "09:000160000B", "06:"}, written.ToArray())
    End Sub

    ''' <summary>
    ''' The first run saves while sending a test mail, the second saves through OK, and Get_Settings
    ''' then reads the stored method back.
    ''' </summary>
    <Fact>
    Public Sub Preferences_SaveEverySetting_AndSendTheTestMail()
        TestData.Reset()
        ' The key is made first, so the dialog has a key to save into.
        Microsoft.Win32.Registry.CurrentUser.CreateSubKey(Key).Close()
        Dim smtp As New SmtpStandIn
        Dim drv As New ModalDriver
        drv.On("DiaPreferences", Sub(f)
                                     Dim d = CType(f, DiaPreferences)
                                     d.RBTransfer.Checked = True
                                     d.TxtFileStorePath.Text = "/srv/store"
                                     d.TxtSMTP.Text = "127.0.0.1"
                                     d.TxtPort.Text = smtp.Port.ToString()
                                     d.ChkSSL.Checked = False
                                     d.TxtTo.Text = "office@example.com"
                                     d.TxtFrom.Text = "clock@example.com"
                                     d.TxtSubject.Text = "Test"
                                     ' Send mails a test message to SmtpStandIn using what was
                                     ' typed.
                                     ModalDriver.Click(f, "BtnSend")
                                 End Sub)
        drv.Run(Sub() Call New DiaPreferences().ShowDialog())
        Assert.Equal("Email was sent successfully!", drv.Messages.Single())
        Assert.Contains("Subject: Test", smtp.Received.Single())
        'The dialog closed as OK after the test mail, so what was typed is saved.
        Using reg = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(Key)
            Assert.Equal("127.0.0.1", reg.GetValue("EmailSMTP"))
            ' The Transfer button is stored as DataMethod Transfer.
            Assert.Equal("Transfer", reg.GetValue("DataMethod"))
        End Using

        drv = New ModalDriver
        drv.On("DiaPreferences", Sub(f)
                                     CType(f, DiaPreferences).RBEmail.Checked = True
                                     ' The battery warning days are stored as the text typed, 45.
                                     CType(f, DiaPreferences).TxtBatteryWarningDays.Text = "45"
                                     ModalDriver.Click(f, "OK_Button")
                                 End Sub)
        drv.Run(Sub() Call New DiaPreferences().ShowDialog())
        Using reg = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(Key)
            Assert.Equal("Email", reg.GetValue("DataMethod"))
            Assert.Equal("45", reg.GetValue("BatteryWarning"))
        End Using
        ' DataMethod is cleared so the check after Get_Settings can pass only by reading the
        ' registry.
        norviVexMod.tpSettings.DataMethod = ""
        norviVexMod.Get_Settings()
        Assert.Equal("Email", norviVexMod.tpSettings.DataMethod)
    End Sub

    ''' <summary>
    ''' The same two failures as in the mail dialog, raised from the preferences' Send button.
    ''' </summary>
    <Fact>
    Public Sub Preferences_TestMailWithABadPortOrAddress_ShowsTheError()
        TestData.Reset()
        Dim drv As New ModalDriver
        drv.On("DiaPreferences", Sub(f)
                                     Dim d = CType(f, DiaPreferences)
                                     Try
                                         ' A port that is not a number fails the first send; port
                                         ' 25 with an empty recipient fails the second.
                                         d.TxtPort.Text = "x"
                                         ModalDriver.Click(f, "BtnSend")
                                         d.TxtPort.Text = "25"
                                         d.TxtTo.Text = ""
                                         ModalDriver.Click(f, "BtnSend")
                                     Finally
                                         ' Cancel closes the dialog even if a send throws, so
                                         ' ShowDialog returns.
                                         ModalDriver.Click(f, "Cancel_Button")
                                     End Try
                                 End Sub)
        drv.Run(Sub() Call New DiaPreferences().ShowDialog())
        Assert.Equal(New String() {"Error Sending Email", "Error Sending Email"}, drv.Messages.ToArray())
    End Sub

    ''' <summary>
    ''' Three help dialogs in one test: the daylight saving text, the About box's serial, and the
    ''' production setup reached from the About box.
    ''' </summary>
    <Fact>
    Public Sub HelpDialogs_ExplainDaylightSaving_ShowTheAboutBox_AndWriteTheProductionSetup()
        TestData.Reset()
        Dim explained As String = ""
        Dim drv As New ModalDriver
        drv.On("DiaExplainDaylightSaving", Sub(f)
                                               explained = CType(f, DiaExplainDaylightSaving).RTB.Text
                                               ModalDriver.Click(f, "OK_Button")
                                           End Sub)
        drv.Run(Sub() Call New DiaExplainDaylightSaving().ShowDialog())
        Assert.Contains("Daylight Saving Time", explained)

        ' SN "Eval" is shown as Evaluation.
        norviVexMod.tpSysInfo.SN = "Eval"
        Dim serial As String = ""
        drv = New ModalDriver
        drv.On("DiaAbout", Sub(f)
                               serial = CType(f, DiaAbout).LblSerial.Text
                               Dim label = CType(f, DiaAbout).LblBDoor
                               ' A right mouse-down on LblBDoor, raised through reflection, opens
                               ' DiaProduction; its step runs inside that call, and the About box
                               ' is closed afterwards.
                               label.GetType().GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                                   Invoke(label, New Object() {New MouseEventArgs(MouseButtons.Right, 1, 1, 1, 0)})
                               f.Close()
                           End Sub)
        drv.On("DiaProduction", Sub(f)
                                    Dim d = CType(f, DiaProduction)
                                    ' 42 is written as 21:00042, padded to five digits.
                                    d.TxtUpDown.Value = 42
                                    d.TxtStationName.Text = "Lobby"
                                    d.TxtCompanyName.Text = "Acme"
                                    ' OK writes X0000000.TPI to the Usb folder; Cancel then closes
                                    ' the dialog.
                                    ModalDriver.Click(f, "OK_Button")
                                    ModalDriver.Click(f, "Cancel_Button")
                                End Sub)
        drv.Run(Sub() Call New DiaAbout().ShowDialog())
        Assert.Equal("Evaluation", serial)
        Dim lines = TestData.Lines(TestData.Usb & "X0000000.TPI")
        Assert.Equal("21:00042", lines(0))
        Assert.Equal("24:Lobby", lines(2))
        Assert.Equal("99:Y", lines(5))
    End Sub

    ''' <summary>
    ''' A typed serial is registered once; submitting one that table 2830 already holds gives a
    ''' message and no second row.
    ''' </summary>
    <Fact>
    Public Sub ManualAddStation_RegistersTheTypedStationOnce()
        TestData.Reset()
        TestData.AddStation("Front Door", "2830-00001")
        Dim drv As New ModalDriver
        drv.On("DiaSecretAddStation", Sub(f)
                                          ' A serial not yet in table 2830, so the station is
                                          ' added and DiaNewStation follows.
                                          CType(f, DiaSecretAddStation).TxtSerialNumber.Text = "2830-00002"
                                          ModalDriver.Click(f, "OK_Button")
                                      End Sub)
        drv.On("DiaNewStation", Sub(f) ModalDriver.Click(f, "BtnNext"))
        drv.Run(Sub() Call New DiaSecretAddStation().ShowDialog())
        Assert.Equal(1, TestData.Query("Network.mdb", "SELECT * FROM [2830] WHERE SerialNumber = ?", "2830-00002").Rows.Count)

        'The dialog offers 2830-00001, which exists already.
        norviVexMod.Get_Station_Info_From_Database()
        ' A new driver, so Messages holds only the refusal.
        drv = New ModalDriver
        ' OK is pressed without typing, so the offered 2830-00001 is submitted.
        drv.On("DiaSecretAddStation", Sub(f) ModalDriver.Click(f, "OK_Button"))
        drv.Run(Sub() Call New DiaSecretAddStation().ShowDialog())
        ' The refusal names the station and the serial already registered.
        Assert.StartsWith("The station 'Station Name' with serial number: 2830-00001", drv.Messages.Single())
        ' Still one row for 2830-00001: the duplicate was not added.
        Assert.Equal(1, TestData.Query("Network.mdb", "SELECT * FROM [2830] WHERE SerialNumber = ?", "2830-00001").Rows.Count)
    End Sub

End Class
