''' <summary>
''' NUnit tests that open Form1, click its connect menu item, then wait fixed intervals so the
''' form's timers can act before checking control states. Every test closes the form in Finally
''' through Chiudi. The serial tests supply the drive side with either a port opened on PortaDrive
''' or a socat pseudo-terminal pair.
''' </summary>
<TestFixture>
Public Class TimerTests

    <Test>
    Public Sub I_controlli_di_una_pagina_si_accendono_la_prima_volta_che_e_mostrata()
        Dim f As Form1 = ApriForm()
        Try
            f.ConnettiToolStripMenuItem.PerformClick()
            Attendi(300)
            Assert.That(f.TBR_kpv.Enabled, [Is].True)
            Assert.That(f.PC_run_button.Enabled, [Is].False)
            Assert.That(f.lbl_resolver_autot.Enabled, [Is].False)

            ' The first time the second tab is shown, the run button turns on.
            f.TabControl1.SelectedIndex = 1
            Attendi(300)
            Assert.That(f.PC_run_button.Enabled, [Is].True)
            Assert.That(f.lbl_resolver_autot.Enabled, [Is].False)

            ' The button is disabled by hand and the tab is left and re-shown, to prove it is
            ' turned on only on first display.
            f.PC_run_button.Enabled = False
            f.TabControl1.SelectedIndex = 0
            f.TabControl1.SelectedIndex = 1
            Attendi(300)
            Assert.That(f.PC_run_button.Enabled, [Is].False)
        Finally
            Chiudi(f)
        End Try
    End Sub

    <Test>
    Public Sub Il_setpoint_segue_la_velocita_target()
        Dim f As Form1 = ApriForm()
        Try
            f.ConnettiToolStripMenuItem.PerformClick()
            f.NUD_target_vel.Value = 1500
            Attendi(300)
            Assert.That(f.TB_setp_vel.Text, [Is].EqualTo("1500"))
        Finally
            Chiudi(f)
        End Try
    End Sub

    <Test>
    Public Sub LED_timeout_rosso_se_il_drive_tace_verde_se_manda_byte()
        Dim f As Form1 = ApriForm()
        Using drive As New System.IO.Ports.SerialPort(PortaDrive)
            Try
                drive.Open()
                f.ConnettiToolStripMenuItem.PerformClick()
                ' Two seconds with no bytes from the drive side is long enough for the LED to turn
                ' red.
                Attendi(2000)
                Assert.That(f.LED_timeout.BackColor, [Is].EqualTo(Color.Red))

                drive.Write("ok")
                Attendi(300)
                Assert.That(f.LED_timeout.BackColor, [Is].EqualTo(Color.Green))
                ' Zero pending bytes shows the form read the "ok" it received.
                Assert.That(f.SerialPort1.BytesToRead, [Is].EqualTo(0))
            Finally
                Chiudi(f)
            End Try
        End Using
    End Sub

    <Test>
    Public Sub Se_il_cavo_si_stacca_il_LED_timeout_diventa_rosso_e_si_puo_disconnettere()
        ' The stale link is removed so the wait loop below finishes only once the new socat has
        ' made it.
        System.IO.File.Delete("/tmp/landetec-pc2")
        Dim cavo As Process = Process.Start("socat", "pty,raw,echo=0,link=/tmp/landetec-pc2 pty,raw,echo=0,link=/tmp/landetec-drive2")
        Dim f As Form1 = Nothing
        Try
            Do Until System.IO.File.Exists("/tmp/landetec-pc2")
                Attendi(50)
            Loop
            f = ApriForm(porta:="/tmp/landetec-pc2")
            f.ConnettiToolStripMenuItem.PerformClick()
            ' Killing socat removes the pty pair, as if the cable were pulled out.
            cavo.Kill()
            cavo.WaitForExit()
            Attendi(300)
            Assert.That(f.LED_timeout.BackColor, [Is].EqualTo(Color.Red))

            f.ConnettiToolStripMenuItem.PerformClick()
            VerificaDisconnessa(f)
        Finally
            ' Kill only if socat is still running, since an assertion may fail before the earlier
            ' Kill.
            If Not cavo.HasExited Then cavo.Kill()
            If f IsNot Nothing Then Chiudi(f)
        End Try
    End Sub

End Class
