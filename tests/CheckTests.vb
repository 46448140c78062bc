Imports System.Threading

' The stock check.
Public Class CheckTests
    Inherits ProgramTest

    ''' <summary>
    ''' Label1 shows the countdown to the next check. Elsewhere it starts at the interval: 42 after
    ''' a restart, and 28 shortly after a start with Interval=30.
    ''' </summary>
    Private Shared Function Label(ByVal form As Form1) As String
        Return Ui.Run(Function() form.Label1.Text)
    End Function

    <Fact>
    Public Sub TheCheckTurnsAnItemThatCameIntoStockToInStockAndLogsIt()
        WriteData("B000000001 0 あまばんテスト商品 その1")
        ' Interval=1 keeps the wait short, and soundEnabled=False turns off the arrival sound.
        WriteIni({{"B000000001", "0"}}, "[Checker]", "Interval=1", "[Sound]", "soundEnabled=False")
        Dim form As Form1 = Start()
        Assert.Equal({"在庫なし|B000000001|あまばんテスト商品 その1|0"}, Rows(form))

        Ui.Run(Sub() form.Button3.PerformClick())
        Assert.Contains("在庫チェックを開始しました。", Log(form))
        ' The stock rises only after the check has started, so the row can turn to 在庫あり only
        ' through a lookup made by the running check.
        WriteData("B000000001 2 あまばんテスト商品 その1")

        WaitFor(Function() Rows(form)(0).StartsWith("在庫あり|"))
        WaitFor(Function() Log(form).Contains("あまばんテスト商品 その1 が""在庫あり""になりました。"))
        StopCheck(form)
    End Sub

    <Fact>
    Public Sub TheMenuStartsTheCountdownAndStopsIt()
        WriteIni({{"B000000001", "0"}}, "[Checker]", "Interval=30")
        Dim form As Form1 = Start()
        Assert.False(Ui.Run(Function() form.チェック停止PToolStripMenuItem.Enabled))

        Ui.Run(Sub() form.チェック開始BToolStripMenuItem.PerformClick())
        ' Reaching 28 from Interval=30 shows the countdown is running. Button3 must then be
        ' disabled until the check stops.
        WaitFor(Function() Label(form) = "28")
        Assert.False(Ui.Run(Function() form.Button3.Enabled))

        Ui.Run(Sub() form.チェック停止PToolStripMenuItem.PerformClick())
        ' The label is read right after stopping and again 2.5 seconds later. A running countdown
        ' would have changed it in that time, so equal values show it stopped.
        Dim stopped As String = Label(form)
        Thread.Sleep(2500)
        Assert.Equal(stopped, Label(form))
        Assert.True(Ui.Run(Function() form.Button3.Enabled))
        Assert.Contains("在庫チェックを停止しました。", Log(form))
    End Sub

    <Fact>
    Public Sub EveryRowIsCheckedAlsoThoseOffScreen()
        ' i.ToString("00") pads the number, so i = 1 gives B000000101 and i = 10 gives B000000110:
        ' ten rows, more than the grid displays at once, as the assert after Start requires.
        Dim asins As String() = Enumerable.Range(1, 10).Select(Function(i) "B0000001" & i.ToString("00")).ToArray()
        WriteData(asins.Select(Function(a) a & " 0 商品" & a).ToArray())
        Dim items(9, 1) As String
        For i As Integer = 0 To 9
            items(i, 0) = asins(i)
            items(i, 1) = "0"
        Next
        WriteIni(items, "[Checker]", "Interval=1", "[Sound]", "soundEnabled=False")
        Dim form As Form1 = Start()
        Assert.True(Ui.Run(Function() form.DataGridView1.Rows.GetRowCount(DataGridViewElementStates.Displayed)) < 10)
        WriteData(asins.Select(Function(a) a & " 1 商品" & a).ToArray())

        Ui.Run(Sub() form.Button3.PerformClick())
        ' The test stops as soon as one row turns, yet still expects all ten to turn. So the check
        ' must cover the off-screen rows too, and must finish the round that is under way.
        WaitFor(Function() Rows(form).Any(Function(r) r.StartsWith("在庫あり|")))
        StopCheck(form)

        WaitFor(Function() Rows(form).All(Function(r) r.StartsWith("在庫あり|")))
    End Sub

    <Fact>
    Public Sub AnItemThatCantBeLookedUpDoesntEndTheCheckOfTheRowsBelowIt()
        WriteData("B000000001 0 あまばんテスト商品 その1")
        ' The unknown ASIN comes first, so its failed lookup happens before the known row below it
        ' is checked.
        WriteIni({{"B0UNKNOWN9", "0"}, {"B000000001", "0"}}, "[Checker]", "Interval=1", "[Sound]", "soundEnabled=False")
        Dim form As Form1 = Start()
        WriteData("B000000001 2 あまばんテスト商品 その1")

        Ui.Run(Sub() form.Button3.PerformClick())
        WaitFor(Function() Rows(form)(1).StartsWith("在庫あり|"))
        StopCheck(form)
        ' The row that can't be looked up keeps an empty status and title and its count of 0.
        Assert.Equal("|B0UNKNOWN9||0", Rows(form)(0))
    End Sub
End Class
