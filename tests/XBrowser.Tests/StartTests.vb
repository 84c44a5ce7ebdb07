''' <summary>
''' Checks what the program does when its main form starts: the menus and controls it shows, the
''' folders and extension files it writes into the test's current folder, and, with an update file
''' waiting, that it starts cmd on its update script instead of loading a page.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub Start_ShowsMainWindowMakesFoldersAndWritesExtensions()
        Ui.Run(Sub()
                   Dim form = Ui.Browser()
                   Assert.True(form.Visible)
                   Assert.Equal({"&File", "&Extras", "&Seite", "&Hilfe"}, form.MenuStrip1.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text))
                   Assert.True(form.Webview_Back.Visible AndAlso form.Webview_Forward.Visible AndAlso form.Webview_Reload.Visible AndAlso form.URL2.Visible AndAlso form.MB1.Visible)
                   For Each folder In {"config", "Update", "config\Base64", "config\Extensions"}
                       Assert.True(Directory.Exists(folder), folder)
                   Next
                   ' Each extension file is compared line by line with its exact expected text.
                   Assert.Equal({"[</mod>]", "</CompanyName>=Google LLC", "</String>=00 00 01 00 G1 00 07 1C 6B 09"}, File.ReadAllLines(".\config\Extensions\Google.xmod"))
                   Assert.Equal({"[</mod>]", "</CompanyName>=Example Studio ©", "</String>=00 00 01 00 E2 00 00 0F 0A X3"}, File.ReadAllLines(".\config\Extensions\xSafe.xmod"))
               End Sub)
    End Sub

    <Fact>
    Public Sub Start_WithPendingUpdate_HandsOverToCmdAndStopsThere()
        Ui.Run(Sub()
                   ' An empty file is enough: the program is only expected to look for update.exe
                   ' in the Update folder next to it.
                   Dim update As String = Path.Combine(Application.StartupPath & "/Update", "update.exe")
                   Dim script As String = Path.Combine(Application.StartupPath, "update_script.bat")
                   Directory.CreateDirectory(Path.GetDirectoryName(update))
                   File.WriteAllText(update, "")
                   ' One second back, so a cmd started in the same second as this line still
                   ' passes the start-time filter in CommandLine, while older processes are left
                   ' out.
                   Dim started As Date = Date.Now.AddSeconds(-1)
                   Dim cmd As Diagnostics.Process = Nothing
                   Try
                       ' A new Browser instead of Ui.Browser, which would wait for a start page
                       ' that this test expects never to load.
                       Using form As New XBrowser.Browser()
                           form.Show()
                           ' The script waits for this runner, named like Application.ExecutablePath, to end.
                           Ui.WaitFor(Function()
                                          ' /proc separates arguments with NUL, so "cmd.exe", "/c"
                                          ' and the script path must come as consecutive
                                          ' arguments.
                                          cmd = Diagnostics.Process.GetProcesses().FirstOrDefault(Function(p) CommandLine(p, started).Contains("cmd.exe" & ChrW(0) & "/c" & ChrW(0) & script))
                                          Return cmd IsNot Nothing
                                      End Function, "cmd.exe on the update script")
                           Ui.Pump()
                           Assert.Empty(Ui.Messages)
                           Assert.Null(form.WebView2.Source)
                       End Using
                       ' cmd has only been started and is killed in the Finally, so the update
                       ' file is expected to be untouched.
                       Assert.True(File.Exists(update))
                   Finally
                       ' Killing cmd and deleting both files keeps later tests from finding a
                       ' pending update when they start the browser.
                       cmd?.Kill()
                       File.Delete(update)
                       File.Delete(script)
                   End Try
               End Sub)
    End Sub

    ''' <summary>The command line of a process started since the given time, else "".</summary>
    Private Function CommandLine(p As Diagnostics.Process, since As Date) As String
        Try
            ' A process that ends meanwhile can make StartTime or the read fail; the catch turns
            ' that into "".
            Return If(p.StartTime >= since, File.ReadAllText($"/proc/{p.Id}/cmdline"), "")
        Catch ex As Exception
            Return ""
        End Try
    End Function
End Class
