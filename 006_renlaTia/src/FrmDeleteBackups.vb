' Lists the .BAK backup files in one folder and lets the user delete them one at a time. On load
' it reads the registry entries, puts the folder from tpGetBackupLocation into lblBackupLoc, and
' fills the list. That label holds the folder for the whole form: every path is built by combining
' its text with the selected list entry. Browsing changes the label and refills the list. Closing
' saves the label's folder to the current user's registry as "Backup Location".
Option Explicit On
Imports Microsoft.Win32.Registry
Imports renlaTia.TPRegistryMod

Public Class FrmDeleteBackups

    Private Sub FrmDeleteBackups_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Get Registry Entries
        Call TPGetRegistryEntries()

        ' The other handlers read the folder from this label, so it must be set before
        ' tpDisplayBackedUpFiles runs.
        lblBackupLoc.Text = tpGetBackupLocation()

        tpDisplayBackedUpFiles()

    End Sub

    Public Function tpDisplayBackedUpFiles()

        Dim strBackupFiles() As String
        Dim strBackupFile As String
        Dim strPath As String
        Dim i As Integer

        ' The list is cleared first so that a refresh after a browse or a delete does not append
        ' duplicates.
        lstBackups.Items.Clear()

        ' If the folder cannot be listed, for example because the path is missing, the list stays
        ' empty and no error is shown.
        Try
            strBackupFiles = System.IO.Directory.GetFiles(lblBackupLoc.Text, "*.BAK")

            ' When nothing matches, the list's visibility and the date label keep their previous
            ' state.
            If strBackupFiles.Count > 0 Then
                lstBackups.Visible = True

                For i = 0 To strBackupFiles.GetUpperBound(0)
                    strBackupFile = System.IO.Path.GetFileName(strBackupFiles(i))
                    lstBackups.Items.Add(strBackupFile)
                Next

                ' Selecting the first file returned makes lstBackups.Text its name, so the date
                ' below describes it.
                lstBackups.SelectedIndex = 0

                strPath = System.IO.Path.Combine(lblBackupLoc.Text, lstBackups.Text)

                ' Shows the long date, then "  -  ", then the short time of the file's creation.
                lblBackupDate.Text = System.IO.File.GetCreationTime(strPath).ToLongDateString & "  -  " & System.IO.File.GetCreationTime(strPath).ToShortTimeString
            End If
        Catch

        End Try

    End Function

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click

        ' On cancel the dialog normally leaves SelectedPath as it was set here, so the folder
        ' shown does not change.
        fbdBackup.SelectedPath = lblBackupLoc.Text

        fbdBackup.ShowDialog()
        lblBackupLoc.Text = fbdBackup.SelectedPath
        tpDisplayBackedUpFiles()

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Dim BackupRegistryKey As Microsoft.Win32.RegistryKey
        Dim strKey As String = "Software\ZalvaRex Corporation\Time and Attendance IV\"

        ' The key is opened writable (True) because a value is written to it.
        BackupRegistryKey = CurrentUser.OpenSubKey(strKey, True)

        BackupRegistryKey.SetValue("Backup Location", lblBackupLoc.Text)
        BackupRegistryKey.Close()

        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    Private Sub lstBackups_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstBackups.MouseDown

        Dim strPath As String

        ' Updates the date label for the entry that lstBackups.Text currently names.
        strPath = System.IO.Path.Combine(lblBackupLoc.Text, lstBackups.Text)

        lblBackupDate.Text = System.IO.File.GetCreationTime(strPath).ToLongDateString & "  -  " & System.IO.File.GetCreationTime(strPath).ToShortTimeString

    End Sub

    Private Sub lstBackups_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstBackups.SelectedIndexChanged

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        Dim answer As String
        Dim strPath As String

        ' SelectedIndex is -1 when nothing is selected, and then the click does nothing.
        If lstBackups.SelectedIndex >= 0 Then

            strPath = System.IO.Path.Combine(lblBackupLoc.Text, lstBackups.Text)

            ' Covers a file that was removed after the list was filled.
            If System.IO.File.Exists(strPath) Then
                answer = CStr(MsgBox("Are you sure you want to Delete this backup?" & vbCrLf & vbCrLf & lstBackups.Text, MsgBoxStyle.YesNo + MsgBoxStyle.Question))
                If answer = Windows.Forms.DialogResult.Yes Then
                    System.IO.File.Delete(strPath)
                    ' Refilling drops the deleted name and reselects the first remaining file.
                    tpDisplayBackedUpFiles()
                End If
            Else
                MsgBox("The file selected does not exist.", MsgBoxStyle.Information)
            End If
        End If

    End Sub

End Class
