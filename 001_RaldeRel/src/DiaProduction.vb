''' <summary>
''' Builds a production record set from the dialog's serial index, manufacture date, station and
''' company names plus the current time, and writes it to a fixed-named file under the import path.
''' Each field is written as a two-digit tag, a colon and a value padded to 17 characters, and
''' fields are joined with '+'. The string is then split on '+' into the shared Records array, which
''' tpWriteFile writes. Records is cleared only after a successful write.
''' </summary>
Public Class DiaProduction

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        Dim SNIndex As String = TxtUpDown.Value.ToString
        ' For example, an up-down value of 42 becomes "00042".
        SNIndex = SNIndex.PadLeft(5, "0")


        If Not IsDate(TxtMfgDate.Text) Then
            MsgBox("Please enter a valid manufacture date.", vbExclamation)
            Exit Sub
        End If
        If TxtStationName.Text.Contains("+") OrElse TxtCompanyName.Text.Contains("+") Then
            MsgBox("Station and company names cannot contain the '+' character.", vbExclamation)
            Exit Sub
        End If

        Dim ModifiedRFC As String
        ModifiedRFC = "21:" & SNIndex.PadRight(17, " ") & "+"
        ' The date box text passed IsDate above, so CDate does not throw here.
        ModifiedRFC = ModifiedRFC & "22:" & Format(CDate(TxtMfgDate.Text), "yyMMddHHmm").PadRight(17, " ") & "+"
        ModifiedRFC = ModifiedRFC & "24:" & TxtStationName.Text.PadRight(17, " ") & "+"
        ModifiedRFC = ModifiedRFC & "25:" & TxtCompanyName.Text.PadRight(17, " ") & "+"

        Dim StampNow As Date = Now
        ' Gives the same ten-character yyMMddHHmm layout as the manufacture date, from one
        ' captured instant so the parts agree.
        Dim ModifiedDate As String = Format(StampNow, "yy") & Format(StampNow, "MM") & Format(StampNow, "dd") & Format(StampNow, "HH") & Format(StampNow, "mm")
        ModifiedRFC = ModifiedRFC & "03:" & ModifiedDate.PadRight(17, " ") & "+"

        ' "Y" plus 16 spaces keeps this terminator field at the same 17-character width as the
        ' others.
        ModifiedRFC = ModifiedRFC & "99:Y                +"

        ' Because the string ends with '+', the last element of Records is an empty string.
        Records = ModifiedRFC.Split("+")

        Dim outputfile As Object = tpSettings.ImportPath & "X0000000.TPI"

        If IO.Directory.Exists(tpSettings.ImportPath) Then
            tpWriteFile(outputfile, Records)
            Records = Nothing
            MsgBox("File created successfully!", vbInformation)
        Else
            ' Substring(0, 2) takes the drive part of the path, for example "E:" from
            ' "E:\import\", so ImportPath must be at least two characters long.
            MsgBox("A USB drive was not detect on " & tpSettings.ImportPath.Substring(0, 2), vbExclamation)
        End If

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub DiaProduction_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TxtMfgDate.Text = Format(Now, "MMM dd, yyyy HH:mm")
    End Sub
End Class
