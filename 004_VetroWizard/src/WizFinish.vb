''' <summary>
''' Last wizard page: on load it shows the new Vetro station's logical name, model and serial number
''' as added.
''' </summary>
Public Class WizFinish

    Private Sub WizFinish_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        lblText.Text = "The Vetro station """ & VetroNew.LogicalName & """ (" & VetroNew.ModelNumber & "-" & VetroNew.SerialNumber & ") has been added." & vbCrLf & vbCrLf & _
            "Click Finish to close the wizard."
    End Sub
End Class
