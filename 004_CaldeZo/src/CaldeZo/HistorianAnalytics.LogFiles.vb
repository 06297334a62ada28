' Handles the historian form's chart interaction and its log-file lists. Mouse moves over Chart1
' move a green X cursor, can colour a range of points red and build tooltips from _dataTable rows,
' while checkboxes and text boxes control cursor selection, zoom and the Y-axis range. Log files
' are listed from the directory of CompressorSolver.ReportTitle into ListBox4 and moved to
' ListBox5 by buttons or Ctrl-drag, and after each move both lists are re-sorted by the date
' parsed from each name. ProcessSelectedFiles calls reset() and then reads every file in ListBox5
' before plotting. GenerateReport writes a min/max summary into Data_processing.TextBox1 for the
' span between the ComboBox1 and ComboBox2 values.
Imports System.Windows.Forms.DataVisualization.Charting
Imports AppText
Imports Analysis

Namespace CaldeZo
    Partial Public Class HistorianAnalytics
        Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' Runs two hit tests at the same mouse position. The first, when it lands on a data point,
        ''' drives the red colouring of the UiStrings.mf() series. The second gates the tooltips,
        ''' which still read rows through the first hit's PointIndex.
        ''' </summary>
        Private Sub ChartMouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

            Dim hit As HitTestResult = Chart1.HitTest(e.X, e.Y)
            Dim seriesName As String
            Dim cursorValue As Double

            If hit.ChartElementType = ChartElementType.DataPoint Then
                seriesName = hit.Series.Name
                ' Chart X values are scaled by _currentIndex before comparison; for example, an
                ' XValue of 40 with _currentIndex 0.5 gives a cursorValue of 20.
                cursorValue = hit.Series.Points(hit.PointIndex).XValue * Me._currentIndex

                ' Colouring happens only while CheckBox3 is unchecked and ComboBox7 holds the
                ' UiStrings.z() text.
                If CheckBox3.Checked = False And ComboBox7.Text = UiStrings.z() Then
                    For Each chartPoint As DataPoint In Chart1.Series(UiStrings.mf()).Points
                        ' Each point first goes back to the series colour, so red left over from
                        ' an earlier mouse position is cleared and only the current range stays
                        ' red.
                        chartPoint.Color = Chart1.Series(UiStrings.mf()).Color
                        If Me.ComboBox3.Text <> UiStrings.z() Then
                            ' The range is exclusive at the ComboBox3 value and inclusive at the
                            ' cursor. With ComboBox3 at "10" and cursorValue 25, points whose
                            ' scaled X is 12 or 25 turn red, but one at exactly 10 does not.
                            If (chartPoint.XValue * Me._currentIndex > CDbl(Me.ComboBox3.Text) And chartPoint.XValue * Me._currentIndex <= cursorValue) Then
                                chartPoint.Color = Color.Red
                            End If
                        End If
                    Next
                End If
            End If

            Dim cursorPoint As New Point(e.X, e.Y)

            ' An interval of 0 lets the cursor line follow the mouse to any position instead of
            ' snapping to interval steps.
            Chart1.ChartAreas(0).CursorX.Interval = 0
            Chart1.ChartAreas(0).CursorX.LineColor = Color.LightGreen
            Chart1.ChartAreas(0).CursorX.LineWidth = 2
            Chart1.ChartAreas(0).CursorX.IsUserEnabled = True

            ' With roundToBoundary set to True, a mouse position outside the plot area is clamped
            ' to its edge.
            Chart1.ChartAreas(0).CursorX.SetCursorPixelPosition(cursorPoint, True)

            Dim pointHit As HitTestResult = Chart1.HitTest(e.X, e.Y)

            ' Tooltips are set only when the pointer is over a data point inside a chart area.
            ' They take columns 2, 9 and 0 of the _dataTable row at the same index as the point,
            ' so the table must have at least that many rows.
            If pointHit.PointIndex > -1 AndAlso pointHit.ChartArea IsNot Nothing Then
                ' IsUniqueName returns True when no series has the name, so each tooltip line runs
                ' only for a series that exists.
                If Not Chart1.Series.IsUniqueName(UiStrings.mf()) Then Chart1.Series(UiStrings.mf()).ToolTip = _channelNames(10) & UiStrings.my() & _dataTable.Rows(hit.PointIndex)(2) & UiStrings.mZ() & _dataTable.Rows(hit.PointIndex)(9) & UiStrings.mz() & _dataTable.Rows(hit.PointIndex)(0)
                If Not Chart1.Series.IsUniqueName(UiStrings.ms()) Then Chart1.Series(UiStrings.ms()).ToolTip = _channelNames(11) & UiStrings.my() & _dataTable.Rows(hit.PointIndex)(2) & UiStrings.mZ() & _dataTable.Rows(hit.PointIndex)(9) & UiStrings.mz() & _dataTable.Rows(hit.PointIndex)(0)
                If Not Chart1.Series.IsUniqueName(UiStrings.mU()) Then Chart1.Series(UiStrings.mU()).ToolTip = _channelNames(11) & UiStrings.my() & _dataTable.Rows(hit.PointIndex)(2) & UiStrings.mZ() & _dataTable.Rows(hit.PointIndex)(9) & UiStrings.mz() & _dataTable.Rows(hit.PointIndex)(0)
            End If
        End Sub

        ''' <summary>
        ''' Turns range selection by mouse drag along the X axis on or off, following CheckBox5.
        ''' </summary>
        Private Sub ToggleCursorXSelection(ByVal sender As Object, ByVal e As EventArgs)
            Chart1.ChartAreas(0).CursorX.IsUserSelectionEnabled = CheckBox5.Checked
        End Sub

        ''' <summary>
        ''' Same as the X toggle, but for the Y axis, following CheckBox7.
        ''' </summary>
        Private Sub ToggleCursorYSelection(ByVal sender As Object, ByVal e As EventArgs)
            Chart1.ChartAreas(0).CursorY.IsUserSelectionEnabled = CheckBox7.Checked
        End Sub

        ''' <summary>
        ''' ZoomReset(0) undoes every stored zoom level rather than just the last one, on both axes.
        ''' </summary>
        Private Sub ResetZoom(ByVal sender As Object, ByVal e As EventArgs)
            Chart1.ChartAreas(0).AxisX.ScaleView.ZoomReset(0)
            Chart1.ChartAreas(0).AxisY.ScaleView.ZoomReset(0)
        End Sub

        ''' <summary>
        ''' Has no effect while CheckBox2 (auto scale) is checked. The range is skipped only when
        ''' both boxes are filled, numeric and the maximum (TextBox10) is not above the minimum
        ''' (TextBox9); for example, min 5 and max 3, or 5 and 5, apply nothing.
        ''' </summary>
        Private Sub ApplyAxisRange(ByVal sender As Object, ByVal e As EventArgs)

            If Not CheckBox2.Checked Then
                ' When just one box is filled, or either is non-numeric, the inner steps still run
                ' and set each non-empty limit on its own.
                If Not ((TextBox9.Text <> UiStrings.z() And TextBox10.Text <> UiStrings.z()) AndAlso IsNumeric(Me.TextBox9.Text) AndAlso IsNumeric(Me.TextBox10.Text) AndAlso CDbl(Me.TextBox10.Text) <= CDbl(Me.TextBox9.Text)) Then

                    If Me.TextBox9.Text <> UiStrings.z() Then
                        Try
                            ' Any exception here, such as CDbl failing on text like "abc", is
                            ' swallowed and the axis keeps its previous minimum.
                            Chart1.ChartAreas(0).AxisY.Minimum = CDbl(Me.TextBox9.Text)
                        Catch ex As Exception

                        End Try
                    End If

                    If TextBox10.Text <> UiStrings.z() Then
                        Try
                            ' Handles the maximum the same way as the minimum, so a bad maximum
                            ' does not stop a valid minimum from being applied.
                            Chart1.ChartAreas(0).AxisY.Maximum = CDbl(Me.TextBox10.Text)
                        Catch ex As Exception

                        End Try
                    End If
                End If
            End If
        End Sub

        ''' <summary>
        ''' The limit boxes are editable only while auto scale is off. Unchecking auto scale leaves
        ''' the axis unchanged until ApplyAxisRange runs.
        ''' </summary>
        Private Sub AutoScaleChanged(ByVal sender As Object, ByVal e As EventArgs)
            TextBox10.Enabled = Not CheckBox2.Checked
            TextBox9.Enabled = Not CheckBox2.Checked

            If CheckBox2.Checked Then

                Try

                    ' Setting both limits to NaN returns the axis to automatic scaling, and
                    ' RecalculateAxesScale applies that at once instead of waiting for the next
                    ' redraw.
                    Chart1.ChartAreas(0).AxisY.Maximum = Double.NaN
                    Chart1.ChartAreas(0).AxisY.Minimum = Double.NaN
                    Chart1.ChartAreas(0).RecalculateAxesScale()

                    TextBox10.Text = UiStrings.z()
                    TextBox9.Text = UiStrings.z()

                Catch ex As Exception
                End Try

            End If
        End Sub

        Public Sub load_logfiles()

            ' Does nothing unless ReportTitle differs from UiStrings.z(), since its directory is
            ' the folder that gets searched.
            If CompressorSolver.ReportTitle <> UiStrings.z() Then

                Dim files() As String
                ' The UiStrings.NA() text is the search pattern passed to GetFiles.
                files = System.IO.Directory.GetFiles(System.IO.Path.GetDirectoryName(CompressorSolver.ReportTitle), UiStrings.NA())
                Dim index As Integer

                ' UBound of an empty array is -1, so an empty folder shows 0 and the loop below
                ' never runs.
                Me.TextBox6.Text = CType((UBound(files) + 1), String)
                Me.ListBox4.Items.Clear()

                For index = 0 To UBound(files)

                    ' Dir reduces the full path to the bare file name. Replace then removes every
                    ' occurrence of the UiStrings.mI() text, which ProcessSelectedFiles appends
                    ' again when it rebuilds the path.
                    files(index) = Dir(files(index), FileAttribute.Normal)
                    files(index) = Replace(files(index), UiStrings.mI(), UiStrings.z())

                    Try
                        Me.ListBox4.Items.Add(files(index))

                    Catch ex As Exception
                        ' On the first failed add the user is told, the list is emptied and the
                        ' remaining files are skipped.
                        MsgBox(UiStrings.Na(), MsgBoxStyle.OkOnly, Nothing)
                        Me.ListBox4.Items.Clear()
                        Exit For
                    End Try
                Next index
            End If
        End Sub

        ''' <summary>
        ''' Every item must parse exactly in the UiStrings.NB() format. ParseExact throws on the
        ''' first item that does not, and since the clear comes later, the list is then left
        ''' untouched.
        ''' </summary>
        Sub ListboxSorting(ByRef listbox As ListBox)
            Dim dates As List(Of Date)
            dates = New List(Of Date)()
            Dim lastIndex As Integer = listbox.Items.Count - 1
            For index As Integer = 0 To lastIndex
                dates.Add(DateTime.ParseExact(listbox.Items(index).ToString(), UiStrings.NB(), System.Globalization.DateTimeFormatInfo.InvariantInfo))
            Next
            ' This comparer sorts newest first, and Reverse then makes it oldest first; for
            ' example, 3, 1, 2 becomes 3, 2, 1 and then 1, 2, 3.
            dates.Sort(Function(first As Date, second As Date) second.CompareTo(first))
            dates.Reverse()
            listbox.Items.Clear()
            For index As Integer = 0 To lastIndex
                ' Items are rewritten from the parsed dates in the same format. Names therefore
                ' keep their exact text only when that format reproduces them, and any selection
                ' is lost because the list was cleared.
                listbox.Items.Add(dates(index).ToString(UiStrings.NB(), System.Globalization.CultureInfo.InvariantCulture))
            Next
        End Sub

        Private Sub ResetAndRefresh(ByVal sender As System.Object, ByVal e As System.EventArgs)
            'load log file data
            reset()
            Load_signal_btn()
        End Sub

        ''' <summary>
        ''' Sorting must come before the selection search because ListboxSorting clears and refills
        ''' the list, which would drop a selection made earlier. If several items match
        ''' ReportSubtitle, the last one stays selected.
        ''' </summary>
        Private Sub ReloadLogfiles(ByVal sender As System.Object, ByVal e As System.EventArgs)
            reset()
            Me.ListBox5.Items.Clear()
            load_logfiles()
            ListboxSorting(Me.ListBox4)
            For index As Integer = 0 To Me.ListBox4.Items.Count - 1
                If Me.ListBox4.Items(index).ToString() = CompressorSolver.ReportSubtitle Then
                    Me.ListBox4.SelectedIndex = index
                End If
            Next

            UpdateAvailableList(Me.ListBox4)
            Load_signal_btn()
            plot_chart()
        End Sub

        Private Sub RefreshChart(ByVal sender As System.Object, ByVal e As System.EventArgs)
            reset()
            Load_signal_btn()

            plot_chart()

        End Sub

        Private Sub MoveToSelected(ByVal sender As System.Object, ByVal e As System.EventArgs)
            'Add Button
            Dim selectedItems As Object()
            ' The selection is copied to an array first, because removing items from ListBox4
            ' while looping over its live SelectedItems would change that collection mid-loop.
            selectedItems = Me.ListBox4.SelectedItems().Cast(Of Object)().ToArray()
            For Each item In selectedItems
                Me.ListBox5.Items.Add(item)
                Me.ListBox4.Items.Remove(item)
            Next

            ListboxSorting(Me.ListBox4)
            UpdateAvailableList(Me.ListBox4)

            ListboxSorting(Me.ListBox5)
            UpdateSelectedList(Me.ListBox5)

            ' Scrolls both lists to their end. Since sorting is oldest first, the item selected in
            ' ListBox5 is its newest date.
            Me.ListBox4.TopIndex = Me.ListBox4.Items.Count - 1
            Me.ListBox5.TopIndex = Me.ListBox5.Items.Count - 1

            If (Me.ListBox5.Items.Count <> 0) Then
                Me.ListBox5.SetSelected(Me.ListBox5.Items.Count - 1, True)
                ' CheckBox3 becomes usable once ListBox5 has at least one file.
                CheckBox3.Enabled = True

            End If

        End Sub

        Private Sub MoveToAvailable(ByVal sender As System.Object, ByVal e As System.EventArgs)

            'remove button
            Dim selectedItems As Object()
            ' Mirrors MoveToSelected in the other direction, but leaves CheckBox3 as it is even
            ' when ListBox5 becomes empty.
            selectedItems = Me.ListBox5.SelectedItems().Cast(Of Object)().ToArray()
            For Each item In selectedItems
                Me.ListBox4.Items.Add(item)
                Me.ListBox5.Items.Remove(item)
            Next

            ListboxSorting(Me.ListBox4)
            UpdateAvailableList(Me.ListBox4)

            ListboxSorting(Me.ListBox5)
            UpdateSelectedList(Me.ListBox5)
            Me.ListBox4.TopIndex = Me.ListBox4.Items.Count - 1
            Me.ListBox5.TopIndex = Me.ListBox5.Items.Count - 1

            If (Me.ListBox5.Items.Count <> 0) Then
                Me.ListBox5.SetSelected(Me.ListBox5.Items.Count - 1, True)
            End If

        End Sub

        Private Sub StartDragFromAvailable(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
            ' A drag starts only with Ctrl held and an item selected. Only the item at
            ' SelectedIndex travels as text, even when several are selected.
            If My.Computer.Keyboard.CtrlKeyDown Then
                If Me.ListBox4.SelectedIndex >= 0 Then
                    Me.ListBox4.DoDragDrop(Me.ListBox4.Items(Me.ListBox4.SelectedIndex).ToString(), DragDropEffects.Copy Or DragDropEffects.Move)
                End If
            End If
        End Sub

        Private Sub StartDragFromSelected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)

            If My.Computer.Keyboard.CtrlKeyDown Then
                If Me.ListBox5.SelectedIndex >= 0 Then
                    Me.ListBox5.DoDragDrop(Me.ListBox5.Items(Me.ListBox5.SelectedIndex).ToString(), DragDropEffects.Copy Or DragDropEffects.Move)
                End If
            End If

        End Sub

        Private Sub App(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs)
            ' Accepts every drop effect for whatever is dragged over the control this is attached
            ' to.
            e.Effect = DragDropEffects.All
        End Sub

        Private Sub DragEnterSelected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs)
            e.Effect = DragDropEffects.All
        End Sub

        Private Sub DropIntoSelected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs)
            'drag and drop from ListBox4 (input signal list) to ListBox5 (output list)
            If Me.ListBox5.FindStringExact(e.Data.GetData(DataFormats.Text).ToString()) = -1 Then
                Me.ListBox5.Items.Add(e.Data.GetData(DataFormats.Text).ToString())
                ' Removes ListBox4's currently selected item, which is the dragged item only when
                ' the drag began in ListBox4; it also needs ListBox4 to still have a selection.
                Me.ListBox4.Items.Remove(Me.ListBox4.Items.Item(Me.ListBox4.SelectedIndex))
                ListboxSorting(Me.ListBox4)
                UpdateAvailableList(Me.ListBox4)

                ListboxSorting(Me.ListBox5)
                UpdateSelectedList(Me.ListBox5)

                Me.ListBox4.TopIndex = Me.ListBox4.Items.Count - 1
                Me.ListBox5.TopIndex = Me.ListBox5.Items.Count - 1
                If (Me.ListBox5.Items.Count <> 0) Then
                    Me.ListBox5.SetSelected(Me.ListBox5.Items.Count - 1, True)
                End If

            End If

        End Sub

        Private Sub DropIntoAvailable(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs)
            'drag and drop from ListBox5 (output list) back to ListBox4 (input signal list)
            If Me.ListBox4.FindStringExact(e.Data.GetData(DataFormats.Text).ToString()) = -1 Then
                Me.ListBox4.Items.Add(e.Data.GetData(DataFormats.Text).ToString())
                ' Relies on ListBox5's current selection being the dragged item, in the same way
                ' DropIntoSelected does for ListBox4.
                Me.ListBox5.Items.Remove(Me.ListBox5.Items.Item(Me.ListBox5.SelectedIndex))
                ListboxSorting(Me.ListBox4)
                UpdateAvailableList(Me.ListBox4)

                ListboxSorting(Me.ListBox5)
                UpdateSelectedList(Me.ListBox5)
                Me.ListBox4.TopIndex = Me.ListBox4.Items.Count - 1
                Me.ListBox5.TopIndex = Me.ListBox5.Items.Count - 1

                If (Me.ListBox5.Items.Count <> 0) Then

                    Me.ListBox5.SetSelected(Me.ListBox5.Items.Count - 1, True)
                End If

            End If

        End Sub

        Private Sub ProcessSelectedFiles(ByVal sender As System.Object, ByVal e As System.EventArgs)
            reset()

            Dim rowCounter As Integer = 0
            Dim firstInfo As String, secondInfo As String

            ' Files are read in ListBox5 order, which is oldest first after sorting, after reset()
            ' has cleared earlier data.
            For Each LineRead As String In Me.ListBox5.Items

                ' Rebuilds each full path from the ReportTitle folder, the UiStrings.gz()
                ' separator text, the list name and the UiStrings.mI() text that load_logfiles
                ' removed.
                Read_sampling_data(System.IO.Path.GetDirectoryName(CompressorSolver.ReportTitle) + UiStrings.gz() + LineRead + UiStrings.mI(), rowCounter - 1, rowCounter, firstInfo, secondInfo)
            Next

            Me.StartLogDataToolStripMenuItem.Text = UiStrings.mi() + Me.TextBox1.Text + UiStrings.mJ()
            ' The end menu item also shows how many rows _dataTable holds after all files are
            ' read.
            Me.EndLogDataToolStripMenuItem.Text = UiStrings.mj() + Me.TextBox2.Text + UiStrings.mK() + CType(_dataTable.Rows.Count, String) + UiStrings.mk()

            plot_chart()

        End Sub

        Private Sub PlotOnChange(ByVal sender As System.Object, ByVal e As System.EventArgs)

            plot_chart()
        End Sub

        Private Sub PlotOnSelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
            plot_chart()
        End Sub

        Private Sub GenerateReport(ByVal sender As System.Object, ByVal e As System.EventArgs)
            ' Both span values must differ from UiStrings.z() before any report is built.
            If Me.ComboBox1.Text = UiStrings.z() Or Me.ComboBox2.Text = UiStrings.z() Then
                MsgBox(UiStrings.mh(), MsgBoxStyle.OkOnly, Nothing)

            Else
                Data_processing.Show()

                ' The report box is reset before the header is appended, so each run replaces the
                ' previous report.
                Data_processing.TextBox1.Text = UiStrings.z()
                Data_processing.TextBox1.Text = Data_processing.TextBox1.Text + UiStrings.Nb()
                Data_processing.TextBox1.Text = Data_processing.TextBox1.Text + UiStrings.NC() + Me._unitNames(1) + UiStrings.Z()
                Data_processing.TextBox1.Text = Data_processing.TextBox1.Text + UiStrings.Nc() + Me._unitNames(2) + UiStrings.Z()
                Data_processing.TextBox1.Text = Data_processing.TextBox1.Text + UiStrings.ND() + Me._unitNames(3) + UiStrings.Nd()

                ' The ComboBox texts are converted to numbers implicitly. For example, "100" and
                ' "150" give a rowSpan of 50, and the arrays below then hold 51 elements, indexes
                ' 0 to 50, because VB array bounds are inclusive.
                Dim rowSpan As Integer = Me.ComboBox2.Text - Me.ComboBox1.Text

                Dim tags(rowSpan) As String
                Dim values1(rowSpan) As Double
                Dim values2(rowSpan) As Double
                Dim values3(rowSpan) As Double
                Dim values4(rowSpan) As Double
                Dim values5(rowSpan) As Double

                ' The arrays are passed to both fill methods, and their contents are then read by
                ' Minimum and max over rowSpan.
                FillStatisticsSecondary(tags, values1, values2, values3, values4, values5, rowSpan)

                Data_processing.TextBox1.Text = Data_processing.TextBox1.Text + UiStrings.Z()

                FillStatisticsPrimary(tags, values1, values2, values3, values4, values5, rowSpan)

                Data_processing.TextBox1.Text = Data_processing.TextBox1.Text + UiStrings.NE()

                ' Each line pairs a channel name and unit with one array: channels 3 and 6 with
                ' unit 2, 11 and 12 with unit 1, and 13 with unit 3.
                Data_processing.TextBox1.Text = Data_processing.TextBox1.Text + Me._channelNames(3) + UiStrings.aw() + Me._unitNames(2) + UiStrings.Ne() + CType(Minimum(values1, rowSpan), String) _
                    + UiStrings.NF() + CType(max(values1, rowSpan), String) + UiStrings.Nf()

                Data_processing.TextBox1.Text = Data_processing.TextBox1.Text + Me._channelNames(6) + UiStrings.aw() + Me._unitNames(2) + UiStrings.Ne() + CType(Minimum(values2, rowSpan), String) _
                    + UiStrings.NF() + CType(max(values2, rowSpan), String) + UiStrings.Nf()

                Data_processing.TextBox1.Text = Data_processing.TextBox1.Text + Me._channelNames(11) + UiStrings.aw() + Me._unitNames(1) + UiStrings.Ne() + CType(Minimum(values3, rowSpan), String) _
                    + UiStrings.NF() + CType(max(values3, rowSpan), String) + UiStrings.Nf()

                Data_processing.TextBox1.Text = Data_processing.TextBox1.Text + Me._channelNames(12) + UiStrings.aw() + Me._unitNames(1) + UiStrings.Ne() + CType(Minimum(values4, rowSpan), String) _
                    + UiStrings.NF() + CType(max(values4, rowSpan), String) + UiStrings.Nf()

                Data_processing.TextBox1.Text = Data_processing.TextBox1.Text + Me._channelNames(13) + UiStrings.aw() + Me._unitNames(3) + UiStrings.Ne() + CType(Minimum(values5, rowSpan), String) _
                    + UiStrings.NF() + CType(max(values5, rowSpan), String) + UiStrings.Nf()

                ' Called again so the min/max block that follows reads the arrays as
                ' FillStatisticsSecondary leaves them, rather than what FillStatisticsPrimary
                ' wrote into them.
                FillStatisticsSecondary(tags, values1, values2, values3, values4, values5, rowSpan)

                Data_processing.TextBox1.Text = Data_processing.TextBox1.Text + UiStrings.NG() + CType(Minimum(values1, rowSpan), String) _
                    + UiStrings.NF() + CType(max(values1, rowSpan), String) + UiStrings.Nf()

                Data_processing.TextBox1.Text = Data_processing.TextBox1.Text + UiStrings.Ng() + CType(Minimum(values2, rowSpan), String) _
                    + UiStrings.NH() + CType(max(values2, rowSpan), String) + UiStrings.Nf()

                Data_processing.TextBox1.Text = Data_processing.TextBox1.Text + UiStrings.Nh() + CType(Minimum(values5, rowSpan), String) _
                    + UiStrings.NH() + CType(max(values5, rowSpan), String) + UiStrings.mk()

                Data_processing.TextBox1.Text = Data_processing.TextBox1.Text + UiStrings.Nd()

                WriteDataSet()
                ' Button3 is enabled only after a report has been built and WriteDataSet has run.
                Me.Button3.Enabled = True

            End If

        End Sub

    End Class
End Namespace
