Imports System.Threading
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.IO.Ports
Imports System.IO.Compression
Imports Analysis

Namespace CaldeZo
Partial Public Class Form1
    Inherits Form

    Dim _trendThread As Threading.Thread
    Dim _cycleCount As Integer
    Dim _startOffset As TimeSpan

    Sub start_trend()
        Form58.Close()

        If CompressorSolver.IsCalculationRunning Then
            AppActions.set_d = New DateTime(2000, 1, 1, 0, 0, 0)
            DataGridView19.Rows.Clear()
        End If
        If Drag_Drop.N_PS > 1 Then
            FormWorkflow.get_data_modbus_all()
            LOAD_ALL_SECTION_MAPS()
        End If

        CompressorSolver.AutoSave = False
        Button42.Enabled = False
        ClearButton.Enabled = False
        TOOLitem_refresh_clear_all.Enabled = False
        ValueBox.Text = "RECORDING"
        TOOLitem_refresh_clear_all.BackColor = Color.Green


        CompressorSolver.IsCalculationRunning = False
        CompressorSolver.IsDirty = False

        _trendThread = New Thread(AddressOf RunTrendLoop)
        _trendThread.Start()

    End Sub
    Private Sub RunTrendLoop()
        If AppActions.set_d = New DateTime(2000, 1, 1, 0, 0, 0) Then
            AppActions.set_d = DateTime.Now
            AppActions.settime = AppActions.set_d.ToString
        Else
            AppActions.set_d = AppActions.settime
        End If

        Dim iter = 0
        Do
            If CompressorSolver.AutoSave Then
                Me.Invoke(New UiAction(AddressOf EnableStartButton))
            End If
            _cycleCount = iter
            If iter > 0 Then
                Thread.Sleep(CInt(Me.Invoke(New Func(Of String)(Function() EndBox.Text))) * 1000)
            End If
            If CompressorSolver.IsCalculationRunning And Drag_Drop.C_PS = Drag_Drop.N_PS Then
                Me.Invoke(New UiAction(AddressOf ResetControlsStopped))
                Exit Do
            ElseIf CompressorSolver.IsDirty And Drag_Drop.C_PS = Drag_Drop.N_PS Then
                Me.Invoke(New UiAction(AddressOf ResetControlsPaused))
                Exit Do
            Else
                Me.Invoke(New UiAction(AddressOf UpdateTrendTick))
            End If

            Dim clearEvery As Integer
            If iter > 0 AndAlso Integer.TryParse(CStr(Me.Invoke(New Func(Of String)(Function() TextBox114.Text))), clearEvery) AndAlso clearEvery > 0 AndAlso iter Mod clearEvery = 0 Then
                Me.Invoke(New UiAction(AddressOf ClearRows))
            End If
            iter = iter + 1
            If iter > 10000000 Then
                Me.Invoke(New UiAction(AddressOf AbortTrendThread))
                Exit Do
            End If
        Loop

        Me.Invoke(New UiAction(AddressOf PlotTrendViews))
    End Sub

    Private Sub PlotTrendViews()
        Form33.plot_scanonly(1)
        Form33.plot_scatter(1)
        Form33.plot_trend(0, 0)
    End Sub

    Private Sub EnableStartButton()
        Button42.Enabled = True
    End Sub
    Private Sub ClearRows()
        DataGridView19.Rows.Clear()
    End Sub
    Private Sub ShowTrendWindow()


        If SecondRadioButton.Checked Then
            If Not (Application.OpenForms().OfType(Of Form33).Any) Then
                Form33.Show()
                If CompressorSolver.ShowGrid = True Then
                    Form33.Hide()
                End If
                Form33.ChartToolStripMenuItem.Enabled = False
            End If
            Form33.plot_scanonly(1)
            Form33.plot_trend(0, 0)
        End If
    End Sub
    Private Sub AbortTrendThread()


        Try
            _trendThread.Abort()
        Catch ex As Exception

        Finally
            ClearButton.Enabled = True
            TOOLitem_refresh_clear_all.Enabled = True
            ValueBox.Text = "STARTING..."
            Button42.Enabled = True
        End Try

    End Sub
    Private Sub AbortTrendAndReset()
        Try
            _trendThread.Abort()
        Catch ex As Exception

        Finally
            ClearButton.Enabled = True
            TOOLitem_refresh_clear_all.Enabled = True
            ValueBox.Text = "ERROR CONNECTION"

        End Try

    End Sub
    Private Sub ResetControlsStopped()
        ClearButton.Enabled = True
        TOOLitem_refresh_clear_all.Enabled = True
        ValueBox.Text = "WELCOME"

        disconnectModbus()
        Form33.ChartToolStripMenuItem.Enabled = True
        ClearButton.Enabled = True
        Form33.TSBT_PAUSE_SCAN.Enabled = False
        Form33.TSBT_STOP_SCAN.Enabled = False

    End Sub
    Private Sub ResetControlsPaused()
        ClearButton.Enabled = True
        TOOLitem_refresh_clear_all.Enabled = True
        ValueBox.Text = "WELCOME"

        disconnectModbus()
        Form33.ChartToolStripMenuItem.Enabled = True
        ClearButton.Enabled = True
        Form33.TSBT_PAUSE_SCAN.Enabled = False
        Form33.TSBT_STOP_SCAN.Enabled = False

    End Sub
    Private Sub UpdateTrendTick()
        AppActions.elapsedSeconds = (Now - AppActions.set_d).TotalSeconds
        Form33.TXTCYCLE.Text = CStr(_cycleCount)
        If StatusTextBox.Text = "" Then
            StatusTextBox.Text = CStr(AppActions.set_d)
            TextBox324.Text = CStr(AppActions.set_d)
        End If
        If DataGridView19.Rows.Count = 1 Then
            StatusTextBox.Text = CStr(AppActions.set_d.AddSeconds(_startOffset.TotalSeconds))
            TextBox324.Text = CStr(AppActions.set_d.AddSeconds(_startOffset.TotalSeconds))
        End If
        AppActions.ReadScanData()
        If FirstRadioButton.Checked Then
            Processor.UpdateScatter(1)
            If Not (Application.OpenForms().OfType(Of Form33).Any) Then
                Form33.Show()
                If CompressorSolver.ShowGrid Then
                    Form33.Hide()
                End If
                Form33.ChartToolStripMenuItem.Enabled = False
                Form33.ScatterItem1.Visible = True
                Form33.ScatterItem2.Visible = True
                Form33.TrendItem1.Visible = True
                Form33.TrendItem2.Visible = True
                Form33.ScatterItem3.Visible = True
                Form33.ScatterItem4.Visible = True
                Form33.ChartItem.Visible = True
                Form33.TrendItem1.Enabled = True
                Form33.TrendItem2.Enabled = True
                Form33.ScatterItem1.Enabled = True
                Form33.ScatterItem2.Enabled = True
                Form33.ScatterItem3.Enabled = True
                Form33.ScatterItem4.Enabled = True
                Form33.ScatterItem5.Visible = True
                Form33.ScatterItem6.Visible = True
                Form33.ScatterItem7.Visible = True
                Form33.TrendItem3.Visible = False
                Form33.TrendAutoCheck.Visible = False
                Form33.ScatterItem1.PerformClick()
                Form33.ScatterItem2.PerformClick()
            End If
            Form33.plot_scatter(1)
            Form33.plot_trend(0, 0)
            If Form33.CalibrateCheck.Checked Then
                Calibrator.UpdateCalibration()
            End If
        End If
        If SecondRadioButton.Checked Then
            If Not (Application.OpenForms().OfType(Of Form33).Any) Then
                Form33.Show()
                If CompressorSolver.ShowGrid Then
                    Form33.Hide()
                End If
                Form33.ChartToolStripMenuItem.Enabled = False
                Form33.ScatterItem1.Visible = False
                Form33.ScatterItem2.Visible = False
                Form33.ScatterItem3.Visible = False
                Form33.ScatterItem4.Visible = False
                Form33.ChartItem.Visible = True
                Form33.ScatterItem5.Visible = False
                Form33.ScatterItem6.Visible = False
                Form33.ScatterItem7.Visible = False
                Form33.TrendItem3.Visible = True
                Form33.TrendItem1.PerformClick()
                Form33.TrendItem2.PerformClick()
                Form33.TrendItem1.Enabled = False
                Form33.TrendItem2.Enabled = False
                Form33.ScatterItem1.Enabled = False
                Form33.ScatterItem2.Enabled = False
                Form33.ScatterItem3.Enabled = False
                Form33.ScatterItem4.Enabled = False
                Form33.ScatterItem1.Visible = False
                Form33.ScatterItem2.Visible = False
            End If
            If Form33.TrendAutoCheck.Checked Then
                If Form33.TrendItem1.Enabled And Form33.TrendItem2.Enabled Then
                    Form33.TrendItem1.Enabled = True
                    Form33.TrendItem2.Enabled = True
                    Form33.TrendItem1.PerformClick()
                    Form33.TrendItem2.PerformClick()
                    Form33.TrendItem1.Enabled = False
                    Form33.TrendItem2.Enabled = False
                End If
                Processor.UpdateTrend(0)
            End If
            Form33.plot_scanonly(1)
            Form33.plot_scatter(1)
            Form33.plot_trend(0, 0)
            If Form33.CalibrateCheck.Checked Then
                Calibrator.UpdateCalibration()
            End If
        End If
    End Sub
    Private Sub OnStopClick(sender As Object, e As EventArgs) Handles Button48.Click
        STOP_trend()

    End Sub
    Sub STOP_trend()

        CompressorSolver.IsCalculationRunning = True

    End Sub
    Private Sub OnPauseClick(sender As Object, e As EventArgs) Handles pauseButton.Click
        pause_trend()
    End Sub
    Sub pause_trend()

        CompressorSolver.IsDirty = True

    End Sub
    Sub errormodbus_trend()

        CompressorSolver.IsCalculationRunning = True
        ClearButton.Enabled = True
        TOOLitem_refresh_clear_all.Enabled = True

    End Sub
    Private Sub OnOptionsToggled(sender As Object, e As EventArgs) Handles activeCheckBox.CheckedChanged
        StartBox.Enabled = ActiveCheckBox.Checked
        NameTextBox.Enabled = ActiveCheckBox.Checked
    End Sub
    Private Sub OnClearDataClick(sender As Object, e As EventArgs)
        ActionRunner.clear_database_offline()
    End Sub

    Private Sub OnShowConsoleClick(sender As Object, e As EventArgs) Handles consoleMenuItem.Click
        If ValueBox.Text <> "RECORDING" Or Drag_Drop.N_PS = 1 Then
            Utilities_ProcessTV.show_console()
        End If

    End Sub
    Private Sub OnOpenSectionClick(sender As Object, e As EventArgs)
        If ValueBox.Text <> "RECORDING" Or Drag_Drop.N_PS = 1 Then
            FormWorkflow.load_csv_modbus()
        End If
    End Sub
    Private Sub OnBrowseFolderClick(sender As Object, e As EventArgs) Handles OpenToolStripMenuItem.Click, LoadProjectMenu.Click

        If Not (ValueBox.Text = "RECORDING" And Drag_Drop.N_PS > 1) Then
            Dim path As New FolderBrowserDialog

            If SaveToolStripMenuItem.Enabled Then
                FormWorkflow.SaveTrendData()
                FormWorkflow.SaveOnPrompt()
            End If
            Form17.Show()
        End If
    End Sub

    Private Sub OnShowHelpClick(sender As Object, e As EventArgs) Handles SettingsToolStripMenuItem.Click
        If ValueBox.Text <> "RECORDING" Or Drag_Drop.N_PS = 1 Then
            Form18.Show()
            Form18.TopMost = True
            Form18.TopMost = False
        End If
    End Sub
    Private Sub OnSectionMapClick(sender As Object, e As EventArgs)
        If ValueBox.Text <> "RECORDING" Or Drag_Drop.N_PS = 1 Then
            FormWorkflow.SaveTrendData()
            FormWorkflow.chart_map()
        End If
    End Sub

    Private Sub OnRefreshMapsClick(sender As Object, e As EventArgs) Handles SaveAsToolStripMenuItem.Click, SaveAsMenu.Click
        If ValueBox.Text <> "RECORDING" Or Drag_Drop.N_PS = 1 Then
            FormWorkflow.SaveTrendData()
            FormWorkflow.SaveProjectAs()
        End If
    End Sub

    Private Sub OnToolbarButtonClick(sender As Object, e As EventArgs)
        If ValueBox.Text <> "RECORDING" Or Drag_Drop.N_PS = 1 Then
            THERMODESIGNSECTIONToolStripMenuItem.PerformClick()
        End If
    End Sub
    Private Sub OnGridButtonClick(sender As Object, e As EventArgs)
        If ValueBox.Text <> "RECORDING" Or Drag_Drop.N_PS = 1 Then
            ThermoDesignToolStripMenuItem.PerformClick()
        End If
    End Sub
    Private Sub OnTabJClick(sender As Object, e As EventArgs)
        If ValueBox.Text <> "RECORDING" Or Drag_Drop.N_PS = 1 Then
            ResetTabsLayout()
        End If
    End Sub

    Private Sub ResetTabsLayout()

        Tab.SelectedIndex = 7
        TabControl2.SelectedIndex = 1
        ActionRunner.settimedata()
        ActionRunner.startdaequip()
        ActionRunner.stopdaequip()
        TXTmaxdata.Text = Drag_Drop.C_PS
        TabControl1.TabPages.Remove(TabPage31)


    End Sub

    Private Sub OnTabZeroClick(sender As Object, e As EventArgs)
        If ValueBox.Text <> "RECORDING" Or Drag_Drop.N_PS = 1 Then
            TabControl2.SelectedIndex = 0
        End If
    End Sub

    Private Sub OnResetCounterClick(sender As Object, e As EventArgs)
        If ValueBox.Text <> "RECORDING" Or Drag_Drop.N_PS = 1 Then
            ResetCounterView()
        End If
    End Sub
    Private Sub ResetCounterView()
        Label37.Text = 0
        ModeRefresher.loadfieldfilter()
        TabControl2.SelectedIndex = 2

    End Sub

    Private Sub ShowDataView()
        If CompressorSolver.ExportCount <> 0 Then
            TabControl2.SelectedIndex = 3
            Return
        Else
            CompressorSolver.ExportCount = 1
        End If
        FormWorkflow.SaveTrendData()
        Tab.SelectedIndex = 12
        ComboPrUnit.SelectedIndex = 0
        ComboTUnit.SelectedIndex = 0
        ComboFLUnit.SelectedIndex = 0
        ComboBox37.SelectedIndex = 0

        If CheckBoxShowData.Checked Then
            For i = 9 To DataGridView19.Columns.Count - 1
                DataGridView19.Columns(i).Visible = True
            Next
        Else
            For i = 9 To DataGridView19.Columns.Count - 1
                DataGridView19.Columns(i).Visible = False
            Next
        End If

        InitializeColorComboBoxes()
        PopulateGridRowsA()
        PopulateDefaultRows()
        ComboBoxModbusProtocol.SelectedIndex = 0
        ComboBoxParity.SelectedIndex = 0
        ComboBoxFormat.SelectedIndex = 0
        SourceCombo.SelectedIndex = 1

        ApplyDefaultSelections()
        Calibrator.LoadCalibration()
        TabControl2.SelectedIndex = 3

        ToolStripButton12.Enabled = True
        OpcTagButton.Enabled = True

        ToolStripButton17.Enabled = True

        If ComboFLUnit.SelectedIndex > 7 Then
            ToolStripButton19.Enabled = True
        Else
            ToolStripButton19.Enabled = False
        End If

    End Sub
    Private Sub OnShowDataClick(sender As Object, e As EventArgs) Handles MODBUSPARAMETERSToolStripMenuItem.Click
        ShowDataView()
    End Sub

    Private Sub OnConnectClick(sender As Object, e As EventArgs) Handles Button46.Click
        connectModbus()
    End Sub
    Private Sub OnDisconnectClick(sender As Object, e As EventArgs) Handles Button47.Click
        CompressorSolver.IsCalculationRunning = True
        ClearButton.Enabled = True
        TOOLitem_refresh_clear_all.Enabled = True
        Me.DataGridView19.Rows.Clear()

        AppActions.set_d = New DateTime(2000, 1, 1, 0, 0, 0)

        ValueBox.Text = "STARTING..."

        disconnectModbus()

    End Sub
    Private Sub OnEmptyClick(sender As Object, e As EventArgs)
    End Sub

    Private Sub OnStartClick(sender As Object, e As EventArgs) Handles RunButton.Click, SCANToolStripMenuItem.Click
        If Not (Application.OpenForms().OfType(Of Form33).Any) Then
            Form33.Show()
            Form33.Visible = False
        End If
        If CompressorSolver.PlotCount = 1 Then
            AppActions.set_d = New DateTime(2000, 1, 1, 0, 0, 0)
            Me.DataGridView19.Rows.Clear()

            CompressorSolver.PlotCount = 0
        End If
        connectModbus()
        start_trend()

        Form33.ChartToolStripMenuItem.Enabled = False
        ClearButton.Enabled = False
        Form33.TSBT_PAUSE_SCAN.Enabled = True
        Form33.TSBT_STOP_SCAN.Enabled = True
        PauseButton.Enabled = True
        RunButton.Enabled = True


    End Sub
    Private Sub OnRunIAClick(sender As Object, e As EventArgs)
        Calibrator.RunCalibration()
    End Sub

    Private Sub OnColumn9Toggled(sender As Object, e As EventArgs) Handles Column9Toggle.CheckedChanged
        DataGridView25.Columns(9).Visible = Column9Toggle.Checked
    End Sub

    Private Sub OnColumn8Toggled(sender As Object, e As EventArgs) Handles Column8Toggle.CheckedChanged
        DataGridView25.Columns(8).Visible = Column8Toggle.Checked
    End Sub

    Private Sub OnColumn11Toggled(sender As Object, e As EventArgs) Handles activeCheckBox.CheckedChanged
        DataGridView25.Columns(11).Visible = ActiveCheckBox.Checked
    End Sub

    Private Sub OnGroup1Toggled(sender As Object, e As EventArgs) Handles ShowFaultParametersMenuItem.CheckedChanged
        ResultGrid.Columns(1).Visible = ShowFaultParametersMenuItem.Checked
        ResultGrid.Columns(2).Visible = ShowFaultParametersMenuItem.Checked
        ResultGrid.Columns(3).Visible = ShowFaultParametersMenuItem.Checked
    End Sub

    Private Sub OnGroup2Toggled(sender As Object, e As EventArgs) Handles ShowTriggersMenuItem.CheckedChanged
        ResultGrid.Columns(7).Visible = ShowTriggersMenuItem.Checked
        ResultGrid.Columns(8).Visible = ShowTriggersMenuItem.Checked
        ResultGrid.Columns(9).Visible = ShowTriggersMenuItem.Checked
        ResultGrid.Columns(10).Visible = ShowTriggersMenuItem.Checked
        ResultGrid.Columns(26).Visible = ShowTriggersMenuItem.Checked
    End Sub

    Private Sub OnReloadIClick(sender As Object, e As EventArgs)
        Calibrator.RunCalibration()
    End Sub

    Private Sub OnModeChanged(sender As Object, e As EventArgs) Handles ModeCheckBox.CheckedChanged
        If Not ModeCheckBox.Checked Then
            Form18.ThemeComboBox.SelectedIndex = 0
        End If
        If ModeCheckBox.Checked Then
            Form18.ThemeComboBox.SelectedIndex = 1
        End If
        If Tab.SelectedIndex = 3 Then
            Label37.Text = 0
            ModeRefresher.loadfieldfilter()
        End If
    End Sub

    Private Sub OnRefreshBClick(sender As Object, e As EventArgs)
        If ValueBox.Text <> "RECORDING" Or Drag_Drop.N_PS = 1 Then
            BackupProjectArchive()
        End If
    End Sub

    Private Sub OnTabVisibilityChanged(sender As Object, e As EventArgs) Handles ShowTabCheckBox.CheckedChanged
        TabControl1.TabPages.Remove(TabPage31)
        If ShowTabCheckBox.Checked Then
            TabControl1.TabPages.Insert(1, TabPage31)
            TabControl1.SelectedIndex = 1
        Else
            TabControl1.TabPages.Remove(TabPage31)
        End If
    End Sub

    Private Sub OnTabSixClick(sender As Object, e As EventArgs)
        TabControl2.SelectedIndex = 6
    End Sub

    Private Sub OnShowOClick(sender As Object, e As EventArgs)
        InfoForm.Show()
    End Sub

    Private Sub OnResizeLayout(sender As Object, e As EventArgs) Handles Me.Resize
        If Me.Width > 880 Then
            ButtonPanel.Height = 21
            ButtonPanel.Width = 520
        End If
        If Me.Width <= 880 Then
            ButtonPanel.Height = 21
        End If
        If Me.Width <= 762 Then
            ButtonPanel.Height = 42
        End If
        If Me.Width <= 577 Then
            ButtonPanel.Height = 63
        End If
        If Me.Width <= 503 Then
            ButtonPanel.Height = 210
            ButtonPanel.Width = 520
        End If
    End Sub

    Private Sub OnOpenOClick(sender As Object, e As EventArgs)
        If ValueBox.Text <> "RECORDING" Or Drag_Drop.N_PS = 1 Then
            Form58.Show()
        End If
    End Sub

    Private Sub OnShowRightPanelClick(sender As Object, e As EventArgs)
        InfoForm.Show()
    End Sub

    Private Sub OnOpenPanelClick(sender As Object, e As EventArgs)
        If ValueBox.Text <> "RECORDING" Or Drag_Drop.N_PS = 1 Then
            Form58.Show()
        End If
    End Sub

    Private Sub OnStatusTextChanged(sender As Object, e As EventArgs) Handles ModeLabel.TextChanged
        If ModeLabel.Text = "" Then
            TOOLitem_refresh_clear_all.Enabled = True
        Else
            TOOLitem_refresh_clear_all.Enabled = False
        End If
    End Sub

    Private Sub OnStopTimerClick(sender As Object, e As EventArgs) Handles SCANToolStripMenuItem1.Click
        Calibrator.StopCalibration()
        If CompressorSolver.PlotCount <> 0 Then
            If Not (Application.OpenForms().OfType(Of Form33).Any) Then
                Form33.Show()
                Form33.Visible = False
            End If
            STOP_trend()
            Form33.TSBT_STOP_SCAN.Enabled = False
            PauseButton.Enabled = False
            RunButton.Enabled = False
            Form33.ChartToolStripMenuItem.Enabled = False
            Form33.TSBT_PAUSE_SCAN.Enabled = False
            Form33.TSBT_STOP_SCAN.Enabled = False
            Form33.TrendAutoCheck.Visible = False
            Form33.ChartItem.Visible = True
            Form33.TrendItem3.Visible = False
            Form33.plot_scatter(1)
            Form33.plot_trend(0, 0)
        End If
    End Sub

    Private Sub OnCloseNClick(sender As Object, e As EventArgs)
        Form33.Close()
    End Sub

    Private Sub OnCloseTrendWindowClick(sender As Object, e As EventArgs)
        Form33.Close()
    End Sub

    Private Sub OnClearItemsClick(sender As Object, e As EventArgs)
        Form33.MessageList.Items.Clear()
    End Sub

    Private Sub OnEmptyClickTwo(sender As Object, e As EventArgs)
    End Sub

    Private Sub OnOpenHelpLinkClick(sender As Object, e As EventArgs)
        Process.Start("")
    End Sub

    Private Sub OnOpenLinkDClick(sender As Object, e As EventArgs)
        Process.Start("")
    End Sub

    Private Sub OnOpenLinkEClick(sender As Object, e As EventArgs)
        Process.Start("")
    End Sub

    Private Sub OnOpenLinkFClick(sender As Object, e As EventArgs)
        Process.Start("")
    End Sub

    Private Sub OnOpenLinkGClick(sender As Object, e As EventArgs)
        Process.Start("")
    End Sub

    Private Sub OnOpenReadmeClick(sender As Object, e As EventArgs)
        Dim filePath As String = Application.StartupPath & ""
        If File.Exists(filePath) Then
            Dim lineIndex As Integer
            Using parser As New FileIO.TextFieldParser(filePath)
                parser.TextFieldType = FileIO.FieldType.Delimited
                parser.SetDelimiters("")
                parser.HasFieldsEnclosedInQuotes = True
                lineIndex = -1
                While Not parser.EndOfData
                    lineIndex += 1
                    Try
                        Dim fields As String() = parser.ReadFields()
                        For Each field As String In fields
                            filePath = field
                        Next
                    Catch ex As FileIO.MalformedLineException
                        MsgBox("" & ex.Message & "", MsgBoxStyle.OkOnly)
                    End Try
                End While
            End Using
        Else
            filePath = ""
        End If
        Process.Start(filePath)
    End Sub

    Private Sub OnEmptyClickThree(sender As Object, e As EventArgs)
    End Sub

    Private Sub OnControlsCheckedChanged(sender As Object, e As EventArgs) Handles CheckBox10.CheckedChanged
        If Not CheckBox10.Checked AndAlso (ComboBox18.Items.Count = 0 OrElse ComboBox18.SelectedItem Is Nothing OrElse ComboBox18.SelectedItem.ToString() = "") Then
            FormWorkflow.LoadDefaultSelection()
        End If
        ComboBox18.Enabled = Not CheckBox10.Checked
        ComboBox19.Enabled = Not CheckBox10.Checked
        ComboBox20.Enabled = Not CheckBox10.Checked
        ComboBox21.Enabled = Not CheckBox10.Checked
        ComboBox22.Enabled = Not CheckBox10.Checked
        ComboBox23.Enabled = Not CheckBox10.Checked
        ComboBox24.Enabled = Not CheckBox10.Checked
        ComboBox25.Enabled = Not CheckBox10.Checked
        ComboBox26.Enabled = Not CheckBox10.Checked
    End Sub

    Private Sub OnRestartClick(sender As Object, e As EventArgs) Handles TOOLitem_refresh_clear_all.Click
        If CompressorSolver.ActiveCase <> 1 Then
            MsgBox("", MsgBoxStyle.OkOnly)
            Return
        End If
        If MsgBox("", MsgBoxStyle.YesNo, "") <> MsgBoxResult.No Then
            Dim currentCase As Integer = Drag_Drop.C_PS
            If Drag_Drop.N_PS = 0 Then
                TreeView2.SelectedNode = TreeView2.Nodes(AppText.UiStrings.RootNodeKey()).Nodes(CStr(1))
                CheckBox10.Checked = False
                FormWorkflow.UpdateSelectedCase()
            Else
                For i = 1 To Drag_Drop.N_PS
                    TreeView2.SelectedNode = TreeView2.Nodes(AppText.UiStrings.RootNodeKey()).Nodes(CStr(i))
                    CheckBox10.Checked = False
                    FormWorkflow.UpdateSelectedCase()
                Next
            End If
            TreeView2.SelectedNode = TreeView2.Nodes(AppText.UiStrings.RootNodeKey()).Nodes(CStr(currentCase))
            FormWorkflow.chart_map()
            Application.Restart()
        End If
    End Sub

    Private Sub OnCopyTextClick(sender As Object, e As EventArgs)
        TextBox322.Text = TextBox137.Text
    End Sub

    Private Sub OnCopyTextBClick(sender As Object, e As EventArgs)
        TextBox323.Text = TextBox148.Text
    End Sub

    Private Sub OnUpdateClick(sender As Object, e As EventArgs)
        Dim updateUrl As String = ""
        Dim fileName As String = ""
        Dim client As New WebClient
        Dim entryCount As Integer = 0
        If MsgBox("", MsgBoxStyle.YesNo) <> MsgBoxResult.No Then
            Dim progressThread As New Thread(AddressOf RunResultsWorkflow)
            progressThread.Start()
            CompressorSolver.DesignPointIndex = 0
            CompressorSolver.ProjectName = ""
            Dim entryName As String
            Dim zipPath As String
            Dim targetFolder As String
            Try
                client.DownloadFile(updateUrl, Application.StartupPath & "" & fileName)
            Catch ex As Exception
                MsgBox("", MsgBoxStyle.OkOnly)
                CompressorSolver.DesignMode = 1
                Return
            End Try
            zipPath = Application.StartupPath & "" & fileName
            targetFolder = Application.StartupPath & ""
            For Each oldFile As String In Directory.GetFiles(targetFolder, "", SearchOption.TopDirectoryOnly)
                File.Delete(oldFile)
            Next
            Using archive As ZipArchive = ZipFile.OpenRead(zipPath)
                For Each entry As ZipArchiveEntry In archive.Entries
                    entryCount += 1
                Next
            End Using
            CompressorSolver.BladeRowCount = entryCount
            Dim baseFolder As String = Path.GetFullPath(targetFolder)
            If Not baseFolder.EndsWith(Path.DirectorySeparatorChar.ToString()) Then
                baseFolder &= Path.DirectorySeparatorChar
            End If
            Using archive As ZipArchive = ZipFile.OpenRead(zipPath)
                For Each entry As ZipArchiveEntry In archive.Entries
                    Dim destinationPath As String = Path.GetFullPath(Path.Combine(targetFolder, entry.FullName))
                    If Not destinationPath.StartsWith(baseFolder, StringComparison.OrdinalIgnoreCase) Then
                        Continue For
                    End If
                    Directory.CreateDirectory(Path.GetDirectoryName(destinationPath))
                    If String.IsNullOrEmpty(entry.Name) Then
                        Continue For
                    End If
                    entry.ExtractToFile(destinationPath, True)
                    CompressorSolver.DesignPointIndex += 1
                    entryName = Replace(entry.ToString(), "", "")
                    CompressorSolver.ProjectName = "" & entryName
                    Thread.Sleep(1000)
                Next
            End Using
            File.Delete(Application.StartupPath & "" & fileName)
            CompressorSolver.DesignMode = 1
            Application.Restart()
        End If
    End Sub

    Private Sub OnCloseIClick(sender As Object, e As EventArgs)
        CaseForm.Close()
        FormWorkflow.SaveTrendData()
        CaseLoader.Reload(0)
    End Sub

    Private Sub OnOpenLogClick(sender As Object, e As EventArgs)
        Process.Start(CompressorSolver.MessageCaption)
    End Sub

End Class
End Namespace
