' Builds and marks groups under the cases node of MainForm.TreeView1, keeping that tree in step
' with the rows of the Dg and GroupUnitsGrid grids. DataGridView3 cell (22, 1) is the shared
' counter. It holds the key of the highest group, each new tree node is named one above it, and
' that same number is the grid row that receives the copied values. ProcessCaseTree runs one pass
' per case type. Each pass asks PromptAndAddCase for a source group, then calls CopyColumnData for
' every further case, reusing the source row that PromptAndAddCase stored in _sourceColumn.
Imports AppText

Namespace Analysis
Module CaseTreeOperations
    ''' <summary>
    ''' _sourceColumn holds the Dg row chosen as the copy source and is read later by
    ''' CopyColumnData. _dialogCancelled is 1 after the group dialog was cancelled, until
    ''' ProcessCaseTree clears it.
    ''' </summary>
    Public _sourceColumn, _dialogCancelled As Integer

    ''' <summary>
    ''' Clears the checks on child nodes keyed "1" to Count - 1, then checks every child keyed "0"
    ''' to Count - 1 whose text equals SecondCaseType. Node "0" is never unchecked here, so any
    ''' check it already has stays. Children are looked up by key, not position, so they must be
    ''' named "0" upward without gaps.
    ''' </summary>
    Sub CheckMatchingNodes()
        For a = 1 To My.Forms.MainForm.TreeView1.Nodes(UiStrings.CasesNodeKey).Nodes.Count - 1
            My.Forms.MainForm.TreeView1.Nodes(UiStrings.CasesNodeKey).Nodes(CStr(a)).Checked = False
        Next
        For a = 0 To My.Forms.MainForm.TreeView1.Nodes(UiStrings.CasesNodeKey).Nodes.Count - 1
            If My.Forms.MainForm.TreeView1.Nodes(UiStrings.CasesNodeKey).Nodes(CStr(a)).Text = UiStrings.SecondCaseType Then
                My.Forms.MainForm.TreeView1.Nodes(UiStrings.CasesNodeKey).Nodes(CStr(a)).Checked = True
            End If
        Next
    End Sub

    ''' <summary>
    ''' Works like CheckMatchingNodes, except that nodes whose text equals either FirstCaseType or
    ''' SecondCaseType are checked.
    ''' </summary>
    Sub CheckAllMatchingNodes()
        For a = 1 To My.Forms.MainForm.TreeView1.Nodes(UiStrings.CasesNodeKey).Nodes.Count - 1
            My.Forms.MainForm.TreeView1.Nodes(UiStrings.CasesNodeKey).Nodes(CStr(a)).Checked = False
        Next
        For a = 0 To My.Forms.MainForm.TreeView1.Nodes(UiStrings.CasesNodeKey).Nodes.Count - 1
            If My.Forms.MainForm.TreeView1.Nodes(UiStrings.CasesNodeKey).Nodes(CStr(a)).Text = UiStrings.FirstCaseType Or My.Forms.MainForm.TreeView1.Nodes(UiStrings.CasesNodeKey).Nodes(CStr(a)).Text = UiStrings.SecondCaseType Then
                My.Forms.MainForm.TreeView1.Nodes(UiStrings.CasesNodeKey).Nodes(CStr(a)).Checked = True
            End If
        Next
    End Sub

    ''' <summary>
    ''' Sets RxTxx to 1 when any child keyed "0" to Count - 1 has the text FirstCaseType or
    ''' SecondCaseType, else 0. The loop does not stop at the first match, but the result is the
    ''' same.
    ''' </summary>
    Sub HasMatchingNode(ByRef RxTxx As Integer)

        RxTxx = 0
        For a = 0 To My.Forms.MainForm.TreeView1.Nodes(UiStrings.CasesNodeKey).Nodes.Count - 1
            If My.Forms.MainForm.TreeView1.Nodes(UiStrings.CasesNodeKey).Nodes(CStr(a)).Text = UiStrings.FirstCaseType Or My.Forms.MainForm.TreeView1.Nodes(UiStrings.CasesNodeKey).Nodes(CStr(a)).Text = UiStrings.SecondCaseType Then
                RxTxx = 1
            End If
        Next
    End Sub

    ''' <summary>
    ''' Adds groups of both case types. The first pass shows the group dialog, and the second reuses
    ''' the group picked there. Cancelling the dialog ends the routine before the second pass.
    ''' </summary>
    Sub ProcessCaseTree()

        Dim va As Integer
        Dim i2 As Integer

        Dim i As Integer = 0
        Dim ii, iv As Integer
        Dim typE As String = UiStrings.FirstCaseType
        ' Key of the node selected on entry, restored at the end of each pass. Name is converted
        ' implicitly to Integer, so it must be numeric.
        iv = My.Forms.MainForm.TreeView1.SelectedNode.Name

        ' Held at 1 while the tree is changed here, and set back to 0 on every exit path.
        CaldeZo.Utilities_ProcessTV.CASE_TREE_MODIFICATION = 1
        My.Forms.MainForm.Tab.SelectedIndex = 0
        ' Each case node from 1 to N_PS is selected in turn and CaseStatusTextBox is read for it.
        ' A case showing ActiveCaseText is given state 0 through SetCaseState.
        For ii = 1 To CaldeZo.Drag_Drop.N_PS
            My.Forms.MainForm.TreeView1.SelectedNode = My.Forms.MainForm.TreeView1.Nodes.Item(UiStrings.CasesNodeKey).Nodes(CStr(ii))
            If My.Forms.MainForm.CaseStatusTextBox.Text = UiStrings.ActiveCaseText Then : va = 0 : FormWorkflow.SetCaseState(va) : End If
        Next
        My.Forms.MainForm.TreeView1.SelectedNode = My.Forms.MainForm.TreeView1.Nodes.Item(UiStrings.CasesNodeKey).Nodes(CStr(1))

        ' i is 0 here, so the dialog is shown and the chosen group index comes back in i2.
        PromptAndAddCase(typE, i, i2)
        ' Cleared at once so that a later call starts with the flag at 0.
        If _dialogCancelled = 1 Then
            _dialogCancelled = 0
            CaldeZo.Utilities_ProcessTV.CASE_TREE_MODIFICATION = 0
            Exit Sub
        Else
            FormWorkflow.UpdateCaseView()
            ' PromptAndAddCase made one new group, and cases 2 to N_PS each add one more copy. For
            ' example, N_PS = 3 gives three new groups of this type, all copied from the same
            ' source row.
            If CaldeZo.Drag_Drop.N_PS > 1 Then
                For ii = 2 To CaldeZo.Drag_Drop.N_PS
                    My.Forms.MainForm.TreeView1.SelectedNode = My.Forms.MainForm.TreeView1.Nodes.Item(UiStrings.CasesNodeKey).Nodes(CStr(ii))
                    CopyColumnData()
                    FormWorkflow.UpdateCaseView()
                Next
            End If
        End If
        CaldeZo.Utilities_ProcessTV.CASE_TREE_MODIFICATION = 0
        My.Forms.MainForm.Tab.SelectedIndex = 9
        My.Forms.MainForm.TreeView1.SelectedNode = My.Forms.MainForm.TreeView1.Nodes.Item(UiStrings.CasesNodeKey).Nodes(CStr(iv))

        ' With i = 1, PromptAndAddCase skips the dialog and takes its source row from i2, which
        ' the first pass filled.
        i = 1
        typE = UiStrings.SecondCaseType
        ' Read again right after the restore, so it holds the same key as before.
        iv = My.Forms.MainForm.TreeView1.SelectedNode.Name

        CaldeZo.Utilities_ProcessTV.CASE_TREE_MODIFICATION = 1
        My.Forms.MainForm.Tab.SelectedIndex = 0
        For ii = 1 To CaldeZo.Drag_Drop.N_PS
            My.Forms.MainForm.TreeView1.SelectedNode = My.Forms.MainForm.TreeView1.Nodes.Item(UiStrings.CasesNodeKey).Nodes(CStr(ii))
            If My.Forms.MainForm.CaseStatusTextBox.Text = UiStrings.ActiveCaseText Then : va = 0 : FormWorkflow.SetCaseState(va) : End If
        Next
        My.Forms.MainForm.TreeView1.SelectedNode = My.Forms.MainForm.TreeView1.Nodes.Item(UiStrings.CasesNodeKey).Nodes(CStr(1))

        PromptAndAddCase(typE, i, i2)
        If _dialogCancelled = 1 Then
            _dialogCancelled = 0
            CaldeZo.Utilities_ProcessTV.CASE_TREE_MODIFICATION = 0
            Exit Sub
        Else
            FormWorkflow.UpdateCaseView()
            If CaldeZo.Drag_Drop.N_PS > 1 Then
                For ii = 2 To CaldeZo.Drag_Drop.N_PS
                    My.Forms.MainForm.TreeView1.SelectedNode = My.Forms.MainForm.TreeView1.Nodes.Item(UiStrings.CasesNodeKey).Nodes(CStr(ii))
                    CopyColumnData()
                    FormWorkflow.UpdateCaseView()
                Next
            End If
        End If
        CaldeZo.Utilities_ProcessTV.CASE_TREE_MODIFICATION = 0
        My.Forms.MainForm.Tab.SelectedIndex = 9
        My.Forms.MainForm.TreeView1.SelectedNode = My.Forms.MainForm.TreeView1.Nodes.Item(UiStrings.CasesNodeKey).Nodes(CStr(iv))
    End Sub

    ''' <summary>
    ''' Adds one group node named after typE in upper case, raises the counter in DataGridView3(22,
    ''' 1), and copies row zz of Dg and GroupUnitsGrid into the row with the new number. When i
    ''' &lt;= 0 the user picks the group in GroupSelectForm; otherwise zz comes from i2.
    ''' </summary>
    Sub PromptAndAddCase(ByRef typE As String, ByRef i As Integer, ByRef i2 As Integer)
        If i <= 0 Then
            ' Turns GroupSelectForm into a plain chooser by hiding its text box and both buttons.
            ' The cancel branch shows them again.
            My.Forms.GroupSelectForm.ComboBox1.Items.Clear()
            My.Forms.GroupSelectForm.Text = UiStrings.SelectGroupTitle
            My.Forms.GroupSelectForm.TextBox1.Visible = False
            My.Forms.GroupSelectForm.TextBox1.ReadOnly = False
            My.Forms.GroupSelectForm.Button1.Visible = False
            My.Forms.GroupSelectForm.Button2.Visible = False
            ' Lists the texts of the nodes keyed "0" up to the counter value, so a counter of 3
            ' gives four entries. List position equals node key, which lets the selected index
            ' serve as the source row.
            For cv_oO As Object = 1 To My.Forms.MainForm.DataGridView3.Item(22, 1).Value + 1
                My.Forms.GroupSelectForm.ComboBox1.Items.Add(My.Forms.MainForm.TreeView1.Nodes.Item(UiStrings.CasesNodeKey).Nodes(CStr(cv_oO - 1)).Text)
            Next
            My.Forms.GroupSelectForm.ComboBox1.SelectedIndex = 0
            Dim result = My.Forms.GroupSelectForm.ShowDialog()
            ' On cancel the form's usual layout is restored, _dialogCancelled is raised for
            ' ProcessCaseTree and FrameCount is set to 1. Nothing is added.
            If result = DialogResult.Cancel Then
                My.Forms.GroupSelectForm.Text = UiStrings.GroupDialogTitle
                My.Forms.GroupSelectForm.TextBox1.Visible = True
                My.Forms.GroupSelectForm.TextBox1.ReadOnly = True
                My.Forms.GroupSelectForm.Button1.Visible = True
                My.Forms.GroupSelectForm.Button2.Visible = True
                _dialogCancelled = 1
                CompressorSolver.FrameCount = 1
                Return
            End If
            ' Any other result besides OK also returns without adding anything, but leaves
            ' _dialogCancelled unchanged.
            If result <> DialogResult.OK Then
                Exit Sub
            End If
        End If
        Dim zz As Integer
        ' Only i = 0 reads the combo box. A negative i still shows the dialog, but zz is taken
        ' from i2.
        If i = 0 Then
            zz = My.Forms.GroupSelectForm.ComboBox1.SelectedIndex
            i2 = My.Forms.GroupSelectForm.ComboBox1.SelectedIndex
        Else
            zz = i2
        End If

        ' Row 1 of DataGridView3 holds the counters, so it must exist before cells (22, 1) and
        ' (23, 1) are read.
        If My.Forms.MainForm.DataGridView3.Rows.Count < 2 Then : My.Forms.MainForm.DataGridView3.Rows.Add(UiStrings.EmptyValue) : End If
        ' A non-negative number in (23, 1) is left as it is, and an empty value becomes 0.
        If IsNumeric(My.Forms.MainForm.DataGridView3.Item(23, 1).Value) AndAlso My.Forms.MainForm.DataGridView3.Item(23, 1).Value >= 0 Then
        ElseIf My.Forms.MainForm.DataGridView3.Item(23, 1).Value = UiStrings.EmptyValue Then
            My.Forms.MainForm.DataGridView3.Item(23, 1).Value = 0
        End If

        ' Find searches the whole tree for the cases key, and the first hit is used.
        Dim trnNode() As TreeNode = My.Forms.MainForm.TreeView1.Nodes.Find(UiStrings.CasesNodeKey, True)
        Dim newGroupName As String = typE
        newGroupName = StrConv(typE, VbStrConv.Uppercase)
        ' The node and the counter change only for a non-empty name. The row copy below still runs
        ' against whatever the counter then holds.
        If newGroupName <> UiStrings.EmptyValue Then
            ' The new key is one above the counter. For example, a counter of 3 gives node "4",
            ' and the counter is then raised to 4, so the node key matches the target row.
            trnNode(0).Nodes.Add(newGroupName).Name = My.Forms.MainForm.DataGridView3.Item(22, 1).Value + 1
            ' Zero and the empty value both start the counter at 1.
            If My.Forms.MainForm.DataGridView3.Item(22, 1).Value >= 1 Then     ' last group is one or more
                My.Forms.MainForm.DataGridView3.Item(22, 1).Value = My.Forms.MainForm.DataGridView3.Item(22, 1).Value + 1
            ElseIf My.Forms.MainForm.DataGridView3.Item(22, 1).Value = 0 Then    ' first group
                My.Forms.MainForm.DataGridView3.Item(22, 1).Value = 1
            ElseIf My.Forms.MainForm.DataGridView3.Item(22, 1).Value = UiStrings.EmptyValue Then    ' first group
                My.Forms.MainForm.DataGridView3.Item(22, 1).Value = 1
            End If
        End If

        ' The target row must exist before its cells are written.
        AddCaseRows()
        FormWorkflow.SaveTrendData()
        ' CopyFlagTextBox is 1 only while the cell copy runs, between the two SaveTrendData calls.
        My.Forms.MainForm.CopyFlagTextBox.Text = 1
        ' Stored for CopyColumnData, which copies from the same row.
        _sourceColumn = zz
        ' This loop and the next copy columns 0-14 and 15-35, 36 in all, in both grids.
        For col = 0 To 14
            My.Forms.MainForm.Dg.Item(col, CInt(My.Forms.MainForm.DataGridView3.Item(22, 1).Value)).Value = My.Forms.MainForm.Dg.Item(col, zz).Value
            My.Forms.MainForm.GroupUnitsGrid.Item(col, CInt(My.Forms.MainForm.DataGridView3.Item(22, 1).Value)).Value = My.Forms.MainForm.GroupUnitsGrid.Item(col, zz).Value
        Next
        For col = 1 To 21
            My.Forms.MainForm.Dg.Item(col + 14, CInt(My.Forms.MainForm.DataGridView3.Item(22, 1).Value)).Value = My.Forms.MainForm.Dg.Item(col + 14, zz).Value
            My.Forms.MainForm.GroupUnitsGrid.Item(col + 14, CInt(My.Forms.MainForm.DataGridView3.Item(22, 1).Value)).Value = My.Forms.MainForm.GroupUnitsGrid.Item(col + 14, zz).Value
        Next
        ' Selects the cases node, then its first child by position.
        My.Forms.MainForm.TreeView1.SelectedNode = My.Forms.MainForm.TreeView1.Nodes.Item(UiStrings.CasesNodeKey)
        My.Forms.MainForm.TreeView1.SelectedNode = My.Forms.MainForm.TreeView1.Nodes.Item(UiStrings.CasesNodeKey).Nodes(0)
        My.Forms.MainForm.CopyFlagTextBox.Text = 0
        FormWorkflow.SaveTrendData()

        My.Forms.GroupSelectForm.Close()

    End Sub


    ''' <summary>
    ''' Adds another copy of row _sourceColumn at the next group row, under a tree node of the same
    ''' text as the last group, keyed like PromptAndAddCase's. _sourceColumn must be set by
    ''' PromptAndAddCase first.
    ''' </summary>
    Sub CopyColumnData()
        If My.Forms.MainForm.DataGridView3.Rows.Count < 2 Then : My.Forms.MainForm.DataGridView3.Rows.Add(UiStrings.EmptyValue) : End If
        If IsNumeric(My.Forms.MainForm.DataGridView3.Item(23, 1).Value) AndAlso My.Forms.MainForm.DataGridView3.Item(23, 1).Value >= 0 Then
        ElseIf My.Forms.MainForm.DataGridView3.Item(23, 1).Value = UiStrings.EmptyValue Then
            My.Forms.MainForm.DataGridView3.Item(23, 1).Value = 0
        End If

        Dim cases As TreeNode = My.Forms.MainForm.TreeView1.Nodes.Item(UiStrings.CasesNodeKey)
        ' The new node takes the text of the node keyed by the current counter, which is the last
        ' group added. In ProcessCaseTree, every copy therefore carries the upper-cased case type,
        ' and it is keyed one above the counter.
        cases.Nodes.Add(cases.Nodes(CStr(My.Forms.MainForm.DataGridView3.Item(22, 1).Value)).Text).Name = My.Forms.MainForm.DataGridView3.Item(22, 1).Value + 1
        If My.Forms.MainForm.DataGridView3.Item(22, 1).Value >= 1 Then     ' last group is one or more
            My.Forms.MainForm.DataGridView3.Item(22, 1).Value = My.Forms.MainForm.DataGridView3.Item(22, 1).Value + 1
        ElseIf My.Forms.MainForm.DataGridView3.Item(22, 1).Value = 0 Then    ' first group
            My.Forms.MainForm.DataGridView3.Item(22, 1).Value = 1
        ElseIf My.Forms.MainForm.DataGridView3.Item(22, 1).Value = UiStrings.EmptyValue Then    ' first group
            My.Forms.MainForm.DataGridView3.Item(22, 1).Value = 1

        End If
        AddCaseRows()
        FormWorkflow.SaveTrendData()

        My.Forms.MainForm.CopyFlagTextBox.Text = 1
        ' The same 36-column copy as in PromptAndAddCase, from _sourceColumn into the row of the
        ' raised counter.
        For col = 0 To 14
            My.Forms.MainForm.Dg.Item(col, CInt(My.Forms.MainForm.DataGridView3.Item(22, 1).Value)).Value = My.Forms.MainForm.Dg.Item(col, _sourceColumn).Value
            My.Forms.MainForm.GroupUnitsGrid.Item(col, CInt(My.Forms.MainForm.DataGridView3.Item(22, 1).Value)).Value = My.Forms.MainForm.GroupUnitsGrid.Item(col, _sourceColumn).Value
        Next
        For col = 1 To 21
            My.Forms.MainForm.Dg.Item(col + 14, CInt(My.Forms.MainForm.DataGridView3.Item(22, 1).Value)).Value = My.Forms.MainForm.Dg.Item(col + 14, _sourceColumn).Value
            My.Forms.MainForm.GroupUnitsGrid.Item(col + 14, CInt(My.Forms.MainForm.DataGridView3.Item(22, 1).Value)).Value = My.Forms.MainForm.GroupUnitsGrid.Item(col + 14, _sourceColumn).Value
        Next
        My.Forms.MainForm.CopyFlagTextBox.Text = 0
        FormWorkflow.SaveTrendData()
    End Sub

    ''' <summary>Gives Dg and GroupUnitsGrid a row for every case key up to the highest, DataGridView3(22, 1).</summary>
    Sub AddCaseRows()
        ' Only Dg.Rows.Count is tested, and GroupUnitsGrid gets a row each time Dg does, so the
        ' two grids stay level only if they start level. A counter of 4 with three rows in Dg adds
        ' two rows, leaving rows 0 to 4.
        Do While My.Forms.MainForm.Dg.Rows.Count <= CInt(My.Forms.MainForm.DataGridView3.Item(22, 1).Value)
            My.Forms.MainForm.Dg.Rows.Add()
            My.Forms.MainForm.GroupUnitsGrid.Rows.Add()
        Loop
    End Sub

End Module
End Namespace
