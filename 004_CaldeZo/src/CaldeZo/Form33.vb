Namespace CaldeZo
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form33
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Controls are WithEvents, so handlers written with Handles on these names follow the field:
    ''' assigning a new control detaches them from the old one and attaches them to the new one, and
    ''' setting the field to Nothing leaves them attached to nothing. Friend makes every control
    ''' reachable from anywhere in the assembly, not only from this form.
    ''' </summary>
    Friend WithEvents Chart1 As DataVisualization.Charting.Chart
    ''' <summary>
    ''' A ContextMenuStrip appears on right-click only after it is assigned to a control's
    ''' ContextMenuStrip property. The ToolStripMenuItem and ToolStripSeparator fields below belong
    ''' to it only once they are added to its Items collection, or to a parent item's DropDownItems.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    ''' <summary>
    ''' A ToolStripMenuItem raises Click when chosen. If CheckOnClick is True, each click also flips
    ''' its Checked state and raises CheckedChanged, so a handler can read Checked as the new state.
    ''' </summary>
    Friend WithEvents CHANGEBASISToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents REFRESHToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' TextBox.Text is always a String. Code that treats it as a number must parse it, and text
    ''' such as "abc" fails to parse, so any calculation that reads these boxes needs a path for
    ''' input that cannot be parsed.
    ''' </summary>
    Friend WithEvents TextBox1 As TextBox
    ''' <summary>
    ''' Labels only display text and take no input. Any value shown here is whatever was last
    ''' written to Text, and it stays unchanged until code writes it again.
    ''' </summary>
    Friend WithEvents Label1 As Label
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents TextBox5 As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents TextBox6 As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents TextBox8 As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents TextBox9 As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents TextBox10 As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents TextBox11 As TextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents TRACEToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Label14 As Label
    Friend WithEvents TextBox12 As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents TextBox13 As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents TextBox14 As TextBox
    Friend WithEvents Label22 As Label
    Friend WithEvents TextBox15 As TextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents TextBox16 As TextBox
    ''' <summary>
    ''' Chart2 is a separate Chart with its own ChartAreas and Series collections. Series, axes and
    ''' scaling set on Chart1 have no effect here unless code repeats them for this chart.
    ''' </summary>
    Friend WithEvents Chart2 As DataVisualization.Charting.Chart
    ''' <summary>
    ''' A TableLayoutPanel places each child in a row and column cell, and a cell holds at most one
    ''' control. Moving a control means changing its cell position, not its Location.
    ''' </summary>
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents Label21 As Label
    Friend WithEvents TableLayoutPanel4 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents Label23 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents TRENDINGToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents THERMOSOLVERToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Label39 As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents TextBox17 As TextBox
    Friend WithEvents TextBox18 As TextBox
    Friend WithEvents TextBox19 As TextBox
    ''' <summary>
    ''' A Panel groups its child controls. Hiding or disabling the panel hides or disables every
    ''' child with it, without changing each child's own Visible or Enabled setting.
    ''' </summary>
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents TextBox22 As TextBox
    Friend WithEvents TextBox21 As TextBox
    Friend WithEvents TextBox20 As TextBox
    Friend WithEvents Label45 As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents Label42 As Label
    Friend WithEvents Label48 As Label
    Friend WithEvents Label47 As Label
    Friend WithEvents Label46 As Label
    ''' <summary>
    ''' A separator draws a dividing line between menu items. Handlers written for it have nothing
    ''' to act on, so menu logic can ignore these fields.
    ''' </summary>
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    ''' <summary>
    ''' CheckedChanged fires on every change to Checked, including changes made in code. A handler
    ''' that sets another box's Checked can therefore set off that box's handler in turn.
    ''' </summary>
    Friend WithEvents CheckBox1 As CheckBox
    ''' <summary>
    ''' Button.Click fires on mouse clicks and on keyboard activation. Setting Enabled to False
    ''' stops both, which is how code can block an action while a state is not valid.
    ''' </summary>
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Label50 As Label
    Friend WithEvents Label51 As Label
    Friend WithEvents Label52 As Label
    Friend WithEvents Label53 As Label
    Friend WithEvents TextBox24 As TextBox
    Friend WithEvents TextBox23 As TextBox
    Friend WithEvents Label54 As Label
    Friend WithEvents Label55 As Label
    Friend WithEvents TextBox25 As TextBox
    Friend WithEvents Label59 As Label
    Friend WithEvents Label60 As Label
    Friend WithEvents Label61 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents TextBox26 As TextBox
    Friend WithEvents Label34 As Label
    Friend WithEvents Label49 As Label
    Friend WithEvents TextBox27 As TextBox
    Friend WithEvents Label56 As Label
    Friend WithEvents TextBox28 As TextBox
    Friend WithEvents Label57 As Label
    Friend WithEvents Label63 As Label
    Friend WithEvents Label64 As Label
    Friend WithEvents Label65 As Label
    Friend WithEvents Button6 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents Panel4 As Panel
    Friend WithEvents MOVECONTROLLINEToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents PRESSURERATIOToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents POLYTROPICHEADToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents VOLUMEFLOWToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NONDIMENSIONALFLOWToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Button8 As Button
    Friend WithEvents Button9 As Button
    Friend WithEvents Label33 As Label
    Friend WithEvents TextBox29 As TextBox
    Friend WithEvents Label35 As Label
    Friend WithEvents TextBox30 As TextBox
    Friend WithEvents Panel6 As Panel
    Friend WithEvents Button10 As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents TRENDSPLINEToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TRENDLINEToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' CheckBox2 raises its own CheckedChanged, apart from CheckBox1. Each box's state is
    ''' independent unless handlers tie them together, for example by clearing one when another is
    ''' set.
    ''' </summary>
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents TextBox31 As TextBox
    Friend WithEvents TextBox32 As TextBox
    Friend WithEvents TextBox33 As TextBox
    Friend WithEvents TextBox34 As TextBox
    Friend WithEvents Label62 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents TextBox38 As TextBox
    Friend WithEvents TextBox37 As TextBox
    Friend WithEvents TextBox36 As TextBox
    Friend WithEvents TextBox35 As TextBox
    Friend WithEvents TextBox39 As TextBox
    Friend WithEvents Label31 As Label
    Friend WithEvents CheckBox3 As CheckBox
    Friend WithEvents OPTIONFL1ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OPTIONFL2ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Label69 As Label
    Friend WithEvents TextBox40 As TextBox
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents WRITETOLOGFILEToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TextBox43 As TextBox
    Friend WithEvents TextBox42 As TextBox
    Friend WithEvents TextBox41 As TextBox
    Friend WithEvents Label70 As Label
    Friend WithEvents TextBox44 As TextBox
    Friend WithEvents Label72 As Label
    Friend WithEvents Label71 As Label
    Friend WithEvents Label73 As Label
    Friend WithEvents Label74 As Label
    Friend WithEvents TextBox45 As TextBox
    Friend WithEvents TextBox46 As TextBox
    Friend WithEvents Label75 As Label
    Friend WithEvents Panel7 As Panel
    Friend WithEvents Button12 As Button
    Friend WithEvents Button13 As Button
    Friend WithEvents TableLayoutPanel5 As TableLayoutPanel
    Friend WithEvents TextBox50 As TextBox
    Friend WithEvents Label28 As Label
    Friend WithEvents Label58 As Label
    Friend WithEvents Label67 As Label
    Friend WithEvents TableLayoutPanel7 As TableLayoutPanel
    Friend WithEvents Label4 As Label
    Friend WithEvents TableLayoutPanel6 As TableLayoutPanel
    Friend WithEvents Label66 As Label
    Friend WithEvents MONITORDEVCAPACITYToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As ToolStripSeparator
    Friend WithEvents CheckBox4 As CheckBox
    Friend WithEvents CheckBox5 As CheckBox
    Friend WithEvents CheckBox6 As CheckBox
    Friend WithEvents CheckBox7 As CheckBox
    Friend WithEvents CheckBox8 As CheckBox
    Friend WithEvents Label68 As Label
    Friend WithEvents TableLayoutPanel8 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel9 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel10 As TableLayoutPanel
    Friend WithEvents Label76 As Label
    Friend WithEvents CheckBox9 As CheckBox
    Friend WithEvents SCANONLYWSCATTERToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' A single ToolTip component serves many controls. Text is attached per control with
    ''' SetToolTip, and passing an empty string removes that control's tip.
    ''' </summary>
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents CheckBox11 As CheckBox
    Friend WithEvents CheckBox10 As CheckBox
    Friend WithEvents TableLayoutPanel11 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel12 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel13 As TableLayoutPanel
    Friend WithEvents Panel8 As Panel
    Friend WithEvents CheckBox12 As CheckBox
    Friend WithEvents POLYTROPICEFFICIENCYToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' SelectedIndex is -1 while no item is selected. For example, with three items the valid
    ''' indices are 0 to 2, and reading Items(SelectedIndex) when it is -1 throws
    ''' ArgumentOutOfRangeException. SelectedIndexChanged also fires when code changes the
    ''' selection.
    ''' </summary>
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents TableLayoutPanel14 As TableLayoutPanel
    Friend WithEvents Label77 As Label
    Friend WithEvents CheckBox13 As CheckBox
    Friend WithEvents TableLayoutPanel15 As TableLayoutPanel
    Friend WithEvents CheckBox14 As CheckBox
    Friend WithEvents ToolStripSeparator7 As ToolStripSeparator
    Friend WithEvents DISPLAYToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' Toggling a check-style menu item changes only its Checked flag. Any chart setting tied to it
    ''' changes only if a handler reads that flag and applies it.
    ''' </summary>
    Friend WithEvents AUTOSWITCHSECONDARYAXISToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TRENDLABELSToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DISPLAYPRIMARYAXISToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' Label78 is the last control field. Every field above is Nothing until it is assigned, so
    ''' reading a property on one before then throws NullReferenceException.
    ''' </summary>
    Friend WithEvents Label78 As Label

    ''' <summary>
    ''' Both limits start at 0.0, so until one is assigned they are equal and a span taken as
    ''' maximum minus minimum is zero; dividing a Double by that span gives Infinity or NaN, not an
    ''' exception.
    ''' </summary>
    Private _minimumValue As Double
    ''' <summary>
    ''' Nothing in the type keeps the maximum above the minimum, so code that assigns these fields
    ''' must preserve that order. For example, a minimum of 2.0 and a maximum of 10.0 give a span of
    ''' 8.0, and a value of 6.0 then sits at (6.0 - 2.0) / 8.0 = 0.5 of the range. If the two are
    ''' swapped, the span becomes -8.0 and the same fraction turns negative.
    ''' </summary>
    Private _maximumValue As Double
    ''' <summary>
    ''' Nullable Point: Nothing means no point is held, so test HasValue before reading Value, which
    ''' throws InvalidOperationException when empty.
    ''' </summary>
    Private _hoverPoint As Point?
End Class
End Namespace
