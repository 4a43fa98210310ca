''' <summary>
''' Riconoscimenti: titolo e autore come li nomina la licenza (Form22).
''' Credits: the title and the author as the licence (Form22) names them.
''' </summary>
Public Class Form20

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Form20_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Ovale come in Form10. / Oval as in Form10.
        Dim shape As New GraphicsPath
        shape.AddEllipse(8, 3, 103, 41)
        Button1.Region = New Region(shape)

        Label1.Text = "ALPHA CIELO AZZURRO"
        If Form3.Inglese = False Then
            Me.Text = "RICONOSCIMENTI"
            Label2.Text = "Autore" & vbCrLf & "Marco Bianchi"
        Else
            Me.Text = "CREDITS"
            Label2.Text = "Author" & vbCrLf & "Marco Bianchi"
        End If
        Button1.Text = "OK"
    End Sub
End Class
