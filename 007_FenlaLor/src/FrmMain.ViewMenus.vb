' Handles the main form's view switching, grid formatting, selection totals, purging of deleted
' records, holiday insertion and snap-to toggling. The menu items carry the logic: the view
' button, the data set button and the context menu item only call PerformClick on a menu item, and
' the checked state of mnuViewTrans records which view is showing. Grid events feed shared form
' fields. A mouse-up on dgvTrans sets multiSelected and fills lblTotalHours through GetHours, and
' a double-click on dgvProfileList stores lastSelectedProListIdx and FirstScrollPosition around
' ModifyProfile so the selection can be restored afterwards. Each change to transaction data is
' written through a table adapter and is followed by tpCalcProfile and DisplayDGVTrans, so the
' grid shows the recalculated totals.
Partial Public Class FrmMain
   Inherits System.Windows.Forms.Form

   ''' <summary>
   ''' Purges six tables in turn: profile, person, company, location, shift and department. For each
   ''' table, GetDeleted fills the dataset table, and the loop walks the matching binding source. A
   ''' row is deleted by its index only when the transaction adapter counts zero transactions for
   ''' it, so a row with, for example, 3 transactions is kept.
   ''' </summary>
   Private Sub PurgeDeletedRecords()
      ' These are declared As Object, so the Item lookups below are late-bound. The Double index
      ' matches the type the adapters' index parameters take.
      Dim objProfile, objPerson, objCompany, objLocation, objShift, objDepartment As Object
      Dim dblIdx As Double
      Dim iCount As Integer

      ' Runs the open-current handler with no sender or arguments before any of the table fills
      ' below.
      OpenCurrent(Nothing, Nothing)

      taProfile.GetDeleted(dsTransaction.tblProfile)
      For Each objProfile In bsProfile
         iCount = 0
         ' iCount is reset to zero on every pass and used only as the value to compare against, so
         ' the delete happens only when the count is exactly zero.
         If taTransactions1.GetCountProfile(objProfile.Item("idxProfile")) = iCount Then
            taProfile.DeleteByIdx(objProfile.Item("idxProfile"))
         End If
      Next

      taPerson.GetDeleted(dsTransaction.tblPerson)
      For Each objPerson In bsPerson
         iCount = 0
         If taTransactions1.GetCountPerson(objPerson.Item("idxPerson")) = iCount Then
            taPerson.DeleteByIdx(objPerson.Item("idxPerson"))
         End If
      Next

      taCompany.GetDeleted(dsTransaction.tblCompany)
      For Each objCompany In bsCompany
         dblIdx = objCompany.Item("idxCompany")
         ' Unlike the other loops, this one stores the actual count and then tests it, but the
         ' rule is the same: delete only when the count is 0.
         iCount = taTransactions1.GetCountCompany(dblIdx)
         If iCount = 0 Then
            taCompany.DeleteByIdx(dblIdx)
         End If
      Next

      taLocation.GetDeleted(dsTransaction.tblLocation)
      For Each objLocation In bsLocation
         dblIdx = objLocation.Item("idxLocation")
         iCount = 0
         If taTransactions1.GetCountLocation(dblIdx) = iCount Then
            taLocation.DeleteByIdx(dblIdx)
         End If
      Next

      taShift.GetDeleted(dsTransaction.tblShift)
      For Each objShift In bsShift
         dblIdx = objShift.Item("idxShift")
         If taTransactions1.GetCountShift(dblIdx) = 0 Then
            taShift.DeleteByIdx(dblIdx)
         End If
      Next

      taDepartment.GetDeleted(dsTransaction.tblDepartment)
      For Each objDepartment In bsDepartment
         dblIdx = objDepartment.Item("idxDepartment")
         iCount = 0
         If taTransactions1.GetCountDepartment(dblIdx) = iCount Then
            taDepartment.DeleteByIdx(dblIdx)
         End If
      Next

   End Sub

   'MODE ALL
   Private Sub FrmMain_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
      ' The Delete key acts only when at least one transaction row is selected. A user with edit
      ' rights reaches DeleteEventFromTransactions. Any other user gets a modeless read-only
      ' notice, and only the current row is unselected; other selected rows stay selected.
      If e.KeyCode = Keys.Delete Then
         'only allow delete if selected row(s)
         If dgvTrans.SelectedRows.Count > 0 Then
            'Only tpSupervisor can do a delete
            If tpSysInfo.EditEnabled Then
               DeleteEventFromTransactions(Nothing, Nothing)
            Else
               Dim dialog As New DiaReadonly
               dialog.Show()
               dgvTrans.Rows(dgvTrans.CurrentRow.Index).Selected = False
            End If
         End If
      End If
   End Sub

   ''' <summary>
   ''' Sums the minute columns of the selected transaction rows and formats them as hours after the
   ''' person's name. A RedX marker in any checked column makes the whole result the invalid-totals
   ''' message. A Dash marker means the row has no value, so it is skipped rather than added.
   ''' </summary>
   Private Function GetHours(ByVal person As String) As String
      Dim bTotalsValid As Boolean = True
      Dim strOutputString As String = ""
      Dim dblTransTotal As Double = 0
      Dim dblRegularTime As Double = 0
      Dim dblOT1Time As Double = 0
      Dim dblOT2Time As Double = 0
      Dim dblOT3Time As Double = 0
      Dim Index As Integer

      strOutputString = ""
      For Index = 0 To dgvTrans.SelectedRows.Count - 1
         'Check for Invalid Total
         If dgvTrans.SelectedRows(Index).DataBoundItem("TransTotal") = TP_TotalValues.RedX Then
            bTotalsValid = False
            Exit For
         End If
         ' Dash is compared before adding, because the marker is not a number that can be summed.
         If Not dgvTrans.SelectedRows(Index).DataBoundItem("TransTotal") = TP_TotalValues.Dash Then
            dblTransTotal += dgvTrans.SelectedRows(Index).DataBoundItem("TransTotal")
         End If
         If dgvTrans.SelectedRows(Index).DataBoundItem("RegularTime") = TP_TotalValues.RedX Then
            bTotalsValid = False
            Exit For
         End If
         If Not dgvTrans.SelectedRows(Index).DataBoundItem("RegularTime") = TP_TotalValues.Dash Then
            dblRegularTime += dgvTrans.SelectedRows(Index).DataBoundItem("RegularTime")
         End If
         'Check for Invalid OT1 Time
         If dgvTrans.SelectedRows(Index).DataBoundItem("OT1Total") = TP_TotalValues.RedX Then
            bTotalsValid = False
            Exit For
         End If
         If Not dgvTrans.SelectedRows(Index).DataBoundItem("OT1Total") = TP_TotalValues.Dash Then
            ' The marker test reads the OT1Total column, while the amount added comes from the OT1
            ' column. The same pattern holds for OT2 and OT3 below.
            dblOT1Time += dgvTrans.SelectedRows(Index).DataBoundItem("OT1")
         End If
         'Check for Invalid OT2 Time
         If dgvTrans.SelectedRows(Index).DataBoundItem("OT2Total") = TP_TotalValues.RedX Then
            bTotalsValid = False
            Exit For
         End If
         If Not dgvTrans.SelectedRows(Index).DataBoundItem("OT2Total") = TP_TotalValues.Dash Then
            dblOT2Time += dgvTrans.SelectedRows(Index).DataBoundItem("OT2")
         End If
         'Check for Invalid OT3 Time
         If dgvTrans.SelectedRows(Index).DataBoundItem("OT3Total") = TP_TotalValues.RedX Then
            bTotalsValid = False
            Exit For
         End If
         If Not dgvTrans.SelectedRows(Index).DataBoundItem("OT3Total") = TP_TotalValues.Dash Then
            dblOT3Time += dgvTrans.SelectedRows(Index).DataBoundItem("OT3")
         End If
      Next
      If bTotalsValid Then
         ' Minutes are divided by 60 and shown with two decimals. For example, regular values of
         ' 480 and 450 give 930 / 60 = "15.50". The labels come from MLString, with the English
         ' text as the fallback.
         Return person & MLString.ml_string(1172, ":   Regular Total: ") & Format(dblRegularTime / 60, "0.00") & MLString.ml_string(1173, "   OT1 Total: ") & Format(dblOT1Time / 60, "0.00") & MLString.ml_string(1174, "   OT2 Total: ") & Format(dblOT2Time / 60, "0.00") & MLString.ml_string(1175, "   OT3 Total: ") & Format(dblOT3Time / 60, "0.00")
      Else
         Return person & MLString.ml_string(1176, " There is an exception, totals are not valid.")
      End If
   End Function

   ''' <summary>
   ''' Recomputes the selection total after every mouse-up. The label is shown only while
   ''' currentProfile is nonzero. CadetBlue marks a total covering more than one selected row, and
   ''' black marks a single row.
   ''' </summary>
   Private Sub dgvTrans_CellMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgvTrans.CellMouseUp
      If dgvTrans.SelectedRows.Count > 1 Then
         multiSelected = True
      Else
         multiSelected = False
      End If

      If currentProfile <> 0 Then
         lblTotalHours.Visible = True
         lblTotalHours.Text = GetHours(taProfile.GetNameLong(currentProfile))
         If multiSelected Then
            lblTotalHours.ForeColor = Color.CadetBlue
         Else
            lblTotalHours.ForeColor = Color.Black
         End If
      Else
         lblTotalHours.Visible = False
      End If
   End Sub

   'MODE ALL
   Private Sub mnuProfileColSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuProfileColSelect.Click
      ' The column choice is applied only on OK: the profile view is saved, then the visible
      ' columns are reapplied. Cancelling leaves the grid unchanged.
      Dim dialog As New FrmColumnSelect("Profile")

      dialog.ShowDialog()
      If dialog.DialogResult = Windows.Forms.DialogResult.OK Then
         Me.TPSaveViewProfile()
         Me.tpVisibleColumns("Profile")
      End If
   End Sub

   'MODE ALL
   Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
      End
   End Sub

   'MODE ALL
   Private Sub dgvProfile_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgvProfile.CellFormatting
      ' The red name highlight is skipped while tpReportShow_F is set. Otherwise a profile name
      ' turns red when that row's ColX cell is true.
      If Not tpMod.tpReportShow_F Then
         Dim dgvColumnName As String = CType(sender, DataGridView).Columns(e.ColumnIndex).Name

         Select Case dgvColumnName
            Case "ColProfileName"
               If dgvProfile.Item("ColX", e.RowIndex).Value Then
                  e.CellStyle.ForeColor = Color.Red
               End If
         End Select
      End If
   End Sub

   'MODE ALL
   Private Sub mnuPCAdministration_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPCAdministration.Click
      Dim dialog As New DiaPCAdministration
      dialog.ShowDialog()
   End Sub

   'MODE ALL
   Private Sub mnuViewTrans_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewTrans.Click
      ' Mirrors mnuViewProfileList_Click, with the opposite visibility flags. The Checked state
      ' set here is what btnViewTransProfile_Click reads to decide which view to switch to.
      mnuViewTrans.Checked = True
      mnuViewProfileList.Checked = False

      FillProfileTable()  'Needed to make NameLong field display during Print on FrmReport
      ' The transaction grid is reloaded for the current pay period in both views, even when it is
      ' then hidden.
      DisplayDGVTrans(TPDataPath.currentPayPeriod)
      dgvTrans.Visible = True
      dgvProfile.Visible = True
      btnAllTrans.Visible = True
      dgvProfileList.Visible = False

      'Show the leave edit panel 
      pnlTransEdit.Visible = True
      pnlDataSets.Visible = True
      btnViewTransProfile.Text = "View Profiles"

      ' Exceptions are refreshed only when switching to the transaction view.
      UpdateExceptions()

   End Sub

   'MODE ALL
   Private Sub mnuViewProfileList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewProfileList.Click
      mnuViewTrans.Checked = False
      mnuViewProfileList.Checked = True

      FillProfileTable()  'Needed to make NameLong field display during Print on FrmReport
      DisplayDGVTrans(TPDataPath.currentPayPeriod)
      dgvTrans.Visible = False
      dgvProfile.Visible = False
      btnAllTrans.Visible = False
      dgvProfileList.Visible = True

      'Hide the leave edit panel 
      pnlTransEdit.Visible = False
      pnlDataSets.Visible = False
      btnViewTransProfile.Text = "View Transactions"
   End Sub

   Private Sub dgvProfileList_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvProfileList.CellDoubleClick

      ''''''''''''''''''''''''''''''''''''''''''
      'Code only works for ModMode 3
      ''''''''''''''''''''''''''''''''''''''''''
      Dim lastProListIdx As Double

      If dgvProfileList.CurrentRow Is Nothing Then Exit Sub
      ' The profile index is read from the current row, but nothing further uses it in this
      ' handler.
      lastProListIdx = dgvProfileList.Item("ColidxProfile", dgvProfileList.CurrentRow.Index).Value

   End Sub

   'MODE ALL
   Private Sub dgvProfileList_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgvProfileList.CellFormatting
      ' Display-only formatting: e.Value is replaced, and the bound data is not changed.
      Dim dgvColumnName As String = CType(sender, DataGridView).Columns(e.ColumnIndex).Name

      Select Case dgvColumnName
         Case "ColIDUser"
            If Not IsDBNull(e.Value) Then
               ' Pads the user ID to four digits, so 7 shows as "0007". A DBNull value is left as
               ' it is.
               e.Value = Format(e.Value, "0000")
            End If
         Case "ColPayRate"
            ' A zero pay rate shows as a dash. Any other rate is right-aligned in seven characters
            ' after the dollar sign, so 12.5 becomes "$  12.50".
            If e.Value = 0 Then
               e.Value = "-  "
            Else
               e.Value = "$" & FormatNumber(e.Value, 2).PadLeft(7, " ")
            End If
         Case "ColAutoLunch"
            If dgvProfileList.Item("ColAutoLunchEnable", e.RowIndex).Value = True Then
               ' Converts lunch minutes to hours: 90 gives 90 \ 60 = 1 plus 30 / 60 = 0.5, shown
               ' as "1.50". When ColAutoLunchEnable is not true, a dash is shown instead.
               e.Value = FormatNumber((e.Value \ 60) + ((e.Value Mod 60) / 60), 2)
            Else
               e.Value = "-   "
            End If
      End Select
   End Sub

   Private Sub btnViewTransProfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewTransProfile.Click
      ' Switches to whichever view is not currently checked, using the same menu handlers as the
      ' View menu.
      If mnuViewTrans.Checked Then
         mnuViewProfileList.PerformClick()
      Else
         mnuViewTrans.PerformClick()
      End If
   End Sub

   Private Sub dgvProfileList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvProfileList.DoubleClick
      Dim i As Integer

      ' The guard skips the handler when no row is current, such as after a double-click on a
      ' header area.
      If dgvProfileList.CurrentRow IsNot Nothing AndAlso dgvProfileList.CurrentRow.Index >= 0 Then

         FirstScrollPosition = dgvProfileList.FirstDisplayedScrollingRowIndex
         lastSelectedProListIdx = dgvProfileList.Item("ColIdxProfile", dgvProfileList.CurrentRow.Index).Value
         ModifyProfile()

         ' After ModifyProfile, each row is unselected in turn, and the row whose idxProfile
         ' equals the stored index is reselected, made current and scrolled back to its earlier
         ' position. If no row matches, every row ends up unselected.
         For i = 0 To dgvProfileList.RowCount - 1
            dgvProfileList.Rows(i).Selected = False
            If dgvProfileList.Rows(i).DataBoundItem("idxProfile") = lastSelectedProListIdx Then
               dgvProfileList.Rows(i).Selected = True
               dgvProfileList.CurrentCell = dgvProfileList.Rows(i).Cells(0)
               dgvProfileList.FirstDisplayedScrollingRowIndex = FirstScrollPosition
               Exit For
            End If
         Next
      End If
   End Sub

   'MODE 3 ONLY
   Private Sub mnuInsertAllHolidays_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuInsertAllHolidays.Click
      ' Holidays are inserted only if the last-holiday-date dialog returns OK. The progress
      ' dialog's result then picks the message: OK means time was inserted, and any other result
      ' means nothing was inserted. The Australian setting selects the public-holiday wording.
      Dim dialog As New DiaLastHolidayDate()
      dialog.ShowDialog()
      If dialog.DialogResult = Windows.Forms.DialogResult.OK Then
         Dim dg As New DiaHolidayProgress()
         dg.ShowDialog()
         If tpSysInfo.Australian Then
            If dg.DialogResult = Windows.Forms.DialogResult.OK Then
               MsgBox(MLString.ml_string(1177, "Insertion of Public Holiday time is complete!"), MsgBoxStyle.Information)
            Else
               MsgBox(MLString.ml_string(1178, "No Holiday time was inserted.") & vbCrLf & vbCrLf & MLString.ml_string(1179, "Either no public holidays were in the public holiday schedule since holidays were last inserted or no profiles qualified for public holiday pay."), MsgBoxStyle.Information)
            End If
         Else
            If dg.DialogResult = Windows.Forms.DialogResult.OK Then
               MsgBox(MLString.ml_string(1180, "Insertion of Holiday time is complete!"), MsgBoxStyle.Information)
            Else
               MsgBox(MLString.ml_string(1181, "No Holiday time was Inserted.") & vbCrLf & vbCrLf & MLString.ml_string(1182, "Either no holidays were in the holiday schedule since holidays were last inserted or no profiles qualified for holiday pay."), MsgBoxStyle.Information)
            End If
         End If
      End If
   End Sub

   'MODE ALL
   Private Sub mnuJobsite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuJobsite.Click
      Dim dialog As New FrmReport("Jobsite")
      dialog.ShowDialog()
   End Sub

   Private Sub btnOpenDataSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpenDataSet.Click
      ' The button caption is compared with the same localized string, so the text it currently
      ' shows decides between opening a past period and opening the current one.
      If btnOpenDataSet.Text = MLString.ml_string(525, "Open Past Pay Period...") Then
         mnuOpenPeriod.PerformClick()
      Else
         mnuOpenCurrent.PerformClick()
      End If
   End Sub

   'MODE ALL
   Private Sub mnuOntime_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuOntime.Click
      Dim dialog As New FrmReport("Ontime")

      dialog.ShowDialog()
   End Sub

   'MODE 3 ONLY
   Private Sub mnuToggleSnap_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuToggleSnap.Click
      ' Toggles snap-to for the last selected transaction. An already snapped transaction is reset
      ' so its calculated date equals its transaction date. Otherwise, snapping requires the
      ' profile's SnapToEnable to be set. A negative lastSelectedTransactionIdx means no
      ' transaction is selected.
      Dim profSnap As Boolean?
      Dim strptrShift As Double

      If lastSelectedTransactionIdx >= 0 Then
         'First make sure the transaction is not already snapped
         Dim tmpSnappedStatus = taTransactions1.GetSnapped(lastSelectedTransactionIdx)
         ' The unsnap path recalculates the profile and redisplays the grid, then returns early so
         ' the snapping steps below do not run.
         If tmpSnappedStatus Then
            taTransactions1.SetCalcDateToTransDate(lastSelectedTransactionIdx)
            'Redo Profile
            Call tpCalcProfile(currentProfile)
            DisplayDGVTrans(TPDataPath.currentPayPeriod)
            Return
         End If
         'Make sure profile can be snapped
         profSnap = taProfile.GetSnapToEnable(currentProfile)
         ' profSnap is a nullable Boolean, and a Nothing value counts as false here, so it leads
         ' to the not-enabled message.
         If profSnap Then
            'Remove the Leave unsnapped flag
            'This is so if resnap is turned on the profile will treat the transaction as snapped
            taTransactions1.ClearLeaveUnSnapped(lastSelectedTransactionIdx)

            'Must resolve the date just in case it is not equal to the trans date prior to adjust
            taDSTransTotalsTransactions.FillByIdx(dsTransTotals.tblTransactions, lastSelectedTransactionIdx)

            With dsTransTotals.tblTransactions
               If .Rows.Count > 0 Then
                  Dim rwTransaction As DataRow = .Rows(0)
                  With rwTransaction
                     ' The shift comes from the profile's shift pointer. If either the transaction
                     ' row or the shift row is missing, nothing is written and the profile is not
                     ' recalculated.
                     strptrShift = taProfile.GetPtrShift(currentProfile)
                     'Get the shift start time
                     taShift.FillByIdx(dsTransaction.tblShift, strptrShift)
                     With dsTransaction.tblShift
                        If .Rows.Count > 0 Then
                           Dim rwShift As DataRow = .Rows(0)

                           ' The new CalcAsTransDate is resolved from the transaction's status,
                           ' transaction date and snapped flag together with the shift row, then
                           ' saved through the adapter before the profile totals are recalculated.
                           rwTransaction("CalcAsTransDate") = TPResolveSnapTo2(rwTransaction("Status"), rwTransaction("TransDate"), rwTransaction("Snapped"), rwShift)
                           taDSTransTotalsTransactions.Update(dsTransTotals.tblTransactions)

                           'Redo Profile
                           Call tpCalcProfile(currentProfile)
                           DisplayDGVTrans(TPDataPath.currentPayPeriod)
                        End If
                     End With
                  End With
               End If
            End With
         Else
            MsgBox(MLString.ml_string(1183, "Snap-To is not enabled for this employee."), MsgBoxStyle.Information)
         End If
      Else
         MsgBox(MLString.ml_string(1184, "No transaction has been selected."), MsgBoxStyle.Information)
      End If
   End Sub

   Private Sub ToolStripMenuItemToggleSnapFromCmsDGVTrsancactions_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmnuToggleSnap.Click
      ' Routes the grid context menu item to the same handler as the main menu item, so both share
      ' one code path.
      mnuToggleSnap.PerformClick()
   End Sub

End Class
