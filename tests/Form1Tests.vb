Imports System.Drawing
Imports System.Net
Imports System.Windows.Forms
Imports netDumbster.smtp
Imports Xunit

Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Built per test-class instance on loopback with a random port; xUnit creates a fresh instance
    ''' for each test, so every test starts with its own server and a received count of zero.
    ''' </summary>
    Private ReadOnly server As SimpleSmtpServer = Configuration.Configure().WithAddress(IPAddress.Loopback).WithRandomPort().Build()

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Runs after each test so the next test's server does not share state with this one.
        server.Stop()
    End Sub

    ' Fills the form as a user would and clicks Send Test Mail; security is the option's index
    ' (1 None, 2 SSL, 3 TLS), 0 leaves all three unchecked.
    Private Function Send(addresses As String, security As Integer) As Form1
        Dim form As New Form1()
        form.Show()
        form.AlarmSMTPTo.Text = addresses
        form.AlarmSMTPFrom.Text = "sender@example.org"
        form.AlarmSMTPSubject.Text = "Hello"
        form.AlarmSMTPText.Text = "<b>Test</b>"
        form.AlarmSMTPServer.Text = "localhost"
        ' Points the form at this test server's randomly chosen port rather than a fixed one.
        form.AlarmSMTPPort.Value = server.Configuration.Port
        form.SMTPUsername.Text = "user"
        form.SMTPPassword.Text = "secret"
        ' Slot 0 is Nothing so the security index maps straight to its radio button; index 0 never
        ' reaches the lookup because of the guard below.
        Dim options As RadioButton() = {Nothing, form.AlarmSMTPSecurity1, form.AlarmSMTPSecurity2, form.AlarmSMTPSecurity3}
        If security > 0 Then options(security).Checked = True
        form.SendTestMail.PerformClick()
        ' Processes queued window messages so the form's updates from the click are in place
        ' before the assertions read them.
        Application.DoEvents()
        Return form
    End Function

    <Fact>
    Public Sub SendsOneHtmlMessageToEveryRecipient()
        Using form = Send("a@example.org;b@example.org", 1)
            Assert.Equal("Test Message Send", form.TestMailMessage.Text)
            Assert.Equal("Test Message Send", form.RichTextBox1.Text)
            ' The two semicolon-separated addresses arrive as a single message carrying both
            ' recipients, not one message per address.
            Assert.Equal(1, server.ReceivedEmailCount)
            Dim mail = server.ReceivedEmail(0)
            Assert.Equal({"a@example.org", "b@example.org"}, mail.ToAddresses.Select(Function(a) a.Address))
            Assert.Equal("sender@example.org", mail.FromAddress.Address)
            Assert.Equal("Hello", mail.Subject)
            Assert.Contains("Content-Type: text/html", mail.Data)
            Assert.Contains("<b>Test</b>", mail.MessageParts(0).BodyData)
        End Using
    End Sub

    ''' <summary>
    ''' Each row pairs an input with the exception type name expected in RichTextBox1.
    ''' </summary>
    <Theory>
    <InlineData("", 1, "ParseException")>
    <InlineData("a@example.org", 0, "ServiceNotConnectedException")>
    <InlineData("a@example.org", 2, "SslHandshakeException")>
    <InlineData("a@example.org", 3, "NotSupportedException")>
    Public Sub FailuresShowFaildAndSendNothing(addresses As String, security As Integer, exceptionName As String)
        Using form = Send(addresses, security)
            Assert.Equal("Test Message Faild", form.TestMailMessage.Text)
            Assert.Equal(Color.Red, form.TestMailMessage.ForeColor)
            Assert.Contains(exceptionName, form.RichTextBox1.Text)
            ' Confirms that a failed send delivers nothing to the server.
            Assert.Equal(0, server.ReceivedEmailCount)
        End Using
    End Sub
End Class
