''' <summary>
''' Form whose Load handler is empty, so loading it runs no code here.
''' </summary>
Public Class DiaCloudBranch

    Private Sub DiaCloudBranch_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
    End Sub


End Class
