''' <summary>Il menu iniziale, da Form1 come lo apre il programma. / The start menu, from Form1 as the program opens it.</summary>
Public Class MenuTests
    Inherits ProvaUi
    ' Il solo pulsante di un dialogo (OK) lo chiude. / A dialog's only button (OK) closes it.
    Shared ReadOnly Ok As Action(Of Form) = Sub(d)
                                                 ' Single() makes the step fail if the dialog has
                                                 ' more than one button.
                                                 d.Controls.OfType(Of Button).Single().PerformClick()
                                                 Assert.False(d.Visible)
                                             End Sub

    <Fact>
    Sub IlMenuSiApreConLeScelteDiPartenzaELaMusica()
        Avvia(Sub(f)
                  With Forms.Form1
                      ' Avvia hands Form1 over as the first window.
                      Assert.Same(Forms.Form1, f)
                      For Each r In { .RadioButton9, .RadioButton21, .RadioButton26, .RadioButton1, .RadioButton4, .RadioButton27, .RadioButton6, .RadioButton11}
                          ' r.Name is the failure message, so it names the option that is not
                          ' checked by default.
                          Assert.True(r.Checked, r.Name)
                      Next
                      Assert.True(Forms.Form3.Inglese)
                      Assert.Equal({2, 1250, 2, 0}, {Forms.Form3.Livello, Forms.Form3.UltimoTurno, Forms.Form3.TipoVittoria, .ColoreCultura})
                      ' My.Computer.Audio keeps its player in a private field, read here by
                      ' reflection; a value that isn't null shows that music was started when the
                      ' menu opened.
                      Assert.NotNull(My.Computer.Audio.GetType().GetField("m_Player", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(My.Computer.Audio))
                  End With
              End Sub)
    End Sub

    <Fact>
    Sub ItalianoEIngleseCambianoTuttoIlMenu()
        Avvia(Sub(f)
                  ' Collects, for each top-level control, its children's texts followed by its
                  ' own, so the order stays fixed and Zip can compare the texts position by
                  ' position.
                  Dim testi = Function() f.Controls.Cast(Of Control).SelectMany(Function(g) g.Controls.Cast(Of Control).Append(g)).Select(Function(c) c.Text).ToList()
                  Dim inglese = testi()
                  Forms.Form1.RadioButton3.PerformClick()
                  Assert.False(Forms.Form3.Inglese)
                  Assert.Equal("ESCI", Forms.Form1.Button5.Text)
                  ' Switching to Italian must change exactly 39 of these texts.
                  Assert.Equal(39, inglese.Zip(testi(), Function(a, b) a <> b).Count(Function(x) x))
                  Forms.Form1.RadioButton27.PerformClick()
                  Assert.True(Forms.Form3.Inglese)
                  ' Switching back to English must restore every text in the same order.
                  Assert.Equal(inglese, testi())
              End Sub)
    End Sub

    <Fact>
    Sub VittoriaDurataERepertiSiSeguono()
        Avvia(Sub(f)
                  With Forms.Form1
                      ' Substring(11) drops "RadioButton", so "RadioButton28" becomes "28". The
                      ' checked options are followed by TipoVittoria and UltimoTurno.
                      Dim scelte = Function() String.Join(" ", { .RadioButton28, .RadioButton21, .RadioButton22, .RadioButton23, .RadioButton24, .RadioButton25, .RadioButton26, .RadioButton1, .RadioButton2}.Where(Function(r) r.Checked).Select(Function(r) r.Name.Substring(11))) & $" {Forms.Form3.TipoVittoria} {Forms.Form3.UltimoTurno}"
                      .RadioButton28.PerformClick() 'Extra
                      .RadioButton1.PerformClick() '8 reperti: restano 12 / 8 finds: 12 stay
                      ' Under Extra, clicking RadioButton1 still leaves RadioButton2 checked,
                      ' together with 26, TipoVittoria 1 and UltimoTurno 1250.
                      Assert.Equal("28 26 2 1 1250", scelte())
                      .RadioButton23.PerformClick() 'Cultura
                      ' Cultura clears Extra and moves the checks to 24 and 1, with TipoVittoria 4
                      ' and UltimoTurno 750.
                      Assert.Equal("23 24 1 4 750", scelte())
                      .RadioButton28.PerformClick() 'Extra da 750 anni / Extra from 750 years
                      Assert.Equal("28 26 2 1 1250", scelte())
                      .RadioButton25.PerformClick() '1000 anni
                      .RadioButton2.PerformClick() '12 reperti: restano 8 / 12 finds: 8 stay
                      ' A duration other than 26 leaves Extra (22 is checked now), and the finds
                      ' go back to 1 even though 2 was just clicked.
                      Assert.Equal("22 25 1 3 1000", scelte())
                      .RadioButton26.PerformClick()
                      Assert.Equal("21 26 1 2 1250", scelte())
                  End With
              End Sub)
    End Sub

    <Fact>
    Sub LIntroduzioneMostraQuattroPagineChiuseDaOkODalTimer()
        ' Il Tick di Timer1 come dopo 20 s. / Timer1's tick as after 20 s.
        Dim timer As Action(Of Form) = Sub(p)
                                           ' Timer.OnTick is invoked by reflection so the 20 s
                                           ' need not pass. The tick must close the page and stop
                                           ' Timer1.
                                           GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Forms.Form1.Timer1, {EventArgs.Empty})
                                           Assert.False(p.Visible)
                                           Assert.False(Forms.Form1.Timer1.Enabled)
                                       End Sub
        ' Window 0 is Form1; windows 1 to 4 are the Italian pages, closed with OK, and windows 5
        ' to 8 are the English pages, closed by the timer.
        Dim pagine = Avvia(Sub(f)
                               Forms.Form1.RadioButton3.PerformClick()
                               Forms.Form1.Button3.PerformClick()
                               Forms.Form1.RadioButton27.PerformClick()
                               Forms.Form1.Button3.PerformClick()
                           End Sub, Ok, Ok, Ok, Ok, timer, timer, timer, timer)
        Assert.Equal(9, pagine.Count)
        Assert.Contains("LA STORIA", pagine(1))
        Assert.Contains("SORRIDERTI", pagine(4))
        Assert.Contains("THE STORY", pagine(5))
        Assert.Contains("SMILE UPON YOU", pagine(8))
    End Sub

    <Fact>
    Sub CreditiELicenzaSiApronoESiChiudono()
        Dim testi = Avvia(Sub(f)
                              Forms.Form1.Button2.PerformClick()
                              Forms.Form1.Button1.PerformClick()
                          End Sub, Ok, Ok)
        ' Window 1 is the credits and window 2 the licence, each closed by its single OK button.
        Assert.Contains("Marco Bianchi", testi(1))
        Assert.Contains("END USER LICENSE AGREEMENT", testi(2))
    End Sub

    <Fact>
    Sub CaricaSenzaGiocoSalvatoTornaAlGiocoNuovo()
        ' With no saved game flagged, the load option can't stay checked, so the menu falls back
        ' to RadioButton9.
        My.Settings.GiocoSalvatoX = False
        Avvia(Sub(f)
                  Forms.Form1.RadioButton10.PerformClick()
                  Assert.True(Forms.Form1.RadioButton9.Checked)
                  Assert.False(Forms.Form1.RadioButton10.Checked)
              End Sub)
    End Sub

    <Fact>
    Sub CreaGalassiaApreForm3ConLeScelte()
        Avvia(Sub(f)
                  Forms.Form1.RadioButton8.PerformClick() 'Luminare
                  Forms.Form1.RadioButton23.PerformClick() 'Cultura
                  Forms.Form1.RadioButton3.PerformClick() 'Italiano
                  Forms.Form1.Button4.PerformClick()
              End Sub,
              Sub(g)
                  Assert.Same(Forms.Form3, g)
                  Assert.False(Forms.Form3.Inglese)
                  ' Luminare gives Livello 5, and Cultura gives TipoVittoria 4 with UltimoTurno
                  ' 750.
                  Assert.Equal({5, 4, 750}, {Forms.Form3.Livello, Forms.Form3.TipoVittoria, Forms.Form3.UltimoTurno})
                  ' The language chosen on the menu carries over to Form3's own buttons.
                  Assert.Equal("ESCI", Forms.Form3.Button11.Text)
              End Sub)
    End Sub

    <Fact>
    Sub EsciChiudeIlProgramma()
        ' Avvia torna solo quando Application.Run finisce. / Avvia returns only when Application.Run ends.
        Avvia(Sub(f)
                  Forms.Form1.Button5.PerformClick()
                  ' The click disposes Form1 at once, before the step returns.
                  Assert.True(f.IsDisposed)
              End Sub)
    End Sub
End Class
