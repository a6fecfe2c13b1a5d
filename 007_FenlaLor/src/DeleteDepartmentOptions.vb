Public Class DeleteDepartmentOptions
    ''' <summary>
    ''' Key of the department being deleted, passed to every query here.
    ''' </summary>
    Dim idx As Double

    Public Sub New(ByVal inIdx As Double)
        'Receives Index of record of department to delete (selected from combo box)
        InitializeComponent()

        idx = inIdx

    End Sub

    Private Sub btnDeleteAndSetDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteAndSetDefault.Click

        'Set FK in tblProfiles to 1 (all department)
        For Each row In bsTblProfile
            ' The rows come from FillByDepartment in Load, so only this department's profiles move
            ' to department 1, the default. Each update is a direct query per profile.
            taTblProfile.UpdateDepartment(1, row.Item("idxProfile"))
        Next

        'ALWAYS DELETE AUTHORITY FOR EVERYONE WITH THIS Department
        taTblAccessRightsDepartment.DeleteByDepartment(idx)

        'See if none of the transactions (if the records in the tblTransactions match the schedule of the employee) have this Department as the default 
        Dim reccount As Integer = 0
        ' A zero count means no transaction refers to this department, so the row can be removed.
        ' Otherwise the row stays, hidden and starred, so those transactions keep their
        ' department.
        If taTblTransactions.GetCountDepartment(idx) = reccount Then

            'If no match, then delete the record.
            taTblDepartment.DeleteDepartment(idx)

        Else
            'Otherwise, don't actually DELETE, but instead set DeleteStatus to -1 so it doesn't display.
            taTblDepartment.SetDeletedStatus(idx)
            'Also add a star
            taTblDepartment.AppendStarToName(idx)

        End If

        Close()

    End Sub

    Private Sub btnAbortDeletion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbortDeletion.Click
        'Just close this (leaves the department fore, presumably, further processing.
        Close()
    End Sub

    Private Sub DeleteDepartmentOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Move all records from this department to the default
        'ID for the default is 1

        'Fill bsProfile with records from tblProfiles that have  Pay Type Field with selected PayType
        taTblProfile.FillByDepartment(dsSetup.tblProfile, idx)

        'Fill textbox with NameLong of all the Profiles in bsTblProfiles
        For Each row In bsTblProfile
            txtProfileList.Text += row.Item("NameLong")
            txtProfileList.Text += Environment.NewLine
        Next

        lblExplainButtons.Text = "The Delete/Set Defaults Button will delete the Pay Type you selected " & _
                                    "and set the Pay Type to the above Overtime Policy to the default of:" & Chr(13) & _
                                    taTblDepartment.GetDefaultName()
    End Sub
End Class
