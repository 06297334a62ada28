' Drives the configuration panel of Form1: the add_* handlers toggle checkboxes, show or hide
' option controls and write one digit per slot into the summary text boxes, while lock_conf and
' unlock_conf freeze or reopen those choices. lock_conf joins the digits into a summary code,
' derives N_PS from it and rebuilds the process section and HMI tab pages. unlock_conf saves N_PS
' into N_PS_Temp first, so that the next lock_conf can tell whether the count changed. The last
' two methods fill the process-scheme labels, first from the target text boxes and then from the
' scheme_search row that matches the selected scheme.
Imports Analysis

Namespace CaldeZo
Public Module Drag_Drop
    ''' <summary>
    ''' Count derived by lock_conf from the summary digits; it keeps its previous value when no
    ''' dictionary comparison matches.
    ''' </summary>
    Public N_PS As Integer
    ''' <summary>
    ''' Value of N_PS saved by unlock_conf, so that lock_conf can detect a change of N_PS across an
    ''' unlock and lock cycle.
    ''' </summary>
    Public N_PS_Temp As Integer
    Public C_PS As Integer
    ''' <summary>
    ''' Puts the panel back to its starting state: the four view controls return to (298, 13), every
    ''' option checkbox is cleared, every option control is hidden, and the locked-mode controls are
    ''' disabled.
    ''' </summary>
    Public Sub reset_conf()
        file_delete_when_switching = 1
        Form1.V_PFD.Location = New Point(298, 13)
        Form1.V_Radar.Location = New Point(298, 13)
        Form1.V_Radar_HSI.Location = New Point(298, 13)
        Form1.V_NDM.Location = New Point(298, 13)
        Form1.HMI_is_CC.Checked = False
        Dim clk_speed_CTR As Boolean = Form1.Speed_CTRL.Checked
        Form1.HMI_is_GB.Checked = False
        Form1.ip_Camera.Checked = False
        Form1.HMI_is_GW.Checked = False
        Form1.is_G_NF.Checked = False
        Form1.is_Group_B.Checked = False
        Form1.LCT_meca_eth.Checked = False
        Form1.Euresistance.Checked = False
        Form1.ftr_bb.Checked = False
        Form1.LSW_table.Checked = False
        Form1.ln_ble_mce_pres.Checked = False
        Form1.S_PARAM_BB.Visible = False
        Form1.Call_alert.Visible = False
        Form1.Ajout_Eng_prs.Checked = False
        Form1.Ajout_Eng_prs_Inline.Checked = False
        Form1.Ajout_Eng_prs_Eth.Checked = False
        Form1.Ajout_Eng_prs_Eth_INLINE.Checked = False
        Form1.is_G_AJOUT_PLI.Checked = False
        Form1.Ajout_PLI_Inline.Checked = False
        Form1.Ajout_PLI_eth.Checked = False
        Form1.PLI_ETH_Universal_Inline_NDM.Checked = False
        Form1.IHM_Eng_cpf.Checked = False
        Form1.IHM_Eng_cpf_INLINE.Checked = False
        Form1.V_PFD.Visible = False
        Form1.V_Radar.Visible = False
        Form1.V_Radar_HSI.Visible = False
        Form1.V_NDM.Visible = False
        Form1.Ad_G_LCT_meca_eth.Visible = False
        Form1.eng_prs_eth.Visible = False
        Form1.Detection_DC.Visible = False
        Form1.Bia.Visible = False
        Form1.Ad_G_LCT_meca_eth.Visible = False
        Form1.Type_ETH.Visible = False
        Form1.Up_Bia.Visible = False
        Form1.Up_ln_ble_mce_pres.Enabled = False
        Form1.Up_eng_prs_eth.Visible = False
        Form1.Type_ETH.Visible = False
        Form1.Up_LCT_meca_eth.Visible = False
        Form1.ACT_eng_prs_eth.Visible = False
        Form1.Up_eng_prs.Visible = False
        Form1.Up_LCT_meca_eth.Visible = False
        Form1.Up_PLI_eth.Visible = False
        Form1.Up_PLI_INLINE.Visible = False
        Form1.Up_eng_prs_table.Visible = False
        Form1.PL_INLINE.Visible = False
        Form1.Up_PL_INLINE.Visible = False
        Form1.Up_PLI.Visible = False
        Form1.Panel_HMI.ContextMenuStrip = Form1.ContextMenuStrip_HMI
        Form1.Add_IP_CODE.Enabled = False
        Form1.Edit_PL.Enabled = False
        Form1.TreeView_Scheme.Enabled = False
        Form1.TreeView2.Enabled = False
        Form1.CC_BOX.Enabled = False
        Form1.Add_HMI.Visible = False
        ' Each summary slot is reset to "5", the default digit for a slot that no add_* handler
        ' has set; numbers assigned to Text become their string form.
        Form1.TextBox119.Text = 5
        Form1.TextBox136.Text = 5
        Form1.SummaryPartTextBox3.Text = 5
        Form1.SummaryPartTextBox4.Text = 5
        Form1.SummaryPartTextBox5.Text = 5
        Form1.SummaryPartTextBox6.Text = 5
        ' Removes the HMI tab pages, so that after a reset none of the five listed pages is shown
        ' until lock_conf adds TabPage4 back.
        reset_pfd()
        RESTORE_SPEED_CTR()
    End Sub
    ''' <summary>
    ''' Only meaningful after reset_pfd, which removes the page that this inserts at position 0.
    ''' </summary>
    Public Sub select_pfd()
        Form1.Add_HMI.TabPages.Insert(0, Form1.Add_HMI_TabPage4)
    End Sub
    Public Sub reset_pfd()
        Form1.Add_HMI.TabPages.Remove(Form1.Add_HMI_TabPage4)
        Form1.Add_HMI.TabPages.Remove(Form1.Add_HMI_TabPage6)
        Form1.Add_HMI.TabPages.Remove(Form1.Add_HMI_TabPage2)
        Form1.Add_HMI.TabPages.Remove(Form1.Add_HMI_TabPage3)
        Form1.Add_HMI.TabPages.Remove(Form1.Add_HMI_TabPage1)
    End Sub
    ''' <summary>
    ''' Freezes the current choices and turns them into a summary code and an N_PS count; it is
    ''' called at the end of the *_inline handlers and add_pipeliner.
    ''' </summary>
    Public Sub lock_conf()
        Form1.S_PARAM_BB.Visible = False
        Form1.Call_alert.Visible = False
        ' The lock happens only when all five of these controls are hidden; the *_dt handlers make
        ' Up_LCT_meca_eth, Up_eng_prs_table or Up_PLI visible, so a lock_conf call is skipped
        ' until they are hidden again.
        If Form1.Ad_G_LCT_meca_eth.Visible = False And Form1.Type_ETH.Visible = False And Form1.Up_LCT_meca_eth.Visible = False And Form1.Up_eng_prs_table.Visible = False And Form1.Up_PLI.Visible = False Then
            Form1.Add_HMI_OK.Visible = True
            Form1.V_PFD.Enabled = False
            Form1.V_Radar.Enabled = False
            Form1.V_Radar_HSI.Enabled = False
            Form1.V_NDM.Enabled = False
            Form1.Ad_G_LCT_meca_eth.Enabled = False
            Form1.eng_prs_eth.Enabled = False
            Form1.Detection_DC.Enabled = False
            Form1.Bia.Enabled = False
            Form1.Ad_G_LCT_meca_eth.Enabled = False
            Form1.Type_ETH.Enabled = False
            Form1.Up_Bia.Enabled = False
            Form1.Up_ln_ble_mce_pres.Enabled = False
            Form1.Up_eng_prs_eth.Enabled = False
            Form1.Type_ETH.Enabled = False
            Form1.Up_LCT_meca_eth.Enabled = False
            Form1.ACT_eng_prs_eth.Enabled = False
            Form1.Up_eng_prs.Enabled = False
            Form1.Up_LCT_meca_eth.Enabled = False
            Form1.Up_PLI_eth.Enabled = False
            Form1.Up_PLI_INLINE.Enabled = False
            Form1.Up_eng_prs_table.Enabled = False
            Form1.PL_INLINE.Enabled = False
            Form1.Up_PL_INLINE.Enabled = False
            Form1.Up_PLI.Enabled = False
            Form1.Move_up_FF.Visible = True
            Form1.Move_down_FF.Visible = False
            Form1.Up_down_FF.Visible = False
            Form1.Add_IP_CODE.Enabled = True
            Form1.Edit_PL.Enabled = True
            Form1.TreeView_Scheme.Enabled = True
            Form1.TreeView2.Enabled = True
            Form1.CC_BOX.Enabled = True
            Form1.Add_HMI.Visible = True
            ' The text boxes are strings, so + joins them instead of adding: add_em_vfd ("2"),
            ' add_dc ("1") and add_cc1_inline ("3", "5", "5", "5") give "213555" followed by the
            ' texts of TextBox177, 176 and 175.
            Form1.SummaryTextBox.Text = Form1.TextBox119.Text + Form1.TextBox136.Text + Form1.SummaryPartTextBox3.Text + Form1.SummaryPartTextBox4.Text + Form1.SummaryPartTextBox5.Text + Form1.SummaryPartTextBox6.Text + Form1.TextBox177.Text + Form1.TextBox176.Text + Form1.TextBox175.Text
            Form1.dtg_Config(2, 0).Value = Form1.SummaryTextBox.Text

            ' The checks run from four slots down to one, and each match overwrites N_PS, so the
            ' shortest matching prefix decides: if slots 3 to 6 match entry 51 and slot 3 alone
            ' matches entry 20, N_PS ends as 1.
            If Form1.SummaryPartTextBox3.Text + Form1.SummaryPartTextBox4.Text + Form1.SummaryPartTextBox5.Text + Form1.SummaryPartTextBox6.Text = Dictionary.Language.Instance.LoadDictionary(51) Then
                N_PS = 4
            End If
            If Form1.SummaryPartTextBox3.Text + Form1.SummaryPartTextBox4.Text + Form1.SummaryPartTextBox5.Text = Dictionary.Language.Instance.LoadDictionary(52) Then
                N_PS = 3

            End If
            If Form1.SummaryPartTextBox3.Text + Form1.SummaryPartTextBox4.Text = Dictionary.Language.Instance.LoadDictionary(59) Then
                N_PS = 2
            End If
            ' Slot 3 alone may match either of two dictionary entries, 20 or 57.
            If Form1.SummaryPartTextBox3.Text = Dictionary.Language.Instance.LoadDictionary(20) Or Form1.SummaryPartTextBox3.Text = Dictionary.Language.Instance.LoadDictionary(57) Then
                N_PS = 1
            End If
            Form1.lbl_N_PS.Text = N_PS
            ' A changed count sets the file-delete flag and, when the workflow is in state 2,
            ' sends it back to section 0, so that a workflow built for the old count is not kept.
            If N_PS <> N_PS_Temp Then
                file_delete_when_switching = 1
                If FormWorkflow.WorkflowState = 2 Then
                    FormWorkflow.SwitchSection(0)
                End If

            End If
            ' The process section is rebuilt for the new count before the HMI pages are reset and
            ' TabPage4 is put first.
            generate_process_section()
            reset_pfd()
            select_pfd()

        End If
    End Sub
    ''' <summary>
    ''' Reverses lock_conf after a Yes/No confirmation, and answering No leaves everything
    ''' unchanged.
    ''' </summary>
    Public Sub unlock_conf()
        Dim x As String = MsgBox(Dictionary.Language.Instance.LoadDictionary(64), MsgBoxStyle.YesNo, Dictionary.Language.Instance.LoadDictionary(65))
        If x = vbNo Then
            Exit Sub
        End If
        Form1.Add_HMI_OK.Visible = False
        ' Selects the child node keyed "1" under the TreeView2 node whose key is dictionary entry
        ' 22; if either key is missing the indexer returns Nothing and reading .Nodes from it
        ' throws.
        Form1.TreeView2.SelectedNode = Form1.TreeView2.Nodes(Dictionary.Language.Instance.LoadDictionary(22)).Nodes(CStr(1))
        Form1.S_PARAM_BB.Visible = False
        Form1.Call_alert.Visible = False
        ' Saved before anything is cleared, because lock_conf compares the newly derived N_PS
        ' against this value.
        N_PS_Temp = N_PS
        reset_process_section()
        reset_pfd()
        Dim clk_speed_CTR As Boolean = Form1.Speed_CTRL.Checked
        ' Re-enables exactly the controls that lock_conf disabled, and swaps the Move/Up_down
        ' button visibility and the locked-mode controls back.
        Form1.V_PFD.Enabled = True
        Form1.V_Radar.Enabled = True
        Form1.V_Radar_HSI.Enabled = True
        Form1.V_NDM.Enabled = True
        Form1.Ad_G_LCT_meca_eth.Enabled = True
        Form1.eng_prs_eth.Enabled = True
        Form1.Detection_DC.Enabled = True
        Form1.Bia.Enabled = True
        Form1.Ad_G_LCT_meca_eth.Enabled = True
        Form1.Type_ETH.Enabled = True
        Form1.Up_Bia.Enabled = True
        Form1.Up_ln_ble_mce_pres.Enabled = True
        Form1.Up_eng_prs_eth.Enabled = True
        Form1.Type_ETH.Enabled = True
        Form1.Up_LCT_meca_eth.Enabled = True
        Form1.ACT_eng_prs_eth.Enabled = True
        Form1.Up_eng_prs.Enabled = True
        Form1.Up_LCT_meca_eth.Enabled = True
        Form1.Up_PLI_eth.Enabled = True
        Form1.Up_PLI_INLINE.Enabled = True
        Form1.Up_eng_prs_table.Enabled = True
        Form1.PL_INLINE.Enabled = True
        Form1.Up_PL_INLINE.Enabled = True
        Form1.Up_PLI.Enabled = True
        Form1.Move_up_FF.Visible = False
        Form1.Move_down_FF.Visible = True
        Form1.Up_down_FF.Visible = True
        Form1.Add_IP_CODE.Enabled = False
        Form1.Edit_PL.Enabled = False
        Form1.TreeView_Scheme.Enabled = False
        Form1.TreeView2.Enabled = False
        Form1.CC_BOX.Enabled = False
        Form1.Add_HMI.Visible = False
        RESTORE_SPEED_CTR()

    End Sub




    ''' <summary>
    ''' add_em_dol, add_em_vfd, add_st and add_gt each tick one of the four HMI_is_CC / HMI_is_GB /
    ''' ip_Camera / HMI_is_GW boxes, show one of the four view controls, and write 1, 2, 3 or 4 into
    ''' TextBox119, the first digit of the summary code.
    ''' </summary>
    Public Sub add_em_dol()

        Form1.HMI_is_CC.Checked = True
        Form1.HMI_is_GB.Checked = False
        Form1.ip_Camera.Checked = False
        Form1.HMI_is_GW.Checked = False
        Form1.Call_alert.Visible = True
        Form1.V_PFD.Location = New Point(298, 13)
        Form1.V_Radar.Location = New Point(298, 13)
        Form1.V_Radar_HSI.Location = New Point(298, 13)
        Form1.V_NDM.Location = New Point(298, 13)
        Form1.is_G_NF.Checked = False
        Form1.is_Group_B.Checked = False
        ' Changes the panel's context menu from ContextMenuStrip_HMI, which reset_conf sets, to
        ' ams_inh.
        Form1.Panel_HMI.ContextMenuStrip = Form1.ams_inh
        Form1.Move_down_FF.Visible = False
        Form1.V_PFD.Visible = True
        Form1.V_Radar.Visible = False
        Form1.V_Radar_HSI.Visible = False
        Form1.V_NDM.Visible = False
        Form1.Ad_G_LCT_meca_eth.Visible = True
        Form1.eng_prs_eth.Visible = True
        Form1.Detection_DC.Visible = True
        Form1.TextBox119.Text = 1
        ' Only this variant calls DELETE_SPEED_CTR, ticks Minimu_Inlin, switches LayoutMode to
        ' desktop, shows Fin_spd_mod and disables T_DOL; the other three variants undo each of
        ' these.
        Call DELETE_SPEED_CTR()
        Form1.Minimu_Inlin.Checked = True
        Call LayoutMode.SetDesktop()
        Form1.Fin_spd_mod.Visible = True
        Form1.T_DOL.Enabled = False
    End Sub
    Public Sub add_em_vfd()

        Form1.HMI_is_CC.Checked = False
        Form1.HMI_is_GB.Checked = True
        Form1.ip_Camera.Checked = False
        Form1.HMI_is_GW.Checked = False
        Form1.Call_alert.Visible = True
        Form1.V_PFD.Location = New Point(298, 13)
        Form1.V_Radar.Location = New Point(298, 13)
        Form1.V_Radar_HSI.Location = New Point(298, 13)
        Form1.V_NDM.Location = New Point(298, 13)
        Form1.Move_down_FF.Visible = False
        Form1.is_G_NF.Checked = False
        Form1.is_Group_B.Checked = False
        Form1.Panel_HMI.ContextMenuStrip = Form1.ams_inh
        Form1.V_PFD.Visible = False
        Form1.V_Radar.Visible = True
        Form1.V_Radar_HSI.Visible = False
        Form1.V_NDM.Visible = False
        Form1.Ad_G_LCT_meca_eth.Visible = True
        Form1.eng_prs_eth.Visible = True
        Form1.Detection_DC.Visible = True
        Form1.TextBox119.Text = 2
        Call RESTORE_SPEED_CTR()
        Form1.Minimu_Inlin.Checked = False
        Form1.Fin_spd_mod.Visible = False
        Form1.T_DOL.Enabled = True

    End Sub

    Public Sub add_st()

        Form1.HMI_is_CC.Checked = False
        Form1.HMI_is_GB.Checked = False
        Form1.ip_Camera.Checked = True
        Form1.HMI_is_GW.Checked = False
        Form1.Call_alert.Visible = False
        Form1.V_PFD.Location = New Point(298, 13)
        Form1.V_Radar.Location = New Point(298, 13)
        Form1.V_Radar_HSI.Location = New Point(298, 13)
        Form1.V_NDM.Location = New Point(298, 13)
        Form1.Move_down_FF.Visible = False
        Form1.is_G_NF.Checked = False
        Form1.is_Group_B.Checked = False
        Form1.Panel_HMI.ContextMenuStrip = Form1.ams_inh
        Form1.V_PFD.Visible = False
        Form1.V_Radar.Visible = False
        Form1.V_Radar_HSI.Visible = True
        Form1.V_NDM.Visible = False
        Form1.Ad_G_LCT_meca_eth.Visible = True
        Form1.eng_prs_eth.Visible = True
        Form1.Detection_DC.Visible = True
        Form1.TextBox119.Text = 3
        Call RESTORE_SPEED_CTR()
        Form1.Minimu_Inlin.Checked = False
        Form1.Fin_spd_mod.Visible = False

        Form1.T_DOL.Enabled = True
    End Sub
    Public Sub add_gt()

        Form1.HMI_is_CC.Checked = False
        Form1.HMI_is_GB.Checked = False
        Form1.ip_Camera.Checked = False
        Form1.HMI_is_GW.Checked = True
        Form1.Call_alert.Visible = True
        Form1.V_PFD.Location = New Point(298, 13)
        Form1.V_Radar.Location = New Point(298, 13)
        Form1.V_Radar_HSI.Location = New Point(298, 13)
        Form1.V_NDM.Location = New Point(298, 13)
        Form1.Move_down_FF.Visible = False
        Form1.is_G_NF.Checked = False
        Form1.is_Group_B.Checked = False
        Form1.Panel_HMI.ContextMenuStrip = Form1.ams_inh
        Form1.V_PFD.Visible = False
        Form1.V_Radar.Visible = False
        Form1.V_Radar_HSI.Visible = False
        Form1.V_NDM.Visible = True
        Form1.Ad_G_LCT_meca_eth.Visible = True
        Form1.eng_prs_eth.Visible = True
        Form1.Detection_DC.Visible = True
        Form1.TextBox119.Text = 4
        Call RESTORE_SPEED_CTR()
        Form1.Minimu_Inlin.Checked = False
        Form1.Fin_spd_mod.Visible = False
        Form1.T_DOL.Enabled = True

    End Sub


    ''' <summary>
    ''' add_gb and add_dc choose the second summary digit (TextBox136 = 2 or 1), clear all five
    ''' option checkboxes of the next slot and show Type_ETH, which is one of lock_conf's gate
    ''' controls.
    ''' </summary>
    Public Sub add_gb()

        Form1.is_G_NF.Checked = False
        Form1.is_Group_B.Checked = True
        Form1.S_PARAM_BB.Visible = True
        Form1.V_PFD.Location = New Point(298, 13)
        Form1.V_Radar.Location = New Point(298, 13)
        Form1.V_Radar_HSI.Location = New Point(298, 13)
        Form1.V_NDM.Location = New Point(298, 13)
        Form1.Move_down_FF.Visible = False

        Form1.LCT_meca_eth.Checked = False
        Form1.Euresistance.Checked = False
        Form1.ftr_bb.Checked = False
        Form1.LSW_table.Checked = False
        Form1.ln_ble_mce_pres.Checked = False
        Form1.Bia.Visible = True
        Form1.Ad_G_LCT_meca_eth.Visible = False
        Form1.eng_prs_eth.Visible = True
        Form1.Detection_DC.Visible = True
        Form1.Type_ETH.Visible = True
        Form1.TextBox136.Text = 2
    End Sub

    Public Sub add_dc()
        Form1.is_G_NF.Checked = True
        Form1.is_Group_B.Checked = False
        Form1.S_PARAM_BB.Visible = False
        ' Only add_dc moves the four view controls to y = 50; every other handler and reset_conf
        ' puts them back at y = 13.
        Form1.V_PFD.Location = New Point(298, 50)
        Form1.V_Radar.Location = New Point(298, 50)
        Form1.V_Radar_HSI.Location = New Point(298, 50)
        Form1.V_NDM.Location = New Point(298, 50)
        Form1.LCT_meca_eth.Checked = False
        Form1.Euresistance.Checked = False
        Form1.ftr_bb.Checked = False
        Form1.LSW_table.Checked = False
        Form1.ln_ble_mce_pres.Checked = False
        Form1.Bia.Visible = False
        Form1.Ad_G_LCT_meca_eth.Visible = False
        ' The hide and then show leaves eng_prs_eth and Detection_DC visible, while Bia and
        ' Ad_G_LCT_meca_eth stay hidden.
        Form1.eng_prs_eth.Visible = False
        Form1.Detection_DC.Visible = False
        Form1.eng_prs_eth.Visible = True
        Form1.Detection_DC.Visible = True
        Form1.Type_ETH.Visible = True
        Form1.TextBox136.Text = 1
    End Sub


    ''' <summary>
    ''' The *_inline handlers set their slot to 3, reset every later slot to 5 and then lock; the
    ''' matching *_dt handlers set the slot to 1 and show an extra control instead of locking.
    ''' </summary>
    Public Sub add_cc1_inline()
        Form1.LCT_meca_eth.Checked = False
        Form1.Euresistance.Checked = False
        Form1.ftr_bb.Checked = True
        Form1.LSW_table.Checked = False
        Form1.ln_ble_mce_pres.Checked = False
        Form1.Up_Bia.Visible = True
        Form1.Up_ln_ble_mce_pres.Visible = False
        Form1.Up_eng_prs_eth.Visible = False
        ' Hiding Type_ETH, Up_LCT_meca_eth, Up_eng_prs_table and Up_PLI clears four of lock_conf's
        ' five gate controls before the lock_conf call below.
        Form1.Type_ETH.Visible = False
        Form1.Move_down_FF.Visible = True
        Form1.Up_LCT_meca_eth.Visible = False
        Form1.ACT_eng_prs_eth.Visible = False
        Form1.Up_eng_prs.Visible = False
        Form1.Up_LCT_meca_eth.Visible = False
        Form1.Up_PLI_eth.Visible = False
        Form1.Up_PLI_INLINE.Visible = False
        Form1.Up_eng_prs_table.Visible = False
        Form1.PL_INLINE.Visible = False
        Form1.Up_PL_INLINE.Visible = False
        Form1.Up_PLI.Visible = False
        ' With slot 3 at "3" and the rest at "5", the joined slots 3 to 6 read "3555", which
        ' lock_conf compares against dictionary entries 51, 52, 59, 20 and 57.
        Form1.SummaryPartTextBox3.Text = 3
        Form1.SummaryPartTextBox4.Text = 5
        Form1.SummaryPartTextBox5.Text = 5
        Form1.SummaryPartTextBox6.Text = 5
        Call lock_conf()

    End Sub
    ''' <summary>
    ''' Leaves the configuration unlocked: Up_LCT_meca_eth is made visible, and since it is one of
    ''' lock_conf's gate controls, no lock happens while it stays shown.
    ''' </summary>
    Public Sub add_cc1_inline_dt()

        Form1.LCT_meca_eth.Checked = True
        Form1.Euresistance.Checked = False
        Form1.ftr_bb.Checked = False
        Form1.LSW_table.Checked = False
        Form1.ln_ble_mce_pres.Checked = False
        Form1.Up_Bia.Visible = True
        Form1.Up_ln_ble_mce_pres.Visible = False
        Form1.Up_eng_prs_eth.Visible = False
        Form1.Type_ETH.Visible = False
        Form1.Move_down_FF.Visible = False
        Form1.Up_LCT_meca_eth.Visible = True
        Form1.SummaryPartTextBox3.Text = 1


    End Sub
    ''' <summary>
    ''' Works on slot 4 only and leaves slot 3 as it is, so it must follow a handler that has
    ''' already set slot 3.
    ''' </summary>
    Public Sub add_cc2_inline()
        Form1.Ajout_Eng_prs.Checked = False
        Form1.Ajout_Eng_prs_Inline.Checked = False
        Form1.Ajout_Eng_prs_Eth.Checked = True
        Form1.Ajout_Eng_prs_Eth_INLINE.Checked = False
        Form1.ACT_eng_prs_eth.Visible = True
        Form1.Up_eng_prs.Visible = False
        Form1.Up_LCT_meca_eth.Visible = False
        Form1.Move_down_FF.Visible = True
        Form1.Up_eng_prs_table.Visible = False
        Form1.Up_PLI_eth.Visible = False
        Form1.Up_PLI_INLINE.Visible = False
        Form1.Up_eng_prs_table.Visible = False
        Form1.PL_INLINE.Visible = False
        Form1.Up_PL_INLINE.Visible = False
        Form1.Up_PLI.Visible = False
        Form1.SummaryPartTextBox4.Text = 3
        Form1.SummaryPartTextBox5.Text = 5
        Form1.SummaryPartTextBox6.Text = 5
        Call lock_conf()
    End Sub
    ''' <summary>
    ''' Shows Up_eng_prs_table, one of lock_conf's gate controls, and does not call lock_conf.
    ''' </summary>
    Public Sub add_cc2_inline_dt()
        Form1.Ajout_Eng_prs.Checked = True
        Form1.Ajout_Eng_prs_Inline.Checked = False
        Form1.Ajout_Eng_prs_Eth.Checked = False
        Form1.Ajout_Eng_prs_Eth_INLINE.Checked = False
        Form1.ACT_eng_prs_eth.Visible = True
        Form1.Up_eng_prs.Visible = False
        Form1.Up_LCT_meca_eth.Visible = False
        Form1.Move_down_FF.Visible = False
        Form1.Up_eng_prs_table.Visible = True
        Form1.SummaryPartTextBox4.Text = 1
    End Sub
    ''' <summary>
    ''' Works on slot 5; slots 3 and 4 keep the values set by earlier handlers.
    ''' </summary>
    Public Sub add_cc3_inline()
        Form1.is_G_AJOUT_PLI.Checked = False
        Form1.Ajout_PLI_Inline.Checked = False
        Form1.Ajout_PLI_eth.Checked = True
        Form1.PLI_ETH_Universal_Inline_NDM.Checked = False
        Form1.Up_PLI_eth.Visible = True
        Form1.Up_PLI_INLINE.Visible = False
        Form1.Up_eng_prs_table.Visible = False
        Form1.Move_down_FF.Visible = True
        Form1.Up_PLI.Visible = False
        Form1.PL_INLINE.Visible = False
        Form1.Up_PL_INLINE.Visible = False
        Form1.Up_PLI.Visible = False
        Form1.SummaryPartTextBox5.Text = 3
        Form1.SummaryPartTextBox6.Text = 5
        Call lock_conf()

    End Sub
    ''' <summary>
    ''' Shows Up_PLI, which is also a gate control, so the configuration stays unlocked.
    ''' </summary>
    Public Sub add_cc3_inline_dt()

        Form1.is_G_AJOUT_PLI.Checked = True
        Form1.Ajout_PLI_Inline.Checked = False
        Form1.Ajout_PLI_eth.Checked = False
        Form1.PLI_ETH_Universal_Inline_NDM.Checked = False
        Form1.Up_PLI_eth.Visible = True
        Form1.Up_PLI_INLINE.Visible = False
        Form1.Up_eng_prs_table.Visible = False
        Form1.Move_down_FF.Visible = False
        Form1.Up_PLI.Visible = True
        Form1.SummaryPartTextBox5.Text = 1
    End Sub
    ''' <summary>
    ''' Last slot: writes "3" into slot 6 and locks straight away, with no separate _dt variant
    ''' shown.
    ''' </summary>
    Public Sub add_cc4_inline()
        Form1.IHM_Eng_cpf.Checked = True
        Form1.IHM_Eng_cpf_INLINE.Checked = False
        Form1.PL_INLINE.Visible = True
        Form1.Up_PL_INLINE.Visible = False
        Form1.Up_PLI.Visible = False
        Form1.Move_down_FF.Visible = True
        Form1.SummaryPartTextBox6.Text = 3
        Call lock_conf()
    End Sub
    ''' <summary>
    ''' Works like add_cc1_inline but ticks ln_ble_mce_pres, shows Up_ln_ble_mce_pres and writes "6"
    ''' into slot 3.
    ''' </summary>
    Public Sub add_pipeliner()

        Form1.LCT_meca_eth.Checked = False
        Form1.Euresistance.Checked = False
        Form1.ftr_bb.Checked = False
        Form1.LSW_table.Checked = False
        Form1.ln_ble_mce_pres.Checked = True
        Form1.Up_ln_ble_mce_pres.Visible = True
        Form1.Up_Bia.Visible = False
        Form1.Up_eng_prs_eth.Visible = False
        Form1.Type_ETH.Visible = False
        Form1.Move_down_FF.Visible = True
        Form1.Up_LCT_meca_eth.Visible = False
        Form1.ACT_eng_prs_eth.Visible = False
        Form1.Up_eng_prs.Visible = False
        Form1.Up_LCT_meca_eth.Visible = False
        Form1.Up_PLI_eth.Visible = False
        Form1.Up_PLI_INLINE.Visible = False
        Form1.Up_eng_prs_table.Visible = False
        Form1.PL_INLINE.Visible = False
        Form1.Up_PL_INLINE.Visible = False
        Form1.Up_PLI.Visible = False
        Form1.SummaryPartTextBox3.Text = 6
        Form1.SummaryPartTextBox4.Text = 5
        Form1.SummaryPartTextBox5.Text = 5
        Form1.SummaryPartTextBox6.Text = 5
        Call lock_conf()

    End Sub
    Public Sub RESTORE_SPEED_CTR()
    End Sub
    Public Sub DELETE_SPEED_CTR()
    End Sub
    ''' <summary>
    ''' Fills the process-scheme labels from the target text boxes. Dictionary entries 4, 5 and 6
    ''' are used as numeric format strings and entry 8 as the placeholder text; CDbl throws if any
    ''' target box does not hold a number.
    ''' </summary>
    Public Sub insert_default_values_process_scheme()
        Form1.lblP11.Text = Dictionary.Language.Instance.LoadDictionary(8)
        ' Difference of the two targets: EP_target 10 and Po_target 4 give 6, formatted with entry
        ' 4.
        Form1.lblNP12.Text = Format(CDbl(Form1.EP_target.Text) - CDbl(Form1.Po_target.Text), Dictionary.Language.Instance.LoadDictionary(4))
        Form1.lblVP11.Text = Format(CDbl(Form1.VP_nominal_target.Text), Dictionary.Language.Instance.LoadDictionary(5))

        ' A zero nominal VP target shows the lblP11 placeholder instead of a formatted zero.
        If CDbl(Form1.VP_nominal_target.Text) = 0 Then
            Form1.lblVP11.Text = Form1.lblP11.Text
        End If


        Form1.lblNP1.Text = Format(CDbl(Form1.EP_nominal_target.Text), Dictionary.Language.Instance.LoadDictionary(4))
        Form1.lblVP1.Text = Format(CDbl(Form1.VP_EP_nominal_target.Text), Dictionary.Language.Instance.LoadDictionary(5))
        Form1.lblP1.Text = Format(CDbl(Form1.Pi_nominal_target.Text), Dictionary.Language.Instance.LoadDictionary(6))
        ' lblP1 has just been formatted, so it is parsed back with CDbl here; the format from
        ' entry 6 must therefore produce text that CDbl can read.
        Form1.lblNP1b.Text = Format(CDbl(Form1.lblP1.Text) + CDbl(Form1.delta_pi.Text), Dictionary.Language.Instance.LoadDictionary(6))
        Form1.lblVP1b.Text = Format(CDbl(Form1.EP_target.Text), Dictionary.Language.Instance.LoadDictionary(4))
        Form1.lblP12.Text = Form1.Select_VORM_target.Text
        Form1.lblVP12.Text = Format(CDbl(Form1.VP_EP_target.Text), Dictionary.Language.Instance.LoadDictionary(6))
        Form1.lblP13b.Text = Format(CDbl(Form1.delta_pi.Text), Dictionary.Language.Instance.LoadDictionary(6))
        ' Computes the sum only when lblP1 holds neither the placeholder (entry 8) nor entry 0;
        ' otherwise the placeholder is copied.
        If Form1.lblP1.Text <> Dictionary.Language.Instance.LoadDictionary(8) And Form1.lblP1.Text <> Dictionary.Language.Instance.LoadDictionary(0) Then
            Form1.lblNP1b.Text = Format(CDbl(Form1.lblP1.Text) + CDbl(Form1.delta_pi.Text), Dictionary.Language.Instance.LoadDictionary(6))
        Else
            Form1.lblNP1b.Text = Dictionary.Language.Instance.LoadDictionary(8)
        End If
        Form1.lblP2.Text = Dictionary.Language.Instance.LoadDictionary(8)
        Form1.lblNP2.Text = Dictionary.Language.Instance.LoadDictionary(8)
        ' Each comboxlblP3 index from 0 to 3 puts the placeholder into one label group and formats
        ' that group from the targets otherwise; these blocks run last, so they override the
        ' values set above.
        If Form1.comboxlblP3.SelectedIndex = 0 Then
            Form1.lblVP12.Text = Dictionary.Language.Instance.LoadDictionary(8)
            ' The inner test sets the same placeholder as the line before it, so the result is the
            ' placeholder whichever node is selected.
            If Form1.TreeView_Scheme.SelectedNode.Text = Dictionary.Language.Instance.LoadDictionary(55) Or Form1.TreeView_Scheme.SelectedNode.Text = Dictionary.Language.Instance.LoadDictionary(67) Then
                Form1.lblVP12.Text = Dictionary.Language.Instance.LoadDictionary(8)
            End If
        Else

            Form1.lblVP12.Text = Format(CDbl(Form1.VP_EP_target.Text), Dictionary.Language.Instance.LoadDictionary(6))

        End If

        If Form1.comboxlblP3.SelectedIndex = 1 Then

            Form1.lblNP1.Text = Dictionary.Language.Instance.LoadDictionary(8)

        Else

            Form1.lblNP1.Text = Format(CDbl(Form1.EP_nominal_target.Text), Dictionary.Language.Instance.LoadDictionary(4))

        End If
        If Form1.comboxlblP3.SelectedIndex = 2 Then
            Form1.lblVP1b.Text = Dictionary.Language.Instance.LoadDictionary(8)

        Else
            Form1.lblVP1b.Text = Format(CDbl(Form1.EP_target.Text), Dictionary.Language.Instance.LoadDictionary(4))
        End If

        ' Index 3 blanks both lblP1 and lblNP1b; any other index recomputes lblNP1b as Pi +
        ' delta_pi, for example 2 + 0.5 = 2.5 formatted with entry 6.
        If Form1.comboxlblP3.SelectedIndex = 3 Then
            Form1.lblP1.Text = Dictionary.Language.Instance.LoadDictionary(8)
            Form1.lblNP1b.Text = Dictionary.Language.Instance.LoadDictionary(8)
        Else
            Form1.lblP1.Text = Format(CDbl(Form1.Pi_nominal_target.Text), Dictionary.Language.Instance.LoadDictionary(6))
            Form1.lblNP1b.Text = Format(CDbl(Form1.lblP1.Text) + CDbl(Form1.delta_pi.Text), Dictionary.Language.Instance.LoadDictionary(6))

        End If

    End Sub
    ''' <summary>
    ''' Applies the default labels, resets the workflow cells and then copies values from each
    ''' scheme_search row whose column 0 equals the selected scheme name.
    ''' </summary>
    Public Sub Copy_Data_Process_Scheme()
        insert_default_values_process_scheme()
        FormWorkflow.ResetCells()
        Dim a As String
        a = Form1.TreeView_Scheme.SelectedNode.Text
        ' The node text from entry 55 is looked up under the name from entry 67.
        If a = Dictionary.Language.Instance.LoadDictionary(55) Then
            a = Dictionary.Language.Instance.LoadDictionary(67)
        End If
        ' Set to 1 when any row matches; it decides whether the default labels are applied again
        ' at the end.
        Dim haha As Integer = 0
        If Form1.scheme_search.Rows.Count > 0 Then
            ' The loop does not stop at a match, so when several rows share the name, the last
            ' matching row's values remain.
            For i As Integer = 0 To Form1.scheme_search.Rows.Count - 1
                If a = CStr(Form1.scheme_search(0, i).Value) Then
                    haha = 1
                    ' With ch_r_change ticked, lblNP1 and lblVP1 keep the values set from the
                    ' targets instead of being taken from columns 2 and 3.
                    If Not Form1.ch_r_change.Checked Then


                        Form1.lblNP1.Text = Format(CDbl(Form1.scheme_search(2, i).Value), Dictionary.Language.Instance.LoadDictionary(4))
                        Form1.lblVP1.Text = Format(CDbl(Form1.scheme_search(3, i).Value), Dictionary.Language.Instance.LoadDictionary(5))

                    End If
                    ' scheme_search is indexed (column, row); column 7 feeds lblVP1b here and
                    ' lblNP12 below.
                    Form1.lblVP1b.Text = Format(CDbl(Form1.scheme_search(7, i).Value), Dictionary.Language.Instance.LoadDictionary(4))
                    Form1.lblP11.Text = Format(CDbl(Form1.scheme_search(8, i).Value), Dictionary.Language.Instance.LoadDictionary(5))

                    Form1.lblP2.Text = Format(CDbl(Form1.scheme_search(12, i).Value), Dictionary.Language.Instance.LoadDictionary(6))
                    ' A column 1 value equal to entry 0 or entry 56 is shown as 0 without going
                    ' through CDbl; any other value must be numeric.
                    If CStr(Form1.scheme_search(1, i).Value) = Dictionary.Language.Instance.LoadDictionary(0) Or CStr(Form1.scheme_search(1, i).Value) = Dictionary.Language.Instance.LoadDictionary(56) Then
                        Form1.lblVP12.Text = 0
                    Else
                        Form1.lblVP12.Text = Format(CDbl(Form1.scheme_search(1, i).Value), Dictionary.Language.Instance.LoadDictionary(6))
                    End If
                    Form1.lblP12.Text = Format(CDbl(Form1.scheme_search(4, i).Value), Dictionary.Language.Instance.LoadDictionary(4))
                    Form1.lblNP1b.Text = Format(CDbl(Form1.scheme_search(5, i).Value), Dictionary.Language.Instance.LoadDictionary(6))

                    If CDbl(Form1.Pi_nominal_target.Text) = 0 Then
                        ' When the Pi target is zero, lblNP2 defaults to a formatted 0.
                        Form1.lblNP2.Text = Format(0, Dictionary.Language.Instance.LoadDictionary(6))
                    End If

                    ' The selected node's Name is parsed as a row index into N_CONFIGURATION; when
                    ' column 13 of that row is 2, the difference is computed even though Pi is
                    ' zero, which replaces the formatted 0.
                    If Not (CDbl(Form1.Pi_nominal_target.Text) = 0) Or Form1.N_CONFIGURATION(13, CInt(Form1.TreeView_Scheme.SelectedNode.Name)).Value = 2 Then

                        ' Column 5 minus Pi minus delta_pi: 6 - 2 - 0.5 gives 3.5, formatted with
                        ' entry 6.
                        Form1.lblNP2.Text = Format(CDbl(Form1.scheme_search(5, i).Value) - CDbl(Form1.Pi_nominal_target.Text) - CDbl(Form1.delta_pi.Text), Dictionary.Language.Instance.LoadDictionary(6))
                    End If

                    ' The column 7 value minus Po_target, replacing the target-only difference
                    ' computed in the defaults.
                    Form1.lblNP12.Text = Format(CDbl(Form1.scheme_search(7, i).Value) - CDbl(Form1.Po_target.Text), Dictionary.Language.Instance.LoadDictionary(4))

                    If CDbl(Form1.VP_nominal_target.Text) = 0 Then

                        Form1.lblVP11.Text = Form1.lblP11.Text
                    End If
                End If
            Next


        End If

        ' With no matching row, the labels are filled again from the targets only.
        If haha = 0 Then
            insert_default_values_process_scheme()
        End If
    End Sub

End Module
End Namespace
