Namespace CaldeZo
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Bhp As DataGridViewTextBoxColumn
    Friend WithEvents CalcEta As DataGridViewTextBoxColumn
    Friend WithEvents CalcTau As DataGridViewTextBoxColumn
    Friend WithEvents PrdEta As DataGridViewTextBoxColumn
    Friend WithEvents PrdTau As DataGridViewTextBoxColumn
    Friend WithEvents PrdSpeed As DataGridViewTextBoxColumn
    Friend WithEvents PrdTout As DataGridViewTextBoxColumn
    Friend WithEvents PrdPower As DataGridViewTextBoxColumn
    Friend WithEvents DeltaEta As DataGridViewTextBoxColumn
    Friend WithEvents DeltaTau As DataGridViewTextBoxColumn
    Friend WithEvents DeltaTemp As DataGridViewTextBoxColumn
    Friend WithEvents DeltaSpeed As DataGridViewTextBoxColumn
    Friend WithEvents DeltaPower As DataGridViewTextBoxColumn
    Friend WithEvents Cr As DataGridViewTextBoxColumn
    Friend WithEvents RpmUpper As DataGridViewTextBoxColumn
    Friend WithEvents RpmLower As DataGridViewTextBoxColumn
    Friend WithEvents RecalcFlow As DataGridViewTextBoxColumn
    Friend WithEvents Hpol As DataGridViewTextBoxColumn
    Friend WithEvents QFlow As DataGridViewTextBoxColumn
    Friend WithEvents MolWeight As DataGridViewTextBoxColumn
    Friend WithEvents Section As DataGridViewTextBoxColumn
    Friend WithEvents PRatio As DataGridViewTextBoxColumn
    Friend WithEvents Afi As DataGridViewTextBoxColumn
    Friend WithEvents Column107 As DataGridViewTextBoxColumn
    Friend WithEvents Column109 As DataGridViewTextBoxColumn
    Friend WithEvents Column110 As DataGridViewTextBoxColumn
    Friend WithEvents Column111 As DataGridViewTextBoxColumn
    Friend WithEvents Column199 As DataGridViewTextBoxColumn
    Friend WithEvents Column200 As DataGridViewTextBoxColumn
    Friend WithEvents Separator40 As ToolStripSeparator
    Friend WithEvents HideMonitorMenuItem As ToolStripMenuItem
    Friend WithEvents Separator42 As ToolStripSeparator
    Friend WithEvents Separator43 As ToolStripSeparator
    Friend WithEvents CheckBox42 As CheckBox
    Friend WithEvents Separator44 As ToolStripSeparator
    Friend WithEvents BasicMenuItem As ToolStripMenuItem
    Friend WithEvents ExtendedMenuItem As ToolStripMenuItem
    Friend WithEvents Separator45 As ToolStripSeparator
    Friend WithEvents RotorMenuItem As ToolStripMenuItem
    Friend WithEvents ThermoDesignSheetMenuItem As ToolStripMenuItem
    Friend WithEvents Separator46 As ToolStripSeparator
    Friend WithEvents QHmapMenuItem As ToolStripMenuItem
    Friend WithEvents CaldeZoDiagnosticsMenuItem As ToolStripMenuItem
    Friend WithEvents Button54 As Button
    Friend WithEvents SolvedLabel As Label
End Class
End Namespace
