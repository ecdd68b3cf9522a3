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

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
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
    Friend WithEvents TabControl2 As System.Windows.Forms.TabPage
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

End Class
