Namespace CaldeZo
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label164 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label182 As Label
    Friend WithEvents ComboBox31 As ComboBox
    Friend WithEvents Label191 As Label
    Friend WithEvents Label192 As Label
    Friend WithEvents Label193 As Label
    Friend WithEvents Label190 As Label
    Friend WithEvents Label189 As Label
    Friend WithEvents Label188 As Label
    Friend WithEvents Label187 As Label
    Friend WithEvents Label183 As Label
    Friend WithEvents Label184 As Label
    Friend WithEvents Label185 As Label
    Friend WithEvents Label186 As Label
    Friend WithEvents ContextMenuStrip5 As ContextMenuStrip
    Friend WithEvents SwitchThemeColorToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TextBox70 As TextBox
    Friend WithEvents TextBox78 As TextBox
    Friend WithEvents TextBox77 As TextBox
    Friend WithEvents TextBox76 As TextBox
    Friend WithEvents TextBox75 As TextBox
    Friend WithEvents TextBox74 As TextBox
    Friend WithEvents TextBox73 As TextBox
    Friend WithEvents TextBox79 As TextBox
    Friend WithEvents PrintDocument1 As Global.QHmap.PreviewPrintDocument
    Friend WithEvents ToolStripSeparator11 As ToolStripSeparator
    Friend WithEvents ProcessDataSheetToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PrintDocument2 As Global.QHmap.PreviewPrintDocument
    Friend WithEvents PrintOverallQHMapToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PrintDocument3 As Global.QHmap.PreviewPrintDocument
    Friend WithEvents PrintPreviewDialog1 As PrintPreviewDialog
    Friend WithEvents PrintDialog1 As PrintDialog
    Friend WithEvents ExportToHYSYSToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CheckBox8 As CheckBox
    Friend WithEvents GroupBox10 As GroupBox
    Friend WithEvents TextBox109 As TextBox
    Friend WithEvents TextBox110 As TextBox
    Friend WithEvents TextBox111 As TextBox
    Friend WithEvents TextBox112 As TextBox
    Friend WithEvents Label206 As Label
    Friend WithEvents Label207 As Label
    Friend WithEvents Label208 As Label
    Friend WithEvents Label209 As Label
    Friend WithEvents Label211 As Label
    Friend WithEvents Label205 As Label
    Friend WithEvents Label203 As Label
    Friend WithEvents TextBox92 As TextBox
    Friend WithEvents TextBox91 As TextBox
    Friend WithEvents TextBox89 As TextBox
    Friend WithEvents TextBox87 As TextBox
    Friend WithEvents Label202 As Label
    Friend WithEvents Label199 As Label
    Friend WithEvents Label200 As Label
End Class
End Namespace
