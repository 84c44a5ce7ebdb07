''' <summary>
''' Serves as a developer dialog: loading sets scrolling and drawing options, OK saves application
''' settings and closes, and each lab button writes one property of Browser.WebView2 or its Source
''' URI into Output_TXT. Every handler except OK discards its exceptions, so a failure there leaves
''' the form or the output unchanged without notice.
''' </summary>
Public Class Developer

#Region "Developer Form Load."
    ''' <summary>
    ''' A failure here skips the remaining assignments, since the catch discards it.
    ''' </summary>
    Private Sub Developer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            TabPage4.AutoScroll = True
            Me.DoubleBuffered = True
            Me.AllowResize = False
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "Button OK."
    Private Sub Button_OK_Click(sender As Object, e As EventArgs) Handles Button_OK.Click
        Try
            ' Save comes before Close; if it throws, Close is skipped and the dialog stays open
            ' with the reason.
            My.Settings.Save()
            Me.Close()
        Catch ex As Exception
            MsgBox("Fehler beim Speichern der Einstellungen: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub
#End Region

#Region "Experimental Labor"
    Private Sub EXP_Lab_OPT_01_Click(sender As Object, e As EventArgs) Handles EXP_Lab_OPT_01.Click
        Try
            Output_TXT.Text = Browser.WebView2.TopLevelControl.ToString
        Catch ex As Exception
        End Try
    End Sub
    Private Sub EXP_Lab_OPT_02_Click(sender As Object, e As EventArgs) Handles EXP_Lab_OPT_02.Click
        Try
            ' Fragment includes the leading "#", or is empty when the URI has none.
            Output_TXT.Text = Browser.WebView2.Source.Fragment
        Catch ex As Exception
        End Try
    End Sub
    Private Sub EXP_Lab_OPT_03_Click(sender As Object, e As EventArgs) Handles EXP_Lab_OPT_03.Click
        Try
            ' Segments keep their trailing slashes, so joining them with no separator rebuilds the
            ' path, e.g. "/a/b" gives "/", "a/", "b" and back "/a/b".
            Output_TXT.Text = String.Join("", Browser.WebView2.Source.Segments)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub EXP_Lab_OPT_04_Click(sender As Object, e As EventArgs) Handles EXP_Lab_OPT_04.Click
        Try
            ' UserInfo is empty when the URI carries no user part.
            Output_TXT.Text = Browser.WebView2.Source.UserInfo
        Catch ex As Exception
        End Try
    End Sub
    Private Sub EXP_Lab_OPT_05_Click(sender As Object, e As EventArgs) Handles EXP_Lab_OPT_05.Click
        Try
            Output_TXT.Text = Browser.WebView2.Location.ToString
        Catch
        End Try
    End Sub
    Private Sub EXP_Lab_OPT_06_Click(sender As Object, e As EventArgs) Handles EXP_Lab_OPT_06.Click
        Try
            Output_TXT.Text = Browser.WebView2.BackColor.ToString
        Catch
        End Try
    End Sub
#End Region

End Class
