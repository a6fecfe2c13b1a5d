''' <summary>
''' Shows a past pay period's start and end dates for change; GetDates returns the dates chosen
''' (start, end), and DialogResult tells whether they were accepted.
''' </summary>
Public Class SelectStartAndEndDates

    Public Sub New(ByVal periodName As String, ByVal startDate As Date, ByVal endDate As Date)
        InitializeComponent()
        Me.Text = "Change the dates of " & periodName
        dtpStart.Value = startDate
        dtpEnd.Value = endDate
    End Sub

    ''' <summary>
    ''' Blocks until the dialog closes. After Cancel the dates passed in come back unchanged.
    ''' </summary>
    Public Function GetDates() As Date()
        Me.ShowDialog()
        Return New Date() {dtpStart.Value.Date, dtpEnd.Value.Date}
    End Function

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If dtpEnd.Value.Date < dtpStart.Value.Date Then
            MessageBox.Show("The end date must not be before the start date.", ml_string(940, "Please try again"), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
