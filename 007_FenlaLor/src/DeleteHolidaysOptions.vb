Public Class DeleteHolidaysOptions
    'At Load, display the Profiles that have this Holiday Schedule selected.
    'Button 1: Set Profiles to the Default Holiday Schedule and Delete the selected Holiday Schedule.
    'Button 2: Close without doing anything.
    Private idx As Double

    Public Sub New(ByVal inIdx As Double)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        idx = inIdx
    End Sub

    Private Sub btnDeleteAndSetDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteAndSetDefault.Click
        ' Holds only the profiles filled by FillByHoliday at Load; if none use the schedule, only
        ' the delete runs.
        For Each iItem In bsTblProfile
            taTblProfile.UpdateHoliday(1, CDec(iItem.Item("idxProfile")))
        Next
        ' Profiles are moved off this schedule first, so none still points at it when it is
        ' deleted.
        taTblHolidays.DeleteHoliday(New Decimal(idx))
        Me.Close()
    End Sub

    Private Sub btnAbortDeletion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbortDeletion.Click
        Me.Close()
    End Sub

    Private Sub DeleteHolidaysOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This fill feeds both the list shown here and the Delete/Set Defaults loop.
        taTblProfile.FillByHoliday(dsSetup.tblProfile, New Decimal(idx))
        For Each iItem In bsTblProfile
            Me.txtProfileList.Text += iItem.Item("NameLong")
            Me.txtProfileList.Text += Environment.NewLine
        Next
        lblExplainButtons.Text = "The Delete/Set Defaults Button will delete the Pay Type you selected and set the Pay Type to the above Profile to the default of:" & Chr(13) & taTblHolidays.GetDefaultName()
    End Sub
End Class
