Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' At start: the language and settings files beside the program, the language, port and
    ''' nickname from utente.ini, the four trace arrays sized for azione_disconnetti, which then
    ''' opens the window disconnected.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        fullPath = System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "lingue.ini")
        fullPathut = System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "utente.ini")
        lingua = IniRead(fullPathut, "setup", "lingua", "ITALIANO", False)
        SerialPort1.PortName = IniRead(fullPathut, "setup", "porta", SerialPort1.PortName, False)
        nickname = IniRead(fullPathut, "setup", "nickname", "", False)

        ReDim traccia_1(99)
        ReDim traccia_2(99)
        ReDim traccia_3(99)
        ReDim traccia_4(99)

        azione_disconnetti()
    End Sub

End Class
