''' <summary>
''' Reports an import's outcome by copying four counts from norviVexMod into labels when the form
''' loads, and when OK is pressed it sets norviVexMod.Refresh_F before closing with an OK result.
''' </summary>
Public Class DiaImportSuccessful

    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        ' Only the OK path raises Refresh_F; the cancel handler leaves the flag unchanged.
        norviVexMod.Refresh_F = True
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Counts are read once at load; set them in norviVexMod before showing.
    ''' </summary>
    Private Sub DiaImportSuccessful_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        lblTotalCount.Text = norviVexMod.tpTotalTransCount
        lblOrphanCount.Text = norviVexMod.tpOrphanTransCount
        lblDupCount.Text = norviVexMod.tpDRecCount
        lblNewCount.Text = norviVexMod.tpNewRecCount
    End Sub
End Class
