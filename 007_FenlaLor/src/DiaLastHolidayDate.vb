''' <summary>
''' Shows and saves the LastHolidayInsertion date held in the first row of the system table. Load
''' fills that table, keeps it in dtSys and seeds the date picker. OK writes the picked date back
''' through the same table adapter, while Cancel closes without saving.
''' </summary>
Public Class DiaLastHolidayDate

    Private dtSys As DataTable

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Without a system row the date is not stored: a bare row would lack the settings that
        ' the start reads from it.
        If dtSys.Rows.Count > 0 Then
            dtSys.Rows(0).Item("LastHolidayInsertion") = dtpLastDate.Value
            taSys.Update(dtSys)
        End If
        DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub DiaLastHolidayDate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Get last holiday application date.
        taSys.Fill(DsTransCalc.tblSystem)
        dtSys = DsTransCalc.tblSystem

        ' The default is 32 days before today; it is kept when there is no system row or the
        ' stored value is not a date.
        Dim dteLastDate As Date = DateAdd(DateInterval.Day, -32, Now.Date)

        If dtSys.Rows.Count > 0 Then
            If IsDate(dtSys.Rows(0).Item("LastHolidayInsertion")) Then
                dteLastDate = dtSys.Rows(0).Item("LastHolidayInsertion")
                ' Dropping the time part keeps only the day.
                dteLastDate = dteLastDate.Date
            End If
        End If
        dtpLastDate.Value = dteLastDate

        ' Only Australian setups replace the note texts.
        If tpSysInfo.Australian Then
            lblNote.Text = ml_string(1099, "This process will insert holiday time based on the public holidays listed in the public holiday schedule.  Holiday time will only be inserted for those profiles whose pay type qualifies for public holiday pay.")
            lblNote2.Text = ml_string(1100, "Any holidays in the public holiday schedule prior to the above date will not be inserted.")
        End If

    End Sub

End Class
