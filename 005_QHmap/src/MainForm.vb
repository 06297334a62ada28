<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every Declare below uses the Windows default calling convention because none names another,
    ''' so the native exports must use it too; on 32-bit a mismatch unbalances the stack on every
    ''' call.
    ''' </summary>
    Public Declare Sub ReduceMixtureMoles Lib "ISO20765_2_rev5a.dll" Alias "molx" (ByRef mol As Double, ByRef xit As Double, ByRef XI As Double)
    ''' <summary>
    ''' m is an Integer, so it goes as the address of a 4-byte value among Double slots. The native
    ''' side must declare it as a 32-bit integer, or it reads the bytes next to it.
    ''' </summary>
    Public Declare Sub d2pdt Lib "ISO20765_2_rev5a.dll" Alias "d2pdt" (ByRef press As Double, ByRef temp As Double, ByRef m As Integer, ByRef XI As Double)
    ''' <summary>
    ''' stab_step1 has the press, temp, one Double, XI shape of the routines below. Because frx is
    ''' ByRef, the routine receives its address and can overwrite the caller's variable, so pass a
    ''' local rather than a value you still need afterwards.
    ''' </summary>
    Public Declare Sub stab_step1 Lib "ISO20765_2_rev5a.dll" Alias "stab_step1" (ByRef press As Double, ByRef temp As Double, ByRef frx As Double, ByRef XI As Double)
    ''' <summary>
    ''' The VB name and the Alias differ. Callers use CompressibilityDerivativePT, while the runtime
    ''' binds the export named in Alias. Renaming the VB side leaves the binding as it is, but
    ''' editing the Alias string changes which export is looked up.
    ''' </summary>
    Public Declare Sub CompressibilityDerivativePT Lib "ISO20765_2_rev5a.dll" Alias "dzofpt" (ByRef press As Double, ByRef temp As Double, ByRef fdl As Double, ByRef XI As Double)
    ''' <summary>
    ''' ph is passed as the address of a 4-byte Integer, not a Double. Changing its type here
    ''' changes how many bytes the routine sees at that address.
    ''' </summary>
    Public Declare Sub AdvanceTwoPhaseDensity Lib "ISO20765_2_rev5a.dll" Alias "advtpd" (ByRef press As Double, ByRef temp As Double, ByRef ph As Integer, ByRef XI As Double)
    ''' <summary>
    ''' From here through HelmholtzEnergy, each routine takes pressure, temperature, one Double
    ''' slot, then XI, in that order. A new routine of the same family can follow this shape, but
    ''' only if its export has the same argument order.
    ''' </summary>
    Public Declare Sub DensityFromPT Lib "ISO20765_2_rev5a.dll" Alias "dotpx" (ByRef press As Double, ByRef temp As Double, ByRef dens As Double, ByRef XI As Double)
    ''' <summary>
    ''' A Declare does not load its library when the form is created. The DLL and this export are
    ''' resolved on the first call, so a missing file or export shows up as an exception at that
    ''' call, not at startup.
    ''' </summary>
    Public Declare Sub CompressibilityFromPT Lib "ISO20765_2_rev5a.dll" Alias "zotpx" (ByRef press As Double, ByRef temp As Double, ByRef compr As Double, ByRef XI As Double)
    ''' <summary>
    ''' These declarations differ only in their third slot, so one can be called where another was
    ''' meant and the code still compiles. The compiler cannot tell which property a given Double
    ''' slot returns.
    ''' </summary>
    Public Declare Sub EnthalpyFromPT Lib "ISO20765_2_rev5a.dll" Alias "hotpx" (ByRef press As Double, ByRef temp As Double, ByRef entha As Double, ByRef XI As Double)
    ''' <summary>
    ''' A Declare marshals strings as Ansi by default, but every argument in this family is numeric,
    ''' so the character set setting has no effect on these calls.
    ''' </summary>
    Public Declare Sub EntropyFromPT Lib "ISO20765_2_rev5a.dll" Alias "sotpx" (ByRef press As Double, ByRef temp As Double, ByRef entro As Double, ByRef XI As Double)
    ''' <summary>
    ''' press and temp are passed ByRef as well, so the native side receives their addresses and is
    ''' able to change them. Pass copies when the original values must stay as they are after the
    ''' call.
    ''' </summary>
    Public Declare Sub IsobaricHeatCapacity Lib "ISO20765_2_rev5a.dll" Alias "cpotpx" (ByRef press As Double, ByRef temp As Double, ByRef cp As Double, ByRef XI As Double)
    ''' <summary>
    ''' The output parameter is also named cp, as on IsobaricHeatCapacity. Parameter names in a
    ''' Declare serve only VB callers using named arguments and are never seen by the native
    ''' routine.
    ''' </summary>
    Public Declare Sub IsochoricHeatCapacity Lib "ISO20765_2_rev5a.dll" Alias "cvotpx" (ByRef press As Double, ByRef temp As Double, ByRef cp As Double, ByRef XI As Double)
    ''' <summary>
    ''' Each routine in this family is declared as a Sub and has no return value, so its result is
    ''' in the third argument's variable once the call returns.
    ''' </summary>
    Public Declare Sub SpeedOfSound Lib "ISO20765_2_rev5a.dll" Alias "wotpx" (ByRef press As Double, ByRef temp As Double, ByRef sound As Double, ByRef XI As Double)
    ''' <summary>
    ''' VapourIsentropicExponent and captotpx have the same four-slot shape and differ only in the
    ''' export they bind. Because the Alias decides the binding, the VB names do not have to match
    ''' the export names.
    ''' </summary>
    Public Declare Sub VapourIsentropicExponent Lib "ISO20765_2_rev5a.dll" Alias "capvotpx" (ByRef press As Double, ByRef temp As Double, ByRef isencoefv As Double, ByRef XI As Double)
    ''' <summary>
    ''' captotpx keeps its export name as its VB name, unlike the renamed routines around it, but it
    ''' binds through its Alias in the same way.
    ''' </summary>
    Public Declare Sub captotpx Lib "ISO20765_2_rev5a.dll" Alias "captotpx" (ByRef press As Double, ByRef temp As Double, ByRef isencoeft As Double, ByRef XI As Double)
    ''' <summary>
    ''' XI is the last argument of every declaration in this family and is passed ByRef, so the
    ''' routine gets the address of whatever variable or element the caller puts in that position.
    ''' </summary>
    Public Declare Sub JouleThomsonCoefficient Lib "ISO20765_2_rev5a.dll" Alias "rjtotpx" (ByRef press As Double, ByRef temp As Double, ByRef jtcoef As Double, ByRef XI As Double)
    Public Declare Sub InternalEnergy Lib "ISO20765_2_rev5a.dll" Alias "uotpx" (ByRef press As Double, ByRef temp As Double, ByRef inten As Double, ByRef XI As Double)
    Public Declare Sub GibbsEnergy Lib "ISO20765_2_rev5a.dll" Alias "gotpx" (ByRef press As Double, ByRef temp As Double, ByRef gibbs As Double, ByRef XI As Double)
    ''' <summary>
    ''' HelmholtzEnergy ends the pressure-temperature family. The declarations after it take five,
    ''' seven or twenty-six arguments and order pressures and temperatures differently, so they
    ''' cannot be called with the pattern used above.
    ''' </summary>
    Public Declare Sub HelmholtzEnergy Lib "ISO20765_2_rev5a.dll" Alias "aotpx" (ByRef press As Double, ByRef temp As Double, ByRef a_sum As Double, ByRef XI As Double)
    ''' <summary>
    ''' TIS comes first, ahead of P1, T1 and P2. Position, not the parameter name, decides what the
    ''' routine receives in each slot.
    ''' </summary>
    Public Declare Sub isent_path Lib "ISO20765_2_rev5a.dll" Alias "isent_path" (ByRef TIS As Double, ByRef P1 As Double, ByRef T1 As Double, ByRef P2 As Double, ByRef XI As Double)
    ''' <summary>
    ''' revh3pt, h3pt and hpolt2_sd share parameter names but not their order. Here T2 comes first,
    ''' h3pt starts P1, P2, T1, T2, and hpolt2_sd starts P1, T2, T1, P2.
    ''' </summary>
    Public Declare Sub revh3pt Lib "ISO20765_2_rev5a.dll" Alias "revh3pt" (ByRef T2 As Double, ByRef P1 As Double, ByRef T1 As Double, ByRef P2 As Double, ByRef EPOL As Double, ByRef HPOL As Double, ByRef XI As Double)
    ''' <summary>
    ''' Unlike its neighbours, this order is both pressures first, then both temperatures. Check
    ''' each position when moving a call between h3pt, revh3pt and hpolt2_sd.
    ''' </summary>
    Public Declare Sub h3pt Lib "ISO20765_2_rev5a.dll" Alias "h3pt" (ByRef P1 As Double, ByRef P2 As Double, ByRef T1 As Double, ByRef T2 As Double, ByRef ETAP As Double, ByRef HPOL As Double, ByRef XI As Double)
    ''' <summary>
    ''' T2 sits second here, between P1 and T1, which differs from both revh3pt and h3pt.
    ''' </summary>
    Public Declare Sub hpolt2_sd Lib "ISO20765_2_rev5a.dll" Alias "hpolt2_sd" (ByRef P1 As Double, ByRef T2 As Double, ByRef T1 As Double, ByRef P2 As Double, ByRef ETAP As Double, ByRef HPOL As Double, ByRef XI As Double)
    ''' <summary>
    ''' fmd_delta takes 26 arguments, and the native side sees only their order and width. Each
    ''' Double is 8 bytes, and each VB Integer (FMDLOC, FMDTYPE, MODE) is 4 bytes.
    ''' </summary>
    Public Declare Sub fmd_delta Lib "FMD_INSTR.dll" Alias "fmd_delta" (ByRef FMDDP0 As Double, ByRef XI As Double, ByRef FMDTREF As Double, ByRef FMDAPE As Double, ByRef FMDAP As Double, ByRef FMDMU As Double, ByRef FMDLOC As Integer, ByRef FMDTYPE As Integer, ByRef FMDA As Double, ByRef FMDW As Double, ByRef FMDQ As Double, ByRef DPIPE As Double, ByRef DFMD As Double, ByRef FMDREG As Double, ByRef FMDREC As Double, ByRef MW As Double, ByRef FMDZ As Double, ByRef FMDK As Double, ByRef MODE As Integer, ByRef CCPS As Double, ByRef CCPD As Double, ByRef CCTS As Double, ByRef CCTD As Double, ByRef INF As Double, ByRef SUP As Double, ByRef DENS As Double)

    ''' <summary>
    ''' demo_version is Public while the fields after it are Private, so any code holding this form
    ''' instance can read or change demo_version.
    ''' </summary>
    Public demo_version As String
    ''' <summary>
    ''' LicenseKey has no initialiser, so it holds Nothing until some code assigns it. It is
    ''' Private, so only code inside MainForm can read or set it, unlike demo_version.
    ''' </summary>
    Private LicenseKey As String
    ''' <summary>
    ''' InitialStep, MaxAttempts and ErrorCount are instance Integers that start at 0. They persist
    ''' on the form between calls, so a value left by one method is still there for the next unless
    ''' something resets it.
    ''' </summary>
    Private InitialStep As Integer
    Private MaxAttempts As Integer
    Private ErrorCount As Integer
    ''' <summary>
    ''' IsReady starts as False, the Boolean default. It lives on the form instance, so it returns
    ''' to False only when a new MainForm is created or code clears it.
    ''' </summary>
    Private IsReady As Boolean
    ''' <summary>
    ''' _components is typed as IContainer and starts as Nothing. Disposing a container disposes the
    ''' components added to it, so anything that depends on that needs this field assigned first.
    ''' </summary>
    Private _components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Friend WithEvents makes each control visible to all code in the assembly and lets Handles
    ''' clauses attach to it. Assigning a different control to such a field detaches those handlers
    ''' from the old instance and attaches them to the new one.
    ''' </summary>
    Friend WithEvents CalcTotGasPercentText As System.Windows.Forms.TextBox
    Friend WithEvents Intern1Text As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Fields ending in 1 and fields ending in 2 form matching sets for the same quantities, such
    ''' as Enth1Text and Enth2Text. When adding a quantity, add it to both sets so the pairs stay
    ''' matched.
    ''' </summary>
    Friend WithEvents Enth1Text As System.Windows.Forms.TextBox
    Friend WithEvents Entrop1Text As System.Windows.Forms.TextBox
    Friend WithEvents Helm1Text As System.Windows.Forms.TextBox
    Friend WithEvents Gibbs1Text As System.Windows.Forms.TextBox
    Friend WithEvents Kv1Text As System.Windows.Forms.TextBox
    Friend WithEvents Kt1Text As System.Windows.Forms.TextBox
    Friend WithEvents JtCoef1Text As System.Windows.Forms.TextBox
    Friend WithEvents Cp1Text As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Cv1Text As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Z1Text As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Ws1Text As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Rho1Text As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    ''' <summary>
    ''' T1Text and P1Text, like every TextBox here, hold a String in Text. Feeding them to the
    ''' Double routines above needs a conversion, and that conversion follows the current culture's
    ''' decimal separator unless a culture is given.
    ''' </summary>
    Friend WithEvents T1Text As System.Windows.Forms.TextBox
    Friend WithEvents P1Text As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    ''' <summary>
    ''' Because the field is WithEvents, a Handles NormalizeGasCompBtn.Click clause attaches
    ''' automatically once the button is assigned. Without a Handles clause or an AddHandler call, a
    ''' click reaches no code.
    ''' </summary>
    Friend WithEvents NormalizeGasCompBtn As System.Windows.Forms.Button
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Rho2Text As System.Windows.Forms.TextBox
    Friend WithEvents Ws2Text As System.Windows.Forms.TextBox
    Friend WithEvents Z2Text As System.Windows.Forms.TextBox
    Friend WithEvents Cv2Text As System.Windows.Forms.TextBox
    Friend WithEvents Cp2Text As System.Windows.Forms.TextBox
    Friend WithEvents JtCoef2Text As System.Windows.Forms.TextBox
    Friend WithEvents Kt2Text As System.Windows.Forms.TextBox
    Friend WithEvents Kv2Text As System.Windows.Forms.TextBox
    Friend WithEvents Gibbs2Text As System.Windows.Forms.TextBox
    Friend WithEvents Helm2Text As System.Windows.Forms.TextBox
    Friend WithEvents Entrop2Text As System.Windows.Forms.TextBox
    Friend WithEvents Enth2Text As System.Windows.Forms.TextBox
    Friend WithEvents Intern2Text As System.Windows.Forms.TextBox
    Friend WithEvents P2Text As System.Windows.Forms.TextBox
    Friend WithEvents T2Text As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents FlowText As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents CalcDeltaHText As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents CalcEtapText As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents CalcEtaisText As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents CalcHpolText As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents CalcHisText As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents CalcPowerText As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Q2Text As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Q1Text As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each CheckBox exposes Checked as an independent Boolean. Nothing in these declarations links
    ''' the three, so if their options must exclude each other, code has to enforce that, unlike
    ''' RadioButtons sharing one container.
    ''' </summary>
    Friend WithEvents EfficiencySpecifiedCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents StabTestSpecifiedCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PropOnlySpecifiedCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents CalcToutText As System.Windows.Forms.TextBox
    Friend WithEvents CalcNormFlowText As System.Windows.Forms.TextBox
    Friend WithEvents InfFileText As System.Windows.Forms.TextBox
    Friend WithEvents CalcEnth1hpText As System.Windows.Forms.TextBox
    Friend WithEvents CalcEnth2hpText As System.Windows.Forms.TextBox
    Friend WithEvents CalcDeltaHhpText As System.Windows.Forms.TextBox
    Friend WithEvents PrjRefText As System.Windows.Forms.TextBox
    Friend WithEvents OrificeMethSpecifiedCheckBox As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' SelectDesign1, 2 and 3 each go with one of the Dsn1, Dsn2 and Dsn3 field groups below, which
    ''' repeat the same kinds of inputs per design.
    ''' </summary>
    Friend WithEvents SelectDesign1CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SelectDesign2CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SelectDesign3CheckBox As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' For each design, the adjust and shift fields come in fours, in the same order: AjustFlow100,
    ''' AjustHead100, FlowShift, HeadShift. Keep that order when adding a design so the groups stay
    ''' parallel.
    ''' </summary>
    Friend WithEvents AjustFlow100Dsn1Text As System.Windows.Forms.TextBox
    Friend WithEvents AjustHead100Dsn1Text As System.Windows.Forms.TextBox
    Friend WithEvents FlowShiftDsn1Text As System.Windows.Forms.TextBox
    Friend WithEvents HeadShiftDsn1Text As System.Windows.Forms.TextBox
    Friend WithEvents AjustFlow100Dsn2Text As System.Windows.Forms.TextBox
    Friend WithEvents AjustHead100Dsn2Text As System.Windows.Forms.TextBox
    Friend WithEvents FlowShiftDsn2Text As System.Windows.Forms.TextBox
    Friend WithEvents HeadShiftDsn2Text As System.Windows.Forms.TextBox
    Friend WithEvents AjustFlow100Dsn3Text As System.Windows.Forms.TextBox
    Friend WithEvents AjustHead100Dsn3Text As System.Windows.Forms.TextBox
    Friend WithEvents FlowShiftDsn3Text As System.Windows.Forms.TextBox
    Friend WithEvents HeadShiftDsn3Text As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A ToolStripSeparator only draws a divider. Where that divider appears depends on its
    ''' position in the owning Items collection, not on where it is declared here.
    ''' </summary>
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' ContextMenuCopyGv and ContextMenuStrip1 are two separate menus. A control shows one only
    ''' when that menu is assigned to the control's ContextMenuStrip.
    ''' </summary>
    Friend WithEvents ContextMenuCopyGv As System.Windows.Forms.ContextMenuStrip
    ''' <summary>
    ''' A ToolStripMenuItem performs no clipboard action by itself. Copy, Paste and Cut do nothing
    ''' unless Click handlers supply the work.
    ''' </summary>
    Friend WithEvents CopyMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CutMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Ratio1CpCvText As System.Windows.Forms.TextBox
    Friend WithEvents Ratio2CpCvText As System.Windows.Forms.TextBox
    Friend WithEvents HeadVsFlowArrayTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FlowValuesArrayText As System.Windows.Forms.TextBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    ''' <summary>
    ''' Declaring these items next to ContextMenuStrip1 does not place them in it. Which menu holds
    ''' an item, and in what order, depends on the Items collection it is added to.
    ''' </summary>
    Friend WithEvents ZoomMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditMasterCurveMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CursorXYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ProjectInformationMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RefreshMapMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' A TabPage appears only while it is in a TabControl's TabPages collection. Setting Visible on
    ''' a TabPage does not hide its tab, so hiding one means removing it from that collection.
    ''' </summary>
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents DeleteMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SscRiskAnalysisMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents CalcRelHumText As System.Windows.Forms.TextBox
    Friend WithEvents SweetServText As System.Windows.Forms.TextBox
    Friend WithEvents NacDomainText As System.Windows.Forms.TextBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    ''' <summary>
    ''' TableLayoutPanel places each child by row and column. To move one of the design fields,
    ''' change the cell it is assigned to, because the panel overrides its Location.
    ''' </summary>
    Friend WithEvents TableLayoutPanel8 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel13 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel12 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TauDsn3Text As System.Windows.Forms.TextBox
    Friend WithEvents EtapDsn3Text As System.Windows.Forms.TextBox
    Friend WithEvents U2Dsn3Text As System.Windows.Forms.TextBox
    Friend WithEvents RpmDsn3Text As System.Windows.Forms.TextBox
    Friend WithEvents ReEstimateEtapButton As System.Windows.Forms.Button
    Friend WithEvents Q1Dsn3Text As System.Windows.Forms.TextBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents HpDsn3Text As System.Windows.Forms.TextBox
    Friend WithEvents FiDsn3Text As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel11 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents TauDsn2Text As System.Windows.Forms.TextBox
    Friend WithEvents EtapDsn2Text As System.Windows.Forms.TextBox
    Friend WithEvents U2Dsn2Text As System.Windows.Forms.TextBox
    Friend WithEvents RpmDsn2Text As System.Windows.Forms.TextBox
    Friend WithEvents Q1Dsn2Text As System.Windows.Forms.TextBox
    Friend WithEvents FiDsn2Text As System.Windows.Forms.TextBox
    Friend WithEvents D2Dsn3Text As System.Windows.Forms.TextBox
    Friend WithEvents NimpDsn3Text As System.Windows.Forms.TextBox
    Friend WithEvents NimpDsn2Text As System.Windows.Forms.TextBox
    Friend WithEvents D2Dsn2Text As System.Windows.Forms.TextBox
    Friend WithEvents CaseDsn3Text As System.Windows.Forms.TextBox
    Friend WithEvents CaseDsn2Text As System.Windows.Forms.TextBox
    Friend WithEvents Q2Dsn3Text As System.Windows.Forms.TextBox
    Friend WithEvents Q2Dsn2Text As System.Windows.Forms.TextBox
    Friend WithEvents FrameDsn3Label As System.Windows.Forms.Label
    Friend WithEvents FrameDsn2Label As System.Windows.Forms.Label
    Friend WithEvents CaseDsn1Text As System.Windows.Forms.TextBox
    Friend WithEvents TauDsn1Text As System.Windows.Forms.TextBox
    Friend WithEvents EtapDsn1Text As System.Windows.Forms.TextBox
    Friend WithEvents U2Dsn1Text As System.Windows.Forms.TextBox
    Friend WithEvents RpmDsn1Text As System.Windows.Forms.TextBox
    Friend WithEvents Q1Dsn1Text As System.Windows.Forms.TextBox
    Friend WithEvents HpDsn1Text As System.Windows.Forms.TextBox
    Friend WithEvents FiDsn1Text As System.Windows.Forms.TextBox
    Friend WithEvents NimpDsn1Text As System.Windows.Forms.TextBox
    Friend WithEvents D2Dsn1Text As System.Windows.Forms.TextBox
    Friend WithEvents Q2Dsn1Text As System.Windows.Forms.TextBox
    Friend WithEvents FrameDsn1Label As System.Windows.Forms.Label
    ''' <summary>
    ''' The upper and lower fields come in pairs. A TextBox does not keep the lower value below the
    ''' upper one, so any such check has to happen where the text is read.
    ''' </summary>
    Friend WithEvents D2UpperText As System.Windows.Forms.TextBox
    Friend WithEvents D2LowerText As System.Windows.Forms.TextBox
    Friend WithEvents NUpperText As System.Windows.Forms.TextBox
    Friend WithEvents NLowerText As System.Windows.Forms.TextBox
    Friend WithEvents RecEtapDsn1Text As System.Windows.Forms.TextBox
    Friend WithEvents RecEtapDsn3Text As System.Windows.Forms.TextBox
    Friend WithEvents UpdateEffCheckBox As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Case1Column through Case10Column are ten text columns. A column shows only once it is added
    ''' to a grid's Columns collection, and that collection, not these fields, sets the column
    ''' order.
    ''' </summary>
    Friend WithEvents Case1Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Case2Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Case3Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Case4Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Case5Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Case6Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Case7Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Case8Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Case9Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Case10Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SpeedValuesArrayText As System.Windows.Forms.TextBox
    Friend WithEvents SettingsCheckBox As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The ten QhCase check boxes are declared out of numeric order, starting 3, 4, 2, 1. Field
    ''' order has no effect on layout or tab order, which come from the controls' own properties.
    ''' </summary>
    Friend WithEvents QhCase3CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents QhCase4CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents QhCase2CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents QhCase1CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents QhCase5CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents QhCase6CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents QhCase7CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents QhCase8CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents QhCase9CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents QhCase10CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FmdConfText As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A ToolStripMenuItem toggles Checked on click only when CheckOnClick is set. Otherwise a show
    ''' or hide option such as these has to track its own state in code.
    ''' </summary>
    Friend WithEvents ShowIsoPowerMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowIsoTemperaturesMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' AsvConfText is the last field of the class. If a field in this list is removed, every
    ''' Handles clause or reference that names it must go too, or the project stops compiling.
    ''' </summary>
    Friend WithEvents AsvConfText As System.Windows.Forms.TextBox
End Class
