''' <summary>
''' Builds small command files for a station on a USB drive, each made of a hex offset record and a
''' "99:Y" record. Each button handler asks the user to confirm and checks that the import path
''' exists. It then writes the records through tpWriteFile to a file named from the selected
''' station's serial number and clears the shared Records array. The memory reset button only calls
''' ResetStationMemory.
''' </summary>
Public Class DiaAdvanced

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub DiaAdvanced_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    Private Sub BtnGetTrans_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSubtractFromTail.Click
        Dim Response, cmdFilename

        Dim TransHex As String

        ' Display message.
        Response = MsgBox("Are you sure you want to retrieve this number of transactions from the station?" & vbCrLf & vbCrLf & _
        "By selecting 'Yes' the command file will be written to the USB drive." & vbCrLf & _
        "In order to complete the task the USB drive should be inserted the stations USB port and management iButton tapped to the 'IN' probe.", _
        vbYesNo Or vbQuestion)

        ' The count is multiplied by 11, converted to hex and left-padded to five digits: 5 gives
        ' 55, which is hex "37" and becomes "00037". A product above hex FFFFF gives more than
        ' five digits, because PadLeft never truncates.
        TransHex = Hex(NUDSubtractFromTail.Value * 11).PadLeft(5, "0"c)

        If Response = vbYes Then    ' User chose Yes.
            If IO.Directory.Exists(tpSettings.ImportPath) Then

                ' Spaces pad each record to 20 characters: "07:", then five hex digits, then
                ' twelve spaces. Because of the trailing "+", Split returns a third, empty element
                ' after the two records.
                Dim cmdRecords As String = "07:" & TransHex & "            +"
                cmdRecords += "99:Y                +"
                Records = cmdRecords.Split("+"c)
                ' Substring(5, 5) takes characters six through ten of the serial number, so the
                ' serial must have at least ten characters or the call throws. The file name is X,
                ' then those five characters, then "00.TPI", inside ImportPath.
                cmdFilename = tpSettings.ImportPath & "X" & tp2830(StnIndex).SerialNumber.Substring(5, 5) & "00.TPI"
                tpWriteFile(cmdFilename, Records)
                ' Records is shared state that is set only for the write and cleared right after
                ' it.
                Records = Nothing

                MsgBox("Remove the USB drive from the PC and insert it into the ZalvaRex Extreme station, and then tap the system iButton.", vbInformation)

            Else
                MsgBox("The drive or directory " & tpSettings.ImportPath & " does not exist!" & vbCrLf & vbCrLf & "Either insert the USB drive or change the value in system settings.", vbExclamation)
            End If

        End If

    End Sub
    Private Sub BtnResetMemory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnResetMemory.Click

        ResetStationMemory()
    End Sub
    Private Sub BtnSetAddressLocations_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSetAddressLocations.Click
        Dim Response, cmdFilename

        Dim HeadHex As String
        Dim TailHex As String

        ' Display message.
        Response = MsgBox("Are you sure you want to set the stations beginning and ending memory locations?" & vbCrLf & vbCrLf & _
        "By selecting 'Yes' the command file will be written to the USB drive." & vbCrLf & _
        "In order to complete the task the USB drive should be inserted the stations USB port and management iButton tapped to the 'IN' probe.", _
        vbYesNo Or vbQuestion)
        ' Head and tail are scaled and padded the same way as the count in BtnGetTrans_Click, so
        ' the 09 record carries ten hex digits, head first. For example, head 2 gives "00016" and
        ' tail 4 gives "0002C".
        HeadHex = Hex(NUDHead.Value * 11).PadLeft(5, "0"c)
        TailHex = Hex(NUDTail.Value * 11).PadLeft(5, "0"c)

        If Response = vbYes Then    ' User chose Yes.
            If IO.Directory.Exists(tpSettings.ImportPath) Then

                ' Seven trailing spaces keep this record at 20 characters, the same length as the
                ' single-value records.
                Dim cmdRecords As String = "09:" & HeadHex & TailHex & "       +"
                cmdRecords += "99:Y                +"
                Records = cmdRecords.Split("+"c)
                ' The file name is built exactly as in the other handlers, so every command for a
                ' given station goes to the same path.
                cmdFilename = tpSettings.ImportPath & "X" & tp2830(StnIndex).SerialNumber.Substring(5, 5) & "00.TPI"
                tpWriteFile(cmdFilename, Records)
                Records = Nothing
                MsgBox("Remove the USB drive from the PC and insert it into the ZalvaRex Extreme station, and then tap the system iButton.", vbInformation)

            Else
                MsgBox("The drive or directory " & tpSettings.ImportPath & " does not exist!" & vbCrLf & vbCrLf & "Either insert the USB drive or change the value in system settings.", vbExclamation)
            End If

        End If

    End Sub
    Private Sub BtnAddtoHead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAddtoHead.Click
        Dim Response, cmdFilename

        Dim HeadHex As String

        ' Display message.
        Response = MsgBox("Are you sure you want to retrieve this number of transactions from the station?" & vbCrLf & vbCrLf & _
        "By selecting 'Yes' the command file will be written to the USB drive." & vbCrLf & _
        "In order to complete the task the USB drive should be inserted the stations USB port and management iButton tapped to the 'IN' probe.", _
        vbYesNo Or vbQuestion)

        ' The value is scaled and padded as in the other handlers, but the result goes into an
        ' "08" record.
        HeadHex = Hex(NUDAddtoHead.Value * 11).PadLeft(5, "0"c)


        If Response = vbYes Then    ' User chose Yes.

            If IO.Directory.Exists(tpSettings.ImportPath) Then
                ' Twelve spaces pad this record to 20 characters, like the "07" record.
                Dim cmdRecords As String = "08:" & HeadHex & "            +"
                cmdRecords += "99:Y                +"
                Records = cmdRecords.Split("+"c)
                cmdFilename = tpSettings.ImportPath & "X" & tp2830(StnIndex).SerialNumber.Substring(5, 5) & "00.TPI"
                tpWriteFile(cmdFilename, Records)
                Records = Nothing

                MsgBox("Remove the USB drive from the PC and insert it into the ZalvaRex Extreme station, and then tap the system iButton.", vbInformation)

            Else
                MsgBox("The drive or directory " & tpSettings.ImportPath & " does not exist!" & vbCrLf & vbCrLf & "Either insert the USB drive or change the value in system settings.", vbExclamation)
            End If

        End If
    End Sub

End Class
