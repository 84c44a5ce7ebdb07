Imports System.Runtime.InteropServices

Module UserAgentChanger

    ''' <summary>
    ''' Option identifiers passed to UrlMkSetSessionOption.
    ''' </summary>
    Private Const URLMON_OPTION_USERAGENT As Integer = &H10000001
    Private Const URLMON_OPTION_USERAGENT_REFRESH As Integer = &H10000002

    <DllImport("urlmon.dll", EntryPoint:="UrlMkSetSessionOption", CharSet:=CharSet.Ansi)>
    Private Function UrlMkSetSessionOption(ByVal dwOption As Integer, ByVal pBuffer As String, ByVal dwBufferLength As Integer, ByVal dwReserved As Integer) As Integer
    End Function

    ''' <summary>
    ''' Clears the urlmon session user agent first, then sets the new string for this process's
    ''' session. The length passed is the string's character count.
    ''' </summary>
    Public Sub SetUserAgent(ByVal UserAgent As String)
        UrlMkSetSessionOption(URLMON_OPTION_USERAGENT_REFRESH, Nothing, 0, 0)
        UrlMkSetSessionOption(URLMON_OPTION_USERAGENT, UserAgent, UserAgent.Length, 0)
    End Sub


End Module
