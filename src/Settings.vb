''' <summary>
''' A dialog whose two checkboxes are enabled and checked on load, and snap back to checked whenever
''' they are cleared. OK saves My.Settings, closes the dialog, and shows a message if saving fails.
''' </summary>
Public Class Settings


    Private Sub G2CB1_CheckedChanged(sender As Object, e As EventArgs) Handles G2CB1.CheckedChanged
        Try
            ' Setting Checked back to True raises CheckedChanged once more, but the value is
            ' already True then, so the re-entry stops there.
            G2CB1.Checked = True
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Settings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.StartPosition = FormStartPosition.CenterScreen
            Me.DoubleBuffered = True
            G2CB1.Enabled = True
            G2CB1.Checked = True
            G2CB2.Enabled = True
            G2CB2.Checked = True
            Me.AllowResize = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' If Save throws, Close is skipped and the dialog stays open with the reason.
    ''' </summary>
    Private Sub Button_OK_Click(sender As Object, e As EventArgs) Handles Button_OK.Click
        Try
            My.Settings.Save()
            Me.Close()
        Catch ex As Exception
            MsgBox("Fehler beim Speichern der Einstellungen: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub G2CB2_CheckedChanged(sender As Object, e As EventArgs) Handles G2CB2.CheckedChanged
        Try
            ' This works the same way as the G2CB1 handler.
            G2CB2.Checked = True
        Catch ex As Exception
        End Try
    End Sub
End Class
