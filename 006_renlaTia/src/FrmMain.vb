''' <summary>
''' Main menu form that gates startup behind a login and then opens modal dialogs for backing up,
''' restoring and deleting current and past data. On load it reads stored settings. TPGetLogin then
''' checks that a database path is set and the file exists, points the saved connection string and
''' the users table adapter at that file, requires a non-blank admin password and shows the logon
''' dialog. Any failed check ends the whole process rather than just closing the form. Each button
''' creates a new dialog and waits on ShowDialog, so only one task runs at a time.
''' </summary>
Public Class FrmMain
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        ' Close alone would end only this form; the End that follows terminates the application at
        ' once.
        Me.Close()
        End

    End Sub

    Private Sub btnBackupPast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackupPast.Click

        Dim Frm As New FrmPastBackup

        Frm.ShowDialog()
    End Sub

    Private Sub btnRestorePast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestorePast.Click

        Dim Frm As New FrmPastRestore

        Frm.ShowDialog()
    End Sub

    Private Sub btnBackupCurrent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackupCurrent.Click

        Dim Frm As New FrmCurrentBackup

        Frm.ShowDialog()

    End Sub

    Private Sub DiaBackupRestore_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' retrieve Registry entrie
        Call TPGetRegistryEntries()

        ' TPGetRegistryEntries runs before this call, which reads TPDataPath.Database. A False
        ' result ends the process, so the menu never appears without a completed login.
        If TPGetLogin() = False Then
            End
        End If

        Me.BringToFront()

    End Sub

    Function TPGetLogin() As Boolean

        'Check for valid registry entries
        If TPDataPath.Database = "" Then
            MsgBox("The ZalvaRex software has not been configured." + vbCrLf + vbCrLf + _
                   "Run tpCentral to configure.", 48)
            Return False
        Else
            ' The If branch is empty: an existing file falls through to the connection setup
            ' below, while a missing or unreachable one shows the path and fails.
            If System.IO.File.Exists(TPDataPath.Database) Then
            Else
                MsgBox("The ZalvaRex database does not exist or is inaccessible " + _
                        "at the following location: " + vbCrLf + vbCrLf + _
                        TPDataPath.Database + vbCrLf + vbCrLf + _
                        "Check to be sure that you have access to the drive, folder and file and " + _
                        "the database exists.", 48)
                Return False

            End If
        End If

        ' The saved connection string gets the path from TPDataPath as its data source and is
        ' persisted with Save, so later runs start from it.
        My.Settings.Item("tpDataConnectionString") = TPChangeDatabaseDataSource(My.Settings.Item("tpDataConnectionString"), TPDataPath.Database)
        My.Settings.Save()

        ' The adapter must use the updated string before GetAdminPassword queries the users table.
        taAccessUsers.Connection.ConnectionString = My.Settings.Item("tpDataConnectionString")

        'Check to see if there is an ADMIN password
        Dim password As String
        password = taAccessUsers.GetAdminPassword

        ' A missing or blank admin password ends the program with a message.
        If password Is Nothing Then
            password = ""
        End If
        If password.Trim = "" Then
            MsgBox("The ZalvaRex Administrator password has not been set." + vbCrLf + vbCrLf + _
                   "Run tpCentral to configure.", 48)
            Return False
        End If

        Dim logon As New FrmLogon

        logon.ShowDialog()

        ' Only Cancel counts as failure; any other DialogResult from the logon dialog returns
        ' True.
        If logon.DialogResult = Windows.Forms.DialogResult.Cancel Then
            Return False
        Else
            Return True
        End If

    End Function

    Private Sub btnRestoreCurrent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestoreCurrent.Click

        Dim Frm As New FrmCurrentRestore

        Frm.ShowDialog()
    End Sub

    Private Sub btnCurrentDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCurrentDelete.Click

        Dim Del As New FrmDeleteBackups

        Del.ShowDialog()

    End Sub

    Private Sub btnPastDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPastDelete.Click

        Dim Del As New FrmDeletePast

        Del.ShowDialog()

    End Sub

End Class
