Public Class About
    ' Environment Overrides.

    Private Sub About_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A failing setting ends this Try early, so settings later on the line are skipped, but
        ' the label text below still runs.
        Try : FormBorderStyle = FormBorderStyle.FixedDialog : Browser_Logo.Enabled = False : Browser_Logo.Visible = True : ShowInTaskbar = False : DoubleBuffered = True : AllowResize = False : AutoScroll = True : Catch ex As Exception : End Try
        Try
            ' GUI Stuff.
            Browser_Engine.Text = "Engine: v" & Browser.WebView2.ProductVersion
            Browser_Version.Text = "App: v" & My.Application.Info.Version.ToString()
            Browser_OEM.Text = My.Application.Info.Copyright
            Browser_Name.Text = My.Application.Info.Title
        Catch ex As Exception : End Try
    End Sub

    ' Interaction Methods.

    Private Sub Button_OK_Click(sender As Object, e As EventArgs) Handles Button_OK.Click
        Try : Me.Close() : Catch ex As Exception : End Try
    End Sub
End Class
