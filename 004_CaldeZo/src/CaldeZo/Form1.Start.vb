Namespace CaldeZo
Partial Class Form1

    ''' <summary>
    ''' The start-up work that nothing called: the project tree's first node and the section box
    ''' (FormWorkflow.InitializeTree), the theme from the menu check (ApplyModeAndExport), and the
    ''' quiet update check, which shows nothing when the server cannot be reached.
    ''' </summary>
    Private Sub OnFormLoad(sender As Object, e As EventArgs) Handles MyBase.Load
        Analysis.FormWorkflow.InitializeTree()
        ApplyModeAndExport()
        CheckForUpdateQuietly()
    End Sub

End Class
End Namespace
