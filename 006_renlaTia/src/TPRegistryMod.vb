''' <summary>
''' Keeps the program's data-path settings in the current user's registry hive and exposes them
''' through the shared TPDataPath record. TPGetRegistryEntries runs first. It makes sure the base
''' key chain exists through CreateRegistryPathKeys, then TPGetDataPath fills TPDataPath from the
''' numbered values "0" to "9" and derives the drive, its network UNC path and the database file.
''' TPUpdateDataPathRegistry writes the record out as numbered values, so it relies on TPDataPath
''' having been filled. Two small readers return a backup location and a serial number, falling back
''' to an empty string on any exception.
''' </summary>
Module TPRegistryMod

#Region "Windows API declarations"
  ''' <summary>
  ''' Ansi entry point of the network-connection lookup; the caller supplies a preallocated string
  ''' buffer and its length, and the remote name of the mapped local drive is written into that
  ''' buffer.
  ''' </summary>
  Declare Ansi Function WNetGetConnection Lib "mpr.dll" Alias "WNetGetConnectionA" (ByVal lpszLocalName As String, ByVal lpszRemoteName As String, ByRef cbRemoteName As Integer) As Integer

#End Region

#Region "Structures"
  ''' <summary>
  ''' Root holds registry value "0" and Root1 to Root9 hold values "1" to "9"; Drive, UNC and
  ''' Database are derived from Root by TPGetDataPath rather than read from the registry.
  ''' </summary>
  Public Structure TPDataPath_Rec
    Dim Drive As String

    Dim Root As String 'Path of original root dir sent to registry
    Dim UNC As String  'Full UNC path to DataPath.Root
    Dim Database As String

    Dim Root1 As String 'Used for paths in addition to the orginal root
    Dim Root2 As String
    Dim Root3 As String
    Dim Root4 As String
    Dim Root5 As String
    Dim Root6 As String
    Dim Root7 As String
    Dim Root8 As String
    Dim Root9 As String
  End Structure
#End Region

#Region "Root Declarations"
  ''' <summary>
  ''' Module-wide record shared by TPGetDataPath, which fills it, and TPUpdateDataPathRegistry,
  ''' which saves it.
  ''' </summary>
  Public TPDataPath As TPDataPath_Rec
#End Region


#Region "Registry"
  Public Sub TPGetRegistryEntries()
    ' Verify the Registry has the necessary keys to use the data file
    Dim Success As Boolean
    Success = CreateRegistryPathKeys("Software\ZalvaRex Corporation\Time and Attendance IV\", "CurrentUser")
    ' End stops the whole application, so nothing after this runs when either step fails.
    If Success = False Then
      MsgBox("Error creating 'CurrentUser' Registry keys.   Check the registry permissions for this login.", MsgBoxStyle.Critical)
      End
    End If

    ' Upgrades from older versions won't have a registry path to the data,
    ' so they must be found and updated in the registry
    Success = TPGetDataPath()
    If Success = False Then
      MsgBox("Error creating or retrieving datapath from 'CurrentUser' Registry keys.   Check the registry permissions for this login.", MsgBoxStyle.Critical)
      End
    End If
  End Sub

  Function tpGetBackupLocation() As String
    Dim RegistryPath As String
    Dim RegKey As Microsoft.Win32.RegistryKey
    Dim strBackupLocation As String

    Try
      RegistryPath = "Software\ZalvaRex Corporation\Time and Attendance IV\"
      RegKey = My.Computer.Registry.CurrentUser.OpenSubKey(RegistryPath, False)
      ' OpenSubKey returns Nothing when the key is absent, so GetValue then throws and the Catch
      ' yields an empty string.
      strBackupLocation = CStr(RegKey.GetValue("Backup Location", ""))
      RegKey.Close()
    Catch
      strBackupLocation = ""
    End Try

    tpGetBackupLocation = strBackupLocation
  End Function

  Function tpGetSerialNumber() As String
    Dim RegistryPath As String
    Dim RegKey As Microsoft.Win32.RegistryKey
    Dim strSerialNumber As String

    Try
      RegistryPath = "Software\ZalvaRex Corporation\AccessPilot\Registration"
      ' Read-only lookup in the machine-wide hive; a missing key ends in the Catch and an empty
      ' string.
      RegKey = My.Computer.Registry.LocalMachine.OpenSubKey(RegistryPath, False)
      strSerialNumber = CStr(RegKey.GetValue("Serial Number", ""))
    Catch
      strSerialNumber = ""
    End Try

    tpGetSerialNumber = strSerialNumber
  End Function

  Private Function CreateRegistryPathKeys(ByVal RegPath As String, ByVal RegType As String) As Boolean
    Dim RegistryPaths() As String

    ' Only the current-user hive is handled; any other RegType leaves the function's default
    ' result of False.
    If RegType = "CurrentUser" Then
      ' Example: "Software\A\B\" splits into "Software", "A", "B" and an empty last piece from the
      ' trailing backslash, which the check below skips.
      RegistryPaths = RegPath.Split("\"c)
      Dim CheckPath As String = ""
      Dim PrevCheckPath As String = ""
      Dim RegKey As Microsoft.Win32.RegistryKey = Nothing
      For i As Integer = 0 To RegistryPaths.GetUpperBound(0)
        If RegistryPaths(i) <> "" Then
          CheckPath &= RegistryPaths(i)
          ' The top "Software" key is taken as existing, so only deeper levels are opened or
          ' created.
          If CheckPath <> "Software" Then
            If RegKey IsNot Nothing Then RegKey.Close()
            RegKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(CheckPath, True)
            ' When a level is missing, its parent (the previous cumulative path) is opened
            ' writable and the child is created there; that parent stays in RegKey and is closed
            ' on the next level or after the loop.
            If RegKey Is Nothing Then
              RegKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(PrevCheckPath, True)
              RegKey.CreateSubKey(RegistryPaths(i)).Close()
            End If
          End If
          PrevCheckPath = CheckPath
          CheckPath &= "\"
        End If
      Next
      RegKey.Close()

      ' Successfully created the path
      CreateRegistryPathKeys = True
    End If

  End Function

  ''' <summary>
  ''' Reads a value and, when it equals the type's sentinel (0, "" or the string "False"), stores
  ''' RegDefValue and returns it instead; a missing key returns the sentinel, and a category other
  ''' than "CurrentUser" returns Nothing.
  ''' </summary>
  Private Function GetRegEntry(ByVal RegCatagory As String, ByVal RegPath As String, _
                               ByVal RegEntry As String, _
                               ByVal RegDefValue As Object, _
                               ByVal RegType As String) As Object
    Dim RegEntryValue As Object
    Dim RegValue As Object
    Dim RegKey As Microsoft.Win32.RegistryKey

    Select Case RegType
      Case Is = "Integer"
        RegEntryValue = 0
      Case Is = "String"
        RegEntryValue = ""
      Case Is = "Boolean"
        RegEntryValue = "False"
    End Select

    If RegCatagory = "CurrentUser" Then
      RegKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(RegPath, True)
      If (RegKey IsNot Nothing) Then
        RegValue = RegKey.GetValue(RegEntry, RegEntryValue)
        If RegValue = RegEntryValue Then
          RegKey.SetValue(RegEntry, RegDefValue)
          RegEntryValue = RegDefValue
        Else
          RegEntryValue = RegValue
        End If
        RegKey.Close()
      End If

      GetRegEntry = RegEntryValue
    End If
  End Function

#End Region

#Region "DataPath"
  Function TPGetDataPath() As Boolean
    Dim RegistryPath As String
    Dim PathLen As Integer
    Dim RetVal As Integer
    Dim NetPath As String

    RegistryPath = "Software\ZalvaRex Corporation\Time and Attendance IV\DataPath\"
    If CreateRegistryPathKeys(RegistryPath, "CurrentUser") = False Then
      Return False
    End If

    ' Opened writable after CreateRegistryPathKeys has ensured that the DataPath key chain exists.
    Dim RegKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(RegistryPath, True)
    If RegKey Is Nothing Then
      Return False
    End If

    'Retrieve data path
    TPDataPath.Root = CStr(RegKey.GetValue("0", ""))
    TPDataPath.Root1 = CStr(RegKey.GetValue("1", ""))
    TPDataPath.Root2 = CStr(RegKey.GetValue("2", ""))
    TPDataPath.Root3 = CStr(RegKey.GetValue("3", ""))
    TPDataPath.Root4 = CStr(RegKey.GetValue("4", ""))
    TPDataPath.Root5 = CStr(RegKey.GetValue("5", ""))
    TPDataPath.Root6 = CStr(RegKey.GetValue("6", ""))
    TPDataPath.Root7 = CStr(RegKey.GetValue("7", ""))
    TPDataPath.Root8 = CStr(RegKey.GetValue("8", ""))
    TPDataPath.Root9 = CStr(RegKey.GetValue("9", ""))

    'No data path found in the registry
    If TPDataPath.Root = "" Then
      TPDataPath.Database = ""
      TPDataPath.Drive = ""
      TPDataPath.Root = ""
      TPDataPath.UNC = ""
      RegKey.Close()
      Return True
    End If
    RegKey.Close()

    'Prepare buffer.
    NetPath = New String(" ", 260)
    'Set buffer size.
    PathLen = 260

    ' Example: Root "H:\Data" gives the path root "H:\" and, with the backslash removed, the drive
    ' "H:".
    TPDataPath.Drive = IO.Path.GetPathRoot(TPDataPath.Root).Replace("\", "") 'Expected to have only one drive letter
    'Retrieve the UNC path of the drive
    RetVal = WNetGetConnection(TPDataPath.Drive, NetPath, PathLen)
    ' The fixed 260-character buffer comes back padded, so its padding is stripped before the
    ' result is stored as the UNC path.
    NetPath = Trim(NetPath)
    NetPath = TPTrimNull(NetPath)
    TPDataPath.UNC = NetPath

    ' Example: Root "H:\Data" gives "H:\Data\tpData.mdb".
    TPDataPath.Database = System.IO.Path.Combine(TPDataPath.Root, "tpData.mdb")

    Return True
  End Function

  ''' <summary>
  ''' Requires TPDataPath to be filled first. The key is opened without being created, so SetValue
  ''' throws on a Nothing key if that path is absent.
  ''' </summary>
  Function TPUpdateDataPathRegistry() As Boolean
    Dim RegistryPath As String
    Dim RegKey As Microsoft.Win32.RegistryKey

    RegistryPath = "Software\ZalvaRex Corporation\AccessPilot\DataPath\"

    RegKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(RegistryPath, True)

    'Save the original root path to the registry
    RegKey.SetValue("0", TPDataPath.Root)

    'Save the additional data paths
    Dim RootIndex As String = CStr(1)
    ' Non-empty extra roots are packed into consecutive value names starting at "1", so gaps
    ' disappear: Root1 "", Root2 "X" and Root3 "Y" save "1"=X and "2"=Y and leave RootIndex at
    ' "3".
    If TPDataPath.Root1 <> "" Then
      RegKey.SetValue(RootIndex, TPDataPath.Root1)
      RootIndex = CStr(CDbl(RootIndex) + 1)
    End If
    If TPDataPath.Root2 <> "" Then
      RegKey.SetValue(RootIndex, TPDataPath.Root2)
      RootIndex = CStr(CDbl(RootIndex) + 1)
    End If
    If TPDataPath.Root3 <> "" Then
      RegKey.SetValue(RootIndex, TPDataPath.Root3)
      RootIndex = CStr(CDbl(RootIndex) + 1)
    End If
    If TPDataPath.Root4 <> "" Then
      RegKey.SetValue(RootIndex, TPDataPath.Root4)
      RootIndex = CStr(CDbl(RootIndex) + 1)
    End If
    If TPDataPath.Root5 <> "" Then
      RegKey.SetValue(RootIndex, TPDataPath.Root5)
      RootIndex = CStr(CDbl(RootIndex) + 1)
    End If
    If TPDataPath.Root6 <> "" Then
      RegKey.SetValue(RootIndex, TPDataPath.Root6)
      RootIndex = CStr(CDbl(RootIndex) + 1)
    End If
    If TPDataPath.Root7 <> "" Then
      RegKey.SetValue(RootIndex, TPDataPath.Root7)
      RootIndex = CStr(CDbl(RootIndex) + 1)
    End If
    If TPDataPath.Root8 <> "" Then
      RegKey.SetValue(RootIndex, TPDataPath.Root8)
      RootIndex = CStr(CDbl(RootIndex) + 1)
    End If
    If TPDataPath.Root9 <> "" Then
      RegKey.SetValue(RootIndex, TPDataPath.Root9)
      RootIndex = CStr(CDbl(RootIndex) + 1)
    End If

    ' The remaining slots up to "9" are blanked so stale entries from an earlier save do not
    ' survive; in the example, "3" to "9" become empty, and with all nine roots filled RootIndex
    ' is "10" and the loop does not run.
    For i As Integer = CInt(RootIndex) To 9
      RegKey.SetValue(RootIndex, "")
      RootIndex = CStr(CDbl(RootIndex) + 1)
    Next

    RegKey.Close()

    Return True
  End Function

#End Region


End Module
