''' <summary>
''' Tracks ChartBuilder's progress on a 0–100 bar that a timer refreshes. Each tick shows
''' SeriesIndex as a percentage of PointOffset. The form closes once PointOffset is 1.
''' </summary>
Public Class Contour_Progress_Bar

    Private Sub Contour_Progress_Bar_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ProgressBar1.Value = 0
        ProgressBar1.Maximum = 100
        Timer1.Enabled = True
        Text = App.Calculation.ChartBuilder.StatusMessage
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        If App.Calculation.ChartBuilder.PointOffset = 1 Then
            ProgressBar1.Value = 100
            Timer1.Stop()
            Close()
            Exit Sub
        End If
        Dim total As Integer = App.Calculation.ChartBuilder.PointOffset
        ' Clamps at 100 because a Value above Maximum makes ProgressBar throw. For example,
        ' SeriesIndex 30 of 120 shows 25.
        If Math.Floor(100 * App.Calculation.ChartBuilder.SeriesIndex / total) >= 100 Then
            ProgressBar1.Value = 100
            Exit Sub
        End If
        ProgressBar1.Value = CInt(Math.Floor(100 * App.Calculation.ChartBuilder.SeriesIndex / total))
    End Sub

End Class
