Namespace CaldeZo
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolStripButton17 As ToolStripButton
    Friend WithEvents ToolStripButton19 As ToolStripButton
    Friend WithEvents ToolStripSeparator38 As ToolStripSeparator
    Friend WithEvents DataGridViewTextBoxColumn119 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn120 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn121 As DataGridViewTextBoxColumn
    Friend WithEvents ADDESS As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn122 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn123 As DataGridViewTextBoxColumn
    Friend WithEvents EULOW As DataGridViewTextBoxColumn
    Friend WithEvents EUHIGH As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn124 As DataGridViewTextBoxColumn
    Friend WithEvents VALUE As DataGridViewTextBoxColumn
    Friend WithEvents MODBUSREAD As DataGridViewTextBoxColumn
    Friend WithEvents Column105 As DataGridViewTextBoxColumn
    Friend WithEvents ComboBox38 As ComboBox
    Friend WithEvents Button42 As Button
    Friend WithEvents DataGridViewTextBoxColumn175 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn165 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn166 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn167 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn168 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn169 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn170 As DataGridViewTextBoxColumn
    Friend WithEvents Column101 As DataGridViewTextBoxColumn
    Friend WithEvents Column102 As DataGridViewTextBoxColumn
    Friend WithEvents Column103 As DataGridViewTextBoxColumn
    Friend WithEvents Column104 As DataGridViewTextBoxColumn
    Friend WithEvents Column112 As DataGridViewTextBoxColumn
    Friend WithEvents Column121 As DataGridViewTextBoxColumn
    Friend WithEvents Column122 As DataGridViewTextBoxColumn
    Friend WithEvents Column123 As DataGridViewTextBoxColumn
    Friend WithEvents Column124 As DataGridViewTextBoxColumn
    Friend WithEvents Column193 As DataGridViewTextBoxColumn
    Friend WithEvents Column194 As DataGridViewTextBoxColumn
    Friend WithEvents Column195 As DataGridViewTextBoxColumn
    Friend WithEvents Column196 As DataGridViewTextBoxColumn
    Friend WithEvents Column197 As DataGridViewTextBoxColumn
    Friend WithEvents Column198 As DataGridViewTextBoxColumn
    Friend WithEvents Column201 As DataGridViewTextBoxColumn
    Friend WithEvents Column202 As DataGridViewTextBoxColumn
    Friend WithEvents Column203 As DataGridViewTextBoxColumn
    Friend WithEvents Column204 As DataGridViewTextBoxColumn
    Friend WithEvents Column205 As DataGridViewTextBoxColumn
    Friend WithEvents TextBox321 As TextBox
    Friend WithEvents TextBox320 As TextBox
    Friend WithEvents TextBox319 As TextBox
    Friend WithEvents TextBox318 As TextBox
    Friend WithEvents Panel15 As Panel
    Friend WithEvents ToolStripSeparator39 As ToolStripSeparator
    Friend WithEvents UtilityToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BoilerFeedWaterInjectionToolStripMenuItem As ToolStripMenuItem
End Class
End Namespace
