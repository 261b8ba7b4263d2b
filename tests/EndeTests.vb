''' <summary>
''' Checks the end of a game. Gewinnprüfer ticks decide the winner. The frm_Ende window fills its
''' table and playing time, fades in and closes the board. Further tests cover the clock timer, the
''' penalty drink picked on the end screen, and the quiz question chosen when the quiz loads.
''' </summary>
Public Class EndeTests

    <Fact>
    Public Sub Sieg_EndeZeigtDieTabelleUndDieSpielzeit_BlendetEinUndSchliesstDasBrett()
        Dim Brett As frm_Main = Hilfen.Brett(2)
        Brett.Player1Biere.Text = "3"
        Brett.Player2Kurze.Text = "2"
        Brett.Player1Zeit1.Text = "4.2"
        Brett.Minuten = 12
        Brett.Sekunden = 5
        Brett.Player2Punkte.Text = "349"
        ' 349 is one point short, so no end window appears. 350 wins, so the limit counts as
        ' reached.
        Tick(Brett.Gewinnprüfer)
        Assert.False(Formulare.frm_Ende.Visible)

        Brett.Player2Punkte.Text = "350"
        Tick(Brett.Gewinnprüfer)
        Dim Ende As frm_Ende = Formulare.frm_Ende
        Assert.True(Ende.Visible)
        Assert.Equal("Spieler2 hat das Spiel gewonnen!   ", Ende.Hinweistext.Text)
        Assert.Equal({"Spieler1", "Spieler2"}, {Ende.PN1.Text, Ende.PN2.Text})
        Assert.Equal({"0", "350", "3", "2"}, {Ende.P1P.Text, Ende.P2P.Text, Ende.P1B.Text, Ende.P2S.Text})
        ' A player without a measured time shows "kA".
        Assert.Equal({"4.2", "kA"}, {Ende.P1Z.Text, Ende.P2Z.Text})
        Assert.Equal("Die Runde dauerte 12 Minuten und 5 Sekunden. Vielen Dank!", Ende.Spielzeit.Text)
        ' The table is 571 wide for two players. The next test expects 715 for three, 144 more.
        Assert.Equal(571, Ende.Gesamt.Width)

        For i As Integer = 1 To 200
            ' Ticks of the fade-in timer are capped at 200 so that a timer which never stops
            ' cannot hang the test.
            If Not Ende.Einblenden.Enabled Then Exit For
            Tick(Ende.Einblenden)
        Next
        Assert.False(Ende.Einblenden.Enabled)
        ' The board is expected to be disposed once the fade-in has finished.
        Assert.True(Brett.IsDisposed)
    End Sub

    <Fact>
    Public Sub Sieg_WartetBisDerHinweisGeschlossenIst_UndDasKurzeSpielEndetBei175()
        Dim Brett As frm_Main = Hilfen.Brett(3)
        ' Faktor 2 halves the target, so 175 points win the short game.
        Brett.Faktor = 2
        Brett.Player3Punkte.Text = "175"
        Taste(Brett, Keys.Escape)
        ' The quit question opened by Escape is still showing, and Gewinnprüfer must wait until it
        ' closes.
        Tick(Brett.Gewinnprüfer)
        Assert.False(Formulare.frm_Ende.Visible)

        Taste(Formulare.frm_Hinweis2, Keys.Enter)
        Tick(Brett.Gewinnprüfer)
        Assert.Equal("Spieler3 hat das Spiel gewonnen!   ", Formulare.frm_Ende.Hinweistext.Text)
        Assert.Equal(715, Formulare.frm_Ende.Gesamt.Width)
    End Sub

    <Theory>
    <InlineData(1, "Die Runde dauerte 1 Stunde und 7 Minuten. Vielen Dank!")>
    <InlineData(2, "Die Runde dauerte 2 Stunden und 7 Minuten. Vielen Dank!")>
    Public Sub Spielzeit_AbEinerStundeOhneSekunden(ByVal Stunden As Integer, ByVal Text As String)
        Dim Brett As frm_Main = Hilfen.Brett(2)
        Brett.Stunden = Stunden
        Brett.Minuten = 7
        Brett.Sekunden = 30
        ' The time text is built when the window is shown, so the clock values are set beforehand.
        Formulare.frm_Ende.Show()
        Assert.Equal(Text, Formulare.frm_Ende.Spielzeit.Text)
    End Sub

    <Fact>
    Public Sub Zeit_ZaehltSekundenMinutenUndStunden()
        Dim Brett As frm_Main = Hilfen.Brett(2)
        Brett.Minuten = 59
        Brett.Sekunden = 59
        ' One tick at 59 minutes 59 seconds carries through to 1 hour, 0 minutes, 0 seconds.
        Tick(Brett.Zeit)
        Assert.Equal({1.0, 0.0, 0.0}, {Brett.Stunden, Brett.Minuten, Brett.Sekunden})
    End Sub

    <Fact>
    Public Sub Strafe_DieTasteGibtEinBierDasAufDemEndeZaehlt()
        Dim Brett As frm_Main = Hilfen.Brett(3)
        Brett.Player2Biere.Text = "4"
        Formulare.frm_Ende.Show()
        Dim Wahl As frm_Trinkauswahl = Formulare.frm_Trinkauswahl
        Wahl.Strafe = True
        Wahl.Spieler2.Text = "Spieler2"
        Wahl.Show()
        ' With three players there is no player 4, so D only shows the selection hint again.
        Vorschau(Wahl, Keys.D)
        Assert.True(Wahl.Auswahl.Visible)

        Vorschau(Wahl, Keys.B)
        Assert.Equal("Spieler2 muss ein Bier trinken!", Wahl.Aktionstext.Text)
        ' A penalty beer counts on the end table only (4 to 5). The board's label stays at 4 and
        ' no points are added.
        Assert.Equal("5", Formulare.frm_Ende.P2B.Text)
        Assert.Equal({"4", "0"}, {Brett.Player2Biere.Text, Brett.Player2Punkte.Text})

        ' A closes the selection window.
        Vorschau(Wahl, Keys.A)
        Assert.True(Wahl.IsDisposed)
    End Sub

    <Fact>
    Public Sub Quiz_BeimLadenWirdEineFrageGewaehlt()
        Neustart()
        Dim Quiz As frm_quiz = Formulare.frm_quiz
        Quiz.Show()
        For i As Integer = 1 To 5000
            If Quiz.RichtigeAntwort = 1 Then Exit For
            ' The question is random, so it is drawn again, up to 5000 times, until the right
            ' answer is the first one. The test expects that case to be the beer question.
            Quiz.Fragegenerieren()
        Next
        Assert.Equal(1, Quiz.RichtigeAntwort)
        Assert.Equal("Wieviel Alkoholgehalt hat das stärkste kommerzielle Bier?", Quiz.Frage.Text)
        Assert.Equal({"28%", "32%", "36%"}, {Quiz.Antwort1.Text, Quiz.Antwort2.Text, Quiz.Antwort3.Text})
    End Sub

End Class
