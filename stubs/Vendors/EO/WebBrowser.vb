' Stand-in for EO.WebBrowser (the vendor's embedded browser can't be had here): only the members the program calls.
' A WebView keeps its URL, loads it (file: from disk, http/https with a plain GET), raises LoadCompleted with the
' HTTP status and NewWindow for links that ask for a new window; a WebControl shows the view's URL, the page's
' text and links (clicking one follows it) or a loaded picture. No script runs and no page is laid out.
Imports System.Text.RegularExpressions
Imports System.Threading

Namespace EO.WebBrowser
    Public NotInheritable Class Runtime
        Private Shared ReadOnly _licenses As New List(Of String)
        ''' <summary>Keeps the licence key the program hands over; the stand-in checks nothing.</summary>
        Public Shared Sub AddLicense(ByVal key As String)
            _licenses.Add(key)
        End Sub
    End Class

    Public Delegate Sub LoadCompletedEventHandler(ByVal sender As Object, ByVal e As LoadCompletedEventArgs)
    Public Delegate Sub NewWindowHandler(ByVal sender As Object, ByVal e As NewWindowEventArgs)

    Public Class LoadCompletedEventArgs
        Inherits EventArgs
        Public Sub New(ByVal url As String, ByVal httpStatusCode As Integer)
            Me.Url = url
            Me.HttpStatusCode = httpStatusCode
        End Sub
        Public ReadOnly Property Url As String
        ''' <summary>200 when loaded, 404 for a missing file, the server's status, or 0 when no answer came.</summary>
        Public ReadOnly Property HttpStatusCode As Integer
    End Class

    Public Class NewWindowEventArgs
        Inherits EventArgs
        Public Sub New(ByVal targetUrl As String)
            Me.TargetUrl = targetUrl
        End Sub
        Public ReadOnly Property TargetUrl As String
        ''' <summary>False when the handler took care of the link; the view then stays where it is.</summary>
        Public Property Accepted As Boolean = True
    End Class

    ''' <summary>A loaded page as the stand-in keeps it: its text and links, or a picture.</summary>
    Friend Class LoadedPage
        Public Text As String = ""
        Public Title As String
        Public Links As New List(Of KeyValuePair(Of String, Boolean))
        Public Picture As Image
    End Class

    Public Class WebView
        Private _url As String = ""
        Private _loadNumber As Integer

        Public Event LoadCompleted As LoadCompletedEventHandler
        Public Event NewWindow As NewWindowHandler
        Friend Event PageChanged As EventHandler

        Public Property InputMsgFilter As Object
        Public Property ObjectForScripting As Object
        Public Property Title As String
        Friend Property Page As New LoadedPage

        ''' <summary>The address shown; setting it loads that address.</summary>
        Public Property Url As String
            Get
                Return _url
            End Get
            Set(value As String)
                LoadUrl(value)
            End Set
        End Property

        ''' <summary>Loads the address; LoadCompleted follows when it is loaded (on the thread that asked, where it has a message loop).</summary>
        Public Sub LoadUrl(ByVal url As String)
            _url = If(url, "")
            _loadNumber += 1
            Dim number As Integer = _loadNumber
            Page = New LoadedPage With {.Text = "Loading " & _url}
            RaiseEvent PageChanged(Me, EventArgs.Empty)
            If _url = "" Then Return
            Dim context As SynchronizationContext = SynchronizationContext.Current
            Dim address As String = _url
            Tasks.Task.Run(Sub()
                               Dim status As Integer
                               Dim loaded As LoadedPage = Fetch(address, status)
                               Dim finish As SendOrPostCallback = Sub(state) Completed(number, address, loaded, status)
                               If context IsNot Nothing Then context.Post(finish, Nothing) Else finish(Nothing)
                           End Sub)
        End Sub

        Private Sub Completed(ByVal number As Integer, ByVal address As String, ByVal loaded As LoadedPage, ByVal status As Integer)
            If number <> _loadNumber Then Return
            Page = loaded
            Title = loaded.Title
            RaiseEvent PageChanged(Me, EventArgs.Empty)
            RaiseEvent LoadCompleted(Me, New LoadCompletedEventArgs(address, status))
        End Sub

        ''' <summary>Follows a link of the page: one that asks for a new window raises NewWindow, others load here.</summary>
        Friend Sub FollowLink(ByVal target As String, ByVal newWindow As Boolean)
            If newWindow Then
                RaiseEvent NewWindow(Me, New NewWindowEventArgs(target))
            Else
                LoadUrl(target)
            End If
        End Sub

        Private Function Fetch(ByVal address As String, ByRef status As Integer) As LoadedPage
            Dim page As New LoadedPage
            Dim bytes As Byte() = Nothing
            Dim contentType As String = ""
            Try
                Dim uri As New Uri(address)
                If uri.IsFile Then
                    If IO.File.Exists(uri.LocalPath) Then
                        bytes = IO.File.ReadAllBytes(uri.LocalPath)
                        status = 200
                    Else
                        status = 404
                    End If
                Else
                    Dim request As Net.HttpWebRequest = DirectCast(Net.WebRequest.Create(uri), Net.HttpWebRequest)
                    request.Timeout = 15000
                    Try
                        Using response As Net.HttpWebResponse = DirectCast(request.GetResponse(), Net.HttpWebResponse)
                            status = CInt(response.StatusCode)
                            contentType = response.ContentType
                            Using stream = response.GetResponseStream(), buffer As New IO.MemoryStream
                                stream.CopyTo(buffer)
                                bytes = buffer.ToArray()
                            End Using
                        End Using
                    Catch ex As Net.WebException When ex.Response IsNot Nothing
                        status = CInt(DirectCast(ex.Response, Net.HttpWebResponse).StatusCode)
                    End Try
                End If
            Catch ex As Exception
                page.Text = address & ": " & ex.Message
                Return page
            End Try
            If bytes Is Nothing Then
                page.Text = address & ": " & status.ToString
                Return page
            End If
            If contentType.StartsWith("image/") OrElse Regex.IsMatch(address, "\.(jpg|jpeg|png|gif|bmp)$", RegexOptions.IgnoreCase) Then
                Try
                    page.Picture = Image.FromStream(New IO.MemoryStream(bytes))
                    Return page
                Catch ex As ArgumentException
                End Try
            End If
            Dim html As String = Text.Encoding.UTF8.GetString(bytes)
            Dim titleMatch As Match = Regex.Match(html, "<title[^>]*>(.*?)</title>", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If titleMatch.Success Then page.Title = Net.WebUtility.HtmlDecode(titleMatch.Groups(1).Value.Trim())
            For Each link As Match In Regex.Matches(html, "<a\s[^>]*href\s*=\s*[""']([^""']+)[""'][^>]*>", RegexOptions.IgnoreCase)
                Dim target As String = link.Groups(1).Value
                Dim absolute As Uri = Nothing
                If Uri.TryCreate(New Uri(address), target, absolute) Then target = absolute.ToString()
                page.Links.Add(New KeyValuePair(Of String, Boolean)(target, Regex.IsMatch(link.Value, "target\s*=\s*[""']?_blank", RegexOptions.IgnoreCase)))
            Next
            Dim body As String = Regex.Replace(html, "<(script|style)[^>]*>.*?</\1>", " ", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            body = Regex.Replace(body, "<(br|p|div|tr|li|h\d)[^>]*>", vbCrLf, RegexOptions.IgnoreCase)
            body = Regex.Replace(body, "<[^>]+>", " ")
            body = Regex.Replace(Net.WebUtility.HtmlDecode(body), "[ \t]+", " ")
            page.Text = Regex.Replace(body, "(\s*\r?\n){2,}", vbCrLf).Trim()
            Return page
        End Function
    End Class
End Namespace

Namespace EO.WinForm
    ''' <summary>Shows a WebView: its URL on top, then the page's text and links, or the picture it loaded.</summary>
    Public Class WebControl
        Inherits Control

        Private _webView As EO.WebBrowser.WebView
        Private ReadOnly _address As New TextBox With {.Dock = DockStyle.Top, .ReadOnly = True}
        Private ReadOnly _text As New TextBox With {.Dock = DockStyle.Fill, .Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Vertical}
        Private ReadOnly _links As New ListBox With {.Dock = DockStyle.Bottom, .Height = 120}
        Private ReadOnly _picture As New PictureBox With {.Dock = DockStyle.Fill, .SizeMode = PictureBoxSizeMode.Zoom, .Visible = False}

        Public Sub New()
            Controls.Add(_text)
            Controls.Add(_picture)
            Controls.Add(_links)
            Controls.Add(_address)
            AddHandler _links.DoubleClick, AddressOf LinkChosen
        End Sub

        Public Property WebView As EO.WebBrowser.WebView
            Get
                Return _webView
            End Get
            Set(value As EO.WebBrowser.WebView)
                If _webView IsNot Nothing Then RemoveHandler _webView.PageChanged, AddressOf ShowPage
                _webView = value
                If _webView IsNot Nothing Then AddHandler _webView.PageChanged, AddressOf ShowPage
                ShowPage(Me, EventArgs.Empty)
            End Set
        End Property

        Private Sub ShowPage(ByVal sender As Object, ByVal e As EventArgs)
            If InvokeRequired Then BeginInvoke(New EventHandler(AddressOf ShowPage), sender, e) : Return
            If _webView Is Nothing Then Return
            Dim page = _webView.Page
            _address.Text = _webView.Url
            _text.Text = page.Text
            _picture.Image = page.Picture
            _picture.Visible = page.Picture IsNot Nothing
            _text.Visible = page.Picture Is Nothing
            _links.Items.Clear()
            For Each link In page.Links
                _links.Items.Add(link.Key)
            Next
        End Sub

        Private Sub LinkChosen(ByVal sender As Object, ByVal e As EventArgs)
            If _webView Is Nothing OrElse _links.SelectedIndex < 0 Then Return
            Dim link = _webView.Page.Links(_links.SelectedIndex)
            _webView.FollowLink(link.Key, link.Value)
        End Sub
    End Class
End Namespace
