' Runs the main launcher screen. On load it points the stored connection string at the current
' data path, hands that string to two table adapters, and shows how many days of support remain.
' Each action appears as both a label and a picture, and their click handlers call the same
' routine. That routine either opens a modal dialog or starts a helper executable from the startup
' folder. The support notice is worked out again after the support-code dialog closes, so it
' reflects any code entered there.
Imports System.IO
Public Class FrmMain

    ''' <summary>
    ''' Both adapters get the saved connection string in FrmMain_Load, which must happen before
    ''' RefreshMainScreen queries taSystem.
    ''' </summary>
    Private taCompany As New dstpDataTableAdapters.tblCompanyTableAdapter
    Private taSystem As New dstpDataTableAdapters.tblSystemTableAdapter

    Private Sub FrmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' The data path must be resolved first because the next statement builds the connection
        ' string from TPDataPath.Database.
        TPGetDataPath()
        TPGetAppPath()

        ' Replaces the data source inside the saved connection string and saves it, so the
        ' settings keep the current database location for later runs.
        My.Settings("tpDataConnectionString") = TPChangeDatabaseDataSource(CStr(My.Settings("tpDataConnectionString")), TPDataPath.Database)
        My.Settings.Save()

        ' Set before RefreshMainScreen, which reads the support code and registration date through
        ' taSystem.
        taCompany.Connection.ConnectionString = CStr(My.Settings("tpDataConnectionString"))
        taSystem.Connection.ConnectionString = CStr(My.Settings("tpDataConnectionString"))


        RefreshMainScreen()

        lblPurchase.Cursor = Cursors.Hand
        lblDatabase.Cursor = Cursors.Hand
        lblClose.Cursor = Cursors.Hand
        lblRegister.Cursor = Cursors.Hand
        lblSystem.Cursor = Cursors.Hand
        lblTransfer.Cursor = Cursors.Hand
        lblUSBDrive.Cursor = Cursors.Hand

        picPurchase.Cursor = Cursors.Hand
        picRegister.Cursor = Cursors.Hand
        picDatabase.Cursor = Cursors.Hand
        picTransfer.Cursor = Cursors.Hand
        picSystem.Cursor = Cursors.Hand
        picUSBInitialize.Cursor = Cursors.Hand

        GetCompleteInformation()

    End Sub
    Sub RefreshMainScreen()
        ' A null support code becomes an empty string so Trim can be called; an empty or blank
        ' code means no support code has been entered.
        Dim ValueString As String = taSystem.GetSupportCode
        Dim w2Days As Integer
        Dim ThisDate As Date
        If ValueString Is Nothing Then ValueString = ""
        If ValueString.Trim = "" Then
            ''Evaluation period is 30 days
            If Not IsDate(taSystem.GetRegDate) Then
                ThisDate = CDate(Now)
            Else
                ThisDate = CDate(taSystem.GetRegDate)
            End If
            ThisDate = DateAdd(DateInterval.Day, 30, ThisDate) ''Evaluation period is 30 days
            ' The +1 makes an end date later the same day show 1 day; the notice reads as expired
            ' only once w2Days falls to 0 or below.
            w2Days = CInt(DateDiff(DateInterval.Day, Now, ThisDate) + 1)
            If w2Days > 0 Then
                lblNotice1.Text = "Your Support Agreement will expire in " & w2Days & " days."
                lblNotice1.ForeColor = Color.Black
                lblNotice2.Visible = False
            Else
                lblNotice1.Text = "Your Support Agreement has expired."
                lblNotice2.Text = "Click the 'Purchase Support Agreement' below to renew."
                lblNotice1.ForeColor = Color.Red
                lblNotice2.ForeColor = Color.Red
            End If
        Else
            Dim newSupportCode = ValueString.Trim
            ' isSupportCodeValid returns a date; when it equals January 1, 1900, neither branch
            ' runs and both notice labels keep whatever they showed before.
            Dim supportDate = isSupportCodeValid(newSupportCode)
            If supportDate <> CDate("January 1, 1900") Then
                ' Same day count as the evaluation branch, but measured to the date returned for
                ' the code.
                w2Days = CInt(DateDiff(DateInterval.Day, Now, supportDate) + 1)
                If w2Days > 0 Then
                    lblNotice1.Text = "Your Support Agreement will expire in " & w2Days & " days."
                    lblNotice1.ForeColor = Color.Black
                    lblNotice2.Visible = False
                Else
                    lblNotice1.Text = "Your Support Agreement has expired."
                    lblNotice2.Text = "Click the 'Purchase Support Agreement' below to renew."
                    lblNotice1.ForeColor = Color.Red
                    lblNotice2.ForeColor = Color.Red
                End If
            End If
        End If

    End Sub
    Private Sub lblPurchase_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPurchase.Click
        Dim frm = New FrmSupportCode
        frm.ShowDialog()
        ' Works out the notice again after the modal dialog closes, so a newly entered code shows
        ' at once.
        RefreshMainScreen()
    End Sub

    Private Sub picPurchase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picPurchase.Click
        Dim frm = New FrmSupportCode
        frm.ShowDialog()
        RefreshMainScreen()
    End Sub

    Private Sub picRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picRegister.Click
        StartRegistrationUtility()
    End Sub

    Private Sub lblRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRegister.Click
        StartRegistrationUtility()
    End Sub

    ''' <summary>
    ''' Starts ixdaVia.exe from the startup folder, or brings a running copy to the front
    ''' instead of starting a second one. If the file is not there, nothing happens.
    ''' </summary>
    Sub StartRegistrationUtility()
        Dim cpr As Process
        Dim cprProcesses() As Process
        Dim pInfo As New System.Diagnostics.ProcessStartInfo
        Dim targetDIR As String = System.Windows.Forms.Application.StartupPath
        Dim ParentDir = Path.GetDirectoryName(targetDIR)
        Dim programName As String
        Dim processID As Integer
        Dim i As Integer

        programName = Path.Combine(targetDIR, "ixdaVia.exe")
        If File.Exists(programName) Then
            pInfo.FileName = programName

            ' Compares by process name, so a process named ixdaVia started from another
            ' folder also matches.
            If Process.GetProcessesByName("ixdaVia").Length > 0 Then
                ' Scans the full process list for the first process with that name and activates
                ' it by its id.
                cprProcesses = Process.GetProcesses
                For i = 0 To cprProcesses.GetUpperBound(0)
                    If cprProcesses(i).ProcessName = "ixdaVia" Then
                        processID = cprProcesses(i).Id
                        Exit For
                    End If
                Next
                AppActivate(processID)
            Else
                Try
                    ' Any exception from Process.Start is shown as a message box rather than
                    ' passed up to the click handler.
                    cpr = System.Diagnostics.Process.Start(pInfo)
                Catch ex As Exception
                    MsgBox("Failed to launch the ZalvaRex Registration Utility.", MsgBoxStyle.Exclamation)
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same find-or-launch logic as StartRegistrationUtility, applied to tpRepair.exe in the
    ''' startup folder; nothing happens if that file is absent.
    ''' </summary>
    Sub StartRepairDatabase()
        Dim cpr As Process
        Dim cprProcesses() As Process
        Dim pInfo As New System.Diagnostics.ProcessStartInfo
        Dim targetDIR As String = System.Windows.Forms.Application.StartupPath
        Dim ParentDir = Path.GetDirectoryName(targetDIR)
        Dim programName As String
        Dim processID As Integer
        Dim i As Integer

        programName = Path.Combine(targetDIR, "tpRepair.exe")
        If File.Exists(programName) Then
            pInfo.FileName = programName

            If Process.GetProcessesByName("tpRepair").Length > 0 Then
                cprProcesses = Process.GetProcesses
                For i = 0 To cprProcesses.GetUpperBound(0)
                    If cprProcesses(i).ProcessName = "tpRepair" Then
                        processID = cprProcesses(i).Id
                        Exit For
                    End If
                Next
                AppActivate(processID)
            Else
                Try
                    cpr = System.Diagnostics.Process.Start(pInfo)
                Catch ex As Exception
                    MsgBox("Failed to launch the ZalvaRex Database Repair Utility.", MsgBoxStyle.Exclamation)
                End Try
            End If
        End If
    End Sub
    Private Sub lblDatabase_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDatabase.Click
        StartRepairDatabase()
    End Sub

    Private Sub picDatabase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picDatabase.Click
        StartRepairDatabase()

    End Sub

    ''' <summary>
    ''' End stops the application at once, so form closing events do not run.
    ''' </summary>
    Private Sub lblClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblClose.Click
        End
    End Sub

    Private Sub picTransfer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picTransfer.Click
        ' The transfer dialog is modal; unlike the purchase handlers, the support notice is not
        ' worked out again after it closes.
        Dim frm = New FrmDataTransfer
        frm.ShowDialog()
    End Sub

    Private Sub lblTransfer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTransfer.Click
        Dim frm = New FrmDataTransfer
        frm.ShowDialog()
    End Sub

    Private Sub lblSystem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSystem.Click
        ' Opens modally; closing it returns to the main screen and leaves the notice unchanged.
        Dim frm = New FrmSysInfo
        frm.ShowDialog()
    End Sub

    Private Sub lblUSBDrive_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblUSBDrive.Click
        ' Opens modally in the same way as the system information dialog.
        Dim frm = New FrmUSBDrive
        frm.ShowDialog()
    End Sub

End Class
