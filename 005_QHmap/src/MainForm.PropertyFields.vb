' Declares the MainForm controls as Friend WithEvents fields: thirty text boxes and one check box.
' Other parts of this partial class can read and set their Text, and bind their events with
' Handles clauses. Each field stays Nothing until a control object is assigned to it.
Partial Public Class MainForm

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Names ending in 1 form one group. The group ending in 2 repeats them and adds members such
    ''' as CP2Txt and JTCoef2Txt, which have no 1 counterpart.
    ''' </summary>
    Friend WithEvents Cv1Txt As System.Windows.Forms.TextBox
    Friend WithEvents Z1Txt As System.Windows.Forms.TextBox
    Friend WithEvents WS1Txt As System.Windows.Forms.TextBox
    Friend WithEvents Rho1Txt As System.Windows.Forms.TextBox
    Friend WithEvents T1Txt As System.Windows.Forms.TextBox
    Friend WithEvents P1Txt As System.Windows.Forms.TextBox
    Friend WithEvents Rho2Txt As System.Windows.Forms.TextBox
    Friend WithEvents WS2Txt As System.Windows.Forms.TextBox
    Friend WithEvents Z2Txt As System.Windows.Forms.TextBox
    Friend WithEvents Cv2Txt As System.Windows.Forms.TextBox
    Friend WithEvents CP2Txt As System.Windows.Forms.TextBox
    Friend WithEvents JTCoef2Txt As System.Windows.Forms.TextBox
    Friend WithEvents Kt2Txt As System.Windows.Forms.TextBox
    Friend WithEvents Kv2Txt As System.Windows.Forms.TextBox
    Friend WithEvents Gibbs2Txt As System.Windows.Forms.TextBox
    Friend WithEvents Helm2Txt As System.Windows.Forms.TextBox
    Friend WithEvents Entrop2Txt As System.Windows.Forms.TextBox
    Friend WithEvents Enth2Txt As System.Windows.Forms.TextBox
    Friend WithEvents Intern2Txt As System.Windows.Forms.TextBox
    Friend WithEvents P2Txt As System.Windows.Forms.TextBox
    Friend WithEvents T2Txt As System.Windows.Forms.TextBox
    Friend WithEvents FlowTxt As System.Windows.Forms.TextBox
    Friend WithEvents CalcDeltaHtxt As System.Windows.Forms.TextBox
    Friend WithEvents CalcEtapTxt As System.Windows.Forms.TextBox
    Friend WithEvents CalcEtaisTxt As System.Windows.Forms.TextBox
    Friend WithEvents CalcHpolTxt As System.Windows.Forms.TextBox
    Friend WithEvents CalcHisTxt As System.Windows.Forms.TextBox
    Friend WithEvents CalcPowerTxt As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Q1Txt and Q2Txt sit apart from the numbered groups above.
    ''' </summary>
    Friend WithEvents Q2Txt As System.Windows.Forms.TextBox
    Friend WithEvents Q1Txt As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This is the only non-TextBox field here.
    ''' </summary>
    Friend WithEvents EfficiencySpecifiedChkBox As System.Windows.Forms.CheckBox


End Class
