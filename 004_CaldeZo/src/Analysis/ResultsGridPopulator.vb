' Copies the data-entry form's two grids into the matching grids on the results form, then shows
' the results form. In the primary copy, rows whose column 5 holds the delimiter or the hidden
' marker are hidden and the remaining rows are renumbered. The secondary copy keeps every row,
' numbered from 1. Every form is reached through its My.Forms default instance.
Namespace Analysis
Module ResultsGridPopulator

    Public Sub PopulateGrids()
        'User interface design module 
        'copy manufacturing data
        My.Forms.ResultsForm.PrimaryResultsGrid.Rows.Clear()
        My.Forms.ResultsForm.SecondaryResultsGrid.Rows.Clear()
        Dim bn As Integer
        Dim t As Integer
        Dim L As Integer = -1
        Dim cnt As Integer = 0
        For i = 0 To My.Forms.DataEntryForm.PrimaryDataGrid.Rows.Count - 1
            My.Forms.ResultsForm.PrimaryResultsGrid.Rows.Add()
            My.Forms.ResultsForm.PrimaryResultsGrid(0, i).Value = i + 1
            For t = 0 To 3
                ' Target columns 1–4 take source columns 0–3, and the next loop maps columns 5–12
                ' to 5–12, so source column 4 is never copied; both grids need at least 13
                ' columns.
                My.Forms.ResultsForm.PrimaryResultsGrid(t + 1, i).Value = My.Forms.DataEntryForm.PrimaryDataGrid(t, i).Value
                If L <> -1 Then
                End If
            Next
            For t = 5 To 12
                My.Forms.ResultsForm.PrimaryResultsGrid(t - 1 + 1, i).Value = My.Forms.DataEntryForm.PrimaryDataGrid(t, i).Value
                If L <> -1 Then
                End If
            Next
            cnt = cnt + 1
            If cnt = 11 Then
                L = L * -1
                cnt = 0
            End If
            If My.Forms.DataEntryForm.PrimaryDataGrid(11, i).Value <> AppText.UiStrings.Delimiter() Then
                ' Column 11 was already copied above. Multiplying by 1 converts the late-bound
                ' value to a number, so text such as 3.5 is stored as the number 3.5, while
                ' non-numeric text raises InvalidCastException.
                My.Forms.ResultsForm.PrimaryResultsGrid(11, i).Value = My.Forms.DataEntryForm.PrimaryDataGrid(11, i).Value * 1
            End If
        Next i
        L = -1
        bn = My.Forms.ResultsForm.PrimaryResultsGrid.Rows.Count
        t = 0
        For r = 0 To bn - 1
            If My.Forms.ResultsForm.PrimaryResultsGrid(5, r).Value = AppText.UiStrings.Delimiter() Or My.Forms.ResultsForm.PrimaryResultsGrid(5, r).Value = AppText.UiStrings.HiddenMarker() Then
                My.Forms.ResultsForm.PrimaryResultsGrid.Rows(r).Visible = False
            End If
        Next

        ' Visible rows get consecutive numbers. With row 2 of rows 0–4 hidden, rows 0, 1, 3 and 4
        ' show 1–4, while the hidden row 2 keeps its earlier number 3.
        For i = 0 To bn - 1
            If My.Forms.ResultsForm.PrimaryResultsGrid.Rows(i).Visible = True Then
                t = t + 1
                My.Forms.ResultsForm.PrimaryResultsGrid(0, i).Value = t
            End If
        Next i
        For i = 0 To My.Forms.DataEntryForm.SecondaryDataGrid.Rows.Count - 1
            My.Forms.ResultsForm.SecondaryResultsGrid.Rows.Add()
            My.Forms.ResultsForm.SecondaryResultsGrid(0, i).Value = i + 1
            For t = 0 To 3
                My.Forms.ResultsForm.SecondaryResultsGrid(t + 1, i).Value = My.Forms.DataEntryForm.SecondaryDataGrid(t, i).Value
                If L <> -1 Then
                End If
            Next t
            For t = 5 To 12
                My.Forms.ResultsForm.SecondaryResultsGrid(t - 1 + 1, i).Value = My.Forms.DataEntryForm.SecondaryDataGrid(t, i).Value
                If L <> -1 Then
                End If
            Next t
            L = L * -1
            If My.Forms.DataEntryForm.SecondaryDataGrid(11, i).Value <> AppText.UiStrings.Delimiter() Then My.Forms.ResultsForm.SecondaryResultsGrid(11, i).Value = My.Forms.DataEntryForm.SecondaryDataGrid(11, i).Value * 1
        Next i
        My.Forms.ResultsForm.Show()
    End Sub
End Module
End Namespace
