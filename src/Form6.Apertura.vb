' Builds the menu shown when a ship reaches a planet. On load it reads the game state kept on
' Form3 (the planet map, the ship travel table, group and culture data, the language flag) and the
' text of Form4's Label5. From these it sets which of Button3 to Button7 are visible and what they
' say. Many of these visibility rules run one after another and later ones override earlier ones,
' so their order matters. Button7's text comes from a mission code worked out from the ship type
' and the planet's column-8 value. ChiamaGruppo turns GStellare into a culture name in
' AltraCultura, and VediConsigliere2 puts one of three pictures on Form12 according to Form1's
' radio buttons.
Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button

    ''' <summary>
    ''' Mission code set in Form6_Load and used only to pick Button7's text; 12 or any code not
    ''' listed there shows the no-mission text. Because it is a field, any code that no case sets
    ''' keeps its value from the previous load (0 on the first load).
    ''' </summary>
    Dim Missione As Integer
    ''' <summary>
    ''' Ship type read from column 0 of the current ship's ViaggioAsG row; it selects the branch of
    ''' the mission Select Case.
    ''' </summary>
    Dim Astronave As Integer
    ''' <summary>
    ''' Becomes True in ship-type case 4 when a culture with no embassy yet owns the planet; that
    ''' choice sets Missione to 7 and not 9.
    ''' </summary>
    Dim Ambasciata2 As Boolean

    ''' <summary>
    ''' Each step writes shared state or button properties, and some later steps deliberately
    ''' override earlier ones. For example, the Label5 check and the spaceport-change loop can both
    ''' change Button4 after its first rule has run.
    ''' </summary>
    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Form3.Inglese = False Then
            Button1.Text = "CHIUDI"
        Else : Button1.Text = "CLOSE"
        End If
        '<%%%%%%%%%%%%%%%%%%%%%%>
        Dim ButtonPath As New System.Drawing.Drawing2D.GraphicsPath
        ' AddEllipse takes x, y, width and height, so Button1's clickable and drawn area becomes
        ' the ellipse from (5,3) to (124,43); anything outside the Region is clipped away.
        ButtonPath.AddEllipse(5, 3, 119, 40)
        Button1.Region = New Region(ButtonPath)
        Dim ButtonPath2 As New System.Drawing.Drawing2D.GraphicsPath
        ButtonPath2.AddEllipse(10, 3, 180, 132)
        Button2.Region = New Region(ButtonPath2)
        Dim ButtonPath3 As New System.Drawing.Drawing2D.GraphicsPath
        ButtonPath3.AddEllipse(5, 3, 256, 74)
        Button3.Region = New Region(ButtonPath3)
        Dim ButtonPath4 As New System.Drawing.Drawing2D.GraphicsPath
        ButtonPath4.AddEllipse(5, 3, 256, 74)
        Button4.Region = New Region(ButtonPath4)
        Dim ButtonPath5 As New System.Drawing.Drawing2D.GraphicsPath
        ButtonPath5.AddEllipse(5, 3, 256, 74)
        Button5.Region = New Region(ButtonPath5)
        Dim ButtonPath6 As New System.Drawing.Drawing2D.GraphicsPath
        ButtonPath6.AddEllipse(5, 3, 256, 74)
        Button6.Region = New Region(ButtonPath6)
        Dim ButtonPath7 As New System.Drawing.Drawing2D.GraphicsPath
        ButtonPath7.AddEllipse(5, 3, 256, 74)
        Button7.Region = New Region(ButtonPath7)
        '<>
        AltraCultura = ""
        ' These shared flags are reset on every load so that results from the previous arrival do
        ' not carry over; ScambioSpAttivo is set again by the spaceport-change loop at the end.
        Smantellata = False
        ScambioSpAttivo = False
        Dim RitornoSpVicino As Boolean
        RitornoSpVicino = False
        ' This flag is cleared before the spaceport-change loop tests it for False, so that part
        ' of the test always passes during this load.
        Form3.OpzioneCambioSp(Form3.IxAstro) = False
        Dim DeciderePianeta As Boolean
        DeciderePianeta = False
        Button3.Visible = True
        Button4.Visible = False
        Button5.Visible = False
        Button6.Visible = False
        Button7.Visible = False
        Button4.BackColor = Color.Peru
        Button4.ForeColor = Color.Black
        If Form3.Inglese = False Then
            Button2.Text = "GESTIONE PLANETARIA"
        Else : Button2.Text = "PLANETARY MANAGEMENT"
        End If
        '<%%%%%%%%%%%%%>
        If Form3.MappaDeiPianeti(Form3.IxPianeta, 1) = Form3.GruppoStellare Then DeciderePianeta = True
        ' se il mio gruppo ha colonizzato il pianeta o ha spadroneggiato in passato su di esso...
        If Form3.MembroG = True Then
            ' The player may also manage a planet owned by any of the eight cultures whose
            ' GovernCult value is 4 or 5, when MembroG is set. The match is on OttoCulture(GC, 0)
            ' against the planet's owner in column 1.
            For GC = 0 To 7
                If Form3.GovernCult(GC) = 4 Or Form3.GovernCult(GC) = 5 Then
                    If Form3.MappaDeiPianeti(Form3.IxPianeta, 1) = Form3.OttoCulture(GC, 0) Then
                        DeciderePianeta = True
                    End If
                End If
            Next
        End If
        '<%%%%%%%%%%%%%%%>
        If DeciderePianeta = True And Form3.MappaDeiPianeti(Form3.IxPianeta, 2) > 0 Then
            ' Button4 appears only when the ship's column-2 star equals the current Stella; if
            ' not, it stays hidden as set earlier in this method.
            If Form3.ViaggioAsG(Form3.IxAstro, 2) = Form3.Stella Then
                Button4.Visible = True
            End If
        Else : Button4.Visible = False
        End If
        ' Button5 is shown when OpzioneAstronave is set or CercaMissioni is True for the current
        ' ship.
        If Form3.OpzioneAstronave = True Or Form3.CercaMissioni(Form3.IxAstro) Then
            Button5.Visible = True
        Else : Button5.Visible = False
        End If
        '<%%%%%%%%%>
        If Form3.Inglese = False Then
            ' This must match the text Form4 puts in Label5 (less its leading spaces); if that
            ' wording changes, Button4 is no longer hidden here.
            If Form4.Label5.Text.Trim = "PER DISTANZE INTERSTELLARI" Then Button4.Visible = False
        Else
            ' This runs after the Button4 rule above and hides Button4 whatever that rule decided;
            ' only the spaceport-change loop at the end can show it again.
            If Form4.Label5.Text.Trim = "FOR INTERSTELLAR DISTANCES" Then Button4.Visible = False
        End If
        '<%%%%%%%%%%%>
        If Form3.OpzioneAstronave = False And Form3.ViaggioDeciso = True Then
            ' If FirstStar differs from Stella2, Button3 keeps the True set earlier; the three
            ' star comparisons further down can still hide it.
            If Form3.FirstStar = Form3.Stella2 Then
                Button3.Visible = True
            End If
        Else
            Button3.Visible = False
        End If
        ' Button7 carries the mission text, so it is tied to the same OpzioneAstronave flag that
        ' gates the mission choice.
        If Form3.OpzioneAstronave = True Then
            Button7.Visible = True
        Else
            Button7.Visible = False
        End If
        '<%%%%%%%%%%%%%%%%%%%%%%%%%%%%>
        If Form3.MappaDeiPianeti(Form3.IxPianeta, 2) > 0 And Form3.MappaDeiPianeti(Form3.IxPianeta, 1) = Form3.GruppoStellare Then
            ' Either the IxViaggio row or the IxAstro row having 3 in column 4 is enough to show
            ' the dismantling button. Both need the planet to be the player's own and to have a
            ' column-2 value above zero.
            If Form3.ViaggioAsG(Form3.IxViaggio, 4) = 3 Then
                Button6.Visible = True
            End If
            If Form3.ViaggioAsG(Form3.IxAstro, 4) = 3 Then
                Button6.Visible = True
            End If
        Else
            Button6.Visible = False
        End If
        '<&%%%%%%%%%%%%%%%%%%%%%%>
        If Form3.Inglese = False Then
            Button4.Text = "ORBITA O SCALO ASTRONAVE"
            Button3.Text = "VIAGGIO INTERPLANETARIO"
        Else
            Button4.Text = "SPACESHIP ORBIT OR STOPOVER"
            Button3.Text = "INTERPLANETARY TRAVEL"
        End If
        '<&%%%%%%%%%%%%>
        RitornoSpOk = False
        ' RitornoSpOk becomes True when any player-owned planet with a column-2 value above zero
        ' sits at the star in the ship's column 3. Example: row 40 has star 12 in column 0, the
        ' player's group in column 1 and 3 in column 2, and ViaggioAsG(IxAstro, 3) = 12, so
        ' RitornoSpOk is True.
        For IndxPx = 0 To 319
            If Form3.MappaDeiPianeti(IndxPx, 0) = Form3.ViaggioAsG(Form3.IxAstro, 3) And Form3.GruppoStellare = Form3.MappaDeiPianeti(IndxPx, 1) Then
                If Form3.MappaDeiPianeti(IndxPx, 2) > 0 Then  '8 = Deserto, 11 = Palude, 17 = Tur. Deserta, 18 = Tur. Boschiva, 19 = TurMont, 20 = Turdracolo
                    RitornoSpOk = True
                End If
            End If
        Next
        ' Planets of allied cultures (GovernCult 4 or 5) at the same star also count, and unlike
        ' the loop above they need no column-2 value.
        If Form3.MembroG = True Then
            For PX = 0 To 319
                For GX = 0 To 7
                    If Form3.GovernCult(GX) = 4 Or Form3.GovernCult(GX) = 5 Then
                        If Form3.MappaDeiPianeti(PX, 1) = Form3.OttoCulture(GX, 0) And Form3.MappaDeiPianeti(PX, 0) = Form3.ViaggioAsG(Form3.IxAstro, 3) Then
                            RitornoSpOk = True
                        End If
                    End If
                Next
            Next
        End If
        ' Button5's label switches between the return-to-spaceport wording and the exhaustion
        ' wording on RitornoSpOk alone.
        If Form3.Inglese = False Then
            If RitornoSpOk = False Then
                Button5.Text = "ESAURIMENTO ASTRONAVE"
            Else
                Button5.Text = "RITORNO ALLO SPAZIOPORTO DI LANCIO"
            End If
        Else
            If RitornoSpOk = False Then
                Button5.Text = "SPACESHIP EXHAUSTION"
            Else
                Button5.Text = "RETURN TO LAUNCH SPACEPORT"
            End If
        End If
        '#####
        If Form3.Stella1 <> Form3.Stella Then Button3.Visible = False
        '%
        If Form3.Stella2 <> Form3.Stella Then Button3.Visible = False
        '%
        If Form3.Stella1 <> Form3.Stella2 Then Button3.Visible = False
        '<&%%%%%%%%%%%%%%%%%%>
        If Form3.Inglese = False Then
            Button6.Text = "SMANTELLAMENTO ASTRONAVE"
        Else : Button6.Text = "SPACESHIP DISMANTLING"
        End If
        '<%%%%%%%%%%%>
        Astronave = Form3.ViaggioAsG(Form3.IxAstro, 0)
        ' In cases 2 and 3 the If lines run in order and each one that matches overwrites
        ' Missione. A column-8 value outside 0 to 5 leaves the value from before the Select Case
        ' in place.
        Select Case Astronave
            Case 1
                Missione = 12  ' proseguimento
            Case 2
                If Form3.MappaDeiPianeti(Form3.IxPianeta, 8) = 0 Then Missione = 12 ' punto do arrivo proseguimento oltre obiettivo elegibile
                If Form3.MappaDeiPianeti(Form3.IxPianeta, 8) = 1 Then Missione = 4 ' obiettivo Scambio?
                If Form3.MappaDeiPianeti(Form3.IxPianeta, 8) = 2 Then Missione = 12 ' obiettivo Piccola colonizzazione
                If Form3.MappaDeiPianeti(Form3.IxPianeta, 8) = 3 Then Missione = 12 ' obiettivo Grande colonizzazione
                If Form3.MappaDeiPianeti(Form3.IxPianeta, 8) = 4 Then Missione = 12 ' obiettivo Terraformazione
                If Form3.MappaDeiPianeti(Form3.IxPianeta, 8) = 5 Then Missione = 11 ' obiettivo Archeologia/Ricerca archeologica
            Case 3
                ' Esplorazione nuovo pianeta
                If Form3.MappaDeiPianeti(Form3.IxPianeta, 2) > 0 And Form3.GruppoStellare <> Form3.MappaDeiPianeti(Form3.IxPianeta, 1) Then Missione = 8 'Scambio
                If Form3.MappaDeiPianeti(Form3.IxPianeta, 8) = 0 Then Missione = 12 ' punto do arrivo proseguimento oltre obiettivo elegibile
                If Form3.MappaDeiPianeti(Form3.IxPianeta, 8) = 1 Then Missione = 12 ' obiettivo Piccola colonizzazione
                ' Example: column 8 = 2 gives Missione 5, which the text Select Case shows under
                ' its Case 4, 5, 6 entry.
                If Form3.MappaDeiPianeti(Form3.IxPianeta, 8) = 2 Then Missione = 5 ' obiettivo Grande colonizzazione
                If Form3.MappaDeiPianeti(Form3.IxPianeta, 8) = 3 Then Missione = 6 ' obiettivo Terraformazione
                If Form3.MappaDeiPianeti(Form3.IxPianeta, 8) = 4 Then Missione = 10 ' obiettivo esplorazione satellite
                If Form3.MappaDeiPianeti(Form3.IxPianeta, 8) = 5 Then Missione = 12 ' obiettivo Archeologia/Ricerca archeologica
            Case 4
                ' ambasciata apertura
                If Form3.MappaDeiPianeti(Form3.IxPianeta, 1) <> Form3.GruppoStellare And Form3.MappaDeiPianeti(Form3.IxPianeta, 2) > 0 Then
                    Ambasciata2 = False
                    For GX = 0 To 7
                        If Form3.Ambasciate(GX) = False And Form3.MappaDeiPianeti(Form3.IxPianeta, 1) = Form3.OttoCulture(GX, 0) Then
                            IxAmbasciata = GX
                            Missione = 7
                            Ambasciata2 = True
                            Exit For
                        End If
                    Next
                    ' Every culture owning the planet already has an embassy, so the code is 9 and
                    ' IxAmbasciata points to the first owning culture. If no culture matches,
                    ' IxAmbasciata keeps its earlier value.
                    If Ambasciata2 = False Then
                        Missione = 9
                        For GX = 0 To 7
                            If Form3.MappaDeiPianeti(Form3.IxPianeta, 1) = Form3.OttoCulture(GX, 0) Then
                                IxAmbasciata = GX
                                Exit For
                            End If
                        Next
                    End If
                Else
                    Missione = 12
                End If
            Case 5
                Missione = 1  ' Missione piccola colonizzazione
            Case 6
                Missione = 1
            Case 7
                Missione = 2
            ' Ship types 8 to 15 all map to mission code 3.
            Case 8, 9, 10, 11, 12, 13, 14, 15
                Missione = 3 ' Pianeti Scambio Progresso
            Case Else
                Missione = 12
        End Select
        '<%%%%%%%%%%%%%%%>
        If Form3.Inglese = False Then
            ' Codes 4, 5 and 6 share one label, and 12 falls through to Case Else.
            Select Case Missione
                Case 0
                    Button7.Text = "MISSIONE DI ESPLORAZIONE DELLA STELLA"
                Case 1
                    Button7.Text = "MISSIONE DI PICCOLA COLONIZZAZIONE"
                Case 2
                    Button7.Text = "MISSIONE DI GRANDE COLONIZZAZIONE"
                Case 3
                    Button7.Text = "MISSIONE DI TERRAFORMAZIONE"
                Case 4, 5, 6
                    Button7.Text = "MISSIONE DI RICERCA ARCHEOLOGICA"
                Case 7
                    Button7.Text = "MISSIONE DI APERTURA AMBASCIATA"
                Case 8
                    Button7.Text = "MISSIONE DI SCAMBIO PROGRESSI"
                Case 9
                    Button7.Text = "MISSIONE DI INVIO NUOVA DELEGAZIONE"
                Case 10
                    Button7.Text = "MISSIONE DI ESPLORAZIONE SATELLITE"
                Case 11
                    Button7.Text = "MISSIONE DI ESPLORAZIONE CITTA'"
                Case Else
                    Button7.Text = "NESSUNA MISSIONE"
            End Select
        Else
            Select Case Missione
                Case 0
                    Button7.Text = "STAR EXPLORATION MISSION"
                Case 1
                    Button7.Text = "SMALL COLONIZATION MISSION"
                Case 2
                    Button7.Text = "LARGE COLONIZATION MISSION"
                Case 3
                    Button7.Text = "TERRAFORMING MISSION"
                Case 4, 5, 6
                    Button7.Text = "ARCHAEOLOGICAL RESEARCH MISSION"
                Case 7
                    Button7.Text = "AMBASSY OPENING MISSION"
                Case 8
                    Button7.Text = "PROGRESS EXCHANGE MISSION"
                Case 9
                    Button7.Text = "MISSION TO SEND A NEW DELEGATION"
                Case 10
                    Button7.Text = "SATELLITE EXPLORATION MISSION"
                Case 11
                    Button7.Text = "CITY EXPLORATION MISSION"
                Case Else
                    Button7.Text = "NO MISSION"
            End Select
        End If
        '<$%%%%%%%%%%%%%%%%%%%>
        For i = 0 To 319
            ' This looks for a nearer return spaceport: a player-owned planet with a column-2
            ' value above zero, at a star that is neither the current Stella nor the ship's
            ' column-1 star. Its star must be no farther from the current star than the column-1
            ' star is.
            If Form3.MappaDeiPianeti(i, 1) = Form3.GruppoStellare Then
                If Form3.MappaDeiPianeti(i, 2) > 0 Then
                    If Form3.MappaDeiPianeti(i, 0) <> Form3.Stella And Form3.MappaDeiPianeti(i, 0) <> Form3.ViaggioAsG(Form3.IxAstro, 1) Then
                        ' The ship's column-2 star must be the current Stella, as in the Button4
                        ' and spaceport-change tests.
                        If Form3.ViaggioAsG(Form3.IxAstro, 2) = Form3.Stella Then
                            Dim StrettoVal As Single, RettoVal As Single
                            Dim ColStartx As Integer, RigStartx As Integer, ColFinex As Integer, RigFinex As Integer
                            Dim ColStart2x As Integer, RigStart2x As Integer, ColFine2x As Integer, RigFine2x As Integer
                            ColStartx = Form3.ColonneGalassia(Form3.Stella)
                            ColFinex = Form3.ColonneGalassia(Form3.MappaDeiPianeti(i, 0))
                            RigStartx = Form3.RigheGalassia(Form3.Stella)
                            RigFinex = Form3.RigheGalassia(Form3.MappaDeiPianeti(i, 0))
                            ' Distances are straight-line pixel distances on the galaxy grid.
                            ' Example: current star at column 10, row 10; candidate at (13,14)
                            ' gives 5; column-1 star at (16,18) gives 10; 5 <= 10, so a nearer
                            ' spaceport is found. Equal distances also count.
                            StrettoVal = Math.Sqrt(((ColFinex - ColStartx) ^ 2) + ((RigFinex - RigStartx) ^ 2))  'StrettoVal = distanza in pixels
                            ColStart2x = Form3.ColonneGalassia(Form3.Stella)
                            ColFine2x = Form3.ColonneGalassia(Form3.ViaggioAsG(Form3.IxAstro, 1))
                            RigStart2x = Form3.RigheGalassia(Form3.Stella)
                            RigFine2x = Form3.RigheGalassia(Form3.ViaggioAsG(Form3.IxAstro, 1))
                            RettoVal = Math.Sqrt(((ColFine2x - ColStart2x) ^ 2) + ((RigFine2x - RigStart2x) ^ 2))
                            If StrettoVal <= RettoVal Then
                                RitornoSpVicino = True
                                Exit For
                            End If
                        End If
                    End If
                End If
            End If
        Next
        ' Finding any player-owned row at the current star cancels the nearer-spaceport result.
        ' Rows whose column 0 is 0 are excluded by the last test.
        For i = 0 To 319 ' se ci sono imperi senza più pianeti, non ci sono ritorni di spazioporto
            If Form3.MappaDeiPianeti(i, 0) = Form3.Stella And Form3.GruppoStellare = Form3.MappaDeiPianeti(i, 1) And Form3.MappaDeiPianeti(i, 0) > 0 Then
                RitornoSpVicino = False
                Exit For
            End If
        Next
        '<##### PROPRIETÀ CAMBIO DELLO SPAZIOPORTO DI RITORNO IN UNO PIÙ VICINO#######>
        ScambioSpAttivo = False
        ' Only the owner and column-0 tests depend on i. So the loop stops at the first
        ' player-owned planet at the ship's column-1 star, provided all the fixed conditions hold.
        ' Those conditions are: the ship is at its column-2 star, the current planet is at Stella
        ' with column 2 equal to 0, a nearer spaceport was found, and column 1 is not 100.
        For i = 0 To 319
            If Form3.GruppoStellare = Form3.MappaDeiPianeti(i, 1) And Form3.MappaDeiPianeti(i, 0) = Form3.ViaggioAsG(Form3.IxAstro, 1) And _
                Form3.Stella = Form3.ViaggioAsG(Form3.IxAstro, 2) And Form3.MappaDeiPianeti(Form3.IxPianeta, 0) = Form3.Stella And RitornoSpVicino = True And _
                Form3.ViaggioAsG(Form3.IxAstro, 1) <> 100 And Form3.OpzioneCambioSp(Form3.IxAstro) = False And Form3.MappaDeiPianeti(Form3.IxPianeta, 2) = 0 Then
                ' Button4 is reused for the spaceport change and recoloured. ScambioSpAttivo
                ' records that the button now means this, so it is shown even if the Label5 check
                ' hid it.
                ScambioSpAttivo = True
                Button4.Visible = True
                If Form3.Inglese = False Then
                    Button4.Text = "CAMBIA A UNO SPAZIOPORTO DI RITORNO più vicino"
                    Button4.BackColor = Color.SaddleBrown
                    Button4.ForeColor = Color.White
                Else
                    Button4.Text = "CHANGE TO a closer SPACEPORT OF RETURN"
                    Button4.BackColor = Color.SaddleBrown
                    Button4.ForeColor = Color.White
                End If
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Maps GStellare 0 to 15 to the localized culture name in AltraCultura. Any other value leaves
    ''' AltraCultura as it was, which is the empty string set in Form6_Load if nothing changed it
    ''' since.
    ''' </summary>
    Private Sub ChiamaGruppo()
        If Form3.Inglese = False Then
            Select Case GStellare
                Case 0
                    AltraCultura = "DEGLI AZZURRIANI"
                Case 1
                    AltraCultura = "DEI RONDINIANI"
                Case 2
                    AltraCultura = "DEI LIBELLULIANI"
                Case 3
                    AltraCultura = "DEI PETTIROSSIANI"
                Case 4
                    AltraCultura = "DEI FARFALLIANI"
                Case 5
                    AltraCultura = "DEGLI ZAFFIRIANI"
                Case 6
                    AltraCultura = "DEI PIRAMIDIANI"
                Case 7
                    AltraCultura = "DEI CONIANI"
                Case 8
                    AltraCultura = "DEI PINGUINIANI"
                Case 9
                    AltraCultura = "DEI SALMONIANI"
                Case 10
                    AltraCultura = "DEI CORALLIANI"
                Case 11
                    AltraCultura = "DEI ROMBIANI"
                Case 12
                    AltraCultura = "DEGLI SCOIATTOLIANI"
                Case 13
                    AltraCultura = "DEI CASTORIANI"
                Case 14
                    AltraCultura = "DEGLI ELEFANTIANI"
                Case 15
                    AltraCultura = "DEI CONCHIGLIANI"
            End Select
        Else
            Select Case GStellare
                Case 0
                    AltraCultura = "OF THE AZZURRIANS"
                Case 1
                    AltraCultura = "OF THE RONDINIANS"
                Case 2
                    AltraCultura = "OF THE LIBELLULIANS"
                Case 3
                    AltraCultura = "OF THE PETTIROSSIANS"
                Case 4
                    AltraCultura = "OF THE FARFALLIANS"
                Case 5
                    AltraCultura = "OF THE ZAFFIRIANS"
                Case 6
                    AltraCultura = "OF THE PIRAMIDIANS"
                Case 7
                    AltraCultura = "OF THE CONIANS"
                Case 8
                    AltraCultura = "OF THE PINGUINIANS"
                Case 9
                    AltraCultura = "OF THE SALMONIANS"
                Case 10
                    AltraCultura = "OF THE CORALLIANS"
                Case 11
                    AltraCultura = "OF THE ROMBIANS"
                Case 12
                    AltraCultura = "OF THE SCOIATTOLIANS"
                Case 13
                    AltraCultura = "OF THE CASTORIANS"
                Case 14
                    AltraCultura = "OF THE ELEFANTIANS"
                Case 15
                    AltraCultura = "OF THE CONCHIGLIANS"
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Chooses the picture for Form12.PictureBox1: 0 gives the man, 1 the woman, 2 the child. When
    ''' RadioButton4 is checked the choice is random; when none of the four is checked, RandomSesso
    ''' stays 0.
    ''' </summary>
    Private Sub VediConsigliere2()
        Dim RandomSesso As Integer
        If Form1.RadioButton4.Checked = True Then
            Randomize()
            ' Next(0, 3) returns 0, 1 or 2, so the random choice can pick the child picture too.
            RandomSesso = Form3.Sorteggio.Next(0, 3)
        End If
        ' These tests come after the random pick, so a checked fixed-choice button overrides it;
        ' if several are checked, the last matching line wins.
        If Form1.RadioButton5.Checked = True Then RandomSesso = 0
        If Form1.RadioButton29.Checked = True Then RandomSesso = 1
        If Form1.RadioButton30.Checked = True Then RandomSesso = 2
        Select Case RandomSesso
            Case 0
                Form12.PictureBox1.Image = My.Resources.Resources.CspUomoPiccolo2
            Case 1
                Form12.PictureBox1.Image = My.Resources.Resources.CspDonnaPiccola
            Case 2
                Form12.PictureBox1.Image = My.Resources.Resources.CspBimboPiccolo
            ' Only reachable for a value outside 0 to 2, and falls back to the same picture as
            ' case 0.
            Case Else
                Form12.PictureBox1.Image = My.Resources.Resources.CspUomoPiccolo2
        End Select
    End Sub

End Class
