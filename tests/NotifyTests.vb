Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports Settings = net.homeip.ralsanix.amaban.My.MySettings

' Notifying on arrival and after an order: mail, sound, the item's page.
Public Class NotifyTests
    Inherits ProgramTest

    ''' <summary>
    ''' SMTP_LOG names the file that the SMTP sink prints to. Its length when the test is
    ''' constructed marks where this test's messages begin.
    ''' </summary>
    Private Shared ReadOnly SmtpLog As String = Environment.GetEnvironmentVariable("SMTP_LOG")
    Private ReadOnly mailStart As Long = New FileInfo(SmtpLog).Length

    ' The messages that the SMTP sink printed during this test, as it printed them.
    Private Function Mails() As String()
        Dim printed As String
        ' FileShare.ReadWrite lets the file be opened while the sink still holds it open for
        ' writing.
        Using reader As New StreamReader(New FileStream(SmtpLog, FileMode.Open, FileAccess.Read, FileShare.ReadWrite))
            reader.BaseStream.Seek(mailStart, SeekOrigin.Begin)
            printed = reader.ReadToEnd()
        End Using
        ' Headers such as Subject come as RFC 2047 words (=?utf-8?B?...?=): decoded here.
        printed = Regex.Replace(printed, "=\?utf-8\?B\?([^?]*)\?=", Function(m) Encoding.UTF8.GetString(Convert.FromBase64String(m.Groups(1).Value)), RegexOptions.IgnoreCase)
        ' Skip(1) drops the text before the first separator, so each element that remains is one
        ' message.
        Return printed.Split({"---------- MESSAGE FOLLOWS ----------"}, StringSplitOptions.None).Skip(1).ToArray()
    End Function

    ''' <summary>
    ''' The ini holds the mail password already encrypted with Form1.EncryptString, and the server
    ''' is the local machine, where the sink listens.
    ''' </summary>
    Private Shared ReadOnly MailSettings As String() = {"[Mail]", "SMTPServer=127.0.0.1", "mailFrom=amaban@example.jp", "mailTo=you@example.jp", "Subject=在庫のお知らせ", "user=you", "pass=" & Form1.EncryptString("mail secret", "YOUR_ENCRYPTION_KEY")}

    <Fact>
    Public Sub AnArrivalIsMailedSoundedAndItsPageOpened()
        WriteData("B000000001 0 あまばんテスト商品 その1", "B000000002 0 あまばんテスト商品 その2")
        ' Both items come into stock in the same check, with mail on and openWindow=True. So two
        ' mails are expected, and the arrived item's page must open.
        WriteIni({{"B000000001", "0"}, {"B000000002", "0"}}, MailSettings.Concat({"sendMail=True", "[Checker]", "Interval=1", "[Main]", "openWindow=True"}).ToArray())
        Dim form As Form1 = Start()
        WriteData("B000000001 1 あまばんテスト商品 その1", "B000000002 1 あまばんテスト商品 その2")

        Ui.Run(Sub() form.Button3.PerformClick())
        WaitFor(Function() Log(form).Contains("あまばんテスト商品 その2 が""在庫あり""になりました。"))
        StopCheck(form)

        ' Two sent-mail lines, one for each item, must appear before the messages themselves are
        ' inspected.
        WaitFor(Function() Regex.Matches(Log(form), "メールを送信しました。").Count = 2)
        Dim mail As String = Mails().Single(Function(m) m.Contains("その1"))
        Assert.Contains("To: <you@example.jp>", mail)
        Assert.Contains("Subject: 在庫のお知らせ", mail)
        Assert.Contains("あまばんテスト商品 その1 が""在庫あり""になりました。", mail)
        WaitFor(Function() Output().Contains("http://www.amazon.co.jp/gp/product/B000000002?") AndAlso Output().Contains("あまばんテスト商品 その2" & vbLf & "在庫あり。"))
    End Sub

    <Fact>
    Public Sub ASuccessfulOrderIsMailed()
        ' Settings.Default is shared by all tests, so each order test sets AmazonPassword itself
        ' before starting.
        Settings.Default.AmazonPassword = "password"
        WriteData("B000000002 3 あまばんテスト商品 その2")
        WriteIni({{"B000000002", "1"}}, MailSettings.Concat({"orderMail=True"}).ToArray())
        Dim form As Form1 = Start()

        ' order(0) orders the first row directly, with no stock check running.
        Ui.Run(Sub() form.order(0))

        WaitFor(Function() Mails().Length = 1)
        Assert.Contains("あまばんテスト商品 その2の注文が成功しました。", Mails()(0))
        Assert.Contains("Subject: 在庫のお知らせ", Mails()(0))
    End Sub
End Class
