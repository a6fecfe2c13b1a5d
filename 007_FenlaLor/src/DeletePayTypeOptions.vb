''' <summary>
''' Shows the profiles that use the pay type identified by idx, then either closes unchanged or
''' moves those profiles to pay type 1 and deletes the pay type. Load fills the profile table by pay
''' type and lists each profile's NameLong; the delete button walks the same bound rows.
''' </summary>
Public Class DeletePayTypeOptions

    Private idx As Double

    Public Sub New(ByVal inIdx As Double)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        idx = inIdx

    End Sub

    Private Sub btnDeleteAndSetDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteAndSetDefault.Click
        Dim foo As Object
        For Each foo In bsTblProfile
            ' Runs before the delete below, so no listed profile still refers to the removed pay
            ' type.
            taTblProfile.UpdatePayType(1, foo.Item("idxProfile"))
        Next
        taTblPayType.DeletePayType(New Decimal(idx))
        Me.Close()
    End Sub

    Private Sub btnAbortDeletion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbortDeletion.Click
        Me.Close()
    End Sub

    Private Sub DeletePayTypeOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim foo As Object
        ' Only profiles with this pay type are loaded, and both this list and the delete loop work
        ' from that set.
        taTblProfile.FillByPayType(Me.dsSetup.tblProfile, New Decimal(Me.idx))
        For Each foo In bsTblProfile
            txtProfileList.Text += foo.Item("NameLong")
            txtProfileList.Text += Environment.NewLine
        Next
        lblExplainButtons.Text = "The Delete/Set Defaults Button will delete the Pay Type you selected and set the Pay Type to the above Overtime Policy to the default of:" + Microsoft.VisualBasic.ControlChars.Cr + taTblPayType.GetDefaultName
    End Sub
End Class
