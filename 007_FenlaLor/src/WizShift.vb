' Shows the shift list for a setup wizard step and lets the user add, edit or delete shifts, then
' close the step with OK or Cancel. Shifts are loaded from the database into DSSetup.tblShift
' through taShift, and the selected shift is read from bsShift's current row. Adding and editing
' go through a modal AddOrEditShift dialog, and every change is followed by a full reload of the
' list. Deleting first checks profiles and recorded transactions to decide whether the row is
' removed or only marked deleted.
Imports FenlaLor.GlobalsMod
Imports FenlaLor.TPUtilityMod
Imports FenlaLor.TPSQL
Imports FenlaLor.ConstMod
Imports FenlaLor.TimeproSystemMod
Imports System.Data.SqlClient
Imports System.Windows.Forms


Public Class WizShift

    ''' <summary>
    ''' The Next button ends this step with OK, so the caller that showed the form can tell it apart
    ''' from Cancel.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, _
                                    ByVal e As System.EventArgs) Handles btnNext.Click
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, _
                                        ByVal e As System.EventArgs) Handles btnCancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub WizShift_Load(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) Handles MyBase.Load
        Call ShowAllShift()
    End Sub

    ''' <summary>
    ''' An idx of 0 asks the dialog for a new shift, and any other value is the idxShift to edit.
    ''' The list is reloaded whatever result the dialog returns.
    ''' </summary>
    Public Sub CallAddOrEdit(ByRef idx As Double)
        Using Add As New AddOrEditShift(idx)
            Add.ShowDialog()
        End Using
        ShowAllShift()
    End Sub

    ''' <summary>
    ''' SetSelected raises SelectedIndexChanged, which may enable the buttons. The two lines after
    ''' it disable them again, so after any reload they stay off until the user picks a row.
    ''' </summary>
    Private Sub ShowAllShift()
        taShift.FillAndSort(DSSetup.tblShift)
        If lboxShiftNames.Items.Count > 0 Then
            lboxShiftNames.SetSelected(0, 0)
        End If
        btnEditShift.Enabled = False
        btnDeleteShift.Enabled = False
    End Sub

    ' << User Pressed Add Shift Button>>
    Private Sub btnAddShift_Click(ByVal sender As System.Object, _
                                  ByVal e As System.EventArgs) Handles btnAddShift.Click
        Call CallAddOrEdit(0)
    End Sub

    Private Sub btnEditShift_Click(ByVal sender As System.Object, _
                                   ByVal e As System.EventArgs) Handles btnEditShift.Click
        ' Passes the idxShift of the current row, so the dialog opens in edit mode.
        Call CallAddOrEdit(bsShift.Current("idxShift"))
    End Sub

    Private Sub btnDeleteShift_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteShift.Click


        Dim taProfile As New DSSetupTableAdapters.tblProfileTableAdapter
        Dim taTransaction As New DSSetupTableAdapters.tblTransactionsTableAdapter
        Dim taAccessRightsShift As New DSSetupTableAdapters.tblAccessRightsShiftTableAdapter


        'See if we can delete the shift. If profile or transactions are defined 
        'with this shift, then do not delete the shift

        taProfile.Fill(DSSetup.tblProfile)

        Dim CountTransactions As Integer
        Dim idxShift As Double
        Dim Title As String
        Dim iRow As Integer

        ' The only case is a count above zero, so this acts as an If: any profile using the shift
        ' blocks deletion before the user is asked to confirm.
        Select Case taProfile.GetCountShift(bsShift.Current("idxShift"))
            Case Is > 0
                Dim strMsg As String
                strMsg = ml_string(1273, "This shift is currently assigned to one or more profiles.") & _
                       vbCrLf & vbCrLf & ml_string(1274, "In order to delete this shift the associated profiles need to be assigned a different shift.")
                MsgBox(strMsg, MsgBoxStyle.Exclamation)
                Exit Sub
        End Select

        'Get shift ID
        iRow = lboxShiftNames.SelectedIndex
        Title = ml_string(1171, "Are you sure you want to delete ") & Me.DSSetup.tblShift.Rows(iRow).Item("NameShift") & ml_string(1275, " Shift Schedule?")

        ' Button2 is No, so pressing Enter cancels the delete.
        If MessageBox.Show(Title, ml_string(1261, "Confirm Delete"), MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        idxShift = bsShift.Current("idxShift")

        ' Stays 0, so the test below only asks whether any transaction uses this shift.
        CountTransactions = 0

        ' The access rights to this shift go either way.
        taAccessRightsShift.DeleteByShift(idxShift)
        ' Shifts with recorded punches are only marked deleted and starred. These queries go
        ' straight to the database, so the list is refilled afterwards to show the change.
        If Not taTransaction.GetCountShift(bsShift.Current("idxShift")) = CountTransactions Then


            taShift.SetDeletedStatus(idxShift)
            taShift.AppendStarToName(idxShift)
        Else

            ' Delete only marks the row in the dataset. Validate and EndEdit push any pending
            ' edits, and UpdateAll then sends the delete to the database.
            Me.DSSetup.tblShift.Rows(iRow).Delete()
            Validate()
            bsShift.EndEdit()
            tamShift.UpdateAll(Me.DSSetup)

        End If
        Call ShowAllShift()
    End Sub

    Private Sub lboxShiftNames_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lboxShiftNames.DoubleClick
        btnEditShift.PerformClick()
    End Sub

    Private Sub lboxShiftNames_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lboxShiftNames.SelectedIndexChanged
        ' An index of -1 means nothing is selected, so the buttons are left as they were.
        If lboxShiftNames.SelectedIndex <> "-1" Then
            btnEditShift.Enabled = True
            btnDeleteShift.Enabled = True
            ' The shift with idxShift 1 can be neither edited nor deleted. A double-click does
            ' nothing for it either, because PerformClick on a disabled button does not raise
            ' Click.
            If bsShift.Current("idxShift") = 1 Then
                btnDeleteShift.Enabled = False
                btnEditShift.Enabled = False
            End If
        End If


    End Sub

    Private Sub lblHelp_LinkClicked(ByVal sender As System.Object, _
                                      ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblHelp.LinkClicked

        Dim FullFilePath As String

        ' The Enterprise help page is the default, and retail systems get the Help-Retail page
        ' instead.
        FullFilePath = tpAppPath.Root & "\Help-Pro-Enterprise\Definitions\Shifts.htm"

        If tpSysInfo.Retail Then
            FullFilePath = tpAppPath.Root & "\Help-Retail\Definitions\Shifts.htm"
        End If

        Try
            ' Backslashes become forward slashes and the path is quoted for xdg-open. If starting
            ' the process throws, the user sees the full path in a message.
            System.Diagnostics.Process.Start("xdg-open", """" & FullFilePath.Replace("\", "/") & """")

        Catch
            MsgBox(ml_string(951, "Error opening the file: ") & vbCrLf & vbCrLf & FullFilePath, MsgBoxStyle.Exclamation)
        End Try

    End Sub

End Class
