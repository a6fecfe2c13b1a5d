Imports System.IO

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

#Region "File"

    ''' <summary>
    ''' Both export submenus are rebuilt on every click of File. The submenus' own click handlers
    ''' below rebuild one list each, so opening a submenu by itself also picks up new files.
    ''' </summary>
    Private Sub mnuFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFile.Click
        ' The payroll export programs and the user-defined definitions are listed afresh each time
        ' the menu opens, so new ones show without a restart.
        LoadPayrollExports()
        LoadUserDefinedExports()
    End Sub

    Private Sub mnuPayrollExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPayrollExport.Click
        LoadPayrollExports()
    End Sub

    Private Sub mnuUserDefined_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuUserDefined.Click
        LoadUserDefinedExports()
    End Sub

    ''' <summary>
    ''' Lists the payroll export programs (Exp_&lt;name&gt;.exe in the program's Payroll Exports
    ''' folder) after mnuLine33; choosing one starts it.
    ''' </summary>
    Private Sub LoadPayrollExports()
        ' The payroll export programs live under the program root (tpAppPath.Root). The
        ' user-defined definitions live under the data root (TPDataPath.Root).
        Dim exportDir As String = Path.Combine(tpAppPath.Root, "Payroll Exports")
        ' Every item after the mnuLine33 separator was generated, so removing them all before
        ' re-listing never leaves duplicates. If mnuLine33 is not in the list, IndexOf returns -1,
        ' the condition becomes Count > 0, and every item is removed.
        Do While mnuPayrollExport.DropDownItems.Count > mnuPayrollExport.DropDownItems.IndexOf(mnuLine33) + 1
            mnuPayrollExport.DropDownItems.RemoveAt(mnuPayrollExport.DropDownItems.Count - 1)
        Loop
        If Directory.Exists(exportDir) Then
            For Each fileName As String In Directory.GetFiles(exportDir, "Exp_*.exe")
                ' Substring(4) drops the "Exp_" prefix, so Exp_Weekly.exe shows as "Weekly".
                Dim item As New ToolStripMenuItem(Path.GetFileNameWithoutExtension(fileName).Substring(4))
                ' The Tag keeps the full path, which PayrollExportItem_Click hands to
                ' StartOtherProgram.
                item.Tag = fileName
                ' Each item is new, so each carries exactly one handler. The removed items are not
                ' reused.
                AddHandler item.Click, AddressOf PayrollExportItem_Click
                mnuPayrollExport.DropDownItems.Add(item)
            Next
        End If
    End Sub

    Private Sub PayrollExportItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The sender is read late-bound. Its Tag is the program path, and its menu text becomes
        ' the title used in StartOtherProgram's messages.
        StartOtherProgram(CStr(sender.Tag), sender.Text)
    End Sub

    Private Sub mnuPayrollDownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPayrollDownload.Click
        ' No download address is known to this installation: the folder the export programs are
        ' installed in is shown instead.
        Dim exportDir As String = Path.Combine(tpAppPath.Root, "Payroll Exports")
        Try
            ' A missing folder is thrown as an exception, so it ends in the same message as a
            ' failed start.
            If Not Directory.Exists(exportDir) Then Throw New DirectoryNotFoundException(exportDir)
            ' Backslashes become forward slashes, and the path is wrapped in quotes so a folder
            ' name with spaces stays one argument.
            Process.Start("xdg-open", """" & exportDir.Replace("\", "/") & """")
        Catch
            MsgBox("No payroll export programs are installed on this computer." & vbCrLf & vbCrLf & exportDir, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Lists the user-defined export definitions (ExportDef\tpExp_&lt;name&gt;.DEF in the data
    ''' folder) after mnuLine101; choosing one runs that export.
    ''' </summary>
    Private Sub LoadUserDefinedExports()
        Dim defDir As String = TPDataPath.Root & "ExportDef"
        ' This is the same rebuild as for payroll exports: everything after mnuLine101 is
        ' generated and removed first.
        Do While mnuUserDefined.DropDownItems.Count > mnuUserDefined.DropDownItems.IndexOf(mnuLine101) + 1
            mnuUserDefined.DropDownItems.RemoveAt(mnuUserDefined.DropDownItems.Count - 1)
        Loop
        If Directory.Exists(defDir) Then
            For Each fileName As String In Directory.GetFiles(defDir, "tpExp_*.DEF")
                ' Substring(6) drops "tpExp_", so tpExp_Hours.DEF shows as "Hours".
                Dim item As New ToolStripMenuItem(Path.GetFileNameWithoutExtension(fileName).Substring(6))
                item.Tag = fileName
                AddHandler item.Click, AddressOf UserDefinedItem_Click
                mnuUserDefined.DropDownItems.Add(item)
            Next
        End If
    End Sub

    Private Sub UserDefinedItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The export runs from the definition file's full path kept in the Tag.
        tpRunUserDefinedExport(CStr(sender.Tag))
    End Sub

    Private Sub mnuCreateUserDefined_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCreateUserDefined.Click
        Dim dia As New DiaUserDefinedExport
        dia.ShowDialog()
        ' The list is rebuilt whatever the dialog returned, so a definition saved there appears at
        ' once.
        LoadUserDefinedExports()
    End Sub

    Private Sub mnuClockManager_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClockManager.Click
        LaunchClockManager()
    End Sub

    Private Sub mnuImportPhoneTrans_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuImportPhoneTrans.Click
        Dim dia As New DiaImportiPhone
        dia.ShowDialog()
        ' TPViewAllProfile is reset to "All" before both grids are redrawn, as OpenPastPeriod also
        ' does.
        TPViewAllProfile = "All"
        DisplayDGVTrans(TPDataPath.currentPayPeriod)
        DisplayDGVProfile()
    End Sub

#End Region

#Region "View"

    Private Sub mnuAllColSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAllColSelect.Click
        Dim dialog As New FrmColumnSelect("All")

        dialog.ShowDialog()
        ' Only OK saves and applies the column choice. A cancelled dialog leaves the current
        ' layout, as mnuProfileColSelect_Click does for the profile grid.
        If dialog.DialogResult = Windows.Forms.DialogResult.OK Then
            Me.TPSaveViewColumnAll()
            Me.tpVisibleColumns("All")
        End If
    End Sub

    Private Sub mnuRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRefresh.Click
        ' Both grids are redrawn for whichever data set is open, current or past.
        DisplayDGVTrans(TPDataPath.currentPayPeriod)
        DisplayDGVProfile()
    End Sub

#End Region

#Region "Periods"

    Private Sub mnuExtract_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExtract.Click, btnExtractData.Click
        ' Handles both the menu item and btnExtractData. A read-only login gets the modal notice
        ' and nothing else happens, while the Delete key in FrmMain_KeyDown shows it modelessly.
        If Not tpSysInfo.EditEnabled Then
            Dim dia As New DiaReadonly
            dia.ShowDialog()
            Exit Sub
        End If

        ' A pay period is always extracted from the current transactions.
        If Not TPDataPath.currentPayPeriod Then OpenCurrent(Nothing, Nothing)

        Dim dialog As New DiaExtract
        dialog.ShowDialog()
        If dialog.DialogResult = Windows.Forms.DialogResult.OK Then
            ' DiaExtract leaves TPDataPath.Database on the new period. Setup records no current
            ' transaction uses any more are purged, then the extracted period is opened.
            Dim periodDatabase As String = TPDataPath.Database
            ' The period path was saved first because PurgeDeletedRecords begins with OpenCurrent.
            ' The purge therefore works on the current transactions, while the saved path still
            ' names the extracted period.
            PurgeDeletedRecords()
            ' Only after the purge is the window switched to the newly extracted period.
            OpenPastPeriod(periodDatabase)
        End If
    End Sub

    Private Sub mnuOpenPeriod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOpenPeriod.Click
        Dim dialog As New DiaOpenPayPeriod
        dialog.ShowDialog()
        ' OK leaves TPDataPath.Database on the chosen period's tpData.mdb.
        If dialog.DialogResult = Windows.Forms.DialogResult.OK Then
            OpenPastPeriod(TPDataPath.Database)
        End If
    End Sub

    ''' <summary>
    ''' Points the window at a past pay period's database and shows its transactions.
    ''' </summary>
    Private Sub OpenPastPeriod(ByVal periodDatabase As String)
        TPDataPath.Database = periodDatabase
        ' My.Settings.Save persists the period connection, so it stays in the saved settings after
        ' this session ends.
        My.Settings("ZalvaRexConnectionString") = TPChangeDatabaseDataSource(My.Settings("ZalvaRexConnectionString"), periodDatabase)
        My.Settings.Save()
        UpdateTableAtapters()

        ' DisplayDGVTrans receives this flag. mnuExtract_Click and mnuReverseExtraction_Click also
        ' test it to tell a past period from the current one.
        TPDataPath.currentPayPeriod = False
        Me.Text = ml_string(1159, "Pay Period:  ") & taSystem.GetStartDate.ToShortDateString & ml_string(1160, " - to -  ") & taSystem.GetEndDate.ToShortDateString
        ' btnOpenDataSet_Click compares the caption with string 525. Any other caption, this one
        ' included, makes the button run mnuOpenCurrent.
        btnOpenDataSet.Text = ml_string(677, "Current Transactions")
        TPViewAllProfile = "All"
        DisplayDGVTrans(TPDataPath.currentPayPeriod)
        DisplayDGVProfile()
        SetExtractWarning()
    End Sub

    Private Sub mnuReCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReCalc.Click
        Dim dtProfiles As New DSTransaction.tblProfileDataTable
        ' A separate table is filled here, so the bound profile grid is not disturbed while all
        ' profiles are read.
        taProfile.FillIdxAndNameAll(dtProfiles)

        PanelProgress.Visible = True
        PanelProgress.BringToFront()
        lblpBar.Visible = True
        lblpBar.Text = "Recalculating all profiles..."
        pBar.Minimum = 0
        ' Maximum is one more than the row count while Value runs from 0 to count − 1. With 3
        ' profiles, Maximum is 4 and the bar shows 0, 1, 2. With none, the loop does not run.
        pBar.Maximum = dtProfiles.Rows.Count + 1
        For x As Integer = 0 To dtProfiles.Rows.Count - 1
            pBar.Value = x
            ' The loop runs on the UI thread, so the form is repainted explicitly for the bar to
            ' move.
            Me.Refresh()
            ' Profiles are recalculated one at a time, in the order the table returned them.
            tpMod.tpCalcProfile(dtProfiles.Rows(x).Item("idxProfile"))
        Next
        PanelProgress.Visible = False

        DisplayDGVTrans(TPDataPath.currentPayPeriod)
        DisplayDGVProfile()
    End Sub

    Private Sub mnuReCalcProfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReCalcProfile.Click
        ' Zero means no profile is selected, the same test dgvTrans_CellMouseUp uses.
        If currentProfile = 0 Then
            MsgBox("No profile has been selected.", MsgBoxStyle.Information)
            Exit Sub
        End If
        Cursor.Current = Cursors.WaitCursor
        tpMod.tpCalcProfile(currentProfile)
        DisplayDGVTrans(TPDataPath.currentPayPeriod)
        DisplayDGVProfile()
        Cursor.Current = Cursors.Default
    End Sub

#End Region

#Region "Setup"

    Private Sub mnuSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetup.Click
        ' A separator shows only while the program item below it does.
        LineVetro.Visible = mnuVetroWizard.Visible Or mnuTransferChangesToVetro.Visible Or mnuVetroComm.Visible
        LineTap.Visible = mnuTapDataMgr.Visible
        LineClockManager.Visible = mnuClockManager2.Visible
    End Sub

    Private Sub mnuSetupProfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetupProfile.Click
        Dim FrmSetup As New SetupPersonsAndProfiles()
        ' The USB scan timer is stopped while the setup dialog is open and turned on again
        ' afterwards, whatever its state was before.
        tmrUSBScan.Enabled = False
        FrmSetup.ShowDialog()
        DisplayDGVProfile()
        tmrUSBScan.Enabled = True
    End Sub

    Private Sub mnuVetroWizard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuVetroWizard.Click
        ' GetDirectoryName of the startup path is its parent folder. The Vetro programs are
        ' therefore looked for in a folder beside this program's folder, not inside it.
        StartOtherProgram(Path.GetDirectoryName(Application.StartupPath) & "\Vetro Data Manager\VetroWizard.exe", "Vetro Setup Wizard")
    End Sub

    Private Sub mnuVetroComm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuVetroComm.Click
        StartOtherProgram(Path.GetDirectoryName(Application.StartupPath) & "\Vetro Data Manager\tpVetroManager.exe", "Vetro Data Manager")
    End Sub

    Private Sub MnuExtremeDataMgr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuExtremeDataMgr.Click
        StartOtherProgram(Path.GetDirectoryName(Application.StartupPath) & "\ZalvaRex Extreme\Extreme.exe", "ZalvaRex Extreme")
    End Sub

    Private Sub mnuTapDataMgr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTapDataMgr.Click
        StartOtherProgram(Path.GetDirectoryName(Application.StartupPath) & "\ZalvaRex Tap\Tap Manager.exe", "Tap Manager")
    End Sub

    Private Sub mnuTransferChangesToVetro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTransferChangesToVetro.Click
        Dim dia As New DiaVetroTransferChanges
        dia.ShowDialog()
    End Sub

    ''' <summary>
    ''' Starts a program installed beside this one, or brings it forward when it already runs, as
    ''' LaunchClockManager does; says so when it is not installed.
    ''' </summary>
    Private Sub StartOtherProgram(ByVal fileName As String, ByVal title As String)
        ' A missing file is reported with its full path, and nothing is started.
        If Not File.Exists(fileName) Then
            MsgBox(title & " is not installed on this computer." & vbNewLine & vbNewLine & fileName, MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Processes are matched by file name without extension, so "Tap Manager.exe" matches any
        ' process named "Tap Manager", wherever it was started from.
        Dim running As Process() = Process.GetProcessesByName(Path.GetFileNameWithoutExtension(fileName))
        If running.Length > 0 Then
            ' The first matching process is brought forward, and no second copy is started.
            AppActivate(running(0).Id)
            Exit Sub
        End If

        Try
            ' GetFullPath turns a relative path into an absolute one before the start.
            Process.Start(New ProcessStartInfo(Path.GetFullPath(fileName)))
        Catch ex As Exception
            MsgBox("Failed to launch " & title & "." & vbNewLine & vbNewLine & "Check to make sure that " & title & " is installed on this computer.", MsgBoxStyle.Exclamation)
        End Try
    End Sub

#End Region

#Region "Edit Transactions"

    Private Sub mnuAddNote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAddNote.Click, cmnuAddNote.Click
        ' A read-only login gets the notice modelessly, and no note dialog opens.
        If Not tpSysInfo.EditEnabled Then
            Dim dia As New DiaReadonly
            dia.Show()
            Exit Sub
        End If
        ' The note goes to the grid's current row only, even when several rows are selected.
        If dgvTrans.SelectedRows.Count <= 0 OrElse dgvTrans.CurrentRow Is Nothing Then
            MsgBox(ml_string(1184, "No transaction has been selected."), MsgBoxStyle.Information) : Exit Sub
        End If

        Dim idxTrans As Double = dgvTrans("ColIdxTransaction", dgvTrans.CurrentRow.Index).Value
        Dim oldNote As String = CStr(taTransactions1.GetNote(idxTrans) & "")
        ' The dialog is headed with the calculated date in the general short date and time form.
        Dim dialog As New MakeNote(Format(dgvTrans("ColCalcAsTransDate", dgvTrans.CurrentRow.Index).Value, "g"), oldNote)
        Dim newNote As String = dialog.GetNote()
        ' The database is written only when the text actually changed.
        If newNote <> oldNote Then
            taTransactions1.UpdateNote(newNote, idxTrans)
        End If

        ' mnuToggleSnap_Click and mnuToggleIgnore_Click act on lastSelectedTransactionIdx, so the
        ' noted transaction becomes their target.
        lastSelectedTransactionIdx = idxTrans
        DisplayDGVTrans(TPDataPath.currentPayPeriod)
    End Sub

    Private Sub mnuAdjustDateTime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAdjustDateTime.Click, cmnuModifyTime.Click
        If Not tpSysInfo.EditEnabled Then
            Dim dia As New DiaReadonly
            dia.Show()
            Exit Sub
        End If
        If dgvTrans.SelectedRows.Count <= 0 Then
            MsgBox(ml_string(1166, "No transactions were selected to modify."), MsgBoxStyle.Information) : Exit Sub
        End If

        Dim dialog As New DiaModTransTimes
        dialog.ShowDialog()
        If dialog.DialogResult <> Windows.Forms.DialogResult.OK Then Exit Sub

        ' Every selected transaction moves by the same number of days and minutes; each profile
        ' concerned is recalculated once.
        ' The rows are taken first: a changed date re-sorts the grid.
        Dim profiles As New List(Of Double)
        Dim rows As New List(Of DataRow)
        For Each row As DataGridViewRow In dgvTrans.SelectedRows
            rows.Add(CType(row.DataBoundItem, DataRowView).Row)
        Next
        For Each rwTrans As DataRow In rows
            ' Days are added before minutes, and both may be negative. With 1 day and −30 minutes,
            ' 08:00 becomes 07:30 the next day.
            rwTrans("TransDate") = DateAdd(DateInterval.Minute, tpAdjustMinutes, DateAdd(DateInterval.Day, tpAdjustDays, rwTrans("TransDate")))
            ' The calculated date moves by the same amount, so any snap offset between the two
            ' dates is kept.
            rwTrans("CalcAsTransDate") = DateAdd(DateInterval.Minute, tpAdjustMinutes, DateAdd(DateInterval.Day, tpAdjustDays, rwTrans("CalcAsTransDate")))
            rwTrans("Modified") = True
            rwTrans("ModifiedDate") = Now()
            ' Each profile is recorded once, however many of its transactions moved.
            If Not profiles.Contains(rwTrans("ptrProfile")) Then profiles.Add(rwTrans("ptrProfile"))
        Next
        ' One Update writes every changed row of tblTransactions1 back, before any profile is
        ' recalculated from the database.
        taTransactions1.Update(dsTransaction.tblTransactions1)

        Cursor.Current = Cursors.WaitCursor
        For Each idxProfile As Double In profiles
            tpCalcProfile(idxProfile)
        Next
        DisplayDGVTrans(TPDataPath.currentPayPeriod)
        DisplayDGVProfile()
    End Sub

    Private Sub mnuToggleIgnore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuToggleIgnore.Click, cmnuToggleIgnore.Click
        ' The same negative-index test as mnuToggleSnap_Click.
        If lastSelectedTransactionIdx < 0 Then
            MsgBox(ml_string(1184, "No transaction has been selected."), MsgBoxStyle.Information)
            Exit Sub
        End If

        Dim idxTrans As Double = lastSelectedTransactionIdx
        ' The flag is read before any change. Only the Case Else branch uses it.
        Dim ignored As Object = taTransactions1.GetIgnore(idxTrans)
        ' A punch is ignored under its own status (IgnoreIn/IgnoreOUT), which the recalculation
        ' leaves alone; other transactions only carry the flag.
        Select Case taTransactions1.GetStatus(idxTrans)
            ' A punch toggles between its normal and ignored status and keeps the flag in step.
            ' ClockIn becomes IgnoreIn with the flag set, and a second toggle restores ClockIn and
            ' clears it.
            Case TPUtilityMod.TPStatus.ClockIn
                taTransactions1.SetStatus(TPUtilityMod.TPStatus.IgnoreIn, idxTrans)
                taTransactions1.SetIgnore(idxTrans)
            Case TPUtilityMod.TPStatus.ClockOut
                taTransactions1.SetStatus(TPUtilityMod.TPStatus.IgnoreOUT, idxTrans)
                taTransactions1.SetIgnore(idxTrans)
            Case TPUtilityMod.TPStatus.IgnoreIn
                taTransactions1.SetStatus(TPUtilityMod.TPStatus.ClockIn, idxTrans)
                taTransactions1.ClearIgnore(idxTrans)
            Case TPUtilityMod.TPStatus.IgnoreOUT
                taTransactions1.SetStatus(TPUtilityMod.TPStatus.ClockOut, idxTrans)
                taTransactions1.ClearIgnore(idxTrans)
            Case Else
                ' A missing value counts as not ignored, so the first toggle sets the flag.
                If ignored IsNot Nothing AndAlso ignored Then
                    taTransactions1.ClearIgnore(idxTrans)
                Else
                    taTransactions1.SetIgnore(idxTrans)
                End If
        End Select

        Cursor.Current = Cursors.WaitCursor
        ' The profile comes from the transaction itself, not from currentProfile.
        tpCalcProfile(taTransactions1.GetProfileIdx(idxTrans))
        DisplayDGVTrans(TPDataPath.currentPayPeriod)
        DisplayDGVProfile()
    End Sub

    Private Sub mnuSuppressSalaryInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSuppressSalaryInsert.Click
        taSystem.Fill(dsTransaction.tblSystem)
        ' With no system row, nothing changes and the check mark is left as it was.
        If dsTransaction.tblSystem.Rows.Count = 0 Then Exit Sub
        Dim rwSystem As DataRow = dsTransaction.tblSystem.Rows(0)
        ' A Null setting counts as off, so the first click turns suppression on. On then flips to
        ' off, and off to on.
        Dim suppress As Boolean = Not (Not IsDBNull(rwSystem("SuppressSalaryInsert")) AndAlso rwSystem("SuppressSalaryInsert"))
        rwSystem("SuppressSalaryInsert") = suppress
        taSystem.Update(dsTransaction.tblSystem)
        mnuSuppressSalaryInsert.Checked = suppress
    End Sub

    Private Sub mnuApproveTransaction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuApproveTransaction.Click, cmnuApproveTransaction.Click
        ' The main menu item and the grid's context item share this handler.
        SetSelectedApproval(True)
    End Sub

    Private Sub mnuUnApproveTransaction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuUnApproveTransaction.Click, cmnuUnapproveTransaction.Click
        SetSelectedApproval(False)
    End Sub

    ''' <summary>
    ''' Approves or unapproves every selected transaction with the signed-in user's index, as a
    ''' click on the approval cell does for one.
    ''' </summary>
    Private Sub SetSelectedApproval(ByVal approve As Boolean)
        ' Nothing is written unless at least one row is selected.
        If dgvTrans.SelectedRows.Count <= 0 Then
            MsgBox(ml_string(1184, "No transaction has been selected."), MsgBoxStyle.Information)
            Exit Sub
        End If
        For Each row As DataGridViewRow In dgvTrans.SelectedRows
            If approve Then
                ' Each row is approved under the signed-in user's index. The grid is redrawn once,
                ' after all the rows.
                taTransactions1.SetApproved(tpLogin.IdxUser, row.Cells("ColIdxTransaction").Value)
            Else
                taTransactions1.ClearApproved(tpLogin.IdxUser, row.Cells("ColIdxTransaction").Value)
            End If
        Next
        DisplayDGVTrans(TPDataPath.currentPayPeriod)
    End Sub

    Private Sub cmsDGVTrans_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmsDGVTrans.Opening
        ' A note belongs to one transaction; approval may be given to several at once.
        Dim oneRow As Boolean = dgvTrans.SelectedRows.Count = 1
        ' Add Note needs exactly one selected row, and approval needs at least one. A read-only
        ' login gets neither.
        cmnuAddNote.Enabled = tpSysInfo.EditEnabled And oneRow
        cmnuApproveTransaction.Enabled = tpSysInfo.EditEnabled And dgvTrans.SelectedRows.Count > 0
        ' Unapprove is offered exactly when Approve is.
        cmnuUnapproveTransaction.Enabled = cmnuApproveTransaction.Enabled
    End Sub

    Private Sub dgvTrans_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgvTrans.CellFormatting
        ' A header row (index −1) has no data to format.
        If e.RowIndex < 0 Then Exit Sub
        Dim rwTrans As DataRowView = TryCast(dgvTrans.Rows(e.RowIndex).DataBoundItem, DataRowView)
        ' Rows not bound to a DataRowView are left unformatted.
        If rwTrans Is Nothing Then Exit Sub
        Dim dgvColumnName As String = dgvTrans.Columns(e.ColumnIndex).Name

        Select Case dgvColumnName
            Case "ColTimeAmount", "ColAutoLunchValue", "ColTransTotal", "ColDailyTotal", "ColWeekTotal", "ColRunningTotal", _
                 "ColRegularTime", "ColOT1", "ColOT2", "ColOT3", "ColPR4", "ColPR5", "ColPR6", _
                 "ColRegularTotal", "ColOT1Total", "ColOT2Total", "ColOT3Total", "ColPR4Total", "ColPR5Total", "ColPR6Total"
                ' Times are stored in minutes and shown in hours; the two codes show as a dash and
                ' a red X.
                If IsDBNull(e.Value) OrElse e.Value Is Nothing Then Exit Sub
                ' The two codes are checked before the number formatting, so they never show as
                ' hours.
                If e.Value = TP_TotalValues.Dash Then
                    e.Value = "-"
                ElseIf e.Value = TP_TotalValues.RedX Then
                    e.Value = "X"
                    e.CellStyle.ForeColor = Color.Red
                Else
                    Dim minutes As Double = e.Value
                    ' Minutes are shown as hours to two places, so 135 shows as 2.25.
                    e.Value = FormatNumber(minutes / 60, 2)
                    ' The warning check gets the value in hours, so thresholds are compared in
                    ' hours.
                    SetWarningColour(dgvColumnName, minutes / 60, e.CellStyle)
                End If
                ' Marking the formatting as applied keeps the grid from formatting the text again.
                e.FormattingApplied = True

            Case "ColCanEditRow"
                ' Deleted and replaced transactions, and every row of a read-only login, can't be
                ' edited; such a row keeps a light blue selection.
                Dim canEdit As Boolean = tpSysInfo.EditEnabled AndAlso Not (Not IsDBNull(rwTrans("NotCurrent")) AndAlso rwTrans("NotCurrent")) _
                                         AndAlso Not (Not IsDBNull(rwTrans("Deleted")) AndAlso rwTrans("Deleted"))
                ' The cell is written only when its value differs, so it is not rewritten on every
                ' paint.
                If Not Object.Equals(dgvTrans.Rows(e.RowIndex).Cells(e.ColumnIndex).Value, canEdit) Then
                    dgvTrans.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = canEdit
                End If
                ' With no disabled style set, a non-editable row keeps the ordinary selection
                ' colours.
                If Not canEdit AndAlso disableRowSelectedStyle IsNot Nothing Then
                    dgvTrans.Rows(e.RowIndex).DefaultCellStyle.SelectionBackColor = disableRowSelectedStyle.BackColor
                    dgvTrans.Rows(e.RowIndex).DefaultCellStyle.SelectionForeColor = Color.Black
                End If
        End Select
    End Sub

    ''' <summary>
    ''' The signed-in user's warnings (tblWarnings): a total above its enabled threshold takes the
    ''' warning's colour.
    ''' </summary>
    Private Sub SetWarningColour(ByVal dgvColumnName As String, ByVal hours As Double, ByVal style As DataGridViewCellStyle)
        ' With no warnings row, no cell is coloured.
        If dtWarnings Is Nothing OrElse dtWarnings.Rows.Count = 0 Then Exit Sub
        Dim warning As String
        Select Case dgvColumnName
            Case "ColTransTotal" : warning = "Trans"
            Case "ColDailyTotal" : warning = "Daily"
            Case "ColWeekTotal" : warning = "Weekly"
            Case "ColRunningTotal" : warning = "Running"
            Case "ColRegularTotal" : warning = "Reg"
            Case "ColOT1Total" : warning = "OT1"
            Case "ColOT2Total" : warning = "OT2"
            Case "ColOT3Total" : warning = "OT3"
            ' Columns without a warning, such as ColOT1 or ColPR4Total, are left alone.
            Case Else : Exit Sub
        End Select
        ' Only the first warnings row is read.
        Dim rwWarning As DataRow = dtWarnings.Rows(0)
        ' The Enable column uses the short key while the Value and Color columns spell it out.
        ' ColRegularTotal reads EnableReg, ValueRegular and ColorRegular, while ColOT1Total reads
        ' EnableOT1, ValueOT1 and ColorOT1.
        Dim valueName As String = "Value" & If(warning = "Reg", "Regular", warning)
        Dim colourName As String = "Color" & If(warning = "Reg", "Regular", warning)
        ' A Null enable flag counts as off.
        If IsDBNull(rwWarning("Enable" & warning)) OrElse Not rwWarning("Enable" & warning) Then Exit Sub
        ' The test is strictly greater than. With a Daily threshold of 8, a total of exactly 8.00
        ' is not coloured and 8.25 is.
        If hours > rwWarning(valueName) Then
            ' The colour is stored as an ARGB integer.
            style.BackColor = Color.FromArgb(rwWarning(colourName))
        End If
    End Sub

    Private Sub dgvTrans_CellMouseEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvTrans.CellMouseEnter
        ' The note tool tip shows the note of the transaction under the mouse.
        If e.RowIndex >= 0 AndAlso dgvTrans.Columns(e.ColumnIndex).Name = "ColNote" Then
            ' Appending "" turns a Null note into an empty tip.
            toolTipNote.SetToolTip(dgvTrans, CStr(dgvTrans("ColNote", e.RowIndex).Value & ""))
        Else
            ' Outside the note column, the tip text is cleared.
            toolTipNote.SetToolTip(dgvTrans, "")
        End If
    End Sub

    Private Sub toolTipNote_Popup(ByVal sender As Object, ByVal e As System.Windows.Forms.PopupEventArgs) Handles toolTipNote.Popup
        ' The grid may have been refilled since the text was set: no tip unless the row under the
        ' mouse still carries a note.
        Dim hit As DataGridView.HitTestInfo = dgvTrans.HitTest(dgvTrans.PointToClient(Cursor.Position).X, dgvTrans.PointToClient(Cursor.Position).Y)
        ' The row is hit-tested again at the moment the tip would appear. A tip over the header,
        ' empty space or a blank note is cancelled.
        If hit.RowIndex < 0 OrElse CStr(dgvTrans("ColNote", hit.RowIndex).Value & "").Trim = "" Then
            e.Cancel = True
        End If
    End Sub

#End Region

#Region "Profile list"

    Private Sub dgvProfileList_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgvProfileList.CellMouseClick
        ' A right-click first selects the row and makes it current, so the menu's items act on the
        ' row that was clicked.
        If e.Button = Windows.Forms.MouseButtons.Right And e.RowIndex >= 0 Then
            ' MousePosition is in screen coordinates, which is what Show(x, y) takes here.
            Dim p As Point = MousePosition
            dgvProfileList.Rows(e.RowIndex).Selected = True
            dgvProfileList.CurrentCell = dgvProfileList.Item(0, e.RowIndex)
            cmuMainProfile.Show(p.X, p.Y)
        End If
    End Sub

    Private Sub cmuModifyProfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmuModifyProfile.Click
        ' Both grids show bsProfile, so the list's current row is the profile grid's as well.
        toolStripMenuModifyFromcmsDVGProfile_Click(sender, e)
    End Sub

    Private Sub cmuDeleteProfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmuDeleteProfile.Click
        If dgvProfileList.CurrentRow Is Nothing Then Exit Sub
        ' currentProfile is set from the list before the profile grid's delete handler runs, since
        ' that handler works from currentProfile.
        currentProfile = dgvProfileList("ColidxProfile", dgvProfileList.CurrentRow.Index).Value
        toolStripMenuDeleteFromcmsDVGProfile_Click(sender, e)
    End Sub

#End Region

#Region "Reports"

    Private Sub ReportMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles mnuSumShort.Click, mnuSumExpanded.Click, mnuSumIDs.Click, mnuSumMultiPayRate.Click, _
                mnuTrans.Click, mnuTransCompact.Click, mnuTransExtended.Click, mnuTransComparison.Click, mnuTransApproval.Click, mnuTransMultiPayRate.Click, _
                mnuProCompact.Click, mnuProDetail.Click, mnuProID.Click, mnuOutTime.Click, mnuWeekly.Click
        ' The report kind is the item's name without "mnu", e.g. mnuSumShort opens "SumShort".
        Dim dialog As New FrmReport(CType(sender, ToolStripItem).Name.Substring(3))
        dialog.ShowDialog()
    End Sub

#End Region

#Region "Administrative"

    Private Sub mnuAMPM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAMPM.Click
        taSystem.Fill(dsTransaction.tblSystem)
        If dsTransaction.tblSystem.Rows.Count = 0 Then Exit Sub
        Dim rwSystem As DataRow = dsTransaction.tblSystem.Rows(0)
        ' This is the same toggle as SuppressSalaryInsert, with Null read as off. The value is
        ' also kept in tpSysInfo.AMPM, and the grid is redrawn so its times reformat.
        tpSysInfo.AMPM = Not (Not IsDBNull(rwSystem("AMPM")) AndAlso rwSystem("AMPM"))
        rwSystem("AMPM") = tpSysInfo.AMPM
        taSystem.Update(dsTransaction.tblSystem)
        mnuAMPM.Checked = tpSysInfo.AMPM
        DisplayDGVTrans(TPDataPath.currentPayPeriod)
    End Sub

    Private Sub mnuBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBackup.Click
        Dim dialog As New DiaBackup
        dialog.ShowDialog()
    End Sub

    Private Sub mnuPayrateMultiplier_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPayrateMultiplier.Click
        Dim dialog As New DiaPayrateMultiplier
        dialog.ShowDialog()
    End Sub

    Private Sub mnuReverseExtraction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReverseExtraction.Click
        ' Only an opened past period can be reversed. In the current transactions, the user is
        ' told how to open one.
        If TPDataPath.currentPayPeriod Then
            MsgBox("Open the extracted pay period that you want to reverse first (Periods, Open Period).", MsgBoxStyle.Information)
            Exit Sub
        End If
        Dim periodDatabase As String = TPDataPath.Database
        If MsgBox("Are you sure you want to move the transactions of this pay period back into Current Transactions?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor
        ' The period's transactions go back into the current database, except those it holds
        ' already; then the period folder is removed.
        Dim dtPeriod As New DSTransaction.tblTransactions1DataTable
        Dim taPeriod As New DSTransactionTableAdapters.tblTransactions1TableAdapter
        ' The live connection string still points at the opened period, because OpenPastPeriod
        ' rewrote it.
        taPeriod.Connection.ConnectionString = My.Settings.ZalvaRexConnectionString
        taPeriod.Fill(dtPeriod)

        ' The current transactions are the tpData.mdb directly under the data root.
        Dim currentDatabase As String = TPDataPath.Root & "tpData.mdb"
        Dim dtCurrent As New DSTransaction.tblTransactions1DataTable
        Dim taCurrent As New DSTransactionTableAdapters.tblTransactions1TableAdapter
        ' A second adapter is pointed at the current database by rewriting a copy of the same
        ' connection string.
        taCurrent.Connection.ConnectionString = TPChangeDatabaseDataSource(My.Settings.ZalvaRexConnectionString, currentDatabase)
        taCurrent.Fill(dtCurrent)

        Dim profiles As New List(Of Double)
        For Each rwTrans As DataRow In dtPeriod.Rows
            ' A transaction already present by idxTransaction is skipped. If a period holds 5
            ' transactions and 2 already exist, 3 are added, and only their profiles are
            ' recalculated.
            If dtCurrent.Select("idxTransaction = " & CDbl(rwTrans("idxTransaction"))).Length = 0 Then
                ' The values are copied into a new row of the current table, so Update inserts it.
                dtCurrent.Rows.Add(rwTrans.ItemArray)
                If Not profiles.Contains(rwTrans("ptrProfile")) Then profiles.Add(rwTrans("ptrProfile"))
            End If
        Next
        taCurrent.Update(dtCurrent)

        ' The window is switched to the current transactions before the period folder is removed.
        OpenCurrent(Nothing, Nothing)
        ' The whole folder holding the period database is deleted, with everything in it.
        Directory.Delete(Path.GetDirectoryName(periodDatabase), True)

        ' The profiles are recalculated only after the transactions are back and the current data
        ' set is open.
        For Each idxProfile As Double In profiles
            tpCalcProfile(idxProfile)
        Next
        DisplayDGVTrans(TPDataPath.currentPayPeriod)
        DisplayDGVProfile()
        SetExtractWarning()
        Cursor.Current = Cursors.Default
    End Sub

#End Region

#Region "Help"

    ''' <summary>
    ''' All four Help items open the same folder, chosen by edition.
    ''' </summary>
    Private Sub HelpMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles mnuHelpTool.Click, mnuFAQ.Click, mnuPurchase.Click, mnuDownloadCenter.Click
        ' The help system of the edition, as the setup pages open their help pages.
        Dim helpDir As String = tpAppPath.Root & "\Help-Pro-Enterprise"
        ' A retail edition uses its own help folder instead.
        If tpSysInfo.Retail Then
            helpDir = tpAppPath.Root & "\Help-Retail"
        End If

        Try
            ' The path is quoted and given forward slashes, as for the payroll export folder.
            System.Diagnostics.Process.Start("xdg-open", """" & helpDir.Replace("\", "/") & """")
        Catch
            ' Any failure to open the folder shows its path.
            MsgBox(ml_string(951, "Error opening the file: ") & vbCrLf & vbCrLf & helpDir, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub mnuCheckForUpdates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCheckForUpdates.Click
        tpCheckForUpdates()
    End Sub

    Private Sub mnuTechnicalSupport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTechnicalSupport.Click
        Dim dialog As New DiaEmailSupport
        dialog.ShowDialog()
    End Sub

#End Region

#Region "Timers"

    Private Sub tmrCheckForStations_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrCheckForStations.Tick
        ' Stations added by the Vetro programs meanwhile turn the USB scan on.
        tpEnableUSBScan()
        ' The station list is reloaded on every tick, after the USB scan check.
        TPLoadStationList()
    End Sub

    Private Sub tmrReCalc_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrReCalc.Tick
        ' A change that needs a recalculation and was not recalculated by its own menu item is
        ' caught up here, once no dialog is open.
        If tpRecalcChange_F AndAlso Application.OpenForms.Count = 1 Then
            ' The flag is cleared before the recalculation, so a change made during it sets the
            ' flag again for a later tick.
            tpRecalcChange_F = False
            ' OpenForms.Count of 1 means only this window is open. The recalculation then runs
            ' through mnuReCalc, with its progress bar.
            mnuReCalc.PerformClick()
        End If
    End Sub

    Private Sub tmrUpdateChecker_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrUpdateChecker.Tick
        ' Runs once after start: HandleLastUpdateFile has removed the last installer and no update
        ' source is known to this installation, so nothing is left to check.
        tmrUpdateChecker.Enabled = False
    End Sub

    Private Sub tmrGenericDelay_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrGenericDelay.Tick
        ' One delay of its interval: GenericDelay_F tells that it has passed.
        tmrGenericDelay.Enabled = False
        ' The timer is stopped first so it fires only once per start.
        GenericDelay_F = True
    End Sub

#End Region

End Class
