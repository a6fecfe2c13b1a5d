Imports System.IO
Imports Microsoft.Win32

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

#Region "Login and first run"

    ''' <summary>
    ''' Makes sure a data folder is chosen (the first run creates one from the templates), points
    ''' the main connection at its tpData.mdb and shows the login. False ends the program.
    ''' </summary>
    Function TPGetLogin() As Boolean

        ' No data folder yet, or its database is gone: the user opens, finds or creates one.
        If TPDataPath.Database = "" OrElse Not File.Exists(TPDataPath.Database) Then
            Dim FrmTPOptions As New DataLocationOptions()
            FrmTPOptions.ShowDialog()
            If FrmTPOptions.DialogResult <> Windows.Forms.DialogResult.OK Then
                Return False
            End If
        End If

        My.Settings.Item("ZalvaRexConnectionString") = TPChangeDatabaseDataSource(My.Settings.Item("ZalvaRexConnectionString"), TPDataPath.Database)
        My.Settings.Save()
        TPDataPath.currentPayPeriod = True

        Dim logon As New FrmLogon
        logon.ConnectionString = My.Settings.Item("ZalvaRexConnectionString")
        logon.ShowDialog()

        ' Any result other than Cancel counts as a successful login.
        If logon.DialogResult = Windows.Forms.DialogResult.Cancel Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' The setup wizard, run when a new data folder was just created (Wizard_F). Back (Retry)
    ''' returns to the page before, Cancel ends the program.
    ''' </summary>
    Private Sub Wizard()

        If Not Wizard_F Then Exit Sub
        Wizard_F = False

        Dim pages As New Stack(Of String)
        Dim page As String = "Welcome"
        Dim nextPage As String
        Dim result As DialogResult

        Do While page <> ""
            nextPage = ""
            Select Case page
                Case "Welcome"
                    result = New WizWelcome().ShowDialog()
                    nextPage = "Password"
                Case "Password"
                    result = New WizPassword().ShowDialog()
                    nextPage = "PayPeriod"
                Case "PayPeriod"
                    ' OK is a weekly or bi-weekly cycle, No a semi-monthly or monthly one.
                    result = New WizPayPeriod().ShowDialog()
                    If result = Windows.Forms.DialogResult.No Then
                        nextPage = "Monthly"
                    Else
                        nextPage = "Weekly"
                    End If
                Case "Weekly"
                    result = New WizWeekly().ShowDialog()
                    nextPage = "Rounding"
                Case "Monthly"
                    result = New WizMonthly().ShowDialog()
                    nextPage = "WeekDef"
                Case "WeekDef"
                    result = New WizWeekDef().ShowDialog()
                    nextPage = "Rounding"
                Case "Rounding"
                    result = New WizRounding().ShowDialog()
                    nextPage = "Shift"
                Case "Shift"
                    result = New WizShift().ShowDialog()
                    nextPage = "OT"
                Case "OT"
                    result = New WizOT().ShowDialog()
                    ' Yes opens the full overtime editor on the default overtime policy.
                    If result = Windows.Forms.DialogResult.Yes Then
                        Dim FrmOT As New AddOrEditOvertime(1)
                        FrmOT.ShowDialog()
                    End If
                    nextPage = "Holiday"
                Case "Holiday"
                    result = New WizHoliday().ShowDialog()
                    nextPage = "PayTypes"
                Case "PayTypes"
                    result = New WizPayTypes().ShowDialog()
                    nextPage = "Congrats"
                Case "Congrats"
                    result = New WizCongrats().ShowDialog()
            End Select

            Select Case result
                Case Windows.Forms.DialogResult.Cancel
                    End
                Case Windows.Forms.DialogResult.Retry
                    If pages.Count > 0 Then page = pages.Pop()
                Case Else
                    pages.Push(page)
                    page = nextPage
            End Select
        Loop

    End Sub

    ''' <summary>
    ''' Sets tpAccessType and tpListAccess from the signed-in user's rights: full access, or the
    ''' companies, departments, locations or shifts listed for that user.
    ''' </summary>
    Public Sub TPSetUserAccess()

        Dim rights As DataTable = Nothing
        Dim ptrColumn As String = ""

        tpListAccess = New Access_Rec() {}
        TransMod.tpSysInfo.EditEnabled = True

        If tpLogin.IdxUser = 1 Or Not (tpLogin.ByCompany Or tpLogin.ByDepartment Or tpLogin.ByLocation Or tpLogin.ByShift) Then
            tpAccessType = "Full"
            Exit Sub
        End If

        If tpLogin.ByCompany Then
            tpAccessType = "Company"
            Dim ta As New DSTransactionTableAdapters.tblAccessRightsCompanyTableAdapter
            ta.Connection.ConnectionString = My.Settings.Item("ZalvaRexConnectionString")
            ta.Fill(dsTransaction.tblAccessRightsCompany)
            rights = dsTransaction.tblAccessRightsCompany
            ptrColumn = "ptrCompany"
        ElseIf tpLogin.ByDepartment Then
            tpAccessType = "Department"
            Dim ta As New DSTransactionTableAdapters.tblAccessRightsDepartmentTableAdapter
            ta.Connection.ConnectionString = My.Settings.Item("ZalvaRexConnectionString")
            ta.Fill(dsTransaction.tblAccessRightsDepartment)
            rights = dsTransaction.tblAccessRightsDepartment
            ptrColumn = "ptrDepartment"
        ElseIf tpLogin.ByLocation Then
            tpAccessType = "Location"
            Dim ta As New DSTransactionTableAdapters.tblAccessRightsLocationTableAdapter
            ta.Connection.ConnectionString = My.Settings.Item("ZalvaRexConnectionString")
            ta.Fill(dsTransaction.tblAccessRightsLocation)
            rights = dsTransaction.tblAccessRightsLocation
            ptrColumn = "ptrLocation"
        Else
            tpAccessType = "Shift"
            Dim ta As New DSTransactionTableAdapters.tblAccessRightsShiftTableAdapter
            ta.Connection.ConnectionString = My.Settings.Item("ZalvaRexConnectionString")
            ta.Fill(dsTransaction.tblAccessRightsShift)
            rights = dsTransaction.tblAccessRightsShift
            ptrColumn = "ptrShift"
        End If

        ' Only this user's rows count; the user may edit when any of them allows editing.
        TransMod.tpSysInfo.EditEnabled = False
        For Each row As DataRow In rights.Select("ptrAccessUser = " & CDbl(tpLogin.IdxUser))
            ReDim Preserve tpListAccess(tpListAccess.Length)
            tpListAccess(tpListAccess.Length - 1).IdxOfAccess = row(ptrColumn)
            tpListAccess(tpListAccess.Length - 1).Edit = Not IsDBNull(row("EditEnable")) AndAlso row("EditEnable")
            If tpListAccess(tpListAccess.Length - 1).Edit Then
                TransMod.tpSysInfo.EditEnabled = True
            End If
        Next

    End Sub

#End Region

#Region "Transaction grid"

    ''' <summary>
    ''' Fills dgvTrans with the current transactions: those of the selected profile in the
    ''' "Profile" view, else all the user may see.
    ''' </summary>
    Public Sub DisplayDGVTrans(ByVal currentPayPeriod As Boolean)

        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        ' Times show as the AM/PM setting says ("1:00 PM" or "13:00"), as the Insert dialogs do.
        ColCalcAsTime.DefaultCellStyle.Format = If(tpSysInfo.AMPM, "t", "H:mm")
        ColTransDate.DefaultCellStyle.Format = If(tpSysInfo.AMPM, "g", Globalization.CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern & " H:mm")

        bsTransactions.RemoveFilter()
        If TPViewAllProfile = "Profile" Then
            taTransactions1.FillByPtrProfile(dsTransaction.tblTransactions1, currentProfile)
        Else
            taTransactions1.Fill(dsTransaction.tblTransactions1)
            bsTransactions.Sort = "CalcAsTransDate"
            ' Deleted and not current transactions are not shown; a limited user sees only the
            ' companies, departments, locations or shifts granted.
            Dim filter As String = "Deleted = False AND NotCurrent = False"
            If tpAccessType <> "Full" Then
                Dim granted As New List(Of String)
                For I As Integer = 0 To tpListAccess.Length - 1
                    granted.Add(CStr(tpListAccess(I).IdxOfAccess))
                Next
                If granted.Count = 0 Then granted.Add("-1")
                filter &= " AND ptr" & tpAccessType & " IN (" & String.Join(", ", granted.ToArray()) & ")"
            End If
            bsTransactions.Filter = filter
        End If

        tpVisibleColumns(TPViewAllProfile)

        ' The transaction chosen last stays selected when it is still shown.
        dgvTrans.ClearSelection()
        If lastSelectedTransactionIdx <> -1 Then
            For Each row As DataGridViewRow In dgvTrans.Rows
                If row.Cells("ColIdxTransaction").Value = lastSelectedTransactionIdx Then
                    row.Selected = True
                    dgvTrans.FirstDisplayedScrollingRowIndex = row.Index
                    Exit For
                End If
            Next
        End If

        System.Windows.Forms.Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Re-reads the profiles, so the exception marks set by a recalculation show in the profile
    ''' grid.
    ''' </summary>
    Public Sub UpdateExceptions()
        FillProfileTable()
        dgvProfile.Refresh()
    End Sub

    Private Sub OpenCurrent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOpenCurrent.Click
        TPDataPath.Database = TPDataPath.Root & "tpData.mdb"
        My.Settings("ZalvaRexConnectionString") = TPChangeDatabaseDataSource(My.Settings("ZalvaRexConnectionString"), TPDataPath.Database)
        My.Settings.Save()
        UpdateTableAtapters()

        TPDataPath.currentPayPeriod = True
        Me.Text = ml_string(677, "Current Transactions")
        btnOpenDataSet.Text = ml_string(525, "Open Past Pay Period...")
        DisplayDGVTrans(TPDataPath.currentPayPeriod)
        DisplayDGVProfile()
    End Sub

#End Region

#Region "Column views"

    ''' <summary>
    ''' Reads which transaction columns the "All" view shows from HKCU ...\View Column All; a
    ''' column not stored yet keeps the grid's setting, which is stored.
    ''' </summary>
    Public Function TPGetViewColumnAll() As Boolean
        Return TPGetViewColumns("View Column All", True)
    End Function

    Public Function TPGetViewColumnProfile() As Boolean
        Return TPGetViewColumns("View Column Profile", False)
    End Function

    Private Function TPGetViewColumns(ByVal viewName As String, ByVal allView As Boolean) As Boolean
        Try
            Dim RegKey As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\ZalvaRex Corporation\Time and Attendance IV\" & viewName)
            For I As Integer = 0 To tpColHeadersList.GetUpperBound(0)
                tpColHeadersList(I).CodeHeader = dgvTrans.Columns(I).Name
                tpColHeadersList(I).UserHeader = dgvTrans.Columns(I).HeaderText
                Dim visible As Boolean = CBool(RegKey.GetValue(dgvTrans.Columns(I).Name, dgvTrans.Columns(I).Visible))
                RegKey.SetValue(dgvTrans.Columns(I).Name, visible)
                If allView Then
                    tpColHeadersList(I).AllVisible = visible
                Else
                    tpColHeadersList(I).ProVisible = visible
                End If
            Next
            RegKey.Close()
            Return True
        Catch
            Return False
        End Try
    End Function

    Public Function TPSaveViewColumnAll() As Boolean
        Return TPSetViewColumnAll()
    End Function

    Public Function TPSaveViewProfile() As Boolean
        Return TPSetViewColumnProfile()
    End Function

    ''' <summary>
    ''' Shows the transaction columns chosen for the "All" or the "Profile" view.
    ''' </summary>
    Public Sub tpVisibleColumns(ByVal view As String)
        For I As Integer = 0 To tpColHeadersList.GetUpperBound(0)
            If tpColHeadersList(I).CodeHeader <> "" Then
                If view = "All" Then
                    dgvTrans.Columns(tpColHeadersList(I).CodeHeader).Visible = tpColHeadersList(I).AllVisible
                Else
                    dgvTrans.Columns(tpColHeadersList(I).CodeHeader).Visible = tpColHeadersList(I).ProVisible
                End If
            End If
        Next
    End Sub

#End Region

    ''' <summary>
    ''' The station names offered when a transaction is inserted: this PC's, then the Vetro
    ''' clocks listed in tpNetwork.mdb.
    ''' </summary>
    Public Sub TPLoadStationList()
        Dim names As New List(Of String)
        names.Add(TPDefaultSystemStation)
        Try
            Dim ta4520 As New dstpNetworkTableAdapters.tbl4520TableAdapter
            ta4520.Connection.ConnectionString = TPChangeDatabaseDataSource(My.Settings.Item("tpNetworkConnectionString"), TPDataPath.Root & "tpNetwork.mdb")
            ta4520.Fill(DstpNetwork.tbl4520)
            For Each row As DataRow In DstpNetwork.tbl4520.Rows
                If Not IsDBNull(row("LogicalName")) AndAlso Not names.Contains(row("LogicalName")) Then
                    names.Add(row("LogicalName"))
                End If
            Next
        Catch
        End Try
        TPStationList = names.ToArray()
    End Sub

    ''' <summary>
    ''' Rewrites the cloud folder's employee files: one NNNN.csv per active profile.
    ''' </summary>
    Public Sub tpUpdateCloudWithActiveProfiles()
        For Each fileName As String In Directory.GetFiles(TPCloudPath.Root, "*.csv")
            If IsNumeric(Path.GetFileNameWithoutExtension(fileName)) Then File.Delete(fileName)
        Next
        For Each row As DataRow In taProfile.GetDataByActiveProfile().Rows
            File.WriteAllText(Path.Combine(TPCloudPath.Root, CStr(row("UserID")).PadLeft(4, "0"c) & ".csv"), CreateEmployeeCSVRecord(row))
        Next
    End Sub

End Class
