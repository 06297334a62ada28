' Previews the chart for printing and handles the form's other menu, button and checkbox events.
' Print_Chart_Preview sets up the chart's own PrintDocument, hides markers for the preview and
' restores them afterwards, and PrintChartPage draws the chart on each page. Several menu handlers
' clear the options that cannot be combined with theirs and then call ChartBuilder.BuildChart.
' Other handlers open secondary forms, start the analytics worker on its own STA thread, or run a
' SQL command. Ten owner-drawn combo boxes show a colour swatch beside each item's text, and
' ResetComboBoxSelections gives them fixed starting indexes.
Imports System.Threading
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Data.SqlClient
Imports System.IO
Imports App.Calculation
Imports App.Resources


Partial Public Class MainForm
    Inherits Form

    Public Sub Print_Chart_Preview()
        ' The document belongs to the chart's printing manager, so any page settings made here
        ' stay on it between calls.
        Dim printDocument1 As System.Drawing.Printing.PrintDocument = Chart1.Printing.PrintDocument

        ' Removing the handler before adding it keeps PrintChartPage attached once, however often
        ' this method runs. RemoveHandler has no effect when the handler is not yet attached.
        RemoveHandler printDocument1.PrintPage, AddressOf Me.PrintChartPage
        AddHandler printDocument1.PrintPage, AddressOf Me.PrintChartPage

        ' Set up the printer.
        ' Set the printer's paper orientation.


        printDocument1.DefaultPageSettings.Landscape = False


        ' Set the printer's margins.
        printDocument1.DefaultPageSettings.Margins = New System.Drawing.Printing.Margins(0, 1, 1, 1)


        printDocument1.DefaultPageSettings.Color = True


        ' This later assignment decides the orientation actually used, so the preview is
        ' landscape.
        printDocument1.DefaultPageSettings.Landscape = True


        Dim s As Integer, rx As Integer, tx As Integer

        ' The dialog writes the chosen printer and settings back into printDocument1 through its
        ' Document property.
        Dim ps As New PrintDialog()

        ps.Document = printDocument1
        If ps.ShowDialog() = DialogResult.OK Then

            ' The array has one slot per series, matched by index. With no series it has length
            ' zero, so the save and restore loops do nothing.
            Dim savedSizes(Chart1.Series.Count - 1) As Integer
            For s = 0 To Chart1.Series.Count - 1
                savedSizes(s) = Chart1.Series.Item(s).MarkerSize
                ' Marker size 0 hides the markers on every series while the preview is shown.
                Chart1.Series.Item(s).MarkerSize = 0
            Next s

            For rx = 0 To 10
                If Not (Chart1.Series.IsUniqueName(StringTable.CachedText636() & rx)) Then
                    Dim chartSeries = Chart1.Series.Item(StringTable.CachedText636() & rx)
                    Dim currentSize = chartSeries.MarkerSize
                End If
                If Not (Chart1.Series.IsUniqueName(StringTable.CachedText637() & rx)) Then
                    Dim chartSeries = Chart1.Series.Item(StringTable.CachedText637() & rx)
                    Dim currentSize = chartSeries.MarkerSize
                End If
            Next
            ' Series names are built by appending 0 through 10 to two cached prefixes.
            ' IsUniqueName returns True when no series has the name, so only series that exist are
            ' resized and Item(name) is never asked for a missing one.
            For tx = 0 To 10
                If Not (Chart1.Series.IsUniqueName(StringTable.CachedText636() & tx)) Then
                    Chart1.Series.Item(StringTable.CachedText636() & tx).MarkerSize = 2
                End If
                If Not (Chart1.Series.IsUniqueName(StringTable.CachedText637() & tx)) Then
                    Chart1.Series.Item(StringTable.CachedText637() & tx).MarkerSize = 2
                End If

            Next
            ' This call blocks until the preview window closes. The restore loop below runs only
            ' after that.
            Chart1.Printing.PrintPreview()
            ' Sizes are restored by index, which also overwrites the size 2 given to the named
            ' series. For example, a named series saved at 5 is set to 0, then 2 for the preview,
            ' then back to 5, and the loop below then makes it 8.
            For s = 0 To savedSizes.Length - 1
                Chart1.Series.Item(s).MarkerSize = savedSizes(s)
            Next s
        End If
        ' This loop runs whether or not the print dialog was accepted. Any existing series with
        ' the generated names therefore always ends at marker size 8.
        For rx = 0 To 10
            If Not (Chart1.Series.IsUniqueName(StringTable.CachedText636() & rx)) Then
                Chart1.Series.Item(StringTable.CachedText636() & rx).MarkerSize = 8
            End If
            If Not (Chart1.Series.IsUniqueName(StringTable.CachedText637() & rx)) Then
                Chart1.Series.Item(StringTable.CachedText637() & rx).MarkerSize = 8
            End If
        Next

    End Sub
    ' The PrintPage event is raised for each page to be printed.

    Private Sub PrintChartPage(ByVal sender As Object, _
        ByVal ev As System.Drawing.Printing.PrintPageEventArgs)

        ' Drawing into the margin bounds keeps the chart inside the margins set in
        ' DefaultPageSettings.
        Dim rm As New Rectangle(ev.MarginBounds.X, ev.MarginBounds.Y, _
            ev.MarginBounds.Width, ev.MarginBounds.Height)

        ' Draw the report content.
        Chart1.Printing.PrintPaint(ev.Graphics, rm)

    End Sub

    Private Sub OnPrintChartClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintMenuItem1.Click
        Print_Chart_Preview()
    End Sub


    ''' <summary>
    ''' All twelve controls follow the checkbox state, so they are shown or hidden together.
    ''' </summary>
    Private Sub OnShowSeriesCheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsChkBox.CheckedChanged
        Label103.Visible = SettingsChkBox.Checked
        Label102.Visible = SettingsChkBox.Checked
        Label111.Visible = SettingsChkBox.Checked
        Label113.Visible = SettingsChkBox.Checked
        Label114.Visible = SettingsChkBox.Checked
        Label115.Visible = SettingsChkBox.Checked
        Label116.Visible = SettingsChkBox.Checked
        NUpperTxt.Visible = SettingsChkBox.Checked
        NLowerTxt.Visible = SettingsChkBox.Checked
        D2LowerTxt.Visible = SettingsChkBox.Checked
        D2UpperTxt.Visible = SettingsChkBox.Checked
        EffOffset.Visible = SettingsChkBox.Checked
    End Sub

    ''' <summary>
    ''' Checking the efficiency option clears the antisurge option and rebuilds the chart.
    ''' Unchecking it changes nothing and does not rebuild.
    ''' </summary>
    Private Sub OnExclusiveOptionClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowEfficiencyMenuItem.Click
        If (ShowEfficiencyMenuItem.Checked) Then
            AntisurgeValveCvToolStripMenuItem.Checked = False

            ChartBuilder.BuildChart()
        End If
    End Sub
    ''' <summary>
    ''' Checking contour colours clears three other options before the rebuild, so the chart is
    ''' built only with options that can be combined. Unchecking it has no effect.
    ''' </summary>
    Private Sub OnResetOptionsClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowContourColorsToolStripMenuItem.Click
        If (ShowContourColorsToolStripMenuItem.Checked) Then
            ShowIsoPowerMenuItem.Checked = False
            ShowIsoTemperaturesMenuItem.Checked = False
            AntisurgeValveCvToolStripMenuItem.Checked = False


            ChartBuilder.BuildChart()
        End If
    End Sub
    ''' <summary>
    ''' The summary row for index 1 is updated before and after CalculateStage, so the second update
    ''' runs on whatever CalculateStage changed. The two preset handlers below do the same for
    ''' indexes 2 and 3.
    ''' </summary>
    Private Sub OnPresetOneClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InitDsn1Button.Click
        Dim ttt As Integer = 1
        UpdateSummaryRow(ttt)
        ttt = 1
        CalculateStage(ttt)
        ttt = 1

        UpdateSummaryRow(ttt)
    End Sub
    Private Sub OnPresetTwoClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InitDsn2Btn.Click
        Dim ttt As Integer = 2
        UpdateSummaryRow(ttt)
        ttt = 2
        CalculateStage(ttt)
        ttt = 2
        UpdateSummaryRow(ttt)
    End Sub
    Private Sub OnPresetThreeClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InitDsn3Button.Click
        Dim ttt As Integer = 3
        UpdateSummaryRow(ttt)
        ttt = 3
        CalculateStage(ttt)
        ttt = 3
        UpdateSummaryRow(ttt)
    End Sub
    ''' <summary>
    ''' FormFactory supplies the form instance. Show opens it without blocking this form.
    ''' </summary>
    Private Sub OnOpenFormAClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FormFactory.GetFormA().Show()
    End Sub
    Private Sub OnOpenSecondaryFormClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FormFactory.GetSecondaryForm().Show()
    End Sub
    ''' <summary>
    ''' My.Forms gives the VB default instance, which is created on first access and again after it
    ''' has been disposed. The three handlers below open their forms the same way.
    ''' </summary>
    Private Sub OnEditMasterCurveClick(sender As Object, e As EventArgs) Handles EditMasterCurveMenuItem.Click
        My.Forms.MasterCurve.Show()
    End Sub
    Private Sub OnProjectInformationClick(sender As Object, e As EventArgs) Handles ProjectInformationMenuItem.Click
        My.Forms.ProjectInfo.Show()
    End Sub
    Private Sub OnStressCalcMenuClick(sender As Object, e As EventArgs) Handles StressCalcMenuItem.Click
        My.Forms.StressAnalysis.Show()
    End Sub
    Private Sub OnInjectionRateCalcClick(sender As Object, e As EventArgs) Handles CrackedGasBFWInjectionRateCalcToolStripMenuItem.Click
        My.Forms.DewPointForm.Show()
    End Sub
    ''' <summary>
    ''' The ThreadStart delegate is created on the first call and cached in
    ''' AnalyticsWorker.AppThreadStart, so later calls reuse it. Every call still starts a new
    ''' thread running the shared worker instance's RunApplication.
    ''' </summary>
    Public Sub OpenHistorianAnalytics()
        Dim th As ThreadStart

        If (AnalyticsWorker.AppThreadStart IsNot Nothing) Then
            th = AnalyticsWorker.AppThreadStart
        Else
            th = AddressOf AnalyticsWorker.Instance.RunApplication
            AnalyticsWorker.AppThreadStart = th
        End If

        Dim t As New Thread(th)

        ' The apartment state has to be set before Start, otherwise the call throws. STA lets the
        ' worker thread host Windows Forms UI and COM objects.
        t.SetApartmentState(ApartmentState.STA)
        t.Start()   ' Kick off the thread.

    End Sub
    ''' <summary>
    ''' The handler works with a new local dialog. The FileName set on OpenFileDialog1 does not
    ''' affect the dialog shown here.
    ''' </summary>
    Private Sub OnBrowseFileClick(sender As Object, e As EventArgs) Handles PerformancePredictorToolStripMenuItem.Click
        OpenFileDialog1.FileName = StringTable.CachedText638()

        Dim openFileDialog As System.Windows.Forms.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        ' With CheckFileExists set, OK can only return a path that exists. Cancelling leaves
        ' ChartBuilder untouched and starts no thread.
        openFileDialog.CheckFileExists = True
        openFileDialog.Multiselect = False
        openFileDialog.Filter = StringTable.CachedText639()
        If (openFileDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
            ' The full path goes to FirstLabelText. SecondLabelText gets only the file name, with
            ' each occurrence of one cached string replaced by another, before the analytics
            ' thread starts.
            ChartBuilder.FirstLabelText = openFileDialog.FileName
            ChartBuilder.SecondLabelText = Replace(Path.GetFileName(ChartBuilder.FirstLabelText), StringTable.CachedText447(), StringTable.CachedTextReplacement())
            OpenHistorianAnalytics()
        End If
    End Sub
    Private Sub OnRunQueriesClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim s As Date = Now


        ' One connection, opened once and taken from LicenseKey, serves all four commands. The
        ' Using blocks dispose each command and then the connection, even when a command throws.
        Using connection As New SqlConnection(LicenseKey)
            connection.Open()

            ' The same command text runs four times in a row on the open connection.
            For U = 1 To 4
                Dim guru As String = StringTable.CachedText640()
                Using command As New SqlCommand(guru, connection)
                    Dim rowCount As Integer = command.ExecuteNonQuery()
                End Using


            Next U

        End Using

    End Sub
    Private Sub OnCursorToggleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CursorXyMenuItem.CheckedChanged


        ' When the option is turned off, both cursors are moved to a large negative position and
        ' user interaction is disabled. When it is turned on, interaction is enabled first and
        ' both cursors are placed at 0.0.
        If Not (CursorXyMenuItem.Checked) Then


            Dim cha1 As ChartArea = Chart1.ChartAreas.Item(0)
            cha1.CursorX.SetCursorPosition(-1.11111111111111E+15)
            cha1.CursorY.SetCursorPosition(-1.11111111111111E+15)
            Chart1.ChartAreas.Item(0).CursorX.IsUserEnabled = False
            Chart1.ChartAreas.Item(0).CursorY.IsUserEnabled = False

        Else

            Chart1.ChartAreas.Item(0).CursorX.IsUserEnabled = True
            Chart1.ChartAreas.Item(0).CursorY.IsUserEnabled = True

            Dim cha1 As ChartArea = Chart1.ChartAreas.Item(0)
            cha1.CursorX.SetCursorPosition(0.0)
            cha1.CursorY.SetCursorPosition(0.0)
        End If
    End Sub


    ''' <summary>
    ''' Converts a pixel position in the chart control into X and Y axis values using the first
    ''' chart area's axes. The result is returned as a tuple in (X, Y) order.
    ''' </summary>
    Private Function Common(ByVal old_posx As Integer, ByVal old_posy As Integer) As Tuple(Of Double, Double)



        Dim cha1 As ChartArea = Chart1.ChartAreas.Item(0)

        Dim posX As Double = cha1.AxisX.PixelPositionToValue(old_posx)
        Dim posY As Double = cha1.AxisY.PixelPositionToValue(old_posy)


        Return New Tuple(Of Double, Double)(posX, posY)
    End Function

    ''' <summary>
    ''' When checked, the flow unit box is reset to its first item and hidden, and the dp unit box
    ''' is shown. When unchecked, the visibility is reversed, so exactly one of the two boxes is
    ''' visible.
    ''' </summary>
    Private Sub OnSelectionModeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrificeMethSpecifiedChkBox.CheckedChanged
        If (OrificeMethSpecifiedChkBox.Checked) Then
            FlowUnitCbox.SelectedIndex = 0
        End If
        FlowUnitCbox.Visible = Not (OrificeMethSpecifiedChkBox.Checked)
        DpUnitCbox.Visible = OrificeMethSpecifiedChkBox.Checked
    End Sub

    Private Sub OnReservedAClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub OnReservedBClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Owner-draw handler that paints a filled, black-outlined swatch followed by the item text.
    ''' Each item must be a Color, because DirectCast throws InvalidCastException for any other
    ''' type. The nine handlers below repeat this for their own combo boxes.
    ''' </summary>
    Public Sub ComboBox1_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs)
        e.DrawBackground()
        ' The index is -1 when there is no item to draw. Only the background is painted then,
        ' which avoids indexing Items with -1.
        If (e.Index >= 0) Then
            'draw your text
            Dim text As String = ComboBox1.GetItemText(ComboBox1.Items(e.Index))
            Dim color As Color = DirectCast(ComboBox1.Items(e.Index), Color)
            ' The swatch is inset 1 pixel and twice as wide as it is tall. For bounds at (0,0)
            ' with height 16 it is Rectangle(1,1,28,14), whose Right is 29, so the text starts at
            ' x 31.
            Dim colorBlock As Rectangle = New Rectangle(e.Bounds.Left + 1, e.Bounds.Top + 1, 2 * (e.Bounds.Height - 2), e.Bounds.Height - 2)
            Dim textBlock As Rectangle = Rectangle.FromLTRB(colorBlock.Right + 2, e.Bounds.Top, e.Bounds.Right, e.Bounds.Bottom)
            ' Using disposes the brush made for each item. Pens.Black is a shared system pen and
            ' is not disposed.
            Using brush As SolidBrush = New SolidBrush(color)
                e.Graphics.FillRectangle(brush, colorBlock)
            End Using

            e.Graphics.DrawRectangle(Pens.Black, colorBlock)
            ' TextRenderer draws with GDI, and VerticalCenter centres the text in the strip to the
            ' right of the swatch.
            TextRenderer.DrawText(e.Graphics, text, ComboBox1.Font, textBlock,
            ComboBox1.ForeColor, TextFormatFlags.VerticalCenter)
        End If
    End Sub
    Public Sub ComboBox2_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs)
        e.DrawBackground()
        If (e.Index >= 0) Then
            'draw your text
            Dim text As String = ComboBox2.GetItemText(ComboBox2.Items(e.Index))
            Dim color As Color = DirectCast(ComboBox2.Items(e.Index), Color)
            Dim colorBlock As Rectangle = New Rectangle(e.Bounds.Left + 1, e.Bounds.Top + 1, 2 * (e.Bounds.Height - 2), e.Bounds.Height - 2)
            Dim textBlock As Rectangle = Rectangle.FromLTRB(colorBlock.Right + 2, e.Bounds.Top, e.Bounds.Right, e.Bounds.Bottom)
            Using brush As SolidBrush = New SolidBrush(color)
                e.Graphics.FillRectangle(brush, colorBlock)
            End Using

            e.Graphics.DrawRectangle(Pens.Black, colorBlock)
            TextRenderer.DrawText(e.Graphics, text, ComboBox2.Font, textBlock,
            ComboBox2.ForeColor, TextFormatFlags.VerticalCenter)
        End If
    End Sub
    Public Sub ComboBox3_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs)
        e.DrawBackground()
        If (e.Index >= 0) Then
            'draw your text
            Dim text As String = ComboBox3.GetItemText(ComboBox3.Items(e.Index))
            Dim color As Color = DirectCast(ComboBox3.Items(e.Index), Color)
            Dim colorBlock As Rectangle = New Rectangle(e.Bounds.Left + 1, e.Bounds.Top + 1, 2 * (e.Bounds.Height - 2), e.Bounds.Height - 2)
            Dim textBlock As Rectangle = Rectangle.FromLTRB(colorBlock.Right + 2, e.Bounds.Top, e.Bounds.Right, e.Bounds.Bottom)
            Using brush As SolidBrush = New SolidBrush(color)
                e.Graphics.FillRectangle(brush, colorBlock)
            End Using

            e.Graphics.DrawRectangle(Pens.Black, colorBlock)
            TextRenderer.DrawText(e.Graphics, text, ComboBox3.Font, textBlock,
            ComboBox3.ForeColor, TextFormatFlags.VerticalCenter)
        End If
    End Sub
    Public Sub ComboBox4_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs)
        e.DrawBackground()
        If (e.Index >= 0) Then
            'draw your text
            Dim text As String = ComboBox4.GetItemText(ComboBox4.Items(e.Index))
            Dim color As Color = DirectCast(ComboBox4.Items(e.Index), Color)
            Dim colorBlock As Rectangle = New Rectangle(e.Bounds.Left + 1, e.Bounds.Top + 1, 2 * (e.Bounds.Height - 2), e.Bounds.Height - 2)
            Dim textBlock As Rectangle = Rectangle.FromLTRB(colorBlock.Right + 2, e.Bounds.Top, e.Bounds.Right, e.Bounds.Bottom)
            Using brush As SolidBrush = New SolidBrush(color)
                e.Graphics.FillRectangle(brush, colorBlock)
            End Using

            e.Graphics.DrawRectangle(Pens.Black, colorBlock)
            TextRenderer.DrawText(e.Graphics, text, ComboBox4.Font, textBlock,
            ComboBox4.ForeColor, TextFormatFlags.VerticalCenter)
        End If
    End Sub
    Public Sub ComboBox5_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs)
        e.DrawBackground()
        If (e.Index >= 0) Then
            'draw your text
            Dim text As String = ComboBox5.GetItemText(ComboBox5.Items(e.Index))
            Dim color As Color = DirectCast(ComboBox5.Items(e.Index), Color)
            Dim colorBlock As Rectangle = New Rectangle(e.Bounds.Left + 1, e.Bounds.Top + 1, 2 * (e.Bounds.Height - 2), e.Bounds.Height - 2)
            Dim textBlock As Rectangle = Rectangle.FromLTRB(colorBlock.Right + 2, e.Bounds.Top, e.Bounds.Right, e.Bounds.Bottom)
            Using brush As SolidBrush = New SolidBrush(color)
                e.Graphics.FillRectangle(brush, colorBlock)
            End Using

            e.Graphics.DrawRectangle(Pens.Black, colorBlock)
            TextRenderer.DrawText(e.Graphics, text, ComboBox5.Font, textBlock,
            ComboBox5.ForeColor, TextFormatFlags.VerticalCenter)
        End If
    End Sub
    Public Sub ComboBox6_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs)
        e.DrawBackground()
        If (e.Index >= 0) Then
            'draw your text
            Dim text As String = ComboBox6.GetItemText(ComboBox6.Items(e.Index))
            Dim color As Color = DirectCast(ComboBox6.Items(e.Index), Color)
            Dim colorBlock As Rectangle = New Rectangle(e.Bounds.Left + 1, e.Bounds.Top + 1, 2 * (e.Bounds.Height - 2), e.Bounds.Height - 2)
            Dim textBlock As Rectangle = Rectangle.FromLTRB(colorBlock.Right + 2, e.Bounds.Top, e.Bounds.Right, e.Bounds.Bottom)
            Using brush As SolidBrush = New SolidBrush(color)
                e.Graphics.FillRectangle(brush, colorBlock)
            End Using

            e.Graphics.DrawRectangle(Pens.Black, colorBlock)
            TextRenderer.DrawText(e.Graphics, text, ComboBox6.Font, textBlock,
            ComboBox6.ForeColor, TextFormatFlags.VerticalCenter)
        End If
    End Sub
    Public Sub ComboBox7_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs)
        e.DrawBackground()
        If (e.Index >= 0) Then
            'draw your text
            Dim text As String = ComboBox7.GetItemText(ComboBox7.Items(e.Index))
            Dim color As Color = DirectCast(ComboBox7.Items(e.Index), Color)
            Dim colorBlock As Rectangle = New Rectangle(e.Bounds.Left + 1, e.Bounds.Top + 1, 2 * (e.Bounds.Height - 2), e.Bounds.Height - 2)
            Dim textBlock As Rectangle = Rectangle.FromLTRB(colorBlock.Right + 2, e.Bounds.Top, e.Bounds.Right, e.Bounds.Bottom)
            Using brush As SolidBrush = New SolidBrush(color)
                e.Graphics.FillRectangle(brush, colorBlock)
            End Using

            e.Graphics.DrawRectangle(Pens.Black, colorBlock)
            TextRenderer.DrawText(e.Graphics, text, ComboBox7.Font, textBlock,
            ComboBox7.ForeColor, TextFormatFlags.VerticalCenter)
        End If
    End Sub
    Public Sub ComboBox8_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs)
        e.DrawBackground()
        If (e.Index >= 0) Then
            'draw your text
            Dim text As String = ComboBox8.GetItemText(ComboBox8.Items(e.Index))
            Dim color As Color = DirectCast(ComboBox8.Items(e.Index), Color)
            Dim colorBlock As Rectangle = New Rectangle(e.Bounds.Left + 1, e.Bounds.Top + 1, 2 * (e.Bounds.Height - 2), e.Bounds.Height - 2)
            Dim textBlock As Rectangle = Rectangle.FromLTRB(colorBlock.Right + 2, e.Bounds.Top, e.Bounds.Right, e.Bounds.Bottom)
            Using brush As SolidBrush = New SolidBrush(color)
                e.Graphics.FillRectangle(brush, colorBlock)
            End Using

            e.Graphics.DrawRectangle(Pens.Black, colorBlock)
            TextRenderer.DrawText(e.Graphics, text, ComboBox8.Font, textBlock,
            ComboBox8.ForeColor, TextFormatFlags.VerticalCenter)
        End If
    End Sub
    Public Sub ComboBox9_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs)
        e.DrawBackground()
        If (e.Index >= 0) Then
            'draw your text
            Dim text As String = ComboBox9.GetItemText(ComboBox9.Items(e.Index))
            Dim color As Color = DirectCast(ComboBox9.Items(e.Index), Color)
            Dim colorBlock As Rectangle = New Rectangle(e.Bounds.Left + 1, e.Bounds.Top + 1, 2 * (e.Bounds.Height - 2), e.Bounds.Height - 2)
            Dim textBlock As Rectangle = Rectangle.FromLTRB(colorBlock.Right + 2, e.Bounds.Top, e.Bounds.Right, e.Bounds.Bottom)
            Using brush As SolidBrush = New SolidBrush(color)
                e.Graphics.FillRectangle(brush, colorBlock)
            End Using

            e.Graphics.DrawRectangle(Pens.Black, colorBlock)
            TextRenderer.DrawText(e.Graphics, text, ComboBox9.Font, textBlock,
            ComboBox9.ForeColor, TextFormatFlags.VerticalCenter)
        End If
    End Sub
    Public Sub ComboBox10_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs)
        e.DrawBackground()
        If (e.Index >= 0) Then
            'draw your text
            Dim text As String = ComboBox10.GetItemText(ComboBox10.Items(e.Index))
            Dim color As Color = DirectCast(ComboBox10.Items(e.Index), Color)
            Dim colorBlock As Rectangle = New Rectangle(e.Bounds.Left + 1, e.Bounds.Top + 1, 2 * (e.Bounds.Height - 2), e.Bounds.Height - 2)
            Dim textBlock As Rectangle = Rectangle.FromLTRB(colorBlock.Right + 2, e.Bounds.Top, e.Bounds.Right, e.Bounds.Bottom)
            Using brush As SolidBrush = New SolidBrush(color)
                e.Graphics.FillRectangle(brush, colorBlock)
            End Using

            e.Graphics.DrawRectangle(Pens.Black, colorBlock)
            TextRenderer.DrawText(e.Graphics, text, ComboBox10.Font, textBlock,
            ComboBox10.ForeColor, TextFormatFlags.VerticalCenter)
        End If
    End Sub

    ''' <summary>
    ''' Each index must be smaller than that box's item count, or setting SelectedIndex throws
    ''' ArgumentOutOfRangeException. ComboBox4 therefore needs at least 140 items.
    ''' </summary>
    Private Sub ResetComboBoxSelections()

        ComboBox1.SelectedIndex = 114
        ComboBox2.SelectedIndex = 100
        ComboBox3.SelectedIndex = 49
        ComboBox4.SelectedIndex = 139
        ComboBox5.SelectedIndex = 103
        ComboBox6.SelectedIndex = 76
        ComboBox7.SelectedIndex = 77
        ComboBox8.SelectedIndex = 21
        ComboBox9.SelectedIndex = 42

        ComboBox10.SelectedIndex = 10


    End Sub


End Class
