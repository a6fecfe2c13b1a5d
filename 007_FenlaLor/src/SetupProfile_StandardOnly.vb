''' <summary>
''' Setup > Profiles: lists the profiles and opens AddOrEditProfile_StandardOnly. A profile with
''' transactions in the current period is not deleted; a person left without profiles goes with it.
''' </summary>
Public Class SetupProfile_StandardOnly
    Inherits SetupList

    Private taTblProfile As New DSSetupTableAdapters.tblProfileTableAdapter
    Private dtProfile As New DSSetup.tblProfileDataTable

    Public Sub New()
        MyBase.New()
        Me.Text = "Setup Profiles"
        ' keepDefault is False, so the profile with key 1 can be deleted like any other.
        keepDefault = False
    End Sub

    Protected Overrides Sub FillList()
        taTblProfile.Fill(dtProfile)
        ' Profiles come from Fill, not FillAndSort, and are sorted here by NameLong; a null
        ' NameLong sorts as "" and is listed as a blank line.
        For Each row As DSSetup.tblProfileRow In dtProfile.OrderBy(Function(r) If(r.IsNull("NameLong"), "", r.NameLong))
            If row.IsNull("Deleted") OrElse Not row.Deleted Then AddToList(row.idxProfile, If(row.IsNull("NameLong"), "", row.NameLong))
        Next
    End Sub

    Protected Overrides Sub AddEntry()
        Dim frmEdit As New AddOrEditProfile_StandardOnly(0)
        frmEdit.ShowDialog()
    End Sub

    Protected Overrides Sub ModifyEntry(ByVal idx As Double)
        Dim frmEdit As New AddOrEditProfile_StandardOnly(idx)
        frmEdit.ShowDialog()
    End Sub

    Protected Overrides Sub DeleteEntry(ByVal idx As Double)
        Dim taTblTransactions As New DSSetupTableAdapters.tblTransactionsTableAdapter
        ' The transaction count is checked before the confirmation, so the user is never asked to
        ' confirm a delete that cannot happen.
        If CInt(taTblTransactions.GetCountProfile(idx)) > 0 Then
            MsgBox(ml_string(1169, "This profile cannot be deleted because there are transactions associated with this profile in Current Transactions!") & Chr(13) & Chr(10) & Chr(13) & Chr(10) & ml_string(1170, "Delete or extract the associated transactions and try again."), MsgBoxStyle.Information)
            Exit Sub
        End If
        ' Button2 (No) is the default, so pressing Enter does not delete.
        If MessageBox.Show(ml_string(1171, "Are you sure you want to delete ") & lboxNames.Text & "?", ml_string(1261, "Confirm Delete"), MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then Exit Sub

        ' The profile's person is read from the cached row before DeleteProfile removes it,
        ' because afterwards the link to the person is gone.
        Dim ptrPerson As Double = CDbl(RowByIdx(dtProfile, "idxProfile", idx)("ptrPerson"))
        taTblProfile.DeleteProfile(idx)
        ' When the person has no profiles left, FillByIdx loads that person's rows, each is marked
        ' deleted, and Update writes the deletes.
        If CInt(taTblProfile.GetCountPerson(ptrPerson)) = 0 Then
            Dim taTblPerson As New DSSetupTableAdapters.tblPersonTableAdapter
            Dim dtPerson As New DSSetup.tblPersonDataTable
            taTblPerson.FillByIdx(dtPerson, ptrPerson)
            For Each row As DataRow In dtPerson.Rows
                row.Delete()
            Next
            taTblPerson.Update(dtPerson)
        End If
    End Sub

End Class
