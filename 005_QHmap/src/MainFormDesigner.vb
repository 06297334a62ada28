Partial Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets methods handle this menu item's events through Handles clauses.
    ''' </summary>
    Friend WithEvents CursorXyMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
