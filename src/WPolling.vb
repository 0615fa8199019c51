Public Class WPolling

    ''' <summary>
    ''' A last-write time other than the one Form2's Last modify box shows means the file was
    ''' changed from outside. FileCheck refreshes that box after each write, so the program's own
    ''' write does not set off another.
    ''' </summary>
    Private Sub Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer.Tick
        If Format(System.IO.File.GetLastWriteTime(Form2.TB_FileName.Text), "dddd, d MMM yyyy ore HH:mm:ss") <> Form2.TB_UtimaModifica.Text Then
            Form2.Calcola("N")
        End If
    End Sub

    Private Sub WPolling_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Timer.Stop()
        Form2.ShowInTaskbar = True
        Form2.Show()
    End Sub
End Class
