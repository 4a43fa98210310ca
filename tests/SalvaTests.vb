''' <summary>Salvare un gioco e ricaricarlo. / Saving a game and loading it again.</summary>
Public Class SalvaTests
    Inherits ProvaUi

    ' Anno, scelte, mappa, culture, astronavi, ricerca, strutture, scambi. / The saved game's state.
    Private Shared Function Stato() As String
        With Forms.Form3
            ' Besides Form3, the string includes Form9's AreaTematica and the Galactopedia entry
            ' at the current Progresso, so the research window's state counts too.
            Dim v As IEnumerable(Of Object) = { .Turno, .Inglese, .Livello, .TipoVittoria, .UltimoTurno, .OriginStar, Forms.Form9.AreaTematica, .Progresso, .AvviaRicerca, .StruCnt, .Galactopedia(.Progresso)}
            For Each a As Array In { .MappaDeiPianeti, .PopDecim, .ColonneGalassia, .RigheGalassia, .TipoDeiPianeti, .OttoCulture, .GsColore, .ViaggioAsG, .DateVsG, .OpzioniScienza, .InvStru, .StellaAS, .StellaBS, .CoopScambi, .RicercaCult, .StruttureCult, .ScoperteCult}
                ' Cast enumerates every element, multidimensional arrays in row-major order, so
                ' any changed cell changes the string.
                v = v.Concat(a.Cast(Of Object))
            Next
            Return String.Join(" ", v)
        End With
    End Function

    <Fact>
    Sub UnGiocoSalvatoTornaComEraDopoLaChiusura()
        Dim prima As String = Nothing
        Try
            Avvia(Sub(f)
                      Forms.Form1.RadioButton3.PerformClick() 'italiano
                      Forms.Form1.RadioButton14.PerformClick() 'arancio
                      Forms.Form1.RadioButton20.PerformClick() 'esperto
                      Forms.Form1.RadioButton22.PerformClick() 'armonia
                      Forms.Form1.Button4.PerformClick()
                  End Sub,
                  Sub(g)
                      With Forms.Form3
                          .Button1.PerformClick()
                          .Button3.PerformClick()
                          ' Un'astronave in viaggio, una colonia, uno scambio. / A ship on a voyage, a colony, an exchange.
                          .ViaggioAsG(2, 0) = 6 : .ViaggioAsG(2, 1) = .OriginStar : .ViaggioAsG(2, 2) = 9 : .ViaggioAsG(2, 4) = 2
                          ' Fractional dates make the comparison catch any loss of decimals when
                          ' the game is saved and loaded.
                          .DateVsG(2, 0) = 2501.5 : .DateVsG(2, 1) = 2509.33
                          ' Row 38 is planet 2 of star 38\4 = 9, the same star that the voyage and
                          ' the exchange name.
                          .MappaDeiPianeti(38, 1) = .GruppoStellare : .MappaDeiPianeti(38, 2) = 8 : .PopDecim(38) = 8
                          .StellaAS(0) = .OriginStar : .StellaBS(0) = 9 : .CoopScambi(0) = 0.35
                          .Button4.PerformClick()
                          Assert.Equal("GIOCO SALVATO (ANNO 2501)", .Label1.Text)
                          ' The snapshot is taken right after the save, so it holds exactly the
                          ' saved state.
                          prima = Stato()
                      End With
                  End Sub,
                  Sub(f9)
                      Forms.Form9.RadioButton2.PerformClick() 'scienza
                      Forms.Form9.Button8.PerformClick() 'avvia
                      Forms.Form9.Button2.PerformClick() 'strutture di ricerca
                  End Sub)
            ' Come un nuovo avvio: finestre nuove, impostazioni rilette. / As a new start.
            Azzera()
            ' Reload rereads the stored settings, so the second run depends only on what Button4
            ' wrote.
            My.Settings.Reload()
            Avvia(Sub(f)
                      With Forms.Form1
                          .RadioButton10.PerformClick()
                          ' Loading must check again the language, colour, level and victory
                          ' options chosen before, plus duration 25.
                          Assert.All({ .RadioButton10, .RadioButton3, .RadioButton14, .RadioButton20, .RadioButton22, .RadioButton25}, Sub(r) Assert.True(r.Checked, r.Name))
                          .Button4.PerformClick()
                      End With
                  End Sub,
                  Sub(g) Assert.Equal(prima, Stato()))
            ' Checks that the snapshot holds the chosen options (Italian, Livello 4, TipoVittoria
            ' 3, UltimoTurno 1000, AreaTematica 2, research started, one structure), so the
            ' equality above is not between two defaults.
            Assert.Matches("^1 False 4 3 1000 \d+ 2 15 True 1 ", prima)
        Finally
            ' Clearing and saving the flag leaves later tests, such as the one loading with no
            ' saved game, starting without a saved game.
            My.Settings.GiocoSalvatoX = False
            My.Settings.Save()
        End Try
    End Sub
End Class
