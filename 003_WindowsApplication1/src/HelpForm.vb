''' <summary>
''' The help window that Form1's help button opens. Its content is not in the program's files, so
''' it is a plain, empty window.
''' </summary>
Public Class HelpForm
    Inherits System.Windows.Forms.Form

End Class
