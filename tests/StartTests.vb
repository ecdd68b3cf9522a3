' Checks the state the window opens in, the error path of azione_disconnetti, and IniRead's
' matching rules. The assembly attribute runs the tests on an STA thread, as Windows Forms
' expects.
<Assembly: Apartment(System.Threading.ApartmentState.STA)>

<TestFixture>
Public Class StartTests

    <Test>
    Public Sub La_finestra_si_apre_disconnessa()
        Dim f As Form1 = ApriForm()
        Try
            VerificaDisconnessa(f)
        Finally
            Chiudi(f)
        End Try
    End Sub

    <Test>
    Public Sub Senza_file_lingue_azione_disconnetti_mostra_e_rilancia_l_errore()
        Dim f As Form1 = ApriForm()
        Dim lingue As String = Form1.fullPath
        Try
            Form1.fullPath = "/nonexistent/lingue.ini"
            Assert.That(ChiudiMessaggio(Sub() Assert.Throws(Of System.IO.DirectoryNotFoundException)(Sub() f.azione_disconnetti())), [Is].True)
        Finally
            Form1.fullPath = lingue
            Chiudi(f)
        End Try
    End Sub

    <Test>
    Public Sub IniRead_legge_la_chiave_della_sezione_con_o_senza_maiuscole_e_altrimenti_il_predefinito()
        Dim ini As String = System.IO.Path.GetTempFileName()
        Try
            ' In "Chiave = a=b" the text before the first = is the key and the trimmed rest is the
            ' value, so the value keeps its own =.
            System.IO.File.WriteAllText(ini, "[Uno]" & vbLf & "Chiave = a=b" & vbLf & "[due]" & vbLf & "altra=c" & vbLf)
            Assert.That(IniRead(ini, "uno", "chiave", "x", False), [Is].EqualTo("a=b"))
            ' With case matched, "uno" does not equal "Uno", so the default x comes back.
            Assert.That(IniRead(ini, "uno", "chiave", "x", True), [Is].EqualTo("x"))
            Assert.That(IniRead(ini, "Uno", "Chiave", "x", True), [Is].EqualTo("a=b"))
            ' altra exists only under [due], so a key is looked for only in the named section.
            Assert.That(IniRead(ini, "uno", "altra", "x", False), [Is].EqualTo("x"))
        Finally
            System.IO.File.Delete(ini)
        End Try
    End Sub

End Class
