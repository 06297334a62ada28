Imports System.IO
Imports System.Reflection
Imports WindowsApplication1
Imports Xunit

''' <summary>
''' Form1's jobs as its buttons and boxes join them. The form is created but not shown, so its Load
''' (the licence check) does not run: the tests start behind it.
''' </summary>
Public Class Form1Tests

    ''' <summary>90 % methane and 10 % ethane at 5 MPa and 300 K, 1000 kg/h.</summary>
    Private Shared Function NewCase() As Form1
        Dim f As New Form1()
        f.TextBox1.Text = "90"
        f.TextBox4.Text = "10"
        f.TextBox38.Text = "5"
        f.TextBox37.Text = "300"
        f.TextBox54.Text = "1000"
        Return f
    End Function

    ''' <summary>Raises the button's Click as a user's click does.</summary>
    Private Shared Sub Click(b As Button)
        GetType(Button).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(b, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub Calculate_FillsTheInletPropertiesThatFollowPressureAndTemperature()
        Dim f = NewCase()
        Click(f.Button1)
        Dim rho1 = CDbl(f.TextBox36.Text), h1 = CDbl(f.TextBox25.Text)
        Assert.Equal(0.9 * 16.04246 + 0.1 * 30.06904, CDbl(f.TextBox23.Text), 6)
        Assert.Equal(100.0, CDbl(f.TextBox22.Text))
        Assert.Equal(1000 / rho1, CDbl(f.TextBox62.Text), 6)

        f.TextBox38.Text = "10"
        Click(f.Button1)
        Assert.Equal(2 * rho1, CDbl(f.TextBox36.Text), 6)

        f.TextBox37.Text = "350"
        Click(f.Button1)
        Assert.True(CDbl(f.TextBox25.Text) > h1)
        Assert.True(CDbl(f.TextBox36.Text) < 2 * rho1)
        f.Dispose()
    End Sub

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub Outlet_EfficiencyFromTheOutletTemperatureGivesThatTemperatureBack(subdivided As Boolean)
        Dim f = NewCase()
        f.CheckBox3.Checked = False
        f.TextBox52.Text = "10"
        f.TextBox53.Text = "400"
        Click(f.Button1)
        Dim eff = CDbl(f.TextBox56.Text), head = CDbl(f.TextBox58.Text)
        Dim dh = CDbl(f.TextBox50.Text) - CDbl(f.TextBox25.Text)
        Assert.InRange(eff, 1.0, 99.0)
        Assert.Equal(eff / 100 * dh, head, 6)
        Assert.Equal(dh, CDbl(f.TextBox55.Text), 6)
        Assert.Equal(dh * 1000 / 3600, CDbl(f.TextBox60.Text), 6)
        ' The isentropic outlet lies below the real one, so its share of the rise is under 100 %.
        Assert.InRange(CDbl(f.TextBox64.Text), 300.0, 400.0)
        Assert.InRange(CDbl(f.TextBox57.Text), eff - 20, 100.0)

        f.CheckBox1.Checked = True
        f.CheckBox4.Checked = subdivided
        f.TextBox63.Text = f.TextBox56.Text
        f.TextBox53.Text = "0"
        Click(f.Button1)
        Assert.Equal(400.0, CDbl(f.TextBox53.Text), 6)
        Assert.Equal(head, CDbl(f.TextBox58.Text), 6)
        Assert.Equal(dh, CDbl(f.TextBox55.Text), 6)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Outlet_GivenPowerFindsTheOutletTemperatureThatNeedsIt()
        Dim f = NewCase()
        f.CheckBox3.Checked = False
        f.TextBox52.Text = "10"
        f.GasPowerChk.Checked = True
        f.RevGasPower.Text = "50"
        Click(f.Button1)
        Assert.InRange(CDbl(f.TextBox53.Text), 301.0, 500.0)
        Assert.Equal(50.0, CDbl(f.TextBox60.Text), 2)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Normalise_RescalesTheCompositionTo100()
        Dim f As New Form1()
        f.TextBox1.Text = "2"
        f.TextBox4.Text = "3"
        f.TextBox21.Text = "5"
        Click(f.Button3)
        Assert.Equal({20.0, 30.0, 50.0, 0.0, 100.0}, {CDbl(f.TextBox1.Text), CDbl(f.TextBox4.Text), CDbl(f.TextBox21.Text), CDbl(f.TextBox2.Text), CDbl(f.TextBox22.Text)})
        f.Dispose()
    End Sub

    <Fact>
    Public Sub SaveThenLoad_RestoresTheCase()
        Dim path = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "gas_case_" & Guid.NewGuid().ToString("N") & ".txt")
        Dim f = NewCase()
        f.CheckBox3.Checked = False
        f.CheckBox1.Checked = True
        f.TextBox52.Text = "9"
        f.TextBox63.Text = "80"
        DialogDriver.Answer(Sub() Click(f.Button4), path)
        f.Dispose()
        Assert.Equal(31, File.ReadAllLines(path).Length)

        Dim g As New Form1()
        DialogDriver.Answer(Sub() Click(g.Button5), path)
        Dim restored = {g.TextBox1.Text, g.TextBox4.Text, g.TextBox38.Text, g.TextBox37.Text, g.TextBox54.Text, g.TextBox52.Text, g.TextBox63.Text, CStr(g.CheckBox1.Checked), CStr(g.CheckBox3.Checked), g.TextBox66.Text}
        g.Dispose()
        File.Delete(path)

        Assert.Equal({"90", "10", "5", "300", "1000", "9", "80", "True", "False", System.IO.Path.GetFileName(path)}, restored)
    End Sub

    <Theory>
    <InlineData("80", "300")>
    <InlineData("5", "5")>
    Public Sub Calculate_OutsideTheLimitsWritesMinus99(p As String, t As String)
        Dim f = NewCase()
        f.TextBox38.Text = p
        f.TextBox37.Text = t
        Dim shown = DialogDriver.Answer(Sub() Click(f.Button1))
        Dim boxes = {f.TextBox24, f.TextBox25, f.TextBox30, f.TextBox36, f.TextBox23}.Select(Function(b) b.Text).ToArray()
        f.Dispose()
        Assert.Equal(1, shown)
        Assert.All(boxes, Sub(v) Assert.Equal("-99", v))
    End Sub

    <Fact>
    Public Sub Calculate_OutletAbove70WritesMinus99ToTheOutletAndKeepsTheInlet()
        Dim f = NewCase()
        Click(f.Button1)
        Dim inlet = {f.TextBox25.Text, f.TextBox23.Text}
        f.CheckBox3.Checked = False
        f.TextBox52.Text = "80"
        f.TextBox53.Text = "400"
        Dim shown = DialogDriver.Answer(Sub() Click(f.Button1))
        Dim after = {f.TextBox25.Text, f.TextBox23.Text}
        Dim outlet = {f.TextBox51.Text, f.TextBox39.Text, f.TextBox61.Text}
        Dim normalFlow = CDbl(f.TextBox65.Text)
        f.Dispose()
        Assert.Equal(1, shown)
        Assert.Equal(inlet, after)
        Assert.All(outlet, Sub(v) Assert.Equal("-99", v))
        Assert.Equal(1000 / CDbl(inlet(1)) * 22.414, normalFlow, 6)
    End Sub

    <Fact>
    Public Sub StabilityCheck_WithoutAComputableStateBlanksTheResults()
        Dim f = NewCase()
        f.CheckBox2.Checked = True
        Click(f.Button1)
        Assert.NotEqual("", f.TextBox36.Text)
        f.TextBox38.Text = "0"
        Dim shown = DialogDriver.Answer(Sub() Click(f.Button1))
        Dim blank = {f.TextBox23.Text, f.TextBox25.Text, f.TextBox36.Text}
        f.Dispose()
        Assert.Equal(1, shown)
        Assert.Equal({"", "", ""}, blank)
    End Sub

End Class
