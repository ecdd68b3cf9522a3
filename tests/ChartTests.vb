''' <summary>
''' Sets Form1's axis, scale and speed controls and checks what reaches Chart1, Chart2 and the
''' linked control. Each test runs on its own form, opened by ApriForm and closed by Chiudi.
''' </summary>
<TestFixture>
Public Class ChartTests

    <Test>
    Public Sub L_asse_Y_di_Chart1_segue_minimo_e_massimo_e_rifiuta_un_minimo_oltre_il_massimo()
        Dim f As Form1 = ApriForm()
        Try
            f.NUD_max.Value = 500
            f.NUD_min.Value = -200
            Assert.That(f.Chart1.ChartAreas(0).AxisY.Maximum, [Is].EqualTo(500))
            Assert.That(f.Chart1.ChartAreas(0).AxisY.Minimum, [Is].EqualTo(-200))

            ' 500 >= 500 is refused, so NUD_min_ValueChanged puts back last_min_val, -200. That
            ' reset raises ValueChanged again with -200, which passes and writes the same -200 to
            ' the axis.
            f.NUD_min.Value = 500
            Assert.That(f.NUD_min.Value, [Is].EqualTo(-200))
            f.NUD_max.Value = -300
            Assert.That(f.NUD_max.Value, [Is].EqualTo(500))
            Assert.That(f.Chart1.ChartAreas(0).AxisY.Minimum, [Is].EqualTo(-200))
            Assert.That(f.Chart1.ChartAreas(0).AxisY.Maximum, [Is].EqualTo(500))
        Finally
            Chiudi(f)
        End Try
    End Sub

    <Test>
    Public Sub L_asse_Y_di_Chart2_segue_minimo_e_massimo_e_rifiuta_un_minimo_oltre_il_massimo()
        Dim f As Form1 = ApriForm()
        Try
            f.NUD_max_2.Value = 40
            f.NUD_min_2.Value = 10
            Assert.That(f.Chart2.ChartAreas(0).AxisY.Maximum, [Is].EqualTo(40))
            Assert.That(f.Chart2.ChartAreas(0).AxisY.Minimum, [Is].EqualTo(10))

            ' Chart2 has no last_* fields, so the refused 40 is replaced by the axis's own
            ' Minimum, the 10 set above.
            f.NUD_min_2.Value = 40
            Assert.That(f.NUD_min_2.Value, [Is].EqualTo(10))
            f.NUD_max_2.Value = 5
            Assert.That(f.NUD_max_2.Value, [Is].EqualTo(40))
            Assert.That(f.Chart2.ChartAreas(0).AxisY.Minimum, [Is].EqualTo(10))
            Assert.That(f.Chart2.ChartAreas(0).AxisY.Maximum, [Is].EqualTo(40))
        Finally
            Chiudi(f)
        End Try
    End Sub

    <Test>
    Public Sub La_scala_X_fissa_i_campioni_di_Chart1()
        Dim f As Form1 = ApriForm()
        Try
            ' The handler assigns the selected item to AxisX.Maximum, a Double, so the item "500"
            ' becomes 500.
            f.CMB_scala_x.SelectedItem = "500"
            Assert.That(f.Chart1.ChartAreas(0).AxisX.Maximum, [Is].EqualTo(500))
        Finally
            Chiudi(f)
        End Try
    End Sub

    <Test>
    Public Sub Casella_e_cursore_della_velocita_target_si_seguono()
        Dim f As Form1 = ApriForm()
        Try
            ' Each handler sets the other control, which raises its own ValueChanged and writes
            ' the same value back. Neither control raises the event again for an unchanged value,
            ' so the pair settles.
            f.NUD_target_vel.Value = 1200
            Assert.That(f.TrackBar_vel.Value, [Is].EqualTo(1200))
            f.TrackBar_vel.Value = -2500
            Assert.That(f.NUD_target_vel.Value, [Is].EqualTo(-2500))
        Finally
            Chiudi(f)
        End Try
    End Sub

End Class
