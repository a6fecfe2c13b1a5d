Partial Public Class ModifyInsertedTimeAmount
    Inherits FenlaLor.InsertTimeAmountSuperClass

    ''' <summary>
    ''' Picks another date for the time amount; its time of day stays.
    ''' </summary>
    Private Sub lblCalendar_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim calendarForm As New SelectDateFromCalendar
        Dim selectedDate As Date
        If calendarForm.ShowDialog(transDate, selectedDate) = DialogResult.OK Then
            transDate = selectedDate.Date.Add(transDate.TimeOfDay)
            lblTransDateValue.Text = transDate.ToShortDateString
        End If
    End Sub

    ''' <summary>
    ''' Reads the form into transDate and timeAmount (signed by lblPM) and sets changesMadeInForm when
    ''' any of them, the note, the type or a pointer differs from what was loaded.
    ''' </summary>
    Private Sub wereChangesMade()
        transDate = transDate.Date.Add(New TimeSpan(dtpTransTime.Value.Hour, dtpTransTime.Value.Minute, 0))
        timeAmount = CInt(nudTimeAmount.Value * 60)
        If lblPM.Text = "-" Then timeAmount = -timeAmount

        changesMadeInForm = timeAmount <> origTimeAmount _
            OrElse Format(transDate, "yyyy-MM-dd HH:mm") <> Format(origTransDate, "yyyy-MM-dd HH:mm") _
            OrElse txtNote.Text <> origNote _
            OrElse TPReturnTransTypeIndex(cboxTransactionType.Text) <> origTransType _
            OrElse Double.Parse(taTblCompany.GetIdxByName(cboxPtrCompany.Text)) <> origPtrCompany _
            OrElse Double.Parse(taTblLocation.GetIdxByName(cboxPtrLocation.Text)) <> origPtrLocation _
            OrElse Double.Parse(taTblDepartment.GetIdxByName(cboxPtrDepartment.Text)) <> origPtrDepartment _
            OrElse Double.Parse(taTblShift.GetIdxByName(cboxPtrShift.Text)) <> origPtrShift
    End Sub

End Class
