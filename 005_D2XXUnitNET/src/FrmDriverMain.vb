' Starts up the program from a single form. It sets the UI culture, makes sure a data path and
' database file exist, points the table adapters at the two .mdb files, upgrades the schema, and
' loads system and station settings before starting the USB driver object. Form1_Load fixes this
' order, and each failed check ends the process with End. After startup, three timers take over.
' TimerStartup hides the form. TimerUSBStart polls every 250 ms until the receive thread sets
' USBStarted_F, sends one packet, then waits for Packet_F to record the remote serial and version.
' TimerConnectionStatus reads USBDriver's flags and a remote time-of-day query to set the label
' and pictures, and restarts USB when needed. Stopping and closing share a handshake: send a
' packet, pump messages until Done_F is set (TimerTimeOut sets it), then abort the receive thread.
Option Explicit On

Imports System.Data
Imports System.IO
Imports System.Data.OleDb
Imports System.Threading
Imports System.Globalization
Imports Microsoft.Win32
Imports System.Data.SqlClient

Public Class FrmDriverMain
    Inherits System.Windows.Forms.Form

    Dim tpEmpRec As tpCommonMod.tpEmployee_Rec

    ''' <summary>
    ''' The UI culture is set before InitializeComponent so the designer's localized resources load
    ''' in the language read from the registry.
    ''' </summary>
    Public Sub New()
        tpLanguage = tpGetLanguageInRegistry()
        ' A language string that is not a valid culture name makes the CultureInfo constructor
        ' throw here, before any control exists.
        Thread.CurrentThread.CurrentUICulture = New CultureInfo(tpLanguage)

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Runs on every activation as well as when shown, so the startup menu check follows changes
    ''' made to the Run key outside this program.
    ''' </summary>
    Private Sub FrmDriverMain_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, Me.Shown
        ' Shown reads the key and lays out the form when it opens (Mono raises no Activated for this form).
        Try
            Dim RegKey As Object
            ' CreateSubKey opens the key, or creates it if missing, so GetValue below has a key to
            ' read.
            RegKey = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Run")
            ' RegKey is late-bound. A missing value comes back as Nothing, and VB compares that
            ' equal to an empty string, so an absent entry leaves the menu unchecked.
            If RegKey.GetValue("TP USB driver") <> "" Then
                MenuStartup.Checked = True
            Else
                MenuStartup.Checked = False
            End If
            RegKey.Close()

            ' The debug box is placed 30 pixels below the Clear button and stretched to the form's
            ' width. This happens only on activation, so a later resize does not move it.
            TxtDebug.Top = BtnClear.Top + 30
            TxtDebug.Left = 0
            TxtDebug.Width = Me.Width
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Each step depends on the one before: the data path must be known before the database check,
    ''' and the database file must exist before tpOpenDataPath rewrites connection strings and reads
    ''' tables.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim DoQuit As Object

        'Check for other running instances
        CheckForExistingInstance()

        'Get the application version
        tpAppVersion = GetApplicationVersion()

        'Get the data path from registry
        If TPGetDataPath() = False Then
            MsgBox("Error creating or retrieving datapath from 'CurrentUser' Registry keys.   Check the registry permissions for this login.", MsgBoxStyle.Critical)
            End
        End If

        'Connect to database
        If ConnectToDatabase() = False Then
            End
        End If

        'Check if last update file exists. (If WebMonitor or Transfer Tool is accessed AFTER an update is downloaded 
        'but BEFORE ZalvaRex is re-opened, original database will be lost unless file is deleted.
        HandleLastUpdateFile()

        ' Rewrites the connection strings, upgrades the schema, and loads system and station
        ' settings from the path ConnectToDatabase just confirmed.
        tpOpenDataPath()
        DoQuit = False

        TxtDebug.Text = ""

        ' The click handler only flips the current check. If the designer starts it checked, this
        ' call turns debug off and shrinks the form to 525x235. If it starts unchecked, debug
        ' comes on and the form is maximized.
        MenuDebugOn_Click(Me, e)

        ' TimerStartup hides the form on its first tick. TimerConnectionStatus begins watching the
        ' USB and network state right away.
        TimerStartup.Enabled = True
        TimerConnectionStatus.Enabled = True
        ' TimerUSBStart sends nothing until this flag reads True. Until then it only keeps polling
        ' every 250 ms. It is cleared before the receive thread starts, which sets it.
        USBDriver.USBStarted_F = False
        StartUSB()

        ' TimerUSBStart then runs the first exchange with the station, separately from StartUSB.
        TimerUSBStart.Interval = 250
        TimerUSBStart.Enabled = True

    End Sub
    ''' <summary>
    ''' Works on the database of tpDataPath: at the start and after File > Change Data Location.
    ''' </summary>
    Private Sub tpOpenDataPath()
        'Check for data access
        If tpCheckDataAccess() = False Then
            NI.Visible = False
            End
        End If

        tpComputerName = tpGetComputerName()
        ' Both databases live under the chosen path: the network file is always tpNetwork.mdb in
        ' tpDataPath.Root, and the data file is tpDataPath.Database. Saving the settings lets the
        ' next start open the same files.
        My.Settings("tpNetworkConnectionString") = TPChangeDatabaseDataSource(My.Settings("tpNetworkConnectionString"), tpDataPath.Root & "tpNetwork.mdb")
        My.Settings.Save()
        ' ta2800 and taSys read the network database, while taProfile and taSystem read the data
        ' database.
        ta2800.Connection.ConnectionString = My.Settings("tpNetworkConnectionString")
        taSys.Connection.ConnectionString = My.Settings("tpNetworkConnectionString")

        My.Settings("tpDataConnectionString") = TPChangeDatabaseDataSource(My.Settings("tpDataConnectionString"), tpDataPath.Database)
        My.Settings.Save()
        taProfile.Connection.ConnectionString = My.Settings("tpDataConnectionString")
        taSystem.Connection.ConnectionString = My.Settings("tpDataConnectionString")
        ' The adapters the packets use keep the database they first opened, so a new path reaches them here.
        tpASCIIFileMod.taProfile.Connection.ConnectionString = My.Settings("tpDataConnectionString")
        tpASCIIFileMod.taTrans.Connection.ConnectionString = My.Settings("tpDataConnectionString")
        tpASCIIFileMod.taShift.Connection.ConnectionString = My.Settings("tpDataConnectionString")
        tpASCIIFileMod.taCompany.Connection.ConnectionString = My.Settings("tpDataConnectionString")

        ' The upgrade opens its own connection from My.Settings, so it must run after the data
        ' connection string above is saved, or it would alter the old database.
        tpUpdateDatabaseDesign()

        ' False means either no tblSystem row or no profiles; in both cases the process ends.
        If tpGetSystemInformation() = False Then
            MsgBox("This installation has not been configured using ZalvaRex Central." & vbCrLf & vbCrLf & "Run the ZalvaRex Central software and configure your system before running this software.", MsgBoxStyle.Information)
            End
        End If

        'Load transtype array
        TPLoadTransTypes()

        ' Station rows are matched on tpComputerName, so this has to follow the assignment at the
        ' top of this routine.
        tpRead2800Settings()
    End Sub
    ''' <summary>
    ''' Returns False only when the user cancels a location dialog. After the dialog closes any
    ''' other way, the function returns True without checking the file again. Example: an empty
    ''' path, then a valid file picked, then OK gives no message and True.
    ''' </summary>
    Function ConnectToDatabase() As Boolean

        ConnectToDatabase = True

        If tpDataPath.Database = "" Then
            Dim DlgDataLocation As New DataLocationOptions
            DlgDataLocation.ShowDialog()
            If DlgDataLocation.DialogResult = Windows.Forms.DialogResult.Cancel Then
                Return False
            End If
        End If

        ' This check also runs right after the first dialog, on whatever path that dialog stored
        ' in tpDataPath.Database.
        If Not IO.File.Exists(tpDataPath.Database) Then
            MsgBox("The ZalvaRex database does not exist or is not accessible at the following location: " & vbCrLf & vbCrLf & tpDataPath.Database & vbCrLf & vbCrLf & _
                            "Check to be sure that you have access to the drive, folder and file.", MsgBoxStyle.Exclamation)
            Dim DlgDataLocation As New DataLocationOptions
            DlgDataLocation.ShowDialog()
            If DlgDataLocation.DialogResult = Windows.Forms.DialogResult.Cancel Then
                Return False
            End If
        End If

        Return ConnectToDatabase
    End Function

    ''' <summary>
    ''' Each folder level is checked before the next part is combined, so a missing folder or file
    ''' just skips the delete. The function returns no value, and Form1_Load ignores it.
    ''' </summary>
    Function HandleLastUpdateFile()

        'NOTE:  This function was added because if the Update file is not deleted once the update
        '       is complete, everytime the db is opened (Web Monitor or Transfer Tool), it is back-
        '       dated to the orignal version in the Update file and then must be reconverted. 
        Dim PathToUpdateRoot As String = System.Environment.GetFolderPath(System.Environment.SpecialFolder.CommonApplicationData)
        If System.IO.Directory.Exists(PathToUpdateRoot) Then
            PathToUpdateRoot = System.IO.Path.Combine(PathToUpdateRoot, "ZalvaRex Corporation\ZalvaRex Standard\Update")
            If System.IO.Directory.Exists(PathToUpdateRoot) Then
                PathToUpdateRoot = System.IO.Path.Combine(PathToUpdateRoot, "ZalvaRex Standard.msi")
                If System.IO.File.Exists(PathToUpdateRoot) Then
                    System.IO.File.Delete(PathToUpdateRoot)
                End If
            End If

        End If


    End Function

    ''' <summary>
    ''' Only the first tblSystem row is read. If any of FirstName, LastName, City or Country is
    ''' DBNull, only the registration date is copied. The other fields are blanked, with fixed
    ''' marker text for Company and SN. The result is True only when a system row exists and the
    ''' profile count is above zero.
    ''' </summary>
    Function tpGetSystemInformation() As Boolean
        Dim tblSys As DataTable
        Dim RowSys As DataRow

        'Default Return Value
        tpGetSystemInformation = True

        'Fill System table
        taSystem.Fill(DstpData.tblSystem)

        tblSys = DstpData.tblSystem
        ' AmPm defaults to True and is replaced by the row's AMPM column when a row exists.
        tpSysInfo.AmPm = True
        If tblSys.Rows.Count > 0 Then
            RowSys = tblSys.Rows(0)
            If IsDBNull(RowSys.Item("FirstName")) = True Or IsDBNull(RowSys.Item("LastName")) = True _
                Or IsDBNull(RowSys.Item("City")) = True Or IsDBNull(RowSys.Item("Country")) = True Then
                'Evaluation
                tpSysInfo.RegDate = RowSys.Item("RegistrationDate")
                tpSysInfo.FirstName = ""
                tpSysInfo.LastName = ""
                tpSysInfo.Company = "Evaluation"
                tpSysInfo.Address1 = ""
                tpSysInfo.Address2 = ""
                tpSysInfo.City = ""
                tpSysInfo.State = ""
                tpSysInfo.PostalCode = ""
                tpSysInfo.Country = ""
                tpSysInfo.Email = ""
                tpSysInfo.Phone = ""
                tpSysInfo.SN = "Eval"
            Else
                tpSysInfo.RegDate = RowSys.Item("RegistrationDate")
                tpSysInfo.FirstName = RowSys.Item("FirstName")
                tpSysInfo.LastName = RowSys.Item("LastName")
                tpSysInfo.Company = RowSys.Item("Company")
                tpSysInfo.Address1 = RowSys.Item("Address1")
                tpSysInfo.Address2 = RowSys.Item("Address2")
                tpSysInfo.City = RowSys.Item("City")
                tpSysInfo.State = RowSys.Item("State")
                tpSysInfo.PostalCode = RowSys.Item("PostalCode")
                tpSysInfo.Country = RowSys.Item("Country")
                tpSysInfo.Email = RowSys.Item("Email")
                tpSysInfo.Phone = RowSys.Item("Phone")
                tpSysInfo.SN = RowSys.Item("SerialNumber")
            End If
            If tblSys.Rows.Count > 0 Then
                tpSysInfo.AmPm = tblSys.Rows(0).Item("AMPM")
            End If
        Else
            'No system record
            Return False
        End If

        'Verify there are default profiles defined
        'Return false if not
        Dim Profile As Integer = 0
        ' GetProfileCount is compared with 0, so a single profile is enough to pass.
        If taProfile.GetProfileCount > Profile Then
            Return True
        Else
            Return False
        End If

    End Function
    ''' <summary>
    ''' Clears the debug log and the three device fields that StartUSB and the driver fill.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        TxtDebug.Text = ""
        TxtNoOfDevices.Text = ""
        TxtSerialNo.Text = ""
        TxtDescription.Text = ""
    End Sub
    ''' <summary>
    ''' A new USBDriverClass is built whenever no receive thread exists. So after the status timer
    ''' or the stop menu aborts the thread and sets it to Nothing, the next call starts with a fresh
    ''' driver object. The form's text boxes are handed to the driver before initialization so it
    ''' can write to them.
    ''' </summary>
    Sub StartUSB()

        Try
            If USBDriver.ThreadUSBRx Is Nothing Then
                USBDriver = New USBDriverClass
            End If

            USBDriver.TxtUSBDebug = TxtDebug
            USBDriver.TxtDescription = TxtDescription
            USBDriver.TxtNoOfDevices = TxtNoOfDevices
            USBDriver.TxtSerialNo = TxtSerialNo

            USBDriver.TxtPacketCount = TxtPacketCount
            USBDriver.TxtWaitTimedOut = TxtWaitTimedOut
            USBDriver.Quit_F = False
            USBDriver.DebugOn = MenuDebugOn.Checked
            ' CreateEvent with these arguments asks for an auto-reset event that starts
            ' unsignaled. A handle of 0 means the call failed, and the routine stops before
            ' touching the USB device.
            hEvent = CreateEvent(0, False, False, "")
            If hEvent = 0 Then
                TxtDebug.Text &= "Error creating Event" & vbCrLf
                Exit Sub
            End If

            If USBDriver.InitializeUSB() Then
                LblConnection.Text = My.Resources.STRConnected
                LblConnection.ForeColor = Color.LawnGreen
                PicConnected.Visible = True
                PicUSBError.Visible = False
                PicStationError.Visible = False
                USBDriver.Connected_F = True
                ' Removing before adding keeps GotUSBData subscribed once. Without it, a call that
                ' reuses the existing driver object would add a second subscription and run the
                ' handler twice per packet.
                RemoveHandler USBDriver.RxUSBData, AddressOf GotUSBData
                AddHandler USBDriver.RxUSBData, AddressOf GotUSBData
                USBDriver.USBStart()
                ' The start menu stays disabled while connected. The status timer and the stop
                ' paths turn it back on.
                MenuStartUSB.Enabled = False
            Else
                LblConnection.Text = My.Resources.STRNotConnected
                LblConnection.ForeColor = Color.Red
                PicConnected.Visible = False
                PicUSBError.Visible = True
                PicStationError.Visible = False
                USBDriver.Connected_F = False
            End If

            ' Runs on both branches, so a failed start still shows how many devices the driver
            ' found.
            TxtNoOfDevices.Text = USBDriver.DeviceCount

        Catch ex As Exception
            MsgBox("StartUSB: " & ex.Message)
        End Try

    End Sub
    Private Sub TxtTxTime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ProcessTimePacket()
    End Sub
    ''' <summary>
    ''' Sent is Static, so it keeps its value across ticks. Until USBStarted_F is set each tick only
    ''' waits. The first tick after that sends the request once, and later ticks wait for Packet_F.
    ''' Then the timer stops for good, since only Form1_Load enables it.
    ''' </summary>
    Private Sub TimerUSBStart_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerUSBStart.Tick
        Static Sent As Boolean = False

        Try
            If USBDriver.USBStarted_F Then

                If Sent = False Then
                    USBDriver.tpSendPacket(2800, 0, 32, "")
                    TimerUSBStart.Interval = 250
                    Sent = True
                Else
                    If USBDriver.Packet_F = True Then
                        TimerUSBStart.Enabled = False
                        ' Sleep blocks the UI thread for 100 ms before the station record is
                        ' written.
                        Sleep(100)
                        ' Saves the serial and version the driver holds for the remote unit into
                        ' this computer's station row, then ProcessTimePacket runs.
                        tpUpdate2800Record(USBDriver.RemoteSerialNumber, USBDriver.RemoteVersion)
                        ProcessTimePacket()
                    Else
                        TimerUSBStart.Interval = 250
                    End If
                End If
            Else
                TimerUSBStart.Interval = 250
            End If

        Catch ex As Exception
            MsgBox("TimerUSBStart: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' With USB connected, the label shows connected, then station error if StnConnected_F is
    ''' False, then network error if the time query fails. Each later check overwrites the earlier
    ''' text. With USB not connected and the network answering, each tick aborts the receive thread
    ''' and calls StartUSB again.
    ''' </summary>
    Private Sub TimerConnectionStatus_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerConnectionStatus.Tick

        Dim RmtTime As Object

        Try
            If USBDriver.Connected_F Then
                LblConnection.Text = My.Resources.STRConnected
                LblConnection.ForeColor = Color.LawnGreen
                MenuStartUSB.Enabled = False
                PicConnected.Visible = True
                PicUSBError.Visible = False
                PicStationError.Visible = False
                If USBDriver.StnConnected_F = False Then
                    LblConnection.Text = My.Resources.STRNotConnected
                    LblConnection.ForeColor = Color.Red
                    PicConnected.Visible = False
                    PicUSBError.Visible = False
                    PicStationError.Visible = True
                    DisplayHardwareForm()
                End If

                'Check Network Connection
                RmtTime = GetNetRemoteTOD(tpComputerName)
                ' A time on the same calendar day as 1900-01-01 is treated as a failed query, so
                ' the label switches to network error while the connected picture stays shown.
                If DateDiff("d", RmtTime, "1900-01-01") = 0 Then
                    LblConnection.Text = My.Resources.STRNetworkError
                    LblConnection.ForeColor = Color.Red
                    MenuStartUSB.Enabled = True
                    PicConnected.Visible = True
                    PicUSBError.Visible = False
                    PicStationError.Visible = False
                    DisplayHardwareForm()

                End If
            Else
                'Check Network Connection
                RmtTime = GetNetRemoteTOD(tpComputerName)
                ' Not 0 days from 1900-01-01 means the query answered, so the USB link alone is
                ' down and a restart is tried. Otherwise only the network error is shown and no
                ' restart happens.
                If DateDiff("d", RmtTime, "1900-01-01") <> 0 Then

                    LblConnection.Text = My.Resources.STRNotConnected
                    LblConnection.ForeColor = Color.Red
                    MenuStartUSB.Enabled = True
                    PicConnected.Visible = False
                    PicUSBError.Visible = True
                    PicStationError.Visible = False
                    If USBDriver.ThreadUSBRx Is Nothing Then
                    Else
                        ' Setting the thread to Nothing after Abort is what makes StartUSB build a
                        ' new driver object below.
                        USBDriver.ThreadUSBRx.Abort()
                        USBDriver.ThreadUSBRx = Nothing
                    End If
                    DisplayHardwareForm()

                    'Attempt to restart USB streaming
                    StartUSB()
                Else
                    LblConnection.Text = My.Resources.STRNetworkError
                    LblConnection.ForeColor = Color.Red
                    MenuStartUSB.Enabled = True
                    PicConnected.Visible = True
                    PicUSBError.Visible = False
                    PicStationError.Visible = False
                    DisplayHardwareForm()

                End If

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Setting Done_F ends the message-pumping waits in MenuStopUSB_Click and DriverClose.
    ''' </summary>
    Private Sub TimerTimeOut_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerTimeOut.Tick
        Done_F = True
    End Sub
    Private Sub MenuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuExit.Click
        DriverClose()
    End Sub
    ''' <summary>
    ''' Toggles the check and then applies it. Debug on shows the log controls and maximizes the
    ''' form. Debug off hides them and sets the form back to 525x235. USBDriver.DebugOn follows the
    ''' check too.
    ''' </summary>
    Private Sub MenuDebugOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuDebugOn.Click

        If MenuDebugOn.Checked = True Then
            MenuDebugOn.Checked = False
        Else
            MenuDebugOn.Checked = True
        End If

        If MenuDebugOn.Checked Then
            USBDriver.DebugOn = True
            BoxDebug.Visible = True
            TxtDebug.Visible = True
            BtnClear.Visible = True
            Me.WindowState = FormWindowState.Maximized

        Else
            USBDriver.DebugOn = False
            BoxDebug.Visible = False
            TxtDebug.Visible = False
            BtnClear.Visible = False
            Me.WindowState = FormWindowState.Normal
            Me.Size = New Size(525, 235)
        End If

    End Sub
    ''' <summary>
    ''' Re-enables the status timer that MenuStopUSB_Click turns off, then starts USB.
    ''' </summary>
    Private Sub MenuStartUSB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuStartUSB.Click, MenuStart2.Click
        TimerConnectionStatus.Enabled = True
        StartUSB()
    End Sub
    Private Sub MenuStopUSB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuStopUSB.Click, MenuStop.Click
        ' Done_F is cleared before the packet is sent, so a Done_F left set by an earlier timeout
        ' cannot end this wait early.
        Done_F = False
        USBDriver.Quit_F = True
        If USBDriver.ThreadUSBRx Is Nothing Then
        Else
            USBDriver.tpSendPacket(2800, 0, 32, "")
            TimerTimeOut.Enabled = True
            ' DoEvents keeps the message loop running so TimerTimeOut's Tick, which runs on this
            ' same thread, can set Done_F. Without it the loop would not end.
            While Done_F = False
                Application.DoEvents()
            End While
            TimerTimeOut.Enabled = False
            USBDriver.ThreadUSBRx.Abort()
            USBDriver.ThreadUSBRx = Nothing
        End If
        LblConnection.Text = My.Resources.STRNotConnected
        LblConnection.ForeColor = Color.Red
        MenuStartUSB.Enabled = True
        ' The status timer is turned off because its disconnected branch calls StartUSB, which
        ' would undo this stop on its next tick.
        TimerConnectionStatus.Enabled = False
    End Sub
    ''' <summary>
    ''' Sends the same request packet that TimerUSBStart sends at startup.
    ''' </summary>
    Private Sub MenuGetStationID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuGetStationID.Click
        USBDriver.tpSendPacket(2800, 0, 32, "")
    End Sub
    Private Sub ConMnuStationProp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConMnuStationProp.Click
        Dim DlgStation As New FrmPropStation
        ' The language is captured before the dialog so a change made there can be detected and
        ' sent to the station afterwards.
        Dim tpTempLanguage As String = tpStnOpt(0).Language

        DlgStation.ShowDialog()

        ' Runs after the dialog closes, whether or not anything was changed.
        ProcessTimePacket()

        If tpTempLanguage <> tpStnOpt(0).Language Then
            If tpSetStationLanguage(tpStnOpt(0).Language) = False Then
                MsgBox(My.Resources.ERRWritingLanguage, MsgBoxStyle.Exclamation)
            End If
        End If

    End Sub
    Private Sub MenuAbout_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuAbout.Click
        Dim DlgAbout As New FrmAbout
        DlgAbout.ShowDialog()
        ' The About dialog closing with Abort toggles debug mode, the same as the debug menu.
        If DlgAbout.DialogResult = Windows.Forms.DialogResult.Abort Then
            MenuDebugOn_Click(Me, e)
        End If
    End Sub
    Private Sub BtnHide_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Visible = False
        NI.Visible = True
    End Sub
    ''' <summary>
    ''' One-shot: the timer disables itself after hiding the form, so the form is hidden only once
    ''' at startup.
    ''' </summary>
    Private Sub TimerStartup_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerStartup.Tick
        Me.Visible = False
        NI.Visible = True
        TimerStartup.Enabled = False
    End Sub
    Private Sub MenuReturnSysTray_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuReturnSysTray.Click
        Me.Visible = False
        NI.Visible = True

    End Sub
    ''' <summary>
    ''' Minimizing hides the form instead of leaving it in the taskbar. The open menu, a
    ''' double-click on NI or DisplayHardwareForm bring it back.
    ''' </summary>
    Private Sub FrmDriverMain_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
        If Me.WindowState = FormWindowState.Minimized Then
            Me.Visible = False
            NI.Visible = True
        End If
    End Sub
    Private Sub MenuOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuOpen.Click
        'Open USB Driver window
        Me.Visible = True
        NI.Visible = True

        'If minimized, return to normal state
        If Me.WindowState = FormWindowState.Minimized Then Me.WindowState = FormWindowState.Normal
    End Sub
    ''' <summary>
    ''' Same steps as MenuOpen_Click and DisplayHardwareForm.
    ''' </summary>
    Private Sub NI_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles NI.DoubleClick
        'Open USB Driver window
        Me.Visible = True
        NI.Visible = True

        'If minimized, return to normal state
        If Me.WindowState = FormWindowState.Minimized Then Me.WindowState = FormWindowState.Normal
    End Sub
    Private Sub MenuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuClose.Click
        DriverClose()
    End Sub
    ''' <summary>
    ''' After a Yes, this runs the same stop handshake as MenuStopUSB_Click, then ends the process
    ''' with End. A No changes nothing.
    ''' </summary>
    Private Sub DriverClose()

        Dim Result As Object

        Result = MsgBox(My.Resources.STRCloseDriver1 & vbCrLf & vbCrLf & _
                        My.Resources.STRCloseDriver2, MsgBoxStyle.Question + MsgBoxStyle.YesNo)
        If Result = MsgBoxResult.Yes Then
            NI.Visible = False

            Done_F = False
            USBDriver.Quit_F = True
            If USBDriver.ThreadUSBRx Is Nothing Then
            Else
                USBDriver.tpSendPacket(2800, 0, 32, "")
                Dim TimedOut As Object = False
                TimerTimeOut.Enabled = True
                ' The wait for Done_F runs only while Connected_F is True. Otherwise the thread is
                ' aborted at once.
                If USBDriver.Connected_F = True Then
                    While Done_F = False
                        Application.DoEvents()
                    End While
                End If
                ' Errors from Abort are ignored because End follows anyway.
                Try
                    USBDriver.ThreadUSBRx.Abort()
                    USBDriver.ThreadUSBRx = Nothing
                Catch
                End Try
            End If

            End
        End If

    End Sub
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        tpRead2800Settings()
    End Sub
    ''' <summary>
    ''' Reads DatabaseVersion from the first tblSys row of the network database. Up to 4.3, it loads
    ''' this computer's station options into tpStnOpt(0), or adds and saves a default "Station 1"
    ''' row when none matches. A higher version ends the process.
    ''' </summary>
    Sub tpRead2800Settings()
        Dim VersionNumber As Object, Index As Object
        Dim tblSys As DataTable
        Dim tbl2800 As DataTable
        Dim Row2800 As DataRow
        Dim ex As Exception

        Try
            tblSys = DsNetwork.Tables("tblSys")
            taSys.Fill(DsNetwork.tblSys)

            If tblSys.Rows.Count > 0 Then
                VersionNumber = tblSys.Rows(0).Item("DatabaseVersion")
            End If

            tbl2800 = DsNetwork.Tables("tbl2800")

            If VersionNumber <= 4.3 Then
                'Fill Station table
                ta2800.Fill(DsNetwork.tbl2800)

                If tbl2800.Rows.Count > 0 Then
                    ' Exit For leaves Index on the matching row. A loop that finds no match
                    ' finishes with Index one past the last row. Example: 3 rows with no match
                    ' leave Index = 3, which equals Rows.Count and triggers the default row below.
                    For Index = 0 To tbl2800.Rows.Count - 1
                        If tbl2800.Rows(Index)("ComputerName") = tpComputerName Then
                            tpStnOpt(0).InOut = tbl2800.Rows(Index)("InOutEnable")
                            tpStnOpt(0).KeyPad = tbl2800.Rows(Index)("KeypadEnable")
                            tpStnOpt(0).OnSiteOffSite = tbl2800.Rows(Index)("OnSiteOffSiteEnable")
                            tpStnOpt(0).Messaging = tbl2800.Rows(Index)("MessagingEnable")
                            tpStnOpt(0).PIN = tbl2800.Rows(Index)("PinNoEnable")
                            tpStnOpt(0).Hours = tbl2800.Rows(Index)("DisplayHoursEnable")
                            tpStnOpt(0).LogicalName = tbl2800.Rows(Index)("LogicalName")
                            tpStnOpt(0).Language = tbl2800.Rows(Index)("LanguageSelection")
                            Exit For
                        End If
                    Next
                    If Index = tbl2800.Rows.Count Then
                        'Setup record
                        Row2800 = tbl2800.NewRow
                        Row2800("SerialNumber") = "00000"
                        Row2800("VersionNumber") = "0"
                        Row2800("LogicalName") = "Station 1"
                        tpStnOpt(0).LogicalName = "Station 1"
                        Row2800("InOutEnable") = True
                        tpStnOpt(0).InOut = True
                        Row2800("InOutTracking") = True
                        Row2800("OnSiteOffSiteEnable") = True
                        tpStnOpt(0).OnSiteOffSite = True
                        Row2800("OnSiteTracking") = False
                        Row2800("MessagingEnable") = True
                        tpStnOpt(0).Messaging = True
                        Row2800("KeypadEnable") = True
                        tpStnOpt(0).KeyPad = True
                        Row2800("PinNoEnable") = False
                        tpStnOpt(0).PIN = False
                        Row2800("DisplayHoursEnable") = True
                        tpStnOpt(0).Hours = True
                        Row2800("ComputerName") = tpComputerName
                        Row2800("LanguageSelection") = "English"
                        tpStnOpt(0).Language = "English"
                        tbl2800.Rows.Add(Row2800)
                        ' Update writes the new row to the network database at once, so the next
                        ' start finds it by computer name.
                        ta2800.Update(DsNetwork)
                    End If
                Else
                    'Setup record
                    Row2800 = tbl2800.NewRow
                    Row2800("SerialNumber") = "00000"
                    Row2800("VersionNumber") = "0"
                    Row2800("LogicalName") = "Station 1"
                    tpStnOpt(0).LogicalName = "Station 1"
                    Row2800("InOutEnable") = True
                    tpStnOpt(0).InOut = True
                    Row2800("InOutTracking") = True
                    Row2800("OnSiteOffSiteEnable") = True
                    tpStnOpt(0).OnSiteOffSite = True
                    Row2800("OnSiteTracking") = False
                    Row2800("MessagingEnable") = True
                    tpStnOpt(0).Messaging = True
                    Row2800("KeypadEnable") = True
                    tpStnOpt(0).KeyPad = True
                    Row2800("PinNoEnable") = False
                    tpStnOpt(0).PIN = False
                    Row2800("DisplayHoursEnable") = True
                    tpStnOpt(0).Hours = True
                    Row2800("ComputerName") = tpComputerName
                    Row2800("LanguageSelection") = "English"
                    tpStnOpt(0).Language = "English"
                    tbl2800.Rows.Add(Row2800)
                    ta2800.Update(DsNetwork)
                End If

            ElseIf VersionNumber > 4.3 Then
                MsgBox(My.Resources.ERROldVersion1 & vbCrLf & vbCrLf & My.Resources.ERROldVersion2, MsgBoxStyle.Critical)
                End
            End If

        Catch ex
            ' Any exception shows the network database message but does not end the program, so
            ' startup goes on with whatever tpStnOpt(0) already holds.
            MsgBox(My.Resources.ERRNetworkDatabase, MsgBoxStyle.Critical)

        End Try

    End Sub
    ''' <summary>
    ''' Reloads tbl2800, stores the unit's serial and version on this computer's row, then deletes
    ''' rows on other computers that carry the same serial. Val keeps only the leading numeric part
    ''' of SN, so "01234" is stored as 1234. Update failures are swallowed.
    ''' </summary>
    Sub tpUpdate2800Record(ByVal SN As String, ByVal VN As String)
        Dim TblSta As DataTable
        Dim i As Object
        Dim j As Integer
        Dim ex As Exception
        Try
            TblSta = DsNetwork.Tables("tbl2800")
            ta2800.Fill(DsNetwork.tbl2800)

            If TblSta.Rows.Count > 0 Then
                For i = 0 To TblSta.Rows.Count - 1
                    If TblSta.Rows(i).Item("ComputerName") = tpComputerName Then
                        'Found record
                        TblSta.Rows(i).Item("SerialNumber") = Val(SN)
                        TblSta.Rows(i).Item("VersionNumber") = VN
                        Try
                            ta2800.Update(DsNetwork)
                        Catch
                            j = i
                        End Try
                        Exit For
                    End If
                Next
                ' The adapter's Fill loads rows as unchanged, and Delete on such rows only marks
                ' them. The row count and indexes therefore stay the same while this loop runs,
                ' and the second Update removes the marked rows.
                For i = 0 To TblSta.Rows.Count - 1
                    If TblSta.Rows(i).Item("SerialNumber") = Val(SN) And TblSta.Rows(i).Item("ComputerName") <> tpComputerName Then
                        TblSta.Rows(i).Delete()
                    End If
                Next
                Try
                    ta2800.Update(DsNetwork)
                Catch
                End Try
            End If

        Catch ex
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Only OK re-runs tpOpenDataPath. That re-points every adapter, upgrades the new database and
    ''' reloads system and station settings from it.
    ''' </summary>
    Private Sub MenuChangeDataLocation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuChangeDataLocation.Click
        Dim DlgDataLocation As New DataLocationOptions
        DlgDataLocation.ShowDialog()
        If DlgDataLocation.DialogResult = Windows.Forms.DialogResult.OK Then tpOpenDataPath()
    End Sub

    Private Sub MenuStartup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuStartup.Click

        Dim RegKey As RegistryKey
        Try
            RegKey = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Run")
            Dim s As Object = RegKey.GetValue("TP USB driver")
            If MenuStartup.Checked Then
                MenuStartup.Checked = False
                ' The check is flipped before the registry write. If DeleteValue throws while the
                ' entry is still there, the menu stays out of step until the next Activated event or
                ' the next start reads the key again.
                RegKey.DeleteValue("TP USB driver")
            Else
                MenuStartup.Checked = True
                ' The value written is this program's own executable path, so a login starts it.
                RegKey.SetValue("TP USB driver", Application.ExecutablePath)
            End If
            RegKey.Close()
        Catch ex As Exception
            MsgBox("MenuStartup_Click: " & ex.Message)
        End Try
    End Sub

    Private Sub BtnMinimize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMinimize.Click
        Me.Visible = False
        NI.Visible = True
    End Sub
    ''' <summary>
    ''' The status timer calls this on station, USB or network errors so the form appears even while
    ''' hidden.
    ''' </summary>
    Sub DisplayHardwareForm()
        'Open USB Driver window
        Me.Visible = True
        NI.Visible = True
        'If minimized, return to normal state
        If Me.WindowState = FormWindowState.Minimized Then Me.WindowState = FormWindowState.Normal
    End Sub

    ''' <summary>
    ''' The button text names what the next click will do. "Stop Time Tx" is shown while
    ''' tpStopTimeTx_F is False.
    ''' </summary>
    Private Sub BtnTimeTx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnTimeTx.Click
        If tpStopTimeTx_F = True Then
            tpStopTimeTx_F = False
            BtnTimeTx.Text = "Stop Time Tx"
        Else
            tpStopTimeTx_F = True
            BtnTimeTx.Text = "Start Time Tx"
        End If
    End Sub
    ''' <summary>
    ''' Each step runs only while the stored version is below its target and raises the version
    ''' afterwards. The steps run in order on one call: a database at 4.0 gets the 4.1, 4.2 and 4.3
    ''' changes, and one at 4.2 gets only the 4.3 change. Each ALTER opens its own connection from
    ''' the data connection string set in tpOpenDataPath.
    ''' </summary>
    Sub tpUpdateDatabaseDesign()
        Dim OleDbCmd As OleDbCommand
        Dim OleDbConn As OleDbConnection

        'Check Database version.  If not current version, upgrade
        If taSystem.GetDBVersion < 4.1 Then
            Try
                OleDbConn = New OleDbConnection
                OleDbConn.ConnectionString = My.Settings.tpDataConnectionString
                OleDbConn.Open()
                Dim SQL As String = "ALTER TABLE tblShift ADD COLUMN BreakTime INTEGER," & _
                                               " EnableIgnore YESNO," & _
                                               " ExcessTime INTEGER," & _
                                               " EnableExcess YESNO"

                OleDbCmd = New OleDbCommand(SQL, OleDbConn)
                OleDbCmd.ExecuteNonQuery()

                OleDbConn.Close()
            Catch
                If OleDbConn IsNot Nothing Then OleDbConn.Close()
            End Try
            ' The version is raised even when the ALTER fails, because the Catch ignores it. A
            ' column that already exists therefore does not block the upgrade.
            taSystem.SetDBVersion(4.1)
        End If

        If taSystem.GetDBVersion < 4.2 Then
            Try
                OleDbConn = New OleDbConnection
                OleDbConn.ConnectionString = My.Settings.tpDataConnectionString
                OleDbConn.Open()
                Dim SQL As String = "ALTER TABLE tblSystem ADD COLUMN SupportRegistration TEXT (50)"

                OleDbCmd = New OleDbCommand(SQL, OleDbConn)
                OleDbCmd.ExecuteNonQuery()

                OleDbConn.Close()
            Catch ex As Exception
                If OleDbConn IsNot Nothing Then OleDbConn.Close()
            End Try
            taSystem.SetDBVersion(4.2)
        End If

        If taSystem.GetDBVersion < 4.3 Then
            Try
                OleDbConn = New OleDbConnection
                OleDbConn.ConnectionString = My.Settings.tpDataConnectionString
                OleDbConn.Open()
                ' A single ALTER TABLE adds both Yes/No columns to tblSystem.
                Dim SQL As String = "ALTER TABLE tblSystem ADD COLUMN SuppressVetroWizard YESNO, SuppressSalaryInsert YESNO"

                OleDbCmd = New OleDbCommand(SQL, OleDbConn)
                OleDbCmd.ExecuteNonQuery()

                OleDbConn.Close()
            Catch ex As Exception
                If OleDbConn IsNot Nothing Then OleDbConn.Close()
            End Try
            taSystem.SetDBVersion(4.3)
        End If

        ' The ceiling 4.3 matches the highest step above, so only a database written by other
        ' software can reach this message and End.
        If taSystem.GetDBVersion > 4.3 Then
            MsgBox("The version of the database you are attempting to access is a newer version than this software was designed for." & vbCrLf & vbCrLf & _
                   "Use the Update Utility to update this software." _
                   , MsgBoxStyle.Exclamation)
            End
        End If
    End Sub

End Class
