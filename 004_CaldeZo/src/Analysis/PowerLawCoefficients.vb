' Computes nine quantities F(1) to F(9) from inputs C(1) to C(4), with one Sub for each of four
' fitted coefficient sets. Most terms take the power-law form A2 * x^A3 * C(2)^A4, where x is C(1)
' or C(4). Some terms divide x by 1000 before the power, and some multiply the result by 1000
' after it. Each Sub only reads C and only writes F(1) to F(9), so C needs an upper bound of at
' least 4 and F at least 9. The Subs share no state and can be called in any order.
Namespace Analysis
Module PowerLawCoefficients

    ''' <summary>
    ''' Because ^ binds tighter than *, each term is A2 times the already-powered factors. A
    ''' negative base with a non-integer exponent yields NaN.
    ''' </summary>
    Public Sub ComputeSetOne(ByRef C() As Double, ByRef F() As Double)
        'F1
        Dim A2 As Double = 141.2117178
        Dim A3 As Double = 5.000002446
        Dim A4 As Double = 0.572103372
        ' Dividing C(4) by 1000 before raising it to about the fifth power scales the result by
        ' roughly 1e-15. ComputeSetTwo's F(1) instead uses raw C(4) with a tiny A2.
        F(1) = A2 * (C(4) / 1000) ^ A3 * (C(2) ^ A4)

        'F2
        A2 = 90.05275044
        A3 = 5.000001466
        A4 = 0.636256831
        F(2) = A2 * (C(4) / 1000) ^ A3 * (C(2) ^ A4)

        'F3
        A2 = 0.000001388204815
        A3 = 3.001316504
        A4 = 0.562272895
        F(3) = A2 * (C(4) ^ A3) * (C(2) ^ A4)

        'F4
        A2 = -0.455023826
        A3 = 0.996514662
        A4 = 0.718210261
        F(4) = A2 * (C(4) / 1000) ^ A3 * (C(2) ^ A4)

        'F5
        A2 = 0.000737999
        A3 = 0.999003445
        A4 = 0.424309431
        ' The trailing * 1000 rescales after the power, unlike the division inside the power in
        ' F(1).
        F(5) = A2 * (C(1) ^ A3) * (C(2) ^ A4) * 1000

        'F6
        A2 = 11.30427738
        A3 = 0.7623001874
        A4 = 0.60346924
        F(6) = A2 * (C(1) ^ A3) * (C(2) ^ A4)

        'F7
        F(7) = 0.00032671 * C(1) * 1000

        'F8
        A2 = 1.169205544
        A3 = 0.996918377
        A4 = 0.199467859
        F(8) = A2 * ((C(1) / 1000) ^ A3) * (C(2) ^ A4) * 1000

        'F9
        A2 = -1497.424508
        A3 = 708.8235182
        A4 = 30.82744328
        ' The bracket is quadratic in C(2). With C(2) = 0.2 it is -59.897 + 141.765 + 30.827 =
        ' 112.695, so C(1) = 1000 gives F(9) ≈ 112.695.
        F(9) = (A2 * (C(2) ^ 2) + A3 * C(2) + A4) * C(1) / 1000

    End Sub

    Public Sub ComputeSetTwo(ByRef C() As Double, ByRef F() As Double)
        'F1
        Dim A2 As Double = 3.399275898E-13
        Dim A3 As Double = 4.995611124
        Dim A4 As Double = 0.953876334
        F(1) = A2 * ((C(4)) ^ A3) * (C(2) ^ A4)

        'F2
        A2 = 2.218512723E-13
        A3 = 4.99560657
        A4 = 1.035059499
        F(2) = A2 * ((C(4)) ^ A3) * (C(2) ^ A4)

        'F3
        If C(2) > 0.1273 Then
            A2 = 0.000002994499
            A3 = 2.949458112
            A4 = 0.797630672
        Else
            A2 = 0.0000003294853
            A3 = 2.949433472
            A4 = -0.083583078
        End If
        F(3) = A2 * ((C(4)) ^ A3) * (C(2) ^ A4)

        'F4
        A2 = -0.000345677
        A3 = 0.999106595
        A4 = 0.742956473
        F(4) = A2 * ((C(4)) ^ A3) * (C(2) ^ A4) * 1000

        'F5
        A2 = 0.566104718
        A3 = 1.001262742
        A4 = 0.380342518
        F(5) = A2 * (C(1) ^ A3) * (C(2) ^ A4)

        'F6
        A2 = 0.349177919
        A3 = 0.395563781
        A4 = -0.065446666
        ' Only F(6) depends on C(3). A zero C(3) raised to the negative A4 gives Infinity.
        Dim A5 As Double = 1.17990943
        F(6) = A2 * (C(2) ^ A3) * (C(3) ^ A4) * (C(4) ^ A5)

        'F7
        F(7) = 0.00037599 * C(1) * 1000

        'F8
        A2 = 0.001294741
        A3 = 0.995709048
        A4 = 0.219212753
        F(8) = A2 * (C(1) ^ A3) * (C(2) ^ A4) * 1000

        'F9
        A2 = -1497.424508
        A3 = 708.8235182
        A4 = 30.82744328
        F(9) = (A2 * (C(2) ^ 2) + A3 * C(2) + A4) * C(1) / 1000


    End Sub

    Public Sub ComputeSetThree(ByRef C() As Double, ByRef F() As Double, ByRef LamdaSS As Integer)
        Dim A2 As Double = 21.28631608
        Dim A3 As Double = 4.9999759
        Dim A4 As Double = 0.05431729
        F(1) = A2 * ((C(4) / 1000) ^ A3) * (C(2) ^ A4)

        A2 = 11.08578765
        A3 = 4.999972738
        A4 = 0.060536244
        F(2) = A2 * ((C(4) / 1000) ^ A3) * (C(2) ^ A4)

        A2 = 0.000000178565
        A3 = 2.997996917
        A4 = 0.032836263
        F(3) = A2 * ((C(4)) ^ A3) * (C(2) ^ A4)

        A2 = -0.075966411
        A3 = 0.9113156
        A4 = 0.373084489
        F(4) = A2 * ((C(4) / 1000) ^ A3) * (C(2) ^ A4)

        A2 = 0.000144999
        A3 = 0.995714124
        A4 = 0.053535239
        F(5) = A2 * (C(1) ^ A3) * (C(2) ^ A4) * 1000

        A2 = 0.834252344
        A3 = 0.90368242
        A4 = 0.129937745
        F(6) = A2 * (C(1) ^ A3) * (C(2) ^ A4)

        F(7) = 0.00037614 * C(1) * 1000

        A2 = 0.9085051
        A3 = 0.9877485
        A4 = 0.1042347
        F(8) = A2 * ((C(1) / 1000) ^ A3) * (C(2) ^ A4) * 1000

        ' F(9) here is linear in C(1) and ignores C(2). For example, C(1) = 100 gives 8.645 +
        ' 1.672 = 10.317.
        F(9) = (0.08645086 * C(1)) + 1.67223203

    End Sub

    ''' <summary>
    ''' Uses exactly the formulas and coefficients of ComputeSetThree, so both fill F identically
    ''' for the same C.
    ''' </summary>
    Public Sub ComputeSetFour(ByRef C() As Double, ByRef F() As Double)
        Dim A2 As Double = 21.28631608
        Dim A3 As Double = 4.9999759
        Dim A4 As Double = 0.05431729
        F(1) = A2 * ((C(4) / 1000) ^ A3) * (C(2) ^ A4)

        A2 = 11.08578765
        A3 = 4.999972738
        A4 = 0.060536244
        F(2) = A2 * ((C(4) / 1000) ^ A3) * (C(2) ^ A4)

        A2 = 0.000000178565
        A3 = 2.997996917
        A4 = 0.032836263
        F(3) = A2 * ((C(4)) ^ A3) * (C(2) ^ A4)

        A2 = -0.075966411
        A3 = 0.9113156
        A4 = 0.373084489
        F(4) = A2 * ((C(4) / 1000) ^ A3) * (C(2) ^ A4)

        A2 = 0.000144999
        A3 = 0.995714124
        A4 = 0.053535239
        F(5) = A2 * (C(1) ^ A3) * (C(2) ^ A4) * 1000

        A2 = 0.834252344
        A3 = 0.90368242
        A4 = 0.129937745
        F(6) = A2 * (C(1) ^ A3) * (C(2) ^ A4)

        F(7) = 0.00037614 * C(1) * 1000

        A2 = 0.9085051
        A3 = 0.9877485
        A4 = 0.1042347
        F(8) = A2 * ((C(1) / 1000) ^ A3) * (C(2) ^ A4) * 1000

        F(9) = (0.08645086 * C(1)) + 1.67223203

    End Sub

End Module
End Namespace
