Namespace CaldeZo
Partial Class Form1

    ' Nothing in the files opened the chart pages' print preview or printer dialog, or the
    ' new-project dialog (Form4, NewProjectForm, whose button runs FormWorkflow.CreateProject): the
    ' menu items named after them open them. The chart pages start at ComboBox30's first chart, as
    ' the paging comment in PrintChartPages counts them. Without an installed printer Mono shows no
    ' preview: the suite's printer stand-in (QHmap.PreviewPrintDocument) shows the pages instead.

    ''' <summary>Chart1's print preview: the one-page summary of the chart shown (PrintDocument3).</summary>
    Private Sub OnPrintPreviewClick(sender As Object, e As EventArgs) Handles PrintPreviewToolStripMenuItem.Click
        ShowPreview(PrintDocument3)
    End Sub

    ''' <summary>The map's print item: the current case's charts, two a page (PrintDocument2), previewed.</summary>
    Private Sub OnPrintMapClick(sender As Object, e As EventArgs) Handles PrintOverallQHMapToolStripMenuItem.Click
        ComboBox30.SelectedIndex = 0
        ShowPreview(PrintDocument2)
    End Sub

    Private Sub ShowPreview(document As QHmap.PreviewPrintDocument)
        If document.PrinterSettings.IsValid Then
            PrintPreviewDialog1.Document = document
            PrintPreviewDialog1.ShowDialog()
        Else
            document.Print()
        End If
    End Sub

    ''' <summary>Chart1's print item: every case's charts (PrintDocument1) on the printer the dialog picks.</summary>
    Private Sub OnPrintClick(sender As Object, e As EventArgs) Handles PrintToolStripMenuItem.Click
        ComboBox30.SelectedIndex = 0
        PrintDialog1.Document = PrintDocument1
        If PrintDialog1.ShowDialog() = DialogResult.OK Then PrintDocument1.Print()
    End Sub

    Private Sub OnNewProjectClick(sender As Object, e As EventArgs) Handles NewToolStripMenuItem.Click
        NewProjectForm.Show()
    End Sub

End Class
End Namespace
