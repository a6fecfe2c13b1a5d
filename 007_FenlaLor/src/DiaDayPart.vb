''' <summary>
''' Edits the day part (tblDayParts) that one tier of an overtime policy points to: up to two time
''' windows per weekday and for holidays, paid at the tier's multiplier plus an addition. It opens on
''' DPIdx (0 = a new day part) and leaves the saved day part's key in DPIdx, or 0 for none.
''' </summary>
Public Class DiaDayPart

    Private taDayParts As New DSSetupTableAdapters.tblDayPartsTableAdapter
    Private dtDayParts As New DSSetup.tblDayPartsDataTable
    Private ReadOnly dayNames() As String = {"Mon", "Tue", "Wed", "Thu", "Fri", "Sat", "Sun", "Hol"}
    Private ReadOnly dayTexts() As String = {"Monday", "Tuesday", "Wednesday", "Thursday", "Friday", "Saturday", "Sunday", "Holiday"}

    Private Sub DiaDayPart_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim row As DSSetup.tblDayPartsRow = Nothing
        taDayParts.Fill(dtDayParts)
        If DPIdx <> 0 Then row = dtDayParts.FindByidxDayPart(DPIdx)

        Me.Text = "Day Parts for Pay Rate " & tpDPptrs.CurrentDP
        lblMultiplierValue.Text = tpDPptrs.Multiplier
        For i As Integer = 0 To 7
            dgvDayParts.Rows.Add(dayTexts(i), False, "", "", False, "", "")
            If row IsNot Nothing Then
                For w As Integer = 1 To 2
                    If Not row.IsNull("Enable" & w & dayNames(i)) Then dgvDayParts.Rows(i).Cells("colEnable" & w).Value = row("Enable" & w & dayNames(i))
                    If Not row.IsNull("Start" & w & dayNames(i)) Then dgvDayParts.Rows(i).Cells("colStart" & w).Value = Format(row("Start" & w & dayNames(i)), "H:mm")
                    If Not row.IsNull("End" & w & dayNames(i)) Then dgvDayParts.Rows(i).Cells("colEnd" & w).Value = Format(row("End" & w & dayNames(i)), "H:mm")
                Next
            End If
        Next
        If row IsNot Nothing Then
            If Not row.IsNull("PayrateName") Then txtPayrateName.Text = row.PayrateName
            If Not row.IsNull("PayRateAddition") Then nudAddition.Value = CDec(row.PayRateAddition)
        End If
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim row As DSSetup.tblDayPartsRow = Nothing
        dgvDayParts.EndEdit()

        ' Every enabled window needs a start and an end time.
        For i As Integer = 0 To 7
            For w As Integer = 1 To 2
                If dgvDayParts.Rows(i).Cells("colEnable" & w).Value = True Then
                    If Not IsDate(dgvDayParts.Rows(i).Cells("colStart" & w).Value) OrElse Not IsDate(dgvDayParts.Rows(i).Cells("colEnd" & w).Value) Then
                        MessageBox.Show("Enter a start and an end time (for example 22:00) for " & dayTexts(i) & ".", ml_string(935, "Required field missing"), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Exit Sub
                    End If
                End If
            Next
        Next

        If DPIdx <> 0 Then row = dtDayParts.FindByidxDayPart(DPIdx)
        If row Is Nothing Then
            row = dtDayParts.NewtblDayPartsRow()
            row.idxDayPart = TPGENPRIMARYKEY()
            dtDayParts.AddtblDayPartsRow(row)
        End If
        row.PayrateIndex = tpDPptrs.CurrentDP
        row.PayrateName = txtPayrateName.Text.Trim
        row.PayRateMult = CDbl(tpDPptrs.Multiplier)
        row.PayRateAddition = CDbl(nudAddition.Value)
        For i As Integer = 0 To 7
            For w As Integer = 1 To 2
                Dim enabled As Boolean = (dgvDayParts.Rows(i).Cells("colEnable" & w).Value = True)
                row("Enable" & w & dayNames(i)) = enabled
                If enabled Then
                    ' Times are kept on the day Jet uses for a time without a date.
                    row("Start" & w & dayNames(i)) = #12/30/1899#.Add(CDate(dgvDayParts.Rows(i).Cells("colStart" & w).Value).TimeOfDay)
                    row("End" & w & dayNames(i)) = #12/30/1899#.Add(CDate(dgvDayParts.Rows(i).Cells("colEnd" & w).Value).TimeOfDay)
                Else
                    row("Start" & w & dayNames(i)) = #12/30/1899#
                    row("End" & w & dayNames(i)) = #12/30/1899#
                End If
            Next
        Next
        taDayParts.Update(dtDayParts)

        DPIdx = row.idxDayPart
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Leaves the tier without a day part: DPIdx 0 switches it off in the policy.
    ''' </summary>
    Private Sub btnNone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNone.Click
        DPIdx = 0
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class

''' <summary>
''' The day-part pointers of the overtime policy being edited, handed between AddOrEditOvertime and DiaDayPart.
''' </summary>
Public Module DayPartMod

    Public Structure tpDayPartPointers
        Dim DP1 As Double
        Dim DP2 As Double
        Dim DP3 As Double
        Dim DP4 As Double
        Dim DP5 As Double
        Dim DP6 As Double
        ''' <summary>Which tier (1 to 6) is being edited.</summary>
        Dim CurrentDP As Integer
        ''' <summary>The tier's pay rate multiplier, as text.</summary>
        Dim Multiplier As String
    End Structure

    Public tpDPptrs As tpDayPartPointers

    ''' <summary>
    ''' The day part open in DiaDayPart: its key on the way in and the saved key (0 = none) on the way out.
    ''' </summary>
    Public DPIdx As Double

End Module
