Imports Xunit
Imports CaldeZo

Public Class DialogsTests

    ''' <summary>Form33's Load opens the historian window on a second UI thread; only the test of that
    ''' job lets it (see AcquisitionAndProjectTests).</summary>
    Public Sub New()
        CaldeZo.ColorPropertyCache.ThreadStart2 = Sub()
                                                   End Sub
    End Sub

    Private Shared Function Opened(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().LastOrDefault()
    End Function

    ''' <summary>The suite's menu items open the other programs' forms, each through its own Load.</summary>
    <Fact>
    Public Sub SuiteMenu_OpensTheOtherProgramsForms()
        Dim f = Global.My.MyProject.Forms.Form1
        f.Show()
        Application.DoEvents()
        DialogDriver.Answer(Sub() f.QHmapMenuItem.PerformClick())
        DialogDriver.Answer(Sub() f.FlowOrificeMeteringToolStripMenuItem.PerformClick())
        DialogDriver.Answer(Sub() f.BoilerFeedWaterInjectionToolStripMenuItem.PerformClick())
        Dim forms = {CType(Opened(Of QHmap.MainForm)(), Form), Opened(Of FMD_Tool.Form35)(), Opened(Of QHmap.DewPointForm)()}
        For Each o In forms
            Assert.NotNull(o)
            o.Close()
        Next
        f.Close()
    End Sub

    ''' <summary>Utility's sour-service item shows the Q-H map and leaves 004 up: the user gives the
    ''' map's inlet, then picks its Tools menu's risk item, whose results land in the map's boxes.</summary>
    <Fact>
    Public Sub SulfideStressCrackingItem_ShowsTheMapForTheInletFirst()
        Dim f = Global.My.MyProject.Forms.Form1
        f.Show()
        Application.DoEvents()
        DialogDriver.Answer(Sub() f.SulfideStressCrackingRiskToolStripMenuItem.PerformClick())
        Dim map = Opened(Of QHmap.MainForm)()
        Assert.True(map.Visible AndAlso f.Visible)
        Assert.Null(Opened(Of QHmap.MaterialService)())
        ' The map's Friend controls.
        Dim member = Function(name As String) GetType(QHmap.MainForm).GetProperty(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(map)
        For Each box In {"P1Txt", "T1Txt", "TextBox18", "TextBox19", "TextBox3"}
            CType(member(box), Control).Text = "50"
        Next
        CType(member("SscRiskAnalysisMenuItem"), ToolStripMenuItem).PerformClick()
        Assert.NotEqual("", CType(member("CalcRelHumText"), Control).Text)
        map.Close()
        f.Close()
    End Sub

    ''' <summary>Clicks a button of a form that is not shown (PerformClick needs a visible button).</summary>
    Private Shared Sub Click(b As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(b, {EventArgs.Empty})
    End Sub

    ''' <summary>A trend grid of two sections (column 29): scan (0), seconds (1), values, Hpol (26), QFlow (27).</summary>
    Private Shared Function RecordedMainForm() As Form1
        Dim f = Global.My.MyProject.Forms.Form1
        Dim g = f.DataGridView19
        g.Rows.Clear()
        For r = 0 To 5
            Dim i = g.Rows.Add()
            g(0, i).Value = r \ 2 + 1
            g(1, i).Value = 60 * (r \ 2)
            For c = 2 To 7
                g(c, i).Value = c + r
            Next
            g(22, i).Value = ""
            g(26, i).Value = 1000 + r
            g(27, i).Value = 10 + r
            g(29, i).Value = r Mod 2 + 1
        Next
        For Each c In {f.ComboBox8, f.ComboBox9, f.ComboBox10, f.TimeUnitCombo}
            c.SelectedIndex = 0
        Next
        Return f
    End Function

    ''' <summary>Form33 job: the scatter draws each section's head over flow and marks the selected
    ''' section's latest point; an excluded row is left out; the axis carries the renamed title.</summary>
    <Fact>
    Public Sub Scatter_DrawsEachSectionAndMarksTheSelectedOnesLatestPoint()
        Dim f = RecordedMainForm()
        f.DataGridView19(22, 0).Value = AppText.UiStrings.ExcludedRowTag()
        Dim s = Global.My.MyProject.Forms.Form33
        s.NumericUpDown15.Value = 2
        Analysis.CompressorSolver.TitleLabel = "HEAD"
        s.plot_scatter(1)

        Dim p = AppText.UiStrings.TrendSeriesPrefix()
        Assert.Equal({11.0, 13.0, 15.0}, s.ResultChart.Series(p & 2).Points.Select(Function(q) q.XValue).ToArray())
        Assert.Equal({12.0, 14.0}, s.ResultChart.Series(p & 1).Points.Select(Function(q) q.XValue).ToArray())
        Dim cursor = s.ResultChart.Series(AppText.UiStrings.CursorSeriesName()).Points.Single()
        Assert.Equal({15.0, 1005.0}, {cursor.XValue, cursor.YValues(0)})
        Assert.Equal("HEAD", s.ResultChart.ChartAreas(0).AxisY.Title)
        s.Dispose()
    End Sub

    ''' <summary>Form33 job: the index steps between 1 and the section count and stays there.</summary>
    <Fact>
    Public Sub ScatterIndex_StepsWithinTheSections()
        RecordedMainForm()
        Dim s = Global.My.MyProject.Forms.Form33
        Dim n = Drag_Drop.N_PS
        Drag_Drop.N_PS = 2
        s.NumericUpDown15.Value = 1
        Click(s.Button21)
        Click(s.Button21)
        Assert.Equal("2", s.NumericUpDown15.Text)
        Click(s.Button20)
        Click(s.Button20)
        Assert.Equal("1", s.NumericUpDown15.Text)
        Drag_Drop.N_PS = n
        s.Dispose()
    End Sub

    ''' <summary>Form33 job: pause asks the main form's trend loop to pause and disables the buttons.</summary>
    <Fact>
    Public Sub Pause_SetsThePauseFlagAndDisablesThePauseButtons()
        Dim f = RecordedMainForm()
        Dim s = Global.My.MyProject.Forms.Form33
        Analysis.CompressorSolver.IsDirty = False
        Click(s.TSBT_PAUSE_SCAN)
        Assert.True(Analysis.CompressorSolver.IsDirty)
        Assert.False(s.TSBT_PAUSE_SCAN.Enabled)
        Assert.False(f.pauseButton.Enabled)
        Analysis.CompressorSolver.IsDirty = False
        s.Dispose()
    End Sub

    ''' <summary>Form33 job: the axis rename; a blank answer falls back to the default name.</summary>
    <Fact>
    Public Sub AxisRename_BlankAnswerGivesTheDefaultName()
        RecordedMainForm()
        Dim s = Global.My.MyProject.Forms.Form33
        Dim menu = s.CHANGEBASISToolStripMenuItem
        DialogDriver.Answer(Sub() menu.PerformClick())
        Assert.Equal(AppText.UiStrings.AxisNameDefault(), Analysis.CompressorSolver.TitleLabel)
        Assert.Equal(AppText.UiStrings.AxisNameDefault(), s.ResultChart.ChartAreas(0).AxisY.Title)
        s.Dispose()
    End Sub

    ''' <summary>Form33 job: the latest scan's readout, its clock time from the recording start.</summary>
    <Fact>
    Public Sub ScanReadout_ShowsTheLastRowAndItsClockTime()
        Dim f = RecordedMainForm()
        f.statusTextBox.Text = "12/15/2026 08:00:00"
        f.TimeUnitCombo.SelectedIndex = 1
        For Each c In {f.na, f.nb, f.nc}
            If c.Items.Count = 0 Then c.Items.Add("x")
            c.SelectedIndex = 0
        Next
        Dim s = Global.My.MyProject.Forms.Form33
        s.TXTCYCLE.Text = "3"
        s.plot_scanonly()

        Assert.Equal("120", s.TXTSCAN.Text)
        Assert.Equal("2", s.TXTTIME.Text)
        Assert.Equal(CStr(#12/15/2026 8:02:00 AM#), s.TXTCOMMENT.Text)
        Assert.Equal("12", s.TXTLEVELEN.Text)
        Assert.Equal("3", s.TXTCYCLENO.Text)
        s.Dispose()
    End Sub

    ''' <summary>Form16 job: the Settings menu opens the dialog with the main form's settings; OK writes
    ''' the edits back; the advanced switch disables the main form's numbered boxes, the proxy switch
    ''' its two inputs.</summary>
    <Fact>
    Public Sub Settings_ShowsEditsAndWritesBackTheMainFormsSettings()
        Dim f = Global.My.MyProject.Forms.Form1
        f.Show()
        f.BackupPathTextBox.Text = "1"
        f.ServerTextBox.Text = "plant"
        f.ShowAdvancedCheckBox.Checked = False
        f.SettingsToolStripMenuItem.PerformClick()
        Dim d = Opened(Of Form16)()
        Assert.NotNull(d)
        Assert.Equal("plant", d.ServerTextBox.Text)
        Assert.Equal(1, d.ThemeComboBox.SelectedIndex)
        d.ServerTextBox.Text = "line 2"
        d.ThemeComboBox.SelectedIndex = 2
        d.ShowAdvancedCheckBox.Checked = True
        Assert.False(f.TextBox149.Enabled)
        Assert.False(f.ChannelGroup.Enabled)
        d.UseProxyCheckBox.Checked = Not d.UseProxyCheckBox.Checked
        Assert.Equal(Not d.UseProxyCheckBox.Checked, f.OffsetTextBox.Enabled)
        d.OkButton.PerformClick()

        Assert.Equal("line 2", f.ServerTextBox.Text)
        Assert.Equal("2", f.BackupPathTextBox.Text)
        Assert.True(f.ShowAdvancedCheckBox.Checked)
        f.ShowAdvancedCheckBox.Checked = False
    End Sub

    ''' <summary>Form16 slip: Reset while the first theme is chosen stored 10000, which the next
    ''' opening could not select.</summary>
    <Fact>
    Public Sub Settings_ResetKeepsAThemeTheNextOpeningCanSelect()
        Dim f = Global.My.MyProject.Forms.Form1
        f.BackupPathTextBox.Text = "0"
        Dim d = Global.My.MyProject.Forms.SettingsForm
        d.Show()
        d.ResetButton.PerformClick()
        d.OkButton.PerformClick()
        Assert.Equal("0", f.BackupPathTextBox.Text)
        d = Global.My.MyProject.Forms.SettingsForm
        d.Show()
        Assert.Equal(0, d.ThemeComboBox.SelectedIndex)
        d.Close()
    End Sub

    ''' <summary>Form10 job: printed from its menu (here to the printer stand-in's preview), 10 columns
    ''' make pages of columns 0-4, 5-8 and 9 (the first page started past column 1 before).</summary>
    <Fact>
    Public Sub ReportPrint_PagesTakeFiveThenFourColumnsFromTheFirst()
        Dim r = Global.My.MyProject.Forms.ReportForm
        r.ResultsGrid.Columns.Clear()
        For c = 0 To 9
            r.ResultsGrid.Columns.Add("c" & c, "c" & c)
        Next
        For i = 0 To 12
            r.ResultsGrid.Rows.Add(Enumerable.Range(0, 10).Select(Function(c) CObj(i & "," & c)).ToArray())
        Next
        Dim lastCols As New List(Of String)
        AddHandler r.PrintJob.PrintPage, Sub(s, e) lastCols.Add(r.StatusLabel.Text)
        DialogDriver.Answer(Sub() r.PrintMenuItem.PerformClick())
        Assert.Equal({"4", "8", "9"}, lastCols.ToArray())
        Dim preview = Application.OpenForms.OfType(Of Form).Last()
        Assert.Equal(3, preview.Controls(0).Controls.Count)
        preview.Close()

        ' Fewer rows than a later page starts at: the later pages stay empty, and the job still ends.
        While r.ResultsGrid.Rows.Count > 3
            r.ResultsGrid.Rows.RemoveAt(3)
        End While
        lastCols.Clear()
        AddHandler r.PrintJob.PrintPage, Sub(s, e) e.HasMorePages = e.HasMorePages AndAlso lastCols.Count < 5
        DialogDriver.Answer(Sub() r.PrintMenuItem.PerformClick())
        Assert.Equal({"4", "8", "9"}, lastCols.ToArray())
        Application.OpenForms.OfType(Of Form).Last().Close()
        r.Dispose()
    End Sub

    ''' <summary>Form7 job: the main form's report text, printed from the menu page by page in the
    ''' menu's font (here to the printer stand-in's preview).</summary>
    <Fact>
    Public Sub TextViewerPrint_PrintsTheWholeTextOnPages()
        Dim v = Global.My.MyProject.Forms.Form7
        v.RichTextBox1.Text = String.Join(vbLf, Enumerable.Range(1, 200).Select(Function(i) "line " & i))
        Dim pages = 0
        AddHandler v.PrintDocument1.PrintPage, Sub(s, e) pages += 1
        v.PrintToolStripMenuItem.PerformClick()
        Dim preview = Application.OpenForms.OfType(Of Form).Last()
        Assert.True(pages > 1)
        Assert.Equal(pages, preview.Controls(0).Controls.Count)
        preview.Close()
        v.Dispose()
    End Sub

    ''' <summary>HistorianAnalytics job: Form33's Load opens the suite's historian window on its own
    ''' STA thread, handed the log file that 004 names (CompressorSolver.ReportTitle).</summary>
    <Fact>
    Public Sub Form33Load_OpensTheHistorianOnItsOwnThreadWithTheLogFile()
        Dim dir = IO.Path.Combine(IO.Path.GetTempPath(), "caldezo-log")
        IO.Directory.CreateDirectory(dir)
        Dim log = IO.Path.Combine(dir, "20261215.log")
        IO.File.WriteAllText(log, "")
        Analysis.CompressorSolver.ReportTitle = log
        Analysis.CompressorSolver.ReportSubtitle = "run"
        CaldeZo.ColorPropertyCache.ThreadStart2 = Nothing
        RecordedMainForm()
        Dim s = Global.My.MyProject.Forms.Form33
        s.Show()
        Dim h As QHmap.HistorianAnalytics = Nothing
        For i = 1 To 100
            Application.DoEvents()
            h = Application.OpenForms.OfType(Of QHmap.HistorianAnalytics)().FirstOrDefault()
            If h IsNot Nothing AndAlso h.IsHandleCreated Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Dim builder = GetType(QHmap.HistorianAnalytics).Assembly.GetType("App.Calculation.ChartBuilder")
        Assert.NotNull(h)
        Assert.Equal(log, builder.GetField("FirstLabelText").GetValue(Nothing))
        Assert.Equal("run", builder.GetField("SecondLabelText").GetValue(Nothing))
        Assert.False(Global.My.MyProject.Forms.Form1.PAuseToolStripMenuItem1.Enabled)
        ' Clean-up: the window may already be gone with its thread.
        Try
            h.Invoke(Sub() h.Close())
        Catch ex As InvalidOperationException
        End Try
        For i = 1 To 100
            If h.IsDisposed Then Exit For
            Threading.Thread.Sleep(50)
        Next
        s.Close()
    End Sub

    ''' <summary>Form33 job: stop, once confirmed, ends the recording and hands the auto-save back.</summary>
    <Fact>
    Public Sub Stop_ConfirmedEndsTheRecording()
        RecordedMainForm()
        Dim s = Global.My.MyProject.Forms.Form33
        Analysis.CompressorSolver.IsCalculationRunning = False
        Analysis.CompressorSolver.AutoSave = False
        Dim menu = s.TSBT_STOP_SCAN
        Assert.Equal(1, DialogDriver.Answer(Sub() menu.PerformClick()))
        Assert.True(Analysis.CompressorSolver.IsCalculationRunning)
        Assert.True(Analysis.CompressorSolver.AutoSave)
        Assert.False(s.TSBT_STOP_SCAN.Enabled)
        Analysis.CompressorSolver.IsCalculationRunning = False
        s.Dispose()
    End Sub

    ''' <summary>Form35 job: the section's row of the main form's table fills the dialog; OK writes the
    ''' edits back to every row of that section only.</summary>
    <Fact>
    Public Sub SectionProperties_LoadAndWriteBackTheSectionsRows()
        Dim g = Global.My.MyProject.Forms.Form1.RpntGrid
        g.Rows.Clear()
        For Each sec In {Drag_Drop.C_PS, Drag_Drop.C_PS + 1}
            Dim r = g.Rows.Add()
            g(0, r).Value = sec
            g(11, r).Value = 2
            g(12, r).Value = ""
            g(13, r).Value = "2026-01-0" & sec
        Next
        Dim d As New Form35()
        d.Show()
        Application.DoEvents()
        Assert.Equal(1, d.StatusComboBox.SelectedIndex)
        Assert.Equal(0, d.PriorityComboBox.SelectedIndex)
        Assert.Equal("2026-01-0" & Drag_Drop.C_PS, d.DateTextBox.Text)
        d.PriorityComboBox.SelectedIndex = 2
        d.AmountTextBox.Text = "12.5"
        d.OkButton.PerformClick()

        Assert.Equal({"3", "12.5"}, {CStr(g(12, 0).Value), CStr(g(14, 0).Value)})
        Assert.Equal("", CStr(g(12, 1).Value))
    End Sub

    ''' <summary>Form10 job: copy puts the whole grid on the clipboard when no row is selected.</summary>
    <Fact>
    Public Sub ReportCopy_PutsTheWholeGridOnTheClipboard()
        Dim r = Global.My.MyProject.Forms.ReportForm
        r.Show()
        r.ResultsGrid.Columns.Clear()
        r.ResultsGrid.Columns.Add("a", "a")
        r.ResultsGrid.Columns.Add("b", "b")
        r.ResultsGrid.Rows.Add("Speed", "9000")
        r.ResultsGrid.Rows.Add("Head", "52.5")
        r.ResultsGrid.ClearSelection()
        r.CopyMenuItem.PerformClick()
        Dim text = Clipboard.GetText()
        Assert.Contains("Speed" & vbTab & "9000", text)
        Assert.Contains("Head" & vbTab & "52.5", text)
        r.Close()
    End Sub

End Class
