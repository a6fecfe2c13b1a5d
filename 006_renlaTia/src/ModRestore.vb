' Keeps application-wide records in module fields and provides helpers that fill or use them.
' TPGetAppPath fills tpAppPath from the running assembly. tpValidateSerialNumber sets the edition
' flags in tpSysInfo while checking a serial's prefix, expiry part and check digits. TPTrimNull
' cleans strings, and TPChangeDatabaseDataSource builds a Jet OLEDB connection string for a given
' database file.
Imports System.IO
Imports Microsoft.Win32
Imports System.Reflection

Public Module ModRestore

    Public Wizard_F As Boolean


    Public Structure TPAppPath_Rec
        Dim Root As String
        Dim AppName As String
        Dim AppVersion As String
    End Structure
    Public Structure tpLogin_Rec
        Dim IdxUser As String ' Record Number from Database
        Dim UserName As String ' Account Name
        Dim Password As String
        Dim AccessSystemAdmin As Boolean
        Dim AccessAdmin As Boolean ' Permission to access Admin Utiltity
        Dim AccessHardware As Boolean
        Dim ByCompany As Boolean
        Dim ByShift As Boolean
        Dim ByDepartment As Boolean
        Dim ByLocation As Boolean
        Dim ByDepartmentOnly As Boolean
        Dim byShiftOnly As Boolean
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
        Dim RegDate As DateTime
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
    End Structure
    Public tpSysInfo As tpSystemInfo_Rec
    Public tpAppPath As TPAppPath_Rec
    Public tpLogin As tpLogin_Rec


    Public Function TPGetAppPath() As Boolean

        '--- Gets the root path of this Application

        Dim Ver As Version
        Dim AssemblyInfo As Assembly
        Dim AssemblyName As AssemblyName
        AssemblyInfo = System.Reflection.Assembly.GetExecutingAssembly
        AssemblyName = AssemblyInfo.GetName

        tpAppPath.AppName = AssemblyName.Name
        Ver = AssemblyName.Version
        tpAppPath.AppVersion = Ver.Major & "." & Ver.Minor & Ver.Revision & "  Build: " & Ver.Build
        ' Root is the folder holding the executing assembly's file, not the current working
        ' directory.
        tpAppPath.Root = Path.GetDirectoryName(AssemblyInfo.Location)

    End Function

    ''' <summary>
    ''' Trim removes only spaces, so null characters and line breaks are removed afterwards
    ''' wherever they occur. "abc \r\n" becomes "abc " because the trailing space sits before the
    ''' break. Nothing becomes an empty string.
    ''' </summary>
    Public Function TPTrimNull(InStr As String) As String
        InStr = Trim(InStr)
        InStr = InStr.Replace(vbNullChar, "")
        InStr = InStr.Replace(vbNewLine, "")
        InStr = InStr.Replace(vbCr, "")
        InStr = InStr.Replace(vbLf, "")

        Return InStr
    End Function

    ''' <summary>
    ''' The result is built from scratch. Only newdatapath goes into it, as the Data Source of a Jet
    ''' 4.0 provider string.
    ''' </summary>
    Public Function TPChangeDatabaseDataSource(constring As String, newdatapath As String) As String

        Dim outstr = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & newdatapath & ";Persist Security Info=True;Jet OLEDB:Database Password=<DATABASE_PASSWORD>"
        Return outstr

    End Function


    Function tpValidateSerialNumber(ByVal SN As String) As String

        'Verify Serial Number
        Dim expDate As String
        Dim encName, str3, encSbtrHex As String
        Dim encLeadHex, encSbtr As Integer
        ' The first four characters pick the edition. A serial shorter than 21 characters throws
        ' ArgumentOutOfRangeException at one of the Substring calls, unless the prefix has already
        ' returned "Eval" or "Invalid".
        Dim encNameDate As String = SN.Substring(0, 4)


        Dim validation As String = "Valid"
        ' Std, Pro, Ent and Eval are cleared before the prefix sets one of them, so a later call
        ' does not keep those flags from an earlier call.
        With tpSysInfo
            .Std = False
            .Pro = False
            .Ent = False
            .Eval = False

            Select Case encNameDate
                Case "3005"
                    .Retail = True
                Case "3010"
                    .Std = True
                Case "3020"
                    .Pro = True
                Case "3030"
                    .Ent = True
                ' An evaluation prefix returns at once and skips every later check.
                Case "Eval"
                    .Eval = True
                    Return "Eval"
                Case Else
                    Return "Invalid"
            End Select
        End With

        ' The offsets imply four prefix characters, then fields of five, five and four characters,
        ' each after one separator character that is never checked.
        encName = SN.Substring(5, 5)
        str3 = SN.Substring(11, 5)
        encSbtrHex = SN.Substring(17, 4)
        ' For a numeric prefix, its last two digits become a number that is added into the check
        ' value, so "3020" adds 20.
        encLeadHex = CInt(encNameDate.Substring(2, 2))

        If Not IsNumeric(encName) Then
            Return "Invalid"
        End If

        'Decode the expirate Date for Validation
        Select Case str3.Substring(0, 1)
            Case "A"
                expDate = "01"
            Case "B"
                expDate = "02"
            Case "C"
                expDate = "03"
            Case "D"
                expDate = "04"
            Case "E"
                expDate = "05"
            Case "F"
                expDate = "06"
            Case "G"
                expDate = "07"
            Case "H"
                expDate = "08"
            Case "I"
                expDate = "09"
            Case "J"
                expDate = "10"
            Case "K"
                expDate = "11"
            Case "L"
                expDate = "12"
            Case Else
                Return "Invalid"
        End Select
        expDate &= "-" & str3.Substring(1, 2)
        expDate = "20" & str3.Substring(3, 2) & "-" & expDate
        If Not IsDate(expDate) Then
            Return "Invalid"
        End If

        ' The check value is the four digits after the letter, multiplied by the five-digit field,
        ' plus the prefix number. For example, 1234 * 2 + 20 = 2488. Large fields overflow Integer
        ' and throw OverflowException.
        encSbtr = CInt(str3.Substring(1, 4)) : encSbtr *= CInt(encName) : encSbtr += encLeadHex : expDate = encSbtr.ToString
        ' Only the last three digits are kept, so 2488 gives "488". That must follow a literal "T"
        ' in the four-character field.
        expDate = expDate.Substring(expDate.Length - 3, 3)
        If Not encSbtrHex.Substring(0, 1) = "T" Then : Return "Invalid" : End If
        If Not expDate.PadLeft(3, "0"c) = encSbtrHex.Substring(1, 3) Then : Return "Invalid" : End If

        Return validation

    End Function


End Module
