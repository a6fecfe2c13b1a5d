''' <summary>
''' Both buttons close this warning dialog the same way, without setting a result in code.
''' </summary>
Public Class DiaImportWarning

    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OK_Button.Click
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub
End Class
