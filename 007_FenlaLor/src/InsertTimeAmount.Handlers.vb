Partial Public Class InsertTimeAmount
    Inherits InsertTimeAmountSuperClass

    ''' <summary>
    ''' The seven days from the start date: each day's label, its date and the date of its time picker.
    ''' </summary>
    Private Sub FillSevenDays()
        ' Each of the seven days is the start date plus i, taken with its time part stripped. For
        ' example, a start on Monday the 3rd gives i = 2 the date Wednesday the 5th.
        For i As Integer = 0 To 6
            listDays(i) = startBoxDate.Date.AddDays(i)
            listLabelDay(i).Text = Format(listDays(i), "ddd") & " " & listDays(i).ToShortDateString
            ' Only the picker's date moves; its time of day is kept. A picker at 09:30 becomes the
            ' 5th at 09:30.
            listDTPTransTime(i).Value = listDays(i).Add(listDTPTransTime(i).Value.TimeOfDay)
        Next
    End Sub

    ''' <summary>
    ''' Saves one inserted time amount (Status PlusTime or MinusTime) for each ticked day and
    ''' recalculates the profile. Save and Quit closes the dialog; Save and Add leaves it open for the
    ''' next entry.
    ''' </summary>
    Private Sub btnSaveQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The profile is looked up once from its long name, so every day saved in this click goes
        ' to the same profile.
        Dim ptrProfile As Double = Double.Parse(taTblProfile.GetIdxByName(cboxProfileNameLong.Text))
        Dim anyDay As Boolean = False

        ' This check pass runs over all ticked days before any row is added. One day out of bounds
        ' therefore stops the save with nothing written.
        For i As Integer = 0 To 6
            If listCheckBoxDay(i).Checked Then
                anyDay = True
                ' Outside the current pay period every date must fall within the period's bounds.
                If TPRegistryMod.TPDataPath.currentPayPeriod = False Then
                    ' The start bound is compared by date only. The end bound is compared as
                    ' GetEndDate returns it.
                    If listDays(i) < CDate(taTblSystem.GetStartDate).Date OrElse listDays(i) > CDate(taTblSystem.GetEndDate) Then
                        MessageBox.Show(ml_string(1227, "The transaction date must fall within the bounds of the pay period."), ml_string(1228, "Transaction date out of bounds."), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Exit Sub
                    End If
                End If
            End If
        Next
        If Not anyDay Then
            MessageBox.Show("Tick the days the time amount is inserted on.", ml_string(935, "Required field missing"), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor
        For i As Integer = 0 To 6
            If listCheckBoxDay(i).Checked Then
                ' The day's amount is in hours and is stored as whole minutes: 1.5 becomes 90 and
                ' 7.25 becomes 435.
                Dim timeAmount As Integer = CInt(listDTPDay(i).Value * 60)
                ' Ticking the negative box flips the sign, so 90 becomes -90. That row then takes
                ' the MinusTime branch below.
                If cboxNegative.Checked Then timeAmount = -timeAmount
                ' The date has no time part, so only the picker's hour and minute are added and
                ' seconds are dropped. The 5th with 09:30 gives the 5th at 09:30:00.
                Dim transDate As Date = listDays(i).Add(New TimeSpan(listDTPTransTime(i).Value.Hour, listDTPTransTime(i).Value.Minute, 0))

                ' Each day's row gets its own new key. After the loop, returnTransactionIdx holds
                ' the key of the last ticked day.
                returnTransactionIdx = TPGENPRIMARYKEY()
                ' AddNew adds a pending row to the binding source and makes it Current, so the
                ' With block fills that new row.
                bsTblTransactions.AddNew()
                With bsTblTransactions.Current
                    .Item("idxTransaction") = returnTransactionIdx
                    .Item("ModifiedDate") = DateTime.Now
                    .Item("ptrAccessUser") = tpLogin.IdxUser
                    ' A zero amount falls into MinusTime, as in ModifyInsertedTimeAmount.
                    If timeAmount > 0 Then
                        .Item("Status") = TPStatus.PlusTime
                    Else
                        .Item("Status") = TPStatus.MinusTime
                    End If
                    .Item("OT1Total") = 0
                    .Item("OT2Total") = 0
                    .Item("OT3Total") = 0
                    .Item("RegularTotal") = 0
                    .Item("OT1") = 0
                    .Item("OT2") = 0
                    .Item("OT3") = 0
                    .Item("RegularTime") = 0
                    .Item("TransType") = TPReturnTransTypeIndex(cboxTransactionType.Text)
                    .Item("ptrProfile") = ptrProfile
                    .Item("ptrDepartment") = Double.Parse(taTblDepartment.GetIdxByName(cboxPtrDepartment.Text))
                    .Item("ptrCompany") = Double.Parse(taTblCompany.GetIdxByName(cboxPtrCompany.Text))
                    .Item("ptrLocation") = Double.Parse(taTblLocation.GetIdxByName(cboxPtrLocation.Text))
                    .Item("ptrShift") = Double.Parse(taTblShift.GetIdxByName(cboxPtrShift.Text))
                    .Item("TransDate") = transDate
                    .Item("CalcAsTransDate") = transDate
                    .Item("DollarAmount") = 0
                    .Item("Inserted") = True
                    .Item("Modified") = False
                    .Item("Deleted") = False
                    .Item("NotCurrent") = False
                    .Item("Snapped") = False
                    .Item("Ignore") = False
                    .Item("Approved") = False
                    .Item("SuppressLunch") = False
                    .Item("Note") = listNote(i)
                    .Item("TimeAmount") = timeAmount
                    ' The totals are dashes, left for the profile recalculation after the save to
                    ' fill in.
                    .Item("AutoLunchValue") = TP_TotalValues.Dash
                    .Item("TransTotal") = TP_TotalValues.Dash
                    .Item("DailyTotal") = TP_TotalValues.Dash
                    .Item("WeekTotal") = TP_TotalValues.Dash
                    .Item("RunningTotal") = TP_TotalValues.Dash
                    .Item("StationName") = cboxPtrStation.Text
                    .Item("OnTimeStatus") = TP_TotalValues.Dash
                    .Item("LeaveUnSnapped") = True
                End With
                Me.Validate()
                ' EndEdit commits this day's row into dsTransaction before the next day's AddNew,
                ' so the single UpdateAll after the loop writes them all.
                bsTblTransactions.EndEdit()
            End If
        Next
        ' All ticked days are written in one UpdateAll, and the profile is recalculated once for
        ' all of them.
        tamInsertTimeAmount.UpdateAll(dsTransaction)
        tpCalcProfile(ptrProfile)

        ' Any sender other than btnSaveQuit is treated as Save and Add, which keeps the dialog
        ' open.
        If sender Is btnSaveQuit Then
            Me.Close()
        Else
            ' Save and Add: the days are cleared for the next entry.
            For i As Integer = 0 To 6
                ' Only the ticks and notes are reset. Amounts, times, type and pointers stay for
                ' the next entry.
                listCheckBoxDay(i).Checked = False
                listNote(i) = ""
            Next
        End If
    End Sub

End Class
