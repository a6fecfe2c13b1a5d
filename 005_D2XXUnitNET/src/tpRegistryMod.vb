' Keeps data-folder settings under HKEY_CURRENT_USER. CreateRegistryPathKeys builds a registry
' path one level at a time, creating any level that is missing. TPInsertTPDataPath pushes a new
' folder onto the front of the ten-slot history in tpDataPath (Root, then Root1 to Root9) and
' removes an older copy of it. TPUpdateDataPathRegistry then writes that history to the DataPath
' key as values "0" to "9". The history is changed in memory first, and the registry is written
' afterwards.
Option Strict Off
Option Explicit On
Module tpRegistryMod

    ''' <summary>
    ''' Returns True after walking the path when RegType is "CurrentUser". For any other RegType
    ''' nothing is created and the function returns its default, False.
    ''' </summary>
    Public Function CreateRegistryPathKeys(ByVal RegPath As String, ByVal RegType As String) As Boolean
        Dim stBPList() As String
        Dim stAccumulativeKey As String
        Dim stPrevAccumulativeKey As String
        Dim ii As Object
        Dim regKey As Microsoft.Win32.RegistryKey

        ' Opens the hive root so that regKey already holds an open key the first time the loop
        ' closes it.
        regKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("", True)


        If RegType = "CurrentUser" Then
            stBPList = RegPath.Split("\"c)
            stAccumulativeKey = ""
            stPrevAccumulativeKey = ""
            ' Example for "\Software\A\B": the split gives "", "Software", "A" and "B". The empty
            ' part is skipped and "Software" is only accumulated. Then "Software\A" is opened, or
            ' created under "Software", and after that "Software\A\B" is handled the same way.
            For ii = 0 To stBPList.GetUpperBound(0)
                If stBPList(ii) <> "" Then	' there might be a leading "\" on the Regkey...
                    ' accumulate the key levels..
                    stAccumulativeKey = stAccumulativeKey & stBPList(ii)
                    If stAccumulativeKey <> "Software" Then
                        regKey.Close()
                        regKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(stAccumulativeKey, True)
                        If regKey Is Nothing Then
                            ' Key Doesn't Exist---So, Create It!
                            regKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(stPrevAccumulativeKey, True)
                            regKey.CreateSubKey(stBPList(ii)).Close()
                        End If
                    End If
                    ' The previous path is saved before the separator is added, so it can be
                    ' opened directly as the parent.
                    stPrevAccumulativeKey = stAccumulativeKey
                    stAccumulativeKey = stAccumulativeKey & "\"
                End If
            Next
            regKey.Close()
            Return True
        End If
        regKey.Close()

    End Function

    Public Sub TPInsertTPDataPath(ByVal NewPath As String)
        ' A trailing backslash is added so that "C:\A" and "C:\A\" compare equal in the duplicate
        ' check below.
        If NewPath.Substring(NewPath.Length - 1, 1) <> "\" Then
            NewPath = NewPath + "\"
        End If

        ' Each entry moves down one slot, starting from the bottom so that no value is overwritten
        ' before it is copied. The old Root9 is discarded.
        tpDataPath.Root9 = tpDataPath.Root8
        tpDataPath.Root8 = tpDataPath.Root7
        tpDataPath.Root7 = tpDataPath.Root6
        tpDataPath.Root6 = tpDataPath.Root5
        tpDataPath.Root5 = tpDataPath.Root4
        tpDataPath.Root4 = tpDataPath.Root3
        tpDataPath.Root3 = tpDataPath.Root2
        tpDataPath.Root2 = tpDataPath.Root1
        tpDataPath.Root1 = tpDataPath.Root
        tpDataPath.Root = NewPath

        ' Only the first older copy is cleared. For example, with Root "C:\A\" and Root1 "C:\B\",
        ' inserting "C:\B" gives Root "C:\B\", Root1 "C:\A\", Root2 "C:\B\", and then Root2 is
        ' emptied.
        If tpDataPath.Root1 = NewPath Then
            tpDataPath.Root1 = ""
        ElseIf tpDataPath.Root2 = NewPath Then
            tpDataPath.Root2 = ""
        ElseIf tpDataPath.Root3 = NewPath Then
            tpDataPath.Root3 = ""
        ElseIf tpDataPath.Root4 = NewPath Then
            tpDataPath.Root4 = ""
        ElseIf tpDataPath.Root5 = NewPath Then
            tpDataPath.Root5 = ""
        ElseIf tpDataPath.Root6 = NewPath Then
            tpDataPath.Root6 = ""
        ElseIf tpDataPath.Root7 = NewPath Then
            tpDataPath.Root7 = ""
        ElseIf tpDataPath.Root8 = NewPath Then
            tpDataPath.Root8 = ""
        ElseIf tpDataPath.Root9 = NewPath Then
            tpDataPath.Root9 = ""
        End If
    End Sub

    Public Function TPUpdateDataPathRegistry() As Boolean
        Dim regkey As Microsoft.Win32.RegistryKey
        Dim stDataPathRegFolder As String
        Dim valueName As String
        Dim ii As Object

        ' The DataPath key must already exist, because OpenSubKey returns Nothing when a key is
        ' missing. CreateRegistryPathKeys can build it level by level.
        stDataPathRegFolder = "Software\ZalvaRex Corporation\Time and Attendance IV\DataPath\"

        '// check for the datapath1 element
        regkey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(stDataPathRegFolder, True)

        regkey.SetValue("0", tpDataPath.Root)

        ' valueName is a String, and Option Strict Off converts it to a number and back for each
        ' increment.
        valueName = 1

        ' Empty history slots are skipped, so the stored values stay consecutive. For example, if
        ' Root1 and Root3 are set and Root2 is empty, Root1 is written as "1" and Root3 as "2".
        If tpDataPath.Root1 <> "" Then
            regkey.SetValue(valueName, tpDataPath.Root1)
            valueName = valueName + 1
        End If

        If tpDataPath.Root2 <> "" Then
            regkey.SetValue(valueName, tpDataPath.Root2)
            valueName = valueName + 1
        End If

        If tpDataPath.Root3 <> "" Then
            regkey.SetValue(valueName, tpDataPath.Root3)
            valueName = valueName + 1
        End If

        If tpDataPath.Root4 <> "" Then
            regkey.SetValue(valueName, tpDataPath.Root4)
            valueName = valueName + 1
        End If

        If tpDataPath.Root5 <> "" Then
            regkey.SetValue(valueName, tpDataPath.Root5)
            valueName = valueName + 1
        End If

        If tpDataPath.Root6 <> "" Then
            regkey.SetValue(valueName, tpDataPath.Root6)
            valueName = valueName + 1
        End If

        If tpDataPath.Root7 <> "" Then
            regkey.SetValue(valueName, tpDataPath.Root7)
            valueName = valueName + 1
        End If

        If tpDataPath.Root8 <> "" Then
            regkey.SetValue(valueName, tpDataPath.Root8)
            valueName = valueName + 1
        End If

        If tpDataPath.Root9 <> "" Then
            regkey.SetValue(valueName, tpDataPath.Root9)
            valueName = valueName + 1
        End If

        ' Every remaining name up to "9" is overwritten with an empty string, so no stale entries
        ' from an earlier, longer history are left. In the example above, "3" to "9" are cleared.
        For ii = CInt(valueName) To 9
            regkey.SetValue(valueName, "")
            valueName = valueName + 1
        Next ii

        regkey.Close()
        Return True

    End Function
End Module
