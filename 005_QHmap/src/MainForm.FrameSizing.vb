' Sizes a multistage machine to a required total head by solving for either the rotational speed
' or the impeller diameter, for up to three design cases on the form. Each button handler calls an
' update routine that reads a case's inputs from text boxes and seeds a stage-head coefficient
' with EstimateSegmentCount. The routine then builds a search range by scaling the entered speed
' or diameter by a lower and an upper factor, and passes it to speed_RF or diam_RF. Both root
' finders evaluate ComputeFrictionLoss, whose residual is the per-stage head minus the total head
' divided by the stage count. The ByRef tip speed, head coefficient and kin1 left by the last
' evaluation feed the displayed flow coefficient, head coefficient, efficiency and frame size.
Imports App.Resources

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region " Speed Ratio Option for frame size "

    ''' <summary>
    ''' Finds the speed at which ComputeFrictionLoss gives a residual within eps of zero, with diam
    ''' held fixed, and returns it in N0. X1 and X2 are the caller's lower and upper speed bounds
    ''' and are changed in place. u21, tau1st and kin1 keep the values from the last
    ''' ComputeFrictionLoss call; on convergence that call was made at the returned N0. On failure
    ''' N0 is set to 0.
    ''' </summary>
    Protected Sub speed_RF(ByRef imp0 As Double, ByRef qout As Double, ByRef qin As Double, ByRef hp As Double, ByRef N0 As Double, ByRef u21 As Double, _
                           ByRef tau0st As Double, ByRef tau1st As Double, ByRef kin1 As Double, ByRef imp1 As Integer, ByRef diam As Double, _
                           ByRef X1 As Double, ByRef X2 As Double)
        Dim year As Double
        Dim i As Integer = 0
        Dim Xm As Double
        Dim y1 As Double
        Dim y2 As Double
        Dim Ym As Double
        ' The search stops once the residual magnitude is at most 0.05; diam_RF uses 0.1 instead.
        Dim eps As Double = 0.05
        Dim lamada As Double = 0.97
        Dim Q9 As Double

        ' Undoes the scaling of the first pass, so the first residual check uses the bounds
        ' exactly as they were passed in.
        X1 = X1 / lamada
        X2 = X2 * lamada
        Do While 1
            i = i + 1
            ' Each later pass widens the bracket by the factor 0.97. Bounds of 1000 and 2000 stay
            ' 1000 and 2000 on pass one, then become 970 and about 2061.9 on pass two.
            X1 = X1 * lamada
            X2 = X2 / lamada
            ' The candidate speed goes into the N0 slot while diam stays fixed, so y1 and y2 are
            ' the residuals at the two bounds.
            ComputeFrictionLoss(imp0, qout, qin, hp, X1, u21, tau0st, tau1st, kin1, imp1, diam, y1)
            ComputeFrictionLoss(imp0, qout, qin, hp, X2, u21, tau0st, tau1st, kin1, imp1, diam, y2)
            y1 = y1 - Q9
            y2 = y2 - Q9

            ' Same-sign residuals mean no root lies between the limits, so the bracket is widened
            ' and retried. On the fortieth pass the search gives up with N0 set to 0.
            If y1 * y2 >= 0 Then
                If i <> 40 Then Continue Do
                N0 = 0
                Exit Do
            End If
            Dim j As Integer
            ' Bracketed search of at most 50 steps that combines a secant point, an inverse
            ' quadratic estimate and a midpoint fallback, shrinking the bracket on each step.
            For j = 1 To 50
                ' False-position point, where the straight line through the two bracket ends
                ' crosses zero. It stays inside the bracket while y1 and y2 differ in sign.
                Xm = X1 - y1 * (X2 - X1) / (y2 - y1)
                ComputeFrictionLoss(imp0, qout, qin, hp, Xm, u21, tau0st, tau1st, kin1, imp1, diam, Ym)
                Ym = Ym - Q9
                ' Inverse quadratic interpolation: the Lagrange polynomial in y through (X1,y1),
                ' (X2,y2) and (Xm,Ym), evaluated at y = 0, gives the next speed estimate. Equal
                ' residuals at any two of the three points make one of the denominators zero.
                N0 = X1 * y2 * Ym / ((y1 - y2) * (y1 - Ym)) + X2 * y1 * Ym / ((y2 - y1) * (y2 - Ym)) + Xm * y1 * y2 / ((Ym - y1) * (Ym - y2))
                ' If the estimate lands on or outside the bracket, the midpoint is used instead.
                ' For X1 = 1000 and X2 = 2000, an estimate of 2100 gives (2100-1000)*(2100-2000) >
                ' 0 and is replaced by 1500.
                If (N0 - X1) * (N0 - X2) >= 0 Then N0 = (X1 + X2) / 2
                ComputeFrictionLoss(imp0, qout, qin, hp, N0, u21, tau0st, tau1st, kin1, imp1, diam, year)
                year = year - Q9
                ' Exit Do leaves both the For and the Do loop, so a converged N0 is returned
                ' without reaching the failure check below.
                If Math.Abs(year) <= eps Then Exit Do
                ' When Xm is nearer the root than N0 and both lie on the same side, Xm replaces
                ' the bracket end with the same sign. When N0 and Xm straddle the root, they
                ' become the new bracket, which can leave X1 greater than X2. Otherwise N0
                ' replaces the end whose residual has the sign of Ym.
                If Math.Abs(Ym) < Math.Abs(year) And year * Ym > 0 Then
                    If Ym * y1 > 0 Then X1 = Xm : y1 = Ym Else X2 = Xm : y2 = Ym
                ElseIf year * Ym < 0 Then
                    X1 = N0 : y1 = year : X2 = Xm : y2 = Ym
                ElseIf Ym * y1 > 0 Then
                    X1 = N0 : y1 = year
                Else : X2 = N0 : y2 = year
                End If
            Next j
            ' Reached only when 50 inner steps did not converge. Unless this is pass 80, the Do
            ' loop runs again, widening the already narrowed bracket by lamada and retrying. On
            ' pass 80 the string-table message is shown and N0 is returned as 0.
            If (i = 80) Then
                N0 = 0

                MsgBox(Resources2.StringTable.CachedText614(), MsgBoxStyle.OkOnly)
                Exit Do
            End If
        Loop

    End Sub
    ''' <summary>
    ''' Same search as speed_RF, but over the diameter. N0 is held fixed, candidates go into the
    ''' diam slot of ComputeFrictionLoss, and the root is returned in diam. It uses a looser
    ''' tolerance of 0.1 and a faster widening factor of 0.94. X1 and X2 are modified in place, and
    ''' diam is set to 0 when no sign change appears by pass 40 or when pass 80 ends without
    ''' convergence.
    ''' </summary>
    Protected Sub diam_RF(ByRef imp0 As Double, ByRef qout As Double, ByRef qin As Double, ByRef hp As Double, ByRef N0 As Double, ByRef u21 As Double, _
                          ByRef tau0st As Double, ByRef tau1st As Double, ByRef kin1 As Double, ByRef imp1 As Integer, ByRef diam As Double, _
                          ByRef X1 As Double, ByRef X2 As Double)
        Dim year As Double
        Dim i As Integer = 0
        Dim Xm As Double
        Dim y1 As Double
        Dim y2 As Double
        Dim Ym As Double
        Dim eps As Double = 0.1
        Dim lamada As Double = 0.94
        Dim Q9 As Double

        X1 = X1 / lamada
        X2 = X2 * lamada
        Do While 1
            i = i + 1
            ' With 0.94, bounds of 100 and 300 become about 94 and 319.1 on the second pass.
            X1 = X1 * lamada
            X2 = X2 / lamada

            ComputeFrictionLoss(imp0, qout, qin, hp, N0, u21, tau0st, tau1st, kin1, imp1, X1, y1)
            ComputeFrictionLoss(imp0, qout, qin, hp, N0, u21, tau0st, tau1st, kin1, imp1, X2, y2)
            y1 = y1 - Q9
            y2 = y2 - Q9

            ' Same sign-change test as in speed_RF; giving up at pass 40 sets diam to 0.
            If y1 * y2 >= 0 Then
                If i <> 40 Then Continue Do
                diam = 0
                Exit Do
            End If
            Dim j As Integer
            For j = 1 To 50
                Xm = X1 - y1 * (X2 - X1) / (y2 - y1)
                ComputeFrictionLoss(imp0, qout, qin, hp, N0, u21, tau0st, tau1st, kin1, imp1, Xm, Ym)
                Ym = Ym - Q9
                ' Inverse quadratic estimate of the diameter. It is kept only if it falls strictly
                ' inside the bracket, as tested on the next line.
                diam = X1 * y2 * Ym / ((y1 - y2) * (y1 - Ym)) + X2 * y1 * Ym / ((y2 - y1) * (y2 - Ym)) + Xm * y1 * y2 / ((Ym - y1) * (Ym - y2))
                If (diam - X1) * (diam - X2) >= 0 Then diam = (X1 + X2) / 2
                ComputeFrictionLoss(imp0, qout, qin, hp, N0, u21, tau0st, tau1st, kin1, imp1, diam, year)
                year = year - Q9
                ' On convergence, u21, tau1st and kin1 hold the values computed at the returned
                ' diam, and the callers display those values.
                If Math.Abs(year) <= eps Then Exit Do
                If Math.Abs(Ym) < Math.Abs(year) And year * Ym > 0 Then
                    If Ym * y1 > 0 Then X1 = Xm : y1 = Ym Else X2 = Xm : y2 = Ym
                ElseIf year * Ym < 0 Then
                    X1 = diam : y1 = year : X2 = Xm : y2 = Ym
                ElseIf Ym * y1 > 0 Then
                    X1 = diam : y1 = year
                Else : X2 = diam : y2 = year
                End If
            Next j
            If (i = 80) Then
                diam = 0

                MsgBox(Resources2.StringTable.CachedText614(), MsgBoxStyle.OkOnly)
                Exit Do
            End If
        Loop
    End Sub
    ''' <summary>
    ''' Gives a first estimate of the stage head coefficient, diameter, speed and stage count from
    ''' the flows and total head alone, assuming a fixed tip speed of 275. tau0st comes from
    ''' EstimateAverageHeadCoef using the wheel coefficient and a clamped flow ratio. The per-stage
    ''' head, d2, N0 and the fractional stage count imp0 follow from tau0st, and imp1 is imp0
    ''' rounded up.
    ''' </summary>
    Private Sub EstimateSegmentCount(ByRef imp0 As Double, ByRef qout As Double, ByRef qin As Double, ByRef hp As Double, ByRef N0 As Double, ByRef imp1 As Integer, ByRef tau0st As Double, ByRef d2 As Double, ByRef diam As Double)
        Dim cdw As Double = 1.3 'wheel coefficent
        Dim ratio As Double
        Dim stageHead As Double
        Dim tipSpeed As Double

        ' The ratio is 1.3 times the square root of qin/qout, held between 1.3 and 6. qin = 3600
        ' and qout = 900 give 2.6; qin = 100 and qout = 1 give 13, which is clamped to 6.
        ratio = cdw * Math.Sqrt(qin / qout)
        If ratio < 1.3 Then ratio = 1.3
        If ratio > 6 Then ratio = 6
        tipSpeed = 275

        tau0st = EstimateAverageHeadCoef(cdw, ratio)
        ' Per-stage head is tipSpeed squared times the coefficient, divided by 1000. With tau0st =
        ' 0.5 that is 75625 * 0.5 / 1000 = 37.8125.
        stageHead = tipSpeed ^ 2 * tau0st / 1000
        ' Continuing the example with qin = 3600: (37812.5/9.81)^0.25 is about 7.88, so d2 = 1.3 *
        ' 1 / 7.88 * 1000, about 165.
        d2 = cdw * ((qin / 3600) ^ 0.5) / ((stageHead * 1000 / 9.81) ^ 0.25) * 1000
        ' Speed follows from tip speed and d2 through the same relation ComputeFrictionLoss uses
        ' for u21. For example, 275 * 60 / pi / 165 * 1000 is about 31831.
        N0 = tipSpeed * 60 / Math.PI / d2 * 1000
        imp0 = hp / stageHead
        ' For hp = 100 and a stage head of 37.8125, imp0 is about 2.64 and imp1 is 3. Math.Ceiling
        ' leaves a whole-number imp0 unchanged.
        imp1 = CInt(Math.Ceiling(imp0))
    End Sub
    ''' <summary>
    ''' Returns in residual the per-stage head at the given diameter and speed minus the head each
    ''' of imp1 stages must supply. A zero residual means that stage count delivers exactly hp. u21,
    ''' kin1 and tau1st are written as side effects and read by the callers of the root finders. An
    ''' imp1 of zero makes Nd infinite.
    ''' </summary>
    Private Sub ComputeFrictionLoss(ByRef imp0 As Double, ByRef qout As Double, ByRef qin As Double, ByRef hp As Double, ByRef N0 As Double, _
                                                           ByRef u21 As Double, ByRef tau0st As Double, ByRef tau1st As Double, ByRef kin1 As Double, _
                                                           ByRef imp1 As Integer, ByRef diam As Double, ByRef residual As Double)
        Dim N As Integer
        Dim Nd As Double
        Dim e As Double
        Dim stageHead As Double

        Nd = hp / imp1
        ' Tip speed from diameter and speed: diam = 200 and N0 = 10000 give 200 * pi * 10000 /
        ' 60000, about 104.72.
        u21 = diam * Math.PI * N0 / 60000

        ' The first kin1 uses the incoming tau0st. The head coefficient is then recomputed from
        ' kin1 and from kin1 scaled by the square root of qin/qout.
        kin1 = (diam / 1000) * (tau0st * u21 ^ 2 / 9.8085) ^ 0.25 / (qin / 3600) ^ 0.5
        tau1st = EstimateAverageHeadCoef(kin1, (kin1 * qin ^ 0.5 / qout ^ 0.5))

        ' Ten fixed passes alternate kin1 and tau1st so the two settle on consistent values. There
        ' is no convergence test, so the result is whatever the tenth pass gives.
        For N = 1 To 10
            kin1 = (diam / 1000) * (tau1st * u21 ^ 2 / 9.8085) ^ 0.25 / (qin / 3600) ^ 0.5
            tau1st = EstimateAverageHeadCoef(kin1, (kin1 * qin ^ 0.5 / qout ^ 0.5))
            ' Each pass holds tau1st between 0.25 and 0.75 before it feeds the next kin1. The
            ' value computed before the loop is not clamped, but the first pass replaces it.
            If tau1st > 0.75 Then tau1st = 0.75
            If tau1st < 0.25 Then tau1st = 0.25
        Next N
        e = kin1 * qin ^ 0.5 / qout ^ 0.5
        stageHead = u21 ^ 2 * tau1st / 1000
        ' Continuing the example with tau1st = 0.5, hp = 20 and imp1 = 4: the stage head is
        ' 104.72^2 * 0.5 / 1000, about 5.48, and Nd is 5. The residual is therefore about +0.48,
        ' meaning the stage delivers more head than required.
        residual = stageHead - Nd
    End Sub

#End Region

    ''' <summary>
    ''' Solves the impeller diameter for each design case that is active and has all six inputs
    ''' filled, keeping the entered speed and stage count. The search range is the entered diameter
    ''' times the factors in GetD2LowerTxt and GetD2UpperTxt. The solved diameter overwrites the
    ''' entered one, so repeating the click searches around the previous result.
    ''' </summary>
    Private Sub UpdateDiameterResults() ''final diameter for frame size
        Dim QinWorst As Double
        Dim QinBest As Double

        ' CDbl raises an exception for text it cannot convert, so these factors and each case's
        ' inputs must be numeric.
        QinWorst = CDbl(GetD2LowerTxt.Text)
        QinBest = CDbl(GetD2UpperTxt.Text)

        Dim QoutFrameSizeBest, QoutFrameSizeWorst As Double

        ' A case is skipped when its case box matches the string-table text. It is also skipped
        ' when any input matches the missing-value text or the other string-table text tested
        ' next.
        If Not (CaseDsn1Txt.Text = Resources2.StringTable.CachedText590()) Then
            If Not (Q1Dsn1Txt.Text = Resources2.StringTable.MissingValueText() Or Q2Dsn1Txt.Text = Resources2.StringTable.MissingValueText() Or HpDsn1Txt.Text = Resources2.StringTable.MissingValueText() Or NimpDsn1Txt.Text = Resources2.StringTable.MissingValueText() Or D2Dsn1Txt.Text = Resources2.StringTable.MissingValueText() Or rpmDsn1Txt.Text = Resources2.StringTable.MissingValueText()) Then
                If Not (Q1Dsn1Txt.Text = Resources2.StringTable.CachedText588() Or Q2Dsn1Txt.Text = Resources2.StringTable.CachedText588() Or HpDsn1Txt.Text = Resources2.StringTable.CachedText588() Or NimpDsn1Txt.Text = Resources2.StringTable.CachedText588() Or D2Dsn1Txt.Text = Resources2.StringTable.CachedText588() Or rpmDsn1Txt.Text = Resources2.StringTable.CachedText588()) Then
                    Dim imp0 As Double
                    Dim qin As Double
                    Dim qout As Double
                    Dim hp As Double
                    Dim N0 As Double
                    Dim speedEst As Double
                    Dim u21_ As Double
                    Dim tau0st As Double
                    Dim tau1st As Double
                    Dim kin1 As Double
                    Dim imp1 As Integer
                    Dim imp1Est As Integer
                    Dim d2Est As Double
                    Dim diam_ As Double
                    Dim qsout As Double

                    qin = CDbl(Q1Dsn1Txt.Text)
                    qout = CDbl(Q2Dsn1Txt.Text)
                    hp = CDbl(HpDsn1Txt.Text)
                    N0 = CDbl(rpmDsn1Txt.Text)

                    imp1 = CInt(NimpDsn1Txt.Text)
                    diam_ = CDbl(D2Dsn1Txt.Text)

                    ' Of the estimate's outputs, imp0 and tau0st are passed on to diam_RF. tau0st
                    ' sets the first kin1 in every ComputeFrictionLoss call.
                    EstimateSegmentCount(imp0, qout, qin, hp, speedEst, imp1Est, tau0st, d2Est, diam_)
                    ' With an entered diameter of 200 and factors of 0.8 and 1.2, the search
                    ' starts between 160 and 240. diam_RF widens these bounds in place if the
                    ' residual does not change sign.
                    QoutFrameSizeWorst = diam_ * QinWorst 'estimate the lower frame size setting
                    QoutFrameSizeBest = diam_ * QinBest 'estimate the higher frame size setting

                    diam_RF(imp0, qout, qin, hp, N0, u21_, tau0st, tau1st, kin1, imp1, diam_, QoutFrameSizeWorst, QoutFrameSizeBest)

                    ' Flow coefficient from the inlet flow, the solved tip speed and the diameter,
                    ' with the diameter divided by 1000 as in the other formulas.
                    qsout = 4 * qin / (Math.PI * u21_ * 3600 * (diam_ / 1000) ^ 2)

                    Dim eff As Double
                    eff = EffeciencyEst(imp1, qin, kin1) ''frame eff

                    U2Dsn1Txt.Text = Format(u21_, Resources2.StringTable.CachedText470())
                    ' The solved diameter replaces the input; after a failed search this writes 0.
                    D2Dsn1Txt.Text = Format(diam_, Resources2.StringTable.ResultFormat())
                    FiDsn1Txt.Text = Format(qsout, Resources2.StringTable.FlowCoefFormat())
                    TauDsn1Txt.Text = Format(tau1st, Resources2.StringTable.HeadCoefFormat())

                    FrameDsn1Lbl.Text = getFrameSizeDia(diam_)
                    GetRecEtapDsn1Txt.Text = Format(eff, Resources2.StringTable.EfficiencyFormat())

                End If

            End If

        End If


        ' Second case: same steps as the first, reading and writing the Dsn2 controls.
        If Not (CaseDsn2Txt.Text = Resources2.StringTable.CachedText590()) Then
            If Not (Q1Dsn2Txt.Text = Resources2.StringTable.MissingValueText() Or Q2Dsn2Txt.Text = Resources2.StringTable.MissingValueText() Or HpDsn2Txt.Text = Resources2.StringTable.MissingValueText() Or NimpDsn2Txt.Text = Resources2.StringTable.MissingValueText() Or D2Dsn2Txt.Text = Resources2.StringTable.MissingValueText() Or rpmDsn2Txt.Text = Resources2.StringTable.MissingValueText()) Then
                If Not (Q1Dsn2Txt.Text = Resources2.StringTable.CachedText588() Or Q2Dsn2Txt.Text = Resources2.StringTable.CachedText588() Or HpDsn2Txt.Text = Resources2.StringTable.CachedText588() Or NimpDsn2Txt.Text = Resources2.StringTable.CachedText588() Or D2Dsn2Txt.Text = Resources2.StringTable.CachedText588() Or rpmDsn2Txt.Text = Resources2.StringTable.CachedText588()) Then
                    Dim imp0 As Double
                    Dim qin As Double
                    Dim qout As Double
                    Dim hp As Double
                    Dim N0 As Double
                    Dim speedEst As Double
                    Dim u21_ As Double
                    Dim tau0st As Double
                    Dim tau1st As Double
                    Dim kin1 As Double
                    Dim imp1 As Integer
                    Dim imp1Est As Integer
                    Dim d2Est As Double
                    Dim diam_ As Double
                    Dim qsout As Double

                    qin = CDbl(Q1Dsn2Txt.Text)
                    qout = CDbl(Q2Dsn2Txt.Text)
                    hp = CDbl(HpDsn2Txt.Text)
                    N0 = CDbl(rpmDsn2Txt.Text)

                    imp1 = CInt(NimpDsn2Txt.Text)
                    diam_ = CDbl(D2Dsn2Txt.Text)

                    EstimateSegmentCount(imp0, qout, qin, hp, speedEst, imp1Est, tau0st, d2Est, diam_)
                    QoutFrameSizeWorst = diam_ * QinWorst 'estimate the lower frame size setting
                    QoutFrameSizeBest = diam_ * QinBest 'estimate the higher frame size setting

                    diam_RF(imp0, qout, qin, hp, N0, u21_, tau0st, tau1st, kin1, imp1, diam_, QoutFrameSizeWorst, QoutFrameSizeBest)

                    qsout = 4 * qin / (Math.PI * u21_ * 3600 * (diam_ / 1000) ^ 2)

                    Dim eff As Double
                    eff = EffeciencyEst(imp1, qin, kin1)

                    U2Dsn2Txt.Text = Format(u21_, Resources2.StringTable.CachedText470())
                    D2Dsn2Txt.Text = Format(diam_, Resources2.StringTable.ResultFormat())
                    FiDsn2Txt.Text = Format(qsout, Resources2.StringTable.FlowCoefFormat())
                    TauDsn2Txt.Text = Format(tau1st, Resources2.StringTable.HeadCoefFormat())
                    FrameDsn2Lbl.Text = getFrameSizeDia(diam_)
                    GetRecEtapDsn2Txt.Text = Format(eff, Resources2.StringTable.EfficiencyFormat())


                End If

            End If

        End If

        ' Third case: same steps, but several of its inputs and outputs are the differently named
        ' Dsn3TextBox controls.
        If Not (CaseDsn3Txt.Text = Resources2.StringTable.CachedText590()) Then
            If Not (GetQ1Dsn3TextBox.Text = Resources2.StringTable.MissingValueText() Or Q2Dsn3Txt.Text = Resources2.StringTable.MissingValueText() Or GetHpDsn3TextBox.Text = Resources2.StringTable.MissingValueText() Or NimpDsn3Txt.Text = Resources2.StringTable.MissingValueText() Or D2Dsn3Txt.Text = Resources2.StringTable.MissingValueText() Or GetRpmDsn3TextBox.Text = Resources2.StringTable.MissingValueText()) Then
                If Not (GetQ1Dsn3TextBox.Text = Resources2.StringTable.CachedText588() Or Q2Dsn3Txt.Text = Resources2.StringTable.CachedText588() Or GetHpDsn3TextBox.Text = Resources2.StringTable.CachedText588() Or NimpDsn3Txt.Text = Resources2.StringTable.CachedText588() Or D2Dsn3Txt.Text = Resources2.StringTable.CachedText588() Or GetRpmDsn3TextBox.Text = Resources2.StringTable.CachedText588()) Then
                    Dim imp0 As Double
                    Dim qin As Double
                    Dim qout As Double
                    Dim hp As Double
                    Dim N0 As Double
                    Dim speedEst As Double
                    Dim u21_ As Double
                    Dim tau0st As Double
                    Dim tau1st As Double
                    Dim kin1 As Double
                    Dim diam_ As Double
                    Dim imp1 As Integer
                    Dim imp1Est As Integer
                    Dim d2Est As Double
                    Dim qsout As Double

                    qin = CDbl(GetQ1Dsn3TextBox.Text)
                    qout = CDbl(Q2Dsn3Txt.Text)
                    hp = CDbl(GetHpDsn3TextBox.Text)
                    N0 = CDbl(GetRpmDsn3TextBox.Text)

                    imp1 = CInt(NimpDsn3Txt.Text)
                    diam_ = CDbl(D2Dsn3Txt.Text)

                    EstimateSegmentCount(imp0, qout, qin, hp, speedEst, imp1Est, tau0st, d2Est, diam_)
                    QoutFrameSizeWorst = diam_ * QinWorst 'estimate the lower frame size setting
                    QoutFrameSizeBest = diam_ * QinBest 'estimate the higher frame size setting

                    diam_RF(imp0, qout, qin, hp, N0, u21_, tau0st, tau1st, kin1, imp1, diam_, QoutFrameSizeWorst, QoutFrameSizeBest)

                    qsout = 4 * qin / (Math.PI * u21_ * 3600 * (diam_ / 1000) ^ 2)

                    Dim eff As Double
                    eff = EffeciencyEst(imp1, qin, kin1)

                    GetU2Dsn3TextBox.Text = Format(u21_, Resources2.StringTable.CachedText470())
                    D2Dsn3Txt.Text = Format(diam_, Resources2.StringTable.ResultFormat())
                    GetFiDsn3TextBox.Text = Format(qsout, Resources2.StringTable.FlowCoefFormat())
                    GetTauDsn3TextBox.Text = Format(tau1st, Resources2.StringTable.HeadCoefFormat())
                    FrameDsn3Lbl.Text = getFrameSizeDia(diam_)
                    GetRecEtapDsn3Txt.Text = Format(eff, Resources2.StringTable.EfficiencyFormat())


                End If

            End If

        End If
    End Sub


    ''' <summary>
    ''' Solves the speed for each active, fully filled design case, keeping the entered diameter and
    ''' stage count. The range is the entered speed times the factors in GetNLowerTxt and
    ''' GetNUpperTxt, and the result overwrites the entered speed.
    ''' </summary>
    Private Sub UpdateSpeedResults() ''final speed for frame size

        Dim QinWorst As Double
        Dim QinBest As Double

        QinWorst = CDbl(GetNLowerTxt.Text)
        QinBest = CDbl(GetNUpperTxt.Text)

        Dim QoutFrameSizeBest, QoutFrameSizeWorst As Double

        If Not (CaseDsn1Txt.Text = Resources2.StringTable.CachedText590()) Then
            If Not (Q1Dsn1Txt.Text = Resources2.StringTable.MissingValueText() Or Q2Dsn1Txt.Text = Resources2.StringTable.MissingValueText() Or HpDsn1Txt.Text = Resources2.StringTable.MissingValueText() Or NimpDsn1Txt.Text = Resources2.StringTable.MissingValueText() Or D2Dsn1Txt.Text = Resources2.StringTable.MissingValueText() Or rpmDsn1Txt.Text = Resources2.StringTable.MissingValueText()) Then
                If Not (Q1Dsn1Txt.Text = Resources2.StringTable.CachedText588() Or Q2Dsn1Txt.Text = Resources2.StringTable.CachedText588() Or HpDsn1Txt.Text = Resources2.StringTable.CachedText588() Or NimpDsn1Txt.Text = Resources2.StringTable.CachedText588() Or D2Dsn1Txt.Text = Resources2.StringTable.CachedText588() Or rpmDsn1Txt.Text = Resources2.StringTable.CachedText588()) Then
                    Dim imp0 As Double
                    Dim qin As Double
                    Dim qout As Double
                    Dim hp As Double
                    Dim rpm As Double
                    Dim N0 As Double
                    Dim u21_ As Double
                    Dim tau0st As Double
                    Dim tau1st As Double
                    Dim kin1 As Double
                    Dim imp1 As Integer
                    Dim imp1Est As Integer
                    Dim d2Est As Double
                    Dim diamIn As Double
                    Dim diam_ As Double
                    Dim qsout As Double


                    qin = CDbl(Q1Dsn1Txt.Text)
                    qout = CDbl(Q2Dsn1Txt.Text)
                    hp = CDbl(HpDsn1Txt.Text)
                    imp1 = CInt(NimpDsn1Txt.Text)
                    diam_ = CDbl(D2Dsn1Txt.Text)
                    rpm = CDbl(rpmDsn1Txt.Text)

                    ' The estimated speed lands in N0 only as a starting value, since speed_RF
                    ' overwrites it with the solved speed or 0.
                    EstimateSegmentCount(imp0, qout, qin, hp, N0, imp1Est, tau0st, d2Est, diamIn)

                    ' For rpm = 3000 with factors 0.9 and 1.1, the search starts between 2700 and
                    ' 3300.
                    QoutFrameSizeWorst = rpm * QinWorst 'estimate the lower speed setting
                    QoutFrameSizeBest = rpm * QinBest 'estimate the higher speed setting

                    ' The entered diameter stays fixed here; only the speed is searched.
                    speed_RF(imp0, qout, qin, hp, N0, u21_, tau0st, tau1st, kin1, imp1, diam_, QoutFrameSizeWorst, QoutFrameSizeBest)
                    qsout = 4 * qin / (Math.PI * u21_ * 3600 * (diam_ / 1000) ^ 2)

                    Dim eff As Double
                    eff = EffeciencyEst(imp1, qin, kin1)


                    U2Dsn1Txt.Text = Format(u21_, Resources2.StringTable.CachedText470())
                    ' The solved speed replaces the entered one and is 0 if the search failed, so
                    ' a later click builds its range from that value.
                    rpmDsn1Txt.Text = Format(N0, Resources2.StringTable.ResultFormat())
                    FiDsn1Txt.Text = Format(qsout, Resources2.StringTable.FlowCoefFormat())
                    TauDsn1Txt.Text = Format(tau1st, Resources2.StringTable.HeadCoefFormat())

                    FrameDsn1Lbl.Text = getFrameSizeDia(diam_)
                    GetRecEtapDsn1Txt.Text = Format(eff, Resources2.StringTable.EfficiencyFormat())

                End If

            End If

        End If


        If Not (CaseDsn2Txt.Text = Resources2.StringTable.CachedText590()) Then
            If Not (Q1Dsn2Txt.Text = Resources2.StringTable.MissingValueText() Or Q2Dsn2Txt.Text = Resources2.StringTable.MissingValueText() Or HpDsn2Txt.Text = Resources2.StringTable.MissingValueText() Or NimpDsn2Txt.Text = Resources2.StringTable.MissingValueText() Or D2Dsn2Txt.Text = Resources2.StringTable.MissingValueText() Or rpmDsn2Txt.Text = Resources2.StringTable.MissingValueText()) Then
                If Not (Q1Dsn2Txt.Text = Resources2.StringTable.CachedText588() Or Q2Dsn2Txt.Text = Resources2.StringTable.CachedText588() Or HpDsn2Txt.Text = Resources2.StringTable.CachedText588() Or NimpDsn2Txt.Text = Resources2.StringTable.CachedText588() Or D2Dsn2Txt.Text = Resources2.StringTable.CachedText588() Or rpmDsn2Txt.Text = Resources2.StringTable.CachedText588()) Then
                    Dim imp0 As Double
                    Dim qin As Double
                    Dim qout As Double
                    Dim hp As Double
                    Dim rpm As Double
                    Dim N0 As Double
                    Dim u21_ As Double
                    Dim tau0st As Double
                    Dim tau1st As Double
                    Dim kin1 As Double
                    Dim imp1 As Integer
                    Dim imp1Est As Integer
                    Dim d2Est As Double
                    Dim diamIn As Double
                    Dim diam_ As Double
                    Dim qsout As Double

                    qin = CDbl(Q1Dsn2Txt.Text)
                    qout = CDbl(Q2Dsn2Txt.Text)
                    hp = CDbl(HpDsn2Txt.Text)
                    imp1 = CInt(NimpDsn2Txt.Text)
                    diam_ = CDbl(D2Dsn2Txt.Text)
                    rpm = CDbl(rpmDsn2Txt.Text)

                    EstimateSegmentCount(imp0, qout, qin, hp, N0, imp1Est, tau0st, d2Est, diamIn)
                    QoutFrameSizeWorst = rpm * QinWorst 'estimate the lower speed setting
                    QoutFrameSizeBest = rpm * QinBest 'estimate the higher speed setting

                    speed_RF(imp0, qout, qin, hp, N0, u21_, tau0st, tau1st, kin1, imp1, diam_, QoutFrameSizeWorst, QoutFrameSizeBest)

                    qsout = 4 * qin / (Math.PI * u21_ * 3600 * (diam_ / 1000) ^ 2)

                    Dim eff As Double
                    eff = EffeciencyEst(imp1, qin, kin1)

                    U2Dsn2Txt.Text = Format(u21_, Resources2.StringTable.CachedText470())
                    rpmDsn2Txt.Text = Format(N0, Resources2.StringTable.ResultFormat())
                    FiDsn2Txt.Text = Format(qsout, Resources2.StringTable.FlowCoefFormat())
                    TauDsn2Txt.Text = Format(tau1st, Resources2.StringTable.HeadCoefFormat())
                    FrameDsn2Lbl.Text = getFrameSizeDia(diam_)
                    GetRecEtapDsn2Txt.Text = Format(eff, Resources2.StringTable.EfficiencyFormat())


                End If

            End If

        End If

        If Not (CaseDsn3Txt.Text = Resources2.StringTable.CachedText590()) Then
            If Not (GetQ1Dsn3TextBox.Text = Resources2.StringTable.MissingValueText() Or Q2Dsn3Txt.Text = Resources2.StringTable.MissingValueText() Or GetHpDsn3TextBox.Text = Resources2.StringTable.MissingValueText() Or NimpDsn3Txt.Text = Resources2.StringTable.MissingValueText() Or D2Dsn3Txt.Text = Resources2.StringTable.MissingValueText() Or GetRpmDsn3TextBox.Text = Resources2.StringTable.MissingValueText()) Then
                If Not (GetQ1Dsn3TextBox.Text = Resources2.StringTable.CachedText588() Or Q2Dsn3Txt.Text = Resources2.StringTable.CachedText588() Or GetHpDsn3TextBox.Text = Resources2.StringTable.CachedText588() Or NimpDsn3Txt.Text = Resources2.StringTable.CachedText588() Or D2Dsn3Txt.Text = Resources2.StringTable.CachedText588() Or GetRpmDsn3TextBox.Text = Resources2.StringTable.CachedText588()) Then
                    Dim imp0 As Double
                    Dim qin As Double
                    Dim qout As Double
                    Dim hp As Double
                    Dim rpm As Double
                    Dim N0 As Double
                    Dim u21_ As Double
                    Dim tau0st As Double
                    Dim tau1st As Double
                    Dim kin1 As Double
                    Dim imp1 As Integer
                    Dim imp1Est As Integer
                    Dim d2Est As Double
                    Dim diamIn As Double
                    Dim diam_ As Double

                    Dim qsout As Double

                    qin = CDbl(GetQ1Dsn3TextBox.Text)
                    qout = CDbl(Q2Dsn3Txt.Text)
                    hp = CDbl(GetHpDsn3TextBox.Text)
                    imp1 = CInt(NimpDsn3Txt.Text)
                    diam_ = CDbl(D2Dsn3Txt.Text)
                    rpm = CDbl(GetRpmDsn3TextBox.Text)

                    EstimateSegmentCount(imp0, qout, qin, hp, N0, imp1Est, tau0st, d2Est, diamIn)
                    QoutFrameSizeWorst = rpm * QinWorst 'estimate the lower speed setting
                    QoutFrameSizeBest = rpm * QinBest 'estimate the higher speed setting

                    speed_RF(imp0, qout, qin, hp, N0, u21_, tau0st, tau1st, kin1, imp1, diam_, QoutFrameSizeWorst, QoutFrameSizeBest)

                    qsout = 4 * qin / (Math.PI * u21_ * 3600 * (diam_ / 1000) ^ 2)

                    Dim eff As Double
                    eff = EffeciencyEst(imp1, qin, kin1)

                    GetU2Dsn3TextBox.Text = Format(u21_, Resources2.StringTable.CachedText470())
                    GetRpmDsn3TextBox.Text = Format(N0, Resources2.StringTable.ResultFormat())
                    GetFiDsn3TextBox.Text = Format(qsout, Resources2.StringTable.FlowCoefFormat())
                    GetTauDsn3TextBox.Text = Format(tau1st, Resources2.StringTable.HeadCoefFormat())
                    FrameDsn3Lbl.Text = getFrameSizeDia(diam_)
                    GetRecEtapDsn3Txt.Text = Format(eff, Resources2.StringTable.EfficiencyFormat())


                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Refreshes the selection labels and solves the speed for every case. When GetUpdateEffChkBox
    ''' is checked, it copies each recommended efficiency into that case's efficiency input.
    ''' </summary>
    Private Sub OnSpeedButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles IterateSpeedBtn.Click


        UpdateSelectionLabels()

        UpdateSpeedResults()

        If GetUpdateEffChkBox.Checked Then
            EtapDsn1Txt.Text = GetRecEtapDsn1Txt.Text
            EtapDsn2Txt.Text = GetRecEtapDsn2Txt.Text
            GetEtapDsn3TextBox.Text = GetRecEtapDsn3Txt.Text
        End If

    End Sub
    ''' <summary>
    ''' Diameter counterpart of OnSpeedButtonClick: the same label refresh and efficiency copy,
    ''' around UpdateDiameterResults.
    ''' </summary>
    Private Sub OnDiameterButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles IterateDiamBtn.Click


        UpdateSelectionLabels()


        UpdateDiameterResults()

        If GetUpdateEffChkBox.Checked Then
            EtapDsn1Txt.Text = GetRecEtapDsn1Txt.Text
            EtapDsn2Txt.Text = GetRecEtapDsn2Txt.Text
            GetEtapDsn3TextBox.Text = GetRecEtapDsn3Txt.Text
        End If

    End Sub

End Class
