''' <summary>
''' Holds the checks that run before a conversion, a text-to-Boolean parser, enumerations and record
''' structures, module-wide shared state, and a reader that loads setup values from Setup.int.
''' tpConvert2xTo4x runs tpCheckFromLocation and then tpCheckToLocation, and stops at the first one
''' that fails. ToDB is passed ByRef through both calls, so it can come back changed.
''' tpReadSetupFile writes into the shared tpSys, tpOnTime, tpSnapTo and tpStnOpt variables, and it
''' reads from tpOldPath, so tpOldPath must be set before it is called.
''' </summary>
Module tpConvert

#Region "Structures and Contants"
    ''' <summary>
    ''' CON is never changed, so the result is True only when both checks pass. If the user accepts
    ''' the offer to create a tpData folder under a drive root, the caller's ToDB comes back with
    ''' that folder appended.
    ''' </summary>
    Public Function tpConvert2xTo4x(ByVal FromDB As String, ByRef ToDB As String) As Boolean
        Dim CON As Boolean = True
        If tpCheckFromLocation(FromDB) = False Then Return False
        If tpCheckToLocation(ToDB) = False Then Return False

        Return CON

    End Function
    ''' <summary>
    ''' The source must exist and must contain TA\Trans. For example, "C:\Old" needs
    ''' "C:\Old\TA\Trans". Only the first missing level is reported, in a message box, and the
    ''' function then returns False.
    ''' </summary>
    Public Function tpCheckFromLocation(ByVal DBLoc As String) As Boolean
        'check to ensure that the directory exists
        If System.IO.Directory.Exists(DBLoc) Then
            Dim L As String = System.IO.Path.Combine(DBLoc, "TA")
            If System.IO.Directory.Exists(L) Then
                L = System.IO.Path.Combine(L, "Trans")
                If System.IO.Directory.Exists(L) Then Return True
                ' L already has Trans appended at this point, so the message shows the full
                ' TA\Trans path.
                MsgBox("The folder: " & L & " Does not exist.", MsgBoxStyle.Exclamation)
                Return False
            Else
                ' Here L ends at TA, because the Trans level was never reached.
                MsgBox("The folder: " & L & " Does not exist.", MsgBoxStyle.Exclamation)
                Return False
            End If
        Else
            MsgBox("The folder: " & DBLoc & " Does not exist.", MsgBoxStyle.Exclamation)
            Return False
        End If
    End Function
    ''' <summary>
    ''' An existing folder is accepted as it is, unless its length is 3, which matches a drive root
    ''' such as "D:\". In that case the user is offered a tpData subfolder.
    ''' </summary>
    Public Function tpCheckToLocation(ByRef DBLoc As String) As Boolean
        'Check the string passed for valid path
        If System.IO.Directory.Exists(DBLoc) Then
            If DBLoc.Length = 3 Then
                Dim T As VariantType

                'Provide a Folder Under Root
                T = MsgBox("The directory you selected to locate the new ZalvaRex Database is the root of drive: " & DBLoc.Substring(0, 1) & vbCrLf & vbCrLf & _
                           "It is not recommended to locate the database on the root of a drive." & vbCrLf & vbCrLf & _
                           "Would you like to create a folder on this drive called 'tpData' to place the new database?", MsgBoxStyle.Information + MsgBoxStyle.YesNo)
                If T = MsgBoxResult.Yes Then 'Try to provide folder
                    'Check to see if the folder is there

                    DBLoc = System.IO.Path.Combine(DBLoc, "tpData")
                    Try
                        ' An existing tpData folder is refused rather than reused, so the new
                        ' database only goes into a folder this code has just created.
                        If System.IO.Directory.Exists(DBLoc) Then
                            'Provide a dialog error
                            MsgBox("The directory: " & DBLoc & " Already exists.", MsgBoxStyle.Exclamation)
                            Return False
                        Else
                            'Create the Folder
                            System.IO.Directory.CreateDirectory(DBLoc)
                            Return True
                        End If
                    Catch ex As Exception
                        MsgBox("The directory: " & DBLoc & " could not be created." & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Exclamation)
                        Return False
                    End Try

                Else 'Provide Error Message back to user
                    ' Declining leaves DBLoc pointing at the root and stops the conversion.
                    Return False
                End If
            Else
                Return True
            End If
        Else
            'Provide a dialog error
            MsgBox("The folder: " & DBLoc & " Does not exist.", MsgBoxStyle.Exclamation)
            Return False
        End If

    End Function
    ''' <summary>
    ''' The tests are case-sensitive substring checks, and the False forms are tested before the
    ''' True forms, so text containing both gives False. For example, "#FALSE#" gives False, while
    ''' "false" matches none of them and falls to the numeric rule. There only an exact "0" gives
    ''' False, so "1", "yes" or "false" give True.
    ''' </summary>
    Public Function tpGetTrueFalse(ByVal V As String) As Boolean
        V = tpTrimNull(V)
        If V.Contains("False") Then
            Return False
        ElseIf V.Contains("FALSE") Then
            Return False
        ElseIf V.Contains("True") Then
            Return True
        ElseIf V.Contains("TRUE") Then
            Return True
        Else
            If V = "0" Then
                Return False
            Else
                Return True
            End If
        End If

    End Function
    Public Enum TPTotalContants As Integer
        Blank = -1000000
        [Exception] = -1000001
    End Enum
    ''' <summary>
    ''' Members after None take consecutive values: Keypad is 1, PTO is 28, JuryDuty is 29 and
    ''' Bereavement is 30. Inserting or reordering a member shifts every later value.
    ''' </summary>
    Public Enum TPTransTypeValue
        None = 0
        Keypad
        iButton
        PC
        Inserted
        Modified
        AutoLunch
        ManualLunch
        Vacation
        VacationX
        Sick
        SickX
        HolidayAuto
        HolidayManual
        CompTimeAuto
        CompTimeManual
        Unexecused
        Other
        None1
        None2
        Note
        PayAddSub
        RegularTime
        BonusPenaltyTime
        BonusPenaltyPay
        Fingerprint
        CellPhone
        Extreme
        PTO

        JuryDuty
        Bereavement
    End Enum
    ''' <summary>
    ''' tpReadSetupFile fills these from zero-based Setup.int entries 4, 8, 11, 12, 14 and 22.
    ''' </summary>
    Structure tpSystem
        Dim AmPm As Boolean
        Dim AutoLunchHours As Double
        Dim ExcessMinutes As Integer
        Dim Forced_Before As Integer
        Dim Forced_After As Integer
        Dim Ignore_Enable As Boolean
        Dim Ignore_Time As Integer
        Dim Round_Value As Integer
        Dim Round_Minutes As Integer
    End Structure
    ''' <summary>
    ''' Each flag and minutes pair comes from one comma-separated field pair of entry 19.
    ''' </summary>
    Structure tpOnTime_Rec
        Dim InEarly As Boolean
        Dim InEarlyTime As Integer
        Dim InLate As Boolean
        Dim InLateTime As Integer
        Dim OutEarly As Boolean
        Dim OutEarlyTime As Integer
        Dim OutLate As Boolean
        Dim OutLateTime As Integer
    End Structure
    ''' <summary>
    ''' The In and Out pairs come from entry 20 and the Lunch pairs from entry 21, using the same
    ''' flag and minutes layout as tpOnTime_Rec.
    ''' </summary>
    Structure tpSnapTo_Rec
        Dim InBefore As Boolean
        Dim InBeforeTime As Integer
        Dim InAfter As Boolean
        Dim InAfterTime As Integer
        Dim OutBefore As Boolean
        Dim OutBeforeTime As Integer
        Dim OutAfter As Boolean
        Dim OutAfterTime As Integer
        Dim LunchInBefore As Boolean
        Dim LunchInBeforeTime As Integer
        Dim LunchInAfter As Boolean
        Dim LunchInAfterTime As Integer
        Dim LunchOutBefore As Boolean
        Dim LunchOutBeforeTime As Integer
        Dim LunchOutAfter As Boolean
        Dim LunchOutAfterTime As Integer
    End Structure
    Structure tpStnOptions
        Dim KeyPad As Boolean
        Dim PIN As Boolean
        Dim InOut As Boolean
        Dim OnSiteOffSite As Boolean
        Dim Messaging As Boolean
        Dim Hours As Boolean
        Dim LogicalName As String
        Dim Language As String
    End Structure
    Structure Employee
        Dim UserID As String
        Dim Status As String
        Dim Name As String
        Dim SecondLine As String
        Dim AccHours As String
        Dim iButton As String
        Dim PIN As String
        Dim Active As Boolean
        Dim Shift As Integer
        Dim Company As Integer
        Dim Dept As Integer
        Dim PayType As Integer
        Dim Holiday As Integer
        Dim AutoLunch As Boolean
        Dim Forced As Boolean
        Dim WCC As String
        Dim Location As Integer
        Dim SnapTo As Boolean
        Dim BonusPenalty1 As Integer
        Dim BonusPenalty2 As Integer
        Dim Network As Integer
        Dim Station As Integer

        'User Demographics
        Dim Address1 As String
        Dim Address2 As String
        Dim City As String
        Dim State As String
        Dim Zip As String
        Dim SSN As String
        Dim Phone As String
        Dim Birthday As String
        Dim AltID As String
        Dim Title As String
        Dim DateofHire As String
        Dim PayRate As String

        Dim FirstName As String
        Dim MiddleInitial As String
        Dim LastName As String
        Dim QuickbooksID As String

        Dim ptrProfile As Double
    End Structure
#End Region

    ''' <summary>
    ''' Declared with an upper bound of 2000, so valid indexes run from 0 to 2000.
    ''' </summary>
    Public EmpRecs(2000) As Employee

    Public tpEmpRecCount As Integer
    Public tpSys As tpSystem

    Public tpSnapTo As tpSnapTo_Rec
    Public tpOnTime As tpOnTime_Rec
    ''' <summary>
    ''' Each of these arrays has indexes 0 to 100. tpStnOpt has indexes 0 to 16, and tpReadSetupFile
    ''' sets defaults only for index 0.
    ''' </summary>
    Public tpCompanies(100) As Double
    Public tpDepts(100) As Double
    Public tpHolidays(100) As Double
    Public tpPaytypes(100) As Double
    Public tpShifts(100) As Double
    Public tpStnOpt(16) As tpStnOptions

    Public tpOldPath As String
    Public tpNewDBPath As String
    Public tpOrigDBPath As String
    Public tpLocation As String
    Public tpLocationidx As Long

    Public tpDBCopy As String

    Public Current_F As Boolean

    Public BDate As Date
    Public EDate As Date

    Public tpDatabaseVersion As Double 'Holds the 4.0.xxxx version number


#Region "Read and Write Setup.tp3 File"

    ''' <summary>
    ''' Defaults are assigned first, so every field has a value even when the file is missing or
    ''' empty. Parsing then overwrites them field by field. If an error stops parsing partway, the
    ''' fields already read keep their file values and the rest keep their defaults.
    ''' </summary>
    Public Sub tpReadSetupFile(ByVal Loc As String)
        Dim ln As String
        Dim D() As String
        Dim W() As String
        'First set the defaults in case the file is not there.

        tpSys.AmPm = True

        tpStnOpt(0).KeyPad = True
        tpStnOpt(0).OnSiteOffSite = True
        tpStnOpt(0).PIN = False
        tpStnOpt(0).Hours = True
        tpStnOpt(0).InOut = True
        tpStnOpt(0).Messaging = True

        tpSys.Round_Minutes = 15
        tpSys.Round_Value = 2
        tpSys.AutoLunchHours = 6.0
        tpSys.ExcessMinutes = 5
        tpSys.Forced_After = 7
        tpSys.Forced_Before = 7
        tpSys.Ignore_Enable = False
        tpSys.Ignore_Time = 15
        tpOnTime.InEarly = False
        tpOnTime.InEarlyTime = 5
        tpOnTime.InLate = False
        tpOnTime.InLateTime = 5
        tpOnTime.OutEarly = False
        tpOnTime.OutEarlyTime = 5
        tpOnTime.OutLate = False
        tpOnTime.OutLateTime = 5
        tpSnapTo.InBefore = False
        tpSnapTo.InBeforeTime = 15
        tpSnapTo.InAfter = False
        tpSnapTo.InAfterTime = 15
        tpSnapTo.OutBefore = False
        tpSnapTo.OutBeforeTime = 15
        tpSnapTo.OutAfter = False
        tpSnapTo.OutAfterTime = 15
        tpSnapTo.LunchInBefore = False
        tpSnapTo.LunchInBeforeTime = 15
        tpSnapTo.LunchInAfter = False
        tpSnapTo.LunchInAfterTime = 15
        tpSnapTo.LunchOutBefore = False
        tpSnapTo.LunchOutBeforeTime = 15
        tpSnapTo.LunchOutAfter = False
        tpSnapTo.LunchOutAfterTime = 15
        Try 'Now read the Setup.INT File
            ' The path comes from tpOldPath, not from the Loc argument. An empty result skips
            ' parsing entirely.
            ln = tpReadFile(tpOldPath & "\Setup.int")
            If ln <> "" Then
                ' Entries are addressed by zero-based index after splitting on CRLF. A file with
                ' fewer than 23 lines raises an index error, which the Catch below handles.
                D = Split(ln, vbCrLf)

                'Time Display
                tpSys.AmPm = True
                ' A numeric entry turns AmPm off only when it is 0. A non-numeric entry must be
                ' exactly "#TRUE#" to keep AmPm on.
                If IsNumeric(D(4)) Then
                    If D(4) = 0 Then tpSys.AmPm = False
                Else
                    If D(4) <> "#TRUE#" Then tpSys.AmPm = False
                End If
                ' Quotes are stripped from the first field only. For example, `"15",2` gives
                ' Round_Minutes 15 and Round_Value 2.
                W = Split(D(8), ",")
                tpSys.Round_Minutes = CInt(W(0).Replace(Chr(34), ""))
                tpSys.Round_Value = CInt(W(1))

                ' The text becomes a Double through implicit conversion, which uses the current
                ' culture's decimal separator.
                tpSys.AutoLunchHours = D(11).Replace(Chr(34), "")

                tpSys.ExcessMinutes = CInt(D(12).Replace(Chr(34), ""))
                ' Both fields have their quotes stripped, so `"7","7"` gives Forced_Before 7 and
                ' Forced_After 7.
                W = Split(D(14), ",")
                tpSys.Forced_Before = CInt(W(0).Replace(Chr(34), ""))
                tpSys.Forced_After = CInt(W(1).Replace(Chr(34), ""))
                W = Split(D(19), ",")
                ' The eight fields alternate between a flag and its minutes. A flag is True unless
                ' its field is numerically 0. For example, "1,5,0,10,..." gives InEarly True with
                ' 5 and InLate False with 10.
                tpOnTime.InEarly = True : If CDbl(W(0)) = 0 Then tpOnTime.InEarly = False
                tpOnTime.InEarlyTime = CInt(W(1))
                tpOnTime.InLate = True : If CDbl(W(2)) = 0 Then tpOnTime.InLate = False
                tpOnTime.InLateTime = CInt(W(3))
                tpOnTime.OutEarly = True : If CDbl(W(4)) = 0 Then tpOnTime.OutEarly = False
                tpOnTime.OutEarlyTime = CInt(W(5))
                tpOnTime.OutLate = True : If CDbl(W(6)) = 0 Then tpOnTime.OutLate = False
                tpOnTime.OutLateTime = CInt(W(7))

                ' Same eight-field layout as entry 19, applied to the in and out snap settings.
                W = Split(D(20), ",")
                tpSnapTo.InBefore = True : If CDbl(W(0)) = 0 Then tpSnapTo.InBefore = False
                tpSnapTo.InBeforeTime = CInt(W(1))
                tpSnapTo.InAfter = True : If CDbl(W(2)) = 0 Then tpSnapTo.InAfter = False
                tpSnapTo.InAfterTime = CInt(W(3))
                tpSnapTo.OutBefore = True : If CDbl(W(4)) = 0 Then tpSnapTo.OutBefore = False
                tpSnapTo.OutBeforeTime = CInt(W(5))
                tpSnapTo.OutAfter = True : If CDbl(W(6)) = 0 Then tpSnapTo.OutAfter = False
                tpSnapTo.OutAfterTime = CInt(W(7))

                ' Same layout again, this time for the four lunch snap settings.
                W = Split(D(21), ",")
                tpSnapTo.LunchInBefore = True : If CDbl(W(0)) = 0 Then tpSnapTo.LunchInBefore = False
                tpSnapTo.LunchInBeforeTime = CInt(W(1))
                tpSnapTo.LunchInAfter = True : If CDbl(W(2)) = 0 Then tpSnapTo.LunchInAfter = False
                tpSnapTo.LunchInAfterTime = CInt(W(3))
                tpSnapTo.LunchOutBefore = True : If CDbl(W(4)) = 0 Then tpSnapTo.LunchOutBefore = False
                tpSnapTo.LunchOutBeforeTime = CInt(W(5))
                tpSnapTo.LunchOutAfter = True : If CDbl(W(6)) = 0 Then tpSnapTo.LunchOutAfter = False
                tpSnapTo.LunchOutAfterTime = CInt(W(7))

                ' Only a first field of exactly N, after quotes are removed, disables the setting.
                ' For example, `"N","15"` gives disabled with 15 minutes, while "n" leaves it
                ' enabled.
                W = Split(D(22), ",")
                tpSys.Ignore_Enable = True
                W(0) = W(0).Replace(Chr(34), "")
                If W(0) = "N" Then tpSys.Ignore_Enable = False
                tpSys.Ignore_Time = CInt(W(1).Replace(Chr(34), ""))

            End If
        Catch
            ' The error is only reported, not rethrown. The caller continues with whatever mix of
            ' file values and defaults was in place when parsing stopped.
            MsgBox("Error Reading Setup.INT File!", MsgBoxStyle.Critical)
        End Try

    End Sub

#End Region

End Module
