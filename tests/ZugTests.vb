''' <summary>
''' Tests drive the two-player main board through key presses and manual timer ticks, then check its
''' controls and the shared forms in Formulare. Each test starts from a fresh board from
''' Hilfen.Brett(2). A turn runs from an Up or Left key through the Wuerfelanimation timer; once the
''' round ends, the Ergebnis timer opens ErgebnisNaechster, and Enter there passes the turn. Hint
''' windows in frm_Hinweis2 are closed with Enter before the next step. Several tests set
''' WuerfelZaehler directly before calling Rundenende, which chooses the number of correct guesses.
''' </summary>
Public Class ZugTests

    <Fact>
    Public Sub Zug_TippsBisRundenende_ErgebnisfensterUndEnterGibtAnDenNaechstenSpieler()
        Dim Brett As frm_Main = Hilfen.Brett(2)
        Dim Spieler As Integer = Brett.AktuellerSpieler
        Dim Name As String = Brett.AktuellerSpielerName
        ' One marker picture per guess is expected to show, indexed by the guess number, so at
        ' most five guesses fit in a round.
        Dim Marken() As PictureBox = {Brett.E1, Brett.E2, Brett.E3, Brett.E4, Brett.E5}
        For Tipp As Integer = 0 To 4
            ' A roll higher than the previous one after Up must advance WuerfelZaehler; a roll not
            ' higher leaves the loop. In both cases the Ergebnis timer must be running afterwards.
            Dim Vorher As Integer = VorherigeWurfzahl
            Taste(Brett, Keys.Up)
            Assert.True(Brett.Wuerfelanimation.Enabled)
            ' Sixteen ticks are enough for the animation to stop by itself, as the next assert
            ' requires.
            For i As Integer = 1 To 16
                Tick(Brett.Wuerfelanimation)
            Next
            Assert.False(Brett.Wuerfelanimation.Enabled)
            Assert.True(Marken(Tipp).Visible)
            If Brett.WurfZahl <= Vorher Then Exit For
            ' The counter starts at 1, so after the first correct guess (Tipp 0) it reads 2.
            Assert.Equal(Tipp + 2, Brett.WuerfelZaehler)
        Next
        Assert.True(Brett.Ergebnis.Enabled)

        Tick(Brett.Ergebnis)
        Dim Ergebnis As ErgebnisNaechster = Formulare.ErgebnisNaechster
        Assert.True(Ergebnis.Visible)
        Assert.StartsWith(Name & " ", Ergebnis.Aktionstext.Text)
        Assert.Equal(Ergebnis.rundenPunkte.Text, Brett.AktuellerSpielerPunkte.Text)

        Taste(Ergebnis, Keys.Enter)
        ' With players numbered 1 and 2, 3 - Spieler gives the other player: 1 becomes 2, and 2
        ' becomes 1.
        Assert.Equal(3 - Spieler, Brett.AktuellerSpieler)
        Assert.Equal(1, Brett.WuerfelZaehler)
        Assert.True(Brett.WuerfelBox.Visible)
    End Sub

    <Fact>
    Public Sub PaschRichtig_KroneUnd5Punkte_DieKroneGibtBeiJedemRundenende5()
        Dim Brett As frm_Main = Hilfen.Brett(2)
        ' Left with a roll equal to the previous one counts as a correct double guess here: the
        ' second item slot gets tag 6, and the player gets 5 points.
        Wurf(Brett, Keys.Left, VorherigeWurfzahl)
        Assert.Equal(6, CInt(Brett.AktuellerSpielerItem2.Tag))
        Assert.True(Brett.Kronenbesitz)
        Assert.Equal("5", Brett.AktuellerSpielerPunkte.Text)
        Assert.Equal("Pasch getippt und bekommen: Krone gewonnen!", Formulare.frm_Hinweis2.Hinweistext.Text)
        Assert.True(Formulare.frm_Hinweis2.Visible)

        Taste(Formulare.frm_Hinweis2, Keys.Enter)
        ' A roll of 1 is expected to end this round.
        Wurf(Brett, Keys.Up, 1)
        Assert.Equal("5", Formulare.ErgebnisNaechster.Kronenbonus.Text)
        Assert.Equal("15", Formulare.ErgebnisNaechster.rundenPunkte.Text)
        Assert.Equal("25", Brett.AktuellerSpielerPunkte.Text)
    End Sub

    <Fact>
    Public Sub FuenfRichtig_30PunkteUndEinZufaelligesItem()
        Dim Brett As frm_Main = Hilfen.Brett(2)
        VorherigeWurfzahl = 1
        ' Starting from 1, the rolls 2 through 6 each beat the one before, so all five guesses are
        ' correct.
        For Augen As Integer = 2 To 6
            Wurf(Brett, Keys.Up, Augen)
        Next
        Assert.True(Brett.a6.Visible)
        Assert.Equal("30", Formulare.ErgebnisNaechster.rundenPunkte.Text)
        Assert.Equal("30", Brett.AktuellerSpielerPunkte.Text)
        ' The random item is any tag from 1 to 8 except 6, the tag the crown test expects.
        Assert.Contains(CInt(Brett.AktuellerSpielerItem2.Tag), {1, 2, 3, 4, 5, 7, 8})
        Assert.NotNull(Brett.AktuellerSpielerItem2.Image)
        Assert.True(Brett.Ergebnis.Enabled)
    End Sub

    <Theory>
    <InlineData(0, 10, 1, 0, "muss einen Kurzen trinken. (+10 Punkte)")>
    <InlineData(1, 15, 0, 1, "muss ein Bier trinken. (+15 Punkte)")>
    <InlineData(3, 15, 0, 0, "hat 15 Punkte gewonnen.")>
    <InlineData(4, 25, 0, 0, "hat 25 Punkte gewonnen.")>
    Public Sub Rundenende_NachZahlDerRichtigenTipps(ByVal Richtige As Integer, ByVal Punkte As Integer, ByVal Kurze As Integer, ByVal Biere As Integer, ByVal Text As String)
        Dim Brett As frm_Main = Hilfen.Brett(2)
        ' WuerfelZaehler is one above the number of correct guesses, so Richtige 0 sets it to 1.
        Brett.WuerfelZaehler = Richtige + 1
        Rundenende()
        Dim Ergebnis As ErgebnisNaechster = Formulare.ErgebnisNaechster
        Assert.Equal(Brett.AktuellerSpielerName & " " & Text, Ergebnis.Aktionstext.Text)
        Assert.Equal(Punkte.ToString(), Brett.AktuellerSpielerPunkte.Text)
        Assert.Equal({Kurze.ToString(), Biere.ToString()}, {Ergebnis.AnzahlSchaps.Text, Ergebnis.AnzahlBiere.Text})
        Assert.Equal(Biere = 1, Ergebnis.bierjanein)
    End Sub

    <Theory>
    <InlineData(0)>
    <InlineData(1)>
    Public Sub Rundenende_EinSchildBlocktDasGetraenkFuer5Punkte(ByVal Richtige As Integer)
        Dim Brett As frm_Main = Hilfen.Brett(2)
        ' A visible shield is used up and replaces the drink with 5 points, for both zero and one
        ' correct guess.
        Brett.AktuellerSpielerSchild.Visible = True
        Brett.WuerfelZaehler = Richtige + 1
        Rundenende()
        Assert.Equal("5", Brett.AktuellerSpielerPunkte.Text)
        Assert.False(Brett.AktuellerSpielerSchild.Visible)
        Assert.Equal({"0", "0"}, {Brett.AktuellerSpielerKurze.Text, Brett.AktuellerSpielerbiere.Text})
        Assert.Contains("durch das Schild", Formulare.ErgebnisNaechster.Aktionstext.Text)
    End Sub

    <Fact>
    Public Sub Rundenende_ZweiRichtige_DerTrickwuerfelGibtKurzenBierOderPunkte()
        Dim Brett As frm_Main = Hilfen.Brett(2)
        ' A value of 3 means two correct guesses. The random outcome pairs 15 points with one
        ' shot, 20 with one beer, and 10 with neither.
        Brett.WuerfelZaehler = 3
        Rundenende()
        Dim Punkte As Integer = CInt(Brett.AktuellerSpielerPunkte.Text)
        Assert.Contains(Punkte, {10, 15, 20})
        Assert.Equal(If(Punkte = 15, "1", "0"), Brett.AktuellerSpielerKurze.Text)
        Assert.Equal(If(Punkte = 20, "1", "0"), Brett.AktuellerSpielerbiere.Text)
    End Sub

    <Fact>
    Public Sub VolleItemplaetze_KroneItemUndBelohnungGehenVerloren()
        Dim Brett As frm_Main = Hilfen.Brett(2)
        ' A nonzero tag in slot 2 already makes both the crown and a new item be refused, and slot
        ' 2 keeps its tag 7.
        Brett.AktuellerSpielerItem2.Tag = 7
        KroneErhalten()
        Assert.False(Brett.Kronenbesitz)
        Assert.Equal("Kein Platz für eine Krone!", Formulare.frm_Hinweis2.Hinweistext.Text)
        Taste(Formulare.frm_Hinweis2, Keys.Enter)

        itemZuordnen()
        Assert.Equal("Kein Platz für ein weiteres Item", Formulare.frm_Hinweis2.Hinweistext.Text)
        Assert.Equal(7, CInt(Brett.AktuellerSpielerItem2.Tag))
        Taste(Formulare.frm_Hinweis2, Keys.Enter)

        ' Player 1 gets an occupied second slot and 150 points before the reward timer ticks. The
        ' message and the unchanged tags 1 and 5 show that the reward was dropped.
        Brett.Player1Item2.Tag = 5
        Brett.Player1Punkte.Text = "150"
        Tick(Brett.Belohnung)
        Assert.Equal("Spieler1 hat keinen Platz für eine Belohnung - Pech!", Formulare.frm_Hinweis2.Hinweistext.Text)
        Assert.Equal({1, 5}, {CInt(Brett.Player1Item1.Tag), CInt(Brett.Player1Item2.Tag)})
    End Sub

End Class
