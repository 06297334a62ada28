Namespace CaldeZo
''' <summary>
''' No event handlers here; the controls are set up in the designer file.
''' </summary>
Public Class Form11

End Class
End Namespace
