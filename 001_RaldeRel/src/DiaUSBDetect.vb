' Watches for a newly attached drive by comparing snapshots of the logical drives. Load takes the
' first snapshot and disables OK. Each timer tick takes a new snapshot and, when it has more
' entries, shows the first new drive and enables OK. OK copies that drive text into the shared
' USBDriveLetter.
Imports System.IO
Public Class DiaUSBDetect

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        USBDriveLetter = LblUSBDriveLetter.Text
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub TmrUSB_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrUSB.Tick
        Dim I As Object
        Dim NewDriveList() As String

        NewDriveList = DriveFolders.GetLogicalDrives

        ' Only growth of the list is checked. For example, old {C:\, F:\} and new {C:\, E:\, F:\}
        ' first differ at index 1, giving E:\.
        If DriveList.GetUpperBound(0) < NewDriveList.GetUpperBound(0) Then
            For I = 0 To NewDriveList.GetUpperBound(0)
                If I > DriveList.GetUpperBound(0) OrElse NewDriveList(I) <> DriveList(I) Then
                    LblUSBDriveLetter.Text = NewDriveList(I)
                    LblUSBDriveLetter.Visible = True
                    LblUSBDetected.Visible = True
                    OK_Button.Enabled = True
                    Exit For
                End If
            Next
        End If
        ' The snapshot is replaced on every tick, so a drive that is removed and later reattached
        ' is reported again.
        DriveList = NewDriveList
    End Sub

    Private Sub DiaUSBDetect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DriveList = DriveFolders.GetLogicalDrives
        DriveCount = DriveList.GetUpperBound(0)
        OK_Button.Enabled = False
    End Sub
End Class
