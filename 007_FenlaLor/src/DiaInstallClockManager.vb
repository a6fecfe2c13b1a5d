''' <summary>
''' Continue opens a quoted installer download address, spaces included, through xdg-open.
''' </summary>
Public Class DiaInstallClockManager

    Private Sub btnContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContinue.Click
        Process.Start("xdg-open", """http://downloads.example/Enterprise/ZalvaRex Clock Manager.msi""")
    End Sub
End Class
