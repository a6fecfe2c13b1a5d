''' <summary>
''' Shows a troubleshooting view of one station record, chosen by the current station index, by
''' filling labels when the form loads. Each field is copied inside its own empty Catch, so a
''' missing or badly formed value leaves only that label blank and the rest still load. OK closes
''' with an OK result, clicking the picture reveals a hidden queue group, and the Advanced button
''' opens a further modal dialog.
''' </summary>
Public Class DiaStnProperties

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub DiaStnProperties_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'a troubleshooting form
        'display as much info as we can about our station
        Dim WrkDateTime As Date
        Dim i As Integer = norviVexMod.StnIndex
        With norviVexMod.tp2830(i)

            Me.Text = "ZalvaRex Extreme Station Properties"
            ' Blanking the label before assigning means a failed read leaves it empty rather than
            ' showing designer text.
            Try : LblStnName.Text = "" : LblStnName.Text = .Name : Catch : End Try
            Try : LblSerialNumber.Text = "" : LblSerialNumber.Text = .SerialNumber : Catch : End Try
            Try : LblCompanyName.Text = "" : LblCompanyName.Text = .CompanyName : Catch : End Try
            Try : LblFirmwareVersion.Text = "" : LblFirmwareVersion.Text = .FirmwareVersion : Catch : End Try

            Try
                LblMfgDate.Text = ""
                ' The first ten characters are read as yyMMddHHmm with "20" prefixed to the year,
                ' so "2403151430" becomes "2024-03-15 14:30" and shows as "Mar 15, 2024  2:30 PM";
                ' a shorter string makes Substring throw and the label stays blank.
                WrkDateTime = CDate("20" & .MfgDateTime.Substring(0, 2) & "-" & .MfgDateTime.Substring(2, 2) & "-" & .MfgDateTime.Substring(4, 2) & " " & .MfgDateTime.Substring(6, 2) & ":" & .MfgDateTime.Substring(8, 2))
                LblMfgDate.Text = Format(WrkDateTime, "MMM dd, yyyy  h:mm tt")
            Catch : End Try

            Try
                LblBatteryDate.Text = ""
                WrkDateTime = CDate("20" & .ResetDateTime.Substring(0, 2) & "-" & .ResetDateTime.Substring(2, 2) & "-" & .ResetDateTime.Substring(4, 2) & " " & .ResetDateTime.Substring(6, 2) & ":" & .ResetDateTime.Substring(8, 2))
                LblBatteryDate.Text = Format(WrkDateTime, "MMM dd, yyyy  h:mm tt")
            Catch : End Try

            Try
                LblImportDate.Text = ""
                WrkDateTime = CDate("20" & .LastImportDateTime.Substring(0, 2) & "-" & .LastImportDateTime.Substring(2, 2) & "-" & .LastImportDateTime.Substring(4, 2) & " " & .LastImportDateTime.Substring(6, 2) & ":" & .LastImportDateTime.Substring(8, 2))
                LblImportDate.Text = Format(WrkDateTime, "MMM dd, yyyy  h:mm tt")
            Catch : End Try
            Try : TxtNote.Text = .Note : Catch : End Try
            Try
                ' Shows the value as five-digit zero-padded hex, then decimal, so 255 becomes
                ' "000FF:255".
                LblHeadValue.Text = Hex(.HeadValue).PadLeft(5, "0"c) & ":" & .HeadValue
                LblTailValue.Text = Hex(.TailValue).PadLeft(5, "0"c) & ":" & .TailValue
            Catch : End Try

        End With
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        GrpQueue.Visible = True
    End Sub

    Private Sub BtnAdvanced_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdvanced.Click
        ' Using disposes the dialog once ShowDialog returns.
        Using dia As New DiaAdvanced
            dia.ShowDialog()
        End Using
    End Sub
End Class
