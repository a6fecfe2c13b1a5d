' Reads and writes fixed-width employee and transaction records held as CRLF-separated lines in
' text files, a binary file of 14-byte accumulated-minutes records, and a multi-line shift
' definition file. Each text accessor loads the whole file through ReadFile, splits it on CRLF and
' indexes the lines by record number. Each write rebuilds one line and then rewrites the whole
' file. Employee parsing and building share the tpEmpFieldLengths layout, so tpCreateEmpIntRec
' must append the fields in that same order and at those widths. Employee record numbers also
' select the binary record, through the offset RN - 2.
Option Strict Off
Imports System.IO
Imports Microsoft.VisualBasic.FileIO
Imports System.Text
Imports System.Data
Imports System.Data.DataColumn
Imports System.Data.SqlClient
Imports D2XXUnit_NET.tpCommonMod
Public Module tpASCIIFileMod
    ''' <summary>
    ''' Widths of the 21 employee fields, in order; they total 78, so any shorter line makes
    ''' Substring throw while parsing. The button field starts at 4+1+15+16+3 = 39 and is 12
    ''' characters wide.
    ''' </summary>
    Dim tpEmpFieldLengths As Integer() = New Integer() {4, 1, 15, 16, 3, 12, 4, 1, 1, 1, 1, 1, 1, 1, 1, 4, 2, 1, 1, 1, 6}
    Dim dstpData As New dstpData()
    Public taTrans As New dstpDataTableAdapters.tblTransactionsTableAdapter
    Public dtTrans As DataTable
    Public rowTrans As DataRow
    Public taProfile As New dstpDataTableAdapters.tblProfileTableAdapter
    Public dtProfile As DataTable
    Public rowProfile As DataRow
    Public taShift As New dstpDataTableAdapters.tblShiftTableAdapter
    Public dtShift As DataTable
    Public rowShift As DataRow
    Public taCompany As New dstpDataTableAdapters.tblCompanyTableAdapter
    Public dtCompany As DataTable
    Public rowCompany As DataRow

    ''' <summary>
    ''' RN is a zero-based index into the split lines. An index out of range, or a line shorter than
    ''' 78 characters, is swallowed, and the result keeps whatever fields were filled before the
    ''' failure.
    ''' </summary>
    Function tpGetEmpRec(ByVal FileName As String, ByVal RN As Integer) As tpEmployee_Rec
        Dim Records() As String
        Dim oRec As String
        Dim sRec As String
        Dim ER As tpEmployee_Rec

        oRec = ReadFile(FileName)
        Try
            Records = Split(oRec, vbCrLf)
            sRec = Records(RN)
            ER = tpFillEmpRec(sRec)
        Catch
        End Try
        Return ER
    End Function

    ''' <summary>
    ''' Any exception raised while replacing line RN or writing the file, such as RN out of range,
    ''' makes the function return False. The file must end with CRLF, because tpWriteFile leaves out
    ''' the last split element and expects it to be the empty remainder.
    ''' </summary>
    Function tpPutEmpRec(ByVal FileName As String, ByVal RN As Integer, ByVal ER As tpEmployee_Rec) As Boolean
        Dim Records() As String
        Dim oRec As String

        tpPutEmpRec = True
        oRec = ReadFile(FileName)
        Try
            Records = Split(oRec, vbCrLf)
            Records(RN) = tpCreateEmpIntRec(ER)
            If Not tpWriteFile(FileName, Records) Then tpPutEmpRec = False
        Catch
            tpPutEmpRec = False
        End Try
    End Function

    ''' <summary>
    ''' The profile query only sets rowProfile. The returned record is parsed from an empty string,
    ''' so it always has default fields, ID "xxxx" and RN -1, which is the same not-found marker
    ''' that tpGetEmpReciBtn uses.
    ''' </summary>
    Function tpGetEmpRecByID(ByVal FileName As String, ByVal KeyPadID As Integer, ByRef RN As Integer) As tpEmployee_Rec
        Dim Rec As String = ""

        taProfile.FillByUserID(dstpData.tblProfile, KeyPadID)
        dtProfile = dstpData.tblProfile
        If dtProfile.Rows.Count > 0 Then
            rowProfile = dtProfile.Rows(0)
        End If

        tpGetEmpRecByID = tpFillEmpRec(Rec)
        tpGetEmpRecByID.ID = "xxxx"
        RN = -1
    End Function

    Function tpGetEmpReciBtn(ByVal FileName As String, ByVal BN As String, ByRef RN As Integer) As tpEmployee_Rec
        Dim Records() As String
        Dim oRec As String
        Dim iBtn As String
        Dim ER As tpEmployee_Rec
        Dim i As Object

        oRec = ReadFile(FileName)
        Records = Split(oRec, vbCrLf)

        ' Adds up the first five widths to get the button field's offset, 39.
        Dim index As Integer = 0
        For x As Integer = 0 To 4
            index += tpEmpFieldLengths(x)
        Next

        For i = 2 To Records.GetUpperBound(0) - 1
            Dim sRec As String = Records(i)
            iBtn = sRec.Substring(index, tpEmpFieldLengths(5))
            If iBtn = BN Then
                ER = tpFillEmpRec(sRec)
                RN = i
                Return ER
            End If
        Next
        ' Not found: ID "xxxx" and RN -1 tell the caller that no line matched.
        ER.ID = "xxxx"
        RN = -1
        Return ER
    End Function

    ''' <summary>
    ''' Only ID, Name, LCD2 and PIN_No are padded, and padding never truncates. Every other field is
    ''' appended as it is, so it must already be exactly the width in tpEmpFieldLengths (Acc_Hrs 3,
    ''' Button_No 12, WCC 4, Junk 6). Otherwise every later field shifts out of alignment when the
    ''' line is parsed.
    ''' </summary>
    Function tpCreateEmpIntRec(ByVal ER As tpEmployee_Rec) As String
        Dim Rec As String
        'Build Record
        Rec = ER.ID.PadLeft(4, "0")
        Rec = Rec & ER.Status
        Rec = Rec & ER.Name.PadRight(15, " ")
        Rec = Rec & ER.LCD2.PadRight(16, " ")
        Rec = Rec & ER.Acc_Hrs
        Rec = Rec & ER.Button_No
        Rec = Rec & ER.PIN_No.PadLeft(4, "0")
        If ER.Active Then Rec = Rec & "Y" Else Rec = Rec & "N"
        Rec = Rec & ER.Shift
        Rec = Rec & ER.Company
        Rec = Rec & ER.Dept
        Rec = Rec & ER.PayType
        Rec = Rec & ER.Holiday
        If ER.AutoLunch Then Rec = Rec & "Y" Else Rec = Rec & "N"
        If ER.Forced Then Rec = Rec & "Y" Else Rec = Rec & "N"
        Rec = Rec & ER.WCC
        Rec = Rec & ER.Location
        If ER.Snap_To Then Rec = Rec & "Y" Else Rec = Rec & "N"
        Rec = Rec & ER.Bonus1
        Rec = Rec & ER.Bonus2
        Rec = Rec & ER.Junk
        tpCreateEmpIntRec = Rec
    End Function

    ''' <summary>
    ''' Walks tpEmpFieldLengths and advances Col by each width. For example, Name is read at Col 5
    ''' for 15 characters and LCD2 at Col 20. For the flag fields only "Y" gives True. An empty
    ''' string returns the default structure.
    ''' </summary>
    Public Function tpFillEmpRec(ByVal Record As String) As tpEmployee_Rec
        Dim Col As Integer
        Dim i As Integer
        Dim Data As String

        If Record.Length > 0 Then
            Col = 0
            For i = 0 To tpEmpFieldLengths.GetUpperBound(0)
                Data = Record.Substring(Col, tpEmpFieldLengths(i))
                Select Case i
                    Case 0
                        tpFillEmpRec.ID = Data
                    Case 1
                        tpFillEmpRec.Status = Data
                    Case 2
                        tpFillEmpRec.Name = Data
                    Case 3
                        tpFillEmpRec.LCD2 = Data
                    Case 4
                        tpFillEmpRec.Acc_Hrs = Data
                    Case 5
                        tpFillEmpRec.Button_No = Data
                    Case 6
                        tpFillEmpRec.PIN_No = Data
                    Case 7
                        If Data = "Y" Then tpFillEmpRec.Active = True Else tpFillEmpRec.Active = False
                    Case 8
                        tpFillEmpRec.Shift = Data
                    Case 9
                        tpFillEmpRec.Company = Data
                    Case 10
                        tpFillEmpRec.Dept = Data
                    Case 11
                        tpFillEmpRec.PayType = Data
                    Case 12
                        tpFillEmpRec.Holiday = Data
                    Case 13
                        If Data = "Y" Then tpFillEmpRec.AutoLunch = True Else tpFillEmpRec.AutoLunch = False
                    Case 14
                        If Data = "Y" Then tpFillEmpRec.Forced = True Else tpFillEmpRec.Forced = False
                    Case 15
                        tpFillEmpRec.WCC = Data
                    Case 16
                        tpFillEmpRec.Location = Data
                    Case 17
                        If Data = "Y" Then tpFillEmpRec.Snap_To = True Else tpFillEmpRec.Snap_To = False
                    Case 18
                        tpFillEmpRec.Bonus1 = Data
                    Case 19
                        tpFillEmpRec.Bonus2 = Data
                    Case 20
                        tpFillEmpRec.Junk = Data
                End Select
                Col = Col + tpEmpFieldLengths(i)
            Next i
        End If
    End Function


    ''' <summary>
    ''' Reads with the system default encoding, switched to whatever a byte-order mark indicates. If
    ''' the file cannot be opened it returns "" without a message. A read failure shows a message
    ''' box and also returns "", so callers then split "" into a single empty element.
    ''' </summary>
    Function ReadFile(ByVal FileName As String) As String
        Dim ts As TextReader
        Try
            ts = New StreamReader(FileName, System.Text.Encoding.Default, True)
            Try
                ReadFile = ts.ReadToEnd()
            Catch
                MsgBox("Error Reading: " & FileName, MsgBoxStyle.Critical)
                Return ""
            Finally
                ts.Close()
            End Try
        Catch
            ReadFile = ""
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Creating the StreamWriter overwrites the file, and an exception from the constructor reaches
    ''' the caller. Elements 0 to UpperBound-1 are each written with CRLF. For a split that ends
    ''' with an empty element, this reproduces the original lines and the final CRLF.
    ''' </summary>
    Function tpWriteFile(ByVal FileName As String, ByVal fc() As String) As Object
        Dim aw As StreamWriter
        Dim i As Object
        Dim er As Exception

        aw = New System.IO.StreamWriter(FileName)
        aw.NewLine = vbCrLf
        tpWriteFile = True
        Try
            For i = 0 To fc.GetUpperBound(0) - 1
                aw.WriteLine(fc(i))
            Next
            aw.Close()
        Catch er
            tpWriteFile = False
            Try
                aw.Close()
            Catch
            End Try
        End Try

    End Function

    ''' <summary>
    ''' Each binary record is 14 bytes: a 6-character date, a 4-character time, minutes as a 2-byte
    ''' little-endian number, an exception character and an in/out character. A failure to open the
    ''' file shows a message and End stops the whole program.
    ''' </summary>
    Function tpGetAccumulatedHours(ByVal FileName As String, ByVal RN As Integer) As Acc_Mins_Rec
        Dim Acc_Mins As Integer
        Dim BRdr As BinaryReader
        Dim i, k As Object
        'Acc_Mins_Rec
        'IC,40,0,7,n,01-21-2008,0850,0082,  ,IN.
        Try
            BRdr = New BinaryReader(File.OpenRead(FileName), System.Text.Encoding.UTF7)
            'seek to RN in Acc_Mins.int file
            'Every Record is 14 Bytes
            RN = (RN - 2)
            Dim BCount As Integer = 0
            Try
                ' Skips one byte at a time and stops early at end of file. The reads after this
                ' then fail, and that failure is swallowed, so a record past the end comes back
                ' partly or wholly empty.
                While BCount < (RN * 14)
                    If BRdr.PeekChar <> -1 Then
                        k = BRdr.ReadByte
                        BCount += 1
                    Else
                        Exit While
                    End If
                End While
            Catch
                MsgBox("Error with Peek Operation: " & "RN=" & RN & " BCount=" & BCount & " K=" & k, MsgBoxStyle.Information)
                End
            End Try
            Try
                For i = 1 To 6
                    BRdr.PeekChar()
                    tpGetAccumulatedHours.Date1 = tpGetAccumulatedHours.Date1 & Chr(BRdr.ReadByte)
                Next
                For i = 1 To 4
                    BRdr.PeekChar()
                    tpGetAccumulatedHours.Time = tpGetAccumulatedHours.Time & Chr(BRdr.ReadByte)
                Next
                BRdr.PeekChar()
                ' Low byte first. For example, bytes 82 and 1 give 82 + 1*256 = 338 minutes.
                Acc_Mins = BRdr.ReadByte
                BRdr.PeekChar()
                Acc_Mins = Acc_Mins + BRdr.ReadByte * 256
                tpGetAccumulatedHours.Acc_Mins = Acc_Mins
                BRdr.PeekChar()
                tpGetAccumulatedHours.Exceptions = Chr(BRdr.ReadByte)
                BRdr.PeekChar()
                tpGetAccumulatedHours.In_Out = Chr(BRdr.ReadByte)
            Catch ex As Exception
            End Try
            BRdr.Close()
        Catch
            MsgBox("There was an error openning the AccHours.int file!" & vbCrLf & vbCrLf & "Run the Transaction Manager to automatically correct this problem.", MsgBoxStyle.Exclamation)
            End
        End Try
    End Function

    ''' <summary>
    ''' Writes the same 14-byte layout at offset (RN - 2) * 14, over the top of the existing bytes.
    ''' The file must already exist. Date1 needs at least 6 characters and Time at least 4, or the
    ''' index exception escapes after the stream is closed.
    ''' </summary>
    Sub tpPutAccumulatedHours(ByVal FileName As String, ByVal AR As Acc_Mins_Rec, ByVal RN As Integer)
        Dim FS As FileStream
        Dim i As Object
        Dim chArr As Char()
        Dim buff(15) As Byte


        FS = New FileStream(FileName, FileMode.Open, FileAccess.ReadWrite)
        Try
        'seek to RN in Acc_Mins.int file
        FS.Position = (RN - 2) * 14
        chArr = AR.Date1.ToCharArray
        For i = 0 To 5
            buff(i) = Asc(chArr(i))
        Next
        chArr = AR.Time.ToCharArray
        For i = 0 To 3
            buff(i + 6) = Asc(chArr(i))
        Next
        ' Splits the minutes the same way the reader joins them. For example, 338 gives high byte
        ' 1 and low byte 82. Values outside 0 to 65535 do not fit in the two bytes.
        buff(11) = AR.Acc_Mins \ 256
        buff(10) = AR.Acc_Mins - (buff(11) * 256)
        ' A missing exception character is stored as a space. Asc uses only the first character of
        ' each string.
        If AR.Exceptions = Nothing Then AR.Exceptions = " "
        buff(12) = Asc(New String(AR.Exceptions.ToCharArray))
        buff(13) = Asc(New String(AR.In_Out.ToCharArray))
        FS.Write(buff, 0, 14)
        Finally
            FS.Close()
        End Try
    End Sub

    Sub tpReadShifts(ByVal FileName As String)
        Dim Line As String
        Dim Shift As Integer
        Dim Recs As String()
        Dim Fields As String()
        Dim i As Object
        Dim iShift As Integer


        Line = ReadFile(FileName)
        Recs = Split(Line, vbCrLf)
        iShift = 0
        Shift = 2
        While Shift < Recs.GetUpperBound(0) - 1
            ' Removes the first and last characters and then any remaining double quotes, so a
            ' line "Day" becomes Day.
            ShiftName(iShift) = Recs(Shift).Substring(1)
            ShiftName(iShift) = ShiftName(iShift).Substring(0, ShiftName(iShift).Length - 1)
            ShiftName(iShift) = ShiftName(iShift).Replace(Chr(34), "")
            Shift += 1
            For i = 0 To 6
                Fields = Split(Recs(Shift), ",")
                Shift += 1
                ' A day is enabled unless its first field is numeric 0 or the literal #FALSE#.
                ShiftDayEnable(iShift * 7 + i) = True
                If IsNumeric(Fields(0)) Then
                    If Fields(0) = 0 Then
                        ShiftDayEnable(iShift * 7 + i) = False
                    End If
                Else
                    If Fields(0) = "#FALSE#" Then
                        ShiftDayEnable(iShift * 7 + i) = False
                    End If
                End If
                Fields(1) = Fields(1).Replace(Chr(34), "")
                Fields(2) = Fields(2).Replace(Chr(34), "")
                ShiftIN(iShift * 7 + i) = TimeValue(Fields(1))
                ShiftOUT(iShift * 7 + i) = TimeValue(Fields(2))
            Next i
            For i = 0 To 6
                Fields = Split(Recs(Shift), ",")
                Shift += 1
                Fields(1) = Fields(1).Replace(Chr(34), "")
                Fields(0) = Fields(0).Replace(Chr(34), "")
                ShiftLunchIN(iShift * 7 + i) = TimeValue(Fields(1))
                ShiftLunchOUT(iShift * 7 + i) = TimeValue(Fields(0))
            Next i
            Shift += 1
            Shift += 1
            iShift += 1
        End While
    End Sub

    ''' <summary>
    ''' FileName is not used; the path is always Trans.trn under tpDataPath.Root. An RN of -1 asks
    ''' for the last record.
    ''' </summary>
    Function tpGetTrans(ByVal FileName As String, ByRef RN As Integer) As tpTransaction_Rec
        Dim rec As String
        Dim Recs() As String

        Recs = Split(ReadFile(tpDataPath.Root & "\Trans\" & "Trans.trn"), vbCrLf)

        If RN = -1 Then
            ' An empty or missing file splits into a single element, so RN becomes -1 and the
            ' result is the default record.
            If Recs.GetUpperBound(0) = 0 Then
                RN = -1
                Exit Function
            Else
                ' The last element is the empty remainder after the final CRLF. For example, 3
                ' lines give 4 elements, and RN = 2.
                RN = Recs.GetUpperBound(0) - 1 'Changed 6-6-07 From length
                rec = Recs(RN)
            End If
        Else
            ' RN equal to UpperBound selects that empty remainder and returns a default record.
            If RN > Recs.GetUpperBound(0) Then
                RN = -1
                Exit Function
            End If
            rec = Recs(RN)
        End If
        tpGetTrans = tpFillTransRec(rec)
    End Function

    ''' <summary>
    ''' The 11 widths total 40 characters. A non-empty line shorter than that throws from Substring,
    ''' and the exception reaches the caller.
    ''' </summary>
    Function tpFillTransRec(ByVal record As String) As tpTransaction_Rec
        Dim Col, Field As Integer
        Dim dat As String
        Dim i As Object
        Dim FieldLengths As Integer() = {4, 1, 15, 8, 5, 2, 1, 1, 1, 1, 1}

        If record.Length > 0 Then
            Col = 0
            For i = 0 To FieldLengths.GetUpperBound(0)
                dat = record.Substring(Col, FieldLengths(i))
                Select Case i
                    Case 0
                        tpFillTransRec.ID = dat
                    Case 1
                        tpFillTransRec.Status = dat
                    Case 2
                        tpFillTransRec.Name = dat
                    Case 3
                        tpFillTransRec.DateStr = dat
                    Case 4
                        tpFillTransRec.Time = dat
                    Case 5
                        tpFillTransRec.Type = dat
                    Case 6
                        tpFillTransRec.OnTime = dat
                    Case 7
                        tpFillTransRec.Dept = dat
                    Case 8
                        tpFillTransRec.Shift = dat
                    Case 9
                        tpFillTransRec.Company = dat
                    Case 10
                        tpFillTransRec.Snap_To = dat
                End Select
                Col = Col + FieldLengths(i)
            Next i
        End If
    End Function

    ''' <summary>
    ''' An RN of -1 puts the new record in the final split element, which is the empty remainder, so
    ''' the record is appended. The fields are joined without padding, so each one must already have
    ''' its exact width.
    ''' </summary>
    Function tpPutTrans(ByVal Trans As tpTransaction_Rec, ByVal FileName As String, ByVal RN As Integer) As Boolean
        Dim iRec As String
        Dim TR As String()
        Dim aw As StreamWriter
        Dim oRec As String
        Dim Recs() As String
        Dim i As Object

        iRec = ReadFile(FileName)
        Recs = Split(iRec, vbCrLf)
        With Trans
            If RN = -1 Then
                RN = Recs.GetUpperBound(0)
            End If
            Recs(RN) = .ID & .Status & .Name & .DateStr & .Time & .Type & .OnTime & .Dept & .Shift & .Company & .Snap_To & .Station
        End With
        ' Every element is rewritten with a line terminator except a last one that is empty. For
        ' example, "A", "B", "" with RN = -1 becomes A, B, new, each on its own line.
        aw = New StreamWriter(FileName, False, System.Text.Encoding.Default)
        For i = 0 To Recs.GetUpperBound(0)
            If i < Recs.GetUpperBound(0) Or Recs(i) <> "" Then aw.WriteLine(Recs(i))
        Next i
        aw.Close()
        tpPutTrans = True
    End Function


End Module
