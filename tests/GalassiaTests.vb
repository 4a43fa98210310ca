''' <summary>La galassia nuova e le finestre che Form3 apre. / The new galaxy and the windows Form3 opens.</summary>
Public Class GalassiaTests
    Inherits ProvaUi

    ' Apre Form3 dal menu e passa le finestre ai passi. / Opens Form3 from the menu and hands on the windows.
    Private Function Gioca(ParamArray passi() As Action(Of Form)) As List(Of String)
        ' Prepends a step that clicks Button4 on the first window Avvia hands over (Form1), so the
        ' caller's passi(0) gets the next window that opens, which these tests treat as Form3.
        Return Avvia({CType(Sub(f) Forms.Form1.Button4.PerformClick(), Action(Of Form))}.Concat(passi).ToArray())
    End Function

    ' Un click sulla mappa al centro della stella s. / A map click at the centre of star s.
    Friend Shared Sub ClickStella(s As Integer)
        With Forms.Form3
            ' MouseClick can't be raised from outside, so the protected OnMouseClick is invoked by
            ' reflection; the point is column*10+5, row*10+5, so a star at column 3, row 7 is
            ' clicked at (35, 75).
            GetType(Control).GetMethod("OnMouseClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(.PictureBox1,
                {New MouseEventArgs(MouseButtons.Left, 1, .ColonneGalassia(s) * 10 + 5, .RigheGalassia(s) * 10 + 5, 0)})
        End With
    End Sub

    <Fact>
    Sub UnaGalassiaNuovaNasceDalleScelteDelMenu()
        Avvia(Sub(f)
                  Forms.Form1.RadioButton13.PerformClick() 'verde
                  Forms.Form1.RadioButton28.PerformClick() 'Extra: 12 reperti
                  Forms.Form1.Button4.PerformClick()
              End Sub,
              Sub(g)
                  With Forms.Form3
                      ' column*100+row is a key for each cell while rows stay below 100, so 80
                      ' distinct keys mean no two stars share a cell.
                      Assert.Equal(80, Enumerable.Range(0, 80).Select(Function(s) .ColonneGalassia(s) * 100 + .RigheGalassia(s)).Distinct().Count())
                      ' Each of the 320 planet rows holds its star in column 0, four rows per
                      ' star: row 13 belongs to star 13\4 = 3.
                      Assert.All(Enumerable.Range(0, 320), Sub(i) Assert.Equal(i \ 4, .MappaDeiPianeti(i, 0)))
                      Assert.Equal(8, Enumerable.Range(0, 8).Select(Function(i) .OttoCulture(i, 0)).Distinct().Count())
                      Assert.Equal({ .GruppoStellare, 2}, { .OttoCulture(0, 0), .GsColore(0, 1)})
                      ' Stars come in groups of five, so an origin at star 17 gives group 17\5 =
                      ' 3.
                      Assert.Equal(.GruppoStellare, .OriginStar \ 5)
                      ' The origin's first planet row is OriginStar*4; the 80 in column 2 is the
                      ' population that Form6 later shows.
                      Assert.Equal({ .GruppoStellare, 80}, { .MappaDeiPianeti(.OriginStar * 4, 1), .MappaDeiPianeti(.OriginStar * 4, 2)})
                      ' With Extra, exactly 12 rows carry a 1 in column 8, matching the 12 finds
                      ' in the menu comment.
                      Assert.Equal(12, Enumerable.Range(0, 320).Count(Function(i) .MappaDeiPianeti(i, 8) = 1))
                      Assert.Equal(7, Enumerable.Range(0, 320).Count(Function(i) .MappaDeiPianeti(i, 8) = 5))
                      Assert.Equal(2, .VisibilitaStelle(.OriginStar, 0))
                      Assert.All(.StoricoScoperte, Sub(x) Assert.Equal(100, x))
                      Assert.Equal("YEAR 2500", .Label1.Text)
                  End With
              End Sub)
    End Sub

    <Fact>
    Sub UnClickApreLaStellaEDueStelleDannoLaDistanza()
        Dim a, b As Integer
        Gioca(Sub(g)
                  a = Forms.Form3.OriginStar
                  ' Mod 80 wraps, so an origin of 79 gives 0 as the second star.
                  b = (a + 1) Mod 80
                  ' Each click opens a Form4 of its own, and the clicks run in turn: the second
                  ' step must close the first window before ClickStella(b) opens the next.
                  ClickStella(a)
                  ClickStella(b)
              End Sub,
              Sub(f4)
                  Assert.Equal(Forms.Form3.NomeStella(a), Forms.Form4.Label2.Text & " " & Forms.Form4.Label3.Text)
                  Assert.StartsWith("STAR OF THE ", Forms.Form4.Label4.Text)
                  Forms.Form4.Button2.PerformClick()
                  ' Button2 leaves Cliccato set, and the test expects the next star's window to
                  ' report the distance from this first star.
                  Assert.True(Forms.Form3.Cliccato)
              End Sub,
              Sub(f4)
                  Assert.Equal("UNKNOWN STAR", Forms.Form4.Label4.Text)
                  Forms.Form4.Button2.PerformClick()
                  With Forms.Form3
                      ' Rounded to two decimals by CInt(x*100)/100: dx 1 and dy 1 give 1.41421...,
                      ' then 141, then 1.41. This must match the program's own rounding, or
                      ' EndsWith fails.
                      Dim d = CInt(Math.Sqrt((.ColonneGalassia(a) - .ColonneGalassia(b)) ^ 2 + (.RigheGalassia(a) - .RigheGalassia(b)) ^ 2) * 100) / 100
                      Assert.EndsWith("ABOUT " & d & " LIGHT-YEARS", Forms.Form4.Label7.Text)
                  End With
              End Sub)
    End Sub

    <Fact>
    Sub UnPianetaSiApreConNomeDatiEImmagine()
        Gioca(Sub(g) Forms.Form3.Button5.PerformClick(),
              Sub(f6)
                  ' Group 0 gives "FAVOLOSIA" and any other group "GEOLANDIA", followed by the
                  ' origin star's name and its first planet, numbered 1.
                  Assert.StartsWith(If(Forms.Form3.GruppoStellare = 0, "FAVOLOSIA", "GEOLANDIA") & " - " & Forms.Form3.NomeStella(Forms.Form3.OriginStar) & " 1", Forms.Form6.Label1.Text)
                  Assert.Contains("POPULATION: 80", Forms.Form6.Label2.Text)
                  Assert.NotNull(Forms.Form6.PictureBox1.Image)
                  ' Button5 selects the origin's first planet row, OriginStar*4.
                  Assert.Equal(Forms.Form3.OriginStar * 4, Forms.Form3.IxPianeta)
              End Sub)
    End Sub

    <Fact>
    Sub IlConsigliereApreIlPrimoMenuERisponde()
        Gioca(Sub(g) Forms.Form3.Button2.PerformClick(),
              Sub(f7)
                  Assert.Equal("1. WHO ARE YOU?", Forms.Form7.Label3.Text)
                  Assert.NotNull(Forms.Form7.PictureBox1.Image)
                  ' A Label has no PerformClick, so its protected OnClick is invoked by
                  ' reflection; the first menu entry then turns into a "GO BACK" entry and hides
                  ' Label4.
                  GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Forms.Form7.Label3, {EventArgs.Empty})
                  Assert.Equal("1. GO BACK", Forms.Form7.Label3.Text)
                  Assert.False(Forms.Form7.Label4.Visible)
              End Sub)
    End Sub

    <Fact>
    Sub RicercaESviluppoSiSfoglianoEAvviano()
        Gioca(Sub(g) Forms.Form3.Button3.PerformClick(),
              Sub(f9)
                  With Forms.Form9
                      Assert.Equal("POETRY", .Label9.Text)
                      .Button7.PerformClick() 'avanti
                      Assert.Equal(1, Forms.Form3.Progresso)
                      .Button8.PerformClick() 'avvia
                      Assert.True(Forms.Form3.AvviaRicerca)
                      ' Button2 toggles: the first click adds research structure 0 and raises
                      ' StruCnt to 1, and the second click removes it again.
                      .Button2.PerformClick() 'strutture di ricerca
                      Assert.Equal({True, 1}, {Forms.Form3.InvStru(0), Forms.Form3.StruCnt})
                      .Button2.PerformClick()
                      Assert.Equal({False, 0}, {Forms.Form3.InvStru(0), Forms.Form3.StruCnt})
                  End With
              End Sub)
    End Sub

    <Fact>
    Sub UnSecondoGiocoRicominciaDaZeroNellaNuovaLingua()
        Dim testi = Avvia(Sub(f)
                              ' The first click opens a game in English, whose Form3 takes the
                              ' step that sets counters to nonzero; the menu then switches to
                              ' Italian and opens a second game.
                              Forms.Form1.Button4.PerformClick()
                              Forms.Form1.RadioButton3.PerformClick() 'italiano
                              Forms.Form1.Button4.PerformClick()
                          End Sub,
                          Sub(g)
                              With Forms.Form3
                                  .RicercaCult(3) = 5 : .ScoperteCult(3, 0) = 11 : .StruttureCult(2, 1) = 4 : .AccordiGioc = 2
                              End With
                          End Sub,
                          Sub(g)
                              With Forms.Form3
                                  Assert.Equal(15, .ComboBox1.Items.Count)
                                  Assert.Equal("SONDA SEMPLICE", .ComboBox1.Text)
                                  ' Every counter set in the first game must be back to zero in
                                  ' the second game.
                                  Assert.Equal(0, .RicercaCult.Sum() + .ScoperteCult.Cast(Of Integer).Sum() + .StruttureCult.Cast(Of Integer).Sum() + .AccordiGioc)
                                  ' The last of the 15 items. Button9 then opens a message box,
                                  ' window 3 after Form1 and the two Form3s, whose text must be
                                  ' Italian.
                                  .ComboBox1.SelectedIndex = 14
                                  .Button9.PerformClick()
                              End With
                          End Sub)
        Assert.StartsWith("NON HAI ANCORA I PROGRESSI", testi(3))
    End Sub
End Class
