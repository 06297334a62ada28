' Event handlers for a form that edits a table of operating points in DataGridView21 and passes
' option choices on to CompressorSolver, CalculationModule, CaseTreeOperations and ActionRunner.
' The main computation takes a block of rows that share one column-0 value and asks for a new
' value. It then appends scaled copies of those rows after the last filled row, using quadratic
' coefficients that LoadFitCoefficients reads from a delimited file. Most other handlers map a
' combo box index or check state onto shared solver fields and mirror the choice into groups of
' text boxes, labels and visibility flags. Many handlers start by setting TextBox262 to 0 and
' emptying DataGridView20, which clears whatever those controls showed for an earlier setting.
Imports Analysis
Imports AppText

Namespace CaldeZo
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Appends a rescaled copy of the selected block to the end of the filled rows. The block is a
    ''' run of rows with equal column-0 values. Column 1 is multiplied by x, column 2 by x squared
    ''' and column 3 by A0·x²+A1·x+A2, where x is the new value divided by the old one. For example,
    ''' going from 100 to 120 gives x = 1.2, so column 1 is scaled by 1.2, column 2 by 1.44, and
    ''' column 3 is left unchanged when the fit is neutral (0, 0, 1).
    ''' </summary>
    Private Sub RecalculateRowsFromSelection(ByVal xa As Object, ByVal xb As System.EventArgs) Handles AddSpeedLineToolStripMenuItem.Click
        TextBox262.Text = CStr(0)
        DataGridView20.Rows.Clear()
        Dim w As Double
        Dim j, row_selected, row_selected_time_start, row_selected_time_end As Integer
        Dim zc As String
        Dim TimeUTC As Double
        Dim i As Integer
        Dim N As Integer
        Dim x As Double
        Dim A0, A1, A2 As Double
        ' When the grid has fewer than 2000 rows, rows are added one at a time until the count
        ' reaches exactly 2000. The later scans rely on this fixed row range.
        If DataGridView21.Rows.Count <> 2000 Then
            For i = 1 To 3000
                DataGridView21.Rows.Add()
                If DataGridView21.Rows.Count = 2000 Then Exit For
            Next
        End If
        ' Repaints every row black and gives column 4 the system control colour, which clears any
        ' highlighting left by earlier edits.
        For i = 0 To DataGridView21.Rows.Count - 1
            DataGridView21.Rows(i).DefaultCellStyle.BackColor = Color.Black
            DataGridView21.Rows(i).Cells(4).Style.BackColor = System.Drawing.SystemColors.Control
        Next
        row_selected = 0
        row_selected_time_start = 0
        row_selected_time_end = 0
        N = 0
        ' Only the row of the last cell in the SelectedCells collection is kept. With several
        ' cells selected, this decides which block is used.
        For j = 0 To DataGridView21.SelectedCells.Count - 1
            row_selected = DataGridView21.SelectedCells.Item(j).RowIndex
        Next
        ' A selected row holding the empty marker, or a row directly below one, has no block to
        ' copy, so the handler stops before asking for input.
        If CStr(DataGridView21.Item(0, row_selected).Value) = UiStrings.EmptyMarker() Then Exit Sub
        If row_selected > 0 Then
            If CStr(DataGridView21.Item(0, row_selected - 1).Value) = UiStrings.EmptyMarker() Then Exit Sub
        End If
        ' Walks upward while the row above has the same column-0 value, so row_selected lands on
        ' the first row of the block. For example, if rows 0 to 4 all hold 100 and row 3 is
        ' selected, this ends at row 0.
        Do Until row_selected <= 0 OrElse CDbl(DataGridView21.Item(0, row_selected - 1).Value) <> CDbl(DataGridView21.Item(0, row_selected).Value)
            row_selected = row_selected - 1
        Loop
        ' A neutral fit (0, 0, 1) leaves column 3 as a pure copy. Any other fit is only accepted
        ' when the block starts at the top row; otherwise the user is told and nothing is written.
        Call LoadFitCoefficients(A0, A1, A2)
        If Not (A0 = 0 And A1 = 0 And A2 = 1) AndAlso row_selected <> 0 Then
            MsgBox(UiStrings.RescaleBlockedMessage())
            Exit Sub
        End If
        ' Cancelling the dialog or leaving the default text returns the empty marker, which ends
        ' the handler. Text that does not parse as a Double is rejected with a message.
        zc = InputBox(UiStrings.NewSpeedPrompt(), UiStrings.NewSpeedTitle(), UiStrings.EmptyMarker())
        If zc = UiStrings.EmptyMarker() Then Exit Sub
        If Double.TryParse(zc, w) = False Then
            MsgBox(UiStrings.InvalidSpeedMessage())
            Exit Sub
        End If
        ' Finds the last row of the block. N works as a flag here: the first row with a different
        ' column-0 value sets the end to the row before it. If the empty marker is reached before
        ' any change, the end is the last filled row.
        For j = row_selected To DataGridView21.Rows.Count - 1
            If CStr(DataGridView21.Item(0, j).Value) <> UiStrings.EmptyMarker() Then
                If CDbl(DataGridView21.Item(0, j).Value) <> CDbl(DataGridView21.Item(0, row_selected).Value) And N = 0 Then
                    row_selected_time_end = j - 1
                    N = 1
                End If
            Else
                If N = 1 Then
                    Exit For
                End If
                row_selected_time_end = j - 1
                Exit For
            End If
        Next
        ' row_selected_time_start becomes the last filled row, one above the first empty-marker
        ' row. New rows are written starting right after it.
        For j = 0 To DataGridView21.Rows.Count - 1
            If CStr(DataGridView21.Item(0, j).Value) = UiStrings.EmptyMarker() Then
                row_selected_time_start = j - 1
                Exit For
            End If
        Next
        ' N now holds the block length. With the block at rows 0 to 4 and data filled through row
        ' 9, N = 5 and rows 10 to 14 are written from source rows 0 to 4.
        N = row_selected_time_end - row_selected + 1
        i = 0
        For j = row_selected_time_start + 1 To row_selected_time_start + N
            ' i is the source row matching target row j, keeping the same offset from row_selected
            ' as j has from the first new row.
            i = (row_selected + j) - (row_selected_time_start + 1)
            ' The new value is stored as the text the user typed. Every ratio below divides the
            ' source row's column-0 value by this new value, and the power of -1 turns that into
            ' new/old.
            DataGridView21.Item(0, j).Value = zc
            TimeUTC = CDbl(DataGridView21.Item(1, i).Value) * ((CDbl(DataGridView21.Item(0, i).Value) / CDbl(zc)) ^ -1)
            DataGridView21.Item(1, j).Value = Format(TimeUTC, UiStrings.Column1Format())
            TimeUTC = CDbl(DataGridView21.Item(2, i).Value) * ((CDbl(DataGridView21.Item(0, i).Value) / CDbl(zc)) ^ -2)
            DataGridView21.Item(2, j).Value = Format(TimeUTC, UiStrings.Column2Format())
            x = ((CDbl(DataGridView21.Item(0, i).Value) / CDbl(zc)) ^ -1)
            ' Column 3 uses the fitted quadratic in the speed ratio x rather than a fixed power.
            ' Only the neutral fit (0, 0, 1) reproduces the source value unchanged.
            TimeUTC = CDbl(DataGridView21.Item(3, i).Value) * ((A0 * x * x) + (A1 * x) + A2)
            DataGridView21.Item(3, j).Value = Format(TimeUTC, UiStrings.Column3Format())
            ' Column 4 is copied without scaling.
            DataGridView21.Item(4, j).Value = DataGridView21.Item(4, i).Value
        Next
    End Sub
    ''' <summary>
    ''' Returns, through its ByRef arguments, the coefficients of the quadratic through three points
    ''' read from the fit file. x is the squared term, y the linear term and z the constant. The
    ''' points are (A0(k), A1(k)) for k = 1 to 3; index 0 of each array is never used. For example,
    ''' the points (1,1), (2,4) and (3,9) give d = -2 and x, y, z = 1, 0, 0.
    ''' </summary>
    Private Sub LoadFitCoefficients(ByRef x As Double, ByRef y As Double, ByRef z As Double)
        Dim A0(3), A1(3) As Double
        Dim d As Double
        Dim TextFieldParser1 As FileIO.TextFieldParser = New Microsoft.VisualBasic.FileIO.TextFieldParser(UiStrings.FitFilePath())
        TextFieldParser1.Delimiters = New String() {UiStrings.FitFileDelimiter()}
        TextFieldParser1.TextFieldType = FileIO.FieldType.Delimited
        Try
            ' Skips the first three lines of the file before reading data rows.
            TextFieldParser1.ReadLine()
            TextFieldParser1.ReadLine()
            TextFieldParser1.ReadLine()
            ' Each data row overwrites all six values, so only the last row of the file decides
            ' the fit. Each row must have at least six numeric fields, or the Catch branch runs.
            While Not TextFieldParser1.EndOfData
                Dim line As String() = TextFieldParser1.ReadFields()
                A0(1) = CDbl(line(0))
                A1(1) = CDbl(line(1))
                A0(2) = CDbl(line(2))
                A1(2) = CDbl(line(3))
                A0(3) = CDbl(line(4))
                A1(3) = CDbl(line(5))
            End While
        Catch ex As Exception
            ' On a read or conversion error a message is shown and the neutral 0, 0, 1 is
            ' returned without fitting.
            MsgBox(UiStrings.FitFileErrorMessage())
            x = 0
            y = 0
            z = 1
            Exit Sub
        Finally
            ' The parser is closed on both paths, including the early Exit Sub inside Catch.
            TextFieldParser1.Close()
        End Try
        ' When the second and third points both have a y value of 1, the neutral fit is returned
        ' without solving.
        If A1(2) = 1 And A1(3) = 1 Then
            x = 0
            y = 0
            z = 1
            Exit Sub
        End If
        ' d is the product of the pairwise differences of the three x values, so those values must
        ' all differ for the division to give a finite result. The next three lines solve the 3×3
        ' system for the quadratic term, the linear term and the constant.
        d = ((A0(1) - A0(2)) * (A0(1) - A0(3)) * (A0(2) - A0(3)))
        x = ((A0(3) * (A1(2) - A1(1))) + (A0(2) * (A1(1) - A1(3))) + (A0(1) * (A1(3) - A1(2)))) / d
        y = ((A0(3) * A0(3) * (A1(1) - A1(2))) + (A0(2) * A0(2) * (A1(3) - A1(1))) + (A0(1) * A0(1) * (A1(2) - A1(3)))) / d
        z = ((A0(2) * A0(3) * (A0(2) - A0(3)) * A1(1)) + (A0(3) * A0(1) * (A0(3) - A0(1)) * A1(2)) + (A0(1) * A0(2) * (A0(1) - A0(2)) * A1(3))) / d
    End Sub
    ''' <summary>
    ''' Writes the selected tree node's text into every selected grid cell. Column 4 is unlocked
    ''' only for the length of the loop, so the user cannot type into it directly but this handler
    ''' can fill it. The handler needs a node to be selected in TreeView1.
    ''' </summary>
    Private Sub ApplySelectedNodeText(ByVal xa As Object, ByVal xb As System.EventArgs) Handles ASSIGNToolStripMenuItem.Click
        TextBox262.Text = CStr(0)
        DataGridView20.Rows.Clear()
        DataGridView21.Columns(4).ReadOnly = False
        For Each cell As Object In DataGridView21.SelectedCells
            cell.Value = TreeView1.SelectedNode.Text
        Next
        DataGridView21.Columns(4).ReadOnly = True
    End Sub
    ''' <summary>
    ''' Shows GroupBox29 only while CheckBox19 is checked.
    ''' </summary>
    Private Sub UpdatePanelVisibility(ByVal xa As Object, ByVal xb As System.EventArgs) Handles CheckBox19.CheckedChanged
        If CheckBox19.Checked Then
            GroupBox29.Visible = True
        Else
            GroupBox29.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' CheckBox20 can be used only while TextBox249 holds the default option text.
    ''' ResetTextByCheckbox drives that text from RadioButton1.
    ''' </summary>
    Private Sub UpdateEnabledByText(ByVal xa As Object, ByVal xb As System.EventArgs) Handles TextBox249.TextChanged
        If TextBox249.Text = UiStrings.DefaultOptionText() Then
            CheckBox20.Enabled = True
        Else
            CheckBox20.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Setting TextBox249 here raises its TextChanged event, which enables or disables CheckBox20
    ''' in turn.
    ''' </summary>
    Private Sub ResetTextByCheckbox(ByVal xa As Object, ByVal xb As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked Then
            TextBox249.Text = UiStrings.DefaultOptionText()
            TextBox254.Text = UiStrings.EmptyMarker()
        Else
            TextBox249.Text = UiStrings.SecondOptionText()
        End If
    End Sub
    Private Sub RunCjkCommand(ByVal xa As Object, ByVal xb As System.EventArgs)
        ActionRunner.RunToolCommand()
    End Sub
    ''' <summary>
    ''' Indexes 0 and 2 enable FanLawItem, and indexes 1 and 3 disable it. The headers follow two
    ''' independent choices. Columns 2 and 3 and the unit labels use the A set for indexes 0 and 2
    ''' and the B set for 1 and 3. Column 1 uses header A for indexes 0 and 1 and header B for 2 and
    ''' 3.
    ''' </summary>
    Private Sub UpdateColumnHeadersByMode(ByVal xa As Object, ByVal xb As System.EventArgs) Handles ComboBox49.SelectedIndexChanged
        If ComboBox49.SelectedIndex = 1 Or ComboBox49.SelectedIndex = 3 Then FanLawItem.Enabled = False
        If ComboBox49.SelectedIndex = 0 Or ComboBox49.SelectedIndex = 2 Then FanLawItem.Enabled = True
        TextBox262.Text = CStr(0)
        DataGridView20.Rows.Clear()
        If ComboBox49.SelectedIndex = 0 Then
            DataGridView21.Columns(2).HeaderCell.Value = UiStrings.Column2HeaderA()
            DataGridView21.Columns(3).HeaderCell.Value = UiStrings.Column3HeaderA()
            FirstUnitLabel.Text = UiStrings.UnitLabelA1()
            SecondUnitLabel.Text = UiStrings.UnitLabelA2()
            DataGridView21.Columns(1).HeaderCell.Value = UiStrings.Column1HeaderA()
        End If
        If ComboBox49.SelectedIndex = 2 Then
            DataGridView21.Columns(2).HeaderCell.Value = UiStrings.Column2HeaderA()
            DataGridView21.Columns(3).HeaderCell.Value = UiStrings.Column3HeaderA()
            FirstUnitLabel.Text = UiStrings.UnitLabelA1()
            SecondUnitLabel.Text = UiStrings.UnitLabelA2()
            DataGridView21.Columns(1).HeaderCell.Value = UiStrings.Column1HeaderB()
        End If
        If ComboBox49.SelectedIndex = 1 Then
            DataGridView21.Columns(2).HeaderCell.Value = UiStrings.Column2HeaderB()
            DataGridView21.Columns(3).HeaderCell.Value = UiStrings.Column3HeaderB()
            FirstUnitLabel.Text = UiStrings.UnitLabelB1()
            SecondUnitLabel.Text = UiStrings.UnitLabelB2()
            DataGridView21.Columns(1).HeaderCell.Value = UiStrings.Column1HeaderA()
        End If
        If ComboBox49.SelectedIndex = 3 Then
            DataGridView21.Columns(2).HeaderCell.Value = UiStrings.Column2HeaderB()
            DataGridView21.Columns(3).HeaderCell.Value = UiStrings.Column3HeaderB()
            FirstUnitLabel.Text = UiStrings.UnitLabelB1()
            SecondUnitLabel.Text = UiStrings.UnitLabelB2()
            DataGridView21.Columns(1).HeaderCell.Value = UiStrings.Column1HeaderB()
        End If
    End Sub
    Private Sub RunFCommand(ByVal xa As Object, ByVal xb As System.EventArgs)
        ActionRunner.RunFileCommand()
    End Sub
    ''' <summary>
    ''' Resets and refreshes the ActionRunner data before clearing the result controls.
    ''' </summary>
    Private Sub ResetAndRefreshData(ByVal xa As Object, ByVal xb As System.EventArgs)
        ActionRunner.ResetData()
        ActionRunner.RefreshData()
        TextBox262.Text = CStr(0)
        DataGridView20.Rows.Clear()
    End Sub
    Private Sub RunCCommand(ByVal xa As Object, ByVal xb As System.EventArgs)
        ActionRunner.RunMainCommand()
    End Sub
    ''' <summary>
    ''' Hands the text of CompressorSolver.SettingsTitle to the operating system shell, which opens
    ''' it with whatever program is associated with it.
    ''' </summary>
    Private Sub OpenLinkLabelTarget(ByVal xa As Object, ByVal xb As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        System.Diagnostics.Process.Start(CompressorSolver.SettingsTitle)
    End Sub
    ''' <summary>
    ''' Runs the main command only when TextBox6 shows the second option text.
    ''' </summary>
    Private Sub RunCIfTextMatches(ByVal xa As Object, ByVal xb As System.EventArgs)
        If TextBox6.Text = UiStrings.SecondOptionText() Then ActionRunner.RunMainCommand()
    End Sub
    ''' <summary>
    ''' The main command runs before the follow-up command.
    ''' </summary>
    Private Sub RunCThenB(ByVal xa As Object, ByVal xb As System.EventArgs)
        ActionRunner.RunMainCommand()
        ActionRunner.RunFollowUpCommand()
    End Sub
    ''' <summary>
    ''' Stores the check state as 1 or 0 in the shared CompressorSolver.DefaultUnitSystem.
    ''' </summary>
    Private Sub SetFirstModeFlag(ByVal xa As Object, ByVal xb As System.EventArgs) Handles UnitSystemCheckBox.CheckedChanged
        TextBox262.Text = CStr(0)
        DataGridView20.Rows.Clear()
        If UnitSystemCheckBox.Checked Then
            CompressorSolver.DefaultUnitSystem = 1
        Else
            CompressorSolver.DefaultUnitSystem = 0
        End If
    End Sub
    ''' <summary>
    ''' Stores the check state as 1 or 0 in the shared CompressorSolver.DefaultFluidIndex.
    ''' </summary>
    Private Sub SetSecondModeFlag(ByVal xa As Object, ByVal xb As System.EventArgs) Handles FluidCheckBox.CheckedChanged
        TextBox262.Text = CStr(0)
        DataGridView20.Rows.Clear()
        If FluidCheckBox.Checked Then
            CompressorSolver.DefaultFluidIndex = 1
        Else
            CompressorSolver.DefaultFluidIndex = 0
        End If
    End Sub
    ''' <summary>
    ''' Each source mode copies one CompressorSolver field into DecimalPlaces. Modes 0 and 1 set
    ''' GridLines to 1 and mode 2 sets it to 2. The five text boxes then get 3 when GridLines is 1
    ''' and 4 when it is 2. An index outside 0 to 2 leaves GridLines as it was and refills the boxes
    ''' from that older value.
    ''' </summary>
    Private Sub ApplySelectedSourceMode(ByVal xa As Object, ByVal xb As System.EventArgs) Handles SourceModeComboBox.SelectedIndexChanged
        If SourceModeComboBox.SelectedIndex = 0 Then
            CompressorSolver.DecimalPlaces = CompressorSolver.SolverStatus
            CompressorSolver.GridLines = 1
        End If
        If SourceModeComboBox.SelectedIndex = 1 Then
            CompressorSolver.DecimalPlaces = CompressorSolver.ConvergenceFlag
            CompressorSolver.GridLines = 1
        End If
        If SourceModeComboBox.SelectedIndex = 2 Then
            CompressorSolver.DecimalPlaces = CompressorSolver.RetryCount
            CompressorSolver.GridLines = 2
        End If
        If CompressorSolver.GridLines = 2 Then
            TextBox215.Text = CStr(4)
            TextBox226.Text = CStr(4)
            TextBox233.Text = CStr(4)
            TextBox240.Text = CStr(4)
            TextBox247.Text = CStr(4)
        End If
        If CompressorSolver.GridLines = 1 Then
            TextBox215.Text = CStr(3)
            TextBox226.Text = CStr(3)
            TextBox233.Text = CStr(3)
            TextBox240.Text = CStr(3)
            TextBox247.Text = CStr(3)
        End If

    End Sub
    ''' <summary>
    ''' Index 0 shows the basic input group and sets PrecisionLevel to 0. Index 1 shows the advanced
    ''' group and sets PrecisionLevel to 2. Level 0 leaves the five text boxes untouched, while
    ''' level 2 sets them to 2. The branches for 3 and 4 can only fire when the index is neither 0
    ''' nor 1 and an earlier handler left that level in place.
    ''' </summary>
    Private Sub ApplyInputModeSelection(ByVal xa As Object, ByVal xb As System.EventArgs) Handles InputModeComboBox.SelectedIndexChanged
        TextBox262.Text = CStr(0)
        DataGridView20.Rows.Clear()
        If InputModeComboBox.SelectedIndex = 0 Then
            CompressorSolver.ColumnIndex = 888
            CompressorSolver.PrecisionLevel = 0
            AdvancedInputGroupBox.Enabled = False
            AdvancedInputGroupBox.Visible = False
            BasicInputGroupBox.Enabled = True
        End If
        If InputModeComboBox.SelectedIndex = 1 Then
            CompressorSolver.PrecisionLevel = 2
            CompressorSolver.ColumnIndex = 999
            AdvancedInputGroupBox.Enabled = True
            AdvancedInputGroupBox.Visible = True
            BasicInputGroupBox.Enabled = False
        End If
        If CompressorSolver.PrecisionLevel = 2 Then
            TextBox216.Text = CStr(2)
            TextBox225.Text = CStr(2)
            TextBox232.Text = CStr(2)
            TextBox239.Text = CStr(2)
            TextBox246.Text = CStr(2)
        End If
        If CompressorSolver.PrecisionLevel = 3 Then
            TextBox216.Text = CStr(3)
            TextBox225.Text = CStr(3)
            TextBox232.Text = CStr(3)
            TextBox239.Text = CStr(3)
            TextBox246.Text = CStr(3)
        End If
        If CompressorSolver.PrecisionLevel = 4 Then
            TextBox216.Text = CStr(4)
            TextBox225.Text = CStr(4)
            TextBox232.Text = CStr(4)
            TextBox239.Text = CStr(4)
            TextBox246.Text = CStr(4)
        End If
    End Sub
    Private Sub TriggerLfButtonClick(ByVal xa As Object, ByVal xb As System.EventArgs)
        RunButton.PerformClick()
    End Sub
    Private Sub TriggerNuButtonClick(ByVal xa As Object, ByVal xb As System.EventArgs)
        DATAHISTORIANToolStripMenuItem.PerformClick()
    End Sub
    ''' <summary>
    ''' Runs when TextBox196 loses focus. A value that parses is committed to
    ''' CompressorSolver.RadialLength. Text that does not parse is replaced by the default option
    ''' text, with its first character selected and focus returned, so the user stays in the box.
    ''' activeTextBox is a form field shared by all four commit handlers.
    ''' </summary>
    Private Sub CommitFirstNumericBox(ByVal xa As Object, ByVal xb As System.EventArgs) Handles TextBox196.Leave
        activeTextBox = DirectCast(xa, TextBox)
        Dim readValue As Double
        If Double.TryParse(activeTextBox.Text, readValue) Then
            CompressorSolver.RadialLength = CDbl(TextBox196.Text)
        Else
            activeTextBox.Text = UiStrings.DefaultOptionText()
            activeTextBox.Select(0, 1)
            activeTextBox.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Same validate-on-leave pattern as CommitFirstNumericBox, committing to AxialLength.
    ''' </summary>
    Private Sub CommitSecondNumericBox(ByVal xa As Object, ByVal xb As System.EventArgs) Handles TextBox197.Leave
        activeTextBox = DirectCast(xa, TextBox)
        Dim readValue As Double
        If Double.TryParse(activeTextBox.Text, readValue) Then
            CompressorSolver.AxialLength = CDbl(TextBox197.Text)
        Else
            activeTextBox.Text = UiStrings.DefaultOptionText()
            activeTextBox.Select(0, 1)
            activeTextBox.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Same validate-on-leave pattern, committing to PressureRatio.
    ''' </summary>
    Private Sub CommitThirdNumericBox(ByVal xa As Object, ByVal xb As System.EventArgs) Handles PressureRatioTextBox.Leave
        activeTextBox = DirectCast(xa, TextBox)
        Dim readValue As Double
        If Double.TryParse(activeTextBox.Text, readValue) Then
            CompressorSolver.PressureRatio = CDbl(PressureRatioTextBox.Text)
        Else
            activeTextBox.Text = UiStrings.DefaultOptionText()
            activeTextBox.Select(0, 1)
            activeTextBox.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Same validate-on-leave pattern, committing to TemperatureRatio.
    ''' </summary>
    Private Sub CommitFourthNumericBox(ByVal xa As Object, ByVal xb As System.EventArgs) Handles TextBox306.Leave
        activeTextBox = DirectCast(xa, TextBox)
        Dim readValue As Double
        If Double.TryParse(activeTextBox.Text, readValue) Then
            CompressorSolver.TemperatureRatio = CDbl(TextBox306.Text)
        Else
            activeTextBox.Text = UiStrings.DefaultOptionText()
            activeTextBox.Select(0, 1)
            activeTextBox.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Does nothing when ValueBox shows the scheme marker and there is more than one process stage.
    ''' Otherwise it makes sure the case tree exists, processes it if HasMatchingNode reports 0 in
    ''' Res, and checks all matching nodes.
    ''' </summary>
    Private Sub SelectNextTreeNode(ByVal xa As Object, ByVal xb As System.EventArgs) Handles allMenuItem.Click, CheckAllCasesToolStripMenuItem.Click
        If Not (ValueBox.Text = UiStrings.SchemeMarkerText() And Drag_Drop.N_PS > 1) Then
            Dim Res As Integer
            CaseTreeOperations.HasMatchingNode(Res)
            If Res = 0 Then CaseTreeOperations.ProcessCaseTree()
            CaseTreeOperations.CheckAllMatchingNodes()
            ' When FrameCount is 0, the handler switches to the first tab and selects the node
            ' named as the primary case. Otherwise it only resets FrameCount to 0.
            If CompressorSolver.FrameCount = 0 Then
                Tab.SelectedIndex = 0
                For z As Integer = 0 To TreeView1.Nodes(UiStrings.CasesNodeKey()).Nodes.Count - 1
                    If TreeView1.Nodes(UiStrings.CasesNodeKey()).Nodes(CStr(z)).Text = UiStrings.PrimaryCaseName() Then
                        TreeView1.SelectedNode = TreeView1.Nodes(UiStrings.CasesNodeKey()).Nodes(CStr(z))
                    End If
                Next
            Else
                CompressorSolver.FrameCount = 0
            End If
            ' Child nodes under the cases node are keyed by their index as text, so this needs at
            ' least two children. Selecting the last node, then the second-to-last, then the
            ' default-keyed node changes the selection three times, and each change raises the
            ' tree's selection events.
            TreeView1.SelectedNode = TreeView1.Nodes(UiStrings.CasesNodeKey()).Nodes(CStr(TreeView1.Nodes(UiStrings.CasesNodeKey()).Nodes.Count - 1))
            TreeView1.SelectedNode = TreeView1.Nodes(UiStrings.CasesNodeKey()).Nodes(CStr(TreeView1.Nodes(UiStrings.CasesNodeKey()).Nodes.Count - 2))
            TreeView1.SelectedNode = TreeView1.Nodes(UiStrings.CasesNodeKey()).Nodes(UiStrings.DefaultOptionText())
        End If
    End Sub
    ''' <summary>
    ''' Uses nearly the opposite condition to SelectNextTreeNode: the layout is reset when ValueBox
    ''' does not show the scheme marker, or when there is exactly one stage.
    ''' </summary>
    Private Sub RefreshNavigationState(ByVal xa As Object, ByVal xb As System.EventArgs)
        If ValueBox.Text <> UiStrings.SchemeMarkerText() Or Drag_Drop.N_PS = 1 Then ResetTabsLayout()
    End Sub
    ''' <summary>
    ''' Steps ComboBox3 through every item, and each step raises its selection events. This records
    ''' whether the primary case exists (x) and, in compare mode, whether both the primary and
    ''' secondary cases exist (w1 and w2, which start at 0).
    ''' </summary>
    Private Sub ValidateListSelectionState(ByVal xa As Object, ByVal xb As System.EventArgs) Handles selectedMenuItem.Click
        Dim w1, w2 As Integer
        Dim x As Integer = 0
        CompressorSolver.PanOffset = 0
        If CheckBox2.Checked Then CheckBox2.Checked = False
        If ComboBox3.Items.Count <> 0 Then
            If CompareCasesCheckBox.Checked = False Then
                For i As Integer = 0 To ComboBox3.Items.Count - 1
                    ComboBox3.SelectedIndex = i
                    If ComboBox3.Text = UiStrings.PrimaryCaseName() Then
                        Tab.SelectedIndex = 3
                        x = 1
                    End If
                Next
            End If
            If CompareCasesCheckBox.Checked = True Then
                For i As Integer = 0 To ComboBox3.Items.Count - 1
                    ComboBox3.SelectedIndex = i
                    If ComboBox3.Text = UiStrings.PrimaryCaseName() Then
                        Tab.SelectedIndex = 3
                        w1 = 1
                    End If
                    If ComboBox3.Text = UiStrings.SecondaryCaseName() Then
                        Tab.SelectedIndex = 3
                        w2 = 1
                    End If
                Next
            End If
        End If
        If x = 1 And CompareCasesCheckBox.Checked = False Then
            ComboBox3.Text = UiStrings.PrimaryCaseName()
            Tab.SelectedIndex = 3
        End If
        ' In single mode with no primary case present, nodes are checked and the calculation runs
        ' before the primary case is selected.
        If x = 0 And CompareCasesCheckBox.Checked = False Then
            CaseTreeOperations.CheckMatchingNodes()
            CalculationModule.RunCalculation()
            ComboBox3.Text = UiStrings.PrimaryCaseName()
            Tab.SelectedIndex = 3
        End If
        ' In compare mode the selection goes to secondary, then primary, then secondary, so each
        ' change fires in turn and the secondary case stays selected.
        If w1 + w2 = 2 And CompareCasesCheckBox.Checked = True Then
            Tab.SelectedIndex = 3
            ComboBox3.Text = UiStrings.SecondaryCaseName()
            ComboBox3.Text = UiStrings.PrimaryCaseName()
            ComboBox3.Text = UiStrings.SecondaryCaseName()
        End If
        ' PanOffset ends at 1 only when both cases were found, or after the compare-mode
        ' recalculation below; otherwise it stays at the 0 set at the start.
        If w1 + w2 = 2 Then CompressorSolver.PanOffset = 1
        If w1 + w2 <> 2 And CompareCasesCheckBox.Checked = True Then
            CaseTreeOperations.CheckAllMatchingNodes()
            CalculationModule.RunCalculation()
            CompressorSolver.PanOffset = 1
            Tab.SelectedIndex = 3
            ComboBox3.Text = UiStrings.SecondaryCaseName()
            ComboBox3.Text = UiStrings.PrimaryCaseName()
            ComboBox3.Text = UiStrings.SecondaryCaseName()
        End If
        If AutoRefreshCheckBox.Checked = True Then CalculationModule.RefreshChartPoints()
    End Sub
    ''' <summary>
    ''' LinkedRefreshCheckBox always takes the same state as AutoRefreshCheckBox.
    ''' </summary>
    Private Sub SyncLdCheckWithLh(ByVal xa As Object, ByVal xb As System.EventArgs) Handles AutoRefreshCheckBox.CheckedChanged
        If AutoRefreshCheckBox.Checked = True Then LinkedRefreshCheckBox.Checked = True
        If AutoRefreshCheckBox.Checked = False Then LinkedRefreshCheckBox.Checked = False
    End Sub
    Private Sub HandlePlaceholderEvent(ByVal xa As Object, ByVal xb As System.EventArgs)
    End Sub
    ''' <summary>
    ''' OK stores the picked date and time as the last calculation time. Any result other than
    ''' Cancel, OK included, then adds a history row.
    ''' </summary>
    Private Sub ShowSettingsDialog(ByVal xa As Object, ByVal xb As System.EventArgs) Handles Button5.Click
        Dim result As System.Windows.Forms.DialogResult = Check_Date_Time_Original.ShowDialog()
        If result = System.Windows.Forms.DialogResult.OK Then
            CompressorSolver.LastCalculationTime = Check_Date_Time_Original.DateTimePicker1.Value
        End If
        If result <> System.Windows.Forms.DialogResult.Cancel Then CalculationModule.AddHistoryRow()
    End Sub
    Private Sub RunJCAction(ByVal xa As Object, ByVal xb As System.EventArgs) Handles Comb1.SelectedIndexChanged
        CalculationModule.LoadHistoryRow()
    End Sub
    ''' <summary>
    ''' Setting TopMost to true and then back to false brings the report window to the front without
    ''' keeping it above other windows.
    ''' </summary>
    Private Sub ShowReportWithText(ByVal xa As Object, ByVal xb As System.EventArgs) Handles Button6.Click
        Form7.RichTextBox1.Text = ReportSourceTextBox.Text
        Form7.Show()
        Form7.TopMost = True
        Form7.TopMost = False
    End Sub
    ''' <summary>
    ''' Checking sets PrecisionLevel to 3. Unchecking lowers 3 to 2 and leaves any other level
    ''' alone. The five boxes are only refreshed for levels 3 and 4, so level 2 leaves their text as
    ''' it was.
    ''' </summary>
    Private Sub SyncModeWithLnCheck(ByVal xa As Object, ByVal xb As System.EventArgs) Handles ThirdLevelCheckBox.CheckedChanged
        If ThirdLevelCheckBox.Checked = True Then CompressorSolver.PrecisionLevel = 3
        If ThirdLevelCheckBox.Checked = False Then
            If CompressorSolver.PrecisionLevel = 3 Then CompressorSolver.PrecisionLevel = 2
        End If
        If CompressorSolver.PrecisionLevel = 3 Then
            TextBox216.Text = CStr(3)
            TextBox225.Text = CStr(3)
            TextBox232.Text = CStr(3)
            TextBox239.Text = CStr(3)
            TextBox246.Text = CStr(3)
        End If
        If CompressorSolver.PrecisionLevel = 4 Then
            TextBox216.Text = CStr(4)
            TextBox225.Text = CStr(4)
            TextBox232.Text = CStr(4)
            TextBox239.Text = CStr(4)
            TextBox246.Text = CStr(4)
        End If
    End Sub
    ''' <summary>
    ''' Each recognised mode text sets which of the six mode items are visible and selects the
    ''' matching combo index. Text matching none of the three option strings changes nothing.
    ''' </summary>
    Private Sub UpdateVisibilityByLoText(ByVal xa As Object, ByVal xb As System.EventArgs) Handles ModeTextBox.TextChanged
        If ModeTextBox.Text = UiStrings.ThirdOptionText() Then
            ModeItem1.Visible = False
            ModeItem2.Visible = False
            ModeItem3.Visible = False
            ModeItem4.Visible = False
            ModeItem5.Visible = False
            ModeItem6.Visible = False
            ModeComboBox.SelectedIndex = 2
        End If
        If ModeTextBox.Text = UiStrings.SecondOptionText() Then
            ModeItem1.Visible = True
            ModeItem2.Visible = False
            ModeItem3.Visible = False
            ModeItem4.Visible = False
            ModeItem5.Visible = False
            ModeItem6.Visible = True
            ModeComboBox.SelectedIndex = 1
        End If
        If ModeTextBox.Text = UiStrings.DefaultOptionText() Then
            ModeItem1.Visible = False
            ModeItem2.Visible = True
            ModeItem3.Visible = True
            ModeItem4.Visible = True
            ModeItem5.Visible = True
            ModeItem6.Visible = False
            ModeComboBox.SelectedIndex = 0
        End If
    End Sub
    ''' <summary>
    ''' Resets PrecisionLevel to 0 and writes the index as text into ModeTextBox, which raises
    ''' UpdateVisibilityByLoText. Indexes 0 and 1 check CheckBox28, and index 2 unchecks it; that in
    ''' turn runs ToggleLoGroupByLs, which sets the combo index again.
    ''' </summary>
    Private Sub SetLoTextFromCombo(ByVal xa As Object, ByVal xb As System.EventArgs) Handles ModeComboBox.SelectedIndexChanged
        CompressorSolver.PrecisionLevel = 0
        If ModeComboBox.SelectedIndex = 0 Then
            ModeTextBox.Text = CStr(0)
            CheckBox28.Checked = True
        End If
        If ModeComboBox.SelectedIndex = 1 Then
            ModeTextBox.Text = CStr(1)
            CheckBox28.Checked = True
        End If
        If ModeComboBox.SelectedIndex = 2 Then
            ModeTextBox.Text = CStr(2)
            CheckBox28.Checked = False
        End If
    End Sub
    Private Sub ToggleKrLrEnabled(ByVal xa As Object, ByVal xb As System.EventArgs) Handles ExtraOptionsCheckBox.CheckedChanged
        If ExtraOptionsCheckBox.Checked = True Then
            ExtraOptionsPanel1.Enabled = True
            ExtraOptionsPanel2.Enabled = True
        End If
        If ExtraOptionsCheckBox.Checked = False Then
            ExtraOptionsPanel1.Enabled = False
            ExtraOptionsPanel2.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Checked enables the combo, shows all six items and selects index 0. Unchecked first selects
    ''' index 2, then disables the combo and hides all six items.
    ''' </summary>
    Private Sub ToggleLoGroupByLs(ByVal xa As Object, ByVal xb As System.EventArgs) Handles CheckBox28.CheckedChanged
        If CheckBox28.Checked = True Then
            ModeComboBox.Enabled = True
            ModeItem1.Visible = True
            ModeItem2.Visible = True
            ModeItem3.Visible = True
            ModeItem4.Visible = True
            ModeItem5.Visible = True
            ModeItem6.Visible = True
            ModeComboBox.SelectedIndex = 0
        End If
        If CheckBox28.Checked = False Then
            ModeComboBox.SelectedIndex = 2
            ModeComboBox.Enabled = False
            ModeItem1.Visible = False
            ModeItem2.Visible = False
            ModeItem3.Visible = False
            ModeItem4.Visible = False
            ModeItem5.Visible = False
            ModeItem6.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' The TRAIN menu action runs before the scheme data is copied.
    ''' </summary>
    Private Sub TriggerGaAndSaveScheme(ByVal xa As Object, ByVal xb As System.EventArgs)
        TRAINToolStripMenuItem.PerformClick()
        Drag_Drop.Copy_Data_Process_Scheme()
    End Sub
    Private Sub TriggerIwButtonClick(ByVal xa As Object, ByVal xb As System.EventArgs)
        THERMODESIGNSECTIONToolStripMenuItem.PerformClick()
    End Sub
    Private Sub ShowMessageAndEnableKw(ByVal xa As Object, ByVal xb As System.EventArgs)
        MsgBox(UiStrings.ContinueMessage())
        ContinueButton.Enabled = True
    End Sub
    ''' <summary>
    ''' Label253 holds the current stage number, and 0 skips everything. With one stage, both inlet
    ''' and outlet show their full labels. With several stages, the first stage gets the full inlet
    ''' labels and the last gets the full outlet labels. A middle outlet points to the next stage
    ''' and an inlet after the first points to the previous one. For example, stage 2 of 3 gets the
    ''' previous-stage prefix with 1 and the next-stage prefix with 3.
    ''' </summary>
    Private Sub UpdateColumnLabelsByPsCount(ByVal xa As Object, ByVal xb As System.EventArgs)
        If CInt(Label253.Text) <> 0 Then
            If Drag_Drop.N_PS = 1 Then
                InletHeaderLabel.Text = UiStrings.InletHeaderText()
                InletLineLabel2.Text = UiStrings.SecondLineText()
                InletLineLabel3.Text = UiStrings.ThirdLineText()
                OutletHeaderLabel.Text = UiStrings.OutletHeaderText()
                OutletLineLabel2.Text = UiStrings.SecondLineText()
                OutletLineLabel3.Text = UiStrings.ThirdLineText()
            End If
            If (Drag_Drop.N_PS > 1) Then
                If CInt(Label253.Text) = 1 Then
                    InletHeaderLabel.Text = UiStrings.InletHeaderText()
                    InletLineLabel2.Text = UiStrings.SecondLineText()
                    InletLineLabel3.Text = UiStrings.ThirdLineText()
                End If
                If (CInt(Label253.Text) = Drag_Drop.N_PS) Then
                    OutletHeaderLabel.Text = UiStrings.OutletHeaderText()
                    OutletLineLabel2.Text = UiStrings.SecondLineText()
                    OutletLineLabel3.Text = UiStrings.ThirdLineText()
                End If
                If (CInt(Label253.Text) < Drag_Drop.N_PS) Then
                    OutletHeaderLabel.Text = UiStrings.ToNextStagePrefix() & CStr(CInt(Label253.Text) + 1)
                    OutletLineLabel2.Text = UiStrings.EmptyMarker()
                    OutletLineLabel3.Text = UiStrings.EmptyMarker()
                End If
                If (CInt(Label253.Text) > 1) Then
                    InletHeaderLabel.Text = UiStrings.FromPreviousStagePrefix() & CStr(CInt(Label253.Text) - 1)
                    InletLineLabel2.Text = UiStrings.EmptyMarker()
                    InletLineLabel3.Text = UiStrings.EmptyMarker()
                End If
            End If
            ' Scheme data is copied after the labels are set, and only for a nonzero stage number.
            Drag_Drop.Copy_Data_Process_Scheme()
        End If
    End Sub
    Private Sub InvokeJEAction(ByVal xa As Object, ByVal xb As System.EventArgs) Handles RunToolStripMenuItem.Click
        CalculationModule.RunCalculation()
    End Sub
    Private Sub InvokeJDAction(ByVal xa As Object, ByVal xb As System.EventArgs) Handles parametersMenuItem.Click, ParametersToolStripMenuItem.Click
        CalculationModule.RunParameterSweep()
    End Sub
End Class
End Namespace
