Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Security.Cryptography

Public Class Updater
    Private WithEvents WebClient As WebClient = New WebClient

    ''' <summary>
    ''' Each loop pass divides by 1024 and rounds to two decimals through the Long cast, so 1536
    ''' becomes 150 / 100 = 1.5 with unit 1, giving "1.5 KB".
    ''' </summary>
    Function ToFuzzyByteString(ByVal bytes As Long) As String
        Dim n As Double = bytes
        Dim strs As String() = {"{0} bytes", "{0} KB", "{0} MB", "{0} GB", "{0} TB", "{0} PB", "{0} EB"}
        Dim unit As Integer = 0
        While unit < strs.Length AndAlso n >= 1024
            n = CLng(100 * n / 1024) / 100
            unit += 1
        End While
        Return String.Format(strs(unit), n)
    End Function
    Function INI_ReadValueFromFile(ByVal strSection As String, ByVal strKey As String, ByVal strDefault As String, ByVal strFile As String) As String
        Dim strTemp As String
        ' GetPrivateProfileString fills this 1024-character buffer and returns how many characters
        ' it copied, which Substring then uses to cut off the padding.
        strTemp = Space(1024)
        Dim lLength As Integer
        lLength = INIDatei.GetPrivateProfileString(strSection, strKey, strDefault, strTemp, strTemp.Length, strFile)
        Return strTemp.Substring(0, lLength)
    End Function

    Function INI_WriteValueToFile(ByVal strSection As String, ByVal strKey As String, ByVal strValue As String, ByVal strFile As String) As Boolean
        Return INIDatei.WritePrivateProfileString(strSection, strKey, strValue, strFile)
    End Function
    Function getSHA1Hash(ByVal strToHash As String) As String
        Dim sha1Obj As New SHA1CryptoServiceProvider
        Dim bytesToHash() As Byte = System.Text.Encoding.UTF8.GetBytes(strToHash)
        ' The 20-byte SHA-1 digest is turned into 40 lowercase hex characters, two per byte
        ' through the "x2" format.
        bytesToHash = sha1Obj.ComputeHash(bytesToHash)
        Dim strResult As String = ""
        For Each b As Byte In bytesToHash
            strResult += b.ToString("x2")
        Next
        Return strResult
    End Function

    Private Sub Updater_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            PB1.Visible = False
            ' MkDir raises an error if the folder already exists, and the catch below then skips
            ' the remaining statements of this block.
            MkDir("app.cache\Update")
            Guna2Button1.Enabled = True
            Guna2Button2.Enabled = True
            Status.Text = "Nach Update Suchen ?"
        Catch ex As Exception
        End Try
        Try
            Me.FormBorderStyle = FormBorderStyle.FixedDialog
            Me.BackColor = Color.White
            Me.ShowInTaskbar = False
            Me.MaximizeBox = False
        Catch ex As Exception
        End Try
        Try
            ' Every load copies update.bat from the program folder into a MyProgram folder under
            ' the temp path and runs it hidden from there, overwriting any earlier copy.
            Dim setupUpdatePath As String = System.IO.Path.Combine(System.Windows.Forms.Application.StartupPath, "update.bat")
            Dim tempPath As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "MyProgram")
            If Not System.IO.Directory.Exists(tempPath) Then
                System.IO.Directory.CreateDirectory(tempPath)
            End If
            Dim outputPath As String = System.IO.Path.Combine(tempPath, "update.bat")

            System.IO.File.Copy(setupUpdatePath, outputPath, True) ' Überschreibt die Datei, falls sie bereits existiert

            Dim startInfo As New System.Diagnostics.ProcessStartInfo()
            startInfo.FileName = outputPath
            startInfo.WorkingDirectory = tempPath
            startInfo.WindowStyle = System.Diagnostics.ProcessWindowStyle.Hidden
            ' Shell execution lets the .bat file be opened directly and the Hidden window style be
            ' applied.
            startInfo.UseShellExecute = True
            System.Diagnostics.Process.Start(startInfo)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' First step of a timer chain started by Guna2Button2: ping, then update check, then progress
    ''' display, then exit. Each tick stops its own timer first so every step runs once.
    ''' </summary>
    Private Sub Server_Ping_Tick(sender As Object, e As EventArgs) Handles Server_Ping.Tick
        Try
            Server_Ping.Stop()
            Status.Text = "Verbinde ..."
            ' The ping results are not checked. Only an exception from either call stops the chain
            ' and reports the failure in Status.
            My.Computer.Network.Ping("raw.githubusercontent.com")
            My.Computer.Network.Ping("github.com")
            Server_Update_Check.Start()
        Catch ex As Exception
            Status.Text = "Keine Verbindung zum Update-Server: " & ex.Message
        End Try
    End Sub

    Private Sub Server_Update_Check_Tick(sender As Object, e As EventArgs) Handles Server_Update_Check.Tick
        Try
            Server_Update_Check.Stop()
            Status.Text = "Suche Update ..."

            Dim folderPath As String = AppDomain.CurrentDomain.BaseDirectory

            ' The relative segment is appended to the application base directory, so the cache
            ' lands beside the executable whatever the working directory is.
            Dim OutputFolder As String = Path.Combine(folderPath, ".\app.cache\Update\")

            Dim cVersion As String = My.Application.Info.Version.ToString()
            Dim updateFile As String = "https://github.com/meltavio-studio/Webx---Browser/blob/master/XBrowser.exe?raw=true"
            Dim client As New WebClient()

            ' This first copy goes to the working directory and is only read for its
            ' ProductVersion. The copy that is later launched is downloaded again into the cache
            ' folder below.
            client.DownloadFile(updateFile, "Update.exe")
            Dim sVersion As FileVersionInfo = FileVersionInfo.GetVersionInfo("Update.exe")
            Dim sProductVersion As String = sVersion.ProductVersion

            If Not Directory.Exists(OutputFolder) Then
                Directory.CreateDirectory(OutputFolder)
            End If
            Dim outputFile As String = Path.Combine(OutputFolder, "Update.exe")
            client.DownloadFile(updateFile, outputFile)

            Dim Update_App_Dll_Files As New Dictionary(Of String, String) From
            {
                {"https://github.com/meltavio-studio/Webx---Browser/blob/master/Guna.UI.dll?raw=true", "Guna.UI.dll"},
                {"https://github.com/meltavio-studio/Webx---Browser/blob/master/Guna.UI2.dll?raw=true", "Guna.UI2.dll"},
                {"https://github.com/meltavio-studio/Webx---Browser/blob/master/nunit.framework.dll?raw=true", "nunit.framework.dll"},
                {"https://github.com/meltavio-studio/Webx---Browser/blob/master/Microsoft.Web.WebView2.WinForms.dll?raw=true", "Microsoft.Web.WebView2.WinForms.dll"},
                {"https://github.com/meltavio-studio/Webx---Browser/blob/master/Microsoft.Web.WebView2.Core.dll?raw=true", "Microsoft.Web.WebView2.Core.dll"}
            }

            ' Each library is saved under its dictionary value as the file name in the cache
            ' folder. An exception on any download skips the version comparison and sets the error
            ' text.
            For Each entry As KeyValuePair(Of String, String) In Update_App_Dll_Files
                Dim outputFileQueue As String = Path.Combine(OutputFolder, entry.Value)
                client.DownloadFile(entry.Key, outputFileQueue)
                Console.WriteLine("{0} wurde heruntergeladen und gespeichert unter {1}.", entry.Value, outputFileQueue)
            Next

            If Version.Parse(sProductVersion) > Version.Parse(cVersion) Then
                Dim Inst_Update As DialogResult = CInt(Status.Text = "Eine neue Version ist verfügbar, Das Update wird heruntergeladen und installiert ...")
                Server_Update_Start.Start()
                Inst_Update = DialogResult.Yes

                Guna2Button2.Enabled = False
                If Inst_Update = System.Windows.Forms.DialogResult.Yes Then
                    System.Diagnostics.Process.Start(outputFile)
                End If

            End If
        Catch ex As Exception
            Status.Text = "Fehler bei der Update-Suche: " & ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Switches the form into its installing state, then arms Update_Reboot so the exit follows
    ''' about 2.2 seconds later.
    ''' </summary>
    Private Sub Server_Update_Start_Tick(sender As Object, e As EventArgs) Handles Server_Update_Start.Tick
        Try
            Server_Update_Start.Stop()
            Update_Reboot.Interval = 2175

            PB1.Style = ProgressBarStyle.Marquee
            Status.Text = "Eine neue Version ist verfügbar, Das Update wird heruntergeladen und installiert ..."
            Guna2Button1.Enabled = False
            PB1.Visible = True
            Update_Reboot.Start()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Final step of the chain: settings are saved before Application.Exit so they are not lost
    ''' when the process ends.
    ''' </summary>
    Private Sub Update_Reboot_Tick(sender As Object, e As EventArgs) Handles Update_Reboot.Tick
        Try
            Update_Reboot.Stop()
            ' The installer is already running (started when the new version was found).
            My.Settings.Save()
            Application.Exit()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Stopping the first three timers keeps a pending step from firing after the form closes.
    ''' Settings are saved before Close.
    ''' </summary>
    Private Sub Guna2Button1_Click(sender As Object, e As EventArgs) Handles Guna2Button1.Click
        Try
            Server_Ping.Stop()
            Server_Update_Check.Stop()
            Server_Update_Start.Stop()
            Status.Text = "XBrowser - Update."
            Guna2Button2.Enabled = True
            Browser.Opacity = 100.0
            My.Settings.Save()
            Me.Close()

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Only starts the ping timer, and the rest of the update chain follows from its tick.
    ''' </summary>
    Private Sub Guna2Button2_Click(sender As Object, e As EventArgs) Handles Guna2Button2.Click
        Try
            Server_Ping.Start()
        Catch ex As Exception
        End Try
    End Sub


End Class
