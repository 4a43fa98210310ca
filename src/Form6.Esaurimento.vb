' Handles the end of a spacecraft's mission when Button5 is clicked. It works entirely on shared
' arrays in Form3, indexed by Form3.IxAstro for the vehicle and Form3.IxPianeta for the planet. A
' vehicle of type 1 is cleared and the handler returns at once, skipping the map marker and the
' Me.Close call. For other types, RitornoSpOk chooses the path: False clears the vehicle, and for
' some types adds population back to the planet; True sends the vehicle back by shifting its route
' and repeating its last trip length. Both of those paths then mark a star on Form3.PictureBox1
' and close the form.
Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Picks the branch in Button5_Click. Its default value, False, selects clearing the vehicle
    ''' rather than sending it back.
    ''' </summary>
    Private RitornoSpOk As Boolean

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click

        If Form3.ViaggioAsG(Form3.IxAstro, 0) = 1 Then

            ' Sets columns 0 to 5 of the vehicle's ViaggioAsG row to 100 and both DateVsG entries
            ' to 0. The same reset runs later for the other types.
            Form3.OpzioneCambioSp(Form3.IxAstro) = False : Form3.ViaggioAsG(Form3.IxAstro, 0) = 100

            Form3.ViaggioAsG(Form3.IxAstro, 1) = 100
            Form3.ViaggioAsG(Form3.IxAstro, 2) = 100
            Form3.ViaggioAsG(Form3.IxAstro, 3) = 100
            Form3.ViaggioAsG(Form3.IxAstro, 4) = 100
            Form3.ViaggioAsG(Form3.IxAstro, 5) = 100

            Form3.DateVsG(Form3.IxAstro, 0) = 0
            Form3.DateVsG(Form3.IxAstro, 1) = 0 : Form3.Cliccato = False : Form3.CercaMissioni(Form3.IxAstro) = False

            If Form3.Inglese = False Then MessageBox.Show("SONDA SEMPLICE ESAURITA NELLA MISSIONE.") Else MessageBox.Show("SIMPLE PROBE EXHAUSTED IN THE MISSION.")

            Form3.OpzioneAstronave = False

            Exit Sub

        End If

        If RitornoSpOk = False Then

            ' Column 0 is read before the reset below overwrites it with 100.
            Dim Tipo As Integer = Form3.ViaggioAsG(Form3.IxAstro, 0)

            Select Case Tipo

                Case 5, 6, 7

                    ' Population is returned only when the planet's column 1 equals
                    ' Form3.GruppoStellare and its column 2 is above zero. Otherwise only the
                    ' crew-module message is shown.
                    If Form3.MappaDeiPianeti(Form3.IxPianeta, 1) = Form3.GruppoStellare And Form3.MappaDeiPianeti(Form3.IxPianeta, 2) > 0 Then

                        If Form3.Inglese = False Then MessageBox.Show("ASTRONAVE COLONIA ESAURITA. POPOLAZIONE" & vbNewLine & "RESTITUITA AL PIANETA CON LO SPAZIOPORTO" & vbNewLine & "DELLA TUA CULTURA.") Else MessageBox.Show("COLONY SPACESHIP EXHAUSTED. POPULATION" & vbNewLine & "RETURNED TO THE PLANET WITH THE SPACEPORT" & vbNewLine & "OF YOUR CULTURE.")

                        ' Type 7 adds 8 and types 5 and 6 add 1. For example, a population of 3
                        ' becomes 11 for type 7. PopDecim gets the same amount so it stays in step
                        ' with column 2.
                        If Tipo = 7 Then

                            Form3.MappaDeiPianeti(Form3.IxPianeta, 2) = Form3.MappaDeiPianeti(Form3.IxPianeta, 2) + 8

                            Form3.PopDecim(Form3.IxPianeta) = Form3.PopDecim(Form3.IxPianeta) + 8

                        Else

                            Form3.MappaDeiPianeti(Form3.IxPianeta, 2) = Form3.MappaDeiPianeti(Form3.IxPianeta, 2) + 1

                            Form3.PopDecim(Form3.IxPianeta) = Form3.PopDecim(Form3.IxPianeta) + 1

                        End If

                    Else

                        If Form3.Inglese = False Then
                            MessageBox.Show("ASTRONAVE ESAURITA NELLA MISSIONE... " & vbNewLine &
                                            "SE PRESENTE NEL VEICOLO SPAZIALE, MODULO EQUIPAGGIO" & vbNewLine &
                                            "INVIATO ALLO SPAZIOPORTO DI PARTENZA PER IL SUO RECUPERO.")
                        Else
                            MessageBox.Show("SPACECRAFT EXHAUSTED IN THE MISSION... " & vbNewLine &
                                            "CREW MODULE SENT TO LAUNCH SPACEPORT FOR RECOVERY," & vbNewLine &
                                            "IF PRESENT IN THE SPACE VEHICLE.")
                        End If

                    End If

                Case Else

                    If Form3.Inglese = False Then
                        MessageBox.Show("ASTRONAVE ESAURITA NELLA MISSIONE... " & vbNewLine &
                                        "SE PRESENTE NEL VEICOLO SPAZIALE, MODULO EQUIPAGGIO" & vbNewLine &
                                        "INVIATO ALLO SPAZIOPORTO DI PARTENZA PER IL SUO RECUPERO.")
                    Else
                        MessageBox.Show("SPACECRAFT EXHAUSTED IN THE MISSION... " & vbNewLine &
                                        "CREW MODULE SENT TO LAUNCH SPACEPORT FOR RECOVERY," & vbNewLine &
                                        "IF PRESENT IN THE SPACE VEHICLE.")
                    End If

            End Select

            ' Runs for every type other than 1 on this branch, after the message is shown.
            Form3.OpzioneCambioSp(Form3.IxAstro) = False : Form3.ViaggioAsG(Form3.IxAstro, 0) = 100

            Form3.ViaggioAsG(Form3.IxAstro, 1) = 100
            Form3.ViaggioAsG(Form3.IxAstro, 2) = 100
            Form3.ViaggioAsG(Form3.IxAstro, 3) = 100
            Form3.ViaggioAsG(Form3.IxAstro, 4) = 100
            Form3.ViaggioAsG(Form3.IxAstro, 5) = 100

            Form3.DateVsG(Form3.IxAstro, 0) = 0
            Form3.DateVsG(Form3.IxAstro, 1) = 0 : Form3.Cliccato = False : Form3.CercaMissioni(Form3.IxAstro) = False

            Form3.OpzioneAstronave = False

        Else

            Dim X As Single

            ' X is the length of the current trip window. With dates 120 and 150, X is 30, and the
            ' new window becomes 150 to 180.
            X = Form3.DateVsG(Form3.IxAstro, 1) - Form3.DateVsG(Form3.IxAstro, 0)

            Form3.DateVsG(Form3.IxAstro, 0) = Form3.DateVsG(Form3.IxAstro, 1)

            Form3.DateVsG(Form3.IxAstro, 1) = Form3.DateVsG(Form3.IxAstro, 1) + X

            ' Moves route entries one place down, so column 1 takes column 2 and column 2 takes
            ' column 3. Column 3 keeps its value, and column 4 is set to 4.
            Form3.ViaggioAsG(Form3.IxAstro, 1) = Form3.ViaggioAsG(Form3.IxAstro, 2)

            Form3.ViaggioAsG(Form3.IxAstro, 2) = Form3.ViaggioAsG(Form3.IxAstro, 3)

            Form3.ViaggioAsG(Form3.IxAstro, 4) = 4

            If Form3.Inglese = False Then MessageBox.Show("ASTRONAVE INVIATA ALLO SPAZIOPORTO DI LANCIO.") Else MessageBox.Show("SPACESHIP SENT TO LAUNCH SPACEPORT.")

            Form3.OpzioneAstronave = False : Form3.CercaMissioni(Form3.IxAstro) = False : Form3.Cliccato = False

            ' Updates Form4's controls so they show the vehicle as travelling.
            If Form3.Inglese = False Then
                Form4.Button2.Text = "ASTRONAVE IN VIAGGIO"
            Else
                Form4.Button2.Text = "SPACESHIP ON THE MOVE"
            End If
            Form4.Label5.Text = "" : Form4.Button1.Text = "OK"

        End If


        ' Draws straight onto the control's surface through CreateGraphics, and the Graphics
        ' object is disposed once drawing ends.
        Dim GraphicsO As Graphics = Form3.PictureBox1.CreateGraphics()

        Dim OvalWidth As Integer = 16

        Dim OvalHeight As Integer = 16

        Dim Xo, Yo As Integer

        If Form3.MappaDeiPianeti(Form3.IxPianeta, 0) = Form3.OriginStar Then

            ' Turns the grid position into pixels at 10 per cell, less 3. For example, column 12
            ' gives 117, so the 16-pixel circle spans 117 to 133.
            Xo = (Form3.ColonneGalassia(Form3.OriginStar) * 10) - 3

            Yo = (Form3.RigheGalassia(Form3.OriginStar) * 10) - 3

            ' The pen is white when GsColore(0, 1) is from 1 to 4, and gold for any other value.
            If Form3.GsColore(0, 1) >= 1 And Form3.GsColore(0, 1) <= 4 Then GraphicsO.DrawEllipse(Pens.White, Xo, Yo, OvalWidth, OvalHeight) Else GraphicsO.DrawEllipse(Pens.Gold, Xo, Yo, OvalWidth, OvalHeight)

        Else

            ' Records the star of the current planet before it is marked on the map.
            Form3.StellaCursoreTemp = Form3.MappaDeiPianeti(Form3.IxPianeta, 0)

            Xo = (Form3.ColonneGalassia(Form3.MappaDeiPianeti(Form3.IxPianeta, 0)) * 10) - 3

            Yo = (Form3.RigheGalassia(Form3.MappaDeiPianeti(Form3.IxPianeta, 0)) * 10) - 3

            ' Three black outlines of sizes 15, 16 and 17 share one corner, which gives a ring
            ' about three pixels thick.
            GraphicsO.DrawEllipse(Pens.Black, Xo, Yo, OvalWidth, OvalHeight)

            GraphicsO.DrawEllipse(Pens.Black, Xo, Yo, OvalWidth + 1, OvalHeight + 1)

            GraphicsO.DrawEllipse(Pens.Black, Xo, Yo, OvalWidth - 1, OvalHeight - 1)

        End If
        GraphicsO.Dispose()

        Me.Close()

    End Sub

End Class
