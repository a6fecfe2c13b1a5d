''' <summary>
''' The program's own folder and version (tpAppPath, read by Check_Database_Version and by
''' Get_Station_Info_From_Database for the Network.mdb template), and Trim_CRLF as 004's
''' tpUtilityMod has it (that module's tpWriteFile would clash with tpASCIIFileMod's).
''' </summary>
Module tpAppPathMod

    Public tpAppPath As TPAppPath_Rec

    Public Structure TPAppPath_Rec
        Dim AppName As String
        Dim Root As String
        Dim AppVersion As String
    End Structure

    Public Sub TPGetAppPath()
        Dim Assem As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()
        Dim AssName As System.Reflection.AssemblyName = Assem.GetName()
        tpAppPath.AppName = AssName.Name
        tpAppPath.AppVersion = AssName.Version.Major & "." & AssName.Version.Minor & AssName.Version.Revision & "  Build: " & AssName.Version.Build
        tpAppPath.Root = System.IO.Path.GetDirectoryName(Assem.Location)
    End Sub

    Function Trim_CRLF(ByVal StrIn As String) As String
        If StrIn <> "" Then
            StrIn = StrIn.Replace(vbLf, "")
            StrIn = StrIn.Replace(vbCr, "")
        End If
        Return StrIn
    End Function

End Module
