''' <summary>
''' Pairs a source URL with the file name it is saved under.
''' </summary>
Public Class DownloadInfo
    Public Property Url As String
    Public Property FileName As String
End Class
