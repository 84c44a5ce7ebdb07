Imports System.Net

Public Class About


    Private WithEvents WebClient As New WebClient()
    Public Function ToFuzzyByteString(ByVal bytes As Long) As String
        Dim value As Double = bytes
        Dim unit = {"{0} bytes", "{0} KB", "{0} MB", "{0} GB", "{0} TB", "{0} PB", "{0} EB"}
        Dim i = 0
        ' Each pass divides by 1024 and rounds to two decimals, so 1536 gives 1.5 and "1.5 KB";
        ' values under 1024, negatives included, stay in bytes.
        While i < unit.Length AndAlso value >= 1024
            value = CLng(100 * value / 1024) / 100
            i += 1
        End While
        Return String.Format(unit(i), value)
    End Function


    Public Function INI_ReadValueFromFile(strSection As String, strKey As String, strDefault As String, strFile As String) As String
        ' Deklarieren eines Buffers um den gelesenen Text aufzunehmen
        Dim strBuffer As String = Space(1024)

        ' Count is the number of characters copied into the buffer, so the substring drops the
        ' padding; values longer than the buffer come back cut short.
        Dim Count As Integer = 0

        ' Aufruf der Funktion
        Count = INIDatei.GetPrivateProfileString(strSection, strKey, strDefault, strBuffer, strBuffer.Length, strFile)

        ' Rückgabe des gelesenen Wertes
        Return strBuffer.Substring(0, Count)
    End Function

    Public Function INI_WriteValueToFile(strSection As String, strKey As String, strValue As String, strFile As String) As Boolean
        ' The API returns zero on failure and any other value on success.
        Return If(INIDatei.WritePrivateProfileString(strSection, strKey, strValue, strFile) = 0, False, True)
    End Function

    Public Function getSHA1Hash(strToHash As String) As String
        Dim sha1Obj As New System.Security.Cryptography.SHA1CryptoServiceProvider
        ' UTF-8 keeps every character, so the hash is the standard SHA-1 of the text.
        Dim bytesToHash() As Byte = System.Text.Encoding.UTF8.GetBytes(strToHash)

        bytesToHash = sha1Obj.ComputeHash(bytesToHash)

        Dim strResult As String = ""
        ' Each byte becomes two hex digits, so the 20-byte digest gives 40 characters.
        For Each b As Byte In bytesToHash
            strResult = strResult + b.ToString("x2")
        Next

        Return strResult
    End Function

    Private Sub About_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
        Catch ex As Exception
        End Try
        Try
            App_Name.Text = My.Application.Info.Title.ToString
            App_Version.Text = My.Application.Info.Version.ToString & " (Retail)"
            App_OEM.Text = My.Application.Info.Copyright.ToString & " 2019-2023"


        Catch ex As Exception
        End Try
    End Sub


    Private Sub GunaButton1_Click(sender As Object, e As EventArgs) Handles Guna2Button1.Click
        Try
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LL1.LinkClicked
        Try
            GUNA_KMS.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LL2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LL2.LinkClicked
        Try
            Form1.WB1.Navigate("https://github.com/meltavio-studio/Webx---Browser")
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked_1(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            ' Shows the update page's HTML text and puts a pseudo address with a padlock icon in
            ' the address bar, so the page does not look like a normal site.
            Form1.WB1.DocumentText = HTML_Source.HTML_Update.Text
            Form1.URL_a.Text = "xbrowser://update-info"
            Form1.URL_a.IconLeft = My.Resources.internet_lock_locked_padlock
            Form1.Site_Block.Visible = False
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub
End Class
