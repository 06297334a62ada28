' Menu, list-box and chart handlers for a form that plots rows of DatasetTable loaded from log
' files, works out min/max figures over a row range, exports that range to text files and starts a
' background analysis. The row range comes from InputTextBox4 (first row) and InputTextBox5 (last
' row) and is used as direct indices into DatasetTable.Rows. The export directory in TextField21
' is set by the reload handler, so a reload must happen before WriteDataSet can run. Each quantity
' menu item sets SelectedMethod, clears every other check through ResetSeriesChecks, then redraws
' with reset, ReloadView, plot_chart and RefreshSelectedData. RefreshSelectedData picks the data
' source by which of the two list boxes has a selection.
Imports System.Text
Imports System.IO
Imports System.Drawing.Printing
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Data.OleDb
Imports System.Math
Imports System.Threading
Imports System.Web
Imports System.Runtime.InteropServices
Imports Microsoft.Win32
Imports App.Calculation
Imports App.Resources


Partial Public Class HistorianAnalytics
    Inherits Form
#Region "Methods, functions, subs"


    ''' <summary>
    ''' Exports the chosen row range and the file list of ItemList2 as a matched pair of text files
    ''' named from one shared number. It stops with a message if no directory has been set in
    ''' TextField21.
    ''' </summary>
    Sub WriteDataSet()
        If TextField21.Text = StringTable.BlankText Then
            MsgBox(StringTable.CachedText502)
            Exit Sub
        End If
        ' The number comes from TextField28 when the user chooses to reuse it, and is otherwise
        ' drawn at random. Cancel leaves without writing anything.
        Dim random_name As Integer
        If TextField28.Text <> StringTable.BlankText Then
            Select Case MessageBox.Show(StringTable.CachedText503, StringTable.CachedText504, MessageBoxButtons.YesNoCancel)
                Case DialogResult.Cancel : Exit Sub
                Case DialogResult.No
                    random_name = New Random().Next(9999999)
                Case DialogResult.Yes
                    ' Yes converts the text of TextField28 to Integer implicitly, so that box must
                    ' hold a whole number.
                    random_name = TextField28.Text
            End Select
        End If
        ' Random.Next(9999999) gives a value from 0 to 9999998, so a blank TextField28 always
        ' yields a fresh number.
        If TextField28.Text = StringTable.BlankText Then
            random_name = New Random().Next(9999999)
        End If
        ' Both names use the same directory, separator and number and differ only in their suffix,
        ' so each data file keeps its partner list file.
        Dim FileName As String = TextField21.Text & StringTable.CachedText446 & random_name & StringTable.CachedText505
        Dim FileName_2 As String = TextField21.Text & StringTable.CachedText446 & random_name & StringTable.CachedText506
        MsgBox(StringTable.CachedText507 & FileName)
        Dim difference As Integer = CInt(InputTextBox5.Text) - CInt(InputTextBox4.Text)
        Using fs As FileStream = File.Create(FileName)
            ' The range is inclusive and indexes rows directly. For example, 100 to 102 writes
            ' three lines that begin with 100, 101 and 102. Each line carries columns 1 to 15 and
            ' puts the row index in place of column 0.
            For i As Integer = CInt(InputTextBox4.Text) To CInt(InputTextBox5.Text)
                ' Encoding.GetBytes does not add a byte-order mark even when the encoding is built
                ' with True, so the lines are written as plain UTF-8 text without one.
                Dim info As Byte() = New UTF8Encoding(True).GetBytes(i & StringTable.CachedText508 & DatasetTable.Rows(i)(1) & StringTable.CachedText508 & DatasetTable.Rows(i)(2) & StringTable.CachedText508 & DatasetTable.Rows(i)(3) & StringTable.CachedText508 & DatasetTable.Rows(i)(4) & StringTable.CachedText508 & DatasetTable.Rows(i)(5) & StringTable.CachedText508 & DatasetTable.Rows(i)(6) & StringTable.CachedText508 & DatasetTable.Rows(i)(7) & StringTable.CachedText508 & DatasetTable.Rows(i)(8) & StringTable.CachedText508 & DatasetTable.Rows(i)(9) & StringTable.CachedText508 & DatasetTable.Rows(i)(10) & StringTable.CachedText508 & DatasetTable.Rows(i)(11) & StringTable.CachedText508 & DatasetTable.Rows(i)(12) & StringTable.CachedText508 & DatasetTable.Rows(i)(13) & StringTable.CachedText508 & DatasetTable.Rows(i)(14) & StringTable.CachedText508 & DatasetTable.Rows(i)(15) & StringTable.LineBreakText)
                fs.Write(info, 0, info.Length)
            Next
        End Using
        Using fs As FileStream = File.Create(FileName_2)
            ' Every entry in ItemList2 is written, whether or not it is selected.
            For i As Integer = 0 To ItemList2.Items.Count - 1
                Dim info As Byte() = New UTF8Encoding(True).GetBytes(ItemList2.Items(i).ToString & StringTable.LineBreakText)
                fs.Write(info, 0, info.Length)
            Next
        End Using
        ' Storing the number lets the next export offer the same pair again. File.Create then
        ' overwrites the existing files.
        TextField28.Text = random_name
    End Sub
    ''' <summary>
    ''' Checks that both range bounds are filled in, then sizes six arrays to the range and passes
    ''' them to FillSecondaryStatistics, which fills the min/max text boxes.
    ''' </summary>
    Private Sub PrepareStatistics()
        If InputTextBox4.Text = StringTable.BlankText Or InputTextBox5.Text = StringTable.BlankText Then
            MsgBox(StringTable.CachedText445)
            Exit Sub
        End If
        ' The bounds are converted from text implicitly. VB arrays declared with an upper bound of
        ' difference hold difference+1 slots, so rows 100 to 150 give difference 50 and 51 slots,
        ' one per row.
        Dim difference As Integer = InputTextBox5.Text - InputTextBox4.Text
        Dim t(difference) As String
        Dim xf(difference) As Double
        Dim gx(difference) As Double
        Dim sf(difference) As Double
        Dim isfr(difference) As Double
        Dim gxsf(difference) As Double
        FillSecondaryStatistics(t, xf, gx, sf, isfr, gxsf, difference)
    End Sub
    ''' <summary>
    ''' Computes the same min/max values as PrepareStatistics and also appends three of the ranges
    ''' to the text box of the feasible-ranges form.
    ''' </summary>
    Private Sub ShowStatistics(ByVal w As Object, ByVal e As EventArgs) Handles ViewMinMaxRangesToolStripMenuItem.Click
        If InputTextBox4.Text = StringTable.BlankText Or InputTextBox5.Text = StringTable.BlankText Then
            MsgBox(StringTable.CachedText445)
            Exit Sub
        End If
        Dim difference As Integer = InputTextBox5.Text - InputTextBox4.Text
        Dim t(difference) As String
        Dim V_Ratio(difference) As Double
        Dim frf(difference) As Double
        Dim G(difference) As Double
        Dim R(difference) As Double
        Dim isfr(difference) As Double
        ' The arrays are filled by position, not by name. V_Ratio gets column 3, frf gets column
        ' 5, G and R are set to zero, and isfr gets column 11.
        FillSecondaryStatistics(t, V_Ratio, frf, G, R, isfr, difference)

        ' Each click appends text to whatever txt_range_b already holds, and the form is shown
        ' before the text is added.
        Forms2.FormFactory.Dealing_5_Feasible_Ranges.Show()
        Forms2.FormFactory.Dealing_5_Feasible_Ranges.txt_range_b.Text = Forms2.FormFactory.Dealing_5_Feasible_Ranges.txt_range_b.Text & (StringTable.CachedText509)
        Forms2.FormFactory.Dealing_5_Feasible_Ranges.txt_range_b.Text = Forms2.FormFactory.Dealing_5_Feasible_Ranges.txt_range_b.Text & (StringTable.CachedText498 &
        GetMinimum(V_Ratio, difference) & StringTable.CachedText496 & FindMax(V_Ratio, difference) & StringTable.CachedText497)
        Forms2.FormFactory.Dealing_5_Feasible_Ranges.txt_range_b.Text = Forms2.FormFactory.Dealing_5_Feasible_Ranges.txt_range_b.Text & (StringTable.CachedText499 &
        GetMinimum(frf, difference) & StringTable.CachedText500 & FindMax(frf, difference) & StringTable.CachedText497)
        Forms2.FormFactory.Dealing_5_Feasible_Ranges.txt_range_b.Text = Forms2.FormFactory.Dealing_5_Feasible_Ranges.txt_range_b.Text & (StringTable.CachedText501 &
        GetMinimum(isfr, difference) & StringTable.CachedText500 & FindMax(isfr, difference) & StringTable.CachedText452)
    End Sub
    ''' <summary>
    ''' Copies columns 2, 4, 7, 12, 13 and 14 of each row in the range into the arrays. It then
    ''' writes the minimum and maximum of five of these arrays into ten text boxes. The arrays must
    ''' have at least difference+1 slots.
    ''' </summary>
    Private Sub FillSeriesStatistics(ByRef t As Array, ByRef V_Ratio As Array, ByRef frf As Array, ByRef G As Array, ByRef R As Array, ByRef isfr As Array, ByRef difference As Integer)
        If InputTextBox4.Text = StringTable.BlankText Or InputTextBox5.Text = StringTable.BlankText Then
            MsgBox(StringTable.CachedText445)
            Exit Sub
        End If
        ' j starts at -1 and is incremented before use, so the first row lands in slot 0.
        Dim j As Integer = -1
        For i As Integer = CInt(InputTextBox4.Text) To CInt(InputTextBox5.Text)
            j += 1
            ' The loop stops at Columns.Count - 1. If the table has fewer columns than a listed
            ' index, that array keeps its default value for the row.
            For ii As Integer = 2 To DatasetTable.Columns.Count - 1
                If ii = 2 Then t(j) = CStr(DatasetTable.Rows(i)(ii))
                If ii = 4 Then V_Ratio(j) = DatasetTable.Rows(i)(ii)
                If ii = 7 Then frf(j) = DatasetTable.Rows(i)(ii)
                If ii = 12 Then G(j) = DatasetTable.Rows(i)(ii)
                If ii = 13 Then R(j) = DatasetTable.Rows(i)(ii)
                If ii = 14 Then isfr(j) = DatasetTable.Rows(i)(ii)
            Next
        Next
        ' The boxes are filled in pairs, minimum then maximum, from TextField11/TextField12 up to
        ' TextBox19/TextBox20.
        TextField11.Text = GetMinimum(V_Ratio, difference)
        TextField12.Text = FindMax(V_Ratio, difference)
        TextField13.Text = GetMinimum(frf, difference)
        TextField14.Text = FindMax(frf, difference)
        TextField15.Text = GetMinimum(G, difference)
        TextField16.Text = FindMax(G, difference)
        TextField17.Text = GetMinimum(R, difference)
        TextBox18.Text = FindMax(R, difference)
        TextBox19.Text = GetMinimum(isfr, difference)
        TextBox20.Text = FindMax(isfr, difference)
    End Sub
    ''' <summary>
    ''' Fills the arrays for the row range from columns 2, 3, 5 and 11 and sets s and isfm to zero.
    ''' It then shows the min/max of f, x and xm. TextField15 to TextBox18 are left untouched.
    ''' </summary>
    Private Sub FillSecondaryStatistics(ByRef t As Array, ByRef f As Array, ByRef x As Array, ByRef s As Array, ByRef isfm As Array, ByRef xm As Array, ByRef difference As Integer)
        If InputTextBox4.Text = StringTable.BlankText Or InputTextBox5.Text = StringTable.BlankText Then
            MsgBox(StringTable.CachedText445)
            Exit Sub
        End If
        Dim j As Integer = -1
        For i As Integer = CInt(InputTextBox4.Text) To CInt(InputTextBox5.Text)
            j += 1
            For ii As Integer = 2 To DatasetTable.Columns.Count - 1
                If ii = 2 Then t(j) = CStr(DatasetTable.Rows(i)(ii))
                If ii = 3 Then f(j) = DatasetTable.Rows(i)(ii)
                If ii = 5 Then x(j) = DatasetTable.Rows(i)(ii)
                ' s and isfm are never read from the table here; each slot in the range is set to
                ' 0 once per row.
                If ii = 5 Then s(j) = 0
                If ii = 6 Then isfm(j) = 0
                If ii = 11 Then xm(j) = DatasetTable.Rows(i)(ii)
            Next
        Next
        ' Minimum and maximum are computed over slots 0 to difference only, which matches the
        ' slots filled by the loop above.
        TextField11.Text = GetMinimum(f, difference)
        TextField12.Text = FindMax(f, difference)
        TextField13.Text = GetMinimum(x, difference)
        TextField14.Text = FindMax(x, difference)

        TextBox19.Text = GetMinimum(xm, difference)
        TextBox20.Text = FindMax(xm, difference)
    End Sub
    ''' <summary>
    ''' Starts from the value FindMax returns for the same slots, then lowers it for each smaller
    ''' element.
    ''' </summary>
    Public Function GetMinimum(ByRef vector As Array, ByRef dimension As Integer) As Double
        GetMinimum = FindMax(vector, dimension)
        ' Example: if the seed is 3 and the vector is {3, 1, 2} with dimension 2, slot 1 lowers
        ' the result to 1 and slot 2 leaves it at 1.
        For i As Integer = 0 To dimension
            If vector(i) < GetMinimum Then GetMinimum = vector(i)
        Next
    End Function
#End Region
#Region "time scale employment"
    ''' <summary>
    ''' Every quantity handler follows the same steps. It saves the clicked item's check state, sets
    ''' SelectedMethod, clears all checks, puts back the saved one, and then redraws.
    ''' </summary>
    Private Sub OnMode2Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PinMenuItem.Click

        Dim m_dt As Boolean = PinMenuItem.Checked
        ' SelectedMethod must be set before ResetSeriesChecks, because that method reads it to
        ' choose the series colour.
        SelectedMethod = 2
        ResetSeriesChecks()
        ' Restoring the saved state after the global clear leaves only this quantity checked.
        PinMenuItem.Checked = m_dt
        reset()
        ReloadView()
        plot_chart()
        RefreshSelectedData()
    End Sub
    Private Sub OnMode4Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PoutMenuItem.Click

        Dim m_dt As Boolean = PoutMenuItem.Checked
        SelectedMethod = 4
        ResetSeriesChecks()
        PoutMenuItem.Checked = m_dt
        reset()
        ReloadView()
        plot_chart()
        RefreshSelectedData()
    End Sub
    Private Sub OnMode3Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TinMenuItem.Click

        Dim m_dt As Boolean = TinMenuItem.Checked
        SelectedMethod = 3
        ResetSeriesChecks()
        TinMenuItem.Checked = m_dt
        reset()
        ReloadView()
        plot_chart()
        RefreshSelectedData()
    End Sub
    Private Sub OnMode5Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToutMenuItem.Click

        Dim m_dt As Boolean = ToutMenuItem.Checked
        SelectedMethod = 5
        ResetSeriesChecks()
        ToutMenuItem.Checked = m_dt
        reset()
        ReloadView()
        plot_chart()
        RefreshSelectedData()
    End Sub
    Private Sub OnMode7Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeedMenuItem.Click

        Dim m_dt As Boolean = SpeedMenuItem.Checked
        SelectedMethod = 7
        ResetSeriesChecks()
        SpeedMenuItem.Checked = m_dt
        reset()
        ReloadView()
        plot_chart()
        RefreshSelectedData()
    End Sub
    Private Sub OnMode9Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PowerMenuItem.Click

        Dim m_dt As Boolean = PowerMenuItem.Checked
        SelectedMethod = 9
        ResetSeriesChecks()
        PowerMenuItem.Checked = m_dt
        reset()
        ReloadView()
        plot_chart()
        RefreshSelectedData()
    End Sub
    Private Sub OnMode15Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MolWeightMenuItem.Click

        Dim m_dt As Boolean = MolWeightMenuItem.Checked
        SelectedMethod = 15
        ResetSeriesChecks()
        MolWeightMenuItem.Checked = m_dt
        reset()
        ReloadView()
        plot_chart()
        RefreshSelectedData()
    End Sub
    Private Sub OnMode10Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EfficiencyMenuItem.Click

        Dim m_dt As Boolean = EfficiencyMenuItem.Checked
        SelectedMethod = 10
        ' Efficiency (10) and map-predicted efficiency (19) keep each other's check state, so both
        ' can stay ticked at once.
        Dim m_dt2 As Boolean = MapPredictedEfficiencyMenuItem.Checked
        ResetSeriesChecks()
        EfficiencyMenuItem.Checked = m_dt
        MapPredictedEfficiencyMenuItem.Checked = m_dt2
        reset()
        ReloadView()
        plot_chart()
        RefreshSelectedData()
    End Sub
    Private Sub OnMode14Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VolumeFlowMenuItem.Click

        Dim m_dt As Boolean = VolumeFlowMenuItem.Checked
        SelectedMethod = 14
        ResetSeriesChecks()
        VolumeFlowMenuItem.Checked = m_dt
        reset()
        ReloadView()
        plot_chart()
        RefreshSelectedData()
    End Sub
    Private Sub OnMode6Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrificeDpMenuItem.Click

        Dim m_dt As Boolean = OrificeDpMenuItem.Checked
        SelectedMethod = 6
        ResetSeriesChecks()
        OrificeDpMenuItem.Checked = m_dt
        reset()
        ReloadView()
        plot_chart()
        RefreshSelectedData()
    End Sub
    Private Sub OnMode23Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MapPredictedPowerMenuItem.Click

        Dim m_dt As Boolean = MapPredictedPowerMenuItem.Checked
        SelectedMethod = 23
        ResetSeriesChecks()
        MapPredictedPowerMenuItem.Checked = m_dt
        reset()
        ReloadView()
        plot_chart()
        RefreshSelectedData()
    End Sub
    Private Sub OnMode19Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MapPredictedEfficiencyMenuItem.Click

        Dim m_dt As Boolean = MapPredictedEfficiencyMenuItem.Checked
        ' This is the same pairing as in OnMode10Click, so the measured efficiency check survives
        ' the clear as well.
        Dim loc As Boolean = EfficiencyMenuItem.Checked
        SelectedMethod = 19
        ResetSeriesChecks()
        MapPredictedEfficiencyMenuItem.Checked = m_dt
        EfficiencyMenuItem.Checked = loc
        reset()
        ReloadView()
        plot_chart()
        RefreshSelectedData()
    End Sub
    Private Sub OnMode25Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MapDeviationEfficiencyMenuItem.Click

        Dim m_dt As Boolean = MapDeviationEfficiencyMenuItem.Checked
        SelectedMethod = 25
        ResetSeriesChecks()
        MapDeviationEfficiencyMenuItem.Checked = m_dt
        reset()
        ReloadView()
        plot_chart()
        RefreshSelectedData()
    End Sub
    Private Sub OnMode27Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MapDeviationTemperatureMenuItem.Click

        Dim m_dt As Boolean = MapDeviationTemperatureMenuItem.Checked
        SelectedMethod = 27
        ResetSeriesChecks()
        MapDeviationTemperatureMenuItem.Checked = m_dt
        reset()
        ReloadView()
        plot_chart()
        RefreshSelectedData()
    End Sub
    ''' <summary>
    ''' Clears every quantity check and resets the chart's zoom and its start/end menu items. It
    ''' also recolours the named series if that series exists.
    ''' </summary>
    Private Sub ResetSeriesChecks()
        ' reset all checkbox
        If Chart1.Series.IsUniqueName(StringTable.CachedText441) = False Then
            ' IsUniqueName returns False when a series with that name already exists. For method
            ' 10 the series is drawn in black; otherwise it gets a random colour.
            If SelectedMethod = 10 Then
                Chart1.Series(StringTable.CachedText441).Color = Color.Black
                Chart1.Series(StringTable.CachedText441).LabelForeColor = Chart1.Series(StringTable.CachedText441).Color
            Else
                ' Alpha is fixed at 255, so the colour is opaque. Each channel is a value from 0
                ' to 254, and the labels use the same colour as the series.
                Chart1.Series(StringTable.CachedText441).Color = Color.FromArgb(255, CInt(Random.Next(255)), CInt(Random.Next(255)), CInt(Random.Next(255)))
                Chart1.Series(StringTable.CachedText441).LabelForeColor = Chart1.Series(StringTable.CachedText441).Color
            End If
        End If
        ' There are fourteen quantity items, and all of them are cleared. The caller puts back
        ' whichever ones it wants kept.
        PinMenuItem.Checked = False
        PoutMenuItem.Checked = False
        TinMenuItem.Checked = False
        ToutMenuItem.Checked = False
        SpeedMenuItem.Checked = False
        MolWeightMenuItem.Checked = False
        PowerMenuItem.Checked = False
        VolumeFlowMenuItem.Checked = False
        OrificeDpMenuItem.Checked = False
        MapPredictedPowerMenuItem.Checked = False
        MapDeviationTemperatureMenuItem.Checked = False
        MapPredictedEfficiencyMenuItem.Checked = False
        MapDeviationEfficiencyMenuItem.Checked = False
        EfficiencyMenuItem.Checked = False
        ' ZoomReset(0) undoes every zoom level on both axes, not just the most recent one.
        OptionCheck1.Checked = True
        Chart1.ChartAreas(0).AxisX.ScaleView.ZoomReset(0)
        Chart1.ChartAreas(0).AxisY.ScaleView.ZoomReset(0)
        ' The start/end log menu items stay hidden until RefreshSelectedData fills in their text
        ' again.
        StartToolStripMenuItem.Visible = False
        EndToolStripMenuItem.Visible = False
        ToolStripSeparator5.Visible = False
    End Sub
    Private Sub OnChartPaint(ByVal sender As Object, ByVal e As PaintEventArgs)


    End Sub
#End Region
#Region "Listbox adjustment"
    ''' <summary>
    ''' Deselects every file in ItemList2 and disables the two menu items that depend on having a
    ''' selection.
    ''' </summary>
    Private Sub OnClearSelectionClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReloadToolStripMenuItem.Click
        Dim i As Integer
        For i = 0 To ItemList2.Items.Count - 1
            ItemList2.SetSelected(i, False)
        Next
        ViewTrainingDatasetToolStripMenuItem.Enabled = False
        FreezeRangeToolStripMenuItem.Enabled = False
    End Sub
    ''' <summary>
    ''' Deselects every entry of ItemList1. FreezeRange is enabled inside the loop, so it only
    ''' becomes enabled when the list has at least one item.
    ''' </summary>
    Private Sub OnSelectAllClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewToolStripMenuItem1.Click
        Dim lb_temp As Integer
        For lb_temp = 0 To ItemList1.Items.Count - 1
            ItemList1.SetSelected(lb_temp, False)
            FreezeRangeToolStripMenuItem.Enabled = True
        Next
    End Sub
    Private Sub OnPlaceholderClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewToolStripMenuItem.Click

    End Sub
    ''' <summary>
    ''' Rebuilds the file lists, sorts ItemList1, selects the entry matching SecondLabelText plus
    ''' the last entry, scrolls to the bottom and redraws.
    ''' </summary>
    Private Sub OnReloadClick2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReloadFileListToolStripMenuItem.Click
        reset()
        ItemList2.Items.Clear()
        load_logfiles()
        Dim sortList As ListBox = ItemList1
        ListboxSorting(sortList)
        descend(sortList)
        Dim MMM As Integer
        ' Setting SelectedIndex raises SelectedIndexChanged, which runs RefreshSelectedData
        ' through OnSelectionChanged.
        For MMM = 0 To ItemList1.Items.Count - 1
            If ItemList1.Items(MMM).ToString = ChartBuilder.SecondLabelText Then
                ItemList1.SelectedIndex = MMM
            End If
        Next

        ' The guard keeps an empty list from being asked to select index -1.
        If ItemList1.Items.Count <> 0 Then
            ItemList1.SetSelected(ItemList1.Items.Count - 1, True)
        End If
        ItemList1.TopIndex = ItemList1.Items.Count - 1
        ReloadView()
        plot_chart()
        ' This directory is the one WriteDataSet requires and writes into, and the one
        ' RefreshSelectedData builds file paths from.
        TextField21.Text = Path.GetDirectoryName(ChartBuilder.FirstLabelText)
    End Sub
    ''' <summary>
    ''' Sets jj to 1 if ItemList1 has any selection and to 2 if ItemList2 has any. If neither list
    ''' has a selection, nothing is redrawn.
    ''' </summary>
    Private Sub RefreshSelectedData()
        Dim jj As Integer = 0
        Dim i, k As Integer
        For i = 0 To ItemList1.Items.Count - 1
            If ItemList1.GetSelected(i) Then
                jj = 1 : Exit For
            End If
        Next
        ' ItemList2 is checked second, so a selection there takes priority over one in ItemList1.
        For k = 0 To ItemList2.Items.Count - 1
            If ItemList2.GetSelected(k) Then
                jj = 2 : Exit For
            End If
        Next
        If jj = 1 Then reset() : ReloadView() : plot_chart()
        If jj = 2 Then
            Dim u, p As String
            reset()
            Dim i_al As Integer = 0

            ' Every file in ItemList2 is read, not only the selected ones. Each path is the log
            ' directory, a separator, the entry text and a suffix.
            For Each item As String In ItemList2.Items
                Dim oneItem = item

                ' i_al is declared outside the loop, so its value carries from one file to the
                ' next, and sampled_words_sum is always one less than it at the time of the call.
                Dim sampled_words_sum As Integer = i_al - 1
                Read_sampling_data(Path.GetDirectoryName(ChartBuilder.FirstLabelText) & StringTable.CachedText446 & oneItem & StringTable.CachedText447, sampled_words_sum, i_al, u, p)
            Next
            ' The menu captions show the start text, the end text and the total number of rows now
            ' in DatasetTable.
            StartLogDataToolStripMenuItem.Text = StringTable.CachedText448 & InputTextBox6.Text & StringTable.CachedText449
            EndLogDataToolStripMenuItem.Text = StringTable.CachedText450 & InputTextBox2.Text & StringTable.CachedText451 & CStr(DatasetTable.Rows.Count) & StringTable.CachedText452
            plot_chart()
        End If

    End Sub

    Private Sub OnRefreshClick2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemList2.SelectedIndexChanged
        RefreshSelectedData()
    End Sub
    Private Sub OnAutoScaleCheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionCheck2.CheckedChanged
        ' Timer2 runs only while OptionCheck2 is checked.
        Timer2.Enabled = OptionCheck2.Checked

    End Sub
    Private Sub OnSelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemList1.SelectedIndexChanged
        RefreshSelectedData()
    End Sub
    Private Sub OnOpenAnalyticsClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewWindowMenuItem.Click
        Forms2.FormFactory.MainForm.OpenHistorianAnalytics()
    End Sub
    Private Sub OnNoOpClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Requires a row range, runs read_Wavelet_Transform.R on a new thread, then reloads the
    ''' results and redraws the chart.
    ''' </summary>
    Private Sub OnStartAnalysisClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrainNetworkToolStripMenuItem.Click

        If InputTextBox4.Text = StringTable.BlankText Or InputTextBox5.Text = StringTable.BlankText Then
            MsgBox(StringTable.CachedText445)
            Exit Sub
        End If
        AnnTemperatureMenuItem.Checked = False
        ' TextField23 must hold a whole number for CInt. OnSettingsClick fills it from
        ' MaxIterations.
        ChartBuilder.RetryCount = CInt(TextField23.Text)
        ' ChartBuilder.RetryCount is set before the thread starts and is put back to 1 only after
        ' Wait returns.
        Dim ts As New Threading.ThreadStart(AddressOf read_Wavelet_Transform.R)
        Dim t As New System.Threading.Thread(ts)
        t.Start()
        Wait()
        ChartBuilder.RetryCount = 1
        read_ann()
        ' The min/max boxes for the first two ranges are blanked after the run.
        TextField11.Text = StringTable.BlankText()
        TextField12.Text = StringTable.BlankText()
        TextField13.Text = StringTable.BlankText()
        TextField14.Text = StringTable.BlankText()
        remenber_dialog()
        'redraw the data
        Dim j As Integer = 0
        RedrawChart(j)
    End Sub
    Private Sub OnSettingsClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NetworkSettingsToolStripMenuItem.Click
        ' The four text boxes are refreshed from ChartBuilder only when the dialog closes with OK.
        ' Cancel leaves them as they were.
        If Forms2.FormFactory.ANN_Settings.ShowDialog = Windows.Forms.DialogResult.OK Then
            TextField23.Text = ChartBuilder.MaxIterations
            TextField24.Text = ChartBuilder.Tolerance
            TextField25.Text = ChartBuilder.Precision
            TextField26.Text = ChartBuilder.ErrorCount
        End If
    End Sub

    Private Sub OnReadAnnotationsClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadExistingNeuralNetworkConfigurationToolStripMenuItem.Click
        read_ann()
    End Sub
#End Region
End Class
