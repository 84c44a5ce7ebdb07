' Declares a form whose Load handler runs an empty Try block and ignores any exception.
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class JSON

    Private Sub JSON_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

        Catch ex As Exception

        End Try
    End Sub
End Class
