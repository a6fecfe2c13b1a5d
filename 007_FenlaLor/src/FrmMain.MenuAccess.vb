' Adjusts the main form's menus, status labels and warning banners to the logged-in user, the
' edition flags and which helper programs exist on disk. It also runs start-up maintenance. That
' work trims company names, backfills an automatic lunch value, creates export folders, upgrades
' the network database schema, enables USB scanning, inserts salary transactions and removes a
' leftover installer. Most routines read shared state from tpLogin, tpSysInfo, TPDataPath and
' tpAppPath rather than from parameters. Both tpEnableUSBScan and tpSetupVetro expect
' tpNetwork.mdb in the data folder, and only tpSetupVetro copies it there when it is missing.
' UpdatetpNetworkDatabase sets the connection string that later table adapters rely on.
Imports FenlaLor.TPUtilityMod
Imports FenlaLor.TransMod
Imports FenlaLor.tpMod
Imports FenlaLor.TPRegistryMod
Imports system
Imports system.IO
Imports System.Data.SqlClient
Imports FenlaLor.TPConvert
Imports system.ServiceProcess
Imports System.Drawing.Printing
Imports System.Resources
Imports CrystalDecisions.CrystalReports.Engine
Imports FenlaLor.EXREPORT
Imports FenlaLor.DSZalvaRex
Imports FenlaLor.DSTransaction
Imports FenlaLor.PayExportDF
Imports FenlaLor.DSExportDefinition
Imports System.Data.OleDb
Imports Microsoft.VisualBasic.ErrObject
Imports System.Net
Imports FenlaLor.WinSCP
Imports Microsoft.VisualBasic
Imports FenlaLor.DSShift
Imports FenlaLor.ValuesByProfile

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each block only hides or disables items and never shows them again, except the
    ''' helper-program checks further down. Later blocks therefore win over earlier ones, and a
    ''' Retail or Pro flag hides items whatever earlier blocks decided.
    ''' </summary>
    Public Function TPSetMenuAccess() As Boolean
        'sets top level menus and other mmenu features visible or invisible depending upon the user's security level

        If (tpLogin.IdxUser = 1) Then
            'user is the the administrator
            mnuAdministrative.Visible = True
        Else
            ' Index 1 is the only user index that gets the administrative menu, and every other
            ' index hides it.
            mnuAdministrative.Visible = False
        End If

        ' In read-only mode the main menu and the grid context menus are covered separately.
        ' Disabling only one set would leave the same edit reachable from the other.
        If Not TransMod.tpSysInfo.EditEnabled Then
            'disable all menu and context menu items that modify the database
            mnuSetupLocation.Enabled = False
            mnuSetupCompanies.Enabled = False
            mnuSetupShifts.Enabled = False
            mnuSetupDept.Enabled = False
            mnuSetupOvertime.Enabled = False
            mnuSetupHolidays.Enabled = False
            mnuSetupPayTypes.Enabled = False
            mnuSetupProfile.Enabled = False
            mnuSetupProfileStandard.Enabled = False
            mnuModifyTrans.Enabled = False
            mnuDelete.Enabled = False
            mnuInsertInTransaction.Enabled = False
            mnuInsertOutTransaction.Enabled = False
            mnuInsertTimeAmount.Enabled = False
            mnuInsertAllHolidays.Enabled = False
            mnuInsertPayAmount.Enabled = False
            mnuAdjustDateTime.Enabled = False
            mnuToggleSnap.Enabled = False
            mnuToggleIgnore.Enabled = False
            mnuSuppressSalaryInsert.Enabled = False
            mnuExtract.Enabled = False
            mnuReCalc.Enabled = False
            ' The export, user-defined and phone-import items are hidden rather than disabled, so
            ' read-only users do not see them at all.
            mnuPayrollExport.Visible = False
            mnuUserDefined.Visible = False
            mnuImportPhoneTrans.Visible = False

            'disable all menu items that modify the database
            cmnuModifyTransaction.Enabled = False
            cmnuDeleteTransaction.Enabled = False
            cmnuInsertInTransaction.Enabled = False
            cmnuInsertOutTransaction.Enabled = False
            cmnuInsertPayAmountTransaction.Enabled = False
            cmnuInsertTimeAmountTransaction.Enabled = False
            cmnuToggleSnap.Enabled = False
            cmnuToggleIgnore.Enabled = False

            cmnuModifyTime.Enabled = False
            cmnuModifyProfile.Enabled = False
            cmnuDeleteProfile.Enabled = False

        End If

        'check to see if the Clock Manager software is installed 
        Dim DirName As String

        ' DirName is the parent of the application root, so the installed helper is looked for in
        ' a sibling folder. The bundled installer is looked for under the root itself.
        DirName = Path.GetDirectoryName(tpAppPath.Root)
        mnuClockManager2.Visible = False 'initially hide the menu
        ' Either the installed program or its setup file is enough to show the item, and both
        ' checks can only turn it on.
        If File.Exists(DirName & "\Clock Manager\ZalvaRex Clock Manager.exe") Then mnuClockManager2.Visible = True
        If File.Exists(tpAppPath.Root & "\ZalvaRex Clock Manager Install\ZalvaRex Clock Manager Setup.exe") Then mnuClockManager2.Visible = True

        'check to see if the Tap Data Manager is installed
        If File.Exists(DirName & "\ZalvaRex Tap\Tap Manager.exe") Then mnuTapDataMgr.Visible = True

        ' The hardware check comes after the tap-manager check on purpose, so users without
        ' hardware access lose that item even when the program is installed.
        If Not tpLogin.AccessHardware Then
            mnuVetroComm.Visible = False
            mnuTransferChangesToVetro.Visible = False
            mnuVetroWizard.Visible = False
            LineVetro.Visible = False
            mnuTapDataMgr.Visible = False
        End If

        'Changes for Retail Version
        If tpSysInfo.Retail Then
            mnuClockManager2.Visible = False
            LineClockManager.Visible = False
            mnuCloudLocation.Visible = False
            mnuConnectToCloud.Visible = False
            LineCloud.Visible = False
            mnuPayrateMultiplier.Visible = False
            mnuSumMultiPayRate.Visible = False
            mnuTransMultiPayRate.Visible = False
            mnuTransApproval.Visible = False
            LineNote.Visible = False
            mnuAddNote.Visible = False
            cmnuAddNote.Visible = False
            cmsLineNote.Visible = False
            mnuInsertPayAmount.Visible = False
            LineToggle.Visible = False
            mnuToggleSnap.Visible = False
            mnuToggleIgnore.Visible = False
            LineApprove.Visible = False
            mnuApproveTransaction.Visible = False
            mnuUnApproveTransaction.Visible = False
            LineProReports.Visible = False
            mnuJobsite.Visible = False
            mnuOntime.Visible = False
            mnuOutTime.Visible = False
            mnuWeekly.Visible = False
            mnuSuppressSalaryInsert.Visible = False
            LineSalarySuppress.Visible = False
            LineApproveTrans.Visible = False
            cmnuApproveTransaction.Visible = False
            cmnuUnapproveTransaction.Visible = False
        End If

        ' Pro hides a subset of the Retail list, namely the cloud, multi-pay-rate and approval
        ' items. Notes, toggles and the extra reports stay available.
        If tpSysInfo.Pro Then
            mnuCloudLocation.Visible = False
            mnuConnectToCloud.Visible = False
            LineCloud.Visible = False
            mnuPayrateMultiplier.Visible = False
            mnuSumMultiPayRate.Visible = False
            mnuTransMultiPayRate.Visible = False
            mnuTransApproval.Visible = False
            LineApprove.Visible = False
            mnuApproveTransaction.Visible = False
            mnuUnApproveTransaction.Visible = False
            LineApproveTrans.Visible = False
            cmnuApproveTransaction.Visible = False
            cmnuUnapproveTransaction.Visible = False
        End If
    End Function

    ''' <summary>
    ''' The read-only label is reset to hidden first and then shown only when editing is disabled,
    ''' so repeated calls after a mode change stay correct.
    ''' </summary>
    Public Function SetLoginStatus() As Boolean
        lblLogin.Visible = True
        lblLogin.Text = ml_string(1148, "Logged in: ") + tpLogin.UserName
        lblReadOnly.Visible = False
        If Not TransMod.tpSysInfo.EditEnabled Then
            lblReadOnly.Visible = True
        End If

    End Function
    ''' <summary>
    ''' Always returns True. The outcome is visible only through the picture and label, which are
    ''' hidden first and shown again only when the age test passes.
    ''' </summary>
    Public Function SetExtractWarning() As Boolean
        Dim TempDate As Date
        Dim ReturnVal As Boolean = True
        ToolTipExtract.SetToolTip(lblExtractWarning, ml_string(1149, "You have transactions more than 35 days old that need to be extracted.") + vbNewLine + ml_string(1150, "To learn more about extracting, see 'Closing Out a Pay Period' in the ZalvaRex software’s Help System."))
        picExtractTrans.Visible = False
        lblExtractWarning.Visible = False

        ' The check runs only for the current pay period and needs at least one grid row. It reads
        ' the date of the first row in the grid's current order.
        If TPDataPath.currentPayPeriod AndAlso dgvTrans.Rows.Count > 0 Then
            TempDate = dgvTrans.Rows(0).DataBoundItem("TransDate")
            ' DateDiff counts whole days from that date to now. A row dated 40 days ago gives 40 >
            ' 35 and shows the warning, while one dated exactly 35 days ago does not.
            If DateDiff(DateInterval.Day, TempDate, Now(), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) > 35 Then
                picExtractTrans.Visible = True
                lblExtractWarning.Visible = True
            End If
        End If

        Return ReturnVal
    End Function

    ''' <summary>
    ''' Changed names are written back in one batch update, and only when at least one name actually
    ''' changed.
    ''' </summary>
    Public Sub CheckforBadData()
        'trim off spaces at end of Company Names

        Dim taCompany As New DSTransactionTableAdapters.tblCompanyTableAdapter
        Dim taSys As New DSTransactionTableAdapters.tblSysTableAdapter
        Dim dtCompany As DataTable
        Dim cnt As Integer
        Dim sCompany As String
        Dim sTrimCompany As String
        Dim updated As Boolean = False
        Dim LunchValue As Integer

        dtCompany = taCompany.GetData

        If dtCompany.Rows.Count > 0 Then
            For cnt = 0 To dtCompany.Rows.Count - 1
                ' Only trailing and leading whitespace is removed. For example "Main Office "
                ' (length 12) becomes "Main Office" (length 11), and the length mismatch marks the
                ' table for saving.
                sCompany = dtCompany.Rows(cnt).Item("NameCompany")
                sTrimCompany = sCompany.Trim
                If sTrimCompany.Length <> sCompany.Length Then
                    dtCompany.Rows(cnt).Item("NameCompany") = sTrimCompany
                    updated = True
                End If
            Next
            If updated Then
                taCompany.Update(dtCompany)
            End If

            ' The lunch check sits inside the company-count test, so with no company rows the
            ' automatic lunch value is left untouched. A zero or negative value is replaced with
            ' 300.
            LunchValue = taSys.GetAutoLunchValue
            If LunchValue <= 0 Then
                taSys.SetAutoLunchValue(300)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each folder is created in its own Try, so a failure on the first still lets the second be
    ''' attempted. Errors are swallowed and the caller is not told.
    ''' </summary>
    Public Sub CreateExportDefDirectory()
        Try
            If Not System.IO.Directory.Exists(TPDataPath.Root & "\ExportDef") Then
                System.IO.Directory.CreateDirectory(TPDataPath.Root & "\ExportDef")
            End If
        Catch : End Try

        Try
            If Not System.IO.Directory.Exists(TPDataPath.Root & "\Export") Then
                System.IO.Directory.CreateDirectory(TPDataPath.Root & "\Export")
            End If
        Catch ex As Exception
        End Try
    End Sub


    'this subroutine upate tpNetwork database when updating to new version
    Public Sub UpdatetpNetworkDatabase()
        ' The upgrade applies numbered schema steps in order. Each step is guarded by a comparison
        ' against the stored version string and records its version when finished.
        Dim dbcommand As OleDbCommand
        Dim strsql As String
        Dim cn As OleDbConnection
        Dim dstpNetwork As New dstpNetworkTableAdapters.tblSysTableAdapter
        Dim strDatabase As String

        ' The database path is always derived from the data root, and the saved connection string
        ' is re-pointed at it before anything opens it.
        strDatabase = Path.Combine(TPDataPath.Root, "tpNetwork.mdb")

        My.Settings("tpNetworkConnectionString") = TPChangeDatabaseDataSource(My.Settings("tpNetworkConnectionString"), strDatabase)

        'check to see if the tpNetwork exists in Station's Data directory
        If Not File.Exists(strDatabase) Then
            'if the tpNetwork.mdb does not exist, then copy the new updated tpNetwork.mdb into the station's data folder
            File.Copy(tpAppPath.Root & "\Database\tpNetwork.mdb", strDatabase)
        End If

        dstpNetwork.Connection.ConnectionString = My.Settings("tpNetworkConnectionString")
        ' Saving settings persists the re-pointed connection string, so table adapters created
        ' later in this and other routines open the same file.
        My.Settings.Save()

        strsql = dstpNetwork.GetDBVersion
        ' The versions are compared as strings, not numbers. Stored "4.3" is less than "4.4", so
        ' the tblPhone step runs, and "4.4" is less than "4.41" because a shorter prefix sorts
        ' first.
        If dstpNetwork.GetDBVersion < "4.1" Then
            ' If the DDL throws, for instance because the table already exists, the catch still
            ' records the version. A step is attempted at most once per database and is not
            ' retried on the next start.
            Try
                'add tbl4520 table to the tpNetwork.mdb 
                cn = New System.Data.OleDb.OleDbConnection(My.Settings.tpNetworkConnectionString)
                cn.Open()
                strsql = "CREATE TABLE tbl4520 ([PKey] COUNTER PRIMARY KEY UNIQUE, [LogicalName] TEXT(30), [SerialNumber] TEXT(12), " &
                    "[CompanyName] TEXT(30), [MfgDateTime] TEXT(30), [FirmwareVersion] TEXT(6),  [LastImportDateTime] TEXT(30), " &
                    "[IPAddress] Text(15), [SubnetMask] Text(15), [MACaddress] Text(50), [Password] Text(6))"

                dbcommand = New OleDbCommand(strsql, cn)
                dbcommand.ExecuteNonQuery()
                cn.Close()
                cn.Dispose() 'The connection to tpNetwork.mdb is closed because the plugin will create a new connection
                dstpNetwork.SetDBVersion("4.1")

            Catch ex As Exception
                dstpNetwork.SetDBVersion("4.1")
            End Try
        End If

        ' This step adds three columns to tbl4520 created by the 4.1 step. Under the guarded flow
        ' it runs only after that step has recorded "4.1".
        If dstpNetwork.GetDBVersion < "4.2" Then
            Try
                'add @4520 additional fields to the tpNetwork.mdb 
                cn = New System.Data.OleDb.OleDbConnection(My.Settings.tpNetworkConnectionString)
                cn.Open()
                strsql = "ALTER TABLE tbl4520 ADD COLUMN [Ethernet_Enabled] YESNO, [Gateway] Text(15), [DHCP_Enabled] YESNO"
                dbcommand = New OleDbCommand(strsql, cn)
                dbcommand.ExecuteNonQuery()
                cn.Close()
                cn.Dispose() 'The connection to tpNetwork.mdb is closed because the plugin will create a new connection
                dstpNetwork.SetDBVersion("4.2")

            Catch ex As Exception
                dstpNetwork.SetDBVersion("4.2")
            End Try
        End If

        ' This step adds the sync flag and interval columns and moves the stored version to "4.3".
        If dstpNetwork.GetDBVersion < "4.3" Then
            Try
                'add @4520 additional fields to the tpNetwork.mdb 
                cn = New System.Data.OleDb.OleDbConnection(My.Settings.tpNetworkConnectionString)
                cn.Open()
                strsql = "ALTER TABLE tbl4520 ADD COLUMN [Sync_Enabled] YESNO, " &
                                                      "[Sync_Interval] INTEGER"
                dbcommand = New OleDbCommand(strsql, cn)
                dbcommand.ExecuteNonQuery()
                cn.Close()
                cn.Dispose() 'The connection to tpNetwork.mdb is closed because the plugin will create a new connection
                dstpNetwork.SetDBVersion("4.3")

            Catch ex As Exception
                dstpNetwork.SetDBVersion("4.3")
            End Try
        End If

        ' This step creates the phone table and moves the stored version to "4.4".
        If dstpNetwork.GetDBVersion < "4.4" Then
            Try
                'add tblPhone table to the tpNetwork.mdb 
                cn = New System.Data.OleDb.OleDbConnection(My.Settings.tpNetworkConnectionString)
                cn.Open()
                strsql = "CREATE TABLE tblPhone ([PKey] COUNTER PRIMARY KEY UNIQUE, [LogicalName] TEXT(30), [PhoneNumber] TEXT(15))"

                dbcommand = New OleDbCommand(strsql, cn)
                dbcommand.ExecuteNonQuery()
                cn.Close()
                cn.Dispose() 'The connection to tpNetwork.mdb is closed because the plugin will create a new connection
                dstpNetwork.SetDBVersion("4.4")

            Catch ex As Exception
                dstpNetwork.SetDBVersion("4.4")
            End Try
        End If

        ' The same CREATE TABLE is issued again for databases still below "4.41". Where tblPhone
        ' already exists the statement throws and the catch just records "4.41".
        If dstpNetwork.GetDBVersion < "4.41" Then
            Try
                'add tblPhone table to the tpNetwork.mdb 
                cn = New System.Data.OleDb.OleDbConnection(My.Settings.tpNetworkConnectionString)
                cn.Open()
                strsql = "CREATE TABLE tblPhone ([PKey] COUNTER PRIMARY KEY UNIQUE, [LogicalName] TEXT(30), [PhoneNumber] TEXT(15))"

                dbcommand = New OleDbCommand(strsql, cn)
                dbcommand.ExecuteNonQuery()
                cn.Close()
                cn.Dispose() 'The connection to tpNetwork.mdb is closed because the plugin will create a new connection
                dstpNetwork.SetDBVersion("4.41")

            Catch ex As Exception
                If cn IsNot Nothing Then cn.Dispose()
                dstpNetwork.SetDBVersion("4.41")
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Either table having a positive count turns the USB scan timer on. Neither query turns it
    ''' off, so a timer already enabled elsewhere stays enabled.
    ''' </summary>
    Public Sub tpEnableUSBScan()
        'check to see if the tpNetwork.mdb exists in Station's Data directory
        Const NOCOUNT As Integer = 0
        Dim vetrocount As Nullable(Of Integer)
        Dim extremecount As Nullable(Of Integer)
        Dim existcount As Nullable(Of Boolean)
        ' Nothing happens when the network database is absent, and this routine does not create
        ' it.
        Dim strDatabase As String = Path.Combine(TPDataPath.Root, "tpNetwork.mdb")

        If File.Exists(strDatabase) Then

            'check to see if there is vetro station has a USB Comm Port
            Try
                Dim ta4520 As New dstpNetworkTableAdapters.tbl4520TableAdapter
                vetrocount = ta4520.GetVetroCount
                ' The count is nullable. If the query yields Nothing, the comparison yields a null
                ' Boolean, which the If treats as false.
                existcount = vetrocount > NOCOUNT
                If existcount Then tmrUSBScan.Enabled = True
            Catch
            End Try

            ' The second count is queried in a separate Try, so a failure on the first table still
            ' lets the second one enable the timer.
            Try
                Dim ta2830 As New dstpNetworkTableAdapters.tbl2830TableAdapter
                extremecount = ta2830.GetExtremeCount
                existcount = extremecount > NOCOUNT
                If existcount Then tmrUSBScan.Enabled = True

            Catch ex As Exception
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Enterprise users skip the whole routine, so the menu visibility set here and the wizard
    ''' prompt never apply to them.
    ''' </summary>
    Public Sub tpSetupVetro()
        'this subroutine setup Vetro Data Manager and Vetro Wizard
        Dim startinfo As New System.Diagnostics.ProcessStartInfo
        Dim strFilename As String
        Dim strfileWiz As String
        Dim VetroWizardPath As String
        Dim ProcessList As Process()
        Dim idx As Integer
        Dim ProcessID As Integer
        Dim ClockManagerPath As String
        Dim TheStartupPath As String
        Dim VWizExist As Boolean = False
        Dim strDBPath As String

        'check if this is an Enterprise User
        If tpSysInfo.Ent Then
            Exit Sub
        End If

        TheStartupPath = Application.StartupPath()
        ' Both helper executables are expected in a sibling folder of the startup directory, under
        ' the parent folder rather than inside it.
        VetroWizardPath = Path.GetDirectoryName(TheStartupPath)
        ClockManagerPath = VetroWizardPath & "\Vetro Data Manager\tpVetroManager.exe"
        strfileWiz = VetroWizardPath & "\Vetro Data Manager\VetroWizard.exe"

        strFilename = Path.Combine(TPDataPath.Root, "tpNetwork.mdb")

        ' VWizExist can become True only when no stations are configured (count 0) and the wizard
        ' file exists. If the count query fails, the flag keeps its initial False.
        If File.Exists(strFilename) Then
            'check if there are no Vetro stations configured
            Try
                Dim ta4520 As New dstpNetworkTableAdapters.tbl4520TableAdapter
                If ta4520.GetVetroCount = 0 Then
                    If File.Exists(strfileWiz) Then
                        VWizExist = True
                    Else
                        VWizExist = False
                    End If
                End If
            Catch
            End Try
        Else
            ' A missing database is copied from the install template. The database is taken to
            ' have no stations yet, so the wizard is offered whenever its file exists.
            strDBPath = Path.Combine(tpAppPath.Root, "Database\tpNetwork.mdb")
            File.Copy(strDBPath, strFilename)
            If File.Exists(strfileWiz) Then
                VWizExist = True
            Else
                VWizExist = False
            End If
        End If

        ' The menus and the station-check timer follow the presence of the manager executable.
        ' This can re-show items that TPSetMenuAccess hid for users without hardware access if
        ' this routine runs after it.
        If File.Exists(ClockManagerPath) Then
            'ZalvaRex Clock Manager Exists
            LineVetro.Visible = True
            mnuVetroComm.Visible = True
            mnuVetroWizard.Visible = True
            mnuTransferChangesToVetro.Visible = True
            tmrCheckForStations.Enabled = True
        Else
            LineVetro.Visible = False
            mnuVetroComm.Visible = False
            mnuVetroWizard.Visible = False
            mnuTransferChangesToVetro.Visible = False
            tmrCheckForStations.Enabled = False
        End If

        'Check if still need to use Vetro Wizard
        If VWizExist AndAlso Not taSystem.GetSuppressVetroWizard Then

            'Ask if user wants to continue to use Vetro Wizard

            Dim outDialog As New WizVetroQuestion
            ' tpVetroWizNo_F is cleared on every prompt and set only on a No answer, so it
            ' reflects just the latest choice. Any other answer continues to the launch code.
            outDialog.ShowDialog()
            tpVetroWizNo_F = False
            If outDialog.DialogResult = Windows.Forms.DialogResult.No Then
                tpVetroWizNo_F = True
                GoTo TheEnd
            End If


            startinfo.FileName = Path.GetFullPath(strfileWiz)

            ' Check if Vetro Wizard is already running
            If Process.GetProcessesByName("VetroWizard").Length > 0 Then
                ProcessList = Process.GetProcesses
                For idx = 0 To ProcessList.GetUpperBound(0)
                    If ProcessList(idx).ProcessName = "VetroWizard" Then
                        ProcessID = ProcessList(idx).Id
                        Exit For
                    End If
                Next
                AppActivate(ProcessID)

            Else
                'launch VetroWizard only if it is not already running.
                Try
                    ' A launch failure shows a message and is not rethrown, so the form's start-up
                    ' continues.
                    Process.Start(startinfo)
                Catch ex As Exception
                    MsgBox(ml_string(1151, "Failed to launch the Vetro Setup Wizard."), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
                End Try
            End If
        End If

TheEnd:

    End Sub

    ''' <summary>
    ''' For each salaried profile, one salary transaction is inserted at the end of the chosen pay
    ''' period, unless one is already found for that period.
    ''' </summary>
    Public Sub tpInsertSalaryTrans(ByVal CurrentPayPeriod As Boolean)
        'Insert Salary trans. in last or current pay period

        Dim dtProfile As DataTable
        Dim cnt As Integer
        Dim TransCheck As Integer
        Dim ProCounter As Double
        Dim PayHours As Integer
        Dim ProComp As Double
        Dim dtTrans As DataTable
        Dim NewTransaction As DataRow
        Dim StartTemp As Date
        ' SkipRange is passed unchanged to both salary-hour lookups.
        Dim SkipRange As Integer = 70

        ' The system-wide suppress flag stops the insert before the profile table is even filled.
        If taSystem.GetSupressSalaryInsert Then
            'user has elected to never enter a salary record
            Exit Sub
        End If
        FillProfileTable()
        dtProfile = dsTransaction.tblProfile
        For cnt = 0 To dtProfile.Rows.Count - 1
            PayHours = 0
            If Not dtProfile.Rows(cnt).Item("Hourly") Then
                'need to enter salary trans
                ProCounter = dtProfile.Rows(cnt).Item("idxProfile")
                ProComp = dtProfile.Rows(cnt).Item("ptrCompany")
                If CurrentPayPeriod Then
                    ' The lookups below read tpPayPeriodDates, so they depend on the dates present
                    ' after this call for the profile's company. Each profile can therefore use a
                    ' different period.
                    tpGetCurrentPayPeriodDates(ProComp)
                Else 'get trans for last pay period.
                    tpGetPastPayPeriodDates(ProComp)
                End If
                ' A Nothing result means no salary hours were found at the period end, and the
                ' routine then looks more closely.
                If taTransactions1.GetSalaryHours(ProCounter, tpPayPeriodDates.DateEnd, SkipRange) Is Nothing Then
                    'checks to see if there was a salary transaction inserted last pay period
                    'check to see if before pay period start day
                    If DateDiff(DateInterval.Day, Now, tpPayPeriodDates.DateEnd, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) > 7 Then
                        StartTemp = DateAdd(DateInterval.Day, -7, tpPayPeriodDates.DateEnd)
                        If taTransactions1.GetSalaryHours(ProCounter, StartTemp, SkipRange) Is Nothing Then
                            TransCheck = 0
                        Else
                            'transaction was already entered in this pay period
                            TransCheck = 1
                        End If
                    Else
                        TransCheck = 0
                    End If
                Else
                    'transaction was already entered in this pay period
                    TransCheck = 1
                End If
                dtTrans = dsTransaction.tblTransactions1
                If TransCheck = 0 Then
                    If dtProfile.Rows(cnt).Item("SalaryFixed") Then
                        ' Fixed-salary profiles take their amount from the shift schedule between
                        ' the period's begin and end dates.
                        PayHours = tpDetermineHoursFromSchedule(dtProfile.Rows(cnt).Item("PtrShift"), tpPayPeriodDates.DateBegin, tpPayPeriodDates.DateEnd)
                    Else
                        ' Otherwise SalaryHours is multiplied by 60, so 40 becomes 2400 and 37.5
                        ' becomes 2250. This value fills TransTotal, RegularTime, TimeAmount and
                        ' RegularTotal alike.
                        PayHours = dtProfile.Rows(cnt).Item("SalaryHours") * 60
                    End If


                    NewTransaction = dtTrans.NewRow
                    With NewTransaction
                        ' The row is dated at the period end and tied to the profile's department,
                        ' shift, location and company. This makes it appear as a closing entry of
                        ' that period.
                        .Item("idxTransaction") = TPGENPRIMARYKEY()
                        .Item("ptrProfile") = ProCounter
                        .Item("Status") = TPUtilityMod.TPStatus.PlusTime
                        .Item("TransDate") = tpPayPeriodDates.DateEnd
                        .Item("CalcAsTransDate") = tpPayPeriodDates.DateEnd
                        .Item("Snapped") = 0
                        .Item("TransType") = TransMod.TPTransTypeValue.SalaryHours
                        .Item("ptrDepartment") = dtProfile.Rows(cnt).Item("ptrDepartment")
                        .Item("ptrShift") = dtProfile.Rows(cnt).Item("ptrShift")
                        .Item("ptrLocation") = dtProfile.Rows(cnt).Item("ptrLocation")
                        .Item("ptrCompany") = dtProfile.Rows(cnt).Item("ptrCompany")
                        .Item("TransTotal") = PayHours
                        .Item("Deleted") = False
                        .Item("Modified") = False
                        .Item("Inserted") = False
                        .Item("ptrAccessUser") = tpLogin.IdxUser
                        .Item("Note") = ""
                        .Item("StationName") = "System"
                        .Item("AutoLunchValue") = TPUtilityMod.TP_TotalValues.Dash
                        .Item("DailyTotal") = TPUtilityMod.TP_TotalValues.Dash
                        .Item("WeekTotal") = TPUtilityMod.TP_TotalValues.Dash
                        .Item("RunningTotal") = TPUtilityMod.TP_TotalValues.Dash
                        ' StationName is assigned twice, and this later value replaces the
                        ' "System" set a few lines above.
                        .Item("StationName") = TPUtilityMod.TPDefaultSystemStation
                        .Item("OnTimeStatus") = TP_TotalValues.Dash
                        .Item("OT1Total") = 0
                        .Item("OT2Total") = 0
                        .Item("OT3Total") = 0
                        .Item("RegularTime") = PayHours
                        .Item("LeaveUnSnapped") = True
                        .Item("OT1") = 0
                        .Item("OT2") = 0
                        .Item("OT3") = 0
                        .Item("NotCurrent") = False
                        .Item("TimeAmount") = PayHours
                        .Item("ModifiedDate") = Now()
                        .Item("RegularTotal") = PayHours
                        .Item("OnTimeAmount") = 0
                        .Item("OutTransTotal") = 0

                        dtTrans.Rows.Add(NewTransaction)
                        ' Each new row is saved immediately through the adapter, so rows already
                        ' inserted stay saved if a later profile fails.
                        taTransactions1.Update(dtTrans)
                    End With
                End If
            End If
        Next
        dtTrans = dsTransaction.tblTransactions1
    End Sub

    ''' <summary>
    ''' Each folder level is checked before the path is extended, so when any level is missing
    ''' nothing is deleted and no error is raised.
    ''' </summary>
    Public Function HandleLastUpdateFile()
        'Application data folder
        Dim folderAllUsers As String
        folderAllUsers = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData)

        If System.IO.Directory.Exists(folderAllUsers) Then
            ' The path is built under the machine-wide common application data folder, not the
            ' user's own folder, so it is the same for all users.
            folderAllUsers = System.IO.Path.Combine(folderAllUsers, "ZalvaRex Corporation\ZalvaRex Central\Update")

            'If Update sub-folder can be found
            If System.IO.Directory.Exists(folderAllUsers) Then
                folderAllUsers = System.IO.Path.Combine(folderAllUsers, "ZalvaRex Central.msi") 'msi file name

                'when ZalvaRex Central.msi is found, delete the file
                If System.IO.File.Exists(folderAllUsers) Then
                    ' Only the single installer file is removed. The update folder itself and any
                    ' other files in it stay in place.
                    System.IO.File.Delete(folderAllUsers)
                End If
            End If

        End If


    End Function

End Class
