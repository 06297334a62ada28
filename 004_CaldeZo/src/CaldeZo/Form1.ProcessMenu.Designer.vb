Namespace CaldeZo
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents processSection As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents resultGrid As System.Windows.Forms.DataGridView
    Friend WithEvents itemComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents optionCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents backgroundWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents pauseButton As System.Windows.Forms.Button
    Friend WithEvents statusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents infoLabel As System.Windows.Forms.Label
    Friend WithEvents firstRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents secondRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents mainGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents valueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents valueLabel As System.Windows.Forms.Label
    Friend WithEvents firstButton As System.Windows.Forms.Button
    Friend WithEvents secondButton As System.Windows.Forms.Button
    Friend WithEvents limitTextBox As System.Windows.Forms.TextBox
    Friend WithEvents limitGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents limitLabel As System.Windows.Forms.Label
    Friend WithEvents nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents activeCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents exportMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents autoCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents repeatCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents dataTabPage As System.Windows.Forms.TabPage
    Friend WithEvents dataGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents mapTabPage As System.Windows.Forms.TabPage
    Friend WithEvents mapGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents mapTextBox As System.Windows.Forms.TextBox
    Friend WithEvents mapLabelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents reportGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents reportTabPage As System.Windows.Forms.TabPage
    Friend WithEvents reportOptionsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents processMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mapModelingMenuItem As ToolStripMenuItem
    Friend WithEvents tabulatedMapMenuItem As ToolStripMenuItem
    Friend WithEvents methodsMenuItem As ToolStripMenuItem
    Friend WithEvents digitizedMapMenuItem As ToolStripMenuItem
    Friend WithEvents menuSeparator13 As ToolStripSeparator
    Friend WithEvents solveMenuItem As ToolStripMenuItem
    Friend WithEvents parametersMenuItem As ToolStripMenuItem
    Friend WithEvents menuSeparator14 As ToolStripSeparator
    Friend WithEvents selectedMenuItem As ToolStripMenuItem
    Friend WithEvents allMenuItem As ToolStripMenuItem
    Friend WithEvents menuSeparator19 As ToolStripSeparator
    Friend WithEvents derationMenuItem As ToolStripMenuItem
    Friend WithEvents menuSeparator15 As ToolStripSeparator
    Friend WithEvents viewMenuItem As ToolStripMenuItem
    Friend WithEvents mapMenuItem As ToolStripMenuItem
    Friend WithEvents consoleMenuItem As ToolStripMenuItem
    Friend WithEvents menuSeparator16 As ToolStripSeparator
    Friend WithEvents trendMenuItem As ToolStripMenuItem
    Friend WithEvents modbusParametersMenuItem As ToolStripMenuItem
End Class
End Namespace
