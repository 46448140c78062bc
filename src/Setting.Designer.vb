<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Setting
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.IntervalNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.AmazonPasswordTextBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TagidTextBox = New System.Windows.Forms.TextBox()
        Me.AutoRetryCheckBox = New System.Windows.Forms.CheckBox()
        Me.OpenWindowCheckBox = New System.Windows.Forms.CheckBox()
        Me.StartTimerCheckBox = New System.Windows.Forms.CheckBox()
        Me.EnableTurboCheckBox = New System.Windows.Forms.CheckBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.SendMailCheckBox = New System.Windows.Forms.CheckBox()
        Me.OrderMailCheckBox = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.MailFromTextBox = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.MailToTextBox = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SubjectTextBox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.SMTPServerTextBox = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.UserTextBox = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PassTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.SoundEnabledCheckBox = New System.Windows.Forms.CheckBox()
        Me.OrderSoundCheckBox = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.SoundFileTextBox = New System.Windows.Forms.TextBox()
        Me.SoundFileButton = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.IntervalNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(368, 240)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.EnableTurboCheckBox)
        Me.TabPage1.Controls.Add(Me.StartTimerCheckBox)
        Me.TabPage1.Controls.Add(Me.OpenWindowCheckBox)
        Me.TabPage1.Controls.Add(Me.AutoRetryCheckBox)
        Me.TabPage1.Controls.Add(Me.TagidTextBox)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.AmazonPasswordTextBox)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.IntervalNumericUpDown)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(360, 214)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "基本"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(101, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "チェック間隔 (秒)"
        '
        'IntervalNumericUpDown
        '
        Me.IntervalNumericUpDown.Maximum = New Decimal(New Integer() {86400, 0, 0, 0})
        Me.IntervalNumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.IntervalNumericUpDown.Location = New System.Drawing.Point(180, 12)
        Me.IntervalNumericUpDown.Name = "IntervalNumericUpDown"
        Me.IntervalNumericUpDown.Size = New System.Drawing.Size(80, 19)
        Me.IntervalNumericUpDown.TabIndex = 1
        Me.IntervalNumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 12)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Amazon のパスワード"
        '
        'AmazonPasswordTextBox
        '
        Me.AmazonPasswordTextBox.Location = New System.Drawing.Point(180, 40)
        Me.AmazonPasswordTextBox.Name = "AmazonPasswordTextBox"
        Me.AmazonPasswordTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.AmazonPasswordTextBox.Size = New System.Drawing.Size(160, 19)
        Me.AmazonPasswordTextBox.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 12)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "アソシエイト ID"
        '
        'TagidTextBox
        '
        Me.TagidTextBox.Location = New System.Drawing.Point(180, 68)
        Me.TagidTextBox.Name = "TagidTextBox"
        Me.TagidTextBox.Size = New System.Drawing.Size(160, 19)
        Me.TagidTextBox.TabIndex = 5
        '
        'AutoRetryCheckBox
        '
        Me.AutoRetryCheckBox.AutoSize = True
        Me.AutoRetryCheckBox.Location = New System.Drawing.Point(14, 98)
        Me.AutoRetryCheckBox.Name = "AutoRetryCheckBox"
        Me.AutoRetryCheckBox.Size = New System.Drawing.Size(250, 16)
        Me.AutoRetryCheckBox.TabIndex = 6
        Me.AutoRetryCheckBox.Text = "注文に失敗したら次のチェックで再び注文する"
        Me.AutoRetryCheckBox.UseVisualStyleBackColor = True
        '
        'OpenWindowCheckBox
        '
        Me.OpenWindowCheckBox.AutoSize = True
        Me.OpenWindowCheckBox.Location = New System.Drawing.Point(14, 120)
        Me.OpenWindowCheckBox.Name = "OpenWindowCheckBox"
        Me.OpenWindowCheckBox.Size = New System.Drawing.Size(250, 16)
        Me.OpenWindowCheckBox.TabIndex = 7
        Me.OpenWindowCheckBox.Text = "在庫ありになったら商品ページを開く"
        Me.OpenWindowCheckBox.UseVisualStyleBackColor = True
        '
        'StartTimerCheckBox
        '
        Me.StartTimerCheckBox.AutoSize = True
        Me.StartTimerCheckBox.Location = New System.Drawing.Point(14, 142)
        Me.StartTimerCheckBox.Name = "StartTimerCheckBox"
        Me.StartTimerCheckBox.Size = New System.Drawing.Size(250, 16)
        Me.StartTimerCheckBox.TabIndex = 8
        Me.StartTimerCheckBox.Text = "起動時に在庫チェックを開始する"
        Me.StartTimerCheckBox.UseVisualStyleBackColor = True
        '
        'EnableTurboCheckBox
        '
        Me.EnableTurboCheckBox.AutoSize = True
        Me.EnableTurboCheckBox.Location = New System.Drawing.Point(14, 164)
        Me.EnableTurboCheckBox.Name = "EnableTurboCheckBox"
        Me.EnableTurboCheckBox.Size = New System.Drawing.Size(320, 16)
        Me.EnableTurboCheckBox.TabIndex = 9
        Me.EnableTurboCheckBox.Text = "在庫切れで注文できなかったらすぐに注文し直す (ターボ)"
        Me.EnableTurboCheckBox.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.PassTextBox)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.UserTextBox)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.SMTPServerTextBox)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.SubjectTextBox)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.MailToTextBox)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.MailFromTextBox)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.OrderMailCheckBox)
        Me.TabPage2.Controls.Add(Me.SendMailCheckBox)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(360, 214)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "メール"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'SendMailCheckBox
        '
        Me.SendMailCheckBox.AutoSize = True
        Me.SendMailCheckBox.Location = New System.Drawing.Point(14, 12)
        Me.SendMailCheckBox.Name = "SendMailCheckBox"
        Me.SendMailCheckBox.Size = New System.Drawing.Size(250, 16)
        Me.SendMailCheckBox.TabIndex = 0
        Me.SendMailCheckBox.Text = "在庫ありになったらメールで知らせる"
        Me.SendMailCheckBox.UseVisualStyleBackColor = True
        '
        'OrderMailCheckBox
        '
        Me.OrderMailCheckBox.AutoSize = True
        Me.OrderMailCheckBox.Location = New System.Drawing.Point(14, 34)
        Me.OrderMailCheckBox.Name = "OrderMailCheckBox"
        Me.OrderMailCheckBox.Size = New System.Drawing.Size(250, 16)
        Me.OrderMailCheckBox.TabIndex = 1
        Me.OrderMailCheckBox.Text = "注文に成功したらメールで知らせる"
        Me.OrderMailCheckBox.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 63)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 12)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "送信元"
        '
        'MailFromTextBox
        '
        Me.MailFromTextBox.Location = New System.Drawing.Point(120, 60)
        Me.MailFromTextBox.Name = "MailFromTextBox"
        Me.MailFromTextBox.Size = New System.Drawing.Size(220, 19)
        Me.MailFromTextBox.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 88)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 12)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "送信先"
        '
        'MailToTextBox
        '
        Me.MailToTextBox.Location = New System.Drawing.Point(120, 85)
        Me.MailToTextBox.Name = "MailToTextBox"
        Me.MailToTextBox.Size = New System.Drawing.Size(220, 19)
        Me.MailToTextBox.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 113)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 12)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "件名"
        '
        'SubjectTextBox
        '
        Me.SubjectTextBox.Location = New System.Drawing.Point(120, 110)
        Me.SubjectTextBox.Name = "SubjectTextBox"
        Me.SubjectTextBox.Size = New System.Drawing.Size(220, 19)
        Me.SubjectTextBox.TabIndex = 7
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 138)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(77, 12)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "SMTP サーバー"
        '
        'SMTPServerTextBox
        '
        Me.SMTPServerTextBox.Location = New System.Drawing.Point(120, 135)
        Me.SMTPServerTextBox.Name = "SMTPServerTextBox"
        Me.SMTPServerTextBox.Size = New System.Drawing.Size(220, 19)
        Me.SMTPServerTextBox.TabIndex = 9
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 163)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(59, 12)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "ユーザー名"
        '
        'UserTextBox
        '
        Me.UserTextBox.Location = New System.Drawing.Point(120, 160)
        Me.UserTextBox.Name = "UserTextBox"
        Me.UserTextBox.Size = New System.Drawing.Size(220, 19)
        Me.UserTextBox.TabIndex = 11
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 188)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(52, 12)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "パスワード"
        '
        'PassTextBox
        '
        Me.PassTextBox.Location = New System.Drawing.Point(120, 185)
        Me.PassTextBox.Name = "PassTextBox"
        Me.PassTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PassTextBox.Size = New System.Drawing.Size(220, 19)
        Me.PassTextBox.TabIndex = 13
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.SoundFileButton)
        Me.TabPage3.Controls.Add(Me.SoundFileTextBox)
        Me.TabPage3.Controls.Add(Me.Label10)
        Me.TabPage3.Controls.Add(Me.OrderSoundCheckBox)
        Me.TabPage3.Controls.Add(Me.SoundEnabledCheckBox)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(360, 214)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "サウンド"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'SoundEnabledCheckBox
        '
        Me.SoundEnabledCheckBox.AutoSize = True
        Me.SoundEnabledCheckBox.Location = New System.Drawing.Point(14, 12)
        Me.SoundEnabledCheckBox.Name = "SoundEnabledCheckBox"
        Me.SoundEnabledCheckBox.Size = New System.Drawing.Size(250, 16)
        Me.SoundEnabledCheckBox.TabIndex = 0
        Me.SoundEnabledCheckBox.Text = "在庫ありになったら音を鳴らす"
        Me.SoundEnabledCheckBox.UseVisualStyleBackColor = True
        '
        'OrderSoundCheckBox
        '
        Me.OrderSoundCheckBox.AutoSize = True
        Me.OrderSoundCheckBox.Location = New System.Drawing.Point(14, 34)
        Me.OrderSoundCheckBox.Name = "OrderSoundCheckBox"
        Me.OrderSoundCheckBox.Size = New System.Drawing.Size(250, 16)
        Me.OrderSoundCheckBox.TabIndex = 1
        Me.OrderSoundCheckBox.Text = "注文に成功したら音を鳴らす"
        Me.OrderSoundCheckBox.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 63)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(90, 12)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "サウンド ファイル"
        '
        'SoundFileTextBox
        '
        Me.SoundFileTextBox.Location = New System.Drawing.Point(14, 80)
        Me.SoundFileTextBox.Name = "SoundFileTextBox"
        Me.SoundFileTextBox.Size = New System.Drawing.Size(260, 19)
        Me.SoundFileTextBox.TabIndex = 3
        '
        'SoundFileButton
        '
        Me.SoundFileButton.Location = New System.Drawing.Point(280, 78)
        Me.SoundFileButton.Name = "SoundFileButton"
        Me.SoundFileButton.Size = New System.Drawing.Size(60, 23)
        Me.SoundFileButton.TabIndex = 4
        Me.SoundFileButton.Text = "参照..."
        Me.SoundFileButton.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(224, 258)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Location = New System.Drawing.Point(305, 258)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "キャンセル"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "サウンド ファイル (*.wav)|*.wav|すべてのファイル (*.*)|*.*"
        '
        'Setting
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button2
        Me.ClientSize = New System.Drawing.Size(392, 293)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Setting"
        Me.Text = "設定"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.IntervalNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents IntervalNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents AmazonPasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TagidTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AutoRetryCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents OpenWindowCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents StartTimerCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents EnableTurboCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents SendMailCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents OrderMailCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents MailFromTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents MailToTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents SubjectTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents SMTPServerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents UserTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PassTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents SoundEnabledCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents OrderSoundCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents SoundFileTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SoundFileButton As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
