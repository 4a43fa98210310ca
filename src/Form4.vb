' Runs a star-information dialog over the galaxy map that reads and writes the shared game state
' held on Form3. On load it localizes the captions, shows search buttons according to the turn and
' the discoveries made, and lists the discovery values tied to the selected star. Button3 and
' Button4 scan the 320-row planet table with cursors that persist between clicks. Button2 works as
' a state machine keyed on its own caption: the first click fixes the first star and the second
' fixes the second star, then measures the distance and travel time. Button1 handles puzzle and
' exchange choices, missions and cancellation, then closes the form.
Imports System.Drawing.Drawing2D

Public Class Form4

    ''' <summary>
    ''' Straight-line grid distance between the two chosen stars, rounded to two decimals and shown
    ''' as light-years, for example 7.21.
    ''' </summary>
    Private DistanzaIS As Single
    ''' <summary>
    ''' Holds the distance times 100 as a whole number, which is how the two-decimal rounding is
    ''' done.
    ''' </summary>
    Private DistanzaISM As Integer
    ''' <summary>
    ''' Grid column and row of the first star (c1, r1) and the second star (c2, r2), read from Form3
    ''' just before the distance is computed.
    ''' </summary>
    Private c1 As Integer
    Private c2 As Integer
    Private r1 As Integer
    Private r2 As Integer
    ''' <summary>
    ''' Row index where the next giant-satellite search resumes; it is reset to 0 on each load.
    ''' </summary>
    Private ProssimoSatellite As Integer
    ''' <summary>
    ''' Row index where the next terraforming-base search resumes; it is reset to 0 on each load.
    ''' </summary>
    Private ProssimoTerraformato As Integer
    ''' <summary>
    ''' Star index taken from a matching planet row, read by ChiamaStellaPlus and
    ''' GeneraSubSettorePlus.
    ''' </summary>
    Private StellaSat As Integer
    ''' <summary>
    ''' Output buffers for the ChiamaStella family of methods: star letter and group name. Each call
    ''' overwrites them, so a caller must read them before the next call.
    ''' </summary>
    Private TipoStella As String
    Private GruppoSt As String
    ''' <summary>
    ''' Sub-sector code such as "B-3", written by GeneraSubSettorePlus.
    ''' </summary>
    Private SubSetX As String
    ''' <summary>
    ''' First holds the years-per-light-year factor for the current propulsion level, then the
    ''' travel time truncated to two decimals. ViaggioConfermato adds it to the departure date.
    ''' </summary>
    Private TempoAL As Single
    ''' <summary>
    ''' Set when a decided trip is out of range. While it is True and a trip is decided, Button2
    ''' clicks that reach the trip logic do nothing. Only a fresh load clears it.
    ''' </summary>
    Private AnnullaViaggio As Boolean

    ''' <summary>
    ''' Prepares the dialog each time it opens and resets the per-opening state (cursors, cancel
    ''' flag, text buffers).
    ''' </summary>
    Private Sub Form4_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Each button is clipped to an ellipse whose bounding box starts at (10,3) inside the
        ' button. Anything outside the ellipse is neither painted nor clickable.
        Dim Gp As GraphicsPath = New GraphicsPath()
        Gp.AddEllipse(10, 3, 224, 35)
        Button1.Region = New Region(Gp)

        Dim Gp2 As GraphicsPath = New GraphicsPath()
        Gp2.AddEllipse(10, 3, 407, 48)
        Button2.Region = New Region(Gp2)

        Dim Gp3 As GraphicsPath = New GraphicsPath()
        Gp3.AddEllipse(10, 3, 160, 100)
        Button3.Region = New Region(Gp3)

        Dim Gp4 As GraphicsPath = New GraphicsPath()
        Gp4.AddEllipse(10, 3, 142, 138)
        Button4.Region = New Region(Gp4)

        ' Localizes the fixed captions. Texts set later may overwrite Label9, Label10, Button1 and
        ' Button2.
        If Form3.Inglese = False Then
            Label1.Text = "STELLA"
            Label9.Text = "Nella Stella: "
            Label10.Text = "Nella Stella: "
            Button4.Text = "Cerca una tua Base Terraforming Planetaria"
            Button3.Text = "Cerca un Satellite Gigante"
        Else
            Label1.Text = "STAR"
            Label9.Text = "In the Star: "
            Label10.Text = "In the Star: "
            Button4.Text = "Search for your Planetary Terraforming Base"
            Button3.Text = "Search for a Giant Satellite"
        End If

        Dim i As Integer, j As Integer, ColW As Integer, ColWJ As Integer, k As Integer
        SubSetX = ""

        'Il tasto per il satellite si può premere dopo il 501° turno
        ProssimoSatellite = 0
        ProssimoTerraformato = 0
        ' The satellite search becomes available from turn 502 onward, since the test is strictly
        ' greater than 501.
        If Form3.Turno > 501 Then
            If Form3.Inglese = False Then
                Label9.Text = "Per Cercare:" + vbNewLine + ">Premi il pulsante<"
            Else
                Label9.Text = "To Search:" + vbNewLine + ">Press the button<"
            End If
            Button3.Visible = True
            Label9.Visible = True
        Else
            Button3.Visible = False
            Label9.Visible = False
        End If

        'Il tasto ricerca Base Terraforming si mostra solo se si ha la relativa scoperta
        Label10.Visible = False
        Button4.Visible = False
        ' Only slots 0 to 53 of the discovery history are checked. The first slot holding the
        ' value 29 enables the search and stops the scan.
        For i = 0 To 53
            If Form3.StoricoScoperte(i) = 29 Then
                If Form3.Inglese = False Then
                    Label10.Text = "Per Cercare:" + vbNewLine + ">Premi il pulsante<"
                Else
                    Label10.Text = "To Search:" + vbNewLine + ">Press the button<"
                End If
                Button4.Visible = True
                Label10.Visible = True
                Exit For
            End If
        Next

        'BASE DI RICERCA
        'Ricerca la Base sulla cui performance si basa il Punteggio della Cultura
        For i = 0 To 7
            ' Picks the row of OttoCulture whose first column matches the player's star group. If
            ' no row matches, j keeps its default 0 and row 0 is used below.
            If Form3.OttoCulture(i, 0) = Form3.GruppoStellare Then
                j = i
                Exit For
            End If
        Next
        Dim fTrovatoS As Boolean
        fTrovatoS = False
        ' Looks for the selected star among the seven entries of that culture's row. The column
        ' where it is found picks a block of discovery slots.
        For i = 0 To 6
            If Form3.StelleAntiche(j, i) = Form3.Stella Then
                fTrovatoS = True
                ColWJ = i
                Exit For
            End If
        Next

        'Se la stella non è culla della civiltà
        If fTrovatoS = False Then
            Label8.Text = ""
        Else
            ' Each column maps to a block of 8 history slots, capped at slot 53. For example,
            ' column 6 gives slots 48 to 55, cut to 48 to 53, and column 2 gives slots 16 to 23.
            ColW = ColWJ * 8
            k = ColW + 7
            If k >= 53 Then
                k = 53
            End If

            If Form3.Inglese = False Then
                Label8.Text = "BASE DI RICERCA:" + vbNewLine
            Else
                Label8.Text = "RESEARCH BASIS:" + vbNewLine
            End If
            For i = ColW To k
                ' Slots holding 100 are left out. Every value that is listed is followed by a
                ' comma, including the last one.
                If Form3.StoricoScoperte(i) <> 100 Then
                    Label8.Text += Form3.StoricoScoperte(i) & ","
                End If
            Next
        End If

        'Altro
        AnnullaViaggio = False
        TipoStella = ""
        GruppoSt = ""
        Button1.Text = "OK"

        ' When the current ship is flagged for missions, Button1 and Button2 get captions that
        ' other handlers recognize. "ASTRONAVE PRONTA" / "SPACESHIP READY" makes Button2 ignore
        ' clicks.
        If Form3.CercaMissioni(Form3.IxAstro) = True Then
            If Form3.Inglese = False Then 'ITALIANO
                Button1.Text = "CERCA MISSIONI"
                Button2.Text = "ASTRONAVE PRONTA"
            Else 'ENGLISH
                Button1.Text = "SEARCH FOR MISSIONS"
                Button2.Text = "SPACESHIP READY"
            End If
            Label5.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Finds the next planet row for the player's star group where column 2 is 0 and column 16 is
    ''' 3. It reports that planet's star, group and sub-sector.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        Dim i As Integer

        ' Search cursor: each click resumes from the row after the last match. It wraps to row 0
        ' after passing row 319, or after a search that finds nothing.
        If ProssimoTerraformato > 319 Then
            ProssimoTerraformato = 0
        End If

        ' The not-found message is written first and is only replaced when a row matches, so an
        ' empty scan leaves it on screen.
        If Form3.Inglese = False Then
            Label10.Text = "Risultato Ricerca:" + vbNewLine + "BASE NON TROVATA"
        Else
            Label10.Text = "Search Result:" + vbNewLine + "BASE NOT FOUND"
        End If

        For i = ProssimoTerraformato To 319

            If Form3.MappaDeiPianeti(i, 1) = Form3.GruppoStellare And Form3.MappaDeiPianeti(i, 2) = 0 And Form3.MappaDeiPianeti(i, 16) = 3 Then

                ' Column 0 of the row gives the star index. The two helpers turn it into names and
                ' a sub-sector code through the shared fields.
                StellaSat = Form3.MappaDeiPianeti(i, 0)
                ChiamaStellaPlus()
                GeneraSubSettorePlus()

                If Form3.Inglese = False Then 'ITALIANO
                    Label10.Text = "Almeno una:" + vbNewLine + "in " + TipoStella + vbNewLine + GruppoSt + vbNewLine + "SubSettore Galattico: " + SubSetX
                Else 'ENGLISH
                    Label10.Text = "At least one:" + vbNewLine + "in " + TipoStella + vbNewLine + GruppoSt + vbNewLine + "Galactic SubSector: " + SubSetX
                End If

                ProssimoTerraformato = i + 1

                Exit For
            End If

        Next
        ' A loop that finishes without Exit For leaves i at 320, so this test catches exactly the
        ' case where no row matched from the cursor onward.
        If i > 319 Then ProssimoTerraformato = 0

    End Sub

    ''' <summary>
    ''' Finds the next planet row whose column 8 equals 4 and reports its star, group and
    ''' sub-sector. No group filter is applied here.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        Dim i As Integer

        ' The cursor wraps only after it has passed row 319. A search that finds nothing leaves
        ' the cursor where it was, so the next click scans the same range again.
        If ProssimoSatellite > 319 Then
            ProssimoSatellite = 0
        End If

        If Form3.Inglese = False Then 'ITALIANO
            Label9.Text = "Risultato Ricerca:" + vbNewLine + "NESSUN SATELLITE"
        Else 'ENGLISH
            Label9.Text = "Search Result:" + vbNewLine + "NO SATELLITE"
        End If

        For i = ProssimoSatellite To 319

            If Form3.MappaDeiPianeti(i, 8) = 4 Then

                StellaSat = Form3.MappaDeiPianeti(i, 0)
                ChiamaStellaPlus()
                GeneraSubSettorePlus()

                If Form3.Inglese = False Then 'ITALIANO
                    Label9.Text = "Almeno uno:" + vbNewLine + "in " + TipoStella + vbNewLine + GruppoSt + vbNewLine + "Sub-Settore Galattico: " + SubSetX
                Else 'ENGLISH
                    Label9.Text = "At least one:" + vbNewLine + "in " + TipoStella + vbNewLine + GruppoSt + vbNewLine + "Galattic Sub-Sector: " + SubSetX
                End If

                ' Resuming one row after the match makes repeated clicks step through every
                ' matching row in order.
                ProssimoSatellite = i + 1

                Exit For
            End If

        Next

    End Sub

    ''' <summary>
    ''' The caption of Button2 is the state of the trip dialog. Captions that mark a finished or
    ''' blocked state end the click at once, so every comparison below must match the exact
    ''' localized strings set elsewhere in this form.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        If Form3.Inglese = False Then
            If Button2.Text = "STESSA STELLA CONFERMATA" Or Button2.Text = "ASTRONAVE PRONTA" Or Button2.Text = "ASTRONAVE IN VIAGGIO" Or Button2.Text = "SOLO VIAGGI INTERPLANETARI" Then
                Exit Sub
            End If
        Else
            If Button2.Text = "SAME STAR CONFIRMED" Or Button2.Text = "SPACESHIP READY" Or Button2.Text = "SPACESHIP ON THE MOVE" Or Button2.Text = "ONLY INTERPLANETARY TRIPS" Then
                Exit Sub
            End If
        End If

        ' The confirm caption only appears after a second star has been chosen for a decided trip
        ' within range. Clicking it raises ViaggioOk, which the branches below then act on.
        If Form3.Inglese = False Then
            If Button2.Text = "CONFERMA IL VIAGGIO DELL'ASTRONAVE" Then
                Form3.ViaggioOk = True
            End If
        Else
            If Button2.Text = "CONFIRM SPACESHIP TRAVEL" Then
                Form3.ViaggioOk = True
            End If
        End If

        ' This branch is empty on purpose: an out-of-range decided trip leaves the click without
        ' effect.
        If AnnullaViaggio = True And Form3.ViaggioDeciso = True Then 'Per fare in modo di annullare il viaggio se richiesto

        ElseIf Form3.ViaggioOk = True And Form3.ViaggioDeciso = True And Not Form3.Stella1 = Form3.Stella2 Then

            ' A value of 5 in column 0 of the trip row only produces a message. Nothing is
            ' recorded and the flags stay as they are.
            If Form3.ViaggioAsG(Form3.IxViaggio, 0) = 5 Then

                If Form3.Inglese = False Then 'ITALIANO
                    MessageBox.Show("QUEST'ASTRONAVE NON PUO' VIAGGIARE INTERSTELLARE," + vbNewLine + "PERCIO' ENTRERA' SUBITO IN ORBITA IN ATTESA" + vbNewLine + "DI NUOVE ISTRUZIONI.")
                Else 'ENGLISH
                    MessageBox.Show("THIS SPACESHIP CANNOT TRAVEL BETWEEN THE STARS," + vbNewLine + "THEREFORE IT WILL GO IN ORBIT WAITING" + vbNewLine + "FOR NEW INSTRUCTIONS.")
                End If

            Else 'Se il viaggio è confermato

                ViaggioConfermato()

                If Form3.Inglese = False Then 'ITALIANO
                    Button2.Text = "INSERISCI QUESTA COME LA PRIMA STELLA"
                    Label5.Text = "          PER DISTANZE INTERSTELLARI"
                Else 'ENGLISH
                    Button2.Text = "INSERT THIS AS THE FIRST STAR"
                    Label5.Text = "          FOR INTERSTELLAR DISTANCES"
                End If
                Label6.Text = ""
                Label7.Text = ""

                ' Clears every trip flag so the next click starts again at the first-star branch.
                Form3.ViaggioOk = False
                Form3.ViaggioDeciso = False
                Form3.Cliccato = False
                Button1.Text = "OK"

            End If

        ElseIf Form3.Cliccato = True Then 'Se clicca il tasto Button2 una seconda volta

            ' Second click: the star now selected on the map becomes the destination. The text set
            ' below depends on whether a trip is decided, the two stars differ, and propulsion is
            ' at least level 3.
            Form3.Stella2 = Form3.Stella
            If Form3.ViaggioDeciso = True Then

                If Form3.Stella1 = Form3.Stella2 Then

                    If Form3.Inglese = False Then 'ITALIANO
                        Button2.Text = "STESSA STELLA CONFERMATA"
                        Button1.Text = "SCEGLI IL PIANETA"
                    Else 'ENGLISH
                        Button2.Text = "SAME STAR CONFIRMED"
                        Button1.Text = "CHOOSE THE PLANET"
                    End If

                ElseIf Form3.LivelloPropulsione >= 3 Then

                    If Form3.Inglese = False Then 'ITALIANO
                        Button2.Text = "CONFERMA IL VIAGGIO DELL'ASTRONAVE"
                        Button1.Text = "ANNULLA"
                    Else 'ENGLISH
                        Button2.Text = "CONFIRM SPACESHIP TRAVEL"
                        Button1.Text = "CANCEL"
                    End If

                Else

                    If Form3.Inglese = False Then 'ITALIANO
                        MessageBox.Show("LA PROPULSIONE DELLE TUE ASTRONAVI NON E'" + vbNewLine + "SUFFICIENTE PER UN VIAGGIO INTERSTELLARE.")
                        Button1.Text = "ANNULLA"
                        Button2.Text = "SOLO VIAGGI INTERPLANETARI"
                    Else 'ENGLISH
                        MessageBox.Show("THE PROPULSION OF YOUR SPACESHIPS IS NOT" + vbNewLine + "ENOUGH FOR AN INTERSTELLAR JOURNEY.")
                        Button1.Text = "CANCEL"
                        Button2.Text = "ONLY INTERPLANETARY TRIPS"
                    End If

                End If

            Else

                If Form3.Inglese = False Then 'ITALIANO
                    Button2.Text = "INSERISCI QUESTA COME LA PRIMA STELLA"
                Else 'ENGLISH
                    Button2.Text = "INSERT THIS AS THE FIRST STAR"
                End If

            End If

            ' The distance is measured even when no trip is decided, so the dialog also works as a
            ' plain distance tool.
            c1 = Form3.ColonneGalassia(Form3.Stella1)
            c2 = Form3.ColonneGalassia(Form3.Stella2)
            r1 = Form3.RigheGalassia(Form3.Stella1)
            r2 = Form3.RigheGalassia(Form3.Stella2)
            ' Example: first star at (3,4) and second at (7,10) give sqrt(16+36)=7.2111. Times 100
            ' that is 721.11, CInt rounds it to 721, and dividing back gives 7.21.
            DistanzaIS = Math.Sqrt((c2 - c1) ^ 2 + (r2 - r1) ^ 2)
            DistanzaIS = DistanzaIS * 100
            DistanzaISM = CInt(DistanzaIS)
            DistanzaIS = DistanzaISM / 100
            ' ChiamaStella reads Form3.Stella, which is the second star at this point, so the
            ' label names the destination.
            ChiamaStella()
            If Form3.Inglese = False Then 'ITALIANO
                Label6.Text = "STELLA2: " + TipoStella + " " + GruppoSt
                Label7.Text = "DISTANZA INTERSTELLARE" + vbNewLine + "CIRCA " & DistanzaIS & " ANNI-LUCE"
            Else 'ENGLISH
                Label6.Text = "STAR2: " + TipoStella + " " + GruppoSt
                Label7.Text = "INTERSTELLAR DISTANCE" + vbNewLine + "ABOUT " & DistanzaIS & " LIGHT-YEARS"
            End If

            ' Resetting Cliccato means the next plain click is treated as a new first star, unless
            ' the caption routes it to confirm or to a locked state.
            Form3.Cliccato = False
            Form3.dCompleta = True

            Dim Temp1 As Integer

            ' Levels 3 to 5 have a maximum range of 9, 18 and 25. Levels 6 and 7 have no limit.
            ' Any other level only gets an interplanetary-only notice. Travel time is the distance
            ' times a per-level factor, truncated to two decimals.
            Select Case Form3.LivelloPropulsione

                Case 3
                    ' Going over the range ends the click here. For a decided trip it also raises
                    ' AnnullaViaggio, which disables the later confirm click.
                    If DistanzaIS > 9 Then
                        If Not Form3.Inglese Then 'ITALIANO
                            MessageBox.Show("IMPOSSIBILE! IL RAGGIO D'AZIONE CON LA TUA PROPULSIONE" + vbNewLine + "A FUSIONE NUCLEARE E' MASSIMO DI 9 ANNI-LUCE.")
                        Else 'ENGLISH
                            MessageBox.Show("IMPOSSIBLE! THE LONGEST ACTION RADIUS OF YOUR" + vbNewLine + "PROPULSION WITH NUCLEAR FUSION IS 9 LIGHT-YEARS.")
                        End If
                        If Form3.ViaggioDeciso Then
                            AnnullaViaggio = True
                        End If
                        Exit Sub
                    Else
                        TempoAL = 5.556
                        ' Example: 5.556 × 7.21 = 40.05876. Times 100 and truncated by Fix that is
                        ' 4005, so the travel time shown is 40.05 years.
                        Temp1 = CInt(Fix(TempoAL * DistanzaIS * 100))
                        TempoAL = Temp1 / 100
                        If Not Form3.Inglese Then 'ITALIANO
                            MessageBox.Show("IL TEMPO DI VIAGGIO CON LA TUA PROPULSIONE" + vbNewLine + "A FUSIONE NUCLEARE E' DI " & TempoAL & " ANNI.")
                        Else 'ENGLISH
                            MessageBox.Show("THE TIME TRAVEL BY MEANS OF YOUR PROPULSION" + vbNewLine + "WITH NUCLEAR FUSION IS " & TempoAL & " YEARS.")
                        End If
                    End If

                Case 4
                    If DistanzaIS > 18 Then
                        If Not Form3.Inglese Then 'ITALIANO
                            MessageBox.Show("IMPOSSIBILE! IL RAGGIO D'AZIONE CON LA TUA PROPULSIONE" + vbNewLine + "AD ANTIMATERIA STANDARD E' MASSIMO DI 18 ANNI-LUCE.")
                        Else 'ENGLISH
                            MessageBox.Show("IMPOSSIBLE! THE LONGEST ACTION RADIUS OF YOUR" + vbNewLine + "PROPULSION WITH ANTIMATTER IS 18 LIGHT-YEARS.")
                        End If
                        If Form3.ViaggioDeciso Then
                            AnnullaViaggio = True
                        End If
                        Exit Sub
                    Else
                        TempoAL = 2.778
                        Temp1 = CInt(Fix(TempoAL * DistanzaIS * 100))
                        TempoAL = Temp1 / 100
                        If Not Form3.Inglese Then 'ITALIANO
                            MessageBox.Show("IL TEMPO DI VIAGGIO CON LA TUA PROPULSIONE" + vbNewLine + "STANDARD AD ANTIMATERIA E' DI " & TempoAL & " ANNI.")
                        Else 'ENGLISH
                            MessageBox.Show("THE TIME TRAVEL BY MEANS OF YOUR STANDARD" + vbNewLine + "PROPULSION WITH ANTIMATTER IS " & TempoAL & " YEARS.")
                        End If
                    End If

                Case 5
                    If DistanzaIS > 25 Then
                        If Not Form3.Inglese Then 'ITALIANO
                            MessageBox.Show("IMPOSSIBILE! IL RAGGIO D'AZIONE DELLA TUA PROPULSIONE" + vbNewLine + "AVANZATA AD ANTIMATERIA E' MASSIMO DI 25 ANNI-LUCE.")
                        Else 'ENGLISH
                            MessageBox.Show("IMPOSSIBLE! THE LONGEST ACTION RADIUS OF YOUR" + vbNewLine + "PROPULSION WITH ANTIMATTER IS 25 LIGHT-YEARS.")
                        End If
                        If Form3.ViaggioDeciso Then
                            AnnullaViaggio = True
                        End If
                        Exit Sub
                    Else
                        TempoAL = 2
                        Temp1 = CInt(Fix(TempoAL * DistanzaIS * 100))
                        TempoAL = Temp1 / 100
                        If Not Form3.Inglese Then 'ITALIANO
                            MessageBox.Show("IL TEMPO DI VIAGGIO CON LA TUA PROPULSIONE" + vbNewLine + "AVANZATA AD ANTIMATERIA E' DI " & TempoAL & " ANNI.")
                        Else 'ENGLISH
                            MessageBox.Show("THE TIME TRAVEL BY MEANS OF YOUR ADVANCED" + vbNewLine + "PROPULSION WITH ANTIMATTER IS " & TempoAL & " YEARS.")
                        End If
                    End If

                Case 6
                    TempoAL = 1.429
                    Temp1 = CInt(Fix(TempoAL * DistanzaIS * 100))
                    TempoAL = Temp1 / 100
                    If Not Form3.Inglese Then 'ITALIANO
                        MessageBox.Show("IL TEMPO DI VIAGGIO CON LA TUA PROPULSIONE STANDARD" + vbNewLine + "A COLLETTORI D'IDROGENO E' DI " & TempoAL & " ANNI.")
                    Else 'ENGLISH
                        MessageBox.Show("THE TIME TRAVEL BY MEANS OF YOUR PROPULSION" + vbNewLine + "WITH HYDROGEN COLLECTORS IS " & TempoAL & " YEARS.")
                    End If

                Case 7
                    TempoAL = 1.176
                    Temp1 = CInt(Fix(TempoAL * DistanzaIS * 100))
                    TempoAL = Temp1 / 100
                    If Not Form3.Inglese Then 'ITALIANO
                        MessageBox.Show("IL TEMPO DI VIAGGIO CON LA TUA PROPULSIONE AVANZATA" + vbNewLine + "A COLLETTORI D'IDROGENO E' DI " & TempoAL & " ANNI.")
                    Else 'ENGLISH
                        MessageBox.Show("THE TIME TRAVEL BY MEANS OF YOUR PROPULSION" + vbNewLine + "WITH HYDROGEN COLLECTORS IS " & TempoAL & " YEARS.")
                    End If

                Case Else
                    If Not Form3.Inglese Then 'ITALIANO
                        MessageBox.Show("AL MOMENTO, SONO CONSENTITI SOLO VIAGGI INTERPLANETARI.")
                    Else 'ENGLISH
                        MessageBox.Show("AT THE MOMENT, ONLY INTERPLANETARY TRAVELS ARE ALLOWED.")
                    End If

            End Select

        Else 'Se SCEGLIE LA PRIMA STELLA

            ' First click: the selected star is stored as the origin before any check, so a
            ' rejected choice still overwrites Stella1.
            Form3.Stella1 = Form3.Stella
            ' For a decided trip, the origin must be FirstStar unless OpzioneAstronave is set.
            ' When the check fails, Cliccato stays False and the next click is again treated as a
            ' first-star choice.
            If Form3.ViaggioDeciso And Form3.Stella1 <> Form3.FirstStar Then 'Se il viaggio è deciso e si cambia la prima stella

                'Se l'astronave ha un atterraggio forzato e non ha l'autopilota
                If Form3.OpzioneAstronave = False Then

                    ChiamaFirstStar()

                    If Form3.Inglese = False Then 'ITALIANO
                        MessageBox.Show("DEVI SCEGLIERE LA STELLA: " + TipoStella + " " + GruppoSt + "," + vbNewLine + "IN CUI L'ASTRONAVE E' STATA PRODOTTA O IN SCALO!")
                    Else 'ENGLISH
                        MessageBox.Show("YOU SHOULD CHOOSE THE STAR: " + TipoStella + " " + GruppoSt + "," + vbNewLine + "BECAUSE IT WAS PRODUCED OR WAS IN A SPACEPORT STOPOVER THERE!")
                    End If
                    Exit Sub
                End If

            End If

            If Form3.Inglese = False Then 'ITALIANO
                Button2.Text = "INSERISCI LA SECONDA STELLA DALLA MAPPA"
            Else 'ENGLISH
                Button2.Text = "INSERT THE SECOND STAR FROM THE MAP"
            End If
            ChiamaStella()
            If Form3.Inglese = False Then 'ITALIANO
                Label5.Text = "STELLA1: " + TipoStella + " " + GruppoSt
            Else 'ENGLISH
                Label5.Text = "STAR1: " + TipoStella + " " + GruppoSt
            End If
            Label6.Text = ""
            Label7.Text = ""
            ' Marks that the first star is set, so the next click goes to the second-star branch.
            ' dCompleta stays False until a distance has been computed.
            Form3.Cliccato = True
            Form3.dCompleta = False

        End If

    End Sub

    ''' <summary>
    ''' Splits a star index into a group (index divided by 5, rounded down) and a letter (the
    ''' remainder). For example, star 37 gives group 7, "CONO", and remainder 2, "GAMMA". Groups
    ''' outside 0 to 15 leave GruppoSt unchanged.
    ''' </summary>
    Private Sub ChiamaStella()

        Dim GruppoS As Integer
        GruppoS = CInt(Math.Floor(Form3.Stella / 5))

        Select Case (Form3.Stella - (GruppoS * 5))

            Case 0
                TipoStella = "ALPHA"

            Case 1
                TipoStella = "BETA"

            Case 2
                TipoStella = "GAMMA"

            Case 3
                TipoStella = "DELTA"

            Case 4
                TipoStella = "EPSILON"

            Case Else

        End Select

        Select Case GruppoS

            Case 0
                GruppoSt = "CIELO AZZURRO"

            Case 1
                GruppoSt = "RONDINE "
            Case 2
                GruppoSt = "LIBELLULA"

            Case 3
                GruppoSt = "PETTIROSSO"

            Case 4
                GruppoSt = "FARFALLA"

            Case 5
                GruppoSt = "ZAFFIRO"

            Case 6
                GruppoSt = "PIRAMIDE"

            Case 7
                GruppoSt = "CONO"

            Case 8
                GruppoSt = "PINGUINO"

            Case 9
                GruppoSt = "SALMONE"

            Case 10
                GruppoSt = "CORALLO"

            Case 11
                GruppoSt = "ROMBO"

            Case 12
                GruppoSt = "SCOIATTOLO"

            Case 13
                GruppoSt = "CASTORO"

            Case 14
                GruppoSt = "ELEFANTE"

            Case 15
                GruppoSt = "CONCHIGLIA"


        End Select

    End Sub

    ''' <summary>
    ''' Same mapping as ChiamaStella, applied to Form3.FirstStar, which is used to name the star a
    ''' decided trip must start from.
    ''' </summary>
    Private Sub ChiamaFirstStar()

        Dim GruppoS As Integer
        GruppoS = CInt(Math.Floor(Form3.FirstStar / 5))

        Select Case (Form3.FirstStar - (GruppoS * 5))

            Case 0
                TipoStella = "ALPHA"

            Case 1
                TipoStella = "BETA"

            Case 2
                TipoStella = "GAMMA"

            Case 3
                TipoStella = "DELTA"

            Case 4
                TipoStella = "EPSILON"

            Case Else

        End Select

        Select Case GruppoS

            Case 0
                GruppoSt = "CIELO AZZURRO"

            Case 1
                GruppoSt = "RONDINE "
            Case 2
                GruppoSt = "LIBELLULA"

            Case 3
                GruppoSt = "PETTIROSSO"

            Case 4
                GruppoSt = "FARFALLA"

            Case 5
                GruppoSt = "ZAFFIRO"

            Case 6
                GruppoSt = "PIRAMIDE"

            Case 7
                GruppoSt = "CONO"

            Case 8
                GruppoSt = "PINGUINO"

            Case 9
                GruppoSt = "SALMONE"

            Case 10
                GruppoSt = "CORALLO"

            Case 11
                GruppoSt = "ROMBO"

            Case 12
                GruppoSt = "SCOIATTOLO"

            Case 13
                GruppoSt = "CASTORO"

            Case 14
                GruppoSt = "ELEFANTE"

            Case 15
                GruppoSt = "CONCHIGLIA"


        End Select

    End Sub

    ''' <summary>
    ''' Same mapping as ChiamaStella, applied to Form3.FirstStar2, which names the star required for
    ''' a mission.
    ''' </summary>
    Private Sub ChiamaFirstStar2()

        Dim GruppoS As Integer
        GruppoS = CInt(Math.Floor(Form3.FirstStar2 / 5))

        Select Case (Form3.FirstStar2 - (GruppoS * 5))

            Case 0
                TipoStella = "ALPHA"

            Case 1
                TipoStella = "BETA"

            Case 2
                TipoStella = "GAMMA"

            Case 3
                TipoStella = "DELTA"

            Case 4
                TipoStella = "EPSILON"

            Case Else

        End Select

        Select Case GruppoS

            Case 0
                GruppoSt = "CIELO AZZURRO"

            Case 1
                GruppoSt = "RONDINE "
            Case 2
                GruppoSt = "LIBELLULA"

            Case 3
                GruppoSt = "PETTIROSSO"

            Case 4
                GruppoSt = "FARFALLA"

            Case 5
                GruppoSt = "ZAFFIRO"

            Case 6
                GruppoSt = "PIRAMIDE"

            Case 7
                GruppoSt = "CONO"

            Case 8
                GruppoSt = "PINGUINO"

            Case 9
                GruppoSt = "SALMONE"

            Case 10
                GruppoSt = "CORALLO"

            Case 11
                GruppoSt = "ROMBO"

            Case 12
                GruppoSt = "SCOIATTOLO"

            Case 13
                GruppoSt = "CASTORO"

            Case 14
                GruppoSt = "ELEFANTE"

            Case 15
                GruppoSt = "CONCHIGLIA"


        End Select

    End Sub

    ''' <summary>
    ''' Same mapping, applied to StellaSat from the search buttons. Unlike the other variants,
    ''' out-of-range remainders or groups get explicit fallback texts instead of keeping the
    ''' previous values.
    ''' </summary>
    Private Sub ChiamaStellaPlus()

        Dim GruppoS As Integer
        GruppoS = CInt(Math.Floor(StellaSat / 5))

        Select Case (StellaSat - (GruppoS * 5))

            Case 0
                TipoStella = "ALPHA"

            Case 1
                TipoStella = "BETA"

            Case 2
                TipoStella = "GAMMA"

            Case 3
                TipoStella = "DELTA"

            Case 4
                TipoStella = "EPSILON"

            Case Else
                TipoStella = "Oops..."

        End Select

        Select Case GruppoS

            Case 0
                GruppoSt = "CIELO AZZURRO"

            Case 1
                GruppoSt = "RONDINE "
            Case 2
                GruppoSt = "LIBELLULA"

            Case 3
                GruppoSt = "PETTIROSSO"

            Case 4
                GruppoSt = "FARFALLA"

            Case 5
                GruppoSt = "ZAFFIRO"

            Case 6
                GruppoSt = "PIRAMIDE"

            Case 7
                GruppoSt = "CONO"

            Case 8
                GruppoSt = "PINGUINO"

            Case 9
                GruppoSt = "SALMONE"

            Case 10
                GruppoSt = "CORALLO"

            Case 11
                GruppoSt = "ROMBO"

            Case 12
                GruppoSt = "SCOIATTOLO"

            Case 13
                GruppoSt = "CASTORO"

            Case 14
                GruppoSt = "ELEFANTE"

            Case 15
                GruppoSt = "CONCHIGLIA"

            Case Else

                If Form3.Inglese = False Then 'ITALIANO
                    GruppoSt = "Introvabile."
                Else 'ENGLISH
                    GruppoSt = "Unobtainable."
                End If

        End Select

    End Sub

    ''' <summary>
    ''' Turns the sub-sector number of StellaSat into a code. Values 0 to 3 become A-1 to A-4 and
    ''' values 4 to 7 become B-1 to B-4; for example, 6 gives B-3. Any other value yields an empty
    ''' code.
    ''' </summary>
    Private Sub GeneraSubSettorePlus()

        Dim Temp1 As Integer, Temp2 As Integer
        Dim Gsub As String = ""

        If Form3.SubSettoreG(StellaSat) > 3 Then
            Temp1 = Form3.SubSettoreG(StellaSat) - 4
            Temp2 = 1
        Else
            Temp1 = Form3.SubSettoreG(StellaSat)
            Temp2 = 0
        End If

        Select Case Temp2

            Case 0
                Select Case Temp1

                    Case 0
                        Gsub = "A-1"
                    Case 1
                        Gsub = "A-2"
                    Case 2
                        Gsub = "A-3"
                    Case 3
                        Gsub = "A-4"
                End Select

            Case 1
                Select Case Temp1

                    Case 0
                        Gsub = "B-1"
                    Case 1
                        Gsub = "B-2"
                    Case 2
                        Gsub = "B-3"
                    Case 3
                        Gsub = "B-4"
                End Select

        End Select

        SubSetX = Gsub

    End Sub

    ''' <summary>
    ''' Records the confirmed trip in the trip tables at row IxViaggio, announces it, and marks the
    ''' route on the galaxy map.
    ''' </summary>
    Private Sub ViaggioConfermato()

        ' Column 4 takes 2, columns 1 and 3 take the origin and column 2 the destination. When
        ' SpNuovoScelto is set, column 4 is overwritten below with 6.
        Form3.ViaggioAsG(Form3.IxViaggio, 4) = 2
        Form3.ViaggioAsG(Form3.IxViaggio, 1) = Form3.Stella1
        Form3.ViaggioAsG(Form3.IxViaggio, 2) = Form3.Stella2
        Form3.ViaggioAsG(Form3.IxViaggio, 3) = Form3.Stella1
        ' Departure is the turn plus 2500.5 and arrival adds the travel time. For example, turn
        ' 600 with 40.05 years gives 3100.5 and 3140.55.
        Form3.DateVsG(Form3.IxViaggio, 0) = 2500.5 + Form3.Turno
        Form3.DateVsG(Form3.IxViaggio, 1) = 2500.5 + Form3.Turno + TempoAL
        Form3.ViaggioDeciso = False

        If Form3.Inglese = False Then 'ITALIANO
            Button2.Text = "INSERISCI QUESTA COME LA PRIMA STELLA"
            Label5.Text = "          PER DISTANZE INTERSTELLARI"
            Label6.Text = ""
            Label7.Text = ""

            If Not Form3.SpNuovoScelto Then 'Solo se non è stata scelta una nuova fonte di ritorno...
                MessageBox.Show("L'ASTRONAVE E' PARTITA PER UN VIAGGIO INTERSTELLARE.")
            Else 'Altrimenti...
                MessageBox.Show("HAI SCELTO UN NUOVO SPAZIOPORTO PER IL RITORNO" + vbNewLine + "e inviato a quest'ultimo l'astronave in un viaggio" + vbNewLine + "interstellare.")
                Form3.ViaggioAsG(Form3.IxViaggio, 4) = 6
                Form3.SpazioportoExtra(Form3.IxViaggio) = 100
                Form3.OpzioneCambioSp(Form3.IxViaggio) = False
            End If

        Else 'ENGLISH

            Button2.Text = "INSERT THIS AS THE FIRST STAR"
            Label5.Text = "          FOR INTERSTELLAR DISTANCES"
            Label6.Text = ""
            Label7.Text = ""

            If Not Form3.SpNuovoScelto Then 'Solo se non è stata scelta una nuova fonte di ritorno...
                MessageBox.Show("THE SPACESHIP LEFT FOR AN INTERSTELLAR JOURNEY.")
            Else
                MessageBox.Show("YOU HAVE JUST CHOSEN A NEW SPACEPORT OF RETURN" + vbNewLine + "and sent the spaceship to the latter in" + vbNewLine + "interstellar journey.")
                Form3.ViaggioAsG(Form3.IxViaggio, 4) = 6
                Form3.SpazioportoExtra(Form3.IxViaggio) = 100
                Form3.OpzioneCambioSp(Form3.IxViaggio) = False
            End If

        End If

        ' Draws straight onto the picture box surface through CreateGraphics. These marks are not
        ' stored in the image, so a later repaint of that control can paint over them.
        Dim traccia As Graphics = Form3.PictureBox1.CreateGraphics()
        Dim W As Integer = 16, H As Integer = 16
        Dim X As Integer, Y As Integer
        Form3.StellaCursoreTemp = Form3.Stella1
        ' Map cells are 10 pixels apart. Moving back 3 pixels centers a 16-pixel ring on the star,
        ' so column 12 gives x = 117.
        X = Form3.ColonneGalassia(Form3.Stella1) * 10 - 3
        Y = Form3.RigheGalassia(Form3.Stella1) * 10 - 3
        traccia.DrawEllipse(Pens.Black, X, Y, W, H)
        ' Three rings of 16, 17 and 15 pixels from the same corner make a thicker outline around
        ' the origin star.
        traccia.DrawEllipse(Pens.Black, X, Y, W + 1, H + 1)
        traccia.DrawEllipse(Pens.Black, X, Y, W - 1, H - 1)
        W = 16 : H = 16
        X = Form3.ColonneGalassia(Form3.OriginStar) * 10 - 3
        Y = Form3.RigheGalassia(Form3.OriginStar) * 10 - 3
        ' The ring color for OriginStar depends on whether GsColore(0,1) lies in 1 to 4.
        If Form3.GsColore(0, 1) >= 1 And Form3.GsColore(0, 1) <= 4 Then
            traccia.DrawEllipse(Pens.White, X, Y, W, H)
        Else
            traccia.DrawEllipse(Pens.Gold, X, Y, W, H)
        End If
        traccia.Dispose()

    End Sub

    ''' <summary>
    ''' Runs several independent checks in a fixed order, each keyed on shared flags or on the
    ''' current caption of Button1. It then always resets the caption and closes the form, so every
    ''' branch gets at most one chance per click.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        'Se risolve correttamente l'enigma per raggiungere la XXXX Galattica
        If Form3.RisolviEg And Form3.IpotesiStella = 100 Then
            Form3.IpotesiStella = Form3.Stella
            If Form3.Inglese = False Then 'ITALIANO
                MessageBox.Show("HAI APPENA SCELTO QUESTA STELLA" + vbNewLine + "COME LA SOLUZIONE DI UN ENIGMA.")
            Else 'ENGLISH
                MessageBox.Show("YOU HAVE JUST CHOSEN THIS STAR" + vbNewLine + "AS A SOLUTION FOR A PUZZLE.")
            End If
        End If

        If Form3.AttivaScambioIS Then

            'Indago per vedere se c'è una stella iniziale di uno scambio culturale, altrimenti oltre non vado
            Dim Trovata As Boolean = False
            ' Accepts the selected star as an exchange origin only if some planet row at this star
            ' belongs to the player's group with column 2 above 0.
            For IndiceL = 0 To 319
                If Form3.Stella = Form3.MappaDeiPianeti(IndiceL, 0) And Form3.MappaDeiPianeti(IndiceL, 1) = Form3.GruppoStellare And Form3.MappaDeiPianeti(IndiceL, 2) > 0 Then
                    Trovata = True
                    Exit For
                End If
            Next
            If Trovata = False And Not Form3.StellaASvero Then
                If Form3.Inglese = False Then
                    MessageBox.Show("...PURTROPPO NON PUOI SCEGLIERE QUESTA STELLA" + vbNewLine + "COME PARTENZA DELLO SCAMBIO CULTURALE, PERCHE'" + vbNewLine + "NON CI SONO PIANETI DELLA TUA CULTURA.")
                Else
                    MessageBox.Show("...UNFORTUNATELY YOU CAN'T CHOOSE THIS STAR" + vbNewLine + "AS DEPARTURE OF A CULTURAL EXCHANGE, BECAUSE" + vbNewLine + "THERE ARE NOT PLANETS OF YOUR CULTURE.")
                End If
            End If
            ' StellaASvero marks that the first exchange star has been taken. Later clicks skip
            ' both the refusal message and the new assignment.
            If Not Form3.StellaASvero And Trovata Then
                Form3.StellaAS(Form3.IndiceScambio) = Form3.Stella
                If Form3.Inglese = False Then
                    MessageBox.Show("HAI APPENA SCELTO LA PRIMA STELLA DI UNO" + vbNewLine + "SCAMBIO CULTURALE INTERSTELLARE." + vbNewLine + "ADESSO SCEGLI LA SECONDA STELLA" + vbNewLine + "SU UN PIANETA DI UN'ALTRA CULTURA.")
                Else
                    MessageBox.Show("YOU HAVE JUST CHOSEN THE FIRST STAR" + vbNewLine + "OF AN INTERSTELLAR CULTURAL EXCHANGE." + vbNewLine + "NOW CHOOSE THE SECOND STAR ON A PLANET" + vbNewLine + "BELONGING TO ANOTHER CULTURE.")
                End If
                Form3.StellaASvero = True
            End If
        End If

        If Form3.Inglese = False Then 'ITALIANO

            If Button1.Text = "CERCA MISSIONI" Then
                ' For a ship flagged for missions, choosing any star other than FirstStar2 only
                ' shows a reminder. The form still closes afterwards.
                If Form3.CercaMissioni(Form3.IxAstro) = True And Not Form3.Stella = Form3.FirstStar2 Then
                    ChiamaFirstStar2()
                    MessageBox.Show("DEVI SCEGLIERE LA STELLA: " + TipoStella + " " + GruppoSt + "," + vbNewLine + "IN CUI L'ASTRONAVE COMPIE LA SUA MISSIONE!")
                End If
            End If

        Else 'ENGLISH

            If Button1.Text = "SEARCH FOR MISSIONS" Then
                If Form3.CercaMissioni(Form3.IxAstro) = True And Not Form3.Stella = Form3.FirstStar2 Then
                    ChiamaFirstStar2()
                    MessageBox.Show("YOU SHOULD CHOOSE THE STAR: " + TipoStella + " " + GruppoSt + "," + vbNewLine + "WHERE THE SPACESHIP ACCOMPLISH THE MISSION!")
                End If
            End If

        End If

        If Form3.Inglese = False Then

            ' Cancelling a decided trip points both ends of the route at the origin, stores 100 in
            ' column 3 and 3 in column 4. Both dates become the next turn, for example 3101 at
            ' turn 600.
            If Button1.Text = "ANNULLA" Then

                'RIMETTO I DATI DEL VIAGGIO NELLE CONDIZIONI DI PARTENZA
                Form3.ViaggioAsG(Form3.IxViaggio, 1) = Form3.Stella1
                Form3.ViaggioAsG(Form3.IxViaggio, 2) = Form3.Stella1
                Form3.ViaggioAsG(Form3.IxViaggio, 3) = 100
                Form3.ViaggioAsG(Form3.IxViaggio, 4) = 3
                Form3.DateVsG(Form3.IxViaggio, 0) = 2500 + Form3.Turno + 1
                Form3.DateVsG(Form3.IxViaggio, 1) = 2500 + Form3.Turno + 1
                Form3.ViaggioDeciso = False

                Button2.Text = "INSERISCI QUESTA COME LA PRIMA STELLA"
                Label5.Text = "          PER DISTANZE INTERSTELLARI"
                Label6.Text = ""
                Label7.Text = ""

                MessageBox.Show("L'ASTRONAVE E' ADESSO IN ORBITA.")
            End If

        Else 'ENGLISH

            If Button1.Text = "CANCEL" Then

                'RIMETTO I DATI DEL VIAGGIO NELLE CONDIZIONI DI PARTENZA
                Form3.ViaggioAsG(Form3.IxViaggio, 1) = Form3.Stella1
                Form3.ViaggioAsG(Form3.IxViaggio, 2) = Form3.Stella1
                Form3.ViaggioAsG(Form3.IxViaggio, 3) = 100
                Form3.ViaggioAsG(Form3.IxViaggio, 4) = 3
                Form3.DateVsG(Form3.IxViaggio, 0) = 2500 + Form3.Turno + 1
                Form3.DateVsG(Form3.IxViaggio, 1) = 2500 + Form3.Turno + 1
                Form3.ViaggioDeciso = False

                Button2.Text = "INSERT THIS AS THE FIRST STAR"
                Label5.Text = "          FOR INTERSTELLAR DISTANCES"
                Label6.Text = ""
                Label7.Text = ""

                MessageBox.Show("NOW THE SPACESHIP IS IN ORBIT.")
            End If

        End If

        ' Resetting the caption before closing means the next opening starts from "OK" unless Load
        ' sets the mission captions.
        Button1.Text = "OK"
        Me.Close()

    End Sub
End Class
