' Prints the text of RichTextBox1 over as many pages as it needs. The click handler copies the
' text into toprint and starts the job. Each PrintPage call draws the part that fits inside the
' margins, then cuts that part off toprint.
Namespace CaldeZo
Public Class Form7

    Private toprint As String

    Private Sub PrintDocument1_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim sf As New StringFormat()
        Dim font As Font = My.Forms.E.ToolStripMenuItem1.Font
        Dim bounds As New RectangleF(e.MarginBounds.Left, e.MarginBounds.Top, e.MarginBounds.Width, CSng(e.MarginBounds.Height))
        ' The measuring height is one font line shorter than bounds, so the measured text fits
        ' with room to spare.
        Dim size As New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - font.GetHeight(e.Graphics))
        Dim linesfit As Integer, charsfit As Integer
        Dim buffer As String
        sf.Trimming = StringTrimming.Word
        e.Graphics.MeasureString(toprint, font, size, sf, charsfit, linesfit)
        buffer = toprint.Substring(0, charsfit)
        e.Graphics.DrawString(buffer, font, Brushes.Black, bounds, sf)
        sf.Dispose()
        ' If text remains, HasMorePages makes PrintPage run again on the shortened toprint. When
        ' none remains, the job ends.
        If (charsfit < toprint.Length) Then
            toprint = toprint.Substring(charsfit)
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If
    End Sub

  
    Private Sub PrintToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        toprint = RichTextBox1.Text
        PrintDocument1.Print()
    End Sub
End Class
End Namespace
