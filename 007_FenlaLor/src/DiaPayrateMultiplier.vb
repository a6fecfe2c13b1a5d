Public Class DiaPayrateMultiplier


    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        'set global
        Dim tbl As New DSTransactionTableAdapters.tblSystemTableAdapter
        ' Checked rbPayAmounts means pay rates; otherwise multipliers.
        TPEnableFixedPayRateAmount = Me.rbPayAmounts.Checked
        tbl.SetEnablePayrateSetting(TPEnableFixedPayRateAmount)

        Me.Close()
    End Sub

    Private Sub DiaPayrateMultiplier_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Setting True unchecks rbMulitplier; setting False leaves its designer default checked.
        rbPayAmounts.Checked = TPEnableFixedPayRateAmount
    End Sub

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
End Class
