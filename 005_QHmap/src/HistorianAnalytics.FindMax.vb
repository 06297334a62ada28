Partial Public Class HistorianAnalytics
    Inherits Form

    Public Function FindMax(ByRef vector As Array, ByRef dimension As Integer) As Double
        ' The first element seeds the maximum, so all-negative input returns its largest value.
        FindMax = vector(0)
        For i = 1 To dimension
            If vector(i) > FindMax Then
                FindMax = vector(i)
            End If
        Next
        Return FindMax
    End Function

End Class
