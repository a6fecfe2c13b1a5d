' Handlers for the overtime edit form that check two rate boxes, open a help page, and let the
' user pick a day part for each of six pay rates. Each day-part button calls GetDayPartPointers to
' load the row's six pointers into the shared tpDPptrs, then copies its own slot's pointer into
' the shared DPIdx, and shows DiaDayPart modally. On OK, the handler writes whatever DPIdx holds
' after the dialog closes back to ptrDayPartN and sets EnableDayPartN to whether it is nonzero. So
' tpDPptrs and DPIdx must be set before ShowDialog and read only after it returns.
#Region " Option Statements - Imports "

Option Explicit On

#End Region

Partial Public Class AddOrEditOvertime
    Inherits System.Windows.Forms.Form

    Private Sub txtTimesRate2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTimesRate2.LostFocus
        ' Both bad input and negative input end up in the Catch: Double.Parse throws on empty or
        ' non-numeric text, and a negative value throws explicitly. For example, "abc" or "-1.5"
        ' become 0, while "0" and "2.5" are kept.
        Try
            'Make sure we do have a valid value in the rate2multiplier...
            If Double.Parse(txtTimesRate2.Text) < 0 Then Throw New System.Exception
        Catch ex As Exception
            ' Focus goes back to the box before the text is reset, so the user lands on the field
            ' the message is about.
            txtTimesRate2.Select()
            txtTimesRate2.Text = CStr(0)
            MessageBox.Show(ML_String(1002, "You must enter a number (>= than 0) in the Times Pay Rate box.") + vbCrLf + _
                ML_String(995, "A 0 has been placed in there for now."), _
                ML_String(935, "Required field missing"), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub txtTimesRate3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTimesRate3.LostFocus
        Try
            'Make sure we do have a valid value in the rate3multiplier...
            If Double.Parse(txtTimesRate3.Text) < 0 Then Throw New System.Exception
        Catch ex As Exception
            txtTimesRate3.Select()
            txtTimesRate3.Text = CStr(0)
            MessageBox.Show(ML_String(1002, "You must enter a number (>= than 0) in the Times Pay Rate box.") + vbCrLf + _
                ML_String(995, "A 0 has been placed in there for now."), _
                ML_String(935, "Required field missing"), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub btnHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnHelp.Click

        ' This is the default help path, used unless tpSysInfo.Retail is set.
        Dim helpFileName As String = tpAppPath.Root & "\Help-Pro-Enterprise\Definitions\overtime.htm"

        If tpSysInfo.Retail Then
            helpFileName = tpAppPath.Root & "\Help-Retail\Definitions\overtime.htm"
        End If
        ' Backslashes are turned into forward slashes, and the path is wrapped in quotes so a root
        ' with spaces still reaches xdg-open as one argument.
        Try
            ' The desktop's opener opens the page in whatever program is registered for .htm files.
            Process.Start("xdg-open", """" & helpFileName.Replace("\", "/") & """")
        Catch
            ' Only a failure to start the opener lands here, such as the program not being found.
            ' A missing page is left to the opener itself.
            MsgBox("Error opening the file: " + vbCrLf + vbCrLf + helpFileName, MsgBoxStyle.Exclamation)
        End Try

    End Sub

    Private Sub btnPR1DayParts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPR1DayParts.Click
        Dim DiaDayPart As DiaDayPart

        ' This must run first, because it refreshes tpDPptrs from the current row, and DP1 is read
        ' on the next line.
        GetDayPartPointers(1)

        DPIdx = tpDPptrs.DP1

        'Part 1 of the Rate 1 determination...
        'If the Rate1Multiplier is set to null, then use the Rate 1 value as the Rate to look up.
        If System.DBNull.Value.Equals(bsTblOvertime.Current("Rate1Multiplier")) Then
            ' The CDbl/CStr round trip normalises the text, so "1.50" is stored as "1.5".
            ' Non-numeric text makes CDbl throw here, since there is no Try.
            tpDPptrs.Multiplier = CStr(CDbl(txtTimesRate1.Text))
        Else
            tpDPptrs.Multiplier = CStr(CDbl(bsTblOvertime.Current("Rate1Multiplier")))
        End If

        DiaDayPart = New DiaDayPart
        DiaDayPart.ShowDialog()

        ' Cancel or close leaves the row untouched.
        If DiaDayPart.DialogResult = Windows.Forms.DialogResult.OK Then
            ' A pointer of 0 means no day part, so the slot is disabled while the 0 is still
            ' stored.
            If DPIdx = 0 Then
                bsTblOvertime.Current("EnableDayPart1") = False
            Else
                bsTblOvertime.Current("EnableDayPart1") = True
            End If
            bsTblOvertime.Current("ptrDayPart1") = DPIdx
        End If
        ' A form shown with ShowDialog is not disposed when it closes, so it is released here.
        DiaDayPart.Dispose()

    End Sub

    ''' <summary>
    ''' For each of the six slots, the row's pointer is kept only if it is not null and either its
    ''' enable flag is set or it is the slot being edited (DP); otherwise the slot is 0. For
    ''' example, with DP = 2, ptrDayPart2 = 7 and EnableDayPart2 False, DP2 becomes 7. With
    ''' ptrDayPart3 = 4 and EnableDayPart3 False, DP3 becomes 0.
    ''' </summary>
    Sub GetDayPartPointers(ByVal DP As Integer)

        ' CurrentDP records which slot the day-part dialog is being opened for.
        tpDPptrs.CurrentDP = DP

        tpDPptrs.DP1 = 0

        If Not (System.DBNull.Value.Equals(bsTblOvertime.Current("ptrDayPart1"))) Then
            ' VB's Or evaluates both sides, so the enable flag is always converted. The condition
            ' passes for the edited slot even when its flag is off, which lets the dialog show a
            ' disabled slot's stored choice.
            If bsTblOvertime.Current("EnableDayPart1") Or DP = 1 Then
                tpDPptrs.DP1 = CDbl(bsTblOvertime.Current("ptrDayPart1"))
            End If
        End If

        tpDPptrs.DP2 = 0

        If Not (System.DBNull.Value.Equals(bsTblOvertime.Current("ptrDayPart2"))) Then
            If bsTblOvertime.Current("EnableDayPart2") Or DP = 2 Then
                tpDPptrs.DP2 = CDbl(bsTblOvertime.Current("ptrDayPart2"))
            End If
        End If

        tpDPptrs.DP3 = 0

        If Not (System.DBNull.Value.Equals(bsTblOvertime.Current("ptrDayPart3"))) Then
            If bsTblOvertime.Current("EnableDayPart3") Or DP = 3 Then
                tpDPptrs.DP3 = CDbl(bsTblOvertime.Current("ptrDayPart3"))
            End If
        End If

        tpDPptrs.DP4 = 0

        If Not (System.DBNull.Value.Equals(bsTblOvertime.Current("ptrDayPart4"))) Then
            If bsTblOvertime.Current("EnableDayPart4") Or DP = 4 Then
                tpDPptrs.DP4 = CDbl(bsTblOvertime.Current("ptrDayPart4"))
            End If
        End If

        tpDPptrs.DP5 = 0

        If Not (System.DBNull.Value.Equals(bsTblOvertime.Current("ptrDayPart5"))) Then
            If bsTblOvertime.Current("EnableDayPart5") Or DP = 5 Then
                tpDPptrs.DP5 = CDbl(bsTblOvertime.Current("ptrDayPart5"))
            End If
        End If

        tpDPptrs.DP6 = 0

        If Not (System.DBNull.Value.Equals(bsTblOvertime.Current("ptrDayPart6"))) Then
            If bsTblOvertime.Current("EnableDayPart6") Or DP = 6 Then
                tpDPptrs.DP6 = CDbl(bsTblOvertime.Current("ptrDayPart6"))
            End If
        End If

    End Sub

    ''' <summary>
    ''' This is the same flow as rate 1, for slot 2, using Rate2Multiplier or the rate 2 box.
    ''' </summary>
    Private Sub btnPR2DayParts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPR2DayParts.Click
        Dim DiaDayPart As DiaDayPart

        GetDayPartPointers(2)

        DPIdx = tpDPptrs.DP2

        'If the Rate2Multiplier is set to null, then use the Rate 2 value as the Rate to look up.
        If System.DBNull.Value.Equals(bsTblOvertime.Current("Rate2Multiplier")) Then
            ' If txtTimesRate2 is not numeric, CDbl throws. Its LostFocus check normally resets
            ' such text to 0 first.
            tpDPptrs.Multiplier = CStr(CDbl(txtTimesRate2.Text))
        Else
            tpDPptrs.Multiplier = CStr(CDbl(bsTblOvertime.Current("Rate2Multiplier")))
        End If

        DiaDayPart = New DiaDayPart
        DiaDayPart.ShowDialog()
        If DiaDayPart.DialogResult = Windows.Forms.DialogResult.OK Then
            If DPIdx = 0 Then
                bsTblOvertime.Current("EnableDayPart2") = False
            Else
                bsTblOvertime.Current("EnableDayPart2") = True
            End If
            bsTblOvertime.Current("ptrDayPart2") = DPIdx
        End If
        DiaDayPart.Dispose()

    End Sub

    ''' <summary>
    ''' This is the same flow as rate 1, for slot 3, using Rate3Multiplier or the rate 3 box.
    ''' </summary>
    Private Sub btnPR3DayParts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPR3DayParts.Click
        Dim DiaDayPart As DiaDayPart

        GetDayPartPointers(3)

        DPIdx = tpDPptrs.DP3

        'If the Rate3Multiplier is set to null, then use the Rate 3 value as the Rate to look up.
        If System.DBNull.Value.Equals(bsTblOvertime.Current("Rate3Multiplier")) Then
            tpDPptrs.Multiplier = CStr(CDbl(txtTimesRate3.Text))
        Else
            tpDPptrs.Multiplier = CStr(CDbl(bsTblOvertime.Current("Rate3Multiplier")))
        End If

        DiaDayPart = New DiaDayPart
        DiaDayPart.ShowDialog()
        If DiaDayPart.DialogResult = Windows.Forms.DialogResult.OK Then
            If DPIdx = 0 Then
                bsTblOvertime.Current("EnableDayPart3") = False
            Else
                bsTblOvertime.Current("EnableDayPart3") = True
            End If
            bsTblOvertime.Current("ptrDayPart3") = DPIdx
        End If
        DiaDayPart.Dispose()
    End Sub

    ''' <summary>
    ''' Slots 4 to 6 do not set tpDPptrs.Multiplier, so it keeps whatever value was last assigned by
    ''' another handler.
    ''' </summary>
    Private Sub btnPR4DayParts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPR4DayParts.Click
        Dim DiaDayPart As DiaDayPart

        GetDayPartPointers(4)

        DPIdx = tpDPptrs.DP4

        DiaDayPart = New DiaDayPart
        DiaDayPart.ShowDialog()

        If DiaDayPart.DialogResult = Windows.Forms.DialogResult.OK Then
            If DPIdx = 0 Then
                bsTblOvertime.Current("EnableDayPart4") = False
            Else
                bsTblOvertime.Current("EnableDayPart4") = True
            End If
            ' The pointer is written whether or not it is 0, so a cleared choice overwrites the
            ' old pointer with 0.
            bsTblOvertime.Current("ptrDayPart4") = DPIdx
        End If
        DiaDayPart.Dispose()
    End Sub

    ''' <summary>
    ''' This is the same flow as slot 4, for slot 5.
    ''' </summary>
    Private Sub btnPR5DayParts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPR5DayParts.Click
        Dim DiaDayPart As DiaDayPart

        GetDayPartPointers(5)

        DPIdx = tpDPptrs.DP5

        DiaDayPart = New DiaDayPart
        DiaDayPart.ShowDialog()

        If DiaDayPart.DialogResult = Windows.Forms.DialogResult.OK Then
            If DPIdx = 0 Then
                bsTblOvertime.Current("EnableDayPart5") = False
            Else
                bsTblOvertime.Current("EnableDayPart5") = True
            End If
            bsTblOvertime.Current("ptrDayPart5") = DPIdx
        End If
        DiaDayPart.Dispose()

    End Sub

    ''' <summary>
    ''' This is the same flow as slot 4, for slot 6, the last pointer GetDayPartPointers loads.
    ''' </summary>
    Private Sub btnPR6DayParts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPR6DayParts.Click
        Dim DiaDayPart As DiaDayPart

        GetDayPartPointers(6)

        DPIdx = tpDPptrs.DP6

        DiaDayPart = New DiaDayPart
        DiaDayPart.ShowDialog()

        If DiaDayPart.DialogResult = Windows.Forms.DialogResult.OK Then
            If DPIdx = 0 Then
                bsTblOvertime.Current("EnableDayPart6") = False
            Else
                bsTblOvertime.Current("EnableDayPart6") = True
            End If
            bsTblOvertime.Current("ptrDayPart6") = DPIdx
        End If
        ' The dialog is disposed on both the OK and cancel paths.
        DiaDayPart.Dispose()

    End Sub

End Class
