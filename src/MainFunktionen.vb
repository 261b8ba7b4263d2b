''' <summary>
''' Module-level state and routines that run turns on frm_Main for up to four players: they lay out
''' the player boxes, reset scores and item slots, pick a random starting player and rotate the
''' turn. A turn change flows from NaechsterSpieler into SpielernamenZuweisen. That routine points
''' frm_Main's AktuellerSpieler* fields at the active player's controls, then
''' AktuellenSpielerMarkieren highlights that player's box and frm_Main.SpielerAnfang runs. Each
''' item slot keeps an integer code in its Tag, and the Itemanzeige routines turn those codes into
''' images. The Public fields are reachable from anywhere in the project and serve as shared game
''' state.
''' </summary>
Module MainFunktionen
    Public AktuellerAbstand As Integer = 10
    ''' <summary>
    ''' I1 to I4 hold item codes that StartitemsFestlegen copies into each player's first item slot.
    ''' They use the same 0 to 8 table as the Itemanzeige routines.
    ''' </summary>
    Public I1 As Integer
    Public I2 As Integer
    Public I3 As Integer
    Public I4 As Integer
    ''' <summary>
    ''' Declared as String, so the CInt result from SpielernamenZuweisen is stored as its text form,
    ''' e.g. 3 becomes "3".
    ''' </summary>
    Public GetrunkeneKurze As String
    Public GetrunkeneBiere As String
    Public Grundlage As Integer
    ''' <summary>
    ''' Holds 1 or 2, re-rolled by NaechsterSpieler at each turn change and starting at 1.
    ''' </summary>
    Public Wuerfelsound As Integer = 1

    ''' <summary>
    ''' Pins the four player boxes to the form's corners with an inset of Abstand, centres the dice
    ''' box, and puts the hint near the bottom edge.
    ''' </summary>
    Sub Ausrichtung(ByVal Abstand As Integer)
        frm_Main.Player1Box.Left = Abstand   'Grundpositionen der Boxen festlegen
        frm_Main.Player1Box.Top = Abstand
        ' Right-hand boxes are measured back from the form width, e.g. width 800, box 200, Abstand
        ' 10 gives Left = 590.
        frm_Main.Player2Box.Left = frm_Main.Width - frm_Main.Player2Box.Width - Abstand
        frm_Main.Player2Box.Top = Abstand
        frm_Main.Player3Box.Left = Abstand
        frm_Main.Player3Box.Top = frm_Main.Height - frm_Main.Player3Box.Height - Abstand
        frm_Main.Player4Box.Left = frm_Main.Width - frm_Main.Player4Box.Width - Abstand
        frm_Main.Player4Box.Top = frm_Main.Height - frm_Main.Player4Box.Height - Abstand

        ' The / operator yields a Double that is rounded into the Integer property, e.g. (801 -
        ' 200) / 2 = 300.5 becomes 300 under banker's rounding.
        frm_Main.WuerfelBox.Left = (frm_Main.Width - frm_Main.WuerfelBox.Width) / 2  'Positionen der Würfel und des Hinweises festlegen
        frm_Main.WuerfelBox.Top = (frm_Main.Height - frm_Main.WuerfelBox.Height) / 2
        frm_Main.HilfeHinweis.Left = (frm_Main.Width - frm_Main.HilfeHinweis.Width) / 2
        ' Sits two pixels higher than the bottom boxes, e.g. 12 from the bottom edge when Abstand
        ' is 10.
        frm_Main.HilfeHinweis.Top = frm_Main.Height - frm_Main.HilfeHinweis.Height - (Abstand + 2)
        ' Only the arrow's vertical position is set here; PfeilAusrichtung centres it horizontally
        ' each time its image changes.
        frm_Main.AuswahlPfeil.Top = Abstand - 5
    End Sub

    ''' <summary>
    ''' Resets every player's score, progress bar and both item slots, then hides the unused boxes
    ''' for the current player count.
    ''' </summary>
    Sub AlleNullsetzen()
        ' The Integer 0 is converted implicitly to the text "0".
        frm_Main.Player1Punkte.Text = 0
        frm_Main.Player2Punkte.Text = 0
        frm_Main.Player3Punkte.Text = 0
        frm_Main.Player4Punkte.Text = 0

        frm_Main.Player1Fortschritt.Width = 0
        frm_Main.Player2Fortschritt.Width = 0
        frm_Main.Player3Fortschritt.Width = 0
        frm_Main.Player4Fortschritt.Width = 0


        ' Tag 0 is the empty slot, which the Itemanzeige routines show as no image.
        frm_Main.Player1Item1.Tag = 0
        frm_Main.Player2Item1.Tag = 0
        frm_Main.Player3Item1.Tag = 0
        frm_Main.Player4Item1.Tag = 0

        frm_Main.Player1Item2.Tag = 0
        frm_Main.Player2Item2.Tag = 0
        frm_Main.Player3Item2.Tag = 0
        frm_Main.Player4Item2.Tag = 0

        ' Only the counts 2 and 3 hide boxes; for 4 or any other count, visibility is left as it
        ' was.
        Select Case frm_Main.SpielerAnzahl
            Case 2
                frm_Main.Player3Box.Visible = False  'bei weniger als 4 Spielern Boxen unsichtbar machen
                frm_Main.Player4Box.Visible = False
            Case 3
                frm_Main.Player4Box.Visible = False
        End Select

    End Sub

    ''' <summary>
    ''' Picks a random starting player, binds their controls, and opens the hint window announcing
    ''' who begins.
    ''' </summary>
    Sub ErstenSpielerWaehlen()
        Randomize()
        ' Rnd returns a value in [0, 1), so the result lies in 1 to SpielerAnzahl, e.g. with 3
        ' players, 0.99 * 3 = 2.97, Int gives 2, plus 1 gives 3.
        frm_Main.AktuellerSpieler = Int(Rnd() * frm_Main.SpielerAnzahl) + 1
        ' This must run before SpielerAnfang and before the name is read on the next lines,
        ' because it fills AktuellerSpielerName and the related fields.
        SpielernamenZuweisen()
        frm_Main.SpielerAnfang()
        frm_Hinweis2.Hinweistext.Text = frm_Main.AktuellerSpielerName & " beginnt!"
        frm_Hinweis2.Hinweisbild.Image = My.Resources.StartZiel
        frm_Hinweis2.Hinweistext2.Text = "(weiter mit Enteraste)"
        frm_Hinweis2.Show()
        frm_Hinweis2.Tag = 1
    End Sub

    ''' <summary>
    ''' Sets only the first item slot of each player from I1 to I4; second slots keep their current
    ''' Tag. It then refreshes all eight slot images.
    ''' </summary>
    Sub StartitemsFestlegen()

        frm_Main.Player1Item1.Tag = I1
        frm_Main.Player2Item1.Tag = I2
        frm_Main.Player3Item1.Tag = I3
        frm_Main.Player4Item1.Tag = I4

        ' Changing a Tag does not change the picture, so each player's display routine must run
        ' afterwards.
        ItemanzeigeP1()
        ItemanzeigeP2()
        ItemanzeigeP3()
        ItemanzeigeP4()

    End Sub
    'Aktuellen Spieler weiterstellen
    Sub NaechsterSpieler()

        ' Wraps round after the last player, e.g. with 3 players, 3 becomes 1.
        If frm_Main.AktuellerSpieler = frm_Main.SpielerAnzahl Then
            frm_Main.AktuellerSpieler = 1
        Else
            frm_Main.AktuellerSpieler += 1

        End If
        Randomize()
        ' Int(Rnd() * 2) is 0 or 1, so Wuerfelsound becomes 1 or 2.
        Wuerfelsound = Int(Rnd() * 2) + 1  'Wuerfelsound für nach Beendigung des Zuges neu durchmixen
        ' Must come before AktuellenSpielerMarkieren, which colours whatever AktuellerSpielerBox
        ' points at.
        SpielernamenZuweisen()
        AktuellenSpielerMarkieren()

        frm_Main.SpielerAnfang()


    End Sub

    ''' <summary>
    ''' Clears the highlight on all four boxes first, so that exactly the current box ends up red.
    ''' </summary>
    Sub AktuellenSpielerMarkieren()
        frm_Main.Player1Box.BackColor = Color.Black
        frm_Main.Player2Box.BackColor = Color.Black
        frm_Main.Player3Box.BackColor = Color.Black
        frm_Main.Player4Box.BackColor = Color.Black

        frm_Main.AktuellerSpielerBox.backcolor = Color.Red 'aktuellen Spieler markieren


    End Sub


    ''' <summary>
    ''' Rebinds frm_Main's AktuellerSpieler* references to the controls of player AktuellerSpieler,
    ''' so later code can work on "the current player" without branching. It also shows that
    ''' player's pair of T controls and works out crown ownership.
    ''' </summary>
    Sub SpielernamenZuweisen()

        ' Cleared up front so that a crown held by the previous player does not carry over; only
        ' the matching case below can set it again.
        frm_Main.Kronenbesitz = False 'Bevor wieder neuer Spielerbesitz festgelegt
        frm_Main.T1.Visible = False
        frm_Main.T2.Visible = False
        frm_Main.T3.Visible = False
        frm_Main.T4.Visible = False
        frm_Main.T5.Visible = False
        frm_Main.T6.Visible = False
        frm_Main.T7.Visible = False
        frm_Main.T8.Visible = False
        ' A value outside 1 to 4 matches no case, and the fields keep their previous bindings.
        Select Case frm_Main.AktuellerSpieler 'Variablen zuweisen
            Case 1
                frm_Main.AktuellerSpielerName = frm_Main.Player1Name.Text
                frm_Main.AktuellerSpielerPunkte = frm_Main.Player1Punkte
                frm_Main.AktuellerSpielerBox = frm_Main.Player1Box
                frm_Main.AktuellerSpielerItem1 = frm_Main.Player1Item1
                frm_Main.AktuellerSpielerItem2 = frm_Main.Player1Item2
                frm_Main.T1.Visible = True
                frm_Main.T2.Visible = True

                frm_Main.AktuellerSpielerSchild = frm_Main.Player1Schild
                frm_Main.AktuelleSpielerZeit = frm_Main.Player1Zeit1
                frm_Main.AktuellerSpielerbiere = frm_Main.Player1Biere
                frm_Main.AktuellerSpielerKurze = frm_Main.Player1Kurze

                ' Item code 6 is the one shown with the krone_w image; holding it in either slot
                ' is enough.
                If frm_Main.AktuellerSpielerItem1.tag = 6 Or frm_Main.AktuellerSpielerItem2.tag = 6 Then frm_Main.Kronenbesitz = True 'Besitz einer Krone festlegen

            Case 2
                frm_Main.AktuellerSpielerName = frm_Main.Player2Name.Text
                frm_Main.AktuellerSpielerPunkte = frm_Main.Player2Punkte
                frm_Main.AktuellerSpielerBox = frm_Main.Player2Box
                frm_Main.AktuellerSpielerItem1 = frm_Main.Player2Item1
                frm_Main.AktuellerSpielerItem2 = frm_Main.Player2Item2
                frm_Main.AktuellerSpielerSchild = frm_Main.Player2Schild

                frm_Main.T3.Visible = True
                frm_Main.T4.Visible = True


                frm_Main.AktuelleSpielerZeit = frm_Main.Player2Zeit1
                frm_Main.AktuellerSpielerbiere = frm_Main.Player2Biere
                frm_Main.AktuellerSpielerKurze = frm_Main.Player2Kurze

                If frm_Main.AktuellerSpielerItem1.tag = 6 Or frm_Main.AktuellerSpielerItem2.tag = 6 Then frm_Main.Kronenbesitz = True 'Besitz einer Krone festlegen

            Case 3
                frm_Main.AktuellerSpielerName = frm_Main.Player3Name.Text
                frm_Main.AktuellerSpielerPunkte = frm_Main.Player3Punkte
                frm_Main.AktuellerSpielerBox = frm_Main.Player3Box
                frm_Main.AktuellerSpielerItem1 = frm_Main.Player3Item1
                frm_Main.AktuellerSpielerItem2 = frm_Main.Player3Item2
                frm_Main.AktuellerSpielerSchild = frm_Main.Player3Schild
                frm_Main.T5.Visible = True
                frm_Main.T6.Visible = True

                frm_Main.AktuelleSpielerZeit = frm_Main.Player3Zeit1
                frm_Main.AktuellerSpielerbiere = frm_Main.Player3Biere
                frm_Main.AktuellerSpielerKurze = frm_Main.Player3Kurze

                If frm_Main.AktuellerSpielerItem1.tag = 6 Or frm_Main.AktuellerSpielerItem2.tag = 6 Then frm_Main.Kronenbesitz = True 'Besitz einer Krone festlegen

            Case 4
                frm_Main.AktuellerSpielerName = frm_Main.Player4Name.Text
                frm_Main.AktuellerSpielerPunkte = frm_Main.Player4Punkte
                frm_Main.AktuellerSpielerBox = frm_Main.Player4Box
                frm_Main.AktuellerSpielerItem1 = frm_Main.Player4Item1
                frm_Main.AktuellerSpielerItem2 = frm_Main.Player4Item2
                frm_Main.AktuellerSpielerSchild = frm_Main.Player4Schild

                frm_Main.T7.Visible = True
                frm_Main.T8.Visible = True

                frm_Main.AktuelleSpielerZeit = frm_Main.Player4Zeit1
                frm_Main.AktuellerSpielerbiere = frm_Main.Player4Biere
                frm_Main.AktuellerSpielerKurze = frm_Main.Player4Kurze

                If frm_Main.AktuellerSpielerItem1.tag = 6 Or frm_Main.AktuellerSpielerItem2.tag = 6 Then frm_Main.Kronenbesitz = True 'Besitz einer Krone festlegen
        End Select
        ' CInt throws if the label text is not numeric, for example empty text.
        GetrunkeneKurze = CInt(frm_Main.AktuellerSpielerKurze.text)
        GetrunkeneBiere = CInt(frm_Main.AktuellerSpielerbiere.text)
        ' Runs only after all current player fields, GetrunkeneKurze and GetrunkeneBiere are
        ' assigned.
        Fairness()
        frm_Main.Pfeilanimation()
    End Sub


    ''' <summary>
    ''' Shows player 1's two item slots by mapping each Tag code to its image.
    ''' </summary>
    Sub ItemanzeigeP1()

        ' Declared As Object, so Tag and Image are resolved late, at run time.
        Dim Item As Object
        For i As Integer = 1 To 2

            Select Case i
                Case 1: Item = frm_Main.Player1Item1
                Case 2: Item = frm_Main.Player1Item2
            End Select
            ' Codes outside 0 to 8 match no case and leave the current image unchanged.
            Select Case Item.Tag
                Case 0
                    Item.Image = Nothing
                Case 1
                    Item.Image = My.Resources.WC
                Case 2
                    Item.Image = My.Resources._1bier
                Case 3
                    Item.Image = My.Resources._2Bier
                Case 4
                    Item.Image = My.Resources.dieb
                Case 5
                    Item.Image = My.Resources.schnaps
                Case 6
                    Item.Image = My.Resources.krone_w
                Case 7
                    Item.Image = My.Resources.schild
                Case 8
                    Item.image = My.Resources.joker
            End Select

        Next
    End Sub

    ''' <summary>
    ''' Same code-to-image mapping as ItemanzeigeP1, applied to player 2's slots.
    ''' </summary>
    Sub ItemanzeigeP2()

        Dim Item As Object
        For i As Integer = 1 To 2

            Select Case i
                Case 1: Item = frm_Main.Player2Item1
                Case 2: Item = frm_Main.Player2Item2
            End Select
            Select Case Item.Tag
                Case 0
                    Item.Image = Nothing
                Case 1
                    Item.Image = My.Resources.WC
                Case 2
                    Item.Image = My.Resources._1bier
                Case 3
                    Item.Image = My.Resources._2Bier
                Case 4
                    Item.Image = My.Resources.dieb
                Case 5
                    Item.Image = My.Resources.schnaps
                Case 6
                    Item.Image = My.Resources.krone_w
                Case 7
                    Item.Image = My.Resources.schild
                Case 8
                    Item.image = My.Resources.joker
            End Select

        Next
    End Sub
    ''' <summary>
    ''' Same code-to-image mapping as ItemanzeigeP1, applied to player 3's slots.
    ''' </summary>
    Sub ItemanzeigeP3()

        Dim Item As Object
        For i As Integer = 1 To 2

            Select Case i
                Case 1: Item = frm_Main.Player3Item1
                Case 2: Item = frm_Main.Player3Item2
            End Select
            Select Case Item.Tag
                Case 0
                    Item.Image = Nothing
                Case 1
                    Item.Image = My.Resources.WC
                Case 2
                    Item.Image = My.Resources._1bier
                Case 3
                    Item.Image = My.Resources._2Bier
                Case 4
                    Item.Image = My.Resources.dieb
                Case 5
                    Item.Image = My.Resources.schnaps
                Case 6
                    Item.Image = My.Resources.krone_w
                Case 7
                    Item.Image = My.Resources.schild
                Case 8
                    Item.image = My.Resources.joker

            End Select

        Next
    End Sub

    ''' <summary>
    ''' Same code-to-image mapping as ItemanzeigeP1, applied to player 4's slots.
    ''' </summary>
    Sub ItemanzeigeP4()

        Dim Item As Object
        For i As Integer = 1 To 2

            Select Case i
                Case 1: Item = frm_Main.Player4Item1
                Case 2: Item = frm_Main.Player4Item2
            End Select
            Select Case Item.Tag
                Case 0
                    Item.Image = Nothing
                Case 1
                    Item.Image = My.Resources.WC
                Case 2
                    Item.Image = My.Resources._1bier
                Case 3
                    Item.Image = My.Resources._2Bier
                Case 4
                    Item.Image = My.Resources.dieb
                Case 5
                    Item.Image = My.Resources.schnaps
                Case 6
                    Item.Image = My.Resources.krone_w
                Case 7
                    Item.Image = My.Resources.schild
                Case 8
                    Item.image = My.Resources.joker
            End Select

        Next
    End Sub
    ''' <summary>
    ''' Chooses the arrow image from Eingabe (1, 2 or 3) and hides the arrow for any other value,
    ''' then re-centres it.
    ''' </summary>
    Sub Pfeilanzeigen()
        ' AutoSize makes the PictureBox take the new image's width, which the centring in
        ' PfeilAusrichtung relies on.
        frm_Main.AuswahlPfeil.sizemode = PictureBoxSizeMode.AutoSize
        Select Case Eingabe
            Case 1
                frm_Main.AuswahlPfeil.Image = My.Resources.hoch
                frm_Main.AuswahlPfeil.visible = True
            Case 2
                frm_Main.AuswahlPfeil.Image = My.Resources.runter
                frm_Main.AuswahlPfeil.Visible = True
            Case 3
                frm_Main.AuswahlPfeil.Image = My.Resources.gleich
                frm_Main.AuswahlPfeil.Visible = True
            Case Else
                frm_Main.AuswahlPfeil.Visible = False
        End Select
        ' Called after the image changes so that the updated width is used.
        PfeilAusrichtung(frm_Main.EinstellungAbstand)
    End Sub

    ''' <summary>
    ''' Centres the arrow horizontally on the form; its Top is set only by Ausrichtung.
    ''' </summary>
    Sub PfeilAusrichtung(ByVal Abstand As Integer)
        ' For example, form width 800 and arrow width 64 give Left = 368.
        frm_Main.AuswahlPfeil.Left = (frm_Main.Width - frm_Main.AuswahlPfeil.Width) / 2

    End Sub

End Module
