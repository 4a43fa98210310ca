Imports System.Drawing.Drawing2D

''' <summary>
''' Advisor window that walks a fixed question tree. Each node is a number rendered by
''' AlberoDeiConsigli, and the five click handlers on Label3 to Label7 hold the edges. Label2 shows
''' the answer and Label3 to Label7 are the selectable lines. The tree starts at node 0 on load.
''' </summary>
Public Class Form7
    ''' <summary>
    ''' Node currently on screen. The click handlers switch on this value to choose the next node,
    ''' so it must always equal the last node rendered.
    ''' </summary>
    Private Ramo As Integer
    ''' <summary>
    ''' Target node picked by a click. It only becomes the current node once AlberoDeiConsigli
    ''' copies it into Ramo.
    ''' </summary>
    Private Nodo As Integer
    ''' <summary>
    ''' Closes the window. The button's clickable shape is cut to an ellipse in Form7_Load.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Close ends this window. The tree position lives only in this instance's Ramo and Nodo,
        ' and Form7_Load resets both to the root whenever Load runs.
        Close()
    End Sub
    ''' <summary>
    ''' Edges for the first line. In menu nodes Label3 is question 1 and leads down one level. In
    ''' single-answer nodes it reads "1. GO BACK" / "1. TORNA INDIETRO" and leads to the parent. A
    ''' node where Label3 is visible but has no row here falls through to the root.
    ''' </summary>
    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click
        ' Ramo always holds the node on screen, so each row here is one edge from that node's
        ' first line. "Case Is = n" behaves like "Case n". The nodes that leave Label3 visible are
        ' 0 to 25, 28, 29 and 33, and each of them has a row. For example, from the root a click
        ' here sets Nodo to 1, and a second click, now resolved against Ramo 1, sets it back to 0.
        Select Case Ramo
            ' Root question 1 leads to answer node 1.
            Case Is = 0 : Nodo = 1
            ' Answer nodes 1 and 7 were reached from the root, so going back returns to 0.
            Case Is = 1 : Nodo = 0
            ' Gameplay menu 2, question 1 opens the basics menu 3, whose own questions lead on to
            ' 25 to 28.
            Case Is = 2 : Nodo = 3
            ' Basics menu, question 1 leads to the game-principles answer 25, which is itself a
            ' menu.
            Case Is = 3 : Nodo = 25
            ' Victories menu: questions 1 to 4 map to victory nodes 13 to 16 (see the Label4 to
            ' Label6 handlers).
            Case Is = 4 : Nodo = 13
            ' Answer nodes 5 and 6 hang under menu 2, so their back line returns there.
            Case Is = 5 : Nodo = 2
            ' Answer 6 is reached from menu 2 through its fourth question, so its back line also
            ' returns to 2.
            Case Is = 6 : Nodo = 2
            Case Is = 7 : Nodo = 0
            ' Chat menu 8 leads to answers 9 to 11 and to sub-menu 12.
            Case Is = 8 : Nodo = 9
            ' Answers 9, 10 and 11 all show only Label3 as their back line, and each returns to
            ' chat menu 8, where it was chosen.
            Case Is = 9 : Nodo = 8
            Case Is = 10 : Nodo = 8
            Case Is = 11 : Nodo = 8
            ' Menu 12 leads to answers 21 to 24 in order.
            Case Is = 12 : Nodo = 21
            ' Each victory node's Label3 opens its follow-up: 13 to 17, 14 to 18, 15 to 19, 16 to
            ' 20. Case order does not matter here because every value appears once.
            Case Is = 14 : Nodo = 18
            ' Trace: menu 4, then Label5 gives victory node 15, then this row gives follow-up 19.
            ' Label3 on victory node 15 is its follow-up question, not its back line.
            Case Is = 15 : Nodo = 19
            Case Is = 13 : Nodo = 17
            Case Is = 16 : Nodo = 20
            ' Follow-up answers 17 to 20 go back to the victories menu 4, not to the victory node
            ' that led to them.
            Case Is = 17 : Nodo = 4
            ' A full round trip is 4 to 13 by Label3, 13 to 17 by Label3, then 17 back to 4 by
            ' Label3. Three clicks on the same line return to the menu.
            Case Is = 18 : Nodo = 4
            Case Is = 19 : Nodo = 4
            Case Is = 20 : Nodo = 4
            ' Answers 21 to 24 return to their menu 12.
            Case Is = 21 : Nodo = 12
            Case Is = 22 : Nodo = 12
            Case Is = 23 : Nodo = 12
            Case Is = 24 : Nodo = 12
            ' Game-principles menu 25 leads to answers 29 to 32 through Label3 to Label6.
            Case Is = 25 : Nodo = 29
            ' Space-travel menu 28 leads to answers 33 to 36 through Label3 to Label6.
            Case Is = 28 : Nodo = 33
            ' Answer 29 keeps Label3 as its back line, so it returns to menu 25 from here.
            Case Is = 29 : Nodo = 25
            Case Is = 32 : Nodo = 25
            ' Answer 33 is the first question of menu 28 and keeps Label3 as its back line, so
            ' this row returns there.
            Case Is = 33 : Nodo = 28
            Case Is = 35 : Nodo = 28
            Case Is = 36 : Nodo = 28
            ' Any Ramo without a row sends the player to the root. A new node whose Label3 is
            ' visible needs its own row, or clicking it silently jumps to node 0.
            Case Else : Nodo = 0
        End Select
        ' Renders the chosen node and makes it current. It must run after Nodo is set.
        AlberoDeiConsigli()
    End Sub
    ''' <summary>
    ''' Edges for the second line: question 2 in menus. In victory nodes 13 to 16 this line is "2.
    ''' GO BACK" to menu 4.
    ''' </summary>
    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        ' Ramo picks the edge for the second line. The nodes that leave Label4 visible are 0, 2,
        ' 3, 4, 8, 12, 13 to 16, 25 and 28, and each has a row below. A new menu must add its
        ' question-2 target here too.
        Select Case Ramo
            ' Root question 2 opens the gameplay menu 2.
            Case Is = 0 : Nodo = 2
            ' Gameplay menu 2, question 2 opens the victories menu 4.
            Case Is = 2 : Nodo = 4
            ' Basics menu 3, question 2 is the interface answer 26.
            Case Is = 3 : Nodo = 26
            ' Victories menu 4, question 2 opens victory node 14.
            Case Is = 4 : Nodo = 14
            ' Chat menu 8, question 2 opens the game-length answer 10.
            Case Is = 8 : Nodo = 10
            Case Is = 9 : Nodo = 8
            ' Menu 12, question 2 leads to answer 22, the second of its four answers 21 to 24.
            Case Is = 12 : Nodo = 22
            ' Victory nodes 13 to 16 show Label4 as their back line, so all four return to menu 4.
            Case Is = 13 : Nodo = 4
            Case Is = 14 : Nodo = 4
            Case Is = 15 : Nodo = 4
            Case Is = 16 : Nodo = 4
            ' Menu 25, question 2 leads to the research-panel answer 30.
            Case Is = 25 : Nodo = 30
            ' Menu 28, question 2 leads to the interstellar-trip answer 34.
            Case Is = 28 : Nodo = 34
            ' Unlisted branches fall back to the root, as in the Label3 handler.
            Case Else : Nodo = 0
        End Select
        ' AlberoDeiConsigli copies Nodo into Ramo before drawing. Trace: from the root, one click
        ' here shows menu 2, and a second click on the same line is resolved against 2 and shows
        ' menu 4.
        AlberoDeiConsigli()
    End Sub
    ''' <summary>
    ''' Edges for the third line, question 3 of each menu. The rows here must match the nodes where
    ''' AlberoDeiConsigli leaves Label5 visible.
    ''' </summary>
    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click
        ' Label5 is left visible only by the root and the menus 2, 3, 4, 8, 12, 25 and 28, and
        ' each of those has a row here. Every other node hides this line.
        Select Case Ramo
            ' Root question 3 leads to answer 7.
            Case Is = 0 : Nodo = 7
            ' Gameplay menu 2, question 3 leads to answer 5.
            Case Is = 2 : Nodo = 5
            ' Basics menu 3, question 3 leads to the star-map answer 27.
            Case Is = 3 : Nodo = 27
            ' Victories menu 4, question 3 opens victory node 15.
            Case Is = 4 : Nodo = 15
            Case Is = 5 : Nodo = 2
            Case Is = 7 : Nodo = 0
            ' Chat menu 8, question 3 leads to answer 11.
            Case Is = 8 : Nodo = 11
            Case Is = 9 : Nodo = 8
            ' Menu 12, question 3 leads to answer 23.
            Case Is = 12 : Nodo = 23
            ' Menu 25, question 3 leads to the diplomacy answer 31.
            Case Is = 25 : Nodo = 31
            ' Menu 28, question 3 leads to the missions answer 35.
            Case Is = 28 : Nodo = 35
            ' Any Ramo not listed goes to the root. This includes the node number that the
            ' renderer's Case Else leaves in Ramo.
            Case Else : Nodo = 0
        End Select
        ' Rendering runs only after the Select, so Nodo is always set before AlberoDeiConsigli
        ' reads it.
        AlberoDeiConsigli()
    End Sub
    ''' <summary>
    ''' Edges for the fourth line, question 4 of each menu.
    ''' </summary>
    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click
        ' The fourth line is shown by the same eight menus as Label5 (0, 2, 3, 4, 8, 12, 25 and
        ' 28), and each has a row here. Every answer node hides it.
        Select Case Ramo
            ' Root question 4 opens the chat menu 8.
            Case Is = 0 : Nodo = 8
            ' Gameplay menu 2, question 4 leads to answer 6.
            Case Is = 2 : Nodo = 6
            ' Basics menu 3, question 4 opens the space-travel menu 28.
            Case Is = 3 : Nodo = 28
            ' Victories menu 4, question 4 opens victory node 16.
            Case Is = 4 : Nodo = 16
            Case Is = 6 : Nodo = 2
            ' Chat menu 8, question 4 opens the further-questions menu 12.
            Case Is = 8 : Nodo = 12
            Case Is = 9 : Nodo = 8
            ' Menu 12, question 4 leads to answer 24.
            Case Is = 12 : Nodo = 24
            ' Menu 25, question 4 leads to the archaeology answer 32.
            Case Is = 25 : Nodo = 32
            ' Menu 28, question 4 leads to the orbit answer 36.
            Case Is = 28 : Nodo = 36
            ' Unlisted branches go back to the root, as in the other handlers.
            Case Else : Nodo = 0
        End Select
        ' Same final step as the other handlers: draw the chosen node and make it current.
        AlberoDeiConsigli()
    End Sub
    ''' <summary>
    ''' Draws node Nodo into Label2 to Label7 and makes it current. Keep this method and the five
    ''' handlers in agreement. Every label a node leaves visible needs a Case for that node in its
    ''' handler, or the click drops to the root. Every node a handler can produce needs a Case here,
    ''' or the root text is shown instead.
    ''' </summary>
    Private Sub AlberoDeiConsigli()
        ' Set before drawing so the next click is resolved against the node now on screen.
        Ramo = Nodo
        ' All five lines start visible because the previous node may have hidden some. Each Case
        ' below only hides the lines it does not use.
        Label3.Visible = True
        ' Only Visible is reset here. Text is not, so a hidden line keeps the previous node's
        ' wording until some later node writes it again.
        Label4.Visible = True
        Label5.Visible = True
        Label6.Visible = True
        Label7.Visible = True
        ' Layout of the tree. Root 0 holds 1, 2, 7 and 8. Menu 2 holds 3, 4, 5 and 6. Menu 3 holds
        ' 25, 26, 27 and 28. Menu 4 holds 13 to 16, whose follow-ups are 17 to 20. Menu 8 holds 9,
        ' 10, 11 and 12. Menu 12 holds 21 to 24. Menu 25 holds 29 to 32. Menu 28 holds 33 to 36.
        Select Case Nodo
            ' The root text here is duplicated in the Case Else at the end of this Select, which
            ' is shown for node numbers without a Case.
            Case Is = 0
                ' The language is read from Form3.Inglese on every render, so a change there shows
                ' at the next click. False selects the Italian text.
                If Form3.Inglese = False Then
                    ' Label2 carries the advisor's reply, and Label3 to Label6 carry prompts
                    ' numbered 1 to 4. Each number matches the handler that resolves the click,
                    ' for example "2." on Label4 goes to Label4_Click. Any line a node leaves
                    ' visible must get its text in that node's Case, or it would still show the
                    ' wording of the node drawn before it.
                    Label2.Text = "Ciao! Come posso aiutarti?"
                    Label3.Text = "1. CHI SEI?"
                    Label4.Text = "2. SPIEGAMI COME FUNZIONA QUESTO GIOCO"
                    Label5.Text = "3. PERCHE' UN CONSIGLIERE SPAZIALE E NON L'AIUTO?"
                    Label6.Text = "4. VORREI SOLO CHIACCHERARE UN PO'"
                    ' The root has four questions and no parent, so the fifth line stays hidden.
                    Label7.Visible = False
                Else
                    Label2.Text = "Hi! How can I help you?"
                    Label3.Text = "1. WHO ARE YOU?"
                    Label4.Text = "2. COULD YOU EXPLAIN ME HOW THIS GAME WORKS?"
                    Label5.Text = "3. WHY A SPACE ADVISOR AND NOT A HELP?"
                    Label6.Text = "4. I JUST WOULD LIKE TO TALK A LITTLE BIT"
                    Label7.Visible = False
                End If
            ' Single-answer layout: Label3 becomes the back line and Label4 to Label7 are hidden.
            ' The matching back edge lives in the Label3 handler.
            Case Is = 1
                ' In every node both language branches repeat the same visibility settings. A
                ' layout change has to be made in both branches, or the two languages would offer
                ' different lines and reach different handler rows.
                If Form3.Inglese = False Then
                    Label2.Text = "Eccomi! Sono l'aiuto interattivo di questo gioco."
                    ' The back line always sits on a line the node leaves visible, and the handler
                    ' for that line must hold this node's back edge. Here that is Label3_Click
                    ' mapping 1 to 0.
                    Label3.Text = "1. TORNA INDIETRO"
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Visible = False
                Else
                    Label2.Text = "Here I am! The interactive help of this game."
                    Label3.Text = "1. GO BACK"
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Visible = False
                End If
            ' Menu layout: four questions in Label3 to Label6, with "5. GO BACK" in Label7 handled
            ' by Label7_Click.
            Case Is = 2
                ' Menu 2 maps its prompts as follows: 1 opens menu 3, 2 opens menu 4, 3 opens
                ' answer 5, 4 opens answer 6, and 5 (Label7) returns to the root.
                If Form3.Inglese = False Then
                    Label2.Text = "Chiedimi pure quello che preferisci."
                    Label3.Text = "1. DUNQUE, COME SI GIOCA?"
                    Label4.Text = "2. COME SI VINCE?"
                    Label5.Text = "3. CHI SONO GLI AZZURRIANI O GLI ALTRI POPOLI SPAZIALI?"
                    Label6.Text = "4. COSA SIGNIFICANO LE INFORMAZIONI IN BASSO SULLA STELLA D'ORIGINE?"
                    Label7.Text = "5. TORNA INDIETRO"
                Else
                    Label2.Text = "Just ask me whatever you like."
                    Label3.Text = "1. THEN, HOW DO YOU PLAY?"
                    Label4.Text = "2. HOW DO YOU WIN?"
                    Label5.Text = "3. WHO ARE THE AZZURRIANS OR THE OTHER SPACE PEOPLES?"
                    Label6.Text = "4. PLEASE, TELL ME ABOUT THE STAR OF ORIGIN AT THE BOTTOM."
                    Label7.Text = "5. GO BACK"
                End If
            ' Basics menu 3 sends Label3 to Label6 to nodes 25, 26, 27 and 28, and its Label7 back
            ' line returns to menu 2.
            Case Is = 3
                If Form3.Inglese = False Then
                    Label2.Text = "Domanda pure quello che vuoi sapere sul gioco."
                    Label3.Text = "1. MI POTRESTI SPIEGARE I PRINCIPI DEL GIOCO?"
                    Label4.Text = "2. COME FUNZIONA L'INTERFACCIA?"
                    Label5.Text = "3. MI SPIEGHI QUALCOSA SULLA MAPPA STELLARE?"
                    Label6.Text = "4. COME FUNZIONANO I VIAGGI SPAZIALI?"
                    Label7.Text = "5. TORNA INDIETRO"
                Else
                    Label2.Text = "Just ask me what you want to know about the game."
                    Label3.Text = "1. COULD YOU EXPLAIN ME THE GAME BASICS?"
                    Label4.Text = "2. HOW DOES THE INTERFACE WORK?"
                    Label5.Text = "3. COULD YOU EXPLAIN ME SOMETHING ABOUT THE STAR MAP?"
                    Label6.Text = "4. HOW DO THE SPACE TRIPS WORK?"
                    Label7.Text = "5. GO BACK"
                End If
            ' Questions 1 to 4 here open victory nodes 13 to 16.
            Case Is = 4
                If Form3.Inglese = False Then
                    ' This is a multi-line string literal, so its line breaks are part of
                    ' Label2.Text. Label2 has AutoSize, so every typed line becomes a displayed
                    ' line. Rewrapping the source text changes the on-screen layout.
                    Label2.Text = "Esistono quattro tipi di vittorie: quella Diplomatica con scopo, quella Diplomatica ai punti,
quella di Armonia ai punti e quella di Cultura ai punti."
                    ' The four victory questions are numbered 1 to 4 so that they line up with
                    ' Label3 to Label6 and with the rows for Ramo 4 in those handlers.
                    Label3.Text = "1. COS'E' LA VITTORIA DIPLOMATICA CON SCOPO E COME SI OTTIENE?"
                    Label4.Text = "2. COME SI OTTIENE LA VITTORIA DIPLOMATICA AI PUNTI?"
                    Label5.Text = "3. COME SI OTTIENE LA VITTORIA DI ARMONIA AI PUNTI?"
                    Label6.Text = "4. COME SI OTTIENE LA VITTORIA DI CULTURA AI PUNTI?"
                    Label7.Text = "5. TORNA INDIETRO"
                Else
                    Label2.Text = "There are four kinds of victories: the Diplomatic one with goal, the Diplomatic one
on points, the Harmony one on points and the Cultural one on points."
                    Label3.Text = "1. WHAT IS THE DIPLOMATIC VICTORY WITH GOAL AND HOW DO YOU GET IT?"
                    Label4.Text = "2. HOW DO YOU GET THE DIPLOMATIC VICTORY ON POINTS?"
                    Label5.Text = "3. HOW DO YOU GET THE HARMONY VICTORY ON POINTS?"
                    Label6.Text = "4. HOW DO YOU GET THE CULTURAL VICTORY ON POINTS?"
                    Label7.Text = "5. GO BACK"
                End If
            ' Answer 5 is reached from menu 2 by Label5. It keeps only Label3, whose row in
            ' Label3_Click returns to 2.
            Case Is = 5
                If Form3.Inglese = False Then
                    ' This answer spans six typed lines, well under the ten-line bound that
                    ' applies while Label3 is still visible.
                    Label2.Text = "Gli Azzurriani sono il popolo che abita un pianeta di Alpha Cielo Azzurro,
protagonisti del gioco. Inoltre, puoi scegliere un colore a piacimento al quale
verrà associato casualmente un popolo in un gruppo stellare del settore galattico.
Nel gioco partecipano sempre 8 culture di origine umana. I colori sono utilizzati
solo allo scopo di distinguere una cultura dall'altra nella mappa e nella diplomazia.
Ogni popolo nasce in una stella d'origine appartenente al suo gruppo stellare."
                    Label3.Text = "1. TORNA INDIETRO"
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Visible = False
                Else
                    Label2.Text = "The Azzurrians are the people who live in a planet of Alpha Cielo Azzurro.
They are the leading characters of the game. Moreover, you can choose the
color you like to which will be linked randomly a people from a star group
of the galactic sector. Always 8 Cultures of human origin take part in the game.
The colors are used only in order to distinguish a Culture from the other in
the Map or in Diplomacy. Every People is born in a star of origin of a star group."
                    Label3.Text = "1. GO BACK"
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Visible = False
                End If
            ' Answer 6 is reached from menu 2 by Label6. Its single back line returns to 2 through
            ' Label3_Click.
            Case Is = 6
                If Form3.Inglese = False Then
                    Label2.Text = "Stella d'origine indica il tipo di stella circa l'importanza del suo sistema planetario.
Sono 5 i tipi di stelle: Alpha, Beta, Gamma, Delta, Epsilon. Invece, i gruppi stellari
possibili sono 16 in tutto. Il Sub-Settore galattico è indicato da una lettera A o B
e un numero da 1 a 4. La combinazione di una lettera e un numero rappresenta
le coordinate della stella d'origine nella griglia, che è attivabile dal pulsante
nero in alto a destra."
                    Label3.Text = "1. TORNA INDIETRO"
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Visible = False
                Else
                    Label2.Text = "Star of origin points at the kind of star about the importance of its planetary system.
The kinds of stars are 5: Alpha, Beta, Gamma, Delta, Epsilon. Besides that, the possible
star groups are 16. The galactic Sub-Sector coordinates are a combination of A or B
and a number from 1 to 4. This combination of symbols is the couple of coordinates
of the star of origin in the grid activable with the black button right and above."
                    Label3.Text = "1. GO BACK"
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Visible = False
                End If
            ' Answer 7 is reached from root question 3 by Label5. Its back line goes to the root.
            Case Is = 7
                If Form3.Inglese = False Then
                    Label2.Text = "Credo che questa soluzione sia più simpatica e divertente
di un aiuto statico e tradizionale."
                    Label3.Text = "1. TORNA INDIETRO"
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Visible = False
                Else
                    Label2.Text = "I believe that this solution is kinder and funnier
than a static and traditional help."
                    Label3.Text = "1. GO BACK"
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Visible = False
                End If
            ' Chat menu 8 sends Label3 to Label5 to answers 9, 10 and 11 and Label6 to sub-menu
            ' 12. Label7 returns to the root.
            Case Is = 8
                If Form3.Inglese = False Then
                    Label2.Text = "Bene! chiedimi quel che vuoi."
                    Label3.Text = "1. QUAL'E' LO SCOPO DI QUESTO GIOCO?"
                    Label4.Text = "2. QUANTO TEMPO DURA UN GIOCO NORMALE?"
                    Label5.Text = "3. VALE LA PENA DI GIOCARE?"
                    Label6.Text = "4. TI PORREI QUALCHE ALTRA DOMANDA."
                    Label7.Text = "5. TORNA INDIETRO"
                Else
                    Label2.Text = "Well! Ask me whatever you like."
                    Label3.Text = "1. WHAT IS THE PURPOSE OF THIS GAME?"
                    Label4.Text = "2. HOW LONG IS A STANDARD GAME?"
                    Label5.Text = "3. IS IT WORTH PLAYING?"
                    Label6.Text = "4. I WOULD ASK YOU SOME MORE QUESTIONS."
                    Label7.Text = "5. GO BACK"
                End If
            ' Reached from menu 8 by Label3. Only the Label3 back line is shown.
            Case Is = 9
                If Form3.Inglese = False Then
                    Label2.Text = "Nessun altro se non divertirsi e rilassarsi un pò."
                    Label3.Text = "1. TORNA INDIETRO"
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Visible = False
                Else
                    Label2.Text = "Just to have fun and relax a little bit."
                    Label3.Text = "1. GO BACK"
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Visible = False
                End If
            ' Reached from menu 8 by Label4. The back edge is the Label3_Click row for 10.
            Case Is = 10
                If Form3.Inglese = False Then
                    Label2.Text = "Molte ore, forse dei giorni."
                    Label3.Text = "1. TORNA INDIETRO"
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Visible = False
                Else
                    Label2.Text = "Many hours, maybe days."
                    Label3.Text = "1. GO BACK"
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Visible = False
                End If
            ' Reached from menu 8 by Label5. The three-line answer leaves ample room above the
            ' back line.
            Case Is = 11
                If Form3.Inglese = False Then
                    Label2.Text = "Si! Questo gioco può migliorare le capacità d'intuito e di organizzazione,
oltre che favorire una certa creatività nell'affrontare un ambiente
diversificato nel quale si realizza l'azione del Giocatore."
                    Label3.Text = "1. TORNA INDIETRO"
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Visible = False
                Else
                    Label2.Text = "Yes! This game can improve the skills of intuition and organization,
as well as increase certain creativity to deal with a various enviroment in which
the action of the player is taken."
                    Label3.Text = "1. GO BACK"
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Visible = False
                End If
            ' Menu 12 sends Label3 to Label6 to answers 21 to 24, and Label7_Click returns it to
            ' chat menu 8.
            Case Is = 12
                If Form3.Inglese = False Then
                    Label2.Text = "Certo! Sarò lieto di risponderti."
                    Label3.Text = "1. QUESTO GIOCO USA L'INTELLIGENZA ARTIFICIALE?"
                    Label4.Text = "2. MI SPIEGHI PERCHE' E' PROPRIO AMBIENTATO IN UNA GALASSIA?"
                    Label5.Text = "3. INOLTRE, PERCHE' I PROTAGONISTI SONO SOLO POPOLI UMANI?"
                    Label6.Text = "4. ALPHA CIELO AZZURRO E' COERENTE CON LE LEGGI FISICHE CONOSCIUTE?"
                    Label7.Text = "5. TORNA INDIETRO"
                Else
                    Label2.Text = "Sure! I'll be glad to answer you."
                    Label3.Text = "1. DOES THIS GAME USE ARTIFICIAL INTELLIGENCE?"
                    Label4.Text = "2. COULD YOU EXPLAIN TO ME WHY IT IS PLACED IN A GALAXY?"
                    Label5.Text = "3. FURTHERMORE, WHY THE LEADING CHARACTERS ARE JUST HUMAN BEINGS?"
                    Label6.Text = "4. IS ALPHA CIELO AZZURRO CONSISTENT WITH THE KNOWN PHISICAL LAWS?"
                    Label7.Text = "5. GO BACK"
                End If
            ' Two-line layout: Label3 opens follow-up 17 and Label4 goes back to menu 4.
            Case Is = 13
                If Form3.Inglese = False Then
                    ' Label2 starts at y 26, and the first question line, Label3, sits at y 310.
                    ' At roughly 27 px per line, as in the designer's single-line height, this
                    ' eight-line answer ends near 26 + 8 × 27 = 242. That is clear of Label3. A
                    ' node that keeps Label3 visible should stay at about ten lines or fewer.
                    Label2.Text = "VITTORIA IN DIPLOMAZIA PURA: La PRIMA CULTURA per punti, come principio
base, vince il gioco quando 5 Culture sono unificate. Il gioco può terminare in
anticipo, quando ciò si verifica. Il Bonus dell'Accordo è di 3600 punti, assegnato
alla Cultura che vince la trattativa sul TRATTATO GALATTICO tra due Culture.
VITTORIA IN DIPLOMAZIA EXTRA: Il gioco può finire in anticipo se 5 Culture
sono unificate e sono stati esplorati 70 reperti archeologici totali.
Il Bonus dell'Accordo è di 1800 punti. Una Cultura deve scoprire il progresso
della Federazione/Unificazione prima di fare l'accordo sul Trattato."
                    ' The question on Label3 opens follow-up 17, and the "2." back line on Label4
                    ' returns to menu 4. Label5 to Label7 are hidden, so only two handlers matter
                    ' for this node.
                    Label3.Text = "1. QUALI SONO I PARAMETRI DI GIOCO DI OGNI CULTURA?"
                    Label4.Text = "2. TORNA INDIETRO"
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Visible = False
                Else
                    ' The runs of double spaces inside this literal are part of the text and are
                    ' displayed as typed.
                    Label2.Text = "PURE DIPLOMACY VICTORY: The FIRST CULTURE wins the game on points
when 5 Cultures are unified. The game may end before when this condition
happens. The Agreement Bonus is 3600 points awarded to the Culture that
wins the negotiation for every single GALACTIC TREATY agreement.
EXTRA DIPLOMACY VICTORY: the end of the game  will  be  in  advance
if 5 Cultures are unified and 70 total archaeological finds are explored.
The Bonus for the Agreement is 1800 points. A Culture has to discover
Federation/Unification before making the Treaty."
                    Label3.Text = "1. WHAT ARE THE GAME PARAMETERS OF EACH CULTURE?"
                    Label4.Text = "2. GO BACK"
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Visible = False
                End If
            ' Same two-line layout as node 13. The follow-up is 18.
            Case Is = 14
                ' Victory node 14 is reached from menu 4 by Label4. Its six-line answer leaves
                ' room above the Label3 question.
                If Form3.Inglese = False Then
                    Label2.Text = "La PRIMA CULTURA per punti, nell'elenco delle prime 5 Culture, vince il gioco alla fine
del tempo stabilito se non ci sono state le condizioni di vittoria anticipata con scopo.
I punti durante il gioco sono calcolati in base ai parametri principali: felicità globale
e popolazione complessiva della cultura specifica, relazioni tra quest'ultima e le altre
a lei note, popolazioni complessive di queste culture e i progressi di Ricerca da essa
conseguiti, etc."
                    Label3.Text = "1. IN COSA CONSISTE LA COOPERAZIONE CON UN ALTRO POPOLO?"
                    Label4.Text = "2. TORNA INDIETRO"
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Visible = False
                Else
                    Label2.Text = "THE FIRST CULTURE in the list of the Top 5 Cultures wins the game
on points at the end of the time chosen if there weren't the conditions
of victory with goal in advance. The points are calculated on the basis
of the parameters: global happiness and total population of the specific
Culture, relations between that one and the others known to it, total
populations of these Cultures and its research progresses, etc."
                    Label3.Text = "1. WHAT DOES COOPERATION OF A PEOPLE WITH ANOTHER ONE CONSIST OF?"
                    Label4.Text = "2. GO BACK"
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Visible = False
                End If
            ' Same two-line layout as node 13. The follow-up is 19.
            Case Is = 15
                ' Victory node 15 is reached from menu 4 by Label5. Label3 opens follow-up 19 and
                ' Label4 returns to 4.
                If Form3.Inglese = False Then
                    Label2.Text = "In questo gioco, l'armonia interstellare è calcolata nel rispetto dei parametri:
felicità globale, strutture di felicità, popolazione della cultura specifica,
relazioni con le culture a lei note e relative popolazioni globali, etc. Quindi,
se una cultura ha accumulato più punti armonia di tutte le altre allo scadere
del tempo massimo di gioco da te stabilito, essa vince il gioco."
                    Label3.Text = "1. COME SI CALCOLA LA FELICITA' GLOBALE IN OGNI CULTURA?"
                    Label4.Text = "2. TORNA INDIETRO"
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Visible = False
                Else
                    Label2.Text = "In this game, interstellar Harmony is calculated according to the parameters:
global happiness, happiness structures, population of the specific Culture,
relations with the Cultures it knows and relative global populations, etc. So,
a Culture wins the game if it cumulated more Harmony points than all the others,
at the elapsing of the maximal time of play decided by you."
                    Label3.Text = "1. HOW IS CALCULATED THE GLOBAL HAPPINESS IN EVERY CULTURE?"
                    Label4.Text = "2. GO BACK"
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Visible = False
                End If
            ' Same two-line layout as node 13. The follow-up is 20.
            Case Is = 16
                ' Victory node 16 is reached from menu 4 by Label6. Label3 opens follow-up 20 and
                ' Label4 returns to 4.
                If Form3.Inglese = False Then
                    Label2.Text = "Si ottiene, quando allo scadere del tempo di gioco da te stabilito, i punti
cultura di un qualsiasi popolo spaziale sono i più alti tra le 8 culture nel gioco.
Questi ultimi sono calcolati nel rispetto dei seguenti parametri: i progressi di Ricerca,
la popolazione complessiva della cultura in questione, strutture di ricerca, etc."
                    Label3.Text = "1. COME SO QUAL'E' LA POPOLAZIONE COMPLESSIVA DELLA MIA CULTURA?"
                    Label4.Text = "2. TORNA INDIETRO"
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Visible = False
                Else
                    Label2.Text = "You get it when at the end of the game time you decided, the culture points
of any space people are the highest between the 8 Cultures in the game played.
These points are calculated in respect of the subsequent parameters: research
progresses, the total population of the specific Culture, research structures, etc."
                    Label3.Text = "1. HOW DO I KNOW WHAT IS THE TOTAL POPULATION OF MY CULTURE?"
                    Label4.Text = "2. GO BACK"
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Visible = False
                End If
            ' Follow-up answer under victory node 13. Its back line goes to menu 4 (see the Label3
            ' handler).
            Case Is = 17
                If Form3.Inglese = False Then
                    ' The text sends the player back to ask about victories on points. The back
                    ' line lands on menu 4, where questions 2 to 4 are exactly those victories.
                    Label2.Text = "Essi sono: somma della felicità nei pianeti e delle popolazioni nella cultura specifica,
relazioni con altre culture, strutture estrattive e di accumulo risorse, strutture
di ricerca, strutture di felicità, progressi culturali conseguiti e reperti esplorati.
Per conoscere meglio i parametri di gioco, torna indietro e chiedimi sulle vittorie
ai punti."
                    Label3.Text = "1. TORNA INDIETRO"
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Visible = False
                Else
                    Label2.Text = "They are: sum of the happiness and of the populations in the specific Culture, relations
with other Cultures, extraction and storage structures for resources, research structures,
happiness structures, research progresses achieved and archaeological finds explored.
To know better about game parameters, go back and ask me about victories on points."
                    Label3.Text = "1. GO BACK"
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Visible = False
                End If
            ' Follow-up 18 is reached from victory node 14 by Label3. Like 17, 19 and 20, its
            ' single back line goes to menu 4, not to node 14.
            Case Is = 18
                If Form3.Inglese = False Then
                    Label2.Text = "Consiste in un qualsiasi accordo di cooperazione commerciale, di produzione o ricerca
progressi, che può essere concluso tramite la diplomazia, rotta commerciale o scambio
culturale interstellare conclusi. Ogni accordo di questo tipo aggiunge sempre più
RELAZIONI GALATTICHE con le diverse culture che le quali hai avuto un contatto.
Tali relazioni fanno guadagnare a ciascuna Cultura punti addizionali proporzionali
al numero e alla distribuzione delle cooperazioni con le Culture a lei note.
Parte del Gioco è GESTIRE LA TUA CULTURA per evitare oscillazioni negative delle
Relazioni Galattiche a causa di nuovi equilibri cooperativi con le diverse Culture."
                    Label3.Text = "1. TORNA INDIETRO"
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Visible = False
                Else
                    Label2.Text = "It consists in any good agreement  of commercial, productive or research
cooperation that can be achieved through Diplomacy or commercial routes or
interstellar cultural exchanges. Every agreement of this kind adds more and
more GALACTIC RELATIONS with the different Cultures you contacted.
Those relations make your Culture earn additional points proportional to
the number and distribution of cooperations with all the other known Cultures.
Part of the Game is to MANAGE YOUR CULTURE to avoid negative oscillations
of the Galactic Relations because of new cooperation balances with them."
                    Label3.Text = "1. GO BACK"
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Visible = False
                End If
            ' Follow-up 19 is reached from victory node 15 by Label3. Its seven-line answer stays
            ' within the ten-line bound.
            Case Is = 19
                If Form3.Inglese = False Then
                    Label2.Text = "Si calcola sommando tutti i contributi di felicità dati da ogni pianeta,
appartenente alla cultura specifica: la felicità di base di ogni pianeta,
maggiorata dalle strutture di felicità, costruite in ciascun pianeta.
La felicità di base può aumentare se sono disponibili più risorse alimentari
per le popolazioni che abitano i vari pianeti. Inoltre la FELICITA' GLOBALE cresce
col numero e distribuzione delle cooperazioni, cioè con le RELAZIONI GALATTICHE
e quindi le relative popolazioni che hanno ambasciata presso la stessa Cultura."
                    Label3.Text = "1. TORNA INDIETRO"
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Visible = False
                Else
                    Label2.Text = "It's calculated adding all the contributions of happiness given by
each planet, belonging to the specific Culture: the base happiness of all
planets, increased by the happiness structures, built in each planet. The base
happiness may increase if more food resources are available for the populations
that live in the various planets. Moreover, THE GLOBAL HAPPINESS increases with
the number and distribution of cooperations, that is with the GALACTIC RELATIONS
and the relative populations that have ambassy nearby the same Culture."
                    Label3.Text = "1. GO BACK"
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Visible = False
                End If
            ' Follow-up 20 is reached from victory node 16 by Label3 and returns to menu 4.
            Case Is = 20
                If Form3.Inglese = False Then
                    Label2.Text = "La popolazione complessiva della tua cultura si può vedere in basso a sinistra,
sopra il nome del popolo spaziale con il quale stai giocando."
                    Label3.Text = "1. TORNA INDIETRO"
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Visible = False
                Else
                    Label2.Text = "The total population of your Culture is possible to be seen at the bottom
left, upon the name of the space people you are playing with."
                    Label3.Text = "1. GO BACK"
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Visible = False
                End If
            ' Answer 21 is reached from menu 12 by Label3. Its back line returns to 12.
            Case Is = 21
                If Form3.Inglese = False Then
                    Label2.Text = "No, ma nella diplomazia c'è un dialogo simulato tra gli ambasciatori, che è realizzato
con l'ausilio di frasi con un significato deciso in fase progettuale. Parte delle  frasi
è consequenziale, ma l'altra parte parte no. La valutazione delle combinazioni di tipologie
delle frasi diplomatiche è stata calcolata accuratamente per dare alla trattativa un senso,
che non è per nulla casuale come è in genere la combinazione delle opzioni
del giocatore con l'intervento dell'ambasciatore straniero."
                    Label3.Text = "1. TORNA INDIETRO"
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Visible = False
                Else
                    Label2.Text = "No, but in Diplomacy there is a simulated dialogue between the ambassadors,
made through the aid of sentences with meaning decided in the designig phase.
Part of the phrases is consequential, but the other is not. The evaluation of the
combinations of typologies of the diplomatic phrases has been calculated precisely
to give the negotiation a meaning, that is not at all random like the combination
of player's options with the intervention of the other ambassadors."
                    Label3.Text = "1. GO BACK"
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Visible = False
                End If
            ' Answer 22 is reached from menu 12 by Label4, and the Label3_Click row for 22 returns
            ' it to 12.
            Case Is = 22
                If Form3.Inglese = False Then
                    Label2.Text = "Dunque, fin dall'antichità l'uomo ha spesso osservato le stelle nel firmamento
e ha dato nomi alle costellazioni. Lo studio della volta celeste e delle sue meraviglie
ha generato nell'animo umano quella curiosità naturale per l'infinito. L'esplorazione
dello spazio e l'eventuale incontro con popoli di altri mondi è il tema principale
di questo gioco. Una galassia è l'ambiente adatto per realizzare tutto ciò."
                    Label3.Text = "1. TORNA INDIETRO"
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Visible = False
                Else
                    Label2.Text = "Since the ancient times Mankind has often observed the stars in the firmament
and has given names to constellations. The study of the celestial vault and its
wonders has generated in the human soul that natural curiosity for infinity.
The exploration of the Space and the possible encounter with peoples from
other worlds is the principal theme of this game. A Galaxy is the right
enviroment to realize all of that."
                    Label3.Text = "1. GO BACK"
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Visible = False
                End If
            ' Answer 23 is reached from menu 12 by Label5 and returns to 12 by Label3.
            Case Is = 23
                If Form3.Inglese = False Then
                    Label2.Text = "Un'altro importante tema del gioco è l'Umanità nello Spazio. In ogni caso, deve
essere chiaro che sono necessari il rispetto e la tolleranza per ogni altra forma
di vita in qualsiasi parte dell'Universo."
                    Label3.Text = "1. TORNA INDIETRO"
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Visible = False
                Else
                    ' The trailing space before the line break belongs to the literal and is kept
                    ' in the displayed text.
                    Label2.Text = "Another important theme of this game is Mankind in Space. In any case, 
it should be clear that respect and tolerance for any other form of life
are needed in any place of the Universe."
                    Label3.Text = "1. GO BACK"
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Visible = False
                End If
            ' Answer 24 is reached from menu 12 by Label6 and returns to 12 by Label3.
            Case Is = 24
                If Form3.Inglese = False Then
                    Label2.Text = "In effetti, in Alpha Cielo Azzurro la maggior parte delle scienze e tecnologie
appartengono al futurismo o alla fantascienza. Quindi, esso è solo parzialmente
coerente con le leggi fisiche conosciute. Purtroppo, progettare lo stesso gioco
in modo del tutto realistico avrebbe tolto la giocabilità e di conseguenza anche
il suo divertimento."
                    Label3.Text = "1. TORNA INDIETRO"
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Visible = False
                Else
                    Label2.Text = "In fact, in Alpha Cielo Azzurro the biggest part of sciences and technologies
belongs to futurism or science fiction. So, it is only partially consistent
with the known phisical laws. Unfortunately, designing the same game in
a totally realistic way would have taken the playability away and as
a result all of its fun."
                    Label3.Text = "1. GO BACK"
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Visible = False
                End If
            ' Menu under node 3. Its questions lead to 29 to 32 and its back line to 3.
            Case Is = 25
                ' Menu 25 is reached from menu 3 by Label3. It keeps all five lines visible under
                ' a seven-line reply, which stays within the ten-line bound.
                If Form3.Inglese = False Then
                    Label2.Text = "Alpha Cielo Azzurro è un gioco di simulazione spaziale, nel quale 8 popoli
umani si sviluppano e si conoscono in una Galassia immaginaria simile alla nostra.
Perciò, la velocità della luce è un limite e i viaggi spaziali sono molto lunghi.
COME E' STATO PROGETTATO IL GIOCO: nel dettaglio riguardo il giocatore,
ma in modo più semplice ed essenziale riguardo le altre Culture partecipanti.
Ciò, per risolvere la grande complessità del progetto. Quindi, sono stati usati
con equilibrio parametri statistici che non possono sempre aderire al regolamento."
                    Label3.Text = "1. COME FUNZIONA LA CRESCITA DEMOGRAFICA NEI PIANETI?"
                    Label4.Text = "2. COME SI USA IL PANNELLO DI RICERCA E SVILUPPO?"
                    Label5.Text = "3. IN COSA CONSISTE LA DIPLOMAZIA?"
                    Label6.Text = "4. COSA SONO LE AVVENTURE ARCHEOLOGICHE E GLI SCAMBI CULTURALI?"
                    Label7.Text = "5. TORNA INDIETRO"
                Else
                    ' The repeated spaces between words are part of the literal and widen the
                    ' displayed lines.
                    Label2.Text = "Alpha Cielo Azzurro  is  a  game  of  space  simulation,  where  8  human  peoples
develop and know each other in an imaginary galaxy alike  ours.  So,  Light  Speed
IS A LIMIT and Space trips  are  very  long.  HOW  THE  GAME WAS  DESIGNED:
in details regarding the player, but in a simpler and  more  essential  way  about
the other Cultures taking part of it. That is in order to solve the  great  complexity
of the project.  Therefore,  some  statistical  parameters  have  been  used  with
balance and obviously they cannot always be so strict to the regulation."
                    Label3.Text = "1. HOW DOES DEMOGRAPHIC GROWTH WORK IN THE PLANETS?"
                    Label4.Text = "2. HOW DO YOU USE THE RESEARCH AND DEVELOPMENT PANEL?"
                    Label5.Text = "3. WHAT ABOUT DIPLOMACY?"
                    Label6.Text = "4. WHAT ABOUT ARCHAEOLOGICAL ADVENTURES AND CULTURAL EXCHANGES?"
                    Label7.Text = "5. GO BACK"
                End If
            ' Only the fifth line is shown here, as the back line, so the way out is Label7_Click,
            ' which maps 26 to 3. Label3 is hidden, so the Label3 handler is never used for this
            ' node.
            Case Is = 26
                ' Answer 26 is reached from menu 3 by Label4. It hides Label3 to Label6 without
                ' rewriting them, so their old menu text stays hidden until menu 3 is drawn again.
                If Form3.Inglese = False Then
                    Label2.Text = "Semplice ed intuitiva. Si realizza tutto con il movimento o il click del mouse.
PER MISURARE LE DISTANZE INTERSTELLARI: Devi cliccare col mouse la stella
di partenza. Seguire le scelte intuitive dell'interfaccia e inserire la prima stella.
Cliccare col mouse la seconda stella, scelta per la misurazione ed inserirla.
Questa procedura risponde anche sul raggio d'azione della propulsione d'astronave.
IL FILTRO CULTURA è uno strumento molto utile nel gioco. Per vedere come esso
funziona bisogna aspettare che venga aperta la visibilità di alcune stelle,
oppure che vengano aperte ambasciate con le Culture nel gioco. In sintesi,
cliccando quel pulsante si vedono le stelle e i pianeti di altre Culture.
LE 5 CULTURE MIGLIORI: In questa finestra sono mostrati i punteggi delle
5 Culture migliori e i Bonus aggiornati della 2a Avventura archeologica."
                    Label3.Visible = False
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Text = "5. TORNA INDIETRO"
                Else
                    Label2.Text = "Simple and intuitive. You do everything with the movement or mouse click.
TO MEASURE THE INTERSTELLAR DISTANCES: you need to click the star of 
departure with the mouse. Follow the intuitive choices of the interface and
insert the first star. Click with the mouse the second chosen star and insert it.
This procedure answers even about the action radius of the spaceship propulsion.
THE CULTURE FILTER: is an instrument very useful in the game. To see how it
works you need to wait to open the visibility of certain stars or that
at least an ambassy is opened with one Culture in the game. In short,
clicking that button you see the stars and the planets of other Cultures.
THE TOP FIVE CULTURES: The updated Scores and Bonuses of the second
archaeological Adventure are shown in this window for the top 5 Cultures."
                    Label3.Visible = False
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Text = "5. GO BACK"
                End If
            ' Same layout as node 26, with Label7 as the only line. Label7_Click maps 27 to 3.
            Case Is = 27
                ' Answer 27 is reached from menu 3 by Label5. Its back line is Label7, mapped to 3
                ' in Label7_Click.
                If Form3.Inglese = False Then
                    Label2.Text = "Essa è divisa in 8 sub-settori galattici, identificabili da coordinate scritte
nella cornice. E' composta da 80 stelle con nomi originali, conoscibili sia indicando
ciascuna stella con la freccia del mouse che aprendo la finestra della stella stessa
col click del mouse. All'inizio del gioco tutte le stelle sono grigie tranne quella
colorata del giocatore. Dopo, tramite le sonde, astronavi o progressi di astronomia,
sarà possibile aprire la visibilità delle stelle e conoscere più informazioni."
                    Label3.Visible = False
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Text = "5. TORNA INDIETRO"
                Else
                    Label2.Text = "It is divided in 8 galactic sub-sectors, identifiable by coordinates
written in the frame. It is formed by 80 stars with original names,
knowable whether pointing to each star with the mouse arrow or
opening the window of the same one with a mouse click. At the beginning
of the game all the stars are grey except for the coloured one of the player.
Later on, through the probes, spaceships or astronomy progresses, it will be
possible to open the visibility of the stars and to know more informations."
                    Label3.Visible = False
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Text = "5. GO BACK"
                End If
            ' Menu under node 3. Its questions lead to 33 to 36 and its back line to 3.
            Case Is = 28
                ' Menu 28 is reached from menu 3 by Label6. Its reply runs nine typed lines in
                ' both languages while Label3 stays visible, close to the ten-line bound. Under
                ' the layout figures noted at node 13, it ends near 26 + 9 × 27 = 269.
                If Form3.Inglese = False Then
                    Label2.Text = "In generale i viaggi spaziali vengono progettati tramite l'interfaccia e il solo click
del mouse alla costruzione, uscita dall'orbita, ritorno a spazioporto di astronavi.
Inoltre, nella finestra ASTRONAVI E SONDE puoi vedere lo stato di tutte le
astronavi in servizio, le loro date di arrivo, le stelle di destinazione, la propulsione...
In particolare, ti consiglio di non forzare la chiusura delle finestre durante le mis-
sioni incompiute di recupero satellite per mancanza fondi, provando a progettarle
all'ultimo momento. Rischi di gettare in confusione la sequenza dei viaggi di tutte
le altre astronavi! In aggiunta, la Manovra di Cambio Spazioporto è attuabile solo
verso i tuoi pianeti...Volevi sapere altro?"
                    Label3.Text = "1. COME SI FANNO I VIAGGI INTERPLANETARI?"
                    Label4.Text = "2. COME SI FANNO I VIAGGI INTERSTELLARI?"
                    Label5.Text = "3. COME SI FANNO LE MISSIONI?"
                    Label6.Text = "4. A COSA SERVE METTERE IN ORBITA O SCALO UN'ASTRONAVE?"
                    Label7.Text = "5. TORNA INDIETRO"
                Else
                    Label2.Text = "Generally, space trips are organized only through the interface and the mouse click
at the time of construction, exit from the orbit, return to spaceport of spaceships.
Furthermore, in the window SPACESHIPS AND PROBES, you can see the STATUS
of all the spaceships in service, their dates of destination, the stars of arrival,
the propulsion... In particular, I recommend you not to force close the windows
during unfinished missions of satellite recovery due to lack of funds, trying to
plan them at the last minute. This risks confusing all other spaceships trips!
In addition, the Maneuvre of Change Spaceport can only be performed towards
your planets...Did you want to know more?"
                    Label3.Text = "1. HOW DO YOU MAKE INTERPLANETARY TRIPS?"
                    Label4.Text = "2. HOW DO YOU MAKE INTERSTELLAR TRIPS?"
                    Label5.Text = "3. HOW DO YOU MAKE THE MISSIONS?"
                    Label6.Text = "4. WHAT'S THE USE OF PUTTING IN ORBIT OR IN SPACEPORT A SPACESHIP?"
                    Label7.Text = "5. GO BACK"
                End If
            ' The only answer under menu 25 that uses Label3 as its back line. The others under 25
            ' use Label7.
            Case Is = 29
                ' Answer 29 is reached from menu 25 by Label3. It has six lines and a Label3 back
                ' line to 25.
                If Form3.Inglese = False Then
                    Label2.Text = "I pianeti abitabili in origine sono: Geolandia, Prosperia (e Favolosia solo con
gli Azzurriani). Il tetto alimentare è all'inizio 1000, 1250, 1500.
I pianeti appena terraformati hanno 750. Da queste condizioni, tramite una formula
matematica si ottiene la natalità e quindi la crescita demografica di un pianeta.
Quest'ultima diminuisce sempre più all'aumentare della popolazione, fino ad azzerarsi
completamente ad un tempo infinito. Tutto ciò è solo un modello demografico ipotetico."
                    Label3.Text = "1. TORNA INDIETRO"
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Visible = False
                Else
                    Label2.Text = "The habitable planets at the origin are: Geolandia, Prosperia (and Favolosia
only for Azzurrians). The alimentary roof at the beginning is 1000, 1250, 1500.
The planets just terraformed have 750. From these conditions, by means of
a mathematical formula we get the birth-rate and so the demographic growth
of a planet. The former decreases with the growing of a population, till it
eguals zero at infinite time. This is only an ipothetical demographic model."
                    Label3.Text = "1. GO BACK"
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Visible = False
                End If
            ' Label7 is the only line shown. Label7_Click maps 30 to 25.
            Case Is = 30
                ' Answer 30 is reached from menu 25 by Label4. Its eight lines sit above the
                ' single Label7 back line.
                If Form3.Inglese = False Then
                    Label2.Text = "Nella parte sinistra del pannello ci sono i controlli per le scelte delle opzioni
di RICERCA del giocatore. E' importante ricordare che, deciso un progresso
da studiare, se cambi una ricerca, perdi tutto ciò che hai accumulato per il
progresso abbandonato. Ti consiglio di scorrere le anteprime per sapere ciò
che vuoi scegliere e perchè. LO SVILUPPO sulla destra consiste nell'investire
le risorse di tutti i pianeti nella costruzione delle strutture scelte con
i pulsanti in verde. Se scegli una sola struttura allora è un 100%,
se due allora è 50% e 50% e così via..."
                    Label3.Visible = False
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Text = "5. TORNA INDIETRO"
                Else
                    Label2.Text = "In the left side of the panel are the controls for the choices of the
player's RESEARCH options. It's important you remind that, decided a progress
to study, if you change a research, you loose all you cumulated for the
abandoned progress. I suggest you to look through the overviews in order to
know what you choose and why. THE DEVELOPMENT on the right side consists of
the investment of resources of all the planets in the construction of the
chosen structures, through the green-coloured buttons. If you choose only
one structure then it's 100%, if two then it's 50% and 50% and so forth..."
                    Label3.Visible = False
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Text = "5. GO BACK"
                End If
            ' Label7 is the only line shown, so the answer may run longer. Label7 sits at y 461,
            ' and 26 + 13 × 27 = 377 stays above it at roughly 27 px per line.
            Case Is = 31
                If Form3.Inglese = False Then
                    Label2.Text = "LA TRATTATIVA sulle cooperazioni o sugli accordi galattici è valutata con una certa
percentuale di successo secondo le risposte del Giocatore alle questioni dell'altro
ambasciatore. Quindi è effettuato il confronto tra 20 tipologie di frasi diplomatiche.
In altre parole, la probabilità di successo della trattativa dipende da come si sono
svolti i 2-3 dialoghi delle due parti.
GLI SCAMBI DI MANUFATTI tra ambasciatori sono equi per quelli mancanti o duplici.
I PROGRESSI di ricerca valgono 10 punti e lo scambio 1-1 è giusto perchè è anche
indipendente dal tempo di scoperta. Le altre opzioni diplomatiche sono intuitive.
INVIO DI UNA NUOVA DELEGAZIONE DIPLOMATICA: Dopo aver aperto
un'ambasciata in un pianeta di un'altra Cultura è necessario inviare nuove delega-
zioni ad un qualsiasi pianeta di quest'ultima per continuare le relazioni diplomatiche.
In ogni caso è previsto che quella Cultura spaziale crei un numero di INCONTRI
DIPLOMATICI EXTRA di sua iniziativa in proporzione alla qualità delle relazioni."
                    Label3.Visible = False
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Text = "5. TORNA INDIETRO"
                Else
                    Label2.Text = "THE NEGOTIATION for Cooperations or Galactic Agreements is evaluated with
a certain percentage of success according to the Player's answers to the other
ambassador's questions. Therefore, the comparison between 20 typologies
of diplomatic sentences is calculated. In other words, the chances of success
for the meeting depends on how the 2-3 relative dialogues happened.
ARTIFACTS EXCHANGE between ambassadors is honest for lacking or double ones.
All research PROGRESSES are worth 10 points. The exchange 1-1 is right because
there is no dependance on the discovery time. Other diplomatic options are intuitive.
SENDING OF A NEW DIPLOMATIC DELEGATION: After the opening of an ambassy
on a planet of another Culture, you need to send new delegations towards any planet
belonging to the latter to continue the diplomatic relations. In any case, it's expected
that the same Culture creates a number of EXTRA DIPLOMATIC MEETINGS by itself
in proportion to the quality of your relations with it."
                    Label3.Visible = False
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Text = "5. GO BACK"
                End If
            ' Label7 is the only line shown. Label7_Click maps 32 to 25.
            Case Is = 32
                ' Answer 32 is reached from menu 25 by Label6. It runs 13 lines in Italian and 12
                ' in English, matching the Label7-only bound worked out at node 31.
                If Form3.Inglese = False Then
                    Label2.Text = "Nelle due AVVENTURE ARCHEOLOGICHE si esplorano reperti. Le astronavi
adatte sono le sonde intelligenti o le multi-uso. Con le comunicazioni FTL,
tutte le tue astronavi inviate alle stelle grigie possono fare ritorno. Altrimenti,
vanno perse. In missione bisogna cercare i reperti in tutti i pianeti della stella
di arrivo. Quindi, guardare in fondo all'elenco delle risorse di ogni pianeta.
Nel caso positivo, comparirà un pulsante missione. Nel caso negativo, devi
far tornare l'astronave a spazioporto o farla entrare in orbita se possibile,
altrimenti l'astronave andrà persa. Gli SCAMBI CULTURALI INTERSTELLARI
fruttano cooperazioni. I primi si possono ottimizzare studiando bene le basi
di ricerca proprie e delle Culture note. In ogni caso, se ora vedi un guadagno
percentuale dello 0%, l'anno successivo potrebbe cambiare ad 1-8%.
TRE PREMIAZIONI GALATTICHE EXTRA grazie agli scambi culturali:
Ogni 18+ cooperazioni realizzate, può accadere una speciale premiazione storica."
                    Label3.Visible = False
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Text = "5. TORNA INDIETRO"
                Else
                    Label2.Text = "In the two ARCHAEOLOGICAL ADVENTURES finds are explored. Smart probes and
multi-purpose spaceships are fit for these aims. If you have FTL communications,
all of the spaceships sent to the grey stars can come back, otherwise they will get
lost. In a mission you must look for the finds in every planet of the arrival star.
Therefore, look at the bottom of the list of resources of every planet. In a positive
case, a mission button will appear. In a negative case, you must let the spaceship
go back to spaceport or put it in orbit if possible, otherwise will get lost.
The INTERSTELLAR CULTURAL EXCHANGES make you earn cooperations. You can
optimize them by studying the research bases belonging to you and to other Cultures.
In any case, if you see now a percentage revenue 0%, next year may change to 1-8%
GALACTIC AWARDING OF THREE EXTRA PRIZES thanks to the cultural exchanges:
Every 18+ cooperations earned, an historical awarding of a special prize may happen."
                    Label3.Visible = False
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Text = "5. GO BACK"
                End If
            ' The only answer under menu 28 that uses Label3 as its back line. The others under 28
            ' use Label7.
            Case Is = 33
                ' Answer 33 is reached from menu 28 by Label3. Its back edge is the Label3_Click
                ' row mapping 33 to 28.
                If Form3.Inglese = False Then
                    Label2.Text = "I viaggi Interplanetari sono possibili per qualsiasi astronave con qualsiasi
propulsione. Per realizzare ciò, quando un'astronave è disponibile per un certo
viaggio, si può entrare in qualsiasi pianeta dopo aver inserito prima e seconda
stella uguali e cliccare il pulsante VIAGGIO INTERPLANETARIO. Fatto questo,
bisogna solo avanzare un turno e aspettare che l'astronave sia pronta a una
missione in un qualsiasi pianeta della stessa stella."
                    Label3.Text = "1. TORNA INDIETRO"
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Visible = False
                Else
                    Label2.Text = "The Interplanetary trips are possible for every spaceship with every
propulsion. To make that, when a spaceship is available for a certain trip,
you can enter every planet after you have inserted the first star equal to the
second one and click the button INTERPLANETARY TRIP. This done, you must only
wait for the current year to change to the next one and wait for the spaceship
to be ready for a mission in any planet of the same star."
                    Label3.Text = "1. GO BACK"
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Visible = False
                End If
            ' Label7 is the only line shown. Label7_Click maps 34 to 28.
            Case Is = 34
                ' Answer 34 is reached from menu 28 by Label4. Both languages run 13 lines, the
                ' same as node 31, so only Label7 stays visible.
                If Form3.Inglese = False Then
                    Label2.Text = "Puoi fare i primi viaggi Interstellari solo se hai sviluppato la propulsione a fusione
nucleare. Per arrivare in un'altra stella è comunque necessario che essa sia nel raggio
d'azione dell'ultimo tipo di propulsione scoperta. Nel caso tu voglia progettare un nuovo
viaggio di questo genere devi cliccare la prima stella (di partenza) e la seconda
(di arrivo) con il mouse, inserirle e dare conferma del viaggio. Altrimenti, puoi
annullare e mandare l'astronave in orbita. SI PUO' SEMPRE TORNARE da un viaggio
verso una stella bianca. Da una grigia FORSE! (...chiedi sulle Avventure Archeologiche)
CAMBIO SPAZIOPORTO PER TORNARE DA MISSIONI ANNULLATE: Quando
appare il pulsante opzione: (CAMBIA A UNO SPAZIOPORTO DI RITORNO più vicino)
premilo se vuoi tornare a uno Spazioporto PIU' VICINO di quello del Lancio Missione.
Aspetta di ritornare dall'Orbita di Manovra. Scegli una stella con spazioporto ottimale.
Aspetta che l'astronave cambi direzione di volo e si allinei con la stella scelta.
Se vuoi, controlla il Report Astronavi e sonde... Questo è tutto."
                    Label3.Visible = False
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Text = "5. TORNA INDIETRO"
                Else
                    Label2.Text = "You can take first Intestellar trips only after the discovery of nuclear fusion propulsion.
In order to arrive in another star it's necessary that the latter is inside the action radius
of the last type of propulsion discovered. In case you planned a new travel of this kind
you need to click the first star (departure) and the second star (arrival) with the mouse,
insert them and confirm the voyage. Otherwise, you can really cancel it and put the space-
ship into an orbit. YOU CAN ALWAYS COME BACK from a trip towards a white star.
From a grey one MAYBE! (...ask me about Archaeological Adventures)
CHANGING SPACEPORT TO RETURN FROM MISSIONS CANCELED: When the option
button appears: (CHANGE TO a closer SPACEPORT OF RETURN) press it if you
want to return to a Spaceport CLOSER than the Mission Launch. Wait to return
from the Orbit of Maneuvre. Choose a star with an optimal spaceport. Wait for
the spaceship changing direction of its flight and aligning with the star chosen.
If you want, check it in the Spaceships and probes Report... That's all."
                    Label3.Visible = False
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Text = "5. GO BACK"
                End If
            ' Label7 is the only line shown. Label7_Click maps 35 to 28.
            Case Is = 35
                ' Answer 35 is reached from menu 28 by Label5. Both languages run 11 lines above
                ' the Label7 back line.
                If Form3.Inglese = False Then
                    Label2.Text = "Le Missioni sono realizzate durante il turno del Giocatore secondo un ordine
temporale, tenendo presente che una sola missione verrà compiuta. Queste
prime o le orbite o le costruzioni di astronavi verranno rinviate tutte per
ragioni organizzative. In ogni caso tutte le informazioni sullo stato delle
astronavi sono in ASTRONAVI E SONDE. Se una missione fallisce, INVIA
l'astronave in orbita o decidi il suo ritorno a spazioporto, altrimenti
la perdi nello Spazio. Per compiere una missione devi cercare nei pianeti
della stella d'arrivo la missione compatibile col tipo d'astronave inviata.
Quando il REPORT delle Astronavi è ARANCIONE, di sicuro ne esiste
almeno una che RISCHIA di perdersi nello SPAZIO. GUARDA la Stella
con un Cerchio Arancione."
                    Label3.Visible = False
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Text = "5. TORNA INDIETRO"
                Else
                    Label2.Text = "The Missions are carried out during the player's turn according to a time
priority, keeping in mind that only one mission will be accomplished
the same year, while the others as orbits or constructions of spaceships
will be delayed for organizational reasons. In any case, all of the
information about the status of spaceships are in the window SPACESHIPS
AND PROBES. If a mission fails you have to put your spaceship in orbit
or let it come back to spaceport, otherwise it's lost. To accomplish
a mission, you have to search for it among the planets of the arrival star.
That means it must be compatible with the type of spaceship involved.
When the REPORT of the Spaceships is ORANGE, then at least one spaceship
RISKS to get lost in SPACE. LOOK FOR the Star with an Orange Circle."
                    Label3.Visible = False
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Text = "5. GO BACK"
                End If
            ' Label7 is the only line shown. Label7_Click maps 36 to 28.
            Case Is = 36
                ' Answer 36 is reached from menu 28 by Label6. Both languages run 13 lines, so
                ' Label3 to Label6 must stay hidden to leave room.
                If Form3.Inglese = False Then
                    Label2.Text = "Puoi usare l'opzione di fare entrare IN ORBITA un'astronave per tutte
le ragioni logiche che possono venire in mente coerentemente con i tuoi
obbiettivi di Giocatore. Qualsiasi stella dove sia un pianeta o una colonia
della tua Cultura oppure della Federazione/Unificazione può offrire scalo
a tutte le tue astronavi se ne sei membro, tranne alle sonde semplici,
le quali si esauriscono a missione compiuta. Di conseguenza, se tu vuoi
raggiungere obbiettivi nella Mappa stellare oltre il raggio d'azione della
propulsione a te nota, allora puoi usare qualsiasi delle tue colonie come scalo
per tutte le tue astronavi. SMANTELLAMENTO DI UN'ASTRONAVE: Si può
realizzare solo se un'astronave si trova in ORBITA/SCALO su un pianeta.
In questo caso compare un pulsante giallo per tale opzione nella finestra
del pianeta. L'equipaggio o la popolazione tornano al pianeta, ma di fatto
le risorse investite per l'astronave non sono trasformabili in riserve."
                    Label3.Visible = False
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Text = "5. TORNA INDIETRO"
                Else
                    Label2.Text = "You can choose to put a spaceship IN ORBIT for all the logical reasons
that you can think coherentely with your goals as a player.
Any star where a planet or a colony belongs to your Culture or to the
Federation/Unification, if your Culture is a member of it, can offer
a spaceport for all your spaceships. Simple probes are excluded from that,
because exahust when their mission is accomplished. Consequently, if you
want to reach targets in the star Map beyond the action radius of your
known propulsion, then you can use any of your colonies as spaceport stops
for all the spaceships you have. DISMANTLING OF A SPACESHIP: it can be
carried out if a spaceship is in ORBIT/SPACEPORT STOPOVER on a planet.
In this case a yellow button appears for this option in the specific planet.
The population or the crew return to the planet, but in fact the resources
invested in the spaceship are not convertible into planetary reserves."
                    Label3.Visible = False
                    Label4.Visible = False
                    Label5.Visible = False
                    Label6.Visible = False
                    Label7.Text = "5. GO BACK"
                End If
            ' Shows the root text for any node number without a Case. Ramo keeps that unknown
            ' number, but every handler's Case Else then maps it to 0. Keep this text in step with
            ' Case 0 when the root changes.
            Case Else
                ' The Italian text here is identical to Case 0, and Label7 is hidden the same way.
                If Form3.Inglese = False Then
                    Label2.Text = "Ciao! Come posso aiutarti?"
                    Label3.Text = "1. CHI SEI?"
                    Label4.Text = "2. SPIEGAMI COME FUNZIONA QUESTO GIOCO"
                    Label5.Text = "3. PERCHE' UN CONSIGLIERE SPAZIALE E NON L'AIUTO?"
                    Label6.Text = "4. VORREI SOLO CHIACCHERARE UN PO'"
                    Label7.Visible = False
                Else
                    Label2.Text = "Hi! How can I help you?"
                    Label3.Text = "1. WHO ARE YOU?"
                    Label4.Text = "2. COULD YOU EXPLAIN ME HOW THIS GAME WORKS?"
                    Label5.Text = "3. WHY A SPACE ADVISOR AND NOT AN HELP?"
                    Label6.Text = "4. I JUST WOULD LIKE TO TALK A LITTLE BIT"
                    Label7.Visible = False
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Edges for the fifth line. It is always "5. GO BACK", shown by menus and by the answers that
    ''' show only this line. Each row returns to the parent menu, and unlisted branches fall back to
    ''' the root.
    ''' </summary>
    Private Sub Label7_Click(sender As Object, e As EventArgs) Handles Label7.Click
        ' The nodes that leave Label7 visible are 2, 3, 4, 8, 12, 25 to 28, 30 to 32 and 34 to 36,
        ' and each has a row here. Trace: from answer 31 this line gives 25, and a second click
        ' here gives 3.
        Select Case Ramo
            ' Top-level menus 2 and 8 both return to the root.
            Case Is = 2 : Nodo = 0
            ' Menus 3 and 4 both sit under menu 2.
            Case Is = 3 : Nodo = 2
            ' The victories menu 4 is opened from menu 2, so its back line returns to 2.
            Case Is = 4 : Nodo = 2
            ' Chat menu 8 is opened from root question 4, so it returns to the root.
            Case Is = 8 : Nodo = 0
            ' Menu 12 sits under chat menu 8.
            Case Is = 12 : Nodo = 8
            ' Nodes 25 to 28 all sit under the basics menu 3.
            Case Is = 25 : Nodo = 3
            ' Answers 26 and 27, which show only Label7, return to menu 3 along with menus 25 and
            ' 28.
            Case Is = 26 : Nodo = 3
            Case Is = 27 : Nodo = 3
            Case Is = 28 : Nodo = 3
            ' Answers 30 to 32 return to their menu 25.
            Case Is = 30 : Nodo = 25
            ' Answer 31 shows only Label7, so this row is its only way back to menu 25.
            Case Is = 31 : Nodo = 25
            Case Is = 32 : Nodo = 25
            ' Answers 34 to 36 return to their menu 28.
            Case Is = 34 : Nodo = 28
            ' Answer 35 shows only Label7, so this row is its only way back to menu 28.
            Case Is = 35 : Nodo = 28
            Case Is = 36 : Nodo = 28
            ' Any node without a row, including the root, which hides Label7, is sent to node 0.
            Case Else : Nodo = 0
        End Select
        ' The render step runs last so that Ramo takes the new node only after the edge has been
        ' chosen.
        AlberoDeiConsigli()
    End Sub
    ''' <summary>
    ''' Shapes the close button and starts the tree at the root.
    ''' </summary>
    Private Sub Form7_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The path's coordinates are in Button1's own client space, and the Region built from it
        ' clips both drawing and hit-testing.
        Dim bottone As New GraphicsPath
        ' The ellipse is 140 × 50 at (10, 3) inside the 160 × 58 button. That leaves 10 px free on
        ' the left and right, 3 px at the top and 5 px at the bottom. The button is neither drawn
        ' nor clickable outside the ellipse, so resizing Button1 needs new numbers here.
        bottone.AddEllipse(10, 3, 140, 50)
        ' Once this Region is assigned, clicks outside the ellipse no longer reach Button1.Click.
        Button1.Region = New Region(bottone)
        ' Both fields start at 0, so the first click is resolved as a root choice.
        Ramo = 0
        Nodo = 0
        ' The first render reads Form3.Inglese and draws the root with Label7 hidden, so the
        ' window opens showing four questions.
        AlberoDeiConsigli()
    End Sub
End Class
