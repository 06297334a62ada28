Namespace CaldeZo
Partial Class HistorianAnalytics
    Inherits System.Windows.Forms.Form

    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents RefreshPlotToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents ViewTrainingDatasetToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ViewValidRangesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TextBox11 As TextBox
    Friend WithEvents TextBox12 As TextBox
    Friend WithEvents TextBox13 As TextBox
    Friend WithEvents TextBox14 As TextBox
    Friend WithEvents TextBox15 As TextBox
    Friend WithEvents TextBox16 As TextBox
    Friend WithEvents TextBox17 As TextBox
    Friend WithEvents TextBox18 As TextBox
    Friend WithEvents TextBox19 As TextBox
    Friend WithEvents TextBox20 As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Timer1 As Timer
    Friend WithEvents AlternateVariableToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PinToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PoutToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TinToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SpeedToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PowerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MolWeightToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EfficiencyToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToutToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents VolumeFlowToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents StartToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EndToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator6 As ToolStripSeparator
    Friend WithEvents StartLogDataToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EndLogDataToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TableLayoutPanel9 As TableLayoutPanel
    Friend WithEvents Label15 As Label
    Friend WithEvents TextBox21 As TextBox
    Friend WithEvents DisplayLogDataToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ReloadFileListToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Label16 As Label
    Friend WithEvents TextBox22 As TextBox
    Friend WithEvents TableLayoutPanel10 As TableLayoutPanel
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents Timer2 As Timer
End Class
End Namespace
