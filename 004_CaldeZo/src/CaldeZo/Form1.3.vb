Imports Analysis
Imports AppText

Namespace CaldeZo
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Appends a rescaled copy of one block after the last filled row, with column 0 set to the
    ''' entered speed. A block is a run of consecutive rows that share the same column 0 value.
    ''' </summary>
    Private Sub RecalculateRowsFromSelection(ByVal xa As Object, ByVal xb As System.EventArgs)
        GetTextBox262().Text = CStr(0)
        GetDataGridView20().Rows.Clear()
        Dim w As Double
        Dim j, row_selected, row_selected_time_start, row_selected_time_end As Integer
        Dim zc As String
        Dim TimeUTC As Double
        Dim i As Integer
        Dim N As Integer
        Dim x As Double
        Dim A0, A1, A2 As Double
        ' Pads the grid so the appended rows have somewhere to go. Rows are added one at a time
        ' until the count reaches exactly 2000.
        If GetDataGridView21().Rows.Count <> 2000 Then
            For i = 1 To 3000
                GetDataGridView21().Rows.Add()
                If GetDataGridView21().Rows.Count = 2000 Then Exit For
            Next
        End If
        ' Every row is repainted black, and column 4 is reset to the control colour, before the
        ' new rows are written.
        For i = 0 To GetDataGridView21().Rows.Count - 1
            GetDataGridView21().Rows(i).DefaultCellStyle.BackColor = Color.Black
            GetDataGridView21().Rows(i).Cells(4).Style.BackColor = System.Drawing.SystemColors.Control
        Next
        row_selected = 0
        row_selected_time_start = 0
        row_selected_time_end = 0
        N = 0
        ' Only the row of the last entry in SelectedCells is kept. With no selection the row stays
        ' 0.
        For j = 0 To GetDataGridView21().SelectedCells.Count - 1
            row_selected = GetDataGridView21().SelectedCells.Item(j).RowIndex
        Next
        If CStr(GetDataGridView21().Item(0, row_selected).Value) = UiStrings.EmptyMarker() Then Exit Sub
        If row_selected > 0 Then
            If CStr(GetDataGridView21().Item(0, row_selected - 1).Value) = UiStrings.EmptyMarker() Then Exit Sub
        End If
        ' Walks up to the first row of the block. Example: rows 0 to 4 all hold 3000 in column 0
        ' and row 3 is selected, so the start becomes row 0.
        Do Until row_selected <= 0 OrElse CDbl(GetDataGridView21().Item(0, row_selected - 1).Value) <> CDbl(GetDataGridView21().Item(0, row_selected).Value)
            row_selected = row_selected - 1
        Loop
        Call LoadFitCoefficients(A0, A1, A2)
        ' A correction other than the neutral 0, 0, 1 is allowed only for the block that starts at
        ' row 0. Any other block is refused.
        If Not (A0 = 0 And A1 = 0 And A2 = 1) AndAlso row_selected <> 0 Then
            MsgBox(UiStrings.RescaleBlockedMessage())
            Exit Sub
        End If
        ' The speed is kept as the entered text. It is written to column 0 and converted again
        ' with CDbl for every row.
        zc = InputBox(UiStrings.NewSpeedPrompt(), UiStrings.NewSpeedTitle(), UiStrings.EmptyMarker())
        If zc = UiStrings.EmptyMarker() Then Exit Sub
        If Double.TryParse(zc, w) = False Then
            MsgBox(UiStrings.InvalidSpeedMessage())
            Exit Sub
        End If
        ' Sets row_selected_time_end to the row before the first row whose column 0 differs from
        ' the block's value, or to the row before the first empty row. N serves here as a found
        ' flag and is set to the block length below.
        For j = row_selected To GetDataGridView21().Rows.Count - 1
            If CStr(GetDataGridView21().Item(0, j).Value) <> UiStrings.EmptyMarker() Then
                If CDbl(GetDataGridView21().Item(0, j).Value) <> CDbl(GetDataGridView21().Item(0, row_selected).Value) And N = 0 Then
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
        ' row_selected_time_start is the last filled row, and the copy is written just after it.
        For j = 0 To GetDataGridView21().Rows.Count - 1
            If CStr(GetDataGridView21().Item(0, j).Value) = UiStrings.EmptyMarker() Then
                row_selected_time_start = j - 1
                Exit For
            End If
        Next
        ' Example: a block on rows 0 to 4 gives N = 5, which is copied to rows start+1 to start+5.
        N = row_selected_time_end - row_selected + 1
        i = 0
        For j = row_selected_time_start + 1 To row_selected_time_start + N
            ' i is the source row for destination j. The first destination row maps to
            ' row_selected, the next to row_selected + 1, and so on.
            i = (row_selected + j) - (row_selected_time_start + 1)
            GetDataGridView21().Item(0, j).Value = zc
            ' Column 1 scales with the speed ratio new/old, because (old/new)^-1 = new/old.
            ' Example: 100 at 3000 rescaled to 3600 becomes 120.
            TimeUTC = CDbl(GetDataGridView21().Item(1, i).Value) * ((CDbl(GetDataGridView21().Item(0, i).Value) / CDbl(zc)) ^ -1)
            GetDataGridView21().Item(1, j).Value = Format(TimeUTC, UiStrings.Column1Format())
            ' Column 2 scales with the square of the ratio. Example: 50 at 3000 becomes 50 × 1.2²
            ' = 72 at 3600.
            TimeUTC = CDbl(GetDataGridView21().Item(2, i).Value) * ((CDbl(GetDataGridView21().Item(0, i).Value) / CDbl(zc)) ^ -2)
            GetDataGridView21().Item(2, j).Value = Format(TimeUTC, UiStrings.Column2Format())
            ' x is the same new/old ratio. Column 3 is multiplied by A0·x² + A1·x + A2, which is 1
            ' for the neutral coefficients 0, 0, 1 and leaves column 3 unchanged.
            x = ((CDbl(GetDataGridView21().Item(0, i).Value) / CDbl(zc)) ^ -1)
            TimeUTC = CDbl(GetDataGridView21().Item(3, i).Value) * ((A0 * x * x) + (A1 * x) + A2)
            GetDataGridView21().Item(3, j).Value = Format(TimeUTC, UiStrings.Column3Format())
            ' Column 4 is copied as it is, not rescaled.
            GetDataGridView21().Item(4, j).Value = GetDataGridView21().Item(4, i).Value
        Next
    End Sub
    ''' <summary>
    ''' Returns through x, y and z the coefficients a, b and c of the parabola a·t² + b·t + c
    ''' through three points read from the fit file. Example: the points (1, 1), (2, 4) and (3, 9)
    ''' give d = -2, a = 1, b = 0 and c = 0.
    ''' </summary>
    Private Sub LoadFitCoefficients(ByRef x As Double, ByRef y As Double, ByRef z As Double)
        Dim A0(3), A1(3) As Double
        Dim d As Double
        Dim TextFieldParser1 As FileIO.TextFieldParser = New Microsoft.VisualBasic.FileIO.TextFieldParser(UiStrings.FitFilePath())
        TextFieldParser1.Delimiters = New String() {UiStrings.FitFileDelimiter()}
        TextFieldParser1.TextFieldType = FileIO.FieldType.Delimited
        Try
            ' The first three lines are headers and are skipped without parsing.
            TextFieldParser1.ReadLine()
            TextFieldParser1.ReadLine()
            TextFieldParser1.ReadLine()
            While Not TextFieldParser1.EndOfData
                ' Each data line holds the three points as t1, v1, t2, v2, t3, v3. Every line
                ' overwrites the one before it, so only the last line counts.
                Dim line As String() = TextFieldParser1.ReadFields()
                A0(1) = CDbl(line(0))
                A1(1) = CDbl(line(1))
                A0(2) = CDbl(line(2))
                A1(2) = CDbl(line(3))
                A0(3) = CDbl(line(4))
                A1(3) = CDbl(line(5))
            End While
        Catch ex As Exception
            ' On a read or conversion error a message is shown and the values read so far are
            ' still used. Unread values stay 0.
            MsgBox(UiStrings.FitFileErrorMessage())
        End Try
        ' When the second and third values are both 1, the neutral 0, 0, 1 is returned without
        ' fitting, whatever the first point holds.
        If A1(2) = 1 And A1(3) = 1 Then
            x = 0
            y = 0
            z = 1
            Exit Sub
        End If
        ' d is zero when two t values are equal, so the three t values must all differ for the fit
        ' to give finite numbers.
        d = ((A0(1) - A0(2)) * (A0(1) - A0(3)) * (A0(2) - A0(3)))
        x = ((A0(3) * (A1(2) - A1(1))) + (A0(2) * (A1(1) - A1(3))) + (A0(1) * (A1(3) - A1(2)))) / d
        y = ((A0(3) * A0(3) * (A1(1) - A1(2))) + (A0(2) * A0(2) * (A1(3) - A1(1))) + (A0(1) * A0(1) * (A1(2) - A1(3)))) / d
        z = ((A0(2) * A0(3) * (A0(2) - A0(3)) * A1(1)) + (A0(3) * A0(1) * (A0(3) - A0(1)) * A1(2)) + (A0(1) * A0(2) * (A0(1) - A0(2)) * A1(3))) / d
    End Sub
    Private Sub ApplySelectedNodeText(ByVal xa As Object, ByVal xb As System.EventArgs)
        GetTextBox262().Text = CStr(0)
        GetDataGridView20().Rows.Clear()
        ' Column 4 is unlocked only for the write below and locked again afterwards. Every
        ' selected cell gets the node text, whatever its column.
        GetDataGridView21().Columns(4).ReadOnly = False
        For Each cell As Object In GetDataGridView21().SelectedCells
            cell.Value = GetTreeView1().SelectedNode.Text
        Next
        GetDataGridView21().Columns(4).ReadOnly = True
    End Sub
    Private Sub UpdatePanelVisibility(ByVal xa As Object, ByVal xb As System.EventArgs)
        If GetCheckBox19().Checked Then
            GetGroupBox29().Visible = True
        Else
            GetGroupBox29().Visible = False
        End If
    End Sub
    Private Sub UpdateEnabledByText(ByVal xa As Object, ByVal xb As System.EventArgs)
        If GetTextBox249().Text = UiStrings.DefaultOptionText() Then
            GetCheckBox20().Enabled = True
        Else
            GetCheckBox20().Enabled = False
        End If
    End Sub
    Private Sub ResetTextByCheckbox(ByVal xa As Object, ByVal xb As System.EventArgs)
        If GetRadioButton1().Checked Then
            GetTextBox249().Text = UiStrings.DefaultOptionText()
            ' Only the first choice clears TextBox254; the second choice leaves it as it is.
            GetTextBox254().Text = UiStrings.EmptyMarker()
        Else
            GetTextBox249().Text = UiStrings.SecondOptionText()
        End If
    End Sub
    Private Sub RunCjkCommand(ByVal xa As Object, ByVal xb As System.EventArgs)
        ActionRunner.RunToolCommand()
    End Sub
    Private Sub UpdateColumnHeadersByMode(ByVal xa As Object, ByVal xb As System.EventArgs)
        ' Indices 0 and 2 enable the fan-law menu item, and indices 1 and 3 disable it. Any other
        ' index leaves it as it was.
        If GetComboBox49().SelectedIndex = 1 Or GetComboBox49().SelectedIndex = 3 Then GetFanLawMenuItem().Enabled = False
        If GetComboBox49().SelectedIndex = 0 Or GetComboBox49().SelectedIndex = 2 Then GetFanLawMenuItem().Enabled = True
        ' Like the other setting handlers, this clears TextBox262 to 0 and empties DataGridView20
        ' before the change is applied.
        GetTextBox262().Text = CStr(0)
        GetDataGridView20().Rows.Clear()
        ' The four modes combine two choices. Modes 0 and 2 share the A headers and unit labels
        ' for columns 2 and 3, and modes 1 and 3 share the B ones. Column 1 gets header A for
        ' modes 0 and 1 and header B for modes 2 and 3.
        If GetComboBox49().SelectedIndex = 0 Then
            GetDataGridView21().Columns(2).HeaderCell.Value = UiStrings.Column2HeaderA()
            GetDataGridView21().Columns(3).HeaderCell.Value = UiStrings.Column3HeaderA()
            GetFirstUnitLabel().Text = UiStrings.UnitLabelA1()
            GetSecondUnitLabel().Text = UiStrings.UnitLabelA2()
            GetDataGridView21().Columns(1).HeaderCell.Value = UiStrings.Column1HeaderA()
        End If
        If GetComboBox49().SelectedIndex = 2 Then
            GetDataGridView21().Columns(2).HeaderCell.Value = UiStrings.Column2HeaderA()
            GetDataGridView21().Columns(3).HeaderCell.Value = UiStrings.Column3HeaderA()
            GetFirstUnitLabel().Text = UiStrings.UnitLabelA1()
            GetSecondUnitLabel().Text = UiStrings.UnitLabelA2()
            GetDataGridView21().Columns(1).HeaderCell.Value = UiStrings.Column1HeaderB()
        End If
        If GetComboBox49().SelectedIndex = 1 Then
            GetDataGridView21().Columns(2).HeaderCell.Value = UiStrings.Column2HeaderB()
            GetDataGridView21().Columns(3).HeaderCell.Value = UiStrings.Column3HeaderB()
            GetFirstUnitLabel().Text = UiStrings.UnitLabelB1()
            GetSecondUnitLabel().Text = UiStrings.UnitLabelB2()
            GetDataGridView21().Columns(1).HeaderCell.Value = UiStrings.Column1HeaderA()
        End If
        If GetComboBox49().SelectedIndex = 3 Then
            GetDataGridView21().Columns(2).HeaderCell.Value = UiStrings.Column2HeaderB()
            GetDataGridView21().Columns(3).HeaderCell.Value = UiStrings.Column3HeaderB()
            GetFirstUnitLabel().Text = UiStrings.UnitLabelB1()
            GetSecondUnitLabel().Text = UiStrings.UnitLabelB2()
            GetDataGridView21().Columns(1).HeaderCell.Value = UiStrings.Column1HeaderB()
        End If
    End Sub
    Private Sub RunFCommand(ByVal xa As Object, ByVal xb As System.EventArgs)
        ActionRunner.RunFileCommand()
    End Sub
    Private Sub ResetAndRefreshData(ByVal xa As Object, ByVal xb As System.EventArgs)
        ActionRunner.ResetData()
        ActionRunner.RefreshData()
        GetTextBox262().Text = CStr(0)
        GetDataGridView20().Rows.Clear()
    End Sub
    Private Sub RunCCommand(ByVal xa As Object, ByVal xb As System.EventArgs)
        ActionRunner.RunMainCommand()
    End Sub
    Private Sub OpenLinkLabelTarget(ByVal xa As Object, ByVal xb As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        System.Diagnostics.Process.Start(CompressorSolver.SettingsTitle)
    End Sub
    Private Sub RunCIfTextMatches(ByVal xa As Object, ByVal xb As System.EventArgs)
        If GetTextBox6().Text = UiStrings.SecondOptionText() Then ActionRunner.RunMainCommand()
    End Sub
    Private Sub RunCThenB(ByVal xa As Object, ByVal xb As System.EventArgs)
        ActionRunner.RunMainCommand()
        ActionRunner.RunFollowUpCommand()
    End Sub
    Private Sub SetFirstModeFlag(ByVal xa As Object, ByVal xb As System.EventArgs)
        GetTextBox262().Text = CStr(0)
        GetDataGridView20().Rows.Clear()
        If GetUnitSystemCheckBox().Checked Then
            CompressorSolver.DefaultUnitSystem = 1
        Else
            CompressorSolver.DefaultUnitSystem = 0
        End If
    End Sub
    Private Sub SetSecondModeFlag(ByVal xa As Object, ByVal xb As System.EventArgs)
        GetTextBox262().Text = CStr(0)
        GetDataGridView20().Rows.Clear()
        If GetFluidCheckBox().Checked Then
            CompressorSolver.DefaultFluidIndex = 1
        Else
            CompressorSolver.DefaultFluidIndex = 0
        End If
    End Sub
    Private Sub ApplySelectedSourceMode(ByVal xa As Object, ByVal xb As System.EventArgs)
        If GetSourceModeComboBox().SelectedIndex = 0 Then
            CompressorSolver.DecimalPlaces = CompressorSolver.SolverStatus
            CompressorSolver.GridLines = 1
        End If
        If GetSourceModeComboBox().SelectedIndex = 1 Then
            CompressorSolver.DecimalPlaces = CompressorSolver.ConvergenceFlag
            CompressorSolver.GridLines = 1
        End If
        If GetSourceModeComboBox().SelectedIndex = 2 Then
            CompressorSolver.DecimalPlaces = CompressorSolver.RetryCount
            CompressorSolver.GridLines = 2
        End If
        ' An index outside 0 to 2 leaves GridLines as it was, and the boxes below are still reset
        ' from that earlier value.
        If CompressorSolver.GridLines = 2 Then
            GetTextBox215().Text = CStr(4)
            GetTextBox226().Text = CStr(4)
            GetTextBox233().Text = CStr(4)
            GetTextBox240().Text = CStr(4)
            GetTextBox247().Text = CStr(4)
        End If
        If CompressorSolver.GridLines = 1 Then
            GetTextBox215().Text = CStr(3)
            GetTextBox226().Text = CStr(3)
            GetTextBox233().Text = CStr(3)
            GetTextBox240().Text = CStr(3)
            GetTextBox247().Text = CStr(3)
        End If

    End Sub
    Private Sub ApplyInputModeSelection(ByVal xa As Object, ByVal xb As System.EventArgs)
        GetTextBox262().Text = CStr(0)
        GetDataGridView20().Rows.Clear()
        ' Mode 0 sets PrecisionLevel to 0, which matches none of the blocks below, so the
        ' precision boxes keep their text.
        If GetInputModeComboBox().SelectedIndex = 0 Then
            CompressorSolver.ColumnIndex = 888
            CompressorSolver.PrecisionLevel = 0
            GetAdvancedInputGroupBox().Enabled = False
            GetAdvancedInputGroupBox().Visible = False
            GetBasicInputGroupBox().Enabled = True
        End If
        If GetInputModeComboBox().SelectedIndex = 1 Then
            CompressorSolver.PrecisionLevel = 2
            CompressorSolver.ColumnIndex = 999
            GetAdvancedInputGroupBox().Enabled = True
            GetAdvancedInputGroupBox().Visible = True
            GetBasicInputGroupBox().Enabled = False
        End If
        ' Levels 3 and 4 are never set by this method. They apply only when the index is neither 0
        ' nor 1 and an earlier value remains.
        If CompressorSolver.PrecisionLevel = 2 Then
            GetTextBox216().Text = CStr(2)
            GetTextBox225().Text = CStr(2)
            GetTextBox232().Text = CStr(2)
            GetTextBox239().Text = CStr(2)
            GetTextBox246().Text = CStr(2)
        End If
        If CompressorSolver.PrecisionLevel = 3 Then
            GetTextBox216().Text = CStr(3)
            GetTextBox225().Text = CStr(3)
            GetTextBox232().Text = CStr(3)
            GetTextBox239().Text = CStr(3)
            GetTextBox246().Text = CStr(3)
        End If
        If CompressorSolver.PrecisionLevel = 4 Then
            GetTextBox216().Text = CStr(4)
            GetTextBox225().Text = CStr(4)
            GetTextBox232().Text = CStr(4)
            GetTextBox239().Text = CStr(4)
            GetTextBox246().Text = CStr(4)
        End If
    End Sub
    Private Sub TriggerLfButtonClick(ByVal xa As Object, ByVal xb As System.EventArgs)
        GetRunButton().PerformClick()
    End Sub
    Private Sub TriggerNuButtonClick(ByVal xa As Object, ByVal xb As System.EventArgs)
        GetDataHistorianMenuItem().PerformClick()
    End Sub
    Private Sub CommitFirstNumericBox(ByVal xa As Object, ByVal xb As System.EventArgs)
        ' The sender is used only to check the text. The stored value is read again from
        ' GetTextBox196 with CDbl, so this handler should be attached to that box alone. On
        ' invalid text the box is reset, its first character is selected and focus returns to it.
        activeTextBox = DirectCast(xa, TextBox)
        Dim readValue As Double
        If Double.TryParse(activeTextBox.Text, readValue) Then
            CompressorSolver.RadialLength = CDbl(GetTextBox196().Text)
        Else
            activeTextBox.Text = UiStrings.DefaultOptionText()
            activeTextBox.Select(0, 1)
            activeTextBox.Focus()
        End If
    End Sub
    Private Sub CommitSecondNumericBox(ByVal xa As Object, ByVal xb As System.EventArgs)
        activeTextBox = DirectCast(xa, TextBox)
        Dim readValue As Double
        If Double.TryParse(activeTextBox.Text, readValue) Then
            CompressorSolver.AxialLength = CDbl(GetTextBox197().Text)
        Else
            activeTextBox.Text = UiStrings.DefaultOptionText()
            activeTextBox.Select(0, 1)
            activeTextBox.Focus()
        End If
    End Sub
    Private Sub CommitThirdNumericBox(ByVal xa As Object, ByVal xb As System.EventArgs)
        activeTextBox = DirectCast(xa, TextBox)
        Dim readValue As Double
        If Double.TryParse(activeTextBox.Text, readValue) Then
            CompressorSolver.PressureRatio = CDbl(GetPressureRatioTextBox().Text)
        Else
            activeTextBox.Text = UiStrings.DefaultOptionText()
            activeTextBox.Select(0, 1)
            activeTextBox.Focus()
        End If
    End Sub
    Private Sub CommitFourthNumericBox(ByVal xa As Object, ByVal xb As System.EventArgs)
        activeTextBox = DirectCast(xa, TextBox)
        Dim readValue As Double
        If Double.TryParse(activeTextBox.Text, readValue) Then
            CompressorSolver.TemperatureRatio = CDbl(GetTextBox306().Text)
        Else
            activeTextBox.Text = UiStrings.DefaultOptionText()
            activeTextBox.Select(0, 1)
            activeTextBox.Focus()
        End If
    End Sub
    Private Sub SelectNextTreeNode(ByVal xa As Object, ByVal xb As System.EventArgs)
        ' Skipped when the value box shows the scheme marker and there is more than one stage.
        If Not (GetValueBox().Text = UiStrings.SchemeMarkerText() And Drag_Drop.N_PS > 1) Then
            Dim Res As Integer
            ' HasMatchingNode returns its result through Res, and the case tree is processed only
            ' when Res is 0.
            CaseTreeOperations.HasMatchingNode(Res)
            If Res = 0 Then CaseTreeOperations.ProcessCaseTree()
            CaseTreeOperations.CheckAllMatchingNodes()
            ' When FrameCount is 0, the first tab and the primary case node are selected.
            ' Otherwise FrameCount is only cleared back to 0.
            If CompressorSolver.FrameCount = 0 Then
                GetTabControl().SelectedIndex = 0
                For z As Integer = 0 To GetTreeView1().Nodes(UiStrings.CasesNodeKey()).Nodes.Count - 1
                    If GetTreeView1().Nodes(UiStrings.CasesNodeKey()).Nodes(CStr(z)).Text = UiStrings.PrimaryCaseName() Then
                        GetTreeView1().SelectedNode = GetTreeView1().Nodes(UiStrings.CasesNodeKey()).Nodes(CStr(z))
                    End If
                Next
            Else
                CompressorSolver.FrameCount = 0
            End If
            ' Case nodes are looked up by keys equal to their index as text. The last node is
            ' selected first, then the one before it, then the default node, so each raises its
            ' own selection change and the default node ends up selected.
            GetTreeView1().SelectedNode = GetTreeView1().Nodes(UiStrings.CasesNodeKey()).Nodes(CStr(GetTreeView1().Nodes(UiStrings.CasesNodeKey()).Nodes.Count - 1))
            GetTreeView1().SelectedNode = GetTreeView1().Nodes(UiStrings.CasesNodeKey()).Nodes(CStr(GetTreeView1().Nodes(UiStrings.CasesNodeKey()).Nodes.Count - 2))
            GetTreeView1().SelectedNode = GetTreeView1().Nodes(UiStrings.CasesNodeKey()).Nodes(UiStrings.DefaultOptionText())
        End If
    End Sub
    Private Sub RefreshNavigationState(ByVal xa As Object, ByVal xb As System.EventArgs)
        If GetValueBox().Text <> UiStrings.SchemeMarkerText() Or Drag_Drop.N_PS = 1 Then ResetTabsLayout()
    End Sub
    Private Sub ValidateListSelectionState(ByVal xa As Object, ByVal xb As System.EventArgs)
        Dim w1, w2 As Integer
        Dim x As Integer = 0
        CompressorSolver.PanOffset = 0
        If GetCheckBox2().Checked Then GetCheckBox2().Checked = False
        If GetComboBox3().Items.Count <> 0 Then
            If GetCompareCasesCheckBox().Checked = False Then
                ' Selecting each index in turn raises the combo box's change events for every item
                ' and leaves the last item selected. x records whether the primary case is among
                ' them.
                For i As Integer = 0 To GetComboBox3().Items.Count - 1
                    GetComboBox3().SelectedIndex = i
                    If GetComboBox3().Text = UiStrings.PrimaryCaseName() Then
                        GetTabControl().SelectedIndex = 3
                        x = 1
                    End If
                Next
            End If
            If GetCompareCasesCheckBox().Checked = True Then
                For i As Integer = 0 To GetComboBox3().Items.Count - 1
                    GetComboBox3().SelectedIndex = i
                    If GetComboBox3().Text = UiStrings.PrimaryCaseName() Then
                        GetTabControl().SelectedIndex = 3
                        w1 = 1
                    End If
                    If GetComboBox3().Text = UiStrings.SecondaryCaseName() Then
                        GetTabControl().SelectedIndex = 3
                        w2 = 1
                    End If
                Next
            End If
        End If
        If x = 1 And GetCompareCasesCheckBox().Checked = False Then
            GetComboBox3().Text = UiStrings.PrimaryCaseName()
            GetTabControl().SelectedIndex = 3
        End If
        ' Without a primary case, the nodes are checked and the calculation is run before the case
        ' is selected by name.
        If x = 0 And GetCompareCasesCheckBox().Checked = False Then
            CaseTreeOperations.CheckMatchingNodes()
            CalculationModule.RunCalculation()
            GetComboBox3().Text = UiStrings.PrimaryCaseName()
            GetTabControl().SelectedIndex = 3
        End If
        If w1 + w2 = 2 And GetCompareCasesCheckBox().Checked = True Then
            GetTabControl().SelectedIndex = 3
            ' Setting secondary, then primary, then secondary again makes both cases pass through
            ' a selection change and leaves the secondary case shown.
            GetComboBox3().Text = UiStrings.SecondaryCaseName()
            GetComboBox3().Text = UiStrings.PrimaryCaseName()
            GetComboBox3().Text = UiStrings.SecondaryCaseName()
        End If
        ' PanOffset becomes 1 only when both cases were found, or after the calculation below.
        If w1 + w2 = 2 Then CompressorSolver.PanOffset = 1
        If w1 + w2 <> 2 And GetCompareCasesCheckBox().Checked = True Then
            CaseTreeOperations.CheckAllMatchingNodes()
            CalculationModule.RunCalculation()
            CompressorSolver.PanOffset = 1
            GetTabControl().SelectedIndex = 3
            GetComboBox3().Text = UiStrings.SecondaryCaseName()
            GetComboBox3().Text = UiStrings.PrimaryCaseName()
            GetComboBox3().Text = UiStrings.SecondaryCaseName()
        End If
        If GetAutoRefreshCheckBox().Checked = True Then CalculationModule.RefreshChartPoints()
    End Sub
    Private Sub SyncLdCheckWithLh(ByVal xa As Object, ByVal xb As System.EventArgs)
        If GetAutoRefreshCheckBox().Checked = True Then GetLinkedRefreshCheckBox().Checked = True
        If GetAutoRefreshCheckBox().Checked = False Then GetLinkedRefreshCheckBox().Checked = False
    End Sub
    Private Sub HandlePlaceholderEvent(ByVal xa As Object, ByVal xb As System.EventArgs)
    End Sub
    Private Sub ShowSettingsDialog(ByVal xa As Object, ByVal xb As System.EventArgs)
        Dim result As System.Windows.Forms.DialogResult = Check_Date_Time_Original.ShowDialog()
        If result = System.Windows.Forms.DialogResult.OK Then
            CompressorSolver.LastCalculationTime = Check_Date_Time_Original.DateTimePicker1.Value
        End If
        ' Any result other than Cancel adds a history row, but the time is stored only for OK.
        If result <> System.Windows.Forms.DialogResult.Cancel Then CalculationModule.AddHistoryRow()
    End Sub
    Private Sub RunJCAction(ByVal xa As Object, ByVal xb As System.EventArgs)
        CalculationModule.LoadHistoryRow()
    End Sub
    Private Sub ShowReportWithText(ByVal xa As Object, ByVal xb As System.EventArgs)
        ReportForm.ReportTextBox.Text = GetReportSourceTextBox().Text
        ReportForm.Show()
        ' Switching TopMost on and then off brings the report to the front without keeping it
        ' above other windows.
        ReportForm.TopMost = True
        ReportForm.TopMost = False
    End Sub
    Private Sub SyncModeWithLnCheck(ByVal xa As Object, ByVal xb As System.EventArgs)
        If GetThirdLevelCheckBox().Checked = True Then CompressorSolver.PrecisionLevel = 3
        If GetThirdLevelCheckBox().Checked = False Then
            ' Unchecking lowers only level 3, to level 2. Level 4 is kept, and level 2 leaves the
            ' precision boxes untouched here.
            If CompressorSolver.PrecisionLevel = 3 Then CompressorSolver.PrecisionLevel = 2
        End If
        If CompressorSolver.PrecisionLevel = 3 Then
            GetTextBox216().Text = CStr(3)
            GetTextBox225().Text = CStr(3)
            GetTextBox232().Text = CStr(3)
            GetTextBox239().Text = CStr(3)
            GetTextBox246().Text = CStr(3)
        End If
        If CompressorSolver.PrecisionLevel = 4 Then
            GetTextBox216().Text = CStr(4)
            GetTextBox225().Text = CStr(4)
            GetTextBox232().Text = CStr(4)
            GetTextBox239().Text = CStr(4)
            GetTextBox246().Text = CStr(4)
        End If
    End Sub
    Private Sub UpdateVisibilityByLoText(ByVal xa As Object, ByVal xb As System.EventArgs)
        If GetModeTextBox().Text = UiStrings.ThirdOptionText() Then
            GetModeItem1().Visible = False
            GetModeItem2().Visible = False
            GetModeItem3().Visible = False
            GetModeItem4().Visible = False
            GetModeItem5().Visible = False
            GetModeItem6().Visible = False
            GetModeComboBox().SelectedIndex = 2
        End If
        If GetModeTextBox().Text = UiStrings.SecondOptionText() Then
            GetModeItem1().Visible = True
            GetModeItem2().Visible = False
            GetModeItem3().Visible = False
            GetModeItem4().Visible = False
            GetModeItem5().Visible = False
            GetModeItem6().Visible = True
            GetModeComboBox().SelectedIndex = 1
        End If
        If GetModeTextBox().Text = UiStrings.DefaultOptionText() Then
            GetModeItem1().Visible = False
            GetModeItem2().Visible = True
            GetModeItem3().Visible = True
            GetModeItem4().Visible = True
            GetModeItem5().Visible = True
            GetModeItem6().Visible = False
            GetModeComboBox().SelectedIndex = 0
        End If
    End Sub
    Private Sub SetLoTextFromCombo(ByVal xa As Object, ByVal xb As System.EventArgs)
        ' PrecisionLevel is cleared to 0 on every mode change, before the index is examined.
        CompressorSolver.PrecisionLevel = 0
        If GetModeComboBox().SelectedIndex = 0 Then
            GetModeTextBox().Text = CStr(0)
            GetCheckBox28().Checked = True
        End If
        If GetModeComboBox().SelectedIndex = 1 Then
            GetModeTextBox().Text = CStr(1)
            GetCheckBox28().Checked = True
        End If
        If GetModeComboBox().SelectedIndex = 2 Then
            GetModeTextBox().Text = CStr(2)
            GetCheckBox28().Checked = False
        End If
    End Sub
    Private Sub ToggleKrLrEnabled(ByVal xa As Object, ByVal xb As System.EventArgs)
        If GetExtraOptionsCheckBox().Checked = True Then
            GetExtraOptionsPanel1().Enabled = True
            GetExtraOptionsPanel2().Enabled = True
        End If
        If GetExtraOptionsCheckBox().Checked = False Then
            GetExtraOptionsPanel1().Enabled = False
            GetExtraOptionsPanel2().Enabled = False
        End If
    End Sub
    Private Sub ToggleLoGroupByLs(ByVal xa As Object, ByVal xb As System.EventArgs)
        If GetCheckBox28().Checked = True Then
            GetModeComboBox().Enabled = True
            GetModeItem1().Visible = True
            GetModeItem2().Visible = True
            GetModeItem3().Visible = True
            GetModeItem4().Visible = True
            GetModeItem5().Visible = True
            GetModeItem6().Visible = True
            GetModeComboBox().SelectedIndex = 0
        End If
        If GetCheckBox28().Checked = False Then
            ' The index is moved to 2 before the combo box is disabled and its items are hidden.
            GetModeComboBox().SelectedIndex = 2
            GetModeComboBox().Enabled = False
            GetModeItem1().Visible = False
            GetModeItem2().Visible = False
            GetModeItem3().Visible = False
            GetModeItem4().Visible = False
            GetModeItem5().Visible = False
            GetModeItem6().Visible = False
        End If
    End Sub
    Private Sub TriggerGaAndSaveScheme(ByVal xa As Object, ByVal xb As System.EventArgs)
        GetTrainToolStripMenuItem().PerformClick()
        Drag_Drop.Copy_Data_Process_Scheme()
    End Sub
    Private Sub TriggerIwButtonClick(ByVal xa As Object, ByVal xb As System.EventArgs)
        GetThermoDesignSectionMenuItem().PerformClick()
    End Sub
    Private Sub ShowMessageAndEnableKw(ByVal xa As Object, ByVal xb As System.EventArgs)
        MsgBox(UiStrings.ContinueMessage())
        ' The message box is modal, so the button is enabled only after it is dismissed.
        GetContinueButton().Enabled = True
    End Sub
    Private Sub UpdateColumnLabelsByPsCount(ByVal xa As Object, ByVal xb As System.EventArgs)
        ' Label253 holds the current stage number, counted from 1. A value of 0 skips both the
        ' relabelling and the scheme copy.
        If CInt(GetLabel253().Text) <> 0 Then
            If Drag_Drop.N_PS = 1 Then
                GetInletHeaderLabel().Text = UiStrings.InletHeaderText()
                GetInletLineLabel2().Text = UiStrings.SecondLineText()
                GetInletLineLabel3().Text = UiStrings.ThirdLineText()
                GetOutletHeaderLabel().Text = UiStrings.OutletHeaderText()
                GetOutletLineLabel2().Text = UiStrings.SecondLineText()
                GetOutletLineLabel3().Text = UiStrings.ThirdLineText()
            End If
            ' Example with three stages: stage 2 gets an inlet from stage 1 and an outlet to stage
            ' 3. Stage 1 keeps the plain inlet header and stage 3 keeps the plain outlet header.
            If (Drag_Drop.N_PS > 1) Then
                If CInt(GetLabel253().Text) = 1 Then
                    GetInletHeaderLabel().Text = UiStrings.InletHeaderText()
                    GetInletLineLabel2().Text = UiStrings.SecondLineText()
                    GetInletLineLabel3().Text = UiStrings.ThirdLineText()
                End If
                If (CInt(GetLabel253().Text) = Drag_Drop.N_PS) Then
                    GetOutletHeaderLabel().Text = UiStrings.OutletHeaderText()
                    GetOutletLineLabel2().Text = UiStrings.SecondLineText()
                    GetOutletLineLabel3().Text = UiStrings.ThirdLineText()
                End If
                If (CInt(GetLabel253().Text) < Drag_Drop.N_PS) Then
                    GetOutletHeaderLabel().Text = UiStrings.ToNextStagePrefix() & CStr(CInt(GetLabel253().Text) + 1)
                    GetOutletLineLabel2().Text = UiStrings.EmptyMarker()
                    GetOutletLineLabel3().Text = UiStrings.EmptyMarker()
                End If
                If (CInt(GetLabel253().Text) > 1) Then
                    GetInletHeaderLabel().Text = UiStrings.FromPreviousStagePrefix() & CStr(CInt(GetLabel253().Text) - 1)
                    GetInletLineLabel2().Text = UiStrings.EmptyMarker()
                    GetInletLineLabel3().Text = UiStrings.EmptyMarker()
                End If
            End If
            Drag_Drop.Copy_Data_Process_Scheme()
        End If
    End Sub
    Private Sub InvokeJEAction(ByVal xa As Object, ByVal xb As System.EventArgs)
        CalculationModule.RunCalculation()
    End Sub
    Private Sub InvokeJDAction(ByVal xa As Object, ByVal xb As System.EventArgs)
        CalculationModule.RunParameterSweep()
    End Sub
End Class
End Namespace
