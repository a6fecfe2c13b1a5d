''' <summary>
''' Form for one location, keyed by the index given to the constructor. On load, it fills the
''' profiles tied to that location and lists their long names. Deleting reassigns each bound profile
''' and removes the location's access rights. It then either deletes the location row or, if
''' transactions still reference it, flags it deleted and stars its name. The delete loop walks
''' bsTblProfile, so it relies on the fill done at load.
''' </summary>
Public Class DeleteLocationOptions
    Private idx As Double
    Sub New(ByVal inIdx As Double)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.idx = inIdx
    End Sub

    Private Sub btnDeleteAndSetDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteAndSetDefault.Click

        Dim i As Object
        For Each i In Me.bsTblProfile
            Me.taTblProfile.UpdateLocation(1, i("idxProfile"))
        Next
        ' The access rights to this location go either way.
        Me.taTblAccessRightsLocation.DeleteByLocation(Me.idx)
        ' With zero transactions the row is removed outright; otherwise it is kept and marked
        ' instead.
        If Me.taTblTransactions.GetCountLocation(Me.idx) = 0 Then
            Me.taTblLocation.DeleteLocation(Me.idx)
        Else
            Me.taTblLocation.SetDeletedStatus(Me.idx)
            Me.taTblLocation.AppendStarToName(Me.idx)
        End If

        Me.Close()
    End Sub

    Private Sub btnAbortDeletion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbortDeletion.Click
        Me.Close()
    End Sub

    Private Sub DeleteLocationOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.taTblProfile.FillByLocation(Me.dsSetup.tblProfile, Me.idx)
        Dim i As Object
        For Each i In Me.bsTblProfile
            Me.txtProfileList.Text += i("NameLong")
            Me.txtProfileList.Text += Environment.NewLine
        Next
        ' The default name is read when the form loads and is appended after a carriage return.
        Me.lblExplainButtons.Text = "The Delete/Set Defaults Button will delete the Pay Type you selected and set the " _
                                    & "Pay Type to the above Overtime Policy to the default of:" & Chr(13) _
                                    & Me.taTblLocation.GetDefaultName
    End Sub
End Class
