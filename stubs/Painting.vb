' Drawing shared by the control stand-ins of stubs/ (Guna.UI2, MetroSuite).
Imports System.Drawing.Drawing2D

Friend Module Painting

    ''' <summary>A filled, optionally rounded button face with its image and centred text.</summary>
    Public Sub Button(g As Graphics, bounds As Rectangle, fill As Color, radius As Integer, image As Image, imageSize As Size,
                      text As String, font As Font, fore As Color)
        g.SmoothingMode = SmoothingMode.AntiAlias
        Using path As New GraphicsPath, brush As New SolidBrush(fill)
            Dim r As Integer = Math.Min(radius, Math.Min(bounds.Width, bounds.Height) \ 2)
            If r > 0 Then
                Dim w As Integer = bounds.Width - 1, h As Integer = bounds.Height - 1
                path.AddArc(0, 0, 2 * r, 2 * r, 180, 90)
                path.AddArc(w - 2 * r, 0, 2 * r, 2 * r, 270, 90)
                path.AddArc(w - 2 * r, h - 2 * r, 2 * r, 2 * r, 0, 90)
                path.AddArc(0, h - 2 * r, 2 * r, 2 * r, 90, 90)
                path.CloseFigure()
            Else
                path.AddRectangle(bounds)
            End If
            g.FillPath(brush, path)
        End Using
        If image IsNot Nothing Then
            Dim size As Size = If(imageSize.IsEmpty, image.Size, imageSize)
            g.DrawImage(image, (bounds.Width - size.Width) \ 2, (bounds.Height - size.Height) \ 2, size.Width, size.Height)
        End If
        TextRenderer.DrawText(g, text, font, bounds, fore, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
    End Sub

    ''' <summary>A grey hint inside a text box, shown while the box is empty; a click on it focuses the box.</summary>
    Public Function Hint(box As TextBox) As Label
        Dim label As New Label With {.Dock = DockStyle.Fill, .ForeColor = Color.Gray, .BackColor = Color.Transparent}
        AddHandler label.Click, Sub() box.Focus()
        AddHandler box.TextChanged, Sub() label.Visible = box.TextLength = 0
        box.Controls.Add(label)
        Return label
    End Function
End Module
