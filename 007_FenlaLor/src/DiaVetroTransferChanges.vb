' Waits for a USB drive, then writes one employee setup file per configured time clock onto it and
' opens the transfer dialog. Load resets the flags, starts the polling timer, registers the
' AutoPlay-cancel message and shows gbNote only when several clocks exist. Each timer tick asks
' tpGetVetroDrive for a drive letter and treats an empty string as no drive. Once the user has
' pressed Continue (ReadOK_F), the tick reads the clock table and calls tpWriteEmployeeSetupFile
' once per clock. USBDriveRead_F keeps later ticks from repeating that work while the drive stays
' inserted.
Imports System.Runtime.InteropServices
Imports System.IO
Imports System.Data.OleDb
Imports System.Environment
Imports System.IO.StreamReader
Imports System.IO.File


Public Class DiaVetroTransferChanges
    ''' <summary>
    ''' Set when the setup files are written for the current insertion, and cleared whenever a tick
    ''' finds no drive, so only the first eligible tick does the writing.
    ''' </summary>
    Dim USBDriveRead_F As Boolean
    ''' <summary>
    ''' Refreshed on every tick and used as the root folder when the setup file paths are built.
    ''' </summary>
    Dim DriveLetter As String

    ''' <summary>
    ''' Set only by the Continue button and reset in Load, so no file is written until the user
    ''' confirms.
    ''' </summary>
    Dim ReadOK_F As Boolean = False

    ''' <summary>
    ''' Returns the system-wide message id for a named message, so this form and the shell share the
    ''' same id for the same name.
    ''' </summary>
    <DllImport("user32.dll", CharSet:=CharSet.Unicode, SetLastError:=True)> _
    Private Shared Function RegisterWindowMessage(ByVal lpString As String) As UInteger
    End Function

    ''' <summary>
    ''' Holds the id registered in Load and is compared against every incoming message in WndProc.
    ''' </summary>
    Dim g_QueryCanceLAutoPlay As UInteger = 0

    ''' <summary>
    ''' Answering the registered QueryCancelAutoPlay message with a result of 1 tells the shell to
    ''' cancel AutoPlay for the inserted drive. Every other message goes to the base class so the
    ''' form behaves normally.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As Message)
        ' When the user inserts a tpVetroMod, Windows sends this in response ...
        If m.Msg = g_QueryCanceLAutoPlay Then
            m.Result = New IntPtr(1)
        Else
            MyBase.WndProc(m)
        End If
    End Sub



    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sets the Cancel result before closing so the caller of ShowDialog can tell that the user
    ''' cancelled.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Polls for the drive. When a drive is present and the user has confirmed, it writes every
    ''' clock's file, shows the transfer dialog modally and then closes this dialog.
    ''' </summary>
    Private Sub tmrTransfer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrTransfer.Tick
        'This event tests to see if a USB drive has been inserted.
        Dim dtbl4520 As DataTable
        Dim tbl4520TableAdapter As New FenlaLor.dstpNetworkTableAdapters.tbl4520TableAdapter
        Dim FileName As String
        Dim DiaUSBAllTransfer As New DiaUSBAllTransfers
        Dim DeviceCount As Integer
        '------------------------------------------------------------------------------------

        'Check to see if there are any tpVetroMod drives connected (and get the correct tpVetroMod deives drive letter...
        DriveLetter = tpGetVetroDrive()

        If DriveLetter <> "" Then

            'A tpVetroMod drive is inserted....
            btnContinue.Enabled = True
            lblUSBDriveMsg.Text = "A ZalvaRex Drive is inserted."

            'Writing the files.....
            If ReadOK_F = True Then
                lblUSBDriveMsg.Visible = False
                ' Lets the hidden label repaint before the file writing and message boxes block
                ' the UI thread.
                Application.DoEvents()
                '---------------------------------------------------------------
                'The employee configuration files are generated here....
                If USBDriveRead_F = False Then

                    ' Set before any writing because the timer keeps ticking while MsgBox and
                    ' ShowDialog run their modal loops, and a second tick must not start another
                    ' write.
                    USBDriveRead_F = True
                    dtbl4520 = tbl4520TableAdapter.GetData

                    ' The clock table is read again here instead of reusing the Load result, so
                    ' the count reflects the current data.
                    DeviceCount = dtbl4520.Rows.Count
                    If DeviceCount = 0 Then
                        MsgBox("There are no Vetro time clocks currently setup." & vbCrLf & vbCrLf & _
                                  "Use the Vetro Setup Wizard is add a Vetro clock to this system.", _
                          MsgBoxStyle.Information)
                        Close()
                    ElseIf DeviceCount = 1 Then
                        Dim tpClockSerialNumber As String
                        tpClockSerialNumber = dtbl4520.Rows(0)("SerialNumber")
                        ' Takes the six characters at positions 5 through 10. For example, serial
                        ' "ABCDE123456XY" gives "123456" and the file V123456.TPS on the drive. A
                        ' serial shorter than 11 characters makes Substring throw.
                        tpClockSerialNumber = tpClockSerialNumber.Substring(5, 6)

                        'Get the file name V123456.TPS coming out of the clock info...
                        FileName = Path.Combine(DriveLetter, "V" & tpClockSerialNumber & ".TPS")

                        'Call the write the setup file function for my one clock
                        If tpWriteEmployeeSetupFile(FileName) Then
                            ' ShowDialog blocks until the transfer dialog closes; only then is it
                            ' disposed and this dialog closed.
                            DiaUSBAllTransfer.ShowDialog()               'Open up the transfer qor...
                            DiaUSBAllTransfer.Dispose()
                            Me.Close()
                        Else
                            MsgBox("Creating the setup file was unsuccessful!", _
                              MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
                            Me.Close()
                        End If

                    ElseIf DeviceCount > 1 Then

                        ' Each clock gets its own file. The first failure names that clock by
                        ' LogicalName and closes without showing the transfer dialog, and files
                        ' already written for earlier clocks stay on the drive.
                        Dim RowCount As Integer = dtbl4520.Rows.Count
                        Dim i As Integer
                        Dim tpClockSerialNumber As String
                        For i = 0 To RowCount - 1

                            tpClockSerialNumber = dtbl4520.Rows(i)("SerialNumber")
                            tpClockSerialNumber = tpClockSerialNumber.Substring(5, 6)


                            'Get the file name V123456.TPS coming out of the clock info...
                            FileName = Path.Combine(DriveLetter, "V" & tpClockSerialNumber & ".TPS")


                            ' A successful write falls through to the next clock.
                            If tpWriteEmployeeSetupFile(FileName) = True Then
                            Else
                                Dim LogicalName As String

                                LogicalName = dtbl4520.Rows(i)("LogicalName")
                                MsgBox("There was an error creating a setup file for the Vetro clock " & LogicalName & " !", _
                                  MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
                                Me.Close()
                                ' Exit Sub is needed because Close does not stop the loop or the
                                ' code after it.
                                Exit Sub
                            End If
                        Next
                        DiaUSBAllTransfer.ShowDialog()               'Open up the transfer qor...
                        DiaUSBAllTransfer.Dispose()
                        Me.Close()
                    End If

                    USBDriveRead_F = True

                    '-------------------------------------------------------------------
                End If
            End If
        Else

            'The tpVetroMod drive is not inserted....
            btnContinue.Enabled = False
            lblUSBDriveMsg.Text = "Insert a ZalvaRex USB drive."
            lblUSBDriveMsg.Visible = True
            ' Clearing the flag on removal means a later insertion writes the files again.
            USBDriveRead_F = False
        End If

    End Sub

    ''' <summary>
    ''' Prepares the dialog before the first tick: flags are reset, polling starts, the AutoPlay
    ''' message is registered and the clock count decides whether gbNote is shown.
    ''' </summary>
    Private Sub DiaVetroTransferChanges_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim dtbl4520 As DataTable
        Dim tbl4520TableAdapter As New FenlaLor.dstpNetworkTableAdapters.tbl4520TableAdapter

        USBDriveRead_F = False
        tmrTransfer.Enabled = True
        ReadOK_F = False
        gbNote.Visible = False

        '----------------------------------------------------------
        'Turns off the autoplay to stop the autoplay from occuring upon insertion of a USB Drive.....
        g_QueryCanceLAutoPlay = RegisterWindowMessage("QueryCancelAutoPlay")


        dtbl4520 = tbl4520TableAdapter.GetData

        Dim DeviceCount As Integer
        DeviceCount = dtbl4520.Rows.Count
        If DeviceCount = 0 Then
            MsgBox("There are no Vetro time clocks currently setup." & vbCrLf & vbCrLf & _
                      "Use the Vetro Setup Wizard is add a Vetro clock to this system.", _
              MsgBoxStyle.Information)
            Close()
        ElseIf DeviceCount = 1 Then
            gbNote.Visible = False
        ElseIf DeviceCount > 1 Then
            gbNote.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Creates or overwrites the file and writes one line per active employee with a UserID and a
    ''' 16-character iButton, then a terminator line. Returns False when the user declines to skip
    ''' an invalid record or when there are no profile rows. Exceptions reach the caller after
    ''' Finally closes the file.
    ''' </summary>
    Public Function tpWriteEmployeeSetupFile(ByVal SetupFileName As String) As Boolean


        Dim dtblEmployeeProfiles As DataTable
        Dim tblEmployeeProfileTableAdapter As New FenlaLor.DSProfileTableAdapters.tblProfileTableAdapter
        Dim strTimeClockNetworkEnable As String     'The tpVetroMod time clock enable field....
        Dim strZalvaRexUserNumber As Integer   'The actual userid in ZalvaRex of the user....
        Dim strTimeClockNetworkiButtonSerialNumber As String       'The tpVetroMod NetworkiButton field...
        Dim strTimeClockNetworkUserName As String              'The tpVetroMod username....

        Dim i As Integer, TPrint As Integer
        Dim str As String
        ' The result stays True unless one of the early Return False paths runs.
        tpWriteEmployeeSetupFile = True

        Dim swSetupFile As StreamWriter

        'Now creat the file.....
        swSetupFile = File.CreateText(SetupFileName)
        Try

        ' Points the adapter at the data source that TPChangeDatabaseDataSource builds from the
        ' configured connection string and TPDataPath.Database.
        tblEmployeeProfileTableAdapter.Connection.ConnectionString = TPUtilityMod.TPChangeDatabaseDataSource(My.Settings.Item("ZalvaRexConnectionString"), TPRegistryMod.TPDataPath.Database)

        dtblEmployeeProfiles = tblEmployeeProfileTableAdapter.GetData             'Load up the Employee Profile data table.....

        ' With zero rows the file is still created on the drive, but nothing is written to it.
        If dtblEmployeeProfiles.Rows.Count > 0 Then  'If there are employee data records....

            'Loading all the employee setups to the setup file.....
            For i = 0 To (dtblEmployeeProfiles.Rows.Count - 1)
                'Write empployee records here.....
                With dtblEmployeeProfiles.Rows(i)

                    'Validate the employee data before writing the fields.....
                    If IsDBNull(.Item("UserID")) = True Then
                        'Record is invalid because it has no userID, skip this record....
                        TPrint = MsgBox("The User ID for employee:" & vbCrLf & vbCrLf & _
                              .Item("NameDisplay") & vbCrLf & vbCrLf & "Is invalid!" & vbCrLf & _
                              vbCrLf & "Do you want skip this employee and continue?", _
                              MsgBoxStyle.Question + MsgBoxStyle.YesNo)

                        ' Yes skips the record. No abandons the whole file, and the lines written
                        ' so far remain in it once it is closed.
                        If TPrint = MsgBoxResult.No Then
                            swSetupFile.Close()
                            Return False
                        End If
                    Else

                        ' Inactive employees are skipped without any prompt.
                        If .Item("Active") = True Then

                            strZalvaRexUserNumber = dtblEmployeeProfiles.Rows(i).Item("UserID")
                            strTimeClockNetworkUserName = dtblEmployeeProfiles.Rows(i).Item("NameDisplay")
                            strTimeClockNetworkiButtonSerialNumber = dtblEmployeeProfiles.Rows(i).Item("iButton")

                            'Load up the iButton Number and check it........
                            If strTimeClockNetworkiButtonSerialNumber.Length = 12 Then
                                ' A 12-character serial is wrapped with the iButtonCS value in
                                ' front and the iButtonFamily value behind; if each of those holds
                                ' two characters, the result has 16.
                                strTimeClockNetworkiButtonSerialNumber = .Item("iButtonCS") & strTimeClockNetworkiButtonSerialNumber & .Item("iButtonFamily")
                            End If

                            If strTimeClockNetworkiButtonSerialNumber.Trim = "" Then
                                ' A blank iButton becomes sixteen zeros, which passes the length
                                ' check below.
                                strTimeClockNetworkiButtonSerialNumber = "0000000000000000"
                            End If

                            ' Any value that is still not 16 characters long after these steps
                            ' prompts the user; Yes skips the employee through Continue For.
                            If strTimeClockNetworkiButtonSerialNumber.Length <> 16 Then
                                'Record is invalid because its iButton number is invalid, skip this record....
                                TPrint = MsgBox("The iButton Number for employee:" & vbCrLf & vbCrLf & _
                                      .Item("NameDisplay") & vbCrLf & vbCrLf & "Is invalid!" & vbCrLf & _
                                      vbCrLf & "Do you want skip this employee and continue?", _
                                      MsgBoxStyle.Question + MsgBoxStyle.YesNo)

                                If TPrint = MsgBoxResult.No Then
                                    swSetupFile.Close()
                                    Return False
                                End If
                                Continue For
                            End If


                            'Write out the field values..............
                            If dtblEmployeeProfiles.Rows(i).Item("IDEnable") = True Then
                                strTimeClockNetworkEnable = "1"
                            Else
                                strTimeClockNetworkEnable = "0"
                            End If

                            ' For IDEnable True, UserID 42 and name "Ann Lee" with a blank
                            ' iButton, this writes 1,0042,0000000000000000,"Ann Lee" with the name
                            ' padded by 13 spaces to 20 characters inside the quotes.
                            swSetupFile.WriteLine(strTimeClockNetworkEnable & "," & _
                                                    strZalvaRexUserNumber.ToString.PadLeft(4, "0") & "," & _
                                                    strTimeClockNetworkiButtonSerialNumber & "," & _
                                                    Chr(34) & strTimeClockNetworkUserName.PadRight(20, " ") & Chr(34))

                        End If


                    End If
                End With
            Next

            'Write the last line of the file..............
            str = "99:Y"
            ' The terminator "99:Y" is padded with 42 spaces to a fixed 46-character line.
            str = str.PadRight(46, " ")
            swSetupFile.WriteLine(str)

            'Close the setup file....
            swSetupFile.Close()
        Else

            swSetupFile.Close()
            MsgBox("There are no active employees setup in ZalvaRex Central to transfer to the clocks.", MsgBoxStyle.Information)
            Return False
        End If
        Finally
            ' Closes the writer on every path, including exceptions thrown while reading or
            ' writing.
            swSetupFile.Close()
        End Try
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContinue.Click
        ' The button is enabled only while a drive is detected; the next tick that still sees the
        ' drive does the writing.
        ReadOK_F = True
    End Sub

    Private Sub lblUSBDriveMsg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblUSBDriveMsg.Click

    End Sub
End Class
