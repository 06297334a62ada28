' Two routines on the main form that turn user input into shown results. ApplyColumnHighlighting
' marks the grid columns picked by three design combo boxes, copies rows 30 and 33 into rows 35
' and 36, and scales the picked columns by each design's head and flow adjust boxes.
' CalculateResults reads a 21-entry composition and the pressure, temperature and flow of state 1
' or 2, converts them with factors chosen by the unit combos, and checks their ranges. It can run
' a stability step, then calls a series of mixture property routines and writes the formatted
' values into that state's panel. It reports err 1 for any rejected input and err 0 for a finished
' run.
Imports App.Resources

Partial Public Class MainForm
    Inherits Form

    ''' <summary>
    ''' Walks grid columns 1 to 10 twice. The first pass gives a light blue header to each column
    ''' picked by any design combo, at selected index + 1, so index 0 picks column 1 and column 0 is
    ''' never touched. Every other column gets the default header, black text in rows 35 and 36, and
    ''' the unscaled rows 30 and 33 copied into them. The second pass scales only the picked
    ''' columns. A combo with no selection (index -1) maps to column 0 and so picks nothing.
    ''' </summary>
    Private Sub ApplyColumnHighlighting()
        ' An empty grid is left as it is. The Item lookups below also assume at least 11 columns
        ' and 37 rows.
        If GetDataGridView1().Rows.Count <> 0 Then
            'sửa lỗi trùng màu với cột D0, phải dùng vòng lặp for
            For i = 1 To 10
                If i = GetDesign1Cbox().SelectedIndex + 1 Or i = GetDesign2Cbox().SelectedIndex + 1 Or i = GetDesign3Cbox().SelectedIndex + 1 Then
                    GetDataGridView1().Columns(i).HeaderCell.Style.BackColor = Color.LightBlue
                Else

                    GetDataGridView1().Columns(i).HeaderCell.Style.BackColor = Color.FromKnownColor(KnownColor.Control)
                    For j = 35 To 36
                        GetDataGridView1().Item(i, j).Style.ForeColor = Color.Black
                    Next
                    ' A column that is no longer picked loses its earlier scaling here. An N/A
                    ' source cell leaves the target row as it was.
                    If GetDataGridView1().Item(i, 30).Value <> StringTable.NotAvailableText Then
                        GetDataGridView1().Item(i, 35).Value = GetDataGridView1().Item(i, 30).Value
                    End If
                    If GetDataGridView1().Item(i, 33).Value <> StringTable.NotAvailableText Then
                        GetDataGridView1().Item(i, 36).Value = GetDataGridView1().Item(i, 33).Value
                    End If

                End If
            Next

            For i = 1 To 10
                ' When two combos pick the same column, each matching block runs in turn. The
                ' later design's factors then overwrite rows 35 and 36 and decide their colour:
                ' design 3 wins over design 2, and design 2 over design 1.
                If i = GetDesign1Cbox().SelectedIndex + 1 Then
                    If GetDataGridView1().Item(i, 30).Value <> StringTable.NotAvailableText AndAlso GetDataGridView1().Item(i, 30).Value <> StringTable.EmptyText() Then
                        ' Scaling always starts from rows 30 and 33, so repeated calls do not
                        ' compound. Example: row 30 = 50 with factor 1.05 gives row 35 = 52.5.
                        ' An empty cell stays empty rather than becoming a number 0 (which the
                        ' text tests of the case rows cannot compare). CDbl throws if the adjust
                        ' box is not numeric.
                        GetDataGridView1().Item(i, 35).Value = GetDataGridView1().Item(i, 30).Value * CDbl(GetAjustHead100Dsn1Txt().Text)
                    End If
                    If GetDataGridView1().Item(i, 33).Value <> StringTable.NotAvailableText AndAlso GetDataGridView1().Item(i, 33).Value <> StringTable.EmptyText() Then
                        GetDataGridView1().Item(i, 36).Value = GetDataGridView1().Item(i, 33).Value * CDbl(GetAjustFlow100Dsn1Txt().Text)
                    End If

                    ' Red marks adjusted values. With a head factor of 1.05 and a flow factor of 1
                    ' the test is true and both rows turn red; only when both factors equal 1 do
                    ' the rows stay black. The colour follows the factors even when the N/A or
                    ' empty checks above skipped the value.
                    If CDbl(GetAjustHead100Dsn1Txt().Text) <> 1 Or CDbl(GetAjustFlow100Dsn1Txt().Text) <> 1 Then
                        For j = 35 To 36
                            GetDataGridView1().Item(i, j).Style.ForeColor = Color.Red
                        Next
                    Else
                        For j = 35 To 36
                            GetDataGridView1().Item(i, j).Style.ForeColor = Color.Black
                        Next
                    End If

                End If

                ' Same steps as design 1, but using the design 2 adjust boxes; design 3 below
                ' follows the same pattern.
                If i = GetDesign2Cbox().SelectedIndex + 1 Then
                    If GetDataGridView1().Item(i, 30).Value <> StringTable.NotAvailableText AndAlso GetDataGridView1().Item(i, 30).Value <> StringTable.EmptyText() Then
                        GetDataGridView1().Item(i, 35).Value = GetDataGridView1().Item(i, 30).Value * CDbl(GetAjustHead100Dsn2Txt().Text)
                    End If
                    If GetDataGridView1().Item(i, 33).Value <> StringTable.NotAvailableText AndAlso GetDataGridView1().Item(i, 33).Value <> StringTable.EmptyText() Then
                        GetDataGridView1().Item(i, 36).Value = GetDataGridView1().Item(i, 33).Value * CDbl(GetAjustFlow100Dsn2Txt().Text)
                    End If

                    If CDbl(GetAjustHead100Dsn2Txt().Text) <> 1 Or CDbl(GetAjustFlow100Dsn2Txt().Text) <> 1 Then
                        For j = 35 To 36
                            GetDataGridView1().Item(i, j).Style.ForeColor = Color.Red
                        Next
                    Else
                        For j = 35 To 36
                            GetDataGridView1().Item(i, j).Style.ForeColor = Color.Black
                        Next
                    End If
                End If

                If i = GetDesign3Cbox().SelectedIndex + 1 Then
                    If GetDataGridView1().Item(i, 30).Value <> StringTable.NotAvailableText AndAlso GetDataGridView1().Item(i, 30).Value <> StringTable.EmptyText() Then
                        GetDataGridView1().Item(i, 35).Value = GetDataGridView1().Item(i, 30).Value * CDbl(GetAjustHead100Dsn3Txt().Text)
                    End If
                    If GetDataGridView1().Item(i, 33).Value <> StringTable.NotAvailableText AndAlso GetDataGridView1().Item(i, 33).Value <> StringTable.EmptyText() Then
                        GetDataGridView1().Item(i, 36).Value = GetDataGridView1().Item(i, 33).Value * CDbl(GetAjustFlow100Dsn3Txt().Text)
                    End If

                    If CDbl(GetAjustHead100Dsn3Txt().Text) <> 1 Or CDbl(GetAjustFlow100Dsn3Txt().Text) <> 1 Then
                        For j = 35 To 36
                            GetDataGridView1().Item(i, j).Style.ForeColor = Color.Red
                        Next
                    Else
                        For j = 35 To 36
                            GetDataGridView1().Item(i, j).Style.ForeColor = Color.Black
                        Next
                    End If
                End If

            Next

        End If

    End Sub

    ''' <summary>
    ''' Computes one gas state and fills its panel. idx 1 reads T1/P1 and fills panel 1; idx 2 reads
    ''' T2/P2 and fills panel 2. Any other idx leaves temperature and pressure at 0 and fills
    ''' neither panel. err is set to 1, after a message, on every early exit, and to 0 only at the
    ''' end.
    ''' </summary>
    Private Sub CalculateResults(ByRef idx As Integer, ByRef err As Integer)
        ' The arrays are used from index 1, so index 0 stays unused. wtin(1) is passed ByRef to
        ' every mixture routine below.
        Dim wtin(21), rhoix(21) As Double
        Dim ent, entro, cpo, cvo, soundwave, isencoefv, isencoeft, jtcoef, inten, gibbs, energyhelm, volrho, compress, frx As Double
        Dim MM, x, s1, s3, s4 As Double
        Dim Do0 As Integer = 1
        Dim mphasex As Integer = 0
10:
        ' Each text is converted implicitly to Double. A box that is not numeric therefore throws
        ' here instead of reporting through err.
        wtin(1) = GetTextBox1().Text
        wtin(2) = GetTextBox2().Text
        wtin(3) = GetTextBox3().Text
        wtin(4) = GetTextBox4().Text
        wtin(5) = GetTextBox5().Text
        wtin(6) = GetTextBox6().Text
        wtin(7) = GetTextBox7().Text
        wtin(8) = GetTextBox8().Text
        wtin(9) = GetTextBox9().Text
        wtin(10) = GetTextBox10().Text
        wtin(11) = GetTextBox11().Text
        wtin(12) = GetTextBox12().Text
        wtin(13) = GetTextBox13().Text
        wtin(14) = GetTextBox14().Text
        wtin(15) = GetTextBox15().Text
        wtin(16) = GetTextBox16().Text
        wtin(17) = GetTextBox17().Text
        wtin(18) = GetTextBox18().Text
        wtin(19) = GetTextBox19().Text
        wtin(20) = GetTextBox20().Text
        wtin(21) = GetTextBox21().Text
        Dim tt As Double
        tt = 0
        Dim kk As Integer
        For kk = 1 To 21
            tt = tt + wtin(kk)
        Next
        ' An all-zero composition leaves no mixture to evaluate, so it is rejected before any unit
        ' work.
        If tt = 0 Then
            MsgBox(StringTable.CachedText564)
            err = 1
            Exit Sub
        End If
        'chuyen sang x ni tuong, don vi mol
        ReduceMixtureMoles(MM, x, wtin(1))
        ' After the first reduction each entry is multiplied by 100 and the mixture is reduced
        ' again. The MM from this second call is the one used by the flow factors and shown as the
        ' molar mass.
        For kk = 1 To 21
            wtin(kk) = 100 * wtin(kk)
        Next

        'molar mass to convert units
        ReduceMixtureMoles(MM, x, wtin(1))

        'nhập P vào
        Dim PRESS1, NHIETDO1 As Double
        If idx = 1 Then NHIETDO1 = T1Txt().Text : PRESS1 = P1Txt().Text
        If idx = 2 Then NHIETDO1 = T2Txt().Text : PRESS1 = P2Txt().Text

        Dim original, s5, PRESS, NHIETDO As Double
        original = FlowTxt().Text

        ' An unset unit combo is forced to its first entry, so each factor below gets a value from
        ' the chosen index.
        If GetPressureUnitCbox().SelectedIndex = -1 Then
            GetPressureUnitCbox().SelectedIndex = 0
        End If
        If GetTemperatureUnitCbox().SelectedIndex = -1 Then
            GetTemperatureUnitCbox().SelectedIndex = 0
        End If
        If GetFlowUnitCbox().SelectedIndex = -1 Then
            GetFlowUnitCbox().SelectedIndex = 0
        End If
        If GetDpUnitCbox().SelectedIndex = -1 Then
            GetDpUnitCbox().SelectedIndex = 0
        End If

        ' Pressure is built as (P * s4 + s3) * s1. For bar(g), index 4, P = 5 gives (5 * 1 +
        ' 1.01325) * 0.1 = 0.601325. An index above 8 leaves s1 at 0, so PRESS becomes 0 and is
        ' rejected below.
        If GetPressureUnitCbox().SelectedIndex = 0 Then
            s1 = 1
        End If
        If GetPressureUnitCbox().SelectedIndex = 1 Then
            s1 = 0.001
        End If
        If GetPressureUnitCbox().SelectedIndex = 2 Then
            s1 = 0.101325
        End If
        If GetPressureUnitCbox().SelectedIndex = 3 Then
            s1 = 0.1
        End If
        'bar(g)
        s3 = 0
        If GetPressureUnitCbox().SelectedIndex = 4 Then
            s1 = 0.1
            s3 = 1.01325
        End If
        If GetPressureUnitCbox().SelectedIndex = 5 Then
            s1 = 0.006894757293
        End If
        'psig
        s4 = 1
        ' For psig, P = 100 gives (100 * 0.06894757293 + 1.01325) * 0.1 = 0.7908007293.
        If GetPressureUnitCbox().SelectedIndex = 6 Then
            s4 = 0.06894757293
            s3 = 1.01325
            s1 = 0.1
        End If
        'kg/cm2
        If GetPressureUnitCbox().SelectedIndex = 7 Then
            s1 = 0.0980665
        End If
        'kgf/cm2
        If GetPressureUnitCbox().SelectedIndex = 8 Then
            s4 = 0.980665
            s3 = 1.01325
            s1 = 0.1
        End If

        ' Temperature is built as (T + s0) * Ts. Celsius 25 gives 298.15; Fahrenheit 77 gives (77
        ' + 459.67) * 5 / 9 = 298.15; Kelvin passes through unchanged.
        Dim s0 As Double
        'kelvin
        If GetTemperatureUnitCbox().SelectedIndex = 0 Then
            s0 = 0
        End If
        'celsius
        If GetTemperatureUnitCbox().SelectedIndex = 1 Then
            s0 = 273.15
        End If
        'fahrenheit
        Dim Ts As Double
        Ts = 1
        If GetTemperatureUnitCbox().SelectedIndex = 2 Then
            s0 = 459.67
            Ts = 5 / 9
        End If


        ' s6 converts the flow text into s5, which is divided by density at the end. Indices 2 to
        ' 5 depend on MM, so both reductions must run first. An index above 6 leaves s6 at 0 and
        ' the flow at 0.
        Dim s6 As Double
        If GetFlowUnitCbox().SelectedIndex = 0 Then
            s6 = 1
        End If
        If GetFlowUnitCbox().SelectedIndex = 1 Then
            s6 = 3600
        End If
        If GetFlowUnitCbox().SelectedIndex = 2 Then
            s6 = MM / 22.414
        End If
        If GetFlowUnitCbox().SelectedIndex = 3 Then
            s6 = 0.94614 * MM / 22.414
        End If
        If GetFlowUnitCbox().SelectedIndex = 4 Then
            s6 = 1.607467 * MM / 22.414
        End If
        If GetFlowUnitCbox().SelectedIndex = 5 Then
            s6 = 1116.296868 * MM / 22.414
        End If
        If GetFlowUnitCbox().SelectedIndex = 6 Then
            s6 = 27.2155422
        End If

        s5 = original * s6
        ' With the orifice option, s5 comes from ComputeFmdResult applied to the raw flow text
        ' instead of original * s6, so the flow unit is ignored. Text that does not convert falls
        ' back to ComputeFmdResult(0).
        If GetOrificeMethSpecifiedChkBox().Checked = True Then
            Dim fmdFlow As Double
            Try
                fmdFlow = FlowTxt().Text
                s5 = ComputeFmdResult(fmdFlow)
            Catch ex As Exception
                fmdFlow = 0
                s5 = ComputeFmdResult(fmdFlow)
            End Try
        End If

        PRESS = (PRESS1 * s4 + s3) * s1
        NHIETDO = (NHIETDO1 + s0) * Ts

        ' The bound is checked on the converted value, so 85 applies in the working unit whatever
        ' unit was entered. The zero test also catches an unassigned pressure factor.
        If PRESS > 85 Or PRESS = 0 Then
            MsgBox(StringTable.CachedText565, , StringTable.CachedText566)
            err = 1 : Exit Sub
        End If

        ' Outside the properties-only mode, the states must rise: P2 above P1 and, unless
        ' efficiency is specified, T2 above T1. These compare the raw texts, so both entries are
        ' in the same unit.
        If Not GetPropOnlySpecifiedChkBox().Checked Then
            If CDbl(P2Txt().Text) <= CDbl(P1Txt().Text) Then
                MsgBox(StringTable.CachedText567, , StringTable.CachedText566)
                err = 1 : Exit Sub
            End If
            If (Not EfficiencySpecifiedChkBox().Checked) Then
                If CDbl(T2Txt().Text) <= CDbl(T1Txt().Text) Then
                    MsgBox(StringTable.CachedText568, , StringTable.CachedText566)
                    err = 1 : Exit Sub
                End If
            End If
        End If
        ' The window of 6 to 700 on the converted temperature is skipped only for state 2 when
        ' efficiency is specified.
        If (Not (EfficiencySpecifiedChkBox().Checked And idx = 2)) Then
            If NHIETDO > 700 Or NHIETDO < 6 Then
                MsgBox(StringTable.CachedText569, , StringTable.CachedText566)
                err = 1 : Exit Sub
            End If
        End If

35:
        ' The stability step sets frx. A zero frx shows a message and, unless the total-percent
        ' box reads -2, blanks both panels with N/A and stops with err = 1. When that box reads
        ' -2, the run goes on. A positive frx runs the two-phase step, whose mphasex = 1 only
        ' shows a warning.
        If GetStabTestSpecifiedChkBox().Checked Then
            stab_step1(PRESS, NHIETDO, frx, wtin(1))
            Do0 = 1

            If frx = 0 Then
                MsgBox(StringTable.CachedText570, , StringTable.CachedText566)
                If GetCalcTotGasPercentTxt().Text <> -2 Then
                    GetCalcTotGasPercentTxt().Text = tt
                    GetCalcMWTxt().Text = StringTable.NotAvailableText
                    GetIntern1Txt().Text = StringTable.NotAvailableText
                    GetEnth1Txt().Text = StringTable.NotAvailableText
                    GetCalcEnth1hpTxt().Text = StringTable.NotAvailableText
                    GetEntrop1Txt().Text = StringTable.NotAvailableText
                    GetHelm1Txt().Text = StringTable.NotAvailableText
                    GetGibbs1Txt().Text = StringTable.NotAvailableText
                    GetKv1Txt().Text = StringTable.NotAvailableText
                    GetKt1Txt().Text = StringTable.NotAvailableText
                    GetJTCoef1Txt().Text = StringTable.NotAvailableText
                    GetCP1Txt().Text = StringTable.NotAvailableText
                    Cv1Txt().Text = StringTable.NotAvailableText
                    Z1Txt().Text = StringTable.NotAvailableText
                    WS1Txt().Text = StringTable.NotAvailableText
                    Rho1Txt().Text = StringTable.NotAvailableText
                    Q1Txt().Text = StringTable.NotAvailableText
                    GetRatio1CpCvTextBox().Text = StringTable.NotAvailableText
                    Intern2Txt().Text = StringTable.NotAvailableText
                    Enth2Txt().Text = StringTable.NotAvailableText
                    GetCalcEnth2hpTxt().Text = StringTable.NotAvailableText
                    Entrop2Txt().Text = StringTable.NotAvailableText
                    Helm2Txt().Text = StringTable.NotAvailableText
                    Gibbs2Txt().Text = StringTable.NotAvailableText
                    Kv2Txt().Text = StringTable.NotAvailableText
                    Kt2Txt().Text = StringTable.NotAvailableText
                    JTCoef2Txt().Text = StringTable.NotAvailableText
                    CP2Txt().Text = StringTable.NotAvailableText
                    Cv2Txt().Text = StringTable.NotAvailableText
                    Z2Txt().Text = StringTable.NotAvailableText
                    WS2Txt().Text = StringTable.NotAvailableText
                    Rho2Txt().Text = StringTable.NotAvailableText
                    Q2Txt().Text = StringTable.NotAvailableText
                    GetRatio2CpCvTextBox().Text = StringTable.NotAvailableText

                    err = 1 : Exit Sub
                End If
            End If
25:         If frx > 0 Then AdvanceTwoPhaseDensity(PRESS, NHIETDO, mphasex, wtin(1))
20:         If mphasex = 1 Then MsgBox(StringTable.CachedText571, , StringTable.CachedText572)
        End If
40:
        ' Each property routine takes the converted pressure and temperature and returns its
        ' result through the third argument.
        CompressibilityDerivativePT(PRESS, NHIETDO, rhoix(Do0), wtin(1))
        DensityFromPT(PRESS, NHIETDO, volrho, wtin(1))
        CompressibilityFromPT(PRESS, NHIETDO, compress, wtin(1))
        EnthalpyFromPT(PRESS, NHIETDO, ent, wtin(1))
        EntropyFromPT(PRESS, NHIETDO, entro, wtin(1))
        IsobaricHeatCapacity(PRESS, NHIETDO, cpo, wtin(1))
        IsochoricHeatCapacity(PRESS, NHIETDO, cvo, wtin(1))
        SpeedOfSound(PRESS, NHIETDO, soundwave, wtin(1))
        VapourIsentropicExponent(PRESS, NHIETDO, isencoefv, wtin(1))
        captotpx(PRESS, NHIETDO, isencoeft, wtin(1))
        JouleThomsonCoefficient(PRESS, NHIETDO, jtcoef, wtin(1))
        InternalEnergy(PRESS, NHIETDO, inten, wtin(1))
        GibbsEnergy(PRESS, NHIETDO, gibbs, wtin(1))
        HelmholtzEnergy(PRESS, NHIETDO, energyhelm, wtin(1))

        ' x is reused here: the value from the reduction is replaced by flow over density. For
        ' example, s5 = 1000 and volrho = 50 give 20.
        x = s5 / volrho

        ' The total shown is the raw sum tt, taken before the 100 scaling.
        GetCalcTotGasPercentTxt().Text = tt

        GetCalcMWTxt().Text = Format(MM, StringTable.CachedText573)
        ' Enthalpy is written twice, in two formats. The cp/cv ratio is computed here from the two
        ' heat capacities rather than by a property routine.
        If idx = 1 Then
            GetIntern1Txt().Text = Format(inten, StringTable.CachedText574)
            GetCalcEnth1hpTxt().Text = Format(ent, StringTable.CachedText575)
            GetEnth1Txt().Text = Format(ent, StringTable.CachedText574)
            GetEntrop1Txt().Text = Format(entro, StringTable.CachedText574)
            GetHelm1Txt().Text = Format(energyhelm, StringTable.CachedText574)
            GetGibbs1Txt().Text = Format(gibbs, StringTable.CachedText574)
            GetKv1Txt().Text = Format(isencoefv, StringTable.CachedText576)
            GetKt1Txt().Text = Format(isencoeft, StringTable.CachedText576)
            GetJTCoef1Txt().Text = Format(jtcoef, StringTable.CachedText576)
            GetCP1Txt().Text = Format(cpo, StringTable.CachedText576)
            Cv1Txt().Text = Format(cvo, StringTable.CachedText576)
            Z1Txt().Text = Format(compress, StringTable.CachedText576)
            WS1Txt().Text = Format(soundwave, StringTable.CachedText574)
            Rho1Txt().Text = Format(volrho, StringTable.CachedText577)
            Q1Txt().Text = Format(x, StringTable.CachedText578)
            GetRatio1CpCvTextBox().Text = Format(cpo / cvo, StringTable.CachedText576)

        End If

        If idx = 2 Then

            Intern2Txt().Text = Format(inten, StringTable.CachedText574)
            GetCalcEnth2hpTxt().Text = Format(ent, StringTable.CachedText575)
            Enth2Txt().Text = Format(ent, StringTable.CachedText574)
            Entrop2Txt().Text = Format(entro, StringTable.CachedText574)
            Helm2Txt().Text = Format(energyhelm, StringTable.CachedText574)
            Gibbs2Txt().Text = Format(gibbs, StringTable.CachedText574)
            Kv2Txt().Text = Format(isencoefv, StringTable.CachedText576)
            Kt2Txt().Text = Format(isencoeft, StringTable.CachedText576)
            JTCoef2Txt().Text = Format(jtcoef, StringTable.CachedText576)
            CP2Txt().Text = Format(cpo, StringTable.CachedText576)
            Cv2Txt().Text = Format(cvo, StringTable.CachedText576)
            Z2Txt().Text = Format(compress, StringTable.CachedText576)
            WS2Txt().Text = Format(soundwave, StringTable.CachedText574)
            Rho2Txt().Text = Format(volrho, StringTable.CachedText577)
            Q2Txt().Text = Format(x, StringTable.CachedText578)
            GetRatio2CpCvTextBox().Text = Format(cpo / cvo, StringTable.CachedText576)
        End If
        ' Reached only when no check stopped the run, so err = 0 means the panel for idx 1 or 2
        ' holds fresh results.
        err = 0
30:
    End Sub


End Class
