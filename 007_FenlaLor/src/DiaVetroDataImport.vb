' Imports files from a removable drive. When the form loads, a one-shot timer starts
' ProcessUSBFiles, which lists the drive. For each recognized setup file it runs
' tpReadVetroSetupFile to copy badge identifiers onto existing profiles, then imports the matching
' transaction file with tpReadVetroDataFile, and archives each file that was read successfully.
' The data reader checks each comma-separated line, skips transactions already stored, fills the
' derived time fields and writes all new rows in one adapter Update before recalculating the
' profiles it touched. While open, the form also answers the shell's QueryCancelAutoPlay message
' so that inserting the drive does not start AutoPlay.
Imports System.IO
Public Class DiaVetroDataImport


    ''' <summary>
    ''' Per-file tallies kept by tpReadVetroDataFile: lines rejected by validation or by an
    ''' exception, and new rows queued for insert. Both are zeroed at the start of each call.
    ''' </summary>
    Dim Invalid_Count As Integer
    Dim Valid_Count As Integer
    ''' <summary>
    ''' Win32 call that returns a session-wide message number for a named string; the same string
    ''' always yields the same number, which is how this form recognizes the shell's registered
    ''' message.
    ''' </summary>
    Private Declare Unicode Function RegisterWindowMessage Lib "user32.dll" Alias "RegisterWindowMessage" (ByVal lpString As String) As UInteger
    ''' <summary>
    ''' Holds that registered number once Load has run; it is zero until then.
    ''' </summary>
    Dim g_QueryCanceLAutoPlay As UInteger = 0


    ''' <summary>
    ''' When the registered QueryCancelAutoPlay message arrives, a result of 1 tells the shell to
    ''' cancel AutoPlay for the inserted media; every other message goes to the normal form
    ''' handling.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        If m.Msg = g_QueryCanceLAutoPlay Then
            m.Result = 1
        Else
            MyBase.WndProc(m)
        End If
    End Sub
    ''' <summary>
    ''' Sets an OK result and closes the form; unlike Cancel_Button_Click it has no Handles clause
    ''' attached.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub DiaVetroDataImport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The import is deferred to the timer tick so the form can finish loading and appear
        ' first. The tick disables the timer, so the import runs once per showing.
        tmrProcess.Enabled = True
        Me.BringToFront()

        'QueryCancelAutoPlay

        g_QueryCanceLAutoPlay = RegisterWindowMessage("QueryCancelAutoPlay")
    End Sub

    ''' <summary>
    ''' Makes two passes over the drive. The first pass handles setup files: a setup file whose
    ''' serial maps through "4520-" &amp; Serial to a named station is read and archived, and then
    ''' its data file DriveLetter &amp; "V" &amp; Serial &amp; "A.TPD" is imported. For DriveLetter
    ''' "E:\" and Serial "123" that name is "E:\V123A.TPD", so DriveLetter must end with a path
    ''' separator. The second pass handles data files found on their own. tpRefreshDisplay_F ends
    ''' True if any data file was imported. Any exception ends processing without a message and
    ''' leaves the form open.
    ''' </summary>
    Public Overridable Sub ProcessUSBFiles()
        Dim fileEntries() As String
        Dim X As Integer
        Dim Z As Integer
        Dim Vetro_Setup_Found As Boolean
        Dim StationName As String
        Dim tpAdapter As New dstpNetworkTableAdapters.tbl4520TableAdapter
        Dim Serial As String = ""

        Try
            tpRefreshDisplay_F = False ' set the refresh flag to false
            'Gets all the filenames within a directory
            fileEntries = Directory.GetFiles(DriveLetter)

            For X = 0 To fileEntries.GetUpperBound(0)
                Vetro_Setup_Found = False
                'set the message to importing
                If IsVetroSetupFile(fileEntries(X), Serial) Then
                    ' A setup file whose serial has no station name is skipped, and so is its data
                    ' file, because Vetro_Setup_Found stays False.
                    StationName = tpAdapter.GetNamebySerialNumber("4520-" & Serial)
                    If StationName <> "" Then
                        lblSetupMsg.Visible = True
                        lblImportMsg.Visible = False
                        lblClockName.Text = StationName
                        ' DoEvents lets the label changes paint before the blocking read that
                        ' follows.
                        Application.DoEvents()
                        ' get the files

                        If tpReadVetroSetupFile(fileEntries(X)) = True Then
                            ' A False result from the setup reader ends the whole sub here, so the
                            ' setup file is not archived and the form is not closed.
                            tpArchiveVetroFile(fileEntries(X))
                            Vetro_Setup_Found = True
                        Else
                            'User pressed stop
                            Exit Sub
                        End If

                    End If
                End If

                If Vetro_Setup_Found = True Then
                    ' The data file is imported only after its setup file was read in this same
                    ' iteration; if tpReadVetroDataFile returns False, the data file stays on the
                    ' drive.
                    If File.Exists(DriveLetter & "V" & Serial & "A.TPD") Then
                        lblSetupMsg.Visible = False
                        lblImportMsg.Visible = True
                        lblClockName.Text = StationName
                        Application.DoEvents()
                        If tpReadVetroDataFile(DriveLetter & "V" & Serial & "A.TPD", StationName) Then
                            tpArchiveVetroFile(DriveLetter & "V" & Serial & "A.TPD")
                            tpRefreshDisplay_F = True
                        End If
                    End If
                End If
            Next X

            ' The drive is listed again so the second pass sees the directory as the first pass's
            ' archiving left it.
            fileEntries = Directory.GetFiles(DriveLetter)
            For Z = 0 To fileEntries.GetUpperBound(0)
                If IsVetroDataFile(fileEntries(Z), Serial) Then
                    Select Case 6
                        Case 6
                            lblSetupMsg.Visible = False
                            lblImportMsg.Visible = True
                            lblClockName.Text = StationName
                            Application.DoEvents()

                            ' The file name is built from Serial after the IsVetroDataFile check,
                            ' and the file is archived only when the import succeeds.
                            If tpReadVetroDataFile(DriveLetter & "V" & Serial & "A.TPD", StationName) Then
                                tpArchiveVetroFile(DriveLetter & "V" & Serial & "A.TPD")
                                tpRefreshDisplay_F = True
                            End If
                    End Select
                End If
            Next Z
            ' The form closes only after both passes finish without an exception.
            Me.Close()
        Catch
        End Try


    End Sub




    Private Sub tmrProcess_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrProcess.Tick
        tmrProcess.Enabled = False
        ProcessUSBFiles()
    End Sub

    ''' <summary>
    ''' Reads one transaction file in which each line holds a status code, user ID, date and time
    ''' separated by commas. A line is rejected if it is longer than 24 characters, has a bad
    ''' date/time or has an unknown user ID. Valid lines not already stored are queued in
    ''' tblTransactions1 and written in a single Update, so cancelling at a prompt leaves the
    ''' database unchanged. Afterwards each profile whose user ID matched is recalculated. Returns
    ''' False on cancel or failure.
    ''' </summary>
    Public Function tpReadVetroDataFile(ByVal F As String, ByVal StnName As String) As Boolean
        'This routine is designed to read the NEW transaction file.  Old files are archived.
        'For every user, cycle through all transaction records
        '
        Dim T As String
        Dim L() As String
        Dim dt As New DSTransaction
        Dim newRow As System.Data.DataRow
        Dim tbl As System.Data.DataTable
        Dim ptbl As System.Data.DataTable
        Dim xDateTime As Date
        Dim xProfileIDX As Double
        Dim xCount As Integer
        Dim ShiftTbl As System.Data.DataTable
        Dim ShiftRow As System.Data.DataRow
        Dim BadData As Boolean = False
        Dim Z As Integer
        Dim A As Integer
        Dim NL As Integer
        Dim tpAdapter As New dstpNetworkTableAdapters.tbl4520TableAdapter
        Dim xRoundType As Integer
        Dim xRnd As Integer
        ' One slot per user ID from 0 to 10000 holding that user's profile index, with -1 meaning
        ' untouched. A user ID above 10000 throws when stored, and the line is then counted
        ' invalid.
        Dim Idx(10000) As Double
        Dim VetroBayAdapter As New DSTransactionTableAdapters.tblTransactions1TableAdapter
        Dim ProAdapter As New DSProfileTableAdapters.tblProfileTableAdapter
        Dim ShiftAdapter As New DSProfileTableAdapters.tblShiftTableAdapter
        Dim ComAdapter As New DSTransactionTableAdapters.tblCompanyTableAdapter
        Dim LeftID As String
        Dim RightID As String


        Invalid_Count = 0
        Valid_Count = 0

        For Z = 0 To 10000
            Idx(Z) = -1
        Next

        ' Create a new transaction table
        tbl = dt.tblTransactions1
        ' If the profile does not exist we will send te user a message indicating they must enter that
        ' profile into ZalvaRex Central.
        tpReadVetroDataFile = True

        Try
            ' read in the data file

            tpAdapter.Connection.ConnectionString = TPChangeDatabaseDataSource(My.Settings("tpNetworkConnectionString"), Path.Combine(TPDataPath.Root, "tpNetwork.mdb"))
            Dim objStream As String
            objStream = tpReadFile(F)
            ' Lines are split on carriage returns, and the loop stops one short of the last
            ' segment. For three lines each ending in CR, the split gives four segments and
            ' indexes 0 to 2 are read.
            L = objStream.Split(Chr(13))

            ' The maximum is the last segment index, but the loop's values only reach one less.
            pbarImport.Maximum = L.GetUpperBound(0)
            pbarImport.Value = 0

            LeftID = ""
            RightID = ""

            For NL = 0 To L.GetUpperBound(0) - 1
                pbarImport.Value = NL
                Try
                    T = L(NL)
                    T = Trim_CRLF(T)

                    ' Throwing here sends the line to the inner Catch, which counts it invalid
                    ' without prompting the user.
                    If T.Length > 24 Then Throw New Exception
                    Dim X As String() = T.Split(",")
                    newRow = tbl.NewRow

                    ' get the status of the IN/OUT indicator
                    With newRow
                        ' Codes 0 and 1 are keypad out and in, and 2 and 3 are iButton out and in;
                        ' any other number is treated as keypad in. Non-numeric text makes the
                        ' comparison throw, and the line is counted invalid.
                        Select Case (X(0))
                            Case 0
                                !Status = TPStatus.ClockOut
                                !TransType = TransMod.TPTransTypeValue.Keypad
                            Case 1
                                !Status = TPStatus.ClockIn
                                !TransType = TransMod.TPTransTypeValue.Keypad
                            Case 2
                                !Status = TPStatus.ClockOut
                                !TransType = TransMod.TPTransTypeValue.iButton
                            Case 3
                                !Status = TPStatus.ClockIn
                                !TransType = TransMod.TPTransTypeValue.iButton
                            Case Else
                                !Status = TPStatus.ClockIn
                                !TransType = TransMod.TPTransTypeValue.Keypad

                        End Select

                        ' The numeric status is kept for the duplicate check and for the snap,
                        ' rounding and on-time rules below.
                        Dim xStatus As Integer = !Status

                        ' check that we have a valid date-time value
                        If IsDate(X(2) & " " & X(3)) Then
                            xDateTime = CDate(X(2) & " " & X(3))
                            !TransDate = xDateTime
                            ' set the initial CalcAsTransDate to the same as the TransDate
                            !CalcAsTransDate = xDateTime
                        Else
                            ' BadData routes the line to the prompt below. A line with fewer than
                            ' four fields throws instead and reaches the inner Catch.
                            BadData = True
                        End If
                        ' check that we have a valid user id
                        If IsNumeric(X(1)) Then
                            ' read the profile
                            ptbl = ProAdapter.GetByUserID(CInt(X(1)))
                            If ptbl.Rows.Count = 0 Then
                                ' Invalid Userid
                                BadData = True
                            Else
                                xProfileIDX = ptbl.Rows(0).Item("idxProfile")
                                ' The profile is recorded before the duplicate check, so it is
                                ' recalculated at the end even if all of its lines were already
                                ' stored.
                                Idx(CInt(X(1))) = xProfileIDX
                            End If
                        Else
                            BadData = True
                        End If


                        If Not BadData Then
                            ' check the data base to make sure that these records were not inserted already
                            xCount = 0
                            Try
                                ' If the duplicate query throws, xCount stays 0 and the row is
                                ' treated as new.
                                xCount = VetroBayAdapter.GetDuplicateTransCount(xDateTime, xStatus, xProfileIDX)
                            Catch es As Exception
                            End Try

                            ' if there is no match, insert the data into the database, otherwise drop
                            ' the record, we already have it.
                            If xCount = 0 Then
                                !idxTransaction = TPGENPRIMARYKEY()
                                !Note = ""
                                !ptrAccessUser = tpLogin.IdxUser
                                !ptrProfile = ptbl.Rows(0).Item("idxProfile")
                                !ptrLocation = ptbl.Rows(0).Item("ptrLocation")
                                !ptrShift = ptbl.Rows(0).Item("ptrShift")
                                !ptrCompany = ptbl.Rows(0).Item("ptrCompany")
                                !ptrDepartment = ptbl.Rows(0).Item("ptrDepartment")
                                !TransTotal = TPUtilityMod.TP_TotalValues.Dash
                                !DailyTotal = TPUtilityMod.TP_TotalValues.Dash
                                !WeekTotal = TPUtilityMod.TP_TotalValues.Dash
                                !RunningTotal = TPUtilityMod.TP_TotalValues.Dash
                                !AutoLunchValue = TPUtilityMod.TP_TotalValues.Dash
                                !ModifiedDate = Now
                                !Inserted = False ' read record was not inserted
                                !DollarAmount = 0
                                !TimeAmount = 0
                                !StationName = StnName
                                !CalcAsTransDate = X(2) & " " & X(3)
                                !Snapped = False

                                ' Only read shift if needed, for now read it and calc apply it based on the profile settings
                                ShiftTbl = ShiftAdapter.GetDataByIdx(CDec(ptbl.Rows(0).Item("ptrShift")))
                                ' The profile's shift must exist; an empty shift table throws
                                ' here, and the line is counted invalid with no prompt.
                                ShiftRow = ShiftTbl.Rows(0)

                                ' Apply "Snap to" to determine what value should be used in CalcAsTransDate.  No rounding at this point.
                                If CBool(ptbl.Rows(0).Item("SnapToEnable")) Then
                                    !CalcAsTransDate = _
                                    TPResolveSnapTo2(xStatus, xDateTime, !Snapped, ShiftRow)
                                End If

                                ' Apply Rounding to TransDate based on Company rounding rules that will now be in CalcAsTransDate.
                                xRoundType = ComAdapter.GetRoundType(ptbl.Rows(0).Item("ptrCompany"))
                                ' Rounding uses the profile's company and is applied to
                                ' CalcAsTransDate. That value is the snapped time when snap is
                                ' enabled, and otherwise the raw date and time text. On-time
                                ' status below is computed from the unrounded TransDate.
                                xRnd = ComAdapter.GetRoundingMinutes(ptbl.Rows(0).Item("ptrCompany"))
                                !CalcAsTransDate = TPUtilityMod.TPRound(CDate(!CalcAsTransDate), xStatus, xRoundType, xRnd)
                                ' Apply OnTimeRounding to the transaction if it rounds, not TransDate
                                tpOntime_Values = TPResolveOnTime2(xStatus, CDate(!TransDate), ShiftRow)
                                !OnTimeStatus = tpOntime_Values.OnTime_Value
                                !OnTimeAmount = tpOntime_Values.OnTime_Amount
                                !OT1Total = 0
                                !OT2Total = 0
                                !OT3Total = 0
                                !RegularTime = 0
                                !RegularTotal = 0
                                !OT1 = 0
                                !OT2 = 0
                                !OT3 = 0
                                ' Rows are only queued in memory here; nothing reaches the
                                ' database until the Update after the loop.
                                tbl.Rows.Add(newRow)
                                Valid_Count += 1
                            Else
                                ' the record was not added because it was already in the databse
                            End If
                        Else
                            ' invalid record
                            Invalid_Count += 1
                            ' ask the user what they would like to do.
                            Z = MsgBox("The User ID associated with the following transaction does not match a profile in ZalvaRex Central." & vbCrLf & vbCrLf & _
                            "User ID: " & X(1) & vbCrLf & "Date/Time:  " & X(2) & " " & X(3) & vbCrLf & vbCrLf & _
                            "Do you want to cancel this operation?" & vbCrLf & vbCrLf & _
                            "If you select 'Yes' no transactions will be imported or lost.  You can then create a profile in ZalvaRex Central " & _
                            "with the above User ID and try importing the transactions again." & vbCrLf & vbCrLf & _
                            "If you select 'No' than this transaction will be ignored.", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.Question)

                            ' Yes abandons the file before the Update, so no row from it is
                            ' written. No clears BadData so the next line starts clean.
                            If Z = vbYes Then
                                MsgBox("No transactions were imported.", MsgBoxStyle.Information)
                                tpReadVetroDataFile = False
                                Exit Function
                            Else
                                BadData = False
                            End If

                        End If

                    End With
                Catch
                    ' Clearing BadData keeps a failure on this line from marking the next line
                    ' bad.
                    Invalid_Count += 1
                    BadData = False
                End Try
            Next NL


            ' One Update inserts every queued row. An exception here or during recalculation falls
            ' to the outer Catch, and the file is reported as failed.
            VetroBayAdapter.Update(tbl)

            For A = 0 To 10000
                If Idx(A) <> -1 Then
                    ' the ID was updated
                    tpCalcProfile(Idx(A))
                End If
            Next

            ' Only the valid count is reported; duplicates and rejected lines are not included in
            ' it.
            MsgBox(Valid_Count & " transactions were imported successfully!", MsgBoxStyle.Information)
            tpReadVetroDataFile = True
        Catch
            MsgBox("Importing transactions failed!" & vbCrLf & vbCrLf & _
            "Collect data from the clock and try again.", MsgBoxStyle.Exclamation)

            tpReadVetroDataFile = False
        End Try

    End Function

    ''' <summary>
    ''' Reads a setup file whose lines hold an enable flag, a user ID, a 16-character iButton string
    ''' and the name. Each line's profile is looked up by user ID. If the stored iButton parts
    ''' joined together differ from the file's string, the file's parts are written back at once, so
    ''' profiles updated before a failing line keep their changes. A user ID with no profile, or any
    ''' exception, aborts the read with a message and returns False, which makes ProcessUSBFiles
    ''' stop.
    ''' </summary>
    Public Function tpReadVetroSetupFile(ByVal F As String) As Boolean
        'This routine is designed to read the 1 profile file name VetroTp.dbf
        'Which contains all the users RF, iButton Numbers, Names
        Dim T As String
        Dim L() As String
        Dim NewRow() As String
        Dim dtable As System.Data.DataTable
        Dim tpAdapter As New dstpNetworkTableAdapters.tbl4520TableAdapter
        Dim cAdapter As New DSProfileTableAdapters.tblProfileTableAdapter
        Dim U As VetroUserRec
        Dim x As Integer
        Dim i As Integer
        Dim iButtonCombine As String
        Dim LeftID As String
        Dim RightID As String
        Dim ProfileExists As Boolean = True


        tpAdapter.Connection.ConnectionString = TPChangeDatabaseDataSource(My.Settings("tpNetworkConnectionString"), Path.Combine(TPDataPath.Root, "tpNetwork.mdb"))
        Dim objStream As String
        objStream = tpReadFile(F)
        L = objStream.Split(Chr(13))

        pbarImport.Maximum = L.GetUpperBound(0)

        LeftID = ""
        RightID = ""

        ' This uses the same carriage-return split as the data reader, so the final segment after
        ' the last CR is not read.
        For i = 0 To L.GetUpperBound(0) - 1
            pbarImport.Value = i
            T = L(i)
            T = Trim_CRLF(T)
            NewRow = T.Split(",")
            'set the record number

            If IsNumeric(NewRow(1)) Then
                Try
                    'set the values from the iButtons.
                    With U
                        .UID = CInt(NewRow(1))
                        .IDEnable = True
                        If NewRow(0) <> 1 Then .IDEnable = False

                        .iButton = NewRow(2).Trim
                        .Name = ""
                        ' Fields from index 3 onward are rejoined with commas so a name containing
                        ' commas survives the split. A name field written as "Bay, East" splits
                        ' into "Bay and East" and rebuilds as "Bay, East",. Removing the quotes
                        ' and the final comma then gives Bay, East.
                        For x = 3 To NewRow.GetUpperBound(0)
                            .Name = .Name & NewRow(x) & ","
                        Next x
                        .Name = .Name.Replace("""", "")
                        ' If there are no fields past index 2, Name is empty and this Substring
                        ' throws; the Catch reports the error and aborts.
                        .Name = .Name.Substring(0, .Name.Length - 1)

                        dtable = cAdapter.GetByUserID(CInt(.UID))
                        If dtable.Rows.Count > 0 Then

                            iButtonCombine = dtable.Rows(0).Item("iButtonCS") & dtable.Rows(0).Item("iButton") & dtable.Rows(0).Item("iButtonFamily")
                            ' On a mismatch the file string is cut into pieces at positions 14–15,
                            ' 2–13 and 0–1 and stored with the color "Black". A string shorter
                            ' than 16 characters throws and aborts the read.
                            If Not iButtonCombine = .iButton Then
                                'just update the iButton and keep everything else the same
                                cAdapter.SetiButtonByIdx(.iButton.Substring(14, 2), .iButton.Substring(2, 12), .iButton.Substring(0, 2), "Black", dtable.Rows(0).Item("idxProfile"))
                            End If
                        Else
                            MsgBox("User " & .UID & ":" & .Name & "in Vetro Station is not in the ZalvaRex Central database!" & vbCrLf & vbCrLf & _
                            "The data import process is aborted!", MsgBoxStyle.Exclamation)
                            ProfileExists = False
                            Exit For
                        End If
                    End With
                Catch Err As Exception
                    MsgBox(Err.Message)
                    ProfileExists = False
                    Exit For
                End Try
            Else
                ' The first line whose user ID field is not numeric ends the read as a success,
                ' and any later lines are left unread.
                Return True
            End If
        Next i


        ' True unless a line's profile was missing or processing a line threw.
        Return ProfileExists

    End Function


End Class
