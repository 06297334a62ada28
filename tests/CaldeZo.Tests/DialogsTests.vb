Imports Xunit
Imports CaldeZo

Public Class DialogsTests

    Private Shared Function Opened(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().LastOrDefault()
    End Function

    ''' <summary>The suite's menu items open the other programs' forms, each through its own Load.</summary>
    <Fact>
    Public Sub SuiteMenu_OpensTheOtherProgramsForms()
        Dim f = Global.My.MyProject.Forms.Form1
        f.Show()
        Application.DoEvents()
        DialogDriver.Answer(Sub() f.QHmapMenuItem.PerformClick())
        DialogDriver.Answer(Sub() f.FlowOrificeMeteringToolStripMenuItem.PerformClick())
        DialogDriver.Answer(Sub() f.BoilerFeedWaterInjectionToolStripMenuItem.PerformClick())
        Dim forms = {CType(Opened(Of QHmap.MainForm)(), Form), Opened(Of FMD_Tool.Form35)(), Opened(Of QHmap.DewPointForm)()}
        For Each o In forms
            Assert.NotNull(o)
            o.Close()
        Next
        f.Close()
    End Sub

End Class
