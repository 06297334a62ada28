Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports Xunit

Public Class AcquisitionAndProjectTests

    ''' <summary>The trend window's Load opens the historian window on a second UI thread, as its code
    ''' does (tested once, in DialogsTests). Mono's text drawing is not thread-safe and now and then
    ''' aborts the runtime when two UI threads draw, so here that thread starts empty.</summary>
    Public Sub New()
        CaldeZo.ColorPropertyCache.ThreadStart2 = Sub()
                                                   End Sub
    End Sub

    ''' <summary>
    ''' A Modbus TCP device on 127.0.0.1 for one test: each input register holds 100 × (address + 1).
    ''' It answers until the test ends or ten seconds have passed, whichever is first.
    ''' </summary>
    Private NotInheritable Class TestDevice
        Implements IDisposable
        Private ReadOnly _listener As New TcpListener(IPAddress.Loopback, 0)
        Private ReadOnly _thread As Thread
        Public ReadOnly Port As Integer

        Public Sub New()
            _listener.Start()
            Port = CType(_listener.LocalEndpoint, IPEndPoint).Port
            _thread = New Thread(AddressOf Serve) With {.IsBackground = True}
            _thread.Start()
        End Sub

        Private Sub Serve()
            Dim stopAt = DateTime.Now.AddSeconds(10)
            Try
                Using client = _listener.AcceptTcpClient(), stream = client.GetStream()
                    client.ReceiveTimeout = 10000
                    Dim request(11) As Byte
                    While DateTime.Now < stopAt AndAlso stream.Read(request, 0, 12) = 12
                        Dim address = request(8) * 256 + request(9), count = request(10) * 256 + request(11)
                        Dim reply As New List(Of Byte)(request.Take(8))
                        reply(5) = CByte(3 + 2 * count)
                        reply.Add(CByte(2 * count))
                        For i = 0 To count - 1
                            Dim value = 100 * (address + i + 1)
                            reply.Add(CByte(value >> 8)) : reply.Add(CByte(value And &HFF))
                        Next
                        stream.Write(reply.ToArray(), 0, reply.Count)
                    End While
                End Using
            Catch ex As Exception
            End Try
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            _listener.Stop()
        End Sub
    End Class

    ''' <summary>A new main form, shown as the program shows it (earlier tests may have left theirs
    ''' in any state).</summary>
    Private Shared Function Fresh() As CaldeZo.Form1
        Global.My.MyProject.Forms.Form1 = Nothing
        Dim f = Global.My.MyProject.Forms.Form1
        f.Show()
        Return f
    End Function

    ''' <summary>The main form configured from its driver, coupling and driven menus with one stage or
    ''' two, the last section chosen in the scheme tree, and the Modbus register table built by its
    ''' menu item.</summary>
    Private Shared Function Form(stages As Integer) As CaldeZo.Form1
        Dim f = Fresh()
        f.EMOTORDOLToolStripMenuItem.PerformClick()
        f.GEARBOXToolStripMenuItem.PerformClick()
        If stages = 1 Then
            f.INLINEENDDRIVEToolStripMenuItem.PerformClick()
        Else
            f.INLINEDRIVETHROUGHToolStripMenuItem.PerformClick()
            f.ToolStripMenuItem5.PerformClick()
        End If
        Section(f, stages)
        Analysis.CompressorSolver.ExportCount = 0
        ' No recording started yet, as in a program just opened.
        Analysis.AppActions.set_d = New DateTime(2000, 1, 1)
        ' The trend window's Load opens the historian on this log, named by its day as the historian reads it.
        Dim logs = Path.Combine(Path.GetTempPath(), "caldezo_logs")
        Directory.CreateDirectory(logs)
        Analysis.CompressorSolver.ReportTitle = Path.Combine(logs, "20261215.log")
        File.WriteAllText(Analysis.CompressorSolver.ReportTitle, "")
        f.DataGridView25.Rows.Clear()
        f.DataGridView19.Rows.Clear()
        f.MODBUSPARAMETERSToolStripMenuItem.PerformClick()
        Return f
    End Function

    ''' <summary>Selects section n in the scheme tree, as a user clicks its node.</summary>
    Private Shared Sub Section(f As CaldeZo.Form1, n As Integer)
        f.TreeView2.SelectedNode = f.TreeView2.Nodes(AppText.UiStrings.RootNodeKey()).Nodes(CStr(n))
    End Sub

    ''' <summary>Clicks a button as a user does: its tab pages brought to the front first.</summary>
    Private Shared Sub Click(button As Button)
        Dim c As Control = button
        While c IsNot Nothing
            If TypeOf c Is TabPage Then CType(c.Parent, TabControl).SelectedTab = CType(c, TabPage)
            c = c.Parent
        End While
        button.PerformClick()
    End Sub

    ''' <summary>Runs action while a timer answers each modal dialog it opens: the button whose result
    ''' or text is answer (a message box), else the accept button, after typing fileName into a
    ''' file dialog's name box. Returns the texts of the dialogs answered.</summary>
    Friend Shared Function Answering(answer As DialogResult, action As Action, Optional fileName As String = Nothing) As List(Of String)
        Dim before = Application.OpenForms.Cast(Of Form)().ToList()
        Dim seen As New List(Of String)
        Dim t As New System.Windows.Forms.Timer() With {.Interval = 300}
        AddHandler t.Tick,
            Sub()
                For Each d In Application.OpenForms.Cast(Of Form)().Where(Function(x) Not before.Contains(x) AndAlso x.Modal).ToList()
                    seen.Add(d.Text & ":" & String.Join(",", AllControls(d).Select(Function(c) c.Text)))
                    If fileName IsNot Nothing Then
                        For Each box In AllControls(d).OfType(Of ComboBox)().Where(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                            box.Text = fileName
                        Next
                    End If
                    Dim b = AllControls(d).OfType(Of Button)().FirstOrDefault(Function(x) x.DialogResult = answer OrElse x.Text.Replace("&", "") = answer.ToString())
                    If b IsNot Nothing Then
                        b.PerformClick()
                    ElseIf d.AcceptButton IsNot Nothing Then
                        d.AcceptButton.PerformClick()
                    Else
                        d.Close()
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

    ''' <summary>Pumps the form's messages until done, then half a second more, so the recording
    ''' thread's last call (the plots) has run before the test ends.</summary>
    Private Shared Sub WaitFor(done As Func(Of Boolean))
        Dim stopAt = DateTime.Now.AddSeconds(15)
        While Not done() AndAlso DateTime.Now < stopAt
            Application.DoEvents()
            Thread.Sleep(20)
        End While
        Dim settled = DateTime.Now.AddSeconds(0.5)
        While DateTime.Now < settled
            Application.DoEvents()
            Thread.Sleep(20)
        End While
        ' The trend window's Load opened the historian window on a thread of its own: it is closed,
        ' so that no second UI thread outlives the test.
        For Each w In Application.OpenForms.OfType(Of QHmap.HistorianAnalytics)().ToList()
            Dim shownBy = DateTime.Now.AddSeconds(5)
            While Not w.IsHandleCreated AndAlso DateTime.Now < shownBy
                Thread.Sleep(20)
            End While
            If w.IsHandleCreated Then w.Invoke(New Action(AddressOf w.Close))
            Dim closedBy = DateTime.Now.AddSeconds(5)
            While Not w.IsDisposed AndAlso DateTime.Now < closedBy
                Thread.Sleep(20)
            End While
        Next
    End Sub

    ''' <summary>Points the trend at the test device, each of the first registers scaled to 0-655.35,
    ''' records until the trend grid holds more than rowsWanted rows, then pauses.</summary>
    Private Shared Sub RecordFromDevice(f As CaldeZo.Form1, device As TestDevice, registers As Integer, rowsWanted As Integer)
        Record(f, device, registers, rowsWanted)
        Click(f.pauseButton)
        WaitFor(Function() f.ValueBox.Text <> "RECORDING")
    End Sub

    ''' <summary>Points the trend at the test device and records until the trend grid holds more than
    ''' rowsWanted rows; the timeout, the scan interval and the clear count keep their start values.</summary>
    Private Shared Sub Record(f As CaldeZo.Form1, device As TestDevice, registers As Integer, rowsWanted As Integer)
        For r = 0 To registers - 1
            f.DataGridView25(6, r).Value = 0
            f.DataGridView25(7, r).Value = 655.35
        Next
        f.ComboBoxModbusProtocol.SelectedIndex = 0
        f.TextBox105.Text = "127.0.0.1"
        f.TextBox116.Text = CStr(device.Port)
        Click(f.RunButton)
        WaitFor(Function() f.DataGridView19.Rows.Count > rowsWanted)
    End Sub

    ''' <summary>Puts the stage counts back and closes the main form, so the next test opens a new one.</summary>
    Private Shared Sub Done(f As CaldeZo.Form1)
        CaldeZo.Drag_Drop.N_PS = 0
        Analysis.CompressorSolver.IsDirty = False
        Analysis.CompressorSolver.IsCalculationRunning = False
        f.Close()
    End Sub

    ''' <summary>Six register rows per stage, addresses from 300001; the unit combos set the rows they name.</summary>
    <Fact>
    Public Sub RegisterTable_SixRowsPerStage_UnitsFollowTheirCombos()
        Dim f = Form(2)
        Assert.Equal(12, f.DataGridView25.Rows.Count)
        Assert.Equal(300007, CInt(f.DataGridView25(3, 6).Value))
        Assert.Equal(2, CInt(f.DataGridView25(10, 11).Value))
        f.ComboFLUnit.SelectedIndex = 8
        Assert.Equal(f.ComboFLUnit.Items(8).ToString(), f.DataGridView25(8, 0).Value)
        Assert.Equal(f.ComboFLUnit.Items(8).ToString(), f.DataGridView25(8, 6).Value)
        Assert.NotEqual(f.ComboFLUnit.Items(8).ToString(), f.DataGridView25(8, 7).Value)
        Assert.True(f.ToolStripButton19.Enabled)
        Done(f)
    End Sub

    ''' <summary>Run connects to the device, each scan reads the registers, scales them to the
    ''' engineering range and adds a trend row; Pause ends the recording and disconnects.</summary>
    <Fact>
    Public Sub Trend_ReadsTheDeviceIntoTheTrendGrid_PauseEnds()
        Using device As New TestDevice()
            Dim f = Form(1)
            RecordFromDevice(f, device, 6, 2)

            Assert.Equal(1, CInt(f.DataGridView19(0, 0).Value))
            Assert.Equal(2, CInt(f.DataGridView19(0, 1).Value))
            ' Flow is register 0, the pressures 1 and 3, the temperatures 2 and 4, the speed 5.
            Assert.Equal({1.0, 2.0, 3.0, 4.0, 5.0, 6.0},
                         {6, 2, 3, 4, 5, 7}.Select(Function(c) Math.Round(CDbl(f.DataGridView19(c, 0).Value), 6)).ToArray())
            Assert.Equal(1, CInt(f.DataGridView19(29, 0).Value))
            Assert.Equal(Color.Red, f.ConnectionStatusLabel.BackColor)
            Assert.True(f.ClearButton.Enabled)
            Done(f)
        End Using
    End Sub

    <Fact>
    Public Sub Trend_WithAnEmptyClearInterval_KeepsRecording()
        Using device As New TestDevice()
            Dim f = Form(1)
            f.TextBox114.Text = ""
            RecordFromDevice(f, device, 6, 3)
            Assert.Equal({1, 2, 3}, Enumerable.Range(0, 3).Select(Function(r) CInt(f.DataGridView19(0, r).Value)).ToArray())
            Done(f)
        End Using
    End Sub

    ''' <summary>With two stages the recording first loads each stage's section map from the
    ''' project folder and works out its mass flow and thermal power (no correction chosen: factor
    ''' 1), then each scan adds one trend row per stage.</summary>
    <Fact>
    Public Sub Trend_TwoStages_LoadsTheSectionMapsAndRecordsEachStage()
        Dim folder = Path.Combine(Path.GetTempPath(), "caldezo_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Using device As New TestDevice()
            Dim f = Form(2)
            f.DataGridView2(4, 0).Value = folder
            f.DataGridView2(1, 0).Value = "p"
            For n = 1 To 2
                File.WriteAllText(Path.Combine(folder, "p_section" & n & ".csv"), "GAS,100,300,4,0,0,2" & vbLf & "GAS,120,310,5,0,0,3" & vbLf)
            Next
            f.DataGridView3(0, 0).Value = 2 : f.DataGridView3(1, 0).Value = 4
            f.DataGridView3(2, 0).Value = AppText.UiStrings.ListEndMarker()
            f.SecondGrid.Rows.Insert(0, 1)
            f.SecondGrid(9, 0).Value = 1
            f.SecondGrid(15, 0).Value = 1
            f.CheckBox10.Checked = True
            RecordFromDevice(f, device, 12, 4)

            Assert.Equal({1, 1, 2, 2}, Enumerable.Range(0, 4).Select(Function(r) CInt(f.DataGrid(13, r).Value)).ToArray())
            For r = 0 To 3
                Assert.True(CDbl(f.DataGrid(14, r).Value) > 0 AndAlso CDbl(f.DataGrid(15, r).Value) > 0 AndAlso
                            Not Double.IsInfinity(CDbl(f.DataGrid(15, r).Value)), CStr(f.DataGrid(15, r).Value))
            Next
            Assert.Equal({1, 2}, {CInt(f.DataGridView19(29, 0).Value), CInt(f.DataGridView19(29, 1).Value)})
            ' Stage 2's flow is register 6.
            Assert.Equal(7.0, Math.Round(CDbl(f.DataGridView19(6, 1).Value), 6))
            Done(f)
        End Using
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>With two stages, the recording ends as its loop says, once the current process
    ''' section, the scheme tree's selection, is the last; until then Stop leaves it running.</summary>
    <Fact>
    Public Sub Trend_TwoStages_StopEndsOnceTheLastSectionIsSelected()
        Using device As New TestDevice()
            Dim f = Form(2)
            Section(f, 1)
            Record(f, device, 12, 2)
            Click(f.Button48)
            Dim rows = f.DataGridView19.Rows.Count
            WaitFor(Function() f.DataGridView19.Rows.Count > rows + 2)
            Assert.Equal("RECORDING", f.ValueBox.Text)
            Section(f, 2)
            WaitFor(Function() f.ValueBox.Text <> "RECORDING")
            Assert.Equal("WELCOME", f.ValueBox.Text)
            Assert.Equal(Color.Red, f.ConnectionStatusLabel.BackColor)
            Done(f)
        End Using
    End Sub

    ''' <summary>With no device answering, the first scan fails, shows the connection's error and ends the recording.</summary>
    <Fact>
    Public Sub Trend_WithNoDevice_EndsWithTheError()
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Dim f = Form(1)
        f.ComboBoxModbusProtocol.SelectedIndex = 0
        f.TextBox105.Text = "127.0.0.1"
        f.TextBox116.Text = CStr(port)
        Click(f.RunButton)
        WaitFor(Function() f.ValueBox.Text <> "RECORDING")

        Assert.Equal(0, f.DataGridView19.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        Assert.NotEqual("RECORDING", f.ValueBox.Text)
        Assert.Equal(Color.Red, f.ConnectionStatusLabel.BackColor)
        Assert.True(f.ClearButton.Enabled)
        Done(f)
    End Sub

    ''' <summary>With no network the update check reports the unreachable server once and
    ''' leaves the program's files as they were.</summary>
    <Fact>
    Public Sub UpdateCheck_Offline_ReportsAndDeletesNothing()
        Dim f = Fresh()
        Dim files = Directory.GetFiles(Application.StartupPath)
        Dim shown = Answering(DialogResult.OK, Sub() f.CheckUpdateToolStripMenuItem.PerformClick())
        Assert.Equal(1, shown.Count)
        Assert.Equal(files, Directory.GetFiles(Application.StartupPath))
        Done(f)
    End Sub

    ''' <summary>Chart1's print preview shows the chart page (here through the printer stand-in,
    ''' as no printer is installed) with the project header, without a message box in between.</summary>
    <Fact>
    Public Sub PrintPreview_ShowsTheChartPage()
        Dim f = Fresh()
        f.DataGridView2(0, 0).Value = "Plant A"
        Dim pages = 0
        AddHandler f.PrintDocument3.PrintPage, Sub(s, e) pages += 1
        Dim before = Application.OpenForms.Count
        Dim shown = Answering(DialogResult.OK, Sub() f.PrintPreviewToolStripMenuItem.PerformClick())
        Assert.Empty(shown)
        Assert.Equal(1, pages)
        Dim preview = Application.OpenForms.Cast(Of Form)().Last()
        Assert.Equal(before + 1, Application.OpenForms.Count)
        Assert.Equal(1, preview.Controls(0).Controls.Count)
        preview.Close()
        Done(f)
    End Sub

    ''' <summary>File/Exit asks first; No keeps the program and its temporary files.</summary>
    <Fact>
    Public Sub Exit_AnsweredNo_KeepsTheProgramAndItsFiles()
        Dim folder = Path.Combine(Path.GetTempPath(), "caldezo_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Dim temp = folder & AppText.UiStrings.TempFileOne()
        File.WriteAllText(temp, "")
        Analysis.CompressorSolver.ModelVersion = folder
        Analysis.CompressorSolver.ViewMode = 0
        Dim f = Fresh()
        Dim shown = Answering(DialogResult.No, Sub() f.ExitToolStripMenuItem.PerformClick())
        Assert.Equal(1, shown.Count)
        Assert.True(f.Visible)
        Assert.Equal(FormWindowState.Normal, f.WindowState)
        Assert.True(File.Exists(temp))
        Done(f)
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>File/Open first offers to save the open project, then shows the project window.</summary>
    <Fact>
    Public Sub Open_AsksToSaveThenShowsTheProjectWindow()
        Dim f = Fresh()
        Dim shown = Answering(DialogResult.No, Sub() f.OpenToolStripMenuItem.PerformClick())
        Assert.Equal(1, shown.Count)
        Assert.True(Application.OpenForms.OfType(Of CaldeZo.Form17)().Any())
        Global.My.MyProject.Forms.Form17.Close()
        Done(f)
    End Sub

    ''' <summary>The trend grid's menu clears, fills with the gas chosen in the tree, hides and
    ''' shows the computed columns and empties the grid; the map grid's menu clears its cells.</summary>
    <Fact>
    Public Sub TrendGridMenus_EditTheSelectedCells()
        Dim f = Fresh()
        Dim g = f.DataGridView19
        g.Rows.Clear()
        g.Rows.Add(2)
        g(2, 0).Value = "5" : g(3, 0).Value = "6"
        g.ClearSelection()
        g(2, 0).Selected = True
        f.ToolStripMenuItem17.PerformClick()
        Assert.Equal("", "" & g(2, 0).Value)
        Assert.Equal("6", g(3, 0).Value)
        Dim gas = f.TreeView1.Nodes.Add("N2", "N2")
        f.TreeView1.SelectedNode = gas
        f.ToolStripMenuItem16.PerformClick()
        Assert.Equal("N2", g(2, 0).Value)
        gas.Remove()
        ' With no gas chosen the cells stay, and new rows are allowed again.
        f.TreeView1.SelectedNode = Nothing
        f.ToolStripMenuItem16.PerformClick()
        Assert.Equal("N2", g(2, 0).Value)
        Assert.True(g.AllowUserToAddRows)
        f.LOGDATAONLYToolStripMenuItem.PerformClick()
        Assert.False(g.Columns(9).Visible)
        Assert.True(g.Columns(8).Visible)
        f.SHOWALLDATAToolStripMenuItem.PerformClick()
        Assert.True(g.Columns(9).Visible)
        f.ToolStripMenuItem18.PerformClick()
        Assert.Equal(0, g.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))

        Dim m = f.DataGridView21
        If m.Rows.Count = 0 Then m.Rows.Add()
        m(1, 0).Value = "7"
        m.ClearSelection()
        m(1, 0).Selected = True
        f.CLEARToolStripMenuItem.PerformClick()
        Assert.Equal(AppText.UiStrings.BlankText(), "" & m(1, 0).Value)
        Done(f)
    End Sub

    ''' <summary>With the cursor shown, moving over a point of a numbered series gives
    ''' that series its tooltip; the scatter item opens the trend window.</summary>
    <Fact>
    Public Sub ChartCursor_TooltipsThePointUnderTheMouse_ScatterOpensTheWindow()
        Dim f = Fresh()
        f.Tab.SelectedIndex = 3
        Application.DoEvents()
        Dim s = f.Chart1.Series.Add(AppText.UiStrings.SZ() & "1")
        s.Points.AddXY(0.5, 0.5)
        Dim area = f.Chart1.ChartAreas(0)
        Dim x = CInt(area.AxisX.ValueToPixelPosition(0.5)), y = CInt(area.AxisY.ValueToPixelPosition(0.5))
        Dim move = GetType(Control).GetMethod("OnMouseMove", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        f.SHOWCURSORToolStripMenuItem.Checked = False
        ' A pixel aside: the chart ignores a MouseMove at the same spot as the one before.
        move.Invoke(f.Chart1, {New MouseEventArgs(MouseButtons.None, 0, x + 1, y, 0)})
        Assert.True(String.IsNullOrEmpty(s.ToolTip))
        f.SHOWCURSORToolStripMenuItem.Checked = True
        move.Invoke(f.Chart1, {New MouseEventArgs(MouseButtons.None, 0, x, y, 0)})
        Assert.Equal(AppText.UiStrings.kA() & 1 & AppText.UiStrings.ka(), s.ToolTip)
        f.Chart1.Series.Remove(s)

        f.SCATTERToolStripMenuItem.PerformClick()
        Assert.True(Global.My.MyProject.Forms.Form33.Visible)
        WaitFor(Function() True)
        Done(f)
    End Sub

    ''' <summary>File/New opens the new-project dialog, whose button creates the project
    ''' folder and file in the folder chosen; the project menu's backup zips that folder beside it.</summary>
    <Fact>
    Public Sub Project_CreateThenBackup_ZipsTheProjectFolder()
        Dim parent = Path.Combine(Path.GetTempPath(), "caldezo_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(parent)
        Try
            Dim f = Fresh()
            f.DataGridView2(4, 0).Value = parent
            f.NewToolStripMenuItem.PerformClick()
            Dim dialog = Global.My.MyProject.Forms.Form4
            ' Without a name the dialog asks for one and makes no folder.
            Assert.Equal(1, Answering(DialogResult.OK, Sub() dialog.Button2.PerformClick()).Count)
            Assert.Empty(Directory.GetDirectories(parent))
            f.NewToolStripMenuItem.PerformClick()
            dialog = Global.My.MyProject.Forms.Form4
            dialog.TextBox2.Text = "pump1"
            Dim shown = Answering(DialogResult.OK, Sub() dialog.Button2.PerformClick())
            Dim folder = Path.Combine(parent, "pump1")
            Assert.True(File.Exists(Path.Combine(folder, "pump1" & AppText.UiStrings.ProjectExtension())), String.Join("|", shown))
            Assert.Equal(folder, Analysis.CompressorSolver.ModelVersion)
            Assert.Equal("pump1" & AppText.UiStrings.ProjectExtension(), f.ProjectNameLabel.Text)

            Directory.CreateDirectory(Path.Combine(folder, "sub"))
            File.WriteAllText(Path.Combine(folder, "sub", "a.csv"), "1,2")
            ' No backup while a recording of several stages runs.
            f.ValueBox.Text = "RECORDING" : CaldeZo.Drag_Drop.N_PS = 2
            f.BackupMenu.PerformClick()
            Assert.Empty(Directory.GetFiles(parent, "*.zip"))
            f.ValueBox.Text = "" : CaldeZo.Drag_Drop.N_PS = 0
            f.BackupMenu.PerformClick()
            Dim zip = Directory.GetFiles(parent, "pump1_*.zip").Single()
            Using archive = IO.Compression.ZipFile.OpenRead(zip)
                Assert.Equal({"pump1" & AppText.UiStrings.ProjectExtension(), "sub/a.csv"},
                             archive.Entries.Select(Function(en) en.FullName.Replace("\", "/")).OrderBy(Function(n) n).ToArray())
            End Using
            Assert.False(Directory.Exists(folder & AppText.UiStrings.Sv()))

            ' Save As copies the project file, once per stage, to the name given.
            CaldeZo.Drag_Drop.N_PS = 1
            Answering(DialogResult.OK, Sub() f.SaveAsToolStripMenuItem.PerformClick(), Path.Combine(parent, "copy1"))
            Assert.True(File.Exists(Path.Combine(parent, "copy1" & AppText.UiStrings.ReportSuffix() & AppText.UiStrings.GraphExtensionA())))
            Assert.Equal("pump1", f.DataGridView2(1, 0).Value)

            ' A second project of the same name in the same folder is refused with a message.
            f.DataGridView2(4, 0).Value = parent
            f.NewToolStripMenuItem.PerformClick()
            dialog = Global.My.MyProject.Forms.Form4
            dialog.TextBox2.Text = "pump1"
            shown = Answering(DialogResult.OK, Sub() dialog.Button2.PerformClick())
            Assert.True(File.Exists(Path.Combine(folder, "pump1" & AppText.UiStrings.ProjectExtension())), String.Join("|", shown))
            Done(f)
        Finally
            Directory.Delete(parent, True)
        End Try
    End Sub

End Class
