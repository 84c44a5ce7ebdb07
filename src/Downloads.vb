' Provides a settings form with helpers for human-readable byte sizes, INI-file reading and
' writing, and SHA-1 hex digests. Its button saves the application settings before closing the
' form.
Imports System.Net
Imports System.Net.NetworkInformation
Imports System.Security.Cryptography
Imports System.Text
Imports System.Windows.Forms.ListBox
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Public Class Downloads
    Public Sub New()
        InitializeComponent()
    End Sub
    Private WithEvents WebClient As New WebClient
    Public Function ToFuzzyByteString(bytes As Long) As String
        Dim unit As Double = bytes
        Dim units = {"{0} bytes", "{0} KB", "{0} MB", "{0} GB", "{0} TB", "{0} PB", "{0} EB"}
        Dim x = 0
        While x < units.Length AndAlso unit >= 1024
            ' Each step divides by 1024 and rounds to two decimals, so rounding compounds across
            ' units; 1536 gives CLng(150) / 100 = 1.5, and the loop then stops at "1.5 KB".
            unit = CLng(100 * unit / 1024) / 100
            x += 1
        End While
        ' x is the index of the unit reached; below 1024 it stays 0, so 500 gives "500 bytes".
        Return String.Format(units(x), unit)
    End Function

    Public Function INI_ReadValueFromFile(ByVal strSection As String, ByVal strKey As String, ByVal strDefault As String, ByVal strFile As String) As String
        ' The call fills this 1024-space buffer, and its returned length is used to cut off the
        ' unused padding.
        Dim strTempo As String = Space(1024)
        Dim lngLen As Integer
        lngLen = INIDatei.GetPrivateProfileString(strSection, strKey, strDefault, strTempo, strTempo.Length, strFile)
        Return strTempo.Substring(0, lngLen)
    End Function

    Public Function INI_WriteValueToFile(ByVal strSection As String, ByVal strKey As String, ByVal strValue As String, ByVal strFile As String) As Boolean
        Return INIDatei.WritePrivateProfileString(strSection, strKey, strValue, strFile)
    End Function

    Public Function getSHA1Hash(ByVal strToHash As String) As String
        Dim sha1Obj As New System.Security.Cryptography.SHA1CryptoServiceProvider
        ' UTF-8 keeps every character, so the hash is the standard SHA-1 of the text.
        Dim bytesToHash() As Byte = System.Text.Encoding.UTF8.GetBytes(strToHash)
        bytesToHash = sha1Obj.ComputeHash(bytesToHash)
        Dim strResult As String = ""
        For Each b As Byte In bytesToHash
            ' Two lowercase hex digits per byte turn SHA-1's 20 bytes into a 40-character string.
            strResult += b.ToString("x2")
        Next
        Return strResult
    End Function

    Private Sub Downloads_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try


        Catch ex As Exception

        End Try

    End Sub
    
    Private Sub Guna2Button1_Click(sender As Object, e As EventArgs) Handles Guna2Button1.Click
        Try
            ' Saving comes first, so if it fails the form stays open and the error is shown
            ' instead.
            My.Settings.Save()
            Me.Close()
        Catch ex As Exception
            MsgBox("Fehler beim Speichern der Einstellungen: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try

    End Sub
    
    Private Sub LL1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LL1.LinkClicked
        Try
        
        Catch ex As Exception

        End Try
    End Sub
End Class
