' Builds the end-of-game victory screen when the form loads. It reads the winner's data from
' Form3's shared state and a portrait choice from Form1's radio buttons, then fills the images and
' labels in Italian or English depending on Form3.Inglese. The only value it writes back is
' Form3.AccordiTot for the winner, and it does so before that count is displayed. The close button
' is clipped to an ellipse, and clicking it closes the form.
Imports System.Drawing.Drawing2D

Public Class Form19

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Form19_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The ellipse spans x 10 to 129 and y 3 to 46 in button coordinates, and setting it as the
        ' Region clips both drawing and clicks to that oval.
        Dim Gpath As New GraphicsPath()
        Gpath.AddEllipse(10, 3, 119, 43)
        Me.Button1.Region = New Region(Gpath)

        ' NomePopolo starts empty, so Label4 ends up blank if GpVincitore falls outside 0 to 15 in
        ' either language branch.
        Dim NomePopolo As String = ""
        Dim IxPers As Integer

        ' Scelta defaults to 0, which gives the man portrait when none of the four radio buttons
        ' is checked. The checks below run in order, so a later checked button overrides an
        ' earlier one.
        Dim Scelta As Integer

        Me.BackgroundImage = My.Resources.SfondodelFinale

        If Form1.RadioButton4.Checked = True Then
            Randomize()
            ' The upper bound of Next is exclusive, so the random pick is 0, 1 or 2 (man, woman
            ' or child).
            Scelta = Form3.Sorteggio.Next(0, 3)
        End If
        If Form1.RadioButton5.Checked = True Then
            Scelta = 0
        End If
        If Form1.RadioButton29.Checked = True Then
            Scelta = 1
        End If
        If Form1.RadioButton30.Checked = True Then
            Scelta = 2
        End If
        ' Maps 0, 1 and 2 to the man, woman and child portraits.
        Select Case Scelta
            Case 0
                PictureBox1.Image = My.Resources.CspUomoPiccolo2
            Case 1
                PictureBox1.Image = My.Resources.CspDonnaPiccola
            Case 2
                PictureBox1.Image = My.Resources.CspBimboPiccolo
            Case Else
                PictureBox1.Image = My.Resources.CspUomoPiccolo2
        End Select

        ' Column 1 of GsColore holds the winner's colour code from 0 to 7. The same code also
        ' picks the ambassador image below, so the label colour and the picture always match. A
        ' code outside 0 to 7 leaves both the label colour and PictureBox2 unchanged.
        Select Case Form3.GsColore(Form3.IxVincitore, 1)
            Case 0
                Label4.ForeColor = Color.DeepSkyBlue
            Case 1
                Label4.ForeColor = Color.Gold
            Case 2
                Label4.ForeColor = Color.Lime
            Case 3
                Label4.ForeColor = Color.DarkOrange
            Case 4
                Label4.ForeColor = Color.LightCoral
            Case 5
                Label4.ForeColor = Color.Blue
            Case 6
                Label4.ForeColor = Color.MediumVioletRed
            Case 7
                Label4.ForeColor = Color.Red
        End Select

        Select Case Form3.GsColore(Form3.IxVincitore, 1)
            Case 0  ' AZZURRO
                Randomize()
                ' Next(0, 2) returns 0 or 1, a coin flip between ambassador and ambassadress. Only
                ' colour 0 gets this flip; every other colour has a fixed image.
                If Form3.Sorteggio.Next(0, 2) = 0 Then
                    PictureBox2.Image = My.Resources.AmbasciatoreAzzurro
                Else
                    PictureBox2.Image = My.Resources.AmbasciatriceAzzurra
                End If
            Case 1  ' GIALLO
                PictureBox2.Image = My.Resources.AmbasciatoreGiallo
            Case 2  ' VERDE
                PictureBox2.Image = My.Resources.AmbasciatriceVerde
            Case 3  ' ARANCIO
                PictureBox2.Image = My.Resources.AmbasciatoreArancio
            Case 4  ' ROSA
                PictureBox2.Image = My.Resources.AmbasciatriceRosa
            Case 5  ' BLU
                PictureBox2.Image = My.Resources.AmbasciatoreBlu
            Case 6  ' VIOLA
                PictureBox2.Image = My.Resources.AmbasciatriceViola
            Case 7  ' ROSSO
                PictureBox2.Image = My.Resources.AmbasciatoreRosso
        End Select

        ' Both branches perform the same steps in the same order, so any change to one language's
        ' texts or logic must be mirrored in the other.
        If Form3.Inglese = False Then

            ' The year is 2500 plus the turn count; for example, Turno 37 shows "Anno 2537 d.C".
            Label2.Text = "Anno " & (2500 + Form3.Turno) & " d.C"

            Button1.Text = "CHIUDI"

            ' Livello is expected to be 1 to 5; any other value leaves Label6 with its designer
            ' text.
            Select Case Form3.Livello
                Case 1
                    Label6.Text = "Livello Facile"
                Case 2
                    Label6.Text = "Livello Normale"
                Case 3
                    Label6.Text = "Livello Difficile"
                Case 4
                    Label6.Text = "Livello Esperto"
                Case 5
                    Label6.Text = "Livello Luminare"
            End Select

            ' The leading spaces pad each name to a similar width so the text sits roughly centred
            ' in Label4, which receives it after the If block.
            Select Case Form3.GpVincitore
                Case 0
                    NomePopolo = "   degli AZZURRIANI"
                Case 1
                    NomePopolo = "     dei RONDINIANI"
                Case 2
                    NomePopolo = "    dei LIBELLULIANI"
                Case 3
                    NomePopolo = "   dei PETTIROSSIANI"
                Case 4
                    NomePopolo = "     dei FARFALLIANI"
                Case 5
                    NomePopolo = "    degli ZAFFIRIANI"
                Case 6
                    NomePopolo = "    dei PIRAMIDIANI"
                Case 7
                    NomePopolo = "     dei CONIANI"
                Case 8
                    NomePopolo = "     dei PINGUINIANI"
                Case 9
                    NomePopolo = "    dei SALMONIANI"
                Case 10
                    NomePopolo = "    dei CORALLIANI"
                Case 11
                    NomePopolo = "     dei ROMBIANI"
                Case 12
                    NomePopolo = " degli SCOIATTOLIANI"
                Case 13
                    NomePopolo = "      dei CASTORIANI"
                Case 14
                    NomePopolo = "   degli ELEFANTIANI"
                Case 15
                    NomePopolo = "    dei CONCHIGLIANI"
            End Select

            ' The loop can only match when IxPers equals IxVincitore, so it effectively tests the
            ' winner's row alone. If that row's OttoCulture column 0 equals GruppoStellare, the
            ' winner's treaty total is replaced by AccordiGioc before Label5 shows it.
            For IxPers = 0 To 7 ' conteggio trattati con i concorrenti
                If (Form3.OttoCulture(IxPers, 0) = Form3.GruppoStellare) And (IxPers = Form3.IxVincitore) Then
                    Form3.AccordiTot(Form3.IxVincitore) = Form3.AccordiGioc
                    Exit For
                End If
            Next

            ' The bonus is stored as a fraction and multiplied by 100 for display; for example,
            ' 0.25 shows as "25%".
            Label5.Text = CStr(Form3.PuntiVincitore) & "  Punti  +Bonus " & CStr(Form3.BonusVincitore * 100.0F) & "%  +" & CStr(Form3.AccordiTot(Form3.IxVincitore)) & " Trattati Galattici"

            ' Types 1 and 2 share the same closing message and differ only in the title. A value
            ' outside 1 to 4 leaves both labels with their designer text.
            Select Case Form3.TipoVittoria
                Case 1
                    Label1.Text = "Finalmente comincia un'epoca di pace" & vbCrLf & "e fratellanza tra i popoli della Galassia..."
                    Label3.Text = "VITTORIA IN DIPLOMAZIA EXTRA"
                Case 2
                    Label1.Text = "Finalmente comincia un'epoca di pace " & vbCrLf & "e fratellanza tra i popoli della Galassia..."
                    Label3.Text = " VITTORIA IN DIPLOMAZIA PURA"
                Case 3
                    Label1.Text = "Semplicità e bellezza si fondono nell'amore" & vbCrLf & "come un arcobaleno di colori..."
                    Label3.Text = "     VITTORIA IN ARMONIA"
                Case 4
                    Label1.Text = "La Saggezza illumina i nostri cuori e" & vbCrLf & "ci guida a conoscere e ad incontrarci..."
                    Label3.Text = "     VITTORIA IN CULTURA"
            End Select

        Else


            Button1.Text = "CLOSE"

            Label2.Text = "Year " & (2500 + Form3.Turno) & " AD"

            ' English counterpart of the level labels, with the same 1 to 5 range.
            Select Case Form3.Livello
                Case 1
                    Label6.Text = "Level Easy"
                Case 2
                    Label6.Text = "Level Normal"
                Case 3
                    Label6.Text = "Level Difficult"
                Case 4
                    Label6.Text = "Level Espert"
                Case 5
                    Label6.Text = "Level Luminary"
            End Select

            ' The padding here differs from the Italian strings because the English names have
            ' different lengths.
            Select Case Form3.GpVincitore
                Case 0
                    NomePopolo = "   of the AZZURRIANS"
                Case 1
                    NomePopolo = "   of the RONDINIANS"
                Case 2
                    NomePopolo = " of the LIBELLULIANS"
                Case 3
                    NomePopolo = "of the PETTIROSSIANS"
                Case 4
                    NomePopolo = "  of the FARFALLIANS"
                Case 5
                    NomePopolo = "   of the ZAFFIRIANS"
                Case 6
                    NomePopolo = "  of the PIRAMIDIANS"
                Case 7
                    NomePopolo = "      of the CONIANS"
                Case 8
                    NomePopolo = "  of the PINGUINIANS"
                Case 9
                    NomePopolo = "   of the SALMONIANS"
                Case 10
                    NomePopolo = "   of the CORALLIANS"
                Case 11
                    NomePopolo = "     of the ROMBIANS"
                Case 12
                    NomePopolo = "of the SCOIATTOLIANS"
                Case 13
                    NomePopolo = "   of the CASTORIANS"
                Case 14
                    NomePopolo = "  of the ELEFANTIANS"
                Case 15
                    NomePopolo = " of the CONCHIGLIANS"
            End Select

            ' This writes the same AccordiTot value as the Italian branch, so the stored total
            ' does not depend on the language.
            For IxPers = 0 To 7 ' conteggio trattati con i concorrenti
                If (Form3.OttoCulture(IxPers, 0) = Form3.GruppoStellare) And (IxPers = Form3.IxVincitore) Then
                    Form3.AccordiTot(Form3.IxVincitore) = Form3.AccordiGioc
                    Exit For
                End If
            Next

            ' Uses the same layout as the Italian points line: points, bonus percentage, then
            ' treaty count.
            Label5.Text = CStr(Form3.PuntiVincitore) & "  Points  +Bonus " & CStr(Form3.BonusVincitore * 100.0F) & "%  +" & CStr(Form3.AccordiTot(Form3.IxVincitore)) & " Galactic Treaties"

            Select Case Form3.TipoVittoria
                Case 1
                    Label1.Text = "Finally a time of peace and brotherhood" & vbCrLf & "with the peoples of the Galaxy begins..."
                    Label3.Text = "VICTORY IN EXTRA DIPLOMACY"
                Case 2
                    Label1.Text = "Finally a time of peace and brotherhood" & vbCrLf & "with the peoples of the Galaxy begins..."
                    Label3.Text = " VICTORY IN PURE DIPLOMACY"
                Case 3
                    Label1.Text = "Semplicity and beauty merge in love" & vbCrLf & "like a rainbow of colors..."
                    Label3.Text = "     VICTORY IN HARMONY"
                Case 4
                    Label1.Text = "Wisdom enligthens our hearts and" & vbCrLf & "leads us to know and meet each other..."
                    Label3.Text = "     VICTORY IN CULTURE"
            End Select

        End If

        ' The assignment sits after the If so that a single line serves both languages, while the
        ' label colour was already set from GsColore.
        Label4.Text = NomePopolo

    End Sub

End Class
