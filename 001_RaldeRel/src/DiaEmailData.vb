' Fills an email form from the shared tpSettings values, lists matching data files from the import
' folder as pre-checked items, and sends the message over SMTP when OK is pressed. Load runs
' first, so the text boxes and file list that OK reads already hold the defaults, along with any
' edits the user makes. Any failure while building or sending shows one generic warning and leaves
' the dialog open.
Imports System.Net.Mail

Public Class DiaEmailData

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        Dim i
        Dim [cstr] As String

        Dim SMTP = New SmtpClient

        Try
            SMTP.Host = tpSettings.EmailSMTP
            SMTP.Credentials = New Net.NetworkCredential(tpSettings.EmailUserName, tpSettings.EmailPassword)
            SMTP.Port = tpSettings.EmailPort
            SMTP.EnableSsl = tpSettings.EmailSSLEnabled

            Dim MyMessage = New MailMessage

            MyMessage.To.Clear()
            ' Address parsing throws on empty or malformed text; inside the Try that shows the error.
            MyMessage.To.Add(New MailAddress(TxtTo.Text))
            MyMessage.From = New MailAddress(TxtFrom.Text)
            MyMessage.Subject = TxtSubject.Text

            ' Only checked entries become attachments. Each entry is the full path returned by
            ' GetFiles, so Attachment can open it directly.
            For i = 0 To ChkLstFiles.CheckedItems.Count - 1
                [cstr] = ChkLstFiles.CheckedItems(i)
                MyMessage.Attachments.Add(New Attachment([cstr]))
            Next

            MyMessage.Body = TxtBody.Text
            SMTP.Send(MyMessage)
            MsgBox("Email was sent successfully!", MsgBoxStyle.Information)

        Catch ex As Exception
            ' Exit Sub skips setting DialogResult and closing, so the user can correct the fields
            ' and press OK again.
            MsgBox("Error Sending Email", MsgBoxStyle.Exclamation)
            Exit Sub
        End Try

        Me.DialogResult = Windows.Forms.DialogResult.OK

        ' Close the form.
        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub


    Private Sub DiaEmailData_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim i

        TxtTo.Text = tpSettings.EmailTo
        TxtFrom.Text = tpSettings.EmailFrom
        TxtSubject.Text = tpSettings.EmailSubject
        TxtBody.Text = tpSettings.EmailBody

        '* Read TR Files
        If IO.Directory.Exists(tpSettings.ImportPath) Then

            Records = IO.Directory.GetFiles(tpSettings.ImportPath, "X*******.DAT")

            Try

                ' When no files match, GetUpperBound returns -1 and the loop body never runs.
                For i = 0 To Records.GetUpperBound(0)

                    If Trim(Records(i)) <> "" Then
                        ' The second argument, True, adds each file already checked, so every file
                        ' found is attached unless the user unchecks it.
                        ChkLstFiles.Items.Add(Records(i), True)
                    End If

                Next i

            Catch
            End Try

        End If


    End Sub

    Private Sub BtnAttach_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub


End Class
