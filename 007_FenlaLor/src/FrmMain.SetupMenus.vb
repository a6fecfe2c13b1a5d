' Drives the main form's profile and transaction grids and its setup menus. FillProfileTable loads
' tblProfile according to tpAccessType and the active-only toggle, and DisplayDGVProfile shows the
' result with the last chosen profile reselected. Clicks on either grid set the shared
' currentProfile, TPViewAllProfile, multiSelected and lastSelectedTransactionIdx, and
' DisplayDGVTrans then redraws transactions from that state. Setup dialogs run modally; on return,
' flags such as tpRecalcChange_F or a DialogResult of OK decide whether transactions are
' recalculated or the grids refreshed. Changing the data location logs on again and rebuilds the
' column views, type lists, access rights and both grids in a fixed order.
Imports System.Exception
Imports Microsoft.VisualBasic.DateAndTime
Imports FenlaLor.DSTransactionTableAdapters

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

#Region "Main Form Globals"

    'Transaction Fields

#End Region

#Region "Profile Grid"

    ''' <summary>
    ''' Refreshes the profile grid while the form is disabled and shows a wait cursor, so no clicks
    ''' reach the grids during the refill.
    ''' </summary>
    Private Sub DisplayDGVProfile()

        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        Me.Enabled = False

        'Fill Profile Table according to user access
        FillProfileTable()

        ' Selection is cleared only when rows exist, because CurrentRow is Nothing on an empty
        ' grid.
        If dgvProfile.Rows.Count > 0 Then
            'Turn off the current selected rows
            dgvProfile.Rows(0).Selected = False
            dgvProfile.CurrentRow.Selected = False
            'Then, reselect the most current profile
            If lastSelectedProfileIdx >= 0 And lastSelectedProfileIdx < dgvProfile.Rows.Count Then
                dgvProfile.Rows(lastSelectedProfileIdx).Selected = True
                dgvProfile.FirstDisplayedScrollingRowIndex = (lastSelectedProfileIdx)
            End If
        End If

        ' The grid is sorted ascending by profile name on every refresh, after the reselect step.
        dgvProfile.Sort(dgvProfile.Columns("ColProfileName"), System.ComponentModel.ListSortDirection.Ascending)

        System.Windows.Forms.Cursor.Current = Cursors.Default

        Me.Enabled = True

    End Sub

    ''' <summary>
    ''' Loads dsTransaction.tblProfile for the user's access type. Full access loads every profile
    ''' in one query. Company, Department, Location and Shift access run one query per entry in
    ''' tpListAccess. Any other access type loads nothing and leaves the table unchanged.
    ''' </summary>
    Public Function FillProfileTable()

        'The menu item 'mnuViewTrans' is a toggle that shows if 
        '   ann VIEW of transactions has been chosed (time will be virtually set to 0)
        '   or the actual grand totals (not true time)

        If mnuViewTrans.Checked Then
            If tpAccessType = "Full" Then
                taProfile.FillIdxAndNameActiveOnly(dsTransaction.tblProfile)
            ElseIf tpAccessType = "Company" Then
                ' The first fill clears the table. ClearBeforeFill is then turned off so later
                ' fills append. For example, three company entries give one clearing fill followed
                ' by two appending fills. An empty tpListAccess runs no fill, so the old rows
                ' stay.
                For I As Integer = 0 To tpListAccess.Length - 1
                    taProfile.FillByCompanyActiveOnly(dsTransaction.tblProfile, tpListAccess(I).IdxOfAccess)
                    taProfile.ClearBeforeFill = False
                Next
                ' ClearBeforeFill is restored to True so the next fill through taProfile anywhere
                ' starts from an empty table again.
                taProfile.ClearBeforeFill = True
            ElseIf tpAccessType = "Department" Then

                For I As Integer = 0 To tpListAccess.Length - 1
                    taProfile.FillByDepartmentActiveOnly(dsTransaction.tblProfile, tpListAccess(I).IdxOfAccess)
                    taProfile.ClearBeforeFill = False
                Next
                taProfile.ClearBeforeFill = True

            ElseIf tpAccessType = "Location" Then
                For I As Integer = 0 To tpListAccess.Length - 1
                    taProfile.FillByLocationActiveOnly(dsTransaction.tblProfile, tpListAccess(I).IdxOfAccess)
                    taProfile.ClearBeforeFill = False
                Next
                taProfile.ClearBeforeFill = True
            ElseIf tpAccessType = "Shift" Then
                For I As Integer = 0 To tpListAccess.Length - 1
                    taProfile.FillByShiftActiveOnly(dsTransaction.tblProfile, tpListAccess(I).IdxOfAccess)
                    taProfile.ClearBeforeFill = False
                Next
                taProfile.ClearBeforeFill = True
            End If
        Else
            If tpAccessType = "Full" Then
                taProfile.FillIdxAndNameAll(dsTransaction.tblProfile)
            ElseIf tpAccessType = "Company" Then
                For I As Integer = 0 To tpListAccess.Length - 1
                    taProfile.FillByCompany(dsTransaction.tblProfile, tpListAccess(I).IdxOfAccess)
                    taProfile.ClearBeforeFill = False
                Next
                taProfile.ClearBeforeFill = True
            ElseIf tpAccessType = "Department" Then

                For I As Integer = 0 To tpListAccess.Length - 1
                    taProfile.FillByDepartment(dsTransaction.tblProfile, tpListAccess(I).IdxOfAccess)
                    taProfile.ClearBeforeFill = False
                Next
                taProfile.ClearBeforeFill = True

            ElseIf tpAccessType = "Location" Then
                For I As Integer = 0 To tpListAccess.Length - 1
                    taProfile.FillByLocation(dsTransaction.tblProfile, tpListAccess(I).IdxOfAccess)
                    taProfile.ClearBeforeFill = False
                Next
                taProfile.ClearBeforeFill = True
            ElseIf tpAccessType = "Shift" Then
                For I As Integer = 0 To tpListAccess.Length - 1
                    taProfile.FillByShift(dsTransaction.tblProfile, tpListAccess(I).IdxOfAccess)
                    taProfile.ClearBeforeFill = False
                Next
                taProfile.ClearBeforeFill = True
            End If
        End If
    End Function

#End Region

#Region "Main Menu Control"

    ''' <summary>
    ''' Reloads warnings and redraws the current pay period only when the warnings dialog closes
    ''' with OK.
    ''' </summary>
    Private Sub MnuWarnings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWarnings.Click
        Dim dlgSetWarning As New DiaSetWarnings
        dlgSetWarning.ShowDialog()
        If dlgSetWarning.DialogResult = Windows.Forms.DialogResult.OK Then
            TPGetWarnings()
            DisplayDGVTrans(TPDataPath.currentPayPeriod)
        End If
    End Sub
    ''' <summary>
    ''' Copies the licence and edition fields into RaldeRel.norviVexMod.tpSysInfo before opening
    ''' DiaAbout.
    ''' </summary>
    Private Sub MnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        ' The About box shows the station manager's record of the system, so it gets this one's.
        With RaldeRel.norviVexMod.tpSysInfo
            ' The serial number is masked. Nothing or anything starting with "Eval" becomes
            ' exactly "Eval", and any other value is copied as is.
            .SN = If(tpSysInfo.SN Is Nothing OrElse tpSysInfo.SN.StartsWith("Eval"), "Eval", tpSysInfo.SN)
            .FirstName = tpSysInfo.FirstName : .LastName = tpSysInfo.LastName : .Company = tpSysInfo.Company
            .Retail = tpSysInfo.Retail : .Std = tpSysInfo.Std : .Pro = tpSysInfo.Pro : .Ent = tpSysInfo.Ent : .Australian = tpSysInfo.Australian
        End With
        ' The other module's data path receives the same Database value before the dialog opens.
        D2XXUnit_NET.tpCommonMod.tpDataPath.Database = TPDataPath.Database
        Dim dlgAbout As New DiaAbout
        dlgAbout.ShowDialog()
    End Sub
    Private Sub MnuSetupCompanies_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetupCompanies.Click
        Dim SetCompanies As New SetupCompany()
        SetCompanies.ShowDialog()
        ' tpRecalcChange_F is checked after the modal dialog closes. It is cleared before the
        ' recalculation so that this one change triggers only one recalculation.
        If tpRecalcChange_F Then
            tpRecalcChange_F = False
            ' PerformClick raises mnuReCalc's Click handler, so the full recalculation runs just
            ' as if the user had chosen that menu.
            mnuReCalc.PerformClick()
            DisplayDGVTrans(TPDataPath.currentPayPeriod)
        End If
    End Sub
    Private Sub MnuSetupDept_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetupDept.Click
        Dim SetDept As New SetupDepartment()
        SetDept.ShowDialog()
    End Sub
    Private Sub MnuSetupShifts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetupShifts.Click
        Dim SetShift As New SetupShift()
        SetShift.ShowDialog()
    End Sub
    Private Sub MnuSetupPayTypes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetupPayTypes.Click
        'open patypes setup form which updates pay then loops thru ProfileList to recalc effected profiles if there are any changes
        Dim x As Integer

        Dim SetPayType As New SetupPayType()
        SetPayType.ShowDialog()
        If tpRecalcChange_F Then
            tpRecalcChange_F = False
            'progress bar specific
            Do While ProfileList(x) <> -1
                x += 1
            Loop
            PanelProgress.Visible = True
            PanelProgress.BringToFront()
            lblpBar.Visible = True
            pBar.Minimum = 0
            ' For ProfileList = {12, 40, -1}, x becomes 2 and Maximum becomes 3. The second loop
            ' then shows Value 0 and then 1 while recalculating profiles 12 and 40.
            pBar.Maximum = x + 1
            x = 0
            Do While ProfileList(x) <> -1
                pBar.Value = x
                lblpBar.Text = "Recalculating affected transactions..."
                ' Refresh repaints the bar and label before each recalculation, which would
                ' otherwise block painting.
                Me.Refresh()
                tpMod.tpCalcProfile(ProfileList(x))
                x += 1
            Loop
            PanelProgress.Visible = False
            DisplayDGVTrans(TPDataPath.currentPayPeriod)
        End If
    End Sub
    Private Sub MnuSetupLocation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetupLocation.Click
        Dim SetLocation As New SetupLocation()
        SetLocation.ShowDialog()
    End Sub
    Private Sub MnuSetupOvertime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetupOvertime.Click
        Dim SetOvertime As New SetupOvertime()
        SetOvertime.ShowDialog()
    End Sub
    Private Sub MnuSetupHolidays_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetupHolidays.Click
        Dim SetHoliday As New SetupHolidays()
        SetHoliday.ShowDialog()
    End Sub

#End Region

#Region "Profile Datagrid Sub's"

    ''' <summary>
    ''' A right click selects the row and opens the profile context menu. A left click makes the row
    ''' the current profile and switches the transaction grid to that profile. Clicks on the header
    ''' row, with RowIndex -1, are ignored.
    ''' </summary>
    Private Sub DgvProfile_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgvProfile.CellMouseClick

        If e.Button = Windows.Forms.MouseButtons.Right And e.RowIndex >= 0 Then
            ' MousePosition is in screen coordinates, which is what the context menu's Show(x, y)
            ' expects.
            Dim p As Point = MousePosition 'This is to establish the current position of the cursor so we know where to place the ContextMenu
            dgvProfile.Rows(e.RowIndex).Selected = True
            ' Setting CurrentCell to column 0 moves the grid's current row to the clicked one, so
            ' handlers on the context menu act on it.
            dgvProfile.CurrentCell = dgvProfile.Item(0, e.RowIndex)
            cmsDGVProfile.Show(p.X, p.Y)
            'change tab from trans to profile only if a profile has been selected with right key 
            currentProfile = dgvProfile("Colidx", e.RowIndex).Value
            DisplayDGVTrans(TPDataPath.currentPayPeriod)
            lblTotalHours.Visible = True
            lblTotalHours.Text = GetHours(taProfile.GetNameLong(currentProfile))
            multiSelected = False
            lblTotalHours.ForeColor = Color.Black
            ' -1 means no transaction is remembered as selected.
            lastSelectedTransactionIdx = -1
        Else
            If e.RowIndex >= 0 Then
                currentProfile = dgvProfile("Colidx", e.RowIndex).Value
                ' This index is what DisplayDGVProfile reselects after its next refill.
                lastSelectedProfileIdx = e.RowIndex
                TPViewAllProfile = "Profile"
                DisplayDGVTrans(TPDataPath.currentPayPeriod)
                lblTotalHours.Visible = True
                lblTotalHours.Text = GetHours(taProfile.GetNameLong(currentProfile))
                multiSelected = False
                lblTotalHours.ForeColor = Color.Black
                lastSelectedTransactionIdx = -1
                'change tab from trans to profile only if a profile has been selected with left key to
                'show the summation of all trans for one profile
                btnAllTrans.Enabled = True
                btnAllTrans.BackgroundImage = My.Resources.Button
            End If
        End If
    End Sub

#End Region

#Region "Transaction Datagrid Sub's"


    ''' <summary>
    ''' Builds tpColHeadersList from the designer's columns. It holds each column's code name,
    ''' header text and starting visibility for both the All view and the Profile view.
    ''' </summary>
    Public Sub LoadTransColumnHeaders()
        'Create two collections of column headers (name+header). collection tpColHeadersList for all
        'and Pro are global variables they represent the registry. collectionDGVTrans is a local variable
        colUpperBoundVisibleDGVTrans = dgvTrans.ColumnCount - 4  'three large trans columns (grid, readable, status); -1 for profile column; -1 for unseen total hours column; -1 for index

        tpColHeadersList = New tpColHeaders(colUpperBoundVisibleDGVTrans) {}
        For I As Integer = 0 To colUpperBoundVisibleDGVTrans
            tpColHeadersList(I).CodeHeader = dgvTrans.Columns(I).Name
            tpColHeadersList(I).UserHeader = dgvTrans.Columns(I).HeaderText
            ' Both views start with the designer's Visible setting until saved views replace them.
            tpColHeadersList(I).AllVisible = dgvTrans.Columns(I).Visible
            tpColHeadersList(I).ProVisible = dgvTrans.Columns(I).Visible
        Next

        'maintain status header on cancel
        tpColHeadersList(0).UserHeader = "Status"
    End Sub

    ''' <summary>
    ''' Switches the transaction grid from one profile to all transactions and clears the profile
    ''' selection state.
    ''' </summary>
    Private Sub BtnAllTrans_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllTrans.Click

        lastSelectedTransactionIdx = -1
        ' With currentProfile set to Nothing, DgvTrans_CellMouseClick hides the total hours label
        ' instead of filling it.
        currentProfile = Nothing
        lblTotalHours.Visible = False

        'If the account exceptions are different from the current payperiod's should they be?
        UpdateExceptions()

        'When enquire is pressed control is returned with viewAll Set so retrieve all trans
        TPViewAllProfile = "All"
        DisplayDGVTrans(TPDataPath.currentPayPeriod)

        ' This assumes the profile grid has a current row, which exists whenever it holds rows.
        dgvProfile.CurrentRow.Selected = False
        dgvProfile.Refresh()

        btnAllTrans.BackgroundImage = My.Resources.ButtonPressed
        ' The button stays disabled with the pressed image until a profile row is left-clicked.
        btnAllTrans.Enabled = False

    End Sub

    Private Sub AdministrationSetupToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLoginAccountSetup.Click

        ' Retail or Pro editions get the single administrator editor. All other editions get the
        ' multi-user setup form.
        If tpSysInfo.Retail Or tpSysInfo.Pro Then
            Dim EditAdmin As New EditAdministrator() : EditAdmin.ShowDialog()
        Else
            Dim FrmSetup As New SetupUsers() : FrmSetup.ShowDialog()
        End If

    End Sub

    Private Sub ProfileStandardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetupProfileStandard.Click
        'this sub is unique in that that it will reload TimerProfileList()
        'and DisplayDGVProfile() as creating a new Profile here without closing the form
        'updates TimerProfileList to set and updates Badge No. Without reloading
        'you could create 3 new profiles all with the same badge number

        Dim FrmSetup As New SetupProfile_StandardOnly()
        ' The USB scan timer is stopped while the profile dialog is open and while the grid
        ' reloads. It is restarted only after DisplayDGVProfile returns.
        tmrUSBScan.Enabled = False
        FrmSetup.ShowDialog()
        DisplayDGVProfile()
        tmrUSBScan.Enabled = True

    End Sub

    ''' <summary>
    ''' After a new data location is accepted, the user must log on against it, and the form then
    ''' reinitialises as it would at startup.
    ''' </summary>
    Private Sub MnuDataLocation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDataLocation.Click

        Dim FrmTPOptions As New DataLocationOptions()
        FrmTPOptions.ShowDialog()
        If FrmTPOptions.DialogResult = Windows.Forms.DialogResult.OK Then

            Dim frmLogin As New FrmLogon
            ' The stored connection string is passed with its data source replaced by the chosen
            ' database, so the logon checks the new location.
            frmLogin.ConnectionString = TPChangeDatabaseDataSource(My.Settings.Item("ZalvaRexConnectionString"), TPDataPath.Database)
            frmLogin.ShowDialog()
            ' Cancelling the logon ends the whole application with End instead of returning to a
            ' form bound to the old data.
            If frmLogin.DialogResult = Windows.Forms.DialogResult.Cancel Then
                End
            Else

                LoadMainConnectionStrings()
                Wizard()
                ' This bound covers every column. With 20 columns it is 19, giving 20 entries,
                ' unlike LoadTransColumnHeaders, which stops four short of the count.
                colUpperBoundVisibleDGVTrans = dgvTrans.ColumnCount - 1 'one large trans columns (total hre); -1 for profile column; -1 for index zero base fix
                'Create two collections of column headers (name+header). collection tpColHeadersList for all
                'and Pro are global variables they represent the registry. collectionDGVTrans is a local variable
                tpColHeadersList = New tpColHeaders(colUpperBoundVisibleDGVTrans) {}

                ' Both saved column views must load from the CurrentUser registry. Either failure
                ' shows the message and ends the program.
                If TPGetViewColumnAll() = False Then
                    MsgBox(ml_string(1146, "Error creating or retrieving column views from 'CurrentUser' Registry.  Check the registry permissions for this login."), MsgBoxStyle.Critical)
                    End
                End If
                If TPGetViewColumnProfile() = False Then
                    MsgBox(ml_string(1146, "Error creating or retrieving column views from 'CurrentUser' Registry.  Check the registry permissions for this login."), MsgBoxStyle.Critical)
                    End
                End If

                'Retrieve Transaction Setup Codes
                TPLoadTransTypes()
                ' Transaction types and stations are reloaded before the grids are drawn, so they
                ' come from the new database.
                TPLoadStationList()            'Retrieve Station Setup Codes

                'next line is a filler to get the user to the main form quickly.
                System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

                ' These two styles are rebuilt here: light blue for disabled-row selection and
                ' white for the default selection.
                disableRowSelectedStyle = New DataGridViewCellStyle
                disableRowSelectedStyle.BackColor = Color.LightBlue
                defaultRowSelectedStyle = New DataGridViewCellStyle
                defaultRowSelectedStyle.BackColor = Color.White

                ' Access rights are applied before the grids are filled, because FillProfileTable
                ' reads tpAccessType and tpListAccess.
                TPSetUserAccess()
                Me.Text = ml_string(677, "Current Transactions")
                TPViewAllProfile = "All" 'Retrieve Transaction table for all users
                DisplayDGVTrans(TPDataPath.currentPayPeriod)

                System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
                DisplayDGVProfile()


                ' Clears the automatic selection of the first profile so that no profile looks
                ' chosen while the view is "All".
                If dgvProfile.Rows.Count > 0 Then dgvProfile.Rows(0).Selected = False
                CRC8Setup()

            End If
        End If

    End Sub

    ''' <summary>
    ''' Handles clicks on transaction rows and on the header. On data rows, the context menu items
    ''' are enabled according to EditEnabled and multiSelected, and the clicked transaction index is
    ''' recorded. A right click on the header opens the column chooser.
    ''' </summary>
    Private Sub DgvTrans_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgvTrans.CellMouseClick
        If e.RowIndex >= 0 Then

            If tpSysInfo.EditEnabled Then

                'regular left click on any cell in dgvTrans
                'Selection in Grid is based on the row of a multiple cell selection
                '- If the startRow and endRow are same, then the trans may be modified on double click
                '- If the startRow or endRow are different, then the insert context menu may be enabled

                'This sub performs two maintinence functions for the orchestration of actions and menu options
                'in the sub: SetMenuOptionAndTypes()

                If e.Button <> Windows.Forms.MouseButtons.Right And e.RowIndex >= 0 Then

                    ' multiSelected is updated only on a non-right click. A later right click uses
                    ' the value from the last left click.
                    If (dgvTrans.SelectedRows.Count > 1) Then multiSelected = True Else multiSelected = False
                    ' When a profile is current, the total hours label is shown. It turns
                    ' CadetBlue while several rows are selected and black for a single row.
                    If currentProfile <> Nothing Then
                        lblTotalHours.Visible = True
                        lblTotalHours.Text = GetHours(taProfile.GetNameLong(currentProfile))
                        If multiSelected = True Then
                            lblTotalHours.ForeColor = Color.CadetBlue
                        Else
                            lblTotalHours.ForeColor = Color.Black
                        End If
                    Else
                        lblTotalHours.Visible = False
                    End If
                End If

                If e.Button = Windows.Forms.MouseButtons.Right And e.RowIndex >= 0 Then

                    Me.Refresh()
                    Dim loc As Point = dgvTrans.PointToClient(Cursor.Position)
                    If multiSelected = False Then
                        Try
                            ' The old current row is deselected first so that only the clicked row
                            ' ends up selected.
                            dgvTrans.Rows(dgvTrans.CurrentRow.Index).Selected = False
                            'CurrentCell must be set to a visible cell
                            'This For statement will set the current cell to the first visible cell on row
                            For I As Integer = 0 To 10
                                If dgvTrans.Rows(e.RowIndex).Cells(I).Visible Then
                                    dgvTrans.CurrentCell = dgvTrans.Rows(e.RowIndex).Cells(I)
                                    Exit For
                                End If
                            Next
                        Catch
                            ' If anything in the block throws, control jumps to the end of the
                            ' handler. That skips the menu, the index update and the approval
                            ' toggle below.
                            GoTo GoHeader
                        End Try
                        dgvTrans.CurrentCell.Selected = True
                        ' A single row on an editable system enables every item on the context
                        ' menu.
                        cmnuModifyTransaction.Enabled = True
                        cmnuDeleteTransaction.Enabled = True
                        cmnuInsertInTransaction.Enabled = True
                        cmnuInsertOutTransaction.Enabled = True
                        cmnuInsertPayAmountTransaction.Enabled = True
                        cmnuInsertTimeAmountTransaction.Enabled = True
                        cmnuToggleSnap.Enabled = True
                        cmnuToggleIgnore.Enabled = True
                        cmnuModifyTime.Enabled = True

                        lastSelectedTransactionIdx = dgvTrans("ColIdxTransaction", dgvTrans.CurrentRow.Index).Value
                    Else
                        ' With several rows selected, only Delete and Modify Time stay enabled,
                        ' and no single transaction index is remembered.
                        cmnuModifyTransaction.Enabled = False
                        cmnuDeleteTransaction.Enabled = True
                        cmnuInsertInTransaction.Enabled = False
                        cmnuInsertOutTransaction.Enabled = False
                        cmnuInsertPayAmountTransaction.Enabled = False
                        cmnuInsertTimeAmountTransaction.Enabled = False
                        cmnuToggleSnap.Enabled = False
                        cmnuToggleIgnore.Enabled = False
                        cmnuModifyTime.Enabled = True

                        lastSelectedTransactionIdx = -1
                    End If

                    ' The menu opens 200 to the right of and 50 above the cursor position,
                    ' measured in the grid's client coordinates.
                    cmsDGVTrans.Show(loc.X + 200, loc.Y - 50)
                Else
                    If e.RowIndex >= 0 Then lastSelectedTransactionIdx = dgvTrans("ColIdxTransaction", dgvTrans.CurrentRow.Index).Value
                End If

            Else
                If e.Button = Windows.Forms.MouseButtons.Right And e.RowIndex >= 0 Then
                    Me.Refresh()
                    Dim loc As Point = dgvTrans.PointToClient(Cursor.Position)
                    ' In read-only mode every context menu item is disabled, whether one row or
                    ' several rows are selected. The menu is still shown.
                    If multiSelected = False Then
                        dgvTrans.Rows(dgvTrans.CurrentRow.Index).Selected = False
                        dgvTrans.CurrentCell = dgvTrans.Item(0, e.RowIndex)
                        dgvTrans.CurrentCell.Selected = True
                        cmnuModifyTransaction.Enabled = False
                        cmnuDeleteTransaction.Enabled = False
                        cmnuInsertInTransaction.Enabled = False
                        cmnuInsertOutTransaction.Enabled = False
                        cmnuInsertPayAmountTransaction.Enabled = False
                        cmnuInsertTimeAmountTransaction.Enabled = False
                        cmnuToggleSnap.Enabled = False
                        cmnuToggleIgnore.Enabled = False
                        cmnuModifyTime.Enabled = False

                        lastSelectedTransactionIdx = dgvTrans("ColIdxTransaction", dgvTrans.CurrentRow.Index).Value
                    Else
                        cmnuModifyTransaction.Enabled = False
                        cmnuDeleteTransaction.Enabled = False
                        cmnuInsertInTransaction.Enabled = False
                        cmnuInsertOutTransaction.Enabled = False
                        cmnuInsertPayAmountTransaction.Enabled = False
                        cmnuInsertTimeAmountTransaction.Enabled = False
                        cmnuToggleSnap.Enabled = False
                        cmnuToggleIgnore.Enabled = False
                        cmnuModifyTime.Enabled = False

                        lastSelectedTransactionIdx = -1
                    End If
                    cmsDGVTrans.Show(loc.X + 200, loc.Y - 50)
                Else
                    If e.RowIndex >= 0 Then lastSelectedTransactionIdx = dgvTrans("ColIdxTransaction", dgvTrans.CurrentRow.Index).Value
                End If
            End If

            ' Clicking the approval cell flips its value and saves the change straight to the
            ' database under the logged-in user's index. This happens with any mouse button and
            ' whether or not editing is enabled, but only for a single selected row.
            If dgvTrans.Columns(e.ColumnIndex).Name = "ColApproved" And multiSelected = False Then
                lastSelectedTransactionIdx = dgvTrans("ColIdxTransaction", dgvTrans.CurrentRow.Index).Value
                If dgvTrans("ColApproved", dgvTrans.CurrentRow.Index).Value Then
                    dgvTrans("ColApproved", dgvTrans.CurrentRow.Index).Value = False
                    taTransactions1.ClearApproved(tpLogin.IdxUser, lastSelectedTransactionIdx)
                Else
                    dgvTrans("ColApproved", dgvTrans.CurrentRow.Index).Value = True
                    taTransactions1.SetApproved(tpLogin.IdxUser, lastSelectedTransactionIdx)
                End If
            End If

        Else

            ' A right click on the header opens the column chooser for the current view. On OK,
            ' the choice is saved to the All view or the Profile view and then applied to the
            ' grid.
            If e.Button = System.Windows.Forms.MouseButtons.Right Then
                Dim frmColSelect As New FrmColumnSelect(TPViewAllProfile)
                frmColSelect.ShowDialog()
                If frmColSelect.DialogResult = DialogResult.OK Then
                    If TPViewAllProfile = "All" Then
                        TPSaveViewColumnAll()
                    Else
                        TPSaveViewProfile()
                    End If
                    'Set the grid view to it viewable columns
                    tpVisibleColumns(TPViewAllProfile)
                End If
            End If

            ' Clears the selection the grid puts on the first row after a header click.
            If dgvTrans.RowCount > 0 Then dgvTrans.Rows(0).Selected = False

        End If

GoHeader:


    End Sub


    ''' <summary>
    ''' Shared by double-click, the context menu and the main menu. It opens the editor that matches
    ''' the transaction's status, then redraws both grids so the edit shows.
    ''' </summary>
    Private Sub ModifyEventFromTransactions(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                        Handles dgvTrans.DoubleClick, cmnuModifyTransaction.Click, mnuModifyTrans.Click

        If dgvTrans.SelectedRows.Count <= 0 Then
            MsgBox(ml_string(1166, "No transactions were selected to modify."), MsgBoxStyle.Information) : Exit Sub
        End If


        If tpSysInfo.EditEnabled = True Then
            ' The scroll position is saved before the grids are rebuilt.
            FirstScrollPosition = dgvTrans.FirstDisplayedScrollingRowIndex()
            lastSelectedTransactionIdx = dgvTrans("ColIdxTransaction", dgvTrans.CurrentRow.Index).Value
            multiSelected = False
            lblTotalHours.Visible = False

            ' The status is read from the database, not from the grid. Statuses 4 and 5 open the
            ' pay amount editor, 2 and 3 open the inserted time amount editor, and any other
            ' status opens the punch editor.
            Select Case taTransactions1.GetStatus(dgvTrans("ColIdxTransaction", dgvTrans.CurrentRow.Index).Value)
                Case 4, 5
                    'We are undoing amount payment
                    Dim dlgModifyPayAmount As New InsertOrModifyPayAmount(dgvTrans("ColIdxTransaction", dgvTrans.CurrentRow.Index).Value, 1, _
                                                                            dgvTrans.SelectedRows(0).Cells.Item("ColCalcAsTransDate").Value)
                    ' The editor returns a transaction index, or -1 when nothing is returned. On
                    ' -1, lastSelectedTransactionIdx keeps the clicked row's index.
                    Dim PayAmountRtnTrans As Double = dlgModifyPayAmount.StartInsertOrModifyPayAmount()
                    If PayAmountRtnTrans <> -1 Then lastSelectedTransactionIdx = PayAmountRtnTrans

                Case 3, 2
                    Dim dlgModInsAmount As New ModifyInsertedTimeAmount(dgvTrans("ColIdxTransaction", dgvTrans.CurrentRow.Index).Value)
                    ' As above, -1 means the selection index is left unchanged.
                    Dim InsertTimeAmountRtnTrans As Double = dlgModInsAmount.startModifyInsertedTimeAmountForm()

                    If InsertTimeAmountRtnTrans <> -1 Then
                        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor : Me.Enabled = False
                        lastSelectedTransactionIdx = InsertTimeAmountRtnTrans
                        Me.Enabled = True
                    End If

                Case Else
                    Dim dlgTrans As New ModifyPunchTransaction(dgvTrans("ColIdxTransaction", dgvTrans.CurrentRow.Index).Value) : dlgTrans.ShowDialog()
                    ' The punch dialog returns its result through the shared returnTransactionIdx
                    ' instead of a return value.
                    If returnTransactionIdx <> -1 Then
                        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor : Me.Enabled = False
                        lastSelectedTransactionIdx = returnTransactionIdx
                        Me.Enabled = True
                    End If

            End Select

            ' Both grids are rebuilt after any branch, including when an editor returns -1.
            DisplayDGVTrans(TPDataPath.currentPayPeriod)
            DisplayDGVProfile()
        Else
            'View Only - Inform the user in the event editing mode has been disabled
            '   temporarily halt the possibility of uninitialized errors
            Dim frmDiaReadonly As New DiaReadonly() : frmDiaReadonly.Show()
            dgvTrans.Rows(dgvTrans.CurrentRow.Index).Selected = False
        End If
    End Sub


#End Region

End Class
