' Layout of the main form in its plainest working form. The designer partials of Form1 declare
' its controls and no file created them: InitializeComponent creates every control and component
' declared WithEvents in a Form1 partial, names it after its field, and places it on the tabs,
' menus, panels and context menus that the code addresses. Positions come from docking and flow
' panels; texts of clickable items are their names (the product's texts stay hidden). Combo items
' are plain numbers in the counts the index logic needs; grids get the columns and rows the code
' reads; trees get the root nodes it looks up by key; text boxes it reads as numbers start at 0.
' Generated from the field declarations: which page holds which partial's controls, and which menu
' holds an item, is inferred from the index uses, the names and the declaration groups.
Imports System.ComponentModel
Imports System.Reflection
Imports System.Runtime.CompilerServices
Imports System.Windows.Forms.DataVisualization.Charting
Imports Microsoft.VisualBasic.PowerPacks

Namespace CaldeZo
Partial Public Class Form1

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        _components = New Container()
        CreateDeclaredControls()
        SuspendLayout()

        ' Main tabs: the code selects Tab pages 0-12 by index; the pages that host an inner tab
        ' control follow those index uses (3: Chart1, 7: the trend grid, 9: TabControl3, 12: TabControl2 with the
        ' Modbus register table on its page 3, as ShowDataView selects them).
        Tab.TabPages.AddRange({TabPage0, TabPage1, TabPage2, TabPage3, TabPage4, TabPage5, TabPage35, TabPage10,
            TabPage11, TabPage12, TabPage13, TabPage32, TabPage36})
        TabControl2.TabPages.AddRange({TabPage14, TabPage15, TabPage16, dataTabPage, mapTabPage, reportTabPage,
            TabPage17})
        HostTabs(TabPage36, TabControl2)
        TabControl1.TabPages.AddRange({TabPage30, TabPage31})
        HostTabs(TabPage11, TabControl1)
        TabControl3.TabPages.AddRange({TabPage23, TabPage24, TabPage25, TabPage26})
        HostTabs(TabPage12, TabControl3)
        TabControl5.TabPages.AddRange({TabPage6})
        HostTabs(TabPage13, TabControl5)
        TabControl6.TabPages.AddRange({TabPage33, TabPage34})
        HostTabs(TabPage32, TabControl6)
        TabControl4.TabPages.AddRange({TabPage27, TabPage21, TabPage28, TabPage29})
        HostTabs(TabPage10, TabControl4)
        DefinitionTabs.TabPages.AddRange({DefinitionPage})
        Add_HMI.TabPages.AddRange({Add_HMI_TabPage1, Add_HMI_TabPage2, Add_HMI_TabPage3, Add_HMI_TabPage4,
            Add_HMI_TabPage6})
        ' Each page holds its partial's controls in a scrolling flow.
        PutOnPage(TabPage0, Label54, TextBox35, Label55, Label56, TextBox36, Label59, TextBox37, Label60, TextBox38,
            Label16, Label13, TextBox32, Label51, TextBox34, Label1, TextBox33, GroupBox6, Label2, Label3, TextBox8,
            GroupBox16, DataGridView3, ComboBox1, Label26, Label94, Label38, TextBox9, GroupBox2, Label50, Label49,
            Label48, Label47, Label46, Label45, Label44, Label43, Label42, Label41, Label40, Label39, AlarmEventGrid,
            CalibrationLabel, CalibrationPanel, CaseStatusTextBox, CloseLabel, CopyFlagTextBox,
            DefinitionSectionCombo, DefinitionTabs, DeleteProjectLabel, DeviationGrid, EntryGrid,
            GroupUnitsGrid, InputSetupGrid, LinkCrosshairsCheck, ModeIndicatorBox, NewProjectLabel, NumberLabel,
            PageCountBox, PreliminaryCheck, PreliminaryMenuA, PreliminaryMenuB, PreliminaryMenuC, ProjectNameLabel,
            ProjectTypeBox, ReadingGrid, SaveProjectLabel, SectionBox, SectionNavigator, SelectedPointBox,
            SessionLabel, StatusPanel, ViewModeBox)
        PutOnPage(TabPage1, TextBox60, Label22, Label20, GroupBox1, Label74, TextBox5, Label73, TextBox40, Label61,
            TextBox43, Label83, Label82, TextBox45, Label87, GroupBox8, GroupBox13, ComboBox4, TextBox46, Label123,
            TextBox47, Label122, Label121, GroupBox14, ComboBox29, GroupBox15, Label69, Label93, Label95,
            ShapeContainer, ShapeContainer43, ShapeContainer53, ACT_eng_prs_eth, Ad_G_LCT_meca_eth, Add_HMI,
            Add_HMI_OK, Add_IP_CODE, Ajout_Eng_prs, Ajout_Eng_prs_Eth, Ajout_Eng_prs_Eth_INLINE, Ajout_Eng_prs_Inline,
            Ajout_PLI_eth, Ajout_PLI_Inline, Bia, Call_alert, CC_BOX, ch_r_change, CodeTextBox, comboxlblP3, delta_pi,
            DetailButton, Detection_DC, DigitTextBox1, DigitTextBox2, DigitTextBox3, DigitTextBox4, DigitTextBox5,
            DigitTextBox6, dtg_Config, Edit_PL, eng_prs_eth, EP_nominal_target, EP_target, Euresistance, expbutton2,
            ExpTextBox20, ExpTextBox21, ExpTextBox22, Fin_spd_mod, ftr_bb, HMI_is_CC, HMI_is_GB, HMI_is_GW,
            IHM_Eng_cpf, IHM_Eng_cpf_INLINE, ip_Camera, is_G_AJOUT_PLI, is_G_NF, is_Group_B, lbl_N_PS, lblNP1, lblNP2,
            lblNP12, lblNP1b, lblP1, lblP2, lblP11, lblP12, lblP13b, lblVP1, lblVP11, lblVP12, lblVP1b, LCT_meca_eth,
            ln_ble_mce_pres, LSW_table, ltbx_feet_inches_total, Minimu_Inlin, Move_down_FF, Move_up_FF,
            N_CONFIGURATION, Panel_HMI, Pi_nominal_target, PL_INLINE, PLI_ETH_Universal_Inline_NDM, Po_target,
            RpntGrid, S_PARAM_BB, scheme_search, Select_VORM_target, ShellInputTextBox1, ShellInputTextBox2,
            ShellInputTextBox3, ShellInputTextBox4, ShellInputTextBox5, ShellInputTextBox6, ShellInputTextBox7,
            ShellInputTextBox8, ShellInputTextBox9, ShellInputTextBox10, ShellInputTextBox11, ShellInputTextBox12,
            ShellInputTextBox13, ShellInputTextBox14, ShellInputTextBox15, ShellInputTextBox16, ShellInputTextBox17,
            ShellInputTextBox18, ShellInputTextBox19, ShellInputTextBox20, ShellInputTextBox21, Speed_CTRL,
            SummaryPartTextBox3, SummaryPartTextBox4, SummaryPartTextBox5, SummaryPartTextBox6, SummaryTextBox, T_DOL,
            TankDiameterTextBox, TankHeightTextBox, TankVolumeTextBox, tblpnlcombo1, TextBox61, TextBox137,
            TextBox138, TextBox139, TextBox140, TextBox141, TextBox142, TextBox143, TextBox144, TextBox145,
            TextBox146, TextBox147, TextBox148, TextBox149, TextBox150, TextBox151, TextBox152, TextBox153,
            TextBox154, TextBox155, Type_ETH, Up_Bia, Up_down_FF, Up_eng_prs, Up_eng_prs_eth, Up_eng_prs_table,
            Up_LCT_meca_eth, Up_ln_ble_mce_pres, Up_PL_INLINE, Up_PLI, Up_PLI_eth, Up_PLI_INLINE,
            VP_EP_nominal_target, VP_EP_target, VP_nominal_target, TextBox11, TextBox12, TextBox13, TextBox14,
            TextBox15, TextBox16, TextBox17, TextBox18, TextBox19, TextBox20, TextBox21, TextBox22, TextBox23,
            TextBox24, TextBox25, TextBox26, TextBox27, TextBox28, TextBox29, TextBox30, TextBox156, TextBox157,
            TextBox158, Label7, Label8, Label9, Label10, Label11, Label17, Label27, Label28)
        PutOnPage(TabPage2, CheckBox4, Label90, Label98, Label97, Label96, GroupBox18, Label57, Label64, ComboBox34,
            GroupBox3, Label110, Label105, Label104, Label103, Label102, Label101, Label100, Label85, Label81,
            Label80, Label79, Label111, CheckBox5, CheckBox6, Label99, Button8, Button7, Button6, Button5, Button9,
            Button10, Button11, Button12, Button14, Button13, Button15, Label164, Label18, Label182, ComboBox31,
            Label191, Label192, Label193, Label190, Label189, Label188, Label187, Label183, Label184, Label185,
            Label186, TextBox70, TextBox78, TextBox77, TextBox76, TextBox75, TextBox74, TextBox73, TextBox79,
            CheckBox8, GroupBox10, TextBox109, TextBox110, TextBox111, TextBox112, Label206, Label207, Label208,
            Label209, Label211, Label205, Label203, TextBox92, TextBox91, TextBox89, TextBox87, Label202, Label199,
            Label200, AdvancedInputGroupBox, AutoRefreshCheckBox, BasicInputGroupBox, CompareCasesCheckBox,
            ContinueButton, ExtraOptionsCheckBox, ExtraOptionsPanel1, ExtraOptionsPanel2, FirstUnitLabel,
            FluidCheckBox, InletHeaderLabel, InletLineLabel2, InletLineLabel3, InputModeComboBox,
            LinkedRefreshCheckBox, ModeComboBox, OutletHeaderLabel, OutletLineLabel2, OutletLineLabel3,
            PressureRatioTextBox, ReportSourceTextBox, SecondUnitLabel, SourceModeComboBox, ThirdLevelCheckBox,
            UnitSystemCheckBox)
        PutOnPage(TabPage3, Label21, Label15, Label76, Label62, Label119, Label114, Label128, Label120, Label113,
            Label112, Label70, Label68, DataGridView9, DataGridView10, RichTextBox1, Chart1, ComboBox30, Label172,
            ComboBox3, Label173, Label174, Label175, TextBox62, TextBox63, TextBox64, TextBox65, TextBox66, TextBox67,
            TextBox68, TextBox69, TextBox59, Label181, Label180, Label178, Label179, Label170, Label171, Label176,
            Label177, Label168, Label169, Label167, Label166, Label165, ChartScatter, XX)
        PutOnPage(TabPage4, CheckBox1, GroupBox7, Label131, TextBox48, TextBox42, TextBox41, TextBox39, Label129,
            Label130, TextBox31, TextBox7, Label77, CheckBox2, GroupBox9, Label136, Label135, Label134, CheckBox3,
            Button16, Label137, GroupBox5, ComboBox2, CheckBox7, Label107, Label106, TextBox51, CheckBox9, CheckBox10,
            TextBox52, Label108, DataGridView2, Label152, Label201, Label197, Button4, TextBox56, Label78, Label194,
            TextBox85, Label195, Label196, CheckBox12, Label198, TextBox95, Label204, TextBox98, Label210, TextBox100,
            TextBox107, cb2, cbPT, cbQL, CC3, CC4, CC5, Chart3, CM5, Comb1, Combo10, COrdin, CP5, CQ5, Dg, DStat, el,
            Grila_alfa, GrilaT, LB1, LB2, LB4, LC5, LD2, LDM1, LF2, LF1a, LF1b, LF1c, LF1d, LH1b, LM1, LP2, LQ1, LQ2,
            LQ3, LQ1a, LR1, LR2, LR3, LR4, LR5, TA1, TA2, TA4, TB1, TB2, TE1, TE2, TE3, TK2, TP1, UA, US)
        PutOnPage(TabPage5, TitleLabel, TrendGrid, SummaryGrid, cx, cy, DataGridView55, DataGridView56,
            DataGridView57, EH, hL, Ij, nb, nc, Qb, TextBox10, Xw)
        PutOnPage(TabPage35, Label147, Label146, ComboBox33, Label153, Label86, DataGridView8, DataGridView7,
            Label163, TextBox6, Label162, Label84, Label145, Label144, Label143, Label142, Label161, Label160,
            Label37, Label25, Label159, Label58, Label158, Label91, Label141, Label140, Label139, Label138, Label133,
            Label132, Label157, Label19, Label497, Label459, Label456, Label453, Label451, Label336, Label281,
            Label229, Label228, Label227, Label226, Label225, Label224, Label223, Label222, CheckBox41, TextBox323,
            TextBox322, Button51, Button52, ShapeContainer6, AutoStartCheckBox, BackupPathTextBox, BackupTextBox,
            ChannelGroup, ConfirmCheckBox, DelayTextBox, EnableCheckBox, EnableLogCheckBox, HeightTextBox,
            IntervalTextBox, LanguageComboBox, ModeLabel, ModeTextBox, na, OffsetTextBox, PathTextBox, PortTextBox,
            ProfileComboBox, ProxyPortTextBox, ProxyTextBox, RetryTextBox, SelectAllCheckBox, ServerTextBox,
            ShowAdvancedCheckBox, ShowHiddenCheckBox, ThresholdTextBox, TimeoutTextBox, TitleTextBox,
            UseProxyCheckBox, UserTextBox, VerboseCheckBox, WidthTextBox)
        PutOnPage(TabPage14, TextBox189, Label353, TextBox188, Label352, TextBox187, Label351, TextBox186, Label350,
            TextBox185, Label349, TextBox184, TextBox183, Label355, GroupBox25, TextBox197, Label359, TextBox196,
            Label358, TextBox192, TextBox199, TextBox200, TextBox191, Label364, Label363, Label362, Label361,
            Label360, Label369, Label368, Label23, Label370, Label381, Label380, Label289, Label294, Label309,
            Label371, Label372, Label373, Label374, Label375, Label376, Label377, Label378, Label379, Label411,
            Label412, Label413, Label414, Label415, Label402, Label403, Label404, AverageBox, Bin1Box, Bin2Box,
            Bin3Box, Bin4Box, Bin5Box, Bin6Box, Bin7Box, Bin8Box, Bin9Box, Bin10Box, Bin11Box, Bin12Box, Bin13Box,
            Bin14Box, Bin15Box, Bin16Box, Bin17Box, Bin18Box, Bin19Box, Bin20Box, Bin21Box, CalibrationBox,
            ChannelBox, FirstSampleBox, InfoBox1, InfoBox2, MaximumBox, ModeGrid, OverviewGrid, PercentCheck,
            ResultGrid2, RmsBox, SamplesBox, SetupGrid2, SpareBox, StatBox, StationBox, SumBox)
        PutOnPage(TabPage15, Label405, Label406, Label407, Label408, Label409, Label389, Label390, Label391, Label392,
            Label393, Label394, Label395, Label396, Label397, Label398, Label399, Panel4, Panel5, PictureBox5,
            PictureBox4, PictureBox3, PictureBox2, Label384, Label382, Label385, TextBox194, TextBox193, Label366,
            Label365, Button24, CheckBox18, DataGridView20, TextBox195, Label367, TextBox202, TextBox203, Label416,
            Label417, ComboBox49, TextBox208)
        PutOnPage(TabPage16, Label422, TextBox209, Label425, TextBox213, Label430, TextBox212, Label428, TextBox211,
            Label427, TextBox210, Label426, Label431, ComboBox56, GroupBox29, Label444, TextBox254, TextBox250,
            TextBox251, TextBox252, TextBox253, TextBox249, TextBox242, TextBox243, TextBox244, TextBox245,
            TextBox246, TextBox247, TextBox248, TextBox235, TextBox236, TextBox237, TextBox238, TextBox239,
            TextBox240, TextBox241, TextBox228, TextBox229, TextBox230, TextBox231, TextBox232, TextBox233,
            TextBox234, TextBox221, TextBox222, TextBox223, TextBox224, TextBox225, TextBox226, TextBox227, Label443,
            Label442, Label441, Label440, Label439, Label438, Label437, TextBox220, TextBox219, resultGrid)
        PutOnPage(dataTabPage, Button1, Label320, Label301, Label247, GroupBox19, Label329, TextBox103, Label323,
            TextBox101, Label322, TextBox97, comboxToutColor, CheckBoxTout, ComboBox46, CheckBox36, ComboBox47,
            CheckBox37, ComboBox48, CheckBox38, ComboBox58, CheckBox39, ComboBox59, CheckBox40, ComboBox44,
            CheckBox34, ComboBox45, CheckBox35, ComboBox40, CheckBox30, ComboBox41, CheckBox31, ComboBox42,
            CheckBox32, ComboBox43, CheckBox33, ComboBox36, CheckBoxEta, ComboBox39, CheckBoxPower, ComboBox32,
            CheckBoxSpeed, DataGridView25, CheckBoxShowData, GRPBOXUNITS, Label485, ComboBoxModbusProtocol, Label340,
            Label331, TextBox106, GroupBox36, GroupBox23, Label491, ComboBoxformat, Button46, TextBox182, Button47,
            Button48, TextBoxGas, dataGroupBox, ButtonPanel, Column8Toggle, Column9Toggle, ComboBox18, ComboBox19,
            ComboBox20, ComboBox21, ComboBox22, ComboBox23, ComboBox24, ComboBox25, ComboBox26, ConnectionStatusLabel,
            ModeCheckBox, OpcTagButton, ShowTabCheckBox, TimeoutBox, TOOLitem_refresh_clear_all, TXTmaxdata)
        PutOnPage(mapTabPage, itemComboBox, optionCheckBox, pauseButton, statusTextBox, infoLabel, firstRadioButton,
            secondRadioButton, activeCheckBox, autoCheckBox, repeatCheckBox, mapGroupBox)
        PutOnPage(reportTabPage, reportGroupBox, reportOptionsGroupBox, CheckBox42, Button54, SolvedLabel,
            DataStateBox, FactorBox, LimitBox, MaxValueBox, ModeBox, OptionCheck, RatedValueBox, UnitBox)
        PutOnPage(TabPage17, TextBox294, TextBox297, Label283, CheckBox17, CheckBox29, TextBox298, Label291,
            TextBox299, Label293, Button29, Button28, GroupBox35, GroupBox26, GroupBox37, Label318)
        PutOnPage(TabPage30, TableLayoutPanel1, Panel3, GroupBox21, GroupBox47, TableLayoutPanel2, GroupBox46,
            GroupBox44, GroupBox45, TableLayoutPanel3, TableLayoutPanel4, TableLayoutPanel5, Panel7,
            TableLayoutPanel6, Panel6, Panel8, TableLayoutPanel7, Panel9, TableLayoutPanel9, Label63,
            TableLayoutPanel8, Panel10, Label115, Panel1)
        PutOnPage(TabPage31, ShapeContainer8)
        PutOnPage(TabPage23, TextBox159, TextBox136, TextBox119, TextBox135, TextBox134, TextBox133, TextBox132,
            TextBox131, TextBox129, TextBox130, TextBox127, TextBox128, TextBox117, TextBox118, TextBox126,
            TextBox125, TextBox124, TextBox123, TextBox120, TextBox121, TextBox122, Label308, Label307, Label306,
            TextBox172, TextBox173, TextBox174, TextBox175, TextBox176, TextBox177, Label305, Label280, Label321,
            Label327, Label326, Label328, DataGridView15, CheckBox15, DataGridView16)
        PutOnPage(TabPage24, TextBox90, Label311, Label88, Label89, Label312, DataGridView17, Panel2, Label344,
            Label345, Label346, Label341, Label342, Label343, Button23, Button19, Button20, CheckBox16, GroupBox24,
            TextBox190, Label354)
        PutOnPage(TabPage25, Label436, Label435, TextBox218, TextBox217, TextBox216, TextBox215, Label434, Label433,
            TextBox214, Label432, Label423, Label383, TextBox198, TextBox201, TextBox204, TextBox205, TextBox206,
            CheckBox19, TextBox257, Label388, TextBox256, Label387, TextBox207, Label386, Label400, TextBox258,
            Label401, Label418, TextBox259, Label419, Label420, TextBox260, TextBox261, Label421, TextBox262,
            Label424, Label429, Label446, Label447, Label448, CheckBox20, GroupBox27, RadioButton2, RadioButton1,
            Label445, TextBox255, TextBox263, TextBox264, TextBox265, CheckBox21, TextBox270, Label467, TextBox271,
            Label468, DataGridView21, TextBox275, Label472)
        PutOnPage(TabPage26, CheckBox28, PictureBox6, Button21, Label457, Label304, Label278, Label282, Label277,
            Label275, Label276, Label261, Label269, Label271, Label274, Label292, Label297, Label288, Label290,
            Label299, Label234, Label300, Button22, TextBox292, TextBox291, TextBox290, TextBox289, TextBox288,
            TextBox287, TextBox286, TextBox285, TextBox284, TextBox283, TextBox282, TextBox281, Label233, Label235,
            Label253, Label255, Label254, DataGridView24, Label256, Label270, TextBox295, TextBox296, Label272,
            TextBox293, Label257, Label258)
        PutOnPage(TabPage6, Label310, Label319, TextBox300, TextBox301, TextBox302, Label357, Label460, Label325,
            TextBox303, TextBox304, TextBox305, TextBox306, Label347, Label348, Label463, Label465, Label466,
            Label462, Label487, Label356, TextBox311, TextBox312, Label458, TextBox307, TextBox310, Label464,
            Label461, TextBox308, TextBox309, GroupBox17, Label492, Label499, Label500, Label501)
        PutOnPage(TabPage33, Label12, Label14, Label75, Label24, TableLayoutPanel16, Label216, Label217, Label218,
            Button40, TableLayoutPanel18, Panel11, TableLayoutPanel19, TableLayoutPanel17, Panel14, TextBox114,
            Label219, TextBox317, Label221, TextBox115, Label220, ComboBox37, TableLayoutPanel20, TableLayoutPanel21,
            Button41)
        PutOnPage(TabPage34, ComboBox38, Button42, TextBox321, TextBox320, TextBox319, TextBox318, Panel15)
        PutOnPage(TabPage27, Label502, Label503, Label334, Label333, Label245, Label244, Label243, Label242, Label241,
            Label240, Label238, TextBox102, TextBox99, TextBox96, TextBox94, TextBox93, Label324, Label335, Button36,
            Button37, Button34, Button35, Button30, Button18, Button38, Label316, Label315, Label314, Label313,
            Label246, Label317, Label248, DataGridView19, Button43, CheckBox25RestoreFlow)
        PutOnPage(TabPage21, DataGridView18, ShapeContainer1, ShapeContainer2, ShapeContainer4, TextBox324, Label498,
            Button53, TextBox326, Label505, TextBox325)
        PutOnPage(TabPage28, ComboBox8, ComboBox9, ComboBox10, GasGrid, MaxText0, MaxText1, MaxText2, MaxText3,
            MaxText4, MaxText11, MaxText12, MaxText13, MaxText14, MaxText15, MinText0, MinText1, MinText2, MinText3,
            MinText4, MinText11, MinText12, MinText13, MinText14, MinText15, NumericUpDown1, PAuseToolStripMenuItem1,
            TimeUnitCombo, TrendCheck0, TrendCheck1, TrendCheck2, TrendCheck3, TrendCheck4, TrendCheck5, TrendCheck6,
            TrendCheck7, TrendCheck8, TrendCheck9, TrendCheck10, TrendCheck11, TrendCheck12, TrendCheck13,
            TrendCheck14, TrendCheck15)
        PutOnPage(TabPage29, TrendGroup, OptionGroup, DataGrid, GridLabel, SourceCombo, SecondGrid)
        ' Boxes whose controls the code enables or shows together, and radio button groups.
        PutInBox(GroupBox36, Label330, TextBox105, Label332, TextBox116)
        PutInBox(GroupBox23, Label337, TextBox171, Label338, TextBox178, Label339, TextBox179, Label490,
            ComboBoxParity)
        PutInBox(GRPBOXUNITS, ComboFLUnit, ComboPrUnit, ComboTUnit)
        PutInBox(OptionGroup, OptionOne, OptionTwo)
        PutInBox(TrendGroup, StartLabel, StartBox, EndBox, RunButton, ClearButton, ResultLabel, UnitLabel, ValueBox)
        PutInBox(mainGroupBox, valueLabel, valueTextBox, firstButton, secondButton)
        PutInBox(limitGroupBox, limitLabel, limitTextBox, nameTextBox)
        PutInBox(mapGroupBox, mapTextBox, mapLabelTextBox)
        PutInBox(dataGroupBox, mainGroupBox, limitGroupBox)
        PutInBox(ButtonPanel, ToolButton1, ToolButton2, ToolButton3, ToolButton4, ToolButton5, ToolButton6,
            ToolButton7, ToolButton8, ToolButton9, ToolButton10)
        PutInBox(StatusPanel, PanelButton1, PanelButton2, PanelButton3, PanelButton4, PanelButton5, PanelButton6,
            PanelButton7)
        PutInBox(Panel_HMI, V_PFD, V_Radar, V_Radar_HSI, V_NDM)
        ' Menus, the tool strip and the context menus.
        AddItems(MenuStrip1, FileToolStripMenuItem, ProjectMenu, SaveMenu, EditMenu, ConfigureToolStripMenuItem,
            ProcessToolStripMenuItem, MechanicalSelectionToolStripMenuItem, viewMenuItem, ResultsToolStripMenuItem,
            SettingsToolStripMenuItem, ConfigureMenu, ToolsMenu, UtilityToolStripMenuItem, HelpToolStripMenuItem)
        AddItems(ProjectMenu, LoadProjectMenu, SaveAsMenu, BackupMenu, ActionHeaderMenu, ExcelReportMenu,
            GenerateExcelMenu, GenerateMobileExcelMenu, PositionToExcelMenu, PositionTotalMenu)
        AddItems(ExcelReportMenu, ExcelReportPreviewMenu, ExcelReportExportMenu)
        AddItems(EditMenu, DefineDescriptionMenu, EditDescriptionMenu, DeviationVariableMenu, NewNumberMenu,
            DuplicateSectionMenu, RemoveSectionMenu, RemoveSectionEventsMenu, SectionDeviationsMenu,
            NextDeviationMenu, PreviousDeviationMenu, DeleteDeviationMenu, DuplicateDeviationMenu, PasteDeviationMenu,
            UndoDeviationMenu, BookmarkTopMenu, AutoDetectMenu)
        AddItems(ConfigureMenu, ConfigureOptionsMenu, DefinitionSettingMenu, BoundariesMenu, BoundarySpacingMenu,
            HorizontalSliceMenu, InputBoxMenu, DetectNominalMenu, DetectPenMenu, NominalCalibrationMenu,
            NominalSpacingMenu, InkCalibrationMenu, PenColorMenu, PenWidthMenu)
        AddItems(ToolsMenu, ToolsSubMenu, IncrementMenu, NetworkingMenu, BluetoothMenu, TabletSetupMenu, ShortcutMenu,
            ShortcutListMenu)
        AddItems(ToolsSubMenu, AlarmEventMenu, AlarmEventScaleMenu, AudioAlertMenu, AutoReportMenu, TrendSizeMenu,
            RescaleMenu, PagingMenu)
        AddItems(FileToolStripMenuItem, NewToolStripMenuItem, OpenToolStripMenuItem, SaveToolStripMenuItem,
            SaveAsToolStripMenuItem, ToolStripSeparator1, exportMenuItem, ToolStripSeparator2, ExitToolStripMenuItem)
        AddItems(ConfigureToolStripMenuItem, DriverMenuItem1, DrivenMenuItem, Separator18, DriverParametersMenuItem,
            GearboxParametersMenuItem)
        AddItems(DriverMenuItem1, EmFixedSpeedMenuItem, EmVariableSpeedMenuItem, SteamTurbineMenuItem1,
            GasTurbineMenuItem3)
        AddItems(DrivenMenuItem, PipelineTypeMenuItem, Separator17, Cc1MenuItem, Cc2MenuItem, Cc3MenuItem,
            Separator20, ThroughGearboxMenuItem, ThroughGearboxMenuItem1)
        AddItems(Cc1MenuItem, StraightThroughMenuItem, BackToBackMenuItem)
        AddItems(Cc2MenuItem, StraightThroughMenuItem1, BackToBackMenuItem1)
        AddItems(Cc3MenuItem, StraightThroughMenuItem2, BackToBackMenuItem2)
        AddItems(ProcessToolStripMenuItem, processMenuItem, mapModelingMenuItem, methodsMenuItem, menuSeparator13,
            solveMenuItem, menuSeparator19, derationMenuItem)
        AddItems(mapModelingMenuItem, tabulatedMapMenuItem, digitizedMapMenuItem)
        AddItems(solveMenuItem, parametersMenuItem, menuSeparator14, selectedMenuItem, allMenuItem)
        AddItems(MechanicalSelectionToolStripMenuItem, RotorMenuItem, ThermoDesignSheetMenuItem, Separator46,
            THERMODESIGNSECTIONToolStripMenuItem)
        AddItems(viewMenuItem, mapMenuItem, consoleMenuItem, menuSeparator16, trendMenuItem, menuSeparator15,
            Separator40, HideMonitorMenuItem)
        AddItems(trendMenuItem, modbusParametersMenuItem, MODBUSPARAMETERSToolStripMenuItem, SCANToolStripMenuItem,
            ToolStripSeparator21, SCANToolStripMenuItem1, PREDICTToolStripMenuItem, RESTOREFLOWToolStripMenuItem)
        AddItems(ResultsToolStripMenuItem, PerformanceSummaryToolStripMenuItem, PerformanceMapToolStripMenuItem)
        AddItems(SettingsToolStripMenuItem, BasicMenuItem, ExtendedMenuItem, Separator45, ModeItem1, ModeItem2,
            ModeItem3, ModeItem4, ModeItem5, ModeItem6)
        AddItems(UtilityToolStripMenuItem, ImpellerStressAnalysisToolStripMenuItem, QHmapMenuItem,
            HeadCalculationGERG2008ToolStripMenuItem, FlowOrificeMeteringToolStripMenuItem,
            SulfideStressCrackingRiskToolStripMenuItem, BoilerFeedWaterInjectionToolStripMenuItem,
            ToolStripSeparator41, EngaugeDigitizerToolStripMenuItem, HistorianAnalysisToolStripMenuItem, Separator42,
            CaldeZoDiagnosticsMenuItem)
        AddItems(HelpToolStripMenuItem, TUTORIALSToolStripMenuItem, CREATESNAPSHOTToolStripMenuItem,
            ToolStripSeparator23, BugTrackerToolStripMenuItem, RequestFormToolStripMenuItem, Separator43,
            CheckUpdateToolStripMenuItem)
        AddItems(ToolStrip1, ToolStripButton1, ToolStripButton2, ToolStripButton3, ToolStripButton4,
            ToolStripSeparator31, ToolStripButton5, ToolStripButton9, ToolStripButton6, ToolStripButton7,
            ToolStripButton8, ToolStripSeparator32, ToolStripButton10, ToolStripButton11, ToolStripSeparator33,
            ToolStripButton12, ToolStripSeparator38, ToolStripButton17, ToolStripButton19, ToolStripSeparator39)
        AddItems(Driver, EMOTORDOLToolStripMenuItem)
        AddItems(Coupling, DIRECTCOUPLINGToolStripMenuItem, GEARBOXToolStripMenuItem)
        AddItems(Driven1, INLINEDRIVETHROUGHToolStripMenuItem, BACKTOBACKDRIVETHROUGHToolStripMenuItem,
            INLINEENDDRIVEToolStripMenuItem, BACKTOBACKENDDRIVEToolStripMenuItem, Separator44, PipelineRunnerMenuItem)
        AddItems(Driven2, ToolStripMenuItem3, ToolStripMenuItem4, ToolStripMenuItem5, ToolStripMenuItem6)
        AddItems(Driven3, ToolStripMenuItem7, ToolStripMenuItem8, ToolStripMenuItem9, ToolStripMenuItem10)
        AddItems(Driven4, ToolStripMenuItem13, ToolStripMenuItem14)
        AddItems(Control_Element, IP_CONTROL, DP_CONTROL, FL_CONTROL, Confirm_Control)
        AddItems(ContextMenuStrip1, AddCaseToolStripMenuItem, DeleteCaseToolStripMenuItem,
            RenameCaseToolStripMenuItem, ToolStripSeparator3)
        AddItems(ContextMenuStrip2, ToolStripMenuItem1, ToolStripMenuItem2)
        AddItems(ContextMenuStrip3, AddSpeedLineToolStripMenuItem, ModifySpeedLineToolStripMenuItem,
            DeleteSpeedLineToolStripMenuItem, ToolStripSeparator7, ModifyBaseSpeedToolStripMenuItem,
            SetBaseSpeedToAutoToolStripMenuItem, ToolStripSeparator8, DeleteAllToolStripMenuItem,
            CopyToDesignToolStripMenuItem, ToolStripSeparator9, ParametersToolStripMenuItem, RunToolStripMenuItem,
            ToolStripSeparator4, CopyCaseToolStripMenuItem, CreateQHReferenceCaseToolStripMenuItem,
            ToolStripSeparator6, CheckAllCasesToolStripMenuItem)
        AddItems(ContextMenuStrip4, RefreshToolStripMenuItem, TabulationToolStripMenuItem, ToolStripSeparator5,
            PrintPreviewToolStripMenuItem, PrintToolStripMenuItem, ToolStripSeparator10, SHOWCURSORToolStripMenuItem,
            ToolStripSeparator25, FanLawItem, ToolStripSeparator26, LegendHideToolStripMenuItem,
            ScatterChartOnlyToolStripMenuItem)
        AddItems(ContextMenuStrip5, SwitchThemeColorToolStripMenuItem, ToolStripSeparator11,
            ProcessDataSheetToolStripMenuItem, PrintOverallQHMapToolStripMenuItem, ExportToHYSYSToolStripMenuItem)
        AddItems(ContextMenuStrip6, PrintRotorToolStripMenuItem, PrintLayoutToolStripMenuItem, ToolStripSeparator12,
            ExportToDyrobesToolStripMenuItem, THERMODESIGNToolStripMenuItem, NondimensionalCurvesToolStripMenuItem,
            TRAINToolStripMenuItem)
        AddItems(ContextMenuStrip8, ShowFaultParametersMenuItem, ShowTriggersMenuItem, ShowFilterMenuItem,
            ToolStripSeparator37)
        AddItems(Existing_Map, CUTToolStripMenuItem, COPYToolStripMenuItem, PASTEToolStripMenuItem,
            ToolStripSeparator24, CLEARToolStripMenuItem, DELETEToolStripMenuItem)
        AddItems(CASE_TO_MODEL, ASSIGNToolStripMenuItem)
        AddItems(GAS_TO_MODEL, ToolStripMenuItem11)
        AddItems(GAStoModel, DATAHISTORIANToolStripMenuItem)
        AddItems(HistorianData, ToolStripMenuItem12, ToolStripMenuItem15, ToolStripMenuItem16, ToolStripMenuItem17,
            ToolStripSeparator27, ToolStripMenuItem18, ToolStripSeparator28, SCATTERToolStripMenuItem,
            LOGDATAONLYToolStripMenuItem, SHOWALLDATAToolStripMenuItem, ToolStripSeparator29,
            CALCULATEToolStripMenuItem, ToolStripSeparator30)
        ' Menu items whose check the code reads or follows toggle it when clicked.
        For Each item As ToolStripMenuItem In {BasicMenuItem, Confirm_Control, DP_CONTROL, ExtendedMenuItem,
            FL_CONTROL, GEARBOXToolStripMenuItem, HideMonitorMenuItem, IP_CONTROL, LegendHideToolStripMenuItem,
            RESTOREFLOWToolStripMenuItem, SHOWCURSORToolStripMenuItem, ScatterChartOnlyToolStripMenuItem,
            ShowFaultParametersMenuItem, ShowTriggersMenuItem, SwitchThemeColorToolStripMenuItem, ToolStripMenuItem5}
            item.CheckOnClick = True
        Next
        TreeView1.ContextMenuStrip = ContextMenuStrip1
        TreeView2.ContextMenuStrip = ContextMenuStrip2
        TreeView3.ContextMenuStrip = ContextMenuStrip3
        DataGridView21.ContextMenuStrip = Existing_Map
        DataGridView20.ContextMenuStrip = CASE_TO_MODEL
        Chart1.ContextMenuStrip = ContextMenuStrip4
        TabPage3.ContextMenuStrip = ContextMenuStrip5
        TabPage4.ContextMenuStrip = ContextMenuStrip6
        DataGridView19.ContextMenuStrip = HistorianData
        DataGridView18.ContextMenuStrip = GAS_TO_MODEL
        DataGrid.ContextMenuStrip = GAStoModel
        resultGrid.ContextMenuStrip = ContextMenuStrip8
        DigitTextBox1.ContextMenuStrip = Driver
        DigitTextBox2.ContextMenuStrip = Coupling
        DigitTextBox3.ContextMenuStrip = Driven1
        DigitTextBox4.ContextMenuStrip = Driven2
        DigitTextBox5.ContextMenuStrip = Driven3
        DigitTextBox6.ContextMenuStrip = Driven4
        SummaryTextBox.ContextMenuStrip = Control_Element
        ' Mono's text boxes carry their own edit menu, which would show instead of the strip.
        For Each box As TextBox In {DigitTextBox1, DigitTextBox2, DigitTextBox3, DigitTextBox4, DigitTextBox5, DigitTextBox6, SummaryTextBox}
            box.ContextMenu = Nothing
        Next
        Panel_HMI.ContextMenuStrip = ContextMenuStrip_HMI
        ' Combo items in the counts the index logic relies on; ComboBox1 also holds the export mode
        ' text that ProcessSchemeData compares its text with.
        AddNumbers(ComboBox30, 13)
        AddNumbers(ComboBox1, 12)
        AddNumbers(ComboBox4, 4)
        AddNumbers(ComboBox49, 4)
        AddNumbers(ComboBox2, 2)
        AddNumbers(ComboBoxModbusProtocol, 6)
        AddNumbers(ComboBoxParity, 3)
        AddNumbers(ComboBoxformat, 1)
        AddNumbers(SourceCombo, 3)
        AddNumbers(ComboBox37, 1)
        AddNumbers(ComboFLUnit, 9)
        AddNumbers(ComboPrUnit, 1)
        AddNumbers(ComboTUnit, 1)
        AddNumbers(ModeComboBox, 3)
        AddNumbers(InputModeComboBox, 2)
        AddNumbers(SourceModeComboBox, 3)
        AddNumbers(TimeUnitCombo, 4)
        AddNumbers(ComboBox8, 1)
        AddNumbers(ComboBox9, 1)
        AddNumbers(ComboBox10, 1)
        AddNumbers(tblpnlcombo1, 2)
        AddNumbers(Combo10, 4)
        AddNumbers(comboxlblP3, 4)
        AddNumbers(DefinitionSectionCombo, 2)
        AddNumbers(LanguageComboBox, 2)
        AddNumbers(ProfileComboBox, 2)
        AddNumbers(na, 1)
        AddNumbers(nb, 1)
        AddNumbers(nc, 1)
        ' The trend window reads the trend units, the time unit and the batch combos at every plot:
        ' they start at their first item.
        For Each box As ComboBox In {TimeUnitCombo, ComboBox8, ComboBox9, ComboBox10, na, nb, nc}
            box.SelectedIndex = 0
        Next
        ComboBox1.Items.Add(AppText.UiStrings.ExportModeText())
        ' Grid columns: the declared ones, then unnamed ones up to the highest index the code reads; grids
        ' that the code fills row by row, counts or indexes by row get exactly the rows it reads first.
        AddColumns(DataGridView2, 9, Column21, Column22, Column23, Column24, Column25, Column60, Column66, Column61,
            Column62)
        FixRows(DataGridView2, 1)
        AddColumns(DataGridView3, 36, DataGridViewTextBoxColumn1, DataGridViewTextBoxColumn2)
        FixRows(DataGridView3, 2)
        AddColumns(TrendGrid, 12, TextColumn01, TextColumn02, TextColumn03, TextColumn04, TextColumn05, TextColumn06,
            TextColumn07, TextColumn08, TextColumn09, TextColumn10, TextColumn11, TextColumn12, TextColumn13,
            TextColumn14, TextColumn15, TextColumn16, TextColumn17, TextColumn18, TextColumn19, TextColumn20,
            TextColumn21, TextColumn22, TextColumn23, TextColumn24, TextColumn25, TextColumn26, TextColumn27,
            TextColumn28, TextColumn29, TextColumn30, TextColumn31, TextColumn32, TextColumn33, TextColumn34,
            TextColumn35, TextColumn36)
        AddColumns(SummaryGrid, 0, TextColumn37, TextColumn38, TextColumn39, TextColumn40, TextColumn41, TextColumn42,
            TextColumn43, TextColumn44, TextColumn45, TextColumn46, TextColumn47, TextColumn48, TextColumn49,
            TextColumn50, TextColumn51)
        AddColumns(DataGridView8, 0, DataGridViewTextBoxColumn66, DataGridViewTextBoxColumn67,
            DataGridViewTextBoxColumn68, DataGridViewTextBoxColumn69, DataGridViewTextBoxColumn70,
            DataGridViewTextBoxColumn71, DataGridViewTextBoxColumn72, DataGridViewTextBoxColumn73,
            DataGridViewTextBoxColumn74, DataGridViewTextBoxColumn75, DataGridViewTextBoxColumn76,
            DataGridViewTextBoxColumn77, DataGridViewTextBoxColumn78)
        AddColumns(DataGridView7, 0, Column79, Column78, DataGridViewTextBoxColumn63, DataGridViewTextBoxColumn64,
            DataGridViewTextBoxColumn65, Column70, Column77, Column73, Column74, Column72, Column76, Column71,
            Column75)
        AddColumns(DataGridView9, 0, Column80)
        AddColumns(DataGridView10, 0, DataGridViewTextBoxColumn79)
        AddColumns(DataGridView16, 2, PARAMETERS)
        FixRows(DataGridView16, 0)
        AddColumns(DataGridView17, 0, Column116, Column117, Column118, Column119, Column120, Column113, Column115,
            Column114)
        AddColumns(DataGridView24, 0, DataGridViewTextBoxColumn107, DataGridViewTextBoxColumn108,
            DataGridViewTextBoxColumn112, DataGridViewTextBoxColumn114, DataGridViewTextBoxColumn115, Column154,
            Column157, Column158, Column150, Column172, Column173, Column174, Column175, Column176, Column177,
            Column178, Column179, Column180, Column181, Column182, Column183, Column184, Column185, Column186,
            Column187, Column188, Column189, Column190, Column191, Column192)
        AddColumns(DataGridView18, 0, DataGridViewTextBoxColumn109, DataGridViewTextBoxColumn110)
        AddColumns(DataGridView19, 9, DataGridViewTextBoxColumn111, TIMESTAMP, DataGridViewTextBoxColumn113,
            DataGridViewTextBoxColumn116, DataGridViewTextBoxColumn117, DataGridViewTextBoxColumn118, FLOW, SPEED,
            GAS, Bhp, CalcEta, CalcTau, PrdEta, PrdTau, PrdSpeed, PrdTout, PrdPower, DeltaEta, DeltaTau, DeltaTemp,
            DeltaSpeed, DeltaPower, Cr, RpmUpper, RpmLower, RecalcFlow, Hpol, QFlow, MolWeight, Section, PRatio, Afi,
            Column107, Column109, Column110, Column111, Column199, Column200)
        AddColumns(DataGridView21, 5)
        AddColumns(DataGridView25, 12, DataGridViewTextBoxColumn119, DataGridViewTextBoxColumn120,
            DataGridViewTextBoxColumn121, ADDESS, DataGridViewTextBoxColumn122, DataGridViewTextBoxColumn123, EULOW,
            EUHIGH, DataGridViewTextBoxColumn124, VALUE, MODBUSREAD, Column105, DataGridViewTextBoxColumn175,
            DataGridViewTextBoxColumn165, DataGridViewTextBoxColumn166, DataGridViewTextBoxColumn167,
            DataGridViewTextBoxColumn168, DataGridViewTextBoxColumn169, DataGridViewTextBoxColumn170, Column101,
            Column102, Column103, Column104, Column112, Column121, Column122, Column123, Column124, Column193,
            Column194, Column195, Column196, Column197, Column198, Column201, Column202, Column203, Column204,
            Column205)
        FixRows(DataGridView25, 0)
        AddColumns(DataGrid, 16, DataGridViewTextBoxColumn96, DataGridViewTextBoxColumn88,
            DataGridViewTextBoxColumn89, DataGridViewTextBoxColumn90, DataGridViewTextBoxColumn92,
            DataGridViewTextBoxColumn93, DataGridViewTextBoxColumn94, DataGridViewTextBoxColumn95, Column159,
            Column160, Column161, DataGridViewTextBoxColumn97, DataGridViewTextBoxColumn98,
            DataGridViewTextBoxColumn99, DataGridViewTextBoxColumn100, DataGridViewTextBoxColumn101,
            DataGridViewTextBoxColumn102, DataGridViewTextBoxColumn105, DataGridViewTextBoxColumn106, Column141,
            Column143, Column168, Column148, Column149, Column162, Column144, Column153, Column169, Column170,
            Column171, Column163, Column164, Column165, Column166, Column167)
        FixRows(DataGrid, 0)
        AddColumns(SecondGrid, 38, ColumnOne, ColumnTwo, ColumnThree, ColumnFour, ColumnFive, ColumnSix, ColumnSeven,
            ColumnEight, ColumnNine, ColumnTen, ColumnEleven, ColumnTwelve, ColumnThirteen, ColumnFourteen,
            ColumnFifteen, ColumnSixteen, ColumnSeventeen, ColumnEighteen, ColumnNineteen, ColumnTwenty,
            ColumnTwentyOne, ColumnTwentyTwo, ColumnTwentyThree, ColumnTwentyFour, ColumnTwentyFive, ColumnTwentySix,
            ColumnTwentySeven, ColumnTwentyEight, ColumnTwentyNine, ColumnThirty, ColumnThirtyOne, ColumnThirtyTwo,
            ColumnThirtyThree, ColumnThirtyFour, ColumnThirtyFive, ColumnThirtySix, ColumnThirtySeven)
        AddColumns(resultGrid, 36, processSection, Column138, DataGridViewTextBoxColumn103,
            DataGridViewTextBoxColumn104, DataGridViewTextBoxColumn91, Column136, DataGridViewTextBoxColumn125,
            DataGridViewTextBoxColumn127, DataGridViewTextBoxColumn128, DataGridViewTextBoxColumn129, Mw,
            DataGridViewTextBoxColumn130, DataGridViewTextBoxColumn131, DataGridViewTextBoxColumn132,
            DataGridViewTextBoxColumn133, DataGridViewTextBoxColumn134, DataGridViewTextBoxColumn135,
            DataGridViewTextBoxColumn136, DataGridViewTextBoxColumn137, Ps, Column106, Column108)
        FixRows(resultGrid, 0)
        AddColumns(DataGridView55, 36)
        AddColumns(DataGridView56, 9)
        FixRows(DataGridView56, 1)
        AddColumns(DataGridView57, 36)
        AddColumns(DeviationGrid, 36)
        FixRows(DeviationGrid, 1)
        AddColumns(AlarmEventGrid, 24)
        FixRows(AlarmEventGrid, 2)
        AddColumns(Dg, 36)
        FixRows(Dg, 1)
        AddColumns(DStat, 15)
        FixRows(DStat, 0)
        AddColumns(dtg_Config, 3)
        FixRows(dtg_Config, 1)
        AddColumns(EH, 11)
        FixRows(EH, 1)
        AddColumns(el, 13)
        FixRows(el, 0)
        el.Rows.Add(AppText.UiStrings.PrimaryCaseName())
        AddColumns(GasGrid, 27)
        FixRows(GasGrid, 0)
        AddColumns(Grila_alfa, 2)
        FixRows(Grila_alfa, 0)
        AddColumns(GrilaT, 11)
        FixRows(GrilaT, 0)
        AddColumns(GroupUnitsGrid, 36)
        FixRows(GroupUnitsGrid, 1)
        AddColumns(hL, 2)
        FixRows(hL, 59)
        AddColumns(InputSetupGrid, 24)
        FixRows(InputSetupGrid, 2)
        AddColumns(ModeGrid, 9)
        FixRows(ModeGrid, 1)
        AddColumns(OverviewGrid, 36)
        FixRows(OverviewGrid, 0)
        AddColumns(ResultGrid2, 36)
        FixRows(ResultGrid2, 0)
        AddColumns(RpntGrid, 23)
        FixRows(RpntGrid, 0)
        AddColumns(scheme_search, 13)
        FixRows(scheme_search, 0)
        AddColumns(N_CONFIGURATION, 14)
        AddColumns(SetupGrid2, 24)
        FixRows(SetupGrid2, 2)
        ' Tree roots looked up by key, with the first child where the code selects one before any is added.
        TreeView2.Nodes.Add(AppText.UiStrings.RootNodeKey(), AppText.UiStrings.RootNodeKey()).Nodes.Add("1", "1")
        ' The cases: the base case (the primary case) keyed "0", its Dg row 0 and el row; DataGridView3(22, 1)
        ' holds the highest case key.
        TreeView1.SelectedNode = TreeView1.Nodes.Add(AppText.UiStrings.CasesNodeKey(), AppText.UiStrings.CasesNodeKey()).Nodes.Add("0", AppText.UiStrings.PrimaryCaseName())
        DataGridView3(22, 1).Value = 0
        ProjectTree.Nodes.Add(AppText.UiStrings.ProjectRootKey(), AppText.UiStrings.ProjectRootKey()).Nodes.Add("1", "1")
        VariableTree.Nodes.Add(AppText.UiStrings.VariableRootKey(), AppText.UiStrings.VariableRootKey()).Nodes.Add("1", "1")
        TreeView1.Nodes.Add(AppText.UiStrings.TreeNodeKey(), AppText.UiStrings.TreeNodeKey()).Nodes.Add(AppText.UiStrings.DefaultEntryText(), AppText.UiStrings.DefaultEntryText())
        ' Charts: the code adds its series, but reads ChartAreas(0).
        Chart1.ChartAreas.Add(New ChartArea())
        Chart3.ChartAreas.Add(New ChartArea())
        ChartScatter.ChartAreas.Add(New ChartArea())
        ' Shapes are drawn by the container that holds them.
        AddShapes(ShapeContainer, LineShape110, LineShape211, LineShape311, RectangleShape1, LineShape410,
            LineShape56, LineShape63, LineShape73, LineShape83, LineShape93, LineShape105, LineShape115, LineShape125,
            LineShape133, LineShape143, LineShape154, LineShape164, LineShape173, RectangleShape2, LineShape183,
            LineShape19, LineShape20, LineShape21, LineShape22, LineShape23, LineShape24, LineShape25,
            RectangleShape3, LineShape26, LineShape27, LineShape28, RectangleShape4, RectangleShape5, LineShape29,
            LineShape30, LineShape31, LineShape32, LineShape33, LineShape34, RectangleShape6, LineShape35,
            LineShape36, LineShape37, LineShape38, LineShape39, LineShape40, LineShape41, LineShape42, LineShape43,
            LineShape44, LineShape45, LineShape46, RectangleShape7, LineShape47, LineShape48, LineShape1, LineShape2,
            LineShape3, LineShape4, LineShape5, LineShape6, LineShape7, LineShape8, LineShape9, LineShape10,
            LineShape11, LineShape12, LineShape13, LineShape14, LineShape15, LineShape16, LineShape174, LineShape184,
            LineShape194, LineShape204, LineShape213, LineShape224, LineShape234, RectangleShape24, LineShape254,
            LineShape264, LineShape274, LineShape284, LineShape296, LineShape306, LineShape314, LineShape324,
            LineShape334, LineShape344, RectangleShape35, LineShape364, LineShape374, LineShape384, LineShape394,
            LineShape404, LineShape414, LineShape424, LineShape433, LineShape443, LineShape454, RectangleShape46,
            LineShape474, LineShape484, LineShape494, LineShape503, LineShape5110, LineShape5210, LineShape5310)
        AddShapes(ShapeContainer43, Line1, Line2, Line3, Line4, Line5, Line6, Line7, Line8, Line9, Line10, Line11,
            Line12, Rectangle1, Line13, Line14, Line15, Line16, Line17, Line18, Line19, Rectangle2, Line20, Line21,
            Line22, Line23, Line24, Line25, Line26, Rectangle3, Line27, Line28, Rectangle4, Line29, Rectangle5,
            Line30, Rectangle6, Line31, Rectangle7, Line32, Rectangle8, Line33, Rectangle9, Line34, Line35, Line36,
            Line37, Line38, Line39, Line40, Line41, Line42, Line43, Line44, Line45, Line46, Line47, LineShape215,
            LineShape315, LineShape57, LineShape64, LineShape74, LineShape84, LineShape94, LineShape103, LineShape113,
            LineShape123, RectangleShape13, RectangleShape14, LineShape152, LineShape162, LineShape17, LineShape18,
            LineShape192, LineShape202, RectangleShape21, LineShape222, LineShape232, LineShape242, RectangleShape25,
            LineShape272, LineShape282, LineShape292, LineShape312, LineShape322, LineShape332, LineShape342,
            LineShape352, LineShape362, LineShape372, LineShape382, LineShape392, LineShape402, LineShape412,
            LineShape422, LineShape442, LineShape462, LineShape472, LineShape482, LineShape492, LineShape50,
            LineShape51, LineShape53, LineShape54, LineShape55)
        AddShapes(ShapeContainer53, LineShape111, LineShape210, LineShape310, LineShape49, LineShape52, LineShape62,
            LineShape72, LineShape82, LineShape92, LineShape102, LineShape112, LineShape122, LineShape134,
            LineShape144, LineShape155, LineShape165, LineShape175, RectangleShape18, LineShape195, LineShape205,
            LineShape214, LineShape225, LineShape235, RectangleShape242, LineShape265, LineShape275, LineShape285,
            LineShape2910, LineShape307, RectangleShape31, RectangleShape32, LineShape335, LineShape345, LineShape354,
            LineShape365, LineShape375, LineShape385, LineShape395, LineShape405, LineShape415, LineShape425,
            LineShape434, LineShape444, LineShape455, LineShape464, LineShape475, LineShape485, LineShape495,
            LineShape504, LineShape5111, LineShape5211, LineShape5311, LineShape5410, LineShape552, LineShape562,
            LineShape01, LineShape02, RectangleShape03, LineShape04, LineShape05, LineShape06, LineShape07,
            LineShape08, LineShape09, LineShape104, LineShape114, LineShape124, LineShape132, LineShape142,
            LineShape153, LineShape163, LineShape172, LineShape182, LineShape193, LineShape203, LineShape212,
            LineShape223, LineShape233, LineShape243, LineShape263, LineShape273, LineShape283, LineShape293,
            LineShape313, LineShape323, LineShape333, LineShape343, LineShape353, LineShape363, LineShape373,
            LineShape383, LineShape393, LineShape403, LineShape413, LineShape423, LineShape432, RectangleShape44,
            LineShape453, LineShape463, LineShape473, LineShape483, LineShape493, LineShape502, LineShape5112,
            LineShape5212, LineShape5411, LineShape553)
        AddShapes(ShapeContainer6, Line01, Line02, Line03, Line04, Line05, Line06, Line07, Frame08, Line09, Line102,
            Line112, Line122, Line132, Line142, Line152, Line162, Line172, Line182, Line192, Line202, Line212,
            Line222, Frame23, Line242, Line252, Frame26, Line272, Frame28, Line292, Line302, Line312, Line322,
            Line332, Line342, Line352, Line362, Line372, Line382, Line392, Line402, Line412, Line422, Line432,
            Line442, Line452, Line462, Frame47, Line48, Line49, Line50, Line51, Line52, Frame53, Line542, Line552,
            LineShape295, LineShape294, LineShape305, LineShape304, LineShape303, LineShape302, LineShape301,
            LineShape300, LineShape299, LineShape298, LineShape297, RectangleShape100, LineShape287, LineShape286,
            RectangleShape98, LineShape253, LineShape252, LineShape251, LineShape250, LineShape249, LineShape248,
            LineShape247, LineShape246)
        AddShapes(ShapeContainer2, LineShape506, Line022, Line032, Line042, Line052, Line062, Line072, Line08,
            Line092, Line103, Line113, Line123, Box13, Line143, Box15, Line163, Box17, Line183, Box19, Line203,
            Line213, Box22, Line232, Line243, Line253, Line262, Line273, Line282, Line293, Box30, Line313, Line323,
            Line333, Line343, Line353, Line363, Line373, Line383, Line393, Line403, Line413, Line423, Line433,
            Line443, Line453, Line463, Line472, Box48, Line492, Line502, Line512, Line522, Line53, Line54, Line55,
            Line56)
        AddShapes(ShapeContainer8, LineShape551, LineShape550, LineShape549, LineShape548, RectangleShape126,
            RectangleShape125, LineShape547, LineShape546, LineShape545, LineShape544, LineShape543, LineShape542,
            LineShape541, LineShape540, LineShape452, LineShape391, LineShape539, LineShape538, LineShape537,
            LineShape536, LineShape535, LineShape534, LineShape533, LineShape532, LineShape531, LineShape530,
            RectangleShape124, RectangleShape123, LineShape529, LineShape528, LineShape527, LineShape526,
            LineShape525, LineShape524, RectangleShape122, LineShape523, LineShape522, LineShape521, LineShape520,
            LineShape519, RectangleShape121, LineShape518, LineShape517, LineShape516, LineShape515, LineShape514,
            LineShape513, LineShape512, LineShape511, LineShape510, LineShape509, LineShape508, LineShape507)
        AddShapes(ShapeContainer1, RectangleShape106, LineShape666, LineShape667, LineShape668, LineShape669,
            LineShape670, LineShape671, LineShape672, OvalShape14, OvalShape13, LineShape673, LineShape674,
            LineShape675, LineShape676, OvalShape12, OvalShape11, OvalShape10, LineShape680, LineShape692,
            LineShape695, LineShape696, LineShape697, LineShape698, LineShape699, LineShape700, LineShape261,
            LineShape260, LineShape259, LineShape258, LineShape257, LineShape256, LineShape255, LineShape262)
        ' The form: menu and tool strip on top, the trees on the left, the tabs filling the rest.
        Dim trees As New FlowLayoutPanel With {.Dock = DockStyle.Left, .Width = 230, .AutoScroll = True, .FlowDirection = FlowDirection.TopDown, .WrapContents = False}
        trees.Controls.AddRange({TreeView1, TreeView2, TreeView3, ProjectTree, VariableTree, TreeView_Scheme})
        Tab.Dock = DockStyle.Fill
        Controls.AddRange({Tab, trees, ToolStrip1, MenuStrip1})
        MainMenuStrip = MenuStrip1
        ' Text boxes that the code reads as numbers before anyone types (SaveTrendData runs first in
        ' most jobs) start at 0; the timeout box starts at the text that means "no timeout", so the
        ' connection waits EndBox's seconds, which are also the scan interval: one second. The trend
        ' grid is cleared every TextBox114 scans: 1000.
        For Each box As TextBox In {AverageBox, BackupPathTextBox, Bin1Box, Bin2Box, Bin3Box, Bin4Box, Bin5Box,
            Bin6Box, Bin7Box, Bin8Box, Bin9Box, Bin10Box, Bin11Box, Bin12Box, Bin13Box, Bin14Box, Bin15Box, Bin16Box,
            Bin17Box, Bin18Box, Bin19Box, Bin20Box, Bin21Box, CalibrationBox, CC3, CC4, CC5, CM5, CopyFlagTextBox,
            CP5, CQ5, cx, delta_pi, EP_nominal_target, EP_target, FactorBox, FirstSampleBox, LB1, LB2, LB4,
            LC5, LD2, LF1a, LF2, LimitBox, LM1, LP2, LQ2, LQ3, LR2, MaximumBox, MaxText0, MaxText1, MaxText2, MaxText3, MaxText4,
            MaxText11, MaxText12, MaxText13, MaxText14, MaxText15, MinText0, MinText1, MinText2, MinText3, MinText4,
            MinText11, MinText12, MinText13, MinText14, MinText15, ModeBox, Pi_nominal_target, Po_target,
            PressureRatioTextBox, ProjectTypeBox, Qb, RatedValueBox, RmsBox, SamplesBox, SelectedPointBox,
            ShellInputTextBox1, ShellInputTextBox2, ShellInputTextBox3, ShellInputTextBox4, ShellInputTextBox5,
            ShellInputTextBox6, ShellInputTextBox7, ShellInputTextBox8, ShellInputTextBox9, ShellInputTextBox10,
            ShellInputTextBox11, ShellInputTextBox12, ShellInputTextBox13, ShellInputTextBox14, ShellInputTextBox15,
            ShellInputTextBox16, ShellInputTextBox17, ShellInputTextBox18, ShellInputTextBox19, ShellInputTextBox20,
            ShellInputTextBox21, SpareBox, StatBox, StationBox, SumBox, TextBox9, TextBox10, TextBox11, TextBox12,
            TextBox13, TextBox14, TextBox15, TextBox16, TextBox17, TextBox18, TextBox19, TextBox20, TextBox21,
            TextBox22, TextBox23, TextBox24, TextBox25, TextBox26, TextBox27, TextBox28, TextBox29, TextBox30,
            TextBox51, TextBox56, TextBox85, TextBox87, TextBox196, TextBox197, TextBox306, US,
            VP_EP_nominal_target, VP_EP_target, VP_nominal_target}
            box.Text = "0"
        Next
        TimeoutBox.Text = AppText.UiStrings.NoValueText()
        EndBox.Text = "1"
        TextBox114.Text = "1000"
        ClientSize = New Size(1074, 771)
        ResumeLayout(False)
        PerformLayout()
    End Sub

    ''' <summary>
    ''' Creates each control and component that a Form1 partial declares WithEvents and names it
    ''' after its field. The value is set through the WithEvents property, so Handles clauses join.
    ''' </summary>
    Private Sub CreateDeclaredControls()
        Const flags As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly
        For Each field As FieldInfo In GetType(Form1).GetFields(flags)
            Dim via = CType(Attribute.GetCustomAttribute(field, GetType(AccessedThroughPropertyAttribute)), AccessedThroughPropertyAttribute)
            Dim t As Type = field.FieldType
            ' DirectoryEntry1 is no control and nothing uses it; forms of this program are not created here.
            If via Is Nothing OrElse t.IsAbstract OrElse t.Namespace = "System.DirectoryServices" OrElse
                (GetType(Form).IsAssignableFrom(t) AndAlso t.Assembly Is GetType(Form1).Assembly) Then Continue For
            Dim inContainer As ConstructorInfo = t.GetConstructor({GetType(IContainer)})
            Dim item As Object = If(inContainer IsNot Nothing, inContainer.Invoke({_components}), Activator.CreateInstance(t))
            Dim name As String = via.PropertyName
            If t.GetProperty("Name", GetType(String)) IsNot Nothing Then item.Name = name
            If TypeOf item Is ButtonBase OrElse TypeOf item Is TabPage OrElse TypeOf item Is GroupBox Then item.Text = name
            If TypeOf item Is ToolStripItem Then item.Text = System.Text.RegularExpressions.Regex.Replace(name, "(ToolStripMenuItem|MenuItem|Menu)$|^ToolStripButton", "")
            If TypeOf item Is DataGridView Then item.Size = New Size(640, 220)
            If TypeOf item Is Chart Then item.Size = New Size(720, 400)
            If TypeOf item Is TabControl Then item.Size = New Size(700, 300)
            If TypeOf item Is TreeView Then item.Size = New Size(205, 230)
            If TypeOf item Is ShapeContainer OrElse TypeOf item Is Panel OrElse TypeOf item Is GroupBox OrElse TypeOf item Is RichTextBox Then item.Size = New Size(240, 120)
            GetType(Form1).GetProperty(name, flags).SetValue(Me, item, Nothing)
        Next
    End Sub

    ''' <summary>Puts the controls in a flow panel that fills the page and scrolls.</summary>
    Private Shared Sub PutOnPage(page As Control, ParamArray items As Control())
        Dim panel As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True}
        panel.Controls.AddRange(items)
        page.Controls.Add(panel)
    End Sub

    ''' <summary>Puts the controls in a box that grows to hold them.</summary>
    Private Shared Sub PutInBox(box As Control, ParamArray items As Control())
        Dim panel As New FlowLayoutPanel With {.Location = New Point(3, 18), .AutoSize = True, .MaximumSize = New Size(460, 0)}
        panel.Controls.AddRange(items)
        box.Controls.Add(panel)
        box.AutoSize = True
    End Sub

    ''' <summary>Fills a page with an inner tab control.</summary>
    Private Shared Sub HostTabs(page As TabPage, tabs As TabControl)
        tabs.Dock = DockStyle.Fill
        page.Controls.Add(tabs)
    End Sub

    ''' <summary>Adds items to a menu strip, tool strip, context menu or menu item.</summary>
    Private Shared Sub AddItems(owner As Object, ParamArray items As ToolStripItem())
        If TypeOf owner Is ToolStrip Then
            CType(owner, ToolStrip).Items.AddRange(items)
        Else
            CType(owner, ToolStripDropDownItem).DropDownItems.AddRange(items)
        End If
    End Sub

    ''' <summary>Adds the items "0", "1", ... up to count - 1.</summary>
    Private Shared Sub AddNumbers(box As ComboBox, count As Integer)
        For i As Integer = 0 To count - 1
            box.Items.Add(CStr(i))
        Next
    End Sub

    ''' <summary>Adds the declared columns, then unnamed ones until the grid has at least count.</summary>
    Private Shared Sub AddColumns(grid As DataGridView, count As Integer, ParamArray declared As DataGridViewColumn())
        grid.Columns.AddRange(declared)
        For i As Integer = grid.Columns.Count To count - 1
            grid.Columns.Add(CStr(i), CStr(i))
        Next
    End Sub

    ''' <summary>Gives the grid exactly this many rows, with no blank row for the user to fill.</summary>
    Private Shared Sub FixRows(grid As DataGridView, count As Integer)
        grid.AllowUserToAddRows = False
        If count > 0 Then grid.Rows.Add(count)
    End Sub

    ''' <summary>Puts the shapes in the container that draws them.</summary>
    Private Shared Sub AddShapes(container As ShapeContainer, ParamArray items As Shape())
        For Each item As Shape In items
            item.Parent = container
        Next
    End Sub

End Class
End Namespace
