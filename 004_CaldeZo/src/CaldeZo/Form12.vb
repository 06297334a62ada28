' Declares Form12 with no members or event handlers of its own.
Namespace CaldeZo
Public Class Form12

End Class
End Namespace
