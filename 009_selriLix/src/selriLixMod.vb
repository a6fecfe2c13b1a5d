Imports System.Reflection
Imports System.Runtime.InteropServices
Imports Microsoft.Win32
Imports System.IO

''' <summary>
''' Holds shared globals and helpers for locating the data folder, reading registration details, and
''' building or checking support codes. TPGetDataPath first ensures its registry key exists with
''' CreateRegistryPathKeys. It then reads that key into the global TPDataPath and resolves the drive
''' to its network name through WNetGetConnection. tpGetRegInfo loads the first row of the system
''' table into the global tpSysInfo. GetCompleteInformation refreshes tpSysInfo but only reads
''' TPDataPath, so TPGetDataPath must run earlier for the data path line to be filled.
''' GenSupportNumber writes an 11-character code from the current date and a day count, and
''' isSupportCodeValid reads it back through GetIssueDate, GetExpirationDate and GetDaysFromLetter.
''' </summary>
Module selriLixMod

   ''' <summary>
   ''' ANSI entry point: the local drive name and the remote-name buffer are passed as ANSI strings,
   ''' and the buffer size is passed by reference so the call can report the length it needs.
   ''' </summary>
   Public Declare Function WNetGetConnection Lib "mpr.dll" Alias "WNetGetConnectionA" (ByVal lpszLocalName As String, ByVal lpszRemoteName As String, ByRef cbRemoteName As Integer) As Integer
   Public TPDataPath As TPDataPath_Rec                   'ZalvaRex Data Path record
   ''' <summary>
   ''' Filled by tpGetRegInfo and read by GetCompleteInformation.
   ''' </summary>
   Public tpSysInfo As tpSystemInfo_Rec
   Public DropBoxLoc As String
   Public CompleteSysInfo As String

   ''' <summary>
   ''' Root to Root9 come from registry values "0" to "9"; Drive, UNC and Database are derived from
   ''' Root in TPGetDataPath.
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

   Function TPGetDataPath() As Boolean
      Dim RemoteName As String
      Dim BufferSize As Integer

      ' The trailing backslash yields an empty final segment, which CreateRegistryPathKeys skips.
      Const RegPath As String = "Software\ZalvaRex Corporation\Time and Attendance IV\DataPath\"

      ' Creates any missing segment first, so the writable OpenSubKey below finds the key.
      If Not CreateRegistryPathKeys(RegPath, "CurrentUser") Then Return False

      Dim regKey As RegistryKey
      regKey = Registry.CurrentUser.OpenSubKey(RegPath, True)
      If regKey Is Nothing Then
         Return False
      End If

      ' A missing value gives the empty default, so unset roots become "" rather than Nothing.
      TPDataPath.Root = regKey.GetValue("0", "")
      TPDataPath.Root1 = regKey.GetValue("1", "")
      TPDataPath.Root2 = regKey.GetValue("2", "")
      TPDataPath.Root3 = regKey.GetValue("3", "")
      TPDataPath.Root4 = regKey.GetValue("4", "")
      TPDataPath.Root5 = regKey.GetValue("5", "")
      TPDataPath.Root6 = regKey.GetValue("6", "")
      TPDataPath.Root7 = regKey.GetValue("7", "")
      TPDataPath.Root8 = regKey.GetValue("8", "")
      TPDataPath.Root9 = regKey.GetValue("9", "")

      ' An empty primary root means no data folder is set: the derived fields are blanked and the
      ' call still reports success.
      If TPDataPath.Root = "" Then
         TPDataPath.Database = ""
         TPDataPath.Drive = ""
         TPDataPath.Root = ""
         TPDataPath.UNC = ""
         regKey.Close()
         Return True
      End If

      ' now get the UNC path
      regKey.Close()

      ' A 260-space buffer with a matching size, for the native call to write the remote name
      ' into.
      RemoteName = New String(CType(Space(1), Char), 260)
      BufferSize = 260

      ' For example, a root of "X:\Data\" gives "X:\" from GetPathRoot and "X:" once the backslash
      ' is removed, which is the local-name form the call takes.
      TPDataPath.Drive = Path.GetPathRoot(TPDataPath.Root).Replace("\", "")

      Dim Result As Integer = WNetGetConnection(TPDataPath.Drive, RemoteName, BufferSize)
      ' The native call leaves a null-terminated string in the padded buffer; Trim and then
      ' TPTrimNull drop the terminator and everything after it.
      RemoteName = Trim(RemoteName)
      RemoteName = TPTrimNull(RemoteName)

      TPDataPath.UNC = RemoteName
      ' Root is used as a folder prefix with no separator added, so it has to end in a backslash
      ' for this to name a file inside that folder.
      TPDataPath.Database = TPDataPath.Root & "tpData.mdb"
      Return True
   End Function

   ''' <summary>
   ''' Walks RegPath under HKCU one segment at a time, opening each growing prefix and creating it
   ''' beneath its parent when it is absent. For "Software\A\B\" it checks "Software\A" and then
   ''' "Software\A\B". The empty segment left by the trailing backslash is skipped, and "Software"
   ''' itself is never opened or created. Only RegType "CurrentUser" is handled; any other value
   ''' falls out of the function and returns the Boolean default, False.
   ''' </summary>
   Public Function CreateRegistryPathKeys(ByVal RegPath As String, ByVal RegType As String) As Boolean

      Dim path As String()
      Dim key1 As RegistryKey
      ' Starts on the HKCU root, so the first Close inside the loop has an open key to close.
      key1 = Registry.CurrentUser.OpenSubKey("", True)

      If RegType = "CurrentUser" Then
         path = RegPath.Split("\")
         Dim pathstr As String = ""
         Dim prevpath As String = ""
         For i As Integer = 0 To path.GetUpperBound(0)
            If path(i) = "" Then Continue For
            pathstr &= path(i)
            If pathstr <> "Software" Then
               key1.Close()
               key1 = Registry.CurrentUser.OpenSubKey(pathstr, True)
               If key1 Is Nothing Then
                  ' prevpath is the prefix from the previous pass, which already exists, so the
                  ' new segment is created beneath it.
                  key1 = Registry.CurrentUser.OpenSubKey(prevpath, True)
                  key1.CreateSubKey(path(i)).Close()
               End If
            End If
            ' Updated after the check, so the next segment is looked up and created under this
            ' one.
            prevpath = pathstr
            pathstr &= "\"
         Next
         key1.Close()
         Return True
      End If

   End Function

   ''' <summary>
   ''' Reads RegEntry from an HKCU key; when the entry is absent, writes RegDefValue there and
   ''' returns it. The sentinel chosen by RegType stands for "missing", so a stored value equal to
   ''' the sentinel is also overwritten with the default. If the key does not exist, or the category
   ''' is not CurrentUser, the sentinel is returned and nothing is written.
   ''' </summary>
   Private Function GetRegEntry(ByVal RegCatagory As String, ByVal RegPath As String, ByVal RegEntry As String, ByVal RegDefValue As Object, ByVal RegType As String) As Object

      Dim key1 As RegistryKey
      Dim keycontents As Object
      Dim RegRtn As Object = 0

      Select Case RegType
         Case "Integer"
            RegRtn = 0
         Case "String"
            RegRtn = ""
         Case "Boolean"
            ' Boolean entries use the text "False" as their sentinel, not a Boolean value.
            RegRtn = "False"
      End Select


      If RegCatagory = "CurrentUser" Then
         key1 = Registry.CurrentUser.OpenSubKey(RegPath, True)
         If Not key1 Is Nothing Then
            keycontents = key1.GetValue(RegEntry, RegRtn)
            If keycontents = RegRtn Then
               key1.SetValue(RegEntry, RegDefValue)
               RegRtn = RegDefValue
            Else
               RegRtn = keycontents
            End If
            key1.Close()
         End If
      End If

      Return RegRtn

   End Function

   ''' <summary>
   ''' Cuts at the first null character, then trims spaces and removes every CR and LF. This turns a
   ''' fixed buffer filled by a native call into a plain string; for example, "abc" &amp; null &amp;
   ''' "xyz" gives "abc".
   ''' </summary>
   Public Function TPTrimNull(ByVal inStr As String) As String
      Dim nullPos As Integer = inStr.IndexOf(vbNullChar)
      If nullPos >= 0 Then inStr = inStr.Substring(0, nullPos)
      inStr = Trim(inStr)
      inStr = inStr.Replace(vbCrLf, "")
      inStr = inStr.Replace(vbCr, "")
      inStr = inStr.Replace(vbLf, "")
      Return inStr
   End Function

   ''' <summary>
   ''' Returns a fresh Jet 4.0 OLE DB connection string whose Data Source is newdatapath.
   ''' </summary>
   Public Function TPChangeDatabaseDataSource(ByVal constring As String, ByVal newdatapath As String) As String

      Return "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & newdatapath & ";Persist Security Info=True;Jet OLEDB:Database Password=<database-password>"

   End Function

   ''' <summary>
   ''' Returns the expiration date when the trimmed code has 11 characters and the day count named
   ''' by its last letter equals the days from issue to expiration; otherwise returns the fixed
   ''' fallback date. For example, a 7-day code issued on day 5 of a month carries issue day field
   ''' 18, expiry day field 27 and letter S. Decoding gives day 5 and day 12 of the same month, a
   ''' difference of 7, which matches S, so the expiry is returned.
   ''' </summary>
   Function isSupportCodeValid(ByVal SC As String) As Date

      If SC.Trim.Length = 11 Then
         ' GetIssueDate and GetExpirationDate return text, which is converted to Date on these
         ' assignments.
         Dim issueDate As Date = GetIssueDate(SC)
         Dim expireDate As Date = GetExpirationDate(SC)
         Dim DL As Integer = GetDaysFromLetter(SC)
         Dim DD As Integer = DateDiff(DateInterval.Day, issueDate, expireDate)
         If DL = DD Then
            Return expireDate
         Else
            Return CDate("January 1, 1900")
         End If
      Else
         Return CDate("January 1, 1900")

      End If

   End Function

   ''' <summary>
   ''' Layout by position: issue month letter (0), issue day plus 13 (1-2), issue year offset (3-4),
   ''' expiry month letter (5), expiry day plus 15 (6-7), expiry year offset (8-9), day-count letter
   ''' (10). The expiry is Now plus Ds days. Each numeric field has to stay two digits for the
   ''' positions read back by the decoders to line up.
   ''' </summary>
   Function GenSupportNumber(ByVal Ds As Integer) As String
      Dim Num As String
      Dim tDate As Date
      Num = GetMonthLetter(Now)
      Num &= Format(Now.Day + 13, "00")
      ' The two-digit year plus 43; a year ending in 24 is written as 67.
      Num &= Format(Now.Year + 43 - 2000, "00")
      tDate = DateAdd(DateInterval.Day, Ds, Now)
      Num &= GetMonthLetter(tDate)
      Num &= Format(tDate.Day + 15, "00")
      ' The two-digit year plus 41; a year ending in 24 is written as 65.
      Num &= Format(tDate.Year + 41 - 2000, "00")
      ' Only day counts listed in GetNoDaysLetter get a letter. Any other Ds appends nothing,
      ' leaving a 10-character code that isSupportCodeValid rejects.
      Num &= GetNoDaysLetter(Ds)
      Return Num
   End Function

   ''' <summary>
   ''' Every month from 1 to 12 has a letter, and these are the letters GetIssueDate and
   ''' GetExpirationDate read back.
   ''' </summary>
   Function GetMonthLetter(ByVal D As Date) As String
      Select Case D.Month
         Case 1
            Return "Z"
         Case 2
            Return "X"
         Case 3
            Return "V"
         Case 4
            Return "T"
         Case 5
            Return "R"
         Case 6
            Return "P"
         Case 7
            Return "N"
         Case 8
            Return "L"
         Case 9
            Return "J"
         Case 10
            Return "H"
         Case 11
            Return "F"
         Case 12
            Return "D"
      End Select
   End Function

   ''' <summary>
   ''' The reverse of GetDaysFromLetter; a value not listed returns Nothing.
   ''' </summary>
   Function GetNoDaysLetter(ByVal V As Integer) As String
      Select Case V
         Case 1
            Return "W"
         Case 3
            Return "U"
         Case 7
            Return "S"
         Case 14
            Return "Q"
         Case 30
            Return "M"
         Case 60
            Return "K"
         Case 90
            Return "I"
         Case 120
            Return "G"
         Case 365
            Return "E"
         Case 730
            Return "C"
         Case 1095
            Return "A"
      End Select
   End Function

   ''' <summary>
   ''' Reads position 10, the last character of an 11-character code, and returns -1 for a letter
   ''' outside the table. isSupportCodeValid calls it only after the trimmed code has 11 characters,
   ''' so the raw string is long enough.
   ''' </summary>
   Function GetDaysFromLetter(ByVal SC As String) As Integer
      Select Case SC.Substring(10, 1)
         Case "W"
            Return 1
         Case "U"
            Return 3
         Case "S"
            Return 7
         Case "Q"
            Return 14
         Case "M"
            Return 30
         Case "K"
            Return 60
         Case "I"
            Return 90
         Case "G"
            Return 120
         Case "E"
            Return 365
         Case "C"
            Return 730
         Case "A"
            Return 1095
      End Select
      Return -1
   End Function

   ''' <summary>
   ''' Rebuilds the expiry as text of the form "&lt;month&gt; &lt;day&gt;, 20&lt;yy&gt;" from
   ''' positions 5 to 9. Each of these gives the fallback string: an unknown month letter, a field
   ''' that fails conversion (caught below), or text that IsDate rejects.
   ''' </summary>
   Function GetExpirationDate(ByVal SC As String) As String
      Dim Expiration As String = ""

      Try
         Select Case SC.Substring(5, 1)
            Case "Z"
               Expiration = "January"
            Case "X"
               Expiration = "February"
            Case "V"
               Expiration = "March"
            Case "T"
               Expiration = "April"
            Case "R"
               Expiration = "May"
            Case "P"
               Expiration = "June"
            Case "N"
               Expiration = "July"
            Case "L"
               Expiration = "August"
            Case "J"
               Expiration = "September"
            Case "H"
               Expiration = "October"
            Case "F"
               Expiration = "November"
            Case "D"
               Expiration = "December"
            Case Else
               Return "January 1, 1900"
         End Select
         ' & binds more loosely than -, so the subtraction happens first; a day field of 27
         ' becomes 12.
         Expiration &= " " & CDbl(SC.Substring(6, 2)) - 15
         ' A year field of 65 becomes 24, which is appended after "20".
         Expiration &= ", 20" & CDbl(SC.Substring(8, 2)) - 41
         If IsDate(Expiration) Then
            Return Expiration
         Else
            Return "January 1, 1900"
         End If
      Catch
         Return "January 1, 1900"
      End Try

   End Function

   ''' <summary>
   ''' Decodes the issue date the same way from positions 0 to 4, using offsets 13 and 43 and the
   ''' same fallback.
   ''' </summary>
   Function GetIssueDate(ByVal SC As String) As String
      Dim Issue As String = ""

      Try
         Select Case SC.Substring(0, 1)
            Case "Z"
               Issue = "January"
            Case "X"
               Issue = "February"
            Case "V"
               Issue = "March"
            Case "T"
               Issue = "April"
            Case "R"
               Issue = "May"
            Case "P"
               Issue = "June"
            Case "N"
               Issue = "July"
            Case "L"
               Issue = "August"
            Case "J"
               Issue = "September"
            Case "H"
               Issue = "October"
            Case "F"
               Issue = "November"
            Case "D"
               Issue = "December"
            Case Else
               Return "January 1, 1900"

         End Select
         ' For example, a day field of "18" becomes 5.
         Issue &= " " & CDbl(SC.Substring(1, 2)) - 13
         Issue &= ", 20" & CDbl(SC.Substring(3, 2)) - 43
         If IsDate(Issue) Then
            Return Issue
         Else
            Return "January 1, 1900"
         End If

      Catch
         Return "January 1, 1900"
      End Try

   End Function '<Serial Number Verification>

   ''' <summary>
   ''' Filled from the first row of the system table by tpGetRegInfo.
   ''' </summary>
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
   ''' Filled by TPGetAppPath.
   ''' </summary>
   Public tpAppPath As TPAppPath_Rec
   Public Structure TPAppPath_Rec
      Dim Root As String
      Dim AppName As String
      Dim AppVersion As String
   End Structure


   ''' <summary>
   ''' Loads the system table through the typed table adapter and copies its first row into
   ''' tpSysInfo, returning True only when a row exists. Fields are reset to blanks first, so a
   ''' missing row or a null column does not leave values from an earlier call. PrivateLabel, Eval,
   ''' DBVersion, UserIDLength, Retail, Std, Pro, Ent and Calculate are neither reset nor read here.
   ''' </summary>
   Public Function tpGetRegInfo() As Boolean
      Dim ds As New dstpData
      Dim dt As DataTable
      Dim dr As DataRow
      Dim da As New selriLix.dstpDataTableAdapters.tblSystemTableAdapter

      da.Fill(ds.tblSystem)
      dt = ds.tblSystem

      Dim result As Boolean = False

      tpSysInfo.RegDate = CDate("January 1, 1900")
      tpSysInfo.FirstName = ""
      tpSysInfo.LastName = ""
      tpSysInfo.Company = ""
      tpSysInfo.Address1 = ""
      tpSysInfo.Address2 = ""
      tpSysInfo.City = ""
      tpSysInfo.State = ""
      tpSysInfo.PostalCode = ""
      tpSysInfo.Country = ""
      tpSysInfo.Email = ""
      tpSysInfo.Phone = ""
      tpSysInfo.AMPM = True
      tpSysInfo.InBuffer = 0
      tpSysInfo.OutBuffer = 0
      tpSysInfo.SupportCode = ""
      tpSysInfo.SN = ""
      If dt.Rows.Count > 0 Then
         result = True
         dr = dt.Rows(0)
         If Not IsDBNull(dr("RegistrationDate")) Then tpSysInfo.RegDate = dr("RegistrationDate")
         If Not IsDBNull(dr("FirstName")) Then tpSysInfo.FirstName = dr("FirstName")
         If Not IsDBNull(dr("LastName")) Then tpSysInfo.LastName = dr("LastName")
         If Not IsDBNull(dr("Company")) Then tpSysInfo.Company = dr("Company")
         If Not IsDBNull(dr("Address1")) Then tpSysInfo.Address1 = dr("Address1")
         If Not IsDBNull(dr("Address2")) Then tpSysInfo.Address2 = dr("Address2")
         If Not IsDBNull(dr("City")) Then tpSysInfo.City = dr("City")
         If Not IsDBNull(dr("State")) Then tpSysInfo.State = dr("State")
         If Not IsDBNull(dr("PostalCode")) Then tpSysInfo.PostalCode = dr("PostalCode")
         If Not IsDBNull(dr("Country")) Then tpSysInfo.Country = dr("Country")
         If Not IsDBNull(dr("Email")) Then tpSysInfo.Email = dr("Email")
         If Not IsDBNull(dr("Phone")) Then tpSysInfo.Phone = dr("Phone")
         tpSysInfo.AMPM = dr("AMPM")
         If Not IsDBNull(dr("InBuffer")) Then tpSysInfo.InBuffer = dr("InBuffer")
         If Not IsDBNull(dr("OutBuffer")) Then tpSysInfo.OutBuffer = dr("OutBuffer")
         If Not IsDBNull(dr("SupportRegistration")) Then tpSysInfo.SupportCode = dr("SupportRegistration")
         If Not IsDBNull(dr("SerialNumber")) Then tpSysInfo.SN = dr("SerialNumber")
      End If

      Return result

   End Function

   ''' <summary>
   ''' Builds a tab-aligned text summary of the registration, paths, support status, sibling program
   ''' versions and culture settings. It reloads tpSysInfo through tpGetRegInfo but takes the data
   ''' path from TPDataPath as the last TPGetDataPath call left it.
   ''' </summary>
   Public Function GetCompleteInformation() As String

      Dim ownAssembly As [Assembly] = [Assembly].GetExecutingAssembly()
      Dim AssName As AssemblyName = ownAssembly.GetName

      tpGetRegInfo()

      Dim myStr As String = ""
      myStr = myStr & "Company:" & vbTab & vbTab & tpSysInfo.Company & vbCrLf
      myStr = myStr & "Name:" & vbTab & vbTab & vbTab & tpSysInfo.FirstName & " " & tpSysInfo.LastName & vbCrLf
      myStr = myStr & "Address:" & vbTab & vbTab & tpSysInfo.Address1 & vbCrLf
      If tpSysInfo.Address2.Trim <> "" Then
         myStr = myStr & vbTab & vbTab & vbTab & tpSysInfo.Address2 & vbCrLf
      End If
      myStr = myStr & vbTab & vbTab & vbTab & tpSysInfo.City & ", " & tpSysInfo.State & "  " & tpSysInfo.PostalCode & vbCrLf & tpSysInfo.Country & vbCrLf
      myStr = myStr & "Phone:" & vbTab & vbTab & vbTab & tpSysInfo.Phone & vbCrLf
      myStr = myStr & "Email:" & vbTab & vbTab & vbTab & tpSysInfo.Email & vbCrLf & vbCrLf

      myStr = myStr & "Application Path:" & vbTab & Path.GetDirectoryName(ownAssembly.Location) & vbCrLf
      myStr = myStr & "Data Path:" & vbTab & vbTab & TPDataPath.Root & vbCrLf & vbCrLf

      myStr = myStr & "Serial Number:" & vbTab & vbTab & tpSysInfo.SN & vbCrLf
      myStr = myStr & "Support Code:" & vbTab & vbTab & tpSysInfo.SupportCode & vbCrLf & vbCrLf

      myStr = myStr & "Registration Date:" & vbTab & tpSysInfo.RegDate & vbCrLf

      ' Without a support code, the expiry shown is 30 days after the registration date; with one,
      ' it is decoded from the code's expiry fields.
      If tpSysInfo.SupportCode.Trim = "" Then
         Dim RegDate As Date
         Dim SupportExpires As Date
         If Not IsDate(tpSysInfo.RegDate) Then
            RegDate = Now()
         Else
            RegDate = CDate(tpSysInfo.RegDate)
         End If
         SupportExpires = DateAdd(DateInterval.Day, 30, RegDate)
         myStr = myStr & "Support Expires:" & vbTab & SupportExpires.ToLongDateString & vbCrLf
      Else
         myStr = myStr & "Support Expires:" & GetExpirationDate(tpSysInfo.SupportCode) & vbCrLf
      End If

      Dim appPath As String = Path.GetDirectoryName(ownAssembly.Location)
      '** this assumes that all the ZalvaRex software is installed in the same directory
      Dim fileLoc As String = Path.GetDirectoryName(appPath)

      Dim filename As String = fileLoc & "\ZalvaRex Central\ZalvaRex Central.exe"
      If IO.File.Exists(filename) Then
         myStr = myStr & "ZalvaRex Central:" & vbTab & FileVersion(filename) & vbCrLf
      Else
         myStr = myStr & "ZalvaRex Central:" & vbTab & "Not Installed" & vbCrLf
      End If

      filename = fileLoc & "\ZalvaRex Extreme\Extreme.exe"
      If IO.File.Exists(filename) Then
         myStr = myStr & "ZalvaRex Extreme:" & vbTab & FileVersion(filename) & vbCrLf
      Else
         myStr = myStr & "ZalvaRex Extreme:" & vbTab & "Not Installed" & vbCrLf
      End If

      filename = fileLoc & "\Vetro Data Manager\tpVetroManager.exe"
      If IO.File.Exists(filename) Then
         myStr = myStr & "Vetro Data Manager:" & vbTab & FileVersion(filename) & vbCrLf
      Else
         myStr = myStr & "Vetro Data Manager:" & vbTab & "Not Installed" & vbCrLf
      End If

      filename = fileLoc & "\ZalvaRex PC\ZalvaRex PC.exe"
      If IO.File.Exists(filename) Then
         myStr = myStr & "ZalvaRex PC:" & vbTab & vbTab & FileVersion(filename) & vbCrLf
      Else
         myStr = myStr & "ZalvaRex PC:" & vbTab & vbTab & "Not Installed" & vbCrLf
      End If

      filename = fileLoc & "\ZalvaRex Standard\tpHardware.exe"
      If IO.File.Exists(filename) Then
         myStr = myStr & "ZalvaRex Standard:" & vbTab & FileVersion(filename) & vbCrLf & vbCrLf
      Else
         myStr = myStr & "ZalvaRex Standard:" & vbTab & "Not Installed" & vbCrLf & vbCrLf
      End If


      ' Current culture name plus its short date and time patterns.
      myStr = myStr & "OS Culture Setting:" & vbTab & System.Globalization.CultureInfo.CurrentCulture.ToString & vbCrLf
      myStr = myStr & "OS Date Format:" & vbTab & vbTab & System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern.ToString & vbCrLf
      myStr = myStr & "OS Time Format:" & vbTab & vbTab & System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat.ShortTimePattern.ToString & vbCrLf


      Return myStr

   End Function

   Function FileVersion(ByVal FN As String) As String
      Dim myFileVersion As FileVersionInfo = FileVersionInfo.GetVersionInfo(FN)
      Return myFileVersion.FileMajorPart & "." & myFileVersion.FileMinorPart & "." & myFileVersion.FileBuildPart & "." & myFileVersion.FilePrivatePart
   End Function

   ''' <summary>
   ''' Returns the Comments field from the version resource of the executing assembly.
   ''' </summary>
   Function Display() As String
      Dim myFileVersion As FileVersionInfo = FileVersionInfo.GetVersionInfo([Assembly].GetExecutingAssembly.Location)
      Return myFileVersion.Comments
   End Function

   Public Function TPGetAppPath() As Boolean
      Dim ownAssembly As [Assembly] = [Assembly].GetExecutingAssembly()
      Dim AssName As AssemblyName = ownAssembly.GetName

      tpAppPath.AppName = AssName.Name
      tpAppPath.AppVersion = AssName.Version.Major & "." & AssName.Version.Minor & AssName.Version.Revision & "  Build: " & AssName.Version.Build
      tpAppPath.Root = Path.GetDirectoryName(ownAssembly.Location)
      Return True

   End Function

End Module
