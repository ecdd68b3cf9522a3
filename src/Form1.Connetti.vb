Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Setup › Connetti: opens SerialPort1 on the port read from utente.ini and switches the
    ''' controls on, or, while connected, closes it and clears them. A port that can't be opened
    ''' shows its message and leaves the form disconnected.
    ''' </summary>
    Private Sub ConnettiToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConnettiToolStripMenuItem.Click
        Try
            If connesso = 0 Then
                SerialPort1.Open()
                connesso = 1
                azione_connetti()
            Else
                SerialPort1.Close()
                connesso = 0
                azione_disconnetti()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

End Class
