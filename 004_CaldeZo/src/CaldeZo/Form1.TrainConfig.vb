Imports Analysis
Imports AppText
Imports System.IO
Imports System.Byte
Imports System.ComponentModel
Imports System.Math
Imports System.Management
Imports System.Data
Imports System.Data.OleDb


Namespace CaldeZo
Partial Public Class Form1
    Inherits Form

    Public activeTextBox As TextBox

    Private Sub UnlockConfigClick(ByVal sender As Object, ByVal e As EventArgs) Handles Move_up_FF.Click
        Drag_Drop.unlock_conf()

        Dim checkBoxControl As CheckBox
        Dim connected As Boolean
        checkBoxControl = CheckBox10
        connected = checkBoxControl.Checked
    End Sub

    Private Sub LockConfigClick(ByVal sender As Object, ByVal e As EventArgs) Handles Move_down_FF.Click
        Drag_Drop.lock_conf()
    End Sub

    Private Sub ResetConfigClick(ByVal sender As Object, ByVal e As EventArgs) Handles Up_down_FF.Click
        Drag_Drop.reset_conf()
    End Sub

    Private Sub AddEmDolClick(ByVal sender As Object, ByVal e As EventArgs) Handles EMOTORDOLToolStripMenuItem.Click
        Drag_Drop.add_em_dol()
    End Sub

    Private Sub AddEmVfdClick(ByVal sender As Object, ByVal e As EventArgs) Handles EmVariableSpeedMenuItem.Click
        Drag_Drop.add_em_vfd()
    End Sub

    Private Sub AddStClick(ByVal sender As Object, ByVal e As EventArgs) Handles SteamTurbineMenuItem1.Click
        Drag_Drop.add_st()
    End Sub

    Private Sub AddGtClick(ByVal sender As Object, ByVal e As EventArgs) Handles GasTurbineMenuItem3.Click
        Drag_Drop.add_gt()
    End Sub

    Private Sub AddDcClick(ByVal sender As Object, ByVal e As EventArgs) Handles DIRECTCOUPLINGToolStripMenuItem.Click
        Drag_Drop.add_dc()
    End Sub

    Private Sub AddGbClick(ByVal sender As Object, ByVal e As EventArgs) Handles GEARBOXToolStripMenuItem.Click
        Drag_Drop.add_gb()
    End Sub

    Private Sub AddPipelinerClick(ByVal sender As Object, ByVal e As EventArgs) Handles PipelineRunnerMenuItem.Click
        Drag_Drop.add_pipeliner()
    End Sub

    Private Sub AddCc1InlineClick(ByVal sender As Object, ByVal e As EventArgs) Handles INLINEENDDRIVEToolStripMenuItem.Click
        Drag_Drop.add_cc1_inline()
    End Sub
    Private Sub AddCc1InlineDtClick(ByVal sender As Object, ByVal e As EventArgs) Handles INLINEDRIVETHROUGHToolStripMenuItem.Click
        Drag_Drop.add_cc1_inline_dt()
    End Sub


    Private Sub ClickNoActionOne(ByVal sender As Object, ByVal e As EventArgs)
    End Sub
    Private Sub ClickNoActionTwo(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub AddCc2InlineClick(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem5.Click
        Drag_Drop.add_cc2_inline()
    End Sub
    Private Sub AddCc2InlineDtClick(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem3.Click
        Drag_Drop.add_cc2_inline_dt()
    End Sub

    Private Sub AddCc3InlineClick(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem9.Click
        Drag_Drop.add_cc3_inline()
    End Sub
    Private Sub AddCc3InlineDtClick(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem7.Click
        Drag_Drop.add_cc3_inline_dt()
    End Sub

    Private Sub AddCc4InlineClick(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem13.Click
        Drag_Drop.add_cc4_inline()
    End Sub

    Private Sub FlagInvalidLabelOne(ByVal sender As Object, ByVal e As EventArgs)
        activeTextBox = sender
        Dim output_double As Double

        If Double.TryParse(activeTextBox.Text, output_double) Then
        Else
            TextBox61.Text = AppText.UiStrings.DefaultEntryText()
            activeTextBox.Focus()
        End If
    End Sub

    Private Sub FlagInvalidLabelTwo(ByVal sender As Object, ByVal e As EventArgs)
        activeTextBox = sender
        Dim output_double As Double
        If Double.TryParse(activeTextBox.Text, output_double) Then
        Else
            TextBox60.Text = AppText.UiStrings.DefaultEntryText()
            activeTextBox.Focus()
        End If

    End Sub


    Private Sub ResetInvalidFieldNotIndexOne(ByVal sender As Object, ByVal e As EventArgs)
        If (Me.ComboBox4.SelectedIndex <> 1) Then
            activeTextBox = DirectCast(sender, TextBox)
            Dim output_double As Double
            If Double.TryParse(activeTextBox.Text, output_double) Then
            Else
                activeTextBox.Text = AppText.UiStrings.DefaultEntryText()
                activeTextBox.[Select](0, 1)
                activeTextBox.Focus()
            End If
        End If
    End Sub

    Private Sub ResetInvalidField(ByVal sender As Object, ByVal e As EventArgs)
        activeTextBox = sender
        Dim output_double As Double
        If Double.TryParse(activeTextBox.Text, output_double) Then
        Else
            activeTextBox.Text = AppText.UiStrings.DefaultEntryText()
            activeTextBox.[Select](0, 1)
            activeTextBox.Focus()
        End If
    End Sub

    Private Sub CalculateTrendResults(ByVal sender As Object, ByVal e As EventArgs) Handles TankHeightTextBox.Leave, TankDiameterTextBox.Leave, TankVolumeTextBox.Leave
        activeTextBox = sender
        Dim output_double As Double
        Dim tank_height As Double
        Dim tank_vol As Double
        Dim tank_diameter As Double
        Dim shell_inputs() As Double
        Dim volume_ As Double
        Dim filltank_ As Double
        If Double.TryParse(activeTextBox.Text, output_double) Then
            shell_inputs = New Double(21) {}

            shell_inputs(1) = ShellInputTextBox1.Text
            shell_inputs(2) = ShellInputTextBox2.Text
            shell_inputs(3) = ShellInputTextBox3.Text
            shell_inputs(4) = ShellInputTextBox4.Text
            shell_inputs(5) = ShellInputTextBox5.Text
            shell_inputs(6) = ShellInputTextBox6.Text
            shell_inputs(7) = ShellInputTextBox7.Text
            shell_inputs(8) = ShellInputTextBox8.Text
            shell_inputs(9) = ShellInputTextBox9.Text
            shell_inputs(10) = ShellInputTextBox10.Text
            shell_inputs(11) = ShellInputTextBox11.Text
            shell_inputs(12) = ShellInputTextBox12.Text
            shell_inputs(13) = ShellInputTextBox13.Text
            shell_inputs(14) = ShellInputTextBox14.Text
            shell_inputs(15) = ShellInputTextBox15.Text
            shell_inputs(16) = ShellInputTextBox16.Text
            shell_inputs(17) = ShellInputTextBox17.Text
            shell_inputs(18) = ShellInputTextBox18.Text
            shell_inputs(19) = ShellInputTextBox19.Text
            shell_inputs(20) = ShellInputTextBox20.Text
            shell_inputs(21) = ShellInputTextBox21.Text
            If TankHeightTextBox.Text <> AppText.UiStrings.BlankText() Then
                tank_height = TankHeightTextBox.Text
            End If
            If TankDiameterTextBox.Text <> AppText.UiStrings.BlankText() Then
                tank_diameter = TankDiameterTextBox.Text
            End If
            If TankVolumeTextBox.Text <> AppText.UiStrings.BlankText() Then
                volume_ = TankVolumeTextBox.Text
            End If
            Analysis.CompressorSolver.SubAuto(tank_height, tank_diameter, shell_inputs(1))
            Analysis.CompressorSolver.Dotpx(tank_height, tank_diameter, tank_vol, shell_inputs(1))
            Analysis.CompressorSolver.SubAuto(tank_height, tank_diameter, shell_inputs(1))
            Analysis.CompressorSolver.Dotpx(tank_height, tank_diameter, tank_vol, shell_inputs(1))
            filltank_ = volume_ / tank_vol
            ToolTip1.Show(AppText.UiStrings.ResultPrefixText() + Format(filltank_, AppText.UiStrings.NumberFormat()) + AppText.UiStrings.ResultSuffixText(), TankVolumeTextBox, 5000)
        End If
    End Sub

    Private Sub ResetFieldNotIndexThree(ByVal sender As Object, ByVal e As EventArgs)
        If (Me.ComboBox4.SelectedIndex <> 3) Then
            activeTextBox = DirectCast(sender, TextBox)
            Dim output_double As Double
            If Double.TryParse(activeTextBox.Text, output_double) Then
            Else
                activeTextBox.Text = AppText.UiStrings.DefaultEntryText()
                activeTextBox.[Select](0, 1)
                activeTextBox.Focus()
            End If
        End If
    End Sub
    Private Sub ResetFieldNotIndexTwo(ByVal sender As Object, ByVal e As EventArgs)
        If (Me.ComboBox4.SelectedIndex <> 2) Then
            activeTextBox = DirectCast(sender, TextBox)
            Dim output_double As Double
            If Double.TryParse(activeTextBox.Text, output_double) Then
            Else
                activeTextBox.Text = AppText.UiStrings.DefaultEntryText()
                activeTextBox.[Select](0, 1)
                activeTextBox.Focus()
            End If
        End If
    End Sub

    Private Sub ResetFieldSimple(ByVal sender As Object, ByVal e As EventArgs)
        activeTextBox = sender
        Dim output_double As Double
        If Double.TryParse(activeTextBox.Text, output_double) Then
        Else
            activeTextBox.Text = AppText.UiStrings.DefaultEntryText()
            activeTextBox.[Select](0, 1)
            activeTextBox.Focus()
        End If
    End Sub

    Private Sub ResetFieldNotIndexZero(ByVal sender As Object, ByVal e As EventArgs)
        If (Me.ComboBox4.SelectedIndex <> 0) Then
            activeTextBox = DirectCast(sender, TextBox)
            Dim output_double As Double
            If Double.TryParse(activeTextBox.Text, output_double) Then
            Else
                activeTextBox.Text = AppText.UiStrings.DefaultEntryText()
                activeTextBox.[Select](0, 1)
                activeTextBox.Focus()
            End If
        End If
    End Sub

    Private Sub ValidateAndFormatField(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox9.Leave
        activeTextBox = sender
        Dim output_double As Double
        If Double.TryParse(activeTextBox.Text, output_double) Then
            ltbx_feet_inches_total.Text = Format(CDbl(TextBox9.Text), AppText.UiStrings.NumberFormat())
        Else
            activeTextBox.Text = AppText.UiStrings.DefaultEntryText()
            activeTextBox.[Select](0, 1)
            activeTextBox.Focus()
        End If
    End Sub

    Private Sub UpdateStatusOne(ByVal sender As Object, ByVal e As EventArgs) Handles IP_CONTROL.Click
        Confirm_Control.Checked = False
        If (Me.IP_CONTROL.Checked = True) Then
            TextBox177.Text = 2
        Else
            TextBox177.Text = 1
        End If

    End Sub
    Private Sub UpdateStatusTwo(ByVal sender As Object, ByVal e As EventArgs) Handles DP_CONTROL.Click
        Confirm_Control.Checked = False
        If (Me.DP_CONTROL.Checked = True) Then
            TextBox176.Text = 2
        Else
            TextBox176.Text = 1
        End If
    End Sub
    Private Sub UpdateStatusThree(ByVal sender As Object, ByVal e As EventArgs) Handles FL_CONTROL.Click
        Confirm_Control.Checked = False
        If (Me.FL_CONTROL.Checked = True) Then
            TextBox175.Text = 2
        Else
            TextBox175.Text = 1
        End If
    End Sub

    Private Sub UpdateSummaryText(ByVal sender As Object, ByVal e As EventArgs) Handles Confirm_Control.Click
        If (Me.Confirm_Control.Checked = True) Then
            SummaryTextBox.Text = TextBox119.Text & TextBox136.Text & SummaryPartTextBox3.Text & SummaryPartTextBox4.Text & SummaryPartTextBox5.Text & SummaryPartTextBox6.Text & TextBox177.Text & TextBox176.Text & TextBox175.Text
        End If
    End Sub

    Private Sub SplitDigitsIntoFields(ByVal sender As Object, ByVal e As EventArgs) Handles CodeTextBox.TextChanged
        Dim digit1, digit2, digit3, digit4, digit5, digit6, digit7, digit8, digit9 As Integer
        Dim code As Long = If(CodeTextBox.Text = AppText.UiStrings.BlankText(), 0, Convert.ToInt64(CodeTextBox.Text))
        If Analysis.FormWorkflow.WorkflowState <> 2 AndAlso CodeTextBox.Text <> AppText.UiStrings.BlankText() AndAlso code >= 100000000 Then
            digit1 = CInt(Fix(code / 100000000))
            digit2 = CInt(Fix(code / 10000000 - digit1 * 10))
            digit3 = CInt(Fix(code / 1000000 - digit1 * 100 - digit2 * 10))
            digit4 = CInt(Fix(code / 100000 - digit1 * 1000 - digit2 * 100 - digit3 * 10))
            digit5 = CInt(Fix(code / 10000 - digit1 * 10000 - digit2 * 1000 - digit3 * 100 - digit4 * 10))
            digit6 = CInt(Fix(code / 1000 - digit1 * 100000 - digit2 * 10000 - digit3 * 1000 - digit4 * 100 - digit5 * 10))
            digit7 = CInt(Fix(code / 100 - digit1 * 1000000 - digit2 * 100000 - digit3 * 10000 - digit4 * 1000 - digit5 * 100 - digit6 * 10))
            digit8 = CInt(Fix(code / 10 - digit1 * 10000000 - digit2 * 1000000 - digit3 * 100000 - digit4 * 10000 - digit5 * 1000 - digit6 * 100 - digit7 * 10))
            digit9 = CInt(Fix(code / 1 - digit1 * 100000000 - digit2 * 10000000 - digit3 * 1000000 - digit4 * 100000 - digit5 * 10000 - digit6 * 1000 - digit7 * 100 - digit8 * 10))
            DigitTextBox1.Text = CStr(digit1)
            DigitTextBox2.Text = CStr(digit2)
            DigitTextBox3.Text = CStr(digit3)
            DigitTextBox4.Text = CStr(digit4)
            DigitTextBox5.Text = CStr(digit5)
            DigitTextBox6.Text = CStr(digit6)
            TextBox174.Text = CStr(digit7)
            TextBox173.Text = CStr(digit8)
            TextBox172.Text = CStr(digit9)
        End If
    End Sub

    Private Sub ShowContextMenuEnablement(ByVal sender As Object, ByVal e As MouseEventArgs) Handles SummaryTextBox.MouseDown
        If e.Button = MouseButtons.Right Then
            IP_CONTROL.Enabled = True
            Dim rowIndex As Integer
            For rowIndex = 0 To CInt(DataGridView3(22, 1).Value)
                If TrendGrid(11, rowIndex).Value = AppText.UiStrings.IpSectionKey() Then
                    IP_CONTROL.Enabled = False
                End If
            Next
            DP_CONTROL.Enabled = True
            For rowIndex = 0 To CInt(DataGridView3(22, 1).Value)
                If TrendGrid(11, rowIndex).Value = AppText.UiStrings.DpSectionKey() Then
                    DP_CONTROL.Enabled = False
                End If
            Next
            FL_CONTROL.Enabled = True
            For rowIndex = 0 To CInt(DataGridView3(22, 1).Value)
                If TrendGrid(11, rowIndex).Value = AppText.UiStrings.FlSectionKey() Then
                    FL_CONTROL.Enabled = False
                End If
            Next
            Confirm_Control.Enabled = True
            If Not IP_CONTROL.Enabled And Not DP_CONTROL.Enabled And Not FL_CONTROL.Enabled Then
                Confirm_Control.Enabled = False
            End If
        End If
    End Sub


    Private Sub DispatchFirstRowAction(ByVal sender As Object, ByVal e As EventArgs) Handles DigitTextBox1.TextChanged

        If (DigitTextBox1.Text = 1) Then
            Drag_Drop.add_em_dol()
        End If
        If (DigitTextBox1.Text = 2) Then
            Drag_Drop.add_em_vfd()
        End If
        If (DigitTextBox1.Text = 3) Then
            Drag_Drop.add_st()
        End If
        If (DigitTextBox1.Text = 4) Then
            Drag_Drop.add_gt()
        End If
        If (DigitTextBox1.Text = 5) Then
            Drag_Drop.reset_conf()
        End If
    End Sub


    Private Sub DispatchSecondRowAction(ByVal sender As Object, ByVal e As EventArgs) Handles DigitTextBox2.TextChanged

        If (DigitTextBox2.Text = 1) Then
            Drag_Drop.add_dc()
        End If
        If (DigitTextBox2.Text = 2) Then
            Drag_Drop.add_gb()
        End If
        If (DigitTextBox2.Text = 5) Then
            Drag_Drop.reset_conf()
        End If

    End Sub

    Private Sub DispatchThirdRowAction(ByVal sender As Object, ByVal e As EventArgs) Handles DigitTextBox3.TextChanged
        If (DigitTextBox3.Text = 1) Then
            Drag_Drop.add_cc1_inline_dt()
        End If
        If (DigitTextBox3.Text = 3) Then
            Drag_Drop.add_cc1_inline()
        End If
        If (DigitTextBox3.Text = 6) Then
            Drag_Drop.add_pipeliner()
        End If

    End Sub

    Private Sub DispatchFourthRowAction(ByVal sender As Object, ByVal e As EventArgs) Handles DigitTextBox4.TextChanged
        If (DigitTextBox4.Text = 1) Then
            Drag_Drop.add_cc2_inline_dt()
        End If
        If (DigitTextBox4.Text = 3) Then
            Drag_Drop.add_cc2_inline()
        End If
    End Sub

    Private Sub DispatchFifthRowAction(ByVal sender As Object, ByVal e As EventArgs) Handles DigitTextBox5.TextChanged
        If (DigitTextBox5.Text = 1) Then
            Drag_Drop.add_cc3_inline_dt()
        End If
        If (DigitTextBox5.Text = 3) Then
            Drag_Drop.add_cc3_inline()
        End If
    End Sub

    Private Sub DispatchSixthRowAction(ByVal sender As Object, ByVal e As EventArgs) Handles DigitTextBox6.TextChanged
        If (DigitTextBox6.Text = 3) Then
            Drag_Drop.add_cc4_inline()
        End If
    End Sub

    Private Sub ToggleVisibilityOfPanel(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox15.CheckedChanged
        If (Me.CheckBox15.Checked = True) Then
            DataGridView15.Visible = True
        Else
            DataGridView15.Visible = False
        End If

    End Sub

    Private Sub MoveTabToFront(ByVal sender As Object, ByVal e As EventArgs)
        Me.Tab.SelectedIndex = 9
        TabControl3.TabPages.Remove(TabPage23)
        TabControl3.TabPages.Remove(TabPage25)
        TabControl3.TabPages.Insert(0, TabPage23)
    End Sub

    Private Sub SelectTabEleven(ByVal sender As Object, ByVal e As EventArgs)
        Me.Tab.SelectedIndex = 11
    End Sub

    Private Sub ToggleInputReadOnly(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox3.CheckedChanged
        If (Me.CheckBox3.Checked = True) Then
            TextBox137.ReadOnly = False
            TextBox138.ReadOnly = False
            TextBox139.ReadOnly = False
            TextBox140.ReadOnly = False
            TextBox141.ReadOnly = False
            TextBox142.ReadOnly = False
            TextBox143.ReadOnly = False
            TextBox144.ReadOnly = False
            TextBox145.ReadOnly = False
            TextBox146.ReadOnly = False
            TextBox147.ReadOnly = False
            TextBox148.ReadOnly = False
            TextBox149.ReadOnly = False
            TextBox150.ReadOnly = False
            TextBox151.ReadOnly = False
            TextBox152.ReadOnly = False
            TextBox153.ReadOnly = False
            TextBox154.ReadOnly = False
            TextBox155.ReadOnly = False
            ExpTextBox20.ReadOnly = False
            ExpTextBox21.ReadOnly = False
            ExpTextBox22.ReadOnly = False
        End If
        If (Me.CheckBox3.Checked = False) Then
            TextBox137.ReadOnly = True
            TextBox138.ReadOnly = True
            TextBox139.ReadOnly = True
            TextBox140.ReadOnly = True
            TextBox141.ReadOnly = True
            TextBox142.ReadOnly = True
            TextBox143.ReadOnly = True
            TextBox144.ReadOnly = True
            TextBox145.ReadOnly = True
            TextBox146.ReadOnly = True
            TextBox147.ReadOnly = True
            TextBox148.ReadOnly = True
            TextBox149.ReadOnly = True
            TextBox150.ReadOnly = True
            TextBox151.ReadOnly = True
            TextBox152.ReadOnly = True
            TextBox153.ReadOnly = True
            TextBox154.ReadOnly = True
            TextBox155.ReadOnly = True
            ExpTextBox20.ReadOnly = True
            ExpTextBox21.ReadOnly = True
            ExpTextBox22.ReadOnly = True
        End If
    End Sub

    Private Sub ClickNoActionThree(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub CheckRowCount(ByVal sender As Object, ByVal e As EventArgs)
        Dim rowCount As Integer

        rowCount = DataGridView16.Rows.Count
    End Sub


    Private Sub ClickNoActionFour(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub ClickPrimaryAndDetailButton(ByVal sender As Object, ByVal e As EventArgs) Handles EmFixedSpeedMenuItem.Click
        EmotorDolToolStripMenuItem.PerformClick()
        If DetailButton.Visible Then
            DetailButton.PerformClick()
        End If
    End Sub

    Private Sub ClickSecondaryAndDetailButton(ByVal sender As Object, ByVal e As EventArgs)
        EmVariableSpeedMenuItem.PerformClick()
        If DetailButton.Visible Then
            DetailButton.PerformClick()
        End If
    End Sub

    Private Sub ClickTertiaryAndDetailButton(ByVal sender As Object, ByVal e As EventArgs) Handles PipelineTypeMenuItem.Click
        PipelineRunnerMenuItem.PerformClick()
        If DetailButton.Visible Then
            DetailButton.PerformClick()
        End If
    End Sub

    Private Sub SyncModeButtonsA(ByVal sender As Object, ByVal e As EventArgs)
        If GEARBOXToolStripMenuItem.Checked Then
            GEARBOXToolStripMenuItem.PerformClick()
        End If
        If Not GEARBOXToolStripMenuItem.Checked Then
            DIRECTCOUPLINGToolStripMenuItem.PerformClick()
        End If
        If DetailButton.Visible Then
            DetailButton.PerformClick()
        End If
    End Sub

    Private Sub SyncModeButtonsB(ByVal sender As Object, ByVal e As EventArgs)
        If GEARBOXToolStripMenuItem.Checked Then
            GEARBOXToolStripMenuItem.PerformClick()
        End If
        If Not GEARBOXToolStripMenuItem.Checked Then
            DIRECTCOUPLINGToolStripMenuItem.PerformClick()
        End If
        If DetailButton.Visible Then
            DetailButton.PerformClick()
        End If
    End Sub

    Private Sub ClickQuaternaryAndDetailButton(ByVal sender As Object, ByVal e As EventArgs) Handles StraightThroughMenuItem.Click
        InlineEndDriveToolStripMenuItem.PerformClick()
        If DetailButton.Visible Then
            DetailButton.PerformClick()
        End If
    End Sub

    Private Sub UpdateCellLabelsOnCellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView16.CellClick
        If e.ColumnIndex = 1 And e.RowIndex = 2 Then
            Label363.Text = CStr(DataGridView16(1, 2).Value)
        End If
        If e.ColumnIndex = 1 And e.RowIndex = 4 Then
            Label364.Text = CStr(DataGridView16(1, 4).Value)
        End If
    End Sub

    Private Sub HandleKeyDownNoOp(ByVal sender As Object, ByVal e As KeyEventArgs)
        Dim cmbx_index As Integer
        cmbx_index = 22
    End Sub

    Private Sub BuildComboColumnData(ByVal sender As Object, ByVal e As EventArgs)
        Dim table As DataTable
        Dim n_col As DataGridViewComboBoxColumn

        table = New DataTable
        table.Columns.Add(AppText.UiStrings.ComboColumnName())
        table.Rows.Add(AppText.UiStrings.ComboFirstItem())
        table.Rows.Add(AppText.UiStrings.ComboSecondItem())

        n_col = New DataGridViewComboBoxColumn
        n_col.DataPropertyName = AppText.UiStrings.ComboColumnName()

        n_col.Items.Add(AppText.UiStrings.ComboFirstItem())
        n_col.Items.Add(AppText.UiStrings.ComboSecondItem())
    End Sub

    Private Sub ShowReportWindow(ByVal sender As Object, ByVal e As EventArgs) Handles PerformanceSummaryToolStripMenuItem.Click
        My.Forms.ReportForm.Show()
    End Sub

    Private Sub ExitAndCleanUp(ByVal sender As Object, ByVal e As EventArgs) Handles ExitToolStripMenuItem.Click
        If Analysis.CompressorSolver.ViewMode = 0 Then
            Dim myvar As String
            If IO.File.Exists(Analysis.CompressorSolver.ModelVersion & AppText.UiStrings.SectionLogFilePart() & Drag_Drop.C_PS) Then
                myvar = MsgBox(AppText.UiStrings.ConfirmExitWithLogText(), (vbYesNo), AppText.UiStrings.MessageTitle())
            Else
                myvar = MsgBox(AppText.UiStrings.ConfirmExitText(), (vbYesNo), AppText.UiStrings.MessageTitle())
            End If

            If myvar = 7 Then
                Exit Sub
            Else
                Analysis.CompressorSolver.SectionTypes(Drag_Drop.C_PS) = 0
                If Analysis.CompressorSolver.SectionTypes(Drag_Drop.C_PS) = 1 Then
                    TreeView1.Nodes(AppText.UiStrings.TreeNodeKey()).Nodes(AppText.UiStrings.DefaultEntryText()).ForeColor = Color.DarkGreen
                    SolvedLabel.Text = AppText.UiStrings.LogEnabledText()
                Else
                    TreeView1.Nodes(AppText.UiStrings.TreeNodeKey()).Nodes(AppText.UiStrings.DefaultEntryText()).ForeColor = Control.DefaultForeColor
                    SolvedLabel.Text = AppText.UiStrings.LogDisabledText()
                End If
            End If
        End If

        expbutton2.PerformClick()

        If tblpnlcombo1.SelectedIndex = 0 Then
            WindowState = FormWindowState.Minimized
            Analysis.ActionRunner.ExitKeepingFiles()
            Me.expbutton2.PerformClick()
        Else
            If Analysis.CompressorSolver.ViewMode <> 0 Then
                Analysis.CompressorSolver.ViewMode = 0
            End If
            IO.File.Delete(Analysis.CompressorSolver.ModelVersion & AppText.UiStrings.TempFileOne())
            IO.File.Delete(Analysis.CompressorSolver.ModelVersion & AppText.UiStrings.TempFileTwo())
            WindowState = FormWindowState.Minimized
            Analysis.ActionRunner.ExitAfterCleanup()
        End If
    End Sub

    Private Sub ClearGridRows(ByVal sender As Object, ByVal e As EventArgs) Handles DELETEToolStripMenuItem.Click
        TextBox262.Text = "0"
        DataGridView20.Rows.Clear()
        DataGridView21.Rows.Clear()
        Dim count1 As Int32
        count1 = 1
        Do
            DataGridView21.Rows.Add()
            count1 = count1 + 1
        Loop While count1 <= 2000
    End Sub

    Private Sub ResetAndRunProcess(ByVal sender As Object, ByVal e As EventArgs)
        TextBox262.Text = "0"
        DataGridView20.Rows.Clear()
        Try
            Analysis.ActionRunner.RunProcess()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CopyGridToClipboard(ByVal sender As Object, ByVal e As EventArgs) Handles COPYToolStripMenuItem.Click
        TextBox262.Text = "0"
        DataGridView20.Rows.Clear()
        Try
            Clipboard.SetDataObject(DataGridView21.GetClipboardContent)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ClearSelectedCells(ByVal sender As Object, ByVal e As EventArgs) Handles CLEARToolStripMenuItem.Click
        TextBox262.Text = "0"
        DataGridView20.Rows.Clear()

        Dim cell As Object

        For Each cell In DataGridView21.SelectedCells
            cell.Value = AppText.UiStrings.BlankText()
        Next
    End Sub

    Private Sub CopyAndClearSelectedCells(ByVal sender As Object, ByVal e As EventArgs) Handles CUTToolStripMenuItem.Click
        TextBox262.Text = "0"
        DataGridView20.Rows.Clear()

        Try
            Clipboard.SetDataObject(DataGridView21.GetClipboardContent)
        Catch ex As Exception

        End Try
        Dim cell As Object
        For Each cell In DataGridView21.SelectedCells
            cell.Value = AppText.UiStrings.BlankText()
        Next

    End Sub
End Class
End Namespace
