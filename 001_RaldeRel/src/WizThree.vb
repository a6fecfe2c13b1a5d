''' <summary>
''' Lists the machine's logical drives in a combo box so the user can pick a removable drive, then
''' writes the pending records to a fixed-name file on it. A timer rebuilds the list when the number
''' of drives changes. The registered AutoPlay query message is answered, so plugging in a stick
''' does not start the shell's AutoPlay. Next, Prev and Cancel close the form with Yes, No and
''' Cancel for the calling code to act on.
''' </summary>
Public Class WizThree
    Dim tpNofDrives2 As Integer
    Private Declare Unicode Function RegisterWindowMessage Lib "user32.dll" _
    Alias "RegisterWindowMessage" (ByVal lpString As String) As UInt32
    Dim g_QueryCanceLAutoPlay As UInt32 = 0

    Private Shared Function ShowWindow(ByVal hwnd As Integer, ByVal nCmdShow As Integer) As Integer
    End Function

    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        ' A non-zero Result for the registered AutoPlay query tells the shell to cancel AutoPlay;
        ' all other messages take the normal path.
        If (m.Msg = g_QueryCanceLAutoPlay) Then
            m.Result = New IntPtr(1)
        Else
            MyBase.WndProc(m)
        End If
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub WizTwo2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim I As Object
        Dim PresentDrives() As String

        CBoxDrives.Items.Clear()

        PresentDrives = DriveFolders.GetLogicalDrives()
        ' The drive count is kept for the timer, which rebuilds the list only when this number
        ' changes.
        tpNofDrives2 = PresentDrives.GetUpperBound(0) + 1

        For Each PresentDrive As String In PresentDrives
            CBoxDrives.Items.Add(PresentDrive)
        Next

        ' Defaults to the second entry when there is one; the loop below overrides it when an item exactly equals
        ' ImportPath, and the last match wins.
        CBoxDrives.SelectedIndex = Math.Min(1, CBoxDrives.Items.Count - 1)

        For I = 0 To CBoxDrives.Items.Count - 1
            If CBoxDrives.Items(I) = norviVexMod.tpSettings.ImportPath Then
                CBoxDrives.SelectedIndex = I
            End If
        Next

        g_QueryCanceLAutoPlay = RegisterWindowMessage("QueryCancelAutoPlay")
    End Sub

    Private Sub TimerUSBPresent_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerUSBPresent.Tick
        Dim PresentDrives() As String
        Dim NofDrives, PresentDrive

        PresentDrives = DriveFolders.GetLogicalDrives()
        NofDrives = PresentDrives.GetUpperBound(0) + 1

        ' A change is detected by count alone. For example, with C:\ and D:\ present, a new stick
        ' makes 3 against 2, so the list is rebuilt. The selection then falls back to index Min(1,
        ' 2) = 1, not to the ImportPath match.
        If NofDrives <> tpNofDrives2 Then
            tpNofDrives2 = NofDrives
            CBoxDrives.Items.Clear()

            For Each PresentDrive In PresentDrives
                CBoxDrives.Items.Add(PresentDrive)
            Next
            CBoxDrives.SelectedIndex = Math.Min(1, CBoxDrives.Items.Count - 1)
        End If
    End Sub

    Private Sub BtnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNext.Click
        Dim TempFile As Object
        norviVexMod.USBDriveLetter = CBoxDrives.SelectedItem

        If norviVexMod.CurrentDriveType(norviVexMod.USBDriveLetter) = "Removable" Then
            ' The selected item is used as a directory prefix with nothing inserted between it and
            ' the file name. Records is then cleared and Yes returned. Any other drive type leaves
            ' the form open.
            TempFile = norviVexMod.USBDriveLetter & "X0000000.TPI"
            tpASCIIFileMod.tpWriteFile(TempFile, norviVexMod.Records)
            norviVexMod.Records = Nothing
            Me.DialogResult = System.Windows.Forms.DialogResult.Yes
            Me.Close()
        Else
            MsgBox("The selected drive is not a USB drive", MsgBoxStyle.Exclamation)
        End If

    End Sub

    Private Sub BtnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrev.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.No
        Me.Close()
    End Sub
End Class
