' Accessors: the code reads MainForm's controls as GetX() (ChartBuilder through the default
' instance); each returns the declared control X (the ...Text field where GetX names ...TextBox).
Partial Class MainForm

    Friend Function GetAjustFlow100Dsn1Txt() As System.Windows.Forms.TextBox
        Return AjustFlow100Dsn1Txt
    End Function

    Friend Function GetAjustFlow100Dsn2Txt() As System.Windows.Forms.TextBox
        Return AjustFlow100Dsn2Txt
    End Function

    Friend Function GetAjustFlow100Dsn3Txt() As System.Windows.Forms.TextBox
        Return AjustFlow100Dsn3Txt
    End Function

    Friend Function GetAjustHead100Dsn1Txt() As System.Windows.Forms.TextBox
        Return AjustHead100Dsn1Txt
    End Function

    Friend Function GetAjustHead100Dsn2Txt() As System.Windows.Forms.TextBox
        Return AjustHead100Dsn2Txt
    End Function

    Friend Function GetAjustHead100Dsn3Txt() As System.Windows.Forms.TextBox
        Return AjustHead100Dsn3Txt
    End Function

    Friend Function GetAntisurgeValveCvToolStripMenuItem() As ToolStripMenuItem
        Return AntisurgeValveCvToolStripMenuItem
    End Function

    Friend Function GetAsvConfTxt() As TextBox
        Return AsvConfTxt
    End Function

    Friend Function GetCP1Txt() As System.Windows.Forms.TextBox
        Return CP1Txt
    End Function

    Friend Function GetCaclMassFlowTxt() As System.Windows.Forms.TextBox
        Return CaclMassFlowTxt
    End Function

    Friend Function GetCalcEnth1hpTxt() As System.Windows.Forms.TextBox
        Return CalcEnth1hpTxt
    End Function

    Friend Function GetCalcEnth2hpTxt() As System.Windows.Forms.TextBox
        Return CalcEnth2hpTxt
    End Function

    Friend Function GetCalcMWTxt() As System.Windows.Forms.TextBox
        Return CalcMWTxt
    End Function

    Friend Function GetCalcTotGasPercentTxt() As System.Windows.Forms.TextBox
        Return CalcTotGasPercentTxt
    End Function

    Friend Function GetChart1() As System.Windows.Forms.DataVisualization.Charting.Chart
        Return Chart1
    End Function

    Friend Function GetCheckBox1() As CheckBox
        Return CheckBox1
    End Function

    Friend Function GetComboBox1() As ComboBox
        Return ComboBox1
    End Function

    Friend Function GetComboBox10() As ComboBox
        Return ComboBox10
    End Function

    Friend Function GetComboBox11() As System.Windows.Forms.ComboBox
        Return ComboBox11
    End Function

    Friend Function GetComboBox12() As ComboBox
        Return ComboBox12
    End Function

    Friend Function GetComboBox2() As ComboBox
        Return ComboBox2
    End Function

    Friend Function GetComboBox3() As ComboBox
        Return ComboBox3
    End Function

    Friend Function GetComboBox4() As ComboBox
        Return ComboBox4
    End Function

    Friend Function GetComboBox5() As ComboBox
        Return ComboBox5
    End Function

    Friend Function GetComboBox6() As ComboBox
        Return ComboBox6
    End Function

    Friend Function GetComboBox7() As ComboBox
        Return ComboBox7
    End Function

    Friend Function GetComboBox8() As System.Windows.Forms.ComboBox
        Return ComboBox8
    End Function

    Friend Function GetComboBox9() As System.Windows.Forms.ComboBox
        Return ComboBox9
    End Function

    Friend Function GetControlLineCbox() As System.Windows.Forms.ComboBox
        Return ControlLineCbox
    End Function

    Friend Function GetD2LowerTxt() As System.Windows.Forms.TextBox
        Return D2LowerTxt
    End Function

    Friend Function GetD2UpperTxt() As System.Windows.Forms.TextBox
        Return D2UpperTxt
    End Function

    Friend Function GetDataGridView1() As System.Windows.Forms.DataGridView
        Return DataGridView1
    End Function

    Friend Function GetDdlDriver() As ComboBox
        Return DdlDriver
    End Function

    Friend Function GetDdlEmType() As ComboBox
        Return DdlEmType
    End Function

    Friend Function GetDdlLoad() As ComboBox
        Return DdlLoad
    End Function

    Friend Function GetDdlStType() As ComboBox
        Return DdlStType
    End Function

    Friend Function GetDesign1Cbox() As System.Windows.Forms.ComboBox
        Return Design1Cbox
    End Function

    Friend Function GetDesign2Cbox() As System.Windows.Forms.ComboBox
        Return Design2Cbox
    End Function

    Friend Function GetDesign3Cbox() As System.Windows.Forms.ComboBox
        Return Design3Cbox
    End Function

    Friend Function GetDpUnitCbox() As System.Windows.Forms.ComboBox
        Return DpUnitCbox
    End Function

    Friend Function GetEffVsFlowArrayTxt() As System.Windows.Forms.TextBox
        Return EffVsFlowArrayTxt
    End Function

    Friend Function GetEffVsSpeedArrayTxt() As System.Windows.Forms.TextBox
        Return EffVsSpeedArrayTxt
    End Function

    Friend Function GetEnth1Txt() As System.Windows.Forms.TextBox
        Return Enth1Txt
    End Function

    Friend Function GetEntrop1Txt() As System.Windows.Forms.TextBox
        Return Entrop1Txt
    End Function

    Friend Function GetEtapDsn3TextBox() As System.Windows.Forms.TextBox
        Return EtapDsn3Text
    End Function

    Friend Function GetFiDsn3TextBox() As System.Windows.Forms.TextBox
        Return FiDsn3Text
    End Function

    Friend Function GetFlowShiftDsn1Txt() As System.Windows.Forms.TextBox
        Return FlowShiftDsn1Txt
    End Function

    Friend Function GetFlowShiftDsn2Txt() As System.Windows.Forms.TextBox
        Return FlowShiftDsn2Txt
    End Function

    Friend Function GetFlowShiftDsn3Txt() As System.Windows.Forms.TextBox
        Return FlowShiftDsn3Txt
    End Function

    Friend Function GetFlowUnitCbox() As System.Windows.Forms.ComboBox
        Return FlowUnitCbox
    End Function

    Friend Function GetFlowValuesArrayTextBox() As System.Windows.Forms.TextBox
        Return FlowValuesArrayText
    End Function

    Friend Function GetFmdConfTxt() As System.Windows.Forms.TextBox
        Return FmdConfTxt
    End Function

    Friend Function GetGibbs1Txt() As System.Windows.Forms.TextBox
        Return Gibbs1Txt
    End Function

    Friend Function GetHeadShiftDsn1Txt() As System.Windows.Forms.TextBox
        Return HeadShiftDsn1Txt
    End Function

    Friend Function GetHeadShiftDsn2Txt() As System.Windows.Forms.TextBox
        Return HeadShiftDsn2Txt
    End Function

    Friend Function GetHeadShiftDsn3Txt() As System.Windows.Forms.TextBox
        Return HeadShiftDsn3Txt
    End Function

    Friend Function GetHeadVsFlowArrayTextBox() As System.Windows.Forms.TextBox
        Return HeadVsFlowArrayTextBox
    End Function

    Friend Function GetHelm1Txt() As System.Windows.Forms.TextBox
        Return Helm1Txt
    End Function

    Friend Function GetHpDsn3TextBox() As System.Windows.Forms.TextBox
        Return HpDsn3Text
    End Function

    Friend Function GetInpFileTxt() As System.Windows.Forms.TextBox
        Return InpFileTxt
    End Function

    Friend Function GetIntern1Txt() As System.Windows.Forms.TextBox
        Return Intern1Txt
    End Function

    Friend Function GetJTCoef1Txt() As System.Windows.Forms.TextBox
        Return JTCoef1Txt
    End Function

    Friend Function GetKt1Txt() As System.Windows.Forms.TextBox
        Return Kt1Txt
    End Function

    Friend Function GetKv1Txt() As System.Windows.Forms.TextBox
        Return Kv1Txt
    End Function

    Friend Function GetLabel01() As Label
        Return Label01
    End Function

    Friend Function GetLabel117() As System.Windows.Forms.Label
        Return Label117
    End Function

    Friend Function GetLabel57() As System.Windows.Forms.Label
        Return Label57
    End Function

    Friend Function GetMatchSpeedCbox() As System.Windows.Forms.ComboBox
        Return MatchSpeedCbox
    End Function

    Friend Function GetMinSpeedCbox() As System.Windows.Forms.ComboBox
        Return MinSpeedCbox
    End Function

    Friend Function GetNLowerTxt() As System.Windows.Forms.TextBox
        Return NLowerTxt
    End Function

    Friend Function GetNUpperTxt() As System.Windows.Forms.TextBox
        Return NUpperTxt
    End Function

    Friend Function GetNaceChk() As CheckBox
        Return NaceChk
    End Function

    Friend Function GetOpenFileDialog1() As System.Windows.Forms.OpenFileDialog
        Return OpenFileDialog1
    End Function

    Friend Function GetOperatingCaseCbox() As System.Windows.Forms.ComboBox
        Return OperatingCaseCbox
    End Function

    Friend Function GetOrificeMethSpecifiedChkBox() As System.Windows.Forms.CheckBox
        Return OrificeMethSpecifiedChkBox
    End Function

    Friend Function GetPressureUnitCbox() As System.Windows.Forms.ComboBox
        Return PressureUnitCbox
    End Function

    Friend Function GetPrintDialog() As System.Windows.Forms.PrintDialog
        Return PrintDialog
    End Function

    Friend Function GetPrintDocument() As System.Drawing.Printing.PrintDocument
        Return PrintDocument
    End Function

    Friend Function GetPrintPreviewDialog() As System.Windows.Forms.PrintPreviewDialog
        Return PrintPreviewDialog
    End Function

    Friend Function GetPrjRefTxt() As System.Windows.Forms.TextBox
        Return PrjRefTxt
    End Function

    Friend Function GetPropOnlySpecifiedChkBox() As System.Windows.Forms.CheckBox
        Return PropOnlySpecifiedChkBox
    End Function

    Friend Function GetQ1Dsn3TextBox() As System.Windows.Forms.TextBox
        Return Q1Dsn3Text
    End Function

    Friend Function GetQHCase10ChkBox() As System.Windows.Forms.CheckBox
        Return QHCase10ChkBox
    End Function

    Friend Function GetQHCase1ChkBox() As System.Windows.Forms.CheckBox
        Return QHCase1ChkBox
    End Function

    Friend Function GetQHCase2ChkBox() As System.Windows.Forms.CheckBox
        Return QHCase2ChkBox
    End Function

    Friend Function GetQHCase3ChkBox() As System.Windows.Forms.CheckBox
        Return QHCase3ChkBox
    End Function

    Friend Function GetQHCase4ChkBox() As System.Windows.Forms.CheckBox
        Return QHCase4ChkBox
    End Function

    Friend Function GetQHCase5ChkBox() As System.Windows.Forms.CheckBox
        Return QHCase5ChkBox
    End Function

    Friend Function GetQHCase6ChkBox() As System.Windows.Forms.CheckBox
        Return QHCase6ChkBox
    End Function

    Friend Function GetQHCase7ChkBox() As System.Windows.Forms.CheckBox
        Return QHCase7ChkBox
    End Function

    Friend Function GetQHCase8ChkBox() As System.Windows.Forms.CheckBox
        Return QHCase8ChkBox
    End Function

    Friend Function GetQHCase9ChkBox() As System.Windows.Forms.CheckBox
        Return QHCase9ChkBox
    End Function

    Friend Function GetQHmapBtn() As Button
        Return QHmapBtn
    End Function

    Friend Function GetRatio1CpCvTextBox() As System.Windows.Forms.TextBox
        Return Ratio1CpCvText
    End Function

    Friend Function GetRatio2CpCvTextBox() As System.Windows.Forms.TextBox
        Return Ratio2CpCvText
    End Function

    Friend Function GetRecEtapDsn1Txt() As System.Windows.Forms.TextBox
        Return RecEtapDsn1Txt
    End Function

    Friend Function GetRecEtapDsn2Txt() As System.Windows.Forms.TextBox
        Return RecEtapDsn2Txt
    End Function

    Friend Function GetRecEtapDsn3Txt() As System.Windows.Forms.TextBox
        Return RecEtapDsn3Txt
    End Function

    Friend Function GetRpmDsn3TextBox() As System.Windows.Forms.TextBox
        Return RpmDsn3Text
    End Function

    Friend Function GetSelectDesign1ChkBox() As System.Windows.Forms.CheckBox
        Return SelectDesign1ChkBox
    End Function

    Friend Function GetSelectDesign2ChkBox() As System.Windows.Forms.CheckBox
        Return SelectDesign2ChkBox
    End Function

    Friend Function GetSelectDesign3ChkBox() As System.Windows.Forms.CheckBox
        Return SelectDesign3ChkBox
    End Function

    Friend Function GetShowContourColorsToolStripMenuItem() As System.Windows.Forms.ToolStripMenuItem
        Return ShowContourColorsToolStripMenuItem
    End Function

    Friend Function GetShowEfficiencyMenuItem() As System.Windows.Forms.ToolStripMenuItem
        Return ShowEfficiencyMenuItem
    End Function

    Friend Function GetShowIsoPowerMenuItem() As System.Windows.Forms.ToolStripMenuItem
        Return ShowIsoPowerMenuItem
    End Function

    Friend Function GetShowIsoTemperaturesMenuItem() As System.Windows.Forms.ToolStripMenuItem
        Return ShowIsoTemperaturesMenuItem
    End Function

    Friend Function GetSpeedValuesArrayTxt() As System.Windows.Forms.TextBox
        Return SpeedValuesArrayTxt
    End Function

    Friend Function GetStabTestSpecifiedChkBox() As System.Windows.Forms.CheckBox
        Return StabTestSpecifiedChkBox
    End Function

    Friend Function GetSubdivMethSpecifiedCheckBox() As System.Windows.Forms.CheckBox
        Return SubdivMethSpecifiedCheckBox
    End Function

    Friend Function GetTabControl1() As System.Windows.Forms.TabControl
        Return TabControl1
    End Function

    Friend Function GetTauDsn3TextBox() As System.Windows.Forms.TextBox
        Return TauDsn3Text
    End Function

    Friend Function GetTemperatureUnitCbox() As System.Windows.Forms.ComboBox
        Return TemperatureUnitCbox
    End Function

    Friend Function GetTextBox1() As System.Windows.Forms.TextBox
        Return TextBox1
    End Function

    Friend Function GetTextBox10() As System.Windows.Forms.TextBox
        Return TextBox10
    End Function

    Friend Function GetTextBox11() As System.Windows.Forms.TextBox
        Return TextBox11
    End Function

    Friend Function GetTextBox12() As System.Windows.Forms.TextBox
        Return TextBox12
    End Function

    Friend Function GetTextBox13() As System.Windows.Forms.TextBox
        Return TextBox13
    End Function

    Friend Function GetTextBox14() As System.Windows.Forms.TextBox
        Return TextBox14
    End Function

    Friend Function GetTextBox15() As System.Windows.Forms.TextBox
        Return TextBox15
    End Function

    Friend Function GetTextBox16() As System.Windows.Forms.TextBox
        Return TextBox16
    End Function

    Friend Function GetTextBox17() As System.Windows.Forms.TextBox
        Return TextBox17
    End Function

    Friend Function GetTextBox18() As System.Windows.Forms.TextBox
        Return TextBox18
    End Function

    Friend Function GetTextBox19() As System.Windows.Forms.TextBox
        Return TextBox19
    End Function

    Friend Function GetTextBox2() As System.Windows.Forms.TextBox
        Return TextBox2
    End Function

    Friend Function GetTextBox20() As System.Windows.Forms.TextBox
        Return TextBox20
    End Function

    Friend Function GetTextBox21() As System.Windows.Forms.TextBox
        Return TextBox21
    End Function

    Friend Function GetTextBox22() As System.Windows.Forms.TextBox
        Return TextBox22
    End Function

    Friend Function GetTextBox23() As System.Windows.Forms.TextBox
        Return TextBox23
    End Function

    Friend Function GetTextBox24() As System.Windows.Forms.TextBox
        Return TextBox24
    End Function

    Friend Function GetTextBox25() As System.Windows.Forms.TextBox
        Return TextBox25
    End Function

    Friend Function GetTextBox26() As System.Windows.Forms.TextBox
        Return TextBox26
    End Function

    Friend Function GetTextBox27() As System.Windows.Forms.TextBox
        Return TextBox27
    End Function

    Friend Function GetTextBox28() As System.Windows.Forms.TextBox
        Return TextBox28
    End Function

    Friend Function GetTextBox29() As System.Windows.Forms.TextBox
        Return TextBox29
    End Function

    Friend Function GetTextBox3() As System.Windows.Forms.TextBox
        Return TextBox3
    End Function

    Friend Function GetTextBox30() As System.Windows.Forms.TextBox
        Return TextBox30
    End Function

    Friend Function GetTextBox31() As System.Windows.Forms.TextBox
        Return TextBox31
    End Function

    Friend Function GetTextBox32() As System.Windows.Forms.TextBox
        Return TextBox32
    End Function

    Friend Function GetTextBox33() As System.Windows.Forms.TextBox
        Return TextBox33
    End Function

    Friend Function GetTextBox34() As System.Windows.Forms.TextBox
        Return TextBox34
    End Function

    Friend Function GetTextBox35() As System.Windows.Forms.TextBox
        Return TextBox35
    End Function

    Friend Function GetTextBox36() As System.Windows.Forms.TextBox
        Return TextBox36
    End Function

    Friend Function GetTextBox37() As System.Windows.Forms.TextBox
        Return TextBox37
    End Function

    Friend Function GetTextBox38() As System.Windows.Forms.TextBox
        Return TextBox38
    End Function

    Friend Function GetTextBox39() As System.Windows.Forms.TextBox
        Return TextBox39
    End Function

    Friend Function GetTextBox4() As System.Windows.Forms.TextBox
        Return TextBox4
    End Function

    Friend Function GetTextBox40() As System.Windows.Forms.TextBox
        Return TextBox40
    End Function

    Friend Function GetTextBox41() As System.Windows.Forms.TextBox
        Return TextBox41
    End Function

    Friend Function GetTextBox42() As TextBox
        Return TextBox42
    End Function

    Friend Function GetTextBox43() As TextBox
        Return TextBox43
    End Function

    Friend Function GetTextBox44() As TextBox
        Return TextBox44
    End Function

    Friend Function GetTextBox45() As TextBox
        Return TextBox45
    End Function

    Friend Function GetTextBox46() As TextBox
        Return TextBox46
    End Function

    Friend Function GetTextBox47() As TextBox
        Return TextBox47
    End Function

    Friend Function GetTextBox48() As TextBox
        Return TextBox48
    End Function

    Friend Function GetTextBox49() As TextBox
        Return TextBox49
    End Function

    Friend Function GetTextBox5() As System.Windows.Forms.TextBox
        Return TextBox5
    End Function

    Friend Function GetTextBox50() As TextBox
        Return TextBox50
    End Function

    Friend Function GetTextBox6() As System.Windows.Forms.TextBox
        Return TextBox6
    End Function

    Friend Function GetTextBox7() As System.Windows.Forms.TextBox
        Return TextBox7
    End Function

    Friend Function GetTextBox8() As System.Windows.Forms.TextBox
        Return TextBox8
    End Function

    Friend Function GetTextBox9() As System.Windows.Forms.TextBox
        Return TextBox9
    End Function

    Friend Function GetTreeView1() As TreeView
        Return TreeView1
    End Function

    Friend Function GetTxtECost() As TextBox
        Return TxtECost
    End Function

    Friend Function GetTxtExtra() As TextBox
        Return TxtExtra
    End Function

    Friend Function GetTxtICost() As TextBox
        Return TxtICost
    End Function

    Friend Function GetTxtInflation() As TextBox
        Return TxtInflation
    End Function

    Friend Function GetTxtInstFact() As TextBox
        Return TxtInstFact
    End Function

    Friend Function GetTxtPower() As TextBox
        Return TxtPower
    End Function

    Friend Function GetU2Dsn3TextBox() As System.Windows.Forms.TextBox
        Return U2Dsn3Text
    End Function

    Friend Function GetUpdateEffChkBox() As System.Windows.Forms.CheckBox
        Return UpdateEffChkBox
    End Function

End Class
