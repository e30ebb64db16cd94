' Stand-in for the MaterialSkin library (not served by NuGet here): the skin manager holds the
' theme and colour scheme the program chooses; MaterialSwitch is a check box.
Namespace MaterialSkin
    Public Enum MouseState
        HOVER
        DOWN
        OUT
    End Enum

    Public Enum Primary
        BlueGrey500 = &H607D8B
        BlueGrey800 = &H37474F
        BlueGrey900 = &H263238
    End Enum

    Public Enum Accent
        Blue200 = &H448AFF
    End Enum

    Public Enum TextShade
        WHITE = &HFFFFFF
        BLACK = &H212121
    End Enum

    Public Class ColorScheme
        Public ReadOnly PrimaryColor, DarkPrimaryColor, LightPrimaryColor, AccentColor, TextColor As Color

        Public Sub New(primary As Primary, darkPrimary As Primary, lightPrimary As Primary, accent As Accent, textShade As TextShade)
            PrimaryColor = Color.FromArgb(255, Color.FromArgb(primary))
            DarkPrimaryColor = Color.FromArgb(255, Color.FromArgb(darkPrimary))
            LightPrimaryColor = Color.FromArgb(255, Color.FromArgb(lightPrimary))
            AccentColor = Color.FromArgb(255, Color.FromArgb(accent))
            TextColor = Color.FromArgb(255, Color.FromArgb(textShade))
        End Sub
    End Class

    Public Class MaterialSkinManager
        Public Enum Themes
            LIGHT
            DARK
        End Enum

        Public Shared ReadOnly Property Instance As New MaterialSkinManager

        Private Sub New()
        End Sub

        ''' <summary>
        ''' Setting Theme or ColorScheme here only stores the value; in MaterialSkin, either setter
        ''' also repaints the forms the manager handles.
        ''' </summary>
        Public Property Theme As Themes
        Public Property ColorScheme As ColorScheme
    End Class
End Namespace

Namespace MaterialSkin.Controls
    Public Class MaterialSwitch
        Inherits CheckBox

        Public Property Depth As Integer
        Public Property MouseLocation As Point
        Public Property MouseState As MouseState
        Public Property Ripple As Boolean
    End Class
End Namespace
