''' <summary>
''' Clicks Setup › Connetti on a form from ApriForm and checks both outcomes. Connected,
''' /tmp/landetec-pc is open and the controls are on. Clicked again, or failing to open, the form is
''' left as VerificaDisconnessa expects.
''' </summary>
<TestFixture>
Public Class ConnectTests

    <Test>
    Public Sub Connetti_accende_i_controlli_e_apre_la_porta_poi_disconnetti_li_spegne()
        Dim f As Form1 = ApriForm()
        Try
            f.ConnettiToolStripMenuItem.PerformClick()
            Assert.That(f.SerialPort1.IsOpen, [Is].True)
            Assert.That(f.SerialPort1.PortName, [Is].EqualTo(PortaPc))
            Assert.That(f.TBR_corrente.Enabled, [Is].True)
            Assert.That(f.Chart1.Enabled, [Is].True)
            Assert.That(f.OpenToolStripMenuItem.Enabled, [Is].True)
            Assert.That(f.SaveToolStripMenuItem.Enabled, [Is].True)
            Assert.That(f.Timer3.Enabled, [Is].True)
            Assert.That(f.Panel1.Enabled, [Is].False)
            Assert.That(f.Button1.Enabled, [Is].True)

            ' The field is filled and the caption changed first, so the second click is shown to
            ' empty the field and restore the caption, not merely to find them that way.
            f.TBR_corrente.Text = "12"
            f.PC_run_button.Text = "Ferma"
            f.ConnettiToolStripMenuItem.PerformClick()
            VerificaDisconnessa(f)
        Finally
            Chiudi(f)
        End Try
    End Sub

    <Test>
    Public Sub Admin_sblocca_i_pannelli_e_spegne_Button1_e_Button3()
        ' ApriForm writes the nickname into utente.ini, which Form1_Load reads before the form is
        ' shown.
        Dim f As Form1 = ApriForm(nickname:="admin")
        Try
            f.ConnettiToolStripMenuItem.PerformClick()
            Assert.That(f.Panel1.Enabled, [Is].True)
            Assert.That(f.Panel2.Enabled, [Is].True)
            Assert.That(f.Button1.Enabled, [Is].False)
            Assert.That(f.Button3.Enabled, [Is].False)
        Finally
            Chiudi(f)
        End Try
    End Sub

    <Test>
    Public Sub Una_porta_che_non_esiste_lascia_la_finestra_disconnessa()
        Dim f As Form1 = ApriForm(porta:="/tmp/landetec-nessuna")
        Try
            ' Open throws for a port that does not exist. The Catch shows the message, which
            ' ChiudiMessaggio closes, and connesso stays 0 because it is set only after Open
            ' succeeds.
            Assert.That(ChiudiMessaggio(Sub() f.ConnettiToolStripMenuItem.PerformClick()), [Is].True)
            Assert.That(Form1.connesso, [Is].EqualTo(0))
            VerificaDisconnessa(f)
        Finally
            Chiudi(f)
        End Try
    End Sub

End Class
