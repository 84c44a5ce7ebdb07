' A form whose load handler does nothing and whose Guna2Button1 click closes it; any exception
' from either handler is discarded.
Imports System.Security.Cryptography
Imports Guna.UI.WinForms

Public Class GUNA_KMS

    Private Sub GUNA_KMS_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Guna2Button1_Click(sender As Object, e As EventArgs) Handles Guna2Button1.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
