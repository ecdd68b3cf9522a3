' Declares the state behind the Form1 window: controls reached through Friend WithEvents fields,
' one SerialPort, three Windows Forms timers, a chart, and a long list of private fields for live
' readings, trace buffers, file handles and configuration values. The configuration values come in
' groups by prefix (val_, read_ and old_), and a group does not always share the type of a
' neighbouring group, so moving a value between them is a numeric conversion. The only Public
' fields are Shared, so each has one copy per process, reached as Form1.name. Every array field is
' Nothing until allocated, and the many Byte and unsigned fields limit what values they can hold.
Imports System.IO.Ports
Imports System.IO


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Components added to this IContainer are disposed together when it is disposed, so anything
    ''' placed in it needs no separate Dispose call.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' TextBox.Text is a String, so storing a TBR_ box's value in one of the numeric fields below
    ''' needs a conversion such as CUInt or CDbl, which throws InvalidCastException when the text is
    ''' not a number.
    ''' </summary>
    Friend WithEvents TBR_banda_morta As System.Windows.Forms.TextBox
    Friend WithEvents TBR_vel_lenta As System.Windows.Forms.TextBox
    Friend WithEvents TBR_rit_inseg As System.Windows.Forms.TextBox
    Friend WithEvents TBR_max_spd As System.Windows.Forms.TextBox
    Friend WithEvents TBR_rampa_dw As System.Windows.Forms.TextBox
    Friend WithEvents TBR_adr_can As System.Windows.Forms.TextBox
    Friend WithEvents TBR_rid_freno As System.Windows.Forms.TextBox
    Friend WithEvents TBR_kip As System.Windows.Forms.TextBox
    Friend WithEvents TBR_kpp As System.Windows.Forms.TextBox
    Friend WithEvents TBR_anticipi As System.Windows.Forms.TextBox
    Friend WithEvents TBR_rampa_up As System.Windows.Forms.TextBox
    Friend WithEvents TBR_corrente As System.Windows.Forms.TextBox
    Friend WithEvents TBR_kiv As System.Windows.Forms.TextBox
    Friend WithEvents TBR_kpv As System.Windows.Forms.TextBox
    Friend WithEvents TBR_kpi As System.Windows.Forms.TextBox
    Friend WithEvents TBR_kii As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_temp_pcb As System.Windows.Forms.Label
    Friend WithEvents TB_temp_PCB As System.Windows.Forms.TextBox
    ''' <summary>
    ''' OvalShape comes from the PowerPacks library rather than Windows Forms; it is drawn only
    ''' while it sits in a ShapeContainer, and its colour is set through properties such as
    ''' FillColor rather than through text.
    ''' </summary>
    Friend WithEvents LED_in_8 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LED_in_7 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LED_in_6 As Microsoft.VisualBasic.PowerPacks.OvalShape
    ''' <summary>
    ''' SerialPort raises DataReceived on a thread-pool thread, not the UI thread, so a handler for
    ''' this WithEvents field must marshal through Invoke or BeginInvoke before it touches any
    ''' control declared here.
    ''' </summary>
    Friend WithEvents SerialPort2 As System.IO.Ports.SerialPort
    ''' <summary>
    ''' Windows Forms timers raise Tick on the UI thread through the message loop, so a Tick handler
    ''' may touch controls directly, but the tick runs late whenever the UI thread is busy.
    ''' </summary>
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Lbl_vdiretta As System.Windows.Forms.Label
    Friend WithEvents TB_vdiretta As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_vq As System.Windows.Forms.Label
    Friend WithEvents TB_vq As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_quadratura As System.Windows.Forms.Label
    Friend WithEvents TB_iquadratura As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_idiretta As System.Windows.Forms.Label
    Friend WithEvents TB_idiretta As System.Windows.Forms.TextBox
    Friend WithEvents TBR_costante_coppia As System.Windows.Forms.TextBox
    Friend WithEvents LBL_costante_coppia As System.Windows.Forms.Label
    Friend WithEvents LBL_in_ana_2 As System.Windows.Forms.Label
    Friend WithEvents TB_in_ana_2 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_numseriale As System.Windows.Forms.Label
    Friend WithEvents TB_numseriale As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_codcliente As System.Windows.Forms.Label
    Friend WithEvents TB_codcliente As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_status_word As System.Windows.Forms.Label
    Friend WithEvents TB_status_word As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_ctrl_word As System.Windows.Forms.Label
    Friend WithEvents TB_control_word As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_can_op_mode As System.Windows.Forms.Label
    Friend WithEvents TB_can_op_mode As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_stato_canopen As System.Windows.Forms.Label
    Friend WithEvents TB_stato_canopen As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_modello As System.Windows.Forms.Label
    Friend WithEvents TB_modello As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_versione As System.Windows.Forms.Label
    Friend WithEvents TB_versione As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_uscita_ana As System.Windows.Forms.Label
    Friend WithEvents TB_uscita_analogica As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Assigning a new Image to one of these PictureBoxes does not dispose the previous image; that
    ''' is left to whatever code created it.
    ''' </summary>
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents ConnettiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Lbl_scala_x As System.Windows.Forms.Label
    ''' <summary>
    ''' ComboBox.SelectedIndex is -1 when nothing is selected, so reading Items(SelectedIndex) from
    ''' this or any other combo box here without that check throws.
    ''' </summary>
    Friend WithEvents CMB_scala_x As System.Windows.Forms.ComboBox
    Friend WithEvents Lbl_stato_motore As System.Windows.Forms.Label
    Friend WithEvents TB_stato_motore As System.Windows.Forms.TextBox
    Friend WithEvents CMB_traccia4 As System.Windows.Forms.ComboBox
    Friend WithEvents CaricaImpostazioniOscilloscopioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' ShowDialog returns DialogResult.OK only when the user picked a file, so FileName should be
    ''' read only after that result.
    ''' </summary>
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents BT_calcola As System.Windows.Forms.Button
    Friend WithEvents Lbl_s_3 As System.Windows.Forms.Label
    Friend WithEvents TB_costante_RL As System.Windows.Forms.TextBox
    Friend WithEvents BT_autotuning As System.Windows.Forms.Button
    Friend WithEvents lbl_kpi_cons As System.Windows.Forms.Label
    Friend WithEvents lbl_kii_cons As System.Windows.Forms.Label
    Friend WithEvents TB_kii_cons As System.Windows.Forms.TextBox
    Friend WithEvents TB_kpi_cons As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_costante_RL As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CHB_mnm As System.Windows.Forms.CheckBox
    Friend WithEvents CHB_a As System.Windows.Forms.CheckBox
    Friend WithEvents Lbl_poli_autot As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Lbl_corrente_autot As System.Windows.Forms.Label
    Friend WithEvents TB_corrente_autot As System.Windows.Forms.TextBox
    Friend WithEvents BTW_run_autot As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown.Value is Decimal and TrackBar.Value is Integer, so moving a value between
    ''' NUD_vel_autot and TrackBar_vel_autot needs a conversion, and setting either outside its
    ''' Minimum and Maximum throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents NUD_vel_autot As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBar_vel_autot As System.Windows.Forms.TrackBar
    Friend WithEvents Lbl_offset_autot As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TBR_offset_autot As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_corrente_max_autot As System.Windows.Forms.Label
    Friend WithEvents TBR_corrente_max_autot As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TB_pos_mecc_autot As System.Windows.Forms.TextBox
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents lbl_stato_freno_autot As System.Windows.Forms.Label
    Friend WithEvents lbl_resolver_autot As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LED_stato_freno_autot As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LED_resolver_autot As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents TB_poli_autot As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Setting ProgressBar.Value outside Minimum to Maximum throws ArgumentOutOfRangeException, so
    ''' a computed progress value must be clamped first.
    ''' </summary>
    Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents Lbl_henry As System.Windows.Forms.Label
    Friend WithEvents TB_induttanza_avv As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_induttanza_avv As System.Windows.Forms.Label
    Friend WithEvents Lbl_ohm As System.Windows.Forms.Label
    Friend WithEvents TB_resistenza_avv As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_resistenza_avv As System.Windows.Forms.Label
    Friend WithEvents BT_reset_alm As System.Windows.Forms.Button
    Friend WithEvents TB_k_autot As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_k_autot As System.Windows.Forms.Label
    Friend WithEvents TB_attenuazione_pwm As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_attenuazione_pwm As System.Windows.Forms.Label
    Friend WithEvents Lbl_hz As System.Windows.Forms.Label
    Friend WithEvents TB_frequenza_taglio As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_frequenza_taglio As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lbl_gradi_9 As System.Windows.Forms.Label
    Friend WithEvents Tbr_temp_max_motore As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_temp_max_motore As System.Windows.Forms.Label
    Friend WithEvents TBR_offset As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog3 As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' Check boxes do not exclude one another the way radio buttons do, so keeping only one box of
    ''' each _off/_on pair checked falls to the code that sets them.
    ''' </summary>
    Friend WithEvents CHB_inversione_feedb_off As System.Windows.Forms.CheckBox
    Friend WithEvents CHB_inversione_feedb_on As System.Windows.Forms.CheckBox
    Friend WithEvents Lbl_inversione_feedb As System.Windows.Forms.Label
    Friend WithEvents Lbl_impulsi_giro As System.Windows.Forms.Label
    Friend WithEvents TBR_risoluzione_encoder As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_risoluzione_encoder As System.Windows.Forms.Label
    Friend WithEvents CMB_risol_enc_emu As System.Windows.Forms.ComboBox
    Friend WithEvents Lbl_risol_enc_emul As System.Windows.Forms.Label
    Friend WithEvents Lbl_impulsi_giro_2 As System.Windows.Forms.Label
    Friend WithEvents CHB_inv_enc_off As System.Windows.Forms.CheckBox
    Friend WithEvents CHB_inv_enc_on As System.Windows.Forms.CheckBox
    Friend WithEvents Lbl_inv_enc As System.Windows.Forms.Label
    Friend WithEvents TBR_riduttore_meccanico As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_riduttore_meccanico As System.Windows.Forms.Label
    Friend WithEvents Lbl_perc_4 As System.Windows.Forms.Label
    Friend WithEvents lbl_v_5 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Lbl_a_6 As System.Windows.Forms.Label
    Friend WithEvents TB_torque_demand As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_torque_demand As System.Windows.Forms.Label
    ''' <summary>
    ''' Chart2 lives in System.Windows.Forms.DataVisualization.Charting, so the project must
    ''' reference that assembly; its series are reached by name or index through Chart2.Series.
    ''' </summary>
    Friend WithEvents Chart2 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    ''' <summary>
    ''' A NumericUpDown's Maximum is not tied to another box's value, so nothing in these two
    ''' controls stops NUD_min_2 from being set above NUD_max_2.
    ''' </summary>
    Friend WithEvents NUD_min_2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_max_2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents BT_pause_ev As System.Windows.Forms.Button
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Lbl_safety As System.Windows.Forms.Label
    Friend WithEvents LED_safety As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents CMB_alimentaz_pot As System.Windows.Forms.ComboBox
    Friend WithEvents Lbl_alimentaz_pot As System.Windows.Forms.Label
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Lbl_timeout_comm As System.Windows.Forms.Label
    Friend WithEvents LED_timeout As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TB_RPDO2_trasm_type As System.Windows.Forms.TextBox
    Friend WithEvents LBL_RPDO2_trasm_type As System.Windows.Forms.Label
    Friend WithEvents TB_TPDO2_trasm_type As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_TPDO2_trasm_type As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents CHB_CAN_size_indicator_off As System.Windows.Forms.CheckBox
    Friend WithEvents CHB_CAN_size_indicator_on As System.Windows.Forms.CheckBox
    Friend WithEvents Lbl_CAN_size_indicator As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents CMB_tipo_sterz As System.Windows.Forms.ComboBox
    Friend WithEvents Lbl_tipo_sterz As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TB_centro As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents lbl_punti_adc As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents TB_mot_int As System.Windows.Forms.TextBox
    Friend WithEvents TB_mot_est As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_mot_est As System.Windows.Forms.Label
    Friend WithEvents Lbl_mot_int As System.Windows.Forms.Label
    Friend WithEvents Lbl_angolo_curvatura As System.Windows.Forms.Label
    Friend WithEvents TBR_angolo_curvatura As System.Windows.Forms.TextBox
    Friend WithEvents CMB_posizione As System.Windows.Forms.ComboBox
    Friend WithEvents Lbl_posizione As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents BT_sinistra As System.Windows.Forms.Button
    Friend WithEvents TB_sinistra As System.Windows.Forms.TextBox
    Friend WithEvents TBR_sinistra As System.Windows.Forms.TextBox
    Friend WithEvents BT_destra As System.Windows.Forms.Button
    Friend WithEvents TB_destra As System.Windows.Forms.TextBox
    Friend WithEvents TBR_destra As System.Windows.Forms.TextBox
    Friend WithEvents BT_diritto As System.Windows.Forms.Button
    Friend WithEvents TBR_diritto As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents TB_carreggiata As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_carreggiata As System.Windows.Forms.Label
    Friend WithEvents Lbl_passo As System.Windows.Forms.Label
    Friend WithEvents TB_passo As System.Windows.Forms.TextBox
    Friend WithEvents CHB_produttore_metalrota As System.Windows.Forms.CheckBox
    Friend WithEvents Lbl_motore_metalrota As System.Windows.Forms.Label

    ''' <summary>
    ''' As Integer applies to both names, so CW and CH are each Integer, the same type as
    ''' ClientSize.Width and Height, and they need no conversion from those.
    ''' </summary>
    Dim CW, CH As Integer                 ' Valori che contengono le dimensioni usate per disegnare la mia schermata grafica (TAB 2)
    ''' <summary>
    ''' The Graphics passed in PaintEventArgs is valid only during that Paint call, and one from
    ''' CreateGraphics must be disposed, so a Graphics kept in this field must not be used after its
    ''' source has ended.
    ''' </summary>
    Dim gr As Graphics                    'sul tab 2 viene modificato e redesignata ogni parte del disegno utilizzando queste variabili Form_Paint e Form_Resize

    'Variabili per comunicazione

    Dim poli_motore As UInteger
    ''' <summary>
    ''' All seven names are Integer because As covers the whole list; they are signed 32-bit, so
    ''' negative values fit.
    ''' </summary>
    Dim vel_motore, velocita_motore, setpoint_velocita, i_diretta, i_quadratura, v_diretta, v_quadratura As Integer
    ''' <summary>
    ''' Double, unlike the Integer readings around it, so pos_resolver can hold a fractional value.
    ''' </summary>
    Dim pos_resolver As Double
    Dim setp_vel, vcoppia, corrente_motore As Integer
    ''' <summary>
    ''' Byte holds 0 to 255; a value outside that range cannot be stored and throws
    ''' OverflowException on conversion.
    ''' </summary>
    Dim stato_drive As Byte
    ''' <summary>
    ''' Each Byte carries eight bits, so a single bit is read with a mask, for example (digital_i
    ''' And 4) &lt;&gt; 0 for bit 2.
    ''' </summary>
    Dim digital_i, digital_o As Byte
    ''' <summary>
    ''' ULong is unsigned 64-bit, with room for 64 bit flags; a mask for a high bit must be a ULong,
    ''' such as 1UL &lt;&lt; 40, because 1 &lt;&lt; 40 on an Integer shifts by 40 Mod 32 = 8 and
    ''' gives 256.
    ''' </summary>
    Dim allarm_drive As ULong

    ' Array Tracce
    ' ============

    Dim traccia_1() As Integer
    Dim traccia_2() As Integer
    Dim traccia_3() As Integer
    Dim traccia_4() As Integer

    ''' <summary>
    ''' These are separate array fields from traccia_1 to traccia_4, so unless one is assigned the
    ''' other's reference, writes to one set leave the other unchanged.
    ''' </summary>
    Dim traccia_1_ev() As Integer
    Dim traccia_2_ev() As Integer
    Dim traccia_3_ev() As Integer
    Dim traccia_4_ev() As Integer

    ''' <summary>
    ''' Long elements reach about 9.2e18, so a sum of Integer samples fits here, for example
    ''' 1,000,000 samples of 2,147,483,647 total about 2.1e15.
    ''' </summary>
    Dim appoggio_traccia_1() As Long
    Dim appoggio_traccia_2() As Long
    Dim appoggio_traccia_3() As Long
    Dim appoggio_traccia_4() As Long

    ' Variabili array tracce
    ' ======================

    Dim last_min_val As Integer
    Dim last_max_val As Integer

    ''' <summary>
    ''' Being Shared, this one flag is seen by every Form1 instance and by any code that writes
    ''' Form1.play_attivo; it starts at 0.
    ''' </summary>
    Public Shared play_attivo As Byte
    Public Shared play_attivo_ev As Byte

    ''' <summary>
    ''' UInteger cannot go negative: with VB's default integer checks, subtracting 1 from 0 throws
    ''' OverflowException, so any step backward must test for zero first.
    ''' </summary>
    Dim ArrayPointer As UInteger
    Dim ArrayPointer_ev As UInteger
    Dim appoggioArrayPointer As UInteger
    ''' <summary>
    ''' As a Byte this counter stops at 255; adding 1 at 255 throws OverflowException with integer
    ''' checks on, so the count must be reset or capped before that.
    ''' </summary>
    Dim counter_timeout As Byte

    Dim valore_minimo_y, valore_massimo_y As Integer

    Dim indirizzo_can As UInteger
    Dim baud_can As UInteger
    Dim modalita_operativa As UInteger

    Dim scheduler_send_param As Byte

    ''' <summary>
    ''' Byte is unsigned, so these three temperatures hold 0 to 255 and cannot represent a reading
    ''' below zero.
    ''' </summary>
    Dim temperatura_dissipatore As Byte
    Dim temperatura_drive As Byte
    Dim temperatura_motore As Byte

    Dim v_bus As UInteger
    ''' <summary>
    ''' Dividing v_bus with / gives a Double even for two integer operands, while \ truncates: 487 /
    ''' 10 = 48.7 but 487 \ 10 = 48.
    ''' </summary>
    Dim fl_vbus As Double
    ''' <summary>
    ''' Both are UShort, 16 bits each, 0 to 65535; a bit is tested with a mask such as (status_word
    ''' And &amp;H8US) &lt;&gt; 0.
    ''' </summary>
    Dim control_word, status_word As UShort
    Dim cont_encoder As Integer

    ''' <summary>
    ''' Short is signed 16-bit, so converting an unsigned value above 32767 into device_ID throws
    ''' OverflowException.
    ''' </summary>
    Dim device_ID As Short
    ''' <summary>
    ''' Char holds one UTF-16 character, not a number; AscW and ChrW convert between the two, and
    ''' AscW("3"c) returns 51, not 3.
    ''' </summary>
    Dim ver_firmware As Char
    Dim rel_firmware As Char

    ''' <summary>
    ''' Two separate UInteger fields; if they are combined into one number, they need widening to
    ''' ULong first, since UInteger arithmetic overflows above 4,294,967,295.
    ''' </summary>
    Dim tmp_num_seriale_l As UInteger
    Dim tmp_num_seriale_h As UInteger

    ''' <summary>
    ''' Typed as Object, so every member used on Document is bound at run time, and a misspelled
    ''' member fails only when reached, with MissingMemberException.
    ''' </summary>
    Dim Document As Object
    Dim save_nomefile As String
    Dim estensione As String

    ''' <summary>
    ''' StreamWriter buffers its output; text reaches the file only on Flush, Close or Dispose, so a
    ''' writer left open when the form closes can lose its last lines.
    ''' </summary>
    Dim sw As System.IO.StreamWriter

    Dim record_act As Byte

    Public Shared gia_attivati As Byte

    Dim status_relay As UInteger

    Dim send_val_banda_m As UInteger
    Dim send_val_banda_m_coppia As UInteger

    ''' <summary>
    ''' Shared Strings start as Nothing, so calling a member such as Length on lingua or the paths
    ''' below before they are assigned throws NullReferenceException.
    ''' </summary>
    Public Shared lingua As String

    Public Shared fullPath As String
    Public Shared fullPathut As String
    Public Shared connesso As Byte

    Dim caricamento_completo As Short
    Dim val_pot_opmode As Integer
    Dim prima_volta As Integer
    Dim ingresso_analogico_2 As Double
    Dim x_val As Byte
    Dim incrementa_array_pointer As Byte
    Dim media_traccia As Long
    ''' <summary>
    ''' Being Public Shared, this single counter is common to every instance and every user of
    ''' Form1.i, so two timers counting with it would change each other's count.
    ''' </summary>
    Public Shared i As Integer   ' Contatore utilizzato se si è usata una timer a 10 ms o simile
    Dim salva_index_t1, salva_index_t2, salva_index_t3, salva_index_t4 As Short
    ''' <summary>
    ''' Long, wider than the Integer cont_encoder, so a running total kept here can pass
    ''' 2,147,483,647 without overflow.
    ''' </summary>
    Dim app_cont_encoder1 As Long
    Dim app_cont_encoder As Long
    Dim primo_enabled_tab_0, primo_enabled_tab_1, primo_enabled_tab_2 As Byte
    Dim flag_invia_pot As Byte

    Dim gradi_celsius As Byte
    ''' <summary>
    ''' Nothing until allocated; a Byte array is the form that SerialPort.Write(buffer, offset,
    ''' count) takes for raw bytes.
    ''' </summary>
    Dim download_value() As Byte

    Dim tab_pannello As Byte

    ' Variabili EV

    Dim app As Double
    Dim val_soglia_pendenze As UInteger
    Dim val_rampa_veloce_ev As Double
    Dim val_rampa_lenta_ev As Double
    Dim val_riduttore As Double
    ''' <summary>
    ''' The val_ gains and ramps declared as UInteger round a fractional value assigned from a
    ''' Double by banker's rounding, so 2.5 becomes 2 and 3.5 becomes 4, and a negative value throws
    ''' OverflowException.
    ''' </summary>
    Dim val_kiv As UInteger
    Dim val_kpv As UInteger

    Dim val_soglia_sup_pot_ev As Double
    Dim val_soglia_inf_pot_ev As Double
    Dim val_kev As UInteger

    Dim val_kpp As UInteger
    Dim val_kip As UInteger
    Dim val_kdp As UInteger
    Dim val_kdi As UInteger

    Dim val_rampa_up As UInteger
    Dim val_rampa_eme As UInteger
    Dim val_rampa_dw As UInteger

    Dim val_temp_max As UInteger
    Dim val_risoluzione As UInteger
    Dim val_temp_max_motore As UInteger

    Dim config As String
    Dim val_banda_m As UInteger

    Dim val_mot_maxspd As UInteger
    Dim val_mot_maxspd_indietro As UInteger
    Dim val_mot_spd_lenta As UInteger

    Dim rit_inseguimento As UInteger
    Dim val_kpi As UInteger
    Dim val_kii As UInteger

    Dim val_offset As Double
    Dim val_anticipi As UInteger

    Dim val_corrente_motore As UInteger
    Dim val_corrente_motore_autot As UInteger
    Dim val_corrente_motore_s2 As UInteger    'Corrente motore speciale partenza salita
    Dim val_tempo_corrente_s2 As UInteger    'Corrente motore speciale partenza salita

    Dim val_riduttore_dw As UInteger
    Dim val_vmaxl_batteria As Double
    Dim val_vmaxh_batteria As Double
    Dim val_potenza As UInteger
    ''' <summary>
    ''' UShort, so unlike the UInteger fields around it, this holds at most 65535.
    ''' </summary>
    Dim val_booster As UShort
    Dim val_costante_coppia_ev As Double
    Dim ret_ch_poli As Byte

    Dim val_phase_Zero As Double
    Dim val_phase_offset As Double
    Dim val_ke As Double

    Dim val_durata_camp As UInteger
    Dim val_periodo_camp As UInteger

    Dim val_uscita_ana As Double
    Dim val_costante_coppia As Double
    Dim val_risol_enc_emu As UInteger

    Dim val_kp_lim_giri As Double
    Dim val_ki_lim_giri As Double

    ''' <summary>
    ''' Unsigned 32-bit, and the matching old_TB_ fields further down are also UInteger, so
    ''' comparing the two needs no conversion.
    ''' </summary>
    Dim val_TPDO2_trasm_type As UInteger
    Dim val_RPDO2_trasm_type As UInteger

    ''' <summary>
    ''' Double like val_kp_lim_giri and val_ki_lim_giri, so a comparison needs no conversion, though
    ''' exact equality between Doubles can fail: 0.1 + 0.2 is not exactly 0.3.
    ''' </summary>
    Dim old_TB_kp_lim_giri As Double
    Dim old_TB_ki_lim_giri As Double

    ' Fine Variabili EV

    ' Variabili da ricevere dopo play

    Dim potenza_max_ev As UShort
    Dim potenza_frenata_max_ev As UShort
    Dim old_tb_potenza_max_ev As UShort
    Dim old_tb_potenza_frenata_max_ev As UShort
    Dim flag_tab As Byte
    Dim invia_ok_tab_2 As Byte
    Dim invia_ok_tab_1 As Byte
    Dim invia_ok_tab_3 As Byte
    Dim invia_ok_tab_4 As Byte
    Dim invia_ok_tab_5 As Byte
    Dim load_form As Byte

    ''' <summary>
    ''' The read_ group repeats many val_ names but not always their types: read_offset is Double
    ''' like val_offset, while read_baud_can is a String and baud_can a UInteger.
    ''' </summary>
    Dim read_kpv As UInteger
    Dim read_kpp As UInteger
    Dim read_kpi As UInteger
    Dim read_kiv As UInteger
    Dim read_kip As UInteger
    Dim read_kii As UInteger
    Dim read_ki_ev As UInteger
    Dim read_kev As UInteger

    Dim read_rampa_dw As UInteger
    Dim read_rampa_up As UInteger
    Dim read_rampa_eme As UInteger

    Dim read_tempo_corrente_max As UInteger
    Dim read_offset As Double
    Dim read_corrente_max As UInteger
    Dim read_corrente As UInteger
    Dim read_anticipi As UInteger
    Dim read_vel_lenta As UInteger
    Dim read_set_pot As String
    Dim read_rid_freno As UInteger
    Dim read_poli As UInteger
    Dim read_giri_mot_max As UInteger
    Dim read_luce_freni As UInteger
    Dim read_banda_morta As UInteger
    Dim read_temp_max As UInteger
    Dim read_temp_max_motore As UInteger
    Dim read_ritardo_inseg As UInteger
    Dim read_phase_zero As Double
    Dim read_phase_offset As Double
    Dim read_periodo_campionamento As UInteger
    Dim read_Ke As Double
    Dim read_durata_campionamento As UInteger
    Dim read_costante_coppia As Double
    Dim read_config As String
    Dim read_can_adr As UInteger
    Dim read_baud_can As String
    ''' <summary>
    ''' CheckState has three values, Unchecked = 0, Checked = 1 and Indeterminate = 2, so a stored
    ''' flag is not a plain Boolean; the array is Nothing until allocated.
    ''' </summary>
    Dim read_flag() As CheckState

    Dim read_rampa_veloce As Double
    Dim read_rampa_lenta As Double
    Dim read_corrente_braking As UInteger

    Dim read_vmaxh As Double
    Dim read_corrente_braking_l As UInteger

    Dim read_soglia_pendenze As UInteger
    Dim read_soglia_sup_pote As Double
    Dim read_max_vel_indietro As UInteger
    Dim val_tipo_ptc As Integer
    Dim val_funzione_uscita_ana As Integer
    Dim val_alimentaz_pot As Integer

    Dim read_tipo_ptc As Integer
    Dim read_funzione_uscita_ana As Integer
    Dim read_alimentazione_pot As Integer
    Dim read_ingresso_analogico_2 As Integer


    Dim read_risoluzione As UInteger
    Dim read_riduzione As Double
    Dim read_risol_enc_emu As UInteger
    Dim read_soglia_inf_pote As Double

    Dim read_kp_limitatore_giri As Double
    ''' <summary>
    ''' UInteger while read_kp_limitatore_giri beside it is Double, so a fractional value stored
    ''' here is rounded to a whole number, for example 0.5 becomes 0.
    ''' </summary>
    Dim read_ki_limitatore_giri As UInteger
    Dim read_kd_anello_pos As UInteger

    Dim flag_aa As Integer


    Public Shared apri_pass As Byte

    ''' <summary>
    ''' Despite the _text suffix, these old_ fields are numeric; storing a TextBox's Text in one
    ''' needs a conversion, which throws InvalidCastException for text that is not a number.
    ''' </summary>
    Dim old_tb_soglia_sup_pot_EV_text As Double
    Dim old_tb_soglia_inf_pot_ev_text As Double

    Dim old_tbr_soglia_pendenze_text As UInteger
    Dim old_TB_max_spd_indietro_text As UInteger
    ''' <summary>
    ''' These three are Byte, so storing a value above 255 throws OverflowException, whereas
    ''' read_can_adr is UInteger and holds wider values.
    ''' </summary>
    Dim old_tbr_adr_can_text As Byte
    Dim old_tbr_anticipi_text As Byte
    Dim old_tbr_banda_morta_text As Byte
    Dim old_cmb_baud_can_text As String
    Dim old_tbr_corrente_text As UInteger
    Dim old_tbr_corrente_max_autot_text As UInteger
    Dim old_tbr_corrente_max_text As UInteger
    Dim old_tbr_vel_lenta_text As UInteger
    Dim old_tb_uscita_analogica_text As Double
    Dim old_tbr_tempo_corrente_max_text As UInteger
    ''' <summary>
    ''' Byte here while read_temp_max is UInteger, so copying a read value above 255 into this field
    ''' overflows.
    ''' </summary>
    Dim old_tbr_temp_max_drive_text As Byte
    Dim old_tbr_temp_max_motore_text As UInteger
    Dim old_tbr_rit_inseg_text As Byte
    Dim old_tbr_rid_freno_text As Byte
    Dim old_tbr_rampa_up_text As UInteger
    Dim old_tbr_rampa_dw_text As UInteger
    Dim old_tbr_rampa_eme_text As UInteger
    Dim old_tbr_risoluzione_text As UInteger
    Dim old_tbr_riduttore_text As UInteger
    Dim old_tbr_phase_zero_text As Double
    Dim old_tbr_phase_offset_text As Double
    ''' <summary>
    ''' Byte while read_periodo_campionamento is UInteger, so the same 255 limit applies when a read
    ''' value is copied here.
    ''' </summary>
    Dim old_tbr_periodo_campionamento_text As Byte
    Dim old_tbr_offset_text As Double
    Dim old_tbr_offset_autot_text As Double
    Dim old_tbr_max_spd_text As UInteger

    Dim old_tbr_kpv_text As UInteger
    Dim old_tbr_kpp_text As UInteger
    Dim old_tbr_kdp_text As UInteger
    Dim old_tbr_kpi_text As UInteger
    Dim old_tbr_kiv_text As UInteger
    Dim old_tbr_kip_text As UInteger
    Dim old_tbr_kii_text As UInteger
    Dim old_tbr_kdi_text As UInteger
    Dim old_tbr_ki_ev_text As UInteger
    Dim old_tbr_kev_text As UInteger
    Dim old_tbr_ke_text As Double
    Dim old_tbr_costante_coppia_text As Double
    Dim old_tbr_durata_campionamento_text As UInteger

    ''' <summary>
    ''' These hold combo box text as Strings, so comparisons are textual and, under the default
    ''' Option Compare Binary, case-sensitive; old_cmb_risol_enc_emul below is a UInteger instead.
    ''' </summary>
    Dim old_cmb_set_pot_text As String
    Dim old_cmb_tipo_ptc_text As String
    Dim old_cmb_poli_text As String
    Dim old_cmb_poli_autot_text As String
    Dim old_cmb_config_text As String
    Dim old_cmb_master_text As String
    Dim old_cmb_reazione_sovrat_text As String
    Dim old_cmb_funz_uscita_ana_text As String
    Dim old_cmb_alimentaz_pot_text As String
    Dim old_cmb_risol_enc_emul As UInteger

    Dim old_tbr_potenza_disp_text As UInteger
    ''' <summary>
    ''' UInteger here though val_vmaxl_batteria and val_vmaxh_batteria are Double, so a fractional
    ''' value saved into these is rounded, for example 12.5 becomes 12.
    ''' </summary>
    Dim old_tbr_vmaxl_batteria_text As UInteger
    Dim old_tbr_vmaxh_batteria_text As UInteger
    Dim old_max_spd_indietro As UInteger
    Dim old_tbr_booster As UInteger
    Dim old_tbr_rampa_veloce_ev_text As Double
    Dim old_tbr_rampa_lenta_ev_text As Double
    Dim old_tbr_cost_coppia_EV_text As Double

    Dim old_cmb_tipo_sterz_text As String
    Dim old_cmb_posizione_text As String
    Dim old_TB_TPDO2_trasm_type As UInteger
    Dim old_TB_RPDO2_trasm_type As UInteger

    Dim prova_t As Integer

    Dim coppia_fast As Integer

    Dim torque_demand As Integer

    Dim conf_adpot As Byte
    ''' <summary>
    ''' Byte, although the other old_cmb_ fields are mostly Strings, so it compares numerically and
    ''' holds at most 255.
    ''' </summary>
    Dim old_cmb_distanza_sensori_text As Byte
    Dim val_distanza_sensori As Byte

    Dim read_distanza_sensori As Byte
    Dim posizione As Byte
    Dim tipo_sterz As Byte
    Dim posizione_w As String

    Dim val_passo As UInteger
    Dim val_carreggiata As UInteger
    Dim val_dist_ruote_ant As UInteger
    Dim old_tbr_passo_text As UInteger
    Dim old_tbr_carreggiata_text As UInteger
    Dim old_tbr_dist_ruote_ant_text As UInteger

    Dim rotateCubeAngle As Integer   ' Variabili relative alla disegnazione automobile tab1
    Dim formCenter As Integer
    ''' <summary>
    ''' UInteger holds only 0 and up; a negative result such as 10 - 20 throws OverflowException
    ''' when stored here, so stepping the angle down needs a wrap or a check.
    ''' </summary>
    Dim angle As UInteger

    Dim tipo_sterz_w As String
    ''' <summary>
    ''' UShort while old_tbr_corrente_braking_text below is UInteger, so copying a stored old value
    ''' above 65535 back into this field overflows.
    ''' </summary>
    Dim val_corrente_braking_h As UShort
    Dim old_tbr_corrente_braking_text As UInteger


    Dim tab_visitato As UInteger
    Dim flag_sin_cos As Byte
    Dim old_CMB_sorg_corr_alter_text As String
    Dim old_TB_corrente_alternativa_text As UInteger
    Dim val_corrente_alternativa As UInteger
    Dim val_sorg_corr_alter As UInteger
    Dim val_tmp As UInteger
    ''' <summary>
    ''' val_tmps is Integer, the signed counterpart of the UInteger val_tmp, so it can hold negative
    ''' intermediate results.
    ''' </summary>
    Dim val_tmps As Integer
    Dim flag_coppia As Byte

    ' Fine variabili da ricevere dopo play

    ' Fine variabili ricevute da play

    Dim val_kpi_u As UInteger

    Dim nickname As String
    Public Shared stop_ricezione As Integer

    ''' <summary>
    ''' Short is signed 16-bit, so it can hold negative values as well as values up to 32767.
    ''' </summary>
    Dim modes_of_operation_display As Short
    Dim numero_interno As Byte
    Dim tipo_ing_ana As Short

    ' Variabili per upload lista protomania da file esterno

    Dim open_nomefile3 As String
    ''' <summary>
    ''' StreamReader needs no namespace here because of Imports System.IO; the reader holds the file
    ''' open until Close or Dispose, and ReadLine returns Nothing at end of file.
    ''' </summary>
    Dim sr3 As StreamReader
    ''' <summary>
    ''' Each String array is Nothing until assigned; String.Split, for instance, returns one element
    ''' more than the number of separators found, so "a;b;c".Split(";"c) gives three.
    ''' </summary>
    Dim dev_id_arr() As String
    Dim potenza() As String
    Dim serie() As String
    Dim tipo_feedback() As String
    Dim tensionemax() As String
    Dim tensionemin() As String
    Dim maximum_rms_current() As String
    Dim act_serie As String
    Dim act_tipo_feedback As String
    ''' <summary>
    ''' As applies to all three names, so each is Short and cannot store a value above 32767.
    ''' </summary>
    Dim act_tensione_max, act_maximum_rms_current, act_potenza As Short

    ' Fine variabili per upload lista protomania da file esterno

    Public Shared ricezione_in_corso As Byte

    ''' <summary>
    ''' Control.Left and Top are Integer and can be negative when a control sits partly outside its
    ''' parent, but these fields are UInteger, so storing a negative position throws
    ''' OverflowException.
    ''' </summary>
    Dim old_LBL_in_1_Left, old_LBL_in_1_top, old_LBL_in_2_Left, old_LBL_in_2_top, old_LBL_in_3_Left, old_LBL_in_3_top, old_LBL_in_4_Left, old_LBL_in_4_top, old_LBL_in_5_Left, old_LBL_in_5_top, old_LBL_in_6_Left, old_LBL_in_6_top, old_LBL_in_7_Left, old_LBL_in_7_top, old_LBL_in_8_Left, old_LBL_in_8_top As UInteger
    Dim old_LBL_out_1_Left, old_LBL_out_1_top, old_LBL_out_2_Left, old_LBL_out_2_top, old_LBL_out_3_Left, old_LBL_out_3_top, old_LBL_out_4_Left, old_LBL_out_4_top, old_LBL_out_5_Left, old_LBL_out_5_top, old_LBL_out_6_Left, old_LBL_out_6_top As UInteger
    Dim old_LBL_conf_left, old_LBL_conf_top, old_LBL_h_temp_diss_left, old_LBL_h_temp_diss_top, old_LBL_inseguimento_left, old_LBL_inseguimento_top As UInteger
    Dim old_LBL_overI_left, old_LBL_overI_top, old_LBL_resolver_left, old_LBL_resolver_top, old_LBL_timeout_comm_left, old_LBL_timeout_comm_top As UInteger
    Dim old_LBL_eme_left, old_LBL_eme_top, old_LBL_overv_left, old_LBL_overv_top, old_LBL_errore_setpoint_left, old_LBL_errore_setpoint_top, old_LBL_interruzione_ana_left, old_LBL_interruzione_ana_top As UInteger
    Dim old_LBL_h_temp_mot_left, old_LBL_h_temp_mot_top, old_LBL_stallo_top, old_LBL_stallo_left, old_LBL_safety_top, old_LBL_safety_left, old_LBL_overv_run_top, old_LBL_overv_run_left, old_LBL_under_volt_left, old_LBL_under_volt_top As UInteger
    Dim old_LBL_stato_freno_autot_left, old_LBL_stato_freno_autot_top As UInteger
    Dim old_LBL_status_freno_left, old_LBL_status_freno_top, old_LBL_status_relay_left, old_LBL_status_relay_top, old_LBL_lim_vel_left, old_LBL_lim_vel_top As UInteger
    Dim old_LBL_resolver_autot_left, old_LBL_resolver_autot_top, old_LBL_CW_finecorsa_left, old_LBL_CW_finecorsa_top, old_LBL_CCW_finecorsa_left, old_LBL_CCW_finecorsa_top, old_LBL_inversione_left, old_LBL_inversione_top, old_LBL_sovr_left, old_LBL_sovr_top As UInteger

End Class
