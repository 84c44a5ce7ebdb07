' A form holding standalone helpers: it formats byte counts in scaled units, reads and writes INI
' values through INIDatei, and hashes text to lowercase hex SHA-1, while loading the form makes
' HTML_Update read-only.
Imports System.Net
Imports System.Security.Cryptography
Imports System.Text

Public Class HTML_Source


    Private WithEvents WebClient As WebClient = New WebClient


    Public Function ToFuzzyByteString(ByVal bytes As Long) As String
        Dim unit As Double = bytes
        Dim units As String() = New String() {"{0} bytes", "{0} KB", "{0} MB", "{0} GB", "{0} TB", "{0} PB", "{0} EB"}
        Dim i As Integer = 0

        While i < units.Length AndAlso unit >= 1024

            ' Divides by 1024 and keeps two decimals through CLng rounding, e.g. 1536 gives
            ' CLng(150)/100 = 1.5, then i = 1 yields "1.5 KB".
            unit = CLng((100 * unit) / 1024) / 100
            i += 1
        End While

        Return String.Format(units(i), unit)
    End Function

    Public Function INI_ReadValueFromFile(ByVal strSection As String, ByVal strKey As String, ByVal strDefault As String, ByVal strFile As String) As String
        ' A 1024-space buffer receives the value, and its length is passed as the most characters
        ' it may hold.
        Dim strTemp As String = Space(1024)
        Dim intLaenge As Integer
        intLaenge = INIDatei.GetPrivateProfileString(strSection, strKey, strDefault, strTemp, strTemp.Length, strFile)
        ' Only the first intLaenge characters, the count returned by the call, form the value, so
        ' the leftover padding is dropped.
        Return strTemp.Substring(0, intLaenge)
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
            ' Each byte gives two lowercase hex digits, so the 20-byte hash becomes 40 characters.
            strResult += b.ToString("x2")
        Next

        Return strResult
    End Function


    Private Sub HTML_Source_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            HTML_Update.ReadOnly = True
        Catch ex As Exception

        End Try
    End Sub
End Class
