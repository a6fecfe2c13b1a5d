''' <summary>
''' A dialog for trying out the daylight-saving adjustment. On load it shows this year's
''' daylight-saving start and end for the machine's time zone. The button joins the picked date and
''' time into one string and passes it, with 1, to norviVexMod.tpAdjustforDayLightSavings. OK and
''' Cancel set the dialog result before closing, so a ShowDialog caller can read which button closed
''' it.
''' </summary>
Public Class DiaTestDayLight

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim DaDate As String
        ' DTDate gives only the date part and DTTime only the time part. HH is the 24-hour clock,
        ' e.g. "March 09, 2025 02:30".
        DaDate = Format(DTDate.Value, "MMMM dd, yyyy") & " " & Format(DTTime.Value, "HH:mm")
        norviVexMod.tpAdjustforDayLightSavings(DaDate, 1)
    End Sub

    Private Sub DateTimePicker2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DTTime.ValueChanged

    End Sub

    Private Sub DiaTestDayLight_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ThisYEar As Integer = Now.Year
        Dim dlt As System.Globalization.DaylightTime = TimeZone.CurrentTimeZone.GetDaylightChanges(ThisYEar)
        LblBegin.Text = Format(dlt.Start, "yyyy-MM-dd h:mm")
        LblEnd.Text = Format(dlt.End, "yyyy-MM-dd h:mm")

    End Sub
End Class
