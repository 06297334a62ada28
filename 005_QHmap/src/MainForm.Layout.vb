' MainForm's layout. The first commit declares MainForm's controls across its partial files but
' holds no InitializeComponent; this builds them in their plainest working form. Each control is
' named after its field, and since the form's own texts are hidden, each box is captioned with
' that name and each button, check box, tab and menu item shows it. Combo items are plain numbers
' (or the string table's placeholder where the code compares the text).
Imports System.Reflection
Imports System.Runtime.CompilerServices
Imports System.Windows.Forms.DataVisualization.Charting
Imports App.Resources
Imports App.Calculation

Partial Class MainForm

    ''' <summary>
    ''' Creates every control the code uses. ConfirmSaveAndNew and ConfirmSaveAndClear clear the
    ''' form and call this again, so it builds everything anew each time.
    ''' </summary>
    Private Sub InitializeComponent()
        _components = New System.ComponentModel.Container()
        TextBox1 = New TextBox : TextBox2 = New TextBox : TextBox3 = New TextBox : TextBox4 = New TextBox
        TextBox5 = New TextBox : TextBox6 = New TextBox : TextBox7 = New TextBox : TextBox8 = New TextBox
        TextBox9 = New TextBox : TextBox10 = New TextBox : TextBox11 = New TextBox : TextBox12 = New TextBox
        TextBox13 = New TextBox : TextBox14 = New TextBox : TextBox15 = New TextBox : TextBox16 = New TextBox
        TextBox17 = New TextBox : TextBox18 = New TextBox : TextBox19 = New TextBox : TextBox20 = New TextBox
        TextBox21 = New TextBox : InpFileTxt = New TextBox : PrjRefTxt = New TextBox : P1Txt = New TextBox
        T1Txt = New TextBox : FlowTxt = New TextBox : P2Txt = New TextBox : T2Txt = New TextBox
        EtapTxt = New TextBox : FmdConfTxt = New TextBox : CalcTotGasPercentTxt = New TextBox
        CalcMWTxt = New TextBox : Q1Txt = New TextBox : Rho1Txt = New TextBox : Z1Txt = New TextBox
        WS1Txt = New TextBox : Cv1Txt = New TextBox : CP1Txt = New TextBox : Ratio1CpCvText = New TextBox
        JTCoef1Txt = New TextBox : Kt1Txt = New TextBox : Kv1Txt = New TextBox : Gibbs1Txt = New TextBox
        Helm1Txt = New TextBox : Entrop1Txt = New TextBox : Enth1Txt = New TextBox : Intern1Txt = New TextBox
        CalcEnth1hpTxt = New TextBox : Q2Txt = New TextBox : Rho2Txt = New TextBox : Z2Txt = New TextBox
        WS2Txt = New TextBox : Cv2Txt = New TextBox : CP2Txt = New TextBox : Ratio2CpCvText = New TextBox
        JTCoef2Txt = New TextBox : Kt2Txt = New TextBox : Kv2Txt = New TextBox : Gibbs2Txt = New TextBox
        Helm2Txt = New TextBox : Entrop2Txt = New TextBox : Enth2Txt = New TextBox : Intern2Txt = New TextBox
        CalcEnth2hpTxt = New TextBox : CalcDeltaHtxt = New TextBox : CalcDeltaHhpTxt = New TextBox
        CalcEtapTxt = New TextBox : CalcEtaisTxt = New TextBox : CalcHpolTxt = New TextBox : CalcHisTxt = New TextBox
        CalcPowerTxt = New TextBox : CalcToutTxt = New TextBox : CaclMassFlowTxt = New TextBox
        CalcNormFlowTxt = New TextBox : CalcRelHumText = New TextBox : SweetServText = New TextBox
        NacDomainText = New TextBox : AjustFlow100Dsn1Txt = New TextBox : AjustHead100Dsn1Txt = New TextBox
        FlowShiftDsn1Txt = New TextBox : HeadShiftDsn1Txt = New TextBox : AjustFlow100Dsn2Txt = New TextBox
        AjustHead100Dsn2Txt = New TextBox : FlowShiftDsn2Txt = New TextBox : HeadShiftDsn2Txt = New TextBox
        AjustFlow100Dsn3Txt = New TextBox : AjustHead100Dsn3Txt = New TextBox : FlowShiftDsn3Txt = New TextBox
        HeadShiftDsn3Txt = New TextBox : CaseDsn1Txt = New TextBox : Q1Dsn1Txt = New TextBox
        Q2Dsn1Txt = New TextBox : HpDsn1Txt = New TextBox : EtapDsn1Txt = New TextBox : rpmDsn1Txt = New TextBox
        D2Dsn1Txt = New TextBox : NimpDsn1Txt = New TextBox : U2Dsn1Txt = New TextBox : FiDsn1Txt = New TextBox
        TauDsn1Txt = New TextBox : RecEtapDsn1Txt = New TextBox : CaseDsn2Txt = New TextBox : Q1Dsn2Txt = New TextBox
        Q2Dsn2Txt = New TextBox : HpDsn2Txt = New TextBox : EtapDsn2Txt = New TextBox : rpmDsn2Txt = New TextBox
        D2Dsn2Txt = New TextBox : NimpDsn2Txt = New TextBox : U2Dsn2Txt = New TextBox : FiDsn2Txt = New TextBox
        TauDsn2Txt = New TextBox : RecEtapDsn2Txt = New TextBox : CaseDsn3Txt = New TextBox
        Q1Dsn3Text = New TextBox : Q2Dsn3Txt = New TextBox : HpDsn3Text = New TextBox : EtapDsn3Text = New TextBox
        RpmDsn3Text = New TextBox : D2Dsn3Txt = New TextBox : NimpDsn3Txt = New TextBox : U2Dsn3Text = New TextBox
        FiDsn3Text = New TextBox : TauDsn3Text = New TextBox : RecEtapDsn3Txt = New TextBox : NLowerTxt = New TextBox
        NUpperTxt = New TextBox : D2LowerTxt = New TextBox : D2UpperTxt = New TextBox : EffOffset = New TextBox
        TextBox22 = New TextBox : TextBox23 = New TextBox : TextBox24 = New TextBox : TextBox25 = New TextBox
        TextBox26 = New TextBox : TextBox27 = New TextBox : TextBox28 = New TextBox : TextBox29 = New TextBox
        TextBox30 = New TextBox : TextBox31 = New TextBox : TextBox32 = New TextBox : TextBox33 = New TextBox
        TextBox34 = New TextBox : TextBox35 = New TextBox : TextBox36 = New TextBox : TextBox37 = New TextBox
        TextBox38 = New TextBox : TextBox39 = New TextBox : TextBox40 = New TextBox : TextBox41 = New TextBox
        HeadVsFlowArrayTextBox = New TextBox : FlowValuesArrayText = New TextBox : EffVsFlowArrayTxt = New TextBox
        EffVsSpeedArrayTxt = New TextBox : SpeedValuesArrayTxt = New TextBox : AsvConfTxt = New TextBox
        TextBox42 = New TextBox : TextBox43 = New TextBox : TextBox44 = New TextBox : TextBox45 = New TextBox
        TextBox46 = New TextBox : TextBox47 = New TextBox : TextBox48 = New TextBox : TextBox49 = New TextBox
        TextBox50 = New TextBox : TxtPower = New TextBox : TxtInflation = New TextBox : TxtExtra = New TextBox
        TxtInstFact = New TextBox : TxtECost = New TextBox : TxtICost = New TextBox
        QHCase1ChkBox = New CheckBox : QHCase2ChkBox = New CheckBox : QHCase3ChkBox = New CheckBox
        QHCase4ChkBox = New CheckBox : QHCase5ChkBox = New CheckBox : QHCase6ChkBox = New CheckBox
        QHCase7ChkBox = New CheckBox : QHCase8ChkBox = New CheckBox : QHCase9ChkBox = New CheckBox
        QHCase10ChkBox = New CheckBox : EfficiencySpecifiedChkBox = New CheckBox
        StabTestSpecifiedChkBox = New CheckBox : PropOnlySpecifiedChkBox = New CheckBox
        SubdivMethSpecifiedCheckBox = New CheckBox : OrificeMethSpecifiedChkBox = New CheckBox
        NaceChk = New CheckBox : SelectDesign1ChkBox = New CheckBox : SelectDesign2ChkBox = New CheckBox
        SelectDesign3ChkBox = New CheckBox : UpdateEffChkBox = New CheckBox : SettingsChkBox = New CheckBox
        CheckBox1 = New CheckBox
        PressureUnitCbox = New ComboBox : TemperatureUnitCbox = New ComboBox : FlowUnitCbox = New ComboBox
        DpUnitCbox = New ComboBox : OperatingCaseCbox = New ComboBox : Design1Cbox = New ComboBox
        Design2Cbox = New ComboBox : Design3Cbox = New ComboBox : ControlLineCbox = New ComboBox
        MatchSpeedCbox = New ComboBox : MinSpeedCbox = New ComboBox : ComboBox11 = New ComboBox
        ComboBox12 = New ComboBox : DdlDriver = New ComboBox : DdlStType = New ComboBox : DdlEmType = New ComboBox
        DdlLoad = New ComboBox : DdlCoupling = New ComboBox : ComboBox1 = New ComboBox : ComboBox2 = New ComboBox
        ComboBox3 = New ComboBox : ComboBox4 = New ComboBox : ComboBox5 = New ComboBox : ComboBox6 = New ComboBox
        ComboBox7 = New ComboBox : ComboBox8 = New ComboBox : ComboBox9 = New ComboBox : ComboBox10 = New ComboBox
        Label117 = New Label : Label57 = New Label : Label54 = New Label : Label61 = New Label
        Label55 = New Label : Label52 = New Label : Label79 = New Label : Label80 = New Label : Label81 = New Label
        FrameDsn1Lbl = New Label : FrameDsn2Lbl = New Label : FrameDsn3Lbl = New Label : Label102 = New Label
        Label103 = New Label : Label113 = New Label : Label114 = New Label : Label111 = New Label
        Label115 = New Label : Label116 = New Label : Label01 = New Label
        FileToolStripMenuItem = New ToolStripMenuItem : OpenToolStripMenuItem = New ToolStripMenuItem
        SaveToolStripMenuItem = New ToolStripMenuItem : SaveAsToolStripMenuItem = New ToolStripMenuItem
        PrintMenuItem = New ToolStripMenuItem : PrintMenuItem1 = New ToolStripMenuItem
        ExitToolStripMenuItem = New ToolStripMenuItem : OptionsToolStripMenuItem = New ToolStripMenuItem
        FlowMeteringCalculationsToolStripMenuItem = New ToolStripMenuItem
        EfficiencySpecifiedToolStripMenuItem = New ToolStripMenuItem
        StabilityTestBetaToolStripMenuItem = New ToolStripMenuItem
        PropertiesOnlyToolStripMenuItem = New ToolStripMenuItem
        SubdivisionMethodOutletTemperatureToolStripMenuItem = New ToolStripMenuItem
        MenuItem2 = New ToolStripMenuItem : StressCalcMenuItem = New ToolStripMenuItem
        CrackedGasBFWInjectionRateCalcToolStripMenuItem = New ToolStripMenuItem
        PerformancePredictorToolStripMenuItem = New ToolStripMenuItem
        SscRiskAnalysisMenuItem = New ToolStripMenuItem : UpdateToolStripMenuItem = New ToolStripMenuItem
        AboutToolStripMenuItem1 = New ToolStripMenuItem : RegisterToolStripMenuItem1 = New ToolStripMenuItem
        UpdateToolStripMenuItem1 = New ToolStripMenuItem : UpdateOnlineToolStripMenuItem = New ToolStripMenuItem
        ZoomMenuItem = New ToolStripMenuItem : EditMasterCurveMenuItem = New ToolStripMenuItem
        CursorXyMenuItem = New ToolStripMenuItem : ProjectInformationMenuItem = New ToolStripMenuItem
        NewMenuItem = New ToolStripMenuItem : RefreshMapMenuItem = New ToolStripMenuItem
        ShowEfficiencyMenuItem = New ToolStripMenuItem : ShowContourColorsToolStripMenuItem = New ToolStripMenuItem
        ShowIsoPowerMenuItem = New ToolStripMenuItem : ShowIsoTemperaturesMenuItem = New ToolStripMenuItem
        AntisurgeValveCvToolStripMenuItem = New ToolStripMenuItem : CopyMenuItem = New ToolStripMenuItem
        CutMenuItem = New ToolStripMenuItem : PasteMenuItem = New ToolStripMenuItem
        DeleteMenuItem = New ToolStripMenuItem
        ToolStripSeparator1 = New ToolStripSeparator : Separator7 = New ToolStripSeparator
        Separator6 = New ToolStripSeparator : ToolStripSeparator3 = New ToolStripSeparator
        ToolStripSeparator5 = New ToolStripSeparator : Separator8 = New ToolStripSeparator
        ToolStripSeparator9 = New ToolStripSeparator : ToolStripSeparator11 = New ToolStripSeparator
        ToolStripSeparator2 = New ToolStripSeparator
        MenuStrip1 = New MenuStrip
        ContextMenuStrip1 = New ContextMenuStrip(_components) : ContextMenuCopyGv = New ContextMenuStrip(_components)
        TreeView1 = New TreeView
        DataGridView1 = New DataGridView
        DescriptionColumn = New DataGridViewTextBoxColumn : CaseColumn1 = New DataGridViewTextBoxColumn
        CaseColumn2 = New DataGridViewTextBoxColumn : CaseColumn3 = New DataGridViewTextBoxColumn
        CaseColumn4 = New DataGridViewTextBoxColumn : CaseColumn5 = New DataGridViewTextBoxColumn
        CaseColumn6 = New DataGridViewTextBoxColumn : CaseColumn7 = New DataGridViewTextBoxColumn
        CaseColumn8 = New DataGridViewTextBoxColumn : CaseColumn9 = New DataGridViewTextBoxColumn
        CaseColumn10 = New DataGridViewTextBoxColumn
        Chart1 = New Chart
        UpdateCalcBtn = New Button : InputDVBtn = New Button : NormalizeGasCompBtn = New Button
        QHmapBtn = New Button : AdjustUpBtn = New Button : AdjustDownBtn = New Button : AdjustLeftBtn = New Button
        AdjustRightBtn = New Button : AdjustCenterBtn = New Button : InitDsn1Button = New Button
        InitDsn2Btn = New Button : InitDsn3Button = New Button : InitAllBtn = New Button
        IterateSpeedBtn = New Button : IterateDiamBtn = New Button : CheckListBtn = New Button
        TabPage1 = New TabPage : TabPage2 = New TabPage : TabPage3 = New TabPage : TabPage4 = New TabPage
        TabPage5 = New TabPage
        TabControl1 = New TabControl
        ToolTip1 = New ToolTip(_components)
        OpenFileDialog1 = New OpenFileDialog
        SaveFileDialog1 = New SaveFileDialog
        ' Grid and chart print through the printer stand-in (a preview where no printer is installed).
        PrintDocument = New PreviewPrintDocument
        Chart1.Printing.PrintDocument = New PreviewPrintDocument
        PrintDialog = New PrintDialog
        PrintPreviewDialog = New PrintPreviewDialog
        NameControls()
        ' NormalizeFractions and OnGridCellValueChanged find these by a name made from the table.
        Dim composition As TextBox() = {TextBox1, TextBox2, TextBox3, TextBox4, TextBox5, TextBox6, TextBox7, TextBox8, TextBox9, TextBox10, TextBox11, TextBox12, TextBox13, TextBox14, TextBox15, TextBox16, TextBox17, TextBox18, TextBox19, TextBox20, TextBox21}
        Dim caseBoxes As CheckBox() = {QHCase1ChkBox, QHCase2ChkBox, QHCase3ChkBox, QHCase4ChkBox, QHCase5ChkBox, QHCase6ChkBox, QHCase7ChkBox, QHCase8ChkBox, QHCase9ChkBox, QHCase10ChkBox}
        For n As Integer = 1 To 21
            composition(n - 1).Name = StringTable.CachedText583() & n
            composition(n - 1).Text = "0"
        Next

        ' Combo items: the code selects and converts by index, and reads the numeric ones as numbers.
        Fill(PressureUnitCbox, 1, 9)
        Fill(TemperatureUnitCbox, 1, 3)
        ' Units 0 to 6 convert the flow; the last one is the orifice, which switches the orifice method on.
        Fill(FlowUnitCbox, 1, 8)
        Fill(DpUnitCbox, 1, 11)
        Fill(OperatingCaseCbox, 1, 10)
        For Each designBox In {Design1Cbox, Design2Cbox, Design3Cbox}
            Fill(designBox, 1, 10)
            designBox.Items.Add(StringTable.CachedText590())
        Next
        Fill(ControlLineCbox, 0, 20)
        Fill(MatchSpeedCbox, 30, 105)
        Fill(MinSpeedCbox, 30, 100, 10)
        Fill(ComboBox11, 0, 10)
        ComboBox12.Items.AddRange({"150", "350", "700"})
        Fill(DdlDriver, 1, 4)
        Fill(DdlStType, 1, 3)
        Fill(DdlEmType, 1, 1)
        Fill(DdlLoad, 1, 1)
        Fill(DdlCoupling, 1, 1)
        For n As Integer = 1 To 10
            caseBoxes(n - 1).Name = StringTable.CachedText653() & n & StringTable.CachedText654()
            caseBoxes(n - 1).Text = CStr(OperatingCaseCbox.Items(n - 1))
        Next

        ' Menus: the main menu, the chart's and the grid's context menus.
        FileToolStripMenuItem.DropDownItems.AddRange({OpenToolStripMenuItem, SaveToolStripMenuItem, SaveAsToolStripMenuItem, ToolStripSeparator1, PrintMenuItem, PrintMenuItem1, Separator7, ExitToolStripMenuItem})
        OptionsToolStripMenuItem.DropDownItems.AddRange({FlowMeteringCalculationsToolStripMenuItem, EfficiencySpecifiedToolStripMenuItem, StabilityTestBetaToolStripMenuItem, PropertiesOnlyToolStripMenuItem, SubdivisionMethodOutletTemperatureToolStripMenuItem})
        MenuItem2.DropDownItems.AddRange({StressCalcMenuItem, Separator6, CrackedGasBFWInjectionRateCalcToolStripMenuItem, PerformancePredictorToolStripMenuItem, SscRiskAnalysisMenuItem})
        UpdateToolStripMenuItem.DropDownItems.AddRange({AboutToolStripMenuItem1, RegisterToolStripMenuItem1, UpdateToolStripMenuItem1, UpdateOnlineToolStripMenuItem})
        ' The openers that no declared item stands for: the SQL batch and the plain forms.
        MenuItem2.DropDownItems.AddRange({New ToolStripMenuItem(NameOf(OnRunQueriesClick), Nothing, AddressOf OnRunQueriesClick),
            New ToolStripMenuItem(NameOf(VariablesForm), Nothing, AddressOf ShowAdditionalWindow), New ToolStripMenuItem(NameOf(EditDataForm), Nothing, AddressOf ShowReportForm),
            New ToolStripMenuItem(NameOf(GraphForm), Nothing, AddressOf ShowGraphForm), New ToolStripMenuItem(NameOf(FormFactory.GetFormA), Nothing, AddressOf OnOpenFormAClick),
            New ToolStripMenuItem(NameOf(FormFactory.GetSecondaryForm), Nothing, AddressOf OnOpenSecondaryFormClick)})
        UpdateToolStripMenuItem.DropDownItems.AddRange({New ToolStripMenuItem(NameOf(HelpForm), Nothing, AddressOf ShowHelpForm), New ToolStripMenuItem(NameOf(TripleForce), Nothing, AddressOf OnShowHelp)})
        MenuStrip1.Items.AddRange({FileToolStripMenuItem, OptionsToolStripMenuItem, MenuItem2, UpdateToolStripMenuItem})
        ContextMenuStrip1.Items.AddRange({ZoomMenuItem, EditMasterCurveMenuItem, CursorXyMenuItem, ToolStripSeparator3, ProjectInformationMenuItem, NewMenuItem, RefreshMapMenuItem, ToolStripSeparator5, ShowEfficiencyMenuItem, Separator8, ShowContourColorsToolStripMenuItem, ToolStripSeparator9, ShowIsoPowerMenuItem, ShowIsoTemperaturesMenuItem, ToolStripSeparator11, AntisurgeValveCvToolStripMenuItem})
        ContextMenuCopyGv.Items.AddRange({CopyMenuItem, CutMenuItem, PasteMenuItem, ToolStripSeparator2, DeleteMenuItem})
        ' The handlers read Checked after a click, so these items tick themselves.
        For Each item In {EfficiencySpecifiedToolStripMenuItem, StabilityTestBetaToolStripMenuItem, PropertiesOnlyToolStripMenuItem, SubdivisionMethodOutletTemperatureToolStripMenuItem, ZoomMenuItem, CursorXyMenuItem, ShowEfficiencyMenuItem, ShowContourColorsToolStripMenuItem, ShowIsoPowerMenuItem, ShowIsoTemperaturesMenuItem, AntisurgeValveCvToolStripMenuItem}
            item.CheckOnClick = True
        Next

        ' Tree: node 0 and its child open tab 0, node 1 (tab 1) holds the ten cases, then tabs 2 to 4
        ' and the five detail forms.
        TreeView1.Dock = DockStyle.Fill
        TreeView1.Nodes.Add(StringTable.CachedText641(), StringTable.CachedText641()).Nodes.Add(StringTable.CachedText642(), StringTable.CachedText642())
        Dim cases As TreeNode = TreeView1.Nodes.Add(StringTable.CachedText643(), StringTable.CachedText643())
        For n As Integer = 1 To 10
            cases.Nodes.Add(If(n < 10, StringTable.CachedText643() & n, StringTable.CachedText652()), CStr(OperatingCaseCbox.Items(n - 1)))
        Next
        For Each key In {StringTable.CachedText644(), StringTable.CachedText645(), StringTable.CachedText646(), StringTable.CachedText647(), StringTable.CachedText648(), StringTable.CachedText649(), StringTable.CachedText650(), StringTable.CachedText651()}
            TreeView1.Nodes.Add(key, key)
        Next

        ' Grid: the labels column and one column per case; the 37 rows are added by AddGridRows.
        DataGridView1.Columns.AddRange({DescriptionColumn, CaseColumn1, CaseColumn2, CaseColumn3, CaseColumn4, CaseColumn5, CaseColumn6, CaseColumn7, CaseColumn8, CaseColumn9, CaseColumn10})
        For c As Integer = 0 To 10
            DataGridView1.Columns(c).HeaderText = If(c = 0, "", CStr(OperatingCaseCbox.Items(c - 1)))
            DataGridView1.Columns(c).SortMode = DataGridViewColumnSortMode.NotSortable
        Next
        DataGridView1.AllowUserToAddRows = False
        DataGridView1.AllowUserToDeleteRows = False
        DataGridView1.Dock = DockStyle.Fill
        DataGridView1.ContextMenuStrip = ContextMenuCopyGv

        Chart1.ChartAreas.Add(New ChartArea())
        Chart1.Dock = DockStyle.Fill
        Chart1.ContextMenuStrip = ContextMenuStrip1

        ' Tab 0: the operating point on the left, the map and its settings on the right.
        Dim inputs As FlowLayoutPanel = Flow(
            Table(OperatingCaseCbox, Label117, Label57, InpFileTxt, PrjRefTxt, PressureUnitCbox, TemperatureUnitCbox, New Control() {FlowUnitCbox, DpUnitCbox},
                  P1Txt, T1Txt, FlowTxt, P2Txt, T2Txt, EtapTxt, FmdConfTxt, EfficiencySpecifiedChkBox, StabTestSpecifiedChkBox, PropOnlySpecifiedChkBox,
                  SubdivMethSpecifiedCheckBox, OrificeMethSpecifiedChkBox, InputDVBtn),
            Table(composition.Cast(Of Object).Concat({CalcTotGasPercentTxt, CalcMWTxt, NormalizeGasCompBtn}).ToArray()),
            Table(Q1Txt, Rho1Txt, Z1Txt, WS1Txt, Cv1Txt, CP1Txt, Ratio1CpCvText, JTCoef1Txt, Kt1Txt, Kv1Txt, Gibbs1Txt, Helm1Txt, Entrop1Txt, Enth1Txt, Intern1Txt, CalcEnth1hpTxt),
            Table(Q2Txt, Rho2Txt, Z2Txt, WS2Txt, Cv2Txt, CP2Txt, Ratio2CpCvText, JTCoef2Txt, Kt2Txt, Kv2Txt, Gibbs2Txt, Helm2Txt, Entrop2Txt, Enth2Txt, Intern2Txt, CalcEnth2hpTxt),
            Table(CalcDeltaHtxt, CalcDeltaHhpTxt, CalcEtapTxt, CalcEtaisTxt, CalcHpolTxt, CalcHisTxt, CalcPowerTxt, New Control() {Label54, CalcToutTxt},
                  New Control() {Label61, CaclMassFlowTxt}, New Control() {Label55, CalcNormFlowTxt}, NaceChk, New Control() {Label52},
                  New Control() {Label79, CalcRelHumText}, New Control() {Label80, SweetServText}, New Control() {Label81, NacDomainText}))
        Dim mapSettings As FlowLayoutPanel = Flow(
            Table(Across(Design1Cbox, Design2Cbox, Design3Cbox), Across(SelectDesign1ChkBox, SelectDesign2ChkBox, SelectDesign3ChkBox),
                  Across(AjustFlow100Dsn1Txt, AjustFlow100Dsn2Txt, AjustFlow100Dsn3Txt), Across(AjustHead100Dsn1Txt, AjustHead100Dsn2Txt, AjustHead100Dsn3Txt),
                  Across(FlowShiftDsn1Txt, FlowShiftDsn2Txt, FlowShiftDsn3Txt), Across(HeadShiftDsn1Txt, HeadShiftDsn2Txt, HeadShiftDsn3Txt)),
            Table(ControlLineCbox, MatchSpeedCbox, MinSpeedCbox, ComboBox11, QHmapBtn),
            Table(New Control() {Nothing, AdjustUpBtn}, New Control() {AdjustLeftBtn, AdjustCenterBtn, AdjustRightBtn}, New Control() {Nothing, AdjustDownBtn}),
            Table(New Object() {caseBoxes}))
        mapSettings.Dock = DockStyle.Top
        mapSettings.AutoSize = True
        mapSettings.AutoScroll = False
        Dim map As New Panel With {.Dock = DockStyle.Fill}
        map.Controls.Add(Chart1)
        map.Controls.Add(mapSettings)
        Dim page0 As New TableLayoutPanel With {.Dock = DockStyle.Fill, .ColumnCount = 2}
        page0.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 40))
        page0.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 60))
        page0.RowStyles.Add(New RowStyle(SizeType.Percent, 100))
        page0.Controls.Add(inputs, 0, 0)
        page0.Controls.Add(map, 1, 0)
        TabPage1.Controls.Add(page0)

        ' Tab 1: the operating-case grid.
        TabPage2.Controls.Add(DataGridView1)

        ' Tab 2: stage and frame sizing, one column per design.
        TabPage3.Controls.Add(Flow(
            Table(Across(InitDsn1Button, InitDsn2Btn, InitDsn3Button), Across(CaseDsn1Txt, CaseDsn2Txt, CaseDsn3Txt), Across(Q1Dsn1Txt, Q1Dsn2Txt, Q1Dsn3Text),
                  Across(Q2Dsn1Txt, Q2Dsn2Txt, Q2Dsn3Txt), Across(HpDsn1Txt, HpDsn2Txt, HpDsn3Text), Across(EtapDsn1Txt, EtapDsn2Txt, EtapDsn3Text),
                  Across(rpmDsn1Txt, rpmDsn2Txt, RpmDsn3Text), Across(D2Dsn1Txt, D2Dsn2Txt, D2Dsn3Txt), Across(NimpDsn1Txt, NimpDsn2Txt, NimpDsn3Txt),
                  Across(U2Dsn1Txt, U2Dsn2Txt, U2Dsn3Text), Across(FiDsn1Txt, FiDsn2Txt, FiDsn3Text), Across(TauDsn1Txt, TauDsn2Txt, TauDsn3Text),
                  Across(RecEtapDsn1Txt, RecEtapDsn2Txt, RecEtapDsn3Txt), Across(FrameDsn1Lbl, FrameDsn2Lbl, FrameDsn3Lbl)),
            Table(InitAllBtn, IterateSpeedBtn, IterateDiamBtn, UpdateEffChkBox, CheckListBtn, SettingsChkBox, New Control() {Label102, NLowerTxt}, New Control() {Label103, NUpperTxt},
                  New Control() {Label113, D2LowerTxt}, New Control() {Label114, D2UpperTxt}, New Control() {Label111, EffOffset}, New Control() {Label115}, New Control() {Label116})))

        ' Tab 3: map settings: the ten efficiency bands (colour, lower and upper limit), the grid and
        ' overlay settings, the curve arrays and the antisurge-valve data.
        Dim colours As ComboBox() = {ComboBox1, ComboBox2, ComboBox3, ComboBox4, ComboBox5, ComboBox6, ComboBox7, ComboBox8, ComboBox9, ComboBox10}
        Dim limits As TextBox() = {TextBox22, TextBox23, TextBox24, TextBox25, TextBox26, TextBox27, TextBox28, TextBox29, TextBox30, TextBox31, TextBox32, TextBox33, TextBox34, TextBox35, TextBox36, TextBox37, TextBox38, TextBox39, TextBox40, TextBox41}
        Dim bands(9) As Object
        For n As Integer = 0 To 9
            limits(2 * n).Text = CStr(50 + 5 * n)
            limits(2 * n + 1).Text = CStr(55 + 5 * n)
            bands(n) = Across(colours(n), limits(2 * n), limits(2 * n + 1))
        Next
        For Each box In {HeadVsFlowArrayTextBox, FlowValuesArrayText, EffVsFlowArrayTxt, EffVsSpeedArrayTxt, SpeedValuesArrayTxt, AsvConfTxt, FmdConfTxt}
            box.Width = 400
        Next
        TabPage4.Controls.Add(Flow(Table(bands),
            Table(ComboBox12, TextBox42, TextBox43, TextBox44, TextBox45, TextBox46, TextBox47, TextBox48, TextBox49, TextBox50, CheckBox1),
            Table(HeadVsFlowArrayTextBox, FlowValuesArrayText, EffVsFlowArrayTxt, EffVsSpeedArrayTxt, SpeedValuesArrayTxt, AsvConfTxt)))

        ' Tab 4: cost estimate.
        TabPage5.Controls.Add(Flow(Table(TxtPower, DdlDriver, DdlStType, New Control() {Label01, DdlEmType}, DdlLoad, DdlCoupling, TxtInflation, TxtExtra, TxtInstFact, TxtECost, TxtICost)))

        TabControl1.TabPages.AddRange({TabPage1, TabPage2, TabPage3, TabPage4, TabPage5})
        TabControl1.Dock = DockStyle.Fill
        MenuStrip1.Dock = DockStyle.Top

        ' Start values: efficiency given (T2 then comes from it), design 1 picked for tuning, factor 1
        ' on every design curve, the sizing limits as multipliers around the estimate, the coarsest
        ' map grid, and the rows and boxes the code shows only on demand hidden.
        EfficiencySpecifiedChkBox.Checked = True
        EfficiencySpecifiedToolStripMenuItem.Checked = True
        T2Txt.Enabled = False
        T2Txt.Text = "0"
        SelectDesign1ChkBox.Checked = True
        For Each box In {AjustFlow100Dsn1Txt, AjustHead100Dsn1Txt, AjustFlow100Dsn2Txt, AjustHead100Dsn2Txt, AjustFlow100Dsn3Txt, AjustHead100Dsn3Txt}
            box.Text = StringTable.DefaultAdjustValue()
        Next
        NLowerTxt.Text = "0.9"
        NUpperTxt.Text = "1.1"
        D2LowerTxt.Text = "0.9"
        D2UpperTxt.Text = "1.1"
        EffOffset.Text = "0"
        TextBox42.Text = "150"
        TextBox43.Text = "150"
        TextBox44.Text = "1"
        TextBox45.Text = "100"
        TextBox46.Text = "5"
        TextBox47.Text = "10"
        TextBox48.Text = "0.5"
        TextBox49.Text = "5"
        TextBox50.Text = "10"
        InpFileTxt.Text = StringTable.DefaultText()
        For Each hidden As Control In {Label52, Label79, Label80, Label81, CalcRelHumText, SweetServText, NacDomainText, Label61, CaclMassFlowTxt, DpUnitCbox, DdlEmType, Label01,
                                       Label102, Label103, Label111, Label113, Label114, Label115, Label116, NLowerTxt, NUpperTxt, D2LowerTxt, D2UpperTxt, EffOffset}
            hidden.Visible = False
        Next
        RegisterToolStripMenuItem1.Visible = False

        ClientSize = New Size(1200, 800)
        Controls.Add(TabControl1)
        ' The calculate button stays in view on every tab: on the grid tab it runs all cases.
        Dim side As New Panel With {.Dock = DockStyle.Left, .Width = 180}
        UpdateCalcBtn.Dock = DockStyle.Bottom
        side.Controls.Add(TreeView1)
        side.Controls.Add(UpdateCalcBtn)
        Controls.Add(side)
        Controls.Add(MenuStrip1)
        MainMenuStrip = MenuStrip1
    End Sub

    ''' <summary>
    ''' Names every control, menu item and grid column after the field that holds it, and gives the
    ''' buttons, check boxes, tabs and menu items that name as their text.
    ''' </summary>
    Private Sub NameControls()
        For Each field In GetType(MainForm).GetFields(BindingFlags.Instance Or BindingFlags.NonPublic)
            Dim declared = field.GetCustomAttribute(Of AccessedThroughPropertyAttribute)()
            If declared Is Nothing Then Continue For
            Dim value As Object = field.GetValue(Me)
            Dim name As String = declared.PropertyName
            If TypeOf value Is Control Then
                DirectCast(value, Control).Name = name
                If TypeOf value Is ButtonBase OrElse TypeOf value Is TabPage Then DirectCast(value, Control).Text = name
            ElseIf TypeOf value Is ToolStripItem Then
                DirectCast(value, ToolStripItem).Name = name
                DirectCast(value, ToolStripItem).Text = name
            ElseIf TypeOf value Is DataGridViewColumn Then
                DirectCast(value, DataGridViewColumn).Name = name
            End If
        Next
    End Sub

    ''' <summary>Adds the numbers first to last (by stepSize) as the combo's items.</summary>
    Private Shared Sub Fill(combo As ComboBox, first As Integer, last As Integer, Optional stepSize As Integer = 1)
        For n As Integer = first To last Step stepSize
            combo.Items.Add(CStr(n))
        Next
    End Sub

    ''' <summary>A panel that lays the given tables side by side and scrolls.</summary>
    Private Shared Function Flow(ParamArray parts() As Control) As FlowLayoutPanel
        Dim panel As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True}
        panel.Controls.AddRange(parts)
        Return panel
    End Function

    ''' <summary>
    ''' A table, one row per item. A box gets a caption with its name; buttons and check boxes stand
    ''' alone; a row of cells is placed as given, and a caption label in its first cell shows the
    ''' name of the box after it (or its own).
    ''' </summary>
    Private Shared Function Table(ParamArray items() As Object) As TableLayoutPanel
        Dim grid As New TableLayoutPanel With {.AutoSize = True}
        For row As Integer = 0 To items.Length - 1
            Dim cells As Control() = TryCast(items(row), Control())
            If cells Is Nothing Then
                Dim box As Control = DirectCast(items(row), Control)
                cells = If(TypeOf box Is ButtonBase, New Control() {Nothing, box}, New Control() {New Label(), box})
            End If
            If TypeOf cells(0) Is Label AndAlso cells(0).Text = "" Then
                cells(0).Text = If(cells.Length > 1, cells(1).Name, cells(0).Name)
            End If
            grid.ColumnCount = Math.Max(grid.ColumnCount, cells.Length)
            For col As Integer = 0 To cells.Length - 1
                If cells(col) Is Nothing Then Continue For
                If TypeOf cells(col) Is Label OrElse TypeOf cells(col) Is ButtonBase Then cells(col).AutoSize = True
                grid.Controls.Add(cells(col), col, row)
            Next
        Next
        Return grid
    End Function

    ''' <summary>A row of boxes behind a caption showing the first one's name.</summary>
    Private Shared Function Across(ParamArray boxes() As Control) As Control()
        Return New Control() {New Label()}.Concat(boxes).ToArray()
    End Function

End Class
