Imports System.IO
Imports App.Calculation
Imports App.Resources

Partial Public Class MainForm
    Inherits Form


#Region "EXTRA_FUNCTIONS"
    ''' <summary>
    ''' Recomputes one design column, chosen by modul (1 to 3); any other value changes nothing.
    ''' GetD2LowerTxt and GetD2UpperTxt are converted before the modul check, so any call throws if
    ''' either holds non-numeric text.
    ''' </summary>
    Private Sub CalculateStage(ByRef modul As Integer)
        Dim alpha As Double
        Dim through As Double
        Dim speed As Double
        Dim head As Double
        Dim eff As Double
        Dim minPressure As Double
        Dim diam_Rf As Double
        Dim power_Rf As Double
        Dim outlet_value As Double
        Dim inlet_value_Rf As Double
        Dim speed_Rf As Double
        Dim Blades As Integer
        Dim through_user As Double = CDbl(GetD2LowerTxt.Text)
        Dim power_user As Double = CDbl(GetD2UpperTxt.Text)
        Dim through_CAME As Double
        Dim power_CAME As Double

        If modul = 1 Then
            ' Outputs are reset first, so a design that fails the guard below shows placeholders
            ' instead of results from an earlier run.
            GetRecEtapDsn1Txt.Text = StringTable.DefaultText()
            U2Dsn1Txt.Text = StringTable.DefaultText()
            FiDsn1Txt.Text = StringTable.DefaultText()
            FrameDsn1Lbl.Text = StringTable.CachedText588()
            NimpDsn1Txt.Text = StringTable.CachedText588()
            U2Dsn1Txt.Text = StringTable.DefaultText()
            D2Dsn1Txt.Text = StringTable.CachedText588()
            rpmDsn1Txt.Text = StringTable.CachedText588()
            TauDsn1Txt.Text = StringTable.DefaultText()
            ' Only the empty default and the placeholder are screened out here; any other
            ' non-numeric text in Q1, Q2 or Hp reaches CDbl and throws.
            If CaseDsn1Txt.Text <> StringTable.CachedText590() AndAlso
                Not (Q1Dsn1Txt.Text = StringTable.DefaultText() Or Q2Dsn1Txt.Text = StringTable.DefaultText() Or HpDsn1Txt.Text = StringTable.DefaultText()) AndAlso
                Not (Q1Dsn1Txt.Text = StringTable.CachedText588() Or Q2Dsn1Txt.Text = StringTable.CachedText588() Or HpDsn1Txt.Text = StringTable.CachedText588()) Then
                ' Q1 is passed as speed and Q2 as through; only their position in the calls below
                ' matters.
                speed = CDbl(Q1Dsn1Txt.Text)
                through = CDbl(Q2Dsn1Txt.Text)
                head = CDbl(HpDsn1Txt.Text)
                Call EstimateSegmentCount(alpha, through, speed, head, eff, Blades, minPressure, outlet_value, inlet_value_Rf)
                ' eff starts at 0 in every call, so it holds only what EstimateSegmentCount leaves
                ' in it.
                rpmDsn1Txt.Text = Format(eff, StringTable.ResultFormat())

                ' Both user limits are scaled by the same outlet_value; for example, 1.2 times a
                ' lower limit of 300 gives 360.
                through_CAME = outlet_value * through_user
                power_CAME = outlet_value * power_user
                Call Me.diam_RF(alpha, through, speed, head, eff, speed_Rf, minPressure, diam_Rf, power_Rf, Blades, inlet_value_Rf, through_CAME, power_CAME)
                NimpDsn1Txt.Text = Blades
                U2Dsn1Txt.Text = Format(speed_Rf, StringTable.CachedText470())
                D2Dsn1Txt.Text = Format(inlet_value_Rf, StringTable.ResultFormat())
            End If
        End If
        If modul = 2 Then
            GetRecEtapDsn2Txt.Text = StringTable.DefaultText()
            U2Dsn2Txt.Text = StringTable.DefaultText()
            FiDsn2Txt.Text = StringTable.DefaultText()
            TauDsn2Txt.Text = StringTable.DefaultText()
            FrameDsn2Lbl.Text = StringTable.CachedText588()
            NimpDsn2Txt.Text = StringTable.CachedText588()
            U2Dsn2Txt.Text = StringTable.DefaultText()
            D2Dsn2Txt.Text = StringTable.CachedText588()
            rpmDsn2Txt.Text = StringTable.CachedText588()
            If CaseDsn2Txt.Text <> StringTable.CachedText590() AndAlso
                Not (Q1Dsn2Txt.Text = StringTable.DefaultText() Or Q2Dsn2Txt.Text = StringTable.DefaultText() Or HpDsn2Txt.Text = StringTable.DefaultText()) AndAlso
                Not (Q1Dsn2Txt.Text = StringTable.CachedText588() Or Q2Dsn2Txt.Text = StringTable.CachedText588() Or HpDsn2Txt.Text = StringTable.CachedText588()) Then
                speed = CDbl(Q1Dsn2Txt.Text)
                through = CDbl(Q2Dsn2Txt.Text)
                head = CDbl(HpDsn2Txt.Text)
                Call EstimateSegmentCount(alpha, through, speed, head, eff, Blades, minPressure, outlet_value, inlet_value_Rf)
                rpmDsn2Txt.Text = Format(eff, StringTable.ResultFormat())


                ' The products go into the opposite variables here, and the call swaps its last
                ' two arguments too. diam_RF therefore still gets outlet_value * lower, then
                ' outlet_value * upper, in the same positions as for designs 1 and 3.
                power_CAME = outlet_value * through_user
                through_CAME = outlet_value * power_user
                Call Me.diam_RF(alpha, through, speed, head, eff, speed_Rf, minPressure, diam_Rf, power_Rf, Blades, inlet_value_Rf, power_CAME, through_CAME)
                NimpDsn2Txt.Text = Blades
                U2Dsn2Txt.Text = Format(speed_Rf, StringTable.CachedText470())
                D2Dsn2Txt.Text = Format(inlet_value_Rf, StringTable.ResultFormat())
            End If
        End If
        If modul = 3 Then

            NimpDsn3Txt.Text = StringTable.CachedText588()
            GetU2Dsn3TextBox.Text = StringTable.DefaultText()
            D2Dsn3Txt.Text = StringTable.CachedText588()
            GetRpmDsn3TextBox.Text = StringTable.CachedText588()
            GetFiDsn3TextBox.Text = StringTable.DefaultText()
            GetTauDsn3TextBox.Text = StringTable.DefaultText()
            FrameDsn3Lbl.Text = StringTable.CachedText588()
            GetU2Dsn3TextBox.Text = StringTable.DefaultText()
            GetRecEtapDsn3Txt.Text = StringTable.DefaultText()
            If CaseDsn3Txt.Text <> StringTable.CachedText590() AndAlso
                Not (GetQ1Dsn3TextBox.Text = StringTable.DefaultText() Or Q2Dsn3Txt.Text = StringTable.DefaultText() Or GetHpDsn3TextBox.Text = StringTable.DefaultText()) AndAlso
                Not (GetQ1Dsn3TextBox.Text = StringTable.CachedText588() Or Q2Dsn3Txt.Text = StringTable.CachedText588() Or GetHpDsn3TextBox.Text = StringTable.CachedText588()) Then

                speed = CDbl(GetQ1Dsn3TextBox.Text)
                through = CDbl(Q2Dsn3Txt.Text)
                head = CDbl(GetHpDsn3TextBox.Text)
                Call EstimateSegmentCount(alpha, through, speed, head, eff, Blades, minPressure, outlet_value, inlet_value_Rf)
                GetRpmDsn3TextBox.Text = Format(eff, StringTable.ResultFormat())

                through_CAME = outlet_value * through_user
                power_CAME = outlet_value * power_user
                Call Me.diam_RF(alpha, through, speed, head, eff, speed_Rf, minPressure, diam_Rf, power_Rf, Blades, inlet_value_Rf, through_CAME, power_CAME)
                NimpDsn3Txt.Text = Blades
                GetU2Dsn3TextBox.Text = Format(speed_Rf, StringTable.CachedText470())
                D2Dsn3Txt.Text = Format(inlet_value_Rf, StringTable.ResultFormat())
            End If
        End If

    End Sub
#End Region


    ''' <summary>
    ''' The summary rows are refreshed once more after all three designs are calculated, so the last
    ''' refresh runs after CalculateStage has rewritten the design fields.
    ''' </summary>
    Private Sub OnCalculateClick2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InitAllBtn.Click
        Dim x = 1
        UpdateSummaryRow(x)
        x = 2
        UpdateSummaryRow(x)
        x = 3
        UpdateSummaryRow(x)
        x = 1
        CalculateStage(x)
        x = 2
        CalculateStage(x)
        x = 3
        CalculateStage(x)
        x = 1
        UpdateSummaryRow(x)
        x = 2
        UpdateSummaryRow(x)
        x = 3
        UpdateSummaryRow(x)
    End Sub


    ''' <summary>
    ''' The exponent 4n + 2 is about -0.13548, and (v / 1.1284)^4 is about 0.30034. With fi1 = 0.05
    ''' and Eff = 0.8, H is about 0.30034 * 1.5006 / 0.8 ≈ 0.563. fi1 = 0 gives Infinity, a negative
    ''' fi1 gives NaN, and Eff = 0 gives Infinity.
    ''' </summary>
    Protected Function casey_head(ByRef fi1 As Double, ByRef Eff As Double) As Double
        Dim v, n, H As Double
        v = 0.83534
        n = -0.53387
        H = (((v) / 1.1284) ^ 4) * (fi1 ^ (4 * n + 2)) / Eff
        casey_head = H
    End Function

    ''' <summary>
    ''' The curve has four pieces split at 0.01156, 0.027812 and 0.196972; each branch covers its
    ''' own range and none overlap. For example, FI1 = 0.01 gives 0.267 * ln(0.01) + 1.891 ≈ 0.661.
    ''' A NaN input fails every test and returns 0, FI1 = 0 returns -Infinity, and a negative FI1
    ''' returns NaN.
    ''' </summary>
    Protected Function aungier_efficency(ByRef FI1 As Double) As Double
        Dim eff As Double
        If FI1 < 0.01156 Then
            eff = 0.267 * Math.Log(FI1) + 1.891
        End If
        If FI1 >= 0.01156 And FI1 < 0.027812 Then
            eff = 0.128 * Math.Log(FI1) + 1.264
        End If
        If FI1 >= 0.027812 And FI1 <= 0.196972 Then
            eff = -491.7 * ((FI1) ^ (4)) + 275.9 * ((FI1) ^ (3)) - 60.32 * ((FI1) ^ (2)) + 5.497 * FI1 + 0.69
        End If
        ' The polynomial gives about 0.8008 at 0.196972, so the fixed value above it is a small
        ' step up, not an exact join.
        If FI1 > 0.196972 Then
            eff = 0.80169
        End If
        Return eff
    End Function

    ''' <summary>
    ''' A failed download or a missing local file raises out of this handler. Any difference from
    ''' the local file text, including whitespace, counts as a new version.
    ''' </summary>
    Private Sub OnUpdateCheck(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim wClient As New Net.WebClient
        Dim webAnsw As String

        webAnsw = wClient.DownloadString(StringTable.CachedText615())
        If Not webAnsw = File.ReadAllText(StringTable.CachedText522()) Then
            Dim a = MsgBox(StringTable.CachedText616(), MsgBoxStyle.YesNo, StringTable.CachedText617())
            If a = MsgBoxResult.Yes Then
                ' Choosing Yes opens the update target and closes the whole application,
                ' discarding any unsaved entries.
                System.Diagnostics.Process.Start(StringTable.CachedText618())
                Application.Exit()
            End If

        Else
            MsgBox(StringTable.CachedText619())
        End If
    End Sub

    Private Sub OnClearClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles RegisterToolStripMenuItem1.Click
        GlobalData.ComputerProcessing.Text = StringTable.DefaultText()
        RefreshLicenseState()

    End Sub

    ''' <summary>
    ''' When demo_version equals CachedText520, the version message is shown and the trial messages
    ''' are skipped.
    ''' </summary>
    Private Sub OnFormLoad2(ByVal sender As Object, ByVal e As System.EventArgs)
        MsgBox(StringTable.CachedText592() & File.ReadAllText(StringTable.CachedText522()))
        If demo_version = StringTable.CachedText520() Then
            MsgBox(StringTable.CachedText620())
        End If
        TrialState.StartDate = LicenseDateParser.DecodeDate(CallByName(My.Computer.Registry.GetValue(StringTable.CachedText594(), StringTable.CachedText595(), Nothing), StringTable.CachedText596(), CallType.Get, 3))
        TrialState.TrialDays = CallByName(My.Computer.Registry.GetValue(StringTable.CachedText594(), StringTable.CachedText595(), Nothing), StringTable.CachedText596(), CallType.Get, 0, 3)

        ' A stored count from 801 to 899 is reduced by 800, so 830 becomes 30. A value of 999
        ' falls outside this range and stays unchanged.
        If TrialState.TrialDays > 800 And TrialState.TrialDays < 900 Then
            TrialState.TrialDays = TrialState.TrialDays - 800
        End If
        If demo_version <> StringTable.CachedText520() Then
            ' This counts only whole elapsed days. With 30 trial days started 12 days ago, regdat
            ' is 18.
            Dim regdat = TrialState.TrialDays - (Now - TrialState.StartDate).Days
            Select Case regdat
                ' Zero and negative remainders also fall into this case.
                Case Is <= 1
                    MsgBox(StringTable.CachedText597() & regdat & StringTable.CachedText598())
                Case Else
                    MsgBox(StringTable.CachedText597() & regdat & StringTable.CachedText599())
            End Select

            ' This runs after the remaining-days message, so 999 shows both messages.
            If TrialState.TrialDays = 999 Then
                MsgBox(StringTable.CachedText600())
            End If
        End If
    End Sub
    Private Sub OnResetClick(ByVal sender As Object, ByVal e As System.EventArgs)
        GlobalData.ComputerProcessing.Text = StringTable.DefaultText()
        RefreshLicenseState()

    End Sub

    ''' <summary>
    ''' Only a download failure is caught here; reading the local file can still throw.
    ''' </summary>
    Private Sub OnUpdateCheckGuarded(ByVal sender As Object, ByVal e As System.EventArgs) Handles UpdateToolStripMenuItem1.Click, UpdateOnlineToolStripMenuItem.Click
        Dim wClient As New Net.WebClient
        Dim webAnsw As String

        Try
            webAnsw = wClient.DownloadString(StringTable.CachedText615())
        Catch ex As Exception
            MsgBox(StringTable.CachedText621())
            Return
        Finally
            wClient.Dispose()
        End Try

        If Not webAnsw = File.ReadAllText(StringTable.CachedText522()) Then
            Dim a = MsgBox(StringTable.CachedText616(), MsgBoxStyle.YesNo, StringTable.CachedText617())
            If a = MsgBoxResult.Yes Then
                System.Diagnostics.Process.Start(StringTable.CachedText618())
                Application.Exit()
            End If

        Else
            MsgBox(StringTable.CachedText619())
        End If
    End Sub

    ''' <summary>
    ''' Copying happens only when the box becomes checked; unchecking leaves the copied values in
    ''' place.
    ''' </summary>
    Private Sub OnSameAsCheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UpdateEffChkBox.CheckedChanged
        If GetUpdateEffChkBox.Checked = True Then
            EtapDsn1Txt.Text = GetRecEtapDsn1Txt.Text
            EtapDsn2Txt.Text = GetRecEtapDsn2Txt.Text
            GetEtapDsn3TextBox.Text = GetRecEtapDsn3Txt.Text

        End If
    End Sub

    Private Sub OnShowHelp(ByVal sender As Object, ByVal e As EventArgs)
        TripleForce.Show()
    End Sub

    ''' <summary>
    ''' Emptied result fields get the placeholder back, because the guards and print formatting only
    ''' skip the placeholder text.
    ''' </summary>
    Private Sub OnDefaultFieldsLeave(sender As Object, e As EventArgs) Handles rpmDsn1Txt.Leave, D2Dsn1Txt.Leave, NimpDsn1Txt.Leave, rpmDsn2Txt.Leave, D2Dsn2Txt.Leave, NimpDsn2Txt.Leave, D2Dsn3Txt.Leave, NimpDsn3Txt.Leave
        If rpmDsn1Txt.Text = StringTable.DefaultText() Then
            rpmDsn1Txt.Text = StringTable.CachedText588()
        End If
        If D2Dsn1Txt.Text = StringTable.DefaultText() Then
            D2Dsn1Txt.Text = StringTable.CachedText588()
        End If
        If NimpDsn1Txt.Text = StringTable.DefaultText() Then
            NimpDsn1Txt.Text = StringTable.CachedText588()
        End If
        If rpmDsn2Txt.Text = StringTable.DefaultText() Then
            rpmDsn2Txt.Text = StringTable.CachedText588()
        End If
        If D2Dsn2Txt.Text = StringTable.DefaultText() Then
            D2Dsn2Txt.Text = StringTable.CachedText588()
        End If
        If NimpDsn2Txt.Text = StringTable.DefaultText() Then
            NimpDsn2Txt.Text = StringTable.CachedText588()
        End If
        If D2Dsn3Txt.Text = StringTable.DefaultText() Then
            D2Dsn3Txt.Text = StringTable.CachedText588()
        End If
        If NimpDsn3Txt.Text = StringTable.DefaultText() Then
            NimpDsn3Txt.Text = StringTable.CachedText588()
        End If

    End Sub

    Private Sub OnFieldsLeave(sender As Object, e As EventArgs) Handles rpmDsn1Txt.Leave, D2Dsn1Txt.Leave, rpmDsn2Txt.Leave, D2Dsn2Txt.Leave, RpmDsn3Text.Leave, D2Dsn3Txt.Leave
        If FrameDsn1Lbl.Text = StringTable.DefaultText() Then
            FrameDsn1Lbl.Text = StringTable.CachedText588()
        End If
        If FrameDsn2Lbl.Text = StringTable.DefaultText() Then
            FrameDsn2Lbl.Text = StringTable.CachedText588()
        End If
        If FrameDsn3Lbl.Text = StringTable.DefaultText() Then
            FrameDsn3Lbl.Text = StringTable.CachedText588()
        End If
    End Sub

    ''' <summary>
    ''' A print failure is reported with a message and not rethrown.
    ''' </summary>
    Private Sub OnPrintClick(sender As Object, e As EventArgs) Handles PrintMenuItem.Click
        GetPrintDialog.Document = GetPrintDocument
        If GetPrintDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            GetPrintDocument.PrinterSettings = GetPrintDialog.PrinterSettings
            Try
                GetPrintDocument.Print()
            Catch ex As Exception
                MsgBox(StringTable.CachedText622())
            End Try
        End If
    End Sub


    ' The row at which to begin printing.

    ''' <summary>
    ''' The header text is drawn at fixed positions on every page, above MarginBounds.Top. The 140
    ''' top margin set in OnBeginPrint keeps the grid below it. Design lines go at 80, 95 and 110,
    ''' and a skipped design does not leave a gap.
    ''' </summary>
    Private Sub OnPrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument.PrintPage
        Dim f As New StringFormat(StringFormatFlags.LineLimit)
        f.LineAlignment = StringAlignment.Center
        f.Trimming = StringTrimming.EllipsisCharacter
        ' Top of the printing area for the current page.
        Dim top As Integer = e.MarginBounds.Top
        Dim left As Integer
        Dim mr As Rectangle
        Dim maxHeight As Integer
        Dim r As DataGridViewRow
        Dim journal As String = StringTable.DefaultText()

        ' Only indexes 1 to 3 are used.
        Dim j() As String = New String(3) {}
        Dim hieght = -15
        j(1) = StringTable.DefaultText()
        j(2) = StringTable.DefaultText()
        j(3) = StringTable.DefaultText()
        e.Graphics.DrawString(StringTable.CachedText623() & Now.ToString, New Font(StringTable.CachedText624(), 8, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left, 30) 'дата
        e.Graphics.DrawString(StringTable.CachedText625() & GetPrjRefTxt.Text, New Font(StringTable.CachedText624(), 8, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left, 45) 'номер
        e.Graphics.DrawLine(New Pen(Color.Gray, 1), New Point(e.MarginBounds.Left, 70), New Point(e.MarginBounds.Width, 70)) 'линия

        If GetDesign1Cbox.Text <> StringTable.CachedText590() Then
            j(1) = rpmDsn1Txt.Text
            j(2) = D2Dsn1Txt.Text
            j(3) = FrameDsn1Lbl.Text
            ' The placeholder is printed unchanged; any other text must convert with CDbl or
            ' printing throws.
            If j(1) <> StringTable.CachedText588() Then
                j(1) = Format(CDbl(j(1)), StringTable.CachedText626())
            End If
            If j(2) <> StringTable.CachedText588() Then
                j(2) = Format(CDbl(j(2)), StringTable.CachedText627())
            End If
            If j(3) <> StringTable.CachedText588() Then
                j(3) = Format(CDbl(j(3)), StringTable.CachedText628())
            End If
            journal = StringTable.CachedText629() & j(1) & StringTable.CachedText630() & j(2) & StringTable.CachedText631() & NimpDsn1Txt.Text & StringTable.CachedText632() & j(3)
            hieght = hieght + 15
            e.Graphics.DrawString(StringTable.CachedText633() & GetDesign1Cbox.Text & journal, New Font(StringTable.CachedText624(), 8, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left, 80 + hieght)
        Else
            journal = StringTable.DefaultText()
        End If

        If GetDesign2Cbox.Text <> StringTable.CachedText590() Then
            j(1) = rpmDsn2Txt.Text
            j(2) = D2Dsn2Txt.Text
            j(3) = FrameDsn2Lbl.Text
            If j(1) <> StringTable.CachedText588() Then
                j(1) = Format(CDbl(j(1)), StringTable.CachedText626())
            End If
            If j(2) <> StringTable.CachedText588() Then
                j(2) = Format(CDbl(j(2)), StringTable.CachedText627())
            End If
            If j(3) <> StringTable.CachedText588() Then
                j(3) = Format(CDbl(j(3)), StringTable.CachedText628())
            End If
            journal = StringTable.CachedText629() & j(1) & StringTable.CachedText630() & j(2) & StringTable.CachedText631() & NimpDsn2Txt.Text & StringTable.CachedText632() & j(3)

            hieght = hieght + 15
            e.Graphics.DrawString(StringTable.CachedText634() & GetDesign2Cbox.Text & journal, New Font(StringTable.CachedText624(), 8, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left, hieght + 80)
        Else
            journal = StringTable.DefaultText()
        End If

        If GetDesign3Cbox.Text <> StringTable.CachedText590() Then
            j(1) = GetRpmDsn3TextBox.Text
            j(2) = D2Dsn3Txt.Text
            j(3) = FrameDsn3Lbl.Text
            If j(1) <> StringTable.CachedText588() Then
                j(1) = Format(CDbl(j(1)), StringTable.CachedText626())
            End If
            If j(2) <> StringTable.CachedText588() Then
                j(2) = Format(CDbl(j(2)), StringTable.CachedText627())
            End If
            If j(3) <> StringTable.CachedText588() Then
                j(3) = Format(CDbl(j(3)), StringTable.CachedText628())
            End If
            journal = StringTable.CachedText629() & j(1) & StringTable.CachedText630() & j(2) & StringTable.CachedText631() & NimpDsn3Txt.Text & StringTable.CachedText632() & j(3)
            hieght = hieght + 15
            e.Graphics.DrawString(StringTable.CachedText635() & GetDesign3Cbox.Text & journal, New Font(StringTable.CachedText624(), 8, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left, hieght + 80)
        Else
            journal = StringTable.DefaultText()
        End If

        Dim rowIndex As Integer

        ' IsReady is true at the start of a job and after every page break, so each page starts
        ' with a header row of column titles. The row at ErrorCount supplies the cell widths, so a
        ' row must exist at that index.
        If IsReady Then

            ' Suppose we are just about to print the next row.
            r = GetDataGridView1.Rows(ErrorCount)

            left = e.MarginBounds.Left

            For Each cell As DataGridViewCell In r.Cells
                If cell.Visible Then

                    ' Define the area to hold the current cell.
                    mr = New Rectangle(left, top, cell.Size.Width, cell.Size.Height)

                    ' Fill in the background of the print area.
                    e.Graphics.FillRectangle(Brushes.LightGray, mr)


                    ' Draw the border of the print area.
                    e.Graphics.DrawRectangle(Pens.Black, mr)

                    ' Set the alignment of the string, according to the type of
                    ' cell it is printing, and adjust the bounds of the
                    ' rectangle accordingly.
                    Select Case GetDataGridView1.Columns(cell.ColumnIndex) _
                        .DefaultCellStyle.Alignment
                        Case DataGridViewContentAlignment.MiddleRight, _
                          DataGridViewContentAlignment.BottomRight
                            f.Alignment = StringAlignment.Far
                            ' Right-aligned text moves 1 unit left and left-aligned text 2 units
                            ' right, which keeps it off the border line.
                            mr.Offset(-1, 0)
                        Case DataGridViewContentAlignment.MiddleCenter, _
                          DataGridViewContentAlignment.BottomCenter
                            f.Alignment = StringAlignment.Center
                        Case Else
                            f.Alignment = StringAlignment.Near
                            mr.Offset(2, 0)
                    End Select

                    e.Graphics.DrawString( _
                        GetDataGridView1.Columns(cell.ColumnIndex).HeaderText, _
                        GetDataGridView1.Font, Brushes.Black, mr, f)

                    ' Move the left edge of
                    ' the print area to the right end of the current cell.
                    left = left + mr.Width

                    ' Note the tallest member of the current row.
                    maxHeight = Math.Max(maxHeight, mr.Height)
                End If
            Next


            ' So far we've printed one row of data. Move the top edge of
            ' the print area down by the height of the tallest thing we
            ' printed, and begin anew on the left side.
            top = top + maxHeight
        End If

        ' This is cleared once the header row is done, and set again only when a page break occurs
        ' below.
        IsReady = False

        ' Printing resumes at ErrorCount, so a continued page picks up after the last row drawn on
        ' the previous page.
        For rowIndex = ErrorCount To GetDataGridView1.RowCount - 1

            ' Exit the loop if we reach a new-row placeholder.
            If GetDataGridView1.Rows(rowIndex).IsNewRow Then Exit For

            ' Suppose we are just about to print the next row.
            r = GetDataGridView1.Rows(rowIndex)

            left = e.MarginBounds.Left
            maxHeight = 0

            left = e.MarginBounds.Left

            For Each cell As DataGridViewCell In r.Cells
                If cell.Visible Then

                    ' Define the area to hold the current cell.
                    mr = New Rectangle(left, top, cell.Size.Width, cell.Size.Height)

                    ' Draw the border of the print area.
                    e.Graphics.DrawRectangle(Pens.Black, mr)

                    ' Set the alignment of the string, according to the type of
                    ' cell it is printing, and adjust the bounds of the
                    ' rectangle accordingly.
                    Select Case GetDataGridView1.Columns(cell.ColumnIndex) _
                         .DefaultCellStyle.Alignment
                        Case DataGridViewContentAlignment.MiddleRight, _
                          DataGridViewContentAlignment.BottomRight
                            f.Alignment = StringAlignment.Far
                            mr.Offset(-1, 0)
                        Case DataGridViewContentAlignment.MiddleCenter, _
                          DataGridViewContentAlignment.BottomCenter
                            f.Alignment = StringAlignment.Center
                        Case Else
                            f.Alignment = StringAlignment.Near
                            mr.Offset(2, 0)
                    End Select

                    e.Graphics.DrawString(cell.FormattedValue.ToString, GetDataGridView1.Font, _
                        Brushes.Black, mr, f)

                    ' Move the left edge of the print area to the right
                    ' end of the current cell.
                    left = left + mr.Width

                    ' Note the tallest member of the current row.
                    maxHeight = Math.Max(maxHeight, mr.Height)
                End If
            Next

            ' So far we've printed one row of data. Move the top edge of
            ' the print area down by the height of the tallest thing we
            ' printed, and begin anew on the left side.
            top = top + maxHeight

            ' Remember the row to start printing with on the next page.
            ErrorCount = rowIndex + 1

            ' Here we check to see if the next row fits vertically
            ' on the page. If not, break out of the loop.
            If top + maxHeight > e.MarginBounds.Bottom Then

                ' The fit test uses the height of the row just printed as the estimate for the
                ' next one. A taller next row can still run past the bottom margin.
                e.HasMorePages = True
                IsReady = True
                ' Get out of this loop and this sub. The current sub will 
                ' be called again, and printing will resume as appropriate.
                Return
            End If
        Next

    End Sub


    ''' <summary>
    ''' This resets the page state before each job; without it, a second print would start at the
    ''' row where the previous job stopped.
    ''' </summary>
    Private Sub OnBeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument.BeginPrint
        ' The row at which to begin printing.
        ErrorCount = 0

        ' Indicates whether we're in the process of printing
        ' headers.
        IsReady = True

        GetPrintPreviewDialog.PrintPreviewControl.StartPage = 0

        GetPrintPreviewDialog.PrintPreviewControl.Zoom = 1
        ' The margins are in hundredths of an inch, in the order left, right, top, bottom. The 140
        ' top margin leaves about 1.4 inches for the header.
        GetPrintDocument.DefaultPageSettings.Margins = _
            New System.Drawing.Printing.Margins(45, 25, 140, 15)

        GetPrintDocument.DefaultPageSettings.Landscape = True
    End Sub

End Class
