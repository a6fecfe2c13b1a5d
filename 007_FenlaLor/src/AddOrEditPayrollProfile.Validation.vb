' Checks and reformats the profile editor's inputs (user ID, PIN, pay rate and IButton) as each
' box is left. Each Validating handler either accepts and normalizes the text, or sets e.Cancel
' and shows an error; some also reset the text, and cancelling keeps focus in that box. Pressing
' Enter in a box moves focus to a group box or label, which makes that box's validation run. The
' handlers share class state: payRate, the original ID and IButton that let a record keep its own
' values, and the parallel arrays allUserIDs, allIButtons, allPtrPerson and allProfileTypes,
' indexed up to upperBoundAllProfileNames.
Partial Public Class AddOrEditPayrollProfile
    Inherits System.Windows.Forms.Form

    'Fields

    Private Sub cbPINNumberEnable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPINNumberEnable.CheckedChanged
        ' Enabling the PIN box also moves focus into it.
        If cbPINNumberEnable.Checked Then
            txtPINNumber.Enabled = True
            txtPINNumber.Select()
        Else
            ' Disabling clears the text, so the PIN Validating handler sees an empty box and
            ' accepts it.
            txtPINNumber.Enabled = False
            txtPINNumber.Text = ""
        End If
    End Sub
    Private Sub txtUserId_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtUserId.Validating
        ' The box is trimmed before any check, so an entry of spaces becomes empty and is accepted
        ' without validation.
        txtUserId.Text = txtUserId.Text.Trim
        If txtUserId.Text.Trim = "" Then Return
        ' If focus is moving to the enable check box, that box is checked and no further checks
        ' run.
        If cbUserIDEnable.Focused Then
            cbUserIDEnable.Checked = True : Return
        End If
        ' A negative or non-numeric entry is replaced with GenerateNextUserId's suggestion, and
        ' cancelling keeps focus here so the user sees it.
        If Not IsNumeric(sender.Text) OrElse Double.Parse(sender.Text) < 0 Then
            e.Cancel = True
            sender.Text = GenerateNextUserId()
            MessageBox.Show("Must enter a valid number ( >= 0 ) for the UserID" & vbCr & "The current values is legal, but you may change it" _
                            , "", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        ' A fractional entry such as 3.6 passes the number test, and CInt rounds it to 4 for the
        ' lookup. The record's original ID is still allowed; that comparison is done as text.
        If allUserIDs.Contains(CInt(sender.Text)) AndAlso txtUserId.Text <> originalUserId Then
            e.Cancel = True
            sender.Text = GenerateNextUserId()
            MessageBox.Show("This User ID is already assigned to another user.  The User ID number must be unique." _
                            , "", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
    End Sub
    Private Sub txtPINNumber_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtPINNumber.Validating
        ' A blank PIN is accepted and stored empty.
        If txtPINNumber.Text.Trim = "" Then
            txtPINNumber.Text = txtPINNumber.Text.Trim : Return
        End If
        ' Like "####" matches exactly four digit characters, so entries such as "123" or "12a4"
        ' fail and the box is cleared.
        If Not txtPINNumber.Text Like "####" Then
            e.Cancel = True
            MessageBox.Show("You must enter 4 digits", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtPINNumber.Text = ""
            Return
        End If
    End Sub
    Private Sub txtPayRate_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPayRate.Enter
        ' On entry the box shows the stored payRate without the $ prefix that validation adds, so
        ' 12.5 appears as 12.50.
        txtPayRate.Text = FormatNumber(payRate.ToString, 2)
    End Sub
    Private Sub txtUserID_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtUserId.KeyPress
        If e.KeyChar = ControlChars.Cr Then gbUserID.Select()
    End Sub
    Private Sub txtIButton_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtIButton.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            lblIButton.Select()
        End If
    End Sub
    Private Sub txtPayRate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPayRate.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            ' Enter stores a numeric rate before moving focus to the label, and leaving the box
            ' then runs txtPayRate_Validating.
            If IsNumeric(txtPayRate.Text) Then payRate = txtPayRate.Text
            lblPayRate.Select()
        End If
    End Sub
    Private Sub txtPayRate_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtPayRate.Validating
        If Not IsNumeric(txtPayRate.Text) Then
            e.Cancel = True
            MessageBox.Show("You must enter a legal number", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtPayRate.Text = ""
            Return
        Else
            payRate = txtPayRate.Text
        End If
        ' Only a numeric rate reaches this line, and it is shown as currency, so 7.5 becomes
        ' $7.50.
        txtPayRate.Text = "$" & FormatNumber(payRate, 2)
    End Sub
    Private Sub txtIButton_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtIButton.Validating
        If txtIButton.Text <> "" Then
            ' The text is upper-cased first, so lower-case letters are compared against
            ' listLegalHex in upper case.
            txtIButton.Text = txtIButton.Text.ToUpper
            ' Lengths of 12 and 16 characters are both accepted here.
            If txtIButton.Text.Length <> 16 And txtIButton.Text.Length <> 12 Then
                e.Cancel = True
                MessageBox.Show("The IButton box must have 16 hex digits or be empty.", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If
            For J As Integer = 0 To txtIButton.Text.Length - 1
                If Not listLegalHex.Contains(txtIButton.Text.Chars(J)) Then
                    e.Cancel = True
                    MessageBox.Show("The IButton box must have 16 hex digits or be empty." & vbCr & "Legal Hex characters are 0 to 9 and A to F", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return
                End If
            Next
            ' An IButton already on file passes unchanged if it equals the record's original
            ' IButton.
            If allIButtons.Contains(txtIButton.Text) Then
                If originalIButton = txtIButton.Text Then Return
                ' The first pass rejects the IButton if any entry holding it points to a person
                ' other than idxParent.
                For J As Integer = 0 To upperBoundAllProfileNames
                    If allIButtons(J) = txtIButton.Text And allPtrPerson(J) <> idxParent Then
                        e.Cancel = True
                        MessageBox.Show("You may not use a duplicate IButton", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return
                    End If
                Next
                Dim countMgr As Integer = 1, countEmp As Integer
                Dim countBenes As Integer
                ' The second pass tallies matching entries under the same idxParent by profile
                ' type 1, 2 or 3. The check fails as soon as a type's tally exceeds one.
                For J As Integer = 0 To upperBoundAllProfileNames
                    If allIButtons(J) = txtIButton.Text And allPtrPerson(J) = idxParent Then
                        Select Case allProfileTypes(J)
                            Case 1
                                countMgr += 1
                                If countMgr > 1 Then
                                    e.Cancel = True
                                    MessageBox.Show("You may not use a duplicate IButton in this situation", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                    Return
                                End If
                            Case 2
                                countEmp += 1
                                If countEmp > 1 Then
                                    e.Cancel = True
                                    MessageBox.Show("You may not use a duplicate IButton in this situation", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                    Return
                                End If
                            Case 3
                                countBenes += 1
                                If countBenes > 1 Then
                                    e.Cancel = True
                                    MessageBox.Show("You may not use a duplicate IButton in this situation", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                    Return
                                End If

                        End Select
                    End If
                Next
            End If
        End If
    End Sub
    Private Function GenerateNextUserId() As Integer
        Dim J As Integer
        Dim guess As Integer = 0
        J = 0
        ' Leading entries of -1 are skipped before counting. If every entry is -1, 0 is
        ' suggested.
        While allUserIDs(J) = -1
            J += 1
            If J > upperBoundAllProfileNames Then Return 0
        End While

        ' The walk continues while each entry equals the running guess, and the first mismatch is
        ' returned. For example, entries 0, 1, 2, 5 step guess to 3, which is returned when 5 is
        ' reached. A first non-(-1) entry of 4 returns 0 at once.
        While allUserIDs(J) = guess
            J += 1
            guess += 1
            ' Past the last entry every ID matched, so guess is the next one after them.
            If J > upperBoundAllProfileNames Then
                Exit While
            End If
        End While
        Return guess
    End Function

    ''' <summary>
    ''' Closing this modal dialog checks no box, as on Windows: each box is checked when it is left.
    ''' (Mono's Close checks every box, which kept the editor open after Save and on Cancel.)
    ''' </summary>
    Public Overrides Function ValidateChildren() As Boolean
        Return True
    End Function

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Only Close is called here, so no field from the form is stored by this handler.
        Close()
    End Sub


End Class
