Public Class DeleteCompanyOptions
    ''' <summary>
    ''' Key of the company being deleted; every query on this form uses it.
    ''' </summary>
    Dim idx As Double
    Public Sub New(ByVal inIdx As Double)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        idx = inIdx
    End Sub


    Private Sub btnDeleteAndSetDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteAndSetDefault.Click
        Dim row As Object

        'Change Company assigned in Profile to Default
        For Each row In bsTblProfile
            ' Each profile is updated directly in the database; the loaded rows keep their old
            ' company.
            taTblProfile.UpdateCompany(1, row("idxProfile"))
        Next
        Me.taTblCompany.SetDeletedStatus(idx)

        Me.taTblCompany.AppendStarToName(idx)   'Differentiate between active and deleted Companies by pre-pending a * to the Company Name

        'Delete all Access Rights associated with the Company being deleted
        Me.taTblAccessRightsCompany.DeleteByCompany(idx)

        Me.Close()
    End Sub

    Private Sub btnAbortDeletion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbortDeletion.Click
        Me.Close()
    End Sub


    Private Sub DeleteCompanyOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim row As Object
        ' The profiles loaded here are also the ones the delete button reassigns, so it acts on
        ' those using the company when the dialog opened.
        Me.taTblProfile.FillByCompany(Me.dsSetup.tblProfile, idx)
        For Each row In bsTblProfile
            Me.txtProfileList.Text += row("NameLong")
            Me.txtProfileList.Text += Environment.NewLine
        Next
        Me.lblExplainButtons.Text = "The Delete/Set Defaults Button will delete the Pay Type you selected " _
                                        & "and set the Pay Type to the above Overtime Policy to the default of:" & Chr(13) & Me.taTblCompany.GetDefaultName
    End Sub
End Class
