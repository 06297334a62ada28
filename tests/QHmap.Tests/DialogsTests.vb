Imports System.IO
Imports System.Threading
Imports App.Calculation
Imports App.Resources
Imports QHmap
Imports Xunit

' Forms, GDI+ and the default instances are shared by the whole run: one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The dialogs and tools around MainForm, each opened as the program opens it (its menu item, the
''' tree's form factory, or the thread ChartBuilder starts), on the MainForm that FormFactory hands
''' them. MainForm is created but not shown, so its licence check stays out of these tests.
''' </summary>
Public Class DialogsTests

    Private Shared ReadOnly Property Main As MainForm
        Get
            Return Forms2.FormFactory.MainForm
        End Get
    End Property

    Private Shared Function Opened(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().Single(Function(x) x.Visible)
    End Function

    Private Shared Function Values(list As String) As Double()
        Return list.Split(","c).Select(Function(x) CDbl(x)).ToArray()
    End Function

    <Fact>
    Public Sub MasterCurve_EditsMainFormsFiveCurveLists()
        Dim f = Main
        f.HeadVsFlowArrayTextBox.Text = StringTable.GetString909()
        f.FlowValuesArrayText.Text = StringTable.GetString905()
        f.EffVsFlowArrayTxt.Text = StringTable.GetString907()
        f.EffVsSpeedArrayTxt.Text = StringTable.GetString901()
        f.SpeedValuesArrayTxt.Text = StringTable.GetString903()
        f.EditMasterCurveMenuItem.PerformClick()
        Dim m = Opened(Of MasterCurve)()
        Try
            Assert.Equal(Values(StringTable.GetString909())(0) * 100, CDbl(m.TextBox1.Text), 6)
            Assert.Equal(Values(StringTable.GetString903())(8) * 100, CDbl(m.TextBox39.Text), 6)
            Assert.True(m.Chart1.Series.Cast(Of Object).Any(), "head/flow chart drawn")

            m.TextBox1.Text = "120"
            m.TextBox39.Text = "110"
            m.Button2.PerformClick()

            Dim head = Values(f.HeadVsFlowArrayTextBox.Text)
            Assert.Equal(7, head.Length)
            Assert.Equal(1.2, head(0), 9)
            Assert.Equal(Values(StringTable.GetString909())(6), head(6), 9)
            Dim speeds = Values(f.SpeedValuesArrayTxt.Text)
            Assert.Equal(9, speeds.Length)
            Assert.Equal(1.1, speeds(8), 9)
        Finally
            m.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ProjectInfo_EditsTheProjectReference()
        Dim f = Main
        f.PrjRefTxt.Text = "A/B/C/D/E/F"
        Dim file = f.InpFileTxt.Text
        f.InpFileTxt.Text = "project.txt"
        f.ProjectInformationMenuItem.PerformClick()
        Dim p = Opened(Of ProjectInfo)()
        Assert.Equal("A", p.FirstValueBox.Text)
        Assert.Equal("F", p.SeventhValueBox.Text)
        Assert.Equal("project.txt", p.ReadOnlyBox.Text)
        f.InpFileTxt.Text = file
        p.ThirdValueBox.Text = "Z"
        p.SaveButton.PerformClick()
        Assert.Equal("A/Z/C/D/E/F", f.PrjRefTxt.Text)
        Assert.False(p.Visible)

        ' A reference of fewer than six parts fills what it has and leaves the rest blank.
        f.PrjRefTxt.Text = "A/B"
        f.ProjectInformationMenuItem.PerformClick()
        p = Opened(Of ProjectInfo)()
        Assert.Equal("B", p.ThirdValueBox.Text)
        Assert.Equal("", p.FourthValueBox.Text)
        p.CancelButton.PerformClick()
        Assert.Equal("A/B", f.PrjRefTxt.Text)
    End Sub

    ''' <summary>The material file is read from the program's folder (the test runner's here).</summary>
    Private Shared ReadOnly MaterialFile As String = Application.StartupPath & StringTable.GetString1939()

    <Fact>
    Public Sub StressAnalysis_ChecksTheWheelAgainstTheShippedMaterial()
        Dim placed = Not File.Exists(MaterialFile)
        If placed Then File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "materials.csv"), MaterialFile)
        Try
            Dim f = Main
            f.NaceChk.Checked = False
            f.StressCalcMenuItem.PerformClick()
            Application.DoEvents()
            Dim s = Opened(Of StressAnalysis)()
            Try
                Assert.Equal(File.ReadAllLines(MaterialFile).Length, s.ComboBox1.Items.Count)
                s.ComboBox1.SelectedIndex = 0           ' 655 MPa yield, 590 under NACE, 7.85
                s.TextBox47.Text = "0.3"                ' ratio of wheel 1
                s.TextBox73.Text = "300"                ' diameter, mm
                s.TextBox46.Text = "10000"              ' speed, rpm
                s.Button1.PerformClick()

                Assert.Equal("655", s.TextBox1.Text)
                Assert.Equal(157.08, CDbl(s.TextBox37.Text), 2)      ' pi D n / 60
                Assert.Equal(164.93, CDbl(s.TextBox10.Text), 2)      ' 5 % overspeed
                Assert.Equal(189.67, CDbl(s.TextBox19.Text), 2)      ' and 15 % on that
                Assert.Equal(53.35, CDbl(s.TextBox28.Text), 2)       ' stress as % of yield
                Assert.Equal(53, s.ProgressBar1.Value)
                Assert.Equal("", s.TextBox29.Text)                   ' wheel 2 has no ratio

                ' NACE service takes the material's lower yield.
                s.CheckBox1.Checked = True
                s.Button1.PerformClick()
                Assert.Equal("590", s.TextBox1.Text)
                Assert.Equal(59.23, CDbl(s.TextBox28.Text), 2)

                ' A second wheel, then the same run without it: its boxes and its bar are cleared.
                s.CheckBox1.Checked = False
                s.ComboBox2.SelectedIndex = 0
                s.TextBox48.Text = "0.3"
                s.TextBox72.Text = "300"
                s.Button1.PerformClick()
                Assert.Equal(53, s.ProgressBar2.Value)
                s.TextBox48.Text = ""
                s.Button1.PerformClick()
                Assert.Equal({"", "", ""}, {s.TextBox29.Text, s.TextBox38.Text, s.TextBox11.Text})
                Assert.Equal(0, s.ProgressBar2.Value)
                ' Above a ratio of about 0.583 the share turns negative, and the bar shows 0.
                s.TextBox47.Text = "0.7"
                s.Button1.PerformClick()
                Assert.True(CDbl(s.TextBox28.Text) < 0)
                Assert.Equal(0, s.ProgressBar1.Value)
                s.Button2.PerformClick()
                Assert.False(s.Visible)
            Finally
                s.Close()
            End Try
        Finally
            If placed Then File.Delete(MaterialFile)
        End Try
    End Sub

    <Fact>
    Public Sub StressAnalysis_MissingMaterialFileIsReportedOnOpenAndOnCalculate()
        Assert.False(File.Exists(MaterialFile), "no material file beside the runner")
        Dim f = Main
        Dim told = DialogDriver.Answer(Sub()
                                           f.StressCalcMenuItem.PerformClick()
                                           Application.DoEvents()
                                       End Sub)
        Dim s = Opened(Of StressAnalysis)()
        Try
            Assert.Equal(1, told)
            Assert.Equal(0, s.ComboBox1.Items.Count)
            s.TextBox47.Text = "0.3"
            s.TextBox73.Text = "300"
            s.TextBox46.Text = "10000"
            Assert.Equal(1, DialogDriver.Answer(Sub() s.Button1.PerformClick()))
            Assert.Equal("", s.TextBox37.Text)
        Finally
            s.Close()
        End Try
    End Sub

    ''' <summary>MainForm's inlet at 5 MPa and 40 °C with 2 % CO2, 0.1 % H2S and the given water content.</summary>
    Private Shared Sub SetInlet(water As String)
        Dim f = Main
        f.PressureUnitCbox.SelectedIndex = 0
        f.P1Txt.Text = "5"
        f.TemperatureUnitCbox.SelectedIndex = 1
        f.T1Txt.Text = "40"
        f.TextBox3.Text = "2"
        f.TextBox18.Text = water
        f.TextBox19.Text = "0.1"
    End Sub

    <Fact>
    Public Sub MaterialService_ReportsTheServiceRiskToMainForm()
        Dim f = Main
        ' Water at 0.1 % of 5 MPa against 7.385 kPa saturation at 40 °C: 67.7 % humidity, under
        ' the 80 % threshold, so the CO2 service is dry.
        SetInlet("0.1")
        f.SscRiskAnalysisMenuItem.PerformClick()
        Assert.Equal(67.71, CDbl(f.CalcRelHumText.Text), 2)
        Assert.Equal(StringTable.GetString1699(), f.SweetServText.Text)
        Assert.NotEqual("", f.NacDomainText.Text)

        ' Twice the water is over saturation (135 %): wet CO2 service.
        SetInlet("0.2")
        f.SscRiskAnalysisMenuItem.PerformClick()
        Assert.Equal(135.42, CDbl(f.CalcRelHumText.Text), 2)
        Assert.Equal(StringTable.GetString1700(), f.SweetServText.Text)
    End Sub

    Private Shared Sub Click(button As Button)
        ' The form closes itself at the end of Load, so its button is clicked as the event would be.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(button, {EventArgs.Empty})
    End Sub

    ''' <summary>The service check's own inputs: 5 MPa, 313.15 K, 2 % CO2, the given H2S and 0.2 % water.</summary>
    Private Shared Function MaterialServiceWith(h2s As String) As MaterialService
        SetInlet("0.2")
        Main.TextBox19.Text = h2s
        Dim g = Forms2.FormFactory.MaterialService
        g.TextBox6.Text = "5"
        g.TextBox7.Text = "313.15"
        g.ComboBox1.SelectedIndex = 0
        g.TextBox3.Text = "2"
        g.TextBox4.Text = h2s
        g.TextBox5.Text = "0.2"
        Return g
    End Function

    <Fact>
    Public Sub MaterialService_Button2RunsTheCheckOnItsOwnInputsAndRefusesEmptyOnes()
        Dim g = MaterialServiceWith("0.1")
        Assert.Equal(0, DialogDriver.Answer(Sub() Click(g.Button2)))
        Assert.Equal(135.42, CDbl(g.TextBox22.Text), 2)
        Assert.Equal(StringTable.GetString1700(), g.TextBox18.Text)
        Assert.Equal(1.0, CDbl(g.TextBox11.Text), 9)                 ' CO2 partial pressure, bar
        Assert.True(g.Chart2.Series.Cast(Of Object).Any() AndAlso g.Chart3.Series.Cast(Of Object).Any(), "both risk charts drawn")
        Assert.NotEqual("", g.RichTextBox1.Text)

        ' 4 % H2S puts the point below line D: region 3, which sets BE.
        g = MaterialServiceWith("4")
        Assert.Equal(0, DialogDriver.Answer(Sub() Click(g.Button2)))
        Assert.Equal(StringTable.GetString1754(), g.TextBox24.Text)
        Assert.True(g.CheckBox12.Checked)

        ' No pressure: refused with a message, nothing computed.
        g.TextBox6.Text = ""
        Assert.Equal(1, DialogDriver.Answer(Sub() Click(g.Button2)))
        Assert.Equal("0", g.TextBox6.Text)
        Assert.Equal("", g.TextBox18.Text)

        ' No CO2, H2S or water: refused too.
        g.TextBox6.Text = "5"
        g.TextBox3.Text = "0"
        g.TextBox4.Text = "0"
        g.TextBox5.Text = "0"
        Assert.Equal(1, DialogDriver.Answer(Sub() Click(g.Button2)))
        Assert.Equal("", g.TextBox22.Text)
    End Sub

    <Fact>
    Public Sub DewPointForm_SolvesTheInjectionRateAndPrintsToThePreview()
        Main.CrackedGasBFWInjectionRateCalcToolStripMenuItem.PerformClick()
        Dim d = Opened(Of DewPointForm)()
        Try
            ' Gas at 100 °C and 5 kgf/cm2, 10 kg/s of molar mass 25 with 0.5 % water and cp 2 kJ/kg K,
            ' water at 30 °C, cooled to 80 °C.
            Dim inputs = {d.OptionBoxA, d.OptionBoxB, d.OptionBoxC, d.OptionBoxD, d.OptionBoxE, d.OptionBoxF, d.InputBoxA, d.ReadoutBox, d.SelectionBox}
            Dim values = {"100", "5", "10", "2", "25", "0.5", "30", "80", "0"}
            For n = 0 To 8
                inputs(n).Text = values(n)
            Next
            Assert.Equal(0, DialogDriver.Answer(Sub() d.ComputeButton.PerformClick()))
            Assert.Equal("80", d.ResultPrimaryBox.Text)
            Assert.Equal(0.16, CDbl(d.InputBoxB.Text), 2)                ' injected water, kg/s
            Assert.Equal(572.29, CDbl(d.InputBoxC.Text), 1)              ' and per hour
            Assert.Equal(25.53, CDbl(d.ResultSecondaryBox.Text), 1)      ' humidity reached, %

            Dim before = Application.OpenForms.Cast(Of Form)().ToList()
            d.PrintButton.PerformClick()
            Dim preview = Application.OpenForms.Cast(Of Form)().Single(Function(x) Not before.Contains(x))
            Dim page = CType(preview.Controls(0).Controls(0), PictureBox).Image
            preview.Close()
            Dim inked = Enumerable.Range(0, 300).Any(Function(y) Enumerable.Range(0, page.Width).Any(Function(x) CType(page, Bitmap).GetPixel(x, 100 + y).R < 128))
            Assert.True(inked, "report drawn on the page")

            ' An empty field is refused before anything is solved.
            d.OptionBoxC.Text = ""
            d.ResultPrimaryBox.Text = ""
            Assert.Equal(1, DialogDriver.Answer(Sub() d.ComputeButton.PerformClick()))
            Assert.Equal("", d.ResultPrimaryBox.Text)
        Finally
            d.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ThermoProperties_ShowsInletAndOutletPropertiesOfMainForm()
        Dim f = Main
        Dim inlet = {f.Intern1Txt, f.Enth1Txt, f.Entrop1Txt, f.Helm1Txt, f.Gibbs1Txt, f.Kv1Txt, f.Kt1Txt, f.JTCoef1Txt, f.CP1Txt, f.Cv1Txt, f.Z1Txt, f.WS1Txt, f.Rho1Txt, f.Q1Txt}
        Dim outlet = {f.Intern2Txt, f.Enth2Txt, f.Entrop2Txt, f.Helm2Txt, f.Gibbs2Txt, f.Kv2Txt, f.Kt2Txt, f.JTCoef2Txt, f.CP2Txt, f.Cv2Txt, f.Z2Txt, f.WS2Txt, f.Rho2Txt, f.Q2Txt}
        For n = 0 To 13
            inlet(n).Text = CStr(n + 1)
            outlet(n).Text = CStr(-n - 1)
        Next
        ' The tree's last detail node (its handler runs only on a shown tree) opens it as follows.
        Forms2.FormFactory.GetDetailForm5().Show()
        Dim t = Opened(Of ThermoProperties)()
        Try
            ' Rows top to bottom: the first column is TextBox24 to 36 and 62, the second 51 down to 39 and 61.
            Dim first = {t.TextBox24, t.TextBox25, t.TextBox26, t.TextBox27, t.TextBox28, t.TextBox29, t.TextBox30, t.TextBox31, t.TextBox32, t.TextBox33, t.TextBox34, t.TextBox35, t.TextBox36, t.TextBox62}
            Dim second = {t.TextBox51, t.TextBox50, t.TextBox49, t.TextBox48, t.TextBox47, t.TextBox46, t.TextBox45, t.TextBox44, t.TextBox43, t.TextBox42, t.TextBox41, t.TextBox40, t.TextBox39, t.TextBox61}
            Assert.Equal(inlet.Select(Function(x) x.Text), first.Select(Function(x) x.Text))
            Assert.Equal(outlet.Select(Function(x) x.Text), second.Select(Function(x) x.Text))
        Finally
            t.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Disclaimer_ShowsTheShippedTextAndIsAcceptedOnlyWhenTicked()
        Forms2.FormFactory.GetFormA().Show()
        Dim d = Opened(Of Disclaimer)()
        Assert.Equal(File.ReadAllText(StringTable.DisclaimerFilePath()), d.RichTextBox1.Text)
        Assert.False(d.Button1.Enabled)
        d.CheckBox1.Checked = True
        Assert.True(d.Button1.Enabled)
        d.CheckBox1.Checked = False
        Assert.False(d.Button1.Enabled)
        d.CheckBox1.Checked = True
        d.Button1.PerformClick()
        Assert.Equal(DialogResult.OK, d.DialogResult)
        Assert.False(d.Visible)
    End Sub

    <Fact>
    Public Sub ContourProgressBar_FollowsTheMapAndClosesOnItsThread()
        ChartBuilder.PointOffset = 4
        ChartBuilder.SeriesIndex = 2
        Dim bar As Contour_Progress_Bar = Nothing
        Dim th As New Thread(Sub()
                                 bar = New Contour_Progress_Bar()
                                 Application.Run(bar)
                             End Sub)
        th.Start()
        Dim seen = 0
        For n = 1 To 100
            Thread.Sleep(20)
            If bar IsNot Nothing AndAlso bar.IsHandleCreated Then seen = bar.ProgressBar1.Value
            If seen = 50 Then Exit For
        Next
        Assert.Equal(50, seen)
        ChartBuilder.PointOffset = 1
        Assert.True(th.Join(3000), "window closed and its thread ended")
        Assert.Equal(100, bar.ProgressBar1.Value)
        Assert.Empty(Application.OpenForms.OfType(Of Contour_Progress_Bar)())
    End Sub

End Class
