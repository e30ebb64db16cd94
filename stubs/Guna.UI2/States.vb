' Stand-in for the state and decoration objects of the Guna.UI2.WinForms library (not served by NuGet here):
' the values the designer code sets are held; the controls read the ones they show.
Namespace Guna.UI2.WinForms.Suite
    ''' <summary>Look of a control in one state (checked, hover, pressed, focused, disabled).</summary>
    Public Class StateProperties
        Public Property Parent As Control
        Public Property BorderColor As Color
        Public Property BorderRadius As Integer
        Public Property BorderThickness As Integer
        Public Property CustomBorderColor As Color
        Public Property FillColor As Color
        Public Property FillColor2 As Color
        Public Property ForeColor As Color
        Public Property Font As Font
        Public Property Image As Image
        Public Property ImageSize As Size
        Public Property ImageOffset As Point
        Public Property ImageRotate As Single
        Public Property PlaceholderForeColor As Color
        Public Property ThumbColor As Color
    End Class

    Public Class ShadowDecoration
        Public Property Parent As Control
        Public Property BorderRadius As Integer
        Public Property Color As Color = Color.Black
        Public Property Depth As Integer
        Public Property Enabled As Boolean
        Public Property Mode As Enums.ShadowMode
        Public Property Shadow As Padding
    End Class

    Public Class CustomImages
        Public Property Parent As Control
        Public Property Image As Image
    End Class

    Public Class CustomizableEdges
        Public Property TopLeft As Boolean = True
        Public Property TopRight As Boolean = True
        Public Property BottomLeft As Boolean = True
        Public Property BottomRight As Boolean = True
    End Class

    Public Class ItemsAppearance
        Public Property BackColor As Color
        Public Property Font As Font
        Public Property ForeColor As Color
        Public Property SelectedBackColor As Color
        Public Property SelectedFont As Font
        Public Property SelectedForeColor As Color
    End Class
End Namespace
