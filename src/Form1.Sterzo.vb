Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub CMB_tipo_sterz_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMB_tipo_sterz.SelectedIndexChanged
        tipo_sterz = CMB_tipo_sterz.SelectedIndex
        tipo_sterz_w = CMB_tipo_sterz.Text
        colora_cmb(CMB_tipo_sterz, old_cmb_tipo_sterz_text)
        PictureBox6.Invalidate()
    End Sub

    Private Sub CMB_posizione_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMB_posizione.SelectedIndexChanged
        posizione = CMB_posizione.SelectedIndex
        posizione_w = CMB_posizione.Text
        colora_cmb(CMB_posizione, old_cmb_posizione_text)
        PictureBox6.Invalidate()
    End Sub

    Private Sub CMB_alimentaz_pot_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMB_alimentaz_pot.SelectedIndexChanged
        val_alimentaz_pot = CMB_alimentaz_pot.SelectedIndex
        colora_cmb(CMB_alimentaz_pot, old_cmb_alimentaz_pot_text)
    End Sub

    ''' <summary>
    ''' Yellow while the combo shows a value other than the one last read from the drive.
    ''' </summary>
    Private Sub colora_cmb(ByVal cmb As System.Windows.Forms.ComboBox, ByVal letto As String)
        If cmb.Text <> letto Then
            cmb.BackColor = System.Drawing.Color.Yellow
        Else
            cmb.BackColor = System.Drawing.Color.White
        End If
    End Sub

    ''' <summary>
    ''' The vehicle seen from above, front at the top: the body, the wheels of the steering axle
    ''' turned by TBR_angolo_curvatura, and the wheel driven by this drive filled.
    ''' </summary>
    Private Sub PictureBox6_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox6.Paint
        gr = e.Graphics
        CW = PictureBox6.Width
        CH = PictureBox6.Height

        Dim lr As Integer = CW \ 8, hr As Integer = CH \ 5         ' larghezza e altezza ruota
        Dim xs As Integer = CW \ 4, xd As Integer = CW * 3 \ 4     ' ruote sinistre e destre
        Dim ya As Integer = CH \ 4, yp As Integer = CH * 3 \ 4     ' asse anteriore e posteriore
        Dim y_sterz As Integer = If(tipo_sterz = 0, ya, yp)
        Dim y_trazione As Integer = If(tipo_sterz = 0, yp, ya)
        Dim x_trazione As Integer = If(posizione = 0, xs, xd)

        gr.DrawRectangle(System.Drawing.Pens.Black, xs + lr, CH \ 10, xd - xs - 2 * lr, CH * 8 \ 10)
        For Each x As Integer In {xs, xd}
            For Each y As Integer In {ya, yp}
                Dim stato As System.Drawing.Drawing2D.GraphicsState = gr.Save()
                gr.TranslateTransform(x, y)
                If y = y_sterz Then gr.RotateTransform(Val(TBR_angolo_curvatura.Text))
                If x = x_trazione And y = y_trazione Then
                    gr.FillRectangle(System.Drawing.Brushes.Black, -lr \ 2, -hr \ 2, lr, hr)
                Else
                    gr.DrawRectangle(System.Drawing.Pens.Black, -lr \ 2, -hr \ 2, lr, hr)
                End If
                gr.Restore(stato)
            Next
        Next
    End Sub

End Class
