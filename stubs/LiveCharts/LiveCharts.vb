' Stand-in for the LiveCharts libraries (LiveCharts, LiveCharts.Wpf, LiveCharts.WinForms; the
' versions that draw through WPF are not served here and WPF is not on this machine). The charts
' are plain WinForms controls that hold their series and axes; the brush members keep their WPF types.
Namespace LiveCharts
    Public Interface IChartValues
        Inherits IList
    End Interface

    ''' <summary>
    ''' A plain List here, so adding or removing values raises no change notice; in LiveCharts,
    ''' ChartValues is an observable collection whose changes make its chart redraw.
    ''' </summary>
    Public Class ChartValues(Of T)
        Inherits List(Of T)
        Implements IChartValues

        Public Sub New()
        End Sub

        Public Sub New(values As IEnumerable(Of T))
            MyBase.New(values)
        End Sub
    End Class

    Public Class SeriesCollection
        Inherits List(Of Wpf.Series)
    End Class

    Public Class ChartPoint
        Public Property X As Double
        Public Property Y As Double
        Public Property Participation As Double
    End Class
End Namespace

Namespace LiveCharts.Wpf
    Public MustInherit Class Series
        Public Property Title As String
        Public Property DataLabels As Boolean
        Public Property FontSize As Double
        Public Property Opacity As Double = 1
        Public Property Foreground As System.Windows.Media.Brush
        Public Property Fill As System.Windows.Media.Brush
        Public Property Values As IChartValues
    End Class

    Public Class ColumnSeries
        Inherits Series
    End Class

    Public Class PieSeries
        Inherits Series
    End Class

    Public Class Separator
        Public Property [Step] As Double
        Public Property IsEnabled As Boolean = True
        Public Property StrokeThickness As Double
        Public Property StrokeDashArray As System.Windows.Media.DoubleCollection
        Public Property Stroke As System.Windows.Media.Brush
    End Class

    Public Class Axis
        Public Property Title As String
        Public Property FontSize As Double
        Public Property HorizontalAlignment As System.Windows.HorizontalAlignment
        Public Property Labels As IList(Of String)
        Public Property Foreground As System.Windows.Media.Brush
        Public Property Separator As New Separator
        Public Property IsMerged As Boolean
        Public Property IsEnabled As Boolean = True
        Public Property ShowLabels As Boolean = True
    End Class
End Namespace

' The series and axes are made on first use: their classes name WPF types, which load only where WPF is.
Namespace LiveCharts.WinForms
    Public Class CartesianChart
        Inherits Control

        Private _series As SeriesCollection
        Private _axisX, _axisY As AxesCollection

        Public Property Series As SeriesCollection
            Get
                If _series Is Nothing Then _series = New SeriesCollection
                Return _series
            End Get
            Set(value As SeriesCollection)
                _series = value
            End Set
        End Property

        Public ReadOnly Property AxisX As AxesCollection
            Get
                If _axisX Is Nothing Then _axisX = New AxesCollection
                Return _axisX
            End Get
        End Property

        Public ReadOnly Property AxisY As AxesCollection
            Get
                If _axisY Is Nothing Then _axisY = New AxesCollection
                Return _axisY
            End Get
        End Property
    End Class

    Public Class PieChart
        Inherits Control

        Public Property Series As SeriesCollection
    End Class

    Public Class AxesCollection
        Inherits List(Of Wpf.Axis)
    End Class
End Namespace
