''' <summary>
''' Le astronavi, da Form1 -> Form3 -> Form4 -> Form6 come il programma le unisce.
''' The ships, through Form3, Form4 and Form6 as the program joins them.
''' </summary>
Public Class AstronaviTests
    Inherits ProvaUi

    ''' <summary>
    ''' A step that leaves its window alone, holding a place in the window sequence.
    ''' </summary>
    Friend Shared ReadOnly Nulla As Action(Of Form) = Sub(d)
                                               End Sub
    ''' <summary>
    ''' Clicks Form4's Button2 whatever window is passed in.
    ''' </summary>
    Friend Shared ReadOnly Clic As Action(Of Form) = Sub(d) Forms.Form4.Button2.PerformClick()
    ' Finestre di Parti: costruita, viaggio deciso, Form4 prima stella, Form4 seconda stella e
    ' conferma (tempo di viaggio, partita). / Windows of Parti.
    Friend Shared ReadOnly Viaggio() As Action(Of Form) = {Nulla, Nulla, Clic, Sub(d)
                                                                                 Clic(d)
                                                                                 Clic(d)
                                                                             End Sub, Nulla, Nulla}

    ' Form1 apre Form3 con una galassia nuova; passo gioca in Form3, le altre finestre seguono.
    Friend Shared Function Gioca(passo As Action(Of Form3), ParamArray finestre() As Action(Of Form)) As List(Of String)
        ' Form1's Button4 always comes first and the Form3 step second, so every window step a
        ' test passes lines up after those two.
        Return Avvia(New Action(Of Form)() {Sub(f) Forms.Form1.Button4.PerformClick(), Sub(f) passo(Forms.Form3)}.Concat(finestre).ToArray())
    End Function

    Private Shared Function Distanza(g As Form3, a As Integer, b As Integer) As Double
        ' Squared grid distance with no square root, which is enough for ordering and comparing
        ' because the root keeps order; columns 3 and 6 with rows 2 and 6 give 9 + 16 = 25.
        Return (g.ColonneGalassia(a) - g.ColonneGalassia(b)) ^ 2 + (g.RigheGalassia(a) - g.RigheGalassia(b)) ^ 2
    End Function

    ' La stella senza culture più vicina all'origine. / The empty star nearest the origin.
    Private Shared Function Vicina(g As Form3) As Integer
        ' Takes stars 0 to 79 whose first row has 100 in column 1; OrderBy is stable, so on a tie
        ' the lower star index wins, and First throws if no star qualifies.
        Return Enumerable.Range(0, 80).Where(Function(s) g.MappaDeiPianeti(s * 4, 1) = 100).OrderBy(Function(s) Distanza(g, s, g.OriginStar)).First()
    End Function

    ' Con i progressi dati costruisce il tipo nella stella scelta (all'inizio l'origine).
    ' With the given discoveries, builds the type at the selected star (the origin at first).
    Private Shared Sub Costruisci(g As Form3, tipo As Integer, ParamArray scoperte() As Integer)
        ' Only the first scoperte.Length entries are overwritten, so with no arguments
        ' StoricoScoperte keeps whatever earlier calls wrote.
        scoperte.CopyTo(g.StoricoScoperte, 0)
        ' Item tipo - 1 is chosen, so type 1 is the first item; the same number then appears in
        ' ViaggioAsG column 0, as the first test asserts.
        g.ComboBox1.SelectedIndex = tipo - 1
        g.Button9.PerformClick()
    End Sub

    ' La nave scelta parte (Form4) dall'origine per dest. / The chosen ship leaves for dest.
    Private Shared Sub Manda(g As Form3, dest As Integer)
        g.Button10.PerformClick()
        g.ApriStella(g.OriginStar)
        g.ApriStella(dest)
    End Sub

    Friend Shared Sub Parti(g As Form3, tipo As Integer, dest As Integer, ParamArray scoperte() As Integer)
        Costruisci(g, tipo, scoperte)
        Manda(g, dest)
    End Sub

    ' Anni finché la nave scelta arriva, poi Form4 della stella d'arrivo. / Years until it arrives.
    Friend Shared Sub Arriva(g As Form3)
        Do
            ' Do...Loop Until always runs at least one year, and the Turno > 300 limit ends the
            ' loop if the ship never reaches its mission.
            g.Button1.PerformClick()
        Loop Until g.CercaMissioni(g.IxAstro) OrElse g.Turno > 300
        ' Column 2 holds the destination star, as the launch assertion in the first test shows.
        g.ApriStella(g.ViaggioAsG(g.IxAstro, 2))
    End Sub

    Private Shared Function Colore(g As Form3, s As Integer) As Drawing.Color
        ' Form6 draws its 16-pixel circles from col * 10 - 3, so col * 10 + 5 is their centre (-3
        ' + 8); DirectCast fails unless the image is a Bitmap.
        Return DirectCast(g.PictureBox1.Image, Drawing.Bitmap).GetPixel(g.ColonneGalassia(s) * 10 + 5, g.RigheGalassia(s) * 10 + 5)
    End Function

    Friend Shared ReadOnly Tutto() As Integer = {37, 38, 29, 49, 50, 51, 52, 53}

    <Fact>
    Sub UnaSondaParteArrivaECompieLaMissione()
        Dim dest As Integer
        Gioca(Sub(g)
                  dest = Vicina(g)
                  Parti(g, 1, dest, 37, 38)
                  ' Right after launch, row 0 reads type 1, the origin, the destination, the
                  ' origin again in column 3, and 2 in column 4.
                  Assert.Equal({1, g.OriginStar, dest, g.OriginStar, 2}, Enumerable.Range(0, 5).Select(Function(c) g.ViaggioAsG(0, c)))
                  Arriva(g)
                  Assert.Equal(2, g.VisibilitaStelle(dest, 0))
                  Assert.Contains("READY FOR A MISSION", g.ListBox1.Text)
                  g.Button5.PerformClick()
                  Assert.Equal(100, g.ViaggioAsG(0, 0))
                  Assert.Equal(0, g.ListBox1.Items.Count)
              End Sub, Viaggio.Concat({Nulla, Sub(d) Forms.Form6.Button5.PerformClick()}).ToArray())
    End Sub

    <Fact>
    Sub UnaColoniaColonizzaUnPianetaLiberoColColoreDelGiocatore()
        Dim dest As Integer
        Gioca(Sub(g)
                  dest = Vicina(g)
                  ' The colony goes to dest's second row (dest * 4 + 1); columns 3 and 8 are set
                  ' first so the test does not hang on generated values.
                  g.MappaDeiPianeti(dest * 4 + 1, 3) = 1000
                  g.MappaDeiPianeti(dest * 4 + 1, 8) = 0
                  Parti(g, 7, dest, Tutto)
                  Arriva(g)
                  Assert.NotEqual(Colore(g, g.OriginStar), Colore(g, dest))
                  g.Button6.PerformClick()
                  ' Eight settlers, matching the 8 that Form6 returns to a planet when a type 7 is
                  ' dismantled.
                  Assert.Equal({g.GruppoStellare, 8}, {g.MappaDeiPianeti(dest * 4 + 1, 1), g.MappaDeiPianeti(dest * 4 + 1, 2)})
                  Assert.Equal(Colore(g, g.OriginStar), Colore(g, dest))
              End Sub, Viaggio.Concat({Nulla, Sub(d) Forms.Form6.Button7.PerformClick()}).ToArray())
    End Sub

    <Fact>
    Sub UnaBaseTerraformaUnPianetaDelSuoTipo()
        Dim dest As Integer
        Gioca(Sub(g)
                  dest = Vicina(g)
                  ' The star's type string is fixed first so the result does not hang on the
                  ' generated galaxy.
                  g.TipoDeiPianeti(dest) = "KKKK"
                  Parti(g, 12, dest, Tutto)
                  Arriva(g)
                  g.Button6.PerformClick()
                  ' Five columns of the second row are checked at once, with column 17 expected to
                  ' be 21 turns past the current Turno.
                  Assert.Equal({g.GruppoStellare, 0, 750, 3, g.Turno + 21}, {1, 2, 3, 16, 17}.Select(Function(c) g.MappaDeiPianeti(dest * 4 + 1, c)))
              End Sub, Viaggio.Concat({Nulla, Sub(d) Forms.Form6.Button7.PerformClick()}).ToArray())
    End Sub

    <Fact>
    Sub UnaSondaIntelligenteEsploraUnReperto()
        Dim dest As Integer
        Gioca(Sub(g)
                  dest = Vicina(g)
                  g.MappaDeiPianeti(dest * 4 + 1, 8) = 1
                  Parti(g, 2, dest, Tutto)
                  Arriva(g)
                  g.Button6.PerformClick()
                  Assert.Equal(0, g.MappaDeiPianeti(dest * 4 + 1, 8))
                  Assert.Equal(100, g.ViaggioAsG(0, 0))
              End Sub, Viaggio.Concat({Nulla, Sub(d) Forms.Form6.Button7.PerformClick()}).ToArray())
    End Sub

    <Fact>
    Sub UnaNaveDiplomaticaApreUnAmbasciataPoiInviaUnaDelegazione()
        Dim testi = Gioca(Sub(g)
                              ' Picks the culture among 1 to 7 whose star is nearest the origin,
                              ' with ties going to the lower index.
                              Dim c = Enumerable.Range(1, 7).OrderBy(Function(i) Distanza(g, g.OttoCulture(i, 1), g.OriginStar)).First()
                              Dim dest = g.OttoCulture(c, 1)
                              Costruisci(g, 4, Tutto)
                              ' After this, two type-4 ships exist: one from Costruisci and one
                              ' from Parti, which builds again before sending.
                              Parti(g, 4, dest)
                              g.ListBox1.SelectedIndex = 0
                              ' The first list entry is sent as well; Viaggio.Skip(1) in the
                              ' window steps drops the build window, since this launch builds
                              ' nothing.
                              Manda(g, dest)
                              Arriva(g)
                              g.Button5.PerformClick()
                              Assert.True(g.Ambasciate(c))
                              g.ListBox1.SelectedIndex = 0
                              ' A second Button5 on the first entry must use up the last ship,
                              ' leaving the list empty.
                              g.Button5.PerformClick()
                              Assert.Equal(0, g.ListBox1.Items.Count)
                          End Sub, {Nulla}.Concat(Viaggio).Concat(Viaggio.Skip(1)).Concat({Nulla, Sub(d) Forms.Form6.Button7.PerformClick(), Nulla, Nulla, Nulla, Sub(d) Forms.Form6.Button7.PerformClick()}).ToArray())
        ' The delegation and embassy messages are the third and second strings from the end, so
        ' any window added after them shifts these indices.
        Assert.Contains("NEW DELEGATION", testi(testi.Count - 3))
        Assert.Contains("AMBASSAD", testi(testi.Count - 2))
    End Sub

    <Fact>
    Sub UnaNaveInOrbitaSiSmantellaUnAltraTornaAlloSpazioporto()
        Gioca(Sub(g)
                  Costruisci(g, 7, Tutto)
                  ' A type 7 costs 8 of the origin's 80; Button5 then dismantles it through
                  ' Form6's Button6, whose +8 brings 72 back to 80.
                  Assert.Equal(72, g.MappaDeiPianeti(g.OriginStar * 4, 2))
                  g.Button5.PerformClick()
                  Assert.Equal(80, g.MappaDeiPianeti(g.OriginStar * 4, 2))
                  Parti(g, 3, Vicina(g))
                  Arriva(g)
                  g.Button6.PerformClick()
                  ' Button6 at the destination sets column 4 to 4, and years then pass until it
                  ' reads 3, with columns 1 to 3 all on the origin.
                  Assert.Equal(4, g.ViaggioAsG(0, 4))
                  Do
                      g.Button1.PerformClick()
                  Loop Until g.ViaggioAsG(0, 4) = 3
                  Assert.Equal({g.OriginStar, g.OriginStar, g.OriginStar}, {1, 2, 3}.Select(Function(c) g.ViaggioAsG(0, c)))
              End Sub, New Action(Of Form)() {Nulla, Sub(d) Forms.Form6.Button6.PerformClick(), Nulla}.Concat(Viaggio).Concat({Nulla, Sub(d) Forms.Form6.Button5.PerformClick()}).ToArray())
    End Sub

    <Fact>
    Sub UnaNaveCambiaSpazioportoVersoUnaColoniaPiuVicina()
        Gioca(Sub(g)
                  Dim vuote = Enumerable.Range(0, 80).Where(Function(s) g.MappaDeiPianeti(s * 4, 1) = 100)
                  ' dest is the empty star nearest the origin that has another empty star at least
                  ' as near to it as the origin is.
                  Dim dest = vuote.OrderBy(Function(s) Distanza(g, s, g.OriginStar)).First(Function(s) vuote.Any(Function(x) x <> s AndAlso Distanza(g, s, x) <= Distanza(g, s, g.OriginStar)))
                  ' colonia is the empty star nearest dest, so by the way dest was chosen it is no
                  ' farther from dest than the origin is.
                  Dim colonia = vuote.Where(Function(s) s <> dest).OrderBy(Function(s) Distanza(g, dest, s)).First()
                  g.MappaDeiPianeti(colonia * 4 + 1, 1) = g.GruppoStellare
                  g.MappaDeiPianeti(colonia * 4 + 1, 2) = 5
                  g.MappaDeiPianeti(colonia * 4 + 1, 3) = 1000
                  ' PopDecim gets the same 5 as column 2, keeping the two population totals equal
                  ' the way Form6 does.
                  g.PopDecim(colonia * 4 + 1) = 5
                  Parti(g, 3, dest, Tutto)
                  Arriva(g)
                  g.Button6.PerformClick()
                  ' Button6 at dest sets column 4 to 5; after one year, choosing dest and then
                  ' colonia in Form4 moves it to 6.
                  Assert.Equal(5, g.ViaggioAsG(0, 4))
                  g.Button1.PerformClick()
                  g.Button10.PerformClick()
                  g.ApriStella(dest)
                  g.ApriStella(colonia)
                  Assert.Equal(6, g.ViaggioAsG(0, 4))
                  Do
                      g.Button1.PerformClick()
                  Loop Until g.ViaggioAsG(0, 4) = 3
                  Assert.False(g.SpNuovoScelto)
                  Assert.Equal({colonia, colonia, colonia}, {1, 2, 3}.Select(Function(c) g.ViaggioAsG(0, c)))
              End Sub, Viaggio.Concat({Nulla, Sub(d) Forms.Form6.Button4.PerformClick(), Nulla}).Concat(Viaggio.Skip(1)).ToArray())
    End Sub

    <Fact>
    Sub SenzaProgressiOSpazioportoNonSiCostruisce()
        Dim testi = Gioca(Sub(g)
                              Costruisci(g, 2)
                              ' Only slot 0 gets 53 here, and the next call passes nothing, so
                              ' that 53 stays in place for the type 1 build.
                              Costruisci(g, 7, 53)
                              g.ApriStella(Vicina(g))
                              Costruisci(g, 1)
                              ' None of the three builds may add a ship, and their three refusals
                              ' show up at indices 2, 3 and 5 of the returned strings.
                              Assert.Equal(0, g.ListBox1.Items.Count)
                          End Sub)
        Assert.Contains("PROGRESSES", testi(2))
        Assert.Contains("NUCLEAR FUSION", testi(3))
        Assert.Contains("INHABITED PLANETS", testi(5))
    End Sub

    ' Testa o croce dà sempre 0. / The coin toss always gives 0.
    Private Class Testa
        Inherits Random
        Public Overrides Function [Next](a As Integer, b As Integer) As Integer
            ' Only the two-argument Next is overridden, and only calls with upper bound 2 are
            ' forced to 0; every other range draws normally.
            Return If(b = 2, 0, MyBase.Next(a, b))
        End Function
    End Class

    <Fact>
    Sub SenzaComunicazioniFtlUnaNaveVersoUnaStellaGrigiaPuoPerdersi()
        Dim testi = Gioca(Sub(g)
                              Dim dest = Vicina(g)
                              ' Swapped in before the launch, so every Next call with upper bound
                              ' 2 made through Sorteggio returns 0.
                              g.Sorteggio = New Testa()
                              ' Only 37 is given here, where the first test also passes 38.
                              Parti(g, 1, dest, 37)
                              Do
                                  g.Button1.PerformClick()
                              Loop Until g.ViaggioAsG(0, 0) = 100 OrElse g.CercaMissioni(0)
                              Assert.Equal(0, g.VisibilitaStelle(dest, 0))
                          End Sub, Viaggio)
        Assert.Contains(testi, Function(x) x.Contains("LOST IN SPACE"))
    End Sub

    <Fact>
    Sub InIngleseIlViaggioInterplanetarioBloccaForm4()
        Gioca(Sub(g)
                  Costruisci(g, 1)
                  Manda(g, g.OriginStar)
                  g.Button5.PerformClick()
                  Assert.Equal({g.OriginStar, g.OriginStar, 2}, {1, 2, 4}.Select(Function(c) g.ViaggioAsG(0, c)))
                  g.ApriStella(g.OriginStar)
                  ' Reopening the origin's Form4 must now show the moving-ship caption on Button2,
                  ' in English.
                  Assert.Equal("SPACESHIP ON THE MOVE", Forms.Form4.Button2.Text)
              End Sub, Nulla, Nulla, Clic, Clic, Nulla, Sub(d) Forms.Form6.Button3.PerformClick(), Nulla, Clic)
    End Sub

    <Fact>
    Sub ConUnViaggioDecisoForm6NonOffreLOrbita()
        Gioca(Sub(g)
                  Costruisci(g, 1)
                  g.Button10.PerformClick()
                  ' Button10 is followed straight away by Button5 with no star chosen, and the
                  ' third window step checks that Form6 hides Button4.
                  g.Button5.PerformClick()
              End Sub, Nulla, Nulla, Sub(d) Assert.False(Forms.Form6.Button4.Visible))
    End Sub

    <Fact>
    Sub DopoUnViaggioAnnullatoIlSeguenteAttendeLaConferma()
        Gioca(Sub(g)
                  ' Negating the distance sorts in descending order, so lontana is the star
                  ' farthest from the origin.
                  Dim lontana = Enumerable.Range(0, 80).OrderBy(Function(s) -Distanza(g, s, g.OriginStar)).First()
                  Parti(g, 1, lontana, 32)
                  ' One year passes between the first launch and the second Manda to the same
                  ' star.
                  g.Button1.PerformClick()
                  Manda(g, lontana)
                  ' Column 4 at 3 and the confirm caption show that the second trip is waiting for
                  ' confirmation.
                  Assert.Equal(3, g.ViaggioAsG(0, 4))
                  Assert.Equal("CONFIRM SPACESHIP TRAVEL", Forms.Form4.Button2.Text)
              End Sub, Nulla, Nulla, Clic, Sub(d)
                                               Clic(d)
                                               Clic(d)
                                               ' This window gets a Button1 click after the two
                                               ' Button2 clicks, which Viaggio never does.
                                               Forms.Form4.Button1.PerformClick()
                                           End Sub, Nulla, Nulla, Nulla, Clic, Clic)
    End Sub

End Class
