' Sets up the report form: the constructor records which report is wanted, and the Load handler
' points each table adapter at the current database, fills the lookup tables within the user's
' access scope, loads current transactions, sets the starting date range and then runs a refresh.
' The Deactivate handler and Load toggle a shared flag that marks whether the report window is
' showing. DoneLoading stays False until setup, including that first refresh, has finished. The
' date range comes from the first and last transaction rows unless the system reports an extracted
' pay period, which replaces it and marks the dates as fixed.
Imports System.Data.SqlClient
Partial Public Class FrmReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent runs first so the designer's components exist. The stored report type is
    ''' read in Load, where "Jobsite" decides whether the jobsite list is built.
    ''' </summary>
    Sub New(ByVal ReportType As String)

        InitializeComponent()

        RptType = ReportType

    End Sub
    Private Sub FrmReport_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        ' Cleared whenever the form loses activation; Load sets it True again.
        tpReportShow_F = False
    End Sub

    Private Sub FrmReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim taSystem As New DSReportsTableAdapters.tblSystemTableAdapter
        tpReportShow_F = True
        Dim DtBegin As DateTime
        Dim DtEnd As DateTime
        DoneLoading = False
        DateFixed = False
        Cursor = Cursors.WaitCursor
        Me.WindowState = FormWindowState.Maximized

        ' Rewrites the data source in the saved connection string to the current database path and
        ' saves it, so every adapter below uses the same database.
        My.Settings.ZalvaRexConnectionString = TPChangeDatabaseDataSource(My.Settings.ZalvaRexConnectionString, TPDataPath.Database)
        My.Settings.Save()

        ' Each adapter filled below must get the connection string here before its first Fill.
        taOT.Connection.ConnectionString = My.Settings.ZalvaRexConnectionString
        taPayType.Connection.ConnectionString = My.Settings.ZalvaRexConnectionString
        taHoliday.Connection.ConnectionString = My.Settings.ZalvaRexConnectionString
        taTransactions.Connection.ConnectionString = My.Settings.ZalvaRexConnectionString
        taProfile.Connection.ConnectionString = My.Settings.ZalvaRexConnectionString
        taCompany.Connection.ConnectionString = My.Settings.ZalvaRexConnectionString
        taDepartment.Connection.ConnectionString = My.Settings.ZalvaRexConnectionString
        taShift.Connection.ConnectionString = My.Settings.ZalvaRexConnectionString
        taLocation.Connection.ConnectionString = My.Settings.ZalvaRexConnectionString

        taSystem.Connection.ConnectionString = My.Settings.ZalvaRexConnectionString
        '********************************************************
        'Fill the lookup tables according to the user's access level

        Select Case tpAccessType
            ' Only the table that matches the access type, plus tblProfile, is filtered by
            ' tpListAccess; every other lookup table is filled in full. An access type that
            ' matches no case leaves all five lookup tables unfilled.
            Case "Full"
                taShift.Fill(Me.DSReports.tblShift)
                taLocation.Fill(Me.DSReports.tblLocation)
                taDepartment.Fill(Me.DSReports.tblDepartment)
                taCompany.Fill(Me.DSReports.tblCompany)
                taProfile.Fill(Me.DSReports.tblProfile)

            Case "Company"

                taShift.Fill(Me.DSReports.tblShift)
                taLocation.Fill(Me.DSReports.tblLocation)
                taDepartment.Fill(Me.DSReports.tblDepartment)
                ' ClearBeforeFill is True only for the first pass, which empties the table. It is
                ' then set False so each later access index adds its rows. For example, access to
                ' companies 3 and 7 leaves both companies and their profiles loaded. An empty
                ' tpListAccess skips the loop, and both tables stay unfilled.
                taCompany.ClearBeforeFill = True
                taProfile.ClearBeforeFill = True
                For i As Integer = 0 To tpListAccess.Length - 1

                    taCompany.FillByidxCompany(Me.DSReports.tblCompany, tpListAccess(i).IdxOfAccess)
                    taCompany.ClearBeforeFill = False
                    taProfile.FillByptrCompany(Me.DSReports.tblProfile, tpListAccess(i).IdxOfAccess)
                    taProfile.ClearBeforeFill = False
                Next
            Case "Department"

                taShift.Fill(Me.DSReports.tblShift)
                taLocation.Fill(Me.DSReports.tblLocation)
                taDepartment.ClearBeforeFill = True
                taProfile.ClearBeforeFill = True
                For i As Integer = 0 To tpListAccess.Length - 1

                    taDepartment.FillByidxDepartment(Me.DSReports.tblDepartment, tpListAccess(i).IdxOfAccess)
                    taDepartment.ClearBeforeFill = False
                    taProfile.FillByptrDept(Me.DSReports.tblProfile, tpListAccess(i).IdxOfAccess)
                    taProfile.ClearBeforeFill = False
                Next
                taCompany.Fill(Me.DSReports.tblCompany)

            Case "Location"
                taShift.Fill(Me.DSReports.tblShift)
                taLocation.ClearBeforeFill = True
                taProfile.ClearBeforeFill = True

                For i As Integer = 0 To tpListAccess.Length - 1

                    taLocation.FillByidxLocation(Me.DSReports.tblLocation, tpListAccess(i).IdxOfAccess)
                    taLocation.ClearBeforeFill = False
                    taProfile.FillByptrLocation(Me.DSReports.tblProfile, tpListAccess(i).IdxOfAccess)
                    taProfile.ClearBeforeFill = False
                Next
                taDepartment.Fill(Me.DSReports.tblDepartment)
                taCompany.Fill(Me.DSReports.tblCompany)

            Case "Shift"
                taShift.ClearBeforeFill = True
                taProfile.ClearBeforeFill = True
                For i As Integer = 0 To tpListAccess.Length - 1

                    taShift.FillByidxShift(Me.DSReports.tblShift, tpListAccess(i).IdxOfAccess)
                    taShift.ClearBeforeFill = False
                    taProfile.FillByptrShift(Me.DSReports.tblProfile, tpListAccess(i).IdxOfAccess)
                    taProfile.ClearBeforeFill = False
                Next

                taLocation.Fill(Me.DSReports.tblLocation)
                taDepartment.Fill(Me.DSReports.tblDepartment)
                taCompany.Fill(Me.DSReports.tblCompany)
        End Select
        ' Holidays, overtime and pay types are loaded the same way for every access type.
        taHoliday.Fill(Me.DSReports.tblHolidays)
        taOT.Fill(Me.DSReports.tblOvertime)
        taPayType.Fill(Me.DSReports.tblPayType)


        ' The first and last rows of this fill become the begin and end dates below, so the
        ' query's row order decides the default range.
        taTransactions.FillByCurrent(Me.DSReports.tblTransactions1)
        Dim dt As Date = "January 1, 2000"
        Dim dt2 As Date = Now

        ' Chooses a 12-hour clock with AM/PM or a 24-hour clock for both time pickers.
        If TransMod.tpSysInfo.AMPM = True Then
            dtpBeginTime.CustomFormat = "h:mm tt"
            dtpEndTime.CustomFormat = "h:mm tt"
        Else
            dtpBeginTime.CustomFormat = "H:mm"
            dtpEndTime.CustomFormat = "H:mm"
        End If
        '*********************************************************

        'get the list of jobsites from tblTransactions

        Dim tblDetail As DataTable = DSReports.tblTransactions1

        ' Only jobsite reports build the jobsite list from the loaded transactions.
        If RptType = "Jobsite" Then
            GetJobsites(tblDetail)
        End If


        cboxGroupBy.SelectedIndex = 0
        cboxRules.SelectedIndex = 0
        '*********************************************************
        'Set the Begin and End Date according to newly fetched
        'tblTransactions1 dataset and also the date range that
        'will be used as boundary in the date range query string.
        tblDetail = DSReports.tblTransactions1
        ' With no transactions, both ends fall back to the current time, which gives a zero-length
        ' range.
        If tblDetail.Rows.Count > 0 Then
            DateCurrentBegin = tblDetail.Rows(0)("CalcAsTransDate") 'get the begin date from tblTransactions dataset
            DtBegin = DateCurrentBegin
            DateCurrentEnd = tblDetail.Rows(tblDetail.Rows.Count - 1)("CalcAsTransDate")
            DtEnd = DateCurrentEnd
        Else
            DateCurrentBegin = Now
            DtBegin = Now
            DateCurrentEnd = Now
            DtEnd = Now
        End If


        ' An extracted pay period replaces the range choices with just "This Pay Period" and
        ' "Custom" and takes the dates from the system table. DateFixed records that override.
        PastPayPeriod_F = taSystem.GetExtractedPayPeriod
        If PastPayPeriod_F = True Then
            cboxDateRanges.Items.Clear()
            cboxDateRanges.Items.Add(MLString.ml_string(1209, "This Pay Period"))
            cboxDateRanges.Items.Add("Custom")
            DateCurrentBegin = taSystem.GetStartDatePeriod
            DateCurrentEnd = taSystem.GetEndDatePeriod
            DtBegin = DateCurrentBegin
            DtEnd = DateCurrentEnd
            DateFixed = True
        End If
        dtpBegin.Value = DtBegin
        dtpEnd.Value = DtEnd
        ' The query boundaries start out equal to the dates shown in the pickers.
        DateFromBoundary = DtBegin
        DateToBoundary = DtEnd
        ' Index 0 is "This Pay Period" when the list was replaced above.
        cboxDateRanges.SelectedIndex = 0

        ' Triggers the refresh button's handler, so a report is produced from the initial settings
        ' while DoneLoading is still False.
        Me.InvokeOnClick(btnRefresh, EventArgs.Empty)

        DoneLoading = True
        Cursor = Cursors.Default

    End Sub

End Class
