''' <summary>
''' Le astronavi di Form3: costruzione, scelta, viaggio e arrivi. Le missioni si fanno in Form6.
''' Form3's ships: build, select, voyage and arrivals. The missions are done in Form6.
''' </summary>
Partial Class Form3

    ' Posto di ViaggioAsG per ogni riga di ListBox1. / Ship slot of each ListBox1 row.
    Private PostiElenco As New List(Of Integer)

    ' Progresso che ogni tipo 1..15 richiede (0 = nessuno): 50 archeologia spaziale, 51
    ' esplorazione spaziale, 49 astronavi diplomatiche, 52 colonizzazione, 53 popolamento, 29
    ' scienze per il terraforming. / Discovery each type 1..15 needs (0 = none).
    Private ReadOnly ScopertaTipo() As Integer = {0, 0, 50, 51, 49, 52, 52, 53, 29, 29, 29, 29, 29, 29, 29, 29}

    Private Sub Avviso(Italiano As String, English As String)
        If Inglese = False Then
            MessageBox.Show(Italiano)
        Else
            MessageBox.Show(English)
        End If
    End Sub

    ''' <summary>Nome del tipo d'astronave 1..15. / Name of ship type 1..15.</summary>
    Private Function NomeAstronave(Tipo As Integer) As String
        ' Basi terraforming 8..15 per le lettere dei pianeti di Form6.Missione. / Bases by planet letter.
        If Tipo >= 8 Then
            Dim Nome As String = "TERRAFORMING:"
            For Each Lettera In {"JR", "DS", "AQ", "P", "KT", "F", "O", "M"}(Tipo - 8)
                Nome += " " + If(Inglese, NomiPianetiEn, NomiPianetiIt)(LetterePianeti.IndexOf(Lettera))
            Next
            Return Nome
        End If
        If Inglese = False Then
            Return {"SONDA SEMPLICE", "SONDA INTELLIGENTE", "ASTRONAVE MULTIUSO", "ASTRONAVE DIPLOMATICA",
                    "PICCOLA COLONIA INTERPLANETARIA", "PICCOLA COLONIA INTERSTELLARE", "GRANDE COLONIA INTERSTELLARE"}(Tipo - 1)
        Else
            Return {"SIMPLE PROBE", "SMART PROBE", "MULTI-PURPOSE SPACESHIP", "DIPLOMATIC SPACESHIP",
                    "SMALL INTERPLANETARY COLONY SHIP", "SMALL INTERSTELLAR COLONY SHIP", "LARGE INTERSTELLAR COLONY SHIP"}(Tipo - 1)
        End If
    End Function

    ''' <summary>Stato dalla colonna 4 (2..6). / State from column 4 (2..6).</summary>
    Private Function StatoAstronave(s As Integer) As String
        If Inglese = False Then
            If CercaMissioni(s) Then Return "PRONTA PER UNA MISSIONE"
            Return {"IN VIAGGIO", "IN ORBITA O SCALO", "RITORNO ALLO SPAZIOPORTO", "ORBITA DI CAMBIO SPAZIOPORTO", "VERSO IL NUOVO SPAZIOPORTO"}(ViaggioAsG(s, 4) - 2)
        Else
            If CercaMissioni(s) Then Return "READY FOR A MISSION"
            Return {"ON VOYAGE", "IN ORBIT OR STOPOVER", "RETURNING TO SPACEPORT", "SPACEPORT CHANGE ORBIT", "TO THE NEW SPACEPORT"}(ViaggioAsG(s, 4) - 2)
        End If
    End Function

    ''' <summary>
    ''' Livello di propulsione dai progressi, con le fasce di Form4: 30 plasma 1, 31 fusione
    ''' magnetica 2, 32 fusione nucleare 3, 34 e 35 antimateria 4 e 5, 36 e 37 collettori d'idrogeno
    ''' 6 e 7. / Propulsion level from the discoveries, with Form4's ranges.
    ''' </summary>
    Private Sub CalcolaPropulsione()
        LivelloPropulsione = 0
        For Each d In StoricoScoperte
            LivelloPropulsione = Math.Max(LivelloPropulsione, Array.IndexOf({30, 31, 32, 34, 35, 36, 37}, d) + 1)
        Next
    End Sub

    Private Sub Astronavi_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ComboBox1.Items.Clear()
        For Tipo = 1 To 15
            ComboBox1.Items.Add(NomeAstronave(Tipo))
        Next
        ComboBox1.SelectedIndex = 0
        ComboBox1.DropDownWidth = 420
        ListBox1.HorizontalScrollbar = True
    End Sub

    ''' <summary>
    ''' Da DisegnaMappa: il cerchio arancione del rischio (Form7, nodo 35) dove una nave aspetta la
    ''' missione, poi l'elenco: una riga per nave con tipo, stato, stelle e anno d'arrivo.
    ''' From DisegnaMappa: the orange risk ring where a ship waits for its mission, then the list.
    ''' </summary>
    Private Sub DisegnaAstronavi(g As Graphics)
        Dim Scelta As Integer = IxAstro
        ListBox1.Items.Clear()
        PostiElenco.Clear()
        For s = 0 To 14
            If CercaMissioni(s) Then g.DrawEllipse(Pens.Orange, ColonneGalassia(ViaggioAsG(s, 2)) * 10 - 3, RigheGalassia(ViaggioAsG(s, 2)) * 10 - 3, 16, 16)
            If ViaggioAsG(s, 0) <> 100 Then
                PostiElenco.Add(s)
                ListBox1.Items.Add(NomeAstronave(ViaggioAsG(s, 0)) + " - " + StatoAstronave(s) + " - " + NomeStella(ViaggioAsG(s, 1)) +
                                   " > " + NomeStella(ViaggioAsG(s, 2)) + " - " & Math.Ceiling(DateVsG(s, 1)))
            End If
        Next
        ListBox1.SelectedIndex = PostiElenco.IndexOf(Scelta)
    End Sub

    ''' <summary>
    ''' La nave scelta diventa IxAstro e IxViaggio; arrivata, ha le opzioni di missione in Form6.
    ''' The chosen ship becomes IxAstro and IxViaggio; once arrived, its mission options are open.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        If ListBox1.SelectedIndex < 0 Then Exit Sub
        Dim s As Integer = PostiElenco(ListBox1.SelectedIndex)
        If s <> IxViaggio Then ViaggioDeciso = False
        IxAstro = s
        IxViaggio = s
        OpzioneAstronave = CercaMissioni(s)
        FirstStar2 = ViaggioAsG(s, 2)
    End Sub

    ''' <summary>
    ''' Costruisce il tipo di ComboBox1 nello spazioporto della stella scelta (un tuo pianeta
    ''' abitato); le colonie prendono i coloni dal pianeta. / Builds ComboBox1's type in the chosen
    ''' star's spaceport (a populated planet of yours); colony ships take colonists from it.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Dim Tipo As Integer = ComboBox1.SelectedIndex + 1
        Dim Coloni As Integer = If(Tipo = 7, 8, If(Tipo = 5 Or Tipo = 6, 1, 0))
        Dim Pianeta As Integer = -1
        For p = 4 * Stella To 4 * Stella + 3
            If MappaDeiPianeti(p, 1) = GruppoStellare And MappaDeiPianeti(p, 2) > 0 AndAlso (Pianeta < 0 OrElse MappaDeiPianeti(p, 2) > MappaDeiPianeti(Pianeta, 2)) Then Pianeta = p
        Next
        Dim s As Integer = -1
        For i = 14 To 0 Step -1
            If ViaggioAsG(i, 0) = 100 Then s = i
        Next
        CalcolaPropulsione()
        If Pianeta < 0 Then
            Avviso("PUOI COSTRUIRE ASTRONAVI SOLO IN UNA STELLA" + vbNewLine + "CON UN TUO PIANETA ABITATO (SPAZIOPORTO).",
                   "YOU CAN BUILD SPACESHIPS ONLY IN A STAR" + vbNewLine + "WITH ONE OF YOUR INHABITED PLANETS (SPACEPORT).")
        ElseIf Array.IndexOf(StoricoScoperte, ScopertaTipo(Tipo)) < 0 And ScopertaTipo(Tipo) > 0 Or (Tipo = 6 Or Tipo = 7) And LivelloPropulsione < 3 Then
            Avviso("NON HAI ANCORA I PROGRESSI PER QUESTA ASTRONAVE." + vbNewLine + "(I VIAGGI INTERSTELLARI INIZIANO CON LA FUSIONE NUCLEARE)",
                   "YOU DO NOT HAVE THE PROGRESSES FOR THIS SPACESHIP YET." + vbNewLine + "(INTERSTELLAR TRIPS BEGIN WITH NUCLEAR FUSION)")
        ElseIf MappaDeiPianeti(Pianeta, 2) <= Coloni Then
            Avviso("POPOLAZIONE INSUFFICIENTE PER I COLONI.", "NOT ENOUGH POPULATION FOR THE COLONISTS.")
        ElseIf s < 0 Then
            Avviso("NESSUN POSTO LIBERO: AL MASSIMO 15 ASTRONAVI.", "NO FREE PLACE: 15 SPACESHIPS AT MOST.")
        Else
            MappaDeiPianeti(Pianeta, 2) -= Coloni
            PopDecim(Pianeta) -= Coloni
            ViaggioAsG(s, 0) = Tipo
            ViaggioAsG(s, 1) = Stella
            ViaggioAsG(s, 2) = Stella
            ViaggioAsG(s, 3) = Stella
            ViaggioAsG(s, 4) = 3
            DateVsG(s, 0) = 2500 + Turno
            DateVsG(s, 1) = 2500 + Turno
            IxAstro = s
            DisegnaMappa()
            Avviso("ASTRONAVE COSTRUITA NELLO SPAZIOPORTO.", "SPACESHIP BUILT IN THE SPACEPORT.")
        End If
    End Sub

    ''' <summary>
    ''' Decide il viaggio della nave scelta, ferma in orbita o in uno spazioporto: la prima e la
    ''' seconda stella e la conferma di Form4 lo scrivono. / Decides the chosen ship's voyage; Form4's
    ''' first and second star and confirm write it.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Dim s As Integer = IxAstro
        If ListBox1.SelectedIndex < 0 OrElse ViaggioAsG(s, 4) <> 3 And ViaggioAsG(s, 4) <> 5 OrElse DateVsG(s, 1) > 2500 + Turno Then
            Avviso("L'ASTRONAVE SCELTA NON E' PRONTA PER UN VIAGGIO:" + vbNewLine + "DEVE ESSERE IN ORBITA O IN UNO SPAZIOPORTO.",
                   "THE CHOSEN SPACESHIP IS NOT READY FOR A VOYAGE:" + vbNewLine + "IT MUST BE IN ORBIT OR IN A SPACEPORT.")
            Exit Sub
        End If
        CalcolaPropulsione()
        IxViaggio = s
        ViaggioDeciso = True
        FirstStar = ViaggioAsG(s, 1)
        OpzioneAstronave = False
        Cliccato = False
        ' Una conferma rimasta da un viaggio annullato confermerebbe subito questo.
        ' A confirm left from a cancelled voyage would confirm this one at once.
        ViaggioOk = False
        ' Prima e seconda stella si scelgono di nuovo in Form4, o Form6 offrirebbe il viaggio
        ' interplanetario con quelle vecchie. / First and second star are chosen anew in Form4.
        Stella1 = 100
        Stella2 = 100
        ' Lo stato 5 aspetta il nuovo spazioporto: Form4 scrive allora lo stato 6.
        ' State 5 waits for the new spaceport: Form4 then writes state 6.
        SpNuovoScelto = ViaggioAsG(s, 4) = 5
        PrimaStellaForm4()
        Avviso("VIAGGIO DECISO: CLICCA LA STELLA " + NomeStella(FirstStar) + "," + vbNewLine + "INSERISCILA COME PRIMA STELLA, POI SCEGLI LA SECONDA.",
               "VOYAGE DECIDED: CLICK THE STAR " + NomeStella(FirstStar) + "," + vbNewLine + "INSERT IT AS THE FIRST STAR, THEN CHOOSE THE SECOND ONE.")
    End Sub

    ''' <summary>
    ''' Anno nuovo: le navi il cui anno d'arrivo è venuto arrivano secondo lo stato (colonna 4).
    ''' New year: ships whose arrival year has come arrive by their state (column 4).
    ''' </summary>
    Private Sub AnnoAstronavi()
        CalcolaPropulsione()
        For s = 0 To 14
            If ViaggioAsG(s, 0) <> 100 And DateVsG(s, 1) <= 2500 + Turno And Not CercaMissioni(s) Then
                Select Case ViaggioAsG(s, 4)
                    Case 2
                        ' Verso una stella grigia senza comunicazioni FTL (38) si torna FORSE (Form7).
                        ' To a grey star without FTL communications (38) a ship comes back MAYBE.
                        If VisibilitaStelle(ViaggioAsG(s, 2), 0) <> 2 And Array.IndexOf(StoricoScoperte, 38) < 0 AndAlso Sorteggio.Next(0, 2) = 0 Then
                            Avviso(NomeAstronave(ViaggioAsG(s, 0)) + " PERSA NELLO SPAZIO.", NomeAstronave(ViaggioAsG(s, 0)) + " LOST IN SPACE.")
                            For c = 0 To 5
                                ViaggioAsG(s, c) = 100
                            Next
                        Else
                            CercaMissioni(s) = True
                            VisibilitaStelle(ViaggioAsG(s, 2), 0) = 2
                        End If
                    Case 4, 6
                        ' Di nuovo nel suo spazioporto; il nuovo spazioporto scelto è usato.
                        ' In its spaceport again; the chosen new spaceport is used up.
                        If ViaggioAsG(s, 4) = 6 Then SpNuovoScelto = False
                        ViaggioAsG(s, 1) = ViaggioAsG(s, 2)
                        ViaggioAsG(s, 3) = ViaggioAsG(s, 2)
                        ViaggioAsG(s, 4) = 3
                End Select
            End If
        Next
    End Sub

End Class
