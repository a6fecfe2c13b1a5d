' Brings the database schema up to version 4.75 through a chain of version-guarded ALTER TABLE and
' CREATE TABLE steps, and ends the program if the stored version is newer than that. It then makes
' sure a system row exists. The other methods read that system row, the current user's warning
' settings and the network table into tpSysInfo, TPUtilityMod fields, dtWarnings and menu
' visibility. Each step re-reads the version through taSystem and writes its own target version
' after running, so steps run in ascending order and a database passes only through the steps it
' still needs. GetSystemInformation reads columns that those steps add, so tpUpdateDatabaseDesign
' has to run before it.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.OleDb

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This updates obsolete database versions to the last version supported.
    ''' </summary>
    Public Sub tpUpdateDatabaseDesign()
        Dim dblDesignVer As Double = taSystem.GetDBVersion
        Dim dbAlterTable As String
        ' cnDatabase starts as Nothing and each step assigns a fresh connection. The Catch blocks
        ' test it for Nothing because the constructor can throw before the first assignment.
        Dim cnDatabase As OleDbConnection

        ' For example, a database at 4.3 skips this step and the next two, then runs 4.35, 4.4,
        ' 4.5, 4.7 and 4.75 in turn. The version is written after the Try whether or not the
        ' statement succeeded, so a failed ALTER, such as one whose column already exists, is not
        ' retried on a later start.
        If taSystem.GetDBVersion < 4.1 Then
            ' Version 4.1
            ' ALTER TABLE
            Try
                ' Add some fields
                cnDatabase = New OleDbConnection(My.Settings.ZalvaRexConnectionString)
                ' Open the connection
                cnDatabase.Open()
                ' define the SQL alter statement
                dbAlterTable = "ALTER TABLE tblShift " & _
                               "ADD COLUMN " & _
                               "BreakTime INTEGER, " & _
                               "EnableIgnore YESNO, " & _
                               "ExcessTime INTEGER, " & _
                               "EnableExcess YESNO"
                '
                Dim cmAlterTable As New OleDbCommand(dbAlterTable, cnDatabase)
                ' All four tblShift columns go in one statement, so a failure on any of them lands
                ' in the Catch and the step still counts as done.
                cmAlterTable.ExecuteNonQuery()
                ' Close connection
                cnDatabase.Close()
            Catch
                ' This also runs when Open failed. Closing an OleDbConnection that never opened
                ' does not throw, so the Catch cannot raise a second error here.
                If cnDatabase IsNot Nothing Then cnDatabase.Close()
            End Try
            ' Update the version 
            taSystem.SetDBVersion(New Decimal(4.1))
        End If


        ' The same pattern as 4.1 is used: open, run one ALTER, close, then record the version
        ' regardless of the outcome.
        If taSystem.GetDBVersion < 4.2 Then
            ' Version 4.2
            ' ALTER TABLE
            Try
                ' Add some fields
                cnDatabase = New OleDbConnection(My.Settings.ZalvaRexConnectionString)
                ' Open the connection
                cnDatabase.Open()
                ' define the SQL alter statement
                dbAlterTable = "ALTER TABLE tblSystem " & _
                               "ADD COLUMN " & _
                               "SupportRegistration TEXT (50)"
                '
                Dim cmAlterTable As New OleDbCommand(dbAlterTable, cnDatabase)
                ' Adds the single SupportRegistration text column to tblSystem.
                cmAlterTable.ExecuteNonQuery()
                ' Close connection
                cnDatabase.Close()
            Catch ex As Exception
                If cnDatabase IsNot Nothing Then cnDatabase.Close()
            End Try
            ' Update the version 
            taSystem.SetDBVersion(New Decimal(4.2))
        End If

        ' Adds two flags to tblSystem in one statement.
        If taSystem.GetDBVersion < 4.3 Then
            ' Version 4.3
            ' ALTER TABLE
            Try
                ' Add some fields
                cnDatabase = New OleDbConnection(My.Settings.ZalvaRexConnectionString)
                ' Open the connection
                cnDatabase.Open()
                ' define the SQL alter statement
                dbAlterTable = "ALTER TABLE tblSystem " & _
                               "ADD COLUMN " & _
                               "SuppressVetroWizard YESNO, " & _
                               "SuppressSalaryInsert YESNO"
                '
                Dim cmAlterTable As New OleDbCommand(dbAlterTable, cnDatabase)
                cmAlterTable.ExecuteNonQuery()
                ' Close connection
                cnDatabase.Close()
            Catch ex As Exception
                If cnDatabase IsNot Nothing Then cnDatabase.Close()
            End Try
            ' Update the version 
            taSystem.SetDBVersion(New Decimal(4.3))
        End If

        ' This step adds AllowMultipleAutoLunch to tblSystem. The 4.7 step tries to add the same
        ' column again.
        If taSystem.GetDBVersion < 4.35 Then
            ' Version 4.35
            ' ALTER TABLE
            Try
                ' Add some fields
                cnDatabase = New OleDbConnection(My.Settings.ZalvaRexConnectionString)
                ' Open the connection
                cnDatabase.Open()
                ' define the SQL alter statement
                dbAlterTable = "ALTER TABLE tblSystem " & _
                               "ADD COLUMN " & _
                               "AllowMultipleAutoLunch YESNO"

                Dim cmAlterTable As New OleDbCommand(dbAlterTable, cnDatabase)
                ' A failure here is swallowed like in the earlier steps, and the version still
                ' moves to 4.35.
                cmAlterTable.ExecuteNonQuery()
                ' Close connection
                cnDatabase.Close()
            Catch ex As Exception
                If cnDatabase IsNot Nothing Then cnDatabase.Close()
            End Try
            ' Update the version 
            taSystem.SetDBVersion(New Decimal(4.35))
        End If

        ' Adds approval fields and a lunch flag to tblTransactions. ApprovedBy is a DOUBLE, the
        ' same type the schema uses for its idx and ptr keys.
        If taSystem.GetDBVersion < 4.4 Then
            ' Version 4.4
            ' ALTER TABLE
            Try
                ' Add some fields
                cnDatabase = New OleDbConnection(My.Settings.ZalvaRexConnectionString)
                ' Open the connection
                cnDatabase.Open()
                ' define the SQL alter statement
                dbAlterTable = "ALTER TABLE tblTransactions " & _
                               "ADD COLUMN " & _
                               "Approved YESNO, " & _
                               "ApprovedBy DOUBLE, " & _
                               "SuppressLunch YESNO"
                '
                Dim cmAlterTable As New OleDbCommand(dbAlterTable, cnDatabase)
                cmAlterTable.ExecuteNonQuery()
                ' Close connection
                cnDatabase.Close()
            Catch ex As Exception
                If cnDatabase IsNot Nothing Then cnDatabase.Close()
            End Try
            ' Update the version 
            taSystem.SetDBVersion(New Decimal(4.4))
        End If

        ' Adds status, timestamp, station and location pointer columns to tblTotals in one
        ' statement.
        If taSystem.GetDBVersion < 4.5 Then
            ' Version 4.5
            ' ALTER TABLE
            Try
                ' Add some fields
                cnDatabase = New OleDbConnection(My.Settings.ZalvaRexConnectionString)
                ' Open the connection
                cnDatabase.Open()
                ' define the SQL alter statement
                dbAlterTable = "ALTER TABLE tblTotals " & _
                               "ADD COLUMN " & _
                               "Status INTEGER, " & _
                               "TransDateTime DATE, " & _
                               "StationName TEXT (50), " & _
                               "ptrLocation DOUBLE"
                '
                Dim cmAlterTable As New OleDbCommand(dbAlterTable, cnDatabase)
                cmAlterTable.ExecuteNonQuery()
                ' Close connection
                cnDatabase.Close()
            Catch ex As Exception
                If cnDatabase IsNot Nothing Then cnDatabase.Close()
            End Try
            ' Update the version 
            taSystem.SetDBVersion(New Decimal(4.5))
        End If

        ' Unlike the other steps, 4.7 wraps each statement in its own Try with an empty Catch, so
        ' one failing statement does not stop the rest. For example, an existing tblDayParts makes
        ' the CREATE fail, but the tblOvertime changes still run. The outer Try mainly covers a
        ' failure to open the connection.
        If taSystem.GetDBVersion < 4.7 Then
            ' Version 4.7
            ' ALTER TABLE
            Try
                ' Add some fields
                cnDatabase = New OleDbConnection(My.Settings.ZalvaRexConnectionString)
                ' Open the connection
                cnDatabase.Open()
                ' define the SQL alter statement

                Dim cmAlterTable As OleDbCommand
                ' strSQL and cmAlterTable are reused for every statement in this step, and each
                ' block overwrites them.
                Dim strSQL As String

                ' Add shift daypart fields
                Try
                    ' tblDayParts gets a key, four pay-rate columns and six groups of eight
                    ' columns. The groups are Enable, Start and End for periods 1 and 2, each
                    ' covering Mon to Sun plus Hol. That makes 1 + 4 + 48 = 53 columns.
                    strSQL = "CREATE TABLE tblDayParts "

                    strSQL &= "(idxDayPart DOUBLE PRIMARY KEY, "

                    strSQL &= "PayrateIndex INTEGER, PayrateName TEXT (25), "
                    strSQL &= "PayRateMult DOUBLE, PayRateAddition DOUBLE, "
                    strSQL &= "Enable1Mon YESNO, Enable1Tue YESNO, Enable1Wed YESNO, Enable1Thu YESNO, Enable1Fri YESNO, Enable1Sat YESNO, Enable1Sun YESNO, Enable1Hol YESNO, "
                    strSQL &= "Start1Mon DATE, Start1Tue DATE, Start1Wed DATE, Start1Thu DATE, Start1Fri DATE, Start1Sat DATE, Start1Sun DATE, Start1Hol DATE, "
                    strSQL &= "End1Mon DATE, End1Tue DATE, End1Wed DATE, End1Thu DATE, End1Fri DATE, End1Sat DATE, End1Sun DATE, End1Hol DATE, "
                    strSQL &= "Enable2Mon YESNO, Enable2Tue YESNO, Enable2Wed YESNO, Enable2Thu YESNO, Enable2Fri YESNO, Enable2Sat YESNO, Enable2Sun YESNO, Enable2Hol YESNO, "
                    strSQL &= "Start2Mon DATE, Start2Tue DATE, Start2Wed DATE, Start2Thu DATE, Start2Fri DATE, Start2Sat DATE, Start2Sun DATE, Start2Hol DATE, "
                    strSQL &= "End2Mon DATE, End2Tue DATE, End2Wed DATE, End2Thu DATE, End2Fri DATE, End2Sat DATE, End2Sun DATE, End2Hol DATE"
                    ' The trailing semicolon only ends the CREATE statement.
                    strSQL &= ");"

                    cmAlterTable = New OleDbCommand(strSQL, cnDatabase)
                    cmAlterTable.ExecuteNonQuery()
                Catch
                End Try


                Try
                    ' Drops ten numbered groups of four OtherDay columns, 40 in all, in one
                    ' statement. Any failure is ignored, and the step continues with the additions
                    ' below.
                    strSQL = "ALTER TABLE tblOvertime "
                    strSQL &= "DROP COLUMN OtherDayDate1, OtherDayRate1, OtherDayHours1, OtherDayComment1, "
                    strSQL &= "OtherDayDate2, OtherDayRate2, OtherDayHours2, OtherDayComment2, "
                    strSQL &= "OtherDayDate3, OtherDayRate3, OtherDayHours3, OtherDayComment3, "
                    strSQL &= "OtherDayDate4, OtherDayRate4, OtherDayHours4, OtherDayComment4, "
                    strSQL &= "OtherDayDate5, OtherDayRate5, OtherDayHours5, OtherDayComment5, "
                    strSQL &= "OtherDayDate6, OtherDayRate6, OtherDayHours6, OtherDayComment6, "
                    strSQL &= "OtherDayDate7, OtherDayRate7, OtherDayHours7, OtherDayComment7, "
                    strSQL &= "OtherDayDate8, OtherDayRate8, OtherDayHours8, OtherDayComment8, "
                    strSQL &= "OtherDayDate9, OtherDayRate9, OtherDayHours9, OtherDayComment9, "
                    strSQL &= "OtherDayDate10, OtherDayRate10, OtherDayHours10, OtherDayComment10"

                    cmAlterTable = New OleDbCommand(strSQL, cnDatabase)
                    cmAlterTable.ExecuteNonQuery()
                Catch
                End Try

                ' Modify overtime table for time period table lookup
                Try
                    strSQL = "ALTER TABLE tblOvertime "
                    ' Adds six enable flags and six ptrDayPart pointers, one pair for each
                    ' day-part slot, so tblOvertime can point at rows in tblDayParts.
                    strSQL &= "ADD COLUMN EnableDayPart1 YESNO, EnableDayPart2 YESNO, EnableDayPart3 YESNO, EnableDayPart4 YESNO, EnableDayPart5 YESNO, EnableDayPart6 YESNO, " & _
                              "ptrDayPart1 DOUBLE, ptrDayPart2 DOUBLE, ptrDayPart3 DOUBLE, ptrDayPart4 DOUBLE, ptrDayPart5 DOUBLE, ptrDayPart6 DOUBLE"

                    cmAlterTable = New OleDbCommand(strSQL, cnDatabase)
                    cmAlterTable.ExecuteNonQuery()
                Catch ex As Exception
                End Try

                ' Modify transactions table for totals tables arrays 4,5,6
                Try
                    strSQL = "ALTER TABLE tblTransactions "
                    ' Adds both a running total and a value column for pay rates 4 to 6 to each
                    ' transaction row.
                    strSQL &= "ADD COLUMN PR4Total INTEGER, PR5Total INTEGER, PR6Total INTEGER, PR4 INTEGER, PR5 INTEGER, PR6 INTEGER"

                    cmAlterTable = New OleDbCommand(strSQL, cnDatabase)
                    cmAlterTable.ExecuteNonQuery()
                Catch ex As Exception
                End Try

                ' Modify totals table for totals tables arrays 4,5,6
                Try
                    strSQL = "ALTER TABLE tblTotals "
                    ' tblTotals gets only the total columns for pay rates 4 to 6, not the
                    ' per-transaction ones.
                    strSQL &= "ADD COLUMN PR4Total INTEGER, PR5Total INTEGER, PR6Total INTEGER"

                    cmAlterTable = New OleDbCommand(strSQL, cnDatabase)
                    cmAlterTable.ExecuteNonQuery()
                Catch ex As Exception
                End Try

                ' Adds Allow Auto Multiple Lunch Breaks added
                Try
                    ' The connection is closed and reopened before this tblSystem change, and all
                    ' later statements in this step run on the new connection. Every database
                    ' reaching this step already went through the 4.35 step, so this ALTER only
                    ' adds the column where that earlier attempt did not. Otherwise it fails and
                    ' is ignored.
                    cnDatabase.Close()
                    cnDatabase = New OleDbConnection(My.Settings.ZalvaRexConnectionString)
                    ' Open the connection
                    cnDatabase.Open()
                    strSQL = "ALTER TABLE tblSystem "
                    strSQL &= "ADD COLUMN AllowMultipleAutoLunch YESNO"

                    cmAlterTable = New OleDbCommand(strSQL, cnDatabase)
                    cmAlterTable.ExecuteNonQuery()
                Catch ex As Exception
                End Try

                ' Add weekly tables
                Try
                    ' tblWeekly holds one week per row: a profile pointer plus seven dates and
                    ' seven day pointers, numbered 1 to 7.
                    strSQL = "CREATE TABLE tblWeekly "
                    strSQL &= "(idxWeekly DOUBLE PRIMARY KEY, "
                    strSQL &= "ptrProfile DOUBLE, "
                    strSQL &= "Date1 DATE, Date2 DATE, Date3 DATE, Date4 DATE, Date5 DATE, Date6 DATE, Date7 DATE, "
                    strSQL &= "ptrDay1 DOUBLE, ptrDay2 DOUBLE, ptrDay3 DOUBLE, ptrDay4 DOUBLE, ptrDay5 DOUBLE, ptrDay6 DOUBLE, ptrDay7 DOUBLE"
                    strSQL &= ");"

                    cmAlterTable = New OleDbCommand(strSQL, cnDatabase)
                    cmAlterTable.ExecuteNonQuery()
                Catch
                End Try

                ' Add daily tables
                Try
                    ' tblDaily stores everything as text. Transaction and total fields hold up to
                    ' 7 characters, and the four in/out time pairs and Absent hold up to 10.
                    strSQL = "CREATE TABLE tblDaily "
                    strSQL &= "(idxDay DOUBLE PRIMARY KEY, "
                    strSQL &= "DayDate DATE, "

                    strSQL &= "Trans1 TEXT (7), Trans2 TEXT (7), Trans3 TEXT (7), Trans4 TEXT (7), "

                    strSQL &= "In1Time TEXT (10), Out1Time TEXT (10), In2Time TEXT (10), Out2Time TEXT (10), In3Time TEXT (10), Out3Time TEXT (10), In4Time TEXT (10), Out4Time TEXT (10), "

                    ' The thirteen total columns follow the pay-rate set used elsewhere (Reg, Vac,
                    ' Hol, Sick, PTO, Berv, Jury, OT1 to OT3, PR4 to PR6).
                    strSQL &= "Reg TEXT (7), Vac TEXT (7), Hol TEXT (7), Sick TEXT (7), PTO TEXT (7), Berv TEXT (7), Jury TEXT (7), OT1 TEXT (7), OT2 TEXT (7), OT3 TEXT (7), PR4 TEXT (7), PR5 TEXT (7), PR6 TEXT (7), Absent TEXT (10)"

                    strSQL &= ");"


                    cmAlterTable = New OleDbCommand(strSQL, cnDatabase)
                    cmAlterTable.ExecuteNonQuery()
                Catch
                End Try
                Try
                    ' Adds the flag that GetSystemInformation later copies into
                    ' TPUtilityMod.TPEnableFixedPayRateAmount.
                    strSQL = "ALTER TABLE tblSystem ADD COLUMN EnableFixedPayRateAmount YESNO"
                    cmAlterTable = New OleDbCommand(strSQL, cnDatabase)
                    cmAlterTable.ExecuteNonQuery()
                Catch ex As Exception
                End Try
                Try
                    ' Adds six CURRENCY pay-rate columns to tblProfile, matching the six day-part
                    ' slots added to tblOvertime.
                    strSQL = "ALTER TABLE tblProfile ADD COLUMN PayRate1 CURRENCY, PayRate2 CURRENCY, PayRate3 CURRENCY, PayRate4 CURRENCY, PayRate5 CURRENCY, PayRate6 CURRENCY"
                    cmAlterTable = New OleDbCommand(strSQL, cnDatabase)
                    cmAlterTable.ExecuteNonQuery()
                Catch ex As Exception
                End Try
                ' This runs only when the outer Try reaches its end. The outer Catch below does
                ' not close the connection.
                cnDatabase.Close()
            Catch ex As Exception
            End Try
            ' Update the version 
            taSystem.SetDBVersion(New Decimal(4.7))
        End If

        ' Adds EnableCloudConnection, which GetSystemInformation reads into
        ' tpSysInfo.CloudConnection.
        If taSystem.GetDBVersion < 4.75 Then

            ' Version 4.75
            ' ALTER TABLE
            Try
                ' Add some fields
                cnDatabase = New OleDbConnection(My.Settings.ZalvaRexConnectionString)
                ' Open the connection
                cnDatabase.Open()
                ' define the SQL alter statement

                Dim cmAlterTable As OleDbCommand
                Dim strSQL As String

                strSQL = "ALTER TABLE tblSystem ADD COLUMN EnableCloudConnection YESNO"

                cmAlterTable = New OleDbCommand(strSQL, cnDatabase)
                cmAlterTable.ExecuteNonQuery()

                ' Close connection
                cnDatabase.Close()
            Catch ex As Exception
                If cnDatabase IsNot Nothing Then cnDatabase.Close()
            End Try
            ' Update the version 
            taSystem.SetDBVersion(New Decimal(4.75))
        End If

        ' Only a version strictly above 4.75 triggers this. By now any older database has been
        ' raised to 4.75 by the steps above, so only a database written by newer software reaches
        ' the prompt.
        If taSystem.GetDBVersion > 4.75 Then
            MsgBox(ml_string(1096, "The version of the database you are attempting to access is a newer version than this software was designed for.") & vbCrLf & vbCrLf & _
                                ml_string(1097, "Use the Update Utility to update this software."), MsgBoxStyle.Exclamation)
            ' MsgBox returns a MsgBoxResult. Comparing it with DialogResult.Yes works because both
            ' enumerations give Yes the value 6.
            Dim response As Integer = MsgBox(ml_string(1098, "Do you want to check for updates?"), MsgBoxStyle.Question + MsgBoxStyle.YesNo)
            ' Whatever the answer, the End statement after this block terminates the application,
            ' so no code after this point runs on a newer database.
            If response = DialogResult.Yes Then
                ' Run the update
                Call tpCheckForUpdates()
            End If
            End
        End If


        ' AMPM is set to True before the table is read, so the flag is already True when the
        ' seeded row below also stores True.
        tpSysInfo.AMPM = True
        Dim dtSystemInfo As DataTable
        ' fill and retrieve system information in the database
        taSystem.Fill(DsTransaction.tblSystem)
        dtSystemInfo = DsTransaction.tblSystem
        ' A system row is created only when the table is empty, with defaults for the ID length,
        ' auto-lunch time, buffers and empty registration text. This row does not set DBVersion,
        ' unlike the row GetSystemInformation creates.
        If dtSystemInfo.Rows.Count = 0 Then
            Dim drSystemInfo As DataRow
            drSystemInfo = dtSystemInfo.NewRow
            ' Record a System record
            drSystemInfo("idxSystem") = 1
            drSystemInfo("Job1Enable") = False
            drSystemInfo("UserDefined1Enable") = False
            drSystemInfo("Data1PromptText") = ""
            drSystemInfo("Data1PromptLength") = 16
            drSystemInfo("UserIDLength") = 4
            ' TimeBeforeAutoLunch defaults to 300, the same value GetSystemInformation uses for a
            ' new row.
            drSystemInfo("TimeBeforeAutoLunch") = 300
            drSystemInfo("InBuffer") = 0
            drSystemInfo("OutBuffer") = 0
            drSystemInfo("SerialNumber") = ""
            drSystemInfo("FirstName") = ""
            drSystemInfo("LastName") = ""
            drSystemInfo("Company") = ""
            drSystemInfo("Address1") = ""
            drSystemInfo("Address2") = ""
            drSystemInfo("AMPM") = True
            dtSystemInfo.Rows.Add(drSystemInfo)
            ' Update writes the added row back through the table adapter, so later Fill calls find
            ' it.
            taSystem.Update(dtSystemInfo)
        End If
    End Sub


    ''' <summary>
    ''' To be listed in the documentation.
    ''' </summary>
    Public Sub TPGetWarnings()

        Dim drNewWarnings As DataRow

        ' A failure while filling is swallowed. dtWarnings then keeps whatever it held before this
        ' call.
        Try
            ' fill and retrieve warning information in the database
            taWarnings.FillByIdx(DsTransaction.tblWarnings, TpLogin.IdxUser)
            dtWarnings = DsTransaction.tblWarnings
        Catch ex As Exception
        End Try

        ' Each user gets one warnings row. When the fill for TpLogin.IdxUser returns nothing, a
        ' default row is built and saved for that user.
        If dtWarnings.Rows.Count = 0 Then
            ' Record a new warning record
            drNewWarnings = dtWarnings.NewRow

            With drNewWarnings
                ' The key comes from TPGENPRIMARYKEY, and PtrAccessUser ties the row to the
                ' logged-in user.
                .Item("idxWarning") = TPGENPRIMARYKEY()
                .Item("PtrAccessUser") = TpLogin.IdxUser
                ' Every warning type starts disabled, so the thresholds and colors below have no
                ' effect until a user turns them on.
                .Item("EnableTrans") = False
                .Item("EnableDaily") = False
                .Item("EnableWeekly") = False
                .Item("EnableRunning") = False
                .Item("EnableReg") = False
                .Item("EnableOT1") = False
                .Item("EnableOT2") = False
                .Item("EnableOT3") = False
                ' Default thresholds are 6, 10, 50 and 100 for the transaction, daily, weekly and
                ' running warnings. The regular and overtime thresholds start at 0.
                .Item("ValueTrans") = 6.0
                .Item("ValueDaily") = 10.0
                .Item("ValueWeekly") = 50.0
                .Item("ValueRunning") = 100.0
                .Item("ValueRegular") = 0
                .Item("ValueOT1") = 0
                .Item("ValueOT2") = 0
                .Item("ValueOT3") = 0
                ' Colors are stored as ARGB integers. White packs to all bits set, which is -1 as
                ' a signed Int32.
                .Item("ColorTrans") = Color.White.ToArgb
                .Item("ColorDaily") = Color.White.ToArgb
                .Item("ColorWeekly") = Color.White.ToArgb
                .Item("ColorRunning") = Color.White.ToArgb
                .Item("ColorRegular") = Color.White.ToArgb
                .Item("ColorOT1") = Color.White.ToArgb
                .Item("ColorOT2") = Color.White.ToArgb
                .Item("ColorOT3") = Color.White.ToArgb
            End With
            ' add the record
            dtWarnings.Rows.Add(drNewWarnings)
            ' update the database
            taWarnings.Update(dtWarnings)
        End If
    End Sub


    ''' <summary>
    ''' To be listed in the documentation.
    ''' </summary>
    Public Sub CheckForZalvaRexPC()
        ' Fills tbl2700 from the network dataset and uses its row count to decide whether PC
        ' administration is offered.
        ta2700.Fill(DstpNetwork.tbl2700)
        With DstpNetwork.tbl2700
            ' Any row at all shows both the menu item and its separator line. Zero rows hides
            ' both.
            If .Rows.Count > 0 Then
                mnuPCAdministration.Visible = True
                LinePC.Visible = True
            Else
                mnuPCAdministration.Visible = False
                LinePC.Visible = False
            End If
        End With
    End Sub

    ''' <summary>
    '''     To be listed in the documentation.
    ''' </summary>
    Public Function GetRegInfo() As Boolean
        Dim dt As DataTable
        Dim dr As DataRow
        'get the information
        taSystem.Fill(DsTransaction.tblSystem)        'fill and retreive system information in the database
        ' DsTransaction.tblSystem is refilled here, so any unsaved edits in that table are
        ' replaced by what is in the database.
        dt = DsTransaction.tblSystem
        'Carry out the info into dr
        Dim retval As Boolean = False
        ' Only the first system row is read. With no rows the function falls through to return
        ' False.
        If dt.Rows.Count > 0 Then
            dr = dt.Rows(0)
            ' Or evaluates all four checks. A null in any of the first name, last name, city or
            ' country returns False before anything is copied into tpSysInfo.
            If IsDBNull(dr("FirstName")) Or IsDBNull(dr("LastName")) Or IsDBNull(dr("City")) Or IsDBNull(dr("Country")) Then
                Return False
            Else
                ' Only the four fields above are checked for null. The remaining fields, such as
                ' RegistrationDate, Company and Email, are copied as stored.
                tpSysInfo.RegDate = dr("RegistrationDate")
                tpSysInfo.FirstName = dr("FirstName")
                tpSysInfo.LastName = dr("LastName")
                tpSysInfo.Company = dr("Company")
                tpSysInfo.Address1 = dr("Address1")
                tpSysInfo.Address2 = dr("Address2")
                tpSysInfo.City = dr("City")
                tpSysInfo.State = dr("State")
                tpSysInfo.PostalCode = dr("PostalCode")
                tpSysInfo.Country = dr("Country")
                tpSysInfo.Email = dr("Email")
                tpSysInfo.Phone = dr("Phone")
                tpSysInfo.AMPM = dr("AMPM")
                tpSysInfo.InBuffer = dr("InBuffer")
                tpSysInfo.OutBuffer = dr("OutBuffer")
                ' True means the required registration fields were present and tpSysInfo now holds
                ' the registration data.
                Return True
            End If
        End If
        ' Reached only when the system table is empty.
        Return False
    End Function

    ''' <summary>
    '''     To be listed in the documentation.
    ''' </summary>
    Public Function GetSystemInformation() As Boolean
        Dim dt As DataTable
        Dim dr As DataRow
        '
        taSystem.Fill(DsTransaction.tblSystem)        'fill and retreive system information in the database
        dt = DsTransaction.tblSystem
        'Carry the UserID into the UserID variable storage
        tpSysInfo.Eval = False
        tpSysInfo.Std = False
        tpSysInfo.Pro = False
        tpSysInfo.Ent = False
        tpSysInfo.CloudConnection = False
        If dt.Rows.Count > 0 Then
            dr = dt.Rows(0)
            ' These reads use columns added by the 4.35, 4.7 and 4.75 upgrade steps, so
            ' tpUpdateDatabaseDesign must have run first.
            tpSysInfo.UserIDLength = dr("UserIDLength")
            TPUtilityMod.TPTimeBeforeAutoLunch = dr("TimeBeforeAutoLunch")
            TPUtilityMod.TPAllowMultiAutoLunch = dr("AllowMultipleAutoLunch")
            TPUtilityMod.TPEnableFixedPayRateAmount = dr("EnableFixedPayRateAmount")
            tpSysInfo.CloudConnection = dr("EnableCloudConnection")

            ' The result is True only when a serial number is stored and TpValidateSerialNumber
            ' returns exactly the string "Valid". A null serial or any other result returns False.
            If Not IsDBNull(dr("SerialNumber")) Then
                tpSysInfo.SN = dr("SerialNumber")
                If TpValidateSerialNumber(tpSysInfo.SN) = "Valid" Then
                    Return True
                Else
                    ' Assigning the function name and then exiting returns False, the same as
                    ' Return False.
                    GetSystemInformation = False
                    Exit Function
                End If
            Else
                Return False
            End If
        Else
            ' When the table is empty, a row is created with DBVersion set to tpDatabaseVersion
            ' and the same defaults as in tpUpdateDatabaseDesign, plus the three newer flags set
            ' to False.
            dr = dt.NewRow                  'If no rows, then create one
            dr("idxSystem") = 1
            dr("DBVersion") = tpDatabaseVersion
            dr("UserIDLength") = 4
            ' tpSysInfo.UserIDLength is set directly because no existing row supplies it on this
            ' path.
            tpSysInfo.UserIDLength = 4
            dr("TimeBeforeAutoLunch") = 300
            dr("InBuffer") = 0
            dr("OutBuffer") = 0
            dr("AMPM") = True
            dr("EnableCloudConnection") = False
            dr("AllowMultipleAutoLunch") = False
            dr("EnableFixedPayRateAmount") = False
            dt.Rows.Add(dr)
            'Cut in the info above
            taSystem.Update(dt)
            ' The TPUtilityMod values are copied back from the new row, so they match what was
            ' just saved: 300 for the auto-lunch time and False for both flags.
            TPUtilityMod.TPTimeBeforeAutoLunch = dr("TimeBeforeAutoLunch")
            TPUtilityMod.TPAllowMultiAutoLunch = dr("AllowMultipleAutoLunch")
            TPUtilityMod.TPEnableFixedPayRateAmount = dr("EnableFixedPayRateAmount")
        End If
        ' Reached only after creating a new row, so a first run with an empty system table always
        ' reports False.
        Return False
    End Function

End Class
