' Loads the overtime-policy form when it opens, choosing between editing an existing policy and
' creating a new one. It first reads every overtime row to collect the existing policy names into
' allOvertimeNames. If idx is non-zero, it reloads the table with that one record and copies its
' fields into the controls. Otherwise it adds a new bound row and fills the controls with default
' values. Hour thresholds are held in form fields as minutes and shown as hours. After either
' branch it calls CreateNewDayParts, then trims tabs, visibility, sizes and labels according to
' the tpSysInfo edition and country flags.
Partial Public Class AddOrEditOvertime
    Inherits System.Windows.Forms.Form

    Private Sub AddOrEditOvertime_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim x As Integer

        ' The full fill must come before FillByIdx further down, so the name list below covers all
        ' policies and not just the one being edited.
        taTblOvertime.Fill(dsSetup.tblOvertime)

        ' Upper bound is the row count minus one, for a zero-based array: 3 rows give a bound of 2
        ' and slots 0 to 2. With no rows the bound is -1, ReDim makes an empty array and the loop
        ' does not run.
        upperBoundAllOvertimeNames = dsSetup.tblOvertime.Count - 1
        ReDim allOvertimeNames(upperBoundAllOvertimeNames)

        For x = 0 To upperBoundAllOvertimeNames
            ' Each slot takes the NameOvertime value of the row at the same index, so the array
            ' holds the names exactly as they stood in the table before any filtering.
            allOvertimeNames(x) = dsSetup.tblOvertime.Rows(x).Item("NameOvertime")
        Next

        ' An idx of zero marks a new policy; any other value is the key of the record to edit.
        If idx <> 0 Then
            ' From here the binding source's current row is the record fetched by idx, and every
            ' field below is read from that row.
            taTblOvertime.FillByIdx(dsSetup.tblOvertime, idx)
            taTblOvertime.Dispose()
            ' Keeps the name as loaded, separate from txtOvertimeName, whose text the user may
            ' change.
            originalName = bsTblOvertime.Current("NameOvertime")
            Me.Text = ml_string(784, "Edit an Overtime Policy")
            txtOvertimeName.Text = bsTblOvertime.Current("NameOvertime")
            ' Each Include flag is a boolean that only drives the Yes radio button of its pair.
            rbVacationYes.Checked = bsTblOvertime.Current("IncludeVacation")
            rbSickYes.Checked = bsTblOvertime.Current("IncludeSick")
            rbHolidayYes.Checked = bsTblOvertime.Current("IncludeHoliday")
            rbPTOYes.Checked = bsTblOvertime.Current("IncludePTO")
            rbJuryYes.Checked = bsTblOvertime.Current("IncludeJury")
            rbBereaverYes.Checked = bsTblOvertime.Current("IncludeBereavement")
            ' The stored multipliers go straight into Text by implicit conversion, so they display
            ' in the number's default string form.
            txtTimesRate1.Text = bsTblOvertime.Current("Rate1Multiplier")
            txtTimesRate2.Text = bsTblOvertime.Current("Rate2Multiplier")
            txtTimesRate3.Text = bsTblOvertime.Current("Rate3Multiplier")
            'Rate 1
            If bsTblOvertime.Current("Rate1DayEnable") Then
                cboxByDayEnabledRate1.Checked = True
            Else
                cboxByDayEnabledRate1.Checked = False
                txtByDayOverRate1.Enabled = False
            End If
            If bsTblOvertime.Current("Rate1WeekEnable") Then
                cboxByWeekEnabledRate1.Checked = True
            Else
                cboxByWeekEnabledRate1.Checked = False
                txtByWeekOverRate1.Enabled = False
            End If
            If bsTblOvertime.Current("Rate1HolidayEnable") Then
                cboxByHolidayRate1.Checked = True
            Else
                cboxByHolidayRate1.Checked = False
                txtHolidayRate1.Enabled = False
            End If
            If bsTblOvertime.Current("Rate17thDayEnable") Then
                cboxBy7thDayRate1.Checked = True
            Else
                cboxBy7thDayRate1.Checked = False
                txt7thDayRate1.Enabled = False
            End If
            If bsTblOvertime.Current("Rate16thDayEnable") Then
                cboxBy6thDayRate1.Checked = True
            Else
                cboxBy6thDayRate1.Checked = False
                txt6thDayRate1.Enabled = False
            End If
            If bsTblOvertime.Current("Rate1SatEnable") Then
                cboxBySaturdayRate1.Checked = True
            Else
                cboxBySaturdayRate1.Checked = False
                txtSaturdayRate1.Enabled = False
            End If
            If bsTblOvertime.Current("Rate1SunEnable") Then
                cboxBySundayRate1.Checked = True
            Else
                cboxBySundayRate1.Checked = False
                txtSundayRate1.Enabled = False
            End If
            'Rate 2
            If bsTblOvertime.Current("Rate2DayEnable") Then
                cboxByDayEnabledRate2.Checked = True
            Else
                cboxByDayEnabledRate2.Checked = False
                txtByDayOverRate2.Enabled = False
            End If
            If bsTblOvertime.Current("Rate2WeekEnable") Then
                cboxByWeekEnabledRate2.Checked = True
            Else
                cboxByWeekEnabledRate2.Checked = False
                txtByWeekOverRate2.Enabled = False
            End If
            If bsTblOvertime.Current("Rate2HolidayEnable") Then
                cboxByHolidayRate2.Checked = True
            Else
                cboxByHolidayRate2.Checked = False
                txtHolidayRate2.Enabled = False
            End If
            If bsTblOvertime.Current("Rate27thDayEnable") Then
                cboxBy7thDayRate2.Checked = True
            Else
                cboxBy7thDayRate2.Checked = False
                txt7thDayRate2.Enabled = False
            End If
            If bsTblOvertime.Current("Rate26thDayEnable") Then
                cboxBy6thDayRate2.Checked = True
            Else
                cboxBy6thDayRate2.Checked = False
                txt6thDayRate2.Enabled = False
            End If
            If bsTblOvertime.Current("Rate2SatEnable") Then
                cboxBySaturdayRate2.Checked = True
            Else
                cboxBySaturdayRate2.Checked = False
                txtSaturdayRate2.Enabled = False
            End If
            If bsTblOvertime.Current("Rate2SunEnable") Then
                cboxBySundayRate2.Checked = True
            Else
                cboxBySundayRate2.Checked = False
                txtSundayRate2.Enabled = False
            End If
            'Rate 3
            If bsTblOvertime.Current("Rate3DayEnable") Then
                cboxByDayEnabledRate3.Checked = True
            Else
                cboxByDayEnabledRate3.Checked = False
                txtByDayOverRate3.Enabled = False
            End If
            If bsTblOvertime.Current("Rate3WeekEnable") Then
                cboxByWeekEnabledRate3.Checked = True
            Else
                cboxByWeekEnabledRate3.Checked = False
                txtByWeekOverRate3.Enabled = False
            End If
            If bsTblOvertime.Current("Rate3HolidayEnable") Then
                cboxByHolidayRate3.Checked = True
            Else
                cboxByHolidayRate3.Checked = False
                txtHolidayRate3.Enabled = False
            End If
            If bsTblOvertime.Current("Rate37thDayEnable") Then
                cboxBy7thDayRate3.Checked = True
            Else
                cboxBy7thDayRate3.Checked = False
                txt7thDayRate3.Enabled = False
            End If
            If bsTblOvertime.Current("Rate36thDayEnable") Then
                cboxBy6thDayRate3.Checked = True
            Else
                cboxBy6thDayRate3.Checked = False
                txt6thDayRate3.Enabled = False
            End If
            If bsTblOvertime.Current("Rate3SatEnable") Then
                cboxBySaturdayRate3.Checked = True
            Else
                cboxBySaturdayRate3.Checked = False
                txtSaturdayRate3.Enabled = False
            End If
            If bsTblOvertime.Current("Rate3SunEnable") Then
                cboxBySundayRate3.Checked = True
            Else
                cboxBySundayRate3.Checked = False
                txtSundayRate3.Enabled = False
            End If
            'Begin RATE1
            inMinutesByDayOverRate1 = bsTblOvertime.Current("Rate1DayHours")
            txtByDayOverRate1.Text = Format(inMinutesByDayOverRate1 / 60, "0.00")
            inMinutestByWeekOverRate1 = bsTblOvertime.Current("Rate1WeekHours")
            txtByWeekOverRate1.Text = Format(inMinutestByWeekOverRate1 / 60, "0.00")
            inMinutestHolidayRate1 = bsTblOvertime.Current("Rate1HolidayHours")
            txtHolidayRate1.Text = Format(inMinutestHolidayRate1 / 60, "0.00")
            inMinutest7thDayRate1 = bsTblOvertime.Current("Rate17thDayHours")
            txt7thDayRate1.Text = Format(inMinutest7thDayRate1 / 60, "0.00")
            inMinutest6thDayRate1 = bsTblOvertime.Current("Rate16thDayHours")
            txt6thDayRate1.Text = Format(inMinutest6thDayRate1 / 60, "0.00")
            inMinutestSaturdayRate1 = bsTblOvertime.Current("Rate1SatHours")
            txtSaturdayRate1.Text = Format(inMinutestSaturdayRate1 / 60, "0.00")
            inMinutestSundayRate1 = bsTblOvertime.Current("Rate1SunHours")
            txtSundayRate1.Text = Format(inMinutestSundayRate1 / 60, "0.00")


            ' Rate 2 thresholds follow the same minutes-to-hours display as rate 1.
            inMinutestByDayOverRate2 = bsTblOvertime.Current("Rate2DayHours")
            txtByDayOverRate2.Text = Format(inMinutestByDayOverRate2 / 60, "0.00")
            inMinutestByWeekOverRate2 = bsTblOvertime.Current("Rate2WeekHours")
            txtByWeekOverRate2.Text = Format(inMinutestByWeekOverRate2 / 60, "0.00")
            inMinutestHolidayRate2 = bsTblOvertime.Current("Rate2HolidayHours")
            txtHolidayRate2.Text = Format(inMinutestHolidayRate2 / 60, "0.00")
            inMinutest7thDayRate2 = bsTblOvertime.Current("Rate27thDayHours")
            txt7thDayRate2.Text = Format(inMinutest7thDayRate2 / 60, "0.00")
            inMinutest6thDayRate2 = bsTblOvertime.Current("Rate26thDayHours")
            txt6thDayRate2.Text = Format(inMinutest6thDayRate2 / 60, "0.00")
            inMinutestSaturdayRate2 = bsTblOvertime.Current("Rate2SatHours")
            txtSaturdayRate2.Text = Format(inMinutestSaturdayRate2 / 60, "0.00")
            inMinutestSundayRate2 = bsTblOvertime.Current("Rate2SunHours")
            txtSundayRate2.Text = Format(inMinutestSundayRate2 / 60, "0.00")


            ' Rate 3 thresholds follow the same minutes-to-hours display.
            inMinutestByDayOverRate3 = bsTblOvertime.Current("Rate3DayHours")
            txtByDayOverRate3.Text = Format(inMinutestByDayOverRate3 / 60, "0.00")
            inMinutestByWeekOverRate3 = bsTblOvertime.Current("Rate3WeekHours")
            txtByWeekOverRate3.Text = Format(inMinutestByWeekOverRate3 / 60, "0.00")
            inMinutestHolidayRate3 = bsTblOvertime.Current("Rate3HolidayHours")
            txtHolidayRate3.Text = Format(inMinutestHolidayRate3 / 60, "0.00")
            inMinutest7thDayRate3 = bsTblOvertime.Current("Rate37thDayHours")
            txt7thDayRate3.Text = Format(inMinutest7thDayRate3 / 60, "0.00")
            inMinutest6thDayRate3 = bsTblOvertime.Current("Rate36thDayHours")
            txt6thDayRate3.Text = Format(inMinutest6thDayRate3 / 60, "0.00")
            inMinutestSaturdayRate3 = bsTblOvertime.Current("Rate3SatHours")
            txtSaturdayRate3.Text = Format(inMinutestSaturdayRate3 / 60, "0.00")
            inMinutestSundayRate3 = bsTblOvertime.Current("Rate3SunHours")
            txtSundayRate3.Text = Format(inMinutestSundayRate3 / 60, "0.00")

            ' In edit mode, focus goes to the holiday group rather than the name box.
            gbHoliday.Select()

        Else  'this is a new overtime name being created
            ' AddNew appends a blank row. Setting Position to that row's index makes it current,
            ' so the bound controls point at the new record.
            bsTblOvertime.Position = bsTblOvertime.IndexOf(bsTblOvertime.AddNew())
            txtOvertimeName.Select()
            ' The name box is cleared and focused, so the user starts by typing a name.
            txtOvertimeName.Text = ""
            ' Default multipliers are 1.5, 2 and 3, converted implicitly to text.
            txtTimesRate1.Text = 1.5
            txtTimesRate2.Text = 2
            txtTimesRate3.Text = 3
            'default values of hours before overtime starts
            'Rate 1
            inMinutesByDayOverRate1 = 8 * 60     'OT starts after 8 hours
            txtByDayOverRate1.Text = Format(inMinutesByDayOverRate1 / 60, "0.00")
            inMinutestByWeekOverRate1 = 40 * 60   'OT starts after 40 hours in week
            txtByWeekOverRate1.Text = Format(inMinutestByWeekOverRate1 / 60, "0.00")
            ' The holiday, 6th-day, 7th-day, Saturday and Sunday thresholds default to 0 minutes,
            ' shown as "0.00". The enable checkboxes are not set in this branch and keep their
            ' designer states.
            inMinutestHolidayRate1 = 0
            txtHolidayRate1.Text = Format(inMinutestHolidayRate1 / 60, "0.00")
            inMinutest7thDayRate1 = 0
            txt7thDayRate1.Text = Format(inMinutest7thDayRate1 / 60, "0.00")
            inMinutest6thDayRate1 = 0
            txt6thDayRate1.Text = Format(inMinutest6thDayRate1 / 60, "0.00")
            inMinutestSaturdayRate1 = 0
            txtSaturdayRate1.Text = Format(inMinutestSaturdayRate1 / 60, "0.00")
            inMinutestSundayRate1 = 0
            txtSundayRate1.Text = Format(inMinutestSundayRate1 / 60, "0.00")
            'rate 2
            inMinutestByDayOverRate2 = 12 * 60     'OT start after 12 in day
            txtByDayOverRate2.Text = Format(inMinutestByDayOverRate2 / 60, "0.00")
            inMinutestByWeekOverRate2 = 60 * 60     'OT start after 60 in week
            txtByWeekOverRate2.Text = Format(inMinutestByWeekOverRate2 / 60, "0.00")
            inMinutestHolidayRate2 = 0
            txtHolidayRate2.Text = Format(inMinutestHolidayRate2 / 60, "0.00")
            inMinutest7thDayRate2 = 0
            txt7thDayRate2.Text = Format(inMinutest7thDayRate2 / 60, "0.00")
            inMinutest6thDayRate2 = 0
            txt6thDayRate2.Text = Format(inMinutest6thDayRate2 / 60, "0.00")
            inMinutestSaturdayRate2 = 0
            txtSaturdayRate2.Text = Format(inMinutestSaturdayRate2 / 60, "0.00")
            inMinutestSundayRate2 = 0
            txtSundayRate2.Text = Format(inMinutestSundayRate2 / 60, "0.00")
            'rate 3
            inMinutestByDayOverRate3 = 0
            txtByDayOverRate3.Text = Format(inMinutestByDayOverRate3 / 60, "0.00")
            inMinutestByWeekOverRate3 = 0
            txtByWeekOverRate3.Text = Format(inMinutestByWeekOverRate3 / 60, "0.00")
            inMinutestHolidayRate3 = 0
            txtHolidayRate3.Text = Format(inMinutestHolidayRate3 / 60, "0.00")
            inMinutest7thDayRate3 = 0
            txt7thDayRate3.Text = Format(inMinutest7thDayRate3 / 60, "0.00")
            inMinutest6thDayRate3 = 0
            txt6thDayRate3.Text = Format(inMinutest6thDayRate3 / 60, "0.00")
            inMinutestSaturdayRate3 = 0
            txtSaturdayRate3.Text = Format(inMinutestSaturdayRate3 / 60, "0.00")
            inMinutestSundayRate3 = 0
            txtSundayRate3.Text = Format(inMinutestSundayRate3 / 60, "0.00")

        End If

        ' Runs after both branches, so it sees the binding source positioned on either the loaded
        ' record or the new row.
        CreateNewDayParts()

        'finally, remove the extra pay rate and day part tabs depending on
        'the Retail, Pro or Enterprise version
        If tpSysInfo.Retail Then
            tabctrlAddNewOvertime.TabPages.Remove(tabPayRate2)
            tabctrlAddNewOvertime.TabPages.Remove(tabPayRate3)
            tabctrlAddNewOvertime.TabPages.Remove(tabDayParts456)
            gbBereaver.Visible = False
            gbPTO.Visible = False
            gbJury.Visible = False
            btnPR1DayParts.Visible = False
            tabctrlAddNewOvertime.Height = 360
            Me.Height = 456
        End If

        ' Pro keeps all three pay-rate tabs but drops the fourth-to-sixth day-parts tab and hides
        ' every day-part button.
        If tpSysInfo.Pro Then
            tabctrlAddNewOvertime.TabPages.Remove(tabDayParts456)
            btnPR1DayParts.Visible = False
            btnPR2DayParts.Visible = False
            btnPR3DayParts.Visible = False
        End If

        ' Pro and Enterprise share the taller layout, which replaces any height set by the Retail
        ' block.
        If tpSysInfo.Pro Or tpSysInfo.Ent Then
            tabctrlAddNewOvertime.Height = 479
            Me.Height = 577
        End If

        ' Enterprise shows all three day-part buttons again, undoing the hiding in the Retail and
        ' Pro blocks if those flags are also set.
        If tpSysInfo.Ent Then
            btnPR1DayParts.Visible = True
            btnPR2DayParts.Visible = True
            btnPR3DayParts.Visible = True
        End If

        ' The Australian labels are applied last and on top of any edition. Only the captions
        ' change; the data columns behind them stay the same.
        If tpSysInfo.Australian Then
            lblHoliday.Text = "Are Public Holiday hours used in the calculation of overtime?"
            lblPTO.Text = "Are Rostered Days Off (RDO) hours used in the calculation of overtime?"
            lblSick.Text = "Are Personal Leave hours used in the calculation of overtime?"
            lblVacation.Text = "Are Annual Leave hours used in the calculation of overtime?"
            lblBereaver.Text = "Are Compassionate Leave hours used in the calculation of overtime?"

            ' The holiday checkbox caption is renamed on all three rate tabs, including tabs the
            ' Retail block may already have removed.
            cboxByHolidayRate1.Text = "Public Holiday"
            cboxByHolidayRate2.Text = "Public Holiday"
            cboxByHolidayRate3.Text = "Public Holiday"

        End If

    End Sub

End Class
