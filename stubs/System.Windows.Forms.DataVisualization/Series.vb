' Stand-in for System.Windows.Forms.DataVisualization, written for this suite because Mono's copy
' throws NotImplementedException. A series of data points and how it is drawn.

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Class Series
        Inherits ChartNamedElement

        Public ReadOnly Property Points As DataPointCollection
        ''' <summary>Name of the chart area it is drawn in; the first area when none has that name.</summary>
        Public Property ChartArea As String = ""
        Public Property ChartType As SeriesChartType = SeriesChartType.Column
        ''' <summary>Empty: a colour of the chart's palette.</summary>
        Public Property Color As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
        Public Property BackSecondaryColor As Color = Color.Empty
        ''' <summary>Width of lines, and of column outlines.</summary>
        Public Property BorderWidth As Integer = 1
        Public Property BorderDashStyle As ChartDashStyle = ChartDashStyle.Solid
        Public Property MarkerStyle As MarkerStyle = MarkerStyle.None
        Public Property MarkerSize As Integer = 5
        Public Property Font As Font = Chart.StandardFont
        Public Property LabelForeColor As Color = Color.Black
        Public Property LabelBackColor As Color = Color.Empty
        Public Property IsVisibleInLegend As Boolean = True
        ''' <summary>Shown when the mouse rests on a point of the series.</summary>
        Public Property ToolTip As String = ""
        Public Property XAxisType As AxisType = AxisType.Primary
        Public Property YAxisType As AxisType = AxisType.Primary
        ''' <summary>Time: X values are OLE automation dates and the X axis labels them as times.</summary>
        Public Property XValueType As ChartValueType = ChartValueType.Auto
        Public Property YValueType As ChartValueType = ChartValueType.Auto

        Public Sub New()
            Points = New DataPointCollection(Me)
        End Sub

        Public Sub New(ByVal name As String)
            Me.New()
            Me.Name = name
        End Sub
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double()
        ''' <summary>Text drawn beside the point.</summary>
        Public Property Label As String = ""
        ''' <summary>Empty: the series' label colour.</summary>
        Public Property LabelForeColor As Color = Color.Empty
        ''' <summary>Empty: the series' colour.</summary>
        Public Property Color As Color = Color.Empty

        Public Sub New()
            YValues = {0.0}
        End Sub

        Public Sub New(ByVal xValue As Double, ByVal yValue As Double)
            Me.XValue = xValue
            YValues = {yValue}
        End Sub
    End Class

End Namespace
