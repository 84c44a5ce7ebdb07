' Stand-in for Microsoft.Web.WebView2.Core: the CoreWebView2 object of the WebView2 stand-in, its
' event arguments and its DevTools event receiver, with the members that XBrowser uses.
Imports System.Net.Security
Imports System.Threading
Imports Newtonsoft.Json.Linq

Namespace Microsoft.Web.WebView2.Core

    Public Class CoreWebView2
        Friend ReadOnly Owner As WinForms.WebView2
        Private ReadOnly receivers As New List(Of CoreWebView2DevToolsProtocolEventReceiver)
        Private securityEnabled As Boolean

        Public Event ServerCertificateErrorDetected As EventHandler(Of CoreWebView2ServerCertificateErrorDetectedEventArgs)

        Friend Sub New(owner As WinForms.WebView2)
            Me.Owner = owner
        End Sub

        Friend Sub OnServerCertificateErrorDetected(e As CoreWebView2ServerCertificateErrorDetectedEventArgs)
            RaiseEvent ServerCertificateErrorDetected(Me, e)
        End Sub

        Public Function GetDevToolsProtocolEventReceiver(eventName As String) As CoreWebView2DevToolsProtocolEventReceiver
            Dim receiver As New CoreWebView2DevToolsProtocolEventReceiver(eventName)
            receivers.Add(receiver)
            Return receiver
        End Function

        ''' <summary>
        ''' Knows "Security.enable" alone: the first call starts the "Security.securityStateChanged"
        ''' events and reports the state of the page shown then; later calls change nothing.
        ''' </summary>
        Public Function CallDevToolsProtocolMethodAsync(methodName As String, parametersAsJson As String) As Task(Of String)
            ' Any method but Security.enable fails here with an ArgumentException, whereas the
            ' real CoreWebView2 passes the method and its JSON parameters on to the DevTools
            ' protocol.
            If methodName <> "Security.enable" Then Return Task.FromException(Of String)(New ArgumentException("Unknown DevTools method: " & methodName))
            If Not securityEnabled Then
                securityEnabled = True
                OnSecurityStateChanged()
            End If
            Return Task.FromResult("{}")
        End Function

        ''' <summary>
        ''' While the Security domain is enabled, posts the shown page's state to the receivers of
        ''' "Security.securityStateChanged", on the window's thread.
        ''' </summary>
        Friend Sub OnSecurityStateChanged()
            If Not securityEnabled Then Return
            Dim e As New CoreWebView2DevToolsProtocolEventReceivedEventArgs(SecurityState(Owner))
            ' Without a context on the calling thread, a plain SynchronizationContext posts to the
            ' thread pool, so receivers run off the window's thread, unlike the real control.
            Dim ui As SynchronizationContext = If(SynchronizationContext.Current, New SynchronizationContext())
            ui.Post(Sub()
                        For Each receiver In receivers.ToArray()
                            If receiver.EventName = "Security.securityStateChanged" Then receiver.OnEventReceived(Me, e)
                        Next
                    End Sub, Nothing)
        End Sub

        ''' <summary>The event's parameter object: the state, the scheme and, for https, the certificate.</summary>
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
            Return New JObject(New JProperty("securityState", state), New JProperty("scheme", scheme),
                New JProperty("certificate", certificate), New JProperty("securityDetails", details)).ToString()
        End Function
    End Class

    Public Class CoreWebView2DevToolsProtocolEventReceiver
        Friend ReadOnly EventName As String

        Public Event DevToolsProtocolEventReceived As EventHandler(Of CoreWebView2DevToolsProtocolEventReceivedEventArgs)

        Friend Sub New(eventName As String)
            Me.EventName = eventName
        End Sub

        Friend Sub OnEventReceived(sender As Object, e As CoreWebView2DevToolsProtocolEventReceivedEventArgs)
            RaiseEvent DevToolsProtocolEventReceived(sender, e)
        End Sub
    End Class

    Public Class CoreWebView2DevToolsProtocolEventReceivedEventArgs
        Inherits EventArgs
        Public ReadOnly Property ParameterObjectAsJson As String

        Friend Sub New(json As String)
            ParameterObjectAsJson = json
        End Sub
    End Class

    ''' <summary>
    ''' Empty here; the real arguments also give the target Uri and a Cancel property that handlers
    ''' can set.
    ''' </summary>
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

    ''' <summary>
    ''' Only three members of the real enumeration, which lists many more error states.
    ''' </summary>
    Public Enum CoreWebView2WebErrorStatus
        CertificateCommonNameIsIncorrect = 1
        CertificateExpired = 2
        CertificateIsInvalid = 5
    End Enum
End Namespace
