Imports System.IO
Imports System.Text.RegularExpressions
Imports Settings = net.homeip.ralsanix.amaban.My.MySettings

' Ordering through 1-Click, and each page that the shop answers with.
Public Class OrderTests
    Inherits ProgramTest

    ''' <summary>
    ''' The test page files (.htm) in Dir. Each order test waits until there are none left before it
    ''' ends.
    ''' </summary>
    Private Function OrderPages() As String()
        Return Directory.GetFiles(Dir, "*.htm")
    End Function

    <Fact>
    Public Sub TheCheckOrdersAnItemInStockWithTheStoredPassword()
        Settings.Default.AmazonPassword = "password"
        WriteData("B000000002 3 あまばんテスト商品 その2")
        ' An order count of 1 with stock 3: one order must take the shop's stock to 2 and the
        ' row's count to 0.
        WriteIni({{"B000000002", "1"}}, "[Checker]", "Interval=2", "[Sound]", "soundEnabled=False", "orderSound=False")
        Dim form As Form1 = Start()

        Ui.Run(Sub() form.Button3.PerformClick())
        WaitFor(Function() Log(form).Contains("あまばんテスト商品 その2 を注文しました。"))
        StopCheck(form)

        WaitFor(Function() Log(form).Contains("あまばんテスト商品 その2の注文に成功しました。"))
        Assert.Equal(2, StockOf("B000000002"))
        Assert.Equal(0, Ui.Run(Function() form.DataGridView1.Item(3, 0).Value))
        WaitFor(Function() OrderPages().Length = 0)
    End Sub

    <Fact>
    Public Sub WithoutRetryAnOrderCountOfTwoOrdersTwice()
        Settings.Default.AmazonPassword = "password"
        WriteData("B000000002 3 あまばんテスト商品 その2")
        ' With autoRetry=False and a count of 2, exactly two orders must succeed, taking stock
        ' from 3 to 1 and the count to 0.
        WriteIni({{"B000000002", "2"}}, "[Checker]", "Interval=2", "[Sound]", "soundEnabled=False", "orderSound=False", "[Main]", "autoRetry=False")
        Dim form As Form1 = Start()

        Ui.Run(Sub() form.Button3.PerformClick())
        WaitFor(Function() Log(form).Contains("あまばんテスト商品 その2 を注文しました。"))
        StopCheck(form)

        WaitFor(Function() Regex.Matches(Log(form), "その2の注文に成功しました。").Count >= 2)
        ' The three-second pause gives a third order time to show up, which the count of 2 below
        ' rules out.
        Threading.Thread.Sleep(3000)
        Assert.Equal(2, Regex.Matches(Log(form), "その2の注文に成功しました。").Count)
        Assert.Equal(1, StockOf("B000000002"))
        Assert.Equal(0, Ui.Run(Function() form.DataGridView1.Item(3, 0).Value))
    End Sub

    ''' <summary>
    ''' Each case sets one failing state: a wrong password, not signed in, the ASIN missing from the
    ''' catalog (the shop then redirects to its system error page), or 1-Click off. Each expects its
    ''' own log line.
    ''' </summary>
    <Theory>
    <InlineData("wrong", "yes", "on", True, "サイン・インに失敗しました。設定されているパスワードが正しいか確認してください。")>
    <InlineData("password", "no", "on", True, "その2の注文に失敗しました。AmazonのサイトにInternetExplorerでサインインしてください")>
    <InlineData("password", "yes", "on", False, "その2の注文に失敗しました。システムエラーが発生したようです。")>
    <InlineData("password", "yes", "off", True, "その2の注文に失敗しました。1-Clickの設定に問題がある可能性があります。")>
    Public Sub EachFailurePageIsLoggedAndNothingIsOrdered(ByVal password As String, ByVal signedIn As String, ByVal oneClick As String, ByVal inCatalog As Boolean, ByVal expected As String)
        Settings.Default.AmazonPassword = password
        WriteData("B000000002 3 その2", "B000000003 3 ほかの商品")
        WriteIni({{"B000000002", "1"}})
        Dim form As Form1 = Start()
        ' The data is rewritten after Start, so the failing state is present when order(0) runs.
        ' B000000003's stock must stay at 3, showing nothing else was ordered.
        WriteData(signedIn, oneClick, "amaban@1.0.0", If(inCatalog, {"B000000002 3 その2", "B000000003 3 ほかの商品"}, {"B000000003 3 ほかの商品"}))

        Ui.Run(Sub() form.order(0))

        WaitFor(Function() Log(form).Contains(expected))
        Assert.DoesNotContain("注文に成功しました", Log(form))
        Assert.Equal(3, StockOf("B000000003"))
        ' The count stays at 1 because no order went through.
        Assert.Equal(1, Ui.Run(Function() form.DataGridView1.Item(3, 0).Value))
    End Sub

    <Fact>
    Public Sub SoldOutWithTurboRetriesUpToTurboNumAndThenGivesUp()
        Settings.Default.AmazonPassword = "password"
        ' Stock 0 sends every attempt to the sold-out page. With enableTurbo the test expects
        ' exactly 16 failure lines.
        WriteData("B000000002 0 その2")
        WriteIni({{"B000000002", "1"}}, "[Main]", "enableTurbo=True")
        Dim form As Form1 = Start()

        Ui.Run(Sub() form.order(0))

        Dim failure As String = "その2の注文に失敗しました。IEでログインがされていないか、在庫がなくなっていた可能性があります。"
        ' After the 16th failure and with no pages left, one more second must pass without a 17th
        ' line, so the retries have stopped.
        WaitFor(Function() Regex.Matches(Log(form), failure).Count = 16 AndAlso OrderPages().Length = 0)
        Threading.Thread.Sleep(1000)
        Assert.Equal(16, Regex.Matches(Log(form), failure).Count)
    End Sub
End Class
