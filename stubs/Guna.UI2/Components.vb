' Stand-in for the components of the Guna.UI2.WinForms library (not served by NuGet here):
' rounded-corner setting, window dragging, show/hide transitions, tool tips and notification badges.
Imports Guna.UI2.AnimatorNS

Namespace Guna.UI2.WinForms
    ''' <summary>
    ''' Does nothing with its settings here. The library's Guna2Elipse rounds the corners of
    ''' TargetControl by BorderRadius.
    ''' </summary>
    Public Class Guna2Elipse
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property BorderRadius As Integer
        Public Property TargetControl As Control
    End Class

    ''' <summary>Dragging the target control moves the window that holds it.</summary>
    Public Class Guna2DragControl
        Inherits Component

        Private _target As Control
        Private _grip As Point?

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property ContainerControl As ContainerControl
        Public Property DockIndicatorTransparencyValue As Double
        Public Property UseTransparentDrag As Boolean

        Public Property TargetControl As Control
            Get
                Return _target
            End Get
            Set(value As Control)
                _target = value
                AddHandler value.MouseDown, Sub(s, e) If e.Button = MouseButtons.Left Then _grip = e.Location
                AddHandler value.MouseUp, Sub() _grip = Nothing
                AddHandler value.MouseMove, AddressOf Drag
            End Set
        End Property

        Private Sub Drag(sender As Object, e As MouseEventArgs)
            Dim form = _target.FindForm()
            If _grip.HasValue AndAlso form IsNot Nothing Then form.Location += New Size(e.X - _grip.Value.X, e.Y - _grip.Value.Y)
        End Sub
    End Class

    ''' <summary>Shows and hides controls; the stand-in does it at once, without the animation.</summary>
    Public Class Guna2Transition
        Inherits Component

        Public Property AnimationType As AnimationType
        Public Property Cursor As Cursor
        Public Property DefaultAnimation As New Animation

        Public Sub SetDecoration(control As Control, decoration As DecorationType)
        End Sub

        Public Sub ShowSync(control As Control)
            control.Visible = True
        End Sub

        Public Sub HideSync(control As Control)
            control.Visible = False
        End Sub
    End Class

    ''' <summary>
    ''' Shows its text as plain tool-tip text, so any HTML tags appear literally. The library's
    ''' Guna2HtmlToolTip renders that markup.
    ''' </summary>
    Public Class Guna2HtmlToolTip
        Inherits ToolTip
    End Class

    ''' <summary>Paints its text as a badge on its target control while it is visible.</summary>
    Public Class Guna2NotificationPaint
        Inherits Component

        Private _target As Control
        Private _text As String = "0"
        Private _visible As Boolean = True

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property Alignment As Enums.CustomContentAlignment = Enums.CustomContentAlignment.TopRight
        Public Property BorderColor As Color
        Public Property BorderRadius As Integer
        Public Property BorderThickness As Integer
        Public Property FillColor As Color = Color.Red
        Public Property Font As New Font("Segoe UI", 8.25!, FontStyle.Bold)
        Public Property ForeColor As Color = Color.White
        Public Property Location As Point
        Public Property Offset As Point
        Public Property Size As New Size(24, 18)

        Public Property TargetControl As Control
            Get
                Return _target
            End Get
            Set(value As Control)
                If _target IsNot Nothing Then RemoveHandler _target.Paint, AddressOf PaintBadge
                _target = value
                If _target IsNot Nothing Then AddHandler _target.Paint, AddressOf PaintBadge
                Refresh()
            End Set
        End Property

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                Refresh()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Refresh()
            End Set
        End Property

        Private Sub Refresh()
            If _target IsNot Nothing Then _target.Invalidate()
        End Sub

        Private Sub PaintBadge(sender As Object, e As PaintEventArgs)
            If Not _visible OrElse _text = "" Then Return
            Dim col = CInt(Alignment) Mod 3, row = CInt(Alignment) \ 3
            Dim x = (_target.Width - Size.Width) * col \ 2 + Offset.X
            Dim y = (_target.Height - Size.Height) * row \ 2 + Offset.Y
            Dim box As New Rectangle(x, y, Size.Width, Size.Height)
            Using fill As New SolidBrush(FillColor), fore As New SolidBrush(ForeColor)
                e.Graphics.FillEllipse(fill, box)
                e.Graphics.DrawString(_text, Font, fore, box, New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center})
            End Using
        End Sub
    End Class
End Namespace
