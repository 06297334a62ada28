Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms.DataVisualization.Charting
Imports App.Calculation
Imports App.Resources
Imports QHmap
Imports Xunit

''' <summary>
''' The historian analytics window on a folder of three daily logs written here in the form its
''' reader takes: a scan a line, the scan number, the seconds after midnight and the values, field k
''' the variable of plot mode k. Field 10 (efficiency, the mode at start) is a plain linear function
''' of fields 3 and 5, the network's inputs, so the stand-in model fits it exactly.
''' </summary>
Public Class HistorianAnalyticsTests
    Implements IDisposable

    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "historian" & Guid.NewGuid().ToString("N"))
    Private ReadOnly Opened As New List(Of Form)

    Public Sub New()
        Directory.CreateDirectory(Folder)
        For day = 1 To 3
            Dim lines As New List(Of String)
            For k = 0 To 11
                Dim fields(27) As String
                For n = 0 To 27
                    fields(n) = CStr(n * 0.5 + k)
                Next
                fields(0) = CStr(k)
                fields(1) = CStr(3600 * k)
                fields(2) = CStr(1.0 + 0.1 * k)
                fields(3) = CStr(Tin(day, k))
                fields(5) = CStr(Tout(k))
                fields(10) = CStr(Efficiency(day, k))
                lines.Add(String.Join(StringTable.CachedText508(), fields))
            Next
            File.WriteAllLines(Path.Combine(Folder, "2026010" & day & StringTable.CachedText447()), lines)
        Next
    End Sub

    Private Shared Function Tin(day As Integer, k As Integer) As Double
        Return 20 + day + k
    End Function

    Private Shared Function Tout(k As Integer) As Double
        Return 80 + 2 * k + (k Mod 3)
    End Function

    Private Shared Function Efficiency(day As Integer, k As Integer) As Double
        Return 2 + 0.5 * Tin(day, k) - 0.25 * Tout(k)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Opened
            f.Close()
        Next
        Directory.Delete(Folder, True)
    End Sub

    ''' <summary>Opens the window for one log, as MainForm's browse job hands it over.</summary>
    Private Function Open(name As String) As HistorianAnalytics
        ChartBuilder.FirstLabelText = Path.Combine(Folder, name & StringTable.CachedText447())
        ChartBuilder.SecondLabelText = name
        Dim f As New HistorianAnalytics()
        Opened.Add(f)
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Private Shared Function Measured(f As HistorianAnalytics) As Series
        Return f.Chart1.Series(StringTable.CachedText441())
    End Function

    ''' <summary>Runs the action and answers each modal dialog it opens (OK on the network
    ''' settings, closed otherwise); returns how many there were.</summary>
    Private Shared Function Answered(action As Action) As Integer
        Dim before = Application.OpenForms.Cast(Of Form)().ToList()
        Dim count = 0
        Dim t As New Timer() With {.Interval = 200}
        AddHandler t.Tick,
            Sub()
                For Each d In Application.OpenForms.Cast(Of Form)().Where(Function(x) Not before.Contains(x) AndAlso x.Modal).ToList()
                    count += 1
                    If TypeOf d Is ANN_Settings Then DirectCast(d, ANN_Settings).OkButton.PerformClick() Else d.Close()
                Next
            End Sub
        t.Start()
        action()
        t.Stop()
        t.Dispose()
        Return count
    End Function

    ''' <summary>Moves the log to the chosen list (which reads it) and picks rows first..last on
    ''' the chart with two clicks.</summary>
    Private Shared Sub Pick(f As HistorianAnalytics, name As String, first As Integer, last As Integer)
        f.ItemList1.ClearSelected()
        f.ItemList1.SelectedItem = name
        f.CommandButton2.PerformClick()
        Application.DoEvents()
        For Each k In {first, last}
            Dim p = Measured(f).Points(k)
            Dim area = f.Chart1.ChartAreas(0)
            Dim x = CInt(area.AxisX.ValueToPixelPosition(p.XValue))
            Dim y = CInt(area.AxisY.ValueToPixelPosition(p.YValues(0)))
            GetType(Control).GetMethod("OnMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.Chart1, {New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)})
        Next
    End Sub

    <Fact>
    Public Sub Load_ListsTheFolderSLogsAndPlotsTheChosenOne()
        Dim f = Open("20260102")

        Assert.Equal(3, f.ItemList1.Items.Count)
        Assert.Equal("3", f.Caption6.Text)
        Assert.Equal("20260102", f.ItemList1.SelectedItem)
        Assert.Equal(Folder, f.TextField21.Text)
        Assert.Equal(12, Measured(f).Points.Count)
        Assert.Equal(Efficiency(2, 5), Measured(f).Points(5).YValues(0), 9)
        Assert.Equal(5 * 3600, Measured(f).Points(5).XValue, 9)
        ' No network saved in the folder yet: nothing to load.
        Assert.False(f.LoadExistingNeuralNetworkConfigurationToolStripMenuItem.Enabled)

        f.SelectorCombo1.SelectedIndex = 2
        Assert.Equal(5, Measured(f).Points(5).XValue, 9)
    End Sub

    <Fact>
    Public Sub Lists_MovedLogsAreReadOnceInDateOrder()
        Dim f = Open("20260102")
        f.ItemList1.ClearSelected()
        f.ItemList1.SetSelected(f.ItemList1.Items.IndexOf("20260103"), True)
        f.ItemList1.SetSelected(f.ItemList1.Items.IndexOf("20260101"), True)
        f.CommandButton2.PerformClick()

        Assert.Equal({"20260101", "20260103"}, f.ItemList2.Items.Cast(Of String)().ToArray())
        Assert.Equal({"20260102"}, f.ItemList1.Items.Cast(Of String)().ToArray())
        f.DisplayLogDataToolStripMenuItem.PerformClick()
        ' Read again, not appended: 2 logs of 12 scans; day 3 starts two days after day 1.
        Assert.Equal(24, Measured(f).Points.Count)
        Assert.Equal(2 * 86400, Measured(f).Points(12).XValue, 9)
        Assert.Equal(Efficiency(3, 0), Measured(f).Points(12).YValues(0), 9)
        Assert.Contains("24", f.EndLogDataToolStripMenuItem.Text)

        f.ItemList2.ClearSelected()
        f.ItemList2.SelectedItem = "20260103"
        f.CommandButton3.PerformClick()
        Assert.Equal({"20260102", "20260103"}, f.ItemList1.Items.Cast(Of String)().ToArray())
    End Sub

    <Fact>
    Public Sub VariableMenu_PlotsTheChosenField()
        Dim f = Open("20260102")
        f.PinMenuItem.PerformClick()

        Assert.True(f.PinMenuItem.Checked)
        Assert.False(f.EfficiencyMenuItem.Checked)
        Assert.Equal(12, Measured(f).Points.Count)
        Assert.Equal(1.0 + 0.1 * 7, Measured(f).Points(7).YValues(0), 9)
    End Sub

    <Fact>
    Public Sub AxisLimits_HoldWhileAutoscaleIsOff_AndZoomFollowsTheMenu()
        Dim f = Open("20260102")
        Dim axisY = f.Chart1.ChartAreas(0).AxisY
        f.OptionCheck1.Checked = False
        Assert.True(f.TextField9.Enabled)
        f.TextField9.Text = "-10"
        f.TextField10.Text = "5"
        Assert.Equal(-10.0, axisY.Minimum)
        Assert.Equal(5.0, axisY.Maximum)
        ' A maximum at or below the minimum is not applied.
        f.TextField10.Text = "-20"
        Assert.Equal(5.0, axisY.Maximum)

        f.OptionCheck1.Checked = True
        Assert.True(Double.IsNaN(axisY.Minimum) And Double.IsNaN(axisY.Maximum))
        Assert.Equal("", f.TextField9.Text)

        f.ZoomXToolStripMenuItem.PerformClick()
        Assert.True(f.Chart1.ChartAreas(0).CursorX.IsUserSelectionEnabled)
        Assert.False(f.Chart1.ChartAreas(0).CursorY.IsUserSelectionEnabled)
    End Sub

    <Fact>
    Public Sub RangePick_ReportAndDataSet_FeasibleRanges()
        Dim f = Open("20260102")
        Pick(f, "20260102", 2, 8)

        Assert.Equal("2", f.InputTextBox4.Text)
        Assert.Equal("8", f.InputTextBox5.Text)
        Assert.Equal(CStr(2 * 3600), f.InputTextBox1.Text)
        ' The first picked row counts in the minimum.
        Assert.Equal(CStr(Tin(2, 2)), f.TextField11.Text)
        Assert.Equal(CStr(Tin(2, 8)), f.TextField12.Text)

        Assert.Equal(1, Answered(Sub() f.ViewTrainingDatasetToolStripMenuItem.PerformClick()))
        Dim dataSet = Directory.GetFiles(Folder, "*" & StringTable.CachedText505()).Single()
        Assert.Equal(7, File.ReadAllLines(dataSet).Length)
        Assert.StartsWith("2" & StringTable.CachedText508() & CStr(2 * 3600), File.ReadAllLines(dataSet)(0))
        Assert.Equal({"20260102"}, File.ReadAllLines(Path.ChangeExtension(dataSet, StringTable.CachedText506())))
        Assert.Equal(Path.GetFileNameWithoutExtension(dataSet), f.TextField28.Text)
        Assert.True(f.TrainNetworkToolStripMenuItem.Enabled)
        Assert.Contains(CStr(Tout(8)), Global.QHmap.My.MyProject.Forms.TrainingSet.RichTextBox1.Text)

        f.ViewMinMaxRangesToolStripMenuItem.PerformClick()
        ' Efficiency over the picked rows: least -7.5 (rows 2 and 8), greatest -7 (rows 3 and 6).
        Assert.Contains(StringTable.CachedText501() & "-7.5" & StringTable.CachedText500() & "-7" & StringTable.CachedText452(),
                        Global.QHmap.My.MyProject.Forms.Dealing_5_Feasible_Ranges.txt_range_b.Text)
        Global.QHmap.My.MyProject.Forms.Dealing_5_Feasible_Ranges.Close()
        Global.QHmap.My.MyProject.Forms.TrainingSet.Close()
    End Sub

    <Fact>
    Public Sub Train_PredictsTheMeasuredVariable_AndTheNetworkLoadsInANewWindow()
        Dim f = Open("20260102")
        Pick(f, "20260102", 0, 11)
        Assert.Equal(1, Answered(Sub() f.NetworkSettingsToolStripMenuItem.PerformClick()))
        Assert.Equal(CStr(ChartBuilder.MaxIterations), f.TextField23.Text)
        Answered(Sub() f.ViewTrainingDatasetToolStripMenuItem.PerformClick())
        Global.QHmap.My.MyProject.Forms.TrainingSet.Close()

        f.TrainNetworkToolStripMenuItem.PerformClick()

        Dim network = Path.Combine(Folder, StringTable.CachedText442() & ChartBuilder.MinimumStep)
        Assert.True(File.Exists(network))
        Assert.True(f.AnnTemperatureMenuItem.Checked)
        Assert.True(f.LoadExistingNeuralNetworkConfigurationToolStripMenuItem.Enabled)
        Dim predicted = f.Chart1.Series(StringTable.PredictionSeriesName())
        Assert.Equal(12, predicted.Points.Count)
        For k = 0 To 11
            Assert.Equal(Efficiency(2, k), predicted.Points(k).YValues(0), 6)
        Next

        ' Another day in a new window: the saved network is found and evaluated there.
        Dim g = Open("20260103")
        Assert.True(g.LoadExistingNeuralNetworkConfigurationToolStripMenuItem.Enabled)
        Assert.False(g.AnnTemperatureMenuItem.Checked)
        g.LoadExistingNeuralNetworkConfigurationToolStripMenuItem.PerformClick()
        Assert.True(g.AnnTemperatureMenuItem.Checked)
        Assert.Equal(Efficiency(3, 4), g.Chart1.Series(StringTable.PredictionSeriesName()).Points(4).YValues(0), 6)

        ' With the network's file gone there is nothing to load.
        File.Delete(network)
        Assert.False(Open("20260101").LoadExistingNeuralNetworkConfigurationToolStripMenuItem.Enabled)
    End Sub

    <Fact>
    Public Sub NoRangePicked_ReportRangesAndTrainingStopAtTheMessage()
        Dim f = Open("20260102")
        Pick(f, "20260102", 2, 8)
        ' An end typed in before the start is refused with the same message.
        f.InputTextBox5.Text = "0"
        Assert.Equal(1, Answered(Sub() f.ViewTrainingDatasetToolStripMenuItem.PerformClick()))
        ' Refreshing the plot reads the logs again and drops the pick.
        f.RefreshPlotToolStripMenuItem.PerformClick()
        Assert.Equal("", f.InputTextBox4.Text)

        Assert.Equal(1, Answered(Sub() f.ViewTrainingDatasetToolStripMenuItem.PerformClick()))
        Assert.Equal(1, Answered(Sub() f.ViewMinMaxRangesToolStripMenuItem.PerformClick()))
        Assert.Empty(Directory.GetFiles(Folder, "*" & StringTable.CachedText505()))
        Assert.False(f.TrainNetworkToolStripMenuItem.Enabled)
    End Sub

    <Fact>
    Public Sub EmptyExportFolder_WritesNoDataSet()
        Dim f = Open("20260102")
        Pick(f, "20260102", 2, 8)
        f.TextField21.Text = ""

        Assert.Equal(1, Answered(Sub() f.ViewTrainingDatasetToolStripMenuItem.PerformClick()))
        Assert.Empty(Directory.GetFiles(Folder, "*" & StringTable.CachedText505()))
        Assert.Equal("", f.TextField28.Text)
        Global.QHmap.My.MyProject.Forms.TrainingSet.Close()
    End Sub

End Class
