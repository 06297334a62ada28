''' <summary>
''' Copies two parallel sets of thermodynamic result values, shown as text on the main form obtained
''' through FormFactory.MainForm, into this form's text boxes when it loads. The fields ending in 1
''' and those ending in 2 fill two separate groups of boxes. Nothing is computed here and nothing is
''' written back.
''' </summary>
Public Class ThermoProperties
    ''' <summary>
    ''' Runs on the form's Load event, so the boxes hold a snapshot taken at load time. Later
    ''' changes on the main form do not appear here unless the copy runs again.
    ''' </summary>
    Private Sub Form9_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The first set fills TextBox24 through TextBox36 in ascending order from Intern1 to Rho1.
        ' Text is copied verbatim without parsing, so an empty main-form field stays empty here.
        TextBox24.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.Intern1Txt.Text
        TextBox25.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.Enth1Txt.Text
        TextBox26.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.Entrop1Txt.Text
        TextBox27.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.Helm1Txt.Text
        TextBox28.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.Gibbs1Txt.Text
        TextBox29.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.Kv1Txt.Text
        TextBox30.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.Kt1Txt.Text
        TextBox31.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.JTCoef1Txt.Text
        TextBox32.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.CP1Txt.Text
        TextBox33.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.Cv1Txt.Text
        TextBox34.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.Z1Txt.Text
        TextBox35.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.WS1Txt.Text
        TextBox36.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.Rho1Txt.Text
        ' Q1 breaks the numeric run and goes to TextBox62.
        TextBox62.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.Q1Txt.Text
        ' The second set fills boxes in descending numbering, from Intern2 in TextBox51 down to
        ' Rho2 in TextBox39. This keeps each row aligned with its counterpart in the first set.
        TextBox51.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.Intern2Txt.Text
        TextBox50.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.Enth2Txt.Text
        TextBox49.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.Entrop2Txt.Text
        TextBox48.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.Helm2Txt.Text
        TextBox47.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.Gibbs2Txt.Text
        TextBox46.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.Kv2Txt.Text
        TextBox45.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.Kt2Txt.Text
        TextBox44.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.JTCoef2Txt.Text
        TextBox43.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.CP2Txt.Text
        TextBox42.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.Cv2Txt.Text
        TextBox41.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.Z2Txt.Text
        TextBox40.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.WS2Txt.Text
        TextBox39.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.Rho2Txt.Text
        ' Q2 goes to TextBox61, beside TextBox62 for Q1.
        TextBox61.Text = Global.App.Calculation.Forms2.FormFactory.MainForm.Q2Txt.Text
    End Sub
End Class
