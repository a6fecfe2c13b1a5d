Public Class WizGetNewStation

    ' The request every Vetro station answers with its "VETRO" reply (see tpVetroMod.ReceiveCallBack).
    Const DiscoveryRequest As String = "DISCOVER"
    ' How long a search waits for a new station.
    Const SearchSeconds As Integer = 5

    Private SearchEnd As Date

    ''' <summary>
    ''' Sends the discovery request to all stations (the broadcast address in My.Settings) or, for a
    ''' station with a static address, to SearchIP only. The replies come in through ReceiveCallBack.
    ''' </summary>
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Dim SendTo As String

        StopSearch()
        btnNext.Enabled = False
        lblFound.Text = ""
        FoundNew_F = False
        Display_F = False
        AddNewStatic_F = rbStatic.Checked
        SearchIP = txtSearchIP.Text.Trim
        If AddNewStatic_F Then
            SendTo = SearchIP
        Else
            SendTo = My.Settings.VetroBroadcastAddress
        End If
        AddNew_F = True

        Try
            GlobalUDP.EP = New System.Net.IPEndPoint(System.Net.IPAddress.Any, 0)
            GlobalUDP.UDPClient = New System.Net.Sockets.UdpClient(GlobalUDP.EP)
            GlobalUDP.UDPClient.EnableBroadcast = True
            GlobalUDP.UDPClient.BeginReceive(AddressOf ReceiveCallBack, GlobalUDP)
            Dim Request() As Byte = System.Text.Encoding.ASCII.GetBytes(DiscoveryRequest)
            GlobalUDP.UDPClient.Send(Request, Request.Length, SendTo, My.Settings.VetroPort)
        Catch ex As Exception
            StopSearch()
            AddNew_F = False
            AddNewStatic_F = False
            MsgBox(ex.Message)
            Exit Sub
        End Try

        lblStatus.Text = "Searching..."
        SearchEnd = Now.AddSeconds(SearchSeconds)
        tmrSearch.Enabled = True
    End Sub

    Private Sub tmrSearch_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSearch.Tick
        If FoundNew_F AndAlso Display_F Then
            StopSearch()
            lblStatus.Text = "A new station was found."
            lblFound.Text = "Model: " & VetroNew.ModelNumber & vbCrLf & _
                "Serial Number: " & VetroNew.SerialNumber & vbCrLf & _
                "IP Address: " & VetroNew.IPAddress & vbCrLf & _
                "MAC Address: " & VetroNew.MACAddress & vbCrLf & _
                "Firmware Version: " & VetroNew.FirmwareVersion
            If txtLogicalName.Text.Trim = "" Then
                txtLogicalName.Text = "Vetro " & VetroNew.SerialNumber
            End If
            btnNext.Enabled = True
        ElseIf Now > SearchEnd Then
            StopSearch()
            AddNew_F = False
            AddNewStatic_F = False
            lblStatus.Text = "No new station was found. Check the station and search again."
        Else
            ' A reply from a station already in the database only shows that it is there.
            Display_F = False
        End If
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        VetroNew.LogicalName = txtLogicalName.Text.Trim
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub WizGetNewStation_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        StopSearch()
    End Sub

    Private Sub StopSearch()
        tmrSearch.Enabled = False
        If GlobalUDP.UDPClient IsNot Nothing Then
            GlobalUDP.UDPClient.Close()
            GlobalUDP.UDPClient = Nothing
        End If
    End Sub
End Class
