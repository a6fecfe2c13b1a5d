Imports System.IO

''' <summary>
''' Main window of the Extreme Data Manager: the stations of Network.mdb and the data files found
''' in the collection folder (the USB drive or the data folder), with the menus that open the
''' dialogs and the Add Station wizard.
''' </summary>
Public Class FrmMain

    ''' <summary>
    ''' Loads in a fixed order: the program and data paths first, then the tpData connection,
    ''' settings, stations and version check, and only then the list and the timer. Each later step
    ''' reads what the earlier ones set.
    ''' </summary>
    Private Sub FrmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Skip(1) drops the program's own path, which GetCommandLineArgs puts first. "/AE" matches
        ' in any case, and AE_F hides the transactions menu further down.
        AE_F = Environment.GetCommandLineArgs().Skip(1).Any(Function(a) a.ToUpper() = "/AE")
        TPGetAppPath()
        TPGetDataPath()
        ' An empty Root means no data folder is stored yet. The chosen folder is inserted and
        ' written to the registry, then TPGetDataPath runs again so tpDataPath holds the new
        ' folder before anything is opened.
        If tpDataPath.Root = "" Then
            'No data folder yet: choose one and keep it at the top of the list.
            Dim fbd As New FolderBrowserDialog
            fbd.Description = "Select the ZalvaRex data folder."
            ' Cancelling the folder choice closes the main window before any database is touched.
            If fbd.ShowDialog() <> Windows.Forms.DialogResult.OK Then
                Me.Close()
                Return
            End If
            TPInsertTPDataPath(fbd.SelectedPath)
            TPUpdateDataPathRegistry()
            TPGetDataPath()
        End If

        '005's calculation (tpCalcProfile, run after each import) reads its own connection string.
        D2XXUnit_NET.My.MySettings.Default("tpDataConnectionString") = TPChangeDatabaseDataSource(D2XXUnit_NET.My.MySettings.Default.tpDataConnectionString, tpDataPath.Database)
        ' Get_Settings must come before RefreshMain, which reads tpSettings.CollectionSource and
        ' the import paths.
        Get_Settings()
        '** The first load copies the Network.mdb template into the data folder when it is missing.
        Get_Station_Info_From_Database()
        ' False closes the window before TmrRefresh is enabled, so no refresh ever runs against a
        ' database whose version does not match.
        If Check_Database_Version() = False Then
            Me.Close()
            Return
        End If
        TPLoadTransTypes()
        LoadSystemInfo()
        ' With /AE given, the transactions menu item is hidden for the whole session.
        If AE_F Then MnuViewTransactions.Visible = False

        ' The first fill happens here. After that the timer only refreshes when Refresh_F is set,
        ' or when a USB drive appears.
        RefreshMain()
        TmrRefresh.Enabled = True
    End Sub

    ''' <summary>Licence data for the About box, from tblSystem of tpData.mdb.</summary>
    Private Sub LoadSystemInfo()
        ' "Eval" stays unless the first tblSystem row has first name, last name and serial number
        ' all non-null; Company is optional. Any error while opening or reading is swallowed,
        ' leaving whatever was set so far.
        tpSysInfo.SN = "Eval"
        Try
            Dim conn As New OleDb.OleDbConnection(TPChangeDatabaseDataSource(My.Settings.TPDataConnectionString, tpDataPath.Database))
            Dim da As New OleDb.OleDbDataAdapter("SELECT * FROM tblSystem", conn)
            Dim dt As New DataTable
            ' Fill opens and closes the connection itself, so no explicit Open is needed.
            da.Fill(dt)
            If dt.Rows.Count > 0 Then
                With dt.Rows(0)
                    If Not IsDBNull(.Item("FirstName")) And Not IsDBNull(.Item("LastName")) And Not IsDBNull(.Item("SerialNumber")) Then
                        tpSysInfo.FirstName = .Item("FirstName")
                        tpSysInfo.LastName = .Item("LastName")
                        If Not IsDBNull(.Item("Company")) Then tpSysInfo.Company = .Item("Company")
                        tpSysInfo.SN = .Item("SerialNumber")
                    End If
                End With
            End If
            conn.Dispose()
        Catch
        End Try
    End Sub

    ''' <summary>Reloads the station list and the data files of the collection folder.</summary>
    Public Sub RefreshMain()
        Dim X As Integer
        Dim SourcePath As String

        ' Refresh_F is cleared first. The timer calls RefreshMain again only once something sets
        ' it back to True.
        Refresh_F = False
        Get_Station_Info_From_Database()
        LvwStations.Items.Clear()
        ' Scans all 64 slots of tp2830 and lists only the active ones. Tag keeps the slot number,
        ' so a selection maps back to tp2830 even when slots in between are empty.
        For X = 0 To 63
            If tp2830(X).Active Then
                Dim Item As ListViewItem = LvwStations.Items.Add(tp2830(X).Name)
                Item.Tag = X
                Item.ForeColor = tp2830(X).NameColor
                Item.SubItems.Add(tp2830(X).SerialNumber)
                Item.SubItems.Add(tp2830(X).CompanyName)
                ' Head and tail values are shown in hex padded to five digits. For example, 255
                ' and 4096 give "000FF / 01000".
                Item.SubItems.Add(Hex(tp2830(X).HeadValue).PadLeft(5, "0"c) & " / " & Hex(tp2830(X).TailValue).PadLeft(5, "0"c))
                ' Re-selects the station that was selected before the list was cleared. This fires
                ' SelectedIndexChanged, which sets StnIndex to the same slot.
                If X = StnIndex Then Item.Selected = True
            End If
        Next

        ' A "USB" source also sets the drive path and the presence flag. Any other source value
        ' uses ImportPath and marks the collection as manual.
        If tpSettings.CollectionSource = "USB" Then
            SourcePath = tpSettings.ImportUSBPath
            USBDriveLetter = tpSettings.ImportUSBPath
            tpManual_F = False
            USB_Present_F = Directory.Exists(SourcePath)
        Else
            SourcePath = tpSettings.ImportPath
            tpManual_F = True
        End If
        If Directory.Exists(SourcePath) Then
            ' Lists names that begin with X and end in .DAT. Each asterisk matches any run of
            ' characters, so the number of asterisks does not fix the name length.
            Records = Directory.GetFiles(SourcePath, "X*******.DAT")
        Else
            ' A missing folder yields an empty array rather than Nothing, so Records.Length is 0
            ' for the label and for the timer's check.
            Records = New String() {}
        End If
        LblFiles.Text = "Data files: " & Records.Length & "   (" & SourcePath & ")"
    End Sub

    Private Sub TmrRefresh_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrRefresh.Tick
        ' Captured before RefreshMain, which sets USB_Present_F itself. Without this, a refresh on
        ' the same tick would hide the drive's arrival.
        Dim WasPresent As Boolean = USB_Present_F
        If Refresh_F Then RefreshMain()
        If tpSettings.CollectionSource = "USB" Then
            USB_Present_F = Directory.Exists(tpSettings.ImportUSBPath)
            ' Only the change from absent to present prompts. A drive left in place prompts once,
            ' and removing and reinserting it prompts again.
            If USB_Present_F And Not WasPresent Then
                '** The drive was inserted: offer to import what it carries.
                TmrRefresh.Enabled = False
                RefreshMain()
                ' Prompts only when there are files and the method is "Import". A Yes then reaches
                ' ProcessData's Case Else, the import dialog.
                If Records.Length > 0 AndAlso tpSettings.DataMethod = "Import" Then
                    Dim Warning As New DiaImportWarning
                    If Warning.ShowDialog() = Windows.Forms.DialogResult.Yes Then ProcessData()
                End If
                TmrRefresh.Enabled = True
            End If
        End If
    End Sub

    Private Sub LvwStations_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LvwStations.SelectedIndexChanged
        ' Tag holds the tp2830 slot number that RefreshMain stored.
        If LvwStations.SelectedItems.Count > 0 Then StnIndex = LvwStations.SelectedItems(0).Tag
    End Sub

    ''' <summary>True when a station is selected; StnIndex then points at it.</summary>
    Private Function StationSelected() As Boolean
        If LvwStations.SelectedItems.Count = 0 Then
            MsgBox("Select a station first.", MsgBoxStyle.Information)
            Return False
        End If
        ' StnIndex is re-read from the selection so that it matches the highlighted row when the
        ' caller's dialog opens.
        StnIndex = LvwStations.SelectedItems(0).Tag
        Return True
    End Function

    ''' <summary>Hands the data files to the import, transfer or e-mail dialog, as set in Settings.</summary>
    Private Sub ProcessData()
        ' Refreshing first gives the dialog current Records and paths; refreshing after shows what
        ' it changed. Any method other than "Transfer" or "Email", including an empty one, goes to
        ' import.
        RefreshMain()
        Select Case tpSettings.DataMethod
            Case "Transfer"
                Dim dia As New DiaTransfer
                dia.ShowDialog()
            Case "Email"
                Dim dia As New DiaEmailData
                dia.ShowDialog()
            Case Else
                Dim dia As New DiaImportPrompt
                dia.ShowDialog()
        End Select
        RefreshMain()
    End Sub

    Private Sub BtnProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnProcess.Click
        ProcessData()
    End Sub

    Private Sub MnuImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuImport.Click
        RefreshMain()
        Dim dia As New DiaImportPrompt
        dia.ShowDialog()
        RefreshMain()
    End Sub

    Private Sub MnuTransfer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuTransfer.Click
        RefreshMain()
        Dim dia As New DiaTransfer
        dia.ShowDialog()
        RefreshMain()
    End Sub

    Private Sub MnuEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuEmail.Click
        Dim dia As New DiaEmailData
        dia.ShowDialog()
        RefreshMain()
    End Sub

    Private Sub MnuSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuSettings.Click
        Dim dia As New DiaPreferences
        dia.ShowDialog()
        RefreshMain()
    End Sub

    Private Sub MnuViewTransactions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuViewTransactions.Click
        View_Transactions()
    End Sub

    Private Sub MnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuExit.Click
        Me.Close()
    End Sub

    ''' <summary>The Add Station wizard: Yes goes to the next page, No back, anything else ends it.</summary>
    Private Sub MnuAddStation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuAddStation.Click
        ' Each page is a new form. For example, Yes, No, Yes, Yes, Yes, Yes visits pages 1, 2, 1,
        ' 2, 3, 4 and leaves at 5. No on page 1 leaves at 0, and any other result ends the wizard
        ' at once.
        Dim Page As Integer = 1
        Dim Result As DialogResult
        ' Wiz_F stays True for the whole wizard and is cleared however it ends.
        Wiz_F = True
        Do While Page >= 1 And Page <= 4
            Select Case Page
                Case 1 : Result = New WizOne().ShowDialog()
                Case 2 : Result = New WizTwo().ShowDialog()
                Case 3 : Result = New WizThree().ShowDialog()
                Case 4 : Result = New WizFour().ShowDialog()
            End Select
            If Result = Windows.Forms.DialogResult.Yes Then
                Page += 1
            ElseIf Result = Windows.Forms.DialogResult.No Then
                Page -= 1
            Else
                Exit Do
            End If
        Loop
        Wiz_F = False
        ' The list is refreshed whether the wizard finished or was cancelled.
        RefreshMain()
    End Sub

    Private Sub MnuDateTime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuDateTime.Click
        ' With no selection, StationSelected shows a message and the dialog is not opened.
        ' Otherwise StnIndex is set to the selected slot first.
        If Not StationSelected() Then Return
        Dim dia As New DiaDateTime
        dia.ShowDialog()
    End Sub

    Private Sub MnuRename_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuRename.Click
        If Not StationSelected() Then Return
        Dim dia As New DiaRename
        dia.ShowDialog()
        RefreshMain()
    End Sub

    Private Sub MnuNote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuNote.Click
        If Not StationSelected() Then Return
        Dim dia As New DiaStnNote
        dia.ShowDialog()
        RefreshMain()
    End Sub

    ''' <summary>
    ''' Double-clicking a station opens the same properties dialog as the menu.
    ''' </summary>
    Private Sub MnuProperties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuProperties.Click, LvwStations.DoubleClick
        If Not StationSelected() Then Return
        Dim dia As New DiaStnProperties
        dia.ShowDialog()
    End Sub

    Private Sub MnuTestDaylight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuTestDaylight.Click
        Dim dia As New DiaTestDayLight
        dia.ShowDialog()
    End Sub

    Private Sub MnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuAbout.Click
        Dim dia As New DiaAbout
        dia.ShowDialog()
    End Sub

    ''' <summary>Ctrl+Shift+S opens the manual (unlisted) Add Station dialog.</summary>
    Private Sub FrmMain_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' All three conditions must hold. They are Booleans, so And acts as a logical and here.
        If e.Control And e.Shift And e.KeyCode = Keys.S Then
            Dim dia As New DiaSecretAddStation
            dia.ShowDialog()
            RefreshMain()
        End If
    End Sub

End Class
