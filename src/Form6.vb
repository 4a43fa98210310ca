' Resolves the archaeological find stored in column 8 of the current planet's row of
' Form3.MappaDeiPianeti and turns it into a game result. EsploraReperto may first roll a one-time
' discovery that rewrites Form3.StoricoScoperte. It then branches on the find type: sites go
' through EsploraSito, a vanished star may instead hand the player a free planet near their origin
' star, and an abandoned embassy may instead open an embassy with another culture. Each outcome
' that uses up the find writes 0 back to column 8, so the leading zero check blocks a second
' exploration. Results appear in the modal dialogs Form10, Form12 and Form15 or in a MessageBox,
' and Button7's caption switches to an explored text in the language picked by Form3.Inglese.
Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button

    ''' <summary>
    ''' Set just before each ChiamaGruppo call in the embassy branch, from column 0 of
    ''' Form3.GsColore for the chosen culture.
    ''' </summary>
    Dim GStellare As Integer
    ''' <summary>
    ''' Read right after ChiamaGruppo returns and placed under the ambassador title in
    ''' Form15.Label7, so it must hold the other culture's name by then.
    ''' </summary>
    Dim AltraCultura As String
    ''' <summary>
    ''' Row index of the culture that just received an embassy; it is Public so code outside this
    ''' form can read it, and it is left unchanged when no embassy opens.
    ''' </summary>
    Public IxAmbasciata As Integer
    ''' <summary>
    ''' Reads the find type from Form3.MappaDeiPianeti(Form3.IxPianeta, 8) and acts on it, with
    ''' every roll drawn from Form3.Sorteggio. A value of 0 means no find and returns at once, and
    ''' values other than 1, 2 or 3 match no case and stay in place.
    ''' </summary>
    Private Sub EsploraReperto()

        ' Column 8 is reset to 0 by every branch that handles a find, so this early exit also
        ' stops the same planet from being explored twice.
        If Form3.MappaDeiPianeti(Form3.IxPianeta, 8) = 0 Then Exit Sub 'nessun reperto

        'popolazione primo reperto?
        If Form3.PrimoReperto = False Then
            ' The one-time roll is only tried while no entry in the 54 slots of StoricoScoperte
            ' already holds 29.
            Dim Trovato As Boolean = False
            For j As Integer = 0 To 53
                If Form3.StoricoScoperte(j) = 29 Then
                    Trovato = True
                    Exit For
                End If
            Next
            If Trovato = False Then 'se non esplorata
                Dim EsitoPopolazioneIntelligente As Boolean
                Randomize()
                ' Next(0, 7) draws one of seven values, so only a draw of 3 succeeds: a
                ' one-in-seven chance. A failed roll leaves PrimoReperto False, so the roll comes
                ' back on later finds, and this find falls through to the normal type handling
                ' below.
                Dim rnd As Integer = Form3.Sorteggio.Next(0, 7)
                If rnd = 3 Then
                    EsitoPopolazioneIntelligente = True
                Else
                    EsitoPopolazioneIntelligente = False
                End If
                If EsitoPopolazioneIntelligente = True Then 'popolazione intelligente
                    'qui forzo la scoperta del pianeta proposto
                    For j As Integer = 0 To 53
                        ' Only the first slot holding 100 is overwritten with 29. If no slot holds
                        ' 100, nothing is recorded, but the find is still consumed and
                        ' PrimoReperto is still set.
                        If Form3.StoricoScoperte(j) = 100 Then
                            Form3.StoricoScoperte(j) = 29
                            ' When the current Progresso target is 29, the running search is
                            ' stopped and its stage counter reset, because that target has just
                            ' been reached.
                            If Form3.Progresso = 29 Then
                                Form3.AvviaRicerca = False
                                Form3.nTappeScoperte = 0
                            End If
                            Exit For
                        End If
                    Next
                    Form3.MappaDeiPianeti(Form3.IxPianeta, 8) = 0 'rimuovo reperto
                    ' Frames Galactopedia entry 29 between dashed rules. ShowDialog blocks, so
                    ' Button7 is relabelled only after the player closes Form10.
                    Form10.Label2.Text = "------------------------------------------------------------------------------------------" & vbCrLf & vbCrLf & Form3.Galactopedia(29) & vbCrLf & vbCrLf & "------------------------------------------------------------------------------------------" & vbCrLf
                    Form10.ShowDialog()
                    If Form3.Inglese = False Then
                        Button7.Text = "REPERTO ESPLORATO"
                    Else
                        Button7.Text = "ARCHAEOLOGICAL FIND EXPLORED"
                    End If

                    ' Setting PrimoReperto here makes the roll above happen at most once per game
                    ' state. Exit Sub skips the type switch, because the find was already removed.
                    Form3.PrimoReperto = True
                    Exit Sub
                End If
            End If
        End If

        'estrazione tipo reperto
        Select Case Form3.MappaDeiPianeti(Form3.IxPianeta, 8)
            Case 0 'evento

            Case 1 'sito
                ' EsploraSito shows its own dialog first, and the find is removed once that dialog
                ' closes.
                EsploraSito()
                Form3.MappaDeiPianeti(Form3.IxPianeta, 8) = 0 'rimuovo reperto
                If Form3.Inglese = False Then
                    Button7.Text = "SITO ESPLORATO"
                Else
                    Button7.Text = "SITE EXPLORED"
                End If

            Case 2 'stella scomparsa
                'cosa trovo?
                Randomize()
                ' The two existing outcomes are even odds: 0 gives a plain site, 1 tries to place
                ' a lost colony.
                Dim rnd As Integer = Form3.Sorteggio.Next(0, 2) 'estraggo 0-1
                If rnd = 0 Then 'un sito archeologico
                    EsploraSito()
                    Form3.MappaDeiPianeti(Form3.IxPianeta, 8) = 0 'rimuovo reperto
                    If Form3.Inglese = False Then
                        Button7.Text = "REPERTO ESPLORATO"
                    Else
                        Button7.Text = "ARCHAEOLOGICAL FIND EXPLORED"
                    End If

                Else 'trovo colonia perduta
                    ' Grid column and row of Form3.StellaOr, the reference point for measuring how
                    ' close each candidate planet is.
                    Dim Ipotecusa As Integer = Form3.ColonneGalassia(Form3.StellaOr)
                    Dim Ipotecriga As Integer = Form3.RigheGalassia(Form3.StellaOr)

                    Dim Ipotecol, Ipotecri, Irnd, Ipote, IxPianetaNuovo, IxStellaNuova As Integer

                    'cerco un pianeta vuoto il più vicino

                    Dim Distanza As Single = 1000

                    ' Samples 500 random rows of MappaDeiPianeti (indices 0 to 319), not all of
                    ' them. Rows can repeat, so a qualifying row can be missed by chance, and the
                    ' closest qualifying sample wins.
                    For j As Integer = 1 To 500 'sorteggio 500 pianeti a caso
                        Randomize()
                        Irnd = Form3.Sorteggio.Next(0, 320)
                        ' Column 0 of a map row holds a star index, which is used here to look up
                        ' that star's position in ColonneGalassia and RigheGalassia.
                        Ipote = Form3.MappaDeiPianeti(Irnd, 0)
                        Ipotecol = Form3.ColonneGalassia(Ipote)
                        Ipotecri = Form3.RigheGalassia(Ipote)

                        'verifico disponibilità
                        Dim DistApp As Single = Math.Sqrt((Ipotecol - Ipotecusa) ^ 2 + (Ipotecri - Ipotecriga) ^ 2)
                        ' A row qualifies only if column 1 holds 100 and column 3 is at least
                        ' 1000. Only a strictly shorter distance replaces the best, so on ties the
                        ' first sample is kept. Example: origin at column 10, row 4 and candidate
                        ' at column 13, row 8 gives a distance of sqrt(9 + 16) = 5.
                        If Form3.MappaDeiPianeti(Irnd, 1) = 100 And Form3.MappaDeiPianeti(Irnd, 3) >= 1000 Then
                            If DistApp < Distanza Then
                                Distanza = DistApp
                                IxPianetaNuovo = Irnd
                                IxStellaNuova = Ipote
                            End If
                        End If
                    Next

                    ' Distanza starts at 1000 and only drops when a qualifying sample is found, so
                    ' staying at 1000 means no planet was found and the culture award below is
                    ' given instead.
                    If Distanza < 1000 Then

                        'disponibilità
                        Form3.MappaDeiPianeti(IxPianetaNuovo, 1) = Form3.GruppoStellare
                        Form3.MappaDeiPianeti(IxPianetaNuovo, 2) = 1 'base
                        Form3.PopDecim(IxPianetaNuovo) = 1

                        ' Stays 0 if no row of OttoCulture matches GruppoStellare, so the star
                        ' would then be recorded under culture row 0.
                        Dim IxCulturaIdentificata As Integer

                        'propagazione culture

                        'identifico la mia cultura
                        For j As Integer = 0 To 7
                            If Form3.GruppoStellare = Form3.OttoCulture(j, 0) Then
                                IxCulturaIdentificata = j
                                Exit For
                            End If
                        Next
                        ' The new planet's star index goes into the first of the seven
                        ' StelleAntiche slots still holding 100. If all seven are filled, it is
                        ' not recorded.
                        For j As Integer = 0 To 6
                            If Form3.StelleAntiche(IxCulturaIdentificata, j) = 100 Then
                                Form3.StelleAntiche(IxCulturaIdentificata, j) = Form3.MappaDeiPianeti(IxPianetaNuovo, 0)
                                Exit For
                            End If
                        Next

                        ' Set this after choosing the planet, because IxStellaNuova is the star
                        ' index, not the map row.
                        Form3.VisibilitaStelle(IxStellaNuova, 0) = 2

                        Dim NomeInv, NomePiane As String
                        NomeInv = ""
                        NomePiane = ""
                        Dim NumPiaRispConsigliere As Integer
                        Dim resto As Integer
                        ' The star index is split into a quotient and a remainder by 5: the
                        ' remainder picks the Greek letter and the quotient picks the second word.
                        ' Example: star 37 gives quotient 7 and remainder 2, so the message names
                        ' GAMMA CONO. A star of 80 or more gets a quotient above 15, which no case
                        ' matches, so NomePiane stays as initialised.
                        NumPiaRispConsigliere = Math.Floor(CSng(Form3.MappaDeiPianeti(IxPianetaNuovo, 0) / 5))
                        resto = Form3.MappaDeiPianeti(IxPianetaNuovo, 0) - (NumPiaRispConsigliere * 5)
                        Select Case resto
                            Case 0
                                NomeInv = "ALPHA"
                            Case 1
                                NomeInv = "BETA"
                            Case 2
                                NomeInv = "GAMMA"
                            Case 3
                                NomeInv = "DELTA"
                            Case 4
                                NomeInv = "EPSILON"
                        End Select

                        Select Case NumPiaRispConsigliere
                            Case 0
                                NomePiane = "CIELO AZZURRO"
                            Case 1
                                NomePiane = "RONDINE"
                            Case 2
                                NomePiane = "LIBELLULA"
                            Case 3
                                NomePiane = "PETTIROSSO"
                            Case 4
                                NomePiane = "FARFALLA"
                            Case 5
                                NomePiane = "ZAFFIRO"
                            Case 6
                                NomePiane = "PIRAMIDE"
                            Case 7
                                NomePiane = "CONO"
                            Case 8
                                NomePiane = "PINGUINO"
                            Case 9
                                NomePiane = "SALMONE"
                            Case 10
                                NomePiane = "CORALLO"
                            Case 11
                                NomePiane = "ROMBO"
                            Case 12
                                NomePiane = "SCOIATTOLO"
                            Case 13
                                NomePiane = "CASTORO"
                            Case 14
                                NomePiane = "ELEFANTE"
                            Case 15
                                NomePiane = "CONCHIGLIA"
                        End Select

                        ' VediConsigliere2 runs before the picture and text of Form12 are set.
                        ' Button7 is relabelled only after the modal dialog is closed.
                        VediConsigliere2()
                        Form12.PictureBox2.Image = My.Resources.NuovaColonia
                        If Form3.Inglese = False Then
                            Form12.Label1.Text = "HAI SCOPERTO UN PICCOLO POPOLO DISPERSO NELLA GALASSIA" & vbCrLf & "CHE VUOLE UNIRSI ALLA TUA NAZIONE STELLARE." & vbCrLf & vbCrLf & "GUARDA COL FILTRO CULTURE NEL TUO COLORE" & vbCrLf & "PER RITROVARE LA STELLA " & NomeInv & " " & NomePiane & " " & vbCrLf & "INTORNO ALLA QUALE ORBITA IL NUOVO PIANETA."
                            Form12.ShowDialog()
                            Button7.Text = "PIANETA SCOPERTO"
                        Else
                            Form12.Label1.Text = "YOU DISCOVERED A SMALL PEOPLE LOST IN THE GALAXY" & vbCrLf & "WHO WANT TO JOIN YOUR STAR NATION." & vbCrLf & vbCrLf & "LOOK WITH THE CULTURE FILTER SET ON YOUR" & vbCrLf & "COLOR TO FIND THE STAR " & NomeInv & " " & NomePiane & " " & vbCrLf & "AROUND WHICH THE NEW PLANET ORBITS."
                            Form12.ShowDialog()
                            Button7.Text = "PLANET DISCOVERED"
                        End If
                    Else
                        ' Fallback when no planet qualified: only the first culture row matching
                        ' the player's group gains one find in RepertiTot, the same reward
                        ' EsploraSito gives.
                        For j As Integer = 0 To 7
                            If Form3.GruppoStellare = Form3.OttoCulture(j, 0) Then
                                Form3.RepertiTot(j) += 1
                                Exit For
                            End If
                        Next
                        If Form3.Inglese = False Then
                            MessageBox.Show("HAI RICEVUTO UN PREMIO IN PUNTI CULTURA" & vbCrLf & "PROPORZIONALE AL NUMERO DEI TUOI CITTADINI," & vbCrLf & "A MERITO DEL REPERTO SCOPERTO.")
                        Else
                            MessageBox.Show("YOU RECEIVED AN AWARD IN CULTURE POINTS" & vbCrLf & "PROPORTIONAL TO THE NUMBER OF YOUR CITIZENS," & vbCrLf & "AS A MERIT FOR THE DISCOVERED FIND.")
                        End If
                    End If
                    ' Runs on both the colony path and the award path, so the vanished-star find
                    ' is used up either way.
                    Form3.MappaDeiPianeti(Form3.IxPianeta, 8) = 0 'rimuovo reperto


                End If

            Case 3 'ambasciata abbandonata
                Randomize()
                ' Even odds again: 0 treats the abandoned embassy as a plain site, 1 tries to open
                ' an embassy.
                Dim rndmain As Integer = Form3.Sorteggio.Next(0, 2)
                If rndmain = 0 Then 'regno perduto
                    EsploraSito()
                    Form3.MappaDeiPianeti(Form3.IxPianeta, 8) = 0 'rimuovo reperto
                    If Form3.Inglese = False Then
                        Button7.Text = "REPERTO ESPLORATO"
                    Else
                        Button7.Text = "ARCHAEOLOGICAL FIND EXPLORED"
                    End If

                Else 'ambasciata
                    Dim AmbasciataAperta As Boolean = False
                    Dim rnd, IxCulturaScelta As Integer
                    'cerco ambasciata libera da aprire
                    For j As Integer = 0 To 1000
                        Randomize()
                        rnd = Form3.Sorteggio.Next(0, 8)
                        If Form3.Ambasciate(rnd) = False Then
                            'verifica che non ci sarebbe già (possibile solo dopo carica
                            If Form3.OttoCulture(rnd, 0) <> Form3.GruppoStellare Then
                                ' The flag is set before the dialog is shown, so this culture
                                ' cannot be drawn again by later finds.
                                Form3.Ambasciate(rnd) = True
                                IxCulturaScelta = rnd

                                VediConsigliere2()
                                Form12.PictureBox2.Image = My.Resources.AmbasciataAperta
                                If Form3.Inglese = False Then

                                    Form12.Label1.Text = "INCREDIBILE! LA STAZIONE SPAZIALE ABBANDONATA" & vbCrLf & "HA APERTO UN'AMBASCIATA IN UN PIANETA DI UN'ALTRA CULTURA." & vbCrLf & "GUARDA GIA' ENTRO IL PROSSIMO ANNO COL FILTRO CULTURE" & vbCrLf & "TUTTE LE SUE STELLE  VISIBILI."
                                    Form12.ShowDialog()
                                    Button7.Text = "AMBASCIATA APERTA"
                                Else


                                    Form12.Label1.Text = "UNBELIEVABLE! THE ABANDONED SPACE STATION" & vbCrLf & "OPENED AN AMBASSY IN A PLANET OF ANOTHER CULTURE." & vbCrLf & "FROM NOW ON EVERY NEW DELEGATION IS WELCOME" & vbCrLf & "AND YOU CAN LOOK AT ALL ITS VISIBLE STARS" & vbCrLf & "WITH THE CULTURE FILTER."

                                    Form12.ShowDialog()
                                    Button7.Text = "AMBASSY OPENED"
                                End If
                                ' Records the success and the chosen index for the portrait
                                ' selection and the award check that follow.
                                AmbasciataAperta = True
                                IxAmbasciata = IxCulturaScelta
                                Exit For
                            End If
                        End If
                    Next
                    If rndmain = 1 And AmbasciataAperta = True Then
                        ' Column 1 of GsColore picks the portrait. Each block below tests a
                        ' different value, so at most one runs, and a value outside 0 to 7 shows
                        ' no Form15 at all. Value 0 has fixed title text, with a male or female
                        ' portrait chosen at even odds.
                        If Form3.Ambasciate(IxCulturaScelta) = True And Form3.GsColore(IxCulturaScelta, 1) = 0 Then

                            Randomize()
                            Dim Sesso As Integer = Form3.Sorteggio.Next(0, 2) 'estraggo testimonial maschio o femmina
                            If Sesso = 0 Then
                                If Form3.Inglese = False Then
                                    Form15.Label7.Text = "AMBASCIATORE" & vbCrLf & "DEGLI AZZURRIANI" & vbCrLf & "AMBASCIATA APERTA"
                                Else
                                    Form15.Label7.Text = "AMBASSADOR" & vbCrLf & "OF THE AZZURRIANS" & vbCrLf & "AMBASSY OPENED"
                                End If
                                Form15.PictureBox1.Image = My.Resources.AmbasciatoreAzzurro
                            Else
                                If Form3.Inglese = False Then
                                    Form15.Label7.Text = "AMBASCIATRICE" & vbCrLf & "DEGLI AZZURRIANI" & vbCrLf & "AMBASCIATA APERTA"
                                Else
                                    Form15.Label7.Text = "AMBASSADRESS" & vbCrLf & "OF THE AZZURRIANS" & vbCrLf & "AMBASSY OPENED"
                                End If
                                Form15.PictureBox1.Image = My.Resources.AmbasciatriceAzzurra
                            End If
                            Form15.ShowDialog()

                        End If
                        If Form3.Ambasciate(IxCulturaScelta) = True And Form3.GsColore(IxCulturaScelta, 1) = 1 Then

                            ' GStellare must be set before ChiamaGruppo, because AltraCultura is
                            ' read right after that call to fill the label; values 1 to 7 repeat
                            ' this pattern with different portraits and titles.
                            GStellare = Form3.GsColore(IxCulturaScelta, 0)
                            ChiamaGruppo()
                            If Form3.Inglese = False Then
                                Form15.Label7.Text = "AMBASCIATORE" & vbCrLf & AltraCultura
                            Else
                                Form15.Label7.Text = "AMBASSADOR" & vbCrLf & AltraCultura
                            End If
                            Form15.PictureBox1.Image = My.Resources.AmbasciatoreGiallo
                            Form15.ShowDialog()

                        End If
                        If Form3.Ambasciate(IxCulturaScelta) = True And Form3.GsColore(IxCulturaScelta, 1) = 2 Then

                            GStellare = Form3.GsColore(IxCulturaScelta, 0)
                            ChiamaGruppo()
                            If Form3.Inglese = False Then
                                Form15.Label7.Text = "AMBASCIATRICE" & vbCrLf & AltraCultura
                            Else
                                Form15.Label7.Text = "AMBASSADRESS" & vbCrLf & AltraCultura
                            End If
                            Form15.PictureBox1.Image = My.Resources.AmbasciatriceVerde
                            Form15.ShowDialog()

                        End If
                        If Form3.Ambasciate(IxCulturaScelta) = True And Form3.GsColore(IxCulturaScelta, 1) = 3 Then

                            GStellare = Form3.GsColore(IxCulturaScelta, 0)
                            ChiamaGruppo()
                            If Form3.Inglese = False Then
                                Form15.Label7.Text = "AMBASCIATORE" & vbCrLf & AltraCultura
                            Else
                                Form15.Label7.Text = "AMBASSADOR" & vbCrLf & AltraCultura
                            End If
                            Form15.PictureBox1.Image = My.Resources.AmbasciatoreArancio
                            Form15.ShowDialog()

                        End If
                        If Form3.Ambasciate(IxCulturaScelta) = True And Form3.GsColore(IxCulturaScelta, 1) = 4 Then

                            GStellare = Form3.GsColore(IxCulturaScelta, 0)
                            ChiamaGruppo()
                            If Form3.Inglese = False Then
                                Form15.Label7.Text = "AMBASCIATRICE" & vbCrLf & AltraCultura
                            Else
                                Form15.Label7.Text = "AMBASSADRESS" & vbCrLf & AltraCultura
                            End If
                            Form15.PictureBox1.Image = My.Resources.AmbasciatriceRosa
                            Form15.ShowDialog()

                        End If
                        If Form3.Ambasciate(IxCulturaScelta) = True And Form3.GsColore(IxCulturaScelta, 1) = 5 Then

                            GStellare = Form3.GsColore(IxCulturaScelta, 0)
                            ChiamaGruppo()
                            If Form3.Inglese = False Then
                                Form15.Label7.Text = "AMBASCIATORE" & vbCrLf & AltraCultura
                            Else
                                Form15.Label7.Text = "AMBASSADOR" & vbCrLf & AltraCultura
                            End If
                            Form15.PictureBox1.Image = My.Resources.AmbasciatoreBlu
                            Form15.ShowDialog()

                        End If
                        If Form3.Ambasciate(IxCulturaScelta) = True And Form3.GsColore(IxCulturaScelta, 1) = 6 Then

                            GStellare = Form3.GsColore(IxCulturaScelta, 0)
                            ChiamaGruppo()
                            If Form3.Inglese = False Then
                                Form15.Label7.Text = "AMBASCIATRICE" & vbCrLf & AltraCultura
                            Else
                                Form15.Label7.Text = "AMBASSADRESS" & vbCrLf & AltraCultura
                            End If
                            Form15.PictureBox1.Image = My.Resources.AmbasciatriceViola
                            Form15.ShowDialog()

                        End If
                        If Form3.Ambasciate(IxCulturaScelta) = True And Form3.GsColore(IxCulturaScelta, 1) = 7 Then

                            GStellare = Form3.GsColore(IxCulturaScelta, 0)
                            ChiamaGruppo()
                            If Form3.Inglese = False Then
                                Form15.Label7.Text = "AMBASCIATORE" & vbCrLf & AltraCultura
                            Else
                                Form15.Label7.Text = "AMBASSADOR" & vbCrLf & AltraCultura
                            End If


                            Form15.PictureBox1.Image = My.Resources.AmbasciatoreRosso
                            Form15.ShowDialog()

                        End If


                    End If
                    'se tutte le ambasciate sono aperte gets cultura
                    If AmbasciataAperta = False Then
                        ' Reached when the draws found no free culture, for example when every
                        ' other culture already has an embassy. The player then gets the same
                        ' culture award as an explored site.
                        For j As Integer = 0 To 7
                            If Form3.GruppoStellare = Form3.OttoCulture(j, 0) Then
                                Form3.RepertiTot(j) += 1
                                Exit For
                            End If
                        Next
                        If Form3.Inglese = False Then
                            MessageBox.Show("HAI RICEVUTO UN PREMIO IN PUNTI CULTURA" & vbCrLf & "PROPORZIONALE AL NUMERO DEI TUOI CITTADINI," & vbCrLf & "A MERITO DEL REPERTO SCOPERTO.")
                        Else
                            MessageBox.Show("YOU RECEIVED AN AWARD IN CULTURE POINTS" & vbCrLf & "PROPORTIONAL TO THE NUMBER OF YOUR CITIZENS," & vbCrLf & "AS A MERIT FOR THE DISCOVERED ARCHAEOLOGICAL FIND.")
                        End If
                    End If
                    ' Runs after both the embassy outcome and the award fallback, consuming the
                    ' find.
                    Form3.MappaDeiPianeti(Form3.IxPianeta, 8) = 0 'rimuovo reperto
                End If


        End Select
    End Sub

    ''' <summary>
    ''' Sito archeologico esplorato: la cultura del giocatore conta un reperto in più (RepertiTot),
    ''' come nei premi in punti cultura qui sopra, e il consigliere lo annuncia in Form12.
    ''' Archaeological site explored: the player's culture counts one more find, as in the
    ''' culture-point awards above, and the advisor tells it in Form12.
    ''' </summary>
    Private Sub EsploraSito()
        ' Only the first culture row matching the player's group is credited. If none matches,
        ' nothing is counted, but the dialog is still shown.
        For j As Integer = 0 To 7
            If Form3.GruppoStellare = Form3.OttoCulture(j, 0) Then
                Form3.RepertiTot(j) += 1
                Exit For
            End If
        Next
        ' Form12's picture and text are filled after VediConsigliere2 and just before ShowDialog,
        ' so they are current when the dialog opens.
        VediConsigliere2()
        Form12.PictureBox2.Image = My.Resources.Cittasepolta
        If Form3.Inglese = False Then
            Form12.Label1.Text = "HAI ESPLORATO UN SITO ARCHEOLOGICO." & vbCrLf & vbCrLf & "HAI RICEVUTO UN PREMIO IN PUNTI CULTURA" & vbCrLf & "PROPORZIONALE AL NUMERO DEI TUOI CITTADINI," & vbCrLf & "A MERITO DEL REPERTO SCOPERTO."
        Else
            Form12.Label1.Text = "YOU EXPLORED AN ARCHAEOLOGICAL SITE." & vbCrLf & vbCrLf & "YOU RECEIVED AN AWARD IN CULTURE POINTS" & vbCrLf & "PROPORTIONAL TO THE NUMBER OF YOUR CITIZENS," & vbCrLf & "AS A MERIT FOR THE DISCOVERED FIND."
        End If
        ' Modal: control returns to the caller, which then removes the find and relabels Button7,
        ' only after the player closes Form12.
        Form12.ShowDialog()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Closing the form ends the exploration screen; all find changes were already written into
        ' Form3 when they happened.
        Me.Close()
    End Sub

End Class
