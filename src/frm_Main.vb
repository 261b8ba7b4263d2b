''' <summary>
''' Runs the main board of a keyboard-driven drinking dice game for up to four players, keeping each
''' player's score, beer count and two item slots in labels and control tags. Key presses start a
''' dice roll or spend an item, and timers carry the game from there: Wuerfelanimation plays and
''' settles the roll, Ergebnis shows the result once the notice window is closed, Gewinnprüfer and
''' Belohnung watch the scores for a win or a milestone, and Klo, Zeit and the arrow and colour
''' timers run side effects. The other windows mark themselves open with a Tag of 1 (2 for the quit
''' prompt). The result timer and the win check wait on those tags, and Aktualisierer1000 keeps
''' handing focus back to whichever window is open. The AktuellerSpieler fields point at the current
''' player's controls, so one code path acts on whoever's turn it is.
''' </summary>
Public Class frm_Main
    ''' <summary>
    ''' Result sound for the next Ergebnis tick: 1 plays one of two beer sounds, 2 to 4 play one
    ''' sound each, and any other value plays nothing. Ergebnis_Tick sets it back to 0 after
    ''' playing, so each value sounds only once.
    ''' </summary>
    Public Ton As Integer = 0
    ''' <summary>
    ''' Frame counter for the arrow animation. Pfeilani1 moves it up and Pfeilani2 moves it down,
    ''' keeping it between 1 and 4, and Pfeilanimation and PfeilanimationEnde reset it to 1.
    ''' </summary>
    Dim Pfeilani As Integer = 2
    ''' <summary>
    ''' Play-time counters advanced by Zeit_Tick. They are Doubles but only ever hold whole numbers
    ''' here, so the = 60 tests match exactly.
    ''' </summary>
    Public Sekunden As Double = 0
    Public Minuten As Double = 0
    Public Stunden As Double = 0

    ''' <summary>
    ''' Spacing passed to Ausrichtung and PfeilAusrichtung at load and whenever the arrow is shown
    ''' or hidden. F11 and F12 change AktuellerAbstand instead and leave this field as it is.
    ''' </summary>
    Public EinstellungAbstand As Integer = 10
    ''' <summary>
    ''' Scale between points and progress-bar pixels. A bar is points * Faktor wide, capped at 350,
    ''' and a player wins at 350 / Faktor points; with Faktor 2, 175 points fill the bar and win. It
    ''' stays 0 until set elsewhere. While it is 0 the bars stay at width 0, and 350 / Faktor is
    ''' positive infinity, so no one can win.
    ''' </summary>
    Public Faktor As Integer
    ''' <summary>
    ''' The K, L and Pause keys act only while this is 1.
    ''' </summary>
    Public WuerfelZaehler As Integer
    Public WurfZahl As Integer
    ''' <summary>
    ''' Decides which players lose 5 points to the steal item: 2, 3 or 4 players. With any other
    ''' value only the thief's +10 applies.
    ''' </summary>
    Public SpielerAnzahl As Integer = 4
    Public AktuellerSpieler As Integer
    Public AktuellerSpielerName As String
    ''' <summary>
    ''' These are declared without a type, so they are Object and every member access on them is
    ''' late-bound. The code here uses them as the current player's score label (.text), item slots
    ''' (.tag holding an item code), shield (.visible) and box (.backcolor).
    ''' </summary>
    Public AktuellerSpielerPunkte
    Public AktuellerSpielerBox
    Public AktuellerSpielerItem1
    Public AktuellerSpielerItem2
    Public AktuellerSpielerbiere
    Public AktuellerSpielerKurze
    Public AktuelleSpielerZeit
    Public AktuellerSpielerSchild


    ''' <summary>
    ''' Alpha of the progress bars' pulsing colour, moved by 3 on each AnimationFarbwechsel tick;
    ''' Farbwechsel True means rising.
    ''' </summary>
    Dim Farbhelle As Integer = 50
    Dim Farbwechsel As Boolean = True
    ''' <summary>
    ''' Cleared when a crown is sold through item code 6.
    ''' </summary>
    Public Kronenbesitz As Boolean = False
    ''' <summary>
    ''' When True, Leicht runs after every roll settles and before GewonnenVerloren.
    ''' </summary>
    Public Leichtigkeit As Boolean = False

    ''' <summary>
    ''' Hand-off from Belohnung_Tick to BelohnungErhalten: the rewarded player's name label and both
    ''' item slots.
    ''' </summary>
    Public BelohnterItem1
    Public BelohnterItem2
    Public BelohnterName
    ''' <summary>
    ''' Each flag marks its milestone (BelohnungsPunkte1 or BelohnungsPunkte2) as awarded. Nothing
    ''' in this class resets them, so each milestone pays out once per run.
    ''' </summary>
    Public Belohnung150 As Boolean = False
    Public Belohnung300 As Boolean = False
    Public BelohnungsPunkte1 As Integer = 150
    Public BelohnungsPunkte2 As Integer = 300

    Private Sub frm_Main_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Eingabe = 0
        If Wuerfelanimation.Enabled = False And Ergebnis.Enabled = False Then
            Dim Key As Integer
            Key = e.KeyValue

            If Key = Keys.Up Then
                If Wuerfelanimation.Enabled = False Then
                    Eingabe = 1
                    PfeilanimationEnde()
                    Wuerfelanimation.Enabled = True
                    ' Wuerfelsound picks the roll sound; with any value other than 1 or 2 the roll
                    ' starts silently.
                    Select Case Wuerfelsound
                        Case 1
                            Abspielen("wurf.wav")
                        Case 2
                            Abspielen("wurf2.wav")
                    End Select
                End If
            ElseIf Key = Keys.Down Then
                If Wuerfelanimation.Enabled = False Then
                    Eingabe = 2
                    PfeilanimationEnde()
                    AuswahlPfeil.SizeMode = AutoSize
                    Wuerfelanimation.Enabled = True
                    Select Case Wuerfelsound
                        Case 1
                            Abspielen("wurf.wav")
                        Case 2
                            Abspielen("wurf2.wav")
                    End Select
                End If
            ElseIf Key = Keys.Left Or Key = Keys.Right Then
                If Wuerfelanimation.Enabled = False Then
                    Eingabe = 3
                    PfeilanimationEnde()
                    AuswahlPfeil.SizeMode = AutoSize
                    Wuerfelanimation.Enabled = True
                    Select Case Wuerfelsound
                        Case 1
                            Abspielen("wurf.wav")
                        Case 2
                            Abspielen("wurf2.wav")
                    End Select
                End If

            ElseIf Key = Keys.Enter Then
            ElseIf Key = Keys.K Then
                ' Items can only be used while WuerfelZaehler is 1. The slot's Tag holds an item
                ' code from 1 to 8 and is set to 0 when the item is spent. A Tag of 0 or an
                ' unknown code does nothing, but the item displays are still refreshed and the
                ' arrow animation still ends.
                If WuerfelZaehler = 1 Then
                    Dim TempP
                    TempP = AktuellerSpielerItem1.tag
                    If TempP = 1 Then
                        'Klopause, setzt sich aus
                        Abspielen("toilette.wav")
                        frm_Hinweis2.Hinweistext.Text = AktuellerSpielerName & " darf eine Klopause machen."
                        frm_Hinweis2.Hinweisbild.Image = My.Resources.WCpause
                        frm_Hinweis2.Hinweistext2.Text = "(nach Rückkehr Enteraste drücken)"
                        WuerfelBox.Visible = False
                        ' Tag 1 marks the notice as open. Ergebnis_Tick and Gewinnprüfer wait
                        ' until it drops back to 0, and Aktualisierer1000 keeps reactivating the
                        ' window.
                        frm_Hinweis2.Tag = 1
                        AktuellerSpielerItem1.tag = 0
                        frm_Hinweis2.Show()
                    ElseIf TempP = 2 Then
                        'Bier verteilen
                        Abspielen("item.wav")
                        ' Only the prompt, the player names and Getränk are prepared here; this
                        ' handler adds no points to the chosen player.
                        frm_Trinkauswahl.Aktionstext.Text = "Welcher Spieler soll ein Bier trinken und dafür 10 Punkte erhalten?"
                        frm_Trinkauswahl.bild.Image = My.Resources.Bierschwarz
                        frm_Trinkauswahl.Spieler1.Text = Player1Name.Text
                        frm_Trinkauswahl.Spieler2.Text = Player2Name.Text
                        frm_Trinkauswahl.Spieler3.Text = Player3Name.Text
                        frm_Trinkauswahl.Spieler4.Text = Player4Name.Text
                        frm_Trinkauswahl.Tag = 1
                        WuerfelBox.Visible = False
                        frm_Trinkauswahl.Getränk = "ein Bier"
                        AktuellerSpielerItem1.tag = 0
                        frm_Trinkauswahl.Show()
                    ElseIf TempP = 3 Then
                        'Rundenspiel
                        Abspielen("item.wav")
                        frm_Hinweis2.Hinweistext.Text = "Jeder trinkt ein Bier (" & AktuellerSpielerName & " +15P / Alle anderen +10P)"
                        frm_Hinweis2.Hinweisbild.Image = My.Resources.RundeSchwarz
                        frm_Hinweis2.Hinweistext2.Text = "(zum fortfahren Enteraste drücken)"
                        ' Round item: all four players get +10 points and one more beer, then the
                        ' player using the item gets another +5. For example, a user at 40 ends at
                        ' 55, and every other player at 40 ends at 50.
                        Player1Punkte.Text = Int(Player1Punkte.Text) + 10
                        Player2Punkte.Text = Int(Player2Punkte.Text) + 10
                        Player3Punkte.Text = Int(Player3Punkte.Text) + 10
                        Player4Punkte.Text = Int(Player4Punkte.Text) + 10
                        Player1Biere.Text = Int(Player1Biere.Text) + 1
                        Player2Biere.Text = Int(Player2Biere.Text) + 1
                        Player3Biere.Text = Int(Player3Biere.Text) + 1
                        Player4Biere.Text = Int(Player4Biere.Text) + 1

                        AktuellerSpielerPunkte.text = Int(AktuellerSpielerPunkte.text) + 5
                        WuerfelBox.Visible = False
                        frm_Hinweis2.Tag = 1
                        AktuellerSpielerItem1.tag = 0
                        frm_Hinweis2.Show()
                    ElseIf TempP = 4 Then
                        'Stehlen
                        Abspielen("coins.wav")
                        ' Steal item: the user first gains 10, then loses 5 along with everyone
                        ' else, since the user is one of the listed players. That gives the net +5
                        ' the notice shows. Example with 3 players at 20/30/40 and player 2
                        ' stealing: the scores end at 15/35/35.
                        AktuellerSpielerPunkte.text = Int(AktuellerSpielerPunkte.text) + 10
                        Select Case SpielerAnzahl
                            Case 2
                                Player2Punkte.Text = Int(Player2Punkte.Text) - 5
                                Player1Punkte.Text = Int(Player1Punkte.Text) - 5
                            Case 3
                                Player2Punkte.Text = Int(Player2Punkte.Text) - 5
                                Player1Punkte.Text = Int(Player1Punkte.Text) - 5
                                Player3Punkte.Text = Int(Player3Punkte.Text) - 5
                            Case 4
                                Player2Punkte.Text = Int(Player2Punkte.Text) - 5
                                Player1Punkte.Text = Int(Player1Punkte.Text) - 5
                                Player3Punkte.Text = Int(Player3Punkte.Text) - 5
                                Player4Punkte.Text = Int(Player4Punkte.Text) - 5
                        End Select
                        frm_Hinweis2.Hinweistext.Text = AktuellerSpielerName & " stiehlt jedem Spieler 5 Punkte. (+5 Punkte)"
                        frm_Hinweis2.Hinweisbild.Image = My.Resources.Diebschwaqrz
                        frm_Hinweis2.Hinweistext2.Text = "(zum fortfahren Enteraste drücken)"

                        WuerfelBox.Visible = False
                        frm_Hinweis2.Tag = 1
                        AktuellerSpielerItem1.tag = 0
                        frm_Hinweis2.Show()
                    ElseIf TempP = 5 Then
                        'schnapsauswahl
                        Abspielen("item.wav")
                        frm_Trinkauswahl.Aktionstext.Text = "Welcher Spieler soll einen Schnaps trinken und dafür 10 Punkte erhalten?"
                        frm_Trinkauswahl.bild.Image = My.Resources.schnapsschwarz
                        frm_Trinkauswahl.Spieler1.Text = Player1Name.Text
                        frm_Trinkauswahl.Spieler2.Text = Player2Name.Text
                        frm_Trinkauswahl.Spieler3.Text = Player3Name.Text
                        frm_Trinkauswahl.Spieler4.Text = Player4Name.Text
                        frm_Trinkauswahl.Tag = 1
                        WuerfelBox.Visible = False
                        frm_Trinkauswahl.Getränk = "einen Schnaps"
                        AktuellerSpielerItem1.tag = 0
                        frm_Trinkauswahl.Show()
                    ElseIf TempP = 6 Then
                        'Krone verkaufen
                        Abspielen("item.wav")
                        frm_Hinweis2.Hinweistext.Text = AktuellerSpielerName & " hat seine Krone für 25 Punkte verkauft"
                        frm_Hinweis2.Hinweisbild.Image = My.Resources.kroneschwarz
                        frm_Hinweis2.Hinweistext2.Text = "(zum fortfahren Enteraste drücken)"
                        ' Selling the crown gives +25 points and clears Kronenbesitz.
                        AktuellerSpielerPunkte.text = Int(AktuellerSpielerPunkte.text) + 25
                        Kronenbesitz = False
                        WuerfelBox.Visible = False
                        frm_Hinweis2.Tag = 1
                        AktuellerSpielerItem1.tag = 0
                        frm_Hinweis2.Show()
                    ElseIf TempP = 7 Then
                        'Schild
                        Abspielen("item.wav")
                        ' The shield item is spent only when the shield is not already showing;
                        ' otherwise the slot keeps it. No notice window opens, so the dice box
                        ' stays visible.
                        If AktuellerSpielerSchild.visible = False Then
                            AktuellerSpielerSchild.visible = True
                            AktuellerSpielerItem1.tag = 0
                        End If
                    ElseIf TempP = 8 Then
                        'Itemwahl
                        Abspielen("item.wav")
                        ' Choice item, code 8, which is also what BelohnungErhalten hands out. The
                        ' slot is emptied before frm_Itemwahl opens.
                        AktuellerSpielerItem1.tag = 0
                        frm_Itemwahl.Tag = 1
                        WuerfelBox.Visible = False
                        frm_Itemwahl.Show()

                    End If

                    ' Runs after every K press while WuerfelZaehler is 1, whether or not an item
                    ' was spent.
                    MainFunktionen.ItemanzeigeP1()
                    MainFunktionen.ItemanzeigeP2()
                    MainFunktionen.ItemanzeigeP3()
                    MainFunktionen.ItemanzeigeP4()
                    PfeilanimationEnde()
                End If


            ElseIf Key = Keys.L Then
                ' Same item codes and effects as the K branch, applied to the second slot,
                ' AktuellerSpielerItem2.
                If WuerfelZaehler = 1 Then

                    Dim TempP2
                    TempP2 = AktuellerSpielerItem2.tag
                    If TempP2 = 1 Then
                        'Klopause, setzt sich aus
                        Abspielen("toilette.wav")
                        frm_Hinweis2.Hinweistext.Text = AktuellerSpielerName & " darf eine Klopause machen."
                        frm_Hinweis2.Hinweisbild.Image = My.Resources.WCpause
                        frm_Hinweis2.Hinweistext2.Text = "(nach Rückkehr Enteraste drücken)"
                        WuerfelBox.Visible = False
                        frm_Hinweis2.Tag = 1
                        frm_Hinweis2.Show()
                        AktuellerSpielerItem2.tag = 0
                    ElseIf TempP2 = 2 Then
                        'Bier verteilen
                        Abspielen("item.wav")
                        frm_Trinkauswahl.Aktionstext.Text = "Welcher Spieler soll ein Bier trinken und dafür 10 Punkte erhalten?"
                        frm_Trinkauswahl.bild.Image = My.Resources.Bierschwarz
                        frm_Trinkauswahl.Spieler1.Text = Player1Name.Text
                        frm_Trinkauswahl.Spieler2.Text = Player2Name.Text
                        frm_Trinkauswahl.Spieler3.Text = Player3Name.Text
                        frm_Trinkauswahl.Spieler4.Text = Player4Name.Text
                        frm_Trinkauswahl.Tag = 1
                        WuerfelBox.Visible = False
                        frm_Trinkauswahl.Getränk = "ein Bier"
                        AktuellerSpielerItem2.tag = 0
                        frm_Trinkauswahl.Show()
                    ElseIf TempP2 = 3 Then
                        'Rundenspiel
                        Abspielen("item.wav")
                        frm_Hinweis2.Hinweistext.Text = "Jeder trinkt ein Bier (" & AktuellerSpielerName & " +15P / Alle anderen +10P)"
                        frm_Hinweis2.Hinweisbild.Image = My.Resources.RundeSchwarz
                        frm_Hinweis2.Hinweistext2.Text = "(zum fortfahren Enteraste drücken)"
                        Player1Punkte.Text = Int(Player1Punkte.Text) + 10
                        Player2Punkte.Text = Int(Player2Punkte.Text) + 10
                        Player3Punkte.Text = Int(Player3Punkte.Text) + 10
                        Player4Punkte.Text = Int(Player4Punkte.Text) + 10
                        Player1Biere.Text = Int(Player1Biere.Text) + 1
                        Player2Biere.Text = Int(Player2Biere.Text) + 1
                        Player3Biere.Text = Int(Player3Biere.Text) + 1
                        Player4Biere.Text = Int(Player4Biere.Text) + 1

                        AktuellerSpielerPunkte.text = Int(AktuellerSpielerPunkte.text) + 5
                        WuerfelBox.Visible = False
                        frm_Hinweis2.Tag = 1
                        AktuellerSpielerItem2.tag = 0
                        frm_Hinweis2.Show()
                    ElseIf TempP2 = 4 Then
                        'Stehlen
                        AktuellerSpielerPunkte.text = Int(AktuellerSpielerPunkte.text) + 10
                        Select Case SpielerAnzahl
                            Case 2
                                Player2Punkte.Text = Int(Player2Punkte.Text) - 5
                                Player1Punkte.Text = Int(Player1Punkte.Text) - 5
                            Case 3
                                Player2Punkte.Text = Int(Player2Punkte.Text) - 5
                                Player1Punkte.Text = Int(Player1Punkte.Text) - 5
                                Player3Punkte.Text = Int(Player3Punkte.Text) - 5
                            Case 4
                                Player2Punkte.Text = Int(Player2Punkte.Text) - 5
                                Player1Punkte.Text = Int(Player1Punkte.Text) - 5
                                Player3Punkte.Text = Int(Player3Punkte.Text) - 5
                                Player4Punkte.Text = Int(Player4Punkte.Text) - 5
                        End Select
                        frm_Hinweis2.Hinweistext.Text = AktuellerSpielerName & " stiehlt jedem Spieler 5 Punkte. (+5Punkte)"
                        frm_Hinweis2.Hinweisbild.Image = My.Resources.Diebschwaqrz
                        frm_Hinweis2.Hinweistext2.Text = "(zum fortfahren Enteraste drücken)"
                        WuerfelBox.Visible = False
                        Abspielen("coins.wav")
                        frm_Hinweis2.Tag = 1
                        AktuellerSpielerItem2.tag = 0
                        frm_Hinweis2.Show()
                    ElseIf TempP2 = 5 Then
                        'schnapsauswahl
                        Abspielen("item.wav")
                        frm_Trinkauswahl.Aktionstext.Text = "Welcher Spieler soll einen Schnaps trinken und dafür 10 Punkte erhalten?"
                        frm_Trinkauswahl.bild.Image = My.Resources.schnapsschwarz
                        frm_Trinkauswahl.Spieler1.Text = Player1Name.Text
                        frm_Trinkauswahl.Spieler2.Text = Player2Name.Text
                        frm_Trinkauswahl.Spieler3.Text = Player3Name.Text
                        frm_Trinkauswahl.Spieler4.Text = Player4Name.Text
                        frm_Trinkauswahl.Tag = 1
                        WuerfelBox.Visible = False
                        frm_Trinkauswahl.Getränk = "einen Schnaps"
                        AktuellerSpielerItem2.tag = 0
                        frm_Trinkauswahl.Show()
                    ElseIf TempP2 = 6 Then
                        'Krone verkaufen
                        Abspielen("item.wav")
                        frm_Hinweis2.Hinweistext.Text = AktuellerSpielerName & " hat seine Krone für 25 Punkte verkauft"
                        frm_Hinweis2.Hinweisbild.Image = My.Resources.kroneschwarz
                        frm_Hinweis2.Hinweistext2.Text = "(zum fortfahren Enteraste drücken)"
                        AktuellerSpielerPunkte.text = Int(AktuellerSpielerPunkte.text) + 25
                        Kronenbesitz = False
                        WuerfelBox.Visible = False
                        frm_Hinweis2.Tag = 1
                        AktuellerSpielerItem2.tag = 0
                        frm_Hinweis2.Show()
                    ElseIf TempP2 = 7 Then
                        'Schild
                        If AktuellerSpielerSchild.visible = False Then
                            Abspielen("item.wav")
                            AktuellerSpielerSchild.visible = True
                            AktuellerSpielerItem2.tag = 0
                        End If
                    ElseIf TempP2 = 8 Then
                        'Itemwahl
                        Abspielen("item.wav")
                        AktuellerSpielerItem2.tag = 0
                        frm_Itemwahl.Tag = 1
                        frm_Itemwahl.Show()
                        WuerfelBox.Visible = False
                    End If
                    MainFunktionen.ItemanzeigeP1()
                    MainFunktionen.ItemanzeigeP2()
                    MainFunktionen.ItemanzeigeP3()
                    MainFunktionen.ItemanzeigeP4()
                    PfeilanimationEnde()

                End If
            ElseIf Key = Keys.Pause Then
                ' Break without a WC item. Klo starts taking points from the current player on
                ' each tick and keeps going until the notice window's Tag is back to 0.
                If WuerfelZaehler = 1 Then
                    Klo.Enabled = True
                    frm_Hinweis2.Hinweistext.Text = AktuellerSpielerName & " macht eine Pause ohne WC-Item. -1 Punkt alle 4 Sekunden."
                    frm_Hinweis2.Hinweisbild.Image = My.Resources.WCpause
                    frm_Hinweis2.Hinweistext2.Text = "(nach Rückkehr Enteraste drücken)"
                    WuerfelBox.Visible = False
                    frm_Hinweis2.Tag = 1
                    PfeilanimationEnde()
                    frm_Hinweis2.Show()


                End If


            ElseIf Key = Keys.Escape Then
                ' Tag 2 marks this as the quit prompt rather than a normal notice.
                ' Aktualisierer1000 refocuses only Tag 1, while Ergebnis_Tick and Gewinnprüfer
                ' still wait because the tag is not 0.
                frm_Hinweis2.Hinweistext.Text = "Wirklich beenden? Bitte mit 'j' bestätigen "
                frm_Hinweis2.Hinweisbild.Image = My.Resources.xschwarz
                frm_Hinweis2.Hinweistext2.Text = "(zum weiterspielen sonstige Taste drücken)"
                WuerfelBox.Visible = False
                frm_Hinweis2.Tag = 2
                PfeilanimationEnde()
                frm_Hinweis2.Show()
            ElseIf Key = Keys.F11 Then
                ' Steps down by 10 while AktuellerAbstand is at least 5, so from 5 it reaches -5 and
                ' goes no lower.
                If AktuellerAbstand >= 5 Then
                    AktuellerAbstand = AktuellerAbstand - 10
                    Ausrichtung(AktuellerAbstand)
                End If

            ElseIf Key = Keys.F12 Then
                ' Steps up by 10 while AktuellerAbstand is at most 100, so the largest reachable
                ' value is 110.
                If AktuellerAbstand <= 100 Then
                    AktuellerAbstand = AktuellerAbstand + 10
                    Ausrichtung(AktuellerAbstand)
                End If
            ElseIf Key = Keys.I Then
                ' Tag 1 makes Aktualisierer1000 keep focusing the info window.
                frm_info.Tag = 1
                frm_info.Show()
            End If

            'Pfeile anzeigen
            MainFunktionen.Pfeilanzeigen()
        End If
    End Sub

    ''' <summary>
    ''' Sets up the board once. It maximizes the window and lays it out with EinstellungAbstand,
    ''' then calls MainFunktionen to reset, pick the first player and set the starting items, in
    ''' that order. Then it prepares the die and the arrow and hides the mouse cursor, since input
    ''' comes through keys.
    ''' </summary>
    Private Sub frm_Main_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Formatieren
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Ausrichtung(EinstellungAbstand)

        'Startposition für die Elemente
        MainFunktionen.AlleNullsetzen()
        MainFunktionen.ErstenSpielerWaehlen()
        MainFunktionen.StartitemsFestlegen()

        'Eigenschaften des Würfels festlegen
        WuerfelNullsetzen()

        'Pfeil Ausrichtung
        PfeilAusrichtung(EinstellungAbstand)

        Cursor.Hide()


    End Sub


    ''' <summary>
    ''' Keeps each progress bar in step with its score label, and every assignment to the label's
    ''' Text triggers it. Width is points * Faktor, capped at 350. Example with Faktor 2: 120 points
    ''' give 240, and 200 points give 400, which is capped to 350. The label text must be numeric
    ''' for CInt.
    ''' </summary>
    Private Sub Player1Punkte_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Player1Punkte.TextChanged
        Player1Fortschritt.Width = CInt(Player1Punkte.Text) * Faktor
        If Player1Fortschritt.Width >= 350 Then
            Player1Fortschritt.Width = 350
        End If

    End Sub
    Private Sub Player2Punkte_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Player2Punkte.TextChanged
        Player2Fortschritt.Width = CInt(Player2Punkte.Text) * Faktor
        If Player2Fortschritt.Width >= 350 Then
            Player2Fortschritt.Width = 350
        End If
    End Sub
    Private Sub Player3Punkte_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Player3Punkte.TextChanged
        Player3Fortschritt.Width = CInt(Player3Punkte.Text) * Faktor
        If Player3Fortschritt.Width >= 350 Then
            Player3Fortschritt.Width = 350
        End If
    End Sub
    Private Sub Player4Punkte_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Player4Punkte.TextChanged
        Player4Fortschritt.Width = CInt(Player4Punkte.Text) * Faktor
        If Player4Fortschritt.Width >= 350 Then
            Player4Fortschritt.Width = 350
        End If
    End Sub


    ''' <summary>
    ''' Frame count of the current roll, from 0 up to 16.
    ''' </summary>
    Dim Durchgang As Integer
    ''' <summary>
    ''' Each tick draws one frame through WurfzahlFestlegen, ErmittlungAktuellerWuerfel and
    ''' WurfBild. On the 16th tick the timer stops, so every roll runs exactly 16 ticks. Durchgang
    ''' is reset for the next roll, Leicht runs if Leichtigkeit is on, and then GewonnenVerloren
    ''' runs.
    ''' </summary>
    Private Sub Wuerfelanimation_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Wuerfelanimation.Tick
        WurfzahlFestlegen()
        ErmittlungAktuellerWuerfel()

        WurfBild()

        Durchgang = Durchgang + 1


        'Hier wird an zufälliger Stelle abgebremst
        If Durchgang = 16 Then
            Wuerfelanimation.Enabled = False
            Durchgang = 0
            If Leichtigkeit = True Then
                Leicht()
            End If
            GewonnenVerloren()
        End If

    End Sub


    ''' <summary>
    ''' Colours the current player's box red through the late-bound AktuellerSpielerBox.
    ''' </summary>
    Sub SpielerAnfang()
        AktuellerSpielerBox.backcolor = Color.Red

    End Sub

    ''' <summary>
    ''' Each tick hands focus to every secondary window whose Tag is 1. The calls run in this order,
    ''' so when several are open, the one later in the list is focused last. frm_Hinweis2 is
    ''' activated rather than focused, and a Tag of 2 (the quit prompt) is not refocused.
    ''' </summary>
    Private Sub Aktualisierer1000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aktualisierer1000.Tick
        If ErgebnisNaechster.Tag = 1 Then
            ErgebnisNaechster.Focus()
        End If
        If frm_Hinweis2.Tag = 1 Then
            frm_Hinweis2.Activate()
        End If
        If frm_Trinkauswahl.Tag = 1 Then
            frm_Trinkauswahl.Focus()
        End If
        If frm_Itemwahl.Tag = 1 Then
            frm_Itemwahl.Focus()
        End If
        If frm_info.Tag = 1 Then
            frm_info.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Waits until no notice is open (frm_Hinweis2.Tag is 0), then plays the sound for Ton once,
    ''' clears Ton, shows ErgebnisNaechster and disables itself. The key handler ignores keys while
    ''' this timer is enabled, so the next roll cannot start before the result is shown.
    ''' </summary>
    Private Sub Ergebnis_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ergebnis.Tick
        If frm_Hinweis2.Tag = 0 Then
            Select Case Ton
                Case 1
                    ' Rnd lies in [0, 1), so Rnd * 2 + 1 lies in [1, 3), and CInt rounds it to the
                    ' nearest whole number. Only a Rnd below 0.25 gives 1 and bier1.wav. For
                    ' example, 0.2 gives 1.4, so 1, while 0.5 gives 2.0, so bier2.wav.
                    If CInt(Rnd() * 2 + 1) = 1 Then
                        Abspielen("bier1.wav")
                    Else
                        Abspielen("bier2.wav")
                    End If
                Case 2
                    Abspielen("shooter.wav")
                Case 3
                    Abspielen("shield.wav")
                Case 4
                    Abspielen("money.wav")
            End Select
            Ton = 0

            ErgebnisNaechster.Show()
            WuerfelBox.Visible = False
            AuswahlPfeil.Image = Nothing
            ' Tag 1 keeps ErgebnisNaechster refocused by Aktualisierer1000 and holds off
            ' Gewinnprüfer until the Tag is set back to 0 elsewhere.
            ErgebnisNaechster.Tag = 1
            Ergebnis.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Pulses the bars' alpha between 29 and 152. From 50 it rises by 3 to 152, the first value
    ''' above 150, then falls to 29, the first value below 30, and turns again. The RGB part stays
    ''' 50, 255, 10.
    ''' </summary>
    Private Sub AnimationFarbwechsel_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnimationFarbwechsel.Tick
        If Farbwechsel = True Then
            Farbhelle = Farbhelle + 3
        Else
            Farbhelle = Farbhelle - 3
        End If
        Player1Fortschritt.BackColor = Color.FromArgb(Farbhelle, 50, 255, 10)
        Player2Fortschritt.BackColor = Color.FromArgb(Farbhelle, 50, 255, 10)
        Player3Fortschritt.BackColor = Color.FromArgb(Farbhelle, 50, 255, 10)
        Player4Fortschritt.BackColor = Color.FromArgb(Farbhelle, 50, 255, 10)
        If Farbhelle > 150 Then
            Farbwechsel = False
        ElseIf Farbhelle < 30 Then
            Farbwechsel = True
        End If
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        T1.Top = AktuellerSpielerItem1.top
        T1.Left = AktuellerSpielerItem1.left
        T2.Top = AktuellerSpielerItem2.top
        T2.Left = AktuellerSpielerItem2.left
    End Sub


    Private Sub Player1Box_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Player1Box.Enter

    End Sub

    ''' <summary>
    ''' Checks only while no notice, result window or drink choice is open. Players are tested from
    ''' 1 to 4 and the first at or above 350 / Faktor is named winner, so a tie goes to the lower
    ''' player number. The / is floating division, so with Faktor 3 the threshold is about 116.67
    ''' and 117 points win.
    ''' </summary>
    Private Sub Gewinnprüfer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gewinnprüfer.Tick
        If frm_Hinweis2.Tag = 0 And ErgebnisNaechster.Tag = 0 And frm_Trinkauswahl.Tag = 0 Then
            If Int(Player1Punkte.Text) >= 350 / Faktor Then
                frm_Ende.Hinweistext.Text = Player1Name.Text & " hat das Spiel gewonnen!   "
                frm_Ende.Show()
            ElseIf Int(Player2Punkte.Text) >= 350 / Faktor Then
                frm_Ende.Hinweistext.Text = Player2Name.Text & " hat das Spiel gewonnen!   "
                frm_Ende.Show()
            ElseIf Int(Player3Punkte.Text) >= 350 / Faktor Then
                frm_Ende.Hinweistext.Text = Player3Name.Text & " hat das Spiel gewonnen!   "
                frm_Ende.Show()
            ElseIf Int(Player4Punkte.Text) >= 350 / Faktor Then
                frm_Ende.Hinweistext.Text = Player4Name.Text & " hat das Spiel gewonnen!   "
                frm_Ende.Show()

            End If
        End If

    End Sub

    ''' <summary>
    ''' Takes one point from the current player on each tick while Klo is enabled. The deduction
    ''' comes before the check, so the tick that finds the notice closed still takes a point before
    ''' the timer stops. Example: three ticks with the notice open and one after it closes cost 4
    ''' points.
    ''' </summary>
    Private Sub Klo_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klo.Tick
        AktuellerSpielerPunkte.text = Int(AktuellerSpielerPunkte.text) - 1
        If frm_Hinweis2.Tag = 0 Then
            Klo.Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' Loads an embedded resource into a byte array. The manifest name is the assembly name, a dot
    ''' and resFilename, so wurf.wav in an assembly named App is looked up as App.wurf.wav. It
    ''' returns Nothing when the assembly name is empty, the resource is missing or reading throws.
    ''' </summary>
    Private Function CreateStream(ByVal resFilename As String) As Byte()
        Try
            Dim Daten() As Byte
            Dim AssemblyName As String = System.Reflection.Assembly.GetExecutingAssembly().GetName().Name
            Dim Datenstrom As System.IO.Stream
            If AssemblyName <> "" Then
                Datenstrom = System.Reflection.Assembly.GetExecutingAssembly().GetManifestResourceStream(AssemblyName & "." & resFilename)
                If Datenstrom IsNot Nothing Then
                    ReDim Daten(CInt(Datenstrom.Length))
                    Datenstrom.Read(Daten, 0, CInt(Datenstrom.Length))
                    Datenstrom.Close()
                    Return Daten
                End If
            End If
        Catch ex As Exception
            Return Nothing
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Plays an embedded sound in the background so the game does not wait for it. A resource that
    ''' cannot be loaded is skipped without any message.
    ''' </summary>
    Public Sub Abspielen(ByVal ResourceName As String)
        Dim Daten() As Byte = CreateStream(ResourceName)
        If Daten IsNot Nothing Then My.Computer.Audio.Play(Daten, AudioPlayMode.Background)
    End Sub


    ''' <summary>
    ''' The arrow animation is a ping-pong between two timers. Pfeilani1 steps the frame up to 4 and
    ''' hands over to Pfeilani2, which steps down to 1 and hands back, so only one of them is
    ''' enabled at a time. Starting from Pfeilanimation's value of 1, the frames shown are 2, 3, 4,
    ''' 3, 2, 1, 2 and so on.
    ''' </summary>
    Private Sub Pfeilani1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pfeilani1.Tick
        Pfeilani = Pfeilani + 1
        Select Case Pfeilani
            Case 1
                AuswahlPfeil.Image = My.Resources.pfeile1
            Case 2
                AuswahlPfeil.Image = My.Resources.pfeile2
            Case 3

                AuswahlPfeil.Image = My.Resources.pfeile3
            Case 4
                AuswahlPfeil.Image = My.Resources.pfeile4
                Pfeilani1.Enabled = False
                Pfeilani2.Enabled = True
        End Select
    End Sub
    Private Sub Pfeilani2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pfeilani2.Tick
        Pfeilani = Pfeilani - 1
        Select Case Pfeilani
            Case 1
                AuswahlPfeil.Image = My.Resources.pfeile1
                Pfeilani1.Enabled = True
                Pfeilani2.Enabled = False
            Case 2
                AuswahlPfeil.Image = My.Resources.pfeile2
            Case 3
                AuswahlPfeil.Image = My.Resources.pfeile3
            Case 4
                AuswahlPfeil.Image = My.Resources.pfeile4
        End Select
    End Sub

    ''' <summary>
    ''' Shows the arrow stretched to 120 x 200, realigns it with EinstellungAbstand and starts the
    ''' rising phase at frame 1.
    ''' </summary>
    Public Sub Pfeilanimation()
        AuswahlPfeil.SizeMode = PictureBoxSizeMode.StretchImage
        AuswahlPfeil.Width = 120
        AuswahlPfeil.Height = 200
        PfeilAusrichtung(EinstellungAbstand)
        AuswahlPfeil.Visible = True
        Pfeilani = 1
        Pfeilani1.Enabled = True
    End Sub
    ''' <summary>
    ''' Stops both arrow timers and hides the arrow. SizeMode goes back to AutoSize, so the box
    ''' takes the image's own size again. Called before a roll, an item use, a paid break and the
    ''' quit prompt.
    ''' </summary>
    Private Sub PfeilanimationEnde()
        AuswahlPfeil.SizeMode = PictureBoxSizeMode.AutoSize
        Pfeilani = 1
        Pfeilani1.Enabled = False
        Pfeilani2.Enabled = False

        AuswahlPfeil.Visible = False
        PfeilAusrichtung(EinstellungAbstand)
    End Sub


    Private Sub Belohnung_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Belohnung.Tick
        ' Each milestone is given out once per game, to the first player in order 1 to 4 found at
        ' or above it on a tick. Belohnung150 guards BelohnungsPunkte1 (150) and Belohnung300
        ' guards BelohnungsPunkte2 (300). If one tick crosses both, BelohnungErhalten runs twice
        ' and the second notice overwrites the first.
        If Int(Player1Punkte.Text) >= BelohnungsPunkte1 And Belohnung150 = False Then
            BelohnterName = Player1Name
            BelohnterItem1 = Player1Item1
            BelohnterItem2 = Player1Item2
            Belohnung150 = True
            BelohnungErhalten()

        End If
        If Int(Player2Punkte.Text) >= BelohnungsPunkte1 And Belohnung150 = False Then
            BelohnterName = Player2Name
            BelohnterItem1 = Player2Item1
            BelohnterItem2 = Player2Item2
            Belohnung150 = True
            BelohnungErhalten()
        End If
        If Int(Player3Punkte.Text) >= BelohnungsPunkte1 And Belohnung150 = False Then
            BelohnterName = Player3Name
            BelohnterItem1 = Player3Item1
            BelohnterItem2 = Player3Item2
            Belohnung150 = True
            BelohnungErhalten()
        End If
        If Int(Player4Punkte.Text) >= BelohnungsPunkte1 And Belohnung150 = False Then
            BelohnterName = Player4Name
            BelohnterItem1 = Player4Item1
            BelohnterItem2 = Player4Item2
            Belohnung150 = True
            BelohnungErhalten()
        End If

        If Int(Player1Punkte.Text) >= BelohnungsPunkte2 And Belohnung300 = False Then
            BelohnterName = Player1Name
            BelohnterItem1 = Player1Item1
            BelohnterItem2 = Player1Item2
            Belohnung300 = True
            BelohnungErhalten()
        End If
        If Int(Player2Punkte.Text) >= BelohnungsPunkte2 And Belohnung300 = False Then
            BelohnterName = Player2Name
            BelohnterItem1 = Player2Item1
            BelohnterItem2 = Player2Item2
            Belohnung300 = True
            BelohnungErhalten()
        End If
        If Int(Player3Punkte.Text) >= BelohnungsPunkte2 And Belohnung300 = False Then
            BelohnterName = Player3Name
            BelohnterItem1 = Player3Item1
            BelohnterItem2 = Player3Item2
            Belohnung300 = True
            BelohnungErhalten()
        End If
        If Int(Player4Punkte.Text) >= BelohnungsPunkte2 And Belohnung300 = False Then
            BelohnterName = Player4Name
            BelohnterItem1 = Player4Item1
            BelohnterItem2 = Player4Item2
            Belohnung300 = True
            BelohnungErhalten()
        End If
    End Sub


    ''' <summary>
    ''' Gives the rewarded player a joker, item code 8 (the free item choice), in the first empty
    ''' slot, slot 1 before slot 2. With both slots full the reward is lost and only a notice
    ''' appears. Every path opens frm_Hinweis2 with Tag 1, so the result and the win check wait
    ''' until that notice is closed.
    ''' </summary>
    Sub BelohnungErhalten()
        If BelohnterItem1.tag = 0 Then
            BelohnterItem1.tag = 8
            frm_Hinweis2.Hinweistext.Text = BelohnterName.text & " wird belohnt und bekommt einen Joker!"
            frm_Hinweis2.Hinweisbild.Image = My.Resources.kroneschwarzgroß
            frm_Hinweis2.Hinweistext2.Text = "(weiter mit Enteraste)"
            WuerfelBox.Visible = False
            Abspielen("joker.wav")
            frm_Hinweis2.Show()
            frm_Hinweis2.Tag = 1

        ElseIf BelohnterItem2.tag = 0 Then
            BelohnterItem2.tag = 8
            frm_Hinweis2.Hinweistext.Text = BelohnterName.text & " wird belohnt und bekommt einen Joker!"
            frm_Hinweis2.Hinweisbild.Image = My.Resources.kroneschwarzgroß
            frm_Hinweis2.Hinweistext2.Text = "(weiter mit Enteraste)"
            WuerfelBox.Visible = False
            Abspielen("joker.wav")
            frm_Hinweis2.Show()
            frm_Hinweis2.Tag = 1
        Else
            frm_Hinweis2.Hinweistext.Text = BelohnterName.text & " hat keinen Platz für eine Belohnung - Pech!"
            frm_Hinweis2.Hinweisbild.Image = My.Resources.xschwarz
            frm_Hinweis2.Hinweistext2.Text = "(weiter mit Enteraste)"
            WuerfelBox.Visible = False
            Abspielen("lost1.wav")
            frm_Hinweis2.Show()
            frm_Hinweis2.Tag = 1
        End If
        MainFunktionen.ItemanzeigeP1()
        MainFunktionen.ItemanzeigeP2()
        MainFunktionen.ItemanzeigeP3()
        MainFunktionen.ItemanzeigeP4()
    End Sub

    ''' <summary>
    ''' Adds one to Sekunden per tick and carries over: at 60 seconds Sekunden goes back to 0 and
    ''' Minuten rises by one, and in the same way 60 minutes carry into Stunden.
    ''' </summary>
    Private Sub Zeit_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Zeit.Tick
        Sekunden = Sekunden + 1
        If Sekunden = 60 Then
            Minuten = Minuten + 1
            Sekunden = 0
        End If
        If Minuten = 60 Then
            Stunden = Stunden + 1
            Minuten = 0
        End If
    End Sub

End Class
