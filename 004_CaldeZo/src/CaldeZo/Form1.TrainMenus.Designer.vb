Namespace CaldeZo
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label201 As Label
    Friend WithEvents Label197 As Label
    Friend WithEvents Button4 As Button
    Friend WithEvents TextBox56 As TextBox
    Friend WithEvents Label78 As Label
    Friend WithEvents Label194 As Label
    Friend WithEvents TextBox85 As TextBox
    Friend WithEvents Label195 As Label
    Friend WithEvents Label196 As Label
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents ContextMenuStrip6 As ContextMenuStrip
    Friend WithEvents PrintRotorToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PrintLayoutToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As ToolStripSeparator
    Friend WithEvents ExportToDyrobesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PrintDocument4 As Printing.PrintDocument
    Friend WithEvents THERMODESIGNToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CheckBox12 As CheckBox
    Friend WithEvents Label198 As Label
    Friend WithEvents TextBox95 As TextBox
    Friend WithEvents Label204 As Label
    Friend WithEvents TextBox98 As TextBox
    Friend WithEvents Label210 As Label
    Friend WithEvents NondimensionalCurvesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TextBox100 As TextBox
    Friend WithEvents TextBox107 As TextBox
    Friend WithEvents TabPage12 As TabPage
    Friend WithEvents TRAINToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TabPage13 As TabPage
    Friend WithEvents Driven4 As ContextMenuStrip
    Friend WithEvents ToolStripMenuItem13 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As ToolStripMenuItem
    Friend WithEvents Driven3 As ContextMenuStrip
    Friend WithEvents ToolStripMenuItem7 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As ToolStripMenuItem
    Friend WithEvents Driven2 As ContextMenuStrip
    Friend WithEvents ToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As ToolStripMenuItem
    Friend WithEvents Driven1 As ContextMenuStrip
    Friend WithEvents INLINEDRIVETHROUGHToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BACKTOBACKDRIVETHROUGHToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents INLINEENDDRIVEToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BACKTOBACKENDDRIVEToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Driver As ContextMenuStrip
    Friend WithEvents EMOTORDOLToolStripMenuItem As ToolStripMenuItem
End Class
End Namespace
