''' <summary>
''' Base of the Setup menu's list forms (SetupCompany, SetupShift, ...): lists the entries of one
''' setup table and adds, modifies or deletes them through the entry's own editor and Delete*Options
''' dialog, as WizHoliday does for holiday schedules. Tables that hold only a name are edited in the
''' name box of this form.
''' </summary>
Public Class SetupList

    ''' <summary>The key of each listed entry, in the order of lboxNames.</summary>
    Protected listIdx As New List(Of Double)
    ''' <summary>True where the table holds only a name, so the name box does the editing.</summary>
    Protected editNameHere As Boolean = False
    ''' <summary>True where key 1 is the default entry, which cannot be deleted.</summary>
    Protected keepDefault As Boolean = True

    ''' <summary>Fills lboxNames and listIdx with the table's entries.</summary>
    Protected Overridable Sub FillList()
    End Sub
    Protected Overridable Sub AddEntry()
    End Sub
    Protected Overridable Sub ModifyEntry(ByVal idx As Double)
    End Sub
    Protected Overridable Sub DeleteEntry(ByVal idx As Double)
    End Sub

    Protected Sub AddToList(ByVal idx As Double, ByVal name As String)
        listIdx.Add(idx)
        lboxNames.Items.Add(name)
    End Sub

    ''' <summary>Key of the selected entry, or 0 when none is selected.</summary>
    Protected ReadOnly Property SelectedIdx() As Double
        Get
            If lboxNames.SelectedIndex < 0 Then Return 0
            Return listIdx(lboxNames.SelectedIndex)
        End Get
    End Property

    Protected Sub ShowAll()
        listIdx.Clear()
        lboxNames.Items.Clear()
        FillList()
        btnModify.Enabled = False
        btnDelete.Enabled = False
    End Sub

    Private Sub SetupList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblName.Visible = editNameHere
        txtName.Visible = editNameHere
        ShowAll()
    End Sub

    Private Sub lboxNames_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lboxNames.SelectedIndexChanged
        btnModify.Enabled = lboxNames.SelectedIndex >= 0
        ' The default entry (key 1) is what the Delete*Options dialogs move profiles to, so it stays.
        btnDelete.Enabled = lboxNames.SelectedIndex >= 0 AndAlso Not (keepDefault AndAlso SelectedIdx = 1)
        If editNameHere AndAlso lboxNames.SelectedIndex >= 0 Then txtName.Text = lboxNames.Text
    End Sub

    Private Sub lboxNames_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lboxNames.DoubleClick
        If lboxNames.SelectedIndex >= 0 AndAlso Not editNameHere Then btnModify.PerformClick()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        AddEntry()
        ShowAll()
    End Sub

    Private Sub btnModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModify.Click
        If lboxNames.SelectedIndex < 0 Then Exit Sub
        ModifyEntry(SelectedIdx)
        ShowAll()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If lboxNames.SelectedIndex < 0 OrElse (keepDefault AndAlso SelectedIdx = 1) Then Exit Sub
        DeleteEntry(SelectedIdx)
        ShowAll()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>The row of dt whose key column holds idx, or Nothing.</summary>
    Protected Function RowByIdx(ByVal dt As DataTable, ByVal keyColumn As String, ByVal idx As Double) As DataRow
        For Each row As DataRow In dt.Rows
            If row.RowState <> DataRowState.Deleted AndAlso CDbl(row(keyColumn)) = idx Then Return row
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' The checks the editors make on a name: not empty, no double quote or star, not in use.
    ''' </summary>
    Protected Function NameIsValid(ByVal name As String, ByVal what As String, ByVal exceptIdx As Double) As Boolean
        If name = "" Then
            MessageBox.Show("You must enter a name of a " & what & ".", ml_string(935, "Required field missing"), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        ElseIf name.Contains(Chr(34)) OrElse name.Contains(Chr(42)) Then
            MessageBox.Show("The name of a " & what & " may not contain a" & Chr(13) & ml_string(937, "double quote or a star"), ml_string(938, "Illegal character"), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            For i As Integer = 0 To listIdx.Count - 1
                If listIdx(i) <> exceptIdx AndAlso String.Compare(CStr(lboxNames.Items(i)), name, True) = 0 Then
                    MessageBox.Show("You must enter a unique " & what & " name.", ml_string(940, "Please try again"), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    txtName.Select()
                    Return False
                End If
            Next
            Return True
        End If
        txtName.Select()
        Return False
    End Function

End Class
