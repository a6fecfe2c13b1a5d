Public Class DeleteOvertimeOptions

    Dim idx As Double

    Public Sub New(ByVal inIdx As Double)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        idx = inIdx
    End Sub

    ''' <summary>
    ''' Pay types are moved off the policy before it is deleted, so none is left pointing at a
    ''' removed policy.
    ''' </summary>
    Private Sub btnDeleteAndSetDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteAndSetDefault.Click

        'update any PayTypes to remove the assocciation with the overtime schedule selected for deletion
        For Each row As Object In bsTblPaytype
            taTblPayType.UpdateOvertime(1, Double.Parse(row.Item("idxPayType")))
        Next
        'Delete the desired overtime schedule
        taTblOvertime.DeleteOvertime(idx)
        Me.Close()

    End Sub

    Private Sub btnAbortDeletion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbortDeletion.Click

        Me.Close()

    End Sub

    Private Sub DeletePayTypeOptions_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Loads only the pay types that use policy idx; the confirm handler reuses these same
        ' rows, so this must run first.
        taTblPayType.FillByOvertime(dsSetup.tblPayType, idx)

        For Each row As Object In bsTblPaytype
            txtPayTypeList.Text += row.Item("NamePaytype")
            txtPayTypeList.Text += Environment.NewLine
        Next

        lblExplainButtons.Text = "The Delete/Set Defaults Button will delete the Pay Type you selected and set the Pay Type to the above Profile to the default of:" + vbCr + taTblOvertime.GetDefaultName

    End Sub

End Class
