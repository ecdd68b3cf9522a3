''' <summary>
''' Reads back PictureBox6's drawing and a combo's colour after changing the steering and supply
''' combos.
''' </summary>
<TestFixture>
Public Class SterzoTests

    Private Function Piena(ByVal f As Form1, ByVal x As Double, ByVal y As Double) As Boolean
        Using b As New Bitmap(f.PictureBox6.Width, f.PictureBox6.Height)
            f.PictureBox6.DrawToBitmap(b, New Rectangle(0, 0, b.Width, b.Height))
            ' x and y are fractions of the box size. 0.25 and 0.75 are the centres of the left and
            ' right wheels and of the front and rear axles in PictureBox6_Paint, where only the
            ' driven wheel is filled black.
            Return b.GetPixel(CInt(b.Width * x), CInt(b.Height * y)).ToArgb() = Color.Black.ToArgb()
        End Using
    End Function

    <Test>
    Public Sub La_ruota_trainata_sta_sul_lato_scelto_dell_asse_che_non_sterza()
        Dim f As Form1 = ApriForm()
        Try
            f.CMB_tipo_sterz.SelectedIndex = 0
            f.CMB_posizione.SelectedIndex = 1
            ' tipo_sterz 0 steers the front axle, so the driven wheel is at the rear (y 0.75), on
            ' the right because posizione is 1.
            Assert.That(Piena(f, 0.75, 0.75), [Is].True)
            Assert.That(Piena(f, 0.25, 0.75), [Is].False)
            Assert.That(Piena(f, 0.75, 0.25), [Is].False)

            f.CMB_tipo_sterz.SelectedIndex = 1
            f.CMB_posizione.SelectedIndex = 0
            Assert.That(Piena(f, 0.25, 0.25), [Is].True)
            Assert.That(Piena(f, 0.25, 0.75), [Is].False)
        Finally
            Chiudi(f)
        End Try
    End Sub

    <Test>
    Public Sub La_combo_e_gialla_finche_differisce_dal_valore_letto_e_l_indice_di_alimentazione_e_salvato()
        Dim f As Form1 = ApriForm()
        Try
            f.CMB_alimentaz_pot.SelectedIndex = 1
            Assert.That(f.CMB_alimentaz_pot.BackColor, [Is].EqualTo(Color.Yellow))
            ' val_alimentaz_pot is private, so it is read through reflection.
            Dim campo = GetType(Form1).GetField("val_alimentaz_pot", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Assert.That(campo.GetValue(f), [Is].EqualTo(1))

            f.CMB_alimentaz_pot.SelectedIndex = -1
            Assert.That(f.CMB_alimentaz_pot.BackColor, [Is].EqualTo(Color.White))
        Finally
            Chiudi(f)
        End Try
    End Sub

End Class
