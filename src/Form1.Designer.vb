<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.ButtonShowSMTPPassword = New System.Windows.Forms.Button()
        Me.TestMailMessage = New System.Windows.Forms.Label()
        Me.SMTPPassword = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.SMTPUsername = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.SendTestMail = New System.Windows.Forms.Button()
        Me.AlarmSMTPPort = New System.Windows.Forms.NumericUpDown()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.AlarmSMTPSecurity3 = New System.Windows.Forms.RadioButton()
        Me.AlarmSMTPSecurity1 = New System.Windows.Forms.RadioButton()
        Me.AlarmSMTPSecurity2 = New System.Windows.Forms.RadioButton()
        Me.AlarmSMTPText = New System.Windows.Forms.TextBox()
        Me.AlarmSMTPSubject = New System.Windows.Forms.TextBox()
        Me.AlarmSMTPFrom = New System.Windows.Forms.TextBox()
        Me.AlarmSMTPTo = New System.Windows.Forms.TextBox()
        Me.AlarmSMTPServer = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox8.SuspendLayout()
        CType(Me.AlarmSMTPPort, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.RichTextBox1)
        Me.GroupBox8.Controls.Add(Me.ButtonShowSMTPPassword)
        Me.GroupBox8.Controls.Add(Me.TestMailMessage)
        Me.GroupBox8.Controls.Add(Me.SMTPPassword)
        Me.GroupBox8.Controls.Add(Me.Label41)
        Me.GroupBox8.Controls.Add(Me.SMTPUsername)
        Me.GroupBox8.Controls.Add(Me.Label8)
        Me.GroupBox8.Controls.Add(Me.SendTestMail)
        Me.GroupBox8.Controls.Add(Me.AlarmSMTPPort)
        Me.GroupBox8.Controls.Add(Me.Panel2)
        Me.GroupBox8.Controls.Add(Me.AlarmSMTPText)
        Me.GroupBox8.Controls.Add(Me.AlarmSMTPSubject)
        Me.GroupBox8.Controls.Add(Me.AlarmSMTPFrom)
        Me.GroupBox8.Controls.Add(Me.AlarmSMTPTo)
        Me.GroupBox8.Controls.Add(Me.AlarmSMTPServer)
        Me.GroupBox8.Controls.Add(Me.Label34)
        Me.GroupBox8.Controls.Add(Me.Label33)
        Me.GroupBox8.Controls.Add(Me.Label32)
        Me.GroupBox8.Controls.Add(Me.Label31)
        Me.GroupBox8.Controls.Add(Me.Label22)
        Me.GroupBox8.Controls.Add(Me.Label21)
        Me.GroupBox8.Controls.Add(Me.Label19)
        Me.GroupBox8.Location = New System.Drawing.Point(0, 2)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(723, 505)
        Me.GroupBox8.TabIndex = 9
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "SMTP"
        '
        'ButtonShowSMTPPassword
        '
        Me.ButtonShowSMTPPassword.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonShowSMTPPassword.FlatAppearance.BorderSize = 0
        Me.ButtonShowSMTPPassword.FlatStyle = System.Windows.Forms.FlatStyle.[Flat]
        Me.ButtonShowSMTPPassword.Location = New System.Drawing.Point(698, 88)
        Me.ButtonShowSMTPPassword.Name = "ButtonShowSMTPPassword"
        Me.ButtonShowSMTPPassword.Size = New System.Drawing.Size(32, 32)
        Me.ButtonShowSMTPPassword.TabIndex = 134
        Me.ButtonShowSMTPPassword.UseVisualStyleBackColor = True
        '
        'TestMailMessage
        '
        Me.TestMailMessage.AutoSize = True
        Me.TestMailMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TestMailMessage.ForeColor = System.Drawing.Color.Lime
        Me.TestMailMessage.Location = New System.Drawing.Point(439, 176)
        Me.TestMailMessage.Name = "TestMailMessage"
        Me.TestMailMessage.Size = New System.Drawing.Size(94, 24)
        Me.TestMailMessage.TabIndex = 123
        Me.TestMailMessage.Text = "Message"
        Me.TestMailMessage.Visible = False
        '
        'SMTPPassword
        '
        Me.SMTPPassword.Location = New System.Drawing.Point(440, 95)
        Me.SMTPPassword.Name = "SMTPPassword"
        Me.SMTPPassword.Size = New System.Drawing.Size(252, 20)
        Me.SMTPPassword.TabIndex = 122
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(347, 99)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(86, 13)
        Me.Label41.TabIndex = 121
        Me.Label41.Text = "SMTP Password"
        '
        'SMTPUsername
        '
        Me.SMTPUsername.Location = New System.Drawing.Point(440, 71)
        Me.SMTPUsername.Name = "SMTPUsername"
        Me.SMTPUsername.Size = New System.Drawing.Size(252, 20)
        Me.SMTPUsername.TabIndex = 120
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(347, 75)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 13)
        Me.Label8.TabIndex = 119
        Me.Label8.Text = "SMTP Username"
        '
        'SendTestMail
        '
        Me.SendTestMail.FlatStyle = System.Windows.Forms.FlatStyle.[Flat]
        Me.SendTestMail.Location = New System.Drawing.Point(440, 150)
        Me.SendTestMail.Name = "SendTestMail"
        Me.SendTestMail.Size = New System.Drawing.Size(109, 23)
        Me.SendTestMail.TabIndex = 118
        Me.SendTestMail.Text = "Send Test Mail"
        Me.SendTestMail.UseVisualStyleBackColor = True
        '
        'AlarmSMTPPort
        '
        Me.AlarmSMTPPort.Location = New System.Drawing.Point(440, 47)
        Me.AlarmSMTPPort.Maximum = New Decimal(New Integer() {65532, 0, 0, 0})
        Me.AlarmSMTPPort.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.AlarmSMTPPort.Name = "AlarmSMTPPort"
        Me.AlarmSMTPPort.Size = New System.Drawing.Size(66, 20)
        Me.AlarmSMTPPort.TabIndex = 114
        Me.AlarmSMTPPort.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.AlarmSMTPSecurity3)
        Me.Panel2.Controls.Add(Me.AlarmSMTPSecurity1)
        Me.Panel2.Controls.Add(Me.AlarmSMTPSecurity2)
        Me.Panel2.Location = New System.Drawing.Point(440, 120)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(245, 24)
        Me.Panel2.TabIndex = 111
        '
        'AlarmSMTPSecurity3
        '
        Me.AlarmSMTPSecurity3.AutoSize = True
        Me.AlarmSMTPSecurity3.Location = New System.Drawing.Point(108, 4)
        Me.AlarmSMTPSecurity3.Name = "AlarmSMTPSecurity3"
        Me.AlarmSMTPSecurity3.Size = New System.Drawing.Size(45, 17)
        Me.AlarmSMTPSecurity3.TabIndex = 79
        Me.AlarmSMTPSecurity3.TabStop = True
        Me.AlarmSMTPSecurity3.Text = "TLS"
        Me.AlarmSMTPSecurity3.UseVisualStyleBackColor = True
        '
        'AlarmSMTPSecurity1
        '
        Me.AlarmSMTPSecurity1.AutoSize = True
        Me.AlarmSMTPSecurity1.Location = New System.Drawing.Point(3, 3)
        Me.AlarmSMTPSecurity1.Name = "AlarmSMTPSecurity1"
        Me.AlarmSMTPSecurity1.Size = New System.Drawing.Size(51, 17)
        Me.AlarmSMTPSecurity1.TabIndex = 77
        Me.AlarmSMTPSecurity1.TabStop = True
        Me.AlarmSMTPSecurity1.Text = "None"
        Me.AlarmSMTPSecurity1.UseVisualStyleBackColor = True
        '
        'AlarmSMTPSecurity2
        '
        Me.AlarmSMTPSecurity2.AutoSize = True
        Me.AlarmSMTPSecurity2.Location = New System.Drawing.Point(57, 3)
        Me.AlarmSMTPSecurity2.Name = "AlarmSMTPSecurity2"
        Me.AlarmSMTPSecurity2.Size = New System.Drawing.Size(45, 17)
        Me.AlarmSMTPSecurity2.TabIndex = 78
        Me.AlarmSMTPSecurity2.TabStop = True
        Me.AlarmSMTPSecurity2.Text = "SSL"
        Me.AlarmSMTPSecurity2.UseVisualStyleBackColor = True
        '
        'AlarmSMTPText
        '
        Me.AlarmSMTPText.Location = New System.Drawing.Point(89, 96)
        Me.AlarmSMTPText.Multiline = True
        Me.AlarmSMTPText.Name = "AlarmSMTPText"
        Me.AlarmSMTPText.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.AlarmSMTPText.Size = New System.Drawing.Size(252, 68)
        Me.AlarmSMTPText.TabIndex = 110
        '
        'AlarmSMTPSubject
        '
        Me.AlarmSMTPSubject.Location = New System.Drawing.Point(89, 72)
        Me.AlarmSMTPSubject.Name = "AlarmSMTPSubject"
        Me.AlarmSMTPSubject.Size = New System.Drawing.Size(252, 20)
        Me.AlarmSMTPSubject.TabIndex = 109
        '
        'AlarmSMTPFrom
        '
        Me.AlarmSMTPFrom.Location = New System.Drawing.Point(89, 46)
        Me.AlarmSMTPFrom.Name = "AlarmSMTPFrom"
        Me.AlarmSMTPFrom.Size = New System.Drawing.Size(252, 20)
        Me.AlarmSMTPFrom.TabIndex = 108
        '
        'AlarmSMTPTo
        '
        Me.AlarmSMTPTo.Location = New System.Drawing.Point(89, 22)
        Me.AlarmSMTPTo.Name = "AlarmSMTPTo"
        Me.AlarmSMTPTo.Size = New System.Drawing.Size(252, 20)
        Me.AlarmSMTPTo.TabIndex = 107
        '
        'AlarmSMTPServer
        '
        Me.AlarmSMTPServer.Location = New System.Drawing.Point(440, 22)
        Me.AlarmSMTPServer.Name = "AlarmSMTPServer"
        Me.AlarmSMTPServer.Size = New System.Drawing.Size(252, 20)
        Me.AlarmSMTPServer.TabIndex = 104
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(347, 125)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(78, 13)
        Me.Label34.TabIndex = 103
        Me.Label34.Text = "SMTP Security"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(351, 48)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(59, 13)
        Me.Label33.TabIndex = 102
        Me.Label33.Text = "SMTP Port"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(12, 99)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(60, 13)
        Me.Label32.TabIndex = 101
        Me.Label32.Text = "E-Mail Text"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(12, 75)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(75, 13)
        Me.Label31.TabIndex = 100
        Me.Label31.Text = "E-Mail Subject"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(12, 49)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(62, 13)
        Me.Label22.TabIndex = 99
        Me.Label22.Text = "E-Mail From"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(12, 25)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(52, 13)
        Me.Label21.TabIndex = 98
        Me.Label21.Text = "E-Mail To"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(351, 25)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(71, 13)
        Me.Label19.TabIndex = 97
        Me.Label19.Text = "SMTP Server"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(26, 204)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(672, 290)
        Me.RichTextBox1.TabIndex = 136
        Me.RichTextBox1.Text = ""
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(732, 516)
        Me.Controls.Add(Me.GroupBox8)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Text = "Calsavia SMTP Tester"
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.AlarmSMTPPort, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox8 As GroupBox
    Friend WithEvents ButtonShowSMTPPassword As Button
    Friend WithEvents TestMailMessage As Label
    Friend WithEvents SMTPPassword As TextBox
    Friend WithEvents Label41 As Label
    Friend WithEvents SMTPUsername As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents SendTestMail As Button
    Friend WithEvents AlarmSMTPPort As NumericUpDown
    Friend WithEvents Panel2 As Panel
    Friend WithEvents AlarmSMTPSecurity3 As RadioButton
    Friend WithEvents AlarmSMTPSecurity1 As RadioButton
    Friend WithEvents AlarmSMTPSecurity2 As RadioButton
    Friend WithEvents AlarmSMTPText As TextBox
    Friend WithEvents AlarmSMTPSubject As TextBox
    Friend WithEvents AlarmSMTPFrom As TextBox
    Friend WithEvents AlarmSMTPTo As TextBox
    Friend WithEvents AlarmSMTPServer As TextBox
    Friend WithEvents Label34 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents RichTextBox1 As RichTextBox
End Class
