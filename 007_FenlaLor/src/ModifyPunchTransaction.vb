''' <summary>
''' Modifies an IN or OUT punch (FrmMain's Modify on a punch): as ModifyInsertedTimeAmount does, the
''' original row is kept as not current and points to its replacement, a new row with the changes is
''' written as modified, and the profile is recalculated. TransMod.returnTransactionIdx gets the new
''' row's index, or -1 when nothing was saved.
''' </summary>
Public Class ModifyPunchTransaction
    Inherits InsertPunchTransaction

    ''' <summary>
    ''' The index of the punch being modified, passed to New.
    ''' </summary>
    Private origTransactionIdx As Double
    ''' <summary>
    ''' The loaded row stays in dsTransaction.tblTransactions1. Because of that, the same Update
    ''' that writes the new row also writes this row's NotCurrent and inptrModified changes.
    ''' </summary>
    Private origRow As DSTransaction.tblTransactions1Row

    Public Sub New(ByVal idxTransaction As Double)
        ' The protected constructor leaves inOrOut and origProfileIdx unset. LoadTransaction here
        ' takes the direction and profile from the stored row instead.
        MyBase.New()
        origTransactionIdx = idxTransaction
    End Sub

    Protected Overrides Sub LoadTransaction()
        lblDollarAmount.Visible = False
        nudDollarAmount.Visible = False
        Me.Text = "Modify a Transaction"
        taTransactions1.FillByIdx(dsTransaction.tblTransactions1, origTransactionIdx)
        ' The row fetched by its index is taken as the first row of the table.
        origRow = dsTransaction.tblTransactions1(0)
        transDate = origRow.TransDate
        If origRow("Status") = TPStatus.ClockIn Then rbIn.Checked = True Else rbOut.Checked = True
        ' LoadProfiles fills the pointers from the profile's current settings. The loop below then
        ' puts back the pointers stored on the punch.
        If Not LoadProfiles(origRow.ptrProfile) Then Exit Sub
        ' The punch keeps the pointers it was made with.
        For Each pair As KeyValuePair(Of ComboBox, Object) In New Dictionary(Of ComboBox, Object) From {
                {cboxPtrCompany, taTblCompany.GetNameCompany(origRow("ptrCompany"))}, {cboxPtrLocation, taTblLocation.GetNameLocation(origRow("ptrLocation"))},
                {cboxPtrDepartment, taTblDepartment.GetNameDepartment(origRow("ptrDepartment"))}, {cboxPtrShift, taTblShift.GetNameShift(origRow("ptrShift"))}}
            ' If a stored pointer's name is Nothing or is not in the list, the profile's pointer
            ' is left showing.
            If pair.Value IsNot Nothing AndAlso pair.Key.Items.Contains(pair.Value) Then pair.Key.Text = pair.Value
        Next
        ' The profile is locked, so the replacement row always has the original punch's profile.
        cboxProfileNameLong.Enabled = False
        lblDateValue.Text = transDate.ToShortDateString
        dtpTransTime.Value = New Date(transDate.Year, transDate.Month, transDate.Day, transDate.Hour, transDate.Minute, 0)
        If Not IsDBNull(origRow("StationName")) Then cboxPtrStation.Text = origRow("StationName")
        If Not IsDBNull(origRow("Note")) Then txtNote.Text = origRow("Note")
    End Sub

    Protected Overrides Function SaveTransaction() As Boolean
        Dim d As Date = ChosenDate()
        Dim status As Integer = If(rbIn.Checked, TPStatus.ClockIn, TPStatus.ClockOut)
        Dim row As DSTransaction.tblTransactions1Row = NewTransactionRow(status, TransMod.TPTransTypeValue.Modified, d)

        ' Date and time are compared to the minute. A NULL note counts as an empty note, and a
        ' NULL station matches whatever station is chosen.
        If Format(d, "yyyy-MM-dd HH:mm") = Format(origRow.TransDate, "yyyy-MM-dd HH:mm") AndAlso status = origRow("Status") _
                AndAlso row("ptrCompany") = origRow("ptrCompany") AndAlso row("ptrLocation") = origRow("ptrLocation") _
                AndAlso row("ptrDepartment") = origRow("ptrDepartment") AndAlso row("ptrShift") = origRow("ptrShift") _
                AndAlso txtNote.Text = If(IsDBNull(origRow("Note")), "", origRow("Note")) AndAlso row("StationName") = If(IsDBNull(origRow("StationName")), row("StationName"), origRow("StationName")) Then
            MessageBox.Show(ml_string(1246, "There were no modifications made."), ml_string(1247, "No modifications."), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' Returning True closes the dialog with OK even though nothing is written, and
            ' returnTransactionIdx stays -1.
            Return True
        End If
        ' The period check comes after the no-change test, so an unchanged punch outside the
        ' period closes without this warning.
        If Not DateInPeriod(d) Then Return False

        ' The original's Inserted flag is carried over, so an inserted punch stays marked as
        ' inserted after it is modified.
        row("Inserted") = origRow("Inserted")
        row("Modified") = True
        ' The old and new rows are linked both ways: the new row points back to the original, and
        ' the original points forward to its replacement.
        row("inptrPrevTrans") = origTransactionIdx
        origRow("NotCurrent") = True
        origRow("inptrModified") = row("idxTransaction")
        dsTransaction.tblTransactions1.AddtblTransactions1Row(row)
        taTransactions1.Update(dsTransaction.tblTransactions1)
        TransMod.returnTransactionIdx = row("idxTransaction")
        tpCalcProfile(row("ptrProfile"))
        Return True
    End Function

End Class
