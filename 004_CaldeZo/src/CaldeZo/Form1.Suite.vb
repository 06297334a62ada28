Namespace CaldeZo
Partial Public Class Form1

    ' The menu items that name the suite's other programs: each opens that program's form, whose
    ' own Load keeps its licence or trial check (002, 003: LicenseGuard; 005: demo mode; 001: its
    ' demo switch).

    Private Sub OpenImpellerStress(sender As Object, e As EventArgs) Handles ImpellerStressAnalysisToolStripMenuItem.Click
        Dim f As New Impeller_Stress.Form27()
        f.Show()
    End Sub

    Private Sub OpenQHmap(sender As Object, e As EventArgs) Handles QHmapMenuItem.Click
        Global.App.Calculation.Forms2.FormFactory.MainForm.Show()
    End Sub

    Private Sub OpenHeadCalculation(sender As Object, e As EventArgs) Handles HeadCalculationGERG2008ToolStripMenuItem.Click
        Dim f As New WindowsApplication1.Form1()
        f.Show()
    End Sub

    Private Sub OpenFlowOrificeMetering(sender As Object, e As EventArgs) Handles FlowOrificeMeteringToolStripMenuItem.Click
        Dim f As New FMD_Tool.Form35()
        f.Show()
    End Sub

    ''' <summary>005's sour-service form reads the inlet given on the Q-H map's main window as it loads:
    ''' the map is shown, and the user gives the inlet and then picks the risk item of its Tools menu,
    ''' as 005 is used.</summary>
    Private Sub OpenSulfideStressCracking(sender As Object, e As EventArgs) Handles SulfideStressCrackingRiskToolStripMenuItem.Click
        Global.App.Calculation.Forms2.FormFactory.MainForm.Show()
    End Sub

    Private Sub OpenBoilerFeedWaterInjection(sender As Object, e As EventArgs) Handles BoilerFeedWaterInjectionToolStripMenuItem.Click
        Global.App.Calculation.Forms2.FormFactory.GetDetailForm4().Show()
    End Sub

End Class
End Namespace
