Imports System
Imports Microsoft.VisualBasic
Imports Microsoft.Win32
Imports System.IO
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.SqlDbType
Imports System.Net
Imports System.Security.AccessControl
Imports System.Runtime.InteropServices
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form


#Region "Cloud.................................................................................."
    Private Sub mnuConnectToCloud_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuConnectToCloud.Click

        If Not mnuConnectToCloud.Checked Then

            If CloudWizard() Then

                taSystem.SetEnableCloudConnection(True)
                ' This is set before any location rows are inserted below, so transactions created
                ' during that work are treated as cloud transactions.
                tpSysInfo.CloudConnection = True      'We need to update the Global variable so if a transaction is created while creating the new Locations it will appear in the cloud.
                tpUpdateCloudWithActiveProfiles()     'We need to update the cloud to have all active profiles.

                mnuCloudLocation.Visible = True
                mnuConnectToCloud.Checked = True
                picCloud.Visible = True
                lblCloudConnected.Visible = True

                'We need to create these two other files in the cloud root.
                'SETUP = This is the setup folder for the Cloud.
                '       LOCATIONS = This is where a location file created is stored.  The file will have no date 
                '          locations folder has all the locattions in the Location table.
                '       BRANCH = This is where this locations branch code is stored or the order that the locations are displayed in all computers.
                '     SYSTEM = This folder is not used now, but will hold all the systems that have been activated in the cloud environment.

                'All the folders inside the SETUP folder are locations that have been imported from other PC's running ZalvaRex
                'Then you add another file called DWP I believe it contains the Branch codes.

                Dim cloudSetupPath As String
                Dim cloudSetupLocationsSubFolder() As String
                Dim tpDBLocationDataTable As DataTable
                Dim exists As Boolean
                Dim nameLocation As String
                Dim sAuthJunk As String
                Dim sDWPFullPath As String
                Dim x As Integer
                Dim fldrNameLocations As String
                Dim locName As String
                Dim tpLocationPrimaryKey As Double

                cloudSetupPath = Path.Combine(tpCloudWizardMod.tpCloudPath.Root, "SETUP")                'Path to the SETUP In the Cloud.
                ' Each level is created separately so a missing SETUP folder and a missing
                ' LOCATIONS folder are both handled.
                If Not Directory.Exists(cloudSetupPath) Then Directory.CreateDirectory(cloudSetupPath)
                cloudSetupPath = Path.Combine(cloudSetupPath, "LOCATIONS")                        'Path to the LOCATIONS folder of the Locations.
                If Not Directory.Exists(cloudSetupPath) Then Directory.CreateDirectory(cloudSetupPath)

                'Now look for the Locations in the cloud/SETUP/LOCATIONS/<Location Name>/DWP that is a encrypted file so we can get the locations names from it to find out the branch code.
                cloudSetupLocationsSubFolder = Directory.GetDirectories(cloudSetupPath)     'This returns a array of all locations found in the cloud folder. 

                'Now look in the cloud/SETUP/LOCATIONS folder we need to see if there is any new Locations in the database that is not in the ZalvaRex Folder.
                'This would also apply if a different computer using the Cloud had added a new location in the database that is not in our folder.
                tpDBLocationDataTable = taLocation.GetData                                       'This is all locations in the Database.

                ' Any database location without a folder under SETUP\LOCATIONS gets a folder and a
                ' DWP file written for it.
                For dbX As Integer = 0 To tpDBLocationDataTable.Rows.Count - 1
                    exists = False
                    nameLocation = tpDBLocationDataTable.Rows(dbX)("NameLocation")
                    For x = 0 To cloudSetupLocationsSubFolder.GetUpperBound(0)                   'Looking for matching Locations in the cloud that are in the Database to detemine if they are included in the ZalvaRex folder.
                        fldrNameLocations = Path.GetFileName(cloudSetupLocationsSubFolder(x))                                            'This is Locations Name
                        ' Both sides are trimmed for the match, but a new folder below is created
                        ' from the untrimmed database name.
                        If fldrNameLocations.Trim = nameLocation.Trim Then                        'We have a match.
                            exists = True
                            Exit For
                        End If
                    Next

                    If Not exists Then
                        sAuthJunk = "!!!!"                                                             'This should match with the Branch code of !!
                        sDWPFullPath = Path.Combine(cloudSetupPath, nameLocation)                            '--- Save the Location into ZalvaRex folder to place the DWP in.
                        Directory.CreateDirectory(sDWPFullPath)                                        'Create the Locations folder in the cloud Path
                        sDWPFullPath = Path.Combine(sDWPFullPath, "DWP")                               'Now Save the DWP in this location
                        TPWriteSecureFile(sDWPFullPath, sAuthJunk)                                     'Write the DWP file with the Authorization for this location.
                    End If
                Next

                'Now in ZalvaRex Folder we just updated or added new locations if someone else imported locations into their cloud folder but if the DWP file has been removed or deleted we nee to fix that little problem.
                For x = 0 To cloudSetupLocationsSubFolder.GetUpperBound(0)                  'Looking for matching Locations in the cloud that are in the Database to detemine if they are included in the ZalvaRex folder.
                    locName = Path.GetFileName(cloudSetupLocationsSubFolder(x))
                    ' True only when the count is exactly zero. GetValueOrDefault turns a Nothing
                    ' result into False, so no row is inserted in that case.
                    Dim blnDatabaseLocExists As Boolean? = taLocation.GetLocationCountByName(locName) = 0
                    If blnDatabaseLocExists.GetValueOrDefault = True Then  'If there is NO location in the database, we need to add it to the database.
                        tpLocationPrimaryKey = TPGENPRIMARYKEY()
                        taLocation.InsertLocation(tpLocationPrimaryKey, locName, 2, False)
                    End If
                Next

            Else
                ' When the wizard does not finish, the connection is forced off and the cloud
                ' indicators are hidden. The menu item stays unchecked.
                taSystem.SetEnableCloudConnection(False)
                tpSysInfo.CloudConnection = False
                mnuCloudLocation.Visible = False
                picCloud.Visible = False
                lblCloudConnected.Visible = False
            End If

        Else
            ' Unchecking only turns the connection off and hides the indicators. Cloud folders and
            ' location rows are left in place.
            taSystem.SetEnableCloudConnection(False)
            tpSysInfo.CloudConnection = False
            'disable the Locate Cloud menu item. 
            mnuCloudLocation.Visible = False
            mnuConnectToCloud.Checked = False
            picCloud.Visible = False
            lblCloudConnected.Visible = False
        End If

    End Sub


    Private Sub mnuCloudLocation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCloudLocation.Click

        Dim dia As New DiaCloudPathLocate(tpCloudWizardMod.tpCloudPath.Root)
        Dim regkey As RegistryKey
        Dim keyPath As String

        dia.ShowDialog()

        If dia.DialogResult = Windows.Forms.DialogResult.OK Then
            keyPath = "Software\ZalvaRex Corporation\Time and Attendance IV\Cloud\"
            ' The Cloud key must already exist, because OpenSubKey returns Nothing when it is
            ' missing.
            regkey = Registry.CurrentUser.OpenSubKey(keyPath, True)   'Opens the Top Location of the keypath
            regkey.SetValue("CloudPath", tpCloudWizardMod.tpCloudPath.Root)
            regkey.Close()
            tpUpdateCloudWithActiveProfiles()
        End If

    End Sub
#End Region

    Private Sub mnuClockManager2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClockManager2.Click
        LaunchClockManager()
    End Sub

    Sub LaunchClockManager()
        Dim path As String
        Dim processInfo As New ProcessStartInfo
        Dim processVar As Process
        Dim procIDClockManager As Integer

        path = System.Windows.Forms.Application.StartupPath

        ' Any error outside the inner launch Try is reported to the user with a
        ' message.
        Try
            Dim DesignPath As String

            ' Clock Manager is looked for in a sibling of the startup folder. For example, a
            ' startup path of C:\A\App gives C:\A, so the file checked is C:\A\<Clock Manager
            ' folder>\<exe>.
            DesignPath = System.IO.Path.GetDirectoryName(path)

            If File.Exists(DesignPath & "\ZalvaRex Clock Manager\ZalvaRex Clock Manager.exe") Then
                processInfo.FileName = System.IO.Path.GetFullPath(DesignPath & "\ZalvaRex Clock Manager\ZalvaRex Clock Manager.exe")

                ' Process names are compared without the .exe extension. If a copy is already
                ' running, it is brought forward instead of starting a second one.
                If Process.GetProcessesByName("ZalvaRex Clock Manager").Length > 0 Then
                    For Each processVar In Process.GetProcesses()
                        If processVar.ProcessName = "ZalvaRex Clock Manager" Then
                            procIDClockManager = processVar.Id
                            Exit For
                        End If
                    Next
                    AppActivate(procIDClockManager) 'Clock Manager was already running so activate it.
                    Exit Sub
                End If

                Try
                    Process.Start(processInfo)
                Catch ex As Exception
                    MsgBox("Failed to launch ZalvaRex Clock Manager." & vbNewLine & vbNewLine & "Check to make sure that ZalvaRex Clock Manager is installed on this computer.", MsgBoxStyle.Exclamation)
                End Try
            Else
                Dim dia As New DiaInstallClockManager()
                dia.ShowDialog()
                If dia.DialogResult = Windows.Forms.DialogResult.OK Then
                End If
            End If
        Catch ex As Exception
            MsgBox("Failed to launch ZalvaRex Clock Manager." & vbNewLine & vbNewLine & ex.Message, MsgBoxStyle.Exclamation)
        End Try

    End Sub

#Region "USB................................................................................"

    Private Sub tmrUSBScan_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrUSBScan.Tick

        Dim foreGround As IntPtr
        foreGround = GetForegroundWindow()

        'If the Windows Handle is not the current active window then exit
        If foreGround <> Me.Handle Then Exit Sub

        Dim taVetro As New dstpNetworkTableAdapters.tbl4520TableAdapter

        DriveLetter = tpGetVetroDrive()

        If DriveLetter <> "" Then
            'open-read the file
            If Not USBDriveRead_F Then
                USBDriveRead_F = True
                ' The import is skipped while IsProcessRunning reports Clock Manager. The latch is
                ' already set, so the same drive is not offered again until it is removed.
                If Not IsProcessRunning("Clock Manager") Then
                    If Not TPDataPath.currentPayPeriod Then
                        Dim Msg_Result As Integer = MsgBox("You are currently in a Past Pay Period!" & vbNewLine & vbNewLine &
                               "Are you sure you want to import transactions from the USB drive into this pay period and not current Transctions?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo)
                        ' Declining here also leaves the latch set, so the question is not asked
                        ' again until the drive is removed and reinserted.
                        If Msg_Result = vbNo Then
                            Exit Sub
                        End If
                    End If
                    Dim dia As New DiaUSBDataImport
                    dia.ShowDialog()
                    dia.Dispose()
                    If tpRefreshDisplay_F Then
                        ' The transaction grid is reset to show all profiles before it is redrawn
                        ' for the pay period that is currently loaded.
                        TPViewAllProfile = "All"
                        DisplayDGVTrans(TPDataPath.currentPayPeriod)
                        Cursor.Current = Cursors.WaitCursor
                        DisplayDGVProfile()
                        ' The profile grid is redrawn with the first row deselected.
                        If dgvProfile.Rows.Count > 0 Then dgvProfile.Rows(0).Selected = False
                    End If
                End If
            End If
        Else
            USBDriveRead_F = False
        End If
    End Sub
#End Region

#Region "IMPORT EXPORT...................................................................."
    Private Sub mnuExportTrans_Click(sender As Object, e As EventArgs) Handles mnuExportTrans.Click

        Dim dia As New DiaExportTransactions
        dia.ShowDialog()

    End Sub

    Private Sub mnuImportTrans_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuImportTrans.Click


        Dim dia As New DiaImportTransactions
        dia.ShowDialog()
        ' The view is reset to all profiles after every import dialog, whatever its result, so
        ' imported transactions for any profile show.
        TPViewAllProfile = "All"
        DisplayDGVTrans(TPDataPath.currentPayPeriod)

    End Sub

#End Region

End Class
