''' <summary>
''' Progress form that hosts the calculation passes. All times are whole minutes, with 1440 to a day
''' and 10080 to a week. Results are written into the DataRows in place, and only some passes save
''' them.
''' </summary>
Public Class FrmCalcTrans
    ''' <summary>
    ''' -1000000 means no lunch remap; the two-integer constructor sets both values.
    ''' </summary>
    Private oldDefaultLunch As Integer = -1000000
    Private newDefaultLunch As Integer = -1000000
    ''' <summary>
    ''' Appended to the caption on Load; empty by default, so the caption is unchanged.
    ''' </summary>
    Private period As String = ""

    ''' <summary>
    ''' The caption becomes "Calculate Transactions - " followed by s.
    ''' </summary>
    Public Sub New(ByVal s As String)
        Me.InitializeComponent()
        period = " - " & s
    End Sub
    Public Sub New()
        Me.InitializeComponent()
    End Sub
    ''' <summary>
    ''' i1 is the lunch minutes to replace and i2 the replacement; see TPCalcTransTotals.
    ''' </summary>
    Public Sub New(ByVal i1 As Integer, ByVal i2 As Integer)
        Me.InitializeComponent()
        Me.oldDefaultLunch = i1
        Me.newDefaultLunch = i2
    End Sub
    ' This routine recalculates the daily totals and adds the plus/minus time that does not
    ' qualify for overtime back into the regular time.
    Public Sub tpReInsertIntoRegTotals(ByVal dtTrans As DataTable, ByVal dtPT As DataTable, ByVal idx As Double)
        ' Walks the rows in time order, splits them into work days starting at DayBoundary, and
        ' writes each day's total onto the last row of the day. Plus/minus time that qualifies but
        ' does not count toward overtime is collected per day and added to that row's RegularTime.
        ' dtPT must have a row. With OTQualify on, the overtime profile for ptrOvertime must
        ' exist, since Rows(0) is read without a check.
        Me.taPProfile.FillByIdx(DsProfile.tblProfile, idx)
        With DsProfile.tblProfile
            ' Get the day break (start of work day) from the company
            Dim td As String
            If .Rows.Count > 0 Then
                ' Only the time of day is kept; it is joined to each transaction's date and parsed
                ' back with CDate.
                td = CDate(.Rows(0).Item("DayBoundary")).TimeOfDay.ToString
            Else ' Error!  There is no company attached to this profile, which is most likely an error.
                MsgBox("Error:  There were no company profiles found associated with this Profile.", MsgBoxStyle.Critical)
                Exit Sub
            End If

            ' Get the Pay Type data
            Dim newDay As Boolean = True, minsInDay As Integer, StartOfDay As DateTime
            Dim rowOT As DataRow
            If CBool(dtPT.Rows(0).Item("OTQualify")) Then ' The Payroll qualifies for overtime benifits -
                Dim otIdx As Double = dtPT.Rows(0).Item("ptrOvertime")
                ' Get the Overtime data
                taTransOvertime.FillByOTIdx(TPDataSet.tblOvertime, otIdx)
                With TPDataSet.tblOvertime
                    rowOT = .Rows(0)
                End With
            End If
            Dim total As Integer = 0 ' Accumulates the total for all incomming transaction events
            Dim accumOTTime As Integer = 0
            Dim rowPrevTrans, rowTrans As DataRow
            Dim Status As Integer
            If dtTrans.Rows.Count > 0 Then
                rowPrevTrans = dtTrans.Rows(0)
                Dim TransDate As DateTime
                For i2 = 0 To dtTrans.Rows.Count - 1
                    rowTrans = dtTrans.Rows(i2)
                    TransDate = CType(rowTrans("CalcAsTransDate"), DateTime)
                    rowTrans.Item("DailyTotal") = TPTotalContants.Blank
                    If newDay Then ' Get the first record in order to calculate the following transactions
                        ' Get the beginning calc date and the starting day with the starting boundary (time)
                        newDay = False
                        ' Example with DayBoundary 06:00: a punch at 03:30 on the 5th is 150
                        ' minutes before 06:00 on the 5th, so its day starts on the 4th at 06:00.
                        StartOfDay = CDate(TransDate.Date & " " & td)
                        minsInDay = DateDiff(DateInterval.Minute, StartOfDay, TransDate)
                        If minsInDay < 0 Then StartOfDay = DateAdd(DateInterval.Day, -1, StartOfDay)

                        rowPrevTrans = dtTrans.Rows(i2)
                        rowTrans = dtTrans.Rows(i2)
                    End If
                    ' If a full day (1440 minutes) has passed since the start of the day
                    minsInDay = DateDiff(DateInterval.Minute, StartOfDay, TransDate)
                    ' A day closes once a punch is 1440 minutes or more past its start. The next
                    ' day starts from that punch's date, so days without punches get no row.
                    If minsInDay >= 1440 Then
                        rowPrevTrans.Item("DailyTotal") = total ' Set the total minutes for the day into the last calc'd transaction
                        ' Adds the qualifying minutes excluded from overtime back into the closed
                        ' day's regular time.
                        rowPrevTrans("RegularTime") += accumOTTime
                        total = 0
                        accumOTTime = 0

                        rowPrevTrans = dtTrans.Rows(i2)
                        rowTrans = dtTrans.Rows(i2)

                        StartOfDay = CDate(TransDate.Date & " " & td)
                        minsInDay = DateDiff(DateInterval.Minute, StartOfDay, TransDate)
                        If minsInDay < 0 Then StartOfDay = DateAdd(DateInterval.Day, -1, StartOfDay)

                    Else ' the minutes have not rolled over the day, so simply add on it the rowPrevTrans.  If this is the last transaction to record, it will record the last remaining bit of time.
                        ' rowPrevTrans tracks the latest row of the open day, which receives the
                        ' total when the day closes.
                        rowPrevTrans = rowTrans
                    End If

                    ' At this point the previous record has been totaled minutes within the regular shift.  
                    ' Anything else is OT.
                    Status = rowTrans.Item("Status")
                    If Status = 0 Then ' Status = 0: the employee is clocked out - his shift is now over with - other statuses include: 1-clocked in, 2-PlusTime, 3-Minus Time
                        ' Once total is -1000001 it stays there until the day closes. A clock-out
                        ' with a Blank TransTotal also marks the day.
                        If CBool(CBool(rowTrans.Item("TransTotal") <> TPTotalContants.Exception) And CBool(rowTrans.Item("TransTotal") <> TPTotalContants.Blank) And CBool(Not total = -1000001)) Then
                            total = total + rowTrans.Item("TransTotal")
                        Else ' If one of the records is an Exception or a single transaction (Daily total = -1000001) then the total should be marked an error
                            total = -1000001
                        End If
                    End If

                    If Status = TPStatus.PlusTime Or Status = TPStatus.MinusTime Then ' Status = 2 - PlusTime, Status = 3 - Minus Time
                        ' Unlike clock-outs, a plus/minus row with a Blank TransTotal is skipped
                        ' without marking the day.
                        If CBool(CBool(rowTrans.Item("TransTotal") <> TPTotalContants.Exception) And CBool(Not total = -1000001)) Then
                            If rowTrans.Item("TransTotal") <> TPTotalContants.Blank Then
                                total = total + rowTrans.Item("TransTotal")
                                ' Check to see if the Transaction is a Holiday or Vacation - if it is, then check the qualifying option (OTQualify)
                                ' and see if it qualifies within the Overtime Total.  If it does NOT qualify, then add the time
                                ' back into the regular time.
                                If CBool(tpQualify(rowTrans.Item("TransType"), dtPT)) And (Not CBool(tpOTQualify(CBool(dtPT.Rows(0).Item("OTQualify")), rowOT, rowTrans.Item("TransType")))) Then
                                    accumOTTime += rowTrans.Item("TransTotal")
                                End If
                            End If
                        Else ' If one of the records is an Exception or a single transaction (Daily total = -1000001) then the total should be marked an error
                            total = -1000001
                        End If
                    End If
                Next

                ' Set the last transaction as long as the records end in a clock out!
                If Status = 0 Or Status = 2 Or Status = 3 Then
                    ' The last day closes on the final row only when the table ends on a closing
                    ' status. Ending on a clock-in leaves DailyTotal Blank, and the collected
                    ' minutes are not added.
                    rowTrans.Item("DailyTotal") = total
                    rowTrans("RegularTime") += accumOTTime
                ElseIf Status = 1 Then
                    rowTrans.Item("DailyTotal") = TPTotalContants.Blank
                End If
            End If

            ' Saves all row changes through the transactions adapter.
            taTransTrans.Update(dtTrans)
        End With
    End Sub

    ' Sets the transaction total of the qualifying plus and minus time that does not count toward overtime.
    Public Sub TPInsertNonQualifyingRegTime(ByVal dtTrans As DataTable, ByVal dtPT As DataTable, ByVal idx As Double)
        ' Get the Pay Type data
        Dim rowOT As DataRow
        ' Sets TransTotal to TimeAmount for plus/minus rows whose type qualifies but does not
        ' count toward overtime; TPCalcTransTotals leaves these rows Blank. It needs the same dtPT
        ' and overtime rows as above, and nothing is saved here.
        If CBool(dtPT.Rows(0).Item("OTQualify")) Then ' The Payroll qualifies for overtime benifits -
            Dim otIdx As Double = dtPT.Rows(0).Item("ptrOvertime")
            ' Get the Overtime data
            taTransOvertime.FillByOTIdx(TPDataSet.tblOvertime, otIdx)
            With TPDataSet.tblOvertime
                rowOT = .Rows(0)
            End With
        End If
        progbarAllCalc.Value = 0
        progbarAllCalc.Maximum = dtTrans.Rows.Count
        ' DoEvents lets the progress bar repaint during the loop; any other queued window messages
        ' are handled at this point too.
        Application.DoEvents()

        For i = 0 To dtTrans.Rows.Count - 1
            With dtTrans.Rows(i)
                Select Case .Item("Status")
                    Case TPStatus.ClockIn
                    Case TPStatus.ClockOut

                    Case TPStatus.PlusTime
                        ' Check to see if the Transaction is a Holiday or Vacation - if it is, then check the qualifying option (OTQualify)
                        ' and see if it qualifies within the Overtime Total.  If it does NOT qualify, then set the time
                        ' as the transaction total.
                        If tpQualify(.Item("TransType"), dtPT) And (Not tpOTQualify(dtPT.Rows(0).Item("OTQualify"), rowOT, .Item("TransType"))) Then
                            .Item("TransTotal") = .Item("TimeAmount")
                        End If
                    Case TPStatus.MinusTime
                        ' Check to see if the Transaction is a Holiday or Vacation - if it is, then check the qualifying option (OTQualify)
                        ' and see if it qualifies within the Overtime Total.  If it does NOT qualify, then set the time
                        ' as the transaction total.
                        If tpQualify(.Item("TransType"), dtPT) And (Not tpOTQualify(dtPT.Rows(0).Item("OTQualify"), rowOT, .Item("TransType"))) Then
                            .Item("TransTotal") = .Item("TimeAmount")
                        End If
                End Select
            End With
            progbarAllCalc.Value += 1
            Application.DoEvents()
        Next
    End Sub

    ' This routine calculates the Overtime weekly totals based on the weekly overtime definitions by the particular company employee.
    ' This is NOT to be confused with tpcalcOTWeekly, which calculates the overtime of the transactions by accumulating the regular sessions
    ' hours that exceed over a week.  
    Public Sub tpCalcOvertimeTotals(ByVal dtTrans As DataTable, ByVal Profileidx As Double)
        ' Builds one fresh totals row per profile from the transaction rows: leave totals by type,
        ' OT1-OT3 and regular minutes for the pay period. It also writes per-week sums on each row
        ' that ends a week. An empty table does nothing.
        If dtTrans.Rows.Count > 0 Then

            ' See if the total row is available 
            taTotals.FillByProfileIdx(TPDataSet.tblTotals, Profileidx)
            With TPDataSet.tblTotals
                ' An existing totals row is marked deleted and a new row is built with a new key,
                ' so the save deletes and inserts rather than updating.
                If .Rows.Count > 0 Then
                    ' If the row already exists, delete it.
                    .Rows(0).Delete()
                End If
                Dim rowTotals As DataRow = .NewRow
                With rowTotals
                    .Item("idxTotals") = TPGENPRIMARYKEY()
                    .Item("ptrProfile") = Profileidx
                    .Item("ClockedTotal") = 0
                    .Item("HolTotal") = 0
                    .Item("VacTotal") = 0
                    .Item("SickTotal") = 0
                    .Item("PTOTotal") = 0
                    .Item("JuryTotal") = 0
                    .Item("BereavementTotal") = 0
                    .Item("OT1") = 0
                    .Item("OT2") = 0
                    .Item("OT3") = 0
                    .Item("RegularTotal") = 0
                End With

                Dim OT1Total As Integer = 0, OT2Total As Integer = 0, OT3Total As Integer = 0, RegTotal As Integer = 0
                For i = 0 To dtTrans.Rows.Count - 1
                    ' Accumulate all vacations and sick days and holidays in returning them in a total record to be dealt with
                    ' in the payroll postings.
                    If CBool(dtTrans.Rows(i).Item("Status") = TPStatus.PlusTime) Or CBool(dtTrans.Rows(i).Item("Status") = TPStatus.MinusTime) Then
                        ' Leave totals use TimeAmount, not TransTotal, so they include the time
                        ' whether or not it counted toward overtime. Blank and Exception amounts
                        ' are left out.
                        If CBool(CBool(dtTrans.Rows(i).Item("TimeAmount") <> TPTotalContants.Blank) And CBool(dtTrans.Rows(i).Item("TimeAmount") <> TPTotalContants.Exception)) Then
                            Select Case dtTrans.Rows(i).Item("TransType")
                                Case TPTransTypeValue.HolidayAuto, TPTransTypeValue.HolidayManual
                                    rowTotals("HolTotal") += dtTrans.Rows(i).Item("TimeAmount")
                                Case TPTransTypeValue.Vacation, TPTransTypeValue.VacationX
                                    rowTotals("VacTotal") += dtTrans.Rows(i).Item("TimeAmount")
                                Case TPTransTypeValue.Sick, TPTransTypeValue.SickX
                                    rowTotals("SickTotal") += dtTrans.Rows(i).Item("TimeAmount")
                                Case TPTransTypeValue.PTO
                                    rowTotals("PTOTotal") += dtTrans.Rows(i).Item("TimeAmount")
                                Case TPTransTypeValue.JuryDuty
                                    rowTotals("JuryTotal") += dtTrans.Rows(i).Item("TimeAmount")
                                Case TPTransTypeValue.Bereavement
                                    rowTotals("BereavementTotal") += dtTrans.Rows(i).Item("TimeAmount")
                            End Select
                        End If
                    End If
                    ' Accumlate all the overtime that contributes to differing rates of pay
                    ' Accumulate the OT1 hours into total OT for the pay period
                    If CBool(dtTrans.Rows(i).Item("OT1") <> TPTotalContants.Blank) And (dtTrans.Rows(i).Item("OT1") <> TPTotalContants.Exception) Then
                        ' Pay-period overtime comes from the OT1-OT3 columns that the weekly pass
                        ' fills, not from the OT*Total columns.
                        rowTotals("OT1") += dtTrans.Rows(i).Item("OT1")
                        OT1Total += dtTrans.Rows(i).Item("OT1")
                    End If
                    ' Accumlate the OT2 hours into total OT for the pay period
                    If CBool(dtTrans.Rows(i).Item("OT2") <> TPTotalContants.Blank) And (dtTrans.Rows(i).Item("OT2") <> TPTotalContants.Exception) Then
                        rowTotals("OT2") += dtTrans.Rows(i).Item("OT2")
                        OT2Total += dtTrans.Rows(i).Item("OT2")
                    End If
                    ' Accumlate the OT3 hours into total OT for the pay period
                    If CBool(dtTrans.Rows(i).Item("OT3") <> TPTotalContants.Blank) And (dtTrans.Rows(i).Item("OT3") <> TPTotalContants.Exception) Then
                        rowTotals("OT3") += dtTrans.Rows(i).Item("OT3")
                        OT3Total += dtTrans.Rows(i).Item("OT3")
                    End If
                    ' Accumlate all the regular total hours over the period of pay
                    If CBool(dtTrans.Rows(i).Item("RegularTime") <> TPTotalContants.Blank) And (dtTrans.Rows(i).Item("RegularTime") <> TPTotalContants.Exception) Then
                        rowTotals("RegularTotal") += dtTrans.Rows(i).Item("RegularTime")
                        RegTotal += dtTrans.Rows(i).Item("RegularTime")
                    End If
                    ' The total work and overtime per week for this employee, recorded in the last transaction for a week
                    If dtTrans.Rows(i).Item("WeekTotal") > 0 Then
                        ' WeekTotal > 0 marks the row that ends a week. The OT1Total to
                        ' RegularTotal values already on that row are replaced with the week's
                        ' sums. Rows whose WeekTotal is Blank or negative carry their sums on to
                        ' the next week-ending row.
                        dtTrans.Rows(i).Item("OT1Total") = OT1Total
                        OT1Total = 0
                        dtTrans.Rows(i).Item("OT2Total") = OT2Total
                        OT2Total = 0
                        dtTrans.Rows(i).Item("OT3Total") = OT3Total
                        OT3Total = 0
                        dtTrans.Rows(i).Item("RegularTotal") = RegTotal
                        RegTotal = 0
                    End If
                Next
                ' Saves the total record
                .Rows.Add(rowTotals)
                ' One Update both removes the old row and inserts the new one.
                taTotals.Update(TPDataSet.tblTotals)
            End With
        End If
    End Sub

    ' This routine calculates and sets the RegularTime column to the value of the DailyTotal.
    ' This routine should be called before doing any other overtime calculations so that the 
    ' overtime calculations will replace the RegularTime value with only the time remaining
    ' after overtime time is set into place.
    Private Sub tpCalcRegTimeDailyTotals(ByRef dtTrans As DataTable)
        ' Sets the regular time to the same as the DailyTotal
        If dtTrans.Rows.Count > 0 Then
            ' Copies DailyTotal as it is, Blank and -1000001 included, so only day-closing rows
            ' start the overtime passes with a usable RegularTime.
            For i = 0 To dtTrans.Rows.Count - 1
                dtTrans.Rows(i).Item("RegularTime") = dtTrans.Rows(i).Item("DailyTotal")
            Next
        End If
    End Sub
    ' This simply clears the overtime to zero.
    Public Sub tpClearOTColumns(ByVal dtTrans As DataTable)
        If dtTrans.Rows.Count > 0 Then
            Dim row As DataRow
            For i = 0 To dtTrans.Rows.Count - 1
                With dtTrans.Rows(i)
                    row = dtTrans.Rows(i)
                    ' The weekly pass adds into OT1-OT3 through calcOT123 and +=, so these start
                    ' at 0 rather than Blank.
                    row.Item("OT1") = 0
                    row.Item("OT2") = 0
                    row.Item("OT3") = 0
                End With
            Next
        End If
    End Sub
    ' This routine calculates the time per transaction event with a simple time StartDay, endday date time subtraction
    Private Sub TPCalcTransTotals(ByRef dtTrans As DataTable, ByVal dtPT As DataTable, ByVal idx As Double)
        ' Sets TransTotal for every row. A clock-out gets the minutes since the matching clock-in,
        ' less lunch, plus TimeAmount. Plus/minus rows keep TimeAmount only when their type
        ' qualifies and counts toward overtime; the rest stay Blank here. dtPT must have a row.
        Dim rowOT As DataRow
        ' Get the Pay Type data
        If CBool(dtPT.Rows(0).Item("OTQualify")) Then ' The Payroll qualifies for overtime benifits -
            Dim otIdx As Double = dtPT.Rows(0).Item("ptrOvertime")
            ' Get the Overtime data
            taTransOvertime.FillByOTIdx(TPDataSet.tblOvertime, otIdx)
            With TPDataSet.tblOvertime
                rowOT = .Rows(0)
            End With
        End If
        progbarAllCalc.Value = 0
        progbarAllCalc.Maximum = dtTrans.Rows.Count
        Application.DoEvents()

        Dim newDay As Boolean = False, StartDay As DateTime, endDay As DateTime
        Dim row As DataRow
        For i = 0 To dtTrans.Rows.Count - 1
            row = dtTrans.Rows(i)
            With row
                Select Case .Item("Status")
                    Case TPStatus.ClockIn
                        ' A clock-in while already clocked in marks this clock-in Exception and
                        ' restarts the shift at this punch.
                        If Not newDay Then
                            .Item("TransTotal") = TPTotalContants.Blank
                        Else
                            .Item("TransTotal") = TPTotalContants.Exception
                        End If
                        StartDay = .Item("CalcAsTransDate")
                        newDay = True
                    Case TPStatus.ClockOut
                        If newDay Then
                            endDay = .Item("CalcAsTransDate")
                            Dim lunch As Integer
                            Dim lchChecked As Boolean = True
                            If lchChecked Then
                                lunch = 0
                                If CBool(.Item("AutoLunchValue") <> TPTotalContants.Blank) Then
                                    lunch = .Item("AutoLunchValue")
                                Else
                                    lunch = 0
                                End If
                                ' -1000000 means no lunch remap was given. With New(30, 45), any
                                ' clock-out whose lunch is 30 deducts 45 instead.
                                If Not oldDefaultLunch = -1000000 Then
                                    If lunch = oldDefaultLunch Then
                                        lunch = newDefaultLunch
                                    End If
                                End If
                            End If
                            ' Example: in at 08:00, out at 16:30, lunch 30, TimeAmount 15 gives
                            ' 510 - 30 + 15 = 495 minutes.
                            .Item("TransTotal") = DateDiff(DateInterval.Minute, StartDay, endDay) - lunch + .Item("TimeAmount")
                        Else
                            ' A clock-out with no open clock-in is an Exception.
                            .Item("TransTotal") = TPTotalContants.Exception
                        End If
                        newDay = False
                    Case TPStatus.PlusTime
                        If CBool(tpQualify(.Item("TransType"), dtPT)) And CBool(tpOTQualify(dtPT.Rows(0).Item("OTQualify"), rowOT, .Item("TransType"))) Then
                            .Item("TransTotal") = .Item("TimeAmount")
                        Else
                            .Item("TransTotal") = TPTotalContants.Blank
                        End If
                    Case TPStatus.MinusTime
                        If CBool(tpQualify(.Item("TransType"), dtPT)) And CBool(tpOTQualify(dtPT.Rows(0).Item("OTQualify"), rowOT, .Item("TransType"))) Then
                            .Item("TransTotal") = .Item("TimeAmount")
                        Else
                            .Item("TransTotal") = TPTotalContants.Blank
                        End If
                End Select
            End With
            progbarAllCalc.Value += 1
            Application.DoEvents()
        Next
    End Sub
    ''' <summary>
    ''' Whether a transaction type counts as qualifying time for the pay type in dtPT row 0; returns
    ''' False for an empty table. Select Case takes the first match, so if a named constant equals
    ''' one of the bare numbers below, the named case and its flag decide.
    ''' </summary>
    Public Function tpQualify(ByVal Q As Integer, ByVal dtPT As DataTable) As Boolean
        tpQualify = False
        If dtPT.Rows.Count > 0 Then
            With dtPT.Rows(0)
                Select Case Q
                    ' Vacation/Holidays based on paytype setup
                    Case TPTransTypeValue.Vacation, TPTransTypeValue.VacationX
                        If CBool(.Item("VacQualify")) Then
                            Return True
                        End If
                    Case TPTransTypeValue.Sick, TPTransTypeValue.SickX
                        If CBool(.Item("SickQualify")) Then
                            Return True
                        End If
                    Case TPTransTypeValue.PTO
                        If CBool(.Item("PTOQualify")) Then
                            Return True
                        End If
                    Case TPTransTypeValue.JuryDuty
                        If CBool(.Item("JuryQualify")) Then
                            Return True
                        End If
                    Case TPTransTypeValue.Bereavement
                        If CBool(.Item("BereavementQualify")) Then
                            Return True
                        End If
                    Case TPTransTypeValue.HolidayAuto, TPTransTypeValue.HolidayManual
                        If CBool(.Item("HolQualify")) Then
                            Return True
                        End If
                    Case 6, 7
                        Return True
                    Case 23
                        Return True
                    Case 14, 15
                        Return True
                    Case 1, 2, 3, 4, 5, 22, 25, 26, 27
                        Return True
                    Case Else
                        Return False
                End Select
            End With
        End If
        Return tpQualify
    End Function

    ''' <summary>
    ''' Whether a type's time counts toward overtime. rowOT is read only when OTQualify is True, so
    ''' Nothing is accepted otherwise.
    ''' </summary>
    Public Function tpOTQualify(ByVal OTQualify As Boolean, ByVal rowOT As DataRow, ByVal TransType As Integer) As Boolean
        tpOTQualify = False
        If OTQualify Then
            With rowOT
                Select Case TransType
                    ' Vacation/Holidays based on paytype setup
                    Case TPTransTypeValue.Vacation, TPTransTypeValue.VacationX
                        If CBool(.Item("IncludeVacation")) Then
                            Return True
                        End If
                    Case TPTransTypeValue.Sick, TPTransTypeValue.SickX
                        If CBool(.Item("IncludeSick")) Then
                            Return True
                        End If
                    Case TPTransTypeValue.PTO
                        If CBool(.Item("IncludePTO")) Then
                            Return True
                        End If
                    Case TPTransTypeValue.JuryDuty
                        If CBool(.Item("IncludeJury")) Then
                            Return True
                        End If
                    Case TPTransTypeValue.Bereavement
                        If CBool(.Item("IncludeBereavement")) Then
                            Return True
                        End If
                    Case TPTransTypeValue.HolidayAuto, TPTransTypeValue.HolidayManual
                        If CBool(.Item("IncludeHoliday")) Then
                            Return True
                        End If
                    Case 6, 7
                        Return True
                    ' Types 23, 14 and 15 qualify in tpQualify but never count toward overtime
                    ' here. Their time always takes the non-qualifying path: TransTotal is set
                    ' from TimeAmount in TPInsertNonQualifyingRegTime, and the minutes are added
                    ' back to RegularTime in tpReInsertIntoRegTotals.
                    Case 23
                        Return False
                    Case 14, 15
                        Return False
                    Case 1, 2, 3, 4, 5, 22, 25, 26, 27
                        Return True
                    Case Else
                        Return False
                End Select
            End With
        End If
        Return tpOTQualify
    End Function
    ' Calculates the daily totals for all transactions passed into it.
    Private Sub tpCalcDailyTotals(ByRef dtTrans As DataTable, ByVal Idx As Double)
        ' Same day split as tpReInsertIntoRegTotals, without the non-qualifying add-back. Here
        ' rowPrevTrans is the current row and rowTrans the latest row of the open day.
        Me.taPProfile.FillByIdx(DsProfile.tblProfile, Idx)
        With DsProfile.tblProfile
            ' Get the day break (start of work day) from the company
            Dim td As String
            If .Rows.Count > 0 Then
                td = CDate(.Rows(0).Item("DayBoundary")).TimeOfDay.ToString
            Else ' Error!  There is no company attached to this profile, which is most likely an error.
                MsgBox("Error:  There were no company profiles found associated with this Profile.", MsgBoxStyle.Critical)
                Exit Sub
            End If

            Dim newDay As Boolean = True, minsInDay As Integer, StartOfDay As DateTime
            Dim total As Integer = 0 ' Accumulates the total for all incomming transaction events
            Dim rowPrevTrans, rowTrans As DataRow
            Dim transstatus As Integer
            If dtTrans.Rows.Count > 0 Then
                rowTrans = dtTrans.Rows(0)
                Dim TransDate As DateTime
                For i2 = 0 To dtTrans.Rows.Count - 1
                    rowPrevTrans = dtTrans.Rows(i2)
                    TransDate = CType(rowPrevTrans("CalcAsTransDate"), DateTime)
                    rowPrevTrans.Item("DailyTotal") = TPTotalContants.Blank
                    If newDay Then ' Get the first record in order to calculate the following transactions
                        ' Get the beginning calc date and the starting day with the starting boundary (time)
                        newDay = False
                        StartOfDay = CDate(TransDate.Date & " " & td)
                        minsInDay = DateDiff(DateInterval.Minute, StartOfDay, TransDate)
                        If minsInDay < 0 Then StartOfDay = DateAdd(DateInterval.Day, -1, StartOfDay)

                        rowTrans = dtTrans.Rows(i2)
                    End If
                    ' If a full day (1440 minutes) has passed since the start of the day
                    minsInDay = DateDiff(DateInterval.Minute, StartOfDay, TransDate)
                    If minsInDay >= 1440 Then
                        ' rowTrans still holds the last row of the closed day, not the current
                        ' one.
                        rowTrans.Item("DailyTotal") = total ' Set the total minutes for the day into the last calc'd transaction
                        total = 0

                        rowPrevTrans = dtTrans.Rows(i2)
                        rowTrans = dtTrans.Rows(i2)

                        StartOfDay = CDate(TransDate.Date & " " & td)
                        minsInDay = DateDiff(DateInterval.Minute, StartOfDay, TransDate)
                        If minsInDay < 0 Then StartOfDay = DateAdd(DateInterval.Day, -1, StartOfDay)

                    Else ' the minutes have not rolled over the day, so simply add on it the rowTrans.  If this is the last transaction to record, it will record the last remaining bit of time.
                        rowTrans = rowPrevTrans
                    End If

                    ' At this point the previous record has been totaled minutes within the regular shift.  
                    ' Anything else is OT.
                    transstatus = dtTrans.Rows(i2).Item("Status")
                    If transstatus = 0 Or transstatus = TPStatus.PlusTime Or transstatus = TPStatus.MinusTime Then ' Status = 0: the employee is clocked out - his shift is now over with - other statuses include: 1-clocked in, 2-PlusTime, 3-Minus Time
                        ' Unlike tpReInsertIntoRegTotals, a plus/minus row with a Blank TransTotal
                        ' marks the whole day -1000001 here.
                        If CBool(CBool(dtTrans.Rows(i2).Item("TransTotal") <> TPTotalContants.Exception) And CBool(dtTrans.Rows(i2).Item("TransTotal") <> TPTotalContants.Blank) And CBool(Not total = -1000001)) Then
                            total = total + dtTrans.Rows(i2).Item("TransTotal")
                        Else ' If one of the records is an Exception or a single transaction (Daily total = -1000001) then the total should be marked an error
                            total = -1000001
                        End If
                    End If
                Next

                ' Set the last transaction as long as the records end in a clock out!
                If transstatus = 0 Or transstatus = 2 Or transstatus = 3 Then
                    rowTrans.Item("DailyTotal") = total
                ElseIf transstatus = 1 Then
                    rowTrans.Item("DailyTotal") = TPTotalContants.Blank
                End If
            End If

            taTransTrans.Update(dtTrans)
        End With
    End Sub
    ''' <summary>
    ''' Writes each week's minute total onto the last row of the week; all other rows get Blank.
    ''' WeekDefinition and timePeriod come from the profile row, and nothing is saved here.
    ''' </summary>
    Public Sub tpCalcWeeklyTotals(ByRef dtTrans As DataTable, ByVal idx As Double)
        Me.taPProfile.FillByIdx(DsProfile.tblProfile, idx)
        With DsProfile.tblProfile
            ' Get the Total Work Week info
            Dim timeDef As Integer
            Dim timePdate As DateTime
            If .Rows.Count > 0 Then
                timeDef = .Rows(0).Item("WeekDefinition")
                timePdate = .Rows(0).Item("timePeriod")
            Else ' Error!  There is no company attached to this profile, which is most likely an error.
                MsgBox("Error:  There were no company profiles found associated with this Profile.", MsgBoxStyle.Critical)
                Exit Sub
            End If
            ' Get all the transactions!
            dtTrans = TPDataSet.tblTransactions
            ' Get the starting time of day
            Dim tv As String = ""
            Dim newWeek As Boolean = True, minsInWeek As Integer, StartOfWeek As DateTime
            Dim total As Integer
            Dim transStatus As Integer
            Dim rowPrevTrans, rowTrans As DataRow
            If dtTrans.Rows.Count > 0 Then
                rowTrans = dtTrans.Rows(0)
                Dim TransDate As DateTime
                For i = 0 To dtTrans.Rows.Count - 1
                    rowPrevTrans = dtTrans.Rows(i)
                    TransDate = CType(rowPrevTrans("CalcAsTransDate"), DateTime)
                    rowPrevTrans.Item("WeekTotal") = TPTotalContants.Blank
                    If newWeek Then ' Get the first record in order to calculate the following transactions
                        ' Get the beginning calc date and the starting week 
                        newWeek = False
                        Dim cDA As Integer
                        cDA = TransDate.DayOfWeek
                        tv = " " & timePdate.TimeOfDay.ToString

                        ' WeekDefinition is compared with DayOfWeek, where Sunday is 0, to find
                        ' the most recent week-start on or before the first transaction. With a
                        ' Monday start (1) and a Wednesday transaction (3), the offset is -2. With
                        ' a Sunday transaction (0), it is 1 - 0 - 7 = -6, back to the previous
                        ' Monday.
                        If timeDef > cDA Then
                            StartOfWeek = DateAdd(DateInterval.Day, timeDef - cDA - 7, TransDate).Date
                        Else
                            StartOfWeek = DateAdd(DateInterval.Day, timeDef + 7 - cDA - 7, TransDate).Date
                        End If
                        ' A first transaction earlier in the day than the timePeriod time gives a
                        ' negative minsInWeek and still falls into this week.
                        StartOfWeek = CDate(StartOfWeek & tv)

                        total = 0
                    End If
                    ' If a full week (10080 minutes) has passed since the start of the week
                    minsInWeek = DateDiff(DateInterval.Minute, StartOfWeek, TransDate)
                    If minsInWeek >= 10080 Then
                        rowTrans.Item("WeekTotal") = total ' Set the total minutes for the week into the last calc'd transaction
                        total = 0
                        rowPrevTrans = dtTrans.Rows(i)
                        rowTrans = dtTrans.Rows(i)
                        ' Later weeks start at the timePeriod time on the date of the first
                        ' transaction past the boundary, so after a gap they begin on that day,
                        ' not on the WeekDefinition day.
                        StartOfWeek = CDate(TransDate.Date & tv)
                    Else ' the minutes have not rolled over the week, so simply add on it the rowTrans.  If this is the last transaction to record, it will record the last remaining bit of time.
                        rowTrans = rowPrevTrans
                    End If

                    ' At this point the previous record has been totaled minutes within the regular shift.  
                    ' Anything else is OT.
                    transStatus = rowPrevTrans.Item("Status")
                    If transStatus = 0 Or transStatus = TPStatus.PlusTime Or transStatus = TPStatus.MinusTime Then ' Status = 0: the employee is clocked out - his shift is now over with
                        If CBool(CBool(rowPrevTrans.Item("TransTotal") <> TPTotalContants.Exception) And CBool(rowPrevTrans.Item("TransTotal") <> TPTotalContants.Blank) And CBool(Not total = -1000001)) Then
                            total = total + rowPrevTrans.Item("TransTotal")
                        Else ' If one of the records is an Exception or a single transaction (Daily total = -1000001) then the total should be marked an error
                            total = -1000001
                        End If
                    End If
                Next
                ' Set the last transaction
                If transStatus = 0 Or transStatus = TPStatus.PlusTime Or transStatus = TPStatus.MinusTime Then
                    ' The last week gets its total only when the table ends on a closing status.
                    rowTrans.Item("WeekTotal") = total
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Keeps one running total across the whole table, never reset by day or week. Once an
    ''' Exception is met, every later closing row shows -1000001. A closing row with a Blank
    ''' TransTotal keeps whatever RunningTotal it had.
    ''' </summary>
    Public Sub tpCalcRunningTotals(ByRef dtTrans As DataTable, ByVal Idx As Double)
        progbarAllCalc.Value = 0
        progbarAllCalc.Maximum = dtTrans.Rows.Count
        Application.DoEvents()

        Dim rowTrans As DataRow
        Dim i As Integer
        Dim total As Integer = 0
        For i = 0 To dtTrans.Rows.Count - 1
            rowTrans = dtTrans.Rows(i)
            With rowTrans
                Select Case .Item("Status")
                    Case TPStatus.ClockIn
                        .Item("RunningTotal") = TPTotalContants.Blank
                    Case TPStatus.ClockOut, TPStatus.PlusTime, TPStatus.MinusTime
                        If Not total = -1000001 Then
                            If CBool(CBool(.Item("TransTotal") <> TPTotalContants.Exception) And CBool(.Item("TransTotal") <> TPTotalContants.Blank)) Then
                                total = total + .Item("TransTotal")
                                .Item("RunningTotal") = total
                            ElseIf .Item("TransTotal") = TPTotalContants.Exception Then
                                total = -1000001
                                .Item("RunningTotal") = total
                            End If
                        Else ' If one of the records is an Exception or a single transaction (Daily total = -1000001) then the total should be marked an error
                            .Item("RunningTotal") = total
                        End If
                End Select
            End With
            progbarAllCalc.Value += 1
            Application.DoEvents()
        Next
    End Sub
    ''' <summary>
    ''' Runs all overtime passes for one profile. CompanyIdx only has to find a company row, whose
    ''' PayCycle, WeekDefinition and timePeriod drive the table-wide passes. The overtime rules come
    ''' from otIdx. If no overtime row is found, nothing is calculated and no message is shown.
    ''' </summary>
    Public Sub tpCalcOvertime(ByRef dtTrans As DataTable, ByVal Profileidx As Double, ByVal otIdx As Double, ByVal HolIdx As Double, ByVal CompanyIdx As Double)
        ' Get company idx from the employee profile so that we can get to the overtime profile.
        ' now we know what the company is, so we can get to the overtime profile via the company record.
        With TPDataSet.tblCompany
            taTransCompany.FillByCompanyIdx(TPDataSet.tblCompany, CompanyIdx)
            If .Rows.Count > 0 Then
                Dim rowCompany As DataRow = .Rows(0)
                ' Use the company Idx to find the overtime profile here:
                taTransOvertime.FillByOTIdx(TPDataSet.tblOvertime, otIdx)
                With TPDataSet.tblOvertime
                    If .Rows.Count > 0 Then
                        Dim rowOT As DataRow = .Rows(0)

                        ' Calculate the per day overtime made from working more than a day other than weekends and holidays
                        ' Calculates all overtime on holidays
                        Dim rowTrans As DataRow
                        For i = 0 To dtTrans.Rows.Count - 1
                            rowTrans = dtTrans.Rows(i)
                            ' The OT*Total columns are reset before the per-row passes add into
                            ' them with +=, so a rerun does not double them.
                            rowTrans.Item("OT1Total") = 0
                            rowTrans.Item("OT2Total") = 0
                            rowTrans.Item("OT3Total") = 0
                            ' Checking for a holiday has to go first - this is for overtime purposes:  We don't want to include
                            ' the holiday time into days of the week or days worked overtime.
                            tpCalcOTHoliday(rowTrans, rowOT, HolIdx)
                            ' Each per-row pass caps RegularTime in place, so later passes see
                            ' what earlier ones left. Example: with a holiday cap of 480, a
                            ' 600-minute holiday leaves 480 regular, and the Saturday, Sunday and
                            ' daily passes then test 480, not 600.
                            tpCalcOTSaturday(rowTrans, rowOT)
                            tpCalcOTSunday(rowTrans, rowOT)

                            tpCalcSpecialDay(rowTrans, rowOT)
                            tpCalcOTDaily(rowTrans, rowOT)
                        Next

                        ' Calculate days worked
                        tpCalcOT6Days(dtTrans, rowOT, rowCompany)
                        tpCalcOT7Days(dtTrans, rowOT, rowCompany)
                        ' Get total weekly hours worked for differing rates
                        tpCalcOTWeekly(dtTrans, rowOT, rowCompany, Profileidx)

                    End If
                End With
            Else
                MsgBox("Error! A Company is not assigned to an employee", MsgBoxStyle.Exclamation)
            End If
        End With
    End Sub
    ' Placeholder for the special day overtime calculations.
    Public Sub tpCalcSpecialDay(ByRef rowTrans As DataRow, ByVal rowOT As DataRow)

    End Sub
    ' Identifies when a special day is within the date
    Public Function IsSpecialDay(ByVal rowOT As DataRow, ByVal DT As DateTime) As Boolean
        ' Compares the date only, so a stored date with a time of day never matches; empty slots
        ' are skipped.
        DT = DT.Date ' Clear out the time to consider the day only
        With rowOT
            If Not IsDBNull(.Item("OtherDayDate1")) Then If CBool(DT = .Item("OtherDayDate1")) Then Return True
            If Not IsDBNull(.Item("OtherDayDate2")) Then If CBool(DT = .Item("OtherDayDate2")) Then Return True
            If Not IsDBNull(.Item("OtherDayDate3")) Then If CBool(DT = .Item("OtherDayDate3")) Then Return True
            If Not IsDBNull(.Item("OtherDayDate4")) Then If CBool(DT = .Item("OtherDayDate4")) Then Return True
            If Not IsDBNull(.Item("OtherDayDate5")) Then If CBool(DT = .Item("OtherDayDate5")) Then Return True
            If Not IsDBNull(.Item("OtherDayDate6")) Then If CBool(DT = .Item("OtherDayDate6")) Then Return True
            If Not IsDBNull(.Item("OtherDayDate7")) Then If CBool(DT = .Item("OtherDayDate7")) Then Return True
            If Not IsDBNull(.Item("OtherDayDate8")) Then If CBool(DT = .Item("OtherDayDate8")) Then Return True
            If Not IsDBNull(.Item("OtherDayDate9")) Then If CBool(DT = .Item("OtherDayDate9")) Then Return True
            If Not IsDBNull(.Item("OtherDayDate10")) Then If CBool(DT = .Item("OtherDayDate10")) Then Return True
        End With
        Return False
    End Function
    ' Calculates the weekly overtime from the regular time accumulated over each week, for weekly and monthly pay cycles.
    ' The overtime for each rate is set from the total accumulations.
    Public Sub tpCalcOTWeekly(ByRef dtTrans As DataTable, ByVal rowOT As DataRow, ByVal rowCompany As DataRow, ByVal Pidx As Double)
        ' Weekly overtime from the regular minutes left after the per-row passes. There are two
        ' independent branches by company PayCycle. Weekly and bi-weekly split each row through
        ' calcOT123. Monthly and semi-monthly cap each week's total in one step and also count
        ' earlier days of the first week taken from past databases.
        If dtTrans.Rows.Count > 0 Then
            If CBool(CBool(rowOT.Item("Rate1WeekEnable")) Or CBool(rowOT.Item("Rate2WeekEnable")) Or CBool(rowOT.Item("Rate3WeekEnable"))) Then
                ' PayCycle is matched as an exact string; any other value gets no weekly overtime.
                If CBool(rowCompany.Item("PayCycle") = "Weekly" Or rowCompany.Item("PayCycle") = "Bi-Weekly") Then
                    Dim timeDef As Integer = rowCompany.Item("WeekDefinition") ' this indicates the day the work week starts
                    Dim timePdate As DateTime = rowCompany.Item("timePeriod")
                    Dim tv As String = "" ' week start today
                    Dim newDay As Boolean = True, baseDate As DateTime
                    ' The baseDate is the start of the week
                    Dim total As Integer
                    Dim row, rowPrevTrans As DataRow
                    If dtTrans.Rows.Count > 0 Then
                        rowPrevTrans = dtTrans.Rows(0)
                        Dim transDate As DateTime
                        Dim status As Integer
                        Dim OT1 As Integer, OT2 As Integer, OT3 As Integer
                        For i = 0 To dtTrans.Rows.Count - 1
                            row = dtTrans.Rows(i)
                            transDate = row("CalcAsTransDate")
                            If newDay Then
                                newDay = False
                                Dim cDA As Integer
                                cDA = transDate.DayOfWeek
                                tv = " " & timePdate.TimeOfDay.ToString

                                ' baseDate is the most recent week-start on or before the first
                                ' transaction, worked out as in tpCalcWeeklyTotals.
                                If timeDef > cDA Then
                                    baseDate = DateAdd(DateInterval.Day, timeDef - cDA - 7, transDate).Date
                                Else
                                    ' timeDef + 7 - cDA - 7 reduces to timeDef - cDA, which is
                                    ' zero or negative here.
                                    baseDate = DateAdd(DateInterval.Day, timeDef + 7 - cDA - 7, transDate).Date
                                End If

                                ' Appends the timePeriod time of day; the string is converted back
                                ' to DateTime on assignment.
                                baseDate = baseDate & tv

                                total = 0
                            End If
                            ' After the first week, the next week starts at the timePeriod time on
                            ' the date of the first transaction past the boundary, not on the next
                            ' WeekDefinition day.
                            If DateDiff(DateInterval.Minute, baseDate, transDate) >= 10080 Then
                                total = 0

                                OT1 = 0
                                OT2 = 0
                                OT3 = 0

                                rowPrevTrans = dtTrans.Rows(i)
                                row = dtTrans.Rows(i)

                                baseDate = CDate(transDate.Date & tv)
                            End If
                            rowPrevTrans = row
                            status = row.Item("Status")
                            If status = 0 Or status = TPStatus.PlusTime Or status = TPStatus.MinusTime Then ' Looking for only the transactions made at shift is completed - clocked out or plustime or minustime are ready to be scrutinized.
                                ' Only rows with positive RegularTime take part; the daily passes
                                ' leave the day's regular time on the row that closes each day.
                                If rowPrevTrans.Item("RegularTime") > 0 Then ' Here is the start of hours worked that put one into weekly or overtime
                                    If CBool(CBool(row.Item("TransTotal") <> TPTotalContants.Exception) And CBool(row.Item("TransTotal") <> TPTotalContants.Blank) And CBool(Not total = -1000001)) Then
                                        ' Calculate Overtime and put it into the row with the transactions as you go....
                                        Dim RegularMax As Integer = 7 * 1440
                                        ' A disabled rate uses 7 * 1440 = 10080 minutes, a full
                                        ' week, so that tier is never reached. The *WeekHours
                                        ' columns are compared with minute totals, so they hold
                                        ' minutes.
                                        If CBool(rowOT.Item("Rate1WeekEnable")) Then
                                            RegularMax = rowOT.Item("Rate1WeekHours")
                                        End If
                                        Dim OT1Max As Integer = 7 * 1440
                                        If CBool(rowOT.Item("Rate2WeekEnable")) Then
                                            OT1Max = rowOT.Item("Rate2WeekHours")
                                        End If
                                        Dim OT2Max As Integer = 7 * 1440
                                        If CBool(rowOT.Item("Rate3WeekEnable")) Then
                                            OT2Max = rowOT.Item("Rate3WeekHours")
                                        End If
                                        ' RegularTime, OT1, OT2 and OT3 of the row are passed
                                        ' ByRef as DataRow items; Visual Basic writes the changed
                                        ' values back into the row when calcOT123 returns. total
                                        ' is updated in place as the week's running total.
                                        calcOT123(total, OT1, OT2, OT3, rowPrevTrans.Item("RegularTime"), rowPrevTrans.Item("OT1"), rowPrevTrans.Item("OT2"), rowPrevTrans.Item("OT3"), RegularMax, OT1Max, OT2Max)
                                    Else ' If one of the records is an Exception or a single transaction (Daily total = -1000001) then the total should be marked an error
                                        ' Once the error marker is set the rest of the week is
                                        ' skipped; the next week resets total to 0.
                                        total = -1000001
                                    End If
                                End If
                            End If
                        Next
                    End If
                End If
                If CBool(rowCompany.Item("PayCycle") = "Monthly") Or CBool(rowCompany.Item("PayCycle") = "Semi-Monthly") Then
                    Dim timeDef As Integer = rowCompany.Item("WeekDefinition") ' this indicates the day the work week starts
                    Dim timePdate As DateTime = rowCompany.Item("timePeriod")
                    Dim tv As String ' week start today
                    ' Reads Rows(0) directly; the outer check ensures there is at least one row.
                    Dim rowTrans As DataRow = dtTrans.Rows(0)
                    Dim TransDate As DateTime = rowTrans("CalcAsTransDate")
                    Dim cDA As Integer = CType(TransDate.DayOfWeek, Integer)
                    tv = " " & timePdate.TimeOfDay.ToString

                    Dim baseDate As DateTime
                    If timeDef > cDA Then
                        baseDate = DateAdd(DateInterval.Day, timeDef - cDA - 7, TransDate).Date
                    Else
                        baseDate = DateAdd(DateInterval.Day, timeDef + 7 - cDA - 7, TransDate).Date
                    End If

                    baseDate = baseDate & tv

                    ' The baseDate is the start of the week
                    Dim total As Integer = 0
                    Dim tempregtotal As Integer

                    Dim FirstDay As Boolean = True
                    Dim lastval As Integer, OT1 As Integer, OT2 As Integer, OT3 As Integer
                    ' Collects the regular and overtime minutes already recorded for the first
                    ' week in past-period databases. lastval counts against the limits only for
                    ' the first week.
                    tpGetPastTransData(rowCompany, baseDate, TransDate, lastval, OT1, OT2, OT3, Pidx)

                    Dim status As Integer
                    Dim row, rowPrevTrans As DataRow
                    Dim OT1max, OT2max, OT3max As Integer
                    ' tv is emptied, so every week after the first starts at midnight of the first
                    ' transaction past the boundary.
                    tv = ""
                    If dtTrans.Rows.Count > 0 Then
                        row = dtTrans.Rows(0)
                        Dim nextWeek As Boolean
                        For i = 0 To dtTrans.Rows.Count - 1
                            rowTrans = dtTrans.Rows(i)
                            TransDate = rowTrans("CalcAsTransDate")
                            ' At a week boundary, row still points at the previous row, so the
                            ' closed week's overtime and regular figures go onto that row.
                            nextWeek = CBool(DateDiff(DateInterval.Minute, baseDate, TransDate) >= 10080)
                            If nextWeek Then
                                OT1max = 7 * 1440
                                If CBool(rowOT.Item("Rate1WeekEnable")) Then
                                    OT1max = rowOT.Item("Rate1WeekHours")
                                End If
                                OT2max = 7 * 1440
                                If CBool(rowOT.Item("Rate2WeekEnable")) Then
                                    OT2max = rowOT.Item("Rate2WeekHours")
                                End If
                                OT3max = 7 * 1440
                                If CBool(rowOT.Item("Rate3WeekEnable")) Then
                                    OT3max = rowOT.Item("Rate3WeekHours")
                                End If

                                ' for the beginning of a new week, the previous week's totals are added into the
                                ' perviously calc'd weeks full hours.
                                If FirstDay Then
                                    ' tempregtotal keeps the first week's total without the past
                                    ' minutes. It becomes the closing row's RegularTime, while the
                                    ' past minutes only push the week over the limits.
                                    tempregtotal = total
                                    total = total + lastval
                                End If
                                ' Set the OT:
                                If total > (OT3max) Then
                                    row.Item("OT3") += total - (OT3max)
                                    total = OT3max
                                End If
                                If total > (OT2max) Then
                                    row.Item("OT2") += total - (OT2max)
                                    total = OT2max
                                End If
                                If total > (OT1max) Then
                                    row.Item("OT1") += total - (OT1max)
                                    total = OT1max
                                End If
                                If FirstDay Then
                                    row.Item("RegularTime") = tempregtotal
                                Else
                                    ' The closing row's RegularTime is replaced by the whole
                                    ' week's regular minutes, not its own.
                                    row.Item("RegularTime") = total
                                End If
                                FirstDay = False
                                total = 0
                                lastval = 0
                                rowPrevTrans = dtTrans.Rows(i)
                                row = dtTrans.Rows(i)
                                baseDate = CDate(TransDate.Date & tv)
                            End If
                            row = rowTrans
                            status = rowTrans.Item("Status")
                            If status = 0 Or status = TPStatus.PlusTime Or status = TPStatus.MinusTime Then ' Looking for only the transactions made at shift is completed - clocked out or plustime or minustime are ready to be scrutinized.
                                ' Only rows carrying a day total add their RegularTime, so each
                                ' day is counted once.
                                If rowTrans.Item("DailyTotal") > 0 Then
                                    If CBool(CBool(rowTrans.Item("TransTotal") <> TPTotalContants.Exception) And CBool(rowTrans.Item("TransTotal") <> TPTotalContants.Blank) And CBool(Not total = -1000001)) Then
                                        total = total + rowTrans("RegularTime")
                                    Else ' If one of the records is an Exception or a single transaction (Daily total = -1000001) then the total should be marked an error
                                        total = -1000001
                                    End If
                                End If
                            End If
                        Next
                        ' The last week is closed only when the table ends on a clock-out,
                        ' plus-time or minus-time row; status comes from the last row.
                        If status = 0 Or status = 2 Or status = 3 Then
                            OT1max = 7 * 1440
                            If CBool(rowOT.Item("Rate1WeekEnable")) Then
                                OT1max = rowOT.Item("Rate1WeekHours")
                            End If
                            OT2max = 7 * 1440
                            If CBool(rowOT.Item("Rate2WeekEnable")) Then
                                OT2max = rowOT.Item("Rate2WeekHours")
                            End If
                            OT3max = 7 * 1440
                            If CBool(rowOT.Item("Rate3WeekEnable")) Then
                                OT3max = rowOT.Item("Rate3WeekHours")
                            End If
                            ' for the beginning of a new week, the previous week's totals are added into the
                            ' perviously calc'd weeks full hours.
                            If FirstDay Then
                                tempregtotal = total
                                total = total + lastval
                            End If
                            ' Set the OT:
                            If total > (OT3max) Then
                                row.Item("OT3") += total - (OT3max)
                                total = OT3max
                            End If
                            If total > (OT2max) Then
                                row.Item("OT2") += total - (OT2max)
                                total = OT2max
                            End If
                            If total > (OT1max) Then
                                row.Item("OT1") += total - (OT1max)
                                total = OT1max
                            End If
                            If FirstDay Then
                                row.Item("RegularTime") = tempregtotal
                            Else
                                row.Item("RegularTime") = total
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Clamps a negative difference to 0, e.g. PosResult(-15) = 0 and PosResult(15) = 15.
    ''' </summary>
    Public Function PosResult(ByVal V As Integer) As Integer
        If V < 0 Then Return 0
        Return V
    End Function
    ' This routine funnels any leftover time to the OT1, then OT2, then OT3.  The information put in determines where the
    ' Leftover time will go to.
    Public Sub calcOT123(ByRef RegTotal As Integer, ByRef OT1Total As Integer, ByRef OT2Total As Integer, ByRef OT3Total As Integer,
                         ByRef RegTime As Integer, ByRef OT1 As Integer, ByRef OT2 As Integer, ByRef OT3 As Integer,
                         ByVal OT1Hours As Integer, ByVal OT2Hours As Integer, ByVal OT3Hours As Integer)
        ' RegularTotal is the week's running total including this row's regular and overtime
        ' minutes. It becomes the new RegTotal at the end whether or not any overtime was split
        ' off.
        Dim RegularTotal As Integer = RegTotal + RegTime + OT1 + OT2 + OT3
        Dim WeeklyOT1 As Integer = 0, WeeklyOT2 As Integer = 0, WeeklyOT3 As Integer = 0
        ' Only if working the employee has been working over the total work a week
        ' then set the overtime
        If RegularTotal > OT1Hours Then
            ' Worked example with thresholds 2400, 3000 and 3600 minutes, RegTotal 2100 and
            ' RegTime 480: 2580 passes 2400 but not 3000, so WeeklyOT1 = 180 and the row keeps 300
            ' regular minutes.
            If RegTotal + RegTime > OT1Hours Then
                If (RegTotal + RegTime) < OT2Hours Then
                    WeeklyOT1 = PosResult(RegTotal + RegTime - OT1Hours)
                    If WeeklyOT1 < RegTime Then
                        RegTime = RegTime - WeeklyOT1
                    Else
                        WeeklyOT1 = RegTime
                        RegTime = 0
                    End If
                Else
                    ' When this row carries the week past OT2Hours, all of it becomes OT1 first,
                    ' and the next block moves the part over OT2Hours into OT2.
                    WeeklyOT1 = RegTime
                    RegTime = 0
                End If
            End If
            ' Example with RegTotal 2800, RegTime 480, OT1Hours 2400 and OT2Hours 3000: the row is
            ' first all OT1 (480), then 280 moves to OT2 and OT1 keeps 200.
            If RegTotal + RegTime + WeeklyOT1 > OT2Hours Then ' Check if the total of reg time and overtime 1 is beyond overtime 2.
                If RegTotal + RegTime < OT2Hours Then
                    WeeklyOT2 = RegTotal + RegTime + WeeklyOT1 - OT2Hours
                    WeeklyOT1 = OT2Hours - (RegTotal + RegTime)
                Else
                    ' RegTotal was already past OT2Hours, so the whole OT1 amount becomes OT2.
                    WeeklyOT2 = WeeklyOT1
                    WeeklyOT1 = 0
                End If
            End If
            ' The same split repeats one tier higher: minutes past OT3Hours move from OT2 to OT3.
            If RegTotal + RegTime + WeeklyOT1 + WeeklyOT2 > OT3Hours Then
                If RegTotal + RegTime + WeeklyOT1 < OT3Hours Then
                    WeeklyOT3 = RegTotal + RegTime + WeeklyOT1 + WeeklyOT2 - OT3Hours
                    WeeklyOT2 = OT3Hours - (RegTotal + RegTime + WeeklyOT1)
                Else
                    WeeklyOT3 = WeeklyOT2
                    WeeklyOT2 = 0
                End If
            End If
            OT1 = OT1 + WeeklyOT1
            OT2 = OT2 + WeeklyOT2
            OT3 = OT3 + WeeklyOT3
        End If
        OT1Total = OT1Total + WeeklyOT1
        OT2Total = OT2Total + WeeklyOT2
        OT3Total = OT3Total + WeeklyOT3
        ' RegTotal is set from the figure taken before the split, so moving minutes between
        ' regular and overtime never changes the running total.
        RegTotal = RegularTotal
    End Sub
    ' The old tp enterprise data-base structure has all past transactions stored in separate databases for each company, each employee and
    ' by year and week.  This routine will search and identifies the start of a week to the end of the week to get the whole week of data,
    ' Then accumulate overtime.  Overtime should only be calculated when it is the end of a week and weekly overtime is beyond the weeks
    ' time boundaries.
    Public Sub tpGetPastTransData(ByVal rowCompany As DataRow, ByVal BeginDate As DateTime, ByVal EndDate As DateTime,
                                  ByRef RegTime As Integer, ByRef OT1 As Integer, ByRef OT2 As Integer, ByRef OT3 As Integer,
                                  ByVal pidx As Double)
        ' Adds into the ByRef counters without clearing them, so the caller's starting values are
        ' kept. Only rows with DailyTotal > 0 are counted.
        Dim strDateBegin, strDateEnd As String
        ' Identify the company path in the root - look for all date folders to identify date boundaries to look for past transactions databases.
        Dim currentPath As String = System.IO.Path.Combine(tpDataPath.Root, CStr(rowCompany("NameCompany")))
        ' GetDirectories throws if the company folder does not exist.
        Dim data() As String = System.IO.Directory.GetDirectories(currentPath)
        For i = 0 To data.GetUpperBound(0)
            If data(i).Length >= 24 Then
                ' The last 24 characters of a folder path hold the begin date (characters 0-9) and
                ' the end date (characters 14-23). Folders that do not parse are skipped by
                ' IsDate, and parsing follows the current culture.
                Dim strdatefull As String = data(i).Substring(Len(data(i)) - 24, 24)
                strDateBegin = strdatefull.Substring(0, 10)
                strDateEnd = strdatefull.Substring(14, 10)

                ' A folder is read when BeginDate or EndDate falls strictly between its two dates;
                ' a date exactly equal to the folder's begin or end does not match.
                If IsDate(strDateBegin) And IsDate(strDateEnd) Then
                    ' Search those date folders which contain our desired date range that is bounded by the BeginDate and EndDate.
                    If CBool(DateDiff(DateInterval.Minute, CDate(strDateBegin), BeginDate) > 0) And CBool(DateDiff(DateInterval.Minute, CDate(strDateEnd), BeginDate) < 0) _
                    Or CBool(DateDiff(DateInterval.Minute, CDate(strDateBegin), EndDate) > 0) And CBool(DateDiff(DateInterval.Minute, CDate(strDateEnd), EndDate) < 0) Then
                        ' Get the data in each database!
                        currentPath = System.IO.Path.Combine(data(i), "tpData.mdb")

                        ' The adapter keeps this connection string after the routine returns.
                        taPastTrans.Connection.ConnectionString = TPChangeDatabaseDataSource(My.Settings.TPDataConnectionString, currentPath)
                        ' ClearBeforeFill is on, so each fill replaces the previous folder's rows,
                        ' and each folder is summed before the next fill.
                        taPastTrans.FillByProfileIdxDateRange(DsExtract.tblTransactions, pidx, BeginDate, EndDate)

                        ' Now accumulate the totals for all these transactions no matter where they are in the db
                        With DsExtract.tblTransactions
                            For i2 = 0 To .Rows.Count - 1
                                If .Rows(i2).Item("DailyTotal") > 0 Then
                                    RegTime += .Rows(i2).Item("RegularTime")
                                    OT1 += .Rows(i2).Item("OT1Total")
                                    OT2 += .Rows(i2).Item("OT2Total")
                                    OT3 += .Rows(i2).Item("OT3Total")
                                End If
                            Next
                        End With
                    End If
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Looks at blocks of seven days. If a block has day totals on every one of the week's days 1
    ''' to 6, counted from the WeekDefinition day as day 0 (Monday to Saturday in a week that starts
    ''' on Sunday), the latest day-closing row is capped by the 6th-day limits. If its days 0 to 5
    ''' are all covered, the row before it is capped too. The excess goes to OT1Total-OT3Total.
    ''' </summary>
    Public Sub tpCalcOT6Days(ByRef dtTrans As DataTable, ByVal rowOT As DataRow, ByVal rowCompany As DataRow)
        If CBool(CBool(rowOT.Item("Rate16thDayEnable")) Or CBool(rowOT.Item("Rate26thDayEnable")) Or CBool(rowOT.Item("Rate36thDayEnable"))) Then
            Dim timeDef As Integer = rowCompany.Item("WeekDefinition") ' this indicates the day the work week starts
            Dim timePdate As DateTime = rowCompany.Item("timePeriod")
            Dim WeekLog(7) As Boolean
            Dim periodstarttime As String = ""
            Dim newDay As Boolean = True, baseDate As DateTime
            Dim total As Integer
            Dim row As DataRow, baseRow As DataRow, lastTransRow As DataRow
            Dim transStatus As Integer
            If dtTrans.Rows.Count > 0 Then
                baseRow = dtTrans.Rows(0)
                lastTransRow = dtTrans.Rows(0)
                Dim transDate As DateTime
                Dim cDA As Integer
                For i = 0 To dtTrans.Rows.Count - 1
                    row = dtTrans.Rows(i)
                    transDate = row("CalcAsTransDate")
                    cDA = transDate.DayOfWeek
                    If newDay Then
                        newDay = False
                        periodstarttime = " " & timePdate.TimeOfDay.ToString

                        ' Unlike the weekly passes, baseDate here is the next WeekDefinition day
                        ' after the first transaction, 7 days ahead if it falls on that day. A
                        ' block closes 10080 minutes after it. Example: with a Monday start and a
                        ' first transaction on Wednesday, baseDate is the following Monday, and
                        ' the first block closes a week after that.
                        If timeDef > cDA Then
                            baseDate = DateAdd(DateInterval.Day, timeDef - cDA, transDate).Date

                        Else
                            baseDate = DateAdd(DateInterval.Day, timeDef + 7 - cDA, transDate).Date
                        End If
                        baseDate = CDate(baseDate & periodstarttime)

                        total = 0
                        ' WeekLog is indexed by DayOfWeek, Sunday = 0 to Saturday = 6; element 7
                        ' is never set.
                        For i2 = 0 To 7
                            WeekLog(i2) = False
                        Next
                    End If
                    If DateDiff(DateInterval.Minute, baseDate, transDate) >= 10080 Then
                        ' Calculates the hours in overtime in ways of:  Over/Below 6 consecutive days, 
                        '                                               Over/Below 2 consecutive weekends

                        Dim RegularMax As Integer = 7 * 1440
                        If CBool(rowOT.Item("Rate16thDayEnable")) Then
                            RegularMax = rowOT.Item("Rate16thDayHours")
                        End If
                        Dim RegularMaxNoWeekendWork As Integer = 7 * 1440
                        If CBool(rowOT.Item("Rate26thDayEnable")) Then
                            RegularMaxNoWeekendWork = rowOT.Item("Rate26thDayHours")
                        End If
                        Dim OTSpecialDayMax As Integer = 7 * 1440
                        If CBool(rowOT.Item("Rate36thDayEnable")) Then
                            OTSpecialDayMax = rowOT.Item("Rate36thDayHours")
                        End If
                        Dim bonusdays As Boolean = True
                        Dim i2 As Integer
                        For i2 = 1 To 6 ' the week's days 1 - 6 (Monday - Saturday in a week that starts on Sunday)
                            If Not CBool(WeekLog((i2 + timeDef) Mod 7)) Then
                                bonusdays = False
                            End If
                        Next
                        Dim RegularTime As Integer
                        If bonusdays Then
                            ' This routine will accumulate special days of rates building from the regular sessions time.  most relevant for a construction camp setup.
                            ' The accumulated consecutive days worked and the overtime a person gets paid bigger rates - or greater/latest amounts for being a loyal employee.
                            RegularTime = baseRow.Item("RegularTime")
                            ' Example with Rate16thDayHours 480, Rate26thDayHours 600,
                            ' Rate36thDayHours 720 and a row of 800: OT3Total +80, OT2Total +120,
                            ' OT1Total +120, and 480 stays regular.
                            If RegularTime > OTSpecialDayMax Then
                                baseRow.Item("OT3Total") += RegularTime - OTSpecialDayMax
                                RegularTime = OTSpecialDayMax
                            End If
                            If RegularTime > RegularMaxNoWeekendWork Then
                                baseRow.Item("OT2Total") += RegularTime - RegularMaxNoWeekendWork
                                RegularTime = RegularMaxNoWeekendWork
                            End If
                            If RegularTime > RegularMax Then
                                baseRow.Item("OT1Total") += RegularTime - RegularMax
                                RegularTime = RegularMax
                            End If
                            baseRow.Item("RegularTime") = RegularTime
                        End If
                        bonusdays = True
                        For i2 = 0 To 5 ' the week's days 0 - 5 (Sunday - Friday in a week that starts on Sunday)
                            If Not CBool(WeekLog((i2 + timeDef) Mod 7)) Then
                                bonusdays = False
                            End If
                        Next
                        ' If all of these days included regular time, then the earlier day's hours
                        ' also get the overtime rates.
                        If bonusdays Then ' must get 6 days with a shorter regular hurs and get the OT from that earlier day's hours.
                            RegularTime = lastTransRow.Item("RegularTime")
                            If RegularTime > OTSpecialDayMax Then
                                lastTransRow.Item("OT3Total") += RegularTime - OTSpecialDayMax
                                RegularTime = OTSpecialDayMax
                            End If
                            If RegularTime > RegularMaxNoWeekendWork Then
                                lastTransRow.Item("OT2Total") += RegularTime - RegularMaxNoWeekendWork
                                RegularTime = RegularMaxNoWeekendWork
                            End If
                            If RegularTime > RegularMax Then
                                lastTransRow.Item("OT1Total") += RegularTime - RegularMax
                                RegularTime = RegularMax
                            End If
                            lastTransRow.Item("RegularTime") = RegularTime
                        End If
                        total = 0

                        baseRow = dtTrans.Rows(i)
                        lastTransRow = dtTrans.Rows(i)

                        ' Blocks advance by exactly seven days here, not from the next
                        ' transaction's date.
                        baseDate = DateAdd(DateInterval.Day, 7, baseDate)

                        For i2 = 0 To 7
                            WeekLog(i2) = False
                        Next
                    End If
                    transStatus = row.Item("Status")
                    If transStatus = 0 Or transStatus = 2 Or transStatus = 3 Then
                        If row.Item("DailyTotal") > 0 Then ' Looking for only the transactions made at shift is completed - clocked out or plustime or minustime are ready to be scrutinized.

                            ' baseRow is the latest day-closing row and lastTransRow the one
                            ' before it; these are the two rows the caps act on.
                            lastTransRow = baseRow
                            baseRow = row
                            transStatus = row.Item("Status")
                            If CBool(CBool(row.Item("TransTotal") <> TPTotalContants.Exception) And CBool(row.Item("TransTotal") <> TPTotalContants.Blank) And CBool(Not total = -1000001)) Then
                                ' RegularTime already reflects the per-row caps from
                                ' tpCalcOvertime.
                                total = total + row.Item("RegularTime")
                                WeekLog(cDA) = True
                            Else ' If one of the records is an Exception or a single transaction (Daily total = -1000001) then the total should be marked an error
                                total = -1000001
                            End If
                        End If
                    End If
                Next
                ' This calculates the last record or until a non clockout record group is encountered - this can create the last record with overtime
                If transStatus = 0 Or transStatus = 2 Or transStatus = 3 Then
                    ' Calculates the hours in overtime in ways of:  Over/Below 6 consecutive days, 
                    '                                               Over/Below 2 consecutive weekends

                    Dim bonusdays As Boolean = True
                    Dim i2 As Integer
                    Dim RegularTime As Integer
                    For i2 = 1 To 6 ' the week's days 1 - 6 (Monday - Saturday in a week that starts on Sunday)
                        If Not CBool(WeekLog((i2 + timeDef) Mod 7)) Then
                            bonusdays = False
                        End If
                    Next
                    If bonusdays Then
                        ' This routine will accumulate special days of rates building from the regular sessions time.  most relevant for a construction camp setup.
                        ' The accumulated consecutive days worked and the overtime a person gets paid bigger rates - or greater/latest amounts for being a loyal employee.
                        RegularTime = baseRow.Item("RegularTime")
                        Dim RegularMax As Integer = 7 * 1440
                        If CBool(rowOT.Item("Rate16thDayEnable")) Then
                            RegularMax = rowOT.Item("Rate16thDayHours")
                        End If
                        Dim RegularMaxNoWeekendWork As Integer = 7 * 1440
                        If CBool(rowOT.Item("Rate26thDayEnable")) Then
                            RegularMaxNoWeekendWork = rowOT.Item("Rate26thDayHours")
                        End If
                        Dim OTSpecialDayMax As Integer = 7 * 1440
                        If CBool(rowOT.Item("Rate36thDayEnable")) Then
                            OTSpecialDayMax = rowOT.Item("Rate36thDayHours")
                        End If
                        If RegularTime > OTSpecialDayMax Then
                            baseRow.Item("OT3Total") += RegularTime - OTSpecialDayMax
                            RegularTime = OTSpecialDayMax
                        End If
                        If RegularTime > RegularMaxNoWeekendWork Then
                            baseRow.Item("OT2Total") += RegularTime - RegularMaxNoWeekendWork
                            RegularTime = RegularMaxNoWeekendWork
                        End If
                        If RegularTime > RegularMax Then
                            baseRow.Item("OT1Total") += RegularTime - RegularMax
                            RegularTime = RegularMax
                        End If
                        baseRow.Item("RegularTime") = RegularTime
                        bonusdays = True
                        For i2 = 0 To 5 ' the week's days 0 - 5 (Sunday - Friday in a week that starts on Sunday)
                            If Not CBool(WeekLog((i2 + timeDef) Mod 7)) Then
                                bonusdays = False
                            End If
                        Next
                        ' If all of these days included regular time, then the earlier day's hours
                        ' also get the overtime rates.
                        If bonusdays Then ' must get 6 days with a shorter regular hurs and get the OT from that earlier day's hours.
                            RegularTime = lastTransRow.Item("RegularTime")
                            If RegularTime > OTSpecialDayMax Then
                                lastTransRow.Item("OT3Total") += RegularTime - OTSpecialDayMax
                                RegularTime = OTSpecialDayMax
                            End If
                            If RegularTime > RegularMaxNoWeekendWork Then
                                lastTransRow.Item("OT2Total") += RegularTime - RegularMaxNoWeekendWork
                                RegularTime = RegularMaxNoWeekendWork
                            End If
                            If RegularTime > RegularMax Then
                                lastTransRow.Item("OT1Total") += RegularTime - RegularMax
                                RegularTime = RegularMax
                            End If
                            lastTransRow.Item("RegularTime") = RegularTime
                        End If
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Like tpCalcOT6Days, but a block needs day totals on all seven weekdays, and only baseRow is
    ''' capped, using the 7th-day limits.
    ''' </summary>
    Public Sub tpCalcOT7Days(ByRef dtTrans As DataTable, ByVal rowOT As DataRow, ByVal rowCompany As DataRow)
        If CBool(CBool(rowOT.Item("Rate17thDayEnable")) Or CBool(rowOT.Item("Rate27thDayEnable")) Or CBool(rowOT.Item("Rate37thDayEnable"))) Then
            Dim timeDef As Integer = rowCompany.Item("WeekDefinition") ' this indicates the day the work week starts
            Dim timePdate As DateTime = rowCompany.Item("timePeriod")

            Dim WeekLog(7) As Boolean
            Dim tv As String = ""
            Dim newDay As Boolean = True, baseDate As DateTime
            Dim total As Integer
            Dim row, baseRow As DataRow
            Dim transStatus As Integer
            If dtTrans.Rows.Count > 0 Then
                baseRow = dtTrans.Rows(0)
                Dim transDate, transYesterdayDate As DateTime, cDA As Integer
                For i = 0 To dtTrans.Rows.Count - 1
                    row = dtTrans.Rows(i)
                    transDate = row("CalcAsTransDate")
                    cDA = transDate.DayOfWeek
                    If newDay Then
                        newDay = False
                        tv = " " & timePdate.TimeOfDay.ToString

                        If timeDef > cDA Then
                            baseDate = DateAdd(DateInterval.Day, timeDef - cDA, transDate).Date

                        Else
                            baseDate = DateAdd(DateInterval.Day, timeDef + 7 - cDA, transDate).Date
                        End If
                        baseDate = CDate(baseDate & tv)

                        total = 0
                        For i2 = 0 To 7
                            WeekLog(i2) = False
                        Next
                    End If
                    If DateDiff(DateInterval.Minute, baseDate, transDate) >= 10080 Then
                        ' Calculates the hours in overtime for 7 consecutive days worked

                        Dim bonusdays As Boolean = True
                        Dim i2 As Integer
                        For i2 = 0 To 6 ' Sunday - Saturday
                            If Not CBool(WeekLog(i2)) Then
                                bonusdays = False
                            End If
                        Next
                        Dim RegularTime As Integer
                        ' If we have 7 days, then see if we have a bonus rate for those far more consecutive days of work.
                        If bonusdays Then
                            ' This routine will accumulate special days of rates building from the regular sessions time.  most relevant for a construction camp setup.
                            ' The accumulated consecutive days worked and the overtime a person gets paid bigger rates - or greater/latest amounts for being a loyal employee.
                            RegularTime = baseRow.Item("RegularTime")
                            Dim RegularMax As Integer = 7 * 1440
                            If CBool(rowOT.Item("Rate17thDayEnable")) Then
                                RegularMax = rowOT.Item("Rate17thDayHours")
                            End If
                            Dim RegularMaxNoWeekendWork As Integer = 7 * 1440
                            If CBool(rowOT.Item("Rate27thDayEnable")) Then
                                RegularMaxNoWeekendWork = rowOT.Item("Rate27thDayHours")
                            End If
                            Dim OTSpecialDayMax As Integer = 7 * 1440
                            If CBool(rowOT.Item("Rate37thDayEnable")) Then
                                OTSpecialDayMax = rowOT.Item("Rate37thDayHours")
                            End If
                            If RegularTime > OTSpecialDayMax Then
                                baseRow.Item("OT3Total") += RegularTime - OTSpecialDayMax
                                RegularTime = OTSpecialDayMax
                            End If
                            If RegularTime > RegularMaxNoWeekendWork Then
                                baseRow.Item("OT2Total") += RegularTime - RegularMaxNoWeekendWork
                                RegularTime = RegularMaxNoWeekendWork
                            End If
                            If RegularTime > RegularMax Then
                                baseRow.Item("OT1Total") += RegularTime - RegularMax
                                RegularTime = RegularMax
                            End If
                            baseRow.Item("RegularTime") = RegularTime
                        End If
                        total = 0

                        baseRow = dtTrans.Rows(i)
                        row = dtTrans.Rows(i)

                        baseDate = DateAdd(DateInterval.Day, 7, baseDate)

                        For i2 = 0 To 7
                            WeekLog(i2) = False
                        Next
                    End If
                    ' all 7 days in a row require only checking Sunday through Saturday.  Either 7 days were worked or only six days and one weekend.. doesn't matter
                    ' we don't know if the first day of the 7 days followed instructions.

                    transDate = CDate(baseRow.Item("CalcAsTransDate").Date & tv)
                    transYesterdayDate = CDate(row.Item("CalcAsTransDate").Date & tv)
                    ' baseRow follows every row, so at a block boundary it is the row just before
                    ' the first row of the new block.
                    baseRow = row
                    transStatus = row.Item("Status")
                    If transStatus = 0 Or transStatus = 2 Or transStatus = 3 Then
                        If row.Item("DailyTotal") > 0 Then ' Looking for only the transactions made at shift is completed - clocked out or plustime or minustime are ready to be scrutinized.
                            If CBool(CBool(row.Item("TransTotal") <> TPTotalContants.Exception) And CBool(row.Item("TransTotal") <> TPTotalContants.Blank) And CBool(Not total = -1000001)) Then
                                total = total + row.Item("RegularTime")
                                WeekLog(cDA) = True
                            Else ' If one of the records is an Exception or a single transaction (Daily total = -1000001) then the total should be marked an error
                                total = -1000001
                            End If
                        End If
                    End If
                Next
                If transStatus = 0 Or transStatus = 2 Or transStatus = 3 Then
                    Dim bonusdays As Boolean = True
                    Dim i2 As Integer
                    For i2 = 0 To 6 ' Sunday - Saturday
                        If Not CBool(WeekLog(i2)) Then
                            bonusdays = False
                        End If
                    Next
                    Dim RegularTime As Integer
                    ' If we have 7 days, then see if we have a bonus rate for those far more consecutive days of work.
                    If bonusdays Then
                        ' This routine will accumulate special days of rates building from the regular sessions time.  most relevant for a construction camp setup.
                        ' The accumulated consecutive days worked and the overtime a person gets paid bigger rates - or greater/latest amounts for being a loyal employee.
                        RegularTime = baseRow.Item("RegularTime")
                        Dim RegularMax As Integer = 7 * 1440
                        If CBool(rowOT.Item("Rate17thDayEnable")) Then
                            RegularMax = rowOT.Item("Rate17thDayHours")
                        End If
                        Dim RegularMaxNoWeekendWork As Integer = 7 * 1440
                        If CBool(rowOT.Item("Rate27thDayEnable")) Then
                            RegularMaxNoWeekendWork = rowOT.Item("Rate27thDayHours")
                        End If
                        Dim OTSpecialDayMax As Integer = 7 * 1440
                        If CBool(rowOT.Item("Rate37thDayEnable")) Then
                            OTSpecialDayMax = rowOT.Item("Rate37thDayHours")
                        End If
                        If RegularTime > OTSpecialDayMax Then
                            baseRow.Item("OT3Total") += RegularTime - OTSpecialDayMax
                            RegularTime = OTSpecialDayMax
                        End If
                        If RegularTime > RegularMaxNoWeekendWork Then
                            baseRow.Item("OT2Total") += RegularTime - RegularMaxNoWeekendWork
                            RegularTime = RegularMaxNoWeekendWork
                        End If
                        If RegularTime > RegularMax Then
                            baseRow.Item("OT1Total") += RegularTime - RegularMax
                            RegularTime = RegularMax
                        End If
                        baseRow.Item("RegularTime") = RegularTime
                    End If
                End If
            End If
        End If
    End Sub
    ' Calculates the overtime per each day - depending if it exceeds the daily hour's overtime per day.
    Public Sub tpCalcOTDaily(ByRef rowTrans As DataRow, ByVal rowOT As DataRow)
        ' Caps the regular minutes of each day-closing row against the daily limits. Only
        ' clock-out and plus-time rows are looked at.
        If CBool(CBool(rowOT.Item("Rate1DayEnable")) Or CBool(rowOT.Item("Rate2DayEnable")) Or CBool(rowOT.Item("Rate3DayEnable"))) Then
            If CBool(CBool(rowTrans.Item("Status") = TPStatus.ClockOut) Or CBool(rowTrans.Item("Status") = TPStatus.PlusTime)) Then

                If rowTrans.Item("Status") = TPStatus.PlusTime Then
                    ' Plus-time of a type whose Include flag is off adds minus its TransTotal
                    ' here. The sum is held until the next row with a positive day total and then
                    ' cleared. Example: 480 minutes of such plus-time before a day-closing
                    ' RegularTime of 1000 are tested as 520.
                    pendingOTAdjust += DetermineHoursUsedForOT(rowTrans, rowOT)
                End If

                ' RegularTime's assigned time is from the time worked that is calculated within the daily totals
                Dim RegularTime As Integer = rowTrans.Item("RegularTime") + pendingOTAdjust
                If rowTrans.Item("DailyTotal") > 0 Then
                    pendingOTAdjust = 0
                    ' Now set additional time from OT rates, storing it into specific OT rate columns/fields
                    Dim RegularMax As Integer = 7 * 1440
                    With rowOT
                        If CBool(rowOT.Item("Rate1DayEnable")) Then
                            RegularMax = .Item("Rate1DayHours")
                        End If
                        Dim OT1Max As Integer = 7 * 1440
                        If CBool(rowOT.Item("Rate2DayEnable")) Then
                            OT1Max = .Item("Rate2DayHours")
                        End If
                        Dim OT2Max As Integer = 7 * 1440
                        If CBool(rowOT.Item("Rate3DayEnable")) Then
                            OT2Max = .Item("Rate3DayHours")
                        End If

                        ' From the last OT rate, accumulate hours from the highest to the lowest OT starting with the region time
                        ' and bounded per the max time (int min).
                        With rowTrans
                            ' Example with daily limits 480, 600 and 720 and 780 regular minutes:
                            ' OT3Total +60, OT2Total +120, OT1Total +120, RegularTime 480.
                            ' Disabled limits are 10080 and never reached within a day.
                            If RegularTime > OT2Max Then
                                .Item("OT3Total") += RegularTime - OT2Max
                                RegularTime = OT2Max
                            End If
                            If RegularTime > OT1Max Then
                                .Item("OT2Total") += RegularTime - OT1Max
                                RegularTime = OT1Max
                            End If
                            If RegularTime > RegularMax Then
                                .Item("OT1Total") += RegularTime - RegularMax
                                RegularTime = RegularMax
                            End If
                            ' RegularTime is written from the adjusted figure, so the excluded
                            ' plus-time minutes leave RegularTime here.
                            .Item("RegularTime") = RegularTime
                        End With
                    End With
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Kept between rows and between calls; only a row with DailyTotal &gt; 0 clears it.
    ''' </summary>
    Dim pendingOTAdjust As Integer
    Public Function DetermineHoursUsedForOT(ByVal rowTrans As DataRow, ByVal rowOT As DataRow) As Integer
        ' Returns 0 for minus time, for types whose Include flag is on, and for types not listed.
        If CBool(rowTrans.Item("Status") = TPStatus.PlusTime) Then
            Select Case rowTrans.Item("TransType")
                Case 8, 9, 41, 42
                    ' Check before including any vacation days into the overtime calculations.
                    If Not rowOT.Item("IncludeVacation") Then
                        ' If, from structure, does not contain vacation days into overtime - then don't add the transaction into the overtime totals.
                        Return -rowTrans.Item("TransTotal")
                    End If
                Case 12, 13, 45, 46
                    ' Check before including any holidays into the overtime calculations.
                    If Not rowOT.Item("IncludeHoliday") Then
                        ' If, from structure, does not contain holidays into overtime - then don't add the transaction into the overtime totals.
                        Return -rowTrans.Item("TransTotal")
                    End If
                Case 10, 11, 43, 44
                    ' Check before including any sickness days into the overtime calculations.
                    If Not rowOT.Item("IncludeSick") Then
                        ' If, from structure, does not contain sick days into overtime - then don't add the transaction into the overtime totals.
                        Return -rowTrans.Item("TransTotal")
                    End If
                Case 28, 61
                    ' Check before including any PTO days into the overtime calculations.
                    If Not rowOT.Item("IncludePTO") Then
                        ' If, from structure, does not contain PTO days into overtime - then don't add the transaction into the overtime totals.
                        Return -rowTrans.Item("TransTotal")
                    End If
                Case 29, 62
                    ' Check before including any jury duty days into the overtime calculations.
                    If Not rowOT.Item("IncludeJury") Then
                        ' If, from structure, does not contain jury duty days into overtime - then don't add the transaction into the overtime totals.
                        Return -rowTrans.Item("TransTotal")
                    End If
                Case 30, 63
                    ' Check before including any bereavement days into the overtime calculations.
                    If Not rowOT.Item("IncludeBereavement") Then
                        ' If, from structure, does not contain bereavement days into overtime - then don't add the transaction into the overtime totals.
                        Return -rowTrans.Item("TransTotal")
                    End If
            End Select
        End If
        Return 0
    End Function

    ''' <summary>
    ''' Same rule as Saturday: a shift that clocks out on Sunday counts as Sunday. It runs after the
    ''' holiday and Saturday passes.
    ''' </summary>
    Public Sub tpCalcOTSunday(ByRef rowTrans As DataRow, ByVal rowOT As DataRow)
        If CBool(CBool(rowOT.Item("Rate1SunEnable")) Or CBool(rowOT.Item("Rate2SunEnable")) Or CBool(rowOT.Item("Rate3SunEnable"))) Then
            If CBool(rowTrans.Item("Status") = TPStatus.ClockOut) Then
                If CBool(CDate(rowTrans.Item("CalcAsTransDate")).DayOfWeek = DayOfWeek.Sunday) Then
                    Dim RegularTime As Integer = rowTrans.Item("RegularTime")
                    If rowTrans.Item("DailyTotal") > 0 Then
                        Dim RegularMax As Integer = 7 * 1440
                        With rowOT
                            If CBool(rowOT.Item("Rate1SunEnable")) Then
                                RegularMax = .Item("Rate1SunHours")
                            End If
                            Dim OT1Max As Integer = 7 * 1440
                            If CBool(rowOT.Item("Rate2SunEnable")) Then
                                OT1Max = .Item("Rate2SunHours")
                            End If
                            Dim OT2Max As Integer = 7 * 1440
                            If CBool(rowOT.Item("Rate3SunEnable")) Then
                                OT2Max = .Item("Rate3SunHours")
                            End If
                            With rowTrans
                                If RegularTime > OT2Max Then
                                    .Item("OT3Total") += RegularTime - OT2Max
                                    RegularTime = OT2Max
                                End If
                                If RegularTime > OT1Max Then
                                    .Item("OT2Total") += RegularTime - OT1Max
                                    RegularTime = OT1Max
                                End If
                                If RegularTime > RegularMax Then
                                    .Item("OT1Total") += RegularTime - RegularMax
                                    RegularTime = RegularMax
                                End If
                                .Item("RegularTime") = RegularTime
                            End With
                        End With
                    End If
                End If
            End If
        End If
    End Sub
    ' This calculates the overtime that was accumulated on a Saturday.
    Public Sub tpCalcOTSaturday(ByRef rowTrans As DataRow, ByVal rowOT As DataRow)
        ' Applies only to clock-out rows carrying a day total, by the weekday of the clock-out
        ' punch, so a shift ending on Saturday morning counts as Saturday. It runs after the
        ' holiday pass and caps what that pass left.
        If CBool(CBool(rowOT.Item("Rate1SatEnable")) Or CBool(rowOT.Item("Rate2SatEnable")) Or CBool(rowOT.Item("Rate3SatEnable"))) Then
            If CBool(rowTrans.Item("Status") = TPStatus.ClockOut) Then
                If CBool(CDate(rowTrans.Item("CalcAsTransDate")).DayOfWeek = DayOfWeek.Saturday) Then
                    Dim RegularTime As Integer = rowTrans.Item("RegularTime")
                    If rowTrans.Item("DailyTotal") > 0 Then
                        Dim RegularMax As Integer = 7 * 1440
                        With rowOT
                            If CBool(rowOT.Item("Rate1SatEnable")) Then
                                RegularMax = .Item("Rate1SatHours")
                            End If
                            Dim OT1Max As Integer = 7 * 1440
                            If CBool(rowOT.Item("Rate2SatEnable")) Then
                                OT1Max = .Item("Rate2SatHours")
                            End If
                            Dim OT2Max As Integer = 7 * 1440
                            If CBool(rowOT.Item("Rate3SatEnable")) Then
                                OT2Max = .Item("Rate3SatHours")
                            End If
                            With rowTrans
                                If RegularTime > OT2Max Then
                                    .Item("OT3Total") += RegularTime - OT2Max
                                    RegularTime = OT2Max
                                End If
                                If RegularTime > OT1Max Then
                                    .Item("OT2Total") += RegularTime - OT1Max
                                    RegularTime = OT1Max
                                End If
                                If RegularTime > RegularMax Then
                                    .Item("OT1Total") += RegularTime - RegularMax
                                    RegularTime = RegularMax
                                End If
                                .Item("RegularTime") = RegularTime
                            End With
                        End With
                    End If
                End If
            End If
        End If
    End Sub
    ' Returns to RegularTime all the hours calculated in the daily total.
    Public Sub tpCalcOTHoliday(ByRef rowTrans As DataRow, ByVal rowOT As DataRow, ByVal HolIdx As Double)
        ' Works from DailyTotal, not RegularTime, so the row's RegularTime is rebuilt from the
        ' whole day total. A HolidayAuto row takes part whatever its status. The date tested is
        ' the closing punch's date, and the holiday dates are reloaded for every row.
        If CBool(CBool(rowOT.Item("Rate1HolidayEnable")) Or CBool(rowOT.Item("Rate2HolidayEnable")) Or CBool(rowOT.Item("Rate3HolidayEnable"))) Then
            taTransHolidays.FillByHolIdx(TPDataSet.tblHolidays, HolIdx)
            With TPDataSet.tblHolidays
                If .Rows.Count > 0 Then
                    Dim rowHoliday As DataRow = .Rows(0)
                    ' Run the process of adding overtime to those outside of working hours on a holiday for this employee
                    If CBool(CBool(rowTrans.Item("Status") = TPStatus.ClockOut) Or (rowTrans.Item("TransType")) = TPTransTypeValue.HolidayAuto) Then
                        ' Do not include a holiday if the total is zero or less
                        Dim total As Integer = rowTrans.Item("DailyTotal")
                        If total > 0 Then
                            If IsHoliday(rowHoliday, rowTrans.Item("CalcAsTransDate")) Then
                                With rowOT
                                    ' Set the max hours that don't require overtime times
                                    Dim RegularMax As Integer = 7 * 1440
                                    If CBool(rowOT.Item("Rate1HolidayEnable")) Then
                                        RegularMax = .Item("Rate1HolidayHours")
                                    End If
                                    Dim OT1Max As Integer = 7 * 1440
                                    If CBool(rowOT.Item("Rate2HolidayEnable")) Then
                                        OT1Max = .Item("Rate2HolidayHours")
                                    End If
                                    Dim OT2Max As Integer = 7 * 1440
                                    If CBool(rowOT.Item("Rate3HolidayEnable")) Then
                                        OT2Max = .Item("Rate3HolidayHours")
                                    End If
                                    ' Bring in only the rates per holiday time assigned and the regular time
                                    With rowTrans
                                        If total > OT2Max Then
                                            .Item("OT3Total") += total - OT2Max
                                            total = OT2Max
                                        End If
                                        If total > OT1Max Then
                                            .Item("OT2Total") += total - OT1Max
                                            total = OT1Max
                                        End If
                                        If total > RegularMax Then
                                            .Item("OT1Total") += total - RegularMax
                                            total = RegularMax
                                        End If
                                        .Item("RegularTime") = total
                                    End With
                                End With
                            End If
                        End If
                    End If
                End If
            End With
        End If
    End Sub
    ' Identifies when a holiday is within the date
    Public Function IsHoliday(ByVal rowHol As DataRow, ByVal DT As DateTime) As Boolean
        ' Same rule as IsSpecialDay, over up to 20 dates.
        DT = DT.Date ' Clear out the time to consider the day only
        With rowHol
            If Not IsDBNull(.Item("Date1")) Then If CBool(DT = .Item("Date1")) Then Return True
            If Not IsDBNull(.Item("Date2")) Then If CBool(DT = .Item("Date2")) Then Return True
            If Not IsDBNull(.Item("Date3")) Then If CBool(DT = .Item("Date3")) Then Return True
            If Not IsDBNull(.Item("Date4")) Then If CBool(DT = .Item("Date4")) Then Return True
            If Not IsDBNull(.Item("Date5")) Then If CBool(DT = .Item("Date5")) Then Return True
            If Not IsDBNull(.Item("Date6")) Then If CBool(DT = .Item("Date6")) Then Return True
            If Not IsDBNull(.Item("Date7")) Then If CBool(DT = .Item("Date7")) Then Return True
            If Not IsDBNull(.Item("Date8")) Then If CBool(DT = .Item("Date8")) Then Return True
            If Not IsDBNull(.Item("Date9")) Then If CBool(DT = .Item("Date9")) Then Return True
            If Not IsDBNull(.Item("Date10")) Then If CBool(DT = .Item("Date10")) Then Return True
            If Not IsDBNull(.Item("Date11")) Then If CBool(DT = .Item("Date11")) Then Return True
            If Not IsDBNull(.Item("Date12")) Then If CBool(DT = .Item("Date12")) Then Return True
            If Not IsDBNull(.Item("Date13")) Then If CBool(DT = .Item("Date13")) Then Return True
            If Not IsDBNull(.Item("Date14")) Then If CBool(DT = .Item("Date14")) Then Return True
            If Not IsDBNull(.Item("Date15")) Then If CBool(DT = .Item("Date15")) Then Return True
            If Not IsDBNull(.Item("Date16")) Then If CBool(DT = .Item("Date16")) Then Return True
            If Not IsDBNull(.Item("Date17")) Then If CBool(DT = .Item("Date17")) Then Return True
            If Not IsDBNull(.Item("Date18")) Then If CBool(DT = .Item("Date18")) Then Return True
            If Not IsDBNull(.Item("Date19")) Then If CBool(DT = .Item("Date19")) Then Return True
            If Not IsDBNull(.Item("Date20")) Then If CBool(DT = .Item("Date20")) Then Return True
        End With
        Return False
    End Function

    Private Sub FrmCalcTrans_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the whole totals and profile tables; the calculation passes refill them by
        ' profile.
        Me.taTotals.Fill(Me.TPDataSet.tblTotals)
        Me.Text = Me.Text & Me.period
        Me.taPProfile.Fill(DsProfile.tblProfile)
    End Sub
End Class
