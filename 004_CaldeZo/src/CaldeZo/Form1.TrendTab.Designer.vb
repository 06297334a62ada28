Namespace CaldeZo
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label502 As Label
    Friend WithEvents Label503 As Label
    Friend WithEvents Label334 As Label
    Friend WithEvents Label333 As Label
    Friend WithEvents Label245 As Label
    Friend WithEvents Label244 As Label
    Friend WithEvents Label243 As Label
    Friend WithEvents Label242 As Label
    Friend WithEvents Label241 As Label
    Friend WithEvents Label240 As Label
    Friend WithEvents Label238 As Label
    Friend WithEvents TextBox102 As TextBox
    Friend WithEvents TextBox99 As TextBox
    Friend WithEvents TextBox96 As TextBox
    Friend WithEvents TextBox94 As TextBox
    Friend WithEvents TextBox93 As TextBox
    Friend WithEvents DataGridView18 As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn109 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn110 As DataGridViewTextBoxColumn
    Friend WithEvents Label324 As Label
    Friend WithEvents Label335 As Label
    Friend WithEvents Button36 As Button
    Friend WithEvents Button37 As Button
    Friend WithEvents Button34 As Button
    Friend WithEvents Button35 As Button
    Friend WithEvents Button30 As Button
    Friend WithEvents Button18 As Button
    Friend WithEvents Button38 As Button
    Friend WithEvents Label316 As Label
    Friend WithEvents Label315 As Label
    Friend WithEvents Label314 As Label
    Friend WithEvents Label313 As Label
    Friend WithEvents Label246 As Label
    Friend WithEvents Label317 As Label
    Friend WithEvents Label248 As Label
    Friend WithEvents ToolStripSeparator25 As ToolStripSeparator
    Friend WithEvents SHOWCURSORToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FanLawItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator26 As ToolStripSeparator
    Friend WithEvents TabPage21 As TabPage
    Friend WithEvents TabControl4 As TabControl
    Friend WithEvents TabPage27 As TabPage
    Friend WithEvents TabPage28 As TabPage
    Friend WithEvents DataGridView19 As DataGridView
    Friend WithEvents GAS_TO_MODEL As ContextMenuStrip
    Friend WithEvents GAStoModel As ContextMenuStrip
    Friend WithEvents ToolStripMenuItem11 As ToolStripMenuItem
    Friend WithEvents DATAHISTORIANToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Button43 As Button
    Friend WithEvents TabPage29 As TabPage
    Friend WithEvents CheckBox25RestoreFlow As CheckBox
End Class
End Namespace
