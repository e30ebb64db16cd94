' Stand-in for the container, label, input and display controls of the Guna.UI2.WinForms library
' (not served by NuGet here). Each derives from the WinForms control it stands for, holds the
' designer's look settings and shows the values the program sets.
Imports Guna.UI2.WinForms.Suite

Namespace Guna.UI2.WinForms
    Public Class Guna2Panel
        Inherits Panel

        Private _fillColor As Color = Color.Transparent

        Public Property AutoRoundedCorners As Boolean
        Public Property BorderColor As Color
        ''' <summary>
        ''' BorderRadius is only held, so the panel paints with square corners. The library's
        ''' Guna2Panel rounds them.
        ''' </summary>
        Public Property BorderRadius As Integer
        Public Shadows Property BorderStyle As Drawing2D.DashStyle
        Public Property BorderThickness As Integer
        Public Property CustomBorderColor As Color
        Public Property CustomBorderThickness As Padding
        Public Property UseTransparentBackground As Boolean
        Public ReadOnly Property CustomizableEdges As New CustomizableEdges
        Public ReadOnly Property ShadowDecoration As New ShadowDecoration

        Public Property FillColor As Color
            Get
                Return _fillColor
            End Get
            Set(value As Color)
                _fillColor = value
                BackColor = value
            End Set
        End Property
    End Class

    Public Class Guna2GroupBox
        Inherits GroupBox

        Private _fillColor As Color

        Public Property BorderColor As Color
        Public Property BorderRadius As Integer
        Public Property CustomBorderColor As Color
        Public Property CustomBorderThickness As Padding
        Public ReadOnly Property ShadowDecoration As New ShadowDecoration

        Public Property FillColor As Color
            Get
                Return _fillColor
            End Get
            Set(value As Color)
                _fillColor = value
                BackColor = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A plain Label here, so HTML tags in Text are shown as written. The library's Guna2HtmlLabel
    ''' renders them.
    ''' </summary>
    Public Class Guna2HtmlLabel
        Inherits Label

        Public Property IsSelectionEnabled As Boolean

        Public Property TextAlignment As ContentAlignment
            Get
                Return TextAlign
            End Get
            Set(value As ContentAlignment)
                TextAlign = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Shows its image in the plain rectangle of a PictureBox. The library's control clips the
    ''' image to a circle.
    ''' </summary>
    Public Class Guna2CirclePictureBox
        Inherits PictureBox

        Public Property FillColor As Color
        Public Property ImageRotate As Single
        Public Property UseTransparentBackground As Boolean
        Public ReadOnly Property ShadowDecoration As New ShadowDecoration
    End Class

    ''' <summary>A text box that shows its placeholder text while it is empty.</summary>
    Public Class Guna2TextBox
        Inherits TextBox

        Private ReadOnly _placeholder As New Label With {.AutoSize = False, .Dock = DockStyle.Fill, .BackColor = Color.Transparent, .ForeColor = Color.Gray}
        Private _fillColor As Color

        Public Sub New()
            BorderStyle = Drawing2D.DashStyle.Solid
            MyBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Controls.Add(_placeholder)
            AddHandler _placeholder.Click, Sub() Focus()
        End Sub

        Public Property BorderColor As Color
        Public Property BorderRadius As Integer
        Public Shadows Property BorderStyle As Drawing2D.DashStyle
        Public Property BorderThickness As Integer
        Public Property FocusedColor As Color
        Public Property IconLeft As Image
        Public Property IconLeftCursor As Cursor
        Public Property IconLeftOffset As Point
        Public Property IconLeftSize As Size
        Public Property IconRightCursor As Cursor
        Public Property TextOffset As Point
        Public ReadOnly Property DisabledState As New StateProperties
        Public ReadOnly Property FocusedState As New StateProperties
        Public ReadOnly Property HoverState As New StateProperties
        Public ReadOnly Property ShadowDecoration As New ShadowDecoration

        Public Property DefaultText As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property

        Public Property PlaceholderText As String
            Get
                Return _placeholder.Text
            End Get
            Set(value As String)
                _placeholder.Text = value
            End Set
        End Property

        Public Property PlaceholderForeColor As Color
            Get
                Return _placeholder.ForeColor
            End Get
            Set(value As Color)
                _placeholder.ForeColor = value
            End Set
        End Property

        Public Property FillColor As Color
            Get
                Return _fillColor
            End Get
            Set(value As Color)
                _fillColor = value
                BackColor = value
            End Set
        End Property

        ''' <summary>A text box can't be transparent: a transparent colour is held, not applied.</summary>
        Public Overrides Property BackColor As Color
            Get
                Return MyBase.BackColor
            End Get
            Set(value As Color)
                If value.A = 255 Then MyBase.BackColor = value
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            _placeholder.Visible = Text = ""
            MyBase.OnTextChanged(e)
        End Sub
    End Class

    Public Class Guna2ComboBox
        Inherits ComboBox

        Private _fillColor As Color

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
        End Sub

        Public Property BorderColor As Color
        Public Property BorderRadius As Integer
        Public Property BorderThickness As Integer
        Public Property FocusedColor As Color
        Public Property TextAlign As HorizontalAlignment
        ''' <summary>Held only: items are drawn by the combo box itself.</summary>
        Public Shadows Property DrawMode As DrawMode
        Public ReadOnly Property FocusedState As New StateProperties
        Public ReadOnly Property HoverState As New StateProperties
        Public ReadOnly Property ItemsAppearance As New ItemsAppearance

        Public Property FillColor As Color
            Get
                Return _fillColor
            End Get
            Set(value As Color)
                _fillColor = value
                BackColor = value
            End Set
        End Property

        Public Overrides Property BackColor As Color
            Get
                Return MyBase.BackColor
            End Get
            Set(value As Color)
                If value.A = 255 Then MyBase.BackColor = value
            End Set
        End Property

        ''' <summary>The item selected once the items are in place.</summary>
        Public Property StartIndex As Integer
            Get
                Return SelectedIndex
            End Get
            Set(value As Integer)
                If value < Items.Count Then SelectedIndex = value
            End Set
        End Property
    End Class

    Public Class Guna2CheckBox
        Inherits CheckBox

        Public ReadOnly Property CheckedState As New StateProperties
        Public ReadOnly Property UncheckedState As New StateProperties
    End Class

    Public Class Guna2DateTimePicker
        Inherits DateTimePicker

        Public Property BorderColor As Color
        Public Property BorderRadius As Integer
        Public Property BorderThickness As Integer
        Public Property FillColor As Color
        Public Property TextAlign As HorizontalAlignment
        Public ReadOnly Property HoverState As New StateProperties
    End Class

    ''' <summary>Paints its value as a bar in its progress colour, with the percentage when asked.</summary>
    Public Class Guna2ProgressBar
        Inherits ProgressBar

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Public Property BorderRadius As Integer
        Public Property BorderThickness As Integer
        Public Property FillColor As Color = Color.Gainsboro
        Public Property ProgressColor As Color = Color.RoyalBlue
        ''' <summary>
        ''' ProgressColor2 is held but never used: the bar is filled with ProgressColor alone. The
        ''' library blends from ProgressColor to ProgressColor2.
        ''' </summary>
        Public Property ProgressColor2 As Color = Color.RoyalBlue
        Public Property ShowPercentage As Boolean
        Public Property TextAlign As HorizontalAlignment = HorizontalAlignment.Center
        Public Property UseTransparentBackground As Boolean
        Public ReadOnly Property ShadowDecoration As New ShadowDecoration

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim share = If(Maximum > Minimum, (Value - Minimum) / (Maximum - Minimum), 0)
            Using fill As New SolidBrush(FillColor), progress As New SolidBrush(ProgressColor), fore As New SolidBrush(ForeColor)
                e.Graphics.FillRectangle(fill, ClientRectangle)
                e.Graphics.FillRectangle(progress, 0, 0, CInt(Width * share), Height)
                If ShowPercentage Then
                    Dim align = {StringAlignment.Near, StringAlignment.Far, StringAlignment.Center}(TextAlign)
                    e.Graphics.DrawString(CInt(share * 100) & "%", Font, fore, ClientRectangle, New StringFormat With {.Alignment = align, .LineAlignment = StringAlignment.Center})
                End If
            End Using
        End Sub
    End Class

    ''' <summary>
    ''' Inherits the flat bar painting above, so it shows as a horizontal bar rather than the
    ''' library's ring. Its thickness and cap settings are only held.
    ''' </summary>
    Public Class Guna2CircleProgressBar
        Inherits Guna2ProgressBar

        Public Property FillThickness As Integer
        Public Property ProgressThickness As Integer
        Public Property ProgressStartCap As Drawing2D.LineCap
        Public Property ProgressEndCap As Drawing2D.LineCap
    End Class

    ''' <summary>Shows its rating (out of five) as stars.</summary>
    Public Class Guna2RatingStar
        Inherits Control

        Private _value As Single

        Public Property RatingColor As Color = Color.Gold
        Public Property BorderColor As Color

        Public Property Value As Single
            Get
                Return _value
            End Get
            Set(value As Single)
                _value = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using b As New SolidBrush(RatingColor)
                e.Graphics.DrawString(New String("★"c, CInt(Math.Round(_value))).PadRight(5, "☆"c), Font, b, 0, 0)
            End Using
        End Sub
    End Class

    ''' <summary>A line across the control in its fill colour.</summary>
    Public Class Guna2Separator
        Inherits Control

        Public Property FillColor As Color = Color.Silver
        Public Property FillThickness As Integer = 1

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using p As New Pen(FillColor, FillThickness)
                If Width >= Height Then
                    e.Graphics.DrawLine(p, 0, Height \ 2, Width, Height \ 2)
                Else
                    e.Graphics.DrawLine(p, Width \ 2, 0, Width \ 2, Height)
                End If
            End Using
        End Sub
    End Class

    Public Class Guna2VSeparator
        Inherits Guna2Separator
    End Class

    Public Class Guna2ResizeBox
        Inherits Control
    End Class
End Namespace
