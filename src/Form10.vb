Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Public Class Form10

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Form10_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim shape As New GraphicsPath
        ' Clipping Button1 to this ellipse, which spans x 8 to 111 and y 3 to 44 in button
        ' coordinates, means it draws and takes clicks only inside that oval.
        shape.AddEllipse(8, 3, 103, 41)
        Button1.Region = New Region(shape)


        ' Form3.Inglese is read once, on load, to choose the label text; the button says OK in
        ' both branches.
        If Form3.Inglese = False Then
            Me.Label1.Text = "SCOPERTA!"
            Me.Button1.Text = "OK"
        Else
            Me.Label1.Text = "DISCOVERY!"
            Me.Button1.Text = "OK"
        End If
    End Sub
End Class
