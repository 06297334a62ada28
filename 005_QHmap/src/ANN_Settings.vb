' Lets the user view and edit the shared ChartBuilder settings for iterations, tolerance,
' precision and method index. On load, the form fills its fields from ChartBuilder. OK writes the
' converted values back and closes with an OK result. Cancel closes without changing anything.
Imports App.Calculation

Public Class ANN_Settings

    Private Sub OkButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkButton.Click
        ' CInt and CDbl throw on non-numeric text, so all fields are converted before any is
        ' stored, and the dialog stays open when one of them cannot be converted.
        Dim iterations As Integer
        Dim tolerance As Double
        Dim precision As Integer
        Try
            iterations = CInt(Me.IterationsTextBox.Text)
            tolerance = CDbl(Me.RmseTextBox.Text)
            precision = CInt(Me.UnitsTextBox.Text)
        Catch ex As InvalidCastException
            Exit Sub
        Catch ex As OverflowException
            Exit Sub
        End Try
        ChartBuilder.MaxIterations = iterations
        ChartBuilder.Tolerance = tolerance
        ' The combo box's selected index is stored as is, so reordering MethodComboBox items
        ' changes which value ErrorCount receives.
        ChartBuilder.ErrorCount = Me.MethodComboBox.SelectedIndex
        ChartBuilder.Precision = precision
        ' Setting DialogResult closes a modal form and gives this result to the caller of
        ' ShowDialog.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK

    End Sub

    Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub ANN_Settings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' Index 0 is the default and is replaced only when ErrorCount is not -1. A zero setting
        ' leaves its text box with whatever text it already has.
        MethodComboBox.SelectedIndex = 0
        If ChartBuilder.MaxIterations <> 0 Then
            IterationsTextBox.Text = CStr(ChartBuilder.MaxIterations)
        End If

        If ChartBuilder.Tolerance <> 0 Then
            RmseTextBox.Text = CStr(ChartBuilder.Tolerance)
        End If

        If ChartBuilder.Precision <> 0 Then
            UnitsTextBox.Text = CStr(ChartBuilder.Precision)
        End If
        If ChartBuilder.ErrorCount <> -1 Then
            MethodComboBox.SelectedIndex = ChartBuilder.ErrorCount
        End If
    End Sub
End Class
