' Lets the user back up, restore and delete per-period database files kept at
' TPDataPath.Root\Company\Period\tpData.mdb. On load the form reads the backup folder from the
' current user's registry value "Backup Location" and lists the .BAK files found there. It also
' fills the company box from the data root's subfolders and shows the selected company's periods.
' A backup copies the selected period's tpData.mdb to "Company + Period.BAK", and a restore splits
' that name on "+" to rebuild the target folder. The controls hold the shared state:
' lblBackupLoc.Text is the folder every backup-file operation uses, and lstBackups.Text and
' lstTimePeriods.Text name the selected items.
Imports System.IO

Public Class FrmPastBackup
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub FrmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TPGetRegistryEntries()
        ' The label must be filled before tpDisplayBackedUpFiles runs, because that method reads
        ' the backup folder from the label.
        lblBackupLoc.Text = tpGetBackupLocation()

        tpDisplayBackedUpFiles()

        Dim Dirs As String() = System.IO.Directory.GetDirectories(TPDataPath.Root)

        cboxCompanies.Items.Clear()
        If Dirs.GetUpperBound(0) >= 0 Then
            Dim strCompany As String
            For intRow As Integer = 0 To Dirs.GetUpperBound(0)

                strCompany = System.IO.Path.GetFileName(Dirs(intRow))
                ' Subfolders with these fixed names are skipped, and every other subfolder of the
                ' data root is taken as a company.
                If strCompany <> "Backup" And strCompany <> "Export" And strCompany <> "ExportDef" And strCompany <> "Extreme" And strCompany <> "Vetro" And strCompany <> "Temp" And strCompany <> "PC" Then
                    cboxCompanies.Items.Add(strCompany)
                End If
            Next
        End If
        ' A single blank item keeps SelectedIndex = 0 valid when no company folder exists;
        ' tpDisplayTimePeriods then does nothing for the blank name.
        If cboxCompanies.Items.Count = 0 Then
            cboxCompanies.Items.Add(" ")
        End If
        ' Changing the index from -1 raises cboxCompanies_SelectedIndexChanged, which already
        ' lists the periods; the next call lists them again, and the Clear at its start prevents
        ' duplicates.
        cboxCompanies.SelectedIndex = 0
        tpDisplayTimePeriods(cboxCompanies.Text)
    End Sub
    ''' <summary>
    ''' Lists the company folder's subfolders in reverse sorted order, so folders P1, P3 and P2 show
    ''' as P3, P2, P1. The company is appended straight to TPDataPath.Root, so Root must end with a
    ''' separator. A blank company leaves the list empty. If a company has no subfolders, a message
    ''' item is added and selected, and lstTimePeriods.Text then holds that message instead of a
    ''' period name.
    ''' </summary>
    Public Function tpDisplayTimePeriods(ByVal Company As String)

        lstTimePeriods.Items.Clear()
        If Company.Trim <> "" Then
            Dim Dirs As String() = System.IO.Directory.GetDirectories(TPDataPath.Root & Company)
            Dim strPayPeriod As String

            If Dirs.GetUpperBound(0) >= 0 Then

                Array.Sort(Dirs)
                Array.Reverse(Dirs)
                For intRow As Integer = 0 To Dirs.GetUpperBound(0)

                    strPayPeriod = System.IO.Path.GetFileName(Dirs(intRow))
                    lstTimePeriods.Items.Add(strPayPeriod)
                Next
            Else
                lstTimePeriods.Items.Add("There are no extracted Time Periods")
            End If
            lstTimePeriods.SelectedIndex = 0
        End If
    End Function

    ''' <summary>
    ''' Fills lstBackups with the .BAK file names in the backup folder in reverse sorted order,
    ''' selects the first one and shows its creation date and time in lblBackupDate.
    ''' </summary>
    Public Function tpDisplayBackedUpFiles()
        lstBackups.Items.Clear()
        Dim Files As String()
        Dim strFileName As String
        Dim strBackupDate As String

        ' Any failure, including a missing or inaccessible backup folder, is swallowed, leaving
        ' the list as filled so far and the date label unchanged.
        Try
            Files = Directory.GetFiles(lblBackupLoc.Text, "*.BAK")

            If Files.Count > 0 Then
                lstBackups.Visible = True
                Array.Sort(Files)
                Array.Reverse(Files)
                For intIndex As Integer = 0 To Files.GetUpperBound(0)
                    strFileName = System.IO.Path.GetFileName(Files(intIndex))
                    ' Names containing "Current" are left out of the list, but they still count
                    ' toward Files.Count above.
                    If strFileName.Contains("Current") = False Then
                        lstBackups.Items.Add(strFileName)
                    End If

                Next

                ' If every file was filtered out, this throws, and the Catch leaves the date label
                ' as it was.
                lstBackups.SelectedIndex = 0

                strBackupDate = Path.Combine(lblBackupLoc.Text, lstBackups.Text)
                lblBackupDate.Text = IO.File.GetCreationTime(strBackupDate).ToLongDateString & "  -  " & IO.File.GetCreationTime(strBackupDate).ToShortTimeString

            End If
        Catch
        End Try

    End Function


    ''' <summary>
    ''' Sorts the combo box into descending order by sorting a copy ascending and re-adding it from
    ''' the end, so items B, A, C become C, B, A. If the items cannot be compared, Sort throws
    ''' before Clear runs, and the box keeps its original items.
    ''' </summary>
    Public Sub cboxdescend(ByRef cbox As ComboBox)

        Dim alDescending As New ArrayList

        Try
            'to take the contents into ArrayList
            For index As Integer = 0 To cbox.Items.Count - 1
                alDescending.Add(cbox.Items(index))
            Next

            'sort them n then clear the combobox content
            alDescending.Sort()
            cbox.Items.Clear()

            'fill in the combobox with the arraylist sorted Descendingly
            For index As Integer = alDescending.Count - 1 To 0 Step -1
                cbox.Items.Add(alDescending(index))
            Next

        Catch
        End Try
    End Sub
    Public Function TPGetLogin() As Boolean

        Dim blnLoginEntry As Boolean

        Return blnLoginEntry

    End Function
    ''' <summary>
    ''' Requires the selected name to contain "+" and the part after it to be at least four
    ''' characters long. For example, "Co + P3.BAK" splits into "Co " and " P3.BAK". The company
    ''' becomes "Co", and the period is " P3.BAK" without its last four characters, trimmed to "P3".
    ''' The target is then Root\Co\P3\tpData.mdb.
    ''' </summary>
    Private Sub btnRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim strCombinedFilePath As String
        Dim strCompany As String
        Dim strPayPeriod As String
        Dim strNewPath As String
        Dim intResult As Integer

        Dim strTemp As String = lstBackups.Text
        Dim strSource As String
        Dim strFile As String
        Dim strSplitFilePeriod As String()
        Dim splitFilePeriod As Char() = New Char(0) {}
        splitFilePeriod(0) = CType("+", Char)

        strSplitFilePeriod = strTemp.Split(splitFilePeriod)
        strCompany = strSplitFilePeriod(0)
        strCompany = strCompany.Trim()
        strCombinedFilePath = TPDataPath.Root + strSplitFilePeriod(0)
        ' Trim works only on the ends of the string, which here removes the space left before the
        ' "+".
        strCombinedFilePath = strCombinedFilePath.Trim()


        If Directory.Exists(strCombinedFilePath) Then 'Does the Company exist?
            strPayPeriod = strSplitFilePeriod(1).Substring(0, strSplitFilePeriod(1).Length - 4)
            strNewPath = strCombinedFilePath + "\" + strPayPeriod.Trim()
            If Directory.Exists(strNewPath) Then 'Does the Pay Period exist?
                'Ask if it should be overwritten
                'yes, overwrite
                'no, cancel
                strTemp = strNewPath + "\tpData.mdb"
                ' The user is asked to confirm only when the period folder already holds
                ' tpData.mdb; an existing folder without that file is written to without a prompt.
                If File.Exists(strTemp) Then
                    intResult = MsgBox("The time period you attempting to restore already exists." & vbCrLf & vbCrLf & "Do want to replace the existing time period with the selected backup?" & vbCrLf & vbCrLf _
                            & "Selecting 'Yes' will permanently replace the existing time period and can not be reversed.", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
                    If intResult = MsgBoxResult.No Then
                        Exit Sub
                    End If
                End If
            Else
                Directory.CreateDirectory(strNewPath)
                strTemp = strNewPath + "\tpData.mdb"
            End If
        Else
            Directory.CreateDirectory(strCombinedFilePath)
            strPayPeriod = strSplitFilePeriod(1).Substring(0, strSplitFilePeriod(1).Length - 4)
            strNewPath = strCombinedFilePath + "\" + strPayPeriod.Trim()
            Directory.CreateDirectory(strNewPath)
            strTemp = strNewPath + "\tpData.mdb"
        End If

        'copy file

        strSource = Path.Combine(lblBackupLoc.Text, lstBackups.Text)
        strFile = strTemp
        ' The third argument allows an existing tpData.mdb to be overwritten, which the prompt
        ' above has already confirmed.
        File.Copy(strSource, strFile, True)
        MsgBox("The database has been restored successfully!", MsgBoxStyle.Exclamation)
        ' Refreshes the periods of the restored company, which may not be the company currently
        ' shown in the combo box.
        tpDisplayTimePeriods(strCompany)

    End Sub
    ''' <summary>
    ''' Returns "" both when the value is absent (the GetValue default) and when the key is missing,
    ''' because OpenSubKey then gives Nothing and the call on it throws into the Catch.
    ''' </summary>
    Public Function tpGetBackupLocation() As String
        Dim BackupLoc As String
        Try
            Dim key As Microsoft.Win32.RegistryKey
            Dim RegKey As String

            RegKey = "Software\ZalvaRex Corporation\Time and Attendance IV\"
            key = My.Computer.Registry.CurrentUser.OpenSubKey(RegKey, False)

            With key
                BackupLoc = .GetValue("Backup Location", "")
            End With
            key.Close()
        Catch
            BackupLoc = ""
        End Try
        Return BackupLoc
    End Function


    Private Sub cboxBackupFiles_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim strExtDate As String
        Dim ExtDate As Date

        strExtDate = strExtDate.Substring(9, 10)
        If IsDate(strExtDate) Then
            ExtDate = CDate(strExtDate)
            lblBackupDate.Text = ExtDate.ToLongDateString
        Else
            lblBackupDate.Text = "Backup Date Unknown"
        End If

    End Sub

    ''' <summary>
    ''' Lists tpAccess*.mdb files from the chosen folder rather than .BAK files, and hides the list
    ''' when the folder has none.
    ''' </summary>
    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        fbdBackupLocation.SelectedPath = lblBackupLoc.Text
        fbdBackupLocation.ShowDialog()
        lblBackupLoc.Text = fbdBackupLocation.SelectedPath

        Dim Files As String() = Directory.GetFiles(lblBackupLoc.Text, "tpAccess*.mdb")
        lstBackups.Items.Clear()
        If Files.Count > 0 Then
            lstBackups.Visible = True
            For intIndex As Integer = 0 To Files.GetUpperBound(0)
                Dim strFileName As String = System.IO.Path.GetFileName(Files(intIndex))
                lstBackups.Items.Add(strFileName)
            Next
            lstBackups.SelectedIndex = 0
        Else
            lstBackups.Visible = False
        End If
    End Sub

    Private Sub btnBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackup.Click

        If Directory.Exists(lblBackupLoc.Text) Then
            Dim strFileName As String
            ' The name joins the company and the period with " + ", which is the separator the
            ' restore code splits on.
            strFileName = cboxCompanies.Text + " + " + lstTimePeriods.Text + ".BAK"
            strFileName = Path.Combine(lblBackupLoc.Text, strFileName)
            ' An existing backup of the same company and period is never overwritten.
            If File.Exists(strFileName) = False Then
                ' The source is the selected period's database, Root\Company\Period\tpData.mdb, the
                ' file FrmPastRestore puts the backup back into.
                FileCopy(TPDataPath.Root & cboxCompanies.Text & "\" & lstTimePeriods.Text & "\tpData.mdb", strFileName)
                MsgBox("The database was backed up successfully!", MsgBoxStyle.Information)

                tpDisplayBackedUpFiles()
            Else
                MsgBox("There is already a backup of this data.", MsgBoxStyle.Information)
            End If
        Else
            MsgBox("Backup directory does not exist or is inaccessible.", MsgBoxStyle.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' After a Yes answer the selected backup file is deleted, and the list is rebuilt from the
    ''' folder.
    ''' </summary>
    Private Sub btnBackupDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If lstBackups.SelectedIndex >= 0 Then
            Dim strFileName As String
            Dim strFindFile As String
            strFindFile = Path.Combine(lblBackupLoc.Text, lstBackups.Text)
            If File.Exists(strFindFile) Then

                strFileName = MsgBox("Are you sure you want to Delete this backup?" & vbCrLf & vbCrLf & lstBackups.Text, MsgBoxStyle.Question + MsgBoxStyle.YesNo)

                If strFileName = vbYes Then


                    File.Delete(strFindFile)

                    tpDisplayBackedUpFiles()
                End If
            Else
                MsgBox("The file selected does not exist.", MsgBoxStyle.Information)
            End If
        End If

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If lstTimePeriods.SelectedIndex >= 0 Then
            Dim intResults As String

            Dim strFileName As String = TPDataPath.Root & cboxCompanies.Text & "\" & lstTimePeriods.Text

            If Directory.Exists(strFileName) Then

                intResults = MsgBox("Are you sure you want to delete this Time Period?" & vbCrLf & vbCrLf & strFileName & vbCrLf & vbCrLf & "Deleting this pay period will be permanent and can not be reversed.", MsgBoxStyle.Question + MsgBoxStyle.YesNo)

                If intResults = vbYes Then
                    ' The recursive flag removes the whole period folder, tpData.mdb and
                    ' everything else in it.
                    Directory.Delete(strFileName, True)
                    tpDisplayTimePeriods(cboxCompanies.Text)
                End If
            Else
                MsgBox("The Time Period selected does not exist.", MsgBoxStyle.Information)
            End If
        End If
    End Sub

    Private Sub cboxCompanies_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxCompanies.SelectedIndexChanged
        tpDisplayTimePeriods(cboxCompanies.Text)

    End Sub

    ''' <summary>
    ''' The dialog result is not checked, but on Cancel SelectedPath keeps the preset folder, so the
    ''' label stays the same. The chosen folder is written back to the registry, so
    ''' tpGetBackupLocation returns it next time.
    ''' </summary>
    Private Sub btnBrowse_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click

        Dim RegKey As String

        fbdBackupLocation.SelectedPath = lblBackupLoc.Text

        fbdBackupLocation.ShowDialog()
        lblBackupLoc.Text = fbdBackupLocation.SelectedPath

        tpDisplayBackedUpFiles()
        tpDisplayTimePeriods(cboxCompanies.Text)

        Dim key As Microsoft.Win32.RegistryKey

        RegKey = "Software\ZalvaRex Corporation\Time and Attendance IV\"
        ' The key must already exist, because OpenSubKey does not create it, and a missing key
        ' leaves key as Nothing.
        key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(RegKey, True)
        key.SetValue("Backup Location", lblBackupLoc.Text)
        key.Close()
    End Sub

    Private Sub lstBackups_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstBackups.MouseDown


        Dim strBackupDate As String
        ' With nothing selected, lstBackups.Text is empty, and the path is then just the backup
        ' folder.
        strBackupDate = Path.Combine(lblBackupLoc.Text, lstBackups.Text)
        lblBackupDate.Text = IO.File.GetCreationTime(strBackupDate).ToLongDateString & "  -  " & IO.File.GetCreationTime(strBackupDate).ToShortTimeString

    End Sub

    Private Sub lstBackups_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstBackups.SelectedIndexChanged
    End Sub
End Class
