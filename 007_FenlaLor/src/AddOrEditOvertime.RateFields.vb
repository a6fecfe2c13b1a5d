' Windows Forms dialog that collects overtime settings in three numbered groups (1, 2, 3); each
' group has Holiday, 6th Day, 7th Day, Saturday, Sunday, By Day and By Week hour boxes. Each check
' box enables or disables its paired text box. When an hours box loses focus, its text is parsed
' as non-negative hours, converted to whole minutes and stored in a matching form field. Bad input
' resets the box to 0, sends focus back to it and shows a warning. A calendar click handler fills
' one row of the parallel date lists and colours it by whether it is already past.
Partial Public Class AddOrEditOvertime
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs InitializeComponent before storing inIdx in the form-level idx, so the designer
    ''' controls exist first. The Double is narrowed only where idx is declared. lblCalendar1_Click
    ''' declares a local idx, which hides this field inside that method.
    ''' </summary>
    Sub New(ByVal inIdx As Double)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        idx = inIdx

    End Sub

    ''' <summary>
    ''' Each CheckedChanged handler ties one text box's Enabled state to its check box: checked
    ''' enables it, unchecked disables it. The text and the minutes field already stored are left
    ''' unchanged when the box is unchecked.
    ''' </summary>
    Private Sub cboxByHolidayRate1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxByHolidayRate1.CheckedChanged
        txtHolidayRate1.Enabled = cboxByHolidayRate1.Checked
    End Sub

    Private Sub cboxBy6thDayRate1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxBy6thDayRate1.CheckedChanged
        txt6thDayRate1.Enabled = cboxBy6thDayRate1.Checked
    End Sub

    Private Sub cboxBy7thDayRate1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxBy7thDayRate1.CheckedChanged
        txt7thDayRate1.Enabled = cboxBy7thDayRate1.Checked
    End Sub

    Private Sub cboxBySaturdayRate1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxBySaturdayRate1.CheckedChanged
        txtSaturdayRate1.Enabled = cboxBySaturdayRate1.Checked
    End Sub

    Private Sub cboxBySundayRate1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxBySundayRate1.CheckedChanged
        txtSundayRate1.Enabled = cboxBySundayRate1.Checked
    End Sub

    ''' <summary>
    ''' The Rate2 handlers repeat the Rate1 pairing against the second group's controls; no group
    ''' reads or changes another group's boxes.
    ''' </summary>
    Private Sub cboxByHolidayRate2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxByHolidayRate2.CheckedChanged
        txtHolidayRate2.Enabled = cboxByHolidayRate2.Checked
    End Sub

    Private Sub cboxBy6thDayRate2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxBy6thDayRate2.CheckedChanged
        txt6thDayRate2.Enabled = cboxBy6thDayRate2.Checked
    End Sub

    Private Sub cboxBy7thDayRate2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxBy7thDayRate2.CheckedChanged
        txt7thDayRate2.Enabled = cboxBy7thDayRate2.Checked
    End Sub

    Private Sub cboxBySaturdayRate2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxBySaturdayRate2.CheckedChanged
        txtSaturdayRate2.Enabled = cboxBySaturdayRate2.Checked
    End Sub

    Private Sub cboxBySundayRate2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxBySundayRate2.CheckedChanged
        txtSundayRate2.Enabled = cboxBySundayRate2.Checked
    End Sub

    ''' <summary>
    ''' The Rate3 handlers are the third copy of the same pairing.
    ''' </summary>
    Private Sub cboxByHolidayRate3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxByHolidayRate3.CheckedChanged
        txtHolidayRate3.Enabled = cboxByHolidayRate3.Checked
    End Sub

    Private Sub cboxBy6thDayRate3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxBy6thDayRate3.CheckedChanged
        txt6thDayRate3.Enabled = cboxBy6thDayRate3.Checked
    End Sub

    Private Sub cboxBy7thDayRate3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxBy7thDayRate3.CheckedChanged
        txt7thDayRate3.Enabled = cboxBy7thDayRate3.Checked
    End Sub

    Private Sub cboxBySaturdayRate3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxBySaturdayRate3.CheckedChanged
        txtSaturdayRate3.Enabled = cboxBySaturdayRate3.Checked
    End Sub

    Private Sub cboxBySundayRate3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxBySundayRate3.CheckedChanged
        txtSundayRate3.Enabled = cboxBySundayRate3.Checked
    End Sub

    ''' <summary>
    ''' By Day and By Week use their own EnabledRate check boxes, but the enabling rule is the same:
    ''' the text box follows the Checked state.
    ''' </summary>
    Private Sub cboxByDayEnabledRate1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxByDayEnabledRate1.CheckedChanged
        txtByDayOverRate1.Enabled = cboxByDayEnabledRate1.Checked
    End Sub

    Private Sub cboxByWeekEnabledRate1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxByWeekEnabledRate1.CheckedChanged
        txtByWeekOverRate1.Enabled = cboxByWeekEnabledRate1.Checked
    End Sub

    Private Sub cboxByDayEnabledRate2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxByDayEnabledRate2.CheckedChanged
        txtByDayOverRate2.Enabled = cboxByDayEnabledRate2.Checked
    End Sub

    Private Sub cboxByWeekEnabledRate2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxByWeekEnabledRate2.CheckedChanged
        txtByWeekOverRate2.Enabled = cboxByWeekEnabledRate2.Checked
    End Sub

    Private Sub cboxByDayEnabledRate3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxByDayEnabledRate3.CheckedChanged
        txtByDayOverRate3.Enabled = cboxByDayEnabledRate3.Checked
    End Sub

    Private Sub cboxByWeekEnabledRate3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxByWeekEnabledRate3.CheckedChanged
        txtByWeekOverRate3.Enabled = cboxByWeekEnabledRate3.Checked
    End Sub

    ''' <summary>
    ''' Pattern shared by every hours handler below: parse the text as hours, reject negatives,
    ''' store minutes. Any exception, whether from parsing, the negative test or the minutes
    ''' conversion, lands in the one Catch. On failure the minutes field is not written, so it keeps
    ''' its earlier value.
    ''' </summary>
    Private Sub txtByDayOverRate1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtByDayOverRate1.LostFocus

        Try
            ' Double.Parse follows the current culture and throws on empty or non-numeric text. A
            ' value such as -1 parses, so it is turned into an exception here to share the same
            ' reset path.
            If Double.Parse(txtByDayOverRate1.Text) < 0 Then Throw New Exception()

            ' Option Strict is off, so the Double product is converted to text and then parsed by
            ' Integer.Parse. Example: "1.5" gives 90, then "90", then 90 minutes. "0.01" gives
            ' 0.6, which is not a whole number, so Integer.Parse throws and the Catch runs.
            inMinutesByDayOverRate1 = Integer.Parse(Double.Parse(txtByDayOverRate1.Text) * 60)
        Catch ex As Exception
            ' Select puts focus back on the box first. When the user leaves it again, LostFocus
            ' runs on the "0" written next and stores 0 minutes.
            txtByDayOverRate1.Select()
            ' The integer 0 is implicitly converted to the string "0" for the Text property.
            txtByDayOverRate1.Text = 0
            ' The warning is built from two message lines joined by a line break, plus a caption.
            ' All three come from MLString.ml_string calls with numeric ids and English fallback
            ' text.
            MessageBox.Show(MLString.ml_string(994, "You must enter a number (>= than 0) in the By Day box.") & vbCrLf & MLString.ml_string(995, "A 0 has been placed in there for now."), MLString.ml_string(935, "Required field missing"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub


    ''' <summary>
    ''' Second-group By Day box; it writes inMinutestByDayOverRate2, not a name spelled like the
    ''' first group's field.
    ''' </summary>
    Private Sub txtByDayOverRate2_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtByDayOverRate2.LostFocus

        Try
            If Double.Parse(txtByDayOverRate2.Text) < 0 Then Throw New Exception()

            ' Example: "8" gives 480 minutes. "40000000" gives 2400000000, which exceeds
            ' Integer.MaxValue, so Integer.Parse throws OverflowException and the box is reset.
            inMinutestByDayOverRate2 = Integer.Parse(Double.Parse(txtByDayOverRate2.Text) * 60)
        Catch ex As Exception
            txtByDayOverRate2.Select()
            txtByDayOverRate2.Text = 0
            MessageBox.Show(MLString.ml_string(994, "You must enter a number (>= than 0) in the By Day box.") & vbCrLf & MLString.ml_string(995, "A 0 has been placed in there for now."), MLString.ml_string(935, "Required field missing"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub

    ''' <summary>
    ''' Third-group By Day box, writing inMinutestByDayOverRate3 with the same validation and reset
    ''' behaviour.
    ''' </summary>
    Private Sub txtByDayOverRate3_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtByDayOverRate3.LostFocus

        Try
            If Double.Parse(txtByDayOverRate3.Text) < 0 Then Throw New Exception()

            inMinutestByDayOverRate3 = Integer.Parse(Double.Parse(txtByDayOverRate3.Text) * 60)
        Catch ex As Exception
            txtByDayOverRate3.Select()
            txtByDayOverRate3.Text = 0
            MessageBox.Show(MLString.ml_string(994, "You must enter a number (>= than 0) in the By Day box.") & vbCrLf & MLString.ml_string(995, "A 0 has been placed in there for now."), MLString.ml_string(935, "Required field missing"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub

    ''' <summary>
    ''' Holiday hours for group 1. It uses the same parse, check and store steps, with the Holiday
    ''' wording in the warning.
    ''' </summary>
    Private Sub txtHolidayRate1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHolidayRate1.LostFocus

        Try
            If Double.Parse(txtHolidayRate1.Text) < 0 Then Throw New Exception()

            ' Example: "2.25" gives 135 minutes, stored in inMinutestHolidayRate1.
            inMinutestHolidayRate1 = Integer.Parse(Double.Parse(txtHolidayRate1.Text) * 60)
        Catch ex As Exception
            txtHolidayRate1.Select()
            txtHolidayRate1.Text = 0
            MessageBox.Show(MLString.ml_string(996, "You must enter a number (>= than 0) in the Holiday box.") & vbCrLf & MLString.ml_string(995, "A 0 has been placed in there for now."), MLString.ml_string(935, "Required field missing"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub

    ''' <summary>
    ''' 6th Day hours for group 1. A blank box fails Double.Parse and is reset to 0 like any other
    ''' bad entry.
    ''' </summary>
    Private Sub txt6thDayRate1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt6thDayRate1.LostFocus

        Try
            If Double.Parse(txt6thDayRate1.Text) < 0 Then Throw New Exception()

            ' Example: "0.5" gives 30 minutes.
            inMinutest6thDayRate1 = Integer.Parse(Double.Parse(txt6thDayRate1.Text) * 60)
        Catch ex As Exception
            txt6thDayRate1.Select()
            txt6thDayRate1.Text = 0
            MessageBox.Show(MLString.ml_string(997, "You must enter a number (>= than 0) in the 6th Day box.") & vbCrLf & MLString.ml_string(995, "A 0 has been placed in there for now."), MLString.ml_string(935, "Required field missing"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try


    End Sub

    ''' <summary>
    ''' 7th Day hours for group 1. Text is parsed twice, once for the sign test and once for the
    ''' conversion, so both parses see the same string.
    ''' </summary>
    Private Sub txt7thDayRate1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt7thDayRate1.LostFocus

        Try
            If Double.Parse(txt7thDayRate1.Text) < 0 Then Throw New Exception()

            ' Example: "3" gives 180 minutes, stored in inMinutest7thDayRate1.
            inMinutest7thDayRate1 = Integer.Parse(Double.Parse(txt7thDayRate1.Text) * 60)
        Catch ex As Exception
            txt7thDayRate1.Select()
            txt7thDayRate1.Text = 0
            MessageBox.Show(MLString.ml_string(998, "You must enter a number (>= than 0) in the 7th Day box.") & vbCrLf & MLString.ml_string(995, "A 0 has been placed in there for now."), MLString.ml_string(935, "Required field missing"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try


    End Sub

    ''' <summary>
    ''' Sunday hours for group 1. "0" is accepted because only values below zero are rejected, and
    ''' it stores 0 minutes.
    ''' </summary>
    Private Sub txtSundayRate1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSundayRate1.LostFocus

        Try
            If Double.Parse(txtSundayRate1.Text) < 0 Then Throw New Exception()

            inMinutestSundayRate1 = Integer.Parse(Double.Parse(txtSundayRate1.Text) * 60)
        Catch ex As Exception
            txtSundayRate1.Select()
            txtSundayRate1.Text = 0
            MessageBox.Show(MLString.ml_string(999, "You must enter a number (>= than 0) in the Sunday box.") & vbCrLf & MLString.ml_string(995, "A 0 has been placed in there for now."), MLString.ml_string(935, "Required field missing"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    ''' <summary>
    ''' Saturday hours for group 1. Its warning uses the Saturday text id and the shared second line
    ''' and caption.
    ''' </summary>
    Private Sub txtSaturdayRate1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSaturdayRate1.LostFocus

        Try
            If Double.Parse(txtSaturdayRate1.Text) < 0 Then Throw New Exception()

            ' Example: "1.75" gives 105 minutes.
            inMinutestSaturdayRate1 = Integer.Parse(Double.Parse(txtSaturdayRate1.Text) * 60)
        Catch ex As Exception
            txtSaturdayRate1.Select()
            txtSaturdayRate1.Text = 0
            MessageBox.Show(MLString.ml_string(1000, "You must enter a number (>= than 0) in the Saturday box.") & vbCrLf & MLString.ml_string(995, "A 0 has been placed in there for now."), MLString.ml_string(935, "Required field missing"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub


    ''' <summary>
    ''' Holiday hours for group 2, stored in inMinutestHolidayRate2. It runs independently of
    ''' whether cboxByHolidayRate2 is checked, because LostFocus only fires on a box that could take
    ''' focus.
    ''' </summary>
    Private Sub txtHolidayRate2_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHolidayRate2.LostFocus

        Try
            If Double.Parse(txtHolidayRate2.Text) < 0 Then Throw New Exception()

            inMinutestHolidayRate2 = Integer.Parse(Double.Parse(txtHolidayRate2.Text) * 60)
        Catch ex As Exception
            txtHolidayRate2.Select()
            txtHolidayRate2.Text = 0
            MessageBox.Show(MLString.ml_string(996, "You must enter a number (>= than 0) in the Holiday box.") & vbCrLf & MLString.ml_string(995, "A 0 has been placed in there for now."), MLString.ml_string(935, "Required field missing"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub

    ''' <summary>
    ''' 6th Day hours for group 2, with the same conversion rule: hours times 60 must come out as a
    ''' whole number.
    ''' </summary>
    Private Sub txt6thDayRate2_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt6thDayRate2.LostFocus

        Try
            If Double.Parse(txt6thDayRate2.Text) < 0 Then Throw New Exception()

            inMinutest6thDayRate2 = Integer.Parse(Double.Parse(txt6thDayRate2.Text) * 60)
        Catch ex As Exception
            txt6thDayRate2.Select()
            txt6thDayRate2.Text = 0
            MessageBox.Show(MLString.ml_string(997, "You must enter a number (>= than 0) in the 6th Day box.") & vbCrLf & MLString.ml_string(995, "A 0 has been placed in there for now."), MLString.ml_string(935, "Required field missing"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try


    End Sub

    ''' <summary>
    ''' 7th Day hours for group 2. On failure, inMinutest7thDayRate2 keeps whatever value it held
    ''' before this attempt.
    ''' </summary>
    Private Sub txt7thDayRate2_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt7thDayRate2.LostFocus

        Try
            If Double.Parse(txt7thDayRate2.Text) < 0 Then Throw New Exception()

            inMinutest7thDayRate2 = Integer.Parse(Double.Parse(txt7thDayRate2.Text) * 60)
        Catch ex As Exception
            txt7thDayRate2.Select()
            txt7thDayRate2.Text = 0
            MessageBox.Show(MLString.ml_string(998, "You must enter a number (>= than 0) in the 7th Day box.") & vbCrLf & MLString.ml_string(995, "A 0 has been placed in there for now."), MLString.ml_string(935, "Required field missing"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try


    End Sub

    ''' <summary>
    ''' Sunday hours for group 2. Example: "10" gives 600 minutes.
    ''' </summary>
    Private Sub txtSundayRate2_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSundayRate2.LostFocus

        Try
            If Double.Parse(txtSundayRate2.Text) < 0 Then Throw New Exception()

            inMinutestSundayRate2 = Integer.Parse(Double.Parse(txtSundayRate2.Text) * 60)
        Catch ex As Exception
            txtSundayRate2.Select()
            txtSundayRate2.Text = 0
            MessageBox.Show(MLString.ml_string(999, "You must enter a number (>= than 0) in the Sunday box.") & vbCrLf & MLString.ml_string(995, "A 0 has been placed in there for now."), MLString.ml_string(935, "Required field missing"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    ''' <summary>
    ''' Saturday hours for group 2, stored in inMinutestSaturdayRate2.
    ''' </summary>
    Private Sub txtSaturdayRate2_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSaturdayRate2.LostFocus

        Try
            If Double.Parse(txtSaturdayRate2.Text) < 0 Then Throw New Exception()

            inMinutestSaturdayRate2 = Integer.Parse(Double.Parse(txtSaturdayRate2.Text) * 60)
        Catch ex As Exception
            txtSaturdayRate2.Select()
            txtSaturdayRate2.Text = 0
            MessageBox.Show(MLString.ml_string(1000, "You must enter a number (>= than 0) in the Saturday box.") & vbCrLf & MLString.ml_string(995, "A 0 has been placed in there for now."), MLString.ml_string(935, "Required field missing"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub

    ''' <summary>
    ''' Holiday hours for group 3, using the same handler body as groups 1 and 2 with the third
    ''' group's controls and field.
    ''' </summary>
    Private Sub txtHolidayRate3_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHolidayRate3.LostFocus

        Try
            If Double.Parse(txtHolidayRate3.Text) < 0 Then Throw New Exception()

            inMinutestHolidayRate3 = Integer.Parse(Double.Parse(txtHolidayRate3.Text) * 60)
        Catch ex As Exception
            txtHolidayRate3.Select()
            txtHolidayRate3.Text = 0
            MessageBox.Show(MLString.ml_string(996, "You must enter a number (>= than 0) in the Holiday box.") & vbCrLf & MLString.ml_string(995, "A 0 has been placed in there for now."), MLString.ml_string(935, "Required field missing"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub

    ''' <summary>
    ''' 6th Day hours for group 3. Example: "0.25" gives 15 minutes.
    ''' </summary>
    Private Sub txt6thDayRate3_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt6thDayRate3.LostFocus

        Try
            If Double.Parse(txt6thDayRate3.Text) < 0 Then Throw New Exception()

            inMinutest6thDayRate3 = Integer.Parse(Double.Parse(txt6thDayRate3.Text) * 60)
        Catch ex As Exception
            txt6thDayRate3.Select()
            txt6thDayRate3.Text = 0
            MessageBox.Show(MLString.ml_string(997, "You must enter a number (>= than 0) in the 6th Day box.") & vbCrLf & MLString.ml_string(995, "A 0 has been placed in there for now."), MLString.ml_string(935, "Required field missing"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub


    ''' <summary>
    ''' 7th Day hours for group 3, stored in inMinutest7thDayRate3.
    ''' </summary>
    Private Sub txt7thDayRate3_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt7thDayRate3.LostFocus

        Try
            If Double.Parse(txt7thDayRate3.Text) < 0 Then Throw New Exception()

            inMinutest7thDayRate3 = Integer.Parse(Double.Parse(txt7thDayRate3.Text) * 60)
        Catch ex As Exception
            txt7thDayRate3.Select()
            txt7thDayRate3.Text = 0
            MessageBox.Show(MLString.ml_string(998, "You must enter a number (>= than 0) in the 7th Day box.") & vbCrLf & MLString.ml_string(995, "A 0 has been placed in there for now."), MLString.ml_string(935, "Required field missing"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub

    ''' <summary>
    ''' Sunday hours for group 3. A negative entry such as "-2" is replaced by 0 and refocused.
    ''' </summary>
    Private Sub txtSundayRate3_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSundayRate3.LostFocus

        Try
            If Double.Parse(txtSundayRate3.Text) < 0 Then Throw New Exception()

            inMinutestSundayRate3 = Integer.Parse(Double.Parse(txtSundayRate3.Text) * 60)
        Catch ex As Exception
            txtSundayRate3.Select()
            txtSundayRate3.Text = 0
            MessageBox.Show(MLString.ml_string(999, "You must enter a number (>= than 0) in the Sunday box.") & vbCrLf & MLString.ml_string(995, "A 0 has been placed in there for now."), MLString.ml_string(935, "Required field missing"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    ''' <summary>
    ''' Saturday hours for group 3, stored in inMinutestSaturdayRate3.
    ''' </summary>
    Private Sub txtSaturdayRate3_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSaturdayRate3.LostFocus

        Try
            If Double.Parse(txtSaturdayRate3.Text) < 0 Then Throw New Exception()

            inMinutestSaturdayRate3 = Integer.Parse(Double.Parse(txtSaturdayRate3.Text) * 60)
        Catch ex As Exception
            txtSaturdayRate3.Select()
            txtSaturdayRate3.Text = 0
            MessageBox.Show(MLString.ml_string(1000, "You must enter a number (>= than 0) in the Saturday box.") & vbCrLf & MLString.ml_string(995, "A 0 has been placed in there for now."), MLString.ml_string(935, "Required field missing"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub
    ''' <summary>
    ''' By Week hours for group 1. It follows the same rules as By Day, but its warning uses the By
    ''' Week message id.
    ''' </summary>
    Private Sub txtByWeekOverRate1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtByWeekOverRate1.LostFocus

        Try
            If Double.Parse(txtByWeekOverRate1.Text) < 0 Then Throw New Exception()

            ' Example: "40" gives 2400 minutes, stored in inMinutestByWeekOverRate1.
            inMinutestByWeekOverRate1 = Integer.Parse(Double.Parse(txtByWeekOverRate1.Text) * 60)
        Catch ex As Exception
            txtByWeekOverRate1.Select()
            txtByWeekOverRate1.Text = 0
            MessageBox.Show(MLString.ml_string(1001, "You must enter a number (>= than 0) in the By Week box.") & vbCrLf & MLString.ml_string(995, "A 0 has been placed in there for now."), MLString.ml_string(935, "Required field missing"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub

    ''' <summary>
    ''' By Week hours for group 2, stored in inMinutestByWeekOverRate2.
    ''' </summary>
    Private Sub txtByWeekOverRate2_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtByWeekOverRate2.LostFocus

        Try
            If Double.Parse(txtByWeekOverRate2.Text) < 0 Then Throw New Exception()

            inMinutestByWeekOverRate2 = Integer.Parse(Double.Parse(txtByWeekOverRate2.Text) * 60)
        Catch ex As Exception
            txtByWeekOverRate2.Select()
            txtByWeekOverRate2.Text = 0
            MessageBox.Show(MLString.ml_string(1001, "You must enter a number (>= than 0) in the By Week box.") & vbCrLf & MLString.ml_string(995, "A 0 has been placed in there for now."), MLString.ml_string(935, "Required field missing"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub

    ''' <summary>
    ''' By Week hours for group 3. A culture-mismatched decimal separator makes Double.Parse throw
    ''' or misread the text before any minutes are computed.
    ''' </summary>
    Private Sub txtByWeekOverRate3_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtByWeekOverRate3.LostFocus

        Try
            If Double.Parse(txtByWeekOverRate3.Text) < 0 Then Throw New Exception()

            inMinutestByWeekOverRate3 = Integer.Parse(Double.Parse(txtByWeekOverRate3.Text) * 60)
        Catch ex As Exception
            txtByWeekOverRate3.Select()
            txtByWeekOverRate3.Text = 0
            MessageBox.Show(MLString.ml_string(1001, "You must enter a number (>= than 0) in the By Week box.") & vbCrLf & MLString.ml_string(995, "A 0 has been placed in there for now."), MLString.ml_string(935, "Required field missing"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub

    Private Sub txtAnyHours_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        If e.KeyChar = Chr(13) Then
        End If

    End Sub
    ''' <summary>
    ''' Removes leading and trailing whitespace from the overtime name whenever the box is left, so
    ''' later reads of Text see the trimmed value.
    ''' </summary>
    Private Sub txtOvertimeName_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOvertimeName.Leave

        txtOvertimeName.Text = txtOvertimeName.Text.Trim()
    End Sub

    ''' <summary>
    ''' Picks a date for one row of three parallel lists: listDates (text boxes), listCurrDate
    ''' (stored dates) and listLblDay (weekday labels), all addressed by the same index.
    ''' </summary>
    Private Sub lblCalendar1_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        ' The row index comes from the sender's Tag through a late-bound read and CInt, so the
        ' clicked control must carry a Tag that converts to an integer in range for all three
        ' lists.
        Dim idx As Integer = CInt(sender.tag)
        Dim myDate As Date
        Dim newDate As New Date()

        ' A row with text starts the calendar at its stored date. An empty row starts at the
        ' current date and time.
        If listDates(idx).Text <> "" Then
            myDate = listCurrDate(idx)
        Else
            myDate = System.DateTime.Now
        End If

        Dim form As New SelectDateFromCalendar()

        ' After OK, newDate is treated as the picked date. It starts as Date's default value.
        form.ShowDialog(myDate, newDate)

        If form.DialogResult = Windows.Forms.DialogResult.OK Then
            ' The text box shows the short date, and the same date is also stored in listCurrDate,
            ' so both lists stay in step for the next click.
            listDates(idx).Text = newDate.ToShortDateString
            listCurrDate(idx) = newDate

            ' The weekday name comes from parsing the text just written back with CDate and
            ' formatting it with "dddd". Both steps use the current culture.
            listLblDay(idx).Text = Format(CDate(listDates(idx).Text), "dddd")

            ' Date.Now includes the time of day while the picked date is at midnight. So picking
            ' today compares as earlier than now and turns red; only later dates stay black.
            If CDate(listDates(idx).Text) < Date.Now Then
                listDates(idx).ForeColor = Drawing.Color.Red
            Else
                listDates(idx).ForeColor = Drawing.Color.Black

            End If
        End If

    End Sub

    ''' <summary>
    ''' Checks only that the Times Pay Rate text is a number of at least 0. Unlike the hours boxes,
    ''' it stores no minutes field. On failure it refocuses the box, writes 0 and shows the Times
    ''' Pay Rate warning.
    ''' </summary>
    Private Sub txtTimesRate1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTimesRate1.LostFocus

        Try
            If Double.Parse(txtTimesRate1.Text) < 0 Then Throw New Exception()

        Catch ex As Exception
            txtTimesRate1.Select()
            txtTimesRate1.Text = 0
            MessageBox.Show(MLString.ml_string(1002, "You must enter a number (>= than 0) in the Times Pay Rate box.") & vbCrLf & MLString.ml_string(995, "A 0 has been placed in there for now."), MLString.ml_string(935, "Required field missing"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub
End Class
