''' <summary>
''' Runs one player's turn of a higher, lower or equal dice guessing game on frm_Main. The form
''' shows six dice pictures, arrows a1 to a6 for the die in play, and five result slots E1 to E5.
''' WuerfelNullsetzen starts a turn by drawing the opening throw. GewonnenVerloren then judges each
''' value in frm_Main.WurfZahl against VorherigeWurfzahl using the guess code in Eingabe, drawing it
''' on AktuellerWuerfel, which ErmittlungAktuellerWuerfel moves to the next die.
''' frm_Main.WuerfelZaehler ties the steps together: one less than it is the number of correct
''' guesses, which Rundenende turns into drinks, points or an item. Crowns and items live in the
''' tags of the current player's two item slots, where 0 means empty.
''' </summary>
Module WuerfelFunktionen
    ''' <summary>
    ''' Untyped, so it is an Object holding whichever die picture box w1 to w6 is in play; WurfBild
    ''' sets its image through late binding.
    ''' </summary>
    Public AktuellerWuerfel
    ''' <summary>
    ''' Throw the next guess is judged against; it is set to the opening throw in WuerfelNullsetzen
    ''' and to each correctly guessed throw in GewonnenVerloren.
    ''' </summary>
    Public VorherigeWurfzahl As Integer
    ''' <summary>
    ''' Guess code read by GewonnenVerloren: 1 means higher, 2 lower and 3 equal to
    ''' VorherigeWurfzahl.
    ''' </summary>
    Public Eingabe As Integer
    ''' <summary>
    ''' Copy of frm_Main.WurfZahl taken at the start of GewonnenVerloren, so the comparison and the
    ''' later update of VorherigeWurfzahl use the same value.
    ''' </summary>
    Public Wurfzahl_hier As Integer
    ''' <summary>
    ''' Reward of the finished round, reset to 0 at the start of Rundenende; it stays 0 if no case
    ''' there applies.
    ''' </summary>
    Public gewonnenePunkte As Integer
    ''' <summary>
    ''' Item id drawn by Itemzuweisung and stored by itemZuordnen; 6 is never drawn because
    ''' KroneErhalten uses it for the crown.
    ''' </summary>
    Public ZugewiesenesItem As Integer


    ''' <summary>
    ''' Starts a turn: blanks all six dice, rolls the opening value, lets Fairness re-roll it, shows
    ''' it on w1 and makes it the reference for the first guess.
    ''' </summary>
    Public Sub WuerfelNullsetzen()
        frm_Main.w1.Image = My.Resources._0
        frm_Main.w2.Image = My.Resources._0
        frm_Main.w3.Image = My.Resources._0
        frm_Main.w4.Image = My.Resources._0
        frm_Main.w5.Image = My.Resources._0
        frm_Main.w6.Image = My.Resources._0
        SpielernamenZuweisen()
        WurfzahlFestlegen()
        ' Fairness may replace the value just rolled, so the picture and VorherigeWurfzahl are set
        ' only after it.
        Fairness()
        frm_Main.WuerfelZaehler = 1 'Zurücksetzen als Indikator, welcher Würfel gerade dran ist
        ' WurfBild draws on AktuellerWuerfel, so it must point at w1 before that call.
        AktuellerWuerfel = frm_Main.w1
        WurfBild()
        VorherigeWurfzahl = frm_Main.WurfZahl
        ' Only the arrow of the die in play is visible; GewonnenVerloren moves it later.
        frm_Main.a1.Visible = True
        frm_Main.a2.Visible = False
        frm_Main.a3.Visible = False
        frm_Main.a4.Visible = False
        frm_Main.a5.Visible = False
        frm_Main.a6.Visible = False
        frm_Main.E1.Image = Nothing 'Zurücksetzen der Würfelergebnisse
        frm_Main.E2.Image = Nothing
        frm_Main.E3.Image = Nothing
        frm_Main.E4.Image = Nothing
        frm_Main.E5.Image = Nothing
        ' There are five result slots, one for each guess between six dice.
        frm_Main.E1.Visible = False
        frm_Main.E2.Visible = False
        frm_Main.E3.Visible = False
        frm_Main.E4.Visible = False
        frm_Main.E5.Visible = False





    End Sub
    ''' <summary>
    ''' Re-rolls the opening throw away from middle values depending on score and drinks. Each check
    ''' re-rolls only while the value is in its set, and a re-roll is a fresh 1 to 6 that may land
    ''' in the set again, so the checks act in sequence. Example with Faktor 1, 250 points and a
    ''' throw of 3: the 100 and 200 checks each re-roll while the value stays in 2 to 5, and the 300
    ''' check does not apply.
    ''' </summary>
    Public Sub Fairness()
        ' Shots weigh twice, so 3 shots and 2 beers give 8, enough for the last two checks but not
        ' for the one at 20.
        Grundlage = (GetrunkeneKurze * 2) + GetrunkeneBiere 'höchstmögliche Wahrscheinlichkeit beim Tippen und Fünfen durch Multiplikation
        ' Score thresholds are divided by frm_Main.Faktor, so a larger Faktor lowers them; Int
        ' turns the score text into a number.
        If ((Int(frm_Main.AktuellerSpielerPunkte.text) >= (100 / frm_Main.Faktor) And (frm_Main.WurfZahl = 2 Or frm_Main.WurfZahl = 3 Or frm_Main.WurfZahl = 4 Or frm_Main.WurfZahl = 5))) Then
            WurfzahlFestlegen()
        End If
        If ((Int(frm_Main.AktuellerSpielerPunkte.text) >= (200 / frm_Main.Faktor) And (frm_Main.WurfZahl = 2 Or frm_Main.WurfZahl = 3 Or frm_Main.WurfZahl = 4 Or frm_Main.WurfZahl = 5))) Then
            WurfzahlFestlegen()
        End If
        If ((Int(frm_Main.AktuellerSpielerPunkte.text) >= (300 / frm_Main.Faktor) And (frm_Main.WurfZahl = 2 Or frm_Main.WurfZahl = 3 Or frm_Main.WurfZahl = 4 Or frm_Main.WurfZahl = 5))) Then
            WurfzahlFestlegen()
        End If
        ' At 20 or more drink points, values 2 to 5 get one more re-roll.
        If (Grundlage >= 20 And (frm_Main.WurfZahl = 2 Or frm_Main.WurfZahl = 3 Or frm_Main.WurfZahl = 4 Or frm_Main.WurfZahl = 5)) Then WurfzahlFestlegen()


        ' These last two checks only target 3 and 4; at 8 or more both can fire one after the
        ' other.
        If (Grundlage >= 8 And (frm_Main.WurfZahl = 3 Or frm_Main.WurfZahl = 4)) Then WurfzahlFestlegen()

        If (Grundlage >= 3 And (frm_Main.WurfZahl = 3 Or frm_Main.WurfZahl = 4)) Then WurfzahlFestlegen()

    End Sub
    ''' <summary>
    ''' Re-rolls frm_Main.WurfZahl at most twice: first if it is 3 or 4, then if it equals
    ''' VorherigeWurfzahl.
    ''' </summary>
    Public Sub Leicht()
        'Beim leichten Level wird sicher gestellt, dass niemals zwei Mal in Folge wiederhohlt werden darf
        If (frm_Main.WurfZahl = 3 Or frm_Main.WurfZahl = 4) Then WurfzahlFestlegen() 'Testlauf für 15 Trinkwürfe
        ' Runs after the 3 or 4 re-roll, so a repeat of the previous throw is re-rolled once and
        ' the new value is not checked again.
        If VorherigeWurfzahl = frm_Main.WurfZahl Then WurfzahlFestlegen()
    End Sub
    Public Sub WurfzahlFestlegen() 'Randomgenerator
        ' Randomize without an argument reseeds Rnd from the system timer on each call.
        Randomize()
        ' Rnd returns a value in [0, 1), so times 6 and truncated gives 0 to 5, and adding 1 gives
        ' 1 to 6; for example 0.74 gives 4.44, Int 4, result 5.
        frm_Main.WurfZahl = (Int(Rnd() * 6) + 1)
    End Sub
    ''' <summary>
    ''' Shows the image resource matching frm_Main.WurfZahl on the current die; a value outside 1 to
    ''' 6 leaves the picture unchanged.
    ''' </summary>
    Public Sub WurfBild()
        Select Case frm_Main.WurfZahl
            Case 1
                AktuellerWuerfel.image = My.Resources._1
            Case 2
                AktuellerWuerfel.image = My.Resources._2
            Case 3
                AktuellerWuerfel.image = My.Resources._3
            Case 4
                AktuellerWuerfel.image = My.Resources._4
            Case 5
                AktuellerWuerfel.image = My.Resources._5
            Case 6
                AktuellerWuerfel.image = My.Resources._6
        End Select

    End Sub
    ''' <summary>
    ''' Moves AktuellerWuerfel one die past the counter, so counter 1 selects w2 and the next throw
    ''' is drawn beside the one it is compared with. At counter 6 or above it stays where it is.
    ''' </summary>
    Public Sub ErmittlungAktuellerWuerfel()
        Select Case frm_Main.WuerfelZaehler
            Case 1
                AktuellerWuerfel = frm_Main.w2
            Case 2
                AktuellerWuerfel = frm_Main.w3
            Case 3
                AktuellerWuerfel = frm_Main.w4
            Case 4
                AktuellerWuerfel = frm_Main.w5
            Case 5
                AktuellerWuerfel = frm_Main.w6

        End Select

    End Sub
    ''' <summary>
    ''' Judges the latest throw against the guess. A hit sets a check mark, advances the counter and
    ''' makes this throw the new reference. A miss sets a cross and ends the round at once, so
    ''' Rundenende sees the number of hits so far.
    ''' </summary>
    Public Sub GewonnenVerloren()


        Wurfzahl_hier = frm_Main.WurfZahl
        WurfBild()
        ' Example: with a previous 4, a throw of 6 wins with Eingabe 1 and loses with 2 or 3; an
        ' equal throw wins only with 3.
        If (Wurfzahl_hier > VorherigeWurfzahl And Eingabe = 1) Or (Wurfzahl_hier < VorherigeWurfzahl And Eingabe = 2) Or (Wurfzahl_hier = VorherigeWurfzahl And Eingabe = 3) Then 'Wurf passt in aktuelle Spielsituation


            HakenSetzen()
            frm_Main.AuswahlPfeil.Image = Nothing
            ' A correct equal guess also earns a crown and 5 points added straight to the score,
            ' outside gewonnenePunkte.
            If (Wurfzahl_hier = VorherigeWurfzahl And Eingabe = 3) Then
                KroneErhalten()
                frm_Main.AktuellerSpielerPunkte.text = CInt(frm_Main.AktuellerSpielerPunkte.text) + 5

                If frm_Hinweis2.Tag = 0 Then 'Keine Krone bisher. Nach dem ersten Mal wird nie mehr darauf hingewiessen

                    frm_Hinweis2.Hinweistext.Text = "Pasch getippt und bekommen: Krone gewonnen!"
                    frm_Hinweis2.Hinweisbild.Image = My.Resources.kroneschwarz
                    frm_Hinweis2.Hinweistext2.Text = "(weiter mit Enteraste)"
                    frm_Main.WuerfelBox.Visible = False
                    frm_Main.Abspielen("win2.wav")
                    frm_Hinweis2.Show()
                    ' frm_Hinweis2.Tag serves as a shown-once flag; the no-space notices in
                    ' itemZuordnen and KroneErhalten also set it to 1, which then suppresses this
                    ' notice too.
                    frm_Hinweis2.tag = 1

                End If


            End If


            If frm_Main.WuerfelZaehler = 6 Then    'Letzter Wurf -> Aufsummieren, Wechsel zum nächsten Spieler
                frm_Main.WuerfelZaehler = frm_Main.WuerfelZaehler + 1
                ' Here the counter is 7, so Rundenende finds no matching case and adds no base
                ' points, and the Select below has no case 7.
                Rundenende()
            Else
                frm_Main.WuerfelZaehler = frm_Main.WuerfelZaehler + 1 ' weiter mit dem nächsten Würfel
                ' VorherigeWurfzahl is updated only here, so the next guess is judged against this
                ' throw.
                VorherigeWurfzahl = Wurfzahl_hier
            End If

            Select Case frm_Main.WuerfelZaehler
                Case 0

                Case 1
                    frm_Main.a1.Visible = True
                    frm_Main.a2.Visible = False
                    frm_Main.a3.Visible = False
                    frm_Main.a4.Visible = False
                    frm_Main.a5.Visible = False
                    frm_Main.a6.Visible = False
                Case 2
                    frm_Main.a1.Visible = False
                    frm_Main.a2.Visible = True
                    frm_Main.a3.Visible = False
                    frm_Main.a4.Visible = False
                    frm_Main.a5.Visible = False
                    frm_Main.a6.Visible = False
                Case 3
                    frm_Main.a1.Visible = False
                    frm_Main.a2.Visible = False
                    frm_Main.a3.Visible = True
                    frm_Main.a4.Visible = False
                    frm_Main.a5.Visible = False
                    frm_Main.a6.Visible = False
                Case 4
                    frm_Main.a1.Visible = False
                    frm_Main.a2.Visible = False
                    frm_Main.a3.Visible = False
                    frm_Main.a4.Visible = True
                    frm_Main.a5.Visible = False
                    frm_Main.a6.Visible = False
                Case 5
                    frm_Main.a1.Visible = False
                    frm_Main.a2.Visible = False
                    frm_Main.a3.Visible = False
                    frm_Main.a4.Visible = False
                    frm_Main.a5.Visible = True
                    frm_Main.a6.Visible = False
                ' Reaching 6 means five hits in a row; Rundenende then takes its five-hit case
                ' with 30 points and an item.
                Case 6
                    frm_Main.a1.Visible = False
                    frm_Main.a2.Visible = False
                    frm_Main.a3.Visible = False
                    frm_Main.a4.Visible = False
                    frm_Main.a5.Visible = False
                    frm_Main.a6.Visible = True
                    frm_Main.Abspielen("win3.wav")
                    Rundenende()
            End Select


        Else
            ' Marks the slot of the failed guess; Rundenende then uses WuerfelZaehler minus 1, so
            ' a miss at counter 3 pays for two hits.
            KreuzSetzen()
            frm_Main.AuswahlPfeil.Image = Nothing

            Rundenende()

        End If


    End Sub
    ''' <summary>
    ''' Puts a check mark in the result slot E1 to E5 matching the counter; other counter values
    ''' change nothing.
    ''' </summary>
    Public Sub HakenSetzen()

        Select Case frm_Main.WuerfelZaehler
            Case 1
                frm_Main.E1.Image = My.Resources.haken
                frm_Main.E1.Visible = True
            Case 2
                frm_Main.E2.Image = My.Resources.haken
                frm_Main.E2.Visible = True
            Case 3
                frm_Main.E3.Image = My.Resources.haken
                frm_Main.E3.Visible = True
            Case 4
                frm_Main.E4.Image = My.Resources.haken
                frm_Main.E4.Visible = True
            Case 5
                frm_Main.E5.Image = My.Resources.haken
                frm_Main.E5.Visible = True
        End Select

    End Sub
    ''' <summary>
    ''' Same as HakenSetzen but with the cross image, for a failed guess.
    ''' </summary>
    Public Sub KreuzSetzen()

        Select Case frm_Main.WuerfelZaehler
            Case 1
                frm_Main.E1.Image = My.Resources.x
                frm_Main.E1.Visible = True
            Case 2
                frm_Main.E2.Image = My.Resources.x
                frm_Main.E2.Visible = True
            Case 3
                frm_Main.E3.Image = My.Resources.x
                frm_Main.E3.Visible = True
            Case 4
                frm_Main.E4.Image = My.Resources.x
                frm_Main.E4.Visible = True
            Case 5
                frm_Main.E5.Image = My.Resources.x
                frm_Main.E5.Visible = True
        End Select

    End Sub
    ''' <summary>
    ''' Fills the ErgebnisNaechster result texts and adds the round's points to the score. The case
    ''' is the hit count, WuerfelZaehler minus 1. None or one hit means a shot or a beer, unless the
    ''' shield is visible; the shield then blocks the drink for 5 points and is used up. Two hits
    ''' draw a trick outcome, and three to five hits pay points. frm_Main.Ton records the outcome
    ''' type: 1 beer, 2 shot, 3 shield block, 4 points.
    ''' </summary>
    Public Sub Rundenende()

        gewonnenePunkte = 0
        Select Case (frm_Main.WuerfelZaehler - 1)
            Case 0  'Schnappserkennung
                If frm_Main.AktuellerSpielerSchild.visible = False Then
                    ErgebnisNaechster.Aktionstext.Text = frm_Main.AktuellerSpielerName & " muss einen Kurzen trinken. (+10 Punkte)"
                    ErgebnisNaechster.bild.Image = My.Resources.schnapsschwarz
                    gewonnenePunkte = 10
                    frm_Main.Ton = 2
                    frm_Main.AktuellerSpielerKurze.text = Int(frm_Main.AktuellerSpielerKurze.text) + 1
                Else
                    ErgebnisNaechster.Aktionstext.Text = frm_Main.AktuellerSpielerName & " hat durch das Schild 1 Kurzen geblockt. (+5 Punkte)"
                    ErgebnisNaechster.bild.Image = My.Resources.schildschwarz
                    frm_Main.AktuellerSpielerSchild.visible = False
                    frm_Main.Ton = 3

                    gewonnenePunkte = 5
                End If
            Case 1 'Bierntrinker 
                If frm_Main.AktuellerSpielerSchild.visible = False Then
                    ErgebnisNaechster.Aktionstext.Text = frm_Main.AktuellerSpielerName & " muss ein Bier trinken. (+15 Punkte)"
                    ErgebnisNaechster.bild.Image = My.Resources.Bierschwarz
                    gewonnenePunkte = 15
                    frm_Main.Ton = 1
                    ' bierjanein is set only on the paths where a beer must actually be drunk.
                    ErgebnisNaechster.bierjanein = True
                    frm_Main.AktuellerSpielerbiere.text = Int(frm_Main.AktuellerSpielerbiere.text) + 1
                Else
                    ErgebnisNaechster.Aktionstext.Text = frm_Main.AktuellerSpielerName & " hat durch das Schild das Bier geblockt. (+5 Punkte)"
                    ErgebnisNaechster.bild.Image = My.Resources.schildschwarz
                    frm_Main.AktuellerSpielerSchild.visible = False
                    frm_Main.Ton = 3
                    gewonnenePunkte = 5
                End If
            Case 2 'Trickwürfel
                Randomize()
                ' The range grows with the score: t runs from 1 to 4 plus Round(score / 70). At 0
                ' points t is 1 to 4, giving one shot, two beer and one points outcome. At 140
                ' points it is 1 to 6, so three of six values give 10 points. Math.Round rounds
                ' halves to even, so 35 points still adds 0.
                Dim t As Integer = Int(Rnd() * (4 + Int(Math.Round(CInt(frm_Main.AktuellerSpielerPunkte.text) / 70))) + 1)
                Select Case t

                    Case 1
                        If frm_Main.AktuellerSpielerSchild.visible = False Then
                            ErgebnisNaechster.Aktionstext.Text = frm_Main.AktuellerSpielerName & " muss einen Kurzen trinken. (+5 Extrapunkte)"
                            ErgebnisNaechster.bild.Image = My.Resources.schnapsschwarz
                            ' The text promises 5 extra points: 15 here against 10 for a plain
                            ' shot.
                            gewonnenePunkte = 15
                            frm_Main.Ton = 2
                            frm_Main.AktuellerSpielerKurze.text = Int(frm_Main.AktuellerSpielerKurze.text) + 1
                        Else
                            ErgebnisNaechster.Aktionstext.Text = frm_Main.AktuellerSpielerName & " hat durch das Schild einen Kurzen geblockt. (+5 Punkte)"
                            ErgebnisNaechster.bild.Image = My.Resources.schildschwarz
                            frm_Main.AktuellerSpielerSchild.visible = False
                            frm_Main.Ton = 3
                            gewonnenePunkte = 5
                        End If


                    Case 2, 3

                        If frm_Main.AktuellerSpielerSchild.visible = False Then
                            ErgebnisNaechster.Aktionstext.Text = frm_Main.AktuellerSpielerName & " muss einen Bier trinken. (+5 Extrapunkte)"
                            ErgebnisNaechster.bild.Image = My.Resources.Bierschwarz
                            frm_Main.Ton = 1
                            ' 20 points, 5 more than a plain beer.
                            gewonnenePunkte = 20
                            ErgebnisNaechster.bierjanein = True
                            frm_Main.AktuellerSpielerbiere.text = Int(frm_Main.AktuellerSpielerbiere.text) + 1
                        Else
                            frm_Main.Ton = 3
                            ErgebnisNaechster.Aktionstext.Text = frm_Main.AktuellerSpielerName & " hat durch das Schild einen Kurzen geblockt. (+5 Punkte)"
                            ErgebnisNaechster.bild.Image = My.Resources.schildschwarz
                            frm_Main.AktuellerSpielerSchild.visible = False
                            gewonnenePunkte = 5
                        End If

                    ' Every value from 4 up gives 10 points without drinking; this is the part of
                    ' the range that widens with the score.
                    Case Is >= 4
                        ErgebnisNaechster.Aktionstext.Text = frm_Main.AktuellerSpielerName & " hat 10 Punkte gewonnen."
                        ErgebnisNaechster.bild.Image = My.Resources.Fragezeichen
                        gewonnenePunkte = 10
                        frm_Main.Ton = 4
                End Select
            Case 3
                ErgebnisNaechster.Aktionstext.Text = frm_Main.AktuellerSpielerName & " hat 15 Punkte gewonnen."
                ErgebnisNaechster.bild.Image = My.Resources.Dollar
                gewonnenePunkte = 15
                frm_Main.Ton = 4
            Case 4
                ErgebnisNaechster.Aktionstext.Text = frm_Main.AktuellerSpielerName & " hat 25 Punkte gewonnen."
                ErgebnisNaechster.bild.Image = My.Resources.Dollar
                gewonnenePunkte = 25
                frm_Main.Ton = 4
            Case 5
                ErgebnisNaechster.Aktionstext.Text = frm_Main.AktuellerSpielerName & " hat 30 Punkte und ein Item gewonnen."
                ErgebnisNaechster.bild.Image = My.Resources.Dollar
                gewonnenePunkte = 30
                frm_Main.Abspielen("win2.wav")
                frm_Main.Ton = 4
                ' Five hits also draw an item for the current player.
                itemZuordnen()

        End Select

        ' The crown holder gets 5 points at each round end, added before the round points and
        ' shown apart from rundenPunkte; three hits with a crown add 15 plus 5, that is 20.
        If frm_Main.Kronenbesitz = True Then
            ErgebnisNaechster.Kronenbonus.Text = 5
            frm_Main.AktuellerSpielerPunkte.text = CInt(frm_Main.AktuellerSpielerPunkte.text) + 5
        Else
            ErgebnisNaechster.Kronenbonus.Text = 0
        End If


        ErgebnisNaechster.AnzahlBiere.Text = frm_Main.AktuellerSpielerbiere.text
        ErgebnisNaechster.AnzahlSchaps.Text = frm_Main.AktuellerSpielerKurze.text

        ErgebnisNaechster.rundenPunkte.Text = gewonnenePunkte
        ErgebnisNaechster.AnzahlSchaps.Text = frm_Main.AktuellerSpielerKurze.text
        ErgebnisNaechster.AnzahlBiere.Text = frm_Main.AktuellerSpielerbiere.text
        frm_Main.AktuellerSpielerPunkte.text = CInt(frm_Main.AktuellerSpielerPunkte.text) + gewonnenePunkte
        ' Setting ErgebnisNaechster.Tag and enabling frm_Main.Ergebnis come last, after all score
        ' and drink texts are final.
        ErgebnisNaechster.tag = 1
        frm_Main.Ergebnis.Enabled = True


    End Sub
    ''' <summary>
    ''' Draws an item and puts it into the first empty slot (tag 0) of the current player. With both
    ''' slots filled, the item is dropped and a notice is shown. The four item displays are
    ''' refreshed either way.
    ''' </summary>
    Public Sub itemZuordnen()
        Itemzuweisung()
        If frm_Main.AktuellerSpielerItem1.tag = 0 Then
            frm_Main.AktuellerSpielerItem1.tag = ZugewiesenesItem
        Else
            If frm_Main.AktuellerSpielerItem2.tag = 0 Then
                frm_Main.AktuellerSpielerItem2.tag = ZugewiesenesItem

            Else
                frm_Hinweis2.Hinweistext.Text = "Kein Platz für ein weiteres Item"
                frm_Hinweis2.Hinweisbild.Image = My.Resources.xschwarz
                frm_Hinweis2.Hinweistext2.Text = "(weiter mit Enteraste)"
                frm_Main.WuerfelBox.Visible = False
                frm_Hinweis2.Show()
                frm_Hinweis2.tag = 1
                frm_Main.Abspielen("lost1.wav")
            End If
        End If

        ItemanzeigeP1()
        ItemanzeigeP2()
        ItemanzeigeP3()
        ItemanzeigeP4()

    End Sub
    ''' <summary>
    ''' Stores the crown, item id 6, in the first empty slot. Kronenbesitz is set only if a slot was
    ''' free, so with both slots full neither the crown nor its 5-point round bonus is gained.
    ''' </summary>
    Public Sub KroneErhalten()
        If frm_Main.AktuellerSpielerItem1.tag = 0 Then
            frm_Main.AktuellerSpielerItem1.tag = 6
            frm_Main.Kronenbesitz = True
        Else
            If frm_Main.AktuellerSpielerItem2.tag = 0 Then
                frm_Main.AktuellerSpielerItem2.tag = 6
                frm_Main.Kronenbesitz = True
            Else
                frm_Hinweis2.Hinweistext.Text = "Kein Platz für eine Krone!"
                frm_Hinweis2.Hinweisbild.Image = My.Resources.xschwarz
                frm_Hinweis2.Hinweistext2.Text = "(weiter mit Enteraste)"
                frm_Main.WuerfelBox.Visible = False
                frm_Main.Abspielen("lost1.wav")
                frm_Hinweis2.Show()
                frm_Hinweis2.tag = 1
            End If
        End If

        ItemanzeigeP1()
        ItemanzeigeP2()
        ItemanzeigeP3()
        ItemanzeigeP4()

    End Sub
    ''' <summary>
    ''' Picks an item id by weight from t in 1 to 130. Ids 1, 4, 5 and 7 have 20 chances each, id 2
    ''' has 25, id 3 has 15 and id 8 has 10, so id 2 comes up in 25 of 130 draws, about 19 percent.
    ''' No Randomize is called here; the draw continues the current Rnd sequence.
    ''' </summary>
    Public Sub Itemzuweisung()
        Dim t As Integer = Int(Rnd() * 130) + 1


        Select Case t
            Case 1 To 20
                ZugewiesenesItem = 1
            Case 21 To 45
                ZugewiesenesItem = 2
            Case 46 To 60
                ZugewiesenesItem = 3
            Case 61 To 80
                ZugewiesenesItem = 4
            Case 81 To 100
                ZugewiesenesItem = 5
            Case 101 To 120
                ZugewiesenesItem = 7
            Case 121 To 130
                ZugewiesenesItem = 8

        End Select

    End Sub


End Module
