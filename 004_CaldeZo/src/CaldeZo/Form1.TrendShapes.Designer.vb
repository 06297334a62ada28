Namespace CaldeZo
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Private WithEvents RectangleShape106 As PowerPacks.RectangleShape
    Private WithEvents LineShape666 As PowerPacks.LineShape
    Private WithEvents LineShape667 As PowerPacks.LineShape
    Private WithEvents LineShape668 As PowerPacks.LineShape
    Private WithEvents LineShape669 As PowerPacks.LineShape
    Private WithEvents LineShape670 As PowerPacks.LineShape
    Private WithEvents LineShape671 As PowerPacks.LineShape
    Private WithEvents LineShape672 As PowerPacks.LineShape
    Private WithEvents OvalShape14 As PowerPacks.OvalShape
    Private WithEvents OvalShape13 As PowerPacks.OvalShape
    Private WithEvents LineShape673 As PowerPacks.LineShape
    Private WithEvents LineShape674 As PowerPacks.LineShape
    Private WithEvents LineShape675 As PowerPacks.LineShape
    Private WithEvents LineShape676 As PowerPacks.LineShape
    Private WithEvents OvalShape12 As PowerPacks.OvalShape
    Private WithEvents OvalShape11 As PowerPacks.OvalShape
    Private WithEvents OvalShape10 As PowerPacks.OvalShape
    Private WithEvents LineShape680 As PowerPacks.LineShape
    Private WithEvents LineShape692 As PowerPacks.LineShape
    Private WithEvents LineShape695 As PowerPacks.LineShape
    Private WithEvents LineShape696 As PowerPacks.LineShape
    Private WithEvents LineShape697 As PowerPacks.LineShape
    Private WithEvents LineShape698 As PowerPacks.LineShape
    Private WithEvents LineShape699 As PowerPacks.LineShape
    Private WithEvents LineShape700 As PowerPacks.LineShape
    Private WithEvents LineShape261 As PowerPacks.LineShape
    Private WithEvents LineShape260 As PowerPacks.LineShape
    Private WithEvents LineShape259 As PowerPacks.LineShape
    Private WithEvents LineShape258 As PowerPacks.LineShape
    Private WithEvents LineShape257 As PowerPacks.LineShape
    Private WithEvents LineShape256 As PowerPacks.LineShape
    Private WithEvents LineShape255 As PowerPacks.LineShape
    Private WithEvents LineShape262 As PowerPacks.LineShape
    Private WithEvents ShapeContainer1 As PowerPacks.ShapeContainer
    Private WithEvents ShapeContainer2 As PowerPacks.ShapeContainer
    Private WithEvents ShapeContainer4 As PowerPacks.ShapeContainer
    Friend WithEvents CheckUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox324 As System.Windows.Forms.TextBox
    Friend WithEvents Label498 As System.Windows.Forms.Label
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents TextBox326 As System.Windows.Forms.TextBox
    Friend WithEvents Label505 As System.Windows.Forms.Label
    Friend WithEvents TextBox325 As System.Windows.Forms.TextBox
    Friend WithEvents HistorianAnalysisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPage36 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridViewTextBoxColumn111 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TIMESTAMP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn113 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn116 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn117 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn118 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FLOW As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SPEED As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GAS As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
