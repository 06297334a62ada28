' Handles the form's grid, chart, file and input events. Number text boxes put back a fixed text
' and take focus again when their text is not a Double. Menu items copy, fill, clear or hide
' columns of DataGridView19, and three unit combo boxes write their selection into column 8 of the
' DataGridView25 rows whose column 2 holds a matching kind text. A backup copies the
' CompressorSolver.ModelVersion folder, one subfolder level deep, into a staging folder, zips it
' under a timestamped name and then deletes the staging folder. Two populate routines fill an
' empty DataGridView25 in numbered blocks, one per Drag_Drop.N_PS, and the combo handlers later
' rewrite those rows.
Imports System.IO
Imports System.IO.Compression
Imports System.Windows.Forms.DataVisualization.Charting
Imports Analysis
Imports AppText

Namespace CaldeZo
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stores the sender in activeTextBox. If the text does not parse as a Double in the current
    ''' culture, it puts the UiStrings.BJ text in its place, selects the first character and takes
    ''' focus back, so the user cannot move on with text that won't parse.
    ''' </summary>
    Private Sub OnNumberFieldLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        activeTextBox = CType(sender, TextBox)
        Dim val As Double

        If Not Double.TryParse(activeTextBox.Text, val) Then
            activeTextBox.Text = UiStrings.BJ()
            activeTextBox.Select(0, 1)
            activeTextBox.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same check as OnNumberFieldLeave. It takes plain EventArgs, so it cannot cancel validation
    ''' and works only by rewriting the text and taking focus back.
    ''' </summary>
    Private Sub OnNumberFieldValidating(ByVal sender As Object, ByVal e As System.EventArgs)
        activeTextBox = CType(sender, TextBox)
        Dim val As Double

        If Not Double.TryParse(activeTextBox.Text, val) Then
            activeTextBox.Text = UiStrings.BJ()
            activeTextBox.Select(0, 1)
            activeTextBox.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Third copy of the same parse check, for the lost-focus path. A change to the rule has to be
    ''' made in all three handlers.
    ''' </summary>
    Private Sub OnNumberFieldLostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        activeTextBox = CType(sender, TextBox)
        Dim val As Double

        If Not Double.TryParse(activeTextBox.Text, val) Then
            activeTextBox.Text = UiStrings.BJ()
            activeTextBox.Select(0, 1)
            activeTextBox.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Acts only when the item becomes checked and CompressorSolver.PanOffset is 1; unchecking does
    ''' nothing. ComboBox3.Text is set three times and ends on Bs. If the BS text differs from Bs,
    ''' the middle assignment makes the last one a real change, so any text-changed handling on
    ''' ComboBox3 runs even when it already showed Bs.
    ''' </summary>
    Private Sub UpdateStatusTextIfEnabled(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.CheckedChanged
        If ToolStripMenuItem5.Checked = True Then
            If CompressorSolver.PanOffset = 1 Then
                ComboBox3.Text = UiStrings.Bs()
                ComboBox3.Text = UiStrings.BS()
                ComboBox3.Text = UiStrings.Bs()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Steps run in a fixed order: build the staging folder, copy into it, prune it, zip it, delete
    ''' it. Nothing catches exceptions, so if any step throws, the staging folder stays on disk and
    ''' no archive is written.
    ''' </summary>
    Private Sub BackupProjectArchive()
        Dim cellText As String = CStr(DataGridView2(4, 0).Value)
        Dim d As DateTime = DateTime.Now
        ' The staging path is the model folder path with the UiStrings.Sv text appended.
        Dim sFile As String = CompressorSolver.ModelVersion + UiStrings.Sv()

        ' CopyDirectory1 creates the staging folder and fills one level of subfolders. The next
        ' call then copies the top-level files.
        CopyDirectory1(CompressorSolver.ModelVersion, sFile)
        CopyDirectory(CompressorSolver.ModelVersion, sFile, False)
        ' GetFiles without a search option looks only at the staging top level. Files matching the
        ' UiStrings.SW pattern inside copied subfolders stay in the archive.
        For Each del As String In Directory.GetFiles(sFile, UiStrings.SW())
            File.Delete(del)
        Next
        ' Passing False for includeBaseDirectory puts the staging contents at the archive root.
        ' The name takes DateTime.Now formatted by UiStrings.rl. CreateFromDirectory throws if a
        ' file of that name already exists, for example when two backups fall in the same
        ' formatted time.
        ZipFile.CreateFromDirectory(sFile, CompressorSolver.ModelVersion + UiStrings.gz() + DateTime.Now.ToString(UiStrings.rl()) + UiStrings.Sw(), CompressionLevel.Optimal, False)
        ' The recursive delete removes the staging folder and all copied subfolders once the
        ' archive is written.
        Directory.Delete(sFile, True)
    End Sub
    Private Sub OnBackupClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles BackupMenu.Click
        ' The backup is skipped only when ValueBox shows the UiStrings.rq text and Drag_Drop.N_PS
        ' is above 1. Every other case runs it.
        If ValueBox.Text = UiStrings.rq() And Drag_Drop.N_PS > 1 Then
        Else
            BackupProjectArchive()
        End If
    End Sub

    ''' <summary>
    ''' Files directly in sourcePath are skipped here. Each subdirectory is handed to CopyDirectory,
    ''' which copies only that folder's own files, so deeper levels never reach the target. Example:
    ''' with source subfolders a and b\c, the target gets a and b with their files, but not c. The
    ''' FullName check skips the destination folder when it lies inside the source, so the copy
    ''' never goes into itself.
    ''' </summary>
    Public Sub CopyDirectory1(ByVal sourcePath As String, ByVal destinationPath As String)
        Dim sourceInfo As New DirectoryInfo(sourcePath)

        If (Directory.Exists(destinationPath) = False) Then
            Directory.CreateDirectory(destinationPath)
        End If
        Dim entry As FileSystemInfo
        For Each entry In sourceInfo.GetFileSystemInfos
            Dim destinationFileName As String = Path.Combine(destinationPath, entry.Name)

            If TypeOf entry Is FileInfo Then
            Else
                If entry.FullName <> destinationPath Then
                    CopyDirectory(entry.FullName, destinationFileName, False)
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Copies the files, not the subfolders, of SrcPath into DestPath and overwrites existing ones.
    ''' It returns True whenever it finishes; a missing source throws DirectoryNotFoundException,
    ''' with a message built from UiStrings.SX, the path and UiStrings.Sx.
    ''' </summary>
    Public Function CopyDirectory(ByVal SrcPath As String, ByVal DestPath As String, _
                                  Optional bQuiet As Boolean = False) As Boolean

        If Not Directory.Exists(SrcPath) Then
            Throw New DirectoryNotFoundException( _
                  UiStrings.SX() + SrcPath + UiStrings.Sx())
        End If

        ' Adds a trailing separator so the plain string join in the copy loop forms a valid path.
        ' An empty DestPath makes Substring throw, because the start index would be -1.
        If DestPath.Substring(DestPath.Length - 1, 1) <> Path.DirectorySeparatorChar Then
            DestPath += Path.DirectorySeparatorChar
        End If

        If Not Directory.Exists(DestPath) Then Directory.CreateDirectory(DestPath)

        Dim sPath As String
        For Each sPath In Directory.GetFileSystemEntries(SrcPath)

            ' Directory.Exists tells subfolders apart from files. Subfolders are passed over,
            ' which keeps this copy one level deep.
            If Not Directory.Exists(sPath) Then
                ' copy files and overwrite always
                File.Copy(sPath, DestPath + Path.GetFileName(sPath), True)
            End If
        Next


        Return True
    End Function
    Private Sub IncrementFirstStep(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' VB evaluates the String plus Double numerically and writes the sum back as text, so 1
        ' becomes 1.2. Text that is not numeric throws InvalidCastException.
        TextBox196.Text += 0.2
    End Sub

    Private Sub DecrementFirstStep(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The text is compared as a number, and the step happens only when the value is at least
        ' 0.2, so 0.3 becomes 0.1 and 0.1 stays as it is.
        If TextBox196.Text >= 0.2 Then
            TextBox196.Text -= 0.2
        End If
    End Sub

    Private Sub IncrementSecondStep(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Same 0.2 step as IncrementFirstStep, on TextBox197.
        TextBox197.Text += 0.2
    End Sub

    Private Sub DecrementSecondStep(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Same lower-bound rule as DecrementFirstStep, on TextBox197.
        If TextBox197.Text >= 0.2 Then
            TextBox197.Text -= 0.2
        End If
    End Sub

    Private Sub IncrementThirdStep(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Same 0.2 step, on TextBox87.
        TextBox87.Text += 0.2
    End Sub

    Private Sub DecrementThirdStep(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Same lower-bound rule, on TextBox87.
        If TextBox87.Text >= 0.2 Then
            TextBox87.Text -= 0.2
        End If
    End Sub

    Private Sub TriggerDefaultButton(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' PerformClick runs whatever Click handlers ToolStripButton5 has, as if the user had
        ' pressed it.
        ToolStripButton5.PerformClick()
    End Sub

    Private Sub OpenHelpLink(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Passes the UiStrings.SY text to Process.Start.
        Process.Start(UiStrings.SY())
    End Sub

    Private Sub ApplyTreeNodeTextToCells(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem16.Click
        ' New rows are turned off during the loop, so the new-row placeholder cannot be written to
        ' and turned into a real row. With no node selected the cells are left as they are.
        DataGridView19.AllowUserToAddRows = False
        If TreeView1.SelectedNode IsNot Nothing Then
            For Each cell As Object In DataGridView19.SelectedCells
                ' CallByName sets, with late binding, the property named by UiStrings.Sm on each
                ' selected cell to the selected node's text.
                CallByName(cell, UiStrings.Sm(), CallType.Let, TreeView1.SelectedNode.Text)
            Next
        End If
        DataGridView19.AllowUserToAddRows = True
    End Sub

    Private Sub OnRefreshClick2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles modbusParametersMenuItem.Click
        ShowDataView()
    End Sub

    Private Sub App(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs)
    End Sub

    Private Sub OnResetClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Processor.DEF(0)
    End Sub

    Private Sub RunCalibration(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Any exception from Calibrator.UNDO is swallowed, so a failure gives the user no
            ' message.
            Calibrator.UNDO()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Hides the new-row placeholder and the column headers only while the clipboard content is
    ''' built. The catch makes sure both settings are always put back, even when the copy fails.
    ''' </summary>
    Private Sub CopyGridWithHeaders(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem15.Click
        DataGridView19.AllowUserToAddRows = False
        DataGridView19.ColumnHeadersVisible = False
        Try
            ' GetClipboardContent returns Nothing when no cells are selected. SetDataObject then
            ' throws, and the empty catch absorbs it.
            Clipboard.SetDataObject(DataGridView19.GetClipboardContent())
        Catch ex As Exception

        End Try
        DataGridView19.ColumnHeadersVisible = True
        DataGridView19.AllowUserToAddRows = True
    End Sub

    Private Sub CopyGridAndFillSelected(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem12.Click
        ' If the copy throws, for example because nothing is selected, the method returns before
        ' any cell is changed.
        Try
            Clipboard.SetDataObject(DataGridView19.GetClipboardContent())
        Catch ex As Exception
            Exit Sub
        End Try

        ' The copy must come first, or the clipboard would receive the overwritten values. The
        ' cells are overwritten only once the copy succeeded.
        For Each cell As Object In DataGridView19.SelectedCells
            ' Writes the UiStrings.z text into each selected cell through the property named by
            ' UiStrings.Sm.
            CallByName(cell, UiStrings.Sm(), CallType.Let, UiStrings.z())
        Next
    End Sub

    Private Sub OnConnectionModeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxModbusProtocol.SelectedIndexChanged
        ' Disconnects before the group boxes change, so every protocol change starts from a closed
        ' connection.
        disconnectModbus()

        ' Indexes up to 3, including -1 when nothing is selected, enable GroupBox36 and disable
        ' GroupBox23. Indexes 4 and 5 do the opposite. Indexes above 5 leave both boxes as they
        ' were.
        If ComboBoxModbusProtocol.SelectedIndex <= 3 Then
            GroupBox36.Enabled = True
            GroupBox23.Enabled = False
        End If

        If ComboBoxModbusProtocol.SelectedIndex = 4 Then
            GroupBox36.Enabled = False
            GroupBox23.Enabled = True
        End If

        If ComboBoxModbusProtocol.SelectedIndex = 5 Then
            GroupBox36.Enabled = False
            GroupBox23.Enabled = True
        End If

    End Sub

    Private Sub ApplySelectedItemToRowsOne(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboTUnit.SelectedIndexChanged
        ' Skipped when the selected text equals UiStrings.z or the grid has no rows. A Nothing
        ' SelectedItem would throw here. The rows matched, NR and Nr, are the ones the populate
        ' routines place at offsets 2 and 4 of each block.
        If Not (ComboTUnit.SelectedItem.ToString = UiStrings.z() Or DataGridView25.Rows.Count = 0) Then


            For i As Integer = 0 To DataGridView25.Rows.Count - 1
                If CStr(DataGridView25.Rows(i).Cells(2).Value) = UiStrings.NR() Then
                    DataGridView25.Rows(i).Cells(8).Value = ComboTUnit.SelectedItem.ToString
                End If
                If CStr(DataGridView25.Rows(i).Cells(2).Value) = UiStrings.Nr() Then
                    DataGridView25.Rows(i).Cells(8).Value = ComboTUnit.SelectedItem.ToString
                End If

            Next

        End If
    End Sub

    Private Sub ApplySelectedItemToRowsTwo(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboPrUnit.SelectedIndexChanged
        ' Same update for the NQ and Nq rows, which sit at offsets 1 and 3 of each block.
        If Not (ComboPrUnit.SelectedItem.ToString = UiStrings.z() Or DataGridView25.Rows.Count = 0) Then


            For i As Integer = 0 To DataGridView25.Rows.Count - 1
                If CStr(DataGridView25.Rows(i).Cells(2).Value) = UiStrings.NQ() Then
                    DataGridView25.Rows(i).Cells(8).Value = ComboPrUnit.SelectedItem.ToString
                End If

                If CStr(DataGridView25.Rows(i).Cells(2).Value) = UiStrings.Nq() Then
                    DataGridView25.Rows(i).Cells(8).Value = ComboPrUnit.SelectedItem.ToString
                End If

            Next

        End If
    End Sub

    Private Sub ApplyPortSelectionToRows(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboFLUnit.SelectedIndexChanged
        ' Updates only the jH row at offset 0 of each block. It also sets ToolStripButton19, but
        ' only when the guard passes.
        If Not (ComboFLUnit.SelectedItem.ToString = UiStrings.z() Or DataGridView25.Rows.Count = 0) Then


            For i As Integer = 0 To DataGridView25.Rows.Count - 1
                If CStr(DataGridView25.Rows(i).Cells(2).Value) = UiStrings.jH() Then
                    DataGridView25.Rows(i).Cells(8).Value = ComboFLUnit.SelectedItem.ToString
                End If

            Next
            ' Only index 8 and above enable ToolStripButton19; indexes 0 to 7 disable it.
            If ComboFLUnit.SelectedIndex > 7 Then
                ToolStripButton19.Enabled = True
            Else
                ToolStripButton19.Enabled = False
            End If
        End If

    End Sub

    Private Sub ClearSelectedCellValues(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem17.Click
        ' Clears the selected cells to the UiStrings.z text without copying them to the clipboard
        ' first, unlike CopyGridAndFillSelected.
        For Each cell As Object In DataGridView19.SelectedCells
            CallByName(cell, UiStrings.Sm(), CallType.Let, UiStrings.z())
        Next
    End Sub

    Private Sub ClearGridRows2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem18.Click
        ' Removes every row of DataGridView19 in one call.
        DataGridView19.Rows.Clear()
    End Sub

    Private Sub ShowAndPlotScatter(sender As Object, e As EventArgs) Handles SCATTERToolStripMenuItem.Click
        ' Show loads the Scatter form, and it is hidden again at once when
        ' CompressorSolver.ShowGrid is True. Plotting then goes on whether the form is visible or
        ' not, and Processor.A(0) always runs before plot_scatter(0).
        My.Forms.Scatter.Show()
        If CompressorSolver.ShowGrid = True Then
            My.Forms.Scatter.Hide()
        End If
        Processor.A(0)
        My.Forms.Scatter.plot_scatter(0)
    End Sub

    Public Sub scatterrefresh()
        ' Replots the scatter form without showing it or running Processor.A first.
        My.Forms.Scatter.plot_scatter(0)
    End Sub
    Private Sub OnChartMouseMoveFu(sender As Object, e As MouseEventArgs) Handles Chart1.MouseMove
        ' Cursor tracking and tooltips work only while SHOWCURSOR is checked.
        If SHOWCURSORToolStripMenuItem.Checked = True Then
            Dim pt As Point

            pt = New Point(e.X, e.Y)

            ' An interval of 0 lets the cursor follow the pixel-derived value without snapping.
            ' The True argument keeps the position within the chart area.
            Chart1.ChartAreas(0).CursorX.Interval = 0.0
            Chart1.ChartAreas(0).CursorX.LineColor = Color.Blue
            Chart1.ChartAreas(0).CursorX.SetCursorPixelPosition(pt, True)

            Chart1.ChartAreas(0).CursorY.Interval = 0.0
            Chart1.ChartAreas(0).CursorY.LineColor = Color.Blue
            Chart1.ChartAreas(0).CursorY.SetCursorPixelPosition(pt, True)
            ' Check if a series is apt too
            Dim hti As HitTestResult = Chart1.HitTest(e.X, e.Y)
            ' PointIndex is -1 when the mouse is not over a data point, so tooltips are set only
            ' on a hit.
            If hti.PointIndex > -1 AndAlso hti.ChartArea IsNot Nothing Then
                ' IsUniqueName is True when no series has the name. The empty Then branch
                ' therefore skips absent series, and only series that exist get a tooltip.
                If Chart1.Series.IsUniqueName(UiStrings.KO()) Then
                Else
                    Chart1.Series(UiStrings.KO()).ToolTip = UiStrings.Sy()
                End If
                ' Checks series named UiStrings.SZ plus 1 to 20. For example, suffix 3 gets the
                ' tooltip UiStrings.kA & 3 & UiStrings.ka.
                For g As Integer = 1 To 20
                    If Chart1.Series.IsUniqueName(UiStrings.SZ() & g) Then
                    Else
                        Chart1.Series(UiStrings.SZ() & g).ToolTip = UiStrings.kA() & g & UiStrings.ka()
                    End If
                Next
                If Chart1.Series.IsUniqueName(UiStrings.hT()) Then
                Else
                    Chart1.Series(UiStrings.hT()).ToolTip = UiStrings.Sz()
                End If
                If Chart1.Series.IsUniqueName(UiStrings.sA()) Then
                Else
                    Chart1.Series(UiStrings.sA()).ToolTip = UiStrings.Sz()
                End If

            End If
        End If
    End Sub
    ''' <summary>
    ''' Same crosshair and tooltip logic as OnChartMouseMoveFu, but always active, with no menu
    ''' check, for ChartScatter.
    ''' </summary>
    Private Sub OnChartMouseMoveKZ(sender As Object, e As MouseEventArgs) Handles ChartScatter.MouseMove

        Dim pt As Point

        pt = New Point(e.X, e.Y)

        ChartScatter.ChartAreas(0).CursorX.Interval = 0.0
        ChartScatter.ChartAreas(0).CursorX.LineColor = Color.Blue
        ChartScatter.ChartAreas(0).CursorX.SetCursorPixelPosition(pt, True)

        ChartScatter.ChartAreas(0).CursorY.Interval = 0.0
        ChartScatter.ChartAreas(0).CursorY.LineColor = Color.Blue
        ChartScatter.ChartAreas(0).CursorY.SetCursorPixelPosition(pt, True)
        ' Check if a series is apt too
        Dim hti As HitTestResult = ChartScatter.HitTest(e.X, e.Y)
        If hti.PointIndex > -1 AndAlso hti.ChartArea IsNot Nothing Then
            ' Checks series UiStrings.Kw plus 1 to 50 and skips names that no series uses.
            For g As Integer = 1 To 50
                If ChartScatter.Series.IsUniqueName(UiStrings.Kw() & g) Then
                Else
                    ChartScatter.Series(UiStrings.Kw() & g).ToolTip = UiStrings.kA() & g & UiStrings.ka()
                End If
            Next
        End If

    End Sub
    Private Sub OnNoOpClick(sender As Object, e As EventArgs)

    End Sub
    Private Sub HideExtraColumns(sender As Object, e As EventArgs) Handles LOGDATAONLYToolStripMenuItem.Click

        ' Columns from index 9 onward are hidden and 0 to 8 stay visible. With fewer than ten
        ' columns the loop does nothing.
        For j As Integer = 9 To DataGridView19.Columns.Count - 1
            DataGridView19.Columns(j).Visible = False
        Next
        ' Swaps the two menu items so only the opposite action is offered, and keeps
        ' CheckBoxShowData in step with the column state.
        SHOWALLDATAToolStripMenuItem.Visible = True
        LOGDATAONLYToolStripMenuItem.Visible = False
        CheckBoxShowData.Checked = False

    End Sub

    Private Sub ShowExtraColumns(sender As Object, e As EventArgs) Handles SHOWALLDATAToolStripMenuItem.Click

        ' Shows every column from index 9 again and reverses the menu and checkbox state set by
        ' HideExtraColumns.
        For j As Integer = 9 To DataGridView19.Columns.Count - 1
            DataGridView19.Columns(j).Visible = True
        Next
        SHOWALLDATAToolStripMenuItem.Visible = False
        LOGDATAONLYToolStripMenuItem.Visible = True
        CheckBoxShowData.Checked = True
    End Sub


    Private Sub RefreshWithFlag(ByVal sender As Object, ByVal e As System.EventArgs)
        ' SelectionEnd is 1 only while Processor.DEF(0) runs and is reset to 0 afterwards. If DEF
        ' throws, there is no Finally, so the flag stays at 1.
        CompressorSolver.SelectionEnd = 1
        Processor.DEF(0)
        CompressorSolver.SelectionEnd = 0
    End Sub

    Private Sub PopulateDefaultRows()
        ' Seeds only an empty grid. Rows.Count includes the new-row placeholder when adding rows
        ' is allowed, so it must be off for this to run. N_PS of 0 or less adds no rows.
        If ResultGrid.Rows.Count = 0 Then

            For i As Integer = 1 To Drag_Drop.N_PS

                ResultGrid.Rows.Add()
                ' Row i-1 gets number i. Columns 1 to 10 and 26 get fixed starting values, and
                ' columns 11 to 25 are left untouched.
                ResultGrid.Rows(i - 1).Cells(0).Value = i
                ResultGrid.Rows(i - 1).Cells(1).Value = 0
                ResultGrid.Rows(i - 1).Cells(2).Value = 0
                ResultGrid.Rows(i - 1).Cells(3).Value = 0
                ResultGrid.Rows(i - 1).Cells(4).Value = UiStrings.NW()
                ResultGrid.Rows(i - 1).Cells(5).Value = UiStrings.NW()
                ResultGrid.Rows(i - 1).Cells(6).Value = 100
                ResultGrid.Rows(i - 1).Cells(7).Value = 0.5
                ResultGrid.Rows(i - 1).Cells(8).Value = 0.5
                ResultGrid.Rows(i - 1).Cells(9).Value = 0.5
                ResultGrid.Rows(i - 1).Cells(10).Value = 0.5
                ResultGrid.Rows(i - 1).Cells(26).Value = 0.5

            Next

        End If
    End Sub

    Private Sub PopulateGridRowsA()
        ' xx starts at -6, so the first block begins at row 0. Block i fills rows 6(i-1) to
        ' 6(i-1)+5.
        Dim xx As Integer = -6
        If DataGridView25.Rows.Count = 0 Then
            For i As Integer = 1 To Drag_Drop.N_PS


                xx += 6


                For t As Integer = 0 To 5
                    ' Rows are appended in order, so the row just added is always at index t+xx.
                    ' Column 0 gets numbers from 1 upward across all blocks.
                    DataGridView25.Rows.Add()
                    DataGridView25.Rows(t + xx).Cells(0).Value = t + 1 + xx
                Next
                DataGridView25.Rows(0 + xx).Cells(2).Value = UiStrings.jH()
                DataGridView25.Rows(1 + xx).Cells(2).Value = UiStrings.NQ()
                DataGridView25.Rows(2 + xx).Cells(2).Value = UiStrings.NR()
                DataGridView25.Rows(3 + xx).Cells(2).Value = UiStrings.Nq()
                DataGridView25.Rows(4 + xx).Cells(2).Value = UiStrings.Nr()
                DataGridView25.Rows(5 + xx).Cells(2).Value = UiStrings.Np()
                ' Column 3 always equals 300000 plus the column-0 number. Example with N_PS 2: row
                ' 7 holds 8, the NQ text, 300008, and block number 2 in column 10.
                DataGridView25.Rows(0 + xx).Cells(3).Value = 300001 + xx
                DataGridView25.Rows(1 + xx).Cells(3).Value = 300002 + xx
                DataGridView25.Rows(2 + xx).Cells(3).Value = 300003 + xx
                DataGridView25.Rows(3 + xx).Cells(3).Value = 300004 + xx
                DataGridView25.Rows(4 + xx).Cells(3).Value = 300005 + xx
                DataGridView25.Rows(5 + xx).Cells(3).Value = 300006 + xx
                DataGridView25.Rows(0 + xx).Cells(4).Value = 0
                DataGridView25.Rows(1 + xx).Cells(4).Value = 0
                DataGridView25.Rows(2 + xx).Cells(4).Value = 0
                DataGridView25.Rows(3 + xx).Cells(4).Value = 0
                DataGridView25.Rows(4 + xx).Cells(4).Value = 0
                DataGridView25.Rows(5 + xx).Cells(4).Value = 0
                DataGridView25.Rows(0 + xx).Cells(5).Value = 65535
                DataGridView25.Rows(1 + xx).Cells(5).Value = 65535
                DataGridView25.Rows(2 + xx).Cells(5).Value = 65535
                DataGridView25.Rows(3 + xx).Cells(5).Value = 65535
                DataGridView25.Rows(4 + xx).Cells(5).Value = 65535
                DataGridView25.Rows(5 + xx).Cells(5).Value = 65535
                ' Column 8 takes the current text of the unit combo box that the matching
                ' ApplySelectedItemToRows handler rewrites later. Each SelectedItem must be
                ' non-null here.
                DataGridView25.Rows(0 + xx).Cells(8).Value = ComboFLUnit.SelectedItem.ToString
                DataGridView25.Rows(1 + xx).Cells(8).Value = ComboPrUnit.SelectedItem.ToString
                DataGridView25.Rows(2 + xx).Cells(8).Value = ComboTUnit.SelectedItem.ToString
                DataGridView25.Rows(3 + xx).Cells(8).Value = ComboPrUnit.SelectedItem.ToString
                DataGridView25.Rows(4 + xx).Cells(8).Value = ComboTUnit.SelectedItem.ToString
                ' The Np row at offset 5 gets the fixed UiStrings.EF text, and none of the combo
                ' handlers changes it.
                DataGridView25.Rows(5 + xx).Cells(8).Value = UiStrings.EF()
                DataGridView25.Rows(0 + xx).Cells(10).Value = i
                DataGridView25.Rows(1 + xx).Cells(10).Value = i
                DataGridView25.Rows(2 + xx).Cells(10).Value = i
                DataGridView25.Rows(3 + xx).Cells(10).Value = i
                DataGridView25.Rows(4 + xx).Cells(10).Value = i
                DataGridView25.Rows(5 + xx).Cells(10).Value = i
            Next
        End If
    End Sub

    ''' <summary>
    ''' Like PopulateGridRowsA, except only the first block has 6 rows and every later block has 5,
    ''' with no Np row. The total is 6 + 5(N_PS-1) rows.
    ''' </summary>
    Private Sub PopulateGridRowsB()
        Dim xx As Integer = -6
        If DataGridView25.Rows.Count = 0 Then
            For i As Integer = 1 To Drag_Drop.N_PS
                ' Block 2 starts 6 rows on because block 1 has six. Later blocks move by 5, so xx
                ' runs 0, 6, 11, 16.
                If i <= 2 Then
                    xx += 6
                Else
                    xx += 5
                End If
                If i = 1 Then
                    For t As Integer = 0 To 5
                        DataGridView25.Rows.Add()
                        DataGridView25.Rows(t + xx).Cells(0).Value = t + 1 + xx
                    Next
                End If
                ' For N_PS 3, rows 0 to 5, 6 to 10 and 11 to 15 are filled. Row 11 gets number 12
                ' and 300012 in column 3.
                If i > 1 Then
                    For t As Integer = 0 To 4
                        DataGridView25.Rows.Add()
                        DataGridView25.Rows(t + xx).Cells(0).Value = t + 1 + xx
                    Next
                End If

                DataGridView25.Rows(0 + xx).Cells(2).Value = UiStrings.jH()
                DataGridView25.Rows(1 + xx).Cells(2).Value = UiStrings.NQ()
                DataGridView25.Rows(2 + xx).Cells(2).Value = UiStrings.NR()
                DataGridView25.Rows(3 + xx).Cells(2).Value = UiStrings.Nq()
                DataGridView25.Rows(4 + xx).Cells(2).Value = UiStrings.Nr()
                ' The Np row and its column values are written only in block 1, because only that
                ' block has a sixth row.
                If i = 1 Then
                    DataGridView25.Rows(5 + xx).Cells(2).Value = UiStrings.Np()
                    DataGridView25.Rows(5 + xx).Cells(3).Value = 300006 + xx
                    DataGridView25.Rows(5 + xx).Cells(4).Value = 0
                    DataGridView25.Rows(5 + xx).Cells(5).Value = 65535
                    DataGridView25.Rows(5 + xx).Cells(8).Value = UiStrings.EF()
                    DataGridView25.Rows(5 + xx).Cells(10).Value = i
                End If

                ' As in PopulateGridRowsA, column 3 stays at 300000 plus the row's column-0
                ' number, even with the shorter blocks.
                DataGridView25.Rows(0 + xx).Cells(3).Value = 300001 + xx
                DataGridView25.Rows(1 + xx).Cells(3).Value = 300002 + xx
                DataGridView25.Rows(2 + xx).Cells(3).Value = 300003 + xx
                DataGridView25.Rows(3 + xx).Cells(3).Value = 300004 + xx
                DataGridView25.Rows(4 + xx).Cells(3).Value = 300005 + xx
                DataGridView25.Rows(0 + xx).Cells(4).Value = 0
                DataGridView25.Rows(1 + xx).Cells(4).Value = 0
                DataGridView25.Rows(2 + xx).Cells(4).Value = 0
                DataGridView25.Rows(3 + xx).Cells(4).Value = 0
                DataGridView25.Rows(4 + xx).Cells(4).Value = 0
                DataGridView25.Rows(0 + xx).Cells(5).Value = 65535
                DataGridView25.Rows(1 + xx).Cells(5).Value = 65535
                DataGridView25.Rows(2 + xx).Cells(5).Value = 65535
                DataGridView25.Rows(3 + xx).Cells(5).Value = 65535
                DataGridView25.Rows(4 + xx).Cells(5).Value = 65535

                DataGridView25.Rows(0 + xx).Cells(8).Value = ComboFLUnit.SelectedItem.ToString
                DataGridView25.Rows(1 + xx).Cells(8).Value = ComboPrUnit.SelectedItem.ToString
                DataGridView25.Rows(2 + xx).Cells(8).Value = ComboTUnit.SelectedItem.ToString
                DataGridView25.Rows(3 + xx).Cells(8).Value = ComboPrUnit.SelectedItem.ToString
                DataGridView25.Rows(4 + xx).Cells(8).Value = ComboTUnit.SelectedItem.ToString

                DataGridView25.Rows(0 + xx).Cells(10).Value = i
                DataGridView25.Rows(1 + xx).Cells(10).Value = i
                DataGridView25.Rows(2 + xx).Cells(10).Value = i
                DataGridView25.Rows(3 + xx).Cells(10).Value = i
                DataGridView25.Rows(4 + xx).Cells(10).Value = i

            Next
        End If
    End Sub
End Class
End Namespace
