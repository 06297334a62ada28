' Handles the main form's menu commands, buttons, option check boxes, and chart and grid events,
' and holds three public functions for frame size, efficiency and head coefficient. The design
' combo boxes and the adjust buttons each change some form state and then call
' ApplyColumnHighlighting followed by ChartBuilder.BuildChart, so the chart is rebuilt from the
' controls as they now stand. The three design check boxes are kept to exactly one checked by
' ApplyModeSelection, with the shared InitialStep field stopping their CheckedChanged handlers
' from re-entering while it sets them. Several menu items and check boxes copy their Checked state
' to each other in pairs. Open and New rebuild every control with InitializeComponent before
' reloading state.
Imports System.IO
Imports App.Calculation
Imports App.Resources

Partial Public Class MainForm
    Inherits Form

    ''' <summary>
    ''' Runs when the second design combo changes. It unchecks the three overlay menu items before
    ''' rebuilding, so overlays drawn for the previous choice are not kept.
    ''' </summary>
    Private Sub OnChartSelectionChanged(sender As Object, e As EventArgs) Handles Design2Cbox.SelectedIndexChanged
        ShowContourColorsToolStripMenuItem.Checked = False
        ShowIsoPowerMenuItem.Checked = False
        ShowIsoTemperaturesMenuItem.Checked = False
        ' Indexes below 10 pick a design. Index 10 is the value the code falls back to, and any
        ' index from 10 up clears the chart's points instead.
        If Design2Cbox.SelectedIndex < 10 Then
            ' A design may not be chosen in two combos at once. For example, if Design1Cbox is at
            ' 3 and the user picks 3 here, a message is shown and this combo is reset.
            If Design2Cbox.SelectedIndex = Design1Cbox.SelectedIndex Or Design2Cbox.SelectedIndex = Design3Cbox.SelectedIndex Then
                MsgBox(StringTable.CachedText591(), MsgBoxStyle.OkOnly, Nothing)
                ' Setting SelectedIndex raises SelectedIndexChanged again, so this handler
                ' re-enters with 10, takes the clearing branch and builds the chart. The outer
                ' call then builds it a second time.
                Design2Cbox.SelectedIndex = 10

            End If

        Else
            ' Only the point data is cleared. The Series objects stay in place for BuildChart to
            ' fill again.
            For Each s As DataVisualization.Charting.Series In Chart1.Series
                s.Points.Clear()

            Next
        End If

        Call ApplyColumnHighlighting()
        Call ChartBuilder.BuildChart()

    End Sub
    ''' <summary>
    ''' Mirrors OnChartSelectionChanged for the third combo, checking its choice against the first
    ''' and second combos.
    ''' </summary>
    Private Sub OnSecondChartSelectionChanged(sender As Object, e As EventArgs) Handles Design3Cbox.SelectedIndexChanged
        ShowContourColorsToolStripMenuItem.Checked = False
        ShowIsoPowerMenuItem.Checked = False
        ShowIsoTemperaturesMenuItem.Checked = False

        If Design3Cbox.SelectedIndex < 10 Then
            If Design3Cbox.SelectedIndex = Design1Cbox.SelectedIndex Or Design3Cbox.SelectedIndex = Design2Cbox.SelectedIndex Then
                MsgBox(StringTable.CachedText591(), MsgBoxStyle.OkOnly, Nothing)
                Design3Cbox.SelectedIndex = 10
            End If

        Else
            For Each s As DataVisualization.Charting.Series In Chart1.Series
                s.Points.Clear()

            Next
        End If
        Call ApplyColumnHighlighting()
        Call ChartBuilder.BuildChart()

    End Sub
    ''' <summary>
    ''' Raises the head adjustment of the checked design by 0.01. With Option Strict off, the text
    ''' is converted to a number, added to, and written back as text, so "1.00" becomes "1.01". Text
    ''' that is not a number makes the conversion throw.
    ''' </summary>
    Private Sub IncrementValues(sender As Object, e As EventArgs) Handles AdjustUpBtn.Click
        If SelectDesign1ChkBox.Checked Then AjustHead100Dsn1Txt.Text = AjustHead100Dsn1Txt.Text + 0.01
        If SelectDesign2ChkBox.Checked Then AjustHead100Dsn2Txt.Text = AjustHead100Dsn2Txt.Text + 0.01
        If SelectDesign3ChkBox.Checked Then AjustHead100Dsn3Txt.Text = AjustHead100Dsn3Txt.Text + 0.01

        Call ApplyColumnHighlighting()
        Call ChartBuilder.BuildChart()

    End Sub

    ''' <summary>
    ''' Lowers the head adjustment of the checked design by 0.01, with the same text-to-number
    ''' conversion as IncrementValues.
    ''' </summary>
    Private Sub DecrementValues(sender As Object, e As EventArgs) Handles AdjustDownBtn.Click
        If SelectDesign1ChkBox.Checked Then AjustHead100Dsn1Txt.Text = AjustHead100Dsn1Txt.Text - 0.01
        If SelectDesign2ChkBox.Checked Then AjustHead100Dsn2Txt.Text = AjustHead100Dsn2Txt.Text - 0.01
        If SelectDesign3ChkBox.Checked Then AjustHead100Dsn3Txt.Text = AjustHead100Dsn3Txt.Text - 0.01
        Call ApplyColumnHighlighting()
        Call ChartBuilder.BuildChart()

    End Sub

    ''' <summary>
    ''' The left and right buttons change the flow adjustment by 0.01, while up and down change the
    ''' head adjustment.
    ''' </summary>
    Private Sub DecrementAlternateValues(sender As Object, e As EventArgs) Handles AdjustLeftBtn.Click

        If SelectDesign1ChkBox.Checked Then AjustFlow100Dsn1Txt.Text = AjustFlow100Dsn1Txt.Text - 0.01
        If SelectDesign2ChkBox.Checked Then AjustFlow100Dsn2Txt.Text = AjustFlow100Dsn2Txt.Text - 0.01
        If SelectDesign3ChkBox.Checked Then AjustFlow100Dsn3Txt.Text = AjustFlow100Dsn3Txt.Text - 0.01
        Call ApplyColumnHighlighting()
        Call ChartBuilder.BuildChart()
    End Sub

    Private Sub IncrementAlternateValues(sender As Object, e As EventArgs) Handles AdjustRightBtn.Click

        If SelectDesign1ChkBox.Checked Then AjustFlow100Dsn1Txt.Text = AjustFlow100Dsn1Txt.Text + 0.01
        If SelectDesign2ChkBox.Checked Then AjustFlow100Dsn2Txt.Text = AjustFlow100Dsn2Txt.Text + 0.01
        If SelectDesign3ChkBox.Checked Then AjustFlow100Dsn3Txt.Text = AjustFlow100Dsn3Txt.Text + 0.01
        Call ApplyColumnHighlighting()
        Call ChartBuilder.BuildChart()
    End Sub

    ''' <summary>
    ''' Resets both the flow and head adjustment of each checked design to
    ''' StringTable.DefaultAdjustValue, then redraws.
    ''' </summary>
    Private Sub ResetValues(sender As Object, e As EventArgs) Handles AdjustCenterBtn.Click
        If SelectDesign1ChkBox.Checked Then
            AjustFlow100Dsn1Txt.Text = StringTable.DefaultAdjustValue()
            AjustHead100Dsn1Txt.Text = StringTable.DefaultAdjustValue()
        End If
        If SelectDesign2ChkBox.Checked Then
            AjustFlow100Dsn2Txt.Text = StringTable.DefaultAdjustValue()
            AjustHead100Dsn2Txt.Text = StringTable.DefaultAdjustValue()
        End If
        If SelectDesign3ChkBox.Checked Then
            AjustFlow100Dsn3Txt.Text = StringTable.DefaultAdjustValue()
            AjustHead100Dsn3Txt.Text = StringTable.DefaultAdjustValue()
        End If
        Call ApplyColumnHighlighting()
        Call ChartBuilder.BuildChart()
    End Sub

    ''' <summary>
    ''' Each design check box hands its number to ApplyModeSelection. The InitialStep check makes
    ''' the handler do nothing while ApplyModeSelection is itself changing the boxes.
    ''' </summary>
    Private Sub SelectModeOne(sender As Object, e As EventArgs) Handles SelectDesign1ChkBox.CheckedChanged
        If InitialStep = 0 Then
            Dim ix As Integer
            ix = 1
            ApplyModeSelection(ix)
        End If
    End Sub

    Private Sub SelectModeTwo(sender As Object, e As EventArgs) Handles SelectDesign2ChkBox.CheckedChanged
        If InitialStep = 0 Then
            Dim ix As Integer
            ix = 2
            ApplyModeSelection(ix)
        End If
    End Sub

    Private Sub SelectModeThree(sender As Object, e As EventArgs) Handles SelectDesign3ChkBox.CheckedChanged
        If InitialStep = 0 Then
            Dim ix As Integer
            ix = 3
            ApplyModeSelection(ix)
        End If
    End Sub

    ''' <summary>
    ''' Makes design ix the only checked design and tints its combo light blue after resetting all
    ''' three combos to the control colour. InitialStep is 1 while the boxes are set, because each
    ''' assignment raises CheckedChanged. Unchecking the selected box re-checks it: unchecking box 2
    ''' calls this with ix 2, which sets it back to True and leaves 1 and 3 unchecked.
    ''' </summary>
    Private Sub ApplyModeSelection(ByRef ix As Integer)
        Design1Cbox.BackColor = Color.FromKnownColor(KnownColor.Control)
        Design2Cbox.BackColor = Color.FromKnownColor(KnownColor.Control)
        Design3Cbox.BackColor = Color.FromKnownColor(KnownColor.Control)
        If ix = 1 Then
            InitialStep = 1
            SelectDesign1ChkBox.Checked = True
            Design1Cbox.BackColor = Color.LightBlue
            SelectDesign2ChkBox.Checked = Not SelectDesign1ChkBox.Checked
            SelectDesign3ChkBox.Checked = Not SelectDesign1ChkBox.Checked
            InitialStep = 0
        End If
        If ix = 2 Then
            InitialStep = 1
            SelectDesign2ChkBox.Checked = True
            Design2Cbox.BackColor = Color.LightBlue
            SelectDesign1ChkBox.Checked = Not SelectDesign2ChkBox.Checked
            SelectDesign3ChkBox.Checked = Not SelectDesign2ChkBox.Checked
            InitialStep = 0
        End If
        If ix = 3 Then
            InitialStep = 1
            SelectDesign3ChkBox.Checked = True
            Design3Cbox.BackColor = Color.LightBlue
            SelectDesign1ChkBox.Checked = Not SelectDesign3ChkBox.Checked
            SelectDesign2ChkBox.Checked = Not SelectDesign3ChkBox.Checked
            InitialStep = 0
        End If

    End Sub
    Private Sub OnChartPaint(sender As Object, e As PaintEventArgs) Handles Chart1.Paint
    End Sub
    ''' <summary>
    ''' Shows the text of a file next to a message, then works out the trial days left from a
    ''' registry value. A missing file makes ReadAllText throw before any other message appears.
    ''' </summary>
    Private Sub CheckDemoLicense(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem1.Click
        MsgBox(StringTable.CachedText592() & File.ReadAllText(StringTable.CachedText522()), MsgBoxStyle.OkOnly, Nothing)
        If demo_version = StringTable.CachedText520() Then
            MsgBox(StringTable.CachedText593(), MsgBoxStyle.OkOnly, Nothing)
        End If
        ' Both the registration date and the allowed day count come from the same registry value.
        ' Members of it are read through CallByName, with different argument lists for each.
        TrialState.RegistrationDate = LicenseDateParser.Parse(CStr(CallByName(My.Computer.Registry.GetValue(StringTable.CachedText594(), StringTable.CachedText595(), Nothing), StringTable.CachedText596(), CallType.Get, 3)))
        TrialState.AllowedDays = CInt(CallByName(My.Computer.Registry.GetValue(StringTable.CachedText594(), StringTable.CachedText595(), Nothing), StringTable.CachedText596(), CallType.Get, 0, 3))
        ' A day count from 801 to 899 has 800 taken off, so 830 is treated as 30.
        If TrialState.AllowedDays > 800 And TrialState.AllowedDays < 900 Then
            TrialState.AllowedDays = TrialState.AllowedDays - 800
        End If
        If demo_version <> StringTable.CachedText520() Then
            Dim dayleft As Integer
            ' Days left are the allowed days minus whole days since registration. With 30 allowed
            ' days and a registration 10 days ago, 20 days are left.
            dayleft = TrialState.AllowedDays - (Now - TrialState.RegistrationDate).Days
            ' A count of 1 or less uses a different message ending from larger counts.
            If dayleft <= 1 Then
                MsgBox(StringTable.CachedText597() & CStr(dayleft) & StringTable.CachedText598(), MsgBoxStyle.OkOnly, Nothing)
            Else
                MsgBox(StringTable.CachedText597() & CStr(dayleft) & StringTable.CachedText599(), MsgBoxStyle.OkOnly, Nothing)
            End If
            If TrialState.AllowedDays = 999 Then
                MsgBox(StringTable.CachedText600(), MsgBoxStyle.OkOnly, Nothing)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows the default VariablesForm instance, which My.Forms creates on first use.
    ''' </summary>
    Private Sub ShowAdditionalWindow(sender As Object, e As EventArgs)
        My.Forms.VariablesForm.Show()
    End Sub


    ''' <summary>
    ''' Handles Open. When the input file box holds something other than the default text, the user
    ''' is asked whether to save first. Both Yes and No then rebuild the form before LoadSettings,
    ''' and Cancel leaves everything as it was.
    ''' </summary>
    Private Sub ConfirmSaveAndNew(sender As Object, e As EventArgs) Handles OpenToolStripMenuItem.Click
        If InpFileTxt.Text <> StringTable.DefaultText() Then

            Select Case MsgBox(StringTable.CachedText525(), MsgBoxStyle.YesNoCancel, StringTable.CachedText601())
                Case MsgBoxResult.Cancel
                    Exit Sub
                Case MsgBoxResult.Yes
                    SaveSettings()
                    Me.WindowState = FormWindowState.Normal
                    ' Removing all controls and calling InitializeComponent recreates them.
                    ' Assigning the new controls to their WithEvents fields re-attaches the
                    ' Handles clauses in this class.
                    Me.Controls.Clear()
                    InitializeComponent()
                    ReloadDemoState()
                    LoadSettings()
                    Exit Sub
                Case MsgBoxResult.No
                    Me.WindowState = FormWindowState.Normal
                    Me.Controls.Clear()
                    InitializeComponent()
                    ReloadDemoState()
                    LoadSettings()
                    Exit Sub
            End Select
        Else
            ' With the default input file text, there is nothing to lose, so settings are loaded
            ' straight into the current controls.
            Call LoadSettings()
        End If
    End Sub

    ''' <summary>
    ''' The Save As menu item runs SaveData, while Save runs SaveSettings.
    ''' </summary>
    Private Sub StartNewSession(sender As Object, e As EventArgs) Handles SaveAsToolStripMenuItem.Click
        Call SaveData()
    End Sub


    Private Sub CloseForm(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub


    Private Sub SaveDocument(sender As Object, e As EventArgs) Handles SaveToolStripMenuItem.Click
        Call SaveSettings()
    End Sub

    ''' <summary>
    ''' Copies the menu check to PropOnlySpecifiedChkBox. When checked, the efficiency option, the
    ''' QHmap button and the context menu are switched off. When unchecked, they are switched back
    ''' on and the efficiency check box is set. T2Txt is disabled in both cases.
    ''' </summary>
    Private Sub ToggleAutoScaleOptions(sender As Object, e As EventArgs) Handles PropertiesOnlyToolStripMenuItem.Click
        Me.PropOnlySpecifiedChkBox.Checked = Me.PropertiesOnlyToolStripMenuItem.Checked
        If Me.PropertiesOnlyToolStripMenuItem.Checked = True Then
            Me.EfficiencySpecifiedChkBox.Checked = False
            Me.T2Txt.Enabled = False
            Me.EfficiencySpecifiedToolStripMenuItem.Enabled = False
            Me.QHmapBtn.Enabled = False
            Me.ContextMenuStrip1.Enabled = False
        End If
        If Me.PropertiesOnlyToolStripMenuItem.Checked = False Then
            EfficiencySpecifiedToolStripMenuItem.Enabled = True
            Me.EfficiencySpecifiedChkBox.Checked = True
            Me.T2Txt.Enabled = False
            QHmapBtn.Enabled = True
            ContextMenuStrip1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Menu item and check box pairs keep the same Checked state. A menu Click sets the box, and
    ''' the box's CheckedChanged sets the menu item. Setting Checked in code does not raise Click,
    ''' so the pair settles after one round.
    ''' </summary>
    Private Sub SyncDisplayOption(sender As Object, e As EventArgs) Handles SubdivisionMethodOutletTemperatureToolStripMenuItem.Click
        SubdivMethSpecifiedCheckBox.Checked = SubdivisionMethodOutletTemperatureToolStripMenuItem.Checked
    End Sub

    Private Sub SyncGridOption(sender As Object, e As EventArgs) Handles StabilityTestBetaToolStripMenuItem.Click
        StabTestSpecifiedChkBox.Checked = StabilityTestBetaToolStripMenuItem.Checked
    End Sub

    Private Sub SyncPrimaryOption(sender As Object, e As EventArgs) Handles EfficiencySpecifiedToolStripMenuItem.Click
        EfficiencySpecifiedChkBox.Checked = EfficiencySpecifiedToolStripMenuItem.Checked
    End Sub

    ''' <summary>
    ''' Mouse down and mouse up both set the tooltip's automatic delay to 500 milliseconds.
    ''' </summary>
    Private Sub SetTooltipDelay(sender As Object, e As MouseEventArgs) Handles Chart1.MouseDown
        ToolTip1.AutomaticDelay = 500
    End Sub

    Private Sub ResetTooltipDelay(sender As Object, e As MouseEventArgs) Handles Chart1.MouseUp
        ToolTip1.AutomaticDelay = 500
    End Sub

    Private Sub OnEmptyHandler(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' With the cursor menu item checked, a blue crosshair follows the mouse. When the mouse is
    ''' over a data point, a tooltip shows the axis values under the pointer.
    ''' </summary>
    Private Sub ShowChartCursorTooltip(sender As Object, e As MouseEventArgs) Handles Chart1.MouseMove
        If MaxAttempts >= 0 AndAlso CursorXyMenuItem.Checked Then
            Dim MP As New Point(e.X, e.Y)
            ' An interval of 0 lets the cursor sit at any position instead of snapping to steps.
            Chart1.ChartAreas(0).CursorX.Interval = 0
            ' The second argument rounds a position outside the plot area to its boundary.
            Chart1.ChartAreas(0).CursorX.SetCursorPixelPosition(MP, True)
            Chart1.ChartAreas(0).CursorX.LineColor = Color.Blue
            Chart1.ChartAreas(0).CursorY.Interval = 0
            Chart1.ChartAreas(0).CursorY.SetCursorPixelPosition(MP, True)
            Chart1.ChartAreas(0).CursorY.LineColor = Color.Blue

            ' A hit test with a PointIndex above -1 and a chart area means the mouse is over a
            ' data point. Only then is the tooltip shown.
            Dim Test As DataVisualization.Charting.HitTestResult = Chart1.HitTest(e.X, e.Y)
            If (Test.PointIndex > -1 AndAlso Not Test.ChartArea Is Nothing) Then
                Try
                    For Each s As DataVisualization.Charting.Series In Chart1.Series
                        ToolTip1.Show(StringTable.CachedText602() & Format(Chart1.ChartAreas(0).AxisY.PixelPositionToValue(e.Y), StringTable.YAxisFormat()) & StringTable.CachedText603() & Format(Chart1.ChartAreas(0).AxisX.PixelPositionToValue(e.X), StringTable.XAxisFormat()), Chart1)
                    Next
                Catch ex As Exception

                End Try
                ToolTip1.AutomaticDelay = 500
            End If
        End If

    End Sub

    ''' <summary>
    ''' Copies the selected grid cells in the grid's clipboard format. A failure leaves the
    ''' clipboard unchanged and shows nothing.
    ''' </summary>
    Private Sub CopyGridToClipboard(sender As Object, e As EventArgs) Handles CopyMenuItem.Click
        Try
            Clipboard.SetDataObject(DataGridView1.GetClipboardContent)
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Pastes clipboard text into DataGridView1 at the current cell, or at row 0 and column 0 when
    ''' there is none. Rows already in the grid are overwritten, and rows past the end are appended.
    ''' Any exception ends the paste quietly, leaving the rows written so far.
    ''' </summary>
    Sub PasteUnboundRecords()
        Try
            ' The text is split into rows with StringTable.RowSeparator, and each row is later
            ' split into cells with another separator from the string table.
            Dim clipboardRows As String() = Clipboard.GetText(TextDataFormat.Text).Split({StringTable.RowSeparator()}, StringSplitOptions.None)
            Dim currRow As Integer = If(DataGridView1.CurrentRow IsNot Nothing, DataGridView1.CurrentRow.Index, 0)
            Dim currCol As Integer = If(DataGridView1.CurrentCell IsNot Nothing, DataGridView1.CurrentCell.ColumnIndex, 0)
            Dim countOfColumnsForUnboundGrid As Integer = DataGridView1.Columns.Count
            ' Turning off user-added rows removes the empty new-row line, so Rows.Count counts
            ' only real rows and Rows.Add appends after them. The setting stays off after the
            ' paste.
            DataGridView1.AllowUserToAddRows = False

            For i As Integer = 0 To clipboardRows.Length - 1
                ' Clipboard text that ends with a row separator leaves an empty last piece, which
                ' is skipped so no blank row is added.
                If i = clipboardRows.Length - 1 AndAlso String.IsNullOrEmpty(clipboardRows(i)) Then
                    Exit For
                End If
                Dim cellValuesInClipboardRow As String() = clipboardRows(i).Split({StringTable.CachedText604()}, StringSplitOptions.None)
                If currCol + cellValuesInClipboardRow.Length > DataGridView1.Columns.Count Then
                    For j As Integer = 0 To currCol + cellValuesInClipboardRow.Length - countOfColumnsForUnboundGrid - 1
                        If j = clipboardRows.Length - 1 Then
                            Exit For
                        End If
                    Next
                End If

                ' Values beyond the last column are dropped. Starting at column 1 of a 4-column
                ' grid, a row "a b c d" fills columns 1 to 3 and drops d.
                If DataGridView1.Rows.Count > currRow + i Then
                    For j As Integer = 0 To cellValuesInClipboardRow.Length - 1
                        If currCol + j <= DataGridView1.Columns.Count - 1 Then
                            DataGridView1.Rows(currRow + i).Cells(currCol + j).Value = cellValuesInClipboardRow(j)
                        End If
                    Next
                Else
                    ' A new row is built as an array of the full column width. Cells left of the
                    ' current column stay Nothing, and the pasted values fill from currCol.
                    Dim dataRow(DataGridView1.Columns.Count - 1) As String

                    For j As Integer = currCol To DataGridView1.Columns.Count - 1
                        If cellValuesInClipboardRow.Length > (j - currCol) Then
                            dataRow(j) = cellValuesInClipboardRow(j - currCol)
                        End If
                    Next
                    DataGridView1.Rows.Add(dataRow)
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub

    Private Sub OnPasteRequested(sender As Object, e As EventArgs) Handles PasteMenuItem.Click

        Try
            Call PasteUnboundRecords()
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Handles Cut by copying the selected cells to the clipboard. A copy failure leaves the method
    ''' early, so no cells are cleared.
    ''' </summary>
    Private Sub CopySelectedCells(sender As Object, e As EventArgs) Handles CutMenuItem.Click
        Try
            Clipboard.SetDataObject(DataGridView1.GetClipboardContent)

        Catch ex As Exception
            Exit Sub
        End Try

        ' Copy then clear makes this a cut; the cells are cleared only once the copy succeeded.
        For Each cell In DataGridView1.SelectedCells
            CallByName(cell, StringTable.CachedText605(), CallType.Let, StringTable.DefaultText())
        Next

    End Sub

    ''' <summary>
    ''' Sends the check box state back to its menu item, completing the pairing described for
    ''' SyncDisplayOption.
    ''' </summary>
    Private Sub SyncSecondaryOption(sender As Object, e As EventArgs) Handles StabTestSpecifiedChkBox.CheckedChanged
        StabilityTestBetaToolStripMenuItem.Checked = StabTestSpecifiedChkBox.Checked
    End Sub

    Private Sub SyncAltDisplayOption(sender As Object, e As EventArgs) Handles SubdivMethSpecifiedCheckBox.CheckedChanged
        SubdivisionMethodOutletTemperatureToolStripMenuItem.Checked = SubdivMethSpecifiedCheckBox.Checked
    End Sub

    Private Sub ShowReportForm(sender As Object, e As EventArgs)
        My.Forms.EditDataForm.Show()
    End Sub

    ''' <summary>
    ''' The zoom menu item turns mouse range selection on the chart's X and Y cursors on or off.
    ''' </summary>
    Private Sub ToggleCursorSelection(sender As Object, e As EventArgs) Handles ZoomMenuItem.Click
        Chart1.ChartAreas(0).CursorX.IsUserSelectionEnabled = ZoomMenuItem.Checked
        Chart1.ChartAreas(0).CursorY.IsUserSelectionEnabled = ZoomMenuItem.Checked
    End Sub

    Private Sub ShowGraphForm(sender As Object, e As EventArgs)
        My.Forms.GraphForm.Show()
    End Sub

    Private Sub ShowHelpForm(sender As Object, e As EventArgs)
        My.Forms.HelpForm.Show()
    End Sub

    ''' <summary>
    ''' Handles New. It uses the same save prompt and form rebuild as Open but never calls
    ''' LoadSettings, so the rebuilt controls keep their designer values.
    ''' </summary>
    Private Sub ConfirmSaveAndClear(sender As Object, e As EventArgs) Handles NewMenuItem.Click
        If InpFileTxt.Text <> StringTable.DefaultText() Then

            Select Case MsgBox(StringTable.CachedText525(), MsgBoxStyle.YesNoCancel, StringTable.CachedText601())
                Case MsgBoxResult.Cancel
                    Exit Sub
                Case MsgBoxResult.Yes
                    Call SaveSettings()
                    Me.WindowState = FormWindowState.Normal
                    Me.Controls.Clear()
                    InitializeComponent()
                    ReloadDemoState()
                    Exit Sub
                Case MsgBoxResult.No
                    Me.WindowState = FormWindowState.Normal
                    Me.Controls.Clear()
                    InitializeComponent()
                    ReloadDemoState()
                    Exit Sub
            End Select
        Else
            Me.WindowState = FormWindowState.Normal
            Me.Controls.Clear()
            InitializeComponent()
            ReloadDemoState()

        End If
    End Sub
    ''' <summary>
    ''' The chart is first built on Shown, once the form and its controls have been laid out and
    ''' displayed.
    ''' </summary>
    Private Sub RunStartupTask(sender As Object, e As EventArgs) Handles MyBase.Shown
        ChartBuilder.BuildChart()
    End Sub


    ''' <summary>
    ''' Makes four labels and three text boxes visible and shows the MaterialService form. Nothing
    ''' here hides them again.
    ''' </summary>
    Private Sub ShowHiddenControls(sender As Object, e As EventArgs) Handles SscRiskAnalysisMenuItem.Click
        Label52.Visible = True
        Label79.Visible = True
        Label80.Visible = True
        Label81.Visible = True
        CalcRelHumText.Visible = True
        SweetServText.Visible = True
        NacDomainText.Visible = True
        My.Forms.MaterialService.Show()
    End Sub


    ''' <summary>
    ''' Sets the property named by a string-table entry on every selected cell to the default text,
    ''' without touching the clipboard.
    ''' </summary>
    Private Sub ClearSelectedCells(sender As Object, e As EventArgs) Handles DeleteMenuItem.Click
        For Each cell In DataGridView1.SelectedCells
            CallByName(cell, StringTable.CachedText605(), CallType.Let, StringTable.DefaultText())
        Next
    End Sub

    ''' <summary>
    ''' Any cell click shows Copy and Paste. The grid copy context item is disabled when the current
    ''' cell is in column 0.
    ''' </summary>
    Private Sub ShowCellControls(sender As Object, e As EventArgs) Handles DataGridView1.CellClick
        CopyMenuItem.Visible = True
        PasteMenuItem.Visible = True

        If DataGridView1.CurrentCell.ColumnIndex = 0 Then

            ContextMenuCopyGv.Enabled = False
        Else
            ContextMenuCopyGv.Enabled = True

        End If
    End Sub
    ''' <summary>
    ''' A header click replaces the selection with every cell in that column. Paste is hidden
    ''' afterwards, and column 0 again disables the copy context item.
    ''' </summary>
    Private Sub SelectColumnOnClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.ColumnHeaderMouseClick
        Dim i As Integer = e.Button
        DataGridView1.ClearSelection()

        For i = 0 To DataGridView1.Rows.Count - 1

            DataGridView1.Item(e.ColumnIndex, i).Selected = True
        Next
        If e.ColumnIndex = 0 Then

            ContextMenuCopyGv.Enabled = False
        Else
            ContextMenuCopyGv.Enabled = True

        End If
        PasteMenuItem.Visible = False
    End Sub

    ''' <summary>
    ''' Maps an impeller diameter to a frame-size text by its first upper bound that holds. For
    ''' example, 400 passes 387 and falls at or below 487, so it returns the third entry. Bounds are
    ''' inclusive, and anything above 1950 gets the last entry.
    ''' </summary>
    Public Function getFrameSizeDia(intImpellerDiameter As Integer) As String
        If intImpellerDiameter <= 305 Then
            Return StringTable.CachedText606()
        ElseIf intImpellerDiameter <= 387 Then
            Return StringTable.CachedText607()
        ElseIf intImpellerDiameter <= 487 Then
            Return StringTable.CachedText608()
        ElseIf intImpellerDiameter <= 612 Then
            Return StringTable.FrameSizeText4()
        ElseIf intImpellerDiameter <= 777 Then
            Return StringTable.FrameSizeText5()
        ElseIf intImpellerDiameter <= 975 Then
            Return StringTable.FrameSizeText6()
        ElseIf intImpellerDiameter <= 1225 Then
            Return StringTable.CachedText609()
        ElseIf intImpellerDiameter <= 1550 Then
            Return StringTable.CachedText610()
        ElseIf intImpellerDiameter <= 1950 Then
            Return StringTable.CachedText611()
        Else
            Return StringTable.CachedText612()
        End If
    End Function

    '=====================================================
    '*****************************************************
    Public Function EffeciencyEst(sNumStages As Integer, sVolumeM3HR As Single, sK As Single) As Single
        ' Estimates efficiency in percent from stage count, hourly flow and sK, using a line in
        ' the log of the flow that is chosen by stage count and sK band. For example, stage count
        ' 0, sK 1.4 and 36000 gives 36000/3600 = 10 and ln 10 ≈ 2.3026, so 0.0128×2.3026 + 0.8108
        ' ≈ 0.8403, which gives 84.03 plus the offset.
        Dim tAv As Single
        Dim volumeM3MIN As Single = sVolumeM3HR / 3600.0F
        ' The log of 2.718282 is almost exactly 1, so dividing by it leaves each term essentially
        ' a natural log. A flow of zero gives negative infinity and a negative flow gives NaN.
        Dim lnOfe = CSng(Math.Log(2.718282))
        Dim tEs As Single
        ' Stage counts 3 to 5, 6 to 7 and 8 to 9 share coefficient sets. The sK bands are
        ' upper-exclusive: below 1.7, 2.5, 3, 3.25 and 4.3, then everything above.
        Select Case sNumStages
            Case 0
                If sK < 1.7 Then
                    tAv = 0.0128 * Math.Log(volumeM3MIN) / lnOfe + 0.8108
                ElseIf sK < 2.5 Then
                    tAv = 0.0158 * Math.Log(volumeM3MIN) / lnOfe + 0.7924
                ElseIf sK < 3 Then
                    ' For stage count 0 with sK from 2.5 up to 3, the result is the average of the
                    ' lines for the neighbouring bands.
                    tAv = (0.0158 * Math.Log(volumeM3MIN) / lnOfe + 0.7924 + 0.0143 * Math.Log(volumeM3MIN) / lnOfe + 0.7846) /
                          2
                ElseIf sK < 3.25 Then
                    tAv = 0.0143 * Math.Log(volumeM3MIN) / lnOfe + 0.7846
                ElseIf sK < 4.3 Then
                    tAv = 0.0188 * Math.Log(volumeM3MIN) / lnOfe + 0.7062
                Else
                    tAv = 0.0251 * Math.Log(volumeM3MIN) / lnOfe + 0.6696
                End If
            Case 1
                If sK < 1.7 Then
                    tAv = 0.0124 * Math.Log(volumeM3MIN) / lnOfe + 0.7857
                ElseIf sK < 2.5 Then
                    tAv = 0.0153 * Math.Log(volumeM3MIN) / lnOfe + 0.7678
                ElseIf sK < 3 Then
                    tAv = 0.0146 * Math.Log(volumeM3MIN) / lnOfe + 0.7641
                ElseIf sK < 3.25 Then
                    tAv = 0.0139 * Math.Log(volumeM3MIN) / lnOfe + 0.7603
                ElseIf sK < 4.3 Then
                    tAv = 0.0182 * Math.Log(volumeM3MIN) / lnOfe + 0.6843
                Else
                    tAv = 0.0243 * Math.Log(volumeM3MIN) / lnOfe + 0.6488
                End If
            Case 2
                If sK < 1.7 Then
                    tAv = 0.0126 * Math.Log(volumeM3MIN) / lnOfe + 0.8011
                ElseIf sK < 2.5 Then
                    tAv = 0.0156 * Math.Log(volumeM3MIN) / lnOfe + 0.7829
                ElseIf sK < 3 Then
                    tAv = 0.0149 * Math.Log(volumeM3MIN) / lnOfe + 0.779
                ElseIf sK < 3.25 Then
                    tAv = 0.0141 * Math.Log(volumeM3MIN) / lnOfe + 0.7752
                ElseIf sK < 4.3 Then
                    tAv = 0.0186 * Math.Log(volumeM3MIN) / lnOfe + 0.6977
                Else
                    tAv = 0.0248 * Math.Log(volumeM3MIN) / lnOfe + 0.6616
                End If
            Case 3, 4, 5
                If sK < 1.7 Then
                    tAv = 0.0127 * Math.Log(volumeM3MIN) / lnOfe + 0.8039
                ElseIf sK < 2.5 Then
                    tAv = 0.0157 * Math.Log(volumeM3MIN) / lnOfe + 0.7857
                ElseIf sK < 3 Then
                    tAv = 0.0149 * Math.Log(volumeM3MIN) / lnOfe + 0.7818
                ElseIf sK < 3.25 Then
                    tAv = 0.0142 * Math.Log(volumeM3MIN) / lnOfe + 0.7779
                ElseIf sK < 4.3 Then
                    tAv = 0.0186 * Math.Log(volumeM3MIN) / lnOfe + 0.7002
                Else
                    tAv = 0.0249 * Math.Log(volumeM3MIN) / lnOfe + 0.6639
                End If
            Case 6, 7
                If sK < 1.7 Then
                    tAv = 0.0126 * Math.Log(volumeM3MIN) / lnOfe + 0.7986
                ElseIf sK < 2.5 Then
                    tAv = 0.0156 * Math.Log(volumeM3MIN) / lnOfe + 0.7805
                ElseIf sK < 3 Then
                    tAv = 0.0148 * Math.Log(volumeM3MIN) / lnOfe + 0.7767
                ElseIf sK < 3.25 Then
                    tAv = 0.0141 * Math.Log(volumeM3MIN) / lnOfe + 0.7728
                ElseIf sK < 4.3 Then
                    tAv = 0.0185 * Math.Log(volumeM3MIN) / lnOfe + 0.6956
                Else
                    tAv = 0.0247 * Math.Log(volumeM3MIN) / lnOfe + 0.6596
                End If
            Case 8, 9
                If sK < 1.7 Then
                    tAv = 0.0125 * Math.Log(volumeM3MIN) / lnOfe + 0.7889
                ElseIf sK < 2.5 Then
                    tAv = 0.0154 * Math.Log(volumeM3MIN) / lnOfe + 0.771
                ElseIf sK < 3 Then
                    tAv = 0.0146 * Math.Log(volumeM3MIN) / lnOfe + 0.7672
                ElseIf sK < 3.25 Then
                    tAv = 0.0139 * Math.Log(volumeM3MIN) / lnOfe + 0.7634
                ElseIf sK < 4.3 Then
                    tAv = 0.0183 * Math.Log(volumeM3MIN) / lnOfe + 0.6871
                Else
                    tAv = 0.0244 * Math.Log(volumeM3MIN) / lnOfe + 0.6515
                End If
            ' Stage counts outside 0 to 9 give tAv 0, so the result is only the offset.
            Case Else
                tAv = 0
        End Select
        ' The fraction is scaled to percent, and the EffOffset text is converted to a number and
        ' added. Text that is not a number makes this throw.
        tEs = tAv * 100 + EffOffset.Text
        Return tEs
    End Function
    '--- end "EffeciencyEst" ---
    '*****************************************************
    Public Function EstimateAverageHeadCoef(Kin As Single, Kout As Single) As Single
        ' Averages a fourth-degree polynomial in K evaluated at Kin, Kout and their midpoint. Any
        ' runtime error jumps to the handler, which shows a message and returns 0.5.
        On Error GoTo boFuncFailure
        Dim Kavg As Single
        Kavg = (Kin + Kout) / 2.0
        Dim fxKin, fxKout, fxKavg As Single
        ' For Kin 1 and Kout 3, the values are about 0.3873 at 1, 0.5361 at 3 and 0.5328 at the
        ' midpoint 2, giving an average of about 0.4854.
        fxKin = -0.0014 * Kin ^ 4 + 0.029 * Kin ^ 3 - 0.2101 * Kin ^ 2 + 0.5938 * Kin - 0.024
        fxKout = -0.0014 * Kout ^ 4 + 0.029 * Kout ^ 3 - 0.2101 * Kout ^ 2 + 0.5938 * Kout - 0.024
        fxKavg = -0.0014 * Kavg ^ 4 + 0.029 * Kavg ^ 3 - 0.2101 * Kavg ^ 2 + 0.5938 * Kavg - 0.024
        ' The Return leaves before the label, so the error message and the 0.5 fallback are
        ' reached only through the On Error jump.
        Return (fxKin + fxKout + fxKavg) / 3.0
boFuncFailure:
        MsgBox(StringTable.CachedText613(), MsgBoxStyle.OkOnly, Nothing)
        Return 0.5
    End Function
    '--- end "EstimateAverageHeadCoef" ---

End Class
