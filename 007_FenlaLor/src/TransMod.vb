''' <summary>
''' The program-wide state FrmMain and the dialogs share: the system record read from tblSystem,
''' the signed-in user's access, the column views and the iButton just read.
''' </summary>
Module TransMod

    ''' <summary>
    ''' The edition flags are those the serial-number check (TpValidateSerialNumber) sets.
    ''' </summary>
    Public Class tpSystem
        Public SN As String
        Public FirstName As String
        Public LastName As String
        Public Company As String
        Public Address1 As String
        Public Address2 As String
        Public City As String
        Public State As String
        Public PostalCode As String
        Public Country As String
        Public Phone As String
        Public Email As String
        Public RegDate As DateTime
        Public UserIDLength As Integer
        Public AMPM As Boolean
        Public InBuffer As Integer
        Public OutBuffer As Integer
        Public Australian As Boolean
        Public CloudConnection As Boolean
        Public EditEnabled As Boolean
        Public Remote As Boolean

        Public Property Eval() As Boolean
            Get
                Return renlaTia.ModRestore.tpSysInfo.Eval
            End Get
            Set(ByVal value As Boolean)
                renlaTia.ModRestore.tpSysInfo.Eval = value
            End Set
        End Property

        Public Property Retail() As Boolean
            Get
                Return renlaTia.ModRestore.tpSysInfo.Retail
            End Get
            Set(ByVal value As Boolean)
                renlaTia.ModRestore.tpSysInfo.Retail = value
            End Set
        End Property

        Public Property Std() As Boolean
            Get
                Return renlaTia.ModRestore.tpSysInfo.Std
            End Get
            Set(ByVal value As Boolean)
                renlaTia.ModRestore.tpSysInfo.Std = value
            End Set
        End Property

        Public Property Pro() As Boolean
            Get
                Return renlaTia.ModRestore.tpSysInfo.Pro
            End Get
            Set(ByVal value As Boolean)
                renlaTia.ModRestore.tpSysInfo.Pro = value
            End Set
        End Property

        Public Property Ent() As Boolean
            Get
                Return renlaTia.ModRestore.tpSysInfo.Ent
            End Get
            Set(ByVal value As Boolean)
                renlaTia.ModRestore.tpSysInfo.Ent = value
            End Set
        End Property
    End Class

    Public tpSysInfo As New tpSystem

    ''' <summary>
    ''' 3005 Retail, 3010 Professional, 3020 Enterprise; 0 leaves the edition to the serial number.
    ''' </summary>
    Public tpVersionTest As Integer
    Public tpDatabaseVersion As Double
    Public tpRev4_1Database As String

    Public tpRecalcChange_F As Boolean
    Public tpRefreshDisplay_F As Boolean

    ''' <summary>
    ''' "All" shows every transaction the user may see, "Profile" those of the selected profile.
    ''' </summary>
    Public TPViewAllProfile As String = "All"

    ''' <summary>
    ''' Profile indexes to recalculate after a setup change, ended by -1.
    ''' </summary>
    Public ProfileList() As Double = {-1}

    ''' <summary>
    ''' The signed-in user's access: "Full", or "Company", "Department", "Location" or "Shift"
    ''' limited to the indexes in tpListAccess.
    ''' </summary>
    Public tpAccessType As String = "Full"
    Public Structure Access_Rec
        Dim IdxOfAccess As Double
        Dim Edit As Boolean
    End Structure
    Public tpListAccess() As Access_Rec = {}

    Public Structure tpColHeaders
        Dim CodeHeader As String
        Dim UserHeader As String
        Dim AllVisible As Boolean
        Dim ProVisible As Boolean
    End Structure
    Public tpColHeadersList() As tpColHeaders

    ''' <summary>
    ''' Station names offered when a transaction is inserted.
    ''' </summary>
    Public TPStationList() As String = {}

    ''' <summary>
    ''' The serial number entered or found at registration.
    ''' </summary>
    Public tpSerialNumber As String

    ''' <summary>
    ''' The transaction a punch dialog saved last, -1 when it saved none.
    ''' </summary>
    Public returnTransactionIdx As Double = -1

    ''' <summary>
    ''' The past pay period database and folder being worked on.
    ''' </summary>
    Public ExtDatabase As String
    Public ExtDir As String

    Public iBNumber As String
    Public iBColor As String

    ''' <summary>
    ''' Clears the file the Tap Manager leaves the last tapped iButton in, so an old tap is not
    ''' read again.
    ''' </summary>
    Public Sub tpDeleteiBfile()
        Try
            If System.IO.File.Exists(TPDataPath.Root & "Tap\iB.tmp") Then
                System.IO.File.Delete(TPDataPath.Root & "Tap\iB.tmp")
            End If
        Catch
        End Try
    End Sub

    Public Structure TransTypeRec
        Dim ShortDescription As String
        Dim LongDescription As String
        Dim ForUseInInsertTime As Boolean
        Dim Abrev As String
    End Structure
    Public tpTransTypes As New List(Of TransTypeRec)

    ''' <summary>
    ''' The transaction types as the terminal driver's table lists them; Abrev is the title a
    ''' report heads that type's column with.
    ''' </summary>
    Public Function TPLoadTransTypes() As Boolean
        D2XXUnit_NET.tpTransMod.TPLoadTransTypes()
        tpTransTypes.Clear()
        For Each rec As D2XXUnit_NET.tpTransMod.TransTypeRec In D2XXUnit_NET.tpTransMod.tpTransTypes
            Dim item As TransTypeRec
            item.ShortDescription = rec.ShortDescription
            item.LongDescription = rec.LongDescription
            item.ForUseInInsertTime = rec.ForUseInInsertTime
            item.Abrev = rec.ShortDescription
            tpTransTypes.Add(item)
        Next
        Return True
    End Function

    Public Function TPReturnTransTypeIndex(ByVal shortDescription As String) As Integer
        Return D2XXUnit_NET.tpTransMod.TPReturnTransTypeIndex(shortDescription)
    End Function

    Public Structure tpPayPeriod_Rec
        Dim DateBegin As Date
        Dim DateEnd As Date
    End Structure
    ''' <summary>
    ''' The pay period tpGetCurrentPayPeriodDates or tpGetPastPayPeriodDates found last.
    ''' </summary>
    Public tpPayPeriodDates As tpPayPeriod_Rec

    ''' <summary>
    ''' The pay period of the company that holds today, from its pay cycle: a weekly or bi-weekly
    ''' one starts on the week-definition day at the changeover time, a semi-monthly one on the
    ''' first or second day set, a monthly one on the first day set.
    ''' </summary>
    Public Sub tpGetCurrentPayPeriodDates(ByVal idxCompany As Double)
        tpPayPeriodDates = tpPayPeriodHolding(idxCompany, Now)
    End Sub

    ''' <summary>
    ''' The pay period just before the current one.
    ''' </summary>
    Public Sub tpGetPastPayPeriodDates(ByVal idxCompany As Double)
        Dim current As tpPayPeriod_Rec = tpPayPeriodHolding(idxCompany, Now)
        tpPayPeriodDates = tpPayPeriodHolding(idxCompany, current.DateBegin.AddSeconds(-1))
    End Sub

    Private Function tpPayPeriodHolding(ByVal idxCompany As Double, ByVal D As Date) As tpPayPeriod_Rec
        Dim taCompany As New DSTransactionTableAdapters.tblCompanyTableAdapter
        taCompany.Connection.ConnectionString = My.Settings.ZalvaRexConnectionString
        Dim cycle As String = CStr(taCompany.GetCompanyPayCycle(idxCompany) & "")
        Dim changeover As Date = CDate(If(taCompany.GetCompanyTimePeriod(idxCompany), Date.MinValue))
        Dim period As tpPayPeriod_Rec

        Select Case cycle
            Case "Semi-Monthly", "Monthly"
                Dim dayFirst As Integer = CInt(If(taCompany.GetCompanyFirstDay(idxCompany), 1))
                Dim dayLast As Integer = CInt(If(taCompany.GetCompanyLastDay(idxCompany), 99))
                Dim starts As New List(Of Date)
                For m As Integer = -2 To 1
                    Dim month As Date = New Date(D.Year, D.Month, 1).AddMonths(m)
                    starts.Add(tpDayOfMonth(month, dayFirst).Add(changeover.TimeOfDay))
                    If cycle = "Semi-Monthly" Then starts.Add(tpDayOfMonth(month, dayLast).Add(changeover.TimeOfDay))
                Next
                starts.Sort()
                For i As Integer = starts.Count - 2 To 0 Step -1
                    If starts(i) <= D Then
                        period.DateBegin = starts(i)
                        period.DateEnd = starts(i + 1).AddSeconds(-1)
                        Exit For
                    End If
                Next
            Case Else
                Dim weekDef As Integer = CInt(If(taCompany.GetCompanyWeekDef(idxCompany), 0))
                Dim length As Integer = If(cycle = "Bi-Weekly", 14, 7)
                Dim begin As Date = D.Date.Add(changeover.TimeOfDay)
                Do While begin.DayOfWeek <> weekDef Or begin > D
                    begin = begin.AddDays(-1)
                Loop
                ' A bi-weekly period keeps its two-week rhythm from the first one, a week-definition
                ' day in the first week of 2000.
                If length = 14 Then
                    Dim anchor As Date = New Date(2000, 1, 2).Add(changeover.TimeOfDay)
                    Do While anchor.DayOfWeek <> weekDef
                        anchor = anchor.AddDays(1)
                    Loop
                    If (DateDiff(DateInterval.Day, anchor, begin) Mod 14) <> 0 Then begin = begin.AddDays(-7)
                End If
                period.DateBegin = begin
                period.DateEnd = begin.AddDays(length).AddSeconds(-1)
        End Select

        Return period
    End Function

    ''' <summary>
    ''' The day of the month, where 99 (or a day past the month's end) is its last day.
    ''' </summary>
    Private Function tpDayOfMonth(ByVal month As Date, ByVal day As Integer) As Date
        Dim last As Integer = Date.DaysInMonth(month.Year, month.Month)
        Return New Date(month.Year, month.Month, Math.Min(Math.Max(day, 1), last))
    End Function

    ''' <summary>
    ''' The minutes a shift schedules from DateBegin to DateEnd: each enabled day's shift length,
    ''' less its lunch when the shift has lunches.
    ''' </summary>
    Public Function tpDetermineHoursFromSchedule(ByVal ptrShift As Double, ByVal DateBegin As Date, ByVal DateEnd As Date) As Integer
        Dim taShift As New DSTransactionTableAdapters.tblShiftTableAdapter
        Dim dtShift As New DSTransaction.tblShiftDataTable
        taShift.Connection.ConnectionString = My.Settings.ZalvaRexConnectionString
        taShift.FillByIdx(dtShift, ptrShift)
        If dtShift.Rows.Count = 0 Then Return 0

        Dim rowShift As DataRow = dtShift.Rows(0)
        Dim dayNames() As String = {"Sun", "Mon", "Tue", "Wed", "Thu", "Fri", "Sat"}
        Dim minutes As Integer = 0
        Dim D As Date = DateBegin.Date
        Do While D <= DateEnd
            Dim dayName As String = dayNames(D.DayOfWeek)
            If Not IsDBNull(rowShift("Enable" & dayName)) AndAlso rowShift("Enable" & dayName) Then
                Dim length As Integer = DateDiff(DateInterval.Minute, CDate(rowShift("Begin" & dayName)), CDate(rowShift("End" & dayName)))
                If length < 0 Then length += 24 * 60
                If Not IsDBNull(rowShift("EnableLunches")) AndAlso rowShift("EnableLunches") Then
                    length -= DateDiff(DateInterval.Minute, CDate(rowShift("LunchBegin" & dayName)), CDate(rowShift("LunchEnd" & dayName)))
                End If
                minutes += length
            End If
            D = D.AddDays(1)
        Loop
        Return minutes
    End Function

    ''' <summary>
    ''' True when another copy of this program is already running.
    ''' </summary>
    Public Function CheckforExistingInstance() As Boolean
        Return Process.GetProcessesByName(Process.GetCurrentProcess().ProcessName).Length > 1
    End Function

    Public Function IsProcessRunning(ByVal name As String) As Boolean
        Return Process.GetProcessesByName(name).Length > 0
    End Function

    ''' <summary>
    ''' The removable drive a Vetro clock left its files on ("V" + serial number), "" when none.
    ''' </summary>
    Public DriveLetter As String = ""
    Public Function tpGetVetroDrive() As String
        ' A folder named by ZALVAREX_USB_DRIVE plays the removable drive while it exists.
        Dim folderDrive As String = Environment.GetEnvironmentVariable("ZALVAREX_USB_DRIVE")
        If folderDrive <> "" AndAlso System.IO.Directory.Exists(folderDrive) Then
            Return folderDrive.TrimEnd(System.IO.Path.DirectorySeparatorChar, "\"c) & System.IO.Path.DirectorySeparatorChar
        End If
        For Each drive As System.IO.DriveInfo In System.IO.DriveInfo.GetDrives()
            Try
                If drive.DriveType = System.IO.DriveType.Removable AndAlso drive.IsReady AndAlso _
                   System.IO.Directory.GetFiles(drive.RootDirectory.FullName, "V*.TP?").Length > 0 Then
                    Return drive.RootDirectory.FullName
                End If
            Catch
            End Try
        Next
        Return ""
    End Function

    ''' <summary>
    ''' No update source is known to this installation, so the user is told so.
    ''' </summary>
    Public Sub tpCheckForUpdates()
        MsgBox(ml_string(1097, "Use the Update Utility to update this software."), MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' Writes a cloud location's DWP file: its records (the location password first), one a
    ''' line, as tpReadSecureFile reads them back.
    ''' </summary>
    Public Sub tpWriteSecureFile(ByVal fileName As String, ByVal data As String)
        System.IO.File.WriteAllText(fileName, data & vbCrLf)
    End Sub

    ''' <summary>
    ''' With the cloud connected, writes the cloud folder's employee file NNNN.csv of the active
    ''' profile with this user id.
    ''' </summary>
    Public Sub tpWriteProfileToCloud(ByVal UserID As String)
        If Not tpSysInfo.CloudConnection Then Exit Sub
        Dim taProfile As New DSTransactionTableAdapters.tblProfileTableAdapter
        Dim main As FrmMain = Application.OpenForms.OfType(Of FrmMain)().FirstOrDefault()
        If main Is Nothing Then Exit Sub
        For Each row As DataRow In taProfile.GetDataByActiveProfile().Rows
            If CStr(row("UserID") & "").Trim = UserID.Trim Then
                System.IO.File.WriteAllText(System.IO.Path.Combine(tpCloudPath.Root, UserID.Trim.PadLeft(4, "0"c) & ".csv"), main.CreateEmployeeCSVRecord(row))
            End If
        Next
    End Sub

    Public Enum TPESTATIONS
        None = 0
        Vetro
        Extreme
        Both
    End Enum

    Public Enum TPSYNCEDRECORD
        No = 0
        Yes
    End Enum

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
        SalaryHours = RegularTime
    End Enum

End Module
