Namespace CaldeZo
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Separator18 As ToolStripSeparator
    Friend WithEvents PipelineRunnerMenuItem As ToolStripMenuItem
    Friend WithEvents TextBox90 As TextBox
    Friend WithEvents Label311 As Label
    Friend WithEvents Label88 As Label
    Friend WithEvents Label89 As Label
    Friend WithEvents Label312 As Label
    Friend WithEvents DataGridView17 As DataGridView
    Friend WithEvents Column116 As DataGridViewTextBoxColumn
    Friend WithEvents Column117 As DataGridViewTextBoxColumn
    Friend WithEvents Column118 As DataGridViewTextBoxColumn
    Friend WithEvents Column119 As DataGridViewTextBoxColumn
    Friend WithEvents Column120 As DataGridViewTextBoxColumn
    Friend WithEvents Column113 As DataGridViewTextBoxColumn
    Friend WithEvents Column115 As DataGridViewTextBoxColumn
    Friend WithEvents Column114 As DataGridViewTextBoxColumn
    Friend WithEvents Panel2 As Panel
    Friend WithEvents DriverParametersMenuItem As ToolStripMenuItem
    Friend WithEvents GearboxParametersMenuItem As ToolStripMenuItem
    Friend WithEvents Label344 As Label
    Friend WithEvents Label345 As Label
    Friend WithEvents Label346 As Label
    Friend WithEvents Label341 As Label
    Friend WithEvents Label342 As Label
    Friend WithEvents Label343 As Label
    Friend WithEvents Button23 As Button
    Friend WithEvents DriverMenuItem1 As ToolStripMenuItem
    Friend WithEvents EmFixedSpeedMenuItem As ToolStripMenuItem
    Friend WithEvents EmVariableSpeedMenuItem As ToolStripMenuItem
    Friend WithEvents SteamTurbineMenuItem1 As ToolStripMenuItem
    Friend WithEvents GasTurbineMenuItem3 As ToolStripMenuItem
    Friend WithEvents DrivenMenuItem As ToolStripMenuItem
    Friend WithEvents PipelineTypeMenuItem As ToolStripMenuItem
    Friend WithEvents Separator17 As ToolStripSeparator
    Friend WithEvents Cc1MenuItem As ToolStripMenuItem
    Friend WithEvents StraightThroughMenuItem As ToolStripMenuItem
    Friend WithEvents BackToBackMenuItem As ToolStripMenuItem
    Friend WithEvents Cc2MenuItem As ToolStripMenuItem
    Friend WithEvents StraightThroughMenuItem1 As ToolStripMenuItem
    Friend WithEvents BackToBackMenuItem1 As ToolStripMenuItem
    Friend WithEvents Cc3MenuItem As ToolStripMenuItem
    Friend WithEvents StraightThroughMenuItem2 As ToolStripMenuItem
    Friend WithEvents BackToBackMenuItem2 As ToolStripMenuItem
    Friend WithEvents Separator20 As ToolStripSeparator
    Friend WithEvents ThroughGearboxMenuItem As ToolStripMenuItem
    Friend WithEvents ThroughGearboxMenuItem1 As ToolStripMenuItem
    Friend WithEvents Button19 As Button
    Friend WithEvents Button20 As Button
    Friend WithEvents CheckBox16 As CheckBox
    Friend WithEvents GroupBox24 As GroupBox
    Friend WithEvents TextBox190 As TextBox
    Friend WithEvents Label354 As Label
End Class
End Namespace
