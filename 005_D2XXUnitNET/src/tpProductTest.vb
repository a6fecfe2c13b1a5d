' Reads a serial number from TPSerialNo.txt in the application's base directory and stores it,
' zero-padded, in the shared tpSerialNumber field, returning True only when the file held a number
' from 0 up to but not including 99999.
Option Strict Off
Option Explicit On
Module tpProductTest
    Public tpUserName As String
    Public tpSerialNumber As String

    Public Function SetProductionSerialNumber() As Boolean
        Dim sr As IO.StreamReader
        Dim FileNo As String
        Dim Valid_File As Boolean = False

        '' check for new serial number
        FileNo = AppDomain.CurrentDomain.BaseDirectory & "TPSerialNo.txt"
        sr = New IO.StreamReader(FileNo)
        Dim d As String = sr.ReadToEnd
        sr.Close()
        ' Double quotes are removed so that a value saved as a quoted string still passes
        ' IsNumeric.
        d = d.Replace("""", "")
        If IsNumeric(d) Then
            If CDbl(d) < 99999 And CDbl(d) >= 0 Then
                ' The padding is applied to the file text as read, not to the parsed number, so
                ' "42" becomes "00042".
                tpSerialNumber = d.PadLeft(5, "0"c)
                Valid_File = True
            Else
                MsgBox("Invalid Serial Number in Serial Number file.", MsgBoxStyle.Critical)
            End If
        Else
            MsgBox("Invalid Serial Number in Serial Number file.", MsgBoxStyle.Critical)
        End If

        Return Valid_File

    End Function

End Module
