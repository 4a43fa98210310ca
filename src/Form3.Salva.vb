''' <summary>
''' Salvataggio e caricamento della partita in My.Settings. Ogni membro di Form3 con un'impostazione
''' "Nome" + "X" (o "NomeV" + "X" per i vettori, una stringa con i valori separati da ";") e' letto o
''' scritto da DatiSalvati, nello stesso elenco per le due direzioni.
''' Saving and loading the game in My.Settings. Every Form3 member that has a setting "Name" + "X"
''' (or "NameV" + "X" for vectors, one string of values separated by ";") is read or written by
''' DatiSalvati, in the same list for both directions.
''' </summary>
Partial Class Form3
    ' True mentre si salva, False mentre si carica. / True while saving, False while loading.
    Private Salvataggio As Boolean

    ''' <summary>
    ''' Sotto Mono, Save scrive un valore vuoto per ogni impostazione non assegnata in questa
    ''' esecuzione, quindi il salvataggio assegna ogni impostazione che il caricamento legge.
    ''' Under Mono, Save writes an empty value for every setting not assigned in this run, so the
    ''' save assigns every setting the load reads.
    ''' </summary>
    Private Sub SalvaGioco()
        Salvataggio = True
        DatiSalvati()
        My.Settings.GiocoSalvatoX = True
        My.Settings.Save()
        If Inglese = False Then
            Label1.Text = "GIOCO SALVATO (ANNO " & (2500 + Turno) & ")"
        Else
            Label1.Text = "GAME SAVED (YEAR " & (2500 + Turno) & ")"
        End If
    End Sub

    ''' <summary>
    ''' Le tabelle fisse non sono salvate: si rifanno come per un gioco nuovo, poi si legge il resto.
    ''' The fixed tables are not saved: they are rebuilt as for a new game, then the rest is read.
    ''' </summary>
    Private Sub CaricaGioco()
        TabelleFisse()
        Salvataggio = False
        DatiSalvati()
        ' StruCnt conta gli InvStru veri. / StruCnt counts the True InvStru.
        StruCnt = InvStru.Count(Function(x) x)
    End Sub

    Private Sub DatiSalvati()
        ' Scelte del menu (Form1 le rilegge con "Carica gioco"). / Menu choices (Form1 reads them back).
        Valore("IngleseX", Inglese)
        Valore("LivelloX", Livello)
        Valore("TipoVittoriaX", TipoVittoria)
        Valore("ColoreCulturaX", Form1.ColoreCultura)
        Valore("UltimoTurnoX", UltimoTurno)
        Valore("TurnoX", Turno)
        Valore("TurnoAvanzatoX", TurnoAvanzato)

        ' Mappa: una stringa per stella, i suoi quattro pianeti e i loro PopDecim, poi la sua colonna, riga e lettere
        ' dei pianeti (NuovaGalassia le sorteggia e nessun'altra impostazione le tiene).
        ' Map: one string per star, its four planets and their PopDecim, then its column, row and planet letters
        ' (NuovaGalassia draws them and no other setting holds them).
        For s = 0 To 79
            Apri("MappaDeiPianeti" & s & "X")
            Celle("", MappaDeiPianeti, 4 * s, 4 * s + 3, 0, 17)
            Celle("", PopDecim, 4 * s, 4 * s + 3)
            Cella(ColonneGalassia, s)
            Cella(RigheGalassia, s)
            Cella(TipoDeiPianeti, s)
            Chiudi("MappaDeiPianeti" & s & "X")
        Next
        Celle("SubSettoreGVX", SubSettoreG)
        Celle("VisibilitaStelleV0X", VisibilitaStelle, , , 0, 0)
        Celle("VisibilitaStelleV1X", VisibilitaStelle, , , 1, 1)
        Valore("StellaX", Stella)
        Valore("IxPianetaX", IxPianeta)
        Valore("OriginStarX", OriginStar)
        Valore("StellaOrX", StellaOr)

        ' Astronavi e viaggi: una stringa per astronave. / Ships and voyages: one string per ship.
        For i = 0 To 14
            Celle("ViaggioAsGV" & i & "X", ViaggioAsG, i, i, 0, 5)
            Celle("DateVsGV" & i & "X", DateVsG, i, i, 0, 1)
        Next
        Valore("IxAstroX", IxAstro)
        Valore("IxViaggioX", IxViaggio)
        Celle("CercaMissioniVX", CercaMissioni)
        Valore("OpzioneAstronaveX", OpzioneAstronave)
        Celle("OpzioneCambioSpVX", OpzioneCambioSp)
        Celle("SpazioportoExtraVX", SpazioportoExtra)
        Valore("SpNuovoSceltoX", SpNuovoScelto)
        Valore("ViaggioDecisoX", ViaggioDeciso)
        Valore("ViaggioOkX", ViaggioOk)
        Valore("CliccatoX", Cliccato)
        Valore("dCompletaX", dCompleta)
        Valore("Stella1X", Stella1)
        Valore("Stella2X", Stella2)
        Valore("FirstStarX", FirstStar)
        Valore("FirstStar2X", FirstStar2)
        Valore("LivelloPropulsioneX", LivelloPropulsione)

        ' Reperti. / Finds.
        Valore("PrimoRepertoX", PrimoReperto)
        Valore("MissioniArcheoGX", MissioniArcheoG)
        Celle("ContaReperti1VX", ContaReperti1)
        Celle("ContaReperti2VX", ContaReperti2)
        For i = 0 To 7
            Celle("ManufattiCivV" & i & "X", ManufattiCiv, i, i, 0, 11)
            Celle("StelleAnticheV" & i & "X", StelleAntiche, i, i, 0, 6)
        Next
        Celle("DirittiEnigmaVX", DirittiEnigma)
        Celle("DirittiEspVX", DirittiEsp)
        Celle("EsplorataVX", Esplorata)
        Celle("StelleCsepolteVX", StelleCsepolte)
        Valore("StSepolta1X", StSepolta1)
        Valore("StSepolta2X", StSepolta2)
        Valore("DueCittaGX", DueCittaG)
        Valore("VisDueCittaX", VisDueCitta)
        Valore("RisolviEgX", RisolviEg)
        Valore("IpotesiStellaX", IpotesiStella)
        Celle("RepertiTotVX", RepertiTot)

        ' Ricerca e strutture. / Research and structures.
        Celle("StoricoScoperteVX", StoricoScoperte)
        Valore("ProgressoX", Progresso)
        Valore("AvviaRicercaX", AvviaRicerca)
        Valore("AreaTematicaX", Form9.AreaTematica)
        Valore("nTappeScoperteX", nTappeScoperte)
        Celle("OpzioniCulturaVX", OpzioniCultura)
        Celle("OpzioniScienzaVX", OpzioniScienza)
        Celle("OpzioniTecnologiaVX", OpzioniTecnologia)
        Valore("TotProgressiX", TotProgressi)
        Celle("InvStruVX", InvStru)
        For i = 0 To 3
            Valore("PercInvest" & i & "X", PercInvest(i))
        Next
        Valore("nStruttureRicercaX", nStruttureRicerca)
        Valore("StFelicitaX", StFelicita)
        Valore("StEstrazioneX", StEstrazione)
        Valore("StAccumuloX", StAccumulo)

        ' Culture, diplomazia e scambi. / Cultures, diplomacy and exchanges.
        Valore("GruppoStellareX", GruppoStellare)
        For c = 0 To 2
            Celle("OttoCultureV" & c & "X", OttoCulture, , , c, c)
        Next
        Celle("GsColoreV0X", GsColore, , , 0, 0)
        Celle("GsColoreV1X", GsColore, , , 1, 1)
        Celle("AmbasciateVX", Ambasciate)
        Celle("AtteggiamentoVX", Atteggiamento)
        Celle("GovernCultVX", GovernCult)
        Valore("MembroGX", MembroG)
        Celle("MembriAccordoVX", MembriAccordo)
        Valore("AttivaScambioISX", AttivaScambioIS)
        Valore("IndiceScambioX", IndiceScambio)
        Celle("StellaASVX", StellaAS)
        Celle("StellaBSVX", StellaBS)
        Valore("StellaASveroX", StellaASvero)
        Celle("StellaCultVX", StellaCult)
        Celle("GuadagnoCooperVX", GuadagnoCooper)
        For i = 0 To 4
            Valore("CoopScambiV" & i & "X", CoopScambi(i))
        Next
        Valore("CoopScambiTotX", CoopScambiTot)
        Valore("AccordiGiocX", AccordiGioc)
        Celle("AccordiTotVX", AccordiTot)
        ' Storia di ogni cultura: quante scoperte, le strutture, le scoperte (Form3.Anno).
        ' Each culture's history: how many discoveries, its structures, its discoveries.
        For i = 0 To 7
            Apri("StoricoCultureV" & i & "X")
            Cella(RicercaCult, i)
            Celle("", StruttureCult, i, i, 0, 3)
            Celle("", ScoperteCult, i, i, 0, 53)
            Chiudi("StoricoCultureV" & i & "X")
        Next

        ' Fine del gioco. / End of the game.
        Valore("IxVincitoreX", IxVincitore)
        Valore("GpVincitoreX", GpVincitore)
        Valore("PuntiVincitoreX", PuntiVincitore)
        Valore("BonusVincitoreX", BonusVincitore)
    End Sub

    ''' <summary>Un valore in un'impostazione dello stesso tipo. / One value in a setting of its type.</summary>
    Private Sub Valore(nome As String, ByRef x As Object)
        If Salvataggio Then
            My.Settings(nome) = x
        Else
            x = My.Settings(nome)
        End If
    End Sub

    ' I valori della stringa che si scrive o si legge, e quanti ne sono stati letti.
    ' The values of the string being written or read, and how many have been read.
    Private Parti As List(Of String)
    Private Letti As Integer

    Private Sub Apri(nome As String)
        Parti = If(Salvataggio, New List(Of String), CStr(My.Settings(nome)).Split(";"c).ToList)
        Letti = 0
    End Sub

    Private Sub Chiudi(nome As String)
        If Salvataggio Then My.Settings(nome) = String.Join(";", Parti)
    End Sub

    ''' <summary>Una cella di un vettore o di una matrice. / One cell of a vector or 2-D array.</summary>
    Private Sub Cella(m As Array, ParamArray ix() As Integer)
        If Salvataggio Then
            Dim v As Object = m.GetValue(ix)
            ' "R" perche' i Single tornino identici. / "R" so Singles come back unchanged.
            Parti.Add(If(TypeOf v Is Single, CSng(v).ToString("R"), CStr(v)))
        Else
            m.SetValue(Convert.ChangeType(Parti(Letti), m.GetType.GetElementType), ix)
            Letti += 1
        End If
    End Sub

    ''' <summary>
    ''' Le celle (r0..r1, c0..c1) di una matrice, o r0..r1 di un vettore (c0 = c1 = -1), in una
    ''' stringa con i valori separati da ";". Senza r1 si va fino all'ultima riga; con nome = ""
    ''' la stringa e' gia' aperta.
    ''' Cells (r0..r1, c0..c1) of a 2-D array, or r0..r1 of a vector (c0 = c1 = -1), in one string of
    ''' values separated by ";". Without r1 it runs to the last row; with nome = "" the string is
    ''' already open.
    ''' </summary>
    Private Sub Celle(nome As String, m As Array, Optional r0 As Integer = 0, Optional r1 As Integer = -1,
                      Optional c0 As Integer = -1, Optional c1 As Integer = -1)
        If nome <> "" Then Apri(nome)
        If r1 < 0 Then r1 = m.GetUpperBound(0)
        For r = r0 To r1
            For c = c0 To c1
                If c < 0 Then Cella(m, r) Else Cella(m, r, c)
            Next
        Next
        If nome <> "" Then Chiudi(nome)
    End Sub
End Class
