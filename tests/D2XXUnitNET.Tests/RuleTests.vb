Imports System.Reflection
Imports D2XXUnit_NET
Imports Xunit

''' <summary>
''' The rules a punch and the start rest on: snapping to the shift, rounding, on-time status (tpMod,
''' tpCommonMod), and the start's refusal of an unconfigured installation.
''' </summary>
Public Class RuleTests

    ''' <summary>The template's shift: Mon-Fri 08:00-17:00, lunch 12:00-13:00.</summary>
    Private Shared Function Shift(ByVal snapInBefore As Integer, ByVal snapOutAfter As Integer) As DataRow
        ' Checks the punch rules directly on tpMod, tpCommonMod and tpASCIIFileMod: snapping,
        ' rounding, on-time status, the overtime split, profile totals, the start's system check,
        ' the accumulated-hours file and the keypad lookup. Shift builds a detached tblShift row
        ' in a new dstpData for the time-rule tests. CalcPunches inserts punches into a data
        ' folder and runs tpCalcProfile with the settings connection string pointed at that
        ' folder, putting it back afterwards. The start and lookup tests reach adapters'
        ' Connection through reflection and point it at a test database.
        Dim ds As New dstpData
        Dim t As DataTable = ds.tblShift
        ' The row is not added to the table; the rules only read its columns.
        Dim r As DataRow = t.NewRow()
        For Each d As String In {"Mon", "Tue", "Wed", "Thu", "Fri", "Sat", "Sun"}
            ' Saturday and Sunday are disabled, which is why the Saturday punch below does not
            ' snap.
            r("Enable" & d) = (d <> "Sat" AndAlso d <> "Sun")
            r("Begin" & d) = #8:00:00 AM#
            r("End" & d) = #5:00:00 PM#
            r("LunchBegin" & d) = #12:00:00 PM#
            r("LunchEnd" & d) = #1:00:00 PM#
        Next
        ' Every Snap column and every rule flag ending in Enable (but not the Enable<Day> ones) is
        ' cleared, and each non-date column ending in Time is set to 0, so only the values set
        ' after this loop turn a rule on.
        For Each c As DataColumn In t.Columns
            If c.ColumnName.StartsWith("Snap") OrElse (c.ColumnName.EndsWith("Enable") AndAlso Not c.ColumnName.StartsWith("Enable")) Then
                ' CObj on both branches keeps If typed as Object, so a Boolean column gets False
                ' and any other gets 0.
                r(c) = If(c.DataType Is GetType(Boolean), CObj(False), CObj(0))
            ElseIf c.ColumnName.EndsWith("Time") AndAlso c.DataType IsNot GetType(Date) Then
                r(c) = 0
            End If
        Next
        ' A window of 0 minutes leaves the rule off, so Shift(0, 0) gives a row with no snapping.
        r("SnapInBeforeEnable") = snapInBefore > 0
        r("SnapInBeforeTime") = snapInBefore
        r("SnapOutAfterEnable") = snapOutAfter > 0
        r("SnapOutAfterTime") = snapOutAfter
        Return r
    End Function

    <Fact>
    Public Sub SnapMovesAPunchInsideTheWindowToTheShiftTime()
        Dim snapped As Boolean
        ' Wednesday 2024-01-03.
        Dim r As DataRow = Shift(10, 15)
        ' 7:52 is 8 minutes before the 8:00 start, inside the 10-minute window, so it moves to
        ' 8:00 and snapped is True.
        Assert.Equal(#1/3/2024 8:00:00 AM#, tpMod.TPResolveSnapTo2(tpTransMod.TPStatus.ClockIn, #1/3/2024 7:52:00 AM#, snapped, r))
        Assert.True(snapped)
        ' 7:45 is 15 minutes early, outside the 10-minute window, so it stays put.
        Assert.Equal(#1/3/2024 7:45:00 AM#, tpMod.TPResolveSnapTo2(tpTransMod.TPStatus.ClockIn, #1/3/2024 7:45:00 AM#, snapped, r))
        Assert.False(snapped)
        ' 5:10 PM is 10 minutes past the 5:00 end, inside the 15-minute out window.
        Assert.Equal(#1/3/2024 5:00:00 PM#, tpMod.TPResolveSnapTo2(tpTransMod.TPStatus.ClockOut, #1/3/2024 5:10:00 PM#, snapped, r))
        Assert.True(snapped)
        ' No shift on Saturday: nothing snaps.
        Assert.Equal(#1/6/2024 7:55:00 AM#, tpMod.TPResolveSnapTo2(tpTransMod.TPStatus.ClockIn, #1/6/2024 7:55:00 AM#, snapped, r))
        Assert.False(snapped)
    End Sub

    <Fact>
    Public Sub RoundingFollowsTheCompanyRoundingType()
        ' 1: nearest step (half rounds down), 5: forward, 6: back, 4: towards the direction.
        Assert.Equal(#1/3/2024 8:15:00 AM#, tpCommonMod.TPRound(#1/3/2024 8:08:30 AM#, "1", 1, 15))
        ' 8:07 is 7 minutes past 8:00, under half of 15, so it goes back to 8:00; 8:08:30 above is
        ' 8.5 minutes past, over half, so it went up to 8:15.
        Assert.Equal(#1/3/2024 8:00:00 AM#, tpCommonMod.TPRound(#1/3/2024 8:07:00 AM#, "1", 1, 15))
        ' Rounding 11:53 PM to the nearest 15 minutes gives midnight, so the result rolls into
        ' January 4.
        Assert.Equal(#1/4/2024 12:00:00 AM#, tpCommonMod.TPRound(#1/3/2024 11:53:00 PM#, "1", 1, 15))
        ' Type 5 moves 8:01 forward to 8:15 although it is only 1 minute past 8:00.
        Assert.Equal(#1/3/2024 8:15:00 AM#, tpCommonMod.TPRound(#1/3/2024 8:01:00 AM#, "0", 5, 15))
        ' Type 6 moves 8:14 back to 8:00 although it is 1 minute short of 8:15.
        Assert.Equal(#1/3/2024 8:00:00 AM#, tpCommonMod.TPRound(#1/3/2024 8:14:00 AM#, "0", 6, 15))
        ' With type 4, ">" rounds 8:01 forward to 8:15 while "1" rounds 8:14 back to 8:00, so here
        ' the second argument picks the direction.
        Assert.Equal(#1/3/2024 8:15:00 AM#, tpCommonMod.TPRound(#1/3/2024 8:01:00 AM#, ">", 4, 15))
        Assert.Equal(#1/3/2024 8:00:00 AM#, tpCommonMod.TPRound(#1/3/2024 8:14:00 AM#, "1", 4, 15))
        ' No rounding type: seconds dropped only.
        Assert.Equal(#1/3/2024 8:07:00 AM#, tpCommonMod.TPRound(#1/3/2024 8:07:42 AM#, "1", 0, 15))
    End Sub

    <Fact>
    Public Sub OnTimeStatusJudgesThePunchAgainstTheShift()
        ' No snapping, so only the on-time rules enabled below act on the punch.
        Dim r As DataRow = Shift(0, 0)
        For Each c As String In {"InEarlyEnable", "InLateEnable", "OutEarlyEnable", "OutLateEnable"}
            r(c) = True
        Next
        ' Allowances in minutes: in early 10, in late 5, out early 5, out late 10.
        r("InEarlyTime") = 10 : r("InLateTime") = 5 : r("OutEarlyTime") = 5 : r("OutLateTime") = 10
        ' 8:20 is 20 minutes after the 8:00 start, past the 5-minute late allowance; the amount is
        ' the full 20 minutes, not the 15 beyond the allowance.
        Dim late As tpTransMod.tpOnTime_Record = tpMod.TPResolveOnTime2(tpTransMod.TPStatus.ClockIn, #1/3/2024 8:20:00 AM#, r)
        Assert.Equal(tpTransMod.TPOnTime("InLate"), late.OnTime_Value)
        Assert.Equal(20, late.OnTime_Amount)
        ' 8:03 is within the 5-minute late allowance, so it counts as on time.
        Dim onTime As tpTransMod.tpOnTime_Record = tpMod.TPResolveOnTime2(tpTransMod.TPStatus.ClockIn, #1/3/2024 8:03:00 AM#, r)
        Assert.Equal(tpTransMod.TPOnTime("OnTime"), onTime.OnTime_Value)
        ' 4:30 PM is 30 minutes before the 5:00 end, more than the 5 minutes allowed.
        Dim early As tpTransMod.tpOnTime_Record = tpMod.TPResolveOnTime2(tpTransMod.TPStatus.ClockOut, #1/3/2024 4:30:00 PM#, r)
        Assert.Equal(tpTransMod.TPOnTime("OutEarly"), early.OnTime_Value)
    End Sub

    ''' <summary>The start goes on only with a tblSystem row and at least one profile.</summary>
    <Fact>
    Public Sub StartRefusesAnInstallationWithoutProfileOrSystemRow()
        ' The checks below show this folder has a tblSystem row but no profile.
        Dim dir As String = DriverHarness.MakeDataFolder(False, False)
        Using f As New FrmDriverMain
            ' The form's two adapters are pointed at the folder without calling Start, so
            ' tpGetSystemInformation reads only this database.
            For Each name As String In {"taSystem", "taProfile"}
                Dim ta As Object = DriverHarness.Find(Of Object)(f, name)
                ' Looked up with both visibility flags so the property is found whether or not it
                ' is public; cn is an Object, so ConnectionString is set by late binding.
                Dim cn As Object = ta.GetType().GetProperty("Connection", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(ta, Nothing)
                cn.ConnectionString = DriverHarness.ConnectionString(dir, "tpData.mdb")
            Next
            Assert.False(f.tpGetSystemInformation())
            ' Adds the one profile the check needs; the system row is already there.
            DriverHarness.Execute(dir, "INSERT INTO tblProfile (idxProfile, UserID, NameDisplay, Active, Deleted) VALUES (?, ?, ?, ?, ?)", 7.0, 7, "Al", True, False)
            Assert.True(f.tpGetSystemInformation())
            ' A passing check also fills tpCommonMod.tpSysInfo from the system row.
            Assert.Equal("1234-56789", tpCommonMod.tpSysInfo.SN)
            DriverHarness.Execute(dir, "DELETE FROM tblSystem")
            Assert.False(f.tpGetSystemInformation())
        End Using
    End Sub

    ''' <summary>A day that crosses both thresholds keeps its minutes below the first one as regular time.</summary>
    <Fact>
    Public Sub OvertimeSplitKeepsRegularMinutesBelowTheFirstThreshold()
        Dim regTotal As Integer = 2000, regTime As Integer = 1200
        Dim ot1Total, ot2Total, ot3Total, ot1, ot2, ot3 As Integer
        ' Worked through: 2000 minutes before plus 1200 today reach 3200; 400 of today's minutes
        ' fill regular time to 2400, 600 fall between 2400 and 3000 as OT1, the remaining 200 are
        ' OT2 below 3600, and nothing reaches OT3.
        tpMod.calcOT123(regTotal, ot1Total, ot2Total, ot3Total, regTime, ot1, ot2, ot3, 2400, 3000, 3600)
        Assert.Equal({400, 600, 200, 0}, {regTime, ot1, ot2, ot3})
    End Sub

    ''' <summary>Stores the (Status, time) punches, numbered from 1, for the harness profile in dir and totals them.</summary>
    Private Shared Sub CalcPunches(ByVal dir As String, ByVal punches As IEnumerable(Of Object()))
        ' Punches are numbered 1, 2, … in the order given, so a test can find a punch's row by its
        ' place in the list.
        Dim n As Integer = 0
        For Each p As Object() In punches
            n += 1
            ' Status and both dates come from the punch; every other column is fixed, so each
            ' punch is an undeleted, not ignored transaction on company, shift, department and
            ' location 1.
            DriverHarness.Execute(dir, "INSERT INTO tblTransactions (idxTransaction, ptrProfile, Status, TransDate, CalcAsTransDate, TransType, TimeAmount, Deleted, NotCurrent, Ignore, " &
                                  "ptrCompany, ptrShift, ptrDepartment, ptrLocation) VALUES (?, ?, ?, ?, ?, 1, 0, 0, 0, 0, 1, 1, 1, 1)", CDbl(n), DriverHarness.ProfileIdx, p(0), p(1), p(1))
        Next
        Dim settings As D2XXUnit_NET.My.MySettings = D2XXUnit_NET.My.MySettings.Default
        Dim saved As String = CStr(settings("tpDataConnectionString"))
        ' tpCalcProfile is made to work on the folder by switching the setting, and Finally
        ' restores it even when the calculation throws or the assertion fails.
        settings("tpDataConnectionString") = DriverHarness.ConnectionString(dir, "tpData.mdb")
        Try
            Assert.True(tpMod.tpCalcProfile(DriverHarness.ProfileIdx))
        Finally
            settings("tpDataConnectionString") = saved
        End Try
    End Sub

    ''' <summary>
    ''' A 10-hour Sunday under an 8-hour Sunday overtime rule: the 2 hours of overtime reach the
    ''' profile's totals row and the week's totals on its last row.
    ''' </summary>
    <Fact>
    Public Sub SundayOvertimeIsCountedInTheTotals()
        Dim dir As String = DriverHarness.MakeDataFolder(True, False)
        ' 480 minutes is the 8-hour Sunday threshold for overtime rule 1.
        DriverHarness.Execute(dir, "UPDATE tblOvertime SET Rate1SunEnable = ?, Rate1SunHours = ? WHERE idxOvertime = ?", True, 480, 1.0)
        ' 7 January 2024 is a Sunday; 8:00 to 18:00 is 600 minutes, which splits into 480 regular
        ' and 120 OT1.
        CalcPunches(dir, {New Object() {1, #1/7/2024 8:00:00 AM#}, New Object() {0, #1/7/2024 6:00:00 PM#}})
        Using cn As New System.Data.OleDb.OleDbConnection(DriverHarness.ConnectionString(dir, "tpData.mdb"))
            cn.Open()
            Dim totals As New DataTable
            totals.Load(New System.Data.OleDb.OleDbCommand("SELECT RegularTotal, OT1 FROM tblTotals", cn).ExecuteReader())
            Assert.Equal({480, 120}, {CInt(totals.Rows(0)(0)), CInt(totals.Rows(0)(1))})
            Dim week As New DataTable
            ' Punch 2, the OUT, is the last row of the week and carries the week's totals.
            week.Load(New System.Data.OleDb.OleDbCommand("SELECT RegularTotal, OT1Total FROM tblTransactions WHERE idxTransaction = 2", cn).ExecuteReader())
            Assert.Equal({480, 120}, {CInt(week.Rows(0)(0)), CInt(week.Rows(0)(1))})
        End Using
    End Sub

    ''' <summary>
    ''' Six days worked for 10 hours a day under an 8-hour 6th-day rule: the 2 hours over on the sixth
    ''' day, and not on the fifth, are overtime. Thursday to Tuesday in a week that starts on Wednesday;
    ''' Sunday to Friday in a week that starts on Sunday.
    ''' </summary>
    <Theory>
    <InlineData(3, 4)>
    <InlineData(0, 7)>
    Public Sub SixthDayOvertimeFollowsTheWeekStart(ByVal weekDefinition As Integer, ByVal firstDay As Integer)
        Dim dir As String = DriverHarness.MakeDataFolder(True, False)
        ' From the theory data, 3 starts the week on Wednesday and 0 on Sunday.
        DriverHarness.Execute(dir, "UPDATE tblCompany SET WeekDefinition = ? WHERE idxCompany = ?", weekDefinition, 1.0)
        ' Weekly overtime is switched off so only the sixth-day rule can produce OT1.
        DriverHarness.Execute(dir, "UPDATE tblOvertime SET Rate1WeekEnable = ?, Rate16thDayEnable = ?, Rate16thDayHours = ? WHERE idxOvertime = ?", False, True, 480, 1.0)
        Dim punches As New List(Of Object())
        ' Six days from firstDay, 4 to 9 January (Thursday to Tuesday) or 7 to 12 January (Sunday
        ' to Friday), each 8:00 to 18:00, 600 minutes.
        For d As Integer = firstDay To firstDay + 5
            punches.Add({1, New Date(2024, 1, d, 8, 0, 0)})
            punches.Add({0, New Date(2024, 1, d, 18, 0, 0)})
        Next
        CalcPunches(dir, punches)
        Using cn As New System.Data.OleDb.OleDbConnection(DriverHarness.ConnectionString(dir, "tpData.mdb"))
            cn.Open()
            Dim days As New DataTable
            ' Two punches a day, so index 10 is the fifth day's OUT and 12 the sixth day's: the
            ' fifth keeps all 600 minutes regular, the sixth splits into 480 and 120.
            days.Load(New System.Data.OleDb.OleDbCommand("SELECT RegularTime, OT1 FROM tblTransactions WHERE idxTransaction IN (10, 12) ORDER BY idxTransaction", cn).ExecuteReader())
            Assert.Equal({600, 0, 480, 120}, {CInt(days.Rows(0)(0)), CInt(days.Rows(0)(1)), CInt(days.Rows(1)(0)), CInt(days.Rows(1)(1))})
        End Using
    End Sub

    ''' <summary>A record number past the end of the hours file gives an empty record instead of hanging.</summary>
    <Fact>
    Public Sub AccumulatedHoursPastTheEndOfTheFileReturns()
        ' A temporary file with fixed byte content; record 2 reads back 300 minutes, and record 5
        ' lies past its end.
        Dim f As String = System.IO.Path.GetTempFileName()
        System.IO.File.WriteAllBytes(f, New Byte() {48, 49, 48, 55, 50, 52, 48, 56, 48, 48, 44, 1, 48, 73})
        ' Read on a task so a read that never returns fails the 5-second Wait instead of stalling
        ' the test run.
        Dim read As Threading.Tasks.Task(Of tpCommonMod.Acc_Mins_Rec) = Threading.Tasks.Task.Run(Function() tpASCIIFileMod.tpGetAccumulatedHours(f, 5))
        Assert.True(read.Wait(5000))
        Assert.Equal(0, CInt(read.Result.Acc_Mins))
        Assert.Equal(300, CInt(tpASCIIFileMod.tpGetAccumulatedHours(f, 2).Acc_Mins))
    End Sub

    ''' <summary>Looking an employee up by keypad ID loads the profile instead of throwing.</summary>
    <Fact>
    Public Sub EmployeeLookupByKeypadIDLoadsTheProfile()
        ' The module's shared taProfile is pointed at the root database; its Connection property
        ' is non-public, so reflection reaches it.
        Dim cn As Object = GetType(dstpDataTableAdapters.tblProfileTableAdapter).GetProperty("Connection", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(tpASCIIFileMod.taProfile, Nothing)
        cn.ConnectionString = DriverHarness.ConnectionString(DriverHarness.Root, "tpData.mdb")
        Dim rn As Integer
        tpASCIIFileMod.tpGetEmpRecByID(DriverHarness.Root & "Employee.INT", CInt(DriverHarness.UserID), rn)
        Assert.Equal(DriverHarness.NameDisplay, CStr(tpASCIIFileMod.rowProfile("NameDisplay")))
        ' rn is filled by reference during the lookup and must come back as -1.
        Assert.Equal(-1, rn)
    End Sub
End Class
