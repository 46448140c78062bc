Imports System.IO

' Start, keeping the list and settings, the tray.
Public Class MainWindowTests
    Inherits ProgramTest

    <Fact>
    Public Sub StartShowsTheItemsOfTheIniWithTheirStatusAndTitle()
        WriteData("B000000001 0 あまばんテスト商品 その1", "B000000002 3 あまばんテスト商品 その2")
        WriteIni({{"B000000001", "0"}, {"B000000002", "1"}})

        Dim form As Form1 = Start()

        Assert.Equal("ステータス一覧", form.Text)
        ' Rows are sorted before comparing because the test doesn't fix the grid's order. Each row
        ' reads status|ASIN|title|count.
        Assert.Equal({"在庫あり|B000000002|あまばんテスト商品 その2|1", "在庫なし|B000000001|あまばんテスト商品 その1|0"}, Rows(form).OrderBy(Function(r) r).ToArray())
    End Sub

    <Fact>
    Public Sub ClosingWritesTheIniThatTheNextStartReads()
        WriteData("B000000001 0 その1", "B000000002 3 その2")
        ' The counts 0, 2 and 1 must come back unchanged for each ASIN after the close and the new
        ' start below.
        WriteIni({{"B000000001", "0"}, {"B000000002", "2"}, {"B000000009", "1"}})
        Dim form As Form1 = Start()
        ' The settings are changed in memory and then the exit menu is clicked, so the ini checked
        ' next is the one exit writes.
        Ui.Run(Sub()
                   form.interval = 42
                   form.sendMailFlag = True
                   form.Subject = "入荷のお知らせ"
                   form.pass = "mail secret"
                   form.soundEnabled = False
                   form.enableTurbo = True
                   form.tagid = "mytag-22"
                   form.終了FToolStripMenuItem.PerformClick()
               End Sub)
        Dim ini As String = File.ReadAllText(Path.Combine(Dir, "amaban.ini"))
        ' The mail password must not appear in plain text in the ini, yet the restart must still
        ' give back "mail secret".
        Assert.DoesNotContain("mail secret", ini)
        Assert.Contains("pass=", ini)

        Dim again As Form1 = Start()

        ' B000000009, which the shop doesn't know, is kept too.
        Assert.Equal({"|B000000009||1", "在庫あり|B000000002|その2|2", "在庫なし|B000000001|その1|0"}, Rows(again).OrderBy(Function(r) r).ToArray())
        Assert.Equal(42, again.interval)
        Assert.Equal("42", Ui.Run(Function() again.Label1.Text))
        Assert.True(again.sendMailFlag)
        Assert.Equal("入荷のお知らせ", again.Subject)
        Assert.Equal("mail secret", again.pass)
        Assert.False(again.soundEnabled)
        Assert.True(again.enableTurbo)
        Assert.Equal("mytag-22", again.tagid)
    End Sub

    <Fact>
    Public Sub ClosingTheWindowKeepsTheProgramAndExitEndsIt()
        WriteIni({{"B000000001", "0"}})
        Dim form As Form1 = Start()
        Ui.Run(Sub() form.Button3.PerformClick())

        ' Closing the window only takes it off the taskbar. The form stays undisposed, the check
        ' keeps its row, and the mail section isn't written yet.
        Ui.Run(Sub() form.Close())
        Assert.False(form.IsDisposed)
        Assert.False(Ui.Run(Function() form.ShowInTaskbar))
        Assert.DoesNotContain("[Mail]", File.ReadAllText(Path.Combine(Dir, "amaban.ini")))

        Ui.Run(Sub() form.開くToolStripMenuItem.PerformClick())
        Assert.True(Ui.Run(Function() form.ShowInTaskbar))
        Assert.Single(Rows(form))
        Assert.True(Ui.Run(Function() form.Button2.Enabled))

        ' Only exit disposes the form and writes the [Mail] section.
        Ui.Run(Sub() form.終了FToolStripMenuItem.PerformClick())
        Assert.True(form.IsDisposed)
        Assert.Contains("[Mail]", File.ReadAllText(Path.Combine(Dir, "amaban.ini")))
    End Sub
End Class
