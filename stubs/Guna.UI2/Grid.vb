' Stand-in for Guna2DataGridView, the Guna scroll bars and the scroll helpers of the Guna.UI2.WinForms
' library (not served by NuGet here). A helper keeps a Guna scroll bar in step with a grid or a panel:
' the bar shows the content's range and position, and moving the bar scrolls the content.
Imports Guna.UI2.WinForms.Suite

Namespace Guna.UI2.WinForms
    Public Class Guna2DataGridView
        Inherits DataGridView

        Public ReadOnly Property ThemeStyle As New DataGridViewThemeStyle
    End Class

    Public Class DataGridViewThemeStyle
        Public Property BackColor As Color
        Public Property GridColor As Color
        Public Property [ReadOnly] As Boolean
        Public ReadOnly Property AlternatingRowsStyle As New DataGridViewRowsStyle
        Public ReadOnly Property RowsStyle As New DataGridViewRowsStyle
        Public ReadOnly Property HeaderStyle As New DataGridViewHeaderStyle
    End Class

    Public Class DataGridViewRowsStyle
        Public Property BackColor As Color
        Public Property BorderStyle As DataGridViewCellBorderStyle
        Public Property Font As Font
        Public Property ForeColor As Color
        Public Property Height As Integer
        Public Property SelectionBackColor As Color
        Public Property SelectionForeColor As Color
    End Class

    Public Class DataGridViewHeaderStyle
        Public Property BackColor As Color
        Public Property BorderStyle As DataGridViewHeaderBorderStyle
        Public Property Font As Font
        Public Property ForeColor As Color
        Public Property HeaightSizeMode As DataGridViewColumnHeadersHeightSizeMode
        Public Property Height As Integer
    End Class

    Public Class Guna2VScrollBar
        Inherits VScrollBar

        Public Property BorderRadius As Integer
        Public Property FillColor As Color
        Public Property HighlightOnWheel As Boolean
        Public Property InUpdate As Boolean
        Public Property ScrollbarSize As Integer
        Public Property ThumbColor As Color
        Public Property ThumbStyle As Enums.ThumbStyle
        Public ReadOnly Property HoverState As New StateProperties

        ''' <summary>The bar's own range, as a scrollable control's VerticalScroll.</summary>
        Public ReadOnly Property VerticalScroll As ScrollRange
            Get
                Return New ScrollRange(Me)
            End Get
        End Property
    End Class

    Public Class Guna2HScrollBar
        Inherits HScrollBar

        Public Property BorderRadius As Integer
        Public Property FillColor As Color
        Public Property HighlightOnWheel As Boolean
        Public Property InUpdate As Boolean
        Public Property ScrollbarSize As Integer
        Public Property ThumbColor As Color
        Public Property ThumbStyle As Enums.ThumbStyle
        Public ReadOnly Property HoverState As New StateProperties

        Public ReadOnly Property VerticalScroll As ScrollRange
            Get
                Return New ScrollRange(Me)
            End Get
        End Property
    End Class

    Public Class ScrollRange
        Private ReadOnly _bar As ScrollBar

        Public Sub New(bar As ScrollBar)
            _bar = bar
        End Sub

        Public Property Maximum As Integer
            Get
                Return _bar.Maximum
            End Get
            Set(value As Integer)
                _bar.Maximum = value
            End Set
        End Property
    End Class
End Namespace

Namespace Guna.UI2.WinForms.Helpers
    Public Class DataGridViewScrollHelper
        Private ReadOnly _grid As DataGridView
        Private ReadOnly _bar As ScrollBar
        Private ReadOnly _vertical As Boolean

        Public Sub New(grid As DataGridView, bar As ScrollBar)
            _grid = grid
            _bar = bar
            _vertical = TypeOf bar Is VScrollBar
            AddHandler _bar.Scroll, AddressOf BarScrolled
            AddHandler _grid.Scroll, Sub() UpdateScrollBar()
            AddHandler _grid.RowsAdded, Sub() UpdateScrollBar()
            AddHandler _grid.RowsRemoved, Sub() UpdateScrollBar()
            AddHandler _grid.ColumnWidthChanged, Sub() UpdateScrollBar()
            AddHandler _grid.Resize, Sub() UpdateScrollBar()
        End Sub

        Public Sub UpdateScrollBar()
            Dim total, page, pos As Integer
            If _vertical Then
                total = _grid.Rows.GetRowCount(DataGridViewElementStates.Visible)
                page = Math.Max(1, _grid.DisplayedRowCount(False))
                pos = Math.Max(0, _grid.FirstDisplayedScrollingRowIndex)
            Else
                total = _grid.Columns.GetColumnsWidth(DataGridViewElementStates.Visible)
                page = Math.Max(1, _grid.DisplayRectangle.Width)
                pos = _grid.HorizontalScrollingOffset
            End If
            _bar.Visible = total > page
            _bar.Minimum = 0
            _bar.LargeChange = page
            _bar.Maximum = Math.Max(0, total - 1)
            _bar.Value = Math.Min(pos, _bar.Maximum)
        End Sub

        Private Sub BarScrolled(sender As Object, e As ScrollEventArgs)
            If _vertical Then
                If e.NewValue < _grid.RowCount Then _grid.FirstDisplayedScrollingRowIndex = e.NewValue
            Else
                _grid.HorizontalScrollingOffset = e.NewValue
            End If
        End Sub
    End Class

    Public Class PanelScrollHelper
        Private ReadOnly _panel As ScrollableControl
        Private ReadOnly _bar As ScrollBar
        Private ReadOnly _vertical As Boolean

        Public Sub New(panel As ScrollableControl, bar As ScrollBar)
            _panel = panel
            _bar = bar
            _vertical = TypeOf bar Is VScrollBar
            _panel.AutoScroll = True
            AddHandler _bar.Scroll, AddressOf BarScrolled
            AddHandler _panel.Scroll, Sub() UpdateScrollBar()
            AddHandler _panel.MouseWheel, Sub() UpdateScrollBar()
            AddHandler _panel.ControlAdded, Sub() UpdateScrollBar()
            AddHandler _panel.ControlRemoved, Sub() UpdateScrollBar()
            AddHandler _panel.Resize, Sub() UpdateScrollBar()
        End Sub

        Private ReadOnly Property Range As ScrollProperties
            Get
                Return If(_vertical, DirectCast(_panel.VerticalScroll, ScrollProperties), _panel.HorizontalScroll)
            End Get
        End Property

        Public Sub UpdateScrollBar()
            Dim r = Range
            _bar.Visible = r.Visible
            _bar.Minimum = r.Minimum
            _bar.Maximum = r.Maximum
            _bar.LargeChange = Math.Max(1, r.LargeChange)
            _bar.Value = Math.Max(r.Minimum, Math.Min(r.Value, r.Maximum))
        End Sub

        Private Sub BarScrolled(sender As Object, e As ScrollEventArgs)
            Range.Value = e.NewValue
        End Sub
    End Class
End Namespace
