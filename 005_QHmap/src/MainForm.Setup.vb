' Sets up the main window and keeps a 37-row grid in step with the input and result text boxes.
' The constructor seeds the form's state, and the Load handler checks the culture's decimal
' separator before calling InitializeForm. InitializeForm runs the license refresh, applies the
' demo_version restrictions, picks default combo entries, then builds and labels the grid. In the
' grid, column 0 holds row labels and column SelectedIndex + 1 holds the values for a combo's
' chosen entry: rows 1 to 28 hold inputs and rows 29 to 36 hold results. LoadRowIntoFields and
' SaveFieldsToRow copy between that column and the text boxes, and changing tabs triggers header
' refreshes and the three design calculations.
Imports System.Globalization
Imports System.IO
Imports App.Resources
Imports App.Calculation

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Seeds the shared fields before the designer controls exist. demo_version gets its first text
    ''' here, and RefreshLicenseState may later replace it with StringTable.CachedText520(). That
    ''' replacement value is what InitializeForm, ReloadDemoState and SetupGridHeaders test for.
    ''' </summary>
    Sub New()
        demo_version = StringTable.CachedText518()
        LicenseKey = StringTable.CachedText519()
        InitialStep = 0
        MaxAttempts = 1
        ErrorCount = 0
        IsReady = True
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Resets TrialState.CheckFlag to 0 and lets LicenseDateParser update TrialState from it.
    ''' Whenever TrialState.LicenseStatus comes back as 2, demo_version is switched to
    ''' StringTable.CachedText520() and the form is shown. That switch is what later turns on the
    ''' read-only and disabled fields.
    ''' </summary>
    Private Sub RefreshLicenseState()
        Dim smt_now As New DateTime
        smt_now = DateTime.UtcNow
        TrialState.CheckFlag = 0

        LicenseDateParser.UpdateState(TrialState.CheckFlag)


        If TrialState.LicenseStatus = 2 Then
            demo_version = StringTable.CachedText520()
            MyBase.Show()
        End If


        LicenseDateParser.IsDateValid()

        ' When the date check fails, the state is updated a second time with CheckFlag set to 1.
        ' LicenseStatus is therefore tested again afterwards, because this second update can
        ' change it even if the first test did not match.
        If LicenseDateParser.IsDateValid() = False Then
            TrialState.CheckFlag = 1
            LicenseDateParser.UpdateState(TrialState.CheckFlag)
        End If
        If TrialState.LicenseStatus = 2 Then
            demo_version = StringTable.CachedText520()
            MyBase.Show()
        End If
    End Sub

    ''' <summary>
    ''' Must run before any grid or combo work, because the demo_version test just below depends on
    ''' the value RefreshLicenseState leaves behind. The title is the text from CachedText521
    ''' followed by the full contents of the file whose path comes from CachedText522.
    ''' File.ReadAllText throws if that file cannot be read, so setup stops at this point.
    ''' </summary>
    Private Sub InitializeForm()
        RefreshLicenseState()
        Me.Text = StringTable.CachedText521() & File.ReadAllText(StringTable.CachedText522())
        If demo_version = StringTable.CachedText520() Then
            RegisterToolStripMenuItem1.Visible = True

            ' Under late binding the integer becomes the text "100". Together with ReadOnly, this
            ' pins the first input at that value while the fields that follow are disabled.
            GetTextBox1.Text = 100
            GetTextBox1.ReadOnly = True

            GetTextBox2.Enabled = False

            GetTextBox3.Enabled = False
            GetTextBox4.Enabled = False

            GetTextBox5.Enabled = False
            GetTextBox6.Enabled = False

            GetTextBox7.Enabled = False
            GetTextBox8.Enabled = False

            GetTextBox9.Enabled = False
            GetTextBox10.Enabled = False

            GetTextBox11.Enabled = False
            GetTextBox12.Enabled = False

            GetTextBox13.Enabled = False
            GetTextBox14.Enabled = False

            GetTextBox15.Enabled = False
            GetTextBox16.Enabled = False

            GetTextBox17.Enabled = False
            GetTextBox18.Enabled = False

            GetTextBox19.Enabled = False
            GetTextBox20.Enabled = False

            GetTextBox21.Enabled = False

            ' Rebuilds the title from scratch with the CachedText523 suffix appended, so the
            ' suffix shows only in this mode. The file is read a second time here.
            Me.Text = StringTable.CachedText521() & File.ReadAllText(StringTable.CachedText522()) & StringTable.CachedText523()
        End If


        ' The unit combos must have a selection before SetupGridHeaders runs, because it calls
        ' SelectedItem.ToString() on them and a missing selection would fail there.
        GetPressureUnitCbox.SelectedIndex = 0

        GetTemperatureUnitCbox.SelectedIndex = 0

        GetFlowUnitCbox.SelectedIndex = 0

        GetDpUnitCbox.SelectedIndex = 0

        GetOperatingCaseCbox.SelectedIndex = 0

        GetDesign1Cbox.SelectedIndex = 0

        ' Index 10 is the value UpdateSelectionLabels and UpdateSummaryRow treat as "no design
        ' chosen", so designs 2 and 3 and the control line start blank. Design 1 starts at index
        ' 0, which reads grid column 1.
        GetDesign2Cbox.SelectedIndex = 10
        GetDesign3Cbox.SelectedIndex = 10
        GetControlLineCbox.SelectedIndex = 10

        ' Setting SelectedIndex past the end of a combo's item list throws
        ' ArgumentOutOfRangeException. This line therefore needs at least 71 entries in the list,
        ' and the line two below needs at least 5.
        GetMatchSpeedCbox.SelectedIndex = 70

        GetMinSpeedCbox.SelectedIndex = 4

        GetComboBox11.SelectedIndex = 0

        ' The rows must exist before SetupGridHeaders writes to rows 0 to 36; addressing a row
        ' that is not there throws. The combo set-up runs after the grid is built.
        AddGridRows()
        SetupGridHeaders()
        InitializeComboBoxes()
        ResetComboBoxSelections()
        GetTreeView1.ExpandAll()

        ' Lets the form see key events before the focused control does.
        KeyPreview = True
    End Sub

    ''' <summary>
    ''' Repeats InitializeForm without the license refresh, so it applies whatever demo_version
    ''' already holds. Because AddGridRows appends rows, each call adds another 37 rows below the
    ''' existing ones; the header and font code still only touches rows 0 to 36.
    ''' </summary>
    Private Sub ReloadDemoState()
        Me.Text = StringTable.CachedText521() & File.ReadAllText(StringTable.CachedText522())
        If demo_version = StringTable.CachedText520() Then
            RegisterToolStripMenuItem1.Visible = True

            GetTextBox1.Text = 100
            GetTextBox1.ReadOnly = True

            GetTextBox2.Enabled = False

            GetTextBox3.Enabled = False
            GetTextBox4.Enabled = False

            GetTextBox5.Enabled = False
            GetTextBox6.Enabled = False

            GetTextBox7.Enabled = False
            GetTextBox8.Enabled = False

            GetTextBox9.Enabled = False
            GetTextBox10.Enabled = False

            GetTextBox11.Enabled = False
            GetTextBox12.Enabled = False

            GetTextBox13.Enabled = False
            GetTextBox14.Enabled = False

            GetTextBox15.Enabled = False
            GetTextBox16.Enabled = False

            GetTextBox17.Enabled = False
            GetTextBox18.Enabled = False

            GetTextBox19.Enabled = False
            GetTextBox20.Enabled = False

            GetTextBox21.Enabled = False

            Me.Text = StringTable.CachedText521() & File.ReadAllText(StringTable.CachedText522()) & StringTable.CachedText523()
        End If


        GetPressureUnitCbox.SelectedIndex = 0

        GetTemperatureUnitCbox.SelectedIndex = 0

        GetFlowUnitCbox.SelectedIndex = 0

        GetDpUnitCbox.SelectedIndex = 0

        GetOperatingCaseCbox.SelectedIndex = 0

        GetDesign1Cbox.SelectedIndex = 0

        GetDesign2Cbox.SelectedIndex = 10
        GetDesign3Cbox.SelectedIndex = 10
        GetControlLineCbox.SelectedIndex = 10

        GetMatchSpeedCbox.SelectedIndex = 70

        GetMinSpeedCbox.SelectedIndex = 4

        GetComboBox11.SelectedIndex = 0

        AddGridRows()
        SetupGridHeaders()
        InitializeComboBoxes()
        ResetComboBoxSelections()
        GetTreeView1.ExpandAll()

        KeyPreview = True
    End Sub

    ''' <summary>
    ''' Values are read back with CDbl, which parses using the current culture. When the culture's
    ''' decimal separator matches StringTable.UnsupportedDecimalSeparator(), the user gets a message
    ''' and the form is cancelled, disposed and the application exits, so InitializeForm never runs.
    ''' Otherwise the form is set up and then maximized.
    ''' </summary>
    Private Sub OnFormLoad(sender As Object, e As EventArgs) Handles MyBase.Load
        If System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator = StringTable.UnsupportedDecimalSeparator() Then
            MessageBox.Show(StringTable.CachedText524())
            DialogResult = DialogResult.Cancel
            MyBase.Dispose()
            Application.Exit()
        Else
            InitializeForm()
            Me.WindowState = FormWindowState.Maximized
        End If
    End Sub

    ''' <summary>
    ''' Prompts only when GetInpFileTxt differs from StringTable.EmptyText(). Yes saves through
    ''' SaveSettings and lets the close continue. No closes without saving, and Cancel sets e.Cancel
    ''' so the form stays open.
    ''' </summary>
    Private Sub OnFormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If GetInpFileTxt.Text <> StringTable.EmptyText() Then
            Dim buttonClicked As MsgBoxResult
            buttonClicked = MsgBox(StringTable.CachedText525(), MsgBoxStyle.YesNoCancel, StringTable.CachedText526())
            If buttonClicked = MsgBoxResult.Yes Then
                SaveSettings()
            ElseIf buttonClicked = MsgBoxResult.Cancel Then
                e.Cancel = True
            End If
        End If


    End Sub

    ''' <summary>
    ''' Each tab index gets its own refresh when it is selected. Tab 1 relabels and highlights the
    ''' grid, tab 0 refreshes the selection, and tab 2 recalculates the designs. Tab 3 syncs
    ''' GetComboBox12 from two text boxes, and tab 4 defaults its drop-downs.
    ''' </summary>
    Private Sub OnTabPageChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        Dim tabIndex As Integer = GetTabControl1.SelectedIndex
        Dim currentTab As TabPage = GetTabControl1.SelectedTab
        If tabIndex = 1 Then
            SetupGridHeaders()
            ApplyColumnHighlighting()
        End If
        If tabIndex = 0 Then
            RefreshSelection()
        End If
        If tabIndex = 2 Then
            ' Not(A Or B Or C) is true only when all three NimpDsn boxes equal EmptyText. The
            ' three stages are therefore computed only while none of them holds a value. Each
            ' CalculateStage runs before its UpdateSummaryRow call.
            If Not (NimpDsn1Txt.Text <> StringTable.EmptyText() Or NimpDsn2Txt.Text <> StringTable.EmptyText() Or NimpDsn3Txt.Text <> StringTable.EmptyText()) Then
                CalculateStage(1)
                CalculateStage(2)
                CalculateStage(3)
                UpdateSummaryRow(1)
                UpdateSummaryRow(2)
                UpdateSummaryRow(3)
            End If
        End If
        If tabIndex = 3 Then
            ' Maps matching pairs to combo entries: 150/150 gives index 0, 350/350 gives 1 and
            ' 700/700 gives 2. Any other pair, such as 150/350, leaves the current selection
            ' untouched.
            If GetTextBox43.Text = CStr(150) And GetTextBox42.Text = CStr(150) Then
                GetComboBox12.SelectedIndex = 0
            End If
            If GetTextBox43.Text = CStr(350) And GetTextBox42.Text = CStr(350) Then
                GetComboBox12.SelectedIndex = 1
            End If
            If GetTextBox43.Text = CStr(700) And GetTextBox42.Text = CStr(700) Then
                GetComboBox12.SelectedIndex = 2
            End If
        End If
        If tabIndex = 4 Then
            ' SelectedIndex -1 means nothing is chosen, so an empty drop-down is moved to its
            ' first entry. An existing choice is kept.
            If GetDdlDriver.SelectedIndex = -1 Then
                GetDdlDriver.SelectedIndex = 0
            End If
            If GetDdlLoad.SelectedIndex = -1 Then
                GetDdlLoad.SelectedIndex = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' 0 To 36 is inclusive, so 37 rows are added, with indexes 0 to 36. Those are the row indexes
    ''' SetupGridHeaders, LoadRowIntoFields and UpdateSummaryRow address.
    ''' </summary>
    Private Sub AddGridRows()
        For rowIndex As Integer = 0 To 36
            GetDataGridView1.Rows.Add()
        Next
    End Sub

    ''' <summary>
    ''' For each design combo, index 10 clears the label. Any other index reads row 32 from grid
    ''' column SelectedIndex + 1. For example, index 2 reads column 3, row 32.
    ''' </summary>
    Private Sub UpdateSelectionLabels()
        If GetDesign1Cbox.SelectedIndex <> 10 Then
            EtapDsn1Txt.Text = CStr(GetDataGridView1.Item(GetDesign1Cbox.SelectedIndex + 1, 32).Value)
        Else
            EtapDsn1Txt.Text = StringTable.EmptyText()
        End If
        If GetDesign2Cbox.SelectedIndex <> 10 Then
            EtapDsn2Txt.Text = CStr(GetDataGridView1.Item(GetDesign2Cbox.SelectedIndex + 1, 32).Value)
        Else
            EtapDsn2Txt.Text = StringTable.EmptyText()
        End If
        If GetDesign3Cbox.SelectedIndex <> 10 Then
            GetEtapDsn3TextBox.Text = CStr(GetDataGridView1.Item(GetDesign3Cbox.SelectedIndex + 1, 32).Value)
        Else
            GetEtapDsn3TextBox.Text = StringTable.EmptyText()
        End If
    End Sub

    ''' <summary>
    ''' Refreshes one design's summary boxes; any designNumber other than 1, 2 or 3 changes no text
    ''' box. The column is again SelectedIndex + 1, and index 10 blanks all four boxes. Q1 and Q2
    ''' are scaled by the ratio of row 36 to row 33. For example, row 36 = 120 and row 33 = 100 give
    ''' a ratio of 1.2, so a row 31 of 50 shows Q1 = 60. CDbl throws on a cell whose text is not
    ''' numeric, and a zero in row 33 gives an infinite or NaN ratio rather than an error.
    ''' </summary>
    Private Sub UpdateSummaryRow(ByRef designNumber As Integer)
        ApplyColumnHighlighting()
        If designNumber = 1 Then
            CaseDsn1Txt.Text = GetDesign1Cbox.Text
            If GetDesign1Cbox.SelectedIndex <> 10 Then
                Dim flowRatio1 As Double = CDbl(GetDataGridView1.Item(GetDesign1Cbox.SelectedIndex + 1, 36).Value) / CDbl(GetDataGridView1.Item(GetDesign1Cbox.SelectedIndex + 1, 33).Value)
                HpDsn1Txt.Text = CStr(GetDataGridView1.Item(GetDesign1Cbox.SelectedIndex + 1, 35).Value)
                Q1Dsn1Txt.Text = CStr(GetDataGridView1.Item(GetDesign1Cbox.SelectedIndex + 1, 31).Value * flowRatio1)
                EtapDsn1Txt.Text = CStr(GetDataGridView1.Item(GetDesign1Cbox.SelectedIndex + 1, 32).Value)
                Q2Dsn1Txt.Text = CStr(GetDataGridView1.Item(GetDesign1Cbox.SelectedIndex + 1, 34).Value * flowRatio1)
            Else
                HpDsn1Txt.Text = StringTable.EmptyText()
                Q1Dsn1Txt.Text = StringTable.EmptyText()
                EtapDsn1Txt.Text = StringTable.EmptyText()
                Q2Dsn1Txt.Text = StringTable.EmptyText()
            End If
        End If
        ' Same steps as design 1, using GetDesign2Cbox and the design 2 boxes.
        If designNumber = 2 Then
            CaseDsn2Txt.Text = GetDesign2Cbox.Text
            If GetDesign2Cbox.SelectedIndex <> 10 Then
                Dim flowRatio2 As Double = CDbl(GetDataGridView1.Item(GetDesign2Cbox.SelectedIndex + 1, 36).Value) / CDbl(GetDataGridView1.Item(GetDesign2Cbox.SelectedIndex + 1, 33).Value)
                HpDsn2Txt.Text = CStr(GetDataGridView1.Item(GetDesign2Cbox.SelectedIndex + 1, 35).Value)
                Q1Dsn2Txt.Text = CStr(GetDataGridView1.Item(GetDesign2Cbox.SelectedIndex + 1, 31).Value * flowRatio2)
                EtapDsn2Txt.Text = CStr(GetDataGridView1.Item(GetDesign2Cbox.SelectedIndex + 1, 32).Value)
                Q2Dsn2Txt.Text = CStr(GetDataGridView1.Item(GetDesign2Cbox.SelectedIndex + 1, 34).Value * flowRatio2)
            Else
                HpDsn2Txt.Text = StringTable.EmptyText()
                Q1Dsn2Txt.Text = StringTable.EmptyText()
                EtapDsn2Txt.Text = StringTable.EmptyText()
                Q2Dsn2Txt.Text = StringTable.EmptyText()
            End If
        End If
        ' Same steps as design 1, using GetDesign3Cbox and the design 3 boxes.
        If designNumber = 3 Then
            CaseDsn3Txt.Text = GetDesign3Cbox.Text
            If GetDesign3Cbox.SelectedIndex <> 10 Then
                Dim flowRatio3 As Double = CDbl(GetDataGridView1.Item(GetDesign3Cbox.SelectedIndex + 1, 36).Value) / CDbl(GetDataGridView1.Item(GetDesign3Cbox.SelectedIndex + 1, 33).Value)
                GetHpDsn3TextBox.Text = CStr(GetDataGridView1.Item(GetDesign3Cbox.SelectedIndex + 1, 35).Value)
                GetQ1Dsn3TextBox.Text = CStr(GetDataGridView1.Item(GetDesign3Cbox.SelectedIndex + 1, 31).Value * flowRatio3)
                GetEtapDsn3TextBox.Text = CStr(GetDataGridView1.Item(GetDesign3Cbox.SelectedIndex + 1, 32).Value)
                Q2Dsn3Txt.Text = CStr(GetDataGridView1.Item(GetDesign3Cbox.SelectedIndex + 1, 34).Value * flowRatio3)
            Else
                GetHpDsn3TextBox.Text = StringTable.EmptyText()
                GetQ1Dsn3TextBox.Text = StringTable.EmptyText()
                GetEtapDsn3TextBox.Text = StringTable.EmptyText()
                Q2Dsn3Txt.Text = StringTable.EmptyText()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes the label column and the row styles. It runs on load and on every switch to tab 1, so
    ''' unit changes show up in the labels. A Static font is created on the first call and reused on
    ''' later calls, not built each time.
    ''' </summary>
    Private Sub SetupGridHeaders()
        Static boldHeaderFont As Font = New Font(Me.Font, Me.Font.Style Or FontStyle.Bold)
        GetDataGridView1.Rows(7).Cells(0).Style.Font = boldHeaderFont
        GetDataGridView1.Item(0, 0).Value = StringTable.CachedText527()
        ' Rows 1, 2, 4 and 5 append the selected pressure or temperature unit to their label. A
        ' combo with no selection makes SelectedItem Nothing, and ToString then throws.
        GetDataGridView1.Item(0, 1).Value = StringTable.CachedText528() & GetPressureUnitCbox.SelectedItem.ToString()
        GetDataGridView1.Item(0, 2).Value = StringTable.CachedText529() & GetTemperatureUnitCbox.SelectedItem.ToString()
        ' Row 3's unit follows the same checkbox that SaveFieldsToRow uses to pick the row 33
        ' source. When it is checked, the dp unit is shown instead of the flow unit.
        If GetOrificeMethSpecifiedChkBox.Checked Then
            GetDataGridView1.Item(0, 3).Value = StringTable.CachedText530() & GetDpUnitCbox.SelectedItem.ToString()
        Else
            GetDataGridView1.Item(0, 3).Value = StringTable.CachedText530() & GetFlowUnitCbox.SelectedItem.ToString()
        End If
        GetDataGridView1.Item(0, 4).Value = StringTable.CachedText531() & GetPressureUnitCbox.SelectedItem.ToString()
        GetDataGridView1.Item(0, 5).Value = StringTable.CachedText532() & GetTemperatureUnitCbox.SelectedItem.ToString()
        GetDataGridView1.Item(0, 6).Value = StringTable.CachedText533()
        GetDataGridView1.Item(0, 7).Value = StringTable.CachedText534()
        GetDataGridView1.Item(0, 8).Value = StringTable.CachedText535()
        GetDataGridView1.Item(0, 9).Value = StringTable.CachedText536()
        GetDataGridView1.Item(0, 10).Value = StringTable.CachedText537()
        GetDataGridView1.Item(0, 11).Value = StringTable.CachedText538()
        GetDataGridView1.Item(0, 12).Value = StringTable.CachedText539()
        GetDataGridView1.Item(0, 13).Value = StringTable.CachedText540()
        GetDataGridView1.Item(0, 14).Value = StringTable.CachedText541()
        GetDataGridView1.Item(0, 15).Value = StringTable.CachedText542()
        GetDataGridView1.Item(0, 16).Value = StringTable.CachedText543()
        GetDataGridView1.Item(0, 17).Value = StringTable.CachedText544()
        GetDataGridView1.Item(0, 18).Value = StringTable.CachedText545()
        GetDataGridView1.Item(0, 19).Value = StringTable.CachedText546()
        GetDataGridView1.Item(0, 20).Value = StringTable.CachedText547()
        GetDataGridView1.Item(0, 21).Value = StringTable.CachedText548()
        GetDataGridView1.Item(0, 22).Value = StringTable.CachedText549()
        GetDataGridView1.Item(0, 23).Value = StringTable.CachedText550()
        GetDataGridView1.Item(0, 24).Value = StringTable.CachedText551()
        GetDataGridView1.Item(0, 25).Value = StringTable.CachedText552()
        GetDataGridView1.Item(0, 26).Value = StringTable.CachedText553()
        GetDataGridView1.Item(0, 27).Value = StringTable.CachedText554()
        GetDataGridView1.Item(0, 28).Value = StringTable.CachedText555()
        GetDataGridView1.Item(0, 29).Value = StringTable.CachedText556()
        GetDataGridView1.Item(0, 30).Value = StringTable.CachedText557()
        GetDataGridView1.Item(0, 31).Value = StringTable.CachedText558()
        GetDataGridView1.Item(0, 32).Value = StringTable.CachedText559()
        GetDataGridView1.Item(0, 33).Value = StringTable.CachedText560()
        GetDataGridView1.Item(0, 34).Value = StringTable.CachedText561()
        GetDataGridView1.Item(0, 35).Value = StringTable.CachedText562()
        GetDataGridView1.Item(0, 36).Value = StringTable.CachedText563()
        Static italicResultFont As Font = New Font(Me.Font, Me.Font.Style Or FontStyle.Italic)
        ' Rows 29 to 36 are the result rows written by SaveFieldsToRow and read by
        ' UpdateSummaryRow. They are italicised across every column, including the label column.
        For columnIndex As Integer = 0 To GetDataGridView1.Columns.Count - 1
            GetDataGridView1.Rows(29).Cells(columnIndex).Style.Font = italicResultFont
            GetDataGridView1.Rows(30).Cells(columnIndex).Style.Font = italicResultFont
            GetDataGridView1.Rows(31).Cells(columnIndex).Style.Font = italicResultFont
            GetDataGridView1.Rows(32).Cells(columnIndex).Style.Font = italicResultFont
            GetDataGridView1.Rows(33).Cells(columnIndex).Style.Font = italicResultFont
            GetDataGridView1.Rows(34).Cells(columnIndex).Style.Font = italicResultFont
            GetDataGridView1.Rows(35).Cells(columnIndex).Style.Font = italicResultFont
            GetDataGridView1.Rows(36).Cells(columnIndex).Style.Font = italicResultFont
        Next
        ' When demo_version holds the CachedText520 value, input rows 9 to 28 become read-only in
        ' every value column. Column 0 is left out because it holds only labels.
        If demo_version = StringTable.CachedText520() Then
            For columnIndex As Integer = 1 To GetDataGridView1.Columns.Count - 1
                For rowIndex As Integer = 9 To 28
                    GetDataGridView1.Item(columnIndex, rowIndex).ReadOnly = True
                Next
            Next
        End If
        ' Rows 35 and 36 feed the summary's HP and flow ratio. They get a fixed black-on-control
        ' look, applied after the italic loop so their styling ends up in this state.
        For columnIndex As Integer = 0 To GetDataGridView1.Columns.Count - 1
            GetDataGridView1.Item(columnIndex, 35).Style.ForeColor = Color.Black
            GetDataGridView1.Item(columnIndex, 36).Style.ForeColor = Color.Black
            GetDataGridView1.Item(columnIndex, 35).Style.BackColor = Color.FromKnownColor(KnownColor.Control)
            GetDataGridView1.Item(columnIndex, 36).Style.BackColor = Color.FromKnownColor(KnownColor.Control)
        Next
    End Sub

    ''' <summary>
    ''' Only runs when the case combo has items and the grid has rows. It copies the column for the
    ''' selected case into the input boxes. A cell equal to StringTable.EmptyText() leaves its box
    ''' unchanged rather than clearing it, so switching to a case with blank cells keeps the earlier
    ''' case's values in those boxes. Row 7 is not copied.
    ''' </summary>
    Private Sub LoadRowIntoFields()
        If GetOperatingCaseCbox.Items.Count <> 0 AndAlso GetDataGridView1.Rows.Count <> 0 Then
            Dim columnIndex As Integer = GetOperatingCaseCbox.SelectedIndex + 1
            If GetDataGridView1.Item(columnIndex, 1).Value <> StringTable.EmptyText() Then
                P1Txt.Text = CStr(GetDataGridView1.Item(columnIndex, 1).Value)
            End If
            If GetDataGridView1.Item(columnIndex, 2).Value <> StringTable.EmptyText() Then
                T1Txt.Text = CStr(GetDataGridView1.Item(columnIndex, 2).Value)
            End If
            If GetDataGridView1.Item(columnIndex, 3).Value <> StringTable.EmptyText() Then
                FlowTxt.Text = CStr(GetDataGridView1.Item(columnIndex, 3).Value)
            End If
            If GetDataGridView1.Item(columnIndex, 4).Value <> StringTable.EmptyText() Then
                P2Txt.Text = CStr(GetDataGridView1.Item(columnIndex, 4).Value)
            End If
            If GetDataGridView1.Item(columnIndex, 5).Value <> StringTable.EmptyText() Then
                T2Txt.Text = CStr(GetDataGridView1.Item(columnIndex, 5).Value)
            End If
            If GetDataGridView1.Item(columnIndex, 6).Value <> StringTable.EmptyText() Then
                GetCalcMWTxt.Text = CStr(GetDataGridView1.Item(columnIndex, 6).Value)
            End If
            If GetDataGridView1.Item(columnIndex, 8).Value <> StringTable.EmptyText() Then
                GetTextBox1.Text = CStr(GetDataGridView1.Item(columnIndex, 8).Value)
            End If
            If GetDataGridView1.Item(columnIndex, 9).Value <> StringTable.EmptyText() Then
                GetTextBox2.Text = CStr(GetDataGridView1.Item(columnIndex, 9).Value)
            End If
            If GetDataGridView1.Item(columnIndex, 10).Value <> StringTable.EmptyText() Then
                GetTextBox3.Text = CStr(GetDataGridView1.Item(columnIndex, 10).Value)
            End If
            If GetDataGridView1.Item(columnIndex, 11).Value <> StringTable.EmptyText() Then
                GetTextBox4.Text = CStr(GetDataGridView1.Item(columnIndex, 11).Value)
            End If
            If GetDataGridView1.Item(columnIndex, 12).Value <> StringTable.EmptyText() Then
                GetTextBox5.Text = CStr(GetDataGridView1.Item(columnIndex, 12).Value)
            End If
            If GetDataGridView1.Item(columnIndex, 13).Value <> StringTable.EmptyText() Then
                GetTextBox6.Text = CStr(GetDataGridView1.Item(columnIndex, 13).Value)
            End If
            If GetDataGridView1.Item(columnIndex, 14).Value <> StringTable.EmptyText() Then
                GetTextBox7.Text = CStr(GetDataGridView1.Item(columnIndex, 14).Value)
            End If
            If GetDataGridView1.Item(columnIndex, 15).Value <> StringTable.EmptyText() Then
                GetTextBox8.Text = CStr(GetDataGridView1.Item(columnIndex, 15).Value)
            End If
            If GetDataGridView1.Item(columnIndex, 16).Value <> StringTable.EmptyText() Then
                GetTextBox9.Text = CStr(GetDataGridView1.Item(columnIndex, 16).Value)
            End If
            If GetDataGridView1.Item(columnIndex, 17).Value <> StringTable.EmptyText() Then
                GetTextBox10.Text = CStr(GetDataGridView1.Item(columnIndex, 17).Value)
            End If
            If GetDataGridView1.Item(columnIndex, 18).Value <> StringTable.EmptyText() Then
                GetTextBox11.Text = CStr(GetDataGridView1.Item(columnIndex, 18).Value)
            End If
            If GetDataGridView1.Item(columnIndex, 19).Value <> StringTable.EmptyText() Then
                GetTextBox12.Text = CStr(GetDataGridView1.Item(columnIndex, 19).Value)
            End If
            If GetDataGridView1.Item(columnIndex, 20).Value <> StringTable.EmptyText() Then
                GetTextBox13.Text = CStr(GetDataGridView1.Item(columnIndex, 20).Value)
            End If
            If GetDataGridView1.Item(columnIndex, 21).Value <> StringTable.EmptyText() Then
                GetTextBox14.Text = CStr(GetDataGridView1.Item(columnIndex, 21).Value)
            End If
            If GetDataGridView1.Item(columnIndex, 22).Value <> StringTable.EmptyText() Then
                GetTextBox15.Text = CStr(GetDataGridView1.Item(columnIndex, 22).Value)
            End If
            If GetDataGridView1.Item(columnIndex, 23).Value <> StringTable.EmptyText() Then
                GetTextBox16.Text = CStr(GetDataGridView1.Item(columnIndex, 23).Value)
            End If
            If GetDataGridView1.Item(columnIndex, 24).Value <> StringTable.EmptyText() Then
                GetTextBox17.Text = CStr(GetDataGridView1.Item(columnIndex, 24).Value)
            End If
            If GetDataGridView1.Item(columnIndex, 25).Value <> StringTable.EmptyText() Then
                GetTextBox18.Text = CStr(GetDataGridView1.Item(columnIndex, 25).Value)
            End If
            If GetDataGridView1.Item(columnIndex, 26).Value <> StringTable.EmptyText() Then
                GetTextBox19.Text = CStr(GetDataGridView1.Item(columnIndex, 26).Value)
            End If
            If GetDataGridView1.Item(columnIndex, 27).Value <> StringTable.EmptyText() Then
                GetTextBox20.Text = CStr(GetDataGridView1.Item(columnIndex, 27).Value)
            End If
            If GetDataGridView1.Item(columnIndex, 28).Value <> StringTable.EmptyText() Then
                GetTextBox21.Text = CStr(GetDataGridView1.Item(columnIndex, 28).Value)
            End If
            ' Row 32 holds one efficiency value, but it goes to the user-entered box when
            ' efficiency is specified and to the calculated box otherwise.
            If EfficiencySpecifiedChkBox.Checked Then
                If GetDataGridView1.Item(columnIndex, 32).Value <> StringTable.EmptyText() Then
                    EtapTxt.Text = CStr(GetDataGridView1.Item(columnIndex, 32).Value)
                End If
            Else
                If GetDataGridView1.Item(columnIndex, 32).Value <> StringTable.EmptyText() Then
                    CalcEtapTxt.Text = CStr(GetDataGridView1.Item(columnIndex, 32).Value)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The reverse of LoadRowIntoFields, writing every box into the selected case's column even
    ''' when the box is blank. It needs a selected case: with SelectedIndex -1 the column would be
    ''' 0, where the row labels live. Rows 7, 35 and 36 are not written here.
    ''' </summary>
    Private Sub SaveFieldsToRow()
        Dim columnIndex As Integer = GetOperatingCaseCbox.SelectedIndex + 1
        GetDataGridView1.Item(columnIndex, 1).Value = P1Txt.Text
        GetDataGridView1.Item(columnIndex, 2).Value = T1Txt.Text
        GetDataGridView1.Item(columnIndex, 3).Value = FlowTxt.Text
        GetDataGridView1.Item(columnIndex, 4).Value = P2Txt.Text
        GetDataGridView1.Item(columnIndex, 5).Value = T2Txt.Text
        GetDataGridView1.Item(columnIndex, 6).Value = GetCalcMWTxt.Text
        GetDataGridView1.Item(columnIndex, 8).Value = GetTextBox1.Text
        GetDataGridView1.Item(columnIndex, 9).Value = GetTextBox2.Text
        GetDataGridView1.Item(columnIndex, 10).Value = GetTextBox3.Text
        GetDataGridView1.Item(columnIndex, 11).Value = GetTextBox4.Text
        GetDataGridView1.Item(columnIndex, 12).Value = GetTextBox5.Text
        GetDataGridView1.Item(columnIndex, 13).Value = GetTextBox6.Text
        GetDataGridView1.Item(columnIndex, 14).Value = GetTextBox7.Text
        GetDataGridView1.Item(columnIndex, 15).Value = GetTextBox8.Text
        GetDataGridView1.Item(columnIndex, 16).Value = GetTextBox9.Text
        GetDataGridView1.Item(columnIndex, 17).Value = GetTextBox10.Text
        GetDataGridView1.Item(columnIndex, 18).Value = GetTextBox11.Text
        GetDataGridView1.Item(columnIndex, 19).Value = GetTextBox12.Text
        GetDataGridView1.Item(columnIndex, 20).Value = GetTextBox13.Text
        GetDataGridView1.Item(columnIndex, 21).Value = GetTextBox14.Text
        GetDataGridView1.Item(columnIndex, 22).Value = GetTextBox15.Text
        GetDataGridView1.Item(columnIndex, 23).Value = GetTextBox16.Text
        GetDataGridView1.Item(columnIndex, 24).Value = GetTextBox17.Text
        GetDataGridView1.Item(columnIndex, 25).Value = GetTextBox18.Text
        GetDataGridView1.Item(columnIndex, 26).Value = GetTextBox19.Text
        GetDataGridView1.Item(columnIndex, 27).Value = GetTextBox20.Text
        GetDataGridView1.Item(columnIndex, 28).Value = GetTextBox21.Text
        ' Rows 29 to 32 and 34 store the calculated results, which UpdateSummaryRow later reads
        ' per design.
        GetDataGridView1.Item(columnIndex, 29).Value = CalcPowerTxt.Text
        GetDataGridView1.Item(columnIndex, 30).Value = CalcHpolTxt.Text
        GetDataGridView1.Item(columnIndex, 31).Value = Q1Txt.Text
        GetDataGridView1.Item(columnIndex, 32).Value = CalcEtapTxt.Text
        ' Row 33 is the denominator of UpdateSummaryRow's flow ratio. It takes FlowTxt when the
        ' flow unit index is 0 and the calculated mass flow otherwise.
        If GetFlowUnitCbox.SelectedIndex = 0 Then
            GetDataGridView1.Item(columnIndex, 33).Value = FlowTxt.Text
        Else
            GetDataGridView1.Item(columnIndex, 33).Value = GetCaclMassFlowTxt.Text
        End If
        ' The checkbox check runs after the unit check and overrides it, so with the checkbox
        ' ticked row 33 always holds the mass flow whatever the flow unit is.
        If GetOrificeMethSpecifiedChkBox.Checked Then
            GetDataGridView1.Item(columnIndex, 33).Value = GetCaclMassFlowTxt.Text
        End If
        GetDataGridView1.Item(columnIndex, 34).Value = Q2Txt.Text
    End Sub
End Class
