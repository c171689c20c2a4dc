' Sends one test email from the values entered on the form, using MimeKit to build the message and
' MailKit's SMTP client to deliver it. Clicking the button builds the message, connects with the
' selected security mode, authenticates and sends. The outcome is shown in the TestMailMessage
' label and RichTextBox1.
Imports MimeKit
Imports MailKit

Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub SendTestMail_Click(sender As Object, e As EventArgs) Handles SendTestMail.Click
        TestMailMessage.Visible = True
        TestMailMessage.ForeColor = Color.Blue
        TestMailMessage.Text = "Trying to Send ...."

        Try

            Dim oklist As New InternetAddressList()
            ' Recipients are separated by semicolons, and each piece is parsed on its own; an
            ' empty piece, such as one left by a trailing ";", makes Parse throw, which the Catch
            ' reports as a failure.
            Dim splitaddresses As String() = AlarmSMTPTo.Text.Split(New Char() {";"c})
            For Each addr As String In splitaddresses
                oklist.Add(MailboxAddress.Parse(addr))
            Next
            Dim message As New MimeMessage()
            message.From.Add(MailboxAddress.Parse(AlarmSMTPFrom.Text))
            message.To.AddRange(oklist)
            message.Subject = AlarmSMTPSubject.Text
            ' The body text is sent as HTML.
            message.Body = New TextPart(MimeKit.Text.TextFormat.Html) With {
                .Text = AlarmSMTPText.Text
            }
            Using client = New MailKit.Net.Smtp.SmtpClient()

                ' The checked option decides the security mode; if none is checked, no connection
                ' is made and Authenticate throws.
                If AlarmSMTPSecurity1.Checked Then client.Connect(AlarmSMTPServer.Text, CType(AlarmSMTPPort.Value, Integer), MailKit.Security.SecureSocketOptions.None)
                If AlarmSMTPSecurity2.Checked Then client.Connect(AlarmSMTPServer.Text, CType(AlarmSMTPPort.Value, Integer), MailKit.Security.SecureSocketOptions.SslOnConnect)
                If AlarmSMTPSecurity3.Checked Then client.Connect(AlarmSMTPServer.Text, CType(AlarmSMTPPort.Value, Integer), MailKit.Security.SecureSocketOptions.StartTls)

                client.Authenticate(SMTPUsername.Text, SMTPPassword.Text)
                client.Send(message)
                ' True sends QUIT before the socket closes.
                client.Disconnect(True)
            End Using

            TestMailMessage.ForeColor = Color.Lime
            TestMailMessage.Text = "Test Message Send"
            RichTextBox1.Text = "Test Message Send"
            TestMailMessage.Visible = True
        Catch ex As Exception
            TestMailMessage.ForeColor = Color.Red
            TestMailMessage.Text = "Test Message Faild"
            TestMailMessage.Visible = True
            RichTextBox1.Text = ex.ToString()
        End Try

    End Sub


End Class
