''' <summary>
''' Le città sepolte e l'inventario, da Form1 -> Form3 -> Form4 -> Form6 come il programma li unisce.
''' The buried cities and the inventory, through the program's own windows.
''' </summary>
Public Class CittaSepolteTests
    Inherits ProvaUi

    Shared ReadOnly Nulla As Action(Of Form) = AstronaviTests.Nulla
    ' Il "Sì" di una domanda. / A question's "Yes".
    Shared ReadOnly Si As Action(Of Form) = Sub(d) d.Controls.OfType(Of Button).First(Function(b) b.Text.Contains("Yes")).PerformClick()
    ' Form4 con OK: la stella scelta come soluzione. / Form4's OK: the star chosen as the solution.
    Shared ReadOnly Ok As Action(Of Form) = Sub(d) Forms.Form4.Button1.PerformClick()
    ' Dall'origine la sonda intelligente va, arriva e scava la città del pianeta 2.
    ' From the origin the smart probe goes, arrives and digs planet 2's city.
    Shared ReadOnly Scavo() As Action(Of Form) = {Nulla}.Concat(AstronaviTests.Viaggio).Concat({Nulla, Sub(d) Forms.Form6.Button7.PerformClick()}).ToArray()

    Private Shared Sub Scava(g As Form3, s As Integer)
        g.ApriStella(g.OriginStar)
        AstronaviTests.Parti(g, 2, s, AstronaviTests.Tutto)
        AstronaviTests.Arriva(g)
        g.Button6.PerformClick()
    End Sub

    <Fact>
    Sub LaStellaGiustaRisolveLEnigmaELaSondaScavaLaCitta()
        Dim citta As Integer, d As Double, zona As String = ""
        Dim testi = AstronaviTests.Gioca(
            Sub(g)
                citta = g.StelleCsepolte(0)
                d = CInt(Math.Sqrt((g.ColonneGalassia(citta) - g.ColonneGalassia(g.OriginStar)) ^ 2 + (g.RigheGalassia(citta) - g.RigheGalassia(g.OriginStar)) ^ 2) * 100) / 100
                zona = "AB"(g.SubSettoreG(citta) \ 4) & "-" & (g.SubSettoreG(citta) Mod 4 + 1)
                g.DirittiEnigma(0) = True
                g.Button12.PerformClick()
                g.ApriStella(g.StelleCsepolte(1))
                g.Button12.PerformClick()
                Assert.False(g.DirittiEsp(0))
                g.ApriStella(citta)
                g.Button12.PerformClick()
                Assert.Equal({True, False, 100}, {g.DirittiEsp(0), g.RisolviEg, g.IpotesiStella})
                Scava(g, citta)
                Assert.Equal({1, 0}, {g.ContaReperti2(0), g.MappaDeiPianeti(citta * 4 + 1, 8)})
                Assert.True(g.Esplorata(0))
            End Sub, {Nulla, Si, Ok, Nulla, Nulla, Si, Ok, Nulla, Nulla}.Concat(Scavo).ToArray())
        Assert.Contains($"PUZZLE 1: SUB-SECTOR {zona}, ABOUT {d} LIGHT-YEARS - TO BE SOLVED", testi(2))
        Assert.Contains("THE CHOSEN STAR IS NOT THE SOLUTION", testi(6))
        Assert.Contains("TO BE SOLVED", testi(6))
        Assert.Contains("PUZZLE 1 SOLVED", testi(10))
        Assert.DoesNotContain(testi, Function(x) x.Contains("UNTIL THE PUZZLE"))
    End Sub

    <Fact>
    Sub NellExtraDopoCinqueCittaSiScavanoLaSestaELaSettima()
        Dim testi = Avvia(New Action(Of Form)() {
            Sub(f)
                Forms.Form1.RadioButton28.PerformClick() 'Extra
                Forms.Form1.Button4.PerformClick()
            End Sub,
            Sub(g)
                With Forms.Form3
                    .ContaReperti2(0) = 5
                    .Button12.PerformClick()
                    Assert.True(.DueCittaG And .VisDueCitta)
                    Scava(Forms.Form3, .StSepolta2)
                    Assert.Equal(6, .ContaReperti2(0))
                    Assert.True(.Esplorata(1))
                End With
            End Sub, Nulla}.Concat(Scavo).ToArray())
        Assert.Contains("SEVENTH BURIED CITIES: " & Forms.Form3.NomeStella(Forms.Form3.StSepolta1) & ", " & Forms.Form3.NomeStella(Forms.Form3.StSepolta2), testi(2))
    End Sub

    <Fact>
    Sub LaGestionePlanetariaMostraIManufatti()
        Dim testi = AstronaviTests.Gioca(Sub(g)
                                             g.ManufattiCiv(0, 3) = 2
                                             g.ManufattiCiv(0, 11) = 1
                                             g.Button5.PerformClick()
                                         End Sub, Sub(f6) Forms.Form6.Button2.PerformClick())
        Assert.Contains("STAR MAP: 2", testi(3))
        Assert.Contains("COLORED ICON: 1", testi(3))
        Assert.Contains("JADE STAR: 0", testi(3))
    End Sub
End Class
