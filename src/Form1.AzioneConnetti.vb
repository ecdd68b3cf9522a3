' Makes the form's controls usable by setting Enabled to True on a long, fixed set of text boxes,
' labels, track bars, combo boxes, charts, buttons and menu items. It also sets up the two
' play/pause button pairs and their matching flags. It gives the "admin" nickname extra panels and
' clears several shared form-level counters and flags. Timer3 is started only once all of this has
' succeeded. Any failure is shown to the user and then passed on to the caller.
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Performs every step in order on the UI thread. Its only inputs are the shared nickname field
    ''' and the controls themselves, and its only outputs are control states, the play, tab and
    ''' sin/cos fields, and Timer3. Calling it again gives the same result, since every assignment
    ''' sets a fixed value.
    ''' </summary>
    Public Sub azione_connetti()
        Try
            ' Each Enabled assignment that follows is unconditional and touches only that one
            ' control. The order inside this block does not matter, except that Button1 and
            ' Button3 are enabled here and may be turned off again in the admin branch further
            ' down.
            LBL_overv_run.Enabled = True

            TextBox6.Enabled = True
            TextBox7.Enabled = True
            Label43.Enabled = True
            Label42.Enabled = True
            Lbl_CAN_size_indicator.Enabled = True
            Lbl_uscita_all.Enabled = True
            Label14.Enabled = True
            BT_reset_alm.Enabled = True
            TB_resistenza_avv.Enabled = True
            Lbl_resistenza_avv.Enabled = True
            Lbl_ohm.Enabled = True
            TB_induttanza_avv.Enabled = True
            Lbl_induttanza_avv.Enabled = True
            Lbl_henry.Enabled = True
            TB_costante_RL.Enabled = True
            Lbl_costante_RL.Enabled = True
            Lbl_s_3.Enabled = True
            TB_frequenza_taglio.Enabled = True
            Lbl_frequenza_taglio.Enabled = True
            Lbl_hz.Enabled = True
            TB_attenuazione_pwm.Enabled = True
            Lbl_attenuazione_pwm.Enabled = True
            TB_k_autot.Enabled = True
            Lbl_k_autot.Enabled = True
            TB_kpi_cons.Enabled = True
            lbl_kpi_cons.Enabled = True
            TB_kii_cons.Enabled = True
            lbl_kii_cons.Enabled = True
            BT_calcola.Enabled = True
            TBR_rampa_eme.Enabled = True
            Lbl_rampa_eme.Enabled = True
            lbl_rmp_s_3.Enabled = True
            TB_poli_autot.Enabled = True
            Lbl_poli_autot.Enabled = True
            TBR_corrente_max_autot.Enabled = True
            Lbl_corrente_max_autot.Enabled = True
            Label9.Enabled = True
            BT_autotuning.Enabled = True
            TBR_offset_autot.Enabled = True
            Lbl_offset_autot.Enabled = True
            Label11.Enabled = True
            Label12.Enabled = True
            BTW_run_autot.Enabled = True
            NUD_vel_autot.Enabled = True
            TrackBar_vel_autot.Enabled = True
            TB_corrente_autot.Enabled = True
            Label13.Enabled = True
            Lbl_corrente_autot.Enabled = True
            Button1.Enabled = True
            Button3.Enabled = True
            BTW_reset_CPU.Enabled = True
            LBL_costante_coppia.Enabled = True
            Lbl_mnma_1.Enabled = True
            TBR_costante_coppia.Enabled = True
            Lbl_7.Enabled = True
            Lbl_a_1.Enabled = True
            Lbl_rampa_up.Enabled = True
            lbl_rmp_s_1.Enabled = True
            lbl_rmp_s_2.Enabled = True
            Lbl_9.Enabled = True
            Lbl_a_3.Enabled = True
            BT_pulisci_grafico.Enabled = True
            LbL_vel.Enabled = True
            Lbl_rpm_1.Enabled = True
            TB_velmot.Enabled = True
            Lbl_setpv.Enabled = True
            Lbl_v_2.Enabled = True
            Lbl_rpm_2.Enabled = True
            TB_setp_vel.Enabled = True
            Lbl_coppia.Enabled = True
            Lbl_mnma_2.Enabled = True
            TB_coppia.Enabled = True
            TBR_corrente.Enabled = True
            TBR_rampa_up.Enabled = True
            TBR_rid_freno.Enabled = True
            Lbl_conf.Enabled = True
            Lbl_inseguimento.Enabled = True
            Lbl_h_temp_diss.Enabled = True
            LBl_under_volt.Enabled = True
            lbl_overI.Enabled = True
            Lbl_eme.Enabled = True
            Lbl_h_temp_mot.Enabled = True
            Lbl_safety.Enabled = True
            Lbl_stallo.Enabled = True

            Chart1.Enabled = True
            Chart2.Enabled = True
            Lbl_minimo.Enabled = True
            Lbl_massimo.Enabled = True
            CMB_traccia1.Enabled = True
            Lbl_traccia1.Enabled = True
            CMB_traccia2.Enabled = True
            Lbl_traccia2.Enabled = True
            CMB_traccia3.Enabled = True
            Lbl_traccia3.Enabled = True
            CMB_traccia4.Enabled = True
            Lbl_traccia4.Enabled = True
            CMB_scala_x.Enabled = True
            Lbl_scala_x.Enabled = True
            NUD_min.Enabled = True
            NUD_max.Enabled = True
            TB_stato_motore.Enabled = True
            Lbl_stato_motore.Enabled = True
            LBL_giri_mot_max.Enabled = True
            Lbl_rpm_3.Enabled = True
            Lbl_max_spd_indietro.Enabled = True
            Lbl_rpm_5.Enabled = True
            TBR_max_spd_indietro.Enabled = True
            CMB_config.Enabled = True
            LBL_config.Enabled = True
            OpenToolStripMenuItem.Enabled = True
            SaveToolStripMenuItem.Enabled = True


            TB_temp_PCB.Enabled = True
            Lbl_temp_pcb.Enabled = True
            Lbl_gradi_2.Enabled = True

            TB_vbus.Enabled = True
            Lbl_vbus.Enabled = True
            Lbl_v_1.Enabled = True
            LBL_overv.Enabled = True
            Lbl_rampa_dw.Enabled = True
            TBR_rampa_dw.Enabled = True
            Lbl_rpm_3.Enabled = True
            TBR_max_spd.Enabled = True

            TB_codcliente.Enabled = True
            TB_numseriale.Enabled = True
            Lbl_codcliente.Enabled = True
            Lbl_numseriale.Enabled = True

            LBL_in_1.Enabled = True
            LBL_in_2.Enabled = True
            LBL_in_3.Enabled = True
            LBL_in_4.Enabled = True
            LBL_in_5.Enabled = True
            Lbl_out_1.Enabled = True
            Lbl_out_2.Enabled = True
            Lbl_out_3.Enabled = True
            Lbl_out_4.Enabled = True
            Lbl_digital_io.Enabled = True
            Lbl_allarmi.Enabled = True
            Lbl_stato_drive.Enabled = True

            ' Each play/pause pair keeps both buttons enabled and shows only one of them. Later
            ' code can then switch between them by changing Visible alone. The main pair starts
            ' with Play showing, while the event pair starts with Pause showing.
            BT_Play.Visible = True

            BT_Play.Enabled = True
            BT_pause.Enabled = True
            BT_pause.Visible = False
            BT_play_ev.Visible = False
            BT_play_ev.Enabled = True
            BT_pause_ev.Enabled = True
            BT_pause_ev.Visible = True
            ' These two flags match the visible buttons above. A value of 0 goes with the main
            ' pair showing Play, and a value of 1 goes with the event pair showing Pause. Any code
            ' that reads the flags will therefore find the same state the buttons show.
            play_attivo = 0
            play_attivo_ev = 1

            BT_save.Enabled = True
            BT_print.Enabled = True
            BT_Stop_Rec.Enabled = True
            LBL_status_relay.Enabled = True
            NUD_min_2.Enabled = True
            NUD_max_2.Enabled = True
            Label19.Enabled = True
            Button2.Enabled = True
            LBL_rit_inseg.Enabled = True
            Lbl_s_1.Enabled = True
            TBR_rit_inseg.Enabled = True
            TBR_temp_max_drive.Enabled = True
            Lbl_temp_max_drive.Enabled = True
            Lbl_gradi_3.Enabled = True
            ProgressBar1.Enabled = True
            LBL_stato_freno.Enabled = True
            lbl_stato_freno_autot.Enabled = True

            Lbl_modello.Enabled = True
            TB_modello.Enabled = True
            Lbl_versione.Enabled = True
            TB_versione.Enabled = True

            Label17.Enabled = True

            lbl_tipo_ptc.Enabled = True
            CMB_tipo_ptc.Enabled = True

            CHB_security_ing_eme_on.Enabled = True
            CHB_security_ing_eme_off.Enabled = True
            Lbl_security_ing_eme.Enabled = True
            CHB_mnm.Enabled = True
            CHB_a.Enabled = True
            Label5.Enabled = True
            Label6.Enabled = True

            ' This check must stay after the general enabling block. It turns off Button1 and
            ' Button3, which that block had just enabled, so moving it earlier would leave them on
            ' for admin. For any other nickname, Panel1 and Panel2 keep whatever state they
            ' already had, and Button1 and Button3 stay enabled.
            If nickname = "admin" Then
                Panel1.Enabled = True
                Button1.Enabled = False
                Panel2.Enabled = True
                Button3.Enabled = False

            End If

            ' Each call resets the three tab counters and flag_sin_cos to zero, so any code that
            ' reads them starts from the same values after this method runs.
            primo_enabled_tab_0 = 0
            primo_enabled_tab_1 = 0
            primo_enabled_tab_2 = 0
            flag_sin_cos = 0


            ' Timer3 is enabled as the very last step. If any earlier statement throws, the timer
            ' is not started by this call, even though the controls enabled before the failure
            ' stay enabled.
            Timer3.Enabled = True
        Catch ex As Exception
            ' The message is shown to the user first. The bare Throw then passes the same
            ' exception on with its original stack trace, so the caller still has to handle it.
            ' Nothing done before the failure is undone.
            MessageBox.Show(ex.Message)
            Throw
        End Try

    End Sub

End Class
