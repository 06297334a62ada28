Namespace CaldeZo
''' <summary>
''' The controls are set up in the designer file. As the group dialog of
''' CaseTreeOperations.PromptAndAddCase, Button1 closes it with OK (Enter) and Button2 with
''' Cancel (Esc).
''' </summary>
Public Class Form11

    Private Sub Form11_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Button1.DialogResult = DialogResult.OK
        Button2.DialogResult = DialogResult.Cancel
        AcceptButton = Button1
        CancelButton = Button2
    End Sub

End Class
End Namespace
