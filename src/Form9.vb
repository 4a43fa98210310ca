''' <summary>
''' Shows and edits the research, development and cultural-exchange state kept in Form3's shared
''' fields. The player picks an area (culture, science or technology), steps through that area's
''' option list and starts or cancels research on the shown progress. Form9_Load rebuilds the whole
''' screen from Form3 each time the form loads. The radio, back, forward and start handlers keep
''' AreaTematica, Index and Form3.Progresso in step and call OpzioneRicerca to turn a progress
''' number into a title. Four toggle buttons flip Form3.InvStru and rebuild Form3.PercInvest through
''' CreaInvestimenti, five labels arm a star-pair exchange whose stored rows VisualizzaScambio names
''' and colours, and two labels open Form12 with help text; the value 100 marks an empty slot
''' throughout.
''' </summary>
Public Class Form9
    ''' <summary>
    ''' Selected research area: 1 culture, 2 science, 3 technology, as set by the three radio
    ''' handlers and Form9_Load. It decides which Form3 option array Button6, Button7 and
    ''' OpzioneRicerca read, and while Form3.AvviaRicerca is True it is the area the radios are
    ''' forced back to. Its default 0 matches no Select case, so until something sets it, the
    ''' selects that test it do nothing.
    ''' </summary>
    Public AreaTematica As Integer

    ''' <summary>
    ''' Position in the current area's option array (Form3.OpzioniCultura, OpzioniScienza or
    ''' OpzioniTecnologia). Every area change resets it to 0. Button6 moves it down but never below
    ''' 0. Button7 moves it up and wraps it to 0 after an empty slot or after the area's cap.
    ''' </summary>
    Public Index As Integer

    ''' <summary>
    ''' Inputs to VisualizzaScambio, which takes no parameters: StellaScambio is the star code to
    ''' name and NumScambio is the exchange row (0 to 4) whose label gets coloured. Both must be set
    ''' before each call, as Form9_Load does inside its row loop.
    ''' </summary>
    Private StellaScambio, NumScambio As Integer
    ''' <summary>
    ''' Output of VisualizzaScambio, holding the readable star name. Form9_Load copies it right
    ''' after each call, because the second call for the same row overwrites it.
    ''' </summary>
    Dim NomeStella As String

    ''' <summary>
    ''' Research, investment and exchange choices are written to Form3 fields as soon as they are
    ''' made, so closing the form needs no extra saving step here.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Culture radio handler. CheckedChanged fires both when this radio becomes checked and when a
    ''' sibling radio unchecks it. The Checked test in the Else branch makes sure only the newly
    ''' checked case redraws the panel.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        'CULTURA
        If Form3.AvviaRicerca = True Then
            ' While research runs, the area is locked. Re-checking the radio that matches
            ' AreaTematica unchecks whichever radio the player clicked, so the selection snaps
            ' back. Setting a radio that is already checked raises no new CheckedChanged, so the
            ' three handlers do not call each other endlessly.
            Select Case AreaTematica
                Case 1
                    RadioButton1.Checked = True
                Case 2
                    RadioButton2.Checked = True
                Case 3
                    RadioButton3.Checked = True
            End Select
        Else
            ' The area switch resets Index to 0 and loads culture's first option into
            ' Form3.Progresso. Button8 tests and starts that same number.
            If RadioButton1.Checked = True Then
                AreaTematica = 1
                Index = 0
                ' Form3.Progresso is the progress number now on screen. If OpzioniCultura(0) is
                ' 100, the culture list holds no option and the empty panel below is shown
                ' instead.
                Form3.Progresso = Form3.OpzioniCultura(0)
                If Form3.Progresso <> 100 Then
                    ' Label11 shows the Galactopedia entry for the progress between two dashed
                    ' rules. The same framed text is built everywhere an option is displayed, so a
                    ' change to the frame has to be repeated at each place.
                    Label11.Text = "-------------------------------------------------------------------------------------" + vbCrLf + Form3.Galactopedia(Form3.Progresso) + vbCrLf + "-------------------------------------------------------------------------------------"
                    ' RoyalBlue is culture's colour for Label9; science uses SpringGreen and
                    ' technology DarkOrange, and the empty-list branch uses the same colour as its
                    ' area.
                    Label9.BackColor = Color.RoyalBlue
                    ' OpzioneRicerca reads AreaTematica and Form3.Progresso, so both must already
                    ' be set, as the lines above do, before it writes the title into Label9.
                    OpzioneRicerca()
                    If Form3.Inglese = False Then
                        ' Label10 combines three Form3 arrays indexed by the progress: the success
                        ' percentage per stage (PercTappe), the stages found so far
                        ' (nTappeScoperte) and the stage total (TappeProgressi). For example
                        ' PercTappe 20, nTappeScoperte 1 and TappeProgressi 4 give "20% - Tappe
                        ' scoperte: 1/4".
                        Label10.Text = "Successo per tappa progresso: " + CStr(Form3.PercTappe(Form3.Progresso)) + "% - Tappe scoperte: " + CStr(Form3.nTappeScoperte) + "/" + CStr(Form3.TappeProgressi(Form3.Progresso))
                    Else
                        Label10.Text = "Success for progress stage: " + CStr(Form3.PercTappe(Form3.Progresso)) + "% - Stages discovered: " + CStr(Form3.nTappeScoperte) + "/" + CStr(Form3.TappeProgressi(Form3.Progresso))
                    End If
                Else
                    Label9.BackColor = Color.RoyalBlue
                    If Form3.Inglese = False Then
                        ' Button8_Click compares Label9 with this exact text to refuse a start
                        ' when nothing is selected. The Italian and English strings here must stay
                        ' identical to the ones tested there.
                        Label9.Text = "NON CI SONO OPZIONI"
                        Label11.Text = "NESSUN PROGRESSO"
                    Else
                        Label9.Text = "THERE ARE NO OPTIONS"
                        Label11.Text = "NO PROGRESS"
                    End If
                    ' Clearing Label10 hides the stage line, since there is no progress to report
                    ' on.
                    Label10.Text = ""
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Science radio handler. It follows the culture handler step for step, with area 2,
    ''' OpzioniScienza and the SpringGreen colour.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        'Scienza
        If Form3.AvviaRicerca = True Then
            ' Same area lock as in the culture handler: any click while research runs ends with
            ' the radio that matches AreaTematica checked again.
            Select Case AreaTematica
                Case 1
                    RadioButton1.Checked = True
                Case 2
                    RadioButton2.Checked = True
                Case 3
                    RadioButton3.Checked = True
            End Select
        Else
            ' Only the radio that has just become checked gets past this test, so unchecking
            ' science while switching to another area does not overwrite that area's panel.
            If RadioButton2.Checked = True Then
                AreaTematica = 2
                Index = 0
                ' Science options come from OpzioniScienza. For area 2, OpzioneRicerca names only
                ' progress numbers 15 to 29, so any other value leaves Label9's previous title in
                ' place.
                Form3.Progresso = Form3.OpzioniScienza(0)
                If Form3.Progresso <> 100 Then
                    Label11.Text = "-------------------------------------------------------------------------------------" + vbCrLf + Form3.Galactopedia(Form3.Progresso) + vbCrLf + "-------------------------------------------------------------------------------------"
                    Label9.BackColor = Color.SpringGreen
                    ' The title is drawn after Label9's colour is set, so the text and background
                    ' change together.
                    OpzioneRicerca()
                    If Form3.Inglese = False Then
                        Label10.Text = "Successo per tappa progresso: " + CStr(Form3.PercTappe(Form3.Progresso)) + "% - Tappe scoperte: " + CStr(Form3.nTappeScoperte) + "/" + CStr(Form3.TappeProgressi(Form3.Progresso))
                    Else
                        Label10.Text = "Success for progress stage: " + CStr(Form3.PercTappe(Form3.Progresso)) + "% - Stages discovered: " + CStr(Form3.nTappeScoperte) + "/" + CStr(Form3.TappeProgressi(Form3.Progresso))
                    End If
                Else
                    Label9.BackColor = Color.SpringGreen
                    If Form3.Inglese = False Then
                        Label9.Text = "NON CI SONO OPZIONI"
                        Label11.Text = "NESSUN PROGRESSO"
                    Else
                        Label9.Text = "THERE ARE NO OPTIONS"
                        Label11.Text = "NO PROGRESS"
                    End If
                    Label10.Text = ""
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Technology radio handler, the same flow with area 3, OpzioniTecnologia and DarkOrange.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        'TECNOLOGIA
        If Form3.AvviaRicerca = True Then
            ' Same lock as the other two radio handlers while Form3.AvviaRicerca is True.
            Select Case AreaTematica
                Case 1
                    RadioButton1.Checked = True
                Case 2
                    RadioButton2.Checked = True
                Case 3
                    RadioButton3.Checked = True
            End Select
        Else
            If RadioButton3.Checked = True Then
                AreaTematica = 3
                Index = 0
                ' Technology options come from OpzioniTecnologia. For area 3, OpzioneRicerca names
                ' progress numbers 30 to 53.
                Form3.Progresso = Form3.OpzioniTecnologia(0)
                If Form3.Progresso <> 100 Then
                    Label11.Text = "-------------------------------------------------------------------------------------" + vbCrLf + Form3.Galactopedia(Form3.Progresso) + vbCrLf + "-------------------------------------------------------------------------------------"
                    Label9.BackColor = Color.DarkOrange
                    OpzioneRicerca()
                    If Form3.Inglese = False Then
                        Label10.Text = "Successo per tappa progresso: " + CStr(Form3.PercTappe(Form3.Progresso)) + "% - Tappe scoperte: " + CStr(Form3.nTappeScoperte) + "/" + CStr(Form3.TappeProgressi(Form3.Progresso))
                    Else
                        Label10.Text = "Success for progress stage: " + CStr(Form3.PercTappe(Form3.Progresso)) + "% - Stages discovered: " + CStr(Form3.nTappeScoperte) + "/" + CStr(Form3.TappeProgressi(Form3.Progresso))
                    End If
                Else
                    Label9.BackColor = Color.DarkOrange
                    If Form3.Inglese = False Then
                        Label9.Text = "NON CI SONO OPZIONI"
                        Label11.Text = "NESSUN PROGRESSO"
                    Else
                        Label9.Text = "THERE ARE NO OPTIONS"
                        Label11.Text = "NO PROGRESS"
                    End If
                    Label10.Text = ""
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds the screen from Form3 in a fixed order: button shapes, language texts, exchange rows,
    ''' structure counts, the number of discovered progresses, the research panel, the start button
    ''' and the investment colours. Placeholder row texts are written first and then overwritten by
    ''' any stored exchange, so that order must be kept.
    ''' </summary>
    Private Sub Form9_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim PM As New System.Drawing.Drawing2D.GraphicsPath()
        Dim PMBt2, PMBt3, PMBt4, PMBt5, PMBt6, PMBt7, PMBt8 As New System.Drawing.Drawing2D.GraphicsPath()
        Dim ScambioIS As String
        Dim ScambioSI As String
        Dim i As Integer

        ' Each button is clipped to an ellipse given as x, y, width and height in the button's own
        ' coordinates. Drawing and clicks outside the oval are dropped, so the ellipse size has to
        ' match the button's size in the designer.
        PM.AddEllipse(10, 3, 102, 36)
        Button1.Region = New Region(PM)

        ' Button8, the start and cancel research button, gets the largest oval. Button6 and
        ' Button7 (back and forward) share one size, and the four investment buttons Button2 to
        ' Button5 share another.
        PMBt8.AddEllipse(10, 3, 260, 64)
        Button8.Region = New Region(PMBt8)

        PMBt6.AddEllipse(7, 3, 88, 64)
        Button6.Region = New Region(PMBt6)

        PMBt7.AddEllipse(7, 3, 88, 64)
        Button7.Region = New Region(PMBt7)

        PMBt2.AddEllipse(10, 3, 311, 41)
        Button2.Region = New Region(PMBt2)

        PMBt3.AddEllipse(10, 3, 311, 41)
        Button3.Region = New Region(PMBt3)

        PMBt4.AddEllipse(10, 3, 311, 41)
        Button4.Region = New Region(PMBt4)

        PMBt5.AddEllipse(10, 3, 311, 41)
        Button5.Region = New Region(PMBt5)

        'LINGUA
        If Form3.Inglese = False Then
            ' Italian texts; the Else branch sets the same controls in English. The
            ' control-to-text mapping has to stay the same in both branches.
            Button7.Text = "Guarda avanti"
            Button6.Text = "Guarda indietro"
            Label1.Text = "  RICERCA"
            Label2.Text = "   SVILUPPO"
            GroupBox1.Text = "Aree di Ricerca"
            RadioButton1.Text = "CULTURA"
            RadioButton2.Text = "SCIENZA"
            RadioButton3.Text = "TECNOLOGIA"
            Label22.Text = "Clicca qui per le Istruzioni sullo Sviluppo"
            Button2.Text = "STRUTTURE DI RICERCA"
            Button3.Text = "STRUTTURE DI FELICITA'"
            Button4.Text = "STRUTTURE DI ESTRAZIONE"
            Button5.Text = "STRUTTURE DI ACCUMULO"
            Label19.Text = "Clicca qui per le Istruzioni sugli Scambi culturali"
            Label21.Text = "Clicca qui per Cancellare l'ultimo Scambio"
            ' Placeholder texts for the five exchange rows. Label21_Click writes back these exact
            ' strings when it clears a row, so the two places must change together.
            Label14.Text = "STELLA1 - STELLA2  ==> Almeno +1% per Anno"
            Label15.Text = "STELLA3 - STELLA4  ==> Almeno +1% per Anno"
            Label16.Text = "STELLA5 - STELLA6  ==> Almeno +1% per Anno"
            Label17.Text = "STELLA7 - STELLA8  ==> Almeno +1% per Anno"
            Label18.Text = "STELLA9 - STELLA10 ==> Almeno +1% per Anno"
            ' Label20 shows the running total of cooperations, Form3.CoopScambiTot, converted to
            ' text with CStr.
            Label20.Text = "COOPERAZIONI TOTALI GUADAGNATE FINORA: " + CStr(Form3.CoopScambiTot)
        Else
            Button7.Text = "Look ahead"
            Button6.Text = "Look back"
            Label1.Text = "RESEARCH"
            Label2.Text = " DEVELOPMENT"
            GroupBox1.Text = "Fields of Research"
            RadioButton1.Text = "CULTURE"
            RadioButton2.Text = "SCIENCE"
            RadioButton3.Text = "TECHNOLOGY"
            Label22.Text = "Click here for the Instructions about Development"
            Button2.Text = "RESEARCH STRUCTURES"
            Button3.Text = "HAPPINESS STRUCTURES"
            Button4.Text = "EXTRACTION STRUCTURES"
            Button5.Text = "STORAGE STRUCTURES"
            Label19.Text = "Click here for Instructions about cultural Exchanges"
            Label21.Text = "Click here to Cancel the last Exchange"
            ' English placeholders for the same five rows. Label21_Click restores these exact
            ' strings in English mode.
            Label14.Text = "STAR1 - STAR2  ==> At least +1% per Year"
            Label15.Text = "STAR3 - STAR4  ==> At least +1% per Year"
            Label16.Text = "STAR5 - STAR6  ==> At least +1% per Year"
            Label17.Text = "STAR7 - STAR8  ==> At least +1% per Year"
            Label18.Text = "STAR9 - STAR10  ==> At least +1% per Year"
            Label20.Text = "TOTAL COOPERATIONS GAINED UP TO NOW: " + CStr(Form3.CoopScambiTot)
        End If

        ' All five rows start white. VisualizzaScambio later recolours only the rows that hold a
        ' stored star pair.
        Label14.ForeColor = Color.White
        Label15.ForeColor = Color.White
        Label16.ForeColor = Color.White
        Label17.ForeColor = Color.White
        Label18.ForeColor = Color.White

        If Form3.Inglese = False Then
            'Riserva 5 caselle a vuoto per gestione scambio culturale interstellare,
            'una per ogni riga di scambio. L'indice 0 per la prima riga.
            If Form3.AttivaScambioIS = True Then
                ' While an exchange is armed (Form3.AttivaScambioIS), the row that
                ' Form3.IndiceScambio points to shows the "insert the two stars" reminder that the
                ' Label14 to Label18 click handlers wrote. An index outside 0 to 4 matches no case
                ' and leaves every row unchanged.
                Select Case Form3.IndiceScambio
                    Case Is = 0
                        Label14.Text = "Inserisci le due stelle dello scambio..."
                        Label14.ForeColor = Color.White
                    Case Is = 1
                        Label15.Text = "Inserisci le due stelle dello scambio..."
                        Label15.ForeColor = Color.White
                    Case Is = 2
                        Label16.Text = "Inserisci le due stelle dello scambio..."
                        Label16.ForeColor = Color.White
                    Case Is = 3
                        Label17.Text = "Inserisci le due stelle dello scambio..."
                        Label17.ForeColor = Color.White
                    Case Is = 4
                        Label18.Text = "Inserisci le due stelle dello scambio..."
                        Label18.ForeColor = Color.White
                End Select
            End If
        Else
            'Riserva 5 caselle a vuoto per gestione scambio culturale interstellare,
            'una per ogni riga di scambio. L'indice 0 per la prima riga.
            If Form3.AttivaScambioIS = True Then
                ' English reminder, the same strings that Label14_Click to Label18_Click write in
                ' English mode.
                Select Case Form3.IndiceScambio
                    Case Is = 0
                        Label14.Text = "Insert the two stars of the exchange..."
                        Label14.ForeColor = Color.White
                    Case Is = 1
                        Label15.Text = "Insert the two stars of the exchange..."
                        Label15.ForeColor = Color.White
                    Case Is = 2
                        Label16.Text = "Insert the two stars of the exchange..."
                        Label16.ForeColor = Color.White
                    Case Is = 3
                        Label17.Text = "Insert the two stars of the exchange..."
                        Label17.ForeColor = Color.White
                    Case Is = 4
                        Label18.Text = "Insert the two stars of the exchange..."
                        Label18.ForeColor = Color.White
                End Select
            End If
        End If

        ' Each of the five rows is shown as a star pair only when both Form3.StellaAS(i) and
        ' StellaBS(i) differ from 100; Label21_Click sets both to 100 to clear a row. NumScambio
        ' is set first so that VisualizzaScambio recolours the label of this row.
        For i = 0 To 4
            ScambioIS = ""
            ScambioSI = ""
            NumScambio = i
            ' VB's And does not short-circuit, so both arrays are read for every i from 0 to 4 and
            ' each must hold at least five entries. A row with only one star set is treated as
            ' empty.
            If Form3.StellaAS(i) <> 100 And Form3.StellaBS(i) <> 100 Then
                StellaScambio = Form3.StellaAS(i)
                ' VisualizzaScambio reads StellaScambio and writes NomeStella, so each name is
                ' copied out before the next call. For example, codes 14 and 20 give "EPSILON
                ' LIBELLULA - ALPHA FARFALLA".
                VisualizzaScambio()
                ScambioIS = NomeStella
                StellaScambio = Form3.StellaBS(i)
                VisualizzaScambio()
                ScambioSI = NomeStella
                'LINGUA
                If Form3.Inglese = False Then
                    Select Case i
                        Case Is = 0
                            ' A stored row replaces the placeholder and ends with the row's gain
                            ' from Form3.GuadagnoCooper(i). A gain of 3 shows as "==> +3% per
                            ' Anno".
                            Label14.Text = ScambioIS + " - " + ScambioSI + " ==> +" + CStr(Form3.GuadagnoCooper(i)) + "% per Anno"
                        Case Is = 1
                            Label15.Text = ScambioIS + " - " + ScambioSI + " ==> +" + CStr(Form3.GuadagnoCooper(i)) + "% per Anno"
                        Case Is = 2
                            Label16.Text = ScambioIS + " - " + ScambioSI + " ==> +" + CStr(Form3.GuadagnoCooper(i)) + "% per Anno"
                        Case Is = 3
                            Label17.Text = ScambioIS + " - " + ScambioSI + " ==> +" + CStr(Form3.GuadagnoCooper(i)) + "% per Anno"
                        Case Is = 4
                            Label18.Text = ScambioIS + " - " + ScambioSI + " ==> +" + CStr(Form3.GuadagnoCooper(i)) + "% per Anno"
                    End Select
                Else
                    ' English row text, identical except for the word "Year".
                    Select Case i
                        Case Is = 0
                            Label14.Text = ScambioIS + " - " + ScambioSI + " ==> +" + CStr(Form3.GuadagnoCooper(i)) + "% per Year"
                        Case Is = 1
                            Label15.Text = ScambioIS + " - " + ScambioSI + " ==> +" + CStr(Form3.GuadagnoCooper(i)) + "% per Year"
                        Case Is = 2
                            Label16.Text = ScambioIS + " - " + ScambioSI + " ==> +" + CStr(Form3.GuadagnoCooper(i)) + "% per Year"
                        Case Is = 3
                            Label17.Text = ScambioIS + " - " + ScambioSI + " ==> +" + CStr(Form3.GuadagnoCooper(i)) + "% per Year"
                        Case Is = 4
                            Label18.Text = ScambioIS + " - " + ScambioSI + " ==> +" + CStr(Form3.GuadagnoCooper(i)) + "% per Year"
                    End Select
                End If
            End If
        Next
        ' Structure counts for research, happiness, extraction and storage, in the same order as
        ' the investment buttons Button2 to Button5.
        Label3.Text = CStr(Form3.nStruttureRicerca)
        Label4.Text = CStr(Form3.StFelicita)
        Label5.Text = CStr(Form3.StEstrazione)
        Label6.Text = CStr(Form3.StAccumulo)

        ' Form3.TotProgressi is recounted from scratch as the number of StoricoScoperte entries
        ' from 0 to 53 that differ from 100. With three discovered progresses and 51 empty slots
        ' it becomes 3. Resetting it to 0 first keeps repeated loads from adding up.
        Form3.TotProgressi = 0
        For i = 0 To 53
            If Form3.StoricoScoperte(i) <> 100 Then
                Form3.TotProgressi += 1
            End If
        Next
        'LINGUA
        If Form3.Inglese = False Then
            ' The spaces before the number only indent it under the two words of the label.
            Label13.Text = "PROGRESSI" + vbCrLf + "SCOPERTI" + vbCrLf + "     " + CStr(Form3.TotProgressi)
        Else
            Label13.Text = "PROGRESSES" + vbCrLf + "DISCOVERED" + vbCrLf + "      " + CStr(Form3.TotProgressi)
        End If
        ' With no research running, the panel shows culture's first option. Setting
        ' RadioButton1.Checked can raise RadioButton1_CheckedChanged, which does the same work.
        ' The lines below then set the same values again, which also covers the case where the
        ' radio was already checked and no event fires.
        If Form3.AvviaRicerca = False Then
            RadioButton1.Checked = True
            AreaTematica = 1
            Index = 0
            Label9.BackColor = Color.RoyalBlue

            'Opzione Cultura
            Form3.Progresso = Form3.OpzioniCultura(0)
            If Form3.Progresso <> 100 Then
                Label11.Text = "-------------------------------------------------------------------------------------" + vbCrLf + Form3.Galactopedia(Form3.Progresso) + vbCrLf + "-------------------------------------------------------------------------------------"
                OpzioneRicerca()
                If Form3.Inglese = False Then
                    Label10.Text = "Successo per tappa progresso: " + CStr(Form3.PercTappe(Form3.Progresso)) + "% - Tappe scoperte: " + CStr(Form3.nTappeScoperte) + "/" + CStr(Form3.TappeProgressi(Form3.Progresso))
                Else
                    Label10.Text = "Success for progress stage: " + CStr(Form3.PercTappe(Form3.Progresso)) + "% - Stages discovered: " + CStr(Form3.nTappeScoperte) + "/" + CStr(Form3.TappeProgressi(Form3.Progresso))
                End If
            Else
                'LINGUA
                If Form3.Inglese = False Then
                    Label9.Text = "NON CI SONO OPZIONI"
                    Label11.Text = "NESSUN PROGRESSO"
                Else
                    Label9.Text = "THERE ARE NO OPTIONS"
                    Label11.Text = "NO PROGRESS"
                End If
                Label10.Text = ""
            End If
        Else
            'Carica la ricerca
            Select Case AreaTematica
                Case 1
                    RadioButton1.Checked = True
                    ' If the running progress holds 100, the empty panel is shown in culture's
                    ' colour instead of a title.
                    If Form3.Progresso <> 100 Then
                        'Carica Cultura
                        Label11.Text = "-------------------------------------------------------------------------------------" + vbCrLf + Form3.Galactopedia(Form3.Progresso) + vbCrLf + "-------------------------------------------------------------------------------------"
                        Label9.BackColor = Color.RoyalBlue
                        OpzioneRicerca()
                        If Form3.Inglese = False Then
                            Label10.Text = "Successo per tappa progresso: " + CStr(Form3.PercTappe(Form3.Progresso)) + "% - Tappe scoperte: " + CStr(Form3.nTappeScoperte) + "/" + CStr(Form3.TappeProgressi(Form3.Progresso))
                        Else
                            Label10.Text = "Success for progress stage: " + CStr(Form3.PercTappe(Form3.Progresso)) + "% - Stages discovered: " + CStr(Form3.nTappeScoperte) + "/" + CStr(Form3.TappeProgressi(Form3.Progresso))
                        End If
                    Else
                        Label9.BackColor = Color.RoyalBlue
                        If Form3.Inglese = False Then
                            Label9.Text = "NON CI SONO OPZIONI"
                            Label11.Text = "NESSUN PROGRESSO"
                        Else
                            Label9.Text = "THERE ARE NO OPTIONS"
                            Label11.Text = "NO PROGRESS"
                        End If
                        Label10.Text = ""
                    End If
                Case 2
                    RadioButton2.Checked = True
                    ' Science branch of the reload, the same as culture's with SpringGreen.
                    If Form3.Progresso <> 100 Then
                        'Carica Scienza
                        Label11.Text = "-------------------------------------------------------------------------------------" + vbCrLf + Form3.Galactopedia(Form3.Progresso) + vbCrLf + "-------------------------------------------------------------------------------------"
                        Label9.BackColor = Color.SpringGreen
                        OpzioneRicerca()
                        If Form3.Inglese = False Then
                            Label10.Text = "Successo per tappa progresso: " + CStr(Form3.PercTappe(Form3.Progresso)) + "% - Tappe scoperte: " + CStr(Form3.nTappeScoperte) + "/" + CStr(Form3.TappeProgressi(Form3.Progresso))
                        Else
                            Label10.Text = "Success for progress stage: " + CStr(Form3.PercTappe(Form3.Progresso)) + "% - Stages discovered: " + CStr(Form3.nTappeScoperte) + "/" + CStr(Form3.TappeProgressi(Form3.Progresso))
                        End If
                    Else
                        Label9.BackColor = Color.SpringGreen
                        If Form3.Inglese = False Then
                            Label9.Text = "NON CI SONO OPZIONI"
                            Label11.Text = "NESSUN PROGRESSO"
                        Else
                            Label9.Text = "THERE ARE NO OPTIONS"
                            Label11.Text = "NO PROGRESS"
                        End If
                        Label10.Text = ""
                    End If
                Case 3
                    RadioButton3.Checked = True
                    ' Technology branch of the reload, with DarkOrange.
                    If Form3.Progresso <> 100 Then
                        'Carica Tecnologia
                        Label11.Text = "-------------------------------------------------------------------------------------" + vbCrLf + Form3.Galactopedia(Form3.Progresso) + vbCrLf + "-------------------------------------------------------------------------------------"
                        Label9.BackColor = Color.DarkOrange
                        OpzioneRicerca()
                        If Form3.Inglese = False Then
                            Label10.Text = "Successo per tappa progresso: " + CStr(Form3.PercTappe(Form3.Progresso)) + "% - Tappe scoperte: " + CStr(Form3.nTappeScoperte) + "/" + CStr(Form3.TappeProgressi(Form3.Progresso))
                        Else
                            Label10.Text = "Success for progress stage: " + CStr(Form3.PercTappe(Form3.Progresso)) + "% - Stages discovered: " + CStr(Form3.nTappeScoperte) + "/" + CStr(Form3.TappeProgressi(Form3.Progresso))
                        End If
                    Else
                        Label9.BackColor = Color.DarkOrange
                        'LINGUA
                        If Form3.Inglese = False Then
                            Label9.Text = "NON CI SONO OPZIONI"
                            Label11.Text = "NESSUN PROGRESSO"
                        Else
                            Label9.Text = "THERE ARE NO OPTIONS"
                            Label11.Text = "NO PROGRESS"
                        End If
                        Label10.Text = ""
                    End If
            End Select
        End If
        'Grafica tasto di avvio ricerca
        If Form3.AvviaRicerca = False Then
            'LINGUA
            If Form3.Inglese = False Then
                Button8.Text = "AVVIA RICERCA"
            Else
                Button8.Text = "START RESEARCH"
            End If
            Button8.BackColor = Color.Gold
            Form3.nTappeScoperte = 0
        Else
            'LINGUA
            If Form3.Inglese = False Then
                Button8.Text = "RICERCA IN CORSO   /ANNULLA"
            Else
                Button8.Text = "RESEARCH IN PROGRESS   /CANCEL"
            End If
            Button8.BackColor = Color.Coral
        End If
        ' Investment buttons mirror Form3.InvStru: indexes 0 to 3 map to Button2 to Button5, lime
        ' when selected and dark grey otherwise. These are the same colours the click handlers
        ' use, so reopening the form keeps the look.
        For i = 0 To 3
            If Form3.InvStru(i) = True Then
                Select Case i
                    Case 0
                        Button2.BackColor = Color.Lime

                    Case 1
                        Button3.BackColor = Color.Lime

                    Case 2
                        Button4.BackColor = Color.Lime

                    Case 3
                        Button5.BackColor = Color.Lime

                End Select
            Else
                Select Case i
                    Case 0
                        Button2.BackColor = Color.DarkGray

                    Case 1
                        Button3.BackColor = Color.DarkGray

                    Case 2
                        Button4.BackColor = Color.DarkGray

                    Case 3
                        Button5.BackColor = Color.DarkGray

                End Select

            End If
        Next
    End Sub

    ''' <summary>
    ''' Writes the title of progress Form3.Progresso into Label9 in the current language. The outer
    ''' Select picks the area from AreaTematica, and the inner one matches the number within that
    ''' area's range: 0 to 14 culture, 15 to 29 science, 30 to 53 technology. A number outside the
    ''' current area's range, or an AreaTematica outside 1 to 3, matches nothing and leaves Label9's
    ''' text as it was. Long titles are split in two with vbCrLf.
    ''' </summary>
    Private Sub OpzioneRicerca()
        'LINGUA
        If Form3.Inglese = False Then
            Select Case AreaTematica
                Case 1
                    'Cultura
                    Select Case Form3.Progresso
                        ' Culture titles, progress numbers 0 to 14.
                        Case Is = 0
                            'Poesia
                            Label9.Text = "POESIA"
                        Case Is = 1
                            'Arte
                            Label9.Text = "ARTE"
                        Case Is = 2
                            'Filosofia Antica
                            Label9.Text = "FILOSOFIA ANTICA"
                        Case Is = 3
                            'Storia Antica
                            Label9.Text = "STORIA ANTICA"
                        Case Is = 4
                            'Tradizioni
                            Label9.Text = "TRADIZIONI"
                        Case Is = 5
                            'Storia Moderna
                            Label9.Text = "STORIA MODERNA"
                        Case Is = 6
                            'Filosofia Moderna
                            Label9.Text = "FILOSOFIA MODERNA"
                        Case Is = 7
                            'Spiritualità
                            Label9.Text = "SPIRITUALITA'"
                        Case Is = 8
                            'Repubblica Planetaria
                            Label9.Text = "REPUBBLICA PLANETARIA"
                        Case Is = 9
                            'Lega delle Stelle
                            Label9.Text = "LEGA DELLE STELLE"
                        Case Is = 10
                            'Unione dei Gruppi Stellari
                            Label9.Text = "UNIONE DEI GRUPPI" + vbCrLf + "STELLARI"
                        Case Is = 11
                            'Federazione Galattica
                            Label9.Text = "FEDERAZIONE GALATTICA"
                        Case Is = 12
                            'Unificazione Culturale
                            Label9.Text = "UNIFICAZIONE CULTURALE"
                        Case Is = 13
                            'Diplomazia con i Popoli Galattici
                            Label9.Text = "DIPLOMAZIA" + vbCrLf + "CON I POPOLI GALATTICI"
                        Case Is = 14
                            'CULTURE GALATTICHE
                            Label9.Text = "CULTURE GALATTICHE"
                    End Select

                Case 2
                    'Scienza
                    Select Case Form3.Progresso
                        ' Science titles, progress numbers 15 to 29.
                        Case Is = 15
                            'Astronomia 1
                            Label9.Text = "ASTRONOMIA1"
                        Case Is = 16
                            'Astronomia 2
                            Label9.Text = "ASTRONOMIA2"
                        Case Is = 17
                            'Astronomia 3
                            Label9.Text = "ASTRONOMIA3"
                        Case Is = 18
                            'Astronomia 4
                            Label9.Text = "ASTRONOMIA4"
                        Case Is = 19
                            'Astronomia 5 e Fisica dello Spazio
                            Label9.Text = "ASTRONOMIA5" + vbCrLf + "E FISICA DELLO SPAZIO"
                        Case Is = 20
                            'Astronomia 6
                            Label9.Text = "ASTRONOMIA6"
                        Case Is = 21
                            'Astronomia 7
                            Label9.Text = "ASTRONOMIA7"
                        Case Is = 22
                            'Astronomia 8
                            Label9.Text = "ASTRONOMIA8"
                        Case Is = 23
                            'Ecologia 1
                            Label9.Text = "ECOLOGIA1"
                        Case Is = 24
                            'Ecologia 2
                            Label9.Text = "ECOLOGIA2"
                        Case Is = 25
                            'Ecologia 3 con Ingegneria Planetaria
                            Label9.Text = "ECOLOGIA3" + vbCrLf + "CON INGEGNERIA PLANETARIA"
                        Case Is = 26
                            'Economia 1
                            Label9.Text = "ECONOMIA1"
                        Case Is = 27
                            'Economia 2
                            Label9.Text = "ECONOMIA2"
                        Case Is = 28
                            'Fisica Avanzata
                            Label9.Text = "FISICA AVANZATA"
                        Case Is = 29
                            'Scienze per il Terraforming
                            Label9.Text = "SCIENZE" + vbCrLf + "PER IL TERRAFORMING"
                    End Select

                Case 3
                    'TECNOLOGIA
                    Select Case Form3.Progresso
                        ' Technology titles, progress numbers 30 to 53, the highest index the 0 to
                        ' 53 loops over StoricoScoperte reach.
                        Case Is = 30
                            'Propulsione al Plasma
                            Label9.Text = "PROPULSIONE AL PLASMA"
                        Case Is = 31
                            'Propulsione a Fusione Magnetica Avanzata
                            Label9.Text = "PROPULSIONE A FUSIONE" + vbCrLf + "MAGNETICA AVANZATA"
                        Case Is = 32
                            'Propulsione a Fusione Nucleare
                            Label9.Text = "PROPULSIONE A FUSIONE" + vbCrLf + "NUCLEARE"
                        Case Is = 33
                            'Tecnologia di produzione Antimateria a Basso Costo
                            Label9.Text = "TECNOLOGIA DI PRODUZIONE" + vbCrLf + "ANTIMATERIA A BASSO COSTO"
                        Case Is = 34
                            'Motore Spaziale Standard ad Antimateria
                            Label9.Text = "MOTORE SPAZIALE" + vbCrLf + "STANDARD AD ANTIMATERIA"
                        Case Is = 35
                            'MOTORE SPAZIALE Avanzato ad Antimateria
                            Label9.Text = "MOTORE SPAZIALE" + vbCrLf + "AVANZATO AD ANTIMATERIA"
                        Case Is = 36
                            'Motore Spaziale Standard a collettori d'Idrogeno
                            Label9.Text = "MOTORE SPAZIALE STANDARD" + vbCrLf + "A COLLETTORI D'IDROGENO"
                        Case Is = 37
                            'Motore Spaziale avanzato a collettori d'Idrogeno
                            Label9.Text = "MOTORE SPAZIALE AVANZATO" + vbCrLf + "A COLLETTORI D'IDROGENO"
                        Case Is = 38
                            'Comunicazioni FTL
                            Label9.Text = "COMUNICAZIONI FTL"
                        ' Number 39 is the progress that the exchange labels (Label14_Click to
                        ' Label18_Click) look for in StoricoScoperte before they allow an exchange
                        ' to be armed.
                        Case Is = 39
                            'Comunicazioni Interstellari
                            Label9.Text = "COMUNICAZIONI" + vbCrLf + "INTERSTELLARI"
                        Case Is = 40
                            'Comunicazioni Galattiche
                            Label9.Text = "COMUNICAZIONI GALATTICHE"
                        Case Is = 41
                            'Terraforming Pianeta Deserto Rosso
                            Label9.Text = "TERRAFORMING PIANETA" + vbCrLf + "DESERTO ROSSO"
                        Case Is = 42
                            'Terraforming Pianeta di Sabbia
                            Label9.Text = "TERRAFORMING PIANETA" + vbCrLf + "DI SABBIA"
                        Case Is = 43
                            'Terraforming Pianeta Roccia Grigia
                            Label9.Text = "TERRAFORMING PIANETA" + vbCrLf + "ROCCIA GRIGIA"
                        Case Is = 44
                            'Terraforming Pianeta Metallifero
                            Label9.Text = "TERRAFORMING PIANETA" + vbCrLf + "METALLIFERO"
                        Case Is = 45
                            'Terraforming Pianeta atmosfera Rosa
                            Label9.Text = "TERRAFORMING PIANETA" + vbCrLf + "ATMOSFERA ROSA"
                        Case Is = 46
                            'Terraforming Pianeta Mare Salato
                            Label9.Text = "TERRAFORMING PIANETA" + vbCrLf + "MARE SALATO"
                        Case Is = 47
                            'Terraforming Pianeta Roccia Gialla
                            Label9.Text = "TERRAFORMING PIANETA" + vbCrLf + "ROCCIA GIALLA"
                        Case Is = 48
                            'Terraforming Pianeta Roccia Viola
                            Label9.Text = "TERRAFORMING PIANETA" + vbCrLf + "ROCCIA VIOLA"
                        Case Is = 49
                            'Astronavi Diplomatiche
                            Label9.Text = "ASTRONAVI DIPLOMATICHE"
                        Case Is = 50
                            'Archeologia Spaziale
                            Label9.Text = "ARCHEOLOGIA SPAZIALE"
                        Case Is = 51
                            'Esplorazione Spaziale
                            Label9.Text = "ESPLORAZIONE SPAZIALE"
                        Case Is = 52
                            'Colonizzazione Spaziale
                            Label9.Text = "COLONIZZAZIONE SPAZIALE"
                        Case Is = 53
                            'Popolamento Spaziale
                            Label9.Text = "POPOLAMENTO SPAZIALE"
                    End Select
            End Select
        Else
            'Codice in inglese
            Select Case AreaTematica
                ' English branch with the same numbers and line splits as the Italian one above.
                ' Adding or renumbering a progress means changing both lists.
                Case 1
                    'Cultura
                    Select Case Form3.Progresso
                        Case Is = 0
                            'Poetry
                            Label9.Text = "POETRY"
                        Case Is = 1
                            'Art
                            Label9.Text = "ART"
                        Case Is = 2
                            'Ancient Philosophy
                            Label9.Text = "ANCIENT PHILOSOPHY"
                        Case Is = 3
                            'Ancient History
                            Label9.Text = "ANCIENT HISTORY"
                        Case Is = 4
                            'Traditions
                            Label9.Text = "TRADITIONS"
                        Case Is = 5
                            'Modern History
                            Label9.Text = "MODERN HISTORY"
                        Case Is = 6
                            'Modern Philosophy
                            Label9.Text = "MODERN PHILOSOPHY"
                        Case Is = 7
                            'Spirituality
                            Label9.Text = "SPIRITUALITY"
                        Case Is = 8
                            'Planetary Republic
                            Label9.Text = "PLANETARY REPUBLIC"
                        Case Is = 9
                            'League of the Stars
                            Label9.Text = "LEAGUE OF THE STARS"
                        Case Is = 10
                            'Union of the Star Groups
                            Label9.Text = "UNION OF THE STAR" + vbCrLf + "GROUPS"
                        Case Is = 11
                            'Galactic Federation
                            Label9.Text = "GALACTIC FEDERATION"
                        Case Is = 12
                            'Cultural Unification
                            Label9.Text = "CULTURAL UNIFICATION"
                        Case Is = 13
                            'Diplomacy with the Galactic Peoples
                            Label9.Text = "DIPLOMACY" + vbCrLf + "WITH THE GALACTIC PEOPLES"
                        Case Is = 14
                            'Galactic Cultures
                            Label9.Text = "GALACTIC CULTURES"
                    End Select
                Case 2
                    'Science
                    Select Case Form3.Progresso
                        Case Is = 15
                            'Astronomy 1
                            Label9.Text = "ASTRONOMY1"
                        Case Is = 16
                            'Astronomy 2
                            Label9.Text = "ASTRONOMY2"
                        Case Is = 17
                            'Astronomy 3
                            Label9.Text = "ASTRONOMY3"
                        Case Is = 18
                            'Astronomy 4
                            Label9.Text = "ASTRONOMY4"
                        Case Is = 19
                            'Astronomy 5 and Space Phisics
                            Label9.Text = "ASTRONOMY5" + vbCrLf + "AND SPACE PHISICS"
                        Case Is = 20
                            'Astronomy 6
                            Label9.Text = "ASTRONOMY6"
                        Case Is = 21
                            'Astronomy 7
                            Label9.Text = "ASTRONOMY7"
                        Case Is = 22
                            'Astronomy 8
                            Label9.Text = "ASTRONOMY8"
                        Case Is = 23
                            'Ecology 1
                            Label9.Text = "ECOLOGY1"
                        Case Is = 24
                            'Ecology 2
                            Label9.Text = "ECOLOGY2"
                        Case Is = 25
                            'Ecology 3 with Planetary Engineering
                            Label9.Text = "ECOLOGY3" + vbCrLf + "WITH PLANETARY ENGINEERING"
                        Case Is = 26
                            'Economy 1
                            Label9.Text = "ECONOMY1"
                        Case Is = 27
                            'Economy 2
                            Label9.Text = "ECONOMY2"
                        Case Is = 28
                            'Advanced Phisics
                            Label9.Text = "ADVANCED PHISICS"
                        Case Is = 29
                            'Science For Terraforming
                            Label9.Text = "SCIENCE" + vbCrLf + "FOR TERRAFORMING"
                    End Select
                Case 3
                    'TECHNOLOGY
                    Select Case Form3.Progresso
                        Case Is = 30
                            'Plasma Propulsion
                            Label9.Text = "PLASMA PROPULSION"
                        Case Is = 31
                            'Advanced Magnetic Fusion Propulsion
                            Label9.Text = "ADVANCED MAGNETIC" + vbCrLf + "FUSION PROPULSION"
                        Case Is = 32
                            'Nuclear Fusion Propulsion
                            Label9.Text = "NUCLEAR FUSION" + vbCrLf + "PROPULSION"
                        Case Is = 33
                            'Technology for Low Cost Antimatter Production
                            Label9.Text = "TECHNOLOGY FOR LOW COST" + vbCrLf + "ANTIMATTER PRODUCTION"
                        Case Is = 34
                            'Antimatter Standard Space Engine
                            Label9.Text = "ANTIMATTER STANDARD" + vbCrLf + "SPACE ENGINE"
                        Case Is = 35
                            'Antimatter Advanced Space Engine
                            Label9.Text = "ANTIMATTER ADVANCED" + vbCrLf + "SPACE ENGINE"
                        Case Is = 36
                            'Hydrogen Collectors Standard Space Engine
                            Label9.Text = "HYDROGEN COLLECTORS" + vbCrLf + "STANDARD SPACE ENGINE"
                        Case Is = 37
                            'Hydrogen Collectors Advanced Space Engine
                            Label9.Text = "HYDROGEN COLLECTORS" + vbCrLf + "ADVANCED SPACE ENGINE"
                        Case Is = 38
                            'FTL Communications
                            Label9.Text = "FTL COMMUNICATIONS"
                        Case Is = 39
                            'Interstellar Communications
                            Label9.Text = "INTERSTELLAR" + vbCrLf + "COMMUNICATIONS"
                        Case Is = 40
                            'Galactic Communications
                            Label9.Text = "GALACTIC COMMUNICATIONS"
                        Case Is = 41
                            'Terraforming Red Desert Planet
                            Label9.Text = "TERRAFORMING RED" + vbCrLf + "DESERT PLANET"
                        Case Is = 42
                            'Terraforming Sand Planet
                            Label9.Text = "TERRAFORMING SAND" + vbCrLf + "PLANET"
                        Case Is = 43
                            'Terraforming Grey Rock Planet
                            Label9.Text = "TERRAFORMING GREY" + vbCrLf + "ROCK PLANET"
                        Case Is = 44
                            'Terraforming Metal Rock Planet
                            Label9.Text = "TERRAFORMING METAL" + vbCrLf + "ROCK PLANET"
                        Case Is = 45
                            'Terraforming Rose Atmosphere Planet
                            Label9.Text = "TERRAFORMING ROSE" + vbCrLf + "ATMOSPHERE PLANET"
                        Case Is = 46
                            'Terraforming Salty Sea Planet
                            Label9.Text = "TERRAFORMING SALTY" + vbCrLf + "SEA PLANET"
                        Case Is = 47
                            'Terraforming Yellow Rock Planet
                            Label9.Text = "TERRAFORMING YELLOW" + vbCrLf + "ROCK PLANET"
                        Case Is = 48
                            'Terraforming Purple Rock Planet
                            Label9.Text = "TERRAFORMING PURPLE" + vbCrLf + "ROCK PLANET"
                        Case Is = 49
                            'Diplomatic Spaceships
                            Label9.Text = "DIPLOMATIC SPACESHIPS"
                        Case Is = 50
                            'Space Archaeology
                            Label9.Text = "SPACE ARCHAEOLOGY"
                        Case Is = 51
                            'Space Exploration
                            Label9.Text = "SPACE EXPLORATION"
                        Case Is = 52
                            'Space Colonization
                            Label9.Text = "SPACE COLONIZATION"
                        Case Is = 53
                            'Space Populating
                            Label9.Text = "SPACE POPULATING"
                    End Select
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Back button. It works only while no research runs and stops at Index 0 without wrapping. It
    ''' does not test for 100, because Button7 moves Index up only from a slot that held an option.
    ''' It also leaves Label9's colour as it is.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        'Tasto Indietro
        If Form3.AvviaRicerca = False Then
            ' At Index 0 a back press is ignored, so Index never goes negative.
            If Index >= 1 Then
                Index -= 1
                Select Case AreaTematica
                    Case Is = 1
                        ' The option at the new Index becomes Form3.Progresso, so Button8 would
                        ' start this progress next.
                        Form3.Progresso = Form3.OpzioniCultura(Index)
                        Label11.Text = "-------------------------------------------------------------------------------------" + vbCrLf + Form3.Galactopedia(Form3.Progresso) + vbCrLf + "-------------------------------------------------------------------------------------"
                        OpzioneRicerca()
                        If Form3.Inglese = False Then
                            Label10.Text = "Successo per tappa progresso: " + CStr(Form3.PercTappe(Form3.Progresso)) + "% - Tappe scoperte: " + CStr(Form3.nTappeScoperte) + "/" + CStr(Form3.TappeProgressi(Form3.Progresso))
                        Else
                            Label10.Text = "Success for progress stage: " + CStr(Form3.PercTappe(Form3.Progresso)) + "% - Stages discovered: " + CStr(Form3.nTappeScoperte) + "/" + CStr(Form3.TappeProgressi(Form3.Progresso))
                        End If
                    Case Is = 2
                        Form3.Progresso = Form3.OpzioniScienza(Index)
                        Label11.Text = "-------------------------------------------------------------------------------------" + vbCrLf + Form3.Galactopedia(Form3.Progresso) + vbCrLf + "-------------------------------------------------------------------------------------"
                        OpzioneRicerca()
                        If Form3.Inglese = False Then
                            Label10.Text = "Successo per tappa progresso: " + CStr(Form3.PercTappe(Form3.Progresso)) + "% - Tappe scoperte: " + CStr(Form3.nTappeScoperte) + "/" + CStr(Form3.TappeProgressi(Form3.Progresso))
                        Else
                            Label10.Text = "Success for progress stage: " + CStr(Form3.PercTappe(Form3.Progresso)) + "% - Stages discovered: " + CStr(Form3.nTappeScoperte) + "/" + CStr(Form3.TappeProgressi(Form3.Progresso))
                        End If
                    Case Is = 3
                        Form3.Progresso = Form3.OpzioniTecnologia(Index)
                        Label11.Text = "-------------------------------------------------------------------------------------" + vbCrLf + Form3.Galactopedia(Form3.Progresso) + vbCrLf + "-------------------------------------------------------------------------------------"
                        OpzioneRicerca()
                        If Form3.Inglese = False Then
                            Label10.Text = "Successo per tappa progresso: " + CStr(Form3.PercTappe(Form3.Progresso)) + "% - Tappe scoperte: " + CStr(Form3.nTappeScoperte) + "/" + CStr(Form3.TappeProgressi(Form3.Progresso))
                        Else
                            Label10.Text = "Success for progress stage: " + CStr(Form3.PercTappe(Form3.Progresso)) + "% - Stages discovered: " + CStr(Form3.nTappeScoperte) + "/" + CStr(Form3.TappeProgressi(Form3.Progresso))
                        End If
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Forward button, active only while no research runs. Index advances while the current slot
    ''' holds an option and Index is within the area's cap; otherwise it wraps to 0. The slot
    ''' reached is then shown, or the empty panel if it holds 100.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        'Tasto Avanti
        If Form3.AvviaRicerca = False Then
            Select Case AreaTematica
                Case Is = 1
                    ' Trace with options in slots 0 and 1 and 100 in slot 2: from Index 1 a press
                    ' moves to 2 and shows the empty panel. The next press finds slot 2 empty,
                    ' resets Index to 0 and shows slot 0. Index can reach 14, so OpzioniCultura
                    ' needs at least 15 slots.
                    If Index <= 13 And Form3.OpzioniCultura(Index) <> 100 Then
                        Index += 1
                    Else
                        Index = 0
                    End If
                    ' Reaching an empty slot shows the "no options" text, which also blocks
                    ' Button8 until the player moves on.
                    If Form3.OpzioniCultura(Index) <> 100 Then
                        Form3.Progresso = Form3.OpzioniCultura(Index)
                        Label11.Text = "-------------------------------------------------------------------------------------" + vbCrLf + Form3.Galactopedia(Form3.Progresso) + vbCrLf + "-------------------------------------------------------------------------------------"
                        OpzioneRicerca()
                        If Form3.Inglese = False Then
                            Label10.Text = "Successo per tappa progresso: " + CStr(Form3.PercTappe(Form3.Progresso)) + "% - Tappe scoperte: " + CStr(Form3.nTappeScoperte) + "/" + CStr(Form3.TappeProgressi(Form3.Progresso))
                        Else
                            Label10.Text = "Success for progress stage: " + CStr(Form3.PercTappe(Form3.Progresso)) + "% - Stages discovered: " + CStr(Form3.nTappeScoperte) + "/" + CStr(Form3.TappeProgressi(Form3.Progresso))
                        End If
                    Else
                        Label9.BackColor = Color.RoyalBlue
                        If Form3.Inglese = False Then
                            Label9.Text = "NON CI SONO OPZIONI"
                            Label11.Text = "NESSUN PROGRESSO"
                        Else
                            Label9.Text = "THERE ARE NO OPTIONS"
                            Label11.Text = "NO PROGRESS"
                        End If
                        Label10.Text = ""
                    End If
                Case Is = 2
                    ' Inside this Case the AreaTematica = 2 test is always True, so only the cap
                    ' of 13 and the slot value decide. OpzioniScienza needs at least 15 slots.
                    If Index <= 13 And AreaTematica = 2 And Form3.OpzioniScienza(Index) <> 100 Then
                        Index += 1
                    Else
                        Index = 0
                    End If
                    If Form3.OpzioniScienza(Index) <> 100 Then
                        Form3.Progresso = Form3.OpzioniScienza(Index)
                        Label11.Text = "-------------------------------------------------------------------------------------" + vbCrLf + Form3.Galactopedia(Form3.Progresso) + vbCrLf + "-------------------------------------------------------------------------------------"
                        OpzioneRicerca()
                        If Form3.Inglese = False Then
                            Label10.Text = "Successo per tappa progresso: " + CStr(Form3.PercTappe(Form3.Progresso)) + "% - Tappe scoperte: " + CStr(Form3.nTappeScoperte) + "/" + CStr(Form3.TappeProgressi(Form3.Progresso))
                        Else
                            Label10.Text = "Success for progress stage: " + CStr(Form3.PercTappe(Form3.Progresso)) + "% - Stages discovered: " + CStr(Form3.nTappeScoperte) + "/" + CStr(Form3.TappeProgressi(Form3.Progresso))
                        End If
                    Else
                        Label9.BackColor = Color.SpringGreen
                        If Form3.Inglese = False Then
                            Label9.Text = "NON CI SONO OPZIONI"
                            Label11.Text = "NESSUN PROGRESSO"
                        Else
                            Label9.Text = "THERE ARE NO OPTIONS"
                            Label11.Text = "NO PROGRESS"
                        End If
                        Label10.Text = ""
                    End If
                Case Is = 3
                    ' Technology's cap is 22, so Index can reach 23 and OpzioniTecnologia needs at
                    ' least 24 slots.
                    If Index <= 22 And AreaTematica = 3 And Form3.OpzioniTecnologia(Index) <> 100 Then
                        Index += 1
                    Else
                        Index = 0
                    End If
                    If Form3.OpzioniTecnologia(Index) <> 100 Then
                        Form3.Progresso = Form3.OpzioniTecnologia(Index)
                        Label11.Text = "-------------------------------------------------------------------------------------" + vbCrLf + Form3.Galactopedia(Form3.Progresso) + vbCrLf + "-------------------------------------------------------------------------------------"
                        OpzioneRicerca()
                        If Form3.Inglese = False Then
                            Label10.Text = "Successo per tappa progresso: " + CStr(Form3.PercTappe(Form3.Progresso)) + "% - Tappe scoperte: " + CStr(Form3.nTappeScoperte) + "/" + CStr(Form3.TappeProgressi(Form3.Progresso))
                        Else
                            Label10.Text = "Success for progress stage: " + CStr(Form3.PercTappe(Form3.Progresso)) + "% - Stages discovered: " + CStr(Form3.nTappeScoperte) + "/" + CStr(Form3.TappeProgressi(Form3.Progresso))
                        End If
                    Else
                        Label9.BackColor = Color.DarkOrange
                        If Form3.Inglese = False Then
                            Label9.Text = "NON CI SONO OPZIONI"
                            Label11.Text = "NESSUN PROGRESSO"
                        Else
                            Label9.Text = "THERE ARE NO OPTIONS"
                            Label11.Text = "NO PROGRESS"
                        End If
                        Label10.Text = ""
                    End If
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Start and cancel toggle for research on Form3.Progresso. It refuses silently when that
    ''' progress is already listed in StoricoScoperte or when Label9 shows the "no options" text.
    ''' Otherwise it flips Form3.AvviaRicerca; a cancel also zeroes nTappeScoperte and redraws
    ''' Label10.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        'Avvio Ricerca
        Dim i As Integer

        'Controllo progesso già scoperto
        For i = 0 To 53
            ' A match means the progress was already discovered. Because empty slots hold 100, a
            ' Progresso of 100 also matches any empty slot and is refused here.
            If Form3.StoricoScoperte(i) = Form3.Progresso Then
                Exit Sub
            End If
        Next

        'Lingua
        If Form3.Inglese = False Then
            'No Opzioni
            If Label9.Text = "NON CI SONO OPZIONI" Then
                Exit Sub
            End If
        Else
            'No Opzioni Lingua inglese
            If Label9.Text = "THERE ARE NO OPTIONS" Then
                Exit Sub
            End If
        End If

        'Avvio ricerca
        If Form3.AvviaRicerca = False Then
            ' Starting only sets the flag and the button's look. The radio handlers, Button6 and
            ' Button7 read Form3.AvviaRicerca to lock the area and the option while it is True.
            Form3.AvviaRicerca = True
            'LINGUA
            If Form3.Inglese = False Then
                Button8.Text = "RICERCA IN CORSO   /ANNULLA"
            Else
                Button8.Text = "RESEARCH IN PROGRESS   /CANCEL"
            End If
            Button8.BackColor = Color.Coral
        Else
            'Annulla ricerca
            Form3.AvviaRicerca = False
            'LINGUA
            If Form3.Inglese = False Then
                Button8.Text = "AVVIA RICERCA"
            Else
                Button8.Text = "START RESEARCH"
            End If
            Button8.BackColor = Color.Gold
            Form3.nTappeScoperte = 0
            'LINGUA
            If Form3.Inglese = False Then
                ' Label10 is redrawn right away so it shows 0 stages found for the same progress.
                Label10.Text = "Successo per tappa progresso: " + CStr(Form3.PercTappe(Form3.Progresso)) + "% - Tappe scoperte: " + CStr(Form3.nTappeScoperte) + "/" + CStr(Form3.TappeProgressi(Form3.Progresso))
            Else
                Label10.Text = "Success for progress stage: " + CStr(Form3.PercTappe(Form3.Progresso)) + "% - Stages discovered: " + CStr(Form3.nTappeScoperte) + "/" + CStr(Form3.TappeProgressi(Form3.Progresso))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Toggles the research-structure investment, InvStru(0), and its button colour. Form3.StruCnt
    ''' goes up on select and down on deselect, so it stays equal to the number of selected types as
    ''' long as it matched before. Every toggle clears Form3.TurnoAvanzato, and CreaInvestimenti
    ''' then rebuilds PercInvest from the new flags.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        'Investimenti (1°)
        Form3.TurnoAvanzato = False
        If Form3.InvStru(0) = False Then
            Form3.InvStru(0) = True
            Button2.BackColor = Color.Lime
            Form3.StruCnt += 1
        Else
            Form3.InvStru(0) = False
            Button2.BackColor = Color.DarkGray
            Form3.StruCnt -= 1
        End If
        CreaInvestimenti()
    End Sub

    ''' <summary>
    ''' Same toggle for happiness structures, InvStru(1), whose costs come from CostoStruF.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        'Investimenti (2°)
        Form3.TurnoAvanzato = False
        If Form3.InvStru(1) = False Then
            Form3.InvStru(1) = True
            Button3.BackColor = Color.Lime
            Form3.StruCnt += 1
        Else
            Form3.InvStru(1) = False
            Button3.BackColor = Color.DarkGray
            Form3.StruCnt -= 1
        End If
        CreaInvestimenti()
    End Sub

    ''' <summary>
    ''' Same toggle for extraction structures, InvStru(2), whose costs come from CostoStruE.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        'Investimenti (3°)
        Form3.TurnoAvanzato = False
        If Form3.InvStru(2) = False Then
            Form3.InvStru(2) = True
            Button4.BackColor = Color.Lime
            Form3.StruCnt += 1
        Else
            Form3.InvStru(2) = False
            Button4.BackColor = Color.DarkGray
            Form3.StruCnt -= 1
        End If
        CreaInvestimenti()
    End Sub

    ''' <summary>
    ''' Same toggle for storage structures, InvStru(3), whose costs come from CostoStruA.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        'Investimenti (4°)
        Form3.TurnoAvanzato = False
        If Form3.InvStru(3) = False Then
            Form3.InvStru(3) = True
            Button5.BackColor = Color.Lime
            Form3.StruCnt += 1
        Else
            Form3.InvStru(3) = False
            Button5.BackColor = Color.DarkGray
            Form3.StruCnt -= 1
        End If
        CreaInvestimenti()
    End Sub

    ''' <summary>
    ''' Rebuilds Form3.PercInvest(0..3) as the element-wise sum of the cost arrays of every selected
    ''' structure type: CostoStruR, CostoStruF, CostoStruE and CostoStruA for InvStru 0 to 3. With
    ''' InvStru(0) and InvStru(2) on, PercInvest(k) = CostoStruR(k) + CostoStruE(k) for each k from
    ''' 0 to 3.
    ''' </summary>
    Private Sub CreaInvestimenti()
        Dim i As Integer

        'Carica investimenti
        For i = 0 To 3
            ' Zeroing first keeps earlier selections from adding up, since the sums below use +=.
            Form3.PercInvest(i) = 0
        Next
        ' StruCnt outside 1 to 4, including 0 when nothing is selected, leaves all four entries at
        ' zero. The sums themselves depend only on the InvStru flags, so StruCnt only decides
        ' whether they run.
        Select Case Form3.StruCnt
            Case 1 To 4
                If Form3.InvStru(0) = True Then
                    'SRSF
                    For i = 0 To 3
                        Form3.PercInvest(i) += Form3.CostoStruR(i)
                    Next
                End If
                If Form3.InvStru(1) = True Then
                    'SFSF
                    For i = 0 To 3
                        Form3.PercInvest(i) += Form3.CostoStruF(i)
                    Next
                End If
                If Form3.InvStru(2) = True Then
                    'SESF
                    For i = 0 To 3
                        Form3.PercInvest(i) += Form3.CostoStruE(i)
                    Next
                End If
                If Form3.InvStru(3) = True Then
                    'SASF
                    For i = 0 To 3
                        Form3.PercInvest(i) += Form3.CostoStruA(i)
                    Next
                End If
            Case Else
                'No struttura
                For i = 0 To 3
                    Form3.PercInvest(i) = 0
                Next
        End Select
    End Sub

    ''' <summary>
    ''' Arms exchange row 0. If no exchange is armed and progress 39 is in StoricoScoperte, it shows
    ''' the choose-a-star prompt, sets Form3.AttivaScambioIS and IndiceScambio to 0, and puts the
    ''' reminder in Label14. It records no star itself. If an exchange is already armed, the click
    ''' only clears RichiestaInfoSC.
    ''' </summary>
    Private Sub Label14_Click(sender As Object, e As EventArgs) Handles Label14.Click
        'Scambio Culturale numero 1
        Dim i As Integer

        ' RichiestaInfoSC is cleared on every click; Label19_Click sets it to True before it shows
        ' the exchange help.
        Form3.RichiestaInfoSC = False
        If Form3.AttivaScambioIS = False Then
            ' The loop leaves at the first match. If none of the 54 slots holds 39, it falls
            ' through to the "impossible" message and nothing is armed.
            For i = 0 To 53
                If Form3.StoricoScoperte(i) = 39 Then
                    'LINGUA
                    If Form3.Inglese = False Then
                        MessageBox.Show("SCEGLI COL MOUSE UNA STELLA DELLA TUA CULTURA" + vbCrLf + "CHE HA UNA BASE DI RICERCA CON I NUMERI RELATIVI" + vbCrLf + "AI PROGRESSI GIA' SCOPERTI...")
                    Else
                        MessageBox.Show("CHOOSE WITH THE MOUSE A STAR OF YOUR CULTURE" + vbCrLf + "THAT HAS A RESEARCH BASIS USING NUMBERS RELATIVE" + vbCrLf + "TO THE PROGRESSES ALREADY DISCOVERED...")
                    End If
                    ' Only one exchange can be armed at a time; while this flag is True, clicks on
                    ' any of the five rows arm nothing.
                    Form3.AttivaScambioIS = True
                    Form3.IndiceScambio = 0
                    'Modifica la scritta come reminder situazione interattiva
                    If Form3.Inglese = False Then
                        Label14.Text = "Inserisci le due stelle dello scambio..."
                    Else
                        Label14.Text = "Insert the two stars of the exchange..."
                    End If
                    Label14.ForeColor = Color.White
                    Exit Sub
                End If
            Next
            'Esce poichè non trova gli elementi
            'LINGUA
            If Form3.Inglese = False Then
                MessageBox.Show("SCAMBIO CULTURALE INTERSTELLARE IMPOSSIBILE PERCHE'" + vbCrLf + "NON HAI ANCORA SCOPERTO COMUNICAZIONI INTERSTELLARI.")
            Else
                MessageBox.Show("INTERSTELLAR CULTURAL EXCHANGE IMPOSSIBLE BECAUSE" + vbCrLf + "YOU HAVEN'T DISCOVERED INTERSTELLAR COMMUNICATIONS YET.")
            End If
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Row 1 version of Label14_Click, using IndiceScambio 1 and Label15.
    ''' </summary>
    Private Sub Label15_Click(sender As Object, e As EventArgs) Handles Label15.Click
        'Scambio Culturale numero 2
        Dim i As Integer

        Form3.RichiestaInfoSC = False
        If Form3.AttivaScambioIS = False Then
            For i = 0 To 53
                If Form3.StoricoScoperte(i) = 39 Then
                    'LINGUA
                    If Form3.Inglese = False Then
                        MessageBox.Show("SCEGLI COL MOUSE UNA STELLA DELLA TUA CULTURA" + vbCrLf + "CHE HA UNA BASE DI RICERCA CON I NUMERI RELATIVI" + vbCrLf + "AI PROGRESSI GIA' SCOPERTI...")
                    Else
                        MessageBox.Show("CHOOSE WITH THE MOUSE A STAR OF YOUR CULTURE" + vbCrLf + "THAT HAS A RESEARCH BASIS USING NUMBERS RELATIVE" + vbCrLf + "TO THE PROGRESSES ALREADY DISCOVERED...")
                    End If
                    Form3.AttivaScambioIS = True
                    Form3.IndiceScambio = 1
                    'Modifica la scritta come reminder situazione interattiva
                    'LINGUA
                    If Form3.Inglese = False Then
                        Label15.Text = "Inserisci le due stelle dello scambio..."
                    Else
                        Label15.Text = "Insert the two stars of the exchange..."
                    End If
                    Label15.ForeColor = Color.White
                    Exit Sub
                End If
            Next
            'Esce poichè non trova gli elementi
            'LINGUA
            If Form3.Inglese = False Then
                MessageBox.Show("SCAMBIO CULTURALE INTERSTELLARE IMPOSSIBILE PERCHE'" + vbCrLf + "NON HAI ANCORA SCOPERTO COMUNICAZIONI INTERSTELLARI.")
            Else
                MessageBox.Show("INTERSTELLAR CULTURAL EXCHANGE IMPOSSIBLE BECAUSE" + vbCrLf + "YOU HAVEN'T DISCOVERED INTERSTELLAR COMMUNICATIONS YET.")
            End If
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Row 2 version of Label14_Click, using IndiceScambio 2 and Label16.
    ''' </summary>
    Private Sub Label16_Click(sender As Object, e As EventArgs) Handles Label16.Click
        'Scambio Culturale numero 3
        Dim i As Integer

        Form3.RichiestaInfoSC = False
        If Form3.AttivaScambioIS = False Then
            For i = 0 To 53
                If Form3.StoricoScoperte(i) = 39 Then
                    'LINGUA
                    If Form3.Inglese = False Then
                        MessageBox.Show("SCEGLI COL MOUSE UNA STELLA DELLA TUA CULTURA" + vbCrLf + "CHE HA UNA BASE DI RICERCA CON I NUMERI RELATIVI" + vbCrLf + "AI PROGRESSI GIA' SCOPERTI...")
                    Else
                        MessageBox.Show("CHOOSE WITH THE MOUSE A STAR OF YOUR CULTURE" + vbCrLf + "THAT HAS A RESEARCH BASIS USING NUMBERS RELATIVE" + vbCrLf + "TO THE PROGRESSES ALREADY DISCOVERED...")
                    End If
                    Form3.AttivaScambioIS = True
                    Form3.IndiceScambio = 2
                    'Modifica la scritta come reminder situazione interattiva
                    If Form3.Inglese = False Then
                        Label16.Text = "Inserisci le due stelle dello scambio..."
                    Else
                        Label16.Text = "Insert the two stars of the exchange..."
                    End If
                    Label16.ForeColor = Color.White
                    Exit Sub
                End If
            Next
            'Esce poichè non trova gli elementi
            'LINGUA
            If Form3.Inglese = False Then
                MessageBox.Show("SCAMBIO CULTURALE INTERSTELLARE IMPOSSIBILE PERCHE'" + vbCrLf + "NON HAI ANCORA SCOPERTO COMUNICAZIONI INTERSTELLARI.")
            Else
                MessageBox.Show("INTERSTELLAR CULTURAL EXCHANGE IMPOSSIBLE BECAUSE" + vbCrLf + "YOU HAVEN'T DISCOVERED INTERSTELLAR COMMUNICATIONS YET.")
            End If
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Row 3 version of Label14_Click, using IndiceScambio 3 and Label17.
    ''' </summary>
    Private Sub Label17_Click(sender As Object, e As EventArgs) Handles Label17.Click
        'Scambio Culturale numero 4
        Dim i As Integer

        Form3.RichiestaInfoSC = False
        If Form3.AttivaScambioIS = False Then
            For i = 0 To 53
                If Form3.StoricoScoperte(i) = 39 Then
                    'LINGUA
                    If Form3.Inglese = False Then
                        MessageBox.Show("SCEGLI COL MOUSE UNA STELLA DELLA TUA CULTURA" + vbCrLf + "CHE HA UNA BASE DI RICERCA CON I NUMERI RELATIVI" + vbCrLf + "AI PROGRESSI GIA' SCOPERTI...")
                    Else
                        MessageBox.Show("CHOOSE WITH THE MOUSE A STAR OF YOUR CULTURE" + vbCrLf + "THAT HAS A RESEARCH BASIS USING NUMBERS RELATIVE" + vbCrLf + "TO THE PROGRESSES ALREADY DISCOVERED...")
                    End If
                    Form3.AttivaScambioIS = True
                    Form3.IndiceScambio = 3
                    'Modifica la scritta come reminder situazione interattiva
                    If Form3.Inglese = False Then
                        Label17.Text = "Inserisci le due stelle dello scambio..."
                    Else
                        Label17.Text = "Insert the two stars of the exchange..."
                    End If
                    Label17.ForeColor = Color.White
                    Exit Sub
                End If
            Next
            'Esce poichè non trova gli elementi
            'LINGUA
            If Form3.Inglese = False Then
                MessageBox.Show("SCAMBIO CULTURALE INTERSTELLARE IMPOSSIBILE PERCHE'" + vbCrLf + "NON HAI ANCORA SCOPERTO COMUNICAZIONI INTERSTELLARI.")
            Else
                MessageBox.Show("INTERSTELLAR CULTURAL EXCHANGE IMPOSSIBLE BECAUSE" + vbCrLf + "YOU HAVEN'T DISCOVERED INTERSTELLAR COMMUNICATIONS YET.")
            End If
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Row 4 version of Label14_Click, using IndiceScambio 4 and Label18.
    ''' </summary>
    Private Sub Label18_Click(sender As Object, e As EventArgs) Handles Label18.Click
        'Scambio Culturale numero 5
        Dim i As Integer

        Form3.RichiestaInfoSC = False
        If Form3.AttivaScambioIS = False Then
            For i = 0 To 53
                If Form3.StoricoScoperte(i) = 39 Then
                    'LINGUA
                    If Form3.Inglese = False Then
                        MessageBox.Show("SCEGLI COL MOUSE UNA STELLA DELLA TUA CULTURA" + vbCrLf + "CHE HA UNA BASE DI RICERCA CON I NUMERI RELATIVI" + vbCrLf + "AI PROGRESSI GIA' SCOPERTI...")
                    Else
                        MessageBox.Show("CHOOSE WITH THE MOUSE A STAR OF YOUR CULTURE" + vbCrLf + "THAT HAS A RESEARCH BASIS USING NUMBERS RELATIVE" + vbCrLf + "TO THE PROGRESSES ALREADY DISCOVERED...")
                    End If
                    Form3.AttivaScambioIS = True
                    Form3.IndiceScambio = 4
                    'Modifica la scritta come reminder situazione interattiva
                    If Form3.Inglese = False Then
                        Label18.Text = "Inserisci le due stelle dello scambio..."
                    Else
                        Label18.Text = "Insert the two stars of the exchange..."
                    End If
                    Label18.ForeColor = Color.White
                    Exit Sub
                End If
            Next
            'Esce poichè non trova gli elementi
            If Form3.Inglese = False Then
                MessageBox.Show("SCAMBIO CULTURALE INTERSTELLARE IMPOSSIBILE PERCHE'" + vbCrLf + "NON HAI ANCORA SCOPERTO COMUNICAZIONI INTERSTELLARI.")
            Else
                MessageBox.Show("INTERSTELLAR CULTURAL EXCHANGE IMPOSSIBLE BECAUSE" + vbCrLf + "YOU HAVEN'T DISCOVERED INTERSTELLAR COMMUNICATIONS YET.")
            End If
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Turns the star code in StellaScambio into NomeStella (area word, a space, then group word)
    ''' and colours the label of row NumScambio. The colour comes from Form3.GsColore at row
    ''' Form3.StellaCult(NumScambio), column 1, so it depends on the exchange row and not on
    ''' StellaScambio; both calls for one row give that label the same colour.
    ''' </summary>
    Private Sub VisualizzaScambio()

        ' NomeArea and NomeGruppo start empty, so a code that matches no case leaves that word
        ' blank instead of carrying over an old value.
        Dim NumGruppo, AreaStella, colore As Integer
        Dim NomeArea As String = ""
        NomeStella = ""
        Dim NomeGruppo As String
        NomeGruppo = ""
        ' The code is NumGruppo * 5 + AreaStella. For example, 37 gives NumGruppo 7 and AreaStella
        ' 2, so the name is "GAMMA CONO". The 16 names cover codes 0..79; a higher code leaves the
        ' second word empty.
        NumGruppo = CInt(Math.Floor(CSng(StellaScambio / 5)))
        AreaStella = StellaScambio - (NumGruppo * 5)
        ' Because Floor rounds down, the remainder is 0 to 4 even for a negative code: -1 gives
        ' NumGruppo -1 and AreaStella 4. So one area case always matches, while the group select
        ' below may not.
        Select Case AreaStella
            Case 0
                NomeArea = "ALPHA"
            Case 1
                NomeArea = "BETA"
            Case 2
                NomeArea = "GAMMA"
            Case 3
                NomeArea = "DELTA"
            Case 4
                NomeArea = "EPSILON"
        End Select

        Select Case NumGruppo
            Case 0
                NomeGruppo = "CIELO AZZURRO"
            Case 1
                NomeGruppo = "RONDINE"
            Case 2
                NomeGruppo = "LIBELLULA"
            Case 3
                NomeGruppo = "PETTIROSSO"
            Case 4
                NomeGruppo = "FARFALLA"
            Case 5
                NomeGruppo = "ZAFFIRO"
            Case 6
                NomeGruppo = "PIRAMIDE"
            Case 7
                NomeGruppo = "CONO"
            Case 8
                NomeGruppo = "PINGUINO"
            Case 9
                NomeGruppo = "SALMONE"
            Case 10
                NomeGruppo = "CORALLO"
            Case 11
                NomeGruppo = "ROMBO"
            Case 12
                NomeGruppo = "SCOIATTOLO"
            Case 13
                NomeGruppo = "CASTORO"
            Case 14
                NomeGruppo = "ELEFANTE"
            Case 15
                NomeGruppo = "CONCHIGLIA"
        End Select
        ' For example, code 6 gives NumGruppo 1 and AreaStella 1, so the name is "BETA RONDINE". A
        ' code with no group name yields the area word followed by a trailing space.
        NomeStella = NomeArea + " " + NomeGruppo
        ' GsColore is read as a two-dimensional array at column 1, with StellaCult(NumScambio) as
        ' the row. NumScambio therefore has to be a valid row from 0 to 4, as Form9_Load sets it.
        colore = Form3.GsColore(Form3.StellaCult(NumScambio), 1)

        ' Colour values 0 to 7 each map to a fixed label colour. Inside each case, one If per row
        ' picks which of Label14 to Label18 to recolour.
        Select Case colore
            Case Is = 0
                'Blu Stelle blu 9500°K Normali
                If NumScambio = 0 Then
                    Label14.ForeColor = Color.DeepSkyBlue
                End If
                If NumScambio = 1 Then
                    Label15.ForeColor = Color.DeepSkyBlue
                End If
                If NumScambio = 2 Then
                    Label16.ForeColor = Color.DeepSkyBlue
                End If
                If NumScambio = 3 Then
                    Label17.ForeColor = Color.DeepSkyBlue
                End If
                If NumScambio = 4 Then
                    Label18.ForeColor = Color.DeepSkyBlue
                End If
            Case Is = 1
                'Dorato Stelle di colore Giallo 5700°K Normali
                If NumScambio = 0 Then
                    Label14.ForeColor = Color.Gold
                End If
                If NumScambio = 1 Then
                    Label15.ForeColor = Color.Gold
                End If
                If NumScambio = 2 Then
                    Label16.ForeColor = Color.Gold
                End If
                If NumScambio = 3 Then
                    Label17.ForeColor = Color.Gold
                End If
                If NumScambio = 4 Then
                    Label18.ForeColor = Color.Gold
                End If
            Case Is = 2
                'Verde Stelle di colore Verde 5700°K Normali
                If NumScambio = 0 Then
                    Label14.ForeColor = Color.Lime
                End If
                If NumScambio = 1 Then
                    Label15.ForeColor = Color.Lime
                End If
                If NumScambio = 2 Then
                    Label16.ForeColor = Color.Lime
                End If
                If NumScambio = 3 Then
                    Label17.ForeColor = Color.Lime
                End If
                If NumScambio = 4 Then
                    Label18.ForeColor = Color.Lime
                End If
            Case Is = 3
                'Arancione Stelle gialle rosse 3700°K Scambio Doppio
                If NumScambio = 0 Then
                    Label14.ForeColor = Color.DarkOrange
                End If
                If NumScambio = 1 Then
                    Label15.ForeColor = Color.DarkOrange
                End If
                If NumScambio = 2 Then
                    Label16.ForeColor = Color.DarkOrange
                End If
                If NumScambio = 3 Then
                    Label17.ForeColor = Color.DarkOrange
                End If
                If NumScambio = 4 Then
                    Label18.ForeColor = Color.DarkOrange
                End If
            Case Is = 4
                'Arancione chiaro Stelle gialle rosse giganti 3000°K
                If NumScambio = 0 Then
                    Label14.ForeColor = Color.LightCoral
                End If
                If NumScambio = 1 Then
                    Label15.ForeColor = Color.LightCoral
                End If
                If NumScambio = 2 Then
                    Label16.ForeColor = Color.LightCoral
                End If
                If NumScambio = 3 Then
                    Label17.ForeColor = Color.LightCoral
                End If
                If NumScambio = 4 Then
                    Label18.ForeColor = Color.LightCoral
                End If
            Case Is = 5
                'Blu intenso Stelle blu 9500°K di Segnali
                If NumScambio = 0 Then
                    Label14.ForeColor = Color.Blue
                End If
                If NumScambio = 1 Then
                    Label15.ForeColor = Color.Blue
                End If
                If NumScambio = 2 Then
                    Label16.ForeColor = Color.Blue
                End If
                If NumScambio = 3 Then
                    Label17.ForeColor = Color.Blue
                End If
                If NumScambio = 4 Then
                    Label18.ForeColor = Color.Blue
                End If
            Case Is = 6
                'Porpora Pianeti eco 5700°K Ecologici
                If NumScambio = 0 Then
                    Label14.ForeColor = Color.MediumVioletRed
                End If
                If NumScambio = 1 Then
                    Label15.ForeColor = Color.MediumVioletRed
                End If
                If NumScambio = 2 Then
                    Label16.ForeColor = Color.MediumVioletRed
                End If
                If NumScambio = 3 Then
                    Label17.ForeColor = Color.MediumVioletRed
                End If
                If NumScambio = 4 Then
                    Label18.ForeColor = Color.MediumVioletRed
                End If
            Case Is = 7
                'Rosso pianeti rochosi
                If NumScambio = 0 Then
                    Label14.ForeColor = Color.Red
                End If
                If NumScambio = 1 Then
                    Label15.ForeColor = Color.Red
                End If
                If NumScambio = 2 Then
                    Label16.ForeColor = Color.Red
                End If
                If NumScambio = 3 Then
                    Label17.ForeColor = Color.Red
                End If
                If NumScambio = 4 Then
                    Label18.ForeColor = Color.Red
                End If
            ' Any value outside 0 to 7 leaves the row white.
            Case Else
                'Carattere di colore bianco
                If NumScambio = 0 Then
                    Label14.ForeColor = Color.White
                End If
                If NumScambio = 1 Then
                    Label15.ForeColor = Color.White
                End If
                If NumScambio = 2 Then
                    Label16.ForeColor = Color.White
                End If
                If NumScambio = 3 Then
                    Label17.ForeColor = Color.White
                End If
                If NumScambio = 4 Then
                    Label18.ForeColor = Color.White
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Clears the exchange row that Form3.IndiceScambio points to, which is the last row armed,
    ''' whether or not it holds a stored pair. It disarms the exchange, restores the row's
    ''' placeholder in white and sets both stars to 100 so Form9_Load skips the row. It also clears
    ''' StellaASvero and zeroes the row's CoopScambi and GuadagnoCooper; CoopScambiTot, shown in
    ''' Label20, is left unchanged.
    ''' </summary>
    Private Sub Label21_Click(sender As Object, e As EventArgs) Handles Label21.Click
        'Cancella lo scambio culturale precedente
        'LINGUA
        If Form3.Inglese = False Then
            MessageBox.Show("CANCELLAZIONE ULTIMO SCAMBIO CULTURALE...")
        Else
            MessageBox.Show("CANCELING THE LAST CULTURAL EXCHANGE...")
        End If
        ' Disarming first lets the next click on any of Label14 to Label18 arm a new exchange.
        Form3.AttivaScambioIS = False
        'LINGUA
        If Form3.Inglese = False Then
            Select Case Form3.IndiceScambio
                Case Is = 0
                    ' These strings match the placeholders Form9_Load writes, so a cleared row
                    ' looks the same after the form is reopened.
                    Label14.Text = "STELLA1 - STELLA2  ==> Almeno +1% per Anno"
                    Label14.ForeColor = Color.White
                Case Is = 1
                    Label15.Text = "STELLA3 - STELLA4  ==> Almeno +1% per Anno"
                    Label15.ForeColor = Color.White
                Case Is = 2
                    Label16.Text = "STELLA5 - STELLA6  ==> Almeno +1% per Anno"
                    Label16.ForeColor = Color.White
                Case Is = 3
                    Label17.Text = "STELLA7 - STELLA8  ==> Almeno +1% per Anno"
                    Label17.ForeColor = Color.White
                Case Is = 4
                    Label18.Text = "STELLA9 - STELLA10 ==> Almeno +1% per Anno"
                    Label18.ForeColor = Color.White
            End Select
        Else
            Select Case Form3.IndiceScambio
                Case Is = 0
                    Label14.Text = "STAR1 - STAR2  ==> At least +1% per Year"
                    Label14.ForeColor = Color.White
                Case Is = 1
                    Label15.Text = "STAR3 - STAR4  ==> At least +1% per Year"
                    Label15.ForeColor = Color.White
                Case Is = 2
                    Label16.Text = "STAR5 - STAR6  ==> At least +1% per Year"
                    Label16.ForeColor = Color.White
                Case Is = 3
                    Label17.Text = "STAR7 - STAR8  ==> At least +1% per Year"
                    Label17.ForeColor = Color.White
                Case Is = 4
                    Label18.Text = "STAR9 - STAR10  ==> At least +1% per Year"
                    Label18.ForeColor = Color.White
            End Select
        End If
        ' 100 is the empty marker Form9_Load tests, so with both stars at 100 the row keeps its
        ' placeholder on the next load.
        Form3.StellaAS(Form3.IndiceScambio) = 100
        Form3.StellaBS(Form3.IndiceScambio) = 100
        Form3.StellaASvero = False
        Form3.CoopScambi(Form3.IndiceScambio) = 0.0
        Form3.GuadagnoCooper(Form3.IndiceScambio) = 0
    End Sub

    ''' <summary>
    ''' Development help in Form12 with an adviser picture chosen by the Form1 radios: RadioButton4
    ''' draws at random, while 5, 29 and 30 give 0, 1 and 2. Later checks override earlier ones, and
    ''' if none is checked Consigliere stays 0.
    ''' </summary>
    Private Sub Label22_Click(sender As Object, e As EventArgs) Handles Label22.Click
        'Istruzioni snello
        Dim Consigliere As Integer
        If Form1.RadioButton4.Checked = True Then
            Randomize()
            ' The three picture cases below expect 0, 1 or 2, and Case Else covers any other
            ' result.
            Consigliere = Form3.Sorteggio.Next(0, 3)
        End If
        If Form1.RadioButton5.Checked = True Then
            Consigliere = 0
        End If
        If Form1.RadioButton29.Checked = True Then
            Consigliere = 1
        End If
        If Form1.RadioButton30.Checked = True Then
            Consigliere = 2
        End If
        ' Case Else shows the same picture as case 0, so any unexpected value falls back to the
        ' first adviser.
        Select Case Consigliere
            Case 0
                Form12.PictureBox1.Image = My.Resources.CspUomoPiccolo2
            Case 1
                Form12.PictureBox1.Image = My.Resources.CspDonnaPiccola
            Case 2
                Form12.PictureBox1.Image = My.Resources.CspBimboPiccolo
            Case Else
                Form12.PictureBox1.Image = My.Resources.CspUomoPiccolo2
        End Select
        ' PictureBox2 gets the same background in both help handlers.
        Form12.PictureBox2.Image = My.Resources.Spazio
        'LINGUA
        If Form3.Inglese = False Then
            ' The help is one string joined with line breaks, which Form12 shows in Label1. It
            ' fits the form's normal size, so this handler changes no size.
            Form12.Label1.Text = "STRUTTURE DI RICERCA: Incrementando il loro numero" + vbCrLf +
               "è minore il tempo per scoprire un progresso." + vbCrLf +
               "STRUTTURE DI FELICITA', ESTRAZIONE, ACCUMULO: " + vbCrLf +
               "Incrementandole, aumentano la felicità globale," + vbCrLf +
               "le capacità estrattive e di accumulo totali." + vbCrLf +
               "INVESTIMENTI: Le risorse globali nei tuoi pianeti" + vbCrLf +
               "verrano suddivise nel potenziamento di strutture" + vbCrLf +
               "o produzione di astronavi nelle relative stelle." + vbCrLf +
               "E' chiaro che quando produci astronavi in un pianeta," + vbCrLf +
               "non puoi in contemporanea costruire strutture e viceversa."
        Else
            Form12.Label1.Text = "RESEARCH STRUCTURES: Increasing their" + vbCrLf +
               "number, the time to discover a progress is shorter." + vbCrLf +
               "HAPPINESS, EXTRACTION AND STORAGE STRUCTURES:" + vbCrLf +
               "Raising their number, you increase the global Happiness" + vbCrLf +
               "and Extraction or Storage capabilities." + vbCrLf +
               "INVESTMENTS: The resources of all your planets" + vbCrLf +
               "will be shared to potentiate the structures or" + vbCrLf +
               "produce spaceships in the relative stars." + vbCrLf +
               "It's clear that when you produce spaceships in a planet," + vbCrLf +
               "you can't build at the same time structures and viceversa."
        End If
        ' ShowDialog blocks until Form12 closes, so the help is modal over this form.
        Form12.ShowDialog()
    End Sub

    ''' <summary>
    ''' Exchange help. It sets RichiestaInfoSC, enlarges Form12 to 818 by 720 and moves its Button1
    ''' down to y 615 so the longer text fits, then shows the form modally and restores the button
    ''' and size afterwards.
    ''' </summary>
    Private Sub Label19_Click(sender As Object, e As EventArgs) Handles Label19.Click
        'Istruzioni completo sugli scambi culturali
        Dim Consigliere As Integer

        Form3.RichiestaInfoSC = True
        Form12.Size = New Size(818, 720)
        Form12.Button1.Location = New Point(340, 615)
        ' Same adviser choice as in Label22_Click, repeated here because each handler picks its
        ' own picture.
        If Form1.RadioButton4.Checked = True Then
            Randomize()
            Consigliere = Form3.Sorteggio.Next(0, 3)
        End If
        If Form1.RadioButton5.Checked = True Then
            Consigliere = 0
        End If
        If Form1.RadioButton29.Checked = True Then
            Consigliere = 1
        End If
        If Form1.RadioButton30.Checked = True Then
            Consigliere = 2
        End If
        Select Case Consigliere
            Case 0
                Form12.PictureBox1.Image = My.Resources.CspUomoPiccolo2
            Case 1
                Form12.PictureBox1.Image = My.Resources.CspDonnaPiccola
            Case 2
                Form12.PictureBox1.Image = My.Resources.CspBimboPiccolo
            Case Else
                Form12.PictureBox1.Image = My.Resources.CspUomoPiccolo2
        End Select
        Form12.PictureBox2.Image = My.Resources.Spazio
        'LINGUA
        If Form3.Inglese = False Then
            ' This text is longer than Label22's, which is why Form12 was enlarged above.
            Form12.Label1.Text = "PER OTTIMIZZARE UNO SCAMBIO CULTURALE INTERSTELLARE:" + vbCrLf +
                               "(Devi scoprire anche il progresso DIPLOMAZIA per vedere" + vbCrLf +
                               "le INFORMAZIONI EXTRA di un'altra Cultura)." + vbCrLf +
                               "Scegli una stella della tua Cultura. Guarda la serie" + vbCrLf +
                               "di numeri della BASE DI RICERCA in quella stella." + vbCrLf +
                               "Confrontala con quella di  una  stella  di  un'altra" + vbCrLf +
                               "Cultura e cerca  di  realizzare  il  maggior  numero" + vbCrLf +
                               "di UGUAGLIANZE tra i  numeri  delle  relative  Basi" + vbCrLf +
                               "di Ricerca (se presenti) tra le due stelle." + vbCrLf +
                               vbCrLf +
                               "PROCEDURA PER REALIZZARE UNO SCAMBIO:" + vbCrLf +
                               "Clicca su uno dei cinque possibili scambi in basso." + vbCrLf +
                               "Esegui le istruzioni via via date dal gioco." + vbCrLf +
                               vbCrLf +
                               "TRE PREMIAZIONI GALATTICHE EXTRA:" + vbCrLf +
                               "Ogni 18+ cooperazioni guadagnate con le Culture galattiche," + vbCrLf +
                               "può avvenire un'evento storico con un Premio Speciale."
        Else
            Form12.Label1.Text = "TO OPTIMIZE AN INTERSTELLAR CULTURAL EXCHANGE:" + vbCrLf +
                               "(You must discover the Progress DIPLOMACY to see" + vbCrLf +
                               "the EXTRA INFORMATIONS about another Culture)." + vbCrLf +
                               "Choose a star of your Culture. Watch the series" + vbCrLf +
                               "of numbers of the RESEARCH BASIS in that star." + vbCrLf +
                               "Compare that with the one belonging to another" + vbCrLf +
                               "Culture and try to achieve the largest number" + vbCrLf +
                               "of MATCHINGS with the numbers of the relative" + vbCrLf +
                               "Research Bases (if present) between the two stars." + vbCrLf +
                               vbCrLf +
                               "PROCEDURE TO MAKE AN EXCHANGE:" + vbCrLf +
                               "Click on one of the five possible exchanges at the bottom." + vbCrLf +
                               "Follow the instructions given by the game later on." + vbCrLf +
                               vbCrLf +
                               "GALACTIC AWARDING OF THREE EXTRA PRIZES:" + vbCrLf +
                               "Every 18+ cooperations earned with the galactic Cultures," + vbCrLf +
                               "an historical event may happen with one Special Award."
        End If
        Form12.ShowDialog()
        ' These lines run only after Form12 closes, since ShowDialog returns then. They put back
        ' the size and button position that Label22_Click relies on, since it sets neither.
        Form12.Button1.Location = New Point(340, 445)
        Form12.Size = New Size(818, 550)
    End Sub
End Class
