' Holds MainForm's lookup of a coefficient per valve type and flow direction, and two UI handlers:
' one rebuilds the chart when the antisurge valve Cv menu item is checked, the other fills two
' size text boxes from a preset choice. The form's Dispose override also lives here.
Imports App.Calculation

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Function Valve_XT(ByRef vType As Integer, ByRef vDir As Integer) As Double
        ' Each If is tested on its own, and nothing is assigned when no line matches, so the
        ' result stays at Double's default of 0. For example, type 10 with direction 0 returns 0.
        If vType = 0 Then Valve_XT = 0.75
        If vType = 1 And vDir = 0 Then Valve_XT = 0.72
        If vType = 1 And vDir = 1 Then Valve_XT = 0.55

        If vType = 2 And vDir = 0 Then Valve_XT = 0.75
        If vType = 2 And vDir = 1 Then Valve_XT = 0.7

        If vType = 3 Then Valve_XT = 0.75
        If vType = 4 Then Valve_XT = 0.75
        If vType = 5 Then Valve_XT = 0.7
        If vType = 6 Then Valve_XT = 0.75

        If vType = 7 And vDir = 0 Then Valve_XT = 0.61
        If vType = 7 And vDir = 1 Then Valve_XT = 0.4

        If vType = 8 And vDir = 0 Then Valve_XT = 0.72
        If vType = 8 And vDir = 1 Then Valve_XT = 0.65

        If vType = 9 And vDir = 0 Then Valve_XT = 0.65
        If vType = 9 And vDir = 1 Then Valve_XT = 0.6

        ' Only direction 1 is listed for type 10, and only direction 0 for type 11.
        If vType = 10 And vDir = 1 Then Valve_XT = 2.0

        If vType = 11 And vDir = 0 Then Valve_XT = 0.25

        If vType = 12 Then Valve_XT = 0.15
        If vType = 13 Then Valve_XT = 0.38
        If vType = 14 Then Valve_XT = 0.41
        If vType = 15 Then Valve_XT = 0.35

    End Function

    Private Sub ResetOnToggle(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AntisurgeValveCvToolStripMenuItem.Click
        ' The efficiency and contour-color options are switched off before the rebuild, so the Cv
        ' view is drawn alone. Unchecking the Cv item does nothing.
        If Me.GetAntisurgeValveCvToolStripMenuItem().Checked Then
            Me.GetShowEfficiencyMenuItem().Checked = False
            Me.GetShowContourColorsToolStripMenuItem().Checked = False
            Call ChartBuilder.BuildChart()
        End If
    End Sub

    Private Sub ApplyPresetSize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox12.SelectedIndexChanged
        If Me.GetComboBox12().SelectedIndex = 0 Then
            ' Integers go into Text through implicit string conversion. An index other than 0–2
            ' leaves both boxes unchanged.
            Me.GetTextBox43().Text = 150
            Me.GetTextBox42().Text = 150
        End If
        If Me.GetComboBox12().SelectedIndex = 1 Then
            Me.GetTextBox43().Text = 350
            Me.GetTextBox42().Text = 350
        End If
        If Me.GetComboBox12().SelectedIndex = 2 Then
            Me.GetTextBox43().Text = 700
            Me.GetTextBox42().Text = 700
        End If

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Finally makes the base Dispose run even if disposing the components throws.
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
