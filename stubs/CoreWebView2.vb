' Stand-in for Microsoft.Web.WebView2.Core: the CoreWebView2 object of the WebView2 stand-in, its
' event arguments and its DevTools event receiver, with the members that XBrowser uses.
Imports System.Net.Security
Imports System.Threading
Imports Newtonsoft.Json.Linq

Namespace Microsoft.Web.WebView2.Core

    Public Class CoreWebView2
        Friend ReadOnly Owner As WinForms.WebView2

        Public Event ServerCertificateErrorDetected As EventHandler(Of CoreWebView2ServerCertificateErrorDetectedEventArgs)

        Friend Sub New(owner As WinForms.WebView2)
            Me.Owner = owner
        End Sub

        Friend Sub OnServerCertificateErrorDetected(e As CoreWebView2ServerCertificateErrorDetectedEventArgs)
            RaiseEvent ServerCertificateErrorDetected(Me, e)
        End Sub

        Public Function GetDevToolsProtocolEventReceiver(eventName As String) As CoreWebView2DevToolsProtocolEventReceiver
            Return New CoreWebView2DevToolsProtocolEventReceiver(Me, eventName)
        End Function
    End Class

    ''' <summary>
    ''' For "SecurityStateChanged", each handler added gets one event soon after, on the window's
    ''' thread, describing the page shown then. Other event names are never raised.
    ''' </summary>
    Public Class CoreWebView2DevToolsProtocolEventReceiver
        Private ReadOnly core As CoreWebView2
        Private ReadOnly eventName As String
        Private ReadOnly handlers As New List(Of EventHandler(Of CoreWebView2DevToolsProtocolEventReceivedEventArgs))

        Friend Sub New(core As CoreWebView2, eventName As String)
            Me.core = core
            Me.eventName = eventName
        End Sub

        Public Custom Event DevToolsProtocolEventReceived As EventHandler(Of CoreWebView2DevToolsProtocolEventReceivedEventArgs)
            AddHandler(value As EventHandler(Of CoreWebView2DevToolsProtocolEventReceivedEventArgs))
                handlers.Add(value)
                If eventName <> "SecurityStateChanged" Then Return
                Dim ui As SynchronizationContext = If(SynchronizationContext.Current, New SynchronizationContext())
                ui.Post(Sub() value(core, New CoreWebView2DevToolsProtocolEventReceivedEventArgs(SecurityState(core.Owner))), Nothing)
            End AddHandler
            RemoveHandler(value As EventHandler(Of CoreWebView2DevToolsProtocolEventReceivedEventArgs))
                handlers.Remove(value)
            End RemoveHandler
            RaiseEvent(sender As Object, e As CoreWebView2DevToolsProtocolEventReceivedEventArgs)
                For Each handler In handlers.ToArray()
                    handler(sender, e)
                Next
            End RaiseEvent
        End Event

        Private Shared Function SecurityState(view As WinForms.WebView2) As String
            Dim page = view.Page
            Dim scheme As String = If(view.Source?.Scheme, "")
            Dim state As String = "neutral"
            Dim certificate As String = ""
            Dim details As String = ""
            If scheme = Uri.UriSchemeHttp Then
                state = "insecure"
            ElseIf scheme = Uri.UriSchemeHttps Then
                state = "unknown"
                If page.Certificate IsNot Nothing AndAlso view.Source.Equals(page.Address) Then
                    state = If(page.Errors = SslPolicyErrors.None, "secure", "insecure-broken")
                    certificate = page.Certificate.Subject
                    details = $"protocol: {page.Protocol}, issuer: {page.Certificate.Issuer}"
                End If
            End If
            Return New JObject(New JProperty("params", New JObject(
                New JProperty("securityState", state), New JProperty("scheme", scheme),
                New JProperty("certificate", certificate), New JProperty("securityDetails", details)))).ToString()
        End Function
    End Class

    Public Class CoreWebView2DevToolsProtocolEventReceivedEventArgs
        Inherits EventArgs
        Public ReadOnly Property ParameterObjectAsJson As String

        Friend Sub New(json As String)
            ParameterObjectAsJson = json
        End Sub
    End Class

    Public Class CoreWebView2NavigationStartingEventArgs
        Inherits EventArgs
    End Class

    Public Class CoreWebView2NavigationCompletedEventArgs
        Inherits EventArgs
        Public ReadOnly Property IsSuccess As Boolean

        Friend Sub New(isSuccess As Boolean)
            Me.IsSuccess = isSuccess
        End Sub
    End Class

    Public Class CoreWebView2ServerCertificateErrorDetectedEventArgs
        Inherits EventArgs
        Public ReadOnly Property ErrorStatus As CoreWebView2WebErrorStatus
        Public Property Action As CoreWebView2ServerCertificateErrorAction = CoreWebView2ServerCertificateErrorAction.Default

        Friend Sub New(errorStatus As CoreWebView2WebErrorStatus)
            Me.ErrorStatus = errorStatus
        End Sub
    End Class

    Public Enum CoreWebView2ServerCertificateErrorAction
        AlwaysAllow
        Cancel
        [Default]
    End Enum

    Public Enum CoreWebView2WebErrorStatus
        CertificateCommonNameIsIncorrect = 1
        CertificateExpired = 2
        CertificateIsInvalid = 5
    End Enum
End Namespace
