Imports System.IO

' The item's page, the version check, the browser test.
Public Class BrowserTests
    Inherits ProgramTest

    <Fact>
    Public Sub TheOrderWindowMenuLoadsTheSelectedItemsPage()
        WriteData("B000000001 0 あまばんテスト商品 その1", "B000000002 3 あまばんテスト商品 その2")
        WriteIni({{"B000000001", "0"}, {"B000000002", "0"}})
        Dim form As Form1 = Start()
        ' The ASIN is read from the grid instead of being assumed, because the later checks build
        ' the expected page from its last character: B000000002 expects the title その2 with 在庫あり,
        ' and any other ASIN expects 現在在庫切れです.
        Dim asin As String = Ui.Run(Function() CStr(form.DataGridView1.Item(1, 1).Value))
        SelectRow(form, 1)

        Ui.Run(Sub() form.注文画面を開くToolStripMenuItem.PerformClick())

        ' The page address must carry both the selected ASIN and the associate tag query, with
        ' nothing else before the ASIN.
        WaitFor(Function() Output().Contains("http://www.amazon.co.jp/gp/product/" & asin & "?ie=UTF8&tag=YOUR_ASSOCIATE_TAG"))
        WaitFor(Function() Output().Contains("あまばんテスト商品 その" & asin.Last() & vbLf & If(asin.EndsWith("2"), "在庫あり。", "現在在庫切れです。")))
    End Sub

    <Fact>
    Public Sub ANewerVersionOffersTheDownloadPage()
        ' A version with one more component than Application.ProductVersion must count as newer.
        ' The next test passes the same version and expects the up-to-date message instead.
        WriteData("yes", "on", "amaban@" & Application.ProductVersion & ".1", {})
        WriteIni(New String(-1, 1) {})
        Dim form As Form1 = Start()

        ' Post is used wherever the click shows a message box, which Answer then reads and closes
        ' with the given button.
        Ui.Post(Sub() form.最新版の確認ToolStripMenuItem.PerformClick())

        Assert.EndsWith(": 新しいバージョンが見つかりました。最新版をダウンロードしますか？", Answer(DialogResult.OK))
        WaitFor(Function() Output().Contains("http://www.amaban.example/amaban/" & vbLf))
    End Sub

    <Fact>
    Public Sub TheSameVersionIsTheLatest()
        WriteData("yes", "on", "amaban@" & Application.ProductVersion, {})
        WriteIni(New String(-1, 1) {})
        Dim form As Form1 = Start()

        Ui.Post(Sub() form.最新版の確認ToolStripMenuItem.PerformClick())

        Assert.Equal("あまばん: お使いのバージョンは最新版です。", Answer(DialogResult.OK))
    End Sub

    <Fact>
    Public Sub TheBrowserTestOpensTheTestPageOfTheWorkingFolder()
        ' The test page is copied into Dir because the test expects the menu to open it from the
        ' working folder, by the file URI checked below.
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "browserTest.htm"), Path.Combine(Dir, "browserTest.htm"))
        WriteIni(New String(-1, 1) {})
        Dim form As Form1 = Start()

        Ui.Post(Sub() form.ブラウザ設定テストToolStripMenuItem.PerformClick())

        Assert.StartsWith("ブラウザテスト: OKをクリックするとブラウザが起動します。", Answer(DialogResult.OK))
        WaitFor(Function() Output().Contains(New Uri(Path.Combine(Dir, "browserTest.htm")).AbsoluteUri & vbLf & "ブラウザ設定テスト" & vbLf & "テスト成功！" & vbLf))
        ' The page's fallback text must be absent, which shows that the page's script ran in the
        ' browser.
        Assert.DoesNotContain("スクリプトが実行されませんでした。", Output())
    End Sub
End Class
