Imports System.Data.SqlClient

Namespace CaldeZo
Partial Public Class Form33
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Weights sum to 1, so the score spans 0 to 1; alpha is ignored.
    ''' </summary>
    Public Function ContrastColor(iColor As System.Drawing.Color) As System.Drawing.Color
        ' Counting the perceptive luminance - human eye favors green color... 
        If (0.299 * iColor.R + 0.587 * iColor.G + 0.114 * iColor.B) / 255 > 0.5 Then
            ' Grey 128 scores 0.502, so black; exactly 0.5 gets white.
            Return System.Drawing.Color.Black ' bright colors - black font
        Else
            Return System.Drawing.Color.White ' dark colors - white font
        End If
    End Function

End Class
End Namespace
