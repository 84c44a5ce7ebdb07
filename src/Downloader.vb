' A Windows Forms window drawn with a transparent acrylic background that fetches files and text
' over the web with WebClient. DownloadFiles saves each DownloadInfo entry into an Update folder
' beside the executable. DownloadFilesAsync awaits URL and path pairs one at a time.
' DownloadStringAsync returns a response body as text.
Imports System.IO
Imports System.Net
Imports System.Runtime.InteropServices
Imports System.Text

Public Class Downloader
    Inherits System.Windows.Forms.Form
    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Variables"
    ''' <summary>
    ''' Writes a key to an INI file; SetLastError lets a failure code be read with
    ''' Marshal.GetLastWin32Error.
    ''' </summary>
    <DllImport("kernel32.dll", SetLastError:=True)>
    Private Shared Function WritePrivateProfileString(ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Boolean
    End Function
    ''' <summary>
    ''' Copies an INI value into the StringBuilder, with nSize giving how many characters it can
    ''' hold.
    ''' </summary>
    <DllImport("kernel32.dll", SetLastError:=True)>
    Private Shared Function GetPrivateProfileString(lpAppName As String, lpKeyName As String, lpDefault As String, lpReturnedString As StringBuilder, nSize As Integer, lpFileName As String) As Integer
    End Function

#End Region
#Region "Form Control"
    ''' <summary>
    ''' EnableAcrylic works on the window, so it runs here, once a handle exists.
    ''' </summary>
    Protected Overrides Sub OnHandleCreated(e As EventArgs)
        AcrylicForm.EnableAcrylic(Me, Color.Transparent)
        MyBase.OnHandleCreated(e)
    End Sub
    ''' <summary>
    ''' Clearing to transparent rather than painting the back colour leaves the acrylic effect
    ''' visible.
    ''' </summary>
    Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
        e.Graphics.Clear(Color.Transparent)
    End Sub
#End Region
#Region "Variable QuickChange"

    Private currentIndex As Integer = 0
    Private WebClient As New WebClient()

#End Region
#Region "Functions"
    Private Sub DownloadFiles(downloadInfoList As List(Of DownloadInfo))
        Using WebClient As New WebClient()
            For Each info In downloadInfoList
                Dim url As String = info.Url
                Dim fileName As String = info.FileName
                ' For example, "a.dll" becomes the startup path followed by \Update\a.dll.
                Dim filePath As String = Path.Combine(Application.StartupPath & "\Update", fileName)
                ' A failed file is logged and the loop goes on, so one bad URL does not stop the
                ' rest.
                Try
                    WebClient.DownloadFile(url, filePath)
                Catch ex As Exception
                    Console.WriteLine("Fehler beim Herunterladen der Datei " & fileName & ": " & ex.Message)
                End Try
            Next
        End Using
    End Sub


#End Region

    Private Sub Downloader_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Index 0 holds the URL and index 1 the full target path; each download finishes before the
    ''' next starts.
    ''' </summary>
    Private Async Function DownloadFilesAsync(downloadInfoList As List(Of String())) As Task
        For Each info In downloadInfoList
            Dim fileUrl As String = info(0)
            Dim filePath As String = info(1)
            Using webClient As New WebClient()
                Await webClient.DownloadFileTaskAsync(fileUrl, filePath)
            End Using
        Next
    End Function

    Private Async Function DownloadStringAsync(url As String) As Task(Of String)
        Using WebClient As New WebClient()
            Return Await WebClient.DownloadStringTaskAsync(url)
        End Using
    End Function
End Class
