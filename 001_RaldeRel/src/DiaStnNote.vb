''' <summary>
''' Edits the note of the station at StnIndex in tp2830: loading fills TxtNote from it, OK writes it
''' back, and Cancel discards the edits.
''' </summary>
Public Class DiaStnNote

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        tp2830(StnIndex).Note = TxtNote.Text
        ' Runs after the assignment, so UpdateStationInfo sees the edited note.
        UpdateStationInfo(tp2830(StnIndex))
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub DiaStnNote_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TxtNote.Text = tp2830(StnIndex).Note
    End Sub
End Class
