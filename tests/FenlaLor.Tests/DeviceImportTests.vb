Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Threading
Imports Xunit
Imports FenlaLor

''' <summary>
''' The device and file jobs: the iButton reader (the IBFS32.DLL stand-in), the Vetro clock files on
''' a folder playing the USB drive, transaction export and import, the phone folder, the
''' user-defined export definitions and the support mail (to a small SMTP server on 127.0.0.1).
''' </summary>
Public Class DeviceImportTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so this driver, its data folder and
    ''' the databases under it belong to one test and are torn down in Dispose.
    ''' </summary>
    Private ReadOnly drv As New StartDriver
    ''' <summary>
    ''' Folder under the data root that serves as the USB drive; only AddVetroStation creates it and
    ''' points the program at it.
    ''' </summary>
    Private ReadOnly Drive As String

    ''' <summary>
    ''' The order matters: the data folder must exist before the database is chosen, and the network
    ''' connection string, the TPDataPath fields and the login index must all be set before any
    ''' dialog under test opens and reads them.
    ''' </summary>
    Public Sub New()
        drv.MakeDataFolder()
        drv.UseDatabase(drv.Root & "tpData.mdb")
        ' The network database sits next to tpData.mdb in the same root, so the station table that
        ' AddVetroStation creates is the one the program opens.
        StartDriver.Setting("tpNetworkConnectionString") = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & drv.Root & "tpNetwork.mdb;Persist Security Info=True"
        SetDataPath("Root", drv.Root)
        SetDataPath("Database", drv.Root & "tpData.mdb")
        SetDataPath("currentPayPeriod", True)
        renlaTia.ModRestore.tpLogin.IdxUser = 1
        Drive = Path.Combine(drv.Root, "USB")
        ' Profile 42 on the default company, shift, department and location (index 1).
        Sql("tpData.mdb", "INSERT INTO tblProfile (idxProfile, UserID, NameDisplay, NameLong, iButton, iButtonCS, iButtonFamily, iButtonColor, Active, IDEnable, SnapToEnable, OnTimeEnable, AutoLunch, ProfileType, Deleted, ptrCompany, ptrShift, ptrDepartment, ptrLocation, ptrPayType, ptrHoliday, ptrPerson, PayRate) " &
                           "VALUES (9, 42, 'Pat Smith', 'Smith, Pat', '000000000000', '00', '00', 'Black', 1, 1, 0, 0, 0, 0, 0, 1, 1, 1, 1, 1, 1, 1, 10)")
    End Sub

    ''' <summary>
    ''' Environment variables are process-wide, so both are cleared here; left set, they would make
    ''' a later test see a drive or a reader it never set up.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Environment.SetEnvironmentVariable("ZALVAREX_USB_DRIVE", Nothing)
        Environment.SetEnvironmentVariable("IBFS32_STANDIN_IN", Nothing)
        drv.Dispose()
    End Sub

    ''' <summary>
    ''' Writes one field of the program's TPDataPath structure through reflection: the structure is
    ''' fetched as a box, the named field is set on that box, and the box is stored back into the
    ''' static field.
    ''' </summary>
    Private Shared Sub SetDataPath(ByVal field As String, ByVal value As Object)
        Dim f As FieldInfo = GetType(DSSetup).Assembly.GetType("FenlaLor.TPRegistryMod").GetField("TPDataPath", BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Static)
        ' Held as ValueType: an Object variable would hand SetValue a copy of the boxed record.
        Dim rec As ValueType = CType(f.GetValue(Nothing), ValueType)
        ' GetField with only a name finds public fields, so the field argument must name a public
        ' member of the record.
        rec.GetType().GetField(field).SetValue(rec, value)
        ' Without this write-back the change would live only in the local box and the program
        ' would still see the old path.
        f.SetValue(Nothing, rec)
    End Sub

    ''' <summary>SQL straight on the SQLite file behind the .mdb, as the Jet stand-in opens it.</summary>
    Private Function Sql(ByVal db As String, ByVal text As String) As Object
        ' Callers read single values from it (COUNT, one column), converting with CInt or CStr.
        Return StartDriver.Sql(drv.Root & db, text)
    End Function

    ''' <summary>
    ''' Counts only rows for idxProfile 9, the profile the constructor inserts, so the import tests
    ''' can compare exact numbers.
    ''' </summary>
    Private Function TransCount() As Integer
        Return CInt(Sql("tpData.mdb", "SELECT COUNT(*) FROM tblTransactions WHERE ptrProfile = 9"))
    End Function

    ''' <summary>
    ''' Sets up one clock station: the drive folder, the variable that makes the program see that
    ''' folder as the USB drive, and a tbl4520 row whose LogicalName the import writes into
    ''' StationName.
    ''' </summary>
    Private Sub AddVetroStation()
        Directory.CreateDirectory(Drive)
        Environment.SetEnvironmentVariable("ZALVAREX_USB_DRIVE", Drive)
        ' tbl4520 as the program's tpNetwork upgrade (FrmMain.MenuAccess.vb) creates it.
        Sql("tpNetwork.mdb", "CREATE TABLE tbl4520 ([PKey] INTEGER PRIMARY KEY, [LogicalName] TEXT, [SerialNumber] TEXT, [CompanyName] TEXT, [MfgDateTime] TEXT, [FirmwareVersion] TEXT, [LastImportDateTime] TEXT, " &
                             "[IPAddress] TEXT, [SubnetMask] TEXT, [MACaddress] TEXT, [Password] TEXT, [Ethernet_Enabled] BOOLEAN, [Gateway] TEXT, [DHCP_Enabled] BOOLEAN, [Sync_Enabled] BOOLEAN, [Sync_Interval] INTEGER)")
        ' The StationName assertion after the import expects this LogicalName.
        Sql("tpNetwork.mdb", "INSERT INTO tbl4520 (PKey, SerialNumber, LogicalName) VALUES (1, '4520-123456', 'Front Door')")
        ' As FrmMain's USB scan does before it opens the import.
        GetType(DSSetup).Assembly.GetType("FenlaLor.TransMod").GetField("DriveLetter").SetValue(Nothing, StartDriver.CallModule("TransMod", "tpGetVetroDrive"))
    End Sub

    ''' <summary>
    ''' Two runs of the dialog: first a read from the reader file is accepted and kept in iBNumber;
    ''' then the same number, now stored on profile 9, is refused for another name.
    ''' </summary>
    <Fact>
    Public Sub IButton_ReadFromTheReaderForAProfile_AndRefusedWhenAnotherProfileHasIt()
        Dim reader As String = Path.Combine(drv.Root, "reader.txt")
        File.WriteAllText(reader, "A10000001234AB01")
        Environment.SetEnvironmentVariable("IBFS32_STANDIN_IN", reader)
        ' iBNumber is cleared so the later assertion can only pass on a value this dialog set.
        GetType(DSSetup).Assembly.GetType("FenlaLor.TransMod").GetField("iBNumber").SetValue(Nothing, "")

        ' The second argument is the name the dialog leaves in iBRegister.int, as the station test
        ' reads it back.
        Dim dia As New GetiButton("", "Pat Smith")
        ' Callbacks and answers are queued before drv.Run shows the dialog; each callback runs on
        ' the dialog once it appears.
        drv.OnForm(Of GetiButton)(Sub(f)
                                      ' The reader is polled every second; OK is enabled on the poll after the read.
                                      Dim box As TextBox = StartDriver.Find(Of TextBox)(f, "txtiButton")
                                      Dim ok As Button = StartDriver.Find(Of Button)(f, "btnOK")
                                      ' A five-second cap turns a poll that never fires into a
                                      ' failed assertion rather than a hung test.
                                      Dim until As DateTime = DateTime.Now.AddSeconds(5)
                                      ' Application.DoEvents lets the dialog's timer ticks run on
                                      ' this thread while the callback holds it.
                                      Do While (box.Text = "" OrElse Not ok.Enabled) AndAlso DateTime.Now < until
                                          Application.DoEvents()
                                          Thread.Sleep(20)
                                      Loop
                                      ok.PerformClick()
                                  End Sub)
        drv.Run(Sub() dia.ShowDialog())
        Assert.Equal(DialogResult.OK, dia.DialogResult)
        Assert.Equal("A10000001234AB01", CStr(StartDriver.CallModule("TransMod", "iBNumber")))
        ' The profile name left for a station program is removed when the dialog closes.
        Assert.False(File.Exists(drv.Root & "iBRegister.int"))

        ' Another profile holds the button: it is refused and the dialog stays until cancelled.
        Sql("tpData.mdb", "UPDATE tblProfile SET iButton = '0000001234AB' WHERE idxProfile = 9")
        ' The number read is the reader's 16 characters, and its middle part '0000001234AB' is now
        ' profile 9's iButton, so this second dialog finds the button already taken.
        Dim second As New GetiButton("", "Lee Jones")
        ' Queue order: OK is clicked and the refusal message is answered with OK, then Cancel
        ' closes the dialog, which is why its result is Cancel.
        drv.OnForm(Of GetiButton)(Sub(f) StartDriver.Find(Of Button)(f, "btnOK").PerformClick())
        drv.Answer(DialogResult.OK)
        drv.OnForm(Of GetiButton)(Sub(f) StartDriver.Find(Of Button)(f, "btnCancel").PerformClick())
        drv.Run(Sub() second.ShowDialog())
        ' Messages(0) is the first message box text; it names the holder by NameLong.
        Assert.Contains("already assigned to", drv.Messages(0))
        Assert.Contains("Smith, Pat", drv.Messages(0))
        Assert.Equal(DialogResult.Cancel, second.DialogResult)
    End Sub

    ''' <summary>
    ''' With no reader variable set, the dialog falls back to the two exchange files in the data
    ''' root.
    ''' </summary>
    <Fact>
    Public Sub IButton_TakenFromAStationThatRegistersIt()
        ' No reader: the station driver (tpHardware) sees iBRegister.int, reads the next badge and
        ' leaves its number in iButton.int.
        Dim registered As String = ""
        ' iBNumber is cleared so only this dialog can set it.
        GetType(DSSetup).Assembly.GetType("FenlaLor.TransMod").GetField("iBNumber").SetValue(Nothing, "")
        Dim dia As New GetiButton("", "Lee Jones")
        ' The callback plays the station program: it reads the name the dialog registered and
        ' answers with a badge number ending in a line feed.
        drv.OnForm(Of GetiButton)(Sub(f)
                                      registered = File.ReadAllText(drv.Root & "iBRegister.int")
                                      File.WriteAllText(drv.Root & "iButton.int", "B20000005678CD01" & vbLf)
                                      Dim box As TextBox = StartDriver.Find(Of TextBox)(f, "txtiButton")
                                      Dim until As DateTime = DateTime.Now.AddSeconds(5)
                                      Do While box.Text = "" AndAlso DateTime.Now < until
                                          Application.DoEvents()
                                          Thread.Sleep(20)
                                      Loop
                                      StartDriver.Find(Of Button)(f, "btnOK").PerformClick()
                                  End Sub)
        drv.Run(Sub() dia.ShowDialog())
        ' Trim drops any line ending around the stored name.
        Assert.Equal("Lee Jones", registered.Trim())
        Assert.Equal(DialogResult.OK, dia.DialogResult)
        Assert.Equal("B20000005678CD01", CStr(StartDriver.CallModule("TransMod", "iBNumber")))
        ' The dialog deletes iButton.int once it has read it, so the next registration cannot pick
        ' up a stale number.
        Assert.False(File.Exists(drv.Root & "iButton.int"))
    End Sub

    ''' <summary>
    ''' One import run reads the setup file and the punch file, adds two transactions, updates the
    ''' profile's button and archives both files; a second dialog then writes the employee setup
    ''' file back onto the drive.
    ''' </summary>
    <Fact>
    Public Sub VetroDrive_PunchFileImportedAndArchived_ThenEmployeeChangesWrittenBack()
        AddVetroStation()
        ' The clock's setup file gives profile 42 its iButton; its punch file holds two punches.
        File.WriteAllText(Path.Combine(Drive, "V123456.TPS"), "1,0042,A10000001234AB01,""Pat Smith           """ & vbCrLf)
        ' Each punch line reads Status, UserID, date and time; the leading 1 and 0 end up as the
        ' Status of the two rows, which is why the Status = 1 query below picks the clock-in.
        File.WriteAllText(Path.Combine(Drive, "V123456A.TPD"), "1,42,2026-12-14,08:00:00" & vbCrLf & "0,42,2026-12-14,16:30:00" & vbCrLf)

        ' DriveLetter, set by AddVetroStation, is the drive folder followed by a directory
        ' separator.
        Assert.Equal(Drive & Path.DirectorySeparatorChar, CStr(StartDriver.CallModule("TransMod", "DriveLetter")))
        ' Answers the success message box that ends the import.
        drv.Answer(DialogResult.OK)
        drv.Run(Sub() Call New DiaUSBDataImport().ShowDialog())
        Assert.Equal("2 transactions were imported successfully!", drv.Messages(0))
        Assert.Equal(2, TransCount())
        Assert.Equal("Front Door", CStr(Sql("tpData.mdb", "SELECT StationName FROM tblTransactions WHERE Status = 1")))
        ' Worked split of the setup file's 'A10000001234AB01': the first two characters 'A1'
        ' become iButtonCS, the next twelve '0000001234AB' become iButton, and the last two '01'
        ' become iButtonFamily.
        Assert.Equal("0000001234AB", CStr(Sql("tpData.mdb", "SELECT iButton FROM tblProfile WHERE idxProfile = 9")))
        Assert.Equal("A1", CStr(Sql("tpData.mdb", "SELECT iButtonCS FROM tblProfile WHERE idxProfile = 9")))
        Assert.Equal("01", CStr(Sql("tpData.mdb", "SELECT iButtonFamily FROM tblProfile WHERE idxProfile = 9")))
        ' GetFiles lists only files, so an empty result together with two files in Archive means
        ' both were moved rather than deleted.
        Assert.Empty(Directory.GetFiles(Drive))
        Assert.Equal(2, Directory.GetFiles(Path.Combine(Drive, "Archive")).Length)

        ' Transfer Changes to Vetro: Continue writes the clock's employee setup file on the drive.
        drv.OnForm(Of DiaVetroTransferChanges)(Sub(f)
                                                   Dim continueButton As Button = StartDriver.Find(Of Button)(f, "btnContinue")
                                                   Dim until As DateTime = DateTime.Now.AddSeconds(5)
                                                   ' Continue is only clicked once the dialog has
                                                   ' enabled it.
                                                   Do While Not continueButton.Enabled AndAlso DateTime.Now < until
                                                       Application.DoEvents()
                                                       Thread.Sleep(20)
                                                   Loop
                                                   continueButton.PerformClick()
                                               End Sub)
        ' After Continue, a DiaUSBAllTransfers window appears and is closed with its OK button.
        drv.OnForm(Of DiaUSBAllTransfers)(Sub(f) StartDriver.Find(Of Button)(f, "OK_Button").PerformClick())
        ' Continue closes the dialog (its DialogResult is Cancel); its timer writes the file on the
        ' next tick while the main window's message loop runs on, here pumped by the test.
        drv.Run(Sub()
                    Call New DiaVetroTransferChanges().ShowDialog()
                    ' The import archived V123456.TPS, so its reappearance on the drive shows that
                    ' the timer has written the new setup file.
                    Dim until As DateTime = DateTime.Now.AddSeconds(5)
                    Do While Not File.Exists(Path.Combine(Drive, "V123456.TPS")) AndAlso DateTime.Now < until
                        Application.DoEvents()
                        Thread.Sleep(20)
                    Loop
                End Sub)
        ' The rewritten file repeats the profile line unchanged and ends with '99:Y' padded to 46
        ' characters.
        Dim lines() As String = File.ReadAllLines(Path.Combine(Drive, "V123456.TPS"))
        Assert.Equal("1,0042,A10000001234AB01,""Pat Smith           """, lines(0))
        Assert.Equal("99:Y".PadRight(46), lines(1))
    End Sub

    ''' <summary>
    ''' A punch for a UserID with no profile raises a question; answering Yes cancels the whole
    ''' file, the known user's punch included.
    ''' </summary>
    <Fact>
    Public Sub VetroPunchFile_UnknownUserCancelled_NothingImportedNorArchived()
        AddVetroStation()
        ' UserID 77 has no profile; UserID 42 does.
        File.WriteAllText(Path.Combine(Drive, "V123456A.TPD"), "1,42,2026-12-14,08:00:00" & vbCrLf & "1,77,2026-12-14,08:05:00" & vbCrLf)
        ' Yes answers the unknown-user question and OK answers the closing message, in that order.
        drv.Answer(DialogResult.Yes)
        drv.Answer(DialogResult.OK)
        drv.Run(Sub() Call New DiaUSBDataImport().ShowDialog())
        Assert.Contains("User ID: 77", drv.Messages(0))
        Assert.Equal("No transactions were imported.", drv.Messages(1))
        Assert.Equal(0, TransCount())
        ' A cancelled file stays on the drive and is not archived, so it can be read again.
        Assert.True(File.Exists(Path.Combine(Drive, "V123456A.TPD")))
    End Sub

    ''' <summary>
    ''' Exports both rows to XTrans.tpx, deletes one and imports the file again; only the missing
    ''' row comes back.
    ''' </summary>
    <Fact>
    Public Sub Transactions_ExportedToCsv_AndImportedAgainWithoutDuplicates()
        ' The export writes into this folder and expects it to exist.
        Directory.CreateDirectory(drv.Root & "Export")
        ' Each array holds Status, date and time, and idxTransaction, in that order.
        For Each t As String() In {New String() {"1", "2026-12-14 08:00:00", "101"}, New String() {"0", "2026-12-14 12:00:00", "102"}}
            Sql("tpData.mdb", "INSERT INTO tblTransactions (idxTransaction, ptrProfile, Status, TransDate, CalcAsTransDate, TransType, StationName, Ignore, Snapped, LeaveUnSnapped, AutoLunchValue, SuppressLunch, DollarAmount, TimeAmount, Deleted, NotCurrent, ptrCompany, ptrShift, ptrDepartment, ptrLocation) " &
                              "VALUES (" & t(2) & ", 9, " & t(0) & ", '" & t(1) & "', '" & t(1) & "', 3, 'PC', 0, 0, 0, 0, 0, 0, 0, 0, 0, 1, 1, 1, 1)")
        Next

        ' btnExport is clicked from the callback; the answer below closes the message it raises.
        drv.OnForm(Of DiaExportTransactions)(Sub(f) StartDriver.Find(Of Button)(f, "btnExport").PerformClick())
        drv.Answer(DialogResult.OK)
        drv.Run(Sub() Call New DiaExportTransactions().ShowDialog())
        Dim exported() As String = File.ReadAllLines(drv.Root & "Export" & Path.DirectorySeparatorChar & "XTrans.tpx")
        Assert.Equal(2, exported.Length)
        ' Every exported line has 13 comma-separated fields.
        Assert.Equal(13, exported(0).Split(","c).Length)
        ' The second field is the UserID 42, not the row index 9.
        Assert.StartsWith("1,42,", exported(0))

        ' One of the two is gone: the import brings it back and skips the one still there.
        Sql("tpData.mdb", "DELETE FROM tblTransactions WHERE idxTransaction = 102")
        ' The import dialog's start button is also named btnExport.
        drv.OnForm(Of DiaImportTransactions)(Sub(f) StartDriver.Find(Of Button)(f, "btnExport").PerformClick())
        drv.Answer(DialogResult.OK)
        drv.Run(Sub() Call New DiaImportTransactions().ShowDialog())
        ' Messages(1), because Messages(0) is the export's message.
        Assert.Equal("1 transactions were imported successfully!", drv.Messages(1))
        Assert.Equal(2, TransCount())
        ' The row brought back is the Status 0 one deleted above.
        Assert.Equal(1, CInt(Sql("tpData.mdb", "SELECT COUNT(*) FROM tblTransactions WHERE Status = 0 AND StationName = 'PC'")))
        ' The import leaves tpManualImport_F False.
        Assert.False(CBool(StartDriver.CallModule("tpDeviceMod", "tpManualImport_F")))
    End Sub

    ''' <summary>
    ''' Two punches in a phone CSV under Dropbox in the personal folder become two transactions for
    ''' profile 9.
    ''' </summary>
    <Fact>
    Public Sub PhonePunches_ImportedFromTheZalvaRexPhoneFolder()
        Dim home As String = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
        Dim phone As String = Path.Combine(home, "Dropbox", "ZalvaRex-Phone")
        ' Records whether Dropbox already existed, so cleanup removes it only when this test
        ' created it.
        Dim made As Boolean = Not Directory.Exists(Path.Combine(home, "Dropbox"))
        Directory.CreateDirectory(phone)
        ' A GUID in the name keeps the file apart from any real file in the folder.
        Dim file1 As String = Path.Combine(phone, "iP" & Guid.NewGuid().ToString("N") & ".csv")
        Try
            ' Fields are direction, UserID, name, date and time, a zero and the station name; the
            ' empty last line must not count as a punch, since two transactions are expected.
            File.WriteAllLines(file1, {"IN,42,Pat,2026-12-14 08:00:00,0,iPhone Pat", "OUT,42,Pat,2026-12-14 17:00:00,0,iPhone Pat", ""})
            Dim dia As New DiaImportiPhone
            ' Import is clicked and its message answered, then a second callback closes the
            ' dialog.
            drv.OnForm(Of DiaImportiPhone)(Sub(f) StartDriver.Find(Of Button)(f, "btnImport").PerformClick())
            drv.Answer(DialogResult.OK)
            drv.OnForm(Of DiaImportiPhone)(Sub(f) StartDriver.Find(Of Button)(f, "btnClose").PerformClick())
            drv.Run(Sub() dia.ShowDialog())
            Assert.Equal("2 transactions were imported successfully!", drv.Messages(0))
            Assert.Equal(2, TransCount())
            Assert.Equal("iPhone Pat", CStr(Sql("tpData.mdb", "SELECT StationName FROM tblTransactions WHERE Status = 0")))
        Finally
            ' Runs even when an assertion fails.
            File.Delete(file1)
            If made Then Directory.Delete(Path.Combine(home, "Dropbox"), True)
        End Try
    End Sub

    <Fact>
    Public Sub UserDefinedExport_DefinitionSavedAndReadBack()
        ' Behind the registration check: a Professional serial number.
        Dim sysField As FieldInfo = GetType(DSSetup).Assembly.GetType("FenlaLor.TransMod").GetField("tpSysInfo")
        ' The current serial number is saved so the Finally block can put it back for later tests.
        Dim sys As Object = sysField.GetValue(Nothing)
        Dim savedSN As Object = sys.GetType().GetField("SN").GetValue(sys)
        sys.GetType().GetField("SN").SetValue(sys, "3010-123456")
        Try
            ' The program's application path is pointed at the test's application folder.
            renlaTia.ModRestore.tpAppPath.Root = StartDriver.AppFolder.TrimEnd(Path.DirectorySeparatorChar)
            ' Save writes the definition into this folder and expects it to exist.
            Directory.CreateDirectory(drv.Root & "ExportDef")

            drv.OnForm(Of DiaUserDefinedExport)(Sub(f)
                                                    StartDriver.Find(Of TextBox)(f, "txtExportName").Text = "Payroll"
                                                    Dim available As DataGridView = StartDriver.Find(Of DataGridView)(f, "dgvAvailable")
                                                    Dim tabs As TabControl = StartDriver.Find(Of TabControl)(f, "tabExportDef")
                                                    ' The second tab holds the field lists; row 1 of the
                                                    ' available grid is chosen and added before Save.
                                                    tabs.SelectedIndex = 1
                                                    available.Rows(1).Selected = True
                                                    StartDriver.Find(Of Button)(f, "btnAddField").PerformClick()
                                                    StartDriver.Find(Of Button)(f, "btnSave").PerformClick()
                                                End Sub)
            drv.Answer(DialogResult.OK)
            drv.Run(Sub() Call New DiaUserDefinedExport().ShowDialog())
            Assert.Equal("The export definition was created successfully!", drv.Messages(0))
            ' The definition is saved as tpExp_ followed by the export name and .DEF.
            Dim def() As String = File.ReadAllLines(drv.Root & "ExportDef" & Path.DirectorySeparatorChar & "tpExp_Payroll.DEF")
            Assert.Contains("Information Type: Transaction", def)
            ' The line after "Fields:" is the one added field; Modify must show exactly that.
            Dim field As String = def(Array.IndexOf(def, "Fields:") + 1)

            ' Modify lists it and shows its fields again.
            Dim included As New List(Of String)
            drv.OnForm(Of DiaUserDefinedExport)(Sub(f)
                                                    StartDriver.Find(Of RadioButton)(f, "rbModify").Checked = True
                                                    For Each row As DataGridViewRow In StartDriver.Find(Of DataGridView)(f, "dgvIncluded").Rows
                                                        ' Each included row is rebuilt as its first two
                                                        ' cells joined by a comma, matching the field line
                                                        ' in the file.
                                                        included.Add(row.Cells(0).Value & "," & row.Cells(1).Value)
                                                    Next
                                                    StartDriver.Find(Of Button)(f, "btnCancel").PerformClick()
                                                End Sub)
            drv.Run(Sub() Call New DiaUserDefinedExport().ShowDialog())
            ' Exactly one included row, equal to the saved field line.
            Assert.Equal({field}, included.ToArray())
        Finally
            sys.GetType().GetField("SN").SetValue(sys, savedSN)
        End Try
    End Sub

    ''' <summary>
    ''' The support dialog sends its mail to a one-connection SMTP server run on a thread here, and
    ''' the lines it received are checked.
    ''' </summary>
    <Fact>
    Public Sub SupportRequest_IsReceivedByTheSmtpServer()
        ' Port 0 lets the system pick a free port; it is read back from LocalEndpoint below.
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim received As New Text.StringBuilder
        ' One client only: greets with 220, answers 250 to each command, 354 on DATA, and 221 on
        ' QUIT; every line, message body included, goes into received.
        Dim server As New Thread(Sub()
                                     Using client As TcpClient = listener.AcceptTcpClient()
                                         Dim stream As NetworkStream = client.GetStream()
                                         Dim reader As New StreamReader(stream)
                                         Dim writer As New StreamWriter(stream) With {.AutoFlush = True, .NewLine = vbCrLf}
                                         writer.WriteLine("220 localhost")
                                         Dim inData As Boolean = False
                                         Do
                                             Dim line As String = reader.ReadLine()
                                             ' ReadLine returns Nothing once the client closes the
                                             ' connection.
                                             If line Is Nothing Then Exit Do
                                             received.AppendLine(line)
                                             If inData Then
                                                 ' During DATA only a line holding a single dot ends
                                                 ' the message.
                                                 If line = "." Then inData = False : writer.WriteLine("250 OK")
                                             ElseIf line.StartsWith("DATA") Then
                                                 inData = True : writer.WriteLine("354 go on")
                                             ElseIf line.StartsWith("QUIT") Then
                                                 writer.WriteLine("221 bye") : Exit Do
                                             Else
                                                 writer.WriteLine("250 OK")
                                             End If
                                         Loop
                                     End Using
                                 End Sub)
        ' A background thread cannot keep the test process alive if no client ever connects.
        server.IsBackground = True
        server.Start()
        Dim settingsType As Type = GetType(DSSetup).Assembly.GetType("FenlaLor.My.MySettings")
        Dim settings As System.Configuration.ApplicationSettingsBase = CType(settingsType.GetProperty("Default").GetValue(Nothing), System.Configuration.ApplicationSettingsBase)
        settings.Save() ' as each start does, before the shipped server is read
        ' The port is set after Save, so only this run's settings use the local server.
        settings("SupportMailPort") = CType(listener.LocalEndpoint, IPEndPoint).Port
        Try
            drv.OnForm(Of DiaEmailSupport)(Sub(f)
                                               StartDriver.Find(Of TextBox)(f, "txtFrom").Text = "office@example.com"
                                               StartDriver.Find(Of TextBox)(f, "txtTo").Text = "support@example.com"
                                               StartDriver.Find(Of TextBox)(f, "txtBody").Text = "The clock at the front door stopped."
                                               StartDriver.Find(Of Button)(f, "btnSend").PerformClick()
                                           End Sub)
            drv.Answer(DialogResult.OK)
            drv.OnForm(Of DiaEmailSupport)(Sub(f) StartDriver.Find(Of Button)(f, "btnClose").PerformClick())
            drv.Run(Sub() Call New DiaEmailSupport().ShowDialog())
            ' Waits up to five seconds for the client's QUIT before the listener is stopped.
            server.Join(5000)
        Finally
            ' Stopping in Finally frees the port even when the dialog run throws.
            listener.Stop()
        End Try
        Assert.Equal("Mail has been sent to support@example.com.", drv.Messages(0))
        Dim mail As String = received.ToString()
        Assert.Contains("RCPT TO:<support@example.com>", mail)
        ' The subject is the dialog's own text; only the body came from the test.
        Assert.Contains("Subject: ZalvaRex support Request", mail)
        Assert.Contains("The clock at the front door stopped.", mail)
    End Sub

    <Fact>
    Public Sub SupportRequestSecondButton_WithoutASender_SaysSoAndTheDialogStaysOpen()
        drv.Answer(DialogResult.OK)
        drv.Run(Sub()
                    ' Show instead of ShowDialog keeps control with the test, so fields can be
                    ' filled and the button clicked on the same thread; Using disposes the dialog
                    ' afterwards.
                    Using dia As New DiaEmailSupport
                        dia.Show()
                        StartDriver.Find(Of TextBox)(dia, "txtTo").Text = "support@example.com"
                        ' No sender is filled in before Button2 is clicked.
                        StartDriver.Find(Of Button)(dia, "Button2").PerformClick()
                    End Using
                End Sub)
        ' Exactly one message box is shown, the one for the missing sender.
        Assert.Single(drv.Messages)
    End Sub

End Class
