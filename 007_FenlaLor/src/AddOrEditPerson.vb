''' <summary>
''' Adds a person (idx 0) or edits the person with that index in tblPerson, and keeps the person's
''' node in the SetupPersonsAndProfiles tree in step: a new person gets a new top-level node.
''' </summary>
Public Class AddOrEditPerson

    ''' <summary>
    ''' Holds 0 when a person is being added; otherwise it is the idxPerson passed to FillByIdx and
    ''' names the row that is edited.
    ''' </summary>
    Private idx As Double
    ''' <summary>
    ''' May be Nothing; the save then skips any change to the tree.
    ''' </summary>
    Private tvProfiles As TreeView
    Private currNode As TreeNode
    Private taTblPerson As New DSSetupTableAdapters.tblPersonTableAdapter
    ''' <summary>
    ''' Holds only the one row edited or added here, and Update writes that row back.
    ''' </summary>
    Private dtPerson As New DSSetup.tblPersonDataTable
    ''' <summary>The long name as last filled from the first and last names.</summary>
    Private followedName As String

    Public Sub New(ByVal inIdx As Double, ByRef t As TreeView, ByRef n As TreeNode)
        InitializeComponent()
        idx = inIdx
        tvProfiles = t
        currNode = n
    End Sub

    Private Sub AddOrEditPerson_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If idx <> 0 Then
            Me.Text = "Edit a Person"
            ' FillByIdx must return at least one row, since dtPerson(0) is read here and again on
            ' save.
            taTblPerson.FillByIdx(dtPerson, idx)
            Dim row As DSSetup.tblPersonRow = dtPerson(0)
            ' Null columns are skipped, so their boxes stay empty instead of being filled from
            ' DBNull.
            If Not row.IsNull("NameFirst") Then txtFirstName.Text = row.NameFirst
            If Not row.IsNull("NameMiddle") Then txtMiddleName.Text = row.NameMiddle
            If Not row.IsNull("NameLast") Then txtLastName.Text = row.NameLast
            If Not row.IsNull("NameLong") Then txtNameLong.Text = row.NameLong
            If Not row.IsNull("Address") Then txtAddress.Text = row.Address
            If Not row.IsNull("Phone") Then txtPhone.Text = row.Phone
            If Not row.IsNull("SSN") Then txtSSN.Text = row.SSN
        Else
            Me.Text = "Add a Person"
        End If
        txtFirstName.Select()
    End Sub

    ''' <summary>
    ''' The long name follows the first and last names until it is typed over.
    ''' </summary>
    Private Sub txtName_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFirstName.Leave, txtLastName.Leave
        ' sender is late-bound, so it trims whichever of the two name boxes raised Leave.
        sender.Text = sender.Text.Trim
        ' For example, "Ann" and "Lee" give "Ann Lee". If the long name is then typed as "Dr Ann
        ' Lee", it no longer equals followedName, so later name edits leave it alone.
        If txtNameLong.Text.Trim = "" OrElse txtNameLong.Text = followedName Then
            followedName = (txtFirstName.Text & " " & txtLastName.Text).Trim
            txtNameLong.Text = followedName
        End If
    End Sub

    Private Sub btnQuitSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuitSave.Click
        ' This derives the long name even when focus never left the last name box, so the check
        ' below sees it.
        txtName_Leave(txtLastName, e)
        If txtNameLong.Text.Trim = "" Then
            MessageBox.Show("You must enter the name of the person.", ml_string(935, "Required field missing"), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtFirstName.Select()
            Exit Sub
        End If

        Dim row As DSSetup.tblPersonRow
        If idx = 0 Then
            row = dtPerson.NewtblPersonRow()
            ' A new row gets its key and a False Deleted flag before it is added, so Update
            ' inserts it rather than updating.
            row.idxPerson = TPGENPRIMARYKEY()
            row.Deleted = False
            dtPerson.AddtblPersonRow(row)
        Else
            row = dtPerson(0)
        End If
        row.NameFirst = txtFirstName.Text.Trim
        row.NameMiddle = txtMiddleName.Text.Trim
        row.NameLast = txtLastName.Text.Trim
        row.NameLong = txtNameLong.Text.Trim
        row.Address = txtAddress.Text.Trim
        row.Phone = txtPhone.Text.Trim
        row.SSN = txtSSN.Text.Trim
        taTblPerson.Update(dtPerson)

        If tvProfiles IsNot Nothing Then
            If idx = 0 Then
                Dim nodeNew As New TreeNode
                nodeNew.Text = row.NameLong
                ' The Tag keeps the key as text, and Sort places the new node by its Text among
                ' the others.
                nodeNew.Tag = row.idxPerson.ToString
                nodeNew.ImageIndex = 0
                nodeNew.SelectedImageIndex = 0
                tvProfiles.Nodes.Add(nodeNew)
                tvProfiles.Sort()
            ElseIf currNode IsNot Nothing Then
                currNode.Text = row.NameLong
            End If
        End If

        ' OK tells the caller the person was saved, while Cancel closes without setting a result.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnQuitCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuitCancel.Click
        Me.Close()
    End Sub

End Class
