''' <summary>
''' Searches the web service by keyword and hands a chosen item's ASIN to form1. Button1 sends one
''' ItemSearch over the Blended index with the Small response group and lists each hit as an ASIN
''' and title row. Button2 passes the selected row's first cell to form1.AddByASIN and closes. form1
''' must be set before Button2 is used.
''' </summary>
Public Class ItemList

    Public form1 As Form1

    '商品名で検索する
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        DataGridView1.Rows.Clear()
        Try
            Dim service As jp.co.amazon.webservices.AWSECommerceService = New jp.co.amazon.webservices.AWSECommerceService
            Dim itemSearch As jp.co.amazon.webservices.ItemSearch = New jp.co.amazon.webservices.ItemSearch
            Dim itemSearchRequest(0) As jp.co.amazon.webservices.ItemSearchRequest
            itemSearchRequest(0) = New jp.co.amazon.webservices.ItemSearchRequest
            itemSearchRequest(0).Keywords = TextBox1.Text
            itemSearchRequest(0).SearchIndex = "Blended"
            Dim responseGroup(0) As String
            responseGroup(0) = "Small"
            itemSearchRequest(0).ResponseGroup = responseGroup
            itemSearch.SubscriptionId = "YOUR_SUBSCRIPTION_ID"
            itemSearch.AssociateTag = "YOUR_ASSOCIATE_TAG"
            itemSearch.Request = itemSearchRequest
            Dim itemSearchResult As jp.co.amazon.webservices.ItemSearchResponse = service.ItemSearch(itemSearch)

            ' Only the first Items element is read. A reply with no items shows a message and
            ' leaves the grid empty.
            If itemSearchResult.Items(0).Item Is Nothing Then
                MsgBox("該当する商品が見つかりませんでした。", , "商品を追加")
                Exit Sub
            End If
            For Each item As jp.co.amazon.webservices.Item In itemSearchResult.Items(0).Item
                DataGridView1.Rows.Add(New Object() {item.ASIN, item.ItemAttributes.Title})
            Next
        Catch ex As Exception
            ' Any failure lands here, whether from the network or from a reply item lacking
            ' ItemAttributes. Rows added before the failure stay in the grid.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "エラー")
        End Try
    End Sub

    '選んだ商品を追加する
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If DataGridView1.SelectedRows.Count = 0 Then
            Exit Sub
        End If
        form1.AddByASIN(DataGridView1.SelectedRows(0).Cells(0).Value)
        Me.Close()
    End Sub
End Class
