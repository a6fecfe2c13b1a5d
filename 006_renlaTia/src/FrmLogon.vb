''' <summary>
''' The login dialog TPGetLogin shows. OK checks the login name (any case) and the password
''' (exact) against tblAccessUsers and fills tpLogin with that account; a wrong pair is refused and
''' the dialog stays open. Cancel returns DialogResult.Cancel, which ends the program.
''' </summary>
Public Class FrmLogon

    ''' <summary>
    ''' The database the accounts are read from. It starts as My.Settings tpDataConnectionString,
    ''' which TPGetLogin points at the configured tpData.mdb before the dialog is made.
    ''' </summary>
    Public Property ConnectionString() As String
        Get
            Return taAccessUsers.Connection.ConnectionString
        End Get
        Set(ByVal value As String)
            taAccessUsers.Connection.ConnectionString = value
        End Set
    End Property

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        taAccessUsers.Fill(DsLogin.tblAccessUsers)

        For Each row As DataRow In DsLogin.tblAccessUsers.Rows
            If String.Compare(CStr(row("LoginName") & ""), txtLoginName.Text.Trim, True) = 0 AndAlso _
               CStr(row("Password") & "") = txtPassword.Text Then
                With tpLogin
                    .IdxUser = CStr(row("idxAccessUser"))
                    .UserName = CStr(row("LoginName"))
                    .Password = CStr(row("Password"))
                    .AccessSystemAdmin = (CDbl(row("idxAccessUser")) = 1)
                    .AccessAdmin = CBool(IIf(IsDBNull(row("AdminRights")), False, row("AdminRights")))
                    .AccessHardware = CBool(IIf(IsDBNull(row("AccessHardware")), False, row("AccessHardware")))
                    .ByCompany = CBool(IIf(IsDBNull(row("AccessCompany")), False, row("AccessCompany")))
                    .ByDepartment = CBool(IIf(IsDBNull(row("AccessDepartment")), False, row("AccessDepartment")))
                    .ByShift = CBool(IIf(IsDBNull(row("AccessShift")), False, row("AccessShift")))
                    .ByLocation = CBool(IIf(IsDBNull(row("AccessLocation")), False, row("AccessLocation")))
                End With
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
                Exit Sub
            End If
        Next

        MsgBox("The Login Name or Password is not correct." + vbCrLf + vbCrLf + _
               "Enter them again, or Cancel to quit.", 48)
        txtPassword.Text = ""
        txtPassword.Select()

    End Sub

End Class
