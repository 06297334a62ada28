Imports System.Data.OleDb
Imports System.Math
Imports System.Data.Odbc
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.Drawing.Imaging
Imports WSMBT
Imports WSMBS
Imports CaldeZo
Imports AppText
Imports AG = Analysis.MyServices.FormRegistry

Namespace Analysis
Partial Module FormWorkflow
#Region "ID_11 Trending"

    Public Sub SaveTrendData()

        Dim Clb(20), Stat(20), Mmax(20), Mmin(20), Mavg(20), Mrms(20), Msum(20), CStn(20), Cavg(20), CSamples(20), CFirstSmpl(20), Mspare(20) As Double, CChn(20) As String, I, II, III As Integer
        Dim J, K, N, MSun As Integer
        Dim Arr(21), S As Double
        Dim TotalCount(20, 21) As Double
        ' Both updates run before any box or grid cell is read below.
        Call Utilities_ProcessTV.Update_DOP()
        Call Utilities_ProcessTV.Update_DGD()
        ' MSun is set only from a numeric, non-negative cell. The empty-value branch leaves it at
        ' 0.
        If IsNumeric(AG.TrendForm.DataGridView3(22, 1).Value) AndAlso AG.TrendForm.DataGridView3(22, 1).Value >= 0 Then
            MSun = AG.TrendForm.DataGridView3(22, 1).Value
        ElseIf AG.TrendForm.DataGridView3(22, 1).Value = UiStrings.EmptyValue() Then
        End If
10:     I = AG.TrendForm.DataGridView3(23, 1).Value + 1
        ' Each bin box fills TotalCount(I, 1..21) in order. CDbl throws on text that is not
        ' numeric, so every bin box must hold a number before saving.
        TotalCount(I, 1) = CDbl(AG.TrendForm.Bin1Box.Text)
        TotalCount(I, 2) = CDbl(AG.TrendForm.Bin2Box.Text)
        TotalCount(I, 3) = CDbl(AG.TrendForm.Bin3Box.Text)
        TotalCount(I, 4) = CDbl(AG.TrendForm.Bin4Box.Text)
        TotalCount(I, 5) = CDbl(AG.TrendForm.Bin5Box.Text)
        TotalCount(I, 6) = CDbl(AG.TrendForm.Bin6Box.Text)
        TotalCount(I, 7) = CDbl(AG.TrendForm.Bin7Box.Text)
        TotalCount(I, 8) = CDbl(AG.TrendForm.Bin8Box.Text)
        TotalCount(I, 9) = CDbl(AG.TrendForm.Bin9Box.Text)
        TotalCount(I, 10) = CDbl(AG.TrendForm.Bin10Box.Text)
        TotalCount(I, 11) = CDbl(AG.TrendForm.Bin11Box.Text)
        TotalCount(I, 12) = CDbl(AG.TrendForm.Bin12Box.Text)
        TotalCount(I, 13) = CDbl(AG.TrendForm.Bin13Box.Text)
        TotalCount(I, 14) = CDbl(AG.TrendForm.Bin14Box.Text)
        TotalCount(I, 15) = CDbl(AG.TrendForm.Bin15Box.Text)
        TotalCount(I, 16) = CDbl(AG.TrendForm.Bin16Box.Text)
        TotalCount(I, 17) = CDbl(AG.TrendForm.Bin17Box.Text)
        TotalCount(I, 18) = CDbl(AG.TrendForm.Bin18Box.Text)
        TotalCount(I, 19) = CDbl(AG.TrendForm.Bin19Box.Text)
        TotalCount(I, 20) = CDbl(AG.TrendForm.Bin20Box.Text)
        TotalCount(I, 21) = CDbl(AG.TrendForm.Bin21Box.Text)
        Stat(I) = CDbl(AG.TrendForm.StatBox.Text)
        Mavg(I) = CDbl(AG.TrendForm.AverageBox.Text)
        Mmax(I) = CDbl(AG.TrendForm.MaximumBox.Text)
        ' The minimum is not read from the form and is always stored as 0.
        Mmin(I) = 0
        Mrms(I) = CDbl(AG.TrendForm.RmsBox.Text)
        Msum(I) = CDbl(AG.TrendForm.SumBox.Text)
        Mspare(I) = CDbl(AG.TrendForm.SpareBox.Text)
        Clb(I) = CDbl(AG.TrendForm.CalibrationBox.Text)
        ' Slot 1 always gets the default channel name. Later slots take whatever ChannelBox holds.
        If I = 1 Then CChn(I) = UiStrings.DefaultChannel() Else CChn(I) = AG.TrendForm.ChannelBox.Text
        CStn(I) = CDbl(AG.TrendForm.StationBox.Text)
        CSamples(I) = CDbl(AG.TrendForm.SamplesBox.Text)
        CFirstSmpl(I) = CDbl(AG.TrendForm.FirstSampleBox.Text)
        '----------------------------------------------------------------------------------------------------------------------------
        For II = 1 To 21 : Arr(II) = TotalCount(I, II) : Next II : S = 0
        ' S is the total of all 21 bins. For example, bins 3, 5 and 0 for the rest give S = 8.
        For III = 1 To 21 : S = S + Arr(III) : Next III
        ' An all-zero histogram skips both Molx and the percent view. Cavg(I) then stays at its
        ' initial 0.
        If S = 0 Then GoTo HH
        ' Molx gets the calibration and the first bin element, and Cavg(I) is passed to receive
        ' the average.
        Call CompressorSolver.Molx(Cavg(I), Clb(I), Arr(1))
        '------------------ in Percent ----------------------------------------------------------------------------
        If AG.TrendForm.PercentCheck.Checked Then
            For II = 1 To 21
                ' Each bin is scaled by 100, so 0.25 shows as 25.
                Arr(II) = 100 * Arr(II)
                ' The target boxes are the text-box prefix plus 10 through 30. A zero stays as the
                ' plain value, and only non-zero values get the percent format on the next line.
                AG.TrendForm.Controls.Find(UiStrings.TextBoxPrefix() & II + 9, True)(0).Text = Arr(II)
                If Not Arr(II) = 0 Then AG.TrendForm.Controls.Find(UiStrings.TextBoxPrefix() & II + 9, True)(0).Text = Format(Arr(II), UiStrings.PercentFormat())
            Next
            '----------------------------------------------------------------------------------------------------------
            TotalCount(I, 1) = CDbl(AG.TrendForm.Bin1Box.Text)
            ' The bin boxes are read again here, so TotalCount holds whatever those boxes contain
            ' after the writes above.
            TotalCount(I, 2) = CDbl(AG.TrendForm.Bin2Box.Text)
            TotalCount(I, 3) = CDbl(AG.TrendForm.Bin3Box.Text)
            TotalCount(I, 4) = CDbl(AG.TrendForm.Bin4Box.Text)
            TotalCount(I, 5) = CDbl(AG.TrendForm.Bin5Box.Text)
            TotalCount(I, 6) = CDbl(AG.TrendForm.Bin6Box.Text)
            TotalCount(I, 7) = CDbl(AG.TrendForm.Bin7Box.Text)
            TotalCount(I, 8) = CDbl(AG.TrendForm.Bin8Box.Text)
            TotalCount(I, 9) = CDbl(AG.TrendForm.Bin9Box.Text)
            TotalCount(I, 10) = CDbl(AG.TrendForm.Bin10Box.Text)
            TotalCount(I, 11) = CDbl(AG.TrendForm.Bin11Box.Text)
            TotalCount(I, 12) = CDbl(AG.TrendForm.Bin12Box.Text)
            TotalCount(I, 13) = CDbl(AG.TrendForm.Bin13Box.Text)
            TotalCount(I, 14) = CDbl(AG.TrendForm.Bin14Box.Text)
            TotalCount(I, 15) = CDbl(AG.TrendForm.Bin15Box.Text)
            TotalCount(I, 16) = CDbl(AG.TrendForm.Bin16Box.Text)
            TotalCount(I, 17) = CDbl(AG.TrendForm.Bin17Box.Text)
            TotalCount(I, 18) = CDbl(AG.TrendForm.Bin18Box.Text)
            TotalCount(I, 19) = CDbl(AG.TrendForm.Bin19Box.Text)
            TotalCount(I, 20) = CDbl(AG.TrendForm.Bin20Box.Text)
            TotalCount(I, 21) = CDbl(AG.TrendForm.Bin21Box.Text)
        End If
        '----------------------------------------------------------------------------------------------------------
HH:
        '=========================================================================
        '------------------------------ Original ------------------------------------------------------------------
        '=========================================================================
40:     If AG.TrendForm.ModeGrid(8, 0).Value = 1 Then

            ' Results go to zero-based row I-1, so slot 1 lands in row 0. Columns 0 to 12 hold the
            ' statistics, channel and first sample.
            AG.TrendForm.ResultGrid()(0, I - 1).Value = Stat(I)
            AG.TrendForm.ResultGrid()(1, I - 1).Value = Mavg(I)
            AG.TrendForm.ResultGrid()(2, I - 1).Value = Mmax(I)
            AG.TrendForm.ResultGrid()(3, I - 1).Value = Mmin(I)
            AG.TrendForm.ResultGrid()(4, I - 1).Value = CStn(I)
            AG.TrendForm.ResultGrid()(5, I - 1).Value = CSamples(I)
            AG.TrendForm.ResultGrid()(6, I - 1).Value = Mrms(I)
            AG.TrendForm.ResultGrid()(7, I - 1).Value = Msum(I)
            AG.TrendForm.ResultGrid()(8, I - 1).Value = Mspare(I)
            AG.TrendForm.ResultGrid()(9, I - 1).Value = Cavg(I)
            AG.TrendForm.ResultGrid()(10, I - 1).Value = Clb(I)
            AG.TrendForm.ResultGrid()(11, I - 1).Value = CChn(I)
            AG.TrendForm.ResultGrid()(12, I - 1).Value = CFirstSmpl(I)


                '=========================
                If Drag_Drop.C_PS >= 1 Then J = (CInt(AG.TrendForm.DataGridView3(22, 1).Value) + 1) * (Drag_Drop.C_PS - 1) Else J = 0
                ' Any exception in the overview write is swallowed. The result grid is already
                ' filled, so only the overview row is left unchanged.
                Try
                    ' The overview is written only when it has more rows than the count held in
                    ' cell (22,1).
                    If AG.TrendForm.OverviewGrid.Rows.Count > 0 And AG.TrendForm.OverviewGrid.Rows.Count > AG.TrendForm.DataGridView3(22, 1).Value Then
                        ' The row is shifted by J. For example, with cell (22,1) = 4 and C_PS = 3,
                        ' J = (4+1)*2 = 10, so slot 2 lands in overview row 11.
                        AG.TrendForm.OverviewGrid(0, I - 1 + J).Value = Stat(I)
                        AG.TrendForm.OverviewGrid(1, I - 1 + J).Value = Mavg(I)
                        AG.TrendForm.OverviewGrid(2, I - 1 + J).Value = Mmax(I)
                        AG.TrendForm.OverviewGrid(3, I - 1 + J).Value = Mmin(I)
                        AG.TrendForm.OverviewGrid(4, I - 1 + J).Value = CStn(I)
                        AG.TrendForm.OverviewGrid(5, I - 1 + J).Value = CSamples(I)
                        AG.TrendForm.OverviewGrid(6, I - 1 + J).Value = Mrms(I)
                        AG.TrendForm.OverviewGrid(7, I - 1 + J).Value = Msum(I)
                        AG.TrendForm.OverviewGrid(8, I - 1 + J).Value = Mspare(I)
                        AG.TrendForm.OverviewGrid(9, I - 1 + J).Value = Cavg(I)
                        AG.TrendForm.OverviewGrid(10, I - 1 + J).Value = Clb(I)
                        AG.TrendForm.OverviewGrid(11, I - 1 + J).Value = CChn(I)
                        AG.TrendForm.OverviewGrid(12, I - 1 + J).Value = CFirstSmpl(I)
                    End If
                Catch ex As Exception
                End Try


            ' Bins go to columns 15 to 35 (K+14), and columns 13 and 14 are not written.
            For K = 1 To 21
                AG.TrendForm.ResultGrid()(K + 14, I - 1).Value = TotalCount(I, K)
                Try

                    ' The same row-count guard runs for each bin, and a failure on one bin does
                    ' not stop the loop.
                    If AG.TrendForm.OverviewGrid.Rows.Count <> 0 And AG.TrendForm.OverviewGrid.Rows.Count > AG.TrendForm.DataGridView3(22, 1).Value Then AG.TrendForm.OverviewGrid(K + 14, I - 1 + J).Value = TotalCount(I, K)
                Catch ex As Exception
                End Try
            Next
            ' This makes sure row index 1 exists before the setup values are written to rows 0 and
            ' 1.
            If AG.TrendForm.DataGridView3.Rows.Count < 2 Then AG.TrendForm.DataGridView3.Rows.Add(UiStrings.EmptyValue())
            '-------- Save Values in AG.TrendForm.SetupGrid ------------------------------------------------------------------
            For N = 7 To 28
                ' Columns 0 to 21 get the label text for numbers 7 to 28 in row 0. Row 1 gets the
                ' text boxes numbered 137 to 158.
                AG.TrendForm.DataGridView3(N - 7, 0).Value = AG.TrendForm.Controls.Find(UiStrings.LabelPrefix() & N, True)(0).Text
                AG.TrendForm.DataGridView3(N - 7, 1).Value = AG.TrendForm.Controls.Find(UiStrings.TextBoxPrefix() & N + 130, True)(0).Text
            Next
            ' Only row 0 of columns 22 and 23 is written here. Row 1 of those columns keeps the
            ' count and index that drive MSun, J and I.
            AG.TrendForm.DataGridView3(22, 0).Value = AG.TrendForm.InfoBox1.Text
            AG.TrendForm.DataGridView3(23, 0).Value = AG.TrendForm.InfoBox2.Text
            '----------------------------------------------------------
            For N = 1 To 11
                ' The boxes numbered 137 to 147 and 148 to 158 go into row 1, columns 0 to 21.
                ' These are the same cells and boxes as the loop above.
                AG.TrendForm.DataGridView3(N - 1, 1).Value = AG.TrendForm.Controls.Find(UiStrings.TextBoxPrefix() & N + 136, True)(0).Text
                AG.TrendForm.DataGridView3(N - 1 + 11, 1).Value = AG.TrendForm.Controls.Find(UiStrings.TextBoxPrefix() & N + 136 + 11, True)(0).Text
            Next
        End If


        ' SetupGrid2 gets its second row whatever the mode, so a later mode-2 save can write row
        ' 1.
        If AG.TrendForm.SetupGrid2.Rows.Count < 2 Then AG.TrendForm.SetupGrid2.Rows.Add(UiStrings.EmptyValue())
        ' Mode 2 mirrors the mode-1 layout into ResultGrid2 but never touches OverviewGrid. Modes
        ' other than 1 and 2 write no results.
        If AG.TrendForm.ModeGrid(8, 0).Value = 2 Then
            AG.TrendForm.ResultGrid2(0, I - 1).Value = Stat(I)
            AG.TrendForm.ResultGrid2(1, I - 1).Value = Mavg(I)
            AG.TrendForm.ResultGrid2(2, I - 1).Value = Mmax(I)
            AG.TrendForm.ResultGrid2(3, I - 1).Value = Mmin(I)
            AG.TrendForm.ResultGrid2(4, I - 1).Value = CStn(I)
            AG.TrendForm.ResultGrid2(5, I - 1).Value = CSamples(I)
            AG.TrendForm.ResultGrid2(6, I - 1).Value = Mrms(I)
            AG.TrendForm.ResultGrid2(7, I - 1).Value = Msum(I)
            AG.TrendForm.ResultGrid2(8, I - 1).Value = Mspare(I)
            AG.TrendForm.ResultGrid2(9, I - 1).Value = Cavg(I)
            AG.TrendForm.ResultGrid2(10, I - 1).Value = Clb(I)
            AG.TrendForm.ResultGrid2(11, I - 1).Value = CChn(I)
            AG.TrendForm.ResultGrid2(12, I - 1).Value = CFirstSmpl(I)

            ' Bin columns here match ResultGrid: bin K goes to column K+14.
            For K = 1 To 21
                AG.TrendForm.ResultGrid2(K + 14, I - 1).Value = TotalCount(I, K)
            Next
            '-------- Save Values in AG.TrendForm.SetupGrid2 ------------------------------------------------------------------
            For N = 7 To 28
                ' Row 0 of SetupGrid2 gets the label texts, using the same layout as
                ' DataGridView3.
                AG.TrendForm.SetupGrid2(N - 7, 0).Value = AG.TrendForm.Controls.Find(UiStrings.LabelPrefix() & N, True)(0).Text

                AG.TrendForm.SetupGrid2(N - 7, 1).Value = AG.TrendForm.Controls.Find(UiStrings.TextBoxPrefix() & N + 130, True)(0).Text
            Next
            ' Columns 22 and 23 of row 0 take the two info boxes, as in mode 1.
            AG.TrendForm.SetupGrid2(22, 0).Value = AG.TrendForm.InfoBox1.Text
            AG.TrendForm.SetupGrid2(23, 0).Value = AG.TrendForm.InfoBox2.Text
            '----------------------------------------------------------
            For N = 1 To 11
                ' Row 1, columns 0 to 21, is rewritten from the boxes numbered 137 to 158,
                ' matching the values the loop above stored.
                AG.TrendForm.SetupGrid2(N - 1, 1).Value = AG.TrendForm.Controls.Find(UiStrings.TextBoxPrefix() & N + 136, True)(0).Text
                AG.TrendForm.SetupGrid2(N - 1 + 11, 1).Value = AG.TrendForm.Controls.Find(UiStrings.TextBoxPrefix() & N + 136 + 11, True)(0).Text
            Next
        End If

    End Sub
#End Region


End Module
End Namespace
