''' <summary>
''' Keeps the flags and UDP state shared between the receive callback and the rest of the program,
''' and turns each VETRO reply into unit data. ReceiveCallBack decodes a datagram as ASCII, prepends
''' the sender address, starts the next receive, and passes replies with enough "+"-separated fields
''' to SetVetroInfo. In add-new mode SetVetroInfo copies the first qualifying reply into VetroNew
''' and clears AddNew_F, selecting it either by a serial unknown to tbl4520 or, when AddNewStatic_F
''' is set, by the address in SearchIP. Otherwise it updates the matching visible Vetro entry.
''' </summary>
Module tpVetroMod

    Public AddNewStatic_F As Boolean
    Public SearchIP As String

    Public AddNew_F As Boolean
    Public FoundNew_F As Boolean
    Public TxTime_Enabled As Boolean
    Public TxTime_Interval As Long

    Public Structure UDPState
        Dim EP As System.Net.IPEndPoint
        Dim UDPClient As Net.Sockets.UdpClient
    End Structure

    Public KeepRunning As Boolean = True


    Public GlobalUDP As UDPState


    Public VetroUDP As UDPState
    Public VetroIP As String
    Public Display_F As Boolean
    Public TxTime_F As Boolean
    Public TxGetTrans_F As Boolean
    Public Ack_F As Boolean

    Function SetVetroInfo(ByVal V() As String) As Boolean

        Dim tbl4520 As New dsNetworkTableAdapters.tbl4520TableAdapter
        Dim ctr As Integer

        If AddNew_F Then
            ' V(3) is read as a four-character model, one separator character, then the serial;
            ' "1234-0567" gives model "1234" and serial "0567", and the key is rebuilt with a
            ' hyphen for the lookup.
            Dim SN As String = V(3).Substring(0, 4) + "-" + V(3).Substring(5)
            If AddNewStatic_F = False Then
                ' Clearing AddNew_F after a match means only the first reply with an unknown
                ' serial is captured.
                If tbl4520.GetSNCount(SN) = 0 Then
                    'The Serial Number is unique, therefore this Vetro is new
                    'Display it and it will stay there until the timeout is reached.
                    AddNew_F = False
                    FoundNew_F = True

                    'Assign the properiers to the VetroNew structure
                    VetroNew.IPAddress = V(0)
                    VetroNew.MACAddress = V(2)
                    VetroNew.ModelNumber = V(3).Substring(0, 4)
                    VetroNew.SerialNumber = V(3).Substring(5)
                    VetroNew.MfgDateTime = V(5)
                    VetroNew.FirmwareVersion = V(6)
                End If
            Else
                ' In static mode the reply is accepted only when the sender address text equals
                ' SearchIP, whatever its serial.
                If V(0) = SearchIP Then
                    AddNew_F = False
                    AddNewStatic_F = False
                    FoundNew_F = True

                    'Assign the properiers to the VetroNew structure
                    VetroNew.IPAddress = V(0)
                    VetroNew.MACAddress = V(2)
                    VetroNew.ModelNumber = V(3).Substring(0, 4)
                    VetroNew.SerialNumber = V(3).Substring(5)
                    VetroNew.MfgDateTime = V(5)
                    VetroNew.FirmwareVersion = V(6)
                End If
            End If
        Else
            ' The first of the 20 visible entries whose model-serial equals V(3) takes the
            ' sender's IP and MAC and is marked connected.
            For ctr = 0 To 19
                If Vetro(ctr).Visible Then
                    Dim VSN As String = Vetro(ctr).ModelNumber + "-" + Vetro(ctr).SerialNumber
                    If VSN = V(3) Then
                        'Found one
                        Vetro(ctr).IPAddress = V(0)
                        Vetro(ctr).MACAddress = V(2)
                        Vetro(ctr).Connected = True
                        Exit For
                    End If
                End If
            Next
        End If
    End Function

    Function ReceiveCallBack(ByVal ar As System.IAsyncResult)

        Try
            ' Get the info saved
            Dim state As VetroWizard.tpVetroMod.UDPState = ar.AsyncState
            ' EndReceive fills state.EP with the sender's endpoint, whose address becomes the
            ' prefix below.
            Dim rData As String = System.Text.Encoding.ASCII.GetString(state.UDPClient.EndReceive(ar, state.EP))

            ' After splitting, field 0 is therefore the sender IP; the next receive is started
            ' before the payload is handled, so listening continues even if the handling throws.
            rData = state.EP.Address.ToString + "+" + rData
            ' Get ready for more data
            state.UDPClient.BeginReceive(AddressOf ReceiveCallBack, state)

            If rData.Contains("VETRO") Then
                Dim VD() As String = rData.Split("+")
                ' At least five fields are required before the reply is treated as unit data.
                If VD.GetUpperBound(0) > 3 Then
                    SetVetroInfo(VD)
                    Display_F = True
                End If

                ' TxTime_F mirrors TxTime_Enabled, and TxGetTrans_F is raised for every VETRO
                ' reply, even one with too few fields.
                If TxTime_Enabled Then
                    TxTime_F = True
                Else
                    TxTime_F = False
                End If
                TxGetTrans_F = True
            End If

        Catch ex As System.Net.Sockets.SocketException
            ' Keep listening after a receive error
            Try
                ' A socket error ends this receive, so a new one is started from the same state;
                ' any other exception is ignored and no receive is restarted.
                Dim state As VetroWizard.tpVetroMod.UDPState = ar.AsyncState
                state.UDPClient.BeginReceive(AddressOf ReceiveCallBack, state)
            Catch
            End Try
        Catch
        End Try
    End Function

End Module
