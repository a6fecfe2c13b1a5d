' Recalculates a time-card profile's punch totals and overtime. tpCalcProfile loads the profile,
' its overtime rule row and its transactions into module-level tables, then runs the other
' procedures in a fixed order: it pairs punches, folds short breaks, builds transaction, daily,
' weekly and running totals, splits regular time into three overtime tiers and writes the
' transaction rows and a per-profile totals row back through table adapters. The calculation
' procedures read dtTrans, rowProfile and rowOT directly, so they only work after tpCalcProfile
' has filled those fields for the same profile. Each pass walks the rows in table order and treats
' neighbouring rows as consecutive punches, with day and week boundaries taken from the profile's
' DayBoundary, WeekDefinition and timePeriod. TPResolveSnapTo2 and TPResolveOnTime2 stand apart:
' each takes a shift row and a punch time and checks it against that day's schedule or the
' previous day's.
Imports System.IO

Public Module tpMod
    ''' <summary>
    ''' Transactions of the profile being recalculated. This is the same DataTable object as
    ''' dsTransCalc.tblTransactions, so adapter refills and rows added by tpInsertExcessBreakTime
    ''' are seen through this field without reassigning it.
    ''' </summary>
    Private dtTrans As DataTable
    Private dtProfile As DataTable
    ''' <summary>
    ''' First row returned for the profile index. Every calculation reads its flags, DayBoundary,
    ''' WeekDefinition, timePeriod and holiday dates from here.
    ''' </summary>
    Private rowProfile As DataRow
    Private dtOT As DataTable
    ''' <summary>
    ''' First overtime rule row, loaded through the profile's ptrOvertime. It holds the Enable and
    ''' Hours value of each tier and the Include flags read by tpOTQualify.
    ''' </summary>
    Private rowOT As DataRow
    ''' <summary>
    ''' Set by TPCalcTransOutTotals when it appends an Excess Break Time row, which tells
    ''' tpCalcProfile to save and reload the table before any totals are computed.
    ''' </summary>
    Private Excess_F As Boolean

    ''' <summary>
    ''' Typed data sets shared by every call. Their tables are reused from one profile to the next
    ''' and refilled by each calculation.
    ''' </summary>
    Private dsTransCalc As New dsTransCalc
    Private dsTotals As New dsTransTotals

    ''' <summary>
    ''' Returns False only when no profile row exists for ProIdx; otherwise it returns True, whether
    ''' or not any transactions were found. The overtime table is read at row 0, so the profile's
    ''' ptrOvertime must match an existing overtime rule row.
    ''' </summary>
    Public Function tpCalcProfile(ByVal ProIdx As Double) As Boolean
        'This procedure is called by data processing
        'Transactions are checked for badness, which
        'is marked by setting that row's "Ignore" field to True

        '--recalc TransTotals and Daily Totals

        Dim i As Double
        ' The profile adapter is kept until the end of the run, where SetException records the
        ' exception flag on this profile.
        Dim taP As New dsTransCalcTableAdapters.tblProfileTableAdapter
        taP.FillByIdx(dsTransCalc.tblProfile, ProIdx)
        dtProfile = dsTransCalc.tblProfile

        If dtProfile.Rows.Count > 0 Then
            rowProfile = dtProfile.Rows(0)
            ' ptrOvertime selects which overtime rule row applies to this profile.
            i = rowProfile.Item("ptrOvertime")

            Dim taTrans As New dsTransCalcTableAdapters.tblTransactionsTableAdapter
            taTrans.FillByProIdx(dsTransCalc.tblTransactions, ProIdx)
            dtTrans = dsTransCalc.tblTransactions

            Dim taOT As New dsTransCalcTableAdapters.tblOvertimeTableAdapter
            taOT.FillByIdx(dsTransCalc.tblOvertime, i)
            dtOT = dsTransCalc.tblOvertime
            rowOT = dtOT.Rows(0)

            If dtTrans.Rows.Count > 0 Then
                Dim blk As Boolean = False

                ' Delete all Excess Break Time rows
                ' Special Rule Rows
                For ctr = 0 To dtTrans.Rows.Count - 1
                    ' Excess Break Time rows are produced by earlier runs of this calculation, and
                    ' removing them first keeps a rerun from adding a second deduction for the
                    ' same break. Deleted rows stay in the collection until Update, so the index
                    ' loop still visits each row once.
                    If dtTrans.Rows(ctr).Item("TransType") = TPTransTypeValue.ExcessBreakTime Then
                        dtTrans.Rows(ctr).Delete()
                        blk = True
                    End If
                Next

                If blk = True Then
                    ' Saving and refilling drops the deleted rows from the table before
                    ' TPCalcTransOutTotals walks it.
                    taTrans.Update(dtTrans)
                    taTrans.FillByProIdx(dsTransCalc.tblTransactions, ProIdx)
                End If

                ' Reset on each run, so only a deduction added in this run triggers the save
                ' below.
                Excess_F = False

                ' Runs first because it decides which in/out pairs are breaks (Ignore) and may
                ' append deduction rows, and every later pass depends on those flags.
                TPCalcTransOutTotals()

                If Excess_F = True Then
                    ' The deduction rows were appended at the end of the table. Saving and
                    ' refilling puts them among the other rows in the order the fill query returns
                    ' them, so the day and week passes meet them in sequence.
                    taTrans.Update(dtTrans)
                    taTrans.FillByProIdx(dsTransCalc.tblTransactions, ProIdx)
                End If

                ' Passes to SetException, for this profile, whether TPCalcTransTotals found an
                ' unpaired punch.
                taP.SetException(TPCalcTransTotals(), ProIdx)

                ' Daily, weekly and running totals are built from TransTotal first. RegularTime is
                ' then seeded from DailyTotal, so the overtime rules start from whole-day figures.
                tpCalcDailyTotals()
                tpCalcWeeklyTotals()
                tpCalcRunningTotals()
                tpCalcRegTimeDailyTotals()

                'Start World Obj
                tpClearOTColumns()

                '----------------------
                'Daily OT
                If rowProfile.Item("OTQualify") Then
                    ' Only profiles with OTQualify split time into overtime tiers. For other
                    ' profiles the OT columns keep the zeros written by tpClearOTColumns.
                    tpCalcOvertime()
                End If
                'End World Obj
                TPInsertNonQualifyingRegTime()
                ' Just before this call, the plus and minus rows that qualify for pay but not for
                ' overtime received a TransTotal. Recomputing the days adds them to DailyTotal and
                ' to the day-end RegularTime only after the overtime split, so those minutes never
                ' push a day into overtime.
                tpReInsertIntoRegTotals() '-- re-insert Reg total since OT rates take presedence.

                ' Weekly and running totals are rebuilt so they include the minutes inserted just
                ' above.
                tpCalcWeeklyTotals()
                tpCalcRunningTotals()

                'Start OT Tots Obj
                tpCalcOvertimeTotals()
                'End OT Tots Obj

                'update all rows in table to database
                taTrans.Update(dtTrans)
            Else
                ' A profile with no transactions is stored as having no exception.
                taP.SetException(False, ProIdx)
            End If
        Else
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Builds a fresh totals row for the profile and rewrites each transaction's OT1Total to
    ''' OT3Total and RegularTotal as per-week sums. i, o and s collect OT1, OT2 and OT3 minutes, and
    ''' regTot collects regular minutes, since the last week-end row. The totals row collects the
    ''' same figures over the whole table plus leave minutes by type. Week ends come from the
    ''' WeekTotal written by tpCalcWeeklyTotals, so that pass must run first.
    ''' </summary>
    Public Sub tpCalcOvertimeTotals()
        Dim i As Integer = 0
        Dim o As Integer = 0
        Dim s As Integer = 0
        Dim regTot As Integer = 0
        Dim taTtl As New dsTransTotalsTableAdapters.tblTotalsTableAdapter
        Dim Idx As Double

        If dtTrans.Rows.Count > 0 Then
            Dim dt As DataTable
            Dim dr As DataRow
            Dim tRow As DataRow

            ' Only the first existing totals row is deleted. The replacement gets a new key from
            ' TPGenPrimaryKey.
            Idx = rowProfile.Item("idxProfile")
            taTtl.FillByProfileIdx(dsTotals.tblTotals, Idx)

            dt = dsTotals.tblTotals
            If dt.Rows.Count > 0 Then
                dt.Rows(0).Delete()
            End If

            dr = dt.NewRow
            dr("idxTotals") = TPGenPrimaryKey()
            dr("ptrProfile") = rowProfile.Item("idxProfile")
            dr("ClockedTotal") = 0
            dr("HolTotal") = 0
            dr("VacTotal") = 0
            dr("SickTotal") = 0
            dr("PTOTotal") = 0
            dr("JuryTotal") = 0
            dr("BereavementTotal") = 0
            dr("OT1") = 0
            dr("OT2") = 0
            dr("OT3") = 0
            dr("RegularTotal") = 0

            For ctr = 0 To dtTrans.Rows.Count - 1
                'Start World Obj
                If (dtTrans.Rows(ctr).Item("Status") = TPStatus.PlusTime OrElse dtTrans.Rows(ctr).Item("Status") = TPStatus.MinusTime) AndAlso dtTrans.Rows(ctr).Item("TimeAmount") <> TPTotalContants.Blank AndAlso dtTrans.Rows(ctr).Item("TimeAmount") <> TPTotalContants.Exception Then
                    ' Leave minutes come only from the TimeAmount of plus and minus rows, and each
                    ' type group lands in its own column; types not listed add nothing here.
                    ' Example: two Vacation rows of 480 minutes give VacTotal 960.
                    Select Case dtTrans.Rows(ctr).Item("TransType")
                        Case TPTransTypeValue.HolidayAuto, TPTransTypeValue.HolidayManual
                            dr("HolTotal") += dtTrans.Rows(ctr).Item("TimeAmount")
                        Case TPTransTypeValue.Vacation, TPTransTypeValue.VacationX
                            dr("VacTotal") += dtTrans.Rows(ctr).Item("TimeAmount")
                        Case TPTransTypeValue.Sick, TPTransTypeValue.SickX
                            dr("SickTotal") += dtTrans.Rows(ctr).Item("TimeAmount")
                        Case TPTransTypeValue.PTO
                            dr("PTOTotal") += dtTrans.Rows(ctr).Item("TimeAmount")
                        Case TPTransTypeValue.JuryDuty
                            dr("JuryTotal") += dtTrans.Rows(ctr).Item("TimeAmount")
                        Case TPTransTypeValue.Bereavement
                            dr("BereavementTotal") += dtTrans.Rows(ctr).Item("TimeAmount")
                    End Select
                End If
                'End World Obj

                If dtTrans.Rows(ctr).Item("OT1") <> TPTotalContants.Blank AndAlso dtTrans.Rows(ctr).Item("OT1") <> TPTotalContants.Exception Then
                    'Start World Obj
                    tRow = dr
                    ' tRow refers to the same row as dr, so this adds to the totals row, while i
                    ' carries the same minutes for the current week.
                    tRow("OT1") += dtTrans.Rows(ctr).Item("OT1")
                    'End World Obj
                    i += dtTrans.Rows(ctr).Item("OT1")
                End If

                If dtTrans.Rows(ctr).Item("OT2") <> TPTotalContants.Blank AndAlso dtTrans.Rows(ctr).Item("OT2") <> TPTotalContants.Exception Then
                    'Start World Obj
                    tRow = dr
                    tRow("OT2") += dtTrans.Rows(ctr).Item("OT2")
                    'End World Obj
                    o += dtTrans.Rows(ctr).Item("OT2")
                End If

                If dtTrans.Rows(ctr).Item("OT3") <> TPTotalContants.Blank AndAlso dtTrans.Rows(ctr).Item("OT3") <> TPTotalContants.Exception Then
                    'Start World Obj
                    tRow = dr
                    tRow("OT3") += dtTrans.Rows(ctr).Item("OT3")
                    'End World Obj
                    s += dtTrans.Rows(ctr).Item("OT3")
                End If

                If dtTrans.Rows(ctr).Item("RegularTime") <> TPTotalContants.Blank AndAlso dtTrans.Rows(ctr).Item("RegularTime") <> TPTotalContants.Exception Then
                    'Start World Obj
                    tRow = dr
                    ' RegularTime here holds what the overtime passes left after moving minutes
                    ' into OT1 to OT3, plus any non-overtime leave added by
                    ' tpReInsertIntoRegTotals.
                    tRow("RegularTotal") += dtTrans.Rows(ctr).Item("RegularTime")
                    'End World Obj
                    regTot += dtTrans.Rows(ctr).Item("RegularTime")
                End If

                ' OT1Total to OT3Total written by the holiday, Saturday and Sunday rules are
                ' taken into the sums before those columns are rewritten below.
                i += dtTrans.Rows(ctr).Item("OT1Total")
                o += dtTrans.Rows(ctr).Item("OT2Total")
                s += dtTrans.Rows(ctr).Item("OT3Total")
                dr("OT1") += dtTrans.Rows(ctr).Item("OT1Total")
                dr("OT2") += dtTrans.Rows(ctr).Item("OT2Total")
                dr("OT3") += dtTrans.Rows(ctr).Item("OT3Total")

                ' Rows with a positive or exception WeekTotal close a week: the sums gathered
                ' since the last such row are written there and restarted. Every other row gets
                ' zeros.
                If dtTrans.Rows(ctr).Item("WeekTotal") > 0 OrElse dtTrans.Rows(ctr).Item("WeekTotal") = -1000001 Then
                    ' Example: OT1 of 30 and 20 on two earlier rows of a week, plus 10 on the row
                    ' whose WeekTotal is positive, leave OT1Total 60 on that row and 0 on the two
                    ' earlier ones.
                    dtTrans.Rows(ctr).Item("OT1Total") = i
                    i = 0
                    dtTrans.Rows(ctr).Item("OT2Total") = o
                    o = 0
                    dtTrans.Rows(ctr).Item("OT3Total") = s
                    s = 0
                    dtTrans.Rows(ctr).Item("RegularTotal") = regTot
                    regTot = 0
                Else
                    dtTrans.Rows(ctr).Item("OT1Total") = 0
                    dtTrans.Rows(ctr).Item("OT2Total") = 0
                    dtTrans.Rows(ctr).Item("OT3Total") = 0
                    dtTrans.Rows(ctr).Item("RegularTotal") = 0
                End If
            Next

            ' The new totals row is added after the loop, so it holds the sums over every row.
            ' Update then removes the deleted row and inserts this one.
            dt.Rows.Add(dr)
            taTtl.Update(dt)
        End If
    End Sub

    ''' <summary>
    ''' Repeats the daily grouping of tpCalcDailyTotals, skipping rows marked Ignore, now that
    ''' non-overtime leave rows carry a TransTotal. Besides rewriting DailyTotal on each day's last
    ''' row, it adds regTot to that row's RegularTime. regTot is the minutes of plus and minus rows
    ''' that qualify for pay but not for overtime, and the overtime passes have already split
    ''' RegularTime by this point.
    ''' </summary>
    Public Sub tpReInsertIntoRegTotals()
        Dim calcDate As Date
        Dim rRow, fRow As DataRow
        Dim prevStatus As Integer = 0
        ' Only the time of day of DayBoundary is used; it is joined to each transaction's date to
        ' form the day start.
        Dim dtStr As String = CType(rowProfile.Item("DayBoundary"), Date).TimeOfDay.ToString
        Dim bTime As Date
        Dim minDiff As Integer
        Dim useDay As Boolean = True
        Dim regDayTot As Integer
        Dim regTot As Integer = 0

        regDayTot = 0
        regTot = 0

        If dtTrans.Rows.Count > 0 Then
            fRow = dtTrans.Rows(0)

            For ctr = 0 To dtTrans.Rows.Count - 1
                rRow = dtTrans.Rows(ctr)

                If Not rRow("Ignore") Then
                    calcDate = rRow("CalcAsTransDate")
                    ' Every counted row is reset to Blank first; only the last row of each day
                    ' receives a real total below.
                    rRow("DailyTotal") = TPTotalContants.Blank

                    If useDay = True Then
                        useDay = False
                        bTime = calcDate.Date & " " & dtStr
                        minDiff = DateDiff(DateInterval.Minute, bTime, calcDate)

                        ' Example: with a 06:00 boundary, a first punch at 02:00 gives a negative
                        ' difference. The day is then taken to start at 06:00 on the previous
                        ' date, and the 02:00 punch belongs to that day.
                        If minDiff < 0 Then bTime = DateAdd(DateInterval.Day, -1, bTime)

                        fRow = dtTrans.Rows(ctr)
                        rRow = dtTrans.Rows(ctr)
                    End If

                    minDiff = DateDiff(DateInterval.Minute, bTime, calcDate)

                    'Check if this a new day...
                    If minDiff >= (1440) Then
                        ' A row 1440 or more minutes after the day start opens a new day. fRow,
                        ' the last counted row of the old day, receives the day's totals, and the
                        ' current row becomes the first row of the new day.
                        fRow("DailyTotal") = regDayTot
                        fRow("RegularTime") += regTot
                        regDayTot = 0
                        regTot = 0
                        fRow = dtTrans.Rows(ctr)
                        rRow = dtTrans.Rows(ctr)

                        bTime = calcDate.Date & " " & dtStr
                        minDiff = DateDiff(DateInterval.Minute, bTime, calcDate)

                        If minDiff < 0 Then bTime = DateAdd(DateInterval.Day, -1, bTime)
                    Else
                        ' fRow follows the latest counted row, so when a new day is found it still
                        ' points at the old day's last row.
                        fRow = rRow
                    End If

                    prevStatus = rRow.Item("Status")

                    Select Case prevStatus
                        Case 0  'if the status is a clockout
                            ' A clock-out with an Exception or Blank TransTotal sets the day's sum
                            ' to -1000001. Once the sum holds that value, nothing more is added
                            ' for the day.
                            If rRow.Item("TransTotal") <> TPTotalContants.Exception And rRow.Item("TransTotal") <> TPTotalContants.Blank And regDayTot <> -1000001 Then
                                'Remember that the below line's "+" does not concatonate, it adds reg time to "total"
                                regDayTot += rRow.Item("TransTotal")
                            Else
                                regDayTot = -1000001
                            End If
                        Case 2, 3 'if the status is minus or plus time
                            If rRow.Item("TransTotal") <> TPTotalContants.Exception And regDayTot <> -1000001 Then
                                If rRow.Item("TransTotal") <> TPTotalContants.Blank Then
                                    regDayTot += rRow.Item("TransTotal")

                                    ' Only the minutes that qualify for pay but not for overtime
                                    ' go into regTot; they are added to RegularTime, and the day's
                                    ' overtime split is left as it was.
                                    If TPQualify(rRow("TransType")) And Not tpOTQualify(rowProfile.Item("OTQualify"), rRow("TransType")) Then
                                        regTot += rRow.Item("TransTotal")
                                    End If
                                End If
                            Else
                                regDayTot = -1000001
                            End If
                    End Select

                    ' A clock-in carries an Exception TransTotal when two clock-ins occur without
                    ' a clock-out between them, and that also marks the day.
                    If prevStatus = 1 And rRow.Item("TransTotal") = TPTotalContants.Exception Then regDayTot = -1000001
                End If
            Next

            ' rRow here is the table's last row, even when that row is marked Ignore, while
            ' prevStatus comes from the last counted row. The final day's totals are written to
            ' rRow.
            If prevStatus = 0 Or prevStatus = 2 Or prevStatus = 3 Then
                rRow("DailyTotal") = regDayTot
                rRow("RegularTime") += regTot
            ElseIf prevStatus = 1 Then
                If rRow.Item("DailyTotal") = TPTotalContants.Exception Then
                    rRow("DailyTotal") = TPTotalContants.Exception
                Else
                    rRow("DailyTotal") = TPTotalContants.Blank
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' Gives a TransTotal to the plus and minus rows that TPCalcTransTotals left Blank because they
    ''' qualify for pay but not for overtime, so the later daily, weekly and running passes count
    ''' them. It runs after tpCalcOvertime, which keeps this time away from the overtime thresholds.
    ''' When the profile's OTQualify is off, tpOTQualify always returns False, so every
    ''' pay-qualifying plus or minus row is filled here.
    ''' </summary>
    Public Sub TPInsertNonQualifyingRegTime()
        Dim x As Integer
        Dim r As DataRow
        Dim reguse As Boolean = False

        For x = 0 To dtTrans.Rows.Count - 1
            r = dtTrans.Rows(x)

            With r
                Select Case .Item("Status")
                    Case TPStatus.ClockIn
                    Case TPStatus.ClockOut
                    Case TPStatus.PlusTime
                        If TPQualify(r.Item("TransType")) And Not tpOTQualify(rowProfile.Item("OTQualify"), r.Item("TransType")) Then
                            ' Only TimeAmount is copied. Clock rows keep the TransTotal computed
                            ' from their punches.
                            r.Item("TransTotal") = r.Item("TimeAmount")
                        End If

                    Case TPStatus.MinusTime
                        If TPQualify(r.Item("TransType")) And Not tpOTQualify(rowProfile.Item("OTQualify"), r.Item("TransType")) Then
                            r.Item("TransTotal") = r.Item("TimeAmount")
                        End If
                End Select
            End With
        Next
    End Sub

    ''' <summary>
    ''' Applies the per-row rules in a fixed order and then the week-based rules. The holiday,
    ''' Saturday and Sunday rules move minutes into OT1Total to OT3Total and lower RegularTime, so
    ''' tpCalcOTDaily then splits only what they left into OT1 to OT3. The 6-day, 7-day and weekly
    ''' rules run after every row has its daily split.
    ''' </summary>
    Public Sub tpCalcOvertime()
        Dim x As Integer
        Dim r As DataRow

        For x = 0 To dtTrans.Rows.Count - 1
            r = dtTrans.Rows(x)
            ' The OTnTotal columns are zeroed here because the day rules add to them with +=.
            r.Item("OT1Total") = 0
            r.Item("OT2Total") = 0
            r.Item("OT3Total") = 0
            tpCalcOTHoliday(r)
            tpCalcOTSaturday(r)
            tpCalcOTSunday(r)
            tpCalcSpecialDay(r)
            tpCalcOTDaily(r)
        Next

        tpCalcOT6Days()
        tpCalcOT7Days()
        tpCalcOTWeekly()
    End Sub


    ''' <summary>
    ''' Spreads each week's regular minutes over the three weekly tiers with calcOT123. It walks the
    ''' rows in order and keeps running week sums that restart when a row lies seven days or more
    ''' past the week start. Weekly and bi-weekly pay cycles start every week from zero. Monthly and
    ''' semi-monthly cycles seed the first week with regular minutes found in earlier data folders,
    ''' so a period that starts mid-week still counts the days already worked. Other PayCycle values
    ''' change nothing.
    ''' </summary>
    Public Sub tpCalcOTWeekly()
        With rowOT
            If dtTrans.Rows.Count > 0 Then
                If .Item("Rate1WeekEnable") Or .Item("Rate2WeekEnable") Or .Item("Rate3WeekEnable") Then
                    Dim BeginWeekDayNumber, r1DayNum As Integer
                    Dim r1Day, BWD1, BWD As Date
                    Dim minDiff As Integer
                    Dim dtStr As String
                    Dim r As DataRow
                    Dim Row1, Row2 As DataRow
                    Dim x As Integer
                    Dim useWeek As Boolean
                    Dim curStatus As Integer
                    Dim regTotal, OT1Total, OT2Total, OT3Total As Integer
                    Dim OT1Hrs, OT2Hrs, OT3Hrs As Integer

                    If rowProfile.Item("PayCycle") = "Weekly" Or rowProfile.Item("PayCycle") = "Bi-Weekly" Then

                        BeginWeekDayNumber = rowProfile.Item("WeekDefinition")
                        BWD = rowProfile.Item("timePeriod")
                        dtStr = ""

                        useWeek = True

                        If dtTrans.Rows.Count > 0 Then
                            Row2 = dtTrans.Rows(0)
                            For x = 0 To dtTrans.Rows.Count - 1
                                r = dtTrans.Rows(x)
                                r1Day = r.Item("CalcAsTransDate")

                                If useWeek = True Then
                                    useWeek = False

                                    r1DayNum = r1Day.DayOfWeek
                                    dtStr = " "
                                    ' Only the time part of timePeriod is used; appended to the
                                    ' week-start date, it sets the hour at which the week begins.
                                    dtStr &= BWD.TimeOfDay.ToString

                                    ' BWD1 becomes the latest WeekDefinition weekday on or before
                                    ' the row's date. Example: WeekDefinition 5 and a row on
                                    ' weekday 3 take the first branch, 5 - 3 - 7 = -5 days, which
                                    ' is the previous weekday 5. WeekDefinition 0 and weekday 3
                                    ' take the second branch, 0 + 7 - 3 - 7 = -3 days.
                                    If BeginWeekDayNumber > r1DayNum Then
                                        BWD1 = DateAdd(DateInterval.Day, BeginWeekDayNumber - r1DayNum - 7, r1Day).Date
                                    Else
                                        BWD1 = DateAdd(DateInterval.Day, BeginWeekDayNumber + 7 - r1DayNum - 7, r1Day).Date
                                    End If

                                    'Add day begin to date start
                                    BWD1 = BWD1 & dtStr
                                    regTotal = 0
                                End If

                                minDiff = DateDiff(DateInterval.Minute, BWD1, r1Day)

                                ' A row seven days or more after the week start begins a new week.
                                ' The running sums restart at zero and the start is recomputed
                                ' from that row's own date, so weeks without rows are stepped
                                ' over.
                                If minDiff >= (1440 * 7) Then
                                    regTotal = 0
                                    OT1Total = 0
                                    OT2Total = 0
                                    OT3Total = 0

                                    Row1 = dtTrans.Rows(x)
                                    Row2 = dtTrans.Rows(x)

                                    r1DayNum = r1Day.DayOfWeek
                                    dtStr = " "
                                    dtStr &= BWD.TimeOfDay.ToString

                                    If BeginWeekDayNumber > r1DayNum Then
                                        BWD1 = DateAdd(DateInterval.Day, BeginWeekDayNumber - r1DayNum - 7, r1Day).Date
                                    Else
                                        BWD1 = DateAdd(DateInterval.Day, BeginWeekDayNumber + 7 - r1DayNum - 7, r1Day).Date
                                    End If

                                    'Add day begin to date start
                                    BWD1 = BWD1 & dtStr
                                End If

                                Row2 = r
                                curStatus = r.Item("Status")

                                ' Only rows with a positive RegularTime feed the weekly sum. An
                                ' Exception TransTotal on such a row sets the week's sum to
                                ' -1000001 and stops further overtime for that week.
                                If r.Item("RegularTime") > 0 Then
                                    If r.Item("TransTotal") <> TPTotalContants.Exception And regTotal <> -1000001 Then
                                        ' A disabled tier gets 7*24*60 = 10080 minutes, the length
                                        ' of a whole week, as its threshold, so it only takes
                                        ' minutes above that.
                                        OT1Hrs = 7 * 24 * 60
                                        If rowOT.Item("Rate1WeekEnable") Then
                                            OT1Hrs = .Item("Rate1WeekHours")
                                        End If
                                        OT2Hrs = 7 * 24 * 60
                                        If rowOT.Item("Rate2WeekEnable") Then
                                            OT2Hrs = .Item("Rate2WeekHours")
                                        End If
                                        OT3Hrs = 7 * 24 * 60
                                        If rowOT.Item("Rate3WeekEnable") Then
                                            OT3Hrs = .Item("Rate3WeekHours")
                                        End If

                                        ' The row's RegularTime, OT1, OT2 and OT3 are passed ByRef
                                        ' as properties, so VB writes the values left by calcOT123
                                        ' back into the row after the call. regTotal and the OT
                                        ' totals carry across rows of the same week.
                                        calcOT123(regTotal, OT1Total, OT2Total, OT3Total, r.Item("RegularTime"), r.Item("OT1"), r.Item("OT2"), r.Item("OT3"), OT1Hrs, OT2Hrs, OT3Hrs)
                                    Else
                                        regTotal = -1000001
                                    End If
                                End If
                            Next
                        End If
                    End If

                    ' This block runs independently of the one above. Since PayCycle holds one
                    ' value, only one of the two does any work.
                    If rowProfile.Item("PayCycle") = "Monthly" Or rowProfile.Item("PayCycle") = "Semi-Monthly" Then
                        BeginWeekDayNumber = rowProfile.Item("WeekDefinition")
                        BWD = rowProfile.Item("timePeriod")

                        r = dtTrans.Rows(0)

                        r1Day = r.Item("CalcAsTransDate")
                        r1DayNum = r1Day.DayOfWeek
                        dtStr = " "
                        dtStr &= BWD.TimeOfDay.ToString

                        If BeginWeekDayNumber > r1DayNum Then
                            BWD1 = DateAdd(DateInterval.Day, BeginWeekDayNumber - r1DayNum - 7, r1Day).Date
                        Else
                            BWD1 = DateAdd(DateInterval.Day, BeginWeekDayNumber + 7 - r1DayNum - 7, r1Day).Date
                        End If

                        'Add day begin to date start
                        BWD1 = BWD1 & dtStr
                        Dim regTime As Integer = 0
                        useWeek = True
                        Dim StartR1Day As Integer
                        Dim StartOT1 As Integer
                        Dim StartOT2 As Integer
                        Dim StartOT3 As Integer

                        'Look back into past for data
                        tpGetPastTransData(BWD1, r1Day, StartR1Day, StartOT1, StartOT2, StartOT3, rowProfile.Item("idxProfile"), rowProfile.Item("NameCompany"))

                        ' StartR1Day now holds the regular minutes found in other data folders
                        ' between the week start and the first row's date. It seeds regTime for
                        ' the first week only, and dtStr and useWeek are reset so the loop
                        ' recomputes the week start itself.
                        dtStr = ""
                        useWeek = True

                        If dtTrans.Rows.Count > 0 Then
                            Row2 = dtTrans.Rows(0)

                            For x = 0 To dtTrans.Rows.Count - 1
                                r = dtTrans.Rows(x)
                                r1Day = r.Item("CalcAsTransDate")
                                If useWeek = True Then
                                    useWeek = False
                                    r1DayNum = r1Day.DayOfWeek
                                    dtStr = " "
                                    dtStr &= BWD.TimeOfDay.ToString

                                    If BeginWeekDayNumber > r1DayNum Then
                                        BWD1 = DateAdd(DateInterval.Day, BeginWeekDayNumber - r1DayNum - 7, r1Day).Date
                                    Else
                                        BWD1 = DateAdd(DateInterval.Day, BeginWeekDayNumber + 7 - r1DayNum - 7, r1Day).Date
                                    End If

                                    'Add day begin to date start
                                    BWD1 = BWD1 & dtStr
                                    ' Seeded only for the first week; later weeks restart at zero
                                    ' below.
                                    regTime = StartR1Day
                                End If

                                minDiff = DateDiff(DateInterval.Minute, BWD1, r1Day)

                                If minDiff >= (1440 * 7) Then
                                    regTime = 0
                                    OT1Total = 0
                                    OT2Total = 0
                                    OT3Total = 0

                                    Row1 = dtTrans.Rows(x)
                                    Row2 = dtTrans.Rows(x)

                                    r1DayNum = r1Day.DayOfWeek
                                    dtStr = " "
                                    dtStr &= BWD.TimeOfDay.ToString

                                    If BeginWeekDayNumber > r1DayNum Then
                                        BWD1 = DateAdd(DateInterval.Day, BeginWeekDayNumber - r1DayNum - 7, r1Day).Date
                                    Else
                                        BWD1 = DateAdd(DateInterval.Day, BeginWeekDayNumber + 7 - r1DayNum - 7, r1Day).Date
                                    End If

                                    'Add day begin to date start
                                    BWD1 = BWD1 & dtStr
                                End If

                                Row2 = r
                                curStatus = r.Item("Status")

                                If r.Item("RegularTime") > 0 Then 'cause no-day regular time is not plussed into a days total.
                                    If r.Item("TransTotal") <> TPTotalContants.Exception And regTime <> -1000001 Then
                                        OT1Hrs = 7 * 24 * 60
                                        If rowOT.Item("Rate1WeekEnable") Then
                                            OT1Hrs = .Item("Rate1WeekHours")
                                        End If
                                        OT2Hrs = 7 * 24 * 60
                                        If rowOT.Item("Rate2WeekEnable") Then
                                            OT2Hrs = .Item("Rate2WeekHours")
                                        End If
                                        OT3Hrs = 7 * 24 * 60
                                        If rowOT.Item("Rate3WeekEnable") Then
                                            OT3Hrs = .Item("Rate3WeekHours")
                                        End If

                                        calcOT123(regTime, OT1Total, OT2Total, OT3Total, r.Item("RegularTime"), r.Item("OT1"), r.Item("OT2"), r.Item("OT3"), OT1Hrs, OT2Hrs, OT3Hrs)
                                    Else
                                        regTime = -1000001
                                    End If
                                End If
                            Next
                        End If
                    End If
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Adds, to RegTime and OT1 to OT3, the RegularTime and OT1Total to OT3Total of rows with a
    ''' positive DailyTotal. These rows come from the company's other data folders, for this profile
    ''' and date range. The outputs are only added to, so the caller's starting values are kept and
    ''' summed onto. If the company folder doesn't exist, the outputs are left unchanged.
    ''' </summary>
    Public Sub tpGetPastTransData(ByVal BeginDate As Date, ByVal EndDate As Date, ByRef RegTime As Integer,
        ByRef OT1 As Integer, ByRef OT2 As Integer, ByRef OT3 As Integer, ByVal pidx As Double, strCompany As String)

        Dim TBegin, TEnd As String
        Dim ds As New dsExtract
        Dim ta As New dsExtractTableAdapters.tblTransactionsTableAdapter()
        Dim DBName As String
        Dim DBList() As String
        ' Each subfolder of the company folder under tpDataPath.Root is treated as a separate data
        ' folder holding a tpData.mdb file.
        Dim root As String = Path.Combine(tpDataPath.Root, strCompany)

        If Not Directory.Exists(root) Then Exit Sub

        DBList = Directory.GetDirectories(root)

        For DBCtr = 0 To DBList.GetUpperBound(0)
            If DBList(DBCtr).Length >= 24 Then
                ' A folder is used only when the last 24 characters of its path hold a
                ' 10-character date, four other characters and another 10-character date, both
                ' accepted by IsDate. Shorter paths, and names that don't parse, are skipped.
                DBName = DBList(DBCtr).Substring(Len(DBList(DBCtr)) - 24, 24)
                TBegin = DBName.Substring(0, 10)
                TEnd = DBName.Substring(14, 10)
                If IsDate(TBegin) And IsDate(TEnd) Then
                    ' And binds tighter than Or, so a folder is chosen when BeginDate or EndDate
                    ' falls strictly between the folder's two dates, measured in minutes. A value
                    ' equal to either folder date does not select it.
                    If DateDiff(DateInterval.Minute, CDate(TBegin), BeginDate) > 0 And DateDiff(DateInterval.Minute, CDate(TEnd), BeginDate) < 0 _
                        Or DateDiff(DateInterval.Minute, CDate(TBegin), EndDate) > 0 And DateDiff(DateInterval.Minute, CDate(TEnd), EndDate) < 0 Then
                        'This Database Covers One of the Date Range differences

                        Dim oName = IO.Path.Combine(DBList(DBCtr), "tpData.mdb")
                        ' The adapter is pointed at this folder's database through the connection
                        ' string that TPChangeDatabaseDataSource builds from the settings string
                        ' and the file path. The same adapter is reused for each matching folder.
                        ta.Connection.ConnectionString = TPChangeDatabaseDataSource(My.Settings.tpDataConnectionString, oName)
                        ta.FillByProfileIdxDateRange(ds.tblTransactions, pidx, BeginDate, EndDate)

                        Dim row As DataRow
                        Dim dt As DataTable = ds.tblTransactions
                        If dt.Rows.Count > 0 Then
                            For ctr = 0 To dt.Rows.Count - 1
                                row = dt.Rows(ctr)

                                ' Only rows with a positive DailyTotal contribute their
                                ' RegularTime and OT totals.
                                If row.Item("DailyTotal") > 0 Then
                                    RegTime += row.Item("RegularTime")
                                    OT1 += row.Item("OT1Total")
                                    OT2 += row.Item("OT2Total")
                                    OT3 += row.Item("OT3Total")
                                End If
                            Next
                        End If
                    End If
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Clamps a minute count at zero, so calcOT123 never moves a negative amount into OT1.
    ''' </summary>
    Public Function PosResult(ByVal V As Integer) As Integer
        If V < 0 Then
            Return 0
        Else
            Return V
        End If
    End Function

    ''' <summary>
    ''' Works on cumulative minutes: RegTotal is the running time before this row, and each tier's
    ''' threshold is compared with RegTotal + RegTime. Example with thresholds 2400, 3000 and 10080:
    ''' RegTotal 2760 and RegTime 480 give a sum of 3240. All 480 minutes leave RegTime, 240 of them
    ''' end in OT1 (up to 3000) and 240 in OT2, and RegTotal becomes 3240.
    ''' </summary>
    Public Sub calcOT123(ByRef RegTotal As Integer, ByRef OT1Total As Integer, ByRef OT2Total As Integer, ByRef OT3Total As Integer,
        ByRef RegTime As Integer, ByRef OT1 As Integer, ByRef OT2 As Integer, ByRef OT3 As Integer,
        ByVal OT1Hours As Integer, ByVal OT2Hours As Integer, ByVal OT3Hours As Integer)
        '
        '   calcOT123 Calculates the three levels of OT
        '       The RegTime added to the Regular Total is moved into
        '       the three OT levels according to each level's threshold.
        '
        ' Parameters:
        '   RegTotal    B     Regular Total, passed back with RegTime added
        '   OT1Total    B     Running OT1 Total
        '   OT2Total    B     Running OT2 Total
        '   OT3Total    B     Running OT3 Total
        '   RegTime     B     Regular time, reduced by the time moved into OT
        '   OT1         B     Pass back value for OT1
        '   OT2         B     Pass back value for OT2
        '   OT3         B     Pass back value for OT3
        '   OT1Hours    I     Threshold in Minutes for OT1
        '   OT2Hours    I     Threshold in Minutes for OT2
        '   OT3Hours    I     Threshold in Minutes for OT3

        Dim tempRegTotal As Integer = RegTotal + RegTime
        ' tempRegTotal keeps the full sum, including minutes moved to overtime, so the next row's
        ' thresholds are measured against all time in the period.
        Dim tempOT1 As Integer = 0
        Dim tempOT2 As Integer = 0
        Dim tempOT3 As Integer = 0

        ' When the sum is at or below OT1Hours, nothing moves and only RegTotal changes.
        If tempRegTotal > OT1Hours Then

            'Adjust the regular time and OT1 time to the correct levels of OT

            If (RegTotal + RegTime) > OT1Hours Then ' add hours to OT1 total
                ' When the running total already reaches OT2Hours, the minutes above OT1Hours go
                ' to OT1 here and the next block moves the part above OT2Hours on to OT2.
                If (RegTotal + RegTime) < OT2Hours Then
                    ' The overtime part is the amount above OT1Hours, capped at RegTime so minutes
                    ' from earlier rows are never moved again. Example: RegTotal 2280, RegTime 480
                    ' and OT1Hours 2400 put 360 into OT1 and leave RegTime at 120.
                    tempOT1 = PosResult(((RegTotal + RegTime) - OT1Hours))
                    If tempOT1 < RegTime Then
                        ' subtract the hours from the Regular Time
                        RegTime -= tempOT1
                    Else
                        tempOT1 = RegTime
                        RegTime = 0
                    End If
                Else
                    ' OT1 is computed the same way here; the block below moves the part above
                    ' OT2Hours on to OT2.
                    tempOT1 = PosResult(((RegTotal + RegTime) - OT1Hours))
                    If tempOT1 < RegTime Then
                        RegTime -= tempOT1
                    Else
                        tempOT1 = RegTime
                        RegTime = 0
                    End If
                End If
            End If

            ' Add only enough hours to fill OT2 or until RegTime
            ' is emptied.
            If (RegTotal + RegTime + tempOT1) > OT2Hours Then
                ' RegTotal + RegTime + tempOT1 is the original sum again, because RegTime was
                ' lowered by tempOT1. If the regular part ends below OT2Hours, OT1 keeps only the
                ' minutes up to OT2Hours and the rest go to OT2; otherwise every moved minute goes
                ' to OT2.
                If (RegTotal + RegTime) < OT2Hours Then
                    tempOT2 = RegTotal + RegTime + tempOT1 - OT2Hours
                    tempOT1 = OT2Hours - (RegTotal + RegTime)
                Else
                    tempOT2 = tempOT1
                    tempOT1 = 0
                End If
            End If

            ' Add only enough hours to fill OT3.
            If (RegTotal + RegTime + tempOT1 + tempOT2) > OT3Hours Then
                ' Same step one tier higher: the minutes above OT3Hours move from OT2 to OT3.
                If (RegTotal + RegTime + tempOT1) < OT3Hours Then
                    tempOT3 = RegTotal + RegTime + tempOT1 + tempOT2 - OT3Hours
                    tempOT2 = OT3Hours - (RegTotal + RegTime + tempOT1)
                Else
                    tempOT3 = tempOT2
                    tempOT2 = 0
                End If
            End If

            'passbacks
            OT1 += tempOT1
            OT2 += tempOT2
            OT3 += tempOT3
        End If

        'These values are used after TransTotals are calculated
        OT1Total += tempOT1
        ' The temp values stay zero when the sum did not pass OT1Hours, so adding them outside the
        ' If leaves the running totals unchanged in that case.
        OT2Total += tempOT2
        OT3Total += tempOT3
        'This value is the DailyTotal and is used if there is an exception
        RegTotal = tempRegTotal
    End Sub


    ''' <summary>
    ''' Applies the 6th-day tiers to a whole DailyTotal when the week's worked days cover its days 1
    ''' to 6, counted from the WeekDefinition weekday as day 0 (Monday to Saturday in a week that
    ''' starts on Sunday), applied to row1, or its days 0 to 5 (Sunday to Friday), applied to row2,
    ''' the day-end row before row1, when day 6 was also worked, else to row1. Days are marked by
    ''' weekday, not counted, so six worked days that skip a weekday inside either range match
    ''' neither check.
    ''' </summary>
    Public Sub tpCalcOT6Days()  ' Daily Overtime for 6 Days Worked in Work Week
        ' The whole rule is skipped unless at least one of the three 6th-day tiers is enabled.
        ' Each disabled tier gets a threshold of 10080 minutes.
        If rowOT.Item("Rate16thDayEnable") Or rowOT.Item("Rate26thDayEnable") Or rowOT.Item("Rate36thDayEnable") Then

            Dim BeginWeekDayNumber, r1DayNum, dayX, regtot, weekTot As Integer
            Dim r1Day, BWD, BWD1 As Date
            Dim minDiff As Integer
            ' Indexed by DayOfWeek (0 to 6). The eighth slot is cleared with the others but never
            ' set.
            Dim DayIsWorked(7) As Boolean
            Dim dtStr As String
            Dim r As DataRow
            Dim row1, row2 As DataRow
            Dim x As Integer
            Dim firstRow, allWorked As Boolean
            Dim nStatus As Integer
            Dim OT16Hrs, OT26Hrs, OT36Hrs As Integer

            BeginWeekDayNumber = rowProfile.Item("WeekDefinition")
            BWD = rowProfile.Item("timePeriod")
            dtStr = ""
            firstRow = True

            If dtTrans.Rows.Count > 0 Then
                row1 = dtTrans.Rows(0)
                row2 = dtTrans.Rows(0)

                For x = 0 To dtTrans.Rows.Count - 1
                    r = dtTrans.Rows(x)
                    r1Day = r.Item("CalcAsTransDate")
                    r1DayNum = r1Day.DayOfWeek

                    If firstRow = True Then
                        firstRow = False

                        'Create Start Week Date
                        dtStr = " "
                        dtStr &= BWD.TimeOfDay.ToString

                        ' Unlike tpCalcOTWeekly, BWD1 here is the next week start strictly after
                        ' the row's date, the point where the current week ends. Example:
                        ' WeekDefinition 0 and a first row on weekday 3 give 0 + 7 - 3 = 4 days
                        ' ahead; a row already on weekday 0 gives 7 days ahead.
                        If BeginWeekDayNumber > r1DayNum Then
                            BWD1 = DateAdd(DateInterval.Day, BeginWeekDayNumber - r1DayNum, r1Day).Date
                        Else
                            BWD1 = DateAdd(DateInterval.Day, BeginWeekDayNumber + 7 - r1DayNum, r1Day).Date
                        End If

                        'Add day begin to date start
                        BWD1 = BWD1 & dtStr
                        weekTot = 0

                        For dayX = 0 To 7
                            DayIsWorked(dayX) = False
                        Next
                    End If

                    'Look at the difference between start and end of week
                    minDiff = DateDiff(DateInterval.Minute, BWD1, r1Day)

                    'A new work week has started
                    If minDiff >= (0) Then
                        ' The row is at or past the end of the week being collected, so that week
                        ' is judged before this row starts the next one.
                        OT16Hrs = 7 * 24 * 60
                        If rowOT.Item("Rate16thDayEnable") Then
                            OT16Hrs = rowOT.Item("Rate16thDayHours")
                        End If

                        OT26Hrs = 7 * 24 * 60
                        If rowOT.Item("Rate26thDayEnable") Then
                            OT26Hrs = rowOT.Item("Rate26thDayHours")
                        End If

                        OT36Hrs = 7 * 24 * 60
                        If rowOT.Item("Rate36thDayEnable") Then
                            OT36Hrs = rowOT.Item("Rate36thDayHours")
                        End If

                        allWorked = True
                        For dayX = 1 To 6
                            If DayIsWorked((dayX + BeginWeekDayNumber) Mod 7) = False Then
                                allWorked = False
                            End If
                        Next

                        If allWorked = True Then
                            ' Tiers are cut from the top of the day's total. The row's OT1 to OT3
                            ' left by tpCalcOTDaily are cleared first, so the day is counted once.
                            row1.Item("OT1") = 0
                            row1.Item("OT2") = 0
                            row1.Item("OT3") = 0
                            ' Tiers are cut from DailyTotal, highest first. Example: OT2 at 480,
                            ' OT1 at 0 and OT3 disabled, with DailyTotal 540, give OT2 60, OT1 480
                            ' and RegularTime 0.
                            regtot = row1.Item("DailyTotal")
                            If regtot > OT36Hrs Then '3
                                row1.Item("OT3") = regtot - OT36Hrs
                                regtot = OT36Hrs
                            End If

                            If regtot > OT26Hrs Then '2
                                row1.Item("OT2") = regtot - OT26Hrs
                                regtot = OT26Hrs
                            End If

                            If regtot > OT16Hrs Then '1
                                row1.Item("OT1") = regtot - OT16Hrs
                                regtot = OT16Hrs
                            End If

                            row1.Item("RegularTime") = regtot
                        End If

                        allWorked = True
                        For dayX = 0 To 5
                            If DayIsWorked((dayX + BeginWeekDayNumber) Mod 7) = False Then
                                allWorked = False
                            End If
                        Next

                        If allWorked = True Then
                            If DayIsWorked((6 + BeginWeekDayNumber) Mod 7) = False Then row2 = row1
                            row2.Item("OT1") = 0
                            row2.Item("OT2") = 0
                            row2.Item("OT3") = 0
                            regtot = row2.Item("DailyTotal")
                            If regtot > OT36Hrs Then '3
                                row2.Item("OT3") = regtot - OT36Hrs
                                regtot = OT36Hrs
                            End If

                            If regtot > OT26Hrs Then '2
                                row2.Item("OT2") = regtot - OT26Hrs
                                regtot = OT26Hrs
                            End If

                            If regtot > OT16Hrs Then '1
                                row2.Item("OT1") = regtot - OT16Hrs
                                regtot = OT16Hrs
                            End If

                            row2.Item("RegularTime") = regtot
                        End If

                        weekTot = 0

                        ' After the week is judged, both candidate rows restart at the boundary
                        ' row and BWD1 moves forward exactly seven days.
                        row1 = dtTrans.Rows(x)
                        row2 = dtTrans.Rows(x)

                        BWD1 = DateAdd(DateInterval.Day, 7, BWD1)

                        For dayX = 0 To 7
                            DayIsWorked(dayX) = False
                        Next
                    End If

                    ' nStatus starts at 0, so the first row is examined. Afterwards it holds the
                    ' status of the last examined row with a positive DailyTotal, and rows are
                    ' only examined while that status is 0, 2 or 3.
                    If nStatus = 0 Or nStatus = 2 Or nStatus = 3 Then
                        If r.Item("DailyTotal") > 0 Then
                            ' row2 keeps the previous day-end row and row1 the current one; these
                            ' are the two rows the 6th-day checks can change.
                            row2 = row1
                            row1 = r
                            nStatus = r.Item("Status")

                            ' Stores the days worked during the week
                            If r.Item("TransTotal") <> TPTotalContants.Exception And r.Item("TransTotal") <> TPTotalContants.Blank And weekTot <> -1000001 Then
                                ' weekTot only serves as a marker here. Once an Exception or Blank
                                ' TransTotal sets it to -1000001, no further days of that week are
                                ' marked as worked.
                                weekTot += r.Item("RegularTime")

                                DayIsWorked(r1DayNum) = True
                            Else
                                weekTot = -1000001
                            End If
                        End If
                    End If
                Next

                'Add the last week overtime according to hours worked and regular hours
                If nStatus = 0 Or nStatus = 2 Or nStatus = 3 Then
                    ' The last week never reaches a following boundary, so it is evaluated here.
                    OT16Hrs = 7 * 24 * 60
                    If rowOT.Item("Rate16thDayEnable") Then
                        OT16Hrs = rowOT.Item("Rate16thDayHours")
                    End If

                    OT26Hrs = 7 * 24 * 60
                    If rowOT.Item("Rate26thDayEnable") Then
                        OT26Hrs = rowOT.Item("Rate26thDayHours")
                    End If

                    OT36Hrs = 7 * 24 * 60
                    If rowOT.Item("Rate36thDayEnable") Then
                        OT36Hrs = rowOT.Item("Rate36thDayHours")
                    End If

                    allWorked = True
                    For dayX = 1 To 6
                        If DayIsWorked((dayX + BeginWeekDayNumber) Mod 7) = False Then
                            allWorked = False
                        End If
                    Next

                    If allWorked = True Then
                        row1.Item("OT1") = 0
                        row1.Item("OT2") = 0
                        row1.Item("OT3") = 0
                        regtot = row1.Item("DailyTotal")

                        'Calculate the OT
                        If regtot > OT36Hrs Then  '3
                            row1.Item("OT3") = regtot - OT36Hrs
                            regtot = OT36Hrs
                        End If

                        If regtot > OT26Hrs Then    '2
                            row1.Item("OT2") = regtot - OT26Hrs
                            regtot = OT26Hrs
                        End If

                        If regtot > OT16Hrs Then    '1
                            row1.Item("OT1") = regtot - OT16Hrs
                            regtot = OT16Hrs
                        End If

                        row1.Item("RegularTime") = regtot
                    End If

                    allWorked = True
                    For dayX = 0 To 5
                        If DayIsWorked((dayX + BeginWeekDayNumber) Mod 7) = False Then
                            allWorked = False
                        End If
                    Next

                    If allWorked = True Then
                        If DayIsWorked((6 + BeginWeekDayNumber) Mod 7) = False Then row2 = row1
                        row2.Item("OT1") = 0
                        row2.Item("OT2") = 0
                        row2.Item("OT3") = 0
                        regtot = row2.Item("DailyTotal")

                        If regtot > OT36Hrs Then
                            row2.Item("OT3") = regtot - OT36Hrs
                            regtot = OT36Hrs
                        End If

                        If regtot > OT26Hrs Then
                            row2.Item("OT2") = regtot - OT26Hrs
                            regtot = OT26Hrs
                        End If

                        If regtot > OT16Hrs Then
                            row2.Item("OT1") = regtot - OT16Hrs
                            regtot = OT16Hrs
                        End If

                        row2.Item("RegularTime") = regtot
                    End If
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' Applies the 7th-day tiers to the DailyTotal of row1 when all seven weekdays were marked as
    ''' worked in a week. The week end is found as in tpCalcOT6Days. row1 is the last row with
    ''' status 0, 2 or 3 before the boundary, whether or not it carries a positive DailyTotal. The
    ''' last week is judged after the loop if the final row's status is 0, 2 or 3.
    ''' </summary>
    Public Sub tpCalcOT7Days()      ' Daily Overtime for 7 Days Worked in Work Week
        If rowOT.Item("Rate17thDayEnable") Or rowOT.Item("Rate27thDayEnable") Or rowOT.Item("Rate37thDayEnable") Then
            Dim BeginWeekDayNumber, r1DayNum, dayX, regtot, weekTot, nStatus As Integer
            Dim row1, row2 As DataRow
            Dim r1Day, BWD, BWD1, BWD2, BWD3 As Date
            Dim minDiff As Integer
            Dim DayIsWorked(7) As Boolean
            Dim dtStr As String
            Dim r As DataRow
            Dim x As Integer
            Dim firstRow, allWorked As Boolean
            Dim OT17Hrs, OT27Hrs, OT37Hrs As Integer

            BeginWeekDayNumber = rowProfile.Item("WeekDefinition")
            BWD = rowProfile.Item("timePeriod")
            dtStr = ""
            firstRow = True

            If dtTrans.Rows.Count > 0 Then
                Dim rTemp As DataRow
                rTemp = dtTrans.Rows(0)

                For x = 0 To dtTrans.Rows.Count - 1
                    r = dtTrans.Rows(x)
                    r1Day = r.Item("CalcAsTransDate")
                    r1DayNum = r1Day.DayOfWeek

                    If firstRow = True Then
                        firstRow = False

                        dtStr = " "
                        dtStr &= BWD.TimeOfDay.ToString

                        ' BWD1 is the next week start strictly after the first row's date, as in
                        ' tpCalcOT6Days.
                        If BeginWeekDayNumber > r1DayNum Then
                            BWD1 = DateAdd(DateInterval.Day, BeginWeekDayNumber - r1DayNum, r1Day).Date
                        Else
                            BWD1 = DateAdd(DateInterval.Day, BeginWeekDayNumber + 7 - r1DayNum, r1Day).Date
                        End If

                        'Add day begin to date start
                        BWD1 = BWD1 & dtStr
                        weekTot = 0

                        For dayX = 0 To 7
                            DayIsWorked(dayX) = False
                        Next
                    End If

                    'Look at the difference between start and end of week
                    minDiff = DateDiff(DateInterval.Minute, BWD1, r1Day)
                    If minDiff >= (0) Then
                        allWorked = True
                        ' All seven slots 0 to 6 are checked, so WeekDefinition has no effect on
                        ' which days must be worked.
                        For dayX = 0 To 6
                            If DayIsWorked(dayX) = False Then
                                allWorked = False
                            End If
                        Next

                        If allWorked = True Then
                            ' The split mirrors tpCalcOT6Days: OT1 to OT3 are cleared and refilled
                            ' from DailyTotal, highest tier first, and the rest becomes
                            ' RegularTime.
                            regtot = row1.Item("DailyTotal")
                            row1.Item("OT1") = 0
                            row1.Item("OT2") = 0
                            row1.Item("OT3") = 0

                            OT17Hrs = 7 * 24 * 60
                            If rowOT.Item("Rate17thDayEnable") Then
                                OT17Hrs = rowOT.Item("Rate17thDayHours")
                            End If

                            OT27Hrs = 7 * 24 * 60
                            If rowOT.Item("Rate27thDayEnable") Then
                                OT27Hrs = rowOT.Item("Rate27thDayHours")
                            End If

                            OT37Hrs = 7 * 24 * 60
                            If rowOT.Item("Rate37thDayEnable") Then
                                OT37Hrs = rowOT.Item("Rate37thDayHours")
                            End If

                            If regtot > OT37Hrs Then
                                row1.Item("OT3") = regtot - OT37Hrs
                                regtot = OT37Hrs
                            End If

                            If regtot > OT27Hrs Then
                                row1.Item("OT2") = regtot - OT27Hrs
                                regtot = OT27Hrs
                            End If

                            If regtot > OT17Hrs Then
                                row1.Item("OT1") = regtot - OT17Hrs
                                regtot = OT17Hrs
                            End If

                            row1.Item("RegularTime") = regtot
                        End If

                        weekTot = 0
                        ' rTemp and row2 restart at the boundary row. row1 keeps the old week's
                        ' row until a row with status 0, 2 or 3 replaces it.
                        row2 = dtTrans.Rows(x)
                        rTemp = dtTrans.Rows(x)
                        BWD1 = DateAdd(DateInterval.Day, 7, BWD1)

                        For dayX = 0 To 7
                            DayIsWorked(dayX) = False
                        Next
                    End If

                    'Create Start Week Date
                    BWD2 = rTemp.Item("CalcAsTransDate").Date & dtStr
                    'Create End Week Date
                    BWD3 = r.Item("CalcAsTransDate").Date & dtStr

                    rTemp = r
                    ' Unlike tpCalcOT6Days, nStatus is taken from every row here, so a row with
                    ' any other status is skipped and leaves row1 unchanged.
                    nStatus = r.Item("Status")
                    If nStatus = 0 Or nStatus = 2 Or nStatus = 3 Then
                        If r.Item("DailyTotal") > 0 Then
                            If r.Item("TransTotal") <> TPTotalContants.Exception And r.Item("TransTotal") <> TPTotalContants.Blank And weekTot <> -1000001 Then
                                weekTot += r.Item("RegularTime")
                                ' A weekday is marked as worked only if its row has a positive
                                ' DailyTotal, a usable TransTotal and a week sum that has not
                                ' reached the marker.
                                DayIsWorked(r1DayNum) = True
                            Else
                                weekTot = -1000001
                            End If
                        End If

                        row1 = r
                    End If
                Next

                'Add the last week overtime according to hours worked and regular hours
                If nStatus = 0 Or nStatus = 2 Or nStatus = 3 Then
                    allWorked = True
                    For dayX = 0 To 6
                        If DayIsWorked(dayX) = False Then
                            allWorked = False
                        End If
                    Next

                    If allWorked = True Then
                        regtot = row1.Item("DailyTotal")
                        row1.Item("OT1") = 0
                        row1.Item("OT2") = 0
                        row1.Item("OT3") = 0
                        OT17Hrs = 7 * 24 * 60
                        If rowOT.Item("Rate17thDayEnable") Then
                            OT17Hrs = rowOT.Item("Rate17thDayHours")
                        End If
                        OT27Hrs = 7 * 24 * 60
                        If rowOT.Item("Rate27thDayEnable") Then
                            OT27Hrs = rowOT.Item("Rate27thDayHours")
                        End If
                        OT37Hrs = 7 * 24 * 60
                        If rowOT.Item("Rate37thDayEnable") Then
                            OT37Hrs = rowOT.Item("Rate37thDayHours")
                        End If

                        If regtot > OT37Hrs Then
                            row1.Item("OT3") = regtot - OT37Hrs
                            regtot = OT37Hrs
                        End If

                        If regtot > OT27Hrs Then
                            row1.Item("OT2") = regtot - OT27Hrs
                            regtot = OT27Hrs
                        End If

                        If regtot > OT17Hrs Then
                            row1.Item("OT1") = regtot - OT17Hrs
                            regtot = OT17Hrs
                        End If

                        row1.Item("RegularTime") = regtot
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Splits one row's RegularTime across the daily tiers, highest first. It acts only on
    ''' clock-out and plus-time rows with a positive RegularTime, and OT1 to OT3 are zeroed first so
    ''' they hold only this rule's split.
    ''' </summary>
    Public Sub tpCalcOTDaily(ByRef rowTrans As DataRow) ' Daily Overtime
        If rowOT.Item("Rate1DayEnable") Or rowOT.Item("Rate2DayEnable") Or rowOT.Item("Rate3DayEnable") Then
            ' Minus-time and clock-in rows are never split by this rule.
            If rowTrans.Item("Status") = TPStatus.ClockOut Or rowTrans.Item("Status") = TPStatus.PlusTime Then
                Dim OT1, OT2, OT3, regtot As Integer

                rowTrans.Item("OT3") = 0
                rowTrans.Item("OT2") = 0
                rowTrans.Item("OT1") = 0

                regtot = rowTrans.Item("RegularTime")
                ' RegularTime has already been lowered by the holiday, Saturday and Sunday rules
                ' for this row, so the minutes they took are not split again.
                If rowTrans.Item("RegularTime") > 0 Then
                    OT1 = 7 * 24 * 60
                    If rowOT.Item("Rate1DayEnable") Then
                        OT1 = rowOT.Item("Rate1DayHours")
                    End If
                    OT2 = 7 * 24 * 60
                    If rowOT.Item("Rate2DayEnable") Then
                        OT2 = rowOT.Item("Rate2DayHours")
                    End If
                    OT3 = 7 * 24 * 60
                    If rowOT.Item("Rate3DayEnable") Then
                        OT3 = rowOT.Item("Rate3DayHours")
                    End If

                    ' Example: Rate1DayHours 480, Rate2DayHours 600, tier 3 disabled (10080) and
                    ' RegularTime 660 put 60 minutes into OT2 and 120 into OT1, and RegularTime
                    ' becomes 480.
                    If regtot > OT3 Then
                        rowTrans.Item("OT3") += (regtot - OT3)
                        regtot = OT3
                    End If

                    If regtot > OT2 Then
                        rowTrans.Item("OT2") += (regtot - OT2)
                        regtot = OT2
                    End If

                    If regtot > OT1 Then
                        rowTrans.Item("OT1") += (regtot - OT1)
                        regtot = OT1
                    End If

                    rowTrans.Item("RegularTime") = regtot
                End If
            End If
        End If
    End Sub

    Public Sub tpCalcSpecialDay(ByRef rowTrans As DataRow) ' Special Day Overtime

    End Sub

    ''' <summary>
    ''' For a clock-out row dated Sunday with a positive DailyTotal, moves the RegularTime above
    ''' each Sunday tier into OT1Total to OT3Total, not OT1 to OT3, highest tier first. The
    ''' remainder stays in RegularTime, and tpCalcOvertimeTotals later adds these OTnTotal values
    ''' into the week sums.
    ''' </summary>
    Public Sub tpCalcOTSunday(ByRef rowTrans As DataRow) ' for Each Sunday Worked Overtime
        If rowOT.Item("Rate1SunEnable") Or rowOT.Item("Rate2SunEnable") Or rowOT.Item("Rate3SunEnable") Then
            If rowTrans.Item("Status") = TPStatus.ClockOut Then
                If CDate(rowTrans.Item("CalcAsTransDate")).DayOfWeek = DayOfWeek.Sunday Then
                    Dim OT1, OT2, OT3, regtot As Integer

                    regtot = rowTrans.Item("RegularTime")
                    If rowTrans.Item("DailyTotal") > 0 Then
                        OT1 = 7 * 24 * 60
                        If rowOT.Item("Rate1SunEnable") Then
                            OT1 = rowOT.Item("Rate1SunHours")
                        End If
                        OT2 = 7 * 24 * 60
                        If rowOT.Item("Rate2SunEnable") Then
                            OT2 = rowOT.Item("Rate2SunHours")
                        End If
                        OT3 = 7 * 24 * 60
                        If rowOT.Item("Rate3SunEnable") Then
                            OT3 = rowOT.Item("Rate3SunHours")
                        End If

                        ' Example: Rate1SunHours 0 with the other tiers disabled moves all of a
                        ' 480-minute RegularTime into OT1Total and leaves RegularTime 0.
                        If regtot > OT3 Then
                            rowTrans.Item("OT3Total") += (regtot - OT3)
                            regtot = OT3
                        End If

                        If regtot > OT2 Then
                            rowTrans.Item("OT2Total") += (regtot - OT2)
                            regtot = OT2
                        End If

                        If regtot > OT1 Then
                            rowTrans.Item("OT1Total") += (regtot - OT1)
                            regtot = OT1
                        End If

                        rowTrans.Item("RegularTime") = regtot
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same rule as tpCalcOTSunday for rows dated Saturday, with the Saturday tier values.
    ''' </summary>
    Public Sub tpCalcOTSaturday(ByRef rowTrans As DataRow) ' for Each Saturday Worked Overtime
        If rowOT.Item("Rate1SatEnable") Or rowOT.Item("Rate2SatEnable") Or rowOT.Item("Rate3SatEnable") Then
            If rowTrans.Item("Status") = TPStatus.ClockOut Then
                If CDate(rowTrans.Item("CalcAsTransDate")).DayOfWeek = DayOfWeek.Saturday Then

                    Dim OT1, OT2, OT3, regtot As Integer

                    regtot = rowTrans.Item("RegularTime")
                    If rowTrans.Item("DailyTotal") > 0 Then
                        OT1 = 7 * 24 * 60
                        If rowOT.Item("Rate1SatEnable") Then
                            OT1 = rowOT.Item("Rate1SatHours")
                        End If
                        OT2 = 7 * 24 * 60
                        If rowOT.Item("Rate2SatEnable") Then
                            OT2 = rowOT.Item("Rate2SatHours")
                        End If
                        OT3 = 7 * 24 * 60
                        If rowOT.Item("Rate3SatEnable") Then
                            OT3 = rowOT.Item("Rate3SatHours")
                        End If

                        If regtot > OT3 Then
                            rowTrans.Item("OT3Total") += (regtot - OT3)
                            regtot = OT3
                        End If

                        If regtot > OT2 Then
                            rowTrans.Item("OT2Total") += (regtot - OT2)
                            regtot = OT2
                        End If

                        If regtot > OT1 Then
                            rowTrans.Item("OT1Total") += (regtot - OT1)
                            regtot = OT1
                        End If

                        rowTrans.Item("RegularTime") = regtot
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Holiday tiers start from DailyTotal rather than RegularTime, and they also accept rows of
    ''' TransType 22 besides clock-outs. The minutes go to OT1Total to OT3Total and the rest
    ''' overwrites RegularTime. Because this rule runs first, a holiday on a Saturday or Sunday is
    ''' split again by the weekend rule, starting from that remainder.
    ''' </summary>
    Public Sub tpCalcOTHoliday(ByRef rowTrans As DataRow) ' Overtime for Every Holiday Worked
        If rowOT.Item("Rate1HolidayEnable") Or rowOT.Item("Rate2HolidayEnable") Or rowOT.Item("Rate3HolidayEnable") Then
            If rowTrans.Item("Status") = TPStatus.ClockOut Or rowTrans.Item("TransType") = 22 Then

                Dim OT1, OT2, OT3, regtot As Integer

                regtot = rowTrans.Item("DailyTotal")

                ' Example: DailyTotal 600 on a holiday with only Rate1HolidayHours 480 enabled
                ' adds 120 to OT1Total and sets RegularTime to 480.
                If regtot > 0 AndAlso IsHoliday(rowTrans.Item("CalcAsTransDate")) Then
                    OT1 = 7 * 24 * 60
                    If rowOT.Item("Rate1HolidayEnable") Then
                        OT1 = rowOT.Item("Rate1HolidayHours")
                    End If
                    OT2 = 7 * 24 * 60
                    If rowOT.Item("Rate2HolidayEnable") Then
                        OT2 = rowOT.Item("Rate2HolidayHours")
                    End If
                    OT3 = 7 * 24 * 60
                    If rowOT.Item("Rate3HolidayEnable") Then
                        OT3 = rowOT.Item("Rate3HolidayHours")
                    End If

                    If regtot > OT3 Then
                        rowTrans.Item("OT3Total") += (regtot - OT3)
                        regtot = OT3
                    End If

                    If regtot > OT2 Then
                        rowTrans.Item("OT2Total") += (regtot - OT2)
                        regtot = OT2
                    End If

                    If regtot > OT1 Then
                        rowTrans.Item("OT1Total") += (regtot - OT1)
                        regtot = OT1
                    End If

                    rowTrans.Item("RegularTime") = regtot
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Matches the date part of DT against the profile's Date1 to Date20 columns, skipping empty
    ''' ones. A stored date matches only if it carries no time of day, because DT is cut to midnight
    ''' and compared exactly.
    ''' </summary>
    Public Function IsHoliday(ByVal DT As Date) As Boolean
        DT = DT.Date
        Dim r As DataRow = rowProfile

        If Not IsDBNull(r.Item("Date1")) AndAlso DT = r.Item("Date1") Then Return True
        If Not IsDBNull(r.Item("Date2")) AndAlso DT = r.Item("Date2") Then Return True
        If Not IsDBNull(r.Item("Date3")) AndAlso DT = r.Item("Date3") Then Return True
        If Not IsDBNull(r.Item("Date4")) AndAlso DT = r.Item("Date4") Then Return True
        If Not IsDBNull(r.Item("Date5")) AndAlso DT = r.Item("Date5") Then Return True
        If Not IsDBNull(r.Item("Date6")) AndAlso DT = r.Item("Date6") Then Return True
        If Not IsDBNull(r.Item("Date7")) AndAlso DT = r.Item("Date7") Then Return True
        If Not IsDBNull(r.Item("Date8")) AndAlso DT = r.Item("Date8") Then Return True
        If Not IsDBNull(r.Item("Date9")) AndAlso DT = r.Item("Date9") Then Return True
        If Not IsDBNull(r.Item("Date10")) AndAlso DT = r.Item("Date10") Then Return True
        If Not IsDBNull(r.Item("Date11")) AndAlso DT = r.Item("Date11") Then Return True
        If Not IsDBNull(r.Item("Date12")) AndAlso DT = r.Item("Date12") Then Return True
        If Not IsDBNull(r.Item("Date13")) AndAlso DT = r.Item("Date13") Then Return True
        If Not IsDBNull(r.Item("Date14")) AndAlso DT = r.Item("Date14") Then Return True
        If Not IsDBNull(r.Item("Date15")) AndAlso DT = r.Item("Date15") Then Return True
        If Not IsDBNull(r.Item("Date16")) AndAlso DT = r.Item("Date16") Then Return True
        If Not IsDBNull(r.Item("Date17")) AndAlso DT = r.Item("Date17") Then Return True
        If Not IsDBNull(r.Item("Date18")) AndAlso DT = r.Item("Date18") Then Return True
        If Not IsDBNull(r.Item("Date19")) AndAlso DT = r.Item("Date19") Then Return True
        If Not IsDBNull(r.Item("Date20")) AndAlso DT = r.Item("Date20") Then Return True

        Return False
    End Function

    ''' <summary>
    ''' Zeros all six overtime columns before the overtime rules run, since those rules add into
    ''' OTnTotal and, in the weekly rule, into OT1 to OT3.
    ''' </summary>
    Public Sub tpClearOTColumns()
        Dim x As Integer
        Dim r As DataRow

        If dtTrans.Rows.Count > 0 Then
            For x = 0 To dtTrans.Rows.Count - 1
                r = dtTrans.Rows(x)

                With r
                    .Item("OT1") = 0
                    .Item("OT2") = 0
                    .Item("OT3") = 0
                    .Item("OT1Total") = 0
                    .Item("OT2Total") = 0
                    .Item("OT3Total") = 0
                End With
            Next
        End If
    End Sub

    ''' <summary>
    ''' Copies DailyTotal into RegularTime on every row, so each day's total becomes the starting
    ''' regular time that the overtime rules cut from. Rows without a day total receive whatever
    ''' their DailyTotal holds.
    ''' </summary>
    Private Sub tpCalcRegTimeDailyTotals()
        If dtTrans.Rows.Count > 0 Then
            For ctr = 0 To dtTrans.Rows.Count - 1
                dtTrans.Rows(ctr).Item("RegularTime") = dtTrans.Rows(ctr).Item("DailyTotal")
            Next
        End If
    End Sub

    ''' <summary>
    ''' Keeps one running sum of TransTotal over the whole table, never reset per day or week.
    ''' Example: shifts of 240 and 480 minutes give RunningTotal 240 and 720. Once an Exception
    ''' TransTotal is met, every later out, plus or minus row gets -1000001.
    ''' </summary>
    Public Sub tpCalcRunningTotals()
        Dim x As Integer
        Dim r As DataRow
        Dim RunningTotal As Integer = 0

        For x = 0 To dtTrans.Rows.Count - 1
            r = dtTrans.Rows(x)

            With r
                Select Case .Item("Status")
                    Case TPStatus.ClockIn
                        ' An Exception on a clock-in sets the marker for everything after it,
                        ' including rows of later days.
                        If r.Item("TransTotal") = TPTotalContants.Exception Then
                            RunningTotal = -1000001
                        Else
                            ' A normal clock-in shows Blank; a clock-in with an Exception leaves
                            ' its own RunningTotal as it was.
                            .Item("RunningTotal") = TPTotalContants.Blank
                        End If

                    Case TPStatus.ClockOut, TPStatus.PlusTime, TPStatus.MinusTime
                        If RunningTotal <> -1000001 Then
                            If .Item("TransTotal") <> TPTotalContants.Exception And .Item("TransTotal") <> TPTotalContants.Blank Then
                                RunningTotal += .Item("TransTotal")
                                .Item("RunningTotal") = RunningTotal
                            ElseIf .Item("TransTotal") = TPTotalContants.Exception Then
                                RunningTotal = -1000001
                                .Item("RunningTotal") = RunningTotal
                            Else
                                .Item("RunningTotal") = TPTotalContants.Blank
                            End If
                        Else
                            .Item("RunningTotal") = RunningTotal
                        End If
                End Select
            End With
        Next
    End Sub

    ''' <summary>
    ''' Groups counted rows into weeks and writes each week's TransTotal sum into the WeekTotal of
    ''' the week's last counted row; other counted rows get Blank. Rows marked Ignore are skipped
    ''' and keep their old WeekTotal. The summing rules match tpCalcDailyTotals, with weeks in place
    ''' of days.
    ''' </summary>
    Public Sub tpCalcWeeklyTotals()
        Dim calcDate As Date
        Dim WeekTotal As Integer

        Dim BeginWeekDayNumber As Integer = rowProfile.Item("WeekDefinition")
        Dim BeginWeekDay As Date = rowProfile.Item("timePeriod")

        Dim dtStr As String = ""
        Dim Dtemp As Date
        Dim rRow, fRow As DataRow
        Dim prevStatus As Integer
        Dim minDiff As Integer
        Dim reguse As Boolean = True

        If dtTrans.Rows.Count > 0 Then
            fRow = dtTrans.Rows(0)

            For i As Integer = 0 To dtTrans.Rows.Count - 1
                rRow = dtTrans.Rows(i)

                If Not rRow.Item("Ignore") Then
                    calcDate = rRow.Item("CalcAsTransDate")
                    rRow.Item("WeekTotal") = TPTotalContants.Blank

                    If reguse = True Then
                        reguse = False
                        Dim dayNum As Integer = calcDate.DayOfWeek
                        dtStr = " " & BeginWeekDay.TimeOfDay.ToString

                        ' Dtemp is the latest WeekDefinition weekday on or before the first row's
                        ' date, at timePeriod's time of day. Example: WeekDefinition 0 and a first
                        ' row on a Wednesday give the preceding Sunday.
                        If BeginWeekDayNumber > dayNum Then
                            Dtemp = DateAdd(DateInterval.Day, BeginWeekDayNumber - dayNum - 7, calcDate).Date
                        Else
                            Dtemp = DateAdd(DateInterval.Day, BeginWeekDayNumber + 7 - dayNum - 7, calcDate).Date
                        End If

                        Dtemp = Dtemp & dtStr
                        WeekTotal = 0
                    End If

                    minDiff = DateDiff(DateInterval.Minute, Dtemp, calcDate)

                    ' A row 10080 minutes or more after the week start opens a new week, and the
                    ' old week's last row receives its total. The new start is recomputed from
                    ' this row, so weeks without rows are stepped over.
                    If minDiff >= (1440 * 7) Then
                        fRow.Item("WeekTotal") = WeekTotal
                        WeekTotal = 0
                        rRow = dtTrans.Rows(i)
                        fRow = dtTrans.Rows(i)

                        Dim dayNum As Integer = calcDate.DayOfWeek
                        dtStr = " " & BeginWeekDay.TimeOfDay.ToString

                        If BeginWeekDayNumber > dayNum Then
                            Dtemp = DateAdd(DateInterval.Day, BeginWeekDayNumber - dayNum - 7, calcDate).Date
                        Else
                            Dtemp = DateAdd(DateInterval.Day, BeginWeekDayNumber + 7 - dayNum - 7, calcDate).Date
                        End If

                        Dtemp = Dtemp & dtStr
                    Else
                        fRow = rRow
                    End If

                    prevStatus = rRow.Item("Status")

                    Select Case prevStatus
                        Case 0  'if the status is Clock Out
                            ' An out row with an Exception or Blank TransTotal sets the whole
                            ' week's sum to -1000001.
                            If rRow.Item("TransTotal") <> TPTotalContants.Exception And rRow.Item("TransTotal") <> TPTotalContants.Blank And WeekTotal <> -1000001 Then
                                WeekTotal += rRow.Item("TransTotal")
                            Else
                                WeekTotal = -1000001
                            End If
                        Case 2, 3 'if the status is Minus or Plus Time
                            If rRow.Item("TransTotal") <> TPTotalContants.Exception And WeekTotal <> -1000001 Then
                                If rRow.Item("TransTotal") <> TPTotalContants.Blank Then
                                    WeekTotal += rRow.Item("TransTotal")
                                End If
                            Else
                                WeekTotal = -1000001
                            End If
                    End Select

                    If prevStatus = 1 And rRow.Item("TransTotal") = TPTotalContants.Exception Then WeekTotal = -1000001
                End If
            Next

            ' After the loop, the table's last row gets the final week's total when the last
            ' counted row was an out, plus or minus row.
            If prevStatus = 0 Or prevStatus = 2 Or prevStatus = 3 Then
                rRow.Item("WeekTotal") = WeekTotal
            End If
        End If
    End Sub

    ''' <summary>
    ''' Groups rows into days that start at the profile's DayBoundary time, and writes each day's
    ''' TransTotal sum into the DailyTotal of the day's last row; every other row gets Blank. Unlike
    ''' tpReInsertIntoRegTotals, this pass does not skip rows marked Ignore.
    ''' </summary>
    Private Sub tpCalcDailyTotals()
        'to calculate the daily totals
        Dim calcDate As Date
        Dim DayTotal As Integer

        Dim dtStr As String = CType(rowProfile.Item("DayBoundary"), Date).TimeOfDay.ToString
        Dim bTime As Date
        Dim minDiff As Integer
        Dim rRow As DataRow
        Dim fRow As DataRow
        Dim prevStatus As Integer

        Dim useDay As Boolean = True
        DayTotal = 0

        If dtTrans.Rows.Count > 0 Then
            fRow = dtTrans.Rows(0)

            For i As Integer = 0 To dtTrans.Rows.Count - 1

                rRow = dtTrans.Rows(i)
                calcDate = rRow.Item("CalcAsTransDate")
                rRow.Item("DailyTotal") = TPTotalContants.Blank

                If useDay = True Then
                    useDay = False
                    bTime = calcDate.Date & " " & dtStr
                    minDiff = DateDiff(DateInterval.Minute, bTime, calcDate)

                    ' Example: DayBoundary 06:00 and a first row at 05:30 give a negative
                    ' difference, so the day started at 06:00 on the previous date.
                    If minDiff < 0 Then bTime = DateAdd(DateInterval.Day, -1, bTime)

                    rRow = dtTrans.Rows(i)
                    fRow = dtTrans.Rows(i)
                End If

                minDiff = DateDiff(DateInterval.Minute, bTime, calcDate)

                ' A row 1440 minutes or more after the day start means a new day, and the sum so
                ' far is written to fRow, the previous day's last row.
                If minDiff >= (1440) Then
                    fRow.Item("DailyTotal") = DayTotal
                    DayTotal = 0

                    rRow = dtTrans.Rows(i)
                    fRow = dtTrans.Rows(i)
                    bTime = calcDate.Date & " " & dtStr
                    minDiff = DateDiff(DateInterval.Minute, bTime, calcDate)

                    If minDiff < 0 Then bTime = DateAdd(DateInterval.Day, -1, bTime)
                Else
                    fRow = rRow
                End If

                prevStatus = rRow.Item("Status")

                Select Case prevStatus
                    Case 0  'if the status is clock out
                        ' An out with an Exception or Blank TransTotal, such as an out with no
                        ' matching in, sets the day's sum to -1000001.
                        If rRow.Item("TransTotal") <> TPTotalContants.Exception And rRow.Item("TransTotal") <> TPTotalContants.Blank And DayTotal <> -1000001 Then
                            'Remember that the below line's "+" does not concatonate, it adds reg time to "total"
                            DayTotal += rRow.Item("TransTotal")
                        Else
                            DayTotal = -1000001
                        End If
                    ' Plus and minus rows with a Blank TransTotal are passed over without
                    ' affecting the day; only an Exception does that.
                    Case 2, 3 'if the status is minus or plus time
                        If rRow.Item("TransTotal") <> TPTotalContants.Exception And DayTotal <> -1000001 Then
                            If rRow.Item("TransTotal") <> TPTotalContants.Blank Then
                                DayTotal += rRow.Item("TransTotal")
                            End If
                        Else
                            DayTotal = -1000001
                        End If
                End Select

                If prevStatus = 1 And rRow.Item("TransTotal") = TPTotalContants.Exception Then DayTotal = -1000001
            Next

            ' The final day's total goes on the table's last row when the last status was out,
            ' plus or minus. A trailing clock-in leaves Blank.
            If prevStatus = 0 Or prevStatus = 2 Or prevStatus = 3 Then
                rRow.Item("DailyTotal") = DayTotal
            ElseIf prevStatus = 1 Then
                rRow.Item("DailyTotal") = TPTotalContants.Blank
            End If
        End If
    End Sub

    ''' <summary>
    ''' First pass over the raw punches. It pairs each in with the preceding out to measure the time
    ''' off between them, folds short gaps into breaks by marking both punches Ignore, and flags ins
    ''' or outs that have no partner. Statuses are reset to ClockIn or ClockOut and Ignore to False
    ''' on every pass, so break decisions are rebuilt from scratch each run. Returns True when any
    ''' unpaired punch was found.
    ''' </summary>
    Private Function TPCalcTransOutTotals() As Boolean
        Dim blank As Boolean = False
        Dim sawHead As Boolean = False
        Dim dtNow, TransDate, tOutDate, prevTransDate As Date
        Dim tempTAmount As Integer

        Dim nrowTrans, rowTrans As DataRow
        Dim pTran As Double

        sawHead = False
        ' prevTransDate starts at a placeholder, so an in with no earlier matched out gets a Blank
        ' OutTransTotal.
        prevTransDate = "January 1, 2000"

        For x = 0 To dtTrans.Rows.Count - 1
            nrowTrans = dtTrans.Rows(x)

            With nrowTrans
                Select Case .Item("Status")
                    Case TPStatus.ClockIn, TPStatus.BreakIN
                        .Item("Ignore") = False
                        .Item("Status") = TPStatus.ClockIn
                        dtNow = .Item("CalcAsTransDate")
                        TransDate = .Item("TransDate")
                        If sawHead = False Then
                            ' inptrPrevTrans links the in to the idxTransaction of the latest out
                            ' row seen.
                            .Item("inptrPrevTrans") = pTran
                            If prevTransDate <> "January 1, 2000" Then
                                ' OutTransTotal is the time off in minutes, from the previous
                                ' matched out's TransDate to this in's TransDate.
                                .Item("OutTransTotal") = DateDiff(DateInterval.Minute, prevTransDate, TransDate)
                                If rowProfile.Item("EnableIgnore") Then
                                    ' Example: BreakTime 30 and a 25-minute gap mark both punches
                                    ' as a break. The in gets TimeAmount 0, and the pair drops out
                                    ' of the totals.
                                    If .Item("OutTransTotal") <= (rowProfile.Item("BreakTime")) Then
                                        .Item("Ignore") = True
                                        .Item("Status") = TPStatus.BreakIN
                                        .Item("TimeAmount") = 0
                                        .Item("inptrPrevTrans") = DBNull.Value

                                        rowTrans.Item("Ignore") = True
                                        rowTrans.Item("Status") = TPStatus.BreakOUT
                                        rowTrans.Item("TransTotal") = TPTotalContants.Blank
                                        rowTrans.Item("RunningTotal") = TPTotalContants.Blank
                                        rowTrans.Item("AutoLunchValue") = TPTotalContants.Blank
                                        rowTrans.Item("inptrPrevTrans") = DBNull.Value

                                    ElseIf rowProfile.Item("EnableExcess") Then
                                        'This checks to see if the OutTransTotal is less than or equal to the ExcessTime
                                        If .Item("OutTransTotal") <= (rowProfile.Item("ExcessTime")) Then
                                            ' The excess check sits inside EnableIgnore, so it
                                            ' applies only when ignoring is on and the gap is
                                            ' longer than BreakTime. Example: BreakTime 30,
                                            ' ExcessTime 45 and a 40-minute gap fold the break and
                                            ' add a minus row of 10 minutes; a 50-minute gap keeps
                                            ' the punches as separate shifts.
                                            .Item("Ignore") = True
                                            .Item("Status") = TPStatus.BreakIN
                                            .Item("inptrPrevTrans") = DBNull.Value

                                            rowTrans.Item("Ignore") = True
                                            rowTrans.Item("Status") = TPStatus.BreakOUT
                                            rowTrans.Item("TransTotal") = TPTotalContants.Blank
                                            rowTrans.Item("RunningTotal") = TPTotalContants.Blank
                                            rowTrans.Item("AutoLunchValue") = TPTotalContants.Blank
                                            rowTrans.Item("inptrPrevTrans") = DBNull.Value

                                            'Call tpInsertExcessBreakTime
                                            tempTAmount = .Item("OutTransTotal") - rowProfile.Item("BreakTime")
                                            ' The deduction row is appended to the same table this
                                            ' loop reads. A For loop's end value is fixed when the
                                            ' loop starts, so the new row isn't visited in this
                                            ' pass.
                                            tpInsertExcessBreakTime(nrowTrans, tempTAmount)
                                            Excess_F = True
                                        Else
                                            .Item("Ignore") = False
                                            rowTrans.Item("Ignore") = False
                                        End If
                                    Else
                                        .Item("Ignore") = False
                                        rowTrans.Item("Ignore") = False
                                    End If
                                End If
                            Else
                                'There is no previous time
                                .Item("OutTransTotal") = TPTotalContants.Blank
                            End If
                        Else
                            ' Two ins with no out between them: this in is marked as an exception.
                            .Item("TransTotal") = TPTotalContants.Exception
                            .Item("inptrPrevTrans") = DBNull.Value
                            blank = True

                            .Item("OutTransTotal") = TPTotalContants.Exception
                        End If
                        sawHead = True

                    Case TPStatus.ClockOut, TPStatus.BreakOUT
                        .Item("Ignore") = False
                        .Item("Status") = TPStatus.ClockOut
                        ' pTran and rowTrans track the latest out, so the next in can link to it
                        ' or mark it as a break.
                        pTran = .Item("idxTransaction")
                        rowTrans = nrowTrans
                        If sawHead = True Then
                            tOutDate = .Item("CalcAsTransDate")
                            prevTransDate = .Item("TransDate")
                            .Item("TransTotal") = TPTotalContants.Blank
                        Else
                            ' An out with no in before it is marked as an exception.
                            .Item("TransTotal") = TPTotalContants.Exception
                            .Item("inptrPrevTrans") = DBNull.Value
                            blank = True
                        End If
                        sawHead = False

                    Case TPStatus.PlusTime

                    Case TPStatus.MinusTime

                End Select
            End With
        Next

        Return blank
    End Function

    ''' <summary>
    ''' Builds a minus-time Excess Break Time row worth timeToEnter minutes and appends it to
    ''' dsTransCalc.tblTransactions. It copies the owner pointers, station and TransDate from the in
    ''' punch rT and also takes CalcAsTransDate from rT's TransDate. The row is only added in
    ''' memory; tpCalcProfile saves it through its own adapter when Excess_F is set.
    ''' </summary>
    Public Function tpInsertExcessBreakTime(ByVal rT As DataRow, ByVal timeToEnter As Integer)
        Dim ta As New dsTransCalcTableAdapters.tblTransactionsTableAdapter
        Dim dt As DataTable = dsTransCalc.tblTransactions
        Dim dr As DataRow = dt.NewRow

        With dr
            .Item("idxTransaction") = TPGenPrimaryKey()
            .Item("Status") = TPStatus.MinusTime     'TPStatus Minus_Time
            .Item("TransType") = TPReturnTransTypeIndex("Excess Break Time")
            .Item("ptrAccessUser") = rT("ptrAccessUser")
            .Item("ptrProfile") = rT("ptrProfile")
            .Item("ptrLocation") = rT("ptrLocation")
            .Item("ptrShift") = rT("ptrShift")
            .Item("ptrCompany") = rT("ptrCompany")
            .Item("ptrDepartment") = rT("ptrDepartment")
            .Item("TransDate") = rT("TransDate")
            .Item("ModifiedDate") = Date.Now
            .Item("DollarAmount") = 0
            .Item("Inserted") = True
            .Item("Note") = ""
            ' Stored as a negative amount, so it lowers the day's total once TransTotal is set
            ' from TimeAmount.
            .Item("TimeAmount") = (timeToEnter * -1)

            .Item("AutoLunchValue") = TP_TotalValues.Dash
            .Item("TransTotal") = TP_TotalValues.Dash
            .Item("DailyTotal") = TP_TotalValues.Dash
            .Item("WeekTotal") = TP_TotalValues.Dash
            .Item("RunningTotal") = TP_TotalValues.Dash

            .Item("StationName") = rT("StationName")

            .Item("CalcAsTransDate") = rT("TransDate")
            .Item("OnTimeStatus") = TP_TotalValues.Dash
            .Item("OT1Total") = 0
            .Item("OT2Total") = 0
            .Item("OT3Total") = 0
            .Item("RegularTime") = 0
            .Item("LeaveUnSnapped") = True
            .Item("OT1") = 0
            .Item("OT2") = 0
            .Item("OT3") = 0
            .Item("RegularTotal") = 0
            .Item("Ignore") = False
        End With

        dt.Rows.Add(dr)

    End Function

    ''' <summary>
    ''' Second pass: each non-ignored clock-out gets a TransTotal equal to the minutes since the
    ''' last non-ignored clock-in, less the auto-lunch deduction, plus the row's TimeAmount. Break
    ''' punches are marked Ignore, so the in before a break and the out after it pair up and the
    ''' break stays inside one span. Plus and minus rows get their TimeAmount only if they qualify
    ''' for both pay and overtime; the rest stay Blank for TPInsertNonQualifyingRegTime. Returns
    ''' True when any unpaired punch was found.
    ''' </summary>
    Private Function TPCalcTransTotals() As Boolean
        Dim rowtemprTran As DataRow
        Dim dtNow As Date
        Dim lDate As Date
        Dim rowTrans As DataRow
        Dim TransDate, prevTransDate As Date
        Dim blank As Boolean = False
        Dim sawHead As Boolean = False
        Dim pTran As Double
        Dim tempTAmount As Integer

        sawHead = False
        prevTransDate = "January 1, 2000"

        For x = 0 To dtTrans.Rows.Count - 1
            rowtemprTran = dtTrans.Rows(x)

            With rowtemprTran
                Select Case .Item("Status")
                    Case TPStatus.ClockIn  '1 is shift in
                        If Not .Item("Ignore") Then
                            dtNow = .Item("CalcAsTransDate")
                            TransDate = .Item("TransDate")
                            pTran = .Item("idxTransaction")
                            If sawHead = False Then
                                .Item("TransTotal") = TPTotalContants.Blank
                            Else
                                .Item("TransTotal") = TPTotalContants.Exception
                                blank = True
                            End If
                            sawHead = True
                        End If

                    Case TPStatus.ClockOut
                        If Not .Item("Ignore") Then
                            rowTrans = rowtemprTran
                            If sawHead = True Then
                                lDate = .Item("CalcAsTransDate")
                                prevTransDate = .Item("TransDate")
                                ' The out row points back to the idxTransaction of its clock-in.
                                .Item("inptrPrevTrans") = pTran
                                tempTAmount = 0

                                If rowProfile.Item("AutoLunch") Then
                                    ' The auto lunch is deducted whenever the span is longer than
                                    ' AutoLunchTime itself. Example: AutoLunchTime 30, an in at
                                    ' 08:00 and an out at 16:30 give 510 - 30 = 480 minutes plus
                                    ' TimeAmount.
                                    If (DateDiff(DateInterval.Minute, dtNow, lDate)) > (rowProfile.Item("AutoLunchTime")) Then
                                        .Item("AutoLunchValue") = rowProfile.Item("AutoLunchTime")
                                        tempTAmount = rowProfile.Item("AutoLunchTime")
                                    Else
                                        .Item("AutoLunchValue") = TPTotalContants.Blank
                                    End If
                                End If

                                ' Example with auto lunch off: an in at 08:00, a break out at
                                ' 12:00 and a break in at 12:20 (both marked Ignore), and an out
                                ' at 16:00 give 480 minutes plus TimeAmount.
                                .Item("TransTotal") = (DateDiff(DateInterval.Minute, dtNow, lDate) - tempTAmount) + .Item("TimeAmount")
                            Else
                                .Item("TransTotal") = TPTotalContants.Exception
                                .Item("inptrPrevTrans") = DBNull.Value
                                blank = True
                            End If
                            sawHead = False
                        End If

                    Case TPStatus.PlusTime '  Add hours
                        .Item("inptrPrevTrans") = DBNull.Value
                        If tpQualify(.Item("TransType")) And tpOTQualify(rowProfile.Item("OTQualify"), .Item("TransType")) Then
                            .Item("TransTotal") = .Item("TimeAmount")
                        Else
                            .Item("TransTotal") = TPTotalContants.Blank
                        End If
                    Case TPStatus.MinusTime
                        .Item("inptrPrevTrans") = DBNull.Value
                        If tpQualify(.Item("TransType")) And tpOTQualify(rowProfile.Item("OTQualify"), .Item("TransType")) Then
                            .Item("TransTotal") = .Item("TimeAmount")
                        Else
                            .Item("TransTotal") = TPTotalContants.Blank
                        End If
                End Select
            End With
        Next

        Return blank
    End Function

    ''' <summary>
    ''' Decides whether a plus or minus type counts toward overtime. With OTQualify False it always
    ''' returns False. Otherwise leave types follow the Include flags on rowOT; PW, SW, tMinus,
    ''' tPlus, tRate, tFlat, ExcessBreakTime and the types 22, 25, 26 and 27 always count; EW,
    ''' earned time and any other type never do. A leave type whose Include flag is off falls out of
    ''' the Select and returns r, which is False.
    ''' </summary>
    Public Function tpOTQualify(ByVal OTQualify As Boolean, ByVal TransType As Integer) As Boolean
        Dim r As Boolean = False
        If OTQualify Then
            With rowOT
                Select Case TransType
                    Case TPTransTypeValue.Vacation, TPTransTypeValue.VacationX
                        If .Item("IncludeVacation") Then Return True

                    Case TPTransTypeValue.Sick, TPTransTypeValue.SickX
                        If .Item("IncludeSick") Then Return True

                    Case TPTransTypeValue.PTO
                        If .Item("IncludePTO") Then Return True

                    Case TPTransTypeValue.JuryDuty
                        If .Item("IncludeJury") Then Return True

                    Case TPTransTypeValue.Bereavement
                        If .Item("IncludeBereavement") Then Return True

                    Case TPTransTypeValue.HolidayAuto, TPTransTypeValue.HolidayManual
                        If .Item("IncludeHoliday") Then Return True

                    Case TPTransTypeValue.PW, TPTransTypeValue.SW
                        Return True

                    Case TPTransTypeValue.EW
                        Return False

                    Case TPTransTypeValue.EarnedTime_Origin, TPTransTypeValue.EarnedTime_Deduction
                        Return False

                    Case TPTransTypeValue.tMinus, TPTransTypeValue.tPlus, TPTransTypeValue.tRate, TPTransTypeValue.tFlat, TPTransTypeValue.ExcessBreakTime, 22, 25, 26, 27
                        Return True

                    Case Else   'if this is not equal to the OTQualify
                        Return False
                End Select
            End With
        End If

        Return r
    End Function

    ''' <summary>
    ''' Decides whether a type counts as paid regular time at all. Leave types follow the profile's
    ''' Qualify flags, the other listed types always count, and unlisted types don't. EW and the
    ''' earned-time types pass here but fail tpOTQualify, so they are added as regular time after
    ''' the overtime split.
    ''' </summary>
    Public Function tpQualify(ByVal Q As Integer) As Boolean
        Dim r As Boolean = False
        With rowProfile
            Select Case Q
                Case TPTransTypeValue.Vacation, TPTransTypeValue.VacationX
                    If .Item("VacQualify") Then Return True

                Case TPTransTypeValue.Sick, TPTransTypeValue.SickX
                    If .Item("SickQualify") Then Return True

                Case TPTransTypeValue.PTO
                    If .Item("PTOQualify") Then Return True

                Case TPTransTypeValue.JuryDuty
                    If .Item("JuryQualify") Then Return True

                Case TPTransTypeValue.Bereavement
                    If .Item("BereavementQualify") Then Return True

                Case TPTransTypeValue.HolidayAuto, TPTransTypeValue.HolidayManual
                    If .Item("HolQualify") Then Return True

                Case TPTransTypeValue.PW, TPTransTypeValue.SW
                    Return True

                Case TPTransTypeValue.EW
                    Return True

                Case TPTransTypeValue.EarnedTime_Origin, TPTransTypeValue.EarnedTime_Deduction
                    Return True

                Case TPTransTypeValue.tMinus, TPTransTypeValue.tPlus, TPTransTypeValue.tRate, TPTransTypeValue.tFlat, TPTransTypeValue.ExcessBreakTime, 22, 25, 26, 27
                    Return True

                Case Else   'if this is not equal to the Q
                    Return False
            End Select
        End With

        Return r
    End Function

    ''' <summary>
    ''' Returns the punch time moved to a shift boundary, with Snapped set True, when it falls in
    ''' one of the shift's enabled snap windows; otherwise it returns TDate unchanged with Snapped
    ''' False. The punch's own day is tried first and then the day before, so a punch after midnight
    ''' can snap to a shift that began the previous evening. Within a day, the first matching window
    ''' wins, in the order the checks are written.
    ''' </summary>
    Public Function TPResolveSnapTo2(ByVal TransStatus As Integer, ByVal TDate As Date, ByRef Snapped As Boolean, ByVal rowShift As DataRow) As Date
        Dim AbsDay, j As Integer
        Dim dTemp, cTime, TPBegin, BeginIn, BeginBreak, EndO As Date
        Dim DayName, tempDayName As String

        'Get Date
        dTemp = TDate
        AbsDay = TDate.DayOfWeek
        ' Assigning to the function name sets the value returned when the loop ends without a
        ' match.
        TPResolveSnapTo2 = TDate
        Snapped = False 'this shows if the time is snapped/adjusted or not

        For j = 0 To -1 Step -1

            cTime = TDate
            cTime = DateAdd(DateInterval.Day, j, cTime)
            ' DayOfWeek.ToString gives the enum name, so DayName is Sun, Mon and so on, and the
            ' shift columns are looked up from it, such as EnableSun and BeginSun.
            DayName = cTime.DayOfWeek.ToString.Substring(0, 3) 'Returns the first three characters of the day name
            tempDayName = "Enable" & DayName

            If CBool(rowShift.Item(tempDayName)) Then
                tempDayName = "Begin" & DayName
                TPBegin = rowShift.Item(tempDayName)
                BeginIn = CDate(cTime.ToShortDateString & " " & TPBegin.TimeOfDay.ToString)

                If TransStatus = TPStatus.ClockIn Then
                    tempDayName = "LunchEnd" & DayName
                    BeginBreak = rowShift.Item(tempDayName)
                    BeginBreak = CDate(cTime.ToShortDateString & " " & BeginBreak.TimeOfDay.ToString)

                    ' A lunch end earlier than the shift begin belongs to the next calendar day,
                    ' which keeps overnight shifts in order.
                    If DateDiff(DateInterval.Minute, BeginIn, BeginBreak) < 0 Then
                        BeginBreak = DateAdd(DateInterval.Day, 1, BeginBreak)
                    End If

                    If CBool(rowShift.Item("SnapInBeforeEnable")) Then
                        ' Example: Begin 08:00 and SnapInBeforeTime 10 give TPDateBetween a window
                        ' from 07:50 to 08:00, and a match returns 08:00.
                        dTemp = DateAdd(DateInterval.Minute, -rowShift.Item("SnapInBeforeTime"), BeginIn)

                        If TPDateBetween(dTemp, TDate, BeginIn) Then
                            Snapped = True
                            Return BeginIn
                        End If
                    End If

                    If CBool(rowShift.Item("SnapLunchInBeforeEnable")) Then
                        dTemp = DateAdd(DateInterval.Minute, -rowShift.Item("SnapLunchInBeforeTime"), BeginBreak)

                        If TPDateBetween(dTemp, TDate, BeginBreak) Then
                            Snapped = True
                            Return BeginBreak
                        End If
                    End If

                    If CBool(rowShift.Item("SnapInAfterEnable")) Then
                        dTemp = DateAdd(DateInterval.Minute, rowShift.Item("SnapInAfterTime"), BeginIn)
                        If TPDateBetween(BeginIn, TDate, dTemp) Then
                            Snapped = True
                            Return BeginIn
                        End If
                    End If

                    If CBool(rowShift.Item("SnapLunchInAfterEnable")) Then
                        dTemp = DateAdd(DateInterval.Minute, rowShift.Item("SnapLunchInAfterTime"), BeginBreak)
                        If TPDateBetween(BeginBreak, TDate, dTemp) Then
                            Snapped = True
                            Return BeginBreak
                        End If
                    End If
                End If

                If TransStatus = TPStatus.ClockOut Then

                    tempDayName = "LunchBegin" & DayName
                    BeginBreak = rowShift.Item(tempDayName)
                    BeginBreak = CDate(cTime.ToShortDateString & " " & BeginBreak.TimeOfDay.ToString)

                    If DateDiff(DateInterval.Minute, BeginIn, BeginBreak) < 0 Then
                        BeginBreak = DateAdd(DateInterval.Day, 1, BeginBreak)
                    End If

                    tempDayName = "End" & DayName
                    EndO = rowShift.Item(tempDayName)

                    EndO = CDate(cTime.ToShortDateString & " " & EndO.TimeOfDay.ToString)

                    ' An end time earlier than the begin time is moved to the next day. Example:
                    ' Begin 22:00 and End 06:00 give an end of 06:00 on the following day.
                    If DateDiff(DateInterval.Minute, BeginIn, EndO) < 0 Then
                        EndO = DateAdd(DateInterval.Day, 1, EndO)
                    End If

                    If CBool(rowShift.Item("SnapOutBeforeEnable")) Then
                        dTemp = DateAdd(DateInterval.Minute, -rowShift.Item("SnapOutBeforeTime"), EndO)

                        If TPDateBetween(dTemp, TDate, EndO) Then
                            Snapped = True
                            Return EndO
                        End If
                    End If

                    If CBool(rowShift.Item("SnapLunchOutBeforeEnable")) Then
                        dTemp = DateAdd(DateInterval.Minute, -rowShift.Item("SnapLunchOutBeforeTime"), BeginBreak)

                        If TPDateBetween(dTemp, TDate, BeginBreak) Then
                            Snapped = True
                            Return BeginBreak
                        End If
                    End If

                    If CBool(rowShift.Item("SnapOutAfterEnable")) Then
                        dTemp = DateAdd(DateInterval.Minute, rowShift.Item("SnapOutAfterTime"), EndO)

                        If TPDateBetween(EndO, TDate, dTemp) Then
                            Snapped = True
                            Return EndO
                        End If
                    End If

                    If CBool(rowShift.Item("SnapLunchOutAfterEnable")) Then
                        dTemp = DateAdd(DateInterval.Minute, rowShift.Item("SnapLunchOutAfterTime"), BeginBreak)
                        If TPDateBetween(BeginBreak, TDate, dTemp) Then
                            Snapped = True
                            Return BeginBreak
                        End If
                    End If
                End If
            End If
        Next
    End Function

    ''' <summary>
    ''' Classifies a punch against the shift as OnTime, early, late or Unscheduled, together with
    ''' the minutes early or late. It tries the punch's day and then the day before. A disabled day,
    ''' or a clock-in outside the current day's window, goes on to try the previous day.
    ''' </summary>
    Public Function TPResolveOnTime2(ByVal TransStatus As Integer, ByVal TDate As Date, ByVal rowShift As DataRow) As tpOnTime_Record
        Dim dTemp, cTime, TPBegin, BeginIn, BeginBreak, EndO, beginSnapIn, beginSnapOut, beginSnapLunchOut, endSnapOut As Date
        Dim DayName, tempDayName As String
        Dim AbsDay, j, snapAmount As Integer
        Dim r As tpOnTime_Record

        ' This starting value, Unscheduled with amount 0, is also the result for a status that is
        ' neither clock-in nor clock-out.
        r.OnTime_Value = TPOnTime("Unscheduled")
        r.OnTime_Amount = 0

        'Get Date
        dTemp = TDate
        AbsDay = TDate.DayOfWeek

        For j = 0 To -1 Step -1
            cTime = TDate
            cTime = DateAdd(DateInterval.Day, j, cTime)
            DayName = cTime.DayOfWeek.ToString.Substring(0, 3) 'Returns the first three characters of the day name
            tempDayName = "Enable" & DayName

            If CBool(rowShift(tempDayName)) Then
                tempDayName = "Begin" & DayName
                TPBegin = rowShift(tempDayName)
                BeginIn = CDate(cTime.ToShortDateString & " " & TPBegin.TimeOfDay.ToString)

                If TransStatus = TPStatus.ClockIn Then
                    tempDayName = "LunchEnd" & DayName
                    BeginBreak = rowShift(tempDayName)
                    BeginBreak = CDate(cTime.ToShortDateString & " " & BeginBreak.TimeOfDay.ToString)

                    If DateDiff(DateInterval.Minute, BeginIn, BeginBreak) < 0 Then
                        BeginBreak = DateAdd(DateInterval.Day, 1, BeginBreak)
                    End If

                    ' snapAmount is half the gap between the shift begin and the lunch end. The
                    ' window from snapAmount before the begin to snapAmount after the lunch end is
                    ' the only range where a clock-in is classified. Example: Begin 08:00 and
                    ' LunchEnd 12:30 give 270 / 2 = 135, a window from 05:45 to 14:45.
                    snapAmount = (DateDiff(DateInterval.Minute, BeginIn, BeginBreak) / 2)
                    beginSnapOut = DateAdd(DateInterval.Minute, snapAmount, BeginIn)
                    beginSnapIn = DateAdd(DateInterval.Minute, -snapAmount, BeginIn)

                    'This Function checks to see if the time into work or lunch is
                    'before or after the time the employee is suppose to start work
                    'Then it determines if the employee is in early, in late, or
                    'just on time.
                    'If the status = Employee In and the employee is inbetween
                    'BeginIn-Early and BeginIn or BeginIn and BeginIn-Late then
                    'the employee is considered on time.

                    Dim beginInEarly As Date = DateAdd(DateInterval.Minute, -rowShift("InEarlyTime"), BeginIn)
                    Dim beginInLate As Date = DateAdd(DateInterval.Minute, rowShift("InLateTime"), BeginIn)
                    beginSnapLunchOut = DateAdd(DateInterval.Minute, snapAmount, BeginBreak)
                    Dim lbeginInEarly As Date = DateAdd(DateInterval.Minute, -rowShift("LunchInEarlyTime"), BeginBreak)
                    Dim lbeginInLate As Date = DateAdd(DateInterval.Minute, rowShift("LunchInLateTime"), BeginBreak)

                    ' A punch within the early and late allowances around the begin, or around the
                    ' lunch end, is OnTime with amount 0 and ends the search.
                    If DateDiff(DateInterval.Minute, beginInEarly, TDate) >= 0 And DateDiff(DateInterval.Minute, TDate, beginInLate) > 0 Then
                        ' ontime employee in
                        r.OnTime_Value = TPOnTime("OnTime")
                        r.OnTime_Amount = 0
                        Exit For
                    ElseIf DateDiff(DateInterval.Minute, lbeginInEarly, TDate) >= 0 And DateDiff(DateInterval.Minute, TDate, lbeginInLate) > 0 Then
                        ' on time meal in
                        r.OnTime_Value = TPOnTime("OnTime")
                        r.OnTime_Amount = 0
                        Exit For
                    End If

                    'This checks to see if the In or Lunch In is early and
                    'outside the snap time and if a snap time is true
                    ' or it could be later and outside the snap time and if a snap to is true
                    If DateDiff(DateInterval.Minute, beginSnapIn, TDate) >= 0 And DateDiff(DateInterval.Minute, TDate, beginSnapLunchOut) > 0 Then
                        'Work in early
                        If CBool(rowShift("InEarlyEnable")) AndAlso DateDiff(DateInterval.Minute, beginSnapIn, TDate) >= 0 And DateDiff(DateInterval.Minute, TDate, beginInEarly) > 0 Then
                            ' The employee clocked in early and there is a
                            ' early in enable on the shift and the time clocked in
                            ' before the snap amount
                            r.OnTime_Value = TPOnTime("InEarly")
                            ' Example: with the times above, InEarlyTime 5 and InEarlyEnable set,
                            ' a 07:40 punch lies after 05:45 and before 07:55, so it is InEarly by
                            ' 20 minutes.
                            r.OnTime_Amount = DateDiff(DateInterval.Minute, TDate, BeginIn)
                            Exit For
                        ElseIf CBool(rowShift("LunchInEarlyEnable")) AndAlso DateDiff(DateInterval.Minute, beginSnapOut, TDate) >= 0 And DateDiff(DateInterval.Minute, TDate, lbeginInEarly) > 0 Then
                            ' the employee clocked in for lunch early and there is a
                            ' lunch early in enable on the shift and the time
                            ' clocked in before the snap amount
                            r.OnTime_Value = TPOnTime("LunchInEarly")
                            r.OnTime_Amount = DateDiff(DateInterval.Minute, TDate, BeginBreak)
                            Exit For
                        ElseIf CBool(rowShift("InLateEnable")) AndAlso DateDiff(DateInterval.Minute, beginInLate, TDate) > 0 And DateDiff(DateInterval.Minute, TDate, beginSnapOut) > 0 Then
                            'work in late
                            ' the employee clocked in late and there is a
                            ' late in enable on the shift and the time clocked in
                            ' after the snap amount
                            r.OnTime_Value = TPOnTime("InLate")
                            r.OnTime_Amount = DateDiff(DateInterval.Minute, BeginIn, TDate)
                            Exit For
                        ElseIf CBool(rowShift("LunchInLateEnable")) AndAlso DateDiff(DateInterval.Minute, lbeginInLate, TDate) > 0 And DateDiff(DateInterval.Minute, TDate, beginSnapLunchOut) > 0 Then
                            ' the employee clocked in late from lunch and there is a
                            ' lunch late in enable on the shift and the time
                            ' clocked in after the snap amount
                            r.OnTime_Value = TPOnTime("LunchInLate")
                            r.OnTime_Amount = DateDiff(DateInterval.Minute, BeginBreak, TDate)
                            Exit For
                        End If
                        ' Inside the window but matched by no enabled early or late case, the
                        ' punch counts as OnTime.
                        r.OnTime_Value = TPOnTime("OnTime")
                        r.OnTime_Amount = 0
                        Exit For
                    Else
                        ' Outside today's window the result stays Unscheduled, and the loop goes
                        ' on to the previous day.
                        r.OnTime_Value = TPOnTime("Unscheduled")
                        r.OnTime_Amount = 0
                    End If
                End If

                If TransStatus = TPStatus.ClockOut Then
                    tempDayName = "LunchBegin" & DayName
                    BeginBreak = rowShift(tempDayName)
                    BeginBreak = CDate(cTime.ToShortDateString & " " & BeginBreak.TimeOfDay.ToString)

                    If DateDiff(DateInterval.Minute, BeginIn, BeginBreak) < 0 Then
                        BeginBreak = DateAdd(DateInterval.Day, 1, BeginBreak)
                    End If

                    tempDayName = "End" & DayName
                    EndO = rowShift(tempDayName)
                    EndO = CDate(cTime.ToShortDateString & " " & EndO.TimeOfDay.ToString)

                    If DateDiff(DateInterval.Minute, BeginIn, EndO) < 0 Then
                        EndO = DateAdd(DateInterval.Day, 1, EndO)
                    End If

                    ' For clock-outs, the half gap runs from the lunch begin to the shift end, and
                    ' the window reaches from snapAmount before the lunch begin to snapAmount
                    ' after the end. Example: LunchBegin 12:00 and End 16:30 give 135, a window
                    ' from 09:45 to 18:45, with beginSnapIn at 14:15 separating the lunch-out
                    ' cases from the end-of-shift cases.
                    snapAmount = (DateDiff(DateInterval.Minute, BeginBreak, EndO) / 2)
                    beginSnapIn = DateAdd(DateInterval.Minute, snapAmount, BeginBreak)
                    beginSnapOut = DateAdd(DateInterval.Minute, -snapAmount, BeginBreak)

                    Dim beginOutEarly As Date = DateAdd(DateInterval.Minute, -rowShift("OutEarlyTime"), EndO)
                    Dim beginOutLate As Date = DateAdd(DateInterval.Minute, rowShift("OutLateTime"), EndO)
                    endSnapOut = DateAdd(DateInterval.Minute, snapAmount, EndO)
                    Dim lbeginOutEarly As Date = DateAdd(DateInterval.Minute, -rowShift("LunchOutEarlyTime"), BeginBreak)
                    Dim lbeginOutLate As Date = DateAdd(DateInterval.Minute, rowShift("LunchOutLateTime"), BeginBreak)

                    If DateDiff(DateInterval.Minute, beginOutEarly, TDate) >= 0 And DateDiff(DateInterval.Minute, TDate, beginOutLate) > 0 Then
                        ' ontime employee out
                        r.OnTime_Value = TPOnTime("OnTime")
                        r.OnTime_Amount = 0
                        Exit For
                    ElseIf DateDiff(DateInterval.Minute, lbeginOutEarly, TDate) >= 0 And DateDiff(DateInterval.Minute, TDate, lbeginOutLate) > 0 Then
                        ' on time meal out
                        r.OnTime_Value = TPOnTime("OnTime")
                        r.OnTime_Amount = 0
                        Exit For
                    End If

                    If DateDiff(DateInterval.Minute, beginSnapOut, TDate) >= 0 And DateDiff(DateInterval.Minute, TDate, endSnapOut) > 0 Then
                        'Employee leaving early
                        If CBool(rowShift("OutEarlyEnable")) AndAlso DateDiff(DateInterval.Minute, beginSnapIn, TDate) >= 0 And DateDiff(DateInterval.Minute, TDate, beginOutEarly) > 0 Then
                            ' Example: with those times and OutEarlyTime 5, a 16:00 punch lies
                            ' between 14:15 and 16:25, so it is OutEarly by 30 minutes.
                            r.OnTime_Value = TPOnTime("OutEarly")
                            ' The employee clocked out early and there is a
                            ' early out enable on the shift and the time clocked out
                            ' after the snap time
                            r.OnTime_Amount = DateDiff(DateInterval.Minute, TDate, EndO)
                            Exit For
                            'Employee out early for lunch
                        ElseIf CBool(rowShift("LunchOutEarlyEnable")) AndAlso DateDiff(DateInterval.Minute, beginSnapOut, TDate) >= 0 And DateDiff(DateInterval.Minute, TDate, lbeginOutEarly) > 0 Then
                            r.OnTime_Value = TPOnTime("LunchOutEarly")

                            ' The employee clocked out early for lunch and there is a
                            ' lunch early out enable on the shift and the time clocked out
                            ' after the snap time

                            r.OnTime_Amount = DateDiff(DateInterval.Minute, TDate, BeginBreak)
                            Exit For

                        ElseIf CBool(rowShift("OutLateEnable")) AndAlso DateDiff(DateInterval.Minute, beginOutLate, TDate) > 0 And DateDiff(DateInterval.Minute, TDate, endSnapOut) > 0 Then
                            'Employee leaving late
                            r.OnTime_Value = TPOnTime("OutLate")
                            'The employee left late and there is a
                            'Out Late Enable and if the time left is
                            'before the snap time
                            r.OnTime_Amount = DateDiff(DateInterval.Minute, EndO, TDate)
                            Exit For

                        ElseIf CBool(rowShift("LunchOutLateEnable")) AndAlso DateDiff(DateInterval.Minute, lbeginOutLate, TDate) > 0 And DateDiff(DateInterval.Minute, TDate, beginSnapIn) > 0 Then
                            'Employee left late for lunch
                            r.OnTime_Value = TPOnTime("LunchOutLate")
                            ' the employee left late for lunch and there is a
                            ' lunch out late enable and if the time left is before
                            ' the snap time
                            r.OnTime_Amount = DateDiff(DateInterval.Minute, BeginBreak, TDate)
                            Exit For
                        End If
                        r.OnTime_Value = TPOnTime("OnTime")
                        r.OnTime_Amount = 0
                        Exit For
                    Else
                        'time is unscheduled, out of schedule.
                        r.OnTime_Value = TPOnTime("UnScheduled")
                        r.OnTime_Amount = 0
                        ' A clock-out outside the window ends the search as Unscheduled without
                        ' trying the previous day.
                        Exit For
                    End If
                End If
            Else
                'time is unscheduled, out of schedule.
                r.OnTime_Value = TPOnTime("UnScheduled")
                r.OnTime_Amount = 0
                ' A disabled day is Unscheduled for now, and the loop goes on to the previous day.
                Continue For
            End If
        Next j
        Return r
    End Function

End Module
