''' <summary>
''' Inserts (mode 0, idx = the profile) or modifies (mode 1, idx = the transaction) a pay amount: a
''' dollar amount added to (PlusPay) or taken from (MinusPay) the profile's pay on a date. Pay amounts
''' are outside the time totals, so nothing is recalculated. A modified amount replaces the original
''' as ModifyInsertedTimeAmount does. StartInsertOrModifyPayAmount returns the saved row's index, or
''' -1 when nothing was saved.
''' </summary>
Public Class InsertOrModifyPayAmount
    Inherits InsertPunchTransaction

    ''' <summary>
    ''' 0 inserts a new pay amount and 1 modifies an existing one; set once in New and read by both
    ''' LoadTransaction and SaveTransaction.
    ''' </summary>
    Private mode As Integer
    Private origRow As DSTransaction.tblTransactions1Row
    ''' <summary>
    ''' Stays -1 unless a row is saved, including when the dialog closes after the no-modifications
    ''' message.
    ''' </summary>
    Private returnIdx As Double = -1

    Public Sub New(ByVal idx As Double, ByVal insertOrModify As Integer, ByVal dte As Date)
        MyBase.New()
        mode = insertOrModify
        transDate = dte
        ' In modify mode the transaction index is stored negated, and LoadTransaction negates it
        ' back: idx 57 is kept as -57 and filled by 57.
        If mode = 0 Then origProfileIdx = idx Else origProfileIdx = -idx
    End Sub

    ''' <summary>Blocks until the dialog closes.</summary>
    Public Function StartInsertOrModifyPayAmount() As Double
        Me.ShowDialog()
        Return returnIdx
    End Function

    Protected Overrides Sub LoadTransaction()
        lblTransTime.Visible = False
        dtpTransTime.Visible = False
        rbIn.Visible = False
        rbOut.Visible = False
        lblPtrStation.Visible = False
        cboxPtrStation.Visible = False
        If mode = 0 Then
            Me.Text = "Insert a Pay Amount"
            If Not LoadProfiles(origProfileIdx) Then Exit Sub
            ' A date equal to the default Date value counts as no date given, so it falls back to
            ' now for the current pay period or else the system start date.
            If transDate = #12:00:00 AM# Then
                If TPRegistryMod.TPDataPath.currentPayPeriod Then transDate = Date.Now Else transDate = CDate(taTblSystem.GetStartDate)
            End If
        Else
            Me.Text = "Modify a Pay Amount"
            taTransactions1.FillByIdx(dsTransaction.tblTransactions1, -origProfileIdx)
            ' The fill must return at least one row; row 0 is taken as the original transaction.
            origRow = dsTransaction.tblTransactions1(0)
            transDate = origRow.TransDate
            If Not LoadProfiles(origRow.ptrProfile) Then Exit Sub
            cboxProfileNameLong.Enabled = False
            Dim amount As Decimal = If(IsDBNull(origRow("DollarAmount")), 0D, CDec(origRow("DollarAmount")))
            ' A MinusPay amount stored as positive is shown negative, so 25 with MinusPay appears
            ' as -25 and the sign matches the status.
            If origRow("Status") = TPStatus.MinusPay AndAlso amount > 0 Then amount = -amount
            nudDollarAmount.Value = amount
            If Not IsDBNull(origRow("Note")) Then txtNote.Text = origRow("Note")
        End If
        lblDateValue.Text = transDate.ToShortDateString
        dtpTransTime.Value = New Date(transDate.Year, transDate.Month, transDate.Day, transDate.Hour, transDate.Minute, 0)
    End Sub

    Protected Overrides Function SaveTransaction() As Boolean
        Dim d As Date = ChosenDate()
        ' Zero is refused because the sign of the amount decides between PlusPay and MinusPay.
        If nudDollarAmount.Value = 0 Then
            MessageBox.Show("Enter the amount to add (or, below 0, to take off).", ml_string(935, "Required field missing"), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End If
        ' Amount is compared with the MinusPay sign applied as in LoadTransaction, date by day
        ' only and a null note as empty text.
        If mode = 1 AndAlso CDec(nudDollarAmount.Value) = If(origRow("Status") = TPStatus.MinusPay, -Math.Abs(CDec(origRow("DollarAmount"))), CDec(origRow("DollarAmount"))) _
                AndAlso d.Date = origRow.TransDate.Date AndAlso txtNote.Text = If(IsDBNull(origRow("Note")), "", origRow("Note")) Then
            MessageBox.Show(ml_string(1246, "There were no modifications made."), ml_string(1247, "No modifications."), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return True
        End If
        If Not DateInPeriod(d) Then Return False

        ' 12.50 gives PlusPay and -12.50 gives MinusPay; DollarAmount keeps its sign.
        Dim status As Integer = If(nudDollarAmount.Value > 0, TPStatus.PlusPay, TPStatus.MinusPay)
        Dim row As DSTransaction.tblTransactions1Row = NewTransactionRow(status, TransMod.TPTransTypeValue.PayAddSub, d)
        row("DollarAmount") = nudDollarAmount.Value
        row("StationName") = TPDefaultSystemStation
        row("LeaveUnSnapped") = True
        ' The original row is kept but marked not current and pointed at its replacement, and both
        ' are written by the same Update.
        If mode = 1 Then
            row("Modified") = True
            origRow("NotCurrent") = True
            origRow("inptrModified") = row("idxTransaction")
        End If
        dsTransaction.tblTransactions1.AddtblTransactions1Row(row)
        taTransactions1.Update(dsTransaction.tblTransactions1)
        returnIdx = row("idxTransaction")
        Return True
    End Function

End Class
