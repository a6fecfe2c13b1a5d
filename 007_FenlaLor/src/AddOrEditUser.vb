''' <summary>
''' Dialog form that creates a new user record or edits an existing one, along with the rows that
''' limit that user's rights to chosen companies, locations, departments or shifts. The constructor
''' takes the user key, which is zero for a new user, and the login names already in use. Load fills
''' the lookup and rights tables, loads the user and ticks the grid rows that match the saved
''' rights. Each scope radio button rebuilds the dgvRights grid from its lookup table, and the
''' cell-click handler keeps each row's select, edit and view boxes consistent. On save the input is
''' validated, a new user is stored first to get a key, DeleteAccessEntries wipes all earlier rights
''' rows, and rows are written back only for the chosen scope unless the user has administrative
''' rights.
''' </summary>
Public Class AddOrEditUser
    ''' <summary>
    ''' Key of the user being edited; zero means a new user, and both Load and the save handler
    ''' branch on it. The save handler replaces zero with a generated key before any rights row
    ''' refers to it.
    ''' </summary>
    Dim idx As Double
    ''' <summary>
    ''' Login names already in use, checked on save so that no two users share a login name.
    ''' </summary>
    Dim listLoginNmes() As String
    ''' <summary>
    ''' Login name as loaded, so an edited user may keep their own name; it stays Nothing for a new
    ''' user.
    ''' </summary>
    Dim originalLoginName As String
    ''' <summary>
    ''' InitializeComponent must run before Load uses the designer components; the two arguments are
    ''' only stored here.
    ''' </summary>
    Public Sub New(ByVal inIdx As Double, ByVal inLst() As String)
        InitializeComponent()
        idx = inIdx
        listLoginNmes = inLst
    End Sub

    ''' <summary>
    ''' All four rights tables and the four sorted lookup tables are filled first, because the scope
    ''' radio handlers build grid rows from the lookup tables and the matching loops below read the
    ''' rights tables.
    ''' </summary>
    Private Sub AddOrEditUser_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.taTblAccessRightsLocation.Fill(dsSetup.tblAccessRightsLocation)
        Me.taTblAccessRightsDepartment.Fill(dsSetup.tblAccessRightsDepartment)
        Me.taTblAccessRightsShift.Fill(dsSetup.tblAccessRightsShift)
        Me.taTblAccessRightsCompany.Fill(dsSetup.tblAccessRightsCompany)
        Me.taTblShift.FillAndSort(dsSetup.tblShift)
        Me.taTblDepartment.FillAndSort(dsSetup.tblDepartment)
        Me.taTblLocation.FillAndSort(dsSetup.tblLocation)
        Me.taTblCompany.FillAndSort(dsSetup.tblCompany)
        ' Any nonzero key counts as true here, so only zero takes the new-user branch at the end.
        If idx Then
            ' Loads only this one user row, so bsTblAccessUsers.Current is that user for the rest
            ' of the form's life.
            Me.taTblAccessUsers.FillByIdx(Me.dsSetup.tblAccessUsers, idx)
            txtLoginName.Text = bsTblAccessUsers.Current.Item("LoginName")
            originalLoginName = txtLoginName.Text
            txtPassword.Text = bsTblAccessUsers.Current.Item("Password")
            ' First and last names may be null in the table, so they are copied only when present;
            ' login and password are read directly.
            If Not bsTblAccessUsers.Current.Item("NameFirst") Is DBNull.Value Then
                txtNameFirst.Text = bsTblAccessUsers.Current.Item("NameFirst")
            End If
            If Not bsTblAccessUsers.Current.Item("NameLast") Is DBNull.Value Then
                txtNameLast.Text = bsTblAccessUsers.Current.Item("NameLast")
            End If
            cbAdministrativeRights.Checked = bsTblAccessUsers.Current.Item("AdminRights")
            ' An administrator needs no scope list, so the rights group is hidden and the
            ' full-rights label shown.
            If bsTblAccessUsers.Current.Item("AdminRights") Then
                gbSelectAccess.Visible = False
                lblFullRights.Visible = True
            End If
            cbHardwareAccess.Checked = bsTblAccessUsers.Current.Item("AccessHardware")
            Me.Text = MLString.ml_string(1041, "Edit an Existing User Profile")
            ' Only the first true flag among company, location, department and shift is used; the
            ' save handler clears all four and then sets at most one.
            If bsTblAccessUsers.Current.Item("AccessCompany") Then 'Access was limited by Company
                ' Checking the radio button raises rbCompany_CheckedChanged when its state
                ' changes, which fills dgvRights with one row per company; this must happen before
                ' the loop so there are grid rows to match.
                rbCompany.Checked = True
                Me.taTblAccessRightsCompany.Fill(dsSetup.tblAccessRightsCompany)
                For i = 0 To dsSetup.tblAccessRightsCompany.Rows.Count - 1
                    ' Each rights row of this user is matched to the grid row whose ColIdx holds
                    ' the same company key. Example: rights rows for companies 7 with edit and 9
                    ' without tick Select on both grid rows, Edit on 7 and View on 9.
                    If idx = dsSetup.tblAccessRightsCompany.Rows(i).Item("PtrAccessUser") Then
                        For j = 0 To dgvRights.Rows.Count - 1
                            If dsSetup.tblAccessRightsCompany.Rows(i).Item("ptrCompany") = dgvRights.Item("ColIdx", j).Value Then
                                dgvRights.Item("ColSelect", j).Value = True
                                If dsSetup.tblAccessRightsCompany.Rows(i).Item("EditEnable") Then
                                    dgvRights.Item("ColEdit", j).Value = True
                                    dgvRights.Item("ColView", j).Value = False
                                    ' cboxReadOnly ends up reflecting only the last matched rights
                                    ' row, because each match overwrites it.
                                    cboxReadOnly.Checked = False
                                Else
                                    dgvRights.Item("ColEdit", j).Value = False
                                    dgvRights.Item("ColView", j).Value = True
                                    cboxReadOnly.Checked = True
                                End If
                                ' Stops scanning the grid once the matching company row is found.
                                Exit For
                            End If
                        Next j
                    End If
                Next i
            ElseIf bsTblAccessUsers.Current.Item("AccessLocation") Then 'Access was limited by Location
                ' Same matching as the company branch, using location keys in ptrLocation.
                rbLocation.Checked = True
                Me.taTblAccessRightsLocation.Fill(dsSetup.tblAccessRightsLocation)
                For i = 0 To dsSetup.tblAccessRightsLocation.Rows.Count - 1
                    If idx = dsSetup.tblAccessRightsLocation.Rows(i).Item("PtrAccessUser") Then
                        For j = 0 To dgvRights.Rows.Count - 1
                            If dsSetup.tblAccessRightsLocation.Rows(i).Item("ptrLocation") = dgvRights.Item("ColIdx", j).Value Then
                                dgvRights.Item("ColSelect", j).Value = True
                                If dsSetup.tblAccessRightsLocation.Rows(i).Item("EditEnable") Then
                                    dgvRights.Item("ColEdit", j).Value = True
                                    dgvRights.Item("ColView", j).Value = False
                                    cboxReadOnly.Checked = False
                                Else
                                    dgvRights.Item("ColEdit", j).Value = False
                                    dgvRights.Item("ColView", j).Value = True
                                    cboxReadOnly.Checked = True
                                End If
                                Exit For
                            End If
                        Next j
                    End If
                Next i
            ElseIf bsTblAccessUsers.Current.Item("AccessDepartment") Then 'Access was limited by Department
                ' Same matching as the company branch, using department keys in ptrDepartment.
                rbDepartment.Checked = True
                Me.taTblAccessRightsDepartment.Fill(dsSetup.tblAccessRightsDepartment)
                For i = 0 To dsSetup.tblAccessRightsDepartment.Rows.Count - 1
                    If idx = dsSetup.tblAccessRightsDepartment.Rows(i).Item("PtrAccessUser") Then
                        For j = 0 To dgvRights.Rows.Count - 1
                            If dsSetup.tblAccessRightsDepartment.Rows(i).Item("ptrDepartment") = dgvRights.Item("ColIdx", j).Value Then
                                dgvRights.Item("ColSelect", j).Value = True
                                If dsSetup.tblAccessRightsDepartment.Rows(i).Item("EditEnable") Then
                                    dgvRights.Item("ColEdit", j).Value = True
                                    dgvRights.Item("ColView", j).Value = False
                                    cboxReadOnly.Checked = False
                                Else
                                    dgvRights.Item("ColEdit", j).Value = False
                                    dgvRights.Item("ColView", j).Value = True
                                    cboxReadOnly.Checked = True
                                End If
                                Exit For
                            End If
                        Next j
                    End If
                Next i
            ElseIf bsTblAccessUsers.Current.Item("AccessShift") Then 'Access was limited by Shift
                ' Same matching as the company branch, using shift keys in ptrShift.
                rbShift.Checked = True
                Me.taTblAccessRightsShift.Fill(dsSetup.tblAccessRightsShift)
                For i = 0 To dsSetup.tblAccessRightsShift.Rows.Count - 1
                    If idx = dsSetup.tblAccessRightsShift.Rows(i).Item("PtrAccessUser") Then
                        For j = 0 To dgvRights.Rows.Count - 1
                            If dsSetup.tblAccessRightsShift.Rows(i).Item("ptrShift") = dgvRights.Item("ColIdx", j).Value Then
                                dgvRights.Item("ColSelect", j).Value = True
                                If dsSetup.tblAccessRightsShift.Rows(i).Item("EditEnable") Then
                                    dgvRights.Item("ColEdit", j).Value = True
                                    dgvRights.Item("ColView", j).Value = False
                                    cboxReadOnly.Checked = False
                                Else
                                    dgvRights.Item("ColEdit", j).Value = False
                                    dgvRights.Item("ColView", j).Value = True
                                    cboxReadOnly.Checked = True
                                End If
                                Exit For
                            End If
                        Next j
                    End If
                Next i
            End If
            gbSelectAccess.Select()
        Else
            ' New user: a blank row is added and made current, so the save handler writes into it
            ' through bsTblAccessUsers.Current.
            bsTblAccessUsers.Position = bsTblAccessUsers.IndexOf(bsTblAccessUsers.AddNew())
            txtLoginName.Select()
        End If
    End Sub

    ''' <summary>
    ''' Runs both when the button becomes checked and when it becomes unchecked, and each time it
    ''' clears the grid, discarding any ticks. Cells are added in the order select, name, edit,
    ''' view, key, which is why the click handler tests column indexes 0, 2 and 3.
    ''' </summary>
    Private Sub rbCompany_CheckedChanged(sender As Object, e As EventArgs) Handles rbCompany.CheckedChanged
        dgvRights.Rows.Clear()
        colName.HeaderText = MLString.ml_string(315, "Company Name")
        For i = 0 To dsSetup.tblCompany.Rows.Count - 1
            dgvRights.Rows.Add(False, dsSetup.tblCompany.Rows(i).Item("NameCompany"), False, False, dsSetup.tblCompany.Rows(i).Item("idxCompany"))
        Next
        ' Clears the selection highlight on the first row so that it does not look chosen.
        If dgvRights.Rows.Count > 0 Then
            dgvRights.Rows(0).Selected = False
        End If
    End Sub

    ''' <summary>
    ''' Same rebuild as for companies, with location names and keys.
    ''' </summary>
    Private Sub rbLocation_CheckedChanged(sender As Object, e As EventArgs) Handles rbLocation.CheckedChanged
        dgvRights.Rows.Clear()
        colName.HeaderText = "Location Name"
        For i = 0 To dsSetup.tblLocation.Rows.Count - 1
            dgvRights.Rows.Add(False, dsSetup.tblLocation.Rows(i).Item("NameLocation"), False, False, dsSetup.tblLocation.Rows(i).Item("idxLocation"))
        Next
        If dgvRights.Rows.Count > 0 Then
            dgvRights.Rows(0).Selected = False
        End If
    End Sub

    ''' <summary>
    ''' Same rebuild as for companies, with department names and keys.
    ''' </summary>
    Private Sub rbDepartment_CheckedChanged(sender As Object, e As EventArgs) Handles rbDepartment.CheckedChanged
        dgvRights.Rows.Clear()
        colName.HeaderText = MLString.ml_string(1042, "Department Name")
        For i = 0 To dsSetup.tblDepartment.Rows.Count - 1
            dgvRights.Rows.Add(False, dsSetup.tblDepartment.Rows(i).Item("NameDepartment"), False, False, dsSetup.tblDepartment.Rows(i).Item("idxDepartment"))
        Next
        If dgvRights.Rows.Count > 0 Then
            dgvRights.Rows(0).Selected = False
        End If
    End Sub

    ''' <summary>
    ''' Same rebuild as for companies, with shift names and keys.
    ''' </summary>
    Private Sub rbShift_CheckedChanged(sender As Object, e As EventArgs) Handles rbShift.CheckedChanged
        dgvRights.Rows.Clear()
        colName.HeaderText = MLString.ml_string(1043, "Shift Name")
        For i = 0 To dsSetup.tblShift.Rows.Count - 1
            dgvRights.Rows.Add(False, dsSetup.tblShift.Rows(i).Item("NameShift"), False, False, dsSetup.tblShift.Rows(i).Item("idxShift"))
        Next
        If dgvRights.Rows.Count > 0 Then
            dgvRights.Rows(0).Selected = False
        End If
    End Sub

    Private Sub cbAdministrativeRights_CheckedChanged(sender As Object, e As EventArgs) Handles cbAdministrativeRights.CheckedChanged
        'This procedure handles the change of state and associated visual modification
        'resulting from clicking the Administrative Rights Checkbox
        If cbAdministrativeRights.Checked Then
            gbSelectAccess.Visible = False
            lblFullRights.Visible = True
            cbAdministrativeRights.Text = MLString.ml_string(1044, "Uncheck to remove full administrative rights for this user.")
        Else
            gbSelectAccess.Visible = True
            lblFullRights.Visible = False
            cbAdministrativeRights.Text = MLString.ml_string(322, "Give this user full administrative rights.")
        End If
    End Sub

    ''' <summary>
    ''' Validates the input, writes the user row, then replaces all of the user's rights rows. Each
    ''' failed check shows a warning, focuses the field and returns before anything is saved.
    ''' </summary>
    Private Sub btnQuitSave_Click(sender As Object, e As EventArgs) Handles btnQuitSave.Click
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Dim n As Integer
        ' Checks run in this order and stop at the first failure; the boxes are trimmed by their
        ' Leave handlers, so a name made only of spaces arrives here empty.
        If txtLoginName.Text = "" Then
            MessageBox.Show(MLString.ml_string(1045, "You must enter a Login Name."), MLString.ml_string(935, "Required field missing"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtLoginName.Select()
            Exit Sub
        ElseIf (txtLoginName.Text).Contains("""") OrElse (txtLoginName.Text).Contains("*") Then
            MessageBox.Show(MLString.ml_string(1046, "The name of a User Login may not contain a") & vbCr & MLString.ml_string(937, "double quote or a star"), MLString.ml_string(938, "Illegal character"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtLoginName.Select()
            Exit Sub
        ElseIf listLoginNmes.Contains(txtLoginName.Text) AndAlso (txtLoginName.Text <> originalLoginName) Then
            MessageBox.Show(MLString.ml_string(1047, "Login Names must be unique.") & vbCr & MLString.ml_string(1048, "Please enter another Login NAme"), MLString.ml_string(1049, "Duplicate Login Name"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtLoginName.Select()
            Exit Sub
        ElseIf txtPassword.Text = "" Then
            MessageBox.Show(MLString.ml_string(1050, "You must enter a Password."), MLString.ml_string(935, "Required field missing"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtPassword.Select()
            Exit Sub
        ElseIf (txtPassword.Text).Contains(" ") Then
            MessageBox.Show(MLString.ml_string(1051, "Passwords may not contain a space."), MLString.ml_string(1052, "Password Error"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtPassword.Select()
            Exit Sub
        End If
        bsTblAccessUsers.Current.Item("LoginName") = txtLoginName.Text
        bsTblAccessUsers.Current.Item("Password") = txtPassword.Text
        bsTblAccessUsers.Current.Item("NameFirst") = txtNameFirst.Text
        bsTblAccessUsers.Current.Item("NameLast") = txtNameLast.Text
        bsTblAccessUsers.Current.Item("AdminRights") = cbAdministrativeRights.Checked
        bsTblAccessUsers.Current.Item("AccessHardware") = cbHardwareAccess.Checked
        ' Administrators never keep the hardware flag, whatever the checkbox shows.
        If cbAdministrativeRights.Checked Then
            bsTblAccessUsers.Current.Item("AccessHardware") = False
        End If
        ' A new user is saved at once with a generated key and reloaded by that key, so the rights
        ' rows below point to a stored user and Current is the stored row.
        If idx = 0 Then
            idx = TPGENPRIMARYKEY()
            bsTblAccessUsers.Current.Item("idxAccessUser") = idx
            bsTblAccessUsers.Current.Item("SortPriority") = 2
            Me.Validate()
            bsTblAccessUsers.EndEdit()
            taTblAccessUsers.Update(Me.dsSetup.tblAccessUsers)
            taTblAccessUsers.FillByIdx(Me.dsSetup.tblAccessUsers, idx)
        End If
        ' Removes every old rights row for this user in all four tables and clears all four scope
        ' flags, so switching scope leaves no stale rows; idx must already be set, which is why
        ' the new-user save comes first.
        DeleteAccessEntries()
        ' Administrators get no rights rows; the Else branch only saves the user row.
        If Not cbAdministrativeRights.Checked Then
            If rbCompany.Checked Then
                bsTblAccessUsers.Current.Item("AccessCompany") = True
                ' Reloads the company rights table after the deletions were stored, so the new
                ' rows join current data.
                taTblAccessRightsCompany.Fill(dsSetup.tblAccessRightsCompany)
                For i = 0 To dgvRights.Rows.Count - 1
                    ' One rights row is written for each ticked grid row; the scope flag above is
                    ' set even when no row is ticked.
                    If dgvRights.Item("ColSelect", i).Value = True Then
                        bsTblAccessRightsCompany.Position = bsTblAccessRightsCompany.IndexOf(bsTblAccessRightsCompany.AddNew())
                        bsTblAccessRightsCompany.Current.item("idxAccessCompany") = TPGENPRIMARYKEY()
                        bsTblAccessRightsCompany.Current.item("ptrAccessUser") = idx
                        bsTblAccessRightsCompany.Current.item("ptrCompany") = dgvRights.Item("ColIdx", i).Value
                        bsTblAccessRightsCompany.Current.item("editEnable") = True
                        ' Edit is granted only if the row's Edit box is ticked and the read-only
                        ' box is not. Example: rows A with Edit and B with View and read-only
                        ' unticked give editEnable True for A and False for B; with read-only
                        ' ticked both become False.
                        If dgvRights.Item("ColEdit", i).Value <> True Or cboxReadOnly.Checked = True Then
                            bsTblAccessRightsCompany.Current.item("editEnable") = False
                        End If
                        ' Both the user table and the rights table are written to the database
                        ' inside the loop, once for each ticked row.
                        Me.Validate()
                        bsTblAccessUsers.EndEdit()
                        taTblAccessUsers.Update(Me.dsSetup.tblAccessUsers)
                        bsTblAccessRightsCompany.EndEdit()
                        taTblAccessRightsCompany.Update(Me.dsSetup.tblAccessRightsCompany)
                    End If
                Next i
            ElseIf rbDepartment.Checked Then
                ' Same as the company branch, writing department rights rows keyed by
                ' ptrDepartment.
                bsTblAccessUsers.Current.Item("AccessDepartment") = True
                taTblAccessRightsDepartment.Fill(dsSetup.tblAccessRightsDepartment)
                For i = 0 To dgvRights.Rows.Count - 1
                    If dgvRights.Item("ColSelect", i).Value = True Then
                        bsTblAccessRightsDepartment.Position = bsTblAccessRightsDepartment.IndexOf(bsTblAccessRightsDepartment.AddNew())
                        bsTblAccessRightsDepartment.Current.item("idxAccessDepartment") = TPGENPRIMARYKEY()
                        bsTblAccessRightsDepartment.Current.item("ptrAccessUser") = idx
                        bsTblAccessRightsDepartment.Current.item("ptrDepartment") = dgvRights.Item("ColIdx", i).Value
                        bsTblAccessRightsDepartment.Current.item("editEnable") = True
                        If dgvRights.Item("ColEdit", i).Value <> True Or cboxReadOnly.Checked = True Then
                            bsTblAccessRightsDepartment.Current.item("editEnable") = False
                        End If
                        Me.Validate()
                        bsTblAccessUsers.EndEdit()
                        taTblAccessUsers.Update(Me.dsSetup.tblAccessUsers)
                        bsTblAccessRightsDepartment.EndEdit()
                        taTblAccessRightsDepartment.Update(Me.dsSetup.tblAccessRightsDepartment)
                    End If
                Next i
            ElseIf rbShift.Checked Then
                ' Same as the company branch, writing shift rights rows keyed by ptrShift.
                bsTblAccessUsers.Current.Item("AccessShift") = True
                taTblAccessRightsShift.Fill(dsSetup.tblAccessRightsShift)
                For i = 0 To dgvRights.Rows.Count - 1
                    If dgvRights.Item("ColSelect", i).Value = True Then
                        bsTblAccessRightsShift.Position = bsTblAccessRightsShift.IndexOf(bsTblAccessRightsShift.AddNew())
                        bsTblAccessRightsShift.Current.item("idxAccessShift") = TPGENPRIMARYKEY()
                        bsTblAccessRightsShift.Current.item("ptrAccessUser") = idx
                        bsTblAccessRightsShift.Current.item("ptrShift") = dgvRights.Item("ColIdx", i).Value
                        bsTblAccessRightsShift.Current.item("editEnable") = True
                        If dgvRights.Item("ColEdit", i).Value <> True Or cboxReadOnly.Checked = True Then
                            bsTblAccessRightsShift.Current.item("editEnable") = False
                        End If
                        Me.Validate()
                        bsTblAccessUsers.EndEdit()
                        taTblAccessUsers.Update(Me.dsSetup.tblAccessUsers)
                        bsTblAccessRightsShift.EndEdit()
                        taTblAccessRightsShift.Update(Me.dsSetup.tblAccessRightsShift)
                    End If
                Next i
            ElseIf rbLocation.Checked Then
                ' Same as the company branch, writing location rights rows keyed by ptrLocation.
                bsTblAccessUsers.Current.Item("AccessLocation") = True
                taTblAccessRightsLocation.Fill(dsSetup.tblAccessRightsLocation)
                For i = 0 To dgvRights.Rows.Count - 1
                    If dgvRights.Item("ColSelect", i).Value = True Then
                        bsTblAccessRightsLocation.Position = bsTblAccessRightsLocation.IndexOf(bsTblAccessRightsLocation.AddNew())
                        bsTblAccessRightsLocation.Current.item("idxAccessLocation") = TPGENPRIMARYKEY()
                        bsTblAccessRightsLocation.Current.item("ptrAccessUser") = idx
                        bsTblAccessRightsLocation.Current.item("ptrLocation") = dgvRights.Item("ColIdx", i).Value
                        bsTblAccessRightsLocation.Current.item("editEnable") = True
                        If dgvRights.Item("ColEdit", i).Value <> True Or cboxReadOnly.Checked = True Then
                            bsTblAccessRightsLocation.Current.item("editEnable") = False
                        End If
                        Me.Validate()
                        bsTblAccessUsers.EndEdit()
                        taTblAccessUsers.Update(Me.dsSetup.tblAccessUsers)
                        bsTblAccessRightsLocation.EndEdit()
                        taTblAccessRightsLocation.Update(Me.dsSetup.tblAccessRightsLocation)
                    End If
                Next i
            End If
            ' This final save stores the scope flag and the cleared flags even when no grid row
            ' was ticked.
            Me.Validate()
            bsTblAccessUsers.EndEdit()
            taTblAccessUsers.Update(Me.dsSetup.tblAccessUsers)
        Else
            Me.Validate()
            bsTblAccessUsers.EndEdit()
            taTblAccessUsers.Update(Me.dsSetup.tblAccessUsers)
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes without saving; for a new user the blank row added in Load is never written.
    ''' </summary>
    Private Sub btnQuitCancel_Click(sender As Object, e As EventArgs) Handles btnQuitCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Keeps the select, edit and view boxes consistent. Clicking the select column toggles it, and
    ''' ticking it also ticks Edit, so a newly chosen row defaults to edit rights; header clicks
    ''' have a negative RowIndex and return below.
    ''' </summary>
    Private Sub dgvRights_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvRights.CellClick
        If e.ColumnIndex = 0 AndAlso e.RowIndex >= 0 Then
            If dgvRights.Item("ColSelect", e.RowIndex).Value = True Then
                dgvRights.Item("ColSelect", e.RowIndex).Value = False
            Else
                dgvRights.Item("ColSelect", e.RowIndex).Value = True
                dgvRights.Item("ColEdit", e.RowIndex).Value = True
            End If
        End If
        If e.RowIndex < 0 Then
            Exit Sub
        End If
        ' On a selected row Edit and View act as a pair: clicking either one flips both, so
        ' exactly one of them is ticked.
        If dgvRights.Item("ColSelect", e.RowIndex).Value = True Then
            If e.ColumnIndex = 2 AndAlso e.RowIndex >= 0 Then
                If dgvRights.Item("ColEdit", e.RowIndex).Value = True Then
                    dgvRights.Item("ColEdit", e.RowIndex).Value = False
                    dgvRights.Item("ColView", e.RowIndex).Value = True
                Else
                    dgvRights.Item("ColEdit", e.RowIndex).Value = True
                    dgvRights.Item("ColView", e.RowIndex).Value = False
                End If
            End If
            If e.ColumnIndex = 3 Then
                If e.RowIndex >= 0 Then
                    If dgvRights.Item("ColView", e.RowIndex).Value = True Then
                        dgvRights.Item("ColView", e.RowIndex).Value = False
                        dgvRights.Item("ColEdit", e.RowIndex).Value = True
                    Else
                        dgvRights.Item("ColView", e.RowIndex).Value = True
                        dgvRights.Item("ColEdit", e.RowIndex).Value = False
                    End If
                End If
            End If
        Else
            ' Any click on an unselected row, including the click that just unticked Select,
            ' clears all three boxes. Example: clicking the Edit column of an unticked row leaves
            ' it entirely unticked, so Edit and View cannot be set without Select.
            If e.RowIndex >= 0 Then
                dgvRights.Item("ColSelect", e.RowIndex).Value = False
                dgvRights.Item("ColEdit", e.RowIndex).Value = False
                dgvRights.Item("ColView", e.RowIndex).Value = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Marks every rights row whose ptrAccessUser equals idx as deleted in all four binding sources
    ''' and stores the deletions. The four scope flags cleared on the user row are written only by
    ''' the caller's later update of tblAccessUsers. The loop variables are untyped, so item and
    ''' delete are late-bound on each row the sources yield.
    ''' </summary>
    Private Sub DeleteAccessEntries()
        Dim c_row, l_row, d_row, s_row
        For Each c_row In bsTblAccessRightsCompany
            If c_row.item("ptrAccessUser") = idx Then
                c_row.delete()
            End If
        Next
        bsTblAccessUsers.Current.Item("AccessCompany") = False

        For Each l_row In bsTblAccessRightsLocation
            If l_row.item("ptrAccessUser") = idx Then
                l_row.delete()
            End If
        Next
        bsTblAccessUsers.Current.Item("AccessLocation") = False

        For Each d_row In bsTblAccessRightsDepartment
            If d_row.item("ptrAccessUser") = idx Then
                d_row.delete()
            End If
        Next
        bsTblAccessUsers.Current.Item("AccessDepartment") = False

        For Each s_row In bsTblAccessRightsShift
            If s_row.item("ptrAccessUser") = idx Then
                s_row.delete()
            End If
        Next
        bsTblAccessUsers.Current.Item("AccessShift") = False

        ' Pending edits are ended in all four sources before the table adapters send the deletions
        ' to the database.
        bsTblAccessRightsCompany.EndEdit()
        bsTblAccessRightsLocation.EndEdit()
        bsTblAccessRightsDepartment.EndEdit()
        bsTblAccessRightsShift.EndEdit()
        taTblAccessRightsCompany.Update(Me.dsSetup.tblAccessRightsCompany)
        taTblAccessRightsLocation.Update(Me.dsSetup.tblAccessRightsLocation)
        taTblAccessRightsDepartment.Update(Me.dsSetup.tblAccessRightsDepartment)
        taTblAccessRightsShift.Update(Me.dsSetup.tblAccessRightsShift)
    End Sub

    ''' <summary>
    ''' Trims surrounding spaces when focus leaves the box; the save checks for an empty password
    ''' and inner spaces rely on this.
    ''' </summary>
    Private Sub txtPassword_Leave(sender As Object, e As EventArgs) Handles txtPassword.Leave
        txtPassword.Text = txtPassword.Text.Trim
    End Sub

    ''' <summary>
    ''' Trimmed so the empty, character and duplicate checks on save see the name without
    ''' surrounding spaces.
    ''' </summary>
    Private Sub txtUserLoginName_Leave(sender As Object, e As EventArgs) Handles txtLoginName.Leave
        txtLoginName.Text = txtLoginName.Text.Trim
    End Sub

    ''' <summary>
    ''' First and last names are trimmed the same way before they are stored.
    ''' </summary>
    Private Sub txtNameFirst_Leave(sender As Object, e As EventArgs) Handles txtNameFirst.Leave
        txtNameFirst.Text = txtNameFirst.Text.Trim
    End Sub

    Private Sub txtNameLast_Leave(sender As Object, e As EventArgs) Handles txtNameLast.Leave
        txtNameLast.Text = txtNameLast.Text.Trim
    End Sub
End Class
