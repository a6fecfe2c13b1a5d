''' <summary>
''' Sends a support request from a dialog in one of three ways, each reading sender, recipient and
''' body from txtFrom, txtTo and txtBody. btnSend checks the recipient and sends HTML mail through
''' the SMTP host and port in My.Settings. Button1 builds a mailto link and hands it to xdg-open.
''' Button2 sends plain text over the same host, logging in with explicit network credentials. Each
''' click builds its own message, so no state carries between clicks, and failures end in a message
''' box rather than an exception.
''' </summary>
Public Class DiaEmailSupport
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.Click
        Try
            Dim rxMail As New System.Text.RegularExpressions.Regex( _
                "\w+([-+.']\w+)*@\w+([-.]\w+)*\.\w+([-.]\w+)*")
            Dim email As New System.Net.NetworkCredential
            Dim sFrom As String = txtFrom.Text
            Dim sTo As String = txtTo.Text
            Dim sSubject As String = "ZalvaRex support Request"
            Dim sBody As String = txtBody.Text
            ' Only the recipient is checked; a bad or empty sFrom makes the MailMessage
            ' constructor throw, and the Catch shows that message.
            If rxMail.IsMatch(sTo) = False Then
                MsgBox("Invalid Email Address.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            Dim sMailSrv As New System.Net.Mail.SmtpClient
            Dim sMail As New System.Net.Mail.MailMessage(sFrom, sTo, sSubject, sBody)
            ' The body is sent as HTML, so the mail program renders any markup typed in txtBody.
            sMail.IsBodyHtml = True
            ' No credentials are set on this client, unlike Button2_Click.
            sMailSrv.Host = My.Settings.SupportMailServer
            sMailSrv.Port = My.Settings.SupportMailPort
            sMailSrv.Send(sMail)
            ' Reached only when Send returns without throwing.
            MsgBox("Mail has been sent to " & sTo & ".", MsgBoxStyle.Exclamation)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' This matches btnClose.DialogResult, so ShowDialog returns Cancel.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub DiaEmailSupport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Dim to_address As String
            Dim subject As String
            Dim body As String

            ' Encoding keeps "&" or "?" in the address from splitting the mailto query.
            to_address = System.Web.HttpUtility.UrlEncode(txtTo.Text)
            subject = System.Web.HttpUtility.UrlEncode("ZalvaRex support Request")
            ' UrlEncode writes spaces as "+", so "my issue" becomes "my+issue".
            body = System.Web.HttpUtility.UrlEncode(txtBody.Text)

            ' The surrounding quotes pass the whole mailto URI to xdg-open as one argument.
            System.Diagnostics.Process.Start("xdg-open", _
                """mailto:" & to_address & "?subject=" & subject & "&body=" & body & """")
        Catch ex As System.Exception
            ' Runs when xdg-open can't be started, so the user learns no mail program opened.
            MsgBox("Couldn't start default email application" & vbCrLf & ex.Message)

        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Dim NC As New System.Net.NetworkCredential
        Dim sMailSrv As New System.Net.Mail.SmtpClient
        Dim sMail As New System.Net.Mail.MailMessage

        sMail.Subject = "Subject"
        sMail.IsBodyHtml = False
        sMail.Body = txtBody.Text


        NC.UserName = "Support"
        NC.Password = "YOUR_PASSWORD"
        NC.Domain = "Mail.SupportDesk.example"


        ' Must come before Credentials. Setting UseDefaultCredentials replaces Credentials, so
        ' swapping these two lines would drop NC.
        sMailSrv.UseDefaultCredentials = False
        sMailSrv.Credentials = NC
        sMailSrv.Host = My.Settings.SupportMailServer
        sMailSrv.Port = My.Settings.SupportMailPort
        sMailSrv.DeliveryMethod = Net.Mail.SmtpDeliveryMethod.Network

        Try 'Sending email.
            sMail.From = New System.Net.Mail.MailAddress(txtFrom.Text)
            ' To.Add parses the text and accepts a comma-separated list, so several recipients may
            ' be given.
            sMail.To.Add(txtTo.Text)
            ' Send runs inside Try with the address parsing, so a bad address and a failed
            ' delivery both end in the same message box.
            sMailSrv.Send(sMail)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
End Class
