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
    ' Parti scritte negli altri file di Form3. / Parts written in the other Form3 files.
    Partial Private Sub CaricaGioco()
    End Sub
    Partial Private Sub SalvaGioco()
    End Sub
    Partial Private Sub AnnoAstronavi()
    End Sub
    Partial Private Sub AnnoRegole()
    End Sub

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
        Else
            Button1.Text = "NEXT YEAR"
            Button2.Text = "ADVISOR"
            Button3.Text = "RESEARCH AND DEVELOPMENT"
            Button4.Text = "SAVE THE GAME"
            Label3.Text = "SPACESHIPS"
            Button9.Text = "BUILD"
            Button10.Text = "VOYAGE OF THE CHOSEN SPACESHIP"
            Button11.Text = "EXIT"
        End If
        If Form1.RadioButton10.Checked Then
            CaricaGioco()
        Else
            NuovaGalassia()
        End If
        DisegnaMappa()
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

    ''' <summary>Crea la galassia dalle scelte di Form1. / Creates the galaxy from Form1's choices.</summary>
    Public Sub NuovaGalassia()
    End Sub

    ''' <summary>Disegna la mappa su PictureBox1. / Draws the map on PictureBox1.</summary>
    Public Sub DisegnaMappa()
    End Sub

End Class
