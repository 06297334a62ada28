Namespace CaldeZo
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox60 As TextBox
    Friend WithEvents Label22 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents ErrorProvider1 As ErrorProvider
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents AddCaseToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DeleteCaseToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RenameCaseToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label74 As Label
    Friend WithEvents TextBox5 As TextBox
    Friend WithEvents Label73 As Label
    Friend WithEvents ImageList1 As ImageList
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents TextBox40 As TextBox
    Friend WithEvents Label61 As Label
    Friend WithEvents SaveAsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TextBox43 As TextBox
    Friend WithEvents ConfigureToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ProcessToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MechanicalSelectionToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ResultsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PerformanceSummaryToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PerformanceMapToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents Label83 As Label
    Friend WithEvents Label82 As Label
    Friend WithEvents TextBox45 As TextBox
    Friend WithEvents Label87 As Label
    Friend WithEvents TreeView2 As TreeView
    Friend WithEvents DirectoryEntry1 As System.DirectoryServices.DirectoryEntry
    Friend WithEvents ContextMenuStrip2 As ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents GroupBox8 As GroupBox
    Friend WithEvents GroupBox13 As GroupBox
    Friend WithEvents ComboBox4 As ComboBox
    Friend WithEvents TextBox46 As TextBox
    Friend WithEvents Label123 As Label
    Friend WithEvents TextBox47 As TextBox
    Friend WithEvents Label122 As Label
    Friend WithEvents Label121 As Label
    Friend WithEvents GroupBox14 As GroupBox
    Friend WithEvents ComboBox29 As ComboBox
    Friend WithEvents GroupBox15 As GroupBox
    Friend WithEvents Label69 As Label
    Friend WithEvents Label93 As Label
    Friend WithEvents Label95 As Label
End Class
End Namespace
