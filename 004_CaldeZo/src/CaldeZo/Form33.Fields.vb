Namespace CaldeZo
Partial Class Form33

    ' Controls that Form33's code and Form1 use on this window and that Form33.vb does not declare.

    Friend WithEvents Button14 As Button
    Friend WithEvents Button17 As Button
    Friend WithEvents Button18 As Button
    Friend WithEvents Button20 As Button
    Friend WithEvents Button21 As Button
    Friend WithEvents Button24 As Button
    Friend WithEvents Button25 As Button
    Friend WithEvents Button26 As Button
    Friend WithEvents Button27 As Button
    Friend WithEvents Button28 As Button
    Friend WithEvents Button30 As Button
    Friend WithEvents Button31 As Button
    Friend WithEvents Button32 As Button
    Friend WithEvents Button33 As Button
    Friend WithEvents CalibrateCheck As CheckBox
    Friend WithEvents ChartItem As ToolStripMenuItem
    Friend WithEvents ChartToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CheckBox60 As CheckBox
    Friend WithEvents CheckBox61 As CheckBox
    Friend WithEvents CheckBox62 As CheckBox
    Friend WithEvents CheckBox63 As CheckBox
    Friend WithEvents CheckBox64 As CheckBox
    Friend WithEvents CheckBox65 As CheckBox
    Friend WithEvents CheckBox66 As CheckBox
    Friend WithEvents CheckBox67 As CheckBox
    Friend WithEvents CheckBox68 As CheckBox
    Friend WithEvents CheckBox69 As CheckBox
    Friend WithEvents CheckBox71 As CheckBox
    Friend WithEvents CheckBox85 As CheckBox
    Friend WithEvents CheckBox86 As CheckBox
    Friend WithEvents CheckBox87 As CheckBox
    Friend WithEvents CtrlP5 As CheckBox
    Friend WithEvents LBLTOTALSHOTS As Label
    Friend WithEvents MessageList As ListBox
    Friend WithEvents NumericUpDown13 As NumericUpDown
    Friend WithEvents NumericUpDown14 As NumericUpDown
    Friend WithEvents NumericUpDown15 As NumericUpDown
    Friend WithEvents NumericUpDown16 As NumericUpDown
    Friend WithEvents Panel0 As Panel
    Friend WithEvents Panel00 As Panel
    Friend WithEvents Panel26 As Panel
    Friend WithEvents ResultChart As DataVisualization.Charting.Chart
    Friend WithEvents ScatterItem1 As ToolStripMenuItem
    Friend WithEvents ScatterItem2 As ToolStripMenuItem
    Friend WithEvents ScatterItem3 As ToolStripMenuItem
    Friend WithEvents ScatterItem4 As ToolStripMenuItem
    Friend WithEvents ScatterItem5 As ToolStripMenuItem
    Friend WithEvents ScatterItem6 As ToolStripMenuItem
    Friend WithEvents ScatterItem7 As ToolStripMenuItem
    Friend WithEvents SecondaryCheck5 As CheckBox
    Friend WithEvents SecondaryCheck6 As CheckBox
    Friend WithEvents SecondaryCheck7 As CheckBox
    Friend WithEvents SecondaryCheck9 As CheckBox
    Friend WithEvents SecondaryCheck10 As CheckBox
    Friend WithEvents TSBT_PAUSE_SCAN As Button
    Friend WithEvents TSBT_STOP_SCAN As ToolStripMenuItem
    Friend WithEvents TXTCOMMENT As TextBox
    Friend WithEvents TXTCULTYPE As TextBox
    Friend WithEvents TXTCYCLE As TextBox
    Friend WithEvents TXTCYCLENO As TextBox
    Friend WithEvents TXTDATE As TextBox
    Friend WithEvents TXTGLYCOL As TextBox
    Friend WithEvents TXTINOCMED As TextBox
    Friend WithEvents TXTINOCSHIFT As TextBox
    Friend WithEvents TXTINOCTYPE As TextBox
    Friend WithEvents TXTLEVELEN As TextBox
    Friend WithEvents TXTPH1 As TextBox
    Friend WithEvents TXTSCAN As TextBox
    Friend WithEvents TXTSENSOUT As TextBox
    Friend WithEvents TXTSHIFT As TextBox
    Friend WithEvents TXTTEM1 As TextBox
    Friend WithEvents TXTTEM2 As TextBox
    Friend WithEvents TXTTEMPEN As TextBox
    Friend WithEvents TXTTIME As TextBox
    Friend WithEvents TXTWITHLETTER As TextBox
    Friend WithEvents TrendAutoCheck As CheckBox
    Friend WithEvents TrendChart As DataVisualization.Charting.Chart
    Friend WithEvents TrendItem1 As ToolStripMenuItem
    Friend WithEvents TrendItem2 As ToolStripMenuItem
    Friend WithEvents TrendItem3 As ToolStripMenuItem
    Friend WithEvents Y2SeriesCombo As ComboBox
    Friend WithEvents enable_cursor_trend0 As CheckBox
    Friend WithEvents trend_LB1 As ListBox
    Friend WithEvents trend_scatter As CheckBox

    ''' <summary>Scatter chart of the recording on ResultChart, whose hover tooltips name the series
    ''' (Form33.Handlers.vb:55-93): one point series per section (column 29 of the main form's trend grid),
    ''' TrendSeriesPrefix and the section number, of polytropic head (column 26, Hpol) over volume
    ''' flow (column 27, QFlow), rows tagged ExcludedRowTag left out as in plot_trend; the cursor
    ''' series marks the latest point of the section in NumericUpDown15; the Y axis carries the name
    ''' that the axis rename sets (CompressorSolver.TitleLabel). The recording (mode 1) and the
    ''' rename (mode 0) both redraw the whole chart.</summary>
    Public Sub plot_scatter(ByVal mode As Integer)
        Dim grid = Form65.DataGridView19
        For Each s In ResultChart.Series
            s.Points.Clear()
        Next
        Dim lastX, lastY As Double, found As Boolean
        For r As Integer = 0 To grid.Rows.Count - 1
            If grid.Rows(r).IsNewRow OrElse Not IsNumeric(grid.Item(29, r).Value) Then Continue For
            If CStr(grid.Item(22, r).Value) = AppText.UiStrings.ExcludedRowTag Then Continue For
            If Not IsNumeric(grid.Item(27, r).Value) OrElse Not IsNumeric(grid.Item(26, r).Value) Then Continue For
            Dim name = AppText.UiStrings.TrendSeriesPrefix() & CInt(grid.Item(29, r).Value)
            If ResultChart.Series.IsUniqueName(name) Then ResultChart.Series.Add(name).ChartType = DataVisualization.Charting.SeriesChartType.Point
            ResultChart.Series(name).Points.AddXY(CDbl(grid.Item(27, r).Value), CDbl(grid.Item(26, r).Value))
            If CInt(grid.Item(29, r).Value) = CInt(NumericUpDown15.Text) Then lastX = CDbl(grid.Item(27, r).Value) : lastY = CDbl(grid.Item(26, r).Value) : found = True
        Next
        Dim cursorName = AppText.UiStrings.CursorSeriesName()
        If ResultChart.Series.IsUniqueName(cursorName) Then
            With ResultChart.Series.Add(cursorName)
                .ChartType = DataVisualization.Charting.SeriesChartType.Point
                .Color = Color.Red
                .MarkerSize = 12
            End With
        End If
        If found Then ResultChart.Series(cursorName).Points.AddXY(lastX, lastY)
        ResultChart.ChartAreas(0).AxisY.Title = Analysis.CompressorSolver.TitleLabel
    End Sub

End Class
End Namespace
