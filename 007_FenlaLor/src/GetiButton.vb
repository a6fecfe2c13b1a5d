Imports System.Data.SqlClient
Imports System.IO


Public Class GetiButton
    Dim wrongiButton As Boolean
    Private iB As String
    Private ProName As String
    Private listLegalHex() As String = {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "A", "B", "C", "D", "E", "F"}
    ''' <summary>
    ''' iBAssigned is the profile's current iButton and ProDisplayName is the name written for the
    ''' station program.
    ''' </summary>
    Sub New(ByVal iBAssigned As String, ByVal ProDisplayName As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        iB = iBAssigned
        ProName = ProDisplayName
    End Sub


    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim iBChk As String = ""

        ' This is set before the lookup, so after a rejection it still holds the rejected text.
        TransMod.iBNumber = txtiButton.Text
        ' The reader poll is stopped so a tick cannot replace the text while the lookup runs.
        tmrGetiButton.Enabled = False
        File.Delete(TPDataPath.Root & "iButton.int")
        File.Delete(TPDataPath.Root & "iBRegister.int")

        ' Reduces the entry to the 12-character lookup key. With 16 characters the first two and
        ' the last two are dropped, with 14 the last two, with 12 it is used whole. Any other
        ' length gives "". Example: "0123456789ABCDEF" becomes "23456789ABCD".
        Select Case TransMod.iBNumber.Length
            Case 16
                iBChk = TransMod.iBNumber.Substring(2, 12)
            Case 14
                iBChk = TransMod.iBNumber.Substring(0, 12)
            Case 12
                iBChk = TransMod.iBNumber
            Case Else
                iBChk = ""
        End Select

        'Following IF stmt add 4/24/12
        If iBChk = "000000000000" Then
            TransMod.iBColor = GetiButtonColor()
            DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()

        Else
            taProfile.FillByiButton(DSProfile.tblProfile, iBChk)
            With DSProfile.tblProfile
                Select Case .Rows.Count
                    Case 0 'The iButton Number is not defined

                        TransMod.iBColor = GetiButtonColor()
                        DialogResult = Windows.Forms.DialogResult.OK
                        Me.Close()

                    Case 1 'The iButton is defined somewhere in the database

                        'Check if it is defined to this Profile
                        If .Rows(0).Item("iButton") = iB Then

                            TransMod.iBColor = GetiButtonColor()
                            DialogResult = Windows.Forms.DialogResult.OK
                            Me.Close()
                        Else
                            MsgBox("This iButton is already assigned to: " & vbNewLine & vbNewLine & .Rows(0).Item("NameLong"), MsgBoxStyle.Exclamation)
                            ' Polling is resumed and the dialog stays open, so the user can tap or
                            ' type another fob.
                            tmrGetiButton.Enabled = True
                            Exit Sub
                        End If


                    ' Only the first matching row's name is reported, even when several profiles
                    ' hold the key.
                    Case Else   'The iButton is defined to more than 1 person.

                        MsgBox("This iButton is already assigned to: " & vbNewLine & vbNewLine & .Rows(0).Item("NameLong"), MsgBoxStyle.Exclamation)
                        tmrGetiButton.Enabled = True
                        Exit Sub
                End Select

            End With
        End If
        ' Me.Close does not leave this method, so every accepted branch above falls through to
        ' here. The tap watch and the station poll are stopped and the tap file is cleared before the result is
        ' returned.
        tmrTapWatch.Enabled = False
        tmrFromStation.Enabled = False
        fswTap.EnableRaisingEvents = False
        tpDeleteiBfile()
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()


    End Sub
    ''' <summary>
    ''' Returns the text of the first checked button in this order. With none checked it returns
    ''' "Black". These strings must match the cases in GetiButton_Load, including the space in
    ''' "Light Blue".
    ''' </summary>
    Public Function GetiButtonColor()
        Dim TempiBColor As String = "Black"
        If rbBlack.Checked = True Then
            Return "Black"
        End If
        If rbRed.Checked = True Then
            Return "Red"
        End If
        If rbGreen.Checked = True Then
            Return "Green"
        End If
        If rbBlue.Checked = True Then
            Return "Blue"
        End If
        If rbYellow.Checked = True Then
            Return "Yellow"
        End If
        If rbPurple.Checked = True Then
            Return "Purple"
        End If
        If rbOrange.Checked = True Then
            Return "Orange"
        End If
        If rbGray.Checked = True Then
            Return "Gray"
        End If
        If rbBrown.Checked = True Then
            Return "Brown"
        End If
        If rbPeach.Checked = True Then
            Return "Peach"
        End If
        If rbTeal.Checked = True Then
            Return "Teal"
        End If
        If rbLightBlue.Checked = True Then
            Return "Light Blue"
        End If
        Return TempiBColor
    End Function

    
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        File.Delete(TPDataPath.Root & "iButton.int")
        File.Delete(TPDataPath.Root & "iBRegister.int")
        tmrTapWatch.Enabled = False
        tmrFromStation.Enabled = False
        fswTap.EnableRaisingEvents = False
        tpDeleteiBfile()
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub


    Private Sub GetiButton_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        wrongiButton = False
        Dim objWriter As System.IO.StreamWriter
        txtiButton.Text = TransMod.iBNumber

        ' An empty or unknown colour falls back to Black.
        Select Case TransMod.iBColor

            Case "Black"
                rbBlack.Checked = True
            Case "Red"
                rbRed.Checked = True
            Case "Yellow"
                rbYellow.Checked = True
            Case "Green"
                rbGreen.Checked = True
            Case "Blue"
                rbBlue.Checked = True
            Case "Purple"
                rbPurple.Checked = True
            Case "Orange"
                rbOrange.Checked = True
            Case "Gray"
                rbGray.Checked = True
            Case "Brown"
                rbBrown.Checked = True
            Case "Peach"
                rbPeach.Checked = True
            Case "Teal"
                rbTeal.Checked = True
            Case "Light Blue"
                rbLightBlue.Checked = True

            Case Else
                rbBlack.Checked = True

        End Select

        ' The constructor-supplied profile name is written for the station program. Any existing
        ' file is overwritten, and OK and Cancel delete it.
        objWriter = New System.IO.StreamWriter(TPDataPath.Root & "iBRegister.int")
        objWriter.WriteLine(ProName)
        objWriter.Close()
        tmrFromStation.Enabled = True

        Dim tmpDir As String
        tmpDir = TPDataPath.Root & "Tap"
        If System.IO.Directory.Exists(tmpDir) = False Then
            System.IO.Directory.CreateDirectory(tmpDir)
        End If


        fswTap.Path = tmpDir
        ' An old tap file is cleared before watching starts, so an earlier tap is not taken for
        ' this profile.
        tpDeleteiBfile()

        If IsTapManagerInstalled() = True Then
            tmrTapWatch.Enabled = True
            fswTap.EnableRaisingEvents = True

            If IsTapMgrRunning() = True Then
                btnTapMgr.Visible = False
            Else
                btnTapMgr.Visible = True
            End If

            If CheckTapConnectionStatus() = True Then
                btnTapMgr.Enabled = False
            Else
                btnTapMgr.Enabled = True
            End If

        Else
            tmrTapWatch.Enabled = False
            fswTap.EnableRaisingEvents = False
            btnTapMgr.Visible = False
        End If

    End Sub
    ''' <summary>
    ''' The Tap Manager is expected in a "ZalvaRex Tap" folder under the parent directory of
    ''' tpAppPath.Root.
    ''' </summary>
    Public Function IsTapManagerInstalled() As Boolean
        Dim tapMgrDir As String = System.IO.Path.GetDirectoryName(tpAppPath.Root)
        Dim tapMgrFullPath As String
        tapMgrFullPath = tapMgrDir & "\ZalvaRex Tap\Tap Manager.exe"

        If File.Exists(tapMgrFullPath) = True Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Runs every second. OK is enabled only while the box holds non-blank text.
    ''' </summary>
    Private Sub tmrGetiButton_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrGetiButton.Tick

        Dim x As Integer

        Dim ROMn(8) As Byte

        If txtiButton.Text.Trim <> "" Then
            btnOK.Enabled = True
        Else
            btnOK.Enabled = False
        End If

        ROMn(0) = 1
        ROMn(1) = 2
        ROMn(2) = 3
        ROMn(3) = 4
        ROMn(4) = 5
        ROMn(5) = 6
        ROMn(6) = 7
        ROMn(7) = 8


        ' Errors from the reader are swallowed, and the next tick simply polls again.
        Try
            'UPGRADE_WARNING: Couldn't resolve default property of object SHandle. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
            x = iBOpenSession("Any", SHandle, ROM)
            Select Case x
                ' Codes 6 and 7 both mean no usable reader, so the status image is reset and
                ' nothing is read.
                Case 7 'Triggered by MicroLanAlt1, System Protection error (SPE) - -at least one other program is accessing the USB iButton.
                    wrongiButton = False
                    PicBlueDotStatus.Image = My.Resources.BlueDotNothing
                    Exit Sub


                Case 6 ' Generated by MicrolanAlt1, there is no USB iButton plugged into the computer or the USB port needs to be reseated into the computer
                    wrongiButton = False
                    PicBlueDotStatus.Image = My.Resources.BlueDotNothing
                    Exit Sub

                Case 4, 5
                    wrongiButton = False
                    PicBlueDotStatus.Image = My.Resources.BlueDotOnly

                Case 1
                    PicBlueDotStatus.Image = My.Resources.BlueDotOnly


                    ' wrongiButton keeps this message to one showing while the same program button
                    ' stays on the reader. Any other result resets it.
                    If ROM(0) = 55 Then
                        If wrongiButton = False Then
                            wrongiButton = True
                            MsgBox("The Program iButton cannot be assigned to a user.", MsgBoxStyle.Exclamation)
                        End If
                        Exit Sub
                    End If

                    wrongiButton = False

                    txtiButton.Text = "11"
                    txtiButton.Text = ""

                    txtiButton.Text = FormatROMID(ROM, "", "", True)

                    Application.DoEvents()
                    Return

                Case Else
                    Exit Sub

            End Select

        Catch
        End Try


    End Sub


    Private Sub btnFromStn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub tmrFromStation_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrFromStation.Tick
        'Periodically check if a file has been downloaded from the Write-Protect program
        'Field1 contains an iButton number.
        'The iButton number should be used to display and save this Profile
        'A separate file will indicate the ProCode.

        If File.Exists(TPDataPath.Root & "iButton.int") Then

            ' Only the first line of the station file is used. The file is deleted only when its
            ' ID differs from the box. An equal ID leaves it to be re-read every 500 ms until OK
            ' or Cancel removes it.
            Dim objReader As New StreamReader(TPDataPath.Root & "iButton.int", System.Text.Encoding.UTF7)
            Dim strText As String = objReader.ReadToEnd
            'Field1 has the iButton number
            Dim field() As String = strText.Split(vbLf)
            objReader.Close()
            Dim StationiButtonNum As String = Trim(TPTrimNull(field(0)))
            If txtiButton.Text <> StationiButtonNum Then
                txtiButton.Text = StationiButtonNum
                File.Delete(TPDataPath.Root & "iButton.int")

            End If


        End If

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim helpDir As String = tpAppPath.Root & "\Help-Pro-Enterprise\Vetro\Vetro-iButtons.htm"
        ' The retail build reads its help from a separate folder.
        If tpSysInfo.Retail = True Then
            helpDir = tpAppPath.Root & "\Help-Retail\Vetro\Vetro-iButtons.htm"
        End If
        Try
            Process.Start("xdg-open", """" & helpDir.Replace("\", "/") & """")

        Catch
            MsgBox("Error opening the file: " & vbNewLine & vbNewLine & helpDir, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' SynchronizingObject is the form, so this runs on the UI thread and may touch controls.
    ''' </summary>
    Private Sub fswTap_Changed(ByVal sender As Object, ByVal e As System.IO.FileSystemEventArgs) Handles fswTap.Changed
        If IsTapMgrRunning() = True Then
            btnTapMgr.Visible = False
        Else
            btnTapMgr.Visible = True
        End If

        If CheckTapConnectionStatus() = True Then
            btnTapMgr.Enabled = False
        Else
            btnTapMgr.Enabled = True
        End If
    End Sub


    Public Function IsTapMgrRunning() As Boolean
        '----------------------------------------------------------------------------------------
        'CHECK IF THE TAP MANAGER ALREADY IS RUNNING
        '----------------------------------------------------------------------------------------

        Dim startInfo As New System.Diagnostics.ProcessStartInfo

        Dim listTapMgr() As System.Diagnostics.Process
        Dim TapMgr As System.Diagnostics.Process

        ' Returns True only when the process scan finds a process with this exact name.
        If System.Diagnostics.Process.GetProcessesByName("Tap Manager").Length > 0 Then

            ' One or more 'TapManager' processes are running.
            listTapMgr = System.Diagnostics.Process.GetProcesses()
            Dim i As Integer
            For i = 0 To listTapMgr.GetUpperBound(0)
                TapMgr = listTapMgr(i)
                If TapMgr.ProcessName = "Tap Manager" Then
                    Return True
                End If
            Next i

        Else
            'TapManager is not running
            Return False
        End If
    End Function
    Public Function CheckTapConnectionStatus() As Boolean
        ' A Static local in an instance method lives per dialog instance. The box is only
        ' overwritten when the tapped value changes, so a manual edit is not replaced by the same
        ' tap file every tick.
        Static CurrentValue As String

        'Check if the Tap is connected and if an iButton is tapped
        Dim TapFileDir As String = TPDataPath.Root & "Tap"
        Try
            'OK, the Tap directory is there so now check if the Tap is connected.
            'This file should store all the status messages of the Tap.
            Dim tapTempFile As String = TapFileDir & "\TapStatus.tmp"
            If File.Exists(tapTempFile) = True Then
                'It looks like the Tap has been connected but is it still connected?
                Dim tapMsgString As String

                tapMsgString = File.ReadAllText(tapTempFile)

                'Get the iButton number
                Dim iB As String
                ' This local iB shadows the profile's iButton field. Here it is the path of the
                ' tap file.
                iB = TapFileDir & "\iB.tmp"

                'If TapMsg contains "Connected" then read and display the iButton number.
                'If the string does not contain "Connected" then the Tap is not connected. Even if iButton.tmp exists.
                If tapMsgString.Contains("Connected") Then
                    'OK, The Tap is currently connected.
                    'Next should check if an iButton has been tapped.
                    'If you see the file Then read iButton.tmp
                    picTap.Image = My.Resources.Tap_ForProfileScreen

                    ' A missing tap file is created empty and is read on a later tick.
                    If File.Exists(iB) = False Then
                        File.WriteAllText(iB, "")
                    Else
                        tapMsgString = File.ReadAllText(iB)
                        If tapMsgString.Trim <> "" Then
                            If tapMsgString.Trim <> CurrentValue Then
                                txtiButton.Text = tapMsgString.Trim
                                CurrentValue = tapMsgString.Trim
                            End If

                        End If
                    End If
                    Return True
                Else
                    ' Without "Connected" in the status file, the tap file is cleared so a stale
                    ' ID is not picked up later.
                    tpDeleteiBfile()
                    picTap.Image = My.Resources.Tap_FadedForProfileScreen
                    Return False
                End If
            Else
                'Looks like the Tap has not been connected at all.
                picTap.Image = My.Resources.Tap_FadedForProfileScreen
                Return False

            End If

        Catch

            ' Any file error counts as not connected, which re-enables the Tap Manager button.
            Return False
        End Try
    End Function
    Private Sub btnTapMgr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTapMgr.Click
        Dim TapManStartinfo As New System.Diagnostics.ProcessStartInfo
        Dim appDir As String = Windows.Forms.Application.StartupPath
        Dim tapMgrDir As String = System.IO.Path.GetDirectoryName(appDir)

        TapManStartinfo.FileName = System.IO.Path.GetFullPath(tapMgrDir & "\ZalvaRex Tap\Tap Manager.exe")

        Dim listTapMgr() As System.Diagnostics.Process
        Dim TapMgr As System.Diagnostics.Process
        Dim TapMgrID As Integer

        If System.Diagnostics.Process.GetProcessesByName("Tap Manager").Length > 0 Then
            ' One or more 'TapManager' processes are running.
            listTapMgr = System.Diagnostics.Process.GetProcesses()
            Dim i As Integer
            For i = 0 To listTapMgr.GetUpperBound(0)
                TapMgr = listTapMgr(i)
                If TapMgr.ProcessName = "Tap Manager" Then
                    TapMgrID = TapMgr.Id
                    Exit For
                End If
            Next i
            ' An already running Tap Manager is brought to the front instead of starting a second
            ' one.
            AppActivate(TapMgrID)
        Else
            'We have to start the Tap Manager

            Try
                System.Diagnostics.Process.Start(TapManStartinfo)


            Catch ex As Exception
                MsgBox("Failed to launch the Tap Manager.", MsgBoxStyle.Exclamation)

            End Try

        End If

    End Sub

    Private Sub tmrTapWatch_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrTapWatch.Tick
        If IsTapManagerInstalled() = True Then
            If IsTapMgrRunning() = True Then
                btnTapMgr.Visible = False
            Else
                btnTapMgr.Visible = True
            End If

            If CheckTapConnectionStatus() = True Then
                btnTapMgr.Enabled = False
            Else
                btnTapMgr.Enabled = True
            End If

        Else
            btnTapMgr.Visible = False
        End If
    End Sub

    Private Sub txtiButton_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtiButton.TextChanged

    End Sub


    ''' <summary>
    ''' Text is upper-cased first so lower-case hex passes. Only the first 12 characters are checked
    ''' for hex, and 13 to 16 characters may follow. An empty box is accepted. Setting Cancel keeps
    ''' focus in the box.
    ''' </summary>
    Private Sub txtiButton_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtiButton.Validating

        If txtiButton.Text = "" Then
            Return
        End If
        txtiButton.Text = txtiButton.Text.ToUpper()
        If txtiButton.Text.Length < 12 Or txtiButton.Text.Length > 16 Then
            e.Cancel = True
            MessageBox.Show(ml_string(977, "The IButton box must have 12 to 16 hex digits or be empty."), "", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        For i As Integer = 0 To 11 'Check each of first 12 characters
            If Not listLegalHex.Contains(txtiButton.Text.Chars(i)) Then
                e.Cancel = True
                MessageBox.Show(ml_string(977, "The IButton box must have 12 to 16 hex digits or be empty.") _
                                   & ControlChars.Cr & ml_string(978, "Legal Hex characters are 0 to 9 and A to F"), _
                                "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If
        Next
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' Sixteen zeros pass validation and reduce to twelve zeros in OK, which accepts the entry
        ' without the duplicate lookup.
        txtiButton.Text = "0000000000000000"
    End Sub
End Class
