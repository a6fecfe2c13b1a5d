' A dialog for restoring the current-transactions database from a dated backup copy. It resolves
' the backup folder from the current user's registry, or falls back to a Backup folder under the
' data root. It lists the matching backup files and shows the creation time of the selected one. A
' restore copies that file over tpData.mdb after two confirmations. Only the Cancel path writes
' the chosen folder back to the registry, under the same subkey that tpGetBackupLocation reads.
Imports System
Imports System.Data.OleDb
Imports System.Collections.Generic
Imports System.IO
Imports System.Windows.Forms
Imports renlaTia.TPRegistryMod
Imports Microsoft.Win32

Public Class FrmCurrentRestore


    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click

        ' Saves the dialog's ending state so it will be sourced with the proper backup location next time.

        Dim BackupLocKey As RegistryKey
        Dim BackupLocSubKey As String = "Software\ZalvaRex Corporation\Time and Attendance IV\"

        ' CreateSubKey opens the key if it exists and creates it otherwise, so the save also works
        ' on a first run when nothing was stored yet.
        BackupLocKey = Registry.CurrentUser.CreateSubKey(BackupLocSubKey)

        BackupLocKey.SetValue("Backup Location", Me.lblBackupLoc.Text)
        BackupLocKey.Close()

        Me.DialogResult = DialogResult.Cancel


        Me.Close()

    End Sub

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click

        Me.fbdBackup.SelectedPath = Me.lblBackupLoc.Text

        ' The dialog result is ignored. A cancelled browse leaves SelectedPath at the seeded
        ' folder, so the label keeps its old value and the list is just refreshed.
        Me.fbdBackup.ShowDialog()

        Me.lblBackupLoc.Text = Me.fbdBackup.SelectedPath

        tpDisplayBackedUpFiles()

    End Sub

    ''' <summary>
    ''' Returns the stored folder if it is non-empty, otherwise the default under TPDataPath.Root,
    ''' which is created on demand so a later GetFiles call finds it.
    ''' </summary>
    Public Function tpGetBackupLocation() As String

        Try

            Dim BackupLocKey As RegistryKey, BackupLocSubKey As String = "Software\ZalvaRex Corporation\Time and Attendance IV\"

            ' If the subkey is absent, OpenSubKey returns Nothing and the GetValue call throws.
            ' The Catch block then supplies the same default as the empty-value branch.
            BackupLocKey = My.Computer.Registry.CurrentUser.OpenSubKey(BackupLocSubKey, True)

            ' The "" default turns a missing value into an empty string rather than Nothing, so
            ' the comparison below covers both cases.
            tpGetBackupLocation = CStr(BackupLocKey.GetValue("Backup Location", ""))
            BackupLocKey.Close()

            If tpGetBackupLocation <> "" Then


                Return tpGetBackupLocation


            Else

                ' This is the default backup location.
                tpGetBackupLocation = TPDataPath.Root & "Backup\"

                If Not Directory.Exists(tpGetBackupLocation) Then Directory.CreateDirectory(tpGetBackupLocation)
                Return tpGetBackupLocation
            End If

        Catch

            tpGetBackupLocation = TPDataPath.Root & "Backup\"

            ' Create the backup directory if it doesnt already exist
            If Not Directory.Exists(tpGetBackupLocation) Then Directory.CreateDirectory(tpGetBackupLocation)

            Return tpGetBackupLocation

        End Try

    End Function
    Private Sub DiaRestoreCurrent_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Retrieve the registry entries
        TPGetRegistryEntries()

        ' The label must be filled before the list is built, because tpDisplayBackedUpFiles reads
        ' the folder from it.
        Me.lblBackupLoc.Text = tpGetBackupLocation()

        ' Aquire a list of date stamped backup files

        tpDisplayBackedUpFiles()


    End Sub

    Public Function tpDisplayBackedUpFiles()
        Dim BackupFiles() As String
        Dim File As String, FileDate As String

        Me.lstBackups.Items.Clear()

        Try
            ' An exception for a missing or unreadable folder leaves the list empty.
            BackupFiles = Directory.GetFiles(Me.lblBackupLoc.Text, "Current*.BAK")

            ' With no matches the list stays empty and the date label keeps whatever text it had.
            If BackupFiles.Count > 0 Then
                Me.lstBackups.Visible = True


                For intLoop As Integer = 0 To BackupFiles.GetUpperBound(0)

                    ' Only bare file names are listed. Other handlers rebuild full paths by
                    ' combining each name with the label's folder.
                    File = Path.GetFileName(BackupFiles(intLoop))

                    Me.lstBackups.Items.Add(File)

                Next

                ' Select the first backup in the list box
                Me.lstBackups.SelectedIndex = 0

                ' Update the label with the selected backup's date 

                FileDate = Path.Combine(Me.lblBackupLoc.Text, Me.lstBackups.Text)

                Me.lblBackupDate.Text = System.IO.File.GetCreationTime(FileDate).ToLongDateString & "  -  " & System.IO.File.GetCreationTime(FileDate).ToShortTimeString

            End If

        Catch

        End Try

    End Function

    ''' <summary>
    ''' The date label is refreshed here, when the selection changes and when the list is filled.
    ''' </summary>
    Private Sub lstBackups_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstBackups.MouseDown

        ' The list's Text is the selected name, combined with the current folder label to get the
        ' full path.
        Dim FileName As String

        ' Get the file name of the selected index
        FileName = System.IO.Path.Combine(Me.lblBackupLoc.Text, Me.lstBackups.Text)

        ' diplay the file date
        Me.lblBackupDate.Text = System.IO.File.GetCreationTime(FileName).ToLongDateString & "  -  " & System.IO.File.GetCreationTime(FileName).ToShortTimeString

    End Sub

    Private Sub btnRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestore.Click

        Dim FileLoc As String, Answer As Integer, DBToBackup As String

        FileLoc = System.IO.Path.Combine(Me.lblBackupLoc.Text, Me.lstBackups.Text)

        ' The data root is checked first, so the two confirmations are never shown when there is
        ' nowhere to restore to.
        If System.IO.Directory.Exists(TPDataPath.Root) Then

            ' Attempt to find the backup file
            If Not System.IO.File.Exists(FileLoc) Then

                MsgBox("The selected backup does not exist!", vbExclamation)

                Exit Sub

            End If

            ' This is the live database path that the copy below overwrites.
            DBToBackup = System.IO.Path.Combine(TPDataPath.Root, "tpData.mdb")

            Answer = MsgBox("Are you sure you want to restore the ZalvaRex current transactions from this backup?" & ControlChars.NewLine & ControlChars.NewLine & FileLoc, MsgBoxStyle.Critical Or MsgBoxStyle.Question Or MsgBoxStyle.YesNo)

            If Answer = MsgBoxResult.Yes Then


                ' The second prompt quotes the date label, so it shows the creation time of
                ' whichever backup was last displayed.
                Answer = MsgBox("Are you sure?" & ControlChars.NewLine & ControlChars.NewLine & "Doing so will result in loss of data that was created since this backup was performed on: " & ControlChars.NewLine & ControlChars.NewLine & Me.lblBackupDate.Text, MsgBoxStyle.Critical Or MsgBoxStyle.Question Or MsgBoxStyle.YesNo)

                If Answer = MsgBoxResult.Yes Then

                    ' Perform the restore
                    Try
                        ' The overwrite flag lets the copy replace the existing database file.
                        ' Only an IOException is reported back to the user.
                        System.IO.File.Copy(FileLoc, DBToBackup, True)

                        MsgBox("The database has been restored successfully!", vbExclamation)
                    Catch ex As IOException
                        MsgBox("The database could not be restored:" & ControlChars.NewLine & ControlChars.NewLine & ex.Message, vbExclamation)
                    End Try

                End If

            End If

        Else

            MsgBox("The current ZalvaRex data directory:" & ControlChars.NewLine & ControlChars.NewLine & TPDataPath.Root & ControlChars.NewLine & ControlChars.NewLine & " does not exist!", vbExclamation)

            Exit Sub

        End If

    End Sub

    Private Sub lstBackups_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstBackups.SelectedIndexChanged

        ' The guard skips the index of -1 produced when the list is cleared. The mouse handler
        ' ignores its event arguments, so passing Nothing is harmless.
        If Me.lstBackups.SelectedIndex >= 0 Then lstBackups_MouseDown(sender, Nothing)

    End Sub
End Class
