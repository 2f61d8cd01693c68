' Stand-in for System.Windows.Forms.DataVisualization.Charting, whose Mono assembly is an empty shell
' here (ChartAreas.Add throws NotImplementedException). The chart keeps its chart areas, series and
' their points; as a renderer's stand-in it draws a plain box, once each legend that a series names is
' found among the chart's own.
Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum ChartColorPalette
        None
    End Enum

    Public Enum SeriesChartType
        FastPoint
        StackedArea
    End Enum

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double()

        Public Sub New(xValue As Double, yValue As Double)
            Me.XValue = xValue
            YValues = New Double() {yValue}
        End Sub
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)
    End Class

    Public Class Series
        Public Property Name As String
        Public Property ChartArea As String
        Public Property ChartType As SeriesChartType
        Public Property Color As Color
        Public Property Legend As String
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    ''' <summary>
    ''' Unlike the library, this collection and its chart-area and legend siblings have no lookup by
    ''' name and no Add(name) overload, so items can be reached only by position.
    ''' </summary>
    Public Class SeriesCollection
        Inherits Collection(Of Series)
    End Class

    Public Class Axis
        Public Property InterlacedColor As Color
        Public Property Interval As Double
        Public Property IsInterlaced As Boolean
    End Class

    Public Class ChartArea3DStyle
        Public Property Enable3D As Boolean
    End Class

    Public Class ChartArea
        Public Property Name As String
        Public Property BackColor As Color
        Public Property BorderColor As Color
        Public ReadOnly Property Area3DStyle As New ChartArea3DStyle
        Public ReadOnly Property AxisY As New Axis
    End Class

    Public Class ChartAreaCollection
        Inherits Collection(Of ChartArea)
    End Class

    Public Class Legend
        Public Property Name As String
    End Class

    Public Class LegendCollection
        Inherits Collection(Of Legend)
    End Class

    Public Class BorderSkin
        Public Property BackColor As Color
        Public Property BorderColor As Color
    End Class

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize
        Public ReadOnly Property ChartAreas As New ChartAreaCollection
        Public ReadOnly Property Series As New SeriesCollection
        Public ReadOnly Property Legends As New LegendCollection
        Public ReadOnly Property BorderSkin As New BorderSkin
        Public Property BorderlineColor As Color
        Public Property Palette As ChartColorPalette

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each s In Series
                If s.Legend <> "" AndAlso Not Legends.Any(Function(l) l.Name = s.Legend) Then Throw New ArgumentException("Series '" & s.Name & "' names legend '" & s.Legend & "', which the chart does not hold.")
            Next
            ' Unlike the library chart, none of the chart areas, series, points, palette or border
            ' skin reaches the screen; only this one-pixel ControlDark outline along the control's
            ' edges is drawn.
            e.Graphics.DrawRectangle(SystemPens.ControlDark, 0, 0, Width - 1, Height - 1)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
