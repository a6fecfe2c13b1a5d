''' <summary>
''' View > Warnings: the signed-in user's warning thresholds (tblWarnings): for each total, whether
''' it is flagged, the hours above which it is, and the colour the transaction grid shows it in.
''' </summary>
Public Class DiaSetWarnings

    Private taWarnings As New DSTransactionTableAdapters.tblWarningsTableAdapter
    Private dtWarnings As New DSTransaction.tblWarningsDataTable
    ''' <summary>Column name endings in tblWarnings, in the grid's row order; Regular is Reg for Enable.</summary>
    Private ReadOnly valueNames() As String = {"Trans", "Daily", "Weekly", "Running", "Regular", "OT1", "OT2", "OT3"}
    Private ReadOnly enableNames() As String = {"Trans", "Daily", "Weekly", "Running", "Reg", "OT1", "OT2", "OT3"}
    ''' <summary>
    ''' Label for each grid row, also named in the validation message. All three arrays share the
    ''' grid's row index.
    ''' </summary>
    Private ReadOnly rowTexts() As String = {"Transaction total", "Daily total", "Weekly total", "Running total", "Regular time", "Overtime 1", "Overtime 2", "Overtime 3"}

    Private Sub DiaSetWarnings_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        taWarnings.FillByIdx(dtWarnings, tpLogin.IdxUser)
        For i As Integer = 0 To 7
            ' Each row starts unchecked, at 0 hours and with no colour. It keeps those defaults
            ' for any column that is null, or for every column when the user has no row yet.
            dgvWarnings.Rows.Add(rowTexts(i), False, 0D, "")
            If dtWarnings.Rows.Count > 0 Then
                Dim row As DataRow = dtWarnings.Rows(0)
                ' Column names are built from the arrays: for row 4 this reads EnableReg,
                ' ValueRegular and ColorRegular.
                If Not IsDBNull(row("Enable" & enableNames(i))) Then dgvWarnings.Rows(i).Cells("colEnable").Value = row("Enable" & enableNames(i))
                If Not IsDBNull(row("Value" & valueNames(i))) Then dgvWarnings.Rows(i).Cells("colValue").Value = CDec(row("Value" & valueNames(i)))
                ' The colour is kept as an ARGB integer and turned back into a Color here, and OK
                ' stores it again with ToArgb.
                If Not IsDBNull(row("Color" & valueNames(i))) Then dgvWarnings.Rows(i).Cells("colColor").Style.BackColor = Color.FromArgb(CInt(row("Color" & valueNames(i))))
            End If
        Next
    End Sub

    Private Sub dgvWarnings_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvWarnings.CellClick
        ' Clicks on the header row (index -1) and on any column but the colour column are ignored.
        If e.RowIndex < 0 OrElse dgvWarnings.Columns(e.ColumnIndex).Name <> "colColor" Then Exit Sub
        ColorDialog1.Color = dgvWarnings.Rows(e.RowIndex).Cells("colColor").Style.BackColor
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            dgvWarnings.Rows(e.RowIndex).Cells("colColor").Style.BackColor = ColorDialog1.Color
        End If
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' EndEdit commits a cell still being edited, so a value just typed is checked and saved.
        dgvWarnings.EndEdit()
        For i As Integer = 0 To 7
            ' OrElse stops before CDec when the text is not numeric. A blank or negative value on
            ' any row aborts before anything is written, while 0 passes.
            If Not IsNumeric(dgvWarnings.Rows(i).Cells("colValue").Value) OrElse CDec(dgvWarnings.Rows(i).Cells("colValue").Value) < 0 Then
                MessageBox.Show("Enter a number of hours (0 or more) for " & rowTexts(i) & ".", ml_string(940, "Please try again"), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
        Next
        Dim row As DataRow
        ' A user without a warnings row gets a new one, keyed by TPGENPRIMARYKEY and tied to
        ' tpLogin.IdxUser.
        If dtWarnings.Rows.Count = 0 Then
            row = dtWarnings.NewRow()
            row("idxWarning") = TPGENPRIMARYKEY()
            row("PtrAccessUser") = tpLogin.IdxUser
            dtWarnings.Rows.Add(row)
        Else
            row = dtWarnings.Rows(0)
        End If
        For i As Integer = 0 To 7
            row("Enable" & enableNames(i)) = (dgvWarnings.Rows(i).Cells("colEnable").Value = True)
            row("Value" & valueNames(i)) = CDec(dgvWarnings.Rows(i).Cells("colValue").Value)
            row("Color" & valueNames(i)) = dgvWarnings.Rows(i).Cells("colColor").Style.BackColor.ToArgb
        Next
        ' Update inserts the new row or writes the changed one back to tblWarnings.
        taWarnings.Update(dtWarnings)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
