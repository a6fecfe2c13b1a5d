''' <summary>
''' Dialog that lists holiday schedules from tblHolidays and lets the user add, edit or delete them.
''' Load and every add, edit or delete end in ShowAllHolidays, which refills and sorts the table so
''' the list reflects the database. Add and edit share CallAddOrEdit, passing 0 or the current row's
''' idxHoliday to AddOrEditHolidays. Deletion is refused while any profile still uses the schedule.
''' </summary>
Public Class WizHoliday

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub WizHoliday_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Call ShowAllHolidays()
    End Sub

    Private Sub ShowAllHolidays()
        taHolidays.FillAndSort(DSSetup.tblHolidays)

        If lboxHolidaysNames.Items.Count > 0 Then
            ' Clears the selection on the first item after a refill, so edit and delete do nothing
            ' until the user picks a schedule.
            lboxHolidaysNames.SetSelected(0, False)
        End If
    End Sub

    Private Sub btnAddHolidays_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddHolidays.Click
        ' Passes 0 where edit passes the selected row's idxHoliday.
        Call CallAddOrEdit(0)
    End Sub

    Private Sub btnEditHolidays_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditHolidays.Click
        If lboxHolidaysNames.SelectedIndex = -1 OrElse bsHolidays.Current Is Nothing Then Exit Sub
        Call CallAddOrEdit(bsHolidays.Current("idxHoliday"))
    End Sub

    Private Sub CallAddOrEdit(ByRef idx As Double)
        Dim frmHol As New AddOrEditHolidays(idx)
        ' The dialog result is not checked, so the list is refreshed whether the user saved or
        ' cancelled.
        Dim res As System.Windows.Forms.DialogResult = frmHol.ShowDialog()

        Call ShowAllHolidays()
    End Sub

    Private Sub btnDeleteHolidays_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteHolidays.Click

        Dim curRow As Integer
        Dim msg As String
        Dim countHoliday As Integer = 0

        If lboxHolidaysNames.SelectedIndex = -1 OrElse bsHolidays.Current Is Nothing Then Exit Sub
        Call taProfile.Fill(DSSetup.tblProfile)
        ' A count above zero means at least one profile refers to this idxHoliday, so the row is
        ' kept.
        If taProfile.GetCountHoliday(bsHolidays.Current("idxHoliday")) > countHoliday Then
            MsgBox(ml_string(1262, "This Holiday Schedule is currently assigned to one or more profiles.") & vbNewLine & vbNewLine & ml_string(1263, "In order to delete this schedule the associated profiles need to be assigned a different holiday schedule."), MsgBoxStyle.Exclamation)
        Else

            ' The list index is used as the row position in tblHolidays, relying on the list
            ' showing rows in table order after FillAndSort.
            curRow = lboxHolidaysNames.SelectedIndex
            msg = ml_string(1171, "Are you sure you want to delete ") & DSSetup.tblHolidays.Rows(curRow).Item("NameHoliday") & ml_string(1264, " Holiday Schedule?")

            ' Button2 (No) is the default, so pressing Enter cancels the delete.
            If MessageBox.Show(msg, ml_string(1261, "Confirm Delete"), MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
                Exit Sub
            Else
                ' Delete only marks the row; UpdateAll below sends the removal to the database.
                DSSetup.tblHolidays.Rows(curRow).Delete()

                ' Commits pending edits to the binding source before the adapter manager saves the
                ' dataset.
                Me.Validate()
                bsHolidays.EndEdit()

                tamHolidays.UpdateAll(DSSetup)

                Call ShowAllHolidays()
            End If
        End If

    End Sub

    Private Sub lboxHolidaysNames_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lboxHolidaysNames.DoubleClick
        btnEditHolidays.PerformClick()
    End Sub

    Private Sub lboxHolidaysNames_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lboxHolidaysNames.SelectedIndexChanged
        ' Buttons are enabled once anything is selected; nothing here disables them again.
        If lboxHolidaysNames.SelectedIndex <> "-1" Then
            btnEditHolidays.Enabled = True
            btnDeleteHolidays.Enabled = True
        End If
    End Sub

    Private Sub lblHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblHelp.LinkClicked
        Dim sPath As String
        sPath = tpAppPath.Root & "\Help-Pro-Enterprise\Definitions\holidays.htm"
        If tpSysInfo.Retail Then
            sPath = tpAppPath.Root & "\Help-Retail\Definitions\holidays.htm"
        End If

        'Launch the file using System.Diagnostics.Process.Start so that the OS decides which program will open it.
        Try
            ' Backslashes become forward slashes and the path is quoted so xdg-open receives it as
            ' a single argument.
            System.Diagnostics.Process.Start("xdg-open", """" & sPath.Replace("\", "/") & """")
        Catch
            MsgBox("Error opening the file: " + vbCrLf + vbCrLf + sPath, MsgBoxStyle.Exclamation)
        End Try
    End Sub
End Class
