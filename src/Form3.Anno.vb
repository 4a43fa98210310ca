''' <summary>
''' Le regole dell'anno: ricerca, sviluppo, popolazione, scambi culturali, le altre sette culture
''' e la fine del gioco (Form7, nodi 13-19, 25, 29, 30, 32).
''' The year's rules: research, development, population, cultural exchanges, the other seven
''' cultures and the end of the game (Form7's help, nodes 13-19, 25, 29, 30, 32).
''' </summary>
Partial Class Form3
    ' Le altre sette culture, in modo più semplice e statistico (Form7, nodo 25): quante scoperte,
    ' quali in ordine (le loro basi di ricerca, come StoricoScoperte per il giocatore) e le
    ' strutture di ricerca, felicità, estrazione, accumulo. La riga 0, il giocatore, non si usa.
    ' The other seven cultures, statistically: discovery count, discoveries in order (their
    ' research bases) and structures. Row 0, the player, is unused.
    Public RicercaCult(7) As Integer
    Public ScoperteCult(7, 53) As Integer
    Public StruttureCult(7, 3) As Integer

    ''' <summary>L'anno, dopo le astronavi. / The year, after the ships.</summary>
    Private Sub AnnoRegole()
        Dim k As Integer
        Ricerca()
        ' Sviluppo: un giro costruisce una struttura di ogni tipo acceso in Form9 (le risorse si
        ' dividono in parti uguali, Form7 nodo 30) e costa PercInvest.
        k = Giri(0, PercInvest)
        If InvStru(0) Then nStruttureRicerca += k
        If InvStru(1) Then StFelicita += k
        If InvStru(2) Then StEstrazione += k
        If InvStru(3) Then StAccumulo += k
        Popolazione()
        Scambi()
        AltreCulture()
        Federazione()
        FineGioco()
    End Sub

    ''' <summary>
    ''' Una prova all'anno per la tappa del progresso in corso, col PercTappe% più una per ogni
    ''' struttura di ricerca; alla tappa TappeProgressi è una scoperta, mostrata da Form10 come fa
    ''' Form6 per la 29. One stage roll a year; the last stage is a discovery.
    ''' </summary>
    Private Sub Ricerca()
        If AvviaRicerca = False Then Exit Sub
        If Sorteggio.Next(0, 100) < PercTappe(Progresso) + nStruttureRicerca Then nTappeScoperte += 1
        If nTappeScoperte < TappeProgressi(Progresso) Then Exit Sub
        For k As Integer = 0 To 53
            If StoricoScoperte(k) = 100 Then StoricoScoperte(k) = Progresso : Exit For
        Next
        Select Case Progresso
            Case Is < 15 : NuoveOpzioni(OpzioniCultura, 0, 14)
            Case Is < 30 : NuoveOpzioni(OpzioniScienza, 15, 29)
            Case Else : NuoveOpzioni(OpzioniTecnologia, 30, 53)
        End Select
        AvviaRicerca = False
        nTappeScoperte = 0
        Form10.Label2.Text = "------------------------------------------------------------------------------------------" & vbCrLf & vbCrLf & Galactopedia(Progresso) & vbCrLf & vbCrLf & "------------------------------------------------------------------------------------------" & vbCrLf
        Form10.ShowDialog()
    End Sub

    ''' <summary>
    ''' Toglie Progresso dalla lista della sua area e vi apre il primo argomento dell'area né
    ''' scoperto né già in lista; 100 dopo l'ultimo. Removes the discovery and opens the next topic.
    ''' </summary>
    Private Sub NuoveOpzioni(lista() As Integer, primo As Integer, ultimo As Integer)
        Dim i, n As Integer
        For i = 0 To lista.Length - 1
            If lista(i) <> Progresso And lista(i) <> 100 Then lista(n) = lista(i) : n += 1
        Next
        For i = primo To ultimo
            If Not Conosce(0, i) And Array.IndexOf(lista, i, 0, n) < 0 Then lista(n) = i : n += 1 : Exit For
        Next
        For i = n To lista.Length - 1
            lista(i) = 100
        Next
    End Sub

    ''' <summary>La k-esima scoperta della cultura c, 100 se non c'è. / Culture c's k-th discovery.</summary>
    Private Function Scoperta(c As Integer, k As Integer) As Integer
        If c = 0 Then Return StoricoScoperte(k)
        Return If(k < RicercaCult(c), ScoperteCult(c, k), 100)
    End Function

    Private Function Conosce(c As Integer, t As Integer) As Boolean
        For k As Integer = 0 To 53
            If Scoperta(c, k) = t Then Return True
        Next
        Return False
    End Function

    ''' <summary>Strutture della cultura c: 0 ricerca, 1 felicità, 2 estrazione, 3 accumulo. / Structures.</summary>
    Private Function Strutture(c As Integer, k As Integer) As Integer
        If c = 0 Then Return {nStruttureRicerca, StFelicita, StEstrazione, StAccumulo}(k)
        Return StruttureCult(c, k)
    End Function

    ''' <summary>
    ''' Giri di costruzione dell'anno per la cultura c, ciascuno al costo perc(0..3) nelle quattro
    ''' risorse (colonne 4-7). Ogni pianeta abitato rende all'anno un decimo delle sue risorse,
    ''' +1% per struttura di estrazione; la parte di giro che avanza si gioca a sorte.
    ''' Building rounds of the year for culture c.
    ''' </summary>
    Private Function Giri(c As Integer, perc() As Integer) As Integer
        Dim x As Double = -1
        For k As Integer = 0 To 3
            If perc(k) > 0 Then
                Dim resa As Double = 0
                For r As Integer = 0 To 319
                    If MappaDeiPianeti(r, 1) = OttoCulture(c, 0) And MappaDeiPianeti(r, 2) > 0 Then resa += MappaDeiPianeti(r, 4 + k)
                Next
                resa = resa * (100 + Strutture(c, 2)) / 1000 / perc(k)
                If x < 0 Or resa < x Then x = resa
            End If
        Next
        If x <= 0 Then Return 0
        Return CInt(Math.Floor(x)) + If(Sorteggio.NextDouble() < x - Math.Floor(x), 1, 0)
    End Function

    ''' <summary>
    ''' Ogni pianeta abitato cresce verso il suo tetto alimentare, sempre più piano (Form7, nodo
    ''' 29); la terraformazione finisce nell'anno della colonna 17. Population and terraforming.
    ''' </summary>
    Private Sub Popolazione()
        For r As Integer = 0 To 319
            If MappaDeiPianeti(r, 2) > 0 Then
                PopDecim(r) += 0.04F * PopDecim(r) * (1 - PopDecim(r) / MappaDeiPianeti(r, 3))
                MappaDeiPianeti(r, 2) = CInt(Math.Floor(PopDecim(r)))
            ElseIf MappaDeiPianeti(r, 16) = 3 And MappaDeiPianeti(r, 17) = Turno And MappaDeiPianeti(r, 1) = GruppoStellare Then
                Avviso("TERRAFORMAZIONE COMPLETATA SUL PIANETA " & (r Mod 4 + 1) & " DI " & NomeStella(r \ 4) & ":" & vbNewLine & "ORA SI PUO' COLONIZZARE.",
                       "TERRAFORMING COMPLETED ON PLANET " & (r Mod 4 + 1) & " OF " & NomeStella(r \ 4) & ":" & vbNewLine & "NOW IT CAN BE COLONIZED.")
            End If
        Next
    End Sub

    ''' <summary>
    ''' Seconda stella di uno scambio culturale: dopo che Form4 ha registrato la prima
    ''' (StellaASvero), una stella con un pianeta abitato di un'altra cultura va in StellaBS, la
    ''' cultura in StellaCult, e la scelta finisce; il guadagno parte da 0% (Form7, nodo 32). Il
    ''' click sulla stella la chiama prima di aprire Form4. Second star of a cultural exchange.
    ''' </summary>
    Private Sub SceltaScambio(s As Integer)
        If Not (AttivaScambioIS And StellaASvero) Then Exit Sub
        For r As Integer = s * 4 To s * 4 + 3
            If MappaDeiPianeti(r, 1) <> 100 And MappaDeiPianeti(r, 1) <> GruppoStellare And MappaDeiPianeti(r, 2) > 0 Then
                StellaBS(IndiceScambio) = s
                StellaCult(IndiceScambio) = PostoCultura(MappaDeiPianeti(r, 1))
                GuadagnoCooper(IndiceScambio) = 0
                CoopScambi(IndiceScambio) = 0
                AttivaScambioIS = False
                StellaASvero = False
                Avviso("LO SCAMBIO CULTURALE INTERSTELLARE" & vbNewLine & "CON " & NomeStella(s) & " E' INIZIATO.",
                       "THE INTERSTELLAR CULTURAL EXCHANGE" & vbNewLine & "WITH " & NomeStella(s) & " HAS BEGUN.")
                Exit Sub
            End If
        Next
        Avviso("...PURTROPPO NON PUOI SCEGLIERE QUESTA STELLA" & vbNewLine & "COME SECONDA STELLA DELLO SCAMBIO, PERCHE'" & vbNewLine & "NON CI SONO PIANETI DI UN'ALTRA CULTURA.",
               "...UNFORTUNATELY YOU CAN'T CHOOSE THIS STAR" & vbNewLine & "AS THE SECOND STAR OF THE EXCHANGE, BECAUSE" & vbNewLine & "THERE ARE NO PLANETS OF ANOTHER CULTURE.")
    End Sub

    ''' <summary>
    ''' Ogni scambio completo guadagna la sua percentuale in CoopScambi; ogni cooperazione intera
    ''' va in CoopScambiTot e alza di 1 l'atteggiamento della cultura; ogni 18 può arrivare un
    ''' premio. Poi la percentuale si ridisegna: da 1 a 8%, più alta con più uguaglianze tra le basi
    ''' di ricerca delle due stelle (Form9, Form7 nodo 32). Exchanges earn cooperations each year.
    ''' </summary>
    Private Sub Scambi()
        For i As Integer = 0 To 4
            If StellaAS(i) <> 100 And StellaBS(i) <> 100 Then
                CoopScambi(i) += GuadagnoCooper(i) / 100.0F
                If CoopScambi(i) >= 1 Then
                    CoopScambi(i) -= 1
                    CoopScambiTot += 1
                    Atteggiamento(StellaCult(i)) = Math.Min(100, Atteggiamento(StellaCult(i)) + 1)
                    If CoopScambiTot Mod 18 = 0 And Sorteggio.Next(0, 2) = 0 Then Premio()
                End If
                GuadagnoCooper(i) = Sorteggio.Next(1, 2 + Math.Min(7, Uguaglianze(StellaAS(i), StellaBS(i), StellaCult(i))))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Argomenti comuni alle basi di ricerca delle stelle a (del giocatore) e b (della cultura c):
    ''' la base della i-esima stella antica sono le scoperte 8i..8i+7 (Form4). Matches.
    ''' </summary>
    Private Function Uguaglianze(a As Integer, b As Integer, c As Integer) As Integer
        Dim n As Integer
        For i As Integer = 0 To 6
            For j As Integer = 0 To 6
                If StelleAntiche(0, i) = a And StelleAntiche(c, j) = b Then
                    For x As Integer = 8 * i To Math.Min(53, 8 * i + 7)
                        For y As Integer = 8 * j To Math.Min(53, 8 * j + 7)
                            If Scoperta(0, x) <> 100 And Scoperta(0, x) = Scoperta(c, y) Then n += 1
                        Next
                    Next
                End If
            Next
        Next
        Return n
    End Function

    ''' <summary>Uno dei tre premi speciali (Form6.Missione li spende). / One of the three special prizes.</summary>
    Private Sub Premio()
        Dim p As Integer = Sorteggio.Next(1, 4)
        If p = 1 Then OpzionePremio1 += 1
        If p = 2 Then OpzionePremio2 += 1
        If p = 3 Then OpzionePremio3 += 1
        Avviso("PREMIAZIONE GALATTICA STORICA PER I TUOI SCAMBI CULTURALI:" & vbNewLine & Split("PERMESSO DI LIBERO SCAVO ARCHEOLOGICO,DOPPIO SCAVO ARCHEOLOGICO,TERRAFORMAZIONE DI UN GIGANTE GASSOSO IN FAVOLOSIA", ",")(p - 1),
               "HISTORICAL GALACTIC AWARDING FOR YOUR CULTURAL EXCHANGES:" & vbNewLine & Split("FREE ARCHAEOLOGICAL DIGGING PERMIT,DOUBLE ARCHAEOLOGICAL DIG,TERRAFORMING OF A GAS GIANT INTO FAVOLOSIA", ",")(p - 1))
    End Sub

    ''' <summary>
    ''' Le altre sette culture: costruiscono con tutte e quattro le strutture accese, studiano il
    ''' primo argomento non scoperto di un'area a caso (la probabilità di una tappa divisa per le
    ''' tappe), cambiano atteggiamento (sale con l'ambasciata) ed esplorano reperti, circa uno ogni
    ''' 20 anni, fino ai limiti di Form6.Missione. The other seven cultures.
    ''' </summary>
    Private Sub AltreCulture()
        Dim c, k, t, a As Integer
        Dim tutte(3) As Integer
        For k = 0 To 3
            tutte(k) = CostoStruR(k) + CostoStruF(k) + CostoStruE(k) + CostoStruA(k)
        Next
        For c = 1 To 7
            a = Giri(c, tutte)
            For k = 0 To 3
                StruttureCult(c, k) += a
            Next
            a = Sorteggio.Next(0, 3)
            For t = {0, 15, 30}(a) To {14, 29, 53}(a)
                If Not Conosce(c, t) Then
                    If Sorteggio.Next(0, 100 * TappeProgressi(t)) < PercTappe(t) + StruttureCult(c, 0) Then
                        ScoperteCult(c, RicercaCult(c)) = t
                        RicercaCult(c) += 1
                    End If
                    Exit For
                End If
            Next
            Atteggiamento(c) = Math.Max(0, Math.Min(100, Atteggiamento(c) + Sorteggio.Next(-2, 3) + If(Ambasciate(c), 1, 0)))
            If Sorteggio.Next(0, 20) = 0 Then
                If ContaReperti1(c) < If(TipoVittoria = 1, 5, 4) Then
                    ContaReperti1(c) += 1
                ElseIf ContaReperti2(c) < If(TipoVittoria = 1, 7, 4) Then
                    ContaReperti2(c) += 1
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Governi e Trattato Galattico (Form7, nodo 13): chi ha scoperto la Federazione Galattica (11)
    ''' o l'Unificazione Culturale (12) entra nell'accordo, una volta su 10 all'anno, finché i cinque
    ''' posti di MembriAccordo non sono pieni; ogni ingresso è un trattato. GovernCult segue il
    ''' progresso più alto da 8 (Repubblica planetaria, 1) a 12 (5); fuori dall'accordo si ferma a 3.
    ''' Governments and the Galactic Treaty.
    ''' </summary>
    Private Sub Federazione()
        Dim c, t, k As Integer
        For c = 0 To 7
            Dim membro As Boolean = Array.IndexOf(MembriAccordo, c) >= 0
            For t = 12 To 8 Step -1
                If Conosce(c, t) Then
                    k = Array.IndexOf(MembriAccordo, 100)
                    If Not membro And t >= 11 And k >= 0 AndAlso Sorteggio.Next(0, 10) = 0 Then
                        MembriAccordo(k) = c
                        membro = True
                        If c = 0 Then
                            MembroG = True
                            AccordiGioc += 1
                            Avviso("LA TUA CULTURA HA FIRMATO IL TRATTATO GALATTICO" & vbNewLine & "ED E' ENTRATA NELLA FEDERAZIONE/UNIFICAZIONE.",
                                   "YOUR CULTURE HAS SIGNED THE GALACTIC TREATY" & vbNewLine & "AND JOINED THE FEDERATION/UNIFICATION.")
                        Else
                            AccordiTot(c) += 1
                        End If
                    End If
                    If If(membro, t - 7, Math.Min(3, t - 7)) > GovernCult(c) Then GovernCult(c) = If(membro, t - 7, Math.Min(3, t - 7))
                    Exit For
                End If
            Next
        Next
    End Sub

    ''' <summary>Punti della cultura c per il tipo di vittoria scelto (Form7, nodi 14-19). / Points of culture c.</summary>
    Private Function Punti(c As Integer) As Integer
        Dim r, pop, fel, rel, scop As Integer
        For r = 0 To 319
            If MappaDeiPianeti(r, 1) = OttoCulture(c, 0) And MappaDeiPianeti(r, 2) > 0 Then
                pop += MappaDeiPianeti(r, 2)
                ' Felicità di base: più cibo libero per la popolazione, più felicità (nodo 19).
                fel += 100 * (MappaDeiPianeti(r, 3) - MappaDeiPianeti(r, 2)) \ MappaDeiPianeti(r, 3)
            End If
        Next
        ' Relazioni (nodo 18): per il giocatore le cooperazioni e l'atteggiamento delle culture con
        ' un'ambasciata; per le altre il loro atteggiamento.
        If c = 0 Then
            rel = CoopScambiTot
            For r = 1 To 7
                If Ambasciate(r) Then rel += Atteggiamento(r) \ 10
            Next
        Else
            rel = Atteggiamento(c) \ 10
        End If
        For r = 0 To 53
            If Scoperta(c, r) <> 100 Then scop += 1
        Next
        ' Felicità globale: base, strutture di felicità e relazioni (nodo 19).
        fel += 10 * Strutture(c, 1) + 10 * rel
        Select Case TipoVittoria
            Case 3 ' Armonia (nodo 15)
                Return fel + 10 * Strutture(c, 1) + pop \ 10 + 10 * rel
            Case 4 ' Cultura (nodo 16): un progresso vale 10 punti (nodo 31); premi dei reperti (Form6)
                Return 10 * scop + pop \ 10 + 10 * Strutture(c, 0) + RepertiTot(c) * pop \ 100
            Case Else ' Diplomazia (nodi 13, 14, 17), col bonus di ogni trattato
                Return fel + pop \ 10 + 10 * rel + 10 * (Strutture(c, 0) + Strutture(c, 1) + Strutture(c, 2) + Strutture(c, 3)) + 10 * scop +
                    10 * (ContaReperti1(c) + ContaReperti2(c)) + If(TipoVittoria = 1, 1800, 3600) * If(c = 0, AccordiGioc, AccordiTot(c))
        End Select
    End Function

    ''' <summary>
    ''' La fine: all'ultimo anno, o prima con la vittoria con scopo (cinque culture unificate, e per
    ''' l'Extra 70 reperti esplorati; Form7, nodo 13), vince la cultura con più punti e Form19 la
    ''' mostra. Il bonus è quello del livello, se vince il giocatore: da 0% (facile) a 100%
    ''' (luminare). The end of the game.
    ''' </summary>
    Private Sub FineGioco()
        Dim c, p, reperti As Integer
        For c = 0 To 7
            reperti += ContaReperti1(c) + ContaReperti2(c)
        Next
        If Turno < UltimoTurno And Not (TipoVittoria <= 2 And MembriAccordo(4) <> 100 And (TipoVittoria = 2 Or reperti >= 70)) Then Exit Sub
        PuntiVincitore = -1
        For c = 0 To 7
            p = Punti(c)
            If p > PuntiVincitore Then PuntiVincitore = p : IxVincitore = c
        Next
        GpVincitore = OttoCulture(IxVincitore, 0)
        BonusVincitore = If(IxVincitore = 0, (Livello - 1) * 0.25F, 0)
        Form19.ShowDialog()
        Close()
    End Sub

End Class
