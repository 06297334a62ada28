' Edits the RpntGrid row on MainForm whose first column equals Drag_Drop.C_PS. When the form is
' shown, columns 11 to 22 of that row fill the combo boxes and text boxes. OK writes the controls
' back to the same columns, calls Analysis.Calibrator.Save_WSys_RPNT and closes. Cancel closes
' without writing anything.
Namespace CaldeZo
Public Class Form35
    Private Sub Form_Load(sender As Object, e As EventArgs) Handles Me.Shown
        Text = AppText.UiStrings.FormTitlePrefix() & Drag_Drop.C_PS
        ' Setting TopMost to true and then false brings the form to the front once without keeping
        ' it pinned above other windows.
        TopMost = True
        TopMost = False
        ' Index 0 is the default when no row matches or a combo column holds the unset marker.
        StatusComboBox.SelectedIndex = 0
        PriorityComboBox.SelectedIndex = 0
        ' Every matching row is loaded, so if several rows match, the last one's values are what
        ' the controls show.
        For i = 0 To My.Forms.MainForm.RpntGrid.Rows.Count - 1
            If My.Forms.MainForm.RpntGrid(0, i).Value = Drag_Drop.C_PS Then
                If CStr(My.Forms.MainForm.RpntGrid(11, i).Value) <> AppText.UiStrings.UnsetValue() Then
                    StatusComboBox.SelectedIndex = CInt(My.Forms.MainForm.RpntGrid(11, i).Value) - 1
                End If
                If CStr(My.Forms.MainForm.RpntGrid(12, i).Value) <> AppText.UiStrings.UnsetValue() Then
                    PriorityComboBox.SelectedIndex = My.Forms.MainForm.RpntGrid(12, i).Value - 1
                End If
                DateTextBox.Text = My.Forms.MainForm.RpntGrid(13, i).Value
                AmountTextBox.Text = My.Forms.MainForm.RpntGrid(14, i).Value
                ' The note is skipped when it holds the unset marker, unlike the plain text
                ' columns, which are copied as they are.
                If CStr(My.Forms.MainForm.RpntGrid(15, i).Value) <> AppText.UiStrings.UnsetValue() Then
                    NoteTextBox.Text = My.Forms.MainForm.RpntGrid(15, i).Value
                End If
                ReferenceTextBox.Text = My.Forms.MainForm.RpntGrid(16, i).Value
                DescriptionTextBox.Text = My.Forms.MainForm.RpntGrid(17, i).Value
                CodeTextBox.Text = My.Forms.MainForm.RpntGrid(18, i).Value
                ValueTextBox.Text = My.Forms.MainForm.RpntGrid(19, i).Value
                SecondValueTextBox.Text = My.Forms.MainForm.RpntGrid(20, i).Value
                ExtraTextBox.Text = My.Forms.MainForm.RpntGrid(21, i).Value
                FilterTextBox.Text = My.Forms.MainForm.RpntGrid(22, i).Value
            End If
        Next
    End Sub

    Private Sub Form_Unload(sender As Object, e As EventArgs) Handles OkButton.Click
        ' Writes go to every matching row, not only the one whose values were shown.
        For i = 0 To My.Forms.MainForm.RpntGrid.Rows.Count - 1
            If My.Forms.MainForm.RpntGrid(0, i).Value = Drag_Drop.C_PS Then
                My.Forms.MainForm.RpntGrid(11, i).Value = StatusComboBox.SelectedIndex + 1
                My.Forms.MainForm.RpntGrid(12, i).Value = PriorityComboBox.SelectedIndex + 1
                My.Forms.MainForm.RpntGrid(13, i).Value = DateTextBox.Text
                My.Forms.MainForm.RpntGrid(14, i).Value = AmountTextBox.Text
                My.Forms.MainForm.RpntGrid(15, i).Value = NoteTextBox.Text
                My.Forms.MainForm.RpntGrid(16, i).Value = ReferenceTextBox.Text
                My.Forms.MainForm.RpntGrid(17, i).Value = DescriptionTextBox.Text
                My.Forms.MainForm.RpntGrid(18, i).Value = CodeTextBox.Text
                My.Forms.MainForm.RpntGrid(19, i).Value = ValueTextBox.Text
                My.Forms.MainForm.RpntGrid(20, i).Value = SecondValueTextBox.Text
                My.Forms.MainForm.RpntGrid(21, i).Value = ExtraTextBox.Text
                My.Forms.MainForm.RpntGrid(22, i).Value = FilterTextBox.Text
            End If
        Next
        ' Runs after all rows are written, so the save reads the edited grid.
        Analysis.Calibrator.Save_WSys_RPNT()
        Close()
    End Sub

    Private Sub Form_Cancel(sender As Object, e As EventArgs) Handles CancelButton.Click
        Close()
    End Sub

End Class
End Namespace
