' Provides a Windows Forms calculator that reads a 21-entry composition from TextBox1–TextBox21
' along with state-point fields. It calls external property routines (molx, dzofpt, hotpx and the
' other *otpx calls, h3pt, revh3pt, hpolt2_sd) and writes formatted results into paired inlet and
' outlet text-box groups. On load, RunSequence performs license checks through LicenseGuard and
' the shared LicenseState; a StringTable value then decides whether the composition inputs are
' locked. Button1 runs calc, which starts with ComputeResults(1) and then, depending on check
' boxes, finds or reads an outlet temperature and fills the outlet group through
' ComputeResults(2). RF_TEMP and Func form a root search whose target depends on TextBox67, which
' ComputeResults(1) writes, so the inlet pass must come first.
Imports Localization

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Read once when the form is built; HandleLoad compares it with another table entry to decide
    ''' whether the inputs are locked.
    ''' </summary>
    Dim demo_version As String = StringTable.GetString40()

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Runs LicenseGuard.ValidateAgainstDrives with state 0, then again with state 1 only when
    ''' LicenseGuard.CheckRegistryLicense() returns False; the application is told to exit whenever
    ''' LicenseState.RegistrationStatus is 2 after either pass.
    ''' </summary>
    Private Sub RunSequence()

        Dim utcnow = System.DateTime.UtcNow

        ' ScanMode is stored in the shared LicenseState before the call, so the value passed and
        ' the value other code reads afterwards agree; the second pass repeats this with 1.
        LicenseState.ScanMode = 0
        LicenseGuard.ValidateAgainstDrives(LicenseState.ScanMode)
        If LicenseState.RegistrationStatus = 2 Then
            ' Application.Exit asks the forms to close and returns, so the rest of this method and
            ' of HandleLoad still run after it.
            Application.Exit()
        End If
        LicenseGuard.CheckRegistryLicense()

        If LicenseGuard.CheckRegistryLicense() = False Then
            LicenseState.ScanMode = 1
            LicenseGuard.ValidateAgainstDrives(LicenseState.ScanMode)
        End If

        If LicenseState.RegistrationStatus = 2 Then
            Application.Exit()
        End If


    End Sub


    Private Sub HandleLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RunSequence()
        Me.Text = StringTable.GetString41()
        ' When the values match, the first composition entry is fixed at 100 and made read-only,
        ' and TextBox2–TextBox21 are disabled, so calc and Func read whatever text those boxes
        ' hold.
        If demo_version = StringTable.GetString42() Then
            TextBox1.Text = 100
            TextBox1.ReadOnly = True
            TextBox2.Enabled = 0
            TextBox3.Enabled = 0
            TextBox4.Enabled = 0
            TextBox5.Enabled = 0
            TextBox6.Enabled = 0
            TextBox7.Enabled = 0
            TextBox8.Enabled = 0
            TextBox9.Enabled = 0
            TextBox10.Enabled = 0
            TextBox11.Enabled = 0
            TextBox12.Enabled = 0
            TextBox13.Enabled = 0
            TextBox14.Enabled = 0
            TextBox15.Enabled = 0
            TextBox16.Enabled = 0
            TextBox17.Enabled = 0
            TextBox18.Enabled = 0
            TextBox19.Enabled = 0
            TextBox20.Enabled = 0
            TextBox21.Enabled = 0
            Me.Text = StringTable.GetString43()
        End If
    End Sub

    Private Sub HandleIdle(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    ''' <summary>
    ''' Searches [t0, t0 + 200], with t0 from TextBox37, for a T where Func(T) is within 0.005 of
    ''' zero. It combines a false-position point with inverse quadratic interpolation while keeping
    ''' a sign-changing bracket. Returns the 0 held in tf when the end points show no sign change,
    ''' and -2000 after 50 iterations without meeting the tolerance; calc writes either value
    ''' straight into TextBox53.
    ''' </summary>
    Public Function RF_TEMP() As Double
        Dim u1, u2, u As Double
        Dim e, d, a, br As Double

        ' Tolerance on the residual |Func(tf)|, not on the width of the bracket.
        Dim o As Double = 0.005

        Dim tf, tw As Double
        tf = 0
        Dim ds As Integer
        tw = TextBox37.Text
        ' VB converts the text to a number before adding, so a text of 15 gives 215.
        br = TextBox37.Text + 200
        u1 = Func(tw)
        u2 = Func(br)
        u1 = u1 - u
        u2 = u2 - u
        ' Equal signs, or a zero at either end, end the search with tf still 0; e.g. u1 = 2 and u2
        ' = 5 give 10 >= 0.
        If u1 * u2 >= 0 Then
            RF_TEMP = tf
            Exit Function
        End If
        For ds = 1 To 50
            ' False-position point where the secant through (tw,u1) and (br,u2) reaches zero; e.g.
            ' tw = 10, br = 210, u1 = -4, u2 = 6 gives a = 10 + 4*200/10 = 90.
            a = tw - u1 * (br - tw) / (u2 - u1)
            d = Func(a)
            d = d - u
            ' Lagrange form of T as a quadratic in the residual through (tw,u1), (br,u2) and
            ' (a,d), evaluated at residual 0.
            tf = (tw * u2 * d / ((u1 - u2) * (u1 - d))) + (br * u1 * d / ((u2 - u1) * (u2 - d))) + (a * u1 * u2 / ((d - u1) * (d - u2)))
            ' An interpolated point outside the open bracket is replaced by the midpoint; e.g. tw
            ' = 10, br = 210 gives 110.
            If (tf - tw) * (tf - br) >= 0 Then tf = (tw + br) / 2
            e = Func(tf)
            e = e - u
            If Math.Abs(e) <= o Then
                RF_TEMP = tf
                Exit Function
            End If
            ' Shrinks the bracket while keeping u1 and u2 of opposite signs. If both new residuals
            ' share a sign and a's is smaller, a replaces the end with that sign. If a and tf
            ' straddle the root, they become the new bracket. Otherwise tf replaces the end whose
            ' residual has its sign.
            If (Math.Abs(d) < Math.Abs(e)) And (e * d > 0) Then
                If d * u1 > 0 Then
                    tw = a
                    u1 = d
                Else
                    br = a
                    u2 = d
                End If
            ElseIf e * d < 0 Then
                tw = tf
                u1 = e
                br = a
                u2 = d
            ElseIf (d * u1 > 0) Then
                tw = tf
                u1 = e
            Else
                br = tf
                u2 = e
            End If
        Next   'find root 
        ' Reached only after 50 iterations without |e| <= 0.005.
        tf = -2000

        RF_TEMP = tf
    End Function

    ''' <summary>
    ''' Residual for RF_TEMP. It rereads the composition on every call and evaluates hotpx at
    ''' TextBox52 and the trial temperature T. It then subtracts the target RevGasPower * 3600 /
    ''' TextBox54 + TextBox67. TextBox67 must already hold the inlet value written by
    ''' ComputeResults(1).
    ''' </summary>
    Public Function Func(ByRef T As Double) As Double

        Dim Alkane(21) As Double
        Dim z(21) As Double


        ' Each assignment converts box text to Double; empty or non-numeric text raises a
        ' conversion exception that escapes through RF_TEMP into calc.
        Alkane(1) = TextBox1.Text
        Alkane(2) = TextBox2.Text
        Alkane(3) = TextBox3.Text
        Alkane(4) = TextBox4.Text
        Alkane(5) = TextBox5.Text
        Alkane(6) = TextBox6.Text
        Alkane(7) = TextBox7.Text
        Alkane(8) = TextBox8.Text
        Alkane(9) = TextBox9.Text
        Alkane(10) = TextBox10.Text
        Alkane(11) = TextBox11.Text
        Alkane(12) = TextBox12.Text
        Alkane(13) = TextBox13.Text
        Alkane(14) = TextBox14.Text
        Alkane(15) = TextBox15.Text
        Alkane(16) = TextBox16.Text
        Alkane(17) = TextBox17.Text
        Alkane(18) = TextBox18.Text
        Alkane(19) = TextBox19.Text
        Alkane(20) = TextBox20.Text
        Alkane(21) = TextBox21.Text

        Dim teta As Double = 0

        For s = 1 To 21
            teta = teta + Alkane(s)
        Next s
        Dim xmol As Double
        Dim xmas As Double

        ' molx runs on the entries as typed and again after scaling by 100 (0.9 becomes 90),
        ' matching the order in ComputeResults, so both feed hotpx the same scaled composition.
        molx(xmol, xmas, Alkane(1))


        For s = 1 To 21
            Alkane(s) = 100 * Alkane(s)
        Next s

        molx(xmol, xmas, Alkane(1))
        Dim d As Double
        Dim rho_calc As Double

        d = TextBox52.Text
        dzofpt(d, T, z(1), Alkane(1))
        hotpx(d, T, rho_calc, Alkane(1))

        Dim cs As Double
        ' Arithmetic on the texts follows VB numeric conversion, so a zero in TextBox54 gives an
        ' infinite or NaN target rather than an exception.
        cs = RevGasPower.Text * 3600 / TextBox54.Text + TextBox67.Text
        Return rho_calc - cs

    End Function

    ''' <summary>
    ''' Computes the property set for one state point. r = 1 reads TextBox37/TextBox38 and writes
    ''' TextBox24–TextBox36, TextBox62 and TextBox67. r = 2 reads TextBox53/TextBox52 and writes
    ''' TextBox39–TextBox51, TextBox61 and TextBox68. Both write TextBox22 and TextBox23. Any other
    ''' r leaves t and p3 at 0, which passes the pressure check, fails the temperature check and
    ''' marks the inlet group with -99.
    ''' </summary>
    Private Sub ComputeResults(ByRef r As Integer)
        Dim p3 As Double
        Dim t As Double
        Dim Alkane(21) As Double
        Dim z(21) As Double
        Dim temp_mo As Double
        Dim s As Integer
        Dim V As Double
        Dim wp As Double
        Dim Hs As Double
        Dim hl, m, n, p, v1, cv, ws, capv, capt, rjt, cs, kappa, yj As Double
        Dim wim As Integer

        Dim k As Integer

        ' k stays 1, so only z(1) receives dzofpt's result.
        k = 1
        wim = 0

        cs = TextBox54.Text
        If r = 1 Then
            t = TextBox37.Text
            p3 = TextBox38.Text

        End If


        If r = 2 Then
            t = TextBox53.Text
            p3 = TextBox52.Text

        End If
        Alkane(1) = TextBox1.Text
        Alkane(2) = TextBox2.Text
        Alkane(3) = TextBox3.Text
        Alkane(4) = TextBox4.Text
        Alkane(5) = TextBox5.Text
        Alkane(6) = TextBox6.Text
        Alkane(7) = TextBox7.Text
        Alkane(8) = TextBox8.Text
        Alkane(9) = TextBox9.Text
        Alkane(10) = TextBox10.Text
        Alkane(11) = TextBox11.Text
        Alkane(12) = TextBox12.Text
        Alkane(13) = TextBox13.Text
        Alkane(14) = TextBox14.Text
        Alkane(15) = TextBox15.Text
        Alkane(16) = TextBox16.Text
        Alkane(17) = TextBox17.Text
        Alkane(18) = TextBox18.Text
        Alkane(19) = TextBox19.Text
        Alkane(20) = TextBox20.Text
        Alkane(21) = TextBox21.Text


        ' Values above 70 are rejected with a message and no properties are computed. The outlet
        ' pass clears its own group through MarkOutletRejected, and any other pass writes -99 to
        ' the inlet group.
        If p3 > 70 Then
            MsgBox(StringTable.GetString44(), , StringTable.GetString45())
            If r = 2 Then
                MarkOutletRejected()
                Exit Sub
            End If
            TextBox24.Text = -99
            TextBox25.Text = -99
            TextBox26.Text = -99
            TextBox27.Text = -99
            TextBox28.Text = -99
            TextBox29.Text = -99
            TextBox30.Text = -99
            TextBox31.Text = -99
            TextBox32.Text = -99
            TextBox33.Text = -99
            TextBox34.Text = -99
            TextBox35.Text = -99
            TextBox36.Text = -99
            TextBox22.Text = -99
            TextBox23.Text = -99
            Exit Sub

        End If

        ' The 6–700 window is skipped for the outlet pass when CheckBox1 is checked; in that mode
        ' calc has just written TextBox53 from revh3pt or hpolt2_sd.
        If Not (CheckBox1.Checked And r = 2) Then

            If t > 700 Or t < 6 Then


                MsgBox(StringTable.GetString46(), , StringTable.GetString45())
                If r = 2 Then
                    MarkOutletRejected()
                    Exit Sub
                End If
                TextBox24.Text = -99
                TextBox25.Text = -99
                TextBox26.Text = -99
                TextBox27.Text = -99
                TextBox28.Text = -99
                TextBox29.Text = -99
                TextBox30.Text = -99
                TextBox31.Text = -99
                TextBox32.Text = -99
                TextBox33.Text = -99
                TextBox34.Text = -99
                TextBox35.Text = -99
                TextBox36.Text = -99
                TextBox22.Text = -99
                TextBox23.Text = -99
                Exit Sub
            End If

        End If
        ' teta is the sum of the entries as typed and is shown unscaled in TextBox22; entries
        ' totalling 1 show 1, not 100.
        Dim teta As Double = 0

        For s = 1 To 21
            teta = teta + Alkane(s)
        Next s
        Dim xmol As Double
        Dim xmas As Double

        molx(xmol, xmas, Alkane(1))

        For s = 1 To 21
            Alkane(s) = 100 * Alkane(s)
            temp_mo = Alkane(s)
        Next s

        molx(xmol, xmas, Alkane(1))
        ' v1 = 0 shows teta in TextBox22, sets the other result boxes of both groups to the
        ' GetString30 marker and stops, unless TextBox22 already reads -2. Only v1 > 0 runs
        ' advtpd, and wim = 1 from it only raises a message.
        If CheckBox2.Checked = True Then
            stab_step1(p3, t, v1, Alkane(1))
            k = 1
            If v1 = 0 Then
                MsgBox(StringTable.GetString47(), , StringTable.GetString45())
                If TextBox22.Text <> -2 Then
                    TextBox22.Text = teta : TextBox23.Text = StringTable.GetString30() : TextBox24.Text = StringTable.GetString30() : TextBox25.Text = StringTable.GetString30() : TextBox67.Text = StringTable.GetString30() : TextBox26.Text = StringTable.GetString30() : TextBox27.Text = StringTable.GetString30() : TextBox28.Text = StringTable.GetString30() : TextBox29.Text = StringTable.GetString30() : TextBox30.Text = StringTable.GetString30() : TextBox31.Text = StringTable.GetString30() : TextBox32.Text = StringTable.GetString30() : TextBox33.Text = StringTable.GetString30() : TextBox34.Text = StringTable.GetString30() : TextBox35.Text = StringTable.GetString30() : TextBox36.Text = StringTable.GetString30() : TextBox62.Text = StringTable.GetString30() : TextBox51.Text = StringTable.GetString30() : TextBox50.Text = StringTable.GetString30() : TextBox68.Text = StringTable.GetString30() : TextBox49.Text = StringTable.GetString30() : TextBox48.Text = StringTable.GetString30() : TextBox47.Text = StringTable.GetString30() : TextBox46.Text = StringTable.GetString30() : TextBox45.Text = StringTable.GetString30() : TextBox44.Text = StringTable.GetString30() : TextBox43.Text = StringTable.GetString30() : TextBox42.Text = StringTable.GetString30() : TextBox41.Text = StringTable.GetString30() : TextBox40.Text = StringTable.GetString30() : TextBox39.Text = StringTable.GetString30() : TextBox61.Text = StringTable.GetString30()
                    Exit Sub
                End If
            End If
            If v1 > 0 Then advtpd(p3, t, wim, Alkane(1))
            If wim = 1 Then
                MsgBox(StringTable.GetString48(), , StringTable.GetString49())
            End If
        End If

        ' Each routine receives the same p3, t and scaled composition and returns its value
        ' through the third argument; V is reused below as the divisor for wp.
        dzofpt(p3, t, z(k), Alkane(1))
        dotpx(p3, t, V, Alkane(1))
        zotpx(p3, t, p, Alkane(1))
        hotpx(p3, t, hl, Alkane(1))
        sotpx(p3, t, m, Alkane(1))
        cpotpx(p3, t, n, Alkane(1))
        cvotpx(p3, t, cv, Alkane(1))
        wotpx(p3, t, ws, Alkane(1))
        capvotpx(p3, t, capv, Alkane(1))
        captotpx(p3, t, capt, Alkane(1))
        rjtotpx(p3, t, rjt, Alkane(1))
        uotpx(p3, t, yj, Alkane(1))
        gotpx(p3, t, Hs, Alkane(1))
        aotpx(p3, t, kappa, Alkane(1))


        ' Both operands are Double, so a zero V gives an infinite or NaN result instead of an
        ' exception.
        wp = cs / V

        TextBox22.Text = teta
        ' TextBox23 holds xmol as formatted text; calc later divides by this text, so its rounding
        ' carries into TextBox65.
        TextBox23.Text = Format(xmol, StringTable.GetString50())

        If r = 1 Then

            TextBox24.Text = Format(yj, StringTable.GetString51())
            ' hl goes to TextBox67 and TextBox25 with different formats; calc and Func read these
            ' back as numbers, so their formats set the precision of later differences.
            TextBox67.Text = Format(hl, StringTable.GetString52())
            TextBox25.Text = Format(hl, StringTable.GetString51())
            TextBox26.Text = Format(m, StringTable.GetString51())
            TextBox27.Text = Format(kappa, StringTable.GetString51())
            TextBox28.Text = Format(Hs, StringTable.GetString51())
            TextBox29.Text = Format(capv, StringTable.GetString53())
            TextBox30.Text = Format(capt, StringTable.GetString53())
            TextBox31.Text = Format(rjt, StringTable.GetString53())
            TextBox32.Text = Format(n, StringTable.GetString53())
            TextBox33.Text = Format(cv, StringTable.GetString53())
            TextBox34.Text = Format(p, StringTable.GetString53())
            TextBox35.Text = Format(ws, StringTable.GetString51())
            TextBox36.Text = Format(V, StringTable.GetString54())
            TextBox62.Text = Format(wp, StringTable.GetString55())

        End If

        If r = 2 Then
            TextBox51.Text = Format(yj, StringTable.GetString51())
            TextBox68.Text = Format(hl, StringTable.GetString52())
            TextBox50.Text = Format(hl, StringTable.GetString51())
            TextBox49.Text = Format(m, StringTable.GetString51())
            TextBox48.Text = Format(kappa, StringTable.GetString51())
            TextBox47.Text = Format(Hs, StringTable.GetString51())
            TextBox46.Text = Format(capv, StringTable.GetString53())
            TextBox45.Text = Format(capt, StringTable.GetString53())
            TextBox44.Text = Format(rjt, StringTable.GetString53())
            TextBox43.Text = Format(n, StringTable.GetString53())
            TextBox42.Text = Format(cv, StringTable.GetString53())
            TextBox41.Text = Format(p, StringTable.GetString53())
            TextBox40.Text = Format(ws, StringTable.GetString51())
            TextBox39.Text = Format(V, StringTable.GetString54())
            TextBox61.Text = Format(wp, StringTable.GetString55())

        End If

    End Sub

    ''' <summary>
    ''' Numeric outlet boxes get -99. TextBox50, TextBox68 and the difference boxes TextBox55,
    ''' TextBox69 and TextBox60 get the GetString30 marker, which calc tests before computing from
    ''' them.
    ''' </summary>
    Private Sub MarkOutletRejected()
        TextBox51.Text = -99
        TextBox49.Text = -99
        TextBox48.Text = -99
        TextBox47.Text = -99
        TextBox46.Text = -99
        TextBox45.Text = -99
        TextBox44.Text = -99
        TextBox43.Text = -99
        TextBox42.Text = -99
        TextBox41.Text = -99
        TextBox40.Text = -99
        TextBox39.Text = -99
        TextBox61.Text = -99
        TextBox50.Text = StringTable.GetString30()
        TextBox68.Text = StringTable.GetString30()
        TextBox55.Text = StringTable.GetString30()
        TextBox69.Text = StringTable.GetString30()
        TextBox60.Text = StringTable.GetString30()
    End Sub

    ''' <summary>
    ''' Always runs the inlet pass, and continues only if CheckBox3 is clear and TextBox54 is not
    ''' the marker. The outlet temperature then comes from RF_TEMP when GasPowerChk is checked. When
    ''' CheckBox1 is clear, TextBox53 is used as entered. Otherwise hpolt2_sd or revh3pt solve for
    ''' it from the percentage in TextBox63. Differences of TextBox68 and TextBox67, plus an
    ''' hpolt2_sd step with x = 1, fill the summary boxes.
    ''' </summary>
    Sub calc()
        Dim molfrac(21) As Double
        Dim yy As Double
        Dim DEWTEMP As Object
        Dim r As Integer

        Dim result As Double
        Dim spvo As Double

        molfrac(1) = TextBox1.Text
        molfrac(2) = TextBox2.Text
        molfrac(3) = TextBox3.Text
        molfrac(4) = TextBox4.Text
        molfrac(5) = TextBox5.Text
        molfrac(6) = TextBox6.Text
        molfrac(7) = TextBox7.Text
        molfrac(8) = TextBox8.Text
        molfrac(9) = TextBox9.Text
        molfrac(10) = TextBox10.Text
        molfrac(11) = TextBox11.Text
        molfrac(12) = TextBox12.Text
        molfrac(13) = TextBox13.Text
        molfrac(14) = TextBox14.Text
        molfrac(15) = TextBox15.Text
        molfrac(16) = TextBox16.Text
        molfrac(17) = TextBox17.Text
        molfrac(18) = TextBox18.Text
        molfrac(19) = TextBox19.Text
        molfrac(20) = TextBox20.Text
        molfrac(21) = TextBox21.Text

        r = 1
        ComputeResults(r)
        Dim m3pt, dewp, temp_mo, rotemp, rovapor, x, xl As Double

        If CheckBox3.Checked = False AndAlso TextBox54.Text <> StringTable.GetString30() Then


            If GasPowerChk.Checked = True Then

                ' Running after ComputeResults(1) gives RF_TEMP a current TextBox67; its result,
                ' including the 0 or -2000 fallbacks, becomes the outlet temperature for
                ' ComputeResults(2).
                TextBox53.Text = Format(RF_TEMP(), StringTable.GetString56())

                r = 2
                ComputeResults(r)
                m3pt = TextBox38.Text

                dewp = TextBox52.Text
                temp_mo = TextBox37.Text
                rotemp = TextBox53.Text
                ' h3pt receives TextBox38, TextBox52, TextBox37 and TextBox53 in that order, as
                ' does the else branch despite different variable names. x is shown times 100 in
                ' TextBox56, and xl unscaled in TextBox58.
                h3pt(m3pt, dewp, temp_mo, rotemp, x, xl, molfrac(1))
                TextBox56.Text = Format(100 * x, StringTable.GetString57())
                TextBox58.Text = Format(xl, StringTable.GetString57())

            Else

                If CheckBox1.Checked = False Then

                    r = 2
                    ComputeResults(r)
                End If
                If CheckBox1.Checked = False Then

                    rotemp = TextBox38.Text
                    dewp = TextBox37.Text
                    m3pt = TextBox52.Text
                    temp_mo = TextBox53.Text
                    h3pt(rotemp, m3pt, dewp, temp_mo, x, xl, molfrac(1))
                    TextBox56.Text = Format(100 * x, StringTable.GetString57())
                    TextBox58.Text = Format(xl, StringTable.GetString57())
                Else
                    ' TextBox63 is a percentage: 85 becomes x = 0.85, and the same text is copied
                    ' unchanged to TextBox56.
                    x = TextBox63.Text / 100
                    ' Both routines take TextBox38, TextBox37 and TextBox52 in that order, with
                    ' rovapor second for hpolt2_sd and first for revh3pt. rovapor is written to
                    ' TextBox53 before ComputeResults(2) reads it.
                    If CheckBox4.Checked = True Then

                        m3pt = TextBox38.Text
                        dewp = TextBox37.Text
                        temp_mo = TextBox52.Text

                        hpolt2_sd(m3pt, rovapor, dewp, temp_mo, x, xl, molfrac(1))
                    Else
                        temp_mo = TextBox38.Text
                        dewp = TextBox37.Text
                        m3pt = TextBox52.Text
                        revh3pt(rovapor, temp_mo, dewp, m3pt, x, xl, molfrac(1))


                    End If

                    TextBox53.Text = Format(rovapor, StringTable.GetString58())
                    TextBox58.Text = Format(xl, StringTable.GetString57())
                    TextBox56.Text = TextBox63.Text
                    r = 2
                    ComputeResults(r)
                End If

            End If

            ' Skipped when either pass left its hl box at the marker; TextBox55, TextBox69 and
            ' TextBox60 then keep their earlier text. TextBox60 uses TextBox69 as rounded by its
            ' format; e.g. 12 with TextBox54 = 360 gives 12 * 360 / 3600 = 1.2.
            If TextBox50.Text <> StringTable.GetString30() And TextBox25.Text <> StringTable.GetString30() Then
                TextBox55.Text = Format(TextBox68.Text - TextBox67.Text, StringTable.GetString57())
                TextBox69.Text = Format(TextBox68.Text - TextBox67.Text, StringTable.GetString59())
                TextBox60.Text = Format(TextBox69.Text * TextBox54.Text / 3600, StringTable.GetString60())

            End If

            ' DEWTEMP starts as Nothing, which converts to 0 when assigned to the Double temp_mo,
            ' so hpolt2_sd receives 0 in that argument. The value left in temp_mo is shown in
            ' TextBox64.
            m3pt = TextBox38.Text
            temp_mo = DEWTEMP
            dewp = TextBox37.Text
            rotemp = TextBox52.Text
            x = 1
            hpolt2_sd(m3pt, temp_mo, dewp, rotemp, x, yy, molfrac(1))

            DEWTEMP = temp_mo
            TextBox64.Text = Format(DEWTEMP, StringTable.GetString56())
            x = TextBox52.Text
            rotemp = DEWTEMP
            ' yy becomes spvo minus the inlet value in TextBox25 only when TextBox25 is not the
            ' marker.
            hotpx(x, rotemp, spvo, molfrac(1))
            DEWTEMP = rotemp
            If TextBox25.Text <> StringTable.GetString30() Then

                yy = spvo - TextBox25.Text
            End If
            TextBox59.Text = Format(yy, StringTable.GetString57())
            If TextBox55.Text <> StringTable.GetString30() Then

                ' result stays 0 when TextBox55 holds the marker; otherwise e.g. yy = 3 over a
                ' difference of 12 gives 25.
                result = 100 * yy / (TextBox68.Text - TextBox67.Text)
            End If
            TextBox57.Text = Format(result, StringTable.GetString57())
            ' Divides TextBox54 by the formatted xmol text; a zero there gives an infinite or NaN
            ' value.
            TextBox65.Text = Format(TextBox54.Text / TextBox23.Text * 22.414, StringTable.GetString60())
        End If


    End Sub

    ''' <summary>
    ''' No exception handling wraps calc here, so a conversion failure from any box propagates out
    ''' of the click handler.
    ''' </summary>
    Private Sub HandleCalculate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        calc()


    End Sub
    Private Sub HandleClose(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Me.Close()

    End Sub

End Class
