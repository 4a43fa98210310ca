' Dismantles the ship or probe whose travel record names the star of the current planet. The
' button handler reads and writes shared game state on Form3's default instance: the travel table
' ViaggioAsG, the planet table MappaDeiPianeti, population counters, dates and selection flags. It
' first tries the record at IxAstro and otherwise the record at IxViaggio. It then shows a
' message, in Italian or English, chosen by the record's type code, clears that record, and draws
' a ring at the star on Form3's map picture box. A per-form flag permits only one dismantle for
' each Form6 instance.
Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts False as a default Boolean and is set True only after a successful dismantle. Nothing
    ''' in this class clears it, so later clicks on the same Form6 instance reach only the "only
    ''' once" message.
    ''' </summary>
    Dim Smantellata As Boolean

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Draws directly on Form3's map control. It is created before any check, so the Dispose at
        ' the end of the handler must run on the refusal paths too.
        Dim GraficoRiciclo As Graphics = Form3.PictureBox1.CreateGraphics
        If Smantellata = False Then
            ' VB's And binds tighter than Or, and neither operator short-circuits. This branch
            ' therefore runs when OpzioneAstronave is set and column 2 matches the planet's star,
            ' or when column 1 matches, whatever OpzioneAstronave holds.
            If Form3.OpzioneAstronave = True And Form3.ViaggioAsG(Form3.IxAstro, 2) = Form3.MappaDeiPianeti(Form3.IxPianeta, 0) Or
                    Form3.ViaggioAsG(Form3.IxAstro, 1) = Form3.MappaDeiPianeti(Form3.IxPianeta, 0) Then
                ' Column 0 is a type code that picks the message: 1–2 is a probe, 5–7 a colony
                ' ship, 3–4 and 8–15 a crewed ship, and any other value gets the generic text.
                Select Case Form3.ViaggioAsG(Form3.IxAstro, 0)
                    Case 1, 2
                        If Form3.Inglese = False Then
                            MessageBox.Show("SONDA SMANTELLATA. COMPONENTI UTILI" & vbCrLf &
                                "INVIATE AL SISTEMA DI RICICLO PLANETARIO.")
                        Else
                            MessageBox.Show("PROBE DISMANTLED. USEFUL COMPONENTS" & vbCrLf &
                                "SENT TO PLANETARY RECYCLING SYSTEM.")
                        End If
                    Case 5, 6, 7
                        If Form3.Inglese = False Then
                            MessageBox.Show("ASTRONAVE COLONIA SMANTELLATA. POPOLAZIONE" & vbCrLf &
                                "RESTITUITA AL PIANETA CON LO SPAZIOPORTO." & vbCrLf &
                                "COMPONENENTI DELL'ASTRONAVE INVIATE" & vbCrLf &
                                "AL SISTEMA DI RICICLO PLANETARIO.")
                        Else
                            MessageBox.Show("COLONY SPACESHIP DISMANTLED. POPULATION" & vbCrLf &
                                "RETURNED TO THE PLANET WITH THE SPACEPORT." & vbCrLf &
                                "SPACECRAFT COMPONENTS SENT TO THE PLANETARY" & vbCrLf &
                                "RECYCLING SYSTEM.")
                        End If
                        ' Type 7 returns 8 units of population, while types 5 and 6 return 1.
                        ' Column 2 of the planet table and PopDecim rise by the same amount so the
                        ' two counters stay in step. For example, a type 7 ship at a planet
                        ' holding 20 leaves both counters 8 higher, at 28 if they were equal.
                        If Form3.ViaggioAsG(Form3.IxAstro, 0) = 7 Then
                            Form3.MappaDeiPianeti(Form3.IxPianeta, 2) = Form3.MappaDeiPianeti(Form3.IxPianeta, 2) + 8
                            Form3.PopDecim(Form3.IxPianeta) = Form3.PopDecim(Form3.IxPianeta) + 8
                        Else
                            Form3.MappaDeiPianeti(Form3.IxPianeta, 2) = Form3.MappaDeiPianeti(Form3.IxPianeta, 2) +
                                1
                            Form3.PopDecim(Form3.IxPianeta) = Form3.PopDecim(Form3.IxPianeta) + 1
                        End If
                    Case 3, 4, 8, 9, 10, 11, 12, 13, 14, 15
                        If Form3.Inglese = False Then
                            MessageBox.Show("ASTRONAVE SMANTELLATA. EQUIPAGGIO CONGEDATO." & vbCrLf &
                                "COMPONENENTI DELL'ASTRONAVE INVIATE" & vbCrLf &
                                "AL SISTEMA DI RICICLO PLANETARIO.")
                        Else
                            MessageBox.Show("SPACESHIP DISMANTLED. CREW DISCHARGED." & vbCrLf &
                                "SPACECRAFT COMPONENTS SENT TO THE PLANETARY" & vbCrLf &
                                "RECYCLING SYSTEM.")
                        End If
                    Case Else
                        If Form3.Inglese = False Then
                            MessageBox.Show("ASTRONAVE SMANTELLATA.")
                        Else
                            MessageBox.Show("SPACESHIP DISMANTLED.")
                        End If
                End Select
                ' The record is wiped: the option flag is cleared, all six travel columns become
                ' 100 and both dates become 0. As a type code, 100 falls to Case Else if the
                ' record is read again.
                Form3.OpzioneCambioSp(Form3.IxAstro) = False
                Form3.ViaggioAsG(Form3.IxAstro, 0) = 100
                Form3.ViaggioAsG(Form3.IxAstro, 1) = 100
                Form3.ViaggioAsG(Form3.IxAstro, 2) = 100
                Form3.ViaggioAsG(Form3.IxAstro, 3) = 100
                Form3.ViaggioAsG(Form3.IxAstro, 4) = 100
                Form3.ViaggioAsG(Form3.IxAstro, 5) = 100
                Form3.DateVsG(Form3.IxAstro, 0) = 0
                Form3.DateVsG(Form3.IxAstro, 1) = 0
                Form3.Cliccato = False

                Form3.CercaMissioni(Form3.IxAstro) = False
                Form3.OpzioneAstronave = False

                ' Set only after the record is cleared, so a refused attempt leaves the user free
                ' to try again.
                Smantellata = True
                ' The ring is a 16 by 16 pixel bounding box.
                Dim Latox As Integer = 16
                Dim Latoy As Integer = 16

                ' At OriginStar the ring is drawn white when GsColore(0,1) lies in 1 to 4, and
                ' gold otherwise.
                If Form3.MappaDeiPianeti(Form3.IxPianeta, 0) = Form3.OriginStar Then
                    ' Map cells are 10 pixels apart, and the -3 shifts the box's corner up and to
                    ' the left of the cell point. For example, column 12 and row 5 give a corner
                    ' at (117, 47) and a box reaching (133, 63).
                    Dim XX As Integer = Form3.ColonneGalassia(Form3.OriginStar) * 10 - 3
                    Dim YY As Integer = Form3.RigheGalassia(Form3.OriginStar) * 10 - 3
                    If Form3.GsColore(0, 1) >= 1 And Form3.GsColore(0, 1) <= 4 Then
                        GraficoRiciclo.DrawEllipse(Pens.White, XX, YY, Latox, Latoy)
                    Else
                        GraficoRiciclo.DrawEllipse(Pens.Gold, XX, YY, Latox, Latoy)
                    End If
                Else
                    ' At any other star, that star is stored in StellaCursoreTemp and the ring is
                    ' drawn in black three times from the same corner, at sizes 16, 17 and 15.
                    ' This also covers a ring one pixel wider or narrower at that spot.
                    Form3.StellaCursoreTemp = Form3.MappaDeiPianeti(Form3.IxPianeta, 0)
                    Dim XX As Integer = (Form3.ColonneGalassia(Form3.MappaDeiPianeti(Form3.IxPianeta, 0)) * 10) - 3
                    Dim YY As Integer = (Form3.RigheGalassia(Form3.MappaDeiPianeti(Form3.IxPianeta, 0)) * 10) - 3
                    GraficoRiciclo.DrawEllipse(Pens.Black, XX, YY, Latox, Latoy)
                    GraficoRiciclo.DrawEllipse(Pens.Black, XX, YY, Latox + 1, Latoy + 1)
                    GraficoRiciclo.DrawEllipse(Pens.Black, XX, YY, Latox - 1, Latoy - 1)
                End If

            ElseIf Form3.ViaggioAsG(Form3.IxViaggio, 4) = 3 And Form3.ViaggioAsG(Form3.IxViaggio, 1) =
                   Form3.MappaDeiPianeti(Form3.IxPianeta, 0) Or Form3.ViaggioAsG(Form3.IxViaggio, 2) =
                   Form3.MappaDeiPianeti(Form3.IxPianeta, 0) Then
                ' Fallback on the travel index IxViaggio. By the same operator precedence, it runs
                ' when column 4 equals 3 and column 1 matches the star, or when column 2 matches.
                ' The messages, population return, reset and ring drawing repeat the IxAstro
                ' branch for this record.
                Select Case Form3.ViaggioAsG(Form3.IxViaggio, 0)
                    Case 1, 2
                        If Form3.Inglese = False Then
                            MessageBox.Show("SONDA SMANTELLATA. COMPONENTI UTILI" & vbCrLf &
                                "INVIATE AL SISTEMA DI RICICLO PLANETARIO.")
                        Else
                            MessageBox.Show("PROBE DISMANTLED. USEFUL COMPONENTS" & vbCrLf &
                                "SENT TO PLANETARY RECYCLING SYSTEM.")
                        End If
                    Case 5, 6, 7
                        If Form3.Inglese = False Then
                            MessageBox.Show("ASTRONAVE COLONIA SMANTELLATA. POPOLAZIONE" & vbCrLf &
                                "RESTITUITA AL PIANETA CON LO SPAZIOPORTO." & vbCrLf &
                                "COMPONENENTI DELL'ASTRONAVE INVIATE" & vbCrLf &
                                "AL SISTEMA DI RICICLO PLANETARIO.")
                        Else
                            MessageBox.Show("COLONY SPACESHIP DISMANTLED. POPULATION" & vbCrLf &
                                "RETURNED TO THE PLANET WITH THE SPACEPORT." & vbCrLf &
                                "SPACECRAFT COMPONENTS SENT TO THE PLANETARY" & vbCrLf &
                                "RECYCLING SYSTEM.")
                        End If
                        ' Same population rule as above: type 7 adds 8 to both counters, and types
                        ' 5 and 6 add 1.
                        If Form3.ViaggioAsG(Form3.IxViaggio, 0) = 7 Then
                            Form3.MappaDeiPianeti(Form3.IxPianeta, 2) = Form3.MappaDeiPianeti(Form3.IxPianeta, 2) + 8
                            Form3.PopDecim(Form3.IxPianeta) = Form3.PopDecim(Form3.IxPianeta) + 8
                        Else
                            Form3.MappaDeiPianeti(Form3.IxPianeta, 2) = Form3.MappaDeiPianeti(Form3.IxPianeta, 2) +
                                1
                            Form3.PopDecim(Form3.IxPianeta) = Form3.PopDecim(Form3.IxPianeta) + 1
                        End If
                    Case 3, 4, 8, 9, 10, 11, 12, 13, 14, 15
                        If Form3.Inglese = False Then
                            MessageBox.Show("ASTRONAVE SMANTELLATA. EQUIPAGGIO CONGEDATO." & vbCrLf &
                                "COMPONENENTI DELL'ASTRONAVE INVIATE" & vbCrLf &
                                "AL SISTEMA DI RICICLO PLANETARIO.")
                        Else
                            MessageBox.Show("SPACESHIP DISMANTLED. CREW DISCHARGED." & vbCrLf &
                                "SPACECRAFT COMPONENTS SENT TO PLANETARY" & vbCrLf &
                                "RECYCLING SYSTEM.")
                        End If
                    Case Else
                        If Form3.Inglese = False Then
                            MessageBox.Show("ASTRONAVE SMANTELLATA.")
                        Else
                            MessageBox.Show("SPACESHIP DISMANTLED.")
                        End If
                End Select
                ' Clears the IxViaggio record to the same 100 and 0 values. OpzioneAstronave is
                ' also cleared below, although this branch did not test it.
                Form3.OpzioneCambioSp(Form3.IxViaggio) = False
                Form3.ViaggioAsG(Form3.IxViaggio, 0) = 100
                Form3.ViaggioAsG(Form3.IxViaggio, 1) = 100
                Form3.ViaggioAsG(Form3.IxViaggio, 2) = 100
                Form3.ViaggioAsG(Form3.IxViaggio, 3) = 100
                Form3.ViaggioAsG(Form3.IxViaggio, 4) = 100
                Form3.ViaggioAsG(Form3.IxViaggio, 5) = 100
                Form3.DateVsG(Form3.IxViaggio, 0) = 0
                Form3.DateVsG(Form3.IxViaggio, 1) = 0
                Form3.Cliccato = False

                Form3.CercaMissioni(Form3.IxViaggio) = False

                Smantellata = True
                Form3.OpzioneAstronave = False
                Dim Latox As Integer = 16
                Dim Latoy As Integer = 16

                ' Same ring rule as the first branch: white or gold at OriginStar, three overlaid
                ' black rings elsewhere.
                If Form3.MappaDeiPianeti(Form3.IxPianeta, 0) = Form3.OriginStar Then
                    Dim XX As Integer = Form3.ColonneGalassia(Form3.OriginStar) * 10 - 3
                    Dim YY As Integer = Form3.RigheGalassia(Form3.OriginStar) * 10 - 3
                    If Form3.GsColore(0, 1) >= 1 And Form3.GsColore(0, 1) <= 4 Then
                        GraficoRiciclo.DrawEllipse(Pens.White, XX, YY, Latox, Latoy)
                    Else
                        GraficoRiciclo.DrawEllipse(Pens.Gold, XX, YY, Latox, Latoy)
                    End If
                Else
                    Form3.StellaCursoreTemp = Form3.MappaDeiPianeti(Form3.IxPianeta, 0)
                    Dim XX As Integer = (Form3.ColonneGalassia(Form3.MappaDeiPianeti(Form3.IxPianeta, 0)) * 10) - 3
                    Dim YY As Integer = (Form3.RigheGalassia(Form3.MappaDeiPianeti(Form3.IxPianeta, 0)) * 10) - 3
                    GraficoRiciclo.DrawEllipse(Pens.Black, XX, YY, Latox, Latoy)
                    GraficoRiciclo.DrawEllipse(Pens.Black, XX, YY, Latox + 1, Latoy + 1)
                    GraficoRiciclo.DrawEllipse(Pens.Black, XX, YY, Latox - 1, Latoy - 1)
                End If

            Else
                ' Reached when neither record ties the ship to this planet's star. No state
                ' changes and the flag stays False, so the button can be pressed again.
                If Form3.Inglese = False Then
                    MessageBox.Show("PUOI SMANTELLARE L'ASTRONAVE SOLO NELLA STELLA" & vbCrLf &
                        "NELLA QUALE ESSA E' ENTRATA IN ORBITA." & vbCrLf &
                        "IL SUO NOME SI TROVA NEL REPORT DEI VIAGGI," & vbCrLf &
                        "NELLA FINESTRA DI ASTRONAVI E SONDE.")
                Else
                    MessageBox.Show("YOU CAN DISMANTLE THE SPACESHIP ONLY IN THE STAR" & vbCrLf &
                        "IT ENTERED ORBIT. ITS NAME CAN BE FOUND IN THE TRAVEL" & vbCrLf &
                        "REPORT, IN THE SPACESHIPS AND PROBES WINDOW.")
                End If
            End If
        Else
            ' Reached on every click after a successful dismantle on this Form6 instance. The game
            ' state is left untouched.
            If Form3.Inglese = False Then
                MessageBox.Show("E' POSSIBILE SMANTELLARE UN'ASTRONAVE SOLO UNA VOLTA.")
            Else
                MessageBox.Show("IT'S POSSIBLE TO DISMANTLE A SPACESHIP ONLY ONCE.")
            End If
        End If
        ' Releases the Graphics created at the top, after whichever branch ran.
        GraficoRiciclo.Dispose()
    End Sub
End Class
