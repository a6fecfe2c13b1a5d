' A form that lists persons as top-level nodes of a tree view, with each person's profiles as
' child nodes, and lets the user add, edit or delete either kind. Load fills the typed dataset
' through table adapters and builds the tree. AfterSelect then turns the person buttons or the
' profile buttons on according to the selected node's level. Each button handler opens a dialog or
' runs a delete, then clears the selection and disables every action button, so the user must pick
' a node again before the next action. Each node's Tag holds its record key as text, which is
' parsed to Double when passed on, and a profile node's ImageIndex (1 to 3) records its profile
' type.
Option Explicit On
Public Class SetupPersonsAndProfiles
    ''' <summary>
    ''' Stays False until Load has finished building the tree, so AfterSelect leaves the buttons
    ''' alone during loading.
    ''' </summary>
    Dim doneLoading As Boolean = False
    ''' <summary>
    ''' For each person row, the inner loop scans every profile row and attaches those whose
    ''' ptrPerson equals the person's key, so GetData is called once per person.
    ''' </summary>
    Private Sub SetupProfiles_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        taTblTransactions.Fill(dsSetup.tblTransactions)
        Dim tblPersonRow As DataRow
        Dim tblProfileRow As DataRow
        Dim tnPerson As TreeNode
        Dim tnProfile As TreeNode
        Dim iPersonCount As Integer = 0
        tvProfiles.Nodes.Clear()
        taTblProfile.Fill(dsSetup.tblProfile)
        taTblPerson.FillIdxAndName(dsSetup.tblPerson)
        For Each tblPersonRow In taTblPerson.GetDataIdxAndName
            tnPerson = New TreeNode
            tnPerson.Text = tblPersonRow.Item("NameLong").ToString
            ' The key is kept as text in Tag; the other handlers parse it back with Double.Parse
            ' before passing it to dialogs or queries.
            tnPerson.Tag = tblPersonRow.Item("idxPerson").ToString
            tnPerson.ImageIndex = 0
            tnPerson.SelectedImageIndex = 0
            tvProfiles.Nodes.Add(tnPerson)
            For Each tblProfileRow In taTblProfile.GetData()
                If tblPersonRow.Item("idxPerson").ToString = tblProfileRow.Item("ptrPerson") Then
                    tnProfile = New TreeNode
                    tnProfile.Text = tblProfileRow.Item("NameLong").ToString
                    tnProfile.Tag = tblProfileRow.Item("idxProfile").ToString
                    ' Types "1", "2" and "3" map to image indexes 1, 2 and 3. Any other value
                    ' leaves the node's default image, and btnEditProfile_Click then matches no
                    ' case and opens no dialog for that node.
                    Select Case tblProfileRow.Item("ProfileType").ToString
                        Case "1"
                            tnProfile.ImageIndex = 1
                            tnProfile.SelectedImageIndex = 1
                        Case "2"
                            tnProfile.ImageIndex = 2
                            tnProfile.SelectedImageIndex = 2
                        Case "3"
                            tnProfile.ImageIndex = 3
                            tnProfile.SelectedImageIndex = 3
                    End Select
                    ' iPersonCount is the position of the person node just appended, because nodes
                    ' are added in order and sorting happens only after the loop. For example, the
                    ' third person is at index 2.
                    tvProfiles.Nodes(iPersonCount).Nodes.Add(tnProfile)
                End If
            Next
            iPersonCount += 1
        Next
        tvProfiles.ExpandAll()
        ' Sorting by text must come after all children are attached, otherwise the positional
        ' lookup above would point at the wrong person.
        tvProfiles.Sort()
        btnAddNewPerson.Select()
        doneLoading = True
    End Sub

    Private Sub tvProfiles_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvProfiles.AfterSelect
        If doneLoading Then
            ' Level 0 is a person node and level 1 is a profile node. Only a person may receive
            ' new profiles or be edited or deleted as a person; a profile may only be edited or
            ' deleted as a profile.
            If tvProfiles.SelectedNode.Level = 0 Then
                btnDeletePerson.Enabled = True
                btnEditPerson.Enabled = True
                panAddProfiles.Enabled = True
                btnEditProfile.Enabled = False
                btnDeleteProfile.Enabled = False
            Else
                btnEditPerson.Enabled = False
                btnDeletePerson.Enabled = False
                panAddProfiles.Enabled = False
                btnEditProfile.Enabled = True
                btnDeleteProfile.Enabled = True
            End If
        End If
    End Sub

    Private Sub btnQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuit.Click
        Me.Close()
    End Sub

    Private Sub btnAddNewPerson_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNewPerson.Click
        Dim frmAddOrEditPerson As AddOrEditPerson
        ' Passes 0 as the first argument, where btnEditPerson_Click passes the selected person's
        ' key. It also hands over the tree and the current selection, which may be Nothing here.
        frmAddOrEditPerson = New AddOrEditPerson(0, tvProfiles, tvProfiles.SelectedNode)
        frmAddOrEditPerson.ShowDialog()
        ' Clearing the selection and disabling every action button forces a fresh selection, since
        ' only AfterSelect turns the buttons back on.
        tvProfiles.SelectedNode = Nothing
        tvProfiles.ExpandAll()
        panAddProfiles.Enabled = False
        btnEditPerson.Enabled = False
        btnDeletePerson.Enabled = False
        btnEditProfile.Enabled = False
        btnDeleteProfile.Enabled = False
        tvProfiles.SelectedNode = Nothing
        tvProfiles.ExpandAll()
    End Sub
    Private Sub btnEditPerson_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditPerson.Click
        Dim frmAddOrEditPerson As AddOrEditPerson
        ' Only reachable with a person node selected, because AfterSelect enables this button only
        ' at level 0.
        Dim sngPerson As Double = Double.Parse(tvProfiles.SelectedNode.Tag)
        frmAddOrEditPerson = New AddOrEditPerson(sngPerson, tvProfiles, tvProfiles.SelectedNode)
        frmAddOrEditPerson.ShowDialog()
        tvProfiles.SelectedNode = Nothing
        tvProfiles.ExpandAll()
        panAddProfiles.Enabled = False
        btnEditPerson.Enabled = False
        btnDeletePerson.Enabled = False
        btnEditProfile.Enabled = False
        btnDeleteProfile.Enabled = False
    End Sub

    Private Sub btnDeletePerson_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeletePerson.Click
        ' A person with visible profile nodes cannot be deleted. The user must remove each profile
        ' first.
        If tvProfiles.SelectedNode.Nodes.Count > 0 Then
            MessageBox.Show("You must delete all profile entries before you can delete a person entry.", "Existing Profiles!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            tvProfiles.Select()
        Else
            ' The node is painted red while the confirmation is open. The default button is No,
            ' and answering No restores a transparent background.
            tvProfiles.SelectedNode.BackColor = Color.Red
            If MessageBox.Show("Are you sure you want to make this deletion?", "Confirm Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                ' Loads the selected person's row into dsSetup.tblPerson before it is changed
                ' through bsTblPerson.
                taTblPerson.FillByIdx(dsSetup.tblPerson, tvProfiles.SelectedNode.Tag)
                Dim iProfileCount As Integer = tvProfiles.SelectedNode.Nodes.Count
                ' The tree can show no children while the profile table still counts rows for this
                ' person. In that case the person row is only flagged Deleted rather than removed.
                If taTblProfile.GetCountPerson(Double.Parse(tvProfiles.SelectedNode.Tag)) > 0 Then
                    bsTblPerson.Current.item("Deleted") = True
                Else
                    bsTblPerson.RemoveCurrent()
                End If
                tvProfiles.SelectedNode.Remove()
                ' Validate and EndEdit push any pending edit into the dataset before UpdateAll
                ' writes the dataset's changes back through the table adapter manager.
                Validate()
                bsTblPerson.EndEdit()
                tamSetupPersonsAndProfiles.UpdateAll(dsSetup)
            Else
                tvProfiles.SelectedNode.BackColor = Color.Transparent
            End If

        End If

        tvProfiles.SelectedNode = Nothing
        tvProfiles.ExpandAll()
        panAddProfiles.Enabled = False
        btnEditPerson.Enabled = False
        btnDeletePerson.Enabled = False
        btnEditProfile.Enabled = False
        btnDeleteProfile.Enabled = False

    End Sub

    Private Sub btnDelProfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteProfile.Click
        tvProfiles.SelectedNode.BackColor = Color.Red
        If MessageBox.Show("Are you sure you want to make this deletion?", "Confirm Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
            ' A profile with no transactions is deleted outright. One that is referenced by
            ' transactions is only marked deleted.
            If taTblTransactions.GetCountProfile(Double.Parse(tvProfiles.SelectedNode.Tag)) = 0 Then
                taTblProfile.DeleteProfile(Double.Parse(tvProfiles.SelectedNode.Tag))
            Else
                taTblProfile.SetDeletedStatus(tvProfiles.SelectedNode.Tag)
            End If
            ' The node is removed from the tree in both cases, so the tree no longer shows a
            ' marked-deleted profile.
            tvProfiles.SelectedNode.Remove()
            btnDeleteProfile.Enabled = False
        Else
            tvProfiles.SelectedNode.BackColor = Color.Transparent
        End If

        tvProfiles.SelectedNode = Nothing
        tvProfiles.ExpandAll()
        panAddProfiles.Enabled = False
        btnEditPerson.Enabled = False
        btnDeletePerson.Enabled = False
        btnEditProfile.Enabled = False
        btnDeleteProfile.Enabled = False
    End Sub


    Private Sub btnAddNewPayroll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNewPayrollProfile.Click
        Dim frmAddOrEditPayrollProfile As AddOrEditPayrollProfile
        ' The person node's position among the root nodes and its parsed key are both passed to
        ' the dialog. The 0 in the first argument is where btnEditProfile_Click passes an existing
        ' profile's key.
        Dim intPersonIndex As Integer = tvProfiles.SelectedNode.Index
        Dim sngPerson As Double = Double.Parse(tvProfiles.SelectedNode.Tag)
        frmAddOrEditPayrollProfile = New AddOrEditPayrollProfile(0, intPersonIndex, sngPerson, tvProfiles, tvProfiles.SelectedNode)
        frmAddOrEditPayrollProfile.ShowDialog()
        tvProfiles.SelectedNode = Nothing
        tvProfiles.ExpandAll()
        panAddProfiles.Enabled = False
        btnEditPerson.Enabled = False
        btnDeletePerson.Enabled = False
        btnEditProfile.Enabled = False
        btnDeleteProfile.Enabled = False
    End Sub

    Private Sub btnEditProfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditProfile.Click
        ' The image index set in Load selects the dialog: 1 for payroll, 2 for jobtasking, 3 for
        ' lock. For a profile node, Parent is the owning person node, which supplies the person
        ' index and key.
        Select Case tvProfiles.SelectedNode.ImageIndex
            Case 1
                Dim frmAddOrEditPayrollProfile As AddOrEditPayrollProfile
                Dim sngProfile As Double = Double.Parse(tvProfiles.SelectedNode.Tag)
                Dim intPersonIndex As Integer = tvProfiles.SelectedNode.Parent.Index
                Dim sngPerson As Double = Double.Parse(tvProfiles.SelectedNode.Parent.Tag)
                frmAddOrEditPayrollProfile = New AddOrEditPayrollProfile(sngProfile, intPersonIndex, sngPerson, tvProfiles, tvProfiles.SelectedNode)
                frmAddOrEditPayrollProfile.ShowDialog()
            Case 2
                Dim frmAddOrEditJobtaskingProfile As AddOrEditJobtaskingProfile
                Dim sngProfile As Double = Double.Parse(tvProfiles.SelectedNode.Tag)
                Dim intPersonIndex As Integer = tvProfiles.SelectedNode.Parent.Index
                Dim sngPerson As Double = Double.Parse(tvProfiles.SelectedNode.Parent.Tag)
                frmAddOrEditJobtaskingProfile = New AddOrEditJobtaskingProfile(sngProfile, intPersonIndex, sngPerson, tvProfiles, tvProfiles.SelectedNode)
                frmAddOrEditJobtaskingProfile.ShowDialog()
            Case 3
                Dim frmAddOrEditLockProfile As AddOrEditLockProfile
                Dim sngProfile As Double = Double.Parse(tvProfiles.SelectedNode.Tag)
                Dim intPersonIndex As Integer = tvProfiles.SelectedNode.Parent.Index
                Dim sngPerson As Double = Double.Parse(tvProfiles.SelectedNode.Parent.Tag)
                frmAddOrEditLockProfile = New AddOrEditLockProfile(sngProfile, intPersonIndex, sngPerson, tvProfiles, tvProfiles.SelectedNode)
                frmAddOrEditLockProfile.ShowDialog()
        End Select
        tvProfiles.SelectedNode = Nothing
        tvProfiles.ExpandAll()
        panAddProfiles.Enabled = False
        btnEditPerson.Enabled = False
        btnDeletePerson.Enabled = False
        btnEditProfile.Enabled = False
        btnDeleteProfile.Enabled = False
    End Sub

    ''' <summary>
    ''' Follows the same pattern as the payroll add handler: 0 for the profile, plus the person
    ''' node's position and parsed key.
    ''' </summary>
    Private Sub btnAddNewJobtaskingProfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNewJobtaskingProfile.Click
        Dim frmAddOrEditJobtaskingProfile As AddOrEditJobtaskingProfile
        Dim intPersonIndex As Integer = tvProfiles.SelectedNode.Index
        Dim sngPerson As Double = Double.Parse(tvProfiles.SelectedNode.Tag)
        frmAddOrEditJobtaskingProfile = New AddOrEditJobtaskingProfile(0, intPersonIndex, sngPerson, tvProfiles, tvProfiles.SelectedNode)
        frmAddOrEditJobtaskingProfile.ShowDialog()
        tvProfiles.SelectedNode = Nothing
        tvProfiles.ExpandAll()
        panAddProfiles.Enabled = False
        btnEditPerson.Enabled = False
        btnDeletePerson.Enabled = False
        btnEditProfile.Enabled = False
        btnDeleteProfile.Enabled = False
    End Sub

    ''' <summary>
    ''' Follows the same pattern as the other add handlers, here with the lock profile dialog.
    ''' </summary>
    Private Sub btnAddNewLockProfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNewLockProfile.Click
        Dim frmAddOrEditLockProfile As AddOrEditLockProfile
        Dim intPersonIndex As Integer = tvProfiles.SelectedNode.Index
        Dim sngPerson As Double = Double.Parse(tvProfiles.SelectedNode.Tag)
        frmAddOrEditLockProfile = New AddOrEditLockProfile(0, intPersonIndex, sngPerson, tvProfiles, tvProfiles.SelectedNode)
        frmAddOrEditLockProfile.ShowDialog()
        tvProfiles.SelectedNode = Nothing
        tvProfiles.ExpandAll()
        panAddProfiles.Enabled = False
        btnEditPerson.Enabled = False
        btnDeletePerson.Enabled = False
        btnEditProfile.Enabled = False
        btnDeleteProfile.Enabled = False
    End Sub
End Class
