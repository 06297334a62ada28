Namespace Global.App.Calculation

    ' Orders the iso-line points by ascending flow for Array.Sort(keys, items, comparer).
    Public Class ItemComparer
        Implements IComparer(Of Double)

        Public Function Compare(x As Double, y As Double) As Integer Implements IComparer(Of Double).Compare
            Return x.CompareTo(y)
        End Function
    End Class

End Namespace
