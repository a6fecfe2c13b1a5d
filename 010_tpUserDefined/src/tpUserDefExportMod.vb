' Locates the program's own folder and its data folder, and keeps them in module-level structures
' that other code reads. TPGetAppPath fills tpAppPath from the running assembly. TPGetDataPath
' first calls CreateRegistryPathKeys so its registry key chain under the current user exists. It
' then reads the stored roots and derives the drive, the network share name and the database file
' path, using TPTrimNull to clean the API buffer. TPChangeDatabaseDataSource builds a Jet OLE DB
' connection string for a given database file.
Imports System
Imports System.Reflection
Imports System.Data
Imports System.Data.OleDb

Imports System.Windows.Forms

Imports System.Runtime.InteropServices
Imports System.IO
Imports Microsoft.Win32
Imports System.Security.Cryptography
Imports Microsoft.VisualBasic

Module tpUserDefExportMod

   ''' <summary>
   ''' Module-wide state shared by all callers: tpAppPath is filled by TPGetAppPath and TPDataPath
   ''' by TPGetDataPath, so each must run before its fields are read.
   ''' </summary>
   Public tpAppPath As TPAppPath_Rec
   Public TPDataPath As TPDataPath_Rec
   Public tpSysInfo As tpSystemInfo_Rec

   Public Structure TPAppPath_Rec
      Dim Root As String
      Dim AppName As String
      Dim AppVersion As String
   End Structure

   ''' <summary>
   ''' Root and Root1 to Root9 hold the registry values named 0 to 9; Drive, UNC and Database are
   ''' derived from Root by TPGetDataPath and are blanked when Root is empty.
   ''' </summary>
   Public Structure TPDataPath_Rec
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

   Public Structure tpSystemInfo_Rec
      Dim SN As String
      Dim PrivateLabel As String
      Dim FirstName As String
      Dim LastName As String
      Dim Company As String
      Dim Address1 As String
      Dim Address2 As String
      Dim City As String
      Dim State As String
      Dim PostalCode As String
      Dim Country As String
      Dim Phone As String
      Dim Email As String

      Dim RegDate As Date
      Dim Eval As Boolean
      Dim DBVersion As Double
      Dim UserIDLength As Integer

      Dim Retail As Boolean
      Dim Std As Boolean
      Dim Pro As Boolean
      Dim Ent As Boolean
      Dim AMPM As Boolean

      Dim Calculate As Boolean

      Dim InBuffer As Integer
      Dim OutBuffer As Integer

      Dim SupportCode As String

   End Structure
   ''' <summary>
   ''' ANSI entry point; lpszRemoteName must be a preallocated string that the API writes the share
   ''' name into, and cbRemoteName passes that buffer's size in.
   ''' </summary>
   Public Declare Function WNetGetConnection Lib "mpr.dll" Alias _
         "WNetGetConnectionA" _
         (ByVal lpszLocalName As String, _
         ByVal lpszRemoteName As String, _
         ByRef cbRemoteName As Integer) As Integer

   Private Function GetRegEntry(ByVal RegCatagory As String, ByVal RegPath As String, ByVal RegEntry As String, ByVal RegDefValue As Object, ByVal RegType As String) As Object
      Dim tmpValue As Object = 0
      Dim RegKey As Microsoft.Win32.RegistryKey
      Dim RegValue As Object

      ' The per-type empty value doubles as the GetValue fallback and as the marker for a missing
      ' entry; an unmatched RegType keeps 0, and the Boolean marker is the string False.
      Select Case RegType
         Case "Integer"
            tmpValue = 0
         Case "String"
            tmpValue = ""
         Case "Boolean"
            tmpValue = "False"
      End Select

      'Select the Registry to look in
      If RegCatagory = "CurrentUser" Then
         RegKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(RegPath, True)
         'Get registry value, return tmpValue if none retrieved
         If Not RegKey Is Nothing Then
            RegValue = RegKey.GetValue(RegEntry, tmpValue)

            'If there is no value then set to the default value
            If RegValue = tmpValue Then
               RegKey.SetValue(RegEntry, RegDefValue)
               tmpValue = RegDefValue
            Else
               tmpValue = RegValue
            End If
            RegKey.Close()
         End If
      End If

      ' When the category is not CurrentUser or the key cannot be opened, the marker itself is
      ' returned, not RegDefValue.
      Return tmpValue
   End Function

   ''' <summary>
   ''' Trims spaces at both ends, but removes line breaks and null characters anywhere in the string.
   ''' </summary>
   Public Function TPTrimNull(ByVal inStr As String) As String
      ' Nulls go first so trailing nulls cannot shield spaces from Trim; line breaks go after
      ' Trim, so ab followed by a space and CRLF ends as ab with its space kept.
      inStr = inStr.Replace(vbNullChar, "")
      inStr = Trim(inStr)
      inStr = inStr.Replace(vbCrLf, "")
      inStr = inStr.Replace(vbCr, "")
      inStr = inStr.Replace(vbLf, "")
      Return inStr
   End Function
   Public Function TPChangeDatabaseDataSource(ByVal constring As String, ByVal newdatapath As String) As String
      ' The result is built from newdatapath alone; for X:\Data\tpData.mdb the Data Source becomes
      ' exactly that path.
      Dim newConstring As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _
         newdatapath & ";Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
      Return newConstring
   End Function

   Public Function TPGetDataPath() As Boolean
      Dim RegPath As String = "Software\ZalvaRex Corporation\Time and Attendance IV\DataPath\"

      ' Makes sure every key along RegPath exists, so the open below does not return Nothing on a
      ' first run.
      If CreateRegistryPathKeys(RegPath, "CurrentUser") = False Then
         Return False
      End If

      Dim RegKey As Microsoft.Win32.RegistryKey = _
         Microsoft.Win32.Registry.CurrentUser.OpenSubKey(RegPath, True)

      If RegKey Is Nothing Then
         Return False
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

      ' With no stored root the derived fields are blanked and True is still returned, so callers
      ' must test Root for emptiness rather than rely on the result.
      If TPDataPath.Root = "" Then
         TPDataPath.Database = ""
         TPDataPath.Drive = ""
         TPDataPath.Root = ""
         TPDataPath.UNC = ""
         RegKey.Close()
         Return True
      End If
      RegKey.Close()

      Dim lngReturn As Integer
      ' A 260-character space buffer that WNetGetConnection fills; its padding and terminating
      ' nulls are stripped after the call.
      Dim strProvider As String = New String(" "c, 260)
      Dim iLong As Integer = 260

      ' GetPathRoot of X:\Data\ gives X:\, and removing the backslash leaves the X: device name
      ' the API expects.
      TPDataPath.Drive = System.IO.Path.GetPathRoot(TPDataPath.Root).Replace("\", "")
      lngReturn = WNetGetConnection(TPDataPath.Drive, strProvider, iLong)
      strProvider = Trim(strProvider)
      strProvider = TPTrimNull(strProvider)
      TPDataPath.UNC = strProvider
      ' Plain concatenation, so Root must end with a separator: X:\Data\ gives X:\Data\tpData.mdb.
      TPDataPath.Database = TPDataPath.Root & "tpData.mdb"


      Return True
   End Function
   Public Function CreateRegistryPathKeys(ByVal RegPath As String, ByVal RegType As String) As Boolean
      Dim RegKeys() As String
      Dim RegKey As Microsoft.Win32.RegistryKey = Registry.CurrentUser.OpenSubKey("", True)
      Dim RegPrevPath, RegCurrentPath As String
      Dim i As Integer

      If RegType = "CurrentUser" Then
         ' A trailing backslash yields an empty last segment, and the test below skips it along
         ' with any doubled separators.
         RegKeys = RegPath.Split("\"c)
         RegCurrentPath = ""
         RegPrevPath = ""
         For i = 0 To RegKeys.GetUpperBound(0)
            If RegKeys(i) <> "" Then
               RegCurrentPath = RegCurrentPath & RegKeys(i)
               ' The top-level Software key is neither opened nor created; only the deeper
               ' segments are checked.
               If RegCurrentPath <> "Software" Then
                  If RegKey IsNot Nothing Then RegKey.Close()
                  RegKey = Registry.CurrentUser.OpenSubKey(RegCurrentPath, True)
                  If RegKey Is Nothing Then
                     ' The parent opened here stays in RegKey and is closed at the next segment or
                     ' after the loop.
                     RegKey = Registry.CurrentUser.OpenSubKey(RegPrevPath, True)
                     Dim NewKey As Microsoft.Win32.RegistryKey = RegKey.CreateSubKey(RegKeys(i))
                     If NewKey IsNot Nothing Then NewKey.Close()
                  End If
               End If
               RegPrevPath = RegCurrentPath
               RegCurrentPath = RegCurrentPath & "\"
            End If
         Next
         RegKey.Close()
         ' Only the CurrentUser branch sets a result; any other RegType falls through and yields
         ' False.
         Return True
      End If
   End Function
   Public Function TPGetAppPath() As Boolean
      Dim Assem As Assembly
      Dim AssemName As AssemblyName
      Assem = Assembly.GetExecutingAssembly
      AssemName = Assem.GetName
      tpAppPath.AppName = AssemName.Name
      With tpAppPath
         ' Minor and Revision are joined with no separator, so version 4.2 with revision 5 and
         ' build 17 reads 4.25  Build: 17.
         .AppVersion = AssemName.Version.Major & "." & AssemName.Version.Minor & _
            AssemName.Version.Revision & "  Build: " & AssemName.Version.Build
      End With
      ' The directory of the executing assembly's file, without a trailing separator.
      tpAppPath.Root = System.IO.Path.GetDirectoryName(Assem.Location)
      Return True

   End Function

End Module
