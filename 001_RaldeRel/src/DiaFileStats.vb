''' <summary>
''' Dialog that summarises a clock's transaction file so the user can continue or cancel. On load it
''' scans the shared TranRecs lines and picks out record types 51 to 58 by their first two
''' characters. It copies each field into the shared tp2830New record and fills the name, date and
''' time labels as it goes. If a serial number was read, it is matched against the 64 entries of
''' tp2830. A match calls UpdateStationInfo with tp2830New; otherwise a DiaAddStation dialog runs
''' and station info is reloaded from the database.
''' </summary>
Public Class DiaFileStats


    ''' <summary>
    ''' Setting DialogResult before closing lets the caller of ShowDialog tell Continue from Cancel.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnContinue.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    Private Sub DiaFileStats_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim recType As Object

        Dim yearPart As Object
        Dim recLine As String
        Dim monthPart As System.Object
        Dim dayPart As System.Object
        Dim timePart As System.Object
        Dim i As Object

        Dim clockSerial As Object

        Me.LblFileName.Text = tpFileName
        Me.LblDate.Text = ""
        Me.LblTime.Text = ""
        Me.LblClockName.Text = "Unknown"
        Me.LblClockName.ForeColor = Color.Red

        clockSerial = ""
        ' tp2830New is reset to blanks and zeros first, so any record type missing from this file
        ' leaves a blank value rather than one from an earlier file.
        tp2830New.Active = True
        tp2830New.CompanyName = " "
        tp2830New.FirmwareVersion = " "
        tp2830New.MfgDateTime = " "
        tp2830New.Name = " "
        tp2830New.NameColor = Color.Black
        tp2830New.SerialNumber = " "
        tp2830New.ResetDateTime = " "
        tp2830New.LastImportDateTime = " "
        tp2830New.HeadValue = 0
        tp2830New.TailValue = 0

        ' The upper bound minus one means the last element of TranRecs is not examined. Only lines
        ' containing a colon are parsed, and field data starts at index 3, after the two-character
        ' type and one separator.
        For i = 0 To TranRecs.GetUpperBound(0) - 1
            recLine = Trim_CRLF(TranRecs(i))
            If InStr(recLine, ":") > 0 Then
                recType = recLine.Substring(0, 2)

                Select Case recType
                    Case "51"
                        ' Characters 3–6 and 7–11 are joined with a hyphen, so "51:123456789"
                        ' gives "1234-56789". A line shorter than 12 characters throws here.
                        clockSerial = recLine.Substring(3, 4) & "-" & recLine.Substring(7, 5)

                        tp2830New.SerialNumber = clockSerial
                    Case "52"
                        tp2830New.MfgDateTime = recLine.Substring(3, 10)
                    Case "53"
                        tp2830New.FirmwareVersion = recLine.Substring(3, 6)
                    Case "54"
                        ' The label turns black only when a name record exists, so "Unknown" stays
                        ' red otherwise.
                        Me.LblClockName.ForeColor = Color.Black
                        Me.LblClockName.Text = recLine.Substring(3, 16)
                        tp2830New.Name = Me.LblClockName.Text
                    Case "55"
                        tp2830New.CompanyName = recLine.Substring(3, 16)
                    Case "56"
                        tp2830New.LastImportDateTime = recLine.Substring(3, 10)
                        ' tpTmpDateTime keeps "Invalid Date" unless the date below converts
                        ' successfully.
                        tpTmpDateTime = "Invalid Date"
                        ' The ten characters are read as yymmddhhmm, so "56:2403150930" becomes
                        ' "2024-03-15 09:30".
                        yearPart = "20" & recLine.Substring(3, 2)
                        monthPart = recLine.Substring(5, 2)
                        dayPart = recLine.Substring(7, 2)
                        timePart = recLine.Substring(9, 2) & ":" & recLine.Substring(11, 2)

                        Dim recDate As Date

                        Try

                            ' Assigning the string to a Date converts it implicitly. A string that
                            ' cannot convert throws, and the Catch shows the same invalid-date
                            ' message as the IsDate branch.
                            recDate = yearPart & "-" & monthPart & "-" & dayPart & " " & timePart
                            If IsDate(recDate) Then
                                ' The parsed time is passed through tpAdjustforDayLightSavings
                                ' with argument 1 before it is formatted for display.
                                recDate = tpAdjustforDayLightSavings(recDate, 1)
                                Me.LblDate.Text = Format(recDate, "MMMM d, yyyy")
                                Me.LblTime.Text = Format(recDate, "h:mm tt")

                                tpTmpDateTime = recLine.Substring(3, 10)
                            Else
                                Me.LblContinueText.Text = "The date and time setting of this clock is not valid." & vbNewLine & vbNewLine & "This can occur if the clock was never set or the batteries were changed and the clock was not reset."
                                Me.LblContinueText.ForeColor = Color.Red
                                Me.LblAt.Visible = False
                                Me.LblDate.Text = "Invalid Date!"
                                Me.LblDate.ForeColor = Color.Red
                                Me.LblTime.Visible = False
                                ' Hiding Continue leaves Cancel as the only way to close the
                                ' dialog.
                                Me.BtnContinue.Visible = False
                            End If

                        Catch
                            Me.LblContinueText.Text = "The date and time setting of this clock is not valid." & vbNewLine & vbNewLine & "This can occur if the clock was never set or the batteries were changed and the clock was not reset."
                            Me.LblContinueText.ForeColor = Color.Red
                            Me.LblAt.Visible = False
                            Me.LblDate.Text = "Invalid Date!"
                            Me.LblDate.ForeColor = Color.Red
                            Me.LblTime.Visible = False
                            Me.BtnContinue.Visible = False
                        End Try

                    Case "57"
                        tp2830New.ResetDateTime = recLine.Substring(3, 10)
                    Case "58"
                        Dim kk As Integer

                        ' Two five-digit hex fields are read from positions 3 and 8, so "0001A"
                        ' gives 26. Non-hex characters throw, since no Try surrounds this parse.
                        kk = Int32.Parse(recLine.Substring(3, 5), Globalization.NumberStyles.HexNumber)
                        tp2830New.HeadValue = kk
                        kk = Int32.Parse(recLine.Substring(8, 5), Globalization.NumberStyles.HexNumber)
                        tp2830New.TailValue = kk

                End Select

            End If

        Next

        Dim clockFound
        clockFound = False


        ' The search stops at the first of the 64 tp2830 entries whose serial number matches.
        If clockSerial <> "" Then
            For i = 0 To 63
                If tp2830(i).SerialNumber = clockSerial Then
                    UpdateStationInfo(tp2830New)
                    clockFound = True
                    Exit For
                End If
            Next

            If Not clockFound Then
                Dim addsta As DiaAddStation

                addsta = New DiaAddStation
                addsta.ShowDialog()
                ' Station info is reloaded from the database after the add dialog closes, whatever
                ' result that dialog returned.
                Get_Station_Info_From_Database()
            End If

        End If


    End Sub

End Class
