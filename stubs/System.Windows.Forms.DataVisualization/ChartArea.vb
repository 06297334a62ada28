' Stand-in for System.Windows.Forms.DataVisualization, written for this suite because Mono's copy
' throws NotImplementedException. A chart area with its four axes and two cursors.

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Class ChartArea
        Inherits ChartNamedElement

        Public ReadOnly Property AxisX As Axis
        Public ReadOnly Property AxisY As Axis
        Public ReadOnly Property AxisX2 As Axis
        Public ReadOnly Property AxisY2 As Axis
        Public ReadOnly Property CursorX As Cursor
        Public ReadOnly Property CursorY As Cursor
        Public Property BackColor As Color = Color.Empty
        Public Property BackSecondaryColor As Color = Color.Empty
        ''' <summary>Where the area lies, in percent of the chart.</summary>
        Public ReadOnly Property Position As New ElementPosition()
        ''' <summary>Where the plot lies, in percent of the area.</summary>
        Public ReadOnly Property InnerPlotPosition As New ElementPosition()
        Public Property IsSameFontSizeForAllAxes As Boolean

        ' Set by the chart's layout, in the chart's pixels.
        Friend AreaRect As RectangleF
        Friend PlotRect As RectangleF

        Public Sub New()
            AxisX = New Axis(Me, True, False)
            AxisY = New Axis(Me, False, False)
            AxisX2 = New Axis(Me, True, True)
            AxisY2 = New Axis(Me, False, True)
            CursorX = New Cursor(AxisX)
            CursorY = New Cursor(AxisY)
        End Sub

        Public Sub New(ByVal name As String)
            Me.New()
            Me.Name = name
        End Sub

        ''' <summary>Scales the axes again from the data and the limits now set.</summary>
        Public Sub RecalculateAxesScale()
            Changed()
        End Sub

        Friend Function Axes() As Axis()
            Return {AxisX, AxisY, AxisX2, AxisY2}
        End Function
    End Class

    ''' <summary>A rectangle in percent of its container; Auto lets the chart place it.</summary>
    Public Class ElementPosition
        Public Property Auto As Boolean = True
        Public Property X As Single
        Public Property Y As Single
        Public Property Width As Single
        Public Property Height As Single

        Friend Function Within(ByVal container As RectangleF) As RectangleF
            Return New RectangleF(container.X + container.Width * X / 100, container.Y + container.Height * Y / 100,
                                  container.Width * Width / 100, container.Height * Height / 100)
        End Function
    End Class

    Public Class Axis
        Private _minimum As Double = Double.NaN
        Private _maximum As Double = Double.NaN
        Private _interval As Double
        Private _isLogarithmic As Boolean
        Private _enabled As AxisEnabled = AxisEnabled.Auto

        Friend ReadOnly Area As ChartArea
        Friend ReadOnly IsX As Boolean
        Friend ReadOnly IsSecondary As Boolean

        ' Set by the chart's layout: the range of the data on this axis, whether a series uses
        ' it, the whole range and the range shown (log10 of them on a logarithmic axis), the step
        ' between labels in the same units, and the pixels at either end of the range shown.
        Friend DataMin, DataMax As Double
        Friend Used, Shown, IsTime As Boolean
        Friend RangeMin, RangeMax, ViewMin, ViewMax, LabelStep As Double
        Friend PixStart, PixEnd As Single
        Friend RoundValues As Boolean

        Friend Sub New(ByVal area As ChartArea, ByVal isX As Boolean, ByVal isSecondary As Boolean)
            Me.Area = area
            Me.IsX = isX
            Me.IsSecondary = isSecondary
        End Sub

        ''' <summary>NaN lets the chart choose it from the data.</summary>
        Public Property Minimum As Double
            Get
                Return _minimum
            End Get
            Set(ByVal value As Double)
                _minimum = value
                Area.Changed()
            End Set
        End Property

        ''' <summary>NaN lets the chart choose it from the data.</summary>
        Public Property Maximum As Double
            Get
                Return _maximum
            End Get
            Set(ByVal value As Double)
                _maximum = value
                Area.Changed()
            End Set
        End Property

        ''' <summary>Step between labels; 0 or NaN lets the chart choose it. On a logarithmic
        ''' axis it counts decades.</summary>
        Public Property Interval As Double
            Get
                Return _interval
            End Get
            Set(ByVal value As Double)
                _interval = value
                Area.Changed()
            End Set
        End Property

        Public Property IsLogarithmic As Boolean
            Get
                Return _isLogarithmic
            End Get
            Set(ByVal value As Boolean)
                _isLogarithmic = value
                Area.Changed()
            End Set
        End Property

        ''' <summary>Auto shows the primary axes always and the secondary ones when a series uses
        ''' them.</summary>
        Public Property Enabled As AxisEnabled
            Get
                Return _enabled
            End Get
            Set(ByVal value As AxisEnabled)
                _enabled = value
                Area.Changed()
            End Set
        End Property

        Public Property Title As String = ""
        Public Property TitleFont As Font = Chart.StandardFont
        Public Property TitleForeColor As Color = Color.Black
        Public Property IsStartedFromZero As Boolean = True
        Public Property IsLabelAutoFit As Boolean = True
        Public Property LabelAutoFitMaxFontSize As Integer = 10
        Public Property LineColor As Color = Color.Black
        Public Property LineWidth As Integer = 1
        Public ReadOnly Property LabelStyle As New LabelStyle()
        Public ReadOnly Property MajorGrid As New Grid(True)
        Public ReadOnly Property MinorGrid As New Grid(False)
        Public ReadOnly Property MajorTickMark As New TickMark(True)
        Public ReadOnly Property MinorTickMark As New TickMark(False)
        Public ReadOnly Property ScaleView As New AxisScaleView(Me)

        ''' <summary>Makes limits the chart chooses fall on whole steps of the interval, and rounds
        ''' limits set by the code to them as well.</summary>
        Public Sub RoundAxisValues()
            RoundValues = True
            Area.Changed()
        End Sub

        ''' <summary>The value at a pixel of the chart (X for a horizontal axis, Y for a vertical one).</summary>
        Public Function PixelPositionToValue(ByVal position As Double) As Double
            If Area.Owner IsNot Nothing Then Area.Owner.UpdateLayout()
            Return FromPixel(position)
        End Function

        ''' <summary>The pixel of the chart at which a value lies.</summary>
        Public Function ValueToPixelPosition(ByVal axisValue As Double) As Double
            If Area.Owner IsNot Nothing Then Area.Owner.UpdateLayout()
            Return ToPixel(axisValue)
        End Function

        Friend Function Scale(ByVal value As Double) As Double
            If Not _isLogarithmic Then Return value
            If value > 0 Then Return Math.Log10(value)
            Return Double.NaN
        End Function

        Friend Function Unscale(ByVal value As Double) As Double
            If _isLogarithmic Then Return Math.Pow(10, value)
            Return value
        End Function

        Friend Function ToPixel(ByVal value As Double) As Double
            Return ScaledToPixel(Scale(value))
        End Function

        Friend Function ScaledToPixel(ByVal scaled As Double) As Double
            If ViewMax = ViewMin Then Return PixStart
            Return PixStart + (scaled - ViewMin) / (ViewMax - ViewMin) * (PixEnd - PixStart)
        End Function

        ''' <summary>Takes a value of a series into the data range of the axis.</summary>
        Friend Sub Include(ByVal value As Double)
            If Double.IsNaN(value) OrElse Double.IsInfinity(value) OrElse (_isLogarithmic AndAlso value <= 0) Then Return
            DataMin = Math.Min(DataMin, value)
            DataMax = Math.Max(DataMax, value)
        End Sub

        ''' <summary>Chooses the range and label step from the limits set and the data; an axis
        ''' that no series uses and that has no limits takes them from the fallback axis.</summary>
        Friend Sub Resolve(ByVal fallback As Axis)
            Dim hasData As Boolean = DataMin <= DataMax
            Dim lo, hi, stp As Double
            If Not hasData AndAlso fallback IsNot Nothing AndAlso Double.IsNaN(_minimum) AndAlso Double.IsNaN(_maximum) Then
                lo = fallback.RangeMin
                hi = fallback.RangeMax
                stp = fallback.LabelStep
            ElseIf _isLogarithmic Then
                lo = If(_minimum > 0, Math.Log10(_minimum), If(hasData, Math.Floor(Math.Log10(DataMin)), 0))
                hi = If(_maximum > 0, Math.Log10(_maximum), If(hasData, Math.Ceiling(Math.Log10(DataMax)), 1))
                If hi <= lo Then hi = lo + 1
                stp = If(_interval > 0, _interval, Math.Ceiling((hi - lo) / 10))
            Else
                lo = If(Double.IsNaN(_minimum), If(hasData, DataMin, 0), _minimum)
                hi = If(Double.IsNaN(_maximum), If(hasData, DataMax, 1), _maximum)
                If Double.IsNaN(_minimum) AndAlso IsStartedFromZero AndAlso Not IsTime AndAlso lo > 0 Then lo = 0
                If Double.IsNaN(_maximum) AndAlso IsStartedFromZero AndAlso Not IsTime AndAlso hi < 0 Then hi = 0
                If hi <= lo Then
                    If Double.IsNaN(_maximum) Then
                        hi = lo + If(lo = 0, 1, Math.Abs(lo) / 10)
                    Else
                        lo = hi - If(hi = 0, 1, Math.Abs(hi) / 10)
                    End If
                End If
                stp = If(_interval > 0, _interval, If(IsTime, TimeStep(hi - lo), NiceStep(hi - lo)))
                If Double.IsNaN(_minimum) OrElse RoundValues Then lo = Math.Floor(lo / stp + 0.000000001) * stp
                If Double.IsNaN(_maximum) OrElse RoundValues Then hi = Math.Ceiling(hi / stp - 0.000000001) * stp
                If hi <= lo Then hi = lo + stp
            End If
            If Not (stp > 0) OrElse (hi - lo) / stp > 100 Then stp = If(_isLogarithmic, Math.Ceiling((hi - lo) / 10), NiceStep(hi - lo))
            RangeMin = lo
            RangeMax = hi
            LabelStep = stp
            ViewMin = lo
            ViewMax = hi
            If ScaleView.IsZoomed Then
                Dim a As Double = Scale(ScaleView.ViewStart), b As Double = Scale(ScaleView.ViewEnd)
                If b > a Then
                    ViewMin = a
                    ViewMax = b
                End If
            End If
        End Sub

        ''' <summary>A step of 1, 2 or 5 times a power of ten that cuts the range into 3 to 6 parts.</summary>
        Friend Shared Function NiceStep(ByVal range As Double) As Double
            Dim raw As Double = range / 6
            Dim magnitude As Double = Math.Pow(10, Math.Floor(Math.Log10(raw)))
            Dim f As Double = raw / magnitude
            Return If(f <= 1, 1, If(f <= 2, 2, If(f <= 5, 5, 10))) * magnitude
        End Function

        ''' <summary>A step of whole seconds, minutes, hours or days (in days) that cuts a time
        ''' range into at most 6 parts.</summary>
        Friend Shared Function TimeStep(ByVal range As Double) As Double
            For Each seconds As Double In {1, 2, 5, 10, 15, 30, 60, 120, 300, 600, 900, 1800, 3600, 7200, 10800, 21600, 43200, 86400}
                If range * 86400 / seconds <= 6 Then Return seconds / 86400
            Next
            Return NiceStep(range)
        End Function

        ''' <summary>The values, in the axis' scaled units, at multiples of a step from the start of
        ''' the range that lie in the range shown.</summary>
        Friend Function Steps(ByVal stp As Double) As List(Of Double)
            Dim list As New List(Of Double)
            If Not (stp > 0) OrElse (ViewMax - ViewMin) / stp > 1000 Then Return list
            Dim k As Double = Math.Ceiling((ViewMin - RangeMin) / stp - 0.000000001)
            Do
                Dim v As Double = RangeMin + k * stp
                If v > ViewMax + (ViewMax - ViewMin) * 0.000000001 Then Exit Do
                list.Add(v)
                k += 1
            Loop
            Return list
        End Function

        Friend Function FromPixel(ByVal position As Double) As Double
            If PixEnd = PixStart Then Return Unscale(ViewMin)
            Return Unscale(ViewMin + (position - PixStart) / (PixEnd - PixStart) * (ViewMax - ViewMin))
        End Function

        ''' <summary>The text of a label at that value.</summary>
        Friend Function FormatLabel(ByVal value As Double) As String
            Dim format As String = LabelStyle.Format
            If IsTime Then
                If String.IsNullOrEmpty(format) Then format = "HH:mm:ss"
                Try
                    Return DateTime.FromOADate(value).ToString(format)
                Catch ex As Exception
                    Return value.ToString("G")
                End Try
            End If
            If String.IsNullOrEmpty(format) Then Return Math.Round(value, 10).ToString("G")
            Try
                Return value.ToString(format)
            Catch ex As FormatException
                Return value.ToString("G")
            End Try
        End Function
    End Class

    Public Class LabelStyle
        Public Property Format As String = ""
        Public Property Font As Font = Chart.StandardFont
        Public Property ForeColor As Color = Color.Black
    End Class

    Public Class Grid
        Public Property Enabled As Boolean
        Public Property LineColor As Color = Color.Black
        Public Property LineDashStyle As ChartDashStyle = ChartDashStyle.Solid
        ''' <summary>0 or NaN: the axis interval for a major grid, a fifth of it for a minor one.</summary>
        Public Property Interval As Double

        Friend Sub New(ByVal enabled As Boolean)
            Me.Enabled = enabled
        End Sub
    End Class

    Public Class TickMark
        Public Property Enabled As Boolean
        Public Property LineColor As Color = Color.Black
        ''' <summary>0 or NaN: the axis interval for major marks, a fifth of it for minor ones.</summary>
        Public Property Interval As Double
        ''' <summary>Length, in percent of the chart area's height.</summary>
        Public Property Size As Single = 1
        Public Property TickMarkStyle As TickMarkStyle = TickMarkStyle.OutsideArea

        Friend Sub New(ByVal enabled As Boolean)
            Me.Enabled = enabled
        End Sub
    End Class

    ''' <summary>The part of an axis that is shown when the user has zoomed in.</summary>
    Public Class AxisScaleView
        Private ReadOnly _axis As Axis
        Friend ViewStart As Double = Double.NaN
        Friend ViewEnd As Double = Double.NaN

        Friend Sub New(ByVal axis As Axis)
            _axis = axis
        End Sub

        Public ReadOnly Property IsZoomed As Boolean
            Get
                Return Not Double.IsNaN(ViewStart)
            End Get
        End Property

        ''' <summary>Shows only the values from viewStart to viewEnd.</summary>
        Public Sub Zoom(ByVal viewStart As Double, ByVal viewEnd As Double)
            Me.ViewStart = Math.Min(viewStart, viewEnd)
            Me.ViewEnd = Math.Max(viewStart, viewEnd)
            _axis.Area.Changed()
        End Sub

        ''' <summary>Shows the whole axis again.</summary>
        Public Sub ZoomReset(ByVal numberOfViews As Integer)
            ViewStart = Double.NaN
            ViewEnd = Double.NaN
            _axis.Area.Changed()
        End Sub
    End Class

    ''' <summary>A line across the plot at one value of an axis: CursorX at an X value, CursorY at
    ''' a Y value.</summary>
    Public Class Cursor
        Private ReadOnly _axis As Axis

        Public Property Position As Double = Double.NaN
        ''' <summary>The cursor snaps to multiples of this; 0 lets it follow the mouse.</summary>
        Public Property Interval As Double = 1
        Public Property LineColor As Color = Color.Red
        Public Property LineWidth As Integer = 1
        ''' <summary>A click in the plot moves the cursor there.</summary>
        Public Property IsUserEnabled As Boolean
        ''' <summary>A drag across the plot zooms this cursor's axis to the range dragged.</summary>
        Public Property IsUserSelectionEnabled As Boolean
        Public Property AutoScroll As Boolean = True

        Friend Sub New(ByVal axis As Axis)
            _axis = axis
        End Sub

        Public Sub SetCursorPosition(ByVal newPosition As Double)
            Position = newPosition
            _axis.Area.Changed()
        End Sub

        ''' <summary>Moves the cursor to the value under a pixel of the chart, kept inside the
        ''' plot and, when roundToBoundary is set, snapped to the interval.</summary>
        Public Sub SetCursorPixelPosition(ByVal point As PointF, ByVal roundToBoundary As Boolean)
            Dim value As Double = _axis.PixelPositionToValue(If(_axis.IsX, point.X, point.Y))
            Dim low As Double = _axis.Unscale(_axis.ViewMin), high As Double = _axis.Unscale(_axis.ViewMax)
            value = Math.Max(low, Math.Min(high, value))
            If roundToBoundary AndAlso Interval > 0 Then value = Math.Round(value / Interval) * Interval
            SetCursorPosition(value)
        End Sub
    End Class

End Namespace
