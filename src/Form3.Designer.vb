<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form3
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        PictureBox1 = New PictureBox()
        Label1 = New Label()
        Label2 = New Label()
        Label3 = New Label()
        Button1 = New Button()
        Button2 = New Button()
        Button3 = New Button()
        Button4 = New Button()
        Button5 = New Button()
        Button6 = New Button()
        Button7 = New Button()
        Button8 = New Button()
        Button9 = New Button()
        Button10 = New Button()
        Button11 = New Button()
        Button12 = New Button()
        ListBox1 = New ListBox()
        ComboBox1 = New ComboBox()
        CType(PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' PictureBox1: la mappa della galassia / the galaxy map
        ' 
        PictureBox1.BackColor = Color.Black
        PictureBox1.Location = New Point(0, 0)
        PictureBox1.Name = "PictureBox1"
        PictureBox1.Size = New Size(1000, 729)
        PictureBox1.TabIndex = 0
        PictureBox1.TabStop = False
        ' 
        ' Label1
        ' 
        Label1.Font = New Font("Segoe UI", 11.0F, FontStyle.Bold)
        Label1.ForeColor = Color.White
        Label1.Location = New Point(1010, 10)
        Label1.Name = "Label1"
        Label1.Size = New Size(330, 60)
        Label1.TabIndex = 1
        ' 
        ' Button1
        ' 
        Button1.Location = New Point(1010, 75)
        Button1.Name = "Button1"
        Button1.Size = New Size(160, 40)
        Button1.TabIndex = 2
        ' 
        ' Button2
        ' 
        Button2.Location = New Point(1180, 75)
        Button2.Name = "Button2"
        Button2.Size = New Size(160, 40)
        Button2.TabIndex = 3
        ' 
        ' Button3
        ' 
        Button3.Location = New Point(1010, 120)
        Button3.Name = "Button3"
        Button3.Size = New Size(160, 40)
        Button3.TabIndex = 4
        ' 
        ' Button4
        ' 
        Button4.Location = New Point(1180, 120)
        Button4.Name = "Button4"
        Button4.Size = New Size(160, 40)
        Button4.TabIndex = 5
        ' 
        ' Label2
        ' 
        Label2.Font = New Font("Segoe UI", 10.0F, FontStyle.Bold)
        Label2.ForeColor = Color.White
        Label2.Location = New Point(1010, 170)
        Label2.Name = "Label2"
        Label2.Size = New Size(330, 22)
        Label2.TabIndex = 6
        ' 
        ' Button5 .. Button8: i quattro pianeti della stella scelta / the selected star's four planets
        ' 
        Button5.Location = New Point(1010, 195)
        Button5.Name = "Button5"
        Button5.Size = New Size(80, 40)
        Button5.TabIndex = 7
        Button6.Location = New Point(1093, 195)
        Button6.Name = "Button6"
        Button6.Size = New Size(80, 40)
        Button6.TabIndex = 8
        Button7.Location = New Point(1176, 195)
        Button7.Name = "Button7"
        Button7.Size = New Size(80, 40)
        Button7.TabIndex = 9
        Button8.Location = New Point(1259, 195)
        Button8.Name = "Button8"
        Button8.Size = New Size(80, 40)
        Button8.TabIndex = 10
        ' 
        ' Label3
        ' 
        Label3.Font = New Font("Segoe UI", 10.0F, FontStyle.Bold)
        Label3.ForeColor = Color.White
        Label3.Location = New Point(1010, 245)
        Label3.Name = "Label3"
        Label3.Size = New Size(330, 20)
        Label3.TabIndex = 11
        ' 
        ' ListBox1: le astronavi / the ships
        ' 
        ListBox1.Location = New Point(1010, 268)
        ListBox1.Name = "ListBox1"
        ListBox1.Size = New Size(330, 200)
        ListBox1.TabIndex = 12
        ' 
        ' ComboBox1: i tipi di astronave / the ship types
        ' 
        ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList
        ComboBox1.Location = New Point(1010, 478)
        ComboBox1.Name = "ComboBox1"
        ComboBox1.Size = New Size(225, 23)
        ComboBox1.TabIndex = 13
        ' 
        ' Button9
        ' 
        Button9.Location = New Point(1240, 472)
        Button9.Name = "Button9"
        Button9.Size = New Size(100, 35)
        Button9.TabIndex = 14
        ' 
        ' Button10
        ' 
        Button10.Location = New Point(1010, 512)
        Button10.Name = "Button10"
        Button10.Size = New Size(330, 35)
        Button10.TabIndex = 15
        ' 
        ' Button11
        ' 
        Button11.Location = New Point(1180, 680)
        Button11.Name = "Button11"
        Button11.Size = New Size(160, 40)
        Button11.TabIndex = 16
        ' 
        ' Button12: trova città sepolte / find buried cities
        ' 
        Button12.Location = New Point(1010, 555)
        Button12.Name = "Button12"
        Button12.Size = New Size(330, 35)
        Button12.TabIndex = 17
        ' 
        ' Form3
        ' 
        AutoScaleMode = AutoScaleMode.None
        BackColor = Color.MidnightBlue
        ClientSize = New Size(1350, 729)
        Controls.Add(PictureBox1)
        Controls.Add(Label1)
        Controls.Add(Button1)
        Controls.Add(Button2)
        Controls.Add(Button3)
        Controls.Add(Button4)
        Controls.Add(Label2)
        Controls.Add(Button5)
        Controls.Add(Button6)
        Controls.Add(Button7)
        Controls.Add(Button8)
        Controls.Add(Label3)
        Controls.Add(ListBox1)
        Controls.Add(ComboBox1)
        Controls.Add(Button9)
        Controls.Add(Button10)
        Controls.Add(Button11)
        Controls.Add(Button12)
        FormBorderStyle = FormBorderStyle.FixedSingle
        MaximizeBox = False
        Name = "Form3"
        StartPosition = FormStartPosition.CenterScreen
        Text = "ALPHA CIELO AZZURRO"
        CType(PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
    End Sub

    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents Button9 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents Button12 As Button
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents ComboBox1 As ComboBox
End Class
