' Prepares the shift schedule dialog when it opens, either for a new shift or for editing the
' shift selected by idx. It groups the per-day checkboxes, time pickers and labels into parallel
' arrays indexed Monday 0 to Sunday 6, switches the pickers to a 24-hour format when
' tpSysInfo.AMPM is False, and copies every shift name into allShiftNames. In add mode it appends
' a new row through the binding source. In edit mode it copies the current row into the controls:
' first the general settings, then each day through anyCboxDay_click and SetShiftLengths, then the
' snap and early/late settings. Retail mode hides two tabs, and the break-time handlers are
' attached last so the values set while loading do not raise them.
Partial Public Class AddOrEditShift
    Inherits Form

    Private Sub AddOrEditShift_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        doneLoading = True

        ' The two text pieces are joined with vbCr so the tooltip shows them on two lines.
        toolTipCopy.SetToolTip(btnCopy, MLString.ml_string(1034, "The Copy Button will copy all of Monday's") + vbCr + MLString.ml_string(1035, "values into the other activated days"))

        ''set up an array of checkboxes and of datetimepickers for each day start time

        With Me
            ' All eight arrays share one index order, 0 for Monday through 6 for Sunday, so the
            ' same index picks the same day in every array; the loop below and the SetShiftLengths
            ' calls depend on that order.
            .listCboxDay = New CheckBox() {cboxMonday, cboxTuesday, cboxWednesday, cboxThursday, cboxFriday, cboxSaturday, cboxSunday}
            .listSbDay = New DateTimePicker() {dtpSbMon, dtpSbTue, dtpSbWed, dtpSbThu, dtpSbFri, dtpSbSat, dtpSbSun}
            .listLbDay = New DateTimePicker() {dtpLbMon, dtpLbTue, dtpLbWed, dtpLbThu, dtpLbFri, dtpLbSat, dtpLbSun}
            .listLeDay = New DateTimePicker() {dtpLeMon, dtpLeTue, dtpLeWed, dtpLeThu, dtpLeFri, dtpLeSat, dtpLeSun}
            .listSeDay = New DateTimePicker() {dtpSeMon, dtpSeTue, dtpSeWed, dtpSeThu, dtpSeFri, dtpSeSat, dtpSeSun}
            .listDayLunchOut = New Label() {lblMon2, lblTue2, lblWed2, lblThu2, lblFri2, lblSat2, lblSun2}
            .listDayLunchIn = New Label() {lblMon3, lblTue3, lblWed3, lblThu3, lblFri3, lblSat3, lblSun3}
            .listDayShiftOut = New Label() {lblMon4, lblTue4, lblWed4, lblThu4, lblFri4, lblSat4, lblSun4}
        End With

        ' Only the CustomFormat of the four pickers per day and of the day boundary picker is
        ' changed, so with AMPM True they keep whatever format the designer gave them; with "H:mm"
        ' a time of quarter past one in the afternoon shows as 13:15.
        If tpSysInfo.AMPM = False Then ''therefore, for the 24 hr clock set all to 24.
            For i = 0 To 6
                listSbDay(i).CustomFormat = "H:mm"
                listLbDay(i).CustomFormat = "H:mm"
                listLeDay(i).CustomFormat = "H:mm"
                listSeDay(i).CustomFormat = "H:mm"
            Next
            dtpDayBoundary.CustomFormat = "H:mm"
        End If

        ''fill a list of names
        taTblShift.FillNamesIncludeDeleted(dsSetup.tblShift)
        ' With no rows the upper bound is -1, so ReDim makes an empty array and the copy loop does
        ' not run.
        upperBoundAllShiftNames = dsSetup.tblShift.Count - 1
        ReDim allShiftNames(upperBoundAllShiftNames)
        For i = 0 To upperBoundAllShiftNames
            ' The names are copied before FillByIdx loads into the same tblShift in edit mode, so
            ' allShiftNames holds the result of the names fill rather than the single edited row.
            allShiftNames(i) = dsSetup.tblShift.Rows(i).Item("NameShift")

        Next

        ' An idx of 0 is treated as a new shift; any other value is passed to FillByIdx as the
        ' shift to edit.
        If idx = 0 Then
            'add

            bsTblShift.Position = bsTblShift.IndexOf(bsTblShift.AddNew())
            txtShiftName.Select()
            txtShiftName.Text = ""
            ' A new shift starts with lunches on, which decides whether lunch times are handled
            ' for its days.
            enableLunches = True
            ' Sets the boundary to midnight; the date part is fixed and only the time is meant to
            ' matter here.
            dtpDayBoundary.Value = New Date(2007, 1, 1, 0, 0, 0, 0)
            txtShiftName.Select()
            ' The break penalty group starts disabled for a new shift; in edit mode it follows the
            ' stored EnableIgnore value instead.
            gboxBreakPenalty.Enabled = False

        Else
            'edit

            'load data
            taTblShift.FillByIdx(dsSetup.tblShift, idx)

            ' Keeps the stored name apart from the text box, which the user may change afterwards.
            originalName = bsTblShift.Current.Item("NameShift")

            txtShiftName.Text = bsTblShift.Current.Item("NameShift")

            Me.Text = MLString.ml_string(1036, "Edit a Shift Schedule")

            dtpDayBoundary.Value = bsTblShift.Current.Item("DayBoundary")
            chkEnableIgnore.Checked = bsTblShift.Current.Item("EnableIgnore")


            ' BreakTime may be DBNull, in which case nudBreaktime keeps its designer value.
            If Not IsDBNull((bsTblShift.Current.Item("BreakTime"))) Then
                nudBreaktime.Value = bsTblShift.Current.Item("BreakTime")
            End If

            chkDeduction.Checked = bsTblShift.Current.Item("EnableExcess")

            If Not IsDBNull(bsTblShift.Current.Item("ExcessTime")) Then
                ' The deduction control shows ExcessTime minus BreakTime: with BreakTime 30 and
                ' ExcessTime 45 it shows 15. If ExcessTime is less than BreakTime, say 20 against
                ' 30, the row's ExcessTime is raised to 30 and nudDeduction is left unchanged.
                If bsTblShift.Current.Item("ExcessTime") >= bsTblShift.Current.Item("BreakTime") Then
                    nudDeduction.Value = bsTblShift.Current.Item("ExcessTime") - bsTblShift.Current.Item("BreakTime")
                Else
                    bsTblShift.Current.Item("ExcessTime") = bsTblShift.Current.Item("BreakTime")
                End If
            End If
            ' Ties the break penalty group to the loaded ignore setting.
            gboxBreakPenalty.Enabled = chkEnableIgnore.Checked

            ' The stored flag sets both the enableLunches field, which the day loading below
            ' reads, and the matching radio button.
            If bsTblShift.Current.Item("EnableLunches") Then
                enableLunches = True
                rbIncludeLunchesYes.Checked = True
            Else
                enableLunches = False
                rbIncludeLunchesNo.Checked = True
            End If


            'load day times
            'load day times
            'load day times
            'load day times

            cboxMonday.Checked = bsTblShift.Current.Item("EnableMon")

            'get monday schedule times
            If anyCboxDay_click(cboxMonday, Nothing) = True Then

                ' These times are assigned only when anyCboxDay_click returned True for the
                ' checkbox just set from EnableMon; otherwise the day's pickers keep their current
                ' values.
                dtpSbMon.Value = bsTblShift.Current.Item("BeginMon")
                dtpSeMon.Value = bsTblShift.Current.Item("EndMon")

                ' With lunches disabled, the lunch pickers are not loaded from the row and keep
                ' their current values.
                If enableLunches Then
                    dtpLbMon.Value = bsTblShift.Current.Item("LunchBeginMon")
                    dtpLeMon.Value = bsTblShift.Current.Item("LunchEndMon")
                End If
                ' Index 0 is Monday in the day arrays; the call follows all four picker
                ' assignments, so it sees the day's final start, end and lunch values.
                SetShiftLengths(sender, 0)
            End If


            ' Tuesday through Sunday repeat Monday's pattern with indexes 1 to 6 and the columns
            ' whose names end in that day's abbreviation.
            cboxTuesday.Checked = bsTblShift.Current.Item("EnableTue")

            If anyCboxDay_click(cboxTuesday, Nothing) = True Then
                ' Assigning Value sets the picker to the stored time.
                dtpSbTue.Value = bsTblShift.Current.Item("BeginTue")
                dtpSeTue.Value = bsTblShift.Current.Item("EndTue")

                If enableLunches Then
                    dtpLbTue.Value = bsTblShift.Current.Item("LunchBeginTue")
                    dtpLeTue.Value = bsTblShift.Current.Item("LunchEndTue")
                End If
                SetShiftLengths(sender, 1)

            End If

            cboxWednesday.Checked = bsTblShift.Current.Item("EnableWed")

            If anyCboxDay_click(cboxWednesday, Nothing) = True Then

                dtpSbWed.Value = bsTblShift.Current.Item("BeginWed")
                dtpSeWed.Value = bsTblShift.Current.Item("EndWed")

                If enableLunches Then
                    dtpLbWed.Value = bsTblShift.Current.Item("LunchBeginWed")
                    dtpLeWed.Value = bsTblShift.Current.Item("LunchEndWed")
                End If
                SetShiftLengths(sender, 2)
            End If


            cboxThursday.Checked = bsTblShift.Current.Item("EnableThu")

            If anyCboxDay_click(cboxThursday, Nothing) = True Then
                dtpSbThu.Value = bsTblShift.Current.Item("BeginThu")
                dtpSeThu.Value = bsTblShift.Current.Item("EndThu")

                If enableLunches Then
                    dtpLbThu.Value = bsTblShift.Current.Item("LunchBeginThu")
                    dtpLeThu.Value = bsTblShift.Current.Item("LunchEndThu")
                End If

                SetShiftLengths(sender, 3)
            End If


            cboxFriday.Checked = bsTblShift.Current.Item("EnableFri")

            If anyCboxDay_click(cboxFriday, Nothing) = True Then

                dtpSbFri.Value = bsTblShift.Current.Item("BeginFri")
                dtpSeFri.Value = bsTblShift.Current.Item("EndFri")

                If enableLunches Then
                    dtpLbFri.Value = bsTblShift.Current.Item("LunchBeginFri")
                    dtpLeFri.Value = bsTblShift.Current.Item("LunchEndFri")
                End If

                SetShiftLengths(sender, 4)
            End If


            cboxSaturday.Checked = bsTblShift.Current.Item("EnableSat")

            If anyCboxDay_click(cboxSaturday, Nothing) = True Then
                dtpSbSat.Value = bsTblShift.Current.Item("BeginSat")
                dtpSeSat.Value = bsTblShift.Current.Item("EndSat")


                If enableLunches Then
                    dtpLbSat.Value = bsTblShift.Current.Item("LunchBeginSat")
                    dtpLeSat.Value = bsTblShift.Current.Item("LunchEndSat")
                End If

                SetShiftLengths(sender, 5)
            End If


            cboxSunday.Checked = bsTblShift.Current.Item("EnableSun")

            If anyCboxDay_click(cboxSunday, Nothing) = True Then

                dtpSbSun.Value = bsTblShift.Current.Item("BeginSun")
                dtpSeSun.Value = bsTblShift.Current.Item("EndSun")

                If enableLunches Then
                    dtpLbSun.Value = bsTblShift.Current.Item("LunchBeginSun")
                    dtpLeSun.Value = bsTblShift.Current.Item("LunchEndSun")
                End If

                SetShiftLengths(sender, 6)
            End If

            'load snap settings
            'load snap settings
            'load snap settings
            'load snap settings

            If bsTblShift.Current.Item("SnapInBeforeEnable") Then
                ' For each snap setting the time, the numeric control's Enabled state and the
                ' checkbox are set only when the stored Enable flag is True; when it is False all
                ' three keep their designer state.
                numUDSnapBeforeShiftIn.Value = bsTblShift.Current.Item("SnapInBeforeTime")
                numUDSnapBeforeShiftIn.Enabled = True
                cbBeforeShiftInSnap.Checked = True
            End If

            ' Same pattern for snapping after the shift-in time.
            If bsTblShift.Current.Item("SnapInAfterEnable") Then
                numUDSnapAfterShiftIn.Value = bsTblShift.Current.Item("SnapInAfterTime")
                numUDSnapAfterShiftIn.Enabled = True
                cbAfterShiftInSnap.Checked = True
            End If

            ' Same pattern for the two shift-out snap settings.
            If bsTblShift.Current.Item("SnapOutBeforeEnable") Then
                numUDSnapBeforeShiftOut.Value = bsTblShift.Current.Item("SnapOutBeforeTime")
                numUDSnapBeforeShiftOut.Enabled = True
                cbBeforeShiftOutSnap.Checked = True
            End If

            If bsTblShift.Current.Item("SnapOutAfterEnable") Then
                numUDSnapAfterShiftOut.Value = bsTblShift.Current.Item("SnapOutAfterTime")
                numUDSnapAfterShiftOut.Enabled = True
                cbAfterShiftOutSnap.Checked = True
            End If

            ' The four lunch snap settings follow the same rule, reading the SnapLunch columns.
            If bsTblShift.Current.Item("SnapLunchInBeforeEnable") Then
                numUDSnapBeforeLunchIn.Value = bsTblShift.Current.Item("SnapLunchInBeforeTime")
                numUDSnapBeforeLunchIn.Enabled = True
                cbBeforeLunchInSnap.Checked = True
            End If

            If bsTblShift.Current.Item("SnapLunchInAfterEnable") Then
                numUDSnapAfterLunchIn.Value = bsTblShift.Current.Item("SnapLunchInAfterTime")
                numUDSnapAfterLunchIn.Enabled = True
                cbAfterLunchInSnap.Checked = True
            End If

            If bsTblShift.Current.Item("SnapLunchOutBeforeEnable") Then
                numUDSnapBeforeLunchOut.Value = bsTblShift.Current.Item("SnapLunchOutBeforeTime")
                numUDSnapBeforeLunchOut.Enabled = True
                cbBeforeLunchOutSnap.Checked = True
            End If

            If bsTblShift.Current.Item("SnapLunchOutAfterEnable") Then
                numUDSnapAfterLunchOut.Value = bsTblShift.Current.Item("SnapLunchOutAfterTime")
                numUDSnapAfterLunchOut.Enabled = True
                cbAfterLunchOutSnap.Checked = True
            End If

            'load early late settings
            'load early late settings
            'load early late settings
            'load early late settings

            If bsTblShift.Current.Item("InEarlyEnable") Then
                ' Each early/late setting follows the same rule as the snap settings: loaded,
                ' enabled and checked only when its Enable column is True.
                numUDEarlyLateBeforeShiftIn.Value = bsTblShift.Current.Item("InEarlyTime")
                numUDEarlyLateBeforeShiftIn.Enabled = True
                cbBeforeShiftInEarlyLate.Checked = True
            End If

            If bsTblShift.Current.Item("InLateEnable") Then
                numUDEarlyLateAfterShiftIn.Value = bsTblShift.Current.Item("InLateTime")
                numUDEarlyLateAfterShiftIn.Enabled = True
                cbAfterShiftInEarlyLate.Checked = True
            End If

            ' Same rule for the two shift-out early/late settings.
            If bsTblShift.Current.Item("OutEarlyEnable") Then
                numUDEarlyLateBeforeShiftOut.Value = bsTblShift.Current.Item("OutEarlyTime")
                numUDEarlyLateBeforeShiftOut.Enabled = True
                cbBeforeShiftOutEarlyLate.Checked = True
            End If

            If bsTblShift.Current.Item("OutLateEnable") Then
                numUDEarlyLateAfterShiftOut.Value = bsTblShift.Current.Item("OutLateTime")
                numUDEarlyLateAfterShiftOut.Enabled = True
                cbAfterShiftOutEarlyLate.Checked = True
            End If

            ' Same rule for the four lunch early/late settings.
            If bsTblShift.Current.Item("LunchInEarlyEnable") Then
                numUDEarlyLateBeforeLunchIn.Value = bsTblShift.Current.Item("LunchInEarlyTime")
                numUDEarlyLateBeforeLunchIn.Enabled = True
                cbBeforeLunchInEarlyLate.Checked = True
            End If

            If bsTblShift.Current.Item("LunchInLateEnable") Then
                numUDEarlyLateAfterLunchIn.Value = bsTblShift.Current.Item("LunchInLateTime")
                numUDEarlyLateAfterLunchIn.Enabled = True
                cbAfterLunchInEarlyLate.Checked = True
            End If

            If bsTblShift.Current.Item("LunchOutEarlyEnable") Then
                numUDEarlyLateBeforeLunchOut.Value = bsTblShift.Current.Item("LunchOutEarlyTime")
                numUDEarlyLateBeforeLunchOut.Enabled = True
                cbBeforeLunchOutEarlyLate.Checked = True
            End If

            If bsTblShift.Current.Item("LunchOutLateEnable") Then
                numUDEarlyLateAfterLunchOut.Value = bsTblShift.Current.Item("LunchOutLateTime")
                numUDEarlyLateAfterLunchOut.Enabled = True
                cbAfterLunchOutEarlyLate.Checked = True
            End If

        End If


        ' In retail mode the snap and early/late tabs are removed after loading, so in edit mode
        ' their controls have already received the stored values.
        If tpSysInfo.Retail Then
            tabctrlDailyShiftLunch.TabPages.Remove(tabSnap)
            tabctrlDailyShiftLunch.TabPages.Remove(tabEarlyLate)
        End If

        doneLoading = True
        ' Attaching the handlers only now means that assigning nudBreaktime.Value and
        ' nudDeduction.Value during loading does not run nudBreaktimeOrDeduction_ValueChanged.
        AddHandler nudBreaktime.ValueChanged, AddressOf nudBreaktimeOrDeduction_ValueChanged
        AddHandler nudDeduction.ValueChanged, AddressOf nudBreaktimeOrDeduction_ValueChanged

    End Sub

End Class
