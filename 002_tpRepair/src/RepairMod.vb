Imports Microsoft.Win32
Module RepairMod

#Region "Declarations"

    ''' <summary>
    ''' Filled by TPGetDataPath at form load and read by the form afterwards.
    ''' </summary>
    Public TPDataPath As TPDataPath_Rec

    ''' <summary>
    ''' ANSI entry point. cbRemoteName passes the buffer size in.
    ''' </summary>
    Public Declare Function WNetGetConnection Lib "mpr.dll" Alias "WNetGetConnectionA" _
(ByVal lpszLocalName As String, ByVal lpszRemoteName As String, _
ByRef cbRemoteName As Integer) As Integer

    Structure TPDataPath_Rec
        Public Drive As String
        Public Root As String
        Public UNC As String
        Public Database As String
        Public Root1 As String
        Public Root2 As String
        Public Root3 As String
        Public Root4 As String
        Public Root5 As String
        Public Root6 As String
        Public Root7 As String
        Public Root8 As String
        Public Root9 As String
        Public currentPayPeriod As Boolean
    End Structure

#End Region

    ''' <summary>
    ''' Returns False only when the registry key can't be created or opened. A blank root also
    ''' returns True, with an empty Database.
    ''' </summary>
    Function TPGetDataPath() As Boolean

        Dim nSize As Integer
        Dim dsn As String
        Dim k As RegistryKey
        Dim kPath As String

        kPath = "Software\ZalvaRex Corporation\Time and Attendance IV\DataPath\"

        ' Makes sure every key on the path exists under HKEY_CURRENT_USER before it is opened for
        ' writing.
        If Not CreateRegistryPathKeys(kPath, "CurrentUser") Then Return False

        k = Registry.CurrentUser.OpenSubKey(kPath, True)
        If k Is Nothing Then Return False

        'GET DATABASE PATH FROM THE REGISTRY
        TPDataPath.Root = CStr(k.GetValue("0", "")) 'Root System
        TPDataPath.Root1 = CStr(k.GetValue("1", "")) 'Network Level 1..etc.
        TPDataPath.Root2 = CStr(k.GetValue("2", "")) '..etc.
        TPDataPath.Root3 = CStr(k.GetValue("3", "")) '..etc.
        TPDataPath.Root4 = CStr(k.GetValue("4", "")) '..etc
        TPDataPath.Root5 = CStr(k.GetValue("5", "")) '..etc
        TPDataPath.Root6 = CStr(k.GetValue("6", "")) '..etc
        TPDataPath.Root7 = CStr(k.GetValue("7", "")) '..etc
        TPDataPath.Root8 = CStr(k.GetValue("8", "")) '..etc
        TPDataPath.Root9 = CStr(k.GetValue("9", "")) '..etc

        'IF ROOT IS BLANK, CREATE DEFAULTS
        If TPDataPath.Root = "" Then

            'BLANK ROOT
            TPDataPath.Database = ""
            ' Root is used with file names appended directly, as in Root & "tpData.mdb", so a set
            ' root must end with a backslash.
            TPDataPath.Drive = ""
            TPDataPath.Root = ""
            TPDataPath.UNC = ""

            'CLOSE THE KEY
            k.Close()

            'EXIT
            Return True
        End If

        'CLOSE THE KEY
        k.Close()

        'CREATE STRING BUFFER
        dsn = Space(260)

        'GET RID OF THE BACKSLASHES FOR GETNETWORKCONNECTIONS
        nSize = 260
        ' GetPathRoot("F:\Data\") gives "F:\", which becomes "F:" for WNetGetConnection.
        TPDataPath.Drive = System.IO.Path.GetPathRoot(TPDataPath.Root).Replace("\", "")

        'GET NETWORK CONNECTIONS
        Dim nError As Integer = WNetGetConnection(TPDataPath.Drive, dsn, nSize)

        'TRIM BUFFER
        dsn = Trim$(dsn)
        dsn = TPTrimNull(dsn)

        TPDataPath.UNC = dsn

        'SET DATABASE PATH
        TPDataPath.Database = TPDataPath.Root & "tpData.mdb"

        'RETURN SUCCESS
        Return True

    End Function

    ''' <summary>
    ''' Only "CurrentUser" is handled. Any other RegType falls through and returns the default
    ''' False.
    ''' </summary>
    Function CreateRegistryPathKeys(ByVal RegPath As String, ByVal RegType As String) As Boolean

        Dim arrPath() As String
        Dim i As Integer
        Dim r As RegistryKey

        'check the type of registery section
        'open registry keys as writable
        r = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("", True)

        If RegType = "CurrentUser" Then

            'All ZalvaRex Corporation keys are placed under "Software"
            arrPath = RegPath.Split("\"c)

            'Step by step
            Dim path As String = ""
            Dim rootpath As String = ""

            For i = 0 To arrPath.GetUpperBound(0)

                ' A trailing backslash leaves an empty last segment. For example, "Software\A\B\"
                ' splits into four parts, and the empty one is skipped here.
                If arrPath(i) <> "" Then

                    path = path + arrPath(i)

                    ' "Software" always exists under HKEY_CURRENT_USER, so it is never created.
                    If path <> "Software" Then

                        'if the first key doesn't exist!
                        If r IsNot Nothing Then r.Close()
                        r = Registry.CurrentUser.OpenSubKey(path, True)

                        If r Is Nothing Then

                            'open base key for correct syntax
                            r = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(rootpath, True)

                            'create the current subkey
                            Dim c As RegistryKey = r.CreateSubKey(arrPath(i))
                            If c IsNot Nothing Then c.Close()

                        End If

                    End If

                    ' rootpath keeps the parent path without a trailing backslash, ready for
                    ' opening the next level.
                    rootpath = path
                    path = path + "\"

                End If

            Next

            'CLOSE THE KEY
            r.Close()

            Return True

        End If

    End Function

    ''' <summary>
    ''' Cuts at the first null, trims outer spaces, then removes CR and LF wherever they occur.
    ''' </summary>
    Function TPTrimNull(ByVal inStr As String) As String
        Dim nulPos As Integer = inStr.IndexOf(Chr(0))
        If nulPos >= 0 Then inStr = inStr.Substring(0, nulPos)
        inStr = Trim$(inStr)
        inStr = inStr.Replace(Chr(13) & Chr(10), "")
        inStr = inStr.Replace(Chr(13), "")
        inStr = inStr.Replace(Chr(10), "")
        TPTrimNull = inStr
    End Function

End Module
