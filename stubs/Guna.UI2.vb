' Stand-in for the Guna.UI2.WinForms control library, which no registry here serves: each control
' derives from the Windows Forms control it stands for and has the members that XBrowser sets.
' Fill, state and image settings are painted; animation and shadow settings are only kept.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Namespace Guna.UI2.WinForms

    ''' <summary>The colours, font and shape of one state of a control (idle, hover, disabled ...).</summary>
    Public Class ControlState
        Public Property Parent As Control
        Public Property BorderColor As Color
        Public Property CustomBorderColor As Color
        Public Property FillColor As Color
        Public Property ForeColor As Color
        Public Property InnerColor As Color
        Public Property PlaceholderForeColor As Color
        Public Property Font As Font
        Public Property BorderRadius As Integer
        Public Property BorderThickness As Integer
        Public Property Depth As Integer
        Public Property Enabled As Boolean
    End Class

    Public Class Guna2Button
        Inherits Button

        Public Property Animated As Boolean
        Public Property AnimatedGIF As Boolean
        Public Property AutoRoundedCorners As Boolean
        Public Property BorderRadius As Integer
        Public Property PressedDepth As Integer
        Public Property UseTransparentBackground As Boolean
        Public Property ImageSize As New Size(20, 20)
        Public ReadOnly Property DisabledState As New ControlState
        Public ReadOnly Property CheckedState As New ControlState
        Public ReadOnly Property HoverState As New ControlState
        Public ReadOnly Property CustomImages As New ControlState
        Public ReadOnly Property ShadowDecoration As New ControlState

        Private fill As Color = Color.FromArgb(94, 148, 255)
        Public Property FillColor As Color
            Get
                Return fill
            End Get
            Set(value As Color)
                fill = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            OnPaintBackground(e)
            Dim radius As Integer = If(AutoRoundedCorners, Height \ 2, BorderRadius)
            ' Paints only the idle and disabled fills; HoverState, CheckedState, PressedDepth and
            ' ShadowDecoration are stored but never drawn, whereas Guna's button paints them.
            Painting.Button(e.Graphics, ClientRectangle, If(Enabled, FillColor, DisabledState.FillColor), radius, Image, ImageSize,
                            Text, Font, If(Enabled, ForeColor, DisabledState.ForeColor))
        End Sub
    End Class

    Public Class Guna2HtmlLabel
        Inherits Label

        Public Property IsContextMenuEnabled As Boolean = True
        Public Property TextAlignment As ContentAlignment
            Get
                Return TextAlign
            End Get
            Set(value As ContentAlignment)
                TextAlign = value
            End Set
        End Property

        ' Mono's Label leaves out a line that is a pixel taller than the label; this one shows it.
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim flags As TextFormatFlags = TextFormatFlags.WordBreak
            If (TextAlign And (ContentAlignment.TopCenter Or ContentAlignment.MiddleCenter Or ContentAlignment.BottomCenter)) <> 0 Then flags = flags Or TextFormatFlags.HorizontalCenter
            If (TextAlign And (ContentAlignment.TopRight Or ContentAlignment.MiddleRight Or ContentAlignment.BottomRight)) <> 0 Then flags = flags Or TextFormatFlags.Right
            If (TextAlign And (ContentAlignment.MiddleLeft Or ContentAlignment.MiddleCenter Or ContentAlignment.MiddleRight)) <> 0 Then flags = flags Or TextFormatFlags.VerticalCenter
            If (TextAlign And (ContentAlignment.BottomLeft Or ContentAlignment.BottomCenter Or ContentAlignment.BottomRight)) <> 0 Then flags = flags Or TextFormatFlags.Bottom
            ' Draws Text as plain text, so any markup in it shows as written, whereas Guna's HTML
            ' label renders it.
            TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor, flags)
        End Sub
    End Class

    Public Class Guna2TextBox
        Inherits TextBox

        Public Property Animated As Boolean
        Public Property AutoRoundedCorners As Boolean
        ''' <summary>
        ''' Border and style settings are only stored; the box keeps the plain TextBox border, while
        ''' Guna's text box draws its own.
        ''' </summary>
        Public Property BorderColor As Color
        Public Property BorderRadius As Integer
        Public Property BorderThickness As Integer
        Public Property Style As Enums.TextBoxStyle
        Public ReadOnly Property DisabledState As New ControlState
        Public ReadOnly Property FocusedState As New ControlState
        Public ReadOnly Property HoverState As New ControlState

        Private ReadOnly icon As New PictureBox With {.Dock = DockStyle.Left, .Width = 20, .SizeMode = PictureBoxSizeMode.Zoom, .Visible = False}
        Private ReadOnly placeholder As Label

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            Controls.Add(icon)
            placeholder = Painting.Hint(Me)
        End Sub

        Public Property DefaultText As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property

        Public Property FillColor As Color
            Get
                Return BackColor
            End Get
            Set(value As Color)
                BackColor = value
            End Set
        End Property

        Public Property IconLeft As Image
            Get
                Return icon.Image
            End Get
            Set(value As Image)
                icon.Image = value
                icon.Visible = value IsNot Nothing
            End Set
        End Property

        Public Property PlaceholderText As String
            Get
                Return placeholder.Text
            End Get
            Set(value As String)
                placeholder.Text = value
            End Set
        End Property

        Public Property PlaceholderForeColor As Color
            Get
                Return placeholder.ForeColor
            End Get
            Set(value As Color)
                placeholder.ForeColor = value
            End Set
        End Property
    End Class

    Public Class Guna2TabControl
        Inherits TabControl

        Public Property TabMenuBackColor As Color
        Public ReadOnly Property TabButtonHoverState As New ControlState
        Public ReadOnly Property TabButtonIdleState As New ControlState
        Public ReadOnly Property TabButtonSelectedState As New ControlState

        ''' <summary>Width and height of a tab button as it stands; on a Left or Right strip, Windows Forms takes the
        ''' item size along the strip, so it is given turned round there, and the names are drawn across.</summary>
        Public Property TabButtonSize As Size
            Get
                Return If(Alignment >= TabAlignment.Left, New Size(ItemSize.Height, ItemSize.Width), ItemSize)
            End Get
            Set(value As Size)
                SizeMode = TabSizeMode.Fixed
                ItemSize = If(Alignment >= TabAlignment.Left, New Size(value.Height, value.Width), value)
                DrawMode = TabDrawMode.OwnerDrawFixed
            End Set
        End Property

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            ' Picks only the selected or idle state; TabButtonHoverState and TabMenuBackColor are
            ' stored but never painted, whereas Guna's tab control uses them.
            Dim state As ControlState = If(e.Index = SelectedIndex, TabButtonSelectedState, TabButtonIdleState)
            Painting.Button(e.Graphics, e.Bounds, state.FillColor, 0, Nothing, Size.Empty, TabPages(e.Index).Text,
                            If(state.Font, Font), state.ForeColor)
        End Sub
    End Class

    Public Class Guna2CheckBox
        Inherits CheckBox

        Public Property Animated As Boolean
        ''' <summary>
        ''' Only stored: the check mark is drawn by the plain Windows Forms CheckBox, not in these
        ''' states' colours as Guna's check box does.
        ''' </summary>
        Public ReadOnly Property CheckedState As New ControlState
        Public ReadOnly Property UncheckedState As New ControlState
    End Class

    Public Class Guna2MouseStateHandler
        Inherits Component

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
    End Class

    Public Class Guna2AnimateWindow
        Inherits Component

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
    End Class
End Namespace

Namespace Guna.UI2.WinForms.Enums
    Public Enum TextBoxStyle
        [Default]
        Material
    End Enum
End Namespace

Namespace Guna.UI2.Licensing
    ''' <summary>Guna's licence panel. It is a plain panel here; it checks and grants nothing.</summary>
    Public Class Licensing
        Inherits UserControl
    End Class
End Namespace
