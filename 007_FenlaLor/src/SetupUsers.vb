''' <summary>
''' Administrative > Login Accounts (Enterprise): lists the login accounts and opens AddOrEditUser;
''' a deleted account takes its access rights with it. The Administrator (key 1) stays.
''' </summary>
Public Class SetupUsers
    Inherits SetupList

    Private taTblAccessUsers As New DSSetupTableAdapters.tblAccessUsersTableAdapter
    Private dtAccessUsers As New DSSetup.tblAccessUsersDataTable

    Public Sub New()
        MyBase.New()
        Me.Text = "Setup Login Accounts"
    End Sub

    Protected Overrides Sub FillList()
        ' Accounts come from Fill, not sorted, and with no Deleted filter, so they are listed in
        ' table order.
        taTblAccessUsers.Fill(dtAccessUsers)
        For Each row As DSSetup.tblAccessUsersRow In dtAccessUsers
            AddToList(row.idxAccessUser, row.LoginName)
        Next
    End Sub

    Private Function LoginNames() As String()
        ' The login names are taken from the list as it stands when the editor opens and are
        ' passed to AddOrEditUser.
        Return (From name As Object In lboxNames.Items Select CStr(name)).ToArray()
    End Function

    Protected Overrides Sub AddEntry()
        Dim frmEdit As New AddOrEditUser(0, LoginNames())
        frmEdit.ShowDialog()
    End Sub

    Protected Overrides Sub ModifyEntry(ByVal idx As Double)
        Dim frmEdit As New AddOrEditUser(idx, LoginNames())
        frmEdit.ShowDialog()
    End Sub

    Protected Overrides Sub DeleteEntry(ByVal idx As Double)
        ' Button2 (No) is the default, so pressing Enter cancels; keepDefault stays True, so the
        ' Administrator (key 1) never gets here.
        If MessageBox.Show(ml_string(1171, "Are you sure you want to delete ") & lboxNames.Text & "?", ml_string(1261, "Confirm Delete"), MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then Exit Sub

        ' Access rights are removed before the account: each of the four tables is filled in full,
        ' the user's rows are marked deleted, and each adapter's Update writes those deletes.
        Dim ds As New DSSetup
        Dim taCompany As New DSSetupTableAdapters.tblAccessRightsCompanyTableAdapter
        Dim taDepartment As New DSSetupTableAdapters.tblAccessRightsDepartmentTableAdapter
        Dim taLocation As New DSSetupTableAdapters.tblAccessRightsLocationTableAdapter
        Dim taShift As New DSSetupTableAdapters.tblAccessRightsShiftTableAdapter
        taCompany.Fill(ds.tblAccessRightsCompany)
        taDepartment.Fill(ds.tblAccessRightsDepartment)
        taLocation.Fill(ds.tblAccessRightsLocation)
        taShift.Fill(ds.tblAccessRightsShift)
        For Each dt As DataTable In New DataTable() {ds.tblAccessRightsCompany, ds.tblAccessRightsDepartment, ds.tblAccessRightsLocation, ds.tblAccessRightsShift}
            For Each row As DataRow In dt.Rows
                ' Delete on a freshly filled, unchanged row only marks it as deleted and does not
                ' remove it, so the For Each over dt.Rows keeps going.
                If row("PtrAccessUser") = idx Then row.Delete()
            Next
        Next
        taCompany.Update(ds.tblAccessRightsCompany)
        taDepartment.Update(ds.tblAccessRightsDepartment)
        taLocation.Update(ds.tblAccessRightsLocation)
        taShift.Update(ds.tblAccessRightsShift)

        ' RowByIdx looks in dtAccessUsers as FillList last loaded it, skipping rows already marked
        ' deleted; the account row is deleted last.
        RowByIdx(dtAccessUsers, "idxAccessUser", idx).Delete()
        taTblAccessUsers.Update(dtAccessUsers)
    End Sub

End Class
