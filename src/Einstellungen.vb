' Settings dialog that mirrors four keys in the Config section of .\app.cache\ConfigData.ini onto
' its controls. On Load each key is read through INI_ReadValueFromFile and copied into CB1 to CB4.
' Clicking Guna2Button1 writes the controls back under the same keys and closes the dialog. Load
' and save share only the file path and key names, so both must change together. The class also
' carries helpers for byte-size text and SHA-1 hex strings.
Imports System.Net
Imports System.Security.Cryptography
Imports System.Text
Public Class Einstellungen
    Dim WithEvents WebClient As New WebClient
    ''' <summary>
    ''' Divides by 1024 per step and moves up one unit, rounding to two decimals each time. For
    ''' example, 1536 gives 1.5 with the KB unit, and 1048576 gives 1 with the MB unit.
    ''' </summary>
    Public Function ToFuzzyByteString(ByVal bytes As Long) As String
        Dim fuzzySize As Double = bytes
        Dim fuzzyUnits() As String = {"{0} bytes", "{0} KB", "{0} MB", _
            "{0} GB", "{0} TB", "{0} PB", "{0} EB"}
        Dim unit As Integer = 0
        While unit < fuzzyUnits.Length AndAlso fuzzySize >= 1024
            ' CLng rounds 100 times the quotient to a whole number, so the value keeps at most two
            ' decimals after each step.
            fuzzySize = CLng(100 * fuzzySize / 1024) / 100
            unit += 1
        End While
        Return String.Format(fuzzyUnits(unit), fuzzySize)
    End Function
    Public Function INI_ReadValueFromFile(ByVal strSection As String, ByVal strKey As String, ByVal strDefault As String, ByVal strFile As String) As String
        Dim intCharCount As Integer
        Dim objResult As String = Space$(1024)
        intCharCount = INIDatei.GetPrivateProfileString(strSection, strKey, strDefault, objResult, objResult.Length, strFile)
        ' The read fills the 1024-space buffer. The result keeps only as many characters as the
        ' read reports, which drops the unused padding.
        INI_ReadValueFromFile = objResult.Substring(0, intCharCount)
    End Function
    Public Function INI_WriteValueToFile(ByVal strSection As String, ByVal strKey As String, ByVal strValue As String, ByVal strFile As String) As Boolean
        Return INIDatei.WritePrivateProfileString(strSection, strKey, strValue, strFile)
    End Function
    Function getSHA1Hash(ByVal strToHash As String) As String
        Dim sha1Obj As New System.Security.Cryptography.SHA1CryptoServiceProvider
        ' UTF-8 keeps every character, so the hash is the standard SHA-1 of the text.
        Dim bytesToHash() As Byte = System.Text.Encoding.UTF8.GetBytes(strToHash)
        bytesToHash = sha1Obj.ComputeHash(bytesToHash)
        Dim strResult As String = ""
        ' Each byte becomes two lowercase hex digits, so the 20-byte SHA-1 result gives a
        ' 40-character string.
        For Each b As Byte In bytesToHash
            strResult += b.ToString("x2")
        Next
        Return strResult
    End Function

    Private Sub Einstellungen_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Each key has its own Try, so a failed read of one key still lets the others load. A
        ' value that matches none of the listed strings leaves the control as designed.
        Try
            Dim IneiAgend As String = INI_ReadValueFromFile("Config", "Web-agend", "", ".\app.cache\ConfigData.ini")

            If IneiAgend = "Edge-(Desktop)" Then
                Me.CB4.Text = "Edge-(Desktop)"
            End If

            If IneiAgend = "Mozilla-(Mobile)" Then
                Me.CB4.Text = "Mozilla-(Mobile)"
            End If

            If IneiAgend = "Mozilla-(Desktop)" Then
                Me.CB4.Text = "Mozilla-(Desktop)"
            End If

        Catch ex As Exception

        End Try

        Try
            Dim IneiJava As String = INI_ReadValueFromFile("Config", "Java", "", ".\app.cache\ConfigData.ini")
            ' Only the exact strings True and False change the check box. These are the forms the
            ' save handler writes.
            If IneiJava = "True" Then
                Me.CB1.Checked = True
            End If
            If IneiJava = "False" Then
                Me.CB1.Checked = False
            End If

        Catch ex As Exception

        End Try

        Try

            Dim IneiHtml5 As String = INI_ReadValueFromFile("Config", "Html5", "", ".\app.cache\ConfigData.ini")
            If IneiHtml5 = "True" Then
                Me.CB2.Checked = True
            End If
            If IneiHtml5 = "False" Then
                Me.CB2.Checked = False
            End If

        Catch ex As Exception

        End Try

        Try

            Dim IneiWebOpt As String = INI_ReadValueFromFile("Config", "Web-opt", "", ".\app.cache\ConfigData.ini")
            If IneiWebOpt = "True" Then
                Me.CB3.Checked = True
            End If
            If IneiWebOpt = "False" Then
                Me.CB3.Checked = False
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Guna2Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Guna2Button1.Click

        Try
            ' Checked is passed where a string is expected, so the file stores True or False,
            ' which is what Load compares against.
            INIDatei.WritePrivateProfileString("Config", "Java", CB1.Checked, ".\app.cache\ConfigData.ini")
            INIDatei.WritePrivateProfileString("Config", "Html5", CB2.Checked, ".\app.cache\ConfigData.ini")
            INIDatei.WritePrivateProfileString("Config", "Web-opt", CB3.Checked, ".\app.cache\ConfigData.ini")
            INIDatei.WritePrivateProfileString("Config", "Web-agend", CB4.Text, ".\app.cache\ConfigData.ini")
            My.Settings.Save()
            ' The dialog closes only after all four writes. An exception keeps it open with the
            ' reason, and some keys may already be written.
            Me.Close()
        Catch ex As Exception
            MsgBox("Fehler beim Speichern der Einstellungen: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try

    End Sub

    ''' <summary>
    ''' Selection changes are not stored here. CB4.Text is written only when the save button is
    ''' clicked.
    ''' </summary>
    Private Sub CB4_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CB4.SelectedIndexChanged
        Try

        Catch ex As Exception

        End Try


    End Sub


End Class
