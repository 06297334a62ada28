Partial Public Class HistorianAnalytics
    Inherits Form

    Public Function FindMax(ByRef vector As Array, ByRef dimension As Integer) As Double
        ' Nothing sets a Double to 0, so all-negative input returns zero.
        FindMax = Nothing
        ' Index 0 is skipped.
        For i = 1 To dimension
            If vector(i) > FindMax Then
                FindMax = vector(i)
            End If
        Next
        Return FindMax
    End Function

End Class
