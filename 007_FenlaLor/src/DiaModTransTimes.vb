Public Class DiaModTransTimes

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If nudDays.Value = 0 And nudMinutes.Value = 0 Then
            'set return value to cancel so calling sub can exit early if available options are all Cancel
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
        Else
            ' The caller reads these globals; btnOK's designer DialogResult is OK.
            tpAdjustMinutes = nudMinutes.Value
            tpAdjustDays = nudDays.Value
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Zeroing both keeps an earlier adjustment from carrying over.
        tpAdjustMinutes = 0
        tpAdjustDays = 0
        Me.Close()
    End Sub
End Class
