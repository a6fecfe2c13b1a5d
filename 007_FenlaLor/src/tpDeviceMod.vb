Imports System.IO

''' <summary>
''' What the device dialogs share: the files a Vetro clock leaves on its USB drive, the manual
''' import of an exported transaction file, and the iButton ROM id as it is shown.
''' </summary>
Module tpDeviceMod

    ''' <summary>
    ''' Set by Import Transactions while DiaUSBDataImport reads tpManualImportFile instead of the
    ''' drive.
    ''' </summary>
    Public tpManualImport_F As Boolean = False
    Public tpManualImportFile As String = ""

    Public tpAnswer As String

    ''' <summary>
    ''' One line of a Vetro setup file: enable flag, user ID, iButton, name.
    ''' </summary>
    Public Structure VetroUserRec
        Dim UID As Integer
        Dim IDEnable As Boolean
        Dim iButton As String
        Dim Name As String
    End Structure

    ''' <summary>
    ''' V&lt;serial&gt;.TPS, the clock's employee setup file; Serial gets the clock's serial.
    ''' </summary>
    Public Function IsVetroSetupFile(ByVal F As String, ByRef Serial As String) As Boolean
        Dim N As String = Path.GetFileName(F).ToUpper
        If N.StartsWith("V") AndAlso N.EndsWith(".TPS") AndAlso N.Length > 5 Then
            Serial = N.Substring(1, N.Length - 5)
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' V&lt;serial&gt;A.TPD, the clock's punch file; Serial gets the clock's serial.
    ''' </summary>
    Public Function IsVetroDataFile(ByVal F As String, ByRef Serial As String) As Boolean
        Dim N As String = Path.GetFileName(F).ToUpper
        If N.StartsWith("V") AndAlso N.EndsWith("A.TPD") AndAlso N.Length > 6 Then
            Serial = N.Substring(1, N.Length - 6)
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Moves a file that was read into the drive's Archive folder, stamped with the time, so it is
    ''' not read again.
    ''' </summary>
    Public Sub tpArchiveVetroFile(ByVal F As String)
        Dim A As String = Path.Combine(Path.GetDirectoryName(F), "Archive")
        If Not Directory.Exists(A) Then Directory.CreateDirectory(A)
        File.Move(F, Path.Combine(A, Path.GetFileName(F) & "." & Format(Now, "yyyyMMddHHmmss")))
    End Sub

    ''' <summary>
    ''' The value of a hex string, e.g. "5E" gives 94.
    ''' </summary>
    Public Function HexVal(ByVal S As String) As Integer
        Return Convert.ToInt32(S, 16)
    End Function

    ''' <summary>
    ''' The eight ROM bytes as hex, each preceded by Prefix and separated by Separator. Reverse
    ''' gives the order printed on the iButton: CRC first, family code last.
    ''' </summary>
    Public Function FormatROMID(ByVal R() As Short, ByVal Prefix As String, ByVal Separator As String, ByVal Reverse As Boolean) As String
        Dim Parts(7) As String
        For i As Integer = 0 To 7
            Parts(If(Reverse, 7 - i, i)) = Prefix & Hex(R(i) And &HFF).PadLeft(2, "0"c)
        Next
        Return String.Join(Separator, Parts)
    End Function

End Module
