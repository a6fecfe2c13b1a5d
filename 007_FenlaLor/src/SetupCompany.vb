''' <summary>
''' Setup > Companies: the companies are named here; a new company takes the pay period, week and
''' rounding settings of the default company, which the setup wizard sets.
''' </summary>
Public Class SetupCompany
    Inherits SetupList

    Private taTblCompany As New DSSetupTableAdapters.tblCompanyTableAdapter
    Private dtCompany As New DSSetup.tblCompanyDataTable

    Public Sub New()
        MyBase.New()
        Me.Text = "Setup Companies"
        editNameHere = True
    End Sub

    Protected Overrides Sub FillList()
        taTblCompany.FillAndSort(dtCompany)
        For Each row As DSSetup.tblCompanyRow In dtCompany
            If row.IsNull("Deleted") OrElse Not row.Deleted Then AddToList(row.idxCompany, row.NameCompany)
        Next
    End Sub

    Protected Overrides Sub AddEntry()
        Dim name As String = txtName.Text.Trim
        If Not NameIsValid(name, "Company", 0) Then Exit Sub
        Dim defaultRow As DataRow = RowByIdx(dtCompany, "idxCompany", 1)
        Dim row As DSSetup.tblCompanyRow = dtCompany.NewtblCompanyRow()
        If defaultRow IsNot Nothing Then row.ItemArray = defaultRow.ItemArray
        row.idxCompany = TPGENPRIMARYKEY()
        row.NameCompany = name
        row.SortPriority = 2
        row.Deleted = False
        dtCompany.AddtblCompanyRow(row)
        taTblCompany.Update(dtCompany)
        txtName.Text = ""
    End Sub

    Protected Overrides Sub ModifyEntry(ByVal idx As Double)
        Dim name As String = txtName.Text.Trim
        If Not NameIsValid(name, "Company", idx) Then Exit Sub
        RowByIdx(dtCompany, "idxCompany", idx)("NameCompany") = name
        taTblCompany.Update(dtCompany)
        txtName.Text = ""
    End Sub

    Protected Overrides Sub DeleteEntry(ByVal idx As Double)
        Dim frmDelete As New DeleteCompanyOptions(idx)
        frmDelete.ShowDialog()
        ' Profiles moved to the default company are paid by its rules, so FrmMain recalculates.
        taTblCompany.FillAndSort(dtCompany)
        If RowByIdx(dtCompany, "idxCompany", idx)("Deleted") = True Then tpRecalcChange_F = True
    End Sub

End Class
