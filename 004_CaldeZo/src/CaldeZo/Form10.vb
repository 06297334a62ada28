' Prints ResultsGrid as pages that each hold a band of columns, and copies the grid to the
' clipboard. StatusLabel.Text keeps the last printed column index between PrintPage calls:
' PrintPage reads and advances it, and PrintMenuItem_Click resets it to zero. Continuation pages
' repeat column 0 as a row-label strip and leave out the leading rows.
Namespace CaldeZo
Public Class Form10

    Private Sub Form10_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' The Me.Text set here is the heading that PrintPage draws on every page.
        If Form1.Label141.Text = "" Then
            Text = ""
        Else
            Text = ""
        End If
    End Sub

    Private Sub PrintJob_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintJob.PrintPage
        Dim labelRow As Integer = 0
        Dim dataRow As Integer = 0
        Dim labelWidth As Integer = 0
        Dim startRow As Integer
        Dim x As Integer = 70
        Dim y As Integer = 60
        Dim col As Integer = 0
        ' Continuation pages skip the first 6 or 11 rows, depending on whether cell (2,0) of
        ' Form1.DataGridView2 is blank.
        If CStr(Form1.DataGridView2(2, 0).Value) = "" Then
            startRow = 7
        Else
            startRow = 12
        End If
        Dim firstCol, lastCol As Integer
        x = e.MarginBounds.Left
        y = e.MarginBounds.Top
        e.HasMorePages = True
        ' Example with 12 columns: page 1 starts at index 0 (12 left) and page 2 at 4 (8 left), so
        ' more pages follow; page 3 starts at 8 with 4 left, under 6, so it is the last.
        If ResultsGrid.Columns.Count - CInt(StatusLabel.Text) < 6 Then
            e.HasMorePages = False
        End If
        ' With fewer than two columns beyond the stored index, nothing new remains, so the page
        ' ends without grid content.
        If ResultsGrid.Columns.Count - CInt(StatusLabel.Text) < 2 Then
            e.HasMorePages = False
            Exit Sub
        End If
        Dim titleFormat As New StringFormat(StringFormatFlags.LineLimit)
        Dim line As String = "" & Me.Text & ""
        titleFormat.LineAlignment = StringAlignment.Near
        titleFormat.Trimming = StringTrimming.EllipsisCharacter
        e.Graphics.DrawString(line, New Font("", 10, FontStyle.Bold), Brushes.Black, e.MarginBounds.Left, 40)
        line = "" & Form1.DataGridView2(1, 0).Value & "" & Form1.DataGridView2(0, 0).Value & ""
        e.Graphics.DrawString(line, New Font("", 7, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left, 60)
        line = "" & Form1.ComboBox38.Text & ""
        e.Graphics.DrawString(line, New Font("", 6, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left, 1050)
        line = ""
        e.Graphics.DrawString(line, New Font("", 6, FontStyle.Regular), Brushes.Black, e.MarginBounds.Left, 1060)
        Dim cellRect As Rectangle
        ' Continuation pages first draw column 0 of the kept rows as a label strip, then shift the
        ' data columns right by its width.
        If CDbl(StatusLabel.Text) <> 0 Then
            For Each row As DataGridViewRow In ResultsGrid.Rows
                labelRow += 1
                If labelRow >= startRow Then
                    Dim cell As DataGridViewCell = row.Cells(0)
                    cellRect = New Rectangle(x, y, cell.Size.Width, cell.Size.Height)
                    Dim cellFormat As New StringFormat()
                    cellFormat.LineAlignment = StringAlignment.Near
                    cellFormat.Alignment = StringAlignment.Near
                    e.Graphics.DrawRectangle(Pens.Black, cellRect)
                    If cell.Value IsNot Nothing Then
                        e.Graphics.DrawString(cell.Value.ToString(), SystemFonts.DefaultFont, Brushes.Black, cellRect, cellFormat)
                    End If
                    y += row.Height
                End If
                labelWidth = cellRect.Width
            Next
            y = e.MarginBounds.Top
            x += labelWidth
        End If
        For Each row As DataGridViewRow In ResultsGrid.Rows
            dataRow += 1
            ' The first page prints every row starting at column 0; later pages start one past the
            ' stored index, because that column ended the previous page.
            If CDbl(StatusLabel.Text) = 0 Then
                firstCol = CInt(StatusLabel.Text)
            Else
                If dataRow < startRow Then
                    Continue For
                End If
                firstCol = CInt(StatusLabel.Text) + 1
            End If
            ' The first page covers up to five columns and later pages up to four, clamped to the
            ' last column; in the example, page 3 takes columns 9 to 11.
            lastCol = CInt(StatusLabel.Text) + 4
            If lastCol >= ResultsGrid.Columns.Count Then
                lastCol = ResultsGrid.Columns.Count - 1
            End If
            For col = firstCol To lastCol
                Dim cell As DataGridViewCell = row.Cells(col)
                Dim rect As New Rectangle(x, y, cell.Size.Width, cell.Size.Height)
                Dim cellFormat As New StringFormat()
                cellFormat.LineAlignment = StringAlignment.Center
                cellFormat.Alignment = StringAlignment.Center
                If col = 0 Then
                    cellFormat.LineAlignment = StringAlignment.Near
                    cellFormat.Alignment = StringAlignment.Near
                End If
                e.Graphics.DrawRectangle(Pens.Black, rect)
                If cell.Value IsNot Nothing Then
                    e.Graphics.DrawString(cell.Value.ToString(), SystemFonts.DefaultFont, Brushes.Black, rect, cellFormat)
                End If
                x += rect.Width
            Next
            x = e.MarginBounds.Left + labelWidth
            y += row.Height
        Next
        ' This stores the last column of this page, also when no row was printed on it.
        StatusLabel.Text = CStr(Math.Min(CInt(StatusLabel.Text) + 4, ResultsGrid.Columns.Count - 1))
        x = e.MarginBounds.Left
        y = e.MarginBounds.Top
    End Sub

    Private Sub PrintMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PrintMenuItem.Click
        PrintChooser.Document = PrintJob
        If PrintChooser.ShowDialog() = DialogResult.OK Then
            PrintJob.PrinterSettings = PrintChooser.PrinterSettings
            PrintJob.Print()
        End If
        ' The reset runs even when the dialog is cancelled, so the next print starts again at the
        ' first column.
        StatusLabel.Text = CStr(0)
    End Sub

    Private Sub CopyMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CopyMenuItem.Click
        ' When no whole row is selected, the entire grid is copied; the selection is cleared
        ' afterwards in both cases.
        If ResultsGrid.SelectedRows.Count = 0 Then
            ResultsGrid.SelectAll()
        End If
        Clipboard.SetDataObject(ResultsGrid.GetClipboardContent())
        ResultsGrid.ClearSelection()
        ResultsGrid.ResumeLayout()
    End Sub
End Class
End Namespace
