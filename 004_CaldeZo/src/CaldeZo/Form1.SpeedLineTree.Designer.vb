Namespace CaldeZo
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents CheckBox4 As CheckBox
    Friend WithEvents Label90 As Label
    Friend WithEvents Label98 As Label
    Friend WithEvents Label97 As Label
    Friend WithEvents Label96 As Label
    Friend WithEvents GroupBox18 As GroupBox
    Friend WithEvents Label57 As Label
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents Label64 As Label
    Friend WithEvents ComboBox34 As ComboBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label110 As Label
    Friend WithEvents Label105 As Label
    Friend WithEvents Label104 As Label
    Friend WithEvents Label103 As Label
    Friend WithEvents Label102 As Label
    Friend WithEvents Label101 As Label
    Friend WithEvents Label100 As Label
    Friend WithEvents Label85 As Label
    Friend WithEvents Label81 As Label
    Friend WithEvents Label80 As Label
    Friend WithEvents Label79 As Label
    Friend WithEvents Label111 As Label
    Friend WithEvents TreeView3 As TreeView
    Friend WithEvents ContextMenuStrip3 As ContextMenuStrip
    Friend WithEvents AddSpeedLineToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DeleteSpeedLineToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RunToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CheckBox5 As CheckBox
    Friend WithEvents CheckBox6 As CheckBox
    Friend WithEvents Label99 As Label
    Friend WithEvents Button8 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button9 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents Button12 As Button
    Friend WithEvents Button14 As Button
    Friend WithEvents Button13 As Button
    Friend WithEvents Button15 As Button
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents CopyCaseToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CreateQHReferenceCaseToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As ToolStripSeparator
    Friend WithEvents CheckAllCasesToolStripMenuItem As ToolStripMenuItem
End Class
End Namespace
