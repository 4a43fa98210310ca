''' <summary>L'anno che passa e la fine del gioco, da Form1 -> Form3 -> "anno successivo". / The year and the end.</summary>
Public Class AnnoTests
    Inherits ProvaUi

    ' Apre Form3 dal menu e passa le finestre ai passi. / Opens Form3 from the menu and hands on the windows.
    Private Function Gioca(ParamArray passi() As Action(Of Form)) As List(Of String)
        ' The Form1 step is cast to Action(Of Form) so the array literal gets that element type,
        ' and Concat puts the caller's steps after it before ToArray hands the whole sequence to
        ' Avvia.
        Return Avvia({CType(Sub(f) Forms.Form1.Button4.PerformClick(), Action(Of Form))}.Concat(passi).ToArray())
    End Function

    ''' <summary>
    ''' Each year is one click of Form3's Button1; with n of 0 or less the loop body never runs.
    ''' </summary>
    Private Shared Sub Anni(n As Integer)
        For i = 1 To n
            Forms.Form3.Button1.PerformClick()
        Next
    End Sub

    <Fact>
    Sub LAnnoSuccessivoAvanzaLAnnoSullaMappa()
        Gioca(Sub(g)
                  Anni(1)
                  ' One click from a new game gives "YEAR 2501" and Turno 1, so the shown year is
                  ' 2500 plus Turno.
                  Assert.Equal({"YEAR 2501", "1"}, {Forms.Form3.Label1.Text, CStr(Forms.Form3.Turno)})
              End Sub)
    End Sub

    <Fact>
    Sub UnaRicercaFinisceInUnaScopertaMostrataDaForm10()
        Gioca(Sub(g)
                  ' Button3 is clicked before any year passes, and the checks below read the state
                  ' 100 clicks later.
                  Forms.Form3.Button3.PerformClick()
                  Anni(100)
                  With Forms.Form3
                      Assert.Equal({0, 100}, { .StoricoScoperte(0), .StoricoScoperte(1)})
                      Assert.Equal({1, 2, 3, 100}, .OpzioniCultura.Take(4))
                      Assert.False(.AvviaRicerca)
                  End With
              End Sub,
              Sub(f9) Forms.Form9.Button8.PerformClick(),
              Sub(f10) Assert.Contains("POETRY", Forms.Form10.Label2.Text))
    End Sub

    <Fact>
    Sub LeStruttureAcceseInForm9CresconoNegliAnni()
        Gioca(Sub(g)
                  Forms.Form3.Button3.PerformClick()
                  Anni(100)
                  With Forms.Form3
                      ' Only the research structures are expected to grow; the other three
                      ' counters must stay at 0.
                      Assert.True(.nStruttureRicerca > 0)
                      Assert.Equal({0, 0, 0}, { .StFelicita, .StEstrazione, .StAccumulo})
                  End With
              End Sub,
              Sub(f9) Forms.Form9.Button2.PerformClick())
    End Sub

    <Fact>
    Sub LePopolazioniCresconoVersoIlTettoAlimentare()
        Gioca(Sub(g)
                  With Forms.Form3
                      ' Rows come four per star, so OriginStar * 4 is the origin star's first row;
                      ' k is that row's column 3, read before the year passes.
                      Dim r = .OriginStar * 4, k = .MappaDeiPianeti(r, 3)
                      Anni(1)
                      ' Expected growth is 4% of 80 scaled by (1 - 80 / k), then floored: with k =
                      ' 160 this is 80 + 3.2 * 0.5 = 81.6, so 81.
                      Assert.Equal(CInt(Math.Floor(80 + 3.2 * (1 - 80 / k))), .MappaDeiPianeti(r, 2))
                      ' OttoCulture(c, 1) serves as a star index for cultures 1 to 7, and each of
                      ' those stars' first rows must reach at least 81 but stay within 1000.
                      Assert.All(Enumerable.Range(1, 7), Sub(c) Assert.InRange(.MappaDeiPianeti(.OttoCulture(c, 1) * 4, 2), 81, 1000))
                  End With
              End Sub)
    End Sub

    <Fact>
    Sub UnoScambioCulturaleGuadagnaCooperazioniOgniAnno()
        Dim testi = Gioca(Sub(g)
                              With Forms.Form3
                                  .StoricoScoperte(0) = 39 'comunicazioni interstellari
                                  .Button3.PerformClick()
                                  GalassiaTests.ClickStella(.OriginStar)
                                  ' The second click on the origin star is what turns
                                  ' AttivaScambioIS on, as the next line checks; a click on
                                  ' another star then fills exchange slot 0.
                                  GalassiaTests.ClickStella(.OriginStar)
                                  Assert.True(.AttivaScambioIS)
                                  GalassiaTests.ClickStella(.OttoCulture(1, 1))
                                  ' Slot 0 records the origin as star A, culture 1's star as star
                                  ' B, culture 1 itself, and no cooperation gained yet.
                                  Assert.Equal({ .OriginStar, .OttoCulture(1, 1), 1, 0}, { .StellaAS(0), .StellaBS(0), .StellaCult(0), .GuadagnoCooper(0)})
                                  Assert.False(.AttivaScambioIS)
                                  Anni(2)
                                  ' 0% il primo anno, poi almeno 1%. / 0% the first year, then at least 1%.
                                  Assert.Equal(0.01F, .CoopScambi(0))
                                  Assert.Equal(1, .GuadagnoCooper(0))
                              End With
                          End Sub,
                          Sub(f9) GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Forms.Form9.Label14, {EventArgs.Empty}),
                          Sub(m) Return,
                          Sub(f4) Forms.Form4.Button1.PerformClick())
        ' The returned strings are read by position, so these indices hang on the exact number of
        ' windows and messages the steps above produce.
        Assert.Contains("AS THE SECOND STAR OF THE EXCHANGE", testi(6))
        Assert.Contains("HAS BEGUN", testi(8))
    End Sub

    <Fact>
    Sub LUltimoAnnoFinisceIlGiocoEForm19MostraIlVincitore()
        Avvia(Sub(f)
                  Forms.Form1.RadioButton24.PerformClick() '750 anni, vittoria in cultura
                  Forms.Form1.Button4.PerformClick()
              End Sub,
              Sub(g)
                  ' With Turno at 749, one more click ends a 750-year game, and 2500 + 750 gives
                  ' the "Year 3250 AD" checked in Form19.
                  Forms.Form3.Turno = 749
                  Anni(1)
              End Sub,
              Sub(f19)
                  With Forms.Form3
                      Assert.Equal({"Year 3250 AD", "     VICTORY IN CULTURE"}, {Forms.Form19.Label2.Text, Forms.Form19.Label3.Text})
                      Assert.Equal(.OttoCulture(.IxVincitore, 0), .GpVincitore)
                      ' Label5 must begin with the winner's points and a 25% bonus when
                      ' IxVincitore is 0, or 0% for any other index.
                      Assert.StartsWith(.PuntiVincitore & "  Points  +Bonus " & If(.IxVincitore = 0, 25, 0) & "%", Forms.Form19.Label5.Text)
                  End With
              End Sub)
    End Sub

    <Fact>
    Sub LExtraFiniscePrimaConCinqueCultureUnificateESettantaReperti()
        Avvia(Sub(f)
                  Forms.Form1.RadioButton28.PerformClick() 'Extra
                  Forms.Form1.Button4.PerformClick()
              End Sub,
              Sub(g)
                  With Forms.Form3
                      .MembriAccordo = {1, 2, 3, 4, 5}
                      Anni(1)
                      For c = 0 To 7
                          ' Each of the eight cultures gets 5 + 4 = 9, so 72 in all across both
                          ' counters.
                          .ContaReperti1(c) = 5 : .ContaReperti2(c) = 4
                      Next
                      Anni(1)
                  End With
              End Sub,
              Sub(f19)
                  ' Turno 2 shows the game stopped right after the second click.
                  Assert.Equal(2, Forms.Form3.Turno)
                  Assert.Equal("VICTORY IN EXTRA DIPLOMACY", Forms.Form19.Label3.Text)
              End Sub)
    End Sub
End Class
