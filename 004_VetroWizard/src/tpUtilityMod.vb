''' <summary>
''' Holds small text and file helpers: stripping carriage returns and line feeds from a string,
''' writing a string array to a file as CRLF-terminated lines, reading a whole file into one string,
''' and zero-padding a dotted IPv4 address. tpWriteFile uses Trim_CRLF on each element, so embedded
''' line breaks never split one entry across lines.
''' </summary>
Public Module tpUtilityMod

    Function Trim_CRLF(ByVal StrIn As String) As String
        If StrIn <> "" Then
            StrIn = StrIn.Replace(vbLf, "")
            StrIn = StrIn.Replace(vbCr, "")
        End If
        Return StrIn
    End Function

    Function tpWriteFile(ByVal FileName As String, ByVal fc() As String)
        Dim lc As String
        ' Append is False, so any existing file is overwritten; the writer is opened before the
        ' Try, so a failure to create the file reaches the caller rather than the message box.
        Dim sw As New IO.StreamWriter(FileName, False, System.Text.Encoding.Default)
        sw.NewLine = vbCrLf
        Try
            Dim i As Integer
            For i = 0 To fc.GetUpperBound(0)
                ' Elements that are empty once line breaks are removed are skipped, so the file
                ' never contains blank lines.
                lc = Trim_CRLF(fc(i))
                If lc <> "" Then
                    sw.WriteLine(Trim_CRLF(fc(i)))
                End If
            Next
            sw.Close()
        Catch ex As Exception
            MsgBox("Error Writing: " + FileName, MsgBoxStyle.Critical)
        Finally
            sw.Dispose()
        End Try
    End Function

    Function tpReadFile(ByVal FileName As String) As String

        ' Only a failure during reading shows a message; a failure to open the file, such as a
        ' missing path, falls to the outer handler and silently returns an empty string.
        Try
            Dim sr As New IO.StreamReader(FileName, System.Text.Encoding.Default)
            Try
                tpReadFile = sr.ReadToEnd()
            Catch ex As Exception
                MsgBox("Error Reading: " + FileName, MsgBoxStyle.Critical)
                tpReadFile = ""
            Finally
                sr.Close()
            End Try

        Catch ex As Exception
            tpReadFile = ""
        End Try

    End Function
    Function FormatIPAddress(ByVal IPAddress As String) As String
        Dim Chunk() As String = IPAddress.Split(CChar("."))
        If Chunk.GetUpperBound(0) = 3 Then
            Return Chunk(0).PadLeft(3, "0"c) + "." + Chunk(1).PadLeft(3, "0"c) + "." + Chunk(2).PadLeft(3, "0"c) + "." + Chunk(3).PadLeft(3, "0"c)
        End If
        Return "000.000.000.000"
    End Function


End Module
