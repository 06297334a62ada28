' Redraws this form's trend chart from the scan rows in the main form's DataGridView19, with one
' chart series for each trend index from 0 to 15. For each index whose TrendCheck box on the main
' form is ticked, plot_trend picks a colour and, for most indices, a min/max pair from the main
' form. It then gathers the rows whose column 29 matches NumericUpDown15, sorts them through a
' DataTable and adds their points. Indices 5 to 10 go on the secondary Y axis, multiplied by a
' sign factor and paired with a dashed series that holds a constant value taken from GasGrid. The
' other indices are rescaled to 0–100 percent of their min/max range on the primary axis. The
' name, sign and flag arrays are refilled at the top of every call and shared through form fields,
' and Y2SeriesCombo decides which one series titles and colours the secondary axis.
Namespace CaldeZo
    Partial Public Class Form33
        Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' Rebuilds every series from scratch on each call: active series are cleared and refilled,
        ''' and inactive ones are emptied and skipped. The main form's combo boxes, text boxes and
        ''' grids are read directly, so they must already be populated. Each CDbl on a min/max text
        ''' box throws if the text is not numeric.
        ''' </summary>
        Public Sub plot_trend(Optional ByVal lastscan As Integer = 0, Optional ByVal TrendVar As Integer = 0)

            lastscan = 0

            ' Per-index input names used only in the secondary-axis title. Calling ToString on
            ' SelectedItem throws when ComboBox10, ComboBox9 or ComboBox8 has no selection, so
            ' those combos need a chosen item before plotting.
            _inputNames(0) = AppText.UiStrings.InputName0
            _inputNames(1) = Analysis.MyServices.Forms.MainForm.ComboBox10.SelectedItem.ToString
            _inputNames(2) = Analysis.MyServices.Forms.MainForm.ComboBox10.SelectedItem.ToString
            _inputNames(3) = Analysis.MyServices.Forms.MainForm.ComboBox9.SelectedItem.ToString
            _inputNames(4) = Analysis.MyServices.Forms.MainForm.ComboBox9.SelectedItem.ToString
            _inputNames(5) = AppText.UiStrings.DefaultInputName
            _inputNames(6) = AppText.UiStrings.DefaultInputName
            _inputNames(7) = AppText.UiStrings.DefaultInputName
            _inputNames(8) = AppText.UiStrings.DefaultInputName
            _inputNames(9) = AppText.UiStrings.DefaultInputName
            _inputNames(10) = AppText.UiStrings.DefaultInputName
            _inputNames(11) = Analysis.MyServices.Forms.MainForm.ComboBox8.SelectedItem.ToString
            _inputNames(12) = AppText.UiStrings.InputName12
            _inputNames(13) = AppText.UiStrings.DefaultInputName
            _inputNames(14) = AppText.UiStrings.EmptyText
            _inputNames(15) = AppText.UiStrings.InputName15()

            ' Maps each trend index to the DataGridView19 column that holds its y values. For
            ' example, index 1 reads column 2 and index 10 reads column 37. The array has room for
            ' 21 entries, but only indices 0 to 15 are set or read.
            Dim outScanCol(20) As Integer
            outScanCol(0) = 26
            outScanCol(1) = 2
            outScanCol(2) = 4
            outScanCol(3) = 3
            outScanCol(4) = 5
            outScanCol(5) = 20
            outScanCol(6) = 17
            outScanCol(7) = 19
            outScanCol(8) = 18
            outScanCol(9) = 21
            outScanCol(10) = 37
            outScanCol(11) = 6
            outScanCol(12) = 9
            outScanCol(13) = 10
            outScanCol(14) = 11
            outScanCol(15) = 7

            ' Series names double as the keys into TrendChart.Series, so each label must be
            ' distinct or two trends would share and overwrite one series.
            _labelNames(0) = AppText.UiStrings.SeriesName0
            _labelNames(1) = AppText.UiStrings.SeriesName1
            _labelNames(2) = AppText.UiStrings.SeriesName2
            _labelNames(3) = AppText.UiStrings.SeriesName3
            _labelNames(4) = AppText.UiStrings.SeriesName4
            _labelNames(5) = AppText.UiStrings.SeriesName5
            _labelNames(6) = AppText.UiStrings.SeriesName6
            _labelNames(7) = AppText.UiStrings.SeriesName7
            _labelNames(8) = AppText.UiStrings.SeriesName8
            _labelNames(9) = AppText.UiStrings.SeriesName9
            _labelNames(10) = AppText.UiStrings.SeriesName10
            _labelNames(11) = AppText.UiStrings.SeriesName11
            _labelNames(12) = AppText.UiStrings.SeriesName12
            _labelNames(13) = AppText.UiStrings.SeriesName13
            _labelNames(14) = AppText.UiStrings.SeriesName14
            _labelNames(15) = AppText.UiStrings.SeriesName15

            ' Names of the companion constant-value series that exist only for indices 5 to 10.
            ' Their points come from _primaryValues, not from the scan grid.
            _notes(5) = AppText.UiStrings.SecondSeriesName5
            _notes(6) = AppText.UiStrings.SecondSeriesName6
            _notes(7) = AppText.UiStrings.SecondSeriesName7
            _notes(8) = AppText.UiStrings.SecondSeriesName8
            _notes(9) = AppText.UiStrings.SecondSeriesName9
            _notes(10) = AppText.UiStrings.SecondSeriesName10

            ' Sign multipliers for the secondary-axis series. A value of -1 flips the plotted
            ' curve, so a reading of 12.5 for index 7 or 9 is drawn at -12.5.
            _indexValues(5) = 1
            _indexValues(6) = 1
            _indexValues(7) = -1
            _indexValues(8) = 1
            _indexValues(9) = -1
            _indexValues(10) = 1

            '--------------------------------
            'only for items 5 to 10 (their 2nd axis)
            _enabledFlags(5) = SecondaryCheck5.Checked
            ' These flags decide whether the constant-value companion line of a secondary series
            ' gets points. Each is read from a check box on every call, so unticking a box removes
            ' the line on the next redraw.
            _enabledFlags(6) = SecondaryCheck6.Checked
            _enabledFlags(9) = SecondaryCheck9.Checked
            _enabledFlags(7) = SecondaryCheck7.Checked
            _enabledFlags(10) = SecondaryCheck10.Checked

            '--------------------------------
            'Define variables
            Dim plot_color As Color
            ' pic_max and pic_min carry each primary series' range from its branch below down to
            ' the percent scaling. Indices 5 to 10 don't reset them, but those indices never read
            ' them.
            Dim pic_max As Double = 100
            Dim pic_min As Double = 0
            'factor to convert time from seconds to 
            'appropriate units
            Dim t_ratio As Integer

            'size of the plot series
            Dim x_vals(Analysis.MyServices.Forms.MainForm.DataGridView19.Rows.Count) As Double
            ' Each array has Rows.Count + 1 slots, because a VB array bound is the last index.
            ' That is one more than the largest number of rows the filter below can accept.
            Dim y_vals(Analysis.MyServices.Forms.MainForm.DataGridView19.Rows.Count) As Double
            Dim scan_vals(Analysis.MyServices.Forms.MainForm.DataGridView19.Rows.Count) As Double

            Dim min_max_label As String = AppText.UiStrings.EmptyText

            'stablish the time units to plot at...
            If Analysis.MyServices.Forms.MainForm.TimeUnitCombo.SelectedIndex = 0 Then t_ratio = 1 : min_max_label = AppText.UiStrings.SecondsAxisTitle
            If Analysis.MyServices.Forms.MainForm.TimeUnitCombo.SelectedIndex = 1 Then t_ratio = 60 : min_max_label = AppText.UiStrings.MinutesAxisTitle
            If Analysis.MyServices.Forms.MainForm.TimeUnitCombo.SelectedIndex = 2 Then t_ratio = 3600 : min_max_label = AppText.UiStrings.HoursAxisTitle
            If Analysis.MyServices.Forms.MainForm.TimeUnitCombo.SelectedIndex = 3 Then t_ratio = 86400 : min_max_label = AppText.UiStrings.DaysAxisTitle

            'fill the list of series names
            If Y2SeriesCombo.Items.Count = 0 Then

                If Analysis.MyServices.Forms.MainForm.TrendCheck0.Checked = True Then Y2SeriesCombo.Items.Add(_labelNames(0))
                If Analysis.MyServices.Forms.MainForm.TrendCheck1.Checked = True Then Y2SeriesCombo.Items.Add(_labelNames(1))
                If Analysis.MyServices.Forms.MainForm.TrendCheck2.Checked = True Then Y2SeriesCombo.Items.Add(_labelNames(2))
                If Analysis.MyServices.Forms.MainForm.TrendCheck3.Checked = True Then Y2SeriesCombo.Items.Add(_labelNames(3))
                If Analysis.MyServices.Forms.MainForm.TrendCheck4.Checked = True Then Y2SeriesCombo.Items.Add(_labelNames(4))
                If Analysis.MyServices.Forms.MainForm.TrendCheck5.Checked = True Then Y2SeriesCombo.Items.Add(_labelNames(5))
                If Analysis.MyServices.Forms.MainForm.TrendCheck6.Checked = True Then Y2SeriesCombo.Items.Add(_labelNames(6))
                If Analysis.MyServices.Forms.MainForm.TrendCheck7.Checked = True Then Y2SeriesCombo.Items.Add(_labelNames(7))
                If Analysis.MyServices.Forms.MainForm.TrendCheck8.Checked = True Then Y2SeriesCombo.Items.Add(_labelNames(8))
                If Analysis.MyServices.Forms.MainForm.TrendCheck9.Checked = True Then Y2SeriesCombo.Items.Add(_labelNames(9))
                If Analysis.MyServices.Forms.MainForm.TrendCheck10.Checked = True Then Y2SeriesCombo.Items.Add(_labelNames(10))
                If Analysis.MyServices.Forms.MainForm.TrendCheck11.Checked = True Then Y2SeriesCombo.Items.Add(_labelNames(11))
                If Analysis.MyServices.Forms.MainForm.TrendCheck12.Checked = True Then Y2SeriesCombo.Items.Add(_labelNames(12))
                If Analysis.MyServices.Forms.MainForm.TrendCheck13.Checked = True Then Y2SeriesCombo.Items.Add(_labelNames(13))
                If Analysis.MyServices.Forms.MainForm.TrendCheck14.Checked = True Then Y2SeriesCombo.Items.Add(_labelNames(14))
                If Analysis.MyServices.Forms.MainForm.TrendCheck15.Checked = True Then Y2SeriesCombo.Items.Add(_labelNames(15))

            End If

            ' Defaults the Y2 choice to the first listed series so the secondary axis has an
            ' owner. An empty list leaves SelectedIndex at -1, which keeps AxisY2 disabled below.
            If Y2SeriesCombo.SelectedIndex = -1 And Y2SeriesCombo.Items.Count <> 0 Then Y2SeriesCombo.SelectedIndex = 0

            ' Exactly one of the sixteen If blocks below matches each i. An unticked index clears
            ' its existing points and jumps to the next index, so nothing after the blocks runs
            ' for it.
            For i As Integer = 0 To 15

                If i = 0 Then
                    If Analysis.MyServices.Forms.MainForm.TrendCheck0.Checked = True Then

                        ' SelectedValue is assigned to a Color, so each colour combo is expected
                        ' to be bound with Color values.
                        plot_color = Analysis.MyServices.Forms.MainForm.comboxToutColor.SelectedValue
                        pic_max = CDbl(Analysis.MyServices.Forms.MainForm.MaxText0.Text)
                        pic_min = CDbl(Analysis.MyServices.Forms.MainForm.MinText0.Text)

                    Else
                        ' IsUniqueName returning False means a series with this name already
                        ' exists, so its points can be cleared safely. A series never created is
                        ' simply skipped.
                        If TrendChart.Series.IsUniqueName(_labelNames(i)) = False Then
                            TrendChart.Series(_labelNames(i)).Points.Clear()
                        End If
                        Continue For
                    End If

                End If

                If i = 1 Then
                    If Analysis.MyServices.Forms.MainForm.TrendCheck1.Checked = True Then

                        plot_color = Analysis.MyServices.Forms.MainForm.ComboBox59.SelectedValue
                        pic_max = CDbl(Analysis.MyServices.Forms.MainForm.MaxText1.Text)
                        pic_min = CDbl(Analysis.MyServices.Forms.MainForm.MinText1.Text)

                    Else
                        If TrendChart.Series.IsUniqueName(_labelNames(i)) = False Then
                            TrendChart.Series(_labelNames(i)).Points.Clear()
                        End If
                        Continue For
                    End If

                End If

                '--------------------------------------------

                If i = 2 Then
                    If Analysis.MyServices.Forms.MainForm.TrendCheck2.Checked = True Then

                        plot_color = Analysis.MyServices.Forms.MainForm.ComboBox58.SelectedValue
                        pic_max = CDbl(Analysis.MyServices.Forms.MainForm.MaxText2.Text)
                        pic_min = CDbl(Analysis.MyServices.Forms.MainForm.MinText2.Text)

                    Else
                        If TrendChart.Series.IsUniqueName(_labelNames(i)) = False Then
                            TrendChart.Series(_labelNames(i)).Points.Clear()
                        End If
                        Continue For
                    End If

                End If
                '--------------------------------------------
                If i = 3 Then
                    If Analysis.MyServices.Forms.MainForm.TrendCheck3.Checked = True Then

                        plot_color = Analysis.MyServices.Forms.MainForm.ComboBox48.SelectedValue
                        pic_max = CDbl(Analysis.MyServices.Forms.MainForm.MaxText3.Text)
                        pic_min = CDbl(Analysis.MyServices.Forms.MainForm.MinText3.Text)

                    Else
                        If TrendChart.Series.IsUniqueName(_labelNames(i)) = False Then
                            TrendChart.Series(_labelNames(i)).Points.Clear()
                        End If
                        Continue For
                    End If

                End If

                If i = 4 Then
                    If Analysis.MyServices.Forms.MainForm.TrendCheck4.Checked = True Then

                        plot_color = Analysis.MyServices.Forms.MainForm.ComboBox47.SelectedValue
                        pic_max = CDbl(Analysis.MyServices.Forms.MainForm.MaxText4.Text)
                        pic_min = CDbl(Analysis.MyServices.Forms.MainForm.MinText4.Text)

                    Else
                        If TrendChart.Series.IsUniqueName(_labelNames(i)) = False Then
                            TrendChart.Series(_labelNames(i)).Points.Clear()
                        End If
                        Continue For
                    End If

                End If

                ' Indices 5 to 10 take only a colour and no min/max, because they are drawn
                ' unscaled on the secondary axis.
                If i = 5 Then
                    If Analysis.MyServices.Forms.MainForm.TrendCheck5.Checked = True Then

                        plot_color = Analysis.MyServices.Forms.MainForm.ComboBox46.SelectedValue

                    Else
                        If TrendChart.Series.IsUniqueName(_labelNames(i)) = False Then
                            TrendChart.Series(_labelNames(i)).Points.Clear()
                            ' The companion series is created together with the main one, so
                            ' whenever the main name exists the companion can be indexed by name.
                            TrendChart.Series(_notes(i)).Points.Clear()
                        End If
                        Continue For
                    End If

                End If

                If i = 6 Then
                    If Analysis.MyServices.Forms.MainForm.TrendCheck6.Checked = True Then

                        plot_color = Analysis.MyServices.Forms.MainForm.ComboBox32.SelectedValue

                    Else
                        If TrendChart.Series.IsUniqueName(_labelNames(i)) = False Then
                            TrendChart.Series(_labelNames(i)).Points.Clear()
                            TrendChart.Series(_notes(i)).Points.Clear()
                        End If
                        Continue For
                    End If

                End If

                If i = 7 Then
                    If Analysis.MyServices.Forms.MainForm.TrendCheck7.Checked = True Then

                        plot_color = Analysis.MyServices.Forms.MainForm.itemComboBox.SelectedValue

                    Else
                        If TrendChart.Series.IsUniqueName(_labelNames(i)) = False Then
                            TrendChart.Series(_labelNames(i)).Points.Clear()
                            TrendChart.Series(_notes(i)).Points.Clear()
                        End If
                        Continue For
                    End If

                End If

                If i = 8 Then
                    If Analysis.MyServices.Forms.MainForm.TrendCheck8.Checked = True Then

                        plot_color = Analysis.MyServices.Forms.MainForm.ComboBox39.SelectedValue

                    Else
                        If TrendChart.Series.IsUniqueName(_labelNames(i)) = False Then
                            TrendChart.Series(_labelNames(i)).Points.Clear()
                            TrendChart.Series(_notes(i)).Points.Clear()
                        End If
                        Continue For
                    End If

                End If

                If i = 9 Then
                    If Analysis.MyServices.Forms.MainForm.TrendCheck9.Checked = True Then

                        plot_color = Analysis.MyServices.Forms.MainForm.ComboBox36.SelectedValue

                    Else
                        If TrendChart.Series.IsUniqueName(_labelNames(i)) = False Then
                            TrendChart.Series(_labelNames(i)).Points.Clear()
                            TrendChart.Series(_notes(i)).Points.Clear()
                        End If
                        Continue For
                    End If

                End If

                If i = 10 Then
                    If Analysis.MyServices.Forms.MainForm.TrendCheck10.Checked = True Then

                        plot_color = Analysis.MyServices.Forms.MainForm.ComboBox45.SelectedValue

                    Else
                        If TrendChart.Series.IsUniqueName(_labelNames(i)) = False Then
                            TrendChart.Series(_labelNames(i)).Points.Clear()
                            TrendChart.Series(_notes(i)).Points.Clear()
                        End If
                        Continue For
                    End If

                End If

                If i = 11 Then
                    If Analysis.MyServices.Forms.MainForm.TrendCheck11.Checked = True Then

                        plot_color = Analysis.MyServices.Forms.MainForm.ComboBox43.SelectedValue
                        pic_max = CDbl(Analysis.MyServices.Forms.MainForm.MaxText11.Text)
                        pic_min = CDbl(Analysis.MyServices.Forms.MainForm.MinText11.Text)

                    Else
                        If TrendChart.Series.IsUniqueName(_labelNames(i)) = False Then
                            TrendChart.Series(_labelNames(i)).Points.Clear()
                        End If
                        Continue For
                    End If

                End If

                If i = 12 Then
                    If Analysis.MyServices.Forms.MainForm.TrendCheck12.Checked = True Then

                        plot_color = Analysis.MyServices.Forms.MainForm.ComboBox42.SelectedValue
                        pic_max = CDbl(Analysis.MyServices.Forms.MainForm.MaxText12.Text)
                        pic_min = CDbl(Analysis.MyServices.Forms.MainForm.MinText12.Text)

                    Else
                        If TrendChart.Series.IsUniqueName(_labelNames(i)) = False Then
                            TrendChart.Series(_labelNames(i)).Points.Clear()
                        End If
                        Continue For
                    End If

                End If

                If i = 13 Then
                    If Analysis.MyServices.Forms.MainForm.TrendCheck13.Checked = True Then

                        plot_color = Analysis.MyServices.Forms.MainForm.ComboBox41.SelectedValue
                        pic_max = CDbl(Analysis.MyServices.Forms.MainForm.MaxText13.Text)
                        pic_min = CDbl(Analysis.MyServices.Forms.MainForm.MinText13.Text)

                    Else
                        If TrendChart.Series.IsUniqueName(_labelNames(i)) = False Then
                            TrendChart.Series(_labelNames(i)).Points.Clear()
                        End If
                        Continue For
                    End If

                End If

                If i = 14 Then
                    If Analysis.MyServices.Forms.MainForm.TrendCheck14.Checked = True Then

                        plot_color = Analysis.MyServices.Forms.MainForm.ComboBox40.SelectedValue
                        pic_max = CDbl(Analysis.MyServices.Forms.MainForm.MaxText14.Text)
                        pic_min = CDbl(Analysis.MyServices.Forms.MainForm.MinText14.Text)

                    Else
                        If TrendChart.Series.IsUniqueName(_labelNames(i)) = False Then
                            TrendChart.Series(_labelNames(i)).Points.Clear()
                        End If
                        Continue For
                    End If

                End If

                If i = 15 Then
                    If Analysis.MyServices.Forms.MainForm.TrendCheck15.Checked = True Then

                        plot_color = Analysis.MyServices.Forms.MainForm.ComboBox44.SelectedValue
                        pic_max = CDbl(Analysis.MyServices.Forms.MainForm.MaxText15.Text)
                        pic_min = CDbl(Analysis.MyServices.Forms.MainForm.MinText15.Text)

                    Else
                        If TrendChart.Series.IsUniqueName(_labelNames(i)) = False Then
                            TrendChart.Series(_labelNames(i)).Points.Clear()
                        End If
                        Continue For
                    End If

                End If

                'delete all lines related to a different symbol
                If _firstVisibleIndex <> CInt(NumericUpDown15.Text) Then

                    ' A symbol change is recorded once and resets _sampleIndex to 1. NumericUpDown15
                    ' must hold integer text.
                    _firstVisibleIndex = CInt(NumericUpDown15.Text) : _sampleIndex = 1
                    If TrendChart.Series.IsUniqueName(_labelNames(i)) = False Then
                        TrendChart.Series(_labelNames(i)).Points.Clear()
                    End If

                End If

                ' Clearing every active series here means each call redraws from an empty series
                ' rather than adding to earlier points.
                If TrendChart.Series.IsUniqueName(_labelNames(i)) = False Then
                    TrendChart.Series(_labelNames(i)).Points.Clear()
                End If

                ' A grid with a single row stops the whole index loop, not just this series. Later
                ' indices keep whatever points they had, and only this series has been cleared.
                If Analysis.MyServices.Forms.MainForm.DataGridView19.Rows.Count = 1 Then Exit For
                'Range of valid index in a 0-based array
                Dim upper As Integer = Analysis.MyServices.Forms.MainForm.DataGridView19.Rows.Count - 1

                If lastscan <> 0 Then
                    lastscan = Analysis.MyServices.Forms.MainForm.DataGridView19.Rows.Count - 3
                    'sets number of points to get into the graph
                    upper = lastscan + (Drag_Drop.N_PS - 1)
                End If

                ' rows_cant counts accepted rows starting from -1, so after the loop it is the
                ' index of the last filled slot. It stays -1 when no row matches, which makes the
                ' DataTable fill loop below run zero times.
                Dim rows_cant As Integer = -1

                'cycle through the scan rows of the selected symbol
                'and feed them into the smaller plot arrays
                For r As Integer = lastscan To upper

                    ' Rows are kept only when column 29 equals the NumericUpDown15 number, and
                    ' rows tagged as excluded in column 22 are dropped. Late-bound comparison of
                    ' the cell Value means an empty or non-numeric cell can throw here.
                    If Analysis.MyServices.Forms.MainForm.DataGridView19.Item(29, r).Value <> CInt(NumericUpDown15.Text) Then Continue For
                    If Analysis.MyServices.Forms.MainForm.DataGridView19.Item(22, r).Value = AppText.UiStrings.ExcludedRowTag Then Continue For

                    rows_cant = rows_cant + 1

                    ' Looks up the GasGrid row whose column 0 matches this scan's column 29 value,
                    ' and copies its non-empty columns into _primaryValues. Column 7 goes to slot
                    ' 5, 8 to slot 6, 9 to slot 9, 10 to slot 7 and 26 to slot 10. An empty cell
                    ' keeps the earlier value, and the last matching row wins.
                    For j = 0 To Analysis.MyServices.Forms.MainForm.GasGrid.Rows.Count - 1
                        If Analysis.MyServices.Forms.MainForm.DataGridView19.Item(29, r).Value = Analysis.MyServices.Forms.MainForm.GasGrid.Item(0, j).Value Then

                            If Analysis.MyServices.Forms.MainForm.GasGrid.Item(7, j).Value <> AppText.UiStrings.EmptyText Then
                                _primaryValues(5) = Analysis.MyServices.Forms.MainForm.GasGrid.Item(7, j).Value
                            End If

                            If Analysis.MyServices.Forms.MainForm.GasGrid.Item(8, j).Value <> AppText.UiStrings.EmptyText Then
                                _primaryValues(6) = Analysis.MyServices.Forms.MainForm.GasGrid.Item(8, j).Value
                            End If

                            If Analysis.MyServices.Forms.MainForm.GasGrid.Item(9, j).Value <> AppText.UiStrings.EmptyText Then
                                _primaryValues(9) = Analysis.MyServices.Forms.MainForm.GasGrid.Item(9, j).Value
                            End If

                            If Analysis.MyServices.Forms.MainForm.GasGrid.Item(10, j).Value <> AppText.UiStrings.EmptyText Then
                                _primaryValues(7) = Analysis.MyServices.Forms.MainForm.GasGrid.Item(10, j).Value
                            End If

                            If Analysis.MyServices.Forms.MainForm.GasGrid.Item(26, j).Value <> AppText.UiStrings.EmptyText Then
                                _primaryValues(10) = Analysis.MyServices.Forms.MainForm.GasGrid.Item(26, j).Value
                            End If

                        End If
                    Next j

                    ' x is time in the chosen unit, y is the raw value from this trend's mapped
                    ' column, and scan_vals keeps the scan number from column 0.
                    x_vals(rows_cant) = CDbl(Analysis.MyServices.Forms.MainForm.DataGridView19.Item(1, r).Value) / t_ratio
                    y_vals(rows_cant) = Analysis.MyServices.Forms.MainForm.DataGridView19.Item(outScanCol(i), r).Value 'this column relates to the chosen trend in the form...
                    scan_vals(rows_cant) = CInt(Analysis.MyServices.Forms.MainForm.DataGridView19.Item(0, r).Value)

30:
                Next r


                'Take corresponding properties
                With TrendChart.ChartAreas(0).AxisX 'whatever chart area you want
                    ' Axis styling is reapplied on every pass of the index loop. The result is the
                    ' same each time, except that the Y limits depend on the check boxes read
                    ' below.
                    .LabelStyle.Format = AppText.UiStrings.AxisLabelFormat()
                    .Title = min_max_label
                    .TitleFont = New System.Drawing.Font(New FontFamily(AppText.UiStrings.ChartFontName), 7, FontStyle.Regular)
                End With

                With TrendChart.ChartAreas(0).AxisY 'whatever chart area you want
                    .LabelStyle.Format = AppText.UiStrings.AxisLabelFormat()
                    .Title = AppText.UiStrings.YAxisTitle
                    .TitleFont = New System.Drawing.Font(New FontFamily(AppText.UiStrings.ChartFontName), 7, FontStyle.Regular)
                End With

                TrendChart.ChartAreas(0).AxisY.MinorGrid.Enabled = False
                TrendChart.ChartAreas(0).AxisX.IsLogarithmic = False
                TrendChart.ChartAreas(0).AxisY.IsLogarithmic = False
                ' Turning off IsStartedFromZero lets both axes fit the data range instead of
                ' always including zero.
                TrendChart.ChartAreas(0).AxisX.IsStartedFromZero = False
                TrendChart.ChartAreas(0).AxisY.IsStartedFromZero = False

                ' A ticked CheckBox1 or CheckBox2 fixes the primary Y maximum or minimum from
                ' TextBox8 or TextBox1. Otherwise NaN returns that limit to automatic scaling, and
                ' any exception from RecalculateAxesScale is discarded. Primary-axis series later
                ' force the range to 0–100 anyway.
                If CheckBox1.Checked Then
                    TrendChart.ChartAreas(0).AxisY.Maximum = CDbl(TextBox8.Text)
                Else
                    TrendChart.ChartAreas(0).AxisY.Maximum = Double.NaN
                    Try
                        TrendChart.ChartAreas(0).RecalculateAxesScale()
                    Catch ex As Exception
                    End Try
                End If

                If CheckBox2.Checked Then
                    TrendChart.ChartAreas(0).AxisY.Minimum = CDbl(TextBox1.Text)
                Else
                    TrendChart.ChartAreas(0).AxisY.Minimum = Double.NaN
                    Try
                        TrendChart.ChartAreas(0).RecalculateAxesScale()
                    Catch ex As Exception
                    End Try
                End If

                ' The X axis starts at the first gathered row's time, which is in grid order and
                ' not necessarily the smallest time. With no rows, x_vals(0) is 0.
                TrendChart.ChartAreas(0).AxisX.Minimum = x_vals(0)

                TrendChart.ChartAreas(0).AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
                TrendChart.ChartAreas(0).AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash

                ' Lets the user drag-select a range along the time axis.
                TrendChart.ChartAreas(0).CursorX.IsUserSelectionEnabled = True

                'Create a DataTable.
                Dim DT As New System.Data.DataTable
                'Define DataTable columns
                DT.Columns.Add(AppText.UiStrings.TimeColumnName, GetType(Double))
                DT.Columns.Add(AppText.UiStrings.ValueColumnName, GetType(Double))
                'fill the datatable in (x,y) components to later sort it
                If lastscan <> 0 Then
                    lastscan = Analysis.MyServices.Forms.MainForm.DataGridView19.Rows.Count - 3
                    upper = lastscan + (Drag_Drop.N_PS - 1)
                End If

                ' Copies only the filled slots 0 to rows_cant into the table, so the unused tail
                ' of x_vals and y_vals never reaches the chart.
                For r As Integer = 0 To rows_cant

                    DT.Rows.Add(x_vals(r), y_vals(r))

                Next r

                'filter into a display table
                Dim DV As DataView = DT.DefaultView
                ' ToTable returns a new table in the view's sort order, and the plot then walks
                ' newDT row by row in that order.
                DV.Sort = AppText.UiStrings.SortExpression

                Dim newDT As DataTable = DV.ToTable 'we sort the datatable

                'find max and min carefully
                If newDT IsNot Nothing Then

                    ' Stores the largest and smallest value among rows with non-negative time.
                    ' With no such rows, Max throws on the empty sequence, the empty Catch absorbs
                    ' it, and both fields keep their earlier values.
                    Try

                        'Find max and min
                        _minimums(i) = (From rowval In newDT.AsEnumerable().Where(Function(row) row.Field(Of Double)(AppText.UiStrings.TimeColumnName) >= 0) Select CDbl(rowval.Field(Of Double)(1))).Max()
                        _limitValues(i) = (From rowval In newDT.AsEnumerable().Where(Function(row) row.Field(Of Double)(AppText.UiStrings.TimeColumnName) >= 0) Select CDbl(rowval.Field(Of Double)(1))).Min()

                    Catch ex As Exception

                    End Try
                End If

                ' dt_a and dt_b are read by column position, 0 for time and 1 for value. dt_c
                ' holds the signed values and is filled only for secondary-axis series.
                Dim dt_a(newDT.Rows.Count) As Double
                Dim dt_b(newDT.Rows.Count) As Double
                Dim dt_c(newDT.Rows.Count) As Double

                If newDT.Rows.Count > 0 Then

                    For I_dt As Integer = 0 To newDT.Rows.Count - 1

                        dt_a(I_dt) = CDbl(newDT.Rows(I_dt).Item(0))
                        dt_b(I_dt) = CDbl(newDT.Rows(I_dt).Item(1))

                    Next

                End If

10:
                ' The series is created on first use with a width-2 border. For indices 5 to 10
                ' its dashed companion is created at the same moment, which is what lets later
                ' code index _notes(i) without checking.
                If TrendChart.Series.IsUniqueName(_labelNames(i)) = True Then
                    TrendChart.Series.Add(_labelNames(i))
                    TrendChart.Series(_labelNames(i)).Points.Clear()
                    TrendChart.Series(_labelNames(i)).BorderWidth = 2

                    If i > 4 And i < 11 Then
                        TrendChart.Series.Add(_notes(i))
                        TrendChart.Series(_notes(i)).Points.Clear()
                        TrendChart.Series(_notes(i)).BorderWidth = 3
                        TrendChart.Series(_notes(i)).BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.DashDotDot
                    End If

                End If

                ' The companion line uses the same colour as its main series, so the two read as a
                ' pair on the chart.
                If i > 4 And i < 11 Then

                    TrendChart.Series(_notes(i)).Points.Clear()
                    TrendChart.Series(_notes(i)).ChartType = DataVisualization.Charting.SeriesChartType.Line
                    TrendChart.Series(_notes(i)).Color = plot_color

                End If

                ' CtrlP5 chooses smoothed spline drawing or straight line segments for the main
                ' series.
                If CtrlP5.Checked = True Then

                    TrendChart.Series(_labelNames(i)).ChartType = DataVisualization.Charting.SeriesChartType.Spline

                End If

                If CtrlP5.Checked = False Then

                    TrendChart.Series(_labelNames(i)).ChartType = DataVisualization.Charting.SeriesChartType.Line

                End If

                TrendChart.Series(_labelNames(i)).Color = plot_color

                For I_dt As Integer = 0 To newDT.Rows.Count - 1

                    ' Points with negative time are skipped entirely, including the companion
                    ' line's endpoint and the label step below.
                    If dt_a(I_dt) >= 0 Then

                        'sign convention
                        If i > 4 And i < 11 Then

                            TrendChart.Series(_notes(i)).YAxisType = DataVisualization.Charting.AxisType.Secondary

                            ' The companion series gets at most two points, at the first and last
                            ' sorted times and both at _primaryValues(i), which draws a flat
                            ' reference line across the series' span. Index 8 never gets this
                            ' line.
                            If i <> 8 And I_dt = 0 Then

                                If _enabledFlags(i) = True Then

                                    TrendChart.Series(_notes(i)).Points.AddXY(dt_a(I_dt), _primaryValues(i))

                                End If

                            End If

                            If i <> 8 And I_dt = newDT.Rows.Count - 1 Then

                                If _enabledFlags(i) = True Then

                                    TrendChart.Series(_notes(i)).Points.AddXY(dt_a(I_dt), _primaryValues(i))

                                End If

                            End If

                            ' A value of negative infinity is replaced by 100 before the sign is
                            ' applied, so for index 9 it plots at -100.
                            If Double.IsNegativeInfinity(dt_b(I_dt)) Then dt_b(I_dt) = 100

                            dt_c(I_dt) = _indexValues(i) * dt_b(I_dt)

                            TrendChart.Series(_labelNames(i)).YAxisType = DataVisualization.Charting.AxisType.Secondary
                            TrendChart.Series(_labelNames(i)).Points.AddXY(dt_a(I_dt), dt_c(I_dt)) 'row I_dt is x so we use the magnitude of the time for our x value
                            ' AxisY2 is shown only while the selected Y2 item equals this series'
                            ' name. The last series processed that matches decides the axis title,
                            ' colour and range.
                            If Y2SeriesCombo.SelectedIndex = -1 Then
                                TrendChart.ChartAreas(0).AxisY2.Enabled = DataVisualization.Charting.AxisEnabled.False
                            End If

                            If Y2SeriesCombo.SelectedIndex > -1 Then

                                If Y2SeriesCombo.SelectedItem.ToString = AppText.UiStrings.EmptyText Then
                                    TrendChart.ChartAreas(0).AxisY2.Enabled = DataVisualization.Charting.AxisEnabled.False

                                End If

                                If Y2SeriesCombo.SelectedItem.ToString <> AppText.UiStrings.EmptyText Then

                                    If Y2SeriesCombo.SelectedItem.ToString = _labelNames(i) Then
                                        TrendChart.ChartAreas(0).AxisY2.Enabled = DataVisualization.Charting.AxisEnabled.True
                                        TrendChart.ChartAreas(0).RecalculateAxesScale()
                                        With TrendChart.ChartAreas(0).AxisY2
                                            .LabelStyle.Format = AppText.UiStrings.Y2LabelFormat
                                            ' The secondary title joins the series name with the
                                            ' input name chosen for this index, and the axis parts
                                            ' take the series colour so the axis visibly belongs
                                            ' to that curve.
                                            .Title = AppText.UiStrings.Y2TitlePrefix & _labelNames(i) & AppText.UiStrings.Y2TitleSeparator & _inputNames(i) & AppText.UiStrings.Y2TitleSuffix()
                                            .TitleFont = New System.Drawing.Font(New FontFamily(AppText.UiStrings.ChartFontName), 8, FontStyle.Regular)
                                            .TitleForeColor = plot_color
                                        End With

                                        TrendChart.ChartAreas(0).AxisY2.LineColor = plot_color
                                        TrendChart.ChartAreas(0).AxisY2.LabelStyle.ForeColor = plot_color
                                        TrendChart.ChartAreas(0).AxisY2.MajorTickMark.LineColor = plot_color

                                        ' When CheckBox6 is ticked, the secondary range is
                                        ' symmetric about zero. For example, a TextBox14 value of
                                        ' 5 gives -5 to 5, which keeps sign-flipped curves
                                        ' centred. Otherwise NaN restores automatic scaling.
                                        If CheckBox6.Checked Then
                                            TrendChart.ChartAreas(0).AxisY2.Maximum = CDbl(TextBox14.Text)
                                            TrendChart.ChartAreas(0).AxisY2.Minimum = -CDbl(TextBox14.Text)

                                        Else
                                            TrendChart.ChartAreas(0).AxisY2.Maximum = Double.NaN
                                            TrendChart.ChartAreas(0).AxisY2.Minimum = Double.NaN

                                            Try
                                                TrendChart.ChartAreas(0).RecalculateAxesScale()
                                            Catch ex As Exception
                                            End Try

                                        End If

                                    End If


                                End If

                            End If

                        Else
                            Dim pic_min_indx As Double
                            Dim pic_max_indx As Double

                            If CheckBox2.Checked = True Then pic_min_indx = CDbl(TextBox1.Text)
                            If CheckBox1.Checked = True Then pic_max_indx = CDbl(TextBox8.Text)

                            'scale factor
                            Dim sign_index As Double = 1

                            ' Index 13 values are multiplied by 100 before scaling. For example,
                            ' 0.2 becomes 20 and is then compared against MinText13 and MaxText13.
                            If i = 13 Then
                                sign_index = 100
                            Else
                                sign_index = 1
                            End If


                            ' Converts the value to a percent of its own min/max range. With
                            ' pic_min 0, pic_max 50 and a value of 20, the point plots at 40, so
                            ' series with different units share the 0–100 primary axis.
                            Dim H_ind As Double = ((dt_b(I_dt) * sign_index - pic_min) / (pic_max - pic_min)) * 100

                            TrendChart.Series(_labelNames(i)).YAxisType = DataVisualization.Charting.AxisType.Primary
                            TrendChart.Series(_labelNames(i)).Points.AddXY(dt_a(I_dt), H_ind) 'row I_dt is x so we use the magnitude of the time for our x value
                            If CheckBox3.Checked Then
                                TrendChart.ChartAreas(0).AxisY.Enabled = DataVisualization.Charting.AxisEnabled.True
                            Else
                                TrendChart.ChartAreas(0).AxisY.Enabled = DataVisualization.Charting.AxisEnabled.False
                            End If

                            ' The primary axis is pinned to 0–100 to match the percent scaling.
                            ' This replaces the CheckBox1 and CheckBox2 limits set earlier in the
                            ' pass.
                            TrendChart.ChartAreas(0).AxisY.Maximum = 100
                            TrendChart.ChartAreas(0).AxisY.Minimum = 0

                            If Y2SeriesCombo.SelectedIndex = -1 Then
                                TrendChart.ChartAreas(0).AxisY2.Enabled = DataVisualization.Charting.AxisEnabled.False
                            End If

                            If Y2SeriesCombo.SelectedIndex > -1 Then

                                If Y2SeriesCombo.SelectedItem.ToString = AppText.UiStrings.EmptyText Then

                                    TrendChart.ChartAreas(0).AxisY2.Enabled = DataVisualization.Charting.AxisEnabled.False

                                End If

                                If Y2SeriesCombo.SelectedItem.ToString <> AppText.UiStrings.EmptyText Then
                                    If Y2SeriesCombo.SelectedItem.ToString <> AppText.UiStrings.NoY2Selection Then

                                        If Y2SeriesCombo.SelectedItem.ToString = _labelNames(i) Then

                                            TrendChart.ChartAreas(0).AxisY2.Enabled = DataVisualization.Charting.AxisEnabled.True

                                            With TrendChart.ChartAreas(0).AxisY2
                                                .LabelStyle.Format = AppText.UiStrings.Y2LabelFormat
                                                .Title = _labelNames(i) & AppText.UiStrings.Y2TitleSeparator & _inputNames(i)
                                                .TitleFont = New System.Drawing.Font(New FontFamily(AppText.UiStrings.ChartFontName), 8, FontStyle.Regular)
                                                .TitleForeColor = plot_color
                                            End With

                                            ' For a primary series chosen in Y2SeriesCombo, the
                                            ' secondary axis shows its original min/max. The 0–100
                                            ' percent curve can then be read in real units against
                                            ' the right-hand scale.
                                            TrendChart.ChartAreas(0).AxisY2.Maximum = pic_max
                                            TrendChart.ChartAreas(0).AxisY2.Minimum = pic_min
                                            TrendChart.ChartAreas(0).AxisY2.LineColor = plot_color
                                            TrendChart.ChartAreas(0).AxisY2.LabelStyle.ForeColor = plot_color
                                            TrendChart.ChartAreas(0).AxisY2.MajorTickMark.LineColor = plot_color

                                        End If
                                    End If
                                End If
66:
                            End If

                        End If

                        'label the series with its name
                        If CheckBox8.Checked Then

                            ' Only point 0 carries the series name as a label. The label text uses
                            ' ContrastColor of the series colour on a background of that colour.
                            TrendChart.Series(_labelNames(i)).Points(0).Label = _labelNames(i)
                            TrendChart.Series(_labelNames(i)).LabelForeColor = ContrastColor(plot_color)
                            TrendChart.Series(_labelNames(i)).LabelBackColor = plot_color

                        End If

                    End If

                Next I_dt

                ' The tables and view are rebuilt for each index, so they are cleared and disposed
                ' before the next series starts.
                DT.Clear() : newDT.Clear()
                DT.Dispose() : newDT.Dispose() : DV.Dispose()

34:
            Next i


        End Sub
    End Class
End Namespace
