Imports Xunit
Imports CaldeZo

Public Class ConfigurationTests

    ''' <summary>
    ''' Each choice writes one digit of the configuration code; locking joins the nine digits
    ''' into the code and counts the stages from the stage digits.
    ''' </summary>
    <Fact>
    Public Sub Lock_JoinsTheDigitsAndCountsTheStages()
        Dim f = Global.My.MyProject.Forms.Form1
        f.Show()
        Drag_Drop.reset_conf()
        Drag_Drop.add_em_dol()
        Drag_Drop.add_gb()
        Drag_Drop.add_cc1_inline_dt()
        Drag_Drop.add_cc2_inline()

        Assert.Equal(2, Drag_Drop.N_PS)
        Assert.StartsWith("121355", f.SummaryTextBox.Text)
        Assert.Equal(f.SummaryTextBox.Text, CStr(f.dtg_Config(2, 0).Value))

        Drag_Drop.add_cc1_inline()
        Assert.Equal(1, Drag_Drop.N_PS)
        f.Close()
    End Sub

End Class
