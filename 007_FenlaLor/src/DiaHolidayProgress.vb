''' <summary>
''' Inserts holiday and birthday time transactions for profiles when the dialog loads, then closes
''' itself. Load enables a timer, and its Elapsed handler runs tpInsertHolidays. That method reads
''' the last insertion stamp from the system table and walks each profile's twenty holiday date
''' columns and its birthday. Each date that falls after that stamp and no later than today goes to
''' tpInsertHolidayForAll, which writes one transaction unless one already exists, taking hours from
''' GetScheduledHours when the profile schedules them. Profiles that gained a transaction are
''' recalculated, the stamp is saved unless a birthday insert failed, and DialogResult reports
''' whether anything changed.
''' </summary>
Public Class DiaHolidayProgress

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub DiaHolidayProgress_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        tmrStart.Enabled = True
    End Sub

    Private Sub tmrStart_Elapsed(ByVal sender As System.Object, ByVal e As System.Timers.ElapsedEventArgs) Handles tmrStart.Elapsed
        ' The timer is disabled before any work so the insertion runs once per dialog; left
        ' enabled, a timer that resets itself would fire Elapsed again and repeat the whole pass.
        tmrStart.Enabled = False
        tpInsertHolidays()
    End Sub

    ''' <summary>
    ''' One dataset is shared by all three methods; each Fill reloads its table, so tblTransactions
    ''' and tblPerson hold only the rows for the profile being processed.
    ''' </summary>
    Dim dsTransCalc As New dsTransCalc()

    Dim dtProfile As DataTable

    Dim taProfile As New dsTransCalcTableAdapters.tblProfile1TableAdapter
    Dim taTrans As New dsTransCalcTableAdapters.tblTransactionsTableAdapter
    Dim taSys As New dsTransCalcTableAdapters.tblSystemTableAdapter
    Dim taPerson As New dsTransCalcTableAdapters.tblPersonTableAdapter
    Dim dtPerson As DataTable

    ''' <summary>
    ''' Returns True when at least one profile received a new transaction and was recalculated; it
    ''' also sets DialogResult and closes the form itself.
    ''' </summary>
    Public Function tpInsertHolidays() As Boolean

        Dim StrHol, StrHolHours As String
        Dim hdate As Date
        Dim TestBool As Boolean
        Dim HolName As String
        Dim lastHolidayAdded As Date
        Dim dtSys As DataTable

        Dim tmUpdate As Boolean = False
        Dim holidayFailed As Boolean = False

        '---[Get last holiday inserted date]---
        taSys.Fill(dsTransCalc.tblSystem)
        dtSys = dsTransCalc.tblSystem
        'Set last added to more than month past currend date to allow for setting the past
        lastHolidayAdded = DateAdd(DateInterval.Day, -32, Now.Date)
        If dtSys.Rows.Count > 0 AndAlso IsDate(dtSys.Rows(0).Item("LastHolidayInsertion")) Then
            lastHolidayAdded = CType(dtSys.Rows(0).Item("LastHolidayInsertion"), Date)
            ' The stamp is saved with a time of day, so it is cut to its date here.
            lastHolidayAdded = lastHolidayAdded.Date
        End If

        'Fill all table adapters
        taProfile.Fill(dsTransCalc.tblProfile1)

        dtProfile = dsTransCalc.tblProfile1

        ' The bar advances once per profile, so it reaches its maximum after the last row.
        pbarHol.Maximum = dtProfile.Rows.Count
        pbarHol.Value = 0

        For Idx As Integer = 0 To dtProfile.Rows.Count - 1
            pbarHol.Value += 1
            HolName = dtProfile.Rows(Idx).Item("NameDisplay")

            TestBool = False

            Dim dtNow As Date = Now.Date

            'Do the standard holidays (Standard 1-20)
            For HolCount As Integer = 1 To 20
                StrHol = "Date" & HolCount

                StrHolHours = "Date" & HolCount & "Hours"
                'Test to see if the holiday date is valid
                If IsDate(dtProfile.Rows(Idx).Item(StrHol)) Then
                    hdate = CDate(dtProfile.Rows(Idx).Item(StrHol))

                    ' The window excludes the stamp's own day and includes today: with a stamp 3
                    ' days old, a date 3 days back gives 0 and is skipped, yesterday gives 2 and
                    ' is inserted, and tomorrow fails the second test until a later run.
                    If DateDiff(DateInterval.Day, lastHolidayAdded, hdate) > 0 And DateDiff(DateInterval.Day, dtNow, hdate) <= 0 Then
                        lblStatus.Text = "Inserting Holidays..."
                        Application.DoEvents()
                        'insert holiday
                        If tpInsertHolidayForAll(hdate, dtProfile.Rows(Idx).Item(StrHolHours), dtProfile.Rows(Idx)) Then
                            TestBool = True
                        End If


                    End If

                End If

            Next

            'Do the Birthday

            If dtProfile.Rows(Idx).Item("Birthday") Then
                ' Birthday is a flag on the profile; the birth date itself is read from the linked
                ' person row.
                Dim tmpPersonIdx As Double = dtProfile.Rows(Idx).Item("ptrPerson")

                taPerson.FillByIdx(dsTransCalc.tblPerson, tmpPersonIdx)

                dtPerson = dsTransCalc.tblPerson

                'Test to see if the holiday date is valid
                If IsDate(dtPerson.Rows(0).Item("DateBirth")) Then
                    hdate = CDate(dtPerson.Rows(0).Item("DateBirth"))
                    ' Only month and day are kept, moved into the current year. For a birth date
                    ' of February 29, DateSerial rolls over to March 1 in a non-leap year.
                    hdate = DateSerial(dtNow.Year, hdate.Month, hdate.Day)

                    If DateDiff(DateInterval.Day, lastHolidayAdded, hdate) > 0 And DateDiff(DateInterval.Day, dtNow, hdate) <= 0 Then

                        Try
                            'insert birthday
                            If tpInsertHolidayForAll(hdate, dtProfile.Rows(Idx).Item("BirthdayHours"), dtProfile.Rows(Idx)) Then
                                TestBool = True
                            End If
                        Catch ex As Exception
                            ' Setting this flag keeps the stamp from advancing, so the next run
                            ' reconsiders the same window and retries the birthday.
                            holidayFailed = True
                            MsgBox("The birthday holiday could not be inserted for " & HolName & ": " & ex.Message)
                        End Try


                    End If

                End If

            End If


            'Calc Profile
            If TestBool Then
                ' Only profiles that gained a transaction in this pass are recalculated.
                tpMod.tpCalcProfile(dtProfile.Rows(Idx).Item("idxProfile"))
                tmUpdate = True
            End If

        Next

        If dtSys.Rows.Count > 0 AndAlso Not holidayFailed Then
            ' Now() stores the time as well, which is why the stamp is cut to its date when read
            ' back.
            dtSys.Rows(0).Item("LastHolidayInsertion") = Now()
            taSys.Update(dtSys)
        End If

        If tmUpdate Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Else
            ' None tells the caller that nothing was inserted, as opposed to OK.
            Me.DialogResult = Windows.Forms.DialogResult.None
        End If

        Me.Close()

        Return tmUpdate

    End Function


    ''' <summary>
    ''' Returns True only when a new row is written. It writes nothing when the profile is not both
    ''' HolQualify and Active, or when CheckForHoliday returns a date for this day and profile.
    ''' </summary>
    Public Function tpInsertHolidayForAll(ByVal HolDate As Date, ByVal HolHours As Integer, ByVal rowProfile As DataRow) As Boolean

        Dim dtTrans As DataTable
        Dim drNew As DataRow

        Dim idxProfile As Double = rowProfile.Item("idxProfile")

        Dim tmUpdate As Boolean = False

        If rowProfile.Item("HolQualify") And rowProfile.Item("Active") Then
            'check for the holiday

            If Not IsDate(taTrans.CheckForHoliday(HolDate, idxProfile)) Then

                If rowProfile.Item("ScheduleHours") Then
                    ' When the profile schedules hours, the passed-in hours value is replaced by
                    ' the scheduled value for that weekday.
                    HolHours = GetScheduledHours(rowProfile, HolDate)
                End If

                ' The profile's transactions are loaded so the table has its schema for NewRow;
                ' the loaded rows are unchanged, so Update sends only the added row.
                taTrans.FillByProIdx(dsTransCalc.tblTransactions, idxProfile)
                dtTrans = dsTransCalc.tblTransactions
                drNew = dtTrans.NewRow

                With drNew
                    .Item("idxTransaction") = TPGENPRIMARYKEY()
                    .Item("ptrProfile") = idxProfile
                    .Item("Status") = TPStatus.PlusTime
                    .Item("TransDate") = HolDate
                    .Item("CalcAsTransDate") = HolDate
                    .Item("OnTimeStatus") = 0
                    .Item("Snapped") = False
                    .Item("TransType") = 12
                    .Item("AutolunchValue") = 0
                    .Item("ptrDepartment") = rowProfile.Item("ptrDepartment")
                    .Item("ptrShift") = rowProfile.Item("ptrShift")
                    .Item("ptrLocation") = rowProfile.Item("ptrLocation")
                    .Item("ptrCompany") = rowProfile.Item("ptrCompany")
                    ' TransTotal and TimeAmount get the same value; with ScheduleHours set, it is
                    ' the minute count from GetScheduledHours.
                    .Item("TransTotal") = HolHours
                    .Item("DailyTotal") = 0
                    .Item("WeekTotal") = 0
                    .Item("RunningTotal") = 0
                    .Item("Deleted") = False
                    .Item("Modified") = False
                    .Item("Inserted") = True
                    .Item("ptrAccessUser") = 1
                    .Item("Note") = ""
                    .Item("StationName") = "System"
                    .Item("NotCurrent") = False
                    .Item("TimeAmount") = HolHours
                End With


                dtTrans.Rows.Add(drNew)
                taTrans.Update(dtTrans)
                tmUpdate = True
            End If
        End If


        Return tmUpdate
    End Function

    ''' <summary>
    ''' Returns minutes, not hours. Example: begin 08:00 and end 16:30 give 510, and AutoLunchTime
    ''' 30 brings that to 480. AutoLunch takes precedence over EnableLunches. When the weekday is
    ''' not enabled, nothing is assigned and the result is 0.
    ''' </summary>
    Public Function GetScheduledHours(ByVal rowProfile As DataRow, ByVal HolDate As Date) As Integer

        Dim ds As String
        ' The abbreviated day name comes from the current culture, and it must match the suffixes
        ' of the Enable, Begin, End and Lunch columns.
        ds = Format(HolDate, "ddd")

        Dim dayx As String = "Enable" & ds

        If rowProfile.Item(dayx) Then

            GetScheduledHours = DateDiff(DateInterval.Minute, CDate(rowProfile.Item("Begin" & ds)), CDate(rowProfile.Item("End" & ds)))
            If rowProfile.Item("AutoLunch") Then
                GetScheduledHours = GetScheduledHours - rowProfile.Item("AutoLunchTime")
            ElseIf rowProfile.Item("EnableLunches") Then
                GetScheduledHours = GetScheduledHours - DateDiff(DateInterval.Minute, CDate(rowProfile.Item("LunchBegin" & ds)), CDate(rowProfile.Item("LunchEnd" & ds)))
            End If
        End If

    End Function


End Class
