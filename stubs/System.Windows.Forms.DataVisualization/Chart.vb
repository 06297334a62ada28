' Stand-in for System.Windows.Forms.DataVisualization, written for this suite because Mono's copy
' throws NotImplementedException. The Chart control: it lays out titles, legends and chart areas,
' paints them with GDI+, and maps pixels to values and back the same way for hit tests, cursors
' and the user's zoom.

Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.IO

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Friend Shared ReadOnly StandardFont As New Font(FontFamily.GenericSansSerif, 8.0F)
        Private Shared ReadOnly Palette As Color() = {Color.SteelBlue, Color.DarkOrange, Color.SeaGreen, Color.Firebrick,
            Color.MediumPurple, Color.Sienna, Color.HotPink, Color.Gray, Color.Olive, Color.DarkCyan}

        Public ReadOnly Property ChartAreas As ChartAreaCollection
        Public ReadOnly Property Series As SeriesCollection
        Public ReadOnly Property Legends As LegendCollection
        Public ReadOnly Property Titles As TitleCollection
        Public ReadOnly Property Printing As PrintingManager
        Public ReadOnly Property BorderSkin As New BorderSkin()
        Public Property BackSecondaryColor As Color = Color.Empty
        Public Property BackGradientStyle As GradientStyle = GradientStyle.None
        Public Property BorderlineColor As Color = Color.Empty
        Public Property BorderlineDashStyle As ChartDashStyle = ChartDashStyle.NotSet
        Public Property BorderlineWidth As Integer = 1

        ' The area in which the user is dragging a zoom selection, and the drag's two corners.
        Private _selectionArea As ChartArea
        Private _selectionStart, _selectionEnd As Point
        Private _toolTip As ToolTip
        Private _toolTipText As String = ""
        Private _lastMove As MouseEventArgs

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
            ChartAreas = New ChartAreaCollection(Me)
            Series = New SeriesCollection(Me)
            Legends = New LegendCollection(Me)
            Titles = New TitleCollection(Me)
            Printing = New PrintingManager(Me)
            BackColor = Color.White
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>What lies under the pixel (x, y) of the chart: a point within reach of the
        ''' mouse (of the series drawn last, the one on top, and there the nearest), else the plot or
        ''' the area, else nothing.</summary>
        Public Function HitTest(ByVal x As Integer, ByVal y As Integer) As HitTestResult
            UpdateLayout()
            Dim result As New HitTestResult()
            Dim pt As New PointF(x, y)
            For Each area As ChartArea In ChartAreas
                If Not area.AreaRect.Contains(pt) AndAlso Not area.PlotRect.Contains(pt) Then Continue For
                result.ChartArea = area
                If area.PlotRect.Contains(pt) Then result.ChartElementType = ChartElementType.PlottingArea
                For k As Integer = Series.Count - 1 To 0 Step -1
                    Dim s As Series = Series(k)
                    If AreaOf(s) IsNot area Then Continue For
                    Dim index As Integer = NearestPoint(area, s, pt)
                    If index >= 0 Then
                        result.Series = s
                        result.PointIndex = index
                        result.ChartElementType = ChartElementType.DataPoint
                        Return result
                    End If
                Next
                Return result
            Next
            Return result
        End Function

        ''' <summary>The index of the series' point nearest to pt within reach (its column, its
        ''' marker, or for a line the nearer end of a segment passing by), or -1.</summary>
        Private Function NearestPoint(ByVal area As ChartArea, ByVal s As Series, ByVal pt As PointF) As Integer
            Dim reach As Double = Math.Max(4, s.MarkerSize / 2 + 2)
            Dim lineReach As Double = If(IsLineType(s.ChartType), s.BorderWidth / 2 + 3, -1)
            Dim best As Double = Double.MaxValue, bestIndex As Integer = -1
            Dim previous As PointF, hasPrevious As Boolean
            For i As Integer = 0 To s.Points.Count - 1
                Dim p As PointF
                Dim d As Double = Double.MaxValue
                Dim index As Integer = i
                If s.ChartType = SeriesChartType.Column Then
                    If ColumnRect(area, s, s.Points(i)).Contains(pt) Then d = 0
                ElseIf PixelOf(area, s, s.Points(i), p) Then
                    d = Distance(pt, p)
                    If d > reach Then d = Double.MaxValue
                    If d = Double.MaxValue AndAlso hasPrevious AndAlso SegmentDistance(pt, previous, p) <= lineReach Then
                        d = SegmentDistance(pt, previous, p)
                        If Distance(pt, previous) < Distance(pt, p) Then index = i - 1
                    End If
                    previous = p
                    hasPrevious = True
                Else
                    hasPrevious = False
                End If
                If d < best Then
                    best = d
                    bestIndex = index
                End If
            Next
            Return bestIndex
        End Function

        ''' <summary>Writes the chart as an image of its size.</summary>
        Public Sub SaveImage(ByVal imageStream As Stream, ByVal format As ImageFormat)
            Using bmp As New Bitmap(Math.Max(1, Width), Math.Max(1, Height))
                Using g As Graphics = Graphics.FromImage(bmp)
                    PaintChart(g, New Rectangle(0, 0, bmp.Width, bmp.Height))
                End Using
                bmp.Save(imageStream, format)
            End Using
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            PaintChart(e.Graphics, ClientRectangle)
            MyBase.OnPaint(e)
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If e.Button <> MouseButtons.Left Then Return
            UpdateLayout()
            For Each area As ChartArea In ChartAreas
                If Not area.PlotRect.Contains(e.Location) Then Continue For
                If area.CursorX.IsUserSelectionEnabled OrElse area.CursorY.IsUserSelectionEnabled Then
                    _selectionArea = area
                    _selectionStart = e.Location
                    _selectionEnd = e.Location
                End If
                If area.CursorX.IsUserEnabled Then area.CursorX.SetCursorPixelPosition(e.Location, True)
                If area.CursorY.IsUserEnabled Then area.CursorY.SetCursorPixelPosition(e.Location, True)
                Exit For
            Next
        End Sub

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            ' Mono raises MouseMove again without movement each time a window shown under the pointer makes the chart left and entered.
            If _lastMove IsNot Nothing AndAlso _lastMove.Location = e.Location AndAlso _lastMove.Button = e.Button Then Return
            _lastMove = e
            MyBase.OnMouseMove(e)
            If _selectionArea IsNot Nothing Then
                _selectionEnd = e.Location
                Invalidate()
            Else
                ShowPointToolTip(e.Location)
            End If
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            Dim area As ChartArea = _selectionArea
            If area Is Nothing Then Return
            _selectionArea = Nothing
            _selectionEnd = e.Location
            If area.CursorX.IsUserSelectionEnabled AndAlso Math.Abs(_selectionEnd.X - _selectionStart.X) > 3 Then
                area.AxisX.ScaleView.Zoom(area.AxisX.PixelPositionToValue(_selectionStart.X), area.AxisX.PixelPositionToValue(_selectionEnd.X))
            End If
            If area.CursorY.IsUserSelectionEnabled AndAlso Math.Abs(_selectionEnd.Y - _selectionStart.Y) > 3 Then
                area.AxisY.ScaleView.Zoom(area.AxisY.PixelPositionToValue(_selectionStart.Y), area.AxisY.PixelPositionToValue(_selectionEnd.Y))
            End If
            Invalidate()
        End Sub

        ''' <summary>Shows the ToolTip of the series whose point is under the mouse.</summary>
        Private Sub ShowPointToolTip(ByVal location As Point)
            Dim anyTip As Boolean = False
            For Each s As Series In Series
                If Not String.IsNullOrEmpty(s.ToolTip) Then anyTip = True
            Next
            Dim text As String = ""
            If anyTip Then
                Dim hit As HitTestResult = HitTest(location.X, location.Y)
                If hit.Series IsNot Nothing Then text = hit.Series.ToolTip
            End If
            If text = _toolTipText Then Return
            If _toolTip Is Nothing Then _toolTip = New ToolTip()
            _toolTip.SetToolTip(Me, text)
            _toolTipText = text
        End Sub

        ' ---- Layout ----

        ''' <summary>Lays the chart out for its own client area.</summary>
        Friend Sub UpdateLayout()
            Using bmp As New Bitmap(1, 1)
                Using g As Graphics = Graphics.FromImage(bmp)
                    Arrange(g, New RectangleF(0, 0, Math.Max(1, ClientSize.Width), Math.Max(1, ClientSize.Height)))
                End Using
            End Using
        End Sub

        ''' <summary>Places titles (top, or bottom when so aligned), legends (right) and chart areas
        ''' (stacked, or at their set positions) in bounds, and scales the axes.</summary>
        Private Sub Arrange(ByVal g As Graphics, ByVal bounds As RectangleF)
            Dim r As RectangleF = bounds
            For Each t As Title In Titles
                Dim h As Single = g.MeasureString(t.Text, t.Font).Height
                If IsBottom(t.Alignment) Then
                    t.Bounds = New RectangleF(r.X, r.Bottom - h, r.Width, h)
                    r.Height -= h
                Else
                    t.Bounds = New RectangleF(r.X, r.Y, r.Width, h)
                    r.Y += h
                    r.Height -= h
                End If
            Next
            For i As Integer = 0 To Legends.Count - 1
                Dim legend As Legend = Legends(i)
                Dim rows As List(Of LegendRow) = LegendRows(legend, i = 0)
                Dim lineHeight As Single = legend.Font.GetHeight(g) + 2
                Dim w As Single = 0
                If legend.Title <> "" Then w = g.MeasureString(legend.Title, legend.Font).Width
                For Each row As LegendRow In rows
                    w = Math.Max(w, 28 + g.MeasureString(row.Text, legend.Font).Width)
                Next
                If rows.Count = 0 AndAlso legend.Title = "" Then
                    legend.Bounds = RectangleF.Empty
                    Continue For
                End If
                w += 8
                Dim h As Single = lineHeight * (rows.Count + If(legend.Title <> "", 1, 0)) + 4
                legend.Bounds = New RectangleF(r.Right - w - 2, r.Y + 2, w, Math.Min(h, Math.Max(1, r.Height - 4)))
                r.Width -= w + 4
            Next
            Dim n As Integer = ChartAreas.Count
            For i As Integer = 0 To n - 1
                Dim area As ChartArea = ChartAreas(i)
                If area.Position.Auto Then
                    area.AreaRect = New RectangleF(r.X, r.Y + i * r.Height / n, r.Width, r.Height / n)
                Else
                    area.AreaRect = area.Position.Within(bounds)
                End If
                ScaleAxes(area)
                If area.InnerPlotPosition.Auto Then
                    area.PlotRect = AutoPlotRect(g, area)
                Else
                    area.PlotRect = area.InnerPlotPosition.Within(area.AreaRect)
                End If
                For Each axis As Axis In area.Axes()
                    If axis.IsX Then
                        axis.PixStart = area.PlotRect.Left
                        axis.PixEnd = area.PlotRect.Right
                    Else
                        axis.PixStart = area.PlotRect.Bottom
                        axis.PixEnd = area.PlotRect.Top
                    End If
                Next
            Next
        End Sub

        ''' <summary>Gathers the data of the area's series onto their axes and scales each axis.</summary>
        Private Sub ScaleAxes(ByVal area As ChartArea)
            For Each axis As Axis In area.Axes()
                axis.DataMin = Double.PositiveInfinity
                axis.DataMax = Double.NegativeInfinity
                axis.Used = False
                axis.IsTime = False
            Next
            Dim spacing As Double = ColumnSpacing(area)
            For Each s As Series In Series
                If AreaOf(s) IsNot area Then Continue For
                Dim xAxis As Axis = XAxisOf(area, s), yAxis As Axis = YAxisOf(area, s)
                xAxis.Used = True
                yAxis.Used = True
                If s.XValueType = ChartValueType.Time Then xAxis.IsTime = True
                For Each p As DataPoint In s.Points
                    If s.ChartType = SeriesChartType.Column Then
                        xAxis.Include(p.XValue - spacing / 2)
                        xAxis.Include(p.XValue + spacing / 2)
                        yAxis.Include(0)
                    Else
                        xAxis.Include(p.XValue)
                    End If
                    yAxis.Include(p.YValues(0))
                Next
            Next
            area.AxisX.Resolve(Nothing)
            area.AxisY.Resolve(Nothing)
            area.AxisX2.Resolve(area.AxisX)
            area.AxisY2.Resolve(area.AxisY)
            ' Auto shows an axis that a series uses, and a primary axis whose secondary one is unused.
            For Each axis As Axis In area.Axes()
                Dim partner As Axis = area.Axes()((Array.IndexOf(area.Axes(), axis) + 2) Mod 4)
                axis.Shown = axis.Enabled = AxisEnabled.True OrElse (axis.Enabled = AxisEnabled.Auto AndAlso (axis.Used OrElse (Not axis.IsSecondary AndAlso Not partner.Used)))
            Next
        End Sub

        ''' <summary>The plot inside an area, leaving room for each shown axis' labels and title.</summary>
        Private Function AutoPlotRect(ByVal g As Graphics, ByVal area As ChartArea) As RectangleF
            Dim a As RectangleF = area.AreaRect
            Dim left As Single = 6, right As Single = 12, top As Single = 8, bottom As Single = 6
            If area.AxisY.Shown Then left += AxisRoom(g, area.AxisY)
            If area.AxisY2.Shown Then right += AxisRoom(g, area.AxisY2)
            If area.AxisX.Shown Then bottom += AxisRoom(g, area.AxisX)
            If area.AxisX2.Shown Then top += AxisRoom(g, area.AxisX2)
            ' Room for half of the first and last labels of a horizontal axis.
            For Each axis As Axis In {area.AxisX, area.AxisX2}
                If Not axis.Shown Then Continue For
                left = Math.Max(left, LabelWidth(g, axis) / 2 + 2)
                right = Math.Max(right, LabelWidth(g, axis) / 2 + 2)
            Next
            Return New RectangleF(a.X + left, a.Y + top, Math.Max(1, a.Width - left - right), Math.Max(1, a.Height - top - bottom))
        End Function

        ''' <summary>Room that an axis takes beside the plot: ticks, labels and title.</summary>
        Private Function AxisRoom(ByVal g As Graphics, ByVal axis As Axis) As Single
            Dim room As Single = OuterTick(axis) + 2
            If axis.IsX Then
                room += axis.LabelStyle.Font.GetHeight(g)
            Else
                room += LabelWidth(g, axis)
            End If
            If axis.Title <> "" Then room += axis.TitleFont.GetHeight(g) + 2
            Return room
        End Function

        Private Function LabelWidth(ByVal g As Graphics, ByVal axis As Axis) As Single
            Dim w As Single = 0
            For Each v As Double In axis.Steps(axis.LabelStep)
                w = Math.Max(w, g.MeasureString(axis.FormatLabel(axis.Unscale(v)), axis.LabelStyle.Font).Width)
            Next
            Return w
        End Function

        Private Shared Function TickLength(ByVal axis As Axis) As Single
            Return Math.Max(2, axis.MajorTickMark.Size * axis.Area.AreaRect.Height / 100)
        End Function

        ''' <summary>How far the major tick marks reach out of the plot.</summary>
        Private Shared Function OuterTick(ByVal axis As Axis) As Single
            If axis.MajorTickMark.Enabled AndAlso axis.MajorTickMark.TickMarkStyle = TickMarkStyle.OutsideArea Then Return TickLength(axis)
            Return 0
        End Function

        Private Function AreaOf(ByVal s As Series) As ChartArea
            For Each area As ChartArea In ChartAreas
                If area.Name = s.ChartArea Then Return area
            Next
            If ChartAreas.Count > 0 Then Return ChartAreas(0)
            Return Nothing
        End Function

        Private Shared Function XAxisOf(ByVal area As ChartArea, ByVal s As Series) As Axis
            Return If(s.XAxisType = AxisType.Secondary, area.AxisX2, area.AxisX)
        End Function

        Private Shared Function YAxisOf(ByVal area As ChartArea, ByVal s As Series) As Axis
            Return If(s.YAxisType = AxisType.Secondary, area.AxisY2, area.AxisY)
        End Function

        Private Shared Function IsLineType(ByVal type As SeriesChartType) As Boolean
            Return type = SeriesChartType.Line OrElse type = SeriesChartType.Spline OrElse type = SeriesChartType.FastLine
        End Function

        Private Shared Function IsBottom(ByVal alignment As ContentAlignment) As Boolean
            Return alignment = ContentAlignment.BottomLeft OrElse alignment = ContentAlignment.BottomCenter OrElse alignment = ContentAlignment.BottomRight
        End Function

        ''' <summary>The pixel of a point; False when it has no place on its axes.</summary>
        Private Shared Function PixelOf(ByVal area As ChartArea, ByVal s As Series, ByVal p As DataPoint, ByRef pixel As PointF) As Boolean
            Dim x As Double = XAxisOf(area, s).ToPixel(p.XValue), y As Double = YAxisOf(area, s).ToPixel(p.YValues(0))
            If Double.IsNaN(x) OrElse Double.IsNaN(y) OrElse Double.IsInfinity(x) OrElse Double.IsInfinity(y) Then Return False
            ' GDI+ cannot draw at coordinates far outside the image.
            pixel = New PointF(CSng(Math.Max(-100000.0, Math.Min(100000.0, x))), CSng(Math.Max(-100000.0, Math.Min(100000.0, y))))
            Return True
        End Function

        ''' <summary>The smallest distance between the X values of the area's column series, or 1.</summary>
        Private Function ColumnSpacing(ByVal area As ChartArea) As Double
            Dim xs As New List(Of Double)
            For Each s As Series In Series
                If s.ChartType <> SeriesChartType.Column OrElse AreaOf(s) IsNot area Then Continue For
                For Each p As DataPoint In s.Points
                    xs.Add(p.XValue)
                Next
            Next
            xs.Sort()
            Dim spacing As Double = Double.MaxValue
            For i As Integer = 1 To xs.Count - 1
                If xs(i) > xs(i - 1) Then spacing = Math.Min(spacing, xs(i) - xs(i - 1))
            Next
            Return If(spacing = Double.MaxValue, 1, spacing)
        End Function

        ''' <summary>The bar of a column point: the area's column series share 0.8 of the spacing
        ''' between X values side by side, and each bar reaches from 0 to the point's Y.</summary>
        Private Function ColumnRect(ByVal area As ChartArea, ByVal s As Series, ByVal p As DataPoint) As RectangleF
            Dim columns As New List(Of Series)
            For Each other As Series In Series
                If other.ChartType = SeriesChartType.Column AndAlso AreaOf(other) Is area Then columns.Add(other)
            Next
            Dim xAxis As Axis = XAxisOf(area, s), yAxis As Axis = YAxisOf(area, s)
            Dim spacing As Double = ColumnSpacing(area)
            Dim slot As Double = Math.Abs(xAxis.ToPixel(p.XValue + spacing) - xAxis.ToPixel(p.XValue)) * 0.8
            Dim w As Double = slot / columns.Count
            Dim left As Double = xAxis.ToPixel(p.XValue) - slot / 2 + columns.IndexOf(s) * w
            Dim baseValue As Double = Math.Max(yAxis.Unscale(yAxis.ViewMin), Math.Min(yAxis.Unscale(yAxis.ViewMax), 0))
            Dim y0 As Double = yAxis.ToPixel(baseValue), y1 As Double = yAxis.ToPixel(p.YValues(0))
            If Double.IsNaN(left) OrElse Double.IsNaN(y0) OrElse Double.IsNaN(y1) OrElse Double.IsInfinity(y1) Then Return RectangleF.Empty
            ' GDI+ cannot draw at coordinates far outside the image.
            Dim right As Double = Math.Min(100000.0, left + w)
            left = Math.Max(-100000.0, left)
            y1 = Math.Max(-100000.0, Math.Min(100000.0, y1))
            Return New RectangleF(CSng(left), CSng(Math.Min(y0, y1)), CSng(Math.Max(0, right - left)), CSng(Math.Abs(y1 - y0)))
        End Function

        Private Shared Function Distance(ByVal a As PointF, ByVal b As PointF) As Double
            Return Math.Sqrt((a.X - b.X) ^ 2 + (a.Y - b.Y) ^ 2)
        End Function

        Private Shared Function SegmentDistance(ByVal p As PointF, ByVal a As PointF, ByVal b As PointF) As Double
            Dim dx As Double = b.X - a.X, dy As Double = b.Y - a.Y
            Dim lengthSquared As Double = dx * dx + dy * dy
            If lengthSquared = 0 Then Return Distance(p, a)
            Dim t As Double = Math.Max(0, Math.Min(1, ((p.X - a.X) * dx + (p.Y - a.Y) * dy) / lengthSquared))
            Return Distance(p, New PointF(CSng(a.X + t * dx), CSng(a.Y + t * dy)))
        End Function

        Private Function SeriesColor(ByVal s As Series) As Color
            If Not s.Color.IsEmpty Then Return s.Color
            Return Palette(Math.Max(0, Series.IndexOf(s)) Mod Palette.Length)
        End Function

        Private Shared Function MakePen(ByVal color As Color, ByVal width As Single, ByVal style As ChartDashStyle) As Pen
            Dim pen As New Pen(color, Math.Max(1, width))
            Select Case style
                Case ChartDashStyle.Dash
                    pen.DashStyle = DashStyle.Dash
                Case ChartDashStyle.Dot
                    pen.DashStyle = DashStyle.Dot
                Case ChartDashStyle.DashDotDot
                    pen.DashStyle = DashStyle.DashDotDot
            End Select
            Return pen
        End Function

        Private Shared Function Paints(ByVal color As Color) As Boolean
            Return Not color.IsEmpty AndAlso color.A > 0
        End Function

        ''' <summary>One line of a legend: a series, or a custom item.</summary>
        Private Class LegendRow
            Public Text As String
            Public Series As Series
            Public Item As LegendItem
        End Class

        ''' <summary>The first legend lists the series shown in legends; every legend lists its
        ''' custom items, their text cells joined.</summary>
        Private Function LegendRows(ByVal legend As Legend, ByVal withSeries As Boolean) As List(Of LegendRow)
            Dim rows As New List(Of LegendRow)
            If withSeries Then
                For Each s As Series In Series
                    If s.IsVisibleInLegend Then rows.Add(New LegendRow With {.Text = s.Name, .Series = s})
                Next
            End If
            For Each item As LegendItem In legend.CustomItems
                Dim texts As New List(Of String)
                For Each cell As LegendCell In item.Cells
                    If cell.CellType = LegendCellType.Text Then texts.Add(cell.Text)
                Next
                rows.Add(New LegendRow With {.Text = String.Join(" ", texts), .Item = item})
            Next
            Return rows
        End Function

        ' ---- Painting ----

        ''' <summary>Lays the chart out in bounds and paints it there.</summary>
        Friend Sub PaintChart(ByVal g As Graphics, ByVal bounds As Rectangle)
            Arrange(g, bounds)
            If BackGradientStyle = GradientStyle.DiagonalLeft AndAlso Paints(BackSecondaryColor) AndAlso bounds.Width > 0 AndAlso bounds.Height > 0 Then
                Using brush As New LinearGradientBrush(bounds, BackColor, BackSecondaryColor, 45.0F)
                    g.FillRectangle(brush, bounds)
                End Using
            Else
                Using brush As New SolidBrush(BackColor)
                    g.FillRectangle(brush, bounds)
                End Using
            End If
            For Each area As ChartArea In ChartAreas
                PaintArea(g, area)
            Next
            For i As Integer = 0 To Legends.Count - 1
                PaintLegend(g, Legends(i), i = 0)
            Next
            For Each t As Title In Titles
                Using brush As New SolidBrush(t.ForeColor), format As New StringFormat()
                    format.Alignment = StringAlignment.Center
                    If t.Alignment = ContentAlignment.TopLeft OrElse t.Alignment = ContentAlignment.MiddleLeft OrElse t.Alignment = ContentAlignment.BottomLeft Then format.Alignment = StringAlignment.Near
                    If t.Alignment = ContentAlignment.TopRight OrElse t.Alignment = ContentAlignment.MiddleRight OrElse t.Alignment = ContentAlignment.BottomRight Then format.Alignment = StringAlignment.Far
                    g.DrawString(t.Text, t.Font, brush, t.Bounds, format)
                End Using
            Next
            If BorderlineDashStyle <> ChartDashStyle.NotSet AndAlso BorderlineWidth > 0 AndAlso Paints(BorderlineColor) Then
                Using pen As Pen = MakePen(BorderlineColor, BorderlineWidth, BorderlineDashStyle)
                    g.DrawRectangle(pen, bounds.X, bounds.Y, bounds.Width - 1, bounds.Height - 1)
                End Using
            End If
        End Sub

        Private Sub PaintArea(ByVal g As Graphics, ByVal area As ChartArea)
            Dim plot As RectangleF = area.PlotRect
            If Paints(area.BackColor) Then
                Using brush As New SolidBrush(area.BackColor)
                    g.FillRectangle(brush, plot)
                End Using
            End If
            For Each axis As Axis In area.Axes()
                If Not axis.Shown Then Continue For
                PaintGrid(g, axis, axis.MinorGrid, If(axis.MinorGrid.Interval > 0, axis.MinorGrid.Interval, axis.LabelStep / 5))
                PaintGrid(g, axis, axis.MajorGrid, If(axis.MajorGrid.Interval > 0, axis.MajorGrid.Interval, axis.LabelStep))
            Next
            Dim state As GraphicsState = g.Save()
            g.SetClip(RectangleF.Inflate(plot, 1, 1))
            g.SmoothingMode = SmoothingMode.AntiAlias
            For Each s As Series In Series
                If AreaOf(s) Is area Then PaintSeries(g, area, s)
            Next
            g.Restore(state)
            For Each s As Series In Series
                If AreaOf(s) Is area Then PaintLabels(g, area, s)
            Next
            For Each axis As Axis In area.Axes()
                If axis.Shown Then PaintAxis(g, axis)
            Next
            PaintCursor(g, area.CursorX, area.AxisX, True)
            PaintCursor(g, area.CursorY, area.AxisY, False)
            If _selectionArea Is area Then
                Dim x0 As Single = plot.Left, x1 As Single = plot.Right, y0 As Single = plot.Top, y1 As Single = plot.Bottom
                If area.CursorX.IsUserSelectionEnabled Then
                    x0 = Math.Max(plot.Left, Math.Min(_selectionStart.X, _selectionEnd.X))
                    x1 = Math.Min(plot.Right, Math.Max(_selectionStart.X, _selectionEnd.X))
                End If
                If area.CursorY.IsUserSelectionEnabled Then
                    y0 = Math.Max(plot.Top, Math.Min(_selectionStart.Y, _selectionEnd.Y))
                    y1 = Math.Min(plot.Bottom, Math.Max(_selectionStart.Y, _selectionEnd.Y))
                End If
                Using brush As New SolidBrush(Color.FromArgb(60, Color.LightSteelBlue))
                    g.FillRectangle(brush, x0, y0, Math.Max(0, x1 - x0), Math.Max(0, y1 - y0))
                End Using
            End If
        End Sub

        ''' <summary>Lines across the plot at the steps of a grid.</summary>
        Private Shared Sub PaintGrid(ByVal g As Graphics, ByVal axis As Axis, ByVal grid As Grid, ByVal interval As Double)
            If Not grid.Enabled OrElse Not Paints(grid.LineColor) Then Return
            Dim plot As RectangleF = axis.Area.PlotRect
            Using pen As Pen = MakePen(grid.LineColor, 1, grid.LineDashStyle)
                For Each v As Double In axis.Steps(interval)
                    Dim px As Single = CSng(axis.ScaledToPixel(v))
                    If axis.IsX Then
                        g.DrawLine(pen, px, plot.Top, px, plot.Bottom)
                    Else
                        g.DrawLine(pen, plot.Left, px, plot.Right, px)
                    End If
                Next
            End Using
        End Sub

        ''' <summary>The axis line, its tick marks, labels and title, on its side of the plot:
        ''' X below, X2 above, Y left, Y2 right.</summary>
        Private Sub PaintAxis(ByVal g As Graphics, ByVal axis As Axis)
            Dim plot As RectangleF = axis.Area.PlotRect
            ' Position of the axis line across the axis, and the direction away from the plot.
            Dim at As Single, outward As Single
            If axis.IsX Then
                at = If(axis.IsSecondary, plot.Top, plot.Bottom)
                outward = If(axis.IsSecondary, -1, 1)
            Else
                at = If(axis.IsSecondary, plot.Right, plot.Left)
                outward = If(axis.IsSecondary, 1, -1)
            End If
            If axis.LineWidth > 0 AndAlso Paints(axis.LineColor) Then
                Using pen As New Pen(axis.LineColor, axis.LineWidth)
                    If axis.IsX Then
                        g.DrawLine(pen, plot.Left, at, plot.Right, at)
                    Else
                        g.DrawLine(pen, at, plot.Top, at, plot.Bottom)
                    End If
                End Using
            End If
            PaintTicks(g, axis, axis.MajorTickMark, If(axis.MajorTickMark.Interval > 0, axis.MajorTickMark.Interval, axis.LabelStep), at, outward)
            PaintTicks(g, axis, axis.MinorTickMark, If(axis.MinorTickMark.Interval > 0, axis.MinorTickMark.Interval, axis.LabelStep / 5), at, outward)
            Dim offset As Single = OuterTick(axis) + 1
            Dim labelWidthUsed As Single = If(axis.IsX, axis.LabelStyle.Font.GetHeight(g), LabelWidth(g, axis))
            Using brush As New SolidBrush(axis.LabelStyle.ForeColor), format As New StringFormat()
                For Each v As Double In axis.Steps(axis.LabelStep)
                    Dim text As String = axis.FormatLabel(axis.Unscale(v))
                    Dim px As Single = CSng(axis.ScaledToPixel(v))
                    Dim size As SizeF = g.MeasureString(text, axis.LabelStyle.Font)
                    Dim x, y As Single
                    If axis.IsX Then
                        x = px - size.Width / 2
                        y = If(outward > 0, at + offset, at - offset - size.Height)
                    Else
                        x = If(outward > 0, at + offset, at - offset - size.Width)
                        y = px - size.Height / 2
                    End If
                    g.DrawString(text, axis.LabelStyle.Font, brush, x, y)
                Next
            End Using
            If axis.Title = "" Then Return
            Dim titleAt As Single = at + outward * (offset + labelWidthUsed + 1)
            Dim titleHeight As Single = axis.TitleFont.GetHeight(g)
            Dim state As GraphicsState = g.Save()
            Using brush As New SolidBrush(axis.TitleForeColor), format As New StringFormat()
                format.Alignment = StringAlignment.Center
                If axis.IsX Then
                    Dim y As Single = If(outward > 0, titleAt, titleAt - titleHeight)
                    g.DrawString(axis.Title, axis.TitleFont, brush, New RectangleF(plot.Left, y, plot.Width, titleHeight + 2), format)
                Else
                    ' Left titles read upward, right titles downward; both face the plot's middle.
                    Dim x As Single = If(outward > 0, titleAt + titleHeight, titleAt - titleHeight)
                    g.TranslateTransform(x, plot.Top + plot.Height / 2)
                    g.RotateTransform(If(outward > 0, 90, -90))
                    g.DrawString(axis.Title, axis.TitleFont, brush, New RectangleF(-plot.Height / 2, 0, plot.Height, titleHeight + 2), format)
                End If
            End Using
            g.Restore(state)
        End Sub

        Private Shared Sub PaintTicks(ByVal g As Graphics, ByVal axis As Axis, ByVal tick As TickMark, ByVal interval As Double, ByVal at As Single, ByVal outward As Single)
            If Not tick.Enabled OrElse tick.TickMarkStyle = TickMarkStyle.None OrElse Not Paints(tick.LineColor) Then Return
            Dim length As Single = TickLength(axis) * If(tick.TickMarkStyle = TickMarkStyle.InsideArea, -outward, outward)
            If Not tick.Equals(axis.MajorTickMark) Then length /= 2
            Using pen As New Pen(tick.LineColor)
                For Each v As Double In axis.Steps(interval)
                    Dim px As Single = CSng(axis.ScaledToPixel(v))
                    If axis.IsX Then
                        g.DrawLine(pen, px, at, px, at + length)
                    Else
                        g.DrawLine(pen, at, px, at + length, px)
                    End If
                Next
            End Using
        End Sub

        ''' <summary>Columns as bars, lines and splines as straight segments between points (each
        ''' segment in its end point's colour), markers where set (always for Point series).</summary>
        Private Sub PaintSeries(ByVal g As Graphics, ByVal area As ChartArea, ByVal s As Series)
            Dim color As Color = SeriesColor(s)
            If s.ChartType = SeriesChartType.Column Then
                For Each p As DataPoint In s.Points
                    Dim bar As RectangleF = ColumnRect(area, s, p)
                    If bar.IsEmpty Then Continue For
                    Using brush As New SolidBrush(If(p.Color.IsEmpty, color, p.Color))
                        g.FillRectangle(brush, bar)
                    End Using
                    If Paints(s.BorderColor) AndAlso s.BorderWidth > 0 Then
                        Using pen As Pen = MakePen(s.BorderColor, s.BorderWidth, s.BorderDashStyle)
                            g.DrawRectangle(pen, bar.X, bar.Y, bar.Width, bar.Height)
                        End Using
                    End If
                Next
                Return
            End If
            If IsLineType(s.ChartType) AndAlso s.BorderWidth > 0 Then
                Using pen As Pen = MakePen(color, s.BorderWidth, s.BorderDashStyle)
                    Dim previous As PointF, hasPrevious As Boolean
                    For Each p As DataPoint In s.Points
                        Dim pt As PointF
                        If Not PixelOf(area, s, p, pt) Then
                            hasPrevious = False
                            Continue For
                        End If
                        If hasPrevious Then
                            If p.Color.IsEmpty Then
                                g.DrawLine(pen, previous, pt)
                            Else
                                Using own As Pen = MakePen(p.Color, s.BorderWidth, s.BorderDashStyle)
                                    g.DrawLine(own, previous, pt)
                                End Using
                            End If
                        End If
                        previous = pt
                        hasPrevious = True
                    Next
                End Using
            End If
            Dim style As MarkerStyle = s.MarkerStyle
            If style = MarkerStyle.None AndAlso s.ChartType = SeriesChartType.Point Then style = MarkerStyle.Circle
            If style = MarkerStyle.None OrElse s.MarkerSize <= 0 Then Return
            For Each p As DataPoint In s.Points
                Dim pt As PointF
                If PixelOf(area, s, p, pt) Then PaintMarker(g, style, pt, s.MarkerSize, If(p.Color.IsEmpty, color, p.Color))
            Next
        End Sub

        Private Shared Sub PaintMarker(ByVal g As Graphics, ByVal style As MarkerStyle, ByVal center As PointF, ByVal size As Integer, ByVal color As Color)
            Dim half As Single = size / 2.0F
            Using brush As New SolidBrush(color)
                Select Case style
                    Case MarkerStyle.Square
                        g.FillRectangle(brush, center.X - half, center.Y - half, size, size)
                    Case MarkerStyle.Circle
                        g.FillEllipse(brush, center.X - half, center.Y - half, size, size)
                    Case MarkerStyle.Triangle
                        g.FillPolygon(brush, {New PointF(center.X, center.Y - half), New PointF(center.X + half, center.Y + half), New PointF(center.X - half, center.Y + half)})
                End Select
            End Using
        End Sub

        ''' <summary>Each point's Label above it (above or below a column's end), in the point's
        ''' label colour, else the series'.</summary>
        Private Sub PaintLabels(ByVal g As Graphics, ByVal area As ChartArea, ByVal s As Series)
            For Each p As DataPoint In s.Points
                If String.IsNullOrEmpty(p.Label) Then Continue For
                Dim pt As PointF
                Dim size As SizeF = g.MeasureString(p.Label, s.Font)
                Dim top As Single
                If s.ChartType = SeriesChartType.Column Then
                    Dim bar As RectangleF = ColumnRect(area, s, p)
                    If bar.IsEmpty Then Continue For
                    pt = New PointF(bar.X + bar.Width / 2, bar.Top)
                    top = If(p.YValues(0) >= 0, bar.Top - size.Height, bar.Bottom)
                Else
                    If Not PixelOf(area, s, p, pt) Then Continue For
                    top = pt.Y - Math.Max(0, s.MarkerSize) / 2.0F - 1 - size.Height
                End If
                If Not area.PlotRect.Contains(pt.X, Math.Min(area.PlotRect.Bottom, Math.Max(area.PlotRect.Top, pt.Y))) Then Continue For
                Dim box As New RectangleF(pt.X - size.Width / 2, top, size.Width, size.Height)
                If Paints(s.LabelBackColor) Then
                    Using back As New SolidBrush(s.LabelBackColor)
                        g.FillRectangle(back, box)
                    End Using
                End If
                Dim color As Color = If(Not p.LabelForeColor.IsEmpty, p.LabelForeColor, If(Not s.LabelForeColor.IsEmpty, s.LabelForeColor, Color.Black))
                Using brush As New SolidBrush(color)
                    g.DrawString(p.Label, s.Font, brush, box.Location)
                End Using
            Next
        End Sub

        ''' <summary>CursorX as a vertical line at its X value, CursorY as a horizontal one.</summary>
        Private Shared Sub PaintCursor(ByVal g As Graphics, ByVal cursor As Cursor, ByVal axis As Axis, ByVal isX As Boolean)
            If Double.IsNaN(cursor.Position) OrElse cursor.LineWidth <= 0 OrElse Not Paints(cursor.LineColor) Then Return
            Dim v As Double = axis.Scale(cursor.Position)
            If Not (v >= axis.ViewMin AndAlso v <= axis.ViewMax) Then Return
            Dim plot As RectangleF = axis.Area.PlotRect
            Dim px As Single = CSng(axis.ScaledToPixel(v))
            Using pen As New Pen(cursor.LineColor, cursor.LineWidth)
                If isX Then
                    g.DrawLine(pen, px, plot.Top, px, plot.Bottom)
                Else
                    g.DrawLine(pen, plot.Left, px, plot.Right, px)
                End If
            End Using
        End Sub

        Private Sub PaintLegend(ByVal g As Graphics, ByVal legend As Legend, ByVal withSeries As Boolean)
            Dim b As RectangleF = legend.Bounds
            If b.IsEmpty Then Return
            If Paints(legend.BackColor) Then
                Using brush As New SolidBrush(legend.BackColor)
                    g.FillRectangle(brush, b)
                End Using
            End If
            Dim lineHeight As Single = legend.Font.GetHeight(g) + 2
            Dim y As Single = b.Y + 2
            If legend.Title <> "" Then
                Using brush As New SolidBrush(legend.TitleForeColor), format As New StringFormat()
                    format.Alignment = StringAlignment.Center
                    g.DrawString(legend.Title, legend.Font, brush, New RectangleF(b.X, y, b.Width, lineHeight), format)
                End Using
                y += lineHeight
            End If
            Using textBrush As New SolidBrush(legend.ForeColor)
                For Each row As LegendRow In LegendRows(legend, withSeries)
                    If y + lineHeight > b.Bottom + 1 Then Exit For
                    Dim symbol As New RectangleF(b.X + 4, y + 2, 20, lineHeight - 4)
                    If row.Series IsNot Nothing Then
                        Dim color As Color = SeriesColor(row.Series)
                        If IsLineType(row.Series.ChartType) Then
                            Using pen As Pen = MakePen(color, row.Series.BorderWidth, row.Series.BorderDashStyle)
                                g.DrawLine(pen, symbol.Left, symbol.Y + symbol.Height / 2, symbol.Right, symbol.Y + symbol.Height / 2)
                            End Using
                            If row.Series.MarkerStyle <> MarkerStyle.None AndAlso row.Series.MarkerSize > 0 Then
                                PaintMarker(g, row.Series.MarkerStyle, New PointF(symbol.X + symbol.Width / 2, symbol.Y + symbol.Height / 2), row.Series.MarkerSize, color)
                            End If
                        ElseIf row.Series.ChartType = SeriesChartType.Point Then
                            Dim style As MarkerStyle = If(row.Series.MarkerStyle = MarkerStyle.None, MarkerStyle.Circle, row.Series.MarkerStyle)
                            PaintMarker(g, style, New PointF(symbol.X + symbol.Width / 2, symbol.Y + symbol.Height / 2), Math.Max(row.Series.MarkerSize, 5), color)
                        Else
                            Using brush As New SolidBrush(color)
                                g.FillRectangle(brush, symbol)
                            End Using
                        End If
                    Else
                        Using brush As New SolidBrush(row.Item.Color)
                            g.FillRectangle(brush, symbol)
                        End Using
                        If Paints(row.Item.BorderColor) Then
                            Using pen As New Pen(row.Item.BorderColor)
                                g.DrawRectangle(pen, symbol.X, symbol.Y, symbol.Width, symbol.Height)
                            End Using
                        End If
                    End If
                    g.DrawString(row.Text, legend.Font, textBrush, b.X + 28, y)
                    y += lineHeight
                Next
            End Using
        End Sub

    End Class

End Namespace
