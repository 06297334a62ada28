Imports Analysis

Namespace CaldeZo
Public Module Drag_Drop
    ''' <summary>
    ''' Stage count from 1 to 4, set by lock_conf from the stage digits of the configuration code.
    ''' </summary>
    Public N_PS As Integer
    ''' <summary>
    ''' Stage count saved at the last unlock, used by lock_conf to detect a change.
    ''' </summary>
    Public N_PS_Temp As Integer
    Public C_PS As Integer
    Public Sub reset_conf()
        ' Flags that files are deleted on the next switch; lock_conf sets the same flag when the
        ' stage count changes.
        file_delete_when_switching = 1
        Form2.V_PFD.Location = New Point(298, 13)
        Form2.V_Radar.Location = New Point(298, 13)
        Form2.V_Radar_HSI.Location = New Point(298, 13)
        Form2.V_NDM.Location = New Point(298, 13)
        Form2.HMI_is_CC.Checked = False
        Dim clk_speed_CTR As Boolean = Form2.Speed_CTRL.Checked
        Form2.HMI_is_GB.Checked = False
        Form2.ip_Camera.Checked = False
        Form2.HMI_is_GW.Checked = False
        Form2.is_G_NF.Checked = False
        Form2.is_Group_B.Checked = False
        Form2.LCT_meca_eth.Checked = False
        Form2.Euresistance.Checked = False
        Form2.ftr_bb.Checked = False
        Form2.LSW_table.Checked = False
        Form2.ln_ble_mce_pres.Checked = False
        Form2.S_PARAM_BB.Visible = False
        Form2.Call_alert.Visible = False
        Form2.Ajout_Eng_prs.Checked = False
        Form2.Ajout_Eng_prs_Inline.Checked = False
        Form2.Ajout_Eng_prs_Eth.Checked = False
        Form2.Ajout_Eng_prs_Eth_INLINE.Checked = False
        Form2.is_G_AJOUT_PLI.Checked = False
        Form2.Ajout_PLI_Inline.Checked = False
        Form2.Ajout_PLI_eth.Checked = False
        Form2.PLI_ETH_Universal_Inline_NDM.Checked = False
        Form2.IHM_Eng_cpf.Checked = False
        Form2.IHM_Eng_cpf_INLINE.Checked = False
        Form2.V_PFD.Visible = False
        Form2.V_Radar.Visible = False
        Form2.V_Radar_HSI.Visible = False
        Form2.V_NDM.Visible = False
        Form2.Ad_G_LCT_meca_eth.Visible = False
        Form2.eng_prs_eth.Visible = False
        Form2.Detection_DC.Visible = False
        Form2.Bia.Visible = False
        Form2.Ad_G_LCT_meca_eth.Visible = False
        Form2.Type_ETH.Visible = False
        Form2.Up_Bia.Visible = False
        Form2.Up_ln_ble_mce_pres.Enabled = False
        Form2.Up_eng_prs_eth.Visible = False
        Form2.Type_ETH.Visible = False
        Form2.Up_LCT_meca_eth.Visible = False
        Form2.ACT_eng_prs_eth.Visible = False
        Form2.Up_eng_prs.Visible = False
        Form2.Up_LCT_meca_eth.Visible = False
        Form2.Up_PLI_eth.Visible = False
        Form2.Up_PLI_INLINE.Visible = False
        Form2.Up_eng_prs_table.Visible = False
        Form2.PL_INLINE.Visible = False
        Form2.Up_PL_INLINE.Visible = False
        Form2.Up_PLI.Visible = False
        ' The HMI panel uses this menu until a drive type is chosen; each add_* drive routine
        ' swaps it for ams_inh.
        Form2.Panel_HMI.ContextMenuStrip = Form2.ContextMenuStrip_HMI
        Form2.Add_IP_CODE.Enabled = False
        Form2.Edit_PL.Enabled = False
        Form2.TreeView_Scheme.Enabled = False
        Form2.TreeView_Config.Enabled = False
        Form2.CC_BOX.Enabled = False
        Form2.Add_HMI.Visible = False
        ' Six of the nine code fields are reset to 5. CC_alart_RADAR_HSI, CC_PFD_NMA and
        ' CC_alart_NMA are not touched here and keep their current text.
        Form2.CC_PFD_SPEED.Text = 5
        Form2.CC_alart_PFD.Text = 5
        Form2.CC_PFD_query.Text = 5
        Form2.CC_PFD_RADAR.Text = 5
        Form2.CC_alart_RADAR.Text = 5
        Form2.CC_PFD_RADAR_HSI.Text = 5
        reset_pfd()
        RESTORE_SPEED_CTR()
    End Sub
    Public Sub select_pfd()
        Form2.Add_HMI.TabPages.Insert(0, Form2.TabPage4)
    End Sub
    Public Sub reset_pfd()
        Form2.Add_HMI.TabPages.Remove(Form2.TabPage4)
        Form2.Add_HMI.TabPages.Remove(Form2.TabPage6)
        Form2.Add_HMI.TabPages.Remove(Form2.TabPage2)
        Form2.Add_HMI.TabPages.Remove(Form2.TabPage3)
        Form2.Add_HMI.TabPages.Remove(Form2.TabPage1)
    End Sub
    Public Sub lock_conf()
        Form2.S_PARAM_BB.Visible = False
        Form2.Call_alert.Visible = False
        ' Locking only goes ahead when none of these sub-option panels is still showing. While any
        ' of them is visible, a choice is still pending and the call returns with nothing changed,
        ' so Add_HMI_OK stays hidden.
        If Form2.Ad_G_LCT_meca_eth.Visible = False And Form2.Type_ETH.Visible = False And Form2.Up_LCT_meca_eth.Visible = False And Form2.Up_eng_prs_table.Visible = False And Form2.Up_PLI.Visible = False Then
            Form2.Add_HMI_OK.Visible = True
            Form2.V_PFD.Enabled = False
            Form2.V_Radar.Enabled = False
            Form2.V_Radar_HSI.Enabled = False
            Form2.V_NDM.Enabled = False
            Form2.Ad_G_LCT_meca_eth.Enabled = False
            Form2.eng_prs_eth.Enabled = False
            Form2.Detection_DC.Enabled = False
            Form2.Bia.Enabled = False
            Form2.Ad_G_LCT_meca_eth.Enabled = False
            Form2.Type_ETH.Enabled = False
            Form2.Up_Bia.Enabled = False
            Form2.Up_ln_ble_mce_pres.Enabled = False
            Form2.Up_eng_prs_eth.Enabled = False
            Form2.Type_ETH.Enabled = False
            Form2.Up_LCT_meca_eth.Enabled = False
            Form2.ACT_eng_prs_eth.Enabled = False
            Form2.Up_eng_prs.Enabled = False
            Form2.Up_LCT_meca_eth.Enabled = False
            Form2.Up_PLI_eth.Enabled = False
            Form2.Up_PLI_INLINE.Enabled = False
            Form2.Up_eng_prs_table.Enabled = False
            Form2.PL_INLINE.Enabled = False
            Form2.Up_PL_INLINE.Enabled = False
            Form2.Up_PLI.Enabled = False
            Form2.Move_up_FF.Visible = True
            Form2.Move_down_FF.Visible = False
            Form2.Up_down_FF.Visible = False
            Form2.Add_IP_CODE.Enabled = True
            Form2.Edit_PL.Enabled = True
            Form2.TreeView_Scheme.Enabled = True
            Form2.TreeView_Config.Enabled = True
            Form2.CC_BOX.Enabled = True
            Form2.Add_HMI.Visible = True
            ' The configuration code is the nine code fields joined in this fixed order, so each
            ' field's position in the string is its meaning. For example, after reset_conf,
            ' add_em_dol, add_gb and add_cc1_inline, the first six characters are
            ' "1","2","3","5","5","5", giving "123555".
            Form2.Title_CC_interface.Text = Form2.CC_PFD_SPEED.Text + Form2.CC_alart_PFD.Text + Form2.CC_PFD_query.Text + Form2.CC_PFD_RADAR.Text + Form2.CC_alart_RADAR.Text + Form2.CC_PFD_RADAR_HSI.Text + Form2.CC_alart_RADAR_HSI.Text + Form2.CC_PFD_NMA.Text + Form2.CC_alart_NMA.Text
            Form2.dtg_Config(2, 0).Value = Form2.Title_CC_interface.Text

            ' The stage count is found by matching shrinking prefixes of the stage digits against
            ' dictionary entries. The tests run from 4 down to 1 and none exits early, so the last
            ' one that matches wins. If none matches, N_PS keeps its value from the previous lock.
            If Form2.CC_PFD_query.Text + Form2.CC_PFD_RADAR.Text + Form2.CC_alart_RADAR.Text + Form2.CC_PFD_RADAR_HSI.Text = Dictionary.Language.Instance.LoadDictionary(51) Then
                N_PS = 4
            End If
            If Form2.CC_PFD_query.Text + Form2.CC_PFD_RADAR.Text + Form2.CC_alart_RADAR.Text = Dictionary.Language.Instance.LoadDictionary(52) Then
                N_PS = 3

            End If
            If Form2.CC_PFD_query.Text + Form2.CC_PFD_RADAR.Text = Dictionary.Language.Instance.LoadDictionary(59) Then
                N_PS = 2
            End If
            If Form2.CC_PFD_query.Text = Dictionary.Language.Instance.LoadDictionary(20) Or Form2.CC_PFD_query.Text = Dictionary.Language.Instance.LoadDictionary(57) Then
                N_PS = 1
            End If
            Form2.lbl_N_PS.Text = N_PS
            ' N_PS_Temp is captured in unlock_conf, so this compares the stage count before and
            ' after editing. Only a change in count flags files for deletion and, in workflow
            ' state 2, moves the workflow back to section 0.
            If N_PS <> N_PS_Temp Then
                file_delete_when_switching = 1
                If FormWorkflow.WorkflowState = 2 Then
                    FormWorkflow.SwitchSection(0)
                End If

            End If
            ' reset_pfd runs before select_pfd so TabPage4 is inserted into a collection that no
            ' longer holds it. It ends up as the first page.
            generate_process_section()
            reset_pfd()
            select_pfd()

        End If
    End Sub
    Public Sub unlock_conf()
        Dim x As String = MsgBox(Dictionary.Language.Instance.LoadDictionary(64), MsgBoxStyle.YesNo, Dictionary.Language.Instance.LoadDictionary(65))
        ' Answering No leaves the configuration locked and every control as it was.
        If x = vbNo Then
            Exit Sub
        End If
        Form2.Add_HMI_OK.Visible = False
        ' Moves the tree selection to child "1" of the node keyed by dictionary entry 22 before
        ' the tree is disabled below.
        Form2.TreeView_Config.SelectedNode = Form2.TreeView_Config.Nodes(Dictionary.Language.Instance.LoadDictionary(22)).Nodes(CStr(1))
        Form2.S_PARAM_BB.Visible = False
        Form2.Call_alert.Visible = False
        ' Saves the current stage count before it can change, for the comparison in lock_conf.
        N_PS_Temp = N_PS
        reset_process_section()
        reset_pfd()
        Dim clk_speed_CTR As Boolean = Form2.Speed_CTRL.Checked
        Form2.V_PFD.Enabled = True
        Form2.V_Radar.Enabled = True
        Form2.V_Radar_HSI.Enabled = True
        Form2.V_NDM.Enabled = True
        Form2.Ad_G_LCT_meca_eth.Enabled = True
        Form2.eng_prs_eth.Enabled = True
        Form2.Detection_DC.Enabled = True
        Form2.Bia.Enabled = True
        Form2.Ad_G_LCT_meca_eth.Enabled = True
        Form2.Type_ETH.Enabled = True
        Form2.Up_Bia.Enabled = True
        Form2.Up_ln_ble_mce_pres.Enabled = True
        Form2.Up_eng_prs_eth.Enabled = True
        Form2.Type_ETH.Enabled = True
        Form2.Up_LCT_meca_eth.Enabled = True
        Form2.ACT_eng_prs_eth.Enabled = True
        Form2.Up_eng_prs.Enabled = True
        Form2.Up_LCT_meca_eth.Enabled = True
        Form2.Up_PLI_eth.Enabled = True
        Form2.Up_PLI_INLINE.Enabled = True
        Form2.Up_eng_prs_table.Enabled = True
        Form2.PL_INLINE.Enabled = True
        Form2.Up_PL_INLINE.Enabled = True
        Form2.Up_PLI.Enabled = True
        Form2.Move_up_FF.Visible = False
        Form2.Move_down_FF.Visible = True
        Form2.Up_down_FF.Visible = True
        Form2.Add_IP_CODE.Enabled = False
        Form2.Edit_PL.Enabled = False
        Form2.TreeView_Scheme.Enabled = False
        Form2.TreeView_Config.Enabled = False
        Form2.CC_BOX.Enabled = False
        Form2.Add_HMI.Visible = False
        RESTORE_SPEED_CTR()

    End Sub




    Public Sub add_em_dol()

        Form2.HMI_is_CC.Checked = True
        Form2.HMI_is_GB.Checked = False
        Form2.ip_Camera.Checked = False
        Form2.HMI_is_GW.Checked = False
        Form2.Call_alert.Visible = True
        Form2.V_PFD.Location = New Point(298, 13)
        Form2.V_Radar.Location = New Point(298, 13)
        Form2.V_Radar_HSI.Location = New Point(298, 13)
        Form2.V_NDM.Location = New Point(298, 13)
        Form2.is_G_NF.Checked = False
        Form2.is_Group_B.Checked = False
        Form2.Panel_HMI.ContextMenuStrip = Form2.ams_inh
        Form2.Move_down_FF.Visible = False
        Form2.V_PFD.Visible = True
        Form2.V_Radar.Visible = False
        Form2.V_Radar_HSI.Visible = False
        Form2.V_NDM.Visible = False
        Form2.Ad_G_LCT_meca_eth.Visible = True
        Form2.eng_prs_eth.Visible = True
        Form2.Detection_DC.Visible = True
        ' The drive type is the first code digit: 1 in this routine, 2 in add_em_vfd, 3 in add_st
        ' and 4 in add_gt. Only this routine calls DELETE_SPEED_CTR, checks Minimu_Inlin, switches
        ' to the desktop layout, shows Fin_spd_mod and disables T_DOL.
        Form2.CC_PFD_SPEED.Text = 1
        Call DELETE_SPEED_CTR()
        Form2.Minimu_Inlin.Checked = True
        Call LayoutMode.SetDesktop()
        Form2.Fin_spd_mod.Visible = True
        Form2.T_DOL.Enabled = False
    End Sub
    Public Sub add_em_vfd()

        Form2.HMI_is_CC.Checked = False
        Form2.HMI_is_GB.Checked = True
        Form2.ip_Camera.Checked = False
        Form2.HMI_is_GW.Checked = False
        Form2.Call_alert.Visible = True
        Form2.V_PFD.Location = New Point(298, 13)
        Form2.V_Radar.Location = New Point(298, 13)
        Form2.V_Radar_HSI.Location = New Point(298, 13)
        Form2.V_NDM.Location = New Point(298, 13)
        Form2.Move_down_FF.Visible = False
        Form2.is_G_NF.Checked = False
        Form2.is_Group_B.Checked = False
        Form2.Panel_HMI.ContextMenuStrip = Form2.ams_inh
        Form2.V_PFD.Visible = False
        Form2.V_Radar.Visible = True
        Form2.V_Radar_HSI.Visible = False
        Form2.V_NDM.Visible = False
        Form2.Ad_G_LCT_meca_eth.Visible = True
        Form2.eng_prs_eth.Visible = True
        Form2.Detection_DC.Visible = True
        Form2.CC_PFD_SPEED.Text = 2
        Call RESTORE_SPEED_CTR()
        Form2.Minimu_Inlin.Checked = False
        Form2.Fin_spd_mod.Visible = False
        Form2.T_DOL.Enabled = True

    End Sub

    Public Sub add_st()

        Form2.HMI_is_CC.Checked = False
        Form2.HMI_is_GB.Checked = False
        Form2.ip_Camera.Checked = True
        Form2.HMI_is_GW.Checked = False
        Form2.Call_alert.Visible = False
        Form2.V_PFD.Location = New Point(298, 13)
        Form2.V_Radar.Location = New Point(298, 13)
        Form2.V_Radar_HSI.Location = New Point(298, 13)
        Form2.V_NDM.Location = New Point(298, 13)
        Form2.Move_down_FF.Visible = False
        Form2.is_G_NF.Checked = False
        Form2.is_Group_B.Checked = False
        Form2.Panel_HMI.ContextMenuStrip = Form2.ams_inh
        Form2.V_PFD.Visible = False
        Form2.V_Radar.Visible = False
        Form2.V_Radar_HSI.Visible = True
        Form2.V_NDM.Visible = False
        Form2.Ad_G_LCT_meca_eth.Visible = True
        Form2.eng_prs_eth.Visible = True
        Form2.Detection_DC.Visible = True
        Form2.CC_PFD_SPEED.Text = 3
        Call RESTORE_SPEED_CTR()
        Form2.Minimu_Inlin.Checked = False
        Form2.Fin_spd_mod.Visible = False

        Form2.T_DOL.Enabled = True
    End Sub
    Public Sub add_gt()

        Form2.HMI_is_CC.Checked = False
        Form2.HMI_is_GB.Checked = False
        Form2.ip_Camera.Checked = False
        Form2.HMI_is_GW.Checked = True
        Form2.Call_alert.Visible = True
        Form2.V_PFD.Location = New Point(298, 13)
        Form2.V_Radar.Location = New Point(298, 13)
        Form2.V_Radar_HSI.Location = New Point(298, 13)
        Form2.V_NDM.Location = New Point(298, 13)
        Form2.Move_down_FF.Visible = False
        Form2.is_G_NF.Checked = False
        Form2.is_Group_B.Checked = False
        Form2.Panel_HMI.ContextMenuStrip = Form2.ams_inh
        Form2.V_PFD.Visible = False
        Form2.V_Radar.Visible = False
        Form2.V_Radar_HSI.Visible = False
        Form2.V_NDM.Visible = True
        Form2.Ad_G_LCT_meca_eth.Visible = True
        Form2.eng_prs_eth.Visible = True
        Form2.Detection_DC.Visible = True
        Form2.CC_PFD_SPEED.Text = 4
        Call RESTORE_SPEED_CTR()
        Form2.Minimu_Inlin.Checked = False
        Form2.Fin_spd_mod.Visible = False
        Form2.T_DOL.Enabled = True

    End Sub


    Public Sub add_gb()

        Form2.is_G_NF.Checked = False
        Form2.is_Group_B.Checked = True
        Form2.S_PARAM_BB.Visible = True
        Form2.V_PFD.Location = New Point(298, 13)
        Form2.V_Radar.Location = New Point(298, 13)
        Form2.V_Radar_HSI.Location = New Point(298, 13)
        Form2.V_NDM.Location = New Point(298, 13)
        Form2.Move_down_FF.Visible = False

        Form2.LCT_meca_eth.Checked = False
        Form2.Euresistance.Checked = False
        Form2.ftr_bb.Checked = False
        Form2.LSW_table.Checked = False
        Form2.ln_ble_mce_pres.Checked = False
        Form2.Bia.Visible = True
        Form2.Ad_G_LCT_meca_eth.Visible = False
        Form2.eng_prs_eth.Visible = True
        Form2.Detection_DC.Visible = True
        Form2.Type_ETH.Visible = True
        ' The group is the second code digit: 2 here and 1 in add_dc.
        Form2.CC_alart_PFD.Text = 2
    End Sub

    Public Sub add_dc()
        Form2.is_G_NF.Checked = True
        Form2.is_Group_B.Checked = False
        Form2.S_PARAM_BB.Visible = False
        ' Only this group moves the drive panels down to y = 50. Every other routine and
        ' reset_conf put them back at y = 13.
        Form2.V_PFD.Location = New Point(298, 50)
        Form2.V_Radar.Location = New Point(298, 50)
        Form2.V_Radar_HSI.Location = New Point(298, 50)
        Form2.V_NDM.Location = New Point(298, 50)
        Form2.LCT_meca_eth.Checked = False
        Form2.Euresistance.Checked = False
        Form2.ftr_bb.Checked = False
        Form2.LSW_table.Checked = False
        Form2.ln_ble_mce_pres.Checked = False
        Form2.Bia.Visible = False
        Form2.Ad_G_LCT_meca_eth.Visible = False
        Form2.eng_prs_eth.Visible = False
        Form2.Detection_DC.Visible = False
        Form2.eng_prs_eth.Visible = True
        Form2.Detection_DC.Visible = True
        Form2.Type_ETH.Visible = True
        Form2.CC_alart_PFD.Text = 1
    End Sub


    Public Sub add_cc1_inline()
        Form2.LCT_meca_eth.Checked = False
        Form2.Euresistance.Checked = False
        Form2.ftr_bb.Checked = True
        Form2.LSW_table.Checked = False
        Form2.ln_ble_mce_pres.Checked = False
        Form2.Up_Bia.Visible = True
        Form2.Up_ln_ble_mce_pres.Visible = False
        Form2.Up_eng_prs_eth.Visible = False
        Form2.Type_ETH.Visible = False
        Form2.Move_down_FF.Visible = True
        Form2.Up_LCT_meca_eth.Visible = False
        Form2.ACT_eng_prs_eth.Visible = False
        Form2.Up_eng_prs.Visible = False
        Form2.Up_LCT_meca_eth.Visible = False
        Form2.Up_PLI_eth.Visible = False
        Form2.Up_PLI_INLINE.Visible = False
        Form2.Up_eng_prs_table.Visible = False
        Form2.PL_INLINE.Visible = False
        Form2.Up_PL_INLINE.Visible = False
        Form2.Up_PLI.Visible = False
        Form2.CC_PFD_query.Text = 3
        Form2.CC_PFD_RADAR.Text = 5
        Form2.CC_alart_RADAR.Text = 5
        Form2.CC_PFD_RADAR_HSI.Text = 5
        ' Each stage "inline" choice writes 3 into its own digit and resets every later stage
        ' digit to 5, then tries to lock. lock_conf's prefix tests read these later digits, so
        ' leaving stale values would change N_PS.
        Call lock_conf()

    End Sub
    Public Sub add_cc1_inline_dt()

        Form2.LCT_meca_eth.Checked = True
        Form2.Euresistance.Checked = False
        Form2.ftr_bb.Checked = False
        Form2.LSW_table.Checked = False
        Form2.ln_ble_mce_pres.Checked = False
        Form2.Up_Bia.Visible = True
        Form2.Up_ln_ble_mce_pres.Visible = False
        Form2.Up_eng_prs_eth.Visible = False
        Form2.Type_ETH.Visible = False
        Form2.Move_down_FF.Visible = False
        Form2.Up_LCT_meca_eth.Visible = True
        ' The "_dt" variants write 1 and open a further panel (Up_LCT_meca_eth here). That panel
        ' blocks lock_conf's guard, so they do not call it; locking happens only after the panel
        ' is closed and another choice calls lock_conf.
        Form2.CC_PFD_query.Text = 1


    End Sub
    Public Sub add_cc2_inline()
        Form2.Ajout_Eng_prs.Checked = False
        Form2.Ajout_Eng_prs_Inline.Checked = False
        Form2.Ajout_Eng_prs_Eth.Checked = True
        Form2.Ajout_Eng_prs_Eth_INLINE.Checked = False
        Form2.ACT_eng_prs_eth.Visible = True
        Form2.Up_eng_prs.Visible = False
        Form2.Up_LCT_meca_eth.Visible = False
        Form2.Move_down_FF.Visible = True
        Form2.Up_eng_prs_table.Visible = False
        Form2.Up_PLI_eth.Visible = False
        Form2.Up_PLI_INLINE.Visible = False
        Form2.Up_eng_prs_table.Visible = False
        Form2.PL_INLINE.Visible = False
        Form2.Up_PL_INLINE.Visible = False
        Form2.Up_PLI.Visible = False
        Form2.CC_PFD_RADAR.Text = 3
        Form2.CC_alart_RADAR.Text = 5
        Form2.CC_PFD_RADAR_HSI.Text = 5
        Call lock_conf()
    End Sub
    Public Sub add_cc2_inline_dt()
        Form2.Ajout_Eng_prs.Checked = True
        Form2.Ajout_Eng_prs_Inline.Checked = False
        Form2.Ajout_Eng_prs_Eth.Checked = False
        Form2.Ajout_Eng_prs_Eth_INLINE.Checked = False
        Form2.ACT_eng_prs_eth.Visible = True
        Form2.Up_eng_prs.Visible = False
        Form2.Up_LCT_meca_eth.Visible = False
        Form2.Move_down_FF.Visible = False
        Form2.Up_eng_prs_table.Visible = True
        Form2.CC_PFD_RADAR.Text = 1
    End Sub
    Public Sub add_cc3_inline()
        Form2.is_G_AJOUT_PLI.Checked = False
        Form2.Ajout_PLI_Inline.Checked = False
        Form2.Ajout_PLI_eth.Checked = True
        Form2.PLI_ETH_Universal_Inline_NDM.Checked = False
        Form2.Up_PLI_eth.Visible = True
        Form2.Up_PLI_INLINE.Visible = False
        Form2.Up_eng_prs_table.Visible = False
        Form2.Move_down_FF.Visible = True
        Form2.Up_PLI.Visible = False
        Form2.PL_INLINE.Visible = False
        Form2.Up_PL_INLINE.Visible = False
        Form2.Up_PLI.Visible = False
        Form2.CC_alart_RADAR.Text = 3
        Form2.CC_PFD_RADAR_HSI.Text = 5
        Call lock_conf()

    End Sub
    Public Sub add_cc3_inline_dt()

        Form2.is_G_AJOUT_PLI.Checked = True
        Form2.Ajout_PLI_Inline.Checked = False
        Form2.Ajout_PLI_eth.Checked = False
        Form2.PLI_ETH_Universal_Inline_NDM.Checked = False
        Form2.Up_PLI_eth.Visible = True
        Form2.Up_PLI_INLINE.Visible = False
        Form2.Up_eng_prs_table.Visible = False
        Form2.Move_down_FF.Visible = False
        Form2.Up_PLI.Visible = True
        Form2.CC_alart_RADAR.Text = 1
    End Sub
    Public Sub add_cc4_inline()
        Form2.IHM_Eng_cpf.Checked = True
        Form2.IHM_Eng_cpf_INLINE.Checked = False
        Form2.PL_INLINE.Visible = True
        Form2.Up_PL_INLINE.Visible = False
        Form2.Up_PLI.Visible = False
        Form2.Move_down_FF.Visible = True
        Form2.CC_PFD_RADAR_HSI.Text = 3
        Call lock_conf()
    End Sub
    Public Sub add_pipeliner()

        Form2.LCT_meca_eth.Checked = False
        Form2.Euresistance.Checked = False
        Form2.ftr_bb.Checked = False
        Form2.LSW_table.Checked = False
        Form2.ln_ble_mce_pres.Checked = True
        Form2.Up_ln_ble_mce_pres.Visible = True
        Form2.Up_Bia.Visible = False
        Form2.Up_eng_prs_eth.Visible = False
        Form2.Type_ETH.Visible = False
        Form2.Move_down_FF.Visible = True
        Form2.Up_LCT_meca_eth.Visible = False
        Form2.ACT_eng_prs_eth.Visible = False
        Form2.Up_eng_prs.Visible = False
        Form2.Up_LCT_meca_eth.Visible = False
        Form2.Up_PLI_eth.Visible = False
        Form2.Up_PLI_INLINE.Visible = False
        Form2.Up_eng_prs_table.Visible = False
        Form2.PL_INLINE.Visible = False
        Form2.Up_PL_INLINE.Visible = False
        Form2.Up_PLI.Visible = False
        ' The pipeliner choice uses 6 in the same digit that the inline choices set to 3 or 1.
        Form2.CC_PFD_query.Text = 6
        Form2.CC_PFD_RADAR.Text = 5
        Form2.CC_alart_RADAR.Text = 5
        Form2.CC_PFD_RADAR_HSI.Text = 5
        Call lock_conf()

    End Sub
    Public Sub RESTORE_SPEED_CTR()
    End Sub
    Public Sub DELETE_SPEED_CTR()
    End Sub
    Public Sub insert_default_values_process_scheme()
        Form2.lblP11.Text = Dictionary.Language.Instance.LoadDictionary(8)
        ' Every CDbl here requires numeric text in the source field, parsed with the current
        ' culture. Non-numeric text throws InvalidCastException. Example: EP_target "10.5" and
        ' Po_target "2.5" give 8, formatted with dictionary entry 4.
        Form2.lblNP12.Text = Format(CDbl(Form2.EP_target.Text) - CDbl(Form2.Po_target.Text), Dictionary.Language.Instance.LoadDictionary(4))
        Form2.lblVP11.Text = Format(CDbl(Form2.VP_nominal_target.Text), Dictionary.Language.Instance.LoadDictionary(5))

        ' With a zero nominal target, the label shows the same placeholder text as lblP11 instead
        ' of a formatted 0.
        If CDbl(Form2.VP_nominal_target.Text) = 0 Then
            Form2.lblVP11.Text = Form2.lblP11.Text
        End If


        Form2.lblNP1.Text = Format(CDbl(Form2.EP_nominal_target.Text), Dictionary.Language.Instance.LoadDictionary(4))
        Form2.lblVP1.Text = Format(CDbl(Form2.VP_EP_nominal_target.Text), Dictionary.Language.Instance.LoadDictionary(5))
        Form2.lblP1.Text = Format(CDbl(Form2.Pi_nominal_target.Text), Dictionary.Language.Instance.LoadDictionary(6))
        ' The formatted lblP1 text is parsed again, so dictionary format 6 must produce text that
        ' CDbl can read back. Example: Pi_nominal_target 3 and delta_pi 0.5 give 3.5.
        Form2.lblNP1b.Text = Format(CDbl(Form2.lblP1.Text) + CDbl(Form2.delta_pi.Text), Dictionary.Language.Instance.LoadDictionary(6))
        Form2.lblVP1b.Text = Format(CDbl(Form2.EP_target.Text), Dictionary.Language.Instance.LoadDictionary(4))
        Form2.lblP12.Text = Form2.Select_VORM_target.Text
        Form2.lblVP12.Text = Format(CDbl(Form2.VP_EP_target.Text), Dictionary.Language.Instance.LoadDictionary(6))
        Form2.lblP13b.Text = Format(CDbl(Form2.delta_pi.Text), Dictionary.Language.Instance.LoadDictionary(6))
        ' Parsing is skipped when lblP1 holds the placeholder text of entry 8 or entry 0, and the
        ' placeholder is copied instead.
        If Form2.lblP1.Text <> Dictionary.Language.Instance.LoadDictionary(8) And Form2.lblP1.Text <> Dictionary.Language.Instance.LoadDictionary(0) Then
            Form2.lblNP1b.Text = Format(CDbl(Form2.lblP1.Text) + CDbl(Form2.delta_pi.Text), Dictionary.Language.Instance.LoadDictionary(6))
        Else
            Form2.lblNP1b.Text = Dictionary.Language.Instance.LoadDictionary(8)
        End If
        Form2.lblP2.Text = Dictionary.Language.Instance.LoadDictionary(8)
        Form2.lblNP2.Text = Dictionary.Language.Instance.LoadDictionary(8)
        ' Each index of comboxlblP3 from 0 to 3 blanks its own group of labels with the entry 8
        ' placeholder. The other indices fill those labels with formatted targets, so these four
        ' blocks decide the final text whatever was written above.
        If Form2.comboxlblP3.SelectedIndex = 0 Then
            Form2.lblVP12.Text = Dictionary.Language.Instance.LoadDictionary(8)
            ' Requires a selected node in TreeView_Scheme; SelectedNode is read without a check.
            If Form2.TreeView_Scheme.SelectedNode.Text = Dictionary.Language.Instance.LoadDictionary(55) Or Form2.TreeView_Scheme.SelectedNode.Text = Dictionary.Language.Instance.LoadDictionary(67) Then
                Form2.lblVP12.Text = Dictionary.Language.Instance.LoadDictionary(8)
            End If
        Else

            Form2.lblVP12.Text = Format(CDbl(Form2.VP_EP_target.Text), Dictionary.Language.Instance.LoadDictionary(6))

        End If

        If Form2.comboxlblP3.SelectedIndex = 1 Then

            Form2.lblNP1.Text = Dictionary.Language.Instance.LoadDictionary(8)

        Else

            Form2.lblNP1.Text = Format(CDbl(Form2.EP_nominal_target.Text), Dictionary.Language.Instance.LoadDictionary(4))

        End If
        If Form2.comboxlblP3.SelectedIndex = 2 Then
            Form2.lblVP1b.Text = Dictionary.Language.Instance.LoadDictionary(8)

        Else
            Form2.lblVP1b.Text = Format(CDbl(Form2.EP_target.Text), Dictionary.Language.Instance.LoadDictionary(4))
        End If

        If Form2.comboxlblP3.SelectedIndex = 3 Then
            Form2.lblP1.Text = Dictionary.Language.Instance.LoadDictionary(8)
            Form2.lblNP1b.Text = Dictionary.Language.Instance.LoadDictionary(8)
        Else
            ' The sum is recomputed here from the freshly formatted lblP1, so this result is the
            ' one that remains for any index other than 3.
            Form2.lblP1.Text = Format(CDbl(Form2.Pi_nominal_target.Text), Dictionary.Language.Instance.LoadDictionary(6))
            Form2.lblNP1b.Text = Format(CDbl(Form2.lblP1.Text) + CDbl(Form2.delta_pi.Text), Dictionary.Language.Instance.LoadDictionary(6))

        End If

    End Sub
    Public Sub Copy_Data_Process_Scheme()
        ' Defaults are written first, so every label not taken from the table keeps its default
        ' value.
        insert_default_values_process_scheme()
        FormWorkflow.ResetCells()
        Dim a As String
        a = Form2.TreeView_Scheme.SelectedNode.Text
        ' Nodes named by entry 55 are looked up under the name of entry 67.
        If a = Dictionary.Language.Instance.LoadDictionary(55) Then
            a = Dictionary.Language.Instance.LoadDictionary(67)
        End If
        Dim haha As Integer = 0
        If Form2.scheme_search.Rows.Count > 0 Then
            ' The loop does not stop at the first match. Each matching row overwrites the labels,
            ' so the last matching row wins.
            For i As Integer = 0 To Form2.scheme_search.Rows.Count - 1
                If a = CStr(Form2.scheme_search(0, i).Value) Then
                    haha = 1
                    ' When ch_r_change is checked, lblNP1 and lblVP1 keep their default values
                    ' instead of the table values.
                    If Not Form2.ch_r_change.Checked Then


                        Form2.lblNP1.Text = Format(CDbl(Form2.scheme_search(2, i).Value), Dictionary.Language.Instance.LoadDictionary(4))
                        Form2.lblVP1.Text = Format(CDbl(Form2.scheme_search(3, i).Value), Dictionary.Language.Instance.LoadDictionary(5))

                    End If
                    Form2.lblVP1b.Text = Format(CDbl(Form2.scheme_search(7, i).Value), Dictionary.Language.Instance.LoadDictionary(4))
                    Form2.lblP11.Text = Format(CDbl(Form2.scheme_search(8, i).Value), Dictionary.Language.Instance.LoadDictionary(5))

                    Form2.lblP2.Text = Format(CDbl(Form2.scheme_search(12, i).Value), Dictionary.Language.Instance.LoadDictionary(6))
                    ' Column 1 entries equal to entry 0 or entry 56 are shown as 0 instead of
                    ' being parsed.
                    If CStr(Form2.scheme_search(1, i).Value) = Dictionary.Language.Instance.LoadDictionary(0) Or CStr(Form2.scheme_search(1, i).Value) = Dictionary.Language.Instance.LoadDictionary(56) Then
                        Form2.lblVP12.Text = 0
                    Else
                        Form2.lblVP12.Text = Format(CDbl(Form2.scheme_search(1, i).Value), Dictionary.Language.Instance.LoadDictionary(6))
                    End If
                    Form2.lblP12.Text = Format(CDbl(Form2.scheme_search(4, i).Value), Dictionary.Language.Instance.LoadDictionary(4))
                    Form2.lblNP1b.Text = Format(CDbl(Form2.scheme_search(5, i).Value), Dictionary.Language.Instance.LoadDictionary(6))

                    ' With a zero nominal Pi, lblNP2 is 0 unless column 13 of N_CONFIGURATION for
                    ' the selected node is 2. In that case the difference below is still computed.
                    If CDbl(Form2.Pi_nominal_target.Text) = 0 Then
                        Form2.lblNP2.Text = Format(0, Dictionary.Language.Instance.LoadDictionary(6))
                    End If

                    If Not (CDbl(Form2.Pi_nominal_target.Text) = 0) Or Form2.N_CONFIGURATION(13, Form2.TreeView_Scheme.SelectedNode.Name).Value = 2 Then

                        ' Example: column 5 = 12, Pi_nominal_target = 3 and delta_pi = 0.5 give
                        ' 8.5.
                        Form2.lblNP2.Text = Format(CDbl(Form2.scheme_search(5, i).Value) - CDbl(Form2.Pi_nominal_target.Text) - CDbl(Form2.delta_pi.Text), Dictionary.Language.Instance.LoadDictionary(6))
                    End If

                    ' Example: column 7 = 10 and Po_target = 2.5 give 7.5, formatted with entry 4.
                    Form2.lblNP12.Text = Format(CDbl(Form2.scheme_search(7, i).Value) - CDbl(Form2.Po_target.Text), Dictionary.Language.Instance.LoadDictionary(4))

                    If CDbl(Form2.VP_nominal_target.Text) = 0 Then

                        Form2.lblVP11.Text = Form2.lblP11.Text
                    End If
                End If
            Next


        End If

        ' When no row matched, the defaults are written again after FormWorkflow.ResetCells has
        ' run.
        If haha = 0 Then
            insert_default_values_process_scheme()
        End If
    End Sub

End Module
End Namespace
