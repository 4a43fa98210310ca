''' <summary>
''' Una pagina dell'introduzione: Form1 scrive il testo in Label2 prima di ShowDialog.
''' One page of the introduction: Form1 writes the text into Label2 before ShowDialog; OK or
''' Form1's Timer1 (20 s) closes it.
''' </summary>
Public Class Form2

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Ovale x 8-111, y 3-44 del pulsante 123x49, come in Form10. / Oval as in Form10.
        Dim shape As New GraphicsPath
        shape.AddEllipse(8, 3, 103, 41)
        Button1.Region = New Region(shape)

        If Form3.Inglese = False Then
            Me.Text = "ALPHA CIELO AZZURRO - INTRODUZIONE"
        Else
            Me.Text = "ALPHA CIELO AZZURRO - INTRODUCTION"
        End If
        Button1.Text = "OK"
    End Sub

    ' OK, la X o il Tick: il conto dei 20 s riparte alla pagina dopo. / OK, the X or the tick: the
    ' 20 s count starts afresh at the next page.
    Private Sub Form2_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Form1.Timer1.Stop()
    End Sub
End Class
