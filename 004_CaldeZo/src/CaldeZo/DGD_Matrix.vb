' Opens the CaldeZo namespace and declares DGD_Matrix, which has no members here.
Namespace CaldeZo
Public Class DGD_Matrix

End Class
End Namespace
