' Stand-in for the Guna.UI library (GunaDragControl, GunaTransition and its Animation settings),
' which no registry here serves, with the members that XBrowser sets. Its settings are only kept:
' nothing here animates or drags.
Imports System.ComponentModel

Namespace Guna.UI.WinForms
    Public Class GunaDragControl
        Inherits Component

        ''' <summary>
        ''' Only stored here: Guna's drag control moves the form when this control is dragged, but
        ''' nothing here reacts to the mouse.
        ''' </summary>
        Public Property TargetControl As Control

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
    End Class

    Public Class GunaTransition
        Inherits Component

        Public Property AnimationType As Animation.AnimationType
        Public Property Cursor As Cursor
        Public Property DefaultAnimation As Animation.Animation

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub SetDecoration(control As Control, decoration As Animation.DecorationType)
        End Sub
    End Class
End Namespace

Namespace Guna.UI.Animation
    Public Class Animation
        Public Property AnimateOnlyDifferences As Boolean
        Public Property BlindCoeff As PointF
        Public Property LeafCoeff As Single
        Public Property MaxTime As Single
        Public Property MinTime As Single
        Public Property MosaicCoeff As PointF
        Public Property MosaicShift As PointF
        Public Property MosaicSize As Integer
        Public Property Padding As Padding
        Public Property RotateCoeff As Single
        Public Property RotateLimit As Single
        Public Property ScaleCoeff As PointF
        Public Property SlideCoeff As PointF
        Public Property TimeCoeff As Single
        Public Property TransparencyCoeff As Single
    End Class

    Public Enum AnimationType
        Custom
        Scale
    End Enum

    Public Enum DecorationType
        None
    End Enum
End Namespace
