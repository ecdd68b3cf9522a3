''' <summary>
''' Opens Form1 as the program does, with utente.ini set for the test, and pumps its messages.
''' .ci/run joins /tmp/landetec-pc to /tmp/landetec-drive with socat, the drive's stand-in.
''' </summary>
Module Drive

    Public Const PortaPc As String = "/tmp/landetec-pc"
    Public Const PortaDrive As String = "/tmp/landetec-drive"

    Public Function ApriForm(Optional ByVal porta As String = PortaPc, Optional ByVal nickname As String = "") As Form1
        Dim ini As String = System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "utente.ini")
        Dim originale As String = System.IO.File.ReadAllText(ini)
        System.IO.File.WriteAllText(ini, "[setup]" & vbLf & "lingua=ITALIANO" & vbLf & "porta=" & porta & vbLf & "nickname=" & nickname & vbLf)
        Try
            Dim f As New Form1()
            f.Show()
            Attendi(50)
            Return f
        Finally
            System.IO.File.WriteAllText(ini, originale)
        End Try
    End Function

    Public Sub Attendi(ByVal ms As Integer)
        Dim fine As Date = Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            System.Threading.Thread.Sleep(10)
        Loop While Now < fine
    End Sub

    ''' <summary>Runs azione, closing the message box it opens; True if it opened one.</summary>
    Public Function ChiudiMessaggio(ByVal azione As Action) As Boolean
        Dim mostrato As Boolean = False
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If Not TypeOf f Is Form1 Then
                                       mostrato = True
                                       f.Close()
                                       t.Stop()
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            azione()
        Finally
            t.Stop()
        End Try
        Return mostrato
    End Function

    ''' <summary>What azione_disconnetti leaves: port closed, fields empty and off, Open and Save off,
    ''' Timer3 stopped, the run caption of the language in utente.ini.</summary>
    Public Sub VerificaDisconnessa(ByVal f As Form1)
        Assert.That(f.SerialPort1.IsOpen, [Is].False)
        Assert.That(f.TBR_corrente.Text, [Is].Empty)
        Assert.That(f.TBR_corrente.Enabled, [Is].False)
        Assert.That(f.OpenToolStripMenuItem.Enabled, [Is].False)
        Assert.That(f.SaveToolStripMenuItem.Enabled, [Is].False)
        Assert.That(f.Timer3.Enabled, [Is].False)
        Assert.That(f.PC_run_button.Text, [Is].EqualTo("Avvia"))
    End Sub

    Public Sub Chiudi(ByVal f As Form1)
        If Form1.connesso = 1 Then f.ConnettiToolStripMenuItem.PerformClick()
        f.Close()
        f.Dispose()
    End Sub

End Module
