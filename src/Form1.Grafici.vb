Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Y axis of Chart1 follows NUD_min and NUD_max. A minimum that would reach or pass the
    ''' maximum, or the reverse, is refused: the box goes back to the last good value.
    ''' </summary>
    Private Sub NUD_min_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUD_min.ValueChanged
        If NUD_min.Value >= NUD_max.Value Then
            NUD_min.Value = last_min_val
            Exit Sub
        End If
        valore_minimo_y = NUD_min.Value
        last_min_val = valore_minimo_y
        Chart1.ChartAreas(0).AxisY.Minimum = valore_minimo_y
    End Sub

    Private Sub NUD_max_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUD_max.ValueChanged
        If NUD_max.Value <= NUD_min.Value Then
            NUD_max.Value = last_max_val
            Exit Sub
        End If
        valore_massimo_y = NUD_max.Value
        last_max_val = valore_massimo_y
        Chart1.ChartAreas(0).AxisY.Maximum = valore_massimo_y
    End Sub

    ''' <summary>
    ''' The same for Chart2, whose axis keeps the last good values.
    ''' </summary>
    Private Sub NUD_min_2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUD_min_2.ValueChanged
        If NUD_min_2.Value >= NUD_max_2.Value Then
            NUD_min_2.Value = Chart2.ChartAreas(0).AxisY.Minimum
            Exit Sub
        End If
        Chart2.ChartAreas(0).AxisY.Minimum = NUD_min_2.Value
    End Sub

    Private Sub NUD_max_2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUD_max_2.ValueChanged
        If NUD_max_2.Value <= NUD_min_2.Value Then
            NUD_max_2.Value = Chart2.ChartAreas(0).AxisY.Maximum
            Exit Sub
        End If
        Chart2.ChartAreas(0).AxisY.Maximum = NUD_max_2.Value
    End Sub

    ''' <summary>
    ''' Chart1 shows as many samples as the chosen scale.
    ''' </summary>
    Private Sub CMB_scala_x_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMB_scala_x.SelectedIndexChanged
        Chart1.ChartAreas(0).AxisX.Maximum = CMB_scala_x.SelectedItem
    End Sub

    ''' <summary>
    ''' The box and the slider show the same target speed, held in setp_vel.
    ''' </summary>
    Private Sub NUD_target_vel_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUD_target_vel.ValueChanged
        setp_vel = NUD_target_vel.Value
        TrackBar_vel.Value = setp_vel
    End Sub

    Private Sub TrackBar_vel_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar_vel.ValueChanged
        setp_vel = TrackBar_vel.Value
        NUD_target_vel.Value = setp_vel
    End Sub

End Class
