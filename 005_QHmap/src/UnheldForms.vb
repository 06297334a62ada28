' Forms that MainForm and HistorianAnalytics open by name but that nothing in the repo holds: the
' plainest form each caller needs (VariablesForm, EditDataForm, GraphForm, HelpForm and TripleForce
' are only shown; Dealing_5_Feasible_Ranges receives the feasible-range report in txt_range_b).
Public Class VariablesForm
    Inherits Form
End Class

Public Class EditDataForm
    Inherits Form
End Class

Public Class GraphForm
    Inherits Form
End Class

Public Class HelpForm
    Inherits Form
End Class

Public Class TripleForce
    Inherits Form
End Class

Public Class Dealing_5_Feasible_Ranges
    Inherits Form

    Friend WithEvents txt_range_b As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .Dock = DockStyle.Fill}

    Public Sub New()
        Controls.Add(txt_range_b)
    End Sub
End Class
