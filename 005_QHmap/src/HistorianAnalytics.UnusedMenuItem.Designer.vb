Partial Class HistorianAnalytics
    Inherits System.Windows.Forms.Form

    Friend WithEvents AlternateVariableToolStripMenuItem As ToolStripMenuItem
End Class
