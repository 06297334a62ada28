' Finds the value RH that brings a residual to zero, writes the matching results and a text report
' into the form, and can print that report. ComputeButton_Click checks the text boxes, calls DPRF,
' and then judges the number DPRF leaves in ResultSecondaryBox. DPRF evaluates DPSUBRF repeatedly
' over RH from 0 to 1000. Each DPSUBRF call reads every input box, uses QHmapEs, and overwrites
' the output boxes and ReportBox, so the form always shows the last RH evaluated. Printing splits
' the report across pages, carrying the unprinted text in the printstr field between PrintPage
' events.
Imports System.Math
Imports System.Drawing.Printing

Public Class DewPointForm

    Private Sub ComputeButton_Click(sender As System.Object, e As System.EventArgs) Handles ComputeButton.Click
        ' Every entry must be present and numeric before it reaches the conversions in
        ' DPSUBRF.
        If OptionBoxA.Text = "" Or OptionBoxB.Text = "" Or OptionBoxC.Text = "" Or OptionBoxD.Text = "" Or OptionBoxE.Text = "" Or OptionBoxF.Text = "" Or InputBoxA.Text = "" Or Not IsNumeric(OptionBoxA.Text) Or Not IsNumeric(OptionBoxB.Text) Or Not IsNumeric(OptionBoxC.Text) Or Not IsNumeric(OptionBoxD.Text) Or Not IsNumeric(OptionBoxE.Text) Or Not IsNumeric(OptionBoxF.Text) Or Not IsNumeric(InputBoxA.Text) Then
            MsgBox("参数错误，请重新设计参数。")
            Return
        End If
        ' The two boxes are checked separately because DPSUBRF takes S0 as ReadoutBox minus
        ' SelectionBox.
        If ReadoutBox.Text = "" Or SelectionBox.Text = "" Or Not IsNumeric(ReadoutBox.Text) Or Not IsNumeric(SelectionBox.Text) Then
            MsgBox("参数错误，请重新设计参数。")
            Return
        End If
        ' When OptionBoxF is zero, s must exceed S0. For example, with Readout 30 and Selection 5,
        ' S0 is 25, so OptionBoxA must be above 25. The comparisons rely on implicit conversion of
        ' the box text to numbers.
        If OptionBoxF.Text = 0 AndAlso CDbl(OptionBoxA.Text) + CDbl(SelectionBox.Text) <= ReadoutBox.Text Then
            MsgBox("参数错误，工作需要为正数！")
            Return
        End If
        ' DPRF has to run before the checks below, since they read the boxes its last DPSUBRF call
        ' wrote.
        DPRF()
        ReportTitleLabel.Text = "Label20"
        ' DPSUBRF writes this text whenever the last RH tried is 1000 or more. That includes the
        ' case where DPRF finds no sign change, because its final call then uses RH = 1000.
        If ResultSecondaryBox.Text = "检测失效" Then
            MsgBox("工作时产生错误！")
            ReportBox.Text = ReportBox.Text + vbCrLf
            ReportBox.Text = ReportBox.Text + vbCrLf + "检测失败"
            ReportTitleLabel.Text = "检测失效"
            Return
        End If
        If ResultSecondaryBox.Text > 100 Or InputBoxB.Text < 0 Then
            ReportBox.Text = ReportBox.Text + vbCrLf
        Else
            ReportBox.Text = ReportBox.Text + ""
        End If
        ' InputBoxB holds the adjusted a from DPSUBRF, which is negative for small RH. At RH = 0
        ' it equals -b.
        If InputBoxB.Text < 0 Then
            MsgBox("工作时产生错误！")
            ReportBox.Text = ReportBox.Text + vbCrLf + "检测失败"
            ReportTitleLabel.Text = "检测失效"
        End If
        ' Values between 100 and 1000 are shown but marked invalid. Values of 1000 or more fall to
        ' the next check.
        If ResultSecondaryBox.Text > 100 And ResultSecondaryBox.Text < 1000 Then
            MsgBox("百分数超过100，不符合实际，结果无效！")
            ReportBox.Text = ReportBox.Text + "检测结果：   "
            ReportTitleLabel.Text = "检测失效"
        End If
        If ResultSecondaryBox.Text >= 1000 Or ResultSecondaryBox.Text = "检测失效" Then
            MsgBox("工作时产生错误！")
            ReportBox.Text = ReportBox.Text + vbCrLf + "检测失败"
            ReportTitleLabel.Text = "检测失效"
            ResultSecondaryBox.Text = "检测失效"
        End If
    End Sub

    ''' <summary>
    ''' Residual function for DPRF. It takes RH and returns de = S0 - ET0 through the ByRef
    ''' parameter. It also refreshes all output boxes and rebuilds ReportBox from scratch as a side
    ''' effect.
    ''' </summary>
    Protected Sub DPSUBRF(ByRef RH As Double, ByRef de As Double)
        Dim a, b, c, d, f, g, j, h, k1, l, Wi, e, I, ET0 As Double
        Dim s, n, r, t, P, v, z, S0 As Double
        s = OptionBoxA.Text
        n = OptionBoxB.Text
        r = OptionBoxC.Text
        t = OptionBoxD.Text / 4.1868
        P = OptionBoxE.Text
        v = OptionBoxF.Text
        z = InputBoxA.Text
        ' S0 feeds both QHmapEs and the cubic for Wi, so both depend only on the two readout boxes
        ' and not on RH.
        S0 = CDbl(ReadoutBox.Text) - CDbl(SelectionBox.Text)
        ResultPrimaryBox.Text = CStr(S0)
        d = r * 3600 / P
        a = d * v / 100
        b = a * 18.016 / 3600
        c = (d - a) * 22.414
        e = QHmapEs(S0)
        Wi = 0.0000036 * S0 ^ 3 - 0.0015941 * S0 ^ 2 - 0.4131786 * S0 + 592.3994301
        f = e / n
        g = 1 - f
        j = c / g
        h = (P * r - b * 18.016) / (r - b)
        k1 = (h * g + 18.016 * f) / 22.414
        l = j * k1 / 3600 - r
        ' This is the only step that uses RH, and a is linear in RH. With RH = 0, a = -b; with RH
        ' = 100, a = l.
        a = (l + b) * RH / 100 - b
        I = (Wi + (S0 - z)) * a
        ET0 = s - I / (r * t)
        ' DPRF searches for the RH at which ET0 equals S0.
        de = S0 - ET0
        InputBoxB.Text = Format(a, "0.00")
        InputBoxC.Text = Format(a * 3600, "0.00")
        ResultTertiaryBox.Text = Format(a + r, "0.00")
        ResultSecondaryBox.Text = Format(RH, "0.00")
        ' Clearing here means the report always describes only the final evaluation.
        ReportBox.Text = vbNullString
        ReportBox.Text = ReportBox.Text + vbCrLf + "计算己完成！"
        ReportBox.Text = ReportBox.Text + ""
        ReportBox.Text = ReportBox.Text + vbCrLf + "计算时间:" + Date.Now.ToString() + vbCrLf
        ReportBox.Text = ReportBox.Text + "土壤类型：" + UnitComboBox.Text + vbCrLf
        ReportBox.Text = ReportBox.Text + vbCrLf + "输入："
        ReportBox.Text = ReportBox.Text + vbCrLf + "时段内平均降雨量(t)：" + Format(s, "0.00000") + "mm"
        ReportBox.Text = ReportBox.Text + vbCrLf + "计算时段长度(tau)：" + Format(r, "0.00") + "mm"
        ReportBox.Text = ReportBox.Text + vbCrLf + "土壤含水率(w)：" + Format(P, "0.00") + "mm"
        ReportBox.Text = ReportBox.Text + vbCrLf + "计算时段内渗入或渗出或渗气的水量(u)：" + Format(v, "0.00") + "mm"
        ReportBox.Text = ReportBox.Text + vbCrLf + "计算时段内前期(最近时段)降水(quan)：" + Format(n, "0.00") + vbCrLf
        ReportBox.Text = ReportBox.Text + ""
        ReportBox.Text = ReportBox.Text + vbCrLf + "计算时段内浙江省土壤年均蒸发量(E)：" + Format(CDbl(ReadoutBox.Text), "0.00000") + "mm"
        ReportBox.Text = ReportBox.Text + vbCrLf + "【实测】计算时段内比田间持水量少的土壤含水量(tau w)：" + Format(CDbl(SelectionBox.Text), "0.00000") + "mm"
        ReportBox.Text = ReportBox.Text + vbCrLf + "渗透系数：" + Format(z, "0.00000") + vbCrLf
        ReportBox.Text = ReportBox.Text + vbCrLf + "输出："
        ReportBox.Text = ReportBox.Text + ""
        ReportBox.Text = ReportBox.Text + vbCrLf + "时段内实际蒸发量(ET0)：" + Format(b, "0.000") + "mm"
        ReportBox.Text = ReportBox.Text + vbCrLf + "时段中径流量(R)：" + Format(c, "0.00") + "mm"
        ReportBox.Text = ReportBox.Text + vbCrLf + "土壤饱和时的平均含水量(S0)：" + Format(h, "0.00") + vbCrLf
        If ResultSecondaryBox.Text >= 1000 Then ResultSecondaryBox.Text = "检测失效"
        ReportBox.Text = ReportBox.Text + vbCrLf + vbCrLf + "分析："
        ReportBox.Text = ReportBox.Text + vbCrLf + "土壤含水量控制下限所在含水量(tau w)：" + Format(l, "0.000") + "mm"
        ReportBox.Text = ReportBox.Text + vbCrLf + "土壤含水量控制上限所在含水量(w)：（" + ResultSecondaryBox.Text + "-" + Format(a, "0.00") + vbCrLf
        ReportBox.Text = ReportBox.Text + vbCrLf + "输出:"
        ReportBox.Text = ReportBox.Text + vbCrLf + "土壤含水量需由灌溉补足的(delta tau w)：" + Format(ET0, "0.00000") + "mm"
        ReportBox.Text = ReportBox.Text + vbCrLf + "上限时土壤含水量(tau w 3)：" + Format(f, "0.000") + "mm"
        ReportBox.Text = ReportBox.Text + vbCrLf + "上限时土壤含空气(tau w 0)含量：" + Format(g, "0.000") + "mm"
        ReportBox.Text = ReportBox.Text + vbCrLf + "土壤保持湿度(S0)：" + Format(Wi * 4.1868, "0.00000") + "kg/" + Format(RH / 100 * f * n, "0.000") + "m3"
        ReportBox.Text = ReportBox.Text + vbCrLf + "x=S0= " + CStr(S0) + "/10ln(x-Wi+10S0)=" + Format(e, "0.00")
    End Sub
    ''' <summary>
    ''' Searches RH between 0 and 1000 for de near zero, only if the two end values differ in sign.
    ''' Each round takes a secant point (pxx), then an inverse quadratic interpolation (fxc) through
    ''' the three points, and falls back to the midpoint if fxc leaves the bracket. It stops when
    ''' |de| is at most 0.0001 or after 50 rounds.
    ''' </summary>
    Protected Sub DPRF()
        Dim x1, fa, TOL, x2, fb, FX2, errff, pxx, fxc, x0 As Double
        Dim I As Integer
        ' TOL is zero, so the later subtractions leave the residuals unchanged.
        TOL = 0
        errff = 0.0001
        x1 = 0
        x2 = 1000
        DPSUBRF(x1, fa)
        DPSUBRF(x2, fb)
        fa = fa - TOL
        fb = fb - TOL
        If fa * fb < 0 Then
            For I = 1 To 50
                pxx = x1 - fa * (x2 - x1) / (fb - fa)
                DPSUBRF(pxx, FX2)
                FX2 = FX2 - TOL
                fxc = x1 * fb * FX2 / ((fa - fb) * (fa - FX2)) + x2 * fa * FX2 / ((fb - fa) * (fb - FX2)) + pxx * fa * fb / ((FX2 - fa) * (FX2 - fb))
                If (fxc - x1) * (fxc - x2) >= 0 Then
                    fxc = (x1 + x2) / 2
                End If
                DPSUBRF(fxc, x0)
                x0 = x0 - TOL
                If Abs(x0) <= errff Then Exit Sub
                ' The bracket is narrowed so the endpoints keep opposite signs. When the residuals
                ' at pxx and fxc differ in sign, those two points become the new bracket.
                If Abs(FX2) < Abs(x0) And x0 * FX2 > 0 Then
                    If FX2 * fa > 0 Then
                        x1 = pxx
                        fa = FX2
                    Else
                        x2 = pxx
                        fb = FX2
                    End If
                ElseIf x0 * FX2 < 0 Then
                    x1 = fxc
                    fa = x0
                    x2 = pxx
                    fb = FX2
                ElseIf FX2 * fa > 0 Then
                    x1 = fxc
                    fa = x0
                Else
                    x2 = fxc
                    fb = x0
                End If
            Next I
        End If
    End Sub

    ''' <summary>
    ''' t为温度，Es为该温度下的蒸汽压力
    ''' </summary>
    ''' <param name="t">温度</param>
    ''' <returns>Es</returns>
    Private Function QHmapEs(ByRef t As Double) As Double
        Dim Sij(10) As Double
        Dim A, B, C As Double
        Dim TK, P1, P2, P3 As Double
        Sij(1) = 1167.0521452767
        Sij(2) = -724213.16703206
        Sij(3) = -17.073846940092
        Sij(4) = 12020.82470247
        Sij(5) = -3232555.0322333
        Sij(6) = 14.91510861353
        Sij(7) = -4823.2657361591
        Sij(8) = 405113.40542057
        Sij(9) = -0.23855557567849
        Sij(10) = 650.17534844798
        TK = t + 273.15 + Sij(9) / (t + 273.15 - Sij(10))
        A = TK ^ 2 + Sij(1) * TK + Sij(2)
        B = Sij(3) * TK ^ 2 + Sij(4) * TK + Sij(5)
        C = Sij(6) * TK ^ 2 + Sij(7) * TK + Sij(8)
        P1 = (B ^ 2 - 4 * A * C) ^ 0.5
        P2 = 2 * C / (P1 - B)
        P3 = P2 ^ 4 * 10.19716213
        QHmapEs = P3
    End Function


    Private Sub DewPointForm_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "粮食进出平衡计算法计算器"
        ' The first entry's text is what DPSUBRF writes into the report.
        UnitComboBox.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Empty handler; painting is left to the default.
    ''' </summary>
    Private Sub InputsLayout_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles InputsLayout.Paint

    End Sub

    Private Sub OptionCaptionD_Click(sender As System.Object, e As System.EventArgs) Handles OptionCaptionD.Click

    End Sub

    Private Sub PrintButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintButton.Click
        ' The report is copied so PrintPage can consume it page by page without touching
        ' ReportBox.
        printstr = ReportBox.Text
        ReportDocument.Print()
    End Sub
    ''' <summary>
    ''' Holds the text not yet printed, shrinking after each page.
    ''' </summary>
    Dim printstr As String
    Private Sub ReportDocument_PrintPage(ByVal sender As System.Object, ByVal e As PrintPageEventArgs) Handles ReportDocument.PrintPage
        Dim fnt As Font = ReportBox.Font
        Dim byteCount, lineCount As Integer
        ' This local shadows the field, which is why the field is reached through Me.
        Dim printstr As String
        Dim strFmt As New StringFormat()
        Dim rectPrint As New RectangleF(e.MarginBounds.Left, e.MarginBounds.Top, e.MarginBounds.Width, e.MarginBounds.Height)
        ' One line height is held back from the measuring area, so the text that is measured fits
        ' within the drawing rectangle.
        Dim rectMeasure As New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - fnt.GetHeight(e.Graphics))
        strFmt.Trimming = StringTrimming.Word
        ' byteCount receives the number of characters that fit. For example, if 900 of 1200 fit,
        ' page one draws 900, and the field keeps the remaining 300 for the next page.
        e.Graphics.MeasureString(Me.printstr, fnt, rectMeasure, strFmt, byteCount, lineCount)
        printstr = Me.printstr.Substring(0, byteCount)
        e.Graphics.DrawString(printstr, fnt, Brushes.Black, rectPrint, strFmt)
        ' An empty report still prints one blank page, since zero characters fit and HasMorePages
        ' is set False.
        If byteCount < Me.printstr.Length Then
            Me.printstr = Me.printstr.Substring(byteCount)
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If
    End Sub
End Class
