' Stand-in for the button controls of the Guna.UI2.WinForms library (not served by NuGet here).
' Each is a WinForms Button that holds the designer's look settings and keeps the library's
' check behaviour: ToggleButton mode flips Checked on click, RadioButton mode checks the button
' and unchecks the radio-mode buttons beside it in the same parent; CheckedChanged follows.
Imports Guna.UI2.WinForms.Enums
Imports Guna.UI2.WinForms.Suite

Namespace Guna.UI2.WinForms.Suite
    Public MustInherit Class GunaButtonBase
        Inherits Button

        Private _checked As Boolean
        Private _fillColor As Color = Color.FromArgb(94, 148, 255)
        Private _image As Image

        Public Event CheckedChanged As EventHandler

        Public Sub New()
            FlatStyle = FlatStyle.Flat
            FlatAppearance.BorderSize = 0
            ForeColor = Color.White
            BackColor = _fillColor
        End Sub

        Public Property ButtonMode As ButtonMode
        Public Property Animated As Boolean
        Public Property AutoRoundedCorners As Boolean
        Public Property BorderColor As Color
        ''' <summary>
        ''' The stub keeps the radius, border, gradient, shadow, hover and pressed settings without
        ''' drawing them, so its buttons paint as flat rectangles. The library's buttons use these
        ''' settings to draw rounded, bordered, gradient and state-coloured buttons.
        ''' </summary>
        Public Property BorderRadius As Integer
        Public Property BorderThickness As Integer
        Public Property FillColor2 As Color
        Public Property GradientMode As Drawing2D.LinearGradientMode
        Public Property ImageOffset As Point
        Public Property ImageSize As Size
        Public Property PressedColor As Color
        Public Property PressedDepth As Integer
        Public Property TextFormatNoPrefix As Boolean
        Public Property TextOffset As Point
        Public Property UseTransparentBackground As Boolean
        Public Shadows Property ImageAlign As HorizontalAlignment
        Public Shadows Property TextAlign As HorizontalAlignment
        Public ReadOnly Property CheckedState As New StateProperties
        Public ReadOnly Property HoverState As New StateProperties
        Public ReadOnly Property DisabledState As New StateProperties
        Public ReadOnly Property PressedState As New StateProperties
        Public ReadOnly Property CustomImages As New CustomImages
        Public ReadOnly Property ShadowDecoration As New ShadowDecoration

        Public Property FillColor As Color
            Get
                Return _fillColor
            End Get
            Set(value As Color)
                _fillColor = value
                ApplyLook()
            End Set
        End Property

        Public Shadows Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                ApplyLook()
            End Set
        End Property

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                If _checked = value Then Return
                _checked = value
                ApplyLook()
                RaiseEvent CheckedChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            Select Case ButtonMode
                Case ButtonMode.ToogleButton
                    Checked = Not Checked
                Case ButtonMode.RadioButton
                    If Parent IsNot Nothing Then
                        For Each c As Control In Parent.Controls
                            Dim b = TryCast(c, GunaButtonBase)
                            If b IsNot Nothing AndAlso b IsNot Me AndAlso b.ButtonMode = ButtonMode.RadioButton Then b.Checked = False
                        Next
                    End If
                    Checked = True
            End Select
            MyBase.OnClick(e)
        End Sub

        ''' <summary>Shows the checked look while checked, the normal look otherwise.</summary>
        Private Sub ApplyLook()
            Dim fill = If(_checked AndAlso Not CheckedState.FillColor.IsEmpty, CheckedState.FillColor, _fillColor)
            BackColor = If(fill.A = 0 AndAlso Parent IsNot Nothing, Parent.BackColor, fill)
            MyBase.Image = If(_checked AndAlso CheckedState.Image IsNot Nothing, CheckedState.Image, _image)
        End Sub

        Protected Overrides Sub OnParentChanged(e As EventArgs)
            MyBase.OnParentChanged(e)
            ApplyLook()
        End Sub
    End Class
End Namespace

Namespace Guna.UI2.WinForms
    Public Class Guna2Button
        Inherits GunaButtonBase
    End Class

    Public Class Guna2GradientButton
        Inherits GunaButtonBase
    End Class

    ''' <summary>
    ''' Paints as a square flat button here, while the library's Guna2CircleButton draws a round
    ''' one.
    ''' </summary>
    Public Class Guna2CircleButton
        Inherits GunaButtonBase
    End Class

    Public Class Guna2GradientCircleButton
        Inherits GunaButtonBase
    End Class

    Public Class Guna2TileButton
        Inherits GunaButtonBase
    End Class

    Public Class Guna2ImageButton
        Inherits GunaButtonBase

        Public Sub New()
            FillColor = Color.Transparent
        End Sub

        Public Property ImageFlip As FlipOrientation
        Public Property ImageRotate As Single
    End Class
End Namespace
