' Reads pressure, temperature and three percentage inputs from the MaterialService form, derives a
' value from temperature alone with a fixed-coefficient formula, and reports derived values as
' text appended to RichTextBox1 and in per-mode text boxes. Initialize zeroes the counter labels
' Label213 and Label214 and calls Run, whose ProcessPoint produces the first result. It then calls
' PlotSeries, which classifies the point through ClassifyRegion and marks it on Chart2 or Chart3
' over fixed boundary lines. The per-point routines raise CheckBox11 and CheckBox12 and move the
' counters, and the callers read them afterwards to pick their summaries.
Imports QHmap
Imports App.Resources

Namespace Global.App.Calculation
Module Calculator
    Public Const NoText As String = "no"
    ''' <summary>
    ''' Selects the output set. 0 writes to TextBox11, 13, 15, 20, 22, 24, 26, 27 and to marker
    ''' series suffix 1. 1 writes to TextBox12, 14, 16, 19, 21, 23, 25, 28 and to suffix 2. Any
    ''' other value writes to neither set and adds no marker. Run prints a different header for 0
    ''' and for 1.
    ''' </summary>
    Public ViewMode As Integer
    ''' <summary>
    ''' When 0, Run clears RichTextBox1 before writing, and PlotSeries may rebuild the chart series.
    ''' Any other value keeps earlier text, so new output is appended below it, and it also blocks
    ''' the series rebuild.
    ''' </summary>
    Public SkipPlot As Integer
    ''' <summary>
    ''' Compared with the ratio scaled by 10000 (Ta*10000 in ProcessPoint, RD*10000 in PlotSeries).
    ''' Left at its default 0, any positive ratio counts as at or above it. A ratio above 100 gets
    ''' its own message in both routines, whatever this value is.
    ''' </summary>
    Public Threshold As Double
    ''' <summary>
    ''' Form sizes applied by Initialize. The large pair stays only when CheckBox2 is checked and
    ''' Label214 is nonzero after plotting. Every other path ends with the small pair.
    ''' </summary>
    Public LargeHeight As Double = 748
    Public LargeWidth As Double = 1218
    Public SmallHeight As Double = 600
    Public SmallWidth As Double = 517
    ''' <summary>
    ''' Writes the input header, evaluates the single point through ProcessPoint, then appends a
    ''' summary chosen by CheckBox11. Label213 is not reset here; Initialize zeroes it first.
    ''' Calling Run on its own therefore adds to whatever count the label already holds.
    ''' </summary>
    Sub Run()
        'Clear Result
        If SkipPlot = 0 Then Forms2.FormFactory.MaterialService.RichTextBox1.Text = StringTable.p()

        ' Cleared before ProcessPoint so that a check left from an earlier call cannot select the
        ' CheckBox11 summary branch below.
        Forms2.FormFactory.MaterialService.CheckBox11.Checked = False

        ' The ViewMode 0 header echoes TextBox10, TextBox6 to TextBox9 and TextBox5, TextBox4,
        ' TextBox3 as typed. It is appended before ProcessPoint converts any input, so it is
        ' already shown if that conversion throws.
        If ViewMode = 0 Then
            Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.LineBreakText())
            Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1706 + Forms2.FormFactory.MaterialService.TextBox10.Text + StringTable.GetString1707)
            Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.LineBreakText())
            Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.LineBreakText())
            Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1708)
            Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.LineBreakText())
            Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1709 + Forms2.FormFactory.MaterialService.TextBox6.Text + StringTable.LineBreakText())
            Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1710 + Forms2.FormFactory.MaterialService.TextBox7.Text + StringTable.LineBreakText())
            Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1711 + Forms2.FormFactory.MaterialService.TextBox8.Text + StringTable.LineBreakText())
            Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1712 + Forms2.FormFactory.MaterialService.TextBox9.Text + StringTable.LineBreakText())
            Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1713)
            Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1714 + Forms2.FormFactory.MaterialService.TextBox5.Text + StringTable.LineBreakText())
            Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1715 + Forms2.FormFactory.MaterialService.TextBox4.Text + StringTable.LineBreakText())
            Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1716 + Forms2.FormFactory.MaterialService.TextBox3.Text + StringTable.LineBreakText())
            Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.LineBreakText())
            ' CheckBox1 only picks one of two fixed lines here. Its numeric effect is in
            ' PlotSeries and ClassifyRegion, where it sets qlim to 4 instead of 0.
            If Forms2.FormFactory.MaterialService.CheckBox1.Checked = True Then
                Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1717)
            Else
                Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1718)
            End If
            Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.LineBreakText())
            Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.LineBreakText())
            Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1719)
            Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.LineBreakText())
            Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1720())
            Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.LineBreakText())
            Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.LineBreakText())
            Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1721())

        End If
        ' ViewMode 1 prints a shorter header that contains none of the input values.
        If ViewMode = 1 Then
            Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.LineBreakText())
            Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.LineBreakText())
            Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1722())
            Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.LineBreakText())
            Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1723)
            Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.LineBreakText())
            Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.LineBreakText())
            Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1721)

        End If


        Dim pointIndex As Integer

        Dim pointCount As Integer = 0

        ' With bounds 1 To 1 the body runs exactly once, so pointCount ends at 1. The pointIndex
        ' passed in does not change which inputs ProcessPoint reads.
        For pointIndex = 1 To 1 Step +1
            pointCount = pointCount + 1
            ProcessPoint(pointIndex)
        Next

        If pointCount = 0 Then Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1724())
        ' GroupBox3 is re-enabled on every run. It is disabled again below only when ProcessPoint
        ' left Label213 at 0.
        Forms2.FormFactory.MaterialService.GroupBox3.Enabled = True

        ' Label213 counts ProcessPoint calls whose DPM was nonzero, so 0 here means no result was
        ' written. CInt throws on non-numeric label text, which is why Initialize sets the label
        ' to 0 before calling Run. And evaluates both operands, so the CInt runs even when
        ' pointCount is 0.
        If CInt(Forms2.FormFactory.MaterialService.Label213.Text) = 0 And pointCount <> 0 Then
            Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1725())
            Forms2.FormFactory.MaterialService.GroupBox3.Enabled = False
        End If

        ' This summary overwrites what ProcessPoint stored in TextBox26 or TextBox25. CheckBox11
        ' is raised only for a ratio above 100 or strictly above Threshold. A ratio exactly equal
        ' to Threshold therefore ends with GetString1699 here, although ProcessPoint wrote
        ' GetString1700 for it.
        If pointCount <> 0 And CInt(Forms2.FormFactory.MaterialService.Label213.Text) <> 0 Then
            If Forms2.FormFactory.MaterialService.CheckBox11.Checked = True Then
                Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.LineBreakText())
                Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1726)
                Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1727())
                Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1726)
                If ViewMode = 0 Then Forms2.FormFactory.MaterialService.TextBox26.Text = StringTable.GetString1700
                If ViewMode = 1 Then Forms2.FormFactory.MaterialService.TextBox25.Text = StringTable.GetString1700
            End If


            If Forms2.FormFactory.MaterialService.CheckBox11.Checked = False Then
                Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.LineBreakText())
                Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1726)
                Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1728)
                Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1726)


                If ViewMode = 0 Then Forms2.FormFactory.MaterialService.TextBox26.Text = StringTable.GetString1699()
                If ViewMode = 1 Then Forms2.FormFactory.MaterialService.TextBox25.Text = StringTable.GetString1699()
            End If
        End If


    End Sub

    ''' <summary>
    ''' Nothing is written when DPM is zero. Otherwise the routine increments Label213, writes DPM
    ''' and the scaled ratio to RichTextBox1 and to the mode's text boxes, and raises CheckBox11
    ''' when the ratio passes 100 or Threshold. Run reads that checkbox for its summary.
    ''' </summary>
    Sub ProcessPoint(ByRef pointIndex As Integer)

        Dim pressure, temperature, fractionA, fractionF, fractionR, theta As Double

        Dim T1(10) As Double
        Dim DPF, Ta, DPM, coefA, coefB, coefC As Double

        ' Coefficients of the formula below; index 0 stays 0 and is not read. PlotSeries holds an
        ' identical copy, so any change must be made in both places or Run and the plot will
        ' disagree.
        T1(1) = 1167.0521452767
        T1(2) = -724213.16703206
        T1(3) = -17.073846940092
        T1(4) = 12020.82470247
        T1(5) = -3232555.0322333
        T1(6) = 14.91510861353
        T1(7) = -4823.2657361591
        T1(8) = 405113.40542057
        T1(9) = -0.23855557567849
        T1(10) = 650.17534844798

        'BEGIN

        pressure = Forms2.FormFactory.MaterialService.TextBox1.Text

        ' TextBox1 and TextBox2 are converted implicitly to Double. Empty or non-numeric text
        ' throws InvalidCastException before this routine writes anything.
        temperature = Forms2.FormFactory.MaterialService.TextBox2.Text


        ' Percent inputs become fractions: 2 in TextBox3 gives fractionA 0.02, and 10 in TextBox5
        ' gives fractionR 0.1.
        fractionA = Forms2.FormFactory.MaterialService.TextBox3.Text / 100
        fractionF = Forms2.FormFactory.MaterialService.TextBox4.Text / 100
        fractionR = Forms2.FormFactory.MaterialService.TextBox5.Text / 100


        ' theta shifts temperature by T1(9)/(temperature − T1(10)). At temperature 373.15 that
        ' term is about 0.00086, so theta is about 373.15086. A temperature equal to T1(10)
        ' divides by zero and yields an infinite Double rather than an exception.
        theta = temperature + T1(9) / (temperature - T1(10))
        coefA = theta ^ 2 + T1(1) * theta + T1(2)
        coefB = T1(3) * theta ^ 2 + T1(4) * theta + T1(5)
        coefC = T1(6) * theta ^ 2 + T1(7) * theta + T1(8)
        ' DPF is the fourth power of the root 2C/(√(B²−4AC) − B) of the quadratic whose
        ' coefficients are coefA, coefB and coefC. Traced at temperature 373.15: A ≈ −149485, B ≈
        ' −1124363, C ≈ 682111, root ≈ 0.5643, DPF ≈ 0.1014. A negative discriminant makes ^ 0.5
        ' return NaN, which then carries into Ta.
        DPF = (2 * coefC / ((coefB ^ 2 - 4 * coefA * coefC) ^ 0.5 - coefB)) ^ 4
        ' Because fractionR was already divided by 100 and is divided by 100 again here, Ta*10000
        ' equals pressure × TextBox5 ÷ DPF. For example, pressure 0.5 and TextBox5 = 10 with DPF
        ' 0.1014 give Ta ≈ 0.00493, scaled to 49.3.
        Ta = pressure * fractionR / 100 / DPF
        ' DPM equals pressure × TextBox3 ÷ 10. Pressure 0.5 with TextBox3 = 2 gives 0.1.
        DPM = pressure * fractionA * 10

        ' A zero DPM (zero pressure or zero TextBox3) skips all output and leaves Label213
        ' unchanged, which Run then reports as no result. A negative DPM still increments
        ' Label213, but the DPM > 0 guards below leave TextBox26/25 and the DPM value unwritten.
        If DPM <> 0 Then
            Forms2.FormFactory.MaterialService.Label213.Text = CInt(Forms2.FormFactory.MaterialService.Label213.Text) + 1

            ' These two tests split positive DPM at Threshold with >= and <. Exactly one result
            ' string therefore goes to the mode's TextBox26 or TextBox25.
            If Ta * 10000 >= Threshold And DPM > 0 Then
                If ViewMode = 0 Then Forms2.FormFactory.MaterialService.TextBox26.Text = StringTable.GetString1700
                If ViewMode = 1 Then Forms2.FormFactory.MaterialService.TextBox25.Text = StringTable.GetString1700
            End If
            If Ta * 10000 < Threshold And DPM > 0 Then
                If ViewMode = 0 Then Forms2.FormFactory.MaterialService.TextBox26.Text = StringTable.GetString1699
                If ViewMode = 1 Then Forms2.FormFactory.MaterialService.TextBox25.Text = StringTable.GetString1699
            End If
            Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1726)

            If DPM > 0 Then
                ' GetString1730 is the Format$ pattern for DPM. The same formatted text goes to
                ' the log and to TextBox11 or TextBox12.
                Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1729 & Format$(DPM, StringTable.GetString1730) & StringTable.GetString1731)
                If ViewMode = 0 Then Forms2.FormFactory.MaterialService.TextBox11.Text = Format$(DPM, StringTable.GetString1730)
                If ViewMode = 1 Then Forms2.FormFactory.MaterialService.TextBox12.Text = Format$(DPM, StringTable.GetString1730)

            End If

            If Ta * 10000 = 0 Then Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1732)
            ' A ratio above 100 gets its own message and raises CheckBox11 whatever Threshold is.
            ' Otherwise a ratio in (0, Threshold] and one above Threshold get different suffixes,
            ' and only the latter raises CheckBox11. A zero ratio was already given its own line
            ' just above.
            If Ta * 10000 > 100 Then
                Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1733)
                Forms2.FormFactory.MaterialService.CheckBox11.Checked = True
            Else
                If Ta * 10000 > 0 And Ta * 10000 <= Threshold Then Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1734 & Format$((Ta * 10000), StringTable.aI) & StringTable.GetString1735)
                If Ta * 10000 > Threshold Then
                    Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1734 & Format$((Ta * 10000), StringTable.aI) & StringTable.GetString1736)
                    Forms2.FormFactory.MaterialService.CheckBox11.Checked = True
                End If
            End If
            ' The scaled ratio is shown for every nonzero DPM, whichever message branch ran,
            ' formatted with pattern aI.
            If ViewMode = 0 Then Forms2.FormFactory.MaterialService.TextBox22.Text = Format$((Ta * 10000), StringTable.aI)
            If ViewMode = 1 Then Forms2.FormFactory.MaterialService.TextBox21.Text = Format$((Ta * 10000), StringTable.aI)

            ' Moving the caret to the end and scrolling to it keeps the newest lines in view.
            ' Select then gives the box focus.
            Forms2.FormFactory.MaterialService.RichTextBox1.SelectionStart = Len(Forms2.FormFactory.MaterialService.RichTextBox1.Text) : Forms2.FormFactory.MaterialService.RichTextBox1.ScrollToCaret() : Forms2.FormFactory.MaterialService.RichTextBox1.Select()

        End If
    End Sub
    ''' <summary>
    ''' Clears CheckBox12 so the flag reflects only this plot, re-runs PlotSeries once, then clears
    ''' CheckBox13. Unlike Initialize it resets neither counter label nor Run's text. Label214 keeps
    ''' counting from its current value, and that value decides whether PlotSeries rebuilds the
    ''' series.
    ''' </summary>
    Sub ResetSeries()
        Forms2.FormFactory.MaterialService.CheckBox12.Checked = False

        For pointIndex As Integer = 1 To 1 Step +1
            PlotSeries(pointIndex)
        Next
        Forms2.FormFactory.MaterialService.CheckBox13.Checked = False
    End Sub


    ''' <summary>
    ''' Zeroes both counters, runs Run for the first result, then plots the point, sizes the form
    ''' from CheckBox2 and the outcome, appends the second summary and brings the form forward. The
    ''' order matters: PlotSeries compares Label214 with StringTable.BP() to decide on rebuilding
    ''' the series, and Run reads Label213 for its summary.
    ''' </summary>
    Sub Initialize()

        Dim initialCount As Integer

        ' initialCount keeps its default 0, so Label214 starts at 0 just as Label213 does.
        Forms2.FormFactory.MaterialService.Label214.Text = initialCount

        Forms2.FormFactory.MaterialService.Label213.Text = 0

        ' Run comes before the plot, so its text appears first in RichTextBox1 and the plot output
        ' follows it. Its TextBox26/25 value can later be overwritten by PlotSeries.
        Run()

        ' Cleared so that only a flag raised by this PlotSeries call selects the first summary
        ' branch. That call raises it for a ratio at or above Threshold with Flag 2 or 3.
        Forms2.FormFactory.MaterialService.CheckBox12.Checked = False

        Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.LineBreakText())
        Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1737())
        Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.LineBreakText())
        Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1738())
        Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1739)

        Dim pointIndex As Integer

        Dim pointCount As Integer = 0

        ' Runs once, so pointCount is 1 when the checks below are reached.
        For pointIndex = 1 To 1 Step +1
            pointCount = pointCount + 1
            PlotSeries(pointIndex)
        Next

        Forms2.FormFactory.MaterialService.CheckBox13.Checked = False

        ' The large size applies only when CheckBox2 is checked. The later checks can still shrink
        ' the form back to the small size.
        If Forms2.FormFactory.MaterialService.CheckBox2.Checked = False Then
            Forms2.FormFactory.MaterialService.Width = SmallWidth
            Forms2.FormFactory.MaterialService.Height = SmallHeight
        Else
            Forms2.FormFactory.MaterialService.Width = LargeWidth
            Forms2.FormFactory.MaterialService.Height = LargeHeight
        End If

        If pointCount = 0 Then
            Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1724())
            If Forms2.FormFactory.MaterialService.CheckBox2.Checked = False Then
                Forms2.FormFactory.MaterialService.Width = SmallWidth
                Forms2.FormFactory.MaterialService.Height = SmallHeight
            Else
                Forms2.FormFactory.MaterialService.Width = SmallWidth
                Forms2.FormFactory.MaterialService.Height = SmallHeight
            End If

        End If

        ' GroupBox4 and the mode's TextBox15 or TextBox16 are enabled first. They are disabled
        ' below only when nothing was plotted.
        Forms2.FormFactory.MaterialService.GroupBox4.Enabled = True
        If ViewMode = 0 Then Forms2.FormFactory.MaterialService.TextBox15.Enabled = True
        If ViewMode = 1 Then Forms2.FormFactory.MaterialService.TextBox16.Enabled = True
        ' After Initialize zeroed it, Label214 is still 0 only if PlotSeries found DPF zero,
        ' meaning zero pressure or zero TextBox4. The pressure-0.46 shortcut sets it to 1, and the
        ' classified path adds one. The comparison converts the label text implicitly.
        If Forms2.FormFactory.MaterialService.Label214.Text = 0 And pointCount <> 0 Then
            Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1740)
            Forms2.FormFactory.MaterialService.GroupBox4.Enabled = False
            If ViewMode = 0 Then Forms2.FormFactory.MaterialService.TextBox15.Enabled = False
            If ViewMode = 1 Then Forms2.FormFactory.MaterialService.TextBox16.Enabled = False

            If Forms2.FormFactory.MaterialService.CheckBox2.Checked = False Then
                Forms2.FormFactory.MaterialService.Width = SmallWidth
                Forms2.FormFactory.MaterialService.Height = SmallHeight
            Else
                Forms2.FormFactory.MaterialService.Width = SmallWidth
                Forms2.FormFactory.MaterialService.Height = SmallHeight
            End If

        End If

        ' CheckBox12, raised by PlotSeries, selects GetString1741 and GetString1700 for
        ' TextBox27/28; otherwise GetString1742 and GetString1699 are used. After the shortcut
        ' path CheckBox12 stays unchecked, so the second branch applies.
        If pointCount <> 0 And CInt(Forms2.FormFactory.MaterialService.Label214.Text) <> 0 Then
            Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.LineBreakText)
            If Forms2.FormFactory.MaterialService.CheckBox12.Checked = True Then
                Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1726)
                Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1741)
                Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.LineBreakText())
                If ViewMode = 0 Then Forms2.FormFactory.MaterialService.TextBox27.Text = StringTable.GetString1700
                If ViewMode = 1 Then Forms2.FormFactory.MaterialService.TextBox28.Text = StringTable.GetString1700
            End If

            If Forms2.FormFactory.MaterialService.CheckBox12.Checked = False Then
                Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1726)
                Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1742)
                Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.LineBreakText())
                If ViewMode = 0 Then Forms2.FormFactory.MaterialService.TextBox27.Text = StringTable.GetString1699
                If ViewMode = 1 Then Forms2.FormFactory.MaterialService.TextBox28.Text = StringTable.GetString1699
            End If
        End If
        ' Setting TopMost to True and then False raises the form above other windows once without
        ' leaving it pinned there.
        Forms2.FormFactory.MaterialService.Show()
        Forms2.FormFactory.MaterialService.TopMost = True
        Forms2.FormFactory.MaterialService.TopMost = False

    End Sub
    ''' <summary>
    ''' Repeats ProcessPoint's temperature formula and ratio, computes its own DPF from TextBox4,
    ''' and classifies the point with ClassifyRegion. It writes results to text boxes and
    ''' RichTextBox1 and adds a triangle marker at (DPF, GoldP) to Chart2, or to Chart3 below a
    ''' pressure limit. Nothing is classified or plotted when DPF is zero. With CheckBox1 unchecked,
    ''' a pressure of 0.46 or less only fills fixed strings.
    ''' </summary>
    Sub PlotSeries(ByRef pointIndex As Integer)

        Dim pressure, temperature, fractionA, fractionF, fractionR, coefA, coefB, coefC, satPressure As Double

        Dim T1(10) As Double
        Dim DPF, DPA, RD As Double
        Dim str(4) As String

        Dim C2, C3 As String
        Dim theta As Double
        Dim GoldP, qlim As Double

        ' qlim is 4 with CheckBox1 checked and 0 otherwise. Pressure is later compared with
        ' qlim/10, so the Chart3 split sits at pressure 0.4 or at 0. ClassifyRegion derives the
        ' same qlim independently.
        If Forms2.FormFactory.MaterialService.CheckBox1.Checked Then qlim = 4 Else qlim = 0

        GoldP = 0.0

        Dim Flag As Integer


        ' The series are rebuilt only when Label214 equals the number returned by StringTable.BP()
        ' and SkipPlot is 0. Clear also removes marker series added by earlier calls. The by-name
        ' lookups below need the seven boundary series to exist.
        If Forms2.FormFactory.MaterialService.Label214.Text = CInt(StringTable.BP()) And SkipPlot = 0 Then
            Forms2.FormFactory.MaterialService.Chart2.Series.Clear()
            Forms2.FormFactory.MaterialService.Chart3.Series.Clear()
            Forms2.FormFactory.MaterialService.Chart2.Series.Add(StringTable.GetString1743())
            Forms2.FormFactory.MaterialService.Chart2.Series.Add(StringTable.GetString1744())
            Forms2.FormFactory.MaterialService.Chart2.Series.Add(StringTable.GetString1745())
            Forms2.FormFactory.MaterialService.Chart3.Series.Add(StringTable.GetString1746())
            Forms2.FormFactory.MaterialService.Chart3.Series.Add(StringTable.GetString1747())
            Forms2.FormFactory.MaterialService.Chart3.Series.Add(StringTable.GetString1748())
            Forms2.FormFactory.MaterialService.Chart3.Series.Add(StringTable.GetString1749())
        End If

        With Forms2.FormFactory.MaterialService.Chart2.ChartAreas.Item(0).AxisY
            .LabelStyle.Format = StringTable.CachedText470()
            .Title = StringTable.GetString1750
            .TitleFont = New Font(New FontFamily(StringTable.aX()), 7, FontStyle.Regular)
        End With


        With Forms2.FormFactory.MaterialService.Chart3.ChartAreas.Item(0).AxisX
            .Title = StringTable.GetString1678
            .TitleFont = New Font(New FontFamily(StringTable.aX()), 7, FontStyle.Regular)
        End With


        With Forms2.FormFactory.MaterialService.Chart3.ChartAreas.Item(0).AxisY
            .LabelStyle.Format = StringTable.CachedText470()
            .Title = StringTable.GetString1750
            .TitleFont = New Font(New FontFamily(StringTable.aX()), 7, FontStyle.Regular)
        End With

        ' str maps Flag values 0 to 3 onto display strings for F. str(4) stays Nothing, and
        ' ClassifyRegion only assigns 0 to 3.
        C2 = StringTable.GetString1751()
        C3 = StringTable.GetString1752
        str(0) = C2
        str(1) = C3
        str(2) = StringTable.GetString1753
        str(3) = StringTable.GetString1754
        ' Same implicit conversions as ProcessPoint: empty or non-numeric text throws after the
        ' series rebuild and axis titles, but before the axis ranges, boundary lines or any output
        ' are set.
        pressure = Forms2.FormFactory.MaterialService.TextBox1.Text
        temperature = Forms2.FormFactory.MaterialService.TextBox2.Text


        fractionA = Forms2.FormFactory.MaterialService.TextBox3.Text / 100

        fractionF = Forms2.FormFactory.MaterialService.TextBox4.Text / 100
        fractionR = Forms2.FormFactory.MaterialService.TextBox5.Text / 100


        ' Both charts use the same frame: X logarithmic from 1e-4 to 10, Y linear from 2.5 to 6.5
        ' in steps of 1. Boundary points beyond X = 10, such as 100, fall outside the visible
        ' area.
        Forms2.FormFactory.MaterialService.Chart2.ChartAreas.Item(0).AxisX.IsLogarithmic = True
        Forms2.FormFactory.MaterialService.Chart2.ChartAreas.Item(0).AxisY.IsLogarithmic = False

        Forms2.FormFactory.MaterialService.Chart2.ChartAreas.Item(0).AxisX.IsStartedFromZero = False
        Forms2.FormFactory.MaterialService.Chart2.ChartAreas.Item(0).AxisY.IsStartedFromZero = False

        Forms2.FormFactory.MaterialService.Chart2.ChartAreas.Item(0).AxisX.Maximum = 1 * 10 ^ 1
        Forms2.FormFactory.MaterialService.Chart2.ChartAreas.Item(0).AxisX.Minimum = 1 * 10 ^ -4

        Forms2.FormFactory.MaterialService.Chart2.ChartAreas.Item(0).AxisY.Maximum = 6.5
        Forms2.FormFactory.MaterialService.Chart2.ChartAreas.Item(0).AxisY.Minimum = 2.5

        Forms2.FormFactory.MaterialService.Chart2.ChartAreas.Item(0).AxisY.Interval = 1
        Forms2.FormFactory.MaterialService.Chart2.ChartAreas.Item(0).AxisY.MajorTickMark.Interval = 1
        Forms2.FormFactory.MaterialService.Chart2.ChartAreas.Item(0).AxisX.MajorGrid.LineColor = Color.FromArgb(30, 30, 30)

        Forms2.FormFactory.MaterialService.Chart3.ChartAreas.Item(0).AxisX.IsLogarithmic = True
        Forms2.FormFactory.MaterialService.Chart3.ChartAreas.Item(0).AxisY.IsLogarithmic = False

        Forms2.FormFactory.MaterialService.Chart3.ChartAreas.Item(0).AxisX.IsStartedFromZero = False
        Forms2.FormFactory.MaterialService.Chart2.ChartAreas.Item(0).AxisY.IsStartedFromZero = False

        Forms2.FormFactory.MaterialService.Chart3.ChartAreas.Item(0).AxisX.Maximum = 1 * 10 ^ 1
        Forms2.FormFactory.MaterialService.Chart3.ChartAreas.Item(0).AxisX.Minimum = 1 * 10 ^ -4

        Forms2.FormFactory.MaterialService.Chart3.ChartAreas.Item(0).AxisY.Maximum = 6.5
        Forms2.FormFactory.MaterialService.Chart3.ChartAreas.Item(0).AxisY.Minimum = 2.5

        Forms2.FormFactory.MaterialService.Chart3.ChartAreas.Item(0).AxisY.Interval = 1
        Forms2.FormFactory.MaterialService.Chart3.ChartAreas.Item(0).AxisY.MajorTickMark.Interval = 1
        Forms2.FormFactory.MaterialService.Chart3.ChartAreas.Item(0).AxisX.MajorGrid.LineColor = Color.FromArgb(30, 30, 30)

        'Chart Region Graphics

        '****************************************************************************************************************************

        Forms2.FormFactory.MaterialService.Chart2.Series(StringTable.GetString1743).Points.Clear()
        ' First Chart2 boundary, for pressure at or above the limit. It is flat at 3.5 up to X
        ' 0.001, rises one unit per decade to 6.5 at X 1, then stays flat. The rising part follows
        ' ClassifyRegion's line C, which gives 3.5 at 0.001, 4.5 at 0.01 and 6.5 at 1.
        Forms2.FormFactory.MaterialService.Chart2.Series(StringTable.GetString1743).ChartType = DataVisualization.Charting.SeriesChartType.Line
        Forms2.FormFactory.MaterialService.Chart2.Series(StringTable.GetString1743).IsVisibleInLegend = False
        Forms2.FormFactory.MaterialService.Chart2.Series(StringTable.GetString1743).BorderWidth = 1
        Forms2.FormFactory.MaterialService.Chart2.Series(StringTable.GetString1743).Color = Color.Blue
        Forms2.FormFactory.MaterialService.Chart2.Series(StringTable.GetString1743).Points.AddXY(0.0001, 3.5)
        Forms2.FormFactory.MaterialService.Chart2.Series(StringTable.GetString1743).Points.AddXY(0.001, 3.5)
        Forms2.FormFactory.MaterialService.Chart2.Series(StringTable.GetString1743).Points.AddXY(1, 6.5)
        Forms2.FormFactory.MaterialService.Chart2.Series(StringTable.GetString1743).Points.AddXY(10, 6.5)

        Forms2.FormFactory.MaterialService.Chart2.Series(StringTable.GetString1744).Points.Clear()
        ' Second Chart2 boundary. It is flat at 3.5 up to X 0.01, then rises to 5.5 at X 1 along
        ' line D (0.434294481903252 × ln 0.01 + 5.5 = 3.5). Its flat 5.5 part matches the goldP >
        ' 5.5 test used for dpf of 1 or more.
        Forms2.FormFactory.MaterialService.Chart2.Series(StringTable.GetString1744).ChartType = DataVisualization.Charting.SeriesChartType.Line
        Forms2.FormFactory.MaterialService.Chart2.Series(StringTable.GetString1744).IsVisibleInLegend = False
        Forms2.FormFactory.MaterialService.Chart2.Series(StringTable.GetString1744).BorderWidth = 1
        Forms2.FormFactory.MaterialService.Chart2.Series(StringTable.GetString1744).Color = Color.Blue
        Forms2.FormFactory.MaterialService.Chart2.Series(StringTable.GetString1744).Points.AddXY(0.0001, 3.5)
        Forms2.FormFactory.MaterialService.Chart2.Series(StringTable.GetString1744).Points.AddXY(0.01, 3.5)
        Forms2.FormFactory.MaterialService.Chart2.Series(StringTable.GetString1744).Points.AddXY(1, 5.5)
        Forms2.FormFactory.MaterialService.Chart2.Series(StringTable.GetString1744).Points.AddXY(100, 5.5)

        Forms2.FormFactory.MaterialService.Chart2.Series(StringTable.GetString1745).Points.Clear()
        ' The vertical line at X 0.003, from 4 to 6.5, marks ClassifyRegion's dpf < 3e-3 band.
        Forms2.FormFactory.MaterialService.Chart2.Series(StringTable.GetString1745).ChartType = DataVisualization.Charting.SeriesChartType.Line
        Forms2.FormFactory.MaterialService.Chart2.Series(StringTable.GetString1745).IsVisibleInLegend = False
        Forms2.FormFactory.MaterialService.Chart2.Series(StringTable.GetString1745).BorderWidth = 1
        Forms2.FormFactory.MaterialService.Chart2.Series(StringTable.GetString1745).Color = Color.Blue
        Forms2.FormFactory.MaterialService.Chart2.Series(StringTable.GetString1745).Points.AddXY(0.003, 4)
        Forms2.FormFactory.MaterialService.Chart2.Series(StringTable.GetString1745).Points.AddXY(0.003, 6.5)

        '********************************************************************************************************************************************

        Forms2.FormFactory.MaterialService.Chart3.Series(StringTable.GetString1746).Points.Clear()
        ' First Chart3 boundary, for pressure below qlim/10. It is flat at 3.5 up to X 0.1, then
        ' rises to (3, 5). Line A gives 0.434294482 × ln 0.1 + 4.5 = 3.5 at 0.1 and about 4.98 at
        ' dpf 3.
        Forms2.FormFactory.MaterialService.Chart3.Series(StringTable.GetString1746).ChartType = DataVisualization.Charting.SeriesChartType.Line
        Forms2.FormFactory.MaterialService.Chart3.Series(StringTable.GetString1746).IsVisibleInLegend = False
        Forms2.FormFactory.MaterialService.Chart3.Series(StringTable.GetString1746).BorderWidth = 1
        Forms2.FormFactory.MaterialService.Chart3.Series(StringTable.GetString1746).Color = Color.Blue
        Forms2.FormFactory.MaterialService.Chart3.Series(StringTable.GetString1746).Points.AddXY(0.0001, 3.5)
        Forms2.FormFactory.MaterialService.Chart3.Series(StringTable.GetString1746).Points.AddXY(0.1, 3.5)
        Forms2.FormFactory.MaterialService.Chart3.Series(StringTable.GetString1746).Points.AddXY(3, 5)

        Forms2.FormFactory.MaterialService.Chart3.Series(StringTable.GetString1747).Points.Clear()
        ' Follows line B: flat at 3.5 up to X 1, where 0.434294482 × ln 1 + 3.5 = 3.5, then up to
        ' about 3.98 at X 3, drawn as 4.
        Forms2.FormFactory.MaterialService.Chart3.Series(StringTable.GetString1747).ChartType = DataVisualization.Charting.SeriesChartType.Line
        Forms2.FormFactory.MaterialService.Chart3.Series(StringTable.GetString1747).IsVisibleInLegend = False
        Forms2.FormFactory.MaterialService.Chart3.Series(StringTable.GetString1747).BorderWidth = 1
        Forms2.FormFactory.MaterialService.Chart3.Series(StringTable.GetString1747).Color = Color.Blue
        Forms2.FormFactory.MaterialService.Chart3.Series(StringTable.GetString1747).Points.AddXY(0.0001, 3.5)
        Forms2.FormFactory.MaterialService.Chart3.Series(StringTable.GetString1747).Points.AddXY(1, 3.5)
        Forms2.FormFactory.MaterialService.Chart3.Series(StringTable.GetString1747).Points.AddXY(3, 4)

        Forms2.FormFactory.MaterialService.Chart3.Series(StringTable.GetString1748).Points.Clear()
        ' The vertical line at X 0.1 matches the dpf < 0.1 test that yields flag 0 below the
        ' limit.
        Forms2.FormFactory.MaterialService.Chart3.Series(StringTable.GetString1748).ChartType = DataVisualization.Charting.SeriesChartType.Line
        Forms2.FormFactory.MaterialService.Chart3.Series(StringTable.GetString1748).IsVisibleInLegend = False
        Forms2.FormFactory.MaterialService.Chart3.Series(StringTable.GetString1748).BorderWidth = 1
        Forms2.FormFactory.MaterialService.Chart3.Series(StringTable.GetString1748).Color = Color.Blue
        Forms2.FormFactory.MaterialService.Chart3.Series(StringTable.GetString1748).Points.AddXY(0.1, 3.5)
        Forms2.FormFactory.MaterialService.Chart3.Series(StringTable.GetString1748).Points.AddXY(0.1, 6.5)

        Forms2.FormFactory.MaterialService.Chart3.Series(StringTable.GetString1749).Points.Clear()
        ' A vertical line at X 3 spans the full Y range, at the X where the two sloped Chart3
        ' boundaries end.
        Forms2.FormFactory.MaterialService.Chart3.Series(StringTable.GetString1749).ChartType = DataVisualization.Charting.SeriesChartType.Line
        Forms2.FormFactory.MaterialService.Chart3.Series(StringTable.GetString1749).IsVisibleInLegend = False
        Forms2.FormFactory.MaterialService.Chart3.Series(StringTable.GetString1749).BorderWidth = 1
        Forms2.FormFactory.MaterialService.Chart3.Series(StringTable.GetString1749).Color = Color.Blue
        Forms2.FormFactory.MaterialService.Chart3.Series(StringTable.GetString1749).Points.AddXY(3, 2.5)
        Forms2.FormFactory.MaterialService.Chart3.Series(StringTable.GetString1749).Points.AddXY(3, 6.5)


        ' Same ten coefficients as in ProcessPoint. Changing one copy without the other makes
        ' Run's ratio and the plotted ratio disagree.
        T1(1) = 1167.0521452767
        T1(2) = -724213.16703206
        T1(3) = -17.073846940092
        T1(4) = 12020.82470247
        T1(5) = -3232555.0322333
        T1(6) = 14.91510861353
        T1(7) = -4823.2657361591
        T1(8) = 405113.40542057
        T1(9) = -0.23855557567849
        T1(10) = 650.17534844798



        'BEGIN

        theta = temperature + T1(9) / (temperature - T1(10))

        coefA = theta ^ 2 + T1(1) * theta + T1(2)
        coefB = T1(3) * theta ^ 2 + T1(4) * theta + T1(5)
        coefC = T1(6) * theta ^ 2 + T1(7) * theta + T1(8)

        ' Same formula as ProcessPoint's DPF; at temperature 373.15 it gives about 0.1014.
        satPressure = (2 * coefC / ((coefB ^ 2 - 4 * coefA * coefC) ^ 0.5 - coefB)) ^ 4



        ' RD equals ProcessPoint's Ta for the same inputs, so RD*10000 = pressure × TextBox5 ÷
        ' satPressure.
        RD = pressure * fractionR / 100 / satPressure

        ' Here DPF is pressure × TextBox4 ÷ 10, not the temperature-derived value that
        ' ProcessPoint calls DPF. Pressure 0.5 with TextBox4 = 1 gives 0.05.
        DPA = pressure * fractionA * 10
        DPF = pressure * fractionF * 10


        ' A zero DPF skips everything, including the chart visibility update, and leaves Label214
        ' at its current value.
        If DPF <> 0 Then
            If Not (DPA = 0 And DPF = 0) Then

                Dim F As String

                ' Shortcut taken when CheckBox1 is unchecked and pressure is at most 0.46. Only
                ' fixed strings are written, Label214 is forced to 1 rather than incremented, no
                ' marker is added and CheckBox12 is left untouched.
                If Forms2.FormFactory.MaterialService.CheckBox1.Checked = False AndAlso Not (pressure > 0.46) Then

                    If ViewMode = 0 Then Forms2.FormFactory.MaterialService.TextBox20.Text = StringTable.GetString1701()
                    If ViewMode = 0 Then Forms2.FormFactory.MaterialService.TextBox15.Text = StringTable.GetString1701()
                    If ViewMode = 0 Then Forms2.FormFactory.MaterialService.TextBox13.Text = StringTable.GetString1701()
                    If ViewMode = 0 Then Forms2.FormFactory.MaterialService.TextBox24.Text = StringTable.GetString1755
                    If ViewMode = 1 Then Forms2.FormFactory.MaterialService.TextBox19.Text = StringTable.GetString1701()
                    If ViewMode = 1 Then Forms2.FormFactory.MaterialService.TextBox16.Text = StringTable.GetString1701()
                    If ViewMode = 1 Then Forms2.FormFactory.MaterialService.TextBox14.Text = StringTable.GetString1701()
                    If ViewMode = 1 Then Forms2.FormFactory.MaterialService.TextBox23.Text = StringTable.GetString1756()

                    Forms2.FormFactory.MaterialService.Label214.Text = 1

                Else
                    ' GoldP and Flag come back through ByRef. Flag starts at 0 and keeps that
                    ' value on any path that does not assign it.
                    ClassifyRegion(DPA, DPF, temperature, pressure, GoldP, Flag)

                    If RD * 10000 >= Threshold Then
                        ' If returns str(Flag) unless that element is Nothing, in which case it
                        ' falls back to StringTable.p().
                        F = If(str(Flag), StringTable.p())
                    Else
                        F = If(str(Flag), StringTable.p())
                    End If

                    ' False converts to 0 in this comparison, so this is the zero-ratio case. It
                    ' replaces F with GetString1757 and writes GetString1699.
                    If RD * 10000 = False And DPF > 0 Then
                        F = StringTable.GetString1757
                        If ViewMode = 0 Then Forms2.FormFactory.MaterialService.TextBox20.Text = StringTable.GetString1699()
                        If ViewMode = 1 Then Forms2.FormFactory.MaterialService.TextBox19.Text = StringTable.GetString1699()
                    End If


                    ' Together with the zero case above, positive DPF gives TextBox20/19 one
                    ' string for a zero ratio, GetString1758 for (0, Threshold) and GetString1700
                    ' for Threshold and above.
                    If RD * 10000 >= Threshold And DPF > 0 Then
                        If ViewMode = 0 Then Forms2.FormFactory.MaterialService.TextBox20.Text = StringTable.GetString1700()
                        If ViewMode = 1 Then Forms2.FormFactory.MaterialService.TextBox19.Text = StringTable.GetString1700()
                    End If


                    If RD * 10000 > 0 And RD * 10000 < Threshold And DPF > 0 Then
                        If ViewMode = 0 Then Forms2.FormFactory.MaterialService.TextBox20.Text = StringTable.GetString1758
                        If ViewMode = 1 Then Forms2.FormFactory.MaterialService.TextBox19.Text = StringTable.GetString1758
                    End If

                    If RD * 10000 >= Threshold And DPF = 0 And DPA > 0 Then
                        F = StringTable.GetString1759
                        If ViewMode = 0 Then Forms2.FormFactory.MaterialService.TextBox26.Text = StringTable.GetString1700()
                        If ViewMode = 1 Then Forms2.FormFactory.MaterialService.TextBox25.Text = StringTable.GetString1700()
                    End If
                    If RD * 10000 = 0 And DPF = 0 And DPA > 0 Then
                        F = StringTable.GetString1760()
                        If ViewMode = 0 Then Forms2.FormFactory.MaterialService.TextBox26.Text = StringTable.GetString1699()
                        If ViewMode = 1 Then Forms2.FormFactory.MaterialService.TextBox25.Text = StringTable.GetString1699()
                    End If

                    If RD * 10000 > 0 And RD * 10000 < Threshold And DPF = 0 And DPA > 0 Then
                        F = StringTable.GetString1760()
                        If ViewMode = 0 Then Forms2.FormFactory.MaterialService.TextBox26.Text = StringTable.GetString1758()
                        If ViewMode = 1 Then Forms2.FormFactory.MaterialService.TextBox25.Text = StringTable.GetString1758
                    End If

                    ' A positive DPA also sets TextBox26/25 from the ratio, overwriting the value
                    ' Run stored there for a zero ratio or one in (0, Threshold). A ratio at or
                    ' above Threshold leaves Run's value in place.
                    If RD * 10000 > 0 And RD * 10000 < Threshold And DPA > 0 Then
                        If ViewMode = 0 Then Forms2.FormFactory.MaterialService.TextBox26.Text = StringTable.GetString1758
                        If ViewMode = 1 Then Forms2.FormFactory.MaterialService.TextBox25.Text = StringTable.GetString1758
                    End If

                    If RD * 10000 = 0 And DPA > 0 Then
                        If ViewMode = 0 Then Forms2.FormFactory.MaterialService.TextBox26.Text = StringTable.GetString1699()
                        If ViewMode = 1 Then Forms2.FormFactory.MaterialService.TextBox25.Text = StringTable.GetString1699()
                    End If

                    Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.LineBreakText())
                    Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1726)
                    ' DPF and DPA use the same Format$ pattern as ProcessPoint's DPM, and each is
                    ' printed only when positive.
                    If DPF > 0 Then
                        Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1761 & Format$(DPF, StringTable.GetString1730) & StringTable.GetString1731)
                        If ViewMode = 0 Then Forms2.FormFactory.MaterialService.TextBox13.Text = Format$(DPF, StringTable.GetString1730)
                        If ViewMode = 1 Then Forms2.FormFactory.MaterialService.TextBox14.Text = Format$(DPF, StringTable.GetString1730)
                    End If

                    If DPA > 0 Then
                        Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1729 & Format$(DPA, StringTable.GetString1730) & StringTable.GetString1731)
                        If ViewMode = 0 Then Forms2.FormFactory.MaterialService.TextBox11.Text = Format$(DPA, StringTable.GetString1730)
                        If ViewMode = 1 Then Forms2.FormFactory.MaterialService.TextBox12.Text = Format$(DPA, StringTable.GetString1730)
                    End If

                    If RD * 10000 = 0 Then Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1732)

                    ' Same message ladder as ProcessPoint but with GetString1762 above 100 and
                    ' GetString1763 above Threshold. No checkbox is raised here; CheckBox12 is set
                    ' later from the ratio together with Flag.
                    If RD * 10000 > 100 Then
                        Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1762)
                    Else
                        If RD * 10000 > 0 And RD * 10000 <= Threshold Then
                            Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1734 & Format$((RD * 10000), StringTable.aI) & StringTable.GetString1735)
                        End If
                        If RD * 10000 > Threshold Then Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1734 & Format$((RD * 10000), StringTable.aI) & StringTable.GetString1763)
                    End If

                    If ViewMode = 0 Then Forms2.FormFactory.MaterialService.TextBox22.Text = Format$((RD * 10000), StringTable.aI)
                    If ViewMode = 1 Then Forms2.FormFactory.MaterialService.TextBox21.Text = Format$((RD * 10000), StringTable.aI)

                    ' GoldP is printed with its own pattern, GetString1765, and stored in
                    ' TextBox15 or TextBox16. Initialize disables that box when nothing was
                    ' plotted.
                    Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1764 & Format$(GoldP, StringTable.GetString1765) & StringTable.LineBreakText())
                    If ViewMode = 0 Then Forms2.FormFactory.MaterialService.TextBox15.Text = Format$(GoldP, StringTable.GetString1765)
                    If ViewMode = 1 Then Forms2.FormFactory.MaterialService.TextBox16.Text = Format$(GoldP, StringTable.GetString1765)
                    Forms2.FormFactory.MaterialService.RichTextBox1.AppendText(StringTable.GetString1766 & F & StringTable.CachedText497)
                    If ViewMode = 0 Then Forms2.FormFactory.MaterialService.TextBox24.Text = F
                    If ViewMode = 1 Then Forms2.FormFactory.MaterialService.TextBox23.Text = F
                    Forms2.FormFactory.MaterialService.RichTextBox1.SelectionStart = Len(Forms2.FormFactory.MaterialService.RichTextBox1.Text) : Forms2.FormFactory.MaterialService.RichTextBox1.ScrollToCaret() : Forms2.FormFactory.MaterialService.RichTextBox1.Select()

                    ' Label214 counts classified points. After Initialize has zeroed it, one
                    ' classified call leaves it at 1.
                    Forms2.FormFactory.MaterialService.Label214.Text = CInt(Forms2.FormFactory.MaterialService.Label214.Text) + 1

                    Dim PN As Integer = Forms2.FormFactory.MaterialService.Label214.Text

                    Dim PNumeric As Integer

                    PNumeric = PN


                    ' Below qlim/10 the marker goes to Chart3, otherwise to Chart2. With CheckBox1
                    ' unchecked qlim is 0, so any non-negative pressure plots on Chart2.
                    ' ClassifyRegion splits on pressure × 10 < qlim, which is the same boundary.
                    If pressure >= qlim / 10 Then

                        If ViewMode = 0 Then
                            ' The series suffix is 1 for ViewMode 0 and 2 for ViewMode 1, giving
                            ' the two modes' markers distinct names on the same chart.
                            PNumeric = 1

                            Forms2.FormFactory.MaterialService.Chart2.Series.Add(StringTable.CachedText637 & PNumeric)

                            Forms2.FormFactory.MaterialService.Chart2.Series.Item(StringTable.CachedText637 & PNumeric).ChartType = DataVisualization.Charting.SeriesChartType.Point
                            Forms2.FormFactory.MaterialService.Chart2.Series.Item(StringTable.CachedText637 & PNumeric).IsVisibleInLegend = False
                            Forms2.FormFactory.MaterialService.Chart2.Series.Item(StringTable.CachedText637 & PNumeric).Color = Color.Black
                            Forms2.FormFactory.MaterialService.Chart2.Series.Item(StringTable.CachedText637 & PNumeric).MarkerStyle = DataVisualization.Charting.MarkerStyle.Triangle
                            Forms2.FormFactory.MaterialService.Chart2.Series.Item(StringTable.CachedText637 & PNumeric).MarkerSize = 8
                            Forms2.FormFactory.MaterialService.Chart2.Series.Item(StringTable.CachedText637 & PNumeric).Font = New Font(New FontFamily(StringTable.aX()), 7, FontStyle.Regular)
                            ' The single marker sits at (DPF, GoldP), so it is Points(0) below.
                            ' Its label shows the ratio with pattern CO on Chart2 and aI on
                            ' Chart3.
                            Forms2.FormFactory.MaterialService.Chart2.Series.Item(StringTable.CachedText637 & PNumeric).Points.AddXY(DPF, GoldP)

                            Forms2.FormFactory.MaterialService.Chart2.Series.Item(StringTable.CachedText637 & PNumeric).Points(0).Label = StringTable.GetString1767 & Format$(RD * 10000, StringTable.CO) & StringTable.GetString1768

                            'Point coloring
                            Forms2.FormFactory.MaterialService.Chart2.Series.Item(StringTable.CachedText637 & PNumeric).LabelForeColor = Color.Black

                        End If

                        If ViewMode = 1 Then


                            PNumeric = 2
                            Forms2.FormFactory.MaterialService.Chart2.Series.Add(StringTable.CachedText637 & PNumeric)

                            Forms2.FormFactory.MaterialService.Chart2.Series.Item(StringTable.CachedText637 & PNumeric).ChartType = DataVisualization.Charting.SeriesChartType.Point
                            Forms2.FormFactory.MaterialService.Chart2.Series.Item(StringTable.CachedText637 & PNumeric).IsVisibleInLegend = False
                            Forms2.FormFactory.MaterialService.Chart2.Series.Item(StringTable.CachedText637 & PNumeric).Color = Color.Black
                            Forms2.FormFactory.MaterialService.Chart2.Series.Item(StringTable.CachedText637 & PNumeric).MarkerStyle = DataVisualization.Charting.MarkerStyle.Triangle
                            Forms2.FormFactory.MaterialService.Chart2.Series.Item(StringTable.CachedText637 & PNumeric).MarkerSize = 8
                            Forms2.FormFactory.MaterialService.Chart2.Series.Item(StringTable.CachedText637 & PNumeric).Font = New Font(New FontFamily(StringTable.aX()), 7, FontStyle.Regular)
                            Forms2.FormFactory.MaterialService.Chart2.Series.Item(StringTable.CachedText637 & PNumeric).Points.AddXY(DPF, GoldP)
                            Forms2.FormFactory.MaterialService.Chart2.Series.Item(StringTable.CachedText637 & PNumeric).Points(0).Label = StringTable.GetString1769 & Format$(RD * 10000, StringTable.CO) & StringTable.GetString1768

                            'Point coloring
                            Forms2.FormFactory.MaterialService.Chart2.Series.Item(StringTable.CachedText637 & PNumeric).LabelForeColor = Color.Blue
                        End If
                        ' CheckBox12 is raised for a ratio at or above Threshold only when Flag is
                        ' 2 or 3. Initialize reads it for its summary.
                        If RD * 10000 >= Threshold And Flag >= 2 Then

                            Forms2.FormFactory.MaterialService.CheckBox12.Checked = True
                        End If

                    Else


                        If ViewMode = 0 Then
                            PNumeric = 1
                            Forms2.FormFactory.MaterialService.Chart3.Series.Add(StringTable.CachedText637 & PNumeric)

                            Forms2.FormFactory.MaterialService.Chart3.Series.Item(StringTable.CachedText637 & PNumeric).ChartType = DataVisualization.Charting.SeriesChartType.Point
                            Forms2.FormFactory.MaterialService.Chart3.Series.Item(StringTable.CachedText637 & PNumeric).IsVisibleInLegend = False
                            Forms2.FormFactory.MaterialService.Chart3.Series.Item(StringTable.CachedText637 & PNumeric).Color = Color.Black
                            Forms2.FormFactory.MaterialService.Chart3.Series.Item(StringTable.CachedText637 & PNumeric).MarkerStyle = DataVisualization.Charting.MarkerStyle.Triangle
                            Forms2.FormFactory.MaterialService.Chart3.Series.Item(StringTable.CachedText637 & PNumeric).MarkerSize = 8
                            Forms2.FormFactory.MaterialService.Chart3.Series.Item(StringTable.CachedText637 & PNumeric).Font = New Font(New FontFamily(StringTable.aX()), 7, FontStyle.Regular)
                            Forms2.FormFactory.MaterialService.Chart3.Series.Item(StringTable.CachedText637 & PNumeric).Points.AddXY(DPF, GoldP)

                            Forms2.FormFactory.MaterialService.Chart3.Series.Item(StringTable.CachedText637 & PNumeric).Points(0).Label = StringTable.GetString1767 & Format$(RD * 10000, StringTable.aI) & StringTable.GetString1768

                            'Point coloring
                            Forms2.FormFactory.MaterialService.Chart3.Series.Item(StringTable.CachedText637 & PNumeric).LabelForeColor = Color.Black
                        End If


                        If ViewMode = 1 Then
                            PNumeric = 2
                            Forms2.FormFactory.MaterialService.Chart3.Series.Add(StringTable.CachedText637 & PNumeric)

                            Forms2.FormFactory.MaterialService.Chart3.Series.Item(StringTable.CachedText637 & PNumeric).ChartType = DataVisualization.Charting.SeriesChartType.Point
                            Forms2.FormFactory.MaterialService.Chart3.Series.Item(StringTable.CachedText637 & PNumeric).IsVisibleInLegend = False
                            Forms2.FormFactory.MaterialService.Chart3.Series.Item(StringTable.CachedText637 & PNumeric).Color = Color.Black
                            Forms2.FormFactory.MaterialService.Chart3.Series.Item(StringTable.CachedText637 & PNumeric).MarkerStyle = DataVisualization.Charting.MarkerStyle.Triangle
                            Forms2.FormFactory.MaterialService.Chart3.Series.Item(StringTable.CachedText637 & PNumeric).MarkerSize = 8
                            Forms2.FormFactory.MaterialService.Chart3.Series.Item(StringTable.CachedText637 & PNumeric).Font = New Font(New FontFamily(StringTable.aX()), 7, FontStyle.Regular)
                            Forms2.FormFactory.MaterialService.Chart3.Series.Item(StringTable.CachedText637 & PNumeric).Points.AddXY(DPF, GoldP)

                            Forms2.FormFactory.MaterialService.Chart3.Series.Item(StringTable.CachedText637 & PNumeric).Points(0).Label = StringTable.GetString1769 & Format$(RD * 10000, StringTable.aI) & StringTable.GetString1768


                            'Point coloring
                            Forms2.FormFactory.MaterialService.Chart3.Series.Item(StringTable.CachedText637 & PNumeric).LabelForeColor = Color.Blue
                        End If
                        If RD * 10000 >= Threshold And Flag >= 2 Then

                            Forms2.FormFactory.MaterialService.CheckBox12.Checked = True
                        End If
                    End If


                End If

                ' Visibility is updated unless ViewMode is 1, CheckBox1 is unchecked and Chart3 is
                ' already visible; in that case the current layout is kept. The block also runs
                ' after the shortcut path, not only after plotting.
                If ViewMode <> 1 Or Forms2.FormFactory.MaterialService.CheckBox1.Checked Or Not Forms2.FormFactory.MaterialService.Chart3.Visible Then

                    ' With CheckBox1 checked, both charts and the five labels are shown and
                    ' Label218 gets GetString1677. Unchecked, Chart3 and those labels are hidden,
                    ' since any non-negative pressure then plots on Chart2.
                    If Forms2.FormFactory.MaterialService.CheckBox1.Checked = True Then

                        Forms2.FormFactory.MaterialService.Chart2.Visible = True
                        Forms2.FormFactory.MaterialService.Chart3.Visible = True
                        Forms2.FormFactory.MaterialService.Label220.Visible = True
                        Forms2.FormFactory.MaterialService.Label222.Visible = True
                        Forms2.FormFactory.MaterialService.Label224.Visible = True
                        Forms2.FormFactory.MaterialService.Label226.Visible = True
                        Forms2.FormFactory.MaterialService.Label227.Visible = True

                        Forms2.FormFactory.MaterialService.Label218.Text = StringTable.GetString1677()

                    Else

                        Forms2.FormFactory.MaterialService.Chart2.Visible = True
                        Forms2.FormFactory.MaterialService.Chart3.Visible = False
                        Forms2.FormFactory.MaterialService.Label220.Visible = False
                        Forms2.FormFactory.MaterialService.Label222.Visible = False
                        Forms2.FormFactory.MaterialService.Label224.Visible = False
                        Forms2.FormFactory.MaterialService.Label226.Visible = False
                        Forms2.FormFactory.MaterialService.Label227.Visible = False

                        Forms2.FormFactory.MaterialService.Label218.Text = StringTable.GetString1770
                    End If
                End If

            End If
        End If

    End Sub

    ''' <summary>
    ''' Computes goldP from the summed flows and temperature, then sets flag 0 to 3 by comparing
    ''' goldP with boundary lines in ln(dpf). Lines A and B apply when pressure × 10 is below qlim;
    ''' otherwise lines C and D and flat levels apply. Only goldP and flag are written back; the
    ''' other ByRef arguments are only read.
    ''' </summary>
    Sub ClassifyRegion(ByRef dpa As Double, ByRef dpf As Double, ByRef temperature As Double, ByRef pressure As Double, ByRef goldP As Double, ByRef flag As Integer)
        Dim yStart1, yStart2, yEnd1, yEnd2, slope1, slope2, tempLow, tempHigh, tempC, xStart, xEnd, offset, intercept1, intercept2, flowSum, qlim, lineASlope, lineBSlope, lineAConst, lineBConst, lineCSlope, lineDSlope, lineCConst, lineDConst As Double

        If Forms2.FormFactory.MaterialService.CheckBox1.Checked Then qlim = 4 Else qlim = 0
        xStart = 0.01
        xEnd = 100
        yStart1 = 4.9
        yEnd1 = 2.9
        yStart2 = 5
        yEnd2 = 3.1
        offset = 0
        ' Subtracting 273.15 turns kelvin into Celsius: temperature 293.15 gives tempC 20.
        tempC = temperature - 273.15
        ' Qc scales pressure by 10 for comparison with qlim, which is 4 or 0. With CheckBox1
        ' checked, pressure 0.4 is the split.
        Dim Qc As Double = pressure * 10

        'Point Coloring: the slope and the constant term of each boundary line are entered below.
        lineASlope = 0.434294482        'Slope for Line A
        lineAConst = 4.5                'Constant term for Line A

        lineBSlope = 0.434294482        'Slope for Line B
        lineBConst = 3.5                'Constant term for Line B

        lineCSlope = 0.434294481903252      'Same slope as Line A, with more decimal points
        lineCConst = 6.5

        lineDSlope = 0.434294481903252      'Same slope as Line B, with more decimal points
        lineDConst = 5.5

        tempLow = 20
        tempHigh = 100
        ' Each slope is the rise per natural-log unit of x between (0.01, yStart) and (100, yEnd).
        ' slope1 = 2 / (ln 0.01 − ln 100) ≈ −0.21715, and slope2 = 1.9 / −9.21034 ≈ −0.20629.
        slope1 = (yStart1 - yEnd1) / (Math.Log(xStart) - Math.Log(xEnd))
        slope2 = (yStart2 - yEnd2) / (Math.Log(xStart) - Math.Log(xEnd))
        ' The intercepts are the line values at x = 1: intercept1 = 4.9 − (−4.60517)(−0.21715) =
        ' 3.9, and intercept2 = 5 − 0.95 = 4.05.
        intercept1 = yStart1 - Math.Log(xStart) * slope1
        intercept2 = yStart2 - Math.Log(xStart) * slope2
        ' offset is intercept1 at or below 20 °C, intercept2 at or above 100 °C, and linear in
        ' between. At 60 °C it is (20 − 60) × 0.15 / (20 − 100) + 3.9 = 3.975.
        If tempC <= tempLow Then offset = intercept1
        If tempC >= tempHigh Then offset = intercept2
        If tempC > tempLow And tempC < tempHigh Then offset = (tempLow - tempC) * (intercept2 - intercept1) / (tempLow - tempHigh) + intercept1

        '*************************************************************************************************************

        flowSum = dpa + dpf

        ' goldP uses slope1 at every temperature; only the offset moves with temperature. With
        ' offset 3.9, flowSum 1 gives 3.9 and flowSum 0.01 gives 4.9. A flowSum of 0 makes
        ' Math.Log return −Infinity, so goldP becomes +Infinity; a negative sum gives NaN.
        goldP = slope1 * Math.Log(flowSum) + offset
        ' Below the limit, goldP under 3.5 is flag 3 before dpf is examined, and dpf under 0.1 is
        ' flag 0. After that, a goldP above line A is 1, above line B is 2, and anything else is
        ' 3. At dpf 1, line A is 4.5 and line B is 3.5.
        If Qc < qlim Then
            If goldP < 3.5 Then
                flag = 3

            ElseIf dpf < 1 * 10 ^ -1 Then

                flag = 0

            ElseIf goldP > lineASlope * Math.Log(dpf) + lineAConst Then
                flag = 1
            ElseIf goldP > lineBSlope * Math.Log(dpf) + lineBConst Then
                flag = 2
            Else
                flag = 3
            End If

        End If

        ' At or above the limit, each case exits as soon as flag is set, so the dpf bands are
        ' tested from smallest up: below 0.003, below 0.01, below 1, then the flat levels 6.5 and
        ' 5.5.
        If Qc >= qlim Then

            If goldP < 3.5 Then
                flag = 3

                Exit Sub
            End If
            If dpf < 3 * (10 ^ -3) Then
                ' Example: dpf 0.002 gives line C 0.434294481903252 × ln 0.002 + 6.5 ≈ 3.80. Then
                ' goldP 4.0 is flag 0 and goldP 3.6 is flag 2.
                If goldP > lineCSlope * Math.Log(dpf) + lineCConst Then
                    flag = 0
                    Exit Sub
                Else
                    flag = 2
                    Exit Sub
                End If
            End If
            ' Between 0.003 and 0.01 the same line C test yields 1 instead of 0. At dpf 0.005,
            ' line C is about 4.20.
            If dpf < 1 * 10 ^ -2 Then
                If goldP > lineCSlope * Math.Log(dpf) + lineCConst Then
                    flag = 1


                    Exit Sub
                Else
                    flag = 2
                    Exit Sub
                End If
            End If
            ' From 0.01 up to 1 both lines apply. At dpf 0.1 line C is 5.5 and line D is 4.5, so
            ' goldP 5.0 is flag 2 and goldP 4.0 is flag 3.
            If dpf < 1 Then
                If goldP > lineCSlope * Math.Log(dpf) + lineCConst Then
                    flag = 1
                    Exit Sub
                Else
                    If goldP > lineDSlope * Math.Log(dpf) + lineDConst Then
                        flag = 2
                        Exit Sub
                    Else
                        flag = 3
                    End If
                    Exit Sub
                End If
            End If
            ' For dpf of 1 or more, the lines are replaced by their values at dpf 1, which are 6.5
            ' and 5.5. These match the flat segments of the Chart2 boundaries.
            If goldP > 6.5 Then
                flag = 1


                Exit Sub
            End If
            If goldP > 5.5 Then
                flag = 2
                Exit Sub
            End If

            flag = 3

        End If

    End Sub


End Module
End Namespace
