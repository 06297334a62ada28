Namespace CaldeZo
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BugTrackerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents TreeView1 As TreeView
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents TabPage0 As TabPage
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents Tab As TabControl
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents Label54 As Label
    Friend WithEvents TextBox35 As TextBox
    Friend WithEvents Label55 As Label
    Friend WithEvents Label56 As Label
    Friend WithEvents TextBox36 As TextBox
    Friend WithEvents Label59 As Label
    Friend WithEvents TextBox37 As TextBox
    Friend WithEvents Label60 As Label
    Friend WithEvents TextBox38 As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents TextBox32 As TextBox
    Friend WithEvents Label51 As Label
    Friend WithEvents TextBox34 As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents TextBox33 As TextBox
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents TextBox8 As TextBox
    Friend WithEvents GroupBox16 As GroupBox
    Friend WithEvents DataGridView3 As DataGridView
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents Label26 As Label
    Friend WithEvents Label94 As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents TextBox9 As TextBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Label50 As Label
    Friend WithEvents Label49 As Label
    Friend WithEvents Label48 As Label
    Friend WithEvents Label47 As Label
    Friend WithEvents Label46 As Label
    Friend WithEvents Label45 As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents Label42 As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents Label39 As Label
End Class
End Namespace
