' Tidies and checks the profile form's fields as the user moves between them. Text boxes trim
' themselves on leave, the display name is held to 15 characters and filled from the long name
' when blank, and addresses are cut to 255 characters. Dates are validated, reformatted and copied
' into listCurrDate, with the matching listBtnDelete button shown; the slots are 0 start, 1 end
' and 2 birth. Pay-rate boxes swap between a plain number while editing and a "$" amount
' afterwards, with the value kept in payRate1 to payRate6. The iButton dialog exchanges its number
' and colour through TransMod. Windows Forms raises Validating before Validated, so each Validated
' handler only sees blank text or text that IsDate accepted.
Partial Public Class AddOrEditProfile_StandardOnly
    Inherits System.Windows.Forms.Form

    Private Sub tabProfile_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles tabProfile.Enter
    End Sub

    ''' <summary>
    ''' Leave fires whenever focus moves off the box, so stray leading and trailing spaces are
    ''' removed before the value is used; the handlers below repeat this for each plain text field.
    ''' </summary>
    Private Sub txtAddress_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtAddress.Leave
        txtAddress.Text = txtAddress.Text.Trim
    End Sub

    Private Sub txtAltID_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtAltID.Leave
        txtAltID.Text = txtAltID.Text.Trim
    End Sub

    Private Sub txtFirstName_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtFirstName.Leave
        txtFirstName.Text = txtFirstName.Text.Trim
    End Sub

    Private Sub txtLastName_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtLastName.Leave
        txtLastName.Text = txtLastName.Text.Trim
    End Sub

    Private Sub txtNameLong_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtNameLong.Enter
    End Sub

    Private Sub txtNameLong_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtNameLong.Leave
        txtNameLong.Text = txtNameLong.Text.Trim
    End Sub

    Private Sub txtPhone_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtPhone.Leave
        txtPhone.Text = txtPhone.Text.Trim
    End Sub

    Private Sub txtQuickbooksID_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtQuickbooksID.Leave
        txtQuickbooksID.Text = txtQuickbooksID.Text.Trim
    End Sub

    Private Sub txtSSN_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtSSN.Leave
        txtSSN.Text = txtSSN.Text.Trim
    End Sub

    Private Sub txtTitle_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtTitle.Leave
        txtTitle.Text = txtTitle.Text.Trim
    End Sub

#Region "Validation Checks"

    ''' <summary>
    ''' Trimming comes first so trailing blanks don't count toward the limit, e.g. "Front Desk   "
    ''' becomes "Front Desk" (10 characters) and passes.
    ''' </summary>
    Private Sub txtNameDisplay_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtNameDisplay.Validating
        txtNameDisplay.Text = txtNameDisplay.Text.Trim

        ' Over-long text is not shortened; the user is sent back to the box to fix it, and the
        ' 15-character copy made from txtNameLong stays within this limit.
        If txtNameDisplay.Text.Length > 15 Then
            ' Captured before the message box and Select move focus, so the deferred release below
            ' targets the control that was active when validation started.
            Dim clicked As Control = ActiveControl
            MessageBox.Show(ml_string(981, "Name Display has a limit of 15 characters."), ml_string(1009, "Exceeded MAximum Length"), MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtNameDisplay.Select()
            ' A control clicked to leave the box keeps the mouse under Mono (the box took its button-up): let it go.
            BeginInvoke(New MethodInvoker(Sub() clicked.Capture = False))
            ' e.Cancel is left unset, so focus goes back through Select alone rather than through
            ' cancelling validation.
            Exit Sub
        End If

    End Sub
    Private Sub tabAdditionalOptional_Enter(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    ''' <summary>
    ''' Shared by the three calendar labels; each label's Tag picks the slot in listDateValue,
    ''' listCurrDate and listBtnDelete that it edits.
    ''' </summary>
    Private Sub lblDateBirthCal_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lblDateBirthCal.Click, lblStartDate.Click, lblEndDate.Click
        Dim dateVal As Date
        Dim indexValue As Integer
        Dim calSelectedDate As Date
        Dim tmpSelectDate As SelectDateFromCalendar
        Dim tmpResult As DialogResult

        ' Late-bound read of Tag converted to Integer; it must match the slots the Validated
        ' handlers use (0 start, 1 end, 2 birth).
        indexValue = sender.tag

        ' Clearing unparseable text here guarantees that CDate below only ever sees a valid date,
        ' and the calendar then opens on today.
        If Not IsDate(listDateValue(indexValue).Text) Then
            listDateValue(indexValue).Text = ""
        End If

        If listDateValue(indexValue).Text = "" Then
            dateVal = Now
        Else
            dateVal = CDate(listDateValue(indexValue).Text)
        End If

        tmpSelectDate = New SelectDateFromCalendar
        ' dateVal is the date the calendar starts on, and calSelectedDate is read back after the
        ' dialog as the chosen date.
        tmpResult = tmpSelectDate.ShowDialog(dateVal, calSelectedDate)

        ' Checks the dialog's own DialogResult property rather than tmpResult; on any other result
        ' the text, list and button are left as they were.
        If tmpSelectDate.DialogResult = Windows.Forms.DialogResult.OK Then
            ' The box shows the short date, while listCurrDate keeps the full Date value the
            ' calendar returned.
            listDateValue(indexValue).Text = calSelectedDate.ToShortDateString
            listCurrDate(indexValue) = calSelectedDate

            listBtnDelete(indexValue).Visible = True
        End If
        ' A form shown with ShowDialog is not disposed when it closes, so it is released here on
        ' every path.
        tmpSelectDate.Dispose()

    End Sub

    Private Sub txtAddress_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtAddress.Validating
        ' Remove(255, Length - 255) keeps only the first 255 characters; a 300-character address
        ' loses its last 45. The box is only warned about, not held, because e.Cancel is not set.
        If txtAddress.Text.Length > 255 Then
            txtAddress.Text = txtAddress.Text.Remove(255, txtAddress.Text.Length - 255)
            MessageBox.Show(ml_string(947, "An address has a maximum length of 255.") & Chr(13) & ml_string(948, "Your address has been truncated"), ml_string(949, "ADDRESS TOO LONG"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    ''' <summary>
    ''' Before the dialog opens, TransMod.iBNumber is seeded from the box; on OK the number and
    ''' TransMod.iBColor are read back from TransMod.
    ''' </summary>
    Private Sub btnGetiButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGetiButton.Click
        Dim tmpiButton As GetiButton
        tmpiButton = New GetiButton(txtIButton.Text, txtNameDisplay.Text)

        TransMod.iBNumber = txtIButton.Text

        tmpiButton.ShowDialog()

        If tmpiButton.DialogResult = DialogResult.OK Then
            txtIButton.Text = TransMod.iBNumber
            ' The colour goes straight into the current row of bsTblProfile; it is not held in a
            ' separate field on the form.
            bsTblProfile.Current("iButtonColor") = TransMod.iBColor
            ' All twelve colour pictures are hidden first so that at most one shows; a colour the
            ' Select below doesn't list leaves all of them hidden.
            PicBlack.Visible = False
            PicBlue.Visible = False
            PicGray.Visible = False
            PicGreen.Visible = False
            PicYellow.Visible = False
            PicPurple.Visible = False
            PicOrange.Visible = False
            PicRed.Visible = False

            PicBrown.Visible = False
            PicPeach.Visible = False
            PicTeal.Visible = False
            PicLightBlue.Visible = False

            ' The names must match exactly as written here, including the space in "Light Blue".
            Select Case TransMod.iBColor
                Case "Black"
                    PicBlack.Visible = True
                Case "Red"
                    PicRed.Visible = True
                Case "Yellow"
                    PicYellow.Visible = True
                Case "Green"
                    PicGreen.Visible = True
                Case "Blue"
                    PicBlue.Visible = True
                Case "Purple"
                    PicPurple.Visible = True
                Case "Orange"
                    PicOrange.Visible = True
                Case "Gray"
                    PicGray.Visible = True
                Case "Brown"
                    PicBrown.Visible = True
                Case "Peach"
                    PicPeach.Visible = True
                Case "Teal"
                    PicTeal.Visible = True
                Case "Light Blue"
                    PicLightBlue.Visible = True
            End Select

        End If
        ' The dialog is disposed whether or not OK was chosen.
        tmpiButton.Dispose()

    End Sub
#End Region

    ''' <summary>
    ''' Checking enables the box and moves focus into it; unchecking disables it and clears it, so
    ''' no old PIN is left behind.
    ''' </summary>
    Private Sub cbPINNumberEnable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPINNumberEnable.CheckedChanged
        If cbPINNumberEnable.Checked Then
            txtPINNumber.Enabled = True
            txtPINNumber.Select()
        Else
            txtPINNumber.Enabled = False
            txtPINNumber.Text = ""
        End If
    End Sub

    Private Sub txtPINNumber_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPINNumber.LostFocus
        ' Pads to at least four digits with leading zeros, e.g. "7" becomes "0007" and empty text
        ' becomes "0000"; text of four or more characters is left unchanged.
        txtPINNumber.Text = txtPINNumber.Text.PadLeft(4, CChar("0"))
    End Sub

    Private Sub txtUserId_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUserId.TextChanged

    End Sub

    ''' <summary>
    ''' Fills the display name only when it is blank, so one the user typed is never overwritten. A
    ''' 20-character long name gives its first 15 characters, matching the display-name limit.
    ''' </summary>
    Private Sub txtNameLong_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNameLong.LostFocus
        If txtNameDisplay.Text.Trim = "" Then
            If txtNameLong.Text.Length > 15 Then
                txtNameDisplay.Text = txtNameLong.Text.Substring(0, 15)
            Else
                txtNameDisplay.Text = txtNameLong.Text
            End If
        End If
    End Sub


    Private Sub txtNameLong_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNameLong.TextChanged

    End Sub

    Private Sub txtNameDisplay_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNameDisplay.TextChanged

    End Sub

    Private Sub txtPayRate_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPayRate.TextChanged

    End Sub

    Private Sub txtDateBirthValue_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDateBirthValue.TextChanged

    End Sub

    ''' <summary>
    ''' Runs only after txtDateBirthValue_Validating let focus go, so non-blank text here always
    ''' parses with CDate. Blank text leaves slot 2 and its delete button unchanged.
    ''' </summary>
    Private Sub txtDateBirthValue_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDateBirthValue.Validated
        Dim tmpDate As Date
        If txtDateBirthValue.Text.Trim = "" Then
            Exit Sub
        End If
        tmpDate = CDate(txtDateBirthValue.Text)
        ' Rewrites the entry in short date form so typed dates look the same as dates picked from
        ' the calendar.
        txtDateBirthValue.Text = tmpDate.ToShortDateString
        listBtnDelete(2).Visible = True

        listCurrDate(2) = tmpDate

    End Sub

    Private Sub txtDateBirthValue_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDateBirthValue.Validating
        ' Blank text is allowed, to leave the date empty. Anything else IsDate rejects cancels the
        ' focus change and selects all the text so the user can retype it.
        If (Not IsDate(txtDateBirthValue.Text)) AndAlso txtDateBirthValue.Text.Trim <> "" Then
            e.Cancel = True
            txtDateBirthValue.Select(0, txtDateBirthValue.Text.Length)
            MsgBox(ml_string(965, "Invalid Date"), MsgBoxStyle.Exclamation)
            Exit Sub
        End If

    End Sub

    Private Sub txtDateStartValue_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDateStartValue.TextChanged

    End Sub

    ''' <summary>
    ''' Same as the birth date handler, but for slot 0: it runs only on blank or valid text,
    ''' normalises it and records the date.
    ''' </summary>
    Private Sub txtDateStartValue_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDateStartValue.Validated
        Dim tmpDate As Date
        If txtDateStartValue.Text.Trim = "" Then
            Exit Sub
        End If
        tmpDate = CDate(txtDateStartValue.Text)
        txtDateStartValue.Text = tmpDate.ToShortDateString

        listCurrDate(0) = tmpDate
        listBtnDelete(0).Visible = True
    End Sub

    ''' <summary>
    ''' Same pattern for the end date, slot 1.
    ''' </summary>
    Private Sub txtDateEndValue_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDateEndValue.Validated
        Dim tmpDate As Date
        If txtDateEndValue.Text.Trim = "" Then
            Exit Sub
        End If
        tmpDate = CDate(txtDateEndValue.Text)
        txtDateEndValue.Text = tmpDate.ToShortDateString
        listCurrDate(1) = tmpDate
        listBtnDelete(1).Visible = True

    End Sub

    ''' <summary>
    ''' Same rule as the birth date check: blank passes, and invalid text keeps focus with all of it
    ''' selected.
    ''' </summary>
    Private Sub txtDateStartValue_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDateStartValue.Validating

        If (Not IsDate(txtDateStartValue.Text)) AndAlso txtDateStartValue.Text.Trim <> "" Then
            e.Cancel = True
            txtDateStartValue.Select(0, txtDateStartValue.Text.Length)
            MsgBox(ml_string(965, "Invalid Date"), MsgBoxStyle.Exclamation)
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Same rule for the end date box.
    ''' </summary>
    Private Sub txtDateEndValue_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDateEndValue.Validating
        If (Not IsDate(txtDateEndValue.Text)) AndAlso txtDateEndValue.Text.Trim <> "" Then
            e.Cancel = True
            txtDateEndValue.Select(0, txtDateEndValue.Text.Length)
            MsgBox(ml_string(965, "Invalid Date"), MsgBoxStyle.Exclamation)
            Exit Sub
        End If
    End Sub

    Private Sub txtLastName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLastName.TextChanged

    End Sub

    Private Sub txtDateEndValue_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDateEndValue.TextChanged

    End Sub

    Private Sub txtIButton_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIButton.TextChanged

    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        Dim sFilePath As String

        ' The path is built with backslashes and converted to forward slashes just before launch.
        ' Retail installs point to the Retail help folder instead.
        sFilePath = tpAppPath.Root & "\Help-Pro-Enterprise\Definitions\employees.htm"

        If tpSysInfo.Retail Then
            sFilePath = tpAppPath.Root & "\Help-Retail\Definitions\employees.htm"
        End If

        Try
            ' The path is wrapped in quotes so spaces in the install root still reach xdg-open as
            ' a single argument; if the launch throws, the message shows the path that was tried.
            System.Diagnostics.Process.Start("xdg-open", """" & sFilePath.Replace("\", "/") & """")
        Catch
            MsgBox(ml_string(951, "Error opening the file: ") & Chr(13) & Chr(10) & Chr(13) & Chr(10) & sFilePath, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub lblUserID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblUserID.Click

    End Sub

    ''' <summary>
    ''' On entry the "$" display is replaced by the stored value as a plain number with two
    ''' decimals, e.g. 7.5 shows as "7.50", so the text the user edits stays numeric.
    ''' </summary>
    Private Sub txtPayRate1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPayRate1.Enter
        txtPayRate1.Text = FormatNumber(payRate1.ToString, 2)
    End Sub

    ''' <summary>
    ''' Pressing Enter stores the typed text into payRate1 at once through implicit conversion,
    ''' without waiting for validation.
    ''' </summary>
    Private Sub txtPayRate1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPayRate1.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            payRate1 = txtPayRate1.Text
        End If
    End Sub

    Private Sub txtPayRate1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPayRate1.TextChanged

    End Sub

    ''' <summary>
    ''' Same as txtPayRate1_Enter, for payRate2.
    ''' </summary>
    Private Sub txtPayRate2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPayRate2.Enter
        txtPayRate2.Text = FormatNumber(payRate2.ToString, 2)
    End Sub

    ''' <summary>
    ''' Same as txtPayRate1_KeyPress, for payRate2.
    ''' </summary>
    Private Sub txtPayRate2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPayRate2.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            payRate2 = txtPayRate2.Text
        End If
    End Sub

    Private Sub txtPayRate2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPayRate2.TextChanged

    End Sub

    ''' <summary>
    ''' Same as txtPayRate1_Enter, for payRate3.
    ''' </summary>
    Private Sub txtPayRate3_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPayRate3.Enter
        txtPayRate3.Text = FormatNumber(payRate3.ToString, 2)
    End Sub

    ''' <summary>
    ''' Same as txtPayRate1_KeyPress, for payRate3.
    ''' </summary>
    Private Sub txtPayRate3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPayRate3.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            payRate3 = txtPayRate3.Text
        End If
    End Sub

    Private Sub txtPayRate3_MarginChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPayRate3.MarginChanged

    End Sub

    Private Sub txtPayRate3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPayRate3.TextChanged

    End Sub

    ''' <summary>
    ''' Same as txtPayRate1_Enter, for payRate4.
    ''' </summary>
    Private Sub txtPayRate4_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPayRate4.Enter
        txtPayRate4.Text = FormatNumber(payRate4.ToString, 2)
    End Sub

    Private Sub txtPayRate4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPayRate4.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            payRate4 = txtPayRate4.Text
        End If
    End Sub

    Private Sub txtPayRate4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPayRate4.TextChanged

    End Sub

    ''' <summary>
    ''' Same as txtPayRate1_Enter, for payRate5.
    ''' </summary>
    Private Sub txtPayRate5_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPayRate5.Enter
        txtPayRate5.Text = FormatNumber(payRate5.ToString, 2)
    End Sub

    Private Sub txtPayRate5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPayRate5.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            payRate5 = txtPayRate5.Text
        End If
    End Sub

    Private Sub txtPayRate5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPayRate5.TextChanged

    End Sub

    ''' <summary>
    ''' Same as txtPayRate1_Enter, for payRate6.
    ''' </summary>
    Private Sub txtPayRate6_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPayRate6.Enter
        txtPayRate6.Text = FormatNumber(payRate6.ToString, 2)
    End Sub

    Private Sub txtPayRate6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPayRate6.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            payRate6 = txtPayRate6.Text
        End If
    End Sub

    Private Sub txtPayRate6_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPayRate6.TextChanged

    End Sub

    ''' <summary>
    ''' Non-numeric text cancels the focus change and empties the box. IsNumeric("") is False, so
    ''' the user cannot leave until a number is typed. Valid text is stored, then shown as currency,
    ''' e.g. "7.5" becomes "$7.50"; txtPayRate1_Enter removes the "$" again before the next edit.
    ''' </summary>
    Private Sub txtPayRate1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtPayRate1.Validating
        If IsNumeric(txtPayRate1.Text) = False Then
            e.Cancel = True
            MessageBox.Show(ml_string(1031, "You must enter a valid payrate value"), "", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtPayRate1.Text = ""
            Exit Sub
        End If

        payRate1 = txtPayRate1.Text
        txtPayRate1.Text = "$" & FormatNumber(payRate1, 2)
    End Sub

    ''' <summary>
    ''' Same rule as txtPayRate1_Validating, storing into payRate2.
    ''' </summary>
    Private Sub txtPayRate2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtPayRate2.Validating
        If IsNumeric(txtPayRate2.Text) = False Then
            e.Cancel = True
            MessageBox.Show(ml_string(1031, "You must enter a valid payrate value"), "", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtPayRate2.Text = ""
            Exit Sub
        End If

        payRate2 = txtPayRate2.Text
        txtPayRate2.Text = "$" & FormatNumber(payRate2, 2)
    End Sub

    ''' <summary>
    ''' Same rule as txtPayRate1_Validating, storing into payRate3.
    ''' </summary>
    Private Sub txtPayRate3_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtPayRate3.Validating
        If IsNumeric(txtPayRate3.Text) = False Then
            e.Cancel = True
            MessageBox.Show(ml_string(1031, "You must enter a valid payrate value"), "", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtPayRate3.Text = ""
            Exit Sub
        End If

        payRate3 = txtPayRate3.Text
        txtPayRate3.Text = "$" & FormatNumber(payRate3, 2)
    End Sub

    ''' <summary>
    ''' Same rule as txtPayRate1_Validating, storing into payRate4.
    ''' </summary>
    Private Sub txtPayRate4_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtPayRate4.Validating
        If IsNumeric(txtPayRate4.Text) = False Then
            e.Cancel = True
            MessageBox.Show(ml_string(1031, "You must enter a valid payrate value"), "", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtPayRate4.Text = ""
            Exit Sub
        End If

        payRate4 = txtPayRate4.Text
        txtPayRate4.Text = "$" & FormatNumber(payRate4, 2)
    End Sub

    ''' <summary>
    ''' Same rule as txtPayRate1_Validating, storing into payRate5.
    ''' </summary>
    Private Sub txtPayRate5_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtPayRate5.Validating
        If IsNumeric(txtPayRate5.Text) = False Then
            e.Cancel = True
            MessageBox.Show(ml_string(1031, "You must enter a valid payrate value"), "", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtPayRate5.Text = ""
            Exit Sub
        End If

        payRate5 = txtPayRate5.Text
        txtPayRate5.Text = "$" & FormatNumber(payRate5, 2)
    End Sub

    ''' <summary>
    ''' Same rule as txtPayRate1_Validating, storing into payRate6.
    ''' </summary>
    Private Sub txtPayRate6_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtPayRate6.Validating
        If IsNumeric(txtPayRate6.Text) = False Then
            e.Cancel = True
            MessageBox.Show(ml_string(1031, "You must enter a valid payrate value"), "", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtPayRate6.Text = ""
            Exit Sub
        End If

        payRate6 = txtPayRate6.Text
        txtPayRate6.Text = "$" & FormatNumber(payRate6, 2)
    End Sub

    Private Sub txtIButton_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIButton.VisibleChanged

    End Sub
End Class
