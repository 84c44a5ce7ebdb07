' Stand-in for the MetroSuite control library, which no registry here serves: each control
' derives from the Windows Forms control it stands for and has the members that XBrowser sets.
' Colours and the watermark are shown; the styles are only kept.
Namespace MetroSuite

    Public Class MetroForm
        Inherits Form

        Public Enum FormState
            Normal
            [Default]
        End Enum

        Public Property State As FormState
        Public Property Style As Design.Style

        ''' <summary>False keeps a sizable border from being dragged.</summary>
        Public Property AllowResize As Boolean
            Get
                Return FormBorderStyle = FormBorderStyle.Sizable
            End Get
            Set(value As Boolean)
                If Not value AndAlso FormBorderStyle = FormBorderStyle.Sizable Then FormBorderStyle = FormBorderStyle.FixedSingle
            End Set
        End Property
    End Class

    Public Class MetroButton
        Inherits Button

        Public Property AutoStyle As Boolean
        Public Property BorderColor As Color
        Public Property DisabledColor As Color
        Public Property HoverColor As Color
        Public Property PressedColor As Color
        Public Property DefaultColor As Color
        Public Property IsRound As Boolean
        Public Property RoundingArc As Integer
        Public Property Style As Design.Style

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            OnPaintBackground(e)
            ' The button repaints when the mouse enters, leaves, presses or lets go.
            Dim hovered As Boolean = ClientRectangle.Contains(PointToClient(MousePosition))
            Dim pressed As Boolean = hovered AndAlso MouseButtons = Windows.Forms.MouseButtons.Left
            Dim fill As Color = If(Not Enabled, DisabledColor, If(pressed, PressedColor, If(hovered, HoverColor, DefaultColor)))
            Painting.Button(e.Graphics, ClientRectangle, fill, If(IsRound, RoundingArc \ 2, 0), Image, Size.Empty, Text, Font, ForeColor)
        End Sub
    End Class

    Public Class MetroTextbox
        Inherits TextBox

        Public Property BanIllegalChars As Boolean
        Public Property BorderColor As Color
        Public Property DisabledColor As Color
        Public Property HoverColor As Color
        Public Property Style As Design.Style

        Private ReadOnly hint As Label = Painting.Hint(Me)

        Public Property DefaultColor As Color
            Get
                Return BackColor
            End Get
            Set(value As Color)
                BackColor = value
            End Set
        End Property

        Public Property Watermark As String
            Get
                Return hint.Text
            End Get
            Set(value As String)
                hint.Text = value
            End Set
        End Property
    End Class
End Namespace

Namespace MetroSuite.Design
    Public Enum Style
        Light
        Dark
        Custom
    End Enum
End Namespace
