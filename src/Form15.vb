''' <summary>
''' Ritratto dell'ambasciatore: Form6 scrive Label7 e PictureBox1 prima di ShowDialog.
''' The ambassador's message box: Form6 fills Label7 and PictureBox1 before ShowDialog.
''' </summary>
Public Class Form15

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Form15_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Ovale come in Form10. / Oval as in Form10.
        Dim shape As New GraphicsPath
        shape.AddEllipse(8, 3, 103, 41)
        Button1.Region = New Region(shape)

        If Form3.Inglese = False Then
            Me.Text = "AMBASCIATA"
        Else
            Me.Text = "EMBASSY"
        End If
        Button1.Text = "OK"
    End Sub
End Class
