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
                   Assert.Equal({"[</mod>]", "</CompanyName>=Google LLC", "</String>=00 00 01 00 G1 00 07 1C 6B 09"}, File.ReadAllLines(".\config\Extensions\Google.xmod"))
                   Assert.Equal({"[</mod>]", "</CompanyName>=Example Studio ©", "</String>=00 00 01 00 E2 00 00 0F 0A X3"}, File.ReadAllLines(".\config\Extensions\xSafe.xmod"))
               End Sub)
    End Sub

    <Fact>
    Public Sub Start_WithPendingUpdate_WritesScriptAndReportsThatCmdIsMissing()
        Ui.Run(Sub()
                   Dim update As String = Path.Combine(Application.StartupPath & "/Update", "update.exe")
                   Directory.CreateDirectory(Path.GetDirectoryName(update))
                   File.WriteAllText(update, "")
                   Try
                       Using form As New XBrowser.Browser()
                           form.Show()
                           Ui.WaitFor(Function() Ui.Messages.Any(Function(m) m.Contains("Fehler beim Aktualisieren")), "the update error")
                       End Using
                       Assert.Contains("update.exe", File.ReadAllText(Path.Combine(Application.StartupPath, "update_script.bat")))
                   Finally
                       File.Delete(update)
                       File.Delete(Path.Combine(Application.StartupPath, "update_script.bat"))
                   End Try
               End Sub)
    End Sub
End Class
