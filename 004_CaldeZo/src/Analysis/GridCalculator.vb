' Fills hL with row labels in column 0 and, for each data column, results derived from the
' column's own inputs through CompressorSolver and PowerLawCoefficients. It then picks values from
' a delimited lookup file read at run time, stores the results in CompressorSolver's shared
' properties, and saves hL to a delimited file. Data moves only through hL cells and
' CompressorSolver's shared members, so later steps read values that earlier steps wrote.
' ComputeRows ends by calling SaveGrid, and LoadGrid reads that file back. LoadGrid then rebuilds
' the ShaftEnd-derived properties from column 1, rows 1 and 2, where ComputeRows stored its lookup
' results.
Imports AppText

Namespace Analysis
''' <summary>
''' The module keeps no fields of its own; everything that outlives a call is held in hL cells or in
''' CompressorSolver's shared members.
''' </summary>
Module GridCalculator
    ''' <summary>
    ''' Only index 1 of designSet and limitSet is read. flowDivisor divides the release value of the
    ''' last data column only, so a flowDivisor of 0 makes that column's release infinite.
    ''' </summary>
    Public Sub ComputeRows(ByRef rotorSpeed As Double, ByRef designSet As Double(), ByRef limitSet As Double(), ByRef flowDivisor As Double)
        '-----------------Variable---------------------
        Dim slugratio, Ablowoutpresfirst, slugfrictfac, PV, liqdensityfirst As Double
        Dim vco, lcp, release, Ablowoutsuhu, Ab, Aflp, Transtuberminrad As Double
        Dim vth, ANV, vt, headout, avgnvdFo_FS, oillvl, Aor, vwr As Double
        Dim segmenolp, gcancntr, slugdens, voidfraction As Double
        Dim calTCS, setunit As Integer
        Dim arrvalOrig(20) As Double, arrvalMod(30) As Double

        ' Rows named "k + setunit" are rows 11 and up, leaving rows 0 to 10 for the block written
        ' into column 1 near the end. LoadGrid hard-codes the same offset as tm3till8, so the two
        ' must change together.
        setunit = 10

        ' Column 0 gets one label for each row from 0 to 58. Rows 8, 28, 37, 46 and 51 get a bold
        ' 7-point font built from the family name in gA.
        My.Forms.E().hL.Item(0, 0).Value = UiStrings.Ob() & CaldeZo.Drag_Drop.C_PS & UiStrings.aq()
        My.Forms.E().hL.Item(0, 1).Value = UiStrings.OC()
        My.Forms.E().hL.Item(0, 2).Value = UiStrings.Oc()
        My.Forms.E().hL.Item(0, 3).Value = UiStrings.OD()
        My.Forms.E().hL.Item(0, 4).Value = UiStrings.Od()
        My.Forms.E().hL.Item(0, 5).Value = UiStrings.OE()
        My.Forms.E().hL.Item(0, 6).Value = UiStrings.Oe()
        My.Forms.E().hL.Item(0, 7).Value = UiStrings.[OF]()
        My.Forms.E().hL.Item(0, 8).Value = UiStrings.[Of]()
        My.Forms.E().hL.Item(0, 8).Style.Font = New Font(UiStrings.gA(), 7.0F, FontStyle.Bold)
        My.Forms.E().hL.Item(0, 9).Value = UiStrings.OG()
        My.Forms.E().hL.Item(0, 10).Value = UiStrings.Og()
        My.Forms.E().hL.Item(0, 1 + setunit).Value = UiStrings.fM()
        My.Forms.E().hL.Item(0, 2 + setunit).Value = UiStrings.OH()
        My.Forms.E().hL.Item(0, 3 + setunit).Value = UiStrings.Oh()
        My.Forms.E().hL.Item(0, 4 + setunit).Value = UiStrings.OI()
        My.Forms.E().hL.Item(0, 5 + setunit).Value = UiStrings.Oi()
        My.Forms.E().hL.Item(0, 6 + setunit).Value = UiStrings.OJ()
        My.Forms.E().hL.Item(0, 7 + setunit).Value = UiStrings.Oj()
        My.Forms.E().hL.Item(0, 8 + setunit).Value = UiStrings.OK()
        My.Forms.E().hL.Item(0, 9 + setunit).Value = UiStrings.Ok()
        My.Forms.E().hL.Item(0, 10 + setunit).Value = UiStrings.OL()
        My.Forms.E().hL.Item(0, 11 + setunit).Value = UiStrings.Ol()
        My.Forms.E().hL.Item(0, 12 + setunit).Value = UiStrings.bl()
        My.Forms.E().hL.Item(0, 13 + setunit).Value = UiStrings.bM()
        My.Forms.E().hL.Item(0, 14 + setunit).Value = UiStrings.bN()
        My.Forms.E().hL.Item(0, 15 + setunit).Value = UiStrings.bO()
        My.Forms.E().hL.Item(0, 16 + setunit).Value = UiStrings.bS()
        My.Forms.E().hL.Item(0, 17 + setunit).Value = UiStrings.bP()
        My.Forms.E().hL.Item(0, 18 + setunit).Value = UiStrings.OM()
        My.Forms.E().hL.Item(0, 18 + setunit).Style.Font = New Font(UiStrings.gA(), 7.0F, FontStyle.Bold)
        My.Forms.E().hL.Item(0, 19 + setunit).Value = UiStrings.Om()
        My.Forms.E().hL.Item(0, 20 + setunit).Value = UiStrings.[ON]()
        My.Forms.E().hL.Item(0, 21 + setunit).Value = UiStrings.[On]()
        My.Forms.E().hL.Item(0, 22 + setunit).Value = UiStrings.OO()
        My.Forms.E().hL.Item(0, 23 + setunit).Value = UiStrings.Oo()
        My.Forms.E().hL.Item(0, 24 + setunit).Value = UiStrings.OP()
        My.Forms.E().hL.Item(0, 25 + setunit).Value = UiStrings.Op()
        My.Forms.E().hL.Item(0, 26 + setunit).Value = UiStrings.OQ()
        My.Forms.E().hL.Item(0, 27 + setunit).Value = UiStrings.Oq()
        My.Forms.E().hL.Item(0, 27 + setunit).Style.Font = New Font(UiStrings.gA(), 7.0F, FontStyle.Bold)
        My.Forms.E().hL.Item(0, 28 + setunit).Value = UiStrings.[OR]()
        My.Forms.E().hL.Item(0, 29 + setunit).Value = UiStrings.[Or]()
        My.Forms.E().hL.Item(0, 30 + setunit).Value = UiStrings.OS()
        My.Forms.E().hL.Item(0, 31 + setunit).Value = UiStrings.Os()
        My.Forms.E().hL.Item(0, 32 + setunit).Value = UiStrings.OT()
        My.Forms.E().hL.Item(0, 33 + setunit).Value = UiStrings.Ot()
        My.Forms.E().hL.Item(0, 34 + setunit).Value = UiStrings.OU()
        My.Forms.E().hL.Item(0, 35 + setunit).Value = UiStrings.Ou()
        My.Forms.E().hL.Item(0, 36 + setunit).Value = UiStrings.OV()
        My.Forms.E().hL.Item(0, 36 + setunit).Style.Font = New Font(UiStrings.gA(), 7.0F, FontStyle.Bold)
        My.Forms.E().hL.Item(0, 37 + setunit).Value = UiStrings.Ov()
        My.Forms.E().hL.Item(0, 39 + setunit).Value = UiStrings.OW()
        My.Forms.E().hL.Item(0, 38 + setunit).Value = UiStrings.Ow()
        My.Forms.E().hL.Item(0, 40 + setunit).Value = UiStrings.OX()
        My.Forms.E().hL.Item(0, 41 + setunit).Value = UiStrings.Ox()
        My.Forms.E().hL.Item(0, 41 + setunit).Style.Font = New Font(UiStrings.gA(), 7.0F, FontStyle.Bold)
        My.Forms.E().hL.Item(0, 42 + setunit).Value = UiStrings.OY()
        My.Forms.E().hL.Item(0, 43 + setunit).Value = UiStrings.Oy()
        My.Forms.E().hL.Item(0, 44 + setunit).Value = UiStrings.OZ()
        My.Forms.E().hL.Item(0, 45 + setunit).Value = UiStrings.Oz()
        My.Forms.E().hL.Item(0, 46 + setunit).Value = UiStrings.oA()
        My.Forms.E().hL.Item(0, 47 + setunit).Value = UiStrings.oa()
        My.Forms.E().hL.Item(0, 48 + setunit).Value = UiStrings.oB()
        '---------------------------------------------------- 
        Dim USGvelocity, AreaUSG As Double
        Dim presin, tmp1, premedian, tmp2 As Double
        Dim effvelocityUSG, emptypenetationposfirstFS As Double
        Dim emptycap, emptycapv, responsetm, deltatm As Double
        ' xarr has slots 0 to 21, and slots 1 to 21 are filled from Dg columns 15 to 35 of row 0.
        ' Only xarr(1) is passed to the solver calls below.
        Dim xarr(21) As Double
        Dim hhm As Integer
        Dim pcrcbhp As Double
        Dim pgscnd, liqlogcnd As Double
        Dim psepgsd, tgscnd As Double
        Dim y1, y2, avgem, avgec As Double
        Dim inigs, ptubehgh As Double
        Dim tmphgh, inx As Integer
        Dim tmcrcb, tmgascd As Double
        Dim pubtoassard, tmrcr, ptubehgr, tmcrbfit As Double
        Dim avgb, avgc, avgd, vzF10 As Double
        Dim outrws, inealig As Integer
        Dim lookupPath As String
        Dim inj, inig, cek As Integer
        Dim tmcrb, tmgscnd, maxpres As Double
        Dim intmpvn As Integer
        Dim vr As Double
        Dim culim As Integer

        For i As Integer = 1 To 21
            xarr(i) = My.Forms.E().Dg.Item(i + 14, 0).Value
        Next i

        Dim psepsep As Double
        psepsep = My.Forms.E().Dg.Item(4, 0).Value
        Dim psepdwn As Double
        psepdwn = My.Forms.E().Dg.Item(5, 0).Value
        Dim pentlrgsep As Double
        pentlrgsep = My.Forms.E().Dg.Item(12, 0).Value
        ' psepsep becomes the sum of Dg items 4 and 5. That sum is the numerator for rows 36, 44
        ' and 45 of every column and also seeds the lookup search through inigs.
        psepsep = psepsep + psepdwn
        ' Column 0 holds the labels, so the data columns are 1 to ColumnCount − 1. With five
        ' columns FluidIndex is 4. This shared value also bounds the averages and the label text
        ' written later.
        CompressorSolver.FluidIndex = My.Forms.E().hL.ColumnCount - 1
        For j As Integer = 1 To CompressorSolver.FluidIndex
            ' Row 15 is replaced by its product with row 12, and the branches below re-read that
            ' product as Aflp. For example, row 12 = 2 and row 15 = 5 give 10. A second run over
            ' the same hL multiplies by row 12 again, so row 15 must hold its unscaled value on
            ' entry.
            Aflp = My.Forms.E().hL.Item(j, 5 + setunit).Value * My.Forms.E().hL.Item(j, 2 + setunit).Value
            My.Forms.E().hL.Item(j, 5 + setunit).Value = Format$(Aflp, UiStrings.Bq())

            ' Rows 29 and 30 form the first input pair and rows 38 and 39 the second. In each
            ' block below, SubAuto is called on a pair before the property calls on that same
            ' pair. The values left in presin, tmp1, premedian and tmp2 become rows 32 to 35.
            USGvelocity = My.Forms.E().hL.Item(j, 19 + setunit).Value
            AreaUSG = My.Forms.E().hL.Item(j, 20 + setunit).Value
            effvelocityUSG = My.Forms.E().hL.Item(j, 28 + setunit).Value
            emptypenetationposfirstFS = My.Forms.E().hL.Item(j, 29 + setunit).Value
            '================ USG PVT================
            CompressorSolver.SubAuto(USGvelocity, AreaUSG, xarr(1))
            CompressorSolver.Captotpx(USGvelocity, AreaUSG, presin, xarr(1))
            CompressorSolver.Capvotpx(USGvelocity, AreaUSG, tmp1, xarr(1))
            CompressorSolver.Zotpx(USGvelocity, AreaUSG, premedian, xarr(1))
            CompressorSolver.Dotpx(USGvelocity, AreaUSG, tmp2, xarr(1))

            '================FS PVT ==============
            CompressorSolver.SubAuto(USGvelocity, AreaUSG, xarr(1))
            CompressorSolver.Captotpx(USGvelocity, AreaUSG, presin, xarr(1))
            CompressorSolver.Capvotpx(USGvelocity, AreaUSG, tmp1, xarr(1))
            CompressorSolver.Zotpx(USGvelocity, AreaUSG, premedian, xarr(1))
            CompressorSolver.Dotpx(USGvelocity, AreaUSG, tmp2, xarr(1))
            '================ Empty PVT=============
            CompressorSolver.SubAuto(effvelocityUSG, emptypenetationposfirstFS, xarr(1))
            CompressorSolver.Captotpx(effvelocityUSG, emptypenetationposfirstFS, emptycap, xarr(1))
            CompressorSolver.Capvotpx(effvelocityUSG, emptypenetationposfirstFS, emptycapv, xarr(1))
            CompressorSolver.Zotpx(effvelocityUSG, emptypenetationposfirstFS, responsetm, xarr(1))
            CompressorSolver.Dotpx(effvelocityUSG, emptypenetationposfirstFS, deltatm, xarr(1))

            My.Forms.E().hL.Item(j, 22 + setunit).Value = Format$(premedian, UiStrings.Bp())
            My.Forms.E().hL.Item(j, 23 + setunit).Value = Format$(presin, UiStrings.av())
            My.Forms.E().hL.Item(j, 24 + setunit).Value = Format$(tmp1, UiStrings.av())
            My.Forms.E().hL.Item(j, 25 + setunit).Value = Format$(tmp2, UiStrings.BQ())
            ' Row 36 is psepsep / tmp2; for example, 1000 / 4 gives 250. Row 44 divides by deltatm
            ' the same way, and row 45 stores psepsep itself. A zero divisor yields a Double
            ' infinity rather than an exception.
            My.Forms.E().hL.Item(j, 26 + setunit).Value = Format$(psepsep / tmp2, UiStrings.gY())

            ' Row 31 copies Dg item 9 into every data column unchanged.
            My.Forms.E().hL.Item(j, 21 + setunit).Value = Format$(My.Forms.E().Dg.Item(9, 0).Value, UiStrings.Bp())

            My.Forms.E().hL.Item(j, 30 + setunit).Value = Format$(responsetm, UiStrings.Bp())
            My.Forms.E().hL.Item(j, 31 + setunit).Value = Format$(emptycap, UiStrings.av())
            My.Forms.E().hL.Item(j, 32 + setunit).Value = Format$(emptycapv, UiStrings.av())
            My.Forms.E().hL.Item(j, 33 + setunit).Value = Format$(deltatm, UiStrings.BQ())
            My.Forms.E().hL.Item(j, 34 + setunit).Value = Format$(psepsep / deltatm, UiStrings.gY())
            My.Forms.E().hL.Item(j, 35 + setunit).Value = Format$(psepsep, UiStrings.gY())

            ' Row 11 takes the text of the control whose name is UiStrings.Cq() followed by j +
            ' 17, for example suffix 18 for column 1 and 21 for column 4. Controls.Find with True
            ' also searches nested controls. Indexing (0) throws IndexOutOfRangeException when no
            ' control has that name.
            My.Forms.E().hL.Item(j, 1 + setunit).Value = My.Forms.E().Controls.Find(UiStrings.Cq() & CStr(j + 17), True)(0).Text
            ' The first three blocks test row 11 against three different strings. The fourth block
            ' runs only when none of those three matched, so each column goes through at least one
            ' block.
            If My.Forms.E().hL.Item(j, 1 + setunit).Value = UiStrings.ob() Then   '-----Bubbly GLCD--------
                Dim avgnvdFc_UF, avgnvdFc_FS, cimirae, xe, ye, yeg As Double
                'PIPE AREA
                Ab = My.Forms.E().hL.Item(j, 2 + setunit).Value
                Aflp = My.Forms.E().hL.Item(j, 5 + setunit).Value
                ' Row 13 gets a provisional 0.39 × Aflp, which is replaced at the end of the block
                ' by arrvalMod(7). Row 14 is 1.42 × Aflp, so Aflp = 10 gives 14.2. For the last
                ' column, row 14 is instead 1.5 × row 12.
                My.Forms.E().hL.Item(j, 3 + setunit).Value = Format$(0.39 * Aflp, UiStrings.Bq())
                My.Forms.E().hL.Item(j, 4 + setunit).Value = Format$(1.42 * Aflp, UiStrings.Bq())

                If j = CompressorSolver.FluidIndex Then
                    My.Forms.E().hL.Item(j, 4 + setunit).Value = Format$(1.5 * My.Forms.E().hL.Item(j, 2 + setunit).Value, UiStrings.Bq())
                End If
                ' calTCS is 0 here, 1 in the second block, 2 in the third and 0 in the fourth. It
                ' is the last argument to both AdvAero calls.
                calTCS = 0
                liqdensityfirst = My.Forms.E().hL.Item(j, 24 + setunit).Value
                PV = 0.1
                segmenolp = My.Forms.E().hL.Item(j, 12 + setunit).Value
                gcancntr = My.Forms.E().hL.Item(j, 13 + setunit).Value
                ' vco = row 22 × row 24 and lcp = row 23 × row 25. vco chooses Ablowoutpresfirst,
                ' which is also stored in row 16: 0.1 × 0.15 = 0.015 is below 0.0207, giving 10,
                ' while 0.2 × 0.15 = 0.03 gives 19.
                vco = CDbl(My.Forms.E().hL.Item(j, 12 + setunit).Value) * CDbl(My.Forms.E().hL.Item(j, 14 + setunit).Value)
                lcp = CDbl(My.Forms.E().hL.Item(j, 13 + setunit).Value) * CDbl(My.Forms.E().hL.Item(j, 15 + setunit).Value)
                If vco < 0.0207 Then
                    Ablowoutpresfirst = 10
                Else
                    Ablowoutpresfirst = 19
                End If
                Ablowoutsuhu = My.Forms.E().hL.Item(j, 16 + setunit).Value
                ' Row 27 is taken as a percentage, so 5 becomes 0.05. For the last column it is
                ' then divided by flowDivisor, so a flowDivisor of 2 gives 0.025.
                release = My.Forms.E().hL.Item(j, 17 + setunit).Value / 100
                If j = CompressorSolver.FluidIndex Then release = release / flowDivisor

                ' With segmenolp = 0.5, slugratio ≈ 67.258 − 40.489 + 20.886 × log10(0.8731) ≈
                ' 25.54. Log10 needs a positive argument: segmenolp = 0 gives −Infinity and a
                ' negative value gives NaN, and either one reaches row 18 and AdvAero.
                slugratio = 67.25779283 - 80.9783587 * segmenolp + 20.88559489 * Math.Log10(segmenolp * 1.746278387)
                ' The same formula is used in all four blocks, and the result goes to row 19. For
                ' example, Ab = 100 and rotorSpeed = 3000 give π × 100 × 3000 × 0.001 / 60 ≈
                ' 15.71.
                Transtuberminrad = Math.PI * Ab * rotorSpeed * 0.001 / 60 ' in meters
                ' Aflp = 10 gives 0.0085 × 10 + 0.8 = 0.885.
                slugfrictfac = 0.0085 * Aflp + 0.8
                My.Forms.E().hL.Item(j, 8 + setunit).Value = Format$(slugratio, UiStrings.BQ())
                My.Forms.E().hL.Item(j, 6 + setunit).Value = Ablowoutpresfirst
                ' AdvAero runs twice on the same output variables. The first call uses
                ' limitSet(1), designSet(1), segmenolp and gcancntr, and only its vt is kept, in
                ' row 47, before the second call. The second call uses release, Ablowoutsuhu, vco
                ' and lcp, and supplies vth, oillvl, ANV and Aor for rows 17, 20, 21 and 50.
                ' Moving row 47's write after the second call would change what it stores.
                CompressorSolver.AdvAero(headout, ANV, avgnvdFo_FS, oillvl, vth, slugratio, Aor, vwr, vt, liqdensityfirst, Ablowoutpresfirst, limitSet(1), PV, designSet(1), segmenolp, gcancntr, Aflp, Transtuberminrad, slugfrictfac, calTCS)
                My.Forms.E().hL.Item(j, 37 + setunit).Value = Format$(vt, UiStrings.BQ())

                CompressorSolver.AdvAero(headout, ANV, avgnvdFo_FS, oillvl, vth, slugratio, Aor, vwr, vt, liqdensityfirst, Ablowoutpresfirst, release, PV, Ablowoutsuhu, vco, lcp, Aflp, Transtuberminrad, slugfrictfac, calTCS)

                My.Forms.E().hL.Item(j, 7 + setunit).Value = Format$(vth, UiStrings.BQ())
                My.Forms.E().hL.Item(j, 9 + setunit).Value = Format$(Transtuberminrad, UiStrings.BQ())
                ' Row 20 is oillvl divided by 1 plus cx.Text / 100, so a text of 20 divides by
                ' 1.2. CDbl throws InvalidCastException when that text is not numeric.
                My.Forms.E().hL.Item(j, 10 + setunit).Value = Format$((oillvl) / ((CDbl(My.Forms.E().cx.Text) / 100) + 1), UiStrings.BQ())
                My.Forms.E().hL.Item(j, 11 + setunit).Value = Format$(ANV, UiStrings.av())

                ' Row 50 is row 35 divided by Aor. It is read back a few lines below as the
                ' divisor of yeg, so this write must come first.
                My.Forms.E().hL.Item(j, 40 + setunit).Value = Format$(CDbl(My.Forms.E().hL.Item(j, 25 + setunit).Value) / Aor, UiStrings.BQ())

                ' Hotpx is evaluated on each input pair, each time right after SubAuto on that
                ' pair. The difference FS − UF, scaled by release + PV, becomes cimirae. For
                ' example, 120 − 80 with release 0.05 gives 40 × 0.15 = 6.
                CompressorSolver.SubAuto(USGvelocity, AreaUSG, xarr(1))
                CompressorSolver.Hotpx(USGvelocity, AreaUSG, avgnvdFc_UF, xarr(1))
                CompressorSolver.SubAuto(effvelocityUSG, emptypenetationposfirstFS, xarr(1))
                CompressorSolver.Hotpx(effvelocityUSG, emptypenetationposfirstFS, avgnvdFc_FS, xarr(1))

                cimirae = avgnvdFc_FS - avgnvdFc_UF
                cimirae = cimirae * (release + PV)
                vr = release + PV
                culim = 3
                ' After this call xe and ye are used as a new pair: SubAuto and then Dotpx on them
                ' give yeg.
                CompressorSolver.P2t2headSdPc(USGvelocity, xe, AreaUSG, ye, vr, cimirae, culim, xarr(1))

                CompressorSolver.SubAuto(ye, xe, xarr(1))
                CompressorSolver.Dotpx(ye, xe, yeg, xarr(1))

                ' slugdens = (yeg / row 50) ^ row 34 and voidfraction = slugdens ^ ((row 33 − 1) /
                ' row 33). With a ratio of 2, row 34 = 1 and row 33 = 1.4, slugdens is 2 and
                ' voidfraction is 2 ^ 0.2857 ≈ 1.219.
                slugdens = (yeg / CDbl(My.Forms.E().hL.Item(j, 40 + setunit).Value)) ^ CDbl(My.Forms.E().hL.Item(j, 24 + setunit).Value)
                voidfraction = slugdens ^ ((CDbl(My.Forms.E().hL.Item(j, 23 + setunit).Value) - 1) / CDbl(My.Forms.E().hL.Item(j, 23 + setunit).Value))

                ' Row 49 gets xe / voidfraction and row 48 gets ye / slugdens.
                My.Forms.E().hL.Item(j, 39 + setunit).Value = Format$(xe / voidfraction, UiStrings.BQ())
                My.Forms.E().hL.Item(j, 38 + setunit).Value = Format$(ye / slugdens, UiStrings.av())

                ' Slots 1 to 4 of arrvalOrig carry this column's Aflp, segmenolp, gcancntr and Ab.
                ' ComputeSetFour fills arrvalMod, whose slots 1 to 8 go to rows 52 to 58 and row
                ' 13. Both arrays are reused by every column and block, so a slot a routine leaves
                ' unwritten keeps an earlier column's value.
                arrvalOrig(1) = Aflp
                arrvalOrig(2) = segmenolp
                arrvalOrig(3) = gcancntr
                arrvalOrig(4) = Ab
                PowerLawCoefficients.ComputeSetFour(arrvalOrig, arrvalMod)

                My.Forms.E().hL.Item(j, 42 + setunit).Value = Format$(arrvalMod(1) * 1, UiStrings.Bp())
                My.Forms.E().hL.Item(j, 43 + setunit).Value = Format$(arrvalMod(2) * 1, UiStrings.Bp())
                My.Forms.E().hL.Item(j, 44 + setunit).Value = Format$(arrvalMod(3), UiStrings.BQ())
                My.Forms.E().hL.Item(j, 45 + setunit).Value = Format$(arrvalMod(4), UiStrings.BQ())
                My.Forms.E().hL.Item(j, 46 + setunit).Value = Format$(arrvalMod(5), UiStrings.gY())
                My.Forms.E().hL.Item(j, 48 + setunit).Value = Format$(arrvalMod(6), UiStrings.gY())

                ' For the last column, row 58 is overwritten with the already formatted text of
                ' row 56 instead of arrvalMod(6).
                If j = CompressorSolver.FluidIndex Then
                    My.Forms.E().hL.Item(j, 48 + setunit).Value = My.Forms.E().hL.Item(j, 46 + setunit).Value
                End If

                My.Forms.E().hL.Item(j, 47 + setunit).Value = Format$(arrvalMod(8), UiStrings.gY())
                ' This replaces the provisional 0.39 × Aflp in row 13. The average stored in
                ' IsentropicEfficiency near the end reads this final row-13 value.
                My.Forms.E().hL.Item(j, 3 + setunit).Value = Format$(arrvalMod(7), UiStrings.Bq())
            End If

            ' This block differs from the previous one only in its coefficients, its calTCS, and
            ' its call to ComputeSetTwo.
            If My.Forms.E().hL.Item(j, 1 + setunit).Value = UiStrings.oC() Then   '-----Slug GLCD--------
                Dim avgnvdFc_UF, avgnvdFc_FS, cimirae, xe, ye, yeg As Double
                Ab = My.Forms.E().hL.Item(j, 2 + setunit).Value
                Aflp = My.Forms.E().hL.Item(j, 5 + setunit).Value
                My.Forms.E().hL.Item(j, 3 + setunit).Value = Format$(0.39 * Aflp, UiStrings.Bq())
                ' For Aflp = 10, row 14 is 16.2. The last column instead gets 1.7 × row 12.
                My.Forms.E().hL.Item(j, 4 + setunit).Value = Format$(1.62 * Aflp, UiStrings.Bq())

                If j = CompressorSolver.FluidIndex Then
                    My.Forms.E().hL.Item(j, 4 + setunit).Value = Format$(1.7 * My.Forms.E().hL.Item(j, 2 + setunit).Value, UiStrings.Bq())
                End If

                calTCS = 1

                liqdensityfirst = My.Forms.E().hL.Item(j, 24 + setunit).Value
                PV = 0.1

                segmenolp = My.Forms.E().hL.Item(j, 12 + setunit).Value
                gcancntr = My.Forms.E().hL.Item(j, 13 + setunit).Value
                vco = CDbl(My.Forms.E().hL.Item(j, 12 + setunit).Value) * CDbl(My.Forms.E().hL.Item(j, 14 + setunit).Value)
                lcp = CDbl(My.Forms.E().hL.Item(j, 13 + setunit).Value) * CDbl(My.Forms.E().hL.Item(j, 15 + setunit).Value)
                ' The threshold here is 0.0956, and the chosen values are reversed in size: vco =
                ' 0.05 gives 17, while 0.1 or more gives 15.
                If vco < 0.0956 Then
                    Ablowoutpresfirst = 17
                Else
                    Ablowoutpresfirst = 15
                End If
                Ablowoutsuhu = My.Forms.E().hL.Item(j, 16 + setunit).Value
                release = My.Forms.E().hL.Item(j, 17 + setunit).Value / 100
                If j = CompressorSolver.FluidIndex Then release = release / flowDivisor
                ' slugratio is fixed at 50 here, so this block has no Log10 and accepts segmenolp
                ' ≤ 0.
                slugratio = 50
                Transtuberminrad = Math.PI * Ab * rotorSpeed * 0.001 / 60 ' in meters
                ' Aflp = 10 gives 0.01 × 10 + 0.057 = 0.157.
                slugfrictfac = 0.01 * Aflp + 0.057
                My.Forms.E().hL.Item(j, 8 + setunit).Value = Format$(slugratio, UiStrings.BQ())
                My.Forms.E().hL.Item(j, 6 + setunit).Value = Ablowoutpresfirst
                ' Same two-call pattern as the first block: only vt from the first call is kept,
                ' in row 47.
                CompressorSolver.AdvAero(headout, ANV, avgnvdFo_FS, oillvl, vth, slugratio, Aor, vwr, vt, liqdensityfirst, Ablowoutpresfirst, limitSet(1), PV, designSet(1), segmenolp, gcancntr, Aflp, Transtuberminrad, slugfrictfac, calTCS)
                My.Forms.E().hL.Item(j, 37 + setunit).Value = Format$(vt, UiStrings.BQ())
                CompressorSolver.AdvAero(headout, ANV, avgnvdFo_FS, oillvl, vth, slugratio, Aor, vwr, vt, liqdensityfirst, Ablowoutpresfirst, release, PV, Ablowoutsuhu, vco, lcp, Aflp, Transtuberminrad, slugfrictfac, calTCS)
                My.Forms.E().hL.Item(j, 7 + setunit).Value = Format$(vth, UiStrings.BQ())
                My.Forms.E().hL.Item(j, 9 + setunit).Value = Format$(Transtuberminrad, UiStrings.BQ())
                My.Forms.E().hL.Item(j, 10 + setunit).Value = Format$((oillvl) / ((CDbl(My.Forms.E().cx.Text) / 100) + 1), UiStrings.BQ())
                My.Forms.E().hL.Item(j, 11 + setunit).Value = Format$(ANV, UiStrings.av())
                My.Forms.E().hL.Item(j, 40 + setunit).Value = Format$(CDbl(My.Forms.E().hL.Item(j, 25 + setunit).Value) / Aor, UiStrings.BQ())
                CompressorSolver.SubAuto(USGvelocity, AreaUSG, xarr(1))
                CompressorSolver.Hotpx(USGvelocity, AreaUSG, avgnvdFc_UF, xarr(1))
                CompressorSolver.SubAuto(effvelocityUSG, emptypenetationposfirstFS, xarr(1))
                CompressorSolver.Hotpx(effvelocityUSG, emptypenetationposfirstFS, avgnvdFc_FS, xarr(1))
                cimirae = avgnvdFc_FS - avgnvdFc_UF
                cimirae = cimirae * (release + PV)
                vr = release + PV
                culim = 3
                CompressorSolver.P2t2headSdPc(USGvelocity, xe, AreaUSG, ye, vr, cimirae, culim, xarr(1))

                CompressorSolver.SubAuto(ye, xe, xarr(1))
                CompressorSolver.Dotpx(ye, xe, yeg, xarr(1))

                slugdens = (yeg / CDbl(My.Forms.E().hL.Item(j, 40 + setunit).Value)) ^ CDbl(My.Forms.E().hL.Item(j, 24 + setunit).Value)
                voidfraction = slugdens ^ ((CDbl(My.Forms.E().hL.Item(j, 23 + setunit).Value) - 1) / CDbl(My.Forms.E().hL.Item(j, 23 + setunit).Value))
                My.Forms.E().hL.Item(j, 39 + setunit).Value = Format$(xe / voidfraction, UiStrings.BQ())
                My.Forms.E().hL.Item(j, 38 + setunit).Value = Format$(ye / slugdens, UiStrings.av())

                arrvalOrig(1) = Aflp
                arrvalOrig(2) = segmenolp
                arrvalOrig(3) = gcancntr
                arrvalOrig(4) = Ab
                PowerLawCoefficients.ComputeSetTwo(arrvalOrig, arrvalMod)

                My.Forms.E().hL.Item(j, 42 + setunit).Value = Format$(arrvalMod(1) * 1, UiStrings.Bp())
                My.Forms.E().hL.Item(j, 43 + setunit).Value = Format$(arrvalMod(2) * 1, UiStrings.Bp())
                My.Forms.E().hL.Item(j, 44 + setunit).Value = Format$(arrvalMod(3), UiStrings.BQ())
                My.Forms.E().hL.Item(j, 45 + setunit).Value = Format$(arrvalMod(4), UiStrings.BQ())
                My.Forms.E().hL.Item(j, 46 + setunit).Value = Format$(arrvalMod(5), UiStrings.gY())
                My.Forms.E().hL.Item(j, 48 + setunit).Value = Format$(arrvalMod(6), UiStrings.gY())

                If j = CompressorSolver.FluidIndex Then
                    My.Forms.E().hL.Item(j, 48 + setunit).Value = My.Forms.E().hL.Item(j, 46 + setunit).Value
                End If

                My.Forms.E().hL.Item(j, 47 + setunit).Value = Format$(arrvalMod(8), UiStrings.gY())
                My.Forms.E().hL.Item(j, 3 + setunit).Value = Format$(arrvalMod(7), UiStrings.Bq())
            End If

            ' This block uses calTCS 2 and ComputeSetOne; otherwise its steps match the blocks
            ' above.
            If My.Forms.E().hL.Item(j, 1 + setunit).Value = UiStrings.oc() Then   '-----Churn GLCD--------
                Dim avgnvdFc_UF, avgnvdFc_FS, cimirae, xe, ye, yeg As Double
                Ab = My.Forms.E().hL.Item(j, 2 + setunit).Value
                Aflp = My.Forms.E().hL.Item(j, 5 + setunit).Value
                My.Forms.E().hL.Item(j, 3 + setunit).Value = Format$(0.39 * Aflp, UiStrings.Bq())
                ' For Aflp = 10, row 14 is 17.2. The last column gets 1.7 × row 12, as in the
                ' second block.
                My.Forms.E().hL.Item(j, 4 + setunit).Value = Format$(1.72 * Aflp, UiStrings.Bq())

                If j = CompressorSolver.FluidIndex Then
                    My.Forms.E().hL.Item(j, 4 + setunit).Value = Format$(1.7 * My.Forms.E().hL.Item(j, 2 + setunit).Value, UiStrings.Bq())
                End If
                calTCS = 2
                liqdensityfirst = My.Forms.E().hL.Item(j, 24 + setunit).Value
                PV = 0.1

                segmenolp = My.Forms.E().hL.Item(j, 12 + setunit).Value
                gcancntr = My.Forms.E().hL.Item(j, 13 + setunit).Value
                vco = CDbl(My.Forms.E().hL.Item(j, 12 + setunit).Value) * CDbl(My.Forms.E().hL.Item(j, 14 + setunit).Value)
                lcp = CDbl(My.Forms.E().hL.Item(j, 13 + setunit).Value) * CDbl(My.Forms.E().hL.Item(j, 15 + setunit).Value)
                ' vco below 0.0956 gives 9; otherwise 8.
                If vco < 0.0956 Then
                    Ablowoutpresfirst = 9
                Else
                    Ablowoutpresfirst = 8
                End If
                Ablowoutsuhu = My.Forms.E().hL.Item(j, 16 + setunit).Value
                release = My.Forms.E().hL.Item(j, 17 + setunit).Value / 100
                If j = CompressorSolver.FluidIndex Then release = release / flowDivisor

                ' segmenolp = 0.5 gives (54.2 + 22.63) × 0.9 = 69.147.
                slugratio = (108.4 * segmenolp + 22.63) * 0.9
                Transtuberminrad = Math.PI * Ab * rotorSpeed * 0.001 / 60 ' in meters
                ' Aflp = 10 gives 0.919177.
                slugfrictfac = 0.008493 * Aflp + 0.834247
                My.Forms.E().hL.Item(j, 8 + setunit).Value = Format$(slugratio, UiStrings.BQ())
                My.Forms.E().hL.Item(j, 6 + setunit).Value = Ablowoutpresfirst
                CompressorSolver.AdvAero(headout, ANV, avgnvdFo_FS, oillvl, vth, slugratio, Aor, vwr, vt, liqdensityfirst, Ablowoutpresfirst, limitSet(1), PV, designSet(1), segmenolp, gcancntr, Aflp, Transtuberminrad, slugfrictfac, calTCS)
                My.Forms.E().hL.Item(j, 37 + setunit).Value = Format$(vt, UiStrings.BQ())
                CompressorSolver.AdvAero(headout, ANV, avgnvdFo_FS, oillvl, vth, slugratio, Aor, vwr, vt, liqdensityfirst, Ablowoutpresfirst, release, PV, Ablowoutsuhu, vco, lcp, Aflp, Transtuberminrad, slugfrictfac, calTCS)
                My.Forms.E().hL.Item(j, 7 + setunit).Value = Format$(vth, UiStrings.BQ())
                My.Forms.E().hL.Item(j, 9 + setunit).Value = Format$(Transtuberminrad, UiStrings.BQ())
                My.Forms.E().hL.Item(j, 10 + setunit).Value = Format$((oillvl) / ((CDbl(My.Forms.E().cx.Text) / 100) + 1), UiStrings.BQ())
                My.Forms.E().hL.Item(j, 11 + setunit).Value = Format$(ANV, UiStrings.av())
                My.Forms.E().hL.Item(j, 40 + setunit).Value = Format$(CDbl(My.Forms.E().hL.Item(j, 25 + setunit).Value) / Aor, UiStrings.BQ())

                CompressorSolver.SubAuto(USGvelocity, AreaUSG, xarr(1))
                CompressorSolver.Hotpx(USGvelocity, AreaUSG, avgnvdFc_UF, xarr(1))
                CompressorSolver.SubAuto(effvelocityUSG, emptypenetationposfirstFS, xarr(1))
                CompressorSolver.Hotpx(effvelocityUSG, emptypenetationposfirstFS, avgnvdFc_FS, xarr(1))

                cimirae = avgnvdFc_FS - avgnvdFc_UF
                cimirae = cimirae * (release + PV)
                vr = release + PV
                culim = 3
                CompressorSolver.P2t2headSdPc(USGvelocity, xe, AreaUSG, ye, vr, cimirae, culim, xarr(1))

                CompressorSolver.SubAuto(ye, xe, xarr(1))
                CompressorSolver.Dotpx(ye, xe, yeg, xarr(1))

                slugdens = (yeg / CDbl(My.Forms.E().hL.Item(j, 40 + setunit).Value)) ^ CDbl(My.Forms.E().hL.Item(j, 24 + setunit).Value)
                voidfraction = slugdens ^ ((CDbl(My.Forms.E().hL.Item(j, 23 + setunit).Value) - 1) / CDbl(My.Forms.E().hL.Item(j, 23 + setunit).Value))
                My.Forms.E().hL.Item(j, 39 + setunit).Value = Format$(xe / voidfraction, UiStrings.BQ())
                My.Forms.E().hL.Item(j, 38 + setunit).Value = Format$(ye / slugdens, UiStrings.av())

                arrvalOrig(1) = Aflp
                arrvalOrig(2) = segmenolp
                arrvalOrig(3) = gcancntr
                arrvalOrig(4) = Ab
                PowerLawCoefficients.ComputeSetOne(arrvalOrig, arrvalMod)
                My.Forms.E().hL.Item(j, 42 + setunit).Value = Format$(arrvalMod(1) * 1, UiStrings.Bp())
                My.Forms.E().hL.Item(j, 43 + setunit).Value = Format$(arrvalMod(2) * 1, UiStrings.Bp())
                My.Forms.E().hL.Item(j, 44 + setunit).Value = Format$(arrvalMod(3), UiStrings.BQ())
                My.Forms.E().hL.Item(j, 45 + setunit).Value = Format$(arrvalMod(4), UiStrings.BQ())
                My.Forms.E().hL.Item(j, 46 + setunit).Value = Format$(arrvalMod(5), UiStrings.gY())
                My.Forms.E().hL.Item(j, 48 + setunit).Value = Format$(arrvalMod(6), UiStrings.gY())

                If j = CompressorSolver.FluidIndex Then
                    My.Forms.E().hL.Item(j, 48 + setunit).Value = My.Forms.E().hL.Item(j, 46 + setunit).Value
                End If
                My.Forms.E().hL.Item(j, 47 + setunit).Value = Format$(arrvalMod(8), UiStrings.gY())
                My.Forms.E().hL.Item(j, 3 + setunit).Value = Format$(arrvalMod(7), UiStrings.Bq())
            End If

            ' This block runs for any row-11 text other than the three above. It uses the third
            ' block's coefficients with calTCS 0, plus a selector cek for ComputeSetThree.
            If My.Forms.E().hL.Item(j, 1 + setunit).Value <> UiStrings.oc() _
            And My.Forms.E().hL.Item(j, 1 + setunit).Value <> UiStrings.oC() _
            And My.Forms.E().hL.Item(j, 1 + setunit).Value <> UiStrings.ob() Then
                Dim avgnvdFc_UF, avgnvdFc_FS, cimirae, xe, ye, yeg As Double
                ' cek becomes 1 to 12 according to which of twelve strings row 11 equals. When
                ' several tests match, the last one wins. When none matches, cek keeps its value
                ' from an earlier column, or 0 on the first.
                If My.Forms.E().hL.Item(j, 1 + setunit).Value = UiStrings.oD() Then
                    cek = 1
                End If
                If My.Forms.E().hL.Item(j, 1 + setunit).Value = UiStrings.od() Then
                    cek = 2
                End If
                If My.Forms.E().hL.Item(j, 1 + setunit).Value = UiStrings.oE() Then
                    cek = 3
                End If
                If My.Forms.E().hL.Item(j, 1 + setunit).Value = UiStrings.oe() Then
                    cek = 4
                End If
                If My.Forms.E().hL.Item(j, 1 + setunit).Value = UiStrings.[oF]() Then
                    cek = 5
                End If
                If My.Forms.E().hL.Item(j, 1 + setunit).Value = UiStrings.[of]() Then
                    cek = 6
                End If
                If My.Forms.E().hL.Item(j, 1 + setunit).Value = UiStrings.oG() Then
                    cek = 7
                End If
                If My.Forms.E().hL.Item(j, 1 + setunit).Value = UiStrings.og() Then
                    cek = 8
                End If
                If My.Forms.E().hL.Item(j, 1 + setunit).Value = UiStrings.oH() Then
                    cek = 9
                End If
                If My.Forms.E().hL.Item(j, 1 + setunit).Value = UiStrings.oh() Then
                    cek = 10
                End If
                If My.Forms.E().hL.Item(j, 1 + setunit).Value = UiStrings.oI() Then
                    cek = 11
                End If
                If My.Forms.E().hL.Item(j, 1 + setunit).Value = UiStrings.oi() Then
                    cek = 12
                End If

                'PIPE AREA
                Ab = My.Forms.E().hL.Item(j, 2 + setunit).Value
                Aflp = My.Forms.E().hL.Item(j, 5 + setunit).Value
                My.Forms.E().hL.Item(j, 3 + setunit).Value = Format$(0.39 * Aflp, UiStrings.Bq())
                My.Forms.E().hL.Item(j, 4 + setunit).Value = Format$(1.72 * Aflp, UiStrings.Bq())

                If j = CompressorSolver.FluidIndex Then
                    My.Forms.E().hL.Item(j, 4 + setunit).Value = Format$(1.7 * My.Forms.E().hL.Item(j, 2 + setunit).Value, UiStrings.Bq())
                End If
                calTCS = 0
                liqdensityfirst = My.Forms.E().hL.Item(j, 24 + setunit).Value
                PV = 0.1

                segmenolp = My.Forms.E().hL.Item(j, 12 + setunit).Value
                gcancntr = My.Forms.E().hL.Item(j, 13 + setunit).Value
                vco = CDbl(My.Forms.E().hL.Item(j, 12 + setunit).Value) * CDbl(My.Forms.E().hL.Item(j, 14 + setunit).Value)
                lcp = CDbl(My.Forms.E().hL.Item(j, 13 + setunit).Value) * CDbl(My.Forms.E().hL.Item(j, 15 + setunit).Value)
                If vco < 0.0956 Then
                    Ablowoutpresfirst = 9
                Else
                    Ablowoutpresfirst = 8
                End If
                Ablowoutsuhu = My.Forms.E().hL.Item(j, 16 + setunit).Value
                release = My.Forms.E().hL.Item(j, 17 + setunit).Value / 100
                If j = CompressorSolver.FluidIndex Then release = release / flowDivisor

                slugratio = (108.4 * segmenolp + 22.63) * 0.9
                Transtuberminrad = Math.PI * Ab * rotorSpeed * 0.001 / 60 ' in meters
                slugfrictfac = 0.008493 * Aflp + 0.834247
                My.Forms.E().hL.Item(j, 8 + setunit).Value = Format$(slugratio, UiStrings.BQ())
                My.Forms.E().hL.Item(j, 6 + setunit).Value = Ablowoutpresfirst
                CompressorSolver.AdvAero(headout, ANV, avgnvdFo_FS, oillvl, vth, slugratio, Aor, vwr, vt, liqdensityfirst, Ablowoutpresfirst, limitSet(1), PV, designSet(1), segmenolp, gcancntr, Aflp, Transtuberminrad, slugfrictfac, calTCS)
                My.Forms.E().hL.Item(j, 37 + setunit).Value = Format$(vt, UiStrings.BQ())
                CompressorSolver.AdvAero(headout, ANV, avgnvdFo_FS, oillvl, vth, slugratio, Aor, vwr, vt, liqdensityfirst, Ablowoutpresfirst, release, PV, Ablowoutsuhu, vco, lcp, Aflp, Transtuberminrad, slugfrictfac, calTCS)
                My.Forms.E().hL.Item(j, 7 + setunit).Value = Format$(vth, UiStrings.BQ())
                My.Forms.E().hL.Item(j, 9 + setunit).Value = Format$(Transtuberminrad, UiStrings.BQ())
                My.Forms.E().hL.Item(j, 10 + setunit).Value = Format$((oillvl) / ((CDbl(My.Forms.E().cx.Text) / 100) + 1), UiStrings.BQ())
                My.Forms.E().hL.Item(j, 11 + setunit).Value = Format$(ANV, UiStrings.av())
                My.Forms.E().hL.Item(j, 40 + setunit).Value = Format$(CDbl(My.Forms.E().hL.Item(j, 25 + setunit).Value) / Aor, UiStrings.BQ())
                CompressorSolver.SubAuto(USGvelocity, AreaUSG, xarr(1))
                CompressorSolver.Hotpx(USGvelocity, AreaUSG, avgnvdFc_UF, xarr(1))
                CompressorSolver.SubAuto(effvelocityUSG, emptypenetationposfirstFS, xarr(1))
                CompressorSolver.Hotpx(effvelocityUSG, emptypenetationposfirstFS, avgnvdFc_FS, xarr(1))

                cimirae = avgnvdFc_FS - avgnvdFc_UF
                cimirae = cimirae * (release + PV)
                vr = release + PV
                culim = 3
                CompressorSolver.P2t2headSdPc(USGvelocity, xe, AreaUSG, ye, vr, cimirae, culim, xarr(1))

                CompressorSolver.SubAuto(ye, xe, xarr(1))
                CompressorSolver.Dotpx(ye, xe, yeg, xarr(1))

                slugdens = (yeg / CDbl(My.Forms.E().hL.Item(j, 40 + setunit).Value)) ^ CDbl(My.Forms.E().hL.Item(j, 24 + setunit).Value)
                voidfraction = slugdens ^ ((CDbl(My.Forms.E().hL.Item(j, 23 + setunit).Value) - 1) / CDbl(My.Forms.E().hL.Item(j, 23 + setunit).Value))
                My.Forms.E().hL.Item(j, 39 + setunit).Value = Format$(xe / voidfraction, UiStrings.BQ())
                My.Forms.E().hL.Item(j, 38 + setunit).Value = Format$(ye / slugdens, UiStrings.av())

                arrvalOrig(1) = Aflp
                arrvalOrig(2) = segmenolp
                arrvalOrig(3) = gcancntr
                arrvalOrig(4) = Ab
                ' cek is the only extra input here compared with the other ComputeSet calls.
                PowerLawCoefficients.ComputeSetThree(arrvalOrig, arrvalMod, cek)

                My.Forms.E().hL.Item(j, 42 + setunit).Value = Format$(arrvalMod(1) * 1, UiStrings.Bp())
                My.Forms.E().hL.Item(j, 43 + setunit).Value = Format$(arrvalMod(2) * 1, UiStrings.Bp())
                My.Forms.E().hL.Item(j, 44 + setunit).Value = Format$(arrvalMod(3), UiStrings.BQ())
                My.Forms.E().hL.Item(j, 45 + setunit).Value = Format$(arrvalMod(4), UiStrings.BQ())
                My.Forms.E().hL.Item(j, 46 + setunit).Value = Format$(arrvalMod(5), UiStrings.gY())
                My.Forms.E().hL.Item(j, 48 + setunit).Value = Format$(arrvalMod(6), UiStrings.gY())

                If j = CompressorSolver.FluidIndex Then
                    My.Forms.E().hL.Item(j, 48 + setunit).Value = My.Forms.E().hL.Item(j, 46 + setunit).Value
                End If
                My.Forms.E().hL.Item(j, 47 + setunit).Value = Format$(arrvalMod(8), UiStrings.gY())
                My.Forms.E().hL.Item(j, 3 + setunit).Value = Format$(arrvalMod(7), UiStrings.Bq())
            End If
        Next j
        ' Rows 0 to 58 of column 0 are coloured, which covers all 59 labelled rows. LoadGrid
        ' creates the same 59 rows.
        For ig As Integer = 0 To 58
            My.Forms.E().hL.Item(0, ig).Style.BackColor = Color.LightGray
            My.Forms.E().hL.Item(0, ig).Style.ForeColor = Color.Black
        Next ig
        ' These arrays are indexed 1 to outrws, with room for 21 slots, so el may have at most 20
        ' rows or the read throws IndexOutOfRangeException. Only uzarr feeds the result.
        Dim xzarr(20), yzarr(20), uzarr(20), rzarr(20) As Double
        Dim lookupTable(50, 50) As Double
        Dim variekmees(10) As Double

        outrws = My.Forms.E().el.Rows.Count
        inigs = psepsep
        ' The first input pair of column 1 gives pgscnd, and the second input pair of the last
        ' column gives liqlogcnd. avgem is also the fallback for pcrcbhp when el is empty.
        y1 = My.Forms.E().hL.Item(1, 19 + setunit).Value
        y2 = My.Forms.E().hL.Item(1, 20 + setunit).Value
        CompressorSolver.SubAuto(y1, y2, xarr(1))
        CompressorSolver.Dotpx(y1, y2, pgscnd, xarr(1))
        CompressorSolver.SubAuto(y1, y2, xarr(1))
        CompressorSolver.Dotpx(y1, y2, pgscnd, xarr(1))
        avgem = My.Forms.E().hL.Item(CompressorSolver.FluidIndex, 28 + setunit).Value
        avgec = My.Forms.E().hL.Item(CompressorSolver.FluidIndex, 29 + setunit).Value
        CompressorSolver.SubAuto(avgem, avgec, xarr(1))
        CompressorSolver.Dotpx(avgem, avgec, liqlogcnd, xarr(1))

        intmpvn = 10
        For aig As Integer = 1 To outrws
            xzarr(aig) = My.Forms.E().el.Item(2, aig - 1).Value
            yzarr(aig) = My.Forms.E().el.Item(3, aig - 1).Value
            uzarr(aig) = My.Forms.E().el.Item(7, aig - 1).Value
            rzarr(aig) = My.Forms.E().el.Item(8, aig - 1).Value

            ' pcrcbhp starts at the Double default of 0, so the maximum never drops below 0. For
            ' example, column 7 values 1.2, 2.0 and 1.5 give 2.0.
            pcrcbhp = Math.Max(uzarr(aig), pcrcbhp)
        Next aig

        If outrws = 0 Then pcrcbhp = avgem

        ' pcrcbhp = 2 gives (20 − 1.01325) × 1.25 × 0.1 ≈ 2.373. The value is rounded by format
        ' below, and row 6 of column 1 shows it multiplied by 10.
        ptubehgh = (pcrcbhp * 10 - 1.01325) * 1.25 * 0.1

        ' Each later If overrides the earlier ones, so the smallest bound that ptubehgh is under
        ' wins. For example, 2.373 gives 300, 10 gives 900, 25 gives 2500 and 40 gives 10000. A
        ' NaN ptubehgh fails every test and leaves tmphgh at 0. tmphgh then selects the lookup
        ' column by its header value.
        If ptubehgh >= 34.715541 Then tmphgh = 10000
        If ptubehgh < 34.715541 Then tmphgh = 2500
        If ptubehgh < 20.8881645 Then tmphgh = 1500
        If ptubehgh < 12.4544455 Then tmphgh = 900
        If ptubehgh < 8.3356525 Then tmphgh = 600
        If ptubehgh < 4.118793 Then tmphgh = 300

        ' Both targets are psepsep divided by a solver value, plus a 10% margin. For example, 1000
        ' / 5 × 1.1 = 220.
        psepgsd = inigs / pgscnd * 1.1
        tgscnd = inigs / liqlogcnd * 1.1

        Dim entlarsen As Integer = 0
        Dim entlarsengas As Integer = 0

        Dim variekpees(10), varier(10) As Double

        ' The lookup file is read from the application's startup folder with the delimiter aA, and
        ' quoted fields are allowed.
        lookupPath = System.Windows.Forms.Application.StartupPath & UiStrings.oJ()
        Using parser As New Microsoft.VisualBasic.FileIO.TextFieldParser(lookupPath)
            parser.TextFieldType = FileIO.FieldType.Delimited
            parser.SetDelimiters(UiStrings.aA())
            'Need to allow for quotes because the datafile could have quotes separating data like this-- ("data1", "data2", "data3")
            parser.HasFieldsEnclosedInQuotes = True
            'Loop through the fields in the file. 
            'If any lines are corrupt, report an error and continue parsing. 
            inig = -1
            While Not parser.EndOfData
                inig = inig + 1
                inj = -1
                Try
                    Dim currentRow As String() = parser.ReadFields()
                    Dim currentField As String
                    For Each currentField In currentRow
                        inj = inj + 1
                        lookupTable(inj, inig) = currentField
                        If inj > 0 Then
                            If lookupTable(inj, inig) = 0 And variekmees(inj) = 0 Then
                                variekmees(inj) = lookupTable(0, inig - 1)
                                variekpees(inj) = lookupTable(inj, inig - 1)
                                varier(inj) = inig - 1
                            End If
                        End If
                    Next
                Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                    ' Only MalformedLineException is handled: it is reported in a message box and
                    ' the loop goes on. Because inig has already advanced, that line's slots stay
                    ' 0.
                    MsgBox(UiStrings.aX() & ex.Message & UiStrings.ax())
                End Try
            End While
        End Using
        ' inealig is the last line index and inejlig the last field index of the final line read.
        ' For field 1, the fallback is forced to the last line, replacing anything recorded at a
        ' zero cell.
        inealig = inig
        Dim inejlig As Integer = inj
        variekmees(1) = lookupTable(0, inealig)
        variekpees(1) = lookupTable(1, inealig)
        varier(1) = inealig

        ' hhm ends as the last header field, up to inejlig, that equals tmphgh. If no field
        ' matches, hhm stays 0 and field 0 is searched.
        For inj = 1 To inejlig
            If lookupTable(inj, 0) = tmphgh Then
                hhm = inj
            End If
        Next inj
        ' Going down the chosen column, the first line where the target divided by 3600 × cell is
        ' below 30 supplies the ratio and that line's field 0, and the flag then locks the result.
        ' With psepgsd 220, a cell of 0.001 gives 61.1 and is skipped, while 0.003 gives 20.4 and
        ' is taken. A zero cell gives infinity and never qualifies. Past varier(hhm), the recorded
        ' last nonzero line is used, but only provisionally: the flag stays 0, so a later
        ' qualifying line still replaces it.
        For inig = 1 To inealig
            If psepgsd / (3600 * lookupTable(hhm, inig)) < 30 And entlarsen = 0 Then
                tmcrb = psepgsd / (3600 * lookupTable(hhm, inig))
                tmcrcb = lookupTable(0, inig)
                entlarsen = 1
            ElseIf inig > varier(hhm) And entlarsen = 0 Then
                tmcrcb = variekmees(hhm)
                tmcrb = psepgsd / (3600 * variekpees(hhm))
            End If
            If tgscnd / (3600 * lookupTable(hhm, inig)) < 30 And entlarsengas = 0 Then
                tmgscnd = tgscnd / (3600 * lookupTable(hhm, inig))
                tmgascd = lookupTable(0, inig)
                entlarsengas = 1
            ElseIf inig > varier(hhm) And entlarsengas = 0 Then
                tmgascd = variekmees(hhm)
                tmgscnd = tgscnd / (3600 * variekpees(hhm))
            End If
        Next inig
        ' Converting through the format strings and back to Double keeps only the precision those
        ' formats show.
        tmcrb = Format(tmcrb, UiStrings.gY())
        tmgscnd = Format(tmgscnd, UiStrings.gY())
        ptubehgh = Format(ptubehgh, UiStrings.BQ())
        '--------
        My.Forms.E().hL.Item(1, 2).Value = tmcrcb
        My.Forms.E().hL.Item(1, 2).ReadOnly = False
        My.Forms.E().hL.Item(1, 3).Value = tmcrb
        My.Forms.E().hL.Item(1, 4).Value = tmgascd
        My.Forms.E().hL.Item(1, 4).ReadOnly = False
        My.Forms.E().hL.Item(1, 5).Value = tmgscnd
        My.Forms.E().hL.Item(1, 6).Value = ptubehgh * 10
        My.Forms.E().hL.Item(1, 7).Value = CStr(523.15) & UiStrings.oj()
        My.Forms.E().hL.Item(1, 1).Value = tmphgh

        Dim uF(100) As Double

        ' uF has slots up to 100, so FluidIndex may be at most 100. maxpres is the largest value
        ' in row 0 of EH across the data columns, starting from 0.
        For AIC As Integer = 1 To CompressorSolver.FluidIndex
            uF(AIC) = My.Forms.E().EH.Item(AIC - 1, 0).Value
            maxpres = Math.Max(uF(AIC), maxpres)
        Next AIC

        Dim avgA, axF0, bxF0, cxF0, vzF, Rs_imk As Double
        ' Each fit reassigns avgb, and in two cases avgc and avgd, right before using them, so the
        ' statements cannot be reordered. For maxpres 500 and FluidIndex 4, this gives about 1760
        ' here, then 1766.7, 1754.5 and 803.4 for the three linear fits.
        avgA = 890.1916383
        avgb = 0.3730574023
        avgc = 1.065883569
        avgd = 0.815655709
        pubtoassard = Format$(avgA + avgb * maxpres ^ avgc * CompressorSolver.FluidIndex ^ avgd, UiStrings.Bq())

        axF0 = 618.4442246
        avgb = 2.296561058
        tmrcr = Format$(axF0 + avgb * maxpres, UiStrings.Bq())

        bxF0 = 510.8251058
        avgb = 2.487259406
        ptubehgr = Format$(bxF0 + avgb * maxpres, UiStrings.Bq())

        cxF0 = 229.7456602
        avgb = 1.147229533
        tmcrbfit = Format$(cxF0 + avgb * maxpres, UiStrings.Bq())

        vzF = 3739.029542
        avgb = 0.0000509
        avgc = 2.701290859
        avgd = 0.713067948
        vzF10 = 0.244056051
        ' This fit also depends on ptubehgh × 10, using the value already rounded by format above.
        Rs_imk = Format$(vzF + avgb * maxpres ^ avgc * CompressorSolver.FluidIndex ^ avgd * (ptubehgh * 10) ^ vzF10, UiStrings.Bq())
        avgb = 0.00000768
        avgc = 2.6641473
        avgd = 0.871454119

        ' LoadGrid does not set these five properties, so after a load they keep the values from
        ' the last ComputeRows.
        CompressorSolver.InletTemperature = pubtoassard
        CompressorSolver.OutletPressure = tmrcr
        CompressorSolver.OutletTemperature = ptubehgr
        CompressorSolver.MassFlowRate = tmcrbfit
        CompressorSolver.VolumeFlowRate = Rs_imk

        ' The label is Floor((maxpres − 100) / 100) joined to FluidIndex; maxpres 500 gives 4.
        ' Below 200 the count is forced to 1, which matters because 150 would otherwise give 0.
        ' inx follows the same rule.
        My.Forms.E().hL.Item(1, 0).Value = Math.Floor((maxpres - 100) / 100) & UiStrings.oK() & CompressorSolver.FluidIndex
        My.Forms.E().Qb.Text = Math.Floor((maxpres - 100) / 100) & UiStrings.oK() & CompressorSolver.FluidIndex

        inx = Math.Floor((maxpres - 100) / 100)
        If maxpres < 200 Then
            My.Forms.E().hL.Item(1, 0).Value = 1 & UiStrings.oK() & CompressorSolver.FluidIndex
            My.Forms.E().Qb.Text = 1 & UiStrings.oK() & CompressorSolver.FluidIndex
            inx = 1
        End If
        ' ShaftPower and IsentropicEfficiency become the averages of rows 12 and 13 across the
        ' data columns. With no data columns the division is 0 / 0, which gives NaN.
        CompressorSolver.ShaftPower = 0
        CompressorSolver.IsentropicEfficiency = 0
        arrvalOrig(4) = 0.8
        For aici As Integer = 1 To CompressorSolver.FluidIndex
            CompressorSolver.ShaftPower = CompressorSolver.ShaftPower + My.Forms.E().hL.Item(aici, 2 + setunit).Value
        Next aici
        CompressorSolver.ShaftPower = CompressorSolver.ShaftPower / CompressorSolver.FluidIndex
        For aici As Integer = 1 To CompressorSolver.FluidIndex
            CompressorSolver.IsentropicEfficiency = CompressorSolver.IsentropicEfficiency + My.Forms.E().hL.Item(aici, 3 + setunit).Value
        Next aici
        CompressorSolver.IsentropicEfficiency = CompressorSolver.IsentropicEfficiency / CompressorSolver.FluidIndex
        ' Slots 1 to 3 still hold the last column's Aflp, segmenolp and gcancntr from the loop.
        ' Slot 4, which held Ab, is now 0.8. LoadGrid assembles the same slots with 1 to 3 left at
        ' 0.
        arrvalOrig(5) = CompressorSolver.ShaftPower
        arrvalOrig(6) = 1
        arrvalOrig(7) = inx
        arrvalOrig(8) = tmcrcb
        arrvalOrig(10) = tmphgh
        ' After ShaftEnd, the shared properties are read from arrvalMod slots 2 to 7, 10 to 16, 19
        ' and 21 to 25.
        CompressorSolver.ShaftEnd(arrvalOrig(1), arrvalMod(1))
        CompressorSolver.MolecularWeight = arrvalMod(16)
        CompressorSolver.SpecificHeatRatio = arrvalMod(15)
        CompressorSolver.Compressibility = arrvalMod(6)
        CompressorSolver.GasConstant = arrvalMod(7)
        CompressorSolver.CriticalPressure = arrvalMod(11)
        CompressorSolver.CriticalTemperature = arrvalMod(5)
        CompressorSolver.ReducedPressure = arrvalMod(10)
        CompressorSolver.ReducedTemperature = arrvalMod(12)
        CompressorSolver.HeadCoefficient = arrvalMod(13)
        CompressorSolver.FlowCoefficient = arrvalMod(14)
        CompressorSolver.TipSpeed = arrvalMod(2)
        CompressorSolver.ImpellerDiameter = arrvalMod(3)
        CompressorSolver.ImpellerWidth = arrvalMod(19)
        CompressorSolver.PolytropicEfficiency = arrvalMod(4)
        CompressorSolver.ReynoldsNumber = arrvalMod(21)
        CompressorSolver.SurgeMargin = arrvalMod(22)
        ' The value is floored to a multiple of ten: 237 becomes 230 and −5 becomes −10.
        CompressorSolver.ChokeMargin = Math.Floor(arrvalMod(23) / 10) * 10
        CompressorSolver.StonewallFlow = arrvalMod(24)
        CompressorSolver.SpeedRatio = arrvalMod(25)
        ' SaveGrid runs last, so the file holds hL with every value written above.
        SaveGrid()
    End Sub

    ''' <summary>
    ''' Does nothing while cy is checked.
    ''' </summary>
    Private Sub SaveGrid()
        If My.Forms.E().cy.Checked = False Then
            Dim columnCount As Integer
            Dim rowCount As Integer
            Dim stringpath As String
            Dim stringpath2 As String = My.Forms.E().DataGridView2.Item(5, 0).Value
            ' Replace with a count of 1 swaps only the first occurrence. LoadGrid builds the
            ' identical path, so the two must stay in step.
            stringpath2 = Replace(stringpath2, UiStrings.gZ(), UiStrings.z(), 1)
            stringpath = My.Forms.E().DataGridView2.Item(4, 0).Value & UiStrings.gz() & stringpath2 & UiStrings.ok()
            If System.IO.File.Exists(stringpath) = True Then
                System.IO.File.Delete(stringpath)
            End If

            ' Every row of hL is written as one line: the delimiter aA follows each cell except
            ' the last, and Z follows the last. Cells that are Nothing concatenate as empty text.
            columnCount = My.Forms.E().hL.ColumnCount - 1
            rowCount = My.Forms.E().hL.RowCount - 1
            Using fs As System.IO.FileStream = System.IO.File.Create(stringpath)
                For i As Integer = 0 To rowCount
                    For j As Integer = 0 To columnCount
                        If j = columnCount Then
                            Dim info As Byte()
                            ' GetBytes does not include the UTF-8 preamble, so no byte-order mark
                            ' is written even though the encoding is built with True.
                            info = New System.Text.UTF8Encoding(True).GetBytes(My.Forms.E().hL.Item(j, i).Value & UiStrings.Z())
                            fs.Write(info, 0, info.Length)
                        Else
                            Dim info As Byte()
                            info = New System.Text.UTF8Encoding(True).GetBytes(My.Forms.E().hL.Item(j, i).Value & UiStrings.aA())
                            fs.Write(info, 0, info.Length)
                        End If
                    Next
                Next
            End Using

        End If

    End Sub

    ''' <summary>
    ''' Rebuilds hL from the file SaveGrid wrote, then recomputes the ShaftEnd-derived shared
    ''' properties from it. It does not run ComputeRows.
    ''' </summary>
    Public Sub LoadGrid()
        Dim j As Integer
        Dim varto As Integer
        Dim x1, y1, y2, maxpres As Double
        Dim stringpath As String
        Dim inig, inj As Integer

        If My.Forms.E().cy.Checked = False Then
            stringpath = My.Forms.E().DataGridView2.Item(5, 0).Value
            stringpath = Replace(stringpath, UiStrings.gZ(), UiStrings.z(), 1)
            stringpath = My.Forms.E().DataGridView2.Item(4, 0).Value & UiStrings.gz() & stringpath & UiStrings.ok()
            ' When the file is missing, hL is left untouched.
            If System.IO.File.Exists(stringpath) = True Then
                My.Forms.E().Xw.Enabled = True
                My.Forms.E().XX.Enabled = True
                My.Forms.E().Ij.Visible = True
                ' Column 0 is recreated 160 wide, with 59 rows numbered 0 to 58, matching the row
                ' range ComputeRows labels.
                My.Forms.E().hL.Columns.Clear()
                My.Forms.E().hL.Rows.Clear()
                My.Forms.E().hL.Columns.Add(UiStrings.gK(), 0)
                My.Forms.E().hL.Columns(0).Width = 160
                For i As Integer = 0 To 58
                    My.Forms.E().hL.Rows.Add()
                Next
                ' j counts the EH entries before the first one whose text equals Bn(); a match at
                ' index 4 gives four data columns. If nothing matches within 11 entries, j stays
                ' 0, no data columns are added, and the averages below become 0 / 0.
                For ii As Integer = 1 To 11
                    If CStr(My.Forms.E().EH.Item(ii - 1, 0).Value) = UiStrings.Bn() Then
                        j = ii - 1
                        Exit For
                    End If
                Next
                varto = 5
                ' FluidIndex is reset to the loaded column count, so later code sizes itself from
                ' j.
                CompressorSolver.FluidIndex = j
                For col As Integer = 1 To j
                    My.Forms.E().hL.Columns.Add(UiStrings.oL() & CStr(col), CStr(col))
                    My.Forms.E().hL.Columns(col).Width = 62
                Next

                ' Line n of the file fills row n, and field k fills column k.
                Using parser As New Microsoft.VisualBasic.FileIO.TextFieldParser(stringpath)
                    parser.TextFieldType = FileIO.FieldType.Delimited
                    parser.SetDelimiters(UiStrings.aA())

                    parser.HasFieldsEnclosedInQuotes = True

                    inig = -1
                    While Not parser.EndOfData
                        inig = inig + 1
                        inj = -1
                        Try
                            Dim currentRow As String() = parser.ReadFields()
                            Dim currentField As String
                            For Each currentField In currentRow
                                inj = inj + 1

                                ' A line with more than j + 1 fields returns from the whole method
                                ' at once, leaving the remaining rows and the property
                                ' recomputation undone. This happens when the file was saved with
                                ' more data columns than j.
                                If inj > j Then Exit Sub
                                My.Forms.E().hL.Item(inj, inig).Value = currentField
                            Next
                        Catch varstr As Microsoft.VisualBasic.FileIO.MalformedLineException
                            ' The malformed line's row stays cleared, and later lines still land
                            ' on their own rows because inig has already advanced.
                            MsgBox(UiStrings.aX() & varstr.Message & UiStrings.ax())
                        End Try

                    End While
                End Using
                Dim varriestring1(20), varriestring2(30) As Double
                Dim tm3till8 As Integer
                tm3till8 = 10

                ' These cells are where ComputeRows stored tmphgh and tmcrcb.
                y1 = My.Forms.E().hL.Item(1, 1).Value
                x1 = My.Forms.E().hL.Item(1, 2).Value

                Dim uzF(100) As Double
                For blg As Integer = 1 To j
                    uzF(blg) = My.Forms.E().EH.Item(blg - 1, 0).Value
                    maxpres = Math.Max(uzF(blg), maxpres)
                Next
                ' The same floor-and-clamp rule as inx in ComputeRows: 500 gives 4, and anything
                ' below 200 gives 1.
                y2 = Math.Floor((maxpres - 100) / 100)
                If maxpres < 200 Then
                    y2 = 1
                End If

                ' Rows 12 and 13 are averaged over j columns, mirroring ComputeRows.
                CompressorSolver.ShaftPower = 0
                CompressorSolver.IsentropicEfficiency = 0
                varriestring1(4) = 0.8
                For p As Integer = 1 To j
                    CompressorSolver.ShaftPower = CompressorSolver.ShaftPower + My.Forms.E().hL.Item(p, 2 + tm3till8).Value
                Next
                CompressorSolver.ShaftPower = CompressorSolver.ShaftPower / j
                For p As Integer = 1 To j
                    CompressorSolver.IsentropicEfficiency = CompressorSolver.IsentropicEfficiency + My.Forms.E().hL.Item(p, 3 + tm3till8).Value
                Next
                CompressorSolver.IsentropicEfficiency = CompressorSolver.IsentropicEfficiency / j
                varriestring1(5) = CompressorSolver.ShaftPower
                varriestring1(6) = 1
                varriestring1(7) = y2
                varriestring1(8) = x1
                varriestring1(10) = y1

                ' The outputs are mapped from the same slots as in ComputeRows.
                CompressorSolver.ShaftEnd(varriestring1(1), varriestring2(1))
                CompressorSolver.MolecularWeight = varriestring2(16)
                CompressorSolver.SpecificHeatRatio = varriestring2(15)
                CompressorSolver.Compressibility = varriestring2(6)
                CompressorSolver.GasConstant = varriestring2(7)
                CompressorSolver.CriticalPressure = varriestring2(11)
                CompressorSolver.CriticalTemperature = varriestring2(5)
                CompressorSolver.ReducedPressure = varriestring2(10)
                CompressorSolver.ReducedTemperature = varriestring2(12)
                CompressorSolver.HeadCoefficient = varriestring2(13)
                CompressorSolver.FlowCoefficient = varriestring2(14)
                CompressorSolver.TipSpeed = varriestring2(2)
                CompressorSolver.ImpellerDiameter = varriestring2(3)
                CompressorSolver.ImpellerWidth = varriestring2(19)
                CompressorSolver.PolytropicEfficiency = varriestring2(4)
                CompressorSolver.ReynoldsNumber = varriestring2(21)
                CompressorSolver.SurgeMargin = varriestring2(22)
                ' Floored to a multiple of ten, as in ComputeRows.
                CompressorSolver.ChokeMargin = Math.Floor(varriestring2(23) / 10) * 10
                CompressorSolver.StonewallFlow = varriestring2(24)
                CompressorSolver.SpeedRatio = varriestring2(25)

            End If
        End If
    End Sub

End Module
End Namespace
