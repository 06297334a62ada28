' Drives the form's main calculation. Calculate reads the 21 composition boxes and runs
' CalculateResults for the inlet state (step 1) and the outlet state (step 2). It converts
' pressure, temperature and flow from the unit combo boxes into internal units. It then either
' derives efficiency and head from both end states or, when an efficiency is given, solves for the
' outlet temperature and writes it back into T2Txt. The button and case-selection handlers chain
' Calculate with SaveFieldsToRow, LoadRowIntoFields, status and highlighting updates and the chart
' rebuild, which keeps the selected case's grid column and the input boxes in step. Checkbox
' handlers keep menu items and input enabling consistent with the chosen mode, NormalizeFractions
' rescales the composition to 100, and SaveData writes the settings and the whole grid to a
' line-ordered text file.
Imports System.Math
Imports System.IO
Imports System.Web.HttpUtility
Imports System.Data.SqlClient
Imports System.Management

Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Drawing.Printing
Imports App.Resources

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form
    '  main calculation --------------------------------------------------------------
    Private Sub Calculate()
        ' Locals are Doubles that start at 0, so a value no branch assigns stays 0; ETAS, for
        ' example, remains 0 when CalcDeltaHtxt is blank.
        Dim botT As Double
        Dim errot As Integer
        Dim xit As Double
        Dim log10 As Double
        Dim CockW As Double
        Dim CockO As Double
        Dim CockQ As Double
        Dim ETAS As Double
        Dim H2sa As Double
        Dim EntPo2 As Double
        Dim ETAP As Double
        Dim HPOL As Double
        Dim HCZ As Double
        Dim T2t As Double
        Dim T1 As Double
        Dim T2 As Double
        Dim P1 As Double
        Dim P2 As Double
        Dim Qvofromsourcein As Double
        Dim CockB As Double
        Dim Cockc As Double
        Dim Cockn As Double
        Dim XII As Double
        Dim RP As Double
        Dim iStep As Integer
        Dim array2(21) As Double
        ' A given efficiency must be present and non-zero. The check runs before anything is
        ' cleared, so a rejected entry leaves the previous results on screen.
        If EfficiencySpecifiedChkBox.Checked = True Then
            If EtapTxt.Text = StringTable.p() Then
                MsgBox(StringTable.CachedText579())
                Exit Sub
            ElseIf EtapTxt.Text = 0.0 Then
                MsgBox(StringTable.CachedText579())
                Exit Sub
            End If
        End If
        ClearOutputs()
        Label52.Visible = False
        Label79.Visible = False
        Label80.Visible = False
        Label81.Visible = False
        CalcRelHumText.Text = StringTable.p()
        SweetServText.Text = StringTable.p()
        NacDomainText.Text = StringTable.p()
        CalcRelHumText.Visible = False
        SweetServText.Visible = False
        NacDomainText.Visible = False
        ' Each composition text is converted implicitly to Double; index 0 is unused, so component
        ' n sits at array2(n).
        array2(1) = TextBox1.Text
        array2(2) = TextBox2.Text
        array2(3) = TextBox3.Text
        array2(4) = TextBox4.Text
        array2(5) = TextBox5.Text
        array2(6) = TextBox6.Text
        array2(7) = TextBox7.Text
        array2(8) = TextBox8.Text
        array2(9) = TextBox9.Text
        array2(10) = TextBox10.Text
        array2(11) = TextBox11.Text
        array2(12) = TextBox12.Text
        array2(13) = TextBox13.Text
        array2(14) = TextBox14.Text
        array2(15) = TextBox15.Text
        array2(16) = TextBox16.Text
        array2(17) = TextBox17.Text
        array2(18) = TextBox18.Text
        array2(19) = TextBox19.Text
        array2(20) = TextBox20.Text
        array2(21) = TextBox21.Text
        ' Step 1 fills the inlet-state outputs and returns errot as non-zero on failure, in which
        ' case nothing else in this method runs.
        iStep = 1
        CalculateResults(iStep, errot)
        ' Everything below needs a flow value and is skipped in properties-only mode.
        If errot = 0 AndAlso PropOnlySpecifiedChkBox.Checked = False AndAlso FlowTxt.Text <> StringTable.p() Then
            ' With no efficiency given, step 2 evaluates the outlet state now from the entered T2
            ' and P2. With an efficiency given, it runs later, once T2 has been solved.
            If EfficiencySpecifiedChkBox.Checked = False Then
                iStep = 2
                CalculateResults(iStep, errot)
                If errot <> 0 Then
                    GoTo ende
                End If
            End If
            ' ReduceMixtureMoles sets xit, which the flow factors for unit indices 2 to 5 depend
            ' on, so it must run before them.
            ReduceMixtureMoles(xit, log10, array2(1))
            T1 = T1Txt.Text
            P1 = P1Txt.Text
            T2 = T2Txt.Text
            P2 = P2Txt.Text
            Qvofromsourcein = FlowTxt.Text
            ' An unselected combo box is forced to index 0 so that the factor chains below assign
            ' a value.
            If PressureUnitCbox.SelectedIndex = -1 Then
                PressureUnitCbox.SelectedIndex = 0
            End If
            If TemperatureUnitCbox.SelectedIndex = -1 Then
                TemperatureUnitCbox.SelectedIndex = 0
            End If
            If FlowUnitCbox.SelectedIndex = -1 Then
                FlowUnitCbox.SelectedIndex = 0
            End If
            If DpUnitCbox.SelectedIndex = -1 Then
                DpUnitCbox.SelectedIndex = 0
            End If
            ' Pressure becomes (P * Cockc + CockB) * CockW. Cockc and CockB are reset to 1 and 0
            ' just before the indices that change them, so only indices 4, 6 and 8 add an offset.
            ' Example: index 4 with P = 5 gives (5 * 1 + 1.01325) * 0.1 = 0.601325.
            If PressureUnitCbox.SelectedIndex = 0 Then
                CockW = 1.0
            End If
            If PressureUnitCbox.SelectedIndex = 1 Then
                CockW = 0.001
            End If
            If PressureUnitCbox.SelectedIndex = 2 Then
                CockW = 0.101325
            End If
            If PressureUnitCbox.SelectedIndex = 3 Then
                CockW = 0.1
            End If
            CockB = 0.0
            If PressureUnitCbox.SelectedIndex = 4 Then
                CockW = 0.1
                CockB = 1.01325
            End If
            If PressureUnitCbox.SelectedIndex = 5 Then
                CockW = 0.006894757293
            End If
            ' Indices 6 and 8 scale the entry by Cockc before adding CockB. Example: index 6 with
            ' P = 100 gives (100 * 0.06894757293 + 1.01325) * 0.1 = 0.7908007293.
            Cockc = 1.0
            If PressureUnitCbox.SelectedIndex = 6 Then
                Cockc = 0.06894757293
                CockB = 1.01325
                CockW = 0.1
            End If
            If PressureUnitCbox.SelectedIndex = 7 Then
                CockW = 0.0980665
            End If
            If PressureUnitCbox.SelectedIndex = 8 Then
                Cockc = 0.980665
                CockB = 1.01325
                CockW = 0.1
            End If
            ' Temperature becomes (T + CockO) * Cockn. Index 1 turns 25 into 298.15, and index 2
            ' turns 32 into (32 + 459.67) * 5 / 9 = 273.15.
            If TemperatureUnitCbox.SelectedIndex = 0 Then
                CockO = 0.0
            End If
            If TemperatureUnitCbox.SelectedIndex = 1 Then
                CockO = 273.15
            End If
            Cockn = 1.0
            If TemperatureUnitCbox.SelectedIndex = 2 Then
                CockO = 459.67
                Cockn = 1.0 * 5 / 9
            End If
            ' The entered flow is multiplied by CockQ, and index 0 keeps it unchanged. With index
            ' 1, an entry of 2 becomes 7200.
            If FlowUnitCbox.SelectedIndex = 0 Then
                CockQ = 1.0
            End If
            If FlowUnitCbox.SelectedIndex = 1 Then
                CockQ = 3600
            End If
            If FlowUnitCbox.SelectedIndex = 2 Then
                CockQ = xit / 22.414
            End If
            If FlowUnitCbox.SelectedIndex = 3 Then
                CockQ = 0.94614 * xit / 22.414
            End If
            If FlowUnitCbox.SelectedIndex = 4 Then
                CockQ = 1.607467 * xit / 22.414
            End If
            If FlowUnitCbox.SelectedIndex = 5 Then
                CockQ = 1116.296868 * xit / 22.414
            End If
            If FlowUnitCbox.SelectedIndex = 6 Then
                CockQ = 27.2155422 * 1
            End If
            Qvofromsourcein = Qvofromsourcein * CockQ
            ' With the orifice method, ComputeFmdResult replaces the CockQ-scaled flow entirely.
            ' If FlowTxt does not convert to a Double, the catch calls it with 0 instead.
            If OrificeMethSpecifiedChkBox.Checked = True Then
                Try
                    XII = FlowTxt.Text
                    Qvofromsourcein = ComputeFmdResult(XII)
                Catch GS1 As Exception
                    XII = 0.0
                    Qvofromsourcein = ComputeFmdResult(XII)
                End Try
            End If
            ' Only these locals are converted; the text boxes keep the user's units.
            P1 = (P1 * Cockc + CockB) * CockW
            T1 = (T1 + CockO) * Cockn
            P2 = (P2 * Cockc + CockB) * CockW
            T2 = (T2 + CockO) * Cockn
            ' Without an efficiency, h3pt returns ETAP as a fraction, displayed multiplied by 100,
            ' and the head HPOL from both end states.
            If EfficiencySpecifiedChkBox.Checked = False Then
                h3pt(P1, P2, T1, T2, ETAP, HPOL, array2(1))
                CalcEtapTxt.Text = Format((ETAP * 100.0), StringTable.CachedText580())
                CalcHpolTxt.Text = Format(HPOL, StringTable.CachedText580())
            Else
                ' The entered efficiency is a percentage, so 80 becomes RP = 0.8. The chosen
                ' routine returns the outlet temperature T2t in internal units and the head HCZ.
                RP = EtapTxt.Text / 100.0
                If SubdivMethSpecifiedCheckBox.Checked = True Then
                    hpolt2_sd(P1, T2t, T1, P2, RP, HCZ, array2(1))
                Else
                    revh3pt(T2t, P1, T1, P2, RP, HCZ, array2(1))
                End If
                ' T2t is mapped back to the user's unit by inverting the forward conversion; with
                ' temperature index 1, 373.15 becomes 100. Writing T2Txt before step 2 lets
                ' CalculateResults evaluate the outlet state at the solved temperature.
                T2t = T2t / Cockn - CockO
                T2Txt.Text = Format(T2t, StringTable.aJ())
                CalcHpolTxt.Text = Format(HCZ, StringTable.CachedText580())
                CalcEtapTxt.Text = EtapTxt.Text
                iStep = 2
                CalculateResults(iStep, errot)
            End If
            ' Both enthalpy fields must be filled. The difference of the two displayed enthalpy
            ' texts is formatted twice, and the second copy feeds the power: delta H times flow
            ' divided by 3600, so 50 with a flow of 7200 gives 100.
            If Enth2Txt.Text <> StringTable.p() And Enth1Txt.Text <> StringTable.p() Then
                CalcDeltaHtxt.Text = Format(CalcEnth2hpTxt.Text - CalcEnth1hpTxt.Text, StringTable.CachedText580())
                CalcDeltaHhpTxt.Text = Format(CalcEnth2hpTxt.Text - CalcEnth1hpTxt.Text, StringTable.CachedText581())
                CalcPowerTxt.Text = Format(CalcDeltaHhpTxt.Text * Qvofromsourcein / 3600.0, StringTable.CO())
            End If
            ' Running hpolt2_sd with an efficiency of 1.0 gives the reference outlet temperature
            ' botT and a head H2sa.
            XII = 1.0
            hpolt2_sd(P1, botT, T1, P2, XII, H2sa, array2(1))
            ' botT is shown in the user's unit and then converted back, because EnthalpyFromPT
            ' needs internal units.
            botT = botT / Cockn - CockO
            CalcToutTxt.Text = Format(botT, StringTable.Co())
            Label54.Text = StringTable.CachedText582() + TemperatureUnitCbox.SelectedItem.ToString()
            botT = (botT + CockO) * Cockn
            EnthalpyFromPT(P2, botT, EntPo2, array2(1))
            ' When the inlet enthalpy is present, H2sa is replaced by the enthalpy rise to the
            ' reference outlet state. Otherwise, the head from hpolt2_sd is what gets shown.
            If Enth1Txt.Text <> StringTable.p() Then
                H2sa = EntPo2 - Enth1Txt.Text
            End If
            CalcHisTxt.Text = Format(H2sa, StringTable.CachedText580())
            ' ETAS is that rise as a percentage of the actual enthalpy rise, so 40 over 50 gives
            ' 80.
            If CalcDeltaHtxt.Text <> StringTable.p() Then
                ETAS = ((100.0 * H2sa) / (CalcEnth2hpTxt.Text - CalcEnth1hpTxt.Text))
            End If
            CalcEtaisTxt.Text = Format(ETAS, StringTable.CachedText580())
            ' Normal flow divides the converted flow by the weight in CalcMWTxt and multiplies by
            ' 22.414; a flow of 2000 with a weight of 20 gives 2241.4.
            CalcNormFlowTxt.Text = Format((Qvofromsourcein / CalcMWTxt.Text * 22.414), StringTable.CO())
            If OrificeMethSpecifiedChkBox.Checked = True Then
                Try
                    CaclMassFlowTxt.Text = Format(Qvofromsourcein, StringTable.CO())
                Catch GS2 As Exception
                End Try
            End If
            ' The mass-flow field and its label appear for any flow unit other than index 0, or
            ' when the orifice method supplies the flow.
            If FlowUnitCbox.SelectedIndex <> 0 Then
                CaclMassFlowTxt.Text = Format(Qvofromsourcein, StringTable.CO())
                CaclMassFlowTxt.Visible = True
                Label61.Visible = True
            ElseIf OrificeMethSpecifiedChkBox.Checked = True Then
                CaclMassFlowTxt.Visible = True
                Label61.Visible = True
            Else
                CaclMassFlowTxt.Visible = False
                Label61.Visible = False
            End If
        End If
' Jump target taken when the outlet step 2 fails in the no-efficiency path.
ende:
    End Sub
    '  main calculations -------------------------------------------------------------
    Private Sub CalculateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Calculate runs first so that SaveFieldsToRow stores the fresh results. The chart is
        ' rebuilt only while QHmapBtn is enabled, and OnSourceCheckedChanged disables it in
        ' properties-only mode.
        Calculate()
        SaveFieldsToRow()
        UpdateStatusLabel()
        ApplyColumnHighlighting()
        If QHmapBtn.Enabled = True Then
            App.Calculation.ChartBuilder.BuildChart()
        End If
    End Sub
    ''' <summary>
    ''' Scales the 21 composition entries so they total 100; for example, 1, 1 and 2 become 25, 25
    ''' and 50. A zero total leaves every box untouched.
    ''' </summary>
    Private Sub NormalizeFractions(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NormalizeGasCompBtn.Click
        Dim numbb As Integer
        Dim C1(21) As Double
        Dim BW As Double = 0.0
        Dim SUM1 As Double
        C1(1) = TextBox1.Text
        C1(2) = TextBox2.Text
        C1(3) = TextBox3.Text
        C1(4) = TextBox4.Text
        C1(5) = TextBox5.Text
        C1(6) = TextBox6.Text
        C1(7) = TextBox7.Text
        C1(8) = TextBox8.Text
        C1(9) = TextBox9.Text
        C1(10) = TextBox10.Text
        C1(11) = TextBox11.Text
        C1(12) = TextBox12.Text
        C1(13) = TextBox13.Text
        C1(14) = TextBox14.Text
        C1(15) = TextBox15.Text
        C1(16) = TextBox16.Text
        C1(17) = TextBox17.Text
        C1(18) = TextBox18.Text
        C1(19) = TextBox19.Text
        C1(20) = TextBox20.Text
        C1(21) = TextBox21.Text
        numbb = 1
        Do While numbb <= 21
            BW = BW + C1(numbb)
            numbb = numbb + 1
        Loop
        If BW <> 0.0 Then
            numbb = 1
            Do While numbb <= 21
                C1(numbb) = 100.0 * C1(numbb) / BW
                numbb = numbb + 1
            Loop
            numbb = 1
            Do While numbb <= 21
                ' Boxes are looked up, including inside child containers, by the CachedText583
                ' prefix plus the index. A zero is written unformatted, and any other value uses
                ' the CachedText584 format.
                Me.Controls.Find(StringTable.CachedText583() & CStr(numbb), True)(0).Text = C1(numbb)
                If C1(numbb) <> 0.0 Then
                    Me.Controls.Find(StringTable.CachedText583() & CStr(numbb), True)(0).Text = Format(C1(numbb), StringTable.CachedText584())
                End If
                numbb = numbb + 1
            Loop
            ' The total is summed from the unrounded scaled values, not from the formatted text.
            SUM1 = 0.0
            numbb = 1
            Do While numbb <= 21
                SUM1 = SUM1 + C1(numbb)
                numbb = numbb + 1
            Loop
            CalcTotGasPercentTxt.Text = SUM1
        End If
    End Sub
    ''' <summary>
    ''' Specifying an efficiency turns T2 into an output, so T2Txt is disabled while EtapTxt and the
    ''' subdivision option are enabled.
    ''' </summary>
    Private Sub OnModeCheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EfficiencySpecifiedChkBox.CheckedChanged
        EfficiencySpecifiedToolStripMenuItem.Checked = EfficiencySpecifiedChkBox.Checked
        EtapTxt.Enabled = EfficiencySpecifiedChkBox.Checked
        T2Txt.Enabled = Not (EfficiencySpecifiedChkBox.Checked)
        SubdivMethSpecifiedCheckBox.Enabled = EfficiencySpecifiedChkBox.Checked
    End Sub
    ''' <summary>
    ''' Properties-only mode disables the outlet and flow inputs and the mode checkboxes.
    ''' </summary>
    Private Sub OnSourceCheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PropOnlySpecifiedChkBox.CheckedChanged
        PropertiesOnlyToolStripMenuItem.Checked = PropOnlySpecifiedChkBox.Checked
        P2Txt.Enabled = Not PropOnlySpecifiedChkBox.Checked
        T2Txt.Enabled = Not PropOnlySpecifiedChkBox.Checked
        FlowTxt.Enabled = Not PropOnlySpecifiedChkBox.Checked
        EfficiencySpecifiedChkBox.Enabled = Not PropOnlySpecifiedChkBox.Checked
        SubdivMethSpecifiedCheckBox.Enabled = Not PropOnlySpecifiedChkBox.Checked
        SubdivMethSpecifiedCheckBox.Enabled = EfficiencySpecifiedChkBox.Checked
        If EfficiencySpecifiedChkBox.Checked = True And PropOnlySpecifiedChkBox.Checked = True Then
            SubdivMethSpecifiedCheckBox.Enabled = False
        End If
        ' Setting EfficiencySpecifiedChkBox.Checked raises OnModeCheckedChanged when the value
        ' changes, and unchecking re-enables T2Txt there. That is why T2Txt.Enabled is set again
        ' afterwards.
        If PropOnlySpecifiedChkBox.Checked = True Then
            EfficiencySpecifiedChkBox.Checked = False
            T2Txt.Enabled = False
            EfficiencySpecifiedToolStripMenuItem.Enabled = False
            QHmapBtn.Enabled = False
            ContextMenuStrip1.Enabled = False
        End If
        ' Leaving properties-only mode switches back to efficiency-specified mode and turns
        ' charting back on.
        If PropOnlySpecifiedChkBox.Checked = False Then
            EfficiencySpecifiedToolStripMenuItem.Enabled = True
            EfficiencySpecifiedChkBox.Checked = True
            T2Txt.Enabled = False
            QHmapBtn.Enabled = True
            ContextMenuStrip1.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Runs on a flow-unit change once the weight and flow are filled. Normal flow is shown only
    ''' for unit index 0, computed from ComputeFmdResult under the orifice method or from FlowTxt
    ''' otherwise. A non-numeric FlowTxt makes the catch show ComputeFmdResult(0.0) unformatted.
    ''' </summary>
    Private Sub UpdateTemperatureVisibility(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FlowUnitCbox.SelectedIndexChanged
        If CalcMWTxt.Text <> StringTable.p() And FlowTxt.Text <> StringTable.p() Then
            If FlowUnitCbox.SelectedIndex = 0 Then
                CalcNormFlowTxt.Visible = True
                Label55.Visible = True
                If OrificeMethSpecifiedChkBox.Checked = True Then
                    If OrificeMethSpecifiedChkBox.Checked = True Then
                        Try
                            CalcNormFlowTxt.Text = Format((ComputeFmdResult(CDbl(FlowTxt.Text)) / CalcMWTxt.Text * 22.414), StringTable.CO())
                        Catch GS1 As Exception
                            CalcNormFlowTxt.Text = ComputeFmdResult(0.0)
                        End Try
                    End If
                Else
                    CalcNormFlowTxt.Text = Format((FlowTxt.Text / CalcMWTxt.Text * 22.414), StringTable.CO())
                End If
            Else
                CalcNormFlowTxt.Visible = False
                Label55.Visible = False
            End If
        End If
    End Sub
    Private Sub OnRefreshClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputDVBtn.Click
        SaveFieldsToRow()
    End Sub
    '   All-Result display and screen -----------------------------------------------
    Private Sub OnSelectedRowChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OperatingCaseCbox.SelectedIndexChanged
        ' Operating case k maps to grid column k + 1. Row 0 of that column supplies the case title
        ' when set; otherwise, the combo text is used.
        If DataGridView1.Rows.Count <> 0 And OperatingCaseCbox.Items.Count > 0 Then
            If CStr(DataGridView1.Item(OperatingCaseCbox.SelectedIndex + 1, 0).Value) <> StringTable.p() Then
                Label117.Text = DataGridView1.Item(OperatingCaseCbox.SelectedIndex + 1, 0).Value
            Else
                Label117.Text = OperatingCaseCbox.SelectedItem.ToString()
            End If
        End If
        ' The fields are reloaded and recalculated before the chart is rebuilt.
        RefreshSelection()
        App.Calculation.ChartBuilder.BuildChart()
    End Sub
    Private Sub RefreshSelection()
        ' Outputs are cleared first so an empty case shows no results. Only a case with some
        ' filled cell among rows 0 to 36 is loaded into the fields and recalculated.
        ClearOutputs()
        Dim CHELF As Integer
        If DataGridView1.Rows.Count <> 0 Then
            CheckAnyRowFilled(CHELF)
            If CHELF <> 0 Then
                UpdateStatusLabel()
                LoadRowIntoFields()
                Calculate()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Sets CHELF to 1 if any of rows 0 to 36 in column 1 or in the selected case's column is
    ''' non-empty, and to 0 otherwise. The grid must have at least 37 rows.
    ''' </summary>
    Private Sub CheckAnyRowFilled(ByRef CHELF As Integer)
        Dim i As Integer
        CHELF = 0
        i = 0
        Do While i <= 36
            If DataGridView1.Item(1, i).Value <> StringTable.p() OrElse DataGridView1.Item(OperatingCaseCbox.SelectedIndex + 1, i).Value <> StringTable.p() Then
                CHELF = 1
                Exit Do
            End If
            i = i + 1
        Loop
    End Sub
    ''' <summary>
    ''' Label57 keeps the CachedText585 text only while the selected case's column is empty in rows
    ''' 0 to 36; the first filled cell clears it.
    ''' </summary>
    Private Sub UpdateStatusLabel()
        Label57.Text = StringTable.CachedText585()
        Dim i As Integer
        For i = 0 To 36 Step 1
            If CStr(DataGridView1.Item(OperatingCaseCbox.SelectedIndex + 1, i).Value) <> StringTable.p() Then
                Label57.Text = StringTable.p()
                Exit For
            End If
        Next
    End Sub
    ''' <summary>
    ''' Blanks the state-1 and state-2 property boxes, including both enthalpy fields that Calculate
    ''' tests, and all derived results.
    ''' </summary>
    Private Sub ClearOutputs()
        Intern1Txt.Text = StringTable.p()
        CalcEnth1hpTxt.Text = StringTable.p()
        Enth1Txt.Text = StringTable.p()
        Entrop1Txt.Text = StringTable.p()
        Helm1Txt.Text = StringTable.p()
        Gibbs1Txt.Text = StringTable.p()
        Kv1Txt.Text = StringTable.p()
        Kt1Txt.Text = StringTable.p()
        JTCoef1Txt.Text = StringTable.p()
        CP1Txt.Text = StringTable.p()
        Cv1Txt.Text = StringTable.p()
        Z1Txt.Text = StringTable.p()
        WS1Txt.Text = StringTable.p()
        Rho1Txt.Text = StringTable.p()
        Q1Txt.Text = StringTable.p()
        Ratio1CpCvText.Text = StringTable.p()
        Intern2Txt.Text = StringTable.p()
        CalcEnth2hpTxt.Text = StringTable.p()
        Enth2Txt.Text = StringTable.p()
        Entrop2Txt.Text = StringTable.p()
        Helm2Txt.Text = StringTable.p()
        Gibbs2Txt.Text = StringTable.p()
        Kv2Txt.Text = StringTable.p()
        Kt2Txt.Text = StringTable.p()
        JTCoef2Txt.Text = StringTable.p()
        CP2Txt.Text = StringTable.p()
        Cv2Txt.Text = StringTable.p()
        Z2Txt.Text = StringTable.p()
        WS2Txt.Text = StringTable.p()
        Rho2Txt.Text = StringTable.p()
        Q2Txt.Text = StringTable.p()
        CalcDeltaHtxt.Text = StringTable.p()
        CalcEtapTxt.Text = StringTable.p()
        CalcEtaisTxt.Text = StringTable.p()
        CalcHpolTxt.Text = StringTable.p()
        CalcHisTxt.Text = StringTable.p()
        CalcPowerTxt.Text = StringTable.p()
        CalcToutTxt.Text = StringTable.p()
        CaclMassFlowTxt.Text = StringTable.p()
        Ratio2CpCvText.Text = StringTable.p()
    End Sub
    ''' <summary>
    ''' When all three NimpDsn fields are blank, the three design stages are computed first and
    ''' their summary rows are updated afterwards.
    ''' </summary>
    Private Sub SaveData()
        Dim nCOl As Integer
        Dim NRow As Integer
        Dim row1tra As Integer
        If Not (NimpDsn1Txt.Text <> StringTable.p() Or NimpDsn2Txt.Text <> StringTable.p() Or NimpDsn3Txt.Text <> StringTable.p()) Then
            row1tra = 1
            CalculateStage(row1tra)
            row1tra = 2
            CalculateStage(row1tra)
            row1tra = 3
            CalculateStage(row1tra)
            row1tra = 1
            UpdateSummaryRow(row1tra)
            row1tra = 2
            UpdateSummaryRow(row1tra)
            row1tra = 3
            UpdateSummaryRow(row1tra)
        End If
        ' These are the last column and row indices, captured before the dialog opens.
        nCOl = DataGridView1.ColumnCount - 1
        NRow = DataGridView1.RowCount - 1
        Dim fileana1 As String
        SaveFileDialog1.Filter = StringTable.CachedText586()
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            ' The file is a sequence of plain lines in a fixed order: mode flags, unit and case
            ' indexes, design settings, array texts and then the grid. A reader must consume them
            ' in exactly this order.
            Dim myStream1 As StreamWriter = New StreamWriter(SaveFileDialog1.OpenFile())
            fileana1 = Replace(Path.GetFileName(SaveFileDialog1.FileName), StringTable.CachedText587(), StringTable.p())
            InpFileTxt.Text = SaveFileDialog1.FileName
            If myStream1 IsNot Nothing Then
                myStream1.WriteLine(EfficiencySpecifiedChkBox.Checked)
                myStream1.WriteLine(StabTestSpecifiedChkBox.Checked)
                myStream1.WriteLine(PropOnlySpecifiedChkBox.Checked)
                myStream1.WriteLine(SubdivMethSpecifiedCheckBox.Checked)
                myStream1.WriteLine(PressureUnitCbox.SelectedIndex)
                myStream1.WriteLine(TemperatureUnitCbox.SelectedIndex)
                myStream1.WriteLine(FlowUnitCbox.SelectedIndex)
                myStream1.WriteLine(OperatingCaseCbox.SelectedIndex)
                myStream1.WriteLine(Design1Cbox.SelectedIndex)
                myStream1.WriteLine(Design2Cbox.SelectedIndex)
                myStream1.WriteLine(Design3Cbox.SelectedIndex)
                myStream1.WriteLine(TextBox7.Text)
                If PrjRefTxt.Text = StringTable.p() Then
                    myStream1.WriteLine(StringTable.CachedText588())
                Else
                    myStream1.WriteLine(PrjRefTxt.Text)
                End If
                myStream1.WriteLine(ControlLineCbox.SelectedIndex)
                myStream1.WriteLine(MatchSpeedCbox.SelectedIndex)
                myStream1.WriteLine(MinSpeedCbox.SelectedIndex)
                myStream1.WriteLine(ComboBox11.SelectedIndex)
                myStream1.WriteLine(SelectDesign1ChkBox.Checked)
                myStream1.WriteLine(SelectDesign2ChkBox.Checked)
                myStream1.WriteLine(SelectDesign3ChkBox.Checked)
                myStream1.WriteLine(AjustFlow100Dsn1Txt.Text)
                myStream1.WriteLine(AjustHead100Dsn1Txt.Text)
                myStream1.WriteLine(FlowShiftDsn1Txt.Text)
                myStream1.WriteLine(HeadShiftDsn1Txt.Text)
                myStream1.WriteLine(AjustFlow100Dsn2Txt.Text)
                myStream1.WriteLine(AjustHead100Dsn2Txt.Text)
                myStream1.WriteLine(FlowShiftDsn2Txt.Text)
                myStream1.WriteLine(HeadShiftDsn2Txt.Text)
                myStream1.WriteLine(AjustFlow100Dsn3Txt.Text)
                myStream1.WriteLine(AjustHead100Dsn3Txt.Text)
                myStream1.WriteLine(FlowShiftDsn3Txt.Text)
                myStream1.WriteLine(HeadShiftDsn3Txt.Text)
                myStream1.WriteLine(StringTable.CachedText589())
                myStream1.WriteLine(HeadVsFlowArrayTextBox.Text)
                myStream1.WriteLine(FlowValuesArrayText.Text)
                myStream1.WriteLine(FmdConfTxt.Text)
                myStream1.WriteLine(DpUnitCbox.SelectedIndex)
                myStream1.WriteLine(OrificeMethSpecifiedChkBox.Checked)
                myStream1.WriteLine(AsvConfTxt.Text)
                myStream1.WriteLine(TextBox42.Text)
                myStream1.WriteLine(TextBox43.Text)
                myStream1.WriteLine(TextBox44.Text)
                myStream1.WriteLine(TextBox45.Text)
                myStream1.WriteLine(TextBox46.Text)
                myStream1.WriteLine(TextBox47.Text)
                myStream1.WriteLine(TextBox48.Text)
                myStream1.WriteLine(TextBox49.Text)
                myStream1.WriteLine(TextBox50.Text)
                ' Empty design fields are written as 0 so that each field still occupies its own
                ' line.
                If EtapDsn1Txt.Text = StringTable.p() Then
                    myStream1.WriteLine(0)
                Else
                    myStream1.WriteLine(EtapDsn1Txt.Text)
                End If
                If EtapDsn2Txt.Text = StringTable.p() Then
                    myStream1.WriteLine(0)
                Else
                    myStream1.WriteLine(EtapDsn2Txt.Text)
                End If
                If EtapDsn3Text.Text = StringTable.p() Then
                    myStream1.WriteLine(0)
                Else
                    myStream1.WriteLine(EtapDsn3Text.Text)
                End If
                If Q2Dsn1Txt.Text = StringTable.p() Then
                    myStream1.WriteLine(0)
                Else
                    myStream1.WriteLine(Q2Dsn1Txt.Text)
                End If
                If HpDsn1Txt.Text = StringTable.p() Then
                    myStream1.WriteLine(0)
                Else
                    myStream1.WriteLine(HpDsn1Txt.Text)
                End If
                If Q1Dsn1Txt.Text = StringTable.p() Then
                    myStream1.WriteLine(0)
                Else
                    myStream1.WriteLine(Q1Dsn1Txt.Text)
                End If
                If Q2Dsn2Txt.Text = StringTable.p() Then
                    myStream1.WriteLine(0)
                Else
                    myStream1.WriteLine(Q2Dsn2Txt.Text)
                End If
                If HpDsn2Txt.Text = StringTable.p() Then
                    myStream1.WriteLine(0)
                Else
                    myStream1.WriteLine(HpDsn2Txt.Text)
                End If
                If Q1Dsn2Txt.Text = StringTable.p() Then
                    myStream1.WriteLine(0)
                Else
                    myStream1.WriteLine(Q1Dsn2Txt.Text)
                End If
                If Q2Dsn3Txt.Text = StringTable.p() Then
                    myStream1.WriteLine(0)
                Else
                    myStream1.WriteLine(Q2Dsn3Txt.Text)
                End If
                If HpDsn3Text.Text = StringTable.p() Then
                    myStream1.WriteLine(0)
                Else
                    myStream1.WriteLine(HpDsn3Text.Text)
                End If
                If Q1Dsn3Text.Text = StringTable.p() Then
                    myStream1.WriteLine(0)
                Else
                    myStream1.WriteLine(Q1Dsn3Text.Text)
                End If
                ' The case fields are written in the order 1, 3, 2.
                If CaseDsn1Txt.Text = StringTable.p() Then
                    myStream1.WriteLine(0)
                Else
                    myStream1.WriteLine(CaseDsn1Txt.Text)
                End If
                If CaseDsn3Txt.Text = StringTable.p() Then
                    myStream1.WriteLine(0)
                Else
                    myStream1.WriteLine(CaseDsn3Txt.Text)
                End If
                If CaseDsn2Txt.Text = StringTable.p() Then
                    myStream1.WriteLine(0)
                Else
                    myStream1.WriteLine(CaseDsn2Txt.Text)
                End If
                myStream1.WriteLine(rpmDsn1Txt.Text)
                myStream1.WriteLine(D2Dsn1Txt.Text)
                myStream1.WriteLine(NimpDsn1Txt.Text)
                myStream1.WriteLine(rpmDsn2Txt.Text)
                myStream1.WriteLine(D2Dsn2Txt.Text)
                myStream1.WriteLine(NimpDsn2Txt.Text)
                myStream1.WriteLine(RpmDsn3Text.Text)
                myStream1.WriteLine(D2Dsn3Txt.Text)
                myStream1.WriteLine(NimpDsn3Txt.Text)
                myStream1.WriteLine(FrameDsn1Lbl.Text)
                myStream1.WriteLine(FrameDsn2Lbl.Text)
                myStream1.WriteLine(FrameDsn3Lbl.Text)
                myStream1.WriteLine(EffVsFlowArrayTxt.Text)
                myStream1.WriteLine(EffVsSpeedArrayTxt.Text)
                myStream1.WriteLine(SpeedValuesArrayTxt.Text)
                myStream1.WriteLine(NaceChk.Checked)
                ' NColbb walks the grid rows and NROWbb walks the columns. Each row is written
                ' cell by cell with StringTable.Q() between cells and StringTable.RowTerminator() after the
                ' last one.
                For NColbb As Integer = 0 To NRow Step 1
                    For NROWbb As Integer = 0 To nCOl Step 1
                        If NROWbb = nCOl Then
                            myStream1.Write(DataGridView1.Item(NROWbb, NColbb).Value & StringTable.RowTerminator())
                        Else
                            myStream1.Write(DataGridView1.Item(NROWbb, NColbb).Value & StringTable.Q())
                        End If
                    Next NROWbb
                Next NColbb
                ' Closing the writer flushes the buffered grid rows to the file.
                myStream1.Close()
            End If
        End If
    End Sub
End Class
