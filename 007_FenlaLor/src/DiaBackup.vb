Imports System.IO

''' <summary>
''' Backs up the database into a chosen folder and stores that folder in the registry for the next
''' backup.
''' </summary>
Public Class DiaBackup

    ''' <summary>
    ''' Proposes the first unused file name in the backup folder. For example, if "(00)" and "(01)"
    ''' already exist for today, "(02)" is offered.
    ''' </summary>
    Private Sub DiaBackup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'get the backup location to be saved
        Dim BackupLocation As String = tpGetBackupLocation()

        'show the location on the txtBox
        lblDatapath.Text = BackupLocation

        'the auto filename
        Dim NewFileName As String
        ' Counting starts at 0, so the first candidate is "(00)". The "00" format pads to two
        ' digits, so 7 gives "07" and 100 gives "100".
        Dim x As Integer = 0
        Dim appendNumber As String
        Dim autoFilename As String

        'loop until the file with the running number is not exists
        Do
            'to format the running number as xx
            appendNumber = Format(x, "00")

            'to set the backup format of yyyy-mm-dd
            autoFilename = Format(Now, "yyyy-MM-dd")

            'set the auto filename
            autoFilename = "Current " & autoFilename & " (" & appendNumber & ")" & ".BAK"

            'to set the full path of the file to be backuped
            NewFileName = Path.Combine(lblDatapath.Text, autoFilename)

            'add one for the next loop
            x += 1

        Loop Until File.Exists(NewFileName) = False

        'set the auto filename in a textbox
        lblFileName.Text = autoFilename

    End Sub

    'to handle the backup location
    Function tpGetBackupLocation() As String

        'to get the backup folder location
        Try

            Dim bkLocation As String
            Dim bkLocationKey As String = "Software\ZalvaRex Corporation\Time and Attendance IV\"
            Dim Key As Microsoft.Win32.RegistryKey

            ' If the key is missing, OpenSubKey returns Nothing and GetValue throws, so the Catch
            ' block uses the same default folder.
            Key = My.Computer.Registry.CurrentUser.OpenSubKey(bkLocationKey, True)
            ' An absent value comes back as "", which selects the default folder.
            bkLocation = Key.GetValue("Backup Location", "")
            Key.Close()

            'if the registry value is empty, set the location to tpDataPath\Backup\
            If bkLocation <> "" Then

                tpGetBackupLocation = bkLocation

            Else
                ' Root is joined by plain concatenation, so it must end with a path separator.
                bkLocation = TPRegistryMod.TPDataPath.Root & "Backup\"

                ' The folder is created here so the OK check for an existing directory passes on
                ' first use.
                If System.IO.Directory.Exists(bkLocation) = False Then
                    System.IO.Directory.CreateDirectory(bkLocation)
                End If

                tpGetBackupLocation = bkLocation

            End If

        Catch

            'in error, set the backup location to the tpDataPath\Backup\
            Dim bkLocation As String = TPRegistryMod.TPDataPath.Root & "Backup\"

            If System.IO.Directory.Exists(bkLocation) = False Then
                System.IO.Directory.CreateDirectory(bkLocation)
            End If

            tpGetBackupLocation = bkLocation

        End Try

    End Function

    'access the file dialog 
    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click

        fbdBackup.SelectedPath = lblDatapath.Text
        ' The result is not checked; on cancel, SelectedPath keeps the folder set above.
        fbdBackup.ShowDialog()

        ' The numbering depends on which files exist in the chosen folder, so the name is rebuilt
        ' for it.
        lblDatapath.Text = fbdBackup.SelectedPath

        'the auto filename
        Dim NewFileName As String
        Dim x As Integer = 0
        Dim appendNumber As String
        Dim autoFilename As String

        'loop until the file with the running number is not exists
        Do
            'to format the running number as xx
            appendNumber = Format(x, "00")

            'to set the backup format of yyyy-mm-dd
            autoFilename = Format(Now, "yyyy-MM-dd")

            'set the auto filename
            autoFilename = "Current " & autoFilename & " (" & appendNumber & ")" & ".BAK"

            'to set the full path of the file to be backuped
            NewFileName = Path.Combine(lblDatapath.Text, autoFilename)

            'add one for the next loop
            x += 1

        Loop Until File.Exists(NewFileName) = False

        'set the auto filename in a textbox
        lblFileName.Text = autoFilename

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        'to check if the path exists
        If System.IO.Directory.Exists(lblDatapath.Text) = True Then

            'to backup and save the file in the given location
            Dim newFileName As String
            ' The file name box can be edited, so the user's text is used as typed.
            newFileName = Path.Combine(lblDatapath.Text, lblFileName.Text)

            FileCopy(TPDataPath.Database, newFileName)

            'MSGBOX to tell user that it has been backup successfully
            MsgBox(MLString.ml_string(1068, "The database was backed up successfully!"), MsgBoxStyle.Information)

            'register the new backup location
            Dim bkLocationKey As String = "Software\ZalvaRex Corporation\Time and Attendance IV\"
            Dim Key As Microsoft.Win32.RegistryKey

            ' OpenSubKey does not create the key, so it must already exist here.
            Key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(bkLocationKey, True)
            Key.SetValue("Backup Location", lblDatapath.Text)
            Key.Close()

            Me.Close()

        Else
            MsgBox(MLString.ml_string(1069, "Backup directory does not exist or is inaccessible."), MsgBoxStyle.Exclamation)
            Exit Sub

        End If

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
