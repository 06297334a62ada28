Namespace Analysis
''' <summary>
''' Sets a fixed black-background, white-text scheme on MainForm's buttons, driven by the selection
''' in SettingsForm's theme combo box. Both forms are reached through My.Forms default instances, so
''' reading SettingsForm creates its default instance if none exists yet. A SettingsForm opened
''' separately with New is not the one consulted here. Repeated calls reassign identical values and
''' give the same result.
''' </summary>
Module DarkThemeModule

    ''' <summary>
    ''' Colours only the ten tool buttons and seven panel buttons, and only when the first theme
    ''' entry is selected. Any other selection leaves the current colours as they are.
    ''' </summary>
    Public Sub ApplyDarkTheme()
        ' Index 0 of ThemeComboBox is taken as the dark theme, so that item must stay first in the
        ' list.
        If My.Forms.SettingsForm.ThemeComboBox.SelectedIndex = 0 Then
            ' Back colours for the tool buttons come first. A button added to MainForm must be
            ' added to both its back-colour and fore-colour lists here, or it keeps its designer
            ' colours.
            My.Forms.MainForm.ToolButton1.BackColor = Color.Black
            My.Forms.MainForm.ToolButton2.BackColor = Color.Black
            My.Forms.MainForm.ToolButton3.BackColor = Color.Black
            My.Forms.MainForm.ToolButton4.BackColor = Color.Black
            My.Forms.MainForm.ToolButton5.BackColor = Color.Black
            My.Forms.MainForm.ToolButton6.BackColor = Color.Black
            My.Forms.MainForm.ToolButton7.BackColor = Color.Black
            My.Forms.MainForm.ToolButton8.BackColor = Color.Black
            My.Forms.MainForm.ToolButton9.BackColor = Color.Black
            My.Forms.MainForm.ToolButton10.BackColor = Color.Black
            ' White text pairs with the black backgrounds above; setting only one of the two would
            ' leave dark text on black.
            My.Forms.MainForm.ToolButton1.ForeColor = Color.White
            My.Forms.MainForm.ToolButton2.ForeColor = Color.White
            My.Forms.MainForm.ToolButton3.ForeColor = Color.White
            My.Forms.MainForm.ToolButton4.ForeColor = Color.White
            My.Forms.MainForm.ToolButton5.ForeColor = Color.White
            My.Forms.MainForm.ToolButton6.ForeColor = Color.White
            My.Forms.MainForm.ToolButton7.ForeColor = Color.White
            My.Forms.MainForm.ToolButton8.ForeColor = Color.White
            My.Forms.MainForm.ToolButton9.ForeColor = Color.White
            My.Forms.MainForm.ToolButton10.ForeColor = Color.White
            ' The panel buttons get the same black and white pair as the tool buttons, so both
            ' groups match.
            My.Forms.MainForm.PanelButton1.BackColor = Color.Black
            My.Forms.MainForm.PanelButton2.BackColor = Color.Black
            My.Forms.MainForm.PanelButton3.BackColor = Color.Black
            My.Forms.MainForm.PanelButton4.BackColor = Color.Black
            My.Forms.MainForm.PanelButton5.BackColor = Color.Black
            My.Forms.MainForm.PanelButton6.BackColor = Color.Black
            My.Forms.MainForm.PanelButton7.BackColor = Color.Black
            My.Forms.MainForm.PanelButton1.ForeColor = Color.White
            My.Forms.MainForm.PanelButton2.ForeColor = Color.White
            My.Forms.MainForm.PanelButton3.ForeColor = Color.White
            My.Forms.MainForm.PanelButton4.ForeColor = Color.White
            My.Forms.MainForm.PanelButton5.ForeColor = Color.White
            My.Forms.MainForm.PanelButton6.ForeColor = Color.White
            My.Forms.MainForm.PanelButton7.ForeColor = Color.White
        End If
    End Sub

End Module
End Namespace
