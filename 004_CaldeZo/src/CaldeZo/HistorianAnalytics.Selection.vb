' Exports a chosen sample range and log list to files, computes minimum and maximum figures over a
' range of the loaded data table, switches the chart's display mode from menu items, and reloads
' and selects log files. Rows StartSample through EndSample of _dataTable are copied into arrays
' by FillStatisticsSecondary or FillStatisticsPrimary. Minimum and max then reduce those arrays
' into text boxes and the report form. Each mode handler sets _chartMode, calls ClearModeSelection
' while keeping its own item's check state, then runs reset, InitChartSeries, plot_chart and
' LoadSelectedData in that order. LoadSelectedData looks at which list box has a selection and
' either plots afresh or re-reads every log in the selected list before plotting.
Imports System.IO
Imports System.Text
Imports Analysis

Namespace CaldeZo
Partial Public Class HistorianAnalytics
    Inherits Form

    ''' <summary>
    ''' Writes rows StartSample through EndSample of _dataTable to a dataset file, and the selected
    ''' log names to a companion file. Both files share one stem built from the prefix in TextBox21
    ''' and a session number. The number is then stored in SessionTextBox, so the next call offers
    ''' to reuse it.
    ''' </summary>
    Public Sub WriteDataSet()
        Dim SS As Integer
        ' An empty prefix stops here, before any session number is chosen or any file is created.
        If TextBox21.Text = AppText.UiStrings.EmptyText() Then
            MsgBox(AppText.UiStrings.NoPrefixSpecified())
            Exit Sub
        End If
        Dim SessionFlag As Integer
        ' With a session already set, Yes reuses its number, No draws a new one and Cancel writes
        ' nothing. Reusing relies on an implicit String-to-Integer conversion, so the box must
        ' hold a whole number.
        If SessionTextBox.Text <> AppText.UiStrings.EmptyText() Then
            Dim result As DialogResult
            result = MessageBox.Show(AppText.UiStrings.SessionAlreadyExistsChooseNewSession(), AppText.UiStrings.OverwriteSession(), MessageBoxButtons.YesNoCancel)
            If result = DialogResult.Cancel Then
                Exit Sub
            ElseIf result = DialogResult.No Then
                Dim are As New Random
                ' Random.Next(9999999) returns a value from 0 to 9999998.
                SessionFlag = are.Next(9999999)
            ElseIf result = DialogResult.Yes Then
                SessionFlag = SessionTextBox.Text
            End If
        End If
        ' Runs only when no session was set. After the branch above the box is still non-empty, so
        ' a number chosen there is not replaced here.
        If SessionTextBox.Text = AppText.UiStrings.EmptyText() Then
            Dim are As New Random
            SessionFlag = are.Next(9999999)
        End If
        ' The two paths differ only in extension: prefix, separator, session number and extension,
        ' in that order. A session of 42 gives the stem prefix + separator + 42 for both files.
        Dim cl As String = TextBox21.Text & AppText.UiStrings.PathSeparator() & SessionFlag & AppText.UiStrings.DataSetExtension()
        Dim al As String = TextBox21.Text & AppText.UiStrings.PathSeparator() & SessionFlag & AppText.UiStrings.DatExtension()
        MsgBox(AppText.UiStrings.DataWillGetPrinted() + cl)
        Dim i As Integer
        SS = CInt(EndSampleTextBox.Text) - CInt(StartSampleTextBox.Text)
        ' File.Create truncates an existing file, so answering Yes replaces the earlier data for
        ' that session.
        Using fs As FileStream = File.Create(cl)
            ' The loop bounds are converted implicitly from the text boxes. i serves as both the
            ' written sample index and the row index, so every index in the range must be an
            ' existing row. The first field is i, not column 0, followed by columns 1 to 15.
            For i = StartSampleTextBox.Text To EndSampleTextBox.Text Step 1
                ' GetBytes never emits a byte-order mark, so no preamble is written even though
                ' the encoding is constructed with one enabled.
                Dim info As Byte() = New UTF8Encoding(True).GetBytes(i & AppText.UiStrings.FieldSeparator() & _dataTable.Rows(i)(1) & AppText.UiStrings.FieldSeparator() & _dataTable.Rows(i)(2) & AppText.UiStrings.FieldSeparator() & _dataTable.Rows(i)(3) & AppText.UiStrings.FieldSeparator() & _dataTable.Rows(i)(4) & AppText.UiStrings.FieldSeparator() & _dataTable.Rows(i)(5) & AppText.UiStrings.FieldSeparator() & _dataTable.Rows(i)(6) & AppText.UiStrings.FieldSeparator() & _dataTable.Rows(i)(7) & AppText.UiStrings.FieldSeparator() & _dataTable.Rows(i)(8) & AppText.UiStrings.FieldSeparator() & _dataTable.Rows(i)(9) & AppText.UiStrings.FieldSeparator() & _dataTable.Rows(i)(10) & AppText.UiStrings.FieldSeparator() & _dataTable.Rows(i)(11) & AppText.UiStrings.FieldSeparator() & _dataTable.Rows(i)(12) & AppText.UiStrings.FieldSeparator() & _dataTable.Rows(i)(13) & AppText.UiStrings.FieldSeparator() & _dataTable.Rows(i)(14) & AppText.UiStrings.FieldSeparator() & _dataTable.Rows(i)(15) & AppText.UiStrings.NewLine())
                fs.Write(info, 0, info.Length)
            Next
        End Using
        Using fs2 As FileStream = File.Create(al)
            ' One line per entry, in the list's current order, whether or not the entry is
            ' selected.
            For i = 0 To SelectedLogsListBox.Items.Count - 1 Step 1
                Dim info As Byte() = New UTF8Encoding(True).GetBytes(SelectedLogsListBox.Items(i).ToString + AppText.UiStrings.NewLine())
                fs2.Write(info, 0, info.Length)
            Next
        End Using
        ' Keeping the number here makes the next export detect an existing session and ask whether
        ' to overwrite it.
        SessionTextBox.Text = SessionFlag
        Exit Sub
    End Sub

    ''' <summary>
    ''' Validates the sample range and sizes the arrays, then fills them through
    ''' FillStatisticsSecondary, which also writes the minimum and maximum values into the
    ''' statistics text boxes.
    ''' </summary>
    Private Sub LoadStatisticsArrays()
        If StartSampleTextBox.Text = AppText.UiStrings.EmptyText() Or EndSampleTextBox.Text = AppText.UiStrings.EmptyText() Then
            MsgBox(AppText.UiStrings.NoLogMeasurementSelected())
            Exit Sub
        End If
        ' The text values are subtracted through implicit numeric conversion. Start 10 and end 14
        ' give N = 4, and Dim x(N) then makes arrays of 5 elements, indices 0 to 4, one per row 10
        ' through 14.
        Dim N As Integer = (EndSampleTextBox.Text) - (StartSampleTextBox.Text)
        Dim pnt(N) As String
        Dim v1(N), v2(N), v3(N), v4(N), v5(N) As Double
        FillStatisticsSecondary(pnt, v1, v2, v3, v4, v5, N)
    End Sub

    ''' <summary>
    ''' Fills the same arrays as LoadStatisticsArrays, then appends to the report form the minimum
    ''' and maximum of val1, val2 and val5. It reuses N so that Minimum and max scan exactly the
    ''' filled indices.
    ''' </summary>
    Private Sub ShowStatisticsReport(sender As Object, e As EventArgs)
        If StartSampleTextBox.Text = AppText.UiStrings.EmptyText() Or EndSampleTextBox.Text = AppText.UiStrings.EmptyText() Then
            MsgBox(AppText.UiStrings.NoLogMeasurementSelected())
            Exit Sub
        End If
        Dim N As Integer = (EndSampleTextBox.Text) - (StartSampleTextBox.Text)
        Dim pnt(N) As String
        Dim v1(N), v2(N), v3(N), v4(N), v5(N) As Double
        FillStatisticsSecondary(pnt, v1, v2, v3, v4, v5, N)
        ' The report's existing text is kept and added to, so each call appends another block
        ' after any earlier ones.
        My.Forms.AnalyticsReport.Show()
        My.Forms.AnalyticsReport.ReportRichTextBox.Text = My.Forms.AnalyticsReport.ReportRichTextBox.Text + AppText.UiStrings.AnalyticsReportTrend()
        My.Forms.AnalyticsReport.ReportRichTextBox.Text = My.Forms.AnalyticsReport.ReportRichTextBox.Text & AppText.UiStrings.MeanMinimum() & Minimum(v1, N) & AppText.UiStrings.MeanMaximum() & max(v1, N) & AppText.UiStrings.LineBreak()
        My.Forms.AnalyticsReport.ReportRichTextBox.Text = My.Forms.AnalyticsReport.ReportRichTextBox.Text & AppText.UiStrings.DeviationMinimum() & Minimum(v2, N) & AppText.UiStrings.ValueMaximum() & max(v2, N) & AppText.UiStrings.LineBreak()
        My.Forms.AnalyticsReport.ReportRichTextBox.Text = My.Forms.AnalyticsReport.ReportRichTextBox.Text & AppText.UiStrings.ScoreMinimum() & Minimum(v5, N) & AppText.UiStrings.ValueMaximum() & max(v5, N) & AppText.UiStrings.ClosingText()
        Exit Sub
    End Sub

    ''' <summary>
    ''' For each row in the range, copies column 2 as a label and columns 3, 5 and 11 into val1,
    ''' val2 and val5, and sets val3 and val4 to zero. The arrays need at least end - start + 1
    ''' elements, and N must equal end - start.
    ''' </summary>
    Private Sub FillStatisticsSecondary(ByRef pnt As Array, ByRef val1 As Array, ByRef val2 As Array, ByRef val3 As Array, ByRef val4 As Array, ByRef val5 As Array, ByRef N As Integer)
        If StartSampleTextBox.Text = AppText.UiStrings.EmptyText() Or EndSampleTextBox.Text = AppText.UiStrings.EmptyText() Then
            MsgBox(AppText.UiStrings.NoLogMeasurementSelected())
            Exit Sub
        End If
        Dim j As Integer
        ' j starts at -1 and is incremented before use, so the first row of the range lands at
        ' array index 0.
        j = -1
        Dim i As Integer
        For i = StartSampleTextBox.Text To EndSampleTextBox.Text Step 1
            j = j + 1
            Dim l As Integer
            ' Only columns up to Columns.Count - 1 are visited. If the table has fewer than 12
            ' columns, val5 is never assigned for that row.
            For l = 2 To _dataTable.Columns.Count - 1 Step 1
                If l = 2 Then
                    pnt(j) = CStr(_dataTable.Rows(i)(l))
                End If
                If l = 3 Then
                    val1(j) = _dataTable.Rows(i)(l)
                End If
                If l = 5 Then
                    val2(j) = _dataTable.Rows(i)(l)
                End If
                If l = 5 Then
                    val3(j) = 0
                End If
                If l = 6 Then
                    val4(j) = 0
                End If
                If l = 11 Then
                    val5(j) = _dataTable.Rows(i)(l)
                End If
            Next
        Next
        ' Only val1, val2 and val5 are shown. TextBox15 to TextBox18 keep whatever they held
        ' before.
        TextBox11.Text = Minimum(val1, N)
        TextBox12.Text = max(val1, N)
        TextBox13.Text = Minimum(val2, N)
        TextBox14.Text = max(val2, N)
        TextBox19.Text = Minimum(val5, N)
        TextBox20.Text = max(val5, N)
        Exit Sub
    End Sub

    ''' <summary>
    ''' Same walk as FillStatisticsSecondary, but it reads columns 4, 7, 12, 13 and 14 into val1 to
    ''' val5 and fills all ten statistics boxes.
    ''' </summary>
    Private Sub FillStatisticsPrimary(ByRef pnt As Array, ByRef val1 As Array, ByRef val2 As Array, ByRef val3 As Array, ByRef val4 As Array, ByRef val5 As Array, ByRef N As Integer)
        If StartSampleTextBox.Text = AppText.UiStrings.EmptyText() Or EndSampleTextBox.Text = AppText.UiStrings.EmptyText() Then
            MsgBox(AppText.UiStrings.NoLogMeasurementSelected())
            Exit Sub
        End If
        Dim j As Integer
        j = -1
        Dim i As Integer
        For i = StartSampleTextBox.Text To EndSampleTextBox.Text Step 1
            j = j + 1
            Dim l As Integer
            For l = 2 To _dataTable.Columns.Count - 1 Step 1
                If l = 2 Then
                    pnt(j) = CStr(_dataTable.Rows(i)(l))
                End If
                If l = 4 Then
                    val1(j) = _dataTable.Rows(i)(l)
                End If
                If l = 7 Then
                    val2(j) = _dataTable.Rows(i)(l)
                End If
                If l = 12 Then
                    val3(j) = _dataTable.Rows(i)(l)
                End If
                If l = 13 Then
                    val4(j) = _dataTable.Rows(i)(l)
                End If
                If l = 14 Then
                    val5(j) = _dataTable.Rows(i)(l)
                End If
            Next
        Next
        ' Each pair of boxes receives the minimum and maximum of one array over indices 0 to N.
        TextBox11.Text = Minimum(val1, N)
        TextBox12.Text = max(val1, N)
        TextBox13.Text = Minimum(val2, N)
        TextBox14.Text = max(val2, N)
        TextBox15.Text = Minimum(val3, N)
        TextBox16.Text = max(val3, N)
        TextBox17.Text = Minimum(val4, N)
        TextBox18.Text = max(val4, N)
        TextBox19.Text = Minimum(val5, N)
        TextBox20.Text = max(val5, N)
        Exit Sub
    End Sub

    ''' <summary>
    ''' Starts from what max returns for the same range, then lowers the result whenever an element
    ''' is smaller. For {3, 1, 2} with dimension 2, the start value is 3 and becomes 1 at index 1,
    ''' and 1 is returned.
    ''' </summary>
    Public Function Minimum(ByRef vector As Array, ByRef dimension As Integer) As Double
        Dim i As Integer
        Minimum = max(vector, dimension)
        ' Indices 0 to dimension are scanned, so vector must have at least dimension+1 elements.
        For i = 0 To dimension Step 1
            If vector(i) < Minimum Then
                Minimum = vector(i)
            End If
        Next
        Exit Function
    End Function

    Private Sub SelectModeTwo(sender As Object, e As EventArgs)
        ' The item's check state is read before ClearModeSelection unchecks every mode item, then
        ' restored, so the clicked item keeps its own state.
        Dim isChecked As Boolean = PinToolStripMenuItem.Checked
        ' _chartMode is set before ClearModeSelection, which reads it to pick the series colour.
        _chartMode = 2
        ClearModeSelection()
        PinToolStripMenuItem.Checked = isChecked
        ' LoadSelectedData runs last. It may reset and redraw again depending on which list has a
        ' selection.
        reset()
        InitChartSeries()
        plot_chart()
        LoadSelectedData()
    End Sub

    Private Sub SelectModeFour(sender As Object, e As EventArgs)
        Dim isChecked As Boolean = PoutToolStripMenuItem.Checked
        _chartMode = 4
        ClearModeSelection()
        PoutToolStripMenuItem.Checked = isChecked
        reset()
        InitChartSeries()
        plot_chart()
        LoadSelectedData()
    End Sub

    Private Sub SelectModeThree(sender As Object, e As EventArgs)
        Dim isChecked As Boolean = TinToolStripMenuItem.Checked
        _chartMode = 3
        ClearModeSelection()
        TinToolStripMenuItem.Checked = isChecked
        reset()
        InitChartSeries()
        plot_chart()
        LoadSelectedData()
    End Sub

    Private Sub SelectModeFive(sender As Object, e As EventArgs)
        Dim isChecked As Boolean = ToutToolStripMenuItem.Checked
        _chartMode = 5
        ClearModeSelection()
        ToutToolStripMenuItem.Checked = isChecked
        reset()
        InitChartSeries()
        plot_chart()
        LoadSelectedData()
    End Sub

    Private Sub SelectModeSeven(sender As Object, e As EventArgs)
        Dim isChecked As Boolean = SpeedToolStripMenuItem.Checked
        _chartMode = 7
        ClearModeSelection()
        SpeedToolStripMenuItem.Checked = isChecked
        reset()
        InitChartSeries()
        plot_chart()
        LoadSelectedData()
    End Sub

    Private Sub SelectModeNine(sender As Object, e As EventArgs)
        Dim isChecked As Boolean = PowerToolStripMenuItem.Checked
        _chartMode = 9
        ClearModeSelection()
        PowerToolStripMenuItem.Checked = isChecked
        reset()
        InitChartSeries()
        plot_chart()
        LoadSelectedData()
    End Sub

    Private Sub SelectModeFifteen(sender As Object, e As EventArgs)
        Dim isChecked As Boolean = MolWeightToolStripMenuItem.Checked
        _chartMode = 15
        ClearModeSelection()
        MolWeightToolStripMenuItem.Checked = isChecked
        reset()
        InitChartSeries()
        plot_chart()
        LoadSelectedData()
    End Sub

    ''' <summary>
    ''' Besides its own item, this handler preserves the Mode19 item's check, so modes 10 and 19 can
    ''' stay checked together.
    ''' </summary>
    Private Sub SelectModeTen(sender As Object, e As EventArgs)
        Dim isChecked As Boolean = EfficiencyToolStripMenuItem.Checked
        _chartMode = 10
        Dim otherChecked As Boolean = Mode19ToolStripMenuItem.Checked
        ClearModeSelection()
        EfficiencyToolStripMenuItem.Checked = isChecked
        Mode19ToolStripMenuItem.Checked = otherChecked
        reset()
        InitChartSeries()
        plot_chart()
        LoadSelectedData()
    End Sub

    Private Sub SelectModeFourteen(sender As Object, e As EventArgs)
        Dim isChecked As Boolean = VolumeFlowToolStripMenuItem.Checked
        _chartMode = 14
        ClearModeSelection()
        VolumeFlowToolStripMenuItem.Checked = isChecked
        reset()
        InitChartSeries()
        plot_chart()
        LoadSelectedData()
    End Sub

    Private Sub SelectModeSix(sender As Object, e As EventArgs)
        Dim isChecked As Boolean = Mode6ToolStripMenuItem.Checked
        _chartMode = 6
        ClearModeSelection()
        Mode6ToolStripMenuItem.Checked = isChecked
        reset()
        InitChartSeries()
        plot_chart()
        LoadSelectedData()
    End Sub

    Private Sub SelectModeTwentyThree(sender As Object, e As EventArgs)
        Dim isChecked As Boolean = Mode23ToolStripMenuItem.Checked
        _chartMode = 23
        ClearModeSelection()
        Mode23ToolStripMenuItem.Checked = isChecked
        reset()
        InitChartSeries()
        plot_chart()
        LoadSelectedData()
    End Sub

    ''' <summary>
    ''' Mirrors SelectModeTen and preserves the efficiency item's check alongside its own.
    ''' </summary>
    Private Sub SelectModeNineteen(sender As Object, e As EventArgs)
        Dim isChecked As Boolean = Mode19ToolStripMenuItem.Checked
        Dim otherChecked As Boolean = EfficiencyToolStripMenuItem.Checked
        _chartMode = 19
        ClearModeSelection()
        Mode19ToolStripMenuItem.Checked = isChecked
        EfficiencyToolStripMenuItem.Checked = otherChecked
        reset()
        InitChartSeries()
        plot_chart()
        LoadSelectedData()
    End Sub

    Private Sub SelectModeTwentyFive(sender As Object, e As EventArgs)
        Dim isChecked As Boolean = Mode25ToolStripMenuItem.Checked
        _chartMode = 25
        ClearModeSelection()
        Mode25ToolStripMenuItem.Checked = isChecked
        reset()
        InitChartSeries()
        plot_chart()
        LoadSelectedData()
    End Sub

    Private Sub SelectModeTwentySeven(sender As Object, e As EventArgs)
        Dim isChecked As Boolean = Mode27ToolStripMenuItem.Checked
        _chartMode = 27
        ClearModeSelection()
        Mode27ToolStripMenuItem.Checked = isChecked
        reset()
        InitChartSeries()
        plot_chart()
        LoadSelectedData()
    End Sub

    ''' <summary>
    ''' If a series with the configured name exists, it is recoloured first: black in mode 10,
    ''' otherwise a random opaque colour. Its label colour follows. Then all fourteen mode items are
    ''' unchecked, zoom is re-enabled and reset, and the start and end markers are hidden.
    ''' </summary>
    Private Sub ClearModeSelection()
        ' IsUniqueName is False when the name is already taken, which means the series exists and
        ' can be indexed by name.
        If Not Chart1.Series.IsUniqueName(AppText.UiStrings.SeriesName()) Then
            If _chartMode = 10 Then
                Chart1.Series(AppText.UiStrings.SeriesName()).Color = Color.Black
                Chart1.Series(AppText.UiStrings.SeriesName()).LabelForeColor = Chart1.Series(AppText.UiStrings.SeriesName()).Color
            Else
                ' Each channel comes from Next(255), which yields 0 to 254. Alpha is fixed at 255.
                Chart1.Series(AppText.UiStrings.SeriesName()).Color = Color.FromArgb(255, _colorRandom.Next(255), _colorRandom.Next(255), _colorRandom.Next(255))
                Chart1.Series(AppText.UiStrings.SeriesName()).LabelForeColor = Chart1.Series(AppText.UiStrings.SeriesName()).Color
            End If
        End If
        PinToolStripMenuItem.Checked = False
        PoutToolStripMenuItem.Checked = False
        TinToolStripMenuItem.Checked = False
        ToutToolStripMenuItem.Checked = False
        SpeedToolStripMenuItem.Checked = False
        MolWeightToolStripMenuItem.Checked = False
        PowerToolStripMenuItem.Checked = False
        VolumeFlowToolStripMenuItem.Checked = False
        Mode6ToolStripMenuItem.Checked = False
        Mode23ToolStripMenuItem.Checked = False
        Mode27ToolStripMenuItem.Checked = False
        Mode19ToolStripMenuItem.Checked = False
        Mode25ToolStripMenuItem.Checked = False
        EfficiencyToolStripMenuItem.Checked = False
        ZoomToolStripMenuItem.Checked = True
        ' ZoomReset(0) undoes all stored zoom steps on each axis, not just the most recent one.
        Chart1.ChartAreas(0).AxisX.ScaleView.ZoomReset(0)
        Chart1.ChartAreas(0).AxisY.ScaleView.ZoomReset(0)
        StartToolStripMenuItem.Visible = False
        EndToolStripMenuItem.Visible = False
        ToolStripSeparator5.Visible = False
    End Sub

    Private Sub OnPanelPaint(sender As Object, e As PaintEventArgs)
    End Sub

    ''' <summary>
    ''' Deselects every entry in the selected-logs list and disables the training view and training
    ''' button.
    ''' </summary>
    Private Sub ClearSecondarySelection(sender As Object, e As EventArgs)
        Dim i As Integer
        For i = 0 To SelectedLogsListBox.Items.Count - 1 Step 1
            SelectedLogsListBox.SetSelected(i, False)
        Next
        ViewTrainingDatasetToolStripMenuItem.Enabled = False
        TrainingButton.Enabled = False
    End Sub

    ''' <summary>
    ''' TrainingButton is enabled inside the loop, so with an empty list it is left unchanged.
    ''' </summary>
    Private Sub ClearPrimarySelection(sender As Object, e As EventArgs)
        Dim i As Integer
        For i = 0 To AvailableLogsListBox.Items.Count - 1 Step 1
            AvailableLogsListBox.SetSelected(i, False)
            TrainingButton.Enabled = True
        Next
    End Sub

    Private Sub OnSelectionChangedPlaceholder(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Clears the chart and the selected list, reloads the available logs and marks the one
    ''' matching ReportSubtitle. After sorting, it selects and scrolls to the last entry, redraws,
    ''' and sets the export prefix to ReportTitle's folder.
    ''' </summary>
    Private Sub OnReloadLogFiles(sender As Object, e As EventArgs)
        reset()
        SelectedLogsListBox.Items.Clear()
        load_logfiles()
        Dim i As Integer
        For i = 0 To AvailableLogsListBox.Items.Count - 1 Step 1
            If AvailableLogsListBox.Items(i).ToString = CompressorSolver.ReportSubtitle Then
                AvailableLogsListBox.SelectedIndex = i
            End If
        Next
        ListboxSorting(AvailableLogsListBox)
        ' The guard avoids SetSelected with index -1 on an empty list.
        If AvailableLogsListBox.Items.Count <> 0 Then
            AvailableLogsListBox.SetSelected(AvailableLogsListBox.Items.Count - 1, True)
        End If
        AvailableLogsListBox.TopIndex = AvailableLogsListBox.Items.Count - 1
        InitChartSeries()
        plot_chart()
        ' TextBox21 is the prefix that WriteDataSet uses for its output files.
        TextBox21.Text = Path.GetDirectoryName(CompressorSolver.ReportTitle)
    End Sub

    ''' <summary>
    ''' Decides what to draw from the current selections. flag 1 means something in the available
    ''' list is selected, and flag 2 means something in the selected list is. flag 2 overrides flag
    ''' 1 because it is checked second. With neither selected, nothing is redrawn.
    ''' </summary>
    Private Sub LoadSelectedData()
        Dim flag, i As Integer
        Dim temp As String
        Dim temp2 As String
        Dim k, n As Integer
        flag = 0

        For i = 0 To AvailableLogsListBox.Items.Count - 1 Step 1
            If AvailableLogsListBox.GetSelected(i) = True Then
                flag = 1
                Exit For
            End If
        Next
        For i = 0 To SelectedLogsListBox.Items.Count - 1 Step 1
            If SelectedLogsListBox.GetSelected(i) = True Then
                flag = 2
                Exit For
            End If
        Next
        If flag = 1 Then
            reset()
            InitChartSeries()
            Call plot_chart()
        End If
        If flag = 2 Then
            reset()
            k = 0
            ' Every entry in the selected list is read, not only highlighted ones. Each path is
            ' ReportTitle's folder + separator + entry + log extension.
            For Each item As String In SelectedLogsListBox.Items
                ' n is recomputed from k before each file is read.
                n = k - 1
                Call Read_sampling_data(Path.GetDirectoryName(CompressorSolver.ReportTitle) + AppText.UiStrings.PathSeparator() + item + AppText.UiStrings.LogExtension(), n, k, temp, temp2)
            Next
            ' The menu captions are built after all files are read, so the sample count reflects
            ' the combined table.
            StartLogDataToolStripMenuItem.Text = AppText.UiStrings.StartLogDataText() & StartLogTextBox.Text & AppText.UiStrings.StartLogDataSuffix()
            EndLogDataToolStripMenuItem.Text = AppText.UiStrings.EndLogDataText() & EndLogTextBox.Text & AppText.UiStrings.SampleCountText() & _dataTable.Rows.Count & AppText.UiStrings.ClosingText()
            Call plot_chart()
        End If
    End Sub

    Private Sub OnPrimaryListSelectionChanged(sender As Object, e As EventArgs)
        Call LoadSelectedData()
    End Sub

    Private Sub OnToggleEnabledChanged(sender As Object, e As EventArgs)
        ' Timer2 runs only while CheckBox2 is checked.
        Timer2.Enabled = CheckBox2.Checked
    End Sub

    Private Sub OnSecondaryListSelectionChanged(sender As Object, e As EventArgs)
        Call LoadSelectedData()
    End Sub

    Private Sub OnConfirmClick(sender As Object, e As EventArgs)
        ' OK sets the running and autosave flags and enables the main form's button. Cancel
        ' changes nothing, and any other result matches neither case.
        Select Case MsgBox(AppText.UiStrings.ChangingModeSessionGetsCleared(), MsgBoxStyle.OkCancel, AppText.UiStrings.ContinueClearSession())
            Case MsgBoxResult.Cancel
                Exit Sub
            Case MsgBoxResult.Ok
                CompressorSolver.IsCalculationRunning = True
                CompressorSolver.AutoSave = True
                My.Forms.MainForm.Button4.Enabled = True
                Exit Sub
        End Select
    End Sub

    Private Sub OnAcknowledgeClick(sender As Object, e As EventArgs)
        CompressorSolver.IsDirty = True
    End Sub

    Private Sub OnOpenAnalyticsClick(sender As Object, e As EventArgs)
        My.Forms.MainForm.OpenHistorianAnalytics()
        Exit Sub
    End Sub

    Private Sub OnEmptyClick(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Requires a sample range, then starts RunProgressBar on a separate thread. test_train runs on
    ''' the calling thread with RowIndex set from MaxStepsTextBox. Afterwards RowIndex is set back
    ''' to 1, read_ann runs, the first four statistics boxes are cleared, tabs are locked and the
    ''' analytics plot is drawn.
    ''' </summary>
    Private Sub OnRunAnalysisClick(sender As Object, e As EventArgs)
        If StartSampleTextBox.Text = AppText.UiStrings.EmptyText() Or EndSampleTextBox.Text = AppText.UiStrings.EmptyText() Then
            MsgBox(AppText.UiStrings.NoLogMeasurementSelected())
            Exit Sub
        End If
        ShowTrainingCheckBox.Checked = False
        CompressorSolver.RowIndex = MaxStepsTextBox.Text
        ' The thread is started and not joined, so the progress bar runs alongside test_train.
        Dim train_thread As Threading.Thread = New Threading.Thread(AddressOf RunProgressBar)

        train_thread.Start()
        test_train()
        CompressorSolver.RowIndex = 1
        read_ann()
        TextBox11.Text = AppText.UiStrings.EmptyText()
        TextBox12.Text = AppText.UiStrings.EmptyText()
        TextBox13.Text = AppText.UiStrings.EmptyText()
        TextBox14.Text = AppText.UiStrings.EmptyText()
        Call LockTabs()
        Call PlotAnalytics(0)
    End Sub

    Private Sub OnSettingsClick(sender As Object, e As EventArgs)
        ' Values are copied back into the four settings boxes only when the dialog returns OK.
        If My.Forms.ann_show.ShowDialog() = DialogResult.OK Then
            MaxStepsTextBox.Text = CompressorSolver.MaxSteps
            ToleranceTextBox.Text = CompressorSolver.Tolerance
            RetryLimitTextBox.Text = CompressorSolver.RetryLimit
            ErrorCountTextBox.Text = CompressorSolver.ErrorCount
        End If
    End Sub

    Private Sub OnReadAnnotationsClick(sender As Object, e As EventArgs)
        read_ann()
        Exit Sub
    End Sub

End Class
End Namespace
