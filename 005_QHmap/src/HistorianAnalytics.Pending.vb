' Members HistorianAnalytics calls that neither copy of the class holds, declared with their
' callers' signatures so the part builds. Their jobs (plot_chart and the range pick ported from
' 004's copy, reading the log files, the series set-up, training and reading the network) are
' written under the historian-analytics issue; until then these do nothing, except descend.
Partial Public Class HistorianAnalytics

    Private Sub plot_chart()
    End Sub

    Private Sub ReloadView()
    End Sub

    Private Sub UpdateAnalysisView()
    End Sub

    Private Sub timedateseparator()
    End Sub

    Private Sub Read_sampling_data(path As String, ByRef previous As Integer, ByRef count As Integer, ByRef calibrationDate As String, ByRef calibrationTime As String)
    End Sub

    Private Sub Wait()
    End Sub

    Private Sub read_ann()
    End Sub

    Private Sub remenber_dialog()
    End Sub

    Private Sub RedrawChart(ByRef mode As Integer)
    End Sub

    ' Puts the list in descending order (ListboxSorting leaves it ascending).
    Private Sub descend(list As ListBox)
        Dim items = list.Items.Cast(Of Object)().Reverse().ToArray()
        list.Items.Clear()
        list.Items.AddRange(items)
    End Sub

End Class

' The training progress step that HistorianAnalytics runs on its own thread.
Public NotInheritable Class read_Wavelet_Transform
    Public Shared Sub R()
    End Sub
End Class
