''' <summary>
''' The values the transaction dialogs hand back to the main window, and the clean-up an extract
''' runs on the current database.
''' </summary>
Module tpEditMod

    ''' <summary>
    ''' The shift DiaModTransTimes returns: days and minutes added to each selected transaction.
    ''' </summary>
    Public tpAdjustDays As Integer
    Public tpAdjustMinutes As Integer

    ''' <summary>
    ''' Removes from the current database the deleted and replaced (NotCurrent) transactions dated
    ''' before the earliest transaction still in use, which only an extracted period could show.
    ''' </summary>
    Public Sub tpRemoveOldDeletedAndNotCurrentTransactions()
        Dim taTrans As New DSTransactionTableAdapters.tblTransactions1TableAdapter
        Dim dtTrans As New DSTransaction.tblTransactions1DataTable
        Dim firstInUse As Date = Date.MaxValue

        taTrans.Connection.ConnectionString = My.Settings.ZalvaRexConnectionString
        taTrans.Fill(dtTrans)
        Dim dead As New List(Of DataRow)
        For Each rw As DataRow In dtTrans.Rows
            If (Not IsDBNull(rw("Deleted")) AndAlso rw("Deleted")) OrElse (Not IsDBNull(rw("NotCurrent")) AndAlso rw("NotCurrent")) Then
                dead.Add(rw)
            ElseIf rw("CalcAsTransDate") < firstInUse Then
                firstInUse = rw("CalcAsTransDate")
            End If
        Next
        For Each rw As DataRow In dead
            If rw("CalcAsTransDate") < firstInUse Then rw.Delete()
        Next
        taTrans.Update(dtTrans)
    End Sub

End Module
