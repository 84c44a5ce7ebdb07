' Shows details of the page loaded in Form1's WB1 browser and offers helpers for formatting byte
' sizes, reading and writing INI files through INIDatei, and SHA-1 hex hashing. On load, the
' address, title and encryption level are copied into the labels. The buttons save settings and
' close, open the Certmgr dialog, or ping the loopback address. The helpers share no state with
' the form and can be called in any order.
Imports System.Net
Imports System.Security.Cryptography
Imports System.Text

Public Class Webseite
    ''' <summary>
    ''' Each pass divides by 1024, rounds to two decimals and moves to the next suffix. For example,
    ''' 1536 gives 150/100 = 1.5 and "1.5 KB", while 1048576 gives "1 MB".
    ''' </summary>
    Public Function ToFuzzyByteString(ByVal bytes As Long) As String
        Dim dblSByte As Double = CDbl(bytes)
        Dim arrSuffix = {"{0} bytes", "{0} KB", "{0} MB", "{0} GB", "{0} TB", "{0} PB", "{0} EB"}
        Dim i = 0

        While (i < arrSuffix.Length AndAlso dblSByte >= 1024)
            dblSByte = (CLng(100 * dblSByte / 1024)) / 100
            i += 1
        End While

        Return String.Format(arrSuffix(i), dblSByte)
    End Function

    Public Function INI_ReadValueFromFile(ByVal strSection As String, ByVal strKey As String, ByVal strDefault As String, ByVal strFile As String) As String
        Dim strData As String
        strData = Space(1024)
        ' The API fills the 1024-space buffer and returns the number of characters copied, which
        ' trims off the padding; a missing key yields strDefault.
        Dim lngLen As Integer = INIDatei.GetPrivateProfileString(strSection, strKey, strDefault, strData, strData.Length, strFile)
        Return strData.Substring(0, lngLen)
    End Function

    Public Function INI_WriteValueToFile(ByVal strSection As String, ByVal strKey As String, ByVal strValue As String, ByVal strFile As String) As Boolean
        ' A nonzero API result means the write succeeded.
        Return (INIDatei.WritePrivateProfileString(strSection, strKey, strValue, strFile) <> 0)
    End Function

    Public Function getSHA1Hash(ByVal strToHash As String) As String
        'Instantiate an SHA1 object to perform the operation.
        Dim sha1Obj As New SHA1CryptoServiceProvider
        'Convert the string passed into an array of bytes.
        Dim bytesToHash() As Byte = System.Text.Encoding.UTF8.GetBytes(strToHash)
        'Call the ComputeHash method to get the hash back as an array of bytes
        bytesToHash = sha1Obj.ComputeHash(bytesToHash)
        'Declare a local variable to hold the hash as a string
        Dim strResult As String = ""
        'Loop through the array of bytes and format each byte as a hexadecimal string.
        For Each b As Byte In bytesToHash
            ' Each byte becomes two lowercase hex digits, so the 20-byte digest becomes 40
            ' characters.
            strResult += b.ToString("x2")
        Next
        'Return the final string.
        Return strResult
    End Function

    Private Sub Webseite_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' An exception at any step leaves the remaining labels as they were.
        Try
            Adresse.Text = Form1.WB1.Url.ToString
            Beschreibung.Text = Form1.WB1.DocumentTitle.ToString
            Sicherheit.Text = Form1.WB1.EncryptionLevel.ToString
            ' Known encryption level names are relabelled for display; other values are shown
            ' unchanged.
            If Sicherheit.Text = "Bit128" Then
                Sicherheit.Text = "SSL_SHA_128"
            End If
            If Sicherheit.Text = "Bit256" Then
                Sicherheit.Text = "SSL_SHA_256"
            End If
            If Sicherheit.Text = "Bit512" Then
                Sicherheit.Text = "SSL_SHA_512"
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Guna2Button1_Click(sender As Object, e As EventArgs) Handles Guna2Button1.Click
        Try
            ' Settings are saved before the dialog closes.
            My.Settings.Save()
            Me.Close()

        Catch ex As Exception
        End Try
    End Sub

    Private WithEvents WebClient As New System.Net.WebClient()

    Private Sub Guna2Button2_Click(sender As Object, e As EventArgs) Handles Guna2Button2.Click
        Try

        Catch ex As Exception
        End Try

    End Sub

    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Try
            Certmgr.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Guna2Button4_Click(sender As Object, e As EventArgs) Handles Guna2Button4.Click
        Try
            ' The ping blocks the UI thread, so the wait cursor stays until it returns; the Catch
            ' restores the cursor if the ping fails.
            Me.Cursor = Cursors.WaitCursor
            My.Computer.Network.Ping("127.0.0.1")
            Me.Cursor = Cursors.Default

        Catch ex As Exception
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
