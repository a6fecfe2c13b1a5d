''' <summary>
''' Renames the station selected by StnIndex, both in the shared tp2830 array and in a small import
''' file. The dialog loads its fields from that same entry, so StnIndex must be set before the
''' dialog opens. On OK the new name goes into memory first and is passed to UpdateStationInfo. Then
''' a '+'-joined record set holding only field 24 and the terminator is written through tpWriteFile.
''' </summary>
Public Class DiaRename

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        If TxtStationName.Text.Contains("+") Then
            MsgBox("Station names cannot contain the '+' character.", vbExclamation)
            Exit Sub
        End If

        tp2830(StnIndex).Name = TxtStationName.Text

        UpdateStationInfo(tp2830(StnIndex))

        Dim ModifiedRFC As String
        ModifiedRFC = "24:" & TxtStationName.Text.PadRight(17, " ") & "+"

        ModifiedRFC = ModifiedRFC & "99:Y                +"

        Records = ModifiedRFC.Split("+")

        ' The file name takes characters 6 to 10 of the serial number, so serial "ABCDE12345"
        ' gives "X1234500.TPI". The serial must be at least ten characters long.
        Dim outputfile As Object = tpSettings.ImportPath & "X" & tp2830(StnIndex).SerialNumber.Substring(5, 5) & "00.TPI"
        tpWriteFile(outputfile, Records)
        Records = Nothing
        MsgBox("File created successfully!", vbInformation)

        DialogResult = Windows.Forms.DialogResult.OK

        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub DiaRename_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LblSerialNumber.Text = tp2830(StnIndex).SerialNumber
        TxtStationName.Text = tp2830(StnIndex).Name
    End Sub
End Class
