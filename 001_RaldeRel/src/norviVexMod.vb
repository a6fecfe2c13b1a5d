' Holds the application-wide state for importing station transaction data, together with the
' routines that fill and save that state. The settings record tpSettings is read from a per-user
' registry key by Get_Settings and written back by Set_Settings. The station cache tp2830 is
' loaded from, and written to, the 2830 table of Network.mdb under the current data path. The
' table tpTransTypes maps numeric transaction types to descriptions. Most routines use these
' shared fields instead of parameters, so call order matters: TPLoadTransTypes must run before
' TPReturnTransTypeIndex, Get_Settings before ArchiveDataFile, ResetStationMemory or
' tpAdjustforDayLightSavings, and Get_Station_Info_From_Database before ResetStationMemory or a
' setup-file scan. The recent data-path list in tpCommonMod.tpDataPath is reordered in memory by
' TPInsertTPDataPath and saved by TPUpdateDataPathRegistry.
Imports System.IO
Imports System.Data.OleDb
Imports System.Globalization
Imports Microsoft.Win32


Public Module norviVexMod
    Public tpSysInfo As tpSystemInfo_Rec
    ''' <summary>
    ''' Filled by Get_Settings and saved by Set_Settings; the routines below read ImportPath,
    ''' Archive and the daylight-saving members from it rather than taking them as arguments.
    ''' </summary>
    Public tpSettings As tpXSettingsRec
    ''' <summary>
    ''' Scratch record filled field by field while GetStationSetupFiles parses a setup file, then
    ''' shown in the duplicate-station message; it is never cleared between files, so a field a file
    ''' omits keeps the value read from the previous file.
    ''' </summary>
    Public tp2830New As tp2830Rec
    ''' <summary>
    ''' Station cache with indices 0 to 64, 65 slots in all. Get_Station_Info_From_Database resets
    ''' slots 0 to 63 and fills one slot per table row; ResetStationMemory picks a slot through
    ''' StnIndex; the setup-file duplicate check scans slots 0 to 31.
    ''' </summary>
    Public tp2830(64) As tp2830Rec
    Public tpID_List(10000, 2) As Integer
    ''' <summary>
    ''' Highest index of tpTransTypes: 69 gives 70 entries, which matches ExcessBreakTime, the
    ''' largest value in TPTransTypeValue.
    ''' </summary>
    Private transTypeUpperBound As Int32 = 69
    Public tpTransTypes(transTypeUpperBound) As TransTypeRec

    ''' <summary>
    ''' Index into tp2830 of the station ResetStationMemory writes commands for; it must point at a
    ''' filled slot whose serial number has at least ten characters.
    ''' </summary>
    Public StnIndex As Short
    Public Wiz_F As Boolean
    Public USB_Present_F As Boolean
    Public Refresh_F As Boolean
    Public USBDriveName As String
    Public USBDriveLetter As String
    ''' <summary>
    ''' Also used as the loop variable of GetStationSetupFiles, so after a scan it holds the last
    ''' drive string that loop examined.
    ''' </summary>
    Public sDrive As String
    ''' <summary>
    ''' Command lines handed to tpASCIIFileMod.tpWriteFile by ResetStationMemory, which sets it back
    ''' to Nothing after writing.
    ''' </summary>
    Public Records() As String
    Public FilestoImport() As String
    Public iB As String

    Public TranRecs() As String
    Public tpMTRec() As String
    Public tpMTR As Integer
    Public tpFileName As String
    Public tpNewRecCount As Integer
    Public tpDRecCount As Integer
    Public tpTotalTransCount As Integer
    Public tpOrphanTransCount As Integer
    Public tpTmpDateTime As String
    Public tpNofDrives As String
    Public tpPassword As String
    Public tpPasswordDisabled As Boolean
    Public tpTmpStation As String
    Public tpTmpCompany As String
    Public tpManual_F As Boolean
    Public tpBatteryWarningDays As Integer
    Public DriveCount As Integer
    Public DriveList() As String
    Public tpStnIndex As Integer
    Public tpDataMethod As Boolean
    Public AE_F As Boolean

    ''' <summary>
    ''' One entry of tpTransTypes, addressed by the numeric transaction type. ForUseInInsertTime is
    ''' True only for types 7, 9, 11, 13, 14, 16, 22, 28, 29 and 30; every other entry keeps the
    ''' False written by the clearing loop in TPLoadTransTypes.
    ''' </summary>
    Public Structure TransTypeRec
        Public ShortDescription As String
        Public LongDescription As String
        Public ForUseInInsertTime As Boolean
    End Structure

    ''' <summary>
    ''' Cached copy of one row of the 2830 table. Name holds LogicalName and Note holds StnNotes;
    ''' the other fields use the column of the same name. When the column is null, HeadValue and
    ''' TailValue become 0 and the two import and reset date strings become a single space.
    ''' </summary>
    Public Structure tp2830Rec
        Dim Name As String
        Dim SerialNumber As String
        Dim CompanyName As String
        Dim MfgDateTime As String
        Dim FirmwareVersion As String
        Dim ResetDateTime As String
        Dim LastImportDateTime As String
        Dim HeadValue As Integer
        Dim TailValue As Integer
        Dim Note As String
        Dim NameColor As Color
        Dim Active As Boolean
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
        Dim Australian As Boolean
        Dim AMPM As Boolean
        Dim Calculate As Boolean
    End Structure

    ''' <summary>
    ''' Settings mirrored in the registry. Set_Settings writes every member except Standalone under
    ''' a value of the same name, with two exceptions: DaylightManual is stored as DaylightManualSet
    ''' and EmailSSLEnabled as EmailSSL. Booleans are stored as the text True or False and converted
    ''' back on reading.
    ''' </summary>
    Public Structure tpXSettingsRec
        Dim Standalone As Boolean
        Dim CollectionSource As String
        Dim ImportPath As String
        Dim ImportUSBPath As String
        Dim Archive As Boolean
        Dim DiscardOrphans As Boolean
        Dim DataMethod As String
        Dim FileStorePath As String
        Dim EmailTo As String
        Dim EmailFrom As String
        Dim EmailSMTP As String
        Dim EmailSubject As String
        Dim EmailBody As String
        Dim EmailUserName As String
        Dim EmailPassword As String
        Dim EmailPort As String
        Dim EmailSSLEnabled As Boolean
        Dim DaylightSaving As Boolean
        Dim DaylightManual As Boolean
        Dim DaylightStart As String
        Dim DaylightEnd As String
        Dim BatteryWarning As String
    End Structure

    'CONSTANT TRANSACTION TYPES
    Public Enum TPTransTypeValue
        ''' <summary>
        ''' The values 0 to 30 and 69 are the same numbers TPLoadTransTypes uses as indices into
        ''' tpTransTypes. For example, Note (20) selects the "Note/Comment" entry, and
        ''' ExcessBreakTime (69) selects the last entry.
        ''' </summary>
        None = 0
        Keypad = 1
        iButton = 2
        PC = 3
        Inserted = 4
        Modified = 5
        AutoLunch = 6
        ManualLunch = 7
        Vacation = 8
        VacationX = 9 'Should never happen
        Sick = 10
        SickX = 11    'Should never happen
        HolidayAuto = 12
        HolidayManual = 13
        CompTimeAuto = 14
        CompTimeManual = 15
        Unexecused = 16
        Other = 17
        None1 = 18
        None2 = 19  'Must be blank because this is the Stop
        Note = 20
        PayAddSub = 21
        RegularTime = 22
        BonusPenaltyTime = 23
        BonusPenaltyPay = 24
        Fingerprint = 25
        CellPhone = 26
        Extreme = 27
        PTO = 28
        JuryDuty = 29
        Bereavement = 30
        ExcessBreakTime = 69
    End Enum

    Public Enum TP_TotalValues
        ''' <summary>
        ''' Carries the same two numbers as TPTotalContants under different names. -1000000 is Dash
        ''' here and Blank there, and -1000001 is RedX here and Exception there, so a value taken
        ''' from either enum compares equal to its counterpart.
        ''' </summary>
        Dash = -1000000
        RedX = -1000001
    End Enum

    Public Enum TPTotalContants
        Blank = -1000000
        Exception = -1000001
    End Enum

#Region "tpLoadTransTypes"
    ''' <summary>
    ''' Rebuilds tpTransTypes from scratch: a first pass empties all 70 entries, then each index
    ''' gets fixed text. Indices 34 to 64 repeat types 1 to 31 with "(Mod)" appended, at an offset
    ''' of 33; for example, type 7 "Lunch (Manual)" reappears at index 40 as "Lunch (Manual) (Mod)".
    ''' Indices 65 to 69 hold the inserted pay and time amounts, the inserted Out and In entries,
    ''' and excess break time.
    ''' </summary>
    Public Function TPLoadTransTypes() As Boolean
        'TYPE 0
        Dim X As Integer
        ' Clearing pass over indices 0 to 69, so calling the function again leaves nothing from an
        ' earlier load; ForUseInInsertTime stays False for every entry the assignments below do
        ' not flag.
        For X = 0 To transTypeUpperBound
            tpTransTypes(X).ShortDescription = Nothing
            tpTransTypes(X).LongDescription = Nothing
            tpTransTypes(X).ForUseInInsertTime = False
        Next

#Region " TYPE 0"
        tpTransTypes(0).ShortDescription = "None"
        tpTransTypes(0).LongDescription = "None"
#End Region
#Region " TYPE 1"
        tpTransTypes(1).ShortDescription = "Keypad"
        tpTransTypes(1).LongDescription = "Transaction generated by user using numeric keypad on station."
#End Region
#Region " TYPE 2"
        tpTransTypes(2).ShortDescription = "iButton"
        tpTransTypes(2).LongDescription = "Transaction generated using an iButton"
#End Region
#Region " TYPE 3"
        tpTransTypes(3).ShortDescription = "PC"
        tpTransTypes(3).LongDescription = "Generated using numeric keypad on ZalvaRex PC"
#End Region
#Region " TYPE 4"
        tpTransTypes(4).ShortDescription = "Inserted"
        tpTransTypes(4).LongDescription = "Transaction was inserted in Transaction Manager"
#End Region
#Region " TYPE 5"
        tpTransTypes(5).ShortDescription = "Modified"
        tpTransTypes(5).LongDescription = "Transaction was modified"
#End Region
#Region " TYPE 6"
        tpTransTypes(6).ShortDescription = "Lunch (Auto)"
        tpTransTypes(6).LongDescription = "Transaction was inserted using Auto-Lunch"
#End Region
#Region " TYPE 7"
        tpTransTypes(7).ShortDescription = "Lunch (Manual)"
        tpTransTypes(7).LongDescription = "Transaction was manually inserted as a Lunch transaction"
        ' Manual lunch is flagged ForUseInInsertTime, while the auto variant at index 6 is not;
        ' within each pair of this kind, only the second index gets the flag.
        tpTransTypes(7).ForUseInInsertTime = True
#End Region
#Region " TYPE 8"
        tpTransTypes(8).ShortDescription = "Vacation"
        tpTransTypes(8).LongDescription = "This transaction type should not occur"
#End Region
#Region " TYPE 9"
        ' Same short description as index 8. TPReturnTransTypeIndex("Vacation") therefore returns
        ' 8, never 9; likewise "Sick" resolves to 10 and "Holiday" to 12.
        tpTransTypes(9).ShortDescription = "Vacation"
        tpTransTypes(9).LongDescription = ""
        tpTransTypes(9).ForUseInInsertTime = True
#End Region
#Region " TYPE 10"
        tpTransTypes(10).ShortDescription = "Sick"
        tpTransTypes(10).LongDescription = ""
#End Region
#Region " TYPE 11"
        tpTransTypes(11).ShortDescription = "Sick"
        tpTransTypes(11).LongDescription = ""
        tpTransTypes(11).ForUseInInsertTime = True
#End Region
#Region " TYPE 12"
        tpTransTypes(12).ShortDescription = "Holiday"
        tpTransTypes(12).LongDescription = ""
#End Region
'HolidayAuto = 12
#Region " TYPE 13 "
        tpTransTypes(13).ShortDescription = "Holiday"
        tpTransTypes(13).LongDescription = ""
        tpTransTypes(13).ForUseInInsertTime = True
#End Region
'HolidayManual = 13
#Region " TYPE 14 "
        tpTransTypes(14).ShortDescription = "Comp Time (Manual)"
        tpTransTypes(14).LongDescription = ""
        tpTransTypes(14).ForUseInInsertTime = True
#End Region
#Region " TYPE 15 "
        tpTransTypes(15).ShortDescription = "Comp Time (Auto)"
        tpTransTypes(15).LongDescription = ""
#End Region
#Region " TYPE 16 "
        tpTransTypes(16).ShortDescription = "Unexcused (Manual)"
        tpTransTypes(16).LongDescription = ""
        tpTransTypes(16).ForUseInInsertTime = True
#End Region
#Region " TYPE 17 "
        tpTransTypes(17).ShortDescription = "Other"
        tpTransTypes(17).LongDescription = ""
#End Region
#Region " TYPE 18 "
        tpTransTypes(18).ShortDescription = "None"
        tpTransTypes(18).LongDescription = ""
#End Region
#Region " TYPE 19 "
        tpTransTypes(19).ShortDescription = "None"
        tpTransTypes(19).LongDescription = ""
#End Region
#Region " TYPE 20 "
        tpTransTypes(20).ShortDescription = "Note/Comment"
        tpTransTypes(20).LongDescription = ""
#End Region
#Region " TYPE 21 "
        tpTransTypes(21).ShortDescription = "Pay (Add/Subtract)"
        tpTransTypes(21).LongDescription = ""
#End Region
#Region " TYPE 22 "
        tpTransTypes(22).ShortDescription = "Regular Time"
        tpTransTypes(22).LongDescription = ""
        tpTransTypes(22).ForUseInInsertTime = True
#End Region
#Region " TYPE 23 "
        tpTransTypes(23).ShortDescription = "Bonus/Penalty Time"
        tpTransTypes(23).LongDescription = ""
#End Region
#Region " TYPE 24 "
        tpTransTypes(24).ShortDescription = "Bonus/Penalty Pay"
        tpTransTypes(24).LongDescription = ""
#End Region
'Fingerprint = 25
#Region " TYPE 25 "
        tpTransTypes(25).ShortDescription = "Fingerprint"
        tpTransTypes(25).LongDescription = ""
#End Region
#Region " TYPE 26 "
        tpTransTypes(26).ShortDescription = "Cell Phone"
        tpTransTypes(26).LongDescription = ""
#End Region
#Region " TYPE 27 "
        tpTransTypes(27).ShortDescription = "Extreme"
        tpTransTypes(27).LongDescription = ""
#End Region
#Region " TYPE 28 "
        'PTO = 28,
        tpTransTypes(28).ShortDescription = "Personal Time Off"
        tpTransTypes(28).LongDescription = ""
        tpTransTypes(28).ForUseInInsertTime = True
#End Region
#Region " TYPE 29 "
        'JuryDuty = 29
        tpTransTypes(29).ShortDescription = "Jury Duty"
        tpTransTypes(29).LongDescription = ""
        tpTransTypes(29).ForUseInInsertTime = True
#End Region
'Bereavement = 30
#Region " TYPE 30 "
        tpTransTypes(30).ShortDescription = "Bereavement"
        tpTransTypes(30).LongDescription = ""
        tpTransTypes(30).ForUseInInsertTime = True
#End Region

'Reserved 31 - 32 *********************************
#Region " TYPE 31 "
        ' Indices 31 to 33 all carry "None", as do 0, 18 and 19; a lookup of "None" by
        ' TPReturnTransTypeIndex still stops at index 0.
        tpTransTypes(31).ShortDescription = "None"
        tpTransTypes(31).LongDescription = ""
#End Region
#Region " TYPE 32 "
        tpTransTypes(32).ShortDescription = "None"
        tpTransTypes(32).LongDescription = ""
#End Region
'Reserved 31 - 32 *********************************

#Region " TYPE 33 "
        tpTransTypes(33).ShortDescription = "None"
        tpTransTypes(33).LongDescription = "None"
#End Region

'***********************************************************************************************************************************
'**********************************************************************************************************************
'TAKE SPECIAL INFO A O.K.
'**********************************************************************************************************************
'***********************************************************************************************************************

#Region " #34 TYPE 1 Keypad-34 "
        ' First of the modified variants: index equals base type plus 33, so 34 mirrors type 1 and
        ' 64 mirrors type 31. None of these variants sets ForUseInInsertTime.
        tpTransTypes(34).ShortDescription = "Keypad (Mod)"
        tpTransTypes(34).LongDescription = "Transaction generated by user using numeric keypad on station. (Mod)"
#End Region
#Region "#35 TYPE 2 Ibutton-35"
        tpTransTypes(35).ShortDescription = "iButton (Mod)"
        tpTransTypes(35).LongDescription = "Transaction generated using an iButton (Mod)"
#End Region
#Region "#36 TYPE 3 PC-36"
        tpTransTypes(36).ShortDescription = "PC (Mod)"
        tpTransTypes(36).LongDescription = "Generated using numeric keypad on ZalvaRex PC (Mod)"
#End Region
#Region "#37 TYPE 4 Inserted-37"
        tpTransTypes(37).ShortDescription = "Inserted In (Mod)"
        tpTransTypes(37).LongDescription = "Transaction was inserted in Transaction Manager (Mod)"
#End Region
#Region "#38 TYPE 5 Modified-38"
        tpTransTypes(38).ShortDescription = "Modified Out (Mod)"
        tpTransTypes(38).LongDescription = "Transaction was modified (Mod)"
#End Region

#Region "#39 TYPE 6 Autolunch-39"
        tpTransTypes(39).ShortDescription = "Lunch (Auto) (Mod)"
        tpTransTypes(39).LongDescription = "Transaction was inserted using Auto-Lunch (Mod)"
#End Region
#Region "#40 TYPE 7 Lunch Manual-40"
        tpTransTypes(40).ShortDescription = "Lunch (Manual) (Mod)"
        tpTransTypes(40).LongDescription = "Transaction was manually inserted as a Lunch transaction (Mod)"
#End Region
#Region "#41 TYPE 8 Vacation Auto-41"
        tpTransTypes(41).ShortDescription = "Vacation (Mod)"
        tpTransTypes(41).LongDescription = "This transaction type should not occur (Mod)"
#End Region
#Region "#42 TYPE 9 Vacation Manual-42"
        tpTransTypes(42).ShortDescription = "Vacation (Mod)"
        ' From here through index 64 the long description is just " (Mod)", because the base types
        ' 9 to 31 have empty long descriptions.
        tpTransTypes(42).LongDescription = " (Mod)"
#End Region
#Region "#43 TYPE 10 Sick Auto-43"
        tpTransTypes(43).ShortDescription = "Sick (Mod)"
        tpTransTypes(43).LongDescription = " (Mod)"
#End Region
#Region "#44 TYPE 11 Sick Manual-44"
        tpTransTypes(44).ShortDescription = "Sick (Mod)"
        tpTransTypes(44).LongDescription = " (Mod)"
#End Region
#Region "#45 TYPE 12 Holidayt Auto-45"
        tpTransTypes(45).ShortDescription = "Holiday (Mod)"
        tpTransTypes(45).LongDescription = " (Mod)"
#End Region
#Region "#46 TYPE 13 Holiday Manual-46"
        tpTransTypes(46).ShortDescription = "Holiday (Mod)"
        tpTransTypes(46).LongDescription = " (Mod)"
#End Region
#Region "#47 TYPE 14 Compensation Time Manual-47"
        tpTransTypes(47).ShortDescription = "Comp Time (Manual) (Mod)"
        tpTransTypes(47).LongDescription = " (Mod)"
#End Region
#Region "#48 TYPE 15 Compensation Time Auto-48"
        tpTransTypes(48).ShortDescription = "Comp Time (Auto) (Mod)"
        tpTransTypes(48).LongDescription = " (Mod)"
#End Region

#Region "#49 TYPE 16 Unexcused Manual-49"
        tpTransTypes(49).ShortDescription = "Unexcused (Manual) (Mod)"
        tpTransTypes(49).LongDescription = " (Mod)"
#End Region
#Region "#50 TYPE 17 Other-50"
        tpTransTypes(50).ShortDescription = "Other (Mod)"
        tpTransTypes(50).LongDescription = " (Mod)"
#End Region
#Region "#51 TYPE 18 None-51"
        tpTransTypes(51).ShortDescription = "None (Mod)"
        tpTransTypes(51).LongDescription = " (Mod)"
#End Region
#Region "#52 TYPE 19 None-52"
        tpTransTypes(52).ShortDescription = "None (Mod)"
        tpTransTypes(52).LongDescription = " (Mod)"
#End Region
#Region "#53 TYPE 20 Note-53"

        tpTransTypes(53).ShortDescription = "Note/Comment (Mod)"
        tpTransTypes(53).LongDescription = " (Mod)"
#End Region
#Region "#54 TYPE 21 Pay Add/Subtract-54"
        tpTransTypes(54).ShortDescription = "Pay (Add/Subtract) (Mod)"
        tpTransTypes(54).LongDescription = " (Mod)"
#End Region
#Region "#55 TYPE 22 Time (Regular)-55"
        tpTransTypes(55).ShortDescription = "Regular Time (Mod)"
        tpTransTypes(55).LongDescription = " (Mod)"
#End Region
#Region "#56 TYPE 23 Bonus/Penalty Time-56"
        tpTransTypes(56).ShortDescription = "Bonus/Penalty Time (Mod)"
        tpTransTypes(56).LongDescription = " (Mod)"
#End Region
#Region "#57 TYPE 24 Bonus/Penalty Pay-57"
        tpTransTypes(57).ShortDescription = "Bonus/Penalty Pay (Mod)"
        tpTransTypes(57).LongDescription = " (Mod)"
#End Region
#Region "#58 TYPE 25 Fingerprint-58"
        tpTransTypes(58).ShortDescription = "Fingerprint (Mod)"
        tpTransTypes(58).LongDescription = " (Mod)"
#End Region
#Region "#59 TYPE 26 Cell Phone-59"
        tpTransTypes(59).ShortDescription = "Cell Phone (Mod)"
        tpTransTypes(59).LongDescription = " (Mod)"
#End Region
#Region "#60 TYPE 27 Extreme-60"
        tpTransTypes(60).ShortDescription = "Extreme (Mod)"
        tpTransTypes(60).LongDescription = " (Mod)"
#End Region
#Region "#61 TYPE 28 Personal Time-61"
        tpTransTypes(61).ShortDescription = "Personal Time (Mod)"
        tpTransTypes(61).LongDescription = " (Mod)"
#End Region
#Region "#62 TYPE 29 Jury Duty-62"
        tpTransTypes(62).ShortDescription = "Jury Duty (Mod)"
        tpTransTypes(62).LongDescription = " (Mod)"
#End Region
#Region "#63 TYPE 30 Bereavement-63"
        tpTransTypes(63).ShortDescription = "Bereavement (Mod)"
        tpTransTypes(63).LongDescription = " (Mod)"
#End Region

#Region "#64 TYPE 31 None-64"
        tpTransTypes(64).ShortDescription = "None (Mod)"
        tpTransTypes(64).LongDescription = " (Mod)"
#End Region

#Region "#65 Inserted Pay Amount"
        ' Indices 65 and 66 have no base type below 34 and no named value in TPTransTypeValue, so
        ' they are reached only by number or by short description.
        tpTransTypes(65).ShortDescription = "Inserted Pay Amount"
        tpTransTypes(65).LongDescription = "Inserted Pay Amount"
#End Region

#Region "#66 Inserted Time Amount"
        tpTransTypes(66).ShortDescription = "Inserted Time Amount"
        tpTransTypes(66).LongDescription = "Inserted Time Amount"
#End Region

#Region "#67 TYPE 4 Inserted-67"
        ' Indices 67 and 68 split the base Inserted type (4) into Out and In. Index 68 shares its
        ' short description with 37, so a short-description lookup of "Inserted In (Mod)" returns
        ' 37.
        tpTransTypes(67).ShortDescription = "Inserted Out (Mod)"
        tpTransTypes(67).LongDescription = "Transaction Out was inserted in Transaction Manager (Mod)"
#End Region
#Region "#68 TYPE 4 Inserted-68"
        tpTransTypes(68).ShortDescription = "Inserted In (Mod)"
        tpTransTypes(68).LongDescription = "Transaction In was inserted in Transaction Manager (Mod)"
#End Region

#Region "#69 Excess Break Time - 69"
        ' Index 69 is the only entry above 30 that has a named value in TPTransTypeValue
        ' (ExcessBreakTime).
        tpTransTypes(69).ShortDescription = "Excess Break Time"
        tpTransTypes(69).LongDescription = "Excess Break Time"
#End Region


    End Function
#End Region

#Region "tpFindTransactionType : ReturnContsantTransType"
    ''' <summary>
    ''' Returns the index of the first tpTransTypes entry whose ShortDescription equals the
    ''' argument, so TPLoadTransTypes must have filled the table first. Because the scan stops at
    ''' the first match, a description used more than once resolves to its lowest index; for
    ''' example, "Inserted In (Mod)" gives 37 rather than 68.
    ''' </summary>
    Public Function TPReturnTransTypeIndex(ByVal shortDescription As String) As Integer
        Dim RecIndex As Integer = 0
        Do
            If tpTransTypes(RecIndex).ShortDescription = shortDescription Then
                Return RecIndex
            End If
            RecIndex += 1
        Loop
    End Function
#End Region

#Region "tpUpdateDataPathRegistry"
    ''' <summary>
    ''' Writes the in-memory recent-path list to the DataPath registry subkey under numbered value
    ''' names. The value "0" gets Root, and the non-empty entries among Root1 to Root9 go in order
    ''' to "1", "2" and so on, with no gaps. The remaining names up to "9" are set to empty strings.
    ''' The subkey must already exist: OpenSubKey returns Nothing for a missing key, and the first
    ''' SetValue then throws.
    ''' </summary>
    Public Function TPUpdateDataPathRegistry() As Boolean
        'This function will update the path data in the registry so that
        'the most recently used data path will be pushed to the top of the list
        Dim x As Object
        Dim RegKey As Microsoft.Win32.RegistryKey
        Dim SubKeyValue As String = "Software\ZalvaRex Corporation\Time and Attendance IV\DataPath\"
        Dim sIndex As String
        RegKey = Registry.CurrentUser.OpenSubKey(SubKeyValue, True)
        RegKey.SetValue("0", tpCommonMod.tpDataPath.Root)
        Dim Bail_F As Boolean
        ' sIndex is a String; each += 1 adds numerically and stores the result back as text, so
        ' the value names run "1", "2" and so on. For example, with Root1 empty and only Root2 and
        ' Root3 set, those two are saved as "1" and "2", and sIndex ends at 3.
        sIndex = 1
        If tpCommonMod.tpDataPath.Root1 <> "" Then
            RegKey.SetValue(sIndex, tpCommonMod.tpDataPath.Root1)
            sIndex += 1
        End If
        If tpCommonMod.tpDataPath.Root2 <> "" Then
            RegKey.SetValue(sIndex, tpCommonMod.tpDataPath.Root2)
            sIndex += 1
        End If
        If tpCommonMod.tpDataPath.Root3 <> "" Then
            RegKey.SetValue(sIndex, tpCommonMod.tpDataPath.Root3)
            sIndex += 1
        End If
        If tpCommonMod.tpDataPath.Root4 <> "" Then
            RegKey.SetValue(sIndex, tpCommonMod.tpDataPath.Root4)
            sIndex += 1
        End If
        If tpCommonMod.tpDataPath.Root5 <> "" Then
            RegKey.SetValue(sIndex, tpCommonMod.tpDataPath.Root5)
            sIndex += 1
        End If
        If tpCommonMod.tpDataPath.Root6 <> "" Then
            RegKey.SetValue(sIndex, tpCommonMod.tpDataPath.Root6)
            sIndex += 1
        End If
        If tpCommonMod.tpDataPath.Root7 <> "" Then
            RegKey.SetValue(sIndex, tpCommonMod.tpDataPath.Root7)
            sIndex += 1
        End If
        If tpCommonMod.tpDataPath.Root8 <> "" Then
            RegKey.SetValue(sIndex, tpCommonMod.tpDataPath.Root8)
            sIndex += 1
        End If
        If tpCommonMod.tpDataPath.Root9 <> "" Then
            RegKey.SetValue(sIndex, tpCommonMod.tpDataPath.Root9)
            sIndex += 1
        End If

        ' Blanks the unused tail, so names left over from an earlier, longer list do not survive.
        ' Continuing the example, "3" to "9" are emptied; with all nine slots filled, sIndex is 10
        ' and the loop body never runs.
        For x = CInt(sIndex) To 9
            RegKey.SetValue(sIndex, "")
            sIndex += 1
        Next x
        'Correct the registry as a little spring cleaning
        RegKey.Close()

    End Function
#End Region

#Region "tpInsertTPDataPath"
    ''' <summary>
    ''' Makes NewPath the current data path and pushes the older entries one slot down the ten-entry
    ''' list, dropping whatever was in Root9. NewPath must be non-empty, because Substring(Length -
    ''' 1) on an empty string throws. Nothing is persisted here; TPUpdateDataPathRegistry saves the
    ''' list.
    ''' </summary>
    Public Sub TPInsertTPDataPath(ByVal NewPath As String)
        ' Normalises the path to end with a backslash; GetStationSetupFiles depends on this when
        ' it appends "Network.mdb" directly to Root.
        If NewPath.Substring(NewPath.Length - 1, 1) <> "\" Then
            NewPath &= "\"
        End If
        tpCommonMod.tpDataPath.Root9 = tpCommonMod.tpDataPath.Root8
        tpCommonMod.tpDataPath.Root8 = tpCommonMod.tpDataPath.Root7
        tpCommonMod.tpDataPath.Root7 = tpCommonMod.tpDataPath.Root6
        tpCommonMod.tpDataPath.Root6 = tpCommonMod.tpDataPath.Root5
        tpCommonMod.tpDataPath.Root5 = tpCommonMod.tpDataPath.Root4
        tpCommonMod.tpDataPath.Root4 = tpCommonMod.tpDataPath.Root3
        tpCommonMod.tpDataPath.Root3 = tpCommonMod.tpDataPath.Root2
        tpCommonMod.tpDataPath.Root2 = tpCommonMod.tpDataPath.Root1
        tpCommonMod.tpDataPath.Root1 = tpCommonMod.tpDataPath.Root
        tpCommonMod.tpDataPath.Root = NewPath

        'Check to see if the current path exists in one of the previous paths. If so
        'zap it so it doens't appear twice in the list
        If tpCommonMod.tpDataPath.Root1 = NewPath Then
            tpCommonMod.tpDataPath.Root1 = ""
        ElseIf tpCommonMod.tpDataPath.Root2 = NewPath Then
            tpCommonMod.tpDataPath.Root2 = ""
        ElseIf tpCommonMod.tpDataPath.Root3 = NewPath Then
            tpCommonMod.tpDataPath.Root3 = ""
        ElseIf tpCommonMod.tpDataPath.Root4 = NewPath Then
            tpCommonMod.tpDataPath.Root4 = ""
        ElseIf tpCommonMod.tpDataPath.Root5 = NewPath Then
            tpCommonMod.tpDataPath.Root5 = ""
        ElseIf tpCommonMod.tpDataPath.Root6 = NewPath Then
            tpCommonMod.tpDataPath.Root6 = ""
        ElseIf tpCommonMod.tpDataPath.Root7 = NewPath Then
            tpCommonMod.tpDataPath.Root7 = ""
        ElseIf tpCommonMod.tpDataPath.Root8 = NewPath Then
            tpCommonMod.tpDataPath.Root8 = ""
        ElseIf tpCommonMod.tpDataPath.Root9 = NewPath Then
            tpCommonMod.tpDataPath.Root9 = ""
        End If
    End Sub
#End Region

#Region "GetStationSetupFiles"
    ''' <summary>
    ''' Scans the root of every drive except D:\ for station setup files and handles each one in
    ''' turn. Each file is parsed into a new row of the 2830 table and into tp2830New, then deleted.
    ''' A station whose serial number already appears in tp2830 is reported and not added; otherwise
    ''' the row is saved and the DiaNewStation dialog is shown. SetupFileFound is set True by a
    ''' drive with matches and False by a later checked drive without any, so the result reflects
    ''' the last such drive.
    ''' </summary>
    Public Function GetStationSetupFiles() As Boolean
        'Here we will check all available USB thumb drives for a new
        'setup file for a new station
        Dim SetupFiles As Object, x As Object
        Dim SetupFileFound, SetupFileExist As Boolean
        Dim sBuffer As String, CommandCode As String
        Dim RecContents() As String, RL As String
        Dim RecNum As Object, SerialNumber As String
        Dim Logical As String, Location As Object
        Dim oConn As Object

        Dim rw As DataRow
        Dim F_NumberofStations As DiaNewStation
        Dim OleDbDataAdapter As Object, OleDbCommand As Object
        Dim SelectString As Object, dSet As DataSet
        Dim OleDbCommandBuilder As OleDb.OleDbCommandBuilder
        Dim dTable As DataTable
        SetupFileFound = False


        ' An exception on any drive, such as a malformed line or a database error, is swallowed by
        ' the Catch at the end of the loop, and the scan moves on to the next drive.
        For Each sDrive In DriveFolders.GetLogicalDrives
            Try
                If System.IO.Directory.Exists(sDrive) Then
                    If sDrive <> "D:\" Then
                        ' Dir with a pattern starts a new search and returns the first matching
                        ' name, or an empty string when there is none. The Dir() call at the end
                        ' of the While loop continues that same search, so no other Dir search may
                        ' start inside the loop.
                        SetupFiles = Dir(sDrive & "X*****AA.TPI")
                        'Check for any legitimate files to process

                        If SetupFiles <> "" Then
                            SetupFileFound = True
                            'Set up the connection to the NETWORK.MDB file
                            oConn = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source = " & tpCommonMod.tpDataPath.Root & "Network.mdb;")
                            oConn.Open()
                            '** 
                            '** check to build the NEW_STATION database if needed
                            '**
                            SelectString = "Select * From 2830"
                            OleDbCommand = New OleDb.OleDbCommand(SelectString, oConn)

                            OleDbDataAdapter = New OleDb.OleDbDataAdapter
                            OleDbDataAdapter.SelectCommand = OleDbCommand
                            'Build the command builder
                            OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(OleDbDataAdapter)
                            dSet = New DataSet
                            dTable = New DataTable

                            ' The table is filled once per drive, and rows are added to it for
                            ' each accepted file. Update accepts the changes it sends, so each
                            ' later Update call sends only the rows added since the previous one.
                            OleDbDataAdapter.Fill(dTable)
                            While SetupFiles <> ""
                                'Process the files

                                sBuffer = tpASCIIFileMod.ReadFile(sDrive & SetupFiles)
                                ' The file is split on CRLF, and the loop below stops one element
                                ' short of the end. When the file ends with CRLF, that last
                                ' element is the empty text after it; a final line without CRLF is
                                ' never read.
                                RecContents = Split(sBuffer, vbCrLf)
                                ' A row is created for every file but joins dTable only when the
                                ' station proves to be new, so a rejected row is simply discarded.
                                rw = dTable.NewRow
                                Logical = ""
                                SerialNumber = ""
                                For RecNum = 0 To RecContents.GetUpperBound(0) - 1
                                    RL = RecContents(RecNum)
                                    ' A line is processed only when its third character is a
                                    ' colon. The first two characters are the command code and the
                                    ' rest is its value. A line shorter than three characters
                                    ' makes Substring throw, which abandons the whole drive
                                    ' through the outer Catch.
                                    If RL.Substring(2, 1) = ":" Then
                                        CommandCode = RL.Substring(0, 2)
                                        Location = RL.Substring(3)
                                        ' CommandCode is a two-character string compared with
                                        ' numeric cases, so Visual Basic converts it to a number,
                                        ' and a non-numeric code throws. Any numeric code outside
                                        ' 50 to 56 ends parsing of this file at that line; the
                                        ' fields read so far are kept.
                                        Select Case CommandCode
                                            Case 50 'SC - Sets the station code exactly four characters long
                                                ' Code 50 sets only the local serial number used for
                                                ' the duplicate check; neither the row nor tp2830New
                                                ' is touched, and a later 51 line overrides it.
                                                SerialNumber = Trim(Location)
                                            Case 51 'CC - Sets the last five digits of the Station Manufacturing Number
                                                SerialNumber = Trim(Location)
                                                ' Reformats the value as four characters, a dash,
                                                ' and the next five, so "123456789" becomes
                                                ' "1234-56789". The trimmed value needs at least
                                                ' nine characters or Substring throws.
                                                ' ResetStationMemory later takes the five characters
                                                ' after the dash from this form.
                                                SerialNumber = SerialNumber.Substring(0, 4) & "-" & SerialNumber.Substring(4, 5)
                                                rw("SerialNumber") = SerialNumber
                                                tp2830New.SerialNumber = SerialNumber
                                            Case 52 'MFG - Programs the station's manufacturing date
                                                rw("MfgDateTime") = Trim(Location)
                                                tp2830New.MfgDateTime = Trim(Location)
                                            Case 53 'VER - Programs the station's firmware version
                                                rw("FirmwareVersion") = Trim(Location)
                                                tp2830New.FirmwareVersion = Trim(Location)
                                            Case 54 'LC - Programs the station's long logical name
                                                rw("LogicalName") = Trim(Location)
                                                tp2830New.Name = Trim(Location)
                                            Case 55 'LEG - Programs the station's legend
                                                rw("CompanyName") = Trim(Location)
                                                tp2830New.CompanyName = Trim(Location)
                                            ' Code 56 is accepted, but its value is ignored, so
                                            ' HeadValue and TailValue of the new row are not set
                                            ' from it.
                                            Case 56 'HAA Program the Head and Tail Alarm Value
                                            Case Else    '** Error
                                                Exit For
                                        End Select
                                    End If
                                Next RecNum
                                '** Look to see if the station already exists
                                SetupFileExist = True
                                ' The setup file is deleted before the duplicate check, so it is
                                ' consumed whether or not the station is added.
                                File.Delete(sDrive & SetupFiles)
                                ' Compares against slots 0 to 31 of tp2830, which
                                ' Get_Station_Info_From_Database must have loaded. An empty
                                ' serial, from a file with no 50 or 51 line, equals the empty
                                ' serial of any cleared slot and so counts as a duplicate.
                                For x = 0 To 31
                                    If tp2830(x).SerialNumber = SerialNumber Then
                                        MsgBox("The station '" & tp2830New.Name & "' with serial number: " & tp2830New.SerialNumber & vbCrLf & vbCrLf & _
                                               "already exists in the system as '" & tp2830(x).Name & "'", MsgBoxStyle.Exclamation)
                                        SetupFileExist = False
                                        Exit For
                                    End If
                                Next
                                ' Update runs once per accepted file, so each new station is
                                ' committed to the database before its DiaNewStation dialog opens.
                                If SetupFileExist Then
                                    'Station doesn't exist.. Cool.
                                    dTable.Rows.Add(rw)
                                    'DataTable changed. Now save it to the database
                                    OleDbDataAdapter.Update(dTable)
                                    'Prompt to set the station number
                                    F_NumberofStations = New DiaNewStation
                                    ' ShowDialog blocks until the dialog closes, so the next setup
                                    ' file on this drive is processed only afterwards.
                                    F_NumberofStations.ShowDialog()
                                End If


                                ' Advances the search started before the loop; an empty result
                                ' ends the While loop.
                                SetupFiles = Dir()

                            End While


                            oConn.Close()
                            oConn.Dispose()
                            OleDbCommand.Dispose()
                            OleDbDataAdapter.Dispose()
                            dTable.Dispose()

                            '** Scan complete
                        Else
                            SetupFileFound = False
                        End If
                    End If
                End If

            Catch ex As Exception
                '** Error
            End Try
        Next sDrive
        Return SetupFileFound
    End Function
#End Region

#Region "FillTransactions, FillRecord, CheckDatabase, Check_Database_Version, Get_Station_Info_From_Database, ArchiveDataFile"
    ''' <summary>
    ''' Cuts a fixed-width transaction line into fields of Trans, which is passed by reference, so
    ''' the caller's record receives them. By position: ID takes 0-3, Status 4, Name 5-19, DateStr
    ''' 20-27, Time 28-32 and Type 33-34. OnTime, Dept, Shift, Company and Snap_To take one
    ''' character each at 35-39. The line must be at least 40 characters or Substring throws;
    ''' anything after 40 is ignored.
    ''' </summary>
    Public Function tpFillTrans(ByVal R As String, ByRef Trans As tpTransaction_Rec)
        Trans.ID = R.Substring(0, 4)
        Trans.Status = R.Substring(4, 1)
        Trans.Name = R.Substring(5, 15)
        Trans.DateStr = R.Substring(20, 8)
        Trans.Time = R.Substring(28, 5)
        Trans.Type = R.Substring(33, 2)
        Trans.OnTime = R.Substring(35, 1)
        Trans.Dept = R.Substring(36, 1)
        Trans.Shift = R.Substring(37, 1)
        Trans.Company = R.Substring(38, 1)
        Trans.Snap_To = R.Substring(39, 1)

    End Function

    ''' <summary>
    ''' Inverse of tpFillTrans: concatenates the same fields in the same order with no padding. The
    ''' result lines up with tpFillTrans only when every field keeps the width tpFillTrans gave it;
    ''' a Name of another length shifts every later column.
    ''' </summary>
    Public Function tpFillRecord(ByVal Trans As tpTransaction_Rec) As String
        tpFillRecord = Trans.ID & _
        Trans.Status & _
        Trans.Name & _
        Trans.DateStr & _
        Trans.Time & _
        Trans.Type & _
        Trans.OnTime & _
        Trans.Dept & _
        Trans.Shift & _
        Trans.Company & _
        Trans.Snap_To
    End Function

    Public Function CheckDatabase() As Boolean
    End Function

    ''' <summary>
    ''' Compares the DatabaseVersion column of the first row of the Sys table with the first five
    ''' characters of tpAppPath.AppVersion, both converted to Decimal. Equal versions return True
    ''' silently. A newer database shows a warning and returns False, and an older one shows an
    ''' information message but still returns True. A non-numeric DatabaseVersion skips the
    ''' comparison and returns True.
    ''' </summary>
    Public Function Check_Database_Version() As Boolean
        Dim oConn As Object
        Dim SelectString As Object
        Dim OleDbDataAdapter As Object
        Dim OleDbCommand As Object
        Dim OleDbCommandBuilder As OleDb.OleDbCommandBuilder
        Dim dTable As Object
        Dim DatabaseVersion As String
        Dim ImportVersion As Object
        Dim DBVersion, ImportDBVersion As Decimal

        Check_Database_Version = True

        oConn = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source = " & tpCommonMod.tpDataPath.Root & "\Network.mdb")
        Try
            ' A failed Open is ignored here. Fill opens a closed connection itself, so the same
            ' failure then surfaces from Fill, which has no handler and propagates to the caller.
            oConn.Open()
        Catch
        End Try

        SelectString = "Select * From Sys"
        OleDbCommand = New OleDb.OleDbCommand(SelectString, oConn)
        OleDbDataAdapter = New OleDb.OleDbDataAdapter
        OleDbDataAdapter.SelectCommand = OleDbCommand
        'Build the command builder
        OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(OleDbDataAdapter)
        dTable = New DataTable
        'Get all records
        OleDbDataAdapter.Fill(dTable)
        ' Only row 0 is read, so the Sys table must hold at least one row or the indexer throws.
        DatabaseVersion = dTable.Rows(0).Item("DatabaseVersion")
        ' These five characters must form a number, or the Decimal conversion below throws.
        ' Example: with a database version of 3.2 and an application prefix of 3.1, DBVersion is
        ' greater, so the warning branch runs and the result is False.
        ImportVersion = tpAppPath.AppVersion.Substring(0, 5)

        If IsNumeric(DatabaseVersion) Then
            'get the database version
            DBVersion = DatabaseVersion
            ImportDBVersion = ImportVersion
            'check the database version
            Select Case DBVersion
                Case ImportDBVersion 'datbase version = import routine version
                Case Is > ImportDBVersion
                    'Don't do anything, eh? Better not mangle the data on this computer
                    MsgBox("You are attempting to run an older version of the Extreme Data Manager on a newer version of the database." & vbCrLf & vbCrLf & _
                           "Update your software and try again.", MsgBoxStyle.Exclamation)
                    Check_Database_Version = False
                Case Else
                    'The we'll just fall through and continue
                    MsgBox("You are running a newer/updated version of the Extreme Data Manager." & _
                    "  It is necessary that you run Transaction Manager to update the database before importing any data with this Data Manager.", MsgBoxStyle.Information)
                    Check_Database_Version = True
            End Select
        End If
        'clean up 
        oConn.Close()
        oConn.Dispose()
        OleDbCommand.Dispose()
        OleDbDataAdapter.Dispose()
        dTable.Dispose()

    End Function


    ''' <summary>
    ''' Reloads the tp2830 cache from the 2830 table. Slots 0 to 63 are reset first; then table row
    ''' n fills slot n, in the order the SELECT returns rows, and each filled slot gets Active True
    ''' and a black NameColor. If anything fails, including a missing Network.mdb, the Catch copies
    ''' the template database from the application's Database folder into the data path. The cache
    ''' is not refilled within this call.
    ''' </summary>
    Public Function Get_Station_Info_From_Database() As Boolean
        Dim oConn As OleDb.OleDbConnection
        Dim SelectString As String
        Dim OleDbDataAdapter As OleDb.OleDbDataAdapter
        Dim OleDbCommand As OleDb.OleDbCommand
        Dim OleDbCommandBuilder As OleDb.OleDbCommandBuilder
        Dim dTable As DataTable
        Dim Ctable As Integer

        Try
            '** Establish the connection to the database
            oConn = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source = " & tpCommonMod.tpDataPath.Root & "\Network.mdb")
            oConn.Open()
            SelectString = "Select * From 2830"
            OleDbCommand = New OleDb.OleDbCommand(SelectString, oConn)
            OleDbDataAdapter = New OleDb.OleDbDataAdapter
            OleDbDataAdapter.SelectCommand = OleDbCommand
            'Build the command builder
            OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(OleDbDataAdapter)
            Dim oSet As New DataSet
            dTable = New DataTable
            'Get all records
            OleDbDataAdapter.Fill(dTable)
            ' Resetting first keeps stations removed from the table since the last load from
            ' lingering; slot 64 lies outside this range and is left as it was.
            For Ctable = 0 To 63
                tp2830(Ctable).Active = False
                tp2830(Ctable).SerialNumber = ""
                tp2830(Ctable).Name = ""
                tp2830(Ctable).CompanyName = ""
                tp2830(Ctable).Note = ""
                tp2830(Ctable).HeadValue = 0
                tp2830(Ctable).TailValue = 0

            Next Ctable


            For Ctable = 0 To dTable.Rows.Count - 1
                'Write from the first record to last

                With tp2830(Ctable)

                    ' LogicalName, SerialNumber, FirmwareVersion, MfgDateTime and CompanyName are
                    ' assigned without a DBNull check. A null in any of them throws on conversion,
                    ' which sends control to the Catch and stops the reload at that row.
                    .Name = dTable.Rows(Ctable).Item("LogicalName")
                    .SerialNumber = dTable.Rows(Ctable).Item("SerialNumber")
                    .FirmwareVersion = dTable.Rows(Ctable).Item("FirmwareVersion")
                    .MfgDateTime = dTable.Rows(Ctable).Item("MfgDateTime")
                    .CompanyName = dTable.Rows(Ctable).Item("CompanyName")
                    ' A null date becomes a single space rather than an empty string, while a null
                    ' note becomes empty and null head or tail counters become 0.
                    If dTable.Rows(Ctable).Item("LastImportDateTime") Is DBNull.Value Then
                        .LastImportDateTime = " "
                    Else
                        .LastImportDateTime = dTable.Rows(Ctable).Item("LastImportDateTime")
                    End If
                    If dTable.Rows(Ctable).Item("ResetDateTime") Is DBNull.Value Then
                        .ResetDateTime = " "
                    Else
                        .ResetDateTime = dTable.Rows(Ctable).Item("ResetDateTime")
                    End If
                    If dTable.Rows(Ctable).Item("HeadValue") Is DBNull.Value Then
                        .HeadValue = 0
                    Else
                        .HeadValue = dTable.Rows(Ctable).Item("HeadValue")
                    End If
                    If dTable.Rows(Ctable).Item("TailValue") Is DBNull.Value Then
                        .TailValue = 0
                    Else
                        .TailValue = dTable.Rows(Ctable).Item("TailValue")
                    End If
                    If dTable.Rows(Ctable).Item("StnNotes") Is DBNull.Value Then
                        .Note = ""
                    Else
                        .Note = dTable.Rows(Ctable).Item("StnNotes")
                    End If
                    .NameColor = Color.Black
                    .Active = True
                End With

            Next Ctable
            oConn.Close()
            oConn.Dispose()
            OleDbCommand.Dispose()
            OleDbDataAdapter.Dispose()
            dTable.Dispose()

        Catch ex As Exception
            '** No data file present
            Try
                '*see if we can fix it
                FileCopy(tpAppPath.Root & "\Database\Network.mdb", tpCommonMod.tpDataPath.Root & "\Network.mdb")
            Catch
                ' Reached only when copying the template also fails, for example when the
                ' application's Database folder has no Network.mdb or the data path cannot be
                ' written.
                MsgBox("Error Opening the following file:" & vbCrLf & vbCrLf & tpCommonMod.tpDataPath.Root & "\Network.mdb" & vbCrLf & vbCrLf & _
                "Check that file exists and that you have full permissions to use this file.", MsgBoxStyle.Critical)

            End Try

        End Try


    End Function

    ''' <summary>
    ''' Disposes of an imported file F so it is not imported twice. With archiving on, F is moved
    ''' into an Archive folder two levels below the data path, replacing any same-named file already
    ''' there; with archiving off, F is deleted. Returns False only when a file operation throws.
    ''' With archiving on but an empty data path, nothing happens, F stays where it is, and the
    ''' result is True.
    ''' </summary>
    Public Function ArchiveDataFile(ByVal F As String) As Boolean
        Dim DestDir As Object
        Dim DestFile As Object
        Dim DestPath As Object

        ArchiveDataFile = True
        Try
            If tpSettings.Archive Then
                If tpCommonMod.tpDataPath.Root <> "" Then
                    DestDir = tpCommonMod.tpDataPath.Root & "\Extreme"
                    DestPath = DestDir & "\Archive"

                    'Make sure that the Extreme and Archive folders exist
                    Directory.CreateDirectory(DestDir)
                    Directory.CreateDirectory(DestPath)
                    'Build the destination file and path
                    DestFile = DestPath & "\" & System.IO.Path.GetFileName(F)
                    ' File.Move throws when the destination exists, so an earlier archive with the
                    ' same file name is deleted first, and only the newest copy is kept.
                    If File.Exists(DestFile) Then
                        File.Delete(DestFile)
                    End If
                    File.Move(F, DestFile)
                End If
            Else
                '****
                '** Archiving is turned off.
                '** Just delete the files to prevent any double imports.
                '***
                File.Delete(F)

            End If
        Catch
            ArchiveDataFile = False
        End Try
    End Function

#End Region

#Region "tpGet_Settings, tpSet_Settings, GetCompany_Name, SetCompany_Name"
    ''' <summary>
    ''' Loads tpSettings from the settings subkey under HKEY_CURRENT_USER. When the key exists, each
    ''' value is read in its own Try, so one bad value does not stop the rest, and a failed read
    ''' writes a default back. When the key is missing, it is created with a default for every value
    ''' and the result is False. An exception outside the inner Try blocks also gives False, so True
    ''' means the key already existed.
    ''' </summary>
    Public Function Get_Settings() As Boolean
        ' Obtains the registry settings for the import.
        Get_Settings = True
        Dim strKeyValue As String
        Dim RegKey As Microsoft.Win32.RegistryKey
        Dim CurrentYear As Integer
        Dim DST As DaylightTime
        strKeyValue = "Software\ZalvaRex Corporation\Time and Attendance IV\Extreme\"

        Try
            RegKey = Registry.CurrentUser.OpenSubKey(strKeyValue, True)

            If Not RegKey Is Nothing Then
                Try
                    ' GetValue returns its second argument when the value is missing, so a missing
                    ' string setting reads as that default without ever reaching the Catch.
                    tpSettings.CollectionSource = RegKey.GetValue("CollectionSource", "USB")
                Catch
                    RegKey.SetValue("CollectionSource", "USB")
                    tpSettings.ImportPath = "USB"
                End Try
                Try
                    tpSettings.ImportUSBPath = RegKey.GetValue("ImportUSBPath", "E:\")
                Catch
                    RegKey.SetValue("ImportUSBPath", "E:\")
                    tpSettings.ImportUSBPath = "E:\"
                End Try
                Try
                    ' Get Import Path.
                    tpSettings.ImportPath = RegKey.GetValue("ImportPath", "")
                Catch
                    RegKey.SetValue("ImportPath", "E:\")
                    tpSettings.ImportPath = "E:\"
                End Try
                Try
                    ' Get Archive Setting.
                    tpSettings.Archive = RegKey.GetValue("Archive", "")
                Catch
                    RegKey.SetValue("Archive", True)
                    tpSettings.Archive = True
                End Try

                Try
                    ' Get Orphan Trans Setting.
                    tpSettings.DiscardOrphans = RegKey.GetValue("DiscardOrphans", "")
                Catch
                    RegKey.SetValue("DiscardOrphans", True)
                    tpSettings.DiscardOrphans = True
                End Try

                Try
                    ' A missing DataMethod reads as "" and stays empty, because the default
                    ' "Import" in the Catch applies only when the read itself throws.
                    tpSettings.DataMethod = RegKey.GetValue("DataMethod", "")
                Catch
                    RegKey.SetValue("DataMethod", "Import")
                    tpSettings.DataMethod = "Import"
                End Try

                Try
                    tpSettings.FileStorePath = RegKey.GetValue("FileStorePath", "")
                    ' An empty FileStorePath, unlike an empty DataMethod, is replaced with the
                    ' default in memory, although nothing is written back to the registry on this
                    ' branch.
                    If tpSettings.FileStorePath = "" Then
                        tpSettings.FileStorePath = "C:\ZalvaRex\TA\Import"
                    End If
                Catch
                    RegKey.SetValue("FileStorePath", "C:\ZalvaRex\TA\Import")
                    tpSettings.FileStorePath = "C:\ZalvaRex\TA\Import"
                End Try
                Try
                    ' Get Seasonal Adjustment Setting
                    tpSettings.DaylightSaving = RegKey.GetValue("DaylightSaving", "")
                Catch
                    RegKey.SetValue("DaylightSaving", True)
                    tpSettings.DaylightSaving = True
                End Try
                Try
                    ' Get Daylight Saving Setting
                    tpSettings.DaylightManual = RegKey.GetValue("DaylightManualSet", "")
                Catch
                    RegKey.SetValue("DaylightManualSet", "False")
                    tpSettings.DaylightManual = False
                End Try
                Try
                    tpSettings.DaylightStart = RegKey.GetValue("DaylightStart", "")
                    ' An empty start date is filled with this year's daylight-saving start for the
                    ' machine's time zone, formatted as full month name, day and four-digit year.
                    ' The DaylightEnd block below does the same with the end date.
                    If tpSettings.DaylightStart = "" Then
                        CurrentYear = Now.Year
                        DST = TimeZone.CurrentTimeZone.GetDaylightChanges(CurrentYear)
                        RegKey.SetValue("DaylightStartDate", Format(DST.Start, "MMMM d, yyyy"))
                        tpSettings.DaylightStart = Format(DST.Start, "MMMM d, yyyy")
                    End If
                Catch '** 
                    CurrentYear = Now.Year
                    DST = TimeZone.CurrentTimeZone.GetDaylightChanges(CurrentYear)
                    RegKey.SetValue("DaylightStartDate", Format(DST.Start, "MMMM d, yyyy"))
                    tpSettings.DaylightStart = Format(DST.Start, "MMMM d, yyyy")
                End Try
                Try
                    tpSettings.DaylightEnd = RegKey.GetValue("DaylightEnd", "")
                    If tpSettings.DaylightEnd = "" Then
                        CurrentYear = Now.Year
                        DST = TimeZone.CurrentTimeZone.GetDaylightChanges(CurrentYear)
                        RegKey.SetValue("DaylightEndDate", Format(DST.End, "MMMM d, yyyy"))
                        tpSettings.DaylightEnd = Format(DST.End, "MMMM d, yyyy")
                    End If
                Catch
                    CurrentYear = Now.Year
                    DST = TimeZone.CurrentTimeZone.GetDaylightChanges(CurrentYear)
                    RegKey.SetValue("DaylightEndDate", Format(DST.End, "MMMM d, yyyy"))
                    tpSettings.DaylightEnd = Format(DST.End, "MMMM d, yyyy")
                End Try
                Try
                    tpSettings.BatteryWarning = RegKey.GetValue("BatteryWarning", "")
                    ' Empty values here and in the e-mail settings get a default that is both used
                    ' and written back, so the next run reads the stored default.
                    If tpSettings.BatteryWarning = "" Then
                        tpSettings.BatteryWarning = "30"
                        RegKey.SetValue("BatteryWarning", "30")
                    End If
                Catch
                    RegKey.SetValue("BatteryWarning", "30")
                    tpSettings.BatteryWarning = "30"
                End Try
                Try
                    tpSettings.EmailSMTP = RegKey.GetValue("EmailSMTP", "")
                    ' The e-mail text settings default to a single space rather than an empty
                    ' string, so a later read sees a non-empty value and keeps it unchanged.
                    If tpSettings.EmailSMTP = "" Then
                        tpSettings.EmailSMTP = " "
                        RegKey.SetValue("EmailSMTP", " ")
                    End If
                Catch
                    RegKey.SetValue("EmailSMTP", " ")
                    tpSettings.EmailSMTP = " "
                End Try
                Try
                    tpSettings.EmailTo = RegKey.GetValue("EmailTo", "")
                    If tpSettings.EmailTo = "" Then
                        tpSettings.EmailTo = " "
                        RegKey.SetValue("EmailTo", " ")
                    End If
                Catch
                    RegKey.SetValue("EmailTo", " ")
                    tpSettings.EmailTo = " "
                End Try
                Try
                    tpSettings.EmailFrom = RegKey.GetValue("EmailFrom", "")
                    If tpSettings.EmailFrom = "" Then
                        tpSettings.EmailFrom = " "
                        RegKey.SetValue("EmailFrom", " ")
                    End If
                Catch
                    RegKey.SetValue("EmailFrom", " ")
                    tpSettings.EmailFrom = " "
                End Try
                Try
                    tpSettings.EmailSubject = RegKey.GetValue("EmailSubject", "")
                    If tpSettings.EmailSubject = "" Then
                        tpSettings.EmailSubject = " "
                        RegKey.SetValue("EmailSubject", " ")
                    End If
                Catch
                    RegKey.SetValue("EmailSubject", " ")
                    tpSettings.EmailSubject = " "
                End Try
                Try
                    tpSettings.EmailBody = RegKey.GetValue("EmailBody", "")
                    If tpSettings.EmailBody = "" Then
                        tpSettings.EmailBody = " "
                        RegKey.SetValue("EmailBody", " ")
                    End If
                Catch
                    RegKey.SetValue("EmailBody", " ")
                    tpSettings.EmailBody = " "
                End Try
                Try
                    tpSettings.EmailUserName = RegKey.GetValue("EmailUserName", "")
                    If tpSettings.EmailUserName = "" Then
                        tpSettings.EmailUserName = " "
                        RegKey.SetValue("EmailUserName", " ")
                    End If
                Catch
                    RegKey.SetValue("EmailUserName", " ")
                    tpSettings.EmailUserName = " "
                End Try
                Try
                    tpSettings.EmailPassword = RegKey.GetValue("EmailPassword", "")
                    If tpSettings.EmailPassword = "" Then
                        tpSettings.EmailPassword = " "
                        RegKey.SetValue("EmailPassword", " ")
                    End If
                Catch
                    RegKey.SetValue("EmailPassword", " ")
                    tpSettings.EmailPassword = " "
                End Try
                Try
                    tpSettings.EmailPort = RegKey.GetValue("EmailPort", "")
                    If tpSettings.EmailPort = "" Then
                        tpSettings.EmailPort = "25"
                        RegKey.SetValue("EmailPort", "25")
                    End If
                Catch
                    RegKey.SetValue("EmailPort", "25")
                    tpSettings.EmailPort = "25"
                End Try
                Try
                    ' CStr of a missing value gives "", which CBool rejects, so SSL falls back to
                    ' False through the Catch. Set_Settings stores the Boolean as the text True or
                    ' False, which CBool reads back.
                    tpSettings.EmailSSLEnabled = CBool(CStr(RegKey.GetValue("EmailSSL", "")))
                Catch
                    RegKey.SetValue("EmailSSL", "False")
                    tpSettings.EmailSSLEnabled = False
                End Try

            Else
                'Create a subkey for Import Setup.
                RegKey = Registry.CurrentUser.CreateSubKey(strKeyValue)
                '**Populate the USB DB even though the USB versioin doesn't use the database.
                RegKey.SetValue("CollectionSource", "USB")
                ' First-run branch: every default is written to the new key and also copied into
                ' tpSettings, so the caller can use them even though the function returns False.
                tpSettings.CollectionSource = "USB"
                RegKey.SetValue("ImportUSBPath", "E:\")
                tpSettings.ImportUSBPath = "E:\"
                '** Default the Import Folder to the 'E\ dirve just in
                '** case someone still wants the desk top Import ability
                '** in the far future.
                RegKey.SetValue("ImportPath", "E:\")
                tpSettings.ImportPath = "E:\"
                RegKey.SetValue("Archive", True)
                tpSettings.Archive = True
                RegKey.SetValue("DiscardOrphans", True)
                tpSettings.DiscardOrphans = True
                RegKey.SetValue("DataMethod", "Import")
                tpSettings.DataMethod = "Import"
                RegKey.SetValue("FileStorePath", "C:\ZalvaRex\TA\Import")
                tpSettings.FileStorePath = "C:\ZalvaRex\TA\Import"
                RegKey.SetValue("DaylightSaving", True)
                tpSettings.DaylightSaving = True
                RegKey.SetValue("DaylightManualSet", "False")
                tpSettings.DaylightManual = False
                ' The daylight dates are computed from the current year at the moment the key is
                ' created and are not recomputed when the year changes.
                CurrentYear = Now.Year
                DST = TimeZone.CurrentTimeZone.GetDaylightChanges(CurrentYear)
                RegKey.SetValue("DaylightStartDate", Format(DST.Start, "MMMM d, yyyy"))
                tpSettings.DaylightStart = Format(DST.Start, "MMMM d, yyyy")
                RegKey.SetValue("DaylightEndDate", Format(DST.End, "MMMM d, yyyy"))
                tpSettings.DaylightEnd = Format(DST.End, "MMMM d, yyyy")
                RegKey.SetValue("BatteryWarning", "30")
                tpSettings.BatteryWarning = "30"
                RegKey.SetValue("EmailSMTP", " ")
                tpSettings.EmailSMTP = " "
                RegKey.SetValue("EmailTo", " ")
                tpSettings.EmailTo = " "
                RegKey.SetValue("EmailFrom", " ")
                tpSettings.EmailFrom = " "
                RegKey.SetValue("EmailSubject", " ")
                tpSettings.EmailSubject = " "
                RegKey.SetValue("EmailBody", " ")
                tpSettings.EmailBody = " "
                RegKey.SetValue("EmailUserName", " ")
                tpSettings.EmailUserName = " "
                RegKey.SetValue("EmailPassword", " ")
                tpSettings.EmailPassword = " "
                RegKey.SetValue("EmailPort", "25")
                tpSettings.EmailPort = "25"
                RegKey.SetValue("EmailSSL", "False")
                tpSettings.EmailSSLEnabled = False
                Get_Settings = False
            End If

            RegKey.Close()

        Catch
            Get_Settings = False
        End Try
    End Function

    ''' <summary>
    ''' Writes every persisted tpSettings member to the registry key. If the key does not exist, it
    ''' is created and filled with defaults instead, tpSettings is overwritten with those defaults,
    ''' and the result is False, so the values the caller set are not saved on that call. Any
    ''' exception also gives False.
    ''' </summary>
    Public Function Set_Settings() As Boolean
        Dim RegKey As Microsoft.Win32.RegistryKey
        Dim strKeyValue As String

        Set_Settings = True
        Try
            strKeyValue = "Software\ZalvaRex Corporation\Time and Attendance IV\Extreme\"
            RegKey = Registry.CurrentUser.OpenSubKey(strKeyValue, True)

            If Not RegKey Is Nothing Then
                RegKey.SetValue("CollectionSource", tpSettings.CollectionSource)
                RegKey.SetValue("ImportPath", tpSettings.ImportPath)
                RegKey.SetValue("ImportUSBPath", tpSettings.ImportUSBPath)
                ' SetValue with a Boolean stores its text, True or False, which the conversions in
                ' Get_Settings turn back into Booleans.
                RegKey.SetValue("Archive", tpSettings.Archive)
                RegKey.SetValue("DiscardOrphans", tpSettings.DiscardOrphans)
                RegKey.SetValue("DataMethod", tpSettings.DataMethod)
                RegKey.SetValue("FileStorePath", tpSettings.FileStorePath)
                RegKey.SetValue("DaylightSaving", tpSettings.DaylightSaving)
                RegKey.SetValue("DaylightManualSet", tpSettings.DaylightManual)
                RegKey.SetValue("DaylightStart", tpSettings.DaylightStart)
                RegKey.SetValue("DaylightEnd", tpSettings.DaylightEnd)
                RegKey.SetValue("BatteryWarning", tpSettings.BatteryWarning)
                RegKey.SetValue("EmailSMTP", tpSettings.EmailSMTP)

                'Set Email Options as well.
                RegKey.SetValue("EmailTo", tpSettings.EmailTo)
                RegKey.SetValue("EmailFrom", tpSettings.EmailFrom)
                RegKey.SetValue("EmailSubject", tpSettings.EmailSubject)
                RegKey.SetValue("EmailBody", tpSettings.EmailBody)
                RegKey.SetValue("EmailUserName", tpSettings.EmailUserName)
                RegKey.SetValue("EmailPassword", tpSettings.EmailPassword)
                RegKey.SetValue("EmailSSL", tpSettings.EmailSSLEnabled)
                RegKey.SetValue("EmailPort", tpSettings.EmailPort)
            Else
                'Create a subkey for Import Setup.
                RegKey = Registry.CurrentUser.CreateSubKey(strKeyValue)
                RegKey.SetValue("CollectionSource", "USB")
                tpSettings.CollectionSource = "USB"
                RegKey.SetValue("ImportUSBPath", "E:\")
                tpSettings.ImportUSBPath = "E:\"
                RegKey.SetValue("ImportPath", "E:\")
                tpSettings.ImportPath = "E:\"
                RegKey.SetValue("Archive", True)
                tpSettings.Archive = True
                RegKey.SetValue("DiscardOrphans", True)
                tpSettings.DiscardOrphans = True
                RegKey.SetValue("DataMethod", "Import")
                tpSettings.DataMethod = "Import"
                RegKey.SetValue("FileStorePath", "C:\")
                tpSettings.FileStorePath = "C:\"
                RegKey.SetValue("DaylightSaving", True)
                tpSettings.DaylightSaving = True
                RegKey.SetValue("DaylightManualSet", False)
                tpSettings.DaylightManual = False
                Dim CurrentYear = Now.Year
                Dim DST As DaylightTime
                DST = TimeZone.CurrentTimeZone.GetDaylightChanges(CurrentYear)
                RegKey.SetValue("DaylightStart", Format(DST.Start, "MMMM d, yyyy"))
                tpSettings.DaylightStart = Format(DST.Start, "MMMM d, yyyy")
                RegKey.SetValue("DaylightEnd", Format(DST.End, "MMMM d, yyyy"))
                tpSettings.DaylightEnd = Format(DST.End, "MMMM d, yyyy")
                RegKey.SetValue("BatteryWarning", "30")
                tpSettings.BatteryWarning = "30"
                RegKey.SetValue("EmailSMTP", " ")
                tpSettings.EmailSMTP = " "
                RegKey.SetValue("EmailTo", " ")
                tpSettings.EmailTo = " "
                RegKey.SetValue("EmailFrom", " ")
                tpSettings.EmailFrom = " "
                RegKey.SetValue("EmailSubject", " ")
                tpSettings.EmailSubject = " "
                RegKey.SetValue("EmailBody", " ")
                tpSettings.EmailBody = " "
                RegKey.SetValue("EmailUserName", " ")
                tpSettings.EmailUserName = " "
                RegKey.SetValue("EmailPassword", " ")
                tpSettings.EmailPassword = " "
                RegKey.SetValue("EmailSSL", "False")
                tpSettings.EmailSSLEnabled = False
                RegKey.SetValue("EmailPort", "25")
                tpSettings.EmailPort = "25"
                Set_Settings = False
            End If

            RegKey.Close()
        Catch
            Set_Settings = False
        End Try
    End Function

    ''' <summary>
    ''' Returns the Company Name registry value. The text "Company Name" serves as a placeholder
    ''' when the value is empty, when the key is missing (it is then created), or when any error
    ''' occurs. In the first two cases the placeholder is also written back, so later reads find it.
    ''' </summary>
    Public Function Get_Company_Name() As String
        ' Obtains the company name from the registry.
        Dim strKeyValue As String
        Dim RegKey As Microsoft.Win32.RegistryKey

        Get_Company_Name = "Company Name"
        Try
            strKeyValue = "Software\ZalvaRex Corporation\Time and Attendance IV\Extreme\"
            RegKey = Registry.CurrentUser.OpenSubKey(strKeyValue, True)

            If Not RegKey Is Nothing Then
                Get_Company_Name = RegKey.GetValue("Company Name", "")
                If Get_Company_Name = "" Then
                    RegKey.SetValue("Company Name", "Company Name")
                    Get_Company_Name = "Company Name"
                End If
            Else
                'Create a subkey for Company Name data.
                RegKey = Registry.CurrentUser.CreateSubKey(strKeyValue)
                RegKey.SetValue("Company Name", "Company Name")
                Get_Company_Name = "Company Name"
            End If
            RegKey.Close()
        Catch
            Get_Company_Name = "Company Name"
        End Try
    End Function

    ''' <summary>
    ''' Stores CN as the Company Name value. The result is False both on an error and when the key
    ''' had to be created, even though CN was written in that case, so callers cannot tell the two
    ''' apart from the result.
    ''' </summary>
    Public Function Set_Company_Name(ByVal CN As String) As Boolean
        ' Saves the company name to the registry.
        Dim RegKey As Microsoft.Win32.RegistryKey
        Dim strKeyValue As String

        Set_Company_Name = True
        Try
            strKeyValue = "Software\ZalvaRex Corporation\Time and Attendance IV\Extreme\"
            RegKey = Registry.CurrentUser.OpenSubKey(strKeyValue, True)

            If Not RegKey Is Nothing Then
                RegKey.SetValue("Company Name", CN)
            Else
                'Create a subkey for Import Setup.
                RegKey = Registry.CurrentUser.CreateSubKey(strKeyValue)
                RegKey.SetValue("Company Name", CN)
                Set_Company_Name = False
            End If

            RegKey.Close()
        Catch
            Set_Company_Name = False
        End Try
    End Function

    ''' <summary>
    ''' Writes the fields of tmp2830 to the first row of the 2830 table whose SerialNumber equals
    ''' tmp2830.SerialNumber, then stops; with no matching row, nothing is written. The serial
    ''' number is the match key and is never changed. There is no Try, so connection and update
    ''' errors propagate to the caller.
    ''' </summary>
    Public Function UpdateStationInfo(ByVal tmp2830 As tp2830Rec) As Boolean
        Dim oConn As Object
        Dim SelectString As Object
        Dim OleDbDataAdapter As Object
        Dim OleDbCommand As Object
        Dim OleDbCommandBuilder As OleDb.OleDbCommandBuilder
        Dim dTable As DataTable
        Dim Ctable As Object

        '** Establish the connection to the database
        oConn = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source = " & tpCommonMod.tpDataPath.Root & "\Network.mdb")
        oConn.Open()
        SelectString = "Select * From 2830"
        OleDbCommand = New OleDb.OleDbCommand(SelectString, oConn)
        OleDbDataAdapter = New OleDb.OleDbDataAdapter
        OleDbDataAdapter.SelectCommand = OleDbCommand
        'Build the command builder
        OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(OleDbDataAdapter)
        Dim oSet As New DataSet
        dTable = New DataTable
        'Get all records
        OleDbDataAdapter.Fill(dTable)
        For Ctable = 0 To dTable.Rows.Count - 1
            If dTable.Rows(Ctable).Item("SerialNumber") = tmp2830.SerialNumber Then
                'Found the station. Now update it to the new values.
                With dTable.Rows(Ctable)
                    'this record matches. So now update the name to the current value
                    .Item("LogicalName") = tmp2830.Name
                    .Item("CompanyName") = tmp2830.CompanyName
                    .Item("MfgDateTime") = tmp2830.MfgDateTime
                    .Item("FirmwareVersion") = tmp2830.FirmwareVersion
                    .Item("ResetDateTime") = tmp2830.ResetDateTime
                    .Item("LastImportDateTime") = tmp2830.LastImportDateTime
                    .Item("StnNotes") = tmp2830.Note
                    .Item("HeadValue") = tmp2830.HeadValue
                    .Item("TailValue") = tmp2830.TailValue

                    ' Update sends only rows whose values changed, so this call writes just the
                    ' matched row.
                    OleDbDataAdapter.Update(dTable)
                End With
                Exit For
            End If
        Next
        oConn.Close()
        oConn.Dispose()
        OleDbCommand.Dispose()
        OleDbDataAdapter.Dispose()
        dTable.Dispose()
    End Function

    ''' <summary>
    ''' Classifies the drive holding path D through the late-bound Scripting.FileSystemObject COM
    ''' object. Its DriveType code starts at 0, while Choose is 1-based, hence the + 1: code 1
    ''' selects the second entry, "Removable". A code above 5 makes Choose return Nothing.
    ''' </summary>
    Public Function CurrentDriveType(ByVal D As String) As String
        Dim f As Object, oDrive As Object

        'Create a new file sys obj.
        f = CreateObject("scripting.filesystemobject")
        'Get drive info.
        oDrive = f.GetDrive(f.GetDriveName(D))
        CurrentDriveType = Choose(oDrive.DriveType + 1, "Unknown", "Removable", "Fixed", "Network", "CD-ROM", "RAM Disk")
        oDrive = Nothing
        f = Nothing
    End Function


#End Region

#Region "View Transactions, ResetStationMemory"
    ''' <summary>
    ''' Brings a running process with the name checked below to the front by its id. Otherwise
    ''' starts ZalvaRex Central.exe from its folder beside this program's.
    ''' </summary>
    Public Function View_Transactions() As Boolean
        Dim oProcess() As Process
        Dim TP_Central_Path As String = Application.StartupPath
        Dim Count As Object
        Dim id As Object
        ' GetProcessesByName only tells whether such a process is running. The full process list
        ' is then searched for the first process with exactly that name, and its Id goes to
        ' AppActivate. Otherwise the executable is started from a sibling folder, with GetFullPath
        ' resolving the ".." against this program's startup folder.
        If Process.GetProcessesByName("ZalvaRex Central").Length > 0 Then
            oProcess = Process.GetProcesses
            For Count = 0 To oProcess.GetUpperBound(0)
                If oProcess(Count).ProcessName = "ZalvaRex Central" Then
                    id = oProcess(Count).Id
                    Exit For
                End If
            Next Count
            AppActivate(id)
        Else
            Try
                ' Any launch failure, such as the program not being installed beside this one, is
                ' reported in a message box, and the function carries on.
                Process.Start(Path.GetFullPath(TP_Central_Path & "\..\ZalvaRex Central\ZalvaRex Central.exe"))
            Catch
                MsgBox("Failed to launch ZalvaRex Central." & vbCrLf & vbCrLf & _
                "Check to make sure that ZalvaRex Central is installed on this computer.", MsgBoxStyle.Exclamation)
            End Try
        End If
    End Function

    ''' <summary>
    ''' After a Yes confirmation, writes a two-command file into tpSettings.ImportPath for the
    ''' station in tp2830(StnIndex), to be carried to the station on the USB drive. Nothing is
    ''' written if the user answers No or the path does not exist. Get_Settings and
    ''' Get_Station_Info_From_Database must have run, and StnIndex must already be set.
    ''' </summary>
    Public Function ResetStationMemory() As Boolean
        Dim Resp As Object
        Dim SFN As Object
        Dim Command As String

        Resp = MsgBox("Are you sure you want to reset the memory of this station?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
        If Resp = MsgBoxResult.Yes Then
            If Directory.Exists(tpSettings.ImportPath) Then
                Command = "06:                 +"
                Command &= "99:Y                +"

                ' Each command is padded with trailing spaces and ends with "+", which is
                ' character 43. Splitting on "+" yields the two commands plus an empty last
                ' element after the final "+", and all three go to tpWriteFile.
                Records = Command.Split(Chr(43))
                '** Send the station the setup commands
                SFN = tpSettings.ImportPath & "X" & tp2830(StnIndex).SerialNumber.Substring(5, 5) & "00.TPI"
                tpASCIIFileMod.tpWriteFile(SFN, Records)
                Records = Nothing
                MsgBox("Remove the USB drive from the PC and insert it into the ZalvaRex Extreme station, and then tap the system iButton.", MsgBoxStyle.Information)
            Else
                MsgBox("The drive or directory " & tpSettings.ImportPath & " does not exist!" & vbCrLf & vbCrLf & _
                "Either insert the USB drive or change the value in system settings.", MsgBoxStyle.Exclamation)
            End If
        End If
    End Function

#End Region

    ''' <summary>
    ''' Shifts the date-time string D by Direction hours, but only when daylight-saving adjustment
    ''' is on and D falls strictly inside the stored window. An adjusted value comes back
    ''' reformatted as yyyy/MM/dd HH:mm; an unadjusted one is returned exactly as passed in,
    ''' whatever its format.
    ''' </summary>
    Public Function tpAdjustforDayLightSavings(ByVal D As String, ByVal Direction As Integer) As String
        Dim ValueDate As Date
        Dim StartDate, EndDate As Date
        Dim CurrentYear As Integer
        Dim DST As DaylightTime

        ' CDate parses D using the current culture and throws on text it cannot read.
        ValueDate = CDate(D)
        If tpSettings.DaylightSaving Then
            CurrentYear = ValueDate.Year
            DST = TimeZone.CurrentTimeZone.GetDaylightChanges(CurrentYear)

            ' The window bounds are converted from the stored text; the defaults Get_Settings
            ' writes carry no time, so they become midnight of their day. A value exactly at the
            ' start minute, or at or after the end minute, is therefore left alone.
            StartDate = tpSettings.DaylightStart
            EndDate = tpSettings.DaylightEnd
            ' Example: with Direction 1 and D thirty minutes after the start bound, the first
            ' DateDiff is 30 and the second is negative, so the value moves one hour later;
            ' Direction -1 would move it one hour earlier.
            If DateDiff(Microsoft.VisualBasic.DateInterval.Minute, StartDate, ValueDate) > 0 And DateDiff(Microsoft.VisualBasic.DateInterval.Minute, EndDate, ValueDate) < 0 Then
                '** We are within the window.
                ValueDate = ValueDate.AddHours(Direction)
                D = Format(ValueDate, "yyyy/MM/dd HH:mm")
                tpAdjustforDayLightSavings = D
            Else
                tpAdjustforDayLightSavings = D
            End If
        Else
            tpAdjustforDayLightSavings = D
        End If
    End Function

#Region "GENERATE PRIMARY KEY"
    ''' <summary>
    ''' Builds a numeric key from the current time. Twelve digits of yyMMddhhmmss are followed by
    ''' the zero-padded, three-digit millisecond, giving a 15-digit number, and then a call counter
    ''' is added. Example: a stamp whose twelve digits are S, taken at millisecond 7, gives S
    ''' followed by "007", and the counter is added to that number.
    ''' </summary>
    Public Function TPGENPRIMARYKEY() As Int64
        ' Static keeps iCount across calls for the life of the process, so two calls within the
        ' same millisecond still differ by their counter values.
        Static iCount As Int32 = 0
        iCount += 1


        'The primary key for the population database is a combination
        'of the ID number and the Name. But because the name might change
        'we need to come up with some other scheme to use the REAL ID
        Dim L As Int64

        ' Val returns a Double, and a 15-digit number stays below 2^53, so it converts to Int64
        ' exactly. The hh pattern is the 12-hour hour, so times twelve hours apart produce the
        ' same stamp digits.
        L = Val(Format(Now, "yyMMddhhmmss") & Now.Millisecond.ToString.PadLeft(3, "0"c)) + iCount
        TPGENPRIMARYKEY = L

    End Function
#End Region

End Module
