Imports System.IO
Imports Microsoft.VisualBasic.FileIO
Imports AppText

Namespace Analysis
Partial Module FormWorkflow

    ''' <summary>
    ''' ResetLayout sets this to 0 on entry and to 1 once it has completed; these are the only
    ''' values assigned here.
    ''' </summary>
    Public WorkflowState As Integer

#Region "Register" 'Read set path - to IDirectory on CPath
    ''' <summary>
    ''' The first project node is selected before the calls below, so they run with node "1"
    ''' selected.
    ''' </summary>
    Public Sub InitializeTree()

        'Set global path reference on the 1st project node  
        MainForm.ProjectTree.SelectedNode = MainForm.ProjectTree.Nodes(UiStrings.ProjectRootKey()).Nodes(CStr(1))
        NodeBuilder.Process_TV_Location()
        NodeBuilder.Readback_Project_File_Update()
        NodeBuilder.Title_Registration()
        MainForm.SectionBox.Text = CStr(CaldeZo.Drag_Drop.C_PS)

    End Sub
#End Region


#Region "Form reset" '

    ''' <summary>
    ''' Hides or disables every project menu, then resets the settings, alarm-event, deviation and
    ''' input grids to defaults.
    ''' </summary>
    Public Sub ResetLayout()


        ' WorkflowState stays 0 until every step below has finished, so an exception part way
        ' through leaves it at 0.
        WorkflowState = 0

        MainForm.Tab.Visible = False 'Mnu Tab Control
        MainForm.VariableTree.Visible = False 'Deviation/Variable tree
        MainForm.ProjectTree.Visible = False 'Tree View
        MainForm.ProjectMenu.Enabled = False 'Menu New
        MainForm.EditMenu.Visible = False 'Menu Edit
        MainForm.SaveMenu.Enabled = False 'Menu Save
        MainForm.NewProjectLabel.Visible = False 'New project label      
        MainForm.SaveProjectLabel.Visible = False 'Save project label
        MainForm.DeleteProjectLabel.Visible = False 'Delete project label   
        MainForm.NumberLabel.Visible = False '# Label
        MainForm.DefineDescriptionMenu.Visible = False 'Define Description 
        MainForm.EditDescriptionMenu.Visible = False 'Edit description
        MainForm.DeviationVariableMenu.Visible = False 'Deviation/Variable
        MainForm.NewNumberMenu.Visible = False 'New #
        MainForm.PositionToExcelMenu.Visible = False 'Pos to Excel
        MainForm.PositionTotalMenu.Visible = False 'Pos Tot (Col-Sort) 
        MainForm.GenerateExcelMenu.Visible = False 'Generate Excel
        MainForm.GenerateMobileExcelMenu.Visible = False 'Generate Mobile Excel
        MainForm.RescaleMenu.Visible = False 'Rescale X/Y
        MainForm.PreviousDeviationMenu.Visible = False 'Previous deviation
        MainForm.NextDeviationMenu.Visible = False 'Next deviation
        MainForm.DeleteDeviationMenu.Visible = False 'Delete deviation
        MainForm.UndoDeviationMenu.Visible = False 'Undo marked deviation
        MainForm.PasteDeviationMenu.Visible = False 'Paste deviation
        MainForm.DuplicateDeviationMenu.Visible = False 'Duplicate deviation
        MainForm.TrendSizeMenu.Visible = False 'Trend size 
        MainForm.AlarmEventMenu.Visible = False 'Show/Hide Menu Alarm-Event
        MainForm.AlarmEventScaleMenu.Visible = False 'Graph A-E scale
        MainForm.TabletSetupMenu.Visible = False 'Tablet Device Setup
        MainForm.InkCalibrationMenu.Visible = False 'Ink Calibration Setup
        MainForm.PenColorMenu.Visible = False 'Redefine Pen/Marker Color
        MainForm.PenWidthMenu.Visible = False 'Pen/Marker Width/Mk style
        MainForm.DetectPenMenu.Visible = False 'Detect Pen/Marker name
        MainForm.BoundariesMenu.Visible = False 'Define Boundaries -L/R/U/D
        MainForm.BoundarySpacingMenu.Visible = False 'Define Boundaries spacing
        MainForm.HorizontalSliceMenu.Visible = False 'Define Slice Horizontal
        MainForm.NominalSpacingMenu.Visible = False 'Nominal Indication spacing
        MainForm.NominalCalibrationMenu.Visible = False 'Nominal indication Calib
        MainForm.DetectNominalMenu.Visible = False 'Detect Nominal indication
        MainForm.AudioAlertMenu.Visible = False 'Audio Alert
        MainForm.InputBoxMenu.Visible = False 'RSVP V-H input box
        MainForm.BluetoothMenu.Visible = False 'Bluetooth
        MainForm.DefinitionSettingMenu.Visible = False 'Definition Setting "Box"
        MainForm.PagingMenu.Visible = False 'Paging setting
        MainForm.AutoDetectMenu.Visible = False 'Automatically detect deviation
        MainForm.AutoReportMenu.Visible = False 'Automatic Report Setup
        MainForm.NetworkingMenu.Visible = False 'Networking 
        MainForm.BookmarkTopMenu.Visible = False 'Move CP to Bookmark-Top
        MainForm.SectionDeviationsMenu.Visible = False 'Show all deviation for section


        'Clear settings page if it already contains data on form load.
        For iRow = 0 To 100
            ' Adds 101 rows on every call without removing earlier ones. The fill loops below
            ' address rows 0 to 101, which is 102 rows, so the grid must already hold at least one
            ' row or indexing fails.
            MainForm.DataGridView3.Rows.Add()
        Next

        For iRow = 0 To 101

            ' Assumes the grid has at least 36 columns.
            For iCol = 0 To 35
                MainForm.DataGridView3(iCol, iRow).Value = 0
            Next

        Next

        For iRow = 0 To 101
            ' Runs after the zero fill so column 11 ends up with the default deviation text rather
            ' than 0.
            MainForm.DataGridView3(11, iRow).Value = UiStrings.DefaultDeviation()

        Next

        MainForm.VariableTree.SelectedNode = MainForm.VariableTree.Nodes(UiStrings.VariableRootKey()).Nodes(0)

        'Clear Alarm-Event 
        For iRow = 0 To 1
            ' Assumes the alarm-event grid has 2 rows and 24 columns.
            For iCol = 0 To 23
                MainForm.AlarmEventGrid(iCol, iRow).Value = 0
            Next
        Next

        'Clear deviation page if it already contains data 
        For iRow = 0 To 100
            MainForm.DeviationGrid.Rows.Add()
        Next

        For iRow = 0 To 101

            For iCol = 0 To 35
                MainForm.DeviationGrid(iCol, iRow).Value = 0
            Next

        Next

        For iRow = 0 To 101
            ' Same order as on the settings grid: the default deviation text overwrites the zeros
            ' in column 11.
            MainForm.DeviationGrid(11, iRow).Value = UiStrings.DefaultDeviation()

        Next

        MainForm.VariableTree.SelectedNode = MainForm.VariableTree.Nodes(UiStrings.VariableRootKey()).Nodes(0)      'Expand Deviation/Variable Node

        'Clear AD Card Input Setup Fields
        For iCol = 0 To 23
            ' Row 0 gets the default input text and row 1 gets zero in each of 24 columns.
            MainForm.InputSetupGrid(iCol, 0).Value = UiStrings.DefaultInput()
            MainForm.InputSetupGrid(iCol, 1).Value = 0
        Next

        ' Selecting the root and then its first child repeats the same two-step pattern used after
        ' the grids are filled.
        MainForm.VariableTree.SelectedNode = MainForm.VariableTree.Nodes(UiStrings.VariableRootKey())
        ' Selecting the root first makes this assignment always a change of selection, even when
        ' the first child was already selected.
        MainForm.VariableTree.SelectedNode = MainForm.VariableTree.Nodes(UiStrings.VariableRootKey()).Nodes(0)      'Expand Deviation/Variable Node and clear node whenever a new project selection is generated
        MainForm.ProjectTree.SelectedNode = MainForm.ProjectTree.Nodes(UiStrings.ProjectRootKey())
        MainForm.ProjectTree.Nodes(UiStrings.ProjectRootKey()).Expand()


        MainForm.ViewModeBox.Text = CStr(1)                    'View mode flag
        MainForm.ModeIndicatorBox.Text = CStr(0)

        WorkflowState = 1   'INITIALIZE COMPLETE FLAG

    End Sub
#End Region

#Region "NewProject" 'Start a new project

    Public Sub CreateProject()

        If CDbl(MainForm.ProjectTypeBox.Text) = 2 Then
            MsgBox(UiStrings.ProjectTypeMessage())
            Application.Exit()
            Exit Sub
        End If

        MainForm.WindowState = FormWindowState.Normal

        Dim FBD_ND0 As New FolderBrowserDialog
        Dim sPath As String = Directory.GetCurrentDirectory

        Dim sToday As String = String.Format(UiStrings.DateFormat(), Date.Now)
        Dim ProjectName As String, Stype As Integer

        ' The type is read before the reset below and written back afterwards, so it survives the
        ' reset. The box must hold a number or CInt throws.
        Stype = CInt(MainForm.ProjectTypeBox.Text)

        CompressorSolver.ExportCount = 0      'Reset counter whenever a new project is generated.
        MainForm.ReadingGrid.Rows.Clear()      'Clear reading grid


        MainForm.initial_comp()       'Set initial project-component count
        ResetLayout()

        MainForm.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable 'Size/Position window
        MainForm.MaximizeBox = True   'Enable maximize button

        MainForm.ProjectTypeBox.Text = CStr(Stype)     'Set project type according to previous setting.


        If Stype = 2 Then

            ' With ctrl running 1 to 21, this targets controls named with the prefix plus 10
            ' through 30. Find(...)(0) throws if no control has that name.
            For ctrl As Integer = 1 To 21
                MainForm.Controls.Find(UiStrings.SectionBoxPrefix() & CStr(ctrl + 9), True)(0).Enabled = False
                MainForm.Controls.Find(UiStrings.SectionBoxPrefix() & CStr(ctrl + 9), True)(0).Text = CStr(0.0)
            Next

            MainForm.PageCountBox.Enabled = True
            MainForm.PageCountBox.Text = CStr(100.0) 'Update number of pages for enabled number of sections required for project

        End If

        ' Empty fields get the default input text before being copied into the project data. The
        ' name is not defaulted, because an empty name skips folder creation below.
        If NewProjectForm.TextBox1.Text = UiStrings.EmptyText() Then NewProjectForm.TextBox1.Text = UiStrings.DefaultInput()
        If NewProjectForm.RemarkBox.Text = UiStrings.EmptyText() Then NewProjectForm.RemarkBox.Text = UiStrings.DefaultInput()
        If NewProjectForm.TextBox4.Text = UiStrings.EmptyText() Then NewProjectForm.TextBox4.Text = UiStrings.DefaultInput()

        MainForm.DataGridView2(0, 0).Value = NewProjectForm.TextBox1.Text
        MainForm.DataGridView2(1, 0).Value = NewProjectForm.TextBox2.Text
        MainForm.DataGridView2(2, 0).Value = UiStrings.LinkText()
        MainForm.DataGridView2(3, 0).Value = NewProjectForm.TextBox4.Text


        ' With an empty name no folder or file is created, but the steps after this block still
        ' run.
        If NewProjectForm.TextBox2.Text <> UiStrings.EmptyText() Then 'Save  
            FBD_ND0.RootFolder = Environment.SpecialFolder.MyComputer

            If MainForm.DataGridView2(4, 0).Value <> UiStrings.EmptyText() Then
                FBD_ND0.SelectedPath = CStr(MainForm.DataGridView2(4, 0).Value)
            Else : FBD_ND0.SelectedPath = CStr(17)
            End If


            ' On cancel, ResetLayout has already run, so the main window stays in its reset state.
            If FBD_ND0.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                NewProjectForm.Close()
                Exit Sub

            Else     'Clean up previous project.
                If NewProjectForm.PreliminaryCheck.Checked = True Then MainForm.PreliminaryCheck.Checked = True
                'Close unnecessary forms

                Form_3.Close()
                Form_4.Close()
                Form_5.Close()
                Form_6.Close()
                Form_7.Close()
                Form_8.Close()
                StartMenuForm.Close()
                NewProjectForm.Close()
                Form_9.Close()
                Form_10.Close()
                Form_11.Close()
                ProjectName = FBD_ND0.SelectedPath & UiStrings.PathSeparator() & CStr(MainForm.DataGridView2(1, 0).Value)
                ' Field 4 holds the project folder path and is later used as the initial directory
                ' and as the base for file copies.
                MainForm.DataGridView2(4, 0).Value = ProjectName     'Add project folder name into Project Database-field 4

                ' A folder of that name already there is reported, and nothing is made in it.
                Try
                    MkDir(ProjectName)      'Make project folder 
                Catch ex As IOException
                    MsgBox(ex.Message)
                    Exit Sub
                End Try
                MainForm.DataGridView2(7, 0).Value = 1    'Write Project design to db

                If MainForm.DataGridView2(7, 0).Value = 2 Then
                    File.Create(ProjectName & UiStrings.PathSeparator() & CStr(MainForm.DataGridView2(1, 0).Value) & UiStrings.ProjectExtension()).Dispose()     'Make Project File with the path and Project name
                    MainForm.DataGridView2(5, 0).Value = CStr(MainForm.DataGridView2(1, 0).Value) & UiStrings.ProjectExtension()    'Add project file-name to project db
                    File.Create(ProjectName & UiStrings.PathSeparator() & CStr(MainForm.DataGridView2(1, 0).Value) & UiStrings.ReportExtension()).Dispose()  'Make Report File with the path and Project name
                    MainForm.DataGridView2(6, 0).Value = CStr(MainForm.DataGridView2(1, 0).Value) & UiStrings.ReportExtension()    'Add report file-name to project db
                    MainForm.ProjectTree.Nodes(UiStrings.ProjectRootKey()).Nodes.Add(UiStrings.CalibrationSectionText()).Name = UiStrings.CalibrationSectionKey()   'Tree view template - Add Calibration section
                    MainForm.CalibrationLabel.Visible = True
                    MainForm.CloseLabel.Visible = True
                    MainForm.CalibrationPanel.Visible = True
                    MainForm.SessionLabel.Text = UiStrings.SessionText()
                    MainForm.CloseLabel.Text = UiStrings.CloseText()
                End If


                If MainForm.DataGridView2(7, 0).Value = 1 Then
                    ' Dispose closes the handle at once, so the new empty file is not held open.
                    File.Create(ProjectName & UiStrings.PathSeparator() & CStr(MainForm.DataGridView2(1, 0).Value) & UiStrings.ProjectExtension()).Dispose()     'Make Project File with the path and Project name
                    MainForm.DataGridView2(5, 0).Value = CStr(MainForm.DataGridView2(1, 0).Value) & UiStrings.ProjectExtension()    'Add project file-name to project db

                End If


                MainForm.Tab.Visible = True
                MainForm.VariableTree.Visible = True
                MainForm.ProjectTree.Visible = True



                MainForm.ProjectMenu.Enabled = True 'Enable Project Menu 
                MainForm.EditMenu.Visible = True 'Enable Edit Menu

                MainForm.ProjectNameLabel.Text = CStr(MainForm.DataGridView2(5, 0).Value) ' Update project name at top of screen

                MainForm.SaveMenu.Enabled = True
                MainForm.NewProjectLabel.Visible = True
                MainForm.SaveProjectLabel.Visible = False
                MainForm.DeleteProjectLabel.Visible = False


                If MainForm.DataGridView2(7, 0).Value = 2 Then MainForm.NumberLabel.Visible = True
                MainForm.DefineDescriptionMenu.Visible = True '    'Enable define description menu
                MainForm.EditDescriptionMenu.Visible = True
                MainForm.NewNumberMenu.Visible = False
                MainForm.DeviationVariableMenu.Visible = True
                MainForm.PositionToExcelMenu.Visible = True
                MainForm.PositionTotalMenu.Visible = True
                MainForm.GenerateExcelMenu.Visible = True
                MainForm.GenerateMobileExcelMenu.Visible = True
                MainForm.TrendSizeMenu.Visible = True
                'Added menu additional functionality menu strip options Configure Menu 5/3/21
                MainForm.ConfigureMenu.Visible = True


                MainForm.ConfigureOptionsMenu.Visible = True
                MainForm.AlarmEventMenu.Visible = True
                MainForm.AlarmEventScaleMenu.Visible = True
                MainForm.TabletSetupMenu.Visible = True
                MainForm.InkCalibrationMenu.Visible = True
                MainForm.PenColorMenu.Visible = True
                MainForm.PenWidthMenu.Visible = True
                MainForm.DetectPenMenu.Visible = True
                MainForm.BoundariesMenu.Visible = True
                MainForm.BoundarySpacingMenu.Visible = True
                MainForm.HorizontalSliceMenu.Visible = True
                MainForm.NominalSpacingMenu.Visible = True
                MainForm.NominalCalibrationMenu.Visible = True
                MainForm.DetectNominalMenu.Visible = True
                MainForm.AudioAlertMenu.Visible = True
                MainForm.InputBoxMenu.Visible = True
                MainForm.BluetoothMenu.Visible = True
                MainForm.DefinitionSettingMenu.Visible = True
                MainForm.PagingMenu.Visible = True
                MainForm.AutoDetectMenu.Visible = True
                MainForm.AutoReportMenu.Visible = True
                MainForm.NetworkingMenu.Visible = True

                MainForm.DeleteDeviationMenu.Visible = True
                MainForm.UndoDeviationMenu.Visible = True
                MainForm.PasteDeviationMenu.Visible = True
                MainForm.DuplicateDeviationMenu.Visible = True


                MainForm.BookmarkTopMenu.Visible = True
                MainForm.ToolsMenu.Visible = True
                MainForm.ToolsSubMenu.Visible = True

                ' The section navigator appears only when there is more than one section.
                If CaldeZo.Drag_Drop.N_PS > 1 Then
                    MainForm.SectionNavigator.Visible = True
                Else : MainForm.SectionNavigator.Visible = False
                End If

                ' Field 2 was just set to the link text, so this depends on whether that text
                ' differs from the increment type text.
                If CStr(MainForm.DataGridView2(2, 0).Value) <> UiStrings.IncrementTypeText() Then MainForm.IncrementMenu.Visible = True

                If MainForm.DataGridView2(7, 0).Value = 2 Then
                    MainForm.DataGridView2(8, 0).Value = 2
                    Auto_Save_On()
                End If


                MainForm.DataGridView2(8, 0).Value = 1
                Auto_Save_On()

                If MainForm.DataGridView2(7, 0).Value = 2 Then
                    MainForm.ProjectTree.Nodes(UiStrings.ProjectRootKey()).Nodes(UiStrings.SectionDefinitionKey()).ForeColor = Color.Black    'Section definition conflict/resolve message 
                    MainForm.ProjectTree.Nodes(UiStrings.ProjectRootKey()).Nodes(UiStrings.CalibrationSectionKey()).ForeColor = Color.DarkGray    'Calibration menu options 
                End If


                CaldeZo.Utilities_ProcessTV.Section_color_switch()
                NewProjectForm.Close()

            End If

        Else
            MsgBox(UiStrings.MissingNameMessage())   'Message to get project name for project definition 
        End If

        If MainForm.DataGridView2(7, 0).Value = 2 Then   'Conflict resolve (Project section definition/ Tree view)

            MainForm.ProjectTree.Nodes(UiStrings.ProjectRootKey()).Nodes(CStr(MainForm.DataGridView2(8, 0).Value)).ForeColor = Color.Black
            ' Worked numbers for the node keys: when field 8 holds 1, node "1" turns black and
            ' node "2" (1 × -1 + 3) turns dark gray. When it holds 2, node "2" turns black and
            ' node "1" turns gray. Field 8 is set just before the auto-save in the branch above.
            MainForm.ProjectTree.Nodes(UiStrings.ProjectRootKey()).Nodes(CStr(MainForm.DataGridView2(8, 0).Value * (-1) + 3)).ForeColor = Color.DarkGray

            CaldeZo.Utilities_ProcessTV.Section_color_switch()

        End If

        ' This reads the checkbox before the double toggle further down.
        If MainForm.PreliminaryCheck.Checked = False Then Start_Auto_Save()

        If MainForm.DataGridView2(7, 0).Value = 1 Then
            MainForm.RemoveSectionMenu.Visible = True    'MNU Turn/Remove whole section menu
            MainForm.RemoveSectionEventsMenu.Visible = True   ' MNU Turn/remove active section deviation/Alarm-event 
            MainForm.DuplicateSectionMenu.Visible = True   ' Menu duplicate section 
        End If

        MainForm.VariableTree.SelectedNode = MainForm.VariableTree.Nodes(UiStrings.VariableRootKey()) 'Deselect Dev/Var Node 
        MainForm.VariableTree.SelectedNode = MainForm.VariableTree.Nodes(UiStrings.VariableRootKey()).Nodes(0) 'Deselect Dev/Var description node 

        MainForm.VariableTree.SelectedNode = MainForm.VariableTree.Nodes(UiStrings.VariableRootKey()) ' Expand and collapse
        MainForm.VariableTree.SelectedNode = MainForm.VariableTree.Nodes(UiStrings.VariableRootKey()).Nodes(0)

        ' Going to index 1 and then back to 0 makes index 0 a real change even when it was already
        ' selected, so the selection-change handling runs. The combo needs at least two items.
        MainForm.DefinitionSectionCombo.SelectedIndex = 1  'Set definition section menu selection to zero 
        MainForm.DefinitionSectionCombo.SelectedIndex = 0

        MainForm.DefinitionTabs.TabPages.Remove(MainForm.DefinitionPage)      'Reset definition section

        ' Assumes the main tab control has at least 10 pages.
        MainForm.Tab.SelectedIndex = 9

        MainForm.LinkCrosshairsCheck.Checked = False   'set crosshair display mode to what is display if diaplay true (link both crosshairs) then reset to false 
        ' Toggling twice leaves the checkbox value unchanged but raises CheckedChanged twice, so
        ' its handlers run again against the current value.
        MainForm.PreliminaryCheck.Checked = Not MainForm.PreliminaryCheck.Checked
        MainForm.PreliminaryCheck.Checked = Not MainForm.PreliminaryCheck.Checked

        MainForm.ShortcutMenu.Visible = False
        MainForm.ShortcutListMenu.Visible = False

        StartMenuForm.AutoSaveItem.Visible = True
        StartMenuForm.PreliminaryItemA.Visible = False
        StartMenuForm.PreliminaryItemB.Visible = False
        StartMenuForm.PreliminaryItemC.Visible = False

        If MainForm.PreliminaryCheck.Checked = False Then
            MainForm.ExcelReportMenu.Visible = True ' Excel Report Preliminary Form
            MainForm.ExcelReportPreviewMenu.Visible = True ' Excel Report Preliminary Form   3/3/21
            MainForm.ExcelReportExportMenu.Visible = True ' Excel Report Preliminary Form 
            MainForm.ExcelReportExportMenu.Visible = True ' Excel Report Preliminary Form 
        End If

        ' This is the complement of the check above, so exactly one of the two visibility sets
        ' applies.
        If MainForm.PreliminaryCheck.Checked = True Then
            MainForm.ExcelReportMenu.Visible = False ' Excel Report Preliminary Form
            MainForm.ExcelReportPreviewMenu.Visible = False ' Excel Report Preliminary Form 3/3/21
            MainForm.ExcelReportExportMenu.Visible = False ' Excel Report Preliminary Form  
            MainForm.ExcelReportExportMenu.Visible = False ' Excel Report Preliminary Form 
        End If

        If MainForm.PreliminaryCheck.Checked = True Then
            MainForm.ActionHeaderMenu.Visible = True '3 Action reserve header
            MainForm.BackupMenu.Visible = True '4 Backup/Restore 
            MainForm.SaveAsMenu.Visible = False '5 SaveAs/duplicate project file
            MainForm.LoadProjectMenu.Visible = False '5a Load Project File

            StartMenuForm.PreliminaryItemA.Visible = True ' Hide Menus for Preliminary
            StartMenuForm.PreliminaryItemB.Visible = True ' Hide Menus for Preliminary (changes update color settings)
            StartMenuForm.PreliminaryItemC.Visible = True ' Hide Menus for Preliminary

            MainForm.SectionDeviationsMenu.Visible = False 'Assigns parameters which restricts module asccess
            MainForm.BookmarkTopMenu.Visible = False
            MainForm.Tab.SelectedIndex = 9
            StartMenuForm.ConfigureItem.Enabled = False
            StartMenuForm.BackupItem.Enabled = False 'Backup and restore
            StartMenuForm.PreliminaryItemA.Visible = True ' Hide Menus for Preliminary
            StartMenuForm.PreliminaryItemB.Visible = True ' Hide Menus for Preliminary
            StartMenuForm.PreliminaryItemC.Visible = True ' Hide Menus for Preliminary

            MainForm.ShortcutMenu.Visible = False
            MainForm.ShortcutListMenu.Visible = False
            StartMenuForm.AutoSaveItem.Visible = False ' Auto Save 
            StartMenuForm.ReportItem.Visible = False ' 3 launch report 

            MainForm.PreliminaryMenuA.Visible = True
            MainForm.PreliminaryMenuB.Visible = True
            MainForm.PreliminaryMenuC.Visible = True

            StartMenuForm.OpenProjectItem.Visible = False '1 Open existing project
            StartMenuForm.NewProjectItem.Visible = False '2 Generate New Project 
            StartMenuForm.ConfigureItem.Visible = False ' Configure 
            StartMenuForm.AddInsItem.Visible = False 'Add -ins 
            StartMenuForm.BackupItem.Visible = False 'Backup and restore
            StartMenuForm.PreferenceItem.Visible = False 'Preference/Toggle Menus for Basic Functionality
            StartMenuForm.AutoCloseItem.Visible = False 'Auto Close stop 
            StartMenuForm.PreliminaryItemA.Visible = False ' Hide Menus for Preliminary
            StartMenuForm.PreliminaryItemC.Visible = False ' Hide Menus for Preliminary
            StartMenuForm.PreliminaryItemB.Visible = False ' Hide Menus for Preliminary
            StartMenuForm.OpenProjectItem.Visible = False  '1 Open existing project
            StartMenuForm.NewProjectItem.Visible = False  '2 Generate New Project 
            StartMenuForm.ReportItem.Visible = False  ' 3 launch report 
            StartMenuForm.ConfigureItem.Visible = False  ' Configure 
            StartMenuForm.AddInsItem.Visible = False ' Show configure -ins only 
            StartMenuForm.BackupItem.Visible = False ' Backup and restore 
            StartMenuForm.PreferenceItem.Visible = False ' Show preference 
            StartMenuForm.AutoCloseItem.Visible = False ' Auto close 
            StartMenuForm.AutoSaveItem.Visible = False  ' Auto Save 

            MainForm.EntryGrid.Rows.Clear() 'Clear Grid
            MainForm.TrendGrid.Rows.Clear() 'Clear Grid
            'Limiting capacity to 2000 rows 
            For X = 1 To 2000
                MainForm.TrendGrid.Rows.Add()   'Add Row upto 2000
                For y = 4 To 20
                Next
                MainForm.TrendGrid.Columns(4).ReadOnly = True
            Next X

            ' CInt throws if the box does not hold an integer.
            CompressorSolver.SelectedPoint = CInt(MainForm.SelectedPointBox.Text)

        End If

        ' Takes the project folder path stored in field 4.
        CompressorSolver.ModelVersion = CStr(MainForm.DataGridView2(4, 0).Value)
        MainForm.StatusPanel.Visible = True

    End Sub
#End Region

#Region "OpenProject" 'Close the current project
    ''' <summary>
    ''' Yes saves only when the project menu is enabled, which CreateProject sets once a project
    ''' folder exists.
    ''' </summary>
    Public Sub ConfirmExit()

        If MainForm.ProjectMenu.Enabled = False Then
            MainForm.Close()
            MainForm.Dispose()
            Exit Sub
        End If

        Dim msgIn As String = MsgBox(UiStrings.SavePrompt(), MsgBoxStyle.YesNo, UiStrings.SavePromptTitle())
        If msgIn = vbYes And MainForm.ProjectMenu.Enabled = True Then       'Save before closing
            Auto_Save_On()
            MainForm.Close()
            MainForm.Dispose()
        End If

        If msgIn = vbNo Then


            MainForm.Close()
            MainForm.Dispose()

        End If


    End Sub
#End Region

#Region "SaveAs" 'Save as
    ''' <summary>
    ''' Writes the system data file first, then copies the project, report, placard and completed
    ''' files for each section to the name chosen in the dialog.
    ''' </summary>
    Public Sub SaveProjectAs()

        Dim FBD_sa1 As New SaveFileDialog
        Dim destination As String
        Dim Newpath As String
        Dim newname As String
        Dim source1 As String
        Dim extnsn As String = UiStrings.EmptyText()
        Dim parentPath As String
        Dim Newpath1 As String
        Dim extnsn_O As String = UiStrings.EmptyText()
        ' The section selected on entry is kept so it can be reselected after the loop changes the
        ' selection per section.
        Dim Sind As Integer = CaldeZo.Drag_Drop.C_PS
        Create_System_Data_File()
        MainForm.ProjectTree.SelectedNode = MainForm.ProjectTree.Nodes(UiStrings.ProjectRootKey()).Nodes(CStr(1))
        FBD_sa1.CheckFileExists = False
        If MainForm.DataGridView2(4, 0).Value <> UiStrings.EmptyText() Then
            FBD_sa1.InitialDirectory = CStr(MainForm.DataGridView2(4, 0).Value)
        Else
            FBD_sa1.InitialDirectory = CStr(17)
        End If
        FBD_sa1.Filter = UiStrings.SaveFilter()

        If FBD_sa1.ShowDialog() = DialogResult.OK Then

            parentPath = Directory.GetParent(FBD_sa1.FileName).FullName
            destination = FBD_sa1.FileName

            For s = 1 To CaldeZo.Drag_Drop.N_PS

                ' Extensions are defined for sections 1 to 9 only.
                If s = 1 Then extnsn_O = UiStrings.GraphExtensionA()
                If s = 2 Then extnsn_O = UiStrings.GraphExtensionB()
                If s = 3 Then extnsn_O = UiStrings.GraphExtensionC()
                If s = 4 Then extnsn_O = UiStrings.GraphExtensionD()
                If s = 5 Then extnsn_O = UiStrings.GraphExtensionE()
                If s = 6 Then extnsn_O = UiStrings.GraphExtensionF()
                If s = 7 Then extnsn_O = UiStrings.GraphExtensionG()
                If s = 8 Then extnsn_O = UiStrings.GraphExtensionH()
                If s = 9 Then extnsn_O = UiStrings.GraphExtensionI()
                If s = 1 Then extnsn = UiStrings.GraphSectionA()
                If s = 2 Then extnsn = UiStrings.GraphSectionB()
                If s = 3 Then extnsn = UiStrings.GraphSectionC()
                If s = 4 Then extnsn = UiStrings.GraphSectionD()
                If s = 5 Then extnsn = UiStrings.GraphSectionE()
                If s = 6 Then extnsn = UiStrings.GraphSectionF()
                If s = 7 Then extnsn = UiStrings.GraphSectionG()
                If s = 8 Then extnsn = UiStrings.GraphSectionH()
                If s = 9 Then extnsn = UiStrings.GraphSectionI()


                MainForm.ProjectTree.SelectedNode = MainForm.ProjectTree.Nodes(UiStrings.ProjectRootKey()).Nodes(CStr(s))

                ' Every occurrence of the extension text is removed, so later passes leave
                ' destination unchanged.
                destination = Replace(destination, UiStrings.FileExtension(), UiStrings.EmptyText(), 1, -1)
                ' The project name is swapped to the new name for the save below, then restored
                ' after the copies. Any exception in between leaves the new name in field 1.
                source1 = CStr(MainForm.DataGridView2(1, 0).Value)
                newname = Path.GetFileName(destination)
                MainForm.DataGridView2(1, 0).Value = newname
                Auto_Save_On()

                ' The project file is copied on every pass without an existence check, once per
                ' section under that section's extension.
                Newpath = CStr(MainForm.DataGridView2(4, 0).Value) & UiStrings.PathSeparator() & CStr(MainForm.DataGridView2(5, 0).Value)  'COPY PROJECT REPORT FILE 
                Newpath1 = destination & UiStrings.ReportSuffix() & extnsn_O
                ' With DoNothing, cancelling an error dialog raises no exception and the loop
                ' carries on with the next file. (FileIO.FileSystem, not the My.Computer proxy, whose
                ' CopyFile copies a folder under Mono.)
                FileIO.FileSystem.CopyFile(Newpath, Newpath1, UIOption.OnlyErrorDialogs, UICancelOption.DoNothing)

                Newpath = CStr(MainForm.DataGridView2(4, 0).Value) & UiStrings.PathSeparator() & source1 & UiStrings.ReportSuffix() & extnsn      ' COPY COMPLETED REPORT FILE 
                If File.Exists(Newpath) Then
                    Newpath1 = destination & UiStrings.ReportSuffix() & extnsn
                    FileIO.FileSystem.CopyFile(Newpath, Newpath1, UIOption.OnlyErrorDialogs, UICancelOption.DoNothing)
                End If


                ' This path is appended to the folder path itself, not placed inside the folder.
                ' The copy goes next to the folder that holds the chosen file, with the section
                ' number appended.
                Newpath = CStr(MainForm.DataGridView2(4, 0).Value) & UiStrings.PlacardSuffix() & CStr(s)  'COPY PLACKARD FILE 
                If File.Exists(Newpath) Then
                    Newpath1 = parentPath & UiStrings.PlacardSuffix() & CStr(s)
                    FileIO.FileSystem.CopyFile(Newpath, Newpath1, UIOption.OnlyErrorDialogs, UICancelOption.DoNothing)
                End If


                Newpath = CStr(MainForm.DataGridView2(4, 0).Value) & UiStrings.PathSeparator() & source1 & UiStrings.CompletedSuffix() ' COPY COMPLETED REPORT FILE ON IDIRECTORY 
                If File.Exists(Newpath) Then
                    Newpath1 = destination & UiStrings.CompletedSuffix()
                    FileIO.FileSystem.CopyFile(Newpath, Newpath1, UIOption.OnlyErrorDialogs, UICancelOption.DoNothing)
                End If

                ' Puts the original name back and saves again, so the open project keeps its own
                ' name after every pass.
                MainForm.DataGridView2(1, 0).Value = source1
                Auto_Save_On()

            Next

            MainForm.ProjectTree.SelectedNode = MainForm.ProjectTree.Nodes(UiStrings.ProjectRootKey()).Nodes(CStr(Sind))

        End If

    End Sub
#End Region

#Region "SaveSetting" 'Save Setting



    ''' <summary>
    ''' Yes saves only while a project is open. No, or Yes with no open project, returns without
    ''' saving.
    ''' </summary>
    Public Sub SaveOnPrompt()
        Dim msgIn As String = MsgBox(UiStrings.SavePrompt(), MsgBoxStyle.YesNo, UiStrings.SavePromptTitle())
        If msgIn = vbYes And MainForm.ProjectMenu.Enabled = True Then       'Save the project
            Auto_Save_On()
            Exit Sub
        End If

        If msgIn = vbNo Then

            Exit Sub
        End If

    End Sub
#End Region

End Module
End Namespace
