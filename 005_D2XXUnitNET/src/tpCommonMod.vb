Imports System.IO
Imports Microsoft.Win32
Imports System.Runtime.InteropServices
Imports System.Security.AccessControl

Public Module tpCommonMod

	''' <summary>
	''' Standard Windows key whose values start programs at user logon.
	''' </summary>
	Public Const Reg_Startup_Path As String = "Software\Microsoft\Windows\CurrentVersion\Run"
	Public Const tpRegPath As String = "Software\ZalvaRex Corporation\Time and Attendance\"

	' ACCUMULATE MINUTES UDT
	Public Structure Acc_Mins_Rec
		Dim Date1 As String
		Dim Time As String
		Dim Acc_Mins As Int16
		Dim Exceptions As String
		Dim In_Out As String
	End Structure

	'****************************************************
	' EMPLOYEE Record
	'****************************************************
	Public Structure tpEmployee_Rec
		Dim ID As String '[padded with 9's] (Read Only) (No Trailing spaces)
		Dim Status As String 'Active or Terminated (Read Only)
		Dim Name As String '15 Last name and 5 first name (comma delimited) (No Trailing spaces)
		Dim LCD2 As String 'Last three clock-ins (from LCD file) (No Trailing spaces)
		Dim Acc_Hrs As String 'Accumulated hours (hours and minutes) [padded with 0's]
		Dim Button_No As String '2 digit button assigned to user [padded with 0's]
		Dim PIN_No As String '4 digit PIN number assigned to user (No Trailing spaces)
		Dim Active As Boolean 'Active (Com) or Terminated (NoCom) (This determines if the user has access to clock in/out)
		Dim Shift As String 'Shift assigned to user [padded with 0's]
		Dim Company As String 'Company assigned to user [padded with 0's]
		Dim Dept As String 'Dept assigned to user [padded with 0's]
		Dim PayType As String ' Default 1 [padded with 0's]
		Dim Holiday As String ' Holiday Code [padded with 0's]
		Dim AutoLunch As Boolean 'Auto-deduct a lunch if no punch
		Dim Forced As Boolean 'Force an in or an out [Yes = No button]
		Dim WCC As String 'Work Code [padded with 0's]
		Dim Location As String 'User assigned Location [padded with 0's]
		Dim Snap_To As Boolean 'Round in and out times
		Dim Bonus1 As String 'User Field 1 [padded with 0's]
		Dim Bonus2 As String 'User Field 2 [padded with 0's]
		Dim Junk As String 'Reserved
		Dim CR As String 'CR & LF
		Dim LF As String
	End Structure

	'/////////////////////////////////////////////////////////////////////////////////////////////////////
	'ON TIME RECORD UDT
	'/////////////////////////////////////////////////////////////////////////////////////////////////////
	Public Structure tpOnTime_Rec
		Dim InEarly As Boolean 'IN TOO EARLY
		Dim InEarlyTime As Integer
		Dim InLate As Boolean 'IN TOO LATE
		Dim InLateTime As Integer
		Dim OutEarly As Boolean 'OUT TOO EARLY
		Dim OutEarlyTime As Integer
		Dim OutLate As Boolean 'OUT TOO LATE
		Dim OutLateTime As Integer
	End Structure
	Public Const TP_ONTIME As Integer = 0
	Public Const TP_InEARLY As Integer = 1
	Public Const TP_InLATE As Integer = 2 '(Punches- Late next, or ontime)
	Public Const TP_OutEARLY As Integer = 3
	Public Const TP_OutLATE As Integer = 4
	Public Const TP_UnSCHEDULED As Integer = 5
	Public Const TP_APPROVED As Integer = 6
	Public Const TP_UNKNOWN As Integer = 9

	'/////////////////////////////////////////////////////////////////////////////////////////////////////
	'SNAP TO
	'/////////////////////////////////////////////////////////////////////////////////////////////////////
	Public Structure tpSnapTo_Rec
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
	''' <summary>
	''' These enum values and the TP_SNAP_ constants below must stay equal, since both encode the
	''' same snap types.
	''' </summary>
	Public Enum TP_SNAPTO
		NoSnap = 0
		InBefore = 1
		InAfter = 2
		OutBefore = 3
		OutAfter = 4
		InLunchBefore = 5
		InLunchAfter = 6
		OutLunchBefore = 7
		OutLunchAfter = 8
	End Enum
	Public Const TP_SNAP_NoSnap As Integer = 0
	Public Const TP_SNAP_InBefore As Integer = 1
	Public Const TP_SNAP_InAfter As Integer = 2
	Public Const TP_SNAP_OutBefore As Integer = 3
	Public Const TP_SNAP_OutAfter As Integer = 4
	Public Const TP_SNAP_InLunchBefore As Integer = 5
	Public Const TP_SNAP_InLunchAfter As Integer = 6
	Public Const TP_SNAP_OutLunchBefore As Integer = 7
	Public Const TP_SNAP_OutLunchAfter As Integer = 8

	'/////////////////////////////////////////////////////////////////////////////////////////////////////
	'OPTIONS RECORD UDT
	'/////////////////////////////////////////////////////////////////////////////////////////////////////
	Public Structure tpStnOptions
		Dim KeyPad As Boolean
		Dim PIN As Boolean
		Dim InOut As Boolean
		Dim OnSiteOffSite As Boolean
		Dim Messaging As Boolean
		Dim Hours As Boolean
		Dim LogicalName As String
		Dim Language As String
		Dim StnName As String
	End Structure

	Public Structure tpSystem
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
		Dim AmPm As Boolean
	End Structure

	' TRANSACTION Record (From tpData.mdb)
	Public Structure tpTransaction_Rec
		Dim ID As String '[padded with 9's] (Read Only) (No Trailing spaces)
		Dim Status As String 'Active or Terminated (Read Only)
		Dim Name As String '20 Last name and 10 first name (comma delimited) (No Trailing spaces)
		Dim DateStr As String '[MM-DD-YY]
		Dim Time As String '[HH-MM] 24hour format
		Dim Type As String '14 alpha numeric choices that may change in the future with perfect space padding to help code (definitions below) (Transaction type will be read from the ROM of ZalvaRex Hardware) (Eg. "Lunch Out Auto" will always be 15 digits)
		Dim OnTime As String '[Early or Late] Optional
		Dim Dept As String 'Department (Required)
		Dim Shift As String 'Shift (Required)
		Dim Company As String 'Company (Required)
		Dim Snap_To As String 'SnapTO Required
		Dim Station As String 'Station ID Reqired
	End Structure

	Public Const TP_USER_KEY_TRANS As String = "01" 'User clock-in from Key
	Public Const TP_USER_BUTTON_TRANS As String = "02" 'User clock-in from Button
	Public Const TP_USER_PC_TRANS As String = "03" 'User clock-in from PC
	Public Const TP_INSERTED_TRANS As String = "04" 'Inserting a record by adding a transaction. (NOTE: Inserted time credits accumulated minutes.)
	Public Const TP_MODIFIED_TRANS As String = "05" 'Modifying a record demarks the transaction as modified
	Public Const TP_LUNCH_AUTO_TRANS As String = "06" 'Lunch Out - Auto
	Public Const TP_LUNCH_MANUAL_TRANS As String = "07" 'Lunch In/Out - Manual
	Public Const TP_VAC_AUTO_TRANS As String = "08" 'Future: Vacation Start - Auto
	Public Const TP_VAC_MAN_TRANS As String = "09" 'Vacation - Manual
	Public Const TP_SICK_MAN_TRANS As String = "10" 'Sick Time - Manual
	Public Const TP_SICK_AUTO_TRANS As String = "11" 'Future: Sick End - Auto
	Public Const TP_HOL_MAN_TRANS As String = "12" 'Holiday
	Public Const TP_HOL_AUTO_TRANS As String = "13" 'Future
	Public Const TP_COMP_MAN_TRANS As String = "14" 'Comp Time
	Public Const TP_COMP_AUTO_TRANS As String = "15" 'Future
	Public Const TP_UNEXCUSED_TRANS As String = "16" 'Unexcused Absence
	Public Const TP_OTHER_TRANS As String = "17" 'Other Pay - Manual
	''' <summary>
	''' This value is also the century prefix in tpDateFormat and tpDateTimeFormat, so changing it
	''' changes every reformatted date.
	''' </summary>
	Public Const TP_NOTES_TRANS As String = "20" 'Notes have '20' for settings because they are saved with the time/Pay transactions in tpTransactions table.
	Public Const TP_PAY_TRANS As String = "21" 'Special Pay
	Public Const TP_TIME_TRANS As String = "22" 'Special Time
	Public Const TP_TIME_BONUS As String = "23"
	Public Const TP_PAY_BONUS As String = "24"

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
	Public tpPassFail_F As Boolean
	Public tpComputerName As String
	Public tpDataPath As TPDataPath_Rec
	Public tpAppVersion As String
	Public tpLanguage As String
	Public tpPrivateLabel As String
	Public tpCommValue As Integer
	Public tpCommStatus As String
	Public tpSysInfo As tpSystem

	Public tpSnapTo As tpSnapTo_Rec
	''' <summary>
	''' VB upper bounds are inclusive, so this holds 17 entries, indices 0 to 16. The arrays below
	''' hold 101 and 701 entries.
	''' </summary>
	Public tpStnOpt(16) As tpStnOptions

	Public tpDebug As Boolean

	''' <summary>
	''' ANSI variant. It writes the remote name of a local drive into lpszRemoteName and returns 0
	''' on success.
	''' </summary>
	Public Declare Function WNetGetConnection Lib "mpr.dll" Alias "WNetGetConnectionA" (ByVal lpszLocalName As String, ByVal lpszRemoteName As String, ByRef cbRemoteName As Integer) As Integer

	Public Function HexString(ByVal S1 As String) As String

		Dim S2, S3 As String
		S2 = ""

		' Each character becomes at least two hex digits in brackets, e.g. "AB" gives "[41][42]".
		' An empty string gives "".
		For i = 0 To (Len(S1) - 1)
			S2 = S2 & "["
			S3 = Hex(Asc(Left(S1, 1)))
			If (Len(S3) < 2) Then S3 = "0" & S3
			S2 = S2 & S3 & "]"
			S1 = Mid$(S1, 2)
		Next i

		HexString = S2

	End Function

	''' <summary>
	''' RndType 1 rounds to the nearest step, 4 rounds forward when InOut is "&gt;" and back
	''' otherwise, 5 always forward, 6 always back. Any other RndType returns the time with seconds
	''' dropped. rndMin must not be zero, since integer division by zero throws.
	''' </summary>
	Public Function TPRound(ByVal timeValue As DateTime, ByVal InOut As String, ByVal RndType As Integer, ByVal rndMin As Integer) As DateTime

		' Drops seconds, so the fallback for other RndType values also carries whole minutes.
		Dim myDate = CDate(Format(timeValue, "yyyy-MM-dd HH:mm"))
		Dim OldHour As Integer
		Dim hour As Integer
		Dim min As Integer

		Select Case RndType
			Case 1  'Round ALL
				Dim myMin As Integer = Val(Format(timeValue, "mm"))

				'Remainder and switch to next increment.
				min = ((myMin \ Val(rndMin)) * Val(rndMin))

				' Rounds to the nearest multiple of rndMin; a remainder of exactly half rounds
				' down because the test is strict. With rndMin 15, minute 8 becomes 15 and minute
				' 7 becomes 0; with rndMin 10, minute 5 becomes 0.
				If ((myMin Mod Val(rndMin)) > (Val(rndMin) \ 2)) Then
					min = min + Val(rndMin)
				End If

				hour = Format(timeValue, "HH")
				OldHour = hour

				'Switch from 59 to 00 going forward.
				If min >= 60 Then
					min = 0
					hour = (hour + 1)
				End If

				Dim newDate As DateTime = Format(timeValue, "yyyy-MM-dd ")

				'Switch from 23 to 00 going forward.
				If hour >= 24 Then
					hour = 0

					'Should date change?
					If OldHour = 23 Then newDate = Format(DateAdd("d", 1, newDate), "yyyy-MM-dd ")
				End If

				'Return a DateTime value.
				myDate = newDate & " " & hour.ToString().PadLeft(2, "0"c) & ":" & min.ToString().PadLeft(2, "0"c)
			Case 2  'HIGHEST
			Case 3  '?
			Case 4  'TOWARDS >,< (direction)
				If InOut = ">" Then
					myDate = TPRoundForward(timeValue, rndMin)

				Else
					myDate = TPRoundBack(timeValue, rndMin)

				End If

			Case 5  'FORWARD ONLY
				myDate = TPRoundForward(timeValue, rndMin)

			Case 6  'BACK ONLY
				myDate = TPRoundBack(timeValue, rndMin)

		End Select

		Return myDate
	End Function

	Public Function TPRoundBack(ByVal timeValue As DateTime, ByVal rndMin As Integer) As DateTime

		Dim min As Integer = Val(Format(timeValue, "mm"))

		'Remainder.
		min = ((min \ Val(rndMin)) * Val(rndMin))

		Dim newHour = Format(timeValue, "HH")
		Dim oldHour = newHour

		'Switch from 59 to 00 going forward.
		If min >= 60 Then
			min = 0
			newHour = newHour + 1
		End If

		Dim newDate As DateTime = timeValue.Date

		'Switch from 23 to 00 going forward.
		If newHour >= 24 Then
			newHour = 0

			'Should date change?
			If oldHour = 23 Then
				newDate = DateAdd("d", 1, newDate)

			End If
		End If

		' Use the values above to Set the new time.
		Return newDate & " " & newHour.ToString().PadLeft(2, "0"c) & ":" & min.ToString().PadLeft(2, "0"c)

	End Function

	Public Function TPRoundForward(ByVal timeValue As DateTime, ByVal rndMin As Integer) As DateTime

		Dim min As Integer = Val(Format(timeValue, "mm"))

		'Add a min value.
		Dim newMin As Integer = ((min \ Val(rndMin)) * Val(rndMin))
		' Any remainder moves up one step, e.g. 07:31 with 15 gives 07:45, and 23:50 gives 00:00
		' on the next day. An exact multiple stays as it is.
		If (min Mod rndMin > 0) Then newMin = newMin + rndMin

		Dim newHour = Format(timeValue, "HH")
		Dim oldHour = newHour

		'Switch from 59 to 00 going forward.
		If newMin >= 60 Then
			newMin = 0
			newHour = newHour + 1
		End If

		Dim newDate As DateTime = timeValue.Date

		'Switch from 23 to 00 going forward.
		If newHour >= 24 Then
			newHour = 0

			' Should the date change?
			If oldHour = 23 Then
				newDate = DateAdd("d", 1, newDate)

			End If
		End If

		' Use the values above to Set the new time.
		Return newDate & " " & newHour.ToString().PadLeft(2, "0"c) & ":" & newMin.ToString().PadLeft(2, "0"c)

	End Function

	Public Function TPRoundAfter(ByVal x As Integer) As Integer
		Dim y As Integer = x

		Return y
	End Function

	Public Function tpCheckTrans(ByVal Trans As tpTransaction_Rec) As Boolean
		Dim myReturnValue As Boolean = True

		'If the date is not valid return false. Example this happens when the dataset has an empty date. 
		If Not IsDate(Trans.DateStr) Then

			' Dates that IsDate rejects are still accepted when they are 8 characters long, with a
			' month below 13 at positions 0-1 and a day below 32 at positions 3-4. A non-numeric
			' month or day part makes the comparison throw rather than return False.
			If Trans.DateStr.Length = 8 Then
				If Trans.DateStr.Substring(0, 2) < 13 Then
					If Trans.DateStr.Substring(3, 2) < 32 Then
						myReturnValue = True
					Else
						Return False
					End If
				Else
					Return False
				End If
			Else
				Return False
			End If

		End If

		'Check to make sure non-date items are populated.
		If Not (Trans.Status = "*" Or Trans.Status = "$" Or Trans.Status = "±") AndAlso Not IsDate(Trans.Time) Then
			myReturnValue = False

		ElseIf Not IsNumeric(Trans.ID) Then
			myReturnValue = False

		ElseIf Not (Trans.Status = ">" Or Trans.Status = " " Or Trans.Status = "<" Or Trans.Status = "*" Or Trans.Status = "$" Or Trans.Status = "±" Or Trans.Status = "/" Or Trans.Status = "\") Then
			myReturnValue = False

		ElseIf Not IsNumeric(Trans.Type) Then
			myReturnValue = False

		End If

		Return myReturnValue

	End Function

	Public Function tpDateFormat(ByVal DOld As String) As String

		If DOld.Length = 8 Then
			' Turns MM-DD-YY into 20YY-MM-DD, e.g. "03-15-24" becomes "2024-03-15". Any other
			' length comes back unchanged.
			Return TP_NOTES_TRANS & DOld.Substring(6, 2) & "-" & DOld.Substring(0, 2) & "-" & DOld.Substring(3, 2)

		Else
			Return DOld

		End If

	End Function

	Public Function tpDateTimeFormat(ByVal DTStr As String) As String

		Dim DStr As String
		Dim TStr As String

		If DTStr.Length > 8 Then
			' Same reordering as tpDateFormat, with the rest from index 8 trimmed as the time,
			' e.g. "03-15-24 07:45" becomes "2024-03-15 07:45". Strings of 8 characters or fewer
			' come back unchanged.
			DStr = TP_NOTES_TRANS & DTStr.Substring(6, 2) & "-" & DTStr.Substring(0, 2) & "-" & DTStr.Substring(3, 2)
			TStr = Trim(DTStr.Substring(8))
			Return DStr & " " & TStr
		Else
			Return DTStr
		End If

	End Function

	'Sets dayOfWeek in array to Weekday of Date passed
	Public Function tpGetWeekDayValue(ByVal DateStr As String) As Integer

		' Weekday counts Sunday as 1, so subtracting 2 gives Monday 0 through Saturday 5 and
		' Sunday -1, which becomes 6. DateStr must parse as a date.
		Dim DayValue As Integer = Weekday(DateStr, FirstDayOfWeek.Sunday) - 2

		'Change Sunday = 6.
		If DayValue < 0 Then DayValue = DayValue + 7

		Return DayValue

	End Function

	'Get the private label (ZalvaRex OEM brand).
	Public Function tpGetPrivateLabel() As String

		Dim KeyPath As String = "Software\ZalvaRex Corporation\Time and Attendance\Private Label\"
		' Opens HKLM read-only. A missing key returns the default label; a missing value returns
		' "".
		Dim reg As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(KeyPath, False)
		Dim pLabel As String

		'Does the value exist?
		If Not (reg Is Nothing) Then
			pLabel = CStr(reg.GetValue("Label", ""))

		Else
			pLabel = "ZalvaRex"
			Return pLabel

		End If

		reg.Close()

		Return pLabel

	End Function

	'Get the tpData.mdb file location.
	Public Function TPGetDataPath() As Boolean

		'locate the data structure.
		Dim regKey As String = "Software\ZalvaRex Corporation\Time and Attendance IV\DataPath\"
		' A False from this call stops before any path is read.
		Dim ReturnValue As Boolean = tpRegistryMod.CreateRegistryPathKeys(regKey, "CurrentUser")
		If ReturnValue = False Then Return False

		' Locate DataLocation.
		Dim reg As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(regKey, True)

		If reg Is Nothing Then Return False

		' Registry values "0" to "9" map to Root and Root1 to Root9; a missing value reads as
		' empty.
		tpDataPath.Root = CStr(reg.GetValue("0", ""))
		tpDataPath.Root1 = CStr(reg.GetValue("1", ""))
		tpDataPath.Root2 = CStr(reg.GetValue("2", ""))
		tpDataPath.Root3 = CStr(reg.GetValue("3", ""))
		tpDataPath.Root4 = CStr(reg.GetValue("4", ""))
		tpDataPath.Root5 = CStr(reg.GetValue("5", ""))
		tpDataPath.Root6 = CStr(reg.GetValue("6", ""))
		tpDataPath.Root7 = CStr(reg.GetValue("7", ""))
		tpDataPath.Root8 = CStr(reg.GetValue("8", ""))
		tpDataPath.Root9 = CStr(reg.GetValue("9", ""))

		' An empty Root is not treated as a failure. The paths are cleared and True is returned,
		' so callers must check Root themselves.
		If tpDataPath.Root = "" Then
			tpDataPath.Database = ""
			tpDataPath.Drive = ""
			tpDataPath.Root = ""
			tpDataPath.UNC = ""
			reg.Close()
			Return True

		End If

		reg.Close()

		Dim UNC As String = New String(" "c, 260)
		Dim LENGTH As Integer = 260

		' Drive is the path root with its backslashes removed, e.g. "Z:\TA\" gives "Z:", the form
		' WNetGetConnection takes for a mapped drive.
		tpDataPath.Drive = System.IO.Path.GetPathRoot(tpDataPath.Root).Replace("\", "")

		' The buffer and LENGTH must both stay 260. LENGTH is passed by reference so the API can
		' update it.
		Dim Res As Integer = WNetGetConnection(tpDataPath.Drive, UNC, LENGTH)
		UNC = Trim(UNC)
		UNC = tpUSBDriverCommon.TPTrimNull(UNC)
		tpDataPath.UNC = UNC

		' Root must end with a path separator because file names are appended directly, e.g.
		' "Z:\TA\" gives "Z:\TA\tpData.mdb".
		tpDataPath.Database = tpDataPath.Root + "tpData.mdb"

		Return True

	End Function

	' Check to see if data files are accessible.
	Public Function tpCheckDataAccess() As Boolean

		Dim myReturn As Boolean = True
		Dim cmd As Object

		'Verify the directory exists.
		If Not System.IO.Directory.Exists(tpDataPath.Root) Then
			cmd = MsgBox("Error:  Data directory '" & tpDataPath.Root & "' can not be located!" & vbCrLf & vbCrLf & "Check the network connection and try again.", MsgBoxStyle.Exclamation, "Data Path Check")
			Return False
		End If

		'Verify the netowrk file exists at the data directory.
		If Not File.Exists(tpDataPath.Root & "tpNetwork.mdb") Then
			MsgBox("Error:  The tpNetwork.mdb database does not exist!", MsgBoxStyle.Exclamation, "Data Path Check")
			myReturn = False
			Return False
		End If

		'Verify the netowrk file at the data directory isn't read-only.
		If (File.GetAttributes(tpDataPath.Root & "tpNetwork.mdb") And FileAttributes.ReadOnly) = FileAttributes.ReadOnly Then
			MsgBox("Error:  The tpNetwork.mdb file is set to Readonly", MsgBoxStyle.Exclamation, "Data Path Check")
			Return False
		End If

		Return myReturn

	End Function

	' This is a common subroutine which services the default.vb and the location.vb by setting the new database Data Path.
	Public Function tpSetDataPath(ByVal newDataPath As String) As Boolean

		' Set the new data path.
		Dim KeyPath As String
		KeyPath = "Software\ZalvaRex Corporation\"
		Dim reg As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(KeyPath)
		If Not (reg Is Nothing) Then reg.Close()

		KeyPath = "Software\ZalvaRex Corporation\Time and Attendance\"
		reg = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(KeyPath)

		If Not (reg Is Nothing) Then
			' The value goes to "Data Path" under ...\Time and Attendance, not to the numbered
			' values that TPGetDataPath reads under ...\Time and Attendance IV\DataPath.
			reg.SetValue("Data Path", newDataPath)

		Else
			' After this message the process stops through End.
			MessageBox.Show("Error retrieving the data path.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
			tpSetDataPath = False
			End

		End If

		reg.Close()
		tpSetDataPath = True

	End Function

	Public Function tpChangeDatabaseDataSourceOld(ByVal constring As String, ByVal newdatapath As String) As String

		' constring must contain "Data Source=" and a later ".mdb". Only the folder is replaced,
		' e.g. Data Source=C:\Old\tpData.mdb with "D:\New" becomes Data Source=D:\New\tpData.mdb,
		' and the text after ".mdb" is kept.
		Dim startSource As Integer = constring.LastIndexOf("Data Source=") + Len("Data Source=")
		Dim startString = constring.Substring(0, startSource) 'this will start before "Data Source="
		Dim endSource As Integer = constring.LastIndexOf(".mdb") + Len(".mdb")
		Dim endString = constring.Substring(endSource)
		Dim sourceString = constring.Substring(startSource, (endSource - startSource))
		Dim path = System.IO.Path.GetDirectoryName(sourceString)
		Dim file = System.IO.Path.GetFileName(sourceString)
		Dim newDB = System.IO.Path.Combine(newdatapath, file)
		Dim newString = startString & newDB & endString
		Return newString

	End Function

	Public Function TPChangeDatabaseDataSource(ByVal constring As String, ByVal newdatapath As String) As String

		'Build the new connection string, ignore what existed before.
		Dim cBuilder As String
		' constring is ignored and newdatapath becomes the whole Data Source value, so it must
		' name the database file, not its folder.
		cBuilder = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & newdatapath & ";Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DATABASE_PASSWORD"

		Return cBuilder

	End Function

	Public Function GetApplicationVersion() As String
		Dim ret As String

		Dim a As System.Reflection.Assembly
		a = System.Reflection.Assembly.GetExecutingAssembly()

		Dim an As System.Reflection.AssemblyName = a.GetName()

		ret = an.Version.Major & "." & an.Version.Minor & "." & an.Version.Revision

		Return ret

	End Function

	'Puts a registry entry to identify the version number and the file it is associated to.
	Public Function tpSetVersionInRegistry() As Boolean

		Try
			Dim a As System.Reflection.Assembly
			a = System.Reflection.Assembly.GetExecutingAssembly()
			Dim an As System.Reflection.AssemblyName = a.GetName()
			Dim fullVersionNumber As String = an.Version.Major & "." & an.Version.Minor & "." & an.Version.Revision & "." & an.Version.Build
			Dim KeyPath As String
			Dim reg As Microsoft.Win32.RegistryKey

			KeyPath = "Software\ZalvaRex Corporation\Time and Attendance\" & an.Name
			' OpenSubKey does not create keys, so a missing key is skipped. Any exception is
			' swallowed.
			reg = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(KeyPath, True)
			If Not (reg Is Nothing) Then
				reg.SetValue("Version", fullVersionNumber)
				reg.Close()
			End If

			' / and save a copy to the old path. /
			KeyPath = "Software\ZalvaRex Corporation\Time and Attendance"
			reg = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(KeyPath, True)
			If Not (reg Is Nothing) Then
				reg.SetValue("Version", fullVersionNumber)
				reg.Close()
			End If

		Catch

		End Try

	End Function

	' Retrieve the language.
	Public Function tpSetLanguageInRegistry(ByVal Language As String) As Boolean

		Dim KeyPath As String
		Dim reg As Microsoft.Win32.RegistryKey

		Try
			KeyPath = "Software\ZalvaRex Corporation\Time and Attendance\"
			reg = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(KeyPath, True)
			' A missing key leaves reg as Nothing. The exception that follows is swallowed and
			' nothing is written.
			reg.SetValue("Language", Language)
			reg.Close()

		Catch

		End Try

	End Function

	Public Function tpGetLanguageInRegistry() As String

		Dim KeyPath As String
		Dim reg As Object
		Dim Language As String = ""

		Try
			KeyPath = "Software\ZalvaRex Corporation\Time and Attendance\"
			reg = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(KeyPath, True)

			If Not (reg Is Nothing) Then
				Language = reg.GetValue("Language", "")
				reg.Close()

			Else
				Language = ""

			End If

		Catch

		End Try

		' Returns "" when the key or value is missing or when any error occurs.
		Return Language

	End Function

	'Don't allow more than 1 instance of the TP.

	Public Sub CheckForExistingInstance()
		' The count includes this process. Any process with the same name counts, in any session.
		If Process.GetProcessesByName(System.Diagnostics.Process.GetCurrentProcess().ProcessName).Length > 1 Then
			MessageBox.Show("This application is already running.", "Multiple Instances are not allowed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
			System.Windows.Forms.Application.[Exit]()

		End If

	End Sub

	''' <summary>
	''' Cuts at the first null character without trimming; only a string with no null is trimmed.
	''' E.g. "ab" &amp; vbNullChar &amp; "cd" gives "ab".
	''' </summary>
	Public Function TrimNull(ByVal StrIn As String) As String
		Dim nullPos As Long ' Get null position
		nullPos = InStr(StrIn, vbNullChar) ' true w/any src str
		Select Case nullPos
			Case Is > 1
				TrimNull = Left(StrIn, (nullPos - 1))
			Case 1
				TrimNull = ""
			Case 0 ' No nulls
				TrimNull = Trim(StrIn)
		End Select

	End Function

	Public hEvent As Int32 'USBDriver.vb
	Public res As Int64 '4 bytes-32bits res used for threads causes overflows use int64
	Public RxBytes As Integer '4 bytes Number of Recieved Bytes
	Public RxBuf As String
	Public RxFail As Integer

	Public ShiftName(100) As String
	Public ShiftDayEnable(700) As Boolean
	Public ShiftIN(700) As String
	Public ShiftOUT(700) As String
	Public ShiftLunchIN(700) As String
	Public ShiftLunchOUT(700) As String

	Public Done_F As Boolean

End Module
