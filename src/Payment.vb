' Shows a payment window whose contactless logo blinks by swapping between two icons. The blinking
' comes from two timers that hand off to each other: each stops itself, sets one image and starts
' the other. Pay_Exit saves settings, stops both timers and closes the form. The file also defines
' event arguments carrying four security strings, and a manager class declaring an event of that
' type alongside a WebView2 field.
Imports System.ComponentModel
Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices.WindowsRuntime
Imports System.Security.Policy
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports Guna.UI2.WinForms
Imports Guna.UI2.WinForms.Guna2HtmlLabel
Imports Microsoft.Web.WebView2.Core.DevToolsProtocolExtension
Imports MetroSuite
Imports Newtonsoft.Json
Imports System.Net.NetworkInformation
Imports Microsoft.Web.WebView2.WinForms
Imports Microsoft.Web.WebView2.Core
Imports System.Net.Http

Public Class Payment
    Public Property Demo_Payment As String = ""
    Public Property Demo_Payment_tmp As String = ""
    Public Property Demo_Payment_Provider As String = "com.xbrowser.payment"

    Private Sub Payment_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            ' Starting only T1 begins the loop, so exactly one timer runs at any moment.
            T1.Start()
            Me.BackColor = Color.Transparent
            DoubleBuffered = True   'Sorgt dafür, dass überbleibsel des vorherigen Bildes entfernt

        Catch ex As Exception
        End Try
    End Sub

    Private Sub T1_Tick(sender As Object, e As EventArgs) Handles T1.Tick
        Try
            ' Stopping this timer before starting T2 keeps the two from overlapping; each icon
            ' stays up for its own timer's interval.
            T1.Stop()
            Contactless_Payment_Logo.Image = My.Resources.Resources.contactless_payment_circle_outline_icon
            T2.Start()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub T2_Tick(sender As Object, e As EventArgs) Handles T2.Tick
        Try
            T2.Stop()
            Contactless_Payment_Logo.Image = My.Resources.Resources.contactless_payment_circle_icon
            ' Restarting T1 closes the loop, which runs until Pay_Exit stops both timers.
            T1.Start()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Pay_Exit_Click(sender As Object, e As EventArgs) Handles Pay_Exit.Click
        Try
            My.Settings.Save()
            ' Both timers are stopped because either one may be the one running.
            T1.Stop()
            T2.Stop()
            Me.Close()
        Catch ex As Exception
            ' If Save throws, the timers keep running and the form stays open, since the remaining
            ' steps are skipped.
            MsgBox("Fehler beim Speichern der Einstellungen: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub
End Class

' Klasse für das Ereignis
Public Class SecurityInformationEventArgs
    Inherits EventArgs

    Public ReadOnly Property SecurityState As String
    Public ReadOnly Property Scheme As String
    Public ReadOnly Property Certificate As String
    Public ReadOnly Property SecurityDetails As String

    ''' <summary>
    ''' Properties are read-only, so these four values are fixed once the object is built.
    ''' </summary>
    Public Sub New(securityState As String, scheme As String, certificate As String, securityDetails As String)
        Me.SecurityState = securityState
        Me.Scheme = scheme
        Me.Certificate = certificate
        Me.SecurityDetails = securityDetails
    End Sub
End Class

Public Class SecurityInformationManager
    Public Event SecurityInformationReceived As EventHandler(Of SecurityInformationEventArgs)
    Private webView As WebView2
End Class
