' Stand-in for Microsoft.Web.WebView2.WinForms (the WebView2 control). The real control needs the
' Edge WebView2 runtime and its Windows loader. This one fetches pages for real over HTTP(S),
' keeps the history, raises the navigation events on the window's thread and shows the loaded
' document as plain text. It renders nothing and runs no script.
Imports System.ComponentModel
Imports System.IO
Imports System.Net
Imports System.Net.Security
Imports System.Net.Sockets
Imports System.Text.RegularExpressions
Imports System.Security.Cryptography.X509Certificates
Imports System.Threading
Imports Microsoft.Web.WebView2.Core
Imports Newtonsoft.Json

Namespace Microsoft.Web.WebView2.WinForms

    Public Class WebView2
        Inherits Control
        Implements ISupportInitialize

        Public Event NavigationStarting As EventHandler(Of CoreWebView2NavigationStartingEventArgs)
        Public Event NavigationCompleted As EventHandler(Of CoreWebView2NavigationCompletedEventArgs)

        Public Property AllowExternalDrop As Boolean
        Public Property CreationProperties As Object
        ''' <summary>
        ''' Only scales the font of the drawn text here; the real control zooms the rendered page.
        ''' </summary>
        Public Property ZoomFactor As Double = 1
        Public Property DefaultBackgroundColor As Color
            Get
                Return BackColor
            End Get
            Set(value As Color)
                BackColor = value
            End Set
        End Property

        Private ReadOnly history As New List(Of Uri)
        Private historyIndex As Integer = -1
        Private navigation As Integer
        Private shownSource As Uri
        Friend Page As New LoadedPage

        Public ReadOnly Property CoreWebView2 As CoreWebView2

        Public Property Source As Uri
            Get
                Return shownSource
            End Get
            Set(value As Uri)
                If value Is Nothing Then Throw New ArgumentNullException(NameOf(Source))
                history.RemoveRange(historyIndex + 1, history.Count - historyIndex - 1)
                history.Add(value)
                historyIndex = history.Count - 1
                Navigate(value)
            End Set
        End Property

        Public ReadOnly Property CanGoBack As Boolean
            Get
                Return historyIndex > 0
            End Get
        End Property

        Public ReadOnly Property CanGoForward As Boolean
            Get
                Return historyIndex < history.Count - 1
            End Get
        End Property

        ''' <summary>Mono's Control has no DeviceDpi; this one reads it from the control's graphics.</summary>
        Public Shadows ReadOnly Property DeviceDpi As Integer
            Get
                Using g As Graphics = CreateGraphics()
                    Return CInt(g.DpiX)
                End Using
            End Get
        End Property

        Public Sub GoBack()
            If CanGoBack Then
                historyIndex -= 1
                Navigate(history(historyIndex))
            End If
        End Sub

        Public Sub GoForward()
            If CanGoForward Then
                historyIndex += 1
                Navigate(history(historyIndex))
            End If
        End Sub

        Public Sub Reload()
            If shownSource IsNot Nothing Then Navigate(shownSource)
        End Sub

        Public Function EnsureCoreWebView2Async() As Task
            If _CoreWebView2 Is Nothing Then _CoreWebView2 = New CoreWebView2(Me)
            Return Task.FromResult(True)
        End Function

        Public Function ExecuteScriptAsync(script As String) As Task(Of String)
            ' No script runs: only this exact outerHTML query is answered, with the fetched HTML
            ' as a JSON string, and every other script yields "null", whereas the real control
            ' runs the JavaScript in the page and returns its result as JSON.
            If script = "document.documentElement.outerHTML;" Then Return Task.FromResult(JsonConvert.ToString(Page.Html))
            Return Task.FromResult("null")
        End Function

        ''' <summary>
        ''' Source changes at once; NavigationStarting follows on the window's thread, then the fetch
        ''' runs in the background and NavigationCompleted reports it. A newer navigation, also one
        ''' started by a NavigationStarting handler, supersedes this one.
        ''' </summary>
        Private Sub Navigate(target As Uri)
            Dim id As Integer = Interlocked.Increment(navigation)
            shownSource = target
            ' Without a context on the calling thread this is a plain SynchronizationContext: Post
            ' then runs NavigationStarting and NavigationCompleted on the thread pool, and the
            ' Send in Fetch runs the certificate handler on the fetching thread, unlike the real
            ' control, which raises them on the window's thread.
            Dim ui As SynchronizationContext = If(SynchronizationContext.Current, New SynchronizationContext())
            ui.Post(Sub()
                        If id <> navigation Then Return
                        RaiseEvent NavigationStarting(Me, New CoreWebView2NavigationStartingEventArgs())
                        If id <> navigation Then Return
                        Task.Run(Function() Fetch(target, ui)).ContinueWith(
                            Sub(fetched) ui.Post(Sub() Complete(id, fetched.Result), Nothing))
                    End Sub, Nothing)
        End Sub

        Private Sub Complete(id As Integer, loaded As LoadedPage)
            If id <> navigation Then Return
            Page = loaded
            Invalidate()
            CoreWebView2?.OnSecurityStateChanged()
            RaiseEvent NavigationCompleted(Me, New CoreWebView2NavigationCompletedEventArgs(loaded.Success))
        End Sub

        Private Function Fetch(target As Uri, ui As SynchronizationContext) As LoadedPage
            Dim loaded As New LoadedPage With {.Address = target}
            Try
                If target.Scheme <> Uri.UriSchemeHttp AndAlso target.Scheme <> Uri.UriSchemeHttps Then Return loaded
                Dim allowed As Boolean = True
                If target.Scheme = Uri.UriSchemeHttps Then
                    ReadCertificate(loaded)
                    If loaded.Errors <> SslPolicyErrors.None Then
                        Dim args As New CoreWebView2ServerCertificateErrorDetectedEventArgs(ErrorStatusOf(loaded))
                        ui.Send(Sub() CoreWebView2?.OnServerCertificateErrorDetected(args), Nothing)
                        allowed = args.Action = CoreWebView2ServerCertificateErrorAction.AlwaysAllow
                        If Not allowed Then Return loaded
                    End If
                End If
                Dim request As HttpWebRequest = CType(WebRequest.Create(target), HttpWebRequest)
                request.ServerCertificateValidationCallback = Function(s, c, chain, errors) allowed
                Using response As WebResponse = request.GetResponse(), reader As New StreamReader(response.GetResponseStream())
                    loaded.Html = reader.ReadToEnd()
                End Using
                Dim text As String = Regex.Replace(loaded.Html, "<(script|style)[\s\S]*?</\1>|<[^>]*>", " ", RegexOptions.IgnoreCase)
                loaded.Text = Regex.Replace(WebUtility.HtmlDecode(text), "\s*\n\s*|[ \t]{2,}", Function(m) If(m.Value.Contains(vbLf), vbCrLf, " ")).Trim()
                loaded.Success = True
            Catch ex As Exception
                Console.WriteLine("WebView2: " & target.ToString() & ": " & ex.Message)
            End Try
            Return loaded
        End Function

        ''' <summary>A TLS handshake of its own gives the server certificate, its errors and the protocol.</summary>
        Private Shared Sub ReadCertificate(loaded As LoadedPage)
            Using client As New TcpClient(loaded.Address.Host, loaded.Address.Port),
                  tls As New SslStream(client.GetStream(), False, Function(s, c, chain, errors)
                                                                      loaded.Errors = errors
                                                                      Return True
                                                                  End Function)
                tls.AuthenticateAsClient(loaded.Address.Host)
                loaded.Protocol = tls.SslProtocol.ToString()
                loaded.Certificate = New X509Certificate2(tls.RemoteCertificate)
            End Using
        End Sub

        Private Shared Function ErrorStatusOf(loaded As LoadedPage) As CoreWebView2WebErrorStatus
            If loaded.Errors.HasFlag(SslPolicyErrors.RemoteCertificateNameMismatch) Then Return CoreWebView2WebErrorStatus.CertificateCommonNameIsIncorrect
            ' Any other error, such as an untrusted chain, is reported as CertificateIsInvalid;
            ' the real control tells more of them apart, for example a revoked certificate.
            If loaded.Certificate IsNot Nothing AndAlso (loaded.Certificate.NotAfter < Date.Now OrElse loaded.Certificate.NotBefore > Date.Now) Then Return CoreWebView2WebErrorStatus.CertificateExpired
            Return CoreWebView2WebErrorStatus.CertificateIsInvalid
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using pageFont As New Font(Font.FontFamily, CSng(Font.Size * ZoomFactor))
                TextRenderer.DrawText(e.Graphics, If(shownSource?.ToString(), "") & vbCrLf & vbCrLf & Page.Text, pageFont,
                                      ClientRectangle, If(BackColor.GetBrightness() < 0.5, Color.White, Color.Black), TextFormatFlags.WordBreak)
            End Using
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>What a navigation brought: the document, its text and, for https, the server's certificate.</summary>
    Friend Class LoadedPage
        Public Address As Uri
        Public Html As String = ""
        Public Text As String = ""
        Public Success As Boolean
        Public Certificate As X509Certificate2
        Public Errors As SslPolicyErrors
        Public Protocol As String
    End Class
End Namespace
