Imports System.IO
Imports FMD_Tool
Imports Xunit

Public Class Form35Tests

    ''' <summary>Opens Form35 as the program does (Load and Shown run) with a case typed in.</summary>
    Private Shared Function OpenCase(dp As String) As Form35
        Dim f As New Form35()
        f.Show()
        Application.DoEvents()
        f.ComboBox2.SelectedIndex = 0
        f.ComboFLUnit.SelectedIndex = 5
        f.TextBox1.Text = "50"
        f.TextBox2.Text = "100"
        f.TextBox33.Text = "5"
        f.TextBox32.Text = "300"
        f.TextBox34.Text = dp
        f.TextBox35.Text = "1.3"
        f.TextBox37.Text = "0.9"
        f.TextBox6.Text = "0.011"
        Return f
    End Function

    ''' <summary>The value the report prints after a label member, up to the line separator.</summary>
    Private Shared Function ReportValue(report As String, label As String) As Double
        Dim start = report.IndexOf(label) + label.Length
        Return Double.Parse(report.Substring(start, report.IndexOf("ResourceText262", start) - start))
    End Function

    <Fact>
    Public Sub Calculate_WritesTheReportWithFlowsThatFollowTheDifferentialPressure()
        Dim f = OpenCase("10")
        f.Button1.PerformClick()
        Dim w1 = ReportValue(f.RichTextBox1.Text, "ResourceText275")
        Dim dens = ReportValue(f.RichTextBox1.Text, "ResourceText267")
        f.TextBox34.Text = "40"
        f.Button1.PerformClick()
        Dim w2 = ReportValue(f.RichTextBox1.Text, "ResourceText275")
        f.Close()

        ' Demo build: mode 2 with MW fixed at 16.042, so the density is P*MW/(Z*R*T).
        Assert.Equal(5000000.0 * 0.016042 / (0.9 * 8.314462618 * 300), dens, 3)
        Assert.True(w1 > 0)
        Assert.InRange(w2 / w1, 1.9, 2.0)
    End Sub

    <Fact>
    Public Sub Calculate_WithAnEmptyDiameterShowsTheMessageInsteadOfAReport()
        Dim f = OpenCase("10")
        f.TextBox1.Text = ""
        Dim shown = DialogDriver.Answer(Sub() f.Button1.PerformClick())
        f.Close()

        Assert.Equal(1, shown)
        Assert.Equal("", f.RichTextBox1.Text)
    End Sub

    <Fact>
    Public Sub SaveThenOpen_RestoresTheCase()
        Dim path = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "fmd_case_" & Guid.NewGuid().ToString("N") & ".txt")
        Dim f = OpenCase("12.5")
        f.ComboPRUnit.SelectedIndex = 3
        DialogDriver.Answer(Sub() f.Button3.PerformClick(), path)
        f.Close()
        Assert.Equal(42, File.ReadAllLines(path).Length)

        Dim g As New Form35()
        g.Show()
        DialogDriver.Answer(Sub() g.Button4.PerformClick(), path)
        Dim restored = {g.TextBox1.Text, g.TextBox2.Text, g.TextBox34.Text, g.TextBox37.Text, CStr(g.ComboPRUnit.SelectedIndex), CStr(g.ComboFLUnit.SelectedIndex)}
        g.Close()
        File.Delete(path)

        Assert.Equal({"50", "100", "12.5", "0.9", "3", "5"}, restored)
    End Sub

End Class
