Partial Public Class AddOrEditOvertime
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Gives the six day-part pointers of the current policy a value (0, switched off) where they
    ''' have none, so the day-part buttons and Cancel can read them.
    ''' </summary>
    Private Sub CreateNewDayParts()
        ' Column names are built from i, so i = 3 reads ptrDayPart3 and EnableDayPart3. A null
        ' pointer becomes 0 with its tier switched off. A stored pointer whose flag is null only
        ' gets False. A pointer with a set flag is left as it is. No flag is left null, so the Or
        ' test in GetDayPartPointers reads a Boolean rather than DBNull.
        For i As Integer = 1 To 6
            If System.DBNull.Value.Equals(bsTblOvertime.Current("ptrDayPart" & i)) Then
                bsTblOvertime.Current("ptrDayPart" & i) = 0
                bsTblOvertime.Current("EnableDayPart" & i) = False
            ElseIf System.DBNull.Value.Equals(bsTblOvertime.Current("EnableDayPart" & i)) Then
                bsTblOvertime.Current("EnableDayPart" & i) = False
            End If
        Next
    End Sub

    Private Sub btnQuitSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuitSave.Click
        ' Trimming first means a name of only spaces fails the empty test, and the trimmed text is
        ' what gets compared and stored.
        txtOvertimeName.Text = txtOvertimeName.Text.Trim

        If txtOvertimeName.Text = "" Then
            MessageBox.Show("You must enter a name of an Overtime Policy.", ml_string(935, "Required field missing"), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtOvertimeName.Select()
            ' Setting DialogResult back to None keeps the dialog open after a failed check, so the
            ' user can correct the name. The two checks below end the same way.
            Me.DialogResult = Windows.Forms.DialogResult.None
            Exit Sub
        End If
        ' Chr(34) is the double quote and Chr(42) the star named in the message.
        If txtOvertimeName.Text.Contains(Chr(34)) OrElse txtOvertimeName.Text.Contains(Chr(42)) Then
            MessageBox.Show("The name of an Overtime Policy may not contain a" & Chr(13) & ml_string(937, "double quote or a star"), ml_string(938, "Illegal character"), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtOvertimeName.Select()
            Me.DialogResult = Windows.Forms.DialogResult.None
            Exit Sub
        End If
        ' An edit that keeps its originalName skips this test, because that name is already in
        ' allOvertimeNames and would match itself. The array's Contains compares exactly, so
        ' "Standard" and "standard" count as different names.
        If (idx = 0 OrElse txtOvertimeName.Text <> originalName) AndAlso allOvertimeNames.Contains(txtOvertimeName.Text) Then
            MessageBox.Show("You must enter a unique Overtime Policy name.", ml_string(940, "Please try again"), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtOvertimeName.Text = ""
            txtOvertimeName.Select()
            Me.DialogResult = Windows.Forms.DialogResult.None
            Exit Sub
        End If

        With bsTblOvertime.Current
            ' Only a new row gets a key and a SortPriority, and an edited row keeps both.
            ' upperBoundAllOvertimeNames is -1 when Load found no policies.
            If idx = 0 Then
                ' As for pay types: the very first policy is the default with key 1.
                If upperBoundAllOvertimeNames < 0 Then
                    .Item("idxOvertime") = 1
                    .Item("SortPriority") = 1
                Else
                    ' Every later new policy gets a generated key and SortPriority 2, which leaves
                    ' priority 1 to the first.
                    .Item("idxOvertime") = TPGENPRIMARYKEY()
                    .Item("SortPriority") = 2
                End If
            End If
            .Item("NameOvertime") = txtOvertimeName.Text
            .Item("IncludeVacation") = rbVacationYes.Checked
            .Item("IncludeSick") = rbSickYes.Checked
            .Item("IncludeHoliday") = rbHolidayYes.Checked
            .Item("IncludePTO") = rbPTOYes.Checked
            .Item("IncludeJury") = rbJuryYes.Checked
            .Item("IncludeBereavement") = rbBereaverYes.Checked

            ' The Hours columns get the minute counts kept in the fields, not the hour text in the
            ' boxes, so 8 hours is written as 480.
            .Item("Rate1Multiplier") = CDbl(txtTimesRate1.Text)
            .Item("Rate1DayEnable") = cboxByDayEnabledRate1.Checked : .Item("Rate1DayHours") = inMinutesByDayOverRate1
            .Item("Rate1WeekEnable") = cboxByWeekEnabledRate1.Checked : .Item("Rate1WeekHours") = inMinutestByWeekOverRate1
            .Item("Rate1HolidayEnable") = cboxByHolidayRate1.Checked : .Item("Rate1HolidayHours") = inMinutestHolidayRate1
            .Item("Rate17thDayEnable") = cboxBy7thDayRate1.Checked : .Item("Rate17thDayHours") = inMinutest7thDayRate1
            .Item("Rate16thDayEnable") = cboxBy6thDayRate1.Checked : .Item("Rate16thDayHours") = inMinutest6thDayRate1
            .Item("Rate1SatEnable") = cboxBySaturdayRate1.Checked : .Item("Rate1SatHours") = inMinutestSaturdayRate1
            .Item("Rate1SunEnable") = cboxBySundayRate1.Checked : .Item("Rate1SunHours") = inMinutestSundayRate1

            .Item("Rate2Multiplier") = CDbl(txtTimesRate2.Text)
            .Item("Rate2DayEnable") = cboxByDayEnabledRate2.Checked : .Item("Rate2DayHours") = inMinutestByDayOverRate2
            .Item("Rate2WeekEnable") = cboxByWeekEnabledRate2.Checked : .Item("Rate2WeekHours") = inMinutestByWeekOverRate2
            .Item("Rate2HolidayEnable") = cboxByHolidayRate2.Checked : .Item("Rate2HolidayHours") = inMinutestHolidayRate2
            .Item("Rate27thDayEnable") = cboxBy7thDayRate2.Checked : .Item("Rate27thDayHours") = inMinutest7thDayRate2
            .Item("Rate26thDayEnable") = cboxBy6thDayRate2.Checked : .Item("Rate26thDayHours") = inMinutest6thDayRate2
            .Item("Rate2SatEnable") = cboxBySaturdayRate2.Checked : .Item("Rate2SatHours") = inMinutestSaturdayRate2
            .Item("Rate2SunEnable") = cboxBySundayRate2.Checked : .Item("Rate2SunHours") = inMinutestSundayRate2

            .Item("Rate3Multiplier") = CDbl(txtTimesRate3.Text)
            .Item("Rate3DayEnable") = cboxByDayEnabledRate3.Checked : .Item("Rate3DayHours") = inMinutestByDayOverRate3
            .Item("Rate3WeekEnable") = cboxByWeekEnabledRate3.Checked : .Item("Rate3WeekHours") = inMinutestByWeekOverRate3
            .Item("Rate3HolidayEnable") = cboxByHolidayRate3.Checked : .Item("Rate3HolidayHours") = inMinutestHolidayRate3
            .Item("Rate37thDayEnable") = cboxBy7thDayRate3.Checked : .Item("Rate37thDayHours") = inMinutest7thDayRate3
            .Item("Rate36thDayEnable") = cboxBy6thDayRate3.Checked : .Item("Rate36thDayHours") = inMinutest6thDayRate3
            .Item("Rate3SatEnable") = cboxBySaturdayRate3.Checked : .Item("Rate3SatHours") = inMinutestSaturdayRate3
            .Item("Rate3SunEnable") = cboxBySundayRate3.Checked : .Item("Rate3SunHours") = inMinutestSundayRate3
        End With

        ' Validate commits the focused control, and EndEdit pushes pending edits into the current
        ' row. Only then does UpdateAll write dsSetup to the database. Saving before EndEdit would
        ' leave the current row's changes out.
        Me.Validate()
        bsTblOvertime.EndEdit()
        tamAddOrEditOvertime.UpdateAll(dsSetup)
        ' A changed policy changes the totals of the profiles whose pay types use it.
        tpRecalcChange_F = True
        ' OK tells the caller that the policy was saved. The failed checks above leave it as None.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

End Class
