' Shows two sets of curve data kept as comma-separated lists in text boxes on
' Forms2.FormFactory.MainForm, edits them in 39 numbered text boxes as values times 100, and plots
' them. Chart1 uses three seven-value groups (boxes 1–21) and Chart2 uses two nine-value groups
' (boxes 22–39). DisplayCoreyFunctions fills the boxes from the main form; DisplayCoreySolutionCp
' and DisplayCoreySolutionGnK read only the boxes, so they must run after the boxes are filled.
' Any edit to boxes 1–39 redraws both charts once every box parses as a number. Button2 writes the
' boxes back divided by 100, and the preset buttons overwrite the main-form lists and refill the
' boxes.
Imports System.Windows.Forms.DataVisualization.Charting
Imports App.Resources
Imports App.Calculation

Public Class MasterCurve

    Private Sub MasterCurveNew_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' This must run before the two plot calls, because they read only the numbered boxes that
        ' this call fills. Each assignment also raises TextBox_TextChanged, which redraws only
        ' once all 39 boxes hold numbers.
        DisplayCoreyFunctions() 'Отображение характеристик фаз

        DisplayCoreySolutionCp() 'Построение графика капиллярного давления
        DisplayCoreySolutionGnK() 'Построение графика относительных фазовых проницаемостей

    End Sub

    ''' <summary>
    ''' Fits y = m*x + b by the closed-form normal equations and returns m and b through ByRef. The
    ''' return value is the square root of the summed squared residuals, not divided by the point
    ''' count. Example: (0,1),(1,3),(2,5) gives S1=3, Sx=3, Sy=9, Sxx=5, Sxy=13, so
    ''' m=(39-27)/(15-9)=2, b=(39-45)/(9-15)=1, and the return value is 0. An empty list, or one
    ''' where every X is equal, makes both denominators 0, so m and b become NaN or infinite.
    ''' </summary>
    Public Function FindLinearLeastSquaresFit(ByVal points As List(Of PointF), ByRef m As Double, ByRef b As Double) As Double
        ' Perform the calculation.

        ' Find the values S1, Sx, Sy, Sxx, and Sxy.
        Dim S1 As Double = points.Count
        Dim Sx As Double = 0
        Dim Sy As Double = 0
        Dim Sxx As Double = 0
        Dim Sxy As Double = 0
        For Each pt As PointF In points
            Sx += pt.X
            Sy += pt.Y
            Sxx += pt.X * pt.X
            Sxy += pt.X * pt.Y
        Next pt

        ' Solve for m and b.
        m = (Sxy * S1 - Sx * Sy) / (Sxx * S1 - Sx * Sx)
        ' This is the usual intercept formula (Sy*Sxx - Sx*Sxy)/(S1*Sxx - Sx^2) with both
        ' numerator and denominator negated. It shares the same zero-denominator case as m.
        b = (Sxy * Sx - Sy * Sxx) / (Sx * Sx - S1 * Sxx)

        Return Math.Sqrt(ErrorSquared(points, m, b))
    End Function

    ''' <summary>
    ''' Sums the squared vertical distances from each point to the line. An empty list returns 0.
    ''' </summary>
    Public Function ErrorSquared(ByVal points As List(Of PointF), ByVal m As Double, ByVal b As Double) As Double
        Dim err As Double
        Dim total_squared_error As Double = 0
        For Each pt As PointF In points
            err = pt.Y - (m * pt.X + b)
            total_squared_error += err * err
        Next pt

        Return total_squared_error
    End Function

    ''' <summary>
    ''' Arrays are sized 0..7 and only indices 1..7 are used. A box left empty keeps its slot at 0.
    ''' A non-numeric box throws on the implicit string-to-Double conversion.
    ''' </summary>
    Private Sub DisplayCoreySolutionCp() 'Solution for capillary pressure

        'определение массивов данных
        Dim Sw(7), P_cpu(7), S1(7), Cp(7), Cp_c(7) As Double
        Dim DcpPerc As Double

        ' Boxes 1–7 feed P_cpu, boxes 8–14 feed Sw, and boxes 15–21 feed S1, all in the same row
        ' order i.
        For i = 1 To 7
            If Me.Controls.Find("TextBox" & i, True)(0).Text <> "" Then
                P_cpu(i) = Me.Controls.Find("TextBox" & i, True)(0).Text
            End If

            If Me.Controls.Find("TextBox" & i + 7, True)(0).Text <> "" Then
                Sw(i) = Me.Controls.Find("TextBox" & i + 7, True)(0).Text
            End If

            If Me.Controls.Find("TextBox" & i + 14, True)(0).Text <> "" Then
                S1(i) = Me.Controls.Find("TextBox" & i + 14, True)(0).Text
            End If
            ' This is the ratio plotted as the gray "Corey Solution" curve and fitted later.
            ' Example: P_cpu=20 and S1=50 give 20/0.5 = 40.
            Cp(i) = P_cpu(i) / (S1(i) / 100)
        Next

        Dim CpPercLimiteda(7) As Double
        ' Takes the slope between consecutive rows, stored in slots 1..6. DcpPerc starts at the
        ' first slope and is replaced by any slope larger than the one just before it, so it ends
        ' as the last such rising slope. Example: slopes -5, -3, -4 give -5, then -3, then it
        ' stays -3.
        For i = 2 To 7
            CpPercLimiteda(i - 1) = (P_cpu(i) - P_cpu(i - 1)) / (Sw(i) - Sw(i - 1))
            If i > 2 Then
                If (CpPercLimiteda(i - 1) > CpPercLimiteda(i - 2)) Then
                    DcpPerc = CpPercLimiteda(i - 1)
                End If
            Else
                DcpPerc = CpPercLimiteda(i - 1)
            End If
        Next

        ' TextBox41_TextChanged turns this box red when the value is above 0.
        TextBox41.Text = DcpPerc

        Chart1.ChartAreas(0).AxisX.LabelStyle.Format = "d"
        Chart1.ChartAreas(0).AxisX.Title = "Sw, %"
        Chart1.ChartAreas(0).AxisX.TitleFont = New Font(New FontFamily("Microsoft Sans Serif"), 10, FontStyle.Regular)

        With Chart1.ChartAreas(0).AxisY
            .LabelStyle.Format = "0.00"
            .Title = "Capillary Pressure, /F"
            .TitleForeColor = Color.Blue
            .TitleFont = New Font(New FontFamily("Microsoft Sans Serif"), 10, FontStyle.Regular)
        End With

        With Chart1.ChartAreas(0).AxisY2
            .LabelStyle.Format = "0.00"
            .Title = "Cp', mkP"
            .TitleForeColor = Color.Red
            .TitleFont = New Font(New FontFamily("Microsoft Sans Serif"), 10, FontStyle.Regular)
        End With

        ' A series is added only if no series has that name yet. Later redraws reuse it and clear
        ' its points, so the points do not pile up across repeated calls.
        If Chart1.Series.IsUniqueName("Capilary pressure") Then
            Chart1.Series.Add("Capilary pressure")
        End If
        Chart1.Series("Capilary pressure").Points.Clear()
        With Chart1.Series("Capilary pressure")
            .ChartType = DataVisualization.Charting.SeriesChartType.Spline
            .IsVisibleInLegend = False
            .BorderWidth = 2
            .Color = Color.Blue
            .MarkerStyle = DataVisualization.Charting.MarkerStyle.Square
            .MarkerSize = 0
            .Font = New Font(New FontFamily("Microsoft Sans Serif"), 8, FontStyle.Regular)
        End With

        If Chart1.Series.IsUniqueName("Cp_d") Then
            Chart1.Series.Add("Cp_d")
        End If
        Chart1.Series("Cp_d").Points.Clear()
        With Chart1.Series("Cp_d")
            .ChartType = DataVisualization.Charting.SeriesChartType.Spline
            .IsVisibleInLegend = False
            .BorderWidth = 2
            .Color = Color.Red
            .MarkerStyle = DataVisualization.Charting.MarkerStyle.Square
            .MarkerSize = 0
            .Font = New Font(New FontFamily("Microsoft Sans Serif"), 8, FontStyle.Regular)
        End With

        If Chart1.Series.IsUniqueName("Cp_uper_Limited") Then
            Chart1.Series.Add("Cp_uper_Limited")
        End If
        Chart1.Series("Cp_uper_Limited").Points.Clear()
        With Chart1.Series("Cp_uper_Limited")
            .ChartType = DataVisualization.Charting.SeriesChartType.Spline
            .IsVisibleInLegend = False
            .BorderWidth = 1
            .Color = Color.DarkGray
            .MarkerStyle = DataVisualization.Charting.MarkerStyle.Square
            .MarkerSize = 0
            .Font = New Font(New FontFamily("Microsoft Sans Serif"), 8, FontStyle.Regular)
        End With

        If Chart1.Series.IsUniqueName("Cp_d_Limited") Then
            Chart1.Series.Add("Cp_d_Limited")
        End If
        Chart1.Series("Cp_d_Limited").Points.Clear()
        With Chart1.Series("Cp_d_Limited")
            .ChartType = DataVisualization.Charting.SeriesChartType.Spline
            .IsVisibleInLegend = False
            .BorderWidth = 1
            .Color = Color.DarkGray
            .BorderDashStyle = DataVisualization.Charting.ChartDashStyle.Dot
            .MarkerStyle = DataVisualization.Charting.MarkerStyle.Square
            .MarkerSize = 0
            .Font = New Font(New FontFamily("Microsoft Sans Serif"), 8, FontStyle.Regular)
        End With

        ' iU and iD keep the index of the point where both coordinates equal 100. If no row
        ' matches, they stay 0 and the "Data Points" labels fall on the first point.
        Dim iU, iD As Integer
        For i = 1 To 7
            ' The pressure series is drawn against the left Y axis, while Cp_d is put on the right
            ' axis (AxisY2) below.
            Chart1.Series("Capilary pressure").YAxisType = DataVisualization.Charting.AxisType.Primary
            If ((Sw(i) = 100) And (P_cpu(i) = 100)) Then
                iU = Chart1.Series("Capilary pressure").Points.AddXY(Sw(i), P_cpu(i))
                Chart1.Series("Capilary pressure").MarkerSize = 5
                Chart1.Series("Cp_uper_Limited").Points.AddXY(Sw(i), Cp(i))
            Else
                Chart1.Series("Capilary pressure").Points.AddXY(Sw(i), P_cpu(i))
                Chart1.Series("Cp_uper_Limited").Points.AddXY(Sw(i), Cp(i))
            End If

            Chart1.Series("Cp_d").YAxisType = DataVisualization.Charting.AxisType.Secondary
            If ((Sw(i) = 100) And (S1(i) = 100)) Then
                iD = Chart1.Series("Cp_d").Points.AddXY(Sw(i), S1(i))
                Chart1.Series("Cp_d").MarkerSize = 5
            Else
                Chart1.Series("Cp_d").Points.AddXY(Sw(i), S1(i))
            End If
        Next

        ' Index 6 is the seventh and last point added by the loop above.
        Chart1.Series("Capilary pressure").Points(6).Label = "Experimental, Cp_u"
        Chart1.Series("Capilary pressure").Points(iU).Label = "Data Points"
        Chart1.Series("Capilary pressure").LabelForeColor = Color.Blue
        Chart1.Series("Cp_d").Points(6).Label = StringTable.GetString1584()
        Chart1.Series("Cp_d").Points(iD).Label = "Data Points"
        Chart1.Series("Cp_d").LabelForeColor = Color.Red

        Chart1.Series("Cp_uper_Limited").Points(6).Label = "Corey Solution, Cp_u"
        Chart1.Series("Cp_uper_Limited").LabelForeColor = Color.DarkGray

        Dim Xstep, YstepCp As Double
        Xstep = 10 'Шаг по оси Х
        YstepCp = 10 'Шаг по оси Y1
        '(определяем значения максимумов и минимумов по осям X и Y)
        Dim CpMaxX, CpMaxY, CpMinX, CpMinY As Double
        ' The X range is padded by 5% plus one step and then snapped to a multiple of the step.
        ' Example: Sw(7)=80 gives 94, which rounds to 90; Sw(1)=20 gives 9, which rounds to 10.
        ' The Y range takes the first pressure as the top and the seventh as the bottom.
        ' Math.Round rounds .5 to the even value.
        CpMaxX = Sw(7) * 1.05 + Xstep
        CpMaxY = P_cpu(1) * 1.05 + YstepCp
        CpMinX = Math.Max(Sw(1) * 0.95 - Xstep, 0)
        CpMinY = Math.Max(P_cpu(7) * 0.95 - YstepCp, 0)

        '--//--ось Х (Y) - Gas (Oil) -----
        If ((CpMaxX > CpMinX) And (CpMaxY > CpMinY)) Then
            Chart1.ChartAreas(0).AxisX.Maximum = Math.Round((CpMaxX / Xstep)) * Xstep
            Chart1.ChartAreas(0).AxisY.Maximum = Math.Round((CpMaxY / YstepCp)) * YstepCp
            Chart1.ChartAreas(0).AxisX.Minimum = Math.Round((CpMinX / Xstep)) * Xstep
            Chart1.ChartAreas(0).AxisY.Minimum = Math.Round((CpMinY / YstepCp)) * YstepCp
        Else
            ' NaN returns each axis limit to automatic scaling when the padded range is empty or
            ' inverted.
            Chart1.ChartAreas(0).AxisX.Maximum = Double.NaN
            Chart1.ChartAreas(0).AxisY.Maximum = Double.NaN
            Chart1.ChartAreas(0).AxisX.Minimum = Double.NaN
            Chart1.ChartAreas(0).AxisY.Minimum = Double.NaN
            Chart1.ChartAreas(0).RecalculateAxesScale()
        End If

        '--//--ось Y2(Y2) - Wat (Wat)-------------------------
        Chart1.ChartAreas(0).AxisY2.LineColor = Color.DarkGray
        Chart1.ChartAreas(0).AxisY2.LabelStyle.ForeColor = Color.DarkGray
        Chart1.ChartAreas(0).AxisY2.MajorTickMark.LineColor = Color.DarkGray
        Chart1.ChartAreas(0).AxisY2.MajorGrid.LineColor = Color.DarkGray
        Chart1.ChartAreas(0).AxisY2.MinorGrid.LineColor = Color.DarkGray

        '----------------------------------------------------------
        '-----------Построение коэф-та уравнения Кори --------------
        '----------------------------------------------------------
        Dim pt As PointF
        Dim points As List(Of PointF)
        points = New List(Of PointF)

        ' PointF stores Single, so Sw and Cp are narrowed from Double before the fit.
        For i = 1 To 7
            pt.X = Sw(i)
            pt.Y = Cp(i)
            points.Add(New PointF(Sw(i), Cp(i)))
        Next

        Dim DisCPSw, DisCPsw0 As Double
        ' The displayed error uses the "Scientific" format, for example 1.23E+00.
        ' TextBox40_TextChanged turns the box red above 1.
        TextBox40.Text = Format(FindLinearLeastSquaresFit(points, DisCPSw, DisCPsw0), "Scientific")

        ' The dotted fitted line is drawn only when the fit error is below 1. Otherwise its series
        ' stays empty, since it was cleared above.
        If FindLinearLeastSquaresFit(points, DisCPSw, DisCPsw0) < 1 Then
            For i = 1 To 7
                Cp_c(i) = DisCPSw * Sw(i) + DisCPsw0
                Chart1.Series("Cp_d_Limited").YAxisType = DataVisualization.Charting.AxisType.Primary
                Chart1.Series("Cp_d_Limited").Points.AddXY(Sw(i), Cp_c(i))
            Next
        End If

    End Sub


    ''' <summary>
    ''' Boxes 22–30 feed k_do and boxes 31–39 feed Sw for Chart2. Empty boxes stay 0, and only
    ''' indices 1..9 are used.
    ''' </summary>
    Private Sub DisplayCoreySolutionGnK() 'Solution for relative permeability

        Dim Sw(9), k_do(9) As Double
        Dim iU As Integer

        For i = 1 To 9
            If Me.Controls.Find("TextBox" & i + 21, True)(0).Text <> "" Then
                k_do(i) = Me.Controls.Find("TextBox" & i + 21, True)(0).Text
            End If

            If Me.Controls.Find("TextBox" & i + 30, True)(0).Text <> "" Then
                Sw(i) = Me.Controls.Find("TextBox" & i + 30, True)(0).Text
            End If
        Next

        With Chart2.ChartAreas(0).AxisX
            .LabelStyle.Format = "d"
            .Title = StringTable.GetString1558()
            .TitleFont = New Font(New FontFamily("Microsoft Sans Serif"), 10, FontStyle.Regular)
        End With

        With Chart2.ChartAreas(0).AxisY
            .LabelStyle.Format = "0.00"
            .Title = "Kr_oil"
            .TitleForeColor = Color.Blue
            .TitleFont = New Font(New FontFamily("Microsoft Sans Serif"), 10, FontStyle.Regular)
        End With

        If Chart2.Series.IsUniqueName("Cp_d_Limited") Then
            Chart2.Series.Add("Cp_d_Limited")
        End If
        Chart2.Series("Cp_d_Limited").Points.Clear()
        With Chart2.Series("Cp_d_Limited")
            .ChartType = DataVisualization.Charting.SeriesChartType.Spline
            .IsVisibleInLegend = False
            .BorderWidth = 2
            .Color = Color.Blue
            .MarkerStyle = DataVisualization.Charting.MarkerStyle.Square
            .MarkerSize = 0
            .Font = New Font(New FontFamily("Microsoft Sans Serif"), 8, FontStyle.Regular)
        End With

        For i = 1 To 9
            ' As in Chart1, a row where both values equal 100 gets its index kept for a label, and
            ' markers are enlarged. iU stays 0 if no row matches.
            If ((Sw(i) = 100) And (k_do(i) = 100)) Then
                iU = Chart2.Series("Cp_d_Limited").Points.AddXY(Sw(i), k_do(i))
                Chart2.Series("Cp_d_Limited").MarkerSize = 5
            Else
                Chart2.Series("Cp_d_Limited").Points.AddXY(Sw(i), k_do(i))
            End If
        Next

        Chart2.Series("Cp_d_Limited").Points(0).Label = StringTable.GetString1584()
        Chart2.Series("Cp_d_Limited").Points(iU).Label = StringTable.GetString1587()
        Chart2.Series("Cp_d_Limited").LabelForeColor = Color.Blue

        Dim Xstep, Ystep, Stdo As Double
        Xstep = 15 'Шаг по оси X
        Ystep = 5 'Шаг по оси Y2

        '(определяем значения максимумов и минимумов по осям X и Y)
        Dim DoMaxX, DoMaxY, DoMinX, DoMinY As Double
        ' The lower Y limit comes from the smaller of the first and last k_do, and the upper Y
        ' limit is fixed at 110. Example: k_do(1)=100 and k_do(9)=0 give DoMinY=-5, which snaps to
        ' -5. Sw(9)=90 gives DoMaxX=109.5, and 109.5/15=7.3 rounds to 7, so the maximum is 105.
        Stdo = Math.Min(k_do(1), k_do(9))
        DoMaxX = Sw(9) * 1.05 + Xstep 'oil(Y) %
        DoMaxY = 105 + Ystep
        DoMinX = Math.Max(Sw(1) * 0.95 - Xstep, 0)
        ' Unlike the X minimum, this value is not clamped at 0, so the Y axis can start below
        ' zero.
        DoMinY = Stdo * 0.95 - Ystep

        '--//--Gas (X) - Oil(Y)-----
        If ((DoMaxX > DoMinX) And (DoMaxY > DoMinY)) Then
            Chart2.ChartAreas(0).AxisX.Maximum = Math.Round((DoMaxX / Xstep)) * Xstep
            Chart2.ChartAreas(0).AxisY.Maximum = Math.Round((DoMaxY / Ystep)) * Ystep
            Chart2.ChartAreas(0).AxisX.Minimum = Math.Round((DoMinX / Xstep)) * Xstep
            Chart2.ChartAreas(0).AxisY.Minimum = Math.Round((DoMinY / Ystep)) * Ystep
        Else
            ' NaN limits plus RecalculateAxesScale let the chart pick its own range when the
            ' computed one is unusable.
            Chart2.ChartAreas(0).AxisX.Maximum = Double.NaN
            Chart2.ChartAreas(0).AxisY.Maximum = Double.NaN
            Chart2.ChartAreas(0).AxisX.Minimum = Double.NaN
            Chart2.ChartAreas(0).AxisY.Minimum = Double.NaN
            Chart2.ChartAreas(0).RecalculateAxesScale()
        End If

    End Sub

    ''' <summary>
    ''' Boxes 40 and 41 are not in this list, so writing the fit results does not start another
    ''' redraw.
    ''' </summary>
    Private Sub TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged, TextBox2.TextChanged, TextBox3.TextChanged, TextBox4.TextChanged, TextBox5.TextChanged, TextBox6.TextChanged, TextBox7.TextChanged, TextBox8.TextChanged, TextBox9.TextChanged, TextBox10.TextChanged, TextBox11.TextChanged, TextBox12.TextChanged, TextBox13.TextChanged, TextBox14.TextChanged, TextBox15.TextChanged, TextBox16.TextChanged, TextBox17.TextChanged, TextBox18.TextChanged, TextBox19.TextChanged, TextBox20.TextChanged, TextBox21.TextChanged, TextBox22.TextChanged, TextBox23.TextChanged, TextBox24.TextChanged, TextBox25.TextChanged, TextBox26.TextChanged, TextBox27.TextChanged, TextBox28.TextChanged, TextBox29.TextChanged, TextBox30.TextChanged, TextBox31.TextChanged, TextBox32.TextChanged, TextBox33.TextChanged, TextBox34.TextChanged, TextBox35.TextChanged, TextBox36.TextChanged, TextBox37.TextChanged, TextBox38.TextChanged, TextBox39.TextChanged
        ' IsNumeric is False for an empty box, so any blank or partly typed box skips the redraw.
        ' This also holds while DisplayCoreyFunctions is still filling the boxes one at a time.
        For i = 1 To 39
            If Not IsNumeric(Me.Controls.Find("TextBox" & i, True)(0).Text) Then
                Exit Sub
            End If
        Next
        DisplayCoreySolutionCp()
        DisplayCoreySolutionGnK()
    End Sub

    Private Sub DisplayCoreyFunctions() 'Отображение характеристик фаз
        Dim sWArr(), Krw_Arr(), kperc(), kcorey(), cpCorey() As String
        ' Each main-form box feeds one group: HeadVsFlowArrayTextBox to boxes 1–7,
        ' FlowValuesArrayText to 8–14, EffVsFlowArrayTxt to 15–21, EffVsSpeedArrayTxt to 22–30,
        ' and SpeedValuesArrayTxt to 31–39.
        sWArr = (Forms2.FormFactory.MainForm.HeadVsFlowArrayTextBox.Text.Split(","))
        Krw_Arr = (Forms2.FormFactory.MainForm.FlowValuesArrayText.Text.Split(","))
        kperc = (Forms2.FormFactory.MainForm.EffVsFlowArrayTxt.Text.Split(","))
        kcorey = (Forms2.FormFactory.MainForm.SpeedValuesArrayTxt.Text.Split(","))
        cpCorey = (Forms2.FormFactory.MainForm.EffVsSpeedArrayTxt.Text.Split(","))

        ' Each list must hold at least 7 (or 9) items, or indexing throws. Extra items are
        ' ignored. CDbl parses with the current culture, and the value is multiplied by 100, so
        ' "0.25" shows as 25.
        For i = 1 To 7
            Me.Controls.Find("TextBox" & i, True)(0).Text = CDbl(sWArr(i - 1)) * 100
            Me.Controls.Find("TextBox" & i + 7, True)(0).Text = CDbl(Krw_Arr(i - 1)) * 100
            Me.Controls.Find("TextBox" & i + 14, True)(0).Text = CDbl(kperc(i - 1)) * 100
        Next

        For i = 1 To 9
            Me.Controls.Find("TextBox" & i + 21, True)(0).Text = CDbl(cpCorey(i - 1)) * 100
            Me.Controls.Find("TextBox" & i + 30, True)(0).Text = CDbl(kcorey(i - 1)) * 100
        Next

    End Sub

    ''' <summary>
    ''' Rebuilds all five main-form lists from the boxes, the reverse of DisplayCoreyFunctions. Each
    ''' value is divided by 100, so 25 is written as 0.25. Empty boxes are skipped.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Forms2.FormFactory.MainForm.HeadVsFlowArrayTextBox.Text = ""
        Forms2.FormFactory.MainForm.FlowValuesArrayText.Text = ""
        Forms2.FormFactory.MainForm.EffVsFlowArrayTxt.Text = ""
        Forms2.FormFactory.MainForm.EffVsSpeedArrayTxt.Text = ""
        Forms2.FormFactory.MainForm.SpeedValuesArrayTxt.Text = ""

        For i = 1 To 7
            If Me.Controls.Find("TextBox" & i, True)(0).Text <> "" Then
                ' The StringTable.Q() separator goes after every item except the one from the
                ' group's last box. The tests i+7<14, i+14<21, i+21<30 and i+30<39 below each mean
                ' the same thing for their group.
                If i < 7 Then
                    Forms2.FormFactory.MainForm.HeadVsFlowArrayTextBox.Text = Forms2.FormFactory.MainForm.HeadVsFlowArrayTextBox.Text & CDbl(Me.Controls.Find("TextBox" & i, True)(0).Text) / 100 & StringTable.Q()
                Else
                    Forms2.FormFactory.MainForm.HeadVsFlowArrayTextBox.Text = Forms2.FormFactory.MainForm.HeadVsFlowArrayTextBox.Text & CDbl(Me.Controls.Find("TextBox" & i, True)(0).Text) / 100
                End If
            End If

            If Me.Controls.Find("TextBox" & i + 7, True)(0).Text <> "" Then
                If i + 7 < 14 Then
                    Forms2.FormFactory.MainForm.FlowValuesArrayText.Text = Forms2.FormFactory.MainForm.FlowValuesArrayText.Text & CDbl(Me.Controls.Find("TextBox" & i + 7, True)(0).Text) / 100 & StringTable.Q()
                Else
                    Forms2.FormFactory.MainForm.FlowValuesArrayText.Text = Forms2.FormFactory.MainForm.FlowValuesArrayText.Text & CDbl(Me.Controls.Find("TextBox" & i + 7, True)(0).Text) / 100
                End If
            End If

            If Me.Controls.Find("TextBox" & i + 14, True)(0).Text <> "" Then
                If i + 14 < 21 Then
                    Forms2.FormFactory.MainForm.EffVsFlowArrayTxt.Text = Forms2.FormFactory.MainForm.EffVsFlowArrayTxt.Text & CDbl(Me.Controls.Find("TextBox" & i + 14, True)(0).Text) / 100 & StringTable.Q()
                Else
                    Forms2.FormFactory.MainForm.EffVsFlowArrayTxt.Text = Forms2.FormFactory.MainForm.EffVsFlowArrayTxt.Text & CDbl(Me.Controls.Find("TextBox" & i + 14, True)(0).Text) / 100
                End If
            End If
        Next

        ' The nine-value groups are written in box order 22–30 then 31–39, the same mapping
        ' DisplayCoreyFunctions reads back.
        For i = 1 To 9
            If Me.Controls.Find("TextBox" & i + 21, True)(0).Text <> "" Then
                If i + 21 < 30 Then
                    Forms2.FormFactory.MainForm.EffVsSpeedArrayTxt.Text = Forms2.FormFactory.MainForm.EffVsSpeedArrayTxt.Text & CDbl(Me.Controls.Find("TextBox" & i + 21, True)(0).Text) / 100 & StringTable.Q()
                Else
                    Forms2.FormFactory.MainForm.EffVsSpeedArrayTxt.Text = Forms2.FormFactory.MainForm.EffVsSpeedArrayTxt.Text & CDbl(Me.Controls.Find("TextBox" & i + 21, True)(0).Text) / 100
                End If
            End If

            If Me.Controls.Find("TextBox" & i + 30, True)(0).Text <> "" Then
                If i + 30 < 39 Then
                    Forms2.FormFactory.MainForm.SpeedValuesArrayTxt.Text = Forms2.FormFactory.MainForm.SpeedValuesArrayTxt.Text & CDbl(Me.Controls.Find("TextBox" & i + 30, True)(0).Text) / 100 & StringTable.Q()
                Else
                    Forms2.FormFactory.MainForm.SpeedValuesArrayTxt.Text = Forms2.FormFactory.MainForm.SpeedValuesArrayTxt.Text & CDbl(Me.Controls.Find("TextBox" & i + 30, True)(0).Text) / 100
                End If
            End If
        Next
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Close()
    End Sub

    ''' <summary>
    ''' This is a preset: it overwrites all five main-form lists with fixed StringTable values and
    ''' refills the boxes. Refilling fires TextBox_TextChanged, which redraws the charts. Button7
    ''' loads exactly the same five values.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Forms2.FormFactory.MainForm.EffVsFlowArrayTxt.Text = StringTable.GetString907()
        Forms2.FormFactory.MainForm.EffVsSpeedArrayTxt.Text = StringTable.GetString901()
        Forms2.FormFactory.MainForm.SpeedValuesArrayTxt.Text = StringTable.GetString903()
        Forms2.FormFactory.MainForm.HeadVsFlowArrayTextBox.Text = StringTable.GetString909()
        Forms2.FormFactory.MainForm.FlowValuesArrayText.Text = StringTable.GetString905()
        DisplayCoreyFunctions()

    End Sub

    Private Sub TableLayoutPanel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TableLayoutPanel1.Paint

    End Sub

    Private Sub chart1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chart1.Click

    End Sub

    ''' <summary>
    ''' The Try swallows parse failures, for example empty text, and leaves the colour as it was.
    ''' </summary>
    Private Sub TextBox41_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox41.TextChanged
        Try
            If CDbl(TextBox41.Text) > 0 Then
                TextBox41.BackColor = Color.Red
            Else
                TextBox41.BackColor = Color.FromKnownColor(KnownColor.Control)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The threshold 1 matches the cutoff used in DisplayCoreySolutionCp for drawing the fitted
    ''' line.
    ''' </summary>
    Private Sub TextBox40_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox40.TextChanged
        Try
            If CDbl(TextBox40.Text) > 1 Then
                TextBox40.BackColor = Color.Red
            Else
                TextBox40.BackColor = Color.FromKnownColor(KnownColor.Control)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Each preset button sets SpeedValuesArrayTxt to the same GetString903 value, so the
        ' Chart2 X values are shared by all presets.
        Forms2.FormFactory.MainForm.EffVsFlowArrayTxt.Text = StringTable.GetString1588()
        Forms2.FormFactory.MainForm.EffVsSpeedArrayTxt.Text = StringTable.GetString1589()
        Forms2.FormFactory.MainForm.SpeedValuesArrayTxt.Text = StringTable.GetString903()
        Forms2.FormFactory.MainForm.HeadVsFlowArrayTextBox.Text = StringTable.GetString1590()
        Forms2.FormFactory.MainForm.FlowValuesArrayText.Text = StringTable.GetString1591()
        DisplayCoreyFunctions()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' This preset, like Button6, sets the same five lists as the others in a different order.
        ' The order does not matter, because only the final DisplayCoreyFunctions call reads them.
        Forms2.FormFactory.MainForm.EffVsSpeedArrayTxt.Text = StringTable.GetString1592()
        Forms2.FormFactory.MainForm.SpeedValuesArrayTxt.Text = StringTable.GetString903()
        Forms2.FormFactory.MainForm.EffVsFlowArrayTxt.Text = StringTable.GetString1593()
        Forms2.FormFactory.MainForm.HeadVsFlowArrayTextBox.Text = StringTable.GetString1594()
        Forms2.FormFactory.MainForm.FlowValuesArrayText.Text = StringTable.GetString1595()
        DisplayCoreyFunctions()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Forms2.FormFactory.MainForm.EffVsSpeedArrayTxt.Text = StringTable.GetString1596()
        Forms2.FormFactory.MainForm.SpeedValuesArrayTxt.Text = StringTable.GetString903()
        Forms2.FormFactory.MainForm.EffVsFlowArrayTxt.Text = StringTable.GetString1597()
        Forms2.FormFactory.MainForm.HeadVsFlowArrayTextBox.Text = StringTable.GetString1598()
        Forms2.FormFactory.MainForm.FlowValuesArrayText.Text = StringTable.GetString1599()
        DisplayCoreyFunctions()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Forms2.FormFactory.MainForm.EffVsFlowArrayTxt.Text = StringTable.GetString907()
        Forms2.FormFactory.MainForm.EffVsSpeedArrayTxt.Text = StringTable.GetString901()
        Forms2.FormFactory.MainForm.SpeedValuesArrayTxt.Text = StringTable.GetString903()
        Forms2.FormFactory.MainForm.HeadVsFlowArrayTextBox.Text = StringTable.GetString909()
        Forms2.FormFactory.MainForm.FlowValuesArrayText.Text = StringTable.GetString905()
        DisplayCoreyFunctions()
    End Sub

    Private Sub Label28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label28.Click

    End Sub

End Class
