' Draws a trend chart from the rows of _dataTable and lets the user pick a start and an end point
' on it with the mouse. plot_chart chooses an X-axis divisor from the time-unit combo box and sets
' the axis titles and ranges. It then creates or clears five named series and fills them from
' columns 1, 2, 11 and 15, plus values from jnet_inout when prediction is shown.
' HandleChartMouseClick hit-tests the main series: the first hit writes the start index, time and
' date into text boxes, and the second writes the end and calls LoadStatisticsArrays. plot_chart
' reads those same boxes back to colour the chosen range, so the two methods share state through
' the form's controls, _currentIndex and _pendingCount.
Imports System.Runtime.InteropServices
Imports System.Web
Imports System.Management
Imports System.DirectoryServices
Imports Microsoft.VisualBasic.PowerPacks
Imports System.IO.Compression

Namespace CaldeZo
Partial Public Class HistorianAnalytics
    Inherits Form

    ''' <summary>
    ''' Rebuilds the chart from _dataTable. Nothing is plotted unless _channelNames(10) differs from
    ''' AppText.UiStrings.z. The sub can also return early after setting the axis titles, when a
    ''' manual Y range is invalid.
    ''' </summary>
    Public Sub plot_chart()
        Dim jnet_out As Double
        Dim opcase(20) As Char
        ' The characters of TextBox21 are held twice, and both arrays and their lengths are passed
        ' to jnet_inout further down.
        opcase = CType(TextBox21.Text, Char())
        Dim opcase1 As Char() = CType(TextBox21.Text, Char())
        Dim StrArea As String = AppText.UiStrings.z()
        Dim ax As DataVisualization.Charting.Axis

        ' _currentIndex is the divisor that turns column 1 values into the chosen unit; with index
        ' 2, a value of 7200 is plotted at X = 2. If no index from 0 to 3 is selected,
        ' _currentIndex keeps its previous value and StrArea stays AppText.UiStrings.z.
        If TimeUnitComboBox.SelectedIndex = 0 Then
            _currentIndex = 1
            StrArea = AppText.UiStrings.mR()
        End If

        If TimeUnitComboBox.SelectedIndex = 1 Then
            _currentIndex = 60
            StrArea = AppText.UiStrings.mr()
        End If

        If TimeUnitComboBox.SelectedIndex = 2 Then
            _currentIndex = 3600
            StrArea = AppText.UiStrings.MW()
        End If

        If TimeUnitComboBox.SelectedIndex = 3 Then
            _currentIndex = 86400
            StrArea = AppText.UiStrings.Mw()
        End If

        TrendChart.ChartAreas(0).AxisX.IsStartedFromZero = True
        ax = TrendChart.ChartAreas(0).AxisX
        ax.LabelStyle.Format = AppText.UiStrings.gY()
        ax.Title = StrConv(AppText.UiStrings.mS() + StrArea, VbStrConv.Uppercase, 0)
        ' ax is reused for the Y axis. It is set to Nothing below because the Y limits and series
        ' are reached through TrendChart directly.
        ax = TrendChart.ChartAreas(0).AxisY
        ax.LabelStyle.Format = AppText.UiStrings.BQ
        If _channelNames(10) <> AppText.UiStrings.z Then
            ' The Y title is channel name 10, followed by a separator and unit 1 for chart modes 2
            ' and 4, or unit 2 for modes 3 and 5. For any other mode it is the name alone, in
            ' upper case.
            If _chartMode = 2 Or _chartMode = 4 Then ax.Title = StrConv(_channelNames(10) + AppText.UiStrings.aw + _unitNames(1), VbStrConv.Uppercase, 0) Else If _chartMode = 5 Or _chartMode = 3 Then ax.Title = StrConv(_channelNames(10) + AppText.UiStrings.aw + _unitNames(2), VbStrConv.Uppercase, 0) Else ax.Title = StrConv(_channelNames(10), VbStrConv.Uppercase, 0)
            TrendChart.ChartAreas(0).AxisX.Minimum = 0.0F
            ax = Nothing

            ' With auto scale off, the limits are applied only when both boxes are non-empty and
            ' numeric. If the maximum is not greater than the minimum, as with 5 and 5, the sub
            ' exits before any series is touched. Otherwise the previous limits stay in place.
            If AutoScaleCheckBox.Checked = False Then

                If YMinTextBox.Text <> AppText.UiStrings.z And YMaxTextBox.Text <> AppText.UiStrings.z AndAlso IsNumeric(YMinTextBox.Text) AndAlso IsNumeric(YMaxTextBox.Text) Then
                    If CDbl(YMaxTextBox.Text) > CDbl(YMinTextBox.Text) Then

                        If YMinTextBox.Text <> AppText.UiStrings.z Then TrendChart.ChartAreas(0).AxisY.Minimum = CDbl(YMinTextBox.Text)

                        If YMaxTextBox.Text <> AppText.UiStrings.z Then TrendChart.ChartAreas(0).AxisY.Maximum = CDbl(YMaxTextBox.Text)

                    Else
                        Exit Sub
                    End If
                End If
            End If

            ' Each series gets its type and style only when first added. On later calls only its
            ' points are cleared, so these settings carry over between redraws.
            If TrendChart.Series.IsUniqueName(AppText.UiStrings.ms) Then
                TrendChart.Series.Add(AppText.UiStrings.ms)
                TrendChart.Series(AppText.UiStrings.ms).ChartType = DataVisualization.Charting.SeriesChartType.Line
                TrendChart.Series(AppText.UiStrings.ms).BorderWidth = 2
                TrendChart.Series(AppText.UiStrings.ms).Color = Color.LightCyan
            Else
                TrendChart.Series(AppText.UiStrings.ms).Points.Clear()
            End If

            ' This series is later moved to the secondary X axis and fed column 2 against column
            ' 11, which is why its X values are typed as Time.
            If TrendChart.Series.IsUniqueName(AppText.UiStrings.mT) Then
                TrendChart.Series.Add(AppText.UiStrings.mT)
                TrendChart.Series(AppText.UiStrings.mT).ChartType = DataVisualization.Charting.SeriesChartType.Line
                TrendChart.Series(AppText.UiStrings.mT).BorderWidth = 0
                TrendChart.Series(AppText.UiStrings.mT).XValueType = DataVisualization.Charting.ChartValueType.Time
            Else
                TrendChart.Series(AppText.UiStrings.mT).Points.Clear()
            End If

            If TrendChart.Series.IsUniqueName(AppText.UiStrings.mf) Then
                TrendChart.Series.Add(AppText.UiStrings.mf)
                TrendChart.Series(AppText.UiStrings.mf).ChartType = DataVisualization.Charting.SeriesChartType.Line
                TrendChart.Series(AppText.UiStrings.mf).BorderWidth = 2
                TrendChart.Series(AppText.UiStrings.mf).LabelForeColor = Color.Black

            Else
                TrendChart.Series(AppText.UiStrings.mf).Points.Clear()
            End If

            If TrendChart.Series.IsUniqueName(AppText.UiStrings.mt) Then
                TrendChart.Series.Add(AppText.UiStrings.mt)
                TrendChart.Series(AppText.UiStrings.mt).ChartType = DataVisualization.Charting.SeriesChartType.Point
                TrendChart.Series(AppText.UiStrings.mt).MarkerSize = 2
                TrendChart.Series(AppText.UiStrings.mt).MarkerStyle = DataVisualization.Charting.MarkerStyle.Circle
                TrendChart.Series(AppText.UiStrings.mt).LabelForeColor = Color.Aqua
            Else
                TrendChart.Series(AppText.UiStrings.mt).Points.Clear()
            End If

            If TrendChart.Series.IsUniqueName(AppText.UiStrings.mU) Then
                TrendChart.Series.Add(AppText.UiStrings.mU)
                TrendChart.Series(AppText.UiStrings.mU).ChartType = DataVisualization.Charting.SeriesChartType.Line
                TrendChart.Series(AppText.UiStrings.mU).BorderDashStyle = DataVisualization.Charting.ChartDashStyle.Dot
                TrendChart.Series(AppText.UiStrings.mU).BorderWidth = 2
                TrendChart.Series(AppText.UiStrings.mU).LabelForeColor = Color.Blue
            Else
                TrendChart.Series(AppText.UiStrings.mU).Points.Clear()
            End If

            ' The reference series plots column 15 against the scaled time. Its yellow colour
            ' replaces the LightCyan given at creation.
            If ShowReferenceCheckBox.Checked = True Then

                TrendChart.Series(AppText.UiStrings.ms).XAxisType = DataVisualization.Charting.AxisType.Primary
                TrendChart.Series(AppText.UiStrings.ms).XValueType = DataVisualization.Charting.ChartValueType.Double
                TrendChart.Series(AppText.UiStrings.ms).Color = Color.Yellow
                For i = 0 To _dataTable.Rows.Count - 1
                    TrendChart.Series(AppText.UiStrings.ms).Points.AddXY(CDbl(_dataTable.Rows(i).Item(1)) / _currentIndex, CDbl(_dataTable.Rows(i).Item(15)))

                Next i

            End If
            ' The main series is forced onto the primary axis with numeric X values, so its X
            ' positions can be multiplied back by _currentIndex for the range tests below.
            TrendChart.Series(AppText.UiStrings.mf).XAxisType = DataVisualization.Charting.AxisType.Primary
            TrendChart.Series(AppText.UiStrings.mf).XValueType = DataVisualization.Charting.ChartValueType.Double

            If ShowPredictionCheckBox.Checked = True Then

                TrendChart.Series(AppText.UiStrings.mt).XAxisType = DataVisualization.Charting.AxisType.Primary
                TrendChart.Series(AppText.UiStrings.mt).XValueType = DataVisualization.Charting.ChartValueType.Double
                TrendChart.Series(AppText.UiStrings.mt).Color = Color.Aqua
                ' When both Y2 boxes are filled, a reversed range falls back to -100 and 100; with
                ' minimum 50 and maximum 20, the axis spans -100 to 100. Each bound also falls
                ' back on its own if it cannot be converted. Anything else thrown here is
                ' swallowed by the outer Try.
                If Y2MinTextBox.Text <> AppText.UiStrings.z() And Y2MaxTextBox.Text <> AppText.UiStrings.z() Then
                    Try

                        If CDbl(Y2MaxTextBox.Text) < CDbl(Y2MinTextBox.Text) Then
                            TrendChart.ChartAreas(0).AxisY2.Minimum = -100.0#
                            TrendChart.ChartAreas(0).AxisY2.Maximum = 100.0#
                        Else
                            Try
                                TrendChart.ChartAreas(0).AxisY2.Minimum = CDbl(Y2MinTextBox.Text)
                            Catch exAx2Min As System.Exception
                                TrendChart.ChartAreas(0).AxisY2.Minimum = -100.0#
                            End Try
                            Try
                                TrendChart.ChartAreas(0).AxisY2.Maximum = CDbl(Y2MaxTextBox.Text)
                            Catch ex As System.Exception
                                TrendChart.ChartAreas(0).AxisY2.Maximum = 100.0#
                            End Try
                        End If

                    Catch
                    End Try
                Else
                    ' When only one box, or neither, is filled, each filled box is converted on
                    ' its own and each empty or bad box gets its default of -100 or 100.
                    If Y2MinTextBox.Text <> AppText.UiStrings.z() Then
                        Try
                            TrendChart.ChartAreas(0).AxisY2.Minimum = CDbl(Y2MinTextBox.Text)
                        Catch
                            TrendChart.ChartAreas(0).AxisY2.Minimum = -100.0#
                        End Try
                    Else
                        TrendChart.ChartAreas(0).AxisY2.Minimum = -100.0#
                    End If
                    If Y2MaxTextBox.Text <> AppText.UiStrings.z() Then
                        Try
                            TrendChart.ChartAreas(0).AxisY2.Maximum = CDbl(Y2MaxTextBox.Text)
                        Catch
                            TrendChart.ChartAreas(0).AxisY2.Maximum = 100.0#
                        End Try
                    Else
                        TrendChart.ChartAreas(0).AxisY2.Maximum = 100.0#
                    End If

                End If

                ' The deviation series sits on the secondary Y axis, so its percentages are scaled
                ' by the Y2 range set just above.
                TrendChart.Series(AppText.UiStrings.mU).YAxisType = DataVisualization.Charting.AxisType.Secondary
                TrendChart.Series(AppText.UiStrings.mU).YValueType = DataVisualization.Charting.ChartValueType.Double
                TrendChart.Series(AppText.UiStrings.mU).Color = Color.Blue

                For i = 0 To _dataTable.Rows.Count - 1
                    ' On the first row only, if all four bound boxes are empty, SetOpMode is
                    ' called with 0 before those boxes are converted in the test that follows.
                    If i = 0 Then
                        If TextBox11.Text = AppText.UiStrings.z And TextBox12.Text = AppText.UiStrings.z And TextBox13.Text = AppText.UiStrings.z And TextBox14.Text = AppText.UiStrings.z Then
                            Dim op_mode As Integer = 0
                            SetOpMode(op_mode)
                        End If
                    End If
                    ' A row is used only when column 3 lies within TextBox11 to TextBox12 and
                    ' column 5 within TextBox13 to TextBox14, both ends inclusive. With bounds 10
                    ' and 20, a column 3 value of 20 passes and 20.1 does not.
                    If (CDbl(TextBox11.Text) <= CDbl(_dataTable.Rows(i).Item(3)) And CDbl(_dataTable.Rows(i).Item(3)) <= CDbl(TextBox12.Text)) And (CDbl(TextBox13.Text) <= CDbl(_dataTable.Rows(i).Item(5)) And CDbl(_dataTable.Rows(i).Item(5)) <= CDbl(TextBox14.Text)) Then
                        Try

                            ' Columns 3, 5, 5 and 11 of the row are the inputs to jnet_inout. The
                            ' value plotted afterwards is whatever jnet_out holds once the call
                            ' returns.
                            Dim c_ns As Double = _dataTable.Rows(i).Item(3)
                            Dim c_ps As Double = _dataTable.Rows(i).Item(5)
                            Dim f_feed As Double = _dataTable.Rows(i).Item(5)
                            Dim inven As Double = _dataTable.Rows(i).Item(11)
                            Dim opcase_valuell As Integer = Len(opcase1)
                            Dim opcase3 As Char() = opcase1
                            Dim opcase_valuell1 As Integer = Len(opcase)

                            ' If this call throws, the row is skipped and no point is added for
                            ' it.
                            jnet_inout(c_ns, c_ps, f_feed, inven, jnet_out, Drag_Drop.C_PS, opcase_valuell, opcase3, opcase_valuell1, opcase, Len(opcase1), Len(opcase))
                        Catch ex As Exception
                            Continue For
                        End Try
                        ' The prediction point is jnet_out at the scaled time. The deviation point
                        ' is 100 × (jnet_out − column 11) / jnet_out; for example, 50 and 40 give
                        ' 20.
                        TrendChart.Series(AppText.UiStrings.mt).Points.AddXY(CDbl(_dataTable.Rows(i).Item(1)) / _currentIndex, jnet_out)
                        TrendChart.Series(AppText.UiStrings.mU).Points.AddXY(CDbl(_dataTable.Rows(i).Item(1)) / _currentIndex, (100.0 * (jnet_out - CDbl(_dataTable.Rows(i).Item(11))) / jnet_out))
                        ' The Y2 styling and the deviation label are applied only if row 0 passed
                        ' the filter and its call succeeded. If row 0 fails, they are not set on
                        ' this pass.
                        If i = 0 Then
                            TrendChart.ChartAreas(0).AxisY2.Title = AppText.UiStrings.mu
                            TrendChart.ChartAreas(0).AxisY2.LineColor = Color.Blue
                            TrendChart.ChartAreas(0).AxisY2.TitleForeColor = Color.Blue
                            TrendChart.ChartAreas(0).AxisY2.LabelStyle.ForeColor = Color.Blue
                            TrendChart.ChartAreas(0).AxisY2.MajorTickMark.LineColor = Color.Blue
                            TrendChart.Series(AppText.UiStrings.mU).LabelForeColor = TrendChart.Series(AppText.UiStrings.mU).Color
                            TrendChart.Series(AppText.UiStrings.mU).Points(0).Label = AppText.UiStrings.mV
                        End If
                    End If
                Next i
                ' This labels the first prediction point. The Try covers an empty series, which
                ' happens when no row passed the filter.
                Try
                    TrendChart.Series(AppText.UiStrings.mt).Points(0).Label = AppText.UiStrings.mv
                Catch ex As System.Exception
                End Try
            End If
            ' The main series plots column 11 against the scaled time. Point 0 is relabelled on
            ' every pass, so it ends up labelled with channel name 10.
            For i = 0 To _dataTable.Rows.Count - 1
                TrendChart.Series(AppText.UiStrings.mf).Points.AddXY(CDbl(_dataTable.Rows(i).Item(1)) / _currentIndex, CDbl(_dataTable.Rows(i).Item(11)))
                TrendChart.Series(AppText.UiStrings.mf).Points(0).Label = _channelNames(10)
                TrendChart.Series(AppText.UiStrings.mf).LabelForeColor = TrendChart.Series(AppText.UiStrings.mf).Color

            Next i


            ' Column 11 is plotted a second time against the raw column 2 values on the secondary
            ' X axis. Its zero border width is set at creation.
            TrendChart.Series(AppText.UiStrings.mT).XAxisType = DataVisualization.Charting.AxisType.Secondary

            For i = 0 To _dataTable.Rows.Count - 1
                TrendChart.Series(AppText.UiStrings.mT).Points.AddXY(_dataTable.Rows(i).Item(2), CDbl(_dataTable.Rows(i).Item(11)))

            Next i

            ' A point turns red when its unscaled time is greater than the start and at most the
            ' end, so the start point itself is excluded. With _currentIndex 60, start 120 and end
            ' 600, X = 2 stays uncoloured and X = 10 is red. For every matching point, the start
            ' and end labels are placed again at the indexes stored in the index boxes.
            If StartTimeTextBox.Text <> AppText.UiStrings.z And EndTimeTextBox.Text <> AppText.UiStrings.z Then
                For Each dp As DataVisualization.Charting.DataPoint In TrendChart.Series(AppText.UiStrings.mf).Points
                    If (dp.XValue * _currentIndex > CDbl(StartTimeTextBox.Text)) And (dp.XValue * _currentIndex <= CDbl(EndTimeTextBox.Text)) Then
                        dp.Color = Color.Red
                        TrendChart.Series(AppText.UiStrings.mf).LabelForeColor = Color.Red
                        TrendChart.Series(AppText.UiStrings.mf).Points(CInt(StartIndexTextBox.Text)).Label = AppText.UiStrings.mW + StartDateTextBox.Text
                        TrendChart.Series(AppText.UiStrings.mf).Points(CInt(EndIndexTextBox.Text)).Label = AppText.UiStrings.mw + EndDateTextBox.Text
                    End If
                Next

            End If


        End If

    End Sub
    ''' <summary>
    ''' Handles clicks on the chart. arl becomes 1 if any item in AvailableListBox is selected and 2
    ''' if any in SelectedListBox is; the second check wins. Picking proceeds only for 2, and only
    ''' with the Efficiency menu item checked.
    ''' </summary>
    Private Sub HandleChartMouseClick(sender As Object, e As MouseEventArgs)
        Dim arl As Integer
        arl = 0
        For i = 0 To AvailableListBox.Items.Count - 1
            If (AvailableListBox.GetSelected(i) = True) Then
                arl = 1

                Exit For
            End If
        Next
        For i = 0 To SelectedListBox.Items.Count - 1
            If (SelectedListBox.GetSelected(i) = True) Then
                arl = 2
                Exit For
            End If
        Next
        If (arl = 2) Then
            If EfficiencyToolStripMenuItem.Checked = True Then
                Dim SELECTED_DP2 As DataVisualization.Charting.HitTestResult
                ' Only a hit on a data point of the main series counts. Its PointIndex is used as
                ' a row index into _dataTable, because that series was filled in row order.
                SELECTED_DP2 = TrendChart.HitTest(e.X, e.Y)
                If (SELECTED_DP2.ChartElementType = DataVisualization.Charting.ChartElementType.DataPoint) AndAlso SELECTED_DP2.Series IsNot Nothing AndAlso SELECTED_DP2.Series.Name = AppText.UiStrings.mf Then
                    ' On the first pick, the start index, raw time and date are stored in text
                    ' boxes that plot_chart reads back on the next redraw.
                    If (_pendingCount = 0) Then

                        TrendChart.Series(AppText.UiStrings.mf).LabelForeColor = System.Drawing.Color.Red
                        TrendChart.Series(AppText.UiStrings.mf).Points(SELECTED_DP2.PointIndex).Label = AppText.UiStrings.mW & _dataTable.Rows(SELECTED_DP2.PointIndex).Item(2)
                        StartIndexTextBox.Text = CStr(SELECTED_DP2.PointIndex)
                        StartTimeTextBox.Text = CStr(_dataTable.Rows(SELECTED_DP2.PointIndex).Item(1))
                        StartDateTextBox.Text = CStr(_dataTable.Rows(SELECTED_DP2.PointIndex).Item(2))
                        StartToolStripMenuItem.Visible = True
                        ' The menu text shows the index plus one, so the first point appears as 1.
                        StartToolStripMenuItem.Text = AppText.UiStrings.mX & _dataTable.Rows(SELECTED_DP2.PointIndex).Item(2) & AppText.UiStrings.mx & CStr(SELECTED_DP2.PointIndex + 1) & AppText.UiStrings.mk
                        ToolStripSeparator5.Visible = True
                        ResetSelectionToolStripMenuItem.Enabled = False

                    End If
                    ' On the second pick, points after the start time up to this point's time are
                    ' coloured red. The end fields are written only inside that loop, so a click
                    ' at or before the start leaves them as they were.
                    If (_pendingCount = 1) Then
                        For Each dp3 As DataVisualization.Charting.DataPoint In TrendChart.Series(AppText.UiStrings.mf).Points
                            TrendChart.Series(AppText.UiStrings.mf).LabelForeColor = System.Drawing.Color.Red

                            If dp3.XValue * _currentIndex > CDbl(StartTimeTextBox.Text) And dp3.XValue * _currentIndex <= CDbl(_dataTable.Rows(SELECTED_DP2.PointIndex).Item(1)) Then
                                dp3.Color = Color.Red

                                TrendChart.Series(AppText.UiStrings.mf).Points(SELECTED_DP2.PointIndex).Label = AppText.UiStrings.mw & _dataTable.Rows(SELECTED_DP2.PointIndex).Item(2)
                                EndIndexTextBox.Text = CStr(SELECTED_DP2.PointIndex)
                                EndTimeTextBox.Text = CStr(_dataTable.Rows(SELECTED_DP2.PointIndex).Item(1))
                                EndDateTextBox.Text = CStr(_dataTable.Rows(SELECTED_DP2.PointIndex).Item(2))
                                EndToolStripMenuItem.Visible = True
                                EndToolStripMenuItem.Text = AppText.UiStrings.mY & _dataTable.Rows(SELECTED_DP2.PointIndex).Item(2) & AppText.UiStrings.mx & CStr(SELECTED_DP2.PointIndex + 1) & AppText.UiStrings.mk
                                ViewTrainingDatasetToolStripMenuItem.Enabled = True
                            End If
                        Next
                        ' LoadStatisticsArrays runs whenever the end index box holds text, even if
                        ' that text is left over from an earlier selection.
                        If EndIndexTextBox.Text <> AppText.UiStrings.z Then
                            LoadStatisticsArrays()
                        End If
                        ' The clicked point's X value is converted back to scaled units and then
                        ' to a pixel. The green cursor is drawn there at the click's Y.
                        Dim cp As New Point(CInt(TrendChart.ChartAreas(0).AxisX.ValueToPixelPosition(CDbl(_dataTable.Rows(SELECTED_DP2.PointIndex).Item(1)) / _currentIndex)), e.Y)
                        TrendChart.ChartAreas(0).CursorX.Interval = 0
                        TrendChart.ChartAreas(0).CursorX.LineColor = System.Drawing.Color.LightGreen
                        TrendChart.ChartAreas(0).CursorX.LineWidth = 2
                        TrendChart.ChartAreas(0).CursorX.IsUserEnabled = True
                        TrendChart.ChartAreas(0).CursorX.SetCursorPixelPosition(cp, True)
                    End If
                    ' This counts every data-point hit on the main series. It is 0 for the start pick and 1 for the
                    ' end pick; from 2 on, clicks change nothing here.
                    _pendingCount += 1
                End If
            End If
        End If

    End Sub

End Class
End Namespace
