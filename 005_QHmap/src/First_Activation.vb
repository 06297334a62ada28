''' <summary>
''' Two-button dialog in which Button1 closes with OK and Button2 closes with Cancel, for the caller
''' to read from ShowDialog.
''' </summary>
Public Class First_Activation

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
