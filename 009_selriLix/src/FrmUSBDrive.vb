Imports System.IO
''' <summary>
''' Prepares a USB drive for a station: writes the station setup file X0000000.TPI (station name,
''' company name, clock) to the chosen removable drive, in the record layout the station manager
''' writes (two-digit tag, colon, value padded to 17 characters, one record per line).
''' </summary>
Public Class FrmUSBDrive

    Private Sub FrmUSBDrive_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cboxDrives.Items.Clear()
        For Each d As DriveInfo In DriveInfo.GetDrives()
            If d.DriveType = DriveType.Removable AndAlso d.IsReady Then
                cboxDrives.Items.Add(d.RootDirectory.FullName)
            End If
        Next
        ' A folder named by ZALVAREX_USB_DRIVE plays a removable drive while it exists, as in ZalvaRex Central.
        Dim folderDrive As String = Environment.GetEnvironmentVariable("ZALVAREX_USB_DRIVE")
        If folderDrive <> "" AndAlso Directory.Exists(folderDrive) Then cboxDrives.Items.Add(folderDrive)
        If cboxDrives.Items.Count > 0 Then
            cboxDrives.SelectedIndex = 0
        End If
    End Sub

    Private Sub btnInitialize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInitialize.Click
        If cboxDrives.SelectedIndex < 0 Then
            MsgBox("Please insert a USB drive and select it.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If txtStation.Text.Trim = "" Or txtCompany.Text.Trim = "" Then
            MsgBox("Please enter the station name and the company name.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Dim Records As String = ""
        Records &= "24:" & txtStation.Text.Trim.PadRight(17, " ") & vbCrLf
        Records &= "25:" & txtCompany.Text.Trim.PadRight(17, " ") & vbCrLf
        Records &= "03:" & Format(Now(), "yyMMddHHmm").PadRight(17, " ") & vbCrLf
        Records &= "04:                 " & vbCrLf
        Records &= "99:Y                " & vbCrLf

        Try
            File.WriteAllText(Path.Combine(CStr(cboxDrives.SelectedItem), "X0000000.TPI"), Records)
        Catch ex As Exception
            MsgBox("Failed to initialize the USB drive." & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try
        MsgBox("The USB drive was initialized successfully.", MsgBoxStyle.Information)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
