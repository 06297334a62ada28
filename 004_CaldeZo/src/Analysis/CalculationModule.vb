' Loads a set of fifteen label values from a tab-separated file, recomputes results through
' CompressorSolver.Comphc and shows them as labels, a marker on Chart1 and deviation columns on
' Chart3. The file path comes from DataGridView2 row 0, and LoadInputsFromFile and
' SaveInputsToFile use the same path and the same field order, so a saved record reloads into the
' same labels. UpdateResultsAndChart and RefreshChartPoints both find the case's inputs by
' matching a name against TreeView1 node texts and the Dg and el grids. AddHistoryRow and
' LoadHistoryRow copy label values to and from DStat rows, with Comb1 indexes matching DStat rows.
' RunCalculation chains saving, tree checks, workflow steps and the result update, and
' RunParameterSweep calls it once for every combination of three integer ranges.
Imports System.IO
Imports System.Windows.Forms.DataVisualization.Charting
Imports CaldeZo
Namespace Analysis
Module CalculationModule
    ''' <summary>
    ''' Clears the fifteen input labels and Chart3, then fills the labels from the first record of
    ''' the file and recomputes; if the file is missing the labels stay at the Chr(26) marker and no
    ''' calculation runs.
    ''' </summary>
    Sub LoadInputsFromFile()
        Dim fileName As String
        fileName = Form1.DataGridView2(5, 0).Value
        ' Every occurrence of charRepl in the name is replaced by Chr(26) using a binary
        ' (case-sensitive) comparison before the path is built.
        fileName = Replace(fileName, charRepl, Chr(26),,, Microsoft.VisualBasic.CompareMethod.Binary)
        ' Path is DataGridView2 row 0 column 4, a directory separator, the adjusted name and then
        ' ZZQL appended as a suffix.
        Dim filePath As String = Form1.DataGridView2(4, 0).Value & IO.Path.DirectorySeparatorChar & fileName & ZZQL
        ' Chr(26) marks a label as holding no loaded value, and UpdateResultsAndChart and
        ' RefreshChartPoints check for it before calculating.
        Form1.LB1.Text = Chr(26)
        Form1.LB2.Text = Chr(26)
        Form1.LB4.Text = Chr(26)
        Form1.LF1a.Text = Chr(26)
        Form1.LF1b.Text = Chr(26)
        Form1.LF1c.Text = Chr(26)
        Form1.LF1d.Text = Chr(26)
        Form1.LQ1a.Text = Chr(26)
        Form1.LQ2.Text = Chr(26)
        Form1.LQ3.Text = Chr(26)
        Form1.LF2.Text = Chr(26)
        Form1.LQ1.Text = Chr(26)
        Form1.LP2.Text = Chr(26)
        Form1.LM1.Text = Chr(26)
        Form1.LD2.Text = Chr(26)
        Form1.Chart3.Series.Clear()
        ' When the file does not exist the method ends here, leaving every label at Chr(26) and
        ' Chart3 with no series.
        If File.Exists(filePath) Then
            Dim c As Integer
            Dim d As Integer
            Using MyReader As New FileIO.TextFieldParser(filePath)
                MyReader.TextFieldType = FileIO.FieldType.Delimited
                MyReader.SetDelimiters(vbTab)
                MyReader.HasFieldsEnclosedInQuotes = True
                Dim currentRow As String()
                ' c counts records from 0 and d counts fields within a record, so (c, d) = (0, 3)
                ' is the fourth field of the first record.
                c = -1
                While Not MyReader.EndOfData
                    c = c + 1
                    d = -1
                    Try
                        currentRow = MyReader.ReadFields()
                        Dim currentField As String
                        For Each currentField In currentRow
                            d = d + 1
                            ' Only the first record is used. Fields are mapped by position in the
                            ' same order SaveInputsToFile writes them, fields after the fifteenth
                            ' are ignored, and a shorter record leaves the remaining labels at
                            ' Chr(26).
                            If c = 0 Then
                                If d = 0 Then
                                    Form1.LB1.Text = currentField
                                End If
                                If d = 1 Then
                                    Form1.LB2.Text = currentField
                                End If
                                If d = 2 Then
                                    Form1.LB4.Text = currentField
                                End If
                                If d = 3 Then
                                    Form1.LF1a.Text = currentField
                                End If
                                If d = 4 Then
                                    Form1.LF1b.Text = currentField
                                End If
                                If d = 5 Then
                                    Form1.LF1c.Text = currentField
                                End If
                                If d = 6 Then
                                    Form1.LF1d.Text = currentField
                                End If
                                If d = 7 Then
                                    Form1.LQ1a.Text = currentField
                                End If
                                If d = 8 Then
                                    Form1.LQ2.Text = currentField
                                End If
                                If d = 9 Then
                                    Form1.LQ3.Text = currentField
                                End If
                                If d = 10 Then
                                    Form1.LF2.Text = currentField
                                End If
                                If d = 11 Then
                                    Form1.LQ1.Text = currentField
                                End If
                                If d = 12 Then
                                    Form1.LP2.Text = currentField
                                End If
                                If d = 13 Then
                                    Form1.LM1.Text = currentField
                                End If
                                If d = 14 Then
                                    Form1.LD2.Text = currentField
                                End If
                            End If
                        Next
                    Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                        ' A malformed line is reported and skipped; c was already incremented, so
                        ' a bad first line means no later record is treated as the first.
                        MsgBox(msg50 & ex.Message & msg51)
                    End Try
                End While
            End Using
            ' Runs only after the file was found, so results are recomputed from the values just
            ' loaded.
            Call UpdateResultsAndChart()
        End If
    End Sub
    ''' <summary>
    ''' Does nothing unless cbQL is checked; otherwise it replaces the file with one record of the
    ''' fifteen label texts.
    ''' </summary>
    Sub SaveInputsToFile()
        If Form1.cbQL.Checked Then
            Dim fileName As String
            fileName = Form1.DataGridView2(5, 0).Value
            fileName = Replace(fileName, charRepl, Chr(26),,, Microsoft.VisualBasic.CompareMethod.Binary)
            ' Built exactly as in LoadInputsFromFile, so a later load reads the file written here.
            Dim filePath As String = Form1.DataGridView2(4, 0).Value & IO.Path.DirectorySeparatorChar & fileName & ZZQL
            If File.Exists(filePath) Then
                ' Any existing file is removed, so the file never holds more than the single
                ' record written below.
                File.Delete(filePath)
            End If
            Using fs As FileStream = File.Create(filePath)
                ' Fields are tab-joined in the order LoadInputsFromFile maps them (LB1 first, LD2
                ' fifteenth) and the record ends with a carriage return; GetBytes emits no
                ' byte-order mark.
                Dim info As Byte() = New System.Text.UTF8Encoding(True).GetBytes(Form1.LB1.Text & vbTab & Form1.LB2.Text & vbTab & Form1.LB4.Text & vbTab & Form1.LF1a.Text & vbTab & Form1.LF1b.Text & vbTab & Form1.LF1c.Text & vbTab & Form1.LF1d.Text & vbTab & Form1.LQ1a.Text & vbTab & Form1.LQ2.Text & vbTab & Form1.LQ3.Text & vbTab & Form1.LF2.Text & vbTab & Form1.LQ1.Text & vbTab & Form1.LP2.Text & vbTab & Form1.LM1.Text & vbTab & Form1.LD2.Text & vbCr)
                fs.Write(info, 0, info.Length)
            End Using
        End If
    End Sub
    ''' <summary>
    ''' Recomputes results for the case named by medie_rand.VERZD from the Dg and el grids plus the
    ''' LB1 label. It writes result and deviation labels, places a single marker on Chart1, and
    ''' redraws four deviation columns on Chart3.
    ''' </summary>
    Sub UpdateResultsAndChart()
        Dim diam As Double
        Dim qpr As Double
        Dim lenQ As Double
        Dim qdalpha As Double
        Dim rad As Double
        Dim ek_ As Double
        Dim Qt As Double
        Dim ey As Double
        Dim b As Double
        Dim beta As Double
        Dim phi As Double
        Dim b2 As Double
        Dim kstar As Double
        Dim res1 As Double
        Dim ekRes As Double
        Dim qRes As Double
        Dim res4 As Double
        Dim res5 As Double
        Dim res6 As Double
        Dim res7 As Double
        Dim res8 As Double
        Dim res9 As Double
        Dim PP As Double
        Dim alfa(21) As Double
        Dim vact As Double = 0
        Dim volT As Double = 0
        Dim Q_ As Double
        Dim V_ As Double
        Dim qlat As Double
        Dim E_ As Double
        Dim xRead As Double
        Dim tel As Double
        ' Skips everything while LB1 still holds the Chr(26) marker set by LoadInputsFromFile.
        If Not Form1.LB1.Text = Chr(26) Then
            Dim devM As Double
            Dim devN As Double
            Dim devT As Double
            Dim devQ As Double
            Dim fcoef As Double
            Dim caseName As String = medie_rand.VERZD
            Dim maxDev As Double
            Dim V As Double
            ' Node keys "0" through the count in DataGridView3 column 22, row 1, must all exist
            ' under node VERZV_, because a missing key returns no node and reading its Text fails.
            ' When several nodes match, the last one wins.
            For cc_ = 0 To CInt(Form1.DataGridView3(22, 1).Value)
                If Form1.TreeView1.Nodes(VERZV_).Nodes(CStr(cc_)).Text = caseName Then
                    ' alfa(0) is left at 0; alfa(1) to alfa(21) take Dg columns 15 to 35 of the
                    ' matching row.
                    For i_ = 1 To 21
                        alfa(i_) = Form1.Dg(i_ + 14, cc_).Value
                    Next
                    diam = Form1.Dg(0, cc_).Value
                    lenQ = Form1.Dg(2, cc_).Value
                    ek_ = Form1.Dg(4, cc_).Value
                    PP = Form1.Dg(5, cc_).Value
                    V = Form1.Dg(12, cc_).Value
                End If
            Next
            ' The el row whose column 0 equals the case name supplies flow, deviation references
            ' and tel; if none matches, these stay 0.
            For j_ = 0 To Form1.el.RowCount - 1
                If CStr(Form1.el.Item(0, j_).Value) = caseName Then
                    Q_ = Form1.el.Item(7, j_).Value
                    V_ = Form1.el.Item(8, j_).Value
                    qlat = Form1.el.Item(1, j_).Value
                    E_ = Form1.el.Item(12, j_).Value
                    tel = Form1.el.Item(11, j_).Value
                End If
            Next
            qpr = Q_
            qdalpha = Form1.LB1.Text
            ' kstar is the flow divided by Dg column 0, so flow 12 with diam 4 gives 3.
            kstar = qpr / diam
            ' With cbPT checked, the solver runs on ek_ + PP and its results are scaled back. For
            ' example, ek_ 80 and PP 20 give fcoef 0.8, the solver sees 100, and ekRes, qRes and
            ' ek_ are then multiplied by 0.8, bringing ek_ back to 80.
            If Form1.cbPT.Checked Then
                fcoef = ek_ / (ek_ + PP)
            Else
                fcoef = 1
            End If
            ek_ = ek_ + PP
            b2 = 100
            ' Arguments are passed positionally, so their order must match Comphc; vact and volT
            ' start at 0, and b2 is set to 100 for every call.
            Call CompressorSolver.Comphc(diam, qpr, lenQ, qdalpha, rad, ek_, Qt, ey, b, beta, phi, b2, vact, volT, res1, ekRes, qRes, res4, res5, res6, res7, res8, res9, alfa(1), 1)
            ekRes = ekRes * fcoef
            qRes = qRes * fcoef
            ek_ = ek_ * fcoef
            Form1.LR1.Text = Format(qRes, fmQ1a)
            ' Whatever phi holds after the solver call is replaced by the text of LR2 before LR4
            ' shows beta + phi.
            phi = Form1.LR2.Text
            Form1.LR3.Text = Format(beta, fmQ1a)
            Form1.LR4.Text = Format(beta + phi, fmQ1a)
            Form1.UA.Text = Format(vact * 100, fmP2)
            Form1.LR5.Text = Format(volT, fmP4)
            ' LF1a and LB4 are overwritten with the new results here, so the devM and devQ
            ' deviations below compare against these fresh values, not against the loaded ones.
            Form1.LF1a.Text = Format(vact * 100, fmP2)
            Form1.LB4.Text = Format(beta, fmQ1a)
            xRead = Form1.LB4.Text
            ' US.Text is read as a 0/1 flag. At 1, the earlier Chart1 marker is removed (when LH1b
            ' is checked) and Chart3's five series are re-added empty. At 0, it is set to 1, the
            ' Chart1 series is created, and Chart3 is rebuilt the same way.
            If CInt(Form1.US.Text) = 1 Then
                If Form1.LH1b.Checked = True AndAlso Form1.Chart1.Series(serie).Points.Count > 0 Then Form1.Chart1.Series(serie).Points.RemoveAt(0)
                Form1.Chart3.Series.Clear()
                Form1.Chart3.Series.Add(serie1)
                Form1.Chart3.Series.Add(serie2)
                Form1.Chart3.Series.Add(serie3)
                Form1.Chart3.Series.Add(serie4)
                Form1.Chart3.Series.Add(serie5)
            End If
            If CInt(Form1.US.Text) = 0 Then
                Form1.US.Text = 1
                Form1.Chart1.Series.Add(serie)
                Form1.Chart3.Series.Clear()
                Form1.Chart3.Series.Add(serie1)
                Form1.Chart3.Series.Add(serie2)
                Form1.Chart3.Series.Add(serie3)
                Form1.Chart3.Series.Add(serie4)
                Form1.Chart3.Series.Add(serie5)
            End If
            ' The Chart1 series is configured on every call, whichever branch ran above.
            Form1.Chart1.Series(serie).IsVisibleInLegend = False
            Form1.Chart1.Series(serie).ChartType = DataVisualization.Charting.SeriesChartType.Point
            Form1.Chart1.Series(serie).Font = New System.Drawing.Font(New System.Drawing.FontFamily(FCaract), 7, System.Drawing.FontStyle.Regular)
            Form1.Chart1.Series(serie).Color = Color.Green
            ' Assigning each Format result back to a Double rounds the value to the precision of
            ' the display format, so chart coordinates match the shown labels.
            ekRes = Format(ekRes, fmP1)
            ek_ = Format(ek_, fmP1)
            vact = Format(vact, fmP2)
            volT = Format(volT, fmP4)
            qpr = Format(qpr, fm9)
            qdalpha = Format(qdalpha, fmP4)
            beta = Format(beta, fmQ1a)
            kstar = Format(kstar, fmP4)
            ' X is ekRes for indexes 0 to 5 and 12, and ek_ for 6 to 11. Y is volT (0, 6, 12), Q_
            ' (1, 7), qdalpha (2, 8), kstar (3, 9), vact×100 (4, 10) or xRead (5, 11). Any other
            ' index adds no point.
            If Form1.LH1b.Checked = True Then
                If Form1.ComboBox1.SelectedIndex = 0 Or Form1.ComboBox1.SelectedIndex = 12 Then
                    Form1.Chart1.Series(serie).Points.AddXY(ekRes, volT)
                    ' Points(0) is labelled, which is the only point when the previous one was
                    ' removed above.
                    Form1.Chart1.Series(serie).Points(0).Label = msg52
                    Form1.Chart1.Series(serie).Points(0).LabelForeColor = Color.Green
                End If
                If Form1.ComboBox1.SelectedIndex = 6 Then
                    Form1.Chart1.Series(serie).Points.AddXY(ek_, volT)
                    Form1.Chart1.Series(serie).Points(0).Label = msg52
                    Form1.Chart1.Series(serie).Points(0).LabelForeColor = Color.Green
                End If
                If Form1.ComboBox1.SelectedIndex = 1 Then
                    Form1.Chart1.Series(serie).Points.AddXY(ekRes, Q_)
                    Form1.Chart1.Series(serie).Points(0).Label = msg52
                    Form1.Chart1.Series(serie).Points(0).LabelForeColor = Color.Green
                End If
                If Form1.ComboBox1.SelectedIndex = 7 Then
                    Form1.Chart1.Series(serie).Points.AddXY(ek_, Q_)
                    Form1.Chart1.Series(serie).Points(0).Label = msg52
                    Form1.Chart1.Series(serie).Points(0).LabelForeColor = Color.Green
                End If
                If Form1.ComboBox1.SelectedIndex = 2 Then
                    Form1.Chart1.Series(serie).Points.AddXY(ekRes, qdalpha)
                    Form1.Chart1.Series(serie).Points(0).Label = msg52
                    Form1.Chart1.Series(serie).Points(0).LabelForeColor = Color.Green
                End If
                If Form1.ComboBox1.SelectedIndex = 8 Then
                    Form1.Chart1.Series(serie).Points.AddXY(ek_, qdalpha)
                    Form1.Chart1.Series(serie).Points(0).Label = msg52
                    Form1.Chart1.Series(serie).Points(0).LabelForeColor = Color.Green
                End If
                If Form1.ComboBox1.SelectedIndex = 3 Then
                    Form1.Chart1.Series(serie).Points.AddXY(ekRes, kstar)
                    Form1.Chart1.Series(serie).Points(0).Label = msg52
                    Form1.Chart1.Series(serie).Points(0).LabelForeColor = Color.Green
                End If
                If Form1.ComboBox1.SelectedIndex = 9 Then
                    Form1.Chart1.Series(serie).Points.AddXY(ek_, kstar)
                    Form1.Chart1.Series(serie).Points(0).Label = msg52
                    Form1.Chart1.Series(serie).Points(0).LabelForeColor = Color.Green
                End If
                If Form1.ComboBox1.SelectedIndex = 4 Then
                    Form1.Chart1.Series(serie).Points.AddXY(ekRes, vact * 100)
                    Form1.Chart1.Series(serie).Points(0).Label = msg52
                    Form1.Chart1.Series(serie).Points(0).LabelForeColor = Color.Green
                End If
                If Form1.ComboBox1.SelectedIndex = 10 Then
                    Form1.Chart1.Series(serie).Points.AddXY(ek_, vact * 100)
                    Form1.Chart1.Series(serie).Points(0).Label = msg52
                    Form1.Chart1.Series(serie).Points(0).LabelForeColor = Color.Green
                End If
                If Form1.ComboBox1.SelectedIndex = 5 Then
                    Form1.Chart1.Series(serie).Points.AddXY(ekRes * 1, xRead)
                    Form1.Chart1.Series(serie).Points(0).Label = msg52
                    Form1.Chart1.Series(serie).Points(0).LabelForeColor = Color.Green
                End If
                If Form1.ComboBox1.SelectedIndex = 11 Then
                    Form1.Chart1.Series(serie).Points.AddXY(ek_, xRead)
                    Form1.Chart1.Series(serie).Points(0).Label = msg52
                    Form1.Chart1.Series(serie).Points(0).LabelForeColor = Color.Green
                End If
            End If
            ' Each deviation is the percent change of the label value from the el reference,
            ' 100×(label − ref)/ref; qlat 50 with LB2 55 gives 10. A reference of 0 yields an
            ' infinite or NaN Double.
            devN = -100 * (qlat - Form1.LB2.Text) / qlat
            devQ = -100 * (E_ - Form1.LB4.Text) / E_
            devT = -100 * (V_ - Form1.LB1.Text) / V_
            devM = -100 * (tel - Form1.LF1a.Text) / tel
            Form1.LQ3.Text = Format(devN, fmP1)
            Form1.LF2.Text = Format(devQ, fmP1)
            Form1.LQ2.Text = Format(devT, fmP1)
            Form1.LQ1.Text = Format(devM, fmP1)
            Form1.LF1c.Text = Format(qlat, fmP1)
            Form1.LF1d.Text = Format(E_, fmQ1a)
            Form1.LF1b.Text = Format(V_, fmP4)
            Form1.LQ1a.Text = Format(tel, fmP2)
            ' maxDev is the largest of devN, devQ and devT; devM is charted but does not affect
            ' the axis.
            maxDev = devN
            If devQ > maxDev Then maxDev = devQ
            If devT > maxDev Then maxDev = devT
            ' Chart3 is filled only when maxDev lies strictly between −100 and 100; a NaN fails
            ' both comparisons, so Chart3 stays empty.
            If maxDev > -100 And maxDev < 100 Then
                Form1.Chart3.ChartAreas(0).AxisX.Maximum = 5
                Form1.Chart3.ChartAreas(0).AxisX.Minimum = 0
                ' The interval is |Round(1.2 × maxDev / 10) × 2|; maxDev 20 gives 2.4, which
                ' rounds to 2, for an interval of 4. Math.Round rounds halves to even.
                Form1.Chart3.ChartAreas(0).AxisY.Interval = Math.Abs(Math.Round(1.2 * maxDev / 5 / 2) * 2)
                Form1.Chart3.ChartAreas(0).AxisY.MajorGrid.Interval = Math.Abs(Math.Round(1.2 * maxDev / 5 / 2) * 2)
                Form1.Chart3.ChartAreas(0).AxisY.MajorTickMark.Interval = Math.Abs(Math.Round(1.2 * maxDev / 5 / 2) * 2)
                ' When |maxDev| is below 0.5 the computed interval would round to 0, so it is
                ' forced to 0.5 for both signs.
                If maxDev > 0 And Math.Abs(maxDev) < 0.5 Then
                    Form1.Chart3.ChartAreas(0).AxisY.Interval = 0.5
                    Form1.Chart3.ChartAreas(0).AxisY.MajorGrid.Interval = 0.5
                    Form1.Chart3.ChartAreas(0).AxisY.MajorTickMark.Interval = 0.5
                End If
                If maxDev < 0 And Math.Abs(maxDev) < 0.5 Then
                    Form1.Chart3.ChartAreas(0).AxisY.Interval = 0.5
                    Form1.Chart3.ChartAreas(0).AxisY.MajorGrid.Interval = 0.5
                    Form1.Chart3.ChartAreas(0).AxisY.MajorTickMark.Interval = 0.5
                End If
                Form1.Chart3.Series(serie1).ChartType = DataVisualization.Charting.SeriesChartType.Column
                Form1.Chart3.Series(serie2).ChartType = DataVisualization.Charting.SeriesChartType.Column
                Form1.Chart3.Series(serie3).ChartType = DataVisualization.Charting.SeriesChartType.Column
                Form1.Chart3.Series(serie4).ChartType = DataVisualization.Charting.SeriesChartType.Column
                Form1.Chart3.Series(serie5).ChartType = DataVisualization.Charting.SeriesChartType.Line
                Form1.Chart3.Series(serie5).BorderWidth = 1
                ' The four deviations sit at X = 1 to 4 in separate column series, and serie5
                ' draws a zero reference line from X = 0 to X = 5, matching the fixed axis range.
                Form1.Chart3.Series(serie1).Points.AddXY(1, devN)
                Form1.Chart3.Series(serie1).Points(0).Label = msg53 & Format(devN, fmP1) & msg54
                Form1.Chart3.Series(serie1).Font = New System.Drawing.Font(New System.Drawing.FontFamily(FCaract), 6, System.Drawing.FontStyle.Regular)
                Form1.Chart3.Series(serie2).Points.AddXY(2, devT)
                Form1.Chart3.Series(serie2).Points(0).Label = msg55 & Format(devT, fmP1) & msg54
                Form1.Chart3.Series(serie2).Font = New System.Drawing.Font(New System.Drawing.FontFamily(FCaract), 6, System.Drawing.FontStyle.Regular)
                Form1.Chart3.Series(serie3).Points.AddXY(3, devQ)
                Form1.Chart3.Series(serie3).Points(0).Label = msg56 & Format(devQ, fmP1) & msg54
                Form1.Chart3.Series(serie3).Font = New System.Drawing.Font(New System.Drawing.FontFamily(FCaract), 6, System.Drawing.FontStyle.Regular)
                Form1.Chart3.Series(serie4).Points.AddXY(4, devM)
                Form1.Chart3.Series(serie4).Points(0).Label = msg57 & Format(devM, fmP1) & msg54
                Form1.Chart3.Series(serie4).Font = New System.Drawing.Font(New System.Drawing.FontFamily(FCaract), 6, System.Drawing.FontStyle.Regular)
                Form1.Chart3.Series(serie5).Points.AddXY(0, 0)
                Form1.Chart3.Series(serie5).Points.AddXY(5, 0)
                Form1.Chart3.ChartAreas(0).AxisY.RoundAxisValues()
                ' TE2 records which case the chart shows; RefreshChartPoints later uses it as the
                ' case name.
                Form1.TE2.Text = medie_rand.VERZD
            End If
        End If
    End Sub
    ''' <summary>
    ''' Appends a DStat row holding an index, the solver's last calculation time, eleven label
    ''' values and four Dg values of the current case. The same time text goes into Comb1, so Comb1
    ''' index n refers to DStat row n.
    ''' </summary>
    Sub AddHistoryRow()
        Form1.TE2.Text = medie_rand.VERZD
        Form1.DStat.Rows.Add()
        ' The new row is the last one, and its own index is stored in column 0.
        Dim i As Integer = Form1.DStat.Rows.Count - 1
        Form1.DStat.Item(0, i).Value = i
        Form1.DStat.Item(1, i).Value = CompressorSolver.LastCalculationTime.ToString(fmDate)
        ' LoadHistoryRow uses Comb1.SelectedIndex as the DStat row, which relies on Comb1 entries
        ' being added in step with DStat rows as done here.
        Form1.Comb1.Items.Add(CompressorSolver.LastCalculationTime.ToString(fmDate))
        Form1.DStat.Item(2, i).Value = Form1.LP2.Text
        Form1.DStat.Item(3, i).Value = Form1.LM1.Text
        Form1.DStat.Item(4, i).Value = Form1.LD2.Text
        Form1.DStat.Item(5, i).Value = Form1.LQ3.Text
        Form1.DStat.Item(6, i).Value = Form1.LF2.Text
        Form1.DStat.Item(7, i).Value = Form1.LQ2.Text
        Form1.DStat.Item(8, i).Value = Form1.LB2.Text
        Form1.DStat.Item(9, i).Value = Form1.LB4.Text
        Form1.DStat.Item(10, i).Value = Form1.LB1.Text
        ' SaveTrendData runs after the label columns are stored and before the Dg columns 11 to 14
        ' are filled.
        Call FormWorkflow.SaveTrendData()
        ' Same node-key lookup as in UpdateResultsAndChart; if no node matches, columns 11 to 14
        ' stay empty.
        For cc_ = 0 To CInt(Form1.DataGridView3(22, 1).Value)
            If Form1.TreeView1.Nodes(VERZV_).Nodes(CStr(cc_)).Text = medie_rand.VERZD Then
                Form1.DStat.Item(11, i).Value = CDbl(Form1.Dg(0, cc_).Value)
                Form1.DStat.Item(12, i).Value = CDbl(Form1.Dg(2, cc_).Value)
                Form1.DStat.Item(13, i).Value = CDbl(Form1.Dg(4, cc_).Value)
                Form1.DStat.Item(14, i).Value = CDbl(Form1.Dg(9, cc_).Value)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Restores a DStat row chosen through Comb1 into the input text boxes, the solver's
    ''' LastCalculationTime and the labels. It writes the same columns AddHistoryRow filled, except
    ''' column 14.
    ''' </summary>
    Sub LoadHistoryRow()
        ' An item must be selected in Comb1; its index is used directly as the DStat row.
        Dim row As Integer = Form1.Comb1.SelectedIndex
        Form1.TE2.Text = medie_rand.VERZD
        ' TB1, TE1 and TA1 are filled only when some case node matches medie_rand.VERZD.
        For cc_ = 0 To CInt(Form1.DataGridView3(22, 1).Value)
            If Form1.TreeView1.Nodes(VERZV_).Nodes(CStr(cc_)).Text = medie_rand.VERZD Then
                Form1.TB1.Text = Form1.DStat.Item(11, row).Value
                Form1.TE1.Text = Form1.DStat.Item(12, row).Value
                Form1.TA1.Text = Form1.DStat.Item(13, row).Value
            End If
        Next
        ' SaveTrendData runs before the labels below are replaced with the stored values.
        Call FormWorkflow.SaveTrendData()
        ' The stored time text is parsed back with the current culture, so fmDate must produce
        ' text that Convert.ToDateTime can read.
        CompressorSolver.LastCalculationTime = System.Convert.ToDateTime(CStr(Form1.DStat.Item(1, row).Value))
        Form1.LP2.Text = Form1.DStat.Item(2, row).Value
        Form1.LM1.Text = Form1.DStat.Item(3, row).Value
        Form1.LD2.Text = Form1.DStat.Item(4, row).Value
        Form1.LQ3.Text = Form1.DStat.Item(5, row).Value
        Form1.LF2.Text = Form1.DStat.Item(6, row).Value
        Form1.LQ2.Text = Form1.DStat.Item(7, row).Value
        Form1.LB2.Text = Form1.DStat.Item(8, row).Value
        Form1.LB4.Text = Form1.DStat.Item(9, row).Value
        Form1.LB1.Text = Form1.DStat.Item(10, row).Value
    End Sub
    Sub DoNothing()

    End Sub
    ''' <summary>
    ''' Re-solves the case named in TE2 and replaces the single Chart1 marker and the result labels.
    ''' It leaves the deviation labels and Chart3 untouched, and takes xRead from LB4 as it stands
    ''' instead of from the new beta.
    ''' </summary>
    Sub RefreshChartPoints()
        Dim diam As Double
        Dim qpr As Double
        Dim lenQ As Double
        Dim qdalpha As Double
        Dim rad As Double
        Dim ek_ As Double
        Dim Qt As Double
        Dim ey As Double
        Dim b As Double
        Dim beta As Double
        Dim phi As Double
        Dim b2 As Double
        Dim kstar As Double
        Dim res1 As Double
        Dim ekRes As Double
        Dim qRes As Double
        Dim res4 As Double
        Dim res5 As Double
        Dim res6 As Double
        Dim res7 As Double
        Dim res8 As Double
        Dim res9 As Double
        Dim PP As Double
        Dim alfa(21) As Double
        Dim vact As Double = 0
        Dim volT As Double = 0
        Dim Q_ As Double
        ' Requires LB4, LB1 and LB2 all to hold values other than the Chr(26) marker.
        If Not Form1.LB4.Text = Chr(26) AndAlso Not Form1.LB1.Text = Chr(26) AndAlso Not Form1.LB2.Text = Chr(26) Then
            Dim xRead As Double
            Dim fcoef As Double
            ' The case is the one UpdateResultsAndChart last recorded in TE2, not
            ' medie_rand.VERZD.
            Dim verzd1 As String = Form1.TE2.Text
            Dim V As Double
            Dim V_ As Double
            Dim qlat As Double
            Dim E_ As Double
            For cc_ = 0 To CInt(Form1.DataGridView3(22, 1).Value)
                If Form1.TreeView1.Nodes(VERZV_).Nodes(CStr(cc_)).Text = verzd1 Then
                    For i_ = 1 To 21
                        alfa(i_) = Form1.Dg(i_ + 14, cc_).Value
                    Next
                    diam = Form1.Dg(0, cc_).Value
                    lenQ = Form1.Dg(2, cc_).Value
                    ek_ = Form1.Dg(4, cc_).Value
                    PP = Form1.Dg(5, cc_).Value
                    V = Form1.Dg(12, cc_).Value
                End If
            Next
            For j_ = 0 To Form1.el.RowCount - 1
                If CStr(Form1.el.Item(0, j_).Value) = verzd1 Then
                    Q_ = Form1.el.Item(7, j_).Value
                    V_ = Form1.el.Item(8, j_).Value
                    qlat = Form1.el.Item(1, j_).Value
                    E_ = Form1.el.Item(12, j_).Value
                End If
            Next
            qpr = Q_
            ' xRead is read from LB4 before solving, so the marker's Y for indexes 5 and 11 is the
            ' current label value.
            xRead = Form1.LB4.Text
            qdalpha = Form1.LB1.Text
            kstar = qpr / diam
            If Form1.cbPT.Checked Then
                fcoef = ek_ / (ek_ + PP)
            Else
                fcoef = 1
            End If
            ek_ = ek_ + PP
            b2 = 100
            Call CompressorSolver.Comphc(diam, qpr, lenQ, qdalpha, rad, ek_, Qt, ey, b, beta, phi, b2, vact, volT, res1, ekRes, qRes, res4, res5, res6, res7, res8, res9, alfa(1), 1)
            ekRes = ekRes * fcoef
            qRes = qRes * fcoef
            ek_ = ek_ * fcoef
            Form1.LR1.Text = Format(qRes, fmQ1a)
            phi = Form1.LR2.Text
            Form1.LR3.Text = Format(beta, fmQ1a)
            Form1.LR4.Text = Format(beta + phi, fmQ1a)
            Form1.UA.Text = Format(vact * 100, fmP2)
            Form1.LR5.Text = Format(volT, fmP4)
            ' The old marker is removed only if the series already exists and has points, so this
            ' method works whether or not UpdateResultsAndChart ran first.
            If CInt(Form1.US.Text) = 1 AndAlso Not Form1.Chart1.Series.IsUniqueName(serie) AndAlso Form1.Chart1.Series(serie).Points.Count > 0 Then
                Form1.Chart1.Series(serie).Points.RemoveAt(0)
            End If
            If CInt(Form1.US.Text) = 0 Then
                Form1.US.Text = 1
                ' IsUniqueName is true when no series has that name, so the series is added only
                ' once.
                If Form1.Chart1.Series.IsUniqueName(serie) Then Form1.Chart1.Series.Add(serie)
            End If
            Form1.Chart1.Series(serie).IsVisibleInLegend = False
            Form1.Chart1.Series(serie).ChartType = DataVisualization.Charting.SeriesChartType.Point
            Form1.Chart1.Series(serie).Font = New System.Drawing.Font(New System.Drawing.FontFamily(FCaract), 7, System.Drawing.FontStyle.Regular)
            Form1.Chart1.Series(serie).Color = Color.Green
            ekRes = Format(ekRes, fmP1)
            ek_ = Format(ek_, fmP1)
            vact = Format(vact, fmP2)
            volT = Format(volT, fmP4)
            qpr = Format(qpr, fm9)
            qdalpha = Format(qdalpha, fmP4)
            beta = Format(beta, fmQ1a)
            kstar = Format(kstar, fmP4)
            ' The index mapping to axes matches UpdateResultsAndChart. Points are added whether or
            ' not LH1b is checked.
            If Form1.ComboBox1.SelectedIndex = 0 Or Form1.ComboBox1.SelectedIndex = 12 Then
                Form1.Chart1.Series(serie).Points.AddXY(ekRes, volT)
                Form1.Chart1.Series(serie).Points(0).Label = msg52
                Form1.Chart1.Series(serie).Points(0).LabelForeColor = Color.Green
            End If
            If Form1.ComboBox1.SelectedIndex = 6 Then
                Form1.Chart1.Series(serie).Points.AddXY(ek_, volT)
                Form1.Chart1.Series(serie).Points(0).Label = msg52
                Form1.Chart1.Series(serie).Points(0).LabelForeColor = Color.Green
            End If
            If Form1.ComboBox1.SelectedIndex = 1 Then
                Form1.Chart1.Series(serie).Points.AddXY(ekRes, Q_)
                Form1.Chart1.Series(serie).Points(0).Label = msg52
                Form1.Chart1.Series(serie).Points(0).LabelForeColor = Color.Green
            End If
            If Form1.ComboBox1.SelectedIndex = 7 Then
                Form1.Chart1.Series(serie).Points.AddXY(ek_, Q_)
                Form1.Chart1.Series(serie).Points(0).Label = msg52
                Form1.Chart1.Series(serie).Points(0).LabelForeColor = Color.Green
            End If
            If Form1.ComboBox1.SelectedIndex = 2 Then
                Form1.Chart1.Series(serie).Points.AddXY(ekRes, qdalpha)
                Form1.Chart1.Series(serie).Points(0).Label = msg52
                Form1.Chart1.Series(serie).Points(0).LabelForeColor = Color.Green
            End If
            If Form1.ComboBox1.SelectedIndex = 8 Then
                Form1.Chart1.Series(serie).Points.AddXY(ek_, qdalpha)
                Form1.Chart1.Series(serie).Points(0).Label = msg52
                Form1.Chart1.Series(serie).Points(0).LabelForeColor = Color.Green
            End If
            If Form1.ComboBox1.SelectedIndex = 3 Then
                Form1.Chart1.Series(serie).Points.AddXY(ekRes, kstar)
                Form1.Chart1.Series(serie).Points(0).Label = msg52
                Form1.Chart1.Series(serie).Points(0).LabelForeColor = Color.Green
            End If
            If Form1.ComboBox1.SelectedIndex = 9 Then
                Form1.Chart1.Series(serie).Points.AddXY(ek_, kstar)
                Form1.Chart1.Series(serie).Points(0).Label = msg52
                Form1.Chart1.Series(serie).Points(0).LabelForeColor = Color.Green
            End If
            If Form1.ComboBox1.SelectedIndex = 4 Then
                Form1.Chart1.Series(serie).Points.AddXY(ekRes, vact * 100)
                Form1.Chart1.Series(serie).Points(0).Label = msg52
                Form1.Chart1.Series(serie).Points(0).LabelForeColor = Color.Green
            End If
            If Form1.ComboBox1.SelectedIndex = 10 Then
                Form1.Chart1.Series(serie).Points.AddXY(ek_, vact * 100)
                Form1.Chart1.Series(serie).Points(0).Label = msg52
                Form1.Chart1.Series(serie).Points(0).LabelForeColor = Color.Green
            End If
            If Form1.ComboBox1.SelectedIndex = 5 Then
                Form1.Chart1.Series(serie).Points.AddXY(ekRes * 1, xRead)
                Form1.Chart1.Series(serie).Points(0).Label = msg52
                Form1.Chart1.Series(serie).Points(0).LabelForeColor = Color.Green
            End If
            If Form1.ComboBox1.SelectedIndex = 11 Then
                Form1.Chart1.Series(serie).Points.AddXY(ek_, xRead)
                Form1.Chart1.Series(serie).Points(0).Label = msg52
                Form1.Chart1.Series(serie).Points(0).LabelForeColor = Color.Green
            End If
        End If
    End Sub
    ''' <summary>
    ''' Runs RunCalculation for every integer combination of LP2, LM1 and LD2 within ranges read
    ''' from six text boxes. Each run's deviations and outputs go into a GrilaT row; the rows are
    ''' then copied to Main_Table.DgResults with a combined deviation, and the prior label values
    ''' are restored.
    ''' </summary>
    Sub RunParameterSweep()
        Dim NT As Integer = -1
        Form1.GrilaT.Rows.Clear()
        Dim i_ As Integer
        Dim j_ As Integer
        Dim k_ As Integer
        Dim hm_ As Double
        ' The four labels are saved as Integers, so their text must convert to whole numbers;
        ' restoring them writes the integer text back.
        Dim oldLP2 As Integer = Form1.LP2.Text
        Dim oldLM1 As Integer = Form1.LM1.Text
        Dim oldLD2 As Integer = Form1.LD2.Text
        Dim oldLC5 As Integer = Form1.LC5.Text
        ' TabIndex 1 marks a sweep in progress. The loop checks it after each run and stops when
        ' it reads 0.
        CompressorSolver.TabIndex = 1
        CompressorSolver.SelectedTab = 1
        ' ZoomLevel is minus the product of the three range spans (end − start). Ranges 1–3, 2–4
        ' and 0–1 give −(−2 × −2 × −1) = 4, while the loops run 3 × 3 × 2 = 18 times.
        CompressorSolver.ZoomLevel = -(CInt(Form1.CC5.Text) - CInt(Form1.CQ5.Text)) * (CInt(Form1.CC4.Text) - CInt(Form1.CP5.Text)) * (CInt(Form1.CC3.Text) - CInt(Form1.CM5.Text))
        ' All three ranges include both ends; a start above its end makes that loop run zero
        ' times.
        For i_ = CInt(Form1.CC5.Text) To CInt(Form1.CQ5.Text)
            For j_ = CInt(Form1.CC4.Text) To CInt(Form1.CP5.Text)
                For k_ = CInt(Form1.CC3.Text) To CInt(Form1.CM5.Text)
                    Form1.LP2.Text = i_
                    Form1.LM1.Text = j_
                    Form1.LD2.Text = k_
                    ' RunCalculation reads the loop values from the labels just set and leaves its
                    ' results in LQ3, LF2, LQ2, LB2, LB4 and LB1 for the row below.
                    RunCalculation()
                    NT = NT + 1
                    ' SelectedTab advances by one per run, starting at 2 for the first
                    ' combination.
                    CompressorSolver.SelectedTab = NT + 2
                    Form1.GrilaT.Rows.Add()
                    Form1.GrilaT.Item(0, NT).Value = NT
                    Form1.GrilaT.Item(1, NT).Value = medie_rand.VERZD
                    Form1.GrilaT.Item(2, NT).Value = CDbl(Form1.LQ3.Text)
                    Form1.GrilaT.Item(3, NT).Value = CDbl(Form1.LF2.Text)
                    Form1.GrilaT.Item(4, NT).Value = CDbl(Form1.LQ2.Text)
                    Form1.GrilaT.Item(5, NT).Value = i_
                    Form1.GrilaT.Item(6, NT).Value = j_
                    Form1.GrilaT.Item(7, NT).Value = k_
                    Form1.GrilaT.Item(8, NT).Value = CDbl(Form1.LB2.Text)
                    Form1.GrilaT.Item(9, NT).Value = CDbl(Form1.LB4.Text)
                    Form1.GrilaT.Item(10, NT).Value = CDbl(Form1.LB1.Text)
                    ' Leaving here skips copying to DgResults and restoring the saved labels and
                    ' solver state.
                    If CompressorSolver.TabIndex = 0 Then Exit Sub
                Next k_
            Next j_
        Next i_
        ' DgResults rows are added and addressed by the same index NT as the GrilaT rows they
        ' copy.
        For NT = 0 To Form1.GrilaT.Rows.Count - 1
            Main_Table.DgResults.Rows.Add()
            For i_ = 0 To 10
                Main_Table.DgResults.Item(i_, NT).Value = Form1.GrilaT.Item(i_, NT).Value
            Next
            ' Column 1 is replaced by the root-sum-square of the three deviations, so deviations
            ' 3, 4 and 0 give 5.
            hm_ = Math.Pow(CDbl(Main_Table.DgResults.Item(2, NT).Value) ^ 2 + CDbl(Main_Table.DgResults.Item(3, NT).Value) ^ 2 + CDbl(Main_Table.DgResults.Item(4, NT).Value) ^ 2, 0.5)
            Main_Table.DgResults.Item(1, NT).Value = Format(hm_, fmP2)
        Next
        ' Resets the sweep state so the next check sees no sweep running.
        CompressorSolver.TabIndex = 0
        CompressorSolver.SelectedTab = 0
        CompressorSolver.ZoomLevel = 0
        Form1.LP2.Text = oldLP2
        Form1.LM1.Text = oldLM1
        Form1.LD2.Text = oldLD2
        Form1.LC5.Text = oldLC5
        Form1.Combo10.SelectedIndex = 0
        Main_Table.Show()
        ' Setting TopMost on and off brings Main_Table to the front without keeping it above other
        ' windows.
        Main_Table.TopMost = True
        Main_Table.TopMost = False
    End Sub
    ''' <summary>
    ''' Fills Grila_alfa's first column with 21 header texts once, then copies the msg46 case's Dg
    ''' values into Grila_alfa and several text boxes when LDM1 shows msg58.
    ''' </summary>
    Sub PopulateParameterGrid()
        Dim S As String
        ' H(0) is unused; H(1) to H(21) become rows 0 to 20.
        Dim H(21) As String
        H(1) = msg14
        H(2) = msg36
        H(3) = msg15
        H(4) = msg37
        H(5) = msg16
        H(6) = msg38
        H(7) = msg17
        H(8) = msg39
        H(9) = msg18
        H(10) = msg40
        H(11) = msg19
        H(12) = msg41
        H(13) = msg20
        H(14) = msg42
        H(15) = msg21
        H(16) = msg43
        H(17) = msg22
        H(18) = msg44
        H(19) = msg23
        H(20) = msg45
        H(21) = msg24
        ' Headers are added only to an empty grid, so repeated calls do not add more rows.
        If Form1.Grila_alfa.Rows.Count = 0 Then
            For T = 0 To 20
                Form1.Grila_alfa.Rows.Add()
                Form1.Grila_alfa.Item(0, T).Value = H(T + 1)
            Next
        End If
        S = msg46
        ' Without the msg58 text in LDM1, the grid keeps its previous values in column 1.
        If Form1.LDM1.Text = msg58 Then
            For i_ = 0 To CInt(Form1.DataGridView3(22, 1).Value)
                If Form1.TreeView1.Nodes(VERZV_).Nodes(CStr(i_)).Text = S Then
                    ' Grila_alfa rows 0 to 20 take Dg columns 15 to 35, the same columns
                    ' UpdateResultsAndChart loads into alfa(1) to alfa(21).
                    For i = 1 To 21
                        Form1.Grila_alfa.Item(1, i - 1).Value = Form1.Dg(i + 14, i_).Value
                    Next
                    Form1.TB2.Text = CDbl(Form1.Dg(0, i_).Value)
                    Form1.TE3.Text = CDbl(Form1.Dg(2, i_).Value)
                    Form1.TA2.Text = CDbl(Form1.Dg(4, i_).Value)
                    Form1.TP1.Text = CDbl(Form1.Dg(1, i_).Value)
                    ' Column 9 is the only value passed through fmP2 formatting; the other boxes
                    ' get the plain Double text.
                    Form1.TA4.Text = Format(CDbl(Form1.Dg(9, i_).Value), fmP2)
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Runs one full calculation cycle: save the inputs, check tree nodes, run the workflow and
    ''' scheme steps, trigger TK2, refresh results and then save again. RunParameterSweep depends on
    ''' the labels it leaves behind.
    ''' </summary>
    Sub RunCalculation()
        ' The first save stores the inputs as they were before the calculation, when cbQL is
        ' checked.
        SaveInputsToFile()
        ' cb2 chooses between CheckAllMatchingNodes and CheckMatchingNodes, and later also decides
        ' the final TE2 text and Combo10 index.
        If Form1.cb2.Checked = True Then
            CaseTreeOperations.CheckAllMatchingNodes()
        Else
            CaseTreeOperations.CheckMatchingNodes()
        End If
        CompressorSolver.SortOrder = 1
        CompressorSolver.StepCode = 1

        ' SaveTrendData and UpdateDisplay run both before and after LoadScheme and the optional
        ' ShowPeakValue.
        FormWorkflow.SaveTrendData()
        FormWorkflow.UpdateDisplay()
        SchemeLoader.LoadScheme()
        If Form1.COrdin.Text = msg9 Then
            ReportBuilder.ShowPeakValue()
        End If
        FormWorkflow.SaveTrendData()
        FormWorkflow.UpdateDisplay()
        ' PerformClick raises TK2's Click handlers synchronously before the results are updated.
        Form1.TK2.PerformClick()
        ' Recomputes the labels and charts from the state left by the steps above.
        UpdateResultsAndChart()
        ' With cb2 checked, TE2 ends as msg46 after passing through medie_rand.VERZD, and Combo10
        ' moves to index 3; otherwise Combo10 goes to index 0.
        If Form1.cb2.Checked = True Then
            Form1.TE2.Text = msg46
            Form1.TE2.Text = medie_rand.VERZD
            Form1.TE2.Text = msg46
            Form1.Combo10.SelectedIndex = 3
        Else
            Form1.Combo10.SelectedIndex = 0
        End If
        ' The second save overwrites the file with the updated result labels, again only when cbQL
        ' is checked.
        SaveInputsToFile()
        FormWorkflow.SetCaseState(1)
    End Sub
End Module
End Namespace
