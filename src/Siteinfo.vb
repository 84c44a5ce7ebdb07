' Shows facts about the browser's current address (host type, scheme, host, UNC flag, port) and
' the control's DPI in labels when the form loads. If the WebView2 core exists, Load subscribes to
' the DevTools Security.securityStateChanged event and then enables the Security domain. Each such
' event puts the certificate field in a label and shows all four fields in a message box. The
' receiver field links Load, which attaches the handler, to FormClosed, which detaches it.
Imports Microsoft.Web.WebView2.Core
Imports Newtonsoft.Json.Linq
Public Class Siteinfo
    Private receiver As CoreWebView2DevToolsProtocolEventReceiver

    Private Sub SSLInfo_EventReceived(sender As Object, e As CoreWebView2DevToolsProtocolEventReceivedEventArgs)
        Dim json As String = e.ParameterObjectAsJson

        Dim secState As String = JObject.Parse(json).SelectToken("securityState").ToString
        Dim scheme As String = JObject.Parse(json).SelectToken("scheme").ToString
        Dim cert As String = JObject.Parse(json).SelectToken("certificate").ToString
        ' The payload is parsed once per field.
        Dim details As String = JObject.Parse(json).SelectToken("securityDetails").ToString
        Label_SSL.Text = cert
        MessageBox.Show($"Security State: {secState}, Scheme: {scheme}, Certificate: {cert}, Security Details: {details}")
    End Sub
    Private Sub Siteinfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            'resize
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
            Me.ShowInTaskbar = False
            Me.DoubleBuffered = True
            Me.AllowResize = False
        Catch ex As Exception
            Exit Try
        End Try
        Try
            ' Any exception in this block leaves the remaining labels unset.
            Label_HostType.Text = Browser.WebView2.Source.HostNameType
            Label_Scheme.Text = Browser.WebView2.Source.Scheme
            Label_Domain.Text = Browser.WebView2.Source.Host
            Label_UNC.Text = Browser.WebView2.Source.IsUnc
            Label_Port.Text = Browser.WebView2.Source.Port
            Label_DPI.Text = Browser.WebView2.DeviceDpi
        Catch ex As Exception

        End Try
        Try
            ' CoreWebView2 is Nothing until the control finishes initializing, and then no
            ' security events are subscribed for this form.
            If Browser.WebView2.CoreWebView2 IsNot Nothing Then
                ' Register to receive the Security.securityStateChanged CDP event, with the Security
                ' domain enabled.
                receiver =
                Browser.WebView2.CoreWebView2.GetDevToolsProtocolEventReceiver("Security.securityStateChanged")
                AddHandler receiver.DevToolsProtocolEventReceived, AddressOf SSLInfo_EventReceived
                ' The handler is attached first so events raised once the domain is enabled reach
                ' it; the call is not awaited.
                Browser.WebView2.CoreWebView2.CallDevToolsProtocolMethodAsync("Security.enable", "{}")
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Button_OK_Click(sender As Object, e As EventArgs) Handles Button_OK.Click
        Try
            ' Settings are saved before closing, so a failed save leaves the form open and reports
            ' the error.
            My.Settings.Save()
            Me.Close()
        Catch ex As Exception
            MsgBox("Fehler beim Speichern der Einstellungen: " & ex.Message, MsgBoxStyle.Critical, "Error")
            Exit Try
        End Try
    End Sub

    Private Sub Siteinfo_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' The handler added in Load goes with the form, so a closed form shows no more events.
        If receiver IsNot Nothing Then RemoveHandler receiver.DevToolsProtocolEventReceived, AddressOf SSLInfo_EventReceived
    End Sub

    Private Sub Label_Domain_Click(sender As Object, e As EventArgs) Handles Label_Domain.Click

    End Sub
End Class
