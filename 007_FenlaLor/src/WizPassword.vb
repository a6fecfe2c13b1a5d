''' <summary>
''' Collects an administrator password twice and saves it only after three checks pass: it is not
''' blank, both entries match once trimmed, and it has no spaces. The trimmed value is written
''' through the access-users table adapter, and the dialog closes with OK. The Exit button closes
''' with Cancel, and nothing is saved.
''' </summary>
Public Class WizPassword

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        If txtPassword.Text.Trim = "" Then
            MessageBox.Show(ml_string(1050, "You must enter a Password."), ml_string(935, "Required field missing"), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtPassword.Select()
            Exit Sub
        End If

        If txtPassword.Text.Trim <> txtPassword2.Text.Trim Then

            MsgBox(ml_string(1137, "The two password entries do not match.") & vbCrLf & vbCrLf & _
            ml_string(1138, "Enter the passwords and try again."), MsgBoxStyle.Exclamation)

            ' On a mismatch, both boxes are cleared so the user must type both entries again
            ' instead of fixing one.
            txtPassword.Text = ""
            txtPassword2.Text = ""
            txtPassword.Select()
            Exit Sub

        End If

        ' This tests the untrimmed text, so a leading or trailing space is rejected too, even
        ' though the earlier checks ignore them.
        If txtPassword.Text.Contains(" ") Then
            MessageBox.Show(ml_string(1363, "Passwords can not contain any spaces."), ml_string(1052, "Password Error"), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtPassword.Select()
            Exit Sub
        End If

        ' update the pword
        Dim AccessTA As New DSSetupTableAdapters.tblAccessUsersTableAdapter
        AccessTA.SetAdminPassword(txtPassword.Text.Trim)

        DialogResult = DialogResult.OK
        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub WizPassword_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
End Class
