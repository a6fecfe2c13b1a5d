' Handles the quit/cancel button: when idx is 0 it deletes the six day-part rows named by the
' current overtime record's ptrDayPart1 to ptrDayPart6 fields, then closes the form.
Partial Public Class AddOrEditOvertime
    Inherits System.Windows.Forms.Form

    Private Sub btnQuitCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuitCancel.Click
        Dim taDayParts As New DSSetupTableAdapters.tblDayPartsTableAdapter

        'Check to See if Accept or Cancel
        If idx = 0 Then
            'Cancel = Delete any DayParts that were added
            taDayParts.DeleteDayPart(bsTblOvertime.Current("ptrDayPart1"))
            taDayParts.DeleteDayPart(bsTblOvertime.Current("ptrDayPart2"))
            taDayParts.DeleteDayPart(bsTblOvertime.Current("ptrDayPart3"))
            taDayParts.DeleteDayPart(bsTblOvertime.Current("ptrDayPart4"))
            taDayParts.DeleteDayPart(bsTblOvertime.Current("ptrDayPart5"))
            taDayParts.DeleteDayPart(bsTblOvertime.Current("ptrDayPart6"))
        End If
        ' Close runs whatever idx holds, so any nonzero idx only closes the form and deletes
        ' nothing.
        Me.Close()
    End Sub

End Class
