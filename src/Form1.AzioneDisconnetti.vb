' Puts the whole form back into an idle, empty state in one pass. It disables nearly every label,
' text box, chart and button and blanks their text. It resets parameter fields to white and
' indicator LEDs to light gray. It also zeroes shared state such as the four trace buffers, the
' two array pointers and the invia_ok_tab flags. The only data it keeps is the selected index of
' each of the four trace combo boxes, which is copied into the salva_index_t fields before those
' combos are emptied, so that order must be kept. Any exception in the sequence is shown to the
' user and then rethrown to the caller.
Imports System.IO.Ports
Imports System.Threading.Thread
Imports Microsoft.VisualBasic.FileIO
Imports System.Globalization.CultureInfo

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs as one straight-line sequence inside a single Try block and returns nothing; its whole
    ''' effect is on form controls and form-level fields. Most assignments are independent and could
    ''' be reordered, but the index saves near the top must stay ahead of the Items.Clear calls near
    ''' the end. Calling it twice in a row is harmless, because the Count checks keep the saved
    ''' indices from being lost on the second call.
    ''' </summary>
    Sub azione_disconnetti()


        ' Everything sits in one Try, so an exception at any assignment leaves the controls before
        ' it already reset and those after it untouched; the caller then gets a partly reset form
        ' together with the rethrown exception.
        Try
            TextBox6.Enabled = False
            TextBox7.Enabled = False
            Label43.Enabled = False
            Label42.Enabled = False
            Lbl_CAN_size_indicator.Enabled = False

            ' The same values are assigned again beside the play and pause buttons further down,
            ' and nothing in between changes them, so the method always ends with play_attivo at
            ' 0, play_attivo_ev at 1 and ricezione_in_corso at 0.
            play_attivo = 0
            play_attivo_ev = 1
            ricezione_in_corso = 0
            i = 40
            ' Text and combo boxes are blanked as well as disabled, so no earlier reading or
            ' parameter value stays visible behind the greyed-out controls.
            TB_temperatura_motore.Text = ""
            cmb_funz_uscita_ana.Text = ""
            CMB_alimentaz_pot.Text = ""
            CMB_distanza_sensori.Text = ""
            CMB_distanza_sensori.Enabled = False
            Lbl_funz_uscita_ana.Enabled = False
            cmb_funz_uscita_ana.Enabled = False
            CMB_alimentaz_pot.Enabled = False
            Lbl_alimentaz_pot.Enabled = False
            ' Opening and saving through the menu stay blocked until other code enables these
            ' items again.
            OpenToolStripMenuItem.Enabled = False
            SaveToolStripMenuItem.Enabled = False
            CMB_tipo_ptc.Text = ""
            CMB_risol_enc_emu.Text = ""
            CMB_risol_enc_emu.Enabled = False
            Lbl_risol_enc_emul.Enabled = False

            Lbl_riduttore_meccanico.Enabled = False
            Lbl_impulsi_giro_2.Enabled = False
            Lbl_temperatura_motore.Enabled = False
            Label10.Enabled = False
            Label14.Enabled = False
            BT_reset_alm.Enabled = False
            lbl_resolver_autot.Enabled = False
            ' A disabled Windows Forms Timer raises no Tick events, so whatever Timer3 drives
            ' stops here until Timer3 is enabled again.
            Timer3.Enabled = False
            ' In Windows Forms, disabling a panel also makes every child control inside it report
            ' Enabled as False, even where this method never sets that child directly.
            Panel1.Enabled = False
            Panel2.Enabled = False
            Lbl_timeout_comm.Enabled = False

            ' Each save is guarded by Items.Count <> 0 so that an empty combo cannot overwrite a
            ' stored index with -1. Example: on a first call with five items and index 2 selected,
            ' salva_index_t1 becomes 2 and the combo is cleared further down. On a second call
            ' before it is refilled, Count is 0, the If is skipped and salva_index_t1 stays 2.
            If (CMB_traccia1.Items.Count <> 0) Then
                salva_index_t1 = CMB_traccia1.SelectedIndex
            End If

            If (CMB_traccia2.Items.Count <> 0) Then
                salva_index_t2 = CMB_traccia2.SelectedIndex
            End If

            If (CMB_traccia3.Items.Count <> 0) Then
                salva_index_t3 = CMB_traccia3.SelectedIndex
            End If

            If (CMB_traccia4.Items.Count <> 0) Then
                salva_index_t4 = CMB_traccia4.SelectedIndex
            End If

            ' ik runs from 0 to 99 inclusive, that is 100 entries per trace. Each of the four
            ' arrays must have at least 100 elements; otherwise an IndexOutOfRangeException
            ' reaches the Catch and the rest of the reset is skipped. The elements are overwritten
            ' in place, so any other reference to the same arrays sees the zeros too.
            For ik As Integer = 0 To 99 Step 1
                traccia_1(ik) = 0 ' codice per pulizia array dati
                traccia_2(ik) = 0
                traccia_3(ik) = 0
                traccia_4(ik) = 0
            Next

            lbl_tipo_ptc.Enabled = False
            CMB_tipo_ptc.Enabled = False
            CMB_risol_enc_emu.Enabled = False

            ' Both pointer fields go back to 0 in the same step as the trace buffers, so this
            ' method always resets them as a pair together with the data they sit beside.
            ArrayPointer = 0
            appoggioArrayPointer = 0

            PC_run_button.Enabled = False
            NUD_target_vel.Enabled = False
            ' The run button caption is reloaded through IniRead, passing fullPath, the current
            ' lingua value, the key "labelrun" and an empty string. After this call the caption
            ' therefore comes from that lookup rather than from whatever text the button showed
            ' before.
            PC_run_button.Text = IniRead(fullPath, lingua, "labelrun", "", False)
            TrackBar_vel.Enabled = False
            CHB_freno_on.Enabled = False
            CHB_freno_off.Enabled = False


            CHB_supply_on.Enabled = False
            CHB_supply_off.Enabled = False

            CHB_overtravel_on.Enabled = False
            CHB_overtravel_off.Enabled = False

            CHB_security_ing_eme_on.Enabled = False
            CHB_security_ing_eme_off.Enabled = False

            CHB_riduzione_dinamica_on.Enabled = False
            CHB_riduzione_dinamica_off.Enabled = False

            Lbl_uscita_ana.Enabled = False
            Lbl_v_3.Enabled = False
            CMB_poli.Enabled = False

            Lbl_temp_pcb.Enabled = False
            Lbl_gradi_2.Enabled = False
            TB_temp_PCB.Enabled = False
            TB_temp_PCB.Text = ""

            Lbl_2.Enabled = False
            Lbl_3.Enabled = False
            Lbl_4.Enabled = False
            Lbl_5.Enabled = False
            Lbl_6.Enabled = False

            Lbl_gradi_5.Enabled = False

            Lbl_7.Enabled = False

            Lbl_a_1.Enabled = False

            Lbl_rampa_up.Enabled = False
            lbl_rmp_s_1.Enabled = False
            lbl_rmp_s_2.Enabled = False
            Lbl_9.Enabled = False

            Lbl_a_3.Enabled = False
            Lbl_10.Enabled = False
            Lbl_11.Enabled = False

            lbl_targ_vel.Enabled = False

            Lbl_phase_offset.Enabled = False
            Lbl_gradi_7.Enabled = False
            Lbl_phase_zero.Enabled = False
            Lbl_gradi_6.Enabled = False

            ' The clear-graph button is disabled together with the charts' other controls, so the
            ' graph area cannot be used while the form is idle.
            BT_pulisci_grafico.Enabled = False

            TBR_kiv.Enabled = False

            TBR_kpv.Enabled = False
            NUD_min_2.Enabled = False
            NUD_max_2.Enabled = False

            Label19.Enabled = False
            Button2.Enabled = False

            LbL_vel.Enabled = False
            Lbl_rpm_1.Enabled = False
            TB_velmot.Enabled = False

            Lbl_setpv.Enabled = False
            Lbl_v_2.Enabled = False
            Lbl_rpm_2.Enabled = False
            TB_setp_vel.Enabled = False

            Lbl_idiretta.Enabled = False
            TB_idiretta.Enabled = False

            Lbl_quadratura.Enabled = False
            TB_iquadratura.Enabled = False

            TextBox4.Enabled = False
            Label34.Enabled = False
            Lbl_vq.Enabled = False
            TB_vq.Enabled = False

            Lbl_vdiretta.Enabled = False
            TB_vdiretta.Enabled = False

            Lbl_pos_mecc.Enabled = False

            Lbl_gradi_4.Enabled = False
            TB_pos_mecc.Enabled = False

            Lbl_coppia.Enabled = False
            Lbl_mnma_2.Enabled = False
            TB_coppia.Enabled = False

            ' The TBR_ parameter fields are disabled here; their text is blanked in the block
            ' further down and their background set to white after that. A new field added to the
            ' form needs all three steps to end up like the others.
            TBR_kpi.Enabled = False
            TBR_costante_coppia.Enabled = False
            TB_uscita_analogica.Enabled = False
            TBR_kii.Enabled = False

            TBR_kpv.Enabled = False
            TBR_kiv.Enabled = False
            TBR_offset.Enabled = False
            TBR_anticipi.Enabled = False
            TBR_corrente.Enabled = False
            TBR_corrente_max.Enabled = False
            TBR_tempo_corrente_max.Enabled = False
            Lbl_s_2.Enabled = False
            TBR_rampa_up.Enabled = False
            TBR_rid_freno.Enabled = False

            TBR_phase_offset.Enabled = False
            TBR_phase_zero.Enabled = False

            ' The alarm labels are only greyed out here; the LEDs that go with them are set back
            ' to LightGray near the end of the method.
            Lbl_conf.Enabled = False
            Lbl_inseguimento.Enabled = False
            Lbl_h_temp_diss.Enabled = False
            LBl_under_volt.Enabled = False
            lbl_resolver.Enabled = False
            lbl_overI.Enabled = False
            Lbl_eme.Enabled = False
            LBL_overv.Enabled = False
            LBL_errore_setpoint.Enabled = False
            Lbl_interruzione_ana.Enabled = False
            Lbl_h_temp_mot.Enabled = False
            Lbl_safety.Enabled = False
            Lbl_stallo.Enabled = False

            ' The digital input and output labels follow the same split: they are disabled here,
            ' and their LED colors are reset at the end.
            LBL_in_1.Enabled = False
            LBL_in_2.Enabled = False
            LBL_in_3.Enabled = False
            LBL_in_4.Enabled = False
            LBL_in_5.Enabled = False
            Lbl_in_6.Enabled = False
            Lbl_in_7.Enabled = False
            Lbl_in_8.Enabled = False

            Lbl_out_1.Enabled = False
            Lbl_out_2.Enabled = False
            Lbl_out_3.Enabled = False
            Lbl_out_4.Enabled = False
            Lbl_out_5.Enabled = False
            LBL_status_relay.Enabled = False
            LBL_stato_freno.Enabled = False
            lbl_stato_freno_autot.Enabled = False
            LBL_lim_vel.Enabled = False

            Lbl_inversione.Enabled = False
            Lbl_corrente_tempo_max.Enabled = False
            Lbl_finecorsa_CCW.Enabled = False
            Lbl_finecorsa_CW.Enabled = False

            ' Disabling Chart1 and Chart2 changes only their Enabled state; this method does not
            ' clear their series or points.
            Chart1.Enabled = False
            Chart2.Enabled = False
            Lbl_minimo.Enabled = False
            Lbl_massimo.Enabled = False
            CMB_traccia1.Enabled = False
            Lbl_traccia1.Enabled = False
            CMB_traccia2.Enabled = False
            Lbl_traccia2.Enabled = False
            CMB_traccia3.Enabled = False
            Lbl_traccia3.Enabled = False
            CMB_traccia4.Enabled = False
            Lbl_traccia4.Enabled = False
            CMB_scala_x.Enabled = False
            Lbl_scala_x.Enabled = False
            NUD_min.Enabled = False
            NUD_max.Enabled = False

            TBR_periodo_campionamento.Enabled = False
            TBR_durata_campionamento.Enabled = False

            LBL_inversione_direzione.Enabled = False
            LBL_periodo_campionamento.Enabled = False
            Lbl_ms_1.Enabled = False

            LBL_durata_campionamento.Enabled = False
            Lbl_us_1.Enabled = False
            CHB_inversione_direzione_on.Enabled = False

            CHB_inv_enc_on.Enabled = False

            LBL_KE.Enabled = False
            TBR_KE.Enabled = False
            Lbl_V_1000_rpm.Enabled = False

            CHB_close_loop_on.Enabled = False
            LBL_close_loop.Enabled = False
            CHB_inversione_feedb_off.Enabled = False
            CHB_inversione_feedb_on.Enabled = False
            Lbl_inversione_feedb.Enabled = False
            Lbl_inv_enc.Enabled = False
            Lbl_digital_io.Enabled = False
            Lbl_allarmi.Enabled = False

            TB_stato_motore.Enabled = False
            Lbl_stato_motore.Enabled = False
            TB_stato_motore.Text = ""

            ' The CAN address, baud and configuration controls are disabled here, and their text
            ' and background are reset in the later blocks through TBR_adr_can, CMB_baud_can and
            ' CMB_config.
            LBL_adr_can.Enabled = False
            CMB_baud_can.Enabled = False
            LBL_baud_can.Enabled = False
            Lbl_kbps.Enabled = False
            CMB_config.Enabled = False
            LBL_config.Enabled = False
            Button3.Enabled = False
            TBR_adr_can.Enabled = False
            Button1.Enabled = False

            BTW_reset_CPU.Enabled = False

            ' The temperature, voltage and motor-model readouts are greyed out here; their text
            ' boxes are blanked in the block that follows.
            TB_temperatura_diss.Enabled = False
            Lbl_temperatura_diss.Enabled = False
            TB_temperatura_motore.Enabled = False

            Lbl_gradi_8.Enabled = False
            Lbl_gradi_1.Enabled = False
            TB_vbus.Enabled = False
            TB_in_ana_2.Enabled = False
            Lbl_vbus.Enabled = False
            Lbl_v_1.Enabled = False
            LBL_in_ana_2.Enabled = False
            Lbl_v_4.Enabled = False
            Lbl_corrente_max.Enabled = False
            Lbl_a_2.Enabled = False
            Lbl_stato_drive.Enabled = False
            TB_control_word.Enabled = False
            Lbl_ctrl_word.Enabled = False
            TB_status_word.Enabled = False
            Lbl_status_word.Enabled = False
            TB_counter.Enabled = False
            lbl_count_encoder.Enabled = False
            TB_resistenza_avv.Enabled = False
            Lbl_resistenza_avv.Enabled = False
            Lbl_ohm.Enabled = False
            TB_induttanza_avv.Enabled = False
            Lbl_induttanza_avv.Enabled = False
            Lbl_henry.Enabled = False
            TB_costante_RL.Enabled = False
            Lbl_costante_RL.Enabled = False
            TB_frequenza_taglio.Enabled = False
            Lbl_frequenza_taglio.Enabled = False
            Lbl_hz.Enabled = False
            TB_attenuazione_pwm.Enabled = False
            Lbl_attenuazione_pwm.Enabled = False
            TB_k_autot.Enabled = False
            Lbl_k_autot.Enabled = False
            TB_kpi_cons.Enabled = False
            lbl_kpi_cons.Enabled = False
            TB_kii_cons.Enabled = False
            lbl_kii_cons.Enabled = False
            Lbl_s_3.Enabled = False
            BT_calcola.Enabled = False
            lbl_kii_cons.Enabled = False
            lbl_kpi_cons.Enabled = False
            TB_kii_cons.Enabled = False
            TB_kpi_cons.Enabled = False
            BT_autotuning.Enabled = False
            LBL_kpp.Enabled = False
            LBL_kip.Enabled = False
            ' From here the text of readouts and parameter fields is set to an empty string, so
            ' nothing shown on them survives the reset.
            TB_counter.Text = ""
            TBR_kpi.Text = ""
            TBR_phase_offset.Text = ""
            TBR_phase_zero.Text = ""
            TBR_costante_coppia.Text = ""
            TB_uscita_analogica.Text = ""
            TBR_kii.Text = ""
            TBR_kiv.Text = ""
            TBR_kpv.Text = ""
            TBR_offset.Text = ""
            TBR_anticipi.Text = ""
            TBR_corrente.Text = ""
            TBR_corrente_max.Text = ""
            TBR_tempo_corrente_max.Text = ""
            TBR_rampa_up.Text = ""
            TBR_rampa_eme.Text = ""
            TBR_risoluzione_encoder.Text = ""
            TBR_riduttore_meccanico.Text = ""
            TBR_rid_freno.Text = ""
            TBR_adr_can.Text = ""
            TBR_banda_morta.Text = ""
            TB_velmot.Text = ""
            TB_setp_vel.Text = ""
            TB_idiretta.Text = ""
            TB_iquadratura.Text = ""
            TB_vdiretta.Text = ""
            TB_vq.Text = ""
            TB_pos_mecc.Text = ""
            TB_coppia.Text = ""
            TB_temperatura_diss.Text = ""
            TB_vbus.Text = ""
            TB_in_ana_2.Text = ""
            TB_control_word.Text = ""
            TB_status_word.Text = ""
            TBR_rampa_up.Text = ""
            TBR_max_spd.Text = ""
            TBR_rampa_dw.Text = ""

            ' TB_stato_motore gets the same three assignments it already received above;
            ' TB_stato_canopen and its label are reset only here.
            TB_stato_motore.Enabled = False
            Lbl_stato_motore.Enabled = False
            TB_stato_motore.Text = ""
            TB_stato_canopen.Enabled = False
            Lbl_stato_canopen.Enabled = False
            TB_stato_canopen.Text = ""

            TBR_periodo_campionamento.Text = ""
            TBR_durata_campionamento.Text = ""
            TBR_KE.Text = ""

            CMB_tipo_ptc.Text = ""
            ' NumericUpDown and TrackBar throw ArgumentOutOfRangeException when Value is outside
            ' Minimum..Maximum. The 0 must therefore stay inside the configured range of both
            ' controls, or the Catch is reached and every later reset is skipped.
            NUD_target_vel.Value = 0
            TrackBar_vel.Value = 0
            ' Sets the system default background, replacing any color given to the track bar
            ' earlier.
            TrackBar_vel.BackColor = SystemColors.Control

            CMB_poli.Text = ""
            CMB_set_pot_1.Text = ""
            CMB_baud_can.Text = ""
            CMB_config.Text = ""
            TBR_vel_lenta.Text = ""

            LBL_kpp.Enabled = False
            LBL_kip.Enabled = False
            TBR_kpp.Text = ""
            TBR_kpp.Enabled = False
            TBR_kip.Text = ""
            TBR_kip.Enabled = False
            TB_setp_pos.Text = ""
            TB_setp_pos.Enabled = False
            LBL_setp_pos.Enabled = False
            TB_modello.Text = ""
            TB_versione.Text = ""


            ' Editable parameter fields and combos get a plain white background, replacing any
            ' color assigned before this call; the check boxes below get LightGray instead.
            TBR_kpv.BackColor = System.Drawing.Color.White
            TBR_kiv.BackColor = System.Drawing.Color.White
            TBR_kpp.BackColor = System.Drawing.Color.White
            TBR_kip.BackColor = System.Drawing.Color.White
            TBR_offset.BackColor = System.Drawing.Color.White
            TBR_anticipi.BackColor = System.Drawing.Color.White
            TBR_corrente.BackColor = System.Drawing.Color.White
            TBR_corrente_max.BackColor = System.Drawing.Color.White
            TBR_tempo_corrente_max.BackColor = System.Drawing.Color.White
            TBR_rampa_up.BackColor = System.Drawing.Color.White
            TBR_rampa_eme.BackColor = System.Drawing.Color.White
            TBR_risoluzione_encoder.BackColor = System.Drawing.Color.White
            TBR_riduttore_meccanico.BackColor = System.Drawing.Color.White
            TBR_rampa_dw.BackColor = System.Drawing.Color.White
            TBR_rid_freno.BackColor = System.Drawing.Color.White
            CMB_poli.BackColor = System.Drawing.Color.White
            TBR_vel_lenta.BackColor = System.Drawing.Color.White
            TBR_max_spd.BackColor = System.Drawing.Color.White
            CMB_config.BackColor = System.Drawing.Color.White
            TBR_banda_morta.BackColor = System.Drawing.Color.White

            TBR_rit_inseg.BackColor = System.Drawing.Color.White
            TBR_temp_max_drive.BackColor = System.Drawing.Color.White
            Tbr_temp_max_motore.BackColor = System.Drawing.Color.White
            NUD_target_vel.BackColor = System.Drawing.Color.White
            TBR_adr_can.BackColor = System.Drawing.Color.White

            TBR_phase_offset.BackColor = System.Drawing.Color.White
            TBR_phase_zero.BackColor = System.Drawing.Color.White
            CMB_baud_can.BackColor = System.Drawing.Color.White
            CMB_set_pot_1.BackColor = System.Drawing.Color.White

            TBR_durata_campionamento.BackColor = System.Drawing.Color.White
            TBR_periodo_campionamento.BackColor = System.Drawing.Color.White
            CHB_close_loop_on.BackColor = System.Drawing.Color.White
            CHB_inversione_direzione_on.BackColor = System.Drawing.Color.White
            CHB_inv_enc_on.BackColor = System.Drawing.Color.White

            TBR_kpi.BackColor = System.Drawing.Color.White
            TBR_kii.BackColor = System.Drawing.Color.White

            ' The ramp-down and maximum-speed fields in both directions are disabled here; only
            ' TBR_rampa_dw and TBR_max_spd had their text blanked above, so TBR_max_spd_indietro
            ' keeps its text.
            Lbl_rampa_dw.Enabled = False
            TBR_rampa_dw.Enabled = False
            LBL_giri_mot_max.Enabled = False
            Lbl_rpm_3.Enabled = False
            TBR_max_spd.Enabled = False
            Lbl_max_spd_indietro.Enabled = False
            Lbl_rpm_5.Enabled = False
            TBR_max_spd_indietro.Enabled = False

            ' The customer code and serial number fields are both blanked and disabled, so the
            ' next values shown there must be written again by other code.
            TB_codcliente.Text = ""
            TB_codcliente.Enabled = False
            TB_numseriale.Text = ""
            TB_numseriale.Enabled = False
            Lbl_codcliente.Enabled = False
            Lbl_numseriale.Enabled = False
            Lbl_on_1.Enabled = False
            lbl_off_1.Enabled = False
            Lbl_can_op_mode.Enabled = False
            TB_can_op_mode.Enabled = False
            TB_can_op_mode.Text = ""

            ' These on/off check boxes use the same LightGray as the inactive LEDs, so all of them
            ' look unlit together.
            CHB_freno_on.BackColor = System.Drawing.Color.LightGray
            CHB_supply_on.BackColor = System.Drawing.Color.LightGray
            CHB_riduzione_dinamica_on.BackColor = System.Drawing.Color.LightGray
            CHB_overtravel_on.BackColor = System.Drawing.Color.LightGray
            CHB_security_ing_eme_on.BackColor = System.Drawing.Color.LightGray
            CHB_freno_off.BackColor = System.Drawing.Color.LightGray
            CHB_supply_off.BackColor = System.Drawing.Color.LightGray
            CHB_riduzione_dinamica_off.BackColor = System.Drawing.Color.LightGray
            CHB_overtravel_off.BackColor = System.Drawing.Color.LightGray
            CHB_security_ing_eme_off.BackColor = System.Drawing.Color.LightGray
            CHB_a.BackColor = System.Drawing.Color.LightGray
            CHB_mnm.BackColor = System.Drawing.Color.LightGray
            LED_timeout.BackColor = System.Drawing.Color.LightGray
            ' After this block BT_Play is the only visible play control, and it is disabled;
            ' BT_play_ev and both pause buttons are hidden.
            BT_Play.Visible = True
            BT_Play.Enabled = False
            BT_play_ev.Visible = False
            BT_play_ev.Enabled = False

            BT_pause.Enabled = False
            BT_pause.Visible = False
            ' BT_pause_ev ends up enabled but hidden, so it becomes clickable as soon as other
            ' code sets Visible to True, without a separate Enabled change.
            BT_pause_ev.Enabled = True
            BT_pause_ev.Visible = False
            play_attivo = 0
            play_attivo_ev = 1
            BT_save.Enabled = False
            BT_print.Enabled = False
            BT_Stop_Rec.Enabled = False
            CMB_set_pot_1.Enabled = False
            Lbl_set_pot_1.Enabled = False
            CMB_set_pot_1.Text = ""

            Lbl_v_2.Enabled = False
            LBL_rit_inseg.Enabled = False
            Lbl_s_1.Enabled = False
            TBR_rit_inseg.Text = ""
            TBR_rit_inseg.Enabled = False

            TBR_temp_max_drive.Enabled = False
            Lbl_temp_max_drive.Enabled = False
            TBR_temp_max_drive.Text = ""
            Lbl_gradi_3.Enabled = False
            Tbr_temp_max_motore.Enabled = False
            Lbl_temp_max_motore.Enabled = False
            Tbr_temp_max_motore.Text = ""
            lbl_gradi_9.Enabled = False
            ' The bar is emptied before it is disabled, so it shows no earlier progress when it is
            ' enabled again.
            ProgressBar1.Value = 0
            ProgressBar1.Enabled = False
            LBL_lenta.Enabled = False
            Lbl_rpm_4.Enabled = False
            LBL_banda_morta.Enabled = False
            Lbl_perc.Enabled = False
            TBR_vel_lenta.Enabled = False
            TBR_banda_morta.Enabled = False
            Lbl_modello.Enabled = False
            Lbl_disattivazione_freno.Enabled = False
            Lbl_attivazione_overtravel.Enabled = False
            Lbl_security_ing_eme.Enabled = False
            Lbl_disattivazione_supply.Enabled = False
            Lbl_riduzione_dinamica.Enabled = False
            TB_modello.Enabled = False
            Label17.Enabled = False
            Lbl_versione.Enabled = False
            TB_versione.Enabled = False

            ' Several controls from earlier blocks are set to False again here; repeating an
            ' Enabled = False assignment has no further effect.
            LBL_costante_coppia.Enabled = False
            Lbl_mnma_1.Enabled = False
            TBR_durata_campionamento.Enabled = False
            LBL_durata_campionamento.Enabled = False
            Lbl_us_1.Enabled = False
            TBR_periodo_campionamento.Enabled = False
            LBL_periodo_campionamento.Enabled = False
            Lbl_ms_1.Enabled = False
            TBR_KE.Enabled = False
            LBL_KE.Enabled = False
            Lbl_V_1000_rpm.Enabled = False

            CHB_close_loop_on.Enabled = False
            LBL_close_loop.Enabled = False
            Lbl_inversione_feedb.Enabled = False
            CHB_inversione_direzione_on.Enabled = False
            LBL_inversione_direzione.Enabled = False
            CHB_inv_enc_on.Enabled = False

            Lbl_inv_enc.Enabled = False
            Label4.Enabled = False
            CHB_mnm.Enabled = False
            CHB_a.Enabled = False
            Label5.Enabled = False

            ' The autotuning inputs and readouts are disabled and their text fields blanked;
            ' BT_autotuning was already disabled above and gets the same value again.
            Label6.Enabled = False
            TB_poli_autot.Enabled = False
            Lbl_poli_autot.Enabled = False
            TBR_corrente_max_autot.Enabled = False
            Lbl_corrente_max_autot.Enabled = False
            Label9.Enabled = False
            BT_autotuning.Enabled = False
            TBR_offset_autot.Enabled = False
            Lbl_offset_autot.Enabled = False
            Label11.Enabled = False
            Label12.Enabled = False
            BTW_run_autot.Enabled = False
            NUD_vel_autot.Enabled = False
            TrackBar_vel_autot.Enabled = False
            TB_corrente_autot.Enabled = False
            Label13.Enabled = False
            Lbl_corrente_autot.Enabled = False
            TB_poli_autot.Text = ""
            TBR_corrente_max_autot.Text = ""
            TBR_offset_autot.Text = ""

            TB_corrente_autot.Text = ""

            ' The emergency ramp, encoder resolution and mechanical reduction fields, blanked
            ' earlier, are disabled last, together with their labels.
            TBR_rampa_eme.Enabled = False
            Lbl_rampa_eme.Enabled = False
            lbl_rmp_s_3.Enabled = False
            TBR_risoluzione_encoder.Enabled = False
            Lbl_risoluzione_encoder.Enabled = False

            Lbl_impulsi_giro.Enabled = False
            Lbl_impulsi_giro_2.Enabled = False
            TBR_riduttore_meccanico.Enabled = False
            Lbl_uscita_all.Enabled = False
            LBL_overv_run.Enabled = False

            ' All three fields receive &HFF, that is 255, the same value on every call.
            primo_enabled_tab_0 = &HFF
            primo_enabled_tab_1 = &HFF
            primo_enabled_tab_2 = &HFF

            ' Items.Clear sets SelectedIndex to -1, which is why the selections were copied into
            ' salva_index_t1..t4 at the start. If those saves were moved below this point, the
            ' Count guard would always skip them and keep an older value.
            CMB_traccia1.Items.Clear()
            CMB_traccia2.Items.Clear()
            CMB_traccia3.Items.Clear()
            CMB_traccia4.Items.Clear()
            CMB_traccia1.Text = ""
            CMB_traccia2.Text = ""
            CMB_traccia3.Text = ""
            CMB_traccia4.Text = ""
            ' All five invia_ok_tab flags go back to 0, so none of them carries over from before
            ' this call.
            invia_ok_tab_2 = 0
            invia_ok_tab_1 = 0
            invia_ok_tab_3 = 0
            invia_ok_tab_4 = 0
            invia_ok_tab_5 = 0

            ' Selecting index 0 raises SelectedIndexChanged when another tab was showing. Any
            ' handler on TabControl1 therefore runs here, in the middle of the reset: after the
            ' combos and flags above are cleared, but before the LEDs below are grayed.
            TabControl1.SelectedIndex = 0
            LED_resolver_autot.BackColor = System.Drawing.Color.LightGray
            LED_stato_freno_autot.BackColor = System.Drawing.Color.LightGray
            LED_config.BackColor = System.Drawing.Color.LightGray
            LED_inseguimento.BackColor = System.Drawing.Color.LightGray
            LED_h_temp_diss.BackColor = System.Drawing.Color.LightGray
            LED_under_volt.BackColor = System.Drawing.Color.LightGray
            LED_underv_run.BackColor = System.Drawing.Color.LightGray
            ' Some LEDs also get a black border along with the LightGray fill; only those given a
            ' BorderColor here change it, and the rest keep the border they already had.
            LED_Resolver.BorderColor = System.Drawing.Color.Black
            LED_Resolver.BackColor = System.Drawing.Color.LightGray
            LED_corrente.BackColor = System.Drawing.Color.LightGray

            LED_eme.BorderColor = System.Drawing.Color.Black
            LED_eme.BackColor = System.Drawing.Color.LightGray
            LED_overv.BackColor = System.Drawing.Color.LightGray
            LED_max_pot.BorderColor = System.Drawing.Color.Black
            LED_max_pot.BackColor = System.Drawing.Color.LightGray
            LED_interruzione_ana.BackColor = System.Drawing.Color.LightGray
            LED_h_temp_mot.BorderColor = System.Drawing.Color.Black
            LED_h_temp_mot.BackColor = System.Drawing.Color.LightGray
            LED_safety.BorderColor = System.Drawing.Color.Black
            LED_safety.BackColor = System.Drawing.Color.LightGray
            LED_stallo.BackColor = System.Drawing.Color.LightGray

            LED_in_1.BackColor = System.Drawing.Color.LightGray
            LED_in_2.BackColor = System.Drawing.Color.LightGray
            LED_in_3.BackColor = System.Drawing.Color.LightGray
            LED_in_4.BackColor = System.Drawing.Color.LightGray
            LED_in_5.BackColor = System.Drawing.Color.LightGray
            LED_in_6.BorderColor = System.Drawing.Color.Black
            LED_in_6.BackColor = System.Drawing.Color.LightGray
            LED_in_7.BorderColor = System.Drawing.Color.Black
            LED_in_7.BackColor = System.Drawing.Color.LightGray
            LED_in_8.BorderColor = System.Drawing.Color.Black
            LED_in_8.BackColor = System.Drawing.Color.LightGray

            LED_out_1.BackColor = System.Drawing.Color.LightGray
            LED_out_2.BackColor = System.Drawing.Color.LightGray
            LED_out_3.BackColor = System.Drawing.Color.LightGray
            LED_out_4.BackColor = System.Drawing.Color.LightGray
            LED_out_5.BorderColor = System.Drawing.Color.Black
            LED_out_5.BackColor = System.Drawing.Color.LightGray
            LED_status_relay.BackColor = System.Drawing.Color.LightGray
            LED_status_freno.BackColor = System.Drawing.Color.LightGray
            LED_lim_vel.BorderColor = System.Drawing.Color.Black
            LED_lim_vel.BackColor = System.Drawing.Color.LightGray

            LED_inversione.BorderColor = System.Drawing.Color.Black
            LED_inversione.BackColor = System.Drawing.Color.LightGray
            LED_sovrac_tempo.BorderColor = System.Drawing.Color.Black
            LED_sovrac_tempo.BackColor = System.Drawing.Color.LightGray
            LED_finecorsa_CW.BorderColor = System.Drawing.Color.Black
            LED_finecorsa_CW.BackColor = System.Drawing.Color.LightGray
            LED_finecorsa_CCW.BorderColor = System.Drawing.Color.Black
            LED_finecorsa_CCW.BackColor = System.Drawing.Color.LightGray
        Catch ex As Exception

            ' MessageBox.Show blocks until the user closes the dialog; the bare Throw then
            ' rethrows the same exception with its original stack trace, so the caller still has
            ' to handle it.
            MessageBox.Show(ex.Message)
            Throw

        End Try

    End Sub

End Class
