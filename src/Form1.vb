''' <summary>
''' Runs the game's opening setup screen, where the player picks language, culture colour, victory
''' type, game length, number of finds to explore and difficulty before opening Form3. Most choices
''' are copied straight into Form3's public fields (Inglese, Livello, UltimoTurno, TipoVittoria),
''' while the colour index stays in this form's ColoreCultura. The radio handlers chain into each
''' other: a victory type forces its game length and its finds count, and the finds handlers undo
''' any choice that conflicts with the victory type. Load fixes the defaults and starts the looping
''' music. The introduction button shows four timed story pages through Form2, each one closed by
''' Timer1. Choosing the load option rebuilds the selection from My.Settings by checking the same
''' radio buttons, so the same chains apply.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Separate System.Random used only for the music choice; Randomize below seeds VB's Rnd
    ''' function, not this object.
    ''' </summary>
    Dim Estrazione As New Random
    ''' <summary>
    ''' Culture colour index 0 to 7, one value per colour radio button from RadioButton11 (0) to
    ''' RadioButton18 (7).
    ''' </summary>
    Public ColoreCultura As Integer
    ''' <summary>
    ''' Result of Estrazione.Next(0, 4), so 0 to 3; the upper bound is exclusive.
    ''' </summary>
    Public NumeroMusica As Integer


    Public RitmoIncontri As Boolean
    Public InizioGioco As Boolean

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim myPath As New System.Drawing.Drawing2D.GraphicsPath()
        ' Ellipse at (10, 3), 491 wide and 36 high, in Button3's own coordinates; the Region clips
        ' both drawing and mouse hits to this shape.
        myPath.AddEllipse(10, 3, 491, 36)
        Button3.Region = New Region(myPath)
        InizioGioco = True
        ' Setting Checked to True raises CheckedChanged only if the button was not already
        ' checked, so these lines run the matching handlers; RadioButton21 in turn checks
        ' RadioButton26 and RadioButton1.
        RadioButton9.Checked = True 'GIOCO NUOVO
        RadioButton21.Checked = True 'DIPLOMAZIA PURA
        RadioButton26.Checked = True '1250 ANNI
        RadioButton1.Checked = True 'ESPLORA FINO A 8 REPERTI
        RadioButton4.Checked = True 'SCEGLI IL CONSIGLIERE CASUALE
        ' RadioButton27's handler is the one that switches every caption to English and sets
        ' Form3.Inglese to True.
        RadioButton27.Checked = True 'SCEGLI ADVISOR
        RadioButton6.Checked = True 'LIVELLO NORMAL 
        RadioButton11.Checked = True 'COLORE AZZURRO


        RitmoIncontri = False
        Randomize()
        ' Fixed caption, set here whatever language is chosen.
        Label1.Text = "      ALPHA" & vbCrLf & "CIELO AZZURRO"
        ' These repeat what the default radio handlers set, so the defaults hold even when a
        ' button was already checked and raised no event.
        ColoreCultura = 0
        Form3.Livello = 2
        Form3.UltimoTurno = 1250
        Form3.TipoVittoria = 2

        ' Values 1 and 2 both play Musica2Cielo, so that track comes up in half the draws.
        NumeroMusica = Estrazione.Next(0, 4)
        Select Case NumeroMusica
            Case 0
                ' BackgroundLoop plays the sound on repeat without blocking, until
                ' My.Computer.Audio stops it or another Play replaces it.
                My.Computer.Audio.Play(My.Resources.Musica1Cielo, AudioPlayMode.BackgroundLoop)
            Case 1
                My.Computer.Audio.Play(My.Resources.Musica2Cielo, AudioPlayMode.BackgroundLoop)
            Case 2
                My.Computer.Audio.Play(My.Resources.Musica2Cielo, AudioPlayMode.BackgroundLoop)
            Case 3
                My.Computer.Audio.Play(My.Resources.Musica5Cielo, AudioPlayMode.BackgroundLoop)

        End Select

    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Modal, so this form waits until Form3 closes; Form3 reads the fields set by this form's
        ' handlers.
        Form3.ShowDialog()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Close()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' The language comes from Form3.Inglese, set by RadioButton3 or RadioButton27, not from a
        ' control on this form.
        If Not Form3.Inglese Then
            ' Started before each ShowDialog: the modal loop keeps processing messages, so
            ' Timer1_Tick can close Form2 and let the next page follow.
            Timer1.Start()
            Form2.Label2.Text = "LA STORIA INIZIO' IN  UN  PASSATO REMOTO,  QUANDO  8  POPOLI" & vbCrLf &
            "UMANI  SI  TROVARONO   DIVISI   DA   DISTANZE   INTERSTELLARI," & vbCrLf &
            "A  CAUSA   DI   EVENTI   ORA   SCONOSCIUTI.   DUNQUE,   IN   UN" & vbCrLf &
            "PICCOLO IMMAGINARIO, MA ACCOGLIENTE  SETTORE  DELLA  NOSTRA" & vbCrLf &
            "GALASSIA, C'ERANO  8  BEI  GRUPPI  DI STELLE  NEI  QUALI  EBBERO" & vbCrLf &
            "ORIGINE E SVILUPPO LE RELATIVE CULTURE SPAZIALI."
            ' Blocks until Form2 closes, either by the timer or by the user.
            Form2.ShowDialog()
            ' Restarting after Timer1_Tick stopped it gives each page a full interval of its own.
            Timer1.Start()
            Form2.Label2.Text = "LA  LEGGENDA   NARRA   CHE   IN    UNO    SPLENDIDO   GRUPPO" & vbCrLf &
            "STELLARE  CHIAMATO  CIELO  AZZURRO,  FIORI'  UNA  CULTURA" & vbCrLf &
            "MOLTO SPIRITUALE E CON FORTE PASSIONE PER LA SCIENZA." & vbCrLf &
            "COSI', IN UN  MERAVIGLIOSO  PIANETA  DELLA  STELLA   ALPHA," & vbCrLf &
            "SI  ORIGINO'  UN  POPOLO  UMANO,   CHE   AVEVA   DESIDERIO" & vbCrLf &
            "DI  INVESTIGARE  L'UNIVERSO   E  DI  SCOPRIRE   L'ESISTENZA" & vbCrLf &
            "DI MONDI ABITATI, VICINI O LONTANI."
            Form2.ShowDialog()
            Timer1.Start()
            Form2.Label2.Text = "PURTROPPO, ALCUNI LORO ILLUSTRI SCIENZIATI  TEORIZZARONO" & vbCrLf &
            "L'IMPOSSIBILITA'  DI  VIAGGIARE  NELLO  SPAZIO  A  VELOCITA'" & vbCrLf &
            "MAGGIORI DI QUELLA DELLA LUCE." & vbCrLf &
            "GLI ABITANTI DI ALPHA CIELO AZZURRO NON SI SCORAGGIARONO" & vbCrLf &
            "DALLE  EVIDENZE  SCIENTIFICHE  MA  DECISERO  DI  IMPEGNARSI" & vbCrLf &
            "ANCHE PER MOLTI SECOLI  AD  USARE  OGNI  LORO  TECNOLOGIA" & vbCrLf &
            "CONOSCIUTA PER ESPLORARE LO SPAZIO PIU' PROFONDO."
            Form2.ShowDialog()
            Timer1.Start()
            Form2.Label2.Text = "     ...GIOCA  GLI AZZURRIANI O UNA DELLE ALTRE 15 CULTURE," & vbCrLf &
            "CON LA SPERANZA DI RIUNIFICARE  FINO  A  QUATTRO  DI  LORO" & vbCrLf &
            "ALLA TUA. AUMENTA SENSIBILMENTE L'ARMONIA INTERSTELLARE." & vbCrLf &
            "CERCA   DI   PROGREDIRE  IN   TUTTE   LE  ARTI  E   LE  SCIENZE," & vbCrLf &
            "AL MEGLIO DELLE TUE CAPACITA'." & vbCrLf &
            "                    ...E POSSA ALPHA CIELO AZZURRO" & vbCrLf &
            "                         SORRIDERTI IN AMICIZIA!"
            Form2.ShowDialog()
        Else
            ' Same four-page sequence as the Italian branch, with English text in the same Form2
            ' label.
            Timer1.Start()
            Form2.Label2.Text = "   THE STORY STARTED LONG TIME  AGO,  WHEN  8  HUMAN" & vbCrLf &
            "   PEOPLES  WERE  DIVIDED  BY  INTERSTELLAR  DISTANCES," & vbCrLf &
            "   BECAUSE OF  EVENTS  NOW  UNKNOWN. SO, IN A  SMALL" & vbCrLf &
            "   IMAGINARY AND  WELCOMING  SECTOR  OF  OUR  GALAXY" & vbCrLf &
            "   THERE  WERE  8  NICE  GROUPS  OF  STARS,   IN   WHICH" & vbCrLf &
            "   THE  RELATIVE  SPACE   CULTURES   HAD   ORIGIN    AND" & vbCrLf &
            "   DEVELOPMENT."

            Form2.ShowDialog()
            Timer1.Start()
            Form2.Label2.Text = "LEGEND  HAS  IT  THAT  IN  A  SPLENDID  STAR   GROUP   CALLED" & vbCrLf &
            "CIELO  AZZURRO,   A   CULTURE   FLOURISHED   VERY   SPIRITUAL" & vbCrLf &
            "AND SCIENCE  ENTHUSIAST.  SO,  IN  A  WONDERFUL  PLANET OF" & vbCrLf &
            "THE STAR ALPHA ARISED A  HUMAN  PEOPLE,  THAT  DESIRED  TO" & vbCrLf &
            "INVESTIGATE  THE  UNIVERSE  AND  DISCOVER  THE   EXISTENCE" & vbCrLf &
            "OF OTHER INHABITATED WORLDS NEAR OR FAR."


            Form2.ShowDialog()
            Timer1.Start()
            Form2.Label2.Text = "UNFORTUNATELY,  THEIR  FAMOUS  SCIENTISTS  THEORIZED" & vbCrLf &
            "THE INABILITY TO TRAVEL  IN  SPACE  AT  A  SPEED  FASTER" & vbCrLf &
            "THAN LIGHT. THE INHABITANTS OF  ALPHA  CIELO  AZZURRO" & vbCrLf &
            "DIDN'T GET DISCOURAGED  BY  THE  SCIENTIFIC  EVIDENCES," & vbCrLf &
            "BUT   DECIDED  TO  DEDICATE  THEMSELVES   EVEN   DURING" & vbCrLf &
            "MANY  CENTURIES   TO   USE  ALL  OF  THE   TECHNOLOGIES" & vbCrLf &
            "THEY KNEW TO EXPLORE THE  DEPTHS OF SPACE."
            Form2.ShowDialog()
            Timer1.Start()
            Form2.Label2.Text = "        ...PLAY THE AZZURRIANS OR ONE OF 15 OTHER CULTURES," & vbCrLf &
            "             WITH THE HOPE TO UNIFY UP  TO  FOUR  OF THEM" & vbCrLf &
            "             TO   YOURS.  INCREASE  INTERSTELLAR   HARMONY" & vbCrLf &
            "             IN A SIGNIFICANT WAY. TRY  TO  MAKE  PROGRESS" & vbCrLf &
            "             IN ALL OF THE ARTS AND SCIENCES AT YOUR BEST" & vbCrLf &
            "                    ...AND MAY ALPHA CIELO AZZURRO" & vbCrLf &
            "                      SMILE UPON YOU IN FRIENDSHIP!                    "

            ' Last page; once it closes, the method returns to the setup screen.
            Form2.ShowDialog()
        End If

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Closing Form2 ends the ShowDialog call that is waiting in Button3_Click.
        Form2.Close()
        ' Stopping here keeps a pending tick from closing the next page early; Button3_Click
        ' starts the timer again for each page.
        Timer1.Stop()
    End Sub

    Private Sub RadioButton11_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton11.CheckedChanged
        ' The handler also runs when this button loses its check, so only the newly checked button
        ' writes ColoreCultura.
        If RadioButton11.Checked Then
            ColoreCultura = 0
        End If

    End Sub

    Private Sub RadioButton12_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton12.CheckedChanged
        If RadioButton12.Checked Then
            ColoreCultura = 1
        End If
    End Sub


    Private Sub RadioButton13_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton13.CheckedChanged
        If RadioButton13.Checked Then
            ColoreCultura = 2
        End If
    End Sub

    Private Sub RadioButton14_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton14.CheckedChanged
        If RadioButton14.Checked Then
            ColoreCultura = 3
        End If
    End Sub
    Private Sub RadioButton15_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton15.CheckedChanged
        If RadioButton15.Checked Then
            ColoreCultura = 4
        End If
    End Sub
    Private Sub RadioButton16_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton16.CheckedChanged
        If RadioButton16.Checked Then
            ColoreCultura = 5
        End If
    End Sub
    Private Sub RadioButton17_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton17.CheckedChanged
        If RadioButton17.Checked Then
            ColoreCultura = 6
        End If
    End Sub

    Private Sub RadioButton18_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton18.CheckedChanged
        If RadioButton18.Checked Then
            ColoreCultura = 7

        End If
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        ' Updates Form3.Inglese and every caption on this form except the two language buttons
        ' themselves.
        If RadioButton3.Checked = True Then 'Lingua Italiana
            Form3.Inglese = False
            GroupBox5.Text = "COLORE SIMBOLICO DELLA TUA CULTURA"
            RadioButton11.Text = "AZZURRO"
            RadioButton12.Text = "GIALLO"
            RadioButton13.Text = "VERDE"
            RadioButton14.Text = "ARANCIONE"
            RadioButton15.Text = "ROSA"
            RadioButton16.Text = "BLU"
            RadioButton17.Text = "VIOLA"
            RadioButton18.Text = "ROSSO"
            GroupBox6.Text = "TIPI DI VITTORIA"
            RadioButton28.Text = "DIPLOMAZIA EXTRA"
            RadioButton21.Text = "DIPLOMAZIA PURA"
            RadioButton22.Text = "ARMONIA"
            RadioButton23.Text = "CULTURA"
            GroupBox7.Text = "DURATA DEL GIOCO"
            RadioButton24.Text = "750 ANNI"
            RadioButton25.Text = "1000 ANNI"
            RadioButton26.Text = "1250 ANNI"
            Button3.Text = "INTRODUZIONE (Premere per visualizzare)"
            GroupBox1.Text = "ARCHEOLOGIA SPAZIALE"
            RadioButton1.Text = "ESPLORA FINO A 8 REPERTI"
            RadioButton2.Text = "ESPLORA FINO A 12 REPERTI"
            GroupBox2.Text = "SCEGLI IL TUO CONSIGLIERE"
            RadioButton4.Text = "CASUALE"
            RadioButton5.Text = "UOMO"
            RadioButton30.Text = "BAMBINO"
            RadioButton29.Text = "DONNA"
            GroupBox3.Text = "LIVELLI DI GIOCO"
            RadioButton19.Text = "FACILE"
            RadioButton6.Text = "NORMALE"
            RadioButton7.Text = "DIFFICILE"
            RadioButton20.Text = "ESPERTO"
            RadioButton8.Text = "LUMINARE"
            GroupBox4.Text = "OPZIONI"
            RadioButton9.Text = "GIOCO NUOVO"
            RadioButton10.Text = "CARICA GIOCO"
            Button2.Text = "CREDITI"
            Button4.Text = "CREA UNA GALASSIA DI CIELO AZZURRO!"
            Button5.Text = "ESCI"

        End If

    End Sub
    Private Sub RadioButton27_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton27.CheckedChanged
        ' Mirrors RadioButton3's handler with English captions; set both lists together when
        ' adding a control.
        If RadioButton27.Checked = True Then 'Lingua Inglese
            Form3.Inglese = True
            GroupBox5.Text = "SYMBOLIC COLOUR OF YOUR CULTURE"
            RadioButton11.Text = "AZUR"
            RadioButton12.Text = "YELLOW"
            RadioButton13.Text = "GREEN"
            RadioButton14.Text = "ORANGE"
            RadioButton15.Text = "ROSE"
            RadioButton16.Text = "BLUE"
            RadioButton17.Text = "PURPLE"
            RadioButton18.Text = "RED"
            GroupBox6.Text = "VICTORY MODES"
            RadioButton28.Text = "EXTRA DIPLOMACY"
            RadioButton21.Text = "PURE DIPLOMACY"
            RadioButton22.Text = "HARMONY"
            RadioButton23.Text = "CULTURE"
            GroupBox7.Text = "GAME LENGTH"
            RadioButton24.Text = "750 YEARS"
            RadioButton25.Text = "1000 YEARS"
            RadioButton26.Text = "1250 YEARS"
            Button3.Text = "INTRODUCTION (Click to visualize)"
            GroupBox1.Text = "SPACE ARCHAEOLOGY"
            RadioButton1.Text = "EXPLORE UP TO 8 FINDS"
            RadioButton2.Text = "EXPLORE UP TO 12 FINDS"
            GroupBox2.Text = "CHOOSE YOUR ADVISOR"
            RadioButton4.Text = "RANDOM"
            RadioButton5.Text = "MAN"
            RadioButton30.Text = "CHILD"
            RadioButton29.Text = "WOMAN"
            GroupBox3.Text = "GAME DIFFICULTY"
            RadioButton19.Text = "EASY"
            RadioButton6.Text = "NORMAL"
            RadioButton7.Text = "DIFFICULT"
            RadioButton20.Text = "EXPERT"
            RadioButton8.Text = "LUMINARY"
            GroupBox4.Text = "OPTIONS"
            RadioButton9.Text = "NEW GAME"
            RadioButton10.Text = "LOAD GAME"
            Button2.Text = "CREDITS"
            Button4.Text = "    CREATE A     CIELO AZZURRO GALAXY!"
            Button5.Text = "EXIT"
        End If

    End Sub


    ''' <summary>
    ''' Game length and victory type are bound in pairs: 750 years with Cultura, 1000 with Armonia,
    ''' 1250 with Pura, or with Extra, which 1250 leaves checked. Each side checks the other. The
    ''' chain ends because setting Checked to a value it already has raises no CheckedChanged.
    ''' </summary>
    Private Sub RadioButton24_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton24.CheckedChanged
        ' Example: checking 750 years sets UltimoTurno to 750 and checks RadioButton23, whose
        ' handler sets TipoVittoria to 4, checks RadioButton24 again (no event, it is already
        ' checked) and checks RadioButton1.
        If RadioButton24.Checked Then
            Form3.UltimoTurno = 750
            RadioButton23.Checked = True
        End If

    End Sub
    Private Sub RadioButton25_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton25.CheckedChanged
        If RadioButton25.Checked = True Then
            Form3.UltimoTurno = 1000
            RadioButton22.Checked = True
        End If
    End Sub

    Private Sub RadioButton26_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton26.CheckedChanged
        If RadioButton26.Checked = True Then
            Form3.UltimoTurno = 1250
            ' Both Extra and Pure belong to 1250 years, so an Extra choice is left as it is and
            ' only other types are moved to Pure.
            If Not RadioButton28.Checked Then RadioButton21.Checked = True
        End If

    End Sub
    Private Sub RadioButton21_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton21.CheckedChanged
        If RadioButton21.Checked Then
            ' TipoVittoria codes set here: 1 Extra, 2 Pure, 3 Armonia, 4 Cultura;
            ' My.Settings.TipoVittoriaX uses the same codes on load.
            Form3.TipoVittoria = 2
            RadioButton26.Checked = True
            ' Pure, Armonia and Cultura all use 8 finds; only Extra uses 12.
            RadioButton1.Checked = True 'ESPLORA INIZIALMENTE 8 REPERTI
        End If
    End Sub

    Private Sub RadioButton22_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton22.CheckedChanged
        If RadioButton22.Checked Then
            Form3.TipoVittoria = 3
            RadioButton25.Checked = True
            RadioButton1.Checked = True 'ESPLORA INIZIALMENTE 8 REPERTI
        End If
    End Sub

    Private Sub RadioButton23_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton23.CheckedChanged
        If RadioButton23.Checked Then
            Form3.TipoVittoria = 4
            RadioButton24.Checked = True
            RadioButton1.Checked = True 'ESPLORA INIZIALMENTE 8 REPERTI
        End If
    End Sub

    Private Sub RadioButton19_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton19.CheckedChanged
        If RadioButton19.Checked Then
            ' Difficulty codes 1 to 5 run from easiest (RadioButton19) to hardest (RadioButton8);
            ' My.Settings.LivelloX uses the same codes.
            Form3.Livello = 1
        End If
    End Sub

    Private Sub RadioButton6_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton6.CheckedChanged
        If RadioButton6.Checked Then
            Form3.Livello = 2

        End If
    End Sub


    Private Sub RadioButton7_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton7.CheckedChanged
        If RadioButton7.Checked Then
            Form3.Livello = 3
        End If
    End Sub

    Private Sub RadioButton20_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton20.CheckedChanged
        If RadioButton20.Checked Then
            Form3.Livello = 4
        End If
    End Sub

    Private Sub RadioButton8_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton8.CheckedChanged
        If RadioButton8.Checked Then
            Form3.Livello = 5
        End If
    End Sub

    Private Sub RadioButton28_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton28.CheckedChanged
        If RadioButton28.Checked = True Then
            ' Checking 1250 years here runs RadioButton26's handler, which sees Extra checked and
            ' does not switch to Pure.
            Form3.TipoVittoria = 1 'Ha solo 12 repreti, non 8.
            RadioButton26.Checked = True
            ' Extra always gets 12 finds; RadioButton1's handler keeps it that way while Extra is
            ' checked.
            RadioButton2.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Runs on both check and uncheck: while Extra is checked, any move to 8 finds is undone by
    ''' checking RadioButton2 again.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton28.Checked Then
            RadioButton2.Checked = True
        End If

    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        ' With Pure, Armonia or Cultura checked, choosing 12 finds is undone; for example under
        ' Armonia, clicking 12 finds checks RadioButton1 again and 8 finds stays.
        If RadioButton21.Checked Then
            RadioButton1.Checked = True
        End If
        If RadioButton22.Checked Then
            RadioButton1.Checked = True
        End If
        If RadioButton23.Checked Then
            RadioButton1.Checked = True

        End If

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Shows Form20 modally from the button captioned as credits.
        Form20.ShowDialog()

    End Sub

    Private Sub RadioButton10_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton10.CheckedChanged
        If RadioButton10.Checked Then 'Carica il Gioco Salvato
            ' With no saved game flagged, the choice goes back to a new game and returns before
            ' any other setting is read.
            If My.Settings.GiocoSalvatoX = False Then
                RadioButton9.Checked = True
                ' Unchecking raises this handler again, but with Checked False it does nothing.
                RadioButton10.Checked = False
                Exit Sub
            End If

            ' Language is restored first so the captions match before the other choices are
            ' checked.
            If My.Settings.IngleseX = False Then
                RadioButton3.Checked = True 'Italiano
            Else
                RadioButton27.Checked = True 'INGLESE
            End If

            ' A LivelloX value outside 1 to 5 matches no case and keeps the current difficulty.
            Select Case My.Settings.LivelloX
                Case 1
                    RadioButton19.Checked = True 'FACILE
                Case 2
                    RadioButton6.Checked = True 'NORMALE
                Case 3
                    RadioButton7.Checked = True 'DIFFICILE
                Case 4
                    RadioButton20.Checked = True 'ESPERTO
                Case 5
                    RadioButton8.Checked = True 'LUMINARE
            End Select

            ' Game length is not read from settings; it follows from the victory type through the
            ' chain, for example TipoVittoriaX 4 checks RadioButton23, which sets UltimoTurno to
            ' 750 and 8 finds.
            Select Case My.Settings.TipoVittoriaX
                Case 1
                    RadioButton28.Checked = True 'DIPLOMAZIA EXTRA
                Case 2
                    RadioButton21.Checked = True 'DIPLOMAZIA PURA
                Case 3
                    RadioButton22.Checked = True 'ARMONIA
                Case 4
                    RadioButton23.Checked = True 'CULTURA
            End Select

            ' Checking the colour button runs its handler, which writes ColoreCultura; a value
            ' outside 0 to 7 keeps the current colour.
            Select Case My.Settings.ColoreCulturaX
                Case 0 'Azzurro
                    RadioButton11.Checked = True

                Case 1 'Giallo
                    RadioButton12.Checked = True


                Case 2 'Verde
                    RadioButton13.Checked = True

                Case 3 'Arancio
                    RadioButton14.Checked = True

                Case 4 'Rosa
                    RadioButton15.Checked = True

                Case 5 'Blu
                    RadioButton16.Checked = True

                Case 6 'Viola
                    RadioButton17.Checked = True

                Case 7 'Rosso
                    RadioButton18.Checked = True

            End Select

        End If
    End Sub
    Private Sub RadioButton4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton4.CheckedChanged


    End Sub

    Private Sub RadioButton5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton5.CheckedChanged


    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Shows Form22 modally; this form sets no caption or data for it.
        Form22.ShowDialog()


    End Sub

    Private Sub RadioButton30_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton30.CheckedChanged

    End Sub

    Private Sub RadioButton29_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton29.CheckedChanged

    End Sub
End Class
