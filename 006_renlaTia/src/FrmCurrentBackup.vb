' A dialog that copies the application's database file into a chosen backup folder and lists the
' backups already there. On load it reads the folder from the current user's registry entry or
' falls back to a Backup folder under the application root, then proposes a free file name and
' fills the list. The OK, browse and load paths all refresh the proposed name and the list from
' the folder label, which holds the state they share. Cancel writes that folder back to the
' registry, so the next load starts there.
Imports System.IO
Public Class FrmCurrentBackup

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If Directory.Exists(Me.lblDatapath.Text) Then
            Dim backupstring As String = Path.Combine(Me.lblDatapath.Text, Me.lblFileName.Text)
            ' The name in lblFileName was already checked as free, so this copy lands in a new
            ' file; afterwards a fresh name is generated so a second click does not reuse it.
            FileCopy(tpdatapath.database, backupstring)
            MsgBox("The database was backed up successfully!", MsgBoxStyle.Information)
            Me.lblFileName.Text = tpGetBackupName()
            tpDisplayBackedUpFiles()
        Else
            MsgBox("Backup directory does not exist or is inaccessible.", MsgBoxStyle.Exclamation)
        End If
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Dim key As Microsoft.Win32.RegistryKey
        Dim registrySubkey As String = "Software\ZalvaRex Corporation\Time and Attendance IV\"
        key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(registrySubkey, True)
        ' Only this button stores the folder; OK alone does not make a browsed folder the next
        ' default.
        key.SetValue("Backup Location", Me.lblDatapath.Text)
        key.Close()
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub DiaBackup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Called before the location is read.
        TPGetRegistryEntries()
        Dim bcpath As String = tpGetBackupLocation()
        Me.lblDatapath.Text = bcpath
        Me.lblFileName.Text = tpGetBackupName()
        tpDisplayBackedUpFiles()
    End Sub

    Function tpGetBackupName() As String
        Dim nextavailable As Integer = 0
        Dim backupfilename As String
        Dim nextavailablestring As String
        Dim nextfullpath As String, nextfilename As String

        ' Tries today's date with suffix 00, 01 and so on until a name is not taken: if (00) and
        ' (01) exist, the loop returns the (02) name. Only the file name is returned, not the
        ' folder.
        Do
            nextavailablestring = Format(nextavailable, "00")
            nextfilename = Format(Now, "yyyy-MM-dd")
            nextfilename = "Current " & nextfilename & " (" & nextavailablestring & ").BAK"
            backupfilename = Path.Combine(Me.lblDatapath.Text, nextfilename)
            nextavailable += 1
        Loop Until Not File.Exists(backupfilename)

        nextfullpath = nextfilename
        Return nextfullpath
    End Function

    Function tpDisplayBackedUpFiles()
        Me.lstBackups.Items.Clear()

        Dim myfiles As String()
        Dim fullfilename As String
        Try
            ' The pattern matches the names made by tpGetBackupName. The first entry is selected
            ' and its creation time shown; with no match the list stays empty and the date label
            ' keeps its old text. Errors are ignored.
            myfiles = System.IO.Directory.GetFiles(Me.lblDatapath.Text, "Current*.BAK")
            If myfiles.Count > 0 Then
                Me.lstBackups.Visible = True
                For i = 0 To myfiles.GetUpperBound(0)
                    fullfilename = Path.GetFileName(myfiles(i))
                    Me.lstBackups.Items.Add(fullfilename)
                Next
                Me.lstBackups.SelectedIndex = 0
                fullfilename = Path.Combine(Me.lblDatapath.Text, Me.lstBackups.Text)
                Me.lblBackupDate.Text = File.GetCreationTime(fullfilename).ToLongDateString & "  -  " & _
                File.GetCreationTime(fullfilename).ToShortTimeString
            End If
        Catch
        End Try
    End Function

    Function tpGetBackupLocation() As String
        Dim key As Microsoft.Win32.RegistryKey
        Dim registrySubkey As String
        Dim registryValue As String
        Try
            registrySubkey = "Software\ZalvaRex Corporation\Time and Attendance IV\"
            key = My.Computer.Registry.CurrentUser.OpenSubKey(registrySubkey, True)
            ' A missing subkey makes key Nothing, so this call throws and the Catch uses the same
            ' fallback folder as an empty value.
            registryValue = key.GetValue("Backup Location", "")
            key.Close()
            If registryValue <> "" Then
                Return registryValue
            End If

            registryValue = tpdatapath.root & "Backup\"
            If Not Directory.Exists(registryValue) Then
                Directory.CreateDirectory(registryValue)
            End If
            Return registryValue

        Catch
            registryValue = tpdatapath.root & "Backup\"
            If Not Directory.Exists(registryValue) Then
                Directory.CreateDirectory(registryValue)
            End If
            Return registryValue
        End Try
    End Function

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        ' Presetting the path means a cancelled browse leaves the label unchanged.
        Me.fbdBackup.SelectedPath = Me.lblDatapath.Text
        Me.fbdBackup.ShowDialog()
        Me.lblDatapath.Text = Me.fbdBackup.SelectedPath
        Me.lblFileName.Text = tpGetBackupName()
        tpDisplayBackedUpFiles()
    End Sub

    Private Sub lstBackups_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstBackups.MouseDown
        ' Shows the creation time of the listed file for the list's current text.
        Dim fullfilename = Path.Combine(Me.lblDatapath.Text, Me.lstBackups.Text)
        Me.lblBackupDate.Text = File.GetCreationTime(fullfilename).ToLongDateString & "  -  " & _
        File.GetCreationTime(fullfilename).ToShortTimeString
    End Sub
End Class
