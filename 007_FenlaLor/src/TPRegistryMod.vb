' Keeps the program's settings under the current user's registry key: it makes sure the key path
' exists, loads the list of data folders into the shared TPDataPath record and writes it back,
' saves grid column visibility, and reads or writes the cloud settings. TPGetRegistryEntries
' creates the base key and then calls TPGetDataPath. Callers change the folder list with
' TPInsertTPDataPath and save it with TPUpdateDataPathRegistry, which needs the DataPath key that
' TPGetDataPath creates. GetRegEntry and tpSetRegEntry read and write single values, and the cloud
' helpers are built on them. Option Strict Off allows the late-bound Object comparison and the
' String counter arithmetic used below.
Option Strict Off
Option Explicit On
Module TPRegistryMod
	
	'************************************************************
	'*MODULE: TPRegistryMod
	'*PURPOSE: Read and store ZalvaRex data to/from the registry
	'*
	'*LAST MODIFIED ON: Added the "CloudPath"
	'************************************************************
	
    Public TPDataPath As TPDataPath_Rec
    ''' <summary>
    ''' Highest column index, inclusive, whose visibility the two TPSetViewColumn functions save
    ''' from tpColHeadersList.
    ''' </summary>
    Public colUpperBoundVisibleDGVTrans As Integer

    ''' <summary>
    ''' Win32 ANSI call that looks up the network path behind a local device name such as "Z:";
    ''' cbRemoteName passes in the buffer size of lpszRemoteName.
    ''' </summary>
    Declare Function WNetGetConnection Lib "mpr.dll" Alias "WNetGetConnectionA" (ByVal lpszLocalName As String, ByVal lpszRemoteName As String, ByRef cbRemoteName As Integer) As Integer

    ''' <summary>
    ''' Root is the current data folder and Root1 to Root9 are earlier ones, newest first, matching
    ''' registry values "0" to "9"; TPGetDataPath derives Drive, UNC and Database from Root.
    ''' </summary>
    Structure TPDataPath_Rec
        Dim Drive As String
        Dim Root As String
        Dim UNC As String
        Dim Database As String
        Dim Root1 As String
        Dim Root2 As String
        Dim Root3 As String
        Dim Root4 As String
        Dim Root5 As String
        Dim Root6 As String
        Dim Root7 As String
        Dim Root8 As String
        Dim Root9 As String
        Dim currentPayPeriod As Boolean
        Dim CloudPath As String
        Dim ActiveProfileName As String
        Dim ActiveProfileDatabase As String
    End Structure
	
	Sub TPGetRegistryEntries()
		
		' End stops the whole program, so nothing after this sub runs unless both the base key and
		' the data path are available.
		If Not CreateRegistryPathKeys("Software\ZalvaRex Corporation\Time and Attendance IV", "CurrentUser") Then
			MsgBox(MLString.ml_string(1276, "Error creating 'CurrentUser' Registry keys.   Check the registry permissions for this login."), MsgBoxStyle.Critical)
			End
			
		End If
		
		If Not TPGetDataPath() Then
			MsgBox(MLString.ml_string(1277, "Error creating or retrieving datapath from 'CurrentUser' Registry keys.   Check the registry permissions for this login."), MsgBoxStyle.Critical)
			End
			
		End If
		
	End Sub
	
	''' <summary>
	''' Writes each column's AllVisible flag as a value named by its CodeHeader, for indexes 0
	''' through colUpperBoundVisibleDGVTrans. The View Column All key is only opened, not created,
	''' so the result is False when that key is missing or when any write throws.
	''' </summary>
	Public Function TPSetViewColumnAll() As Boolean
		
		Dim iCol As Integer
		Dim RegKeyPath As String
		
		Dim RegKey As Microsoft.Win32.RegistryKey
		Dim RegKeyOpen As Microsoft.Win32.RegistryKey
		
		TPSetViewColumnAll = True
		
		Try
			RegKeyPath = "Software\ZalvaRex Corporation\Time and Attendance IV\View Column All\"
			RegKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(RegKeyPath, True)
			RegKeyOpen = RegKey
			
			If RegKeyOpen Is Nothing Then
				TPSetViewColumnAll = False
				Exit Function
			End If
			
			For iCol = 0 To colUpperBoundVisibleDGVTrans
                RegKeyOpen.SetValue(tpColHeadersList(iCol).CodeHeader, tpColHeadersList(iCol).AllVisible)
            Next iCol
            RegKeyOpen.Close()
        Catch
            TPSetViewColumnAll = False
        End Try

    End Function
	
	''' <summary>
	''' Same as TPSetViewColumnAll, but stores ProVisible under the View Column Profile key.
	''' </summary>
	Public Function TPSetViewColumnProfile() As Boolean
		
        Dim iCol As Integer
		Dim RegKeyPath As String
		
		Dim RegKey As Microsoft.Win32.RegistryKey
		Dim RegKeyOpen As Microsoft.Win32.RegistryKey

		TPSetViewColumnProfile = True

		
		Try
            RegKeyPath = "Software\ZalvaRex Corporation\Time and Attendance IV\View Column Profile\"
            RegKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(RegKeyPath, True)
            RegKeyOpen = RegKey

            If RegKeyOpen Is Nothing Then
                TPSetViewColumnProfile = False
                Exit Function
            End If

            For iCol = 0 To colUpperBoundVisibleDGVTrans
                RegKeyOpen.SetValue(tpColHeadersList(iCol).CodeHeader, tpColHeadersList(iCol).ProVisible)
            Next iCol
            RegKeyOpen.Close()
        Catch
            TPSetViewColumnProfile = False
        End Try

	End Function
	
	''' <summary>
	''' Creates each missing key along RegPath under HKEY_CURRENT_USER, one level at a time. Only
	''' RegType "CurrentUser" is handled; any other value leaves the result at its default False.
	''' Example: "Software\A\B\" splits into Software, A, B and an empty last part that is skipped;
	''' Software is taken as existing, then "Software\A" is opened or created under Software, then
	''' "Software\A\B" under "Software\A".
	''' </summary>
	Public Function CreateRegistryPathKeys(ByVal RegPath As String, ByVal RegType As String) As Boolean
		
		Dim RegKeys() As String
		Dim i As Integer
		Dim Path As String
		Dim KeyName As String
		
		Dim RegKey As Microsoft.Win32.RegistryKey
		RegKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("", True)
		
		If RegType = "CurrentUser" Then
			
			RegKeys = RegPath.Split("\"c)
			
			Path = ""
			KeyName = ""
			For i = 0 To RegKeys.GetUpperBound(0)
				If Not RegKeys(i) = "" Then
					Path = Path & RegKeys(i)
					If Not Path = "Software" Then
						If Not RegKey Is Nothing Then RegKey.Close()
						RegKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(Path, True)
						' The full path failed to open, so open its parent (KeyName, the path
						' built so far) and create just this segment beneath it.
						If RegKey Is Nothing Then
							RegKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(KeyName, True)
							RegKey.CreateSubKey(RegKeys(i)).Close()
						End If
					End If
					' KeyName holds the path without the trailing backslash so the next segment
					' can open it as its parent.
					KeyName = Path
					Path = Path & "\"
				End If
			Next i
			RegKey.Close()
			CreateRegistryPathKeys = True
		End If
		
	End Function
	
	''' <summary>
	''' Returns the stored value, or writes and returns RegDefValue when the entry is absent. The
	''' sentinel chosen from RegType is the GetValue default, so a stored value equal to it is also
	''' replaced by RegDefValue. Example: for "Boolean" the sentinel is the string "False"; a
	''' missing entry reads back "False", so RegDefValue is saved and returned. If the key cannot be
	''' opened, the sentinel itself is returned.
	''' </summary>
	Public Function GetRegEntry(ByVal RegCatagory As String, ByVal RegPath As String, ByVal RegEntry As String, ByVal RegDefValue As Object, ByVal RegType As String) As Object
		
		Dim RegValue As Object
		RegValue = 0
		Dim s As String
		s = RegType
		
		If s = "Integer" Then
			RegValue = 0
		ElseIf s = "String" Then 
			RegValue = ""
		ElseIf s = "Boolean" Then 
			RegValue = "False"
		End If
		
		If RegCatagory = "CurrentUser" Then
			
			Dim RegKey As Microsoft.Win32.RegistryKey
			Dim RegRead As Object
			
			RegKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(RegPath, True)
			If Not RegKey Is Nothing Then
				RegRead = RegKey.GetValue(RegEntry, RegValue)
				' Late-bound Object comparison, allowed by Option Strict Off.
				If RegRead = RegValue Then
					RegKey.SetValue(RegEntry, RegDefValue)
					RegValue = RegDefValue
				Else
					RegValue = RegRead
				End If
				RegKey.Close()
			End If
		End If
		
		GetRegEntry = RegValue
		
	End Function
	
	''' <summary>
	''' Writes RegValue as a string value; False means an exception was raised while opening,
	''' writing or closing the key.
	''' </summary>
	Public Function tpSetRegEntry(ByVal RegCatagory As String, ByVal RegPath As String, ByVal RegEntry As String, ByVal RegValue As String) As Boolean
		
		Dim RegKey As Microsoft.Win32.RegistryKey
		
		tpSetRegEntry = True
		
		Try
			If RegCatagory = "CurrentUser" Then
				RegKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(RegPath, True)
				If Not RegKey Is Nothing Then
					RegKey.SetValue(RegEntry, RegValue)
				End If
				RegKey.Close()
			End If
		Catch
			tpSetRegEntry = False
		End Try
		
	End Function
	
	''' <summary>
	''' GetRegEntry returns the stored string, such as "True", which is converted to Boolean on
	''' return.
	''' </summary>
	Public Function tpGetCloudEnabled() As Boolean
		tpGetCloudEnabled = GetRegEntry("CurrentUser", "Software\ZalvaRex Corporation\Time and Attendance IV\Clock Manager", "Cloud Enabled", False, "Boolean")
	End Function
	
	''' <summary>
	''' Stores the string form of True as Cloud Enabled in the Clock Manager key, the value
	''' tpGetCloudEnabled reads.
	''' </summary>
	Public Function tpSetCloudEnabled() As Boolean
		Dim blnReturn As Boolean
        blnReturn = tpSetRegEntry("CurrentUser", "Software\ZalvaRex Corporation\Time and Attendance IV\Clock Manager", "Cloud Enabled", CStr(True))
		tpSetCloudEnabled = True
	End Function
	
	Public Function tpSetCloudDisabled() As Boolean
		Dim blnReturn As Boolean
        blnReturn = tpSetRegEntry("CurrentUser", "Software\ZalvaRex Corporation\Time and Attendance IV\Clock Manager", "Cloud Enabled", CStr(False))
		tpSetCloudDisabled = True
	End Function
	
	Public Function tpGetCloudPath() As String
		' With an empty default, a missing CloudPath entry is written as empty and read back as
		' empty.
		tpGetCloudPath = GetRegEntry("CurrentUser", "Software\ZalvaRex Corporation\Time and Attendance IV\Cloud", "CloudPath", "", "String")
	End Function
	
	Public Function tpSetCloudPath(ByVal S As String) As Boolean
		Dim blnReturn As Boolean
        blnReturn = tpSetRegEntry("CurrentUser", "Software\ZalvaRex Corporation\Time and Attendance IV\Cloud", "CloudPath", S)
		tpSetCloudPath = blnReturn
	End Function
	
	''' <summary>
	''' Loads the ten folder slots into TPDataPath and, when Root is set, derives Drive, UNC and
	''' Database from it. Returns False only if the DataPath key cannot be created or opened.
	''' </summary>
	Public Function TPGetDataPath() As Boolean

        Dim RegDataPath As String
		
		Dim RegKey As Microsoft.Win32.RegistryKey
		Dim strUNC As String
		Dim nStatus As Integer
		Dim lngLen As Integer
		
        RegDataPath = "Software\ZalvaRex Corporation\Time and Attendance IV\DataPath\"

        If Not CreateRegistryPathKeys(RegDataPath, "CurrentUser") Then
            Return False
        End If
		
        RegKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(RegDataPath, True)

		If RegKey Is Nothing Then
			TPGetDataPath = False
			Exit Function
		End If

        TPDataPath.Root = RegKey.GetValue("0", "")
        TPDataPath.Root1 = RegKey.GetValue("1", "")
        TPDataPath.Root2 = RegKey.GetValue("2", "")
        TPDataPath.Root3 = RegKey.GetValue("3", "")
        TPDataPath.Root4 = RegKey.GetValue("4", "")
        TPDataPath.Root5 = RegKey.GetValue("5", "")
        TPDataPath.Root6 = RegKey.GetValue("6", "")
        TPDataPath.Root7 = RegKey.GetValue("7", "")
        TPDataPath.Root8 = RegKey.GetValue("8", "")
        TPDataPath.Root9 = RegKey.GetValue("9", "")

		' No current folder: clear the derived fields and succeed, so an empty Database tells
		' callers that no database is chosen.
		If TPDataPath.Root = "" Then
			TPDataPath.Database = ""
			TPDataPath.Drive = ""
			TPDataPath.Root = ""
			TPDataPath.UNC = ""
			TPGetDataPath = True
			RegKey.Close()
			Exit Function
		End If
		
        RegKey.Close()

		' 260 spaces give WNetGetConnection a writable buffer, and lngLen tells it that size.
		strUNC = Space(260)
		lngLen = Len(strUNC)
		
		' Example: Root "Z:\Data\" gives the path root "Z:\", and removing the backslash leaves
		' the device name "Z:".
		TPDataPath.Drive = System.IO.Path.GetPathRoot(TPDataPath.Root).Replace("\", "")
		
		nStatus = WNetGetConnection(TPDataPath.Drive, strUNC, lngLen)
		
	    ' The result is trimmed of padding spaces and then passed through TPTrimNull before it is
	    ' kept as UNC.
	    strUNC = Trim(strUNC)
	    strUNC = TPTrimNull(strUNC)
		
	    TPDataPath.UNC = strUNC
        ' Plain concatenation, so Root must end with a backslash, as TPInsertTPDataPath ensures
        ' for the paths it inserts.
        TPDataPath.Database = TPDataPath.Root & "tpData.mdb"

	    TPGetDataPath = True
		
	End Function
	
	''' <summary>
	''' Makes NewPath the data folder (Root) and moves the earlier ones down the list, dropping an
	''' older copy of NewPath.
	''' </summary>
	Public Sub TPInsertTPDataPath(ByVal NewPath As String)
		' The trailing backslash keeps comparisons with stored entries consistent and lets
		' TPGetDataPath append the database file name directly.
		If Not NewPath.EndsWith("\") Then
			NewPath = NewPath + "\"
		End If

		With TPDataPath
			' Shift every slot down by one; the old Root9 is dropped.
			.Root9 = .Root8
			.Root8 = .Root7
			.Root7 = .Root6
			.Root6 = .Root5
			.Root5 = .Root4
			.Root4 = .Root3
			.Root3 = .Root2
			.Root2 = .Root1
			.Root1 = .Root
			.Root = NewPath

			' Only the first older copy is cleared, which leaves a gap that
			' TPUpdateDataPathRegistry closes. Example: Root "C:\A\", Root1 "D:\B\"; inserting
			' "D:\B\" gives Root "D:\B\", Root1 "C:\A\" and Root2 "D:\B\", so Root2 is cleared.
			If .Root1 = NewPath Then
				.Root1 = ""
			ElseIf .Root2 = NewPath Then
				.Root2 = ""
			ElseIf .Root3 = NewPath Then
				.Root3 = ""
			ElseIf .Root4 = NewPath Then
				.Root4 = ""
			ElseIf .Root5 = NewPath Then
				.Root5 = ""
			ElseIf .Root6 = NewPath Then
				.Root6 = ""
			ElseIf .Root7 = NewPath Then
				.Root7 = ""
			ElseIf .Root8 = NewPath Then
				.Root8 = ""
			ElseIf .Root9 = NewPath Then
				.Root9 = ""
			End If
		End With
	End Sub
	
	''' <summary>
	''' Saves TPDataPath into the DataPath key: Root goes to "0", the non-empty older slots are
	''' packed into "1" upward, and the remaining names up to "9" are blanked. The key must already
	''' exist, as created by TPGetDataPath.
	''' </summary>
	Public Function TPUpdateDataPathRegistry() As Boolean
		
		Dim RegDataPath As String
		Dim RegKey As Microsoft.Win32.RegistryKey
		Dim EndLoop As Boolean
		Dim i As String
		
        RegDataPath = "Software\ZalvaRex Corporation\Time and Attendance IV\DataPath\"

		RegKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(RegDataPath, True)
		
		RegKey.SetValue("0", TPDataPath.Root)
		
		' i is a String; with Option Strict Off, i + 1 adds numerically and stores the result back
		' as text, so the value names run "1", "2" and so on.
		i = 1
		
		If TPDataPath.Root1 <> "" Then
			RegKey.SetValue(i, TPDataPath.Root1)
			i = i + 1
		End If
		
		If TPDataPath.Root2 <> "" Then
			RegKey.SetValue(i, TPDataPath.Root2)
			i = i + 1
		End If
		
		If TPDataPath.Root3 <> "" Then
			RegKey.SetValue(i, TPDataPath.Root3)
			i = i + 1
		End If
		
		If TPDataPath.Root4 <> "" Then
			RegKey.SetValue(i, TPDataPath.Root4)
			i = i + 1
		End If
		
		If TPDataPath.Root5 <> "" Then
			RegKey.SetValue(i, TPDataPath.Root5)
			i = i + 1
		End If
		
		If TPDataPath.Root6 <> "" Then
			RegKey.SetValue(i, TPDataPath.Root6)
			i = i + 1
		End If
		
		If TPDataPath.Root7 <> "" Then
			RegKey.SetValue(i, TPDataPath.Root7)
			i = i + 1
		End If
		
		If TPDataPath.Root8 <> "" Then
			RegKey.SetValue(i, TPDataPath.Root8)
			i = i + 1
		End If
		
		If TPDataPath.Root9 <> "" Then
			RegKey.SetValue(i, TPDataPath.Root9)
			i = i + 1
		End If
		
		' Example: with only Root1 and Root3 set, they are written to "1" and "2", i is left at
		' "3", and this loop empties "3" through "9".
		For iCtr As Integer = CInt(i) To 9
			RegKey.SetValue(CStr(i), "")
			i = i + 1
		Next 
		
		RegKey.Close()
		
		EndLoop = True
		' Always True; a failure shows up as an exception instead.
		TPUpdateDataPathRegistry = EndLoop
		
	End Function
	
End Module
