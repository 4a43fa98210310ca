' Handles two manoeuvre buttons for the selected spaceship, writing its journey state into the
' shared arrays and flags on Form3 and updating the status texts on Form4. Button4 puts a ship
' that is already on a mission into orbit or a stopover, and can also turn that into a spaceport
' change when ScambioSpAttivo is set. Button3 sends a ship on an interplanetary trip, but only
' after a journey has been decided and no ship option is active. Both handlers draw a 16-pixel
' ring on Form3's map around the current planet's star, then reset Form3's selection flags so the
' next choice starts fresh.
Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    Private ScambioSpAttivo As Boolean
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim m As Graphics = Form3.PictureBox1.CreateGraphics()
        Dim Px As Integer
        Dim Py As Integer
        If Form3.OpzioneAstronave = True Then
            ' ScambioSpAttivo is cleared further down, so a spaceport change applies to a single
            ' press only; later presses take the plain orbit branch.
            If ScambioSpAttivo = True Then
                ' This must run before ViaggioAsG(IxAstro, 1) is overwritten with Stella below,
                ' because it saves the ship's previous destination as its extra spaceport.
                Form3.SpazioportoExtra(Form3.IxAstro) = Form3.ViaggioAsG(Form3.IxAstro, 1)
                Form3.OpzioneCambioSp(Form3.IxAstro) = True
                If Form3.Inglese = False Then
                    MessageBox.Show("ASTRONAVE IN ORBITA PER MANOVRA" + vbCrLf + "DI CAMBIO SPAZIOPORTO.")
                Else
                    MessageBox.Show("SPACESHIP IN ORBIT OF MANEUVER" + vbCrLf + "FOR SPACEPORT CHANGE.")
                End If

                ' Code 5 marks the spaceport-change manoeuvre, as opposed to 3 for a plain orbit
                ' or stopover and 2 for an interplanetary trip.
                Form3.ViaggioAsG(Form3.IxAstro, 4) = 5

                ScambioSpAttivo = False

                Form3.ViaggioAsG(Form3.IxAstro, 1) = Form3.Stella
                Form3.ViaggioAsG(Form3.IxAstro, 2) = Form3.Stella
                Form3.ViaggioAsG(Form3.IxAstro, 3) = 100
                ' Both dates are offset from 2500 and set to the next turn. For example, Turno 7
                ' gives 2508 for both.
                Form3.DateVsG(Form3.IxAstro, 0) = 2500 + Form3.Turno + 1
                Form3.DateVsG(Form3.IxAstro, 1) = 2500 + Form3.Turno + 1

                Form3.OpzioneAstronave = False
                Form3.CercaMissioni(Form3.IxAstro) = False
                Form4.Label5.Text = ""

                Form3.ViaggioDeciso = False

                Form3.Cliccato = False

                If Form3.Inglese = False Then
                    Form4.Button2.Text = "ASTRONAVE PRONTA"
                Else
                    Form4.Button2.Text = "SPACESHIP READY"
                End If

                Form4.Button1.Text = "OK"
            Else
                Form3.ViaggioAsG(Form3.IxAstro, 1) = Form3.Stella
                Form3.ViaggioAsG(Form3.IxAstro, 2) = Form3.Stella
                Form3.ViaggioAsG(Form3.IxAstro, 3) = 100
                Form3.ViaggioAsG(Form3.IxAstro, 4) = 3

                Form3.DateVsG(Form3.IxAstro, 0) = 2500 + Form3.Turno + 1
                Form3.DateVsG(Form3.IxAstro, 1) = 2500 + Form3.Turno + 1

                Form3.OpzioneAstronave = False
                Form3.CercaMissioni(Form3.IxAstro) = False
                Form4.Label5.Text = ""

                Form3.ViaggioDeciso = False

                Form3.Cliccato = False

                Form4.Button1.Text = "OK"

                If Form3.Inglese = False Then
                    Form4.Button2.Text = "ASTRONAVE PRONTA"
                    MessageBox.Show("ASTRONAVE IN ORBITA O SCALO.")
                Else
                    Form4.Button2.Text = "SPACESHIP READY"
                    MessageBox.Show("SPACESHIP IN ORBIT OR STOPOVER.")
                End If
            End If

            Dim Di As Integer = 16
            Dim Larg As Integer = 16


            ' The map is 10 pixels per grid cell, and the ring's top-left corner is moved back 3
            ' pixels. For example, column 12 gives Px 117, and the ring spans 117 to 133.
            If Form3.MappaDeiPianeti(Form3.IxPianeta, 0) = Form3.OriginStar Then
                Px = Form3.ColonneGalassia(Form3.OriginStar) * 10 - 3
                Py = Form3.RigheGalassia(Form3.OriginStar) * 10 - 3
                ' At the origin star the ring is white when GsColore(0, 1) is between 1 and 4, and
                ' gold otherwise.
                If Form3.GsColore(0, 1) >= 1 And Form3.GsColore(0, 1) <= 4 Then
                    m.DrawEllipse(Pens.White, Px, Py, Di, Larg)
                Else
                    m.DrawEllipse(Pens.Gold, Px, Py, Di, Larg)
                End If
            Else
                ' StellaCursoreTemp records which star received the black rings. The three black
                ' ellipses share one corner and are 15, 16 and 17 pixels wide, which gives a
                ' thicker outline.
                Form3.StellaCursoreTemp = Form3.MappaDeiPianeti(Form3.IxPianeta, 0)
                Px = Form3.ColonneGalassia(Form3.MappaDeiPianeti(Form3.IxPianeta, 0)) * 10 - 3
                Py = Form3.RigheGalassia(Form3.MappaDeiPianeti(Form3.IxPianeta, 0)) * 10 - 3
                m.DrawEllipse(Pens.Black, Px, Py, Di, Larg)
                m.DrawEllipse(Pens.Black, Px, Py, Di + 1, Larg + 1)
                m.DrawEllipse(Pens.Black, Px, Py, Di - 1, Larg - 1)
            End If
            m.Dispose()
            ' On success this branch returns early without calling Close, so the form stays open
            ' after the manoeuvre.
            Exit Sub
        Else
            ' When OpzioneAstronave is false, the handler changes no state; it only explains when
            ' orbit or stopover is allowed, then closes the form.
            If Form3.Inglese = False Then
                MessageBox.Show("PUOI ENTRARE IN ORBITA O SCALO SOLO" + vbCrLf + "SE L'ASTRONAVE E' IN MISSIONE INTERSTELLARE," + vbCrLf + "MENTRE NEI VIAGGI INTERPLANETARI E' POSSIBILE" + vbCrLf + "SOLO NEL PIANETA CHE OSPITA LO SPAZIOPORTO.")
            Else
                MessageBox.Show("YOU CAN ENTER ORBIT OR STOPOVER" + vbCrLf + "IF THE SPACESHIP IS ON AN INTERSTELLAR MISSION," + vbCrLf + "WHILE IN INTERPLANETARY TRIP IT'S POSSIBLE" + vbCrLf + "ONLY ON THE PLANET WITH A SPACEPORT.")
            End If
        End If

        m.Dispose()
        Close()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim Px As Integer
        Dim Py As Integer
        ' If a journey was not decided, or a ship option is still active, the handler does
        ' nothing, not even close the form.
        If Form3.ViaggioDeciso = True And Form3.OpzioneAstronave = False Then
            Dim m As Graphics = Form3.PictureBox1.CreateGraphics()

            Dim Di As Integer = 16
            Dim Larg As Integer = 16


            ' The ring drawing here matches Button4's: the same 10-pixel grid scale, the same
            ' minus-3 offset, and the same white or gold choice at the origin star.
            If Form3.MappaDeiPianeti(Form3.IxPianeta, 0) = Form3.OriginStar Then
                Px = Form3.ColonneGalassia(Form3.OriginStar) * 10 - 3
                Py = Form3.RigheGalassia(Form3.OriginStar) * 10 - 3
                If Form3.GsColore(0, 1) >= 1 And Form3.GsColore(0, 1) <= 4 Then
                    m.DrawEllipse(Pens.White, Px, Py, Di, Larg)
                Else
                    m.DrawEllipse(Pens.Gold, Px, Py, Di, Larg)
                End If
            Else
                Form3.StellaCursoreTemp = Form3.MappaDeiPianeti(Form3.IxPianeta, 0)
                Px = Form3.ColonneGalassia(Form3.MappaDeiPianeti(Form3.IxPianeta, 0)) * 10 - 3
                Py = Form3.RigheGalassia(Form3.MappaDeiPianeti(Form3.IxPianeta, 0)) * 10 - 3
                m.DrawEllipse(Pens.Black, Px, Py, Di, Larg)
                m.DrawEllipse(Pens.Black, Px, Py, Di + 1, Larg + 1)
                m.DrawEllipse(Pens.Black, Px, Py, Di - 1, Larg - 1)

            End If

            ' This handler indexes the journey with IxViaggio, while CercaMissioni below uses
            ' IxAstro. Destination equals Stella, progress is set to 100, and code 2 marks the
            ' trip.
            Form3.ViaggioAsG(Form3.IxViaggio, 1) = Form3.Stella
            Form3.ViaggioAsG(Form3.IxViaggio, 2) = Form3.Stella
            Form3.ViaggioAsG(Form3.IxViaggio, 3) = 100
            Form3.ViaggioAsG(Form3.IxViaggio, 4) = 2

            ' Departure is the current turn and arrival is the next one. For example, Turno 7
            ' gives 2507 and 2508.
            Form3.DateVsG(Form3.IxViaggio, 0) = 2500 + Form3.Turno
            Form3.DateVsG(Form3.IxViaggio, 1) = 2500 + Form3.Turno + 1

            If Form3.Inglese = False Then
                MessageBox.Show("ASTRONAVE INVIATA PER VIAGGIO INTERPLANETARIO." + vbCrLf + "Se c'è il Cerchio Arancione del Rischio" + vbCrLf + "allora scomparirà il prossimo Turno." + vbCrLf + "Se il REPORT è blu allora il rischio è già finito.")
            Else
                MessageBox.Show("SPACESHIP SENT ON AN INTERPLANETARY JOURNEY." + vbCrLf + "If there is an Orange Circle of Risk" + vbCrLf + "then it will disappear next year." + vbCrLf + "if the REPORT is blue so the risk is already over.")
            End If

            ' Clearing ViaggioDeciso means a repeat press is ignored until a new journey is
            ' decided.
            Form3.ViaggioDeciso = False
            Form3.CercaMissioni(Form3.IxAstro) = False

            Form3.Cliccato = False

            If Form3.Inglese = False Then
                Form4.Button2.Text = "ASTRONAVE IN VIAGGIO"
            Else
                Form4.Button2.Text = "SPACESHIP ON THE MOVE"
            End If
            Form4.Label5.Text = ""

            Form4.Button1.Text = "OK"

            m.Dispose()
            Close()
        End If
    End Sub
End Class
