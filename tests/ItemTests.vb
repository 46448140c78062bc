' Add by searching, add by ASIN, clear, delete, order count.
Public Class ItemTests
    Inherits ProgramTest

    ''' <summary>
    ''' Every test here starts from three items, with stock 0, 3 and 1. Two titles contain あまばん and
    ''' one does not, which the search test relies on.
    ''' </summary>
    Public Sub New()
        WriteData("B000000001 0 あまばんテスト商品 その1", "B000000002 3 あまばんテスト商品 その2", "B000000003 1 ほかの商品")
    End Sub

    <Fact>
    Public Sub SearchingANameFindsTheMatchingItemsAndAddsTheChosenOne()
        ' A zero-row, two-column array passes no items, so the list starts empty.
        WriteIni(New String(-1, 1) {})
        Dim form As Form1 = Start()
        Ui.Run(Sub() form.Button1.PerformClick())
        Dim search As ItemList = Opened(Of ItemList)()

        ' Searching あまばん must return only the two items whose titles contain it, in data order,
        ' and leave out ほかの商品.
        Dim hits As String() = Ui.Run(Function()
                                          search.TextBox1.Text = "あまばん"
                                          search.Button1.PerformClick()
                                          Return search.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value & "|" & r.Cells(1).Value)).ToArray()
                                      End Function)
        Assert.Equal({"B000000001|あまばんテスト商品 その1", "B000000002|あまばんテスト商品 その2"}, hits)

        ' The selection is cleared first, so only the second hit, B000000002, is selected when
        ' Button2 adds it.
        Ui.Run(Sub()
                   search.DataGridView1.ClearSelection()
                   search.DataGridView1.Rows(1).Selected = True
                   search.Button2.PerformClick()
               End Sub)
        ' The added row shows 在庫あり from its stock of 3, and it starts with an order count of 0.
        Assert.Equal({"在庫あり|B000000002|あまばんテスト商品 その2|0"}, Rows(form))
    End Sub

    <Fact>
    Public Sub AddingByASINAddsTheItemAndAnUnknownOneOnlyLogsTheError()
        WriteIni(New String(-1, 1) {})
        Dim form As Form1 = Start()

        Ui.Run(Sub() form.商品を直接追加ToolStripMenuItem.PerformClick())
        Dim added As Form2 = Opened(Of Form2)()
        Ui.Run(Sub()
                   added.TextBox1.Text = "B000000001"
                   added.Button1.PerformClick()
               End Sub)
        Assert.Equal({"在庫なし|B000000001|あまばんテスト商品 その1|0"}, Rows(form))
        ' Adding a known ASIN writes nothing to the log.
        Assert.Equal("", Log(form))

        Ui.Run(Sub() form.商品を直接追加ToolStripMenuItem.PerformClick())
        Dim unknown As Form2 = Opened(Of Form2)()
        Ui.Run(Sub()
                   unknown.TextBox1.Text = "B999999999"
                   unknown.Button1.PerformClick()
               End Sub)
        ' B999999999 has no item in the data, so the list stays at one row and only the log shows
        ' the failure.
        Assert.Single(Rows(form))
        Assert.NotEqual("", Log(form))
    End Sub

    <Fact>
    Public Sub ClearingAsksFirstAndOnlyOKClears()
        WriteIni({{"B000000001", "0"}, {"B000000002", "0"}})
        Dim form As Form1 = Start()

        Ui.Post(Sub() form.商品のクリアToolStripMenuItem.PerformClick())
        ' Answer returns the box as "caption: message". Cancel must leave both rows, and only the
        ' second prompt, answered with OK, empties the list.
        Assert.Equal("商品のクリア: 商品を全て削除してよろしいですか？", Answer(DialogResult.Cancel))
        Assert.Equal(2, Rows(form).Length)

        Ui.Post(Sub() form.商品のクリアToolStripMenuItem.PerformClick())
        Answer(DialogResult.OK)
        WaitFor(Function() Rows(form).Length = 0)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheSelectedRow()
        WriteIni({{"B000000001", "0"}, {"B000000002", "0"}, {"B000000003", "0"}})
        Dim form As Form1 = Start()
        ' The middle row's text is saved before deleting, so the test can check that exactly that
        ' row went and the other two stayed.
        Dim chosen As String = Rows(form)(1)
        SelectRow(form, 1)

        Ui.Run(Sub() form.削除ToolStripMenuItem.PerformClick())

        Assert.Equal(2, Rows(form).Length)
        Assert.DoesNotContain(chosen, Rows(form))
    End Sub

    <Fact>
    Public Sub TheOrderWindowChangesTheSelectedRowsCount()
        WriteIni({{"B000000001", "0"}, {"B000000002", "0"}})
        Dim form As Form1 = Start()
        SelectRow(form, 1)

        Ui.Run(Sub() form.変更ToolStripMenuItem.PerformClick())
        Dim window As Order = Opened(Of Order)()
        ' The order window opens with the selected row's current count, 0 from the ini.
        Assert.Equal("0", Ui.Run(Function() window.TextBox1.Text))
        Ui.Run(Sub()
                   window.TextBox1.Text = "2"
                   window.Button1.PerformClick()
               End Sub)

        ' Entering 2 and pressing Button1 must change only row 1's count column (index 3), leave
        ' row 0 at 0, and close the window.
        Assert.Equal(2, Ui.Run(Function() form.DataGridView1.Item(3, 1).Value))
        Assert.Equal(0, Ui.Run(Function() form.DataGridView1.Item(3, 0).Value))
        Assert.True(window.IsDisposed)
    End Sub
End Class
