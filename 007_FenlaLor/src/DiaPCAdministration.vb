''' <summary>
''' Dialog for editing the password settings of the tbl2700 rows, loaded through ta2700, and for
''' removing listed licences. On load, the first row's EnablePassword and Password fill the
''' controls. If the table is empty, the dialog shows a message and closes. OK saves pending
''' changes, refills the table, copies the checkbox and text into every row, and saves again.
''' </summary>
Public Class DiaPCAdministration
    Dim dt2700 As DataTable
    Dim row2700 As DataRow
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' Persists removals made through bs2700 before the refill.
        ta2700.Update(CType(dt2700, dstpNetwork.tbl2700DataTable))
        ta2700.Fill(DstpNetwork.tbl2700)
        ' Every row receives the same flag and password, not only the first row shown at load.
        For row_index As Integer = 0 To dt2700.Rows.Count - 1
            row2700 = dt2700.Rows(row_index)
            With row2700
                .Item("EnablePassword") = cboxEnablePassword.Checked
                .Item("Password") = txtPassword.Text
            End With
        Next
        ta2700.Update(CType(dt2700, dstpNetwork.tbl2700DataTable))
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub cboxEnablePassword_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxEnablePassword.CheckedChanged
        If cboxEnablePassword.Checked Then gboxPassword.Visible = True Else gboxPassword.Visible = False
    End Sub

    Private Sub DiaPCAdministration_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ta2700.Fill(DstpNetwork.tbl2700)
        dt2700 = DstpNetwork.tbl2700
        If dt2700.Rows.Count > 0 Then
            row2700 = dt2700.Rows(0)
            ' When the flag is off, txtPassword is not filled, so OK writes its current text to
            ' all rows.
            If CBool(row2700.Item("EnablePassword")) Then
                cboxEnablePassword.Checked = True
                gboxPassword.Visible = True
                txtPassword.Text = CStr(row2700.Item("Password"))
            Else
                cboxEnablePassword.Checked = False
                gboxPassword.Visible = False
            End If
        Else
            MsgBox(MLString.ml_string(1102, "There are no ZalvaRex PC products registered!"), MsgBoxStyle.Exclamation)
            Close()
        End If
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        Dim resp As MsgBoxResult = MsgBox(MLString.ml_string(1103, "Are you sure you want to remove this licence of ZalvaRex PC?"), MsgBoxStyle.Question + MsgBoxStyle.YesNo)
        ' Removing through the binding source deletes the row only in memory. The database changes
        ' only when OK calls Update.
        If resp = MsgBoxResult.Yes AndAlso dgvLicence.SelectedRows.Count > 0 Then bs2700.Remove(dgvLicence.SelectedRows(0).DataBoundItem)
    End Sub
End Class
