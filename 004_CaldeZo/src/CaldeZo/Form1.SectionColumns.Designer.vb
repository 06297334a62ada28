Namespace CaldeZo
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox294 As TextBox
    Friend WithEvents TextBox297 As TextBox
    Friend WithEvents Label283 As Label
    Friend WithEvents CheckBox17 As CheckBox
    Friend WithEvents CheckBox29 As CheckBox
    Friend WithEvents TextBox298 As TextBox
    Friend WithEvents Label291 As Label
    Friend WithEvents TextBox299 As TextBox
    Friend WithEvents Label293 As Label
    Friend WithEvents TUTORIALSToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Button29 As Button
    Friend WithEvents Button28 As Button
    Friend WithEvents GroupBox35 As GroupBox
    Friend WithEvents GroupBox26 As GroupBox
    Friend WithEvents CREATESNAPSHOTToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator23 As ToolStripSeparator
    Friend WithEvents GroupBox37 As GroupBox
    Friend WithEvents Label318 As Label
    Friend WithEvents DataGridViewTextBoxColumn96 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn88 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn89 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn90 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn92 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn93 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn94 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn95 As DataGridViewTextBoxColumn
    Friend WithEvents Column159 As DataGridViewTextBoxColumn
    Friend WithEvents Column160 As DataGridViewTextBoxColumn
    Friend WithEvents Column161 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn97 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn98 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn99 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn100 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn101 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn102 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn105 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn106 As DataGridViewTextBoxColumn
    Friend WithEvents Column141 As DataGridViewTextBoxColumn
    Friend WithEvents Column143 As DataGridViewTextBoxColumn
    Friend WithEvents Column168 As DataGridViewTextBoxColumn
    Friend WithEvents Column148 As DataGridViewTextBoxColumn
    Friend WithEvents Column149 As DataGridViewTextBoxColumn
    Friend WithEvents Column162 As DataGridViewTextBoxColumn
    Friend WithEvents Column144 As DataGridViewTextBoxColumn
    Friend WithEvents Column153 As DataGridViewTextBoxColumn
    Friend WithEvents Column169 As DataGridViewTextBoxColumn
    Friend WithEvents Column170 As DataGridViewTextBoxColumn
    Friend WithEvents Column171 As DataGridViewTextBoxColumn
    Friend WithEvents Column163 As DataGridViewTextBoxColumn
    Friend WithEvents Column164 As DataGridViewTextBoxColumn
    Friend WithEvents Column165 As DataGridViewTextBoxColumn
    Friend WithEvents Column166 As DataGridViewTextBoxColumn
    Friend WithEvents Column167 As DataGridViewTextBoxColumn
End Class
End Namespace
