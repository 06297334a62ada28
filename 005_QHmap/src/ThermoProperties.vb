Public Class ThermoProperties
    ''' <summary>
    ''' Values are copied once at load, so later edits in the main window show only after this form
    ''' loads again. The boxes are read-only, so these lines are their only source.
    ''' </summary>
    Private Sub Form9_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBox24.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.CpForTextBox.Text
        TextBox25.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.HForTextBox.Text
        TextBox26.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.CvForTextBox.Text
        TextBox27.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.SForTextBox.Text
        TextBox28.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.GForTextBox.Text
        TextBox29.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.AForTextBox.Text
        TextBox30.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.UoForTextBox.Text
        TextBox31.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.FoForTextBox.Text
        TextBox32.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.CpuForTextBox.Text
        TextBox33.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.GuForTextBox.Text
        TextBox34.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.SuForTextBox.Text
        TextBox35.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.SfForTextBox.Text
        TextBox36.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.SvForTextBox.Text
        ' The Hx row uses TextBox62 and TextBox61, out of sequence. A box's row comes from its
        ' TableLayoutPanel1 cell, not its number.
        TextBox62.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.HxForTextBox.Text
        ' The water column is numbered in reverse: TextBox51 is row 1 (Cp) and TextBox39 is row 13
        ' (Sv).
        TextBox51.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.CpWaterTextBox.Text
        TextBox50.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.HWaterTextBox.Text
        TextBox49.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.CvWaterTextBox.Text
        TextBox48.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.SWaterTextBox.Text
        TextBox47.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.GWaterTextBox.Text
        TextBox46.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.AWaterTextBox.Text
        TextBox45.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.UoWaterTextBox.Text
        TextBox44.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.FoWaterTextBox.Text
        TextBox43.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.CpuWaterTextBox.Text
        TextBox42.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.GuWaterTextBox.Text
        TextBox41.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.SuWaterTextBox.Text
        TextBox40.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.SfWaterTextBox.Text
        TextBox39.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.SvWaterTextBox.Text
        TextBox61.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.HxWaterTextBox.Text
    End Sub
End Class
