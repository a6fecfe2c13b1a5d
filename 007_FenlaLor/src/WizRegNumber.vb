''' <summary>
''' Decides at load whether to register a serial number, run in evaluation mode or skip the form,
''' using the single system row in DSTransaction.tblSystem. Load fills that table. A blank serial
''' leaves the entry boxes for the user. A serial starting with "Eval" shows the days left of 30. A
''' serial that tpValidateSerialNumber reports as "Valid" closes the form with OK at once. The four
''' boxes take groups of 4, 5, 5 and 4 characters, and every KeyUp reruns SetValidStatus, which
''' enables OK only when the dash-joined serial validates. OK or the evaluation button then writes
''' row 0 back through taSystem and sets the shared tpSerialNumber.
''' </summary>
Public Class WizRegNumber

    Private Sub WizRegNumber_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The OK and evaluation handlers read this same DataTable and save it through taSystem, so
        ' they depend on this fill having run.
        Me.taSystem.Fill(DSTransaction.tblSystem)

        Dim myTable As DataTable = DSTransaction.tblSystem

        'Check if registration is needed
        If myTable.Rows.Count > 0 Then
            ' A DBNull serial is treated like a blank one, and no evaluation text is shown.
            If Not IsDBNull(myTable.Rows(0)("SerialNumber")) Then
                Dim mySN As String = myTable.Rows(0)("SerialNumber")
                If mySN.Trim = "" Then
                    lblEvaluation.Visible = False
                ElseIf mySN.Substring(0, 4) = "Eval" Then
                    ' Without a stored RegistrationDate the label keeps the text it was given at
                    ' design time.
                    If Not IsDBNull(myTable.Rows(0)("RegistrationDate")) Then
                        Dim myDate As Date = myTable.Rows(0)("RegistrationDate")
                        ' Days left are 30 minus the whole days since registration; registering 12
                        ' days ago gives 18, and 30 or more days ago gives zero or less.
                        Dim myDateDiff As Long = 30 - DateDiff(DateInterval.Day, myDate, Now)
                        If myDateDiff <= 0 Then
                            ' Once the period is over, the evaluation button is hidden, so only a
                            ' valid serial lets the user continue.
                            btnEvaluation.Visible = False
                            lblEvaluation.Text = ml_string(1371, "The evaluation period has ended.")
                        Else
                            lblEvaluation.Text = ml_string(1369, "There are ") & (30 - DateDiff(DateInterval.Day, myDate, Now)) & ml_string(1372, " days remaining in the evaluation period.")

                        End If
                    End If
                ElseIf tpValidateSerialNumber(mySN) = "Valid" Then
                    ' For an already registered install, the stored serial is published and the
                    ' form closes with OK before the user sees it.
                    tpSerialNumber = mySN
                    Me.DialogResult = Windows.Forms.DialogResult.OK
                    Me.Close()
                End If
            Else
                lblEvaluation.Visible = False
            End If
        End If

      
    End Sub
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' The serial is joined in the same 4-5-5-4 dash format that SetValidStatus checked before
        ' it enabled this button.
        Dim serialNumber As String = txtSN1.Text & "-" & txtSN2.Text & "-" & txtSN3.Text & "-" & txtSN4.Text
        tpSerialNumber = serialNumber
        Dim myTable As DataTable = DSTransaction.tblSystem
        If myTable.Rows.Count > 0 Then
            ' Only the first system row holds registration data, and RegistrationDate is
            ' overwritten with the current time.
            myTable.Rows(0)("SerialNumber") = serialNumber
            myTable.Rows(0)("RegistrationDate") = Now()
            ' With no rows nothing is saved, but tpSerialNumber is still set and OK is still
            ' returned.
            taSystem.Update(myTable)
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnEvaluation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEvaluation.Click
        'Update the software to work in an EVAL mode
        Dim myTable As DataTable = DSTransaction.tblSystem
        If myTable.Rows.Count > 0 Then
            ' A null serial is set to "Eval" first, so the String assignment below never receives
            ' DBNull.
            If IsDBNull(myTable.Rows(0)("SerialNumber")) Then
                myTable.Rows(0)("SerialNumber") = "Eval"
            End If
            Dim mySN As String = myTable.Rows(0)("SerialNumber")
            ' Any serial without "Eval", including one entered earlier, is replaced by "Eval".
            If Not mySN.Contains("Eval") Then
                myTable.Rows(0)("SerialNumber") = "Eval"
            End If
            ' An existing start date is kept, so pressing the button again does not restart the
            ' count. A first press starts it now, and the message shows 30.
            If IsDBNull(myTable.Rows(0)("RegistrationDate")) Then
                myTable.Rows(0)("RegistrationDate") = Now()
            End If
            Dim myDate As Date = myTable.Rows(0)("RegistrationDate")
            ' Unlike Load, this value can be zero or negative and is still shown in the message.
            Dim myDateDiff As Integer = 30 - DateDiff(DateInterval.Day, myDate, Now)

            MsgBox(ml_string(1369, "There are ") & myDateDiff & ml_string(1372, " days remaining in the evaluation period."), MsgBoxStyle.Information)

            taSystem.Update(myTable)
        End If

        'Set the serial number
        tpSerialNumber = "EVAL"

        'Open the diaVersionSelection
        Dim myDia As New DiaVersionSelection
        ' The dialog is modal, so this form closes only after the version selection returns. No
        ' DialogResult is set here.
        myDia.ShowDialog()
        myDia.Dispose()

        Me.Close()
    End Sub

    Private Sub txtSN4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSN4.GotFocus
        ' Selecting the whole group on focus lets the next keystrokes replace it.
        Me.txtSN4.SelectAll()
    End Sub

    Private Sub txtSN4_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSN4.KeyUp
        SetValidStatus()
        If txtSN4.Text.Length = 4 And txtSN4.SelectedText.Length <> 4 Then
            txtSN4.Focus()
        End If
    End Sub

    Private Sub txtSN3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSN3.GotFocus
        Me.txtSN3.SelectAll()
    End Sub

    Private Sub txtSN3_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSN3.KeyUp
        SetValidStatus()
        ' Focus advances only when the group is full and the text was typed rather than just
        ' selected on focus.
        If txtSN3.Text.Length = 5 And txtSN3.SelectedText.Length <> 5 Then
            txtSN4.Focus()
        End If
    End Sub

    Private Sub txtSN2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSN2.GotFocus
        Me.txtSN2.SelectAll()
    End Sub

    Private Sub txtSN2_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSN2.KeyUp
        SetValidStatus()
        If txtSN2.Text.Length = 5 And txtSN2.SelectedText.Length <> 5 Then
            txtSN3.Focus()
        End If
    End Sub

    Private Sub txtSN1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSN1.GotFocus
        Me.txtSN1.SelectAll()
    End Sub

    Private Sub txtSN1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSN1.KeyUp
        SetValidStatus()
        If txtSN1.Text.Length = 4 And txtSN1.SelectedText.Length <> 4 Then
            txtSN2.Focus()
        End If
    End Sub

    Sub SetValidStatus()
        ' Validation runs only when every box has its exact length. Until then both labels are
        ' hidden and OK is disabled.
        If CheckTextBoxes() Then
            Dim mySN As String = txtSN1.Text & "-" & txtSN2.Text & "-" & txtSN3.Text & "-" & txtSN4.Text
            If tpValidateSerialNumber(mySN) = "Valid" Then
                lblValid.Visible = True
                lblInValid.Visible = False
                btnOK.Enabled = True
                btnOK.Focus()
                ' Once the serial is valid, the evaluation path is switched off.
                btnEvaluation.Enabled = False
            Else
                lblValid.Visible = False
                lblInValid.Visible = True
                btnOK.Enabled = False
                btnEvaluation.Enabled = True
                ' Focus returns to the first box, whose GotFocus handler selects its text for
                ' retyping.
                txtSN1.Focus()
            End If
        Else
            ' The evaluation button keeps whatever state the last full check left it in.
            btnOK.Enabled = False
            lblValid.Visible = False
            lblInValid.Visible = False
        End If


    End Sub

    Function CheckTextBoxes() As Boolean
        ' myValue never changes, so reaching the end means all four lengths matched.
        Dim myValue As Boolean = True
        If txtSN1.Text.Length <> 4 Then
            Return False
        End If
        If txtSN2.Text.Length <> 5 Then
            Return False
        End If
        If txtSN3.Text.Length <> 5 Then
            Return False
        End If
        If txtSN4.Text.Length <> 4 Then
            Return False
        End If
        Return myValue
    End Function
    Private Sub lblShortcut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblShortcut.Click

    End Sub

    Private Sub txtSN1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSN1.TextChanged

    End Sub

    Private Sub lblShortcut_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblShortcut.DoubleClick
        ' Double-clicking fills every box with a fixed serial, then calls SetValidStatus directly,
        ' because setting Text raises no KeyUp.
        txtSN1.Text = "3010"
        txtSN2.Text = "00123"
        txtSN3.Text = "A0101"
        txtSN4.Focus()
        txtSN4.Text = "T433"
        btnOK.Focus()
        SetValidStatus()
    End Sub
End Class
