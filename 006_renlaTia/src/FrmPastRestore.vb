Imports System.IO
Imports System.Windows.Forms
Imports Microsoft.Win32

Public Class FrmPastRestore

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnRestore_Click(sender As System.Object, e As System.EventArgs) Handles btnRestore.Click


        Dim choice As Integer
        Dim astrBackupName As String()
        Dim astrBackupDirectory As String
        Dim tpPeriod As String
        Dim tpPeriodFolder As String
        Dim astrFileToDeleteFor As String

        ' With nothing selected the click does nothing.
        If lstBackups.SelectedIndex < 0 Then : Exit Sub : End If

        'Set a temp variable to obtain the backup file name.
        astrBackupDirectory = Me.lstBackups.Text
        'Split tpFull_Path into an array using the plus sign as a delimiter
        astrBackupName = astrBackupDirectory.Split("+"c)

        '1. Restore all paths/file names back to their original name/location.
        'astrFileToDeleteFor has the path that we will create after stripping out.
        'the file name stored in tpFull_Path. therefore, it will be the old time 
        'period description.  we will also add the DBolder path to this variable
        'as we are only extracting the time period folder as stored in tpFull_Path.
        'we do not need the database.

        astrFileToDeleteFor = astrBackupName(0)
        ' The list entry must contain a "+", or astrBackupName(1) below is out of range. The part
        ' before it is the period root, the part after it the period file name.
        astrFileToDeleteFor = astrFileToDeleteFor.Trim
        'this is the old path
        tpPeriod = TPRegistryMod.TPDataPath.Root & astrBackupName(0)
        ' Joined by plain concatenation, so any separator between Root and the name must already
        ' be part of one of them.
        tpPeriod = tpPeriod.Trim

        'NOTE: not currently managing backup if the time period folder of the same name
        'does NOT exist.  therefore, one of the time periods was deleted either deliberately
        'or mistakely after the extraction process. so, we can ignore and create the deleted time
        'period f root level time folder.


        'Before we can create the new paths, we need to check on the root time period
        'folder.  Does the root time period folder exist. this is NOT where we actually
        'extract the backup too.  this creates that root folder first before we create
        'the new folder from what was extracted.

        'No.  we need to create this root time period folder as the time period
        'was deleted!

        If Directory.Exists(tpPeriod) Then
            'yes, path exists. 
            'we now need to check on the time period folder (same name as when it was extracted.
            'remember, the backup file no longer exists. so, we need to check if the time period
            'folder has been recreated whether it existed before or not.

            'extract the period descript from the backup file
            tpPeriodFolder = astrBackupName(1).Substring(0, astrBackupName(1).Length - 4)
            ' Drops the last four characters, the ".BAK" extension. For example, "Periods+Week
            ' 12.BAK" gives folder "Week 12" under Root & "Periods".
            tpPeriodFolder = tpPeriod & "\" & tpPeriodFolder.Trim

            'now with path, does this time folder exist?
            If Directory.Exists(tpPeriodFolder) Then
                'yes
                'check to see if there is an mdb file.
                astrBackupDirectory = tpPeriodFolder & "\tpData.mdb"

                ' The user is asked only when a tpData.mdb is already in place. Answering No
                ' leaves the folder untouched and copies nothing.
                If File.Exists(astrBackupDirectory) = True Then
                    'yes
                    choice = MsgBox( _
                    "The time period you attempting to restore already exists!" & vbNewLine & vbNewLine & _
                    "Do you want to replace the existing time period with the selected backup?" & vbNewLine & vbNewLine & _
                    "Selecting 'Yes' will permanently replace the existing time period.   This process can not be reversed.", _
                    MsgBoxStyle.Question Or MsgBoxStyle.YesNo)


                    If choice = MsgBoxResult.No Then : Exit Sub : End If
                End If
            Else
                'no
                Directory.CreateDirectory(tpPeriodFolder)
                'set the variable to the latest created directory
                astrBackupDirectory = tpPeriodFolder & "\tpData.mdb"
            End If
        Else
            'no 
            'we just create the directory and only the directory as we do not know how many folders may have been roam in the time period 
            'we are extracting (this would need to recreate them all if we were to do that!)
            Directory.CreateDirectory(tpPeriod)
            ' The period root did not exist, so both folder levels are created before the copy.
            tpPeriodFolder = astrBackupName(1).Substring(0, astrBackupName(1).Length - 4)
            tpPeriodFolder = tpPeriod & "\" & tpPeriodFolder.Trim
            Directory.CreateDirectory(tpPeriodFolder)
            'set the variable to the latest created directory
            astrBackupDirectory = tpPeriodFolder & "\tpData.mdb"
        End If


        '2. Once we set the path, we replace/restore the database file back to its original location.  
        'if the file exists, then we replace the file.

        'This creates the combined path string
        astrFileToDeleteFor = Path.Combine(Me.lblBackupLoc.Text, Me.lstBackups.Text)


        ' The backup is read from the shown backup location. Overwrite is on, so a confirmed
        ' existing tpData.mdb is replaced.
        File.Copy(astrFileToDeleteFor, astrBackupDirectory, True)

        MsgBox("The database has been restored successfully!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)

    End Sub

    Private Sub FrmRestorePast_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Registry entries must be loaded before the backup location is read from them.
        Call TPRegistryMod.TPGetRegistryEntries()
        lblBackupLoc.Text = TPRegistryMod.tpGetBackupLocation()
        tpDisplayBackedUpFiles()
    End Sub
    Public Function tpDisplayBackedUpFiles()

        lstBackups.Items.Clear()   'resets the list

        Dim files As String()
        Dim fileName As String
        Dim backuplocation As String

        Try
            ' A missing or unreadable backup folder leaves the list empty.
            files = IO.Directory.GetFiles(lblBackupLoc.Text, "*.BAK")  'was .SET

            ' With no .BAK files the list stays empty and the date label keeps its previous text.
            If files.Count > 0 Then
                lstBackups.Visible = True
                System.Array.Sort(files)
                ' Listed in reverse name order. Files whose names contain "Current" are never
                ' offered for restore.
                System.Array.Reverse(files)
                For Each backupFile As String In files
                    fileName = Path.GetFileName(backupFile)
                    If Not fileName.Contains("Current") Then
                        Me.lstBackups.Items.Add(fileName)
                    End If
                Next

                Me.lstBackups.SelectedIndex = 0


                backuplocation = Path.Combine(lblBackupLoc.Text, lstBackups.Text)
                ' The shown date is the file's creation time, not anything taken from its name.
                Me.lblBackupDate.Text = System.IO.File.GetCreationTime(backuplocation).ToLongDateString & _
                                        "  -  " & File.GetCreationTime(backuplocation).ToShortTimeString
            End If
        Catch
        End Try


    End Function

    Private Sub btnBackupDelete_Click(sender As System.Object, e As System.EventArgs)

        Dim selectedBackup As String
        Dim answer As String
        If lstBackups.SelectedIndex < 0 Then : Exit Sub : End If

        selectedBackup = Path.Combine(lblBackupLoc.Text, lstBackups.Text)
        If File.Exists(selectedBackup) Then
            answer = MsgBox("Are you sure you want to Delete this backup?" & vbNewLine & vbNewLine & lstBackups.Text, MsgBoxStyle.Question Or MsgBoxStyle.YesNo)
            ' After deletion the list is rebuilt, so the first remaining backup becomes selected.
            If answer = vbYes Then
                File.Delete(selectedBackup)
                tpDisplayBackedUpFiles()
            End If
        Else
            MsgBox("The file selected does not exist.", MsgBoxStyle.Information)
        End If

    End Sub

    Private Sub lstBackups_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lstBackups.MouseDown
        Dim backuploc As String

        backuploc = Path.Combine(lblBackupLoc.Text, lstBackups.Text)
        Me.lblBackupDate.Text = System.IO.File.GetCreationTime(backuploc).ToLongDateString & _
                                "  -  " & File.GetCreationTime(backuploc).ToShortTimeString

    End Sub

    Private Sub lstBackups_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles lstBackups.SelectedIndexChanged


    End Sub

    Private Sub btnBrowse_Click(sender As System.Object, e As System.EventArgs) Handles btnBrowse.Click
        Dim key As RegistryKey
        Dim keypath As String
        ' Presetting the current folder means cancelling the dialog leaves the location unchanged.
        fbdBackupLocation.SelectedPath = lblBackupLoc.Text
        fbdBackupLocation.ShowDialog()

        lblBackupLoc.Text = fbdBackupLocation.SelectedPath
        tpDisplayBackedUpFiles()

        'Open HKCU\Software folder
        keypath = "Software\ZalvaRex Corporation\Time and Attendance IV\"
        ' The key must already exist. OpenSubKey does not create it and returns Nothing when it is
        ' absent. Opening it writable lets the chosen folder be saved for the next session.
        key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(keypath, True)

        key.SetValue("Backup Location", lblBackupLoc.Text)
        key.Close()
    End Sub
End Class
