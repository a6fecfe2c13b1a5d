Public Class DiaExtract
    Private dateStart As DateTime
    Private dateEnd As DateTime
    

    Private Sub btnOK_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) Handles btnOK.Click

        Dim strDateStart As String = Me.lblDateStart.Text
        Dim strTimeStart As String = " "
        ' Each bound is rebuilt from the date label text plus the picker's time of day and
        ' converted with the current culture's date format. For example, a label of "7/12" style
        ' short date plus " " plus "08:30:00" becomes 08:30 on that day. These locals shadow the
        ' fields; the fields set by the calendar buttons are not read here.
        Dim dateStart As DateTime = strDateStart & strTimeStart & dtpTimeStart.Value.TimeOfDay.ToString
        Dim strDateEnd As String = Me.lblDateEnd.Text
        Dim strTimeEnd As String = " "
        Dim dateEnd As DateTime = strDateEnd & strTimeEnd & dtpTimeEnd.Value.TimeOfDay.ToString
        ' ensure that dateStart is earlier than dateEnd
        If dateStart >= dateEnd Then
            MessageBox.Show(ml_string(1077, "The start date must be before the end date."), ml_string(1078, "Abort"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Me.DialogResult = DialogResult.None
            Exit Sub
        End If
        Me.DialogResult = DialogResult.OK

        'Warn the user if there are no trans within the date range and to confirm
        'that the other time data to be extracted is what the user would like to 
        'work with.

        Dim response As Integer
        ' A count of zero is not fatal. The user may still close a period with no punches, and
        ' only a No answer cancels.
        If taExtTransactions.GetCountTransByDate(dateStart, dateEnd) = 0 Then
            response = MsgBox(ml_string(1079, "There are no transactions within this date range.") & vbNewLine & vbNewLine & _
                              ml_string(1080, "Do you want to continue extracting?"), MsgBoxStyle.Question + MsgBoxStyle.YesNo)
            If response = MsgBoxResult.No Then
                DialogResult = System.Windows.Forms.DialogResult.Cancel
                Me.Close()
                Exit Sub
            End If
        End If

        'Give the user a chance to backup their database before extracting.
        response = MsgBox(ml_string(1081, "Do you want to backup your current transactions before extracting the data?"), MsgBoxStyle.Question + MsgBoxStyle.YesNo)
        If response = MsgBoxResult.Yes Then
            Dim BackupDirectory As String = tpGetBackupLocation()
            Dim i As Integer = 0
            Dim iTimes As String
            Dim BackupFile As String
            Dim BackupFileName As String
            Dim BackupPath As String
            ' Picks the first free numbered name for today, counting up from (00). If (00) and
            ' (01) already exist, (02) is used. The number is two digits up to 99 and widens after
            ' that.
            Do
                iTimes = Format(i, "00")
                BackupFileName = Format(Now(), "yyyy-MM-dd")
                BackupFileName = "Current " & BackupFileName & " (" & iTimes & ")" & ".BAK"

                BackupPath = System.IO.Path.Combine(BackupDirectory, BackupFileName)

                ' The counter is bumped after the path is built, so when the loop ends BackupPath
                ' and BackupFileName hold the free name, not the next one.
                i = i + 1
            Loop While System.IO.File.Exists(BackupPath) = True

            BackupFile = BackupFileName


            Try
                If Not System.IO.Directory.Exists(BackupDirectory) Then
                    System.IO.Directory.CreateDirectory(BackupDirectory)
                End If
                BackupPath = System.IO.Path.Combine(BackupDirectory, BackupFile)
                FileSystem.FileCopy(TPDataPath.Database, BackupPath)
                MsgBox(ml_string(1068, "The database was backed up successfully!"), MsgBoxStyle.Information)

                'Save backup location in the registry

                Dim regKeyString As String = "Software\ZalvaRex Corporation\Time and Attendance IV\"
                Dim regKey As Microsoft.Win32.RegistryKey
                ' CreateSubKey opens the key for writing, or creates it when it does not exist yet,
                ' so SetValue below has a key to write to.
                regKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(regKeyString)

                regKey.SetValue("Backup Location", BackupDirectory)


            Catch
                MsgBox(ml_string(1082, "Error backing up the ZalvaRex database to the location: ") & vbNewLine & vbNewLine & BackupDirectory & vbNewLine & vbNewLine & _
                       ml_string(1083, "Check the backup location and try again."), MsgBoxStyle.Exclamation)
                'Allow the user to extract even though a backup in the backup path failed.
                response = MsgBox(ml_string(1084, "Do you want to continue with extracting the time data?"), MsgBoxStyle.Question + MsgBoxStyle.YesNo)
                If response = MsgBoxResult.No Then
                    DialogResult = System.Windows.Forms.DialogResult.Cancel
                    Me.Close()
                    Exit Sub
                End If
            End Try
        End If
        '****************************************************************************************************************
        '                           CREATE THE PAY PERIOD DIRECTORY IF IT DOES NOT EXIST  
        '****************************************************************************************************************

        ExtDir = System.IO.Path.Combine(TPDataPath.Root, cboxCompany.Text.Trim)
        '*****************************************************************************
        ' the following line is put in for version conversion purpose only.
        '*****************************************************************************
        If Not System.IO.Directory.Exists(ExtDir) Then System.IO.Directory.CreateDirectory(ExtDir)
        ' The period folder sits under the data root and the trimmed company name, as "yyyy-MM-dd
        ' to yyyy-MM-dd". One extract is allowed per company and date range.
        ExtDir = System.IO.Path.Combine(ExtDir, Format(dateStart, "yyyy-MM-dd") & " to " & Format(dateEnd, "yyyy-MM-dd"))

        If Not System.IO.Directory.Exists(ExtDir) Then
            System.IO.Directory.CreateDirectory(ExtDir)
        Else
            ' Nothing has been copied or deleted yet at this point, so aborting here leaves the
            ' live data untouched.
            DialogResult = System.Windows.Forms.DialogResult.Abort

            MsgBox(ml_string(1085, "Directory already exists."), MsgBoxStyle.Information)
            Exit Sub
        End If

        PanelProgress.Visible = True
        lblpBar.Text = ml_string(1086, "Transferring Setup Data...")
        Cursor.Current = Cursors.WaitCursor
        '****************************************************************************************************************
        '                                   CREATE THE EXTRACT DATABASE
        '****************************************************************************************************************

        ExtDatabase = System.IO.Path.Combine(ExtDir, "tpData.mdb")
        ' The empty template database shipped beside the executable is the starting point.
        ' File.Copy throws if the target exists, which the fresh folder above rules out.
        System.IO.File.Copy(System.IO.Path.Combine(My.Application.Info.DirectoryPath, "Database\tpData.mdb"), ExtDatabase)
        
        ' From here on, every Ext adapter must be pointed at this string before it fills or
        ' updates. Otherwise it would write to the live database.
        Dim tpExtConnectionString As String = TPChangeDatabaseDataSource(My.Settings.Item("ZalvaRexConnectionString"), ExtDatabase)
        tpUpdateExtDatabaseDesign2(tpExtConnectionString)
        
        '****************************************************************************************************************
        '                                   COPY SETUP DATA FOR ZALVAREX 3.9
        '****************************************************************************************************************
        'First delete all users from the extract database.

        Dim taOrigAccessUsers As New DSOriginalTableAdapters.tblAccessUsersTableAdapter
        Dim taExtAccessUsers As New DSExtractTableAdapters.tblAccessUsersTableAdapter

        taOrigAccessUsers.Connection.ConnectionString = My.Settings.ZalvaRexConnectionString
        taOrigAccessUsers.Fill(dsOriginal.tblAccessUsers)
        taExtAccessUsers.Connection.ConnectionString = tpExtConnectionString
        taExtAccessUsers.Fill(dsExtract.tblAccessUsers)
        ' Delete on filled, unchanged rows only marks them Deleted and keeps them in the
        ' collection. That is why indexing forward by i stays valid. The rows are removed when
        ' Update runs.
        Dim dtAUExtract As DataTable = dsExtract.tblAccessUsers
        If dtAUExtract.Rows.Count > 0 Then
            For i As Integer = 0 To dtAUExtract.Rows.Count - 1
                dtAUExtract.Rows(i).Delete()
            Next
        End If
        lblpBar.Text = "Transferring User Logins.."
        ' ExtractRows adds every source row as a new row, so the following Update inserts them all
        ' into the extract database.
        ExtractRows(dsOriginal.tblAccessUsers, dsExtract.tblAccessUsers)
        taExtAccessUsers.Update(dsExtract)
        

        Dim taOrigAuShift As New DSOriginalTableAdapters.tblAccessRightsShiftTableAdapter
        Dim taExtAuShift As New DSExtractTableAdapters.tblAccessRightsShiftTableAdapter
        taOrigAuShift.Connection.ConnectionString = My.Settings.ZalvaRexConnectionString
        taOrigAuShift.Fill(dsOriginal.tblAccessRightsShift)
        taExtAuShift.Connection.ConnectionString = tpExtConnectionString
        taExtAuShift.Fill(dsExtract.tblAccessRightsShift)
        lblpBar.Text = "Transferring User Shift Rights.."
        ExtractRows(dsOriginal.tblAccessRightsShift, dsExtract.tblAccessRightsShift)
        taExtAuShift.Update(dsExtract)

        Dim taOrigAuLocation As New DSOriginalTableAdapters.tblAccessRightsLocationTableAdapter
        Dim taExtAuLocation As New DSExtractTableAdapters.tblAccessRightsLocationTableAdapter
        taOrigAuLocation.Connection.ConnectionString = My.Settings.ZalvaRexConnectionString
        taOrigAuLocation.Fill(dsOriginal.tblAccessRightsLocation)
        taExtAuLocation.Connection.ConnectionString = tpExtConnectionString
        taExtAuLocation.Fill(dsExtract.tblAccessRightsLocation)
        lblpBar.Text = "Transferring User Location Rights.."
        ExtractRows(dsOriginal.tblAccessRightsLocation, dsExtract.tblAccessRightsLocation)
        taExtAuLocation.Update(dsExtract)

        Dim taOrigAuDepartment As New DSOriginalTableAdapters.tblAccessRightsDepartmentTableAdapter
        Dim taExtAuDepartment As New DSExtractTableAdapters.tblAccessRightsDepartmentTableAdapter
        taOrigAuDepartment.Connection.ConnectionString = My.Settings.ZalvaRexConnectionString
        taOrigAuDepartment.Fill(dsOriginal.tblAccessRightsDepartment)
        taExtAuDepartment.Connection.ConnectionString = tpExtConnectionString
        taExtAuDepartment.Fill(dsExtract.tblAccessRightsDepartment)
        lblpBar.Text = "Transferring User Department Rights.."
        ExtractRows(dsOriginal.tblAccessRightsDepartment, dsExtract.tblAccessRightsDepartment)
        taExtAuDepartment.Update(dsExtract)

        Dim taOrigAuCompany As New DSOriginalTableAdapters.tblAccessRightsCompanyTableAdapter
        Dim taExtAuCompany As New DSExtractTableAdapters.tblAccessRightsCompanyTableAdapter
        taOrigAuCompany.Connection.ConnectionString = My.Settings.ZalvaRexConnectionString
        taOrigAuCompany.Fill(dsOriginal.tblAccessRightsCompany)
        taExtAuCompany.Connection.ConnectionString = tpExtConnectionString
        taExtAuCompany.Fill(dsExtract.tblAccessRightsCompany)
        lblpBar.Text = "Transferring User Company Rights.."
        ExtractRows(dsOriginal.tblAccessRightsCompany, dsExtract.tblAccessRightsCompany)
        taExtAuCompany.Update(dsExtract)


        'Continue with setup data.
        Dim dblCompany As Double = bsCompany.Current.row.Item("IdxCompany")

        ' Get the company name record from the original data set.
        taOrigCompany.Connection.ConnectionString = My.Settings.ZalvaRexConnectionString
        taOrigCompany.FillByIdx(dsOriginal.tblCompany, dblCompany)

        ' Get the company name record from the extract data set.
        taExtCompany.Connection.ConnectionString = tpExtConnectionString
        taExtCompany.Fill(dsExtract.tblCompany)
        lblpBar.Text = ml_string(1087, "Transferring Company Setup...")
        ExtractRows(dsOriginal.tblCompany, dsExtract.tblCompany)
        taExtCompany.Update(dsExtract)

        'Department Extraction
        taOrigDept.Connection.ConnectionString = My.Settings.ZalvaRexConnectionString
        ' Departments, holidays, locations, overtime, pay types, persons, shifts and totals are
        ' filled without a company filter, so every company's rows are copied.
        taOrigDept.Fill(dsOriginal.tblDepartment)
        taExtDept.Connection.ConnectionString = tpExtConnectionString
        taExtDept.Fill(dsExtract.tblDepartment)
        lblpBar.Text = ml_string(1088, "Transferring Department Setup...")
        ExtractRows(dsOriginal.tblDepartment, dsExtract.tblDepartment)
        taExtDept.Update(dsExtract)

        'Holidays Extraction
        taOrigHolidays.Connection.ConnectionString = My.Settings.ZalvaRexConnectionString
        taOrigHolidays.Fill(dsOriginal.tblHolidays)
        taExtHolidays.Connection.ConnectionString = tpExtConnectionString
        taExtHolidays.Fill(dsExtract.tblHolidays)
        lblpBar.Text = ml_string(1089, "Transferring Holiday Setup...")
        ExtractRows(dsOriginal.tblHolidays, dsExtract.tblHolidays)
        taExtHolidays.Update(dsExtract)

        'Location Extraction
        taOrigLocation.Connection.ConnectionString = My.Settings.ZalvaRexConnectionString
        taOrigLocation.Fill(dsOriginal.tblLocation)
        taExtLocation.Connection.ConnectionString = tpExtConnectionString
        taExtLocation.Fill(dsExtract.tblLocation)
        lblpBar.Text = ml_string(1090, "Transferring Location Setup...")
        ExtractRows(dsOriginal.tblLocation, dsExtract.tblLocation)
        taExtLocation.Update(dsExtract)

        'Overtime Extraction
        taOrigOvertime.Connection.ConnectionString = My.Settings.ZalvaRexConnectionString
        taOrigOvertime.Fill(dsOriginal.tblOvertime)
        taExtOvertime.Connection.ConnectionString = tpExtConnectionString
        taExtOvertime.Fill(dsExtract.tblOvertime)
        lblpBar.Text = ml_string(1091, "Transferring Overtime Setup...")
        ExtractRows(dsOriginal.tblOvertime, dsExtract.tblOvertime)
        taExtOvertime.Update(dsExtract)

        'PayType Extraction
        taOrigPayType.Connection.ConnectionString = My.Settings.ZalvaRexConnectionString
        taOrigPayType.Fill(dsOriginal.tblPayType)
        taExtPayType.Connection.ConnectionString = tpExtConnectionString
        taExtPayType.Fill(dsExtract.tblPayType)
        lblpBar.Text = ml_string(1092, "Transferring Paytype Setup...")
        ExtractRows(dsOriginal.tblPayType, dsExtract.tblPayType)
        taExtPayType.Update(dsExtract)

        'Person Extraction
        taOrigPerson.Connection.ConnectionString = My.Settings.ZalvaRexConnectionString
        taOrigPerson.Fill(dsOriginal.tblPerson)
        taExtPerson.Connection.ConnectionString = tpExtConnectionString
        taExtPerson.Fill(dsExtract.tblPerson)
        ExtractRows(dsOriginal.tblPerson, dsExtract.tblPerson)
        taExtPerson.Update(dsExtract)

        'Shift Extraction
        taOrigShift.Connection.ConnectionString = My.Settings.ZalvaRexConnectionString
        taOrigShift.Fill(dsOriginal.tblShift)
        taExtShift.Connection.ConnectionString = tpExtConnectionString
        taExtShift.Fill(dsExtract.tblShift)
        lblpBar.Text = ml_string(1093, "Transferring Shift Setup...")
        ExtractRows(dsOriginal.tblShift, dsExtract.tblShift)
        taExtShift.Update(dsExtract)

        'Profile Extraction
        taOrigProfile.Connection.ConnectionString = My.Settings.ZalvaRexConnectionString
        ' Only profiles of the selected company are copied here. Profiles of other companies that
        ' are referenced by extracted punches are added later by CheckProfileArray.
        taOrigProfile.FillByPtrCompany(dsOriginal.tblProfile, dblCompany)
        taExtProfile.Connection.ConnectionString = tpExtConnectionString
        taExtProfile.Fill(dsExtract.tblProfile)
        lblpBar.Text = ml_string(1094, "Transferring Profile Setup...")
        ExtractRows(dsOriginal.tblProfile, dsExtract.tblProfile)
        taExtProfile.Update(dsExtract)

        ' Totals Extraction
        taOrigTotals.Connection.ConnectionString = My.Settings.ZalvaRexConnectionString
        taOrigTotals.Fill(dsOriginal.tblTotals)
        taExtTotals.Connection.ConnectionString = tpExtConnectionString
        taExtTotals.Fill(dsExtract.tblTotals)
        ExtractRows(dsOriginal.tblTotals, dsExtract.tblTotals)
        taExtTotals.Update(dsExtract)

        ' System Extraction
        taOrigSystem.Connection.ConnectionString = My.Settings.ZalvaRexConnectionString
        taOrigSystem.Fill(dsOriginal.tblSystem)
        taExtSystem.Connection.ConnectionString = tpExtConnectionString
        taExtSystem.Fill(dsExtract.tblSystem)
        'Delete the system tables first record if there is one otherwise and empty system tables will
        'need to be created.
        Dim dtExtSystem As DataTable = dsExtract.tblSystem
        ' The template carries a system row. Only row 0 is removed, so that the copied live row
        ' takes its place rather than sitting beside it.
        If taExtSystem.GetRowCount > 0 Then
            dtExtSystem.Rows(0).Delete()
            taExtSystem.Update(dtExtSystem)
        End If
        lblpBar.Text = ml_string(1095, "Transferring System Setup...")
        ExtractRows(dsOriginal.tblSystem, dsExtract.tblSystem)
        taExtSystem.Update(dsExtract)


        '****************************************************************************************************************
        '                       GET TRANSACTION DATA FROM ORIGINAL DB NOT BY DISK BUT BY DATABASE
        '****************************************************************************************************************
        ' dateStart   = beginning of pay period
        ' SDateStart  = beginning of the payroll period without buffer
        ' StartDate   = dateStart + outbuffer
        ' EndDate     = dateEnd - InBuffer
        ' dateEnd = end of pay period

        Dim StartDate As DateTime = DateAdd(DateInterval.Minute, tpSysInfo.OutBuffer, dateStart)
        Dim EndDate As DateTime = DateAdd(DateInterval.Minute, -tpSysInfo.InBuffer, dateEnd)

        taOrigTransactions.Connection.ConnectionString = My.Settings.ZalvaRexConnectionString
        taOrigTransactions.FillByCompanyAndDate(dsOriginal.tblTransactions, _
                                                StartDate, EndDate, dblCompany)

        ' The fills below must append to the rows already loaded. If this were left True, each
        ' fill would discard the previous one. It stays False for this adapter from here on.
        taOrigTransactions.ClearBeforeFill = False

        'First up is to get the first set of ins
        'The start period to extract data is the date start(beginning of the payroll period) maybe MINUS inbuffer
        'The end period fo extract is the date start PLUS the outbuffer for all in transactions only
        Dim SDateStart As DateTime = DateAdd(DateInterval.Minute, -tpSysInfo.InBuffer, dateStart)
        ' Using the same example, in-punches from 07:00 to 08:30 on day 1 are added. SStartPeriod
        ' keeps 07:00 on day 1.
        Dim SDateEnd As DateTime = DateAdd(DateInterval.Minute, tpSysInfo.OutBuffer, dateStart)
        Dim SStartPeriod As DateTime = SDateStart
        taOrigTransactions.FillByCompanyAndDateInOnly(dsOriginal.tblTransactions, _
                                                      SDateStart, SDateEnd, dblCompany)

        'Next get the last set of outs BEFORE the next pay period or the from the pay period end - outbuffer
        SDateStart = DateAdd(DateInterval.Minute, -tpSysInfo.InBuffer, dateEnd)
        ' Using the same example, out-punches from 07:00 to 08:30 on day 15 are added. SEndPeriod
        ' keeps 08:30 on day 15.
        SDateEnd = DateAdd(DateInterval.Minute, tpSysInfo.OutBuffer, dateEnd)
        Dim SEndPeriod As DateTime = SDateEnd
        taOrigTransactions.FillByCompanyAndDateOutOnly(dsOriginal.tblTransactions, _
                                                       SDateStart, SDateEnd, dblCompany)



        ' Transactions Extraction
        Dim dtTrans As DataTable = dsOriginal.tblTransactions
        taExtTransactions.Connection.ConnectionString = tpExtConnectionString
        taExtTransactions.Fill(dsExtract.tblTransactions)
        lblpBar.Text = ml_string(392, "Extracting Transactions...")
        ExtractRows(dsOriginal.tblTransactions, dsExtract.tblTransactions)
        '****************************************************************************************************************
        '                       CHECK TO SEE IF ANY PROFILES HAVE BEEN DELETED OR CHANGED SHIFTS 
        '****************************************************************************************************************
        'Changed profiles from previous profiles could cause 3 rows in transactions that do not pair or balance and
        'screw up processing.

        Dim TADelete(10000) As Boolean
        Dim TA(10000) As String
        BuildProfileArray(dsExtract.tblTransactions, TA, TADelete)
        CheckProfileArray(TA, TADelete, dblCompany)
        ' Transactions are inserted only after any missing profiles have been added to the extract
        ' database.
        taExtTransactions.Update(dsExtract)

        'Now we are done with extracting transactions and setup data. Now all we have to do 
        'is delete the extracted transactions from the original trans data.
        For i As Integer = 0 To dtTrans.Rows.Count - 1
            dtTrans.Rows(i).Delete()
        Next i
        taOrigTransactions.Update(dsOriginal)
        tpRemoveOldDeletedAndNotCurrentTransactions()
        'Extract the time period of extraction into the system table of the extract database.
        taExtSystem.Connection.ConnectionString = tpExtConnectionString
        ' The recorded period is the buffered window, SStartPeriod to SEndPeriod, not the dates
        ' the user entered.
        taExtSystem.SetStartDatePeriod(SStartPeriod)
        taExtSystem.SetEndDatePeriod(SEndPeriod)
        taExtSystem.SetExtractedTimePeriod(True)

        ' Change the main database to the new extracted database.
        My.Settings.Item("ZalvaRexConnectionString") = tpExtConnectionString
        'Need Connection String Data Source to point to the new extracted database so it will open.
        TPDataPath.Database = ExtDatabase

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    'Build array of profiles in the extracted transactions database
    Public Sub BuildProfileArray(ByVal dtExt As DataTable, ByRef TA() As String, ByRef TADel() As Boolean)
        'Initialize deletion array
        Dim n As Integer = 0
        ' Only slots 0 to 9999 are reset. Slot 10000 keeps its default of False.
        For k As Integer = 0 To 9999
            TADel(k) = False
        Next

        'Now add to the array all profiles that don't have duplicates
        Dim bExists As Boolean
        Dim j As Integer
        For i As Integer = 0 To dtExt.Rows.Count - 1

            bExists = False

            'First check to see if this profile is in the array.
            For j = 0 To n
                If TA(j) = dtExt.Rows(i).Item("ptrProfile") Then
                    bExists = True
                    Exit For
                End If
            Next j
            'If it doesn't exist in the array then add it
            'Otherwise mark that profile position as active if this row is not deleted.
            If bExists = False Then
                TA(n) = dtExt.Rows(i).Item("ptrProfile")
                If Not dtExt.Rows(i).Item("Deleted") Then
                    TADel(n) = True
                End If
                n = n + 1
            Else
                If Not dtExt.Rows(i).Item("Deleted") Then
                    TADel(j) = True
                End If
            End If
        Next i

    End Sub

    ''' <summary>
    ''' Profiles referenced by extracted punches but absent from the extract database are copied
    ''' from the live row. Each copied row is reassigned to ptrCompany, and its Active value is set
    ''' from TADel. Every such profile must still exist in the live database, because Rows(0) is
    ''' read without a check.
    ''' </summary>
    Public Sub CheckProfileArray(ByVal TA() As String, ByVal TADel() As Boolean, ByVal ptrCompany As Double)
        Dim dtExt As DataTable
        Dim dtOrig As DataTable
        Dim DataRowExt As DataRow
        Dim DataColumn As Integer
        Dim result As Boolean = False
        dtExt = taExtProfile.GetData

        Dim i As Integer = 0

        ' The loop ends at the first slot that is not numeric, which is the first unused Nothing
        ' slot.
        While IsNumeric(TA(i))

            'Check first to see if profile exists.
            If taExtProfile.DoesProfileExist(TA(i)) = 0 Then
                dtOrig = taOrigProfile.GetProfileRow(TA(i))
                DataRowExt = dtExt.NewRow()
                ' Columns are copied by position, so the live and extract profile tables must
                ' share column order.
                For DataColumn = 0 To dtOrig.Columns.Count - 1
                    DataRowExt(DataColumn) = dtOrig.Rows(0)(DataColumn)
                Next DataColumn

                DataRowExt("ptrCompany") = ptrCompany
                DataRowExt("Active") = TADel(i)
                dtExt.Rows.Add(DataRowExt)
                result = True
            End If
            i = i + 1

        End While
        If result Then
            taExtProfile.Update(dtExt)
        End If
    End Sub

    Public Function tpGetBackupLocation() As String

        Try
            Dim regKeyString As String = "Software\ZalvaRex Corporation\Time and Attendance IV\"
            Dim regKey As Microsoft.Win32.RegistryKey
            Dim BackupLocation As String
            regKey = My.Computer.Registry.CurrentUser.OpenSubKey(regKeyString, True)

            ' The stored location wins. An empty value falls back to the default folder.
            BackupLocation = regKey.GetValue("Backup Location", "")
            If BackupLocation <> "" Then
                Return BackupLocation
            Else
                ' Root is joined by plain concatenation, so it must end with a separator. For
                ' example, "C:\TA\" gives "C:\TA\Backup\".
                BackupLocation = TPDataPath.Root & "Backup\"
                If Not System.IO.Directory.Exists(BackupLocation) Then
                    System.IO.Directory.CreateDirectory(BackupLocation)
                End If
                Return BackupLocation
            End If

        Catch
            Dim BackupLocation As String
            BackupLocation = TPDataPath.Root & "Backup\"
            If Not System.IO.Directory.Exists(BackupLocation) Then
                System.IO.Directory.CreateDirectory(BackupLocation)
            End If
            Return BackupLocation
        End Try

    End Function

    ''' <summary>
    ''' Copies every row of dtOrig into dtExtract as added rows; a row the template database already
    ''' holds under the same key takes the live row's values. Columns are matched by position, so
    ''' dtExtract needs the same column order and at least as many columns. An empty source just
    ''' leaves the bar at zero.
    ''' </summary>
    Private Sub ExtractRows(ByVal dtOrig As DataTable, ByVal dtExtract As DataTable)
        Dim DataRowOrig As DataRow
        Dim DataRowExtract As DataRow
        Dim DataColumn As Integer
        Dim DataRow As Integer


        ' Transfer from the original data table to the extracted data table.

        pBar.Maximum = dtOrig.Rows.Count
        pBar.Value = 0
        ' Lets the label text set just before the call repaint before the copy loop runs.
        Application.DoEvents()
        For DataRow = 0 To dtOrig.Rows.Count - 1
            DataRowOrig = dtOrig.Rows(DataRow)
            DataRowExtract = Nothing
            If dtExtract.PrimaryKey.Length = 1 Then DataRowExtract = dtExtract.Rows.Find(DataRowOrig(dtExtract.PrimaryKey(0).Ordinal))
            If DataRowExtract Is Nothing Then DataRowExtract = dtExtract.NewRow()
            For DataColumn = 0 To dtOrig.Columns.Count - 1
                DataRowExtract(DataColumn) = DataRowOrig(DataColumn)
            Next DataColumn
            If DataRowExtract.RowState = DataRowState.Detached Then dtExtract.Rows.Add(DataRowExtract)
            pBar.Value += 1
        Next DataRow
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, _
                                ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub DiaExtract_Load(ByVal sender As Object, _
                                ByVal e As System.EventArgs) Handles MyBase.Load

        ' Without AM/PM the pickers show 24-hour time. Otherwise the format from the form
        ' resources stays.
        If tpSysInfo.AMPM = False Then
            dtpTimeStart.CustomFormat = "H:mm"
            dtpTimeEnd.CustomFormat = "H:mm"
        End If

        Me.dateStart = System.DateTime.Now.ToShortDateString & " " & dtpTimeStart.Value.TimeOfDay.ToString
        Me.dateEnd = System.DateTime.Now.ToShortDateString & " " & dtpTimeEnd.Value.TimeOfDay.ToString

        ' Must run before FillByName below, because the combo takes its text from this fill. With
        ' no companies, Rows(0) below throws, and Load has no handler. Mono's bound combo drops its
        ' selection when a second row arrives, so it is put back on the binding's position.
        Me.taCompany.Fill(dsProfile.tblCompany)
        Me.cboxCompany.SelectedIndex = Me.bsCompany.Position

        'Initialize start date and end date
        Me.lblDateStart.Text = System.DateTime.Now.ToShortDateString
        Me.lblDateEnd.Text = System.DateTime.Now.ToShortDateString

        ' Change the numbers to the days of the week
        lblDOWStart.Text = Format(CDate(lblDateStart.Text), "dddd")
        Me.lblDOWEnd.Text = Format(CDate(lblDateEnd.Text), "dddd")
        'Get the last payroll period dates and assign to starting date and end date box
        Me.taOrigCompany.FillByName(dsOriginal.tblCompany, cboxCompany.Text)
        Dim dtComp As DataTable = dsOriginal.tblCompany
        Dim dblCompany As Double = dtComp.Rows(0).Item("idxCompany")
        tpGetPastPayPeriodDates(dblCompany)

        Me.lblDateStart.Text = tpPayPeriodDates.DateBegin.ToShortDateString
        Me.dtpTimeStart.Value = tpPayPeriodDates.DateBegin
        Me.lblDOWStart.Text = tpPayPeriodDates.DateBegin.DayOfWeek.ToString
        ' This replaces the value set above with the last pay period's start. That value seeds the
        ' start calendar.
        Me.dateStart = tpPayPeriodDates.DateBegin

        Me.lblDateEnd.Text = tpPayPeriodDates.DateEnd.ToShortDateString
        Me.dtpTimeEnd.Value = tpPayPeriodDates.DateEnd
        Me.lblDOWEnd.Text = tpPayPeriodDates.DateEnd.DayOfWeek.ToString
        Me.dateEnd = tpPayPeriodDates.DateEnd
    End Sub

    Private Sub btnCalendarStart_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCalendarStart.Click
        'Launch Select Date From Calendar form.

        Dim dateStartFromForm As Date
        Dim dateCurrentOverdue As Date
        ' The field seeds the calendar only while the label shows a date.
        If Me.lblDateStart.Text <> "" Then
            dateCurrentOverdue = dateStart
        Else
            dateCurrentOverdue = DateTime.Now
        End If

        Dim DiaCalendar As SelectDateFromCalendar = New SelectDateFromCalendar

        DiaCalendar.ShowDialog(dateCurrentOverdue, dateStartFromForm)
        If DiaCalendar.DialogResult = Windows.Forms.DialogResult.OK Then
            lblDateStart.Text = CStr(dateStartFromForm.ToShortDateString)
            dateStart = dateStartFromForm
            Me.lblDOWStart.Text = Format(CDate(lblDateStart.Text), "dddd")
        End If

    End Sub

    Private Sub btnCalendarEnd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCalendarEnd.Click
        'Launch Select Date From Calendar form.
        Dim dateEndFromForm As Date
        Dim dateCurrentOverdue As Date
        If Me.lblDateEnd.Text <> "" Then
            dateCurrentOverdue = Me.dateEnd
        Else
            dateCurrentOverdue = DateTime.Now
        End If

        Dim DiaCalendar As SelectDateFromCalendar = New SelectDateFromCalendar

        DiaCalendar.ShowDialog(dateCurrentOverdue, dateEndFromForm)
        If DiaCalendar.DialogResult = Windows.Forms.DialogResult.OK Then
            lblDateEnd.Text = CStr(dateEndFromForm.ToShortDateString)
            dateEnd = dateEndFromForm
            Me.lblDOWEnd.Text = Format(CDate(lblDateEnd.Text), "dddd")
        End If

    End Sub

    ''' <summary>
    ''' Only the labels and pickers are refreshed here; the dateStart and dateEnd fields keep their
    ''' earlier values. Any exception, such as a name with no matching company row, is swallowed and
    ''' leaves the previous dates on screen.
    ''' </summary>
    Private Sub cboxCompany_SelectedIndexChanged(ByVal sender As Object, _
                                                 ByVal e As System.EventArgs) Handles cboxCompany.SelectedIndexChanged
        'Select the company name in the tblCompany
        'Get the index number for the selected company name.
        'Get the pay period dates for that company and display them to the user.
        Try
            If Me.cboxCompany.Text <> "" Then
                Me.taOrigCompany.FillByName(dsOriginal.tblCompany, Me.cboxCompany.Text)
                Dim dtComp As DataTable = dsOriginal.tblCompany
                Dim dblCompany As Double = dtComp.Rows(0).Item("idxCompany")

                tpGetPastPayPeriodDates(dblCompany)

                Me.lblDateStart.Text = tpPayPeriodDates.DateBegin.ToShortDateString
                Me.dtpTimeStart.Value = tpPayPeriodDates.DateBegin
                Me.lblDOWStart.Text = tpPayPeriodDates.DateBegin.DayOfWeek.ToString

                Me.lblDateEnd.Text = tpPayPeriodDates.DateEnd.ToShortDateString
                Me.dtpTimeEnd.Value = tpPayPeriodDates.DateEnd
                Me.lblDOWEnd.Text = tpPayPeriodDates.DateEnd.DayOfWeek.ToString
            End If
        Catch ex As Exception

        End Try
    End Sub

End Class
