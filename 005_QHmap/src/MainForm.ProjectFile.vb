' Saves the form's inputs to a line-oriented project text file and restores them. It also computes
' flow quantities from the antisurge valve and flow-measuring-device settings, which are held as
' comma-separated text in form fields. SaveSettings writes 79 single-value lines and then the grid
' as delimited records, and LoadSettings must read the same sequence in the same order, because
' nothing in the file labels a value. ASV_CV_Cacl and ComputeFmdResult both reduce the mixture
' composition through ReduceMixtureMoles before applying their own formulas. The remaining
' handlers react to combo box and menu changes by resetting overlay menu checks and calling
' ChartBuilder.BuildChart to redraw the map.
Imports System.IO
Imports System.Math
Imports System.Windows.Forms.DataVisualization.Charting
Imports App.Calculation
Imports App.Resources

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    '''''''''''''''''''''''''''''''''''''SaveSettings sub routine'''''''''''''''''''''''''''''''''''''
    Private Sub SaveSettings()

        ' When no project path has been chosen, the routine hands over to SaveData and writes
        ' nothing itself. Otherwise the text of InpFileTxt is the target path, and the
        ' StreamWriter overwrites any existing file there.
        If GetInpFileTxt().Text = StringTable.BlankText() Then
            SaveData()
            Exit Sub
        End If

        ' Both counts are upper bounds for zero-based loops, so a grid with 5 columns gives
        ' colCount 4.
        Dim colCount As Integer
        colCount = GetDataGridView1().ColumnCount - 1
        Dim rowCount As Integer
        rowCount = GetDataGridView1().RowCount - 1

        Dim m_WriterBis As New StreamWriter(GetInpFileTxt().Text)

        If m_WriterBis IsNot Nothing Then
            ' Every value goes on its own line, and its position is its only identity.
            ' LoadSettings reads these lines back in this exact order, so adding, removing or
            ' reordering a line here must be mirrored there. headerLines (79) there must also
            ' equal the number of lines written before the grid.
            m_WriterBis.WriteLine(EfficiencySpecifiedChkBox.Checked)
            m_WriterBis.WriteLine(GetStabTestSpecifiedChkBox().Checked)
            m_WriterBis.WriteLine(GetPropOnlySpecifiedChkBox().Checked)
            m_WriterBis.WriteLine(GetSubdivMethSpecifiedCheckBox().Checked)

            m_WriterBis.WriteLine(GetPressureUnitCbox().SelectedIndex)
            m_WriterBis.WriteLine(GetTemperatureUnitCbox().SelectedIndex)
            m_WriterBis.WriteLine(GetFlowUnitCbox().SelectedIndex)

            ' The operating case index is stored here, but LoadSettings holds it in caseIndex and
            ' applies it only after the other controls are restored and defaulted.
            m_WriterBis.WriteLine(GetOperatingCaseCbox().SelectedIndex)
            m_WriterBis.WriteLine(GetDesign1Cbox().SelectedIndex)
            m_WriterBis.WriteLine(GetDesign2Cbox().SelectedIndex)
            m_WriterBis.WriteLine(GetDesign3Cbox().SelectedIndex)

            m_WriterBis.WriteLine(GetTextBox7().Text)
            ' A blank project reference is written as CachedText588, so this line always carries a
            ' value.
            If GetPrjRefTxt().Text = StringTable.BlankText() Then
                m_WriterBis.WriteLine(StringTable.CachedText588())
            Else
                m_WriterBis.WriteLine(GetPrjRefTxt().Text)
            End If

            m_WriterBis.WriteLine(GetControlLineCbox().SelectedIndex)
            m_WriterBis.WriteLine(GetMatchSpeedCbox().SelectedIndex)

            m_WriterBis.WriteLine(GetMinSpeedCbox().SelectedIndex)
            m_WriterBis.WriteLine(GetComboBox11().SelectedIndex)

            m_WriterBis.WriteLine(GetSelectDesign1ChkBox().Checked)
            m_WriterBis.WriteLine(GetSelectDesign2ChkBox().Checked)
            m_WriterBis.WriteLine(GetSelectDesign3ChkBox().Checked)

            m_WriterBis.WriteLine(GetAjustFlow100Dsn1Txt().Text)
            m_WriterBis.WriteLine(GetAjustHead100Dsn1Txt().Text)
            m_WriterBis.WriteLine(GetFlowShiftDsn1Txt().Text)
            m_WriterBis.WriteLine(GetHeadShiftDsn1Txt().Text)
            m_WriterBis.WriteLine(GetAjustFlow100Dsn2Txt().Text)
            m_WriterBis.WriteLine(GetAjustHead100Dsn2Txt().Text)
            m_WriterBis.WriteLine(GetFlowShiftDsn2Txt().Text)
            m_WriterBis.WriteLine(GetHeadShiftDsn2Txt().Text)
            m_WriterBis.WriteLine(GetAjustFlow100Dsn3Txt().Text)
            m_WriterBis.WriteLine(GetAjustHead100Dsn3Txt().Text)
            m_WriterBis.WriteLine(GetFlowShiftDsn3Txt().Text)
            m_WriterBis.WriteLine(GetHeadShiftDsn3Txt().Text)

            ' This line carries no control value; LoadSettings reads and discards it at the
            ' matching position.
            m_WriterBis.WriteLine(StringTable.CachedText589())
            m_WriterBis.WriteLine(GetHeadVsFlowArrayTextBox().Text)
            m_WriterBis.WriteLine(GetFlowValuesArrayTextBox().Text)
            ' FmdConfTxt and, further down, AsvConfTxt hold the comma-separated configurations
            ' that ComputeFmdResult and ASV_CV_Cacl split by index, so each is saved whole as one
            ' line.
            m_WriterBis.WriteLine(GetFmdConfTxt().Text)

            m_WriterBis.WriteLine(GetDpUnitCbox().SelectedIndex)
            m_WriterBis.WriteLine(GetOrificeMethSpecifiedChkBox().Checked)

            m_WriterBis.WriteLine(GetAsvConfTxt().Text)
            m_WriterBis.WriteLine(GetTextBox42().Text)
            m_WriterBis.WriteLine(GetTextBox43().Text)
            m_WriterBis.WriteLine(GetTextBox44().Text)
            m_WriterBis.WriteLine(GetTextBox45().Text)
            m_WriterBis.WriteLine(GetTextBox46().Text)
            m_WriterBis.WriteLine(GetTextBox47().Text)
            m_WriterBis.WriteLine(GetTextBox48().Text)
            m_WriterBis.WriteLine(GetTextBox49().Text)
            m_WriterBis.WriteLine(GetTextBox50().Text)

            ' Blank efficiency, flow and head fields are written as 0, so reloading the project
            ' fills them with 0 rather than leaving them empty.
            If EtapDsn1Txt.Text = StringTable.BlankText() Then
                m_WriterBis.WriteLine(0)
            Else
                m_WriterBis.WriteLine(EtapDsn1Txt.Text)
            End If
            If EtapDsn2Txt.Text = StringTable.BlankText() Then
                m_WriterBis.WriteLine(0)
            Else
                m_WriterBis.WriteLine(EtapDsn2Txt.Text)
            End If
            If GetEtapDsn3TextBox().Text = StringTable.BlankText() Then
                m_WriterBis.WriteLine(0)
            Else
                m_WriterBis.WriteLine(GetEtapDsn3TextBox().Text)
            End If

            If Q2Dsn1Txt.Text = StringTable.BlankText() Then
                m_WriterBis.WriteLine(0)
            Else
                m_WriterBis.WriteLine(Q2Dsn1Txt.Text)
            End If
            If HpDsn1Txt.Text = StringTable.BlankText() Then
                m_WriterBis.WriteLine(0)
            Else
                m_WriterBis.WriteLine(HpDsn1Txt.Text)
            End If
            If Q1Dsn1Txt.Text = StringTable.BlankText() Then
                m_WriterBis.WriteLine(0)
            Else
                m_WriterBis.WriteLine(Q1Dsn1Txt.Text)
            End If
            If Q2Dsn2Txt.Text = StringTable.BlankText() Then
                m_WriterBis.WriteLine(0)
            Else
                m_WriterBis.WriteLine(Q2Dsn2Txt.Text)
            End If
            If HpDsn2Txt.Text = StringTable.BlankText() Then
                m_WriterBis.WriteLine(0)
            Else
                m_WriterBis.WriteLine(HpDsn2Txt.Text)
            End If
            If Q1Dsn2Txt.Text = StringTable.BlankText() Then
                m_WriterBis.WriteLine(0)
            Else
                m_WriterBis.WriteLine(Q1Dsn2Txt.Text)
            End If
            If Q2Dsn3Txt.Text = StringTable.BlankText() Then
                m_WriterBis.WriteLine(0)
            Else
                m_WriterBis.WriteLine(Q2Dsn3Txt.Text)
            End If
            If GetHpDsn3TextBox().Text = StringTable.BlankText() Then
                m_WriterBis.WriteLine(0)
            Else
                m_WriterBis.WriteLine(GetHpDsn3TextBox().Text)
            End If
            If GetQ1Dsn3TextBox().Text = StringTable.BlankText() Then
                m_WriterBis.WriteLine(0)
            Else
                m_WriterBis.WriteLine(GetQ1Dsn3TextBox().Text)
            End If

            ' The three case fields are written in the order 1, 3, 2, with CachedText590 written
            ' for a blank one; LoadSettings reads them in the same 1, 3, 2 order.
            If CaseDsn1Txt.Text = StringTable.BlankText() Then
                m_WriterBis.WriteLine(StringTable.CachedText590())
            Else
                m_WriterBis.WriteLine(CaseDsn1Txt.Text)
            End If
            If CaseDsn3Txt.Text = StringTable.BlankText() Then
                m_WriterBis.WriteLine(StringTable.CachedText590())
            Else
                m_WriterBis.WriteLine(CaseDsn3Txt.Text)
            End If
            If CaseDsn2Txt.Text = StringTable.BlankText() Then
                m_WriterBis.WriteLine(StringTable.CachedText590())
            Else
                m_WriterBis.WriteLine(CaseDsn2Txt.Text)
            End If

            m_WriterBis.WriteLine(rpmDsn1Txt.Text)
            m_WriterBis.WriteLine(D2Dsn1Txt.Text)
            m_WriterBis.WriteLine(NimpDsn1Txt.Text)

            m_WriterBis.WriteLine(rpmDsn2Txt.Text)
            m_WriterBis.WriteLine(D2Dsn2Txt.Text)
            m_WriterBis.WriteLine(NimpDsn2Txt.Text)

            m_WriterBis.WriteLine(GetRpmDsn3TextBox().Text)
            m_WriterBis.WriteLine(D2Dsn3Txt.Text)
            m_WriterBis.WriteLine(NimpDsn3Txt.Text)

            ' Label texts are saved too, so the frame captions come back on load without a
            ' recalculation.
            m_WriterBis.WriteLine(FrameDsn1Lbl.Text)
            m_WriterBis.WriteLine(FrameDsn2Lbl.Text)
            m_WriterBis.WriteLine(FrameDsn3Lbl.Text)

            m_WriterBis.WriteLine(GetEffVsFlowArrayTxt().Text)
            m_WriterBis.WriteLine(GetEffVsSpeedArrayTxt().Text)
            m_WriterBis.WriteLine(GetSpeedValuesArrayTxt().Text)

            ' This is the 79th and last single-value line; the grid records start right after it.
            m_WriterBis.WriteLine(GetNaceChk().Checked)

            ' begin to write the dataset on the file
            Dim ivar As Integer
            Dim jvar As Integer
            ' Each grid row becomes one record in which every cell is followed by FieldDelimiter
            ' except the last, which is followed by RowTerminator. A 3-column row a, b, c is
            ' written as a, delimiter, b, delimiter, c, terminator.
            For jvar = 0 To rowCount
                For ivar = 0 To colCount
                    If ivar = colCount Then
                        m_WriterBis.Write(GetDataGridView1().Item(ivar, jvar).Value & StringTable.RowTerminator())
                    Else
                        m_WriterBis.Write(GetDataGridView1().Item(ivar, jvar).Value & StringTable.FieldDelimiter())
                    End If
                Next
            Next

            ' Closing flushes the buffered output; the file is complete only after this call.
            m_WriterBis.Close()
        End If

    End Sub
    '''''''''''''''''''''''''''''''''''''SaveSettings sub routine ends'''''''''''''''''''''''''''''''''''''

    '''''''''''''''''''''''''''''''''''''ASV_CV_Cacl function '''''''''''''''''''''''''''''''''''''
    Public Function ASV_CV_Cacl(ByRef w As Double, _
                                ByRef Tcomp_out As Double, _
                                ByRef Pcomp_out As Double, _
                                ByRef Pcomp_in As Double, _
                                ByRef xi() As Double) As Double

        ' Reads the antisurge valve configuration from AsvConfTxt and returns w times the square
        ' root of T·Z/(dp·Xt1), divided by Rc·edge_r·P02·eps. The pressures are first shifted by
        ' the configured offsets.
        Dim Rc As Double
        Dim edge_r As Double, C As Double, Db As Double, L1 As Double
        Dim P02 As Double, P01 As Double, Xt1 As Double, Xt As Double
        Dim Z1avt As Double, Av1avt As Double, Fgamma As Double
        Dim xa As String
        Dim item() As String

        Dim fdl(21) As Double
        Dim ivar As Integer
        Dim flusso As Double, temp1 As Double, ind As Double
        Dim dp As Double, eps As Double
        ' Rc is a fixed factor in the denominator of the final formula.
        Rc = 0.948
        ' item(0), item(1), item(2), item(3) = edge_r, C, Db, L1
        xa = GetAsvConfTxt().Text
        ' The configuration needs at least ten comma-separated entries, since indices up to 9 are
        ' read; fewer raise an index error. Text entries are converted to Double implicitly on
        ' assignment.
        item = xa.Split(","c)

        edge_r = item(0)
        ' When entry 6 is -1, C comes from Valve_XT using the integer codes in entries 7 and 8.
        ' Otherwise entry 1 is used, and a blank entry 1 gives C = 1.
        If CInt(item(6)) = -1 Then
            Dim dp_p_mass_type As Integer
            Dim fmd_mass_type As Integer
            dp_p_mass_type = CInt(item(7))
            fmd_mass_type = CInt(item(8))
            C = Valve_XT(dp_p_mass_type, fmd_mass_type)
        ElseIf item(1) = StringTable.BlankText() Then
            C = 1
        Else
            C = item(1)
        End If
        Db = item(2)
        L1 = item(3)

        ' Pressures are shifted by a tenth of entries 2 and 3: with Pcomp_out 10, Db 5, Pcomp_in 3
        ' and L1 5, P02 becomes 9.5 and P01 becomes 3.5.
        P02 = Pcomp_out - Db * 0.1
        P01 = Pcomp_in + L1 * 0.1

        ' A nonzero entry 9, or a blank entry 4, makes the valve temperature the compressor outlet
        ' temperature; otherwise entry 4 is the temperature.
        If CInt(item(9)) <> 0 Then
            temp1 = Tcomp_out
        ElseIf item(4) = StringTable.BlankText() Then
            temp1 = Tcomp_out
        Else
            temp1 = item(4)
        End If

        ' The mixture is reduced once, every mole value is multiplied by 100, and it is reduced
        ' again, the same sequence ComputeFmdResult uses. Xt1 ends up holding the first output of
        ' the second call. Because xi is the caller's array, the caller sees the 100-times values
        ' after this returns.
        ReduceMixtureMoles(Xt1, Xt, xi(1))

        For ivar = 1 To 21
            xi(ivar) = 100 * xi(ivar)
        Next

        ReduceMixtureMoles(Xt1, Xt, xi(1))

        ' The property calls evaluate at the shifted outlet pressure P02 and temp1, before P02 is
        ' rescaled below. Z1avt and Av1avt feed the formula.
        CompressibilityDerivativePT(P02, temp1, fdl(1), xi(1))

        CompressibilityFromPT(P02, temp1, Z1avt, xi(1))

        VapourIsentropicExponent(P02, temp1, Av1avt, xi(1))

        ' Both pressures are multiplied by 1000 only after the property calls, so those calls see
        ' the unscaled values. dp is the drop relative to P02, which this scaling leaves
        ' unchanged: 9500 and 3500 give (9500 - 3500) / 9500 ≈ 0.632.
        P02 = P02 * 1000
        P01 = P01 * 1000
        dp = (P02 - P01) / P02

        ' Fgamma is Av1avt relative to 1.4, so Av1avt of 1.4 with C = 1 gives ind = 3, and eps = 1
        ' - 0.632 / 3 ≈ 0.789 for the example above.
        Fgamma = Av1avt / 1.4
        ind = 3 * Fgamma * C

        eps = 1 - dp / ind

        ' With dp at zero the Double division yields infinity or NaN rather than an exception.
        flusso = w * Sqrt((temp1 * Z1avt) / (dp * Xt1)) / (Rc * edge_r * P02 * eps)

        ASV_CV_Cacl = flusso
    End Function
    '''''''''''''''''''''''''''''''''''''ASV_CV_Cacl function ends '''''''''''''''''''''''''''''''''''''

    '''''''''''''''''''''''''''''''''''''ComputeFmdResult function'''''''''''''''''''''''''''''''''''''
    Private Function ComputeFmdResult(ByRef realz As Double) As Double
        ' Converts a measured differential pressure realz into a flow through fmd_delta. It takes
        ' geometry and reference data from FmdConfTxt, the mixture from the 21 composition boxes
        ' and the conditions from P1Txt, T1Txt, P2Txt and T2Txt. It returns FMDW, or 0 when the
        ' geometry or composition is unusable.
        Dim Xi(21) As Double
        Dim Tcomp_in As Double
        Dim Tcomp_out As Double
        Dim Pcomp_in As Double
        Dim Pcomp_out As Double
        Dim item() As String
        Dim k1 As Integer
        Dim k2 As Integer
        Dim mar As Integer

        Dim i1 As Integer
        Dim FMDTREF As Double, FMDAPE As Double, FMDAP As Double, FMDMU As Double
        Dim FMDA As Double, FMDW As Double, FMDQ As Double
        Dim DPIPE As Double
        Dim DFMD As Double, FMDREG As Double, FMDREC As Double, MW As Double, Xt As Double, FMDZ As Double, FMDK As Double, FMDMODE As Integer
        Dim INF As Double, SUP As Double, DENS As Double
        Dim bz As Double, PSP As Double, ppsi As Double, tgrad As Double, kgrad As Double

        item = GetFmdConfTxt().Text.Split(","c)

        ' Entries 10 and 11 are shifted up by one before being passed as k1 and k2, so a stored 0
        ' becomes 1.
        k1 = CInt(item(10)) + 1
        k2 = CInt(item(11)) + 1

        ' Entries 0 to 8 are assigned to Double variables and converted implicitly; entry 9 is not
        ' read here.
        FMDAPE = item(2)
        FMDAP = item(3)
        FMDTREF = item(4)
        FMDMU = item(5)
        DPIPE = item(1)
        DFMD = item(0)
        FMDREG = item(6)
        SUP = item(7)
        INF = item(8)

        FMDA = 0

        ' A zero DPIPE, a zero DFMD, or DFMD greater than DPIPE returns 0 before any composition
        ' is read, so fmd_delta never receives that geometry.
        If DPIPE = 0 Then
            ComputeFmdResult = 0
            Exit Function
        ElseIf DFMD = 0 Then
            ComputeFmdResult = 0
            Exit Function
        ElseIf DFMD > DPIPE Then
            ComputeFmdResult = 0
            Exit Function
        End If

        ' check the % molar ranges here
        Xi(1) = GetTextBox1().Text
        Xi(2) = GetTextBox2().Text
        Xi(3) = GetTextBox3().Text
        Xi(4) = GetTextBox4().Text
        Xi(5) = GetTextBox5().Text
        Xi(6) = GetTextBox6().Text
        Xi(7) = GetTextBox7().Text
        Xi(8) = GetTextBox8().Text
        Xi(9) = GetTextBox9().Text
        Xi(10) = GetTextBox10().Text
        Xi(11) = GetTextBox11().Text
        Xi(12) = GetTextBox12().Text
        Xi(13) = GetTextBox13().Text
        Xi(14) = GetTextBox14().Text
        Xi(15) = GetTextBox15().Text
        Xi(16) = GetTextBox16().Text
        Xi(17) = GetTextBox17().Text
        Xi(18) = GetTextBox18().Text
        Xi(19) = GetTextBox19().Text
        Xi(20) = GetTextBox20().Text
        Xi(21) = GetTextBox21().Text

        ' check_dummy is the sum of all the components of the composition
        Dim check_dummy As Double
        check_dummy = 0

        ' An all-zero composition shows CachedText564 and returns 0 instead of calling the library
        ' with no mixture.
        For mar = 1 To 21
            check_dummy = check_dummy + Xi(mar)
        Next

        If check_dummy = 0 Then
            MsgBox(StringTable.CachedText564())
            ComputeFmdResult = 0
            Exit Function
        End If

        ' Same reduce, scale-by-100, reduce sequence as ASV_CV_Cacl; MW takes the first output of
        ' the second call.
        ReduceMixtureMoles(MW, Xt, Xi(1))

        For i1 = 1 To 21
            Xi(i1) = 100 * Xi(i1)
        Next

        ReduceMixtureMoles(MW, Xt, Xi(1))

        FMDMODE = 1
        ' Pressure is converted as (value * ppsi + PSP) * bz: bz is a scale, PSP an added offset
        ' and ppsi a pre-scale. PSP is reset to 0 before the index 4 line and ppsi to 1 before the
        ' index 6 line, because those lines set them. In a single-line If, every statement after
        ' Then, including those after a colon, runs only when the test is true.
        If GetPressureUnitCbox().SelectedIndex = 0 Then bz = 1
        If GetPressureUnitCbox().SelectedIndex = 1 Then bz = 0.001
        If GetPressureUnitCbox().SelectedIndex = 2 Then bz = 0.101325
        If GetPressureUnitCbox().SelectedIndex = 3 Then bz = 1 / 10
        PSP = 0
        If GetPressureUnitCbox().SelectedIndex = 4 Then bz = 1 / 10: PSP = 1.01325
        If GetPressureUnitCbox().SelectedIndex = 5 Then bz = 0.006894757293
        ppsi = 1
        ' For index 6, 100 gives (100 * 0.06894757293 + 1.01325) * 0.1 ≈ 0.791; for index 4, 5
        ' gives (5 + 1.01325) * 0.1 ≈ 0.601.
        If GetPressureUnitCbox().SelectedIndex = 6 Then ppsi = 0.06894757293: PSP = 1.01325: bz = 1 / 10
        If GetPressureUnitCbox().SelectedIndex = 7 Then bz = 0.0980665
        If GetPressureUnitCbox().SelectedIndex = 8 Then ppsi = 0.980665: PSP = 1.01325: bz = 1 / 10

        ' Temperature becomes (value + tgrad) * kgrad. Index 0 leaves the value as entered, index
        ' 1 adds 273.15, and index 2 turns 100 into (100 + 459.67) * 5 / 9 ≈ 310.93.
        If GetTemperatureUnitCbox().SelectedIndex = 0 Then tgrad = 0
        If GetTemperatureUnitCbox().SelectedIndex = 1 Then tgrad = 273.15
        kgrad = 1
        If GetTemperatureUnitCbox().SelectedIndex = 2 Then tgrad = 459.67: kgrad = 5 / 9

        ' A conversion failure on any box is swallowed. That value and those assigned after it
        ' keep their default 0 and are still passed to fmd_delta.
        Try
            Pcomp_in = (P1Txt.Text * ppsi + PSP) * bz
            Tcomp_in = (CDbl(T1Txt.Text) + tgrad) * kgrad
            Pcomp_out = (P2Txt.Text * ppsi + PSP) * bz
            Tcomp_out = (CDbl(T2Txt.Text) + tgrad) * kgrad

        Catch ex As Exception

        End Try

        ' numeric units configuration
        If GetDpUnitCbox().SelectedIndex = 0 Then realz = 0.00980665 * realz
        If GetDpUnitCbox().SelectedIndex = 1 Then realz = 98.0665 * realz
        If GetDpUnitCbox().SelectedIndex = 2 Then realz = 0.1 * realz
        If GetDpUnitCbox().SelectedIndex = 3 Then realz = 101.325 * realz
        If GetDpUnitCbox().SelectedIndex = 4 Then realz = 100 * realz
        If GetDpUnitCbox().SelectedIndex = 6 Then realz = 0.001 * realz
        If GetDpUnitCbox().SelectedIndex = 7 Then realz = 6.894757293 * realz
        If GetDpUnitCbox().SelectedIndex = 8 Then realz = 0.1333223684 * realz
        If GetDpUnitCbox().SelectedIndex = 9 Then realz = 3.386388158 * realz
        If GetDpUnitCbox().SelectedIndex = 10 Then realz = 0.24884 * realz

        ' call to the FMD DLL to calculate the flow rate here
        fmd_delta(realz, Xi(1), FMDTREF, FMDAPE, _
                  FMDAP, FMDMU, _
                  k1, k2, _
                  FMDA, FMDW, _
                  FMDQ, DPIPE, _
                  DFMD, FMDREG, _
                  FMDREC, MW, _
                  FMDZ, FMDK, FMDMODE, _
                  Pcomp_in, Pcomp_out, Tcomp_in, Tcomp_out, INF, SUP, DENS)

        ' Only FMDW is returned; the other variables passed to fmd_delta are not used after the
        ' call.
        ComputeFmdResult = FMDW
    End Function
    '''''''''''''''''''''''''''''''''''''ComputeFmdResult function ends'''''''''''''''''''''''''''''''''''''

    '''''''''''''''''''''''''''''''''''''LoadSettings sub routine'''''''''''''''''''''''''''''''''''''
    Private Sub LoadSettings()

        ' Asks for a project file and restores the controls in the order SaveSettings wrote them.
        ' It then fills the existing grid rows from the remaining delimited records.
        Dim rowCount As Integer
        ' rowCount is taken before loading, so the grid keeps its current number of rows and
        ' surplus records are ignored.
        rowCount = GetDataGridView1().RowCount - 1
        Dim lineIndex As Integer, colIndex As Integer, caseIndex As Integer

        GetOpenFileDialog1().Filter = StringTable.CachedText586()
        GetOpenFileDialog1().FileName = StringTable.BlankText()

        If GetOpenFileDialog1().ShowDialog() = DialogResult.OK Then
            ' headerLines is the number of single-value lines SaveSettings writes before the grid,
            ' and it must change with any added or removed header line.
            Dim headerLines As Integer = 79
            ' Storing the chosen path makes later SaveSettings calls write back to this same file.
            GetInpFileTxt().Text = GetOpenFileDialog1().FileName

            Dim m_Reader As New StreamReader(GetOpenFileDialog1().FileName)

            If m_Reader IsNot Nothing Then
                Try
                    ' Each ReadLine takes the next line in SaveSettings' order. CBool and CInt
                    ' throw on text they cannot convert, and the outer Catch then stops the
                    ' restore at that point, leaving later controls as they were.
                    EfficiencySpecifiedChkBox.Checked = CBool(m_Reader.ReadLine())
                    GetStabTestSpecifiedChkBox().Checked = CBool(m_Reader.ReadLine())
                    GetPropOnlySpecifiedChkBox().Checked = CBool(m_Reader.ReadLine())
                    GetSubdivMethSpecifiedCheckBox().Checked = CBool(m_Reader.ReadLine())

                    GetPressureUnitCbox().SelectedIndex = CInt(m_Reader.ReadLine())
                    GetTemperatureUnitCbox().SelectedIndex = CInt(m_Reader.ReadLine())
                    GetFlowUnitCbox().SelectedIndex = CInt(m_Reader.ReadLine())

                    ' The case index is only held here; it is applied after the defaults below, so
                    ' the saved value overrides the default for OperatingCaseCbox.
                    caseIndex = CInt(m_Reader.ReadLine())
                    GetDesign1Cbox().SelectedIndex = CInt(m_Reader.ReadLine())
                    GetDesign2Cbox().SelectedIndex = CInt(m_Reader.ReadLine())
                    GetDesign3Cbox().SelectedIndex = CInt(m_Reader.ReadLine())

                    GetTextBox7().Text = m_Reader.ReadLine()
                    GetPrjRefTxt().Text = m_Reader.ReadLine()

                    GetControlLineCbox().SelectedIndex = CInt(m_Reader.ReadLine())
                    GetMatchSpeedCbox().SelectedIndex = CInt(m_Reader.ReadLine())
                    GetMinSpeedCbox().SelectedIndex = CInt(m_Reader.ReadLine())
                    GetComboBox11().SelectedIndex = CInt(m_Reader.ReadLine())

                    GetSelectDesign1ChkBox().Checked = CBool(m_Reader.ReadLine())
                    GetSelectDesign2ChkBox().Checked = CBool(m_Reader.ReadLine())
                    GetSelectDesign3ChkBox().Checked = CBool(m_Reader.ReadLine())

                    GetAjustFlow100Dsn1Txt().Text = m_Reader.ReadLine()
                    GetAjustHead100Dsn1Txt().Text = m_Reader.ReadLine()
                    GetFlowShiftDsn1Txt().Text = m_Reader.ReadLine()
                    GetHeadShiftDsn1Txt().Text = m_Reader.ReadLine()
                    GetAjustFlow100Dsn2Txt().Text = m_Reader.ReadLine()
                    GetAjustHead100Dsn2Txt().Text = m_Reader.ReadLine()
                    GetFlowShiftDsn2Txt().Text = m_Reader.ReadLine()
                    GetHeadShiftDsn2Txt().Text = m_Reader.ReadLine()
                    GetAjustFlow100Dsn3Txt().Text = m_Reader.ReadLine()
                    GetAjustHead100Dsn3Txt().Text = m_Reader.ReadLine()
                    GetFlowShiftDsn3Txt().Text = m_Reader.ReadLine()
                    GetHeadShiftDsn3Txt().Text = m_Reader.ReadLine()

                    ' Discards the line SaveSettings writes at this position.
                    m_Reader.ReadLine()
                    GetHeadVsFlowArrayTextBox().Text = m_Reader.ReadLine()
                    GetFlowValuesArrayTextBox().Text = m_Reader.ReadLine()
                    GetFmdConfTxt().Text = m_Reader.ReadLine()

                    GetDpUnitCbox().SelectedIndex = CInt(m_Reader.ReadLine())
                    GetOrificeMethSpecifiedChkBox().Checked = CBool(m_Reader.ReadLine())

                    GetAsvConfTxt().Text = m_Reader.ReadLine()
                    GetTextBox42().Text = m_Reader.ReadLine()
                    GetTextBox43().Text = m_Reader.ReadLine()
                    GetTextBox44().Text = m_Reader.ReadLine()
                    GetTextBox45().Text = m_Reader.ReadLine()
                    GetTextBox46().Text = m_Reader.ReadLine()
                    GetTextBox47().Text = m_Reader.ReadLine()
                    GetTextBox48().Text = m_Reader.ReadLine()
                    GetTextBox49().Text = m_Reader.ReadLine()
                    GetTextBox50().Text = m_Reader.ReadLine()

                    EtapDsn1Txt.Text = m_Reader.ReadLine()
                    EtapDsn2Txt.Text = m_Reader.ReadLine()
                    GetEtapDsn3TextBox().Text = m_Reader.ReadLine()
                    Q2Dsn1Txt.Text = m_Reader.ReadLine()
                    HpDsn1Txt.Text = m_Reader.ReadLine()
                    Q1Dsn1Txt.Text = m_Reader.ReadLine()
                    Q2Dsn2Txt.Text = m_Reader.ReadLine()
                    HpDsn2Txt.Text = m_Reader.ReadLine()
                    Q1Dsn2Txt.Text = m_Reader.ReadLine()
                    Q2Dsn3Txt.Text = m_Reader.ReadLine()
                    GetHpDsn3TextBox().Text = m_Reader.ReadLine()
                    GetQ1Dsn3TextBox().Text = m_Reader.ReadLine()

                    ' Case fields come back in the saved 1, 3, 2 order.
                    CaseDsn1Txt.Text = m_Reader.ReadLine()
                    CaseDsn3Txt.Text = m_Reader.ReadLine()
                    CaseDsn2Txt.Text = m_Reader.ReadLine()

                    rpmDsn1Txt.Text = m_Reader.ReadLine()
                    D2Dsn1Txt.Text = m_Reader.ReadLine()
                    NimpDsn1Txt.Text = m_Reader.ReadLine()
                    rpmDsn2Txt.Text = m_Reader.ReadLine()
                    D2Dsn2Txt.Text = m_Reader.ReadLine()
                    NimpDsn2Txt.Text = m_Reader.ReadLine()
                    GetRpmDsn3TextBox().Text = m_Reader.ReadLine()
                    D2Dsn3Txt.Text = m_Reader.ReadLine()
                    NimpDsn3Txt.Text = m_Reader.ReadLine()

                    FrameDsn1Lbl.Text = m_Reader.ReadLine()
                    FrameDsn2Lbl.Text = m_Reader.ReadLine()
                    FrameDsn3Lbl.Text = m_Reader.ReadLine()

                    GetEffVsFlowArrayTxt().Text = m_Reader.ReadLine()
                    GetEffVsSpeedArrayTxt().Text = m_Reader.ReadLine()
                    GetSpeedValuesArrayTxt().Text = m_Reader.ReadLine()

                    Try
                        ' A failure on the last header value is swallowed on its own, so the grid
                        ' is still read.
                        GetNaceChk().Checked = CBool(m_Reader.ReadLine())
                    Catch ex As Exception
                    End Try

                    ' read the dataset from the file, going on from the reader past the header lines
                    ' (the parser skips blank lines, so counting them again would shift the grid)
                    Using parser As New FileIO.TextFieldParser(m_Reader)
                        ' The parser continues from the reader's current position, so its first
                        ' record is the first grid row; quoted fields may contain the delimiter.
                        parser.TextFieldType = FileIO.FieldType.Delimited
                        parser.SetDelimiters(StringTable.FieldDelimiter())
                        parser.HasFieldsEnclosedInQuotes = True
                        ' Starting one below headerLines makes the first record index headerLines,
                        ' which maps to grid row 0; the third record gets 81 and row 2.
                        lineIndex = headerLines - 1
                        While Not parser.EndOfData
                            lineIndex = lineIndex + 1
                            colIndex = -1
                            Try
                                Dim fields() As String = parser.ReadFields()
                                For Each field As String In fields
                                    colIndex = colIndex + 1
                                    ' Records beyond the grid's rowCount rows are read and
                                    ' dropped.
                                    If lineIndex >= headerLines And lineIndex < rowCount + 1 + headerLines Then
                                        ' When demo_version equals CachedText520, grid rows 9 to
                                        ' 28 show DemoMaskText unless the field is blank, and
                                        ' other rows load as saved. For any other demo_version
                                        ' every field loads as saved.
                                        If demo_version = StringTable.CachedText520() Then
                                            If lineIndex - headerLines >= 9 And lineIndex - headerLines <= 28 Then
                                                If field = StringTable.BlankText() Then
                                                    GetDataGridView1().Item(colIndex, lineIndex - headerLines).Value = StringTable.BlankText()
                                                Else
                                                    GetDataGridView1().Item(colIndex, lineIndex - headerLines).Value = StringTable.DemoMaskText()
                                                End If
                                            Else
                                                GetDataGridView1().Item(colIndex, lineIndex - headerLines).Value = field
                                            End If
                                        End If
                                        If demo_version <> StringTable.CachedText520() Then
                                            GetDataGridView1().Item(colIndex, lineIndex - headerLines).Value = field
                                        End If
                                    End If
                                Next
                            Catch ex As FileIO.MalformedLineException
                                ' A malformed record is reported and skipped. lineIndex has
                                ' already advanced, so that grid row keeps its previous contents
                                ' and later records still land on their own rows.
                                MsgBox(StringTable.MalformedLinePrefix() & ex.Message & StringTable.MalformedLineSuffix())
                            End Try
                        End While
                    End Using
                Catch ex As Exception
                End Try

                ' Combo boxes left at -1 by a short or failed read get index 0, so later code that
                ' converts values with these indices has a selection.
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
                If GetOperatingCaseCbox().SelectedIndex = -1 Then
                    GetOperatingCaseCbox().SelectedIndex = 0
                End If
                If GetDesign1Cbox().SelectedIndex = -1 Then
                    GetDesign1Cbox().SelectedIndex = 0
                End If
                If GetDesign2Cbox().SelectedIndex = -1 Then
                    GetDesign2Cbox().SelectedIndex = 0
                End If
                If GetDesign3Cbox().SelectedIndex = -1 Then
                    GetDesign3Cbox().SelectedIndex = 0
                End If

                ' The saved case is applied last, after the defaults; if the read failed before it
                ' was reached, caseIndex is still 0.
                GetOperatingCaseCbox().SelectedIndex = caseIndex
                RefreshSelection()
                m_Reader.Close()
            End If
        End If

        ' The chart is rebuilt whether or not a file was chosen.
        ChartBuilder.BuildChart()

    End Sub
    '''''''''''''''''''''''''''''''''''''LoadSettings sub routine ends'''''''''''''''''''''''''''''''''''''

    Private Sub UpdateMeasureCheck(ByVal sender As Object, ByVal e As EventArgs) Handles FlowUnitCbox.SelectionChangeCommitted
        ' Flow units at index 7 or above check OrificeMethSpecifiedChkBox, and lower indices clear
        ' it. SelectionChangeCommitted fires only for user choices, so LoadSettings setting the
        ' index does not run this.
        If GetFlowUnitCbox().SelectedIndex >= 7 Then
            GetOrificeMethSpecifiedChkBox().Checked = True
        Else
            GetOrificeMethSpecifiedChkBox().Checked = False
        End If
    End Sub

    Private Sub OnRecalculateClicked(ByVal sender As Object, ByVal e As EventArgs) Handles QHmapBtn.Click
        ' Rebuilds the map with the current inputs; no setting is changed.
        ChartBuilder.BuildChart()
    End Sub

    Private Sub ResetOptionChecks(ByVal sender As Object, ByVal e As EventArgs) Handles MatchSpeedCbox.SelectedIndexChanged
        ' Changing the match speed selection unchecks the three overlay menu items before
        ' rebuilding, so no overlay is drawn for the new selection until one is chosen again.
        GetShowContourColorsToolStripMenuItem().Checked = False
        GetShowIsoPowerMenuItem().Checked = False
        GetShowIsoTemperaturesMenuItem().Checked = False
        ChartBuilder.BuildChart()
    End Sub

    Private Sub ClearOptionChecks(ByVal sender As Object, ByVal e As EventArgs) Handles ControlLineCbox.SelectedIndexChanged, ComboBox11.SelectedIndexChanged
        ' Same reset as the match speed handler, shared by two combo boxes.
        GetShowContourColorsToolStripMenuItem().Checked = False
        GetShowIsoPowerMenuItem().Checked = False
        GetShowIsoTemperaturesMenuItem().Checked = False
        ChartBuilder.BuildChart()
    End Sub

    Private Sub UpdateControlsForPercent(ByVal sender As Object, ByVal e As EventArgs) Handles MinSpeedCbox.SelectedIndexChanged
        ' The box text must parse as a number. At exactly 100 the three overlay items and the
        ' valve item are disabled, otherwise they are enabled. In both cases all four are
        ' unchecked before the rebuild.
        If CDbl(GetMinSpeedCbox().Text) = 100 Then
            GetShowContourColorsToolStripMenuItem().Enabled = False
            GetShowIsoPowerMenuItem().Enabled = False
            GetShowIsoTemperaturesMenuItem().Enabled = False
            GetAntisurgeValveCvToolStripMenuItem().Enabled = False
        Else
            GetShowContourColorsToolStripMenuItem().Enabled = True
            GetShowIsoPowerMenuItem().Enabled = True
            GetShowIsoTemperaturesMenuItem().Enabled = True
            GetAntisurgeValveCvToolStripMenuItem().Enabled = True
        End If
        GetShowContourColorsToolStripMenuItem().Checked = False
        GetShowIsoPowerMenuItem().Checked = False
        GetShowIsoTemperaturesMenuItem().Checked = False
        GetAntisurgeValveCvToolStripMenuItem().Checked = False
        ChartBuilder.BuildChart()
    End Sub

    Private Sub OnRedrawClicked(ByVal sender As Object, ByVal e As EventArgs) Handles RefreshMapMenuItem.Click
        ChartBuilder.BuildChart()
    End Sub

    Private Sub HandleChartModeChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Design1Cbox.SelectedIndexChanged

        GetShowContourColorsToolStripMenuItem().Checked = False
        GetShowIsoPowerMenuItem().Checked = False
        GetShowIsoTemperaturesMenuItem().Checked = False

        ' An index below 10 that matches Design2Cbox or Design3Cbox is refused with CachedText591
        ' and moved to 10. Setting SelectedIndex raises this handler again, which takes the second
        ' branch, clears every series and rebuilds. This call then goes on to highlight and
        ' rebuild once more.
        If GetDesign1Cbox().SelectedIndex < 10 Then
            If GetDesign1Cbox().SelectedIndex = GetDesign2Cbox().SelectedIndex Or GetDesign1Cbox().SelectedIndex = GetDesign3Cbox().SelectedIndex Then
                MsgBox(StringTable.CachedText591(), MsgBoxStyle.OkOnly)
                GetDesign1Cbox().SelectedIndex = 10
            End If
        Else
            ' At index 10 or above, the chart series are emptied instead of being checked for
            ' duplicates.
            For Each ser As Series In GetChart1().Series
                ser.Points.Clear()
            Next
        End If

        ' Highlighting runs on both branches, before the rebuild.
        ApplyColumnHighlighting()
        ChartBuilder.BuildChart()

    End Sub

End Class
