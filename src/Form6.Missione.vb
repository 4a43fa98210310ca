' Carries out the mission of the ship in row Form3.IxAstro on planet row Form3.IxPianeta, after
' checking that the ship is at its planned star. Button7_Click branches on the form field
' Missione: colonising, raising population, terraforming, opening an embassy, sending a
' delegation, exchanging research, or digging for artifacts on find sites, giant satellites and
' buried cities. All game state lives in Form3's shared arrays, such as MappaDeiPianeti (one row
' per planet), ViaggioAsG (one row per ship), ManufattiCiv and ContaReperti1/2 (per culture slot),
' and the per-ship CercaMissioni flag. A branch that succeeds clears CercaMissioni, and the
' closing block then frees the ship row and marks the star on Form3's map. Button2_Click and
' Button7_Click both take artifact names from NomiReperti, whose indexes match the ManufattiCiv
' columns.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing

Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The steps run in a fixed order: the arrival-star check, then one mission branch, then the
    ''' release block. A branch that refuses shows a message and exits at once, so
    ''' CercaMissioni(IxAstro) stays True and the same ship can try again. A branch that succeeds
    ''' sets it False, and only then can the release block at the end run. Every message and label
    ''' is picked by Form3.Inglese.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        'tasto ESPLORA
        Dim CodT, GruppoIx, GruppoLocale, Y1, Tlp, IxGruppoX As Integer
        Dim PPorig As String
        Dim Ok1, Ok2, Ok3, AtteggOk As Boolean
        ' The names are fetched once, in the language in force when the button is pressed.
        ' Reperto(i) names ManufattiCiv column i: Case 10 reads index 0 to 4 and Case 11 reads
        ' index 5 to 11.
        Dim Reperto() As String = NomiReperti()
        Dim ManufattoTr As String


        ' The Graphics object is made before any check, but it is only drawn on in the release
        ' block. CreateGraphics draws straight to the screen and not into the PictureBox's Image,
        ' so a later repaint of Form3.PictureBox1 can paint over the circle.
        Dim DisegnaPg As Graphics = Form3.PictureBox1.CreateGraphics()

        ' Column 2 of the ship row holds the star the ship was sent to. A mission can run only
        ' while Form3.Stella, the star now selected, equals it. Failing this, the handler exits
        ' before touching any mission state.
        If Form3.ViaggioAsG(Form3.IxAstro, 2) <> Form3.Stella Then
            If Form3.Inglese = False Then
                MessageBox.Show("PURTROPPO NON E' POSSIBILE COMPIERE" & vbCrLf &
                                  "UNA MISSIONE IN UNA STELLA DIVERSA" & vbCrLf &
                                  "DA QUELLA PROGRAMMATA PER ARRIVO!")
            Else
                MessageBox.Show("UNFORTUNATELY IT'S NOT POSSIBLE TO COMPLETE" & vbCrLf &
                                  "A MISSION TO A STAR OTHER THAN" & vbCrLf &
                                  "THE ONE PLANNED FOR ARRIVAL!")
            End If

            Exit Sub
        End If

        ' Only Case 3 gives PPorig a real value. Everywhere else it stays empty.
        PPorig = ""

        ' When no mission is pending for this ship, the Select is skipped and control goes
        ' straight to the release block. That block frees the ship if its row is still in use
        ' (column 0 not 100).
        If Form3.CercaMissioni(Form3.IxAstro) = True Then

            ' Missione is only read in this handler. Values above 11 fall to Case Else, which
            ' exits and changes nothing.
            Select Case Missione
                Case 0
                    'questa missione non può essere mai ripetuta
                    If Form3.Inglese = False Then
                        ' Case 0 only changes the button text and shows a message. It leaves
                        ' CercaMissioni set, so the release block below does not run and the ship
                        ' keeps its row.
                        Button7.Text = "STELLA ESPLORATA"
                        MessageBox.Show("STELLA E SISTEMA PLANETARIO ESPLORATI")
                    Else
                        Button7.Text = "STAR EXPLORED"
                        MessageBox.Show("STAR AND PLANETARY SYSTEM EXPLORED")
                    End If


                ' Colonisation makes four checks in order: column 3 equal to 0 means no food,
                ' unfinished terraforming, a populated planet (column 2 not 0), and the combined
                ' owner test. Each failure exits with its own message.
                Case 1
                    'missione COLONIZZAZIONE

                    If Form3.MappaDeiPianeti(Form3.IxPianeta, 3) = 0 Then
                        If Form3.Inglese = False Then
                            MessageBox.Show("COLONIZZAZIONE IMPOSSIBILE PER MANCANZA DI CIBO SUL PIANETA.")
                        Else
                            MessageBox.Show("COLONIZATION IMPOSSIBLE DUE TO LACK OF FOOD ON THE PLANET.")
                        End If

                        Exit Sub
                    End If

                    ' Only the Turno comparison sits behind AndAlso; the two And terms are always
                    ' evaluated. For example, with column 17 at 31, a turn of 30 is refused and a
                    ' turn of 31 passes. This exact state (empty, owned by the player, turn not
                    ' yet reached) is what Case 3 leaves behind after it starts terraforming.
                    If Form3.MappaDeiPianeti(Form3.IxPianeta, 2) = 0 And Form3.MappaDeiPianeti(Form3.IxPianeta, 1) = Form3.GruppoStellare AndAlso Form3.Turno < Form3.MappaDeiPianeti(Form3.IxPianeta, 17) Then
                        'terraformazione già iniziata e non terminata
                        If Form3.Inglese = False Then
                            MessageBox.Show("COLONIZZAZIONE IMPOSSIBILE PERCHE' LA TERRAFORMAZIONE" & vbCrLf &
                                              "NON E' ANCORA STATA COMPLETATA.")
                        Else
                            MessageBox.Show("COLONIZATION IMPOSSIBLE BECAUSE TERRAFORMING" & vbCrLf &
                                              "HAS NOT BEEN COMPLETED YET.")
                        End If
                        Exit Sub
                    End If

                    ' A planet that already has population in column 2 skips the inner test and
                    ' reaches the refusal in the outer Else.
                    If Form3.MappaDeiPianeti(Form3.IxPianeta, 2) = 0 Then

                        ' And binds tighter than Or. The test reads as: (unowned, marked 100, and
                        ' column 5 is not 5000) or (empty and already owned by the player). After
                        ' the Turno check above, the second part only lets through planets whose
                        ' terraforming by the player has finished.
                        If Form3.MappaDeiPianeti(Form3.IxPianeta, 1) = 100 And Not Form3.MappaDeiPianeti(Form3.IxPianeta, 5) = 5000 Or Form3.MappaDeiPianeti(Form3.IxPianeta, 2) = 0 And Form3.MappaDeiPianeti(Form3.IxPianeta, 1) = Form3.GruppoStellare Then

                            ' Column 2 and PopDecim both start at 1. The owner in column 1 is
                            ' written only after the test, so the planet now counts as owned by
                            ' the player.
                            Form3.MappaDeiPianeti(Form3.IxPianeta, 2) = 1
                            Form3.PopDecim(Form3.IxPianeta) = 1
                            Form3.MappaDeiPianeti(Form3.IxPianeta, 1) = Form3.GruppoStellare

                            If Form3.Inglese = False Then
                                Button7.Text = "PIANETA COLONIZZATO"
                            Else
                                Button7.Text = "PLANET COLONIZED"
                            End If

                            ' CercaMissioni is cleared before the find below is explored. The
                            ' release block still runs even though EsploraReperto is called later
                            ' in this Case.
                            Form3.CercaMissioni(Form3.IxAstro) = False

                            ' Every Form12 notice follows the same order: VediConsigliere2 first,
                            ' then the picture and Label1 text, then the modal ShowDialog. The
                            ' handler goes on only after the player closes the dialog.
                            VediConsigliere2()
                            Form12.PictureBox2.Image = My.Resources.NuovaColonia
                            If Form3.Inglese = False Then
                                Form12.Label1.Text = "COMPLIMENTI, HAI APPENA COLONIZZATO UN NUOVO PIANETA!"
                            Else
                                Form12.Label1.Text = "CONGRATULATIONS, YOU HAVE JUST COLONIZED A NEW PLANET!"
                            End If


                            Form12.ShowDialog()

                        Else
                            If Form3.Inglese = False Then
                                MessageBox.Show("COLONIZZAZIONE IMPOSSIBILE!")
                            Else
                                MessageBox.Show("COLONIZATION IMPOSSIBLE!")
                            End If

                            Exit Sub
                        End If

                    Else
                        If Form3.Inglese = False Then
                            MessageBox.Show("COLONIZZAZIONE IMPOSSIBILE!")
                        Else
                            MessageBox.Show("COLONIZATION IMPOSSIBLE!")
                        End If

                        Exit Sub
                    End If

                    ' This point is reached only after a successful colonisation, because every
                    ' refusal above exits. A nonzero column 8 starts the find exploration at once.
                    If Form3.MappaDeiPianeti(Form3.IxPianeta, 8) <> 0 Then

                        If Form3.Inglese = False Then
                            MessageBox.Show("DOPO LA COLONIZZAZIONE DEL PIANETA, I NUOVI ABITANTI" & vbCrLf &
                                      "SCOPRONO ED ESPLORANO IL REPERTO ARCHEOLOGICO.")
                        Else
                            MessageBox.Show("AFTER THE PLANET COLONIZATION, THE NEW INHABITANTS" & vbCrLf &
                                      "DISCOVER AND EXPLORE THE ARCHAEOLOGICAL FIND.")
                        End If

                        EsploraReperto()
                    End If
                ' This Case runs the same checks and messages as Case 1. The one difference is the
                ' starting population of 8 instead of 1.
                Case 2
                    'missione INCREMENTO POPOLAZIONE
                    If Form3.MappaDeiPianeti(Form3.IxPianeta, 3) = 0 Then
                        If Form3.Inglese = False Then
                            MessageBox.Show("COLONIZZAZIONE IMPOSSIBILE PER MANCANZA DI CIBO SUL PIANETA.")
                        Else
                            MessageBox.Show("COLONIZATION IMPOSSIBLE DUE TO LACK OF FOOD ON THE PLANET.")
                        End If
                        Exit Sub
                    End If
                    If Form3.MappaDeiPianeti(Form3.IxPianeta, 2) = 0 And Form3.MappaDeiPianeti(Form3.IxPianeta, 1) = Form3.GruppoStellare AndAlso Form3.Turno < Form3.MappaDeiPianeti(Form3.IxPianeta, 17) Then
                        'terraformazione già iniziata e non terminata
                        If Form3.Inglese = False Then
                            MessageBox.Show("COLONIZZAZIONE IMPOSSIBILE PERCHE' LA TERRAFORMAZIONE" & vbCrLf &
                                              "NON E' ANCORA STATA COMPLETATA.")
                        Else
                            MessageBox.Show("COLONIZATION IMPOSSIBLE BECAUSE TERRAFORMING" & vbCrLf &
                                              "HAS NOT BEEN COMPLETED YET.")
                        End If
                        Exit Sub
                    End If
                    If Form3.MappaDeiPianeti(Form3.IxPianeta, 2) = 0 Then
                        'pianeta non colonizzato
                        If (Form3.MappaDeiPianeti(Form3.IxPianeta, 1) = 100 And Not Form3.MappaDeiPianeti(Form3.IxPianeta, 5) = 5000) Or (Form3.MappaDeiPianeti(Form3.IxPianeta, 2) = 0 And Form3.MappaDeiPianeti(Form3.IxPianeta, 1) = Form3.GruppoStellare) Then
                            ' For example, an empty planet owned by the player whose terraforming
                            ' has finished ends here with column 2 and PopDecim both at 8 and
                            ' column 1 set to Form3.GruppoStellare.
                            Form3.MappaDeiPianeti(Form3.IxPianeta, 2) = 8
                            Form3.PopDecim(Form3.IxPianeta) = 8
                            Form3.MappaDeiPianeti(Form3.IxPianeta, 1) = Form3.GruppoStellare

                            If Form3.Inglese = False Then
                                Button7.Text = "PIANETA COLONIZZATO"
                            Else
                                Button7.Text = "PLANET COLONIZED"
                            End If

                            Form3.CercaMissioni(Form3.IxAstro) = False

                            VediConsigliere2()
                            Form12.PictureBox2.Image = My.Resources.NuovaColonia
                            If Form3.Inglese = False Then
                                Form12.Label1.Text = "COMPLIMENTI, HAI APPENA COLONIZZATO UN NUOVO PIANETA!"
                            Else
                                Form12.Label1.Text = "CONGRATULATIONS, YOU HAVE JUST COLONIZED A NEW PLANET!"
                            End If

                            Form12.ShowDialog()

                        Else
                            If Form3.Inglese = False Then
                                MessageBox.Show("COLONIZZAZIONE IMPOSSIBILE!")
                            Else
                                MessageBox.Show("COLONIZATION IMPOSSIBILE!")
                            End If
                            Exit Sub
                        End If
                    Else
                        If Form3.Inglese = False Then
                            MessageBox.Show("COLONIZZAZIONE IMPOSSIBILE!")
                        Else
                            MessageBox.Show("COLONIZATION IMPOSSIBILE!")
                        End If
                        Exit Sub
                    End If

                    If Form3.MappaDeiPianeti(Form3.IxPianeta, 8) <> 0 Then

                        If Form3.Inglese = False Then
                            MessageBox.Show("DOPO LA COLONIZZAZIONE DEL PIANETA, I NUOVI ABITANTI" & vbCrLf &
                                      "SCOPRONO ED ESPLORANO IL REPERTO ARCHEOLOGICO.")
                        Else
                            MessageBox.Show("AFTER THE PLANET COLONIZATION, THE NEW INHABITANTS" & vbCrLf &
                                      "DISCOVER AND EXPLORE THE ARCHAEOLOGICAL FIND.")
                        End If

                        EsploraReperto()
                    End If
                ' Terraforming first works out the planet's position within its star, then reads
                ' that planet's letter from the star's type string. The letter decides which ship
                ' code is needed.
                Case 3
                    'missione TERRAFORMAZIONE
                    CodT = -1
                    ' CodT counts the planet rows that share this planet's star (column 0), up to
                    ' and including the planet itself. It starts at -1, so the count is
                    ' zero-based. For example, if rows 40, 41 and 42 share the star and IxPianeta
                    ' is 42, CodT ends at 2. The loop covers rows 0 to 319.
                    For Y1 = 0 To 319
                        If Form3.MappaDeiPianeti(Y1, 0) = Form3.MappaDeiPianeti(Form3.IxPianeta, 0) Then
                            CodT += 1
                            If Y1 = Form3.IxPianeta Then Exit For
                        End If
                    Next


                    'cerco l'astronave adatta per terraformare il pianeta
                    PPorig = Form3.TipoDeiPianeti(Form3.ViaggioAsG(Form3.IxAstro, 2)).Substring(CodT, 1)

                    ' PPorig is the character at offset CodT in TipoDeiPianeti for the ship's
                    ' arrival star. The Select turns each letter into a code from 8 to 15. A
                    ' letter not listed leaves Tlp at the 0 it got from its declaration.
                    Select Case PPorig
                        Case "J", "R"
                            'oceano include gigante ghiaccio
                            Tlp = 8
                        Case "D", "S"
                            'deserto include asteroide
                            Tlp = 9
                        Case "A", "Q"
                            'ghiaccio include palude
                            Tlp = 10
                        Case "P"
                            ' tropicale
                            Tlp = 11
                        Case "K", "T"
                            'mare salato
                            Tlp = 12
                        Case "F"
                            ' gigante gassoso
                            Tlp = 13
                        Case "O"
                            ' petroleo
                            Tlp = 14
                        Case "M"
                            ' magma 
                            Tlp = 15
                    End Select
                    ' Column 0 of the ship row must equal the code chosen for the letter. For
                    ' example, letter "K" gives 12, so only a ship whose row holds 12 in column 0
                    ' gets past this check.
                    If Tlp <> Form3.ViaggioAsG(Form3.IxAstro, 0) Then
                        If Form3.Inglese = False Then
                            MessageBox.Show("TERRAFORMAZIONE IMPOSSIBILE CAUSA INCOMPATIBILITA'" & vbCrLf &
                                              "TRA ASTRONAVE BASE TERRAFORMING E TIPO DI PIANETA.")
                        Else
                            MessageBox.Show("TERRAFORMING IMPOSSIBLE DUE TO INCOMPATIBILITY" & vbCrLf &
                                              "BETWEEN SPACESHIP-BASE TERRAFORMING AND TYPE OF PLANET.")
                        End If
                        Exit Sub
                    End If
                    ' Terraforming needs a planet that is both empty (column 2 = 0) and marked 100
                    ' in column 1. Any other planet goes to the refusal in the outer Else.
                    If Form3.MappaDeiPianeti(Form3.IxPianeta, 2) = 0 And Form3.MappaDeiPianeti(Form3.IxPianeta, 1) = 100 Then
                        ' controllo terraformabilità del pianeta
                        If Not Form3.MappaDeiPianeti(Form3.IxPianeta, 16) = 3 Then

                            ' The bonus route needs a card left in OpzionePremio3 and the letter
                            ' "F". Both tests are always evaluated because And does not
                            ' short-circuit.
                            If Form3.OpzionePremio3 > 0 And PPorig = "F" Then
                                ''con carte bonus gigante gassoso
                                Form3.TipoDeiPianeti(Form3.MappaDeiPianeti(Form3.IxPianeta, 0)) = Form3.TipoDeiPianeti(Form3.MappaDeiPianeti(Form3.IxPianeta, 0)).Remove(CodT, 1)
                                Form3.TipoDeiPianeti(Form3.MappaDeiPianeti(Form3.IxPianeta, 0)) = Form3.TipoDeiPianeti(Form3.MappaDeiPianeti(Form3.IxPianeta, 0)).Insert(CodT, "W")
                                Form3.MappaDeiPianeti(Form3.IxPianeta, 1) = Form3.GruppoStellare
                                ' Column 16 = 3 marks the planet as terraformed or in progress.
                                ' The check above rejects it from then on, so terraforming
                                ' happens once per planet.
                                Form3.MappaDeiPianeti(Form3.IxPianeta, 16) = 3
                                ' Setting column 3 to a nonzero value lets the food check in Cases
                                ' 1 and 2 pass later.
                                Form3.MappaDeiPianeti(Form3.IxPianeta, 3) = 1500
                                ' Sorteggio.Next(0, 8) gives 0 to 7. Column 4 therefore lands
                                ' between 220 and 255, column 5 between 170 and 205, and column 6
                                ' between 200 and 235, all in steps of 5.
                                Form3.MappaDeiPianeti(Form3.IxPianeta, 4) = 220 + 5 * Form3.Sorteggio.Next(0, 8)
                                Form3.MappaDeiPianeti(Form3.IxPianeta, 5) = 170 + 5 * Form3.Sorteggio.Next(0, 8)
                                Form3.MappaDeiPianeti(Form3.IxPianeta, 6) = 200 + 5 * Form3.Sorteggio.Next(0, 8)
                                ' Column 7 has no multiplier, so it lands between 75 and 82.
                                Form3.MappaDeiPianeti(Form3.IxPianeta, 7) = 75 + Form3.Sorteggio.Next(0, 8)
                                ' With column 8 at 0, Cases 1 and 2 will not start a find
                                ' exploration when this planet is colonised later.
                                Form3.MappaDeiPianeti(Form3.IxPianeta, 8) = 0
                                ' A card is spent only on this route. The ordinary route below
                                ' leaves OpzionePremio3 alone.
                                Form3.OpzionePremio3 -= 1
                                If Form3.Inglese = False Then
                                    Button7.Text = "TERRAFORMAZIONE DI FAVOLOSIA INIZIATA"
                                Else
                                    Button7.Text = "TERRAFORMING OF FAVOLOSIA STARTED"
                                End If

                                Form3.CercaMissioni(Form3.IxAstro) = False
                                ' Terraforming ends 21 turns from now; for example, started at
                                ' turn 10, it ends at 31. Until Turno reaches this value, the
                                ' checks in Cases 1 and 2 refuse colonisation.
                                Form3.MappaDeiPianeti(Form3.IxPianeta, 17) = Form3.Turno + 21

                                VediConsigliere2()
                                Form12.PictureBox2.Image = My.Resources.Terraformato
                                If Form3.Inglese = False Then
                                    Form12.Label1.Text = "COMPLIMENTI, HAI REALIZZATO UN'IMPRESA STORICA:" & vbCrLf &
                                                     "LA TERRAFORMAZIONE DI UN PIANETA MARE SALATO" & vbCrLf &
                                                     "NEL LEGGENDARIO PIANETA FAVOLOSIA!"
                                Else
                                    Form12.Label1.Text = "CONGRATULATIONS, YOU HAVE ACHIEVED A HISTORIC FEAT:" & vbCrLf &
                                                     "THE TERRAFORMING OF A SALTY SEA PLANET" & vbCrLf &
                                                     "IN THE LEGENDARY FAVOLOSIA PLANET!"
                                End If

                                Form12.ShowDialog()

                            Else
                                ' The ordinary route sets only the owner, column 16 and column 3,
                                ' and leaves columns 4 to 8 as they were. Column 2 stays 0, which
                                ' gives the empty, player-owned state that the terraforming check
                                ' in Cases 1 and 2 looks for.
                                Form3.MappaDeiPianeti(Form3.IxPianeta, 1) = Form3.GruppoStellare
                                Form3.MappaDeiPianeti(Form3.IxPianeta, 16) = 3
                                Form3.MappaDeiPianeti(Form3.IxPianeta, 3) = 750

                                If Form3.Inglese = False Then
                                    Button7.Text = "TERRAFORMAZIONE DEL PIANETA INIZIATA"
                                Else
                                    Button7.Text = "PLANET TERRAFORMING STARTED"
                                End If

                                Form3.CercaMissioni(Form3.IxAstro) = False
                                ' Both routes use the same 21-turn end.
                                Form3.MappaDeiPianeti(Form3.IxPianeta, 17) = Form3.Turno + 21

                                VediConsigliere2()
                                Form12.PictureBox2.Image = My.Resources.Terraformato
                                If Form3.Inglese = False Then
                                    Form12.Label1.Text = "COMPLIMENTI, HAI INIZIATO A TERRAFORMARE UN NUOVO PIANETA!"
                                Else
                                    Form12.Label1.Text = "CONGRATULATIONS, YOU STARTED TERRAFORMING A NEW PLANET!" & vbCrLf
                                End If

                                Form12.ShowDialog()

                            End If

                        Else
                            If Form3.Inglese = False Then
                                MessageBox.Show("TERRAFORMAZIONE IMPOSSIBILE!")
                            Else
                                MessageBox.Show("TERRAFORMING IMPOSSIBLE!")
                            End If
                            Exit Sub
                        End If
                    Else
                        If Form3.Inglese = False Then
                            MessageBox.Show("TERRAFORMAZIONE IMPOSSIBILE!")
                        Else
                            MessageBox.Show("TERRAFORMING IMPOSSIBLE!")
                        End If
                        Exit Sub
                    End If
                ' Permission is asked for only when another culture owns the planet. For a planet
                ' marked 100 or owned by the player, the block is skipped and the find is explored
                ' directly.
                Case 4, 5, 6
                    'missione esplora REPERTO ARCHEOLOGICO SCAVO LIBERO
                    If Not Form3.MappaDeiPianeti(Form3.IxPianeta, 1) = 100 And Not Form3.MappaDeiPianeti(Form3.IxPianeta, 1) = Form3.GruppoStellare Then
                        'non ancora scoperto?
                        Ok1 = False

                        ' Ok1 becomes True only if the value 14 appears in one of the 54
                        ' StoricoScoperte entries. Without it, the galactic-cultures refusal below
                        ' is shown.
                        For Y1 = 0 To 53
                            If Form3.StoricoScoperte(Y1) = 14 Then Ok1 = True : Exit For
                        Next

                        ' GruppoLocale is the OttoCulture slot whose column 0 matches the planet's
                        ' owner. If no slot matches, it keeps the 0 it got from its declaration,
                        ' and slot 0's attitude is used.
                        For Y1 = 0 To 7
                            If Form3.OttoCulture(Y1, 0) = Form3.MappaDeiPianeti(Form3.IxPianeta, 1) Then GruppoLocale = Y1 : Exit For
                        Next

                        ' The threshold includes 58: an attitude of 58 passes and 57 is refused.
                        If Form3.Atteggiamento(GruppoLocale) >= 58 Then
                            'atteggiamento sufficiente
                            Ok2 = True
                        Else
                            'atteggiamento non è sufficiente
                            Ok2 = False
                        End If

                        If Ok1 = False Then
                            VediConsigliere2()
                            Form12.PictureBox2.Image = My.Resources.LeggiGalassia
                            If Form3.Inglese = False Then
                                Form12.Label1.Text = "SENZA AVER SCOPERTO IL PROGRESSO DI CULTURE" & vbCrLf &
                                                          "GALATTICHE, LA CULTURA LOCALE NON E' DISPONIBILE" & vbCrLf &
                                                          "DI PRINCIPIO A CONCEDERCI PERMESSI PER L'ESPLORAZIONE" & vbCrLf &
                                                          "DI REPERTI ARCHEOLOGICI DI ALCUN GENERE."
                            Else
                                Form12.Label1.Text = "WITHOUT HAVING DISCOVERED THE PROGRESS OF GALACTIC CULTURES," & vbCrLf &
                                                          "THIS LOCAL CULTURE IS NOT AVAILABLE IN PRINCIPLE TO GRANT US" & vbCrLf &
                                                          "PERMISSION TO EXPLORE ANY ARCHAEOLOGICAL FIND."
                            End If
                            Form12.ShowDialog()
                            Exit Sub
                        Else
                            ' In this Else, Ok1 is already known to be True, so only Ok2 decides
                            ' the result.
                            If Ok2 = False And Ok1 = True Then
                                VediConsigliere2()
                                Form12.PictureBox2.Image = My.Resources.Spazio
                                If Form3.Inglese = False Then
                                    Form12.Label1.Text = "PURTROPPO QUESTA CULTURA LOCALE NON PERMETTE L'ESPLORAZIONE" & vbCrLf &
                                                          "DI REPERTI ARCHEOLOGICI NEL LORO PIANETA, SOPRATTUTTO" & vbCrLf &
                                                          "A CAUSA DEI NOSTRI DEBOLI RAPPORTI DIPLOMATICI CON ESSA." & vbCrLf &
                                                          "(Atteggiamento minore del 58%)"
                                Else
                                    Form12.Label1.Text = "UNFORTUNATELY THIS LOCAL CULTURE DOESN'T ALLOW EXPLORATION" & vbCrLf &
                                                          "OF ARCHAEOLOGICAL FINDS ON THEIR PLANET, ABOVE ALL" & vbCrLf &
                                                          "BECAUSE OF OUR WEAK DIPLOMATIC RELATIONSHIP WITH IT." & vbCrLf &
                                                          "(Attitude less than 58%)"
                                End If
                                Form12.ShowDialog()
                                Exit Sub
                            End If
                        End If

                    End If

                    ' The mission is cleared only after the find has been explored. Both
                    ' permission refusals above exit before reaching this point.
                    EsploraReperto()
                    Form3.CercaMissioni(Form3.IxAstro) = False
                Case 7
                    'missione AMBASCIATA
                    For Y1 = 0 To 7
                        ' The embassy slot is the first OttoCulture row that matches the planet's
                        ' owner, and it counts only if the planet has population. If no row
                        ' matches, IxAmbasciata keeps the value it already had.
                        If Form3.MappaDeiPianeti(Form3.IxPianeta, 1) = Form3.OttoCulture(Y1, 0) And Form3.MappaDeiPianeti(Form3.IxPianeta, 2) > 0 Then
                            ' IxAmbasciata is a form field, not a local. Case 9 does not
                            ' search again: it uses the slot that Form6_Load put there.
                            IxAmbasciata = Y1
                            Exit For
                        End If
                    Next

                    ' The embassy flag is set whatever the loop found. IxGruppoX then takes the
                    ' same slot for the portrait tests below.
                    Form3.Ambasciate(IxAmbasciata) = True
                    IxGruppoX = IxAmbasciata
                    Form3.CercaMissioni(Form3.IxAstro) = False
                    If Form3.Inglese = False Then
                        Button7.Text = "AMBASCIATA APERTA"
                    Else
                        Button7.Text = "AMBASSY OPENED"
                    End If

                    VediConsigliere2()
                    Form12.PictureBox2.Image = My.Resources.AmbasciataAperta
                    If Form3.Inglese = False Then
                        Form12.Label1.Text = "HAI APERTO UN'AMBASCIATA IN UN PIANETA DI UN'ALTRA CULTURA." & vbCrLf &
                                         "DA QUESTO MOMENTO OGNI NUOVA DELEGAZIONE E' BENVENUTA." & vbCrLf &
                                         "GUARDA DA ADESSO IN POI COL FILTRO CULTURA" & vbCrLf &
                                         "TUTTE LE SUE STELLE  VISIBILI."
                    Else
                        Form12.Label1.Text = "YOU OPENED AN AMBASSY ON A PLANET OF ANOTHER CULTURE." & vbCrLf &
                                         "FROM NOW ON EVERY NEW DELEGATION IS WELCOME" & vbCrLf &
                                         "AND YOU CAN LOOK AT ALL ITS VISIBLE STARS" & vbCrLf &
                                         "WITH THE CULTURE FILTER."
                    End If

                    Form12.ShowDialog()

                    ' GsColore column 1 for the embassy slot picks the portrait. For 0, the label
                    ' text is fixed and Sorteggio.Next(0, 2) chooses between the male and female
                    ' picture. Each of the eight tests compares the same cell to a different
                    ' value.
                    If Form3.Ambasciate(IxGruppoX) = True And Form3.GsColore(IxGruppoX, 1) = 0 Then
                        'ambasciatore degli azzurriani
                        Randomize()
                        Y1 = Form3.Sorteggio.Next(0, 2)

                        If Y1 = 0 Then
                            If Form3.Inglese = False Then
                                Form15.Label7.Text = "AMBASCIATORE" & vbCrLf &
                                "DEGLI AZZURRIANI" & vbCrLf &
                                "AMBASCIATA APERTA"
                            Else
                                Form15.Label7.Text = "AMBASSADOR" & vbCrLf &
                                "OF THE AZZURRIANS" & vbCrLf &
                                "AMBASSY OPENED"
                            End If
                            Form15.PictureBox1.Image = My.Resources.AmbasciatoreAzzurro
                        Else
                            If Form3.Inglese = False Then
                                Form15.Label7.Text = "AMBASCIATRICE" & vbCrLf &
                               "DEGLI AZZURRIANI" & vbCrLf &
                               "AMBASCIATA APERTA"
                            Else
                                Form15.Label7.Text = "AMBASSADRESS" & vbCrLf &
                                "OF THE AZZURRIANS" & vbCrLf &
                                "AMBASSY OPENED"
                            End If
                            Form15.PictureBox1.Image = My.Resources.AmbasciatriceAzzurra
                        End If

                        Form15.ShowDialog()
                    End If

                    ' For values 1 to 7, each test sets GStellare from GsColore column 0 before
                    ' calling ChiamaGruppo, and AltraCultura is read right after the call, so this
                    ' order must be kept. Odd values show AMBASCIATORE and even values
                    ' AMBASCIATRICE, each with its own picture.
                    If Form3.Ambasciate(IxGruppoX) = True And Form3.GsColore(IxGruppoX, 1) = 1 Then
                        GStellare = Form3.GsColore(IxGruppoX, 0)
                        ChiamaGruppo()
                        If Form3.Inglese = False Then
                            Form15.Label7.Text = "AMBASCIATORE" & vbCrLf &
                                             AltraCultura
                        Else
                            Form15.Label7.Text = "AMBASSADOR" & vbCrLf &
                                             AltraCultura
                        End If
                        Form15.PictureBox1.Image = My.Resources.AmbasciatoreGiallo
                        Form15.ShowDialog()
                    End If

                    If Form3.Ambasciate(IxGruppoX) = True And Form3.GsColore(IxGruppoX, 1) = 2 Then
                        GStellare = Form3.GsColore(IxGruppoX, 0)
                        ChiamaGruppo()
                        If Form3.Inglese = False Then
                            Form15.Label7.Text = "AMBASCIATRICE" & vbCrLf &
                                             AltraCultura
                        Else
                            Form15.Label7.Text = "AMBASSADRESS" & vbCrLf &
                                             AltraCultura
                        End If
                        Form15.PictureBox1.Image = My.Resources.AmbasciatriceVerde
                        Form15.ShowDialog()
                    End If

                    If Form3.Ambasciate(IxGruppoX) = True And Form3.GsColore(IxGruppoX, 1) = 3 Then
                        GStellare = Form3.GsColore(IxGruppoX, 0)
                        ChiamaGruppo()
                        If Form3.Inglese = False Then
                            Form15.Label7.Text = "AMBASCIATORE" & vbCrLf &
                                             AltraCultura
                        Else
                            Form15.Label7.Text = "AMBASSADOR" & vbCrLf &
                                             AltraCultura
                        End If

                        Form15.PictureBox1.Image = My.Resources.AmbasciatoreArancio
                        Form15.ShowDialog()
                    End If

                    If Form3.Ambasciate(IxGruppoX) = True And Form3.GsColore(IxGruppoX, 1) = 4 Then
                        GStellare = Form3.GsColore(IxGruppoX, 0)
                        ChiamaGruppo()
                        If Form3.Inglese = False Then
                            Form15.Label7.Text = "AMBASCIATRICE" & vbCrLf &
                                             AltraCultura
                        Else
                            Form15.Label7.Text = "AMBASSADRESS" & vbCrLf &
                                             AltraCultura
                        End If

                        Form15.PictureBox1.Image = My.Resources.AmbasciatriceRosa
                        Form15.ShowDialog()
                    End If

                    If Form3.Ambasciate(IxGruppoX) = True And Form3.GsColore(IxGruppoX, 1) = 5 Then
                        GStellare = Form3.GsColore(IxGruppoX, 0)
                        ChiamaGruppo()
                        If Form3.Inglese = False Then
                            Form15.Label7.Text = "AMBASCIATORE" & vbCrLf &
                                             AltraCultura
                        Else
                            Form15.Label7.Text = "AMBASSADOR" & vbCrLf &
                                             AltraCultura
                        End If

                        Form15.PictureBox1.Image = My.Resources.AmbasciatoreBlu
                        Form15.ShowDialog()
                    End If

                    If Form3.Ambasciate(IxGruppoX) = True And Form3.GsColore(IxGruppoX, 1) = 6 Then
                        GStellare = Form3.GsColore(IxGruppoX, 0)
                        ChiamaGruppo()
                        If Form3.Inglese = False Then
                            Form15.Label7.Text = "AMBASCIATRICE" & vbCrLf &
                                             AltraCultura
                        Else
                            Form15.Label7.Text = "AMBASSADRESS" & vbCrLf &
                                             AltraCultura
                        End If

                        Form15.PictureBox1.Image = My.Resources.AmbasciatriceViola
                        Form15.ShowDialog()
                    End If

                    If Form3.Ambasciate(IxGruppoX) = True And Form3.GsColore(IxGruppoX, 1) = 7 Then
                        GStellare = Form3.GsColore(IxGruppoX, 0)
                        ChiamaGruppo()
                        If Form3.Inglese = False Then
                            Form15.Label7.Text = "AMBASCIATORE" & vbCrLf &
                                             AltraCultura
                        Else
                            Form15.Label7.Text = "AMBASSADOR" & vbCrLf &
                                             AltraCultura
                        End If

                        Form15.PictureBox1.Image = My.Resources.AmbasciatoreRosso
                        Form15.ShowDialog()
                    End If


                ' The research message appears only for a populated planet owned by another
                ' culture. In every other case the Case ends silently.
                Case 8
                    'missione SCAMBIO RICERCA
                    If Form3.MappaDeiPianeti(Form3.IxPianeta, 2) > 0 And Form3.GruppoStellare <> Form3.MappaDeiPianeti(Form3.IxPianeta, 1) Then
                        If Form3.Inglese = False Then
                            MessageBox.Show("HAI SCAMBIATO UN PROGRESSO DI RICERCA CON UN'ALTRA CULTURA.")
                        Else
                            MessageBox.Show("YOU EXCHANGED A RESEARCH PROGRESS WITH ANOTHER CULTURE.")
                        End If
                    End If

                    ' The mission is cleared whether or not the exchange message was shown, so the
                    ' ship is always released.
                    Form3.CercaMissioni(Form3.IxAstro) = False
                ' A delegation has no refusal path. The button text changes and the mission is
                ' cleared before the portrait tests run.
                Case 9
                    'missione DELEGAZIONE
                    If Form3.Inglese = False Then
                        Button7.Text = "NUOVA DELEGAZIONE INVIATA"
                    Else
                        Button7.Text = "NEW DELEGATION SENT"
                    End If

                    Form3.CercaMissioni(Form3.IxAstro) = False
                    ' The target is the slot Form6_Load put in IxAmbasciata. If that embassy
                    ' flag is False, no portrait is shown, but the ship is still used up.
                    IxGruppoX = IxAmbasciata
                    ' The portrait tests are the same as in Case 7, keyed on GsColore column 1 for
                    ' IxGruppoX.
                    If Form3.Ambasciate(IxGruppoX) = True And Form3.GsColore(IxGruppoX, 1) = 0 Then
                        'ambasciatore degli azzurriani
                        Randomize()
                        Y1 = Form3.Sorteggio.Next(0, 2)

                        If Y1 = 0 Then
                            If Form3.Inglese = False Then
                                Form15.Label7.Text = "AMBASCIATORE" & vbCrLf &
                                "DEGLI AZZURRIANI" & vbCrLf &
                                "AMBASCIATA APERTA"
                            Else
                                Form15.Label7.Text = "AMBASSADOR" & vbCrLf &
                                "OF THE AZZURRIANS" & vbCrLf &
                                "AMBASSY OPENED"
                            End If

                            Form15.PictureBox1.Image = My.Resources.AmbasciatoreAzzurro
                        Else
                            If Form3.Inglese = False Then
                                Form15.Label7.Text = "AMBASCIATRICE" & vbCrLf &
                               "DEGLI AZZURRIANI" & vbCrLf &
                               "AMBASCIATA APERTA"
                            Else
                                Form15.Label7.Text = "AMBASSADRESS" & vbCrLf &
                                "OF THE AZZURRIANS" & vbCrLf &
                                "AMBASSY OPENED"
                            End If
                            Form15.PictureBox1.Image = My.Resources.AmbasciatriceAzzurra
                        End If

                        Form15.ShowDialog()
                    End If

                    If Form3.Ambasciate(IxGruppoX) = True And Form3.GsColore(IxGruppoX, 1) = 1 Then
                        GStellare = Form3.GsColore(IxGruppoX, 0)
                        ChiamaGruppo()
                        If Form3.Inglese = False Then
                            Form15.Label7.Text = "AMBASCIATORE" & vbCrLf &
                                             AltraCultura
                        Else
                            Form15.Label7.Text = "AMBASSADOR" & vbCrLf &
                                             AltraCultura
                        End If
                        Form15.PictureBox1.Image = My.Resources.AmbasciatoreGiallo
                        Form15.ShowDialog()
                    End If

                    If Form3.Ambasciate(IxGruppoX) = True And Form3.GsColore(IxGruppoX, 1) = 2 Then
                        GStellare = Form3.GsColore(IxGruppoX, 0)
                        ChiamaGruppo()
                        If Form3.Inglese = False Then
                            Form15.Label7.Text = "AMBASCIATRICE" & vbCrLf &
                                             AltraCultura
                        Else
                            Form15.Label7.Text = "AMBASSADRESS" & vbCrLf &
                                             AltraCultura
                        End If
                        Form15.PictureBox1.Image = My.Resources.AmbasciatriceVerde
                        Form15.ShowDialog()
                    End If

                    If Form3.Ambasciate(IxGruppoX) = True And Form3.GsColore(IxGruppoX, 1) = 3 Then
                        GStellare = Form3.GsColore(IxGruppoX, 0)
                        ChiamaGruppo()
                        If Form3.Inglese = False Then
                            Form15.Label7.Text = "AMBASCIATORE" & vbCrLf &
                                             AltraCultura
                        Else
                            Form15.Label7.Text = "AMBASSADOR" & vbCrLf &
                                             AltraCultura
                        End If
                        Form15.PictureBox1.Image = My.Resources.AmbasciatoreArancio
                        Form15.ShowDialog()
                    End If

                    If Form3.Ambasciate(IxGruppoX) = True And Form3.GsColore(IxGruppoX, 1) = 4 Then
                        GStellare = Form3.GsColore(IxGruppoX, 0)
                        ChiamaGruppo()
                        If Form3.Inglese = False Then
                            Form15.Label7.Text = "AMBASCIATRICE" & vbCrLf &
                                             AltraCultura
                        Else
                            Form15.Label7.Text = "AMBASSADRESS" & vbCrLf &
                                             AltraCultura
                        End If
                        Form15.PictureBox1.Image = My.Resources.AmbasciatriceRosa
                        Form15.ShowDialog()
                    End If

                    If Form3.Ambasciate(IxGruppoX) = True And Form3.GsColore(IxGruppoX, 1) = 5 Then
                        GStellare = Form3.GsColore(IxGruppoX, 0)
                        ChiamaGruppo()
                        If Form3.Inglese = False Then
                            Form15.Label7.Text = "AMBASCIATORE" & vbCrLf &
                                             AltraCultura
                        Else
                            Form15.Label7.Text = "AMBASSADOR" & vbCrLf &
                                             AltraCultura
                        End If
                        Form15.PictureBox1.Image = My.Resources.AmbasciatoreBlu
                        Form15.ShowDialog()
                    End If

                    If Form3.Ambasciate(IxGruppoX) = True And Form3.GsColore(IxGruppoX, 1) = 6 Then
                        GStellare = Form3.GsColore(IxGruppoX, 0)
                        ChiamaGruppo()
                        If Form3.Inglese = False Then
                            Form15.Label7.Text = "AMBASCIATRICE" & vbCrLf &
                                             AltraCultura
                        Else
                            Form15.Label7.Text = "AMBASSADRESS" & vbCrLf &
                                             AltraCultura
                        End If
                        Form15.PictureBox1.Image = My.Resources.AmbasciatriceViola
                        Form15.ShowDialog()
                    End If

                    If Form3.Ambasciate(IxGruppoX) = True And Form3.GsColore(IxGruppoX, 1) = 7 Then
                        GStellare = Form3.GsColore(IxGruppoX, 0)
                        ChiamaGruppo()
                        If Form3.Inglese = False Then
                            Form15.Label7.Text = "AMBASCIATORE" & vbCrLf &
                                             AltraCultura
                        Else
                            Form15.Label7.Text = "AMBASSADOR" & vbCrLf &
                                             AltraCultura
                        End If
                        Form15.PictureBox1.Image = My.Resources.AmbasciatoreRosso
                        Form15.ShowDialog()
                    End If


                ' A satellite dig checks, in order: the per-culture cap, funding, and local
                ' permission. Only then does it draw an artifact and update the counters.
                Case 10
                    'missione ESPLORA SATELLITE GIGANTE 
                    For Y1 = 0 To 7
                        ' GruppoIx is the player's OttoCulture slot. If no slot matches, it stays
                        ' 0.
                        If Form3.OttoCulture(Y1, 0) = Form3.GruppoStellare Then GruppoIx = Y1 : Exit For
                    Next

                    ' The cap is 4 satellites for victory types above 1 and 5 for type 1; other
                    ' types have no cap. The tests use equality, which works as a cap only while
                    ' ContaReperti1 rises one step at a time, as below.
                    If Form3.ContaReperti1(GruppoIx) = 4 And Form3.TipoVittoria > 1 Then
                        If Form3.Inglese = False Then
                            MessageBox.Show("IL CONSIGLIERE AVVISA:" & vbCrLf &
                                        "LE LEGGI GALATTICHE NON PERMETTONO DI ESPLORARE" & vbCrLf &
                                        "UN NUMERO DI SATELLITI GIGANTI SUPERIORE A QUATTRO!")
                        Else
                            MessageBox.Show("THE SPACE ADVISOR REMINDS YOU:" & vbCrLf &
                                        "THE GALACTIC LAWS DON'T ALLOW TO EXPLORE" & vbCrLf &
                                        "A NUMBER OF GIANT SATELLITES GREATER THAN FOUR!")
                        End If
                        Exit Sub
                    End If

                    ' For example, with TipoVittoria 1 and ContaReperti1 at 4, the dig goes ahead
                    ' and the count rises to 5. The next attempt is refused here.
                    If Form3.ContaReperti1(GruppoIx) = 5 And Form3.TipoVittoria = 1 Then
                        If Form3.Inglese = False Then
                            MessageBox.Show("IL CONSIGLIERE AVVISA:" & vbCrLf &
                                        "LE LEGGI GALATTICHE NON PERMETTONO DI ESPLORARE" & vbCrLf &
                                        "UN NUMERO DI SATELLITI GIGANTI SUPERIORE A CINQUE!")
                        Else
                            MessageBox.Show("THE SPACE ADVISOR REMINDS YOU:" & vbCrLf &
                                        "THE GALACTIC LAWS DON'T ALLOW TO EXPLORE" & vbCrLf &
                                        "A NUMBER OF GIANT SATELLITES GREATER THAN FIVE!")
                        End If
                        Exit Sub
                    End If

                    ' MissioniArcheoG must be at least 1. A successful dig in Case 10 or Case 11
                    ' takes one away.
                    If Form3.MissioniArcheoG < 1 Then
                        VediConsigliere2()
                        Form12.PictureBox2.Image = My.Resources.LeggiGalassia
                        If Form3.Inglese = False Then
                            Form12.Label1.Text = "CI DISPIACE, MA QUESTA MISSIONE DOVRA' ESSERE" & vbCrLf &
                                             "ANNULLATA PER MANCANZA DI FINANZIAMENTO" & vbCrLf &
                                             "DEI PROGETTI ARCHEOLOGICI SPAZIALI." & vbCrLf &
                                             "In generale ti consiglio di dedicare più riserve interstellari" & vbCrLf &
                                             "a missioni di questo tipo..."
                        Else
                            Form12.Label1.Text = "WE ARE SORRY, BUT THIS MISSION WILL HAVE TO BE" & vbCrLf &
                                             "CANCELLED DUE TO LACK OF SUFFICIENT FUNDING" & vbCrLf &
                                             "OF THE SPACE ARCHAEOLOGICAL PROJECTS." & vbCrLf &
                                             "Generally, I suggest you to dedicate enough interstellar reserves" & vbCrLf &
                                             "to plan mission of this type..."
                        End If
                        Form12.ShowDialog()
                        Exit Sub
                    End If

                    ' This is the same permission logic as Cases 4 to 6 (the value 14 in
                    ' StoricoScoperte and an attitude of at least 58). Only the refusal wording
                    ' differs, and both refusals use the LeggiGalassia picture.
                    If Not Form3.MappaDeiPianeti(Form3.IxPianeta, 1) = 100 And Not Form3.MappaDeiPianeti(Form3.IxPianeta, 1) = Form3.GruppoStellare Then
                        'non ancora scoperto?
                        Ok1 = False

                        For Y1 = 0 To 53
                            If Form3.StoricoScoperte(Y1) = 14 Then Ok1 = True : Exit For
                        Next

                        For Y1 = 0 To 7
                            If Form3.OttoCulture(Y1, 0) = Form3.MappaDeiPianeti(Form3.IxPianeta, 1) Then GruppoLocale = Y1 : Exit For
                        Next

                        If Form3.Atteggiamento(GruppoLocale) >= 58 Then
                            'atteggiamento sufficiente
                            Ok2 = True
                        Else
                            'atteggiamento non è sufficiente
                            Ok2 = False
                        End If

                        If Ok1 = False Then
                            VediConsigliere2()
                            Form12.PictureBox2.Image = My.Resources.LeggiGalassia
                            If Form3.Inglese = False Then
                                Form12.Label1.Text = "SENZA AVER SCOPERTO IL PROGRESSO DI CULTURE" & vbCrLf &
                                                          "GALATTICHE, QUESTA CULTURA LOCALE NON E' DISPONIBILE" & vbCrLf &
                                                          "DI PRINCIPIO A CONCEDERCI PERMESSI PER L'ESPLORAZIONE" & vbCrLf &
                                                          "DI REPERTI DI ALCUN GENERE."
                            Else
                                Form12.Label1.Text = "WITHOUT HAVING RESEARCHED GALACTIC CULTURES," & vbCrLf &
                                                          "THIS LOCAL CULTURE CANNOT IN PRINCIPLE" & vbCrLf &
                                                          "GRANT PERMISSIONS FOR EXPLORATION OF ANY" & vbCrLf &
                                                          "ARCHAEOLOGICAL FIND."
                            End If
                            Form12.ShowDialog()
                            Exit Sub
                        Else
                            If Ok2 = False And Ok1 = True Then
                                VediConsigliere2()
                                Form12.PictureBox2.Image = My.Resources.LeggiGalassia
                                If Form3.Inglese = False Then
                                    Form12.Label1.Text = "PURTROPPO QUESTA CULTURA LOCALE NON PERMETTE" & vbCrLf &
                                                    "L'ESPLORAZIONE DI REPERTI ARCHEOLOGICI NEL LORO PIANETA," & vbCrLf &
                                                    "SOPRATTUTTO A CAUSA DEI NOSTRI DEBOLI RAPPORTI DIPLOMATICI." & vbCrLf &
                                                    "(Atteggiamento minore del 58%)"
                                Else
                                    Form12.Label1.Text = "UNFORTUNATELY THIS LOCAL CULTURE DOESN'T ALLOW EXPLORATION" & vbCrLf &
                                                    "OF ARCHAEOLOGICAL FINDS ON THEIR PLANET, ABOVE ALL" & vbCrLf &
                                                    "BECAUSE OF OUR WEAK DIPLOMATIC RELATIONSHIP WITH IT." & vbCrLf &
                                                    "(Attitude less than 58%)"
                                End If
                                Form12.ShowDialog()
                                Exit Sub
                            End If
                        End If

                    End If

                    Randomize()
                    ' Next(0, 5) gives 0 to 4, so a satellite always yields one of the first five
                    ' artifacts.
                    Y1 = Form3.Sorteggio.Next(0, 5)

                    ' This search finds the same player slot again, this time to raise
                    ' ContaReperti1, the counter the caps above test.
                    For Y4 = 0 To 7
                        If Form3.OttoCulture(Y4, 0) = Form3.GruppoStellare Then
                            GruppoIx = Y4
                            Form3.ContaReperti1(Y4) += 1
                            Exit For
                        End If
                    Next

                    ' Clearing column 8 and taking one from MissioniArcheoG happen on every
                    ' successful dig. The artifact count is stored in the player's slot.
                    Form3.ManufattiCiv(GruppoIx, Y1) += 1
                    Form3.MappaDeiPianeti(Form3.IxPianeta, 8) = 0
                    Form3.MissioniArcheoG -= 1

                    If Form3.Inglese = False Then
                        Button7.Text = "SATELLITE ESPLORATO"
                    Else
                        Button7.Text = "SATELLITE EXPLORED"
                    End If

                    VediConsigliere2()
                    Form12.PictureBox2.Image = My.Resources.SatelliteGp
                    If Form3.Inglese = False Then
                        ' Reperto(Y1) must be read before the DirittiEnigma loop, which reuses Y1.
                        Form12.Label1.Text = "Il Satellite Gigante è stato esplorato e gli astronauti" & vbCrLf &
                                        "hanno tovato il manufatto: " & Reperto(Y1) & vbCrLf &
                                        "guarda: L'INVENTARIO dei manufatti nei pianeti" & vbCrLf &
                                        "e controlla in: TROVA CITTA' SEPOLTE l'enigma" & vbCrLf &
                                        "inviato a velocità FTL dal satellite stesso."
                    Else
                        Form12.Label1.Text = "The Giant Satellite was explored and the astronauts" & vbCrLf &
                                        "found the artifact: " & Reperto(Y1) & vbCrLf &
                                        "look in: THE INVENTORY of artifacts on the planets" & vbCrLf &
                                        "and check in: FIND BURIED CITIES the puzzle" & vbCrLf &
                                        "sent at FTL speed by the satellite itself."
                    End If

                    Form12.ShowDialog()

                    ' Each satellite grants at most one DirittiEnigma entry: the first False entry
                    ' of the five. When all five are already True, nothing changes.
                    For Y1 = 0 To 4
                        If Form3.DirittiEnigma(Y1) = False Then Form3.DirittiEnigma(Y1) = True : Exit For
                    Next

                    Form3.CercaMissioni(Form3.IxAstro) = False

                ' A buried-city dig checks, in order: three count caps, funding, rights to the
                ' city's star, and local permission. It then draws an artifact from index 5 to 11.
                Case 11
                    'missione esplora città sepolta
                    For Y1 = 0 To 7
                        If Form3.OttoCulture(Y1, 0) = Form3.GruppoStellare Then GruppoIx = Y1 : Exit For
                    Next

                    ' Buried-city caps: 4 unless the victory type is 1, 5 unless DueCittaG is set,
                    ' and never more than 7. The first two use equality and rely on ContaReperti2
                    ' rising by one per dig, below.
                    If Form3.ContaReperti2(GruppoIx) = 4 And Form3.TipoVittoria <> 1 Then
                        VediConsigliere2()
                        Form12.PictureBox2.Image = My.Resources.LeggiGalassia
                        If Form3.Inglese = False Then
                            Form12.Label1.Text = "LE LEGGI GALATTICHE NON PERMETTONO DI ESPLORARE" & vbCrLf &
                                        "UN NUMERO DI CITTA' SEPOLTE SUPERIORE A QUATTRO"
                        Else
                            Form12.Label1.Text = "THE GALACTIC LAWS DON'T ALLOW TO EXPLORE" & vbCrLf &
                                        "A NUMBER OF BURIED CITIES GREATER THAN FOUR!"
                        End If
                        Form12.ShowDialog()
                        Exit Sub
                    End If

                    ' For example, with TipoVittoria 1, DueCittaG False and ContaReperti2 at 5,
                    ' this test refuses. With DueCittaG True, counts 5 and 6 pass and the next
                    ' test stops at 7.
                    If Form3.ContaReperti2(GruppoIx) = 5 And Form3.DueCittaG = False Then
                        VediConsigliere2()
                        Form12.PictureBox2.Image = My.Resources.LeggiGalassia
                        If Form3.Inglese = False Then
                            Form12.Label1.Text = "LE LEGGI GALATTICHE NON PERMETTONO DI ESPLORARE" & vbCrLf &
                                        "UN NUMERO DI CITTA' SEPOLTE SUPERIORE A CINQUE" & vbCrLf &
                                        "A MENO CHE NON SI CONOSCA GIA' LA POSIZIONE" & vbCrLf &
                                        "ASTRONOMICA DELLA SESTA E DELLA SETTIMA."
                        Else
                            Form12.Label1.Text = "THE GALACTIC LAWS DON'T ALLOW TO EXPLORE" & vbCrLf &
                                        "A NUMBER OF BURIED CITIES GREATER THAN FIVE" & vbCrLf &
                                        "UNLESS YOU ALREADY KNOW THE  ASTRONOMICAL" & vbCrLf &
                                        "POSITION OF THE SIXTH AND SEVENTH."
                        End If
                        Form12.ShowDialog()
                        Exit Sub
                    End If

                    If Form3.ContaReperti2(GruppoIx) >= 7 Then
                        VediConsigliere2()
                        Form12.PictureBox2.Image = My.Resources.LeggiGalassia
                        If Form3.Inglese = False Then
                            Form12.Label1.Text = "LE LEGGI GALATTICHE NON PERMETTONO DI ESPLORARE" & vbCrLf &
                                        "UN NUMERO DI CITTA' SEPOLTE SUPERIORE A SETTE!"
                        Else
                            Form12.Label1.Text = "THE GALACTIC LAWS DON'T ALLOW TO EXPLORE" & vbCrLf &
                                        "A NUMBER OF BURIED CITIES GREATER THAN SEVEN!"
                        End If
                        Form12.ShowDialog()
                        Exit Sub
                    End If

                    ' Only this refusal also sets Form12.PictureBox1's image.
                    If Form3.MissioniArcheoG < 1 Then
                        Form12.PictureBox1.Image = My.Resources.CspUomoPiccolo2
                        VediConsigliere2()
                        Form12.PictureBox2.Image = My.Resources.LeggiGalassia
                        If Form3.Inglese = False Then
                            Form12.Label1.Text = "CI DISPIACE, MA QUESTA MISSIONE DOVRA' ESSERE" & vbCrLf &
                                             "ANNULLATA PER MANCANZA DI FINANZIAMENTO" & vbCrLf &
                                             "DEI PROGETTI ARCHEOLOGICI SPAZIALI." & vbCrLf &
                                             "In generale ti consiglio di dedicare più riserve interstellari" & vbCrLf &
                                             "a missioni di questo tipo..."
                        Else
                            Form12.Label1.Text = "WE ARE SORRY, BUT THIS MISSION WILL HAVE TO BE" & vbCrLf &
                                             "CANCELLED DUE TO LACK OF SUFFICIENT FUNDING" & vbCrLf &
                                             "OF THE SPACE ARCHAEOLOGICAL PROJECTS." & vbCrLf &
                                             "Generally, I suggest you to dedicate enough interstellar reserves" & vbCrLf &
                                             "to plan missions of this type..."
                        End If
                        Form12.ShowDialog()
                        Exit Sub
                    End If
                    ' Without DueCittaG, the current star must appear in StelleCsepolte with its
                    ' DirittiEsp entry True. Ok1 records whether such an entry exists.
                    If Form3.DueCittaG = False Then
                        Ok1 = False
                        For Y4 = 0 To 4
                            If Form3.StelleCsepolte(Y4) = Form3.Stella And Form3.DirittiEsp(Y4) = True Then Ok1 = True : Exit For
                        Next
                    End If
                    ' When DueCittaG is True, this test is skipped whatever Ok1 holds.
                    If Ok1 = False And Form3.DueCittaG = False Then
                        VediConsigliere2()
                        Form12.PictureBox2.Image = My.Resources.LeggiGalassia
                        If Form3.Inglese = False Then
                            Form12.Label1.Text = "LE LEGGI GALATTICHE NON PERMETTONO DI ESPLORARE" & vbCrLf &
                                    "QUESTA CITTA' SEPOLTA FINCHE' NON SIA STATO" & vbCrLf &
                                    "RISOLTO L'ENIGMA ASSOCIATO ALLA SUA POSIZIONE."
                        Else
                            Form12.Label1.Text = "THE GALACTIC LAWS DON'T ALLOW TO EXPLORE" & vbCrLf &
                                    "THIS BURIED CITY UNTIL THE PUZZLE LINKED " & vbCrLf &
                                    "TO ITS POSITION HAS BEEN SOLVED."
                        End If
                        Form12.ShowDialog()
                        Exit Sub
                    End If
                    ' With DueCittaG set, VisDueCitta must also be True before any buried city can
                    ' be dug.
                    If Form3.DueCittaG = True And Form3.VisDueCitta = False Then
                        VediConsigliere2()
                        Form12.PictureBox2.Image = My.Resources.LeggiGalassia
                        If Form3.Inglese = False Then
                            Form12.Label1.Text = "NON PUOI ESPLORARE QUESTA CITTA' SEPOLTA" & vbCrLf &
                              "PERCHE' IN REALTA' NON CONOSCI ANCORA" & vbCrLf &
                              "IL NOME DELLA SUA STELLA." & vbCrLf &
                              "Guarda in TROVA CITTA' SEPOLTE!"
                        Else
                            Form12.Label1.Text = "YOU CAN'T EXPLORE THIS BURIED CITY" & vbCrLf &
                              "BECAUSE IN FACT YOU DON'T KNOW" & vbCrLf &
                              "THE NAME OF ITS STAR YET." & vbCrLf &
                              "Look in: FIND BURIED CITIES!"
                        End If
                        Form12.ShowDialog()
                        Exit Sub
                    End If

                    ' Once both stars are known, only StSepolta1 or StSepolta2 may be dug.
                    If Form3.DueCittaG = True And Form3.VisDueCitta = True Then
                        'città sepolta scoperta ma non ancora esplorata
                        If Form3.StSepolta1 <> Form3.Stella And Form3.StSepolta2 <> Form3.Stella Then
                            VediConsigliere2()
                            Form12.PictureBox2.Image = My.Resources.LeggiGalassia
                            If Form3.Inglese = False Then
                                Form12.Label1.Text = "LE LEGGI GALATTICHE NON PERMETTONO DI ESPLORARE" & vbCrLf &
                                  "QUESTA CITTA' SEPOLTA PERCHE' NON E' UNA DI QUELLE" & vbCrLf &
                                  "RIVELATE ALLA TUA CULTURA!"
                            Else
                                Form12.Label1.Text = "THE GALACTIC LAWS DON'T ALLOW TO EXPLORE" & vbCrLf &
                                  "THIS BURIED CITY BECAUSE IT IS NOT AMONG THOSE" & vbCrLf &
                                  "REVEALED TO YOUR CULTURE!"
                            End If
                            Form12.ShowDialog()
                            Exit Sub
                        End If
                    End If

                    Ok3 = False

                    ' Local permission is asked for only when another culture owns the planet.
                    ' Planets marked 100 or owned by the player skip it and never add to
                    ' PuntiCittau.
                    If Form3.MappaDeiPianeti(Form3.IxPianeta, 1) <> 100 And Form3.MappaDeiPianeti(Form3.IxPianeta, 1) <> Form3.GruppoStellare Then
                        For Y1 = 0 To 7
                            If Form3.OttoCulture(Y1, 0) = Form3.MappaDeiPianeti(Form3.IxPianeta, 1) Then GruppoLocale = Y1 : Exit For
                        Next

                        Ok2 = False

                        For Y4 = 0 To 4
                            ' The five MembriAccordo entries are compared with GruppoLocale, which
                            ' is the slot index and not the owner code from column 1.
                            If Form3.MembriAccordo(Y4) = GruppoLocale Then Ok2 = True : Exit For
                        Next

                        Ok1 = False
                        ' Here Ok1 is True when the attitude is below 80, the opposite sense of a
                        ' permission flag.
                        If Form3.Atteggiamento(GruppoLocale) < 80 Then Ok1 = True

                        AtteggOk = True
                        ' AtteggOk needs both MembroG and the local culture being listed in
                        ' MembriAccordo.
                        If Form3.MembroG = False Or Ok2 = False Then AtteggOk = False

                        ' A dig is refused only when the local culture is not an accord partner
                        ' (or MembroG is False) and its attitude is below 80. Even then, a
                        ' free-dig card can override the refusal.
                        If AtteggOk = False And Ok1 = True Then

                            If Form3.OpzionePremio1 = 0 Then
                                VediConsigliere2()
                                Form12.PictureBox2.Image = My.Resources.LeggiGalassia
                                If Form3.Inglese = False Then
                                    Form12.Label1.Text = "QUESTA CULTURA LOCALE PERMETTEREBBE L'ESPLORAZIONE DELLA" & vbCrLf &
                                                      "CITTA' SEPOLTA NEL LORO PIANETA SOLO: NEL CASO IN CUI SIATE" & vbCrLf &
                                                      "ENTRAMBI APPARTENENTI ALLA FEDERAZIONE/UNIFICAZIONE," & vbCrLf &
                                                      "CON RELAZIONI OTTIME QUALI: Atteggiamento Cultura almeno 80%" & vbCrLf &
                                                      "O SE HAI UN PERMESSO DI LIBERO SCAVO ARCHEOLOGICO EMESSO" & vbCrLf &
                                                      "DAL CONSIGLIO GALATTICO."
                                Else
                                    Form12.Label1.Text = "THIS LOCAL CULTURE WOULD ALLOW THE EXPLORATION OF THE" & vbCrLf &
                                                      "BURIED CITY ON THEIR PLANET ONLY: IN CASE YOU ARE BOTH" & vbCrLf &
                                                      "BELONGING TO FEDERATION/UNIFICATION," & vbCrLf &
                                                      "WITH EXCELLENT RELATIONSHIPS AS: Culture Attitude at least 80%" & vbCrLf &
                                                      "OR WHETHER YOU HAVE A FREE PERMIT OF ARCHAEOLOGICAL DIGGING" & vbCrLf &
                                                      "ISSUED BY THE GALACTIC COUNCIL."
                                End If

                                Form12.ShowDialog()
                                Exit Sub
                            Else
                                If Form3.OpzionePremio1 > 0 Then
                                    'premio carta buona permesso di libero scavo archeologico
                                    VediConsigliere2()
                                    Form12.PictureBox2.Image = My.Resources.LeggiGalassia
                                    If Form3.Inglese = False Then
                                        Form12.Label1.Text = "OK! QUESTA CULTURA LOCALE PERMETTE L'ESPLORAZIONE" & vbCrLf &
                                                      "DELLA CITTA'  SEPOLTA  NEL LORO  PIANETA,  GRAZIE" & vbCrLf &
                                                      "AL PERMESSO DI LIBERO SCAVO  ARCHEOLOGICO  EMESSO" & vbCrLf &
                                                      "DAL CONSIGLIO GALATTICO ASSEGNATO IN PREMIO."
                                    Else
                                        Form12.Label1.Text = "OK! THIS CULTURE ALLOWS THE EXPLORATION" & vbCrLf &
                                                      "OF THE BURIED CITY ON THEIR PLANET, THANKS" & vbCrLf &
                                                      "TO THE PERMIT OF FREE ARCHAELOGICAL DIGGING" & vbCrLf &
                                                      "GIVEN AS A REWARD TO YOUR CULTURE."
                                    End If

                                    ' PuntiCittau rises before the dialog. The card is spent after
                                    ' it is closed.
                                    Form3.PuntiCittau += 1
                                    Form12.ShowDialog()
                                    Form3.OpzionePremio1 -= 1
                                    ' The jump skips the Ok3 block, so PuntiCittau is raised only
                                    ' once on the card route.
                                    GoTo 60
                                End If
                            End If

                        Else
                            ' Ok3 is True when AtteggOk holds or the attitude is at least 80.
                            Ok3 = True
                        End If

                        If Ok3 = True Then
                            ' When both conditions hold, the membership message is shown and
                            ' PuntiCittau still rises only once.
                            If AtteggOk = True Then
                                'carta buona membro fedrazione
                                VediConsigliere2()
                                Form12.PictureBox2.Image = My.Resources.LeggiGalassia
                                If Form3.Inglese = False Then
                                    Form12.Label1.Text = "OK! QUESTA CULTURA LOCALE PERMETTE L'ESPLORAZIONE" & vbCrLf &
                                                      "DELLA CITTA'  SEPOLTA  NEL LORO  PIANETA, PERCHE'" & vbCrLf &
                                                      "SEI UN MEMBRO DELLA FEDERAZIONE/UNIFICAZIONE."
                                Else
                                    Form12.Label1.Text = "OK! THIS LOCAL CULTURE ALLOWS EXPLORATION" & vbCrLf &
                                                      "OF THE BURIED CITY ON THEIR PLANET, BECAUSE" & vbCrLf &
                                                      "YOU ARE A MEMBER OF THE FEDERATION/UNIFICATION."
                                End If

                                Form3.PuntiCittau += 1
                                Form12.ShowDialog()
                            Else
                                If Ok1 = False Then
                                    VediConsigliere2()
                                    Form12.PictureBox2.Image = My.Resources.LeggiGalassia
                                    If Form3.Inglese = False Then
                                        Form12.Label1.Text = "OK! QUESTA CULTURA LOCALE PERMETTE L'ESPLORAZIONE" & vbCrLf &
                                                      "DELLA CITTA'  SEPOLTA  NEL LORO  PIANETA,  GRAZIE" & vbCrLf &
                                                      "ALLE  VOSTRE  OTTIME  RELAZIONI  DI  COOPERAZIONE" & vbCrLf &
                                                      "CHE ESISTONO CON I SUOI PIANETI."
                                    Else
                                        Form12.Label1.Text = "OK! THIS LOCAL CULTURE ALLOWS EXPLORATION" & vbCrLf &
                                                      "OF THE BURIED CITY ON THEIR PLANET, THANKS" & vbCrLf &
                                                      "TO YOUR EXCELLENT RELATIONSHIP OF COOPERATION" & vbCrLf &
                                                      "THAT EXISTS WITH THEIR PLANETS."
                                    End If

                                    Form3.PuntiCittau += 1
                                    Form12.ShowDialog()
                                End If
                            End If
                        End If
                    End If
60:
                    ' Both routes, the free-dig card jump and the normal fall-through, arrive
                    ' here.
                    Randomize()

                    ' From here on, Ok1 no longer means a permission. It records whether the bonus
                    ' card chose a missing artifact, and it picks which result dialog is shown at
                    ' the end.
                    Ok1 = False

                    For Y1 = 0 To 7
                        If Form3.OttoCulture(Y1, 0) = Form3.GruppoStellare Then GruppoIx = Y1 : Exit For
                    Next

                    Ok2 = False

                    ' Ok2 allows the double-dig card. For TipoVittoria 1 with at least 3 cities
                    ' dug, Next(0, 2) gives a 1 in 2 chance, and a count of exactly 6 forces it.
                    If Form3.TipoVittoria = 1 And Form3.ContaReperti2(GruppoIx) >= 3 Then
                        Y1 = Form3.Sorteggio.Next(0, 2)

                        If Y1 = 0 Or Form3.ContaReperti2(GruppoIx) = 6 Then Ok2 = True
                    End If

                    ' For TipoVittoria above 1 with at least 2 cities dug, Next(0, 3) above 0
                    ' gives a 2 in 3 chance, and a count of exactly 3 forces it. For TipoVittoria
                    ' 0 or below, Ok2 stays False.
                    If Form3.TipoVittoria > 1 And Form3.ContaReperti2(GruppoIx) >= 2 Then
                        Y1 = Form3.Sorteggio.Next(0, 3)

                        If Y1 > 0 Or Form3.ContaReperti2(GruppoIx) = 3 Then Ok2 = True
                    End If

                    ' The card is used only when one is held and Ok2 allows it. Otherwise the
                    ' artifact is drawn at random from 5 to 11.
                    If Form3.OpzionePremio2 > 0 And Ok2 = True Then
                        ManufattoTr = ""

                        For Y1 = 0 To 7
                            If Form3.OttoCulture(Y1, 0) = Form3.GruppoStellare Then GruppoIx = Y1 : Exit For
                        Next

                        Ok3 = False

                        ' ManufattoTr collects one digit (index minus 5) for each city artifact
                        ' the player has none of. For example, with columns 6 and 9 empty it
                        ' becomes "14".
                        For Y1 = 5 To 11
                            If Form3.ManufattiCiv(GruppoIx, Y1) = 0 Then
                                Ok3 = True : ManufattoTr &= Y1 - 5
                            End If
                        Next

                        If Ok3 = True Then
                            ' One digit is picked at random and 5 is added back, so "14" gives 6
                            ' or 9. Digits run only from 0 to 6, so each one is a single
                            ' character.
                            Y1 = CInt(ManufattoTr.Substring(Form3.Sorteggio.Next(0, ManufattoTr.Length), 1)) + 5
                            Form3.OpzionePremio2 -= 1
                            Ok1 = True
                        Else
                            ' With no artifact missing, the card is kept and Ok1 stays False, so
                            ' the ordinary result dialog is shown.
                            Y1 = Form3.Sorteggio.Next(5, 12)
                        End If
                    Else
                        Y1 = Form3.Sorteggio.Next(5, 12)
                    End If

                    For Y4 = 0 To 7
                        ' The count rises by one per dig. The equality caps at the top of this
                        ' Case depend on that single step.
                        If Form3.OttoCulture(Y4, 0) = Form3.GruppoStellare Then GruppoIx = Y4 : Form3.ContaReperti2(Y4) += 1 : Exit For
                    Next

                    Form3.ManufattiCiv(GruppoIx, Y1) += 1

                    If Form3.DueCittaG = False Then
                        For Y4 = 0 To 4
                            ' Revoking DirittiEsp after marking Esplorata means the DirittiEsp check
                            ' fails for this star next time. Each solved puzzle therefore allows
                            ' one dig.
                            If Form3.StelleCsepolte(Y4) = Form3.Stella And Form3.DirittiEsp(Y4) = True Then Form3.Esplorata(Y4) = True : Form3.DirittiEsp(Y4) = False : Exit For
                        Next
                    End If

                    ' When both stars are known, the matching Esplorata entry (0 for StSepolta1, 1
                    ' for StSepolta2) is set.
                    If Form3.DueCittaG = True And Form3.VisDueCitta = True Then
                        'ora sono note entrambe le stelle delle città

                        If Form3.Stella = Form3.StSepolta1 And Form3.Esplorata(0) = False Then Form3.Esplorata(0) = True
                        If Form3.Stella = Form3.StSepolta2 And Form3.Esplorata(1) = False Then Form3.Esplorata(1) = True
                    End If
                    ' Every successful dig clears column 8 and takes one from MissioniArcheoG,
                    ' whichever route it took.
                    Form3.MappaDeiPianeti(Form3.IxPianeta, 8) = 0
                    Form3.MissioniArcheoG -= 1

                    If Form3.Inglese = False Then
                        Button7.Text = "CITTA' SEPOLTA ESPLORATA"
                    Else
                        Button7.Text = "BURIED CITY EXPLORED"
                    End If

                    ' Ok1 is True only when the card chose a missing artifact. It picks the
                    ' double-dig text; both branches clear the mission.
                    If Ok1 = False Then
                        VediConsigliere2()
                        Form12.PictureBox2.Image = My.Resources.CittasepoltaP
                        If Form3.Inglese = False Then
                            Form12.Label1.Text = "FANTASTICO! LA NOSTRA SONDA INTELLIGENTE" & vbCrLf &
                                         "HA COMPIUTO UN ATTERRAGGIO PERFETTO" & vbCrLf &
                                         "E HA SCOPERTO UNA DELLE MITICHE CITTA' SEPOLTE." & vbCrLf &
                                         "Il nostro nuovo modello di sonda robotizzata con molteplici" & vbCrLf &
                                        "funzionalità archeologiche ha condotto degli scavi profondi" & vbCrLf &
                                        "e ha rinvenuto il manufatto: " & Reperto(Y1) & vbCrLf &
                                        "Quest'ultimo è stato inviato con un modulo iperveloce" & vbCrLf &
                                        "al nostro spazioporto più vicino." & vbCrLf &
                                        "Guarda L'INVENTARIO dei manufatti nei pianeti..."
                        Else
                            Form12.Label1.Text = "FANTASTIC! OUR SMART PROBE" & vbCrLf &
                                         "MADE A PERFECT LANDING" & vbCrLf &
                                         "AND DISCOVERED ONE OF THE MYTHICAL BURIED CITIES." & vbCrLf &
                                         "Our new robotic probe model with multiple" & vbCrLf &
                                        "archaeological capabilities has conducted deep excavations" & vbCrLf &
                                        "and found the artifact: " & Reperto(Y1) & vbCrLf &
                                        "The latter has been sent via hypervelocity" & vbCrLf &
                                        "module to our nearest spaceport." & vbCrLf &
                                        "Look in THE INVENTORY of the artifacts on the planets..."
                        End If

                        Form12.ShowDialog()
                        Form3.CercaMissioni(Form3.IxAstro) = False
                    Else
                        VediConsigliere2()
                        Form12.PictureBox2.Image = My.Resources.CittasepoltaP
                        If Form3.Inglese = False Then
                            Form12.Label1.Text = "Meraviglioso! LA NOSTRA SONDA INTELLIGENTE" & vbCrLf &
                                         "HA COMPIUTO UN ATTERRAGGIO PERFETTO" & vbCrLf &
                                         "E HA SCOPERTO UNA DELLE MITICHE CITTA' SEPOLTE." & vbCrLf &
                                        "Il nostro nuovo modello di sonda robotizzata con IL MODULO" & vbCrLf &
                                        "Speciale PER UN DOPPIO SCAVO ARCHEOLOGICO" & vbCrLf &
                                        "ha trovato il manufatto mancante: " & Reperto(Y1) & vbCrLf &
                                        "Quest'ultimo è stato inviato con un modulo iperveloce" & vbCrLf &
                                        "al nostro spazioporto più vicino." & vbCrLf &
                                        "Guarda L'INVENTARIO dei manufatti nei pianeti..."
                        Else
                            Form12.Label1.Text = "WONDERFUL! OUR SMART PROBE" & vbCrLf &
                                         "MADE A PERFECT LANDING" & vbCrLf &
                                         "AND DISCOVERED ONE OF THE MYTHICAL BURIED CITIES." & vbCrLf &
                                        "Our new robotic probe model with the Special MODULE" & vbCrLf &
                                        "FOR DOUBLE ARCHAEOLOGICAL DIGGING" & vbCrLf &
                                        "found the lacking artifact: " & Reperto(Y1) & vbCrLf &
                                        "The latter has been sent via hypervelocity" & vbCrLf &
                                        "module to our nearest spaceport." & vbCrLf &
                                        "Look in THE INVENTORY of the artifacts on the planets..."
                        End If

                        Form12.ShowDialog()
                        Form3.CercaMissioni(Form3.IxAstro) = False
                    End If
                Case Else : Exit Sub
            End Select

        End If

        ' The release runs when the mission has been cleared and the ship row is still in use. It
        ' also runs when no mission was pending when the button was pressed.
        If Form3.CercaMissioni(Form3.IxAstro) = False And Not Form3.ViaggioAsG(Form3.IxAstro, 0) = 100 Then
            ' Ships whose column 0 holds 3 or 4 get the crew-module text. All others get the short
            ' text.
            If Form3.ViaggioAsG(Form3.IxAstro, 0) = 3 Or Form3.ViaggioAsG(Form3.IxAstro, 0) = 4 Then
                If Form3.Inglese = False Then
                    MessageBox.Show("ASTRONAVE ESAURITA NELLA MISSIONE... MODULO EQUIPAGGIO" & vbCrLf &
                                    "INVIATO ALLO SPAZIOPORTO DI PARTENZA PER IL SUO RECUPERO." & vbCrLf &
                                    "Missione compiuta.")
                Else
                    MessageBox.Show("SPACECRAFT EXHAUSTED IN THE MISSION... " & vbCrLf &
                                    "CREW MODULE SENT TO LAUNCH SPACEPORT FOR RECOVERY," & vbCrLf &
                                    "Mission accomplished.")
                End If
            Else
                If Form3.Inglese = False Then
                    MessageBox.Show("ASTRONAVE ESAURITA NELLA MISSIONE." & vbCrLf &
                                    "Missione Compiuta.")
                Else
                    MessageBox.Show("SPACECRAFT EXHAUSTED IN THE MISSION." & vbCrLf &
                                    "Mission accomplished.")
                End If
            End If

            ' These resets free the ship and clear Form3's selection flags, so another ship can be
            ' chosen afterwards.
            Form3.OpzioneCambioSp(Form3.IxAstro) = False
            ' 100 in every ViaggioAsG column marks the ship slot as free. Column 0 is the one
            ' tested above.
            Form3.ViaggioAsG(Form3.IxAstro, 0) = 100
            Form3.ViaggioAsG(Form3.IxAstro, 1) = 100
            Form3.ViaggioAsG(Form3.IxAstro, 2) = 100
            Form3.ViaggioAsG(Form3.IxAstro, 3) = 100
            Form3.ViaggioAsG(Form3.IxAstro, 4) = 100
            Form3.ViaggioAsG(Form3.IxAstro, 5) = 100
            Form3.DateVsG(Form3.IxAstro, 0) = 0
            Form3.DateVsG(Form3.IxAstro, 1) = 0
            Form3.Cliccato = False
            Form3.CercaMissioni(Form3.IxAstro) = False
            Form3.OpzioneAstronave = False
            Dim Larghezza As Integer = 16, Altezza As Integer = 16
            Dim X As Integer, Y As Integer

            ' When the planet's star is the origin star, a single circle is drawn. Otherwise three
            ' black circles are drawn and the cursor star is recorded.
            If Form3.OriginStar = Form3.MappaDeiPianeti(Form3.IxPianeta, 0) Then
                ' Grid cells are 10 pixels wide and the circle starts 3 pixels up and to the left.
                ' For example, column 12 and row 7 give X = 117 and Y = 67.
                X = Form3.ColonneGalassia(Form3.OriginStar) * 10 - 3
                Y = Form3.RigheGalassia(Form3.OriginStar) * 10 - 3

                ' A value of 1 to 4 in GsColore(0, 1) gives a white circle. Any other value gives
                ' gold.
                If Form3.GsColore(0, 1) >= 1 And Form3.GsColore(0, 1) <= 4 Then
                    DisegnaPg.DrawEllipse(Pens.White, X, Y, Larghezza, Altezza)
                Else
                    DisegnaPg.DrawEllipse(Pens.Gold, X, Y, Larghezza, Altezza)
                End If


            Else
                ' StellaCursoreTemp is set only on this branch.
                Form3.StellaCursoreTemp = Form3.MappaDeiPianeti(Form3.IxPianeta, 0)
                X = Form3.ColonneGalassia(Form3.MappaDeiPianeti(Form3.IxPianeta, 0)) * 10 - 3
                Y = Form3.RigheGalassia(Form3.MappaDeiPianeti(Form3.IxPianeta, 0)) * 10 - 3

                ' The three ellipses share one corner and measure 16, 17 and 15 pixels, which
                ' draws a thicker black ring.
                DisegnaPg.DrawEllipse(Pens.Black, X, Y, Larghezza, Altezza)
                DisegnaPg.DrawEllipse(Pens.Black, X, Y, Larghezza + 1, Altezza + 1)
                DisegnaPg.DrawEllipse(Pens.Black, X, Y, Larghezza - 1, Altezza - 1)
            End If

        End If
    End Sub

    ''' <summary>I dodici manufatti di ManufattiCiv. / The twelve artifacts of ManufattiCiv.</summary>
    Private Function NomiReperti() As String()
        ' Reperto(11) makes 12 slots, 0 to 11. A new array is built on each call, so the language
        ' is the one in force at the moment of the call.
        Dim Reperto(11) As String
        If Form3.Inglese = False Then
            Reperto(0) = "STELLA DI GIADA"
            Reperto(1) = "PICCOLO TRANSISTOR"
            Reperto(2) = "PRISMA DI CRISTALLO"
            Reperto(3) = "MAPPA STELLARE"
            Reperto(4) = "METEORITE SFERICO"
            Reperto(5) = "BRACCIALE D'ARGENTO"
            Reperto(6) = "MEDAGLIONE TONDO"
            Reperto(7) = "ANELLO D'ORO"
            Reperto(8) = "ASTROLABIO DI BRONZO"
            Reperto(9) = "ZAFFIRO BLU"
            Reperto(10) = "BUSSOLA ANTICA"
            Reperto(11) = "ICONA COLORATA"
        Else
            Reperto(0) = "JADE STAR"
            Reperto(1) = "SMALL TRANSISTOR"
            Reperto(2) = "CRISTAL PRISM"
            Reperto(3) = "STAR MAP"
            Reperto(4) = "SPHERICAL METEORITE"
            Reperto(5) = "SILVER BRACELET"
            Reperto(6) = "ROUND MEDALLION"
            Reperto(7) = "GOLDEN RING"
            Reperto(8) = "BRONZE ASTROLABE"
            Reperto(9) = "BLUE SAPPHIRE"
            Reperto(10) = "ANCIENT COMPASS"
            Reperto(11) = "COLORED ICON"
        End If
        Return Reperto
    End Function

    ''' <summary>GESTIONE PLANETARIA: l'inventario dei manufatti della tua cultura. / PLANETARY MANAGEMENT: your culture's artifacts.</summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim Reperto() As String = NomiReperti()
        ' This handler finds the player's slot through PostoCultura, not by scanning OttoCulture
        ' as Button7_Click does.
        Dim GruppoIx As Integer = Form3.PostoCultura(Form3.GruppoStellare)
        VediConsigliere2()
        Form12.PictureBox2.Image = My.Resources.CittasepoltaP
        If Form3.Inglese = False Then
            Form12.Label1.Text = "L'INVENTARIO DEI MANUFATTI NEI PIANETI:" & vbCrLf
        Else
            Form12.Label1.Text = "THE INVENTORY OF ARTIFACTS ON THE PLANETS:" & vbCrLf
        End If
        ' Each line pairs index Y1 with Y1 + 6. For example, the first line shows artifacts 0 and
        ' 6, and the last shows 5 and 11.
        For Y1 = 0 To 5
            Form12.Label1.Text &= vbCrLf & Reperto(Y1) & ": " & Form3.ManufattiCiv(GruppoIx, Y1) & "        " & Reperto(Y1 + 6) & ": " & Form3.ManufattiCiv(GruppoIx, Y1 + 6)
        Next
        Form12.ShowDialog()
    End Sub
End Class
