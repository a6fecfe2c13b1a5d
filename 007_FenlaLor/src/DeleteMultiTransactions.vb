''' <summary>
''' A modal dialog that steps through an array of transaction ids one at a time and asks whether to
''' delete each. The constructor stores the ids, and StartDeleteMultiTransactions shows the form and
''' blocks until it closes. Load resets the cursor to index 0, so the array must hold at least one
''' id. Yes and No act on the current id and then advance, closing after the last id. Yes to All
''' deletes every remaining id and then recalculates each affected profile once. No to All keeps
''' every remaining id, and the kept ids come back from returnList.
''' </summary>
Public Class DeleteMultiTransactions
    ''' <summary>
    ''' Ids supplied by the caller, kept in the order they are shown.
    ''' </summary>
    Dim listTransactions() As Double
    ''' <summary>
    ''' Position of the transaction currently displayed; the buttons advance it and SetUpWindow
    ''' reads it.
    ''' </summary>
    Dim listTransactionsIdx As Integer
    ''' <summary>
    ''' A bound of -1 declares an empty array, which the handlers grow one slot at a time with ReDim
    ''' Preserve.
    ''' </summary>
    Dim returnList(-1) As Double

    Public Sub New(ByVal l() As Double)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        listTransactions = l
    End Sub


    Private Sub DeleteMultiTransactions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        listTransactionsIdx = 0
        SetUpWindow()
    End Sub


    ''' <summary>
    ''' Returns only the ids that were kept with No or No to All, or that Yes to All failed to delete, in the order they were shown.
    ''' </summary>
    Public Function StartDeleteMultiTransactions() As Double()
        ' Blocks until a handler calls Me.Close or the user closes the window, so returnList is
        ' final when it is returned.
        Me.ShowDialog()
        Return returnList
    End Function

    Private Sub SetUpWindow()
        Dim transDate As Date = CType(taTransactions1.GetTransDate(listTransactions(listTransactionsIdx)), Date)
        Dim prfName As String = taTblProfile.GetNameLong(taTransactions1.GetProfileIdx(listTransactions(listTransactionsIdx)))
        Dim dblAmount As Double

        'Read Status
        Dim status As Integer? = taTblTransactions.GetStatus(listTransactions(listTransactionsIdx))
        ' The status picks the layout. A Nothing status compares as not true, so no branch runs
        ' and the labels keep their previous contents.
        If status = 1 Then
            lblStatus.Visible = True
            lblTimePay.Visible = False
            lblTransInQuestion.Text = prfName & " - " & transDate.ToLongDateString
        ElseIf status = 0 Then
            lblStatus.Visible = False
            lblTimePay.Visible = False
            lblTransInQuestion.Text = prfName & " - " & transDate.ToLongDateString
        ElseIf status = 5 Then
            lblStatus.Visible = False
            lblTimePay.Visible = True
            lblTimePay.Text = "$"
            lblTimePay.Font = New Font("Rockwell Extra Bold", 8)
            dblAmount = CType(taTransactions1.GetDollarAmount(listTransactions(listTransactionsIdx)), Double)
            ' Statuses 4 and 5 show a dollar amount formatted as "00.00", so 7.5 is shown as
            ' "07.50".
            lblTransInQuestion.Text = Format(dblAmount, "00.00") & "    " & prfName & "  -  " & transDate.ToLongDateString
        ElseIf status = 4 Then
            lblStatus.Visible = False
            lblTimePay.Visible = True
            lblTimePay.Text = "$"
            lblTimePay.Font = New Font("Rockwell Extra Bold", 8)
            dblAmount = CType(taTransactions1.GetDollarAmount(listTransactions(listTransactionsIdx)), Double)
            lblTransInQuestion.Text = Format(dblAmount, "00.00") & "    " & prfName & "  -  " & transDate.ToLongDateString
        ElseIf status = 3 Then
            lblStatus.Visible = False
            lblTimePay.Visible = False
            lblTimePay.Text = "-"
            lblTimePay.Font = New Font("Rockwell Extra Bold", 13)
            dblAmount = CType(taTransactions1.GetTimeAmount(listTransactions(listTransactionsIdx)), Short)
            ' Statuses 2 and 3 read a time in minutes and show it in hours, so 90 becomes "1.50".
            lblTransInQuestion.Text = Format(dblAmount / 60, "0.00") & "    " & prfName & "  -  " & transDate.ToLongDateString
        ElseIf status = 2 Then
            lblStatus.Visible = False
            lblTimePay.Visible = True
            lblTimePay.Text = "+"
            lblTimePay.Font = New Font("Rockwell Extra Bold", 11)
            dblAmount = CType(taTransactions1.GetTimeAmount(listTransactions(listTransactionsIdx)), Short)
            lblTransInQuestion.Text = Format(dblAmount / 60, "0.00") & "    " & prfName & "  -  " & transDate.ToLongDateString
        End If
    End Sub



    Private Sub btnYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYes.Click
        ' The profile index is read before the delete so the right profile can be recalculated
        ' afterwards.
        Dim prfIDX As Double = taTransactions1.GetProfileIdx(listTransactions(listTransactionsIdx))
        'transaction is deleted
        taTransactions1.SetDeletedByIdx(listTransactions(listTransactionsIdx))
        Dim status As Integer = taTransactions1.GetStatus(listTransactions(listTransactionsIdx))

        ' Statuses 4 and 5 skip the recalculation. Every other status recalculates the profile
        ' while the form is disabled, which blocks further clicks until tpCalcProfile returns.
        Select Case status
            Case 4, 5
                'dont't calc Profile
            Case Else
                'calc profile and employee
                Cursor.Current = Cursors.WaitCursor
                Me.Enabled = False
                tpCalcProfile(prfIDX)
                Me.Enabled = True
                Cursor.Current = Cursors.Default
        End Select
        MessageBox.Show(ml_string(1059, "Transaction deleted."), "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        ' Advances to the next id, or closes once the last one has been handled.
        listTransactionsIdx += 1
        If listTransactionsIdx < listTransactions.Length Then
            SetUpWindow()
        Else
            Me.Close()
        End If
    End Sub


    Private Sub btnYesToAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYesToAll.Click
        Dim prfIDX As Double
        Dim listPrf As String = ""
        Dim listPrfN() As String
        lblOverallProg.Visible = True
        progbarOverall.Visible = True

        ' The progress range covers only the ids not yet answered, starting at the current
        ' position.
        progbarOverall.Maximum = listTransactions.Length - 1
        progbarOverall.Minimum = listTransactionsIdx
        progbarOverall.Step = 1
        progbarOverall.Value = listTransactionsIdx

        'Delete Transactions
        Me.Enabled = False
        For i As Integer = listTransactionsIdx To listTransactions.Length - 1
            progbarOverall.Value = i
            Try
                prfIDX = taTransactions1.GetProfileIdx(listTransactions(i))
                ' listPrf is a comma-terminated list such as "17,". Prefixing a comma makes the
                ' search match whole ids only, so ",17," does not match ",7," and profile 7 is
                ' still added.
                If Not ("," & CType(listPrf, String)).Contains("," & prfIDX.ToString & ",") Then
                    listPrf = CType(listPrf, String) & prfIDX.ToString & ","
                End If
                'transaction is deleted
                taTransactions1.SetDeletedByIdx(listTransactions(i))
                Dim status As Integer = taTransactions1.GetStatus(listTransactions(i))

                Select Case status
                    Case 4, 5
                        'dont't calc Profile 
                End Select
            Catch ex As Exception
                'the transaction stays: returned as with No
                Dim index As Integer = returnList.Length
                ReDim Preserve returnList(index)
                returnList(index) = listTransactions(i)
            End Try
        Next
        'Calc Profile
        listPrfN = CType(listPrf, String).Split(CChar(","))
        progbarOverall.Minimum = 0
        ' If no profile was collected, the split returns {""}. Math.Max keeps Maximum at 0 instead
        ' of -1, and the loop body does not run.
        progbarOverall.Maximum = Math.Max(listPrfN.GetUpperBound(0) - 1, 0)
        For i As Integer = 0 To listPrfN.GetUpperBound(0) - 1
            progbarOverall.Value = i
            ' IsNumeric guards the conversion so that a non-numeric entry is skipped rather than
            ' converted.
            If IsNumeric(listPrfN(i)) Then
                prfIDX = CType(listPrfN(i), Double)
                tpMod.tpCalcProfile(prfIDX)
            End If
        Next
        Me.Enabled = True
        lblOverallProg.Visible = False
        progbarOverall.Visible = False

        ' Closing here ends ShowDialog, so ids that failed to delete are returned through
        ' returnList.
        Me.Close()
    End Sub


    Private Sub btnNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNo.Click
        ' The current id is appended to the end of returnList, which keeps the ids in the order
        ' they were shown.
        Dim index As Integer = returnList.Length
        ReDim Preserve returnList(index)
        returnList(index) = listTransactions(listTransactionsIdx)
        listTransactionsIdx += 1
        If listTransactionsIdx < listTransactions.Length Then
            SetUpWindow()
        Else
            Me.Close()
        End If
    End Sub


    Private Sub btnNoToAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNoToAll.Click
        ' Appends every id from the current position to the end, growing the array by one slot on
        ' each pass.
        Dim index As Integer = returnList.Length
        For i As Integer = listTransactionsIdx To listTransactions.Length - 1
            ReDim Preserve returnList(index)
            returnList(index) = listTransactions(i)
            index = returnList.Length
        Next
        Me.Close()
    End Sub
End Class
