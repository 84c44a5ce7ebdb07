' Shows a borderless warning form with an acrylic, transparent background, styled in red with a
' German "back" button. Back makes the shared Browser's WebView2 navigate back, then saves
' settings and closes; Next only saves and closes. Helper routines download files into an Update
' folder under the startup path, download URL/path pairs one after another, or fetch a page as
' text.
Imports System.IO
Imports System.Net
Imports System.Runtime.InteropServices
Imports System.Text
Imports Microsoft.Web.WebView2.Core
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class NoSSL

    <DllImport("kernel32.dll", SetLastError:=True)>
    Private Shared Function WritePrivateProfileString(ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Boolean
    End Function
    ' INI-Datei lesen
    <DllImport("kernel32.dll", SetLastError:=True)>
    Private Shared Function GetPrivateProfileString(ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As StringBuilder, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
    End Function

    ''' <summary>
    ''' Acrylic is applied here because the native window handle exists by this point.
    ''' </summary>
    Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
        AcrylicForm.EnableAcrylic(Me, Color.Transparent)
        MyBase.OnHandleCreated(e)
    End Sub
    ''' <summary>
    ''' The base background painting is skipped and the surface is cleared to transparent, so the
    ''' acrylic backdrop shows through.
    ''' </summary>
    Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
        e.Graphics.Clear(Color.Transparent)
    End Sub
    Private currentIndex As Integer = 0
    ''' <summary>
    ''' Each entry is saved by its file name under the Update folder, one at a time over one shared
    ''' client; a failed download is reported and the loop moves on to the next entry.
    ''' </summary>
    Private Sub DownloadFiles(ByVal downloadInfoList As List(Of DownloadInfo))
        Using WebClient As New WebClient()
            For Each info In downloadInfoList
                Dim url As String = info.Url
                Dim fileName As String = info.FileName
                Dim localPath As String = Path.Combine(Application.StartupPath & "\Update", fileName)

                Try
                    WebClient.DownloadFile(url, localPath)
                Catch ex As Exception
                    ' Assignment replaces the label text, so after several failures only the last
                    ' error stays visible.
                    Label_Status.Text = $"{vbCrLf}Fehler beim Herunterladen der Datei {fileName}: {ex.Message}"
                End Try
            Next
        End Using
    End Sub
    Dim WebClient As New WebClient()
    Private Sub NoSSL_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.StartPosition = FormStartPosition.CenterScreen

            Label_Status.IsContextMenuEnabled = False

            ' Button Design
            Warning_Panel.HoverColor = Color.DarkRed
            Label_Status.ForeColor = Color.DarkRed
            Warning_Panel.DefaultColor = Color.Red
            Warning_Panel.ForeColor = Color.White
            Button_Back.Text = "Zurück"

            Me.DoubleBuffered = True
        Catch ex As Exception
            ' A setter that throws leaves the form partly styled, since the remaining steps are
            ' skipped.
            Exit Sub
        End Try
    End Sub

    Private Sub Button_Back_Click(sender As Object, e As EventArgs) Handles Button_Back.Click
        Try
            ' Navigation happens first, so the browser leaves the page even if saving later fails.
            Browser.WebView2.GoBack()
            My.Settings.Save()
            Me.Close()
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub

    Private Sub Button_Next_Click(sender As Object, e As EventArgs) Handles Button_Next.Click
        Try
            My.Settings.Save()
            Me.Close()
        Catch ex As Exception
            ' Unlike Back, a save failure here is shown to the user instead of being ignored.
            MsgBox("Fehler beim Speichern der Einstellungen: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Index 0 of each array is the URL and index 1 the target path; downloads run in sequence, and
    ''' the first exception ends the loop.
    ''' </summary>
    Private Async Function DownloadFilesAsync(downloadInfoList As List(Of String())) As Task
        For Each info As String() In downloadInfoList
            Using WebClient As New WebClient()
                Await WebClient.DownloadFileTaskAsync(info(0), info(1))
            End Using
        Next
    End Function

    ''' <summary>
    ''' Any download error reaches the awaiting caller.
    ''' </summary>
    Private Async Function DownloadStringAsync(url As String) As Task(Of String)
        Using WebClient As New WebClient()
            Return Await WebClient.DownloadStringTaskAsync(url)
        End Using
    End Function

End Class
