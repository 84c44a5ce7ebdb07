Imports System.IO

''' <summary>
''' Reads and writes INI files ([Section] lines, key=value lines) in managed code, with the calls of
''' the kernel32 functions of the same names, so that it works off Windows as on it.
''' </summary>
Public Module INIDatei

    ''' <summary>
    ''' Puts the key's value, or the default when the file, section or key is missing, into the
    ''' caller's buffer, cut to nSize - 1 characters, and returns how many characters it put there.
    ''' </summary>
    Public Function GetPrivateProfileString(lpAppName As String, lpKeyName As String, lpDefault As String, ByRef lpReturnedString As String, nSize As Integer, lpFileName As String) As Integer
        Dim lines As List(Of String) = ReadLines(lpFileName)
        Dim index As Integer = FindKey(lines, lpAppName, lpKeyName)
        Dim value As String = If(index >= 0, lines(index).Substring(lines(index).IndexOf("="c) + 1).Trim(), If(lpDefault, ""))
        lpReturnedString = Left(value, Math.Max(nSize - 1, 0))
        Return lpReturnedString.Length
    End Function

    ''' <summary>
    ''' Replaces the key's line, or adds it at the end of its section, making the file or the section
    ''' when missing. Returns nonzero on success.
    ''' </summary>
    Public Function WritePrivateProfileString(lpAppName As String, lpKeyName As String, lpString As String, lpFileName As String) As Integer
        Try
            Dim lines As List(Of String) = ReadLines(lpFileName)
            Dim index As Integer = FindKey(lines, lpAppName, lpKeyName)
            If index >= 0 Then
                lines(index) = lpKeyName & "=" & lpString
            Else
                index = lines.FindIndex(Function(line) IsSection(line, lpAppName))
                If index < 0 Then
                    lines.Add("[" & lpAppName & "]")
                    index = lines.Count - 1
                End If
                index += 1
                While index < lines.Count AndAlso Not lines(index).TrimStart().StartsWith("[")
                    index += 1
                End While
                lines.Insert(index, lpKeyName & "=" & lpString)
            End If
            File.WriteAllLines(lpFileName, lines)
            Return 1
        Catch ex As Exception
            Return 0
        End Try
    End Function

    Private Function ReadLines(fileName As String) As List(Of String)
        Return If(File.Exists(fileName), New List(Of String)(File.ReadAllLines(fileName)), New List(Of String))
    End Function

    Private Function IsSection(line As String, section As String) As Boolean
        Return String.Equals(line.Trim(), "[" & section & "]", StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>The index of the key's line within its section, or -1.</summary>
    Private Function FindKey(lines As List(Of String), section As String, key As String) As Integer
        Dim inSection As Boolean = False
        For i As Integer = 0 To lines.Count - 1
            Dim line As String = lines(i).Trim()
            If line.StartsWith("[") Then
                inSection = IsSection(line, section)
            ElseIf inSection AndAlso line.Contains("=") AndAlso String.Equals(line.Substring(0, line.IndexOf("="c)).Trim(), key, StringComparison.OrdinalIgnoreCase) Then
                Return i
            End If
        Next
        Return -1
    End Function
End Module
