Partial Public Class AddOrEditShift
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Minutes from one picker's time to another's; a time earlier than the start counts as the next day.
    ''' </summary>
    Private Function MinutesBetween(ByVal fromTime As Date, ByVal toTime As Date) As Integer
        ' The difference of the two times of day in minutes, with dates ignored; a negative result
        ' wraps by a full day, so a night shift from 22:00 (1320) to 06:00 (360) gives -960 + 1440
        ' = 480 minutes. Equal times give 0, not 24 hours, and CInt rounds any leftover seconds to
        ' the nearest minute.
        Dim m As Integer = CInt(toTime.TimeOfDay.TotalMinutes - fromTime.TimeOfDay.TotalMinutes)
        If m < 0 Then m += 24 * 60
        Return m
    End Function

    Private Sub ShiftBegin_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpSbMon.ValueChanged, dtpSbTue.ValueChanged, dtpSbWed.ValueChanged, dtpSbThu.ValueChanged, dtpSbFri.ValueChanged, dtpSbSat.ValueChanged, dtpSbSun.ValueChanged
        ' Pickers set while the form loads would fire this handler too; the doneLoading guard
        ' keeps those values from being recomputed until loading is over.
        If Not doneLoading Then Exit Sub
        ' Each picker's Tag holds its day index, 0 for Monday through 6 for Sunday, which is the
        ' index into the per-day picker and label lists.
        SetShiftLengths(sender, CInt(sender.tag))
    End Sub

    Private Sub ShiftEnd_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpSeMon.ValueChanged, dtpSeTue.ValueChanged, dtpSeWed.ValueChanged, dtpSeThu.ValueChanged, dtpSeFri.ValueChanged, dtpSeSat.ValueChanged, dtpSeSun.ValueChanged
        If Not doneLoading Then Exit Sub
        ' The day index comes from the Tag of whichever picker changed, so the same code serves
        ' the end, lunch-out and lunch-in pickers.
        Dim i As Integer = CInt(sender.tag)
        ' Paid hours are the span from shift begin to shift end, minus the lunch span when lunches
        ' are on. Example: 08:00 to 17:00 is 540 minutes, a 12:00 to 12:30 lunch is 30, and 510 /
        ' 60 shows as "8.50".
        Dim shiftLength As Integer = MinutesBetween(listSbDay(i).Value, listSeDay(i).Value)
        If enableLunches Then shiftLength -= MinutesBetween(listLbDay(i).Value, listLeDay(i).Value)
        listDayShiftOut(i).Text = Format(shiftLength / 60, "0.00")
    End Sub

    Private Sub LunchOut_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpLbMon.ValueChanged, dtpLbTue.ValueChanged, dtpLbWed.ValueChanged, dtpLbThu.ValueChanged, dtpLbFri.ValueChanged, dtpLbSat.ValueChanged, dtpLbSun.ValueChanged
        If Not doneLoading Then Exit Sub
        Dim i As Integer = CInt(sender.tag)
        ' The lunch-out label shows hours from shift begin to lunch begin, so 08:00 to 12:00 shows
        ' "4.00".
        listDayLunchOut(i).Text = Format(MinutesBetween(listSbDay(i).Value, listLbDay(i).Value) / 60, "0.00")
        ' Only calls with event args also refresh the day's shift total; a call with e set to
        ' Nothing updates just this label.
        If e IsNot Nothing Then ShiftEnd_ValueChanged(sender, e)
    End Sub

    Private Sub LunchIn_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpLeMon.ValueChanged, dtpLeTue.ValueChanged, dtpLeWed.ValueChanged, dtpLeThu.ValueChanged, dtpLeFri.ValueChanged, dtpLeSat.ValueChanged, dtpLeSun.ValueChanged
        If Not doneLoading Then Exit Sub
        Dim i As Integer = CInt(sender.tag)
        ' The lunch-in label shows the lunch's own length, from lunch begin to lunch end, wrapping
        ' past midnight like every span here.
        listDayLunchIn(i).Text = Format(MinutesBetween(listLbDay(i).Value, listLeDay(i).Value) / 60, "0.00")
        If e IsNot Nothing Then ShiftEnd_ValueChanged(sender, e)
    End Sub

    Private Sub cboxDay_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboxMonday.Click, cboxTuesday.Click, cboxWednesday.Click, cboxThursday.Click, cboxFriday.Click, cboxSaturday.Click, cboxSunday.Click
        anyCboxDay_click(sender, e)
    End Sub

    Private Sub cboxDay_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboxMonday.CheckedChanged, cboxTuesday.CheckedChanged, cboxWednesday.CheckedChanged, cboxThursday.CheckedChanged, cboxFriday.CheckedChanged, cboxSaturday.CheckedChanged, cboxSunday.CheckedChanged
        ' CheckedChanged can fire before the day checkbox list has been filled, and indexing it
        ' then would fail, so the handler waits for the list.
        If listCboxDay Is Nothing Then Exit Sub
        EnableDayPickers(CInt(sender.tag))
    End Sub

    Private Sub EnableDayPickers(ByVal i As Integer)
        ' Begin and end pickers follow the day's checkbox alone, while the lunch pickers also need
        ' lunches switched on; an unchecked day disables all four.
        listSbDay(i).Enabled = listCboxDay(i).Checked
        listSeDay(i).Enabled = listCboxDay(i).Checked
        listLbDay(i).Enabled = listCboxDay(i).Checked And enableLunches
        listLeDay(i).Enabled = listCboxDay(i).Checked And enableLunches
    End Sub

    Private Sub rbIncludeLunches_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbIncludeLunchesYes.CheckedChanged, rbIncludeLunchesNo.CheckedChanged
        ' The flag is set before the loop, because both EnableDayPickers and the length
        ' calculation read it and must see the new choice.
        enableLunches = rbIncludeLunchesYes.Checked
        gbAllLunches.Enabled = enableLunches
        If listCboxDay Is Nothing Then Exit Sub
        For i As Integer = 0 To 6
            EnableDayPickers(i)
            ' Shift lengths are refreshed only for checked days, passing the day's begin picker as
            ' the sender, as its own ValueChanged event would.
            If listCboxDay(i).Checked Then SetShiftLengths(listSbDay(i), i)
        Next
    End Sub

    Private Sub chkEnableIgnore_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkEnableIgnore.CheckedChanged
        ' The break-penalty group is usable only while the ignore option is checked.
        gboxBreakPenalty.Enabled = chkEnableIgnore.Checked
    End Sub

    Private Sub chkDeduction_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDeduction.CheckedChanged
        ' The deduction amount can be edited only while deductions are checked.
        nudDeduction.Enabled = chkDeduction.Checked
    End Sub

    ''' <summary>
    ''' Keeps the shift's BreakTime and ExcessTime (break plus deduction) in step with the two boxes;
    ''' joined at the end of Load, so the boxes set from the row don't write back into it.
    ''' </summary>
    Private Sub nudBreaktimeOrDeduction_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Example: a 15-minute break and a 10-minute deduction store BreakTime 15 and ExcessTime
        ' 25; CInt rounds any fractional Decimal values.
        bsTblShift.Current.Item("BreakTime") = CInt(nudBreaktime.Value)
        bsTblShift.Current.Item("ExcessTime") = CInt(nudBreaktime.Value + nudDeduction.Value)
    End Sub

    Private Sub lblMon1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblMon1.Click

    End Sub

    Private Sub cbSnap_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbBeforeShiftInSnap.CheckedChanged, cbAfterShiftInSnap.CheckedChanged, cbBeforeShiftOutSnap.CheckedChanged, cbAfterShiftOutSnap.CheckedChanged, cbBeforeLunchInSnap.CheckedChanged, cbAfterLunchInSnap.CheckedChanged, cbBeforeLunchOutSnap.CheckedChanged, cbAfterLunchOutSnap.CheckedChanged
        ' Every one of the eight checkboxes runs the whole block, so the result depends only on
        ' the current check states, not on which box raised the event.
        numUDSnapBeforeShiftIn.Enabled = cbBeforeShiftInSnap.Checked
        numUDSnapAfterShiftIn.Enabled = cbAfterShiftInSnap.Checked
        numUDSnapBeforeShiftOut.Enabled = cbBeforeShiftOutSnap.Checked
        numUDSnapAfterShiftOut.Enabled = cbAfterShiftOutSnap.Checked
        numUDSnapBeforeLunchIn.Enabled = cbBeforeLunchInSnap.Checked
        numUDSnapAfterLunchIn.Enabled = cbAfterLunchInSnap.Checked
        numUDSnapBeforeLunchOut.Enabled = cbBeforeLunchOutSnap.Checked
        numUDSnapAfterLunchOut.Enabled = cbAfterLunchOutSnap.Checked
    End Sub

    Private Sub cbEarlyLate_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbBeforeShiftInEarlyLate.CheckedChanged, cbAfterShiftInEarlyLate.CheckedChanged, cbBeforeShiftOutEarlyLate.CheckedChanged, cbAfterShiftOutEarlyLate.CheckedChanged, cbBeforeLunchInEarlyLate.CheckedChanged, cbAfterLunchInEarlyLate.CheckedChanged, cbBeforeLunchOutEarlyLate.CheckedChanged, cbAfterLunchOutEarlyLate.CheckedChanged
        numUDEarlyLateBeforeShiftIn.Enabled = cbBeforeShiftInEarlyLate.Checked
        numUDEarlyLateAfterShiftIn.Enabled = cbAfterShiftInEarlyLate.Checked
        numUDEarlyLateBeforeShiftOut.Enabled = cbBeforeShiftOutEarlyLate.Checked
        numUDEarlyLateAfterShiftOut.Enabled = cbAfterShiftOutEarlyLate.Checked
        numUDEarlyLateBeforeLunchIn.Enabled = cbBeforeLunchInEarlyLate.Checked
        numUDEarlyLateAfterLunchIn.Enabled = cbAfterLunchInEarlyLate.Checked
        numUDEarlyLateBeforeLunchOut.Enabled = cbBeforeLunchOutEarlyLate.Checked
        numUDEarlyLateAfterLunchOut.Enabled = cbAfterLunchOutEarlyLate.Checked
    End Sub

    Private Sub btnSetAllSnap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetAllSnap.Click
        For Each nud As NumericUpDown In New NumericUpDown() {numUDSnapBeforeShiftIn, numUDSnapAfterShiftIn, numUDSnapBeforeShiftOut, numUDSnapAfterShiftOut, _
                                                             numUDSnapBeforeLunchIn, numUDSnapAfterLunchIn, numUDSnapBeforeLunchOut, numUDSnapAfterLunchOut}
            ' Setting Value outside a NumericUpDown's Minimum and Maximum throws, so the range of
            ' the "all" box must fit inside each target's range.
            nud.Value = numUDSnapAll.Value
        Next
    End Sub

    Private Sub btnSetAllEarlyLate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetAllEarlyLate.Click
        For Each nud As NumericUpDown In New NumericUpDown() {numUDEarlyLateBeforeShiftIn, numUDEarlyLateAfterShiftIn, numUDEarlyLateBeforeShiftOut, numUDEarlyLateAfterShiftOut, _
                                                             numUDEarlyLateBeforeLunchIn, numUDEarlyLateAfterLunchIn, numUDEarlyLateBeforeLunchOut, numUDEarlyLateAfterLunchOut}
            nud.Value = numUDEarlyLateAll.Value
        Next
    End Sub

    Private Sub txtShiftName_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtShiftName.Leave
        txtShiftName.Text = txtShiftName.Text.Trim
    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        Dim FullFilePath As String = tpAppPath.Root & "\Help-Pro-Enterprise\Definitions\Shifts.htm"
        ' Retail installs use their own help folder; every other install uses the Pro-Enterprise
        ' one.
        If tpSysInfo.Retail Then FullFilePath = tpAppPath.Root & "\Help-Retail\Definitions\Shifts.htm"
        Try
            ' Backslashes are turned into forward slashes and the path is quoted so paths with
            ' spaces stay one argument to xdg-open; the Catch covers a failure to start that
            ' process.
            System.Diagnostics.Process.Start("xdg-open", """" & FullFilePath.Replace("\", "/") & """")
        Catch
            MsgBox(ml_string(951, "Error opening the file: ") & vbCrLf & vbCrLf & FullFilePath, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub btnQuitSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuitSave.Click
        Dim days() As String = {"Mon", "Tue", "Wed", "Thu", "Fri", "Sat", "Sun"}
        ' Trimming first means a name of only spaces counts as empty and the duplicate check
        ' compares the trimmed name.
        txtShiftName.Text = txtShiftName.Text.Trim

        If txtShiftName.Text = "" Then
            MessageBox.Show("You must enter a name of a Shift.", ml_string(935, "Required field missing"), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtShiftName.Select()
            Exit Sub
        End If
        ' Chr(34) is the double quote and Chr(42) the star named in the message.
        If txtShiftName.Text.Contains(Chr(34)) OrElse txtShiftName.Text.Contains(Chr(42)) Then
            MessageBox.Show("The name of a Shift may not contain a" & Chr(13) & ml_string(937, "double quote or a star"), ml_string(938, "Illegal character"), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtShiftName.Select()
            Exit Sub
        End If
        ' New shifts and renamed ones must not match any listed shift name; an edited shift that
        ' keeps its name passes, and on a duplicate the box is cleared for a fresh entry.
        If (idx = 0 OrElse txtShiftName.Text <> originalName) AndAlso allShiftNames.Contains(txtShiftName.Text) Then
            MessageBox.Show("You must enter a unique Shift name.", ml_string(940, "Please try again"), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtShiftName.Text = ""
            txtShiftName.Select()
            Exit Sub
        End If

        With bsTblShift.Current
            If idx = 0 Then
                ' As for pay types: the very first shift is the default with key 1.
                If upperBoundAllShiftNames < 0 Then
                    .Item("idxShift") = 1
                    .Item("SortPriority") = 1
                Else
                    ' Any later shift gets a generated key and sort priority 2, after the default.
                    .Item("idxShift") = TPGENPRIMARYKEY()
                    .Item("SortPriority") = 2
                End If
                ' These defaults are written only for new rows; an edited shift keeps its stored
                ' values.
                .Item("ptrCustomShift") = 0
                .Item("EnableAuto") = False
                .Item("Deleted") = False
            End If
            .Item("NameShift") = txtShiftName.Text
            .Item("EnableLunches") = enableLunches
            ' Column names are built from the day prefixes, so i = 2 writes EnableWed, BeginWed,
            ' EndWed, LunchBeginWed and LunchEndWed; the days array must stay in the same order as
            ' the picker lists and their Tags. Lunch times are stored even when lunches are off.
            For i As Integer = 0 To 6
                .Item("Enable" & days(i)) = listCboxDay(i).Checked
                .Item("Begin" & days(i)) = listSbDay(i).Value
                .Item("End" & days(i)) = listSeDay(i).Value
                .Item("LunchBegin" & days(i)) = listLbDay(i).Value
                .Item("LunchEnd" & days(i)) = listLeDay(i).Value
            Next
            .Item("DayBoundary") = dtpDayBoundary.Value
            .Item("EnableIgnore") = chkEnableIgnore.Checked
            .Item("BreakTime") = CInt(nudBreaktime.Value)
            .Item("EnableExcess") = chkDeduction.Checked
            ' ExcessTime is computed the same way as in the break and deduction handler, so the
            ' saved row matches whatever those boxes show.
            .Item("ExcessTime") = CInt(nudBreaktime.Value + nudDeduction.Value)

            ' Each snap and early/late rule stores its enable flag and its minutes together; the
            ' minutes are written even when the rule is disabled.
            .Item("SnapInBeforeEnable") = cbBeforeShiftInSnap.Checked : .Item("SnapInBeforeTime") = CInt(numUDSnapBeforeShiftIn.Value)
            .Item("SnapInAfterEnable") = cbAfterShiftInSnap.Checked : .Item("SnapInAfterTime") = CInt(numUDSnapAfterShiftIn.Value)
            .Item("SnapOutBeforeEnable") = cbBeforeShiftOutSnap.Checked : .Item("SnapOutBeforeTime") = CInt(numUDSnapBeforeShiftOut.Value)
            .Item("SnapOutAfterEnable") = cbAfterShiftOutSnap.Checked : .Item("SnapOutAfterTime") = CInt(numUDSnapAfterShiftOut.Value)
            .Item("SnapLunchInBeforeEnable") = cbBeforeLunchInSnap.Checked : .Item("SnapLunchInBeforeTime") = CInt(numUDSnapBeforeLunchIn.Value)
            .Item("SnapLunchInAfterEnable") = cbAfterLunchInSnap.Checked : .Item("SnapLunchInAfterTime") = CInt(numUDSnapAfterLunchIn.Value)
            .Item("SnapLunchOutBeforeEnable") = cbBeforeLunchOutSnap.Checked : .Item("SnapLunchOutBeforeTime") = CInt(numUDSnapBeforeLunchOut.Value)
            .Item("SnapLunchOutAfterEnable") = cbAfterLunchOutSnap.Checked : .Item("SnapLunchOutAfterTime") = CInt(numUDSnapAfterLunchOut.Value)

            .Item("InEarlyEnable") = cbBeforeShiftInEarlyLate.Checked : .Item("InEarlyTime") = CInt(numUDEarlyLateBeforeShiftIn.Value)
            .Item("InLateEnable") = cbAfterShiftInEarlyLate.Checked : .Item("InLateTime") = CInt(numUDEarlyLateAfterShiftIn.Value)
            .Item("OutEarlyEnable") = cbBeforeShiftOutEarlyLate.Checked : .Item("OutEarlyTime") = CInt(numUDEarlyLateBeforeShiftOut.Value)
            .Item("OutLateEnable") = cbAfterShiftOutEarlyLate.Checked : .Item("OutLateTime") = CInt(numUDEarlyLateAfterShiftOut.Value)
            .Item("LunchInEarlyEnable") = cbBeforeLunchInEarlyLate.Checked : .Item("LunchInEarlyTime") = CInt(numUDEarlyLateBeforeLunchIn.Value)
            .Item("LunchInLateEnable") = cbAfterLunchInEarlyLate.Checked : .Item("LunchInLateTime") = CInt(numUDEarlyLateAfterLunchIn.Value)
            .Item("LunchOutEarlyEnable") = cbBeforeLunchOutEarlyLate.Checked : .Item("LunchOutEarlyTime") = CInt(numUDEarlyLateBeforeLunchOut.Value)
            .Item("LunchOutLateEnable") = cbAfterLunchOutEarlyLate.Checked : .Item("LunchOutLateTime") = CInt(numUDEarlyLateAfterLunchOut.Value)
        End With

        ' Validate and EndEdit push any pending control and binding-source edits into the DataSet
        ' row; UpdateAll writes only what has reached the DataSet.
        Me.Validate()
        bsTblShift.EndEdit()
        tamAddOrEditShift.UpdateAll(dsSetup)
        ' A changed shift changes the totals of the profiles on it.
        tpRecalcChange_F = True
        ' A caller showing this form with ShowDialog gets OK only on this path, after the row has
        ' been written.
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

End Class
