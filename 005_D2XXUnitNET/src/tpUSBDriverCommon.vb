''' <summary>
''' Handles traffic with USB time-clock stations: each received packet is decoded by its reply code
''' and answered with a display packet of two 16-character lines followed by four control bytes.
''' Badge and keypad ID packets look up the employee profile, show the last punch or the worked
''' hours, and leave a new transaction row in tpASCIIFileMod.rowTrans. The IN and OUT key packets
''' then complete and save that row, so an ID or badge packet must come before them. With PIN
''' enabled, the ID reply is held in the static station record until the PIN packet arrives. Time
''' requests are answered with the formatted network time and the station option bits, and the
''' language routine writes station EEPROM text and reads it back to check it.
''' </summary>
Module tpUSBDriverCommon

    ''' <summary>
    ''' Single dataset whose tables are overwritten by every fill in this module; tblTransactions in
    ''' particular is refilled by each lookup, so rows read earlier in a handler are replaced by the
    ''' next FillByLastRecord.
    ''' </summary>
    Dim dstpData As New dstpData

    ''' <summary>
    ''' One driver object serves the whole module: it holds the last received packet in Packet, the
    ''' remote station details set by ProcessIDPacket, the EEPROM read buffer and the send routine.
    ''' </summary>
    Public USBDriver As New USBDriverClass
    ''' <summary>
    ''' Command codes placed in outgoing packets; of these, only the display, time, EEPROM write and
    ''' EEPROM read codes are sent from this module.
    ''' </summary>
    Public Const TP_txPOLL_CMD As Byte = 1
    Public Const TP_txDISP_CMD As Byte = 2
    Public Const TP_txTIME_CMD As Byte = 3
    Public Const TP_txRELAY1_CMD As Byte = 4
    Public Const TP_txRELAY2_CMD As Byte = 5
    Public Const TP_txFIND_CMD As Byte = 16
    Public Const TP_txSTNCLEAR_CMD As Byte = 18
    Public Const TP_txSTNREAD_CMD As Byte = 13
    Public Const TP_txIDREQ_CMD As Byte = 32
    Public Const TP_txPRODTEST_CMD As Byte = 48
    Public Const TP_txEEWRITE_CMD As Byte = 64
    Public Const TP_txEEREAD_CMD As Byte = 65

    ''' <summary>
    ''' Option values are single bits, so they can be added together.
    ''' </summary>
    Public Const TP_txINACTIVE_OPT As Byte = 0
    Public Const TP_txACTIVE_OPT As Byte = 1
    Public Const TP_txGREENLED_OPT As Byte = 2
    Public Const TP_txREDLED_OPT As Byte = 4

    ''' <summary>
    ''' Reply codes read from byte 7 of a received packet and dispatched in ProcessUSBPacket;
    ''' TP_rxSTN_NUM_CMD has no case there, so such a packet gets no handling.
    ''' </summary>
    Public Const TP_rxNOTHING_CMD As Byte = 1
    Public Const TP_rxIBUTTON_CMD As Byte = 2
    Public Const TP_rxKEY_ID_CMD As Byte = 3
    Public Const TP_rxKEY_PIN_CMD As Byte = 4
    Public Const TP_rxGET_TIME_CMD As Byte = 5
    Public Const TP_rxSTN_NUM_CMD As Byte = 16
    Public Const TP_rxID_CMD As Byte = 32
    Public Const TP_rxEEDATA_CMD As Byte = 48

    Public Const TP_eeINIT As Byte = 0        'Go Active
    Public Const TP_eeSERIALNO As Byte = 1    'Serial No
    Public Const TP_eeTESTDATE As Byte = 4    'Test Date
    Public Const TP_eeTESTTIME As Byte = 14   'Test Time
    Public Const TP_eeTESTID As Byte = 19    'Test Station if in Production mode
    Public Const TP_eeTRYAGAIN As Byte = 50    'Test Try Again counter
    Public Const TP_eeNOCOMM As Byte = 82    'No Comm during test


    ''' <summary>
    ''' Per-station state kept between packets. ProcessUSBPacket holds one of these in a Static
    ''' variable, so the profile PIN, status, name and second line saved for a pending PIN, and the
    ''' message pointer, survive from one packet to the next.
    ''' </summary>
    Public Structure Stn_Rec
        Dim Serial_No As Long
        Dim RN As Integer
        Dim EmpRec As tpEmployee_Rec
        Dim Active_F As Object
        Dim Trans_Type As String
        Dim Logical_Name As String
        ''' <summary>
        ''' Number of 32-character message records already shown; 0 means none, so the next-message
        ''' key starts with the first record.
        ''' </summary>
        Dim Msg_Ptr As Integer
        Dim PIN_No As Integer
    End Structure


    Public tpSystemOptions As tpSystem
    Public AR As Acc_Mins_Rec
    ''' <summary>
    ''' When True, ProcessTimePacket builds its answer but does not send it.
    ''' </summary>
    Public tpStopTimeTx_F As Boolean

    ''' <summary>
    ''' Entry point for received data. When the last D2XX call reported a nonzero status, the data
    ''' is dropped with a debug message; otherwise RxUSBPacket assembles RxBuf into a packet, and
    ''' ProcessUSBPacket runs only when that returns True.
    ''' </summary>
    Public Sub GotUSBData()
        Try
            If D2XX_Unit_NET.FT_Status <> 0 Then
                USBDriver.DisplayDebug("Error Reading Data" + Chr(13) + Chr(10))
                Exit Sub
            Else
                If USBDriver.RxUSBPacket(RxBuf, RxBytes) = True Then ProcessUSBPacket()
            End If
        Catch ex As Exception
            ' Any error while reading or decoding is shown in a message box and the packet is
            ' dropped.
            MsgBox("GotUSBData: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Decodes the packet in USBDriver.Packet: byte 7 holds the reply code and the payload begins
    ''' at byte 9. The Static Stn is the one station record shared by every handler called here,
    ''' which is how a PIN packet finds the data its ID packet left.
    ''' </summary>
    Private Sub ProcessUSBPacket()
        'this sub will process the received Packet
        Static Stn As Stn_Rec
        Dim JJ
        Dim RealAddr As Long  'varable to store the addressed part
        Dim RealData As Long  'varable to store the data part
        Dim CurrNetRemoteTime As Date
        Dim PacketIsGood
        Dim RxType As Integer

        Try
            ' Network time is read once per packet and passed to the IN, OUT and keypad handlers,
            ' so every step of one punch uses the same moment.
            CurrNetRemoteTime = GetNetRemoteTOD(tpComputerName)

            PacketIsGood = True

            'this Routine will decode Received Packet
            RealAddr = USBDriver.Packet(2) * 256 + USBDriver.Packet(3)
            ' As on the line above, bytes 2-3 form a 16-bit value; here bytes 4-6 form a 24-bit
            ' big-endian value, so bytes 1, 0, 5 give 65541.
            RealData = USBDriver.Packet(4) * 256 * 256 + USBDriver.Packet(5) * 256 + USBDriver.Packet(6)

            If PacketIsGood Then
                'The Command is decoded and determined if it is good
                RxType = USBDriver.Packet(7)
                ' Each reply code goes to its handler. TP_rxNOTHING_CMD, or a code with no case
                ' here, produces no answer.
                Select Case RxType
                    Case TP_rxNOTHING_CMD
                        'nothing
                    Case TP_rxID_CMD
                        ProcessIDPacket()
                    Case TP_rxGET_TIME_CMD
                        ProcessTimePacket()
                    Case TP_rxIBUTTON_CMD
                        tpProcessiButtonPacket(Stn)
                    Case TP_rxKEY_ID_CMD
                        ' A key packet carries its key in byte 9. A is the IN key and B the OUT
                        ' key; C, D, # and * are ignored; any other character is taken as the
                        ' first of four ID digits.
                        Select Case Chr(USBDriver.Packet(9))
                            Case "A"c
                                ProcessINKey(Stn, CurrNetRemoteTime)
                            Case "B"c
                                ProcessOUTKey(Stn, CurrNetRemoteTime)
                            Case "C"c
                                'button not used
                            Case "D"c
                                'button not used
                            Case "#"c
                                'button not used
                            Case "*"c
                                'button not used
                            Case Else
                                tpProcessKeypadIDPacket(Stn, CurrNetRemoteTime)
                        End Select
                    Case TP_rxKEY_PIN_CMD
                        tpProcessPINPacket(Stn)
                    Case TP_rxEEDATA_CMD
                        ' The EEPROM reply has a count in byte 8, followed by that many data
                        ' bytes. Each byte is appended as decimal text plus a comma to whatever
                        ' EEPROM_Data already holds, so callers clear it before asking; the last
                        ' comma is then cut. Bytes 65 and 66 become "65,66".
                        Dim II As Object = USBDriver.Packet(8)
                        For JJ = 1 To II
                            USBDriver.EEPROM_Data = USBDriver.EEPROM_Data & USBDriver.Packet(8 + JJ).ToString & ","
                        Next
                        USBDriver.EEPROM_Data = USBDriver.EEPROM_Data.Substring(0, USBDriver.EEPROM_Data.Length - 1)
                End Select

            End If
        Catch ex As Exception
            ' Errors thrown by the handlers end up here, for example CInt failing on a non-numeric
            ' keypad ID. Since each handler sends its reply last, such a packet gets no answer.
            MsgBox("ProcessUSBPacket: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Steps to the next message in the employee's .MSG file, which is read as 32-character
    ''' records: 16 characters for the first display line and 16 for the second. Example: a
    ''' 96-character file holds 3 records; with Msg_Ptr 1, the pointer becomes 2 and characters
    ''' 32-63 are shown. Reaching the end, or a missing or unreadable file, shows the
    ''' no-more-messages text instead.
    ''' </summary>
    Public Function ProcessNextMessageKey(ByRef StnInfo As Stn_Rec) As String
        Dim TX_Pkt
        Dim FileName As String = tpDataPath.Root & "\Messages\" & StnInfo.EmpRec.ID & ".MSG"
        Dim Msg As String
        Dim Rcvd_Msg As Object
        Dim Rcvd_CurMsg As Object
        Dim CheckSum As Integer
        Dim Action As Integer
        Dim TimeOut As Integer
        Dim DataLength As Object

        Try

            Dim Reader As New IO.StreamReader(FileName, System.Text.Encoding.Default)
            Msg = Reader.ReadToEnd
            Reader.Close()
            ' Integer division drops a partial record, so a 70-character file counts as 2 records.
            If Msg.Length \ 32 > StnInfo.Msg_Ptr Then
                StnInfo.Msg_Ptr += 1
                Rcvd_Msg = Msg.Substring((StnInfo.Msg_Ptr - 1) * 32, 16)
                Rcvd_CurMsg = Msg.Substring(((StnInfo.Msg_Ptr - 1) * 32) + 16, 16)
                ' A found message replies with Action 5, TimeOut 1 and CheckSum 3; the
                ' no-more-messages reply uses 2, 2 and 2.
                Action = 5
                TimeOut = 1
                Checksum = 3
            Else
                Rcvd_Msg = "   No More      "
                Rcvd_CurMsg = "  Messages!     "
                Action = 2
                TimeOut = 2
                Checksum = 2
            End If
        Catch
            Rcvd_Msg = "   No More      "
            Rcvd_CurMsg = "  Messages!     "
            Action = 2
            TimeOut = 2
            Checksum = 2
        End Try

        DataLength = 4
        ' Reply layout shared by every display packet in this module: two 16-character lines, then
        ' Action, TimeOut, CheckSum and DataLength as one character each, 36 characters in all.
        TX_Pkt = Rcvd_Msg & Rcvd_CurMsg & Chr(Action) & Chr(TimeOut) & Chr(Checksum) & Chr(DataLength)
        USBDriver.tpSendPacket(2800, 0, TP_txDISP_CMD, CStr(TX_Pkt))


    End Function


    ''' <summary>
    ''' Removes the record currently shown, then shows the one that follows. Example: with 3 records
    ''' and Msg_Ptr 2, characters 32-63 are cut and the file is rewritten with 64 characters.
    ''' Msg_Ptr drops to 1, the reread file shows its characters 32-63 (the former third record),
    ''' and Msg_Ptr returns to 2. With Msg_Ptr 0, nothing is deleted and the first record is shown.
    ''' </summary>
    Public Function ProcessDeleteMessageKey(ByRef StnInfo As Stn_Rec) As String
        Dim TX_Pkt
        Dim FileName As String = tpDataPath.Root & "\Messages\" & StnInfo.EmpRec.ID & ".MSG"
        Dim Msg As String
        Dim Rcvd_Msg As Object
        Dim Rcvd_CurMsg As Object
        Dim CheckSum As Integer
        Dim Action As Integer
        Dim TimeOut As Integer
        Dim DataLength As Object

        Try

            Dim Reader As New IO.StreamReader(FileName, System.Text.Encoding.Default)
            Msg = Reader.ReadToEnd
            Reader.Close()
            ' A pointer beyond the record count skips both the delete and the display, and the
            ' no-more-messages text is sent.
            If Msg.Length \ 32 >= StnInfo.Msg_Ptr Then
                ' Msg_Ptr 0 means nothing has been shown yet, so there is no record to delete.
                If StnInfo.Msg_Ptr > 0 Then
                    Dim Writer As New IO.StreamWriter(FileName)
                    ' Keeps everything before 0-based record Msg_Ptr-1 and everything after its 32
                    ' characters.
                    Dim NewMsg As String = Msg.Substring(0, (StnInfo.Msg_Ptr - 1) * 32) & Msg.Substring(((StnInfo.Msg_Ptr - 1) * 32) + 32)
                    Writer.Write(NewMsg)
                    Writer.Close()
                    StnInfo.Msg_Ptr -= 1
                End If
                FileName = tpDataPath.Root & "\Messages\" & StnInfo.EmpRec.ID & ".MSG"
                ' The file is read again after the rewrite, so the record count and offsets
                ' reflect the deletion.
                Dim Reader2 As New IO.StreamReader(FileName, System.Text.Encoding.Default)
                Msg = Reader2.ReadToEnd
                Reader2.Close()
                ' After the decrement, Msg_Ptr is the 0-based index of the record that followed
                ' the deleted one; once that record is shown, the pointer moves past it.
                If Msg.Length \ 32 > StnInfo.Msg_Ptr Then
                    Rcvd_Msg = Msg.Substring((StnInfo.Msg_Ptr * 32), 16)
                    Rcvd_CurMsg = Msg.Substring((StnInfo.Msg_Ptr * 32) + 16, 16)
                    Action = 5
                    TimeOut = 1
                    Checksum = 3
                    StnInfo.Msg_Ptr += 1
                Else
                    Rcvd_Msg = "   No More      "
                    Rcvd_CurMsg = "  Messages!     "
                    Action = 2
                    TimeOut = 2
                    Checksum = 2
                End If
            Else
                Rcvd_Msg = "   No More      "
                Rcvd_CurMsg = "  Messages!     "
                Action = 2
                TimeOut = 2
                Checksum = 2
            End If
        Catch
            Rcvd_Msg = "   No More      "
            Rcvd_CurMsg = "  Messages!     "
            Action = 2
            TimeOut = 2
            Checksum = 2
        End Try

        DataLength = 4
        TX_Pkt = Rcvd_Msg & Rcvd_CurMsg & Chr(Action) & Chr(TimeOut) & Chr(Checksum) & Chr(DataLength)
        USBDriver.tpSendPacket(2800, 0, TP_txDISP_CMD, CStr(TX_Pkt))

    End Function

    ''' <summary>
    ''' Decodes the station's ID reply into USBDriver's remote fields and returns the product number
    ''' and serial as one string. Example: bytes 2-3 of 0, 12 give product "0012"; bytes 4-6 of 0,
    ''' 1, 0 give serial 256, stored as "00256"; the return value joins the unpadded product with
    ''' the padded serial, giving "1200256". Bytes 9-10 of 1, 44 give 300, stored as version 3.
    ''' </summary>
    Public Function ProcessIDPacket() As String
        'Process ID request packet. Extract remote SN then set SID.
        Dim Temp As Integer
        Dim SN As Object
        Dim RemSN As Integer
        Dim SerialNo As Integer

        Try
            Temp = USBDriver.Packet(2)
            Temp = Temp << 8
            RemSN = Temp + USBDriver.Packet(3)
            USBDriver.RemoteProductNumber = RemSN.ToString.PadLeft(4, "0"c)

            Temp = USBDriver.Packet(4)
            Temp = Temp << 16
            SN = USBDriver.Packet(5)
            SN = SN << 8
            SerialNo = Temp + SN + USBDriver.Packet(6)
            ProcessIDPacket = RemSN & SerialNo.ToString.PadLeft(5, "0"c)
            USBDriver.RemoteSerialNumber = SerialNo.ToString.PadLeft(5, "0"c)

            Temp = USBDriver.Packet(9)
            Temp = Temp << 8
            USBDriver.RemoteVersion = (Temp + USBDriver.Packet(10)) / 100
            ' Byte 11 is stored unchanged.
            USBDriver.NoKeysForID = USBDriver.Packet(11)
            'options   1 = keypad, 2 = onsite/offsite, 4 = pin
            Dim Options As Byte = CByte(USBDriver.Packet(12))
            ' Byte 12 is a bit set. Besides the three bits listed above, bit 8 sets InOutEnabled
            ' and bit 16 sets MessagingEnabled, matching the bits ProcessTimePacket sends. A value
            ' of 13 (1+4+8) turns on keypad, PIN and IN/OUT and turns the other two off.
            If Options And 1 Then USBDriver.KeypadEnabled = True Else USBDriver.KeypadEnabled = False
            If Options And 2 Then USBDriver.OnSiteOffSiteEnabled = True Else USBDriver.OnSiteOffSiteEnabled = False
            If Options And 4 Then USBDriver.PINEnabled = True Else USBDriver.PINEnabled = False
            If Options And 8 Then USBDriver.InOutEnabled = True Else USBDriver.InOutEnabled = False
            If Options And 16 Then USBDriver.MessagingEnabled = True Else USBDriver.MessagingEnabled = False
        Catch ex As Exception
            MsgBox("ProcessIDPacket: " & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Checks the PIN entered after an ID or badge packet has held the profile's data in StnInfo
    ''' through tpHoldForPIN. It answers with either the held name and second line or an
    ''' access-denied message; bytes 9-12 carry the four entered characters.
    ''' </summary>
    Public Function tpProcessPINPacket(ByRef StnInfo As Stn_Rec) As Boolean
        Dim TX_Pkt
        Dim JJ
        Dim STR_Rcvd As Object
        Dim Accmins As Integer
        Dim HrsWorkStr
        Dim Status As Object
        Dim LCD2 As Object
        Dim Action As Integer
        Dim TimeOut As Integer
        Dim CheckSum As Integer
        Dim DataLength As Object
        Dim MsgLength As Object
        Dim MsgCount As String

        For JJ = 9 To 12
            STR_Rcvd = STR_Rcvd & Chr(USBDriver.Packet(JJ))
        Next
        ' The four ASCII characters in bytes 9-12 are compared with the profile's PIN as four
        ' digits, so "0123" matches 123. The station is marked active whether or not the PIN
        ' matches.
        If StnInfo.EmpRec.PIN_No = STR_Rcvd Then
            'Correct PIN
            Status = StnInfo.EmpRec.Status & StnInfo.EmpRec.Name 'LCD_Line1
            ' The second line (hours, when shown) is the one the ID or badge packet worked out.
            LCD2 = StnInfo.EmpRec.LCD2.PadLeft(16)
            ' With messaging on, the held second line is replaced by a message count when the
            ' employee's .MSG file holds at least one full 32-character record.
            If tpStnOpt(0).Messaging Then
                'Messaging routine
                HrsWorkStr = tpDataPath.Root & "\MESSAGES\" & StnInfo.EmpRec.ID & ".MSG"
                If IO.File.Exists(HrsWorkStr) Then
                    ' A 70-byte file gives 70 \ 32 = 2, shown as " Messages:  2   ", exactly 16
                    ' characters.
                    MsgLength = FileLen(tpDataPath.Root & "\MESSAGES\" & StnInfo.EmpRec.ID & ".MSG")
                    If (MsgLength \ 32) >= 1 Then
                        MsgCount = MsgLength \ 32
                        LCD2 = (" Messages: " & MsgCount.PadLeft(2) & "   ")
                        ' Resets the pointer so the next-message key starts with the first record.
                        StnInfo.Msg_Ptr = 0
                    End If
                End If

            End If
            ' A correct PIN sends Action 1 with CheckSum 3; a wrong PIN sends Action 3 with
            ' CheckSum 4. Both use TimeOut 5.
            Action = 1   'beep and show employee information
            StnInfo.Active_F = True
            CheckSum = 3
        Else
            Status = " Access Denied! "
            LCD2 = "                "
            Action = 3
            ' The row the ID or badge packet prepared is dropped, so no IN or OUT follows.
            tpASCIIFileMod.rowTrans = Nothing
            StnInfo.Active_F = True
            CheckSum = 4
        End If
        TimeOut = 5
        DataLength = 4
        TX_Pkt = Status & LCD2 & Chr(Action) & Chr(TimeOut) & Chr(CheckSum) & Chr(DataLength)
        USBDriver.tpSendPacket(2800, 0, TP_txDISP_CMD, CStr(TX_Pkt))
    End Function

    ''' <summary>
    ''' With PIN on, the ID or badge reply shows only the name; the profile's PIN and the status and
    ''' second line worked out for it wait in the station record for the PIN packet.
    ''' </summary>
    Private Sub tpHoldForPIN(ByRef StnInfo As Stn_Rec, ByRef Status As String, ByRef LCD2 As String)
        StnInfo.EmpRec.PIN_No = Format(tpASCIIFileMod.rowProfile("PIN"), "0000")
        ' Keeps the first character of the status line apart from the rest. The PIN reply joins
        ' Status and Name again, so the original line comes back whatever that first character is.
        StnInfo.EmpRec.Status = Left(Status, 1)
        ' Padding to 15 keeps Status plus Name at 16 characters.
        StnInfo.EmpRec.Name = Mid(Status, 2).PadRight(15)
        StnInfo.EmpRec.LCD2 = LCD2
        ' Until the PIN is accepted, the station sees only the name, with a leading space, and a
        ' blank second line.
        Status = " " & tpASCIIFileMod.rowProfile("NameDisplay")
        LCD2 = "                "
    End Sub

    ''' <summary>
    ''' Turns the six badge bytes 9-14 into twelve hex digits, two per byte, with a leading zero
    ''' where needed: bytes 1, 171, 0, 255, 16, 32 give "01AB00FF1020". The result is the key used
    ''' to find the profile.
    ''' </summary>
    Public Function tpExtractiButtonFromPacket(ByVal Pkt() As Integer) As String
        Dim JJ
        Dim iBtn As Object = ""
        Dim SS As Object

        'convert iButton number sent from reader(6 characters) to Hex number.The first three characters in the iButton code are the ROM-ID. 
        'The next 12 digits is the Unique 48-bit serial number of the ROM-ID
        For JJ = 9 To 14
            SS = Hex(Pkt(JJ))
            If Len(SS) = 1 Then SS = "0" & SS
            iBtn = iBtn & SS
        Next
        tpExtractiButtonFromPacket = iBtn
    End Function

    ''' <summary>
    ''' Handles a badge read. If a registration request file is waiting, the badge code is written
    ''' out for registration and nothing else happens. Otherwise the badge code selects the profile:
    ''' an active profile gets its name and last punch or hours shown, and a new transaction row is
    ''' prepared in rowTrans for the following IN or OUT key. Unknown or inactive badges get INVALID
    ''' ENTRY.
    ''' </summary>
    Public Function tpProcessiButtonPacket(ByRef StnInfo As Stn_Rec) As Boolean
        Dim TX_Pkt
        Dim iButton As String = tpExtractiButtonFromPacket(USBDriver.Packet)
        Dim rowProfile As DataRow
        Dim dt As DataTable
        Dim idx As Object
        Dim Status As String
        Dim LCD2 As String
        Dim Action As Integer
        Dim CheckSum As Integer
        Dim Checksum1 As Object
        Dim TimeOut As Integer
        Dim DataLength As Object
        Dim TransDate As DateTime
        Dim Mins As Double

        Dim R As IO.StreamReader
        Dim S As String
        Dim Arr() As String
        Dim ID As String

        Dim W As IO.StreamWriter
        Dim Pkt1 As String

        Dim ForcedInOut As Boolean

        Dim NetRemoteTime As DateTime
        Dim ErrorState As Boolean = False
        Dim CalcTime As Double
        Dim TransIdx As Decimal
        Dim OT_Enable As Boolean
        Dim LastDayOfYear As DateTime

        Dim OnTime_Helper As Integer
        Dim OnTime_Value As Integer
        Dim OnTime_Amount As Integer
        Dim Shift_Idx As Object
        Dim dtProfile As DataTable
        Dim Profile_Idx As Decimal
        Dim Trans_Idx As Object
        Dim dtCompany As DataTable
        Dim Company_Idx As Decimal
        Dim RoundingMin As Integer
        Dim NewTime As DateTime
        Dim SnapType As Integer

        ' Registration mode: the first line of iBRegister.int, stripped of quotes and carriage
        ' return and right-aligned to 16, is shown under " Registered To: ". The request file is
        ' then deleted, and iButton.int is written with the badge code on its first line and a
        ' blank second line.
        If IO.File.Exists(tpDataPath.Root & "iBRegister.int") Then
            R = New IO.StreamReader(tpDataPath.Root & "iBRegister.int", System.Text.Encoding.UTF8)
            S = R.ReadToEnd
            ' Splitting on line feed alone leaves a carriage return at the end of a CR LF line,
            ' which is why it is removed below.
            Arr = S.Split(Chr(10))
            Status = " Registered To: "
            Status = Status.PadLeft(16)
            LCD2 = Arr(0).Replace(Chr(34), "")
            LCD2 = LCD2.Replace(Chr(13), "")
            LCD2 = LCD2.PadLeft(16)
            R.Close()
            CheckSum = 2
            Action = 5
            TimeOut = 1
            DataLength = 4
            TX_Pkt = Status & LCD2 & Chr(Action) & Chr(TimeOut) & Chr(CheckSum) & Chr(DataLength)
            USBDriver.tpSendPacket(2800, 0, TP_txDISP_CMD, CStr(TX_Pkt))
            IO.File.Delete(tpDataPath.Root & "iBRegister.int")
            W = New IO.StreamWriter(tpDataPath.Root & "iButton.int")
            W.WriteLine(iButton)
            W.WriteLine(" ")
            W.Close()
            Exit Function
        End If

        ' Lookup by badge code; if several rows match, the first is used.
        tpASCIIFileMod.taProfile.FillByiButton(dstpData.tblProfile, iButton)
        dt = dstpData.tblProfile
        If dt.Rows.Count > 0 Then
            tpASCIIFileMod.rowProfile = dt.Rows(0)

            ' An inactive profile falls through to the INVALID ENTRY reply below, without a
            ' transaction row being prepared.
            If tpASCIIFileMod.rowProfile.Item("Active") Then
                idx = tpASCIIFileMod.rowProfile.Item("idxProfile")
                tpASCIIFileMod.taTrans.FillByLastRecord(dstpData.tblTransactions, idx)
                tpASCIIFileMod.dtTrans = dstpData.tblTransactions
                Status = " " & tpASCIIFileMod.rowProfile.Item("NameDisplay")

                    Profile_Idx = tpASCIIFileMod.rowProfile.Item("idxProfile")
                    tpASCIIFileMod.taTrans.FillByLastRecord(dstpData.tblTransactions, Profile_Idx)
                    tpASCIIFileMod.dtTrans = dstpData.tblTransactions

                    LCD2 = "                "
                    If tpASCIIFileMod.dtTrans.Rows.Count > 0 Then
                        ' A leading ">" marks someone whose last punch was a clock-in; otherwise
                        ' the name is shown as is, without a leading space.
                        If tpASCIIFileMod.dtTrans.Rows(0).Item("Status") = TPStatus.ClockIn Then
                            Status = ">" & tpASCIIFileMod.rowProfile("NameDisplay")
                        Else
                            Status = "" & tpASCIIFileMod.rowProfile("NameDisplay")
                        End If

                        ' CalcAsTransDate is the snapped and rounded punch time that ProcessINKey
                        ' and ProcessOUTKey store.
                        TransDate = tpASCIIFileMod.dtTrans.Rows(0).Item("CalcAsTransDate")
                        ' 5 March at 9:05 AM gives "Mar 5   9:05AM", 14 characters, padded on the
                        ' left to 16.
                        LCD2 = Format(TransDate, "MMM d   h:mmtt")
                        LCD2 = LCD2.PadLeft(16, " "c)
                    End If

                    ' With the hours option on, the date line is replaced by worked hours; an
                    ' Exception profile shows dashes instead.
                    If tpStnOpt(0).Hours Then
                        If tpASCIIFileMod.dtTrans.Rows.Count > 0 Then
                            'If New August, Reveted Back to Website Logic.
                            If tpASCIIFileMod.rowProfile.Item("Exception") = True Then
                                LCD2 = "  Hours: --:--  "
                            Else
                                Select Case tpASCIIFileMod.dtTrans.Rows(0).Item("Status")
                                    Case TPStatus.ClockOut
                                        'Display the Mins worked in Hr:min format
                                        Status = " " & tpASCIIFileMod.rowProfile("NameDisplay")
                                        ' After a clock-out, the newest row's running total is
                                        ' shown in hours: 450 minutes gives "  Hours: 7.50".
                                        Mins = tpASCIIFileMod.dtTrans.Rows(0).Item("RunningTotal")
                                        If Mins >= 0 Then
                                            LCD2 = "  Hours: " & Format(Mins / 60, "0.00")
                                        Else
                                            LCD2 = "  Hours: --:--  "
                                        End If
                                        LCD2 = LCD2.PadRight(16, " "c)

                                    ' While the employee is clocked in, hours are projected to
                                    ' now. The current time is snapped and rounded as a clock-out
                                    ' would be, the minutes since the IN's adjusted time are
                                    ' counted, and the running total of the row before the IN is
                                    ' added. In at 08:00 and now 12:30, with a previous total of
                                    ' 480, gives 270 + 480 = 750, shown as "Hours: 12.50".
                                    Case TPStatus.ClockIn
                                        Status = ">" & tpASCIIFileMod.rowProfile("NameDisplay")

                                        TransDate = CType(tpASCIIFileMod.dtTrans.Rows(0).Item("CalcAsTransDate"), DateTime)
                                        NetRemoteTime = GetNetRemoteTOD(tpComputerName)

                                        OT_Enable = CType(tpASCIIFileMod.rowProfile("OverTimeEnable"), Boolean)
                                        Shift_Idx = tpASCIIFileMod.rowProfile.Item("PtrShift")
                                        ' The shift row feeds the snap calculation below; Rows(0)
                                        ' requires the profile's shift to exist.
                                        tpASCIIFileMod.taShift.FillByIdx(dstpData.tblShift, Shift_Idx)
                                        tpASCIIFileMod.dtShift = dstpData.tblShift
                                        tpASCIIFileMod.rowShift = tpASCIIFileMod.dtShift.Rows(0)

                                        If tpASCIIFileMod.taProfile.GetSnapToEnable(Profile_Idx) Then
                                            NetRemoteTime = tpMod.TPResolveSnapTo2(CInt(TPStatus.ClockOut), NetRemoteTime, ErrorState, tpASCIIFileMod.rowShift)
                                        End If

                                        Company_Idx = tpASCIIFileMod.rowProfile.Item("PtrCompany")
                                        SnapType = tpASCIIFileMod.taCompany.GetRoundingType(Company_Idx)
                                        RoundingMin = tpASCIIFileMod.taCompany.GetRoundingMinutes(Company_Idx)

                                        NetRemoteTime = tpCommonMod.TPRound(NetRemoteTime, CType(CType(TPStatus.ClockOut, Integer), String), SnapType, RoundingMin)
                                        ' DateDiff by minute counts the minute boundaries crossed,
                                        ' so 08:00:50 to 08:01:10 counts as 1.
                                        CalcTime = DateDiff(DateInterval.Minute, TransDate, NetRemoteTime, Microsoft.VisualBasic.FirstDayOfWeek.Sunday _
                                                                         , Microsoft.VisualBasic.FirstWeekOfYear.Jan1)

                                        Mins = 0
                                        ' With only the IN row there is no earlier total, and the
                                        ' count starts at 0.
                                        If tpASCIIFileMod.dtTrans.Rows.Count > 1 Then
                                            Mins = tpASCIIFileMod.dtTrans.Rows(1).Item("RunningTotal")
                                            LCD2 = "                "
                                        End If

                                        Mins += CalcTime
                                        ' A negative result shows dashes rather than a negative
                                        ' figure.
                                        If Mins >= 0 Then
                                            LCD2 = "  Hours: " & Format(Mins / 60, "0.00")
                                        Else
                                            LCD2 = "  Hours: --:--  "
                                        End If
                                        LCD2 = LCD2.PadRight(16, " "c)
                                End Select
                            End If
                        Else
                            LCD2 = "                "
                        End If
                    End If
                    If tpStnOpt(0).Messaging Then
                    End If

                ' The new row takes the transaction table's columns but is not added to the table
                ' here. ProcessINKey or ProcessOUTKey adds and saves it when the IN or OUT key
                ' follows, and a wrong PIN clears it.
                tpASCIIFileMod.rowTrans = tpASCIIFileMod.dtTrans.NewRow
                'fill in all information that is known
                PreFillTrans()
                ' Marks the prepared row as coming from a badge; the keypad handler sets Keypad
                ' instead.
                tpASCIIFileMod.rowTrans.Item("TransType") = TPTransTypeValue.iButton

                tpStnOpt(0).StnName = "Test"
                StnInfo.Active_F = True

                ' A recognised employee gets CheckSum 3 and INVALID ENTRY gets 4; both are sent
                ' with Action 5 and TimeOut 1.
                CheckSum = 3
                ' With PIN on, tpHoldForPIN stores this reply in StnInfo and replaces it with the
                ' name alone. The stored lines are shown only after the PIN packet matches.
                If tpStnOpt(0).PIN Then tpHoldForPIN(StnInfo, Status, LCD2)
            Else
                Status = "    INVALID     "
                LCD2 = "     ENTRY!     "
                CheckSum = 4
            End If

        Else
            Status = "    INVALID     "
            LCD2 = "     ENTRY!     "
            CheckSum = 4
        End If
        ' Only the first line is padded here, because every path above already leaves LCD2 at 16
        ' characters.
        Status = Status.PadRight(16, " "c)
        Action = 5
        TimeOut = 1
        DataLength = 4
        TX_Pkt = Status & LCD2 & Chr(Action) & Chr(TimeOut) & Chr(CheckSum) & Chr(DataLength)
        USBDriver.tpSendPacket(2800, 0, TP_txDISP_CMD, CStr(TX_Pkt))

    End Function

    ''' <summary>
    ''' Answers a time request with 11 characters of date and time, followed by the option bits and
    ''' two CS bytes. The date part is always 6 characters and the time part 5, so the station
    ''' always receives a fixed-width line.
    ''' </summary>
    Public Sub ProcessTimePacket()
        'Process Time packet. Extract time and Add the Options
        Dim CS As Integer
        Dim NetTime As String
        Dim TX_Pkt
        Dim Options As Byte
        Dim CurrentTime
        Dim TimeDay As String

        Try
            CurrentTime = GetNetRemoteTOD(tpComputerName)
            ' A result of 1 January 1900 from GetNetRemoteTOD is taken as no network time. The
            ' station then gets "No Net---- " and Connected_F is left unchanged.
            If Format(CurrentTime, "yyyy-MM-dd") <> "1900-01-01" Then
                Options = 0

                ' Builds the same bit set ProcessIDPacket decodes: keypad 1, on/off-site 2, PIN 4,
                ' IN/OUT 8, messaging 16. Keypad and PIN alone give 5.
                If tpStnOpt(0).KeyPad Then Options = 1
                If tpStnOpt(0).OnSiteOffSite Then Options += 2
                If tpStnOpt(0).PIN Then Options += 4
                If tpStnOpt(0).InOut Then Options += 8
                If tpStnOpt(0).Messaging Then Options += 16

                TimeDay = Format(CurrentTime, "dd")
                Dim ThreeLetterMonth As String = tpGet3CharMonth(CurrentTime)
                ' Day 05 becomes " 5", so "Mar" & " " & " 5" gives "Mar  5"; two-digit days give
                ' "Mar 12".
                If Left(TimeDay, 1) = "0" Then TimeDay = " " & Right(TimeDay, 1)
                NetTime = ThreeLetterMonth & " " & TimeDay
                ' Cutting and padding keep the date part at exactly 6 characters, even for an
                ' unexpected month text.
                If NetTime.Length > 6 Then
                    NetTime = Left(NetTime, 6)
                End If
                NetTime = NetTime.PadRight(6)
                NetTime = NetTime.Substring(0, 6)
                If tpSysInfo.AmPm Then
                    ' In 12-hour mode, "hmmt" gives "905A" for 9:05 AM, which is padded to "
                    ' 905a". If the culture's AM/PM designator is empty, none of those letters
                    ' appear and the time is built from the 24-hour value instead: 1430 becomes
                    ' "230p", 1205 "1205p" and 905 "905a", each left-padded to 5.
                    TimeDay = Format(CurrentTime, "hmmt")
                    If TimeDay.Contains("m") Or TimeDay.Contains("A") Or TimeDay.Contains("P") Or _
                       TimeDay.Contains("a") Or TimeDay.Contains("p") Then
                        TimeDay = TimeDay.PadLeft(5)
                        TimeDay = TimeDay.Replace("P", "p")
                        TimeDay = TimeDay.Replace("A", "a")
                        NetTime = NetTime & TimeDay
                    Else
                        TimeDay = Format(CurrentTime, "Hmm")
                        If TimeDay >= 1200 Then
                            If TimeDay >= 1300 Then
                                TimeDay = (TimeDay - 1200) & "p"
                            Else
                                TimeDay = TimeDay & "p"
                            End If
                        Else
                            TimeDay = TimeDay & "a"
                        End If
                        TimeDay = TimeDay.PadLeft(5)
                        NetTime = NetTime & TimeDay
                    End If
                Else
                    ' In 24-hour mode, 905 becomes " 905" plus a trailing space, keeping the time
                    ' part at 5 characters.
                    TimeDay = Format(CurrentTime, "Hmm")
                    TimeDay = TimeDay.PadLeft(4)
                    NetTime = NetTime & (TimeDay & " ")
                End If
                ' The driver is marked connected only after a valid network time.
                USBDriver.Connected_F = True
            Else
                NetTime = "No Net---- "
            End If
            CS = 4

            ' Options and CS are appended as single characters, with CS 4 sent twice.
            NetTime = NetTime & Chr(Options) & Chr(CS) & Chr(CS)

            ' Setting tpStopTimeTx_F suppresses the answer entirely.
            If Not tpStopTimeTx_F Then TX_Pkt = USBDriver.tpSendPacket(2800, 0, TP_txTIME_CMD, CStr(NetTime))
        Catch ex As Exception
            MsgBox("ProcessTimePacket: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns a three-letter month name: French-Canadian or Mexican Spanish for those tpLanguage
    ''' values, English for any other. The date argument arrives as a string and is parsed back;
    ''' text that is not a date returns Nothing.
    ''' </summary>
    Public Function tpGet3CharMonth(ByVal DateStr As String) As String
        'if the date is not a date value, exit function
        Dim ThreeLetterMonthName As String
        Dim monthnamenumber As String
        If Not IsDate(DateStr) Then Exit Function
        Dim TheDate As Date = DateStr
        monthnamenumber = (TheDate.Month).ToString
        Select Case tpLanguage
            Case "fr-ca"
                Select Case monthnamenumber
                    Case 1
                        ThreeLetterMonthName = "Jan"
                    Case 2
                        ThreeLetterMonthName = "Fev"
                    Case 3
                        ThreeLetterMonthName = "Mar"
                    Case 4
                        ThreeLetterMonthName = "Avr"
                    Case 5
                        ThreeLetterMonthName = "Mai"
                    Case 6
                        ThreeLetterMonthName = "Jui"
                    Case 7
                        ThreeLetterMonthName = "Jll"
                    Case 8
                        ThreeLetterMonthName = "Aou"
                    Case 9
                        ThreeLetterMonthName = "Sep"
                    Case 10
                        ThreeLetterMonthName = "Oct"
                    Case 11
                        ThreeLetterMonthName = "Nov"
                    Case 12
                        ThreeLetterMonthName = "Dec"
                End Select
            Case "es-MX"
                Select Case monthnamenumber
                    Case 1
                        ThreeLetterMonthName = "Ene"
                    Case 2
                        ThreeLetterMonthName = "Feb"
                    Case 3
                        ThreeLetterMonthName = "Mar"
                    Case 4
                        ThreeLetterMonthName = "Abr"
                    Case 5
                        ThreeLetterMonthName = "May"
                    Case 6
                        ThreeLetterMonthName = "Jun"
                    Case 7
                        ThreeLetterMonthName = "Jul"
                    Case 8
                        ThreeLetterMonthName = "Ago"
                    Case 9
                        ThreeLetterMonthName = "Sep"
                    Case 10
                        ThreeLetterMonthName = "Oct"
                    Case 11
                        ThreeLetterMonthName = "Nov"
                    Case 12
                        ThreeLetterMonthName = "Dic"
                End Select
            Case Else
                Select Case monthnamenumber
                    Case 1
                        ThreeLetterMonthName = "Jan"
                    Case 2
                        ThreeLetterMonthName = "Feb"
                    Case 3
                        ThreeLetterMonthName = "Mar"
                    Case 4
                        ThreeLetterMonthName = "Apr"
                    Case 5
                        ThreeLetterMonthName = "May"
                    Case 6
                        ThreeLetterMonthName = "Jun"
                    Case 7
                        ThreeLetterMonthName = "Jul"
                    Case 8
                        ThreeLetterMonthName = "Aug"
                    Case 9
                        ThreeLetterMonthName = "Sep"
                    Case 10
                        ThreeLetterMonthName = "Oct"
                    Case 11
                        ThreeLetterMonthName = "Nov"
                    Case 12
                        ThreeLetterMonthName = "Dec"
                End Select
        End Select
        Return ThreeLetterMonthName
    End Function

    ''' <summary>
    ''' Handles a four-digit ID typed on the keypad; the digits select the profile by user ID. An
    ''' active profile with ID entry allowed gets the same display and prepared transaction row as a
    ''' badge, marked Keypad. A profile with ID entry off keeps its name on line one and shows
    ''' "Keycode Disabled"; unknown or inactive IDs get INVALID ENTRY.
    ''' </summary>
    Public Sub tpProcessKeypadIDPacket(ByRef StnInfo As Stn_Rec, ByVal NowTime As DateTime)
        Dim TX_Pkt
        Dim JJ As Integer
        Dim STR_Rcvd As Object
        Dim idx As Object
        Dim Action As Integer
        Dim TimeOut As Integer
        Dim DataLength As Object
        Dim Status As String
        Dim LCD2 As String = "                "
        Dim FirstDayOfYear As Date
        Dim CheckSum As Integer
        Dim ForcedInOut As Boolean
        Dim rowProfile As DataRow
        Dim NetRemoteTime As DateTime
        Dim ErrorState As Boolean = False
        Dim CalcTime As Double
        Dim TransIdx As Decimal
        Dim OT_Enable As Boolean
        Dim LastDayOfYear As DateTime
        Dim TransDate As DateTime
        Dim Mins As Integer

        Dim HrsStr As String

        Dim OnTime_Helper As Integer
        Dim OnTime_Value As Integer
        Dim OnTime_Amount As Integer
        Dim Shift_Idx As Object
        Dim dtProfile As DataTable
        Dim Profile_Idx As Decimal
        Dim Trans_Idx As Object
        Dim dtCompany As DataTable
        Dim Company_Idx As Decimal
        Dim RoundingMin As Integer
        Dim SnapType As Integer
        Dim NewTime As DateTime

        For JJ = 9 To 12
            STR_Rcvd = STR_Rcvd & Chr(USBDriver.Packet(JJ))
        Next
        ' The characters "0", "0", "4", "2" give 42. Non-digit characters make CInt throw, which
        ' ends the handler without a reply.
        idx = CInt(STR_Rcvd)
        tpASCIIFileMod.taProfile.FillByUserID(dstpData.tblProfile, idx)
        tpASCIIFileMod.dtProfile = dstpData.tblProfile

        If tpASCIIFileMod.dtProfile.Rows.Count > 0 Then
            tpASCIIFileMod.rowProfile = tpASCIIFileMod.dtProfile.Rows(0)
            Status = " " & tpASCIIFileMod.rowProfile("NameDisplay")
            If tpASCIIFileMod.rowProfile.Item("Active") Then
                If tpASCIIFileMod.rowProfile("IDEnable") = True Then
                    StnInfo.Trans_Type = "01"
                    Status = " " & tpASCIIFileMod.rowProfile("NameDisplay")


                        Profile_Idx = tpASCIIFileMod.rowProfile.Item("idxProfile")
                        tpASCIIFileMod.taTrans.FillByLastRecord(dstpData.tblTransactions, Profile_Idx)
                        tpASCIIFileMod.dtTrans = dstpData.tblTransactions


                        LCD2 = "                "
                        If tpASCIIFileMod.dtTrans.Rows.Count > 0 Then
                            If tpASCIIFileMod.dtTrans.Rows(0).Item("Status") = TPStatus.ClockIn Then
                                Status = ">" & tpASCIIFileMod.rowProfile("NameDisplay")
                            Else
                                Status = "" & tpASCIIFileMod.rowProfile("NameDisplay")
                            End If
                            TransDate = CType(tpASCIIFileMod.dtTrans.Rows(0).Item("CalcAsTransDate"), DateTime)
                            LCD2 = Format(TransDate, "MMM d   h:mmtt")
                            LCD2 = LCD2.PadLeft(16, " "c)
                        End If

                        ' Same hours logic as the badge handler, except that "now" is NowTime,
                        ' read once in ProcessUSBPacket, rather than a fresh network read.
                        If tpStnOpt(0).Hours Then
                            If tpASCIIFileMod.dtTrans.Rows.Count > 0 Then
                                If tpASCIIFileMod.rowProfile.Item("Exception") = True Then
                                    LCD2 = "  Hours: --:--  "
                                Else
                                    Select Case tpASCIIFileMod.dtTrans.Rows(0).Item("Status")
                                        Case TPStatus.ClockOut
                                            Status = " " & tpASCIIFileMod.rowProfile("NameDisplay")
                                            Mins = tpASCIIFileMod.dtTrans.Rows(0).Item("RunningTotal")
                                            If Mins >= 0 Then
                                                LCD2 = "  Hours: " & Format(Mins / 60, "0.00")
                                            Else
                                                LCD2 = "  Hours: --:--  "
                                            End If
                                            LCD2 = LCD2.PadRight(16, " "c)

                                        Case TPStatus.ClockIn
                                            Status = ">" & tpASCIIFileMod.rowProfile("NameDisplay")

                                            TransDate = CType(tpASCIIFileMod.dtTrans.Rows(0).Item("CalcAsTransDate"), DateTime)
                                            NetRemoteTime = NowTime

                                            OT_Enable = CType(tpASCIIFileMod.rowProfile("OverTimeEnable"), Boolean)
                                            Shift_Idx = tpASCIIFileMod.rowProfile.Item("PtrShift")
                                            tpASCIIFileMod.taShift.FillByIdx(dstpData.tblShift, Shift_Idx)
                                            tpASCIIFileMod.dtShift = dstpData.tblShift
                                            tpASCIIFileMod.rowShift = tpASCIIFileMod.dtShift.Rows(0)

                                            If tpASCIIFileMod.taProfile.GetSnapToEnable(Profile_Idx) Then
                                                NetRemoteTime = tpMod.TPResolveSnapTo2(CInt(TPStatus.ClockOut), NetRemoteTime, ErrorState, tpASCIIFileMod.rowShift)
                                            End If

                                            Company_Idx = tpASCIIFileMod.rowProfile.Item("PtrCompany")
                                            SnapType = tpASCIIFileMod.taCompany.GetRoundingType(Company_Idx)
                                            RoundingMin = tpASCIIFileMod.taCompany.GetRoundingMinutes(Company_Idx)

                                            NetRemoteTime = tpCommonMod.TPRound(NetRemoteTime, CType(CType(TPStatus.ClockOut, Integer), String), SnapType, RoundingMin)
                                            CalcTime = DateDiff(DateInterval.Minute, TransDate, NetRemoteTime, Microsoft.VisualBasic.FirstDayOfWeek.Sunday _
                                                                             , Microsoft.VisualBasic.FirstWeekOfYear.Jan1)

                                            Mins = 0
                                            If tpASCIIFileMod.dtTrans.Rows.Count > 1 Then
                                                Mins = tpASCIIFileMod.dtTrans.Rows(1).Item("RunningTotal")
                                                LCD2 = "                "
                                            End If
                                            Mins += CalcTime
                                            If Mins >= 0 Then
                                                LCD2 = "  Hours: " & Format(Mins / 60, "0.00")
                                            Else
                                                LCD2 = "  Hours: --:--  "
                                            End If
                                            LCD2 = LCD2.PadRight(16, " "c)
                                    End Select
                                End If
                            Else
                                LCD2 = "                "
                            End If
                        End If
                        If tpStnOpt(0).Messaging Then
                        End If

                        tpASCIIFileMod.rowTrans = tpASCIIFileMod.dtTrans.NewRow
                        'fill in all information that is known
                        PreFillTrans()
                        ' Marks the prepared row as a keypad entry.
                        tpASCIIFileMod.rowTrans.Item("TransType") = TPTransTypeValue.Keypad

                        StnInfo.Active_F = True
                        CheckSum = 3
                        ' PIN hold as in the badge handler; the Keycode Disabled and INVALID ENTRY
                        ' replies are sent straight away, without a PIN step.
                        If tpStnOpt(0).PIN Then tpHoldForPIN(StnInfo, Status, LCD2)
                Else
                    'Keycode Disabled
                    LCD2 = "Keycode Disabled"
                    ' Keycode Disabled uses CheckSum 4, like INVALID ENTRY, but keeps the name on
                    ' the first line.
                    CheckSum = 4
                End If
            Else
                Status = "    INVALID     "
                LCD2 = "     ENTRY!     "
                CheckSum = 4
            End If
        Else
            Status = "    INVALID     "
            LCD2 = "     ENTRY!     "
            CheckSum = 4
        End If

        Action = 5
        TimeOut = 1
        DataLength = 4
        Status = Status.PadRight(16, " "c)
        TX_Pkt = Status & LCD2 & Chr(Action) & Chr(TimeOut) & Chr(CheckSum) & Chr(DataLength)
        USBDriver.tpSendPacket(2800, 0, TP_txDISP_CMD, CStr(TX_Pkt))
    End Sub

    ''' <summary>
    ''' Completes a clock-in on the row prepared by the last ID or badge packet. tpInsertTrans is
    ''' called with "IN", the shift is loaded, CalcAsTransDate is snapped and rounded, the on-time
    ''' result is stored, and the row is added and saved. The station then sees "&gt;" and the name,
    ''' with the punch time or, with the hours option, the hours before this IN; tpCalcProfile runs
    ''' only after that reply.
    ''' </summary>
    Public Sub ProcessINKey(ByRef SR As Stn_Rec, ByVal NowTime As DateTime)
        Dim TX_Pkt
        Dim Status
        Dim LCD2
        Dim RT As Integer
        Dim TimeOut As Integer 'Chr(TimeOut)
        Dim CS As Integer 'Chr(CS)
        Dim DataLength As Object 'Chr(DataLength)
        Dim SnapLunchOUT As String
        Dim ProfileIDX As Double
        Dim Mins As Integer

        ' The refusal reply uses Action 4, with TimeOut and CS both 2.
        If Not tpClockINAllowed(NowTime) Then
            'no clock-in
            Status = "   Clock IN     "
            LCD2 = "   Refused!     "
            RT = 4
            TimeOut = 2
            CS = 2
            DataLength = 4
            TX_Pkt = Status & LCD2 & Chr(RT) & Chr(TimeOut) & Chr(CS) & Chr(DataLength)
            USBDriver.tpSendPacket(2800, 0, TP_txDISP_CMD, CStr(TX_Pkt))
            Exit Sub
        End If

        ' The profile index is read before tpInsertTrans runs and is used for tpCalcProfile at the
        ' end.
        ProfileIDX = tpASCIIFileMod.rowTrans.Item("ptrProfile")
        tpTransMod.tpInsertTrans("IN")

        ' Rows(0) below requires the row's PtrShift to name an existing shift.
        Dim Shift_Idx = tpASCIIFileMod.rowTrans.Item("PtrShift")
        tpASCIIFileMod.taShift.FillByIdx(dstpData.tblShift, Shift_Idx)
        tpASCIIFileMod.dtShift = dstpData.tblShift
        tpASCIIFileMod.rowShift = tpASCIIFileMod.dtShift.Rows(0)


        Dim Profile_Idx
        Profile_Idx = tpASCIIFileMod.rowTrans.Item("PtrProfile")


        ' Snapped starts False and is passed to the snap routine with the raw TransDate. When
        ' snapping is off, CalcAsTransDate keeps whatever value the row already holds before
        ' rounding.
        tpASCIIFileMod.rowTrans.Item("Snapped") = False
        If tpASCIIFileMod.taProfile.GetSnapToEnable(Profile_Idx) Then
            tpASCIIFileMod.rowTrans.Item("CalcAsTransDate") = tpMod.TPResolveSnapTo2(CInt(tpASCIIFileMod.rowTrans.Item("Status")), tpASCIIFileMod.rowTrans.Item("TransDate"), tpASCIIFileMod.rowTrans.Item("Snapped"), tpASCIIFileMod.rowShift)
        End If


        Dim Company_Idx As Double
        Dim SnapType As Integer
        Dim RoundingMin As Integer

        Company_Idx = tpASCIIFileMod.rowTrans.Item("PtrCompany")
        SnapType = tpASCIIFileMod.taCompany.GetRoundingType(Company_Idx)
        RoundingMin = tpASCIIFileMod.taCompany.GetRoundingMinutes(Company_Idx)
        ' Rounding uses the company's rounding type and minutes and the row's status as text, and
        ' is always applied after the optional snap.
        tpASCIIFileMod.rowTrans.Item("CalcAsTransDate") = tpCommonMod.TPRound(tpASCIIFileMod.rowTrans.Item("CalcAsTransDate"), CType(tpASCIIFileMod.rowTrans.Item("Status"), String), SnapType, RoundingMin)


        ' On-time status and amount are worked out from the raw TransDate, not from the snapped or
        ' rounded time.
        tpOntime_Values = tpMod.TPResolveOnTime2(CInt(tpASCIIFileMod.rowTrans.Item("Status")), tpASCIIFileMod.rowTrans.Item("TransDate"), tpASCIIFileMod.rowShift)


        tpASCIIFileMod.rowTrans.Item("OnTimeStatus") = tpOntime_Values.OnTime_Value
        tpASCIIFileMod.rowTrans.Item("OnTimeAmount") = tpOntime_Values.OnTime_Amount

        ' Adding the row and calling Update writes the punch to the database; this is where the
        ' clock-in is stored.
        tpASCIIFileMod.dtTrans.Rows.Add(tpASCIIFileMod.rowTrans)
        tpASCIIFileMod.taTrans.Update(dstpData.tblTransactions)

        Status = ">" & tpASCIIFileMod.rowProfile("NameDisplay")
        ' 5 March at 9:05 AM gives "Mar 5  9:05 AM", 14 characters padded to 16.
        LCD2 = Format(NowTime, "MMM d  h:mm tt")
        LCD2 = LCD2.PadLeft(16, " "c)

        ' The table is read again, so Rows(0) is the IN just saved. The hours shown are the
        ' running total of the row before it, so 480 minutes gives "Hours: 8.00", or 0 when this
        ' is the first punch.
        If tpStnOpt(0).Hours Then
            Profile_Idx = tpASCIIFileMod.rowProfile.Item("idxProfile")
            tpASCIIFileMod.taTrans.FillByLastRecord(dstpData.tblTransactions, Profile_Idx)
            tpASCIIFileMod.dtTrans = dstpData.tblTransactions


            If tpASCIIFileMod.dtTrans.Rows.Count > 0 Then
                If tpASCIIFileMod.rowProfile.Item("Exception") = True Then
                    LCD2 = "  Hours: --:--  "
                Else

                    Select Case tpASCIIFileMod.dtTrans.Rows(0).Item("Status")
                        Case TPStatus.ClockIn
                            Mins = 0
                            If tpASCIIFileMod.dtTrans.Rows.Count > 1 Then
                                Mins = tpASCIIFileMod.dtTrans.Rows(1).Item("RunningTotal")
                            End If

                            If Mins >= 0 Then
                                LCD2 = "  Hours: " & Format(Mins / 60, "0.00")
                            Else
                                LCD2 = "  Hours: --:--  "
                            End If
                            LCD2 = LCD2.PadRight(16, " "c)
                        Case TPStatus.ClockOut
                            Mins = tpASCIIFileMod.dtTrans.Rows(0).Item("RunningTotal")
                            If Mins >= 0 Then
                                LCD2 = "  Hours: " & Format(Mins / 60, "0.00")
                            Else
                                LCD2 = "  Hours: --:--  "
                            End If
                            LCD2 = LCD2.PadRight(16, " "c)
                        Case Else
                    End Select
                End If
            End If
        End If

        ' A successful IN replies with RT 2, TimeOut 2 and CS 2.
        RT = 2    'INTime
        TimeOut = 2
        CS = 2
        DataLength = 4
        Status = Status.PadRight(16, " "c)
        TX_Pkt = Status & LCD2 & Chr(RT) & Chr(TimeOut) & Chr(CS) & Chr(DataLength)
        USBDriver.tpSendPacket(2800, 0, TP_txDISP_CMD, CStr(TX_Pkt))

        'Run Calc Profile.
        tpMod.tpCalcProfile(ProfileIDX)

    End Sub

    ''' <summary>
    ''' Completes a clock-out in the same steps as ProcessINKey, with tpInsertTrans called with
    ''' "OUT". The first line is rebuilt as a space and the name, and tpCalcProfile runs after the
    ''' reply.
    ''' </summary>
    Public Sub ProcessOUTKey(ByRef SR As Stn_Rec, ByVal NowTime As DateTime)
        Dim TX_Pkt
        Dim Status
        Dim LCD2
        Dim TimeOut
        Dim RT
        Dim CS
        Dim DataLength

        Dim SnapLunchOUT As String
        Dim ProfileIDX As Double
        Dim rowProfile As DataRow
        Dim NetRemoteTime As DateTime
        Dim Mins As Integer

        ' Refusal gives the same reply bytes as the IN refusal.
        If Not tpClockOUTAllowed(SR, NowTime) Then
            'no clock-out
            Status = "   Clock OUT    "
            LCD2 = "   Refused!     "
            RT = 4
            TimeOut = 2
            CS = 2
            DataLength = 4
            TX_Pkt = Status & LCD2 & Chr(RT) & Chr(TimeOut) & Chr(CS) & Chr(DataLength)
            USBDriver.tpSendPacket(2800, 0, TP_txDISP_CMD, CStr(TX_Pkt))
            Exit Sub
        End If
        tpTransMod.tpInsertTrans("OUT")

        Dim Shift_Idx = tpASCIIFileMod.rowTrans.Item("PtrShift")
        tpASCIIFileMod.taShift.FillByIdx(dstpData.tblShift, Shift_Idx)
        tpASCIIFileMod.dtShift = dstpData.tblShift
        tpASCIIFileMod.rowShift = tpASCIIFileMod.dtShift.Rows(0)


        Dim Profile_Idx
        Profile_Idx = tpASCIIFileMod.rowTrans.Item("PtrProfile")


        tpASCIIFileMod.rowTrans.Item("Snapped") = False
        If tpASCIIFileMod.taProfile.GetSnapToEnable(Profile_Idx) Then
            tpASCIIFileMod.rowTrans.Item("CalcAsTransDate") = tpMod.TPResolveSnapTo2(CInt(tpASCIIFileMod.rowTrans.Item("Status")), tpASCIIFileMod.rowTrans.Item("TransDate"), tpASCIIFileMod.rowTrans.Item("Snapped"), tpASCIIFileMod.rowShift)
        End If



        Dim Company_Idx As Double
        Dim SnapType As Integer
        Dim RoundingMin As Integer

        Company_Idx = tpASCIIFileMod.rowTrans.Item("PtrCompany")
        SnapType = tpASCIIFileMod.taCompany.GetRoundingType(Company_Idx)
        RoundingMin = tpASCIIFileMod.taCompany.GetRoundingMinutes(Company_Idx)
        tpASCIIFileMod.rowTrans.Item("CalcAsTransDate") = tpCommonMod.TPRound(tpASCIIFileMod.rowTrans.Item("CalcAsTransDate"), CType(tpASCIIFileMod.rowTrans.Item("Status"), String), SnapType, RoundingMin)


        tpOntime_Values = tpMod.TPResolveOnTime2(CInt(tpASCIIFileMod.rowTrans.Item("Status")), tpASCIIFileMod.rowTrans.Item("TransDate"), tpASCIIFileMod.rowShift)


        tpASCIIFileMod.rowTrans.Item("OnTimeStatus") = tpOntime_Values.OnTime_Value
        tpASCIIFileMod.rowTrans.Item("OnTimeAmount") = tpOntime_Values.OnTime_Amount

        tpASCIIFileMod.dtTrans.Rows.Add(tpASCIIFileMod.rowTrans)
        tpASCIIFileMod.taTrans.Update(dstpData.tblTransactions)

        Status = " " & tpASCIIFileMod.rowProfile("NameDisplay")
        LCD2 = Format(NowTime, "MMM d  h:mm tt")
        LCD2 = LCD2.PadLeft(16, " "c)

        If tpStnOpt(0).Hours Then
            ' Any error in the hours lookup is swallowed, leaving the punch time on the second
            ' line.
            Try
                Profile_Idx = tpASCIIFileMod.rowProfile.Item("idxProfile")
                tpASCIIFileMod.taTrans.FillByLastRecord(dstpData.tblTransactions, Profile_Idx)
                tpASCIIFileMod.dtTrans = dstpData.tblTransactions


                If tpASCIIFileMod.dtTrans.Rows.Count > 0 Then
                    If tpASCIIFileMod.rowProfile.Item("Exception") = True Then
                        LCD2 = "  Hours: --:--  "
                    Else
                        Select Case tpASCIIFileMod.dtTrans.Rows(0).Item("Status")
                            Case TPStatus.ClockIn
                                Mins = 0
                                ' The earlier total is used only when exactly two rows came back,
                                ' whereas ProcessINKey accepts any count above one.
                                If tpASCIIFileMod.dtTrans.Rows.Count = 2 Then
                                    Mins = tpASCIIFileMod.dtTrans.Rows(1).Item("RunningTotal")
                                End If

                                If Mins >= 0 Then
                                    LCD2 = "  Hours: " & Format(Mins / 60, "0.00")
                                Else
                                    LCD2 = "  Hours: --:--  "
                                End If
                                LCD2 = LCD2.PadRight(16, " "c)

                            Case TPStatus.ClockOut 'User is Clocking out. Calc the time wworked, then calc the time from current time to the time from the shift.
                                ' After a clock-out the newest row is this OUT. When the row
                                ' before it is a clock-in, the shift's minutes run from that IN to
                                ' now, snapped and rounded with the clock-out type. They are added
                                ' to the third row's running total only when exactly three rows
                                ' came back. Example: in at 13:00, now 17:00, earlier total 240
                                ' gives 480, shown as "Hours: 8.00". Any other row shape shows
                                ' dashes.
                                If tpASCIIFileMod.dtTrans.Rows.Count > 1 Then
                                    'If Mins Worked accumluated, calc to to from curreenttime to trans date

                                    If tpASCIIFileMod.dtTrans.Rows(1).Item("Status") = TPStatus.ClockIn Then
                                        ' The IN's stored adjusted time is the start of the
                                        ' interval being counted.
                                        Dim LastTransDate As DateTime = tpASCIIFileMod.dtTrans.Rows(1).Item("CalcAsTransDate")
                                        NetRemoteTime = NowTime
                                        Dim CalcTime As Integer
                                        Dim snap As Boolean

                                        Shift_Idx = tpASCIIFileMod.rowProfile.Item("PtrShift")
                                        tpASCIIFileMod.taShift.FillByIdx(dstpData.tblShift, Shift_Idx)
                                        tpASCIIFileMod.dtShift = dstpData.tblShift
                                        tpASCIIFileMod.rowShift = tpASCIIFileMod.dtShift.Rows(0)

                                        If tpASCIIFileMod.taProfile.GetSnapToEnable(Profile_Idx) Then
                                            NetRemoteTime = tpMod.TPResolveSnapTo2(CInt(TPStatus.ClockOut), NetRemoteTime, snap, tpASCIIFileMod.rowShift)
                                        End If
                                        Company_Idx = tpASCIIFileMod.rowProfile.Item("PtrCompany")
                                        SnapType = tpASCIIFileMod.taCompany.GetRoundingType(Company_Idx)
                                        RoundingMin = tpASCIIFileMod.taCompany.GetRoundingMinutes(Company_Idx)
                                        NetRemoteTime = tpCommonMod.TPRound(NetRemoteTime, CType(CType(TPStatus.ClockOut, Integer), String), SnapType, RoundingMin)
                                        CalcTime = DateDiff(DateInterval.Minute, LastTransDate, NetRemoteTime, Microsoft.VisualBasic.FirstDayOfWeek.Sunday _
                                                             , Microsoft.VisualBasic.FirstWeekOfYear.Jan1)
                                        Mins = 0

                                        If tpASCIIFileMod.dtTrans.Rows.Count = 3 Then
                                            Mins = tpASCIIFileMod.dtTrans.Rows(2).Item("RunningTotal")
                                        End If
                                        Mins += CalcTime

                                        If Mins >= 0 Then
                                            LCD2 = "  Hours: " & Format(Mins / 60, "0.00")
                                        Else
                                            LCD2 = "  Hours: --:--  "
                                        End If
                                    Else
                                        LCD2 = "  Hours: --:--  "
                                    End If
                                Else
                                    LCD2 = "  Hours: --:--  "
                                End If
                                LCD2 = LCD2.PadRight(16, " "c)

                            Case Else
                        End Select
                    End If
                End If


            Catch
            End Try
        End If

        ' The first line is rebuilt here, so the clock-out reply never carries the ">" marker.
        Status = " " & tpASCIIFileMod.rowProfile("NameDisplay")
        RT = 2 'OUT Time
        TimeOut = 2
        CS = 2
        DataLength = 4
        Status = Status.PadRight(16, " "c)
        TX_Pkt = Status & LCD2 & Chr(RT) & Chr(TimeOut) & Chr(CS) & Chr(DataLength)
        USBDriver.tpSendPacket(2800, 0, TP_txDISP_CMD, CStr(TX_Pkt))

        ' Profile_Idx is the row's PtrProfile, or idxProfile when the hours option reloaded it.
        tpMod.tpCalcProfile(Profile_Idx)
    End Sub

    ''' <summary>
    ''' Marks the station's employee as on site with "&gt;" and location "00", writes the record
    ''' back to Employee.INT at record number RN, and shows the status, name and stored second line.
    ''' </summary>
    Public Sub ProcessOnSiteKey(ByRef SR As Stn_Rec, ByVal NowTime As DateTime)
        Dim TX_Pkt
        Dim Status As String
        Dim LCD2 As String
        Dim RT As Integer
        Dim TimeOut As Integer
        Dim CS
        Dim DataLength

        SR.EmpRec.Status = ">"
        SR.EmpRec.Location = "00"
        tpPutEmpRec(tpDataPath.Root & "\Employee.INT", SR.RN, SR.EmpRec)

        Status = SR.EmpRec.Status & SR.EmpRec.Name
        Status = Status.PadRight(16)
        LCD2 = SR.EmpRec.LCD2
        LCD2 = LCD2.PadRight(16)
        RT = 2     'onSite
        TimeOut = 2
        DataLength = 4
        TX_Pkt = Status & LCD2 & Chr(RT) & Chr(TimeOut) & Chr(CS) & Chr(DataLength)
        USBDriver.tpSendPacket(2800, 0, TP_txDISP_CMD, CStr(TX_Pkt))
    End Sub

    ''' <summary>
    ''' Same as ProcessOnSiteKey, but the status marker is a space.
    ''' </summary>
    Public Sub ProcessOffSiteKey(ByRef SR As Stn_Rec, ByVal NowTime As DateTime)
        Dim TX_Pkt
        Dim Status As String
        Dim LCD2 As String
        Dim RT As Integer
        Dim TimeOut As Integer
        Dim CS
        Dim DataLength

        SR.EmpRec.Status = " "
        SR.EmpRec.Location = "00"
        tpPutEmpRec(tpDataPath.Root & "\Employee.INT", SR.RN, SR.EmpRec)
        Status = SR.EmpRec.Status & SR.EmpRec.Name
        Status = Status.PadRight(16)
        LCD2 = SR.EmpRec.LCD2
        LCD2 = LCD2.PadRight(16)
        RT = 2     'offSite
        TimeOut = 2
        DataLength = 4
        TX_Pkt = Status & LCD2 & Chr(RT) & Chr(TimeOut) & Chr(CS) & Chr(DataLength)
        USBDriver.tpSendPacket(2800, 0, TP_txDISP_CMD, CStr(TX_Pkt))
    End Sub

    ''' <summary>
    ''' Reads ForcedInOut from the current profile row, so rowProfile must already be set by an ID
    ''' or badge packet; both branches return True.
    ''' </summary>
    Public Function tpClockINAllowed(ByVal NowTime As DateTime) As Boolean
        Dim ForcedInOut As Boolean
        Dim NetRemoteTime As DateTime
        Dim ErrorState As Boolean = False
        Dim CalcTime As Double
        Dim TransIdx As Decimal
        Dim OT_Enable As Boolean
        Dim LastDayOfYear As DateTime

        ForcedInOut = CType(tpASCIIFileMod.rowProfile.Item("ForcedInOut"), Boolean)

        If ForcedInOut Then
            tpClockINAllowed = True
        Else
            tpClockINAllowed = True
        End If
    End Function

    ''' <summary>
    ''' Returns True whether or not the employee record is marked Forced.
    ''' </summary>
    Public Function tpClockOUTAllowed(ByVal SR As Stn_Rec, ByVal NowTime As DateTime) As Boolean
        If SR.EmpRec.Forced Then
            tpClockOUTAllowed = True
        Else
            tpClockOUTAllowed = True
        End If
    End Function

    ''' <summary>
    ''' Returns the current time as "HHmm", or a shift time in its place when snapping applies. The
    ''' shift arrays are indexed by shift times 7 plus a Monday-first day, so shift "2" on a
    ''' Wednesday gives 2 * 7 + 2 = 16. Each enabled window that contains now overwrites the result,
    ''' so a later matching window wins; any error returns the unsnapped time.
    ''' </summary>
    Public Function tpGetAccumulatedRealTime(ByVal NowTime As DateTime, ByVal ERec As tpEmployee_Rec) As String
        'Calculate real-time accumulated hours. 
        Dim CurShift As Object = Asc(ERec.Shift) - 48
        ' Weekday with Sunday first runs 1-7; subtracting 2 gives Monday 0 through Saturday 5 and
        ' Sunday -1, which becomes 6.
        Dim CurDOW As Object = Weekday(NowTime, Microsoft.VisualBasic.FirstDayOfWeek.Sunday) - 2
        If CurDOW < 0 Then CurDOW += 7
        Dim ShiftTime As Object = Format(NowTime, "HH:mm")
        tpGetAccumulatedRealTime = Format(NowTime, "HHmm")
        Dim DateTime As Object

        Try
            'OK check to see if we go to or past the in/out time for this employee
            If CBool(ShiftDayEnable(CurShift * 7 + CurDOW) And ERec.Snap_To) Then
                ' Status ">" selects the IN and lunch-IN windows; any other status selects the OUT
                ' windows.
                If ERec.Status = ">" Then
                    If tpSnapTo.InBefore Then
                        ' Before-window: now must be earlier than the shift time, but by no more
                        ' than the set minutes. ShiftIN 08:00 with 10 minutes and now 07:55 gives
                        ' 5 > 0 and 5 >= 0, so "0800" is returned; at 07:45 the second test fails.
                        DateTime = DateAdd("n", -Val(tpSnapTo.InBeforeTime), ShiftIN(CurShift * 7 + CurDOW))
                        If DateDiff("n", ShiftTime, ShiftIN(CurShift * 7 + CurDOW)) > 0 And DateDiff("n", DateTime, ShiftTime) >= 0 Then
                            tpGetAccumulatedRealTime = tpTimeFormat(ShiftIN(CurShift * 7 + CurDOW), "HHmm")
                        End If
                    End If
                    If tpSnapTo.LunchInBefore Then
                        DateTime = DateAdd("n", -Val(tpSnapTo.LunchInBeforeTime), ShiftLunchIN(CurShift * 7 + CurDOW))
                        If DateDiff("n", ShiftTime, ShiftLunchIN(CurShift * 7 + CurDOW)) > 0 And DateDiff("n", DateTime, ShiftTime) >= 0 Then
                            tpGetAccumulatedRealTime = tpTimeFormat(ShiftLunchIN(CurShift * 7 + CurDOW), "HHmm")
                        End If
                    End If
                    If tpSnapTo.InAfter Then
                        ' After-window: now must be later than the shift time by at most the set
                        ' minutes. ShiftIN 08:00 with 5 minutes and now 08:03 snaps to "0800".
                        DateTime = DateAdd("n", Val(tpSnapTo.InAfterTime), ShiftIN(CurShift * 7 + CurDOW))
                        If DateDiff("n", ShiftIN(CurShift * 7 + CurDOW), ShiftTime) > 0 And DateDiff("n", ShiftTime, DateTime) >= 0 Then
                            tpGetAccumulatedRealTime = tpTimeFormat(ShiftIN(CurShift * 7 + CurDOW), "HHmm")
                        End If
                    End If
                    If tpSnapTo.LunchInAfter Then
                        DateTime = DateAdd("n", Val(tpSnapTo.LunchInAfterTime), ShiftLunchIN(CurShift * 7 + CurDOW))
                        If DateDiff("n", ShiftLunchIN(CurShift * 7 + CurDOW), ShiftTime) > 0 And DateDiff("n", ShiftTime, DateTime) >= 0 Then
                            tpGetAccumulatedRealTime = tpTimeFormat(ShiftLunchIN(CurShift * 7 + CurDOW), "HHmm")
                        End If
                    End If
                End If
                If ERec.Status <> ">" Then
                    If tpSnapTo.OutBefore Then
                        DateTime = DateAdd("n", -Val(tpSnapTo.OutBeforeTime), ShiftOUT(CurShift * 7 + CurDOW))
                        If DateDiff("n", ShiftTime, ShiftOUT(CurShift * 7 + CurDOW)) > 0 And DateDiff("n", DateTime, ShiftTime) >= 0 Then
                            tpGetAccumulatedRealTime = tpTimeFormat(ShiftOUT(CurShift * 7 + CurDOW), "HHmm")
                        End If
                    End If
                    If tpSnapTo.LunchOutBefore Then
                        DateTime = DateAdd("n", -Val(tpSnapTo.LunchOutBeforeTime), ShiftLunchOUT(CurShift * 7 + CurDOW))
                        If DateDiff("n", ShiftTime, ShiftLunchOUT(CurShift * 7 + CurDOW)) > 0 And DateDiff("n", DateTime, ShiftTime) >= 0 Then
                            tpGetAccumulatedRealTime = tpTimeFormat(ShiftLunchOUT(CurShift * 7 + CurDOW), "HHmm")
                        End If
                    End If
                    If tpSnapTo.OutAfter Then
                        DateTime = DateAdd("n", Val(tpSnapTo.OutAfterTime), ShiftOUT(CurShift * 7 + CurDOW))
                        If DateDiff("n", ShiftOUT(CurShift * 7 + CurDOW), ShiftTime) > 0 And DateDiff("n", ShiftTime, DateTime) >= 0 Then
                            tpGetAccumulatedRealTime = tpTimeFormat(ShiftOUT(CurShift * 7 + CurDOW), "HHmm")
                        End If
                    End If
                    If tpSnapTo.LunchOutAfter Then
                        DateTime = DateAdd("n", Val(tpSnapTo.LunchOutAfterTime), ShiftLunchOUT(CurShift * 7 + CurDOW))
                        If DateDiff("n", ShiftLunchOUT(CurShift * 7 + CurDOW), ShiftTime) > 0 And DateDiff("n", ShiftTime, DateTime) >= 0 Then
                            tpGetAccumulatedRealTime = tpTimeFormat(ShiftLunchOUT(CurShift * 7 + CurDOW), "HHmm")
                        End If
                    End If
                End If
            End If
        Catch
        End Try

    End Function

    ''' <summary>
    ''' Formats the time as four-digit 24-hour time, so 13:05 gives "1305"; the format argument is
    ''' not read.
    ''' </summary>
    Public Function tpTimeFormat(ByVal T As DateTime, ByVal F As String) As String
        tpTimeFormat = Format(T, "HHmm")
    End Function

    ''' <summary>
    ''' Returns the auto-lunch length in minutes for the employee's shift. The shift file is read
    ''' first; then the first enabled day, counting from Monday, supplies ShiftLunchIN and
    ''' ShiftLunchOUT, and their difference is returned. Lunch times of 12:00 and 12:30 give 30.
    ''' AutoLunch off, or no enabled day, returns 0.
    ''' </summary>
    Public Function GetAutoLunchTime(ByVal ERec As tpEmployee_Rec) As Integer
        Dim x As Object
        Dim CurShift As Object

        'Get Current Shift
        tpReadShifts(tpDataPath.Root & "\Shift.int")
        CurShift = Asc(ERec.Shift) - 48
        x = 0
        GetAutoLunchTime = 0
        If ERec.AutoLunch Then
            Dim I = 0
            While (I < 7 AndAlso Not CBool(ShiftDayEnable(CurShift * 7 + I)))
                I += 1
            End While
            If I < 7 Then x = DateDiff("n", ShiftLunchIN(CurShift * 7 + I), ShiftLunchOUT(CurShift * 7 + I))
            GetAutoLunchTime = x
        End If
    End Function

    ''' <summary>
    ''' Writes two 32-character messages in the chosen language to the station's EEPROM, one under
    ''' "2 " and one under "R ", and reads each back to check it. The read-back depends on received
    ''' packets filling EEPROM_Data during the one-second waits, with DoEvents letting pending
    ''' messages run. Returns True only when both read-backs match; no answer or a mismatch returns
    ''' False at once, and after a failed first check the second message is not written.
    ''' </summary>
    Public Function tpSetStationLanguage(ByVal L As String) As Boolean
        Dim Data As String
        Dim E
        Dim TX_Pkt
        Dim RtnArr() As String
        Dim ML As Integer
        Dim II As Object
        Dim RetStr As String

        ' Language names other than the three listed get the English text.
        Select Case L
            Case "English"
                Data = "Please Try Again"
                Data = Data & "                "
            Case "French-Canadian"
                Data = " Essayez encore "
                Data = Data & "                "
            Case "Spanish"
                Data = "   Por favor    "
                Data = Data & "Prueba otra ves "
            Case Else
                Data = "Please Try Again"
                Data = Data & "                "
        End Select

        System.Windows.Forms.Application.DoEvents()
        Data = Data.PadRight(32)
        TX_Pkt = "2 " & Data
        USBDriver.tpSendPacket(2800, 0, TP_txEEWRITE_CMD, CStr(TX_Pkt))
        D2XX_Unit_NET.Sleep(1000)                     'Give some time
        System.Windows.Forms.Application.DoEvents()
        USBDriver.EEPROM_Data = ""          'Read the EEPROM
        TX_Pkt = "2 "
        USBDriver.tpSendPacket(2800, 0, TP_txEEREAD_CMD, CStr(TX_Pkt))
        System.Windows.Forms.Application.DoEvents()
        D2XX_Unit_NET.Sleep(1000)                           'Give some time to get the data back in a packet
        System.Windows.Forms.Application.DoEvents()
        If USBDriver.EEPROM_Data <> "" Then            'Did we get some data?
            ' The reply arrives as comma-separated byte values, and Chr turns each back into a
            ' character, so "80,108" becomes "Pl". The rebuilt string must equal all 32 characters
            ' written.
            RtnArr = USBDriver.EEPROM_Data.Split(",")
            RetStr = ""
            For II = 0 To RtnArr.Length - 1
                RetStr = RetStr & Chr(RtnArr(II))
            Next
            If RetStr <> Data Then
                tpSetStationLanguage = False
                Exit Function
            Else
                tpSetStationLanguage = True          'There appears to be a Station here
                System.Windows.Forms.Application.DoEvents()
                D2XX_Unit_NET.Sleep(1000)                       'Pause for a sec
            End If
        Else
            tpSetStationLanguage = False
            Exit Function
        End If


        Select Case L

            Case "English"
                Data = "No Communication"
                Data = Data & "                "
            Case "French-Canadian"
                Data = "Pas de Connexion"
                Data = Data & "                "
            Case "Spanish"
                Data = "  No Tenemos    "
                Data = Data & "  Comunicacion  "

            Case Else
                Data = "No Communication"
                Data = Data & "                "

        End Select

        System.Windows.Forms.Application.DoEvents()
        Data = Data.PadRight(32)
        TX_Pkt = "R " & Data
        USBDriver.tpSendPacket(2800, 0, TP_txEEWRITE_CMD, CStr(TX_Pkt))
        D2XX_Unit_NET.Sleep(1000)                     'Give some time
        System.Windows.Forms.Application.DoEvents()
        USBDriver.EEPROM_Data = ""          'Read the EEPROM
        TX_Pkt = "R "
        USBDriver.tpSendPacket(2800, 0, TP_txEEREAD_CMD, CStr(TX_Pkt))
        System.Windows.Forms.Application.DoEvents()
        D2XX_Unit_NET.Sleep(1000)                           'Give some time to get the data back in a packet
        System.Windows.Forms.Application.DoEvents()
        If USBDriver.EEPROM_Data <> "" Then            'Did we get some data?
            RtnArr = USBDriver.EEPROM_Data.Split(",")
            RetStr = ""
            For II = 0 To RtnArr.Length - 1
                RetStr = RetStr & Chr(RtnArr(II))
            Next
            If RetStr <> Data Then
                tpSetStationLanguage = False
                Exit Function
            Else
                tpSetStationLanguage = True          'There appears to be a Station here
            End If
        Else
            tpSetStationLanguage = False
            Exit Function
        End If


    End Function

    ''' <summary>
    ''' Reads the Debug value under the current user's hardware manager registry key; only the exact
    ''' string "True" gives True. The key is closed in Finally even though both branches return. A
    ''' missing key returns Nothing, which as a Boolean is False.
    ''' </summary>
    Public Function tpGetHardwareDebugValue() As Boolean

        Dim Key As Microsoft.Win32.RegistryKey
        Dim SubKey As String = tpCommonMod.tpRegPath & "Hardware Manager\"
        Key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(SubKey, False)
        If Not Key Is Nothing Then
            Try
                'Read the Registry Key
                If CStr(Key.GetValue("Debug", "")) = "True" Then
                    Return True
                Else
                    Return False
                End If
            Finally
                Key.Close()
            End Try
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' tpGetHardwareDebugValue builds its key from tpCommonMod.tpRegPath rather than from this
    ''' constant.
    ''' </summary>
    Public Const TP_RegPath As String = "Software\ZalvaRex Corporation\Time and Attendance"
    Public tpResetPipeCount As Integer

    ''' <summary>
    ''' Cuts the text at its first null character, trims spaces from both ends, then removes CR and
    ''' LF. "ABC" &amp; Chr(0) &amp; "xyz" gives "ABC". " A " &amp; vbCrLf gives "A ", because the
    ''' trim runs before the line break is removed.
    ''' </summary>
    Public Function TPTrimNull(ByVal inStr As String) As String
        'strips the nulls and vbcrlf from incoming GPO values
        If inStr.IndexOf(Chr(0)) >= 0 Then inStr = inStr.Substring(0, inStr.IndexOf(Chr(0)))
        inStr = Trim(inStr)
        inStr = inStr.Replace(vbCrLf, "")
        inStr = inStr.Replace(vbCr, "")
        inStr = inStr.Replace(vbLf, "")
        TPTrimNull = inStr
    End Function

End Module
