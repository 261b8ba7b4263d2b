''' <summary>
''' Checks the items a player uses at the start of a turn. Item codes live in the Tags of the two
''' slots: K uses the first slot and L the second. BrettMitItem puts the tested code into the slot
''' for the key and the joker, 8, into the other. A used item sets its slot's Tag to 0. Every test
''' runs on a three-player board, so player 4 shows how an absent player is left alone.
''' </summary>
Public Class ItemTests

    ''' <summary>
    ''' A board of three whose current player holds Code in the slot that Key uses, the other slot
    ''' holding the joker.
    ''' </summary>
    Private Function BrettMitItem(ByVal Key As Keys, ByVal Code As Integer) As frm_Main
        Dim Brett As frm_Main = Hilfen.Brett(3)
        ' The joker fills the slot that is not tested, so it always holds an item but never the
        ' one under test.
        Brett.AktuellerSpielerItem1.Tag = If(Key = Keys.K, Code, 8)
        Brett.AktuellerSpielerItem2.Tag = If(Key = Keys.K, 8, Code)
        Return Brett
    End Function

    Private Function Slot(ByVal Brett As frm_Main, ByVal Key As Keys) As PictureBox
        Return If(Key = Keys.K, Brett.AktuellerSpielerItem1, Brett.AktuellerSpielerItem2)
    End Function

    <Theory>
    <InlineData(Keys.K)>
    <InlineData(Keys.L)>
    Public Sub WC_KlopauseOhnePunkteverlust(ByVal Key As Keys)
        Dim Brett As frm_Main = BrettMitItem(Key, 1)
        Taste(Brett, Key)
        Assert.Equal(Brett.AktuellerSpielerName & " darf eine Klopause machen.", Formulare.frm_Hinweis2.Hinweistext.Text)
        ' Code 1 is used up: Tag 0 and no image.
        Assert.Equal(0, CInt(Slot(Brett, Key).Tag))
        Assert.Null(Slot(Brett, Key).Image)
        Assert.False(Brett.WuerfelBox.Visible)
        ' Unlike a Pause without the item, the Klo timer stays off, so no points are lost.
        Assert.False(Brett.Klo.Enabled)
        Taste(Formulare.frm_Hinweis2, Keys.Enter)
        Assert.True(Brett.WuerfelBox.Visible)
        ' Points stay at 0 after the notice closes.
        Assert.Equal("0", Brett.AktuellerSpielerPunkte.Text)
    End Sub

    <Theory>
    <InlineData(Keys.K, 2, "ein Bier")>
    <InlineData(Keys.L, 5, "einen Schnaps")>
    Public Sub BierOderSchnaps_DerGewaehlteSpielerTrinktFuer10Punkte(ByVal Key As Keys, ByVal Code As Integer, ByVal Getraenk As String)
        Dim Brett As frm_Main = BrettMitItem(Key, Code)
        Taste(Brett, Key)
        Dim Wahl As frm_Trinkauswahl = Formulare.frm_Trinkauswahl
        Assert.True(Wahl.Visible)
        ' Beer (2) and schnaps (5) are used up as soon as the drink window opens.
        Assert.Equal(0, CInt(Slot(Brett, Key).Tag))
        Assert.Equal("Spieler3", Wahl.Spieler3.Text)

        ' C picks player 3. That player drinks and gains 10 points.
        Vorschau(Wahl, Keys.C)
        Assert.Equal("Spieler3 muss " & Getraenk & " trinken! (+10 Punkte)", Wahl.Aktionstext.Text)
        Assert.Equal("10", Brett.Player3Punkte.Text)
        ' Code 5 counts a Kurzer and code 2 counts a beer.
        Assert.Equal(If(Code = 5, {"1", "0"}, {"0", "1"}), {Brett.Player3Kurze.Text, Brett.Player3Biere.Text})

        ' Space closes the window and shows the dice again.
        Vorschau(Wahl, Keys.Space)
        Assert.True(Wahl.IsDisposed)
        Assert.True(Brett.WuerfelBox.Visible)
    End Sub

    <Fact>
    Public Sub Trinkauswahl_SchildBlocktFuer5Punkte_UndDFehltBeiDreiSpielern()
        Dim Brett As frm_Main = BrettMitItem(Keys.K, 2)
        Brett.Player2Schild.Visible = True
        Taste(Brett, Keys.K)
        Dim Wahl As frm_Trinkauswahl = Formulare.frm_Trinkauswahl
        Assert.False(Wahl.Spieler4.Visible)
        ' With three players D has no one to pick, so it only brings back the selection.
        Vorschau(Wahl, Keys.D)
        Assert.True(Wahl.Auswahl.Visible)
        Assert.Equal("0", Brett.Player4Punkte.Text)

        Vorschau(Wahl, Keys.B)
        ' Player 2's shield blocks the drink. It gives 5 points, is used up, and no beer is
        ' counted.
        Assert.Equal("Spieler2 hat das Getränk mit dem Schild geblockt. (+5P)", Wahl.Aktionstext.Text)
        Assert.Equal("5", Brett.Player2Punkte.Text)
        Assert.False(Brett.Player2Schild.Visible)
        Assert.Equal("0", Brett.Player2Biere.Text)
    End Sub

    <Theory>
    <InlineData(Keys.K)>
    <InlineData(Keys.L)>
    Public Sub Runde_JederTrinktEinBier_DerSpielerBekommt15DieAnderen10(ByVal Key As Keys)
        Dim Brett As frm_Main = BrettMitItem(Key, 3)
        ' The current player is read before the key, so the expected points can be tied to that
        ' seat.
        Dim Spieler As Integer = Brett.AktuellerSpieler
        Taste(Brett, Key)
        Dim Punkte() As Label = {Brett.Player1Punkte, Brett.Player2Punkte, Brett.Player3Punkte}
        For i As Integer = 1 To 3
            ' Code 3 is a round: the user gets 15 points, everyone else 10, and each of the three
            ' drinks one beer.
            Assert.Equal(If(i = Spieler, "15", "10"), Punkte(i - 1).Text)
        Next
        Assert.Equal({"1", "1", "1"}, {Brett.Player1Biere.Text, Brett.Player2Biere.Text, Brett.Player3Biere.Text})
        Assert.Equal(0, CInt(Slot(Brett, Key).Tag))
    End Sub

    <Theory>
    <InlineData(Keys.K)>
    <InlineData(Keys.L)>
    Public Sub Stehlen_JederGibt5_DerDiebGewinnt5(ByVal Key As Keys)
        Dim Brett As frm_Main = BrettMitItem(Key, 4)
        Dim Spieler As Integer = Brett.AktuellerSpieler
        Brett.Player1Punkte.Text = "50"
        Brett.Player2Punkte.Text = "50"
        Brett.Player3Punkte.Text = "50"
        Taste(Brett, Key)
        Dim Punkte() As Label = {Brett.Player1Punkte, Brett.Player2Punkte, Brett.Player3Punkte}
        For i As Integer = 1 To 3
            ' From 50 each, the thief ends at 55 and the other two at 45. The absent player 4
            ' stays at 0.
            Assert.Equal(If(i = Spieler, "55", "45"), Punkte(i - 1).Text)
        Next
        Assert.Equal("0", Brett.Player4Punkte.Text)
        Assert.Contains("stiehlt jedem Spieler 5 Punkte.", Formulare.frm_Hinweis2.Hinweistext.Text)
    End Sub

    <Theory>
    <InlineData(Keys.K)>
    <InlineData(Keys.L)>
    Public Sub Krone_WirdFuer25PunkteVerkauft(ByVal Key As Keys)
        Dim Brett As frm_Main = BrettMitItem(Key, 6)
        ' SpielernamenZuweisen is called first so that Kronenbesitz reads true before the crown,
        ' code 6, is sold.
        SpielernamenZuweisen()
        Assert.True(Brett.Kronenbesitz)
        Taste(Brett, Key)
        ' Selling the crown gives 25 points and ends ownership.
        Assert.Equal("25", Brett.AktuellerSpielerPunkte.Text)
        Assert.False(Brett.Kronenbesitz)
        Assert.Equal(0, CInt(Slot(Brett, Key).Tag))
    End Sub

    <Theory>
    <InlineData(Keys.K)>
    <InlineData(Keys.L)>
    Public Sub Schild_WirdAufgestellt_EinZweitesBleibtImSlot(ByVal Key As Keys)
        Dim Brett As frm_Main = BrettMitItem(Key, 7)
        Taste(Brett, Key)
        Assert.True(Brett.AktuellerSpielerSchild.Visible)
        Assert.Equal(0, CInt(Slot(Brett, Key).Tag))

        ' A second shield, code 7, while one already stands must stay in the slot unused.
        Slot(Brett, Key).Tag = 7
        Taste(Brett, Key)
        Assert.Equal(7, CInt(Slot(Brett, Key).Tag))
        Assert.True(Brett.AktuellerSpielerSchild.Visible)
    End Sub

    <Theory>
    <InlineData(Keys.K, "5", "8")>
    <InlineData(Keys.L, "8", "5")>
    Public Sub Joker_DieTasteWaehltDasNeueItem(ByVal Key As Keys, ByVal Item1 As String, ByVal Item2 As String)
        Dim Brett As frm_Main = Hilfen.Brett(2)
        Brett.AktuellerSpielerItem1.Tag = 8
        Brett.AktuellerSpielerItem2.Tag = 8
        ' With a joker in both slots, either key opens the item choice, marked with Tag 1.
        Taste(Brett, Key)
        Dim Wahl As frm_Itemwahl = Formulare.frm_Itemwahl
        Assert.True(Wahl.Visible)
        Assert.Equal(1, Wahl.Tag)

        Taste(Wahl, Keys.C)
        ' C puts code 5 into the slot of the pressed key. The other joker stays at 8.
        Assert.Equal({Item1, Item2}, {CStr(Brett.AktuellerSpielerItem1.Tag), CStr(Brett.AktuellerSpielerItem2.Tag)})
        Assert.True(Wahl.IsDisposed)
        Assert.True(Brett.WuerfelBox.Visible)
    End Sub

    <Fact>
    Public Sub Items_NurZuBeginnDesZuges()
        Dim Brett As frm_Main = BrettMitItem(Keys.K, 3)
        VorherigeWurfzahl = 1
        ' After a guess in this turn, the round item under K must do nothing: the code stays 3 and
        ' nobody drinks.
        Wurf(Brett, Keys.Up, 2)
        Taste(Brett, Keys.K)
        Assert.Equal(3, CInt(Brett.AktuellerSpielerItem1.Tag))
        Assert.Equal("0", Brett.Player1Biere.Text)
    End Sub

End Class
