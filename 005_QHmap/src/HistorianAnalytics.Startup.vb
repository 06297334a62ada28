' On form load, fills the selectors and log list, redraws the analysis chart, and points the
' directory field at the folder of the first label's file. It then colours one named chart series
' and enables the load-configuration menu item if a matching file exists in that folder.
Imports App.Calculation
Imports App.Resources

Partial Public Class HistorianAnalytics
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on the form's Load event, not on a click.
    ''' </summary>
    Private Sub OnTrainClick(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        RefreshAnalysis()

    End Sub


    Private Sub RefreshAnalysis()

        SelectedMethod = 10
        SelectorCombo1.SelectedIndex = 0
        load_logfiles()

        ' The loop never exits early, so the last matching entry ends up selected, and with no
        ' match the selection is left unchanged.
        For i = 0 To ItemList1.Items.Count - 1
            If ItemList1.Items.Item(i).ToString = ChartBuilder.SecondLabelText Then
                ItemList1.SelectedIndex = i
            End If
        Next

        UpdateAnalysisView()

        plot_chart()

        ' The search below reads this folder, so it must be set first.
        TextField21.Text = System.IO.Path.GetDirectoryName(ChartBuilder.FirstLabelText)

        ' IsUniqueName returns False only when a series with this name already exists, so indexing
        ' it by name below cannot miss.
        If Not Chart1.Series.IsUniqueName(StringTable.CachedText441()) Then

            If SelectedMethod = 10 Then

                Chart1.Series(StringTable.CachedText441()).Color = Color.Black
                Chart1.Series(StringTable.CachedText441()).LabelForeColor = Chart1.Series(StringTable.CachedText441()).Color
            Else
                Chart1.Series(StringTable.CachedText441()).Color = System.Drawing.Color.FromArgb(255, Random.Next(255), Random.Next(255), Random.Next(255))
                Chart1.Series(StringTable.CachedText441()).LabelForeColor = Chart1.Series(StringTable.CachedText441()).Color
            End If

        End If
        ' Any failure here, such as an empty or missing folder, is swallowed, leaving the menu
        ' item as it was.
        Try
            Dim txtfiles() As String = System.IO.Directory.GetFiles(TextField21.Text, StringTable.CachedText442() & ChartBuilder.MinimumStep)
            Dim k As Integer
            For k = 0 To txtfiles.Length - 1 Step 1
                If System.IO.File.Exists(txtfiles(k)) Then

                    LoadExistingNeuralNetworkConfigurationToolStripMenuItem.Enabled = True

                End If


            Next


        Catch ex As Exception

        End Try

    End Sub


End Class
