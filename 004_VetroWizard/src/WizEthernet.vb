Public Class WizEthernet

    Private Sub WizEthernet_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        lblStation.Text = "Station " & VetroNew.ModelNumber & "-" & VetroNew.SerialNumber & " was found at " & VetroNew.IPAddress & "."
        txtIPAddress.Text = VetroNew.IPAddress
        txtSubnetMask.Text = VetroNew.SubNetMask
        txtPassword.Text = VetroNew.Password
    End Sub

    ''' <summary>
    ''' With DHCP there is nothing to enter at the station, so the page answers Yes and Sub Main skips
    ''' the hardware steps. A static address answers OK: the next page shows what to enter at the station.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        If rbStatic.Checked Then
            If FormatIPAddress(txtIPAddress.Text.Trim) = "000.000.000.000" Or FormatIPAddress(txtSubnetMask.Text.Trim) = "000.000.000.000" Then
                MsgBox("Please enter a valid IP address and subnet mask.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
        End If

        VetroNew.Ethernet_Enabled = True
        VetroNew.DHCP_F = rbDHCP.Checked
        VetroNew.Password = txtPassword.Text.Trim
        If rbStatic.Checked Then
            VetroNew.IPAddress = txtIPAddress.Text.Trim
            VetroNew.SubNetMask = txtSubnetMask.Text.Trim
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Else
            Me.DialogResult = Windows.Forms.DialogResult.Yes
        End If
    End Sub
End Class
