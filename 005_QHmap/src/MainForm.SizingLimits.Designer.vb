Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents D2UpperTxt As System.Windows.Forms.TextBox
    Friend WithEvents D2LowerTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents NUpperTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents NLowerTxt As System.Windows.Forms.TextBox
    Friend WithEvents RecEtapDsn1Txt As System.Windows.Forms.TextBox
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents RecEtapDsn3Txt As System.Windows.Forms.TextBox
    Friend WithEvents RecEtapDsn2Txt As System.Windows.Forms.TextBox
    Friend WithEvents UpdateEffChkBox As System.Windows.Forms.CheckBox
    Friend WithEvents EffOffset As System.Windows.Forms.TextBox
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents StressCalcMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Separator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Separator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintPreviewDialog As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrintDocument As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents MenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DescriptionColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CaseColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CaseColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CaseColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CaseColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CaseColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CaseColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CaseColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CaseColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CaseColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CaseColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EffVsFlowArrayTxt As System.Windows.Forms.TextBox
    Friend WithEvents EffVsSpeedArrayTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents SpeedValuesArrayTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents SettingsChkBox As System.Windows.Forms.CheckBox
    Friend WithEvents Separator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ShowEfficiencyMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InitDsn1Button As System.Windows.Forms.Button
    Friend WithEvents InitDsn3Button As System.Windows.Forms.Button

End Class
