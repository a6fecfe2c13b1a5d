Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class FrmReport
    Inherits System.Windows.Forms.Form

#Region " Refresh "

    ''' <summary>
    ''' Shows the report kind given to New (the report menu item's name without "mnu"), over the
    ''' current transactions that fall within the chosen dates and times.
    ''' </summary>
    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        ' The refresh range joins the calendar date from one picker with the time of day from its
        ' time picker, so a begin date picked as any time on a day plus a begin time of 08:30
        ' gives that day at 08:30.
        Dim BeginDate As Date = dtpBegin.Value.Date.Add(dtpBeginTime.Value.TimeOfDay)
        Dim EndDate As Date = dtpEnd.Value.Date.Add(dtpEndTime.Value.TimeOfDay)
        ' The filter matches the rows to throw away: those before the begin minute, or at or after
        ' the minute after the end. An end of 17:00 removes rows from 17:00:00 of the next minute,
        ' 17:01, on, so the whole end minute is kept. Dates are written month first in the
        ' invariant culture because DataTable expressions read #...# literals that way whatever
        ' the user's culture.
        Dim RangeFilter As String = "CalcAsTransDate < #" & BeginDate.ToString("MM/dd/yyyy HH:mm:00", Globalization.CultureInfo.InvariantCulture) & _
            "# OR CalcAsTransDate >= #" & EndDate.AddMinutes(1).ToString("MM/dd/yyyy HH:mm:00", Globalization.CultureInfo.InvariantCulture) & "#"

        ' The table is refilled on each refresh and then trimmed in memory, so the report is bound
        ' to only the rows that survive the filter below.
        taTransactions.FillByCurrent(Me.DSReports.tblTransactions1)
        ' Select returns a separate array of rows, so removing rows from the table inside this
        ' loop does not disturb the loop.
        For Each row As DataRow In Me.DSReports.tblTransactions1.Select(RangeFilter)
            Me.DSReports.tblTransactions1.Rows.Remove(row)
        Next
        ' No Transactions: each profile without a transaction in the range still gets a row, with
        ' no times or totals, so the reports list it too (the summaries with zero totals).
        If chkNoTrans.Checked Then
            For Each pro As DSReports.tblProfileRow In Me.DSReports.tblProfile.Select("Deleted = False")
                ' The check runs after the trim, so a profile gets a placeholder only when none of
                ' its transactions fall inside the chosen range.
                If Me.DSReports.tblTransactions1.Select("ptrProfile = " & pro.idxProfile).Length = 0 Then
                    Dim row As DataRow = Me.DSReports.tblTransactions1.NewRow
                    ' The placeholder key is the profile index negated, for example profile 12
                    ' gets -12, so every placeholder has its own key.
                    row("idxTransaction") = -pro.idxProfile
                    row("ptrProfile") = pro.idxProfile
                    ' Only the naming and grouping columns are copied from the profile, so the
                    ' placeholder groups and sorts with that profile's real rows while its date
                    ' and time columns stay empty.
                    For Each col As String In New String() {"NameLong", "UserID", "PayRate", "NameCompany", "NameLocation", "NameDepartment", "NameShift", "NamePayType"}
                        row(col) = pro(col)
                    Next
                    Me.DSReports.tblTransactions1.Rows.Add(row)
                End If
            Next
        End If

        ' RptType decides which report is built; a value matching no case binds nothing new, and
        ' the cursor is still restored below.
        Select Case RptType
            Case "SumShort"
                DisplaySummaryReport()
            Case "SumExpanded"
                DisplayExpandedSummaryReport()
            Case "SumIDs"
                DisplaySummaryIDsReport()
            Case "SumMultiPayRate"
                DisplaySummaryMultiPayRate()
            Case "Trans"
                DisplayTransactionReport()
            Case "TransCompact"
                DisplayShortTransReport()
            Case "TransExtended"
                DisplayTransExpandedReport()
            Case "TransComparison"
                DisplayTransComparisonReport()
            Case "TransApproval"
                DisplayTransApprovalReport()
            Case "TransMultiPayRate"
                DisplayTransMultiPayRateReport()
            Case "ProCompact"
                DisplayProfileCompact()
            Case "ProDetail"
                DisplayProfileDetail()
            Case "ProID"
                DisplayProfileID()
            Case "Jobsite"
                DisplayJobsiteReport()
            Case "OutTime"
                DisplayOutTransactionReport()
            Case "Ontime"
                DisplayOntimeReport()
            Case "Weekly"
                DisplayWeeklyReport()
        End Select
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The date range, group and profile refresh buttons all run the one refresh through
    ''' PerformClick, so they share its filtering and report choice.
    ''' </summary>
    Private Sub btnRefreshDateRange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefreshDateRange.Click, btnRefreshGroup.Click, btnRefreshProfile.Click
        btnRefresh.PerformClick()
    End Sub

    ''' <summary>The rules choice and the flags are read by the report's formulas, No Transactions by the refresh.</summary>
    Private Sub Options_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxRules.SelectedIndexChanged, _
        chkNoTrans.CheckedChanged, chkPageBreak.CheckedChanged, chkShowPayrate.CheckedChanged, _
        chkEmployeeSignature.CheckedChanged, chkSupervisorSignature.CheckedChanged
        ' Changes made before DoneLoading is set, while the form is still filling its controls, do
        ' not start a refresh.
        If DoneLoading Then btnRefresh.PerformClick()
    End Sub

#End Region

#Region " Date range "

    Private Sub cboxDateRanges_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxDateRanges.SelectedIndexChanged
        SetDateRange()
        ' A SelectedIndex of -1 means the text matches no list item, so typed text never refreshes
        ' the report from here.
        If DoneLoading AndAlso cboxDateRanges.SelectedIndex >= 0 Then btnRefresh.PerformClick()
    End Sub

    Private Sub cboxDateRanges_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxDateRanges.TextChanged
        ' Typed text that equals a range name still moves the pickers, but the report waits for a
        ' refresh button.
        SetDateRange()
    End Sub

    ''' <summary>
    ''' Sets the dates for the chosen range (an extracted pay period keeps them within its own
    ''' dates); Custom keeps the dates picked.
    ''' </summary>
    Private Sub SetDateRange()
        Dim DtBegin As Date
        Dim DtEnd As Date
        Dim DayNow As Date = Now.Date

        ' Only the pay period entries are compared with translated strings; the other ranges are
        ' matched on their English text. Custom, and any other text, reaches Case Else and leaves
        ' the pickers as picked.
        Select Case cboxDateRanges.Text
            Case MLString.ml_string(678, "Current Pay Period"), MLString.ml_string(1209, "This Pay Period")
                DtBegin = DateCurrentBegin.Date
                DtEnd = DateCurrentEnd.Date
            Case "Today"
                DtBegin = DayNow
                DtEnd = DayNow
            Case "Yesterday"
                DtBegin = DayNow.AddDays(-1)
                DtEnd = DtBegin
            Case "This Week"
                ' DayOfWeek counts Sunday as 0, so weeks run Sunday to Saturday: on a Wednesday
                ' the 10th (3) this gives Sunday the 7th to Saturday the 13th.
                DtBegin = DayNow.AddDays(-DayNow.DayOfWeek)
                DtEnd = DtBegin.AddDays(6)
            Case "Last Week"
                ' Going back a further 7 days gives the previous Sunday-to-Saturday week: on
                ' Wednesday the 17th it gives the 7th to the 13th.
                DtBegin = DayNow.AddDays(-DayNow.DayOfWeek - 7)
                DtEnd = DtBegin.AddDays(6)
            Case "This Month"
                DtBegin = New Date(DayNow.Year, DayNow.Month, 1)
                ' The last day is the first of the next month minus one day, which follows month
                ' lengths and leap years, e.g. February 1 gives February 28 or 29.
                DtEnd = DtBegin.AddMonths(1).AddDays(-1)
            Case "Last Month"
                ' Stepping back a month from the first keeps the year right in January, where it
                ' gives December 1 of the year before.
                DtBegin = New Date(DayNow.Year, DayNow.Month, 1).AddMonths(-1)
                DtEnd = DtBegin.AddMonths(1).AddDays(-1)
            Case "This Year"
                DtBegin = New Date(DayNow.Year, 1, 1)
                DtEnd = New Date(DayNow.Year, 12, 31)
            Case "Last Year"
                DtBegin = New Date(DayNow.Year - 1, 1, 1)
                DtEnd = New Date(DayNow.Year - 1, 12, 31)
            Case Else
                Exit Sub
        End Select

        ' When DateFixed is set, the range is clamped into the boundary dates, so a preset range
        ' never reaches outside them.
        If DateFixed Then
            If DtBegin < DateFromBoundary.Date Then DtBegin = DateFromBoundary.Date
            If DtEnd > DateToBoundary.Date Then DtEnd = DateToBoundary.Date
        End If
        ' Each assignment raises dtpBegin_ValueChanged, so SelectString2 is rebuilt to the new
        ' dates. The end time is set from the begin date plus 1439 minutes, i.e. 23:59, and only
        ' its time of day is read later.
        dtpBegin.Value = DtBegin
        dtpEnd.Value = DtEnd
        dtpBeginTime.Value = DtBegin
        dtpEndTime.Value = DtBegin.AddMinutes(1439)
    End Sub

    ''' <summary>SelectString2 is the record selection formula for the dates and times picked.</summary>
    Private Sub dtpBegin_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpBegin.ValueChanged, _
        dtpBeginTime.ValueChanged, dtpEnd.ValueChanged, dtpEndTime.ValueChanged
        Dim BeginDate As Date = dtpBegin.Value.Date.Add(dtpBeginTime.Value.TimeOfDay)
        Dim EndDate As Date = dtpEnd.Value.Date.Add(dtpEndTime.Value.TimeOfDay)

        ' The end gets second 59 and the begin second 0, matching the refresh filter; an end of
        ' 17:00 becomes DateTime (yyyy, M, d, 17, 0, 59), with the parts written as bare numbers
        ' to fill Crystal's DateTime arguments.
        SelectString2 = "{tblTransactions1.CalcAsTransDate} >= DateTime (" & Format(BeginDate, "yyyy, M, d, H, m") & ", 0) And " & _
            "{tblTransactions1.CalcAsTransDate} <= DateTime (" & Format(EndDate, "yyyy, M, d, H, m") & ", 59)"
    End Sub

#End Region

#Region " Who "

    ''' <summary>
    ''' The name list holds the profiles, the jobsites of a Jobsite report, or the companies,
    ''' locations, departments, shifts or pay types that the Group By choice names.
    ''' </summary>
    Private Sub rbGroup_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbGroup.CheckedChanged, _
        rbProfiles.CheckedChanged, cboxGroupBy.SelectedIndexChanged
        ' One handler serves both radio buttons and the Group By box, so any of them rebuilds the
        ' name list for the current combination.
        If rbGroup.Checked Then
            Select Case cboxGroupBy.Text
                Case "Location"
                    ListNames(bsLocation, "NameLocation")
                Case "Department"
                    ListNames(bsDepartment, "NameDepartment")
                Case "Shift"
                    ListNames(bsShift, "NameShift")
                Case "Pay Type"
                    ListNames(bsPayType, "NamePayType")
                Case Else
                    ListNames(bsCompany, "NameCompany")
            End Select
        ElseIf rbProfiles.Checked And RptType = "Jobsite" Then
            ' Jobsites holds plain strings, so an empty DisplayMember shows each string itself.
            ListNames(Jobsites, "")
        ElseIf rbProfiles.Checked Then
            ListNames(bsProfile, "NameLong")
        End If
        ' With no names selected, SelectTransactions adds no name clause, so a fresh list starts
        ' out covering everyone.
        lstNames.ClearSelected()
        ' A new grouping is shown at once; a new list waits for the names picked and its refresh button.
        If DoneLoading And sender Is cboxGroupBy And rbAllProfiles.Checked Then btnRefresh.PerformClick()
    End Sub

    Private Sub ListNames(ByVal source As Object, ByVal member As String)
        ' The list is unbound first so the new DisplayMember is not applied to the items of the
        ' previous source before the new source is set.
        lstNames.DataSource = Nothing
        lstNames.DisplayMember = member
        lstNames.DataSource = source
    End Sub

    Private Sub rbAllProfiles_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbAllProfiles.CheckedChanged
        ' The name list only matters when specific names are to be picked, so it is disabled while
        ' all profiles are chosen.
        lstNames.Enabled = Not rbAllProfiles.Checked
        If DoneLoading And rbAllProfiles.Checked Then btnRefresh.PerformClick()
    End Sub

    ''' <summary>The jobsites are the station names of the transactions, each once, in order.</summary>
    Private Sub GetJobsites(ByVal tblDetail As DataTable)
        Dim Names As New List(Of String)
        For Each row As DataRow In tblDetail.Rows
            ' Rows without a station name are skipped, and a name already collected is not added
            ' again.
            If Not IsDBNull(row("StationName")) AndAlso Not Names.Contains(row("StationName")) Then
                Names.Add(row("StationName"))
            End If
        Next
        ' The names are sorted after collecting, so the order does not depend on the row order;
        ' the array becomes the name list for a Jobsite report.
        Names.Sort()
        Jobsites = Names.ToArray
    End Sub

#End Region

#Region " Viewer "

    ''' <summary>
    ''' The toolbar buttons pass straight to the viewer and act on whichever report was last bound
    ''' to it.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        CrystalReportViewer1.PrintReport()
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        CrystalReportViewer1.ExportReport()
    End Sub

    Private Sub btnFirstPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFirstPage.Click
        CrystalReportViewer1.ShowFirstPage()
    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        CrystalReportViewer1.ShowPreviousPage()
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        CrystalReportViewer1.ShowNextPage()
    End Sub

    Private Sub btnLastPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLastPage.Click
        CrystalReportViewer1.ShowLastPage()
    End Sub

#End Region

#Region " Report kinds "

    ''' <summary>
    ''' Builds the selection formula from the names or groups picked and the pay period, as the
    ''' transaction reports do, and rebinds the report's NameCompany groups to the Group By field.
    ''' </summary>
    Private Function SelectTransactions(ByVal rptDoc As ReportDocument) As String
        Dim SortString As String
        ' The Group By text picks the transaction column that groups and filters the report; any
        ' other text, including Company, uses NameCompany.
        Select Case cboxGroupBy.Text
            Case "Location"
                SortString = "NameLocation"
            Case "Department"
                SortString = "NameDepartment"
            Case "Shift"
                SortString = "NameShift"
            Case "Pay Type"
                SortString = "NamePayType"
            Case Else
                SortString = "NameCompany"
        End Select
        ' SelectString keeps the left side of each group comparison, e.g.
        ' {tblTransactions1.NameShift} = , and each picked group name is appended to it.
        SelectString = "{tblTransactions1." & SortString & "} = "

        Dim SelectionString As String = ""
        For j As Integer = 0 To lstNames.SelectedItems.Count - 1
            Dim Line As String = lstNames.GetItemText(lstNames.SelectedItems(j))
            If rbProfiles.Checked Then
                ' Each picked name becomes one equality joined by Or, with embedded quotes doubled
                ' to fit a Crystal string literal: a name Bo "Li" becomes
                ' {tblTransactions1.NameLong} = "Bo ""Li""" Or .
                SelectionString = SelectionString + "{tblTransactions1.NameLong} = " + Chr(34) + Line.Trim.Replace(Chr(34), Chr(34) & Chr(34)) + Chr(34) + " Or "
            ElseIf rbGroup.Checked Then
                SelectionString = SelectionString + SelectString + Chr(34) + Line.Trim.Replace(Chr(34), Chr(34) & Chr(34)) + Chr(34) + " Or "
            End If
        Next j
        ' The last four characters, the trailing " Or ", are cut off; with nothing picked the
        ' string stays empty and selects every row.
        If SelectionString <> "" Then SelectionString = SelectionString.Substring(0, SelectionString.Length - 4)

        ' The date formula is only added for the current pay period; other ranges rely on the rows
        ' the refresh already removed. The parentheses keep the Or chain from binding with AND.
        If cboxDateRanges.Text = MLString.ml_string(678, "Current Pay Period") Then
            If SelectionString = "" Then
                SelectionString = SelectString2
            Else
                SelectionString = "(" + SelectionString + ") AND (" + SelectString2 + ")"
            End If
        End If

        ' Groups on NameCompany are moved to the Group By column; when Group By is Company this
        ' sets the same field again, and groups on other fields are left alone.
        Dim myFields As FieldDefinition = rptDoc.Database.Tables("tblTransactions1").Fields(SortString)
        For Each myGroup As Group In rptDoc.DataDefinition.Groups
            If myGroup.ConditionField.Name = "NameCompany" Then
                myGroup.ConditionField = myFields
            End If
        Next
        Return SelectionString
    End Function

    ''' <summary>The date range heading and the rules, clock and page formulas of a transaction report.</summary>
    Private Sub SetTransactionFormulas(ByVal formulas As FormulaFieldDefinitions)
        Dim sTimeStart As String
        Dim sTimeEnd As String
        ' tpSysInfo.AMPM picks a 12-hour clock with AM/PM, e.g. 8:30 PM, or a 24-hour one, e.g.
        ' 20:30, for the heading.
        If tpSysInfo.AMPM Then
            sTimeStart = Format(dtpBeginTime.Value, "h:mm tt")
            sTimeEnd = Format(dtpEndTime.Value, "h:mm tt")
        Else
            sTimeStart = Format(dtpBeginTime.Value, "H:mm")
            sTimeEnd = Format(dtpEndTime.Value, "H:mm")
        End If
        ' The heading is wrapped in quotes because a formula's text is read as a Crystal
        ' expression, here a string literal.
        formulas("ModDateFrom").Text = Chr(34) & Format(dtpBegin.Value, "MMMM d, yyyy") & " " & sTimeStart & "  To  " & Format(dtpEnd.Value, "MMMM d, yyyy") & " " & sTimeEnd & Chr(34)

        ' Rules index 0 shows each transaction's CalcAsTransDate; any other choice shows the raw
        ' TransDate and the raw heading.
        If cboxRules.SelectedIndex = 0 Then
            formulas("FormatTransDate").Text = "{tblTransactions1.CalcAsTransDate}"
            formulas("FormatTransDOW").Text = "{tblTransactions1.CalcAsTransDate}"
            formulas("FormatTransTime").Text = "{tblTransactions1.CalcAsTransDate}"
            formulas("ModTransReportHeader").Text = Chr(34) & "(Transactions with Rules Applied)" & Chr(34)
        Else
            formulas("FormatTransDate").Text = "{tblTransactions1.TransDate}"
            formulas("FormatTransDOW").Text = "{tblTransactions1.TransDate}"
            formulas("FormatTransTime").Text = "{tblTransactions1.TransDate}"
            formulas("ModTransReportHeader").Text = Chr(34) & MLString.ml_string(1218, "(Raw Transactions without Rules Applied)") & Chr(34)
        End If
        ' The Booleans are assigned to the formula text, so the formulas receive True or False.
        formulas("AMPM").Text = tpSysInfo.AMPM
        formulas("PageBreak").Text = chkPageBreak.Checked
    End Sub

    ''' <summary>Each transaction's on-time status and the minutes early or late.</summary>
    Public Sub DisplayOntimeReport()
        Me.Text = "On-Time Report"
        Dim rptDoc As New rptOntime
        Dim SelectionString As String = SelectTransactions(rptDoc)
        SetTransactionFormulas(rptDoc.DataDefinition.FormulaFields)
        rptDoc.RecordSelectionFormula = SelectionString
        rptDoc.SetDataSource(DSReports)
        CrystalReportViewer1.ReportSource = rptDoc
    End Sub

    ''' <summary>Each profile's transactions with the daily and weekly running totals.</summary>
    Public Sub DisplayWeeklyReport()
        Me.Text = "Weekly Report"
        Dim rptDoc As New rptWeekly
        Dim SelectionString As String = SelectTransactions(rptDoc)
        Dim formulas As FormulaFieldDefinitions = rptDoc.DataDefinition.FormulaFields
        SetTransactionFormulas(formulas)
        ' The signature formulas get the opposite of their boxes: a checked box sets the formula
        ' to False.
        formulas("EmployeeSignature").Text = Not chkEmployeeSignature.Checked
        formulas("SupervisorSignature").Text = Not chkSupervisorSignature.Checked
        rptDoc.RecordSelectionFormula = SelectionString
        rptDoc.SetDataSource(DSReports)
        CrystalReportViewer1.ReportSource = rptDoc
    End Sub

    ''' <summary>The profile reports group by the Group By field and take no dates.</summary>
    Private Sub DisplayProfileReport(ByVal rptDoc As ReportDocument)
        ' This Select compares translated captions; Pay Type has no case here, so it and any other
        ' text group by company.
        Dim SortString As String
        Dim S As String
        Select Case cboxGroupBy.Text
            Case MLString.ml_string(319, "Location")
                SortString = "NameLocation"
                S = MLString.ml_string(1222, "By Location")
            Case MLString.ml_string(312, "Department")
                SortString = "NameDepartment"
                S = MLString.ml_string(1221, "By Department")
            Case MLString.ml_string(311, "Shift")
                SortString = "NameShift"
                S = MLString.ml_string(1219, "By Shift")
            Case Else
                SortString = "NameCompany"
                S = MLString.ml_string(1220, "By Company")
        End Select
        ' Profile reports are built on tblProfile, so the group field is taken from that table and
        ' not from the transactions.
        Dim myFields As FieldDefinition = rptDoc.Database.Tables("tblProfile").Fields(SortString)
        For Each myGroup As Group In rptDoc.DataDefinition.Groups
            If myGroup.ConditionField.Name = "NameCompany" Then
                myGroup.ConditionField = myFields
            End If
        Next
        rptDoc.DataDefinition.FormulaFields("ModTransReportHeader").Text = Chr(34) & S & Chr(34)

        ' Profile reports take no dates, so the rules and date controls are hidden.
        cboxRules.Visible = False
        cboxDateRanges.Visible = False
        dtpBegin.Visible = False
        dtpEnd.Visible = False
        dtpBeginTime.Visible = False
        dtpEndTime.Visible = False
        lblFromTitle.Visible = False
        lblToTitle.Visible = False

        rptDoc.SetDataSource(DSReports)
        CrystalReportViewer1.ReportSource = rptDoc
    End Sub

    Public Sub DisplayProfileDetail()
        Me.Text = "Profile Detail Report"
        ' Both profile reports share DisplayProfileReport and differ only in the report document
        ' they pass.
        DisplayProfileReport(New rptProfileDetail)
    End Sub

    Public Sub DisplayProfileID()
        Me.Text = "Profile ID Report"
        DisplayProfileReport(New rptProfileID)
    End Sub

#End Region

End Class
