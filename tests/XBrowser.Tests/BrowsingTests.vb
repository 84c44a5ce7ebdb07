Imports System.Net
Imports System.Net.Security
Imports System.Net.Sockets
Imports System.Security.Cryptography.X509Certificates

Public Class BrowsingTests
    <Fact>
    Public Sub AddressAndEnter_LoadsPageAndShowsAddress()
        ' RunOnPage has already typed the address of "/a" and waited for its navigation, so the
        ' address box and the WebView's source should both hold that address and the server should
        ' have counted exactly that one request.
        Ui.RunOnPage(Sub(form, server)
                         Assert.Equal(server.Address & "a", form.URL2.Text)
                         Assert.Equal(server.Address & "a", form.WebView2.Source.ToString())
                         Assert.Equal(1, server.Requests)
                     End Sub)
    End Sub

    <Fact>
    Public Sub AddressWithoutScheme_IsIgnored()
        ' Ui.Run rather than RunOnPage: no page server is needed, since the typed text is expected
        ' to start no navigation at all.
        Ui.Run(Sub()
                   Dim form = Ui.Browser()
                   Dim shown As Uri = form.WebView2.Source
                   Ui.Type(form, "example.com")
                   ' Pump follows the click rather than Navigate, because Navigate waits for a
                   ' NavigationCompleted that must not come here and would time out after 20
                   ' seconds.
                   form.MB1.PerformClick()
                   Ui.Pump()
                   ' Assert.Same compares references, so any new navigation, even one back to the
                   ' same address, would put a different Uri object in Source and fail the test.
                   Assert.Same(shown, form.WebView2.Source)
                   Assert.Equal("example.com", form.URL2.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub BackForwardAndReload_FollowTheHistory()
        Ui.RunOnPage(Sub(form, server)
                         form.URL2.Text = server.Address & "b"
                         Ui.Navigate(Sub() form.MB1.PerformClick())
                         Ui.Navigate(Sub() form.Webview_Back.PerformClick())
                         Assert.Equal(server.Address & "a", form.URL2.Text)
                         Ui.Navigate(Sub() form.Webview_Forward.PerformClick())
                         Assert.Equal(server.Address & "b", form.URL2.Text)
                         Ui.Navigate(Sub() form.Webview_Reload.PerformClick())
                         Assert.Equal(server.Address & "b", form.URL2.Text)
                         ' Five requests: /a from RunOnPage, then /b, back to /a, forward to /b
                         ' and the reload of /b, so each history step is expected to fetch the
                         ' page from the server again.
                         Assert.Equal(5, server.Requests)
                     End Sub)
    End Sub

    <Fact>
    Public Sub PageWithoutSsl_WarnsNamingTheHost_AndZurueckGoesBack()
        Ui.RunOnPage(Sub(form, server)
                         ' The warning reaches Messages through Ui.AnswerDefault, which stores the
                         ' NoSSL panel text and presses "Weiter"; the text is expected to end with
                         ' the host of the http page.
                         Assert.Contains(Ui.Messages, Function(m) m.EndsWith("BROWSER::WARNING_SSL_IsNOTHING::127.0.0.1"))
                         ' Answers registered by the test are tried before the default, so the
                         ' next NoSSL warning, the one for "/b", gets Button_Back instead of
                         ' "Weiter".
                         Ui.Answer(Of XBrowser.NoSSL)(Sub(warning) warning.Button_Back.PerformClick())
                         Ui.Navigate(Sub() Ui.Type(form, server.Address & "b"))
                         ' Navigate only waited for "/b" to complete; going back to "/a" is a
                         ' further step, so the test polls for it instead of asserting at once.
                         Ui.WaitFor(Function() form.URL2.Text = server.Address & "a", "the page before")
                     End Sub)
    End Sub

    <Fact>
    Public Sub Page_ShowsItsSecurityInformation_OnceANavigation()
        Ui.RunOnPage(Sub(form, server)
                         ' The start page of RunOnPage gives the first security message: insecure,
                         ' http, with an empty certificate part.
                         Ui.WaitFor(Function() Ui.Messages.Any(Function(m) m.StartsWith("Security State: insecure, Scheme: http, Certificate: , Security Details: ")), "the security information")
                         Dim shown As Integer = SecurityMessages()
                         Ui.Navigate(Sub() Ui.Type(form, server.Address & "b"))
                         Ui.Pump(500)
                         ' Counts are compared, not absolute numbers, so earlier messages do not
                         ' matter; the Pump(500) before gives a late second message time to arrive
                         ' and be counted.
                         Assert.Equal(shown + 1, SecurityMessages())
                     End Sub)
    End Sub

    Private Shared Function SecurityMessages() As Integer
        Return Ui.Messages.Where(Function(m) m.StartsWith("Security State: ")).Count()
    End Function

    <Fact>
    Public Sub CertificateError_CancelsTheNavigation()
        ' Port 0 lets the system pick a free loopback port, which is read back from LocalEndpoint
        ' when the address is typed.
        Dim tls As New TcpListener(IPAddress.Loopback, 0)
        tls.Start()
        Try
            Dim certificate = SelfSigned()
            Dim handshakes As Integer = 0
            ' The server loop never leaves on its own; it stops when tls.Stop in the outer Finally
            ' makes AcceptTcpClient fail.
            Task.Run(Sub()
                         Do
                             Using client = tls.AcceptTcpClient(), stream As New SslStream(client.GetStream())
                                 stream.AuthenticateAsServer(certificate)
                                 handshakes += 1
                                 Dim request(0) As Byte
                                 ' One byte is read and the connection closed, so no HTTP response
                                 ' is ever sent; handshakes counts only handshakes that completed
                                 ' on the server side.
                                 stream.Read(request, 0, 1)
                             End Using
                         Loop
                     End Sub)
            ' The program's log line goes to Console.Out, so output is captured here and restored
            ' in the Finally, so that later tests write to the real console again.
            Dim console As New StringWriter()
            Dim before = System.Console.Out
            System.Console.SetOut(console)
            Try
                Ui.Run(Sub()
                           Dim form = Ui.Browser()
                           Ui.Navigate(Sub() Ui.Type(form, $"https://localhost:{CType(tls.LocalEndpoint, IPEndPoint).Port}/"))
                           ' Exactly one handshake: the browser is expected to reach the server
                           ' once and not try again.
                           Assert.Equal(1, handshakes)
                           Assert.Contains("xBrowser: SSL-Zertifikatsfehler erkannt: ", console.ToString())
                           ' ExecuteScriptAsync returns JSON, so the expected value, two quote
                           ' characters, is an empty JavaScript string, as for a page that never
                           ' loaded.
                           Assert.Equal("""""", form.WebView2.ExecuteScriptAsync("document.documentElement.outerHTML;").Result)
                       End Sub)
            Finally
                System.Console.SetOut(before)
            End Try
        Finally
            tls.Stop()
        End Try
    End Sub

    ''' <summary>A certificate for "xbrowser-test", which no one trusts, made by openssl.</summary>
    Private Shared Function SelfSigned() As X509Certificate2
        ' The folder is relative, so it lands in the temporary folder that Ui's constructor made
        ' the current directory.
        Dim folder As String = Directory.CreateDirectory("certificate").FullName
        For Each arguments In {"req -x509 -newkey rsa:2048 -nodes -keyout key.pem -out cert.pem -subj /CN=xbrowser-test -days 2",
                               "pkcs12 -export -out test.pfx -inkey key.pem -in cert.pem -passout pass: -keypbe PBE-SHA1-3DES -certpbe PBE-SHA1-3DES -macalg sha1"}
            Using openssl = Process.Start(New ProcessStartInfo("openssl", arguments) With {.WorkingDirectory = folder, .UseShellExecute = False, .RedirectStandardError = True})
                ' Standard error is redirected and read to its end before WaitForExit, so openssl
                ' cannot stall on a full pipe and its progress text stays out of the test output.
                openssl.StandardError.ReadToEnd()
                openssl.WaitForExit()
            End Using
        Next
        Return New X509Certificate2(Path.Combine(folder, "test.pfx"), "")
    End Function

    <Fact>
    Public Sub Quellcode_ShowsThePagesHtml()
        Ui.RunOnPage(Sub(form, server)
                         form.Webview_Sitecode.PerformClick()
                         ' The expected HTML is exactly what PageServer sends for "/a".
                         Ui.WaitFor(Function() Ui.Messages.Any(Function(m) m.Contains("<html><body><p lang=""de"">Seite /a</p></body></html>")), "the page source")
                     End Sub)
    End Sub

    <Fact>
    Public Sub Seiteninformationen_ShowsSchemeHostPortAndSsl()
        Ui.RunOnPage(Sub(form, server)
                         Dim labels As String() = Nothing
                         Dim reloaded As Date = Nothing
                         ' This answer is offered to the open Siteinfo dialog on every timer tick,
                         ' so it can wait across ticks; returning True claims the dialog and keeps
                         ' AnswerDefault away from it.
                         Ui.Answers.Add(Function(f)
                                            Dim info = TryCast(f, XBrowser.Siteinfo)
                                            If info Is Nothing OrElse labels IsNot Nothing Then Return False
                                            ' On the first tick the SSL label is marked with "//"
                                            ' and the page reloaded; later ticks wait until the
                                            ' label changes or 10 seconds pass, then read the
                                            ' labels and press OK.
                                            If reloaded = Nothing Then
                                                ' The page navigates while the dialog is open: its new security state reaches the SSL line.
                                                reloaded = Date.Now
                                                info.Label_SSL.Text = "//"
                                                form.WebView2.Reload()
                                            ElseIf info.Label_SSL.Text <> "//" OrElse Date.Now > reloaded.AddSeconds(10) Then
                                                labels = {info.Label_Scheme.Text, info.Label_Domain.Text, info.Label_Port.Text, info.Label_UNC.Text, info.Label_SSL.Text}
                                                info.Button_OK.PerformClick()
                                            End If
                                            Return True
                                        End Function)
                         ' Ui's timer answers only visible modal forms, so this click returns once
                         ' the answer has pressed OK and labels is filled.
                         form.Webview_Siteinfo.PerformClick()
                         ' The SSL label is expected to be empty after the reload of the http
                         ' page, and the UNC label "False".
                         Assert.Equal({"http", "127.0.0.1", New Uri(server.Address).Port.ToString(), "False", ""}, labels)
                         ' Once closed, the dialog shows no more security messages: one a navigation is left.
                         Dim shown As Integer = SecurityMessages()
                         Ui.Navigate(Sub() form.Webview_Reload.PerformClick())
                         Ui.Pump(500)
                         Assert.Equal(shown + 1, SecurityMessages())
                     End Sub)
    End Sub

    <Fact>
    Public Sub DeveloperAddress_OpensDeveloperAndReturnsToThePageBefore()
        Ui.RunOnPage(Sub(form, server)
                         Dim output As String = Nothing
                         Ui.Answer(Of XBrowser.Developer)(Sub(developer)
                                                              ' The tab holding EXP_Lab_OPT_01 is selected first,
                                                              ' and its output is read before OK closes the
                                                              ' dialog.
                                                              developer.G2TC1.SelectedTab = developer.TabPage4
                                                              developer.EXP_Lab_OPT_01.PerformClick()
                                                              output = developer.Output_TXT.Text
                                                              developer.Button_OK.PerformClick()
                                                          End Sub)
                         ' The special address is expected to open the Developer dialog; after the
                         ' answer closes it, the navigation back to "/a" is what Navigate waits
                         ' for.
                         Ui.Navigate(Sub() Ui.Type(form, "xbrowser://settings-developer"))
                         Assert.Contains("xBrowser", output)
                         Assert.Equal(server.Address & "a", form.URL2.Text)
                     End Sub)
    End Sub

    <Fact>
    Public Sub EmptyAddress_ShowsPaymentDemoAndReturnsToThePageBefore()
        Ui.RunOnPage(Sub(form, server)
                         ' The browser moves to "/b" first; afterwards the address is expected to
                         ' read "/a", not "/b" where it stood.
                         Ui.Navigate(Sub() Ui.Type(form, server.Address & "b"))
                         Dim title As String = Nothing
                         Ui.Answer(Of XBrowser.Payment)(Sub(payment)
                                                            title = payment.L1.Text
                                                            payment.Pay_Exit.PerformClick()
                                                        End Sub)
                         ' An empty address followed by Reload is expected to open the Payment
                         ' dialog.
                         form.URL2.Text = ""
                         Ui.Navigate(Sub() form.Webview_Reload.PerformClick())
                         Assert.Equal("Contactless Payment (Demo) ...", title)
                         Assert.Equal(server.Address & "a", form.URL2.Text)
                     End Sub)
    End Sub

    <Fact>
    Public Sub Support_GoesToTheContactPage()
        Ui.Run(Sub()
                   Dim form = Ui.Browser()
                   Ui.Navigate(Sub() form.Webview_Support.PerformClick())
                   ' No page server is used; Navigate returns only once the navigation to the
                   ' contact address has completed.
                   Assert.Equal("https://studio.example/#contact", form.WebView2.Source.ToString())
               End Sub)
    End Sub
End Class
