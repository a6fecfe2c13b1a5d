Option Strict Off
Option Explicit On
''' <summary>
''' Declares the TMEX calls in IBFS32.DLL and builds device reads and writes on them. Every helper
''' here passes state_buffer(0) to the DLL, so all calls in a session share one state buffer.
''' </summary>
Module iBTMEXMod
#Region "iButton Constants"
    ''' <summary>
    ''' Success is 1, so zero never means success. Compare results with Success rather than testing
    ''' for zero.
    ''' </summary>
    Public Enum iBSessionErr
        Success = 1
        InValidDevice = 2
        NoDS9490 = 3
        NoiBDevice = 4
        NoiBDevices = 5
        SetupFailed = 6
    End Enum

    ''' <summary>
    ''' Functions in this module take their own SHandle parameter, which hides this field. Inside
    ''' them the parameter is the handle that is used.
    ''' </summary>
    Public SHandle As Integer 'Session Handle
    Public aCRC16Table() As Integer 'The 16-bit CRC lookup table
    ''' <summary>
    ''' Nine elements, index 0 to 8. iBOpenSession and iBOpenSessionAll fill it through TMRom and
    ''' leave the found device's ROM here. ROM(0) is the byte they test.
    ''' </summary>
    Public ROM(8) As Short 'ROM ID, 8 bytes for ROM CODE, 1 byte for error code
    ''' <summary>
    ''' Passed by its first element to every DLL call in this module, so this one buffer carries the
    ''' session state from call to call.
    ''' </summary>
    Public state_buffer(15360) As Byte 'size calculated by family type. SS_Buffer_Size in constant file
    ''' <summary>
    ''' Several functions take a ReadBuf parameter that hides this buffer. Those functions read and
    ''' write the caller's array, not this one.
    ''' </summary>
    Public ReadBuf(35000) As Byte 'Declare a 35K byte buffer, size will be determined by adapter.
#End Region

#Region "iButton Functions"
    'See doc for detail description
    Public Function iBOpenSession(ByVal iBDevice As String, ByRef iBHandle As Integer, ByRef ROMid() As Short) As Integer
        Dim BoolResult As Integer
        Dim qDevice, PortType, PortNum As Short
        Dim BResult As Boolean
        Dim FC As Integer
        ' Opens a session on the adapter and walks the 1-Wire search until it finds a device of
        ' the requested type, returning an iBSessionErr value. On Success the session stays open
        ' and ROM holds the found device's ROM. Every failure after the session has started ends
        ' the session before returning.
        PortNum = 1
        PortType = 6
        ' Any name not listed returns InValidDevice before the adapter is touched. "Any" leaves
        ' qDevice at 0 and accepts the first device whose ROM(0) is not 129.
        Select Case iBDevice
            Case "DS1977"
                qDevice = &H37S
            Case "DS1982"
                qDevice = &H9S
            Case "DS1996"
                qDevice = &HCS
            Case "DS1990"
                qDevice = &H1S
            Case "DS1904"
                qDevice = &H24S
            Case "DS1994"
                qDevice = &H4S
            Case "Any"
            Case Else
                iBOpenSession = iBSessionErr.InValidDevice
                Exit Function
        End Select

        Try
            iBHandle = TMExtendedStartSession(PortNum, PortType, CStr(2))
        Catch ex As Exception
        End Try

        BResult = False

        ' A handle of zero or below means no session was opened, so nothing needs ending on that
        ' path.
        If iBHandle > 0 Then
            'Process the devices on this port
            If Not BResult Then
                ' Setup must succeed before the search starts. Any result other than exactly 1
                ' ends the session and returns SetupFailed.
                BoolResult = TMSetup(iBHandle)
                If BoolResult <> 1 Then
                    TMEndSession(iBHandle)
                    iBOpenSession = iBSessionErr.SetupFailed
                    Exit Function
                Else
                    BResult = True
                End If
            End If

            'get the first device on this port
            FC = TMFirst(iBHandle, state_buffer(0))
            ' If TMFirst returns anything but 1, the bus is treated as having no devices at all,
            ' and NoiBDevices is returned.
            If FC = 1 Then
                If iBDevice = "Any" Then
                    ROM(0) = 0

                    BoolResult = TMRom(iBHandle, state_buffer(0), ROM(0))
                    'Found a device, but check to make sure it is an iButton
                    While ROM(0) = 129
                        'No iButton here, Try to get the next device
                        FC = TMNext(iBHandle, state_buffer(0))
                        If FC <> 1 Then 'End of iButtons on this port
                            TMEndSession(iBHandle)
                            iBOpenSession = iBSessionErr.NoiBDevice
                            Exit Function
                        End If
                        ROM(0) = 0
                        BoolResult = TMRom(iBHandle, state_buffer(0), ROM(0))
                    End While
                Else
                    ROM(0) = 0

                    ' The search position is kept in state_buffer, so each pass of the loop moves
                    ' on to the next device. The loop stops at the first device whose ROM(0)
                    ' equals qDevice.
                    BoolResult = TMRom(iBHandle, state_buffer(0), ROM(0))
                    'Found a device, but check to make sure it is an the device you are looking for
                    While ROM(0) <> qDevice
                        'Try to get the next device
                        FC = TMNext(iBHandle, state_buffer(0))
                        ' Running out of devices before a match returns NoiBDevice. This is kept
                        ' apart from NoiBDevices, which means the first search step found nothing.
                        If FC <> 1 Then 'End of iButtons on this port
                            TMEndSession(iBHandle)
                            iBOpenSession = iBSessionErr.NoiBDevice
                            Exit Function
                        End If
                        ROM(0) = 0
                        BoolResult = TMRom(iBHandle, state_buffer(0), ROM(0))
                    End While
                End If
            Else
                TMEndSession(iBHandle)
                iBOpenSession = iBSessionErr.NoiBDevices
                Exit Function
            End If
        Else
            iBOpenSession = iBSessionErr.NoDS9490
            Exit Function
        End If
        ' Reached only with a matching device found. The session is left open, and the caller ends
        ' it with TMEndSession.
        iBOpenSession = iBSessionErr.Success
    End Function

    ''' <summary>
    ''' Works like iBOpenSession with "Any": it returns on the first device whose ROM(0) is not 129,
    ''' and leaves ROM holding that device. On Success the session stays open through iBHandle.
    ''' </summary>
    Public Function iBOpenSessionAll(ByRef iBHandle As Integer, ByRef ROMid() As Short) As Integer
        Dim TmpBool As Boolean
        Dim PortType, PortNum As Short
        Dim BResult As Boolean
        Dim FC As Integer
        PortNum = 1
        PortType = 6

        iBHandle = TMExtendedStartSession(PortNum, PortType, CStr(2))
        'Process the devices on this port
        BResult = False
        If iBHandle > 0 Then
            If Not BResult Then
                ' The Integer result becomes a Boolean here, so any non-zero value passes.
                ' iBOpenSession instead requires exactly 1.
                TmpBool = TMSetup(iBHandle)
                If Not TmpBool Then
                    TMEndSession(iBHandle)
                    iBOpenSessionAll = iBSessionErr.SetupFailed
                    Exit Function
                Else
                    BResult = True
                End If
            End If
            'get the first device on this port
            FC = TMFirst(iBHandle, state_buffer(0))
            ' An entry whose ROM(0) is 129 moves the search on. Any other entry returns Success at
            ' once, with the session open.
            Do While FC = 1
                ROM(0) = 0
                TmpBool = TMRom(iBHandle, state_buffer(0), ROM(0)) 'get the ROM id.
                'if it's not an iButton then get the next one
                If ROM(0) = 129 Then
                    FC = TMNext(iBHandle, state_buffer(0))
                Else
                    iBOpenSessionAll = iBSessionErr.Success : Exit Function
                End If
            Loop
            ' Reached when the search ends without an accepted device. The session is not ended
            ' here, and the caller still holds the handle in iBHandle.
            iBOpenSessionAll = iBSessionErr.NoiBDevices : Exit Function
        Else : iBOpenSessionAll = iBSessionErr.NoDS9490 : Exit Function
        End If
    End Function

    'Takes the path to buffer, Page Number to read, Read Buffer
    'to store data effects: None
    'returns error code from access.
    Public Function ReadDS1996Page(ByVal SHandle As Integer, ByRef ReadBuf() As Byte, ByVal PN As Short) As Integer
        ' Sends the read command &HF0, a two-byte address and fill bytes in one 35-byte stream:
        ' three header bytes and 32 page bytes. The caller's ReadBuf needs at least 37 elements
        ' because the fill loop writes up to index 36.
        Dim OP As Integer
        Dim Addr As Integer
        Dim ReadCount As Integer

        ReadBuf(0) = &HF0S

        'Calculate, store page number.
        Addr = PN * 32
        ' The page address is PN * 32, sent low byte first. Example: PN 300 gives 9600 = &H2580,
        ' sent as &H80 then &H25.
        ReadBuf(1) = Addr And &HFFS
        ReadBuf(2) = (Addr And &HFF00) \ &H100

        'Don't care bytes.
        For ReadCount = 3 To 3 + 33
            ReadBuf(ReadCount) = &HFFS
        Next ReadCount

        'Do the access, then read the block.
        OP = TMAccess(SHandle, state_buffer(0))
        ReadDS1996Page = TMBlockStream(SHandle, ReadBuf(0), 35)
    End Function

    'Takes the Session Handle, Data buffer to be written to memory,  Page Number, CRC Flag.
    'if CRC Flag is 1 then the function will automatically compute the CRC16 on the transfer message and Append it
    'to the message.  if the CRC Flag is zero then the function assumes that the CRC is already part of the message.
    'This is for flexibility, To provide a mechanism for the user to compute the CRC
    'effects:none
    'function returns 1 (doneRes) if no error, 0 if error
    Public Function WriteDS1994Page(ByVal SHandle As Long, ByVal Data As String, ByVal PN As Integer, ByVal CRCEnable As Boolean) As Integer
        ' Data is hex text, two characters per byte. Exactly 32 bytes are taken after the CRC is
        ' appended, so with the CRC on, Data should carry 30 bytes (60 characters) to leave room
        ' for the 4 CRC characters. Characters past the end read as 0 through Val("&H"), and
        ' anything after the 64th character is ignored. Returns the copy stream result, or 0 when
        ' the scratch pad write does not move 35 bytes.
        Dim CRCVal As String
        Dim CopyRes, WriteRes As Integer
        Dim WriteBuf(36) As Byte
        Dim ReadBuf(60) As Byte
        Dim i, doneRes As Integer
        If CRCEnable = True Then
            ' The page number is the CRC seed, so the same data gives a different CRC on each
            ' page.
            CRCVal = CRC16(Data, PN)
        Else
            CRCVal = ""
        End If

        'Concatenate the CRC and data
        Data = Data & CRCVal
        For i = 0 To 31
            ' Byte i comes from characters 2i+1 and 2i+2. Example: Data starting "0A1B" puts &H0A
            ' in WriteBuf(3) and &H1B in WriteBuf(4). Indices 0 to 2 are left for the command and
            ' address that WriteDS1994ScratchPad fills.
            WriteBuf(i + 3) = Val("&H" & Mid(Data, ((i * 2) + 1), 2))
        Next i

        'Write Page
        WriteRes = WriteDS1994ScratchPad(SHandle, PN, WriteBuf, 35)

        '8.3.2. Writing a Page
        doneRes = 0
        ' 35 is the three header bytes plus 32 data bytes. Any other count skips the read-back and
        ' copy, and the function returns 0.
        If WriteRes = 35 Then
            'ReadOut header, to see if CRC is calculated and returned is ok.
            WriteRes = ReadScratchPad(SHandle, ReadBuf, 38)
            ' The three bytes that follow the &HAA command in the read-back are passed on
            ' unchanged. CopyDS1994ScratchPad puts &H55 in front of them and streams all four.
            ' This ReadBuf is the local 61-element array, which is large enough for the 43 bytes
            ' that ReadScratchPad streams for 38.
            WriteBuf(1) = ReadBuf(1)
            WriteBuf(2) = ReadBuf(2)
            WriteBuf(3) = ReadBuf(3)
            CopyRes = CopyDS1994ScratchPad(SHandle, WriteBuf)
            doneRes = CopyRes 'Copy Successful
        End If
        WriteDS1994Page = doneRes
    End Function

    'Takes the path to buffer, Page Number to read, Read Buffer to store data effects: None
    'returns error code from access.
    'Reads the real time clock.
    Public Function ReadDS1904Data(ByVal SHandle As Integer, ByRef ReadBuf() As Byte, ByVal PW() As Byte, ByVal PNFrom As Short, ByVal PNTo As Short) As Integer
        ' Sends command byte 102 (&H66), then five &HFF bytes, one TMTouchByte round trip each.
        ' ReadBuf(0) gets what came back during the command byte, and ReadBuf(1) to ReadBuf(5) get
        ' the five register bytes. ReadBuf must hold at least 6 elements.
        Dim MyCommand(11) As Byte
        Dim OP As Integer

        OP = TMAccess(SHandle, state_buffer(0))
        ' When TMAccess does not return 1, a message box is shown and the session is ended here.
        ' The caller's handle is then no longer open, and ReadBuf is left unchanged.
        If OP <> 1 Then
            MsgBox("Error excuting TMAccess!", vbExclamation)
            TMEndSession(SHandle)
            Exit Function
        End If
        'Read Time Register information
        MyCommand(0) = 102S
        ReadBuf(0) = TMTouchByte(SHandle, MyCommand(0))
        MyCommand(0) = 255S
        ReadBuf(1) = TMTouchByte(SHandle, MyCommand(0))
        MyCommand(0) = 255S
        ReadBuf(2) = TMTouchByte(SHandle, MyCommand(0))
        MyCommand(0) = 255S
        ReadBuf(3) = TMTouchByte(SHandle, MyCommand(0))
        MyCommand(0) = 255S
        ReadBuf(4) = TMTouchByte(SHandle, MyCommand(0))
        MyCommand(0) = 255S
        ReadBuf(5) = TMTouchByte(SHandle, MyCommand(0))
    End Function

    'Takes the path to buffer, Data Buffer to be written to memory,  date to be written Time Register
    'effects:none
    Public Function WriteDS1994Data(ByVal SHandle As Integer, ByRef ReadBuf() As Byte, ByVal T As Date) As Integer
    End Function

    'Takes the path to buffer, Data Buffer to be written to memory,  date to be written Time Register
    'effects:none
    'Writes the real time clock.
    Public Function WriteDS1904Data(ByVal SHandle As Integer, ByRef ReadBuf() As Byte, ByVal T As Date) As Integer
        ' Writes the clock as the number of whole seconds from t0 to T. It sends &H99, then &HC,
        ' then the four count bytes least significant first. ReadBuf(0) to ReadBuf(5) receive what
        ' came back for each byte, so ReadBuf needs at least 6 elements. A failed TMAccess is
        ' handled as in ReadDS1904Data.
        Dim MyCommand(11) As Byte
        Dim OP As Integer

        OP = TMAccess(SHandle, state_buffer(0))
        If OP <> 1 Then
            MsgBox("Error excuting TMAccess!", vbExclamation)
            TMEndSession(SHandle)
            Exit Function
        End If
        Dim s As String
        Dim elapsedsec As Integer
        Dim t0 As Date
        ' The epoch is built from its year, month and day, so the current culture plays no part.
        t0 = New Date(1970, 1, 1)
        ' No time-zone conversion is applied; T and t0 are compared as given. DateDiff returns a
        ' Long, and a count beyond the Integer range fails on this assignment.
        elapsedsec = DateDiff(DateInterval.Second, t0, T)
        ' The Substring calls below need exactly eight hex digits. A positive count below
        ' &H10000000 (268435456) gives fewer digits and makes Substring(6, 2) throw. Example:
        ' 1577836800 gives "5E0BE100", which is sent as &H00, &HE1, &H0B, &H5E.
        s = Hex(elapsedsec)
        'Set Time Register information
        MyCommand(0) = &H99S
        ReadBuf(0) = TMTouchByte(SHandle, MyCommand(0))
        MyCommand(0) = &HCS
        ReadBuf(1) = TMTouchByte(SHandle, MyCommand(0))
        ' Characters 6 and 7 of the hex text hold the low byte, so the count goes out least
        ' significant byte first.
        MyCommand(0) = HexVal(s.Substring(6, 2))
        ReadBuf(2) = TMTouchByte(SHandle, MyCommand(0))
        MyCommand(0) = HexVal(s.Substring(4, 2))
        ReadBuf(3) = TMTouchByte(SHandle, MyCommand(0))
        MyCommand(0) = HexVal(s.Substring(2, 2))
        ReadBuf(4) = TMTouchByte(SHandle, MyCommand(0))
        MyCommand(0) = HexVal(s.Substring(0, 2))
        ReadBuf(5) = TMTouchByte(SHandle, MyCommand(0))
    End Function

    'Takes the path to buffer, Page Number to read, Read Buffer
    'to store data effects: None
    'returns error code from access.
    'data(0 to 1023). each page has 64 bytes
    Public Function ReadDS1977Page(ByVal SHandle As Integer, ByRef ReadBuf() As Byte, ByVal PW() As Byte, ByVal PNFrom As Short, ByVal PNTo As Short) As Integer
        ' Reads pages PNFrom to PNTo, 64 bytes each, into ReadBuf at offset pn * 64. A page
        ' therefore lands at the same place whatever PNFrom is. ReadBuf must hold at least PNTo *
        ' 64 + 65 elements, and PW at least 8. The result is the stream result of the last page
        ' only, and 0 when PNFrom is greater than PNTo.
        Dim MyCommand(11) As Byte
        Dim OP As Integer
        Dim pn As Short
        Dim i As Integer

        OP = TMAccess(SHandle, state_buffer(0))
        If OP <> 1 Then
            MsgBox("Error excuting TMAccess!", vbExclamation)
            TMEndSession(SHandle)
            Exit Function
        End If

        'Put password on the wire
        MyCommand(3) = PW(0)
        MyCommand(4) = PW(1)
        MyCommand(5) = PW(2)
        MyCommand(6) = PW(3)
        MyCommand(7) = PW(4)
        MyCommand(8) = PW(5)
        MyCommand(9) = PW(6)
        MyCommand(10) = PW(7)

        For pn = PNFrom To PNTo
            'Read memory
            MyCommand(0) = &H69S 'Read Memory
            ' Example: pn 10 gives address 640 = &H280, sent as &H80 then &H02. The variable i is
            ' reused below as the fill index.
            i = pn * 64
            MyCommand(1) = i And &HFFS
            MyCommand(2) = (i And &HFF00) \ &H100

            'Irrelevant data
            OP = TMAccess(SHandle, state_buffer(0))
            OP = TMBlockStream(SHandle, MyCommand(0), 11 + 0)
            'FF is irrelavent data that must be send guring read data phase
            For i = 0 + pn * 64 To pn * 64 + 64
                ReadBuf(i) = CByte(&HFFS)
            Next i

            'Read data stream
            ReadDS1977Page = TMBlockStream(SHandle, ReadBuf(pn * 64), 64 + 0)
        Next pn
    End Function

    ''' <summary>
    ''' Copies Data(OffSet) onward into WriteBuf(3) onward and writes the scratch pad for page PN.
    ''' It then copies the scratch pad to memory with the password, in that order, because the copy
    ''' moves whatever the scratch pad holds. Data must hold at least OffSet + 65 elements, and PW
    ''' at least 8.
    ''' </summary>
    Public Function WriteDS1977Page(ByVal SHandle As Long, ByVal PN As Short, ByVal PW() As Byte, ByVal Data() As Byte, ByVal OffSet As Integer) As Integer
        Dim CopyRes As Integer
        Dim WriteBuf(68) As Byte
        Dim i As Integer

        For i = 0 To 64
            WriteBuf(i + 3) = Data(OffSet + i)
        Next i

        CopyRes = WriteDS1977ScratchPad(SHandle, PN, WriteBuf, 64)
        CopyRes = CopyDS1977ScratchPad(SHandle, PW, PN)
    End Function

    'Takes the path to buffer, page number in which to read in the scratch pad, the buffer to store read information,
    'number of bytes to read
    'effects:none
    'returns error code from access.
    Public Function ReadScratchPad(ByVal SHandle As Integer, ByRef ReadBuf() As Byte, ByVal NumBytes As Integer) As Integer
        ' Sends &HAA followed by NumBytes + 4 bytes of &HFF, which is NumBytes + 5 bytes in all.
        ' The fill loop reaches index NumBytes + 5, so ReadBuf needs NumBytes + 6 elements.
        ' Example: NumBytes 38 streams 43 bytes and fills up to index 43. Returns the
        ' TMBlockStream result.
        Dim OP As Integer

        ReadBuf(0) = &HAAS

        For i As Integer = 1 To 1 + NumBytes + 4
            ReadBuf(i) = &HFFS
        Next i

        OP = TMAccess(SHandle, state_buffer(0))
        ReadScratchPad = TMBlockStream(SHandle, ReadBuf(0), NumBytes + 4 + 1)
    End Function

    'Takes the Session Handle and the data buffer to be written into scratch pad
    'return result of block Stream
    'effects:write scratch pad
    Public Function CopyDS1994ScratchPad(ByVal SHandle As Integer, ByVal WriteBuf() As Byte) As Integer
        ' WriteBuf is passed ByVal, but it is an array, so setting WriteBuf(0) here also changes
        ' the caller's array. WriteBuf(1) to WriteBuf(3) must already hold the three bytes read
        ' back from the scratch pad. Four bytes are streamed.
        Dim OP, CopyRes As Integer

        '8.3.2. Writing a Page
        WriteBuf(0) = &H55S
        OP = TMAccess(SHandle, state_buffer(0))
        CopyRes = TMBlockStream(SHandle, WriteBuf(0), 3 + 0 + 1)
        CopyDS1994ScratchPad = CopyRes 'Copy Successful
    End Function

    'Takes the path to buffer, the Session Handle, a password buffer, the page number to copy
    'effects:none
    'function returns result from TMBlockStream
    'use to copy data from scratch pad to memory in DS1977
    Public Function CopyDS1977ScratchPad(ByVal SHandle As Integer, ByVal PW() As Byte, ByVal PN As Short) As Integer
        ' Builds a 12-byte frame: &H99, the page address PN * 64 low byte first, the fixed byte
        ' 63, then PW(0) to PW(7). PW must hold at least 8 elements. Example: PN 2 gives address
        ' 128, sent as &H80 then &H00.
        Dim OP, CopyRes As Integer
        Dim ReadBuf(11) As Byte
        Dim i As Integer

        'Set up to copy
        OP = TMAccess(SHandle, state_buffer(0))
        ReadBuf(0) = &H99S 'Write To Memory
        i = PN * 64
        ReadBuf(1) = i And &HFFS
        ReadBuf(2) = (i And &HFF00) \ &H100
        'Password
        ReadBuf(3) = 63
        'Put password on wires
        ReadBuf(4) = PW(0)
        ReadBuf(5) = PW(1)
        ReadBuf(6) = PW(2)
        ReadBuf(7) = PW(3)
        ReadBuf(8) = PW(4)
        ReadBuf(9) = PW(5)
        ReadBuf(10) = PW(6)
        ReadBuf(11) = PW(7)
        'End Password
        CopyRes = TMBlockStream(SHandle, ReadBuf(0), 12 + 0)
        CopyDS1977ScratchPad = CopyRes
    End Function

    'Takes the Session Handle, page number to be written, password buffer, the Data Buffer, Offset
    'and number of bytes to be written
    'effects:write scratch pad
    Public Function WriteDS1977ScratchPad(ByVal SHandle As Integer, ByVal PageNumber As Integer, ByVal WriteBuf() As Byte, ByVal NumBytes As Integer) As Integer
        ' Always streams 67 bytes, whatever NumBytes is: three header bytes and 64 data bytes.
        ' WriteBuf must hold at least 67 elements, with the data starting at index 3. Indices 0 to
        ' 2 are set here, and the change shows in the caller's array.
        Dim OP, WriteRes As Integer
        Dim i As Integer
        WriteBuf(0) = &HFS
        ' The page address is PageNumber * 64, sent low byte first. Example: page 3 gives 192,
        ' sent as &HC0 then &H00.
        i = PageNumber * 64
        WriteBuf(1) = i And &HFFS
        WriteBuf(2) = (i And &HFF00) \ &H100
        OP = TMAccess(SHandle, state_buffer(0))
        WriteRes = TMBlockStream(SHandle, WriteBuf(0), 3 + 64 + 0)
        WriteDS1977ScratchPad = WriteRes
    End Function

    'Takes the Session Handle, The Page number, the data buffer and number of bytes to be written into scratch pad
    'return result of block Stream
    'effects:write scratch pad
    Public Function WriteDS1994ScratchPad(ByVal SHandle As Integer, ByVal PageNumber As Integer, ByVal WriteBuf() As Byte, ByVal NumBytes As Integer) As Integer
        ' Streams NumBytes bytes starting at WriteBuf(0), so NumBytes counts the three header
        ' bytes too; 35 covers a full 32-byte page. Indices 0 to 2 are set here, and the change
        ' shows in the caller's array.
        Dim OP, WriteRes As Integer
        Dim i As Integer

        '8.3.1. Writing The Scratch Pad
        WriteBuf(0) = &HFS
        ' The page address is PageNumber * 32, sent low byte first. Example: page 2 gives 64, sent
        ' as &H40 then &H00.
        i = PageNumber * 32

        WriteBuf(1) = i And &HFFS
        WriteBuf(2) = (i And &HFF00) \ &H100
        OP = TMAccess(SHandle, state_buffer(0))
        WriteRes = TMBlockStream(SHandle, WriteBuf(0), NumBytes)
        WriteDS1994ScratchPad = WriteRes 'Copy Successful
    End Function

    'The following function will compute a 16-bit CRC for use with the 1-Wire devices
    'It accepts a string in the form of hex characters (0-9,A-F). After entering the hex
    'characters, the unit is expected to shift in the 16-bit CRC, LSB first, most
    'significant bit first.

    'Takes the string to be converted by the routine and the seed value on start up.
    'Effects:None
    'Returns the CRC key value corresponding to the type.
    Public Function CRC16(ByVal sMessage As String, ByVal Seed As Object) As String
        ' sMessage is hex text, two characters per byte. An odd trailing digit is read as a byte
        ' of its own: "ABC" gives &HAB, then &HC. CRC16Setup must run first; otherwise aCRC16Table
        ' is Nothing and the lookup throws.
        Dim ThisCRC, CRCRes As Integer
        Dim ThisValue As Byte
        Dim TempCRC As String
        Dim i As Integer

        ' Only the low 16 bits of Seed matter. The first step uses only the low byte for the
        ' index, and uiShiftRightBy8 drops everything above bit 15.
        ThisCRC = Seed

        ' The table index is the low CRC byte XORed with one data byte, so it is always 0 to 255.
        ' An empty sMessage skips the loop, and the result comes from the seed alone.
        For i = 1 To Len(sMessage) Step 2

            '-----------------------------------------------------------------------------
            'Store current byte of data here
            ThisValue = CByte(Val("&H" & Mid(sMessage, i, 2)))

            'First, EOR the value with the LSB of the current 'ThisCRC' value
            CRCRes = (ThisCRC And &HFFS) Xor ThisValue

            'Now, shift the 'ThisCRC' value right by 8 bits
            ThisCRC = uiShiftRightBy8(ThisCRC)

            'Now XOR this with the 16-bit value accessed in the CRC16Table
            'using the EORVal as a pointer
            ThisCRC = ThisCRC Xor aCRC16Table(CRCRes)

            '------------------------------------------------------------------------------
            'Repeat the above statements until all bytes of data have been shifted in.
        Next i

        TempCRC = Hex((Not ThisCRC) And &HFFFF)

        Select Case Len(TempCRC)
            Case 1
                TempCRC = "000" & TempCRC
            Case 2
                TempCRC = "00" & TempCRC
            Case 3
                TempCRC = "0" & TempCRC
        End Select

        're-arrange the string to appropriate order
        CRC16 = Mid(TempCRC, 3, 2) + Mid(TempCRC, 1, 2)
    End Function

    ''' <summary>
    ''' Shifts a 16-bit value right by 8 with zero fill. The integer division brings down bits 8 to
    ''' 14, and bit 15 is moved to bit 7 separately. Bits above 15 are dropped, so the result is
    ''' always 0 to 255. Example: &amp;HC0C1 gives &amp;HC0.
    ''' </summary>
    Public Function uiShiftRightBy8(ByVal x As Integer) As Integer
        Dim myret As Integer
        myret = ((x And &H7FFFS) \ 256)

        If (x And &H8000) Then
            myret = (myret Or &H80S)
        End If

        uiShiftRightBy8 = myret
    End Function

    ''' <summary>
    ''' Must run before CRC16. Each call replaces aCRC16Table with a new array, and the result is
    ''' always True.
    ''' </summary>
    Public Function CRC16Setup() As Boolean
        CRC16Setup = True
        Dim NewArary(319) As Integer
        NewArary(0) = &H0
        NewArary(1) = &HC0C1
        NewArary(2) = &HC181
        NewArary(3) = &H140
        NewArary(4) = &HC301
        NewArary(5) = &H3C0
        NewArary(6) = &H280
        NewArary(7) = &HC241
        NewArary(8) = &HC601
        NewArary(9) = &H6C0
        NewArary(10) = &H780
        NewArary(11) = &HC741
        NewArary(12) = &H500
        NewArary(13) = &HC5C1
        NewArary(14) = &HC481
        NewArary(15) = &H440
        NewArary(16) = &HCC01
        NewArary(17) = &HCC0
        NewArary(18) = &HD80
        NewArary(19) = &HCD41
        NewArary(20) = &HF00
        NewArary(21) = &HCFC1
        NewArary(22) = &HCE81
        NewArary(23) = &HE40
        NewArary(24) = &HA00
        NewArary(25) = &HCAC1
        NewArary(26) = &HCB81
        NewArary(27) = &HB40
        NewArary(28) = &HC901
        NewArary(29) = &H9C0
        NewArary(30) = &H880
        NewArary(31) = &HC841
        NewArary(32) = &HD801
        NewArary(33) = &H18C0
        NewArary(34) = &H1980
        NewArary(35) = &HD941
        NewArary(36) = &H1B00
        NewArary(37) = &HDBC1
        NewArary(38) = &HDA81
        NewArary(39) = &H1A40
        NewArary(40) = &H1E00
        NewArary(41) = &HDEC1
        NewArary(42) = &HDF81
        NewArary(43) = &H1F40
        NewArary(44) = &HDD01
        NewArary(45) = &H1DC0
        NewArary(46) = &H1C80
        NewArary(47) = &HDC41
        NewArary(48) = &H1400
        NewArary(49) = &HD4C1
        NewArary(50) = &HD581
        NewArary(51) = &H1540
        NewArary(52) = &HD701
        NewArary(53) = &H17C0
        NewArary(54) = &H1680
        NewArary(55) = &HD641
        NewArary(56) = &HD201
        NewArary(57) = &H12C0
        NewArary(58) = &H1380
        NewArary(59) = &HD341
        NewArary(60) = &H1100
        NewArary(61) = &HD1C1
        NewArary(62) = &HD081
        NewArary(63) = &H1040
        NewArary(64) = &H0
        NewArary(65) = &HC0C1
        NewArary(66) = &HC181
        NewArary(67) = &H140
        NewArary(68) = &HC301
        NewArary(69) = &H3C0
        NewArary(70) = &H280
        NewArary(71) = &HC241
        NewArary(72) = &HC601
        NewArary(73) = &H6C0
        NewArary(74) = &H780
        NewArary(75) = &HC741
        NewArary(76) = &H500
        NewArary(77) = &HC5C1
        NewArary(78) = &HC481
        NewArary(79) = &H440
        NewArary(80) = &HCC01
        NewArary(81) = &HCC0
        NewArary(82) = &HD80
        NewArary(83) = &HCD41
        NewArary(84) = &HF00
        NewArary(85) = &HCFC1
        NewArary(86) = &HCE81
        NewArary(87) = &HE40
        NewArary(88) = &HA00
        NewArary(89) = &HCAC1
        NewArary(90) = &HCB81
        NewArary(91) = &HB40
        NewArary(92) = &HC901
        NewArary(93) = &H9C0
        NewArary(94) = &H880
        NewArary(95) = &HC841
        NewArary(96) = &HD801
        NewArary(97) = &H18C0
        NewArary(98) = &H1980
        NewArary(99) = &HD941
        NewArary(100) = &H1B00
        NewArary(101) = &HDBC1
        NewArary(102) = &HDA81
        NewArary(103) = &H1A40
        NewArary(104) = &H1E00
        NewArary(105) = &HDEC1
        NewArary(106) = &HDF81
        NewArary(107) = &H1F40
        NewArary(108) = &HDD01
        NewArary(109) = &H1DC0
        NewArary(110) = &H1C80
        NewArary(111) = &HDC41
        NewArary(112) = &H1400
        NewArary(113) = &HD4C1
        NewArary(114) = &HD581
        NewArary(115) = &H1540
        NewArary(116) = &HD701
        NewArary(117) = &H17C0
        NewArary(118) = &H1680
        NewArary(119) = &HD641
        NewArary(120) = &HD201
        NewArary(121) = &H12C0
        NewArary(122) = &H1380
        NewArary(123) = &HD341
        NewArary(124) = &H1100
        NewArary(125) = &HD1C1
        NewArary(126) = &HD081
        NewArary(127) = &H1040
        NewArary(128) = &HF001
        NewArary(129) = &H30C0
        NewArary(130) = &H3180
        NewArary(131) = &HF141
        NewArary(132) = &H3300
        NewArary(133) = &HF3C1
        NewArary(134) = &HF281
        NewArary(135) = &H3240
        NewArary(136) = &H3600
        NewArary(137) = &HF6C1
        NewArary(138) = &HF781
        NewArary(139) = &H3740
        NewArary(140) = &HF501
        NewArary(141) = &H35C0
        NewArary(142) = &H3480
        NewArary(143) = &HF441
        NewArary(144) = &H3C00
        NewArary(145) = &HFCC1
        NewArary(146) = &HFD81
        NewArary(147) = &H3D40
        NewArary(148) = &HFF01
        NewArary(149) = &H3FC0
        NewArary(150) = &H3E80
        NewArary(151) = &HFE41
        NewArary(152) = &HFA01
        NewArary(153) = &H3AC0
        NewArary(154) = &H3B80
        NewArary(155) = &HFB41
        NewArary(156) = &H3900
        NewArary(157) = &HF9C1
        NewArary(158) = &HF881
        NewArary(159) = &H3840
        NewArary(160) = &H2800
        NewArary(161) = &HE8C1
        NewArary(162) = &HE981
        NewArary(163) = &H2940
        NewArary(164) = &HEB01
        NewArary(165) = &H2BC0
        NewArary(166) = &H2A80
        NewArary(167) = &HEA41
        NewArary(168) = &HEE01
        NewArary(169) = &H2EC0
        NewArary(170) = &H2F80
        NewArary(171) = &HEF41
        NewArary(172) = &H2D00
        NewArary(173) = &HEDC1
        NewArary(174) = &HEC81
        NewArary(175) = &H2C40
        NewArary(176) = &HE401
        NewArary(177) = &H24C0
        NewArary(178) = &H2580
        NewArary(179) = &HE541
        NewArary(180) = &H2700
        NewArary(181) = &HE7C1
        NewArary(182) = &HE681
        NewArary(183) = &H2640
        NewArary(184) = &H2200
        NewArary(185) = &HE2C1
        NewArary(186) = &HE381
        NewArary(187) = &H2340
        NewArary(188) = &HE101
        NewArary(189) = &H21C0
        NewArary(190) = &H2080
        NewArary(191) = &HE041
        NewArary(192) = &HA001
        NewArary(193) = &H60C0
        NewArary(194) = &H6180
        NewArary(195) = &HA141
        NewArary(196) = &H6300
        NewArary(197) = &HA3C1
        NewArary(198) = &HA281
        NewArary(199) = &H6240
        NewArary(200) = &H6600
        NewArary(201) = &HA6C1
        NewArary(202) = &HA781
        NewArary(203) = &H6740
        NewArary(204) = &HA501
        NewArary(205) = &H65C0
        NewArary(206) = &H6480
        NewArary(207) = &HA441
        NewArary(208) = &H6C00
        NewArary(209) = &HACC1
        NewArary(210) = &HAD81
        NewArary(211) = &H6D40
        NewArary(212) = &HAF01
        NewArary(213) = &H6FC0
        NewArary(214) = &H6E80
        NewArary(215) = &HAE41
        NewArary(216) = &HAA01
        NewArary(217) = &H6AC0
        NewArary(218) = &H6B80
        NewArary(219) = &HAB41
        NewArary(220) = &H6900
        NewArary(221) = &HA9C1
        NewArary(222) = &HA881
        NewArary(223) = &H6840
        NewArary(224) = &H7800
        NewArary(225) = &HB8C1
        NewArary(226) = &HB981
        NewArary(227) = &H7940
        NewArary(228) = &HBB01
        NewArary(229) = &H7BC0
        NewArary(230) = &H7A80
        NewArary(231) = &HBA41
        NewArary(232) = &HBE01
        NewArary(233) = &H7EC0
        NewArary(234) = &H7F80
        NewArary(235) = &HBF41
        NewArary(236) = &H7D00
        NewArary(237) = &HBDC1
        NewArary(238) = &HBC81
        NewArary(239) = &H7C40
        NewArary(240) = &HB401
        NewArary(241) = &H74C0
        NewArary(242) = &H7580
        NewArary(243) = &HB541
        NewArary(244) = &H7700
        NewArary(245) = &HB7C1
        NewArary(246) = &HB681
        NewArary(247) = &H7640
        NewArary(248) = &H7200
        NewArary(249) = &HB2C1
        NewArary(250) = &HB381
        NewArary(251) = &H7340
        NewArary(252) = &HB101
        NewArary(253) = &H71C0
        NewArary(254) = &H7080
        NewArary(255) = &HB041
        NewArary(256) = &H5000
        NewArary(257) = &H90C1
        NewArary(258) = &H9181
        NewArary(259) = &H5140
        NewArary(260) = &H9301
        NewArary(261) = &H53C0
        NewArary(262) = &H5280
        NewArary(263) = &H9241
        NewArary(264) = &H9601
        NewArary(265) = &H56C0
        NewArary(266) = &H5780
        NewArary(267) = &H9741
        NewArary(268) = &H5500
        NewArary(269) = &H95C1
        NewArary(270) = &H9481
        NewArary(271) = &H5440
        NewArary(272) = &H9C01
        NewArary(273) = &H5CC0
        NewArary(274) = &H5D80
        NewArary(275) = &H9D41
        NewArary(276) = &H5F00
        NewArary(277) = &H9FC1
        NewArary(278) = &H9E81
        NewArary(279) = &H5E40
        NewArary(280) = &H5A00
        NewArary(281) = &H9AC1
        NewArary(282) = &H9B81
        NewArary(283) = &H5B40
        NewArary(284) = &H9901
        NewArary(285) = &H59C0
        NewArary(286) = &H5880
        NewArary(287) = &H9841
        NewArary(288) = &H8801
        NewArary(289) = &H48C0
        NewArary(290) = &H4980
        NewArary(291) = &H8941
        NewArary(292) = &H4B00
        NewArary(293) = &H8BC1
        NewArary(294) = &H8A81
        NewArary(295) = &H4A40
        NewArary(296) = &H4E00
        NewArary(297) = &H8EC1
        NewArary(298) = &H8F81
        NewArary(299) = &H4F40
        NewArary(300) = &H8D01
        NewArary(301) = &H4DC0
        NewArary(302) = &H4C80
        NewArary(303) = &H8C41
        NewArary(304) = &H4400
        NewArary(305) = &H84C1
        NewArary(306) = &H8581
        NewArary(307) = &H4540
        NewArary(308) = &H8701
        NewArary(309) = &H47C0
        NewArary(310) = &H4680
        NewArary(311) = &H8641
        NewArary(312) = &H8201
        NewArary(313) = &H42C0
        NewArary(314) = &H4380
        NewArary(315) = &H8341
        NewArary(316) = &H4100
        NewArary(317) = &H81C1
        NewArary(318) = &H8081
        NewArary(319) = &H4040
        'Entries 128 to 319 hold table rows 64 to 255; move them into place.
        For i As Integer = 64 To 255
            NewArary(i) = NewArary(i + 64)
        Next i
        aCRC16Table = NewArary

    End Function

    ''' <summary>
    ''' Must run before CRC8. Each call replaces CRC8Table with a new 256-entry array, and the
    ''' result is always True.
    ''' </summary>
    Public Function CRC8Setup() As Boolean
        CRC8Setup = True
        Dim NewArary(255) As Byte
        NewArary(0) = &H0S
        NewArary(1) = &H5ES
        NewArary(2) = &HBCS
        NewArary(3) = &HE2S
        NewArary(4) = &H61S
        NewArary(5) = &H3FS
        NewArary(6) = &HDDS
        NewArary(7) = &H83S
        NewArary(8) = &HC2S
        NewArary(9) = &H9CS
        NewArary(10) = &H7ES
        NewArary(11) = &H20S
        NewArary(12) = &HA3S
        NewArary(13) = &HFDS
        NewArary(14) = &H1FS
        NewArary(15) = &H41S
        NewArary(16) = &H9DS
        NewArary(17) = &HC3S
        NewArary(18) = &H21S
        NewArary(19) = &H7FS
        NewArary(20) = &HFCS
        NewArary(21) = &HA2S
        NewArary(22) = &H40S
        NewArary(23) = &H1ES
        NewArary(24) = &H5FS
        NewArary(25) = &H1S
        NewArary(26) = &HE3S
        NewArary(27) = &HBDS
        NewArary(28) = &H3ES
        NewArary(29) = &H60S
        NewArary(30) = &H82S
        NewArary(31) = &HDCS
        NewArary(32) = &H23S
        NewArary(33) = &H7DS
        NewArary(34) = &H9FS
        NewArary(35) = &HC1S
        NewArary(36) = &H42S
        NewArary(37) = &H1CS
        NewArary(38) = &HFES
        NewArary(39) = &HA0S
        NewArary(40) = &HE1S
        NewArary(41) = &HBFS
        NewArary(42) = &H5DS
        NewArary(43) = &H3S
        NewArary(44) = &H80S
        NewArary(45) = &HDES
        NewArary(46) = &H3CS
        NewArary(47) = &H62S
        NewArary(48) = &HBES
        NewArary(49) = &HE0S
        NewArary(50) = &H2S
        NewArary(51) = &H5CS
        NewArary(52) = &HDFS
        NewArary(53) = &H81S
        NewArary(54) = &H63S
        NewArary(55) = &H3DS
        NewArary(56) = &H7CS
        NewArary(57) = &H22S
        NewArary(58) = &HC0S
        NewArary(59) = &H9ES
        NewArary(60) = &H1DS
        NewArary(61) = &H43S
        NewArary(62) = &HA1S
        NewArary(63) = &HFFS
        NewArary(64) = &H46S
        NewArary(65) = &H18S
        NewArary(66) = &HFAS
        NewArary(67) = &HA4S
        NewArary(68) = &H27S
        NewArary(69) = &H79S
        NewArary(70) = &H9BS
        NewArary(71) = &HC5S
        NewArary(72) = &H84S
        NewArary(73) = &HDAS
        NewArary(74) = &H38S
        NewArary(75) = &H66S
        NewArary(76) = &HE5S
        NewArary(77) = &HBBS
        NewArary(78) = &H59S
        NewArary(79) = &H7S
        NewArary(80) = &HDBS
        NewArary(81) = &H85S
        NewArary(82) = &H67S
        NewArary(83) = &H39S
        NewArary(84) = &HBAS
        NewArary(85) = &HE4S
        NewArary(86) = &H6S
        NewArary(87) = &H58S
        NewArary(88) = &H19S
        NewArary(89) = &H47S
        NewArary(90) = &HA5S
        NewArary(91) = &HFBS
        NewArary(92) = &H78S
        NewArary(93) = &H26S
        NewArary(94) = &HC4S
        NewArary(95) = &H9AS
        NewArary(96) = &H65S
        NewArary(97) = &H3BS
        NewArary(98) = &HD9S
        NewArary(99) = &H87S
        NewArary(100) = &H4S
        NewArary(101) = &H5AS
        NewArary(102) = &HB8S
        NewArary(103) = &HE6S
        NewArary(104) = &HA7S
        NewArary(105) = &HF9S
        NewArary(106) = &H1BS
        NewArary(107) = &H45S
        NewArary(108) = &HC6S
        NewArary(109) = &H98S
        NewArary(110) = &H7AS
        NewArary(111) = &H24S
        NewArary(112) = &HF8S
        NewArary(113) = &HA6S
        NewArary(114) = &H44S
        NewArary(115) = &H1AS
        NewArary(116) = &H99S
        NewArary(117) = &HC7S
        NewArary(118) = &H25S
        NewArary(119) = &H7BS
        NewArary(120) = &H3AS
        NewArary(121) = &H64S
        NewArary(122) = &H86S
        NewArary(123) = &HD8S
        NewArary(124) = &H5BS
        NewArary(125) = &H5S
        NewArary(126) = &HE7S
        NewArary(127) = &HB9S
        NewArary(128) = &H8CS
        NewArary(129) = &HD2S
        NewArary(130) = &H30S
        NewArary(131) = &H6ES
        NewArary(132) = &HEDS
        NewArary(133) = &HB3S
        NewArary(134) = &H51S
        NewArary(135) = &HFS
        NewArary(136) = &H4ES
        NewArary(137) = &H10S
        NewArary(138) = &HF2S
        NewArary(139) = &HACS
        NewArary(140) = &H2FS
        NewArary(141) = &H71S
        NewArary(142) = &H93S
        NewArary(143) = &HCDS
        NewArary(144) = &H11S
        NewArary(145) = &H4FS
        NewArary(146) = &HADS
        NewArary(147) = &HF3S
        NewArary(148) = &H70S
        NewArary(149) = &H2ES
        NewArary(150) = &HCCS
        NewArary(151) = &H92S
        NewArary(152) = &HD3S
        NewArary(153) = &H8DS
        NewArary(154) = &H6FS
        NewArary(155) = &H31S
        NewArary(156) = &HB2S
        NewArary(157) = &HECS
        NewArary(158) = &HES
        NewArary(159) = &H50S
        NewArary(160) = &HAFS
        NewArary(161) = &HF1S
        NewArary(162) = &H13S
        NewArary(163) = &H4DS
        NewArary(164) = &HCES
        NewArary(165) = &H90S
        NewArary(166) = &H72S
        NewArary(167) = &H2CS
        NewArary(168) = &H6DS
        NewArary(169) = &H33S
        NewArary(170) = &HD1S
        NewArary(171) = &H8FS
        NewArary(172) = &HCS
        NewArary(173) = &H52S
        NewArary(174) = &HB0S
        NewArary(175) = &HEES
        NewArary(176) = &H32S
        NewArary(177) = &H6CS
        NewArary(178) = &H8ES
        NewArary(179) = &HD0S
        NewArary(180) = &H53S
        NewArary(181) = &HDS
        NewArary(182) = &HEFS
        NewArary(183) = &HB1S
        NewArary(184) = &HF0S
        NewArary(185) = &HAES
        NewArary(186) = &H4CS
        NewArary(187) = &H12S
        NewArary(188) = &H91S
        NewArary(189) = &HCFS
        NewArary(190) = &H2DS
        NewArary(191) = &H73S
        NewArary(192) = &HCAS
        NewArary(193) = &H94S
        NewArary(194) = &H76S
        NewArary(195) = &H28S
        NewArary(196) = &HABS
        NewArary(197) = &HF5S
        NewArary(198) = &H17S
        NewArary(199) = &H49S
        NewArary(200) = &H8S
        NewArary(201) = &H56S
        NewArary(202) = &HB4S
        NewArary(203) = &HEAS
        NewArary(204) = &H69S
        NewArary(205) = &H37S
        NewArary(206) = &HD5S
        NewArary(207) = &H8BS
        NewArary(208) = &H57S
        NewArary(209) = &H9S
        NewArary(210) = &HEBS
        NewArary(211) = &HB5S
        NewArary(212) = &H36S
        NewArary(213) = &H68S
        NewArary(214) = &H8AS
        NewArary(215) = &HD4S
        NewArary(216) = &H95S
        NewArary(217) = &HCBS
        NewArary(218) = &H29S
        NewArary(219) = &H77S
        NewArary(220) = &HF4S
        NewArary(221) = &HAAS
        NewArary(222) = &H48S
        NewArary(223) = &H16S
        NewArary(224) = &HE9S
        NewArary(225) = &HB7S
        NewArary(226) = &H55S
        NewArary(227) = &HBS
        NewArary(228) = &H88S
        NewArary(229) = &HD6S
        NewArary(230) = &H34S
        NewArary(231) = &H6AS
        NewArary(232) = &H2BS
        NewArary(233) = &H75S
        NewArary(234) = &H97S
        NewArary(235) = &HC9S
        NewArary(236) = &H4AS
        NewArary(237) = &H14S
        NewArary(238) = &HF6S
        NewArary(239) = &HA8S
        NewArary(240) = &H74S
        NewArary(241) = &H2AS
        NewArary(242) = &HC8S
        NewArary(243) = &H96S
        NewArary(244) = &H15S
        NewArary(245) = &H4BS
        NewArary(246) = &HA9S
        NewArary(247) = &HF7S
        NewArary(248) = &HB6S
        NewArary(249) = &HE8S
        NewArary(250) = &HAS
        NewArary(251) = &H54S
        NewArary(252) = &HD7S
        NewArary(253) = &H89S
        NewArary(254) = &H6BS
        NewArary(255) = &H35S
        CRC8Table = NewArary
    End Function

    ''' <summary>
    ''' Nothing until CRC8Setup runs, so CRC8 throws if it is called first.
    ''' </summary>
    Public CRC8Table() As Byte 'The Table, looked up as a series of bytes
    ''' <summary>
    ''' Returns the CRC as a decimal string from CStr, not as hex like CRC16: a result of &amp;H5E
    ''' comes back as "94". Seed must be 0 to 255, because a larger or negative seed makes the first
    ''' lookup index fall outside the table. An empty sMessage returns the seed as text.
    ''' </summary>
    Public Function CRC8(ByVal sMessage As String, ByVal Seed As Object) As String
        '-----------------------------------------------------------------------------
        'store value of overall shifting CRC here. Make sure to initialize this with
        'the 'Seed' variable that was given with the Reset command.
        Dim ThisCRC, i As Integer

        '-----------------------------------------------------------------------------
        'Current byte of data here
        Dim ThisValue As Byte

        ThisCRC = CInt(Seed)
        ' Hex digits are read two at a time, as in CRC16. After the first lookup ThisCRC is a
        ' table byte, so every later index stays within 0 to 255.
        For i = 1 To Len(sMessage) Step 2

            '-----------------------------------------------------------------------------
            'Store current byte of data here
            ThisValue = CByte(Val("&H" & Mid(sMessage, i, 2)))

            'To save you time, the actual CRC8 algorithm has been converted into a table
            'lookup, where the 8-bit previous CRC XORed with this 8-bit EXTRACTION command
            'is an index into the 8-bit result table. All we do here is XOR the stored
            'CRC value with the data value, and perform a lookup in CRC8Table().
            ThisCRC = CInt(CRC8Table((ThisValue And &HFFS) Xor ThisCRC))

            '------------------------------------------------------------------------------
            'Repeat the above statements until all bytes of data have been shifted in.
        Next i

        CRC8 = CStr(ThisCRC)
    End Function
#End Region

#Region "DasDLL Wraper"
    'Define ReadPacket, WritePacket functions for Wince DS1994.exe

    'The following routine reads the specified number of bytes from the 1-Wire network

    'Takes the Sesion Handle, page number to read, and read buffer
    'effects: none
    'functions returns the results from TMBlockStream
    Public Declare Function TMReadPacket Lib "IBFS32.DLL" (ByVal session_handle As Integer, ByRef state_buffer As Byte, ByVal StartPg As Integer, ByRef ReadBuf As Byte, ByVal MaxRead As Integer) As Integer

    'Takes the Sesion Handle, page number , write buffer, the number of bytes to write
    'effects:none
    'function returns TMBlockStream result
    Public Declare Function TMWritePacket Lib "IBFS32.DLL" (ByVal session_handle As Integer, ByRef state_buffer As Byte, ByVal StartPg As Integer, ByVal WriteBuf As Byte, ByVal Writelen As Integer) As Integer

    'Takes the Sesion Handle, page number , the buffer to read, and the number of bytes to read
    'effects:none
    'function returns TMBlockStream result
    Public Declare Function TMBlockIO Lib "IBFS32.DLL" (ByVal session_handle As Integer, ByVal tran_buffer As Byte, ByVal num_tran As Integer) As Integer

    'Takes the Session Handle, page number , the Memory Space (to read), and the buffer to read
    'effects:none
    'function returns TMAccess result
    'use to read memory
    Public Declare Function TMExtendedReadPage Lib "IBFS32.DLL" (ByVal session_handle As Integer, ByRef state_buffer As Byte, ByVal StartPg As Integer, ByRef ReadBuf As Byte, ByVal MSpace As Integer) As Integer

    'Takes the Session Handle, the Variable to write to, the Memory Space (to write), the address to be programmed, the code to be written to the variable, the bits to be programmed, the bits that are already programmed
    'effects:Writes Read/Write Memory Device
    'use to write memory
    Public Declare Function TMProgramByte Lib "IBFS32.DLL" (ByVal session_handle As Integer, ByVal state_buffer As Byte, ByVal WRByte As Integer, ByVal Addr As Integer, ByVal MSpace As Integer, ByVal Bits As Integer, ByVal Zeros As Integer) As Integer

    'Takes the Session Handle, the address to program the Write Buffer, the address to be programmed, and the number of bytes to be programmed
    'effects: None
    'function returns TMBlockStream result
    'Programs the Write Block info  to the 1 wire hardware.
    Public Declare Function TMProgramBlock Lib "IBFS32.DLL" (ByVal session_handle As Integer, ByVal state_buffer As Byte, ByVal WriteBuf As Byte, ByVal Length As Integer, ByVal Address As Integer, ByVal Bits As Integer) As Integer

    'The following function will compute a 16-bit CRC for use with the 1-Wire devices
    'It accepts a string in the form of hex characters (0-9,A-F). After entering the hex
    'characters, the unit is expected to shift in the 16-bit CRC, LSB first, most
    'significant bit first.

    'Takes the seed value on start up, the CRC type(16/8) and the table used both of which always 16 for this application.
    'Effects:None
    'foo returns the CRC key value corresponding to the type.
    Public Declare Function TMCRC Lib "IBFS32.DLL" (ByVal Length As Integer, ByVal Buf As Byte, ByVal Seed As Integer, ByVal CRCType As Integer) As Integer

    'Takes the Sesion Handle and the path to buffer
    'effects:none
    'function returns result of TMAccess
    'Use to initiate MultCom protocol to set ground point for TMFirst, Tm Next.
    Public Declare Function TMFirst Lib "IBFS32.DLL" (ByVal session_handle As Integer, ByRef state_buffer As Byte) As Integer

    'Takes the Sesion Handle and the path to buffer
    'effects:memory in buffer changed
    'function returns result of TMAccess
    'Uses buffer to initialize next search
    Public Declare Function TMNext Lib "IBFS32.DLL" (ByVal session_handle As Integer, ByRef state_buffer As Byte) As Integer

    'Takes the Sesion Handle and the path to buffer
    'effects:none
    'function returns result of TMAccess
    'use to do nomal access for all 1 wire devices
    Public Declare Function TMAccess Lib "IBFS32.DLL" (ByVal session_handle As Integer, ByRef state_buffer As Byte) As Integer

    'Takes the Sesion Handle, the path to buffer
    'effects:none
    'function returns result of TMAccess
    'performs a overdrive access on Dallas Semiconductor Touch Switches
    Public Declare Function TMStrongAccess Lib "IBFS32.DLL" (ByVal session_handle As Integer, ByRef state_buffer As Byte) As Integer

    'Takes the Session Handle and the path to buffer
    'effects:none
    'function returns result of TMAccess
    'Use as described above to access alarm
    Public Declare Function TMStrongAlarmAccess Lib "IBFS32.DLL" (ByVal session_handle As Integer, ByRef state_buffer As Byte) As Integer

    'Takes the Session Handle and the path to buffer
    'effects:none
    'function returns result of TMAccess
    'Use as described above to access alarm
    Public Declare Function TMOverAccess Lib "IBFS32.DLL" (ByVal session_handle As Integer, ByRef state_buffer As Byte) As Integer

    'Takes the Session Handle, the path to buffer, a byte pre set to size 8 to store the rom header and a two byte buffer valid_buf
    'effects: changes the memory of ROM
    'function returns result of TMAccess
    'Use to return the device header.  Useful in determining the 1-Wire device type
    Public Declare Function TMRom Lib "IBFS32.DLL" (ByVal session_handle As Integer, ByRef state_buffer As Byte, ByRef ROM As Short) As Integer

    'Takes the Sesion Handle and the path to buffer
    'effects: change buffer memory
    'function returns result of TMAccess
    'Initiates a global search for all devices with an active alarm condition.
    Public Declare Function TMFirstAlarm Lib "IBFS32.DLL" (ByVal session_handle As Integer, ByRef state_buffer As Byte) As Integer

    'Takes the Sesion Handle and the path to buffer
    'effects: changes buffer memory
    'function returns result of TMNext
    'Continues search for other devices with active alarm condition.
    Public Declare Function TMNextAlarm Lib "IBFS32.DLL" (ByVal session_handle As Integer, ByRef state_buffer As Byte) As Integer

    'Takes the Server Name, Check the input, Session Handle and the path to buffer
    'effects:none
    'function returns result of TMAccess
    'Use to initiate a search for specific 1-Wire iButton devices.
    Public Declare Function TMFamilySearchSetup Lib "IBFS32.DLL" (ByVal session_handle As Integer, ByRef state_buffer As Byte, ByVal family_type As Integer) As Integer

    'Takes the Sesion Handle and the path to buffer
    'effects:none
    'function returns result of TMAccess
    'Use to skip over the remaining devices ID bytes in the ROM during a search
    Public Declare Function TMSkipFamily Lib "IBFS32.DLL" (ByVal session_handle As Integer, ByRef state_buffer As Byte) As Integer

    'Takes the Sesion Handle, and the path to buffer and the mode (1/on or zero/off) input for control
    'effects:changes buffer memory
    'function returns result of TMAccess
    'Used to control overdrive auto.  default is on and should never need to be disabled
    Public Declare Function TMAutoOverDrive Lib "IBFS32.DLL" (ByVal session_handle As Integer, ByRef state_buffer As Byte, ByVal Mode As Integer) As Integer

    'Takes the Sesion Handle, the path to buffer, reset search enable, performreset enable and the buffer with the search command (rom of the device)
    'effects: None
    'function returns result of TMAccess
    'Initiate searches of devices on the network
    Public Declare Function TMSearch Lib "IBFS32.DLL" (ByVal session_handle As Integer, ByRef state_buffer As Byte, ByVal ResetSearch As Integer, ByVal PerformReset As Integer, ByVal SrchCmd As Integer) As Integer

    'Takes The Sesion Handle
    'effects:Resets the 1 Wire bus
    'function returns result of TMToucchReset
    'initializes the host and the 1-wire bus.  Short, Short 1-wire bus and other hardware initialization.
    Public Declare Function TMSetup Lib "IBFS32.DLL" (ByVal session_handle As Integer) As Integer

    'Takes the Sesion Handle and 1 byte of data
    'effects:change 1 wire bus memory
    'function returns byte written for 1 wire device.
    Public Declare Function TMTouchByte Lib "IBFS32.DLL" (ByVal session_handle As Integer, ByVal outbyte As Short) As Short

    'Takes the Sesion Handle
    'effects:change 1 wire bus memory
    'Generates a reset on the 1 Wire Bus
    Public Declare Function TMTouchReset Lib "IBFS32.DLL" (ByVal session_handle As Integer) As Integer

    'Takes the Sesion Handle
    'effects:Changes 1 wire bus memory
    'function returns value of active on 1 wire bus
    Public Declare Function TMTouchBit Lib "IBFS32.DLL" (ByVal session_handle As Integer, ByVal outbit As Integer) As Integer

    'Takes the Sesion Handle
    'effects:None
    'function returns result of TMReset
    'Connect power switch to 1 wire bus.
    Public Declare Function TMProgramPulse Lib "IBFS32.DLL" (ByVal session_handle As Integer) As Integer

    'Takes the Sesion Handle, the Operattion, the level mode and the primed buffer
    'effects: None
    'function returns result of TMReset
    'Switch the 1-Wire bus to strong pull-up (to power devices) or standard configuration.
    Public Declare Function TMOneWireLevel Lib "IBFS32.DLL" (ByVal session_handle As Integer, ByVal operation As Integer, ByVal LevelMode As Integer, ByVal primed As Integer) As Integer

    'Takes the Sesion Handle, the Operattion and Time Mode Buffer
    'effects: none
    'function returns result of TMReset
    'Change 1 Wire bus from speed to normal timing
    Public Declare Function TMOneWireCom Lib "IBFS32.DLL" (ByVal session_handle As Integer, ByVal operation As Integer, ByVal TimeMode As Integer) As Integer

    'Takes the Server Name, Network Adapter configuration, Error Packet, and Session Handle
    'effects: changes the state buffer.
    'functions returns result of TMReset.
    'Terminates access to 1-Wire device.  must be called to free memory
    Public Declare Function TMClose Lib "IBFS32.DLL" (ByVal session_handle As Integer) As Integer

    'Takes The Sesion Handle
    'effects: None
    'functions returns version of the Passed API for a given host type
    'Returs the API version of the device
    Public Declare Function TMGetTypeVersion Lib "IBFS32.DLL" (ByVal HSType As Integer, ByVal ID_buf As String) As Integer

    'Takes the Sesion Handle, the path to buffer, and the path to transaction Buffer
    'effects:change state changeable buffer
    'function returns 16 bit CRC value calucated from function
    'some time instance you may need to send some data which is not easy to transform into function
    Public Declare Function TMBlockStream Lib "IBFS32.DLL" (ByVal session_handle As Integer, ByRef tran_buffer As Byte, ByVal num_tran As Integer) As Short

    'Takes a port type and port number
    'effects: none
    'returns the address of the ports.
    'Returns the default com port for the given port type.
    Public Declare Function TMReadDefaultPort Lib "IBFS32.DLL" (ByVal PortNum As Integer, ByVal PortType As Integer) As Integer

    'Takes the Sesion Handle, the path to buffer, the Server Name and the Adapter Specification
    'effects:None
    'functions returns the specifioc adapter name
    Public Declare Function TMGetAdapterSpec Lib "IBFS32.DLL" (ByVal session_handle As Integer, ByRef state_buffer As Byte, ByVal AdapterSpec As Byte) As Integer

    'Takes information to search for a specific adapter and return a session handle for its use.
    'Effects: Changes session table
    'Returns a session handle for the given port and type
    Public Declare Function TMExtendedStartSession Lib "IBFS32.DLL" (ByVal PortNum As Integer, ByVal PortType As Integer, ByVal Reserved As String) As Integer

    'Takes a session to check
    'effects: none
    'returns a the iButton session is valid
    'Checks if the given session handle is valid
    Public Declare Function TMValidSession Lib "IBFS32.DLL" (ByVal session_handle As Integer) As Integer

    'Takes the session to end
    'effects: Deallocates resources
    'Mark the end of a communication session
    Public Declare Function TMEndSession Lib "IBFS32.DLL" (ByVal session_handle As Integer) As Integer

    'Takes the Session Hanlde, file State and file entry number.
    'effects: CurFile changed to first file.
    'foo returns the result of the access function
    'Initiates a search of the top level directory to find the first file with the designated entry number.
    Public Declare Function TMFirstFile Lib "IBFS32.DLL" (ByVal session_handle As Integer, ByRef state_buffer As Byte, ByVal fentry As Byte) As Integer

    'Takes the Session Hanlde, file State and file entry number.
    'effects: CurFile changed to next file.
    'foo returns the result of the access function
    'Continues the search of the top level directory for the next file with the designated entry number.
    Public Declare Function TMNextFile Lib "IBFS32.DLL" (ByVal session_handle As Integer, ByRef state_buffer As Byte, ByVal fentry As Byte) As Integer

    'Takes the Session Hanlde, file State and file entry number.
    'effects: Previous file closed, CurFile set to new file.
    'foo returns the result of the access function
    'Opens a file. This function Accepts a filstate that has been loaded with a filename to open.
    'If a file with that name exists, the current file is closed and CurFile is set to the new file.
    Public Declare Function TMOpenFile Lib "IBFS32.DLL" (ByVal session_handle As Integer, ByRef state_buffer As Byte, ByVal fentry As Byte) As Integer

    'Takes the Session Hanlde, file State, maximum size to be written and file entry number.
    'effects: Previous file closed, CurFile set to new file.
    'foo returns the result of the access function
    'Creates a new file. This function loads a filestate and performs an open command to create a new file.
    'All existing files with the same name are deleted. The previous file is closed and CurFile is set to the new file.
    Public Declare Function TMCreateFile Lib "IBFS32.DLL" (ByVal session_handle As Integer, ByRef state_buffer As Byte, ByVal maxwrite As Integer, ByVal fentry As Byte) As Integer

    'Takes the Session Hanlde, file State, and file lhandle to close.
    'effects: CurFile set to 01H if equal to the closed file lhandle.
    'foo returns the result of the access function
    'Closes a file. CurFile is set to 01H if is is equal to the closed files lhandle
    Public Declare Function TMCloseFile Lib "IBFS32.DLL" (ByVal session_handle As Integer, ByRef state_buffer As Byte, ByVal file_handle As Integer) As Integer

    'Takes the Session Hanlde, file State, lhandle to read, read buffer.
    'effects:File position is incremented based on the number of bytes read and the remaining file length.
    'foo returns the result of the access function
    'Reads bytes from the current file. The lhandle parameter is checked against the current files lhandle
    'CurFile should be opened before calling tmfile read
    Public Declare Function TMReadFile Lib "IBFS32.DLL" (ByVal session_handle As Integer, ByRef state_buffer As Byte, ByVal file_handle As Integer, ByVal read_buffer As Byte, ByVal max_read As Integer) As Integer

    'Takes the Session Hanlde, file State, lhandle to write and buffer to write.
    'effects: The current files length is changed to includ as much of the written bytes as are within the maximum file length
    'foo returns the result of the access function
    'Writes bytes to the current file. The lhandle parameter is checked against the opened files lhandle.
    'CurFile should already be opened before calling
    Public Declare Function TMWriteFile Lib "IBFS32.DLL" (ByVal session_handle As Integer, ByRef state_buffer As Byte, ByVal file_handle As Integer, ByVal write_buffer As Byte, ByVal num_write As Integer) As Integer

    'Takes the Session Hanlde, file State, and file entry number.
    'effects: The file is deleted.
    'foo returns the result of the access function
    'Deletes an existing file from the current directory. The fil state is loaded with a file name to find and the delete command is issued. If the file is open, the command is ignored.
    Public Declare Function TMDeleteFile Lib "IBFS32.DLL" (ByVal session_handle As Integer, ByRef state_buffer As Byte, ByVal fentry As Byte) As Integer

    'Takes the Session Hanlde, file State
    'effects: None
    'foo returns the result of the access function
    'Formats the medium. Always fails if files are open.
    Public Declare Function TMFormat Lib "IBFS32.DLL" (ByVal session_handle As Integer, ByRef state_buffer As Byte) As Integer

    'Takes the Session Hanlde, file State, attribute and file name.
    'effects: The file attributed is set to the attribute.
    'foo returns the result of the access function
    'Accepts a current filestate that has been filled with a filename to set the attribute of. An attribute of 1 causes the file to become a system file.
    'An attribute of 2 causes the file to become a hidden file. Any other attribute value is invalid.
    Public Declare Function TMAttribute Lib "IBFS32.DLL" (ByVal session_handle As Integer, ByRef state_buffer As Byte, ByVal attrib As Integer, ByVal fentry As Byte) As Integer

    'Takes the Session Hanlde, file State, file lhandle to be renamed and the file name.
    'effects: The current files name is changed to newname.
    'foo returns the result of the access function
    'This function is used to rename the current file.  The file lhandle is check with the current file lhandle.
    Public Declare Function TMReNameFile Lib "IBFS32.DLL" (ByVal session_handle As Integer, ByRef state_buffer As Byte, ByVal file_handle As Integer, ByVal fentry As Byte) As Integer

    'Takes the Session Hanlde, file State, the operation to be performed(change dir, create dir, etc...) and the file name.
    'effects: The chages are made to the bamk.
    'foo returns the result of the access function
    'This function is used to change the directory, create a subdirectory, delete a directory or return to the root directory.
    'error if tries to delete the root directory
    'this assumes that the current directory is opened
    'may open a sub-directory file after calling this method illegally
    Public Declare Function TMChangeDirectory Lib "IBFS32.DLL" (ByVal session_handle As Integer, ByRef state_buffer As Byte, ByVal operation As Integer, ByVal cd_buf As Byte) As Integer

    'Takes the Session Hanlde, file State, the operation to be performed(change dir, create dir, etc...) and the file name.
    'effects: The chages are made to the bamk.
    'foo returns the result of the access function
    'This function is used to change the directory, create a subdirectory, delete a directory or return to the root directory.
    'error if tries to delete the root directory
    'this assumes that the current directory is opened
    'may open a sub-directory file after calling this method illegally
    Public Declare Function TMDirectoryMR Lib "IBFS32.DLL" (ByVal session_handle As Integer, ByRef state_buffer As Byte, ByVal operation As Integer, ByVal fentry As Byte) As Integer

    'Takes the Session Hanlde and file State.
    'effects: Starts a Programmed Job.
    'foo returns the result of the access function
    Public Declare Function TMCreateProgramJob Lib "IBFS32.DLL" (ByVal session_handle As Integer, ByRef state_buffer As Byte) As Integer

    'Takes the Session Hanlde and file State.
    'effects: A programmed Job isexecuted..
    'foo returns the result of the access function
    Public Declare Function TMDoProgramJob Lib "IBFS32.DLL" (ByVal session_handle As Integer, ByRef state_buffer As Byte) As Integer

    'Takes the Session Hanlde, file State, operation to perform, file offset and buffer.
    'effects: The additional data is written to a file.
    'foo returns the result of the access function
    Public Declare Function TMWriteAddFile Lib "IBFS32.DLL" (ByVal session_handle As Integer, ByRef state_buffer As Byte, ByVal operation As Integer, ByVal offset As Integer, ByVal write_buffer As Byte, ByVal num_write As Integer) As Integer

    'Takes the Session Hanlde, file State, and file entry number.
    'effects: The file is deleted.
    'foo returns the result of the access function
    Public Declare Function TMTerminateAddFile Lib "IBFS32.DLL" (ByVal session_handle As Integer, ByRef state_buffer As Byte, ByVal fentry As Byte) As Integer

    'Takes the Session Handle and the path to buffer
    'effects: None
    'function returns the result of the access function
    Public Declare Function TMGetFamilySpec Lib "IBFS32.DLL" (ByVal session_handle As Integer, ByRef state_buffer As Byte, ByVal FamSpec As Byte) As Integer
#End Region

    Public Declare Function Get_Version Lib "IBFS32.DLL" (ByVal ID_buf As String) As Integer
End Module
