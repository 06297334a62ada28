' The members HistorianAnalytics calls that neither copy of the class holds, written from their
' callers, and 004's plot_chart and range pick (004_CaldeZo/src/CaldeZo/HistorianAnalytics.Chart.vb)
' under this copy's names.
' A log file, <date in CachedText489 form><CachedText447> in the folder of the chosen file, holds
' one scan a line, its fields split by CachedText508 as in the data sets WriteDataSet writes: the
' scan number, the time of the scan in seconds after midnight of the file's date, then the values
' recorded; field k is the variable of plot mode k (SelectedMethod, 2 to 27).
Imports System.Globalization
Imports System.IO
Imports System.Windows.Forms.DataVisualization.Charting
Imports App.Calculation
Imports App.Resources

Partial Public Class HistorianAnalytics

    Public Sub plot_chart()
        Dim jnet_out As Double
        Dim opcase(20) As Char
        ' This assignment replaces the 21-element array, so the length of opcase follows the text
        ' box.
        opcase = CType(TextField21.Text, Char())
        Dim opcase1 As Char() = CType(TextField21.Text, Char())
        Dim StrArea As String = StringTable.EmptyText()
        Dim ax As Axis

        ' CurrentIteration divides the column 1 value to give the x position in the chosen unit: 1,
        ' 60, 3600 or 86400. For example, 7200 with index 2 plots at 2. An unmatched index keeps
        ' the previous divisor.
        If SelectorCombo1.SelectedIndex = 0 Then
            CurrentIteration = 1
            StrArea = StringTable.SecondsText()
        End If

        If SelectorCombo1.SelectedIndex = 1 Then
            CurrentIteration = 60
            StrArea = StringTable.MinutesText()
        End If

        If SelectorCombo1.SelectedIndex = 2 Then
            CurrentIteration = 3600
            StrArea = StringTable.HoursText()
        End If

        If SelectorCombo1.SelectedIndex = 3 Then
            CurrentIteration = 86400
            StrArea = StringTable.DaysText()
        End If

        Chart1.ChartAreas(0).AxisX.IsStartedFromZero = True
        ax = Chart1.ChartAreas(0).AxisX
        ax.LabelStyle.Format = StringTable.TimeAxisFormat()
        ax.Title = StrConv(StringTable.TimeAxisTitle() + StrArea, VbStrConv.Uppercase, 0)
        ax = Chart1.ChartAreas(0).AxisY
        ax.LabelStyle.Format = StringTable.ValueAxisFormat()
        ' All axis limits and series filling happen only when channel 10's name differs from
        ' EmptyText. Otherwise the chart is left untouched.
        If LabelNames(10) <> StringTable.EmptyText() Then
            ' Modes 2 and 4 use unit 1, modes 3 and 5 use unit 2, and any other mode shows the
            ' bare channel name.
            If SelectedMethod = 2 Or SelectedMethod = 4 Then ax.Title = StrConv(LabelNames(10) + StringTable.CachedText74() + ParameterNames(1), VbStrConv.Uppercase, 0) Else If SelectedMethod = 5 Or SelectedMethod = 3 Then ax.Title = StrConv(LabelNames(10) + StringTable.CachedText74() + ParameterNames(2), VbStrConv.Uppercase, 0) Else ax.Title = StrConv(LabelNames(10), VbStrConv.Uppercase, 0)
            Chart1.ChartAreas(0).AxisX.Minimum = 0.0F
            ax = Nothing

            If OptionCheck1.Checked = False Then

                If TextField9.Text <> StringTable.EmptyText() And TextField10.Text <> StringTable.EmptyText() AndAlso IsNumeric(TextField9.Text) AndAlso IsNumeric(TextField10.Text) Then
                    ' If the maximum is not greater than the minimum, the method returns before
                    ' any series is cleared or refilled, so the previous points stay on the chart.
                    If CDbl(TextField10.Text) > CDbl(TextField9.Text) Then

                        If TextField9.Text <> StringTable.EmptyText() Then Chart1.ChartAreas(0).AxisY.Minimum = CDbl(TextField9.Text)

                        If TextField10.Text <> StringTable.EmptyText() Then Chart1.ChartAreas(0).AxisY.Maximum = CDbl(TextField10.Text)

                    Else
                        Exit Sub
                    End If
                End If
            End If

            ' Each series is created on first use and cleared on later calls, so plot_chart can
            ' run repeatedly without duplicating series or points.
            If Chart1.Series.IsUniqueName(StringTable.CachedText472()) Then
                Chart1.Series.Add(StringTable.CachedText472())
                Chart1.Series(StringTable.CachedText472()).ChartType = SeriesChartType.Line
                Chart1.Series(StringTable.CachedText472()).BorderWidth = 2
                Chart1.Series(StringTable.CachedText472()).Color = Color.LightCyan
            Else
                Chart1.Series(StringTable.CachedText472()).Points.Clear()
            End If

            If Chart1.Series.IsUniqueName(StringTable.TimeSeriesName()) Then
                Chart1.Series.Add(StringTable.TimeSeriesName())
                Chart1.Series(StringTable.TimeSeriesName()).ChartType = SeriesChartType.Line
                ' With zero border width this line is not drawn. Its time-typed points on the
                ' secondary X axis still give that axis its scale.
                Chart1.Series(StringTable.TimeSeriesName()).BorderWidth = 0
                Chart1.Series(StringTable.TimeSeriesName()).XValueType = ChartValueType.Time
            Else
                Chart1.Series(StringTable.TimeSeriesName()).Points.Clear()
            End If

            If Chart1.Series.IsUniqueName(StringTable.CachedText441()) Then
                Chart1.Series.Add(StringTable.CachedText441())
                Chart1.Series(StringTable.CachedText441()).ChartType = SeriesChartType.Line
                Chart1.Series(StringTable.CachedText441()).BorderWidth = 2
                Chart1.Series(StringTable.CachedText441()).LabelForeColor = Color.Black

            Else
                Chart1.Series(StringTable.CachedText441()).Points.Clear()
            End If

            If Chart1.Series.IsUniqueName(StringTable.PredictionSeriesName()) Then
                Chart1.Series.Add(StringTable.PredictionSeriesName())
                Chart1.Series(StringTable.PredictionSeriesName()).ChartType = SeriesChartType.Point
                Chart1.Series(StringTable.PredictionSeriesName()).MarkerSize = 2
                Chart1.Series(StringTable.PredictionSeriesName()).MarkerStyle = MarkerStyle.Circle
                Chart1.Series(StringTable.PredictionSeriesName()).LabelForeColor = Color.Aqua
            Else
                Chart1.Series(StringTable.PredictionSeriesName()).Points.Clear()
            End If

            If Chart1.Series.IsUniqueName(StringTable.CachedText475()) Then
                Chart1.Series.Add(StringTable.CachedText475())
                Chart1.Series(StringTable.CachedText475()).ChartType = SeriesChartType.Line
                Chart1.Series(StringTable.CachedText475()).BorderDashStyle = ChartDashStyle.Dot
                Chart1.Series(StringTable.CachedText475()).BorderWidth = 2
                Chart1.Series(StringTable.CachedText475()).LabelForeColor = Color.Blue
            Else
                Chart1.Series(StringTable.CachedText475()).Points.Clear()
            End If

            If MapPredictedTemperatureMenuItem.Checked = True Then

                Chart1.Series(StringTable.CachedText472()).XAxisType = AxisType.Primary
                Chart1.Series(StringTable.CachedText472()).XValueType = ChartValueType.Double
                Chart1.Series(StringTable.CachedText472()).Color = Color.Yellow
                For i = 0 To DatasetTable.Rows.Count - 1
                    ' Column 15 is plotted against the same scaled time as the main series.
                    Chart1.Series(StringTable.CachedText472()).Points.AddXY(CDbl(DatasetTable.Rows(i).Item(1)) / CurrentIteration, CDbl(DatasetTable.Rows(i).Item(15)))

                Next i

            End If
            Chart1.Series(StringTable.CachedText441()).XAxisType = AxisType.Primary
            Chart1.Series(StringTable.CachedText441()).XValueType = ChartValueType.Double

            If AnnTemperatureMenuItem.Checked = True Then

                Chart1.Series(StringTable.PredictionSeriesName()).XAxisType = AxisType.Primary
                Chart1.Series(StringTable.PredictionSeriesName()).XValueType = ChartValueType.Double
                Chart1.Series(StringTable.PredictionSeriesName()).Color = Color.Aqua
                If TextField30.Text <> StringTable.EmptyText() And TextField31.Text <> StringTable.EmptyText() Then
                    ' A parse failure in the comparison above is swallowed here and leaves both Y2
                    ' limits as they were.
                    Try

                        ' An inverted Y2 range, or a limit that cannot be parsed, falls back to
                        ' -100..100 for that bound.
                        If CDbl(TextField31.Text) < CDbl(TextField30.Text) Then
                            Chart1.ChartAreas(0).AxisY2.Minimum = -100.0#
                            Chart1.ChartAreas(0).AxisY2.Maximum = 100.0#
                        Else
                            Try
                                Chart1.ChartAreas(0).AxisY2.Minimum = CDbl(TextField30.Text)
                            Catch exAx2Min As System.Exception
                                Chart1.ChartAreas(0).AxisY2.Minimum = -100.0#
                            End Try
                            Try
                                Chart1.ChartAreas(0).AxisY2.Maximum = CDbl(TextField31.Text)
                            Catch ex As System.Exception
                                Chart1.ChartAreas(0).AxisY2.Maximum = 100.0#
                            End Try
                        End If

                    Catch
                    End Try
                Else
                    If TextField30.Text <> StringTable.EmptyText() Then
                        Try
                            Chart1.ChartAreas(0).AxisY2.Minimum = CDbl(TextField30.Text)
                        Catch
                            Chart1.ChartAreas(0).AxisY2.Minimum = -100.0#
                        End Try
                    Else
                        Chart1.ChartAreas(0).AxisY2.Minimum = -100.0#
                    End If
                    If TextField31.Text <> StringTable.EmptyText() Then
                        Try
                            Chart1.ChartAreas(0).AxisY2.Maximum = CDbl(TextField31.Text)
                        Catch
                            Chart1.ChartAreas(0).AxisY2.Maximum = 100.0#
                        End Try
                    Else
                        Chart1.ChartAreas(0).AxisY2.Maximum = 100.0#
                    End If

                End If

                Chart1.Series(StringTable.CachedText475()).YAxisType = AxisType.Secondary
                Chart1.Series(StringTable.CachedText475()).YValueType = ChartValueType.Double
                Chart1.Series(StringTable.CachedText475()).Color = Color.Blue

                For i = 0 To DatasetTable.Rows.Count - 1
                    If i = 0 Then
                        ' SetOpMode(0) runs before the range test below reads the four limit
                        ' boxes, and only when all four are empty on the first row.
                        If TextField11.Text = StringTable.EmptyText() And TextField12.Text = StringTable.EmptyText() And TextField13.Text = StringTable.EmptyText() And TextField14.Text = StringTable.EmptyText() Then
                            Dim op_mode As Integer = 0
                            SetOpMode(op_mode)
                        End If
                    End If
                    ' Only rows whose column 3 lies within TextField11..TextField12 and whose column 5
                    ' lies within TextField13..TextField14 (both inclusive) get prediction and
                    ' deviation points. Skipped rows leave gaps on the x axis.
                    If (CDbl(TextField11.Text) <= CDbl(DatasetTable.Rows(i).Item(3)) And CDbl(DatasetTable.Rows(i).Item(3)) <= CDbl(TextField12.Text)) And (CDbl(TextField13.Text) <= CDbl(DatasetTable.Rows(i).Item(5)) And CDbl(DatasetTable.Rows(i).Item(5)) <= CDbl(TextField14.Text)) Then
                        Try

                            Dim c_ns As Double = DatasetTable.Rows(i).Item(3)
                            Dim c_ps As Double = DatasetTable.Rows(i).Item(5)
                            Dim f_feed As Double = DatasetTable.Rows(i).Item(5)
                            Dim inven As Double = DatasetTable.Rows(i).Item(11)
                            Dim opcase_valuell As Integer = Len(opcase1)
                            Dim opcase3 As Char() = opcase1
                            Dim opcase_valuell1 As Integer = Len(opcase)

                            ' If this call throws, the row is skipped and no point is added for
                            ' it.
                            jnet_inout(c_ns, c_ps, f_feed, inven, jnet_out, ChartBuilder.MinimumStep, opcase_valuell, opcase3, opcase_valuell1, opcase, Len(opcase1), Len(opcase))
                        Catch ex As Exception
                            Continue For
                        End Try
                        Chart1.Series(StringTable.PredictionSeriesName()).Points.AddXY(CDbl(DatasetTable.Rows(i).Item(1)) / CurrentIteration, jnet_out)
                        ' Deviation is 100 * (predicted - actual) / predicted. For example, a
                        ' prediction of 50 with column 11 at 45 gives 10. A zero prediction gives
                        ' an infinite or NaN Double instead of an exception.
                        Chart1.Series(StringTable.CachedText475()).Points.AddXY(CDbl(DatasetTable.Rows(i).Item(1)) / CurrentIteration, (100.0 * (jnet_out - CDbl(DatasetTable.Rows(i).Item(11))) / jnet_out))
                        ' Axis styling and the deviation label depend on row 0 passing the range
                        ' filter. Points(0) is then the first deviation point.
                        If i = 0 Then
                            Chart1.ChartAreas(0).AxisY2.Title = StringTable.DeviationAxisTitle()
                            Chart1.ChartAreas(0).AxisY2.LineColor = Color.Blue
                            Chart1.ChartAreas(0).AxisY2.TitleForeColor = Color.Blue
                            Chart1.ChartAreas(0).AxisY2.LabelStyle.ForeColor = Color.Blue
                            Chart1.ChartAreas(0).AxisY2.MajorTickMark.LineColor = Color.Blue
                            Chart1.Series(StringTable.CachedText475()).LabelForeColor = Chart1.Series(StringTable.CachedText475()).Color
                            Chart1.Series(StringTable.CachedText475()).Points(0).Label = StringTable.DeviationLabel()
                        End If
                    End If
                Next i
                ' The prediction series may be empty when no row passes the filter, so labelling
                ' its first point can throw.
                Try
                    Chart1.Series(StringTable.PredictionSeriesName()).Points(0).Label = StringTable.PredictionLabel()
                Catch ex As System.Exception
                End Try
            End If
            For i = 0 To DatasetTable.Rows.Count - 1
                Chart1.Series(StringTable.CachedText441()).Points.AddXY(CDbl(DatasetTable.Rows(i).Item(1)) / CurrentIteration, CDbl(DatasetTable.Rows(i).Item(11)))
                ' This label lands on point 0 on every pass, so only the first point carries the
                ' channel name.
                Chart1.Series(StringTable.CachedText441()).Points(0).Label = LabelNames(10)
                Chart1.Series(StringTable.CachedText441()).LabelForeColor = Chart1.Series(StringTable.CachedText441()).Color

            Next i


            Chart1.Series(StringTable.TimeSeriesName()).XAxisType = AxisType.Secondary

            For i = 0 To DatasetTable.Rows.Count - 1
                ' Column 2 is plotted unconverted as the x value, unlike the column 1 series,
                ' which is divided by CurrentIteration.
                Chart1.Series(StringTable.TimeSeriesName()).Points.AddXY(DatasetTable.Rows(i).Item(2), CDbl(DatasetTable.Rows(i).Item(11)))

            Next i

            If InputTextBox1.Text <> StringTable.EmptyText() And InputTextBox3.Text <> StringTable.EmptyText() Then
                For Each dp As DataPoint In Chart1.Series(StringTable.CachedText441()).Points
                    ' Multiplying by CurrentIteration recovers the raw column 1 value. The range
                    ' excludes the start point and includes the end point, matching the test used
                    ' when the end is clicked.
                    If (dp.XValue * CurrentIteration > CDbl(InputTextBox1.Text)) And (dp.XValue * CurrentIteration <= CDbl(InputTextBox3.Text)) Then
                        dp.Color = Color.Red
                        Chart1.Series(StringTable.CachedText441()).LabelForeColor = Color.Red
                        ' Both index boxes must parse to valid point indexes. These labels are
                        ' rewritten once for each highlighted point.
                        Chart1.Series(StringTable.CachedText441()).Points(CInt(InputTextBox4.Text)).Label = StringTable.StartPointLabel() + ReportTextBox.Text
                        Chart1.Series(StringTable.CachedText441()).Points(CInt(InputTextBox5.Text)).Label = StringTable.EndPointLabel() + InputTextBox7.Text
                    End If
                Next

            End If


        End If

    End Sub

    Private Sub HandleChartMouseClick(sender As Object, e As MouseEventArgs) Handles Chart1.MouseClick
        Dim arl As Integer
        arl = 0
        For i = 0 To ItemList1.Items.Count - 1
            If (ItemList1.GetSelected(i) = True) Then
                arl = 1

                Exit For
            End If
        Next
        For i = 0 To ItemList2.Items.Count - 1
            If (ItemList2.GetSelected(i) = True) Then
                arl = 2
                Exit For
            End If
        Next
        ' arl becomes 2 whenever any ItemList2 item is selected, overriding an ItemList1
        ' selection. Only that case handles the click.
        If (arl = 2) Then
            If EfficiencyMenuItem.Checked = True Then
                Dim SELECTED_DP2 As HitTestResult
                SELECTED_DP2 = Chart1.HitTest(e.X, e.Y)
                If (SELECTED_DP2.ChartElementType = ChartElementType.DataPoint) AndAlso SELECTED_DP2.Series IsNot Nothing AndAlso SELECTED_DP2.Series.Name = StringTable.CachedText441() Then
                    If (PlotIndex = 0) Then

                        Chart1.Series(StringTable.CachedText441()).LabelForeColor = System.Drawing.Color.Red
                        ' PointIndex is used directly as a DatasetTable row index. This relies on
                        ' the series holding exactly one point per row, in row order, as the final
                        ' loop of plot_chart adds them.
                        Chart1.Series(StringTable.CachedText441()).Points(SELECTED_DP2.PointIndex).Label = StringTable.StartPointLabel() & DatasetTable.Rows(SELECTED_DP2.PointIndex).Item(2)
                        InputTextBox4.Text = CStr(SELECTED_DP2.PointIndex)
                        InputTextBox1.Text = CStr(DatasetTable.Rows(SELECTED_DP2.PointIndex).Item(1))
                        ReportTextBox.Text = CStr(DatasetTable.Rows(SELECTED_DP2.PointIndex).Item(2))
                        StartToolStripMenuItem.Visible = True
                        StartToolStripMenuItem.Text = StringTable.StartItemText() & DatasetTable.Rows(SELECTED_DP2.PointIndex).Item(2) & StringTable.RowNumberText() & CStr(SELECTED_DP2.PointIndex + 1) & StringTable.CachedText452()
                        ToolStripSeparator5.Visible = True

                    End If
                    If (PlotIndex = 1) Then
                        For Each dp3 As DataPoint In Chart1.Series(StringTable.CachedText441()).Points
                            Chart1.Series(StringTable.CachedText441()).LabelForeColor = System.Drawing.Color.Red

                            ' End fields are set only if some point lies after the start and at or
                            ' before the clicked row. Clicking at or before the start leaves them
                            ' unchanged, yet PlotIndex still advances.
                            If dp3.XValue * CurrentIteration > CDbl(InputTextBox1.Text) And dp3.XValue * CurrentIteration <= CDbl(DatasetTable.Rows(SELECTED_DP2.PointIndex).Item(1)) Then
                                dp3.Color = Color.Red

                                Chart1.Series(StringTable.CachedText441()).Points(SELECTED_DP2.PointIndex).Label = StringTable.EndPointLabel() & DatasetTable.Rows(SELECTED_DP2.PointIndex).Item(2)
                                InputTextBox5.Text = CStr(SELECTED_DP2.PointIndex)
                                InputTextBox3.Text = CStr(DatasetTable.Rows(SELECTED_DP2.PointIndex).Item(1))
                                InputTextBox7.Text = CStr(DatasetTable.Rows(SELECTED_DP2.PointIndex).Item(2))
                                EndToolStripMenuItem.Visible = True
                                EndToolStripMenuItem.Text = StringTable.EndItemText() & DatasetTable.Rows(SELECTED_DP2.PointIndex).Item(2) & StringTable.RowNumberText() & CStr(SELECTED_DP2.PointIndex + 1) & StringTable.CachedText452()
                                ViewTrainingDatasetToolStripMenuItem.Enabled = True
                                ViewMinMaxRangesToolStripMenuItem.Enabled = True
                            End If
                        Next
                        ' Statistics load only once an end point has been recorded.
                        If InputTextBox5.Text <> StringTable.EmptyText() Then
                            PrepareStatistics()
                        End If
                        Dim cp As New Point(CInt(Chart1.ChartAreas(0).AxisX.ValueToPixelPosition(CDbl(DatasetTable.Rows(SELECTED_DP2.PointIndex).Item(1)) / CurrentIteration)), e.Y)
                        ' An interval of 0 lets the cursor sit at any position rather than
                        ' snapping.
                        Chart1.ChartAreas(0).CursorX.Interval = 0
                        Chart1.ChartAreas(0).CursorX.LineColor = System.Drawing.Color.LightGreen
                        Chart1.ChartAreas(0).CursorX.LineWidth = 2
                        Chart1.ChartAreas(0).CursorX.IsUserEnabled = True
                        Chart1.ChartAreas(0).CursorX.SetCursorPixelPosition(cp, True)
                    End If
                    ' This counts every data-point hit on the main series. It is 0 for the start pick and 1 for the
                    ' end pick; from 2 on, clicks change nothing here (reset starts a new pick).
                    PlotIndex += 1
                End If
            End If
        End If

    End Sub

    ' The network's input ranges for plot_chart when TextField11-14 are empty (004's SetOpMode):
    ' the least and greatest of columns 3 and 5 over the picked rows, or over all rows before a
    ' range is picked.
    Private Sub SetOpMode(ByRef mode As Integer)
        Dim rows = DatasetTable.Rows.Cast(Of DataRow)()
        If InputTextBox4.Text <> StringTable.EmptyText() And InputTextBox5.Text <> StringTable.EmptyText() Then
            rows = rows.Skip(CInt(InputTextBox4.Text)).Take(CInt(InputTextBox5.Text) - CInt(InputTextBox4.Text) + 1)
        End If
        TextField11.Text = rows.Min(Function(r) CDbl(r(3)))
        TextField12.Text = rows.Max(Function(r) CDbl(r(3)))
        TextField13.Text = rows.Min(Function(r) CDbl(r(5)))
        TextField14.Text = rows.Max(Function(r) CDbl(r(5)))
    End Sub

    ' Empties the data table and the chart's series before logs are read again, and drops the
    ' picked range, whose row numbers no longer hold. Declared here, the calls no longer bind to
    ' VB's FileSystem.Reset.
    Private Sub reset()
        DatasetTable.Rows.Clear()
        For Each s As Series In Chart1.Series
            s.Points.Clear()
        Next
        InputTextBox1.Text = StringTable.EmptyText()
        InputTextBox3.Text = StringTable.EmptyText()
        InputTextBox4.Text = StringTable.EmptyText()
        InputTextBox5.Text = StringTable.EmptyText()
        ReportTextBox.Text = StringTable.EmptyText()
        InputTextBox7.Text = StringTable.EmptyText()
        PlotIndex = 0
    End Sub

    ' Names the variables after the plot modes' menu items, column c + 1 under LabelNames(c) and
    ' column 11 under the chosen mode's, then reads afresh the logs selected in ItemList1 (004's
    ' InitChartSeries).
    Private Sub ReloadView()
        Dim modes As New Dictionary(Of Integer, ToolStripMenuItem) From {
            {2, PinMenuItem}, {3, TinMenuItem}, {4, PoutMenuItem}, {5, ToutMenuItem}, {6, OrificeDpMenuItem},
            {7, SpeedMenuItem}, {9, PowerMenuItem}, {10, EfficiencyMenuItem}, {14, VolumeFlowMenuItem},
            {15, MolWeightMenuItem}, {19, MapPredictedEfficiencyMenuItem}, {23, MapPredictedPowerMenuItem},
            {25, MapDeviationEfficiencyMenuItem}, {27, MapDeviationTemperatureMenuItem}}
        For c = 0 To 15
            LabelNames(c) = If(modes.ContainsKey(c + 1), modes(c + 1).Text, StringTable.EmptyText())
        Next
        LabelNames(10) = modes(SelectedMethod).Text
        reset()
        timedateseparator()
    End Sub

    Private Sub UpdateAnalysisView()
        ReloadView()
    End Sub

    ' Reads the logs selected in ItemList1 into the data table (004's Load_signal_btn).
    Private Sub timedateseparator()
        Dim count As Integer = DatasetTable.Rows.Count
        Dim firstDate, firstTime As String
        For Each item As String In ItemList1.SelectedItems
            Dim previous As Integer = count - 1
            Read_sampling_data(Path.GetDirectoryName(ChartBuilder.FirstLabelText) & StringTable.CachedText446() & item & StringTable.CachedText447(), previous, count, firstDate, firstTime)
        Next
    End Sub

    ' Appends the scans of one log to the data table: column 0 the row number (count, which goes
    ' up by one a row; previous ends as the last row's), 1 the seconds since the table's first
    ' scan, 2 the scan's date and time, 3 to 15 the log's fields 3 to 15 but 11 the field of the
    ' plotted mode. InputTextBox6 and InputTextBox2 show the first and last scan of the table,
    ' calibrationDate and calibrationTime the date and time of the log's first scan.
    Private Sub Read_sampling_data(path As String, ByRef previous As Integer, ByRef count As Integer, ByRef calibrationDate As String, ByRef calibrationTime As String)
        If DatasetTable.Columns.Count = 0 Then
            For c = 0 To 15
                DatasetTable.Columns.Add(Nothing, If(c = 2, GetType(Date), GetType(Double)))
            Next
        End If
        Dim day As Date = Date.ParseExact(Replace(IO.Path.GetFileName(path), StringTable.CachedText447(), StringTable.EmptyText()), StringTable.CachedText489(), DateTimeFormatInfo.InvariantInfo)
        Dim first As Boolean = True
        For Each line As String In File.ReadAllLines(path)
            If line.Trim() = StringTable.EmptyText() Then Continue For
            Dim fields() As String = Split(line, StringTable.CachedText508())
            Dim scan As Date = day.AddSeconds(Double.Parse(fields(1), CultureInfo.InvariantCulture))
            Dim row As DataRow = DatasetTable.NewRow()
            row(0) = count
            row(1) = If(count = 0, 0.0, (scan - CDate(DatasetTable.Rows(0)(2))).TotalSeconds)
            row(2) = scan
            For c = 3 To 15
                row(c) = Double.Parse(fields(If(c = 11, SelectedMethod, c)), CultureInfo.InvariantCulture)
            Next
            DatasetTable.Rows.Add(row)
            If count = 0 Then InputTextBox6.Text = CStr(scan)
            If first Then
                calibrationDate = scan.ToShortDateString()
                calibrationTime = scan.ToLongTimeString()
                first = False
            End If
            InputTextBox2.Text = CStr(scan)
            previous = count
            count += 1
        Next
    End Sub

    ' Trains the network of section ChartBuilder.MinimumStep on the picked rows (004's
    ' test_train) with the inputs in the order plot_chart evaluates it (columns 3, 5, 5; column
    ' 11, the output, is not an input) and the settings of ANN_Settings; train_ann saves it in the
    ' log folder, TextField21. The data set's number, TextField28, is the network's guid.
    Private Sub Wait()
        Dim first As Integer = CInt(InputTextBox4.Text)
        Dim ntrain As Integer = CInt(InputTextBox5.Text) - first + 1
        Dim in1(ntrain - 1), in2(ntrain - 1), in3(ntrain - 1), in4(ntrain - 1), out1(ntrain - 1) As Double
        For k = 0 To ntrain - 1
            in1(k) = DatasetTable.Rows(first + k)(3)
            in2(k) = DatasetTable.Rows(first + k)(5)
            in3(k) = DatasetTable.Rows(first + k)(5)
            out1(k) = DatasetTable.Rows(first + k)(11)
        Next
        Dim eres, rmse As Double
        Dim ninp As Integer = 3
        Dim guid As Integer = CInt(Val(TextField28.Text))
        Dim folder As Char() = CType(TextField21.Text, Char())
        train_ann(eres, in1(0), in2(0), in3(0), in4(0), out1(0), ntrain, ninp, ChartBuilder.RetryCount, ChartBuilder.Precision, rmse, ChartBuilder.ErrorCount, ChartBuilder.MinimumStep, guid, folder.Length, folder, folder.Length, folder, folder.Length, folder.Length)
    End Sub

    ' Reads the saved network of section ChartBuilder.MinimumStep from the log folder: its
    ' method, hidden units and error go to the settings boxes, and the prediction is shown. With
    ' no network there nothing changes.
    Private Sub read_ann()
        Dim indim, mth, hid1, guid As Integer
        Dim err1 As Double
        Dim folder As Char() = CType(TextField21.Text, Char())
        read_ann_config(indim, mth, hid1, err1, ChartBuilder.MinimumStep, guid, folder.Length, folder, folder.Length, folder, folder.Length, folder.Length)
        If indim = 0 Then Exit Sub
        ChartBuilder.ErrorCount = mth
        ChartBuilder.Precision = hid1
        TextField24.Text = err1
        TextField25.Text = hid1
        TextField26.Text = mth
        AnnTemperatureMenuItem.Checked = True
    End Sub

    ' After training a network stands in the log folder: it can be loaded again (004's LockTabs).
    Private Sub remenber_dialog()
        LoadExistingNeuralNetworkConfigurationToolStripMenuItem.Enabled = True
    End Sub

    ' Draws the chart again with the trained network (004's PlotAnalytics).
    Private Sub RedrawChart(ByRef mode As Integer)
        plot_chart()
    End Sub

    ' Puts the list in descending order (ListboxSorting leaves it ascending).
    Private Sub descend(list As ListBox)
        Dim items = list.Items.Cast(Of Object)().Reverse().ToArray()
        list.Items.Clear()
        list.Items.AddRange(items)
    End Sub

    ' The list menus: ItemList1's "All" and ItemList2's "None" and "All" (OnSelectAllClick,
    ' OnClearSelectionClick, OnPlaceholderClick).
    Private Sub AttachListMenus(sender As Object, e As EventArgs) Handles MyBase.Load
        ItemList1.ContextMenuStrip = ContextMenuStrip3
        ItemList2.ContextMenuStrip = ContextMenuStrip2
    End Sub

End Class

' The training progress window that HistorianAnalytics runs on its own thread while the network
' trains (004's RunProgressBar); it closes when OnStartAnalysisClick sets RetryCount back to 1.
Public NotInheritable Class read_Wavelet_Transform
    Public Shared Sub R()
        Dim window As New Form With {.Text = StringTable.CachedText382(), .ClientSize = New Size(300, 30), .FormBorderStyle = FormBorderStyle.FixedToolWindow, .StartPosition = FormStartPosition.CenterScreen, .TopMost = True}
        window.Controls.Add(New ProgressBar With {.Style = ProgressBarStyle.Marquee, .Dock = DockStyle.Fill})
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub() If ChartBuilder.RetryCount = 1 Then window.Close()
        timer.Start()
        Application.Run(window)
        timer.Dispose()
    End Sub
End Class
