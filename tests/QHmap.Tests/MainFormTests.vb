Imports QHmap
Imports Xunit

Public Class MainFormTests

    ''' <summary>
    ''' Starts MainForm as the program does (its default instance, Load and the licence check) and
    ''' refuses the registration dialog each time it asks, with a wrong key; returns how often it asked.
    ''' </summary>
    Private Shared Function StartRefused() As Integer
        Dim asked = 0
        Dim t As New Timer() With {.Interval = 300}
        AddHandler t.Tick,
            Sub()
                For Each d In Application.OpenForms.OfType(Of First_Activation)().Where(Function(x) x.Visible).ToList()
                    asked += 1
                    d.TextBox1.Text = "AAAA"
                    d.Button1.PerformClick()
                Next
            End Sub
        t.Start()
        Global.QHmap.My.MyProject.Forms.MainForm.Show()
        Application.DoEvents()
        t.Stop()
        t.Dispose()
        Return asked
    End Function

    <Fact>
    Public Sub Start_RefusedLicenceLocksTheCompositionToComponentOne()
        Dim asked = StartRefused()
        Dim f = Global.QHmap.My.MyProject.Forms.MainForm

        Assert.True(asked >= 1)
        Assert.Equal(2, TrialState.LicenseStatus)
        Assert.Equal(App.Resources.StringTable.CachedText520(), f.demo_version)
        Assert.True(f.RegisterToolStripMenuItem1.Available, "register item")
        Assert.Equal("100", f.TextBox1.Text)
        Assert.True(f.TextBox1.ReadOnly, "component 1 fixed")
        For n = 2 To 21
            Assert.False(f.Controls.Find(App.Resources.StringTable.CachedText583() & n, True)(0).Enabled)
        Next
        Assert.EndsWith(App.Resources.StringTable.CachedText523(), f.Text)
        Assert.True(f.DataGridView1.Item(1, 9).ReadOnly And f.DataGridView1.Item(10, 28).ReadOnly, "grid rows 9-28")
        f.Close()
    End Sub

    <Fact>
    Public Sub DateCheck_RefusesARegistryLicenceWithoutItsCheckValue()
        Dim key = App.Resources.StringTable.CachedText594()
        Dim subKey = key.Substring(key.IndexOf("\"c) + 1)
        Try
            Assert.False(LicenseDateParser.IsDateValid())
            ' Unlimited days and any start date, but no check value beside it.
            My.Computer.Registry.SetValue(key, App.Resources.StringTable.CachedText595(), "999" & ImpellerStress.LicenseGuard.EncodeDate(Now))
            Assert.False(LicenseDateParser.IsDateValid())
            My.Computer.Registry.SetValue(key, App.Resources.StringTable.LicenseCheckValue(), "0000")
            Assert.False(LicenseDateParser.IsDateValid())
        Finally
            My.Computer.Registry.CurrentUser.DeleteSubKeyTree(subKey, False)
        End Try
    End Sub

End Class
