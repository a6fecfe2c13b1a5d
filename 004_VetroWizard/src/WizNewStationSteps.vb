''' <summary>
''' Shows VetroNew's static IP address and subnet mask, each passed through FormatIPAddress, for
''' entry at the station.
''' </summary>
Public Class WizNewStationSteps

    Private Sub WizNewStationSteps_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        lblSteps.Text = "IP Address:" & vbCrLf & FormatIPAddress(VetroNew.IPAddress) & vbCrLf & vbCrLf & _
            "Subnet Mask:" & vbCrLf & FormatIPAddress(VetroNew.SubNetMask)
    End Sub
End Class
