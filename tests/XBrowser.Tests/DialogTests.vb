''' <summary>
''' Opens the browser's dialogs and menu actions from the shared main form and checks what they
''' show, keep and do when closed. Each test registers its answer with Ui before pressing the menu
''' item, because the click shows a modal dialog and the tests rely on it returning only after Ui's
''' timer has run the answer and the dialog has closed. The answers copy what the dialog shows into
''' locals, which are asserted once the click returns. The update tests run with no update server,
''' so they check the error texts, the error log and that the main window stays open.
''' </summary>
Public Class DialogTests
    <Fact>
    Public Sub Einstellungen_KeepsBothOptionsOnAndOkCloses()
        Ui.Run(Sub()
                   Dim form = Ui.Browser()
                   Dim options As Boolean() = Nothing
                   Ui.Answer(Of XBrowser.Settings)(Sub(settings)
                                                       ' options is read right after both boxes are
                                                       ' cleared, so the expected {True, True} means the
                                                       ' dialog turns both back on as soon as they change.
                                                       settings.G2CB1.Checked = False
                                                       settings.G2CB2.Checked = False
                                                       options = {settings.G2CB1.Checked, settings.G2CB2.Checked}
                                                       settings.Button_OK.PerformClick()
                                                   End Sub)
                   form.Webview_Config.PerformClick()
                   Assert.Equal({True, True}, options)
                   ' Settings is the My.Forms default instance, so this checks that OK hid the
                   ' very form the program shows.
                   Assert.False(XBrowser.My.MyProject.Forms.Settings.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub Downloads_OpensAndOkCloses()
        Ui.Run(Sub()
                   Dim form = Ui.Browser()
                   Dim opened As Boolean = False
                   Ui.Answer(Of XBrowser.Downloads)(Sub(downloads)
                                                        opened = True
                                                        ' Guna2Button1 is the button expected to close the
                                                        ' Downloads dialog.
                                                        downloads.Guna2Button1.PerformClick()
                                                    End Sub)
                   form.Webview_Downloads.PerformClick()
                   Assert.True(opened)
                   Assert.False(XBrowser.My.MyProject.Forms.Downloads.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub DevMenu_ShowsBoundsDpiAndHashCode()
        Ui.Run(Sub()
                   Dim form = Ui.Browser()
                   form.WebView2BoundsToolStripMenuItem.PerformClick()
                   form.WebView2DeviceDpiToolStripMenuItem.PerformClick()
                   form.WebView2GetHashCodeToolStripMenuItem.PerformClick()
                   ' Messages is cleared at the start of each Run, so exactly three are expected,
                   ' one per menu item, in the order clicked.
                   Assert.Equal(3, Ui.Messages.Count)
                   Assert.Contains(form.WebView2.Bounds.ToString(), Ui.Messages(0))
                   Assert.Matches("^DEV-String: \s+\d+", Ui.Messages(1))
                   Assert.Contains(form.WebView2.GetHashCode().ToString(), Ui.Messages(2))
               End Sub)
    End Sub

    <Fact>
    Public Sub Ueber_ShowsEngineAppCopyrightAndTitle()
        Ui.Run(Sub()
                   Dim form = Ui.Browser()
                   Dim labels As String() = Nothing
                   Ui.Answer(Of XBrowser.About)(Sub(about)
                                                    labels = {about.Browser_Engine.Text, about.Browser_Version.Text, about.Browser_OEM.Text, about.Browser_Name.Text}
                                                    about.Button_OK.PerformClick()
                                                End Sub)
                   form.Webview_About.PerformClick()
                   Dim program = Reflection.Assembly.GetEntryAssembly()
                   Assert.Equal({"Engine: v" & form.WebView2.ProductVersion, "App: v" & program.GetName().Version.ToString(),
                                 program.GetCustomAttributes(GetType(Reflection.AssemblyCopyrightAttribute), False).Cast(Of Reflection.AssemblyCopyrightAttribute).Single().Copyright,
                                 program.GetCustomAttributes(GetType(Reflection.AssemblyTitleAttribute), False).Cast(Of Reflection.AssemblyTitleAttribute).Single().Title}, labels)
               End Sub)
    End Sub

    <Fact>
    Public Sub Beenden_ClosesTheProgram()
        Ui.Run(Sub()
                   Dim form = Ui.Browser()
                   ' After the exit, later tests still get a main form: My.Forms makes a new one
                   ' once the old one is disposed, and Ui.Browser sees it is not the watched form
                   ' and shows it again.
                   form.Webview_Exit.PerformClick()
                   Ui.Pump()
                   Assert.Empty(Application.OpenForms)
                   Assert.True(form.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Public Sub UpdateSuchen_WithoutServer_ReportsLogsAndOffersBeenden()
        Ui.Run(Sub()
                   Dim form = Ui.Browser()
                   Dim offered As String = Nothing
                   ' Button_Update is pressed on every tick where it is enabled; the status text
                   ' is kept only when the button offers "Beenden", the step after the failed
                   ' check.
                   Ui.Answers.Add(Function(f)
                                      Dim updater = TryCast(f, XBrowser.Win32Updater)
                                      If updater Is Nothing OrElse Not updater.Button_Update.Enabled Then Return False
                                      If updater.Button_Update.Text = "Beenden" Then offered = updater.Label_Status.Text
                                      updater.Button_Update.PerformClick()
                                      Return True
                                  End Function)
                   form.Webview_Updater.PerformClick()
                   Assert.StartsWith("Fehler beim Herunterladen oder Vergleichen der Versionen", offered)
                   Assert.Contains(Ui.Messages, Function(m) m.StartsWith("Error: "))
                   ' The error log is read from the test's current folder and must contain this
                   ' exact line.
                   Assert.Contains("ERROR=Process. [Update-Check]", File.ReadAllLines(".\config\ErrorLogs.log"))
                   Assert.True(form.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub Herunterladen_WithoutServer_ReportsAndOffersBeenden()
        Ui.Run(Sub()
                   Dim form = Ui.Browser()
                   Dim offered As String = Nothing
                   Dim deadline As Date = Date.Now.AddSeconds(20)
                   Ui.Answers.Add(Function(f)
                                      Dim updater = TryCast(f, XBrowser.Win32Updater)
                                      ' After 20 seconds the dialog is closed, so a download that
                                      ' never ends cannot hold the modal dialog and the window
                                      ' thread for ever; offered then stays Nothing and the
                                      ' assertion fails.
                                      If updater IsNot Nothing AndAlso Date.Now > deadline Then updater.Close()
                                      If updater Is Nothing OrElse Not updater.Button_Update.Enabled Then Return False
                                      If updater.Button_Update.Text = "Beenden" Then offered = updater.Label_Status.Text
                                      ' As after a check that found a new version.
                                      If updater.Button_Update.Text = "Update Suchen" Then updater.Button_Update.Text = "Herunterladen"
                                      updater.Button_Update.PerformClick()
                                      Return True
                                  End Function)
                   form.Webview_Updater.PerformClick()
                   Assert.StartsWith("Fehler beim Herunterladen der Datei update.exe", offered)
                   Assert.True(form.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub Updater_FailedCheck_SaysSoAndInstallsNothing()
        Ui.Run(Sub()
                   ' Updater is shown non-modally, so Ui's timer leaves it alone and the check
                   ' timer is started by hand.
                   Using updater As New XBrowser.Updater()
                       updater.Show()
                       updater.Server_Update_Check.Start()
                       Ui.WaitFor(Function() updater.Status.Text.StartsWith("Fehler"), "the failed check")
                       ' After the error text appears, Pump(1000) gives any later status change,
                       ' or enabling of Update_Reboot, time to show.
                       Ui.Pump(1000)
                       Assert.StartsWith("Fehler bei der Update-Suche", updater.Status.Text)
                       Assert.False(updater.Update_Reboot.Enabled)
                   End Using
               End Sub)
    End Sub
End Class
