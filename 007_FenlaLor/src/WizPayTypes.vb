''' <summary>
''' Lets the user maintain pay types as one wizard page: it lists the rows of DSSetup.tblPayType
''' through bsPayType and lboxPayTypeNames, and returns OK or Cancel through DialogResult. Each add
''' or edit runs through a modal AddOrEditPayType dialog. Each add, edit or delete is followed by
''' ShowAllPayType, which refills the table, selects the first row and sets which buttons are
''' enabled. Deletion first asks taProfile whether any profile still uses the pay type, and refuses
''' if one does. Next is enabled only while at least one pay type exists.
''' </summary>
Public Class WizPayTypes
    'Finish or move on to the second page of the wizard
    Private Sub OK_Button_Click(ByVal sender As System.Object, _
       ByVal e As System.EventArgs) Handles btnNext.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub
    'Cancel the wizard, do not make the user change any of the assignments
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, _
       ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub WizPayTypes_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowAllPayType()
    End Sub

    Private Sub btnAddPayType_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddPayType.Click
        Dim idx As Double = 0.0
        ' Add passes zero, where Edit passes the current row's idxPayType.
        CallAddOrEdit(idx)
    End Sub
    Private Sub CallAddOrEdit(ByRef idx As Double)
        Dim frm1 As New AddOrEditPayType(idx)
        frm1.ShowDialog()
        ShowAllPayType()
    End Sub

    Private Sub btnEditPayType_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEditPayType.Click
        Dim idx As Double = bsPayType.Current.item("idxPayType")
        CallAddOrEdit(idx)
        ' The refill moves the selection to the first row, so return to the edited row first.
        Dim pos As Integer = bsPayType.Find("idxPayType", idx)
        ' Find returns -1 when no row has that idx, which leaves the selection on the first row.
        If pos >= 0 Then
            bsPayType.Position = pos
            bsPayType.Current.item("idxPayType") = idx
        End If

    End Sub
    Private Sub ShowAllPayType()
        taPayType.FillAndSort(DSSetup.tblPayType)

        ' With an empty list, Edit, Delete and Next are disabled, so the wizard cannot go on until
        ' a pay type exists, while Add stays usable.
        If lboxPayTypeNames.Items.Count > 0 Then
            lboxPayTypeNames.SetSelected(0, True)
            btnEditPayType.Enabled = True
            btnAddPayType.Enabled = True
            btnNext.Enabled = True
        Else
            btnEditPayType.Enabled = False
            btnDeletePayType.Enabled = False
            btnNext.Enabled = False
        End If
    End Sub

    Private Sub btnDeletePayType_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDeletePayType.Click
        'Tests to see if there is a Profile that is using this pay type
        taProfile.Fill(DSSetup.tblProfile)
        ' The current row's idxPayType is parsed to Decimal for the profile count, and any count
        ' above zero stops the delete.
        If taProfile.GetCountPayType(Decimal.Parse(bsPayType.Current.item("idxPayType").ToString)) > 0 Then
            MsgBox(ml_string(1269, "This pay type is currently assigned to one or more profiles.") + vbNewLine + vbNewLine + ml_string(1270, "In order to delete this pay type the associated profiles need to be assigned a different pay type."), MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' The list box index picks the row in tblPayType, so this relies on the list order
        ' matching the table's row order.
        Dim curIdx As Integer = lboxPayTypeNames.SelectedIndex
        Dim msg As String = ml_string(1171, "Are you sure you want to delete ") + DSSetup.tblPayType.Rows(curIdx)("NamePayType") + ml_string(1271, " Pay Type?")
        ' Button2 makes No the default, so pressing Enter does not delete.
        If (MessageBox.Show(msg, ml_string(1261, "Confirm Delete"), MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.No) Then
            Exit Sub
        End If
        'No Profile is using this PayType, so do the IMPORTANT  delete method  and update the database
        DSSetup.tblPayType.Rows(curIdx).Delete()
        ' Validate and EndEdit commit pending edits before UpdateAll writes the marked deletion to
        ' the database.
        Me.Validate()
        bsPayType.EndEdit()
        tamPayType.UpdateAll(DSSetup)
        ShowAllPayType()
    End Sub

    Private Sub lboxPayTypeNames_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lboxPayTypeNames.DoubleClick
        ' PerformClick does nothing while Edit is disabled.
        btnEditPayType.PerformClick()
    End Sub

    Private Sub lboxPayTypeNames_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lboxPayTypeNames.SelectedIndexChanged
        If lboxPayTypeNames.SelectedIndex <> "-1" Then
            btnEditPayType.Enabled = True
            btnDeletePayType.Enabled = True
        End If
    End Sub


    Private Sub lblHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblHelp.LinkClicked
        'Just a link for now
        Dim doc As String = tpAppPath.Root & "\Help-Pro-Enterprise\Definitions\PayType.htm"
        If tpSysInfo.Retail Then
            doc = tpAppPath.Root & "\Help-Retail\Definitions\PayType.htm"
        End If
        Try
            ' The backslash path is turned into a quoted forward-slash path for xdg-open, and a
            ' failure to start it shows the path in a message.
            System.Diagnostics.Process.Start("xdg-open", """" & doc.Replace("\", "/") & """")
        Catch
            MsgBox(ml_string(951, "Error opening the file: ") & vbCrLf & vbCrLf & doc, MsgBoxStyle.Exclamation)
        End Try
    End Sub
End Class
