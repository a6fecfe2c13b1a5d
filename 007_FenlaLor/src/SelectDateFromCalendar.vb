''' <summary>
''' Date picker dialog: opens on the date passed in and hands back the date clicked when closed with OK.
''' </summary>
Public Class SelectDateFromCalendar

    Public Overloads Function ShowDialog(ByVal startDate As Date, ByRef selectedDate As Date) As DialogResult
        If startDate >= calDate.MinDate AndAlso startDate <= calDate.MaxDate Then
            calDate.SetDate(startDate)
        End If
        Dim result As DialogResult = MyBase.ShowDialog()
        If result = Windows.Forms.DialogResult.OK Then selectedDate = calDate.SelectionStart.Date
        Return result
    End Function

    Private Sub calDate_DateSelected(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles calDate.DateSelected
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

End Class
