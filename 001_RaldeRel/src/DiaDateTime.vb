''' <summary>
''' Builds a date-and-time import file for the station selected by StnIndex and writes it to the
''' configured import folder. OK takes either the current time or the picker values and shifts it
''' through tpAdjustforDayLightSavings. It then packs the result into records in the shared Records
''' array and hands them to tpWriteFile. A timer keeps a live clock label updated.
''' </summary>
Public Class DiaDateTime

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        If IO.Directory.Exists(tpSettings.ImportPath) Then

            Dim strDate As String
            Dim dteDiaDate As DateTime
            If RBCurrentDateTime.Checked Then
                ' The time is formatted to text, adjusted, then parsed back with CDate before
                ' being reformatted as ten digits, two each for year, month, day, hour and minute.
                dteDiaDate = CDate(tpAdjustforDayLightSavings(Format(Now, "yyyy/MM/dd HH:mm"), -1))
                strDate = Format(dteDiaDate, "yyMMddHHmm")
            Else
                dteDiaDate = CDate(tpAdjustforDayLightSavings(Format(DTPDate.Value, "yyyy/MM/dd") & " " & Format(DTPTime.Value, "HH:mm"), -1))
                strDate = Format(dteDiaDate, "yyMMddHHmm")
            End If

            Dim strRecord As String = "03:" & strDate.PadRight(17) & "+"

            strRecord &= "99:Y                +"

            ' The trailing "+" makes Split return three elements, the last one empty.
            Records = strRecord.Split(CChar("+"))

            'Add Trailing \ if needed
            Dim Path As String = Trim(tpSettings.ImportPath)
            If tpSettings.ImportPath.Substring(tpSettings.ImportPath.Length - 1, 1) <> "\" Then Path = tpSettings.ImportPath & "\"

            'The fiveth character on is the SerialNumber of the dia Station.
            Dim filename As String = Path & "X" & tp2830(StnIndex).SerialNumber.Substring(5, 5) & "00.TPI"

            tpWriteFile(filename, Records)
            Records = Nothing

            MsgBox("Remove the USB drive from the PC, insert into the selected station, and tap the system iButton to set the date and time.", MsgBoxStyle.Information)
        Else
            MsgBox("The drive or directory " & tpSettings.ImportPath & " does not exist!" & ControlChars.NewLine & ControlChars.NewLine & "Either insert the USB drive or change the value in system settings.", MsgBoxStyle.Exclamation)
        End If

        ' OK is returned even when the folder was missing and nothing was written.
        Me.DialogResult = Windows.Forms.DialogResult.OK

        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub TimerCurrent_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerCurrent.Tick
        LblNow.Text = Format(Now, "MMM dd, yyyy h:mm:ss tt")
    End Sub

    Private Sub DiaDateTime_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
