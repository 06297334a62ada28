Namespace CaldeZo
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label405 As Label
    Friend WithEvents Label406 As Label
    Friend WithEvents Label407 As Label
    Friend WithEvents Label408 As Label
    Friend WithEvents Label409 As Label
    Friend WithEvents Label389 As Label
    Friend WithEvents Label390 As Label
    Friend WithEvents Label391 As Label
    Friend WithEvents Label392 As Label
    Friend WithEvents Label393 As Label
    Friend WithEvents Label394 As Label
    Friend WithEvents Label395 As Label
    Friend WithEvents Label396 As Label
    Friend WithEvents Label397 As Label
    Friend WithEvents Label398 As Label
    Friend WithEvents Label399 As Label
    Friend WithEvents THERMODESIGNSECTIONToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ImageList3 As ImageList
    Friend WithEvents ImageList2 As ImageList
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Panel5 As Panel
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Label384 As Label
    Friend WithEvents Label382 As Label
    Friend WithEvents Label385 As Label
    Friend WithEvents TextBox194 As TextBox
    Friend WithEvents TextBox193 As TextBox
    Friend WithEvents Label366 As Label
    Friend WithEvents Label365 As Label
    Friend WithEvents TabControl2 As TabControl
    Friend WithEvents Button24 As Button
    Friend WithEvents CheckBox18 As CheckBox
    Friend WithEvents DataGridView20 As DataGridView
    Friend WithEvents TextBox195 As TextBox
    Friend WithEvents Label367 As Label
    Friend WithEvents TextBox202 As TextBox
    Friend WithEvents TextBox203 As TextBox
    Friend WithEvents Label416 As Label
    Friend WithEvents Label417 As Label
    Friend WithEvents ComboBox49 As ComboBox
    Friend WithEvents Existing_Map As ContextMenuStrip
    Friend WithEvents PASTEToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents COPYToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator24 As ToolStripSeparator
    Friend WithEvents CLEARToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DELETEToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CUTToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CASE_TO_MODEL As ContextMenuStrip
    Friend WithEvents ASSIGNToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TextBox208 As TextBox
End Class
End Namespace
