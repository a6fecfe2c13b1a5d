Imports System.Data.OleDb
Imports System.IO
Imports CrystalDecisions.CrystalReports.Engine
Imports FenlaLor.tpCloudWizardMod

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the three delete commands. It does nothing while editing is off. With one selected
    ''' row it deletes that row, recalculates its profile and reselects a nearby row. With several
    ''' selected rows it passes their keys to DeleteMultiTransactions and keeps the list of keys
    ''' that were not deleted.
    ''' </summary>
    Private Sub DeleteEventFromTransactions(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click, cmnuDeleteTransaction.Click, mnuDelete.Click
        If Not tpSysInfo.EditEnabled Then
            Dim dia As New DiaReadonly
            dia.Show()
            Try
                ' The empty Catch covers a grid with no current row, where CurrentRow is Nothing,
                ' so the read-only notice still ends the handler without an error.
                dgvTrans.Rows(dgvTrans.CurrentRow.Index).Selected = False
            Catch
            End Try
            Exit Sub
        End If

        ' With no selected rows there is nothing to delete. The handler stops before it saves the
        ' scroll position or changes any state.
        If dgvTrans.SelectedRows.Count <= 0 Then
            MsgBox(ml_string(1167, "No transactions were selected to delete."), vbInformation)
            Exit Sub
        End If

        ' Records the top displayed row before DisplayDGVTrans rebuilds the grid further down.
        Me.FirstScrollPosition = dgvTrans.FirstDisplayedScrollingRowIndex

        If dgvTrans.SelectedRows.Count = 1 Then
            'just delete this transaction
            If MessageBox.Show(ml_string(1168, "Are you sure you want to delete this transaction?"), "Confirm Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.No Then Exit Sub
            ' The row index is saved before the grid is rebuilt. It is used afterwards to choose
            ' which row to select.
            Dim lRowToDelete As Integer = dgvTrans.CurrentRow.Index
            ' The transaction key is read from the current row, not from SelectedRows.
            Dim idxTrans As Double = dgvTrans.Item("ColIdxTransaction", lRowToDelete).Value
            ' The profile key is read before the transaction is marked deleted, so the profile to
            ' recalculate is known even once the row is gone from the grid.
            Dim idxProfile As Double = taTransactions1.GetProfileIdx(idxTrans)
            ' SetDeletedByIdx runs before GetStatus, so the status read next is taken from the row
            ' already marked deleted.
            taTransactions1.SetDeletedByIdx(idxTrans)

            'lets get types..
            Dim ptrTransType As Integer = taTransactions1.GetStatus(idxTrans)
            ' Only status values 4 and 5 skip recalculation. Every other value, including any
            ' unlisted one, leads to tpCalcProfile for the saved profile.
            Select Case ptrTransType
                Case 4, 5                 'out of band time amount / pay amount
                    'NOP -- do not recalculate
                Case Else
                    ' The wait cursor and the disabled form cover the recalculation. The form is
                    ' enabled again right after the If block.
                    Cursor.Current = Cursors.WaitCursor
                    Me.Enabled = False
                    'Deletion of any other transaction requires a recalc of profile
                    If ptrTransType <> 2 OrElse ptrTransType <> 3 Then
                        ' Both branches call tpCalcProfile with the same profile key, so the
                        ' status only matters through the 4/5 case above.
                        tpCalcProfile(idxProfile)
                    Else
                        tpCalcProfile(idxProfile)
                    End If
                    Me.Enabled = True
            End Select

            ' Rebuilds the transaction grid before any reselection, so the row indexes below refer
            ' to the refreshed grid.
            DisplayDGVTrans(TPDataPath.currentPayPeriod)
            'move focus to row just above the one that was deleted
            If dgvTrans.Rows.Count > lRowToDelete Then
                ' Selects the row now at the old index if there is one, otherwise the row above
                ' it. For example, old index 4 with four rows left (0 to 3) selects row 3; old
                ' index 0 with no rows left selects nothing.
                dgvTrans.Rows(lRowToDelete).Selected = True
                ' CurrentCell is set to the first visible cell, because DataGridView refuses a
                ' hidden cell as the current cell.
                dgvTrans.CurrentCell = dgvTrans.Rows(lRowToDelete).Cells(GetVisibleDGVTransCell(lRowToDelete))
            ElseIf lRowToDelete > 0 Then
                dgvTrans.Rows(lRowToDelete - 1).Selected = True
                dgvTrans.CurrentCell = dgvTrans.Rows(lRowToDelete - 1).Cells(GetVisibleDGVTransCell(lRowToDelete - 1))
            End If
            ' The profile grid is redrawn after the transaction grid so both show the data after
            ' the delete.
            DisplayDGVProfile()
        Else
            Dim RowNo As Double
            Dim i As Integer
            ' The array is sized to the selected count and filled by scanning every grid row in
            ' display order. Keys therefore appear in row order, not in the order the user
            ' selected them.
            Dim saveTransactions(dgvTrans.SelectedRows.Count - 1) As Double
            Dim listPtr As Integer = 0
            ' Holds the key of the row just after the most recent selected row that has a
            ' following row. For example, with rows 2 and 5 selected in a six-row grid, row 5 is
            ' last, so the key of row 3 remains. The following row may itself be one of the
            ' selected rows.
            Dim lastDeletedRowIdx As Double = -1
            For i = 0 To dgvTrans.Rows.Count - 1
                If dgvTrans.Rows(i).Selected Then
                    saveTransactions(listPtr) = CDbl(dgvTrans.Item("ColIdxTransaction", i).Value)
                    RowNo = i 'save for case where last selected is deleted
                    listPtr = listPtr + 1
                    'save the next row that was not selected
                    If (i + 1) < dgvTrans.Rows.Count Then lastDeletedRowIdx = CDbl(dgvTrans.Item("ColIdxTransaction", (i + 1)).Value)
                End If
            Next
            Cursor.Current = Cursors.WaitCursor

            'just delete the transactions
            Dim deleteMulti As New DeleteMultiTransactions(saveTransactions)
            ' StartDeleteMultiTransactions returns the keys it did not delete. The array is kept
            ' on the form in returnNotDeletedList.
            Me.returnNotDeletedList = deleteMulti.StartDeleteMultiTransactions
            ' A result of zero or one remaining key ends the multi-select state and hides the
            ' total-hours label.
            If Me.returnNotDeletedList.Length <= 1 Then
                'reset totals
                Me.multiSelected = False
                lblTotalHours.Visible = False
            End If

            ' Only a fully successful delete carries the following row's key into
            ' lastSelectedTransactionIdx. Otherwise it is reset to -1, which the insert handlers
            ' treat as no selected transaction.
            If Me.returnNotDeletedList.Length = 0 Then
                Me.lastSelectedTransactionIdx = lastDeletedRowIdx
            Else
                Me.lastSelectedTransactionIdx = -1
            End If

            DisplayDGVTrans(TPDataPath.currentPayPeriod)

            ' If the rebuilt grid has no selection but has rows, the last row is selected.
            If dgvTrans.SelectedRows.Count = 0 Then
                If dgvTrans.Rows.Count > 0 Then
                    dgvTrans.Rows(dgvTrans.Rows.Count - 1).Selected = True
                End If
            End If

            DisplayDGVProfile()

        End If
    End Sub
    ''' <summary>
    ''' Returns the index of the first visible cell in row R, or -1 when no cell in that row is
    ''' visible. Callers pass the result straight to Cells(...).
    ''' </summary>
    Function GetVisibleDGVTransCell(ByVal R As Integer) As Integer
        Dim i As Integer
        Dim retCell As Integer = -1

        For i = 0 To dgvTrans.Columns.Count - 1
            If dgvTrans.Rows(R).Cells(i).Visible Then
                Return i
            End If
        Next
        Return retCell
    End Function

    'Menu/Button code
    '
    '
    Private Sub InsertPayAmountEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuInsertPayAmountTransaction.Click, mnuInsertPayAmount.Click
        ' Clears the multi-select total before inserting a pay amount. Unlike the other insert and
        ' delete handlers, this one has no EditEnabled check.
        Me.multiSelected = False
        lblTotalHours.Visible = False
        Dim tmpDate As Date
        ' The default date comes from the first selected row's ColCalcAsTransDate. With no
        ' selection, Nothing gives Date its default value.
        If dgvTrans.SelectedRows.Count > 0 Then
            tmpDate = CDate(dgvTrans.SelectedRows.Item(0).Cells("ColCalcAsTransDate").Value)
        Else
            tmpDate = Nothing
        End If
        Dim ReturnedIdxTransaction As Double 'store transaction idx for insertrow
        ' The profile is chosen in order. A key of -1 with a nonzero currentProfile uses
        ' currentProfile. A positive key uses that transaction's profile from GetProfileIdx. A key
        ' of -1 with currentProfile 0, no rows, or a row that cannot be edited uses profile 0.
        ' Anything else uses the current row's ptrProfile.
        If Me.lastSelectedTransactionIdx = -1 AndAlso Me.currentProfile <> 0 Then
            Dim AddInOrOut As New InsertOrModifyPayAmount(Me.currentProfile, 0, tmpDate)
            ' StartInsertOrModifyPayAmount returns the new transaction key, or -1. On -1 the
            ' previous lastSelectedTransactionIdx is kept.
            ReturnedIdxTransaction = AddInOrOut.StartInsertOrModifyPayAmount()
        ElseIf Me.lastSelectedTransactionIdx > 0 Then
            Dim profileIdx As Double = taTransactions1.GetProfileIdx(Me.lastSelectedTransactionIdx)
            Dim AddInOrOut As New InsertOrModifyPayAmount(profileIdx, 0, tmpDate)
            ReturnedIdxTransaction = AddInOrOut.StartInsertOrModifyPayAmount()
        ElseIf (Me.lastSelectedTransactionIdx = -1 OrElse dgvTrans.RowCount = 0 OrElse Not CanEditCurrentRow(Me.lastSelectedTransactionIdx)) Then
            'this is supposed to happen when there are no transactions..
            Dim AddInOrOut As New InsertOrModifyPayAmount(0, 0, tmpDate)
            ReturnedIdxTransaction = AddInOrOut.StartInsertOrModifyPayAmount()
        Else
            Dim AddInOrOut As New InsertOrModifyPayAmount(dgvTrans.Item("ptrProfile", dgvTrans.CurrentRow.Index).Value, 0, tmpDate)
            ReturnedIdxTransaction = AddInOrOut.StartInsertOrModifyPayAmount()
        End If

        If ReturnedIdxTransaction <> -1 Then
            Me.lastSelectedTransactionIdx = ReturnedIdxTransaction
        End If

        DisplayDGVTrans(TPDataPath.currentPayPeriod)
        DisplayDGVProfile()
    End Sub


    ''' <summary>
    ''' Works the same way as the pay-amount insert, but it also checks EditEnabled, saves the
    ''' scroll position and passes a station name to InsertTimeAmount.
    ''' </summary>
    Private Sub InsertTimeAmountEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuInsertTimeAmountTransaction.Click, mnuInsertTimeAmount.Click, btnInsertTime.Click
        If Not tpSysInfo.EditEnabled Then
            Dim dia As New DiaReadonly
            dia.Show()
            Try
                dgvTrans.Rows(dgvTrans.CurrentRow.Index).Selected = False
            Catch
            End Try
            Exit Sub
        End If
        Me.multiSelected = False
        lblTotalHours.Visible = False
        Me.FirstScrollPosition = dgvTrans.FirstDisplayedScrollingRowIndex
        Dim tmpDate As Date
        Dim tmpStation As String
        If dgvTrans.SelectedRows.Count > 0 Then
            tmpDate = CDate(dgvTrans.SelectedRows.Item(0).Cells("ColCalcAsTransDate").Value)
            ' A DBNull station on the selected row falls back to TPDefaultSystemStation, as does
            ' having no selection at all.
            If Not IsDBNull(dgvTrans.SelectedRows.Item(0).Cells("ColStationName").Value) Then
                tmpStation = CStr(dgvTrans.SelectedRows.Item(0).Cells("ColStationName").Value)
            Else
                tmpStation = TPDefaultSystemStation
            End If
        Else
            tmpDate = Nothing
            tmpStation = TPDefaultSystemStation
        End If

        Dim ReturnedIdxTransaction As Double 'store transaction idx for insertrow
        ' Uses the same four-way profile choice as the pay-amount insert.
        If Me.lastSelectedTransactionIdx = -1 AndAlso Me.currentProfile <> 0 Then
            Dim TimeAmt As New InsertTimeAmount(Me.currentProfile, tmpDate, tmpStation)
            ReturnedIdxTransaction = TimeAmt.StartInsertTimeAmount()
        ElseIf Me.lastSelectedTransactionIdx > 0 Then
            Dim profileIdx As Double = taTransactions1.GetProfileIdx(Me.lastSelectedTransactionIdx)
            Dim TimeAmt As New InsertTimeAmount(profileIdx, tmpDate, tmpStation)
            ReturnedIdxTransaction = TimeAmt.StartInsertTimeAmount()
        ElseIf (Me.lastSelectedTransactionIdx = -1 OrElse dgvTrans.RowCount = 0 OrElse Not CanEditCurrentRow(Me.lastSelectedTransactionIdx)) Then
            'this is supposed to happen when there are no transactions..
            Dim TimeAmt As New InsertTimeAmount(0, tmpDate, tmpStation)
            ReturnedIdxTransaction = TimeAmt.StartInsertTimeAmount()
        Else
            Dim TimeAmt As New InsertTimeAmount(dgvTrans.Item("ptrProfile", dgvTrans.CurrentRow.Index).Value, tmpDate, tmpStation)
            ReturnedIdxTransaction = TimeAmt.StartInsertTimeAmount()
        End If
        Cursor.Current = Cursors.WaitCursor

        ' Only a returned key other than -1 replaces the remembered transaction before both grids
        ' are redrawn.
        If ReturnedIdxTransaction <> -1 Then
            Me.lastSelectedTransactionIdx = ReturnedIdxTransaction
            Cursor.Current = Cursors.WaitCursor
        End If
        DisplayDGVTrans(TPDataPath.currentPayPeriod)
        DisplayDGVProfile()
    End Sub

    ''' <summary>
    ''' Inserts an in or out punch through the InsertPunchTransaction dialog, using the same
    ''' read-only guard, default date and station, and profile choice as the time-amount insert.
    ''' </summary>
    Private Sub InsertPunchEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuInsertInTransaction.Click, cmnuInsertOutTransaction.Click, mnuInsertOutTransaction.Click, mnuInsertInTransaction.Click, btnInsertOUT.Click, btnInsertIN.Click
        If Not tpSysInfo.EditEnabled Then
            Dim dia As New DiaReadonly
            dia.Show()
            Try
                dgvTrans.Rows(dgvTrans.CurrentRow.Index).Selected = False
            Catch
            End Try
            Exit Sub
        End If
        Me.FirstScrollPosition = dgvTrans.FirstDisplayedScrollingRowIndex
        Dim inOrOut As Integer

        ' The direction is taken from the late-bound Text of the sender. Only the exact captions
        ' "Insert In Transaction..." and "Insert IN" give 1. Any other text, including a changed
        ' caption, gives 0.
        If sender.text = "Insert In Transaction..." Or sender.text = "Insert IN" Then
            inOrOut = 1
        Else
            inOrOut = 0
        End If

        Dim tmpDate As Date
        Dim tmpStation As String
        If dgvTrans.SelectedRows.Count > 0 Then
            tmpDate = CDate(dgvTrans.SelectedRows.Item(0).Cells("ColCalcAsTransDate").Value)
            If IsDBNull(dgvTrans.SelectedRows.Item(0).Cells("ColStationName").Value) Then
                tmpStation = TPDefaultSystemStation
            Else
                tmpStation = CStr(dgvTrans.SelectedRows.Item(0).Cells("ColStationName").Value)
            End If
        Else
            tmpDate = Nothing
            tmpStation = TPDefaultSystemStation
        End If

        Me.multiSelected = False
        lblTotalHours.Visible = False
        If Me.lastSelectedTransactionIdx = -1 AndAlso Me.currentProfile <> 0 Then
            Dim inOut As New InsertPunchTransaction(Me.currentProfile, inOrOut, tmpDate, tmpStation)
            ' After the dialog closes, the handler reads the form field returnTransactionIdx
            ' rather than a return value from ShowDialog.
            inOut.ShowDialog()
        ElseIf Me.lastSelectedTransactionIdx > 0 Then
            Dim profileIdx As Double = taTransactions1.GetProfileIdx(Me.lastSelectedTransactionIdx)
            Dim inOut As New InsertPunchTransaction(profileIdx, inOrOut, tmpDate, tmpStation)
            inOut.ShowDialog()
        ElseIf (Me.lastSelectedTransactionIdx = -1 OrElse dgvTrans.RowCount = 0 OrElse Not CanEditCurrentRow(Me.lastSelectedTransactionIdx)) Then
            'this is supposed to happen when there are no transactions..
            Dim inOut As New InsertPunchTransaction(0, inOrOut, tmpDate, tmpStation)
            inOut.ShowDialog()
        Else
            Dim inOut As New InsertPunchTransaction(dgvTrans.Item("ptrProfile", dgvTrans.CurrentRow.Index).Value, inOrOut, tmpDate, tmpStation)
            inOut.ShowDialog()
        End If
        Cursor.Current = Cursors.WaitCursor

        If returnTransactionIdx <> -1 Then
            Me.lastSelectedTransactionIdx = returnTransactionIdx
            ' Finds and selects the grid row whose key matches the new transaction, stopping at
            ' the first match. This happens before DisplayDGVTrans rebuilds the grid.
            For i As Integer = 0 To dgvTrans.Rows.Count - 1
                If dgvTrans.Rows(i).Cells("colidxTransaction").Value = Me.lastSelectedTransactionIdx Then
                    dgvTrans.Rows(i).Selected = True
                    dgvTrans.CurrentCell = dgvTrans.Rows(i).Cells(GetVisibleDGVTransCell(i))
                    Exit For
                End If
            Next
        End If
        DisplayDGVTrans(TPDataPath.currentPayPeriod)
        DisplayDGVProfile()
    End Sub

    Private Function CanEditCurrentRow(ByVal idxTrans As Double) As Boolean
        'this needs to read the dgvTrans to see if the row that was selected
        'ColCanEditRow is checked then return true, otherwise false
        For i As Integer = 0 To dgvTrans.RowCount - 1
            ' The key is compared against every grid row, and the first matching row decides the
            ' result. A key found in no row returns False, which sends the insert handlers to
            ' profile 0.
            If dgvTrans.Item("ColIdxTransaction", i).Value = idxTrans AndAlso dgvTrans.Item("ColCanEditRow", i).Value Then
                Return True
            End If
        Next

        Return False
    End Function

    Private Sub dgvProfile_CellMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgvProfile.CellMouseUp
        ' A RowIndex of -1 means a header click. It clears the profile grid selection and sets
        ' lastSelectedTransactionIdx to -1, so the next insert uses currentProfile or profile 0.
        If e.RowIndex = -1 Then
            'Defect 457
            Dim cell As Object
            For Each cell In dgvProfile.SelectedCells
                cell.Selected = False
            Next
            lastSelectedTransactionIdx = -1
        End If
    End Sub

    Private Sub AutoLunchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAutoLunchSetup.Click
        Dim frmAutoLunch As New SetupAutoLunch
        frmAutoLunch.ShowDialog()
    End Sub

    Private Sub dgvProfileDoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvProfile.DoubleClick
        ' Ignores double-clicks when the profile grid has no current row, since ModifyProfile
        ' reads CurrentRow.Index.
        If dgvProfile.CurrentRow Is Nothing OrElse dgvProfile.CurrentRow.Index < 0 Then Exit Sub
        ModifyProfile()
    End Sub

    Private Sub toolStripMenuDeleteFromcmsDVGProfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuDeleteProfile.Click
        If Not tpSysInfo.EditEnabled Then
            Dim dia As New DiaReadonly
            dia.Show()
            Try
                dgvProfile.Rows(dgvProfile.CurrentRow.Index).Selected = False
            Catch
            End Try
            Exit Sub
        End If

        Dim saveProfileChop As Double
        Dim numTrans As Nullable(Of Integer)
        ' GetTransCountByPtrProfileIdx returns a nullable count. A Nothing count makes the
        ' comparison Nothing, which If treats as False, so deletion goes on.
        numTrans = taTransactions.GetTransCountByPtrProfileIdx(currentProfile)
        If numTrans > 0 Then
            'if transactions exist for this profile, dont let them delete it.. explain why!
            MsgBox(ml_string(1169, "This profile cannot be deleted because there are transactions associated with this profile in Current Transactions!") & Chr(13) & Chr(10) & Chr(13) & Chr(10) & ml_string(1170, "Delete or extract the associated transactions and try again."), MsgBoxStyle.Information)
            Exit Sub
        End If

        Dim dtProfile As DataTable
        Dim i As Integer

        dtProfile = taTransactions.GetByProfile(currentProfile)
        ' Each key returned by GetByProfile for currentProfile is removed with one
        ' DeleteTransByIdx call per row.
        For i = 0 To dtProfile.Rows.Count - 1
            Dim saveTransChop As Double = dtProfile.Rows(i)("idxTransaction")
            taTransactions.DeleteTransByIdx(saveTransChop)
        Next

        ' The prompt uses the trimmed NameLong of the current profile row's bound item.
        Dim strMessage As String = ml_string(1171, "Are you sure you want to delete ") & Trim(CStr(dgvProfile.Rows(dgvProfile.CurrentRow.Index).DataBoundItem("NameLong"))) & "?"
        If MessageBox.Show(strMessage, "Confirm Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.No Then
            Exit Sub
        End If
        Cursor.Current = Cursors.WaitCursor
        Me.Enabled = False

        'Defect 1124 ... added
        taTransactions.FillByPtrProfile(dsTransaction.tblTransactions1, currentProfile)
        Dim dtblTransByProfile As DSTransaction.tblTransactions1DataTable
        dtblTransByProfile = dsTransaction.tblTransactions1

        If dtblTransByProfile.Rows.Count > 0 Then   'Defect 1232
            For i = 0 To dtblTransByProfile.Rows.Count - 1
                ' DataRow.Delete on filled rows only marks them Deleted and leaves them in Rows,
                ' so the forward index loop visits every row. Update then sends the deletions to
                ' the database.
                dtblTransByProfile.Rows(i).Delete()
            Next
            taTransactions.Update(dtblTransByProfile)
        End If
        ' The person key and user ID are read before DeleteByIdx removes the profile row they come
        ' from.
        saveProfileChop = taProfile.GetPtrPerson(CDbl(currentProfile))
        'Defect 2027 
        Dim userId As Integer
        userId = CInt(taProfile.GetUserIDByIdx(currentProfile))

        taProfile.DeleteByIdx(currentProfile)

        Dim dtblProfilesByPerson As DSTransaction.tblProfileDataTable
        taProfile.FillByPerson(dsTransaction.tblProfile, saveProfileChop)
        dtblProfilesByPerson = dsTransaction.tblProfile
        ' The person record is deleted only when no profile still points to it.
        If dtblProfilesByPerson.Rows.Count = 0 Then
            taPerson.DeleteByIdx(saveProfileChop)
        End If


        'If we are a cloud connected DB we need to delete this .CSV cloud file.
        If tpSysInfo.CloudConnection Then
            ' The cloud file name is the user ID padded to four digits. For example, 42 becomes
            ' "0042.csv", while 12345 stays "12345.csv".
            Dim baseFileName As String = userId.ToString.PadLeft(4, "0"c) & ".csv"

            Dim filePath As String = Path.Combine(tpCloudPath.Root, baseFileName)
            ' The file under tpCloudPath.Root is deleted only if it exists.
            If System.IO.File.Exists(filePath) Then
                System.IO.File.Delete(filePath)
            End If
        End If

        Me.Enabled = True

        DisplayDGVProfile()

    End Sub

    Private Sub toolStripMenuModifyFromcmsDVGProfile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmnuModifyProfile.Click
        ' Adds a wait cursor and a disabled form around ModifyProfile, which enables the form
        ' again itself before returning.
        Cursor.Current = Cursors.WaitCursor
        Me.Enabled = False
        ModifyProfile()
        Me.Enabled = True
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Requires dgvProfile.CurrentRow to be set. It makes that row's Colidx the currentProfile,
    ''' clears the remembered transaction, edits the profile modally, redraws the grid, reselects
    ''' the same row index and shows that profile's hours.
    ''' </summary>
    Private Sub ModifyProfile()
        If tpSysInfo.EditEnabled Then
            Dim CurrentProfileRowNo As Integer = dgvProfile.CurrentRow.Index
            Me.currentProfile = dgvProfile("Colidx", CurrentProfileRowNo).Value
            Me.lastSelectedTransactionIdx = -1
            Me.Enabled = False
            Dim frmModifyProfile As New AddOrEditProfile_StandardOnly(Me.currentProfile)
            frmModifyProfile.ShowDialog()
            Cursor.Current = Cursors.WaitCursor
            DisplayDGVProfile()
            ' Row 0 is cleared before the saved index is selected. This assumes the redrawn grid
            ' keeps the same row order, so the saved index still points at the edited profile.
            dgvProfile.Rows(0).Selected = False
            dgvProfile.Rows(CurrentProfileRowNo).Selected = True
            lblTotalHours.Visible = True
            ' Total hours come from GetHours called with the profile's NameLong. The label turns
            ' red while multiSelected is set.
            lblTotalHours.Text = GetHours(taProfile.GetNameLong(Me.currentProfile))
            If Me.multiSelected Then
                lblTotalHours.ForeColor = Color.Red
            Else
                lblTotalHours.ForeColor = Color.Black
            End If
        Else
            Dim dia As New DiaReadonly
            dia.ShowDialog()
        End If
        Me.Enabled = True
    End Sub

    Private Sub ChangePastPeriodDatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuChangePastPeriodDates.Click
        ' The current connection string is saved so the cancel and conflict paths can restore it.
        Dim defaultConnectString As String = My.Settings.ZalvaRexConnectionString
        'prompt to pick previous period given directory...
        Dim frmDirectory As New DiaOpenPayPeriod(True)
        Dim pastPeriodPath As String = frmDirectory.GetPastPeriodString
        Dim strPeriodName As String = Path.GetFileName(pastPeriodPath)
        ' An empty path means no past period was chosen. The handler exits before any setting is
        ' changed.
        If pastPeriodPath = "" Then
            Exit Sub
        End If

        'connect to it
        My.Settings("ZalvaRexConnectionString") = TPChangeDatabaseDataSource(My.Settings("ZalvaRexConnectionString"), pastPeriodPath & "\tpData.mdb")
        ' Every change to the connection string is saved and followed by UpdateTableAtapters
        ' before the next database read.
        My.Settings.Save()
        UpdateTableAtapters()

        'display the start and end dates as validate values, prompt to change, validate changes, return choice
        Dim defaultStartDate As Date = taSystem.GetStartDate()
        Dim defaultEndDate As Date = taSystem.GetEndDate()
        Dim frmNewStartAndEndDates As New SelectStartAndEndDates(strPeriodName, defaultStartDate, defaultEndDate)
        Dim dates() As Date = frmNewStartAndEndDates.GetDates

        'change the dates in tpsys
        If frmNewStartAndEndDates.DialogResult = System.Windows.Forms.DialogResult.Cancel Then
            My.Settings("ZalvaRexConnectionString") = defaultConnectString
            My.Settings.Save()
            UpdateTableAtapters()
            Exit Sub
        End If

        'rename the directory based on new dates returned
        Dim strDirectoryName As String = Format(dates(0), "yyyy-MM-dd") & " to " & Format(dates(1), "yyyy-MM-dd")
        Dim pathToRename As String = Path.GetDirectoryName(pastPeriodPath) & "\" & strDirectoryName
        'another period already has a folder of these dates: change neither period
        If Directory.Exists(pathToRename) AndAlso strDirectoryName <> strPeriodName Then
            MsgBox(ml_string(1085, "Directory already exists."), MsgBoxStyle.Information)
            My.Settings("ZalvaRexConnectionString") = defaultConnectString
            My.Settings.Save()
            UpdateTableAtapters()
            Exit Sub
        End If
        'update the connection and table adapters to use new period names
        Cursor.Current = Cursors.WaitCursor
        Me.Enabled = False
        ' The new dates are written to the past period's database before its folder is renamed.
        taSystem.SetStartDate(dates(0))
        taSystem.SetEndDate(dates(1))

        'check to see if directory already corresponds to this period's new dates...
        If Not Directory.Exists(pathToRename) Then
            'if rename directory name to the new selected dates
            Directory.CreateDirectory(pathToRename)

            ' tpData.mdb is moved into the new folder. The old folder is then deleted recursively,
            ' together with anything else left in it.
            Directory.Move(pastPeriodPath & "\tpData.mdb", pathToRename & "\tpData.mdb")
            Directory.Delete(pastPeriodPath, True)
        End If
        'point again to the tpdata.mdb in directory wits new name...
        TPDataPath.Database = pathToRename & "\tpData.mdb"
        My.Settings("ZalvaRexConnectionString") = TPChangeDatabaseDataSource(My.Settings("ZalvaRexConnectionString"), pathToRename & "\tpData.mdb")
        My.Settings.Save()
        UpdateTableAtapters()

        ' currentPayPeriod is set to False because a past period is now open. The title shows the
        ' dates read back from that database.
        TPDataPath.currentPayPeriod = False
        Me.Text = ml_string(1159, "Pay Period:  ") & taSystem.GetStartDate.ToShortDateString & ml_string(1160, " - to -  ") & taSystem.GetEndDate.ToShortDateString
        Me.Enabled = True
        Cursor.Current = Cursors.Default
        DisplayDGVTrans(TPDataPath.currentPayPeriod)
        DisplayDGVProfile()
    End Sub

    Private Sub ChangeDefaultPayPeriodBuffersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuInOutBufferSetup.Click
        ' Opens the buffer setup dialog modally and does nothing further after it closes.
        Dim dia As New ModifyDefaultPayPeriodBuffers
        dia.ShowDialog()
    End Sub
End Class
