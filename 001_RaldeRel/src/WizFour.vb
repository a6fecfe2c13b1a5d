' Shows a wizard step that waits for a USB disk holding a station setup file, then closes itself
' with Yes. On load it starts a WMI watcher for disk drive events and registers the
' QueryCancelAutoPlay message. The Arrived handler updates USB_Present_F, Refresh_F and the drive
' letter. TimerUSB's tick reads USB_Present_F and scans the logical drives for the setup file
' pattern. The watcher is disposed when the form closes, and the navigation buttons map to Yes, No
' or Cancel.
Imports System.Runtime.InteropServices
Imports System.Management
Imports System.IO

Public Class WizFour

    ''' <summary>
    ''' Holds the message ID that RegisterWindowMessage returns in Load; WndProc compares each
    ''' incoming message against it.
    ''' </summary>
    Private g_QueryCanceLAutoPlay As UInteger = 0
    <DllImportAttribute("user32.dll", EntryPoint:="RegisterWindowMessage", _
        CharSet:=CharSet.Unicode, SetLastError:=True)> _
    Private Shared Function RegisterWindowMessage(ByVal lpString As String) As UInteger

    End Function

    Private Shared Function ShowWindow(ByVal hwnd As Integer, ByVal nCmdShow As Integer) As Integer

    End Function
    ''' <summary>
    ''' The registered QueryCancelAutoPlay message is answered with 1 and is not passed to the base
    ''' handler, which tells the shell to cancel AutoPlay for this window; every other message goes
    ''' to MyBase.WndProc.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        If m.Msg = g_QueryCanceLAutoPlay Then

            m.Result = CType(1, IntPtr)

            Return
        End If

        MyBase.WndProc(m)
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each tick scans only while USB_Present_F is set, looking in the root of each logical drive
    ''' for the setup file; a drive that throws is skipped by the empty Catch.
    ''' </summary>
    Private Sub TimerUSB_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerUSB.Tick

        If USB_Present_F Then

            ' This is the file pattern for the .TPI setup file. 
            ' An 'X' followed by 5 digits ('*****') followed by 'AA.TPI'
            ' The digits are the station #

            Dim sFoundFile As Object = False
            Dim vDrive As String
            Dim cDrive() As String
            Dim NextDrive As String

            cDrive = DriveFolders.GetLogicalDrives

            For Each NextDrive In cDrive
                sDrive = NextDrive
                Try
                    If Directory.Exists(sDrive) Then
                        ' Dir with a wildcard returns the first matching file name, or an empty
                        ' string when nothing matches.
                        vDrive = Dir(sDrive & "X*****AA.TPI")

                        If vDrive <> "" Then

                            ' Set the proper setup file for the station #.

                            GetStationSetupFiles()

                            ' And set the refresh flag for the proper reinit

                            Refresh_F = True

                            Me.DialogResult = Windows.Forms.DialogResult.Yes
                            Me.Close()
                            ' Stops at the first drive with a match, so GetStationSetupFiles runs
                            ' and the dialog closes only once.
                            Exit Sub

                        End If
                    End If
                Catch
                End Try
            Next NextDrive

        End If

    End Sub

    Private Sub WizFour_FormClosing(ByVal sender As Object, ByVal e As _
    System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' The empty Catch swallows any failure here, such as a watcher that was never created.
        Try
            Me.m_MediaConnectWatcher.Dispose()
        Catch ex As Exception
        End Try

    End Sub

    Private Sub WizFour_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        StartDetection()

        ' Registration by name returns the same ID the shell uses for this message, so WndProc can
        ' recognise it.
        g_QueryCanceLAutoPlay = RegisterWindowMessage("QueryCancelAutoPlay")

    End Sub

    Private WithEvents m_MediaConnectWatcher As ManagementEventWatcher
    Public Sub StartDetection()
        ' WITHIN 10 makes WMI poll every 10 seconds, so a change can be reported up to that long
        ' after it happens; __InstanceOperationEvent covers creation, deletion and modification.
        Dim query As String = "SELECT * FROM __InstanceOperationEvent " + "WITHIN 10 WHERE TargetInstance ISA ""Win32_DiskDrive"""
        m_MediaConnectWatcher = New ManagementEventWatcher(query)
        m_MediaConnectWatcher.Start()
    End Sub

    ''' <summary>
    ''' The event's own class name tells creation from deletion, and modification events fall
    ''' through unchanged. For USB-interface disks, creation resolves the drive letter and sets
    ''' USB_Present_F, while deletion clears it; in both cases Refresh_F is set only when Wiz_F is
    ''' False.
    ''' </summary>
    Private Sub Arrived(ByVal sender As Object, ByVal e As EventArrivedEventArgs) Handles m_MediaConnectWatcher.EventArrived
        Dim instance As ManagementBaseObject = e.NewEvent
        Dim results As ManagementBaseObject = instance("TargetInstance")
        Dim eventType As String = instance.ClassPath.ClassName

        If eventType = "__InstanceCreationEvent" Then
            If results("InterfaceType") = "USB" Then

                ' The appended backslash turns a letter such as E: into the root path E:\.
                USBDriveLetter = GetDriveLetterFromDisk(results("Name")) & "\"
                USB_Present_F = True
                If Wiz_F = False Then
                    Refresh_F = True
                End If

            End If
        ElseIf eventType = "__InstanceDeletionEvent" Then

            If results("InterfaceType") = "USB" Then
                USB_Present_F = False
                If Wiz_F = False Then
                    Refresh_F = True
                End If
                If results("Caption") = USBDriveName Then
                    USBDriveLetter = ""
                    USBDriveName = ""
                End If
            End If
        End If
        instance.Dispose()
        results.Dispose()
    End Sub

    ''' <summary>
    ''' Follows WMI associations from the disk drive to its partitions and then to their logical
    ''' disks, joining each logical disk Name with commas. Backslashes are doubled because WQL
    ''' string literals treat the backslash as an escape: \\.\PHYSICALDRIVE1 becomes
    ''' \\\\.\\PHYSICALDRIVE1.
    ''' </summary>
    Private Function GetDriveLetterFromDisk(ByVal Name As String) As String
        Name = Replace(Name, "\", "\\")

        Dim disk As ManagementObject
        Dim search As ManagementObjectSearcher
        Dim query As ObjectQuery

        Dim diskquery As New System.Management.ObjectQuery("ASSOCIATORS OF " & "{Win32_DiskDrive.DeviceID=""" & Name & """} WHERE " & "AssocClass = Win32_DiskDriveToDiskPartition")

        Dim diskSearcher As New System.Management.ManagementObjectSearcher(diskquery)

        GetDriveLetterFromDisk = ""
        For Each disk In diskSearcher.Get
            query = New ObjectQuery("ASSOCIATORS OF {Win32_DiskPartition.DeviceID=""" & disk("DeviceID") & """} WHERE AssocClass = Win32_LogicalDiskToPartition")
            search = New ManagementObjectSearcher(query)

            For Each result As ManagementObject In search.Get
                GetDriveLetterFromDisk = GetDriveLetterFromDisk & (result("Name") & ",")
            Next
        Next
        ' Trims the trailing comma, so "E:,F:," becomes "E:,F:"; a disk with no logical disks
        ' gives an empty string.
        GetDriveLetterFromDisk = GetDriveLetterFromDisk.Trim(",")
        Return GetDriveLetterFromDisk
    End Function

    Private Sub BtnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNext.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.Close()
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub BtnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrev.Click
        ' No is the result the caller gets for stepping back, as distinct from Yes for Next and
        ' Cancel.
        Me.DialogResult = System.Windows.Forms.DialogResult.No
        Me.Close()
    End Sub
End Class
