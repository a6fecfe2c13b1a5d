' Wizard step that shows a running clock and, on Next, builds the new station's fixed-width
' records into Records before closing with DialogResult Yes; Prev and Cancel close with No and
' Cancel instead. While it runs, it answers the shell's registered QueryCancelAutoPlay message so
' AutoPlay is suppressed. The message ID is registered in Load, so that message is only matched
' after the form has loaded.
Imports System.Runtime.InteropServices.Marshal

Public Class WizTwo
    Private Declare Unicode Function RegisterWindowMessage Lib "user32.dll" (ByVal lpString As String) As UInt32
    Private Shared Function ShowWindow(ByVal hwnd As Int32, ByVal nCmdShow As Int32) As Int32
    End Function
    ''' <summary>
    ''' Holds the ID returned by RegisterWindowMessage; it stays 0 until Load runs.
    ''' </summary>
    Dim g_QueryCanceLAutoPlay As UInt32 = 0

    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        If m.Msg = g_QueryCanceLAutoPlay Then
            ' A nonzero result tells the shell to cancel AutoPlay.
            m.Result = 1
        Else
            MyBase.WndProc(m)
        End If
    End Sub

    Private Sub TimerCurrent_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LblNow.Text = Format(Now(), "MMM dd, yyyy h:mm:ss tt")
    End Sub

    Private Sub BtnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNext.Click
        CreateNewStationFile()
        Me.DialogResult = Windows.Forms.DialogResult.Yes
        Me.Close()
    End Sub

    Private Sub WizDateTime_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LblNow.Text = Format(Now(), "MMM d, yyyy h:mm:ss tt")
        g_QueryCanceLAutoPlay = RegisterWindowMessage("QueryCancelAutoPlay")
    End Sub

    Sub CreateNewStationFile()
        Dim NewRecord As String
        Dim RestartDate As Date
        Dim RestartDateStr As String

        ' Each field is a two-character tag, a colon, a value padded to 17 characters and a "+"
        ' terminator. PadRight does not truncate longer values.
        NewRecord = "24:" & tpTmpStation.PadRight(17, " ") & "+"
        NewRecord = NewRecord & "25:" & tpTmpCompany.PadRight(17, " ") & "+"

        ' The restart time comes either from the clock or from the date picker joined with the
        ' time picker, and is dropped to minute precision.
        If RBCurrentDateTime.Checked Then
            RestartDate = CDate(tpAdjustforDayLightSavings(Format(Now(), "yyyy/MM/dd HH:mm"), -1))
            ' For example, an adjusted 2024/03/05 14:07 becomes "2403051407".
            RestartDateStr = Format(RestartDate, "yyMMddHHmm")
        Else
            'Update the time
            RestartDate = CDate(tpAdjustforDayLightSavings(Format(DTPDate.Value, "yyyy/MM/dd") & " " & Format(DTPTime.Value, "HH:mm"), -1))
            RestartDateStr = Format(RestartDate, "yyMMddHHmm")
        End If

        NewRecord = NewRecord & "03:" & RestartDateStr.PadRight(17, " ") & "+"
        NewRecord = NewRecord & "04:                 +"
        NewRecord = NewRecord & "99:Y                +"

        ' The trailing "+" makes Split return six entries, the last one empty.
        Records = NewRecord.Split("+")
    End Sub

    Private Sub BtnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrev.Click
        Me.DialogResult = Windows.Forms.DialogResult.No
        Me.Close()
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub TimerCurrent_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerCurrent.Tick
        LblNow.Text = Format(Now(), "MMM d, yyyy h:mm:ss tt")
    End Sub
End Class
