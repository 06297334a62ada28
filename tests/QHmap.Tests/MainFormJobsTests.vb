Imports System.IO
Imports System.Windows.Forms.DataVisualization.Charting
Imports App.Resources
Imports QHmap
Imports Xunit

''' <summary>
''' The main form's jobs, each started from its own control as the program joins it, in the demo
''' mode that the refused licence leaves (composition locked to component 1).
''' </summary>
Public Class MainFormJobsTests

    ''' <summary>
    ''' Runs action while a timer answers each modal dialog it opens, in turn, with the next reply
    ''' (the last one repeats); a file dialog gets fileName typed in. Returns the dialogs' captions.
    ''' </summary>
    Private Shared Function Answer(action As Action, Optional fileName As String = Nothing, Optional replies As DialogResult() = Nothing) As List(Of String)
        Dim seen As New List(Of String)
        Dim answered As New HashSet(Of Form)
        Dim t As New Timer() With {.Interval = 200}
        AddHandler t.Tick,
            Sub()
                ' A dialog shown again (the registration dialog is) waits for an answer anew once
                ' it has been hidden.
                For Each d In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Visible AndAlso x.Modal AndAlso Not answered.Contains(x)).ToList()
                    answered.Add(d)
                    AddHandler d.VisibleChanged, Sub(o, e) If Not DirectCast(o, Form).Visible Then answered.Remove(DirectCast(o, Form))
                    seen.Add(d.Text)
                    Dim reply = If(replies Is Nothing, DialogResult.OK, replies(Math.Min(seen.Count, replies.Length) - 1))
                    Dim box = AllControls(d).OfType(Of ComboBox)().FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                    If fileName IsNot Nothing AndAlso box IsNot Nothing AndAlso d.AcceptButton IsNot Nothing Then
                        box.Text = fileName
                        d.AcceptButton.PerformClick()
                    Else
                        d.DialogResult = reply
                    End If
                Next
            End Sub
        t.Start()
        Try
            action()
        Finally
            t.Stop()
            t.Dispose()
        End Try
        Return seen
    End Function

    ''' <summary>Starts MainForm as the program does; the registration dialog is cancelled each time.</summary>
    Private Shared Function Start() As MainForm
        Dim f = Global.QHmap.My.MyProject.Forms.MainForm
        Answer(Sub()
                   f.Show()
                   Application.DoEvents()
               End Sub, replies:={DialogResult.Cancel})
        Return f
    End Function

    ''' <summary>Closes the main form and every form a job left open.</summary>
    Private Shared Sub Finish(f As MainForm)
        f.InpFileTxt.Text = StringTable.EmptyText()
        For Each other In Application.OpenForms.Cast(Of Form)().Where(Function(x) x IsNot f).ToList()
            If Not other.InvokeRequired Then
                other.Close()
            ElseIf other.IsHandleCreated Then
                other.Invoke(Sub() other.Close())
            End If
        Next
        f.Close()
        Application.DoEvents()
    End Sub

    ''' <summary>Types a case into the operating-point boxes (efficiency given, T2 solved).</summary>
    Private Shared Sub EnterCase(f As MainForm, p1 As String, t1 As String, flow As String, p2 As String, etap As String)
        f.TabControl1.SelectedIndex = 0
        f.P1Txt.Text = p1
        f.T1Txt.Text = t1
        f.FlowTxt.Text = flow
        f.P2Txt.Text = p2
        f.EtapTxt.Text = etap
    End Sub

    Private Shared Function Calculate(f As MainForm) As List(Of String)
        Return Answer(Sub() f.UpdateCalcBtn.PerformClick())
    End Function

    <Fact>
    Public Sub Calculate_GivesBothGasStatesTheOutletTemperatureAndThePointOnTheMap()
        Dim f = Start()
        Try
            EnterCase(f, "0.5", "300", "10000", "1.5", "80")
            Assert.Empty(Calculate(f))

            ' Component 1 alone (the demo gas): its molar mass, a near-ideal state at inlet.
            Assert.InRange(CDbl(f.CalcMWTxt.Text), 15.9, 16.2)
            Assert.InRange(CDbl(f.Z1Txt.Text), 0.9, 1.0)
            Assert.InRange(CDbl(f.Rho1Txt.Text), 2.5, 4.0)
            ' Polytropic compression to three times the pressure at 80 %.
            Dim t2 = CDbl(f.T2Txt.Text)
            Assert.InRange(t2, 380, 450)
            Assert.InRange(CDbl(f.CalcToutTxt.Text), 300, t2)
            Assert.InRange(CDbl(f.CalcEtaisTxt.Text), 70, 90)
            Assert.True(CDbl(f.CalcHpolTxt.Text) > 0 And CDbl(f.CalcPowerTxt.Text) > 0)
            Assert.True(CDbl(f.Q2Txt.Text) < CDbl(f.Q1Txt.Text), "outlet volume flow")
            ' Stored as case 1 and drawn: design 1 is case 1, its marker at (Q1, Hpol).
            Assert.Equal("0.5", f.DataGridView1.Item(1, 1).Value)
            Assert.Equal(f.CalcHpolTxt.Text, f.DataGridView1.Item(1, 30).Value)
            Dim marker = f.Chart1.Series(StringTable.CachedText637() & 1).Points(0)
            Assert.Equal(CDbl(f.Q1Txt.Text), marker.XValue, 6)
            Assert.Equal(CDbl(f.CalcHpolTxt.Text), marker.YValues(0), 6)
            Assert.Equal(7, f.Chart1.Series(StringTable.GetString1812() & 1).Points.Count)
        Finally
            Finish(f)
        End Try
    End Sub

    <Fact>
    Public Sub Calculate_FromAMeasuredOutletTemperatureGivesTheEfficiency()
        Dim f = Start()
        Try
            EnterCase(f, "0.5", "300", "10000", "1.5", "")
            f.EfficiencySpecifiedChkBox.Checked = False
            Assert.True(f.T2Txt.Enabled)
            f.T2Txt.Text = "420"
            Assert.Empty(Calculate(f))
            Assert.InRange(CDbl(f.CalcEtapTxt.Text), 60, 90)
            Assert.Equal("420", f.T2Txt.Text)
        Finally
            Finish(f)
        End Try
    End Sub

    <Fact>
    Public Sub Calculate_RefusesAMissingEfficiencyAndInputsOutsideTheLimits()
        Dim f = Start()
        Try
            ' Efficiency given but empty: one message, nothing calculated.
            EnterCase(f, "0.5", "300", "10000", "1.5", "")
            Assert.Single(Calculate(f))
            Assert.Equal("", f.DataGridView1.Item(1, 30).Value & "")
            ' Above 85 MPa.
            EnterCase(f, "90", "300", "10000", "95", "80")
            Assert.Single(Calculate(f))
            Assert.Equal("", f.Rho1Txt.Text)
            ' Outlet pressure not above the inlet.
            EnterCase(f, "1.5", "300", "10000", "0.5", "80")
            Assert.Single(Calculate(f))
            Assert.Equal("", f.CalcHpolTxt.Text)
            ' Inlet temperature outside 6 to 700 K.
            EnterCase(f, "0.5", "800", "10000", "1.5", "80")
            Assert.Single(Calculate(f))
            Assert.Equal("", f.Rho1Txt.Text)
        Finally
            Finish(f)
        End Try
    End Sub

    <Fact>
    Public Sub Calculate_OnTheGridTabRunsEveryCase()
        Dim f = Start()
        Try
            EnterCase(f, "0.5", "300", "10000", "1.5", "80")
            Calculate(f)
            Dim head1 = f.DataGridView1.Item(1, 30).Value
            Answer(Sub() f.OperatingCaseCbox.SelectedIndex = 1)
            EnterCase(f, "0.6", "310", "8000", "1.2", "75")
            Calculate(f)
            Dim head2 = CDbl(f.DataGridView1.Item(2, 30).Value)
            ' A higher outlet pressure typed into case 2 on the grid: both cases run again.
            f.TabControl1.SelectedIndex = 1
            f.DataGridView1.Item(2, 4).Value = "1.8"
            Assert.Empty(Calculate(f))
            Assert.True(CDbl(f.DataGridView1.Item(2, 30).Value) > head2, "case 2 head")
            Assert.Equal(head1, f.DataGridView1.Item(1, 30).Value)
            Assert.Equal(1, f.OperatingCaseCbox.SelectedIndex)
        Finally
            Finish(f)
        End Try
    End Sub

    <Fact>
    Public Sub Orifice_GivesTheMassFlowFromTheDifferentialPressure()
        Dim f = Start()
        Try
            EnterCase(f, "0.5", "300", "250", "1.5", "80")
            ' Picking the last flow unit, the orifice, switches the method on: the Δp units take
            ' the flow units' place.
            f.FlowUnitCbox.SelectedIndex = f.FlowUnitCbox.Items.Count - 1
            GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f.FlowUnitCbox, {EventArgs.Empty})
            Assert.True(f.OrificeMethSpecifiedChkBox.Checked)
            Assert.Equal(0, f.FlowUnitCbox.SelectedIndex)
            Assert.True(f.DpUnitCbox.Visible And Not f.FlowUnitCbox.Visible)
            f.DpUnitCbox.SelectedIndex = 2
            f.FmdConfTxt.Text = "100,200,0,0,293.15,0.011,0,0,0,0,0,0"
            Assert.Empty(Calculate(f))
            Dim w = CDbl(f.CaclMassFlowTxt.Text)
            ' 25 kPa across a 100 mm orifice in a 200 mm pipe, methane at 0.5 MPa and 300 K.
            Assert.InRange(w, 5000, 9000)
            Assert.True(f.CaclMassFlowTxt.Visible)
            Assert.Equal(f.CaclMassFlowTxt.Text, f.DataGridView1.Item(1, 33).Value)
        Finally
            Finish(f)
        End Try
    End Sub

    <Fact>
    Public Sub Normalise_ScalesACaseCompositionLoadedFromTheGridTo100()
        Dim f = Start()
        Try
            ' Row 8 (component 1) stays open in demo mode: a case typed there loads into the box.
            EnterCase(f, "0.5", "300", "10000", "1.5", "80")
            f.InputDVBtn.PerformClick()
            f.DataGridView1.Item(2, 8).Value = "40"
            Answer(Sub() f.OperatingCaseCbox.SelectedIndex = 1)
            Assert.Equal("40", f.TextBox1.Text)
            f.NormalizeGasCompBtn.PerformClick()
            Assert.Equal(100.0, CDbl(f.TextBox1.Text))
            Assert.Equal(100.0, CDbl(f.CalcTotGasPercentTxt.Text))
        Finally
            Finish(f)
        End Try
    End Sub

    <Fact>
    Public Sub Grid_CaseNamesCopyPasteCutAndDelete()
        Dim f = Start()
        Try
            ' A name in row 0 names the case in the tree, the design lists and its map check box.
            f.DataGridView1.Item(3, 0).Value = "K-3"
            Assert.Equal("K-3", f.TreeView1.Nodes(1).Nodes(2).Text)
            Assert.Equal("K-3", f.Design2Cbox.Items(2))
            Assert.Equal("K-3", f.QHCase3ChkBox.Text)

            f.TabControl1.SelectedIndex = 1
            f.DataGridView1.Item(1, 1).Value = "0.7"
            f.DataGridView1.CurrentCell = f.DataGridView1.Item(1, 1)
            f.CopyMenuItem.PerformClick()
            f.DataGridView1.CurrentCell = f.DataGridView1.Item(2, 1)
            f.PasteMenuItem.PerformClick()
            Assert.Equal("0.7", f.DataGridView1.Item(2, 1).Value)

            f.DataGridView1.CurrentCell = f.DataGridView1.Item(2, 1)
            f.CutMenuItem.PerformClick()
            Assert.Equal("", f.DataGridView1.Item(2, 1).Value)

            ' Delete on the grid tab clears the selected cells.
            f.DataGridView1.CurrentCell = f.DataGridView1.Item(1, 1)
            Dim keyDown = GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            keyDown.Invoke(f, {New KeyEventArgs(Keys.Delete)})
            Assert.Equal("", f.DataGridView1.Item(1, 1).Value)

            ' With the first case's column empty, picking case 2 still loads its values.
            f.DataGridView1.Item(2, 1).Value = "0.6"
            Answer(Sub() f.OperatingCaseCbox.SelectedIndex = 1)
            Assert.Equal("0.6", f.P1Txt.Text)

            ' Rows pasted past the last grid row are added to the grid.
            Dim rows = f.DataGridView1.Rows.Count
            f.DataGridView1.CurrentCell = f.DataGridView1.Item(1, rows - 1)
            Clipboard.SetText("a" & vbCrLf & "b" & vbCrLf)
            f.PasteMenuItem.PerformClick()
            Assert.Equal(rows + 1, f.DataGridView1.Rows.Count)
            Assert.Equal({"a", "b"}, {f.DataGridView1.Item(1, rows - 1).Value, f.DataGridView1.Item(1, rows).Value})
        Finally
            Finish(f)
        End Try
    End Sub

    <Fact>
    Public Sub Tuning_MovesTheTickedDesignCurveAndMarksItsColumn()
        Dim f = Start()
        Try
            EnterCase(f, "0.5", "300", "10000", "1.5", "80")
            Calculate(f)
            Dim head = CDbl(f.DataGridView1.Item(1, 30).Value)
            f.AdjustUpBtn.PerformClick()
            f.AdjustRightBtn.PerformClick()
            Assert.Equal(1.01, CDbl(f.AjustHead100Dsn1Txt.Text), 6)
            Assert.Equal(1.01, CDbl(f.AjustFlow100Dsn1Txt.Text), 6)
            Assert.Equal(head * 1.01, CDbl(f.DataGridView1.Item(1, 35).Value), 6)
            Assert.Equal(Color.Red, f.DataGridView1.Item(1, 35).Style.ForeColor)
            Assert.Equal(StringTable.CachedText657() & 1, f.Chart1.Series(StringTable.CachedText637() & 1).Points(0).Label)
            f.AdjustCenterBtn.PerformClick()
            Assert.Equal(1.0, CDbl(f.AjustHead100Dsn1Txt.Text))
            Assert.Equal(head, CDbl(f.DataGridView1.Item(1, 35).Value), 6)
            ' Ticking design 2 leaves only design 2 to tune.
            f.SelectDesign2ChkBox.Checked = True
            Assert.False(f.SelectDesign1ChkBox.Checked)
            f.AdjustDownBtn.PerformClick()
            Assert.Equal(1.0, CDbl(f.AjustHead100Dsn1Txt.Text))
            Assert.Equal(0.99, CDbl(f.AjustHead100Dsn2Txt.Text), 6)
        Finally
            Finish(f)
        End Try
    End Sub

    <Fact>
    Public Sub Sizing_GivesSpeedStagesDiameterAndFrameForTheDesign()
        Dim f = Start()
        Try
            EnterCase(f, "0.5", "300", "10000", "1.5", "80")
            Calculate(f)
            f.TabControl1.SelectedIndex = 2
            f.InitAllBtn.PerformClick()
            Assert.Equal("1", f.CaseDsn1Txt.Text)
            Dim rpm = CDbl(f.rpmDsn1Txt.Text)
            Assert.InRange(rpm, 5000, 60000)
            Assert.InRange(CInt(f.NimpDsn1Txt.Text), 1, 12)
            Assert.InRange(CDbl(f.D2Dsn1Txt.Text), 50, 1000)
            ' Designs 2 and 3 pick no case and keep the placeholder.
            Assert.Equal(StringTable.CachedText588(), f.rpmDsn2Txt.Text)

            f.IterateDiamBtn.PerformClick()
            Dim d2 = CDbl(f.D2Dsn1Txt.Text)
            Assert.Equal(f.getFrameSizeDia(d2), f.FrameDsn1Lbl.Text)
            Assert.InRange(CDbl(f.RecEtapDsn1Txt.Text), 60, 95)
            Assert.InRange(CDbl(f.U2Dsn1Txt.Text), 100, 400)

            f.D2Dsn1Txt.Text = CStr(Math.Round(d2 * 1.05))
            f.IterateSpeedBtn.PerformClick()
            Assert.True(CDbl(f.rpmDsn1Txt.Text) < rpm, "a wider impeller runs slower")
            ' The stage efficiency estimate falls band by band as sK grows, for six stages too.
            Dim bands = {2.0F, 2.7F, 3.1F}.Select(Function(k) f.EffeciencyEst(6, 36000, k)).ToArray()
            Assert.True(bands(0) > bands(1) AndAlso bands(1) > bands(2), String.Join(" ", bands))
        Finally
            Finish(f)
        End Try
    End Sub

    <Fact>
    Public Sub Project_SavedAndOpenedAgainRestoresTheFieldsAndTheGrid()
        Dim f = Start()
        Dim file = Path.Combine(Path.GetTempPath(), "qhmap_project_test.txt")
        Try
            EnterCase(f, "0.5", "300", "10000", "1.5", "80")
            Calculate(f)
            f.TabControl1.SelectedIndex = 2
            f.InitAllBtn.PerformClick()
            Dim rpm = f.rpmDsn1Txt.Text
            Dim head = f.DataGridView1.Item(1, 30).Value
            Answer(Sub() f.SaveAsToolStripMenuItem.PerformClick(), file)
            Assert.Equal(file, f.InpFileTxt.Text)

            ' Open asks whether to save first (No), rebuilds the form and reads the file back.
            Dim seen = Answer(Sub() f.OpenToolStripMenuItem.PerformClick(), file, {DialogResult.No})
            Assert.Equal(2, seen.Count)
            Assert.Equal("0.5", f.P1Txt.Text)
            Assert.Equal("80", f.EtapTxt.Text)
            Assert.Equal(rpm, f.rpmDsn1Txt.Text)
            Assert.Equal(head, f.DataGridView1.Item(1, 30).Value)
            Assert.Equal("0.5", f.DataGridView1.Item(1, 1).Value)
            Assert.Equal(7, f.Chart1.Series(StringTable.GetString1812() & 1).Points.Count)

            ' Save writes back to the same file; the close prompt can keep the form open.
            f.P1Txt.Text = "0.55"
            f.InputDVBtn.PerformClick()
            f.SaveToolStripMenuItem.PerformClick()
            Assert.Contains(",0.55,", IO.File.ReadAllText(file))
            Assert.Single(Answer(Sub() f.Close(), replies:={DialogResult.Cancel}))
            Assert.True(f.Visible)
        Finally
            Finish(f)
            IO.File.Delete(file)
        End Try
    End Sub

    ''' <summary>Runs a print item, accepting its print dialog; returns the pages the printer
    ''' stand-in shows (no printer is installed here) and closes its preview.</summary>
    Private Shared Function PrintedPages(item As ToolStripMenuItem) As List(Of Bitmap)
        Dim before = Application.OpenForms.Cast(Of Form)().ToList()
        Assert.Single(Answer(Sub() item.PerformClick()))
        Dim preview = Application.OpenForms.Cast(Of Form)().Single(Function(x) Not before.Contains(x))
        Dim pages = preview.Controls(0).Controls.Cast(Of PictureBox)().Select(Function(p) New Bitmap(p.Image)).ToList()
        preview.Close()
        Return pages
    End Function

    Private Shared Function Inked(page As Bitmap, top As Integer, height As Integer) As Boolean
        Return Enumerable.Range(0, page.Width).Any(Function(x) Enumerable.Range(top, height).Any(Function(y) page.GetPixel(x, y).ToArgb() <> Color.White.ToArgb()))
    End Function

    <Fact>
    Public Sub Print_GridGoesToThePreviewUnderItsDesignHeader()
        Dim f = Start()
        Try
            EnterCase(f, "0.5", "300", "10000", "1.5", "80")
            Calculate(f)
            f.TabControl1.SelectedIndex = 2
            f.InitAllBtn.PerformClick()
            ' The pages are landscape, as the print's BeginPrint sets them.
            Dim page = PrintedPages(f.PrintMenuItem)(0)
            Assert.True(page.Width > page.Height, "landscape")
            Assert.True(Inked(page, 75, 20) And Inked(page, 150, 20), "design line and grid")
        Finally
            Finish(f)
        End Try
    End Sub

    <Fact>
    Public Sub Print_ChartGoesToThePreviewAndGetsItsMarkersBack()
        Dim f = Start()
        Try
            EnterCase(f, "0.5", "300", "10000", "1.5", "80")
            Calculate(f)
            ' The chart fills the landscape page inside its margins.
            Dim page = Assert.Single(PrintedPages(f.PrintMenuItem1))
            Assert.True(page.Width > page.Height And Inked(page, 100, 50), "chart on a landscape page")
            Assert.Equal(8, f.Chart1.Series(StringTable.CachedText637() & 1).MarkerSize)
        Finally
            Finish(f)
        End Try
    End Sub

    <Fact>
    Public Sub Cursor_AndZoomSwitchTheChartCursors()
        Dim f = Start()
        Try
            f.ZoomMenuItem.PerformClick()
            Assert.True(f.Chart1.ChartAreas(0).CursorX.IsUserSelectionEnabled And f.Chart1.ChartAreas(0).CursorY.IsUserSelectionEnabled)
            f.CursorXyMenuItem.PerformClick()
            Assert.True(f.Chart1.ChartAreas(0).CursorX.IsUserEnabled)
            f.CursorXyMenuItem.PerformClick()
            Assert.False(f.Chart1.ChartAreas(0).CursorX.IsUserEnabled)
        Finally
            Finish(f)
        End Try
    End Sub

    <Fact>
    Public Sub Cursor_OnAPointFollowsTheMouseOnceAndReturns()
        Dim f = Start()
        Try
            EnterCase(f, "0.5", "300", "10000", "1.5", "80")
            Calculate(f)
            f.CursorXyMenuItem.PerformClick()
            Dim area = f.Chart1.ChartAreas(0)
            Dim point = f.Chart1.Series(StringTable.CachedText637() & 1).Points(0)
            Dim pixel As New Point(CInt(area.AxisX.ValueToPixelPosition(point.XValue)), CInt(area.AxisY.ValueToPixelPosition(point.YValues(0))))
            ' The mouse itself stays off the chart: with the mouse on the control, Mono's ToolTip.Show
            ' places its window under the mouse and the chart gets MouseMove again (see README).
            System.Windows.Forms.Cursor.Position = f.Chart1.PointToScreen(New Point(-5, -5))
            Application.DoEvents()
            Dim moves = 0
            AddHandler f.Chart1.MouseMove, Sub(s, e) moves += 1
            Dim raise = GetType(Control).GetMethod("OnMouseMove", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            raise.Invoke(f.Chart1, {New MouseEventArgs(MouseButtons.None, 0, pixel.X, pixel.Y, 0)})
            ' Again at the same spot, as Mono raises it when the tooltip's window makes the chart left and entered.
            raise.Invoke(f.Chart1, {New MouseEventArgs(MouseButtons.None, 0, pixel.X, pixel.Y, 0)})
            For n = 1 To 5
                Application.DoEvents()
            Next
            ' The repeat, the cursor lines and the chart's repaint raise no MouseMove.
            Assert.Equal(1, moves)
            Assert.Equal(Color.Blue, area.CursorX.LineColor)
            Assert.Equal(area.AxisX.PixelPositionToValue(pixel.X), area.CursorX.Position, 9)
            Assert.Equal(area.AxisY.PixelPositionToValue(pixel.Y), area.CursorY.Position, 9)
        Finally
            Finish(f)
        End Try
    End Sub

    <Fact>
    Public Sub Options_MenuAndBoxesFollowEachOther()
        Dim f = Start()
        Try
            f.PropertiesOnlyToolStripMenuItem.PerformClick()
            Assert.True(f.PropOnlySpecifiedChkBox.Checked)
            Assert.False(f.QHmapBtn.Enabled Or f.P2Txt.Enabled Or f.EfficiencySpecifiedChkBox.Checked)
            f.PropertiesOnlyToolStripMenuItem.PerformClick()
            Assert.True(f.QHmapBtn.Enabled And f.EfficiencySpecifiedChkBox.Checked)

            f.StabilityTestBetaToolStripMenuItem.PerformClick()
            Assert.True(f.StabTestSpecifiedChkBox.Checked)
            f.SubdivMethSpecifiedCheckBox.Checked = True
            Assert.True(f.SubdivisionMethodOutletTemperatureToolStripMenuItem.Checked)
            f.EfficiencySpecifiedToolStripMenuItem.PerformClick()
            Assert.False(f.EfficiencySpecifiedChkBox.Checked)
            Assert.True(f.T2Txt.Enabled)

            f.TabControl1.SelectedIndex = 2
            f.SettingsChkBox.Checked = True
            Assert.True(f.NLowerTxt.Visible And f.EffOffset.Visible)
            f.TabControl1.SelectedIndex = 3
            f.ComboBox12.SelectedIndex = 1
            Assert.Equal("350", f.TextBox42.Text)
            ' A minimum speed of 100 % leaves no room for the overlays.
            f.TabControl1.SelectedIndex = 0
            f.MinSpeedCbox.SelectedIndex = f.MinSpeedCbox.Items.Count - 1
            Assert.False(f.ShowIsoPowerMenuItem.Enabled)
        Finally
            Finish(f)
        End Try
    End Sub

    <Fact>
    Public Sub Overlays_ColourTheMapFromTheColourListsAndDrawIsoPowerLines()
        Dim f = Start()
        Try
            EnterCase(f, "0.5", "300", "10000", "1.5", "80")
            Calculate(f)
            Assert.IsType(Of Color)(f.ComboBox1.Items(0))
            f.ComboBox1.SelectedItem = Color.Red
            f.ShowContourColorsToolStripMenuItem.PerformClick()
            Dim legend = f.Chart1.Legends(StringTable.GetString1848())
            Assert.Equal(Color.Red, legend.CustomItems(0).Color)
            Dim coloured = f.Chart1.Series.Where(Function(s) s.Name.StartsWith(StringTable.GetString1805())).SelectMany(Function(s) s.Points.Cast(Of DataPoint)()).Count(Function(p) p.Color <> Color.Empty)
            Assert.True(coloured > 0, "points in efficiency bands")

            f.ShowIsoPowerMenuItem.PerformClick()
            Assert.False(f.ShowContourColorsToolStripMenuItem.Checked)
            Dim iso = f.Chart1.Series.Where(Function(s) s.Name.StartsWith(StringTable.GetString1806())).SelectMany(Function(s) s.Points.Cast(Of DataPoint)()).ToList()
            Assert.True(iso.Count > 0, "iso-power points")
            ' Each line holds only its own map points, none at the origin.
            Assert.DoesNotContain(iso, Function(p) p.XValue = 0)

            ' From a minimum speed of 30 % the lowest speed line lies on the map too.
            f.MinSpeedCbox.SelectedIndex = 0
            f.ShowContourColorsToolStripMenuItem.PerformClick()
            Dim lines = f.Chart1.Series.Where(Function(s) s.Name.StartsWith(StringTable.GetString1805())).SelectMany(Function(s) s.Points.Cast(Of DataPoint)()).ToList()
            Assert.NotEmpty(lines)
            Assert.All(lines, Sub(p) Assert.True(p.XValue > 0 AndAlso Not Double.IsInfinity(p.YValues(0)) AndAlso Not Double.IsNaN(p.YValues(0))))
        Finally
            Finish(f)
        End Try
    End Sub

    <Fact>
    Public Sub Overlays_DrawIsoTemperaturesAndLabelTheAntisurgeValveCv()
        Dim f = Start()
        Try
            EnterCase(f, "0.5", "300", "10000", "1.5", "80")
            Calculate(f)
            f.ShowIsoTemperaturesMenuItem.PerformClick()
            Dim iso = f.Chart1.Series.Where(Function(s) s.Name.StartsWith(StringTable.GetString1806()) AndAlso s.Points.Count > 0).ToList()
            Assert.NotEmpty(iso)
            Assert.EndsWith(StringTable.UnitSeparator() & f.TemperatureUnitCbox.SelectedItem.ToString(), iso(0).Points(0).Label)

            ' Valve data: edge ratio, C, the two pressure drops, no own temperature, C given.
            f.AsvConfTxt.Text = "0.1,0.7,2,2,,0,0,0,0,1"
            f.AntisurgeValveCvToolStripMenuItem.PerformClick()
            Dim label = f.Chart1.Series(StringTable.GetString1809() & 1).Points(0).Label
            Assert.StartsWith(StringTable.GetString1830(), label)
            Assert.True(CDbl(label.Substring(StringTable.GetString1830().Length)) > 0, "Cv at 105 %")

            ' A blank composition cell in the design column stops the overlays at their message
            ' (off, then on again).
            f.DataGridView1.Item(1, 9).Value = ""
            Assert.Single(Answer(Sub()
                                     f.ShowIsoTemperaturesMenuItem.PerformClick()
                                     f.ShowIsoTemperaturesMenuItem.PerformClick()
                                 End Sub))
        Finally
            Finish(f)
        End Try
    End Sub

    <Fact>
    Public Sub Cost_FollowsThePowerAndTheDriver()
        Dim f = Start()
        Try
            f.TabControl1.SelectedIndex = 4
            f.TxtInflation.Text = "1"
            f.TxtPower.Text = "1000"
            Dim hp = 1000 * 1.34102209
            Dim base = 7.9 * hp ^ 0.62
            Assert.Equal(0, f.DdlDriver.SelectedIndex)
            Assert.Equal(base / 1000, CDbl(f.TxtECost.Text), 9)
            f.DdlStType.SelectedIndex = 1
            Assert.Equal((base + 0.378 * hp ^ 0.81) / 1000, CDbl(f.TxtECost.Text), 9)
            f.DdlStType.SelectedIndex = 2
            Assert.Equal((base + 1.1 * hp ^ 0.81) / 1000, CDbl(f.TxtECost.Text), 9)
            f.TxtInstFact.Text = "2"
            Assert.Equal(2 * CDbl(f.TxtECost.Text), CDbl(f.TxtICost.Text), 9)
            f.DdlDriver.SelectedIndex = 2
            Assert.False(f.DdlStType.Visible)
            Assert.Equal((base + (7.31 + 96.3 + 61.5 + 115.18) * 1.2) / 1000, CDbl(f.TxtECost.Text), 9)
            ' No inflation factor, or a lone sign typed on the way to a number: no cost.
            f.TxtInflation.Text = "-"
            Assert.Equal("", f.TxtECost.Text)
            f.TxtInflation.Text = "1"
            f.TxtExtra.Text = "-"
            Assert.Equal("", f.TxtECost.Text)
            f.TxtExtra.Text = 
            f.TxtInflation.Text = ""
            Assert.Equal("", f.TxtECost.Text)
        Finally
            Finish(f)
        End Try
    End Sub

    <Fact>
    Public Sub SourService_OpensTheAnalysisAndShowsItsResultBoxes()
        Dim f = Start()
        Try
            EnterCase(f, "0.5", "300", "10000", "1.5", "80")
            Calculate(f)
            Answer(Sub() f.SscRiskAnalysisMenuItem.PerformClick())
            Assert.True(f.CalcRelHumText.Visible And f.SweetServText.Visible And f.NacDomainText.Visible)
        Finally
            Finish(f)
        End Try
    End Sub

    <Fact>
    Public Sub Tree_SelectsTabsCasesAndOpensTheDetailForms()
        Dim f = Start()
        Try
            f.TreeView1.SelectedNode = f.TreeView1.Nodes(StringTable.CachedText644())
            Assert.Equal(2, f.TabControl1.SelectedIndex)
            f.TreeView1.SelectedNode = f.TreeView1.Nodes(1).Nodes(2)
            Assert.Equal(2, f.OperatingCaseCbox.SelectedIndex)
            f.TreeView1.SelectedNode = f.TreeView1.Nodes(StringTable.CachedText648())
            Assert.Contains(Application.OpenForms.Cast(Of Form)(), Function(x) TypeOf x Is ProjectInfo)
        Finally
            Finish(f)
        End Try
    End Sub

    <Fact>
    Public Sub About_ShowsTheVersionAndReadsTheRegisteredDays()
        Dim f = Start()
        Dim key = StringTable.CachedText594()
        Try
            My.Computer.Registry.SetValue(key, StringTable.CachedText595(), "830" & ImpellerStress.LicenseGuard.EncodeDate(New Date(2026, 1, 2)))
            ' In demo mode: the version and the demo message, no day count.
            Assert.Equal(2, Answer(Sub() f.AboutToolStripMenuItem1.PerformClick()).Count)
            Assert.Equal(30, TrialState.AllowedDays)
            Assert.Equal(New Date(2026, 1, 2), TrialState.RegistrationDate.Date)
        Finally
            My.Computer.Registry.CurrentUser.DeleteSubKeyTree(key.Substring(key.IndexOf("\"c) + 1), False)
            Finish(f)
        End Try
    End Sub

    <Fact>
    Public Sub Register_RunsTheRefusedCheckAgainAndStaysInDemo()
        Dim f = Start()
        Try
            Dim seen = Answer(Sub() f.RegisterToolStripMenuItem1.PerformClick(), replies:={DialogResult.Cancel})
            Assert.Equal(2, seen.Count)
            Assert.Equal(2, TrialState.LicenseStatus)
            Assert.Equal(StringTable.CachedText520(), f.demo_version)
        Finally
            Finish(f)
        End Try
    End Sub

    <Fact>
    Public Sub Update_ReportsAFailedDownload()
        Dim f = Start()
        Try
            Assert.Single(Answer(Sub() f.UpdateToolStripMenuItem1.PerformClick()))
            Assert.True(f.Visible)
        Finally
            Finish(f)
        End Try
    End Sub

    <Fact>
    Public Sub Historian_OpensTheAnalyticsForTheChosenLog()
        Dim f = Start()
        Dim log = Path.Combine(Path.GetTempPath(), "qhmap_test" & StringTable.CachedText447())
        Try
            IO.File.WriteAllText(log, "")
            Answer(Sub() f.PerformancePredictorToolStripMenuItem.PerformClick(), log)
            Assert.Equal(log, App.Calculation.ChartBuilder.FirstLabelText)
            Dim opened As Form = Nothing
            For n = 1 To 50
                opened = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) TypeOf x Is HistorianAnalytics)
                If opened IsNot Nothing Then Exit For
                Threading.Thread.Sleep(100)
            Next
            Assert.NotNull(opened)
        Finally
            Finish(f)
            IO.File.Delete(log)
        End Try
    End Sub

    <Fact>
    Public Sub SqlBatch_FailsWithoutItsServer()
        Dim f = Start()
        Try
            Dim item = f.MenuItem2.DropDownItems.Cast(Of ToolStripItem)().First(Function(x) x.Text = "OnRunQueriesClick")
            Assert.ThrowsAny(Of Exception)(Sub() item.PerformClick())
        Finally
            Finish(f)
        End Try
    End Sub

    <Fact>
    Public Sub Menus_OpenTheOtherWindows()
        Dim f = Start()
        Try
            For Each item In f.MenuItem2.DropDownItems.Cast(Of ToolStripItem)().Concat(f.UpdateToolStripMenuItem.DropDownItems.Cast(Of ToolStripItem)()).
                    Where(Function(x) {"VariablesForm", "EditDataForm", "GraphForm", "HelpForm", "TripleForce", "GetFormA", "GetSecondaryForm"}.Contains(x.Text))
                item.PerformClick()
            Next
            Dim open = Application.OpenForms.Cast(Of Form)().Select(Function(x) x.GetType()).ToList()
            For Each t In {GetType(VariablesForm), GetType(EditDataForm), GetType(GraphForm), GetType(HelpForm), GetType(TripleForce), GetType(Disclaimer), GetType(TrainingSet)}
                Assert.Contains(t, open)
            Next
        Finally
            Finish(f)
        End Try
    End Sub

End Class
