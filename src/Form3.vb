''' <summary>
''' Schermata principale del gioco: la mappa della galassia in PictureBox1 e tutto lo stato della
''' partita, letto e scritto dalle altre finestre tramite l'istanza predefinita Form3.
''' Main game screen: the galaxy map in PictureBox1 and all game state, read and written by the
''' other windows through the default instance Form3.
''' </summary>
Public Class Form3
    ' Scelte del menu iniziale, scritte da Form1. / Start menu choices, written by Form1.
    Public Inglese As Boolean
    Public Livello As Integer
    Public TipoVittoria As Integer
    Public UltimoTurno As Integer
    Public Turno As Integer
    Public TurnoAvanzato As Boolean
    Public Sorteggio As New System.Random

    ' Mappa: 80 stelle (codice = gruppo * 5 + lettera), 320 pianeti. / Map: 80 stars, 320 planets.
    Public MappaDeiPianeti(319, 17) As Integer
    Public PopDecim(319) As Single
    Public TipoDeiPianeti(79) As String
    Public ColonneGalassia(79) As Integer
    Public RigheGalassia(79) As Integer
    Public SubSettoreG(79) As Integer
    Public VisibilitaStelle(79, 1) As Integer
    Public Stella As Integer
    Public IxPianeta As Integer
    Public OriginStar As Integer
    Public StellaOr As Integer
    Public StellaCursoreTemp As Integer

    ' Astronavi: 15 posti, 100 = libero. / Ships: 15 slots, 100 = free.
    Public ViaggioAsG(14, 5) As Integer
    Public DateVsG(14, 1) As Single
    Public IxAstro As Integer
    Public IxViaggio As Integer
    Public CercaMissioni(14) As Boolean
    Public OpzioneAstronave As Boolean
    Public OpzioneCambioSp(14) As Boolean
    Public SpazioportoExtra(14) As Integer
    Public SpNuovoScelto As Boolean
    Public ViaggioDeciso As Boolean
    Public ViaggioOk As Boolean
    Public Cliccato As Boolean
    Public dCompleta As Boolean
    Public Stella1 As Integer
    Public Stella2 As Integer
    Public FirstStar As Integer
    Public FirstStar2 As Integer
    Public LivelloPropulsione As Integer

    ' Archeologia. / Archaeology.
    Public PrimoReperto As Boolean
    Public MissioniArcheoG As Integer
    Public ContaReperti1(7) As Integer
    Public ContaReperti2(7) As Integer
    Public ManufattiCiv(7, 11) As Integer
    Public DirittiEnigma(4) As Boolean
    Public DirittiEsp(4) As Boolean
    Public Esplorata(4) As Boolean
    Public StelleCsepolte(4) As Integer
    Public StSepolta1 As Integer
    Public StSepolta2 As Integer
    Public DueCittaG As Boolean
    Public VisDueCitta As Boolean
    Public RisolviEg As Boolean
    Public IpotesiStella As Integer
    Public OpzionePremio1 As Integer
    Public OpzionePremio2 As Integer
    Public OpzionePremio3 As Integer
    Public PuntiCittau As Integer
    Public RepertiTot(7) As Integer

    ' Ricerca e sviluppo: 54 argomenti. / Research and development: 54 topics.
    Public StoricoScoperte(53) As Integer
    Public Progresso As Integer
    Public AvviaRicerca As Boolean
    Public nTappeScoperte As Integer
    Public OpzioniCultura(14) As Integer
    Public OpzioniScienza(14) As Integer
    Public OpzioniTecnologia(23) As Integer
    Public Galactopedia(53) As String
    Public PercTappe(53) As Integer
    Public TappeProgressi(53) As Integer
    Public TotProgressi As Integer
    Public InvStru(3) As Boolean
    Public StruCnt As Integer
    Public PercInvest(3) As Integer
    Public CostoStruR(3) As Integer
    Public CostoStruF(3) As Integer
    Public CostoStruE(3) As Integer
    Public CostoStruA(3) As Integer
    Public nStruttureRicerca As Integer
    Public StFelicita As Integer
    Public StEstrazione As Integer
    Public StAccumulo As Integer

    ' Culture e diplomazia: 8 culture (posto 0..7) dei 16 popoli. / Cultures and diplomacy.
    Public GruppoStellare As Integer
    Public OttoCulture(7, 2) As Integer
    Public GsColore(7, 1) As Integer
    Public Ambasciate(7) As Boolean
    Public Atteggiamento(7) As Integer
    Public GovernCult(7) As Integer
    Public MembroG As Boolean
    Public MembriAccordo(4) As Integer
    Public StelleAntiche(7, 6) As Integer
    Public AttivaScambioIS As Boolean
    Public IndiceScambio As Integer
    Public StellaAS(4) As Integer
    Public StellaBS(4) As Integer
    Public StellaASvero As Boolean
    Public StellaCult(4) As Integer
    Public GuadagnoCooper(4) As Integer
    Public CoopScambi(4) As Single
    Public CoopScambiTot As Integer
    Public RichiestaInfoSC As Boolean
    Public AccordiGioc As Integer
    Public AccordiTot(7) As Integer

    ' Fine del gioco. / End of the game.
    Public IxVincitore As Integer
    Public GpVincitore As Integer
    Public PuntiVincitore As Integer
    Public BonusVincitore As Single

    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Inglese = False Then
            Button1.Text = "ANNO SUCCESSIVO"
            Button2.Text = "CONSIGLIERE"
            Button3.Text = "RICERCA E SVILUPPO"
            Button4.Text = "SALVA IL GIOCO"
            Label3.Text = "ASTRONAVI"
            Button9.Text = "COSTRUISCI"
            Button10.Text = "VIAGGIO DELL'ASTRONAVE SCELTA"
            Button11.Text = "ESCI"
            Button12.Text = "TROVA CITTA' SEPOLTE"
        Else
            Button1.Text = "NEXT YEAR"
            Button2.Text = "ADVISOR"
            Button3.Text = "RESEARCH AND DEVELOPMENT"
            Button4.Text = "SAVE THE GAME"
            Label3.Text = "SPACESHIPS"
            Button9.Text = "BUILD"
            Button10.Text = "VOYAGE OF THE CHOSEN SPACESHIP"
            Button11.Text = "EXIT"
            Button12.Text = "FIND BURIED CITIES"
        End If
        If Form1.RadioButton10.Checked Then
            CaricaGioco()
        Else
            NuovaGalassia()
        End If
        PrimaStellaForm4()
        ScegliStella(Stella)
        DisegnaMappa()
    End Sub

    ''' <summary>Form4 torna alla didascalia della prima stella. / Form4 back to the first-star caption.</summary>
    Private Sub PrimaStellaForm4()
        Form4.Button2.Text = If(Inglese, "INSERT THIS AS THE FIRST STAR", "INSERISCI QUESTA COME LA PRIMA STELLA")
        Form4.Label5.Text = If(Inglese, "          FOR INTERSTELLAR DISTANCES", "          PER DISTANZE INTERSTELLARI")
        Form4.Label6.Text = ""
        Form4.Label7.Text = ""
    End Sub

    ''' <summary>Anno successivo: le astronavi, poi le regole dell'anno. / Next year: ships, then the year's rules.</summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Turno += 1
        AnnoAstronavi()
        AnnoRegole()
        DisegnaMappa()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        SalvaGioco()
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Close()
    End Sub

    ' Nomi: gruppi stellari (codice stella \ 5), lettere (codice Mod 5), popoli, colori, pianeti.
    ' Names: star groups (star code \ 5), letters (code Mod 5), peoples, colours, planets.
    Private NomiGruppi() As String = Split("CIELO AZZURRO,RONDINE,LIBELLULA,PETTIROSSO,FARFALLA,ZAFFIRO,PIRAMIDE,CONO,PINGUINO,SALMONE,CORALLO,ROMBO,SCOIATTOLO,CASTORO,ELEFANTE,CONCHIGLIA", ",")
    Private NomiLettere() As String = Split("ALPHA,BETA,GAMMA,DELTA,EPSILON", ",")
    Private PopoliIt() As String = Split("AZZURRIANI,RONDINIANI,LIBELLULIANI,PETTIROSSIANI,FARFALLIANI,ZAFFIRIANI,PIRAMIDIANI,CONIANI,PINGUINIANI,SALMONIANI,CORALLIANI,ROMBIANI,SCOIATTOLIANI,CASTORIANI,ELEFANTIANI,CONCHIGLIANI", ",")
    Private PopoliEn() As String = Split("AZZURRIANS,RONDINIANS,LIBELLULIANS,PETTIROSSIANS,FARFALLIANS,ZAFFIRIANS,PIRAMIDIANS,CONIANS,PINGUINIANS,SALMONIANS,CORALLIANS,ROMBIANS,SCOIATTOLIANS,CASTORIANS,ELEFANTIANS,CONCHIGLIANS", ",")
    Private ColoriCultura() As Color = {Color.DeepSkyBlue, Color.Gold, Color.Lime, Color.DarkOrange, Color.LightCoral, Color.Blue, Color.MediumVioletRed, Color.Red}
    ' Lettere dei pianeti (Form6.Missione: J/R oceano, D/S deserto, A/Q ghiaccio, P tropicale, K/T mare
    ' salato, F gigante gassoso, O petrolio, M magma, W Favolosia) più G Geolandia e H Prosperia,
    ' i pianeti abitabili in origine (Form7, nodo 29).
    Private Const LetterePianeti As String = "JRDSAQPKTFOMGHW"
    Private NomiPianetiIt() As String = Split("OCEANO DI METANO,GIGANTE DI GHIACCIO,DESERTO GIALLO,DESERTO ROSSO,ROCCIA GRIGIA,ROCCIA VIOLA,ATMOSFERA DORATA,MARE SALATO,ATMOSFERA ROSA,GIGANTE GASSOSO,ROCCIA SULFUREA,VULCANICO,GEOLANDIA,PROSPERIA,FAVOLOSIA", ",")
    Private NomiPianetiEn() As String = Split("METHANE OCEAN,ICE GIANT,YELLOW DESERT,RED DESERT,GREY ROCK,PURPLE ROCK,GOLDEN ATMOSPHERE,SALTY SEA,ROSE ATMOSPHERE,GAS GIANT,SULPHUR ROCK,VOLCANIC,GEOLANDIA,PROSPERIA,FAVOLOSIA", ",")
    Private ImmaginiPianeti() As String = Split("MetanoLiquido,Ghiaccio,DesertoGiallo,DesertoRosso,RocciaGrigia,RocciaViola,AtmosferaDorata,MareSalato,AtmosferaRosa,GiganteGassoso,RocciaSulfurea,Vulcanico,Geolandia,Prosperia,Favolosia", ",")
    Private NomiRicercaIt() As String = Split("POESIA,ARTE,FILOSOFIA ANTICA,STORIA ANTICA,TRADIZIONI,STORIA MODERNA,FILOSOFIA MODERNA,SPIRITUALITA',REPUBBLICA PLANETARIA,LEGA DELLE STELLE,UNIONE DEI GRUPPI STELLARI,FEDERAZIONE GALATTICA,UNIFICAZIONE CULTURALE,DIPLOMAZIA CON I POPOLI GALATTICI,CULTURE GALATTICHE,ASTRONOMIA 1,ASTRONOMIA 2,ASTRONOMIA 3,ASTRONOMIA 4,ASTRONOMIA 5,ASTRONOMIA 6,ASTRONOMIA 7,ASTRONOMIA 8,ECOLOGIA 1,ECOLOGIA 2,ECOLOGIA 3,ECONOMIA 1,ECONOMIA 2,FISICA AVANZATA,SCIENZE PER IL TERRAFORMING,PROPULSIONE AL PLASMA,FUSIONE MAGNETICA AVANZATA,PROPULSIONE A FUSIONE NUCLEARE,ANTIMATERIA A BASSO COSTO,MOTORE AD ANTIMATERIA STANDARD,MOTORE AD ANTIMATERIA AVANZATO,MOTORE A COLLETTORI D'IDROGENO STANDARD,MOTORE A COLLETTORI D'IDROGENO AVANZATO,COMUNICAZIONI FTL,COMUNICAZIONI INTERSTELLARI,COMUNICAZIONI GALATTICHE,TERRAFORMING DESERTO ROSSO,TERRAFORMING SABBIA,TERRAFORMING ROCCIA GRIGIA,TERRAFORMING METALLIFERO,TERRAFORMING ATMOSFERA ROSA,TERRAFORMING MARE SALATO,TERRAFORMING ROCCIA GIALLA,TERRAFORMING ROCCIA VIOLA,ASTRONAVI DIPLOMATICHE,ARCHEOLOGIA SPAZIALE,ESPLORAZIONE SPAZIALE,COLONIZZAZIONE SPAZIALE,POPOLAMENTO SPAZIALE", ",")
    Private NomiRicercaEn() As String = Split("POETRY,ART,ANCIENT PHILOSOPHY,ANCIENT HISTORY,TRADITIONS,MODERN HISTORY,MODERN PHILOSOPHY,SPIRITUALITY,PLANETARY REPUBLIC,LEAGUE OF THE STARS,UNION OF THE STAR GROUPS,GALACTIC FEDERATION,CULTURAL UNIFICATION,DIPLOMACY WITH THE GALACTIC PEOPLES,GALACTIC CULTURES,ASTRONOMY 1,ASTRONOMY 2,ASTRONOMY 3,ASTRONOMY 4,ASTRONOMY 5,ASTRONOMY 6,ASTRONOMY 7,ASTRONOMY 8,ECOLOGY 1,ECOLOGY 2,ECOLOGY 3,ECONOMY 1,ECONOMY 2,ADVANCED PHYSICS,SCIENCES FOR TERRAFORMING,PLASMA PROPULSION,ADVANCED MAGNETIC FUSION,NUCLEAR FUSION PROPULSION,LOW COST ANTIMATTER,STANDARD ANTIMATTER ENGINE,ADVANCED ANTIMATTER ENGINE,STANDARD HYDROGEN COLLECTORS ENGINE,ADVANCED HYDROGEN COLLECTORS ENGINE,FTL COMMUNICATIONS,INTERSTELLAR COMMUNICATIONS,GALACTIC COMMUNICATIONS,RED DESERT TERRAFORMING,SAND TERRAFORMING,GREY ROCK TERRAFORMING,METAL TERRAFORMING,ROSE ATMOSPHERE TERRAFORMING,SALTY SEA TERRAFORMING,YELLOW ROCK TERRAFORMING,PURPLE ROCK TERRAFORMING,DIPLOMATIC SPACESHIPS,SPACE ARCHAEOLOGY,SPACE EXPLORATION,SPACE COLONIZATION,SPACE POPULATING", ",")

    ''' <summary>
    ''' Crea la galassia dalle scelte di Form1: 80 stelle in 8 sub-settori (due gruppi per
    ''' sub-settore), 320 pianeti (righe s * 4 .. s * 4 + 3 della stella s), 8 culture, i reperti
    ''' e la ricerca. Creates the galaxy from Form1's choices.
    ''' </summary>
    Public Sub NuovaGalassia()
        Dim s, i, j, k, c, r As Integer
        Turno = 0
        For s = 0 To 79
            ' Sub-settori 0-3 = A-1..A-4 (metà alta), 4-7 = B-1..B-4 (metà bassa).
            SubSettoreG(s) = s \ 10
            Do
                c = 2 + (SubSettoreG(s) Mod 4) * 24 + Sorteggio.Next(0, 23)
                r = 3 + (SubSettoreG(s) \ 4) * 32 + Sorteggio.Next(0, 29)
                k = 0
                For j = 0 To s - 1
                    If Math.Abs(ColonneGalassia(j) - c) < 3 And Math.Abs(RigheGalassia(j) - r) < 3 Then k = 1
                Next
            Loop Until k = 0
            ColonneGalassia(s) = c
            RigheGalassia(s) = r
            VisibilitaStelle(s, 0) = 0
            TipoDeiPianeti(s) = ""
            For j = 0 To 3
                i = s * 4 + j
                ' Favolosia (W) è solo degli Azzurriani: la galassia nasce senza.
                k = Sorteggio.Next(0, 14)
                TipoDeiPianeti(s) &= LetterePianeti.Substring(k, 1)
                For c = 0 To 17
                    MappaDeiPianeti(i, c) = 0
                Next
                MappaDeiPianeti(i, 0) = s
                MappaDeiPianeti(i, 1) = 100
                ' Tetto alimentare: Geolandia 1000, Prosperia 1250; gli altri vanno terraformati.
                If k = 12 Then MappaDeiPianeti(i, 3) = 1000
                If k = 13 Then MappaDeiPianeti(i, 3) = 1250
                For c = 4 To 6
                    MappaDeiPianeti(i, c) = 5 * Sorteggio.Next(10, 45)
                Next
                MappaDeiPianeti(i, 7) = Sorteggio.Next(20, 80)
                PopDecim(i) = 0
            Next
        Next

        ' Otto culture: il giocatore è il posto 0, con il colore scelto in Form1.
        GruppoStellare = Sorteggio.Next(0, 16)
        For i = 0 To 7
            Do
                k = If(i = 0, GruppoStellare, Sorteggio.Next(0, 16))
                c = 0
                For j = 0 To i - 1
                    If OttoCulture(j, 0) = k Then c = 1
                Next
            Loop Until c = 0
            OttoCulture(i, 0) = k
            GsColore(i, 0) = k
            GsColore(i, 1) = (Form1.ColoreCultura + i) Mod 8
            ' Stella d'origine nel proprio gruppo stellare (Form7, nodo 5), col pianeta madre.
            s = k * 5 + Sorteggio.Next(0, 5)
            OttoCulture(i, 1) = s
            OttoCulture(i, 2) = s * 4
            TipoDeiPianeti(s) = If(k = 0, "W", "G") & TipoDeiPianeti(s).Substring(1)
            MappaDeiPianeti(s * 4, 1) = k
            MappaDeiPianeti(s * 4, 2) = 80
            MappaDeiPianeti(s * 4, 3) = If(k = 0, 1500, 1000)
            MappaDeiPianeti(s * 4, 8) = 0
            PopDecim(s * 4) = 80
            StelleAntiche(i, 0) = s
            For j = 1 To 6
                StelleAntiche(i, j) = 100
            Next
            Ambasciate(i) = False
            Atteggiamento(i) = 40 + Sorteggio.Next(0, 41)
            GovernCult(i) = Sorteggio.Next(1, 4)
            ContaReperti1(i) = 0
            ContaReperti2(i) = 0
            RepertiTot(i) = 0
            AccordiTot(i) = 0
            For j = 0 To 11
                ManufattiCiv(i, j) = 0
            Next
        Next
        OriginStar = OttoCulture(0, 1)
        StellaOr = OriginStar
        Stella = OriginStar
        VisibilitaStelle(OriginStar, 0) = 2
        MembroG = False
        AccordiGioc = 0
        ReDim RicercaCult(7), ScoperteCult(7, 53), StruttureCult(7, 3)
        For i = 0 To 4
            MembriAccordo(i) = 100
        Next

        ' Reperti: 8 o 12 (Form1) per ciascun tipo 1-4 su pianeti liberi; 7 città sepolte (tipo
        ' 5): le cinque degli enigmi e le due di StSepolta1 e StSepolta2.
        MissioniArcheoG = If(Form1.RadioButton2.Checked, 12, 8)
        For i = 0 To 4
            StelleCsepolte(i) = StellaVuota()
        Next
        StSepolta1 = StellaVuota()
        StSepolta2 = StellaVuota()
        For k = 1 To MissioniArcheoG
            For j = 1 To 4
                Do
                    i = Sorteggio.Next(0, 320)
                Loop Until MappaDeiPianeti(i, 1) = 100 And MappaDeiPianeti(i, 8) = 0
                MappaDeiPianeti(i, 8) = j
            Next
        Next
        For i = 0 To 4
            DirittiEnigma(i) = False
            DirittiEsp(i) = False
            Esplorata(i) = False
        Next
        DueCittaG = False
        VisDueCitta = False
        RisolviEg = False
        IpotesiStella = 100
        PrimoReperto = False
        OpzionePremio1 = 0
        OpzionePremio2 = 0
        OpzionePremio3 = 0
        PuntiCittau = 0

        ' Ricerca: 54 argomenti; all'inizio sono aperti i primi tre di ogni area.
        TabelleFisse()
        For i = 0 To 53
            StoricoScoperte(i) = 100
        Next
        For i = 0 To 23
            If i <= 14 Then OpzioniCultura(i) = If(i < 3, i, 100)
            If i <= 14 Then OpzioniScienza(i) = If(i < 3, 15 + i, 100)
            OpzioniTecnologia(i) = If(i < 3, 30 + i, 100)
        Next
        Progresso = 0
        AvviaRicerca = False
        nTappeScoperte = 0
        LivelloPropulsione = 0
        For i = 0 To 3
            InvStru(i) = False
            PercInvest(i) = 0
        Next
        StruCnt = 0
        nStruttureRicerca = 0
        StFelicita = 0
        StEstrazione = 0
        StAccumulo = 0

        ' Scambi e astronavi: 100 = vuoto.
        For i = 0 To 4
            StellaAS(i) = 100
            StellaBS(i) = 100
            StellaCult(i) = 0
            GuadagnoCooper(i) = 0
            CoopScambi(i) = 0
        Next
        CoopScambiTot = 0
        AttivaScambioIS = False
        StellaASvero = False
        IndiceScambio = 0
        For i = 0 To 14
            For j = 0 To 5
                ViaggioAsG(i, j) = 100
            Next
            DateVsG(i, 0) = 100
            DateVsG(i, 1) = 100
            CercaMissioni(i) = False
            OpzioneCambioSp(i) = False
            SpazioportoExtra(i) = 100
        Next
        IxAstro = 0
        IxViaggio = 0
        OpzioneAstronave = False
        ViaggioDeciso = False
        ViaggioOk = False
        Cliccato = False
        SpNuovoScelto = False
    End Sub

    ''' <summary>
    ''' Tabelle che non cambiano e non si salvano: testi e tappe della ricerca, costi delle
    ''' strutture. Tables that never change and are not saved.
    ''' </summary>
    Public Sub TabelleFisse()
        Dim i, k As Integer
        For i = 0 To 53
            k = If(i < 15, 0, If(i < 30, 1, 2))
            Galactopedia(i) = If(Inglese, NomiRicercaEn(i) & vbCrLf & "A PROGRESS OF " & Split("CULTURE,SCIENCE,TECHNOLOGY", ",")(k),
                                 NomiRicercaIt(i) & vbCrLf & "UN PROGRESSO " & Split("DELLA CULTURA,DELLA SCIENZA,DELLA TECNOLOGIA", ",")(k))
            PercTappe(i) = 50 - 2 * (i Mod 15)
            TappeProgressi(i) = 2 + (i Mod 15) \ 4
        Next
        For i = 0 To 3
            ' Costo di una struttura nelle quattro risorse dei pianeti (colonne 4-7).
            CostoStruR(i) = If(i = 0, 40, 20)
            CostoStruF(i) = If(i = 1, 40, 20)
            CostoStruE(i) = If(i = 2, 40, 20)
            CostoStruA(i) = If(i = 3, 40, 20)
        Next
    End Sub

    ''' <summary>Una stella senza culture e senza città sepolte. / A star with no culture and no buried city.</summary>
    Private Function StellaVuota() As Integer
        Dim s As Integer
        Do
            s = Sorteggio.Next(0, 80)
        Loop Until MappaDeiPianeti(s * 4, 1) = 100 And MappaDeiPianeti(s * 4 + 1, 8) <> 5
        MappaDeiPianeti(s * 4 + 1, 8) = 5
        Return s
    End Function

    ''' <summary>Nome della stella: lettera e gruppo. / Star name: letter and group.</summary>
    Public Function NomeStella(s As Integer) As String
        Return NomiLettere(s Mod 5) & " " & NomiGruppi(s \ 5)
    End Function

    ''' <summary>Sub-settore della stella s, come in Form4: A-1..A-4, B-1..B-4. / Sub-sector of star s.</summary>
    Private Function SubSettore(s As Integer) As String
        Return "AB".Substring(SubSettoreG(s) \ 4, 1) & "-" & (SubSettoreG(s) Mod 4 + 1)
    End Function

    ''' <summary>Posto (0..7) della cultura del gruppo g, 100 se nessuna. / Slot of group g's culture.</summary>
    Public Function PostoCultura(g As Integer) As Integer
        For i As Integer = 0 To 7
            If OttoCulture(i, 0) = g Then Return i
        Next
        Return 100
    End Function

    ''' <summary>Posto della cultura che abita la stella s, 100 se nessuna. / Slot of the culture living at star s.</summary>
    Public Function CulturaStella(s As Integer) As Integer
        For j As Integer = s * 4 To s * 4 + 3
            If MappaDeiPianeti(j, 1) <> 100 And MappaDeiPianeti(j, 2) > 0 Then Return PostoCultura(MappaDeiPianeti(j, 1))
        Next
        Return 100
    End Function

    ''' <summary>
    ''' Disegna la mappa su PictureBox1: le stelle (grigie finché non sono visibili), l'anno, in
    ''' basso la stella d'origine col sub-settore e la popolazione sopra il nome del popolo
    ''' (Form7, nodi 6 e 20). Draws the map.
    ''' </summary>
    Public Sub DisegnaMappa()
        Dim mappa As New Bitmap(PictureBox1.Width, PictureBox1.Height)
        Dim g As Graphics = Graphics.FromImage(mappa)
        Dim f As New Font("Arial", 10, FontStyle.Bold)
        Dim mio As New SolidBrush(ColoriCultura(GsColore(0, 1)))
        Dim s, cu, pop As Integer
        g.Clear(Color.Black)
        For s = 0 To 79
            cu = CulturaStella(s)
            Dim colore As Color = Color.Gray
            If cu = 0 Then
                colore = ColoriCultura(GsColore(0, 1))
            ElseIf VisibilitaStelle(s, 0) = 2 Then
                colore = If(cu = 100, Color.White, ColoriCultura(GsColore(cu, 1)))
            End If
            g.FillEllipse(New SolidBrush(colore), ColonneGalassia(s) * 10 + 2, RigheGalassia(s) * 10 + 2, 7, 7)
        Next
        ' Anello della stella d'origine, come lo ridisegna Form4. / Origin ring, as Form4 redraws it.
        g.DrawEllipse(If(GsColore(0, 1) >= 1 And GsColore(0, 1) <= 4, Pens.White, Pens.Gold), ColonneGalassia(OriginStar) * 10 - 3, RigheGalassia(OriginStar) * 10 - 3, 16, 16)
        DisegnaAstronavi(g)
        For s = 0 To 319
            If MappaDeiPianeti(s, 1) = GruppoStellare Then pop += MappaDeiPianeti(s, 2)
        Next
        g.DrawString(If(Inglese, "YEAR ", "ANNO ") & (2500 + Turno), f, Brushes.White, 880, 5)
        g.DrawString(If(Inglese, "STAR OF ORIGIN: ", "STELLA D'ORIGINE: ") & NomeStella(OriginStar) & "   " & SubSettore(OriginStar), f, Brushes.White, 5, 670)
        g.DrawString(If(Inglese, "POPULATION: ", "POPOLAZIONE: ") & pop, f, mio, 5, 690)
        g.DrawString(If(Inglese, PopoliEn(GruppoStellare), PopoliIt(GruppoStellare)), f, mio, 5, 708)
        g.Dispose()
        PictureBox1.Image = mappa
        Label1.Text = If(Inglese, "YEAR ", "ANNO ") & (2500 + Turno)
    End Sub

    ''' <summary>Un click su una stella la sceglie e apre Form4. / A click on a star opens Form4 for it.</summary>
    Private Sub PictureBox1_MouseClick(sender As Object, e As MouseEventArgs) Handles PictureBox1.MouseClick
        For s As Integer = 0 To 79
            If Math.Abs(ColonneGalassia(s) * 10 + 5 - e.X) <= 7 And Math.Abs(RigheGalassia(s) * 10 + 5 - e.Y) <= 7 Then
                ApriStella(s)
                Exit For
            End If
        Next
    End Sub

    ''' <summary>Sceglie la stella s e apre Form4 con il suo nome e ciò che se ne sa. / Selects star s and opens Form4.</summary>
    Public Sub ApriStella(s As Integer)
        Dim cu As Integer = CulturaStella(s)
        SceltaScambio(s)
        ScegliStella(s)
        Form4.Label2.Text = NomiLettere(s Mod 5)
        Form4.Label3.Text = NomiGruppi(s \ 5)
        If VisibilitaStelle(s, 0) <> 2 And cu <> 0 Then
            Form4.Label4.Text = If(Inglese, "UNKNOWN STAR", "STELLA SCONOSCIUTA")
        ElseIf cu = 100 Then
            Form4.Label4.Text = If(Inglese, "NO CULTURE LIVES HERE", "NESSUNA CULTURA ABITA QUI")
        Else
            Form4.Label4.Text = If(Inglese, "STAR OF THE " & PopoliEn(OttoCulture(cu, 0)), "STELLA DEI " & PopoliIt(OttoCulture(cu, 0)))
        End If
        Form4.ShowDialog()
        DisegnaMappa()
    End Sub

    ''' <summary>La stella s diventa quella scelta, con i suoi quattro pianeti. / Star s becomes the selected one.</summary>
    Private Sub ScegliStella(s As Integer)
        Stella = s
        Label2.Text = NomeStella(s)
        For j As Integer = 0 To 3
            Controls("Button" & (5 + j)).Text = If(Inglese, "PLANET ", "PIANETA ") & (j + 1)
        Next
    End Sub

    ''' <summary>
    ''' I quattro pianeti della stella scelta: ciascuno apre Form6 con nome, dati, risorse, il
    ''' reperto in fondo (Form7, nodo 32) e l'immagine del suo tipo.
    ''' The selected star's four planets: each opens Form6 with its name, data and picture.
    ''' </summary>
    Private Sub Pianeti_Click(sender As Object, e As EventArgs) Handles Button5.Click, Button6.Click, Button7.Click, Button8.Click
        Dim j As Integer = CInt(CType(sender, Button).Name.Substring(6)) - 5
        Dim k As Integer = LetterePianeti.IndexOf(TipoDeiPianeti(Stella).Substring(j, 1))
        Dim cu As Integer = PostoCultura(MappaDeiPianeti(Stella * 4 + j, 1))
        IxPianeta = Stella * 4 + j
        Form6.Label1.Text = If(Inglese, NomiPianetiEn(k), NomiPianetiIt(k)) & " - " & NomeStella(Stella) & " " & (j + 1)
        Form6.PictureBox1.Image = My.Resources.ResourceManager.GetObject(ImmaginiPianeti(k))
        If VisibilitaStelle(Stella, 0) <> 2 And CulturaStella(Stella) <> 0 Then
            Form6.Label2.Text = If(Inglese, "UNKNOWN PLANET", "PIANETA SCONOSCIUTO")
        Else
            Form6.Label2.Text = If(Inglese, "CULTURE: ", "CULTURA: ") & If(cu = 100, "-", If(Inglese, PopoliEn(OttoCulture(cu, 0)), PopoliIt(OttoCulture(cu, 0)))) & vbCrLf &
                If(Inglese, "POPULATION: ", "POPOLAZIONE: ") & MappaDeiPianeti(IxPianeta, 2) & vbCrLf &
                If(Inglese, "FOOD CEILING: ", "TETTO ALIMENTARE: ") & MappaDeiPianeti(IxPianeta, 3) & vbCrLf &
                If(Inglese, "ENERGY: ", "ENERGIA: ") & MappaDeiPianeti(IxPianeta, 4) & vbCrLf &
                If(Inglese, "METALS: ", "METALLI: ") & MappaDeiPianeti(IxPianeta, 5) & vbCrLf &
                If(Inglese, "MINERALS: ", "MINERALI: ") & MappaDeiPianeti(IxPianeta, 6) & vbCrLf &
                If(Inglese, "WATER: ", "ACQUA: ") & MappaDeiPianeti(IxPianeta, 7)
            If MappaDeiPianeti(IxPianeta, 8) > 0 Then
                Form6.Label2.Text &= vbCrLf & vbCrLf & Split(If(Inglese, ",ARCHAEOLOGICAL SITE,VANISHED STAR,ABANDONED EMBASSY,GIANT SATELLITE,BURIED CITY", ",SITO ARCHEOLOGICO,STELLA SCOMPARSA,AMBASCIATA ABBANDONATA,SATELLITE GIGANTE,CITTA' SEPOLTA"), ",")(MappaDeiPianeti(IxPianeta, 8))
            End If
        End If
        Form6.ShowDialog()
        DisegnaMappa()
    End Sub

    ''' <summary>Il consigliere scelto in Form1: 0 uomo, 1 donna, 2 bambino. / The advisor chosen in Form1.</summary>
    Private Function Consigliere() As Integer
        Dim scelta As Integer = Sorteggio.Next(0, 3)
        If Form1.RadioButton5.Checked Then scelta = 0
        If Form1.RadioButton29.Checked Then scelta = 1
        If Form1.RadioButton30.Checked Then scelta = 2
        Return scelta
    End Function

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Form7.PictureBox1.Image = {My.Resources.CspUomoGrande2, My.Resources.CspDonnaGrande, My.Resources.CspBimboGrande}(Consigliere())
        Form7.Button1.Text = If(Inglese, "CLOSE", "CHIUDI")
        Form7.ShowDialog()
    End Sub

    ''' <summary>L'enigma k è risolto, o esplorata la sua città. / Puzzle k is solved, or its city explored.</summary>
    Private Function Risolto(k As Integer) As Boolean
        Return DirittiEsp(k) Or Esplorata(k) Or DueCittaG
    End Function

    ''' <summary>
    ''' TROVA CITTA' SEPOLTE: la stella scelta in Form4 (IpotesiStella) risolve l'enigma aperto
    ''' della sua città, così Form6.Missione ne permette lo scavo; dopo cinque città sepolte (solo Extra)
    ''' si conoscono la sesta e la settima; poi gli enigmi dei satelliti giganti (DirittiEnigma) e,
    ''' se uno è aperto, la domanda se risolverlo sulla mappa (RisolviEg).
    ''' FIND BURIED CITIES: the star chosen in Form4 solves its city's open puzzle; after five
    ''' cities the sixth and seventh are known; then the puzzles, and whether to solve one.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        Dim testo As String = ""
        Dim aperti As Boolean = False
        If RisolviEg Then
            testo = If(Inglese, "THE CHOSEN STAR IS NOT THE SOLUTION OF AN OPEN PUZZLE.", "LA STELLA SCELTA NON E' LA SOLUZIONE DI UN ENIGMA APERTO.")
            For k As Integer = 0 To 4
                If DirittiEnigma(k) And Not Risolto(k) And StelleCsepolte(k) = IpotesiStella Then
                    DirittiEsp(k) = True
                    testo = If(Inglese, "PUZZLE " & (k + 1) & " SOLVED: NOW YOU CAN EXPLORE THE BURIED CITY OF " & NomeStella(IpotesiStella) & ".",
                                        "ENIGMA " & (k + 1) & " RISOLTO: ORA PUOI ESPLORARE LA CITTA' SEPOLTA DI " & NomeStella(IpotesiStella) & ".")
                End If
            Next
            testo &= vbCrLf & vbCrLf
            RisolviEg = False
            IpotesiStella = 100
        End If
        If ContaReperti2(PostoCultura(GruppoStellare)) >= 5 And Not DueCittaG Then
            DueCittaG = True
            VisDueCitta = True
            Esplorata(0) = False
            Esplorata(1) = False
        End If
        testo &= If(Inglese, "THE GIANT SATELLITES' PUZZLES: THE SUB-SECTOR OF EACH BURIED CITY" & vbCrLf & "AND ITS DISTANCE FROM YOUR STAR OF ORIGIN.",
                             "GLI ENIGMI DEI SATELLITI GIGANTI: IL SUB-SETTORE DI OGNI CITTA' SEPOLTA" & vbCrLf & "E LA SUA DISTANZA DALLA TUA STELLA D'ORIGINE.") & vbCrLf
        For k As Integer = 0 To 4
            If DirittiEnigma(k) Then
                Dim s As Integer = StelleCsepolte(k)
                Dim d As Double = CInt(Math.Sqrt((ColonneGalassia(s) - ColonneGalassia(OriginStar)) ^ 2 + (RigheGalassia(s) - RigheGalassia(OriginStar)) ^ 2) * 100) / 100
                aperti = aperti Or Not Risolto(k)
                testo &= vbCrLf & If(Inglese, "PUZZLE " & (k + 1) & ": SUB-SECTOR " & SubSettore(s) & ", ABOUT " & d & " LIGHT-YEARS - " & If(Risolto(k), "SOLVED", "TO BE SOLVED"),
                                              "ENIGMA " & (k + 1) & ": SUB-SETTORE " & SubSettore(s) & ", CIRCA " & d & " ANNI-LUCE - " & If(Risolto(k), "RISOLTO", "DA RISOLVERE"))
            End If
        Next
        If Not DirittiEnigma(0) Then testo &= vbCrLf & If(Inglese, "NO PUZZLE YET: EXPLORE A GIANT SATELLITE.", "ANCORA NESSUN ENIGMA: ESPLORA UN SATELLITE GIGANTE.")
        If DueCittaG Then testo &= vbCrLf & vbCrLf & If(Inglese, "THE SIXTH AND SEVENTH BURIED CITIES: ", "LA SESTA E LA SETTIMA CITTA' SEPOLTA: ") & NomeStella(StSepolta1) & ", " & NomeStella(StSepolta2)
        Form12.PictureBox1.Image = {My.Resources.CspUomoPiccolo2, My.Resources.CspDonnaPiccola, My.Resources.CspBimboPiccolo}(Consigliere())
        Form12.PictureBox2.Image = My.Resources.CittasepoltaP
        Form12.Label1.Text = testo
        Form12.ShowDialog()
        If aperti AndAlso MessageBox.Show(If(Inglese, "DO YOU WANT TO SOLVE A PUZZLE? CLICK ITS STAR ON THE MAP," & vbCrLf & "PRESS OK, THEN OPEN FIND BURIED CITIES AGAIN.",
                                                      "VUOI RISOLVERE UN ENIGMA? CLICCA LA SUA STELLA SULLA MAPPA," & vbCrLf & "PREMI OK, POI RIAPRI TROVA CITTA' SEPOLTE."), Text, MessageBoxButtons.YesNo) = DialogResult.Yes Then RisolviEg = True
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Legenda dei pulsanti delle strutture (Lime acceso, DarkGray spento). / Legend of the structure buttons.
        Form9.Label7.Text = If(Inglese, "ON", "ATTIVO")
        Form9.Label12.Text = If(Inglese, "OFF", "NON ATTIVO")
        Form9.ShowDialog()
    End Sub

End Class
