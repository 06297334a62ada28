Namespace CaldeZo
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox159 As TextBox
    Friend WithEvents TextBox136 As TextBox
    Friend WithEvents TextBox119 As TextBox
    Friend WithEvents TextBox135 As TextBox
    Friend WithEvents TextBox134 As TextBox
    Friend WithEvents TextBox133 As TextBox
    Friend WithEvents TextBox132 As TextBox
    Friend WithEvents TextBox131 As TextBox
    Friend WithEvents TextBox129 As TextBox
    Friend WithEvents TextBox130 As TextBox
    Friend WithEvents TextBox127 As TextBox
    Friend WithEvents TextBox128 As TextBox
    Friend WithEvents TextBox117 As TextBox
    Friend WithEvents TextBox118 As TextBox
    Friend WithEvents TextBox126 As TextBox
    Friend WithEvents TextBox125 As TextBox
    Friend WithEvents TextBox124 As TextBox
    Friend WithEvents TextBox123 As TextBox
    Friend WithEvents TextBox120 As TextBox
    Friend WithEvents TextBox121 As TextBox
    Friend WithEvents TextBox122 As TextBox
    Friend WithEvents Coupling As ContextMenuStrip
    Friend WithEvents DIRECTCOUPLINGToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GEARBOXToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TabControl3 As TabControl
    Friend WithEvents TabPage23 As TabPage
    Friend WithEvents Control_Element As ContextMenuStrip
    Friend WithEvents IP_CONTROL As ToolStripMenuItem
    Friend WithEvents DP_CONTROL As ToolStripMenuItem
    Friend WithEvents FL_CONTROL As ToolStripMenuItem
    Friend WithEvents Confirm_Control As ToolStripMenuItem
    Friend WithEvents Label308 As Label
    Friend WithEvents Label307 As Label
    Friend WithEvents Label306 As Label
    Friend WithEvents TextBox172 As TextBox
    Friend WithEvents TextBox173 As TextBox
    Friend WithEvents TextBox174 As TextBox
    Friend WithEvents TextBox175 As TextBox
    Friend WithEvents TextBox176 As TextBox
    Friend WithEvents TextBox177 As TextBox
    Friend WithEvents Label305 As Label
    Friend WithEvents Label280 As Label
    Friend WithEvents TabPage24 As TabPage
    Friend WithEvents Label321 As Label
    Friend WithEvents Label327 As Label
    Friend WithEvents Label326 As Label
    Friend WithEvents Label328 As Label
    Friend WithEvents DataGridView15 As DataGridView
    Friend WithEvents ToolTip2 As ToolTip
    Friend WithEvents CheckBox15 As CheckBox
    Friend WithEvents TabPage25 As TabPage
    Friend WithEvents TabPage26 As TabPage
    Friend WithEvents DataGridView16 As DataGridView
    Friend WithEvents PARAMETERS As DataGridViewTextBoxColumn
End Class
End Namespace
