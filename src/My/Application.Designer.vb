Namespace My
    ' Avvio: Form1, il menu iniziale, è la finestra principale. / Start: Form1, the start menu, is the main form.
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ALPHA_CIELO_AZZURRO.Form1
        End Sub
    End Class
End Namespace
