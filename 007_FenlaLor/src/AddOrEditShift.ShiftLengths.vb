Partial Public Class AddOrEditShift
    Inherits System.Windows.Forms.Form

    Dim enableLunches As Boolean, doneLoading As Boolean = False

    Public Sub SetShiftLengths(ByVal sender As Object, ByVal tag As Integer)
        ' The tag is set first, so the handlers below get a sender that already carries it.
        sender.tag = tag
        ShiftEnd_ValueChanged(sender, Nothing) 'Update the shift length

        If enableLunches Then LunchIn_ValueChanged(sender, Nothing)
        'If the lunches are shown, update the lunch duration also
        If enableLunches Then LunchOut_ValueChanged(sender, Nothing)
        'If the lunches are shown, update the lunch duration also
    End Sub

    Private Sub btnQuitCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuitCancel.Click
        Me.Close()
    End Sub

    Public Sub New(ByVal i As Double)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        idx = i
    End Sub

    Private Function anyCboxDay_click(ByVal sender As System.Object, ByVal e As System.EventArgs) As Boolean
        'Make the Copy button not visible if the specific day is not selected
        Dim i As Integer = CInt(sender.tag)
        ' Only day 0 shows or hides the Copy button, but every day returns its checked state.
        If listCboxDay(i).Checked() Then
            If i = 0 Then btnCopy.Visible = True
        Else
            If i = 0 Then btnCopy.Visible = False
        End If
        Return listCboxDay(i).Checked
    End Function

    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        Dim i As Integer
        ' The tab's tag holds the last day index, and the bound is inclusive. A non-numeric tag
        ' makes Integer.Parse throw. Only checked days are overwritten.
        For i = 0 To Integer.Parse(CStr(tabDailyShiftLunch.Tag))
            If listCboxDay(i).Checked() Then
                ' Day i gets day 0's time moved i days later; e.g. a Monday 08:00 start becomes
                ' Wednesday 08:00 for i = 2. Day 0 gets its own value back.
                listSbDay(i).Value = DateAdd(DateInterval.Day, i, listSbDay(0).Value)
                listLbDay(i).Value = DateAdd(DateInterval.Day, i, listLbDay(0).Value)
                listLeDay(i).Value = DateAdd(DateInterval.Day, i, listLeDay(0).Value)
                listSeDay(i).Value = DateAdd(DateInterval.Day, i, listSeDay(0).Value)
            End If
        Next
    End Sub

End Class
