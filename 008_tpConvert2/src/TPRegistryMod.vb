' Keeps the program's data-folder settings in the current user's registry. TPGetRegistryEntries
' runs at startup: it makes sure the product's key path exists, then calls TPGetDataPath.
' TPGetDataPath fills the shared TPDataPath record from values "0" to "9" and works out the drive,
' its network UNC path and the database file. TPUpdateDataPathRegistry writes that record back.
' Both data-path routines use the same DataPath subkey, and the writer opens it without creating
' it, so it needs TPGetDataPath to have run first.
Imports System.Runtime.InteropServices
Module TPRegistryMod
    ''' <summary>
    ''' ANSI entry point. lpszRemoteName must be a buffer the caller has already allocated, and
    ''' cbRemoteName carries that buffer's size in and out.
    ''' </summary>
    Public Declare Function WNetGetConnection Lib "mpr.dll" Alias _
    "WNetGetConnectionA" (ByVal lpszLocalName As String, ByVal _
    lpszRemoteName As String, ByRef cbRemoteName As Int32) As Int32


    ''' <summary>
    ''' Root holds registry value "0" and Root1 to Root9 hold values "1" to "9". Drive, UNC and
    ''' Database are derived from Root by TPGetDataPath and are never read from the registry.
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
    End Structure

    Public colUpperBoundVisibleDGVTrans As Integer

    Public TPDataPath As TPDataPath_Rec

    Public Sub TPGetRegistryEntries()

        ' End stops the whole application at once when either step reports failure.
        If Not CreateRegistryPathKeys("Software\ZalvaRex Corporation\Time and Attendance IV", "CurrentUser") Then
            MsgBox("Error creating 'CurrentUser' Registry keys.   Check the registry permissions for this login.", MsgBoxStyle.Critical)
            End
        End If

        If Not TPGetDataPath() Then
            MsgBox("Error creating or retrieving datapath from 'CurrentUser' Registry keys.   Check the registry permissions for this login.", MsgBoxStyle.Critical)
            End
        End If

    End Sub
    ''' <summary>
    ''' Creates each missing level of RegPath under HKEY_CURRENT_USER, one segment at a time. For
    ''' example, "Software\ZalvaRex Corporation\Time and Attendance IV" splits into three parts:
    ''' "Software" is never opened or created, then "ZalvaRex Corporation" is created under
    ''' "Software" if absent, then the last part is created under that. Empty segments, such as the
    ''' one a trailing backslash leaves, are ignored. Only "CurrentUser" returns True; any other
    ''' RegType falls through and returns False.
    ''' </summary>
    Public Function CreateRegistryPathKeys(ByVal RegPath As String, ByVal RegType As String) As Boolean
        Dim Key As Microsoft.Win32.RegistryKey
        Dim ref() As String
        Dim i As Integer
        Dim x As String
        Dim RegNew As String

        Key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("", True)

        If RegType = "CurrentUser" Then
            ref = RegPath.Split("\")
            x = "" : RegNew = ""
            For i = 0 To ref.GetUpperBound(0)
                If ref(i) <> "" Then
                    x = x & ref(i)
                    If x <> "Software" Then
                        If Key IsNot Nothing Then Key.Close()
                        Key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(x, True)
                        If Key Is Nothing Then
                            ' RegNew still holds the parent path built in the previous pass, so
                            ' the missing child is created under it.
                            Key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(RegNew, True)
                            Key.CreateSubKey(ref(i)).Close()
                        End If
                    End If
                    RegNew = x
                    x = x & "\"
                End If
            Next
            Key.Close()
            Return True
        End If

    End Function
    Private Function GetRegEntry(ByVal RegCatagory As String, ByVal RegPath As String, ByVal RegEntry As String, ByVal RegDefValue As Object, ByVal RegType As String) As Object
        'This function attempts to lookup the parameters to be used in time computations which
        'are stored in the registry.  If for some reason the entry is not found or has a null
        'value, the parameter will be set to the Default value passed to the operation

        Dim Key As Microsoft.Win32.RegistryKey
        Dim RegValue As Object
        ' RegNull is both the default handed to GetValue and the marker for "not set". A stored
        ' value equal to it, such as 0 for "Integer", is therefore treated as missing and replaced
        ' by RegDefValue.
        Dim RegNull As Object = 0

        Select Case RegType
            Case "Integer"
                RegNull = 0
            Case "String"
                RegNull = ""
            Case "Boolean"
                RegNull = "False"
        End Select

        GetRegEntry = RegNull

        If RegCatagory = "CurrentUser" Then
            Key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(RegPath, True)

            If Not Key Is Nothing Then
                RegValue = Key.GetValue(RegEntry, RegNull) 'Obtain value in registry
                ' Late-bound comparison. It works because RegNull and the stored value are
                ' compared by value, not by type.
                If RegValue = RegNull Then
                    Key.SetValue(RegEntry, RegDefValue) 'Set value to default
                    GetRegEntry = RegDefValue
                Else
                    GetRegEntry = RegValue 'Value found in registry
                End If
                Key.Close()
            End If
        End If
    End Function
    ''' <summary>
    ''' Reads "Data Path" from the key without "IV" in its name. A missing key or any exception
    ''' gives "".
    ''' </summary>
    Public Function tpGetOldDataPath() As String
        Dim Key As Microsoft.Win32.RegistryKey
        Dim ZalvaRexDataPath As String
        Dim RegPath As String

        Try
            RegPath = "Software\ZalvaRex Corporation\Time and Attendance\"
            Key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(RegPath, True)
            If Key Is Nothing Then
                tpGetOldDataPath = ""
            Else
                ZalvaRexDataPath = Key.GetValue("Data Path", "") 'Obtain value in registry
                Key.Close()
                tpGetOldDataPath = ZalvaRexDataPath
            End If
        Catch
            tpGetOldDataPath = ""
        End Try
    End Function
    Public Function TPGetDataPath() As Boolean
        Dim Key As Microsoft.Win32.RegistryKey
        Dim RegPath As String
        Dim RootUNCLen As Integer, tmpUNC As String

        RegPath = "Software\ZalvaRex Corporation\Time and Attendance IV\DataPath\"

        If Not CreateRegistryPathKeys(RegPath, "CurrentUser") Then Return False

        Key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(RegPath, True)
        If Key Is Nothing Then Return False

        ' Values that are absent come back as "", so a fresh key produces an empty record.
        TPDataPath.Root = Key.GetValue("0", "") 'Obtain value in registry
        TPDataPath.Root1 = Key.GetValue("1", "")
        TPDataPath.Root2 = Key.GetValue("2", "")
        TPDataPath.Root3 = Key.GetValue("3", "")
        TPDataPath.Root4 = Key.GetValue("4", "")
        TPDataPath.Root5 = Key.GetValue("5", "")
        TPDataPath.Root6 = Key.GetValue("6", "")
        TPDataPath.Root7 = Key.GetValue("7", "")
        TPDataPath.Root8 = Key.GetValue("8", "")
        TPDataPath.Root9 = Key.GetValue("9", "")
        ' An empty root means no data path has been set. The derived fields are cleared and the
        ' call still counts as success.
        If TPDataPath.Root = "" Then
            TPDataPath.Database = ""
            TPDataPath.Drive = ""
            TPDataPath.Root = ""
            TPDataPath.UNC = ""
            Key.Close()
            Return True
        End If

        Key.Close()

        tmpUNC = Space(260)  'Allocate buffer space
        RootUNCLen = 260
        ' Gives the drive in the form WNetGetConnection expects. For example, "M:\Data\" gives the
        ' root "M:\", which becomes "M:".
        TPDataPath.Drive = System.IO.Path.GetPathRoot(TPDataPath.Root)
        TPDataPath.Drive = TPDataPath.Drive.Replace("\", "")
        ' The return code is not checked. When the drive is not mapped, the space-filled buffer
        ' trims to "", so UNC ends up empty.
        Dim RetCode As Int32 = WNetGetConnection(TPDataPath.Drive, tmpUNC, _
                                        RootUNCLen)

        tmpUNC = Trim$(tmpUNC)
        tmpUNC = tpTrimNull(tmpUNC.Replace(vbNullChar, ""))
        TPDataPath.UNC = tmpUNC
        ' Plain concatenation, so Root must already end in a path separator.
        TPDataPath.Database = TPDataPath.Root & "tpData.mdb"
        Return True
    End Function
    Public Function TPUpdateDataPathRegistry() As Boolean
        Dim RegPath As String
        Dim Key As Microsoft.Win32.RegistryKey
        Dim i As String

        RegPath = "Software\ZalvaRex Corporation\Time and Attendance IV\DataPath\"

        Key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(RegPath, True)

        Key.SetValue("0", TPDataPath.Root) 'Save House Data Path to registry

        ' i is a String. i += 1 adds numerically and stores the result back as text, so the value
        ' names run "1", "2" and so on.
        i = 1
        ' Non-empty roots are packed into consecutive names. For example, with Root1 = "", Root2 =
        ' "A" and Root3 = "B", value "1" gets "A", "2" gets "B" and i ends at "3".
        If TPDataPath.Root1 <> "" Then
            Key.SetValue(i, TPDataPath.Root1)
            i += 1
        End If
        If TPDataPath.Root2 <> "" Then
            Key.SetValue(i, TPDataPath.Root2)
            i += 1
        End If
        If TPDataPath.Root3 <> "" Then
            Key.SetValue(i, TPDataPath.Root3)
            i += 1
        End If
        If TPDataPath.Root4 <> "" Then
            Key.SetValue(i, TPDataPath.Root4)
            i += 1
        End If
        If TPDataPath.Root5 <> "" Then
            Key.SetValue(i, TPDataPath.Root5)
            i += 1
        End If
        If TPDataPath.Root6 <> "" Then
            Key.SetValue(i, TPDataPath.Root6)
            i += 1
        End If
        If TPDataPath.Root7 <> "" Then
            Key.SetValue(i, TPDataPath.Root7)
            i += 1
        End If
        If TPDataPath.Root8 <> "" Then
            Key.SetValue(i, TPDataPath.Root8)
            i += 1
        End If
        If TPDataPath.Root9 <> "" Then
            Key.SetValue(i, TPDataPath.Root9)
            i += 1
        End If
        ' Blanks every value from the next free name up to "9", so entries left from an earlier,
        ' longer list are cleared.
        For j As Integer = i To 9
            Key.SetValue(i, "")
            i += 1
        Next
        Key.Close()
        Return True

    End Function
End Module
