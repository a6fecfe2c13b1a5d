' Drives one FTDI D2XX USB serial device. InitializeUSB opens the first device by its description
' at 19200 baud, 8 data bits, 1 stop bit, no parity and no flow control. USBStart then runs
' RxUSBWait on its own thread, which waits on a driver event, reads each burst of bytes into RxBuf
' and raises RxUSBData. RxUSBPacket assembles those bytes into frames in Packet, and keeps its
' parse state in Static locals so a frame may span several reads. tpSendPacket builds and writes
' frames of the same layout with a trailing checksum byte. The receive thread and the UI share the
' connection flags and counters, and text boxes written from the receive thread are updated
' through BeginInvoke.
Imports System.Threading

Public Class USBDriverClass
    ''' <summary>
    ''' Created with the instance, and a Thread can be started only once, so a second call to
    ''' USBStart throws ThreadStateException.
    ''' </summary>
    Public ThreadUSBRx As New Thread(AddressOf Me.RxUSBWait)
    ''' <summary>
    ''' Raised from the receive thread after each signalled wait, so handlers run on that thread
    ''' rather than the UI thread.
    ''' </summary>
    Public Event RxUSBData()
    Public TxtUSBDebug As System.Windows.Forms.TextBox

    Public TxtNoOfDevices As System.Windows.Forms.TextBox
    Public TxtSerialNo As System.Windows.Forms.TextBox
    Public TxtDescription As System.Windows.Forms.TextBox
    Public TxtPacketCount As System.Windows.Forms.TextBox
    Public TxtWaitTimedOut As System.Windows.Forms.TextBox
    Public TxtDiag As System.Windows.Forms.TextBox
    Public DeviceCount As Integer
    Public RemoteProductNumber As String
    Public RemoteSerialNumber As String
    Public RemoteVersion As String
    Public NoKeysForID As Integer

    Public KeypadEnabled As Boolean
    Public InOutEnabled As Boolean
    Public OnSiteOffSiteEnabled As Boolean
    Public MessagingEnabled As Boolean
    Public PINEnabled As Boolean
    Public Description As String

    ''' <summary>
    ''' RxUSBWait clears this as it starts; setting it True ends the receive loop once the current
    ''' wait returns, which can take up to 20 seconds, and the device is then closed.
    ''' </summary>
    Public Quit_F As Boolean
    ''' <summary>
    ''' Indices 0 to 58; RxUSBPacket stores each frame byte at its offset from the 0xAA sync at
    ''' index 0.
    ''' </summary>
    Public Packet(58) As Integer
    Public DebugOn As Boolean
    ''' <summary>
    ''' Cleared by each AA sync byte and set when the frame it starts is complete.
    ''' </summary>
    Public Packet_F As Boolean
    ''' <summary>
    ''' Counts the frames RxUSBPacket completes; InitializeUSB zeroes it, and DisplayDebug uses it
    ''' to clear the debug box.
    ''' </summary>
    Public RxPacketCount As Integer
    Public RxWaitTimedOutCount As Integer
    Public USBStarted_F As Boolean
    Public Connected_F As Boolean
    ''' <summary>
    ''' Set True when a wait ends with data and False when a wait times out.
    ''' </summary>
    Public StnConnected_F As Boolean
    Public EEPROM_Data As String

    ''' <summary>
    ''' Must follow a successful InitializeUSB, because the receive loop uses the handle that call
    ''' opens.
    ''' </summary>
    Sub USBStart()
        DisplayDebug("USB Driver Started." + vbCrLf)
        ThreadUSBRx.Start()
    End Sub
    Sub DisplayDebug(ByVal T As String)

        If DebugOn Then
            If TxtUSBDebug.InvokeRequired Then
                TxtUSBDebug.BeginInvoke(New Action(Of String)(AddressOf DisplayDebug), T)
                Exit Sub
            End If
            ' Reads the count through USBDriver rather than Me; the AndAlso operand turns a zero
            ' count into False, so the box is cleared at 100, 200 and so on but not at startup.
            If USBDriver.RxPacketCount Mod 100 = 0 AndAlso USBDriver.RxPacketCount Then TxtUSBDebug.Text = ""
            ' Calls from the receive thread are passed to the UI thread above; turning the check off
            ' for all controls stops the write from throwing InvalidOperationException under the debugger.
            System.Windows.Forms.Control.CheckForIllegalCrossThreadCalls = False
            TxtUSBDebug.Text += T
        End If

    End Sub
    ''' <summary>
    ''' Called off the UI thread, it queues itself with the same arguments on the box's thread,
    ''' where InvokeRequired is False and the text is set; BeginInvoke returns without waiting for
    ''' that.
    ''' </summary>
    Private Sub SetBoxText(ByVal Box As System.Windows.Forms.TextBox, ByVal T As String)
        If Box.InvokeRequired Then
            Box.BeginInvoke(New Action(Of System.Windows.Forms.TextBox, String)(AddressOf SetBoxText), Box, T)
        Else
            Box.Text = T
        End If
    End Sub
    ''' <summary>
    ''' Returns True only when the device is opened and configured; RxUSBWait and tpSendPacket then
    ''' use the handle it sets.
    ''' </summary>
    Public Function InitializeUSB() As Boolean

        Dim Device As Integer
        Dim lpszDeviceString As String
        Try
            DisplayDebug("Starting USB Driver..." + vbCrLf)
            RxPacketCount = 0
            RxWaitTimedOutCount = 0

            ' Set before any call, so a failed FT call returns False; an exception also
            ' returns False once its message box closes.
            InitializeUSB = True
            ' Only the status is checked here, so a count of zero is not rejected at this step.
            FT_Status = FT_GetNumberOfDevices(DeviceCount, vbNullChar, &H80000000)

            If FT_Status <> FT_OK Then
                DisplayDebug("Failed Getting number of Devices!" + vbCrLf)
                InitializeUSB = False
                Exit Function
            End If

            TxtNoOfDevices.Text = DeviceCount.ToString

            ' Device is never assigned, so it stays 0 and the first device is asked for; the
            ' 64-space buffer receives a null-terminated string.
            lpszDeviceString = Space(64)
            FT_Status = FT_GetDeviceString(Device, lpszDeviceString, &H40000002)

            If FT_Status <> FT_OK Then
                DisplayDebug("Failed Getting Device Description!" + vbCrLf)
                InitializeUSB = False
                Exit Function
            End If

            ' Cuts the string at the first Chr(0); with no null present, InStr gives 0, Left
            ' receives -1 and throws, and the Catch turns that into False.
            FT_Description = Left(lpszDeviceString, InStr(1, lpszDeviceString, Chr(0)) - 1)
            TxtDescription.Text = FT_Description
            Description = FT_Description

            FT_Status = FT_OpenByDescription(FT_Description, FT_OPEN_BY_DESCRIPTION, FT_Handle)

            If FT_Status <> FT_OK Then
                DisplayDebug("Failed Openning Device!" + vbCrLf)
                InitializeUSB = False
                Exit Function
            End If

            FT_Status = FT_SetBaudRate(FT_Handle, FT_BAUD_19200)

            ' The device is open from here on, so each failure closes the handle before returning
            ' False.
            If FT_Status <> FT_OK Then
                DisplayDebug("Failed Setting Baud Rate!" + vbCrLf)
                FT_Close(FT_Handle)
                InitializeUSB = False
                Exit Function
            End If

            FT_Status = FT_SetDataCharacteristics(FT_Handle, FT_DATA_BITS_8, FT_STOP_BITS_1, FT_PARITY_NONE)

            If FT_Status <> FT_OK Then
                DisplayDebug("Failed Setting Data Characteristics!" + vbCrLf)
                FT_Close(FT_Handle)
                InitializeUSB = False
                Exit Function
            End If

            FT_Status = FT_SetFlowControl(FT_Handle, FT_FLOW_NONE, 0, 0)

            If FT_Status <> FT_OK Then
                DisplayDebug("Failed Setting Flow Control!" + vbCrLf)
                FT_Close(FT_Handle)
                InitializeUSB = False
                Exit Function
            End If

            FT_Status = FT_SetResetPipeRetryCount(FT_Handle, tpResetPipeCount)
            StnConnected_F = True
            Connected_F = True
        Catch ex As Exception
            MsgBox(ex.Message)
            InitializeUSB = False
        End Try
    End Function
    ''' <summary>
    ''' Receive loop run on ThreadUSBRx. Each pass re-arms receive-character notification on hEvent,
    ''' then waits up to WaitTime milliseconds: 20000 after data, and 2000 after a timeout, failure
    ''' or abandoned wait.
    ''' </summary>
    Public Sub RxUSBWait()

        Dim LoopCount As Integer
        Dim D As String
        Dim WaitTime As Integer

        Try
            DisplayDebug("Thread starting..." + vbCrLf)
            WaitTime = 20000
            ' Reads and discards whatever was queued before the loop, so the first bytes passed on
            ' are new.
            FT_Status = FT_GetQueueStatus(FT_Handle, RxBytes)        ' Check the receive buffer
            RxBuf = Space(RxBytes + 1)
            FT_Status = FT_Read_String(FT_Handle, RxBuf, RxBytes, RxFail)

            DisplayDebug("Started!" + vbCrLf)
            Quit_F = False
            USBStarted_F = True

            While Quit_F = False
                EventMask = FT_EVENT_RXCHAR

                'Pass event handle to driver
                res = FT_SetEventNotification(FT_Handle, EventMask, hEvent)
                ' LoopCount is reset after every successful arm, so only 100 failed arms in a row
                ' close the device.
                If res = FT_OK Then
                    LoopCount = 0
                    res = WaitForSingleObject(hEvent, WaitTime)

                    'Process wait result
                    D = "Thread is finished. Result of wait: " & res
                    Select Case res
                        Case WAIT_ABANDONED 'wait abandoned
                            DisplayDebug("Wait was Abandoned" + vbCrLf)
                            WaitTime = 2000

                        Case WAIT_FAILED 'wait failed
                            DisplayDebug("Wait Failed" + vbCrLf)
                            FT_Status = FT_GetQueueStatus(FT_Handle, RxBytes)        ' Check the receive buffer
                            RxBuf = Space(RxBytes + 1)
                            FT_Status = FT_Read_String(FT_Handle, RxBuf, RxBytes, RxFail)

                            WaitTime = 2000

                        Case WAIT_TIMEOUT 'wait timed out

                            DisplayDebug("Wait Timed Out" + vbCrLf)
                            RxWaitTimedOutCount = RxWaitTimedOutCount + 1
                            System.Windows.Forms.Control.CheckForIllegalCrossThreadCalls = False
                            SetBoxText(TxtWaitTimedOut, RxWaitTimedOutCount.ToString)
                            ' Bytes that arrived without signalling the event are read and
                            ' dropped, not passed on through RxUSBData.
                            FT_Status = FT_GetQueueStatus(FT_Handle, RxBytes)        ' Check the receive buffer
                            RxBuf = Space(RxBytes + 1)
                            FT_Status = FT_Read_String(FT_Handle, RxBuf, RxBytes, RxFail)
                            StnConnected_F = False
                            WaitTime = 2000
                        Case Else
                            ' The signalled result lands here. RxUSBData carries no arguments, so
                            ' the bytes just read stay in RxBuf with their count in RxBytes.
                            FT_Status = FT_GetQueueStatus(FT_Handle, RxBytes)        ' Check the receive buffer
                            RxBuf = Space(RxBytes + 1)
                            FT_Status = FT_Read_String(FT_Handle, RxBuf, RxBytes, RxFail)
                            WaitTime = 20000
                            StnConnected_F = True
                            RaiseEvent RxUSBData()

                    End Select
                Else
                    LoopCount = LoopCount + 1 'Consecutive loops
                    If LoopCount >= 100 Then 'Device has been unplugged
                        ' Leaves without the closing steps below, so Done_F is not set on this
                        ' path.
                        FT_Close(FT_Handle)
                        DisplayDebug("USB Device Closed")
                        Connected_F = False
                        Exit Sub
                    End If
                End If
            End While

            DisplayDebug("Thread stopped!" + vbCrLf)

            ' Done_F is set whether or not the close succeeds.
            If FT_Close(FT_Handle) = FT_OK Then
                DisplayDebug("USB Device Closed")
                Done_F = True
            Else
                DisplayDebug("Closing USB Device Failed")
                Done_F = True
            End If
            Connected_F = False
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Frame parser fed one read at a time. It follows the layout tpSendPacket builds: AA 55, six
    ''' header bytes, a length byte at index 8 that must be below 50, that many data bytes, then one
    ''' final byte. Returns True only for a call in which a frame's final byte arrives.
    ''' </summary>
    Public Function RxUSBPacket(ByVal PacketData As String, ByVal NoOfBytes As Integer) As Boolean
        Static Complete As Boolean = False
        Static Start As Boolean = False
        Static StartCount As Integer = 0
        Static PacketCount As Integer = 0
        Static PacketLength As Integer = 0
        Static PacketBlockCount As Integer = 0

        Dim Pos As Object
        Dim NewStr As Object
        Dim i As Object
        Dim RxChar As Integer
        Dim ByteCount As Object
        Dim RxString As String
        Dim ShowHex As Boolean = True

        Try
            RxUSBPacket = False
            ByteCount = NoOfBytes
            RxString = PacketData
            NewStr = ""

            ' Example with length 0: AA sets Complete, and 55 at index 1 sets Start. Indices 2 to
            ' 7 raise StartCount to 6, and index 8 holds the length 0. Index 9 finds
            ' PacketBlockCount equal to 0 and ends the frame. A length of 49 puts the last byte at
            ' index 58, the top of Packet.
            For i = 0 To ByteCount - 1
                RxChar = Asc(Left(RxString, 1))

                If ShowHex Then
                    NewStr = NewStr & "[" 'Displays one byte in hex in RX string
                    If Len(Hex(RxChar)) = 1 Then
                        NewStr = NewStr & "0"
                    End If
                    NewStr = NewStr & Hex(RxChar) & "]"
                End If

                ' While a frame is being recorded, a later AA is stored as data, not taken as a
                ' new sync.
                If Complete = True Then
                    PacketCount = PacketCount + 1
                    Packet(PacketCount) = RxChar

                    If Start = True Then
                        If StartCount < 6 Then
                            StartCount = StartCount + 1
                        ElseIf StartCount = 6 Then ' Received length count
                            If Packet(PacketCount) < 50 Then
                                PacketLength = Packet(PacketCount)
                                PacketBlockCount = 0
                                StartCount = StartCount + 1
                            Else 'USB collision/garbage- adopt resync strategy
                                Complete = False
                                Start = False
                                PacketCount = 0
                                ' The rest of this read is dropped, and the hex text covers only
                                ' the bytes up to this point.
                                Exit For
                            End If
                        Else 'StartCount=7 => get packet data
                            If PacketBlockCount < PacketLength Then
                                PacketBlockCount = PacketBlockCount + 1
                            ElseIf PacketBlockCount = PacketLength Then 'All data received
                                Complete = False
                                Start = False
                                PacketCount = 0
                                RxUSBPacket = True
                                RxPacketCount = RxPacketCount + 1
                                Packet_F = True
                            Else
                                Complete = False
                                Start = False
                                PacketCount = 0
                            End If
                        End If
                    Else
                        ' 85 is 55 hex; any other byte after AA abandons the frame, and the search
                        ' for AA resumes with the next byte.
                        If Packet(PacketCount) = 85 Then
                            Start = True
                            StartCount = 0
                        Else
                            Complete = False
                        End If
                    End If
                ElseIf RxChar = 170 Then 'Search for start sync
                    Packet(0) = RxChar
                    Complete = True 'Start recording
                    Packet_F = False
                    PacketCount = 0
                End If

                ' Drops the byte just handled so that Left sees the next one.
                RxString = Mid(RxString, 2)

            Next i

            If DebugOn Then
                ' Starts a new RX line at the first AA 55 pair in this read's hex text; the packet
                ' count box is refreshed only when such a pair is seen.
                Pos = InStr(NewStr, "[AA][55]")
                If Pos > 0 Then
                    NewStr = Left(NewStr, Pos - 1) + vbCrLf + "  RX:" + vbTab + vbTab + Mid(NewStr, Pos)
                    System.Windows.Forms.Control.CheckForIllegalCrossThreadCalls = False
                    SetBoxText(TxtPacketCount, RxPacketCount.ToString)
                End If

                DisplayDebug(NewStr)
            End If 'End if for debug on
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function
    ''' <summary>
    ''' Writes one frame: AA 55, Model as two bytes high first, SN as three bytes high first, Cmd, a
    ''' sub-command byte chosen by Cmd, PacketData, then a checksum. Returns True only when the
    ''' driver reports the write succeeded.
    ''' </summary>
    Public Function tpSendPacket(ByVal Model As Integer, ByVal SN As Integer, ByVal Cmd As Integer, ByVal PacketData As String) As Boolean
        Dim BytesWritten As Object
        Dim BytesToWrite As String
        Dim i As Object
        Dim j As Object
        Dim Length As Object
        Dim CheckSum As Integer
        Dim Prod1 As String
        Dim Prod2 As String
        Dim SN1 As Object
        Dim SN2 As Object
        Dim SN3 As Object
        Dim SNString As Object
        Dim CmdString As Object
        Dim SubCmdString As Object
        Dim CmdText As String
        Dim CheckString As String
        Dim TempString As Object
        Dim CheckSum_S As String
        Dim SumString As String
        Try
            Length = 0
            CheckSum = 0 'Start synchro
            BytesToWrite = Chr(170) & "U" '&H55

            i = Model >> 8 'Get upper byte of Model
            Prod1 = Chr(i)

            i = Model And 255 'Get lower byte of Model
            Prod2 = Chr(i)

            SumString = Prod1 + Prod2

            i = SN >> 16 'Get the upper byte of the Serial No
            SN1 = Chr(i)

            i = (SN And 65280) >> 8 'Get the Middle byte of the Serial No
            SN2 = Chr(i)

            i = SN And 255 'Get the Lower byte of the Serial No
            SN3 = Chr(i)

            SNString = SN1 & SN2 & SN3
            CmdString = Chr(Cmd)

            ' Any other Cmd leaves CmdText as Nothing, so PadRight below throws and the Catch
            ' reports it; nothing is written and the function returns False.
            Select Case Cmd
                Case &H2
                    SubCmdString = Chr(&H24)
                    CmdText = "Display"
                Case &H3
                    SubCmdString = Chr(&HE)
                    CmdText = "Time"
                Case &H20
                    SubCmdString = Chr(0)
                    CmdText = "Identify"
                Case &H30
                    SubCmdString = Chr(1)
                    CmdText = "ProdTest"
                Case &H41
                    SubCmdString = Chr(2)
                    CmdText = "EERead"
                Case &H40
                    'The PacketData is the EEPROM data string So add 2 for the command and length
                    SubCmdString = Chr(Asc(New String(PacketData.ToCharArray(1, 1))) + 2)
                    CmdText = "EEWrite"
            End Select

            CmdText = CmdText.PadRight(10, " ")
            CheckString = BytesToWrite & SumString & SNString & CmdString & SubCmdString & PacketData
            TempString = CheckString
            CheckSum = 0
            ' Sums every byte, including the AA 55 sync, and keeps the low 8 bits. Example: Model
            ' 1, SN 5, Cmd &H20 and empty PacketData give AA 55 00 01 00 00 05 20 00, which sums
            ' to 293; 293 And 255 is 37, so 25 hex is appended.
            For j = 1 To Len(TempString)
                CheckSum = CheckSum + Asc(Left(TempString, 1))
                TempString = Mid(TempString, 2)
            Next j
            CheckSum = CheckSum And 255

            CheckSum_S = Chr(CheckSum)
            CheckString = CheckString & CheckSum_S

            FT_Status = FT_Write_String(FT_Handle, CheckString, Len(CheckString), BytesWritten)

            ' On a failed write the function returns its default value of False.
            If FT_Status <> FT_OK Then Exit Function
            tpSendPacket = True

            If DebugOn Then
                ' Written directly rather than through DisplayDebug, so the 100-packet clear does
                ' not apply; a call from the receive thread is passed to the UI thread.
                Dim TxLine As String = vbCrLf & "TX:    " & CmdText & vbTab & HexString(CheckString)
                If TxtUSBDebug.InvokeRequired Then
                    TxtUSBDebug.BeginInvoke(New Action(Of String)(AddressOf TxtUSBDebug.AppendText), TxLine)
                Else
                    TxtUSBDebug.Text = TxtUSBDebug.Text & TxLine
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function
End Class
