''' <summary>
''' Setup > Departments: a department is only a name, so it is named here.
''' </summary>
Public Class SetupDepartment
    Inherits SetupList

    ''' <summary>
    ''' Adapter and table for the department list; each FillList call refills dtDepartment from the
    ''' database.
    ''' </summary>
    Private taTblDepartment As New DSSetupTableAdapters.tblDepartmentTableAdapter
    Private dtDepartment As New DSSetup.tblDepartmentDataTable

    Public Sub New()
        MyBase.New()
        Me.Text = "Setup Departments"
        ' The base form shows the name box and copies the selected entry's name into it, so adding
        ' and renaming read txtName here instead of opening an editor.
        editNameHere = True
    End Sub

    Protected Overrides Sub FillList()
        taTblDepartment.FillAndSort(dtDepartment)
        For Each row As DSSetup.tblDepartmentRow In dtDepartment
            ' A null Deleted counts as not deleted, so only rows marked deleted are left off the
            ' list.
            If row.IsNull("Deleted") OrElse Not row.Deleted Then AddToList(row.idxDepartment, row.NameDepartment)
        Next
    End Sub

    Protected Overrides Sub AddEntry()
        Dim name As String = txtName.Text.Trim
        If Not NameIsValid(name, "Department", 0) Then Exit Sub
        ' NameIsValid with key 0 checks the new name against every listed department; the new row
        ' takes its key from TPGENPRIMARYKEY.
        dtDepartment.AddtblDepartmentRow(TPGENPRIMARYKEY(), name, 2, False)
        taTblDepartment.Update(dtDepartment)
        txtName.Text = ""
    End Sub

    Protected Overrides Sub ModifyEntry(ByVal idx As Double)
        Dim name As String = txtName.Text.Trim
        If Not NameIsValid(name, "Department", idx) Then Exit Sub
        ' Passing idx skips this entry in the uniqueness check, so renaming "Sales" to "SALES"
        ' passes.
        RowByIdx(dtDepartment, "idxDepartment", idx)("NameDepartment") = name
        taTblDepartment.Update(dtDepartment)
        txtName.Text = ""
    End Sub

    Protected Overrides Sub DeleteEntry(ByVal idx As Double)
        Dim frmDelete As New DeleteDepartmentOptions(idx)
        frmDelete.ShowDialog()
    End Sub

End Class
