' Drives an analytics form around a chart and two date-named file lists. Moving the mouse over the
' chart moves a green X cursor, colours points inside a range, and sets series tooltips from the
' matching DatasetTable row. Menu items toggle axis zoom selection, and text boxes set fixed
' Y-axis bounds unless auto-scale is checked. Files from the folder of ChartBuilder.FirstLabelText
' fill ItemList1, kept in date order by ListboxSorting, and buttons or Ctrl-drag move names
' between ItemList1 and ItemList2. The ItemList2 files are read and plotted, and a report is
' written to TrainingSet, with reset running before any reload or replot.
Imports System.Globalization
Imports System.IO
Imports System.Windows.Forms.DataVisualization.Charting
Imports App.Calculation
Imports App.Resources

Partial Public Class HistorianAnalytics
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs on every mouse move, so the highlight, cursor and tooltips follow the pointer even when
    ''' it is not over a data point.
    ''' </summary>
    Private Sub ChartMouseMove(ByVal sender As System.Object,
 ByVal e As System.Windows.Forms.MouseEventArgs) Handles Chart1.MouseMove

        Dim ht As HitTestResult = Chart1.HitTest(e.X, e.Y)

        Dim seriesname As String
        Dim mydate As Double
        Dim mypoint As Point

        If ht.ChartElementType = ChartElementType.DataPoint Then
            seriesname = ht.Series.Name

            ' Chart X values are multiplied by CurrentIteration before any comparison, e.g. XValue
            ' 5 with CurrentIteration 10 gives 50, which is what InputTextBox1 is compared
            ' against.
            mydate = ht.Series.Points(ht.PointIndex).XValue * CurrentIteration


            ' Highlighting only happens when the range is not frozen and InputTextBox3 matches
            ' StringTable.EmptyText(); otherwise earlier red points keep their colour.
            If FreezeRangeToolStripMenuItem.Checked = False And InputTextBox3.Text = StringTable.EmptyText() Then
                For Each seriespoint As DataPoint In Chart1.Series(StringTable.CachedText441()).Points

                    ' Every point first gets the series colour back, so only the current range
                    ' stays red and a narrower hover clears the earlier highlight.
                    seriespoint.Color = Chart1.Series(StringTable.CachedText441()).Color

                    If InputTextBox1.Text <> StringTable.EmptyText() Then
                        ' Upper end inclusive, lower end exclusive: with InputTextBox1 = 20 and a
                        ' hovered scaled X of 50, points at 30, 40 and 50 turn red but 20 does
                        ' not. CDbl throws on non-numeric text.
                        If seriespoint.XValue * CurrentIteration > CDbl(InputTextBox1.Text) And seriespoint.XValue * CurrentIteration <= mydate Then
                            seriespoint.Color = Color.Red
                        End If
                    End If

                Next seriespoint
            End If

        End If

        mypoint = New Point(e.X, e.Y)


        ' Sets the cursor up again on each move, then places it at the mouse pixel, with rounding
        ' to the cursor interval enabled.
        Chart1.ChartAreas(0).CursorX.Interval = 0
        Chart1.ChartAreas(0).CursorX.LineColor = Color.LightGreen
        Chart1.ChartAreas(0).CursorX.LineWidth = 2
        Chart1.ChartAreas(0).CursorX.IsUserEnabled = True
        Chart1.ChartAreas(0).CursorX.SetCursorPixelPosition(mypoint, True)

        ' A second hit test after the cursor is placed; only a hit on a real point inside a chart
        ' area updates the tooltips.
        Dim ht2 = Chart1.HitTest(e.X, e.Y)
        If ht2.PointIndex > -1 Then
            If ht2.ChartArea IsNot Nothing Then

                ' IsUniqueName returns False when a series with that name already exists, so this
                ' guards the name indexer against a missing series.
                If Chart1.Series.IsUniqueName(StringTable.CachedText441()) = False Then
                    ' Rows are looked up by the chart point index, which assumes series points and
                    ' DatasetTable rows line up one to one. The tooltip is set for the whole
                    ' series and combines columns 2, 9 and 0 of that row.
                    Chart1.Series(StringTable.CachedText441()).ToolTip = LabelNames(10) & StringTable.CachedText484() & DatasetTable.Rows(ht.PointIndex).Item(2) & StringTable.CachedText485() & DatasetTable.Rows(ht.PointIndex).Item(9) & StringTable.CachedText486() & DatasetTable.Rows(ht.PointIndex).Item(0)

                End If

                If Chart1.Series.IsUniqueName(StringTable.CachedText472()) = False Then
                    Chart1.Series(StringTable.CachedText472()).ToolTip = LabelNames(11) & StringTable.CachedText484() & DatasetTable.Rows(ht.PointIndex).Item(2) & StringTable.CachedText485() & DatasetTable.Rows(ht.PointIndex).Item(9) & StringTable.CachedText486() & DatasetTable.Rows(ht.PointIndex).Item(0)

                End If

                If Chart1.Series.IsUniqueName(StringTable.CachedText475()) = False Then
                    Chart1.Series(StringTable.CachedText475()).ToolTip = LabelNames(11) & StringTable.CachedText484() & DatasetTable.Rows(ht.PointIndex).Item(2) & StringTable.CachedText485() & DatasetTable.Rows(ht.PointIndex).Item(9) & StringTable.CachedText486() & DatasetTable.Rows(ht.PointIndex).Item(0)

                End If
            End If
        End If
    End Sub

    Private Sub CursorXSelectionChanged(ByVal sender As System.Object,
     ByVal e As System.EventArgs) Handles ZoomXToolStripMenuItem.CheckedChanged


        ' When checked, dragging along X selects a range on that axis.
        Chart1.ChartAreas(0).CursorX.IsUserSelectionEnabled = ZoomXToolStripMenuItem.Checked
    End Sub

    Private Sub CursorYSelectionChanged(ByVal sender As System.Object,
     ByVal e As System.EventArgs) Handles ZoomYToolStripMenuItem.CheckedChanged
        Chart1.ChartAreas(0).CursorY.IsUserSelectionEnabled = ZoomYToolStripMenuItem.Checked

    End Sub

    ''' <summary>
    ''' ZoomReset(0) removes every stored zoom level on both axes, not just the most recent one.
    ''' </summary>
    Private Sub ResetZoom(ByVal sender As System.Object,
     ByVal e As System.EventArgs) Handles ResetZoomToolStripMenuItem.Click
        Chart1.ChartAreas(0).AxisX.ScaleView.ZoomReset(0)
        Chart1.ChartAreas(0).AxisY.ScaleView.ZoomReset(0)
    End Sub

    ''' <summary>
    ''' Runs on every keystroke in either box. It has no effect while OptionCheck1 (auto-scale) is
    ''' checked, which is what lets ToggleAutoScale clear the boxes without setting bounds.
    ''' </summary>
    Private Sub ApplyAxisYRange(ByVal sender As System.Object,
       ByVal e As System.EventArgs) Handles TextField9.TextChanged, TextField10.TextChanged

        If OptionCheck1.Checked = False Then
            ' Skips the update only when both values are numeric and the maximum is not above the
            ' minimum, e.g. minimum 10 and maximum 5. If one box is empty, the other bound is
            ' still applied alone.
            If Not ((TextField9.Text <> StringTable.EmptyText() And TextField10.Text <> StringTable.EmptyText()) AndAlso IsNumeric(TextField9.Text) AndAlso IsNumeric(TextField10.Text) AndAlso CDbl(TextField10.Text) <= CDbl(TextField9.Text)) Then
                If TextField9.Text <> StringTable.EmptyText() Then
                    ' A failed conversion or axis assignment is ignored, so the previous bound
                    ' stays in place while the user is still typing.
                    Try
                        Chart1.ChartAreas(0).AxisY.Minimum = CDbl(TextField9.Text)
                    Catch ex As Exception

                    End Try

                End If
                If TextField10.Text <> StringTable.EmptyText() Then
                    Try
                        Chart1.ChartAreas(0).AxisY.Maximum = CDbl(TextField10.Text)
                    Catch ex As Exception

                    End Try
                End If

            End If

        End If

    End Sub

    Private Sub ToggleAutoScale(ByVal sender As System.Object,
        ByVal e As System.EventArgs) Handles OptionCheck1.CheckedChanged


        TextField10.Enabled = Not OptionCheck1.Checked
        TextField9.Enabled = Not OptionCheck1.Checked

        If OptionCheck1.Checked Then
            Try

                ' NaN hands both bounds back to automatic scaling, and RecalculateAxesScale
                ' applies that at once.
                Chart1.ChartAreas(0).AxisY.Maximum = Double.NaN
                Chart1.ChartAreas(0).AxisY.Minimum = Double.NaN
                Chart1.ChartAreas(0).RecalculateAxesScale()

                ' Clearing the boxes raises TextChanged, but ApplyAxisYRange returns straight away
                ' because OptionCheck1 is now checked.
                TextField10.Text = StringTable.EmptyText()
                TextField9.Text = StringTable.EmptyText()
            Catch ex As Exception

            End Try

        End If

    End Sub

    ''' <summary>
    ''' Fills ItemList1 with bare file names from the folder of ChartBuilder.FirstLabelText and
    ''' shows their count in Caption6. Nothing happens when FirstLabelText matches
    ''' StringTable.EmptyText().
    ''' </summary>
    Sub load_logfiles()

        Dim descriptormapping_descirptors_fromdb() As String

        If ChartBuilder.FirstLabelText <> StringTable.EmptyText() Then

            descriptormapping_descirptors_fromdb = Directory.GetFiles(System.IO.Path.GetDirectoryName(ChartBuilder.FirstLabelText), StringTable.CachedText487())

            ' UBound of an empty array is -1, so an empty folder shows 0 and the loop below does
            ' not run.
            Caption6.Text = UBound(descriptormapping_descirptors_fromdb) + 1

            ItemList1.Items.Clear()

            For i = 0 To UBound(descriptormapping_descirptors_fromdb)

                ' Dir on a full path returns only the file name. Removing CachedText447 then drops
                ' the same suffix that ReadSelectedSamplingData adds back when it rebuilds the
                ' path.
                descriptormapping_descirptors_fromdb(i) = Dir(descriptormapping_descirptors_fromdb(i), FileAttribute.Normal)

                descriptormapping_descirptors_fromdb(i) = Replace(descriptormapping_descirptors_fromdb(i), StringTable.CachedText447(), StringTable.EmptyText())

                Try
                    ' If any add fails, a message is shown, the whole list is cleared and the
                    ' remaining files are skipped.
                    ItemList1.Items.Add(descriptormapping_descirptors_fromdb(i))
                Catch ex As Exception
                    MsgBox(StringTable.CachedText488())
                    ItemList1.Items.Clear()

                    Exit For
                End Try

            Next i

        End If

    End Sub


    ''' <summary>
    ''' Each item must parse exactly as a date in the CachedText489 format, so file names have to be
    ''' date text. A name that does not parse throws before the list is cleared, leaving the list as
    ''' it was.
    ''' </summary>
    Public Sub ListboxSorting(ByRef listbox As ListBox)
        Dim DateList As New List(Of Date)

        Dim lastindex As Integer = listbox.Items.Count - 1

        For i = 0 To lastindex
            DateList.Add(Date.ParseExact(listbox.Items(i).ToString, StringTable.CachedText489(), System.Globalization.DateTimeFormatInfo.InvariantInfo))
        Next

        ' Sorts newest first and then reverses to get oldest first, e.g. the 3rd, 1st and 2nd
        ' become 3, 2, 1 and then 1, 2, 3. Duplicates are kept.
        DateList.Sort(Function(firstdate As Date, seconddate As Date) seconddate.CompareTo(firstdate))

        DateList.Reverse()

        listbox.Items.Clear()
        For i = 0 To lastindex
            ' Items are written back in the same format, so the list can be parsed again on the
            ' next sort.
            listbox.Items.Add(DateList(i).ToString(StringTable.CachedText489(), CultureInfo.InvariantCulture))
        Next

    End Sub

    Private Sub OnResetClick(ByVal sender As System.Object,
   ByVal e As System.EventArgs)
        reset()
        timedateseparator()

    End Sub

    ''' <summary>
    ''' Rebuilds everything from disk. ItemList2 is emptied, ItemList1 is reloaded and sorted, and
    ''' the entry equal to ChartBuilder.SecondLabelText is selected before the chart is redrawn.
    ''' </summary>
    Private Sub OnReloadClick(ByVal sender As System.Object,
        ByVal e As System.EventArgs)

        reset()


        ItemList2.Items.Clear()

        Dim i As Integer


        load_logfiles()

        ListboxSorting(ItemList1)

        For i = 0 To Me.ItemList1.Items.Count - 1
            ' If no item matches, the selection is left as it is. If more than one matches, the
            ' last match is selected.
            If Me.ItemList1.Items(i).ToString = ChartBuilder.SecondLabelText Then

                ItemList1.SelectedIndex = i

            End If
        Next

        ' timedateseparator runs after reset and before plot_chart, the same order used by
        ' OnResetClick and OnRefreshClick.
        timedateseparator()

        plot_chart()

    End Sub

    Private Sub OnRefreshClick(ByVal sender As System.Object,
        ByVal e As System.EventArgs) Handles RefreshPlotToolStripMenuItem.Click

        reset()

        timedateseparator()

        plot_chart()

    End Sub

    Private Sub MoveSelectedToRight(ByVal sender As System.Object,
    ByVal e As System.EventArgs) Handles CommandButton2.Click
        Dim myobject As [Object]

        ' ToArray takes a copy of the selection first, because removing items changes
        ' SelectedItems while it is being looped over.
        For Each myobject In ItemList1.SelectedItems.Cast(Of Object)().ToArray()
            ItemList2.Items.Add(myobject)

            ItemList1.Items.Remove(myobject)

        Next myobject

        ListboxSorting(ItemList1)

        ListboxSorting(ItemList2)

        ' Both lists scroll to their last, newest entry after sorting.
        ItemList1.TopIndex = ItemList1.Items.Count - 1
        ItemList2.TopIndex = ItemList2.Items.Count - 1

        If ItemList2.Items.Count <> 0 Then
            ItemList2.SetSelected(ItemList2.Items.Count - 1, True)
            ' The freeze option only becomes available once ItemList2 holds at least one file;
            ' moving items back does not disable it again.
            FreezeRangeToolStripMenuItem.Enabled = True
        End If

    End Sub

    Private Sub MoveSelectedToLeft(ByVal sender As System.Object,
        ByVal e As System.EventArgs) Handles CommandButton3.Click

        Dim myobject As [Object]
        For Each myobject In ItemList2.SelectedItems.Cast(Of Object)().ToArray()
            ItemList1.Items.Add(myobject)
            ItemList2.Items.Remove(myobject)
        Next myobject

        ListboxSorting(ItemList1)

        ListboxSorting(ItemList2)

        ItemList1.TopIndex = ItemList1.Items.Count - 1
        ItemList2.TopIndex = ItemList2.Items.Count - 1

        If ItemList2.Items.Count <> 0 Then
            ItemList2.SetSelected(ItemList2.Items.Count - 1, True)
        End If
    End Sub

    Private Sub StartDragFromLeft(ByVal sender As Object,
      ByVal e As System.Windows.Forms.MouseEventArgs) Handles ItemList1.MouseDown

        ' A drag starts only with Ctrl held and carries the text of SelectedIndex, so only one
        ' item moves even when several are selected.
        If My.Computer.Keyboard.CtrlKeyDown AndAlso ItemList1.SelectedIndex >= 0 Then
            ItemList1.DoDragDrop(ItemList1.Items(ItemList1.SelectedIndex).ToString, DragDropEffects.Copy Or DragDropEffects.Move)
        End If
    End Sub

    Private Sub StartDragFromRight(ByVal sender As Object,
       ByVal e As System.Windows.Forms.MouseEventArgs) Handles ItemList2.MouseDown
        If My.Computer.Keyboard.CtrlKeyDown AndAlso ItemList2.SelectedIndex >= 0 Then
            ItemList2.DoDragDrop(ItemList2.Items(ItemList2.SelectedIndex).ToString, DragDropEffects.Copy Or DragDropEffects.Move)
        End If
    End Sub

    Private Sub AllowDropOnRight(ByVal sender As Object,
       ByVal e As System.Windows.Forms.DragEventArgs) Handles ItemList2.DragEnter
        ' Any drag is accepted. Whether the drop is used is decided in the DragDrop handlers.
        e.Effect = DragDropEffects.All

    End Sub

    Private Sub AllowDropOnLeft(ByVal sender As Object,
       ByVal e As System.Windows.Forms.DragEventArgs) Handles ItemList1.DragEnter
        e.Effect = DragDropEffects.All
    End Sub

    ''' <summary>
    ''' Handles drops onto ItemList2. A name already in ItemList2 is ignored, which also covers a
    ''' drag that starts and ends in ItemList2.
    ''' </summary>
    Private Sub DropOnLeft(ByVal sender As Object,
      ByVal e As System.Windows.Forms.DragEventArgs) Handles ItemList2.DragDrop

        If Not e.Data.GetDataPresent(DataFormats.Text) Then Exit Sub
        If ItemList2.FindStringExact(e.Data.GetData(DataFormats.Text).ToString) = -1 Then

            ItemList2.Items.Add(e.Data.GetData(DataFormats.Text).ToString)

            ' Removes the item currently selected in ItemList1, not the dropped text, so ItemList1
            ' needs a selected item when the drop happens.
            ItemList1.Items.Remove(ItemList1.Items(ItemList1.SelectedIndex))

            ListboxSorting(ItemList1)

            ListboxSorting(ItemList2)

            ItemList1.TopIndex = ItemList1.Items.Count - 1
            ItemList2.TopIndex = ItemList2.Items.Count - 1

            If ItemList2.Items.Count <> 0 Then

                ItemList2.SetSelected(ItemList2.Items.Count - 1, True)

            End If

        End If
    End Sub

    ''' <summary>
    ''' Mirror of DropOnLeft for drops onto ItemList1. It removes ItemList2's selected item and,
    ''' afterwards, selects the last entry of ItemList2, not ItemList1.
    ''' </summary>
    Private Sub DropOnRight(sender As Object, e As DragEventArgs) Handles ItemList1.DragDrop
        If Not e.Data.GetDataPresent(DataFormats.Text) Then Exit Sub
        If ItemList1.FindStringExact(e.Data.GetData(DataFormats.Text).ToString) = -1 Then

            ItemList1.Items.Add(e.Data.GetData(DataFormats.Text).ToString)

            ItemList2.Items.Remove(ItemList2.Items(ItemList2.SelectedIndex))

            ListboxSorting(ItemList1)

            ListboxSorting(ItemList2)

            ItemList1.TopIndex = ItemList1.Items.Count - 1
            ItemList2.TopIndex = ItemList2.Items.Count - 1

            If ItemList2.Items.Count <> 0 Then

                ItemList2.SetSelected(ItemList2.Items.Count - 1, True)

            End If
        End If
    End Sub



    ''' <summary>
    ''' Clears state, then reads every file named in ItemList2 in list order, updates the start and
    ''' end menu captions, and plots the result.
    ''' </summary>
    Private Sub ReadSelectedSamplingData(ByVal sender As System.Object,
     ByVal e As System.EventArgs) Handles DisplayLogDataToolStripMenuItem.Click

        reset()
        Dim SampligID As Integer = 0
        Dim i As Integer

        Dim mycalibrationdate_pr2 As String
        Dim mytime_pr2 As String

        For Each item As String In ItemList2.Items
            ' i is always one less than SampligID when passed, so the first call receives -1 and
            ' 0. It is recomputed before each call, so it follows SampligID as that value changes
            ' between files.
            i = SampligID - 1

            ' The path is the folder of FirstLabelText, then CachedText446, the list name, and the
            ' CachedText447 suffix that load_logfiles removed.
            Read_sampling_data(System.IO.Path.GetDirectoryName(ChartBuilder.FirstLabelText) & StringTable.CachedText446() & item & StringTable.CachedText447(), i, SampligID, mycalibrationdate_pr2, mytime_pr2)

        Next item


        StartLogDataToolStripMenuItem.Text = StringTable.CachedText448() & InputTextBox6.Text & StringTable.CachedText449()

        ' The row count is taken after all files have been read, so it covers every selected file.
        EndLogDataToolStripMenuItem.Text = StringTable.CachedText450() & InputTextBox2.Text & StringTable.CachedText451() & CStr(DatasetTable.Rows.Count) & StringTable.CachedText452()

        plot_chart()


    End Sub

    Private Sub OnPlotRequested(ByVal sender As System.Object,
     ByVal e As System.EventArgs) Handles SelectorCombo1.SelectedIndexChanged

        plot_chart()


    End Sub
    Private Sub OnChartRefresh(ByVal sender As System.Object,
     ByVal e As System.EventArgs) Handles AnnTemperatureMenuItem.CheckedChanged, MapPredictedTemperatureMenuItem.CheckedChanged
        plot_chart()
    End Sub

    Private Sub ExportReport(ByVal sender As System.Object,
         ByVal e As System.EventArgs) Handles ViewTrainingDatasetToolStripMenuItem.Click

        ' Both the start and the end of the range are required before anything is written, and
        ' the end may not lie before the start.
        If InputTextBox4.Text = StringTable.EmptyText() OrElse InputTextBox5.Text = StringTable.EmptyText() OrElse CDbl(InputTextBox5.Text) < CDbl(InputTextBox4.Text) Then
            MsgBox(StringTable.CachedText445())
            Exit Sub
        End If

        TrainingSet.Show()

        TrainingSet.RichTextBox1.Text = StringTable.EmptyText()
        TrainingSet.RichTextBox1.Text = TrainingSet.RichTextBox1.Text & StringTable.CachedText490()
        TrainingSet.RichTextBox1.Text = TrainingSet.RichTextBox1.Text & StringTable.CachedText491() & ParameterNames(1) & StringTable.LineBreakText()
        TrainingSet.RichTextBox1.Text = TrainingSet.RichTextBox1.Text & StringTable.CachedText492() & ParameterNames(2) & StringTable.LineBreakText()
        TrainingSet.RichTextBox1.Text = TrainingSet.RichTextBox1.Text & StringTable.CachedText493() & ParameterNames(3) & StringTable.CachedText241()

        ' CInt rounds the difference, and VB arrays get upper bound samplecount, e.g. start 100
        ' and end 150 give 50 and arrays of 51 slots (0 to 50).
        Dim samplecount As Integer = CInt(CDbl(InputTextBox5.Text) - CDbl(InputTextBox4.Text))

        Dim samplelabels(samplecount) As String
        Dim values1(samplecount) As Double
        Dim values2(samplecount) As Double
        Dim values3(samplecount) As Double
        Dim values4(samplecount) As Double
        Dim values5(samplecount) As Double

        ' The same five arrays go to both fill routines. The first min/max block reads them after
        ' FillSeriesStatistics has run.
        FillSecondaryStatistics(samplelabels, values1, values2, values3, values4, values5, samplecount)

        TrainingSet.RichTextBox1.Text = TrainingSet.RichTextBox1.Text & StringTable.LineBreakText()

        FillSeriesStatistics(samplelabels, values1, values2, values3, values4, values5, samplecount)

        TrainingSet.RichTextBox1.Text = TrainingSet.RichTextBox1.Text & StringTable.CachedText494()

        TrainingSet.RichTextBox1.Text = TrainingSet.RichTextBox1.Text & LabelNames(3) & StringTable.CachedText74() & ParameterNames(2) & StringTable.CachedText495() & GetMinimum(values1, samplecount) & StringTable.CachedText496() & FindMax(values1, samplecount) & StringTable.CachedText497()
        TrainingSet.RichTextBox1.Text = TrainingSet.RichTextBox1.Text & LabelNames(6) & StringTable.CachedText74() & ParameterNames(2) & StringTable.CachedText495() & GetMinimum(values2, samplecount) & StringTable.CachedText496() & FindMax(values2, samplecount) & StringTable.CachedText497()
        TrainingSet.RichTextBox1.Text = TrainingSet.RichTextBox1.Text & LabelNames(11) & StringTable.CachedText74() & ParameterNames(1) & StringTable.CachedText495() & GetMinimum(values3, samplecount) & StringTable.CachedText496() & FindMax(values3, samplecount) & StringTable.CachedText497()
        TrainingSet.RichTextBox1.Text = TrainingSet.RichTextBox1.Text & LabelNames(12) & StringTable.CachedText74() & ParameterNames(1) & StringTable.CachedText495() & GetMinimum(values4, samplecount) & StringTable.CachedText496() & FindMax(values4, samplecount) & StringTable.CachedText497()
        TrainingSet.RichTextBox1.Text = TrainingSet.RichTextBox1.Text & LabelNames(13) & StringTable.CachedText74() & ParameterNames(3) & StringTable.CachedText495() & GetMinimum(values5, samplecount) & StringTable.CachedText496() & FindMax(values5, samplecount) & StringTable.CachedText497()

        ' The arrays are filled again here, so the second min/max block reflects this fill; it
        ' uses values1, values2 and values5.
        FillSecondaryStatistics(samplelabels, values1, values2, values3, values4, values5, samplecount)

        TrainingSet.RichTextBox1.Text = TrainingSet.RichTextBox1.Text & StringTable.CachedText498() & GetMinimum(values1, samplecount) & StringTable.CachedText496() & FindMax(values1, samplecount) & StringTable.CachedText497()
        TrainingSet.RichTextBox1.Text = TrainingSet.RichTextBox1.Text & StringTable.CachedText499() & GetMinimum(values2, samplecount) & StringTable.CachedText500() & FindMax(values2, samplecount) & StringTable.CachedText497()
        TrainingSet.RichTextBox1.Text = TrainingSet.RichTextBox1.Text & StringTable.CachedText501() & GetMinimum(values5, samplecount) & StringTable.CachedText500() & FindMax(values5, samplecount) & StringTable.CachedText452()

        TrainingSet.RichTextBox1.Text = TrainingSet.RichTextBox1.Text & StringTable.CachedText241()

        ' Training is only enabled after a report has been written.
        WriteDataSet()

        TrainNetworkToolStripMenuItem.Enabled = True

    End Sub

End Class
