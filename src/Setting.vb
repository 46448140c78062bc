''' <summary>
''' Shows the program's settings for editing and, on Button1, stores them back. Load copies each
''' value from form1's fields into a control, and the Amazon password from My.Settings. Button1
''' copies every control back the same way, saves My.Settings and calls form1.writeConfig before
''' closing. Button2, or closing the window, drops all edits, since nothing is written earlier.
''' form1 must be assigned before the form is shown, because Load reads it at once.
''' </summary>
Public Class Setting

    Public form1 As Form1

    Private Sub Setting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A number outside the NumericUpDown's Minimum to Maximum range throws
        ' ArgumentOutOfRangeException here.
        IntervalNumericUpDown.Value = form1.interval
        AmazonPasswordTextBox.Text = My.Settings.AmazonPassword
        TagidTextBox.Text = form1.tagid
        AutoRetryCheckBox.Checked = form1.autoRetry
        OpenWindowCheckBox.Checked = form1.openWindow
        StartTimerCheckBox.Checked = form1.startTimer
        EnableTurboCheckBox.Checked = form1.enableTurbo

        SendMailCheckBox.Checked = form1.sendMailFlag
        OrderMailCheckBox.Checked = form1.orderMail
        MailFromTextBox.Text = form1.mailFrom
        MailToTextBox.Text = form1.mailTo
        SubjectTextBox.Text = form1.Subject
        SMTPServerTextBox.Text = form1.SMTPServer
        UserTextBox.Text = form1.user
        PassTextBox.Text = form1.pass

        SoundEnabledCheckBox.Checked = form1.soundEnabled
        OrderSoundCheckBox.Checked = form1.orderSound
        SoundFileTextBox.Text = form1.soundFile
    End Sub

    Private Sub SoundFileButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SoundFileButton.Click
        ' The dialog opens on the current path; cancelling leaves the text box as it was.
        OpenFileDialog1.FileName = SoundFileTextBox.Text
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            SoundFileTextBox.Text = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        form1.interval = IntervalNumericUpDown.Value
        My.Settings.AmazonPassword = AmazonPasswordTextBox.Text
        form1.tagid = TagidTextBox.Text
        form1.autoRetry = AutoRetryCheckBox.Checked
        form1.openWindow = OpenWindowCheckBox.Checked
        form1.startTimer = StartTimerCheckBox.Checked
        form1.enableTurbo = EnableTurboCheckBox.Checked

        form1.sendMailFlag = SendMailCheckBox.Checked
        form1.orderMail = OrderMailCheckBox.Checked
        form1.mailFrom = MailFromTextBox.Text
        form1.mailTo = MailToTextBox.Text
        form1.Subject = SubjectTextBox.Text
        form1.SMTPServer = SMTPServerTextBox.Text
        form1.user = UserTextBox.Text
        form1.pass = PassTextBox.Text

        form1.soundEnabled = SoundEnabledCheckBox.Checked
        form1.orderSound = OrderSoundCheckBox.Checked
        form1.soundFile = SoundFileTextBox.Text

        ' My.Settings is saved first, so the password is stored even if writeConfig then throws.
        My.Settings.Save()
        form1.writeConfig()
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
