' Layout of the trend/scatter window in its plainest working form: Form33 had no InitializeComponent.
' It creates every declared control, names it after its field, puts the menu items on the context
' menu and a menu strip, the charts in a grid, and every other control in a scrolling panel. Texts
' of clickable items are their names (the product's texts stay hidden).
Namespace CaldeZo
Partial Class Form33

    Private Sub InitializeComponent()
        _components = New System.ComponentModel.Container()
        Chart1 = New DataVisualization.Charting.Chart()
        ContextMenuStrip1 = New ContextMenuStrip(_components)
        CHANGEBASISToolStripMenuItem = New ToolStripMenuItem()
        REFRESHToolStripMenuItem = New ToolStripMenuItem()
        TextBox1 = New TextBox()
        Label1 = New Label()
        TextBox2 = New TextBox()
        TextBox3 = New TextBox()
        Label6 = New Label()
        TextBox4 = New TextBox()
        Label7 = New Label()
        TextBox5 = New TextBox()
        Label8 = New Label()
        TextBox6 = New TextBox()
        Label9 = New Label()
        TextBox7 = New TextBox()
        Label10 = New Label()
        TextBox8 = New TextBox()
        Label11 = New Label()
        TextBox9 = New TextBox()
        Label12 = New Label()
        TextBox10 = New TextBox()
        Label13 = New Label()
        TextBox11 = New TextBox()
        Label18 = New Label()
        Label19 = New Label()
        Label20 = New Label()
        Label25 = New Label()
        TRACEToolStripMenuItem = New ToolStripMenuItem()
        Label14 = New Label()
        TextBox12 = New TextBox()
        Label15 = New Label()
        TextBox13 = New TextBox()
        Label16 = New Label()
        TextBox14 = New TextBox()
        Label22 = New Label()
        TextBox15 = New TextBox()
        Label17 = New Label()
        TextBox16 = New TextBox()
        Chart2 = New DataVisualization.Charting.Chart()
        TableLayoutPanel1 = New TableLayoutPanel()
        TableLayoutPanel3 = New TableLayoutPanel()
        Label21 = New Label()
        TableLayoutPanel4 = New TableLayoutPanel()
        TableLayoutPanel2 = New TableLayoutPanel()
        Label23 = New Label()
        Label24 = New Label()
        Label26 = New Label()
        Label27 = New Label()
        Label2 = New Label()
        Label3 = New Label()
        Label30 = New Label()
        TRENDINGToolStripMenuItem = New ToolStripMenuItem()
        THERMOSOLVERToolStripMenuItem = New ToolStripMenuItem()
        Label39 = New Label()
        Label36 = New Label()
        Label37 = New Label()
        Label38 = New Label()
        Label40 = New Label()
        Label41 = New Label()
        TextBox17 = New TextBox()
        TextBox18 = New TextBox()
        TextBox19 = New TextBox()
        Panel1 = New Panel()
        Panel3 = New Panel()
        Panel2 = New Panel()
        TextBox22 = New TextBox()
        TextBox21 = New TextBox()
        TextBox20 = New TextBox()
        Label45 = New Label()
        Label44 = New Label()
        Label43 = New Label()
        Label42 = New Label()
        Label48 = New Label()
        Label47 = New Label()
        Label46 = New Label()
        ToolStripSeparator1 = New ToolStripSeparator()
        ToolStripSeparator2 = New ToolStripSeparator()
        CheckBox1 = New CheckBox()
        Button1 = New Button()
        Button2 = New Button()
        Button3 = New Button()
        Button4 = New Button()
        Button5 = New Button()
        Label50 = New Label()
        Label51 = New Label()
        Label52 = New Label()
        Label53 = New Label()
        TextBox24 = New TextBox()
        TextBox23 = New TextBox()
        Label54 = New Label()
        Label55 = New Label()
        TextBox25 = New TextBox()
        Label59 = New Label()
        Label60 = New Label()
        Label61 = New Label()
        Label29 = New Label()
        Label32 = New Label()
        TextBox26 = New TextBox()
        Label34 = New Label()
        Label49 = New Label()
        TextBox27 = New TextBox()
        Label56 = New Label()
        TextBox28 = New TextBox()
        Label57 = New Label()
        Label63 = New Label()
        Label64 = New Label()
        Label65 = New Label()
        Button6 = New Button()
        Button7 = New Button()
        Panel4 = New Panel()
        MOVECONTROLLINEToolStripMenuItem = New ToolStripMenuItem()
        ToolStripSeparator3 = New ToolStripSeparator()
        PRESSURERATIOToolStripMenuItem = New ToolStripMenuItem()
        POLYTROPICHEADToolStripMenuItem = New ToolStripMenuItem()
        ToolStripSeparator4 = New ToolStripSeparator()
        VOLUMEFLOWToolStripMenuItem = New ToolStripMenuItem()
        NONDIMENSIONALFLOWToolStripMenuItem = New ToolStripMenuItem()
        Panel5 = New Panel()
        Button8 = New Button()
        Button9 = New Button()
        Label33 = New Label()
        TextBox29 = New TextBox()
        Label35 = New Label()
        TextBox30 = New TextBox()
        Panel6 = New Panel()
        Button10 = New Button()
        Button11 = New Button()
        TRENDSPLINEToolStripMenuItem = New ToolStripMenuItem()
        TRENDLINEToolStripMenuItem = New ToolStripMenuItem()
        CheckBox2 = New CheckBox()
        TextBox31 = New TextBox()
        TextBox32 = New TextBox()
        TextBox33 = New TextBox()
        TextBox34 = New TextBox()
        Label62 = New Label()
        Label5 = New Label()
        TextBox38 = New TextBox()
        TextBox37 = New TextBox()
        TextBox36 = New TextBox()
        TextBox35 = New TextBox()
        TextBox39 = New TextBox()
        Label31 = New Label()
        CheckBox3 = New CheckBox()
        OPTIONFL1ToolStripMenuItem = New ToolStripMenuItem()
        OPTIONFL2ToolStripMenuItem = New ToolStripMenuItem()
        Label69 = New Label()
        TextBox40 = New TextBox()
        ToolStripSeparator5 = New ToolStripSeparator()
        WRITETOLOGFILEToolStripMenuItem = New ToolStripMenuItem()
        TextBox43 = New TextBox()
        TextBox42 = New TextBox()
        TextBox41 = New TextBox()
        Label70 = New Label()
        TextBox44 = New TextBox()
        Label72 = New Label()
        Label71 = New Label()
        Label73 = New Label()
        Label74 = New Label()
        TextBox45 = New TextBox()
        TextBox46 = New TextBox()
        Label75 = New Label()
        Panel7 = New Panel()
        Button12 = New Button()
        Button13 = New Button()
        TableLayoutPanel5 = New TableLayoutPanel()
        TextBox50 = New TextBox()
        Label28 = New Label()
        Label58 = New Label()
        Label67 = New Label()
        TableLayoutPanel7 = New TableLayoutPanel()
        Label4 = New Label()
        TableLayoutPanel6 = New TableLayoutPanel()
        Label66 = New Label()
        MONITORDEVCAPACITYToolStripMenuItem = New ToolStripMenuItem()
        ToolStripSeparator6 = New ToolStripSeparator()
        CheckBox4 = New CheckBox()
        CheckBox5 = New CheckBox()
        CheckBox6 = New CheckBox()
        CheckBox7 = New CheckBox()
        CheckBox8 = New CheckBox()
        Label68 = New Label()
        TableLayoutPanel8 = New TableLayoutPanel()
        TableLayoutPanel9 = New TableLayoutPanel()
        TableLayoutPanel10 = New TableLayoutPanel()
        Label76 = New Label()
        CheckBox9 = New CheckBox()
        SCANONLYWSCATTERToolStripMenuItem = New ToolStripMenuItem()
        ToolTip1 = New ToolTip(_components)
        CheckBox11 = New CheckBox()
        CheckBox10 = New CheckBox()
        TableLayoutPanel11 = New TableLayoutPanel()
        TableLayoutPanel12 = New TableLayoutPanel()
        TableLayoutPanel13 = New TableLayoutPanel()
        Panel8 = New Panel()
        CheckBox12 = New CheckBox()
        POLYTROPICEFFICIENCYToolStripMenuItem = New ToolStripMenuItem()
        ComboBox1 = New ComboBox()
        TableLayoutPanel14 = New TableLayoutPanel()
        Label77 = New Label()
        CheckBox13 = New CheckBox()
        TableLayoutPanel15 = New TableLayoutPanel()
        CheckBox14 = New CheckBox()
        ToolStripSeparator7 = New ToolStripSeparator()
        DISPLAYToolStripMenuItem = New ToolStripMenuItem()
        AUTOSWITCHSECONDARYAXISToolStripMenuItem = New ToolStripMenuItem()
        TRENDLABELSToolStripMenuItem = New ToolStripMenuItem()
        DISPLAYPRIMARYAXISToolStripMenuItem = New ToolStripMenuItem()
        Label78 = New Label()
        Button14 = New Button()
        Button17 = New Button()
        Button18 = New Button()
        Button20 = New Button()
        Button21 = New Button()
        Button24 = New Button()
        Button25 = New Button()
        Button26 = New Button()
        Button27 = New Button()
        Button28 = New Button()
        Button30 = New Button()
        Button31 = New Button()
        Button32 = New Button()
        Button33 = New Button()
        CalibrateCheck = New CheckBox()
        ChartItem = New ToolStripMenuItem()
        ChartToolStripMenuItem = New ToolStripMenuItem()
        CheckBox60 = New CheckBox()
        CheckBox61 = New CheckBox()
        CheckBox62 = New CheckBox()
        CheckBox63 = New CheckBox()
        CheckBox64 = New CheckBox()
        CheckBox65 = New CheckBox()
        CheckBox66 = New CheckBox()
        CheckBox67 = New CheckBox()
        CheckBox68 = New CheckBox()
        CheckBox69 = New CheckBox()
        CheckBox71 = New CheckBox()
        CheckBox85 = New CheckBox()
        CheckBox86 = New CheckBox()
        CheckBox87 = New CheckBox()
        CtrlP5 = New CheckBox()
        LBLTOTALSHOTS = New Label()
        MessageList = New ListBox()
        NumericUpDown13 = New NumericUpDown()
        NumericUpDown14 = New NumericUpDown()
        NumericUpDown15 = New NumericUpDown()
        NumericUpDown16 = New NumericUpDown()
        Panel0 = New Panel()
        Panel00 = New Panel()
        Panel26 = New Panel()
        ResultChart = New DataVisualization.Charting.Chart()
        ScatterItem1 = New ToolStripMenuItem()
        ScatterItem2 = New ToolStripMenuItem()
        ScatterItem3 = New ToolStripMenuItem()
        ScatterItem4 = New ToolStripMenuItem()
        ScatterItem5 = New ToolStripMenuItem()
        ScatterItem6 = New ToolStripMenuItem()
        ScatterItem7 = New ToolStripMenuItem()
        SecondaryCheck5 = New CheckBox()
        SecondaryCheck6 = New CheckBox()
        SecondaryCheck7 = New CheckBox()
        SecondaryCheck9 = New CheckBox()
        SecondaryCheck10 = New CheckBox()
        TSBT_PAUSE_SCAN = New Button()
        TSBT_STOP_SCAN = New ToolStripMenuItem()
        TXTCOMMENT = New TextBox()
        TXTCULTYPE = New TextBox()
        TXTCYCLE = New TextBox()
        TXTCYCLENO = New TextBox()
        TXTDATE = New TextBox()
        TXTGLYCOL = New TextBox()
        TXTINOCMED = New TextBox()
        TXTINOCSHIFT = New TextBox()
        TXTINOCTYPE = New TextBox()
        TXTLEVELEN = New TextBox()
        TXTPH1 = New TextBox()
        TXTSCAN = New TextBox()
        TXTSENSOUT = New TextBox()
        TXTSHIFT = New TextBox()
        TXTTEM1 = New TextBox()
        TXTTEM2 = New TextBox()
        TXTTEMPEN = New TextBox()
        TXTTIME = New TextBox()
        TXTWITHLETTER = New TextBox()
        TrendAutoCheck = New CheckBox()
        TrendChart = New DataVisualization.Charting.Chart()
        TrendItem1 = New ToolStripMenuItem()
        TrendItem2 = New ToolStripMenuItem()
        TrendItem3 = New ToolStripMenuItem()
        Y2SeriesCombo = New ComboBox()
        enable_cursor_trend0 = New CheckBox()
        trend_LB1 = New ListBox()
        trend_scatter = New CheckBox()
        SuspendLayout()
        CHANGEBASISToolStripMenuItem.Name = "CHANGEBASISToolStripMenuItem" : CHANGEBASISToolStripMenuItem.Text = "CHANGEBASISToolStripMenuItem"
        REFRESHToolStripMenuItem.Name = "REFRESHToolStripMenuItem" : REFRESHToolStripMenuItem.Text = "REFRESHToolStripMenuItem"
        TRACEToolStripMenuItem.Name = "TRACEToolStripMenuItem" : TRACEToolStripMenuItem.Text = "TRACEToolStripMenuItem"
        TRENDINGToolStripMenuItem.Name = "TRENDINGToolStripMenuItem" : TRENDINGToolStripMenuItem.Text = "TRENDINGToolStripMenuItem"
        THERMOSOLVERToolStripMenuItem.Name = "THERMOSOLVERToolStripMenuItem" : THERMOSOLVERToolStripMenuItem.Text = "THERMOSOLVERToolStripMenuItem"
        MOVECONTROLLINEToolStripMenuItem.Name = "MOVECONTROLLINEToolStripMenuItem" : MOVECONTROLLINEToolStripMenuItem.Text = "MOVECONTROLLINEToolStripMenuItem"
        PRESSURERATIOToolStripMenuItem.Name = "PRESSURERATIOToolStripMenuItem" : PRESSURERATIOToolStripMenuItem.Text = "PRESSURERATIOToolStripMenuItem"
        POLYTROPICHEADToolStripMenuItem.Name = "POLYTROPICHEADToolStripMenuItem" : POLYTROPICHEADToolStripMenuItem.Text = "POLYTROPICHEADToolStripMenuItem"
        VOLUMEFLOWToolStripMenuItem.Name = "VOLUMEFLOWToolStripMenuItem" : VOLUMEFLOWToolStripMenuItem.Text = "VOLUMEFLOWToolStripMenuItem"
        NONDIMENSIONALFLOWToolStripMenuItem.Name = "NONDIMENSIONALFLOWToolStripMenuItem" : NONDIMENSIONALFLOWToolStripMenuItem.Text = "NONDIMENSIONALFLOWToolStripMenuItem"
        TRENDSPLINEToolStripMenuItem.Name = "TRENDSPLINEToolStripMenuItem" : TRENDSPLINEToolStripMenuItem.Text = "TRENDSPLINEToolStripMenuItem"
        TRENDLINEToolStripMenuItem.Name = "TRENDLINEToolStripMenuItem" : TRENDLINEToolStripMenuItem.Text = "TRENDLINEToolStripMenuItem"
        OPTIONFL1ToolStripMenuItem.Name = "OPTIONFL1ToolStripMenuItem" : OPTIONFL1ToolStripMenuItem.Text = "OPTIONFL1ToolStripMenuItem"
        OPTIONFL2ToolStripMenuItem.Name = "OPTIONFL2ToolStripMenuItem" : OPTIONFL2ToolStripMenuItem.Text = "OPTIONFL2ToolStripMenuItem"
        WRITETOLOGFILEToolStripMenuItem.Name = "WRITETOLOGFILEToolStripMenuItem" : WRITETOLOGFILEToolStripMenuItem.Text = "WRITETOLOGFILEToolStripMenuItem"
        MONITORDEVCAPACITYToolStripMenuItem.Name = "MONITORDEVCAPACITYToolStripMenuItem" : MONITORDEVCAPACITYToolStripMenuItem.Text = "MONITORDEVCAPACITYToolStripMenuItem"
        SCANONLYWSCATTERToolStripMenuItem.Name = "SCANONLYWSCATTERToolStripMenuItem" : SCANONLYWSCATTERToolStripMenuItem.Text = "SCANONLYWSCATTERToolStripMenuItem"
        POLYTROPICEFFICIENCYToolStripMenuItem.Name = "POLYTROPICEFFICIENCYToolStripMenuItem" : POLYTROPICEFFICIENCYToolStripMenuItem.Text = "POLYTROPICEFFICIENCYToolStripMenuItem"
        DISPLAYToolStripMenuItem.Name = "DISPLAYToolStripMenuItem" : DISPLAYToolStripMenuItem.Text = "DISPLAYToolStripMenuItem"
        AUTOSWITCHSECONDARYAXISToolStripMenuItem.Name = "AUTOSWITCHSECONDARYAXISToolStripMenuItem" : AUTOSWITCHSECONDARYAXISToolStripMenuItem.Text = "AUTOSWITCHSECONDARYAXISToolStripMenuItem"
        TRENDLABELSToolStripMenuItem.Name = "TRENDLABELSToolStripMenuItem" : TRENDLABELSToolStripMenuItem.Text = "TRENDLABELSToolStripMenuItem"
        DISPLAYPRIMARYAXISToolStripMenuItem.Name = "DISPLAYPRIMARYAXISToolStripMenuItem" : DISPLAYPRIMARYAXISToolStripMenuItem.Text = "DISPLAYPRIMARYAXISToolStripMenuItem"
        ChartItem.Name = "ChartItem" : ChartItem.Text = "ChartItem"
        ChartToolStripMenuItem.Name = "ChartToolStripMenuItem" : ChartToolStripMenuItem.Text = "ChartToolStripMenuItem"
        ScatterItem1.Name = "ScatterItem1" : ScatterItem1.Text = "ScatterItem1"
        ScatterItem2.Name = "ScatterItem2" : ScatterItem2.Text = "ScatterItem2"
        ScatterItem3.Name = "ScatterItem3" : ScatterItem3.Text = "ScatterItem3"
        ScatterItem4.Name = "ScatterItem4" : ScatterItem4.Text = "ScatterItem4"
        ScatterItem5.Name = "ScatterItem5" : ScatterItem5.Text = "ScatterItem5"
        ScatterItem6.Name = "ScatterItem6" : ScatterItem6.Text = "ScatterItem6"
        ScatterItem7.Name = "ScatterItem7" : ScatterItem7.Text = "ScatterItem7"
        TSBT_STOP_SCAN.Name = "TSBT_STOP_SCAN" : TSBT_STOP_SCAN.Text = "TSBT_STOP_SCAN"
        TrendItem1.Name = "TrendItem1" : TrendItem1.Text = "TrendItem1"
        TrendItem2.Name = "TrendItem2" : TrendItem2.Text = "TrendItem2"
        TrendItem3.Name = "TrendItem3" : TrendItem3.Text = "TrendItem3"
        ContextMenuStrip1.Items.AddRange(New ToolStripItem() {CHANGEBASISToolStripMenuItem, REFRESHToolStripMenuItem, TRACEToolStripMenuItem, TRENDINGToolStripMenuItem, THERMOSOLVERToolStripMenuItem, ToolStripSeparator1, ToolStripSeparator2, MOVECONTROLLINEToolStripMenuItem, ToolStripSeparator3, PRESSURERATIOToolStripMenuItem, POLYTROPICHEADToolStripMenuItem, ToolStripSeparator4, VOLUMEFLOWToolStripMenuItem, NONDIMENSIONALFLOWToolStripMenuItem, TRENDSPLINEToolStripMenuItem, TRENDLINEToolStripMenuItem, OPTIONFL1ToolStripMenuItem, OPTIONFL2ToolStripMenuItem, ToolStripSeparator5, WRITETOLOGFILEToolStripMenuItem, MONITORDEVCAPACITYToolStripMenuItem, ToolStripSeparator6, SCANONLYWSCATTERToolStripMenuItem, POLYTROPICEFFICIENCYToolStripMenuItem, ToolStripSeparator7, DISPLAYToolStripMenuItem, AUTOSWITCHSECONDARYAXISToolStripMenuItem, TRENDLABELSToolStripMenuItem, DISPLAYPRIMARYAXISToolStripMenuItem})
        Dim menu As New MenuStrip()
        menu.Items.AddRange(New ToolStripItem() {ChartItem, ChartToolStripMenuItem, ScatterItem1, ScatterItem2, ScatterItem3, ScatterItem4, ScatterItem5, ScatterItem6, ScatterItem7, TSBT_STOP_SCAN, TrendItem1, TrendItem2, TrendItem3})
        Dim chartGrid As New TableLayoutPanel With {.Dock = DockStyle.Fill, .ColumnCount = 2, .RowCount = 2}
        chartGrid.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50)) : chartGrid.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50))
        chartGrid.RowStyles.Add(New RowStyle(SizeType.Percent, 50)) : chartGrid.RowStyles.Add(New RowStyle(SizeType.Percent, 50))
        Chart1.Name = "Chart1" : Chart1.Dock = DockStyle.Fill : Chart1.ContextMenuStrip = ContextMenuStrip1
        Chart1.ChartAreas.Add(New DataVisualization.Charting.ChartArea("ChartArea1"))
        Chart1.Legends.Add(New DataVisualization.Charting.Legend("Legend1"))
        chartGrid.Controls.Add(Chart1)
        Chart2.Name = "Chart2" : Chart2.Dock = DockStyle.Fill : Chart2.ContextMenuStrip = ContextMenuStrip1
        Chart2.ChartAreas.Add(New DataVisualization.Charting.ChartArea("ChartArea1"))
        Chart2.Legends.Add(New DataVisualization.Charting.Legend("Legend1"))
        chartGrid.Controls.Add(Chart2)
        ResultChart.Name = "ResultChart" : ResultChart.Dock = DockStyle.Fill : ResultChart.ContextMenuStrip = ContextMenuStrip1
        ResultChart.ChartAreas.Add(New DataVisualization.Charting.ChartArea("ChartArea1"))
        ResultChart.Legends.Add(New DataVisualization.Charting.Legend("Legend1"))
        chartGrid.Controls.Add(ResultChart)
        TrendChart.Name = "TrendChart" : TrendChart.Dock = DockStyle.Fill : TrendChart.ContextMenuStrip = ContextMenuStrip1
        TrendChart.ChartAreas.Add(New DataVisualization.Charting.ChartArea("ChartArea1"))
        TrendChart.Legends.Add(New DataVisualization.Charting.Legend("Legend1"))
        chartGrid.Controls.Add(TrendChart)
        Dim side As New FlowLayoutPanel With {.Dock = DockStyle.Right, .Width = 330, .AutoScroll = True}
        TextBox1.Name = "TextBox1"
        Label1.Name = "Label1" : Label1.Text = "Label1" : Label1.AutoSize = True
        TextBox2.Name = "TextBox2"
        TextBox3.Name = "TextBox3"
        Label6.Name = "Label6" : Label6.Text = "Label6" : Label6.AutoSize = True
        TextBox4.Name = "TextBox4"
        Label7.Name = "Label7" : Label7.Text = "Label7" : Label7.AutoSize = True
        TextBox5.Name = "TextBox5"
        Label8.Name = "Label8" : Label8.Text = "Label8" : Label8.AutoSize = True
        TextBox6.Name = "TextBox6"
        Label9.Name = "Label9" : Label9.Text = "Label9" : Label9.AutoSize = True
        TextBox7.Name = "TextBox7"
        Label10.Name = "Label10" : Label10.Text = "Label10" : Label10.AutoSize = True
        TextBox8.Name = "TextBox8"
        Label11.Name = "Label11" : Label11.Text = "Label11" : Label11.AutoSize = True
        TextBox9.Name = "TextBox9"
        Label12.Name = "Label12" : Label12.Text = "Label12" : Label12.AutoSize = True
        TextBox10.Name = "TextBox10"
        Label13.Name = "Label13" : Label13.Text = "Label13" : Label13.AutoSize = True
        TextBox11.Name = "TextBox11"
        Label18.Name = "Label18" : Label18.Text = "Label18" : Label18.AutoSize = True
        Label19.Name = "Label19" : Label19.Text = "Label19" : Label19.AutoSize = True
        Label20.Name = "Label20" : Label20.Text = "Label20" : Label20.AutoSize = True
        Label25.Name = "Label25" : Label25.Text = "Label25" : Label25.AutoSize = True
        Label14.Name = "Label14" : Label14.Text = "Label14" : Label14.AutoSize = True
        TextBox12.Name = "TextBox12"
        Label15.Name = "Label15" : Label15.Text = "Label15" : Label15.AutoSize = True
        TextBox13.Name = "TextBox13"
        Label16.Name = "Label16" : Label16.Text = "Label16" : Label16.AutoSize = True
        TextBox14.Name = "TextBox14"
        Label22.Name = "Label22" : Label22.Text = "Label22" : Label22.AutoSize = True
        TextBox15.Name = "TextBox15"
        Label17.Name = "Label17" : Label17.Text = "Label17" : Label17.AutoSize = True
        TextBox16.Name = "TextBox16"
        TableLayoutPanel1.Name = "TableLayoutPanel1" : TableLayoutPanel1.Size = New Size(120, 60)
        TableLayoutPanel3.Name = "TableLayoutPanel3" : TableLayoutPanel3.Size = New Size(120, 60)
        Label21.Name = "Label21" : Label21.Text = "Label21" : Label21.AutoSize = True
        TableLayoutPanel4.Name = "TableLayoutPanel4" : TableLayoutPanel4.Size = New Size(120, 60)
        TableLayoutPanel2.Name = "TableLayoutPanel2" : TableLayoutPanel2.Size = New Size(120, 60)
        Label23.Name = "Label23" : Label23.Text = "Label23" : Label23.AutoSize = True
        Label24.Name = "Label24" : Label24.Text = "Label24" : Label24.AutoSize = True
        Label26.Name = "Label26" : Label26.Text = "Label26" : Label26.AutoSize = True
        Label27.Name = "Label27" : Label27.Text = "Label27" : Label27.AutoSize = True
        Label2.Name = "Label2" : Label2.Text = "Label2" : Label2.AutoSize = True
        Label3.Name = "Label3" : Label3.Text = "Label3" : Label3.AutoSize = True
        Label30.Name = "Label30" : Label30.Text = "Label30" : Label30.AutoSize = True
        Label39.Name = "Label39" : Label39.Text = "Label39" : Label39.AutoSize = True
        Label36.Name = "Label36" : Label36.Text = "Label36" : Label36.AutoSize = True
        Label37.Name = "Label37" : Label37.Text = "Label37" : Label37.AutoSize = True
        Label38.Name = "Label38" : Label38.Text = "Label38" : Label38.AutoSize = True
        Label40.Name = "Label40" : Label40.Text = "Label40" : Label40.AutoSize = True
        Label41.Name = "Label41" : Label41.Text = "Label41" : Label41.AutoSize = True
        TextBox17.Name = "TextBox17"
        TextBox18.Name = "TextBox18"
        TextBox19.Name = "TextBox19"
        Panel1.Name = "Panel1" : Panel1.Size = New Size(120, 60)
        Panel3.Name = "Panel3" : Panel3.Size = New Size(120, 60)
        Panel2.Name = "Panel2" : Panel2.Size = New Size(120, 60)
        TextBox22.Name = "TextBox22"
        TextBox21.Name = "TextBox21"
        TextBox20.Name = "TextBox20"
        Label45.Name = "Label45" : Label45.Text = "Label45" : Label45.AutoSize = True
        Label44.Name = "Label44" : Label44.Text = "Label44" : Label44.AutoSize = True
        Label43.Name = "Label43" : Label43.Text = "Label43" : Label43.AutoSize = True
        Label42.Name = "Label42" : Label42.Text = "Label42" : Label42.AutoSize = True
        Label48.Name = "Label48" : Label48.Text = "Label48" : Label48.AutoSize = True
        Label47.Name = "Label47" : Label47.Text = "Label47" : Label47.AutoSize = True
        Label46.Name = "Label46" : Label46.Text = "Label46" : Label46.AutoSize = True
        CheckBox1.Name = "CheckBox1" : CheckBox1.Text = "CheckBox1" : CheckBox1.AutoSize = True
        Button1.Name = "Button1" : Button1.Text = "Button1" : Button1.AutoSize = True
        Button2.Name = "Button2" : Button2.Text = "Button2" : Button2.AutoSize = True
        Button3.Name = "Button3" : Button3.Text = "Button3" : Button3.AutoSize = True
        Button4.Name = "Button4" : Button4.Text = "Button4" : Button4.AutoSize = True
        Button5.Name = "Button5" : Button5.Text = "Button5" : Button5.AutoSize = True
        Label50.Name = "Label50" : Label50.Text = "Label50" : Label50.AutoSize = True
        Label51.Name = "Label51" : Label51.Text = "Label51" : Label51.AutoSize = True
        Label52.Name = "Label52" : Label52.Text = "Label52" : Label52.AutoSize = True
        Label53.Name = "Label53" : Label53.Text = "Label53" : Label53.AutoSize = True
        TextBox24.Name = "TextBox24"
        TextBox23.Name = "TextBox23"
        Label54.Name = "Label54" : Label54.Text = "Label54" : Label54.AutoSize = True
        Label55.Name = "Label55" : Label55.Text = "Label55" : Label55.AutoSize = True
        TextBox25.Name = "TextBox25"
        Label59.Name = "Label59" : Label59.Text = "Label59" : Label59.AutoSize = True
        Label60.Name = "Label60" : Label60.Text = "Label60" : Label60.AutoSize = True
        Label61.Name = "Label61" : Label61.Text = "Label61" : Label61.AutoSize = True
        Label29.Name = "Label29" : Label29.Text = "Label29" : Label29.AutoSize = True
        Label32.Name = "Label32" : Label32.Text = "Label32" : Label32.AutoSize = True
        TextBox26.Name = "TextBox26"
        Label34.Name = "Label34" : Label34.Text = "Label34" : Label34.AutoSize = True
        Label49.Name = "Label49" : Label49.Text = "Label49" : Label49.AutoSize = True
        TextBox27.Name = "TextBox27"
        Label56.Name = "Label56" : Label56.Text = "Label56" : Label56.AutoSize = True
        TextBox28.Name = "TextBox28"
        Label57.Name = "Label57" : Label57.Text = "Label57" : Label57.AutoSize = True
        Label63.Name = "Label63" : Label63.Text = "Label63" : Label63.AutoSize = True
        Label64.Name = "Label64" : Label64.Text = "Label64" : Label64.AutoSize = True
        Label65.Name = "Label65" : Label65.Text = "Label65" : Label65.AutoSize = True
        Button6.Name = "Button6" : Button6.Text = "Button6" : Button6.AutoSize = True
        Button7.Name = "Button7" : Button7.Text = "Button7" : Button7.AutoSize = True
        Panel4.Name = "Panel4" : Panel4.Size = New Size(120, 60)
        Panel5.Name = "Panel5" : Panel5.Size = New Size(120, 60)
        Button8.Name = "Button8" : Button8.Text = "Button8" : Button8.AutoSize = True
        Button9.Name = "Button9" : Button9.Text = "Button9" : Button9.AutoSize = True
        Label33.Name = "Label33" : Label33.Text = "Label33" : Label33.AutoSize = True
        TextBox29.Name = "TextBox29"
        Label35.Name = "Label35" : Label35.Text = "Label35" : Label35.AutoSize = True
        TextBox30.Name = "TextBox30"
        Panel6.Name = "Panel6" : Panel6.Size = New Size(120, 60)
        Button10.Name = "Button10" : Button10.Text = "Button10" : Button10.AutoSize = True
        Button11.Name = "Button11" : Button11.Text = "Button11" : Button11.AutoSize = True
        CheckBox2.Name = "CheckBox2" : CheckBox2.Text = "CheckBox2" : CheckBox2.AutoSize = True
        TextBox31.Name = "TextBox31"
        TextBox32.Name = "TextBox32"
        TextBox33.Name = "TextBox33"
        TextBox34.Name = "TextBox34"
        Label62.Name = "Label62" : Label62.Text = "Label62" : Label62.AutoSize = True
        Label5.Name = "Label5" : Label5.Text = "Label5" : Label5.AutoSize = True
        TextBox38.Name = "TextBox38"
        TextBox37.Name = "TextBox37"
        TextBox36.Name = "TextBox36"
        TextBox35.Name = "TextBox35"
        TextBox39.Name = "TextBox39"
        Label31.Name = "Label31" : Label31.Text = "Label31" : Label31.AutoSize = True
        CheckBox3.Name = "CheckBox3" : CheckBox3.Text = "CheckBox3" : CheckBox3.AutoSize = True
        Label69.Name = "Label69" : Label69.Text = "Label69" : Label69.AutoSize = True
        TextBox40.Name = "TextBox40"
        TextBox43.Name = "TextBox43"
        TextBox42.Name = "TextBox42"
        TextBox41.Name = "TextBox41"
        Label70.Name = "Label70" : Label70.Text = "Label70" : Label70.AutoSize = True
        TextBox44.Name = "TextBox44"
        Label72.Name = "Label72" : Label72.Text = "Label72" : Label72.AutoSize = True
        Label71.Name = "Label71" : Label71.Text = "Label71" : Label71.AutoSize = True
        Label73.Name = "Label73" : Label73.Text = "Label73" : Label73.AutoSize = True
        Label74.Name = "Label74" : Label74.Text = "Label74" : Label74.AutoSize = True
        TextBox45.Name = "TextBox45"
        TextBox46.Name = "TextBox46"
        Label75.Name = "Label75" : Label75.Text = "Label75" : Label75.AutoSize = True
        Panel7.Name = "Panel7" : Panel7.Size = New Size(120, 60)
        Button12.Name = "Button12" : Button12.Text = "Button12" : Button12.AutoSize = True
        Button13.Name = "Button13" : Button13.Text = "Button13" : Button13.AutoSize = True
        TableLayoutPanel5.Name = "TableLayoutPanel5" : TableLayoutPanel5.Size = New Size(120, 60)
        TextBox50.Name = "TextBox50"
        Label28.Name = "Label28" : Label28.Text = "Label28" : Label28.AutoSize = True
        Label58.Name = "Label58" : Label58.Text = "Label58" : Label58.AutoSize = True
        Label67.Name = "Label67" : Label67.Text = "Label67" : Label67.AutoSize = True
        TableLayoutPanel7.Name = "TableLayoutPanel7" : TableLayoutPanel7.Size = New Size(120, 60)
        Label4.Name = "Label4" : Label4.Text = "Label4" : Label4.AutoSize = True
        TableLayoutPanel6.Name = "TableLayoutPanel6" : TableLayoutPanel6.Size = New Size(120, 60)
        Label66.Name = "Label66" : Label66.Text = "Label66" : Label66.AutoSize = True
        CheckBox4.Name = "CheckBox4" : CheckBox4.Text = "CheckBox4" : CheckBox4.AutoSize = True
        CheckBox5.Name = "CheckBox5" : CheckBox5.Text = "CheckBox5" : CheckBox5.AutoSize = True
        CheckBox6.Name = "CheckBox6" : CheckBox6.Text = "CheckBox6" : CheckBox6.AutoSize = True
        CheckBox7.Name = "CheckBox7" : CheckBox7.Text = "CheckBox7" : CheckBox7.AutoSize = True
        CheckBox8.Name = "CheckBox8" : CheckBox8.Text = "CheckBox8" : CheckBox8.AutoSize = True
        Label68.Name = "Label68" : Label68.Text = "Label68" : Label68.AutoSize = True
        TableLayoutPanel8.Name = "TableLayoutPanel8" : TableLayoutPanel8.Size = New Size(120, 60)
        TableLayoutPanel9.Name = "TableLayoutPanel9" : TableLayoutPanel9.Size = New Size(120, 60)
        TableLayoutPanel10.Name = "TableLayoutPanel10" : TableLayoutPanel10.Size = New Size(120, 60)
        Label76.Name = "Label76" : Label76.Text = "Label76" : Label76.AutoSize = True
        CheckBox9.Name = "CheckBox9" : CheckBox9.Text = "CheckBox9" : CheckBox9.AutoSize = True
        CheckBox11.Name = "CheckBox11" : CheckBox11.Text = "CheckBox11" : CheckBox11.AutoSize = True
        CheckBox10.Name = "CheckBox10" : CheckBox10.Text = "CheckBox10" : CheckBox10.AutoSize = True
        TableLayoutPanel11.Name = "TableLayoutPanel11" : TableLayoutPanel11.Size = New Size(120, 60)
        TableLayoutPanel12.Name = "TableLayoutPanel12" : TableLayoutPanel12.Size = New Size(120, 60)
        TableLayoutPanel13.Name = "TableLayoutPanel13" : TableLayoutPanel13.Size = New Size(120, 60)
        Panel8.Name = "Panel8" : Panel8.Size = New Size(120, 60)
        CheckBox12.Name = "CheckBox12" : CheckBox12.Text = "CheckBox12" : CheckBox12.AutoSize = True
        ComboBox1.Name = "ComboBox1"
        TableLayoutPanel14.Name = "TableLayoutPanel14" : TableLayoutPanel14.Size = New Size(120, 60)
        Label77.Name = "Label77" : Label77.Text = "Label77" : Label77.AutoSize = True
        CheckBox13.Name = "CheckBox13" : CheckBox13.Text = "CheckBox13" : CheckBox13.AutoSize = True
        TableLayoutPanel15.Name = "TableLayoutPanel15" : TableLayoutPanel15.Size = New Size(120, 60)
        CheckBox14.Name = "CheckBox14" : CheckBox14.Text = "CheckBox14" : CheckBox14.AutoSize = True
        Label78.Name = "Label78" : Label78.Text = "Label78" : Label78.AutoSize = True
        Button14.Name = "Button14" : Button14.Text = "Button14" : Button14.AutoSize = True
        Button17.Name = "Button17" : Button17.Text = "Button17" : Button17.AutoSize = True
        Button18.Name = "Button18" : Button18.Text = "Button18" : Button18.AutoSize = True
        Button20.Name = "Button20" : Button20.Text = "Button20" : Button20.AutoSize = True
        Button21.Name = "Button21" : Button21.Text = "Button21" : Button21.AutoSize = True
        Button24.Name = "Button24" : Button24.Text = "Button24" : Button24.AutoSize = True
        Button25.Name = "Button25" : Button25.Text = "Button25" : Button25.AutoSize = True
        Button26.Name = "Button26" : Button26.Text = "Button26" : Button26.AutoSize = True
        Button27.Name = "Button27" : Button27.Text = "Button27" : Button27.AutoSize = True
        Button28.Name = "Button28" : Button28.Text = "Button28" : Button28.AutoSize = True
        Button30.Name = "Button30" : Button30.Text = "Button30" : Button30.AutoSize = True
        Button31.Name = "Button31" : Button31.Text = "Button31" : Button31.AutoSize = True
        Button32.Name = "Button32" : Button32.Text = "Button32" : Button32.AutoSize = True
        Button33.Name = "Button33" : Button33.Text = "Button33" : Button33.AutoSize = True
        CalibrateCheck.Name = "CalibrateCheck" : CalibrateCheck.Text = "CalibrateCheck" : CalibrateCheck.AutoSize = True
        CheckBox60.Name = "CheckBox60" : CheckBox60.Text = "CheckBox60" : CheckBox60.AutoSize = True
        CheckBox61.Name = "CheckBox61" : CheckBox61.Text = "CheckBox61" : CheckBox61.AutoSize = True
        CheckBox62.Name = "CheckBox62" : CheckBox62.Text = "CheckBox62" : CheckBox62.AutoSize = True
        CheckBox63.Name = "CheckBox63" : CheckBox63.Text = "CheckBox63" : CheckBox63.AutoSize = True
        CheckBox64.Name = "CheckBox64" : CheckBox64.Text = "CheckBox64" : CheckBox64.AutoSize = True
        CheckBox65.Name = "CheckBox65" : CheckBox65.Text = "CheckBox65" : CheckBox65.AutoSize = True
        CheckBox66.Name = "CheckBox66" : CheckBox66.Text = "CheckBox66" : CheckBox66.AutoSize = True
        CheckBox67.Name = "CheckBox67" : CheckBox67.Text = "CheckBox67" : CheckBox67.AutoSize = True
        CheckBox68.Name = "CheckBox68" : CheckBox68.Text = "CheckBox68" : CheckBox68.AutoSize = True
        CheckBox69.Name = "CheckBox69" : CheckBox69.Text = "CheckBox69" : CheckBox69.AutoSize = True
        CheckBox71.Name = "CheckBox71" : CheckBox71.Text = "CheckBox71" : CheckBox71.AutoSize = True
        CheckBox85.Name = "CheckBox85" : CheckBox85.Text = "CheckBox85" : CheckBox85.AutoSize = True
        CheckBox86.Name = "CheckBox86" : CheckBox86.Text = "CheckBox86" : CheckBox86.AutoSize = True
        CheckBox87.Name = "CheckBox87" : CheckBox87.Text = "CheckBox87" : CheckBox87.AutoSize = True
        CtrlP5.Name = "CtrlP5" : CtrlP5.Text = "CtrlP5" : CtrlP5.AutoSize = True
        LBLTOTALSHOTS.Name = "LBLTOTALSHOTS" : LBLTOTALSHOTS.Text = "LBLTOTALSHOTS" : LBLTOTALSHOTS.AutoSize = True
        MessageList.Name = "MessageList" : MessageList.Size = New Size(120, 60)
        NumericUpDown13.Name = "NumericUpDown13"
        NumericUpDown14.Name = "NumericUpDown14"
        NumericUpDown15.Name = "NumericUpDown15"
        NumericUpDown16.Name = "NumericUpDown16"
        Panel0.Name = "Panel0" : Panel0.Size = New Size(120, 60)
        Panel00.Name = "Panel00" : Panel00.Size = New Size(120, 60)
        Panel26.Name = "Panel26" : Panel26.Size = New Size(120, 60)
        SecondaryCheck5.Name = "SecondaryCheck5" : SecondaryCheck5.Text = "SecondaryCheck5" : SecondaryCheck5.AutoSize = True
        SecondaryCheck6.Name = "SecondaryCheck6" : SecondaryCheck6.Text = "SecondaryCheck6" : SecondaryCheck6.AutoSize = True
        SecondaryCheck7.Name = "SecondaryCheck7" : SecondaryCheck7.Text = "SecondaryCheck7" : SecondaryCheck7.AutoSize = True
        SecondaryCheck9.Name = "SecondaryCheck9" : SecondaryCheck9.Text = "SecondaryCheck9" : SecondaryCheck9.AutoSize = True
        SecondaryCheck10.Name = "SecondaryCheck10" : SecondaryCheck10.Text = "SecondaryCheck10" : SecondaryCheck10.AutoSize = True
        TSBT_PAUSE_SCAN.Name = "TSBT_PAUSE_SCAN" : TSBT_PAUSE_SCAN.Text = "TSBT_PAUSE_SCAN" : TSBT_PAUSE_SCAN.AutoSize = True
        TXTCOMMENT.Name = "TXTCOMMENT"
        TXTCULTYPE.Name = "TXTCULTYPE"
        TXTCYCLE.Name = "TXTCYCLE"
        TXTCYCLENO.Name = "TXTCYCLENO"
        TXTDATE.Name = "TXTDATE"
        TXTGLYCOL.Name = "TXTGLYCOL"
        TXTINOCMED.Name = "TXTINOCMED"
        TXTINOCSHIFT.Name = "TXTINOCSHIFT"
        TXTINOCTYPE.Name = "TXTINOCTYPE"
        TXTLEVELEN.Name = "TXTLEVELEN"
        TXTPH1.Name = "TXTPH1"
        TXTSCAN.Name = "TXTSCAN"
        TXTSENSOUT.Name = "TXTSENSOUT"
        TXTSHIFT.Name = "TXTSHIFT"
        TXTTEM1.Name = "TXTTEM1"
        TXTTEM2.Name = "TXTTEM2"
        TXTTEMPEN.Name = "TXTTEMPEN"
        TXTTIME.Name = "TXTTIME"
        TXTWITHLETTER.Name = "TXTWITHLETTER"
        TrendAutoCheck.Name = "TrendAutoCheck" : TrendAutoCheck.Text = "TrendAutoCheck" : TrendAutoCheck.AutoSize = True
        Y2SeriesCombo.Name = "Y2SeriesCombo"
        enable_cursor_trend0.Name = "enable_cursor_trend0" : enable_cursor_trend0.Text = "enable_cursor_trend0" : enable_cursor_trend0.AutoSize = True
        trend_LB1.Name = "trend_LB1" : trend_LB1.Size = New Size(120, 60)
        trend_scatter.Name = "trend_scatter" : trend_scatter.Text = "trend_scatter" : trend_scatter.AutoSize = True
        side.Controls.AddRange(New Control() {TextBox1, Label1, TextBox2, TextBox3, Label6, TextBox4, Label7, TextBox5, Label8, TextBox6, Label9, TextBox7, Label10, TextBox8, Label11, TextBox9, Label12, TextBox10, Label13, TextBox11, Label18, Label19, Label20, Label25, Label14, TextBox12, Label15, TextBox13, Label16, TextBox14, Label22, TextBox15, Label17, TextBox16, TableLayoutPanel1, TableLayoutPanel3, Label21, TableLayoutPanel4, TableLayoutPanel2, Label23, Label24, Label26, Label27, Label2, Label3, Label30, Label39, Label36, Label37, Label38, Label40, Label41, TextBox17, TextBox18, TextBox19, Panel1, Panel3, Panel2, TextBox22, TextBox21, TextBox20, Label45, Label44, Label43, Label42, Label48, Label47, Label46, CheckBox1, Button1, Button2, Button3, Button4, Button5, Label50, Label51, Label52, Label53, TextBox24, TextBox23, Label54, Label55, TextBox25, Label59, Label60, Label61, Label29, Label32, TextBox26, Label34, Label49, TextBox27, Label56, TextBox28, Label57, Label63, Label64, Label65, Button6, Button7, Panel4, Panel5, Button8, Button9, Label33, TextBox29, Label35, TextBox30, Panel6, Button10, Button11, CheckBox2, TextBox31, TextBox32, TextBox33, TextBox34, Label62, Label5, TextBox38, TextBox37, TextBox36, TextBox35, TextBox39, Label31, CheckBox3, Label69, TextBox40, TextBox43, TextBox42, TextBox41, Label70, TextBox44, Label72, Label71, Label73, Label74, TextBox45, TextBox46, Label75, Panel7, Button12, Button13, TableLayoutPanel5, TextBox50, Label28, Label58, Label67, TableLayoutPanel7, Label4, TableLayoutPanel6, Label66, CheckBox4, CheckBox5, CheckBox6, CheckBox7, CheckBox8, Label68, TableLayoutPanel8, TableLayoutPanel9, TableLayoutPanel10, Label76, CheckBox9, CheckBox11, CheckBox10, TableLayoutPanel11, TableLayoutPanel12, TableLayoutPanel13, Panel8, CheckBox12, ComboBox1, TableLayoutPanel14, Label77, CheckBox13, TableLayoutPanel15, CheckBox14, Label78, Button14, Button17, Button18, Button20, Button21, Button24, Button25, Button26, Button27, Button28, Button30, Button31, Button32, Button33, CalibrateCheck, CheckBox60, CheckBox61, CheckBox62, CheckBox63, CheckBox64, CheckBox65, CheckBox66, CheckBox67, CheckBox68, CheckBox69, CheckBox71, CheckBox85, CheckBox86, CheckBox87, CtrlP5, LBLTOTALSHOTS, MessageList, NumericUpDown13, NumericUpDown14, NumericUpDown15, NumericUpDown16, Panel0, Panel00, Panel26, SecondaryCheck5, SecondaryCheck6, SecondaryCheck7, SecondaryCheck9, SecondaryCheck10, TSBT_PAUSE_SCAN, TXTCOMMENT, TXTCULTYPE, TXTCYCLE, TXTCYCLENO, TXTDATE, TXTGLYCOL, TXTINOCMED, TXTINOCSHIFT, TXTINOCTYPE, TXTLEVELEN, TXTPH1, TXTSCAN, TXTSENSOUT, TXTSHIFT, TXTTEM1, TXTTEM2, TXTTEMPEN, TXTTIME, TXTWITHLETTER, TrendAutoCheck, Y2SeriesCombo, enable_cursor_trend0, trend_LB1, trend_scatter})
        ' The handlers of Form33.Handlers.vb, joined to the controls that they show, hide, step or read.
        TXTCYCLE.Text = "0"
        NumericUpDown15.Minimum = 1
        AddHandler CHANGEBASISToolStripMenuItem.Click, AddressOf SearchScatterByInput
        AddHandler REFRESHToolStripMenuItem.Click, AddressOf RefreshPlots
        AddHandler ResultChart.MouseMove, AddressOf UpdateCursorTooltips
        AddHandler TrendChart.MouseMove, AddressOf UpdateTrendTooltips
        AddHandler CheckBox1.CheckedChanged, AddressOf ToggleViewMode
        AddHandler TSBT_PAUSE_SCAN.Click, AddressOf PauseTrendAndDisable
        AddHandler TSBT_STOP_SCAN.Click, AddressOf ConfirmStopTrend
        AddHandler ChartToolStripMenuItem.Click, AddressOf StartTrendMonitoring
        AddHandler Button20.Click, AddressOf DecrementScatterIndex
        AddHandler Button21.Click, AddressOf IncrementScatterIndex
        AddHandler Button24.Click, AddressOf DecreaseHalfStep
        AddHandler Button25.Click, AddressOf IncreaseHalfStep
        AddHandler CheckBox68.CheckedChanged, AddressOf SyncPanelVisibility
        AddHandler Button17.Click, AddressOf ActivateScatterMode
        AddHandler Button18.Click, AddressOf ActivateTrendMode
        AddHandler Button26.Click, AddressOf ActivateAlternateMode
        AddHandler Button27.Click, AddressOf DeactivateAlternateMode
        AddHandler Button28.Click, AddressOf ShowSecondaryPanel
        AddHandler CheckBox61.CheckedChanged, AddressOf ToggleLabelText
        AddHandler CheckBox65.Click, AddressOf SelectThirdOption
        AddHandler CheckBox62.Click, AddressOf SelectFirstOption
        AddHandler CheckBox85.CheckedChanged, AddressOf ToggleBkCaption
        AddHandler CheckBox86.CheckedChanged, AddressOf ToggleBLCaption
        AddHandler CheckBox63.CheckedChanged, AddressOf ToggleBlCaptionAlt
        AddHandler CheckBox87.CheckedChanged, AddressOf ToggleBMCaption
        AddHandler CheckBox64.CheckedChanged, AddressOf ToggleBmCaptionAlt
        AddHandler Button30.Click, AddressOf ResetToScatterView
        AddHandler CheckBox71.CheckedChanged, AddressOf SyncSeriesCheck
        AddHandler CheckBox69.CheckedChanged, AddressOf SyncLegendCheck
        AddHandler enable_cursor_trend0.CheckedChanged, AddressOf SyncOptionVisibility
        Controls.Add(chartGrid) : Controls.Add(side) : Controls.Add(menu)
        MainMenuStrip = menu
        ClientSize = New Size(1100, 700)
        Name = "Form33"
        Text = "Form33"
        ResumeLayout(False)
        PerformLayout()
    End Sub

End Class
End Namespace
