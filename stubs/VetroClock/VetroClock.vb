' Stand-in for the Vetro network time clock (a device that cannot be had here).
' It answers the station discovery request of the Vetro Setup Wizard (WizGetNewStation) on
' 127.0.0.1 with the reply tpVetroMod.ReceiveCallBack reads. The request and the port are the ones
' the wizard sends (WizGetNewStation.DiscoveryRequest, My.Settings.VetroPort). The reply is
'   VETRO+<MAC address>+<model>-<serial>+<company name>+<manufacturing date>+<firmware version>
' and the receiver puts the sender's IP address in front of it. The clock's identity is what it is
' started with; it keeps no other state.

Public Class VetroClock

    Public Const DiscoveryRequest As String = "DISCOVER"

    Public MACAddress As String
    Public SerialNumber As String           ' "MMMM-SSSSSSS": model number, "-", serial number
    Public CompanyName As String
    Public MfgDateTime As String
    Public FirmwareVersion As String

    Private UDP As System.Net.Sockets.UdpClient

    ''' <summary>
    ''' Starts answering on 127.0.0.1 at the given port (0 picks a free one); returns the port.
    ''' </summary>
    Public Function Start(ByVal Port As Integer) As Integer
        UDP = New System.Net.Sockets.UdpClient(New System.Net.IPEndPoint(System.Net.IPAddress.Loopback, Port))
        UDP.BeginReceive(AddressOf ReceiveCallBack, Nothing)
        Return CType(UDP.Client.LocalEndPoint, System.Net.IPEndPoint).Port
    End Function

    Public Sub [Stop]()
        If UDP IsNot Nothing Then
            UDP.Close()
            UDP = Nothing
        End If
    End Sub

    Public Function Reply() As String
        Return "VETRO+" & MACAddress & "+" & SerialNumber & "+" & CompanyName & "+" & MfgDateTime & "+" & FirmwareVersion
    End Function

    Private Sub ReceiveCallBack(ByVal ar As System.IAsyncResult)
        Dim Client As System.Net.Sockets.UdpClient = UDP
        If Client Is Nothing Then Exit Sub
        Try
            Dim Sender As System.Net.IPEndPoint = Nothing
            Dim Request As String = System.Text.Encoding.ASCII.GetString(Client.EndReceive(ar, Sender))
            If Request = DiscoveryRequest Then
                Dim Answer() As Byte = System.Text.Encoding.ASCII.GetBytes(Reply())
                Client.Send(Answer, Answer.Length, Sender)
            End If
        Catch ex As ObjectDisposedException
            Exit Sub
        Catch ex As System.Net.Sockets.SocketException
        End Try
        Try
            Client.BeginReceive(AddressOf ReceiveCallBack, Nothing)
        Catch ex As ObjectDisposedException
        End Try
    End Sub
End Class

Module Program
    ''' <summary>
    ''' VetroClock.exe port=4520 mac=00-11-22-33-44-55 serial=4520-0001234 company=... mfg=... firmware=...
    ''' Runs until Enter is pressed (or, without a console, until it is stopped).
    ''' </summary>
    Sub Main(ByVal args() As String)
        Dim Clock As New VetroClock
        Dim Port As Integer = 4520
        For Each a As String In args
            Dim kv() As String = a.Split(New Char() {"="c}, 2)
            If kv.Length < 2 Then Continue For
            Select Case kv(0).ToLower
                Case "port" : Port = CInt(kv(1))
                Case "mac" : Clock.MACAddress = kv(1)
                Case "serial" : Clock.SerialNumber = kv(1)
                Case "company" : Clock.CompanyName = kv(1)
                Case "mfg" : Clock.MfgDateTime = kv(1)
                Case "firmware" : Clock.FirmwareVersion = kv(1)
            End Select
        Next
        If Clock.SerialNumber Is Nothing OrElse Clock.SerialNumber.Length < 6 Then
            Console.WriteLine("Usage: VetroClock.exe serial=MMMM-SSSSSSS [port=4520] [mac=...] [company=...] [mfg=...] [firmware=...]")
            Exit Sub
        End If
        Port = Clock.Start(Port)
        Console.WriteLine("Vetro clock " & Clock.SerialNumber & " answering on 127.0.0.1:" & Port & ": " & Clock.Reply())
        If Console.ReadLine() Is Nothing Then
            System.Threading.Thread.Sleep(System.Threading.Timeout.Infinite)
        End If
        Clock.Stop()
    End Sub
End Module
