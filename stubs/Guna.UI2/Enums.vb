' Stand-in for the enumerations and animation settings of the Guna.UI2.WinForms library (not served by NuGet here).
Namespace Guna.UI2.WinForms.Enums
    Public Enum ButtonMode
        DefaultButton
        RadioButton
        ToogleButton
        ToggleButton = ToogleButton
    End Enum

    Public Enum FlipOrientation
        Normal
        Horizontal
        Vertical
    End Enum

    Public Enum ShadowMode
        Dropped
        Circle
    End Enum

    Public Enum ThumbStyle
        Inset
        Light
        Dark
        Line
        Slider
    End Enum

    Public Enum CustomContentAlignment
        TopLeft
        TopCenter
        TopRight
        MiddleLeft
        MiddleCenter
        MiddleRight
        BottomLeft
        BottomCenter
        BottomRight
    End Enum
End Namespace

Namespace Guna.UI2.AnimatorNS
    Public Enum DecorationType
        None
        BottomMirror
        Custom
    End Enum

    Public Enum AnimationType
        Transparent
        Scale
    End Enum

    ''' <summary>Settings of a show/hide animation; the stand-in shows and hides without animating.</summary>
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
End Namespace
