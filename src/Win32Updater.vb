Imports System.IO
Imports System.Threading
Imports System.Net
Imports Microsoft.VisualBasic.ApplicationServices
Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.Win32
Imports System.Drawing.Drawing2D
Imports System.Runtime.InteropServices
Imports System.Text

''' <summary>
''' Runs a two-step self-update from a single button whose text selects the next action. A click
''' starts a timer, and the timer's tick does the blocking network work and then rewrites the button
''' text for the next click. ClientUpdate_Tick compares the server's version text with the running
''' assembly version and stores a newer one in ServerUpdateTMP. ClientDownload_Tick uses that value
''' to fetch the package as update.exe in the Update folder, then exits. Update_Installer_Tick swaps
''' the executable through a hidden batch script that waits for this process to end. Outcomes are
''' written through INIDatei to a log file under config.
''' </summary>
Public Class Win32Updater
    Public Property Updater_Version As String = My.Application.Info.Version.ToString
    ''' <summary>
    ''' Server, path and file name are joined by plain concatenation in ClientUpdate_Tick, so the
    ''' path keeps its leading and trailing slash and no separator is added.
    ''' </summary>
    Public Property Updater_Server As String = "https://raw.githubusercontent.com"
    Public Property Updater_Path As String = "/meltavio-studio/dl.apps/refs/heads/main/"
    Public Property Updater_Binär As String = "xbrowser.sug"
    Public Property Updater_App As String = My.Application.Info.Title

    ''' <summary>
    ''' WritePrivateProfileString writes lpKeyName=lpString under [lpAppName] in lpFileName;
    ''' GetPrivateProfileString copies at most nSize characters into the StringBuilder and returns
    ''' the count copied.
    ''' </summary>
    Private Declare Function WritePrivateProfileString Lib "kernel32.dll" Alias "WritePrivateProfileString" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Boolean
    Private Declare Function GetPrivateProfileString Lib "kernel32.dll" Alias "GetPrivateProfileString" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As StringBuilder, ByVal nSize As Integer, ByVal lpFileName As String) As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The acrylic effect is applied here because it needs the native window handle, which exists
    ''' only from this point.
    ''' </summary>
    Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
        AcrylicForm.EnableAcrylic(Me, Color.Transparent)
        MyBase.OnHandleCreated(e)
    End Sub

    ''' <summary>
    ''' Not calling the base skips the default background fill, so the transparent clear lets the
    ''' acrylic backdrop show through.
    ''' </summary>
    Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
        e.Graphics.Clear(Color.Transparent)
    End Sub

    ''' <summary>
    ''' Downloads each entry one after another on the UI thread into the Update folder. A failing
    ''' file only writes the status label and the loop continues, so a later failure's message
    ''' replaces an earlier one.
    ''' </summary>
    Private Sub DownloadFiles(downloadInfoList As List(Of DownloadInfo))
        Using WebClient As New Net.WebClient
            For Each info In downloadInfoList
                Dim downloadUrl As String = info.Url

                Dim fileName As String = info.FileName

                Dim DestinationPath = IO.Path.Combine(Application.StartupPath & "/Update", fileName)

                Try
                    WebClient.DownloadFile(downloadUrl, DestinationPath)
                Catch ex As Exception
                    Label_Status.Text = $"{vbCrLf}Fehler beim Herunterladen der Datei {fileName}: {ex.Message}"
                End Try
            Next
        End Using
    End Sub

    Dim currentIndex As Integer = 0
    ''' <summary>
    ''' Holds the newer version found by ClientUpdate_Tick. It stays empty until then, and
    ''' ClientDownload_Tick puts it into the package name, so a download depends on a prior
    ''' successful check.
    ''' </summary>
    Dim ServerUpdateTMP As String = ""
    Private WebClient As New WebClient()

    Private Sub Win32Updater_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try

            ' MkDir throws when the folder already exists; the empty Catch lets every launch after
            ' the first continue.
            MkDir(Application.StartupPath & "/Update")
        Catch ex As Exception
        End Try

        Try
            Me.StartPosition = FormStartPosition.CenterScreen
            Label_Status.IsContextMenuEnabled = False
            ' This text is the form's first state; Button_Update_Click dispatches on it.
            Button_Update.Text = "Update Suchen"
            Preloader.Visible = False
            Me.DoubleBuffered = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The button text acts as the state: "Update Suchen" starts the check, "Herunterladen" starts
    ''' the download, and "Beenden" saves settings and closes. Only the ticks change the text, so
    ''' one click matches at most one branch. Disabling the button keeps a second click from
    ''' starting another run.
    ''' </summary>
    Private Sub Button_Update_Click(sender As Object, e As EventArgs) Handles Button_Update.Click
        Try
            If (Button_Update.Text = "Update Suchen") Then
                Label_Status.Text = "Update wird gesucht ..."
                Button_Update.Enabled = False

                Preloader.Visible = True
                ' Starting the timer lets this handler return first, so the label and preloader
                ' changes can paint before the tick's blocking calls.
                ClientUpdate.Start()
            End If
            If (Button_Update.Text = "Herunterladen") Then
                Label_Status.Text = "Update wird Heruntergeladen ..."
                Button_Update.Enabled = False

                Preloader.Visible = True
                ClientDownload.Start()

                My.Settings.Save()
            End If
            If (Button_Update.Text = "Beenden") Then
                My.Settings.Save()
                Me.Close()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ClientUpdate_Tick(sender As Object, e As EventArgs) Handles ClientUpdate.Tick
        Try
            ' Stopping first makes each Start produce a single tick.
            ClientUpdate.Stop()

            If My.Computer.Network.Ping("raw.githubusercontent.com") Then
                Dim downloadList As New List(Of DownloadInfo) From {
                  New DownloadInfo With {.Url = $"{Updater_Server}{Updater_Path}{Updater_Binär}", .FileName = "update.acf"},
                  New DownloadInfo With {.Url = "https://raw.githubusercontent.com/meltavio-studio/dl.apps/main/Assets/Google-Chromium.ico", .FileName = "favicon.ico"}
                }
                DownloadFiles(downloadList)

                ' The version text is fetched in a separate request after the downloads; Trim
                ' removes a trailing newline so that "2.1.0" followed by a line break still
                ' parses.
                Dim url As String = "https://raw.githubusercontent.com/meltavio-studio/dl.apps/main/xbrowser.sug"
                Dim tmpServerversion As String
                Using versionClient As New WebClient()
                    tmpServerversion = versionClient.DownloadString(url)
                End Using

                Dim newVersion As Version

                ' TryParse accepts two to four numeric parts. Text such as "v2.1" fails and takes
                ' the parse-error branch, which closes the form.
                If Version.TryParse(tmpServerversion.Trim(), newVersion) Then
                    Dim currentVersion As Version = My.Application.Info.Version

                    If newVersion <= currentVersion Then
                        ' The log path is relative, so it resolves against the working directory,
                        ' not necessarily the startup folder.
                        INIDatei.WritePrivateProfileString(My.Computer.Clock.LocalTime, "INFO", $"Process. [Update-Current]", ".\config\ErrorLogs.log")
                        Label_Status.Text = $"xBrowser ist bereits Aktuell. v{currentVersion}"
                        Button_Update.Text = "Beenden"
                        Preloader.Visible = False
                        Button_Update.Enabled = True
                        Button_Update.Visible = True
                    Else
                        INIDatei.WritePrivateProfileString(My.Computer.Clock.LocalTime, "INFO", $"Process. [Update-Available]", ".\config\ErrorLogs.log")
                        Label_Status.Text = $"Update: v{newVersion} Verfügbar."

                        Button_Update.Text = "Herunterladen"

                        Me.Cursor = Cursors.Default
                        Button_Update.Visible = True
                        Button_Update.Enabled = True
                        Preloader.Visible = False


                        Try
                            ' This assignment is the only handoff of the version to
                            ' ClientDownload_Tick.
                            ServerUpdateTMP = newVersion.ToString
                        Catch
                        End Try

                        ' Überprüfen, ob das Verzeichnis bereits existiert
                        Try
                            Dim updateDirectory As String = Application.StartupPath & "/Update/" & newVersion.ToString()
                            ' Checking first avoids the exception MkDir raises for an existing
                            ' folder.
                            If Not Directory.Exists(updateDirectory) Then
                                ' Verzeichnis erstellen
                                MkDir(updateDirectory)
                            End If
                        Catch ex As Exception
                            Console.WriteLine("Fehler beim Erstellen des Verzeichnisses: " & ex.Message)
                        End Try
                    End If
                Else
                    INIDatei.WritePrivateProfileString(My.Computer.Clock.LocalTime, "ERROR", $"Process. [Parsen-Update]", ".\config\ErrorLogs.log")
                    MessageBox.Show("Fehler beim Parsen der Online-Version.")
                    Preloader.Visible = False
                    My.Settings.Save()
                    Me.Close()
                End If
            Else
                INIDatei.WritePrivateProfileString(My.Computer.Clock.LocalTime, "ERROR", $"Process. [DNS-Ping]", ".\config\ErrorLogs.log")
                MessageBox.Show("Keine Verbindung zu raw.githubusercontent.com.")
                Preloader.Visible = False
                My.Settings.Save()
                Me.Close()
            End If

        Catch ex As Exception
            ' Error handling for download or version comparison
            MsgBox("Error: " & ex.Message)

            ' Any exception in the check ends here with the button set to "Beenden", so the next
            ' click only closes the form.
            INIDatei.WritePrivateProfileString(My.Computer.Clock.LocalTime, "ERROR", $"Process. [Update-Check]", ".\config\ErrorLogs.log")


            Label_Status.Text = $"Fehler beim Herunterladen oder Vergleichen der Versionen: {ex.Message}"
            Button_Update.Text = "Beenden"
            Button_Update.Enabled = True

            Preloader.Visible = False
        End Try
    End Sub

    ''' <summary>
    ''' Builds the package name from ServerUpdateTMP, for example version 2.1.0 gives
    ''' xbrowser-2.1.0.exe, and saves it as update.exe. On a download error it restores the
    ''' "Beenden" state and returns; on success it saves settings and exits the application.
    ''' </summary>
    Private Sub Clientdownload_Tick(sender As Object, e As EventArgs) Handles ClientDownload.Tick
        Try
            ClientDownload.Stop()

            Dim fileUrl As String = $"https://raw.githubusercontent.com/meltavio-studio/dl.apps/refs/heads/main/package/xbrowser-{ServerUpdateTMP}.exe"
            Dim destinationPath As String = IO.Path.Combine(My.Application.Info.DirectoryPath & "/Update", "update.exe")

            Using WebClient As New Net.WebClient
                Try
                    WebClient.DownloadFile(fileUrl, destinationPath)
                Catch ex As Exception
                    Label_Status.Text = $"Fehler beim Herunterladen der Datei update.exe: {ex.Message}"
                    Button_Update.Text = "Beenden"
                    Button_Update.Enabled = True
                    Preloader.Visible = False
                    Exit Sub
                End Try
            End Using

            My.Settings.Save()

            Try
            Catch ex As Exception
                MessageBox.Show("Fehler beim Starten der Aktualisierung: " & ex.Message)
                Exit Sub ' Vorgang abbrechen
            End Try

            Application.Exit()

        Catch ex As Exception
            MessageBox.Show("Ein unerwarteter Fehler ist aufgetreten: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Only acts when update.exe exists in the Update folder. It writes a batch script that polls
    ''' tasklist every second until no process with the running exe's file name remains. The script
    ''' then deletes the old executable, moves update.exe into its place, starts it and deletes
    ''' itself.
    ''' </summary>
    Private Sub Update_Installer_Tick(sender As Object, e As EventArgs) Handles Update_Installer.Tick
        Try
            Update_Installer.Stop()

            Dim executablePath As String = Path.Combine(Application.StartupPath & "/Update", "update.exe")

            If File.Exists(executablePath) Then
                Try
                    ' The replaced file is named from the assembly title, while the wait loop
                    ' looks for the running exe's file name; the swap targets the running program
                    ' only when the two agree.
                    Dim currentExecutablePath As String = Path.Combine(Application.StartupPath, My.Application.Info.Title & ".exe")
                    Dim updateScriptPath As String = Path.Combine(Application.StartupPath, "update_script.bat")

                    ' Create the batch script
                    Dim scriptContent As String = $"@echo off
:retry
tasklist | find /i ""{Path.GetFileName(Application.ExecutablePath)}"" >nul 2>&1
if not errorlevel 1 (
    timeout /t 1 >nul
    goto retry
)
if exist ""{currentExecutablePath}"" del /f ""{currentExecutablePath}""
move ""{executablePath}"" ""{currentExecutablePath}""
start """" ""{currentExecutablePath}""
del ""%~f0"" >nul
exit"
                    ' The script is written into the startup folder, so that folder must be
                    ' writable.
                    File.WriteAllText(updateScriptPath, scriptContent)

                    ' Run the batch script without showing a command prompt
                    Dim startInfo As New ProcessStartInfo()
                    startInfo.FileName = "cmd.exe"
                    ' The /c switch closes cmd after the script ends; inside the script, %~f0
                    ' expands to the script's own full path for the final delete.
                    startInfo.Arguments = $"/c ""{updateScriptPath}"""
                    startInfo.CreateNoWindow = True
                    startInfo.WindowStyle = ProcessWindowStyle.Hidden
                    startInfo.UseShellExecute = False
                    ' Application.Exit must follow this call, because the script's loop only moves
                    ' past the wait once this process is gone.
                    Process.Start(startInfo)

                    ' Close the current application
                    Application.Exit()
                Catch ex As Exception
                    ' Fehlerbehandlung
                    Console.WriteLine("Error: " & ex.Message)
                    MessageBox.Show("Fehler beim Aktualisieren: " & ex.Message, "Update Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End If
        Catch ex As Exception
            Console.WriteLine("Error during Form Load: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each array holds the URL at index 0 and the destination path at index 1. Files are fetched
    ''' strictly in sequence, and the first failure propagates and skips the rest.
    ''' </summary>
    Private Async Function DownloadFilesAsync(downloadInfoList As List(Of String())) As Task
        For Each info In downloadInfoList
            Dim fileUrl As String = info(0)
            Dim destinationPath As String = info(1)

            Using WebClient As New WebClient()
                Await WebClient.DownloadFileTaskAsync(fileUrl, destinationPath)
            End Using
        Next
    End Function

    Private Async Function DownloadStringAsync(url As String) As Task(Of String)
        Using WebClient As New Net.WebClient
            ' The WebClient is disposed only after the awaited download completes, because Return
            ' Await finishes before the Using block ends.
            Return Await WebClient.DownloadStringTaskAsync(url)
        End Using
    End Function
End Class
