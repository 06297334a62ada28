Imports System.IO
Imports Impeller_Stress
Imports ImpellerStress
Imports Xunit

Public Class Form27Tests
    Implements IDisposable

    ' READ_MATERIAL and stress_calc read the material file next to the running exe, which here
    ' is the test runner: the shipped file is put there for the tests.
    Private ReadOnly shipped As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "materials.csv")
    Private ReadOnly beside As String = Path.Combine(Application.StartupPath, "materials.csv")

    Public Sub New()
        File.Copy(shipped, beside, True)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete(beside)
    End Sub

    ''' <summary>Form27 shown without its Load gate (the licence check), so Shown fills the lists.</summary>
    Private Shared Function OpenForm() As Form27
        Dim f As New Form27()
        RemoveHandler f.Load, AddressOf f.Form24_Load
        f.Show()
        Application.DoEvents()
        f.CheckBox39.Checked = True
        f.TextBox07.Text = "10000"
        Return f
    End Function

    ''' <summary>Types a stage row: material index, diameter (mm) and factor.</summary>
    Private Shared Sub SetStage(combo As ComboBox, material As Integer, diameter As TextBox, d As String, factor As TextBox, fa As String)
        combo.SelectedIndex = material
        diameter.Text = d
        factor.Text = fa
    End Sub

    <Fact>
    Public Sub Shown_FillsAllNineMaterialCombosFromTheShippedFile()
        Dim f = OpenForm()
        Dim names = File.ReadAllLines(shipped).Select(Function(l) l.Split(","c)(0)).ToArray()
        Dim combos = {f.ComboBox1, f.ComboBox2, f.ComboBox3, f.ComboBox4, f.ComboBox5, f.ComboBox6, f.ComboBox7, f.ComboBox8, f.ComboBox9}
        f.Close()

        Assert.Equal(4, names.Length)
        For Each c In combos
            Assert.Equal(names, c.Items.Cast(Of String)().ToArray())
        Next
    End Sub

    <Fact>
    Public Sub Calculate_GivesTipSpeedsPercentagesAndBarsThatFollowTheSpeed()
        Dim f = OpenForm()
        SetStage(f.ComboBox1, 0, f.TextBox58, "300", f.TextBox302, "0.3")
        SetStage(f.ComboBox2, 3, f.TextBox57, "300", f.TextBox31, "0.3")
        f.Button06.PerformClick()
        Dim first = {f.TextBox09.Text, f.TextBox10.Text, f.TextBox19.Text, f.TextBox1.Text, f.TextBox48.Text, f.TextBox28.Text, f.TextBox29.Text}
        Dim bars1 = {f.ProgressBar20.Value, f.ProgressBar21.Value}
        f.TextBox07.Text = "15000"
        f.Button06.PerformClick()
        Dim second = {f.TextBox28.Text, f.TextBox29.Text}
        Dim bars2 = {f.ProgressBar20.Value, f.ProgressBar21.Value}
        Dim colours = {f.ProgressBar20.ForeColor, f.ProgressBar21.ForeColor}
        ' Stage 2 dropped: its speeds, use and bar are cleared.
        f.TextBox57.Text = ""
        f.Button06.PerformClick()
        Dim dropped = {f.TextBox29.Text, f.TextBox112.Text, f.TextBox102.Text, CStr(f.ProgressBar21.Value)}
        ' Above a factor of about 0.583 the use turns negative, and the bar shows 0.
        f.TextBox302.Text = "0.7"
        f.Button06.PerformClick()
        Dim negative = {CDbl(f.TextBox28.Text) < 0, f.ProgressBar20.Value = 0}
        f.Close()

        ' 300 mm at 10000 rpm: U = pi * 0.3 * 10000 / 60 = 157.08 m/s; D = 1.15 gives 180.64 m/s.
        Assert.Equal(157.08, CDbl(first(0)), 2)
        Assert.Equal(157.08, CDbl(first(1)), 2)
        Assert.Equal(180.64, CDbl(first(2)), 2)
        ' Stage 1 steel: allowable 655, field 4 = 7.85; stage 2 titanium: 880 and 4.43.
        Assert.Equal({"655", "7.85"}, {first(3), first(4)})
        Assert.Equal({"48.39", "20.33"}, {first(5), first(6)})
        Assert.Equal({48, 20}, bars1)
        ' 1.5 times the speed: 2.25 times the use; stage 1 passes 100 %, capped and red.
        Assert.Equal({"108.88", "45.73"}, second)
        Assert.Equal({100, 46}, bars2)
        Assert.Equal({Color.Red, Color.Green}, colours)
        Assert.Equal({"", "", "", "0"}, dropped)
        Assert.Equal({True, True}, negative)
    End Sub

    <Fact>
    Public Sub Calculate_StopsTheStageCountAtTheFirstEmptyRow()
        Dim f = OpenForm()
        SetStage(f.ComboBox1, 0, f.TextBox58, "300", f.TextBox302, "0.3")
        SetStage(f.ComboBox2, 0, f.TextBox57, "", f.TextBox31, "0.3")
        SetStage(f.ComboBox3, 0, f.TextBox56, "300", f.TextBox322, "0.3")
        f.Button06.PerformClick()
        Dim result = {f.TextBox28.Text, f.TextBox102.Text, f.TextBox11.Text, f.TextBox30.Text}
        Dim stages = f.nimp
        f.Close()

        Assert.Equal(1, stages)
        Assert.Equal({"48.39", "", "", ""}, result)
    End Sub

    <Fact>
    Public Sub Calculate_OptionsPickTheAlternateAllowableAndTheOverspeedFactors()
        Dim f = OpenForm()
        SetStage(f.ComboBox1, 0, f.TextBox58, "300", f.TextBox302, "0.3")
        f.CheckBox05.Checked = True
        f.Button06.PerformClick()
        Dim alternate = {f.TextBox1.Text, f.TextBox28.Text}
        f.CheckBox05.Checked = False
        f.CheckBox39.Checked = False
        f.Button06.PerformClick()
        Dim overspeed = {CDbl(f.TextBox10.Text), CDbl(f.TextBox19.Text)}
        Dim use = f.TextBox28.Text
        Dim labels = {f.Label10.Text, f.Label13.Text}
        f.Close()

        ' Field 3 (590) replaces field 2 (655) as the allowable.
        Assert.Equal({"590", "53.72"}, alternate)
        ' Unchecked: Dr = 1.05 and D = 1.2075, shown rounded as 105 and 121 percent.
        Assert.Equal(157.08 * 1.05, overspeed(0), 1)
        Assert.Equal(157.08 * 1.2075, overspeed(1), 1)
        Assert.Equal("53.35", use)
        Assert.Contains("105", labels(0))
        Assert.Contains("121", labels(1))
    End Sub

    <Fact>
    Public Sub RunStartup_ShowsTheMachineIdAndRefusesAnUnknownKey()
        Dim folder = Path.Combine(Path.GetTempPath(), "impeller_key_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        LicenseState.KeyFolderPath = folder
        LicenseState.KeyFilePath = Path.Combine(folder, "licence.key")
        Dim seen As New List(Of String)
        Dim machineId As String = Nothing
        ' The check runs on its own thread: its Application.Exit must not reach the other tests.
        Dim t As New Threading.Thread(
            Sub()
                Dim timer As New Timer() With {.Interval = 300}
                AddHandler timer.Tick,
                    Sub()
                        For Each d In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                            seen.Add(d.GetType().Name)
                            If TypeOf d Is Registration1 Then
                                machineId = DirectCast(d, Registration1).TextBox2.Text
                                DirectCast(d, Registration1).TextBox1.Text = "AAAA"
                            End If
                            If d.AcceptButton IsNot Nothing Then d.AcceptButton.PerformClick() Else d.Close()
                        Next
                    End Sub
                timer.Start()
                LicenseGuard.RunStartup()
                timer.Stop()
            End Sub)
        t.SetApartmentState(Threading.ApartmentState.STA)
        t.Start()
        Dim finished = t.Join(60000)
        Directory.Delete(folder, True)

        Assert.True(finished)
        Assert.Equal(NameOf(Registration1), seen(0))
        Assert.False(String.IsNullOrEmpty(machineId))
        Assert.Equal(2, LicenseState.RegistrationStatus)
    End Sub

End Class
