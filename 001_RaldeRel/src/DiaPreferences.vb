''' <summary>
''' Edits the shared tpSettings object through a modal dialog. Load copies each setting into its
''' control, and OK copies each control back, calls Set_Settings and closes with DialogResult.OK.
''' Cancel closes without writing anything. BtnSend sends a test email from the typed SMTP values
''' and, if the send succeeds, goes through the OK path. The browse and USB buttons only fill text
''' boxes, and the daylight-saving handlers switch the date pickers between this year's system dates
''' and manually entered dates.
''' </summary>
Public Class DiaPreferences

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Every control is copied into tpSettings before Set_Settings is called, so Set_Settings
        ' sees the complete set of edited values.
        tpSettings.Archive = ChkArchiveDataFiles.Checked
        ' Any state other than the USB radio is stored as "DataPath", matching Load, which treats
        ' anything but "USB" as the data folder.
        If RBUSB.Checked = True Then
            tpSettings.CollectionSource = "USB"
        Else
            tpSettings.CollectionSource = "DataPath"
        End If
        tpSettings.ImportUSBPath = TxtUSB.Text
        tpSettings.ImportPath = TxtSourceDataPath.Text
        tpSettings.DiscardOrphans = ChkDiscardInvalidiButtons.Checked
        tpSettings.FileStorePath = TxtFileStorePath.Text
        tpSettings.DaylightSaving = ChkAdjustforDayLightSavingTime.Checked
        tpSettings.DaylightManual = ChkDayLightManualSet.Checked
        ' The dates are stored as text with a full month name, an unpadded day and a four-digit
        ' year. Load must be able to convert this text back into a picker value.
        tpSettings.DaylightStart = Format(DTPDayLightStart.Value, "MMMM d, yyyy")
        tpSettings.DaylightEnd = Format(DTPDayLightEnds.Value, "MMMM d, yyyy")
        ' The three checks are independent. If none of the radios is checked, DataMethod keeps its
        ' earlier value.
        If RBImport.Checked = True Then
            tpSettings.DataMethod = "Import"
        End If
        If RBTransfer.Checked = True Then
            tpSettings.DataMethod = "Transfer"
        End If
        If RBEmail.Checked = True Then
            tpSettings.DataMethod = "Email"
        End If
        tpSettings.BatteryWarning = TxtBatteryWarningDays.Text

        'SMTP Email Settings
        tpSettings.EmailSMTP = TxtSMTP.Text
        tpSettings.EmailTo = TxtTo.Text
        tpSettings.EmailFrom = TxtFrom.Text
        tpSettings.EmailSubject = TxtSubject.Text
        tpSettings.EmailBody = TxtBody.Text

        'SMTP security settings
        tpSettings.EmailUserName = TxtUsername.Text
        tpSettings.EmailPassword = TxtPassword.Text
        tpSettings.EmailPort = TxtPort.Text
        tpSettings.EmailSSLEnabled = ChkSSL.Checked


        Set_Settings()
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Nothing is written to tpSettings here, so any edits made in the dialog are discarded.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub DiaPreferences_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ChkArchiveDataFiles.Checked = tpSettings.Archive
        ChkDiscardInvalidiButtons.Checked = tpSettings.DiscardOrphans
        If tpSettings.CollectionSource = "USB" Then
            RBUSB.Checked = True
        Else
            RBDataFolder.Checked = True
        End If
        TxtSourceDataPath.Text = tpSettings.ImportPath
        TxtUSB.Text = tpSettings.ImportUSBPath
        ' A stored value outside the three cases matches no branch and leaves the radios in their
        ' designer state.
        Select Case tpSettings.DataMethod
            Case "Import"
                RBImport.Checked = True
            Case "Transfer"
                RBTransfer.Checked = True
            Case "Email"
                RBEmail.Checked = True
        End Select
        ' When AE_F is True, Import is forced and the transfer options are hidden, so a later OK
        ' stores "Import" whatever was saved before.
        If AE_F = True Then
            RBImport.Checked = True
            gbDataTransferOptions.Visible = False
        End If
        TxtFileStorePath.Text = tpSettings.FileStorePath
        TxtBatteryWarningDays.Text = tpSettings.BatteryWarning
        'Email settings
        TxtSMTP.Text = tpSettings.EmailSMTP
        TxtTo.Text = tpSettings.EmailTo
        TxtFrom.Text = tpSettings.EmailFrom
        TxtSubject.Text = tpSettings.EmailSubject
        TxtBody.Text = tpSettings.EmailBody

        'smtp security
        TxtUsername.Text = tpSettings.EmailUserName
        TxtPassword.Text = tpSettings.EmailPassword
        TxtPort.Text = tpSettings.EmailPort
        ChkSSL.Checked = tpSettings.EmailSSLEnabled
        ChkAdjustforDayLightSavingTime.Checked = tpSettings.DaylightSaving
        ' CheckedChanged fires only when the value actually changes. Calling the handler directly
        ' makes the visibility of the daylight controls match even when the stored value equals
        ' the designer default.
        ChkAdjustforDayLightSavingTime_CheckedChanged(Me, e)

        'Set days
        Dim myInfo As System.Globalization.DaylightTime
        Dim iYear As Integer = (Now.Year)
        ' The system transition dates are taken for the current year only.
        myInfo = TimeZone.CurrentTimeZone.GetDaylightChanges(iYear)
        'Value only. Formatting done during saving
        If tpSettings.DaylightManual = False Then
            ' If this changes the box, its CheckedChanged handler does the same picker setup. The
            ' code below repeats that setup for the case where the value does not change.
            ChkDayLightManualSet.Checked = False
            ' Where the time zone has no Daylight Saving Time both dates are Date.MinValue, which a
            ' DateTimePicker refuses; its MinDate stands for them.
            DTPDayLightStart.Value = If(myInfo.Start < DTPDayLightStart.MinDate, DTPDayLightStart.MinDate, myInfo.Start)
            DTPDayLightEnds.Value = If(myInfo.End < DTPDayLightEnds.MinDate, DTPDayLightEnds.MinDate, myInfo.End)
            DTPDayLightEnds.Enabled = False
            DTPDayLightStart.Enabled = False
        Else
            ChkDayLightManualSet.Checked = True
            ' This converts the text written by OK back into a date. If the stored text does not
            ' convert, Load fails at this point.
            DTPDayLightStart.Value = tpSettings.DaylightStart
            DTPDayLightEnds.Value = tpSettings.DaylightEnd
            DTPDayLightEnds.Enabled = True
            DTPDayLightStart.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' This is a live test using whatever is typed, not the stored settings. It sends one message
    ''' to the single To address.
    ''' </summary>
    Private Sub BtnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSend.Click
        Dim SmtpMail As New System.Net.Mail.SmtpClient
        ' Credentials are always attached, even when the username and password boxes are empty.
        Dim nwc As New System.Net.NetworkCredential(TxtUsername.Text, TxtPassword.Text)

        ' Load connection settings
        SmtpMail.Credentials = nwc
        ' The port must be numeric and the To and From addresses well formed. These conversions
        ' happen inside the Try, so a bad value shows the same error as a failed send.
        Try
            SmtpMail.Port = TxtPort.Text
            SmtpMail.Host = TxtSMTP.Text
            SmtpMail.EnableSsl = ChkSSL.Checked

            ' Prepare mail content
            Dim MailMsg As New System.Net.Mail.MailMessage
            MailMsg.To.Clear()
            MailMsg.To.Add(New System.Net.Mail.MailAddress(TxtTo.Text))
            MailMsg.From = New System.Net.Mail.MailAddress(TxtFrom.Text)
            MailMsg.Subject = TxtSubject.Text


            ' Send out mail
            MailMsg.Body = TxtBody.Text
            SmtpMail.Send(MailMsg)
            MsgBox("Email was sent successfully!", MsgBoxStyle.Information)
        Catch ex As Exception
            ' The exception detail is not shown. Exit Sub keeps the dialog open and leaves
            ' tpSettings unchanged.
            MsgBox("Error Sending Email", MsgBoxStyle.Exclamation)
            Exit Sub
        End Try
        ' After a successful test the dialog closes as OK through the OK path, which saves the
        ' typed values.
        OK_Button_Click(sender, e)


    End Sub

    Private Sub BtnBrowseStore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBrowseStore.Click
        ' The ShowDialog result is ignored. On Cancel, SelectedPath keeps this starting value, so
        ' any unsaved text in the box is replaced by the stored path.
        FBDFileStore.SelectedPath = tpSettings.FileStorePath
        FBDFileStore.ShowDialog()
        TxtFileStorePath.Text = FBDFileStore.SelectedPath
    End Sub

    Private Sub BtnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBrowse.Click
        ' As with the file store, cancelling the browser puts tpSettings.ImportPath back into the
        ' box.
        FBDImportPath.SelectedPath = tpSettings.ImportPath
        FBDImportPath.ShowDialog()
        TxtSourceDataPath.Text = FBDImportPath.SelectedPath
    End Sub

    Private Sub BtnFindUSB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFindUSB.Click
        Dim DetectUSB As New DiaUSBDetect
        ' Clearing the shared USBDriveLetter first means a letter left over from an earlier
        ' detection cannot be mistaken for a new result.
        USBDriveLetter = ""
        DetectUSB.ShowDialog()
        ' If the detection dialog leaves USBDriveLetter empty, the existing text is kept.
        If USBDriveLetter <> "" Then
            TxtUSB.Text = USBDriveLetter
        End If

    End Sub

    ''' <summary>
    ''' This runs on the user's clicks and also when Load changes the box.
    ''' </summary>
    Private Sub ChkDayLightManualSet_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkDayLightManualSet.CheckedChanged
        Dim myInfo As System.Globalization.DaylightTime
        Dim iYear As Integer = (Now.Year)
        myInfo = TimeZone.CurrentTimeZone.GetDaylightChanges(iYear)
        ' Unchecking the box resets both pickers to this year's system dates and locks them.
        ' Checking it only unlocks them and keeps the dates that are showing.
        If ChkDayLightManualSet.Checked = False Then
            ' Where the time zone has no Daylight Saving Time both dates are Date.MinValue, which a
            ' DateTimePicker refuses; its MinDate stands for them.
            DTPDayLightStart.Value = If(myInfo.Start < DTPDayLightStart.MinDate, DTPDayLightStart.MinDate, myInfo.Start)
            DTPDayLightEnds.Value = If(myInfo.End < DTPDayLightEnds.MinDate, DTPDayLightEnds.MinDate, myInfo.End)
            DTPDayLightEnds.Enabled = False
            DTPDayLightStart.Enabled = False
        Else
            DTPDayLightEnds.Enabled = True
            DTPDayLightStart.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Only visibility changes here. OK still saves the picker and manual-set values while they are
    ''' hidden.
    ''' </summary>
    Private Sub ChkAdjustforDayLightSavingTime_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkAdjustforDayLightSavingTime.CheckedChanged
        If ChkAdjustforDayLightSavingTime.Checked = True Then
            DTPDayLightStart.Visible = True
            DTPDayLightEnds.Visible = True
            ChkDayLightManualSet.Visible = True
            LblDaylightSavingEnd.Visible = True
            LblDaylightSavingStart.Visible = True
            LblManualNote.Visible = True
            LblManualNoteLabel.Visible = True
        Else
            DTPDayLightStart.Visible = False
            DTPDayLightEnds.Visible = False
            ChkDayLightManualSet.Visible = False
            LblDaylightSavingEnd.Visible = False
            LblDaylightSavingStart.Visible = False
            LblManualNote.Visible = False
            LblManualNoteLabel.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The explanation dialog is modal and returns nothing that this form uses.
    ''' </summary>
    Private Sub BtnExplainDaylight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExplainDaylight.Click
        Dim explain As New DiaExplainDaylightSaving
        explain.ShowDialog()
    End Sub

End Class
