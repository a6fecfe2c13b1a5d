''' <summary>
''' Adds a holiday schedule (idx 0) or edits the one with that index in tblHolidays: up to 20 dated
''' holidays with the hours each pays, the birthday as a holiday, or the hours of the profile's
''' shift in place of the hours given (ScheduleHours), as DiaHolidayProgress inserts them.
''' </summary>
Public Class AddOrEditHolidays

    ''' <summary>
    ''' 0 for a new schedule; otherwise the idxHoliday of the row being edited.
    ''' </summary>
    Private idx As Double
    Private originalName As String = ""
    Private taTblHolidays As New DSSetupTableAdapters.tblHolidaysTableAdapter
    ''' <summary>
    ''' Holds every schedule, so it serves both to find the edited row and to check that names are
    ''' unique.
    ''' </summary>
    Private dtHolidays As New DSSetup.tblHolidaysDataTable
    ''' <summary>Jet's day for a date that is not set; DiaHolidayProgress skips it as long past.</summary>
    Private ReadOnly noDate As Date = #12/30/1899#

    Public Sub New(ByVal inIdx As Double)
        InitializeComponent()
        idx = inIdx
    End Sub

    ''' <summary>
    ''' A linear scan on idxHoliday. It returns Nothing when no row has that key, and callers treat
    ''' that as adding a new schedule.
    ''' </summary>
    Private Function CurrentRow() As DataRow
        For Each row As DataRow In dtHolidays.Rows
            If row("idxHoliday") = idx Then Return row
        Next
        Return Nothing
    End Function

    Private Sub AddOrEditHolidays_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' All schedules are loaded first, then 20 grid rows numbered 1 to 20 with a blank date and
        ' "8.00" hours.
        taTblHolidays.FillAndSort(dtHolidays)
        For i As Integer = 1 To 20
            dgvDates.Rows.Add(i, "", "8.00")
        Next
        Dim row As DataRow = CurrentRow()
        ' Only a nonzero idx that still has a row opens in edit mode. Otherwise the form starts
        ' blank, and saving inserts a new row.
        If idx <> 0 AndAlso row IsNot Nothing Then
            Me.Text = "Edit a Holiday Schedule"
            originalName = row("NameHoliday")
            txtHolidayName.Text = originalName
            If Not IsDBNull(row("ScheduleHours")) Then chkScheduleHours.Checked = CBool(row("ScheduleHours"))
            If Not IsDBNull(row("Birthday")) Then chkBirthday.Checked = row("Birthday")
            ' Hours are stored as minutes and shown as hours, so 450 shows as 7.5.
            If Not IsDBNull(row("BirthdayHours")) Then nudBirthdayHours.Value = CDec(row("BirthdayHours")) / 60
            For i As Integer = 1 To 20
                ' Null dates and dates equal to noDate stay blank. For example, 480 stored minutes
                ' show as "8.00".
                If Not IsDBNull(row("Date" & i)) AndAlso CDate(row("Date" & i)).Date <> noDate Then
                    dgvDates.Rows(i - 1).Cells("colDate").Value = CDate(row("Date" & i)).ToShortDateString
                    If Not IsDBNull(row("Date" & i & "Hours")) Then dgvDates.Rows(i - 1).Cells("colHours").Value = Format(row("Date" & i & "Hours") / 60, "0.00")
                End If
            Next
        Else
            Me.Text = "Add a Holiday Schedule"
        End If
        nudBirthdayHours.Enabled = chkBirthday.Checked
    End Sub

    Private Sub chkBirthday_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBirthday.CheckedChanged
        nudBirthdayHours.Enabled = chkBirthday.Checked
    End Sub

    Private Sub btnQuitSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuitSave.Click
        Dim name As String = txtHolidayName.Text.Trim
        ' Commits the cell still being edited, so its typed value is the one checked and saved.
        dgvDates.EndEdit()

        If name = "" Then
            MessageBox.Show("You must enter a name of a Holiday Schedule.", ml_string(935, "Required field missing"), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtHolidayName.Select()
            Exit Sub
        End If
        If name.Contains(Chr(34)) OrElse name.Contains(Chr(42)) Then
            MessageBox.Show("The name of a Holiday Schedule may not contain a" & Chr(13) & ml_string(937, "double quote or a star"), ml_string(938, "Illegal character"), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtHolidayName.Select()
            Exit Sub
        End If
        For Each other As DataRow In dtHolidays.Rows
            ' The name check ignores case and skips the row being edited. "Standard" clashes with
            ' another schedule's "STANDARD", but the same schedule may change only the case of its
            ' own name.
            If other("idxHoliday") <> idx AndAlso String.Compare(CStr(other("NameHoliday")), name, True) = 0 Then
                MessageBox.Show("You must enter a unique Holiday Schedule name.", ml_string(940, "Please try again"), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                txtHolidayName.Select()
                Exit Sub
            End If
        Next
        For i As Integer = 0 To 19
            Dim dateText As Object = dgvDates.Rows(i).Cells("colDate").Value
            ' Rows with a blank date are skipped, whatever their hours. A filled date needs a
            ' valid date and numeric hours, or nothing is saved.
            If dateText IsNot Nothing AndAlso CStr(dateText).Trim <> "" Then
                If Not IsDate(dateText) OrElse Not IsNumeric(dgvDates.Rows(i).Cells("colHours").Value) Then
                    MessageBox.Show("Holiday " & (i + 1) & " needs a date and a number of hours.", ml_string(940, "Please try again"), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If
            End If
        Next

        Dim row As DataRow = CurrentRow()
        ' The first schedule ever saved gets key 1 and SortPriority 1. Every later one gets a
        ' generated key and priority 2.
        If idx = 0 OrElse row Is Nothing Then
            row = dtHolidays.NewRow()
            ' As for pay types: the very first schedule is the default with key 1.
            If dtHolidays.Rows.Count = 0 Then
                row("idxHoliday") = 1
                row("SortPriority") = 1
            Else
                row("idxHoliday") = TPGENPRIMARYKEY()
                row("SortPriority") = 2
            End If
            dtHolidays.Rows.Add(row)
        End If
        row("NameHoliday") = name
        ' ScheduleHours is written as 1 or 0, while Birthday is written as a Boolean.
        row("ScheduleHours") = If(chkScheduleHours.Checked, 1, 0)
        row("Birthday") = chkBirthday.Checked
        ' Hours go back to whole minutes through CInt, so 7.75 becomes 465.
        row("BirthdayHours") = CInt(nudBirthdayHours.Value * 60)
        For i As Integer = 1 To 20
            Dim dateText As Object = dgvDates.Rows(i - 1).Cells("colDate").Value
            If dateText IsNot Nothing AndAlso CStr(dateText).Trim <> "" Then
                ' Only the date part is kept. Blank rows are reset to noDate and 0 minutes, so a
                ' holiday cleared on edit is removed from the row.
                row("Date" & i) = CDate(dateText).Date
                ' "8.00" becomes 480 minutes.
                row("Date" & i & "Hours") = CInt(CDbl(dgvDates.Rows(i - 1).Cells("colHours").Value) * 60)
            Else
                row("Date" & i) = noDate
                row("Date" & i & "Hours") = 0
            End If
        Next
        ' Writes only the rows that were added or changed in dtHolidays.
        taTblHolidays.Update(dtHolidays)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnQuitCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuitCancel.Click
        ' Nothing is written. Closing a modal dialog this way leaves DialogResult as Cancel.
        Me.Close()
    End Sub

End Class
