''' <summary>
''' Lets the user set the administrator password stored in tblAccessUsers. On load, the form fills
''' the dataset with record 1 and keeps either that row or a new, unattached row in shared fields.
''' On save, it checks the password entries, writes them to the kept row, adds the row with full
''' rights if the table was empty, and saves through the table adapter.
''' </summary>
Public Class EditAdministrator

    Dim dtUsers As DataTable
    Dim rowUsers As DataRow


    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub EditAdministrator_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        taTblAccessUsers.Connection.ConnectionString = My.Settings.tpDataConnectionString
        ' Loads with key 1, the same value later given to idxAccessUser when a new row is created.
        taTblAccessUsers.FillByIdx(Me.DsCurrent.tblAccessUsers, 1D)
        dtUsers = Me.DsCurrent.tblAccessUsers
        If dtUsers.Rows.Count = 0 Then
            ' The new row stays unattached until save, so cancelling leaves the table unchanged.
            rowUsers = dtUsers.NewRow
        Else
            rowUsers = dtUsers.Rows(0)
        End If

        Me.txtPassword.Text = ""
    End Sub

    Private Sub btnQuitSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuitSave.Click
        If Me.txtPassword.Text.Trim = "" Then
            MessageBox.Show("You must enter a Password.", "Required field missing", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.txtPassword.Select()
            Exit Sub
        End If

        If Me.txtPassword.Text.Trim <> Me.txtPassword2.Text.Trim Then
            MsgBox("The two password entries do not match." & vbCrLf & vbCrLf & _
                   "Enter the passwords and try again.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
            Me.txtPassword.Text = ""
            Me.txtPassword2.Text = ""
            Me.txtPassword.Select()
            Exit Sub
        End If

        ' Trimmed comparisons above ignore outer spaces; this check rejects them, so the untrimmed
        ' text stored next holds no spaces.
        If Me.txtPassword.Text.Contains(" ") Then
            MessageBox.Show("Passwords amy not contain a space.", "Password Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.txtPassword.Select()
            Exit Sub
        End If

        rowUsers("Password") = Me.txtPassword.Text
        rowUsers("NameFirst") = "Admin"
        rowUsers("NameLast") = "Admin"

        ' The count is still zero only when Load created the row, so this fills and adds the new
        ' administrator row once.
        If dtUsers.Rows.Count = 0 Then
            rowUsers("LoginName") = "Administrator"
            rowUsers("AdminRights") = True
            rowUsers("AccessHardware") = True
            rowUsers("AccessCompany") = True
            rowUsers("AccessDepartment") = True
            rowUsers("AccessShift") = True
            rowUsers("AccessLocation") = True
            rowUsers("SortPriority") = 1
            rowUsers("idxAccessUser") = 1
            dtUsers.Rows.Add(rowUsers)
        End If

        taTblAccessUsers.Update(CType(dtUsers, dsCurrent.tblAccessUsersDataTable))


        ' OK tells the caller a password was saved; Cancel closes without setting it.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()


    End Sub
End Class
