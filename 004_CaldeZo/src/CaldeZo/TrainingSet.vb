' Form whose Load handler does no work when it opens.
Namespace CaldeZo
Public Class TrainingSet

    Private Sub TrainingSet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
End Namespace
