' Event handlers for a form that shows a scatter chart (ResultChart) and a trend chart
' (TrendChart), and that drives trend acquisition through Form65 and the shared CompressorSolver
' state. Mouse handlers move chart cursors and rebuild series tooltips. The trend tooltips look up
' values in Form65.DataGridView19 for the scatter index held in NumericUpDown15. Load, Closed and
' the start, pause and stop handlers call Form65's trend routines and switch the related buttons
' on or off. The remaining handlers step numeric fields, swap panels and keep checkbox captions
' and visibility in step.
Imports System.Runtime.InteropServices.Marshal
Imports System.Math
Imports System.Data
Imports System.Windows.Forms.DataVisualization.Charting
Imports Analysis

Namespace CaldeZo
Partial Public Class Form33
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Clearing this box each time the form is shown makes every display start with that option
    ''' off.
    ''' </summary>
    Private Sub UncheckOption(sender As Object, e As EventArgs) Handles Me.Shown
        enable_cursor_trend0.Checked = False
    End Sub


    Private Sub HandleNoOp(sender As Object, e As EventArgs) Handles Me.Closing

    End Sub


    ''' <summary>
    ''' Asks for an axis title, then refreshes Form65's scatter plot so the new title is used.
    ''' </summary>
    Private Sub SearchScatterByInput(sender As Object, e As EventArgs)

        ' InputBox returns an empty string when the user cancels, and the check against BlankText
        ' below replaces that with the default name.
        CompressorSolver.TitleLabel = InputBox(AppText.UiStrings.AxisNamePrompt(), AppText.UiStrings.BlankText(), AppText.UiStrings.BlankText())
        ' Converting to upper case first makes the reserved-name check below ignore case.
        CompressorSolver.TitleLabel = CompressorSolver.TitleLabel.ToUpper

        If CompressorSolver.TitleLabel = AppText.UiStrings.AxisNameReserved() Then CompressorSolver.TitleLabel = AppText.UiStrings.AxisNameDefault()
        If CompressorSolver.TitleLabel = AppText.UiStrings.BlankText() Then CompressorSolver.TitleLabel = AppText.UiStrings.AxisNameDefault()

        Form65.scatterrefresh()

    End Sub

    ''' <summary>
    ''' Redraws both charts for the current scatter index.
    ''' </summary>
    Private Sub RefreshPlots(sender As Object, e As EventArgs)

        plot_scatter(1)
        plot_trend(0, 0)

    End Sub

    ''' <summary>
    ''' Moves both cursor lines of ResultChart to the mouse. When the pointer is over a data point,
    ''' it sets fixed tooltips on the cursor series and on trend series 1 to 20.
    ''' </summary>
    Private Sub UpdateCursorTooltips(sender As Object, e As MouseEventArgs)

        Dim mouseClickPos As New System.Drawing.Point(e.X, e.Y)

        ' An interval of 0 lets the cursor follow the mouse freely instead of snapping to grid
        ' steps.
        ResultChart.ChartAreas(0).CursorX.Interval = 0
        ResultChart.ChartAreas(0).CursorX.LineColor = Drawing.Color.Blue
        ResultChart.ChartAreas(0).CursorX.SetCursorPixelPosition(mouseClickPos, True)  'display the line at mouse pos

        ResultChart.ChartAreas(0).CursorY.Interval = 0
        ResultChart.ChartAreas(0).CursorY.LineColor = Drawing.Color.Blue
        ResultChart.ChartAreas(0).CursorY.SetCursorPixelPosition(mouseClickPos, True)  'display the line at mouse pos

        Try
            ' HitTest gives a PointIndex of -1 unless the pointer is over a data point, so
            ' tooltips are only refreshed when a point is hit.
            Dim mouseCoords1 As HitTestResult = ResultChart.HitTest(e.X, e.Y)
            If mouseCoords1.PointIndex > -1 Then
                If mouseCoords1.ChartArea IsNot Nothing Then
                    ' IsUniqueName returns True when no series has that name, so the Not tests
                    ' that the series exists before indexing it by name.
                    If Not ResultChart.Series.IsUniqueName(AppText.UiStrings.CursorSeriesName()) Then ResultChart.Series(AppText.UiStrings.CursorSeriesName()).ToolTip = AppText.UiStrings.CursorSeriesTip()
                    For r As Integer = 1 To 20
                        ' Series names and tooltips are built by joining a prefix with the number
                        ' r, so only series named with prefix 1 to 20 are covered.
                        If Not ResultChart.Series.IsUniqueName(AppText.UiStrings.TrendSeriesPrefix() & r) Then ResultChart.Series(AppText.UiStrings.TrendSeriesPrefix() & r).ToolTip = AppText.UiStrings.TrendSeriesTipPrefix() & r & AppText.UiStrings.TrendSeriesTipSuffix()
                    Next
                End If
            End If


        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Builds per-series tooltips for TrendChart indexes 0 to 15. _labelNames, _inputNames,
    ''' _notes and _indexValues must already hold at least 16 entries, or the writes below throw.
    ''' </summary>
    Private Sub UpdateTrendTooltips(sender As Object, e As MouseEventArgs)

        ' Column_Scale maps a series index r to the column of DataGridView19 that holds its value,
        ' and ValueX holds the display format for that series. Only indexes 0 to 15 are filled in.
        Dim Column_Scale(20) As Integer
        Dim ValueX(20) As String
        Dim mouseClickPos As New System.Drawing.Point(e.X, e.Y)

        TrendChart.ChartAreas(0).CursorX.Interval = 0
        TrendChart.ChartAreas(0).CursorX.LineColor = Drawing.Color.Gold
        TrendChart.ChartAreas(0).CursorX.SetCursorPixelPosition(mouseClickPos, True)  'display the line at mouse pos

        ' Indexes 5 to 10 are reset to +1 or -1 on every mouse event, and the tooltip branch for
        ' those series shows them.
        _indexValues(5) = 1
        _indexValues(6) = 1
        _indexValues(7) = -1
        _indexValues(8) = 1
        _indexValues(9) = -1
        _indexValues(10) = 1

        _labelNames(0) = AppText.UiStrings.SeriesLabel0()
        _labelNames(1) = AppText.UiStrings.SeriesLabel1()
        _labelNames(2) = AppText.UiStrings.SeriesLabel2()
        _labelNames(3) = AppText.UiStrings.SeriesLabel3()
        _labelNames(4) = AppText.UiStrings.SeriesLabel4()
        _labelNames(5) = AppText.UiStrings.SeriesLabel5()
        _labelNames(6) = AppText.UiStrings.SeriesLabel6()
        _labelNames(7) = AppText.UiStrings.SeriesLabel7()
        _labelNames(8) = AppText.UiStrings.SeriesLabel8()
        _labelNames(9) = AppText.UiStrings.SeriesLabel9()
        _labelNames(10) = AppText.UiStrings.SeriesLabel10()
        _labelNames(11) = AppText.UiStrings.SeriesLabel11()
        _labelNames(12) = AppText.UiStrings.SeriesLabel12()
        _labelNames(13) = AppText.UiStrings.SeriesLabel13()
        _labelNames(14) = AppText.UiStrings.SeriesLabel14()
        _labelNames(15) = AppText.UiStrings.SeriesLabel15()

        _inputNames(0) = AppText.UiStrings.InputUnit0()
        ' Each of these combo boxes must have a selected item. Otherwise ToString on Nothing
        ' throws here, outside the Try below.
        _inputNames(1) = Form65.ComboBox10.SelectedItem.ToString
        _inputNames(2) = Form65.ComboBox10.SelectedItem.ToString
        _inputNames(3) = Form65.ComboBox9.SelectedItem.ToString
        _inputNames(4) = Form65.ComboBox9.SelectedItem.ToString
        _inputNames(5) = AppText.UiStrings.InputUnitDefault()
        _inputNames(6) = AppText.UiStrings.InputUnitDefault()
        _inputNames(7) = AppText.UiStrings.InputUnitDefault()
        _inputNames(8) = AppText.UiStrings.InputUnitDefault()
        _inputNames(9) = AppText.UiStrings.InputUnitDefault()
        _inputNames(10) = AppText.UiStrings.InputUnitDefault()
        _inputNames(11) = Form65.ComboBox8.SelectedItem.ToString
        _inputNames(12) = AppText.UiStrings.InputUnit12()
        _inputNames(13) = AppText.UiStrings.InputUnitDefault()
        _inputNames(14) = AppText.UiStrings.BlankText()
        _inputNames(15) = AppText.UiStrings.InputUnit15()

        _notes(5) = AppText.UiStrings.NoteName5()
        _notes(6) = AppText.UiStrings.NoteName6()
        _notes(7) = AppText.UiStrings.NoteName7()
        _notes(8) = AppText.UiStrings.NoteName8()
        _notes(9) = AppText.UiStrings.NoteName9()
        _notes(10) = AppText.UiStrings.NoteName10()

        ' Example: series 5 reads its value from grid column 20, and series 13 reads it from
        ' column 10.
        Column_Scale(0) = 26
        Column_Scale(1) = 2
        Column_Scale(2) = 4
        Column_Scale(3) = 3
        Column_Scale(4) = 5
        Column_Scale(5) = 20
        Column_Scale(6) = 17
        Column_Scale(7) = 19
        Column_Scale(8) = 18
        Column_Scale(9) = 21
        Column_Scale(10) = 37
        Column_Scale(11) = 6
        Column_Scale(12) = 9
        Column_Scale(13) = 10
        Column_Scale(14) = 11
        Column_Scale(15) = 7

        ValueX(0) = AppText.UiStrings.ValueFormatA()
        ValueX(1) = AppText.UiStrings.ValueFormatB()
        ValueX(2) = AppText.UiStrings.ValueFormatB()
        ValueX(3) = AppText.UiStrings.ValueFormatA()
        ValueX(4) = AppText.UiStrings.ValueFormatA()
        ValueX(5) = AppText.UiStrings.ValueFormatC()
        ValueX(6) = AppText.UiStrings.ValueFormatC()
        ValueX(7) = AppText.UiStrings.ValueFormatD()
        ValueX(8) = AppText.UiStrings.ValueFormatD()
        ValueX(9) = AppText.UiStrings.ValueFormatD()
        ValueX(10) = AppText.UiStrings.ValueFormatD()
        ValueX(11) = AppText.UiStrings.ValueFormatB()
        ValueX(12) = AppText.UiStrings.ValueFormatE()
        ValueX(13) = AppText.UiStrings.ValueFormatC()
        ValueX(14) = AppText.UiStrings.ValueFormatC()
        ValueX(15) = AppText.UiStrings.ValueFormatE()

        Dim TT0 As Integer
        ' TT0 turns a chart X value into the base unit used in grid column 1. Indexes 0 to 3 give
        ' factors of 1, 60, 3600 and 86400. Any other index leaves TT0 at 0, so no row can match a
        ' nonzero X. Example: with index 1 and XValue 2.5, ValueX1 is 150.
        If Form65.TimeUnitCombo.SelectedIndex = 0 Then TT0 = 1
        If Form65.TimeUnitCombo.SelectedIndex = 1 Then TT0 = 60
        If Form65.TimeUnitCombo.SelectedIndex = 2 Then TT0 = 3600
        If Form65.TimeUnitCombo.SelectedIndex = 3 Then TT0 = 86400

        Dim ToolTip_jg As New System.Windows.Forms.ToolTip
        Try
            Dim mouseCoords1 As HitTestResult = TrendChart.HitTest(e.X, e.Y)
            If mouseCoords1.PointIndex > -1 Then
                If mouseCoords1.ChartArea IsNot Nothing Then
                    For r As Integer = 0 To 15
                        ' This sets the note-series tooltip only for r equal to 5, 6, 7, 9 or 10,
                        ' the indexes whose _notes entries are filled in above.
                        If Not TrendChart.Series.IsUniqueName(_notes(r)) And r > 4 And r < 11 And r <> 8 Then TrendChart.Series(_notes(r)).ToolTip = _notes(r) & AppText.UiStrings.NoteSeparator() & _inputNames(r)
                        If Not TrendChart.Series.IsUniqueName(_labelNames(r)) Then

                            ' Series 5 to 10 show their stored _indexValues entry instead of a
                            ' value looked up in the grid.
                            If (r > 4 And r < 11) Then
                                ' Replace with start position 1 removes every occurrence of
                                ' ScaleFindText from the text form of the index value before it is
                                ' shown.
                                TrendChart.Series(_labelNames(r)).ToolTip = _labelNames(r) & AppText.UiStrings.LabelScalePrefix() & Replace(_indexValues(r), AppText.UiStrings.ScaleFindText(), AppText.UiStrings.BlankText(), 1) & AppText.UiStrings.LabelUnitSeparator() & _inputNames(r) & AppText.UiStrings.TimeUnitSeparator() & Form65.TimeUnitCombo.SelectedItem.ToString

                                'control cursor value on legend
                                Dim mouseCoords53 As HitTestResult = TrendChart.HitTest(e.X, e.Y)
                                Dim Name_True As String = Nothing
                                Name_True = mouseCoords53.Series.Name
                                ' When CheckBox66 is checked, the list item whose text equals the
                                ' hovered series name is selected, so the legend list follows the
                                ' mouse.
                                If CheckBox66.Checked = True Then
                                    For kl As Integer = 0 To trend_LB1.Items.Count - 1
                                        If trend_LB1.Items.Item(kl).ToString = Name_True Then trend_LB1.SelectedIndex = kl : Exit For
                                    Next
                                End If

                            Else
                                ' For the other series, the hit point's X value is scaled by TT0.
                                ' The grid is then scanned for a matching row.
                                Dim mouseCoords52 As HitTestResult = TrendChart.HitTest(e.X, e.Y)

                                Dim name_trend_hov As String = Nothing
                                Dim ValueX1 As Double
                                If mouseCoords52.ChartElementType = DataVisualization.Charting.ChartElementType.DataPoint Then
                                    name_trend_hov = mouseCoords52.Series.Name
                                    ValueX1 = mouseCoords52.Series.Points(mouseCoords52.PointIndex).XValue * TT0
                                End If
                                Dim ValueY As Double
                                ' A row matches when column 29 equals the current NumericUpDown15
                                ' value and column 1, formatted with ValueFormatC, equals ValueX1
                                ' formatted the same way. The last matching row wins, and ValueY
                                ' stays 0 if no row matches.
                                For RowX As Integer = 0 To Form65.DataGridView19.Rows.Count - 1

                                    If CStr(Form65.DataGridView19.Item(29, RowX).Value) <> AppText.UiStrings.BlankText() Then
                                        If CDbl(CStr(Form65.DataGridView19.Item(29, RowX).Value)) = CInt(NumericUpDown15.Text) Then
                                            If Format(CDbl(Form65.DataGridView19.Item(1, RowX).Value), AppText.UiStrings.ValueFormatC()) = Format(ValueX1, AppText.UiStrings.ValueFormatC()) Then
                                                ValueY = CDbl(Form65.DataGridView19.Item(Column_Scale(r), RowX).Value)
                                                ' The value of series 13 is multiplied by 100 before
                                                ' display. For example, 0.42 becomes 42.
                                                If r = 13 Then ValueY = ValueY * 100
                                            End If
                                        End If
                                    End If

                                Next
                                ' The value is formatted with the ValueX pattern for this series
                                ' and followed by the unit and the selected time unit.
                                TrendChart.Series(_labelNames(r)).ToolTip = _labelNames(r) & AppText.UiStrings.ValuePrefix() & Format(ValueY, ValueX(r)) & AppText.UiStrings.ValueUnitSeparator() & _inputNames(r) & AppText.UiStrings.TimeUnitSeparator() & Form65.TimeUnitCombo.SelectedItem.ToString

                                'control cursor value on legend
                                If CheckBox66.Checked = True Then
                                    For kl As Integer = 0 To trend_LB1.Items.Count - 1
                                        If trend_LB1.Items.Item(kl).ToString = name_trend_hov Then trend_LB1.SelectedIndex = kl : Exit For
                                    Next
                                End If


                            End If
                        End If
                    Next


                End If


            End If


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The legend list is emptied and Form65's pause item is disabled while this form is open. The
    ''' Closed handler enables the pause item again.
    ''' </summary>
    Private Sub ResetTrendAnalytics(sender As Object, e As EventArgs) Handles MyBase.Load


        trend_LB1.Items.Clear()
        Form65.PAuseToolStripMenuItem1.Enabled = False
        Form65.OpenHistorianAnalytics()

    End Sub

    ''' <summary>
    ''' Closing the form stops the trend and restores the pause item that Load disabled.
    ''' </summary>
    Private Sub StopTrendAndEnable(sender As Object, e As EventArgs) Handles Me.Closed

        Form65.STOP_trend()
        Form65.PAuseToolStripMenuItem1.Enabled = True

    End Sub


    ''' <summary>
    ''' Shows Panel0 when CheckBox1 is checked and Panel00 when it is not. The caption and
    ''' CheckBox9's visibility change to match the visible panel.
    ''' </summary>
    Private Sub ToggleViewMode(sender As Object, e As EventArgs)

        If CheckBox1.Checked = True Then
            Panel0.Visible = True
            Panel00.Visible = False
            CheckBox1.Text = AppText.UiStrings.ScatterViewText()
            CheckBox9.Visible = True
        Else
            Panel00.Visible = True
            Panel0.Visible = False
            CheckBox1.Text = AppText.UiStrings.TrendViewText()
            CheckBox9.Visible = False
        End If

    End Sub

    Private Sub ShowPanelA(sender As Object, e As EventArgs)

        Panel0.Visible = True
        Panel00.Visible = False

    End Sub

    Private Sub ShowPanelB(sender As Object, e As EventArgs)

        Panel00.Visible = True
        Panel0.Visible = False

    End Sub


    ''' <summary>
    ''' Returns the largest value in column 1 of the table. It sorts the view descending and takes
    ''' the first row, and starts from 0, so a table whose values are all 0 or less returns 0. An
    ''' empty table makes dview.Item(0) throw. Because the table is passed ByRef and DefaultView is
    ''' changed, the caller's table keeps this sort.
    ''' </summary>
    Private Function FindMaxColumnValue(ByRef myDataTable1 As System.Data.DataTable) As Double

        Dim dview As DataView = myDataTable1.DefaultView

        Dim newest_date As Double
        Dim dates As Double
        For d As Integer = 1 To 1
            dview.Sort = myDataTable1.Columns(d).ColumnName + AppText.UiStrings.SortDescendingSuffix()
            dates = CDbl(dview.Item(0).Item(d))
            If (dates > newest_date) Then newest_date = dates
        Next

        Return newest_date


    End Function

    ''' <summary>
    ''' Pauses the trend and disables both pause buttons, in this form and in Form65.
    ''' </summary>
    Private Sub PauseTrendAndDisable(sender As Object, e As EventArgs)

        Form65.pause_trend()
        TSBT_PAUSE_SCAN.Enabled = False
        Form65.pauseButton.Enabled = False

    End Sub

    Private Sub ConfirmStopTrend(sender As Object, e As EventArgs)

        ' Only OK stops the trend. Closing the dialog any other way returns Cancel and changes
        ' nothing.
        Select Case MsgBox(AppText.UiStrings.StopTrendPrompt(), MsgBoxStyle.OkCancel, AppText.UiStrings.StopTrendTitle())

            Case MsgBoxResult.Ok
                Form65.STOP_trend()
                TSBT_STOP_SCAN.Enabled = False
                TSBT_PAUSE_SCAN.Enabled = False
                Form65.pauseButton.Enabled = False
                Form65.RunButton.Enabled = False
                ' Setting AutoSave marks the solver for automatic saving once the trend has been
                ' stopped.
                CompressorSolver.AutoSave = True

            Case MsgBoxResult.Cancel
                Return

        End Select

    End Sub

    Private Sub StartTrendMonitoring(sender As Object, e As EventArgs)

        ' When PlotCount is 1, set_d is reset to a fixed literal, the grid is emptied and the
        ' count is cleared before a new run. Monitoring then connects Modbus before the trend is
        ' started.
        If CompressorSolver.PlotCount = 1 Then
            AppActions.set_d = #1/1/2000#
            Form65.DataGridView19.Rows.Clear()
            CompressorSolver.PlotCount = 0
        End If
        Form65.connectModbus()
        Form65.start_trend()
        ChartToolStripMenuItem.Enabled = False
        Form65.ClearButton.Enabled = False
        TSBT_PAUSE_SCAN.Enabled = True
        TSBT_STOP_SCAN.Enabled = True
        Form65.pauseButton.Enabled = True
        Form65.RunButton.Enabled = True

    End Sub


    ''' <summary>
    ''' Lowers the scatter index by one. At the lower limit it clamps to 1 and skips the redraw.
    ''' Example: from 1 the new value 0 is reset to 1 and nothing is replotted.
    ''' </summary>
    Private Sub DecrementScatterIndex(sender As Object, e As EventArgs)

        Button21.Enabled = True
        Dim Line_N_I As Integer

        Line_N_I = CInt(NumericUpDown15.Text) - 1
        If Line_N_I < 1 Then

            NumericUpDown15.Text = 1
            Line_N_I = 1

        Else
            NumericUpDown15.Text = Line_N_I
            plot_scatter(1)
            plot_trend(0, 0)

        End If

    End Sub

    ''' <summary>
    ''' Raises the scatter index by one up to Drag_Drop.N_PS. Past that limit it clamps and skips
    ''' the redraw.
    ''' </summary>
    Private Sub IncrementScatterIndex(sender As Object, e As EventArgs)

        Button20.Enabled = True
        Dim Line_N_I As Integer

        Line_N_I = CInt(NumericUpDown15.Text) + 1
        If Line_N_I > Drag_Drop.N_PS Then

            NumericUpDown15.Text = Drag_Drop.N_PS
            Line_N_I = Drag_Drop.N_PS

        Else
            NumericUpDown15.Text = Line_N_I
            plot_scatter(1)
            plot_trend(0, 0)

        End If

    End Sub
    Private Sub DecreaseHalfStep(sender As Object, e As EventArgs)

        ' The text is converted to a number for the subtraction and written back. Example: "2"
        ' becomes "1.5". Non-numeric text throws a conversion error.
        Form65.NumericUpDown1.Text = Form65.NumericUpDown1.Text - 0.5

    End Sub

    Private Sub IncreaseHalfStep(sender As Object, e As EventArgs)

        Form65.NumericUpDown1.Text = Form65.NumericUpDown1.Text + 0.5

    End Sub

    Private Sub SyncPanelVisibility(sender As Object, e As EventArgs)

        ' Both buttons are shown only while CheckBox68 is checked.
        Button24.Visible = CheckBox68.Checked
        Button25.Visible = CheckBox68.Checked

    End Sub

    Private Sub ActivateScatterMode(sender As Object, e As EventArgs)

        Button18.Visible = True
        Button17.Visible = False
        Form65.ScatterChartOnlyToolStripMenuItem.Checked = False
        ' Every mode switch clears the cursor series if it exists, so no stale cursor point stays
        ' on the chart.
        If Not ResultChart.Series.IsUniqueName(AppText.UiStrings.CursorSeriesName()) Then ResultChart.Series(AppText.UiStrings.CursorSeriesName()).Points.Clear()

    End Sub
    Private Sub ActivateTrendMode(sender As Object, e As EventArgs)

        Button17.Visible = True
        Button18.Visible = False
        Form65.ScatterChartOnlyToolStripMenuItem.Checked = True
        If Not ResultChart.Series.IsUniqueName(AppText.UiStrings.CursorSeriesName()) Then ResultChart.Series(AppText.UiStrings.CursorSeriesName()).Points.Clear()
        trend_scatter.Checked = False
        ' Button30 is offered only when Form65's CheckBox8 is unchecked.
        If Form65.CheckBox8.Checked = False Then Button30.Visible = True

    End Sub

    Private Sub ActivateAlternateMode(sender As Object, e As EventArgs)

        Button26.Visible = False
        Button27.Visible = True
        Form65.LegendHideToolStripMenuItem.Checked = True
        If Not ResultChart.Series.IsUniqueName(AppText.UiStrings.CursorSeriesName()) Then ResultChart.Series(AppText.UiStrings.CursorSeriesName()).Points.Clear()

    End Sub

    Private Sub DeactivateAlternateMode(sender As Object, e As EventArgs)

        Button26.Visible = True
        Button27.Visible = False
        Form65.LegendHideToolStripMenuItem.Checked = False
        If Not ResultChart.Series.IsUniqueName(AppText.UiStrings.CursorSeriesName()) Then ResultChart.Series(AppText.UiStrings.CursorSeriesName()).Points.Clear()

    End Sub

    Private Sub DecrementLowerBound(sender As Object, e As EventArgs)

        ' The same string-to-number step as the half-step handlers is used, here with whole steps
        ' of 1.
        NumericUpDown13.Text = NumericUpDown13.Text - 1

    End Sub

    Private Sub DecrementUpperBound(sender As Object, e As EventArgs)

        Me.NumericUpDown14.Text = Me.NumericUpDown14.Text - 1

    End Sub

    Private Sub DecrementStepCount(sender As Object, e As EventArgs)

        Me.NumericUpDown16.Text = Me.NumericUpDown16.Text - 1

    End Sub

    Private Sub IncrementLowerBound(sender As Object, e As EventArgs)

        Me.NumericUpDown13.Text = Me.NumericUpDown13.Text + 1

    End Sub

    Private Sub IncrementUpperBound(sender As Object, e As EventArgs)

        Me.NumericUpDown14.Text = Me.NumericUpDown14.Text + 1

    End Sub

    Private Sub IncrementStepCount(sender As Object, e As EventArgs)

        Me.NumericUpDown16.Text = Me.NumericUpDown16.Text + 1

    End Sub

    Private Sub ShowSecondaryPanel(sender As Object, e As EventArgs)

        Panel26.Visible = True
        Button28.Visible = False
        CheckBox60.Checked = True

    End Sub

    Private Sub ToggleLabelText(sender As Object, e As EventArgs)

        If CheckBox61.Checked = False Then
            CheckBox61.Text = AppText.UiStrings.OptionOffText()
        Else
            CheckBox61.Text = AppText.UiStrings.OptionOnText()
        End If

    End Sub

    ''' <summary>
    ''' Selecting the third option clears the first two checkboxes, and the next handler does the
    ''' reverse, so the pair acts like a choice of one.
    ''' </summary>
    Private Sub SelectThirdOption(sender As Object, e As EventArgs)

        CheckBox61.Checked = False
        CheckBox62.Checked = False
        CheckBox65.Checked = True

    End Sub

    Private Sub SelectFirstOption(sender As Object, e As EventArgs)

        CheckBox61.Checked = True
        CheckBox65.Checked = False
        CheckBox62.Checked = True

    End Sub

    Private Sub ToggleBkCaption(sender As Object, e As EventArgs)

        If CheckBox85.Checked = True Then
            CheckBox85.Text = AppText.UiStrings.CaptionOnText()
        Else
            CheckBox85.Text = AppText.UiStrings.CaptionOffText()
        End If

    End Sub

    Private Sub ToggleBLCaption(sender As Object, e As EventArgs)

        If CheckBox86.Checked = True Then
            CheckBox86.Text = AppText.UiStrings.CaptionOnText()
        Else
            CheckBox86.Text = AppText.UiStrings.CaptionOffText()
        End If

    End Sub

    Private Sub ToggleBlCaptionAlt(sender As Object, e As EventArgs)

        If CheckBox63.Checked = True Then
            CheckBox63.Text = AppText.UiStrings.CaptionOnText()
        Else
            CheckBox63.Text = AppText.UiStrings.CaptionOffText()
        End If

    End Sub

    Private Sub ToggleBMCaption(sender As Object, e As EventArgs)

        If CheckBox87.Checked = True Then
            CheckBox87.Text = AppText.UiStrings.CaptionOnText()
        Else
            CheckBox87.Text = AppText.UiStrings.CaptionOffText()
        End If

    End Sub

    Private Sub ToggleBmCaptionAlt(sender As Object, e As EventArgs)

        If CheckBox64.Checked = True Then
            CheckBox64.Text = AppText.UiStrings.CaptionOnText()
        Else
            CheckBox64.Text = AppText.UiStrings.CaptionOffText()
        End If

    End Sub

    ''' <summary>
    ''' Returns to scatter view by checking trend_scatter, hiding Button30 and showing Button18.
    ''' </summary>
    Private Sub ResetToScatterView(sender As Object, e As EventArgs)

        trend_scatter.Checked = True
        Button30.Visible = False
        Button18.Visible = True

    End Sub

    Private Sub SyncSeriesCheck(sender As Object, e As EventArgs)

        ' Keeps CheckBox66, which turns on legend following in the trend tooltip handler, equal to
        ' CheckBox71.
        CheckBox66.Checked = CheckBox71.Checked

    End Sub

    Private Sub SyncLegendCheck(sender As Object, e As EventArgs)

        CheckBox67.Checked = CheckBox69.Checked

    End Sub

    Private Sub SyncOptionVisibility(sender As Object, e As EventArgs)

        ' The four cursor buttons and CheckBox64 are shown only while the cursor option is
        ' checked. Unchecking the option also clears CheckBox64.
        Button31.Visible = enable_cursor_trend0.Checked
        Button33.Visible = enable_cursor_trend0.Checked
        Button32.Visible = enable_cursor_trend0.Checked
        Button14.Visible = enable_cursor_trend0.Checked
        CheckBox64.Visible = enable_cursor_trend0.Checked

        If enable_cursor_trend0.Checked = False Then CheckBox64.Checked = enable_cursor_trend0.Checked

    End Sub

    ''' <summary>
    ''' Same logic as SyncOptionVisibility, for a second event source.
    ''' </summary>
    Private Sub SyncOptionVisibilityAlt(sender As Object, e As EventArgs)

        Button31.Visible = enable_cursor_trend0.Checked
        Button33.Visible = enable_cursor_trend0.Checked
        Button32.Visible = enable_cursor_trend0.Checked
        Button14.Visible = enable_cursor_trend0.Checked

        CheckBox64.Visible = enable_cursor_trend0.Checked

        If enable_cursor_trend0.Checked = False Then CheckBox64.Checked = enable_cursor_trend0.Checked

    End Sub

    ''' <summary>
    ''' Reverses ShowSecondaryPanel: it hides Panel26, shows Button28 and clears CheckBox60.
    ''' </summary>
    Private Sub ShowPrimaryPanel(sender As Object, e As EventArgs)

        Panel26.Visible = False
        Button28.Visible = True
        CheckBox60.Checked = False

    End Sub


End Class
End Namespace
