Imports Xunit

' The forms are Windows Forms objects of one UI: the tests run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    ''' <summary>Opens the main form as the program does: My.Forms' Form1, shown, so Load runs.</summary>
    <Fact>
    Public Sub Start_SelectsTheFirstProjectNodeAndAppliesTheThemeOfTheMenuCheck()
        ' A main form that an earlier test left open is closed, so this one starts afresh.
        For Each open In Application.OpenForms.OfType(Of CaldeZo.Form1)().ToList()
            open.Close()
        Next
        Dim f = Global.My.MyProject.Forms.Form1
        f.Show()
        Application.DoEvents()

        Assert.Same(f.ProjectTree.Nodes(AppText.UiStrings.ProjectRootKey()).Nodes("1"), f.ProjectTree.SelectedNode)
        Assert.Equal(CStr(CaldeZo.Drag_Drop.C_PS), f.SectionBox.Text)
        ' The theme menu starts unchecked: the settings dialog's first theme, the dark one.
        Assert.Equal(0, Global.My.MyProject.Forms.SettingsForm.ThemeComboBox.SelectedIndex)
        Assert.Equal(Color.Black, f.ToolButton1.BackColor)
        Assert.Equal(Color.White, f.PanelButton7.ForeColor)
        f.Close()
    End Sub

End Class
