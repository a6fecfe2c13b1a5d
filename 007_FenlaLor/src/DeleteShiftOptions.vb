Public Class DeleteShiftOptions

#Region "Declarations"

    Private idx As Double

#End Region

#Region "C-tor"

    Sub New(ByVal inIdx As Double)

        MyBase.New()
        InitializeComponent()
        idx = inIdx

    End Sub

#End Region

#Region "Methods"

    Private Sub btnDeleteAndSetDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteAndSetDefault.Click

        Dim oProfile As Object
        ' This runs before the delete so no loaded profile still refers to the shift; each profile
        ' moves to shift 1.
        For Each oProfile In bsTblProfile
            taTblProfile.UpdateShift(1, oProfile.Item("idxProfile"))
        Next

        Dim CountTrans As Integer = 0
        CountTrans = taTblTransactions.GetCountShift(idx)
        ' The access rights to this shift go either way.
        taTblAccessRightsShift.DeleteByShift(idx)
        ' Delete the shift only when no transaction uses it; otherwise keep the row so
        ' transactions still point to it, and flag it deleted and star its name.
        If CountTrans = 0 Then
            taTblShift.DeleteShift(idx)
        Else
            taTblShift.SetDeletedStatus(idx)
            taTblShift.AppendStarToName(idx)
        End If
        Me.Close()

    End Sub

    Private Sub btnAbortDeletion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbortDeletion.Click

        Me.Close()

    End Sub

    Private Sub DeleteShiftOptions_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The Delete click reuses these loaded rows.
        taTblProfile.FillByShift(dsSetup.tblProfile, idx)
        Dim oProfile As Object
        For Each oProfile In bsTblProfile
            txtProfileList.Text = txtProfileList.Text + oProfile.Item("NameLong")
            txtProfileList.Text = txtProfileList.Text & System.Environment.NewLine
        Next
        lblExplainButtons.Text = "The Delete/Set Defaults Button will delete the Pay Type you selected and set the Pay Type to the above Overtime Policy to the default of:" & Chr(13) & taTblShift.GetDefaultName

    End Sub

#End Region

End Class
