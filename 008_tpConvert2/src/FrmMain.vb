' Converts an older attendance database folder into the newer layout from one form. On load it
' finds the old data folder, asking the user to browse if it is missing, and the new data folder,
' and puts both paths in the text boxes. Convert then reads those boxes and runs these steps in
' order: convert the setup, copy a blank TPData.mdb template, repoint the data connection,
' optionally move hardware settings into tpNetwork.mdb, show the progress and administrator
' dialogs, then end the application. Connection strings in My.Settings are shared state, and each
' step rewrites the one it needs before a table adapter opens it.
Imports System.IO

Public Class FrmMain

    ''' <summary>
    ''' Sets the version and application path first. If the registry key cannot be created it exits
    ''' early, which leaves the form open with both path boxes empty.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        tpDatabaseVersion = 4.1
        tpGetAppPath()

        If SetupCurrentUserRegistryKey("Software\ZalvaRex Corporation\Time and Attendance IV") = False Then
            MsgBox("Error creating and/or writing to HKey_Current_User registry.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' Set when no usable old folder was found, either because the stored path is empty or
        ' because it no longer exists on disk.
        Dim dpartialbase As Boolean = False
        FBDOld.SelectedPath = tpGetOldDataPath()
        ' An empty or missing old path falls back to C:\ZalvaRex. That value is only the folder the
        ' browse dialog opens in.
        If FBDOld.SelectedPath = "" Then
            FBDOld.SelectedPath = "C:\ZalvaRex"
            dpartialbase = True
        Else
            If Directory.Exists(FBDOld.SelectedPath) = False Then
                FBDOld.SelectedPath = "C:\ZalvaRex"
                dpartialbase = True
            End If
        End If

        ' With no old folder found, the user must browse or the application ends at once through
        ' End. Cancelling the browse dialog also ends it, so the form never runs without an old
        ' path.
        If dpartialbase Then
            If MsgBox("An older version of ZalvaRex was not found on this computer." & vbCrLf & vbCrLf & _
                "Do you want to browse to locate the database?", _
                MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then

                ' The dialog opens at the fallback folder, because SelectedPath was set to it
                ' above.
                If FBDOld.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    End
                End If
            Else
                End
            End If
        End If
        TxtOldDB.Text = FBDOld.SelectedPath

        ' TPGetDataPath fills TPDataPath, and its Root becomes the default destination folder.
        TPGetDataPath()
        FBDNew.SelectedPath = TPDataPath.Root
        TxtNewDB.Text = FBDNew.SelectedPath

        tpLoadTransTypes()

    End Sub

    Private Sub BtnBrowseOld_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBrowseOld.Click
        ' The dialog result is ignored. On Cancel, SelectedPath keeps its earlier value, so the
        ' text box is just written again with the same path.
        FBDOld.ShowDialog()
        TxtOldDB.Text = FBDOld.SelectedPath
    End Sub

    Private Sub BtnBrowseNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBrowseNew.Click
        FBDNew.ShowDialog()
        TxtNewDB.Text = FBDNew.SelectedPath
    End Sub

    ''' <summary>
    ''' The order matters: setup conversion, blank data file, connection repoint, network settings,
    ''' progress import, then the administrator account. A failure in the first two steps stops
    ''' everything after them.
    ''' </summary>
    Private Sub BtnConvert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnConvert.Click

        '**Check for blank location 
        tpLocation = TxtLocation.Text
        ' tpLocation is assigned before this check, so the global keeps the rejected text. Only
        ' blank or whitespace-only names are refused; surrounding spaces in a valid name are kept.
        If Trim(tpLocation) = "" Then
            MsgBox("Invalid Location Name!", MsgBoxStyle.Information)
            Exit Sub
        End If

        '**Convert Current Setup/Data Database
        If Not tpConvert2xTo4x(TxtOldDB.Text, TxtNewDB.Text) Then
            ' Reached only when tpConvert2xTo4x returns False. No new data file has been copied at
            ' this point.
            MsgBox("Database conversion was not performed.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        '**Copy Blank TPDATA.MDB file into folder
        Try
            ' Destination for the blank template. Any TPData.mdb already there is handled next.
            Dim dNewDB As String = Path.Combine(TxtNewDB.Text, "TPData.mdb")
            If File.Exists(dNewDB) = True Then
                Dim dresult As MsgBoxResult
                dresult = MsgBox("A New ZalvaRex database already exists at this location." & vbCrLf & vbCrLf & _
                            "Do you want to replace this file?   If you select 'Yes' then all data from this database will be lost.", _
                            MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.Critical)
                Select Case dresult
                    Case MsgBoxResult.Yes
                        ' The delete is needed because File.Copy without an overwrite argument
                        ' throws when the target exists.
                        File.Delete(dNewDB)
                    Case Else
                        ' Leaves without a message. The setup converted by tpConvert2xTo4x has
                        ' already been written by then.
                        Exit Sub
                End Select
            End If

            ' The template comes from the Database subfolder of the running application's
            ' directory. A failure in the delete or the copy lands in the single Catch below.
            File.Copy(Path.Combine(My.Application.Info.DirectoryPath, "Database\TPData.mdb"), dNewDB)
        Catch
            MsgBox("Error copying blank database!", MsgBoxStyle.Exclamation)
            Exit Sub
        End Try

        ' tpOldPath points at the TA subfolder of the old folder. tpNewDBPath names the file just
        ' copied; only the letter case differs, and Windows file names ignore case.
        tpOldPath = Path.Combine(TxtOldDB.Text, "TA")
        tpNewDBPath = Path.Combine(TxtNewDB.Text, "tpData.mdb")
        tpOrigDBPath = tpNewDBPath

        ' Repointing the data connection here makes the later progress import write into the new
        ' copy rather than wherever the setting pointed before.
        My.Settings.Item("tpDataConnectionString") = _
            tpChangeDatabaseDataSource(My.Settings.Item("tpDataConnectionString"), tpNewDBPath)

        '***
        '**Copy Network Settings into TPNetwork.mdb file
        '***
        Try
            ' Runs only when the old folder has a Network.mdb. Any failure here is reported and
            ' the conversion goes on without hardware settings.
            If File.Exists(TxtOldDB.Text & "\Network.mdb") Then
                ' When a tpNetwork.mdb already exists, Yes replaces it with the template and
                ' migrates into it. No leaves the existing file untouched and skips the hardware
                ' migration.
                If File.Exists(Path.Combine(TxtNewDB.Text, "tpNetwork.mdb")) Then
                    Dim dresult As MsgBoxResult

                    dresult = MsgBox("There is already a database that is used to setup hardware at the new database location." & vbCrLf & vbCrLf & _
                             "Do you want to overwrite this database with your original hardware setup?" & vbCrLf & vbCrLf & _
                            "Select yes if you haven'n purchased any new hardware with this upgrade.", MsgBoxStyle.YesNo + MsgBoxStyle.Question)
                    If dresult = MsgBoxResult.Yes Then
                        Kill(Path.Combine(TxtNewDB.Text, "tpNetwork.mdb"))
                        ' This template path is built from tpAppPath.Root, while the data template
                        ' above uses My.Application.Info.DirectoryPath.
                        FileCopy(tpAppPath.Root & "\Database\tpNetwork.mdb", Path.Combine(TxtNewDB.Text, "tpNetwork.mdb"))
                        tpCopyNetworkDatabase(Path.Combine(TxtNewDB.Text, "tpNetwork.mdb"), TxtOldDB.Text & "\Network.mdb")
                    End If
                Else
                    FileCopy(tpAppPath.Root & "\Database\tpNetwork.mdb", Path.Combine(TxtNewDB.Text, "tpNetwork.mdb"))
                    tpCopyNetworkDatabase(Path.Combine(TxtNewDB.Text, "tpNetwork.mdb"), TxtOldDB.Text & "\Network.mdb")
                End If
            End If
        Catch
            MsgBox("Error copying network database! Hardware settings were not transferred.", MsgBoxStyle.Exclamation)
        End Try

        '***
        '**Open progress dialog to import current set up and current transactions
        '***
        Current_F = True
        ' Current_F is set just before the modal progress dialog opens. ShowDialog blocks until
        ' that dialog closes.
        Dim FrmProgress As DiaProgress
        FrmProgress = New DiaProgress
        FrmProgress.ShowDialog()

        '***
        '**Add Administrator account in current transaction database
        '***
        Do
            ' The loop shows the administrator dialog again until it closes with any result other
            ' than Cancel. Confirming the cancel ends the application with no success message.
            Dim FrmAdmin As EditAdministrator
            FrmAdmin = New EditAdministrator
            FrmAdmin.ShowDialog()
            If FrmAdmin.DialogResult <> Windows.Forms.DialogResult.Cancel Then
                Exit Do
            End If

            If MsgBox("A password was not set for the Administrator of the new ZalvaRex database." & vbCrLf & vbCrLf & _
                      "You will not be able to login to the new system without an Administrator Password." & vbCrLf & vbCrLf & _
                      "Are you sure you want to cancel?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                End
            End If
        Loop
        ' Reached only after an administrator dialog closed without Cancel. The End that follows
        ' means the form never returns to the user.
        MsgBox("The current setup and current transactions have been successfully converted and imported.", MsgBoxStyle.Information)
        End

    End Sub

    ''' <summary>
    ''' Points the new network connection setting at DBNew and builds a Jet 4.0 connection string
    ''' for the old file, then copies four tables in turn: 2700, 2800, 2830 and Computer. Each table
    ''' has its own Try, so a failure reports that table and moves on to the next. Rows saved before
    ''' the failure stay saved, because Update runs once per row.
    ''' </summary>
    Sub tpCopyNetworkDatabase(ByVal DBNew As String, ByVal DBOld As String)
        My.Settings.Item("tpNetworkConnectionString") = _
            tpChangeDatabaseDataSource(My.Settings.Item("tpNetworkConnectionString"), DBNew)
        My.Settings.Item("NetworkConnectionString") = _
            "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DBOld

        Dim DsOldNetwork As New dsNetwork
        DsOldNetwork = DsOldNetwork


        Dim DtNew As DataTable
        Dim DtOld As DataTable
        Dim DrNew As DataRow
        Dim DrOld As DataRow

        '***
        '** Transfer tbl2700 Data
        '***
        Try

            Dim ta2700 As New tpConvert2.dstpNetworkTableAdapters.tbl2700TableAdapter
            ta2700.Connection.ConnectionString = My.Settings.Item("tpNetworkConnectionString")
            ' Fill loads the rows already in the new table into DstpNetwork. Copied rows are
            ' appended after them instead of replacing them.
            ta2700.Fill(DstpNetwork.tbl2700)
            DtNew = DstpNetwork.tbl2700

            Dim ta2700Old As New tpConvert2.dsNetworkTableAdapters._2700TableAdapter
            ta2700Old.Connection.ConnectionString = My.Settings.Item("NetworkConnectionString")
            ta2700Old.Fill(DsOldNetwork._2700)
            DtOld = DsOldNetwork._2700

            Dim i As Integer
            For i = 0 To DtOld.Rows.Count - 1
                DrOld = DtOld.Rows(i)

                ' Old column names with spaces map to new names. Some pairs also differ in
                ' wording, such as "Enable Four Digit" to EnableIDEntry, "Enable One User" to
                ' EnablePINEntry and "Single User ID" to EnableOnStartup, and this mapping is
                ' fixed here.
                DrNew = DtNew.NewRow
                DrNew("ComputerName") = DrOld.Item("Computer Name")
                DrNew("ProductNumber") = DrOld.Item("Product Number")
                DrNew("SerialNumber") = DrOld.Item("Serial Number")
                DrNew("DateNumber") = DrOld.Item("Date Number")
                DrNew("VersionNumber") = DrOld.Item("Version Number")
                DrNew("ClientNumber") = DrOld.Item("Client Number")
                DrNew("FirstName") = DrOld.Item("First Name")
                DrNew("LastName") = DrOld.Item("Last Name")
                DrNew("CompanyName") = DrOld.Item("Company Name")
                DrNew("RegisterDate") = DrOld.Item("Register Date")
                DrNew("EnableIDEntry") = DrOld.Item("Enable Four Digit")
                DrNew("EnableInOut") = DrOld.Item("Enable In Out")
                DrNew("EnableKeypad") = DrOld.Item("Enable Keypad")
                DrNew("EnableMinimize") = DrOld.Item("Enable Minimize")
                DrNew("EnablePINEntry") = DrOld.Item("Enable One User")
                DrNew("EnableOnSiteOffSite") = DrOld.Item("Enable OnSite OffSite")
                DrNew("EnableOnStartup") = DrOld.Item("Single User ID")
                DrNew("HotKey") = DrOld.Item("Hot Key")
                DrNew("EnableBiometrics") = DrOld.Item("Biometric Enabled")
                DrNew("Password") = DrOld.Item("Password")
                DrNew("EnableMessaging") = DrOld.Item("Messaging Enabled")
                DrNew("EnablePassword") = DrOld.Item("Password Enabled")
                DtNew.Rows.Add(DrNew)

                ' Update runs inside the loop. Rows already saved are accepted and left Unchanged,
                ' so each call sends only the row just added.
                ta2700.Update(DtNew)

            Next

        Catch
            MsgBox("Error copying data from 2700 table in Network Database.", MsgBoxStyle.Exclamation)
        End Try

        '***
        '** Transfer tbl2800 Data
        '***
        Try

            Dim ta2800 As New tpConvert2.dstpNetworkTableAdapters.tbl2800TableAdapter
            ta2800.Connection.ConnectionString = My.Settings.Item("tpNetworkConnectionString")
            ta2800.Fill(DstpNetwork.tbl2800)
            DtNew = DstpNetwork.tbl2800

            Dim ta2800Old As New tpConvert2.dsNetworkTableAdapters._2800TableAdapter
            ta2800Old.Connection.ConnectionString = My.Settings.Item("NetworkConnectionString")
            ta2800Old.Fill(DsOldNetwork._2800)
            DtOld = DsOldNetwork._2800

            Dim i2800 As Integer
            For i2800 = 0 To DtOld.Rows.Count - 1
                DrOld = DtOld.Rows(i2800)

                DrNew = DtNew.NewRow
                ' PKey is copied as is. If the same key already exists in the new table, that
                ' row's Update throws, and the Catch skips every remaining row of this table.
                DrNew("PKey") = DrOld.Item("PKey")
                DrNew("SerialNumber") = DrOld.Item("SerialNumber")
                DrNew("VersionNumber") = DrOld.Item("VersionNumber")
                DrNew("LogicalName") = DrOld.Item("LogicalName")
                DrNew("InOutEnable") = DrOld.Item("InOutEnable")
                DrNew("InOutTracking") = DrOld.Item("InOutTracking")
                DrNew("OnSiteOffSiteEnable") = DrOld.Item("OnSiteOffSiteEnable")
                DrNew("OnSiteTracking") = DrOld.Item("OnSiteTracking")
                DrNew("MessagingEnable") = DrOld.Item("MessagingEnable")
                DrNew("KeypadEnable") = DrOld.Item("KeypadEnable")
                DrNew("PinNoEnable") = DrOld.Item("PinNoEnable")
                DrNew("DisplayHoursEnable") = DrOld.Item("DisplayHoursEnable")
                DrNew("ComputerName") = DrOld.Item("ComputerName")
                DrNew("LanguageSelection") = DrOld.Item("LanguageSelection")

                DtNew.Rows.Add(DrNew)

                ta2800.Update(DtNew)

            Next

        Catch
            MsgBox("Error copying data from 2800 table in Network Database.", MsgBoxStyle.Exclamation)
        End Try
        '***
        '** Transfer tbl2830 Data
        '***
        Try

            Dim ta2830 As New tpConvert2.dstpNetworkTableAdapters.tbl2830TableAdapter
            ta2830.Connection.ConnectionString = My.Settings.Item("tpNetworkConnectionString")
            ta2830.Fill(DstpNetwork.tbl2830)
            DtNew = DstpNetwork.tbl2830

            Dim ta2830Old As New tpConvert2.dsNetworkTableAdapters._2830TableAdapter
            ta2830Old.Connection.ConnectionString = My.Settings.Item("NetworkConnectionString")
            ta2830Old.Fill(DsOldNetwork._2830)
            DtOld = DsOldNetwork._2830

            Dim i2830 As Integer
            For i2830 = 0 To DtOld.Rows.Count - 1
                DrOld = DtOld.Rows(i2830)

                DrNew = DtNew.NewRow
                ' This table also keeps the old PKey values, so the same duplicate-key stop
                ' applies here.
                DrNew("PKey") = DrOld.Item("PKey")
                DrNew("LogicalName") = DrOld.Item("LogicalName")
                DrNew("SerialNumber") = DrOld.Item("SerialNumber")
                DrNew("CompanyName") = DrOld.Item("CompanyName")
                DrNew("MfgDateTime") = DrOld.Item("MfgDateTime")
                DrNew("FirmwareVersion") = DrOld.Item("FirmwareVersion")
                DrNew("ResetDateTime") = DrOld.Item("ResetDateTime")
                DrNew("LastImportDateTime") = DrOld.Item("LastImportDateTime")
                DrNew("HeadValue") = DrOld.Item("HeadValue")
                DrNew("TailValue") = DrOld.Item("TailValue")
                DrNew("StnNotes") = DrOld.Item("StnNotes")

                DtNew.Rows.Add(DrNew)

                ta2830.Update(DtNew)

            Next

        Catch
            MsgBox("Error copying data from 2830 table in Network Database.", MsgBoxStyle.Exclamation)
        End Try
        '***
        '** Transfer tblComputer Data
        '***
        Try

            Dim taComptuer As New tpConvert2.dstpNetworkTableAdapters.tblComputerTableAdapter
            taComptuer.Connection.ConnectionString = My.Settings.Item("tpNetworkConnectionString")
            taComptuer.Fill(DstpNetwork.tblComputer)
            DtNew = DstpNetwork.tblComputer

            Dim taComputerOld As New tpConvert2.dsNetworkTableAdapters.ComputerTableAdapter
            taComputerOld.Connection.ConnectionString = My.Settings.Item("NetworkConnectionString")
            taComputerOld.Fill(DsOldNetwork.Computer)
            DtOld = DsOldNetwork.Computer

            Dim iComputer As Integer
            For iComputer = 0 To DtOld.Rows.Count - 1

                ' The new row is created before the old one is read. The order has no effect,
                ' because the row is only added after all three fields are set.
                DrNew = DtNew.NewRow()
                DrOld = DtOld.Rows(iComputer)

                DrNew("ComputerName") = DrOld.Item("Computer Name")
                DrNew("Index") = DrOld.Item("Index")
                DrNew("LogicalName") = DrOld.Item("Logical Name")

                DtNew.Rows.Add(DrNew)

                ' As with the other tables, each added row is written immediately, so rows copied
                ' before a failure remain in the new file.
                taComptuer.Update(DtNew)

            Next

        Catch
            MsgBox("Error copying data from Computer table in Network Database.", MsgBoxStyle.Exclamation)
        End Try

    End Sub

    ''' <summary>
    ''' Side effect: ZalvaRexConnectionString is left pointing at DPath\ZalvaRex.mdb. Returns "" when
    ''' the Company table has no rows.
    ''' </summary>
    Function RetrieveCompanyName(ByVal DPath As String) As String

        My.Settings.Item("ZalvaRexConnectionString") = _
           tpChangeDatabaseDataSource(My.Settings.Item("ZalvaRexConnectionString"), Path.Combine(DPath, "ZalvaRex.mdb"))
        ' The adapter takes the connection string that was just repointed, so it reads the company
        ' database in DPath.
        taCompany.Connection.ConnectionString = My.Settings.ZalvaRexConnectionString
        taCompany.Fill(ZalvaRexDataSet.Company)

        Dim dtCompany As DataTable = ZalvaRexDataSet.Tables("Company")

        Dim dresult As String = ""
        If dtCompany.Rows.Count > 0 Then
            ' Only the first Company row is used. Any further rows are ignored.
            dresult = dtCompany.Rows(0)("Name")
        End If

        Return dresult

    End Function

    ''' <summary>
    ''' Points the same connection setting at the company database in DPath and reads Period Begin
    ''' and Period End from the first Company row into the shared BDate and EDate. It returns the
    ''' two dates as year-month-day joined by " To ". With no rows it returns an empty string and
    ''' leaves BDate and EDate unchanged.
    ''' </summary>
    Function RetrievePayPeriodName(ByVal DPath As String) As String

        My.Settings.Item("ZalvaRexConnectionString") = _
           tpChangeDatabaseDataSource(My.Settings.Item("ZalvaRexConnectionString"), Path.Combine(DPath, "ZalvaRex.mdb"))
        taCompany.Connection.ConnectionString = My.Settings.ZalvaRexConnectionString
        taCompany.Fill(ZalvaRexDataSet.Company)

        Dim dtCompany As DataTable = ZalvaRexDataSet.Tables("Company")

        Dim dresult As String = ""
        If dtCompany.Rows.Count > 0 Then
            BDate = dtCompany.Rows(0)("Period Begin")
            EDate = dtCompany.Rows(0)("Period End")

            Dim BDateString, EDateString As String
            ' Formatting as MM-dd-yyyy fixes the character positions used next: month at 0, day at
            ' 3, year at 6.
            BDateString = Format(BDate, "MM-dd-yyyy")
            EDateString = Format(EDate, "MM-dd-yyyy")
            ' Rebuilds the string as yyyy-MM-dd using the substrings at 6 (four digits), 0 and 3
            ' (two digits each). For example, "MM-dd-yyyy" becomes "yyyy-MM-dd".
            BDateString = BDateString.Substring(6, 4) & "-" & BDateString.Substring(0, 2) & "-" & BDateString.Substring(3, 2)
            EDateString = EDateString.Substring(6, 4) & "-" & EDateString.Substring(0, 2) & "-" & EDateString.Substring(3, 2)
            dresult = BDateString & " To " & EDateString

        End If

        Return dresult

    End Function


    ''' <summary>
    ''' End terminates the process at once, without raising the form's closing events.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        End
    End Sub

End Class
