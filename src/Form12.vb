''' <summary>
''' Messaggio del consigliere: Form6 e Form9 scrivono Label1 (testo), PictureBox1 (ritratto) e
''' PictureBox2 (scena) prima di ShowDialog. Form9 ingrandisce la finestra e poi la rimette a
''' 818x550 con Button1 a 340,445.
''' The advisor's message box: Form6 and Form9 fill Label1, PictureBox1 and PictureBox2 before
''' ShowDialog.
''' </summary>
Public Class Form12

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Form12_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Ovale come in Form10. / Oval as in Form10.
        Dim shape As New GraphicsPath
        shape.AddEllipse(8, 3, 103, 41)
        Button1.Region = New Region(shape)

        If Form3.Inglese = False Then
            Me.Text = "IL TUO CONSIGLIERE"
        Else
            Me.Text = "YOUR ADVISOR"
        End If
        Button1.Text = "OK"
    End Sub
End Class
