Namespace CaldeZo
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents HeadCalculationGERG2008ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SulfideStressCrackingRiskToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FlowOrificeMeteringToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImpellerStressAnalysisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator41 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EngaugeDigitizerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPage35 As System.Windows.Forms.TabPage
    Friend WithEvents Label497 As System.Windows.Forms.Label
    Friend WithEvents Label459 As System.Windows.Forms.Label
    Friend WithEvents Label456 As System.Windows.Forms.Label
    Friend WithEvents Label453 As System.Windows.Forms.Label
    Friend WithEvents Label451 As System.Windows.Forms.Label
    Friend WithEvents Label336 As System.Windows.Forms.Label
    Friend WithEvents Label281 As System.Windows.Forms.Label
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents Label226 As System.Windows.Forms.Label
    Friend WithEvents Label225 As System.Windows.Forms.Label
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents Label223 As System.Windows.Forms.Label
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents CheckBox41 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox323 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox322 As System.Windows.Forms.TextBox
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents RequestFormToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents ShapeContainer6 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Private WithEvents LineShape295 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents LineShape294 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents LineShape305 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents LineShape304 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents LineShape303 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents LineShape302 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents LineShape301 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents LineShape300 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents LineShape299 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents LineShape298 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents LineShape297 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents RectangleShape100 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents LineShape287 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents LineShape286 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents RectangleShape98 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents LineShape253 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents LineShape252 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents LineShape251 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents LineShape250 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents LineShape249 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents LineShape248 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents LineShape247 As Microsoft.VisualBasic.PowerPacks.LineShape
    Private WithEvents LineShape246 As Microsoft.VisualBasic.PowerPacks.LineShape
End Class
End Namespace
