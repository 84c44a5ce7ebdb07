' Hosts a WebView2 control as a browser window. The toolbar buttons and two address boxes drive
' navigation, and the navigation events keep the address text in sync, choose an icon by port, and
' send two special URL2 values to modal dialogs. On load, a pending update.exe makes the form
' write and start a batch script that replaces the executable after this process ends, and then
' exit. Otherwise it starts WebView2 initialisation, creates config folders, writes two extension
' files, styles the controls and opens a start page. CoreWebView2 exists only after
' InitializeAsync finishes, so the certificate handler is attached there and the security-state
' receiver is attached later, from NavigationCompleted.
Imports System.Runtime.InteropServices
Imports System.Text
Imports Microsoft.Web.WebView2.Core
Imports Newtonsoft.Json.Linq

Public Class Browser

    Public Property API_Notification As Object
    Public Property API_Passkey As Object
    Public Property API_Agend As Object
    Public Property API_Email As Object

    Dim securityManager As SecurityInformationManager
    ''' <summary>
    ''' Stays Nothing until the first completed navigation after CoreWebView2 exists. Its being set
    ''' is what stops NavigationCompleted from adding the handler a second time.
    ''' </summary>
    Dim sslInfo As CoreWebView2DevToolsProtocolEventReceiver

    ''' <summary>
    ''' Runs for each security-state change once Security.enable has been sent. Each of the four
    ''' tokens comes from a separate parse of the same JSON. If any key is absent, SelectToken
    ''' returns Nothing and ToString throws, so the catch shows the error box instead of a partial
    ''' message.
    ''' </summary>
    Private Sub SSLInfo_EventReceived(sender As Object, e As CoreWebView2DevToolsProtocolEventReceivedEventArgs)
        Try
            ' Extract security information from the CoreWebView2DevToolsProtocolEventReceivedEventArgs
            Dim json As String = e.ParameterObjectAsJson

            ' Parse the JSON data and extract relevant security information
            ' The JSON is the event's parameter object itself, so the fields are read at its top.
            Dim securityState As String = JObject.Parse(json).SelectToken("securityState").ToString()
            Dim scheme As String = JObject.Parse(json).SelectToken("scheme").ToString()
            Dim certificate As String = JObject.Parse(json).SelectToken("certificate").ToString()
            Dim securityDetails As String = JObject.Parse(json).SelectToken("securityDetails").ToString()

            ' Show the extracted information
            MessageBox.Show($"Security State: {securityState}, Scheme: {scheme}, Certificate: {certificate}, Security Details: {securityDetails}")
        Catch ex As Exception
            MsgBox("Error: SSL-Info" & vbNewLine & vbNewLine & "CoreWebView2.JObject.Parse(json)", vbCritical, "Error")
            ' Something wrong while parsing the Json or extracting senseful information
        End Try
    End Sub

    ''' <summary>
    ''' On success, copies the loaded address into both boxes and picks the icon or the warning by
    ''' port. Failed navigations skip straight to the receiver setup in the second Try.
    ''' </summary>
    Private Sub WebView2_NavigationCompleted(sender As Object, e As CoreWebView2NavigationCompletedEventArgs) Handles WebView2.NavigationCompleted
        Try
            If e.IsSuccess = True Then
                ' Invoke runs the assignment on the thread that created the form and waits until
                ' it has run.
                Me.Invoke(Sub()
                              ' Update the text outside of the restricted thread
                              URL.Text = WebView2.Source.ToString
                          End Sub)

                ' Check whether the visited page is using SSL / Port: 443 or not ... 
                If WebView2.Source.Port = 443 Then
                    URL.IconLeft = My.Resources.MetroUI_Folder_OS_Security_icon
                Else
                    ' Call a MessageBox like in an browser ...
                    NoSSL.Warning_Panel.Text = "Warning:" & vbNewLine & vbNewLine & "BROWSER::WARNING_SSL_IsNOTHING::" & WebView2.Source.Host

                    ' Show the Form ...
                    NoSSL.ShowDialog()
                    ' Runs only after the modal NoSSL dialog is closed, so the progress image set
                    ' in NavigationStarting stays visible until then.
                    URL.IconLeft = Nothing
                End If
            End If

            ' URL2 is the box that Enter, Search and the special-address checks read, so keeping
            ' it equal to the loaded page makes those checks compare against the current address.
            If e.IsSuccess = True Then
                Me.Invoke(Sub()
                              ' Update the text outside of the restricted thread
                              URL2.Text = WebView2.Source.ToString
                          End Sub)
            End If
        Catch ex As Exception
            ' Xbrowser: Unable to use URL-Address
        End Try

        Try
            ' CoreWebView2 is Nothing until InitializeAsync has finished, so navigations before
            ' that get no security-state handler. The handler is added once; the Security domain
            ' then reports every later change of the page's security state.
            If WebView2.CoreWebView2 IsNot Nothing AndAlso sslInfo Is Nothing Then
                sslInfo = WebView2.CoreWebView2.GetDevToolsProtocolEventReceiver("Security.securityStateChanged")
                AddHandler sslInfo.DevToolsProtocolEventReceived, AddressOf SSLInfo_EventReceived
                ' Sent without awaiting. The receiver and handler are registered first, so events
                ' that follow the enable call reach SSLInfo_EventReceived.
                WebView2.CoreWebView2.CallDevToolsProtocolMethodAsync("Security.enable", "{}")
            End If
        Catch ex As Exception
            MsgBox("Error: 0x0000" & vbNewLine & vbNewLine & "CoreWebView2", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub



    Private Sub Webview_Support_Click(sender As Object, e As EventArgs)

    End Sub


    ''' <summary>
    ''' Runs before every navigation, including those started by GoBack, Reload and setting Source.
    ''' </summary>
    Private Sub WebView2_NavigationStarting(sender As Object, e As CoreWebView2NavigationStartingEventArgs) Handles WebView2.NavigationStarting

        Try

            ' Show the ProgressBar
            URL.IconLeft = My.Resources.Progressbar
            URL.Animated = True

        Catch ex As Exception
            MsgBox("Error: 0xN001" & vbNewLine & vbNewLine & "Core.WebView2.Navigation.Starting.Event", MsgBoxStyle.Critical, "Error")
        End Try

        Try
            ' The check reads only URL2, not the navigation target, so any navigation that starts
            ' while URL2 is empty opens the payment dialog. URL2 is changed first so that the
            ' navigation started by GoBack, which raises this event again, does not match either
            ' test.
            If URL2.Text = "" Then
                URL2.Text = "xbrowser://contactless-payment-demo#?"
                Payment.L1.Text = "Contactless Payment (Demo) ..."
                Payment.ShowDialog()

                Call WebView2.GoBack()
            End If
            If URL2.Text = "xbrowser://settings-developer" Then
                ' Adding #? changes the value, so the GoBack navigation below does not reopen
                ' Developer.
                URL2.Text = "xbrowser://settings-developer#?"
                Developer.ShowDialog()
                WebView2.GoBack()
            End If
        Catch ex As Exception

        End Try


    End Sub

    Private Sub Webview_Config_Click(sender As Object, e As EventArgs) Handles Webview_Config.Click
        Try
            Settings.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Webview_Downloads_Click(sender As Object, e As EventArgs) Handles Webview_Downloads.Click
        Try
            Downloads.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Webview_Updater_Click(sender As Object, e As EventArgs) Handles Webview_Updater.Click
        Try
            ' ShowDialog blocks until the updater window closes, so the IsDisposed check sees
            ' whether this form was disposed while the updater was open.
            Win32Updater.ShowDialog()
            ' Mono: Application.Exit inside the dialog leaves Application.Run waiting, so end it here
            If Me.IsDisposed Then My.Application.ApplicationContext.MainForm = Nothing : Application.Exit()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Webview_Siteinfo_Click(sender As Object, e As EventArgs) Handles Webview_Siteinfo.Click
        Try
            Siteinfo.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Webview_Support_Click_1(sender As Object, e As EventArgs) Handles Webview_Support.Click
        Try
            ' URL2 is set before navigating, so the box shows the target at once.
            ' NavigationCompleted later replaces it with the final Source.
            URL2.Text = "https://studio.example/#contact"
            WebView2.Source = New Uri(URL2.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Webview_Back_Click(sender As Object, e As EventArgs) Handles Webview_Back.Click
        Try
            If WebView2.CanGoBack Then
                WebView2.GoBack()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Webview_Forward_Click(sender As Object, e As EventArgs) Handles Webview_Forward.Click
        Try
            If WebView2.CanGoForward Then
                WebView2.GoForward()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Webview_Reload_Click(sender As Object, e As EventArgs) Handles Webview_Reload.Click
        Try
            WebView2.Reload()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Shared by the Search button and MB1, which both navigate to URL2's text. New Uri throws
    ''' UriFormatException for text without a scheme, such as example.com, and the empty catch then
    ''' leaves the current page unchanged.
    ''' </summary>
    Private Sub Webview_Search_Click(sender As Object, e As EventArgs) Handles Webview_Search.Click, MB1.Click
        Try
            WebView2.Source = New Uri(URL2.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub URL_KeyDown(sender As Object, e As KeyEventArgs) Handles URL.KeyDown
        Try
            ' Enter in the URL box also submits URL2's text, not URL's own, so both boxes navigate
            ' to the same address.
            If e.KeyCode = Keys.Enter Then
                WebView2.Source = New Uri(URL2.Text)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub URL2_KeyDown(sender As Object, e As KeyEventArgs) Handles URL2.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                WebView2.Source = New Uri(URL2.Text)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Webview_Exit_Click(sender As Object, e As EventArgs) Handles Webview_Exit.Click
        Try
            ' If Save throws, Application.Exit is skipped and the error box is shown, so the
            ' window stays open.
            My.Settings.Save()
            Application.Exit()
        Catch ex As Exception
            MsgBox("Fehler beim Speichern der Einstellungen: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Handles both menu entries, which open the same modal About dialog.
    ''' </summary>
    Private Sub Webview_About_Click(sender As Object, e As EventArgs) Handles Webview_Abourt.Click, Webview_About.Click
        Try
            About.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Attached in InitializeAsync. For every server certificate error it logs the status to the
    ''' console and sets Cancel, so WebView2 stops the request instead of showing the page.
    ''' </summary>
    Private Sub OnServerCertificateErrorDetected(sender As Object, e As CoreWebView2ServerCertificateErrorDetectedEventArgs)
        Console.WriteLine("xBrowser: SSL-Zertifikatsfehler erkannt: " & e.ErrorStatus.ToString())
        e.Action = CoreWebView2ServerCertificateErrorAction.Cancel
    End Sub

    ''' <summary>
    ''' Win32 INI helpers. WritePrivateProfileString stores a key under a section of the named file,
    ''' and GetPrivateProfileString copies at most nSize characters of a value into the
    ''' StringBuilder and returns the count copied.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("kernel32.dll", SetLastError:=True)>
    Private Shared Function WritePrivateProfileString(ByVal lpAppName As String,
   ByVal lpKeyName As String, ByVal lpString As String,
   ByVal lpFileName As String) As Boolean
    End Function

    <DllImport("kernel32.dll", SetLastError:=True)>
    Private Shared Function GetPrivateProfileString(lpAppName As String, lpKeyName As String,
    lpDefault As String, lpReturnedString As StringBuilder,
    nSize As Integer, lpFileName As String) As Integer
    End Function

    ''' <summary>
    ''' The update check runs first and can end the application before anything else happens.
    ''' Otherwise the order is: WebView2 initialisation started without waiting, folders created,
    ''' extension files written, controls styled, and the start page set last.
    ''' </summary>
    Private Sub Browser_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Überprüfe, ob die update.exe existiert
            Dim updateFilePath As String = IO.Path.Combine(Application.StartupPath & "/Update", "update.exe")
            If IO.File.Exists(updateFilePath) Then
                ' Überprüfe, ob die update.exe immer noch von einem anderen Prozess verwendet wird
                Try
                    ' Führe update.exe im Hintergrund aus
                    Dim currentAppPath As String = IO.Path.Combine(Application.StartupPath, My.Application.Info.Title & ".exe")
                    Dim batchScriptPath As String = IO.Path.Combine(Application.StartupPath, "update_script.bat")

                    ' While tasklist still lists this executable's file name, the script waits one
                    ' second and retries, so the swap happens only after this process has ended.
                    ' It then deletes the old exe, moves update.exe into its place, starts it, and
                    ' deletes itself through %~f0, its own full path.
                    Dim batchContent As String = $"@echo off
:retry
tasklist | find /i ""{IO.Path.GetFileName(Application.ExecutablePath)}"" >nul 2>&1
if not errorlevel 1 (
    timeout /t 1 >nul
    goto retry
)
if exist ""{currentAppPath}"" del /f ""{currentAppPath}""
move ""{updateFilePath}"" ""{currentAppPath}""
start """" ""{currentAppPath}""
del ""%~f0"" >nul
exit"
                    IO.File.WriteAllText(batchScriptPath, batchContent)

                    Dim startInfo As New ProcessStartInfo With {
            .FileName = "cmd.exe",
            .Arguments = $"/c ""{batchScriptPath}""",
            .CreateNoWindow = True,
            .WindowStyle = ProcessWindowStyle.Hidden,
            .UseShellExecute = False
        }
                    ' cmd /c runs the script hidden as a separate process, and this process must
                    ' exit next for the tasklist loop to finish.
                    Process.Start(startInfo)

                    ' Beende die aktuelle Anwendung
                    Application.Exit()
                    ' Application.Exit does not stop this method, so Return is what keeps the rest
                    ' of Load from running.
                    Return
                Catch ex As Exception
                    ' Fehlerbehandlung beim Starten des Updaters
                    Console.WriteLine("Error: " & ex.Message)
                    MessageBox.Show("Fehler beim Aktualisieren: " & ex.Message, "Update Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End If
        Catch ex As Exception
            ' Logge allgemeine Fehler beim Formularladen
            Console.WriteLine("Error during Form Load: " & ex.Message)
        End Try

        Try
            Me.DoubleBuffered = True ' Doppelpufferung aktivieren, um die Animationen zu verbessern
            ' InitializeAsync is an Async Sub, so Load resumes at its first Await and CoreWebView2
            ' stays Nothing until the environment is ready. Exceptions raised after that Await are
            ' not caught by this Try.
            InitializeAsync()
        Catch ex As Exception

        End Try

        Try
            ' MkDir throws when the folder already exists. Each call has its own Try so that one
            ' existing folder does not stop the others.
            MkDir("config")
        Catch ex As Exception

        End Try

        Try
            MkDir("Update")
        Catch ex As Exception

        End Try

        Try
            MkDir("config\Base64")
        Catch ex As Exception

        End Try

        Try
            MkDir("config\Extensions")
        Catch ex As Exception

        End Try

        ' Writes two keys under the </mod> section of each .xmod file. The values are fixed, so
        ' every start rewrites the same content.
        Try
            ' Pfad zur .ini-Datei
            Dim iniPath As String = ".\config\Extensions\Google.xmod"

            ' Write to Extension-Mod
            INIDatei.WritePrivateProfileString("</mod>", "</CompanyName>", "Google LLC", iniPath)

            INIDatei.WritePrivateProfileString("</mod>", "</String>", "00 00 01 00 G1 00 07 1C 6B 09", iniPath)

            ' Pfad zur .ini-Datei
            Dim iniPath2 As String = ".\config\Extensions\xSafe.xmod"

            ' Write to Extension-Mod
            INIDatei.WritePrivateProfileString("</mod>", "</CompanyName>", "Example Studio ©", iniPath2)

            INIDatei.WritePrivateProfileString("</mod>", "</String>", "00 00 01 00 E2 00 00 0F 0A X3", iniPath2)
        Catch ex As Exception

        End Try

        Try
            URL.Style = Guna.UI2.WinForms.Enums.TextBoxStyle.Material
            Me.WindowState = FormWindowState.Maximized

            Webview_Forward.Animated = True
            Webview_Search.Animated = True
            Webview_Reload.Animated = True
            Webview_Back.Animated = True

            URL2.BanIllegalChars = True
            Me.DoubleBuffered = True ' Doppelpufferung aktivieren, um die Animationen zu verbessern

            URL.Animated = True
        Catch ex As Exception

        End Try

        Try
            ' Setting Source starts a navigation, so NavigationStarting and NavigationCompleted
            ' fire for the start page just as they do for typed addresses.
            WebView2.Source = New Uri("https://www.google.com/?=xbrowser")
        Catch ex As Exception
            MsgBox("Error: 0xW0F1" & vbNewLine & vbNewLine & "WebView2.Source.Starting", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub AktualisierenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AktualisierenToolStripMenuItem.Click
        Try
            ' Refresh redraws the control. Reloading the page goes through WebView2.Reload in
            ' Webview_Reload_Click.
            Me.WebView2.Refresh()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub WebView2BoundsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WebView2BoundsToolStripMenuItem.Click
        Try
            ' Like the DPI and hash-code items below, this shows one control value in an
            ' information box. Here it is the control's bounds relative to the form.
            MsgBox("DEV-String: " & vbNewLine & vbNewLine & Me.WebView2.Bounds.ToString, vbInformation, "Developer")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub WebView2DeviceDpiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WebView2DeviceDpiToolStripMenuItem.Click
        Try
            MsgBox("DEV-String: " & vbNewLine & vbNewLine & Me.WebView2.DeviceDpi.ToString, vbInformation, "Developer")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub WebView2GetHashCodeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WebView2GetHashCodeToolStripMenuItem.Click
        Try
            MsgBox("DEV-String: " & vbNewLine & vbNewLine & Me.WebView2.GetHashCode.ToString, vbInformation, "Developer")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The Async Sub returns at the Await, so the UI stays responsive, and the message box appears
    ''' once the script result arrives. Failures from the script call or from the deserialization
    ''' land in the catch.
    ''' </summary>
    Private Async Sub Webview_Sitecode_Click(sender As Object, e As EventArgs) Handles Webview_Sitecode.Click
        Try
            ' Asynchrones Abrufen des Quellcodes der Seite
            Dim pageSourceJson As String = Await WebView2.ExecuteScriptAsync("document.documentElement.outerHTML;")

            ' Das Ergebnis ist ein JSON-String: Anführungszeichen und Escapes werden dekodiert
            pageSourceJson = Newtonsoft.Json.JsonConvert.DeserializeObject(Of String)(pageSourceJson)

            MsgBox(pageSourceJson, vbInformation, "Quellcode")

        Catch ex As Exception
            ' Abhandlung von möglichen Fehlern
            MessageBox.Show("Fehler beim Abrufen des Quellcodes: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Called from Load without awaiting. Once EnsureCoreWebView2Async completes, CoreWebView2 is
    ''' set, and from then on the certificate handler is active and NavigationCompleted can attach
    ''' the security receiver. A failure here is raised on the form's synchronization context rather
    ''' than to Load.
    ''' </summary>
    Private Async Sub InitializeAsync()
        ' INFO: Hier wird initialisiert um die Abfrage zu ermöglichen und keine Verzögerung zu erzielen (Async()-Sub).
        Await WebView2.EnsureCoreWebView2Async()

        ' Add this code to register the event handler
        AddHandler WebView2.CoreWebView2.ServerCertificateErrorDetected, AddressOf OnServerCertificateErrorDetected
    End Sub


End Class
