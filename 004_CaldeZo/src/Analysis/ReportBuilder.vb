' Builds the report in ReportForm.ResultsGrid from the MainForm grids el, Dg and DataGridView3 and
' from the case nodes under TreeView1. BuildReportGrid first has FormWorkflow reload and
' recalculate the input. It then lays out caption rows in column 0, shifted by an offset M that
' depends on ModeBox, and adds one result column per el row. Each column is filled from el, from
' the Dg row of the matching case node, and from CompressorSolver property calls. A final pass
' turns column status colours into status text, and the form is then shown. ShowPeakValue repeats
' only the peak step and writes it to MaxValueBox.
Imports AppText

Namespace Analysis
    Module ReportBuilder
        ''' <summary>
        ''' Fills ReportGrid when a project is loaded. Column 0 holds captions, column 1 the
        ''' summary, and each el row gets its own column (grid column col for el row
        ''' col-1). The input is reloaded and recalculated before any grid is read.
        ''' </summary>
        Public Sub BuildReportGrid()
            ' Single-letter locals carry values between steps: B is the el column 1 peak, O its
            ' minimum, v the rated value, and C is v plus 5%. X becomes 1 once a case node has
            ' matched, and S holds that case's composition.
            Dim B, C, D, E, F, G, H, I, J As Double
            Dim K As Integer
            Dim L(21) As String
            Dim M As Integer
            Dim N, O As Double
            ' P is filled from index 1 by el row number, so el may hold at most 20 rows. A 21st
            ' row would index past P(20).
            Dim P(20) As Double
            Dim Q As Double
            Dim R As Integer
            Dim S(21) As Double
            Dim T, U, v, W, X, Y, Z As Double
            Dim A, AB, AL, Pa, P2 As Double
            Dim Cf(20) As Double
            Dim rowIndex As Integer
            Dim isAlarm As Boolean
            ' Only rows are cleared here. Columns added by an earlier call are not removed by this
            ' line.
            My.Forms.ReportForm.ResultsGrid.Rows.Clear()
            ' ModeBox text is compared with a number, so VB converts it. Mode 1 gives M = 2 and
            ' any other mode gives M = 7, which makes room for the extra rated-value rows 5 to 9.
            ' Every later caption and value row is placed at a fixed offset plus M, so the point
            ' name row is 6 in mode 1 and 11 otherwise.
            If My.Forms.MainForm.ModeBox.Text = 1 Then
                M = 2
            Else
                M = 7
            End If
            ' With no project loaded, nothing below runs: the grid stays empty and the form is not
            ' shown.
            If My.Forms.MainForm.DataStateBox.Text <> UiStrings.NoProjectText Then
                FormWorkflow.LoadInputData()
                FormWorkflow.UpdateCalculation()

                L(1) = UiStrings.ComponentName1
                L(2) = UiStrings.ComponentName2
                L(3) = UiStrings.ComponentName3
                L(4) = UiStrings.ComponentName4
                L(5) = UiStrings.ComponentName5
                L(6) = UiStrings.ComponentName6
                L(7) = UiStrings.ComponentName7
                L(8) = UiStrings.ComponentName8
                L(9) = UiStrings.ComponentName9
                L(10) = UiStrings.ComponentName10
                L(11) = UiStrings.ComponentName11
                L(12) = UiStrings.ComponentName12
                L(13) = UiStrings.ComponentName13
                L(14) = UiStrings.ComponentName14
                L(15) = UiStrings.ComponentName15
                L(16) = UiStrings.ComponentName16
                L(17) = UiStrings.ComponentName17
                L(18) = UiStrings.ComponentName18
                L(19) = UiStrings.ComponentName19
                L(20) = UiStrings.ComponentName20
                L(21) = UiStrings.ComponentName21

                ' 52 + M rows give indices 0 to 51 + M. The last composition row is 30 + 21 + M =
                ' 51 + M, so the row count and the composition block end together.
                My.Forms.ReportForm.ResultsGrid.RowTemplate.Height = 14
                For K = 1 To 52 + M
                    My.Forms.ReportForm.ResultsGrid.Rows.Add()
                Next

                For K = 0 To 51 + M
                    My.Forms.ReportForm.ResultsGrid(0, K).Style.BackColor = Color.LightGray
                Next

                My.Forms.ReportForm.ResultsGrid(0, 0).Value = UiStrings.OptionCaption
                My.Forms.ReportForm.ResultsGrid(0, 1).Value = UiStrings.ModeCaption
                My.Forms.ReportForm.ResultsGrid(0, 2).Value = UiStrings.CountCaption
                If My.Forms.MainForm.ModeBox.Text = 1 Then
                    My.Forms.ReportForm.ResultsGrid(0, 4).Value = UiStrings.MaxValueCaption
                Else
                    My.Forms.ReportForm.ResultsGrid(0, 4).Value = UiStrings.MaxValueCaption
                    My.Forms.ReportForm.ResultsGrid(0, 5).Value = UiStrings.RatedValueCaption
                    My.Forms.ReportForm.ResultsGrid(0, 6).Value = UiStrings.UpperLimitCaption
                    My.Forms.ReportForm.ResultsGrid(0, 7).Value = UiStrings.LimitCaption
                    My.Forms.ReportForm.ResultsGrid(0, 8).Value = UiStrings.MinValueCaption
                    My.Forms.ReportForm.ResultsGrid(0, 9).Value = UiStrings.RangeCaption
                End If
                ' Rows 3 + M, 6 + M and 29 + M get empty captions. Row 6 + M is later used per
                ' column for status and deviation text.
                My.Forms.ReportForm.ResultsGrid(0, 3 + M).Value = UiStrings.EmptyText
                My.Forms.ReportForm.ResultsGrid(0, 6 + M).Value = UiStrings.EmptyText
                My.Forms.ReportForm.ResultsGrid(0, 4 + M).Value = UiStrings.PointCaption
                My.Forms.ReportForm.ResultsGrid(0, 5 + M).Value = UiStrings.TypeCaption
                My.Forms.ReportForm.ResultsGrid(0, 7 + M).Value = UiStrings.NormalFlowCaption
                My.Forms.ReportForm.ResultsGrid(0, 7 + M).ToolTipText = UiStrings.NormalFlowTip
                ' The same UnitBox test decides at status 2 whether Dg column 5 is also subtracted
                ' from the deviation.
                If My.Forms.MainForm.UnitBox.Text = UiStrings.UnitOption Then
                    My.Forms.ReportForm.ResultsGrid(0, 8 + M).Value = UiStrings.FlowCaption
                Else
                    My.Forms.ReportForm.ResultsGrid(0, 8 + M).Value = UiStrings.NetFlowCaption
                End If
                My.Forms.ReportForm.ResultsGrid(0, 9 + M).Value = UiStrings.InletCaption
                My.Forms.ReportForm.ResultsGrid(0, 10 + M).Value = UiStrings.PressureCaption
                My.Forms.ReportForm.ResultsGrid(0, 11 + M).Value = UiStrings.TemperatureCaption
                My.Forms.ReportForm.ResultsGrid(0, 12 + M).Value = UiStrings.CondensateCaption
                My.Forms.ReportForm.ResultsGrid(0, 13 + M).Value = UiStrings.MeasuredValueCaption
                My.Forms.ReportForm.ResultsGrid(0, 14 + M).Value = UiStrings.HeatCapacityCaption
                My.Forms.ReportForm.ResultsGrid(0, 15 + M).Value = UiStrings.HeatCapacityVCaption
                My.Forms.ReportForm.ResultsGrid(0, 16 + M).Value = UiStrings.CompressibilityCaption
                My.Forms.ReportForm.ResultsGrid(0, 17 + M).Value = UiStrings.ExtraValueCaption
                My.Forms.ReportForm.ResultsGrid(0, 18 + M).Value = UiStrings.OutletCaption
                My.Forms.ReportForm.ResultsGrid(0, 19 + M).Value = UiStrings.PressureCaption
                My.Forms.ReportForm.ResultsGrid(0, 20 + M).Value = UiStrings.TemperatureCaption
                My.Forms.ReportForm.ResultsGrid(0, 21 + M).Value = UiStrings.HeatCapacityCaption
                My.Forms.ReportForm.ResultsGrid(0, 22 + M).Value = UiStrings.HeatCapacityVCaption
                My.Forms.ReportForm.ResultsGrid(0, 23 + M).Value = UiStrings.CompressibilityCaption
                My.Forms.ReportForm.ResultsGrid(0, 24 + M).Value = UiStrings.BaseValueCaption
                My.Forms.ReportForm.ResultsGrid(0, 25 + M).Value = UiStrings.CorrectedValueCaption
                My.Forms.ReportForm.ResultsGrid(0, 26 + M).Value = UiStrings.LoadCaption
                My.Forms.ReportForm.ResultsGrid(0, 27 + M).Value = UiStrings.SecondValueCaption
                My.Forms.ReportForm.ResultsGrid(0, 28 + M).Value = UiStrings.ThirdValueCaption
                My.Forms.ReportForm.ResultsGrid(0, 29 + M).Value = UiStrings.EmptyText
                My.Forms.ReportForm.ResultsGrid(0, 30 + M).Value = UiStrings.CompositionCaption

                ' Composition captions take rows 31 + M to 51 + M, in the same order as S(1) to
                ' S(21) written at the end of each column.
                For K = 1 To 21
                    My.Forms.ReportForm.ResultsGrid(0, 30 + K + M).Value = L(K)
                Next
                ' rowIndex keeps its default of 0 when no column of DataGridView3 row 0 holds the
                ' marker.
                For K = 1 To 11
                    If CStr(My.Forms.MainForm.DataGridView3(K - 1, 0).Value) = UiStrings.DefaultMarker Then rowIndex = K - 1 : Exit For
                Next

                ' B starts at the Double default of 0, so the peak is never below 0. Example:
                ' values 80, 120 and 95 give B = 120.
                R = My.Forms.MainForm.el.Rows.Count
                For idx As Integer = 1 To R
                    P(idx) = My.Forms.MainForm.el(1, idx - 1).Value
                    B = Math.Max(P(idx), B)
                Next

                My.Forms.MainForm.MaxValueBox.Text = B
                ' Starting O at B and only lowering it yields the minimum. With the example above,
                ' O = 80.
                O = B
                For idx As Integer = 1 To R
                    If P(idx) < O Then O = P(idx)
                Next
                Q = My.Forms.MainForm.LimitBox.Text
                ' A rated value of 0 means "use the peak". Format rounds v to NumberFormat before
                ' the implicit conversion back to Double, so C and every later ratio use the
                ' rounded value. Example: v = 120 gives C = 126.
                If My.Forms.MainForm.RatedValueBox.Text = 0 Then v = B Else v = My.Forms.MainForm.RatedValueBox.Text
                v = Format(v, UiStrings.NumberFormat)
                C = v * (1 + 5 / 100)
                ' Each pass appends one column and then writes all its rows through index col. The
                ' summary cells in column 1 are rewritten on every pass with the same values.
                For col As Integer = 1 To R
                    My.Forms.ReportForm.ResultsGrid.Columns.Add(UiStrings.ColumnNamePrefix & col, UiStrings.ColumnHeaderPrefix & col)
                    ' The case count comes from DataGridView3 row 1, column 22, and the loop
                    ' visits node keys 0 up to that value. A value of 3 visits four cases. If
                    ' several nodes carry the same text, the last match sets the values.
                    For K = 1 To My.Forms.MainForm.DataGridView3(22, 1).Value + 1
                        ' Node key K-1 and Dg row K-1 must describe the same item. A
                        ' point is matched by comparing the node text with the point name in
                        ' el column 0. If no node matches, X, Y, T, Z and S keep the
                        ' previous column's values, and X is still 0 on the first column.
                        If My.Forms.MainForm.TreeView1.Nodes(UiStrings.CasesNodeKey).Nodes(CStr(K - 1)).Text = CStr(My.Forms.MainForm.el.Item(0, col - 1).Value) Then
                            U = My.Forms.MainForm.el.Item(5, col - 1).Value
                            T = My.Forms.MainForm.Dg.Item(5, K - 1).Value
                            Z = My.Forms.MainForm.Dg.Item(12, K - 1).Value
                            Y = My.Forms.MainForm.Dg.Item(4, K - 1).Value
                            X = 1
                            ' Dg column 13 is a status code. Codes 1, 7 and 3 colour the whole
                            ' column red, yellow or orange. The pass at the label later converts
                            ' those colours into text in row 6 + M.
                            If My.Forms.MainForm.Dg.Item(13, K - 1).Value = 1 Then
                                My.Forms.ReportForm.ResultsGrid.Columns(col).DefaultCellStyle.BackColor = Color.Red
                                My.Forms.ReportForm.ResultsGrid.Columns(col).ToolTipText = UiStrings.FaultTip
                            End If
                            If My.Forms.MainForm.Dg.Item(13, K - 1).Value = 7 Then
                                My.Forms.ReportForm.ResultsGrid.Columns(col).DefaultCellStyle.BackColor = Color.Yellow
                                My.Forms.ReportForm.ResultsGrid.Columns(col).ToolTipText = UiStrings.WarningTip
                            End If
                            If My.Forms.MainForm.Dg.Item(13, K - 1).Value = 3 Then
                                My.Forms.ReportForm.ResultsGrid.Columns(col).DefaultCellStyle.BackColor = Color.Orange
                                My.Forms.ReportForm.ResultsGrid.Columns(col).ToolTipText = UiStrings.ServiceTip
                            End If
                            If My.Forms.MainForm.Dg.Item(13, K - 1).Value = 2 Then
                                ' Status 2 shows flow minus Y, and also minus Dg column
                                ' 5 when the unit option is off. Example: flow 120 and Y 100 give
                                ' 20. With column 5 at 5 and the option off, it gives 15.
                                My.Forms.ReportForm.ResultsGrid(col, 6 + M).Style.BackColor = Color.White
                                My.Forms.ReportForm.ResultsGrid(col, 6 + M).Style.ForeColor = Color.Black
                                If My.Forms.MainForm.UnitBox.Text = UiStrings.UnitOption Then
                                    My.Forms.ReportForm.ResultsGrid(col, 6 + M).Value = Format(My.Forms.MainForm.el.Item(5, col - 1).Value * X - Y, UiStrings.NumberFormat) + UiStrings.DeviationSuffix
                                Else
                                    My.Forms.ReportForm.ResultsGrid(col, 6 + M).Value = Format(My.Forms.MainForm.el.Item(5, col - 1).Value * X - Y - CDbl(My.Forms.MainForm.Dg.Item(5, K - 1).Value), UiStrings.NumberFormat) + UiStrings.DeviationSuffix
                                End If
                            End If
                            ' This text is later replaced by ServiceText, because status 3 also
                            ' turned the column orange.
                            If My.Forms.MainForm.Dg.Item(13, K - 1).Value = 3 Then
                                My.Forms.ReportForm.ResultsGrid(col, 6 + M).Style.BackColor = Color.White
                                My.Forms.ReportForm.ResultsGrid(col, 6 + M).Style.ForeColor = Color.Black
                                My.Forms.ReportForm.ResultsGrid(col, 6 + M).Value = UiStrings.ServiceTip
                            End If
                            ' Status 0 only resets the style of the flow row 8 + M. No value is
                            ' written there.
                            If My.Forms.MainForm.Dg.Item(13, K - 1).Value = 0 Then
                                My.Forms.ReportForm.ResultsGrid(col, 8 + M).Style.BackColor = Color.White
                                My.Forms.ReportForm.ResultsGrid(col, 8 + M).ToolTipText = UiStrings.EmptyText
                            End If
                            For idx As Integer = 1 To 21
                                ' S(1..21) come from Dg columns 15 to 35, so S(18) is
                                ' column 32.
                                S(idx) = My.Forms.MainForm.Dg.Item(idx + 14, K - 1).Value
                            Next
                        End If
                    Next
                    My.Forms.ReportForm.ResultsGrid.Columns(col).Visible = True
                    ' An unchecked option leaves the summary cell empty rather than showing an
                    ' "off" text.
                    If My.Forms.MainForm.OptionCheck.Checked = False Then
                        My.Forms.ReportForm.ResultsGrid(1, 0).Value = UiStrings.EmptyText
                    Else
                        My.Forms.ReportForm.ResultsGrid(1, 0).Value = UiStrings.OptionOnText
                    End If

                    ' Only modes 1 to 4 write a text. Any other ModeBox value leaves the mode cell
                    ' empty.
                    If My.Forms.MainForm.ModeBox.Text = 1 Then My.Forms.ReportForm.ResultsGrid(1, 1).Value = UiStrings.ModeText1
                    If My.Forms.MainForm.ModeBox.Text = 2 Then My.Forms.ReportForm.ResultsGrid(1, 1).Value = UiStrings.ModeText2
                    If My.Forms.MainForm.ModeBox.Text = 3 Then My.Forms.ReportForm.ResultsGrid(1, 1).Value = UiStrings.ModeText3
                    If My.Forms.MainForm.ModeBox.Text = 4 Then My.Forms.ReportForm.ResultsGrid(1, 1).Value = UiStrings.ModeText4
                    My.Forms.ReportForm.ResultsGrid(1, 2).Value = 1

                    If My.Forms.MainForm.ModeBox.Text = 1 Then
                        My.Forms.ReportForm.ResultsGrid(1, 4).Value = B
                    End If
                    If My.Forms.MainForm.ModeBox.Text <> 1 Then
                        My.Forms.ReportForm.ResultsGrid(1, 4).Value = B
                        My.Forms.ReportForm.ResultsGrid(1, 5).Value = Format(v, UiStrings.NumberFormat)

                        ' The peak cell turns red when the peak exceeds the rated value v.
                        If B > v Then
                            My.Forms.ReportForm.ResultsGrid(1, 4).Style.BackColor = Color.Red
                            My.Forms.ReportForm.ResultsGrid(1, 4).ToolTipText = UiStrings.OverRatedTip
                        End If

                        ' The upper limit is C × 1.05. With v = 120 that is 126 × 1.05 = 132.3,
                        ' and the limit row shows 126.
                        My.Forms.ReportForm.ResultsGrid(1, 6).Value = Format(C * 1.05, UiStrings.NumberFormat)
                        My.Forms.ReportForm.ResultsGrid(1, 7).Value = Format(C, UiStrings.NumberFormat)
                        My.Forms.ReportForm.ResultsGrid(1, 8).Value = Format(O, UiStrings.NumberFormat)
                        ' The range runs from the minimum to the limit as percentages of v. O = 80
                        ' and v = 120 give 66.7 to 105. If v is 0, the Double divisions give NaN
                        ' instead of raising an error.
                        My.Forms.ReportForm.ResultsGrid(1, 9).Value = Format(O / v * 100, UiStrings.PercentFormat) + UiStrings.RangeSeparator + Format(C / v * 100, UiStrings.PercentFormat) + UiStrings.PercentSuffix
                    End If

                    ' Mode 3 replaces the upper limit set above with C × 1.1, which is 138.6 for C
                    ' = 126.
                    If My.Forms.MainForm.ModeBox.Text = 3 Then My.Forms.ReportForm.ResultsGrid(1, 6).Value = Format(C * 1.1, UiStrings.NumberFormat)
                    My.Forms.ReportForm.ResultsGrid(col, 4 + M).Value = My.Forms.MainForm.el.Item(0, col - 1).Value
                    My.Forms.ReportForm.ResultsGrid(col, 5 + M).Value = UiStrings.TypePrefix & CaldeZo.Drag_Drop.C_PS
                    My.Forms.ReportForm.ResultsGrid(col, 7 + M).Value = UiStrings.EmptyText
                    ' Flow is el column 5 times X. Columns handled before the first matched case
                    ' keep X = 0, so they show 0 here and in the normal and extra rows.
                    My.Forms.ReportForm.ResultsGrid(col, 8 + M).Value = Format(My.Forms.MainForm.el.Item(5, col - 1).Value * X, UiStrings.NumberFormat)
                    My.Forms.ReportForm.ResultsGrid(col, 9 + M).Value = UiStrings.EmptyText
                    My.Forms.ReportForm.ResultsGrid(col, 9 + M).Style.Font = New Font(UiStrings.GridFontName, 7, FontStyle.Bold)
                    G = My.Forms.MainForm.el.Item(2, col - 1).Value
                    I = My.Forms.MainForm.el.Item(3, col - 1).Value
                    My.Forms.ReportForm.ResultsGrid(col, 10 + M).Value = G
                    My.Forms.ReportForm.ResultsGrid(col, 11 + M).Value = I

                    ' SubAuto runs before each group of property calls on the same inputs and
                    ' S(1). The group runs twice with identical arguments, and H, J and D are
                    ' formatted into rows 14 + M to 16 + M afterwards.
                    Call CompressorSolver.SubAuto(G, I, S(1))

                    Call CompressorSolver.Captotpx(G, I, H, S(1))
                    Call CompressorSolver.Capvotpx(G, I, J, S(1))
                    Call CompressorSolver.Zotpx(G, I, D, S(1))

                    Call CompressorSolver.SubAuto(G, I, S(1))

                    Call CompressorSolver.Captotpx(G, I, H, S(1))
                    Call CompressorSolver.Capvotpx(G, I, J, S(1))
                    Call CompressorSolver.Zotpx(G, I, D, S(1))

                    My.Forms.ReportForm.ResultsGrid(col, 12 + M).Value = UiStrings.EmptyText
                    My.Forms.ReportForm.ResultsGrid(col, 13 + M).Value = My.Forms.MainForm.el.Item(4, col - 1).Value
                    ' Q now holds the measured value just written to row 13 + M.
                    Q = My.Forms.ReportForm.ResultsGrid(col, 13 + M).Value

                    ' Pa and F are fixed inputs for Dotpx. The resulting E divides the flow to
                    ' give the normal flow in row 7 + M. E depends only on these constants and
                    ' S(1).
                    Pa = 0.101325
                    F = 273.15

                    Call CompressorSolver.SubAuto(Pa, F, S(1))
                    Call CompressorSolver.Dotpx(Pa, F, E, S(1))

                    My.Forms.ReportForm.ResultsGrid(col, 7 + M).Value = Format(My.Forms.MainForm.el.Item(5, col - 1).Value * X / E, UiStrings.NumberFormat)
                    My.Forms.ReportForm.ResultsGrid(col, 14 + M).Value = Format(H, UiStrings.PropertyFormat)
                    My.Forms.ReportForm.ResultsGrid(col, 15 + M).Value = Format(J, UiStrings.PropertyFormat)
                    My.Forms.ReportForm.ResultsGrid(col, 16 + M).Value = Format(D, UiStrings.FractionFormat)
                    ' The extra value is el column 6 times X, so it is also 0 before the first
                    ' matched case.
                    My.Forms.ReportForm.ResultsGrid(col, 17 + M).Value = Format(My.Forms.MainForm.el.Item(6, col - 1).Value * X, UiStrings.PercentFormat)
                    My.Forms.ReportForm.ResultsGrid(col, 18 + M).Value = UiStrings.EmptyText

                    ' Outlet inputs come from el columns 7 and 8. The same SubAuto-then-property
                    ' sequence fills A, AB and W for rows 21 + M to 23 + M.
                    N = My.Forms.MainForm.el.Item(7, col - 1).Value
                    P2 = My.Forms.MainForm.el.Item(8, col - 1).Value

                    My.Forms.ReportForm.ResultsGrid(col, 19 + M).Value = N
                    My.Forms.ReportForm.ResultsGrid(col, 20 + M).Value = P2
                    Call CompressorSolver.SubAuto(N, P2, S(1))

                    Call CompressorSolver.Captotpx(N, P2, A, S(1))
                    Call CompressorSolver.Capvotpx(N, P2, AB, S(1))
                    Call CompressorSolver.Zotpx(N, P2, W, S(1))

                    My.Forms.ReportForm.ResultsGrid(col, 21 + M).Value = Format(A, UiStrings.PropertyFormat)
                    My.Forms.ReportForm.ResultsGrid(col, 22 + M).Value = Format(AB, UiStrings.PropertyFormat)
                    My.Forms.ReportForm.ResultsGrid(col, 23 + M).Value = Format(W, UiStrings.FractionFormat)
                    AL = My.Forms.MainForm.el.Item(12, col - 1).Value
                    My.Forms.ReportForm.ResultsGrid(col, 24 + M).Value = Format(AL, UiStrings.NumberFormat)
                    ' Corrected value = base (el column 12) + peak (column 1) × factor /
                    ' 10000. Example: base 50, peak 200, factor 25 give 50 + 0.5 = 50.5.
                    Y = CDbl(My.Forms.MainForm.el.Item(12, col - 1).Value) + CDbl(My.Forms.MainForm.el.Item(1, col - 1).Value) * CDbl(My.Forms.MainForm.FactorBox.Text) / 10000

                    My.Forms.ReportForm.ResultsGrid(col, 25 + M).Value = Format(Y, UiStrings.NumberFormat)
                    My.Forms.ReportForm.ResultsGrid(col, 26 + M).Value = My.Forms.MainForm.el.Item(1, col - 1).Value
                    My.Forms.ReportForm.ResultsGrid(col, 27 + M).Value = My.Forms.MainForm.el.Item(10, col - 1).Value
                    My.Forms.ReportForm.ResultsGrid(col, 28 + M).Value = My.Forms.MainForm.el.Item(11, col - 1).Value * 1
                    ' Composition values are shown times 100, so S(K) = 0.85 appears as 85.
                    For K = 1 To 21
                        My.Forms.ReportForm.ResultsGrid(col, 30 + K + M).Value = Format(S(K) * 100, UiStrings.FractionFormat)
                    Next

                    ' Ten fixed coefficients feed a closed-form value Rk2 that depends only on the
                    ' inlet temperature I. Pp3 then scales the inlet pressure G times the S(18)
                    ' share by Rk2.
                    Cf(1) = 1167.0521452767
                    Cf(2) = -724213.16703206
                    Cf(3) = -17.073846940092
                    Cf(4) = 12020.82470247
                    Cf(5) = -3232555.0322333
                    Cf(6) = 14.91510861353
                    Cf(7) = -4823.2657361591
                    Cf(8) = 405113.40542057
                    Cf(9) = -0.23855557567849
                    Cf(10) = 650.17534844798

                    Dim an1 As Double
                    ' A2, B2 and C2 are quadratics in an1. Rk2 is the fourth power of 2C2 / (√(B2²
                    ' − 4A2C2) − B2). A negative discriminant makes ^0.5 return NaN. Every
                    ' comparison below is then false, and row 12 + M keeps the empty text written
                    ' earlier.
                    an1 = I + (Cf(9) / (I - Cf(10)))
                    Dim A2, B2, C2, Rk2 As Double
                    A2 = an1 ^ 2 + Cf(1) * an1 + Cf(2)
                    B2 = Cf(3) * an1 ^ 2 + Cf(4) * an1 + Cf(5)
                    C2 = Cf(6) * an1 ^ 2 + Cf(7) * an1 + Cf(8)
                    Rk2 = ((2 * C2 / ((B2 ^ 2 - 4 * A2 * C2) ^ 0.5 - B2)) ^ 4)
                    Dim Pp3 As Double
                    ' Example: G = 5 and S(18) = 0.2 give 0.01. If Rk2 were 0.5, Pp3 would be 0.01
                    ' / 0.5 × 10000 = 200, which selects the high text.
                    Pp3 = ((G * S(18) / 100) / Rk2) * 10000
                    ' At exactly 100 both this branch and the last one run. The last one
                    ' overwrites the value with the number and leaves this tooltip in place. A
                    ' negative Pp3 matches no branch.
                    If Pp3 >= 100 Then
                        My.Forms.ReportForm.ResultsGrid(col, 12 + M).Value = UiStrings.CondensateHighText
                        My.Forms.ReportForm.ResultsGrid(col, 12 + M).ToolTipText = Format(Pp3, UiStrings.PercentFormat) + UiStrings.PercentUnit
                    End If
                    ' Pp3 is 0 when S(18) or G is 0.
                    If Pp3 = 0 Then
                        My.Forms.ReportForm.ResultsGrid(col, 12 + M).Value = UiStrings.NoCondensateText
                        My.Forms.ReportForm.ResultsGrid(col, 12 + M).ToolTipText = Format(Pp3, UiStrings.PercentFormat)
                    End If
                    If Pp3 <= 100 And Pp3 > 0 Then
                        My.Forms.ReportForm.ResultsGrid(col, 12 + M).Value = Format(Pp3, UiStrings.PercentFormat)
                    End If
                Next

' The scan finds the first column still coloured red, yellow or orange and writes the matching
' text into its row 6 + M. It then whitens the column and restarts from column 0. Because a
' handled column is white, it never matches again, so the loop ends after every coloured column
' has been handled once. Each handled status cell gets a red background whatever the column colour
' was, and it loses any deviation or service text written earlier.
nnn:
                For idx As Integer = 0 To My.Forms.ReportForm.ResultsGrid.Columns.Count - 1
                    If My.Forms.ReportForm.ResultsGrid.Columns(idx).DefaultCellStyle.BackColor = Color.Yellow Or My.Forms.ReportForm.ResultsGrid.Columns(idx).DefaultCellStyle.BackColor = Color.Red Or My.Forms.ReportForm.ResultsGrid.Columns(idx).DefaultCellStyle.BackColor = Color.Orange Then
                        If My.Forms.ReportForm.ResultsGrid.Columns(idx).DefaultCellStyle.BackColor = Color.Red Then My.Forms.ReportForm.ResultsGrid(idx, 6 + M).Value = UiStrings.FaultText
                        If My.Forms.ReportForm.ResultsGrid.Columns(idx).DefaultCellStyle.BackColor = Color.Yellow Then My.Forms.ReportForm.ResultsGrid(idx, 6 + M).Value = UiStrings.WarningText
                        If My.Forms.ReportForm.ResultsGrid.Columns(idx).DefaultCellStyle.BackColor = Color.Orange Then My.Forms.ReportForm.ResultsGrid(idx, 6 + M).Value = UiStrings.ServiceText
                        My.Forms.ReportForm.ResultsGrid.Columns(idx).DefaultCellStyle.BackColor = Color.White
                        My.Forms.ReportForm.ResultsGrid(idx, 6 + M).Style.BackColor = Color.Red
                        GoTo nnn
                    End If
                Next

                ' isAlarm ends holding the result for the last matching case over all el rows:
                ' true for status 1 or 7.
                For row As Integer = 1 To My.Forms.MainForm.el.Rows.Count
                    For K = 1 To My.Forms.MainForm.DataGridView3(22, 1).Value + 1
                        If My.Forms.MainForm.TreeView1.Nodes(UiStrings.CasesNodeKey).Nodes(CStr(K - 1)).Text = CStr(My.Forms.MainForm.el.Item(0, row - 1).Value) Then
                            isAlarm = My.Forms.MainForm.Dg.Item(13, K - 1).Value = 1 Or My.Forms.MainForm.Dg.Item(13, K - 1).Value = 7
                        End If
                    Next
                Next

                ' Setting TopMost on and then off brings the form to the front without keeping it
                ' above other windows.
                My.Forms.ReportForm.Show()
                My.Forms.ReportForm.TopMost = True
                My.Forms.ReportForm.TopMost = False
            End If
        End Sub

        ''' <summary>
        ''' Takes the peak of el column 1 by the same rule as the report. It starts from 0
        ''' and writes the result to MaxValueBox.
        ''' </summary>
        Public Sub ShowPeakValue()
            Dim p, q As Double
            Dim sidenzA(21) As String
            Dim K As Integer
            ' l is indexed by el row number from 1, so like P it holds at most 20 rows.
            Dim l(20) As Double
            Dim Mrt(21) As Double
            ' The same no-project guard applies. Without a project, MaxValueBox keeps its previous
            ' text.
            If My.Forms.MainForm.DataStateBox.Text <> UiStrings.NoProjectText Then
                FormWorkflow.LoadInputData()
                FormWorkflow.UpdateCalculation()
                For K = 1 To My.Forms.MainForm.el.Rows.Count
                    l(K) = My.Forms.MainForm.el.Item(1, K - 1).Value
                    p = Math.Max(l(K), p)
                Next
                ' This is the same peak that BuildReportGrid writes to this box and to the
                ' report's peak cell.
                My.Forms.MainForm.MaxValueBox.Text = p
            End If
        End Sub
    End Module
End Namespace
