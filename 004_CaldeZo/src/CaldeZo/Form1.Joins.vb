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

    ''' <summary>
    ''' The case tree's menu. Add Case: the case dialog picks the case to copy, and PromptAndAddCase
    ''' adds the copy keyed one above the highest key, named after its key; its el row copies the
    ''' source's. Rename Case renames the selected case and its el row (the calculation matches
    ''' both by name). Delete Case removes a case other than the base case (key 0, which the solve
    ''' jobs select) with its rows, and the keys above it move down, so they stay 0 to the highest.
    ''' </summary>
    Private Sub OnAddCaseClick(sender As Object, e As EventArgs) Handles AddCaseToolStripMenuItem.Click
        Dim key As Integer = CInt(DataGridView3(22, 1).Value) + 1
        Dim source As Integer
        Analysis.CaseTreeOperations.PromptAndAddCase(CStr(key), 0, source)
        If Analysis.CaseTreeOperations._dialogCancelled = 1 Then Analysis.CaseTreeOperations._dialogCancelled = 0 : Return
        Dim sourceName As String = TreeView1.Nodes(AppText.UiStrings.CasesNodeKey()).Nodes(CStr(source)).Text
        Dim row As Integer = el.Rows.Add(CStr(key))
        For Each reference As DataGridViewRow In el.Rows
            If CStr(reference.Cells(0).Value) = sourceName Then
                For c = 1 To el.ColumnCount - 1 : el(c, row).Value = reference.Cells(c).Value : Next
            End If
        Next
    End Sub

    Private Sub OnRenameCaseClick(sender As Object, e As EventArgs) Handles RenameCaseToolStripMenuItem.Click
        Dim node As TreeNode = TreeView1.SelectedNode
        If node Is Nothing OrElse node.Parent IsNot TreeView1.Nodes(AppText.UiStrings.CasesNodeKey()) Then Return
        Dim name As String = InputBox(RenameCaseToolStripMenuItem.Text, , node.Text)
        If name = "" Then Return
        For Each reference As DataGridViewRow In el.Rows
            If CStr(reference.Cells(0).Value) = node.Text Then reference.Cells(0).Value = name
        Next
        node.Text = name
        TreeNodeSelected(TreeView1, EventArgs.Empty)
    End Sub

    Private Sub OnDeleteCaseClick(sender As Object, e As EventArgs) Handles DeleteCaseToolStripMenuItem.Click
        Dim cases As TreeNode = TreeView1.Nodes(AppText.UiStrings.CasesNodeKey())
        Dim node As TreeNode = TreeView1.SelectedNode
        If node Is Nothing OrElse node.Parent IsNot cases OrElse node.Name = "0" Then Return
        Dim key As Integer = CInt(node.Name)
        For Each reference In el.Rows.Cast(Of DataGridViewRow)().Where(Function(r) CStr(r.Cells(0).Value) = node.Text).ToList()
            el.Rows.Remove(reference)
        Next
        Dg.Rows.RemoveAt(key)
        GroupUnitsGrid.Rows.RemoveAt(key)
        node.Remove()
        For k = key + 1 To CInt(DataGridView3(22, 1).Value)
            cases.Nodes(CStr(k)).Name = CStr(k - 1)
        Next
        DataGridView3(22, 1).Value = CInt(DataGridView3(22, 1).Value) - 1
        TreeView1.SelectedNode = cases.Nodes("0")
    End Sub

    ''' <summary>The scheme tree's node is the current process section (Drag_Drop.C_PS): its children
    ''' are keyed by their section number (RunAllSchemeNodes selects and reselects them so); the root
    ''' is none.</summary>
    Private Sub OnSchemeNodeSelected(sender As Object, e As TreeViewEventArgs) Handles TreeView2.AfterSelect
        Analysis.FormWorkflow.SwitchSection(If(e.Node?.Parent Is Nothing, 0, CInt(e.Node.Name)))
    End Sub

End Class
End Namespace
