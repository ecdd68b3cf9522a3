Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form: crea i controlli che il codice usa.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConnettiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Lbl_2 = New System.Windows.Forms.Label()
        Me.TBR_kpv = New System.Windows.Forms.TextBox()
        Me.Lbl_3 = New System.Windows.Forms.Label()
        Me.TBR_kiv = New System.Windows.Forms.TextBox()
        Me.LBL_kpp = New System.Windows.Forms.Label()
        Me.TBR_kpp = New System.Windows.Forms.TextBox()
        Me.LBL_kip = New System.Windows.Forms.Label()
        Me.TBR_kip = New System.Windows.Forms.TextBox()
        Me.Lbl_4 = New System.Windows.Forms.Label()
        Me.TBR_kpi = New System.Windows.Forms.TextBox()
        Me.Lbl_5 = New System.Windows.Forms.Label()
        Me.TBR_kii = New System.Windows.Forms.TextBox()
        Me.Lbl_6 = New System.Windows.Forms.Label()
        Me.TBR_offset = New System.Windows.Forms.TextBox()
        Me.Lbl_gradi_5 = New System.Windows.Forms.Label()
        Me.Lbl_11 = New System.Windows.Forms.Label()
        Me.TBR_anticipi = New System.Windows.Forms.TextBox()
        Me.Lbl_7 = New System.Windows.Forms.Label()
        Me.TBR_corrente = New System.Windows.Forms.TextBox()
        Me.Lbl_a_1 = New System.Windows.Forms.Label()
        Me.Lbl_corrente_max = New System.Windows.Forms.Label()
        Me.TBR_corrente_max = New System.Windows.Forms.TextBox()
        Me.Lbl_a_2 = New System.Windows.Forms.Label()
        Me.TBR_tempo_corrente_max = New System.Windows.Forms.TextBox()
        Me.Lbl_s_2 = New System.Windows.Forms.Label()
        Me.Lbl_rampa_up = New System.Windows.Forms.Label()
        Me.TBR_rampa_up = New System.Windows.Forms.TextBox()
        Me.lbl_rmp_s_1 = New System.Windows.Forms.Label()
        Me.Lbl_rampa_dw = New System.Windows.Forms.Label()
        Me.TBR_rampa_dw = New System.Windows.Forms.TextBox()
        Me.lbl_rmp_s_2 = New System.Windows.Forms.Label()
        Me.Lbl_rampa_eme = New System.Windows.Forms.Label()
        Me.TBR_rampa_eme = New System.Windows.Forms.TextBox()
        Me.lbl_rmp_s_3 = New System.Windows.Forms.Label()
        Me.Lbl_9 = New System.Windows.Forms.Label()
        Me.TBR_rid_freno = New System.Windows.Forms.TextBox()
        Me.Lbl_a_3 = New System.Windows.Forms.Label()
        Me.LBL_giri_mot_max = New System.Windows.Forms.Label()
        Me.TBR_max_spd = New System.Windows.Forms.TextBox()
        Me.Lbl_rpm_3 = New System.Windows.Forms.Label()
        Me.Lbl_max_spd_indietro = New System.Windows.Forms.Label()
        Me.TBR_max_spd_indietro = New System.Windows.Forms.TextBox()
        Me.Lbl_rpm_5 = New System.Windows.Forms.Label()
        Me.LBL_lenta = New System.Windows.Forms.Label()
        Me.TBR_vel_lenta = New System.Windows.Forms.TextBox()
        Me.Lbl_rpm_4 = New System.Windows.Forms.Label()
        Me.LBL_banda_morta = New System.Windows.Forms.Label()
        Me.TBR_banda_morta = New System.Windows.Forms.TextBox()
        Me.Lbl_perc = New System.Windows.Forms.Label()
        Me.LBL_rit_inseg = New System.Windows.Forms.Label()
        Me.TBR_rit_inseg = New System.Windows.Forms.TextBox()
        Me.Lbl_s_1 = New System.Windows.Forms.Label()
        Me.Lbl_temp_max_drive = New System.Windows.Forms.Label()
        Me.TBR_temp_max_drive = New System.Windows.Forms.TextBox()
        Me.Lbl_gradi_3 = New System.Windows.Forms.Label()
        Me.Lbl_temp_max_motore = New System.Windows.Forms.Label()
        Me.Tbr_temp_max_motore = New System.Windows.Forms.TextBox()
        Me.lbl_gradi_9 = New System.Windows.Forms.Label()
        Me.Lbl_10 = New System.Windows.Forms.Label()
        Me.CMB_poli = New System.Windows.Forms.ComboBox()
        Me.LBL_costante_coppia = New System.Windows.Forms.Label()
        Me.TBR_costante_coppia = New System.Windows.Forms.TextBox()
        Me.Lbl_mnma_1 = New System.Windows.Forms.Label()
        Me.LBL_KE = New System.Windows.Forms.Label()
        Me.TBR_KE = New System.Windows.Forms.TextBox()
        Me.Lbl_V_1000_rpm = New System.Windows.Forms.Label()
        Me.Lbl_risoluzione_encoder = New System.Windows.Forms.Label()
        Me.TBR_risoluzione_encoder = New System.Windows.Forms.TextBox()
        Me.Lbl_impulsi_giro = New System.Windows.Forms.Label()
        Me.Lbl_risol_enc_emul = New System.Windows.Forms.Label()
        Me.CMB_risol_enc_emu = New System.Windows.Forms.ComboBox()
        Me.Lbl_impulsi_giro_2 = New System.Windows.Forms.Label()
        Me.Lbl_riduttore_meccanico = New System.Windows.Forms.Label()
        Me.TBR_riduttore_meccanico = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.LBL_periodo_campionamento = New System.Windows.Forms.Label()
        Me.TBR_periodo_campionamento = New System.Windows.Forms.TextBox()
        Me.Lbl_ms_1 = New System.Windows.Forms.Label()
        Me.LBL_durata_campionamento = New System.Windows.Forms.Label()
        Me.TBR_durata_campionamento = New System.Windows.Forms.TextBox()
        Me.Lbl_us_1 = New System.Windows.Forms.Label()
        Me.lbl_tipo_ptc = New System.Windows.Forms.Label()
        Me.CMB_tipo_ptc = New System.Windows.Forms.ComboBox()
        Me.Lbl_set_pot_1 = New System.Windows.Forms.Label()
        Me.CMB_set_pot_1 = New System.Windows.Forms.ComboBox()
        Me.Lbl_alimentaz_pot = New System.Windows.Forms.Label()
        Me.CMB_alimentaz_pot = New System.Windows.Forms.ComboBox()
        Me.Lbl_funz_uscita_ana = New System.Windows.Forms.Label()
        Me.cmb_funz_uscita_ana = New System.Windows.Forms.ComboBox()
        Me.Lbl_uscita_all = New System.Windows.Forms.Label()
        Me.CMB_distanza_sensori = New System.Windows.Forms.ComboBox()
        Me.LBL_config = New System.Windows.Forms.Label()
        Me.CMB_config = New System.Windows.Forms.ComboBox()
        Me.LBL_adr_can = New System.Windows.Forms.Label()
        Me.TBR_adr_can = New System.Windows.Forms.TextBox()
        Me.LBL_baud_can = New System.Windows.Forms.Label()
        Me.CMB_baud_can = New System.Windows.Forms.ComboBox()
        Me.Lbl_kbps = New System.Windows.Forms.Label()
        Me.LBL_close_loop = New System.Windows.Forms.Label()
        Me.CHB_close_loop_on = New System.Windows.Forms.CheckBox()
        Me.LBL_inversione_direzione = New System.Windows.Forms.Label()
        Me.CHB_inversione_direzione_on = New System.Windows.Forms.CheckBox()
        Me.Lbl_inv_enc = New System.Windows.Forms.Label()
        Me.CHB_inv_enc_on = New System.Windows.Forms.CheckBox()
        Me.Lbl_on_1 = New System.Windows.Forms.Label()
        Me.lbl_off_1 = New System.Windows.Forms.Label()
        Me.Lbl_inversione_feedb = New System.Windows.Forms.Label()
        Me.CHB_inversione_feedb_on = New System.Windows.Forms.CheckBox()
        Me.CHB_inversione_feedb_off = New System.Windows.Forms.CheckBox()
        Me.Lbl_disattivazione_freno = New System.Windows.Forms.Label()
        Me.CHB_freno_on = New System.Windows.Forms.CheckBox()
        Me.CHB_freno_off = New System.Windows.Forms.CheckBox()
        Me.Lbl_disattivazione_supply = New System.Windows.Forms.Label()
        Me.CHB_supply_on = New System.Windows.Forms.CheckBox()
        Me.CHB_supply_off = New System.Windows.Forms.CheckBox()
        Me.Lbl_attivazione_overtravel = New System.Windows.Forms.Label()
        Me.CHB_overtravel_on = New System.Windows.Forms.CheckBox()
        Me.CHB_overtravel_off = New System.Windows.Forms.CheckBox()
        Me.Lbl_security_ing_eme = New System.Windows.Forms.Label()
        Me.CHB_security_ing_eme_on = New System.Windows.Forms.CheckBox()
        Me.CHB_security_ing_eme_off = New System.Windows.Forms.CheckBox()
        Me.Lbl_riduzione_dinamica = New System.Windows.Forms.Label()
        Me.CHB_riduzione_dinamica_on = New System.Windows.Forms.CheckBox()
        Me.CHB_riduzione_dinamica_off = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Lbl_phase_offset = New System.Windows.Forms.Label()
        Me.TBR_phase_offset = New System.Windows.Forms.TextBox()
        Me.Lbl_gradi_7 = New System.Windows.Forms.Label()
        Me.Lbl_phase_zero = New System.Windows.Forms.Label()
        Me.TBR_phase_zero = New System.Windows.Forms.TextBox()
        Me.Lbl_gradi_6 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TabPage_monitor = New System.Windows.Forms.TabPage()
        Me.LbL_vel = New System.Windows.Forms.Label()
        Me.TB_velmot = New System.Windows.Forms.TextBox()
        Me.Lbl_rpm_1 = New System.Windows.Forms.Label()
        Me.Lbl_setpv = New System.Windows.Forms.Label()
        Me.TB_setp_vel = New System.Windows.Forms.TextBox()
        Me.Lbl_rpm_2 = New System.Windows.Forms.Label()
        Me.LBL_setp_pos = New System.Windows.Forms.Label()
        Me.TB_setp_pos = New System.Windows.Forms.TextBox()
        Me.Lbl_pos_mecc = New System.Windows.Forms.Label()
        Me.TB_pos_mecc = New System.Windows.Forms.TextBox()
        Me.Lbl_gradi_4 = New System.Windows.Forms.Label()
        Me.lbl_count_encoder = New System.Windows.Forms.Label()
        Me.TB_counter = New System.Windows.Forms.TextBox()
        Me.Lbl_coppia = New System.Windows.Forms.Label()
        Me.TB_coppia = New System.Windows.Forms.TextBox()
        Me.Lbl_mnma_2 = New System.Windows.Forms.Label()
        Me.Lbl_idiretta = New System.Windows.Forms.Label()
        Me.TB_idiretta = New System.Windows.Forms.TextBox()
        Me.Lbl_quadratura = New System.Windows.Forms.Label()
        Me.TB_iquadratura = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Lbl_vdiretta = New System.Windows.Forms.Label()
        Me.TB_vdiretta = New System.Windows.Forms.TextBox()
        Me.Lbl_vq = New System.Windows.Forms.Label()
        Me.TB_vq = New System.Windows.Forms.TextBox()
        Me.Lbl_v_2 = New System.Windows.Forms.Label()
        Me.Lbl_vbus = New System.Windows.Forms.Label()
        Me.TB_vbus = New System.Windows.Forms.TextBox()
        Me.Lbl_v_1 = New System.Windows.Forms.Label()
        Me.LBL_in_ana_2 = New System.Windows.Forms.Label()
        Me.TB_in_ana_2 = New System.Windows.Forms.TextBox()
        Me.Lbl_v_4 = New System.Windows.Forms.Label()
        Me.Lbl_uscita_ana = New System.Windows.Forms.Label()
        Me.TB_uscita_analogica = New System.Windows.Forms.TextBox()
        Me.Lbl_v_3 = New System.Windows.Forms.Label()
        Me.Lbl_temp_pcb = New System.Windows.Forms.Label()
        Me.TB_temp_PCB = New System.Windows.Forms.TextBox()
        Me.Lbl_gradi_2 = New System.Windows.Forms.Label()
        Me.Lbl_temperatura_diss = New System.Windows.Forms.Label()
        Me.TB_temperatura_diss = New System.Windows.Forms.TextBox()
        Me.Lbl_gradi_1 = New System.Windows.Forms.Label()
        Me.Lbl_temperatura_motore = New System.Windows.Forms.Label()
        Me.TB_temperatura_motore = New System.Windows.Forms.TextBox()
        Me.Lbl_gradi_8 = New System.Windows.Forms.Label()
        Me.Lbl_stato_motore = New System.Windows.Forms.Label()
        Me.TB_stato_motore = New System.Windows.Forms.TextBox()
        Me.Lbl_ctrl_word = New System.Windows.Forms.Label()
        Me.TB_control_word = New System.Windows.Forms.TextBox()
        Me.Lbl_status_word = New System.Windows.Forms.Label()
        Me.TB_status_word = New System.Windows.Forms.TextBox()
        Me.Lbl_can_op_mode = New System.Windows.Forms.Label()
        Me.TB_can_op_mode = New System.Windows.Forms.TextBox()
        Me.Lbl_stato_canopen = New System.Windows.Forms.Label()
        Me.TB_stato_canopen = New System.Windows.Forms.TextBox()
        Me.lbl_targ_vel = New System.Windows.Forms.Label()
        Me.NUD_target_vel = New System.Windows.Forms.NumericUpDown()
        Me.TrackBar_vel = New System.Windows.Forms.TrackBar()
        Me.PC_run_button = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Lbl_allarmi = New System.Windows.Forms.Label()
        Me.LED_config = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Lbl_conf = New System.Windows.Forms.Label()
        Me.LED_inseguimento = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Lbl_inseguimento = New System.Windows.Forms.Label()
        Me.LED_h_temp_diss = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Lbl_h_temp_diss = New System.Windows.Forms.Label()
        Me.LED_under_volt = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.LBl_under_volt = New System.Windows.Forms.Label()
        Me.LED_underv_run = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.LBL_overv_run = New System.Windows.Forms.Label()
        Me.LED_Resolver = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.lbl_resolver = New System.Windows.Forms.Label()
        Me.LED_corrente = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.lbl_overI = New System.Windows.Forms.Label()
        Me.LED_eme = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Lbl_eme = New System.Windows.Forms.Label()
        Me.LED_overv = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.LBL_overv = New System.Windows.Forms.Label()
        Me.LED_max_pot = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.LBL_errore_setpoint = New System.Windows.Forms.Label()
        Me.LED_interruzione_ana = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Lbl_interruzione_ana = New System.Windows.Forms.Label()
        Me.LED_h_temp_mot = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Lbl_h_temp_mot = New System.Windows.Forms.Label()
        Me.LED_safety = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Lbl_safety = New System.Windows.Forms.Label()
        Me.LED_stallo = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Lbl_stallo = New System.Windows.Forms.Label()
        Me.LED_timeout = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Lbl_timeout_comm = New System.Windows.Forms.Label()
        Me.Lbl_stato_drive = New System.Windows.Forms.Label()
        Me.LED_status_relay = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.LBL_status_relay = New System.Windows.Forms.Label()
        Me.LED_status_freno = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.LBL_stato_freno = New System.Windows.Forms.Label()
        Me.LED_lim_vel = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.LBL_lim_vel = New System.Windows.Forms.Label()
        Me.LED_inversione = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Lbl_inversione = New System.Windows.Forms.Label()
        Me.LED_sovrac_tempo = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Lbl_corrente_tempo_max = New System.Windows.Forms.Label()
        Me.LED_finecorsa_CW = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Lbl_finecorsa_CW = New System.Windows.Forms.Label()
        Me.LED_finecorsa_CCW = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Lbl_finecorsa_CCW = New System.Windows.Forms.Label()
        Me.Lbl_digital_io = New System.Windows.Forms.Label()
        Me.LED_in_1 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.LBL_in_1 = New System.Windows.Forms.Label()
        Me.LED_in_2 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.LBL_in_2 = New System.Windows.Forms.Label()
        Me.LED_in_3 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.LBL_in_3 = New System.Windows.Forms.Label()
        Me.LED_in_4 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.LBL_in_4 = New System.Windows.Forms.Label()
        Me.LED_in_5 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.LBL_in_5 = New System.Windows.Forms.Label()
        Me.LED_in_6 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Lbl_in_6 = New System.Windows.Forms.Label()
        Me.LED_in_7 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Lbl_in_7 = New System.Windows.Forms.Label()
        Me.LED_in_8 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Lbl_in_8 = New System.Windows.Forms.Label()
        Me.LED_out_1 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Lbl_out_1 = New System.Windows.Forms.Label()
        Me.LED_out_2 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Lbl_out_2 = New System.Windows.Forms.Label()
        Me.LED_out_3 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Lbl_out_3 = New System.Windows.Forms.Label()
        Me.LED_out_4 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Lbl_out_4 = New System.Windows.Forms.Label()
        Me.LED_out_5 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Lbl_out_5 = New System.Windows.Forms.Label()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Lbl_traccia1 = New System.Windows.Forms.Label()
        Me.CMB_traccia1 = New System.Windows.Forms.ComboBox()
        Me.Lbl_traccia2 = New System.Windows.Forms.Label()
        Me.CMB_traccia2 = New System.Windows.Forms.ComboBox()
        Me.Lbl_traccia3 = New System.Windows.Forms.Label()
        Me.CMB_traccia3 = New System.Windows.Forms.ComboBox()
        Me.Lbl_traccia4 = New System.Windows.Forms.Label()
        Me.CMB_traccia4 = New System.Windows.Forms.ComboBox()
        Me.Lbl_minimo = New System.Windows.Forms.Label()
        Me.NUD_min = New System.Windows.Forms.NumericUpDown()
        Me.Lbl_massimo = New System.Windows.Forms.Label()
        Me.NUD_max = New System.Windows.Forms.NumericUpDown()
        Me.Lbl_scala_x = New System.Windows.Forms.Label()
        Me.CMB_scala_x = New System.Windows.Forms.ComboBox()
        Me.BT_Play = New System.Windows.Forms.Button()
        Me.BT_pause = New System.Windows.Forms.Button()
        Me.BT_Stop_Rec = New System.Windows.Forms.Button()
        Me.BT_save = New System.Windows.Forms.Button()
        Me.BT_print = New System.Windows.Forms.Button()
        Me.BT_pulisci_grafico = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Lbl_poli_autot = New System.Windows.Forms.Label()
        Me.TB_poli_autot = New System.Windows.Forms.TextBox()
        Me.Lbl_corrente_max_autot = New System.Windows.Forms.Label()
        Me.TBR_corrente_max_autot = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Lbl_offset_autot = New System.Windows.Forms.Label()
        Me.TBR_offset_autot = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Lbl_corrente_autot = New System.Windows.Forms.Label()
        Me.TB_corrente_autot = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.NUD_vel_autot = New System.Windows.Forms.NumericUpDown()
        Me.TrackBar_vel_autot = New System.Windows.Forms.TrackBar()
        Me.BTW_run_autot = New System.Windows.Forms.Button()
        Me.BT_autotuning = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CHB_mnm = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CHB_a = New System.Windows.Forms.CheckBox()
        Me.LED_resolver_autot = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.lbl_resolver_autot = New System.Windows.Forms.Label()
        Me.LED_stato_freno_autot = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.lbl_stato_freno_autot = New System.Windows.Forms.Label()
        Me.BT_reset_alm = New System.Windows.Forms.Button()
        Me.BTW_reset_CPU = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Lbl_resistenza_avv = New System.Windows.Forms.Label()
        Me.TB_resistenza_avv = New System.Windows.Forms.TextBox()
        Me.Lbl_ohm = New System.Windows.Forms.Label()
        Me.Lbl_induttanza_avv = New System.Windows.Forms.Label()
        Me.TB_induttanza_avv = New System.Windows.Forms.TextBox()
        Me.Lbl_henry = New System.Windows.Forms.Label()
        Me.Lbl_costante_RL = New System.Windows.Forms.Label()
        Me.TB_costante_RL = New System.Windows.Forms.TextBox()
        Me.Lbl_s_3 = New System.Windows.Forms.Label()
        Me.Lbl_frequenza_taglio = New System.Windows.Forms.Label()
        Me.TB_frequenza_taglio = New System.Windows.Forms.TextBox()
        Me.Lbl_hz = New System.Windows.Forms.Label()
        Me.Lbl_attenuazione_pwm = New System.Windows.Forms.Label()
        Me.TB_attenuazione_pwm = New System.Windows.Forms.TextBox()
        Me.Lbl_k_autot = New System.Windows.Forms.Label()
        Me.TB_k_autot = New System.Windows.Forms.TextBox()
        Me.lbl_kpi_cons = New System.Windows.Forms.Label()
        Me.TB_kpi_cons = New System.Windows.Forms.TextBox()
        Me.lbl_kii_cons = New System.Windows.Forms.Label()
        Me.TB_kii_cons = New System.Windows.Forms.TextBox()
        Me.BT_calcola = New System.Windows.Forms.Button()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Lbl_modello = New System.Windows.Forms.Label()
        Me.TB_modello = New System.Windows.Forms.TextBox()
        Me.Lbl_versione = New System.Windows.Forms.Label()
        Me.TB_versione = New System.Windows.Forms.TextBox()
        Me.Lbl_codcliente = New System.Windows.Forms.Label()
        Me.TB_codcliente = New System.Windows.Forms.TextBox()
        Me.Lbl_numseriale = New System.Windows.Forms.Label()
        Me.TB_numseriale = New System.Windows.Forms.TextBox()
        Me.Lbl_CAN_size_indicator = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Chart2 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.NUD_min_2 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_max_2 = New System.Windows.Forms.NumericUpDown()
        Me.BT_play_ev = New System.Windows.Forms.Button()
        Me.BT_pause_ev = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.CMB_tipo_sterz = New System.Windows.Forms.ComboBox()
        Me.CMB_posizione = New System.Windows.Forms.ComboBox()
        Me.TBR_angolo_curvatura = New System.Windows.Forms.TextBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.SetupToolStripMenuItem})
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem})
        Me.FileToolStripMenuItem.Text = "File"
        Me.OpenToolStripMenuItem.Text = "Apri"
        Me.SaveToolStripMenuItem.Text = "Salva"
        Me.SetupToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConnettiToolStripMenuItem})
        Me.SetupToolStripMenuItem.Text = "Setup"
        Me.ConnettiToolStripMenuItem.Text = "Connetti"
        '
        'TabControl1
        '
        Me.TabControl1.Location = New System.Drawing.Point(0, 24)
        Me.TabControl1.Size = New System.Drawing.Size(1200, 776)
        '
        'TabPage1
        '
        Me.TabPage1.Text = "Parametri"
        Me.Lbl_2.Location = New System.Drawing.Point(8, 13)
        Me.Lbl_2.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_2.Text = "Kp velocità"
        Me.TBR_kpv.Location = New System.Drawing.Point(182, 10)
        Me.Lbl_3.Location = New System.Drawing.Point(8, 39)
        Me.Lbl_3.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_3.Text = "Ki velocità"
        Me.TBR_kiv.Location = New System.Drawing.Point(182, 36)
        Me.LBL_kpp.Location = New System.Drawing.Point(8, 65)
        Me.LBL_kpp.Size = New System.Drawing.Size(170, 20)
        Me.LBL_kpp.Text = "Kp posizione"
        Me.TBR_kpp.Location = New System.Drawing.Point(182, 62)
        Me.LBL_kip.Location = New System.Drawing.Point(8, 91)
        Me.LBL_kip.Size = New System.Drawing.Size(170, 20)
        Me.LBL_kip.Text = "Ki posizione"
        Me.TBR_kip.Location = New System.Drawing.Point(182, 88)
        Me.Lbl_4.Location = New System.Drawing.Point(8, 117)
        Me.Lbl_4.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_4.Text = "Kp corrente"
        Me.TBR_kpi.Location = New System.Drawing.Point(182, 114)
        Me.Lbl_5.Location = New System.Drawing.Point(8, 143)
        Me.Lbl_5.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_5.Text = "Ki corrente"
        Me.TBR_kii.Location = New System.Drawing.Point(182, 140)
        Me.Lbl_6.Location = New System.Drawing.Point(8, 169)
        Me.Lbl_6.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_6.Text = "Offset"
        Me.TBR_offset.Location = New System.Drawing.Point(182, 166)
        Me.Lbl_gradi_5.Location = New System.Drawing.Point(286, 169)
        Me.Lbl_gradi_5.Size = New System.Drawing.Size(20, 20)
        Me.Lbl_gradi_5.Text = "°"
        Me.Lbl_11.Location = New System.Drawing.Point(8, 195)
        Me.Lbl_11.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_11.Text = "Anticipi"
        Me.TBR_anticipi.Location = New System.Drawing.Point(182, 192)
        Me.Lbl_7.Location = New System.Drawing.Point(8, 221)
        Me.Lbl_7.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_7.Text = "Corrente"
        Me.TBR_corrente.Location = New System.Drawing.Point(182, 218)
        Me.Lbl_a_1.Location = New System.Drawing.Point(286, 221)
        Me.Lbl_a_1.Size = New System.Drawing.Size(20, 20)
        Me.Lbl_a_1.Text = "A"
        Me.Lbl_corrente_max.Location = New System.Drawing.Point(8, 247)
        Me.Lbl_corrente_max.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_corrente_max.Text = "Corrente max"
        Me.TBR_corrente_max.Location = New System.Drawing.Point(182, 244)
        Me.Lbl_a_2.Location = New System.Drawing.Point(286, 247)
        Me.Lbl_a_2.Size = New System.Drawing.Size(20, 20)
        Me.Lbl_a_2.Text = "A"
        Me.TBR_tempo_corrente_max.Location = New System.Drawing.Point(310, 244)
        Me.Lbl_s_2.Location = New System.Drawing.Point(414, 247)
        Me.Lbl_s_2.Size = New System.Drawing.Size(20, 20)
        Me.Lbl_s_2.Text = "s"
        Me.Lbl_rampa_up.Location = New System.Drawing.Point(8, 273)
        Me.Lbl_rampa_up.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_rampa_up.Text = "Rampa salita"
        Me.TBR_rampa_up.Location = New System.Drawing.Point(182, 270)
        Me.lbl_rmp_s_1.Location = New System.Drawing.Point(286, 273)
        Me.lbl_rmp_s_1.Size = New System.Drawing.Size(41, 20)
        Me.lbl_rmp_s_1.Text = "rpm/s"
        Me.Lbl_rampa_dw.Location = New System.Drawing.Point(8, 299)
        Me.Lbl_rampa_dw.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_rampa_dw.Text = "Rampa discesa"
        Me.TBR_rampa_dw.Location = New System.Drawing.Point(182, 296)
        Me.lbl_rmp_s_2.Location = New System.Drawing.Point(286, 299)
        Me.lbl_rmp_s_2.Size = New System.Drawing.Size(41, 20)
        Me.lbl_rmp_s_2.Text = "rpm/s"
        Me.Lbl_rampa_eme.Location = New System.Drawing.Point(8, 325)
        Me.Lbl_rampa_eme.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_rampa_eme.Text = "Rampa emergenza"
        Me.TBR_rampa_eme.Location = New System.Drawing.Point(182, 322)
        Me.lbl_rmp_s_3.Location = New System.Drawing.Point(286, 325)
        Me.lbl_rmp_s_3.Size = New System.Drawing.Size(41, 20)
        Me.lbl_rmp_s_3.Text = "rpm/s"
        Me.Lbl_9.Location = New System.Drawing.Point(8, 351)
        Me.Lbl_9.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_9.Text = "Riduzione freno"
        Me.TBR_rid_freno.Location = New System.Drawing.Point(182, 348)
        Me.Lbl_a_3.Location = New System.Drawing.Point(286, 351)
        Me.Lbl_a_3.Size = New System.Drawing.Size(20, 20)
        Me.Lbl_a_3.Text = "A"
        Me.LBL_giri_mot_max.Location = New System.Drawing.Point(8, 377)
        Me.LBL_giri_mot_max.Size = New System.Drawing.Size(170, 20)
        Me.LBL_giri_mot_max.Text = "Giri motore max"
        Me.TBR_max_spd.Location = New System.Drawing.Point(182, 374)
        Me.Lbl_rpm_3.Location = New System.Drawing.Point(286, 377)
        Me.Lbl_rpm_3.Size = New System.Drawing.Size(27, 20)
        Me.Lbl_rpm_3.Text = "rpm"
        Me.Lbl_max_spd_indietro.Location = New System.Drawing.Point(8, 403)
        Me.Lbl_max_spd_indietro.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_max_spd_indietro.Text = "Velocità max indietro"
        Me.TBR_max_spd_indietro.Location = New System.Drawing.Point(182, 400)
        Me.Lbl_rpm_5.Location = New System.Drawing.Point(286, 403)
        Me.Lbl_rpm_5.Size = New System.Drawing.Size(27, 20)
        Me.Lbl_rpm_5.Text = "rpm"
        Me.LBL_lenta.Location = New System.Drawing.Point(8, 429)
        Me.LBL_lenta.Size = New System.Drawing.Size(170, 20)
        Me.LBL_lenta.Text = "Velocità lenta"
        Me.TBR_vel_lenta.Location = New System.Drawing.Point(182, 426)
        Me.Lbl_rpm_4.Location = New System.Drawing.Point(286, 429)
        Me.Lbl_rpm_4.Size = New System.Drawing.Size(27, 20)
        Me.Lbl_rpm_4.Text = "rpm"
        Me.LBL_banda_morta.Location = New System.Drawing.Point(8, 455)
        Me.LBL_banda_morta.Size = New System.Drawing.Size(170, 20)
        Me.LBL_banda_morta.Text = "Banda morta"
        Me.TBR_banda_morta.Location = New System.Drawing.Point(182, 452)
        Me.Lbl_perc.Location = New System.Drawing.Point(286, 455)
        Me.Lbl_perc.Size = New System.Drawing.Size(20, 20)
        Me.Lbl_perc.Text = "%"
        Me.LBL_rit_inseg.Location = New System.Drawing.Point(8, 481)
        Me.LBL_rit_inseg.Size = New System.Drawing.Size(170, 20)
        Me.LBL_rit_inseg.Text = "Ritardo inseguimento"
        Me.TBR_rit_inseg.Location = New System.Drawing.Point(182, 478)
        Me.Lbl_s_1.Location = New System.Drawing.Point(286, 481)
        Me.Lbl_s_1.Size = New System.Drawing.Size(20, 20)
        Me.Lbl_s_1.Text = "s"
        Me.Lbl_temp_max_drive.Location = New System.Drawing.Point(8, 507)
        Me.Lbl_temp_max_drive.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_temp_max_drive.Text = "Temperatura max drive"
        Me.TBR_temp_max_drive.Location = New System.Drawing.Point(182, 504)
        Me.Lbl_gradi_3.Location = New System.Drawing.Point(286, 507)
        Me.Lbl_gradi_3.Size = New System.Drawing.Size(20, 20)
        Me.Lbl_gradi_3.Text = "°C"
        Me.Lbl_temp_max_motore.Location = New System.Drawing.Point(8, 533)
        Me.Lbl_temp_max_motore.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_temp_max_motore.Text = "Temperatura max motore"
        Me.Tbr_temp_max_motore.Location = New System.Drawing.Point(182, 530)
        Me.lbl_gradi_9.Location = New System.Drawing.Point(286, 533)
        Me.lbl_gradi_9.Size = New System.Drawing.Size(20, 20)
        Me.lbl_gradi_9.Text = "°C"
        Me.Lbl_10.Location = New System.Drawing.Point(440, 13)
        Me.Lbl_10.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_10.Text = "Poli"
        Me.CMB_poli.Location = New System.Drawing.Point(614, 10)
        Me.LBL_costante_coppia.Location = New System.Drawing.Point(440, 39)
        Me.LBL_costante_coppia.Size = New System.Drawing.Size(170, 20)
        Me.LBL_costante_coppia.Text = "Costante di coppia"
        Me.TBR_costante_coppia.Location = New System.Drawing.Point(614, 36)
        Me.Lbl_mnma_1.Location = New System.Drawing.Point(718, 39)
        Me.Lbl_mnma_1.Size = New System.Drawing.Size(34, 20)
        Me.Lbl_mnma_1.Text = "Nm/A"
        Me.LBL_KE.Location = New System.Drawing.Point(440, 65)
        Me.LBL_KE.Size = New System.Drawing.Size(170, 20)
        Me.LBL_KE.Text = "KE"
        Me.TBR_KE.Location = New System.Drawing.Point(614, 62)
        Me.Lbl_V_1000_rpm.Location = New System.Drawing.Point(718, 65)
        Me.Lbl_V_1000_rpm.Size = New System.Drawing.Size(76, 20)
        Me.Lbl_V_1000_rpm.Text = "V/1000 rpm"
        Me.Lbl_risoluzione_encoder.Location = New System.Drawing.Point(440, 91)
        Me.Lbl_risoluzione_encoder.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_risoluzione_encoder.Text = "Risoluzione encoder"
        Me.TBR_risoluzione_encoder.Location = New System.Drawing.Point(614, 88)
        Me.Lbl_impulsi_giro.Location = New System.Drawing.Point(718, 91)
        Me.Lbl_impulsi_giro.Size = New System.Drawing.Size(90, 20)
        Me.Lbl_impulsi_giro.Text = "impulsi/giro"
        Me.Lbl_risol_enc_emul.Location = New System.Drawing.Point(440, 117)
        Me.Lbl_risol_enc_emul.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_risol_enc_emul.Text = "Risoluzione encoder emulato"
        Me.CMB_risol_enc_emu.Location = New System.Drawing.Point(614, 114)
        Me.Lbl_impulsi_giro_2.Location = New System.Drawing.Point(739, 117)
        Me.Lbl_impulsi_giro_2.Size = New System.Drawing.Size(90, 20)
        Me.Lbl_impulsi_giro_2.Text = "impulsi/giro"
        Me.Lbl_riduttore_meccanico.Location = New System.Drawing.Point(440, 143)
        Me.Lbl_riduttore_meccanico.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_riduttore_meccanico.Text = "Riduttore meccanico"
        Me.TBR_riduttore_meccanico.Location = New System.Drawing.Point(614, 140)
        Me.Label10.Location = New System.Drawing.Point(718, 143)
        Me.Label10.Size = New System.Drawing.Size(27, 20)
        Me.Label10.Text = ": 1"
        Me.LBL_periodo_campionamento.Location = New System.Drawing.Point(440, 169)
        Me.LBL_periodo_campionamento.Size = New System.Drawing.Size(170, 20)
        Me.LBL_periodo_campionamento.Text = "Periodo campionamento"
        Me.TBR_periodo_campionamento.Location = New System.Drawing.Point(614, 166)
        Me.Lbl_ms_1.Location = New System.Drawing.Point(718, 169)
        Me.Lbl_ms_1.Size = New System.Drawing.Size(20, 20)
        Me.Lbl_ms_1.Text = "ms"
        Me.LBL_durata_campionamento.Location = New System.Drawing.Point(440, 195)
        Me.LBL_durata_campionamento.Size = New System.Drawing.Size(170, 20)
        Me.LBL_durata_campionamento.Text = "Durata campionamento"
        Me.TBR_durata_campionamento.Location = New System.Drawing.Point(614, 192)
        Me.Lbl_us_1.Location = New System.Drawing.Point(718, 195)
        Me.Lbl_us_1.Size = New System.Drawing.Size(20, 20)
        Me.Lbl_us_1.Text = "µs"
        Me.lbl_tipo_ptc.Location = New System.Drawing.Point(440, 221)
        Me.lbl_tipo_ptc.Size = New System.Drawing.Size(170, 20)
        Me.lbl_tipo_ptc.Text = "Tipo PTC"
        Me.CMB_tipo_ptc.Location = New System.Drawing.Point(614, 218)
        Me.Lbl_set_pot_1.Location = New System.Drawing.Point(440, 247)
        Me.Lbl_set_pot_1.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_set_pot_1.Text = "Set potenziometro"
        Me.CMB_set_pot_1.Location = New System.Drawing.Point(614, 244)
        Me.Lbl_alimentaz_pot.Location = New System.Drawing.Point(440, 273)
        Me.Lbl_alimentaz_pot.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_alimentaz_pot.Text = "Alimentazione potenziometro"
        Me.CMB_alimentaz_pot.Location = New System.Drawing.Point(614, 270)
        Me.Lbl_funz_uscita_ana.Location = New System.Drawing.Point(440, 299)
        Me.Lbl_funz_uscita_ana.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_funz_uscita_ana.Text = "Funzione uscita analogica"
        Me.cmb_funz_uscita_ana.Location = New System.Drawing.Point(614, 296)
        Me.Lbl_uscita_all.Location = New System.Drawing.Point(440, 325)
        Me.Lbl_uscita_all.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_uscita_all.Text = "Uscita allarme"
        Me.CMB_distanza_sensori.Location = New System.Drawing.Point(610, 348)
        Me.LBL_config.Location = New System.Drawing.Point(440, 377)
        Me.LBL_config.Size = New System.Drawing.Size(170, 20)
        Me.LBL_config.Text = "Configurazione"
        Me.CMB_config.Location = New System.Drawing.Point(614, 374)
        Me.LBL_adr_can.Location = New System.Drawing.Point(440, 403)
        Me.LBL_adr_can.Size = New System.Drawing.Size(170, 20)
        Me.LBL_adr_can.Text = "Indirizzo CAN"
        Me.TBR_adr_can.Location = New System.Drawing.Point(614, 400)
        Me.LBL_baud_can.Location = New System.Drawing.Point(440, 429)
        Me.LBL_baud_can.Size = New System.Drawing.Size(170, 20)
        Me.LBL_baud_can.Text = "Baud CAN"
        Me.CMB_baud_can.Location = New System.Drawing.Point(614, 426)
        Me.Lbl_kbps.Location = New System.Drawing.Point(739, 429)
        Me.Lbl_kbps.Size = New System.Drawing.Size(34, 20)
        Me.Lbl_kbps.Text = "kbps"
        Me.LBL_close_loop.Location = New System.Drawing.Point(440, 455)
        Me.LBL_close_loop.Size = New System.Drawing.Size(170, 20)
        Me.LBL_close_loop.Text = "Anello chiuso"
        Me.CHB_close_loop_on.Location = New System.Drawing.Point(624, 452)
        Me.CHB_close_loop_on.Size = New System.Drawing.Size(20, 20)
        Me.LBL_inversione_direzione.Location = New System.Drawing.Point(440, 481)
        Me.LBL_inversione_direzione.Size = New System.Drawing.Size(170, 20)
        Me.LBL_inversione_direzione.Text = "Inversione direzione"
        Me.CHB_inversione_direzione_on.Location = New System.Drawing.Point(624, 478)
        Me.CHB_inversione_direzione_on.Size = New System.Drawing.Size(20, 20)
        Me.Lbl_inv_enc.Location = New System.Drawing.Point(440, 507)
        Me.Lbl_inv_enc.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_inv_enc.Text = "Inversione encoder"
        Me.CHB_inv_enc_on.Location = New System.Drawing.Point(624, 504)
        Me.CHB_inv_enc_on.Size = New System.Drawing.Size(20, 20)
        Me.Lbl_on_1.Location = New System.Drawing.Point(1020, 13)
        Me.Lbl_on_1.Size = New System.Drawing.Size(20, 20)
        Me.Lbl_on_1.Text = "On"
        Me.lbl_off_1.Location = New System.Drawing.Point(1044, 13)
        Me.lbl_off_1.Size = New System.Drawing.Size(27, 20)
        Me.lbl_off_1.Text = "Off"
        Me.Lbl_inversione_feedb.Location = New System.Drawing.Point(850, 39)
        Me.Lbl_inversione_feedb.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_inversione_feedb.Text = "Inversione feedback"
        Me.CHB_inversione_feedb_on.Location = New System.Drawing.Point(1034, 36)
        Me.CHB_inversione_feedb_on.Size = New System.Drawing.Size(20, 20)
        Me.CHB_inversione_feedb_off.Location = New System.Drawing.Point(1079, 36)
        Me.CHB_inversione_feedb_off.Size = New System.Drawing.Size(20, 20)
        Me.Lbl_disattivazione_freno.Location = New System.Drawing.Point(850, 65)
        Me.Lbl_disattivazione_freno.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_disattivazione_freno.Text = "Disattivazione freno"
        Me.CHB_freno_on.Location = New System.Drawing.Point(1034, 62)
        Me.CHB_freno_on.Size = New System.Drawing.Size(20, 20)
        Me.CHB_freno_off.Location = New System.Drawing.Point(1079, 62)
        Me.CHB_freno_off.Size = New System.Drawing.Size(20, 20)
        Me.Lbl_disattivazione_supply.Location = New System.Drawing.Point(850, 91)
        Me.Lbl_disattivazione_supply.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_disattivazione_supply.Text = "Disattivazione supply"
        Me.CHB_supply_on.Location = New System.Drawing.Point(1034, 88)
        Me.CHB_supply_on.Size = New System.Drawing.Size(20, 20)
        Me.CHB_supply_off.Location = New System.Drawing.Point(1079, 88)
        Me.CHB_supply_off.Size = New System.Drawing.Size(20, 20)
        Me.Lbl_attivazione_overtravel.Location = New System.Drawing.Point(850, 117)
        Me.Lbl_attivazione_overtravel.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_attivazione_overtravel.Text = "Attivazione overtravel"
        Me.CHB_overtravel_on.Location = New System.Drawing.Point(1034, 114)
        Me.CHB_overtravel_on.Size = New System.Drawing.Size(20, 20)
        Me.CHB_overtravel_off.Location = New System.Drawing.Point(1079, 114)
        Me.CHB_overtravel_off.Size = New System.Drawing.Size(20, 20)
        Me.Lbl_security_ing_eme.Location = New System.Drawing.Point(850, 143)
        Me.Lbl_security_ing_eme.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_security_ing_eme.Text = "Sicurezza ingresso emergenza"
        Me.CHB_security_ing_eme_on.Location = New System.Drawing.Point(1034, 140)
        Me.CHB_security_ing_eme_on.Size = New System.Drawing.Size(20, 20)
        Me.CHB_security_ing_eme_off.Location = New System.Drawing.Point(1079, 140)
        Me.CHB_security_ing_eme_off.Size = New System.Drawing.Size(20, 20)
        Me.Lbl_riduzione_dinamica.Location = New System.Drawing.Point(850, 169)
        Me.Lbl_riduzione_dinamica.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_riduzione_dinamica.Text = "Riduzione dinamica"
        Me.CHB_riduzione_dinamica_on.Location = New System.Drawing.Point(1034, 166)
        Me.CHB_riduzione_dinamica_on.Size = New System.Drawing.Size(20, 20)
        Me.CHB_riduzione_dinamica_off.Location = New System.Drawing.Point(1079, 166)
        Me.CHB_riduzione_dinamica_off.Size = New System.Drawing.Size(20, 20)
        Me.Label4.Location = New System.Drawing.Point(6, 9)
        Me.Label4.Size = New System.Drawing.Size(200, 20)
        Me.Label4.Text = "Calibrazione fase"
        Me.Lbl_phase_offset.Location = New System.Drawing.Point(6, 35)
        Me.Lbl_phase_offset.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_phase_offset.Text = "Offset di fase"
        Me.TBR_phase_offset.Location = New System.Drawing.Point(180, 32)
        Me.Lbl_gradi_7.Location = New System.Drawing.Point(284, 35)
        Me.Lbl_gradi_7.Size = New System.Drawing.Size(20, 20)
        Me.Lbl_gradi_7.Text = "°"
        Me.Lbl_phase_zero.Location = New System.Drawing.Point(6, 61)
        Me.Lbl_phase_zero.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_phase_zero.Text = "Zero di fase"
        Me.TBR_phase_zero.Location = New System.Drawing.Point(180, 58)
        Me.Lbl_gradi_6.Location = New System.Drawing.Point(284, 61)
        Me.Lbl_gradi_6.Size = New System.Drawing.Size(20, 20)
        Me.Lbl_gradi_6.Text = "°"
        Me.Panel1.Location = New System.Drawing.Point(850, 192)
        Me.Panel1.Size = New System.Drawing.Size(320, 90)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Button1.Location = New System.Drawing.Point(850, 288)
        Me.Button1.Text = "Sblocca"
        '
        'TabPage_monitor
        '
        Me.TabPage_monitor.Text = "Monitor"
        Me.LbL_vel.Location = New System.Drawing.Point(8, 13)
        Me.LbL_vel.Size = New System.Drawing.Size(170, 20)
        Me.LbL_vel.Text = "Velocità motore"
        Me.TB_velmot.Location = New System.Drawing.Point(182, 10)
        Me.Lbl_rpm_1.Location = New System.Drawing.Point(286, 13)
        Me.Lbl_rpm_1.Size = New System.Drawing.Size(27, 20)
        Me.Lbl_rpm_1.Text = "rpm"
        Me.Lbl_setpv.Location = New System.Drawing.Point(8, 39)
        Me.Lbl_setpv.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_setpv.Text = "Setpoint velocità"
        Me.TB_setp_vel.Location = New System.Drawing.Point(182, 36)
        Me.Lbl_rpm_2.Location = New System.Drawing.Point(286, 39)
        Me.Lbl_rpm_2.Size = New System.Drawing.Size(27, 20)
        Me.Lbl_rpm_2.Text = "rpm"
        Me.LBL_setp_pos.Location = New System.Drawing.Point(8, 65)
        Me.LBL_setp_pos.Size = New System.Drawing.Size(170, 20)
        Me.LBL_setp_pos.Text = "Setpoint posizione"
        Me.TB_setp_pos.Location = New System.Drawing.Point(182, 62)
        Me.Lbl_pos_mecc.Location = New System.Drawing.Point(8, 91)
        Me.Lbl_pos_mecc.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_pos_mecc.Text = "Posizione meccanica"
        Me.TB_pos_mecc.Location = New System.Drawing.Point(182, 88)
        Me.Lbl_gradi_4.Location = New System.Drawing.Point(286, 91)
        Me.Lbl_gradi_4.Size = New System.Drawing.Size(20, 20)
        Me.Lbl_gradi_4.Text = "°"
        Me.lbl_count_encoder.Location = New System.Drawing.Point(8, 117)
        Me.lbl_count_encoder.Size = New System.Drawing.Size(170, 20)
        Me.lbl_count_encoder.Text = "Contatore encoder"
        Me.TB_counter.Location = New System.Drawing.Point(182, 114)
        Me.Lbl_coppia.Location = New System.Drawing.Point(8, 143)
        Me.Lbl_coppia.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_coppia.Text = "Coppia"
        Me.TB_coppia.Location = New System.Drawing.Point(182, 140)
        Me.Lbl_mnma_2.Location = New System.Drawing.Point(286, 143)
        Me.Lbl_mnma_2.Size = New System.Drawing.Size(34, 20)
        Me.Lbl_mnma_2.Text = "Nm/A"
        Me.Lbl_idiretta.Location = New System.Drawing.Point(8, 169)
        Me.Lbl_idiretta.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_idiretta.Text = "Corrente diretta"
        Me.TB_idiretta.Location = New System.Drawing.Point(182, 166)
        Me.Lbl_quadratura.Location = New System.Drawing.Point(8, 195)
        Me.Lbl_quadratura.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_quadratura.Text = "Corrente quadratura"
        Me.TB_iquadratura.Location = New System.Drawing.Point(182, 192)
        Me.Label34.Location = New System.Drawing.Point(8, 221)
        Me.Label34.Size = New System.Drawing.Size(170, 20)
        Me.Label34.Text = "Ausiliario"
        Me.TextBox4.Location = New System.Drawing.Point(182, 218)
        Me.Lbl_vdiretta.Location = New System.Drawing.Point(8, 247)
        Me.Lbl_vdiretta.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_vdiretta.Text = "Tensione diretta"
        Me.TB_vdiretta.Location = New System.Drawing.Point(182, 244)
        Me.Lbl_vq.Location = New System.Drawing.Point(8, 273)
        Me.Lbl_vq.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_vq.Text = "Tensione quadratura"
        Me.TB_vq.Location = New System.Drawing.Point(182, 270)
        Me.Lbl_v_2.Location = New System.Drawing.Point(286, 273)
        Me.Lbl_v_2.Size = New System.Drawing.Size(20, 20)
        Me.Lbl_v_2.Text = "V"
        Me.Lbl_vbus.Location = New System.Drawing.Point(8, 299)
        Me.Lbl_vbus.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_vbus.Text = "Tensione bus"
        Me.TB_vbus.Location = New System.Drawing.Point(182, 296)
        Me.Lbl_v_1.Location = New System.Drawing.Point(286, 299)
        Me.Lbl_v_1.Size = New System.Drawing.Size(20, 20)
        Me.Lbl_v_1.Text = "V"
        Me.LBL_in_ana_2.Location = New System.Drawing.Point(8, 325)
        Me.LBL_in_ana_2.Size = New System.Drawing.Size(170, 20)
        Me.LBL_in_ana_2.Text = "Ingresso analogico 2"
        Me.TB_in_ana_2.Location = New System.Drawing.Point(182, 322)
        Me.Lbl_v_4.Location = New System.Drawing.Point(286, 325)
        Me.Lbl_v_4.Size = New System.Drawing.Size(20, 20)
        Me.Lbl_v_4.Text = "V"
        Me.Lbl_uscita_ana.Location = New System.Drawing.Point(8, 351)
        Me.Lbl_uscita_ana.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_uscita_ana.Text = "Uscita analogica"
        Me.TB_uscita_analogica.Location = New System.Drawing.Point(182, 348)
        Me.Lbl_v_3.Location = New System.Drawing.Point(286, 351)
        Me.Lbl_v_3.Size = New System.Drawing.Size(20, 20)
        Me.Lbl_v_3.Text = "V"
        Me.Lbl_temp_pcb.Location = New System.Drawing.Point(8, 377)
        Me.Lbl_temp_pcb.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_temp_pcb.Text = "Temperatura PCB"
        Me.TB_temp_PCB.Location = New System.Drawing.Point(182, 374)
        Me.Lbl_gradi_2.Location = New System.Drawing.Point(286, 377)
        Me.Lbl_gradi_2.Size = New System.Drawing.Size(20, 20)
        Me.Lbl_gradi_2.Text = "°C"
        Me.Lbl_temperatura_diss.Location = New System.Drawing.Point(8, 403)
        Me.Lbl_temperatura_diss.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_temperatura_diss.Text = "Temperatura dissipatore"
        Me.TB_temperatura_diss.Location = New System.Drawing.Point(182, 400)
        Me.Lbl_gradi_1.Location = New System.Drawing.Point(286, 403)
        Me.Lbl_gradi_1.Size = New System.Drawing.Size(20, 20)
        Me.Lbl_gradi_1.Text = "°C"
        Me.Lbl_temperatura_motore.Location = New System.Drawing.Point(8, 429)
        Me.Lbl_temperatura_motore.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_temperatura_motore.Text = "Temperatura motore"
        Me.TB_temperatura_motore.Location = New System.Drawing.Point(182, 426)
        Me.Lbl_gradi_8.Location = New System.Drawing.Point(286, 429)
        Me.Lbl_gradi_8.Size = New System.Drawing.Size(20, 20)
        Me.Lbl_gradi_8.Text = "°C"
        Me.Lbl_stato_motore.Location = New System.Drawing.Point(8, 455)
        Me.Lbl_stato_motore.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_stato_motore.Text = "Stato motore"
        Me.TB_stato_motore.Location = New System.Drawing.Point(182, 452)
        Me.Lbl_ctrl_word.Location = New System.Drawing.Point(8, 481)
        Me.Lbl_ctrl_word.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_ctrl_word.Text = "Control word"
        Me.TB_control_word.Location = New System.Drawing.Point(182, 478)
        Me.Lbl_status_word.Location = New System.Drawing.Point(8, 507)
        Me.Lbl_status_word.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_status_word.Text = "Status word"
        Me.TB_status_word.Location = New System.Drawing.Point(182, 504)
        Me.Lbl_can_op_mode.Location = New System.Drawing.Point(8, 533)
        Me.Lbl_can_op_mode.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_can_op_mode.Text = "Modo operativo CANopen"
        Me.TB_can_op_mode.Location = New System.Drawing.Point(182, 530)
        Me.Lbl_stato_canopen.Location = New System.Drawing.Point(8, 559)
        Me.Lbl_stato_canopen.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_stato_canopen.Text = "Stato CANopen"
        Me.TB_stato_canopen.Location = New System.Drawing.Point(182, 556)
        Me.lbl_targ_vel.Location = New System.Drawing.Point(8, 585)
        Me.lbl_targ_vel.Size = New System.Drawing.Size(170, 20)
        Me.lbl_targ_vel.Text = "Velocità target"
        Me.NUD_target_vel.Location = New System.Drawing.Point(182, 582)
        Me.TrackBar_vel.Location = New System.Drawing.Point(8, 608)
        Me.TrackBar_vel.Size = New System.Drawing.Size(300, 45)
        Me.PC_run_button.Location = New System.Drawing.Point(8, 656)
        Me.PC_run_button.Text = "Avvia"
        Me.ProgressBar1.Location = New System.Drawing.Point(87, 656)
        Me.ProgressBar1.Size = New System.Drawing.Size(150, 23)
        Me.Lbl_allarmi.Location = New System.Drawing.Point(345, 13)
        Me.Lbl_allarmi.Size = New System.Drawing.Size(55, 20)
        Me.Lbl_allarmi.Text = "Allarmi"
        Me.LED_config.Location = New System.Drawing.Point(345, 40)
        Me.LED_config.Size = New System.Drawing.Size(16, 16)
        Me.Lbl_conf.Location = New System.Drawing.Point(369, 39)
        Me.Lbl_conf.Size = New System.Drawing.Size(104, 20)
        Me.Lbl_conf.Text = "Configurazione"
        Me.LED_inseguimento.Location = New System.Drawing.Point(345, 66)
        Me.LED_inseguimento.Size = New System.Drawing.Size(16, 16)
        Me.Lbl_inseguimento.Location = New System.Drawing.Point(369, 65)
        Me.Lbl_inseguimento.Size = New System.Drawing.Size(90, 20)
        Me.Lbl_inseguimento.Text = "Inseguimento"
        Me.LED_h_temp_diss.Location = New System.Drawing.Point(345, 92)
        Me.LED_h_temp_diss.Size = New System.Drawing.Size(16, 16)
        Me.Lbl_h_temp_diss.Location = New System.Drawing.Point(369, 91)
        Me.Lbl_h_temp_diss.Size = New System.Drawing.Size(202, 20)
        Me.Lbl_h_temp_diss.Text = "Temperatura dissipatore alta"
        Me.LED_under_volt.Location = New System.Drawing.Point(345, 118)
        Me.LED_under_volt.Size = New System.Drawing.Size(16, 16)
        Me.LBl_under_volt.Location = New System.Drawing.Point(369, 117)
        Me.LBl_under_volt.Size = New System.Drawing.Size(97, 20)
        Me.LBl_under_volt.Text = "Sottotensione"
        Me.LED_underv_run.Location = New System.Drawing.Point(345, 144)
        Me.LED_underv_run.Size = New System.Drawing.Size(16, 16)
        Me.LBL_overv_run.Location = New System.Drawing.Point(369, 143)
        Me.LBL_overv_run.Size = New System.Drawing.Size(167, 20)
        Me.LBL_overv_run.Text = "Sovratensione in marcia"
        Me.LED_Resolver.Location = New System.Drawing.Point(345, 170)
        Me.LED_Resolver.Size = New System.Drawing.Size(16, 16)
        Me.lbl_resolver.Location = New System.Drawing.Point(369, 169)
        Me.lbl_resolver.Size = New System.Drawing.Size(62, 20)
        Me.lbl_resolver.Text = "Resolver"
        Me.LED_corrente.Location = New System.Drawing.Point(345, 196)
        Me.LED_corrente.Size = New System.Drawing.Size(16, 16)
        Me.lbl_overI.Location = New System.Drawing.Point(369, 195)
        Me.lbl_overI.Size = New System.Drawing.Size(97, 20)
        Me.lbl_overI.Text = "Sovracorrente"
        Me.LED_eme.Location = New System.Drawing.Point(345, 222)
        Me.LED_eme.Size = New System.Drawing.Size(16, 16)
        Me.Lbl_eme.Location = New System.Drawing.Point(369, 221)
        Me.Lbl_eme.Size = New System.Drawing.Size(69, 20)
        Me.Lbl_eme.Text = "Emergenza"
        Me.LED_overv.Location = New System.Drawing.Point(345, 248)
        Me.LED_overv.Size = New System.Drawing.Size(16, 16)
        Me.LBL_overv.Location = New System.Drawing.Point(369, 247)
        Me.LBL_overv.Size = New System.Drawing.Size(97, 20)
        Me.LBL_overv.Text = "Sovratensione"
        Me.LED_max_pot.Location = New System.Drawing.Point(345, 274)
        Me.LED_max_pot.Size = New System.Drawing.Size(16, 16)
        Me.LBL_errore_setpoint.Location = New System.Drawing.Point(369, 273)
        Me.LBL_errore_setpoint.Size = New System.Drawing.Size(111, 20)
        Me.LBL_errore_setpoint.Text = "Errore setpoint"
        Me.LED_interruzione_ana.Location = New System.Drawing.Point(345, 300)
        Me.LED_interruzione_ana.Size = New System.Drawing.Size(16, 16)
        Me.Lbl_interruzione_ana.Location = New System.Drawing.Point(369, 299)
        Me.Lbl_interruzione_ana.Size = New System.Drawing.Size(160, 20)
        Me.Lbl_interruzione_ana.Text = "Interruzione analogica"
        Me.LED_h_temp_mot.Location = New System.Drawing.Point(345, 326)
        Me.LED_h_temp_mot.Size = New System.Drawing.Size(16, 16)
        Me.Lbl_h_temp_mot.Location = New System.Drawing.Point(369, 325)
        Me.Lbl_h_temp_mot.Size = New System.Drawing.Size(167, 20)
        Me.Lbl_h_temp_mot.Text = "Temperatura motore alta"
        Me.LED_safety.Location = New System.Drawing.Point(345, 352)
        Me.LED_safety.Size = New System.Drawing.Size(16, 16)
        Me.Lbl_safety.Location = New System.Drawing.Point(369, 351)
        Me.Lbl_safety.Size = New System.Drawing.Size(48, 20)
        Me.Lbl_safety.Text = "Safety"
        Me.LED_stallo.Location = New System.Drawing.Point(345, 378)
        Me.LED_stallo.Size = New System.Drawing.Size(16, 16)
        Me.Lbl_stallo.Location = New System.Drawing.Point(369, 377)
        Me.Lbl_stallo.Size = New System.Drawing.Size(48, 20)
        Me.Lbl_stallo.Text = "Stallo"
        Me.LED_timeout.Location = New System.Drawing.Point(345, 404)
        Me.LED_timeout.Size = New System.Drawing.Size(16, 16)
        Me.Lbl_timeout_comm.Location = New System.Drawing.Point(369, 403)
        Me.Lbl_timeout_comm.Size = New System.Drawing.Size(153, 20)
        Me.Lbl_timeout_comm.Text = "Timeout comunicazione"
        Me.Lbl_stato_drive.Location = New System.Drawing.Point(345, 429)
        Me.Lbl_stato_drive.Size = New System.Drawing.Size(83, 20)
        Me.Lbl_stato_drive.Text = "Stato drive"
        Me.LED_status_relay.Location = New System.Drawing.Point(345, 456)
        Me.LED_status_relay.Size = New System.Drawing.Size(16, 16)
        Me.LBL_status_relay.Location = New System.Drawing.Point(369, 455)
        Me.LBL_status_relay.Size = New System.Drawing.Size(76, 20)
        Me.LBL_status_relay.Text = "Stato relè"
        Me.LED_status_freno.Location = New System.Drawing.Point(345, 482)
        Me.LED_status_freno.Size = New System.Drawing.Size(16, 16)
        Me.LBL_stato_freno.Location = New System.Drawing.Point(369, 481)
        Me.LBL_stato_freno.Size = New System.Drawing.Size(83, 20)
        Me.LBL_stato_freno.Text = "Stato freno"
        Me.LED_lim_vel.Location = New System.Drawing.Point(345, 508)
        Me.LED_lim_vel.Size = New System.Drawing.Size(16, 16)
        Me.LBL_lim_vel.Location = New System.Drawing.Point(369, 507)
        Me.LBL_lim_vel.Size = New System.Drawing.Size(111, 20)
        Me.LBL_lim_vel.Text = "Limite velocità"
        Me.LED_inversione.Location = New System.Drawing.Point(345, 534)
        Me.LED_inversione.Size = New System.Drawing.Size(16, 16)
        Me.Lbl_inversione.Location = New System.Drawing.Point(369, 533)
        Me.Lbl_inversione.Size = New System.Drawing.Size(76, 20)
        Me.Lbl_inversione.Text = "Inversione"
        Me.LED_sovrac_tempo.Location = New System.Drawing.Point(345, 560)
        Me.LED_sovrac_tempo.Size = New System.Drawing.Size(16, 16)
        Me.Lbl_corrente_tempo_max.Location = New System.Drawing.Point(369, 559)
        Me.Lbl_corrente_tempo_max.Size = New System.Drawing.Size(153, 20)
        Me.Lbl_corrente_tempo_max.Text = "Sovracorrente a tempo"
        Me.LED_finecorsa_CW.Location = New System.Drawing.Point(345, 586)
        Me.LED_finecorsa_CW.Size = New System.Drawing.Size(16, 16)
        Me.Lbl_finecorsa_CW.Location = New System.Drawing.Point(369, 585)
        Me.Lbl_finecorsa_CW.Size = New System.Drawing.Size(90, 20)
        Me.Lbl_finecorsa_CW.Text = "Finecorsa CW"
        Me.LED_finecorsa_CCW.Location = New System.Drawing.Point(345, 612)
        Me.LED_finecorsa_CCW.Size = New System.Drawing.Size(16, 16)
        Me.Lbl_finecorsa_CCW.Location = New System.Drawing.Point(369, 611)
        Me.Lbl_finecorsa_CCW.Size = New System.Drawing.Size(97, 20)
        Me.Lbl_finecorsa_CCW.Text = "Finecorsa CCW"
        Me.Lbl_digital_io.Location = New System.Drawing.Point(575, 13)
        Me.Lbl_digital_io.Size = New System.Drawing.Size(90, 20)
        Me.Lbl_digital_io.Text = "I/O digitali"
        Me.LED_in_1.Location = New System.Drawing.Point(575, 40)
        Me.LED_in_1.Size = New System.Drawing.Size(16, 16)
        Me.LBL_in_1.Location = New System.Drawing.Point(599, 39)
        Me.LBL_in_1.Size = New System.Drawing.Size(76, 20)
        Me.LBL_in_1.Text = "Ingresso 1"
        Me.LED_in_2.Location = New System.Drawing.Point(575, 66)
        Me.LED_in_2.Size = New System.Drawing.Size(16, 16)
        Me.LBL_in_2.Location = New System.Drawing.Point(599, 65)
        Me.LBL_in_2.Size = New System.Drawing.Size(76, 20)
        Me.LBL_in_2.Text = "Ingresso 2"
        Me.LED_in_3.Location = New System.Drawing.Point(575, 92)
        Me.LED_in_3.Size = New System.Drawing.Size(16, 16)
        Me.LBL_in_3.Location = New System.Drawing.Point(599, 91)
        Me.LBL_in_3.Size = New System.Drawing.Size(76, 20)
        Me.LBL_in_3.Text = "Ingresso 3"
        Me.LED_in_4.Location = New System.Drawing.Point(575, 118)
        Me.LED_in_4.Size = New System.Drawing.Size(16, 16)
        Me.LBL_in_4.Location = New System.Drawing.Point(599, 117)
        Me.LBL_in_4.Size = New System.Drawing.Size(76, 20)
        Me.LBL_in_4.Text = "Ingresso 4"
        Me.LED_in_5.Location = New System.Drawing.Point(575, 144)
        Me.LED_in_5.Size = New System.Drawing.Size(16, 16)
        Me.LBL_in_5.Location = New System.Drawing.Point(599, 143)
        Me.LBL_in_5.Size = New System.Drawing.Size(76, 20)
        Me.LBL_in_5.Text = "Ingresso 5"
        Me.LED_in_6.Location = New System.Drawing.Point(575, 170)
        Me.LED_in_6.Size = New System.Drawing.Size(16, 16)
        Me.Lbl_in_6.Location = New System.Drawing.Point(599, 169)
        Me.Lbl_in_6.Size = New System.Drawing.Size(76, 20)
        Me.Lbl_in_6.Text = "Ingresso 6"
        Me.LED_in_7.Location = New System.Drawing.Point(575, 196)
        Me.LED_in_7.Size = New System.Drawing.Size(16, 16)
        Me.Lbl_in_7.Location = New System.Drawing.Point(599, 195)
        Me.Lbl_in_7.Size = New System.Drawing.Size(76, 20)
        Me.Lbl_in_7.Text = "Ingresso 7"
        Me.LED_in_8.Location = New System.Drawing.Point(575, 222)
        Me.LED_in_8.Size = New System.Drawing.Size(16, 16)
        Me.Lbl_in_8.Location = New System.Drawing.Point(599, 221)
        Me.Lbl_in_8.Size = New System.Drawing.Size(76, 20)
        Me.Lbl_in_8.Text = "Ingresso 8"
        Me.LED_out_1.Location = New System.Drawing.Point(575, 248)
        Me.LED_out_1.Size = New System.Drawing.Size(16, 16)
        Me.Lbl_out_1.Location = New System.Drawing.Point(599, 247)
        Me.Lbl_out_1.Size = New System.Drawing.Size(62, 20)
        Me.Lbl_out_1.Text = "Uscita 1"
        Me.LED_out_2.Location = New System.Drawing.Point(575, 274)
        Me.LED_out_2.Size = New System.Drawing.Size(16, 16)
        Me.Lbl_out_2.Location = New System.Drawing.Point(599, 273)
        Me.Lbl_out_2.Size = New System.Drawing.Size(62, 20)
        Me.Lbl_out_2.Text = "Uscita 2"
        Me.LED_out_3.Location = New System.Drawing.Point(575, 300)
        Me.LED_out_3.Size = New System.Drawing.Size(16, 16)
        Me.Lbl_out_3.Location = New System.Drawing.Point(599, 299)
        Me.Lbl_out_3.Size = New System.Drawing.Size(62, 20)
        Me.Lbl_out_3.Text = "Uscita 3"
        Me.LED_out_4.Location = New System.Drawing.Point(575, 326)
        Me.LED_out_4.Size = New System.Drawing.Size(16, 16)
        Me.Lbl_out_4.Location = New System.Drawing.Point(599, 325)
        Me.Lbl_out_4.Size = New System.Drawing.Size(62, 20)
        Me.Lbl_out_4.Text = "Uscita 4"
        Me.LED_out_5.Location = New System.Drawing.Point(575, 352)
        Me.LED_out_5.Size = New System.Drawing.Size(16, 16)
        Me.Lbl_out_5.Location = New System.Drawing.Point(599, 351)
        Me.Lbl_out_5.Size = New System.Drawing.Size(62, 20)
        Me.Lbl_out_5.Text = "Uscita 5"
        Me.Chart1.Location = New System.Drawing.Point(700, 10)
        Me.Chart1.Size = New System.Drawing.Size(480, 300)
        ChartArea1.AxisX.Minimum = 0
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Me.Lbl_traccia1.Location = New System.Drawing.Point(700, 321)
        Me.Lbl_traccia1.Size = New System.Drawing.Size(60, 20)
        Me.Lbl_traccia1.Text = "Traccia 1"
        Me.CMB_traccia1.Location = New System.Drawing.Point(764, 318)
        Me.Lbl_traccia2.Location = New System.Drawing.Point(889, 321)
        Me.Lbl_traccia2.Size = New System.Drawing.Size(69, 20)
        Me.Lbl_traccia2.Text = "Traccia 2"
        Me.CMB_traccia2.Location = New System.Drawing.Point(962, 318)
        Me.Lbl_traccia3.Location = New System.Drawing.Point(700, 347)
        Me.Lbl_traccia3.Size = New System.Drawing.Size(60, 20)
        Me.Lbl_traccia3.Text = "Traccia 3"
        Me.CMB_traccia3.Location = New System.Drawing.Point(764, 344)
        Me.Lbl_traccia4.Location = New System.Drawing.Point(889, 347)
        Me.Lbl_traccia4.Size = New System.Drawing.Size(69, 20)
        Me.Lbl_traccia4.Text = "Traccia 4"
        Me.CMB_traccia4.Location = New System.Drawing.Point(962, 344)
        Me.Lbl_minimo.Location = New System.Drawing.Point(700, 373)
        Me.Lbl_minimo.Size = New System.Drawing.Size(60, 20)
        Me.Lbl_minimo.Text = "Minimo"
        Me.NUD_min.Location = New System.Drawing.Point(764, 370)
        Me.Lbl_massimo.Location = New System.Drawing.Point(888, 373)
        Me.Lbl_massimo.Size = New System.Drawing.Size(55, 20)
        Me.Lbl_massimo.Text = "Massimo"
        Me.NUD_max.Location = New System.Drawing.Point(947, 370)
        Me.Lbl_scala_x.Location = New System.Drawing.Point(700, 399)
        Me.Lbl_scala_x.Size = New System.Drawing.Size(60, 20)
        Me.Lbl_scala_x.Text = "Scala X"
        Me.CMB_scala_x.Location = New System.Drawing.Point(764, 396)
        Me.BT_Play.Location = New System.Drawing.Point(700, 422)
        Me.BT_Play.Text = "Play"
        Me.BT_pause.Location = New System.Drawing.Point(779, 422)
        Me.BT_pause.Text = "Pausa"
        Me.BT_Stop_Rec.Location = New System.Drawing.Point(858, 422)
        Me.BT_Stop_Rec.Text = "Stop"
        Me.BT_save.Location = New System.Drawing.Point(937, 422)
        Me.BT_save.Text = "Salva"
        Me.BT_print.Location = New System.Drawing.Point(1016, 422)
        Me.BT_print.Text = "Stampa"
        Me.BT_pulisci_grafico.Location = New System.Drawing.Point(1095, 422)
        Me.BT_pulisci_grafico.Text = "Pulisci"
        '
        'TabPage2
        '
        Me.TabPage2.Text = "Autotuning"
        Me.Lbl_poli_autot.Location = New System.Drawing.Point(8, 13)
        Me.Lbl_poli_autot.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_poli_autot.Text = "Poli"
        Me.TB_poli_autot.Location = New System.Drawing.Point(182, 10)
        Me.Lbl_corrente_max_autot.Location = New System.Drawing.Point(6, 9)
        Me.Lbl_corrente_max_autot.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_corrente_max_autot.Text = "Corrente max"
        Me.TBR_corrente_max_autot.Location = New System.Drawing.Point(180, 6)
        Me.Label9.Location = New System.Drawing.Point(284, 9)
        Me.Label9.Size = New System.Drawing.Size(20, 20)
        Me.Label9.Text = "A"
        Me.Lbl_offset_autot.Location = New System.Drawing.Point(6, 35)
        Me.Lbl_offset_autot.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_offset_autot.Text = "Offset"
        Me.TBR_offset_autot.Location = New System.Drawing.Point(180, 32)
        Me.Label11.Location = New System.Drawing.Point(284, 35)
        Me.Label11.Size = New System.Drawing.Size(20, 20)
        Me.Label11.Text = "°"
        Me.Panel2.Location = New System.Drawing.Point(8, 36)
        Me.Panel2.Size = New System.Drawing.Size(320, 64)
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Button3.Location = New System.Drawing.Point(8, 106)
        Me.Button3.Text = "Sblocca"
        Me.Lbl_corrente_autot.Location = New System.Drawing.Point(8, 135)
        Me.Lbl_corrente_autot.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_corrente_autot.Text = "Corrente"
        Me.TB_corrente_autot.Location = New System.Drawing.Point(182, 132)
        Me.Label13.Location = New System.Drawing.Point(286, 135)
        Me.Label13.Size = New System.Drawing.Size(20, 20)
        Me.Label13.Text = "A"
        Me.Label12.Location = New System.Drawing.Point(8, 161)
        Me.Label12.Size = New System.Drawing.Size(170, 20)
        Me.Label12.Text = "Velocità"
        Me.NUD_vel_autot.Location = New System.Drawing.Point(182, 158)
        Me.TrackBar_vel_autot.Location = New System.Drawing.Point(8, 184)
        Me.TrackBar_vel_autot.Size = New System.Drawing.Size(300, 45)
        Me.BTW_run_autot.Location = New System.Drawing.Point(8, 232)
        Me.BTW_run_autot.Text = "Avvia"
        Me.BT_autotuning.Location = New System.Drawing.Point(87, 232)
        Me.BT_autotuning.Text = "Autotuning"
        Me.Label5.Location = New System.Drawing.Point(8, 261)
        Me.Label5.Size = New System.Drawing.Size(170, 20)
        Me.Label5.Text = "Nm"
        Me.CHB_mnm.Location = New System.Drawing.Point(192, 258)
        Me.CHB_mnm.Size = New System.Drawing.Size(20, 20)
        Me.Label6.Location = New System.Drawing.Point(227, 261)
        Me.Label6.Size = New System.Drawing.Size(20, 20)
        Me.Label6.Text = "A"
        Me.CHB_a.Location = New System.Drawing.Point(261, 258)
        Me.CHB_a.Size = New System.Drawing.Size(20, 20)
        Me.LED_resolver_autot.Location = New System.Drawing.Point(8, 288)
        Me.LED_resolver_autot.Size = New System.Drawing.Size(16, 16)
        Me.lbl_resolver_autot.Location = New System.Drawing.Point(32, 287)
        Me.lbl_resolver_autot.Size = New System.Drawing.Size(62, 20)
        Me.lbl_resolver_autot.Text = "Resolver"
        Me.LED_stato_freno_autot.Location = New System.Drawing.Point(8, 314)
        Me.LED_stato_freno_autot.Size = New System.Drawing.Size(16, 16)
        Me.lbl_stato_freno_autot.Location = New System.Drawing.Point(32, 313)
        Me.lbl_stato_freno_autot.Size = New System.Drawing.Size(83, 20)
        Me.lbl_stato_freno_autot.Text = "Stato freno"
        Me.BT_reset_alm.Location = New System.Drawing.Point(8, 336)
        Me.BT_reset_alm.Text = "Reset allarmi"
        Me.BTW_reset_CPU.Location = New System.Drawing.Point(87, 336)
        Me.BTW_reset_CPU.Text = "Reset CPU"
        Me.Label14.Location = New System.Drawing.Point(440, 13)
        Me.Label14.Size = New System.Drawing.Size(97, 20)
        Me.Label14.Text = "Misure motore"
        Me.Lbl_resistenza_avv.Location = New System.Drawing.Point(440, 39)
        Me.Lbl_resistenza_avv.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_resistenza_avv.Text = "Resistenza avvolgimento"
        Me.TB_resistenza_avv.Location = New System.Drawing.Point(614, 36)
        Me.Lbl_ohm.Location = New System.Drawing.Point(718, 39)
        Me.Lbl_ohm.Size = New System.Drawing.Size(20, 20)
        Me.Lbl_ohm.Text = "Ω"
        Me.Lbl_induttanza_avv.Location = New System.Drawing.Point(440, 65)
        Me.Lbl_induttanza_avv.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_induttanza_avv.Text = "Induttanza avvolgimento"
        Me.TB_induttanza_avv.Location = New System.Drawing.Point(614, 62)
        Me.Lbl_henry.Location = New System.Drawing.Point(718, 65)
        Me.Lbl_henry.Size = New System.Drawing.Size(20, 20)
        Me.Lbl_henry.Text = "H"
        Me.Lbl_costante_RL.Location = New System.Drawing.Point(440, 91)
        Me.Lbl_costante_RL.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_costante_RL.Text = "Costante RL"
        Me.TB_costante_RL.Location = New System.Drawing.Point(614, 88)
        Me.Lbl_s_3.Location = New System.Drawing.Point(718, 91)
        Me.Lbl_s_3.Size = New System.Drawing.Size(20, 20)
        Me.Lbl_s_3.Text = "s"
        Me.Lbl_frequenza_taglio.Location = New System.Drawing.Point(440, 117)
        Me.Lbl_frequenza_taglio.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_frequenza_taglio.Text = "Frequenza di taglio"
        Me.TB_frequenza_taglio.Location = New System.Drawing.Point(614, 114)
        Me.Lbl_hz.Location = New System.Drawing.Point(718, 117)
        Me.Lbl_hz.Size = New System.Drawing.Size(20, 20)
        Me.Lbl_hz.Text = "Hz"
        Me.Lbl_attenuazione_pwm.Location = New System.Drawing.Point(440, 143)
        Me.Lbl_attenuazione_pwm.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_attenuazione_pwm.Text = "Attenuazione PWM"
        Me.TB_attenuazione_pwm.Location = New System.Drawing.Point(614, 140)
        Me.Lbl_k_autot.Location = New System.Drawing.Point(440, 169)
        Me.Lbl_k_autot.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_k_autot.Text = "K"
        Me.TB_k_autot.Location = New System.Drawing.Point(614, 166)
        Me.lbl_kpi_cons.Location = New System.Drawing.Point(440, 195)
        Me.lbl_kpi_cons.Size = New System.Drawing.Size(170, 20)
        Me.lbl_kpi_cons.Text = "Kp corrente consigliato"
        Me.TB_kpi_cons.Location = New System.Drawing.Point(614, 192)
        Me.lbl_kii_cons.Location = New System.Drawing.Point(440, 221)
        Me.lbl_kii_cons.Size = New System.Drawing.Size(170, 20)
        Me.lbl_kii_cons.Text = "Ki corrente consigliato"
        Me.TB_kii_cons.Location = New System.Drawing.Point(614, 218)
        Me.BT_calcola.Location = New System.Drawing.Point(440, 244)
        Me.BT_calcola.Text = "Calcola"
        '
        'TabPage3
        '
        Me.TabPage3.Text = "CANopen"
        Me.Label17.Location = New System.Drawing.Point(8, 13)
        Me.Label17.Size = New System.Drawing.Size(111, 20)
        Me.Label17.Text = "Identificazione"
        Me.Lbl_modello.Location = New System.Drawing.Point(8, 39)
        Me.Lbl_modello.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_modello.Text = "Modello"
        Me.TB_modello.Location = New System.Drawing.Point(182, 36)
        Me.Lbl_versione.Location = New System.Drawing.Point(8, 65)
        Me.Lbl_versione.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_versione.Text = "Versione"
        Me.TB_versione.Location = New System.Drawing.Point(182, 62)
        Me.Lbl_codcliente.Location = New System.Drawing.Point(8, 91)
        Me.Lbl_codcliente.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_codcliente.Text = "Codice cliente"
        Me.TB_codcliente.Location = New System.Drawing.Point(182, 88)
        Me.Lbl_numseriale.Location = New System.Drawing.Point(8, 117)
        Me.Lbl_numseriale.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_numseriale.Text = "Numero seriale"
        Me.TB_numseriale.Location = New System.Drawing.Point(182, 114)
        Me.Lbl_CAN_size_indicator.Location = New System.Drawing.Point(8, 143)
        Me.Lbl_CAN_size_indicator.Size = New System.Drawing.Size(181, 20)
        Me.Lbl_CAN_size_indicator.Text = "Indicatore dimensione CAN"
        Me.Label42.Location = New System.Drawing.Point(8, 169)
        Me.Label42.Size = New System.Drawing.Size(170, 20)
        Me.Label42.Text = "COB-ID TPDO2"
        Me.TextBox6.Location = New System.Drawing.Point(182, 166)
        Me.Label43.Location = New System.Drawing.Point(8, 195)
        Me.Label43.Size = New System.Drawing.Size(170, 20)
        Me.Label43.Text = "COB-ID RPDO2"
        Me.TextBox7.Location = New System.Drawing.Point(182, 192)
        '
        'TabPage4
        '
        Me.TabPage4.Text = "EV"
        Me.Chart2.Location = New System.Drawing.Point(8, 10)
        Me.Chart2.Size = New System.Drawing.Size(700, 350)
        ChartArea2.AxisX.Minimum = 0
        ChartArea2.AxisX.Maximum = 100
        Me.Chart2.ChartAreas.Add(ChartArea2)
        Me.Label19.Location = New System.Drawing.Point(8, 371)
        Me.Label19.Size = New System.Drawing.Size(170, 20)
        Me.Label19.Text = "Scala Y"
        Me.NUD_min_2.Location = New System.Drawing.Point(182, 368)
        Me.NUD_max_2.Location = New System.Drawing.Point(306, 368)
        Me.BT_play_ev.Location = New System.Drawing.Point(8, 394)
        Me.BT_play_ev.Text = "Play"
        Me.BT_pause_ev.Location = New System.Drawing.Point(87, 394)
        Me.BT_pause_ev.Text = "Pausa"
        Me.Button2.Location = New System.Drawing.Point(166, 394)
        Me.Button2.Text = "Pulisci"
        '
        'TabPage5
        '
        Me.TabPage5.Text = "Sterzo"
        Me.CMB_tipo_sterz.Location = New System.Drawing.Point(8, 10)
        Me.CMB_posizione.Location = New System.Drawing.Point(133, 10)
        Me.TBR_angolo_curvatura.Location = New System.Drawing.Point(258, 10)
        Me.PictureBox6.Location = New System.Drawing.Point(8, 36)
        Me.PictureBox6.Size = New System.Drawing.Size(400, 300)
        Me.PictureBox6.BackColor = System.Drawing.Color.White
        '
        'Valori iniziali
        '
        Me.NUD_max.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NUD_max.Minimum = New Decimal(New Integer() {100000, 0, 0, -2147483648})
        Me.NUD_max.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUD_min.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NUD_min.Minimum = New Decimal(New Integer() {100000, 0, 0, -2147483648})
        Me.NUD_min.Value = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.NUD_max_2.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NUD_max_2.Minimum = New Decimal(New Integer() {100000, 0, 0, -2147483648})
        Me.NUD_max_2.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUD_min_2.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NUD_min_2.Minimum = New Decimal(New Integer() {100000, 0, 0, -2147483648})
        Me.NUD_min_2.Value = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.NUD_target_vel.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.NUD_target_vel.Minimum = New Decimal(New Integer() {3000, 0, 0, -2147483648})
        Me.TrackBar_vel.Maximum = 3000
        Me.TrackBar_vel.Minimum = -3000
        Me.TrackBar_vel.TickFrequency = 500
        Me.CMB_scala_x.Items.AddRange(New Object() {"100", "200", "500", "1000"})
        Me.CMB_tipo_sterz.Items.AddRange(New Object() {"Anteriore", "Posteriore"})
        Me.CMB_posizione.Items.AddRange(New Object() {"Sinistra", "Destra"})
        Me.CMB_alimentaz_pot.Items.AddRange(New Object() {"5 V", "10 V"})
        Me.CMB_scala_x.SelectedIndex = 0
        Me.Timer4.Enabled = True
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage_monitor)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabPage1.Controls.Add(Me.Lbl_2)
        Me.TabPage1.Controls.Add(Me.TBR_kpv)
        Me.TabPage1.Controls.Add(Me.Lbl_3)
        Me.TabPage1.Controls.Add(Me.TBR_kiv)
        Me.TabPage1.Controls.Add(Me.LBL_kpp)
        Me.TabPage1.Controls.Add(Me.TBR_kpp)
        Me.TabPage1.Controls.Add(Me.LBL_kip)
        Me.TabPage1.Controls.Add(Me.TBR_kip)
        Me.TabPage1.Controls.Add(Me.Lbl_4)
        Me.TabPage1.Controls.Add(Me.TBR_kpi)
        Me.TabPage1.Controls.Add(Me.Lbl_5)
        Me.TabPage1.Controls.Add(Me.TBR_kii)
        Me.TabPage1.Controls.Add(Me.Lbl_6)
        Me.TabPage1.Controls.Add(Me.TBR_offset)
        Me.TabPage1.Controls.Add(Me.Lbl_gradi_5)
        Me.TabPage1.Controls.Add(Me.Lbl_11)
        Me.TabPage1.Controls.Add(Me.TBR_anticipi)
        Me.TabPage1.Controls.Add(Me.Lbl_7)
        Me.TabPage1.Controls.Add(Me.TBR_corrente)
        Me.TabPage1.Controls.Add(Me.Lbl_a_1)
        Me.TabPage1.Controls.Add(Me.Lbl_corrente_max)
        Me.TabPage1.Controls.Add(Me.TBR_corrente_max)
        Me.TabPage1.Controls.Add(Me.Lbl_a_2)
        Me.TabPage1.Controls.Add(Me.TBR_tempo_corrente_max)
        Me.TabPage1.Controls.Add(Me.Lbl_s_2)
        Me.TabPage1.Controls.Add(Me.Lbl_rampa_up)
        Me.TabPage1.Controls.Add(Me.TBR_rampa_up)
        Me.TabPage1.Controls.Add(Me.lbl_rmp_s_1)
        Me.TabPage1.Controls.Add(Me.Lbl_rampa_dw)
        Me.TabPage1.Controls.Add(Me.TBR_rampa_dw)
        Me.TabPage1.Controls.Add(Me.lbl_rmp_s_2)
        Me.TabPage1.Controls.Add(Me.Lbl_rampa_eme)
        Me.TabPage1.Controls.Add(Me.TBR_rampa_eme)
        Me.TabPage1.Controls.Add(Me.lbl_rmp_s_3)
        Me.TabPage1.Controls.Add(Me.Lbl_9)
        Me.TabPage1.Controls.Add(Me.TBR_rid_freno)
        Me.TabPage1.Controls.Add(Me.Lbl_a_3)
        Me.TabPage1.Controls.Add(Me.LBL_giri_mot_max)
        Me.TabPage1.Controls.Add(Me.TBR_max_spd)
        Me.TabPage1.Controls.Add(Me.Lbl_rpm_3)
        Me.TabPage1.Controls.Add(Me.Lbl_max_spd_indietro)
        Me.TabPage1.Controls.Add(Me.TBR_max_spd_indietro)
        Me.TabPage1.Controls.Add(Me.Lbl_rpm_5)
        Me.TabPage1.Controls.Add(Me.LBL_lenta)
        Me.TabPage1.Controls.Add(Me.TBR_vel_lenta)
        Me.TabPage1.Controls.Add(Me.Lbl_rpm_4)
        Me.TabPage1.Controls.Add(Me.LBL_banda_morta)
        Me.TabPage1.Controls.Add(Me.TBR_banda_morta)
        Me.TabPage1.Controls.Add(Me.Lbl_perc)
        Me.TabPage1.Controls.Add(Me.LBL_rit_inseg)
        Me.TabPage1.Controls.Add(Me.TBR_rit_inseg)
        Me.TabPage1.Controls.Add(Me.Lbl_s_1)
        Me.TabPage1.Controls.Add(Me.Lbl_temp_max_drive)
        Me.TabPage1.Controls.Add(Me.TBR_temp_max_drive)
        Me.TabPage1.Controls.Add(Me.Lbl_gradi_3)
        Me.TabPage1.Controls.Add(Me.Lbl_temp_max_motore)
        Me.TabPage1.Controls.Add(Me.Tbr_temp_max_motore)
        Me.TabPage1.Controls.Add(Me.lbl_gradi_9)
        Me.TabPage1.Controls.Add(Me.Lbl_10)
        Me.TabPage1.Controls.Add(Me.CMB_poli)
        Me.TabPage1.Controls.Add(Me.LBL_costante_coppia)
        Me.TabPage1.Controls.Add(Me.TBR_costante_coppia)
        Me.TabPage1.Controls.Add(Me.Lbl_mnma_1)
        Me.TabPage1.Controls.Add(Me.LBL_KE)
        Me.TabPage1.Controls.Add(Me.TBR_KE)
        Me.TabPage1.Controls.Add(Me.Lbl_V_1000_rpm)
        Me.TabPage1.Controls.Add(Me.Lbl_risoluzione_encoder)
        Me.TabPage1.Controls.Add(Me.TBR_risoluzione_encoder)
        Me.TabPage1.Controls.Add(Me.Lbl_impulsi_giro)
        Me.TabPage1.Controls.Add(Me.Lbl_risol_enc_emul)
        Me.TabPage1.Controls.Add(Me.CMB_risol_enc_emu)
        Me.TabPage1.Controls.Add(Me.Lbl_impulsi_giro_2)
        Me.TabPage1.Controls.Add(Me.Lbl_riduttore_meccanico)
        Me.TabPage1.Controls.Add(Me.TBR_riduttore_meccanico)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.LBL_periodo_campionamento)
        Me.TabPage1.Controls.Add(Me.TBR_periodo_campionamento)
        Me.TabPage1.Controls.Add(Me.Lbl_ms_1)
        Me.TabPage1.Controls.Add(Me.LBL_durata_campionamento)
        Me.TabPage1.Controls.Add(Me.TBR_durata_campionamento)
        Me.TabPage1.Controls.Add(Me.Lbl_us_1)
        Me.TabPage1.Controls.Add(Me.lbl_tipo_ptc)
        Me.TabPage1.Controls.Add(Me.CMB_tipo_ptc)
        Me.TabPage1.Controls.Add(Me.Lbl_set_pot_1)
        Me.TabPage1.Controls.Add(Me.CMB_set_pot_1)
        Me.TabPage1.Controls.Add(Me.Lbl_alimentaz_pot)
        Me.TabPage1.Controls.Add(Me.CMB_alimentaz_pot)
        Me.TabPage1.Controls.Add(Me.Lbl_funz_uscita_ana)
        Me.TabPage1.Controls.Add(Me.cmb_funz_uscita_ana)
        Me.TabPage1.Controls.Add(Me.Lbl_uscita_all)
        Me.TabPage1.Controls.Add(Me.CMB_distanza_sensori)
        Me.TabPage1.Controls.Add(Me.LBL_config)
        Me.TabPage1.Controls.Add(Me.CMB_config)
        Me.TabPage1.Controls.Add(Me.LBL_adr_can)
        Me.TabPage1.Controls.Add(Me.TBR_adr_can)
        Me.TabPage1.Controls.Add(Me.LBL_baud_can)
        Me.TabPage1.Controls.Add(Me.CMB_baud_can)
        Me.TabPage1.Controls.Add(Me.Lbl_kbps)
        Me.TabPage1.Controls.Add(Me.LBL_close_loop)
        Me.TabPage1.Controls.Add(Me.CHB_close_loop_on)
        Me.TabPage1.Controls.Add(Me.LBL_inversione_direzione)
        Me.TabPage1.Controls.Add(Me.CHB_inversione_direzione_on)
        Me.TabPage1.Controls.Add(Me.Lbl_inv_enc)
        Me.TabPage1.Controls.Add(Me.CHB_inv_enc_on)
        Me.TabPage1.Controls.Add(Me.Lbl_on_1)
        Me.TabPage1.Controls.Add(Me.lbl_off_1)
        Me.TabPage1.Controls.Add(Me.Lbl_inversione_feedb)
        Me.TabPage1.Controls.Add(Me.CHB_inversione_feedb_on)
        Me.TabPage1.Controls.Add(Me.CHB_inversione_feedb_off)
        Me.TabPage1.Controls.Add(Me.Lbl_disattivazione_freno)
        Me.TabPage1.Controls.Add(Me.CHB_freno_on)
        Me.TabPage1.Controls.Add(Me.CHB_freno_off)
        Me.TabPage1.Controls.Add(Me.Lbl_disattivazione_supply)
        Me.TabPage1.Controls.Add(Me.CHB_supply_on)
        Me.TabPage1.Controls.Add(Me.CHB_supply_off)
        Me.TabPage1.Controls.Add(Me.Lbl_attivazione_overtravel)
        Me.TabPage1.Controls.Add(Me.CHB_overtravel_on)
        Me.TabPage1.Controls.Add(Me.CHB_overtravel_off)
        Me.TabPage1.Controls.Add(Me.Lbl_security_ing_eme)
        Me.TabPage1.Controls.Add(Me.CHB_security_ing_eme_on)
        Me.TabPage1.Controls.Add(Me.CHB_security_ing_eme_off)
        Me.TabPage1.Controls.Add(Me.Lbl_riduzione_dinamica)
        Me.TabPage1.Controls.Add(Me.CHB_riduzione_dinamica_on)
        Me.TabPage1.Controls.Add(Me.CHB_riduzione_dinamica_off)
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage_monitor.Controls.Add(Me.LbL_vel)
        Me.TabPage_monitor.Controls.Add(Me.TB_velmot)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_rpm_1)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_setpv)
        Me.TabPage_monitor.Controls.Add(Me.TB_setp_vel)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_rpm_2)
        Me.TabPage_monitor.Controls.Add(Me.LBL_setp_pos)
        Me.TabPage_monitor.Controls.Add(Me.TB_setp_pos)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_pos_mecc)
        Me.TabPage_monitor.Controls.Add(Me.TB_pos_mecc)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_gradi_4)
        Me.TabPage_monitor.Controls.Add(Me.lbl_count_encoder)
        Me.TabPage_monitor.Controls.Add(Me.TB_counter)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_coppia)
        Me.TabPage_monitor.Controls.Add(Me.TB_coppia)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_mnma_2)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_idiretta)
        Me.TabPage_monitor.Controls.Add(Me.TB_idiretta)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_quadratura)
        Me.TabPage_monitor.Controls.Add(Me.TB_iquadratura)
        Me.TabPage_monitor.Controls.Add(Me.Label34)
        Me.TabPage_monitor.Controls.Add(Me.TextBox4)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_vdiretta)
        Me.TabPage_monitor.Controls.Add(Me.TB_vdiretta)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_vq)
        Me.TabPage_monitor.Controls.Add(Me.TB_vq)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_v_2)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_vbus)
        Me.TabPage_monitor.Controls.Add(Me.TB_vbus)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_v_1)
        Me.TabPage_monitor.Controls.Add(Me.LBL_in_ana_2)
        Me.TabPage_monitor.Controls.Add(Me.TB_in_ana_2)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_v_4)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_uscita_ana)
        Me.TabPage_monitor.Controls.Add(Me.TB_uscita_analogica)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_v_3)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_temp_pcb)
        Me.TabPage_monitor.Controls.Add(Me.TB_temp_PCB)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_gradi_2)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_temperatura_diss)
        Me.TabPage_monitor.Controls.Add(Me.TB_temperatura_diss)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_gradi_1)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_temperatura_motore)
        Me.TabPage_monitor.Controls.Add(Me.TB_temperatura_motore)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_gradi_8)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_stato_motore)
        Me.TabPage_monitor.Controls.Add(Me.TB_stato_motore)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_ctrl_word)
        Me.TabPage_monitor.Controls.Add(Me.TB_control_word)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_status_word)
        Me.TabPage_monitor.Controls.Add(Me.TB_status_word)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_can_op_mode)
        Me.TabPage_monitor.Controls.Add(Me.TB_can_op_mode)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_stato_canopen)
        Me.TabPage_monitor.Controls.Add(Me.TB_stato_canopen)
        Me.TabPage_monitor.Controls.Add(Me.lbl_targ_vel)
        Me.TabPage_monitor.Controls.Add(Me.NUD_target_vel)
        Me.TabPage_monitor.Controls.Add(Me.TrackBar_vel)
        Me.TabPage_monitor.Controls.Add(Me.PC_run_button)
        Me.TabPage_monitor.Controls.Add(Me.ProgressBar1)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_allarmi)
        Me.TabPage_monitor.Controls.Add(Me.LED_config)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_conf)
        Me.TabPage_monitor.Controls.Add(Me.LED_inseguimento)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_inseguimento)
        Me.TabPage_monitor.Controls.Add(Me.LED_h_temp_diss)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_h_temp_diss)
        Me.TabPage_monitor.Controls.Add(Me.LED_under_volt)
        Me.TabPage_monitor.Controls.Add(Me.LBl_under_volt)
        Me.TabPage_monitor.Controls.Add(Me.LED_underv_run)
        Me.TabPage_monitor.Controls.Add(Me.LBL_overv_run)
        Me.TabPage_monitor.Controls.Add(Me.LED_Resolver)
        Me.TabPage_monitor.Controls.Add(Me.lbl_resolver)
        Me.TabPage_monitor.Controls.Add(Me.LED_corrente)
        Me.TabPage_monitor.Controls.Add(Me.lbl_overI)
        Me.TabPage_monitor.Controls.Add(Me.LED_eme)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_eme)
        Me.TabPage_monitor.Controls.Add(Me.LED_overv)
        Me.TabPage_monitor.Controls.Add(Me.LBL_overv)
        Me.TabPage_monitor.Controls.Add(Me.LED_max_pot)
        Me.TabPage_monitor.Controls.Add(Me.LBL_errore_setpoint)
        Me.TabPage_monitor.Controls.Add(Me.LED_interruzione_ana)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_interruzione_ana)
        Me.TabPage_monitor.Controls.Add(Me.LED_h_temp_mot)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_h_temp_mot)
        Me.TabPage_monitor.Controls.Add(Me.LED_safety)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_safety)
        Me.TabPage_monitor.Controls.Add(Me.LED_stallo)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_stallo)
        Me.TabPage_monitor.Controls.Add(Me.LED_timeout)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_timeout_comm)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_stato_drive)
        Me.TabPage_monitor.Controls.Add(Me.LED_status_relay)
        Me.TabPage_monitor.Controls.Add(Me.LBL_status_relay)
        Me.TabPage_monitor.Controls.Add(Me.LED_status_freno)
        Me.TabPage_monitor.Controls.Add(Me.LBL_stato_freno)
        Me.TabPage_monitor.Controls.Add(Me.LED_lim_vel)
        Me.TabPage_monitor.Controls.Add(Me.LBL_lim_vel)
        Me.TabPage_monitor.Controls.Add(Me.LED_inversione)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_inversione)
        Me.TabPage_monitor.Controls.Add(Me.LED_sovrac_tempo)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_corrente_tempo_max)
        Me.TabPage_monitor.Controls.Add(Me.LED_finecorsa_CW)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_finecorsa_CW)
        Me.TabPage_monitor.Controls.Add(Me.LED_finecorsa_CCW)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_finecorsa_CCW)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_digital_io)
        Me.TabPage_monitor.Controls.Add(Me.LED_in_1)
        Me.TabPage_monitor.Controls.Add(Me.LBL_in_1)
        Me.TabPage_monitor.Controls.Add(Me.LED_in_2)
        Me.TabPage_monitor.Controls.Add(Me.LBL_in_2)
        Me.TabPage_monitor.Controls.Add(Me.LED_in_3)
        Me.TabPage_monitor.Controls.Add(Me.LBL_in_3)
        Me.TabPage_monitor.Controls.Add(Me.LED_in_4)
        Me.TabPage_monitor.Controls.Add(Me.LBL_in_4)
        Me.TabPage_monitor.Controls.Add(Me.LED_in_5)
        Me.TabPage_monitor.Controls.Add(Me.LBL_in_5)
        Me.TabPage_monitor.Controls.Add(Me.LED_in_6)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_in_6)
        Me.TabPage_monitor.Controls.Add(Me.LED_in_7)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_in_7)
        Me.TabPage_monitor.Controls.Add(Me.LED_in_8)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_in_8)
        Me.TabPage_monitor.Controls.Add(Me.LED_out_1)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_out_1)
        Me.TabPage_monitor.Controls.Add(Me.LED_out_2)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_out_2)
        Me.TabPage_monitor.Controls.Add(Me.LED_out_3)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_out_3)
        Me.TabPage_monitor.Controls.Add(Me.LED_out_4)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_out_4)
        Me.TabPage_monitor.Controls.Add(Me.LED_out_5)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_out_5)
        Me.TabPage_monitor.Controls.Add(Me.Chart1)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_traccia1)
        Me.TabPage_monitor.Controls.Add(Me.CMB_traccia1)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_traccia2)
        Me.TabPage_monitor.Controls.Add(Me.CMB_traccia2)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_traccia3)
        Me.TabPage_monitor.Controls.Add(Me.CMB_traccia3)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_traccia4)
        Me.TabPage_monitor.Controls.Add(Me.CMB_traccia4)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_minimo)
        Me.TabPage_monitor.Controls.Add(Me.NUD_min)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_massimo)
        Me.TabPage_monitor.Controls.Add(Me.NUD_max)
        Me.TabPage_monitor.Controls.Add(Me.Lbl_scala_x)
        Me.TabPage_monitor.Controls.Add(Me.CMB_scala_x)
        Me.TabPage_monitor.Controls.Add(Me.BT_Play)
        Me.TabPage_monitor.Controls.Add(Me.BT_pause)
        Me.TabPage_monitor.Controls.Add(Me.BT_Stop_Rec)
        Me.TabPage_monitor.Controls.Add(Me.BT_save)
        Me.TabPage_monitor.Controls.Add(Me.BT_print)
        Me.TabPage_monitor.Controls.Add(Me.BT_pulisci_grafico)
        Me.TabPage2.Controls.Add(Me.Lbl_poli_autot)
        Me.TabPage2.Controls.Add(Me.TB_poli_autot)
        Me.TabPage2.Controls.Add(Me.Panel2)
        Me.TabPage2.Controls.Add(Me.Button3)
        Me.TabPage2.Controls.Add(Me.Lbl_corrente_autot)
        Me.TabPage2.Controls.Add(Me.TB_corrente_autot)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.NUD_vel_autot)
        Me.TabPage2.Controls.Add(Me.TrackBar_vel_autot)
        Me.TabPage2.Controls.Add(Me.BTW_run_autot)
        Me.TabPage2.Controls.Add(Me.BT_autotuning)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.CHB_mnm)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.CHB_a)
        Me.TabPage2.Controls.Add(Me.LED_resolver_autot)
        Me.TabPage2.Controls.Add(Me.lbl_resolver_autot)
        Me.TabPage2.Controls.Add(Me.LED_stato_freno_autot)
        Me.TabPage2.Controls.Add(Me.lbl_stato_freno_autot)
        Me.TabPage2.Controls.Add(Me.BT_reset_alm)
        Me.TabPage2.Controls.Add(Me.BTW_reset_CPU)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.Lbl_resistenza_avv)
        Me.TabPage2.Controls.Add(Me.TB_resistenza_avv)
        Me.TabPage2.Controls.Add(Me.Lbl_ohm)
        Me.TabPage2.Controls.Add(Me.Lbl_induttanza_avv)
        Me.TabPage2.Controls.Add(Me.TB_induttanza_avv)
        Me.TabPage2.Controls.Add(Me.Lbl_henry)
        Me.TabPage2.Controls.Add(Me.Lbl_costante_RL)
        Me.TabPage2.Controls.Add(Me.TB_costante_RL)
        Me.TabPage2.Controls.Add(Me.Lbl_s_3)
        Me.TabPage2.Controls.Add(Me.Lbl_frequenza_taglio)
        Me.TabPage2.Controls.Add(Me.TB_frequenza_taglio)
        Me.TabPage2.Controls.Add(Me.Lbl_hz)
        Me.TabPage2.Controls.Add(Me.Lbl_attenuazione_pwm)
        Me.TabPage2.Controls.Add(Me.TB_attenuazione_pwm)
        Me.TabPage2.Controls.Add(Me.Lbl_k_autot)
        Me.TabPage2.Controls.Add(Me.TB_k_autot)
        Me.TabPage2.Controls.Add(Me.lbl_kpi_cons)
        Me.TabPage2.Controls.Add(Me.TB_kpi_cons)
        Me.TabPage2.Controls.Add(Me.lbl_kii_cons)
        Me.TabPage2.Controls.Add(Me.TB_kii_cons)
        Me.TabPage2.Controls.Add(Me.BT_calcola)
        Me.TabPage3.Controls.Add(Me.Label17)
        Me.TabPage3.Controls.Add(Me.Lbl_modello)
        Me.TabPage3.Controls.Add(Me.TB_modello)
        Me.TabPage3.Controls.Add(Me.Lbl_versione)
        Me.TabPage3.Controls.Add(Me.TB_versione)
        Me.TabPage3.Controls.Add(Me.Lbl_codcliente)
        Me.TabPage3.Controls.Add(Me.TB_codcliente)
        Me.TabPage3.Controls.Add(Me.Lbl_numseriale)
        Me.TabPage3.Controls.Add(Me.TB_numseriale)
        Me.TabPage3.Controls.Add(Me.Lbl_CAN_size_indicator)
        Me.TabPage3.Controls.Add(Me.Label42)
        Me.TabPage3.Controls.Add(Me.TextBox6)
        Me.TabPage3.Controls.Add(Me.Label43)
        Me.TabPage3.Controls.Add(Me.TextBox7)
        Me.TabPage4.Controls.Add(Me.Chart2)
        Me.TabPage4.Controls.Add(Me.Label19)
        Me.TabPage4.Controls.Add(Me.NUD_min_2)
        Me.TabPage4.Controls.Add(Me.NUD_max_2)
        Me.TabPage4.Controls.Add(Me.BT_play_ev)
        Me.TabPage4.Controls.Add(Me.BT_pause_ev)
        Me.TabPage4.Controls.Add(Me.Button2)
        Me.TabPage5.Controls.Add(Me.CMB_tipo_sterz)
        Me.TabPage5.Controls.Add(Me.CMB_posizione)
        Me.TabPage5.Controls.Add(Me.TBR_angolo_curvatura)
        Me.TabPage5.Controls.Add(Me.PictureBox6)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Lbl_phase_offset)
        Me.Panel1.Controls.Add(Me.TBR_phase_offset)
        Me.Panel1.Controls.Add(Me.Lbl_gradi_7)
        Me.Panel1.Controls.Add(Me.Lbl_phase_zero)
        Me.Panel1.Controls.Add(Me.TBR_phase_zero)
        Me.Panel1.Controls.Add(Me.Lbl_gradi_6)
        Me.Panel2.Controls.Add(Me.Lbl_corrente_max_autot)
        Me.Panel2.Controls.Add(Me.TBR_corrente_max_autot)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Lbl_offset_autot)
        Me.Panel2.Controls.Add(Me.TBR_offset_autot)
        Me.Panel2.Controls.Add(Me.Label11)
        '
        'Form1
        '
        Me.ClientSize = New System.Drawing.Size(1200, 800)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Text = "Landetec"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub


    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents SaveFileDialog2 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_monitor As System.Windows.Forms.TabPage
    Friend WithEvents LBL_banda_morta As System.Windows.Forms.Label
    Friend WithEvents LBL_lenta As System.Windows.Forms.Label
    Friend WithEvents LBL_rit_inseg As System.Windows.Forms.Label
    Friend WithEvents Lbl_set_pot_1 As System.Windows.Forms.Label
    Friend WithEvents LBL_giri_mot_max As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents LBL_config As System.Windows.Forms.Label
    Friend WithEvents CMB_config As System.Windows.Forms.ComboBox
    Friend WithEvents LBL_baud_can As System.Windows.Forms.Label
    Friend WithEvents CMB_baud_can As System.Windows.Forms.ComboBox
    Friend WithEvents LBL_adr_can As System.Windows.Forms.Label
    Friend WithEvents Lbl_10 As System.Windows.Forms.Label
    Friend WithEvents CMB_poli As System.Windows.Forms.ComboBox
    Friend WithEvents Lbl_9 As System.Windows.Forms.Label
    Friend WithEvents Lbl_rampa_dw As System.Windows.Forms.Label
    Friend WithEvents Lbl_rampa_up As System.Windows.Forms.Label
    Friend WithEvents Lbl_minimo As System.Windows.Forms.Label
    Friend WithEvents Lbl_massimo As System.Windows.Forms.Label
    Friend WithEvents BT_Stop_Rec As System.Windows.Forms.Button
    Friend WithEvents BT_print As System.Windows.Forms.Button
    Friend WithEvents BT_pause As System.Windows.Forms.Button
    Friend WithEvents BT_Play As System.Windows.Forms.Button
    Friend WithEvents BT_save As System.Windows.Forms.Button
    Friend WithEvents CMB_traccia2 As System.Windows.Forms.ComboBox
    Friend WithEvents Lbl_traccia2 As System.Windows.Forms.Label
    Friend WithEvents NUD_min As System.Windows.Forms.NumericUpDown
    Friend WithEvents CMB_traccia1 As System.Windows.Forms.ComboBox
    Friend WithEvents NUD_max As System.Windows.Forms.NumericUpDown
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents LBL_kip As System.Windows.Forms.Label
    Friend WithEvents LBL_kpp As System.Windows.Forms.Label
    Friend WithEvents Lbl_11 As System.Windows.Forms.Label
    Friend WithEvents Lbl_2 As System.Windows.Forms.Label
    Friend WithEvents Lbl_3 As System.Windows.Forms.Label
    Friend WithEvents Lbl_4 As System.Windows.Forms.Label
    Friend WithEvents Lbl_5 As System.Windows.Forms.Label
    Friend WithEvents Lbl_7 As System.Windows.Forms.Label
    Friend WithEvents Lbl_6 As System.Windows.Forms.Label
    Friend WithEvents Lbl_conf As System.Windows.Forms.Label
    Friend WithEvents LBL_errore_setpoint As System.Windows.Forms.Label
    Friend WithEvents lbl_resolver As System.Windows.Forms.Label
    Friend WithEvents lbl_overI As System.Windows.Forms.Label
    Friend WithEvents Lbl_eme As System.Windows.Forms.Label
    Friend WithEvents Lbl_inseguimento As System.Windows.Forms.Label
    Friend WithEvents Lbl_h_temp_diss As System.Windows.Forms.Label
    Friend WithEvents LBl_under_volt As System.Windows.Forms.Label
    Friend WithEvents LBL_overv As System.Windows.Forms.Label
    Friend WithEvents LBL_setp_pos As System.Windows.Forms.Label
    Friend WithEvents TB_setp_pos As System.Windows.Forms.TextBox
    Friend WithEvents lbl_count_encoder As System.Windows.Forms.Label
    Friend WithEvents TB_counter As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_vbus As System.Windows.Forms.Label
    Friend WithEvents Lbl_temperatura_diss As System.Windows.Forms.Label
    Friend WithEvents TB_vbus As System.Windows.Forms.TextBox
    Friend WithEvents TB_temperatura_diss As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Lbl_coppia As System.Windows.Forms.Label
    Friend WithEvents TB_coppia As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_pos_mecc As System.Windows.Forms.Label
    Friend WithEvents TB_pos_mecc As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_setpv As System.Windows.Forms.Label
    Friend WithEvents TB_setp_vel As System.Windows.Forms.TextBox
    Friend WithEvents LbL_vel As System.Windows.Forms.Label
    Friend WithEvents TB_velmot As System.Windows.Forms.TextBox
    Friend WithEvents LED_in_1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LED_in_2 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LED_in_3 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LED_in_4 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LED_in_5 As Microsoft.VisualBasic.PowerPacks.OvalShape

    Friend WithEvents Lbl_traccia4 As System.Windows.Forms.Label
    Friend WithEvents CMB_traccia3 As System.Windows.Forms.ComboBox
    Friend WithEvents Lbl_traccia3 As System.Windows.Forms.Label
    Friend WithEvents Lbl_h_temp_mot As System.Windows.Forms.Label
    Friend WithEvents LBL_lim_vel As System.Windows.Forms.Label
    Friend WithEvents LBL_stato_freno As System.Windows.Forms.Label
    Friend WithEvents LBL_status_relay As System.Windows.Forms.Label
    Friend WithEvents LED_h_temp_mot As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LED_status_relay As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LED_status_freno As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LED_lim_vel As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Lbl_in_8 As System.Windows.Forms.Label
    Friend WithEvents Lbl_in_7 As System.Windows.Forms.Label
    Friend WithEvents Lbl_in_6 As System.Windows.Forms.Label
    Friend WithEvents LBL_in_5 As System.Windows.Forms.Label
    Friend WithEvents LBL_in_4 As System.Windows.Forms.Label
    Friend WithEvents LBL_in_3 As System.Windows.Forms.Label
    Friend WithEvents LBL_in_2 As System.Windows.Forms.Label
    Friend WithEvents LBL_in_1 As System.Windows.Forms.Label
    Friend WithEvents Lbl_out_5 As System.Windows.Forms.Label
    Friend WithEvents Lbl_out_4 As System.Windows.Forms.Label
    Friend WithEvents Lbl_out_3 As System.Windows.Forms.Label
    Friend WithEvents Lbl_out_2 As System.Windows.Forms.Label
    Friend WithEvents Lbl_out_1 As System.Windows.Forms.Label
    Friend WithEvents LED_out_1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LED_out_5 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LED_out_4 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LED_out_2 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LED_out_3 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LED_max_pot As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LED_overv As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LED_under_volt As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LED_h_temp_diss As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LED_inseguimento As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LED_config As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LED_eme As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LED_corrente As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LED_Resolver As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Lbl_allarmi As System.Windows.Forms.Label
    Friend WithEvents Lbl_stato_drive As System.Windows.Forms.Label
    Friend WithEvents Lbl_digital_io As System.Windows.Forms.Label
    Friend WithEvents BT_pulisci_grafico As System.Windows.Forms.Button
    Friend WithEvents CHB_close_loop_on As System.Windows.Forms.CheckBox
    Friend WithEvents LBL_close_loop As System.Windows.Forms.Label
    Friend WithEvents TBR_KE As System.Windows.Forms.TextBox
    Friend WithEvents LBL_KE As System.Windows.Forms.Label
    Friend WithEvents CHB_inversione_direzione_on As System.Windows.Forms.CheckBox
    Friend WithEvents LBL_inversione_direzione As System.Windows.Forms.Label
    Friend WithEvents TBR_durata_campionamento As System.Windows.Forms.TextBox
    Friend WithEvents TBR_periodo_campionamento As System.Windows.Forms.TextBox
    Friend WithEvents LBL_durata_campionamento As System.Windows.Forms.Label
    Friend WithEvents LBL_periodo_campionamento As System.Windows.Forms.Label
    Friend WithEvents TBR_phase_zero As System.Windows.Forms.TextBox
    Friend WithEvents TBR_phase_offset As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_phase_zero As System.Windows.Forms.Label
    Friend WithEvents Lbl_phase_offset As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TBR_tempo_corrente_max As System.Windows.Forms.TextBox
    Friend WithEvents TBR_corrente_max As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_corrente_max As System.Windows.Forms.Label
    Friend WithEvents TBR_temp_max_drive As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_temp_max_drive As System.Windows.Forms.Label
    Friend WithEvents lbl_targ_vel As System.Windows.Forms.Label
    Friend WithEvents NUD_target_vel As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBar_vel As System.Windows.Forms.TrackBar
    Friend WithEvents Lbl_corrente_tempo_max As System.Windows.Forms.Label
    Friend WithEvents LED_sovrac_tempo As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Lbl_inversione As System.Windows.Forms.Label
    Friend WithEvents LED_inversione As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents CHB_supply_on As System.Windows.Forms.CheckBox
    Friend WithEvents Lbl_disattivazione_supply As System.Windows.Forms.Label
    Friend WithEvents CHB_freno_on As System.Windows.Forms.CheckBox
    Friend WithEvents Lbl_disattivazione_freno As System.Windows.Forms.Label
    Friend WithEvents CHB_riduzione_dinamica_on As System.Windows.Forms.CheckBox
    Friend WithEvents Lbl_riduzione_dinamica As System.Windows.Forms.Label
    Friend WithEvents Lbl_interruzione_ana As System.Windows.Forms.Label

    Friend WithEvents LED_interruzione_ana As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LED_finecorsa_CW As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LED_finecorsa_CCW As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Lbl_finecorsa_CCW As System.Windows.Forms.Label
    Friend WithEvents Lbl_finecorsa_CW As System.Windows.Forms.Label
    Friend WithEvents CHB_overtravel_on As System.Windows.Forms.CheckBox
    Friend WithEvents Lbl_attivazione_overtravel As System.Windows.Forms.Label
    Friend WithEvents GradiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinguaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Lingua1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Lingua2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Lingua3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CelsiusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FahrenheitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PC_run_button As System.Windows.Forms.Button
    Friend WithEvents CHB_security_ing_eme_on As System.Windows.Forms.CheckBox
    Friend WithEvents Lbl_security_ing_eme As System.Windows.Forms.Label
    Friend WithEvents Lbl_traccia1 As System.Windows.Forms.Label
    Friend WithEvents Lbl_v_1 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gradi_2 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gradi_1 As System.Windows.Forms.Label
    Friend WithEvents Lbl_rpm_2 As System.Windows.Forms.Label
    Friend WithEvents Lbl_rpm_1 As System.Windows.Forms.Label
    Friend WithEvents Lbl_a_3 As System.Windows.Forms.Label
    Friend WithEvents Lbl_a_2 As System.Windows.Forms.Label
    Friend WithEvents Lbl_a_1 As System.Windows.Forms.Label
    Friend WithEvents Lbl_V_1000_rpm As System.Windows.Forms.Label
    Friend WithEvents Lbl_ms_1 As System.Windows.Forms.Label
    Friend WithEvents Lbl_us_1 As System.Windows.Forms.Label
    Friend WithEvents Lbl_s_1 As System.Windows.Forms.Label
    Friend WithEvents Lbl_rpm_4 As System.Windows.Forms.Label
    Friend WithEvents Lbl_rpm_3 As System.Windows.Forms.Label
    Friend WithEvents Lbl_perc As System.Windows.Forms.Label
    Friend WithEvents Lbl_v_2 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gradi_3 As System.Windows.Forms.Label
    Friend WithEvents Lbl_kbps As System.Windows.Forms.Label
    Friend WithEvents Lbl_v_3 As System.Windows.Forms.Label
    Friend WithEvents Lbl_mnma_1 As System.Windows.Forms.Label
    Friend WithEvents Lbl_v_4 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gradi_4 As System.Windows.Forms.Label
    Friend WithEvents Lbl_mnma_2 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gradi_5 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gradi_7 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gradi_6 As System.Windows.Forms.Label
    Friend WithEvents CMB_set_pot_1 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lbl_rmp_s_1 As System.Windows.Forms.Label
    Friend WithEvents lbl_rmp_s_2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents BTW_reset_CPU As System.Windows.Forms.Button
    Friend WithEvents CMB_tipo_ptc As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_tipo_ptc As System.Windows.Forms.Label
    Friend WithEvents Lbl_s_2 As System.Windows.Forms.Label
    Friend WithEvents CHB_security_ing_eme_off As System.Windows.Forms.CheckBox
    Friend WithEvents CHB_overtravel_off As System.Windows.Forms.CheckBox
    Friend WithEvents CHB_riduzione_dinamica_off As System.Windows.Forms.CheckBox
    Friend WithEvents CHB_supply_off As System.Windows.Forms.CheckBox
    Friend WithEvents CHB_freno_off As System.Windows.Forms.CheckBox
    Friend WithEvents lbl_off_1 As System.Windows.Forms.Label
    Friend WithEvents Lbl_on_1 As System.Windows.Forms.Label
    Friend WithEvents lbl_rmp_s_3 As System.Windows.Forms.Label
    Friend WithEvents TBR_rampa_eme As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_rampa_eme As System.Windows.Forms.Label
    Friend WithEvents Lbl_gradi_8 As System.Windows.Forms.Label
    Friend WithEvents Lbl_temperatura_motore As System.Windows.Forms.Label
    Friend WithEvents TB_temperatura_motore As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CHB_close_loop_off As System.Windows.Forms.CheckBox
    Friend WithEvents CHB_inversione_direzione_off As System.Windows.Forms.CheckBox
    Friend WithEvents SalvaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileDialog3 As System.Windows.Forms.SaveFileDialog

    Friend WithEvents CHB_controllo_potenza_off As System.Windows.Forms.CheckBox
    Friend WithEvents CHB_controllo_potenza_on As System.Windows.Forms.CheckBox
    Friend WithEvents Lbl_controllo_potenza As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents cmb_funz_uscita_ana As System.Windows.Forms.ComboBox
    Friend WithEvents Lbl_funz_uscita_ana As System.Windows.Forms.Label
    Friend WithEvents CHB_uscita_all_n_h_off As System.Windows.Forms.CheckBox
    Friend WithEvents CHB_uscita_all_n_h_on As System.Windows.Forms.CheckBox
    Friend WithEvents Lbl_uscita_all As System.Windows.Forms.Label
    Friend WithEvents lbl_w_3 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TBR_potenza_erogata As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_gradi_10 As System.Windows.Forms.Label
    Friend WithEvents CMB_distanza_sensori As System.Windows.Forms.ComboBox
    Friend WithEvents Lbl_distanza_sensori As System.Windows.Forms.Label
    Friend WithEvents Lbl_rpm_5 As System.Windows.Forms.Label
    Friend WithEvents TBR_max_spd_indietro As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_max_spd_indietro As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents BT_play_ev As System.Windows.Forms.Button
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Lbl_v_8 As System.Windows.Forms.Label
    Friend WithEvents TBR_pot1_ev_v As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_pot1_ev_v As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lbl_ki_lim_giri As System.Windows.Forms.Label
    Friend WithEvents TB_ki_lim_giri As System.Windows.Forms.TextBox
    Friend WithEvents lbl_kp_lim_giri As System.Windows.Forms.Label
    Friend WithEvents TB_kp_lim_giri As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_kdp As System.Windows.Forms.Label
    Friend WithEvents TBR_kdp As System.Windows.Forms.TextBox
    Friend WithEvents TB_rampa_lenta_ev As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_rampa_lenta_ev As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents CHB_inversione_direzione_ev_off As System.Windows.Forms.CheckBox
    Friend WithEvents CHB_inversione_direzione_ev_on As System.Windows.Forms.CheckBox
    Friend WithEvents Lbl_inversione_direzione_ev As System.Windows.Forms.Label
    Friend WithEvents CHB_inversione_leve_ev_off As System.Windows.Forms.CheckBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents CHB_inversione_leve_ev_on As System.Windows.Forms.CheckBox
    Friend WithEvents Lbl_inversione_leve_ev As System.Windows.Forms.Label
    Friend WithEvents TB_soglia_pendenze As System.Windows.Forms.TextBox
    Friend WithEvents TB_rampa_veloce_ev As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_soglia_c As System.Windows.Forms.Label
    Friend WithEvents Lbl_vmaxl_batteria As System.Windows.Forms.Label
    Friend WithEvents Lbl_rampa_veloce_ev As System.Windows.Forms.Label
    Friend WithEvents TB_vmaxl_batteria As System.Windows.Forms.TextBox
    Friend WithEvents TB_soglia_sup_pot_ev As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_soglia_inferiore_potenziometro As System.Windows.Forms.Label
    Friend WithEvents Lbl_v_7 As System.Windows.Forms.Label
    Friend WithEvents TB_soglia_inf_pot_ev As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_soglia_superiore_potenziometro As System.Windows.Forms.Label
    Friend WithEvents Lbl_corrente_braking_H As System.Windows.Forms.Label
    Friend WithEvents TB_corrente_braking_H As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_a_4 As System.Windows.Forms.Label
    Friend WithEvents Lbl_v_6 As System.Windows.Forms.Label

    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents OvalShape1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LineShape10 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape9 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape8 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape7 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape6 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents OvalShape2 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents TB_poli_motore As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_potenza_frenata_max_ev As System.Windows.Forms.Label
    Friend WithEvents TB_potenza_frenata_max_ev As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_potenza_max_ev As System.Windows.Forms.Label
    Friend WithEvents TB_potenza_max_ev As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Lbl_vmaxh_batteria As System.Windows.Forms.Label
    Friend WithEvents TB_vmaxh_batteria As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents LED_stallo As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Lbl_stallo As System.Windows.Forms.Label
    Friend WithEvents Lingua4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Lingua5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Lbl_taratura_sincos As System.Windows.Forms.Label
    Friend WithEvents BTW_taratura_sincos As System.Windows.Forms.Button
    Friend WithEvents TBR_seno As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_seno As System.Windows.Forms.Label
    Friend WithEvents TBR_coseno As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_coseno As System.Windows.Forms.Label
    Friend WithEvents lbl_minimo_sen As System.Windows.Forms.Label
    Friend WithEvents lbl_massimo_sen As System.Windows.Forms.Label
    Friend WithEvents TBR_min_sen As System.Windows.Forms.TextBox
    Friend WithEvents TBR_max_sen As System.Windows.Forms.TextBox
    Friend WithEvents lbl_minimo_cos As System.Windows.Forms.Label
    Friend WithEvents Lbl_massimo_cos As System.Windows.Forms.Label
    Friend WithEvents TBR_min_cos As System.Windows.Forms.TextBox
    Friend WithEvents TBR_max_cos As System.Windows.Forms.TextBox
    Friend WithEvents CHB_produttore_dralaza As System.Windows.Forms.CheckBox
    Friend WithEvents Lbl_motore_dralaza As System.Windows.Forms.Label
    Friend WithEvents LBL_overv_run As System.Windows.Forms.Label
    Friend WithEvents LED_underv_run As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LBL_corrente_alternativa As System.Windows.Forms.Label
    Friend WithEvents TB_corrente_alternativa As System.Windows.Forms.TextBox
    Friend WithEvents LBL_a_12 As System.Windows.Forms.Label

End Class
