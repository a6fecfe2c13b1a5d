''' <summary>
''' Imports punch records from the checked files, either into the local transactions database or
''' into a CSV feed for AE, as the global AE_F flag selects. Load lists the non-blank entries of the
''' global Records array. The BtnImport handler reads each checked file and asks DiaFileStats
''' whether to import it. It parses each line as a yymmddhhmi stamp plus a twelve-character iButton
''' id, sets unmatched lines aside in an orphan file, archives the file, and recalculates once each
''' profile that gained a row. It shares module-level state (TranRecs, iB, tpFileName, counters),
''' and a timer closes the dialog when the USB drive folder disappears outside manual mode.
''' </summary>
Public Class DiaImportPrompt

    ''' <summary>
    ''' Wired to BtnCancel: it closes the dialog with an OK result and imports nothing, while the
    ''' import handler below ends with a Cancel result.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub


    ''' <summary>
    ''' Wired to BtnImport, this runs the whole import: setup, one pass per checked file, the AE CSV
    ''' write, profile recalculation, then the summary dialog.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnImport.Click


        Dim tpMsg As String, tpMsg2 As String
        Dim tpFileLoc As String, tpFolderLoc As String
        Dim tpAEId As Integer, tpTaskId As String
        Dim tpName As String
        Dim tpRecs() As String

        Dim X As Integer, J As Integer, L As Integer, M As Integer

        Dim YY As Integer, hh As Integer, MM As Integer, DD As Integer, mi As Integer
        Dim tpDateTime As Date, tpX1 As Object
        Dim tpProfile As Double

        Dim dt As System.Data.DataTable
        Dim tpRoundType As Integer, tpMins As Integer

        Dim tpStep1 As String
        Dim tpValue As Integer, tpX As Object
        Dim tDept As Double
        Dim tShift As Double, tLoc As Double, tComp As Double
        Dim dtTrans As System.Data.DataTable

        Dim tpData As String = ""
        Dim tpProList As New System.Collections.ArrayList()

        'Load all settings if not allready loaded...
        'Make sure settings are set for this time...
        My.Settings("TPDataConnectionString") = TPChangeDatabaseDataSource(My.Settings("TPDataConnectionString"), tpDataPath.Database)
        My.Settings("TPDataConnectionString2") = TPChangeDatabaseDataSource(My.Settings("TPDataConnectionString2"), tpDataPath.Database)
        ' Connection strings are pointed at the current database path and saved before every
        ' import, so all adapters below use the same store. The AE lookup's string is assigned
        ' as it is, so that Save keeps it (Mono saves a setting never assigned as empty).
        My.Settings("AEConnectionString") = My.Settings("AEConnectionString")
        ' Saving here comes before the adapters below copy TPDataConnectionString, so they all
        ' point at the store that tpDataPath.Database names.
        My.Settings.Save()

        Me.taTrans.Connection.ConnectionString = My.Settings("TPDataConnectionString")
        Me.taProfile.Connection.ConnectionString = My.Settings("TPDataConnectionString")
        Me.taShift.Connection.ConnectionString = My.Settings("TPDataConnectionString")
        Me.taProTrans.Connection.ConnectionString = My.Settings("TPDataConnectionString")
        Me.taCompany.Connection.ConnectionString = My.Settings("TPDataConnectionString")

        ' The whole transactions table is loaded so new rows can be added to it; each Update below
        ' then sends only the rows still pending.
        Me.taTrans.Fill(TPDataSet.tblTransactions)
        dtTrans = TPDataSet.tblTransactions
        ' These module-level counters are reset once per run, not per file, so the summary covers
        ' every file processed in this click.
        tpDRecCount = 0 : tpNewRecCount = 0 : tpTotalTransCount = 0 : tpOrphanTransCount = 0

        tpData = ""
        tpMsg = ""

        ' Only checked items are read; an unchecked file is neither imported nor archived.
        For J = 0 To ChkLstFiles.CheckedItems.Count - 1
            tpFileName = ChkLstFiles.CheckedItems.Item(J)
            tpMsg = ReadFile(tpFileName)
            tpMsg2 = ""
            ' Splitting on CRLF turns text ending in a line break into an extra trailing piece;
            ' for example "A" CRLF "B" CRLF gives three pieces with upper bound 2.
            TranRecs = Split(tpMsg, vbCrLf)
            Dim DiaFileStats As New DiaFileStats
            ' Declining here skips parsing, but the file is still archived in the Else branch at
            ' the end.
            DiaFileStats.ShowDialog()
            If DiaFileStats.DialogResult = Windows.Forms.DialogResult.OK Then
                tpX1 = TranRecs.GetUpperBound(0)
                pnlProgress.Visible = True
                lblProgTitle.Text = tpFileName
                ' The loop below stops one short of the upper bound and advances the bar once per
                ' pass, so in the three-piece example it visits pieces 0 and 1 and ends with the
                ' bar full at 2.
                pbarDataImport.Maximum = TranRecs.GetUpperBound(0)
                pbarDataImport.Value = 0
                Application.DoEvents()
                ' M counts this file's lines kept for manual entry; colon lines are added to the
                ' orphan text without raising M.
                M = 0
                For X = 0 To TranRecs.GetUpperBound(0) - 1
                    pbarDataImport.Value += 1
                    tpName = TranRecs(X)
                    tpName = Trim_CRLF(tpName)
                    ' Lines with a colon are not treated as punches and go straight to the orphan
                    ' text; only colon-free lines count toward the total.
                    If InStr(tpName, ":") = 0 Then
                        tpTotalTransCount = tpTotalTransCount + 1

                        Try

                            ' A line shorter than ten characters or with non-digits in the stamp
                            ' throws here and reaches the prompt below; for example "85..." gives
                            ' YY 5, so the year becomes 2005.
                            YY = CType(tpName.Substring(0, 2), Integer)
                            If YY > 80 Then YY -= 80
                            MM = CType(tpName.Substring(2, 2), Integer)
                            DD = CType(tpName.Substring(4, 2), Integer)
                            hh = CType(tpName.Substring(6, 2), Integer)
                            mi = CType(tpName.Substring(8, 2), Integer)

                        Catch

                            tpX = MsgBox("Invalid Date entry in file " & tpFileName & vbCrLf & vbCrLf & _
                            "Do you want to continue importing records from this file?", _
                            MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation)

                            ' Yes moves to the next record. No stops reading this file, and the run
                            ' goes on with the next file.
                            If tpX = MsgBoxResult.Yes Then Continue For

                            Exit For

                        End Try

                        ' Ten stamp characters plus the twelve-character id need at least 22; a
                        ' line that parsed but is shorter is counted in the total and kept for
                        ' manual entry.
                        If tpName.Length < 22 Then
                            M = M + 1
                            tpMsg2 = tpMsg2 & TranRecs(X) & vbCrLf
                            Continue For
                        End If
                        ' Characters past position 22 are ignored.
                        iB = tpName.Substring(10, 12)

                        ' When AE_F is False, the record is written to the local database; the
                        ' Else branch builds a CSV line for AE instead.
                        If AE_F = False Then

                            ' Only the first matching profile row is used below.
                            Me.taProfile.FillByiButton(TPDataSet.tblProfile, iB)
                            dt = Me.TPDataSet.tblProfile

                            If dt.Rows.Count = 0 Then
                                'iButton not in system... so ignore this record for now...
                                tpOrphanTransCount = tpOrphanTransCount + 1
                                ' An orphan is always counted; with DiscardOrphans off it also
                                ' goes to the orphan text and raises M.
                                If tpSettings.DiscardOrphans = True Then
                                    Continue For
                                Else
                                    'Write this rec to a special directory for manual entry.
                                    M = M + 1
                                    tpMsg2 = tpMsg2 & TranRecs(X) & vbCrLf
                                End If

                            Else
                                Dim X1 As Object
                                ' X1 is late-bound, so the four pointer columns below are read by
                                ' name from the first profile row and copied onto the new
                                ' transaction.
                                X1 = dt.Rows(0)

                                Dim tRec1 As DataRow
                                ' NewRow returns a detached row, so leaving it via Continue For or
                                ' Exit For in the date handler does not change dtTrans.
                                tRec1 = dtTrans.NewRow

                                With tRec1
                                    .Item("idxTransaction") = TPGENPRIMARYKEY()
                                    ' The profile key is kept as a Double because it is compared
                                    ' against tpProList and passed to the duplicate query.
                                    tpProfile = CType(dt.Rows(0).Item("idxProfile"), Double)
                                    .Item("ptrProfile") = tpProfile

                                    ' The first year digit doubles as the in/out flag: 8 or 9
                                    ' gives ClockOut (0), 0 to 7 gives ClockIn (1). This is why the
                                    ' year parse strips 80.
                                    tpValue = DetermineStatus(tpName)
                                    .Item("Status") = tpValue

                                    Try
                                        ' Builds "20YY/MM/DD hh:mi"; for example the stamp
                                        ' 1305150830 gives "2013/05/15 08:30". An impossible value
                                        ' such as month 13 makes the conversion throw into the
                                        ' prompt below.
                                        tpX = CType("20" & Format(YY, "00") & "/" & Format(MM, "00") & "/" & Format(DD, "00") & " " & hh.ToString().PadLeft(2, "0") & ":" & mi.ToString().PadLeft(2, "0"), Date)
                                        If IsDate(tpX) Then
                                            tpDateTime = CType(tpAdjustforDayLightSavings(tpX, 1), Date)
                                            tpX = tpDateTime
                                        End If
                                        .Item("TransDate") = tpX
                                    Catch

                                        tpX = MsgBox("Invalid Date entry in file " & tpFileName & vbCrLf & vbCrLf & _
                                          "Do you want to continue importing records from this file?", _
                                          MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation)

                                        If tpX = MsgBoxResult.Yes Then Continue For

                                        Exit For

                                    End Try

                                    ' CalcAsTransDate starts as the adjusted punch time; snapping
                                    ' and rounding replace it only when the shift lookup below
                                    ' finds a row.
                                    .Item("CalcAsTransDate") = .Item("TransDate")

                                    .Item("OnTimeStatus") = 0

                                    .Item("Snapped") = False
                                    ' The same 27 is passed to the duplicate query, so duplicates
                                    ' are matched within this transaction type.
                                    .Item("TransType") = 27

                                    .Item("AutoLunchValue") = TP_TotalValues.Dash

                                    tDept = X1.Item("ptrDepartment")
                                    .Item("ptrDepartment") = tDept

                                    tShift = X1.Item("ptrShift")
                                    .Item("ptrShift") = tShift

                                    tLoc = X1.Item("ptrLocation")
                                    .Item("ptrLocation") = tLoc

                                    tComp = X1.Item("ptrCompany")
                                    .Item("ptrCompany") = tComp

                                    .Item("TransTotal") = TP_TotalValues.Dash
                                    .Item("DailyTotal") = TP_TotalValues.Dash
                                    .Item("WeekTotal") = TP_TotalValues.Dash
                                    .Item("RunningTotal") = TP_TotalValues.Dash

                                    .Item("Deleted") = False
                                    .Item("Modified") = False  'Should be previously recorded trans or manually entered... not record not modified...
                                    .Item("Inserted") = False
                                    ' The station name is also part of the duplicate key, so an
                                    ' identical punch imported at another station is not treated
                                    ' as a duplicate.
                                    .Item("StationName") = tp2830New.Name
                                    .Item("DollarAmount") = 0
                                    .Item("TimeAmount") = 0
                                    .Item("ModifiedDate") = Date.Now
                                    .Item("OT1Total") = 0
                                    .Item("OT2Total") = 0
                                    .Item("OT3Total") = 0
                                    .Item("RegularTime") = 0
                                    .Item("RegularTotal") = 0
                                    .Item("OT1") = 0
                                    .Item("OT2") = 0
                                    .Item("OT3") = 0

                                    'Check for duplicate trans for this profile, date, time, shift, and iButton name...
                                    'If one exists, skip it!
                                    Try

                                        ' The duplicate check uses the adjusted punch time in tpX,
                                        ' not the snapped or rounded CalcAsTransDate.
                                        Me.taProTrans.FillByDuplicate(DsProfile.tblTransactions, tpProfile, tpValue, tpX, 27, tDept, tShift, tLoc, tComp, tp2830New.Name)

                                        Dim dt1 As System.Data.DataTable = DsProfile.tblTransactions
                                        If dt1.Rows.Count = 0 Then  'This transaction is not a duplicate...add it...

                                            'Determine if this profile has already been processed...
                                            'if not, then add it to the calc ArrayList...
                                            Dim tProProcessed_F As Boolean = False
                                            ' Linear scan so each profile is listed once; it is
                                            ' listed before the save, so it is recalculated at the
                                            ' end even if the Update below fails.
                                            If tpProList.Count > 0 Then
                                                For L = 0 To tpProList.Count - 1
                                                    If tpProList.Item(L) = tpProfile Then
                                                        tProProcessed_F = True
                                                        Exit For
                                                    End If
                                                Next
                                            End If

                                            If tProProcessed_F = False Then
                                                tpProList.Add(tpProfile)
                                            End If


                                            Dim dt2 As System.Data.DataTable

                                            'Determine OnTimeStatus...
                                            Me.taShift.FillByIdx(TPDataSet.tblShift, tShift)
                                            dt2 = TPDataSet.tblShift

                                            If dt2.Rows.Count > 0 Then
                                                Dim X2 As Object
                                                X2 = dt2.Rows(0)

                                                .Item("Snapped") = False
                                                ' Snapping depends on the profile's setting;
                                                ' rounding below always runs, on whichever time
                                                ' snapping left.
                                                If taProfile.GetSnapToEnable(tpProfile) = True Then
                                                    .Item("CalcAsTransDate") = tpResolveSnapTo2(tpValue, .Item("TransDate"), .Item("Snapped"), X2)
                                                End If

                                                ' Rounding type and minutes come from the profile's
                                                ' company, and they are applied after snapping, so a
                                                ' snapped time can still be rounded.
                                                tpRoundType = CType(taCompany.GetRoundType(tComp), Integer)
                                                tpMins = CType(taCompany.GetRoundingMinutes(tComp), Integer)
                                                .Item("CalcAsTransDate") = TPRound(.Item("CalcAsTransDate"), tpValue, tpRoundType, tpMins)
                                                ' On-time status is judged from the raw TransDate,
                                                ' not the snapped or rounded time.
                                                tpOntime_Values = tpResolveOnTime2(tpValue, .Item("TransDate"), X2)
                                                .Item("OnTimeStatus") = tpOntime_Values.OnTime_Value
                                                .Item("OnTimeAmount") = tpOntime_Values.OnTime_Amount
                                            End If

                                            dtTrans.Rows.Add(tRec1)
                                            ' Updating after every row writes each record as it
                                            ' goes, so records saved before a later failure stay
                                            ' saved.
                                            Me.taTrans.Update(dtTrans)

                                            tpNewRecCount = tpNewRecCount + 1

                                        Else    'This is a duplicate trans...don't add...
                                            tpDRecCount = tpDRecCount + 1

                                        End If
                                    Catch ex As Exception
                                        'Skip this transaction and drop its unsaved row so later saves still work...
                                        dtTrans.RejectChanges()
                                        ' No Yes/No prompt here; the loop goes on with the next
                                        ' record of the same file.
                                        MsgBox("Unable to save a record from file " & tpFileName & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Exclamation)
                                    End Try

                                End With

                            End If


                        Else

                            ' Any failure in this branch, such as an impossible date or a lookup
                            ' error, drops the record after a prompt, with no orphan count.
                            Try

                                ' The AE path repeats the stamp parse and date build, so an
                                ' impossible date throws into this branch's own prompt.
                                YY = CType(tpName.Substring(0, 2), Integer)
                                If YY > 80 Then YY -= 80
                                MM = CType(tpName.Substring(2, 2), Integer)
                                DD = CType(tpName.Substring(4, 2), Integer)
                                hh = CType(tpName.Substring(6, 2), Integer)
                                mi = CType(tpName.Substring(8, 2), Integer)

                                tpX = CType("20" & Format(YY, "00") & "/" & Format(MM, "00") & "/" & Format(DD, "00") & " " & hh.ToString().PadLeft(2, "0") & ":" & mi.ToString().PadLeft(2, "0"), Date)

                                If IsDate(tpX) Then
                                    tpDateTime = CType(tpAdjustforDayLightSavings(tpX, 1), Date)
                                    tpX = tpDateTime
                                End If

                                ' The 22-character minimum was already checked above, so this
                                ' substring cannot run short.
                                iB = tpName.Substring(10, 12)

                                'Lookup AE employee information
                                Me.dtAE = Me.taAE.GetDataByiButton(iB)

                                ' A punch with no AE lookup row is counted as an orphan, but it
                                ' does not raise M and is not written to the orphan file.
                                If dtAE.Rows.Count > 0 Then
                                    ' tpName is reused to hold the station name; the punch text is
                                    ' no longer needed, since orphan output reads TranRecs(X).
                                    tpName = tp2830New.Name.Trim()
                                    tpTaskId = dtAE.Rows(0).Item("TaskID")
                                    tpAEId = CType(dtAE.Rows(0).Item("AEId"), Integer)

                                    ' The Transfer flag picks between the two CSV layouts below.
                                    If CType(dtAE.Rows(0).Item("Transfer"), Boolean) = True Then
                                        tpStep1 = "1"
                                    Else
                                        tpStep1 = "0"
                                    End If

                                    If tpStep1 = "1" Then
                                        ' Transfer layout; for example AEId 42 at 2013-05-15 08:30
                                        ' gives 42,0,"05/15/13","08:30",101,0, then the station
                                        ' and task id. The in/out status is not written in either
                                        ' layout.
                                        tpData = tpData & tpAEId & ",0,""" & String.Format("{0:MM/dd/yy}", CType(tpX, Date)) & """,""" & String.Format("{0:HH:mm}", CType(tpX, Date)) & """,101,0," & tpName & "," & tpTaskId & vbCrLf
                                    Else
                                        ' Plain layout, for example 42,0,"05/15/13","08:30",1.
                                        tpData = tpData & tpAEId & ",0,""" & String.Format("{0:MM/dd/yy}", CType(tpX, Date)) & """,""" & String.Format("{0:HH:mm}", CType(tpX, Date)) & """,1" & vbCrLf
                                    End If

                                    ' AE lines are counted as new records here, but they are
                                    ' written only after every file is processed.
                                    tpNewRecCount = tpNewRecCount + 1
                                Else
                                    tpOrphanTransCount = tpOrphanTransCount + 1
                                End If

                            Catch

                                ' Yes skips to the next record; No leaves this file's loop, and
                                ' the run goes on with the next file.
                                tpX = MsgBox("Unable to export a record from file " & tpFileName & vbCrLf & vbCrLf & _
                                  "Do you want to continue importing records from this file?", _
                                  MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation)

                                If tpX = MsgBoxResult.Yes Then Continue For

                                Exit For

                            End Try

                        End If

                    Else
                        'Write this rec to a special directory for manual entry.
                        tpMsg2 = tpMsg2 & TranRecs(X) & vbCrLf

                    End If

                Next X

                ' M counts this file's records kept for manual entry; only a file with one
                ' gets an orphan file, which also holds its colon lines.
                If tpSettings.DiscardOrphans = False And M > 0 Then

                    'Save off orphan transaction to a special directory outside application...
                    tpFolderLoc = tpDataPath.Root & "Extreme\Orphan Transactions\"
                    ' The orphan file takes the source file's name, so orphans from two files with
                    ' the same name share one path.
                    tpFileLoc = tpDataPath.Root & "Extreme\Orphan Transactions\" & System.IO.Path.GetFileName(tpFileName)


                    ' The folder is created on first use under tpDataPath.Root.
                    If System.IO.Directory.Exists(tpFolderLoc) = False Then
                        System.IO.Directory.CreateDirectory(tpFolderLoc)
                    End If

                    ' The collected orphan text is split back into lines for tpWriteFile.
                    tpRecs = Split(tpMsg2, vbCrLf)
                    tpWriteFile(tpFileLoc, tpRecs)

                End If

                ' Files are archived whether they were imported or declined in the stats dialog. In AE
                ' mode an imported file stays where it is while the file-store folder is missing, since
                ' its rows cannot be written there.
                If AE_F = False Or System.IO.Directory.Exists(tpSettings.FileStorePath) = True Then ArchiveDataFile(tpFileName)

            Else

                ' A file declined in the stats dialog is archived without any of its records being
                ' read.
                ArchiveDataFile(tpFileName)

            End If

        Next

        'Add {Nofity AE} code to feed the user selected AE interface method.
        If AE_F = True Then
            'Add records to 'ExtremeData.csv' file for import into AE...
            '**************************************************************
            If System.IO.Directory.Exists(tpSettings.FileStorePath) = True Then
                ' The header line is written only when the file is created; later runs append rows
                ' beneath it, and a run with no AE rows still creates the file with just its
                ' header.
                If System.IO.File.Exists(tpSettings.FileStorePath & "\ExtremeData.csv") = True Then
                    'Just add to end of file...
                    System.IO.File.AppendAllText(tpSettings.FileStorePath & "\ExtremeData.csv", tpData)
                Else
                    tpData = "Extreme Import to AE" & vbCrLf & tpData
                    'Create new file and add records...
                    System.IO.File.WriteAllText(tpSettings.FileStorePath & "\ExtremeData.csv", tpData)
                End If
            Else
                ' Reached only in AE mode when the file-store folder is missing.
                MsgBox("The Directory: " & vbCrLf & vbCrLf & _
                       "      " & tpSettings.FileStorePath & vbCrLf & vbCrLf & _
                       "does not exist!" & vbCrLf & vbCrLf & _
                       "Check location setup under 'File --> Settings", MsgBoxStyle.Exclamation)
                ' Leaving here discards tpData and recalculates no profile; the imported files were
                ' left in place above, so they can be imported again once the folder is set.
                Exit Sub
            End If

        End If


        ' Recalculation runs once per listed profile, after all files are done, so several new
        ' punches for one profile trigger one recalculation.
        If tpProList.Count > 0 Then

            'Go out and validate profiles...
            For X = 0 To tpProList.Count - 1
                ' Items come back from the ArrayList as Object and are passed on as they stand.
                tpCalcProfile(tpProList.Item(X))
            Next

        End If

        ' The progress panel is hidden only on this path; the AE folder exit above returns without
        ' reaching it.
        pnlProgress.Visible = False

        'Send user a dianstic on the file processing....

        Dim DiaImportSuccessful As New DiaImportSuccessful

        ' The summary dialog is modal, so the flag and close below wait until it is dismissed.
        DiaImportSuccessful.ShowDialog()

        ' Refresh_F is set only on this path; the AE folder exit above leaves it unchanged.
        Refresh_F = True
        DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Load points only taProTrans at the current database; the other adapters get their connection
    ''' strings when the import runs.
    ''' </summary>
    Private Sub DiaImportPrompt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim X As Object

        'Load transactions table...
        My.Settings("TPDataConnectionString") = TPChangeDatabaseDataSource(My.Settings("TPDataConnectionString"), tpDataPath.Database)
        Me.taProTrans.Connection.ConnectionString = My.Settings("TPDataConnectionString")

        ' The same DsProfile table is later refilled by each duplicate query.
        Me.taProTrans.Fill(Me.DsProfile.tblTransactions)

        'Fill checkbox list with files from USB drive...
        For X = 0 To Records.GetUpperBound(0)
            ' Blank or whitespace-only entries are skipped; every listed file starts checked.
            If Not Trim(Records(X)) = "" Then
                ChkLstFiles.Items.Add(Records(X), True)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Reads the status from the first character's code minus 48; for example "9..." gives 9,
    ''' ClockOut, and "1..." gives 1, ClockIn. Any character whose code is more than 55 also gives
    ''' ClockOut, and an empty string throws.
    ''' </summary>
    Function DetermineStatus(ByVal S As String) As Integer

        Dim tp As String
        Dim Num As Integer

        tp = S.Substring(0, 1)
        Num = Asc(tp) - 48

        If Num > 7 Then
            Return TPStatus.ClockOut 'Checked out...
        Else
            Return TPStatus.ClockIn 'Checked in...
        End If

    End Function

    ''' <summary>
    ''' Checks every item; any exception during the loop is caught and ignored.
    ''' </summary>
    Private Sub BtnSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSelectAll.Click
        Dim X, Y
        Try
            For X = 0 To Me.ChkLstFiles.Items.Count - 1
                Me.ChkLstFiles.SetItemChecked(X, True)
            Next
        Catch
            Y = Y

        End Try

    End Sub

    ''' <summary>
    ''' Unchecks every item; any exception during the loop is caught and ignored.
    ''' </summary>
    Private Sub BtnDeselectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDeselectAll.Click
        Dim X, Y
        Try
            For X = 0 To Me.ChkLstFiles.Items.Count - 1
                Me.ChkLstFiles.SetItemChecked(X, False)
            Next
        Catch
            Y = Y
        End Try
    End Sub

    ''' <summary>
    ''' Adapter for the AE lookup table, used only in AE mode; dtAE holds the latest lookup by
    ''' iButton.
    ''' </summary>
    Dim taAE As New dsAETableAdapters.tblLookUpTableAdapter
    Dim dtAE As Data.DataTable

    ''' <summary>
    ''' Closes the dialog once the USB drive path is gone, unless tpManual_F is set.
    ''' </summary>
    Private Sub TimerWatch_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerWatch.Tick

        'Make sure the USBDrive still connected...
        If Not System.IO.Directory.Exists(USBDriveLetter) And tpManual_F = False Then
            Me.Close()
        End If

    End Sub
   
End Class
