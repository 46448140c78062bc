' Stand-in for the shop (www.amazon.co.jp), its ECS SOAP service (soap.amazon.co.jp, 2005-03-23)
' and the program's update site (www.amaban.example), which can't be reached here. It is an
' HttpListener on this machine that the program reaches as its http_proxy, so no URL of the
' program changes. Every answer comes from the data file, read again at each request, so stock
' can change while the program runs; an order takes one off the item's stock and is printed.
' Usage: mono amazon.exe PORT DATAFILE
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Xml.Linq

Module Program
    ReadOnly ECS As XNamespace = "http://webservices.amazon.com/AWSECommerceService/2005-03-23"
    ReadOnly Envelope As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    Dim dataFile As String

    Sub Main(ByVal args As String())
        dataFile = args(1)
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://+:" & args(0) & "/")
        listener.Start()
        Console.WriteLine("stubs/amazon: port " & args(0) & ", data " & dataFile)
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Try
                Serve(context)
            Catch ex As Exception
                Console.WriteLine(ex)
                context.Response.StatusCode = 500
            End Try
            context.Response.Close()
        Loop
    End Sub

    Private Sub Serve(ByVal context As HttpListenerContext)
        Dim url As Uri = context.Request.Url
        Dim body As String = New StreamReader(context.Request.InputStream, Encoding.UTF8).ReadToEnd()
        Dim form As Dictionary(Of String, String) = ParseForm(body)
        Dim data As New Data(dataFile)
        Dim path As String = url.AbsolutePath
        Console.WriteLine(context.Request.HttpMethod & " " & url.AbsoluteUri)
        Select Case url.Host
            Case "soap.amazon.co.jp"
                Reply(context, "text/xml", Soap(body, data))
            Case "www.amaban.example"
                If path = "/amaban/version.txt" Then
                    Reply(context, "text/plain", data.Setting("version"))
                ElseIf path = "/amaban/" Then
                    Reply(context, "text/html", Page("あまばん", "<h1>あまばん</h1><p>最新版をダウンロードできます。</p>"))
                Else
                    NotFound(context)
                End If
            Case "www.amazon.co.jp"
                Dim item As Item = data.Find(If(form.ContainsKey("asin"), form("asin"), path.Split("/"c).Last()))
                If path.StartsWith("/gp/product/") AndAlso item IsNot Nothing Then
                    Reply(context, "text/html", Page(item.Title, "<h1>" & WebUtility.HtmlEncode(item.Title) & "</h1><p>" & If(item.Stock > 0, "在庫あり。", "現在在庫切れです。") & "</p>"))
                ElseIf path = "/gp/errors/system-error.html" Then
                    Reply(context, "text/html", Page("エラー", "<h1>エラー</h1><p>システムエラーが発生しました。</p>"))
                ElseIf path = "/gp/sign-in.html" Then
                    Reply(context, "text/html", Page("サインイン", "<h1>サインイン</h1><form method=""post"" action=""/gp/sign-in.html""><p>Ｅメールアドレスを入力してください <input type=""text"" name=""email""></p><p>パスワードを入力してください <input type=""password"" name=""password""></p></form>"))
                ElseIf path.StartsWith("/gp/one-click/one-click") Then
                    OneClick(context, data, item)
                ElseIf path = "/gp/flex/checkout/sign-in/select.html" Then
                    Checkout(context, data, item, If(form.ContainsKey("password"), form("password"), ""))
                Else
                    NotFound(context)
                End If
            Case Else
                NotFound(context)
        End Select
    End Sub

    ' The 1-Click post: each state of the data file gives the page that the shop gives then.
    Private Sub OneClick(ByVal context As HttpListenerContext, ByVal data As Data, ByVal item As Item)
        If item Is Nothing Then
            context.Response.Redirect("http://www.amazon.co.jp/gp/errors/system-error.html")
        ElseIf data.Setting("signedin") <> "yes" Then
            context.Response.Redirect("https://www.amazon.co.jp/gp/sign-in.html")
        ElseIf data.Setting("oneclick") <> "on" Then
            Reply(context, "text/html", Page("重要なお知らせ", "<h1>重要なお知らせ</h1><p>1-Click注文が有効になっていません。</p>"))
        ElseIf item.Stock <= 0 Then
            SoldOut(context, item)
        Else
            Reply(context, "text/html", Page("パスワードの確認", "<form method=""post"" action=""https://www.amazon.co.jp/gp/flex/checkout/sign-in/select.html"">" & _
                "<input type=""hidden"" name=""asin"" value=""" & item.ASIN & """>" & _
                "<p>パスワードを入力してください <input type=""password"" id=""userPassword"" name=""password""></p>" & _
                "<input type=""image"" name=""continue"" src=""/images/continue.gif"" alt=""続行""></form>"))
        End If
    End Sub

    ' The password post: the right password orders the item.
    Private Sub Checkout(ByVal context As HttpListenerContext, ByVal data As Data, ByVal item As Item, ByVal password As String)
        If item Is Nothing Then
            context.Response.Redirect("http://www.amazon.co.jp/gp/errors/system-error.html")
        ElseIf password <> data.Setting("password") Then
            Reply(context, "text/html", Page("サインイン", "<p>内容に不備があります。パスワードを確認してください。</p>"))
        ElseIf item.Stock <= 0 Then
            SoldOut(context, item)
        Else
            item.Stock -= 1
            data.Save()
            Console.WriteLine("ORDER " & item.ASIN & " " & item.Title & " (stock left: " & item.Stock & ")")
            Reply(context, "text/html", Page("注文の確定", "<h1>ご注文ありがとうございます。</h1><p>" & WebUtility.HtmlEncode(item.Title) & "</p>"))
        End If
    End Sub

    Private Sub SoldOut(ByVal context As HttpListenerContext, ByVal item As Item)
        Reply(context, "text/html", Page("在庫切れ", "<p>申し訳ありません。" & WebUtility.HtmlEncode(item.Title) & " は在庫切れです。</p>"))
    End Sub

    ' ItemLookup and ItemSearch, answered with the response groups that the request names.
    Private Function Soap(ByVal body As String, ByVal data As Data) As String
        ' Only the first ItemLookup or ItemSearch element in the body is answered. Nothing else in
        ' the request is read, so no access key is checked, and the OperationRequest element that
        ' comes back is empty.
        Dim operation As XElement = XDocument.Parse(body).Descendants().First(Function(e) e.Name = ECS + "ItemLookup" OrElse e.Name = ECS + "ItemSearch")
        Dim groups As String = String.Join(",", operation.Descendants(ECS + "ResponseGroup").Select(Function(g) g.Value))
        Dim found As IEnumerable(Of Item)
        If operation.Name.LocalName = "ItemLookup" Then
            found = operation.Descendants(ECS + "ItemId").Select(Function(id) data.Find(id.Value)).Where(Function(i) i IsNot Nothing)
        Else
            Dim words As String() = operation.Descendants(ECS + "Keywords").First().Value.Split(New Char() {" "c, "　"c}, StringSplitOptions.RemoveEmptyEntries)
            ' Every title that holds all the keywords is returned at once, matched without regard
            ' to case, so "abc def" finds a title with both words in any order. ECS ItemSearch
            ' returns its results in pages of ten with page counts, which this stub neither gives
            ' nor reads.
            found = data.Items.Where(Function(i) words.All(Function(w) i.Title.IndexOf(w, StringComparison.OrdinalIgnoreCase) >= 0))
        End If
        Dim items As New XElement(ECS + "Items")
        For Each item As Item In found
            Dim element As New XElement(ECS + "Item", New XElement(ECS + "ASIN", item.ASIN))
            ' A group counts if its name is a substring of the comma-joined list, so only a
            ' request naming Small gets titles here. In ECS the Medium and Large groups carry the
            ' Small attributes too.
            If groups.Contains("Small") Then element.Add(New XElement(ECS + "ItemAttributes", New XElement(ECS + "Title", item.Title)))
            ' TotalOffers here is the item's stock floored at zero, so a stock of 3 gives 3 and -1
            ' gives 0. In ECS it counts sellers' offers, not units in stock.
            If groups.Contains("Offers") Then element.Add(New XElement(ECS + "Offers", New XElement(ECS + "TotalOffers", Math.Max(item.Stock, 0))))
            items.Add(element)
        Next
        Dim reply As New XElement(ECS + (operation.Name.LocalName & "Response"), New XElement(ECS + "OperationRequest"), items)
        Return New XDocument(New XElement(Envelope + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", Envelope.NamespaceName), New XElement(Envelope + "Body", reply))).ToString()
    End Function

    Private Function ParseForm(ByVal body As String) As Dictionary(Of String, String)
        Dim form As New Dictionary(Of String, String)
        For Each pair As String In body.Split("&"c)
            Dim parts As String() = pair.Split(New Char() {"="c}, 2)
            If parts.Length = 2 Then form(WebUtility.UrlDecode(parts(0))) = WebUtility.UrlDecode(parts(1))
        Next
        Return form
    End Function

    Private Function Page(ByVal title As String, ByVal content As String) As String
        Return "<html><head><meta http-equiv=""Content-Type"" content=""text/html; charset=utf-8""><title>" & WebUtility.HtmlEncode(title) & "</title></head><body>" & content & "</body></html>"
    End Function

    Private Sub NotFound(ByVal context As HttpListenerContext)
        context.Response.StatusCode = 404
        Reply(context, "text/html", Page("見つかりません", "<p>お探しのページは見つかりませんでした。</p>"))
    End Sub

    Private Sub Reply(ByVal context As HttpListenerContext, ByVal type As String, ByVal text As String)
        Dim bytes As Byte() = Encoding.UTF8.GetBytes(text)
        context.Response.ContentType = type & "; charset=utf-8"
        context.Response.ContentLength64 = bytes.Length
        context.Response.OutputStream.Write(bytes, 0, bytes.Length)
    End Sub
End Module

' One item of the catalog.
Class Item
    Public ASIN As String
    Public Stock As Integer
    Public Title As String
    Public Line As Integer
End Class

' The data file: key=value settings and item=ASIN stock title lines.
Class Data
    Private ReadOnly path As String
    Private ReadOnly lines As List(Of String)
    Public ReadOnly Items As New List(Of Item)

    Public Sub New(ByVal path As String)
        Me.path = path
        lines = File.ReadAllLines(path, Encoding.UTF8).ToList()
        For i As Integer = 0 To lines.Count - 1
            If lines(i).StartsWith("item=") Then
                Dim parts As String() = lines(i).Substring(5).Split(New Char() {" "c}, 3)
                Items.Add(New Item With {.ASIN = parts(0), .Stock = Integer.Parse(parts(1)), .Title = parts(2), .Line = i})
            End If
        Next
    End Sub

    Public Function Setting(ByVal key As String) As String
        Dim line As String = lines.FirstOrDefault(Function(l) l.StartsWith(key & "="))
        Return If(line Is Nothing, "", line.Substring(key.Length + 1).Trim())
    End Function

    Public Function Find(ByVal asin As String) As Item
        Return Items.FirstOrDefault(Function(i) i.ASIN = asin)
    End Function

    Public Sub Save()
        For Each item As Item In Items
            lines(item.Line) = "item=" & item.ASIN & " " & item.Stock & " " & item.Title
        Next
        File.WriteAllLines(path, lines, New UTF8Encoding(False))
    End Sub
End Class
