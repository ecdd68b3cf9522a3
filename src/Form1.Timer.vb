' Keeps the page-dependent controls and the link LED up to date from two timers. TabControl1's
' handler stores the shown page in tab_pannello, and Timer3 reads it each tick. For page 0, 1 or
' 2, Timer3 switches on that page's controls once, guarded by the flags primo_enabled_tab_0 to _2,
' then copies setp_vel into TB_setp_vel. Timer4 works only while connesso is 1. It counts ticks
' without incoming bytes in counter_timeout and turns LED_timeout red once the count passes 10.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only records the index. Timer3 does the enabling, so a newly shown page gets its controls on
    ''' at the next Timer3 tick, not at once.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        tab_pannello = TabControl1.SelectedIndex
    End Sub

    ''' <summary>
    ''' After a connection: the first time page 0, 1 or 2 is shown, switches on its controls that
    ''' azione_disconnetti switched off and azione_connetti left off. Each tick it also shows the
    ''' target speed in TB_setp_vel.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' Pages other than 0, 1 and 2 match no case and get only the speed text update below. For
        ' example, tab_pannello = 3 skips straight to TB_setp_vel.
        Select Case tab_pannello
            Case 0
                ' Zero means this page's controls have not yet been switched on. The flag goes to
                ' 1 at the end of the block, so later ticks on the same page skip the whole list
                ' and cost only this comparison.
                If primo_enabled_tab_0 = 0 Then
                    ' Only Enabled changes here; the values and texts the controls already hold
                    ' are left as they are.
                    CMB_distanza_sensori.Enabled = True
                    Lbl_funz_uscita_ana.Enabled = True
                    cmb_funz_uscita_ana.Enabled = True
                    CMB_alimentaz_pot.Enabled = True
                    Lbl_alimentaz_pot.Enabled = True
                    CMB_risol_enc_emu.Enabled = True
                    Lbl_risol_enc_emul.Enabled = True
                    Lbl_riduttore_meccanico.Enabled = True
                    Lbl_impulsi_giro_2.Enabled = True
                    Label10.Enabled = True
                    CHB_freno_on.Enabled = True
                    CHB_freno_off.Enabled = True
                    CHB_supply_on.Enabled = True
                    CHB_supply_off.Enabled = True
                    CHB_overtravel_on.Enabled = True
                    CHB_overtravel_off.Enabled = True
                    CHB_riduzione_dinamica_on.Enabled = True
                    CHB_riduzione_dinamica_off.Enabled = True
                    CMB_poli.Enabled = True
                    Lbl_2.Enabled = True
                    Lbl_3.Enabled = True
                    Lbl_4.Enabled = True
                    Lbl_5.Enabled = True
                    Lbl_6.Enabled = True
                    Lbl_gradi_5.Enabled = True
                    Lbl_10.Enabled = True
                    Lbl_11.Enabled = True
                    Lbl_phase_offset.Enabled = True
                    Lbl_gradi_7.Enabled = True
                    Lbl_phase_zero.Enabled = True
                    Lbl_gradi_6.Enabled = True
                    TBR_kiv.Enabled = True
                    TBR_kpv.Enabled = True
                    TBR_kpi.Enabled = True
                    TBR_kii.Enabled = True
                    TBR_offset.Enabled = True
                    TBR_anticipi.Enabled = True
                    TBR_corrente_max.Enabled = True
                    TBR_tempo_corrente_max.Enabled = True
                    Lbl_s_2.Enabled = True
                    TBR_phase_offset.Enabled = True
                    TBR_phase_zero.Enabled = True
                    TBR_periodo_campionamento.Enabled = True
                    TBR_durata_campionamento.Enabled = True
                    LBL_inversione_direzione.Enabled = True
                    LBL_periodo_campionamento.Enabled = True
                    Lbl_ms_1.Enabled = True
                    LBL_durata_campionamento.Enabled = True
                    Lbl_us_1.Enabled = True
                    CHB_inversione_direzione_on.Enabled = True
                    CHB_inv_enc_on.Enabled = True
                    LBL_KE.Enabled = True
                    TBR_KE.Enabled = True
                    Lbl_V_1000_rpm.Enabled = True
                    CHB_close_loop_on.Enabled = True
                    LBL_close_loop.Enabled = True
                    CHB_inversione_feedb_off.Enabled = True
                    CHB_inversione_feedb_on.Enabled = True
                    Lbl_inversione_feedb.Enabled = True
                    Lbl_inv_enc.Enabled = True
                    LBL_adr_can.Enabled = True
                    CMB_baud_can.Enabled = True
                    LBL_baud_can.Enabled = True
                    Lbl_kbps.Enabled = True
                    TBR_adr_can.Enabled = True
                    Lbl_corrente_max.Enabled = True
                    Lbl_a_2.Enabled = True
                    LBL_kpp.Enabled = True
                    LBL_kip.Enabled = True
                    TBR_kpp.Enabled = True
                    TBR_kip.Enabled = True
                    Lbl_on_1.Enabled = True
                    lbl_off_1.Enabled = True
                    CMB_set_pot_1.Enabled = True
                    Lbl_set_pot_1.Enabled = True
                    Tbr_temp_max_motore.Enabled = True
                    Lbl_temp_max_motore.Enabled = True
                    lbl_gradi_9.Enabled = True
                    LBL_lenta.Enabled = True
                    Lbl_rpm_4.Enabled = True
                    LBL_banda_morta.Enabled = True
                    Lbl_perc.Enabled = True
                    TBR_vel_lenta.Enabled = True
                    TBR_banda_morta.Enabled = True
                    Lbl_disattivazione_freno.Enabled = True
                    Lbl_attivazione_overtravel.Enabled = True
                    Lbl_disattivazione_supply.Enabled = True
                    Lbl_riduzione_dinamica.Enabled = True
                    Label4.Enabled = True
                    TBR_risoluzione_encoder.Enabled = True
                    Lbl_risoluzione_encoder.Enabled = True
                    Lbl_impulsi_giro.Enabled = True
                    TBR_riduttore_meccanico.Enabled = True
                    ' From here on Timer3 does nothing for page 0 while this flag stays 1.
                    primo_enabled_tab_0 = 1
                End If
            Case 1
                ' Same pattern for page 1, which holds the live readings and the run controls
                ' (PC_run_button, NUD_target_vel, TrackBar_vel). Its flag is separate from page
                ' 0's, so showing page 0 first does not switch these on.
                If primo_enabled_tab_1 = 0 Then
                    Lbl_temperatura_motore.Enabled = True
                    Lbl_timeout_comm.Enabled = True
                    PC_run_button.Enabled = True
                    NUD_target_vel.Enabled = True
                    TrackBar_vel.Enabled = True
                    Lbl_uscita_ana.Enabled = True
                    Lbl_v_3.Enabled = True
                    lbl_targ_vel.Enabled = True
                    Lbl_idiretta.Enabled = True
                    TB_idiretta.Enabled = True
                    Lbl_quadratura.Enabled = True
                    TB_iquadratura.Enabled = True
                    TextBox4.Enabled = True
                    Label34.Enabled = True
                    Lbl_vq.Enabled = True
                    TB_vq.Enabled = True
                    Lbl_vdiretta.Enabled = True
                    TB_vdiretta.Enabled = True
                    Lbl_pos_mecc.Enabled = True
                    Lbl_gradi_4.Enabled = True
                    TB_pos_mecc.Enabled = True
                    TB_uscita_analogica.Enabled = True
                    lbl_resolver.Enabled = True
                    LBL_errore_setpoint.Enabled = True
                    Lbl_interruzione_ana.Enabled = True
                    Lbl_in_6.Enabled = True
                    Lbl_in_7.Enabled = True
                    Lbl_in_8.Enabled = True
                    Lbl_out_5.Enabled = True
                    LBL_lim_vel.Enabled = True
                    Lbl_inversione.Enabled = True
                    Lbl_corrente_tempo_max.Enabled = True
                    Lbl_finecorsa_CCW.Enabled = True
                    Lbl_finecorsa_CW.Enabled = True
                    TB_temperatura_diss.Enabled = True
                    Lbl_temperatura_diss.Enabled = True
                    TB_temperatura_motore.Enabled = True
                    Lbl_gradi_8.Enabled = True
                    Lbl_gradi_1.Enabled = True
                    TB_in_ana_2.Enabled = True
                    LBL_in_ana_2.Enabled = True
                    Lbl_v_4.Enabled = True
                    TB_control_word.Enabled = True
                    Lbl_ctrl_word.Enabled = True
                    TB_status_word.Enabled = True
                    Lbl_status_word.Enabled = True
                    TB_counter.Enabled = True
                    lbl_count_encoder.Enabled = True
                    TB_stato_canopen.Enabled = True
                    Lbl_stato_canopen.Enabled = True
                    TB_setp_pos.Enabled = True
                    LBL_setp_pos.Enabled = True
                    Lbl_can_op_mode.Enabled = True
                    TB_can_op_mode.Enabled = True
                    primo_enabled_tab_1 = 1
                End If
            Case 2
                ' Page 2 has a single control to switch on, under its own flag.
                If primo_enabled_tab_2 = 0 Then
                    lbl_resolver_autot.Enabled = True
                    primo_enabled_tab_2 = 1
                End If
        End Select

        ' This sits outside the Select, so it runs on every tick whatever page is shown and
        ' whatever the flags say. It mirrors setp_vel, which NUD_target_vel and TrackBar_vel keep
        ' in step. For example, moving the slider to -2500 shows -2500 here within one tick.
        TB_setp_vel.Text = setp_vel
    End Sub

    ''' <summary>
    ''' Link watchdog: bytes from the drive reset counter_timeout and are discarded, otherwise it
    ''' counts up to its limit; a port that fails, its cable pulled out, counts as the limit at once.
    ''' LED_timeout is green up to 10 ticks of silence, red past them.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        ' With the port closed nothing is read and LED_timeout keeps its last colour. The exit
        ' also keeps BytesToRead from running on a closed port, where SerialPort throws
        ' InvalidOperationException, which the Catch below would not handle because it takes only
        ' IOException.
        If connesso = 0 Then Exit Sub

        Try
            ' Any byte counts as a sign of life. The content is discarded, not parsed, so the
            ' input buffer does not grow between ticks.
            If SerialPort1.BytesToRead > 0 Then
                counter_timeout = 0
                SerialPort1.DiscardInBuffer()
            ElseIf counter_timeout < Byte.MaxValue Then
                counter_timeout = counter_timeout + 1
            End If
        Catch ex As System.IO.IOException
            ' A failing port counts as the longest silence at once, so the check below turns the
            ' LED red on this same tick instead of after 11 silent ticks.
            counter_timeout = Byte.MaxValue
        End Try

        ' The test is strictly greater, so 10 is still green and 11 is red. For example, after a
        ' tick with data (counter 0), ten silent ticks give 10 and green, and the eleventh gives
        ' 11 and red. The next tick with data puts the counter back to 0 and the LED to green.
        If counter_timeout > 10 Then
            LED_timeout.BackColor = System.Drawing.Color.Red
        Else
            LED_timeout.BackColor = System.Drawing.Color.Green
        End If
    End Sub

End Class
