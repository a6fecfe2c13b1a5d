' Converts legacy time-keeping data into the new database through typed table adapters, while this
' dialog shows progress. The data comes from fixed-width and comma-delimited text files under
' tpOldPath. Loading the form arms a timer whose first tick runs ProcessConversion, which calls
' the steps in a fixed order: location, departments, holidays, overtime, pay types, shifts,
' companies, employees, transactions, then the system row. Earlier steps fill shared tpConvert
' arrays that map old one-digit codes and user IDs to new keys, and later steps index those
' arrays, so the order matters. Current_F chooses between fresh keys and keys reused by matching
' names or user IDs in the database at tpOrigDBPath.
Imports System.Data.OleDb
Imports System.IO

Public Class DiaProgress
    ''' <summary>
    ''' Lookup table read by tpCompleteiButton. It holds nothing until CRC8Setup assigns it, and
    ''' tpCompleteiButton calls CRC8Setup at its start each time, before any lookup.
    ''' </summary>
    Public CRC8Table() As Byte
    ''' <summary>
    ''' Only sets the label and arms the timer. The conversion itself starts on the first tick, so
    ''' the dialog is drawn before the long synchronous run begins.
    ''' </summary>
    Private Sub DiaProgress_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LblOverallProgress.Text = tpOldPath + "  overall Progress..."
        TmrConversion.Enabled = True
    End Sub
    ''' <summary>
    ''' ProcessConversion leaves the dialog open after a failed step, with its message already
    ''' shown. This handler closes the dialog with DialogResult OK.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    ''' <summary>
    ''' Runs the steps as a nested chain: each step starts only if the previous one returned True,
    ''' and a False result shows a message box and stops every later step. PG1 advances once per
    ''' finished step, and Application.DoEvents after each label change lets the label repaint
    ''' during this synchronous work. The form closes itself only after tpSetupSystemTable succeeds.
    ''' Every step saves rows one at a time as it adds them, so rows from steps finished before a
    ''' failure stay in the database.
    ''' </summary>
    Function ProcessConversion() As Boolean
        Dim retval As Boolean
        Dim tmp As String
        Dim dtConn As String
        Dim T As DataTable, TL As DataTable
        Dim R As DataRow
        '*******************  10 Steps ********************

        Me.DsTPDataSet.Clear()

        ' Every adapter that reads or writes the new database gets the settings connection string
        ' before any Fill or Update runs.
        Me.taDept.Connection.ConnectionString = My.Settings.tpDataConnectionString
        Me.taHolidays.Connection.ConnectionString = My.Settings.tpDataConnectionString
        Me.taCompany.Connection.ConnectionString = My.Settings.tpDataConnectionString
        Me.taProfile.Connection.ConnectionString = My.Settings.tpDataConnectionString
        Me.taPerson.Connection.ConnectionString = My.Settings.tpDataConnectionString
        Me.taShift.Connection.ConnectionString = My.Settings.tpDataConnectionString
        Me.taOT.Connection.ConnectionString = My.Settings.tpDataConnectionString
        Me.taPayType.Connection.ConnectionString = My.Settings.tpDataConnectionString
        Me.taTransactions.Connection.ConnectionString = My.Settings.tpDataConnectionString
        Me.taLocation.Connection.ConnectionString = My.Settings.tpDataConnectionString
        Me.taSystem.Connection.ConnectionString = My.Settings.tpDataConnectionString

        ' The taCur adapters are pointed at the database at tpOrigDBPath only in this branch. The
        ' step methods query them only in their Current_F = False branches, to reuse existing keys
        ' found by name or user ID.
        If Current_F = False Then
            Me.DsCurrent.Clear()
            ' All taCur adapters share this one connection string, built from the settings string
            ' and tpOrigDBPath.
            dtConn = tpChangeDatabaseDataSource(My.Settings.tpDataConnectionString, tpOrigDBPath)
            Me.taCurDept.Connection.ConnectionString = dtConn
            Me.taCurHolidays.Connection.ConnectionString = dtConn
            Me.taCurCompany.Connection.ConnectionString = dtConn
            Me.taCurProfile.Connection.ConnectionString = dtConn
            Me.taCurShift.Connection.ConnectionString = dtConn
            Me.taCurOT.Connection.ConnectionString = dtConn
            Me.taCurPayType.Connection.ConnectionString = dtConn
        End If

        'Inits all the employee recs to 0
        Dim C As Integer
        ' Names are blanked because tpConvertEmployees and SetLongName treat a slot with an empty
        ' Name as unused. tpGetEmployeesOld then refills the slots that have data lines.
        For C = 0 To tpConvert.EmpRecs.GetUpperBound(0) - 1
            tpConvert.EmpRecs(C).Name = ""
        Next

        '****************  Read the Setup File To determine the location name *****************
        tpConvert.tpReadSetupFile(tpConvert.tpOldPath)

        ' The existing location rows are loaded so the first row's index can be checked before
        ' anything is added.
        Me.taLocation.Fill(Me.DsTPDataSet.tblLocation)
        TL = Me.DsTPDataSet.Tables("tblLocation")

        ' A location row with index 1 is added only when the table is empty or its first row has
        ' another index. When the first row already has index 1, it is left as it is and
        ' tpConvert.tpLocation is not written.
        If TL.Rows.Count > 0 Then
            If TL.Rows(0)("idxLocation") <> 1 Then   'Always update the first location record if there is one
                R = TL.NewRow
                With R
                    .Item("NameLocation") = tpConvert.tpLocation
                    .Item("idxLocation") = 1
                    .Item("SortPriority") = 1
                    .Item("Deleted") = False
                End With
                TL.Rows.Add(R)
                taLocation.Update(Me.DsTPDataSet)
            End If
        Else   'No Location Records so add one
            R = TL.NewRow
            With R
                .Item("NameLocation") = tpConvert.tpLocation
                .Item("idxLocation") = 1
                .Item("SortPriority") = 1
                .Item("Deleted") = False
            End With
            TL.Rows.Add(R)
            taLocation.Update(Me.DsTPDataSet)
        End If
        ' GET Department Data ********************************************************
        retval = True
        ' PG1 runs from 0 to 9 and gains one for each step that finishes.
        Me.PG1.Minimum = 0
        Me.PG1.Maximum = 9
        Me.PG1.Value = 0
        Me.LblProgress.Text = "Converting Departments..."
        Application.DoEvents()
        If tpConvertDept(tpConvert.tpOldPath) = False Then
            MsgBox("Error converting the Departments!", MsgBoxStyle.Exclamation)
        Else
            Me.PG1.Value += 1
            ' GET Holiday Data ********************************************************
            Me.LblProgress.Text = "Converting Holiday Schedules..."
            Application.DoEvents()
            If tpConvertHolidaySchedules(tpConvert.tpOldPath) = False Then
                MsgBox("Error converting the Holiday Schedules!", MsgBoxStyle.Exclamation)
            Else
                Me.PG1.Value += 1
                ' GET Overtimes *************************************************************
                Me.LblProgress.Text = "Converting Overtime policies..."
                Application.DoEvents()
                If tpConvertOvertimes(tpConvert.tpOldPath) = False Then
                    MsgBox("Error converting the Overtime Policies!", MsgBoxStyle.Exclamation)
                Else
                    Me.PG1.Value += 1
                    ' GET PayTypes *************************************************************
                    Me.LblProgress.Text = "Converting Paytypes..."
                    Application.DoEvents()
                    If tpConvertPayTypes(tpConvert.tpOldPath) = False Then
                        MsgBox("Error converting the Paytypes!", MsgBoxStyle.Exclamation)
                    Else
                        Me.PG1.Value += 1
                        ' GET Shifts *************************************************************
                        Me.LblProgress.Text = "Converting Shifts..."
                        Application.DoEvents()
                        If tpConvertShifts(tpConvert.tpOldPath) = False Then
                            MsgBox("Error converting the Shift Schedules!", MsgBoxStyle.Exclamation)
                        Else
                            Me.PG1.Value += 1
                            ' GET COMPANIES *************************************************************
                            Me.LblProgress.Text = "Converting Companies..."
                            Application.DoEvents()
                            If tpConvertCompanies(tpConvert.tpOldPath) = False Then
                                MsgBox("Error converting the Company Records!", MsgBoxStyle.Exclamation)
                            Else
                                Me.PG1.Value += 1
                                ' GET EMPLOYEES *************************************************************
                                Me.LblProgress.Text = "Converting Employees..."
                                Application.DoEvents()
                                If tpConvertEmployees(tpConvert.tpOldPath) = False Then
                                    MsgBox("Error converting the Employee Records!", MsgBoxStyle.Exclamation)
                                Else
                                    Me.PG1.Value += 1
                                    ' In a current conversion the new database file is copied once
                                    ' employees are done and before transactions are added.
                                    ' Path.ChangeExtension keeps the folder and name and swaps the
                                    ' extension, so a file named data.mdb gets the copy data.cpy
                                    ' beside it.
                                    If Current_F = True Then
                                        tpDBCopy = Path.ChangeExtension(tpNewDBPath, ".cpy")
                                        ' File.Copy without the overwrite flag throws when the
                                        ' target exists, so an older copy is deleted first.
                                        If File.Exists(tpDBCopy) Then File.Delete(tpDBCopy)
                                        System.IO.File.Copy(tpNewDBPath, tpDBCopy)
                                    End If
                                    ' Transactions are converted only after employees, because
                                    ' each transaction row looks up the profile key that the
                                    ' employee step stored in EmpRecs.
                                    Me.LblProgress.Text = "Converting Transactions..."
                                    Application.DoEvents()
                                    ' GET TRANSACTIONS *************************************************************
                                    If tpConvertTransactions(tpConvert.tpOldPath) = False Then
                                        MsgBox("Error converting the Transaction Records!", MsgBoxStyle.Exclamation)
                                    Else
                                        Me.PG1.Value += 1
                                        Me.LblProgress.Text = "Setting up System Information..."
                                        Application.DoEvents()
                                        If tpSetupSystemTable(tpConvert.tpOldPath) = False Then
                                            MsgBox("Error Setting up System Information!", MsgBoxStyle.Exclamation)
                                        Else
                                            Application.DoEvents()
                                            Me.LblProgress.Text = "Conversion Complete!"
                                            ' This is the only place where the dialog closes
                                            ' itself: the system row has been written and every
                                            ' earlier step returned True.
                                            Me.Close()
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
        Return retval
    End Function

    ''' <summary>
    ''' Reads the transaction file, splits it on carriage returns and turns each non-empty
    ''' fixed-width record into a tblTransactions row. Each row is saved right after it is added. It
    ''' needs the employee step's ptrProfile values in EmpRecs and the department, shift and company
    ''' mapping arrays, so it must run after those steps. Any exception ends the loop, reports the
    ''' array index reached in RecNum and returns False, and rows already saved stay.
    ''' </summary>
    Function tpConvertTransactions(ByVal Loc As String) As Boolean
        Dim I As Integer
        Dim RecNum As Integer
        Dim ReadFile As String
        Dim TransStr As String
        Dim Trans() As String
        Try

            Dim P As String  'Should be the 2 char prefix of the path - used to check for TrendTA database
            ' A Loc ending in "TA" reads Trans\Trans.trn below it. Any other Loc reads a file
            ' named after its own last eight characters, so a folder ending SITE1234 reads
            ' SITE1234.trn inside that folder. A Loc shorter than eight characters (or two) makes
            ' Substring throw into the Catch, which reports record 0.
            P = Loc.Substring(Loc.Length - 2, 2)
            If P = "TA" Then
                TransStr = tpReadFile(Path.Combine(Loc, "Trans\Trans.trn"))
            Else
                Dim FileBase As String = Loc.Substring(Loc.Length - 8, 8)
                TransStr = tpReadFile(Path.Combine(Loc, FileBase + ".trn"))
            End If
            ' Records are split on CR alone. tpTrimNull is applied to each record before the
            ' emptiness test below, so blank records between data lines are skipped.
            Trans = TransStr.Split(vbCr)
            Me.taTransactions.Fill(Me.DsTPDataSet.tblTransactions)
            Dim T As DataTable = Me.DsTPDataSet.tblTransactions
            Dim R As DataRow
            Me.PG2.Minimum = 0
            Me.PG2.Maximum = Trans.GetUpperBound(0)
            For I = 0 To Trans.GetUpperBound(0)
                ' RecNum counts array positions, blank records included, so the number in the
                ' error message is the 0-based index in the split file, not a count of converted
                ' records.
                RecNum = I
                Trans(I) = tpModUtility.tpTrimNull(Trans(I))
                If Trans(I) <> "" Then  'Only if data is in the record.
                    Me.PG2.Value = I
                    Me.PG2.Refresh()
                    Application.DoEvents()
                    R = T.NewRow
                    With R
                        .Item("idxTransaction") = tpModUtility.GenPrimaryKey  'New unique Index so we can run a compact on the database after the import
                        ' Record layout read by this block (0-based): 0-3 user ID, 4 status
                        ' character, 20-21, 23-24 and 26-27 date parts, 28-32 time or amount,
                        ' 33-34 transaction type, 35 and 39 flags or amount decimals, 36
                        ' department code, 37 shift code, 38 company code, and the station name
                        ' from 40. A record shorter than 39 characters throws on these Substring
                        ' calls.
                        .Item("ptrProfile") = tpGetEmpProfilePtr(Trans(I))
                        .Item("Status") = tpGetStatusVal(Trans(I))
                        .Item("TransDate") = tpGetTransDate(Trans(I))
                        .Item("CalcAsTransDate") = .Item("TransDate")
                        ' OnTimeStatus and Snapped both read the Status value just stored in the
                        ' row, so they must be set after it.
                        .Item("OnTimeStatus") = tpGetOnTimeStatus(Trans(I), .Item("Status"))
                        .Item("Snapped") = tpGetSnapped(Trans(I), .Item("Status"))
                        ' Val of a two-character slice gives 0 for a blank or non-digit slice, so
                        ' such records get transaction type 0.
                        .Item("TransType") = Val(Trans(I).Substring(33, 2))
                        .Item("ptrDepartment") = tpConvert.tpDepts(Val(Trans(I).Substring(36, 1)))
                        ' tpShifts and tpCompanies are filled in the order their rows were
                        ' written. Code 2 therefore means the third shift or company that was
                        ' actually converted, not the third block in the file.
                        .Item("ptrShift") = tpConvert.tpShifts(Val(Trans(I).Substring(37, 1)))
                        .Item("ptrLocation") = 1
                        .Item("ptrCompany") = tpConvert.tpCompanies(Val(Trans(I).Substring(38, 1)))
                        .Item("TransTotal") = 0
                        .Item("WeekTotal") = 0
                        .Item("RunningTotal") = 0
                        .Item("DailyTotal") = 0
                        .Item("OT1Total") = 0
                        .Item("OT2Total") = 0
                        .Item("OT3Total") = 0
                        .Item("RegularTime") = 0
                        .Item("Deleted") = False
                        .Item("Modified") = False
                        .Item("Inserted") = False
                        .Item("ptrAccessUser") = System.DBNull.Value
                        ' TimeAmount is in minutes from tpGetTimeAmount. It is 0 for status 0 and
                        ' 1 records, whose characters 35 and 39 are flags rather than decimals.
                        .Item("TimeAmount") = tpGetTimeAmount(Trans(I))
                        .Item("Note") = ""
                        ' The station name is kept only when the record is longer than 42
                        ' characters. Mid is 1-based, so Mid(..., 41) starts at 0-based index 40,
                        ' right after the flag at 39. Records of 42 characters or fewer get
                        ' "System".
                        If Trans(I).Length > 42 Then
                            .Item("StationName") = Trim(Mid(Trans(I), 41))
                        Else
                            .Item("StationName") = "System"
                        End If
                        .Item("PtrJob1") = System.DBNull.Value
                        .Item("inptrPrevTrans") = System.DBNull.Value
                        .Item("inptrModified") = System.DBNull.Value
                        .Item("dollarAmount") = 0
                        .Item("AutoLunchValue") = 0
                        .Item("OT1") = 0
                        .Item("OT2") = 0
                        .Item("OT3") = 0
                        .Item("RegularTotal") = 0
                    End With
                    T.Rows.Add(R)
                    taTransactions.Update(Me.DsTPDataSet)

                End If

            Next
        Catch
            MsgBox("Error on Record number: " & RecNum, MsgBoxStyle.OkOnly)
            Return False
        End Try
        Return True

    End Function
    ''' <summary>
    ''' For status 2, 3 or 4, builds the amount as text and converts it to minutes. The whole part
    ''' comes from 28-32 and the two decimals from positions 35 and 39. "    8" with 3 and 0 gives "
    ''' 8.30", Val 8.3, result 498. A bare "-" becomes "-0", so "-0.30" keeps its sign and gives
    ''' -18. Status 0 and 1 return 0. stat is text holding the status number, compared numerically
    ''' with 1.
    ''' </summary>
    Function tpGetTimeAmount(ByVal rec As String) As Integer
        Dim stat As String
        stat = tpGetStatusVal(rec)
        If stat > 1 Then  'Cant do Timer amounts and Time against shift
            Dim TimeAmount As String
            TimeAmount = rec.Substring(28, 5)
            If Trim(TimeAmount) = "-" Then
                TimeAmount = "-0"
            End If
            Dim TS As String
            TS = TimeAmount + "." + rec.Substring(35, 1) + rec.Substring(39, 1)
            Return Val(TS) * 60
        Else
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Position 35 is an on-time flag only for status 0 and 1. For 2 and above it holds an amount
    ''' digit, so 0 is returned. The character is converted to Integer implicitly, so a non-digit
    ''' there throws into the Catch of tpConvertTransactions.
    ''' </summary>
    Function tpGetOnTimeStatus(ByVal rec As String, ByVal status As String) As Integer

        If status > 1 Then
            Return 0
        End If
        Return rec.Substring(35, 1)
    End Function
    ''' <summary>
    ''' Returns True only for status 0 with a 1 at position 39. Status 1 and above give False, and
    ''' for amount records position 39 is a decimal digit rather than a flag.
    ''' </summary>
    Function tpGetSnapped(ByVal rec As String, ByVal status As String) As Boolean

        If status < 1 Then
            If Val(rec.Substring(39, 1)) = 1 Then
                Return True
            Else
                Return False
            End If
        End If
        Return False
    End Function

    ''' <summary>
    ''' Builds "aa-bb-20cc" from positions 20-21, 23-24 and 26-27, so every two-digit year is read
    ''' as 20cc. IsDate and the implicit conversion to Date follow the current culture's date rules.
    ''' A valid date with a time at 28-32 that does not parse gets midnight. A date that does not
    ''' parse gets a fixed fallback date instead of throwing.
    ''' </summary>
    Function tpGetTransDate(ByVal rec As String) As Date
        Dim TransDate, TransTime As String
        TransDate = rec.Substring(20, 2)
        TransDate += "-" + rec.Substring(23, 2)
        TransDate += "-" + "20" + rec.Substring(26, 2)
        If IsDate(TransDate) Then
            TransTime = rec.Substring(28, 5)
            If IsDate(TransTime) Then
                Dim DateStr As String
                DateStr = TransDate + " " + TransTime
                Return DateStr
            Else
                Dim DateStr As String
                DateStr = TransDate + " 00:00"
                Return DateStr
            End If
        Else
            Return CDate("January 1, 1900")
        End If
    End Function
    ''' <summary>
    ''' Maps the status character at position 4: space to 0, "&gt;" to 1, "+" to 2 and "$" to 4. "±"
    ''' gives 3 when the trimmed time field at 28-32 is a lone "-", and 2 otherwise. Any other
    ''' character falls through the If chain and returns the Integer default 0, the same as a space.
    ''' </summary>
    Function tpGetStatusVal(ByVal rec As String) As Integer
        Dim status As String
        status = rec.Substring(4, 1)
        If status = " " Then  'Timer
            Return 0
        End If
        If status = ">" Then  'Regular
            Return 1
        End If
        If status = "+" Then  'Time Against shift
            Return 2
        End If
        If status = "$" Then  'Timer Amount
            Return 4
        End If
        If status = "±" Then  'Port or Starboard
            Dim time_amt As String
            time_amt = Trim(rec.Substring(28, 5))
            If time_amt = "-" Then
                Return 3  'Port
            Else
                Return 2  'Starboard
            End If
        End If
    End Function
    ''' <summary>
    ''' Takes Val of the first four characters, so "0042" and " 42 " both give 42, and compares it
    ''' with Val of each slot's UserId. It returns the ptrProfile that tpConvertEmployees stored
    ''' there, and the first matching slot wins. With no match it shows a message, and the End
    ''' statement stops the whole application at once without returning to the caller's Catch.
    ''' </summary>
    Function tpGetEmpProfilePtr(ByVal rec As String) As Double

        rec = tpModUtility.tpTrimNull(rec)
        Dim I, UserId As Integer

        UserId = Val(rec.Substring(0, 4))

        For I = 0 To EmpRecs.GetUpperBound(0)
            If Val(EmpRecs(I).UserId) = UserId Then
                Return EmpRecs(I).ptrProfile
            End If
        Next
        MsgBox("Error locating employee Profile index", MsgBoxStyle.Critical)
        End

    End Function

    ''' <summary>
    ''' Loads EmpRecs through tpGetEmployeesOld. Then, for each slot with a non-empty Name, it adds
    ''' one tblPerson row and one linked tblProfile row, saving each as it goes. Company, shift,
    ''' department, pay type and holiday codes become keys through the tpConvert arrays, so every
    ''' earlier step must already have run. Each profile key is written back into
    ''' EmpRecs(I).ptrProfile for the transaction step. Any exception shows its message and returns
    ''' False.
    ''' </summary>
    Function tpConvertEmployees(ByVal Loc As String) As Boolean
        Dim EmpLine, EmpProLine As String
        Dim retval As Boolean
        Dim EMP() As String, EMPPRO() As String, F() As String
        Dim I As Integer
        Dim RecNum As Integer

        Try
            retval = tpGetEmployeesOld(Loc)
            ' tpGetEmployees(PathName) Fills the EmpRecs() structure with the configuration
            'data located in the Employee.int file.
            If retval = True Then

                Me.taPerson.Fill(Me.DsTPDataSet.tblPerson)
                Me.taProfile.Fill(Me.DsTPDataSet.tblProfile)
                Dim P As DataTable = Me.DsTPDataSet.Tables("tblPerson")
                Dim Q As DataTable = Me.DsTPDataSet.Tables("tblProfile")
                Dim R As DataRow, S As DataRow
                Me.PG2.Minimum = 0
                ' PG2.Maximum is the highest slot index the employee file can fill, and slots
                ' filled this run sit at line number minus 2, so the Value set below stays within
                ' it.
                Me.PG2.Maximum = tpConvert.tpEmpRecCount
                For I = 0 To tpConvert.EmpRecs.GetUpperBound(0)
                    RecNum = I
                    If EmpRecs(I).Name <> "" Then
                        Me.PG2.Value = I
                        Me.PG2.Refresh()
                        Application.DoEvents()
                        'Create a blank row for the Person Table
                        R = P.NewRow
                        'If this is a current upgrade then get the idxPerson
                        'else generate a new one for the Person Table
                        With R
                            ' A current conversion always generates a new person key. In merge
                            ' mode, if the current database has a profile with the same UserId,
                            ' that profile's person key is reused, so an existing person keeps its
                            ' identity.
                            If Current_F = True Then
                                .Item("idxPerson") = tpModUtility.GenPrimaryKey
                            Else  'Check if the idxProfile is already in use
                                If taCurProfile.GetIdxWithUserID(EmpRecs(I).UserId) Is Nothing Then
                                    .Item("idxPerson") = tpModUtility.GenPrimaryKey
                                Else
                                    .Item("idxPerson") = taCurProfile.GetIdxPersonWithUserID(EmpRecs(I).UserId)
                                End If
                            End If

                            .Item("NameLast") = EmpRecs(I).LastName
                            .Item("NameFirst") = EmpRecs(I).FirstName
                            .Item("NameMiddle") = EmpRecs(I).MiddleInitial
                            ' SetLongName appends the slot index when another slot holds the same
                            ' name, so the long names of duplicates differ.
                            .Item("NameLong") = SetLongName(I)
                            ' The address is stored as three lines: Address1, Address2, then
                            ' "City, State  Zip" with two spaces before the zip.
                            .Item("Address") = EmpRecs(I).Address1 + vbCrLf + EmpRecs(I).Address2 + vbCrLf + EmpRecs(I).City + ", " + EmpRecs(I).State + "  " + _
                                               EmpRecs(I).Zip
                            .Item("SSN") = EmpRecs(I).SSN
                            ' A birth date that IsDate rejects, blank included, is stored as
                            ' DBNull instead of failing the row.
                            If IsDate(EmpRecs(I).Birthday) Then
                                .Item("DateBirth") = EmpRecs(I).Birthday
                            Else
                                .Item("DateBirth") = System.DBNull.Value
                            End If
                            .Item("Phone") = EmpRecs(I).Phone
                            .Item("Deleted") = 0
                        End With
                        S = Q.NewRow
                        With S
                            ' Same rule as idxPerson. In merge mode the existing profile key for
                            ' this UserId is reused, so the profile is matched rather than
                            ' duplicated by key.
                            If Current_F = True Then
                                .Item("idxProfile") = tpModUtility.GenPrimaryKey
                            Else  'Check if the idxProfile is already in use
                                If taCurProfile.GetIdxWithUserID(EmpRecs(I).UserId) Is Nothing Then
                                    .Item("idxProfile") = tpModUtility.GenPrimaryKey
                                Else
                                    .Item("idxProfile") = taCurProfile.GetIdxWithUserID(EmpRecs(I).UserId)
                                End If
                            End If

                            ' Stored back into the shared array because tpGetEmpProfilePtr later
                            ' finds each transaction's owner through this value.
                            EmpRecs(I).ptrProfile = .Item("idxProfile")
                            .Item("ptrPerson") = R.Item("idxPerson")
                            .Item("UserID") = EmpRecs(I).UserId
                            .Item("IDEnable") = True
                            .Item("NameDisplay") = EmpRecs(I).Name
                            .Item("NameLong") = R.Item("NameLong")

                            'Format the iButton
                            Dim iB As String
                            ' Trace: the 12-character iButton field gets "01" appended (14
                            ' characters), and tpCompleteiButton prefixes a two-digit check value
                            ' (16 characters). The slices then take the check value from 0-1, the
                            ' original 12 characters from 2-13 and the family "01" from 14-15.
                            ' tpGetEmployeesOld always takes a 12-character slice, so these
                            ' offsets line up.
                            iB = EmpRecs(I).iButton + "01"
                            iB = tpCompleteiButton(iB)
                            .Item("iButtonFamily") = iB.Substring(14, 2)
                            .Item("iButton") = iB.Substring(2, 12)
                            .Item("iButtonCS") = iB.Substring(0, 2)

                            .Item("Active") = EmpRecs(I).Active
                            ' A PIN that IsNumeric rejects, such as four blanks, is stored as 0.
                            If IsNumeric(EmpRecs(I).PIN) Then
                                .Item("PIN") = EmpRecs(I).PIN
                            Else
                                .Item("PIN") = 0
                            End If
                            .Item("AutoLunch") = EmpRecs(I).AutoLunch
                            .Item("AutoLunchTime") = 30
                            .Item("ForcedInOut") = EmpRecs(I).Forced
                            .Item("SnapToEnable") = EmpRecs(I).SnapTo
                            .Item("OnTimeEnable") = False
                            .Item("AltID") = EmpRecs(I).AltID
                            .Item("Title") = EmpRecs(I).Title

                            If IsDate(EmpRecs(I).DateofHire) Then
                                .Item("DateStart") = EmpRecs(I).DateofHire
                            Else
                                .Item("DateStart") = System.DBNull.Value
                            End If
                            .Item("DateEnd") = System.DBNull.Value
                            ' PayRate goes through Val only after IsNumeric accepts it. Anything
                            ' else, blank included, becomes 0.
                            If IsNumeric(EmpRecs(I).PayRate) Then
                                .Item("PayRate") = Val(EmpRecs(I).PayRate)
                            Else
                                .Item("PayRate") = 0
                            End If
                            .Item("QuickbooksID") = EmpRecs(I).QuickbooksID
                            ' Val of each one-digit code indexes the array its step filled. A
                            ' blank code is Val 0 and takes the first entry. Departments and pay
                            ' types are indexed by file line, while companies, shifts and holidays
                            ' are indexed by order of written rows.
                            .Item("PtrCompany") = tpConvert.tpCompanies(Val(EmpRecs(I).Company))
                            .Item("PtrShift") = tpConvert.tpShifts(Val(EmpRecs(I).Shift))
                            .Item("PtrDepartment") = tpConvert.tpDepts(Val(EmpRecs(I).Dept))
                            .Item("PtrPayType") = tpConvert.tpPaytypes(Val(EmpRecs(I).PayType))
                            .Item("PtrHoliday") = tpConvert.tpHolidays(Val(EmpRecs(I).Holiday))
                            .Item("PtrLocation") = 1
                            .Item("PINEnable") = False
                            .Item("Prompt1Enable") = False
                            .Item("ptrJob1") = System.DBNull.Value
                            .Item("DeptChangeEnable") = False
                            .Item("ShiftChangeEnable") = False
                            .Item("ProfileType") = 1
                            .Item("Deleted") = False
                        End With
                        ' The person row is saved before the profile, whose ptrPerson holds its
                        ' idxPerson. A failed profile insert shows its message and ends the
                        ' step.
                        P.Rows.Add(R)
                        Me.taPerson.Update(Me.DsTPDataSet)
                        Try
                            Q.Rows.Add(S)
                            Me.taProfile.Update(Me.DsTPDataSet)
                        Catch ex As Exception
                            MsgBox(ex.Message)
                            Return False
                        End Try

                    End If
                Next
            Else
                Return False
            End If
        Catch EX As Exception
            MsgBox(EX.Message)
            Return False
        End Try
        Return True

    End Function
    ''' <summary>
    ''' Returns the slot's Name. If another slot J holds the same name after trimming and ignoring
    ''' case, it returns Name followed by its own index in parentheses. Slots 3 and 7 named "Lee"
    ''' and "LEE " become "Lee(3)" and "LEE (7)". The suffix is appended to the untrimmed name, so
    ''' padding from the fixed-width field stays before it.
    ''' </summary>
    Function SetLongName(ByVal II As Integer) As String
        Dim J As Integer
        SetLongName = tpConvert.EmpRecs(II).Name
        For J = 0 To tpConvert.EmpRecs.GetUpperBound(0) - 1
            If UCase(EmpRecs(J).Name.Trim) = UCase(EmpRecs(II).Name.Trim) AndAlso J <> II Then
                SetLongName = EmpRecs(II).Name + "(" + II.ToString + ")"
                Return SetLongName
            End If
        Next
    End Function
    ''' <summary>
    ''' Copies the 256 constant entries into a local array and hands it to CRC8Table. It returns
    ''' True whenever it returns. The table is rebuilt on every call, and tpCompleteiButton makes
    ''' one call per converted employee.
    ''' </summary>
    Function CRC8Setup() As Boolean

        Dim B(0 To 255) As Byte

        CRC8Setup = True

        B(0) = 0        '00000000
        B(1) = 94       '01011110
        B(2) = 188      '10111100
        B(3) = 226      '11100010  
        B(4) = 97       '01100001
        B(5) = 63       '00111111
        B(6) = 221      '11011101
        B(7) = 131      '10000011
        B(8) = 194      '11000010
        B(9) = 156      '10011100
        B(10) = 126     '01111110
        B(11) = 32      '00100000
        B(12) = 163     '10100011
        B(13) = 253     '11111101
        B(14) = 31      '00011111
        B(15) = 65      '01000001
        B(16) = 157     '10011101
        B(17) = 195     '11000011
        B(18) = 33      '00100001
        B(19) = 127     '01111111
        B(20) = 252     '11111100
        B(21) = 162     '10100010
        B(22) = 64      '01000000
        B(23) = 30      '00011110
        B(24) = 95      '01011111
        B(25) = 1       '00000001
        B(26) = 227     '11100011
        B(27) = 189     '10111101
        B(28) = 62      '00111110
        B(29) = 96      '01100000
        B(30) = 130     '10000010
        B(31) = 220     '11011100
        B(32) = 35      '00100011
        B(33) = 125     '01111101
        B(34) = 159     '10011111
        B(35) = 193     '11000001
        B(36) = 66      '01000010
        B(37) = 28      '00011100
        B(38) = 254     '11111110
        B(39) = 160     '10100000
        B(40) = 225     '11100001
        B(41) = 191     '10111111
        B(42) = 93      '01011101
        B(43) = 3       '00000011
        B(44) = 128     '10000000
        B(45) = 222     '11011110
        B(46) = 60      '00111100
        B(47) = 98      '01100010
        B(48) = 190     '10111110
        B(49) = 224     '11100000
        B(50) = 2       '00000010
        B(51) = 92      '01011100
        B(52) = 223     '11011111
        B(53) = 129     '10000001
        B(54) = 99      '01100011
        B(55) = 61      '00111101
        B(56) = 124     '01111100
        B(57) = 34      '00100010
        B(58) = 192     '11000000
        B(59) = 158     '10011110
        B(60) = 29      '00011101
        B(61) = 67      '01000011
        B(62) = 161     '10100001
        B(63) = 255     '11111111
        B(64) = 70      '01000110
        B(65) = 24      '00011000
        B(66) = 250     '11111010
        B(67) = 164     '10100100
        B(68) = 39      '00100111
        B(69) = 121     '01111001
        B(70) = 155     '10011011
        B(71) = 197     '11000101
        B(72) = 132     '10000100
        B(73) = 218     '11011010
        B(74) = 56      '00111000
        B(75) = 102     '01100110
        B(76) = 229     '11100101
        B(77) = 187     '10111011
        B(78) = 89      '01011001
        B(79) = 7       '00000111
        B(80) = 219     '11011011
        B(81) = 133     '10000101
        B(82) = 103     '01100111
        B(83) = 57      '00111001
        B(84) = 186     '10111010
        B(85) = 228     '11100100
        B(86) = 6       '00000110
        B(87) = 88      '01011000
        B(88) = 25      '00011001
        B(89) = 71      '01000111
        B(90) = 165     '10100101
        B(91) = 251     '11111011
        B(92) = 120     '01111000
        B(93) = 38      '00100110
        B(94) = 196     '11000100
        B(95) = 154     '10011010
        B(96) = 101     '01100101
        B(97) = 59      '00111011
        B(98) = 217     '11011001
        B(99) = 135     '10000111
        B(100) = 4      '00000100
        B(101) = 90     '01011010
        B(102) = 184    '10111000
        B(103) = 230    '11100110
        B(104) = 167    '10100111
        B(105) = 249    '11111001
        B(106) = 27     '00011011
        B(107) = 69     '01000101
        B(108) = 198    '11000110
        B(109) = 152    '10011000
        B(110) = 122    '01111010
        B(111) = 36     '00100100
        B(112) = 248    '11111000
        B(113) = 166    '10100110
        B(114) = 68     '01000100
        B(115) = 26     '00011010
        B(116) = 153    '10011001
        B(117) = 199    '11000111
        B(118) = 37     '00100101
        B(119) = 123    '01111011
        B(120) = 58     '00111010
        B(121) = 100    '01100100
        B(122) = 134    '10000110
        B(123) = 216    '11011000
        B(124) = 91     '01011011
        B(125) = 5      '00000101
        B(126) = 231    '11100111
        B(127) = 185    '10111001
        B(128) = 140    '10001100
        B(129) = 210    '11010010
        B(130) = 48     '00110000
        B(131) = 110    '01101110
        B(132) = 237    '11101101
        B(133) = 179    '10110011
        B(134) = 81     '01010001
        B(135) = 15     '00001111
        B(136) = 78     '01001110
        B(137) = 16     '00010000
        B(138) = 242    '11110010
        B(139) = 172    '10101100
        B(140) = 47     '00101111
        B(141) = 113    '01110001
        B(142) = 147    '10010011
        B(143) = 205    '11001101
        B(144) = 17     '00010001
        B(145) = 79     '01001111
        B(146) = 173    '10101101
        B(147) = 243    '11110011
        B(148) = 112    '01110000
        B(149) = 46     '00101110
        B(150) = 204    '11001100
        B(151) = 146    '10010010
        B(152) = 211    '11010011
        B(153) = 141    '10001101
        B(154) = 111    '01101111
        B(155) = 49     '00110001
        B(156) = 178    '10110010
        B(157) = 236    '11101100
        B(158) = 14     '00001110
        B(159) = 80     '01010000
        B(160) = 175    '10101111
        B(161) = 241    '11110001
        B(162) = 19     '00010011
        B(163) = 77     '01001101
        B(164) = 206    '11001110
        B(165) = 144    '10010000
        B(166) = 114    '01110010
        B(167) = 44     '00101100
        B(168) = 109    '01101101
        B(169) = 51     '00110011
        B(170) = 209    '11010001
        B(171) = 143    '10001111
        B(172) = 12     '00001100
        B(173) = 82     '01010010
        B(174) = 176    '10110000
        B(175) = 238    '11101110
        B(176) = 50     '00110010
        B(177) = 108    '01101100
        B(178) = 142    '10001110
        B(179) = 208    '11010000
        B(180) = 83     '01010011
        B(181) = 13     '00001101
        B(182) = 239    '11101111
        B(183) = 177    '10110001
        B(184) = 240    '11110000
        B(185) = 174    '10101110
        B(186) = 76     '01001100
        B(187) = 18     '00010010
        B(188) = 145    '10010001
        B(189) = 207    '11001111
        B(190) = 45     '00101101
        B(191) = 115    '01110011
        B(192) = 202    '11001010
        B(193) = 148    '10010100
        B(194) = 118    '01110110
        B(195) = 40     '00101000
        B(196) = 171    '10101011
        B(197) = 245    '11110101
        B(198) = 23     '00010111
        B(199) = 73     '01001001
        B(200) = 8      '00001000
        B(201) = 86     '01010110
        B(202) = 180    '10110100
        B(203) = 234    '11101010
        B(204) = 105    '01101001
        B(205) = 55     '00110111
        B(206) = 213    '11010101
        B(207) = 139    '10001011
        B(208) = 87     '01010111
        B(209) = 9      '00001001
        B(210) = 235    '11101011
        B(211) = 181    '10110101
        B(212) = 54     '00110110
        B(213) = 104    '01101000
        B(214) = 138    '10001010
        B(215) = 212    '11010100
        B(216) = 149    '10010101
        B(217) = 203    '11001011
        B(218) = 41     '00101001
        B(219) = 119    '01110111
        B(220) = 244    '11110100
        B(221) = 170    '10101010
        B(222) = 72     '01001000
        B(223) = 22     '00010110
        B(224) = 233    '11101001
        B(225) = 183    '10110111
        B(226) = 85     '01010101
        B(227) = 11     '00001011
        B(228) = 136    '10001000
        B(229) = 214    '11010110
        B(230) = 52     '00110100
        B(231) = 106    '01101010
        B(232) = 43     '00101011
        B(233) = 117    '01110101
        B(234) = 151    '10010111
        B(235) = 201    '11001001
        B(236) = 74     '01001010
        B(237) = 20     '00010100
        B(238) = 246    '11110110
        B(239) = 168    '10101000
        B(240) = 116    '01110100
        B(241) = 42     '00101010
        B(242) = 200    '11001000
        B(243) = 150    '10010110
        B(244) = 21     '00010101
        B(245) = 75     '01001011
        B(246) = 169    '10101001
        B(247) = 247    '11110111
        B(248) = 182    '10110110
        B(249) = 232    '11101000
        B(250) = 10     '00001010
        B(251) = 84     '01010100
        B(252) = 215    '11010111
        B(253) = 137    '10001001
        B(254) = 107    '01101011
        B(255) = 53     '00110101

        ' The field is replaced only here, after every entry of the local array has been set.
        CRC8Table = B

    End Function
    ''' <summary>
    ''' Treats iB as hex digit pairs and folds them, last pair first, into a one-byte check value.
    ''' Each step XORs the pair's byte with the running value and uses the result to index
    ''' CRC8Table. The value is then written as two uppercase hex digits in front of iB. Tempiv
    ''' holds eight bytes, so input longer than 16 characters overflows it and throws. A
    ''' 14-character input takes 7 steps.
    ''' </summary>
    Function tpCompleteiButton(ByVal iB As String) As String
        Dim Tempiv(0 To 7) As Byte
        Dim iv As Byte
        Dim crc As String
        Dim tmp As Integer, LoopCtr As Integer
        Dim retCRC As Byte
        Dim saveStr As String

        ' Fills CRC8Table before the lookups in the loop below.
        CRC8Setup()

        tmp = Len(iB)
        retCRC = 0
        LoopCtr = 0
        ' Starting at Len - 1 makes Mid(iB, tmp, 2) take the last two characters first. For 14
        ' characters tmp runs 13, 11, ..., 1. With an odd length the loop stops at tmp = 2, so the
        ' first character is never read.
        For tmp = Len(iB) - 1 To 1 Step -2
            ' Prefixing "&H" makes Val read the pair as a hexadecimal number, which is then stored
            ' as a byte.
            Tempiv(LoopCtr) = Val("&H" + Mid(iB, tmp, 2))
            iv = Tempiv(LoopCtr)
            retCRC = CRC8Table(iv Xor retCRC)
            LoopCtr += 1
        Next

        crc = Hex(retCRC)
        ' Hex drops leading zeros, so values below 16 are padded. This keeps the prefix exactly
        ' two characters, which the caller's fixed slices at 0, 2 and 14 depend on.
        If crc.Length = 1 Then
            crc = "0" & crc
        End If
        saveStr = crc & iB

        Return saveStr


    End Function

    ''' <summary>
    ''' Writes the system row with index 1. When the first loaded row already has index 1 it is
    ''' updated in place; otherwise a new row with index 1 is added. Both branches write the same
    ''' values, and only the new row sets idxSystem. The period dates come from tpConvert.BDate and
    ''' EDate, and ExtractedTimePeriod is the opposite of Current_F. The method returns True
    ''' whenever it returns.
    ''' </summary>
    Function tpSetupSystemTable(ByVal LOC As String) As Boolean

        Me.taSystem.Fill(Me.DsTPDataSet.tblSystem)

        Dim addrecord As Boolean = False
        Dim SysTable As DataTable = Me.DsTPDataSet.Tables("tblSystem")
        Dim SysRecord As DataRow

        If SysTable.Rows.Count > 0 Then
            If SysTable.Rows(0).Item("idxSystem") <> 1 Then
                addrecord = True
            End If
        Else
            addrecord = True
        End If

        If addrecord = True Then
            SysRecord = SysTable.NewRow
            With SysRecord
                .Item("DBVersion") = tpConvert.tpDatabaseVersion ' 4.205 of a TPtrac Version 4.200 or higher database
                .Item("Job1Enable") = False
                .Item("UserDefined1Enable") = False
                .Item("UserIDLength") = 4
                .Item("idxSystem") = 1
                .Item("Data1PromptText") = ""
                .Item("Data1PromptLength") = 4
                .Item("TimeBeforeAutoLunch") = 360
                .Item("StartDatePeriod") = tpConvert.BDate
                .Item("EndDatePeriod") = tpConvert.EDate
                .Item("InBuffer") = 0
                .Item("OutBuffer") = 0
                .Item("AMPM") = True
                .Item("NeedsToBeCalculated") = True
                If tpConvert.Current_F = False Then
                    .Item("ExtractedTimePeriod") = True
                Else 'THIS is a current conversion, therefore it is not an extracted database
                    .Item("ExtractedTimePeriod") = False
                End If

            End With
            SysTable.Rows.Add(SysRecord)
            Me.taSystem.Update(Me.DsTPDataSet)
        Else

            SysRecord = SysTable.Rows(0)

            With SysRecord
                .Item("DBVersion") = tpConvert.tpDatabaseVersion
                .Item("Job1Enable") = False
                .Item("UserDefined1Enable") = False
                .Item("UserIDLength") = 4
                .Item("Data1PromptText") = ""
                .Item("Data1PromptLength") = 4
                .Item("TimeBeforeAutoLunch") = 360
                .Item("StartDatePeriod") = tpConvert.BDate
                .Item("EndDatePeriod") = tpConvert.EDate
                .Item("InBuffer") = 0
                .Item("OutBuffer") = 0
                .Item("AMPM") = True
                .Item("NeedsToBeCalculated") = True
                If tpConvert.Current_F = False Then
                    .Item("ExtractedTimePeriod") = True
                Else 'THIS is a current conversion, therefore it is not an extracted database
                    .Item("ExtractedTimePeriod") = False
                End If

            End With
            Me.taSystem.Update(Me.DsTPDataSet)
        End If
        Return True

    End Function
    Function tpConvertCompanies(ByVal Loc As String) As Boolean
        'TimeTrak 1.0 Database
        Dim C As Integer     'CURRENT ROW NUMBER FOR COMPANY
        Dim CompanyName As String
        Dim pprec As String
        Dim Period() As String

        Dim comprec() As String
        Try
            'Pay Period is obtained and then shortened to get the rest of the company info from the depart.int file.
            pprec = tpModUtility.tpReadFile(Path.Combine(Loc, "Company.int"))
            comprec = pprec.Split(vbCr)  ' break up the record into 8 records.

            pprec = tpModUtility.tpReadFile(Path.Combine(Loc, "Period.int"))
            Period = pprec.Split(vbCr)

            Me.taCompany.Fill(Me.DsTPDataSet.tblCompany)
            Dim T As DataTable = Me.DsTPDataSet.Tables("tblCompany")
            Dim PP() As String  'An array of the TimeTrak pay periods found in the Period.int record identified by the company.int file
            C = 0
            Dim X As Integer, R As DataRow
            ' GetUpperBound - 14 keeps X + 14 inside the array, so a short trailing block is never
            ' read. With upper bound 30 the blocks start at 1 and 16.
            For X = 1 To comprec.GetUpperBound(0) - 14 Step 15
                If tpModUtility.tpTrimNull(comprec(X + 1)) <> "" Then
                    'First get the associated pay period.
                    R = T.NewRow
                    With R
                        Try
                            Try
                                ' Line X + 14 holds a 0-based pay-period number and Period.int has
                                ' two leading lines, so "0" reads Period(2) and "3" reads
                                ' Period(5). An index past the end of the file throws here, and
                                ' the defaults below are used instead.
                                PP = tpGetPayPeriods(Period(Val(comprec(X + 14)) + 2))
                            Catch
                                'Just in case none can be found put a default record
                                ReDim PP(7)
                                PP(0) = "Unknown Pay Period"
                                PP(1) = "2" 'Bi-Weekly
                                PP(2) = "1"
                                PP(3) = "1"
                                PP(4) = ""
                                PP(5) = ""
                                PP(6) = "0"
                                PP(7) = "00:00"
                            End Try

                            If Current_F = True Then
                                If X = 1 Then
                                    .Item("idxCompany") = 1
                                    .Item("SortPriority") = 1
                                Else
                                    .Item("idxCompany") = tpModUtility.GenPrimaryKey
                                    .Item("SortPriority") = 2
                                End If
                            Else
                                ' Merge mode looks up the full trimmed name. The 30-character cut
                                ' below applies only to the value stored in NameCompany.
                                CompanyName = tpModUtility.tpTrimNull(comprec(X + 1))
                                If taCurCompany.GetidxWithName(CompanyName) Is Nothing Then
                                    .Item("idxCompany") = tpModUtility.GenPrimaryKey
                                    .Item("SortPriority") = 2
                                Else
                                    .Item("idxCompany") = taCurCompany.GetidxWithName(CompanyName)
                                    .Item("SortPriority") = 2
                                End If

                            End If
                            CompanyName = tpModUtility.tpTrimNull(comprec(X + 1))
                            ' The test is Length > 29 but the cut keeps 30 characters, so a
                            ' 30-character name is unchanged and a 35-character name keeps its
                            ' first 30.
                            If CompanyName.Length > 29 Then
                                CompanyName = CompanyName.Substring(0, 30)
                            End If
                            .Item("NameCompany") = CompanyName

                            .Item("Deleted") = False
                            ' PP(1) is text compared with numeric cases: "1" to "4" pick the
                            ' cycle, and any other value leaves PayCycle and WeekDefinition unset.
                            ' Weekly and bi-weekly take WeekDefinition from PP(2); semi-monthly
                            ' and monthly take it from PP(3).
                            Select Case PP(1)
                                Case 1 ' Weekly
                                    .Item("PayCycle") = "Weekly"
                                    .Item("WeekDefinition") = Val(PP(2))
                                Case 2  ' bi-weekly
                                    .Item("PayCycle") = "Bi-Weekly"
                                    .Item("WeekDefinition") = Val(PP(2))
                                Case 3  ' semi-monthly
                                    .Item("PayCycle") = "Semi-Monthly"
                                    .Item("WeekDefinition") = Val(PP(3))
                                Case 4  ' monthly
                                    .Item("PayCycle") = "Monthly"
                                    .Item("WeekDefinition") = Val(PP(3))
                            End Select
                            .Item("DayFirst") = Val(PP(4))
                            .Item("DayLast") = Val(PP(5))
                            ' PP(7) becomes TimePeriod only if IsDate accepts it as a date or
                            ' time. Otherwise the value is midnight, "00:00".
                            If IsDate(tpModUtility.tpTrimNull(PP(7))) Then
                                .Item("TimePeriod") = tpModUtility.tpTrimNull(PP(7))
                            Else
                                .Item("TimePeriod") = "00:00"
                            End If

                            .Item("Address") = tpModUtility.tpTrimNull(comprec(X + 2)) + vbCrLf + tpModUtility.tpTrimNull(comprec(X + 3)) _
                                                + vbCrLf + tpModUtility.tpTrimNull(comprec(X + 4)) + ", " + tpModUtility.tpTrimNull(comprec(X + 5)) _
                                                + "  " + tpModUtility.tpTrimNull(comprec(X + 6)) + vbCrLf + tpModUtility.tpTrimNull(comprec(X + 7))
                            .Item("Phone") = tpModUtility.tpTrimNull(comprec(X + 8))
                            .Item("Fax") = tpModUtility.tpTrimNull(comprec(X + 9))
                            .Item("TaxID") = tpModUtility.tpTrimNull(comprec(X + 10))
                            .Item("FedID") = tpModUtility.tpTrimNull(comprec(X + 11))
                            .Item("StateID") = tpModUtility.tpTrimNull(comprec(X + 12))
                            .Item("SICCode") = System.DBNull.Value
                            .Item("InBuffer") = 0
                            .Item("OutBuffer") = 0
                            .Item("RoundingType") = tpConvert.tpSys.Round_Value
                            .Item("RoundingMinutes") = tpConvert.tpSys.Round_Minutes

                            ' C counts written companies only, so tpCompanies(C) maps the Nth
                            ' converted block, not the block's position in the file.
                            tpConvert.tpCompanies(C) = .Item("idxCompany")
                            C += 1

                            T.Rows.Add(R)
                            Me.taCompany.Update(Me.DsTPDataSet)
                        Catch ex As Exception
                            ' Rethrows so the outer Catch returns False for any failure in the
                            ' row, including one that occurs after the pay-period defaults were
                            ' applied.
                            Throw
                        End Try
                    End With
                End If

            Next
            'Timetrak does not setup alternate pay periods or shifts for daylight savings time.
        Catch
            Return False
        End Try
        Return True

    End Function
    ''' <summary>
    ''' Splits on every comma, including commas inside quotes, and strips double quotes without
    ''' trimming. Callers read indexes 1 to 7, so a record with fewer than 8 fields makes the
    ''' company conversion fail.
    ''' </summary>
    Function tpGetPayPeriods(ByVal R As String) As String()
        Dim tmp() As String
        'Time Trak 1.0 stores dates as "xx-xx-xxxx"
        Dim S As String = R

        'Break the string into at most 8 strings
        tmp = S.Split(",")
        Dim I As Integer
        'Remove the quotes from the string
        For I = 0 To tmp.GetUpperBound(0)
            tmp(I) = tmp(I).Replace("""", "")  'Double Quotes
        Next
        Return tmp

    End Function
    Function tpGetEmployeesOld(ByVal Loc As String) As Boolean
        Dim TmpStr As String
        Dim EmpLine, EmpProLine As String
        Dim EMP() As String, EMPPRO() As String, F() As String
        Dim I As Integer
        Dim EmpRec As tpConvert.Employee

        TmpStr = tpModUtility.tpReadFile(Path.Combine(Loc, "Employee.Int"))
        EMP = TmpStr.Split(vbCr)

        TmpStr = tpModUtility.tpReadFile(Path.Combine(Loc, "Emp_Pro.Int"))
        EMPPRO = TmpStr.Split(vbCr)

        Try
            ' tpEmpRecCount is the upper bound minus 2, the highest slot index this file can fill.
            ' tpConvertEmployees uses it as PG2.Maximum.
            tpConvert.tpEmpRecCount = EMP.GetUpperBound(0) - 2
            For I = 2 To EMP.GetUpperBound(0)
                If tpModUtility.tpTrimNull(EMP(I)) <> "" Then

                    EmpLine = tpModUtility.tpTrimNull(EMP(I))
                    ' Fixed columns (0-based): 0-3 user ID, 4 status, 5-19 display name, 20-35
                    ' second line, 36-38 hours, 39-50 iButton, 51-54 PIN, 55 active flag, and
                    ' 56-60 one-digit codes for shift, company, department, pay type and holiday.
                    ' Columns 61-62 are not read, and 63-66 are WCC.
                    EmpRec.UserId = EmpLine.Substring(0, 4)
                    EmpRec.Status = EmpLine.Substring(4, 1)
                    EmpRec.Name = EmpLine.Substring(5, 15)
                    EmpRec.SecondLine = EmpLine.Substring(20, 16)
                    EmpRec.AccHours = EmpLine.Substring(36, 3)
                    EmpRec.iButton = EmpLine.Substring(39, 12)
                    EmpRec.PIN = EmpLine.Substring(51, 4)
                    EmpRec.Active = True
                    ' Only an "N" marks the employee inactive. Any other character, blank
                    ' included, leaves Active True.
                    If EmpLine.Substring(55, 1) = "N" Then
                        EmpRec.Active = False
                    End If
                    ' Val turns a blank or non-digit code into 0, which later selects the first
                    ' entry of the matching mapping array.
                    EmpRec.Shift = Val(EmpLine.Substring(56, 1))
                    EmpRec.Company = Val(EmpLine.Substring(57, 1))
                    EmpRec.Dept = Val(EmpLine.Substring(58, 1))
                    EmpRec.PayType = Val(EmpLine.Substring(59, 1))
                    EmpRec.Holiday = Val(EmpLine.Substring(60, 1))
                    EmpRec.AutoLunch = False
                    EmpRec.Forced = False
                    EmpRec.WCC = EmpLine.Substring(63, 4)
                    EmpRec.Location = 0
                    EmpRec.SnapTo = False
                    EmpRec.BonusPenalty1 = 0
                    EmpRec.BonusPenalty2 = 0
                    EmpRec.Network = 0
                    EmpRec.Station = 0


                    ' Profile fields by position: 0-4 address parts (two street lines, city,
                    ' state, zip), 5 SSN, 6 phone, 7 birthday, 8 alternate ID, 9 title, 10 hire
                    ' date, 11 pay rate, 12-14 first name, middle initial and last name, 15 a
                    ' further ID field.
                    F = tpGetEmpProFields(EMPPRO(I))
                    EmpRec.Address1 = F(0)
                    EmpRec.Address2 = F(1)
                    EmpRec.City = F(2)
                    EmpRec.State = F(3)
                    EmpRec.Zip = F(4)
                    EmpRec.SSN = F(5)
                    EmpRec.Phone = F(6)
                    EmpRec.Birthday = F(7)
                    EmpRec.AltID = F(8)
                    EmpRec.Title = F(9)
                    EmpRec.DateofHire = F(10)
                    EmpRec.PayRate = F(11)
                    EmpRec.FirstName = F(12)
                    EmpRec.MiddleInitial = F(13)
                    EmpRec.LastName = F(14)
                    EmpRec.QuickbooksID = F(15)


                    ' Stored at line - 2, so the first data line fills slot 0. EmpRecs must be
                    ' large enough for every data line in the file.
                    tpConvert.EmpRecs(I - 2) = EmpRec


                End If
            Next
        Catch
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Splits on every comma, including commas inside quoted values. Only a record with exactly 16
    ''' fields is trimmed with tpTrimNull and stripped of double quotes. Any other count is returned
    ''' exactly as split: fewer fields make the caller's F(15) read throw, and more fields keep
    ''' their quotes and padding.
    ''' </summary>
    Function tpGetEmpProFields(ByVal Rec As String) As String()

        'This Routine will take an Employee Profile record and return an array of strings

        Dim Ary() As String
        Dim C As Integer

        Ary = Rec.Split(",")
        If Ary.GetUpperBound(0) = 15 Then
            For C = 0 To 15
                Ary(C) = tpModUtility.tpTrimNull(Ary(C))
                Ary(C) = Ary(C).Replace("""", "")
            Next
        End If
        Return Ary
    End Function

    Function tpConvertPayTypes(ByVal Loc As String) As Boolean
        Dim I As Integer, J As Integer, X As Integer
        Dim paytypes() As String
        Dim PT As String, PTA() As String        'point to the Paytype Array
        Dim JustPaytypes() As String
        Dim addrecord As Boolean = False
        'TimeTrak 1.0 Paytype Code
        Try
            PT = tpModUtility.tpReadFile(Path.Combine(Loc, "PayType.Int"))
            JustPaytypes = PT.Split(vbCr)  ' break up the record into 11 records.

            Me.taPayType.Fill(Me.DsTPDataSet.tblPayType)
            Dim T As DataTable = Me.DsTPDataSet.Tables("tblPayType")

            ' addrecord can be True only in a current conversion, when the table is empty or its
            ' first loaded row is not index 1. The first data line (X = 2) then takes index 1 and
            ' priority 1.
            If Current_F = True Then 'If this is a current converion then see if we can add in the TimeTrak default paytype
                If T.Rows.Count > 0 Then
                    If T.Rows(0).Item("idxPayType") <> 1 Then
                        addrecord = True
                    End If
                Else
                    addrecord = True
                End If
            End If

            Dim R As DataRow
            For X = 2 To JustPaytypes.GetUpperBound(0)
                JustPaytypes(X) = tpModUtility.tpTrimNull(JustPaytypes(X))
                If JustPaytypes(X) <> "" Then
                    R = T.NewRow
                    ' A line that does not split into exactly 14 fields comes back with a blank
                    ' name and is still converted. With fewer than 14 fields, the field reads
                    ' below throw into the Catch.
                    PTA = tpExtractPayTypeFields(JustPaytypes(X))
                    With R
                        If X = 2 And addrecord Then 'Always modify the first record of the data or add a Paytype 1 record
                            .Item("idxPayType") = 1             'If is a current conversion and no previous paytype 1 record
                            .Item("NamePayType") = PTA(0)
                            .Item("SortPriority") = 1
                        Else
                            If Current_F = True Then   'If this is a current conversion - check if Paytype is already loaded
                                .Item("idxPayType") = tpModUtility.GenPrimaryKey
                                .Item("NamePayType") = PTA(0)
                                .Item("SortPriority") = 2
                            Else
                                If taCurPayType.GetIdxWithName(PTA(0)) Is Nothing Then
                                    .Item("idxPayType") = tpModUtility.GenPrimaryKey
                                    .Item("NamePayType") = PTA(0)
                                    .Item("SortPriority") = 2
                                Else
                                    .Item("idxPayType") = taCurPayType.GetIdxWithName(PTA(0))
                                    .Item("NamePayType") = PTA(0)
                                    .Item("SortPriority") = 2
                                End If

                            End If
                        End If
                        ' Fields used: 0 name, 1 overtime flag, 2 overtime policy number, 3 sick,
                        ' 5 vacation, 9 holiday, 10 hourly, 12 fixed salary, 13 salary hours.
                        ' Fields 4, 6, 7, 8 and 11 are not read.
                        .Item("OTQualify") = tpGetTrueFalse(PTA(1))
                        If .Item("OTQualify") Then
                            ' Field 2 is converted to Integer for tpGetOTptr, which finds the
                            ' policy by its line position in Overtime.Int and returns 0 when
                            ' nothing matches. A pay type that does not qualify points at index 1,
                            ' the No Overtime row that tpConvertOvertimes adds when the first
                            ' loaded row lacks that index.
                            .Item("ptrOvertime") = tpGetOTptr(PTA(2), Loc)
                        Else
                            .Item("ptrOvertime") = 1
                        End If
                        .Item("SickQualify") = tpGetTrueFalse(PTA(3))
                        .Item("VacQualify") = tpGetTrueFalse(PTA(5))
                        .Item("HolQualify") = tpGetTrueFalse(PTA(9))
                        .Item("PTOQualify") = False
                        .Item("JuryQualify") = False
                        .Item("BereavementQualify") = False
                        .Item("Hourly") = tpGetTrueFalse(PTA(10))
                        .Item("SalaryFixed") = tpGetTrueFalse(PTA(12))
                        .Item("SalaryHours") = Val(PTA(13))
                        ' Keyed by line position, not by the count of written rows, so a blank
                        ' line leaves its slot in tpPaytypes unset.
                        tpConvert.tpPaytypes(X - 2) = .Item("idxPayType")
                        T.Rows.Add(R)
                        Me.taPayType.Update(Me.DsTPDataSet)
                    End With
                End If
            Next
        Catch
            Return False
        End Try
        Return True
    End Function

    Function tpConvertDept(ByVal Loc As String) As Boolean
        Dim I As Integer, X As Integer
        Dim Departs As String
        Dim DeptArray() As String
        Dim addrecord As Boolean = False
        Dim R As DataRow
        Dim T As DataTable
        Try
            Departs = tpModUtility.tpReadFile(Path.Combine(Loc, "Depart.Int"))
            DeptArray = Departs.Split(vbCr)  ' break up the record into 10 records.

            Me.taDept.Fill(Me.DsTPDataSet.tblDepartment)
            T = Me.DsTPDataSet.Tables("tblDepartment")

            If Current_F = True Then 'If it is a current conversion then ensure there is at least one Department record
                If T.Rows.Count > 0 Then
                    If T.Rows(0).Item("idxDepartment") <> 1 Then
                        addrecord = True
                    End If
                Else  'No Departments at all so add one
                    addrecord = True
                End If
                If addrecord = True Then
                    'Always update the first department record
                    R = T.NewRow
                    R.Item("idxDepartment") = 1         'If there is a Department record added here the idxDepartment = 1
                    R.Item("NameDepartment") = "General"
                    R.Item("SortPriority") = 1
                    R.Item("Deleted") = False
                    T.Rows.Add(R)
                    Me.taDept.Update(Me.DsTPDataSet)
                End If
            End If


            For X = 2 To DeptArray.GetUpperBound(0)
                DeptArray(X) = tpModUtility.tpTrimNull(DeptArray(X))
                If DeptArray(X) <> "" Then
                    R = T.NewRow
                    With R
                        If Current_F = True Then
                            .Item("idxDepartment") = tpModUtility.GenPrimaryKey
                        Else
                            If taCurDept.GetidxWithName(DeptArray(X)) Is Nothing Then
                                .Item("idxDepartment") = tpModUtility.GenPrimaryKey
                            Else
                                .Item("idxDepartment") = taCurDept.GetidxWithName(DeptArray(X))
                            End If
                        End If
                        ' Names longer than 30 characters are cut to 30. The merge-mode lookup
                        ' above uses the full name.
                        If DeptArray(X).Length > 30 Then 'Limits the department name to 30 characters
                            .Item("NameDepartment") = DeptArray(X).Substring(0, 30)
                        Else
                            .Item("NameDepartment") = DeptArray(X)
                        End If
                        .Item("SortPriority") = 2
                        tpConvert.tpDepts(X - 2) = .Item("idxDepartment")
                        'The first item is the E&T, therefore skip it.
                        T.Rows.Add(R)
                        Me.taDept.Update(Me.DsTPDataSet)
                    End With
                End If
            Next
        Catch
            Return False
        End Try
        Return True

    End Function
    Function tpConvertHolidaySchedules(ByVal Loc As String) As Boolean
        Dim HolidaySchedules As String
        Dim tpHolidayArray() As String
        Dim I As Integer
        Dim J As Integer, K As Integer
        Dim T As DataTable, R As DataRow
        Dim TmpStr As String
        Try
            HolidaySchedules = tpModUtility.tpReadFile(Path.Combine(Loc, "Holiday.Int"))
            tpHolidayArray = HolidaySchedules.Split(vbCr)  ' break up the record into 10 records.

            Me.taHolidays.Fill(Me.DsTPDataSet.tblHolidays)
            T = Me.DsTPDataSet.Tables("tblHolidays")

            J = 0
            For I = 1 To tpHolidayArray.GetUpperBound(0) Step 23
                tpHolidayArray(I) = tpModUtility.tpTrimNull(tpHolidayArray(I))
                If tpHolidayArray(I) <> "" Then
                    If tpModUtility.tpTrimNull(tpHolidayArray(I)).Contains("*****") Then
                        R = T.NewRow
                        'Compare the names
                        With R
                            ' Quotes are removed from the name before it is stored and before the
                            ' merge-mode lookup, so both use the same text.
                            TmpStr = tpModUtility.tpTrimNull(tpHolidayArray(I + 1)).Replace(ControlChars.Quote, "")
                            If Current_F = True Then
                                ' In a current conversion the first converted schedule gets
                                ' idxHoliday 1 when no row has it yet. In merge mode a schedule
                                ' with the same name in the current database keeps its index.
                                If J = 0 AndAlso T.Select("idxHoliday = 1").Length = 0 Then
                                    .Item("idxHoliday") = 1
                                    .Item("SortPriority") = 1
                                Else
                                    .Item("idxHoliday") = tpModUtility.GenPrimaryKey
                                    .Item("SortPriority") = 2
                                End If
                            Else
                                If taCurHolidays.GetIdxWithName(TmpStr) Is Nothing Then
                                    .Item("idxHoliday") = tpModUtility.GenPrimaryKey
                                    .Item("SortPriority") = 2
                                Else
                                    .Item("idxHoliday") = taCurHolidays.GetIdxWithName(TmpStr)
                                    .Item("SortPriority") = 2
                                End If
                            End If

                            .Item("NameHoliday") = TmpStr
                            .Item("ScheduleHours") = tpGetTrueFalse(tpHolidayArray(I + 2))
                            .Item("Birthday") = False
                            ' Each date line is "hours,date". Hours are stored as minutes, so a
                            ' line starting with 8 gives 480. tpGetHolDate writes the date column
                            ' through R!DateN passed ByRef, and Visual Basic copies the value back
                            ' into the row item after the call returns.
                            .Item("Date1Hours") = tpGetHolHours(tpHolidayArray(I + 3)) * 60
                            tpGetHolDate(tpHolidayArray(I + 3), R!Date1)
                            .Item("Date2Hours") = tpGetHolHours(tpHolidayArray(I + 4)) * 60
                            tpGetHolDate(tpHolidayArray(I + 4), R!Date2)
                            .Item("Date3Hours") = tpGetHolHours(tpHolidayArray(I + 5)) * 60
                            tpGetHolDate(tpHolidayArray(I + 5), R!Date3)
                            .Item("Date4Hours") = tpGetHolHours(tpHolidayArray(I + 6)) * 60
                            tpGetHolDate(tpHolidayArray(I + 6), R!Date4)
                            .Item("Date5Hours") = tpGetHolHours(tpHolidayArray(I + 7)) * 60
                            tpGetHolDate(tpHolidayArray(I + 7), R!Date5)
                            .Item("Date6Hours") = tpGetHolHours(tpHolidayArray(I + 8)) * 60
                            tpGetHolDate(tpHolidayArray(I + 8), R!Date6)
                            .Item("Date7Hours") = tpGetHolHours(tpHolidayArray(I + 9)) * 60
                            tpGetHolDate(tpHolidayArray(I + 9), R!Date7)
                            .Item("Date8Hours") = tpGetHolHours(tpHolidayArray(I + 10)) * 60
                            tpGetHolDate(tpHolidayArray(I + 10), R!Date8)
                            .Item("Date9Hours") = tpGetHolHours(tpHolidayArray(I + 11)) * 60
                            tpGetHolDate(tpHolidayArray(I + 11), R!Date9)

                            .Item("Date10Hours") = tpGetHolHours(tpHolidayArray(I + 12)) * 60
                            tpGetHolDate(tpHolidayArray(I + 12), R!Date10)
                            .Item("Date11Hours") = tpGetHolHours(tpHolidayArray(I + 13)) * 60
                            tpGetHolDate(tpHolidayArray(I + 13), R!Date11)
                            .Item("Date12Hours") = tpGetHolHours(tpHolidayArray(I + 14)) * 60
                            tpGetHolDate(tpHolidayArray(I + 14), R!Date12)
                            .Item("Date13Hours") = tpGetHolHours(tpHolidayArray(I + 15)) * 60
                            tpGetHolDate(tpHolidayArray(I + 15), R!Date13)
                            .Item("Date14Hours") = tpGetHolHours(tpHolidayArray(I + 16)) * 60
                            tpGetHolDate(tpHolidayArray(I + 16), R!Date14)
                            .Item("Date15Hours") = tpGetHolHours(tpHolidayArray(I + 17)) * 60
                            tpGetHolDate(tpHolidayArray(I + 17), R!Date15)
                            .Item("Date16Hours") = tpGetHolHours(tpHolidayArray(I + 18)) * 60
                            tpGetHolDate(tpHolidayArray(I + 18), R!Date16)
                            .Item("Date17Hours") = tpGetHolHours(tpHolidayArray(I + 19)) * 60
                            tpGetHolDate(tpHolidayArray(I + 19), R!Date17)
                            .Item("Date18Hours") = tpGetHolHours(tpHolidayArray(I + 20)) * 60
                            tpGetHolDate(tpHolidayArray(I + 20), R!Date18)

                            .Item("Date19Hours") = tpGetHolHours(tpHolidayArray(I + 21)) * 60
                            tpGetHolDate(tpHolidayArray(I + 21), R!Date19)
                            .Item("Date20Hours") = tpGetHolHours(tpHolidayArray(I + 22)) * 60
                            tpGetHolDate(tpHolidayArray(I + 22), R!Date20)
                            .Item("BirthdayHours") = 0

                            ' J counts written schedules only, so holiday code 1 in an employee
                            ' record means the second marked block.
                            tpConvert.tpHolidays(J) = .Item("idxHoliday")
                            J += 1

                        End With
                        T.Rows.Add(R)
                        Me.taHolidays.Update(Me.DsTPDataSet)
                    End If
                End If
            Next

        Catch
            Return False
        End Try
        Return True

    End Function

    ''' <summary>
    ''' Makes sure a No Overtime row with index 1 exists. It then adds a tblOvertime row for every
    ''' Overtime.Int line that splits into exactly 34 fields; lines with any other count are
    ''' skipped. Rate 1 and rate 2 settings come from the file, and rate 3 always gets fixed
    ''' defaults. In merge mode existing keys are reused on an exact name match. Any exception
    ''' returns False.
    ''' </summary>
    Function tpConvertOvertimes(ByVal Loc As String) As Boolean
        Dim Overtimes As String
        Dim tpOTArray() As String, tpOT() As String
        Dim I As Integer
        Dim T As DataTable
        Dim R As DataRow
        Dim addrecord As Boolean
        Try
            Overtimes = tpModUtility.tpReadFile(Path.Combine(Loc, "Overtime.Int"))
            tpOTArray = Overtimes.Split(vbCr)  ' break up the record into 10 records.

            Me.taOT.Fill(Me.DsTPDataSet.tblOvertime)
            T = Me.DsTPDataSet.Tables("tblOvertime")

            addrecord = False
            If Current_F = True Then
                If T.Rows.Count > 0 Then
                    If Me.DsTPDataSet.Tables("tblOvertime").Rows(0).Item("idxOvertime") <> 1 Then
                        addrecord = True
                    End If
                Else
                    addrecord = True
                End If
            Else
                ' In merge mode the default row is added whatever the loaded table holds. In a
                ' current conversion it is added only when the table is empty or its first row
                ' lacks index 1.
                addrecord = True
            End If

            If addrecord = True Then
                R = T.NewRow
                With R
                    .Item("idxOvertime") = 1
                    .Item("SortPriority") = 1
                    .Item("NameOvertime") = "No Overtime"
                    .Item("IncludeVacation") = False
                    .Item("IncludeSick") = False
                    .Item("IncludeHoliday") = False
                    .Item("IncludePTO") = False
                    .Item("IncludeJury") = False
                    .Item("IncludeBereavement") = False
                    .Item("Rate1Multiplier") = 1
                    .Item("Rate1DayEnable") = False
                    ' Hour columns hold minutes, as the Val(...) * 60 conversions below show: 480
                    ' is 8 hours and 2400 is 40.
                    .Item("Rate1DayHours") = 480
                    .Item("Rate1WeekEnable") = False
                    .Item("Rate1WeekHours") = 2400
                    .Item("Rate1HolidayEnable") = False
                    .Item("Rate1HolidayHours") = 0
                    .Item("Rate16thDayEnable") = False
                    .Item("Rate16thDayHours") = 0
                    .Item("Rate17thDayEnable") = False
                    .Item("Rate17thDayHours") = 0
                    .Item("Rate1SatEnable") = False
                    .Item("Rate1SatHours") = 0
                    .Item("Rate1SunEnable") = False
                    .Item("Rate1SunHours") = 0
                    .Item("Rate2Multiplier") = 2.0
                    .Item("Rate2DayEnable") = False
                    .Item("Rate2DayHours") = 12 * 60
                    .Item("Rate2WeekEnable") = False
                    .Item("Rate2WeekHours") = 60 * 60
                    .Item("Rate2HolidayEnable") = False
                    .Item("Rate2HolidayHours") = 0
                    .Item("Rate26thDayEnable") = False
                    .Item("Rate26thDayHours") = 0
                    .Item("Rate27thDayEnable") = False
                    .Item("Rate27thDayHours") = 0
                    .Item("Rate2SatEnable") = False
                    .Item("Rate2SatHours") = 0
                    .Item("Rate2SunEnable") = False
                    .Item("Rate2SunHours") = 0
                    .Item("Rate3Multiplier") = 3.0
                    .Item("Rate3DayEnable") = False
                    .Item("Rate3DayHours") = 8 * 60
                    .Item("Rate3WeekEnable") = False
                    .Item("Rate3WeekHours") = 60 * 60
                    .Item("Rate3HolidayEnable") = False
                    .Item("Rate3HolidayHours") = 0
                    .Item("Rate36thDayEnable") = False
                    .Item("Rate36thDayHours") = 0
                    .Item("Rate37thDayEnable") = False
                    .Item("Rate37thDayHours") = 0
                    .Item("Rate3SatEnable") = False
                    .Item("Rate3SatHours") = 0
                    .Item("Rate3SunEnable") = False
                    .Item("Rate3SunHours") = 0
                End With
                T.Rows.Add(R)
                Me.taOT.Update(Me.DsTPDataSet)
            End If

            For I = 1 To tpOTArray.GetUpperBound(0)
                tpOTArray(I) = tpModUtility.tpTrimNull(tpOTArray(I))
                If tpOTArray(I) <> "" Then
                    tpOT = tpExtractOTFields(tpOTArray(I))
                    If tpOT(0) <> "" Then
                        R = T.NewRow
                        With R
                            If Current_F = True Then
                                .Item("idxOvertime") = tpModUtility.GenPrimaryKey
                            Else
                                If taCurOT.GetIdxWithName(tpOT(0)) Is Nothing Then

                                    .Item("idxOvertime") = tpModUtility.GenPrimaryKey

                                Else
                                    .Item("idxOvertime") = taCurOT.GetIdxWithName(tpOT(0))
                                End If
                            End If
                            .Item("NameOvertime") = tpOT(0)
                            .Item("IncludeVacation") = tpGetTrueFalse(tpOT(1))
                            .Item("IncludeSick") = tpGetTrueFalse(tpOT(2))
                            .Item("IncludeHoliday") = tpGetTrueFalse(tpOT(3))
                            .Item("IncludePTO") = False
                            .Item("IncludeJury") = False
                            .Item("IncludeBereavement") = False
                            .Item("Rate1Multiplier") = Val(tpOT(4))
                            .Item("Rate1DayEnable") = tpGetTrueFalse(tpOT(5))
                            ' Hours in the file are converted to minutes: "8" gives 480 and "7.5"
                            ' gives 450. A blank field gives 0.
                            .Item("Rate1DayHours") = Val(tpOT(6)) * 60
                            .Item("Rate1WeekEnable") = tpGetTrueFalse(tpOT(7))
                            .Item("Rate1WeekHours") = Val(tpOT(8)) * 60
                            .Item("Rate1HolidayEnable") = tpGetTrueFalse(tpOT(9))
                            .Item("Rate1HolidayHours") = Val(tpOT(10)) * 60
                            ' Fields 13-14 feed the 6th-day columns and 11-12 the 7th-day ones.
                            ' Rate 2 follows the same order, with 28-29 for the 6th day and 26-27
                            ' for the 7th.
                            .Item("Rate16thDayEnable") = tpGetTrueFalse(tpOT(13))
                            .Item("Rate16thDayHours") = Val(tpOT(14)) * 60
                            .Item("Rate17thDayEnable") = tpGetTrueFalse(tpOT(11))
                            .Item("Rate17thDayHours") = Val(tpOT(12)) * 60
                            .Item("Rate1SatEnable") = tpGetTrueFalse(tpOT(15))
                            .Item("Rate1SatHours") = Val(tpOT(16)) * 60
                            .Item("Rate1SunEnable") = tpGetTrueFalse(tpOT(17))
                            .Item("Rate1SunHours") = Val(tpOT(18)) * 60
                            'Rate 2
                            .Item("Rate2Multiplier") = Val(tpOT(19))
                            .Item("Rate2DayEnable") = tpGetTrueFalse(tpOT(20))
                            .Item("Rate2DayHours") = Val(tpOT(21)) * 60
                            .Item("Rate2WeekEnable") = tpGetTrueFalse(tpOT(22))
                            .Item("Rate2WeekHours") = Val(tpOT(23)) * 60
                            .Item("Rate2HolidayEnable") = tpGetTrueFalse(tpOT(24))
                            .Item("Rate2HolidayHours") = Val(tpOT(25)) * 60
                            .Item("Rate26thDayEnable") = tpGetTrueFalse(tpOT(28))
                            .Item("Rate26thDayHours") = Val(tpOT(29)) * 60
                            .Item("Rate27thDayEnable") = tpGetTrueFalse(tpOT(26))
                            .Item("Rate27thDayHours") = Val(tpOT(27)) * 60
                            .Item("Rate2SatEnable") = tpGetTrueFalse(tpOT(30))
                            .Item("Rate2SatHours") = Val(tpOT(31)) * 60
                            .Item("Rate2SunEnable") = tpGetTrueFalse(tpOT(32))
                            .Item("Rate2SunHours") = Val(tpOT(33)) * 60
                            'Rate 3
                            .Item("Rate3Multiplier") = 3.0
                            .Item("Rate3DayEnable") = False
                            .Item("Rate3DayHours") = 8 * 60
                            .Item("Rate3WeekEnable") = False
                            .Item("Rate3WeekHours") = 60 * 60
                            .Item("Rate3HolidayEnable") = False
                            .Item("Rate3HolidayHours") = 0
                            .Item("Rate36thDayEnable") = False
                            .Item("Rate36thDayHours") = 0
                            .Item("Rate37thDayEnable") = False
                            .Item("Rate37thDayHours") = 0
                            .Item("Rate3SatEnable") = False
                            .Item("Rate3SatHours") = 0
                            .Item("Rate3SunEnable") = False
                            .Item("Rate3SunHours") = 0
                            .Item("SortPriority") = 2

                            T.Rows.Add(R)
                            Me.taOT.Update(Me.DsTPDataSet)

                        End With
                    End If
                End If

            Next
        Catch
            Return False
        End Try
        Return True
    End Function
    Function tpConvertShifts(ByVal Loc As String) As Boolean

        ' The local tpShifts holds the fields of one day entry. The shared mapping array is always
        ' reached as tpConvert.tpShifts.
        Dim Shifts() As String, tpShifts() As String
        Dim C As Integer
        Dim BMon, EMon, tpBLMon, tpELMon As DateTime
        Dim R As DataRow
        Dim T As DataTable
        Dim X As Integer
        Dim SN As String
        Dim addrecord As Boolean = False
        Try
            Shifts = tpModUtility.tpReadFile(Path.Combine(Loc, "Shift.Int")).Split(vbCr)

            'TimeTrak 1.0 Shift INT file is stored 1 employee per row. and 0 - Mon ---> 6 - Sunday

            Me.taShift.Fill(Me.DsTPDataSet.tblShift)
            T = Me.DsTPDataSet.Tables("tblShift")


            ' Only a current conversion can add the default No Shift row with index 1, and only
            ' when the table is empty or its first row lacks that index. Merge mode adds no
            ' default shift.
            If Current_F = True Then  'Check it there is the TimeTrak Default Shift
                If T.Rows.Count > 0 Then
                    If T.Rows(0).Item("idxShift") <> 1 Then
                        addrecord = True
                    End If
                Else
                    addrecord = True
                End If

            End If

            If addrecord = True Then
                R = T.NewRow
                With R
                    .Item("idxShift") = 1         'If there is a Shift added record the idxShift = 1
                    .Item("ptrCustomShift") = System.DBNull.Value
                    .Item("NameShift") = "No Shift"
                    .Item("SortPriority") = 1
                    .Item("Deleted") = False
                    .Item("EnableLunches") = False
                    .Item("EnableAuto") = False
                    .Item("AutoShiftLen") = CDate("9:00")
                    .Item("AutoTimeTilLunch") = CDate("4:00")
                    .Item("AutoLunchLen") = CDate("1:00")

                    ' Monday's default times. Each later weekday adds one day with DateAdd, so
                    ' Sunday falls six days after Monday at the same hours.
                    BMon = CDate("Jan 1, 2007 8:00am")
                    EMon = CDate("Jan 1, 2007 5:00pm")
                    tpBLMon = CDate("Jan 1, 2007 12:00pm")
                    tpELMon = CDate("Jan 1, 2007 1:00pm")

                    .Item("EnableMon") = False
                    .Item("BeginMon") = BMon
                    .Item("EndMon") = EMon

                    .Item("EnableTue") = False
                    .Item("BeginTue") = DateAdd(DateInterval.Day, 1, BMon)
                    .Item("EndTue") = DateAdd(DateInterval.Day, 1, EMon)
                    .Item("EnableWed") = False
                    .Item("BeginWed") = DateAdd(DateInterval.Day, 2, BMon)
                    .Item("EndWed") = DateAdd(DateInterval.Day, 2, EMon)
                    .Item("EnableThu") = False
                    .Item("BeginThu") = DateAdd(DateInterval.Day, 3, BMon)
                    .Item("EndThu") = DateAdd(DateInterval.Day, 3, EMon)
                    .Item("EnableFri") = False
                    .Item("BeginFri") = DateAdd(DateInterval.Day, 4, BMon)
                    .Item("EndFri") = DateAdd(DateInterval.Day, 4, EMon)
                    .Item("EnableSat") = False
                    .Item("BeginSat") = DateAdd(DateInterval.Day, 5, BMon)
                    .Item("EndSat") = DateAdd(DateInterval.Day, 5, EMon)

                    .Item("EnableSun") = False
                    .Item("BeginSun") = DateAdd(DateInterval.Day, 6, BMon)
                    .Item("EndSun") = DateAdd(DateInterval.Day, 6, EMon)

                    .Item("LunchBeginMon") = tpBLMon
                    .Item("LunchEndMon") = tpELMon
                    .Item("LunchBeginTue") = DateAdd(DateInterval.Day, 1, tpBLMon)
                    .Item("LunchEndTue") = DateAdd(DateInterval.Day, 1, tpELMon)
                    .Item("LunchBeginWed") = DateAdd(DateInterval.Day, 2, tpBLMon)
                    .Item("LunchEndWed") = DateAdd(DateInterval.Day, 2, tpELMon)
                    .Item("LunchBeginThu") = DateAdd(DateInterval.Day, 3, tpBLMon)
                    .Item("LunchEndThu") = DateAdd(DateInterval.Day, 3, tpELMon)
                    .Item("LunchBeginFri") = DateAdd(DateInterval.Day, 4, tpBLMon)
                    .Item("LunchEndFri") = DateAdd(DateInterval.Day, 4, tpELMon)

                    .Item("LunchBeginSat") = DateAdd(DateInterval.Day, 5, tpBLMon)
                    .Item("LunchEndSat") = DateAdd(DateInterval.Day, 5, tpELMon)
                    .Item("LunchBeginSun") = DateAdd(DateInterval.Day, 6, tpBLMon)
                    .Item("LunchEndSun") = DateAdd(DateInterval.Day, 6, tpELMon)
                    .Item("DayBoundary") = "12:00am"
                    .Item("InEarlyEnable") = False
                    .Item("InEarlyTime") = 0
                    .Item("InLateEnable") = False
                    .Item("InLateTime") = 0
                    .Item("OutEarlyEnable") = False
                    .Item("OutEarlyTime") = 0
                    .Item("OutLateEnable") = False
                    .Item("OutLateTime") = 0
                    .Item("LunchInEarlyEnable") = False
                    .Item("LunchInEarlyTime") = 0
                    .Item("LunchInLateEnable") = False
                    .Item("LunchInLateTime") = 0
                    .Item("LunchOutEarlyEnable") = False
                    .Item("LunchOutEarlyTime") = 0
                    .Item("LunchOutLateEnable") = False
                    .Item("LunchOutLateTime") = 0
                    .Item("SnapInBeforeEnable") = False             'Default Shift has OnTime Defaults Off
                    .Item("SnapInBeforeTime") = 0
                    .Item("SnapInAfterEnable") = False
                    .Item("SnapInAfterTime") = 0
                    .Item("SnapOutBeforeEnable") = False
                    .Item("SnapOutBeforeTime") = 0
                    .Item("SnapOutAfterEnable") = False
                    .Item("SnapOutAfterTime") = 0
                    .Item("SnapLunchInBeforeEnable") = False
                    .Item("SnapLunchInBeforeTime") = 0
                    .Item("SnapLunchInAfterEnable") = False
                    .Item("SnapLunchInAfterTime") = 0
                    .Item("SnapLunchOutBeforeEnable") = False
                    .Item("SnapLunchOutBeforeTime") = 0
                    .Item("SnapLunchOutAfterEnable") = False
                    .Item("SnapLunchOutAfterTime") = 0
                End With
                T.Rows.Add(R)
                Me.taShift.Update(Me.DsTPDataSet)

            End If

            C = 0

            For X = 1 To Shifts.GetUpperBound(0) Step 17
                Shifts(X) = tpModUtility.tpTrimNull(Shifts(X))
                If Shifts(X) <> "" Then
                    R = T.NewRow
                    With R
                        SN = tpModUtility.tpTrimNull(Shifts(X + 1).Replace("""", ""))
                        If Current_F = True Then
                            .Item("idxShift") = tpModUtility.GenPrimaryKey
                        Else
                            If taCurShift.GetIdxWithName(SN) Is Nothing Then
                                .Item("idxShift") = tpModUtility.GenPrimaryKey
                            Else
                                .Item("idxShift") = taCurShift.GetIdxWithName(SN)
                            End If
                        End If

                        .Item("ptrCustomShift") = System.DBNull.Value
                        .Item("NameShift") = SN
                        .Item("SortPriority") = 2

                        .Item("Deleted") = False
                        .Item("EnableLunches") = True
                        .Item("EnableAuto") = False
                        .Item("AutoShiftLen") = CDate("9:00")
                        .Item("AutoTimeTilLunch") = CDate("4:00")
                        .Item("AutoLunchLen") = CDate("1:00")

                        ' A two-field day entry comes back padded with an empty end time, which
                        ' tpGetShiftTime turns into its 8:00 am fallback. Val of field 0 gives the
                        ' enable value.
                        tpShifts = tpExtractShiftFields(Shifts(X + 2))
                        .Item("EnableMon") = Val(tpShifts(0))
                        ' The time of day is formatted as text, appended to the fixed day and
                        ' converted when assigned to the column. A begin time that does not parse
                        ' becomes 08:00:00.
                        .Item("BeginMon") = "2007-01-01 " + tpGetShiftTime(tpShifts(1)).TimeOfDay.ToString
                        .Item("EndMon") = "2007-01-01 " + tpGetShiftTime(tpShifts(2)).TimeOfDay.ToString
                        tpShifts = tpExtractShiftFields(Shifts(X + 3))
                        .Item("EnableTue") = Val(tpShifts(0))
                        .Item("BeginTue") = "2007-01-02 " + tpGetShiftTime(tpShifts(1)).TimeOfDay.ToString
                        .Item("EndTue") = "2007-01-02 " + tpGetShiftTime(tpShifts(2)).TimeOfDay.ToString
                        tpShifts = tpExtractShiftFields(Shifts(X + 4))
                        .Item("EnableWed") = Val(tpShifts(0))
                        .Item("BeginWed") = "2007-01-03 " + tpGetShiftTime(tpShifts(1)).TimeOfDay.ToString
                        .Item("EndWed") = "2007-01-03 " + tpGetShiftTime(tpShifts(2)).TimeOfDay.ToString
                        tpShifts = tpExtractShiftFields(Shifts(X + 5))
                        .Item("EnableThu") = Val(tpShifts(0))

                        .Item("BeginThu") = "2007-01-04 " + tpGetShiftTime(tpShifts(1)).TimeOfDay.ToString

                        .Item("EndThu") = "2007-01-04 " + tpGetShiftTime(tpShifts(2)).TimeOfDay.ToString
                        tpShifts = tpExtractShiftFields(Shifts(X + 6))
                        .Item("EnableFri") = Val(tpShifts(0))
                        .Item("BeginFri") = "2007-01-05 " + tpGetShiftTime(tpShifts(1)).TimeOfDay.ToString
                        .Item("EndFri") = "2007-01-05 " + tpGetShiftTime(tpShifts(2)).TimeOfDay.ToString
                        tpShifts = tpExtractShiftFields(Shifts(X + 7))
                        .Item("EnableSat") = Val(tpShifts(0))
                        .Item("BeginSat") = "2007-01-06 " + tpGetShiftTime(tpShifts(1)).TimeOfDay.ToString
                        .Item("EndSat") = "2007-01-06 " + tpGetShiftTime(tpShifts(2)).TimeOfDay.ToString
                        tpShifts = tpExtractShiftFields(Shifts(X + 8))
                        .Item("EnableSun") = Val(tpShifts(0))
                        .Item("BeginSun") = "2007-01-07 " + tpGetShiftTime(tpShifts(1)).TimeOfDay.ToString
                        .Item("EndSun") = "2007-01-07 " + tpGetShiftTime(tpShifts(2)).TimeOfDay.ToString

                        tpShifts = tpExtractShiftFields(Shifts(X + 9))
                        ' Lunch entries take their times from fields 0 and 1, while day entries
                        ' take theirs from fields 1 and 2.
                        .Item("LunchBeginMon") = "2007-01-01 " & tpGetShiftTime(tpShifts(0)).TimeOfDay.ToString
                        .Item("LunchEndMon") = "2007-01-01 " & tpGetShiftTime(tpShifts(1)).TimeOfDay.ToString
                        tpShifts = tpExtractShiftFields(Shifts(X + 10))
                        .Item("LunchBeginTue") = "2007-01-02 " & tpGetShiftTime(tpShifts(0)).TimeOfDay.ToString
                        .Item("LunchEndTue") = "2007-01-02 " & tpGetShiftTime(tpShifts(1)).TimeOfDay.ToString
                        tpShifts = tpExtractShiftFields(Shifts(X + 11))
                        .Item("LunchBeginWed") = "2007-01-03 " & tpGetShiftTime(tpShifts(0)).TimeOfDay.ToString
                        .Item("LunchEndWed") = "2007-01-03 " & tpGetShiftTime(tpShifts(1)).TimeOfDay.ToString
                        tpShifts = tpExtractShiftFields(Shifts(X + 12))
                        .Item("LunchBeginThu") = "2007-01-04 " & tpGetShiftTime(tpShifts(0)).TimeOfDay.ToString
                        .Item("LunchEndThu") = "2007-01-04 " & tpGetShiftTime(tpShifts(1)).TimeOfDay.ToString
                        tpShifts = tpExtractShiftFields(Shifts(X + 13))
                        .Item("LunchBeginFri") = "2007-01-05 " & tpGetShiftTime(tpShifts(0)).TimeOfDay.ToString
                        .Item("LunchEndFri") = "2007-01-05 " & tpGetShiftTime(tpShifts(1)).TimeOfDay.ToString
                        tpShifts = tpExtractShiftFields(Shifts(X + 14))
                        .Item("LunchBeginSat") = "2007-01-06 " & tpGetShiftTime(tpShifts(0)).TimeOfDay.ToString
                        .Item("LunchEndSat") = "2007-01-06 " & tpGetShiftTime(tpShifts(1)).TimeOfDay.ToString
                        tpShifts = tpExtractShiftFields(Shifts(X + 15))
                        .Item("LunchBeginSun") = "2007-01-07 " & tpGetShiftTime(tpShifts(0)).TimeOfDay.ToString
                        .Item("LunchEndSun") = "2007-01-07 " & tpGetShiftTime(tpShifts(1)).TimeOfDay.ToString

                        .Item("DayBoundary") = "12:00am"  'Not needed in TimeTrak 1.0
                        ' The lunch on-time columns copy the same In and Out settings as the
                        ' shift. The snap columns below have their own lunch values.
                        .Item("InEarlyEnable") = tpConvert.tpOnTime.InEarly
                        .Item("InEarlyTime") = tpConvert.tpOnTime.InEarlyTime
                        .Item("InLateEnable") = tpConvert.tpOnTime.InLate
                        .Item("InLateTime") = tpConvert.tpOnTime.InLateTime
                        .Item("OutEarlyEnable") = tpConvert.tpOnTime.OutEarly
                        .Item("OutEarlyTime") = tpConvert.tpOnTime.OutEarlyTime
                        .Item("OutLateEnable") = tpConvert.tpOnTime.OutLate
                        .Item("OutLateTime") = tpConvert.tpOnTime.OutLateTime
                        .Item("LunchInEarlyEnable") = tpConvert.tpOnTime.InEarly
                        .Item("LunchInEarlyTime") = tpConvert.tpOnTime.InEarlyTime
                        .Item("LunchInLateEnable") = tpConvert.tpOnTime.InLate
                        .Item("LunchInLateTime") = tpConvert.tpOnTime.InLateTime
                        .Item("LunchOutEarlyEnable") = tpConvert.tpOnTime.OutEarly
                        .Item("LunchOutEarlyTime") = tpConvert.tpOnTime.OutEarlyTime
                        .Item("LunchOutLateEnable") = tpConvert.tpOnTime.OutLate
                        .Item("LunchOutLateTime") = tpConvert.tpOnTime.OutLateTime

                        .Item("SnapInBeforeEnable") = tpConvert.tpSnapTo.InBefore
                        .Item("SnapInBeforeTime") = tpConvert.tpSnapTo.InBeforeTime
                        .Item("SnapInAfterEnable") = tpConvert.tpSnapTo.InAfter
                        .Item("SnapInAfterTime") = tpConvert.tpSnapTo.InAfterTime
                        .Item("SnapOutBeforeEnable") = tpConvert.tpSnapTo.OutBefore
                        .Item("SnapOutBeforeTime") = tpConvert.tpSnapTo.OutBeforeTime
                        .Item("SnapOutAfterEnable") = tpConvert.tpSnapTo.OutAfter
                        .Item("SnapOutAfterTime") = tpConvert.tpSnapTo.OutAfterTime
                        .Item("SnapLunchInBeforeEnable") = tpConvert.tpSnapTo.LunchInBefore
                        .Item("SnapLunchInBeforeTime") = tpConvert.tpSnapTo.LunchInBeforeTime
                        .Item("SnapLunchInAfterEnable") = tpConvert.tpSnapTo.LunchInAfter
                        .Item("SnapLunchInAfterTime") = tpConvert.tpSnapTo.LunchInAfterTime
                        .Item("SnapLunchOutBeforeEnable") = tpConvert.tpSnapTo.LunchOutBefore
                        .Item("SnapLunchOutBeforeTime") = tpConvert.tpSnapTo.LunchOutBeforeTime
                        .Item("SnapLunchOutAfterEnable") = tpConvert.tpSnapTo.LunchOutAfter
                        .Item("SnapLunchOutAfterTime") = tpConvert.tpSnapTo.LunchOutAfterTime

                        ' C counts written shifts only, so shift code 0 maps to the first block
                        ' whose first line is not empty.
                        tpConvert.tpShifts(C) = .Item("idxShift")
                        C += 1

                        T.Rows.Add(R)
                        Me.taShift.Update(Me.DsTPDataSet)

                    End With
                End If

            Next
            'Timetrak does not setup alternate pay periods or shifts for daylight savings time.
        Catch
            Return False
        End Try
        Return True

    End Function
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.PG1.Value <> Me.PG1.Maximum Then
            Me.PG1.Value += 1
        End If
    End Sub
    ''' <summary>
    ''' Strips quotes and reads the first comma field as hours: "8,&lt;date&gt;" gives 8. A first
    ''' field that IsNumeric rejects, blank included, gives 0. The caller multiplies the result by
    ''' 60 to store minutes.
    ''' </summary>
    Function tpGetHolHours(ByVal S As String) As Decimal
        Dim tmp() As String
        Dim retval As Decimal
        'Time Trak 1.0 stores the holiday schedules with the hours on the side, then comma delimited date list
        'Holiday hours first then a list of dates on the same row
        'Time Trak is stored as hh:mm
        S = S.Replace(Chr(34), "")  'Remove quotes
        S = tpModUtility.tpTrimNull(S)
        retval = 0
        tmp = S.Split(",")
        If IsNumeric(tmp(0)) Then
            retval = Val(tmp(0))
        Else
            retval = 0
        End If

        Return retval

    End Function
    ''' <summary>
    ''' Sets DbObj from the fields after the hours. No further field gives DBNull. One field is kept
    ''' only if IsDate accepts it, otherwise DBNull. Two fields are rejoined as "first, second"
    ''' without a date check. More than two give DBNull. Callers ignore the return value and use
    ''' only DbObj.
    ''' </summary>
    Function tpGetHolDate(ByVal S As String, ByRef DbObj As Object) As Boolean
        Dim tmp() As String
        'Time Trak 1.0 stores the holiday schedules with the hours on the side, then comma delimited date list
        'Holiday hours first then a list of dates on the same row
        'Time Trak 1.0 is stored as hh, such as 8 for 8 hours.
        'Time Trak 1.0 holiday dates are stored as m-d-y
        S = S.Replace(Chr(34), "")  'Remove quotes
        S = tpModUtility.tpTrimNull(S)
        DbObj = System.DBNull.Value

        tmp = S.Split(",")
        Select Case tmp.GetUpperBound(0)
            Case 0
                'There are no dates listed in this row so clear the dbobj
                DbObj = System.DBNull.Value
            Case 1
                'One date here so extract it this date should be good - check for errors
                If IsDate(tmp(1)) Then
                    DbObj = tmp(1)
                Else
                    DbObj = System.DBNull.Value
                End If

            Case 2
                'Extract the second date and reconstruct
                S = tmp(1) + ", " + tmp(2)
                DbObj = S  'Should only be two sets of dates for account for birthdays
            Case Is > 2
                'There are no dates listed in this row so clear the dbobj
                DbObj = System.DBNull.Value
        End Select
    End Function
    ''' <summary>
    ''' Only a record with exactly 34 comma fields is returned with quotes removed. Any other record
    ''' comes back as split with field 0 blanked, and both callers treat a blank field 0 as "skip
    ''' this line". A comma inside quotes also counts as a separator.
    ''' </summary>
    Function tpExtractOTFields(ByVal Rec As String) As String()

        Dim tpOT() As String, I As Integer
        tpOT = Rec.Split(",")

        If tpOT.GetUpperBound(0) = 33 Then
            For I = 0 To 33
                tpOT(I) = tpOT(I).Replace(Chr(34), "")  'Remove quotes
            Next
            Return tpOT
        Else
            tpOT(0) = ""
            Return tpOT  'Returns blank first value
        End If
    End Function

    ''' <summary>
    ''' Two fields mean a day-off entry: quotes are stripped and an empty third field is added, so
    ''' callers can always read index 2. Three fields are stripped and returned. Any other count
    ''' blanks field 0 and returns the rest as split, and with a single field the caller's read of
    ''' index 1 throws.
    ''' </summary>
    Function tpExtractShiftFields(ByVal Rec As String) As String()

        Dim tpST() As String, I As Integer
        tpST = Rec.Split(",")

        Select Case tpST.GetUpperBound(0)
            Case 1 'This is a day off entry
                tpST(0) = (tpST(0).Replace(Chr(34), ""))
                tpST(1) = (tpST(1).Replace(Chr(34), ""))
                ReDim Preserve tpST(2)
                tpST(2) = ""
                Return tpST
            Case 2 'This is a day on entry
                tpST(0) = (tpST(0).Replace(Chr(34), ""))
                tpST(1) = (tpST(1).Replace(Chr(34), ""))
                tpST(2) = (tpST(2).Replace(Chr(34), ""))
                Return tpST
            Case Else
                tpST(0) = ""
                Return tpST  'Returns blank first value
        End Select

    End Function
    ''' <summary>
    ''' Same scheme for pay-type records: only exactly 14 fields are stripped of quotes. Otherwise
    ''' field 0 is blanked and the rest is returned as split.
    ''' </summary>
    Function tpExtractPayTypeFields(ByVal Rec As String) As String()

        Dim tpST() As String, I As Integer
        tpST = Rec.Split(",")

        If tpST.GetUpperBound(0) = 13 Then
            For I = 0 To tpST.GetUpperBound(0)
                tpST(I) = tpST(I).Replace(Chr(34), "")  'Remove quotes
            Next
            Return tpST
        Else
            tpST(0) = ""
            Return tpST  'Returns blank first value
        End If
    End Function

    ''' <summary>
    ''' Strips quotes and "#" signs, then returns the text as a DateTime when IsDate accepts it,
    ''' under the current culture's rules. Anything else, including an empty day-off end time, gives
    ''' a fallback whose time of day is 8:00 am. Callers use only TimeOfDay, so the fallback's date
    ''' part never reaches the database.
    ''' </summary>
    Function tpGetShiftTime(ByVal S As String) As DateTime

        S = S.Replace(Chr(34), "")  'Remove all quotes
        S = S.Replace("#", "")      'Remove all number signs - if any
        S = tpModUtility.tpTrimNull(S)  'Remove rime
        If IsDate(S) Then
            Return S           'The string is a date so set it.
        Else
            Return CDate("January 1, 2000 8:00am")  'The string is not a date so set to something useful
        End If

    End Function
    ''' <summary>
    ''' Maps an overtime policy number to its key. It rereads Overtime.Int, stores the name of each
    ''' 34-field line at OTNames(line - 2), refills tblOvertime, and returns the key of the first
    ''' row whose NameOvertime equals OTNames(V). No match gives 0. The file is read and the table
    ''' filled again on every call, once per qualifying pay type. A V above 100 throws into the
    ''' Catch of tpConvertPayTypes.
    ''' </summary>
    Function tpGetOTptr(ByVal V As Integer, ByVal Loc As String) As Double
        Dim OTL As String, OTA() As String
        Dim OTNames(100) As String

        OTL = tpModUtility.tpReadFile(Path.Combine(Loc, "Overtime.Int"))
        Dim Overtimes() As String = OTL.Split(vbCr)  ' Break the file based on carriage returns
        Dim I As Integer
        For I = 2 To Overtimes.GetUpperBound(0)
            OTA = tpExtractOTFields(Overtimes(I))
            If tpModUtility.tpTrimNull(OTA(0)) <> "" Then
                OTNames(I - 2) = tpModUtility.tpTrimNull(OTA(0))
            End If
        Next
        'OK we have the Overtime Names array
        Me.taOT.Fill(Me.DsTPDataSet.tblOvertime)
        Dim T As DataTable = Me.DsTPDataSet.Tables("tblOvertime")
        For I = 0 To T.Rows.Count - 1
            ' Rows are compared in table order and the first equal name wins, so when two rows
            ' share a name the earlier row's key is returned.
            If T.Rows(I).Item("NameOvertime") = OTNames(V) Then
                Return T.Rows(I).Item("idxOvertime")
            End If
        Next
        Return 0.0
    End Function

    ''' <summary>
    ''' Disabling the timer first stops it from firing again. ProcessConversion pumps messages with
    ''' Application.DoEvents, which would otherwise let later ticks start a second conversion while
    ''' the first is still running.
    ''' </summary>
    Private Sub TmrConversion_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrConversion.Tick
        Me.TmrConversion.Enabled = False
        ProcessConversion()
    End Sub

End Class
