' Stand-in for Internet Explorer's automation object (SHDocVw: InternetExplorer,
' InternetExplorerClass, ProgId InternetExplorer.Application), which can't be had off Windows.
' It is a plain browser without a window: it loads files and http(s) URLs, fetching both http and
' https over plain HTTP through the proxy that http_proxy names, follows redirects itself and keeps
' the URL's own scheme in LocationURL. Its Document offers documentElement.innerText,
' getElementById, getElementsByTagName and an input's Click, which posts the input's form. Of a
' page's body onload it runs two forms of statement: document.getElementById('id').innerText =
' 'text', as the page loads, and document.forms[0].submit(), which submits the first form after
' the page has loaded; no other script runs. DocumentComplete is raised after each page, and while
' Visible each page's URL and text are written to standard output.
Imports System.IO
Imports System.Net
Imports System.Runtime.InteropServices
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Threading
Imports HtmlAgilityPack

Public Delegate Sub DWebBrowserEvents2_DocumentCompleteEventHandler(ByVal pDisp As Object, ByRef URL As Object)

Public Interface InternetExplorer
    Sub Navigate(ByVal URL As String)
    Property Visible() As Boolean
    ReadOnly Property Busy() As Boolean
    ReadOnly Property Document() As Object
    ReadOnly Property LocationURL() As String
    Sub Quit()
    Function GetProperty(ByVal [Property] As String) As Object
    Sub PutProperty(ByVal [Property] As String, ByVal vtValue As Object)
    Event DocumentComplete As DWebBrowserEvents2_DocumentCompleteEventHandler
End Interface

<ProgId("InternetExplorer.Application")> _
Public Class InternetExplorerClass
    Implements InternetExplorer

    Public Event DocumentComplete As DWebBrowserEvents2_DocumentCompleteEventHandler Implements InternetExplorer.DocumentComplete

    Private ReadOnly properties As New Hashtable()
    Private ReadOnly gate As New Object()
    Private pending As PageRequest
    Private worker As Thread
    Private busyFlag As Boolean
    Private quitFlag As Boolean
    Private visibleFlag As Boolean
    Private currentDocument As HTMLDocument
    Private currentURL As String = ""

    Public Sub Navigate(ByVal URL As String) Implements InternetExplorer.Navigate
        Go(New PageRequest(URL, "GET", Nothing))
    End Sub

    ' Starts a navigation. Called from a DocumentComplete handler, it is taken up once the handler
    ' returns; from elsewhere, on a thread of its own.
    Friend Sub Go(ByVal request As PageRequest)
        SyncLock gate
            If quitFlag Then Return
            busyFlag = True
            pending = request
            If worker Is Nothing Then
                worker = New Thread(AddressOf Run)
                worker.IsBackground = True
                worker.Start()
            End If
        End SyncLock
    End Sub

    Private Sub Run()
        Do
            Dim request As PageRequest
            SyncLock gate
                request = pending
                pending = Nothing
                If request Is Nothing OrElse quitFlag Then
                    worker = Nothing
                    busyFlag = False
                    Return
                End If
            End SyncLock
            Dim loaded As HTMLDocument = Load(request)
            SyncLock gate
                currentDocument = loaded
                currentURL = loaded.URL
                busyFlag = pending IsNot Nothing
            End SyncLock
            If visibleFlag Then
                Console.WriteLine(loaded.URL)
                Console.WriteLine(loaded.documentElement.innerText)
            End If
            Dim URL As Object = loaded.URL
            Try
                ' Raised once per page on the stub's own worker thread, with Me as pDisp. Internet
                ' Explorer raises it on the thread that created the object, and once per frame as
                ' well.
                RaiseEvent DocumentComplete(Me, URL)
            Catch ex As Exception
                ' As with Internet Explorer, a failing event handler doesn't stop the browser.
                Console.Error.WriteLine("DocumentComplete: " & ex.ToString())
            End Try
            SyncLock gate
                If pending Is Nothing AndAlso loaded.SubmitsOnLoad Then
                    pending = loaded.forms(0).Submission(Nothing)
                End If
            End SyncLock
        Loop
    End Sub

    ' Fetches a page, following redirects, and parses it.
    Private Function Load(ByVal request As PageRequest) As HTMLDocument
        Dim url As String = request.URL
        Try
            If Not (url.StartsWith("http://", StringComparison.OrdinalIgnoreCase) OrElse url.StartsWith("https://", StringComparison.OrdinalIgnoreCase)) Then
                If url.StartsWith("file:", StringComparison.OrdinalIgnoreCase) Then url = New Uri(url).LocalPath
                Dim localPath As String = Path.GetFullPath(url.Replace("\", "/"))
                Return New HTMLDocument(Me, New Uri(localPath).AbsoluteUri, File.ReadAllText(localPath))
            End If
            For hop As Integer = 1 To 20
                Dim web As HttpWebRequest = WebRequest.Create(New Uri("http" & url.Substring(url.IndexOf(":"))))
                web.AllowAutoRedirect = False
                web.Method = request.Method
                If request.Body IsNot Nothing Then
                    Dim body As Byte() = Encoding.UTF8.GetBytes(request.Body)
                    web.ContentType = "application/x-www-form-urlencoded"
                    web.ContentLength = body.Length
                    Using stream As Stream = web.GetRequestStream()
                        stream.Write(body, 0, body.Length)
                    End Using
                End If
                Dim response As HttpWebResponse
                Try
                    response = web.GetResponse()
                Catch ex As WebException When ex.Response IsNot Nothing
                    response = ex.Response
                End Try
                Using response
                    Dim location As String = response.Headers("Location")
                    If CInt(response.StatusCode) \ 100 = 3 AndAlso location IsNot Nothing Then
                        url = New Uri(New Uri(url), location).AbsoluteUri
                        request = New PageRequest(url, "GET", Nothing)
                        Continue For
                    End If
                    ' Only the HTTP header's charset is used, defaulting to UTF-8. A meta charset
                    ' tag in the page is ignored here, while Internet Explorer honours it.
                    Dim charset As String = If(String.IsNullOrEmpty(response.CharacterSet), "utf-8", response.CharacterSet)
                    Using reader As New StreamReader(response.GetResponseStream(), Encoding.GetEncoding(charset))
                        Return New HTMLDocument(Me, url, reader.ReadToEnd())
                    End Using
                End Using
            Next
            Throw New WebException("リダイレクトが多すぎます。")
        Catch ex As Exception
            ' A failed load becomes an ordinary page with the error text and still raises
            ' DocumentComplete. Internet Explorer shows its own error page and raises
            ' NavigateError.
            Return New HTMLDocument(Me, url, "<html><body>ページを表示できません。" & WebUtility.HtmlEncode(ex.Message) & "</body></html>")
        End Try
    End Function

    Public Property Visible() As Boolean Implements InternetExplorer.Visible
        Get
            Return visibleFlag
        End Get
        Set(ByVal value As Boolean)
            visibleFlag = value
        End Set
    End Property

    Public ReadOnly Property Busy() As Boolean Implements InternetExplorer.Busy
        Get
            Return busyFlag
        End Get
    End Property

    Public ReadOnly Property Document() As Object Implements InternetExplorer.Document
        Get
            Return currentDocument
        End Get
    End Property

    Public ReadOnly Property LocationURL() As String Implements InternetExplorer.LocationURL
        Get
            Return currentURL
        End Get
    End Property

    Public Sub Quit() Implements InternetExplorer.Quit
        SyncLock gate
            ' This only stops later navigations: a page already loading still finishes and raises
            ' DocumentComplete. Internet Explorer's Quit closes the browser at once.
            quitFlag = True
            pending = Nothing
        End SyncLock
    End Sub

    Public Function GetProperty(ByVal [Property] As String) As Object Implements InternetExplorer.GetProperty
        Return properties([Property])
    End Function

    Public Sub PutProperty(ByVal [Property] As String, ByVal vtValue As Object) Implements InternetExplorer.PutProperty
        properties([Property]) = vtValue
    End Sub
End Class

' A navigation: where to, how, and the form data to post.
Friend Class PageRequest
    Public ReadOnly URL As String
    Public ReadOnly Method As String
    Public ReadOnly Body As String

    Public Sub New(ByVal URL As String, ByVal Method As String, ByVal Body As String)
        Me.URL = URL
        Me.Method = Method
        Me.Body = Body
    End Sub
End Class

' The loaded page, as the late-bound calls of the program see it.
Public Class HTMLDocument
    Friend ReadOnly URL As String
    Private ReadOnly browser As InternetExplorerClass
    Private ReadOnly html As New HtmlAgilityPack.HtmlDocument()

    Friend Sub New(ByVal browser As InternetExplorerClass, ByVal URL As String, ByVal text As String)
        Me.browser = browser
        Me.URL = URL
        html.LoadHtml(text)
        For Each statement As Match In Regex.Matches(onload, "document\.getElementById\((['""])(.*?)\1\)\.innerText\s*=\s*(['""])(.*?)\3")
            Dim node As HtmlNode = html.GetElementbyId(statement.Groups(2).Value)
            If node Is Nothing Then Continue For
            node.RemoveAllChildren()
            node.AppendChild(html.CreateTextNode(WebUtility.HtmlEncode(statement.Groups(4).Value)))
        Next
    End Sub

    Public ReadOnly Property documentElement() As HTMLElement
        Get
            Dim root As HtmlNode = html.DocumentNode.SelectSingleNode("//html")
            Return New HTMLElement(Me, If(root, html.DocumentNode))
        End Get
    End Property

    Public Function getElementById(ByVal id As String) As HTMLElement
        Dim node As HtmlNode = html.GetElementbyId(id)
        If node Is Nothing Then Return Nothing
        Return New HTMLElement(Me, node)
    End Function

    ''' <summary>
    ''' Returns a snapshot List, read through Count and an index; Internet Explorer returns a live
    ''' collection with length and item.
    ''' </summary>
    Public Function getElementsByTagName(ByVal tagName As String) As List(Of HTMLElement)
        Return html.DocumentNode.Descendants(tagName.ToLowerInvariant()).Select(Function(n) New HTMLElement(Me, n)).ToList()
    End Function

    Friend ReadOnly Property forms() As List(Of HTMLElement)
        Get
            Return getElementsByTagName("form")
        End Get
    End Property

    ' The body's onload script, or "" where there is none.
    Private ReadOnly Property onload() As String
        Get
            Dim body As HtmlNode = html.DocumentNode.SelectSingleNode("//body")
            Return If(body Is Nothing, "", body.GetAttributeValue("onload", ""))
        End Get
    End Property

    ' Whether the body's onload submits the first form.
    Friend ReadOnly Property SubmitsOnLoad() As Boolean
        Get
            Return onload.Replace(" ", "").Contains("document.forms[0].submit()") AndAlso forms.Count > 0
        End Get
    End Property

    Friend Sub Submit(ByVal form As HTMLElement, ByVal clicked As HTMLElement)
        browser.Go(form.Submission(clicked))
    End Sub
End Class

Public Class HTMLElement
    Private ReadOnly owner As HTMLDocument
    Private ReadOnly node As HtmlNode

    Friend Sub New(ByVal owner As HTMLDocument, ByVal node As HtmlNode)
        Me.owner = owner
        Me.node = node
    End Sub

    Public ReadOnly Property type() As String
        Get
            Return node.GetAttributeValue("type", If(node.Name = "input", "text", "")).ToLowerInvariant()
        End Get
    End Property

    Public Property value() As String
        Get
            Return WebUtility.HtmlDecode(node.GetAttributeValue("value", ""))
        End Get
        Set(ByVal text As String)
            node.SetAttributeValue("value", WebUtility.HtmlEncode(text))
        End Set
    End Property

    ''' <summary>
    ''' Text pieces are trimmed and joined with no space, so "a " and "b" in neighbouring elements
    ''' give "ab" where Internet Explorer gives "a b".
    ''' </summary>
    Public ReadOnly Property innerText() As String
        Get
            Dim text As New StringBuilder()
            For Each part As HtmlNode In node.DescendantsAndSelf()
                If part.NodeType = HtmlNodeType.Text AndAlso Not part.Ancestors().Any(Function(a) a.Name = "script" OrElse a.Name = "style" OrElse a.Name = "title") Then
                    If part.InnerText.Trim() <> "" Then text.Append(WebUtility.HtmlDecode(part.InnerText.Trim()))
                ElseIf part.Name = "br" OrElse part.Name = "p" OrElse part.Name = "div" OrElse part.Name = "tr" OrElse part.Name = "li" OrElse part.Name = "h1" OrElse part.Name = "h2" Then
                    text.AppendLine()
                End If
            Next
            Return Regex.Replace(text.ToString(), "\n\s*\n", vbLf).Trim()
        End Get
    End Property

    ' An image or submit input posts its form.
    Public Sub click()
        If type <> "image" AndAlso type <> "submit" Then Return
        Dim form As HtmlNode = node.Ancestors("form").FirstOrDefault()
        If form IsNot Nothing Then owner.Submit(New HTMLElement(owner, form), Me)
    End Sub

    ' The navigation that submitting this form makes, with the clicked input's own value.
    Friend Function Submission(ByVal clicked As HTMLElement) As PageRequest
        Dim fields As New List(Of String)
        ' Only input elements are sent, disabled ones included. A browser also sends select and
        ' textarea values and leaves out disabled controls.
        For Each input As HtmlNode In node.Descendants("input")
            Dim field As New HTMLElement(owner, input)
            Dim name As String = input.GetAttributeValue("name", "")
            If name = "" Then Continue For
            Select Case field.type
                Case "image"
                    If clicked IsNot Nothing AndAlso clicked.node Is input Then
                        ' The click point is always 1,1 here; a browser sends where the image was
                        ' actually clicked.
                        fields.Add(WebUtility.UrlEncode(name & ".x") & "=1")
                        fields.Add(WebUtility.UrlEncode(name & ".y") & "=1")
                    End If
                    Continue For
                Case "submit"
                    If clicked Is Nothing OrElse clicked.node IsNot input Then Continue For
                Case "checkbox", "radio"
                    If Not input.Attributes.Contains("checked") Then Continue For
                Case "button", "reset"
                    Continue For
            End Select
            fields.Add(WebUtility.UrlEncode(name) & "=" & WebUtility.UrlEncode(field.value))
        Next
        Dim data As String = String.Join("&", fields)
        Dim action As String = New Uri(New Uri(owner.URL), node.GetAttributeValue("action", owner.URL)).AbsoluteUri
        If node.GetAttributeValue("method", "get").ToLowerInvariant() = "post" Then
            Return New PageRequest(action, "POST", data)
        End If
        Return New PageRequest(action.Split("?"c)(0) & "?" & data, "GET", Nothing)
    End Function
End Class
