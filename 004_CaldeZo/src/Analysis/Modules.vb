' Modules (classes with shared members, so that no short member name captures a caller's loop
' variable) that the code calls and that no part holds. Each carries the members its callers use.
' Where the callers, names and comments establish what a member does it does that; where nothing
' does, the member is left empty and the README lists it as incomplete.
Imports System.Threading

Namespace Analysis

    ''' <summary>Recording clock of the live acquisition (Form1.7 start_trend, Form33).</summary>
    Public NotInheritable Class AppActions
        ''' <summary>Start time of the recording; 1 Jan 2000 means "not started" (Form1.Recording.vb:21, :45).</summary>
        Public Shared set_d As Date = New DateTime(2000, 1, 1, 0, 0, 0)
        ''' <summary>set_d as text, kept to restore it on a restart of the trend (Form1.Recording.vb:47-49).</summary>
        Public Shared settime As String = ""
        ''' <summary>Seconds since set_d, written by the trend tick (Form1.Recording.vb:164).</summary>
        Public Shared elapsedSeconds As Double

        ''' <summary>One scan of the live trend (Form1.7 UpdateTrendTick): the registers of every stage
        ''' (FormWorkflow.get_data_modbus_all), then one trend-grid row per stage with the scan number
        ''' (column 0), the seconds since set_d (1), the stage's six register values in the columns
        ''' Form33 plots with their units (flow 6, pressures 2 and 4, temperatures 3 and 5, speed 7)
        ''' and the stage number (29, Form33's section filter).</summary>
        Public Shared Sub ReadScanData()
            If Not FormWorkflow.get_data_modbus_all() Then Return
            Dim grid = MainForm.DataGridView19
            Dim scan = (grid.Rows.Count - If(grid.AllowUserToAddRows, 1, 0)) \ Math.Max(CaldeZo.Drag_Drop.N_PS, 1) + 1
            ' Stages beyond the register table (built for fewer stages) have no values to add.
            For stage = 1 To Math.Min(CaldeZo.Drag_Drop.N_PS, MainForm.DataGridView25.Rows.Count \ 6)
                Dim r = grid.Rows.Add()
                grid(0, r).Value = scan
                grid(1, r).Value = elapsedSeconds
                For t = 0 To 5
                    grid(If(t = 0, 6, If(t = 5, 7, t + 1)), r).Value = MainForm.DataGridView25(9, 6 * (stage - 1) + t).Value
                Next
                grid(29, r).Value = stage
            Next
        End Sub

        ''' <summary>Called by Form1.RunExternalAction; nothing establishes what it runs (incomplete).</summary>
        Public Shared Sub Run()
        End Sub
    End Class

    ''' <summary>Commands of the menus; nothing in the files establishes what they run (incomplete).</summary>
    Public NotInheritable Class ActionRunner
        Public Shared Sub RunMainCommand()
        End Sub
        Public Shared Sub RunToolCommand()
        End Sub
        Public Shared Sub RunProcess()
        End Sub
        Public Shared Sub RunFollowUpCommand()
        End Sub
        Public Shared Sub RunFileCommand()
        End Sub
        Public Shared Sub ResetData()
        End Sub
        Public Shared Sub RefreshData()
        End Sub
        Public Shared Sub clear_database_offline()
        End Sub
        Public Shared Sub settimedata()
        End Sub
        Public Shared Sub startdaequip()
        End Sub
        Public Shared Sub stopdaequip()
        End Sub

        ''' <summary>Exit after ExitAndCleanUp deleted the temporary files (Form1.TrainConfig.vb:614).</summary>
        Public Shared Sub ExitAfterCleanup()
            System.Windows.Forms.Application.Exit()
        End Sub

        ''' <summary>Exit that keeps the temporary files (Form1.TrainConfig.vb, the other branch).</summary>
        Public Shared Sub ExitKeepingFiles()
            System.Windows.Forms.Application.Exit()
        End Sub
    End Class

    ''' <summary>Calibration of the section data; the calibration itself is not in the files (incomplete).</summary>
    Public NotInheritable Class Calibrator
        Public Shared Sub LoadCalibration()
        End Sub
        Public Shared Sub RunCalibration()
        End Sub
        Public Shared Sub UNDO()
        End Sub
        Public Shared Sub UpdateCalibration()
        End Sub
        Public Shared Sub StopCalibration()
        End Sub
        Public Shared Sub Save_WSys_RPNT()
        End Sub
    End Class

    ''' <summary>Scatter/trend data preparation (Form1.4, Form1.7); not in the files (incomplete).</summary>
    Public NotInheritable Class Processor
        Public Shared Sub A(ByVal mode As Integer)
        End Sub
        Public Shared Sub DEF(ByVal mode As Integer)
        End Sub
        Public Shared Sub UpdateScatter(ByVal mode As Integer)
        End Sub
        Public Shared Sub UpdateTrend(ByVal mode As Integer)
        End Sub
    End Class

    ''' <summary>Redraw of the map chart for the current mode (Form1.vb:338 / Form1.Recording.vb:507, twins).</summary>
    Public NotInheritable Class ModeRefresher
        Public Shared Sub DrawChart()
        End Sub
        Public Shared Sub loadfieldfilter()
            DrawChart()
        End Sub
    End Class

    ''' <summary>Loads the selected scheme (Form1.vb:449, CalculationModule.vb:757); not in the files (incomplete).</summary>
    Public NotInheritable Class SchemeLoader
        Public Shared Sub LoadScheme()
        End Sub
        Public Shared Sub Variable_Checked()
        End Sub
    End Class

    ''' <summary>Project tree registration (FormWorkflow.Project.vb:23-25); not in the files (incomplete).</summary>
    Public NotInheritable Class NodeBuilder
        Public Shared Sub Process_TV_Location()
        End Sub
        Public Shared Sub Readback_Project_File_Update()
        End Sub
        Public Shared Sub Title_Registration()
        End Sub
    End Class

    ''' <summary>Case value read by CalculationModule as the current case's name.</summary>
    Public NotInheritable Class medie_rand
        Public Shared VERZD As String = ""
    End Class

    ''' <summary>Images of the StopScan dialog: blank placeholders (the art is not in the files).</summary>
    Public NotInheritable Class ImageResources
        Public Shared Function Stop_Scan_icon1() As System.Drawing.Image
            Return New System.Drawing.Bitmap(16, 16)
        End Function
        Public Shared Function Stop_Scan_icon2() As System.Drawing.Image
            Return New System.Drawing.Bitmap(16, 16)
        End Function
    End Class

    Partial Module FormWorkflow
        ''' <summary>Flags that the section files are deleted on the next switch (Drag_Drop.vb:17, :169).</summary>
        Public file_delete_when_switching As Integer

        ''' <summary>The current process section: the scheme tree's selection, 0 when lock_conf's stage count changes.</summary>
        Public Sub SwitchSection(ByVal section As Integer)
            CaldeZo.Drag_Drop.C_PS = section
        End Sub

        ''' <summary>
        ''' Sets the state of the current case: 1 active (a solved case, RunCalculation), 0 inactive
        ''' (ProcessCaseTree, before it adds cases). Restart and the document item need an active case
        ''' (CompressorSolver.ActiveCase = 1); CaseStatusTextBox shows ActiveCaseText while it is.
        ''' </summary>
        Public Sub SetCaseState(ByRef state As Integer)
            CompressorSolver.ActiveCase = state
            MainForm.CaseStatusTextBox.Text = If(state = 1, AppText.UiStrings.ActiveCaseText(), "")
        End Sub

        ' Members FormWorkflow's callers use and the files do not hold; nothing establishes what
        ' they do (README: incomplete).
        Public Sub Data_Aquisition_Process()
        End Sub
        Public Sub LoadDefaultSelection()
        End Sub
        Public Sub LoadInputData()
        End Sub
        Public Sub ResetCells()
        End Sub
        Public Sub UpdateCalculation()
        End Sub
        Public Sub UpdateCaseView()
        End Sub
        Public Sub UpdateDisplay()
        End Sub
        Public Sub UpdateSelectedCase()
        End Sub
        Public Sub chart_map()
        End Sub

        ''' <summary>
        ''' Reads every row of the Modbus register table (Form1.PopulateGridRowsA: six rows per stage,
        ''' input-register addresses from 300001 in column 3) from the connected device, TCP or serial
        ''' as connectModbus chose, into the value column (9), scaled from the raw range (columns 4-5)
        ''' to the engineering range (EULOW/EUHIGH, columns 6-7). A failed read shows the device's
        ''' error like a failed connect and ends the recording through errormodbus_trend.
        ''' </summary>
        Public Function get_data_modbus_all() As Boolean
            Dim raw(0) As Integer
            For Each row As DataGridViewRow In MainForm.DataGridView25.Rows
                Dim address = CInt(row.Cells(3).Value) - 300001
                Dim read As Boolean, message As String
                If MainForm.ComboBoxModbusProtocol.SelectedIndex = 4 Or MainForm.ComboBoxModbusProtocol.SelectedIndex = 5 Then
                    read = MainForm.WsmbsControl1.ReadInputRegisters(1, address, 1, raw) = WSMBS.Result.SUCCESS
                    message = MainForm.WsmbsControl1.GetLastErrorString
                Else
                    read = MainForm.WsmbtControl1.ReadInputRegisters(1, address, 1, raw) = WSMBT.Result.SUCCESS
                    message = MainForm.WsmbtControl1.GetLastErrorString
                End If
                If Not read Then
                    MainForm.ConnectionStatusLabel.BackColor = Color.Red
                    MainForm.ConnectionStatusLabel.Text = message
                    MainForm.errormodbus_trend()
                    Return False
                End If
                row.Cells(9).Value = CDbl(row.Cells(6).Value) + (raw(0) - CDbl(row.Cells(4).Value)) *
                    (CDbl(row.Cells(7).Value) - CDbl(row.Cells(6).Value)) / (CDbl(row.Cells(5).Value) - CDbl(row.Cells(4).Value))
            Next
            Return True
        End Function
        Public Sub load_csv_modbus()
        End Sub
        Public Sub Auto_Save_On()
        End Sub
        Public Sub Start_Auto_Save()
        End Sub
        Public Sub Create_System_Data_File()
        End Sub
    End Module

End Namespace

Namespace CaldeZo

    ''' <summary>Case tree upkeep (CaseTreeOperations, FormWorkflow); not in the files (incomplete).</summary>
    Public NotInheritable Class Utilities_ProcessTV
        ''' <summary>1 while a batch of case-tree changes runs (CaseTreeOperations.vb:70-73).</summary>
        Public Shared CASE_TREE_MODIFICATION As Integer
        Public Shared Sub Section_color_switch()
        End Sub
        Public Shared Sub Update_DGD()
        End Sub
        Public Shared Sub Update_DOP()
        End Sub
        Public Shared Sub show_console()
        End Sub
    End Class

    ''' <summary>Copies a shipped document to a target folder (Form1.UpdateCheck.vb:163-172) before it is opened.</summary>
    Public NotInheritable Class FileDeployer
        Public Shared Sub Extract(ByVal source As String, ByVal targetPath As String, ByVal fileName As String, ByVal overwrite As Boolean)
            System.IO.Directory.CreateDirectory(targetPath)
            System.IO.File.Copy(source, System.IO.Path.Combine(targetPath, fileName), overwrite)
        End Sub
    End Class

    Partial Module Drag_Drop
        ''' <summary>
        ''' Called by lock_conf: the scheme tree holds one child per stage, keyed "1" to N_PS under
        ''' the root (RunAllSchemeNodes and unlock_conf select them by those keys). What else a
        ''' process section held is not in the files (README: incomplete).
        ''' </summary>
        Public Sub generate_process_section()
            Dim root As TreeNode = Form1.TreeView2.Nodes(Dictionary.Language.Instance.LoadDictionary(22))
            For n As Integer = 1 To N_PS
                If Not root.Nodes.ContainsKey(CStr(n)) Then root.Nodes.Add(CStr(n), CStr(n))
            Next
            For n As Integer = root.Nodes.Count To N_PS + 1 Step -1
                root.Nodes.RemoveByKey(CStr(n))
            Next
        End Sub
        ' Called by unlock_conf; nothing establishes what it clears (README: incomplete).

        Public Sub reset_process_section()
        End Sub
    End Module

    ''' <summary>Reloads case n (Form1.Recording.vb:779); not in the files (incomplete).</summary>
    Public NotInheritable Class CaseLoader
        Public Shared Sub Reload(ByVal n As Integer)
        End Sub
    End Class

    ''' <summary>Desktop layout after a configuration change (Drag_Drop.vb:268); not in the files (incomplete).</summary>
    Public NotInheritable Class LayoutMode
        Public Shared Sub SetDesktop()
        End Sub
    End Class

    ''' <summary>
    ''' Runs the historian analytics window on the thread Form1.OpenHistorianAnalytics starts. The
    ''' window is built once for the suite, in 005 (QHmap.HistorianAnalytics).
    ''' </summary>
    Public Class ColorPropertyCache
        Public Shared ThreadStart2 As ThreadStart
        Public Shared ReadOnly Property Instance As New ColorPropertyCache()

        ''' <summary>Hands 004's log file (CompressorSolver.ReportTitle, and ReportSubtitle, the name to
        ''' preselect) to the window, which reads 005's twins of those two values.</summary>
        Public Sub RunAnalyticsWorkflow()
            If Not String.IsNullOrEmpty(Analysis.CompressorSolver.ReportTitle) Then
                Global.App.Calculation.ChartBuilder.FirstLabelText = Analysis.CompressorSolver.ReportTitle
                Global.App.Calculation.ChartBuilder.SecondLabelText = Analysis.CompressorSolver.ReportSubtitle
            End If
            System.Windows.Forms.Application.Run(New QHmap.HistorianAnalytics())
        End Sub
    End Class

End Namespace
