' Runs the main form's startup and the cloud and pay-period upkeep it calls. The Load handler
' checks for a running instance, reads settings and login, and upgrades the current, past
' pay-period and network databases. It then resolves registration and edition flags and repeats
' the setup wizard until it is no longer requested. After that it syncs the cloud folders,
' prepares column views, holidays and grids, and starts the timers. tpUpdatePastPayPeriodDatabases
' uses a version marker file so the pay-period walk runs only when needed. tpCheckCloudSetup keeps
' location folders and one CSV file per active employee in the cloud and phone setup folders,
' using CreateEmployeeCSVRecord to build each file's line.
Imports TPUtilities.Localizations
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports iBTMEXMod
Imports ExportMod
Imports NetMod
Imports System.Net.Mail
Imports System.Runtime.InteropServices
Imports System.IO
Imports Microsoft.Win32.SafeHandles
Imports System.Data.OleDb
Imports System.Data.SqlClient


Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the message id registered near the end of Load. For that id it sets the result to 1
    ''' instead of calling the base handler, and the shell reads a nonzero result as a request to
    ''' cancel AutoPlay. Every other message goes to the base handler unchanged.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        If m.Msg = g_QueryCanceLAutoPlay Then
            m.Result = CType(1, IntPtr)
        Else
            MyBase.WndProc(m)
        End If
    End Sub

    ''' <summary>
    ''' Order matters here. The path built after LoadMainConnectionStrings reads TPDataPath.Root and
    ''' ActiveProfileName, so the earlier path, registry, settings and login calls must run first.
    ''' The database design updates then run before any grid is filled. Each End below stops the
    ''' process at once, and the remaining startup steps do not run.
    ''' </summary>
    Private Sub FrmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If CheckforExistingInstance() Then
            MsgBox("ZalvaRex Central is already running." + vbCrLf + vbCrLf + "Only one instance of ZalvaRex Central can be running at a time.", MsgBoxStyle.Information)
            End
        End If

5:      SetupAgain_F = False

        ' This value feeds the Select Case on edition below.
        tpVersionTest = 0 '3005 = Retail, 3010 = Professional, 3020 = Enterprise
        tpReportShow_F = False
        Wizard_F = False

        TPGetAppPath()

        tpDatabaseVersion = 4.1          'UPDATE DESIGN

        TPGetRegistryEntries()
        Get_Settings()
        HandleLastUpdateFile()

        ' A failed or cancelled login ends the program before any database is opened or upgraded.
        If TPGetLogin() = False Then
            End
        End If

3:      LoadMainConnectionStrings()
        ' Root is concatenated directly, so it must already end with a path separator. For
        ' example, Root "C:\Data\" and profile "Main" give "C:\Data\Main.mdb".
        TPDataPath.ActiveProfileDatabase = TPDataPath.Root + TPDataPath.ActiveProfileName + ".mdb"
        tpRev4_1Database = TPDataPath.Root + "RevisionTransaction.mdb"


        tpUpdateDatabaseDesign()

        tpUpdatePastPayPeriodDatabases()

        UpdatetpNetworkDatabase()


        ' Registration is requested only when system information cannot be read. Cancelling ends
        ' the program, so Dispose is reached only after a non-cancel close.
        If GetSystemInformation() = False Then
            Dim WizRegNumber As New WizRegNumber
            WizRegNumber.ShowDialog()
            If WizRegNumber.DialogResult = Windows.Forms.DialogResult.Cancel Then
                End
            End If
            WizRegNumber.Dispose()

        End If

        If tpSysInfo.Eval = False Then

            ' Only non-evaluation installs reach this check. The registration-info dialog's result
            ' is not examined, and startup continues whatever the user chooses.
            If GetRegInfo() = False Then
                Dim WizRegInfo As New WizRegInfo
                WizRegInfo.ShowDialog()
            End If

        End If

        ' Each matching case sets exactly one edition flag and turns the cloud connection off. Any
        ' other value leaves the flags as the earlier calls set them, and that includes the 0
        ' assigned above.
        Select Case tpVersionTest

            Case 3005
                tpSysInfo.Retail = True
                tpSysInfo.Pro = False
                tpSysInfo.Ent = False
                tpSysInfo.CloudConnection = False
            Case 3010
                tpSysInfo.Retail = False
                tpSysInfo.Pro = True
                tpSysInfo.Ent = False
                tpSysInfo.CloudConnection = False
            Case 3020
                tpSysInfo.Retail = False
                tpSysInfo.Pro = False
                tpSysInfo.Ent = True
                tpSysInfo.CloudConnection = False
        End Select

        'If 3 function runs and setupagain is false continue else run again

        Wizard()

        If SetupAgain_F = True Then

            ' Jumps back to the label before SetupAgain_F is reset. This reruns every step from
            ' the app path through login, database upgrades, registration and Wizard. The loop
            ' repeats until Wizard leaves the flag False.
            GoTo 5

        End If

        TPSetUserAccess()

        TPSetMenuAccess()

        TPGetWarnings()
        '=========================
        'Cloud Set Up Verification
        '=========================

        If tpSysInfo.CloudConnection = True And (tpSysInfo.Ent = True Or tpSysInfo.Pro = True) Then

            ' The cloud block runs only when the connection is on and the edition is Professional
            ' or Enterprise.
            TPCloudPath.Root = tpGetCloudPath()

            If Directory.Exists(TPCloudPath.Root) Then

                GetProductCloudPaths()

                picCloud.Visible = True
                lblCloudConnected.Visible = True
                mnuConnectToCloud.Checked = True
                mnuCloudLocation.Visible = True

                Dim name As String
                Dim ext As String

                ' The count includes only CSV files whose name, without the extension, is numeric.
                ' The name is upper-cased first so ".csv" in any case is stripped. For example,
                ' "0012.csv" counts and "notes.csv" does not.
                Dim files() As String = Directory.GetFiles(TPCloudPath.Root, "*.csv")
                Dim fileCount As Integer = 0
                For x As Integer = 0 To files.GetUpperBound(0)
                    name = Path.GetFileName(files(x))
                    name = UCase(name)
                    ext = name.Replace(".CSV", "")

                    If IsNumeric(ext) Then
                        fileCount = fileCount + 1
                    End If
                Next

                ' Only the number of files is compared. Files for the wrong employees still pass
                ' if the totals match.
                If fileCount <> taProfile.GetActiveProfileCount Then
                    tpUpdateCloudWithActiveProfiles()
                End If

                Dim subPath As String
                Dim subDirs() As String
                Dim Dir2 As String
                Dim locationCount As Nullable(Of Integer)
                subPath = Path.Combine(TPCloudPath.Root, "Setup")
                If Directory.Exists(subPath) Then

                    subPath = Path.Combine(subPath, "LOCATIONS")
                    If Directory.Exists(subPath) Then
                        subDirs = Directory.GetDirectories(subPath)

                        ' Each folder under Setup\LOCATIONS that has no matching location row is
                        ' added to the table with a new key. This makes location folders created
                        ' in the cloud known locally.
                        For a As Integer = 0 To subDirs.GetUpperBound(0)
                            Dir2 = Path.GetFileName(subDirs(a))

                            locationCount = taLocation.GetLocationCountByName(Dir2)

                            ' If the count query returns Nothing, this comparison is Nothing,
                            ' which If treats as False, so no row is inserted.
                            If locationCount = 0 Then

                                Dim ID As Double
                                ID = TPGENPRIMARYKEY()
                                taLocation.InsertLocation(ID, Dir2, TPESTATIONS.Both, TPSYNCEDRECORD.No)

                            End If

                        Next

                    End If

                End If

            End If
        Else

            ' Without the cloud, the cloud menu, icon and label are hidden and the connection flag
            ' is forced off for the rest of the session.
            mnuConnectToCloud.Checked = False
            mnuCloudLocation.Visible = False
            picCloud.Visible = False
            lblCloudConnected.Visible = False
            tpSysInfo.CloudConnection = False

        End If
        '=========================================
        'End Cloud Set Up Verification
        '==========================================

        If Not File.Exists(TPDataPath.Root + "tpNetwork.mdb") Then
            ' A missing network database is copied from the install's Database folder. If the copy
            ' fails, the program ends after showing both paths.
            Try
                File.Copy(tpAppPath.Root + "\Database\tpNetwork.mdb", TPDataPath.Root + "tpNetwork.mdb")

            Catch ex As Exception

                MsgBox(MLString.ml_string(1072, "Error copying ") + vbCrLf + vbCrLf + tpAppPath.Root + "\Database\tpNetwork.mdb" + vbCrLf + vbCrLf + _
                       MLString.ml_string(381, "To:") + vbCrLf + vbCrLf + TPDataPath.Root + "\tpNetwork.mdb", MsgBoxStyle.Exclamation)

                End

            End Try

        End If

        ' ReDim takes an upper bound, so the header list gets one slot per column. For example, 10
        ' columns give a bound of 9 and 10 entries.
        colUpperBoundVisibleDGVTrans = dgvTrans.ColumnCount - 1
        ReDim tpColHeadersList(colUpperBoundVisibleDGVTrans)

        'Sets the column using the Registry
        If TPGetViewColumnAll() = False Then
            ' The view settings come from the current user's registry. Without them the grid
            ' columns cannot be set up, so startup stops.
            MsgBox(MLString.ml_string(1146, "Error creating or retrieving column views from 'CurrentUser' Registry.  Check the registry permissions for this login."), MsgBoxStyle.Critical)
            End
        End If

        If TPGetViewColumnProfile() = False Then
            MsgBox(MLString.ml_string(1146, "Error creating or retrieving column views from 'CurrentUser' Registry.  Check the registry permissions for this login."), MsgBoxStyle.Critical)
            End
        End If

        TPLoadTransTypes()

        Cursor.Current = Cursors.WaitCursor

        disableRowSelectedStyle = New DataGridViewCellStyle()
        disableRowSelectedStyle.BackColor = Color.LightBlue

        defaultRowSelectedStyle = New DataGridViewCellStyle()
        defaultRowSelectedStyle.BackColor = Color.White

        CheckForZalvaRexPC()

        Me.Text = MLString.ml_string(677, "Current Transactions")

        CheckforBadData()

4:
        ' The dialog runs the holiday check modally. An OK result means new holidays were
        ' inserted.
        Dim DiaHolidayProgress As New DiaHolidayProgress
        DiaHolidayProgress.ShowDialog()


        If DiaHolidayProgress.DialogResult = Windows.Forms.DialogResult.OK Then
            MsgBox(MLString.ml_string(1147, "New Holidays have been inserted."), MsgBoxStyle.Information)
        End If

        tpInsertSalaryTrans(True)

        TPViewAllProfile = "All"

        ' The "All" view flag must be set before the grids are filled for the current pay period.
        DisplayDGVTrans(TPDataPath.currentPayPeriod)

        Cursor.Current = Cursors.WaitCursor
        DisplayDGVProfile()
        If dgvProfile.Rows.Count > 0 Then
            ' Clears the selection the grid gives its first row, so no profile starts selected.
            dgvProfile.Rows(0).Selected = False
        End If

        CRC8Setup()

        CreateExportDefDirectory()

        ' Register the Query Cancel message. The OS will fire this message only
        ' if there is an handler registered for this message. Otherwise, the
        ' Auto Play window will be closed.
        g_QueryCanceLAutoPlay = RegisterWindowMessage(("QueryCancelAutoPlay"))

        tpSetupVetro()

        tpEnableUSBScan()
        '==========================================================================

        'BEGIN CLOUD INTEGRATION 9/25/2012
        tpCheckCloudSetup()
        'END CLOUD INTEGRATION 9/25/2012

        tmrUpdateChecker.Enabled = True
        ' The timers are enabled only after the grids, devices and cloud setup have been loaded.
        tmrReCalc.Enabled = True

        tpRecalcChange_F = False
        ' Australian installs get "Public Holiday" wording on the two holiday menu items.
        If tpSysInfo.Australian Then
            mnuSetupHolidays.Text = "Public Holiday Setup..."
            mnuInsertAllHolidays.Text = "Check for Public Holidays..."

        End If

        SetExtractWarning()

        SetLoginStatus()

        TPLoadStationList()

        tpDeleteiBfile()

    End Sub

    ''' <summary>
    ''' Applies the design update to every pay-period database, found at Root\&lt;company
    ''' name&gt;\&lt;period folder&gt;\tpData.mdb. The dBUpdate.txt marker holds the last version
    ''' applied. When it equals the current database version, the whole walk is skipped.
    ''' </summary>
    Public Sub tpUpdatePastPayPeriodDatabases()

        Dim PayPeriods(50) As String
        Dim strDGDataRow As String = ""
        Dim dbVersion As Double = 0.0
        Dim PPDatabaseExists_F As Boolean
        Dim UpdateFilePath As String
        Dim strVersion As String
        Dim UpdateFailed_F As Boolean = False

        Try
            dbVersion = taSystem.GetDBVersion
            Dim PayPeriodPath As String
            Dim DirPayPeriods() As String
            Dim dtCompany As DataTable

            PPDatabaseExists_F = True
            UpdateFilePath = ""
            UpdateFilePath = Path.Combine(TPDataPath.Root, "dBUpdate.txt")

            ' A missing file or non-numeric text leaves the walk enabled. For example, a file
            ' holding "4.1" while GetDBVersion returns 4.1 skips it.
            If File.Exists(UpdateFilePath) Then
                strVersion = ""
                strVersion = File.ReadAllText(UpdateFilePath)
                If IsNumeric(strVersion) Then
                    If CDbl(strVersion) = dbVersion Then
                        PPDatabaseExists_F = False
                    End If
                End If
            End If


            If PPDatabaseExists_F = True Then
                dtCompany = taCompany.GetData
                PanelProgress.Visible = True
                lblpBar.Text = "Updating Past Pay Periods..."
                ' DoEvents lets the progress panel paint before the long loop blocks the UI
                ' thread.
                Application.DoEvents()

                For y As Integer = 0 To dtCompany.Rows.Count - 1  'Loop thru Company  Records


                    strDGDataRow = dtCompany.Rows(y).Item("NameCompany")
                    PayPeriodPath = Path.Combine(TPDataPath.Root, strDGDataRow.Trim)

                    If Directory.Exists(PayPeriodPath) Then

                        DirPayPeriods = Directory.GetDirectories(PayPeriodPath)
                        Array.Reverse(DirPayPeriods)

                        ' The bar is reset for each company and advanced before each attempt. It
                        ' therefore reaches its maximum even when some databases fail.
                        pBar.Maximum = DirPayPeriods.GetUpperBound(0) + 1
                        pBar.Value = 0

                        For i As Integer = 0 To DirPayPeriods.GetUpperBound(0)
                            Try
                                pBar.Value += 1
                                ExtDatabase = Path.Combine(DirPayPeriods(i), "tpData.mdb")

                                ' ExtDatabase is a shared field pointed at this period's file. The
                                ' configured connection string is reused with only its data source
                                ' swapped, so each period database is updated through its own
                                ' connection.
                                Dim ExtDBConnection As String = TPChangeDatabaseDataSource(My.Settings.Item("ZalvaRexConnectionString"), ExtDatabase)
                                tpUpdateExtDatabaseDesign2(ExtDBConnection)
                            Catch ex As Exception
                                UpdateFailed_F = True
                                Continue For
                            End Try

                        Next
                    End If
                Next

                PanelProgress.Visible = False
                ' The marker is written only after every company has been walked. A single
                ' pay-period database that throws is skipped by Continue For, and the marker is
                ' then not written, so it is retried on the next start. A failure outside that
                ' inner Try skips the write, so everything is retried on the next start.
                If Not UpdateFailed_F Then
                    File.WriteAllText(UpdateFilePath, dbVersion.ToString)
                End If
            End If

        Catch ex As Exception
            ' An error outside the per-folder Try lands here. The panel is hidden, and the marker
            ' file stays unwritten.
            PanelProgress.Visible = False
            MsgBox("Error updating past pay periods: " + ex.Message, MsgBoxStyle.Exclamation)
        End Try


    End Sub


    ''' <summary>
    ''' Runs only with the cloud connection on. It gives each location row a folder under
    ''' SETUP\LOCATIONS. It then rewrites per-employee CSV files in the cloud root and the phone
    ''' setup folder whenever the file count differs from the active profile count.
    ''' </summary>
    Public Sub tpCheckCloudSetup()

        Dim Dir2 As String
        Dim subDirs2() As String
        Dim files() As String
        Dim fileCount As Integer
        Dim DirPath As String
        Dim location As String
        Dim data As DataTable
        Dim foundLocation_F As Boolean

        If tpSysInfo.CloudConnection = True Then

            'Check to see if the cloud folder exists.

            TPDataPath.CloudPath = tpGetCloudPath()

            If Directory.Exists(TPDataPath.CloudPath) = True Then
                'get list of locations in Locations file
                '==========================================================
                DirPath = Path.Combine(TPDataPath.CloudPath, "SETUP\LOCATIONS")
                If Directory.Exists(DirPath) Then
                    foundLocation_F = False
                    data = taLocation.GetData
                    subDirs2 = Directory.GetDirectories(DirPath)

                    ' Location names containing "*" are skipped and never get a cloud folder.
                    ' Names are compared to folder names after trimming both.
                    For m As Integer = 0 To data.Rows.Count - 1
                        location = data.Rows(m).Item("NameLocation")
                        foundLocation_F = False
                        If Not location.Contains("*") Then
                            For y As Integer = 0 To subDirs2.GetUpperBound(0)
                                Dir2 = Path.GetFileName(subDirs2(y))

                                If Dir2.Trim = location.Trim Then
                                    foundLocation_F = True
                                    Exit For
                                End If
                            Next

                            If foundLocation_F = False Then
                                Dim DWP As String
                                Dim DWPpath As String
                                ' A missing folder is created, and a file named DWP holding this
                                ' fixed text is written through tpWriteSecureFile.
                                DWP = "!!!!"
                                DWPpath = Path.Combine(DirPath, location.Trim)

                                If Not Directory.Exists(DWPpath) Then
                                    Directory.CreateDirectory(DWPpath)
                                End If
                                DWPpath = Path.Combine(DWPpath, "DWP")
                                tpWriteSecureFile(DWPpath, DWP)
                            End If
                        End If
                    Next
                End If
                '==========================================================
                files = System.IO.Directory.GetFiles(TPDataPath.CloudPath, "*.csv")
                fileCount = taProfile.GetActiveProfileCount

                ' This check counts every CSV file in the cloud root, unlike the numeric-name
                ' count in Load. All active profiles are rewritten, and CSV files for other names
                ' are left in place.
                If fileCount <> files.GetUpperBound(0) + 1 Then
                    'UserID.csv
                    Dim data2 As DataTable = taProfile.GetDataByActiveProfile
                    Dim CSVRec As String = ""
                    Dim ID As String = ""

                    For x As Integer = 0 To data2.Rows.Count - 1
                        ID = data2.Rows(x).Item("UserID")
                        ' IDs shorter than four characters are zero-padded and longer ones are
                        ' kept. For example, UserID 12 becomes 0012.csv.
                        ID = ID.PadLeft(4, "0")
                        ID = ID & ".csv"
                        CSVRec = CreateEmployeeCSVRecord(data2.Rows(x))

                        ID = System.IO.Path.Combine(TPDataPath.CloudPath, ID)
                        File.WriteAllText(ID, CSVRec)

                    Next

                End If

            Else
                ' An unreachable cloud path is reported but not fatal, and the phone check below
                ' still runs.
                MsgBox("The Cloud Path: " + vbCrLf + _
                       vbCrLf + TPDataPath.CloudPath + vbCrLf + vbCrLf + _
                       "is not accessible." + vbCrLf + vbCrLf + _
                       "Select 'Connect to the cloud...' from the main menu to reestablish a connection to the cloud.", MsgBoxStyle.Information)

            End If

            ' The phone setup folder is checked independently of the cloud root. Its files are
            ' rebuilt the same way, on the same count mismatch.
            If Directory.Exists(tpCloudPath.aPhonePath) = True Then
                Dim ID As String
                Dim phoneDirPath As String
                Dim setupDirPath As String
                Dim phoneFiles() As String
                Dim phoneFileCount As Integer
                Dim csvRec As String
                Dim data2 As DataTable
                ID = ""

                phoneDirPath = System.IO.Path.GetDirectoryName(tpCloudPath.aPhonePath)
                ' Two GetDirectoryName calls go up two levels. For example, C:\Cloud\Trans\Phone
                ' becomes C:\Cloud, and the setup folder is then C:\Cloud\ZalvaRex_Setup.
                phoneDirPath = System.IO.Path.GetDirectoryName(phoneDirPath)     'drop down to trans dir
                setupDirPath = System.IO.Path.Combine(phoneDirPath, "ZalvaRex_Setup")
                If Not Directory.Exists(setupDirPath) Then
                    Directory.CreateDirectory(setupDirPath)
                End If

                phoneFiles = System.IO.Directory.GetFiles(setupDirPath, "*.csv")
                phoneFileCount = taProfile.GetActiveProfileCount

                If phoneFileCount <> phoneFiles.GetUpperBound(0) + 1 Then
                    'UserID.csv
                    csvRec = ""
                    data2 = taProfile.GetDataByActiveProfile
                    For x As Integer = 0 To data2.Rows.Count - 1
                        ID = data2.Rows(x).Item("UserID")
                        ID = ID.PadLeft(4, "0")
                        ID = ID & ".csv"
                        csvRec = CreateEmployeeCSVRecord(data2.Rows(x))

                        ID = System.IO.Path.Combine(setupDirPath, ID)
                        File.WriteAllText(ID, csvRec)

                    Next

                End If

            End If

        End If

    End Sub


    ''' <summary>
    ''' Builds one comma-separated line ending in CRLF. It has a leading 0, then the quoted display
    ''' name, the padded user ID and an iButton field. A local timestamp follows, then seven zero
    ''' amount fields, five quoted organisation names, fixed station and list fields, six zeros and
    ''' fixed coordinates.
    ''' </summary>
    Public Function CreateEmployeeCSVRecord(ByVal dtRow As DataRow) As String
        Dim strDGDataRow As String = ""
        Dim strCSVRecord As String = ""
        Dim strRecData As String
        Dim strFileName As String
        Dim dt As DateTime
        Dim strSerialNumber As String

        With dtRow
            strDGDataRow = ""
            strRecData = "0"
            strDGDataRow = strRecData + ","

            strRecData = .Item("NameDisplay")
            ' Only the display name is trimmed. Embedded quotes are doubled, so Ann "AJ" Lee
            ' becomes "Ann ""AJ"" Lee".
            strRecData = """" + strRecData.Trim.Replace("""", """""") + ""","
            strDGDataRow = strDGDataRow & strRecData

            strRecData = .Item("UserID")
            strRecData = strRecData.PadLeft(4, "0")
            strDGDataRow = strDGDataRow & strRecData & ","
            strFileName = strRecData & ".csv"

            If IsDBNull(.Item("iButtonCS")) Then
                strRecData = "00"
            Else
                strRecData = .Item("iButtonCS")
            End If
            strRecData = strRecData.PadLeft(2, "0")
            If IsDBNull(.Item("iButton")) Then
                strSerialNumber = "000000000000"
            Else
                strSerialNumber = .Item("iButton")
            End If


            ' The result is CS, then serial, then family, each left-padded. For example, CS "A",
            ' serial "1234" and family "1" give "0A00000000123401". PadLeft never truncates, so
            ' longer values make the field longer than 16 characters.
            strRecData = strRecData & strSerialNumber.PadLeft(12, "0")

            If IsDBNull(.Item("iButtonFamily")) Then
                strSerialNumber = "00"
            Else
                strSerialNumber = .Item("iButtonFamily")
            End If
            strRecData = strRecData & strSerialNumber.PadLeft(2, "0")
            strDGDataRow = strDGDataRow & strRecData & ","

            '==========================================================================================
            'build Date and time

            dt = Now
            ' The timestamp uses local time and carries a trailing space before its comma, for
            ' example "yyyy-MM-dd HH:mm ,".
            strRecData = Format(dt, "yyyy-MM-dd HH:mm") + " "
            strDGDataRow = strDGDataRow & strRecData & ","
            '==========================================================================================
            strRecData = "0000.00,"
            strDGDataRow = strDGDataRow & strRecData

            strRecData = "000.00,"
            strDGDataRow = strDGDataRow & strRecData


            strRecData = "000.00,"
            strDGDataRow = strDGDataRow & strRecData


            '                Name                Seconds
            '"BREAK #1", "BREAK #2", "LUNCH", "BREAK #3", "BREAK #4", "BREAK #5", "AWAY"
            strRecData = "000.00,"
            strDGDataRow = strDGDataRow & strRecData


            strRecData = "000.00,"
            strDGDataRow = strDGDataRow & strRecData


            strRecData = "000.00,"
            strDGDataRow = strDGDataRow & strRecData


            strRecData = "000.00,"
            strDGDataRow = strDGDataRow & strRecData

            '=================================
            'COMPANY
            '=================================
            strRecData = .Item("NameCompany")
            ' Company, location, department, shift and pay type are read without a DBNull check,
            ' so the row must supply values for them. Each gets its quotes doubled but is not
            ' trimmed.
            strDGDataRow = strDGDataRow & """" & strRecData.Replace("""", """""") & ""","


            '=================================
            'LOCATION
            '=================================

            strRecData = .Item("NameLocation")
            strDGDataRow = strDGDataRow & """" & strRecData.Replace("""", """""") & ""","

            '=================================


            strRecData = .Item("NameDepartment")
            strDGDataRow = strDGDataRow & """" & strRecData.Replace("""", """""") & ""","

            strRecData = .Item("NameShift")
            strDGDataRow = strDGDataRow & """" & strRecData.Replace("""", """""") & ""","

            strRecData = .Item("NamePayType")
            strDGDataRow = strDGDataRow & """" & strRecData.Replace("""", """""") & ""","

            strRecData = "Station Name"
            strDGDataRow = strDGDataRow & """" & strRecData & ""","

            strDGDataRow = strDGDataRow & "List 7,"


            strRecData = "0,"
            strDGDataRow = strDGDataRow & strRecData


            strDGDataRow = strDGDataRow & "0,0,0,0,0,0,"

            ' The final field has no trailing comma. The line ending is added after the With
            ' block.
            strDGDataRow = strDGDataRow & "45.000000,-90.000000"

        End With

        strCSVRecord = strCSVRecord & strDGDataRow + vbCrLf

        Return strCSVRecord

    End Function


End Class
