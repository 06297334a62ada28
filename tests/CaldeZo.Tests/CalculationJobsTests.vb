Imports Xunit
Imports CaldeZo
Imports AppText

''' <summary>
''' The calculation jobs of the main form, each started from its menu item or control
''' as the program joins it.
''' </summary>
Public Class CalculationJobsTests

    Private Shared Function Shown() As Form1
        Dim f = Global.My.MyProject.Forms.Form1
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>The driver, coupling and driven menus write the code and count the stages.</summary>
    <Fact>
    Public Sub ConfigurationMenus_WriteTheCodeAndCountTheStages()
        Dim f = Shown()
        Drag_Drop.reset_conf()
        f.EMOTORDOLToolStripMenuItem.PerformClick()
        f.GEARBOXToolStripMenuItem.PerformClick()
        f.INLINEDRIVETHROUGHToolStripMenuItem.PerformClick()
        f.ToolStripMenuItem5.PerformClick()

        Assert.Equal(2, Drag_Drop.N_PS)
        Assert.StartsWith("121355", f.SummaryTextBox.Text)
        Assert.Equal({"1", "2"}, f.TreeView2.Nodes(UiStrings.RootNodeKey()).Nodes.Cast(Of TreeNode).Select(Function(n) n.Name).ToArray())
    End Sub

    ''' <summary>
    ''' A code typed as digits replays the menu choices (a gas-turbine code, beyond Integer);
    ''' the control-element items set digits 7-9 and Confirm joins the nine fields. An empty code
    ''' box is skipped. The right-click menu offers the elements the sections do not have yet.
    ''' </summary>
    <Fact>
    Public Sub CodeDigits_ReplayTheChoices_AndConfirmJoinsThem()
        Dim f = Shown()
        Drag_Drop.reset_conf()
        f.CodeTextBox.Text = "411355111"
        Assert.Equal("4", f.TextBox119.Text)
        Assert.Equal("1", f.TextBox136.Text)
        Assert.Equal(2, Drag_Drop.N_PS)
        Assert.Equal({"1", "1", "1"}, {f.TextBox174.Text, f.TextBox173.Text, f.TextBox172.Text})

        f.IP_CONTROL.PerformClick()
        f.Confirm_Control.PerformClick()
        Assert.Equal("2", f.TextBox177.Text)
        Assert.StartsWith("4113552", f.SummaryTextBox.Text)

        f.CodeTextBox.Text = ""
        Assert.Equal("4", f.DigitTextBox1.Text)

        ' A right click on the code offers only the control elements the trend grid's sections lack.
        f.DataGridView3(22, 1).Value = 0
        f.TrendGrid.Rows.Insert(0, 1)
        f.TrendGrid(11, 0).Value = UiStrings.IpSectionKey()
        GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(
            f.SummaryTextBox, {New MouseEventArgs(MouseButtons.Right, 1, 2, 2, 0)})
        Assert.Equal({False, True, True, True}, {f.IP_CONTROL.Enabled, f.DP_CONTROL.Enabled, f.FL_CONTROL.Enabled, f.Confirm_Control.Enabled})
        f.TrendGrid.Rows.RemoveAt(0)
    End Sub

    ''' <summary>Processing the selected scheme fills the result labels from its scheme_search row.</summary>
    <Fact>
    Public Sub ProcessScheme_FillsTheResultLabelsFromTheSchemeTable()
        Dim f = Shown()
        Drag_Drop.reset_conf()
        f.INLINEENDDRIVEToolStripMenuItem.PerformClick()
        f.TreeView_Scheme.Nodes.Clear()
        f.TreeView_Scheme.SelectedNode = f.TreeView_Scheme.Nodes.Add("1", "S1")
        f.N_CONFIGURATION.Rows.Add(2)
        f.scheme_search.Rows.Clear()
        f.scheme_search.Rows.Add("S1", 7, 2, 3, 4, 5, 0, 10, 8, 0, 0, 0, 12)

        f.processMenuItem.PerformClick()

        Assert.Equal({"2", "3", "10", "8", "12", "7", "4", "5", "10"},
                     {f.lblNP1.Text, f.lblVP1.Text, f.lblVP1b.Text, f.lblP11.Text, f.lblP2.Text, f.lblVP12.Text, f.lblP12.Text, f.lblNP1b.Text, f.lblNP12.Text})
    End Sub

    ''' <summary>
    ''' The main form as the program starts, with the base case's values typed into its cells: the
    ''' line (diameter 0.5 m, length 100 m, pressure 5 + 0.1 MPa, methane) in its Dg row and its
    ''' normal flow 100 m3/s in its el row; LB1 holds the temperature, 288.15 K.
    ''' </summary>
    Private Shared Function WithBaseCase() As Form1
        Global.My.MyProject.Forms.Form1 = Nothing
        Dim f = Shown()
        f.Dg(0, 0).Value = 0.5 : f.Dg(2, 0).Value = 100 : f.Dg(4, 0).Value = 5 : f.Dg(5, 0).Value = 0.1 : f.Dg(15, 0).Value = 100
        f.el(7, 0).Value = 100
        f.LB1.Text = "288.15"
        Return f
    End Function

    ''' <summary>Runs action while a timer answers each modal dialog it opens: text into its first text box, then Enter (or Esc).</summary>
    Private Shared Function Answer(action As Action, Optional text As String = Nothing, Optional cancel As Boolean = False) As Integer
        Dim before = Application.OpenForms.Cast(Of Form)().ToList()
        Dim count = 0
        Dim t As New Timer() With {.Interval = 200}
        AddHandler t.Tick,
            Sub()
                For Each d In Application.OpenForms.Cast(Of Form)().Where(Function(x) Not before.Contains(x) AndAlso x.Modal).ToList()
                    count += 1
                    Dim box = AllControls(d).OfType(Of TextBox)().FirstOrDefault()
                    If text IsNot Nothing AndAlso box IsNot Nothing Then box.Text = text
                    GetType(Form).GetMethod("ProcessDialogKey", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(d, {If(cancel, Keys.Escape, Keys.Enter)})
                Next
            End Sub
        t.Start()
        action()
        t.Stop()
        t.Dispose()
        Return count
    End Function

    ''' <summary>
    ''' Solve: Run on the case menu calculates the case through the engine and shows the
    ''' line results (actual flow, velocity, volume and fill share) in the labels and the chart.
    ''' </summary>
    <Fact>
    Public Sub Solve_ShowsTheCaseResultsInTheLabelsAndTheChart()
        Dim f = WithBaseCase()
        f.Chart1.Series.Clear()
        f.US.Text = "0"
        f.ComboBox1.SelectedIndex = 0
        ' Without the map point the series stays empty, and the next run still plots the case.
        f.LH1b.Checked = False
        f.RunToolStripMenuItem.PerformClick()
        Assert.Empty(f.Chart1.Series.Single().Points)
        f.LH1b.Checked = True
        f.RunToolStripMenuItem.PerformClick()

        ' qRes = 100 * 0.101325 * 288.15 / (5.1 * 273.15) = 2.096; area 0.19635 m2; volume 19.635 m3.
        Assert.Equal("2.1", f.LR1.Text)
        Assert.Equal("10.7", f.LR3.Text)
        Assert.Equal("19.6350", f.LR5.Text)
        Assert.Equal("10.67", f.UA.Text)
        Assert.Equal("1", f.US.Text)
        Assert.Equal(0, f.Combo10.SelectedIndex)
        ' The case's point on the map: pressure against line volume.
        Dim point = f.Chart1.Series.Single().Points.Single()
        Assert.Equal({5.1, 19.635}, {point.XValue, point.YValues(0)})
    End Sub

    ''' <summary>
    ''' The history button stores the calculation time picked in the date dialog with the
    ''' current inputs; picking that entry in the history list brings the inputs back.
    ''' </summary>
    <Fact>
    Public Sub History_StoresAndReloadsTheInputs()
        Dim f = WithBaseCase()
        f.LP2.Text = "5"
        f.Tab.SelectedTab = f.TabPage2
        Application.DoEvents()
        Assert.Equal(1, Answer(Sub() f.Button5.PerformClick()))
        Dim row = f.DStat.Rows.Count - 1
        Assert.Equal("5", CStr(f.DStat(2, row).Value))
        Assert.Equal(0.5, CDbl(f.DStat(11, row).Value))

        f.LP2.Text = "9"
        f.Comb1.SelectedIndex = row
        Assert.Equal("5", f.LP2.Text)
        Assert.Equal("0.5", f.TB1.Text)
    End Sub

    ''' <summary>The sweep calculates every combination of the three ranges into the results table.</summary>
    <Fact>
    Public Sub Sweep_CalculatesEveryCombinationIntoTheResultsTable()
        Dim f = WithBaseCase()
        f.CC5.Text = "1" : f.CQ5.Text = "2" : f.CC4.Text = "1" : f.CP5.Text = "1" : f.CC3.Text = "1" : f.CM5.Text = "3"
        f.LP2.Text = "7"
        f.parametersMenuItem.PerformClick()

        Assert.Equal(6, f.GrilaT.Rows.Count)
        Assert.Equal({1, 1, 3}, {CInt(f.GrilaT(5, 2).Value), CInt(f.GrilaT(6, 2).Value), CInt(f.GrilaT(7, 2).Value)})
        Assert.Equal(6, Global.My.MyProject.Forms.Main_Table.DgResults.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        Assert.Equal("7", f.LP2.Text)
        Global.My.MyProject.Forms.Main_Table.Close()
    End Sub

    ''' <summary>
    ''' The case tree's menu: Add Case copies the case picked in the case dialog (Cancel adds none),
    ''' a renamed case is found by its new name, each case is solved from its own values, and Delete
    ''' removes a case with its rows (never the base case) and closes up the keys.
    ''' </summary>
    <Fact>
    Public Sub Cases_AreAddedRenamedSolvedAndDeletedFromTheCaseMenu()
        Dim f = WithBaseCase()
        Dim cases = f.TreeView1.Nodes(UiStrings.CasesNodeKey())
        Assert.Equal(1, Answer(Sub() f.AddCaseToolStripMenuItem.PerformClick(), cancel:=True))
        Assert.Equal(1, cases.Nodes.Count)
        Assert.Equal(1, Answer(Sub() f.AddCaseToolStripMenuItem.PerformClick()))
        Assert.Equal({"0", "1"}, cases.Nodes.Cast(Of TreeNode).Select(Function(n) n.Name).ToArray())
        Assert.Equal({0.5, 100.0}, {CDbl(f.Dg(0, 1).Value), CDbl(f.el(7, 1).Value)})

        f.TreeView1.SelectedNode = cases.Nodes("1")
        Assert.Equal(1, Answer(Sub() f.RenameCaseToolStripMenuItem.PerformClick(), "C1"))
        Assert.Equal({"C1", "C1"}, {cases.Nodes("1").Text, CStr(f.el(0, 1).Value)})
        f.Dg(0, 1).Value = 1
        f.RunToolStripMenuItem.PerformClick()
        Assert.Equal("78.5398", f.LR5.Text)
        f.TreeView1.SelectedNode = cases.Nodes("0")
        f.RunToolStripMenuItem.PerformClick()
        Assert.Equal("19.6350", f.LR5.Text)

        Assert.Equal(1, Answer(Sub() f.AddCaseToolStripMenuItem.PerformClick()))
        f.DeleteCaseToolStripMenuItem.PerformClick()
        Assert.Equal(3, cases.Nodes.Count)
        f.TreeView1.SelectedNode = cases.Nodes("1")
        f.DeleteCaseToolStripMenuItem.PerformClick()
        Assert.Equal({"0", "1"}, cases.Nodes.Cast(Of TreeNode).Select(Function(n) n.Name).ToArray())
        Assert.Equal("2", cases.Nodes("1").Text)
        Assert.Equal({2, 2, 1}, {f.Dg.Rows.Count, f.el.Rows.Count, CInt(f.DataGridView3(22, 1).Value)})
        Assert.Equal(0.5, CDbl(f.Dg(0, 1).Value))
    End Sub

    ''' <summary>
    ''' Case comparison: solving all cases asks for the source case in the case dialog; Cancel
    ''' adds none and leaves the dialog in its edit layout, OK adds a case of each case type.
    ''' </summary>
    <Fact>
    Public Sub SolveAll_CaseDialog_OkAddsTheCaseTypes_CancelAddsNone()
        Dim f = WithBaseCase()
        Drag_Drop.reset_conf()
        f.INLINEENDDRIVEToolStripMenuItem.PerformClick()
        Answer(Sub() f.AddCaseToolStripMenuItem.PerformClick())
        Dim cases = f.TreeView1.Nodes(UiStrings.CasesNodeKey())
        f.TreeView1.SelectedNode = cases.Nodes("1")
        Dim dialog = Global.My.MyProject.Forms.GroupSelectForm

        Assert.Equal(1, Answer(Sub() f.allMenuItem.PerformClick(), cancel:=True))
        Assert.Equal(2, cases.Nodes.Count)
        Assert.True(dialog.TextBox1.ReadOnly)

        Assert.Equal(1, Answer(Sub() f.allMenuItem.PerformClick()))
        Assert.Equal({UiStrings.PrimaryCaseName(), "1", UCase(UiStrings.FirstCaseType()), UCase(UiStrings.SecondCaseType())},
                     cases.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text).ToArray())
        Assert.Same(cases.Nodes("0"), f.TreeView1.SelectedNode)

        ' With two stages each case type gets a case per stage, keyed on without a gap.
        f = WithBaseCase()
        f.EMOTORDOLToolStripMenuItem.PerformClick()
        f.DIRECTCOUPLINGToolStripMenuItem.PerformClick()
        f.INLINEDRIVETHROUGHToolStripMenuItem.PerformClick()
        f.ToolStripMenuItem5.PerformClick()
        Answer(Sub() f.AddCaseToolStripMenuItem.PerformClick())
        Answer(Sub() f.AddCaseToolStripMenuItem.PerformClick())
        cases = f.TreeView1.Nodes(UiStrings.CasesNodeKey())
        f.TreeView1.SelectedNode = cases.Nodes("1")
        Assert.Equal(1, Answer(Sub() f.allMenuItem.PerformClick()))
        Assert.Equal({"0", "1", "2", "3", "4", "5", "6"}, cases.Nodes.Cast(Of TreeNode).Select(Function(n) n.Name).ToArray())
        Assert.Equal({UCase(UiStrings.FirstCaseType()), UCase(UiStrings.SecondCaseType())}, {cases.Nodes("4").Text, cases.Nodes("6").Text})
    End Sub

    ''' <summary>The performance summary builds the report grid in the report window, one column per case.</summary>
    <Fact>
    Public Sub ReportGrid_HasACaptionColumnAndOneColumnPerCase()
        Dim f = WithBaseCase()
        f.ModeBox.Text = "1"
        f.LimitBox.Text = "100"
        f.el(1, 0).Value = 50
        f.el(5, 0).Value = 120
        f.Dg(13, 0).Value = 1

        f.PerformanceSummaryToolStripMenuItem.PerformClick()

        Dim report = Global.My.MyProject.Forms.ReportForm
        Assert.True(report.Visible)
        Assert.Equal(2, report.ResultsGrid.ColumnCount)
        Assert.Equal(UiStrings.OptionCaption(), CStr(report.ResultsGrid(0, 0).Value))
        ' A case in fault (status 1 in its Dg column 13) is marked in its status row, 6 + 2 in mode 1.
        Assert.Equal(Color.Red, report.ResultsGrid(1, 8).Style.BackColor)
        Assert.Equal(UiStrings.FaultText(), CStr(report.ResultsGrid(1, 8).Value))
        Assert.Equal("50", f.MaxValueBox.Text)
        report.Close()
    End Sub

    Private Shared Sub Leave(box As Control)
        GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(box, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' The input-mode, precision and unit toggles write the solver settings and switch the
    ''' input groups; a number box that does not hold a number is reset.
    ''' </summary>
    <Fact>
    Public Sub Toggles_WriteTheSolverSettings_AndResetABadNumber()
        Dim f = Shown()
        f.InputModeComboBox.SelectedIndex = 1
        Assert.Equal(2, Analysis.CompressorSolver.PrecisionLevel)
        Assert.True(f.AdvancedInputGroupBox.Enabled)
        Assert.False(f.BasicInputGroupBox.Enabled)
        Assert.Equal("2", f.TextBox216.Text)
        f.InputModeComboBox.SelectedIndex = 0
        Assert.False(f.AdvancedInputGroupBox.Enabled)

        f.UnitSystemCheckBox.Checked = True
        Assert.Equal(1, Analysis.CompressorSolver.DefaultUnitSystem)
        f.UnitSystemCheckBox.Checked = False
        Assert.Equal(0, Analysis.CompressorSolver.DefaultUnitSystem)

        f.TextBox196.Text = "1.5"
        Leave(f.TextBox196)
        Assert.Equal(1.5, Analysis.CompressorSolver.RadialLength)
        f.TextBox196.Text = "x"
        Leave(f.TextBox196)
        Assert.Equal(UiStrings.DefaultOptionText(), f.TextBox196.Text)
        Assert.Equal(1.5, Analysis.CompressorSolver.RadialLength)

        f.TextBox9.Text = "12.5"
        Leave(f.TextBox9)
        Assert.Equal("12.5", f.ltbx_feet_inches_total.Text)
        f.TextBox9.Text = "long"
        Leave(f.TextBox9)
        Assert.Equal(UiStrings.DefaultEntryText(), f.TextBox9.Text)

        f.CheckBox28.Checked = True
        f.ModeComboBox.SelectedIndex = 2
        Assert.Equal("2", f.ModeTextBox.Text)
        Assert.False(f.ModeComboBox.Enabled)
    End Sub

    ''' <summary>The view toggles: each check box or checked menu item shows or hides the columns, the
    ''' tab, the grid or the choice it names.</summary>
    <Fact>
    Public Sub ViewToggles_ShowAndHideWhatTheyName()
        Dim f = Shown()
        f.Column8Toggle.Checked = True
        f.Column8Toggle.Checked = False
        Assert.False(f.DataGridView25.Columns(8).Visible)
        f.ShowTriggersMenuItem.PerformClick()
        Assert.Equal(f.ShowTriggersMenuItem.Checked, f.resultGrid.Columns(26).Visible)
        f.ShowTabCheckBox.Checked = Not f.ShowTabCheckBox.Checked
        Assert.Equal(f.ShowTabCheckBox.Checked, f.TabControl1.TabPages.Contains(f.TabPage31))
        f.BasicMenuItem.Checked = False
        f.BasicMenuItem.PerformClick()
        Assert.False(f.ExtendedMenuItem.Checked)
        f.ExtendedMenuItem.PerformClick()
        Assert.False(f.BasicMenuItem.Checked)
        f.CheckBox15.Checked = True
        f.CheckBox15.Checked = False
        Assert.False(f.DataGridView15.Visible)
        f.RESTOREFLOWToolStripMenuItem.PerformClick()
        Assert.Equal(f.RESTOREFLOWToolStripMenuItem.Checked, f.CheckBox25RestoreFlow.Checked)
    End Sub

    ''' <summary>
    ''' Leaving a tank box shows the fill ratio, volume over the gas density at the tank
    ''' state; a box that does not hold a number shows nothing.
    ''' </summary>
    <Fact>
    Public Sub TankFill_ShowsVolumeOverDensity()
        Dim f = Shown()
        f.ShellInputTextBox1.Text = "100"
        f.TankHeightTextBox.Text = "0.101325"
        f.TankDiameterTextBox.Text = "273.15"
        Dim window = f.ToolTip1.GetType().GetField("tooltip_window", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f.ToolTip1)
        window.Text = ""
        f.TankVolumeTextBox.Text = "full"
        Leave(f.TankVolumeTextBox)
        Assert.Equal("", CStr(window.Text))

        f.TankVolumeTextBox.Text = "7.17"
        Leave(f.TankVolumeTextBox)
        ' Methane at 0.101325 MPa and 273.15 K: 0.7165 kg/m3, so 7.17 fills 10.007.
        Dim tip = CStr(window.Text)
        Dim ratio = CDbl(tip.Replace(UiStrings.ResultPrefixText(), "").Replace(UiStrings.ResultSuffixText(), ""))
        Assert.InRange(ratio, 10.0, 10.02)
    End Sub

    ''' <summary>
    ''' The theme menu check picks the settings dialog's theme (checked: the second) and the
    ''' click applies it, which recolours the buttons only for the first, dark theme; the mode
    ''' check box does the same for the same combo.
    ''' </summary>
    <Fact>
    Public Sub ThemeSwitch_PicksTheTheme_AndOnlyTheDarkOneRecolours()
        Dim f = Shown()
        Dim settings = Global.My.MyProject.Forms.SettingsForm
        f.SwitchThemeColorToolStripMenuItem.Checked = False
        f.ToolButton1.BackColor = Color.Red
        f.SwitchThemeColorToolStripMenuItem.PerformClick()
        Assert.Equal(1, settings.ThemeComboBox.SelectedIndex)
        Assert.Equal(Color.Red, f.ToolButton1.BackColor)
        f.SwitchThemeColorToolStripMenuItem.PerformClick()
        Assert.Equal(0, settings.ThemeComboBox.SelectedIndex)
        Assert.Equal(Color.Black, f.ToolButton1.BackColor)

        f.ModeCheckBox.Checked = True
        Assert.Equal(1, settings.ThemeComboBox.SelectedIndex)
        f.ModeCheckBox.Checked = False
        Assert.Equal(0, settings.ThemeComboBox.SelectedIndex)
    End Sub

    ''' <summary>
    ''' Adding a speed line copies the selected block at the speed typed in the input box,
    ''' flow times the speed ratio and head times its square (the shipped fit file is neutral);
    ''' a cancelled or non-numeric speed adds nothing.
    ''' </summary>
    <Fact>
    Public Sub SpeedLine_AppendsTheBlockRescaledByTheFanLaws()
        Dim f = Shown()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Dim g = f.DataGridView21
        g.Rows.Clear()
        g.Rows.Add(3000, 100, 50, 10, "A")
        g.Rows.Add(3000, 200, 40, 12, "A")
        g.CurrentCell = g(0, 1)

        Assert.Equal(1, Answer(Sub() f.AddSpeedLineToolStripMenuItem.PerformClick(), cancel:=True))
        Assert.Null(g(0, 2).Value)
        Assert.Equal(2, Answer(Sub() f.AddSpeedLineToolStripMenuItem.PerformClick(), "fast"))
        Assert.Null(g(0, 2).Value)

        Assert.Equal(1, Answer(Sub() f.AddSpeedLineToolStripMenuItem.PerformClick(), "3600"))
        Assert.Equal({"3600", "120", "72", "10", "A"}, Enumerable.Range(0, 5).Select(Function(c) CStr(g(c, 2).Value)).ToArray())
        Assert.Equal({"3600", "240", "57.6", "12", "A"}, Enumerable.Range(0, 5).Select(Function(c) CStr(g(c, 3).Value)).ToArray())
    End Sub

    ''' <summary>
    ''' All schemes: each stage's scheme node is selected and processed in turn; while the
    ''' recording marker shows with more than one stage, neither process command runs.
    ''' </summary>
    <Fact>
    Public Sub ProcessAllSchemes_VisitsEveryStage_ButNotWhileRecording()
        Dim f = Shown()
        Drag_Drop.reset_conf()
        f.EMOTORDOLToolStripMenuItem.PerformClick()
        f.DIRECTCOUPLINGToolStripMenuItem.PerformClick()
        f.INLINEDRIVETHROUGHToolStripMenuItem.PerformClick()
        f.ToolStripMenuItem5.PerformClick()
        f.TreeView_Scheme.Nodes.Clear()
        f.TreeView_Scheme.SelectedNode = f.TreeView_Scheme.Nodes.Add("1", "S1")
        f.N_CONFIGURATION.Rows.Add(2)
        f.scheme_search.Rows.Clear()
        f.scheme_search.Rows.Add("S1", 7, 2, 3, 4, 5, 0, 10, 8, 0, 0, 0, 12)
        Dim visited As New List(Of String)
        Dim track As TreeViewEventHandler = Sub(s, e) visited.Add(e.Node.Name)
        AddHandler f.TreeView2.AfterSelect, track
        Try
            f.ValueBox.Text = UiStrings.RootNodeText()
            f.lblP2.Text = ""
            f.ToolStripMenuItem2.PerformClick()
            f.ToolStripMenuItem1.PerformClick()
            Assert.Empty(visited)
            Assert.Equal("", f.lblP2.Text)

            f.ValueBox.Text = ""
            f.ToolStripMenuItem2.PerformClick()
            Assert.Equal({"1", "2"}, visited.Take(2).ToArray())
            Assert.Equal("12", f.lblP2.Text)
            Assert.Equal(0, Analysis.CompressorSolver.TrendStart)
        Finally
            RemoveHandler f.TreeView2.AfterSelect, track
        End Try
    End Sub

    ''' <summary>
    ''' Restarting all cases asks first once a case is solved (the active case; answered No
    ''' here, as Yes restarts the program), and is refused with a message while no case is active,
    ''' as after Solve > All has set the cases inactive; the scheme selection stays as it was.
    ''' </summary>
    <Fact>
    Public Sub RestartAllCases_AsksOnceACaseIsSolved_IsRefusedWithoutAnActiveCase()
        Dim f = WithBaseCase()
        Drag_Drop.reset_conf()
        f.INLINEENDDRIVEToolStripMenuItem.PerformClick()
        Answer(Sub() f.AddCaseToolStripMenuItem.PerformClick())
        f.RunToolStripMenuItem.PerformClick()
        Dim selected = f.TreeView2.SelectedNode
        Dim click = GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        Dim shown = AcquisitionAndProjectTests.Answering(DialogResult.No, Sub() click.Invoke(f.TOOLitem_refresh_clear_all, {EventArgs.Empty}))
        Assert.Contains("No", shown.Single())

        f.TreeView1.SelectedNode = f.TreeView1.Nodes(UiStrings.CasesNodeKey()).Nodes("1")
        Answer(Sub() f.allMenuItem.PerformClick(), cancel:=True)
        shown = AcquisitionAndProjectTests.Answering(DialogResult.No, Sub() click.Invoke(f.TOOLitem_refresh_clear_all, {EventArgs.Empty}))
        Assert.DoesNotContain("No", shown.Single())
        Assert.Same(selected, f.TreeView2.SelectedNode)
    End Sub

    ''' <summary>
    ''' Case comparison: Solve > Selected shows the primary case on the map tab; with
    ''' comparison on and both cases in the list it leaves the secondary shown and marks the pair.
    ''' </summary>
    <Fact>
    Public Sub SolveSelected_ShowsThePrimaryCase_OrComparesBoth()
        Dim f = Shown()
        Dim saved = f.ComboBox3.Items.Cast(Of Object).ToArray()
        Try
            f.ComboBox3.Items.Clear()
            f.ComboBox3.Items.AddRange({UiStrings.SecondaryCaseName(), UiStrings.PrimaryCaseName()})
            f.CompareCasesCheckBox.Checked = False
            f.Tab.SelectedIndex = 0
            f.selectedMenuItem.PerformClick()
            Assert.Equal(3, f.Tab.SelectedIndex)
            Assert.Equal(UiStrings.PrimaryCaseName(), f.ComboBox3.Text)
            Assert.Equal(0, Analysis.CompressorSolver.PanOffset)

            f.CompareCasesCheckBox.Checked = True
            f.selectedMenuItem.PerformClick()
            Assert.Equal(UiStrings.SecondaryCaseName(), f.ComboBox3.Text)
            Assert.Equal(1, Analysis.CompressorSolver.PanOffset)
        Finally
            f.CompareCasesCheckBox.Checked = False
            f.ComboBox3.Items.Clear()
            f.ComboBox3.Items.AddRange(saved)
        End Try
    End Sub

End Class
