Namespace CaldeZo
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents CheckBox35 As CheckBox
    Friend WithEvents ComboBox40 As ComboBox
    Friend WithEvents CheckBox30 As CheckBox
    Friend WithEvents ComboBox41 As ComboBox
    Friend WithEvents CheckBox31 As CheckBox
    Friend WithEvents ComboBox42 As ComboBox
    Friend WithEvents CheckBox32 As CheckBox
    Friend WithEvents ComboBox43 As ComboBox
    Friend WithEvents CheckBox33 As CheckBox
    Friend WithEvents ComboBox36 As ComboBox
    Friend WithEvents CheckBoxEta As CheckBox
    Friend WithEvents ComboBox39 As ComboBox
    Friend WithEvents CheckBoxPower As CheckBox
    Friend WithEvents ComboBox32 As ComboBox
    Friend WithEvents CheckBoxSpeed As CheckBox
    Friend WithEvents DataGridView25 As DataGridView
    Friend WithEvents CheckBoxShowData As CheckBox
    Friend WithEvents GRPBOXUNITS As GroupBox
    Friend WithEvents Label490 As Label
    Friend WithEvents ComboBoxParity As ComboBox
    Friend WithEvents Label485 As Label
    Friend WithEvents ComboBoxModbusProtocol As ComboBox
    Friend WithEvents Label340 As Label
    Friend WithEvents Label337 As Label
    Friend WithEvents TextBox171 As TextBox
    Friend WithEvents Label338 As Label
    Friend WithEvents TextBox178 As TextBox
    Friend WithEvents Label339 As Label
    Friend WithEvents TextBox179 As TextBox
    Friend WithEvents Label332 As Label
    Friend WithEvents TextBox116 As TextBox
    Friend WithEvents Label331 As Label
    Friend WithEvents TextBox106 As TextBox
    Friend WithEvents Label330 As Label
    Friend WithEvents TextBox105 As TextBox
    Friend WithEvents GroupBox36 As GroupBox
    Friend WithEvents GroupBox23 As GroupBox
    Friend WithEvents RESTOREFLOWToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Label491 As Label
    Friend WithEvents ComboBoxformat As ComboBox
    Friend WithEvents WsmbtControl1 As ModbusTcp.WSMBTControl
    Friend WithEvents WsmbsControl1 As ModbusSerial.WSMBSControl
    Friend WithEvents Button46 As Button
    Friend WithEvents TextBox182 As TextBox
    Friend WithEvents Button47 As Button
    Friend WithEvents Button48 As Button
    Friend WithEvents TextBoxGas As TextBox
End Class
End Namespace
