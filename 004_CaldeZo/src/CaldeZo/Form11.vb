Namespace CaldeZo
''' <summary>
''' The controls are set up in the designer file. As the group dialog of
''' CaseTreeOperations.PromptAndAddCase, Button1 closes it with OK and Button2 with Cancel; Enter
''' and Esc answer as they do, also in the group prompt, where PromptAndAddCase hides both buttons
''' (a hidden button takes no click).
''' </summary>
Public Class Form11

    Private Sub Form11_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Button1.DialogResult = DialogResult.OK
        Button2.DialogResult = DialogResult.Cancel
    End Sub

    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        If keyData = Keys.Enter Then DialogResult = DialogResult.OK : Return True
        If keyData = Keys.Escape Then DialogResult = DialogResult.Cancel : Return True
        Return MyBase.ProcessDialogKey(keyData)
    End Function

End Class
End Namespace
