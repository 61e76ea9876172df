' Stand-in for System.Windows.Forms.DataVisualization.Charting, whose Mono build is an empty shell.
' It keeps the chart areas, legends, series and points the program gives it, and draws nothing.
Namespace Global.System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        Column
        Line
        StackedColumn
    End Enum

    Public Enum TextOrientation
        Horizontal
    End Enum

    Public Class Chart
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Public ReadOnly Property ChartAreas As New List(Of ChartArea)
        Public ReadOnly Property Legends As New List(Of Legend)
        Public ReadOnly Property Series As New SeriesCollection

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ChartArea
        Public Property Name As String
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis

        ''' <summary>
        ''' Empty here, so no axis scale is recomputed; the library's method recalculates the axis
        ''' minimum, maximum and interval from the series.
        ''' </summary>
        Public Sub RecalculateAxesScale()
        End Sub
    End Class

    Public Class Axis
        Public Property Title As String
        Public Property Interval As Double
        Public Property TextOrientation As TextOrientation
        Public ReadOnly Property MajorGrid As New Grid
    End Class

    Public Class Grid
        Public Property LineWidth As Integer
    End Class

    Public Class Legend
        Public Property Name As String
    End Class

    Public Class Series
        Public Property Name As String
        Public Property ChartArea As String
        Public Property Legend As String
        Public Property ChartType As SeriesChartType
        Public Property Color As Color
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    Public Class SeriesCollection
        Inherits List(Of Series)

        Public Overloads Function Add(ByVal name As String) As Series
            Dim new_series As New Series With {.Name = name}
            Add(new_series)
            Return new_series
        End Function
    End Class

    Public Class DataPoint
        Public Property XValue As Object
        Public Property YValues As Object()
    End Class

    Public Class DataPointCollection
        Inherits List(Of DataPoint)

        ''' <summary>
        ''' A Sub here; the library's AddXY returns the index of the added point.
        ''' </summary>
        Public Sub AddXY(ByVal xValue As Object, ByVal ParamArray yValue As Object())
            Add(New DataPoint With {.XValue = xValue, .YValues = yValue})
        End Sub
    End Class

End Namespace
