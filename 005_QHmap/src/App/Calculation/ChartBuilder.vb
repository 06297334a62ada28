' Builds a flow–head map on MainForm's chart. For each of up to three design slots chosen in the
' design combo boxes, BuildChart scales seven base points from comma-separated arrays to fixed and
' interpolated speeds and draws the curves, their first-point, control and last-point lines, and
' the case markers. When options are on, it also fills a fine speed grid for efficiency colours,
' iso-power or iso-temperature lines and valve Cv labels. LoadStateRow supplies the gas state and
' composition for the selected design, converted through the unit combo boxes. The native property
' routines turn that state into the values the pressure-ratio and temperature formulas need, and
' the native CSpline interpolates both the speed table and every seven-point curve. All input
' comes from form controls and DataGridView1 rows, and a missing selection or an empty or zero
' required cell ends BuildChart at that point.
Imports QHmap
Imports System.Media
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices
Imports System.Threading
Imports System.Windows.Forms.DataVisualization.Charting
Imports App.Resources

Namespace Global.App.Calculation
    ''' <summary>
    ''' A VB module is shared, so each public field below has one copy for the whole program and
    ''' keeps its value between calls of BuildChart.
    ''' </summary>
    Module ChartBuilder
        Public FirstLabelText As String
        Public SecondLabelText As String
        Public RetryCount As Integer
        ''' <summary>
        ''' BuildChart sets this to m − re_range, the number of speed steps after the first, before
        ''' the fine speed grid and iso passes. It sets it to 1 when a slot is skipped for iso
        ''' temperatures or Cv, and again after all slots. Example: m = 210 with a 30% minimum gives
        ''' 210 − 60 = 150.
        ''' </summary>
        Public PointOffset As Integer

        ''' <summary>
        ''' Declare passes each ByRef Double as an address, and because Double is blittable an array
        ''' element such as speedValues(1) is pinned and its own address passed. The native routine
        ''' therefore reads and writes the array from that element onwards. CSpline takes n input
        ''' pairs at x and y and writes nNew points into xNew and yNew, and callers choose element 0
        ''' or 1 to set where each array starts.
        ''' </summary>
        Public Declare Sub CSpline Lib "SPLINE.dll" Alias "cspline" (ByRef x As Double, ByRef y As Double, ByRef xNew As Double, ByRef yNew As Double, ByRef n As Integer, ByRef nNew As Integer)
        ''' <summary>
        ''' LoadStateRow calls Molx with composition(1), so the routine reads the 21 composition
        ''' values from that element, and molarMass carries its result back to the caller.
        ''' </summary>
        Public Declare Sub Molx Lib "ISO20765_2_rev5a.dll" Alias "molx" (ByRef molarMass As Double, ByRef auxiliary As Double, ByRef composition As Double)
        Public Declare Sub HpoltSd Lib "ISO20765_2_rev5a.dll" Alias "hpolt2_sd" (ByRef value1 As Double, ByRef value2 As Double, ByRef value3 As Double, ByRef value4 As Double, ByRef value5 As Double, ByRef value6 As Double, ByRef value7 As Double)
        ''' <summary>
        ''' These routines and DzOfPt share one shape: pressure and temperature in, one value
        ''' written to result, and the composition read from the element passed. BuildChart calls
        ''' them at the suction state once, and at crit_p × d20_cal for each point when CheckBox1 is
        ''' checked.
        ''' </summary>
        Public Declare Sub CapToTpx Lib "ISO20765_2_rev5a.dll" Alias "captotpx" (ByRef pressure As Double, ByRef temperature As Double, ByRef result As Double, ByRef composition As Double)
        Public Declare Sub CapVoToTpx Lib "ISO20765_2_rev5a.dll" Alias "capvotpx" (ByRef pressure As Double, ByRef temperature As Double, ByRef result As Double, ByRef composition As Double)
        Public Declare Sub ZoTpx Lib "ISO20765_2_rev5a.dll" Alias "zotpx" (ByRef pressure As Double, ByRef temperature As Double, ByRef result As Double, ByRef composition As Double)
        Public Declare Sub DzOfPt Lib "ISO20765_2_rev5a.dll" Alias "dzofpt" (ByRef pressure As Double, ByRef temperature As Double, ByRef result As Double, ByRef composition As Double)
        Public Declare Sub CpoTpx Lib "ISO20765_2_rev5a.dll" Alias "cpotpx" (ByRef pressure As Double, ByRef temperature As Double, ByRef result As Double, ByRef composition As Double)

        Public MinimumStep As Integer = 1
        Public MaxIterations As Integer = 100000
        Public Tolerance As Double = 0.001
        Public ErrorCount As Integer = 0
        Public Precision As Integer = 3
        Public PendingCount As Integer = 0
        ''' <summary>
        ''' BuildChart resets this to 0 before the speed-step loop and sets it to the 1-based step
        ''' number during the iso and colour passes, e.g. 1 to 151 for m = 210 and a 30% minimum.
        ''' </summary>
        Public SeriesIndex As Integer = 0
        Public FrameCounter As Integer = 0
        Public StatusMessage As String = StringTable.EmptyText()

        ''' <summary>
        ''' Redraws the whole chart from the current form state in one pass: the Do loop handles
        ''' design slots 1 to 3 through i_mm, then case markers, axes, title and legend follow. It
        ''' reads and writes controls directly, so it belongs on the thread that owns MainForm. Any
        ''' Exit Sub in the slot loop also skips the markers, axes, title and legend, which keep
        ''' what an earlier run left.
        ''' </summary>
        Public Sub BuildChart()
            ' crit_k, gamm, crit_c and crit_Z take the native results at the suction state, and
            ' crit_k2, gamm2, crit_c2 and crit_Z2 the results at each point's discharge state. All
            ' of them stay 0 when neither the iso-temperature nor the Cv menu item is checked.
            Dim crit_p, crit_t, p2_cal, crit_k, mol_mass, gamm, gamm2, crit_Z, crit_c, rv, crit_k2, crit_Z2, crit_c2 As Double
            Dim cv105Low, cv105High, cvMinSpeedLow, cvMinSpeedHigh, cvControl, cvMatchLow, cvMatchHigh As Double
            Dim tref_cal, head_cal, pref_cal As Double
            Dim con_CF As Integer
            Dim GAMMA00, splineCount, tempOffset, isoStep, isoTolerance, deviation As Double
            Dim surgeIndex As Integer
            Dim maxCaseFlow, maxCaseHead, maxDesignFlow, maxDesignHead As Double
            Dim projectRef As String
            ' Filled at indices 1 to 21 by LoadStateRow and passed to the native routines from
            ' Cp(1); index 0 is never written.
            Dim Cp(21) As Double
            Dim d20_cal, n_exp, p_exp, p_exp2 As Double
            Dim C_value(21) As Double

            ' Only the iso-temperature lines and the Cv labels need gas properties, so the state
            ' row is loaded only when one of those two items is checked, and the property
            ' variables otherwise stay 0.
            If MainForm.GetShowIsoTemperaturesMenuItem().Checked Or MainForm.GetAntisurgeValveCvToolStripMenuItem().Checked Then
                ' The arguments fill, in order, suction pressure crit_p, discharge pressure
                ' p2_cal, suction temperature crit_t and discharge temperature rv. rv = 0 is the
                ' only failure signal. It is 0 for the CachedText590 design entry, an empty
                ' grid or a design column cell that does not parse.
                LoadStateRow(crit_p, p2_cal, crit_t, rv, mol_mass, Cp)
                If rv = 0 Then
                    MsgBox(StringTable.GetString1803())
                    Exit Sub
                End If
                ' The suction state goes through each property routine once here, and the results
                ' are reused for every point of every speed step; only the discharge-side calls
                ' inside the step loop repeat per point.
                DzOfPt(crit_p, crit_t, C_value(1), Cp(1))
                CapToTpx(crit_p, crit_t, crit_k, Cp(1))
                CapVoToTpx(crit_p, crit_t, gamm, Cp(1))
                CpoTpx(crit_p, crit_t, crit_c, Cp(1))
                ZoTpx(crit_p, crit_t, crit_Z, Cp(1))
            End If

            ' N is the number of points each seven-point curve is splined to, and m the number of
            ' speed steps, step q standing for q × 1.05 / m of full speed. Both are read with
            ' CInt, which throws on non-numeric text. m also sizes the per-step arrays, so q may
            ' run up to m.
            Dim N As Integer = CInt(MainForm.GetTextBox43().Text)
            Dim m As Integer = CInt(MainForm.GetTextBox42().Text)
            Dim p_limit, t_limit, G02_value As Double
            ' Column c of omggL_norm holds the X values and column c of asv_ptpx_rho3 the Y values
            ' of one seven-point curve: 1 is the 100% curve, 2 is 105%, 3 to 5 are 70, 80 and 90%,
            ' 6 to 9 are 60 down to 30%, and 10 is the match speed. asv_ptpx_rho1 holds the
            ' efficiency of columns 1 to 9.
            Dim omggL_norm(20, 10) As Double
            Dim asv_ptpx_rho3(20, 10) As Double
            Dim asv_ptpx_rho1(20, 10) As Double
            ' The …Speed arrays hold, for curve point k (1 to 7) and speed step q, the values
            ' before splining. The …Grid arrays below hold the N splined points of every step,
            ' indexed by point and then step.
            Dim flowSpeed(50, m) As Double
            Dim headSpeed(50, m) As Double
            Dim effSpeed(50, m) As Double
            Dim tempSpeed(50, m) As Double
            Dim powerSpeed(50, m) As Double
            Dim ratioSpeed(50, m) As Double
            Dim flowGrid(N, m) As Double
            Dim headGrid(N, m) As Double
            Dim effGrid(N, m) As Double
            Dim powerGrid(N, m) As Double
            Dim tempGrid(N, m) As Double
            Dim ratioGrid(N, m) As Double
            ' The …Line arrays receive each step's N splined points from CSpline at indices 1 to N
            ' before they are copied into the grids. The …Pts arrays hold the seven input points
            ' at indices 1 to 7.
            Dim flowLine(N) As Double
            Dim headLine(N) As Double
            Dim effLine(N) As Double
            Dim tempLine(N) As Double
            Dim ratioLine(N) As Double
            Dim flowPts(7) As Double
            Dim headPts(7) As Double
            Dim effPts(7) As Double
            Dim tempPts(7) As Double
            Dim powerPts(7) As Double
            Dim ratioPts(7) As Double
            ' The step whose spline speed lies within the tolerance band of 1.0. If no step
            ' matches, it stays 0 and the tooltip later reads ratioSpeed at step 0, which holds 0
            ' unless re_range is 0.
            Dim fullSpeedIndex As Integer = 0
            ' A step matches a target speed when |speed − target| × 100 < speedTolerance × 300 /
            ' m, so the band narrows as m grows. Example: m = 210 gives 0.2857 percentage points
            ' against a step spacing of 0.5 points. Two neighbouring steps can therefore both
            ' match, and the later one then wins.
            Dim speedTolerance As Double = 0.2
            Dim Q_number, G02_pt05_limit, axisStepX, axisStepY, factor, cc_lim, measure_uncer, axisMaxX, axisMaxY As Double
            ' mm(1) to mm(3) hold the selected index of each design combo box, and column mm + 1
            ' of DataGridView1 holds that design's data. After the loop the case markers use mm
            ' again to skip cases already shown as design markers.
            Dim mm(3) As Integer
            Dim i_mm As Integer = 0
            Dim G02_pt05 As Double
            Dim word(), words(), weight(), weight_db(), word_db() As String
            Dim w, re_range As Integer
            Dim tempScale As Double
            Dim isoCount, isoOffset As Integer
            Dim dj As Integer
            Dim isoLabel, powerLabel As Double

            ' The shift boxes show the adjust factors as percentages, e.g. 1.05 becomes 105. CDbl
            ' throws on non-numeric text, so all six adjust boxes must hold numbers before
            ' anything is drawn.
            MainForm.GetFlowShiftDsn1Txt().Text = CDbl(MainForm.GetAjustFlow100Dsn1Txt().Text) * 100
            MainForm.GetHeadShiftDsn1Txt().Text = CDbl(MainForm.GetAjustHead100Dsn1Txt().Text) * 100
            MainForm.GetFlowShiftDsn2Txt().Text = CDbl(MainForm.GetAjustFlow100Dsn2Txt().Text) * 100
            MainForm.GetHeadShiftDsn2Txt().Text = CDbl(MainForm.GetAjustHead100Dsn2Txt().Text) * 100
            MainForm.GetFlowShiftDsn3Txt().Text = CDbl(MainForm.GetAjustFlow100Dsn3Txt().Text) * 100
            MainForm.GetHeadShiftDsn3Txt().Text = CDbl(MainForm.GetAjustHead100Dsn3Txt().Text) * 100

            ' i_mm is raised to 1, 2 and 3 at the top of each pass, and the loop ends after slot
            ' 3. All slots share the same local arrays, so values from one slot remain wherever a
            ' later slot does not overwrite them.
            Do
10:
                i_mm = i_mm + 1
                ' All three indices are re-read on every pass, but only mm(i_mm) is tested. A −1
                ' in the slot being handled ends BuildChart, so an empty slot 2 also skips slot 3
                ' and everything after the loop.
                mm(1) = MainForm.GetDesign1Cbox().SelectedIndex
                mm(2) = MainForm.GetDesign2Cbox().SelectedIndex
                mm(3) = MainForm.GetDesign3Cbox().SelectedIndex
                If mm(i_mm) = -1 Or MainForm.GetDataGridView1().Rows.Count = 0 Then
                    Exit Sub
                End If
                ' Index 10 skips the whole slot body without ending the method. The loop then
                ' moves on, and that slot produces no curves, markers or axis maxima.
                If mm(i_mm) <> 10 Then
                    ' Rows 30 to 33 of the design's column must all be filled, and the first blank
                    ' one ends the method before anything of this slot is drawn.
                    If Not (MainForm.GetDataGridView1().Item(mm(i_mm) + 1, 32).Value <> StringTable.EmptyText()) Then
                        Exit Sub
                    End If
                    ' Row 32 feeds G02_value, used as a percentage. It multiplies every efficiency
                    ' value and appears as G02_value / 100 in the reference power.
                    G02_value = MainForm.GetDataGridView1().Item(mm(i_mm) + 1, 32).Value
                    If Not (MainForm.GetDataGridView1().Item(mm(i_mm) + 1, 31).Value <> StringTable.EmptyText()) Then
                        Exit Sub
                    End If
                    p_limit = MainForm.GetDataGridView1().Item(mm(i_mm) + 1, 31).Value
                    If Not (MainForm.GetDataGridView1().Item(mm(i_mm) + 1, 30).Value <> StringTable.EmptyText()) Then
                        Exit Sub
                    End If
                    t_limit = MainForm.GetDataGridView1().Item(mm(i_mm) + 1, 30).Value
                    If Not (MainForm.GetDataGridView1().Item(mm(i_mm) + 1, 33).Value <> StringTable.EmptyText()) Then
                        Exit Sub
                    End If
                    Q_number = MainForm.GetDataGridView1().Item(mm(i_mm) + 1, 33).Value
                    ' A zero in row 30, 31 or 33 also ends the method. Row 31 divides row 33 just
                    ' below, so this check keeps G02_pt05 finite.
                    If MainForm.GetDataGridView1().Item(mm(i_mm) + 1, 31).Value = 0 OrElse MainForm.GetDataGridView1().Item(mm(i_mm) + 1, 30).Value = 0 OrElse MainForm.GetDataGridView1().Item(mm(i_mm) + 1, 33).Value = 0 Then
                        Exit Sub
                    End If
                    ' The current slot's adjust factors scale the design point: rows 31 and 33 by
                    ' the flow factor and row 30 by the head factor. Example: row 31 = 10000 with
                    ' flow factor 1.1 gives tref_cal = 11000, the X scale of every curve of this
                    ' slot.
                    If i_mm = 1 Then
                        tref_cal = p_limit * CDbl(MainForm.GetAjustFlow100Dsn1Txt().Text)
                        pref_cal = Q_number * CDbl(MainForm.GetAjustFlow100Dsn1Txt().Text)
                        head_cal = t_limit * CDbl(MainForm.GetAjustHead100Dsn1Txt().Text)
                    End If
                    If i_mm = 2 Then
                        tref_cal = p_limit * CDbl(MainForm.GetAjustFlow100Dsn2Txt().Text)
                        pref_cal = Q_number * CDbl(MainForm.GetAjustFlow100Dsn2Txt().Text)
                        head_cal = t_limit * CDbl(MainForm.GetAjustHead100Dsn2Txt().Text)
                    End If
                    If i_mm = 3 Then
                        tref_cal = p_limit * CDbl(MainForm.GetAjustFlow100Dsn3Txt().Text)
                        pref_cal = Q_number * CDbl(MainForm.GetAjustFlow100Dsn3Txt().Text)
                        head_cal = t_limit * CDbl(MainForm.GetAjustHead100Dsn3Txt().Text)
                    End If

                    ' Row 33 over row 31. Multiplying an X value by this ratio gives the quantity
                    ' used in the power formula and in the Cv calls, and at the design point
                    ' G02_pt05 × tref_cal equals pref_cal.
                    G02_pt05 = Q_number / p_limit

                    ' This applies the powerSpeed expression to the adjusted design point with
                    ' efficiency G02_value, and it is the reference around which the iso-power
                    ' levels are spaced. Example: pref_cal = 3600, head_cal = 50 and G02_value =
                    ' 80 give 3600 × 50 / 3600 / 0.8 = 62.5.
                    G02_pt05_limit = pref_cal * head_cal / 3600 / (G02_value / 100)
                    ' An empty control-line box is filled with 10 so that cc_lim always gets a
                    ' number. The box keeps that value for later runs.
                    If MainForm.GetControlLineCbox().Text = StringTable.EmptyText() Then
                        MainForm.GetControlLineCbox().Text = 10
                    End If
15:
                    cc_lim = CDbl(MainForm.GetControlLineCbox().Text)
                    measure_uncer = CDbl(MainForm.GetComboBox11().Text)

                    ' Empty array boxes are refilled with the StringTable defaults and written
                    ' back to the form, so the form shows the values actually used. Each array is
                    ' read by position, so the head, flow and efficiency-vs-flow arrays need at
                    ' least seven entries and the two speed arrays at least nine.
                    If MainForm.GetHeadVsFlowArrayTextBox().Text = StringTable.EmptyText() Then
                        MainForm.GetHeadVsFlowArrayTextBox().Text = StringTable.GetString909()
                    End If
                    If MainForm.GetFlowValuesArrayTextBox().Text = StringTable.EmptyText() Then
                        MainForm.GetFlowValuesArrayTextBox().Text = StringTable.GetString905()
                    End If
                    If MainForm.GetSpeedValuesArrayTxt().Text = StringTable.EmptyText() Then
                        MainForm.GetSpeedValuesArrayTxt().Text = StringTable.GetString903()
                    End If
                    If MainForm.GetEffVsSpeedArrayTxt().Text = StringTable.EmptyText() Then
                        MainForm.GetEffVsSpeedArrayTxt().Text = StringTable.GetString901()
                    End If
                    If MainForm.GetEffVsFlowArrayTxt().Text = StringTable.EmptyText() Then
                        MainForm.GetEffVsFlowArrayTxt().Text = StringTable.GetString907()
                    End If

                    ' Entries are split on commas before CDbl parses them with the current
                    ' culture. A decimal separator in the entries must therefore be something
                    ' other than the comma.
                    word = MainForm.GetHeadVsFlowArrayTextBox().Text.Split(","c)
                    words = MainForm.GetFlowValuesArrayTextBox().Text.Split(","c)
                    weight = MainForm.GetEffVsFlowArrayTxt().Text.Split(","c)
                    weight_db = MainForm.GetEffVsSpeedArrayTxt().Text.Split(","c)
                    word_db = MainForm.GetSpeedValuesArrayTxt().Text.Split(","c)
                    ' con_CF becomes one plus the last position whose flow multiplier is exactly
                    ' 1, marking the design point among the seven curve points. Example:
                    ' 0.6,0.7,0.8,0.9,1,1.1,1.2 gives con_CF = 5. With no entry equal to 1, it
                    ' keeps the value from an earlier slot, which is 0 in the first slot.
                    For ic As Integer = 0 To 6
                        If CDbl(words(ic)) = 1 Then
                            con_CF = ic + 1
                        End If
                    Next

                    ' Column 1 is the 100% curve. Its seven Y values are head_cal times each entry
                    ' of the head array.
                    asv_ptpx_rho3(1, 1) = head_cal * CDbl(word(0))
                    asv_ptpx_rho3(2, 1) = head_cal * CDbl(word(1))
                    asv_ptpx_rho3(3, 1) = head_cal * CDbl(word(2))
                    asv_ptpx_rho3(4, 1) = head_cal * CDbl(word(3))
                    asv_ptpx_rho3(5, 1) = head_cal * CDbl(word(4))
                    asv_ptpx_rho3(6, 1) = head_cal * CDbl(word(5))
                    asv_ptpx_rho3(7, 1) = head_cal * CDbl(word(6))

                    ' Its seven X values are tref_cal times each flow multiplier. Point con_CF
                    ' therefore lands on X = tref_cal, and on Y = head_cal when its head
                    ' multiplier is also 1.
                    omggL_norm(1, 1) = tref_cal * CDbl(words(0))
                    omggL_norm(2, 1) = tref_cal * CDbl(words(1))
                    omggL_norm(3, 1) = tref_cal * CDbl(words(2))
                    omggL_norm(4, 1) = tref_cal * CDbl(words(3))
                    omggL_norm(5, 1) = tref_cal * CDbl(words(4))
                    omggL_norm(6, 1) = tref_cal * CDbl(words(5))
                    omggL_norm(7, 1) = tref_cal * CDbl(words(6))

                    ' rath maps a curve column to the speed-array entry for its speed: column 1 →
                    ' 7, 2 → 8, 3 to 5 → 4 to 6, and 6 to 9 → 3 down to 0. Entries 0 to 6 of
                    ' weight_db and word_db thus belong to 30% through 90% in 10% steps, entry 7
                    ' to 100% and entry 8 to 105%, as the factors below also assume.
                    Dim rath(9) As Integer
                    rath(1) = 7
                    rath(2) = 8
                    rath(3) = 4
                    rath(4) = 5
                    rath(5) = 6
                    rath(6) = 3
                    rath(7) = 2
                    rath(8) = 1
                    rath(9) = 0
                    For j As Integer = 1 To 9
                        ' The efficiency of point j on column c is its efficiency-vs-flow
                        ' multiplier times the speed entry for that column times G02_value.
                        ' Example: 0.95 × 0.98 × 80 = 74.48 for a 90% entry of 0.98.
                        asv_ptpx_rho1(1, j) = CDbl(weight(0)) * CDbl(weight_db(rath(j))) * G02_value
                        asv_ptpx_rho1(2, j) = CDbl(weight(1)) * CDbl(weight_db(rath(j))) * G02_value
                        asv_ptpx_rho1(3, j) = CDbl(weight(2)) * CDbl(weight_db(rath(j))) * G02_value
                        asv_ptpx_rho1(4, j) = CDbl(weight(3)) * CDbl(weight_db(rath(j))) * G02_value
                        asv_ptpx_rho1(5, j) = CDbl(weight(4)) * CDbl(weight_db(rath(j))) * G02_value
                        asv_ptpx_rho1(6, j) = CDbl(weight(5)) * CDbl(weight_db(rath(j))) * G02_value
                        asv_ptpx_rho1(7, j) = CDbl(weight(6)) * CDbl(weight_db(rath(j))) * G02_value
                    Next
                    ' Columns 2 to 9 scale the 100% curve by speed: X by the speed fraction and Y
                    ' by its square, each divided by the speed entry of that column. Example: at
                    ' 0.8 with weight_db(5) = 1, an X of 11000 becomes 8800 and a Y of 50 becomes
                    ' 32.
                    factor = 1.05
                    For j As Integer = 1 To 7
                        omggL_norm(j, 2) = factor * omggL_norm(j, 1) / CDbl(weight_db(8))
                        asv_ptpx_rho3(j, 2) = asv_ptpx_rho3(j, 1) * factor ^ 2 / CDbl(weight_db(8))
                    Next
                    factor = 0.7
                    For j As Integer = 1 To 7
                        omggL_norm(j, 3) = factor * omggL_norm(j, 1) / CDbl(weight_db(4))
                        asv_ptpx_rho3(j, 3) = asv_ptpx_rho3(j, 1) * factor ^ 2 / CDbl(weight_db(4))
                    Next
                    factor = 0.8
                    For j As Integer = 1 To 7
                        omggL_norm(j, 4) = factor * omggL_norm(j, 1) / CDbl(weight_db(5))
                        asv_ptpx_rho3(j, 4) = asv_ptpx_rho3(j, 1) * factor ^ 2 / CDbl(weight_db(5))
                    Next
                    factor = 0.9
                    For j As Integer = 1 To 7
                        omggL_norm(j, 5) = factor * omggL_norm(j, 1) / CDbl(weight_db(6))
                        asv_ptpx_rho3(j, 5) = asv_ptpx_rho3(j, 1) * factor ^ 2 / CDbl(weight_db(6))
                    Next
                    factor = 0.6
                    For j As Integer = 1 To 7
                        omggL_norm(j, 6) = factor * omggL_norm(j, 1) / CDbl(weight_db(3))
                        asv_ptpx_rho3(j, 6) = asv_ptpx_rho3(j, 1) * factor ^ 2 / CDbl(weight_db(3))
                    Next
                    factor = 0.5
                    For j As Integer = 1 To 7
                        omggL_norm(j, 7) = factor * omggL_norm(j, 1) / CDbl(weight_db(2))
                        asv_ptpx_rho3(j, 7) = asv_ptpx_rho3(j, 1) * factor ^ 2 / CDbl(weight_db(2))
                    Next
                    factor = 0.4
                    For j As Integer = 1 To 7
                        omggL_norm(j, 8) = factor * omggL_norm(j, 1) / CDbl(weight_db(1))
                        asv_ptpx_rho3(j, 8) = asv_ptpx_rho3(j, 1) * factor ^ 2 / CDbl(weight_db(1))
                    Next
                    factor = 0.3
                    For j As Integer = 1 To 7
                        omggL_norm(j, 9) = factor * omggL_norm(j, 1) / CDbl(weight_db(0))
                        asv_ptpx_rho3(j, 9) = asv_ptpx_rho3(j, 1) * factor ^ 2 / CDbl(weight_db(0))
                    Next

                    ' The match speed is read as a percentage. factor is turned into a fraction
                    ' and straight back, so the interval tests below run in percent.
                    factor = CDbl(MainForm.GetMatchSpeedCbox().Text) / 100

                    factor = factor * 100
                    ' GAMMA00 is the speed multiplier at the match speed, read linearly between
                    ' table entries. Below 30% it is entry 0, then one 10% interval per pair of
                    ' entries; from 90 to 100% it rises to 1 and from 100 to 105% it goes from 1
                    ' to entry 8, with entry 8 above that. Entry 7 is not read. Example: 75% with
                    ' entries 0.96 and 0.98 gives 0.96 + 5 × 0.02 / 10 = 0.97.
                    If factor < 30 Then
                        GAMMA00 = CDbl(weight_db(0))
                    End If
                    If factor >= 30 And factor < 40 Then
                        GAMMA00 = (factor - 30) * (CDbl(weight_db(1)) - CDbl(weight_db(0))) / 10 + CDbl(weight_db(0))
                    End If
                    If factor >= 40 And factor < 50 Then
                        GAMMA00 = (factor - 40) * (CDbl(weight_db(2)) - CDbl(weight_db(1))) / 10 + CDbl(weight_db(1))
                    End If
                    If factor >= 50 And factor < 60 Then
                        GAMMA00 = (factor - 50) * (CDbl(weight_db(3)) - CDbl(weight_db(2))) / 10 + CDbl(weight_db(2))
                    End If
                    If factor >= 60 And factor < 70 Then
                        GAMMA00 = (factor - 60) * (CDbl(weight_db(4)) - CDbl(weight_db(3))) / 10 + CDbl(weight_db(3))
                    End If
                    If factor >= 70 And factor < 80 Then
                        GAMMA00 = (factor - 70) * (CDbl(weight_db(5)) - CDbl(weight_db(4))) / 10 + CDbl(weight_db(4))
                    End If
                    If factor >= 80 And factor < 90 Then
                        GAMMA00 = (factor - 80) * (CDbl(weight_db(6)) - CDbl(weight_db(5))) / 10 + CDbl(weight_db(5))
                    End If
                    If factor >= 90 And factor < 100 Then
                        GAMMA00 = (factor - 90) * (1 - CDbl(weight_db(6))) / 10 + CDbl(weight_db(6))
                    End If
                    If factor >= 100 And factor < 105 Then
                        GAMMA00 = (factor - 100) * (CDbl(weight_db(8)) - 1) / 5 + 1
                    End If
                    If factor >= 105 Then
                        GAMMA00 = CDbl(weight_db(8))
                    End If
                    ' Back to a fraction, so column 10 follows the same scaling as the fixed
                    ' columns above.
                    factor = factor / 100

                    For j As Integer = 1 To 7
                        omggL_norm(j, 10) = factor * omggL_norm(j, 1) / GAMMA00
                        asv_ptpx_rho3(j, 10) = asv_ptpx_rho3(j, 1) * factor ^ 2 / GAMMA00
                    Next

                    ' w numbers this slot's speed-step series from 1. The colour pass rebuilds the
                    ' same count from re_range, so both loops must start at the same step for the
                    ' names to match.
                    w = 0
                    ' Example: a 30% minimum with m = 210 gives ceiling(0.3 × 210 / 1.05) = 60,
                    ' and step 60 sits at 60 × 1.05 / 210 = 30%. A minimum that falls between
                    ' steps rounds up to the next step.
                    re_range = CInt(Math.Ceiling(CDbl(MainForm.GetMinSpeedCbox().SelectedItem.ToString) / 100 * m / 1.05)) 'first speed step drawn below 105% speed
                    ' Sized m + 1, so the splineCount + 1 spline points fit, since splineCount is
                    ' 5/7 of m.
                    Dim effFactorGrid(m) As Double
                    Dim speedGrid(m) As Double
                    Dim effSpeedValues(9) As Double
                    Dim speedValues(9) As Double
                    ' The fine speed grid is built only when at least one of the four map options
                    ' is on and the minimum speed is not 100%. Otherwise the Else branch below
                    ' only empties the old step series.
                    If (MainForm.GetShowContourColorsToolStripMenuItem().Checked Or MainForm.GetShowIsoPowerMenuItem().Checked Or MainForm.GetShowIsoTemperaturesMenuItem().Checked Or MainForm.GetAntisurgeValveCvToolStripMenuItem().Checked) And Not (CDbl(MainForm.GetMinSpeedCbox().SelectedItem.ToString) = 100) Then
                        PointOffset = m - re_range
                        SeriesIndex = 0
                        StatusMessage = StringTable.GetString1804()
                        ' The progress form runs its own message loop on a new thread, so it keeps
                        ' painting while this thread computes. PointOffset, SeriesIndex and
                        ' StatusMessage are set just before the thread starts.
                        Dim dg_thread As New Thread(Sub()
                                                        Application.Run(New Contour_Progress_Bar() With {.TopMost = True})
                                                    End Sub)
                        dg_thread.Start()
                        ' Each step q becomes one series named with the prefix, w and the slot
                        ' number, e.g. w = 1 in slot 2 gives the suffix 12, so the three slots
                        ' keep separate series. Existing series are reused and cleared, so
                        ' repeated runs do not add series.
                        For q As Integer = re_range To m
                            w = w + 1
                            If MainForm.GetChart1().Series.IsUniqueName(StringTable.GetString1805() & w & i_mm) Then
                                MainForm.GetChart1().Series.Add(StringTable.GetString1805() & w & i_mm)
                            End If
                            MainForm.GetChart1().Series(StringTable.GetString1805() & w & i_mm).Points.Clear()
                            MainForm.GetChart1().Series(StringTable.GetString1805() & w & i_mm).ChartType = SeriesChartType.Spline
                            MainForm.GetChart1().Series(StringTable.GetString1805() & w & i_mm).IsVisibleInLegend = False
                            ' BorderWidth comes from TextBox44 through CInt, which throws on
                            ' non-numeric text.
                            MainForm.GetChart1().Series(StringTable.GetString1805() & w & i_mm).BorderWidth = CInt(MainForm.GetTextBox44().Text)
                            MainForm.GetChart1().Series(StringTable.GetString1805() & w & i_mm).Color = Color.Blue
                            MainForm.GetChart1().Series(StringTable.GetString1805() & w & i_mm).MarkerStyle = MarkerStyle.Square
                            MainForm.GetChart1().Series(StringTable.GetString1805() & w & i_mm).MarkerSize = 0
                            MainForm.GetChart1().Series(StringTable.GetString1805() & w & i_mm).Font = New Font(New FontFamily(StringTable.ChartFontName()), 8, FontStyle.Regular)

                            ' GAMMA00 is recomputed from the step's nominal speed q × 1.05 / m
                            ' with the same piecewise table as the match speed. It does not depend
                            ' on k, so all seven repeats give one value. Example: q = 150 and m =
                            ' 210 give 75%.
                            For k As Integer = 1 To 7
                                If q * 1.05 / m * 100 < 30 Then
                                    GAMMA00 = CDbl(weight_db(0))
                                End If
                                If q * 1.05 / m * 100 >= 30 And q * 1.05 / m * 100 < 40 Then
                                    GAMMA00 = (q * 1.05 / m * 100 - 30) * (CDbl(weight_db(1)) - CDbl(weight_db(0))) / 10 + CDbl(weight_db(0))
                                End If
                                If q * 1.05 / m * 100 >= 40 And q * 1.05 / m * 100 < 50 Then
                                    GAMMA00 = (q * 1.05 / m * 100 - 40) * (CDbl(weight_db(2)) - CDbl(weight_db(1))) / 10 + CDbl(weight_db(1))
                                End If
                                If q * 1.05 / m * 100 >= 50 And q * 1.05 / m * 100 < 60 Then
                                    GAMMA00 = (q * 1.05 / m * 100 - 50) * (CDbl(weight_db(3)) - CDbl(weight_db(2))) / 10 + CDbl(weight_db(2))
                                End If
                                If q * 1.05 / m * 100 >= 60 And q * 1.05 / m * 100 < 70 Then
                                    GAMMA00 = (q * 1.05 / m * 100 - 60) * (CDbl(weight_db(4)) - CDbl(weight_db(3))) / 10 + CDbl(weight_db(3))
                                End If
                                If q * 1.05 / m * 100 >= 70 And q * 1.05 / m * 100 < 80 Then
                                    GAMMA00 = (q * 1.05 / m * 100 - 70) * (CDbl(weight_db(5)) - CDbl(weight_db(4))) / 10 + CDbl(weight_db(4))
                                End If
                                If q * 1.05 / m * 100 >= 80 And q * 1.05 / m * 100 < 90 Then
                                    GAMMA00 = (q * 1.05 / m * 100 - 80) * (CDbl(weight_db(6)) - CDbl(weight_db(5))) / 10 + CDbl(weight_db(5))
                                End If
                                If q * 1.05 / m * 100 >= 90 And q * 1.05 / m * 100 < 100 Then
                                    GAMMA00 = (q * 1.05 / m * 100 - 90) * (1 - CDbl(weight_db(6))) / 10 + CDbl(weight_db(6))
                                End If
                                If q * 1.05 / m * 100 >= 100 And q * 1.05 / m * 100 < 105 Then
                                    GAMMA00 = (q * 1.05 / m * 100 - 100) * (CDbl(weight_db(8)) - 1) / 5 + 1
                                End If
                                If q * 1.05 / m * 100 >= 105 Then
                                    GAMMA00 = CDbl(weight_db(8))
                                End If

                                If k = 1 Then
                                    For wv As Integer = 1 To 9
                                        effSpeedValues(wv) = CDbl(weight_db(wv - 1))
                                        speedValues(wv) = CDbl(word_db(wv - 1))
                                    Next
                                    ' 5/7 is the share of a 0 to 1.05 range taken by 0.30 to 1.05.
                                    ' If word_db runs from 0.30 to 1.05, the splineCount + 1 points
                                    ' from element 0 keep the 1.05 / m spacing of the q steps, and
                                    ' index splineCount − m + q lands on speed q × 1.05 / m.
                                    ' Example: m = 210 gives points 0 to 150, q = 210 reads index
                                    ' 150 and q = 60, speed 30%, reads index 0.
                                    ' speedGrid is assigned nowhere else in this module, so its
                                    ' values come from this call. The spline is rebuilt for every
                                    ' q from the same nine pairs.
                                    splineCount = 5 / 7 * m
                                    'interpolate the efficiency factor over the speed steps with a natural cubic spline
                                    CSpline(speedValues(1), effSpeedValues(1), speedGrid(0), effFactorGrid(0), 9, Convert.ToInt16(splineCount) + 1)
                                End If

                                ' Step q maps to spline index splineCount − m + q, with q = m at
                                ' the last point, and a minimum speed of 30% at index 0, the
                                ' first point.
                                effSpeed(k, q) = CDbl(weight(k - 1)) * effFactorGrid(CInt(splineCount - m + q)) * G02_value
                                ' X scales linearly and Y quadratically with the spline speed, but
                                ' GAMMA00 comes from the nominal speed q × 1.05 / m. The two agree
                                ' only as far as speedGrid matches the nominal step speeds.
                                flowSpeed(k, q) = speedGrid(CInt(splineCount - m + q)) * omggL_norm(k, 1) / GAMMA00
                                headSpeed(k, q) = asv_ptpx_rho3(k, 1) * speedGrid(CInt(splineCount - m + q)) ^ 2 / GAMMA00
                                ' Power at each point uses the G02_pt05_limit expression with the
                                ' point's own X, Y and efficiency. An efficiency of 0 gives an
                                ' infinite Double rather than an exception.
                                powerSpeed(k, q) = G02_pt05 * flowSpeed(k, q) * headSpeed(k, q) / 3600 / (effSpeed(k, q) / 100)
                                ' Each step within the band of 1.0 overwrites fullSpeedIndex, so
                                ' the last matching step is the one kept for the design-point
                                ' tooltip.
                                If Math.Abs(speedGrid(CInt(splineCount - m + q)) - 1) * 100 < speedTolerance * (300 / m) Then
                                    fullSpeedIndex = q
                                End If
                                ' The seven points of this step go into the 1-based …Pts arrays
                                ' that CSpline reads after the k loop.
                                flowPts(k) = flowSpeed(k, q)
                                headPts(k) = headSpeed(k, q)
                                effPts(k) = effSpeed(k, q)

                                ' n_exp and p_exp are exponents built from the suction results and
                                ' the point's efficiency. d20_cal raises (Y × molar mass × n_exp /
                                ' (crit_Z × 8.314472 × crit_t) + 1) to 1 / n_exp, and crit_p ×
                                ' d20_cal is then used as the discharge pressure, so d20_cal acts
                                ' as the point's pressure ratio. While the property values are
                                ' still 0, Double division yields NaN or infinity instead of
                                ' throwing.
                                n_exp = (gamm - 1) / gamm + (1 - effSpeed(k, q) / 100) / (effSpeed(k, q) / 100) * (crit_k - 1) / crit_k
                                p_exp = 1 / (1 - crit_Z * 8.314472 / (crit_c * mol_mass) * (1 / (effSpeed(k, q) / 100) - 1) - (crit_k - 1) / crit_k)
                                d20_cal = (headSpeed(k, q) * (mol_mass / (crit_Z * 8.314472 * crit_t) * n_exp) + 1) ^ (1 / n_exp)

                                ' Temperatures are computed only for slots whose select box is
                                ' checked. Other slots jump past this block with tempSpeed left at
                                ' 0 and PointOffset set to 1.
                                If MainForm.GetShowIsoTemperaturesMenuItem().Checked Or MainForm.GetAntisurgeValveCvToolStripMenuItem().Checked Then
                                    If MainForm.GetShowIsoTemperaturesMenuItem().Checked Or MainForm.GetAntisurgeValveCvToolStripMenuItem().Checked Then
                                        If i_mm = 1 And Not MainForm.GetSelectDesign1ChkBox().Checked Then
                                            PointOffset = 1
                                            GoTo replace_loop_1st
                                        End If
                                        If i_mm = 2 And Not MainForm.GetSelectDesign2ChkBox().Checked Then
                                            PointOffset = 1
                                            GoTo replace_loop_1st
                                        End If
                                        If i_mm = 3 And Not MainForm.GetSelectDesign3ChkBox().Checked Then
                                            PointOffset = 1
                                            GoTo replace_loop_1st
                                        End If
                                    End If
                                    ' With CheckBox1 checked, the exponent is refined in two
                                    ' passes. Properties at discharge pressure and the grid's
                                    ' discharge temperature rv give p_exp2, which is averaged with
                                    ' the suction p_exp to get a first temperature. The properties
                                    ' are then taken again at that temperature and averaged once
                                    ' more for the final value. Without CheckBox1, the suction
                                    ' exponent alone is used.
                                    If MainForm.GetCheckBox1().Checked Then
                                        DzOfPt(crit_p * d20_cal, rv, C_value(1), Cp(1))
                                        CapToTpx(crit_p * d20_cal, rv, crit_k2, Cp(1))
                                        CapVoToTpx(crit_p * d20_cal, rv, gamm2, Cp(1))
                                        CpoTpx(crit_p * d20_cal, rv, crit_c2, Cp(1))
                                        ZoTpx(crit_p * d20_cal, rv, crit_Z2, Cp(1))
                                        p_exp2 = 1 / (1 - crit_Z2 * 8.314472 / (crit_c2 * mol_mass) * (1 / (effSpeed(k, q) / 100) - 1) - (crit_k2 - 1) / crit_k2)
                                        p_exp2 = (p_exp + p_exp2) / 2
                                        ' Temperature = crit_t × d20_cal ^ ((p − 1) / p). Example:
                                        ' crit_t = 300, d20_cal = 2 and p = 1.4 give 300 ×
                                        ' 2^0.2857 ≈ 365.7.
                                        tempSpeed(k, q) = crit_t * d20_cal ^ ((p_exp2 - 1) / p_exp2)
                                        DzOfPt(crit_p * d20_cal, tempSpeed(k, q), C_value(1), Cp(1))
                                        CapToTpx(crit_p * d20_cal, tempSpeed(k, q), crit_k2, Cp(1))
                                        CpoTpx(crit_p * d20_cal, tempSpeed(k, q), crit_c2, Cp(1))
                                        ZoTpx(crit_p * d20_cal, tempSpeed(k, q), crit_Z2, Cp(1))
                                        p_exp2 = 1 / (1 - crit_Z2 * 8.314472 / (crit_c2 * mol_mass) * (1 / (effSpeed(k, q) / 100) - 1) - (crit_k2 - 1) / crit_k2)
                                        p_exp2 = (p_exp + p_exp2) / 2
                                        tempSpeed(k, q) = crit_t * d20_cal ^ ((p_exp2 - 1) / p_exp2)
                                    Else
                                        tempSpeed(k, q) = crit_t * d20_cal ^ ((p_exp - 1) / p_exp)
                                    End If
replace_loop_1st:
77:
                                End If
                                ' The ratio is stored for every slot, including those that skipped
                                ' the temperature block, since the Cv calls and the tooltip read
                                ' ratioSpeed directly.
                                ratioSpeed(k, q) = d20_cal
                                tempPts(k) = tempSpeed(k, q)
                                powerPts(k) = powerSpeed(k, q)
                                ratioPts(k) = ratioSpeed(k, q)
                            Next

                            ' For each target speed (105%, the minimum, 100% or the match speed),
                            ' the step whose spline speed falls in the tolerance band passes one
                            ' point to MainForm.ASV_CV_Cacl. The arguments are X × G02_pt05, the
                            ' point's temperature, ratio × crit_p and crit_p. The first point is k
                            ' = 1, the last is k = 7, and the design point is con_CF. A target
                            ' that no step reaches leaves its value at 0.
                            If MainForm.GetAntisurgeValveCvToolStripMenuItem().Checked Then
                                If Math.Abs(speedGrid(CInt(splineCount - m + q)) - 1.05) * 100 < speedTolerance * (300 / m) Then 'Cv at 105% speed, first point
                                    cv105Low = MainForm.ASV_CV_Cacl(G02_pt05 * flowSpeed(1, q), tempSpeed(1, q), ratioSpeed(1, q) * crit_p, crit_p, Cp)
                                End If
                                If Math.Abs(speedGrid(CInt(splineCount - m + q)) - 1.05) * 100 < speedTolerance * (300 / m) Then 'Cv at 105% speed, last point
                                    cv105High = MainForm.ASV_CV_Cacl(G02_pt05 * flowSpeed(7, q), tempSpeed(7, q), ratioSpeed(7, q) * crit_p, crit_p, Cp)
                                End If
                                If Math.Abs(speedGrid(CInt(splineCount - m + q)) - CDbl(MainForm.GetMinSpeedCbox().SelectedItem.ToString) / 100) * 100 < speedTolerance * (300 / m) Then 'Cv at minimum speed, first point
                                    cvMinSpeedLow = MainForm.ASV_CV_Cacl(G02_pt05 * flowSpeed(1, q), tempSpeed(1, q), ratioSpeed(1, q) * crit_p, crit_p, Cp)
                                End If
                                If Math.Abs(speedGrid(CInt(splineCount - m + q)) - CDbl(MainForm.GetMinSpeedCbox().SelectedItem.ToString) / 100) * 100 < speedTolerance * (300 / m) Then 'Cv at minimum speed, last point
                                    cvMinSpeedHigh = MainForm.ASV_CV_Cacl(G02_pt05 * flowSpeed(7, q), tempSpeed(7, q), ratioSpeed(7, q) * crit_p, crit_p, Cp)
                                End If
                                ' Only the 100% value uses point con_CF, and it goes into the
                                ' design-marker tooltip rather than onto a curve label.
                                If Math.Abs(speedGrid(CInt(splineCount - m + q)) - 1) * 100 < speedTolerance * (300 / m) Then 'Cv at the design point
                                    cvControl = MainForm.ASV_CV_Cacl(G02_pt05 * flowSpeed(con_CF, q), tempSpeed(con_CF, q), ratioSpeed(con_CF, q) * crit_p, crit_p, Cp)
                                End If
                                If Math.Abs(speedGrid(CInt(splineCount - m + q)) - CDbl(MainForm.GetMatchSpeedCbox().SelectedItem.ToString) / 100) * 100 < speedTolerance * (300 / m) Then 'Cv at matching speed, first point
                                    cvMatchLow = MainForm.ASV_CV_Cacl(G02_pt05 * flowSpeed(1, q), tempSpeed(1, q), ratioSpeed(1, q) * crit_p, crit_p, Cp)
                                End If
                                If Math.Abs(speedGrid(CInt(splineCount - m + q)) - CDbl(MainForm.GetMatchSpeedCbox().SelectedItem.ToString) / 100) * 100 < speedTolerance * (300 / m) Then 'Cv at matching speed, last point
                                    cvMatchHigh = MainForm.ASV_CV_Cacl(G02_pt05 * flowSpeed(7, q), tempSpeed(7, q), ratioSpeed(7, q) * crit_p, crit_p, Cp)
                                End If
                            End If

                            'interpolate each speed curve over N points by using natural cubic spline method
                            CSpline(flowPts(1), headPts(1), flowLine(1), headLine(1), 7, Convert.ToInt16(N))
                            ' Each call passes the same seven X values, and flowLine is written
                            ' again by each call while the second array receives the splined
                            ' values. tempLine is refreshed only with the iso-temperature item on,
                            ' so with the Cv item alone it keeps its zeros. Convert.ToInt16 throws
                            ' for N above 32767.
                            CSpline(flowPts(1), effPts(1), flowLine(1), effLine(1), 7, Convert.ToInt16(N))
                            If MainForm.GetShowIsoTemperaturesMenuItem().Checked Then
                                CSpline(flowPts(1), tempPts(1), flowLine(1), tempLine(1), 7, Convert.ToInt16(N))
                            End If
                            CSpline(flowPts(1), ratioPts(1), flowLine(1), ratioLine(1), 7, Convert.ToInt16(N))

                            ' The splined points are stored per step, and power is recomputed from
                            ' the splined X, Y and efficiency rather than splined itself. Points
                            ' are plotted only when none of iso power, iso temperature and Cv is
                            ' on, which is the only case the colour pass can recolour.
                            For en As Integer = 1 To N
                                flowGrid(en, q) = flowLine(en)
                                headGrid(en, q) = headLine(en)
                                effGrid(en, q) = effLine(en)
                                tempGrid(en, q) = tempLine(en)
                                powerGrid(en, q) = G02_pt05 * flowGrid(en, q) * headGrid(en, q) / 3600 / (effGrid(en, q) / 100)
                                ratioGrid(en, q) = ratioLine(en)
                                If Not MainForm.GetShowIsoPowerMenuItem().Checked And Not MainForm.GetShowIsoTemperaturesMenuItem().Checked And Not MainForm.GetAntisurgeValveCvToolStripMenuItem().Checked Then
                                    MainForm.GetChart1().Series(StringTable.GetString1805() & w & i_mm).Points.AddXY(flowGrid(en, q), headGrid(en, q))
                                End If
                            Next
                        Next
                    Else
                        ' Without the fine grid, step series w = 0 to 1000 of this slot are
                        ' emptied but kept, so a later run can reuse them.
                        For w = 0 To 1000
                            If Not MainForm.GetChart1().Series.IsUniqueName(StringTable.GetString1805() & w & i_mm) Then
                                MainForm.GetChart1().Series(StringTable.GetString1805() & w & i_mm).Points.Clear()
                            End If
                        Next
                    End If

                    ' tempOffset and tempScale undo LoadStateRow's input conversion for the
                    ' iso-temperature labels: label = value / tempScale − tempOffset. Example:
                    ' index 2 with 366.5 gives 366.5 × 9 / 5 − 459.67 ≈ 200.03. Any other index
                    ' keeps the offset from an earlier slot, or 0.
                    If MainForm.GetTemperatureUnitCbox().SelectedIndex = 0 Then
                        tempOffset = 0
                    End If
                    If MainForm.GetTemperatureUnitCbox().SelectedIndex = 1 Then
                        tempOffset = 273.15
                    End If
                    tempScale = 1
                    If MainForm.GetTemperatureUnitCbox().SelectedIndex = 2 Then
                        tempOffset = 459.67
                        tempScale = 5 / 9
                    End If

                    ' The level count in TextBox47 is split so that about a fifth of the levels
                    ' sit above the reference and the rest at or below it. Example: 10 gives
                    ' isoCount 8 and isoOffset 2, so isoNo 0 to 8 gives nine levels, from
                    ' reference + 2 steps down to reference − 6 steps. CInt rounds halves to even.
                    isoCount = CInt(CInt(MainForm.GetTextBox47().Text) * 0.8)
                    isoOffset = CInt(CInt(MainForm.GetTextBox47().Text) * 0.2)
                    ' Old iso series for level offsets −20 to 80 of this slot are emptied before
                    ' new points are collected. A level outside that span keeps its old points
                    ' until it is hit again.
                    For isoNo As Integer = 0 To 100
                        If Not MainForm.GetChart1().Series.IsUniqueName(StringTable.GetString1806() & (isoNo - 20) & i_mm) Then
                            MainForm.GetChart1().Series(StringTable.GetString1806() & (isoNo - 20) & i_mm).Points.Clear()
                        End If
                    Next
                    ' Each level holds up to 10000 hits at indices 1 to 10000. More hits than that
                    ' run past the array bounds and throw.
                    Dim isoX(isoCount, 10000) As Double
                    Dim isoY(isoCount, 10000) As Double
                    Dim sortX(10000) As Double
                    Dim sortY(10000) As Double
                    Dim isoPointCount(10000) As Integer
                    For isoNo As Integer = 0 To 10000
                        isoPointCount(isoNo) = 0
                    Next
                    ' If both iso items are checked, the power boxes are read last and win, and
                    ' the deviation test below also ends on the power level.
                    If MainForm.GetShowIsoTemperaturesMenuItem().Checked Then
                        isoStep = CDbl(MainForm.GetTextBox49().Text)
                        isoTolerance = CDbl(MainForm.GetTextBox48().Text)
                    End If
                    If MainForm.GetShowIsoPowerMenuItem().Checked Then
                        isoStep = CDbl(MainForm.GetTextBox45().Text)
                        isoTolerance = CDbl(MainForm.GetTextBox46().Text)
                    End If

                    If (MainForm.GetShowIsoPowerMenuItem().Checked Or MainForm.GetShowIsoTemperaturesMenuItem().Checked) And Not (CDbl(MainForm.GetMinSpeedCbox().SelectedItem.ToString) = 100) Then
                        ' AndAlso binds tighter than OrElse, so this passes when iso temperature
                        ' is off or the current slot's select box is checked. Unselected slots
                        ' therefore get iso-power lines but never iso-temperature lines.
                        If Not MainForm.GetShowIsoTemperaturesMenuItem().Checked OrElse Not (i_mm = 1 And Not MainForm.GetSelectDesign1ChkBox().Checked) AndAlso Not (i_mm = 2 And Not MainForm.GetSelectDesign2ChkBox().Checked) AndAlso Not (i_mm = 3 And Not MainForm.GetSelectDesign3ChkBox().Checked) Then
                            PointOffset = m - re_range
                            ' Every splined point of every step is tested against every level. A
                            ' point within isoTolerance of a level joins that level's list, so one
                            ' point can join two levels when the tolerance is more than half of
                            ' isoStep.
                            For s As Integer = re_range To m
                                SeriesIndex = s - re_range + 1
                                For r As Integer = 1 To N
                                    For isoNo As Integer = 0 To isoCount
                                        If MainForm.GetShowIsoTemperaturesMenuItem().Checked Then
                                            deviation = Math.Abs(tempGrid(r, s) - (rv - isoStep * (isoNo - isoOffset)))
                                        End If
                                        If MainForm.GetShowIsoPowerMenuItem().Checked Then
                                            deviation = Math.Abs(powerGrid(r, s) - (G02_pt05_limit - isoStep * (isoNo - isoOffset)))
                                        End If
                                        If deviation <= isoTolerance Then
                                            If MainForm.GetChart1().Series.IsUniqueName(StringTable.GetString1806() & (isoNo - isoOffset) & i_mm) Then
                                                MainForm.GetChart1().Series.Add(StringTable.GetString1806() & (isoNo - isoOffset) & i_mm)
                                            End If
                                            If MainForm.GetShowIsoTemperaturesMenuItem().Checked Then
                                                ' The ratio is 0 only when the step's spline speed
                                                ' equals the minimum speed exactly, so only then
                                                ' does the series become a point series. The type is
                                                ' set again on every hit, so the last hit of a level
                                                ' decides.
                                                If Math.Abs(speedGrid(CInt(splineCount - m + s)) - CDbl(MainForm.GetMinSpeedCbox().SelectedItem.ToString) / 100) / speedGrid(CInt(splineCount - m + s)) <= 0 Then
                                                    MainForm.GetChart1().Series(StringTable.GetString1806() & (isoNo - isoOffset) & i_mm).ChartType = SeriesChartType.Point
                                                Else
                                                    MainForm.GetChart1().Series(StringTable.GetString1806() & (isoNo - isoOffset) & i_mm).ChartType = SeriesChartType.Line
                                                End If
                                            End If
                                            If MainForm.GetShowIsoPowerMenuItem().Checked Then
                                                MainForm.GetChart1().Series(StringTable.GetString1806() & (isoNo - isoOffset) & i_mm).ChartType = SeriesChartType.Line
                                            End If
                                            MainForm.GetChart1().Series(StringTable.GetString1806() & (isoNo - isoOffset) & i_mm).IsVisibleInLegend = False
                                            MainForm.GetChart1().Series(StringTable.GetString1806() & (isoNo - isoOffset) & i_mm).BorderWidth = 1
                                            MainForm.GetChart1().Series(StringTable.GetString1806() & (isoNo - isoOffset) & i_mm).Color = Color.DarkGray
                                            MainForm.GetChart1().Series(StringTable.GetString1806() & (isoNo - isoOffset) & i_mm).MarkerStyle = MarkerStyle.Circle
                                            MainForm.GetChart1().Series(StringTable.GetString1806() & (isoNo - isoOffset) & i_mm).MarkerSize = 2
                                            MainForm.GetChart1().Series(StringTable.GetString1806() & (isoNo - isoOffset) & i_mm).Font = New Font(New FontFamily(StringTable.ChartFontName()), 8, FontStyle.Regular)
                                            ' Hits are counted per level from 1 and stored in grid
                                            ' order, step first and then point, which is why they
                                            ' are sorted next.
                                            isoPointCount(isoNo) = isoPointCount(isoNo) + 1
                                            isoX(isoNo, isoPointCount(isoNo)) = flowGrid(r, s)
                                            isoY(isoNo, isoPointCount(isoNo)) = headGrid(r, s)
                                        End If
                                    Next
                                Next
                            Next
                            ' Each level is copied into the 0-based sort arrays. At its last point
                            ' the pairs are sorted on X with ItemComparer, and Array.Sort moves
                            ' each Y along with its key; the sorted pairs are then copied back to
                            ' index 1 upward. Levels with no hits skip the inner loop entirely.
                            For isoNo As Integer = 0 To isoCount
                                For pointNo As Integer = 1 To isoPointCount(isoNo)
                                    sortX(pointNo - 1) = isoX(isoNo, pointNo)
                                    sortY(pointNo - 1) = isoY(isoNo, pointNo)
                                    If pointNo = isoPointCount(isoNo) Then
                                        Array.Sort(Of Double, Double)(sortX, sortY, 0, isoPointCount(isoNo), New ItemComparer())
                                        For sortedNo As Integer = 1 To isoPointCount(isoNo)
                                            isoX(isoNo, sortedNo) = sortX(sortedNo - 1)
                                            isoY(isoNo, sortedNo) = sortY(sortedNo - 1)
                                        Next
                                    End If
                                Next
                            Next
                            For isoNo As Integer = 0 To isoCount
                                If Not MainForm.GetChart1().Series.IsUniqueName(StringTable.GetString1806() & (isoNo - isoOffset) & i_mm) Then
                                    MainForm.GetChart1().Series(StringTable.GetString1806() & (isoNo - isoOffset) & i_mm).Points.Clear()
                                End If
                                For pointNo As Integer = 1 To isoPointCount(isoNo)
                                    ' For iso temperatures, a point whose slope from the previous
                                    ' point, times 100, reaches TextBox50 is moved onto the
                                    ' previous point, which flattens spikes. The test compares
                                    ' with the already moved previous point. Equal X values give
                                    ' an infinite slope, which counts as steep, and two identical
                                    ' points give NaN, which does not.
                                    If MainForm.GetShowIsoTemperaturesMenuItem().Checked AndAlso pointNo > 1 AndAlso Math.Abs((isoY(isoNo, pointNo) - isoY(isoNo, pointNo - 1)) / (isoX(isoNo, pointNo) - isoX(isoNo, pointNo - 1))) * 100 >= CDbl(MainForm.GetTextBox50().Text) Then
                                        isoY(isoNo, pointNo) = isoY(isoNo, pointNo - 1)
                                        isoX(isoNo, pointNo) = isoX(isoNo, pointNo - 1)
                                    End If
                                    MainForm.GetChart1().Series(StringTable.GetString1806() & (isoNo - isoOffset) & i_mm).Points.AddXY(isoX(isoNo, pointNo), isoY(isoNo, pointNo))
                                    If MainForm.GetShowIsoTemperaturesMenuItem().Checked Then
                                        ' The label always goes on point 0 and is rewritten for
                                        ' every point added. The level value is rounded with
                                        ' NumberFormat, converted back to the selected unit, then
                                        ' rounded again.
                                        isoLabel = CDbl(Format(rv - isoStep * (isoNo - isoOffset), StringTable.NumberFormat()))
                                        isoLabel = CDbl(Format(isoLabel / tempScale - tempOffset, StringTable.NumberFormat()))
                                        MainForm.GetChart1().Series(StringTable.GetString1806() & (isoNo - isoOffset) & i_mm).Points(0).Label = isoLabel & StringTable.UnitSeparator() & MainForm.GetTemperatureUnitCbox().SelectedItem.ToString
                                    End If
                                    If MainForm.GetShowIsoPowerMenuItem().Checked Then
                                        ' Power levels need no unit conversion; the label is the
                                        ' rounded level value followed by its suffix text.
                                        powerLabel = CDbl(Format(G02_pt05_limit - isoStep * (isoNo - isoOffset), StringTable.NumberFormat()))
                                        MainForm.GetChart1().Series(StringTable.GetString1806() & (isoNo - isoOffset) & i_mm).Points(0).Label = powerLabel & StringTable.GetString1807()
                                    End If
                                    MainForm.GetChart1().Series(StringTable.GetString1806() & (isoNo - isoOffset) & i_mm).Points(0).LabelForeColor = Color.DarkGray
                                Next
                            Next
                        End If
                    End If
78:
                    ' Each fixed series of this slot is created once by name and then reused. The
                    ' ten case-marker series below are shared by all slots and created by the
                    ' first slot that gets this far.
                    If MainForm.GetChart1().Series.IsUniqueName(StringTable.GetString1808() & i_mm) Then
                        MainForm.GetChart1().Series.Add(StringTable.GetString1808() & i_mm)
                    End If
                    If MainForm.GetChart1().Series.IsUniqueName(StringTable.GetString1809() & i_mm) Then
                        MainForm.GetChart1().Series.Add(StringTable.GetString1809() & i_mm)
                    End If
                    If MainForm.GetChart1().Series.IsUniqueName(StringTable.GetString1810() & i_mm) Then
                        MainForm.GetChart1().Series.Add(StringTable.GetString1810() & i_mm)
                    End If
                    If MainForm.GetChart1().Series.IsUniqueName(StringTable.GetString1811() & i_mm) Then
                        MainForm.GetChart1().Series.Add(StringTable.GetString1811() & i_mm)
                    End If
                    If MainForm.GetChart1().Series.IsUniqueName(StringTable.GetString1812() & i_mm) Then
                        MainForm.GetChart1().Series.Add(StringTable.GetString1812() & i_mm)
                    End If
                    If MainForm.GetChart1().Series.IsUniqueName(StringTable.GetString1813() & i_mm) Then
                        MainForm.GetChart1().Series.Add(StringTable.GetString1813() & i_mm)
                    End If
                    If MainForm.GetChart1().Series.IsUniqueName(StringTable.GetString1814() & i_mm) Then
                        MainForm.GetChart1().Series.Add(StringTable.GetString1814() & i_mm)
                    End If
                    If MainForm.GetChart1().Series.IsUniqueName(StringTable.GetString1815() & i_mm) Then
                        MainForm.GetChart1().Series.Add(StringTable.GetString1815() & i_mm)
                    End If
                    If MainForm.GetChart1().Series.IsUniqueName(StringTable.GetString1816() & i_mm) Then
                        MainForm.GetChart1().Series.Add(StringTable.GetString1816() & i_mm)
                    End If
                    If MainForm.GetChart1().Series.IsUniqueName(StringTable.GetString1817() & i_mm) Then
                        MainForm.GetChart1().Series.Add(StringTable.GetString1817() & i_mm)
                    End If
                    If MainForm.GetChart1().Series.IsUniqueName(StringTable.GetString1818() & i_mm) Then
                        MainForm.GetChart1().Series.Add(StringTable.GetString1818() & i_mm)
                    End If
                    If MainForm.GetChart1().Series.IsUniqueName(StringTable.GetString1819() & i_mm) Then
                        MainForm.GetChart1().Series.Add(StringTable.GetString1819() & i_mm)
                    End If
                    If MainForm.GetChart1().Series.IsUniqueName(StringTable.GetString1820() & i_mm) Then
                        MainForm.GetChart1().Series.Add(StringTable.GetString1820() & i_mm)
                    End If
                    If MainForm.GetChart1().Series.IsUniqueName(StringTable.GetString1821() & i_mm) Then
                        MainForm.GetChart1().Series.Add(StringTable.GetString1821() & i_mm)
                    End If
                    If MainForm.GetChart1().Series.IsUniqueName(StringTable.CachedText637() & i_mm) Then
                        MainForm.GetChart1().Series.Add(StringTable.CachedText637() & i_mm)
                    End If
                    For caseNo As Integer = 1 To 10
                        If MainForm.GetChart1().Series.IsUniqueName(StringTable.CachedText636() & caseNo) Then
                            MainForm.GetChart1().Series.Add(StringTable.CachedText636() & caseNo)
                        End If
                    Next

                    ' The red spline joins the first point (k = 1) of each drawn speed curve, high
                    ' speed first. Its labels are later set by point index, which relies on that
                    ' order.
                    MainForm.GetChart1().Series(StringTable.GetString1818() & i_mm).Points.Clear()
                    MainForm.GetChart1().Series(StringTable.GetString1818() & i_mm).ChartType = SeriesChartType.Spline
                    MainForm.GetChart1().Series(StringTable.GetString1818() & i_mm).IsVisibleInLegend = False
                    MainForm.GetChart1().Series(StringTable.GetString1818() & i_mm).BorderWidth = 1
                    MainForm.GetChart1().Series(StringTable.GetString1818() & i_mm).Color = Color.Red
                    MainForm.GetChart1().Series(StringTable.GetString1818() & i_mm).MarkerStyle = MarkerStyle.Square
                    MainForm.GetChart1().Series(StringTable.GetString1818() & i_mm).MarkerSize = 0
                    MainForm.GetChart1().Series(StringTable.GetString1818() & i_mm).LabelForeColor = Color.Red
                    MainForm.GetChart1().Series(StringTable.GetString1818() & i_mm).Font = New Font(New FontFamily(StringTable.ChartFontName()), 8, FontStyle.Regular)

                    ' The dashed series holds the control line, one point per drawn speed. Its X
                    ' is the first point's X divided by 1 − cc_lim / 100, and its Y comes from
                    ' controlHeads.
                    MainForm.GetChart1().Series(StringTable.GetString1819() & i_mm).Points.Clear()
                    MainForm.GetChart1().Series(StringTable.GetString1819() & i_mm).ChartType = SeriesChartType.Spline
                    MainForm.GetChart1().Series(StringTable.GetString1819() & i_mm).IsVisibleInLegend = False
                    MainForm.GetChart1().Series(StringTable.GetString1819() & i_mm).BorderWidth = 1
                    MainForm.GetChart1().Series(StringTable.GetString1819() & i_mm).Color = Color.Orange
                    MainForm.GetChart1().Series(StringTable.GetString1819() & i_mm).MarkerStyle = MarkerStyle.Square
                    MainForm.GetChart1().Series(StringTable.GetString1819() & i_mm).MarkerSize = 0
                    MainForm.GetChart1().Series(StringTable.GetString1819() & i_mm).BorderDashStyle = ChartDashStyle.Dash
                    MainForm.GetChart1().Series(StringTable.GetString1819() & i_mm).Font = New Font(New FontFamily(StringTable.ChartFontName()), 8, FontStyle.Regular)
                    MainForm.GetChart1().Series(StringTable.GetString1819() & i_mm).LabelForeColor = Color.FromKnownColor(KnownColor.HotTrack)

                    ' The dotted series joins the last point (k = 7) of each drawn speed curve.
                    MainForm.GetChart1().Series(StringTable.GetString1820() & i_mm).Points.Clear()
                    MainForm.GetChart1().Series(StringTable.GetString1820() & i_mm).ChartType = SeriesChartType.Spline
                    MainForm.GetChart1().Series(StringTable.GetString1820() & i_mm).IsVisibleInLegend = False
                    MainForm.GetChart1().Series(StringTable.GetString1820() & i_mm).BorderWidth = 1
                    MainForm.GetChart1().Series(StringTable.GetString1820() & i_mm).Color = Color.FromKnownColor(KnownColor.HotTrack)
                    MainForm.GetChart1().Series(StringTable.GetString1820() & i_mm).MarkerStyle = MarkerStyle.Square
                    MainForm.GetChart1().Series(StringTable.GetString1820() & i_mm).MarkerSize = 0
                    MainForm.GetChart1().Series(StringTable.GetString1820() & i_mm).BorderDashStyle = ChartDashStyle.Dot

                    ' Styled here but given no points in this method.
                    MainForm.GetChart1().Series(StringTable.GetString1821() & i_mm).Points.Clear()
                    MainForm.GetChart1().Series(StringTable.GetString1821() & i_mm).ChartType = SeriesChartType.Point
                    MainForm.GetChart1().Series(StringTable.GetString1821() & i_mm).IsVisibleInLegend = False
                    MainForm.GetChart1().Series(StringTable.GetString1821() & i_mm).BorderWidth = 1
                    MainForm.GetChart1().Series(StringTable.GetString1821() & i_mm).Color = Color.FromKnownColor(KnownColor.HotTrack)
                    MainForm.GetChart1().Series(StringTable.GetString1821() & i_mm).MarkerStyle = MarkerStyle.Square
                    MainForm.GetChart1().Series(StringTable.GetString1821() & i_mm).MarkerSize = 4
                    MainForm.GetChart1().Series(StringTable.GetString1821() & i_mm).Font = New Font(New FontFamily(StringTable.ChartFontName()), 8, FontStyle.Regular)

                    MainForm.GetChart1().Series(StringTable.GetString1808() & i_mm).Points.Clear()
                    MainForm.GetChart1().Series(StringTable.GetString1808() & i_mm).ChartType = SeriesChartType.Spline
                    MainForm.GetChart1().Series(StringTable.GetString1808() & i_mm).IsVisibleInLegend = False
                    MainForm.GetChart1().Series(StringTable.GetString1808() & i_mm).BorderWidth = 1
                    MainForm.GetChart1().Series(StringTable.GetString1808() & i_mm).Color = Color.FromKnownColor(KnownColor.HotTrack)
                    MainForm.GetChart1().Series(StringTable.GetString1808() & i_mm).MarkerStyle = MarkerStyle.Circle
                    MainForm.GetChart1().Series(StringTable.GetString1808() & i_mm).MarkerSize = 0
                    MainForm.GetChart1().Series(StringTable.GetString1808() & i_mm).Font = New Font(New FontFamily(StringTable.ChartFontName()), 8, FontStyle.Regular)
                    ' The 100% curve is always drawn. With the efficiency item on, each point gets
                    ' its efficiency label, and point j − 1 is the one just added.
                    For j As Integer = 1 To 7
                        MainForm.GetChart1().Series(StringTable.GetString1808() & i_mm).Points.AddXY(omggL_norm(j, 1), asv_ptpx_rho3(j, 1))
                        If MainForm.GetShowEfficiencyMenuItem().Checked Then
                            MainForm.GetChart1().Series(StringTable.GetString1808() & i_mm).Points(j - 1).Label = Format(asv_ptpx_rho1(j, 1), StringTable.CachedText470())
                        End If
                    Next
                    MainForm.GetChart1().Series(StringTable.GetString1808() & i_mm).LabelForeColor = Color.FromKnownColor(KnownColor.HotTrack)

                    MainForm.GetChart1().Series(StringTable.GetString1817() & i_mm).Points.Clear()
                    MainForm.GetChart1().Series(StringTable.GetString1817() & i_mm).ChartType = SeriesChartType.Spline
                    MainForm.GetChart1().Series(StringTable.GetString1817() & i_mm).IsVisibleInLegend = False
                    MainForm.GetChart1().Series(StringTable.GetString1817() & i_mm).BorderWidth = 1
                    MainForm.GetChart1().Series(StringTable.GetString1817() & i_mm).Color = Color.Blue
                    MainForm.GetChart1().Series(StringTable.GetString1817() & i_mm).MarkerStyle = MarkerStyle.Square
                    MainForm.GetChart1().Series(StringTable.GetString1817() & i_mm).MarkerSize = 0
                    MainForm.GetChart1().Series(StringTable.GetString1817() & i_mm).Font = New Font(New FontFamily(StringTable.ChartFontName()), 8, FontStyle.Regular)
                    ' The match-speed curve is drawn only when that speed is not 100, and its
                    ' first point carries the speed label.
                    If CDbl(MainForm.GetMatchSpeedCbox().Text) <> 100 Then
                        For j As Integer = 1 To 7
                            MainForm.GetChart1().Series(StringTable.GetString1817() & i_mm).Points.AddXY(omggL_norm(j, 10), asv_ptpx_rho3(j, 10))
                        Next
                        MainForm.GetChart1().Series(StringTable.GetString1817() & i_mm).Points(0).Label = CDbl(MainForm.GetMatchSpeedCbox().Text) & StringTable.GetString1822()
                        MainForm.GetChart1().Series(StringTable.GetString1817() & i_mm).LabelForeColor = Color.Blue
                    End If

                    MainForm.GetChart1().Series(StringTable.GetString1809() & i_mm).Points.Clear()
                    MainForm.GetChart1().Series(StringTable.GetString1809() & i_mm).ChartType = SeriesChartType.Spline
                    MainForm.GetChart1().Series(StringTable.GetString1809() & i_mm).IsVisibleInLegend = False
                    MainForm.GetChart1().Series(StringTable.GetString1809() & i_mm).BorderWidth = 1
                    MainForm.GetChart1().Series(StringTable.GetString1809() & i_mm).Color = Color.FromKnownColor(KnownColor.HotTrack)
                    MainForm.GetChart1().Series(StringTable.GetString1809() & i_mm).MarkerStyle = MarkerStyle.Square
                    MainForm.GetChart1().Series(StringTable.GetString1809() & i_mm).MarkerSize = 0
                    MainForm.GetChart1().Series(StringTable.GetString1809() & i_mm).Font = New Font(New FontFamily(StringTable.ChartFontName()), 8, FontStyle.Regular)

                    Dim controlHeads(10) As Double
                    ' surgeIndex picks which point, 3 to 6, forms the chord with point 1: up to 20
                    ' uses point 3, above 20 point 4, above 25 point 5 and above 30 point 6. Each
                    ' later test overrides the earlier one.
                    If cc_lim <= 20 Then
                        surgeIndex = 3
                    End If
                    If cc_lim > 20 Then
                        surgeIndex = 4
                    End If
                    If cc_lim > 25 Then
                        surgeIndex = 5
                    End If
                    If cc_lim > 30 Then
                        surgeIndex = 6
                    End If
                    For j As Integer = 1 To 9
                        ' The slope of the chord from point 1 to point surgeIndex is applied at X1
                        ' × (1 − cc_lim / 100) with its sign reversed, which equals the chord's Y
                        ' at X1 × (1 + cc_lim / 100). Example: X1 = 1000, Y1 = 50 and point 3 at
                        ' (1200, 48) with cc_lim = 10 give 50 + 0.01 × (−100) = 49, plotted at
                        ' 1111.1.
                        controlHeads(j) = asv_ptpx_rho3(1, j) - (asv_ptpx_rho3(surgeIndex, j) - asv_ptpx_rho3(1, j)) / (omggL_norm(surgeIndex, j) - omggL_norm(1, j)) * (omggL_norm(1, j) * (1 - cc_lim / 100) - omggL_norm(1, j))
                    Next
                    ' Any minimum below 100 draws the 105% curve and starts the three lines with
                    ' the 105%, 100% and 90% points, whose first-point labels take indices 0, 1
                    ' and 2 in that order.
                    If CDbl(MainForm.GetMinSpeedCbox().Text) <> 100 Then
                        For j As Integer = 1 To 7
                            MainForm.GetChart1().Series(StringTable.GetString1809() & i_mm).Points.AddXY(omggL_norm(j, 2), asv_ptpx_rho3(j, 2))
                            If MainForm.GetShowEfficiencyMenuItem().Checked Then
                                MainForm.GetChart1().Series(StringTable.GetString1809() & i_mm).Points(j - 1).Label = Format(asv_ptpx_rho1(j, 2), StringTable.CachedText470())
                            End If
                        Next
                        MainForm.GetChart1().Series(StringTable.GetString1809() & i_mm).LabelForeColor = Color.FromKnownColor(KnownColor.HotTrack)
                        MainForm.GetChart1().Series(StringTable.GetString1818() & i_mm).Points.AddXY(omggL_norm(1, 2), asv_ptpx_rho3(1, 2))
                        MainForm.GetChart1().Series(StringTable.GetString1818() & i_mm).Points.AddXY(omggL_norm(1, 1), asv_ptpx_rho3(1, 1))
                        MainForm.GetChart1().Series(StringTable.GetString1818() & i_mm).Points.AddXY(omggL_norm(1, 5), asv_ptpx_rho3(1, 5))
                        MainForm.GetChart1().Series(StringTable.GetString1818() & i_mm).Points(0).Label = StringTable.GetString1823()
                        MainForm.GetChart1().Series(StringTable.GetString1818() & i_mm).Points(1).Label = StringTable.GetString1824()
                        MainForm.GetChart1().Series(StringTable.GetString1818() & i_mm).Points(2).Label = StringTable.GetString1825()
                        MainForm.GetChart1().Series(StringTable.GetString1819() & i_mm).Points.AddXY(omggL_norm(1, 2) / (1 - cc_lim / 100), controlHeads(2))
                        MainForm.GetChart1().Series(StringTable.GetString1819() & i_mm).Points.AddXY(omggL_norm(1, 1) / (1 - cc_lim / 100), controlHeads(1))
                        MainForm.GetChart1().Series(StringTable.GetString1819() & i_mm).Points.AddXY(omggL_norm(1, 5) / (1 - cc_lim / 100), controlHeads(5))
                        MainForm.GetChart1().Series(StringTable.GetString1820() & i_mm).Points.AddXY(omggL_norm(7, 2), asv_ptpx_rho3(7, 2))
                        MainForm.GetChart1().Series(StringTable.GetString1820() & i_mm).Points.AddXY(omggL_norm(7, 1), asv_ptpx_rho3(7, 1))
                        MainForm.GetChart1().Series(StringTable.GetString1820() & i_mm).Points.AddXY(omggL_norm(7, 5), asv_ptpx_rho3(7, 5))
                        ' The first control-line point is left without a label.
                        MainForm.GetChart1().Series(StringTable.GetString1819() & i_mm).Points(0).Label = StringTable.EmptyText()
                    End If

                    ' Ten colour bands, each with a colour box and a [low, high) efficiency range
                    ' from two text boxes. A point that falls in overlapping bands takes the
                    ' colour of the last matching band.
                    Dim bandColors(10) As Color
                    Dim bandLimits(10, 2) As Double
                    If MainForm.GetShowContourColorsToolStripMenuItem().Checked And Not MainForm.GetShowIsoPowerMenuItem().Checked Then
                        bandColors(1) = CType(MainForm.GetComboBox1().SelectedValue, Color)
                        bandColors(2) = CType(MainForm.GetComboBox2().SelectedValue, Color)
                        bandColors(3) = CType(MainForm.GetComboBox3().SelectedValue, Color)
                        bandColors(4) = CType(MainForm.GetComboBox4().SelectedValue, Color)
                        bandColors(5) = CType(MainForm.GetComboBox5().SelectedValue, Color)
                        bandColors(6) = CType(MainForm.GetComboBox6().SelectedValue, Color)
                        bandColors(7) = CType(MainForm.GetComboBox7().SelectedValue, Color)
                        bandColors(8) = CType(MainForm.GetComboBox8().SelectedValue, Color)
                        bandColors(9) = CType(MainForm.GetComboBox9().SelectedValue, Color)
                        bandColors(10) = CType(MainForm.GetComboBox10().SelectedValue, Color)
                        bandLimits(1, 1) = CDbl(MainForm.GetTextBox22().Text)
                        bandLimits(2, 1) = CDbl(MainForm.GetTextBox24().Text)
                        bandLimits(3, 1) = CDbl(MainForm.GetTextBox26().Text)
                        bandLimits(4, 1) = CDbl(MainForm.GetTextBox28().Text)
                        bandLimits(5, 1) = CDbl(MainForm.GetTextBox30().Text)
                        bandLimits(6, 1) = CDbl(MainForm.GetTextBox32().Text)
                        bandLimits(7, 1) = CDbl(MainForm.GetTextBox34().Text)
                        bandLimits(8, 1) = CDbl(MainForm.GetTextBox36().Text)
                        bandLimits(9, 1) = CDbl(MainForm.GetTextBox38().Text)
                        bandLimits(10, 1) = CDbl(MainForm.GetTextBox40().Text)
                        bandLimits(1, 2) = CDbl(MainForm.GetTextBox23().Text)
                        bandLimits(2, 2) = CDbl(MainForm.GetTextBox25().Text)
                        bandLimits(3, 2) = CDbl(MainForm.GetTextBox27().Text)
                        bandLimits(4, 2) = CDbl(MainForm.GetTextBox29().Text)
                        bandLimits(5, 2) = CDbl(MainForm.GetTextBox31().Text)
                        bandLimits(6, 2) = CDbl(MainForm.GetTextBox33().Text)
                        bandLimits(7, 2) = CDbl(MainForm.GetTextBox35().Text)
                        bandLimits(8, 2) = CDbl(MainForm.GetTextBox37().Text)
                        bandLimits(9, 2) = CDbl(MainForm.GetTextBox39().Text)
                        bandLimits(10, 2) = CDbl(MainForm.GetTextBox41().Text)
                        ' Points are matched back to grid rows by exact Y equality, which holds
                        ' because they were added straight from headGrid. Any exception, such as a
                        ' step series missing from the chart, ends the colouring silently. The
                        ' work per step is points × N × 10 comparisons.
                        Try
                            w = 0
                            For s As Integer = re_range To m
                                w = w + 1
                                SeriesIndex = s - re_range + 1
                                For Each pt As DataPoint In MainForm.GetChart1().Series(StringTable.GetString1805() & w & i_mm).Points
                                    For r As Integer = 1 To N
                                        If effGrid(r, s) >= bandLimits(1, 1) And effGrid(r, s) < bandLimits(1, 2) AndAlso pt.YValues(0) = headGrid(r, s) Then
                                            pt.Color = bandColors(1)
                                        End If
                                        If effGrid(r, s) >= bandLimits(2, 1) And effGrid(r, s) < bandLimits(2, 2) AndAlso pt.YValues(0) = headGrid(r, s) Then
                                            pt.Color = bandColors(2)
                                        End If
                                        If effGrid(r, s) >= bandLimits(3, 1) And effGrid(r, s) < bandLimits(3, 2) AndAlso pt.YValues(0) = headGrid(r, s) Then
                                            pt.Color = bandColors(3)
                                        End If
                                        If effGrid(r, s) >= bandLimits(4, 1) And effGrid(r, s) < bandLimits(4, 2) AndAlso pt.YValues(0) = headGrid(r, s) Then
                                            pt.Color = bandColors(4)
                                        End If
                                        If effGrid(r, s) >= bandLimits(5, 1) And effGrid(r, s) < bandLimits(5, 2) AndAlso pt.YValues(0) = headGrid(r, s) Then
                                            pt.Color = bandColors(5)
                                        End If
                                        If effGrid(r, s) >= bandLimits(6, 1) And effGrid(r, s) < bandLimits(6, 2) AndAlso pt.YValues(0) = headGrid(r, s) Then
                                            pt.Color = bandColors(6)
                                        End If
                                        If effGrid(r, s) >= bandLimits(7, 1) And effGrid(r, s) < bandLimits(7, 2) AndAlso pt.YValues(0) = headGrid(r, s) Then
                                            pt.Color = bandColors(7)
                                        End If
                                        If effGrid(r, s) >= bandLimits(8, 1) And effGrid(r, s) < bandLimits(8, 2) AndAlso pt.YValues(0) = headGrid(r, s) Then
                                            pt.Color = bandColors(8)
                                        End If
                                        If effGrid(r, s) >= bandLimits(9, 1) And effGrid(r, s) < bandLimits(9, 2) AndAlso pt.YValues(0) = headGrid(r, s) Then
                                            pt.Color = bandColors(9)
                                        End If
                                        If effGrid(r, s) >= bandLimits(10, 1) And effGrid(r, s) < bandLimits(10, 2) AndAlso pt.YValues(0) = headGrid(r, s) Then
                                            pt.Color = bandColors(10)
                                        End If
                                    Next
                                Next
                            Next
                        Catch ex As Exception
                        End Try
                    End If

                    MainForm.GetChart1().Series(StringTable.GetString1812() & i_mm).Points.Clear()
                    MainForm.GetChart1().Series(StringTable.GetString1812() & i_mm).ChartType = SeriesChartType.Spline
                    MainForm.GetChart1().Series(StringTable.GetString1812() & i_mm).IsVisibleInLegend = False
                    MainForm.GetChart1().Series(StringTable.GetString1812() & i_mm).BorderWidth = 1
                    MainForm.GetChart1().Series(StringTable.GetString1812() & i_mm).Color = Color.FromKnownColor(KnownColor.HotTrack)
                    MainForm.GetChart1().Series(StringTable.GetString1812() & i_mm).MarkerStyle = MarkerStyle.Square
                    MainForm.GetChart1().Series(StringTable.GetString1812() & i_mm).MarkerSize = 0
                    MainForm.GetChart1().Series(StringTable.GetString1812() & i_mm).Font = New Font(New FontFamily(StringTable.ChartFontName()), 8, FontStyle.Regular)
                    ' Each lower curve is drawn only when the minimum speed equals it or one of
                    ' the lower listed values. A minimum outside these values, such as 35, draws
                    ' none of the 90% to 30% curves.
                    If CDbl(MainForm.GetMinSpeedCbox().Text) = 90 Or CDbl(MainForm.GetMinSpeedCbox().Text) = 80 Or CDbl(MainForm.GetMinSpeedCbox().Text) = 70 Or CDbl(MainForm.GetMinSpeedCbox().Text) = 60 Or CDbl(MainForm.GetMinSpeedCbox().Text) = 50 Or CDbl(MainForm.GetMinSpeedCbox().Text) = 40 Or CDbl(MainForm.GetMinSpeedCbox().Text) = 30 Then
                        For j As Integer = 1 To 7
                            MainForm.GetChart1().Series(StringTable.GetString1812() & i_mm).Points.AddXY(omggL_norm(j, 5), asv_ptpx_rho3(j, 5))
                            If MainForm.GetShowEfficiencyMenuItem().Checked Then
                                MainForm.GetChart1().Series(StringTable.GetString1812() & i_mm).Points(j - 1).Label = Format(asv_ptpx_rho1(j, 5), StringTable.CachedText470())
                            End If
                        Next
                        MainForm.GetChart1().Series(StringTable.GetString1812() & i_mm).LabelForeColor = Color.FromKnownColor(KnownColor.HotTrack)
                    End If

                    MainForm.GetChart1().Series(StringTable.GetString1811() & i_mm).Points.Clear()
                    MainForm.GetChart1().Series(StringTable.GetString1811() & i_mm).ChartType = SeriesChartType.Spline
                    MainForm.GetChart1().Series(StringTable.GetString1811() & i_mm).IsVisibleInLegend = False
                    MainForm.GetChart1().Series(StringTable.GetString1811() & i_mm).BorderWidth = 1
                    MainForm.GetChart1().Series(StringTable.GetString1811() & i_mm).Color = Color.FromKnownColor(KnownColor.HotTrack)
                    MainForm.GetChart1().Series(StringTable.GetString1811() & i_mm).MarkerStyle = MarkerStyle.Square
                    MainForm.GetChart1().Series(StringTable.GetString1811() & i_mm).MarkerSize = 0
                    MainForm.GetChart1().Series(StringTable.GetString1811() & i_mm).Font = New Font(New FontFamily(StringTable.ChartFontName()), 8, FontStyle.Regular)
                    If CDbl(MainForm.GetMinSpeedCbox().Text) = 80 Or CDbl(MainForm.GetMinSpeedCbox().Text) = 70 Or CDbl(MainForm.GetMinSpeedCbox().Text) = 60 Or CDbl(MainForm.GetMinSpeedCbox().Text) = 50 Or CDbl(MainForm.GetMinSpeedCbox().Text) = 40 Or CDbl(MainForm.GetMinSpeedCbox().Text) = 30 Then
                        For j As Integer = 1 To 7
                            MainForm.GetChart1().Series(StringTable.GetString1811() & i_mm).Points.AddXY(omggL_norm(j, 4), asv_ptpx_rho3(j, 4))
                            If MainForm.GetShowEfficiencyMenuItem().Checked Then
                                MainForm.GetChart1().Series(StringTable.GetString1811() & i_mm).Points(j - 1).Label = Format(asv_ptpx_rho1(j, 4), StringTable.CachedText470())
                            End If
                        Next
                        MainForm.GetChart1().Series(StringTable.GetString1811() & i_mm).LabelForeColor = Color.FromKnownColor(KnownColor.HotTrack)
                        ' Index 3 is free for this label because the 105%, 100% and 90% first
                        ' points were always added earlier whenever this block runs. The 70% to
                        ' 30% blocks follow the same rule with indices 4 to 8.
                        MainForm.GetChart1().Series(StringTable.GetString1818() & i_mm).Points.AddXY(omggL_norm(1, 4), asv_ptpx_rho3(1, 4))
                        MainForm.GetChart1().Series(StringTable.GetString1818() & i_mm).Points(3).Label = StringTable.GetString1826()
                        MainForm.GetChart1().Series(StringTable.GetString1819() & i_mm).Points.AddXY(omggL_norm(1, 4) / (1 - cc_lim / 100), controlHeads(4))
                        MainForm.GetChart1().Series(StringTable.GetString1820() & i_mm).Points.AddXY(omggL_norm(7, 4), asv_ptpx_rho3(7, 4))
                    End If

                    MainForm.GetChart1().Series(StringTable.GetString1810() & i_mm).Points.Clear()
                    MainForm.GetChart1().Series(StringTable.GetString1810() & i_mm).ChartType = SeriesChartType.Spline
                    MainForm.GetChart1().Series(StringTable.GetString1810() & i_mm).IsVisibleInLegend = False
                    MainForm.GetChart1().Series(StringTable.GetString1810() & i_mm).BorderWidth = 1
                    MainForm.GetChart1().Series(StringTable.GetString1810() & i_mm).Color = Color.FromKnownColor(KnownColor.HotTrack)
                    MainForm.GetChart1().Series(StringTable.GetString1810() & i_mm).MarkerStyle = MarkerStyle.Square
                    MainForm.GetChart1().Series(StringTable.GetString1810() & i_mm).MarkerSize = 0
                    MainForm.GetChart1().Series(StringTable.GetString1810() & i_mm).Font = New Font(New FontFamily(StringTable.ChartFontName()), 8, FontStyle.Regular)
                    If CDbl(MainForm.GetMinSpeedCbox().Text) = 70 Or CDbl(MainForm.GetMinSpeedCbox().Text) = 60 Or CDbl(MainForm.GetMinSpeedCbox().Text) = 50 Or CDbl(MainForm.GetMinSpeedCbox().Text) = 40 Or CDbl(MainForm.GetMinSpeedCbox().Text) = 30 Then
                        For j As Integer = 1 To 7
                            MainForm.GetChart1().Series(StringTable.GetString1810() & i_mm).Points.AddXY(omggL_norm(j, 3), asv_ptpx_rho3(j, 3))
                            If MainForm.GetShowEfficiencyMenuItem().Checked Then
                                MainForm.GetChart1().Series(StringTable.GetString1810() & i_mm).Points(j - 1).Label = Format(asv_ptpx_rho1(j, 3), StringTable.CachedText470())
                            End If
                        Next
                        MainForm.GetChart1().Series(StringTable.GetString1810() & i_mm).LabelForeColor = Color.FromKnownColor(KnownColor.HotTrack)
                        MainForm.GetChart1().Series(StringTable.GetString1818() & i_mm).Points.AddXY(omggL_norm(1, 3), asv_ptpx_rho3(1, 3))
                        MainForm.GetChart1().Series(StringTable.GetString1818() & i_mm).Points(4).Label = StringTable.GetString1626()
                        MainForm.GetChart1().Series(StringTable.GetString1819() & i_mm).Points.AddXY(omggL_norm(1, 3) / (1 - cc_lim / 100), controlHeads(3))
                        MainForm.GetChart1().Series(StringTable.GetString1820() & i_mm).Points.AddXY(omggL_norm(7, 3), asv_ptpx_rho3(7, 3))
                    End If

                    MainForm.GetChart1().Series(StringTable.GetString1813() & i_mm).Points.Clear()
                    MainForm.GetChart1().Series(StringTable.GetString1813() & i_mm).ChartType = SeriesChartType.Spline
                    MainForm.GetChart1().Series(StringTable.GetString1813() & i_mm).IsVisibleInLegend = False
                    MainForm.GetChart1().Series(StringTable.GetString1813() & i_mm).BorderWidth = 1
                    MainForm.GetChart1().Series(StringTable.GetString1813() & i_mm).Color = Color.FromKnownColor(KnownColor.HotTrack)
                    MainForm.GetChart1().Series(StringTable.GetString1813() & i_mm).MarkerStyle = MarkerStyle.Square
                    MainForm.GetChart1().Series(StringTable.GetString1813() & i_mm).MarkerSize = 0
                    MainForm.GetChart1().Series(StringTable.GetString1813() & i_mm).Font = New Font(New FontFamily(StringTable.ChartFontName()), 8, FontStyle.Regular)
                    If CDbl(MainForm.GetMinSpeedCbox().Text) = 60 Or CDbl(MainForm.GetMinSpeedCbox().Text) = 50 Or CDbl(MainForm.GetMinSpeedCbox().Text) = 40 Or CDbl(MainForm.GetMinSpeedCbox().Text) = 30 Then
                        For j As Integer = 1 To 7
                            MainForm.GetChart1().Series(StringTable.GetString1813() & i_mm).Points.AddXY(omggL_norm(j, 6), asv_ptpx_rho3(j, 6))
                            If MainForm.GetShowEfficiencyMenuItem().Checked Then
                                MainForm.GetChart1().Series(StringTable.GetString1813() & i_mm).Points(j - 1).Label = Format(asv_ptpx_rho1(j, 6), StringTable.CachedText470())
                            End If
                        Next
                        MainForm.GetChart1().Series(StringTable.GetString1813() & i_mm).LabelForeColor = Color.FromKnownColor(KnownColor.HotTrack)
                        MainForm.GetChart1().Series(StringTable.GetString1818() & i_mm).Points.AddXY(omggL_norm(1, 6), asv_ptpx_rho3(1, 6))
                        MainForm.GetChart1().Series(StringTable.GetString1818() & i_mm).Points(5).Label = StringTable.GetString1624()
                        MainForm.GetChart1().Series(StringTable.GetString1819() & i_mm).Points.AddXY(omggL_norm(1, 6) / (1 - cc_lim / 100), controlHeads(6))
                        MainForm.GetChart1().Series(StringTable.GetString1820() & i_mm).Points.AddXY(omggL_norm(7, 6), asv_ptpx_rho3(7, 6))
                    End If

                    MainForm.GetChart1().Series(StringTable.GetString1814() & i_mm).Points.Clear()
                    MainForm.GetChart1().Series(StringTable.GetString1814() & i_mm).ChartType = SeriesChartType.Spline
                    MainForm.GetChart1().Series(StringTable.GetString1814() & i_mm).IsVisibleInLegend = False
                    MainForm.GetChart1().Series(StringTable.GetString1814() & i_mm).BorderWidth = 1
                    MainForm.GetChart1().Series(StringTable.GetString1814() & i_mm).Color = Color.FromKnownColor(KnownColor.HotTrack)
                    MainForm.GetChart1().Series(StringTable.GetString1814() & i_mm).MarkerStyle = MarkerStyle.Square
                    MainForm.GetChart1().Series(StringTable.GetString1814() & i_mm).MarkerSize = 0
                    MainForm.GetChart1().Series(StringTable.GetString1814() & i_mm).Font = New Font(New FontFamily(StringTable.ChartFontName()), 8, FontStyle.Regular)
                    If CDbl(MainForm.GetMinSpeedCbox().Text) = 50 Or CDbl(MainForm.GetMinSpeedCbox().Text) = 40 Or CDbl(MainForm.GetMinSpeedCbox().Text) = 30 Then
                        For j As Integer = 1 To 7
                            MainForm.GetChart1().Series(StringTable.GetString1814() & i_mm).Points.AddXY(omggL_norm(j, 7), asv_ptpx_rho3(j, 7))
                            If MainForm.GetShowEfficiencyMenuItem().Checked Then
                                MainForm.GetChart1().Series(StringTable.GetString1814() & i_mm).Points(j - 1).Label = Format(asv_ptpx_rho1(j, 7), StringTable.CachedText470())
                            End If
                        Next
                        MainForm.GetChart1().Series(StringTable.GetString1814() & i_mm).LabelForeColor = Color.FromKnownColor(KnownColor.HotTrack)
                        MainForm.GetChart1().Series(StringTable.GetString1818() & i_mm).Points.AddXY(omggL_norm(1, 7), asv_ptpx_rho3(1, 7))
                        MainForm.GetChart1().Series(StringTable.GetString1818() & i_mm).Points(6).Label = StringTable.GetString1827()
                        MainForm.GetChart1().Series(StringTable.GetString1819() & i_mm).Points.AddXY(omggL_norm(1, 7) / (1 - cc_lim / 100), controlHeads(7))
                        MainForm.GetChart1().Series(StringTable.GetString1820() & i_mm).Points.AddXY(omggL_norm(7, 7), asv_ptpx_rho3(7, 7))
                    End If

                    MainForm.GetChart1().Series(StringTable.GetString1815() & i_mm).Points.Clear()
                    MainForm.GetChart1().Series(StringTable.GetString1815() & i_mm).ChartType = SeriesChartType.Spline
                    MainForm.GetChart1().Series(StringTable.GetString1815() & i_mm).IsVisibleInLegend = False
                    MainForm.GetChart1().Series(StringTable.GetString1815() & i_mm).BorderWidth = 1
                    MainForm.GetChart1().Series(StringTable.GetString1815() & i_mm).Color = Color.FromKnownColor(KnownColor.HotTrack)
                    MainForm.GetChart1().Series(StringTable.GetString1815() & i_mm).MarkerStyle = MarkerStyle.Square
                    MainForm.GetChart1().Series(StringTable.GetString1815() & i_mm).MarkerSize = 0
                    MainForm.GetChart1().Series(StringTable.GetString1815() & i_mm).Font = New Font(New FontFamily(StringTable.ChartFontName()), 8, FontStyle.Regular)
                    If CDbl(MainForm.GetMinSpeedCbox().Text) = 40 Or CDbl(MainForm.GetMinSpeedCbox().Text) = 30 Then
                        For j As Integer = 1 To 7
                            MainForm.GetChart1().Series(StringTable.GetString1815() & i_mm).Points.AddXY(omggL_norm(j, 8), asv_ptpx_rho3(j, 8))
                            If MainForm.GetShowEfficiencyMenuItem().Checked Then
                                MainForm.GetChart1().Series(StringTable.GetString1815() & i_mm).Points(j - 1).Label = Format(asv_ptpx_rho1(j, 8), StringTable.CachedText470())
                            End If
                        Next
                        MainForm.GetChart1().Series(StringTable.GetString1815() & i_mm).LabelForeColor = Color.FromKnownColor(KnownColor.HotTrack)
                        MainForm.GetChart1().Series(StringTable.GetString1818() & i_mm).Points.AddXY(omggL_norm(1, 8), asv_ptpx_rho3(1, 8))
                        MainForm.GetChart1().Series(StringTable.GetString1818() & i_mm).Points(7).Label = StringTable.GetString1828()
                        MainForm.GetChart1().Series(StringTable.GetString1819() & i_mm).Points.AddXY(omggL_norm(1, 8) / (1 - cc_lim / 100), controlHeads(8))
                        MainForm.GetChart1().Series(StringTable.GetString1820() & i_mm).Points.AddXY(omggL_norm(7, 8), asv_ptpx_rho3(7, 8))
                    End If

                    MainForm.GetChart1().Series(StringTable.GetString1816() & i_mm).Points.Clear()
                    MainForm.GetChart1().Series(StringTable.GetString1816() & i_mm).ChartType = SeriesChartType.Spline
                    MainForm.GetChart1().Series(StringTable.GetString1816() & i_mm).IsVisibleInLegend = False
                    MainForm.GetChart1().Series(StringTable.GetString1816() & i_mm).BorderWidth = 1
                    MainForm.GetChart1().Series(StringTable.GetString1816() & i_mm).Color = Color.FromKnownColor(KnownColor.HotTrack)
                    MainForm.GetChart1().Series(StringTable.GetString1816() & i_mm).MarkerStyle = MarkerStyle.Square
                    MainForm.GetChart1().Series(StringTable.GetString1816() & i_mm).MarkerSize = 0
                    MainForm.GetChart1().Series(StringTable.GetString1816() & i_mm).Font = New Font(New FontFamily(StringTable.ChartFontName()), 8, FontStyle.Regular)
                    If CDbl(MainForm.GetMinSpeedCbox().Text) = 30 Then
                        For j As Integer = 1 To 7
                            MainForm.GetChart1().Series(StringTable.GetString1816() & i_mm).Points.AddXY(omggL_norm(j, 9), asv_ptpx_rho3(j, 9))
                            If MainForm.GetShowEfficiencyMenuItem().Checked Then
                                MainForm.GetChart1().Series(StringTable.GetString1816() & i_mm).Points(j - 1).Label = Format(asv_ptpx_rho1(j, 9), StringTable.CachedText470())
                            End If
                        Next
                        MainForm.GetChart1().Series(StringTable.GetString1816() & i_mm).LabelForeColor = Color.FromKnownColor(KnownColor.HotTrack)
                        ' The 30% point is the ninth first point, index 8, since every higher
                        ' curve is also drawn when the minimum is 30.
                        MainForm.GetChart1().Series(StringTable.GetString1818() & i_mm).Points.AddXY(omggL_norm(1, 9), asv_ptpx_rho3(1, 9))
                        MainForm.GetChart1().Series(StringTable.GetString1818() & i_mm).Points(8).Label = StringTable.GetString1829()
                        MainForm.GetChart1().Series(StringTable.GetString1819() & i_mm).Points.AddXY(omggL_norm(1, 9) / (1 - cc_lim / 100), controlHeads(9))
                        MainForm.GetChart1().Series(StringTable.GetString1820() & i_mm).Points.AddXY(omggL_norm(7, 9), asv_ptpx_rho3(7, 9))
                    End If

                    ' The same precedence as the iso test applies, and the inner test requires the
                    ' Cv item. Together, Cv labels are written only when that item is on and the
                    ' slot is selected.
                    If Not MainForm.GetAntisurgeValveCvToolStripMenuItem().Checked OrElse Not (i_mm = 1 And Not MainForm.GetSelectDesign1ChkBox().Checked) AndAlso Not (i_mm = 2 And Not MainForm.GetSelectDesign2ChkBox().Checked) AndAlso Not (i_mm = 3 And Not MainForm.GetSelectDesign3ChkBox().Checked) Then
                        If CDbl(MainForm.GetMinSpeedCbox().Text) <> 100 AndAlso MainForm.GetAntisurgeValveCvToolStripMenuItem().Checked Then
                            ' Points 0 and 6 are the first and last of the seven points, matching
                            ' the k = 1 and k = 7 values used for the Cv calls.
                            MainForm.GetChart1().Series(StringTable.GetString1809() & i_mm).Points(0).Label = StringTable.GetString1830() & Format(cv105Low, StringTable.NumberFormat())
                            MainForm.GetChart1().Series(StringTable.GetString1809() & i_mm).Points(6).Label = StringTable.GetString1830() & Format(cv105High, StringTable.NumberFormat())
                            ' The match-speed curve gets Cv labels only when it is drawn and lies
                            ' above the minimum speed.
                            If Not (CDbl(MainForm.GetMatchSpeedCbox().SelectedItem.ToString) = 100) And CDbl(MainForm.GetMatchSpeedCbox().SelectedItem.ToString) > CDbl(MainForm.GetMinSpeedCbox().SelectedItem.ToString) Then
                                MainForm.GetChart1().Series(StringTable.GetString1817() & i_mm).Points(0).Label = StringTable.GetString1831() & Format(cvMatchLow, StringTable.NumberFormat())
                                MainForm.GetChart1().Series(StringTable.GetString1817() & i_mm).Points(6).Label = StringTable.GetString1832() & Format(cvMatchHigh, StringTable.NumberFormat())
                            End If
                            ' The minimum-speed series is found by a name built from its own
                            ' prefix, the minimum speed text and the slot number.
                            MainForm.GetChart1().Series(StringTable.GetString1833() & MainForm.GetMinSpeedCbox().SelectedItem.ToString & i_mm).Points(0).Label = StringTable.GetString1830() & Format(cvMinSpeedLow, StringTable.NumberFormat())
                            MainForm.GetChart1().Series(StringTable.GetString1833() & MainForm.GetMinSpeedCbox().SelectedItem.ToString & i_mm).Points(6).Label = StringTable.GetString1830() & Format(cvMinSpeedHigh, StringTable.NumberFormat())
                        End If
                    End If
68:
                    ' The design marker is one point at curve point con_CF of the 100% curve.
                    ' AddXY returns that point's index, and dj uses it for the label.
                    MainForm.GetChart1().Series(StringTable.CachedText637() & i_mm).Points.Clear()
                    MainForm.GetChart1().Series(StringTable.CachedText637() & i_mm).ChartType = SeriesChartType.Point
                    MainForm.GetChart1().Series(StringTable.CachedText637() & i_mm).MarkerSize = 8
                    MainForm.GetChart1().Series(StringTable.CachedText637() & i_mm).IsVisibleInLegend = False
                    dj = MainForm.GetChart1().Series(StringTable.CachedText637() & i_mm).Points.AddXY(omggL_norm(con_CF, 1), asv_ptpx_rho3(con_CF, 1))
                    If i_mm = 1 Then
                        ' An adjusted design, meaning either factor is not 1, gets a generic
                        ' numbered label. An unadjusted one shows its combo box text.
                        If Not (CDbl(MainForm.GetAjustFlow100Dsn1Txt().Text) = 1) Or Not (CDbl(MainForm.GetAjustHead100Dsn1Txt().Text) = 1) Then
                            MainForm.GetChart1().Series(StringTable.CachedText637() & i_mm).Points(dj).Label = StringTable.CachedText657() & i_mm
                        Else
                            MainForm.GetChart1().Series(StringTable.CachedText637() & i_mm).Points(dj).Label = MainForm.GetDesign1Cbox().SelectedItem.ToString
                        End If
                    End If
                    If i_mm = 2 Then
                        If Not (CDbl(MainForm.GetAjustFlow100Dsn2Txt().Text) = 1) Or Not (CDbl(MainForm.GetAjustHead100Dsn2Txt().Text) = 1) Then
                            MainForm.GetChart1().Series(StringTable.CachedText637() & i_mm).Points(dj).Label = StringTable.CachedText657() & i_mm
                        Else
                            MainForm.GetChart1().Series(StringTable.CachedText637() & i_mm).Points(dj).Label = MainForm.GetDesign2Cbox().SelectedItem.ToString
                        End If
                    End If
                    If i_mm = 3 Then
                        If Not (CDbl(MainForm.GetAjustFlow100Dsn3Txt().Text) = 1) Or Not (CDbl(MainForm.GetAjustHead100Dsn3Txt().Text) = 1) Then
                            MainForm.GetChart1().Series(StringTable.CachedText637() & i_mm).Points(dj).Label = StringTable.CachedText657() & i_mm
                        Else
                            MainForm.GetChart1().Series(StringTable.CachedText637() & i_mm).Points(dj).Label = MainForm.GetDesign3Cbox().SelectedItem.ToString
                        End If
                    End If
                    ' With a ratio recorded at the full-speed step, the tooltip shows both ratio
                    ' and Cv, and otherwise only the Cv value.
                    If ratioSpeed(con_CF, fullSpeedIndex) <> 0 Then
                        MainForm.GetChart1().Series(StringTable.CachedText637() & i_mm).ToolTip = StringTable.GetString1834() & Format(ratioSpeed(con_CF, fullSpeedIndex), StringTable.RatioFormat()) & StringTable.GetString1835() & Format(cvControl, StringTable.NumberFormat())
                    Else
                        MainForm.GetChart1().Series(StringTable.CachedText637() & i_mm).ToolTip = StringTable.GetString1836() & Format(cvControl, StringTable.NumberFormat())
                    End If
                    MainForm.GetChart1().Series(StringTable.CachedText637() & i_mm).Font = New Font(New FontFamily(StringTable.ChartFontName()), 8, FontStyle.Bold)
                    MainForm.GetChart1().Series(StringTable.CachedText637() & i_mm).LabelForeColor = Color.Black
                    ' The axis maxima use the last point at 105% for X and the first point at 105%
                    ' for Y, whether or not that curve was drawn. They keep the largest value
                    ' across slots.
                    maxDesignFlow = Math.Max(omggL_norm(7, 2), maxDesignFlow)
                    maxDesignHead = Math.Max(asv_ptpx_rho3(1, 2), maxDesignHead)
                End If
40:
            Loop While i_mm < 3

            ' PointOffset returns to 1 after all slots are done.
            PointOffset = 1
            ' Case markers come from grid columns 1 to 10. The loop stops at the first case whose
            ' series does not exist, which happens only if no slot reached the series creation.
            For caseNo As Integer = 1 To 10
                If MainForm.GetChart1().Series.IsUniqueName(StringTable.CachedText636() & caseNo) Then
                    Exit For
                End If
                MainForm.GetChart1().Series(StringTable.CachedText636() & caseNo).Points.Clear()
                MainForm.GetChart1().Series(StringTable.CachedText636() & caseNo).ChartType = SeriesChartType.Point
                MainForm.GetChart1().Series(StringTable.CachedText636() & caseNo).IsVisibleInLegend = False
                MainForm.GetChart1().Series(StringTable.CachedText636() & caseNo).MarkerSize = 8
                Dim casePointIndex(10) As Integer
                ' Row 31 gives the marker's X and row 30 its Y; an empty or zero value in either
                ' row skips the case.
                If MainForm.GetDataGridView1().Item(caseNo, 31).Value <> StringTable.EmptyText() Then
                    Dim caseFlow As Double = CDbl(MainForm.GetDataGridView1().Item(caseNo, 31).Value)
                    If MainForm.GetDataGridView1().Item(caseNo, 30).Value <> StringTable.EmptyText() Then
                        Dim caseHead As Double = CDbl(MainForm.GetDataGridView1().Item(caseNo, 30).Value)
                        If Not (MainForm.GetDataGridView1().Item(caseNo, 31).Value = 0) AndAlso Not (MainForm.GetDataGridView1().Item(caseNo, 30).Value = 0) Then
                            ' A case that is also a design slot's column, with both adjust texts
                            ' equal to StringTable.UnityText(), is skipped because the design
                            ' marker already shows it. These texts are compared as strings, unlike
                            ' the numeric adjust tests elsewhere.
                            If caseNo <> mm(1) + 1 OrElse Not (MainForm.GetAjustHead100Dsn1Txt().Text = StringTable.UnityText() And MainForm.GetAjustFlow100Dsn1Txt().Text = StringTable.UnityText()) Then
                                If caseNo <> mm(2) + 1 OrElse Not (MainForm.GetAjustFlow100Dsn2Txt().Text = StringTable.UnityText() And MainForm.GetAjustHead100Dsn2Txt().Text = StringTable.UnityText()) Then
                                    If caseNo <> mm(3) + 1 OrElse Not (MainForm.GetAjustFlow100Dsn3Txt().Text = StringTable.UnityText() And MainForm.GetAjustHead100Dsn3Txt().Text = StringTable.UnityText()) Then
                                        ' Each case has its own show box, and an unchecked one
                                        ' jumps to label 80, the next case, without adding a
                                        ' point.
                                        If caseNo = 1 Then
                                            If Not MainForm.GetQHCase1ChkBox().Checked Then
                                                GoTo 80
                                            End If
                                            casePointIndex(caseNo) = MainForm.GetChart1().Series(StringTable.CachedText636() & caseNo).Points.AddXY(caseFlow, caseHead)
                                        End If
                                        If caseNo = 2 Then
                                            If Not MainForm.GetQHCase2ChkBox().Checked Then
                                                GoTo 80
                                            End If
                                            casePointIndex(caseNo) = MainForm.GetChart1().Series(StringTable.CachedText636() & caseNo).Points.AddXY(caseFlow, caseHead)
                                        End If
                                        If caseNo = 3 Then
                                            If Not MainForm.GetQHCase3ChkBox().Checked Then
                                                GoTo 80
                                            End If
                                            casePointIndex(caseNo) = MainForm.GetChart1().Series(StringTable.CachedText636() & caseNo).Points.AddXY(caseFlow, caseHead)
                                        End If
                                        If caseNo = 4 Then
                                            If Not MainForm.GetQHCase4ChkBox().Checked Then
                                                GoTo 80
                                            End If
                                            casePointIndex(caseNo) = MainForm.GetChart1().Series(StringTable.CachedText636() & caseNo).Points.AddXY(caseFlow, caseHead)
                                        End If
                                        If caseNo = 5 Then
                                            If Not MainForm.GetQHCase5ChkBox().Checked Then
                                                GoTo 80
                                            End If
                                            casePointIndex(caseNo) = MainForm.GetChart1().Series(StringTable.CachedText636() & caseNo).Points.AddXY(caseFlow, caseHead)
                                        End If
                                        If caseNo = 6 Then
                                            If Not MainForm.GetQHCase6ChkBox().Checked Then
                                                GoTo 80
                                            End If
                                            casePointIndex(caseNo) = MainForm.GetChart1().Series(StringTable.CachedText636() & caseNo).Points.AddXY(caseFlow, caseHead)
                                        End If
                                        If caseNo = 7 Then
                                            If Not MainForm.GetQHCase7ChkBox().Checked Then
                                                GoTo 80
                                            End If
                                            casePointIndex(caseNo) = MainForm.GetChart1().Series(StringTable.CachedText636() & caseNo).Points.AddXY(caseFlow, caseHead)
                                        End If
                                        If caseNo = 8 Then
                                            If Not MainForm.GetQHCase8ChkBox().Checked Then
                                                GoTo 80
                                            End If
                                            casePointIndex(caseNo) = MainForm.GetChart1().Series(StringTable.CachedText636() & caseNo).Points.AddXY(caseFlow, caseHead)
                                        End If
                                        If caseNo = 9 Then
                                            If Not MainForm.GetQHCase9ChkBox().Checked Then
                                                GoTo 80
                                            End If
                                            casePointIndex(caseNo) = MainForm.GetChart1().Series(StringTable.CachedText636() & caseNo).Points.AddXY(caseFlow, caseHead)
                                        End If
                                        If caseNo = 10 Then
                                            If Not MainForm.GetQHCase10ChkBox().Checked Then
                                                GoTo 80
                                            End If
                                            casePointIndex(caseNo) = MainForm.GetChart1().Series(StringTable.CachedText636() & caseNo).Points.AddXY(caseFlow, caseHead)
                                        End If
                                        ' The label comes from row 0 of the case's column, or a
                                        ' default text with the case number when that cell is
                                        ' empty.
                                        Dim lbn(caseNo) As String
                                        If MainForm.GetDataGridView1().Item(caseNo, 0).Value <> StringTable.EmptyText() Then
                                            lbn(caseNo) = MainForm.GetDataGridView1().Item(caseNo, 0).Value
                                        Else
                                            lbn(caseNo) = StringTable.GetString1837() & caseNo
                                        End If
                                        MainForm.GetChart1().Series(StringTable.CachedText636() & caseNo).Points(casePointIndex(caseNo)).Label = lbn(caseNo)
                                        MainForm.GetChart1().Series(StringTable.CachedText636() & caseNo).ToolTip = StringTable.GetString1838()
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
80:
            Next

            MainForm.GetChart1().ChartAreas(0).AxisX.MajorGrid.LineDashStyle = ChartDashStyle.Dot
            MainForm.GetChart1().ChartAreas(0).AxisY.MajorGrid.LineDashStyle = ChartDashStyle.Dash
            With MainForm.GetChart1().ChartAreas(0).AxisX
                .LabelStyle.Format = StringTable.NumberFormat()
                .Title = StringTable.GetString1839()
                .TitleFont = New Font(New FontFamily(StringTable.ChartFontName()), 8, FontStyle.Regular)
            End With
            With MainForm.GetChart1().ChartAreas(0).AxisY
                .LabelStyle.Format = StringTable.CachedText470()
                .Title = StringTable.GetString1840()
                .TitleFont = New Font(New FontFamily(StringTable.ChartFontName()), 8, FontStyle.Regular)
            End With
            ' The maxima scan every data column, including cases whose show box is off, so hidden
            ' cases still widen the axes. A filled but non-numeric cell makes CDbl throw here.
            For col As Integer = 1 To MainForm.GetDataGridView1().Columns.Count - 1
                If MainForm.GetDataGridView1().Item(col, 31).Value <> StringTable.EmptyText() Then
                    maxCaseFlow = Math.Max(CDbl(MainForm.GetDataGridView1().Item(col, 31).Value), maxCaseFlow)
                End If
                If MainForm.GetDataGridView1().Item(col, 30).Value <> StringTable.EmptyText() Then
                    maxCaseHead = Math.Max(CDbl(MainForm.GetDataGridView1().Item(col, 30).Value), maxCaseHead)
                End If
            Next
            axisStepX = 1000
            axisStepY = 10
            ' Each maximum gets 5% headroom plus one step and is rounded to a multiple of the
            ' step. Example: case X 12000 gives 13600, which rounds to 14000, and Y 85 gives
            ' 99.25, which rounds to 100. Math.Round takes halves to the even multiple.
            axisMaxX = Math.Max(maxCaseFlow * 1.05 + axisStepX, maxDesignFlow * 1.05 + axisStepX)
            axisMaxY = Math.Max(maxCaseHead * 1.05 + axisStepY, maxDesignHead * 1.05 + axisStepY)
            MainForm.GetChart1().ChartAreas(0).AxisX.Maximum = Math.Round(axisMaxX / 1 / axisStepX) * axisStepX
            MainForm.GetChart1().ChartAreas(0).AxisY.Maximum = Math.Round(axisMaxY / 1 / axisStepY) * axisStepY
            MainForm.GetChart1().ChartAreas(0).AxisX.Minimum = 0
            MainForm.GetChart1().ChartAreas(0).AxisY.Minimum = 0
            ' Major intervals are one tenth of each rounded maximum and minor intervals half of
            ' that, e.g. 1400 and 700 for an X maximum of 14000.
            axisStepX = Math.Round(axisMaxX / 1 / axisStepX) * axisStepX / 10
            axisStepY = Math.Round(axisMaxY / 1 / axisStepY) * axisStepY / 10
            MainForm.GetChart1().ChartAreas(0).AxisX.Interval = axisStepX
            MainForm.GetChart1().ChartAreas(0).AxisY.Interval = axisStepY
            MainForm.GetChart1().ChartAreas(0).AxisX.MajorTickMark.Interval = axisStepX
            MainForm.GetChart1().ChartAreas(0).AxisY.MajorTickMark.Interval = axisStepY
            MainForm.GetChart1().ChartAreas(0).AxisX.MajorGrid.Interval = axisStepX
            MainForm.GetChart1().ChartAreas(0).AxisY.MajorGrid.Interval = axisStepY
            MainForm.GetChart1().ChartAreas(0).AxisX.MinorTickMark.Interval = axisStepX / 2
            MainForm.GetChart1().ChartAreas(0).AxisY.MinorTickMark.Interval = axisStepY / 2
            MainForm.GetChart1().ChartAreas(0).AxisX.MinorGrid.Interval = axisStepX / 2
            MainForm.GetChart1().ChartAreas(0).AxisY.MinorGrid.Interval = axisStepY / 2

            ' The project label is the text before the first slash, or the whole text when there
            ' is no slash, after a prefix.
            If MainForm.GetPrjRefTxt().Text <> StringTable.CachedText588() Then
                Try
                    projectRef = MainForm.GetPrjRefTxt().Text.Split("/"c)(0)
                Catch ex As Exception
                End Try
                projectRef = StringTable.GetString1841() & projectRef
            Else
                projectRef = StringTable.EmptyText()
            End If
            MainForm.GetChart1().Titles.Clear()
            ' In iso-temperature or Cv mode the title names the selected design. A later checked
            ' select box overrides an earlier one, as in LoadStateRow, and an adjusted design gets
            ' a generic name per slot.
            If (MainForm.GetShowIsoTemperaturesMenuItem().Checked Or MainForm.GetAntisurgeValveCvToolStripMenuItem().Checked) And Not (CDbl(MainForm.GetMinSpeedCbox().Text) = 100) Then
                Dim designName As String = StringTable.EmptyText()
                If MainForm.GetSelectDesign1ChkBox().Checked Then
                    If Not (CDbl(MainForm.GetAjustFlow100Dsn1Txt().Text) = 1) Or Not (CDbl(MainForm.GetAjustHead100Dsn1Txt().Text) = 1) Then
                        designName = StringTable.GetString1842()
                    Else
                        designName = MainForm.GetDesign1Cbox().SelectedItem.ToString
                    End If
                End If
                If MainForm.GetSelectDesign2ChkBox().Checked Then
                    If Not (CDbl(MainForm.GetAjustFlow100Dsn2Txt().Text) = 1) Or Not (CDbl(MainForm.GetAjustHead100Dsn2Txt().Text) = 1) Then
                        designName = StringTable.GetString1843()
                    Else
                        designName = MainForm.GetDesign2Cbox().SelectedItem.ToString
                    End If
                End If
                If MainForm.GetSelectDesign3ChkBox().Checked Then
                    If Not (CDbl(MainForm.GetAjustFlow100Dsn3Txt().Text) = 1) Or Not (CDbl(MainForm.GetAjustHead100Dsn3Txt().Text) = 1) Then
                        designName = StringTable.GetString1844()
                    Else
                        designName = MainForm.GetDesign3Cbox().SelectedItem.ToString
                    End If
                End If
                With MainForm.GetChart1().Titles.Add(StringTable.GetString1845() & designName & StringTable.GetString1846() & projectRef)
                    .Alignment = ContentAlignment.BottomCenter
                    .Position.Height = 3
                    .Position.Width = 100
                End With
            Else
                With MainForm.GetChart1().Titles.Add(StringTable.GetString1847() & projectRef)
                    .Alignment = ContentAlignment.BottomCenter
                    .Position.Height = 3
                    .Position.Width = 100
                End With
            End If
            MainForm.GetChart1().ChartAreas(0).CursorX.AutoScroll = True
            MainForm.GetChart1().ChartAreas(0).CursorY.AutoScroll = True

            If MainForm.GetShowContourColorsToolStripMenuItem().Checked And Not (CDbl(MainForm.GetMinSpeedCbox().SelectedItem.ToString) = 100) Then
                ' The legend and its ten items are added only when no legend of that name exists
                ' yet, so an existing legend keeps the items and ranges it was built with. Items
                ' go to Legends(0), the first legend of the chart.
                If MainForm.GetChart1().Legends.IsUniqueName(StringTable.GetString1848()) Then
                    MainForm.GetChart1().Legends.Add(New Legend(StringTable.GetString1848()))
                    MainForm.GetChart1().Legends(StringTable.GetString1848()).Title = StringTable.GetString1849()
                    MainForm.GetChart1().Legends(StringTable.GetString1848()).BackColor = Color.FromKnownColor(KnownColor.Control)
                    MainForm.GetChart1().Legends(StringTable.GetString1848()).ForeColor = Color.DarkGray
                    MainForm.GetChart1().Legends(StringTable.GetString1848()).TitleForeColor = Color.Black

                    Dim item1 As New LegendItem()
                    item1.ImageStyle = LegendImageStyle.Rectangle
                    item1.Color = CType(MainForm.GetComboBox1().SelectedValue, Color)
                    item1.BorderColor = CType(MainForm.GetComboBox1().SelectedValue, Color)
                    item1.Cells.Add(LegendCellType.SeriesSymbol, StringTable.EmptyText(), ContentAlignment.MiddleCenter)
                    item1.Cells.Add(LegendCellType.Text, CDbl(MainForm.GetTextBox22().Text) & StringTable.GetString1850() & CDbl(MainForm.GetTextBox23().Text) & StringTable.GetString1822(), ContentAlignment.MiddleLeft)
                    MainForm.GetChart1().Legends(0).CustomItems.Add(item1)

                    Dim item2 As New LegendItem()
                    item2.ImageStyle = LegendImageStyle.Rectangle
                    item2.Color = CType(MainForm.GetComboBox2().SelectedValue, Color)
                    item2.BorderColor = CType(MainForm.GetComboBox2().SelectedValue, Color)
                    item2.Cells.Add(LegendCellType.SeriesSymbol, StringTable.EmptyText(), ContentAlignment.MiddleCenter)
                    item2.Cells.Add(LegendCellType.Text, CDbl(MainForm.GetTextBox24().Text) & StringTable.GetString1850() & CDbl(MainForm.GetTextBox25().Text) & StringTable.GetString1822(), ContentAlignment.MiddleLeft)
                    MainForm.GetChart1().Legends(0).CustomItems.Add(item2)

                    Dim item3 As New LegendItem()
                    item3.ImageStyle = LegendImageStyle.Rectangle
                    item3.Color = CType(MainForm.GetComboBox3().SelectedValue, Color)
                    item3.BorderColor = CType(MainForm.GetComboBox3().SelectedValue, Color)
                    item3.Cells.Add(LegendCellType.SeriesSymbol, StringTable.EmptyText(), ContentAlignment.MiddleCenter)
                    item3.Cells.Add(LegendCellType.Text, CDbl(MainForm.GetTextBox26().Text) & StringTable.GetString1850() & CDbl(MainForm.GetTextBox27().Text) & StringTable.GetString1822(), ContentAlignment.MiddleLeft)
                    MainForm.GetChart1().Legends(0).CustomItems.Add(item3)

                    Dim item4 As New LegendItem()
                    item4.ImageStyle = LegendImageStyle.Rectangle
                    item4.Color = CType(MainForm.GetComboBox4().SelectedValue, Color)
                    item4.BorderColor = CType(MainForm.GetComboBox4().SelectedValue, Color)
                    item4.Cells.Add(LegendCellType.SeriesSymbol, StringTable.EmptyText(), ContentAlignment.MiddleCenter)
                    item4.Cells.Add(LegendCellType.Text, CDbl(MainForm.GetTextBox28().Text) & StringTable.GetString1850() & CDbl(MainForm.GetTextBox29().Text) & StringTable.GetString1822(), ContentAlignment.MiddleLeft)
                    MainForm.GetChart1().Legends(0).CustomItems.Add(item4)

                    Dim item5 As New LegendItem()
                    item5.ImageStyle = LegendImageStyle.Rectangle
                    item5.Color = CType(MainForm.GetComboBox5().SelectedValue, Color)
                    item5.BorderColor = CType(MainForm.GetComboBox5().SelectedValue, Color)
                    item5.Cells.Add(LegendCellType.SeriesSymbol, StringTable.EmptyText(), ContentAlignment.MiddleCenter)
                    item5.Cells.Add(LegendCellType.Text, CDbl(MainForm.GetTextBox30().Text) & StringTable.GetString1850() & CDbl(MainForm.GetTextBox31().Text) & StringTable.GetString1822(), ContentAlignment.MiddleLeft)
                    MainForm.GetChart1().Legends(0).CustomItems.Add(item5)

                    Dim item6 As New LegendItem()
                    item6.ImageStyle = LegendImageStyle.Rectangle
                    item6.Color = CType(MainForm.GetComboBox6().SelectedValue, Color)
                    item6.BorderColor = CType(MainForm.GetComboBox6().SelectedValue, Color)
                    item6.Cells.Add(LegendCellType.SeriesSymbol, StringTable.EmptyText(), ContentAlignment.MiddleCenter)
                    item6.Cells.Add(LegendCellType.Text, CDbl(MainForm.GetTextBox32().Text) & StringTable.GetString1850() & CDbl(MainForm.GetTextBox33().Text) & StringTable.GetString1822(), ContentAlignment.MiddleLeft)
                    MainForm.GetChart1().Legends(0).CustomItems.Add(item6)

                    Dim item7 As New LegendItem()
                    item7.ImageStyle = LegendImageStyle.Rectangle
                    item7.Color = CType(MainForm.GetComboBox7().SelectedValue, Color)
                    item7.BorderColor = CType(MainForm.GetComboBox7().SelectedValue, Color)
                    item7.Cells.Add(LegendCellType.SeriesSymbol, StringTable.EmptyText(), ContentAlignment.MiddleCenter)
                    item7.Cells.Add(LegendCellType.Text, CDbl(MainForm.GetTextBox34().Text) & StringTable.GetString1850() & CDbl(MainForm.GetTextBox35().Text) & StringTable.GetString1822(), ContentAlignment.MiddleLeft)
                    MainForm.GetChart1().Legends(0).CustomItems.Add(item7)

                    Dim item8 As New LegendItem()
                    item8.ImageStyle = LegendImageStyle.Rectangle
                    item8.Color = CType(MainForm.GetComboBox8().SelectedValue, Color)
                    item8.BorderColor = CType(MainForm.GetComboBox8().SelectedValue, Color)
                    item8.Cells.Add(LegendCellType.SeriesSymbol, StringTable.EmptyText(), ContentAlignment.MiddleCenter)
                    item8.Cells.Add(LegendCellType.Text, CDbl(MainForm.GetTextBox36().Text) & StringTable.GetString1850() & CDbl(MainForm.GetTextBox37().Text) & StringTable.GetString1822(), ContentAlignment.MiddleLeft)
                    MainForm.GetChart1().Legends(0).CustomItems.Add(item8)

                    Dim item9 As New LegendItem()
                    item9.ImageStyle = LegendImageStyle.Rectangle
                    item9.Color = CType(MainForm.GetComboBox9().SelectedValue, Color)
                    item9.BorderColor = CType(MainForm.GetComboBox9().SelectedValue, Color)
                    item9.Cells.Add(LegendCellType.SeriesSymbol, StringTable.EmptyText(), ContentAlignment.MiddleCenter)
                    item9.Cells.Add(LegendCellType.Text, CDbl(MainForm.GetTextBox38().Text) & StringTable.GetString1850() & CDbl(MainForm.GetTextBox39().Text) & StringTable.GetString1822(), ContentAlignment.MiddleLeft)
                    MainForm.GetChart1().Legends(0).CustomItems.Add(item9)

                    Dim item10 As New LegendItem()
                    item10.ImageStyle = LegendImageStyle.Rectangle
                    item10.Color = CType(MainForm.GetComboBox10().SelectedValue, Color)
                    item10.BorderColor = CType(MainForm.GetComboBox10().SelectedValue, Color)
                    item10.Cells.Add(LegendCellType.SeriesSymbol, StringTable.EmptyText(), ContentAlignment.MiddleCenter)
                    item10.Cells.Add(LegendCellType.Text, CDbl(MainForm.GetTextBox40().Text) & StringTable.GetString1850() & CDbl(MainForm.GetTextBox41().Text) & StringTable.GetString1822(), ContentAlignment.MiddleLeft)
                    MainForm.GetChart1().Legends(0).CustomItems.Add(item10)
                End If
            Else
                ' Without contour colours, every legend of the chart is removed.
                MainForm.GetChart1().Legends.Clear()
            End If
30:
        End Sub

        ''' <summary>
        ''' Fills the suction and discharge pressures and temperatures, molar mass and composition
        ''' from the column of the selected design, converted by the unit combo boxes. Failure is
        ''' signalled only through dischargeTemperature = 0. With no grid rows, nothing is written
        ''' and the caller's values stay as they were.
        ''' </summary>
        Public Sub LoadStateRow(ByRef suctionPressure As Double, ByRef dischargePressure As Double, ByRef suctionTemperature As Double, ByRef dischargeTemperature As Double, ByRef molarMass As Double, ByRef composition As Double())
            Dim row As Integer
            Dim auxiliary As Double
            Dim col As Integer
            Dim total As Double
            Dim pressureFactor, tempOffset As Double
            If MainForm.GetDataGridView1().Rows.Count <> 0 Then
                ' The last checked select box decides the row. With none checked, row stays 0 and
                ' column 1 is read.
                If MainForm.GetSelectDesign1ChkBox().Checked Then
                    row = MainForm.GetDesign1Cbox().SelectedIndex
                    If MainForm.GetDesign1Cbox().SelectedItem.ToString = StringTable.CachedText590() Then
                        dischargeTemperature = 0
                        Exit Sub
                    End If
                End If
                If MainForm.GetSelectDesign2ChkBox().Checked Then
                    row = MainForm.GetDesign2Cbox().SelectedIndex
                    If MainForm.GetDesign2Cbox().SelectedItem.ToString = StringTable.CachedText590() Then
                        dischargeTemperature = 0
                        Exit Sub
                    End If
                End If
                If MainForm.GetSelectDesign3ChkBox().Checked Then
                    row = MainForm.GetDesign3Cbox().SelectedIndex
                    If MainForm.GetDesign3Cbox().SelectedItem.ToString = StringTable.CachedText590() Then
                        dischargeTemperature = 0
                        Exit Sub
                    End If
                End If
                col = row + 1
                Dim pressureOffset, gaugeScale, tempScale As Double
                ' A parse failure exits with dischargeTemperature 0, the failure signal the caller
                ' checks.
                Try
                    ' Rows 1 and 2 hold the suction values and rows 4 and 5 the discharge values.
                    ' Rows 8 to 28 hold the 21 composition values, stored at composition(1) to
                    ' composition(21).
                    suctionPressure = CDbl(MainForm.GetDataGridView1().Item(col, 1).Value)
                    suctionTemperature = CDbl(MainForm.GetDataGridView1().Item(col, 2).Value)
                    dischargePressure = CDbl(MainForm.GetDataGridView1().Item(col, 4).Value)
                    dischargeTemperature = CDbl(MainForm.GetDataGridView1().Item(col, 5).Value)
                    For v As Integer = 1 To 21
                        composition(v) = CDbl(MainForm.GetDataGridView1().Item(col, v + 7).Value)
                    Next
                Catch ex As Exception
                    dischargeTemperature = 0
                    Exit Sub
                End Try
                total = 0
                For x As Integer = 1 To 21
                    total += composition(x)
                Next
                ' A composition that sums to 0 skips the molar mass and all unit conversion. The
                ' raw grid values are then returned, and dischargeTemperature is non-zero whenever
                ' row 5 was.
                If total <> 0 Then
                    ' Molx runs once on the values as read and again after they are scaled by 100,
                    ' and molarMass keeps the second result. The caller's array is the same
                    ' object, so it is left scaled by 100.
                    Molx(molarMass, auxiliary, composition(1))
                    For y As Integer = 1 To 21
                        composition(y) = 100 * composition(y)
                    Next
                    Molx(molarMass, auxiliary, composition(1))
                    ' Pressure becomes (value × gaugeScale + pressureOffset) × pressureFactor,
                    ' with one factor per unit index from 0 to 8. An index outside that range
                    ' leaves pressureFactor at 0, so every pressure comes out 0.
                    If MainForm.GetPressureUnitCbox().SelectedIndex = 0 Then
                        pressureFactor = 1
                    End If
                    If MainForm.GetPressureUnitCbox().SelectedIndex = 1 Then
                        pressureFactor = 0.001
                    End If
                    If MainForm.GetPressureUnitCbox().SelectedIndex = 2 Then
                        pressureFactor = 0.101325
                    End If
                    If MainForm.GetPressureUnitCbox().SelectedIndex = 3 Then
                        pressureFactor = 0.1
                    End If
                    pressureOffset = 0
                    If MainForm.GetPressureUnitCbox().SelectedIndex = 4 Then
                        pressureFactor = 0.1
                        pressureOffset = 1.01325
                    End If
                    If MainForm.GetPressureUnitCbox().SelectedIndex = 5 Then
                        pressureFactor = 0.006894757293
                    End If
                    ' gaugeScale multiplies the raw value before the offset is added, and it
                    ' differs from 1 only for indices 6 and 8. Example: index 6 with 100 gives
                    ' (6.8948 + 1.01325) × 0.1 ≈ 0.7908.
                    gaugeScale = 1
                    If MainForm.GetPressureUnitCbox().SelectedIndex = 6 Then
                        gaugeScale = 0.06894757293
                        pressureOffset = 1.01325
                        pressureFactor = 0.1
                    End If
                    If MainForm.GetPressureUnitCbox().SelectedIndex = 7 Then
                        pressureFactor = 0.0980665
                    End If
                    If MainForm.GetPressureUnitCbox().SelectedIndex = 8 Then
                        gaugeScale = 0.980665
                        pressureOffset = 1.01325
                        pressureFactor = 0.1
                    End If
                    ' Temperature becomes (value + tempOffset) × tempScale, the inverse of
                    ' BuildChart's label conversion. Example: index 2 with 100 gives 559.67 × 5 /
                    ' 9 ≈ 310.93.
                    If MainForm.GetTemperatureUnitCbox().SelectedIndex = 0 Then
                        tempOffset = 0
                    End If
                    If MainForm.GetTemperatureUnitCbox().SelectedIndex = 1 Then
                        tempOffset = 273.15
                    End If
                    tempScale = 1
                    If MainForm.GetTemperatureUnitCbox().SelectedIndex = 2 Then
                        tempOffset = 459.67
                        tempScale = 5 / 9
                    End If
                    Try
                        suctionPressure = (suctionPressure * gaugeScale + pressureOffset) * pressureFactor
                        suctionTemperature = (suctionTemperature + tempOffset) * tempScale
                        dischargePressure = (dischargePressure * gaugeScale + pressureOffset) * pressureFactor
                        dischargeTemperature = (dischargeTemperature + tempOffset) * tempScale
                    Catch ex As Exception
                    End Try
                End If
            End If
        End Sub
    End Module
End Namespace
