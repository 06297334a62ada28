' Confirmation dialog for stopping a scan: its buttons set a shared flag on CompressorSolver and
' then close the form, with the stop button asking for confirmation first.
Namespace CaldeZo
Public Class StopScan

    Private Sub StopButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StopButton.Click
        Select Case MsgBox(Global.AppText.UiStrings.StopConfirmPrompt(), MsgBoxStyle.OkCancel, Global.AppText.UiStrings.AlertTitle())
            Case MsgBoxResult.Ok
                Global.Analysis.CompressorSolver.IsCalculationRunning = True
                Me.Close()
            Case MsgBoxResult.Cancel
                ' Choosing Cancel in the prompt leaves this form open and changes no flag.
                Exit Sub
        End Select
    End Sub

    Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        Global.Analysis.CompressorSolver.IsDirty = True
        Me.Close()
    End Sub
End Class
End Namespace
