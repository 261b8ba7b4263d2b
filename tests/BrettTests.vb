''' <summary>
''' Checks the main board form by playing it through the Hilfen helpers. Each test starts a fresh
''' game with Spielstart or Hilfen.Brett, then sends keys and timer ticks by reflection. It asserts
''' on labels, item Tags, visibility and shared values. Timers never run on their own here, so each
''' Tick call stands for one interval passing. The random rules are sampled thousands of times and
''' checked against wide ranges, so the outcome of any single roll does not matter.
''' </summary>
Public Class BrettTests

    <Fact>
    Public Sub Aufbau_NullPunkte_UngenutzteBoxenVersteckt_ErsterSpielerMitHinweis_StartitemsUndWuerfel()
        ' Spielstart stops while the "beginnt!" notice is still open, so the dice box is still
        ' hidden at this point. Hilfen.Brett would already have closed that notice.
        Spielstart(2)
        Dim Brett As frm_Main = Formulare.frm_Main
        Assert.True(Brett.Visible)
        ' The second box is placed 10 pixels inside the right edge: its left equals the form width
        ' minus the box width minus 10.
        Assert.Equal(Brett.Width - Brett.Player2Box.Width - 10, Brett.Player2Box.Left)
        Assert.Equal({"0", "0"}, {Brett.Player1Punkte.Text, Brett.Player2Punkte.Text})
        Assert.True(Brett.Player1Box.Visible And Brett.Player2Box.Visible)
        Assert.False(Brett.Player3Box.Visible Or Brett.Player4Box.Visible)
        Assert.InRange(Brett.AktuellerSpieler, 1, 2)
        Assert.True(Formulare.frm_Hinweis2.Visible)
        Assert.Equal(Brett.AktuellerSpielerName & " beginnt!", Formulare.frm_Hinweis2.Hinweistext.Text)
        ' Item Tags hold item codes. Spielstart picks list indexes 0 and 1, and this test expects
        ' them to arrive as codes 1 and 2. The second slots start empty and have no image.
        Assert.Equal({1, 2}, {CInt(Brett.Player1Item1.Tag), CInt(Brett.Player2Item1.Tag)})
        Assert.NotNull(Brett.Player2Item1.Image)
        Assert.Null(Brett.Player2Item2.Image)
        Assert.False(Brett.WuerfelBox.Visible)

        ' Closing the first notice with Enter is what shows the dice and counts the first throw.
        Taste(Formulare.frm_Hinweis2, Keys.Enter)
        Assert.True(Brett.WuerfelBox.Visible)
        Assert.Equal(1, Brett.WuerfelZaehler)
        Assert.True(Brett.a1.Visible)
        Assert.False(Brett.E1.Visible)
    End Sub

    <Fact>
    Public Sub F11UndF12_VerschiebenDieBoxenBisZuIhrenGrenzen()
        Dim Brett As frm_Main = Hilfen.Brett(4)
        ' From the start position, one F12 press puts Player1Box at 20 and Player4Box 20 pixels
        ' above the bottom edge.
        Taste(Brett, Keys.F12)
        Assert.Equal(20, Brett.Player1Box.Left)
        Assert.Equal(Brett.Height - Brett.Player4Box.Height - 20, Brett.Player4Box.Top)
        Taste(Brett, Keys.F11)
        Taste(Brett, Keys.F11)
        Taste(Brett, Keys.F11)
        ' Three F11 presses from 20 end at 0, not below, so the boxes stop at the left edge.
        Assert.Equal(0, Brett.Player1Box.Left)
        For i As Integer = 1 To 13
            Taste(Brett, Keys.F12)
        Next
        ' Thirteen F12 presses end at 110, which is expected as the right-hand limit.
        Assert.Equal(110, Brett.Player1Box.Left)
    End Sub

    <Fact>
    Public Sub I_OeffnetDieHilfe()
        Dim Brett As frm_Main = Hilfen.Brett(2)
        Taste(Brett, Keys.I)
        Assert.True(Formulare.frm_info.Visible)
        Assert.Equal(1, Formulare.frm_info.Tag)
    End Sub

    <Fact>
    Public Sub Ton_DerGenannteWirdGespielt_EinFehlenderBleibtStumm()
        Dim Brett As frm_Main = Hilfen.Brett(2)
        ' Up starts a roll. Spielerin then reads the player that the Audio class now holds.
        Taste(Brett, Keys.Up)
        Dim Spieler As Media.SoundPlayer = Spielerin()
        Dim Gespielt As IO.MemoryStream = Spieler.Stream
        Dim Datei As New IO.MemoryStream
        GetType(frm_Main).Assembly.GetManifestResourceStream("WindowsApplication2.wurf.wav").CopyTo(Datei)
        ' Only the first bytes of the played stream are compared, as many as the embedded wurf.wav
        ' holds.
        Assert.Equal(Datei.ToArray(), Gespielt.ToArray().Take(CInt(Datei.Length)).ToArray())

        Brett.Abspielen("fehlt.wav")
        ' A name with no embedded resource must not replace the player. The same instance stays,
        ' so nothing new plays and nothing is thrown.
        Assert.Same(Spieler, Spielerin())
    End Sub

    <Fact>
    Public Sub Pause_KostetAlle4SekundenEinenPunktBisEnter()
        Dim Brett As frm_Main = Hilfen.Brett(2)
        Brett.AktuellerSpielerPunkte.Text = "20"
        Taste(Brett, Keys.Pause)
        ' Pause without a WC item starts the Klo timer. Each tick costs one point: 20 becomes 18
        ' after two ticks.
        Assert.True(Brett.Klo.Enabled)
        Assert.Equal(Brett.AktuellerSpielerName & " macht eine Pause ohne WC-Item. -1 Punkt alle 4 Sekunden.", Formulare.frm_Hinweis2.Hinweistext.Text)
        Tick(Brett.Klo)
        Tick(Brett.Klo)
        Assert.Equal("18", Brett.AktuellerSpielerPunkte.Text)

        Taste(Formulare.frm_Hinweis2, Keys.Enter)
        ' The tick after Enter still takes a point (18 to 17), and that same tick is expected to
        ' switch the timer off.
        Tick(Brett.Klo)
        Assert.False(Brett.Klo.Enabled)
        Assert.Equal("17", Brett.AktuellerSpielerPunkte.Text)
    End Sub

    <Fact>
    Public Sub Escape_FragtNach_EnterSpieltWeiter()
        Dim Brett As frm_Main = Hilfen.Brett(2)
        Taste(Brett, Keys.Escape)
        Dim Hinweis As frm_Hinweis2 = Formulare.frm_Hinweis2
        Assert.Equal("Wirklich beenden? Bitte mit 'j' bestätigen ", Hinweis.Hinweistext.Text)
        ' Tag 2 marks the quit question. The ordinary start notice carries Tag 1, which the next
        ' test uses.
        Assert.Equal(2, Hinweis.Tag)
        Assert.False(Brett.WuerfelBox.Visible)

        Taste(Hinweis, Keys.Enter)
        Assert.True(Hinweis.IsDisposed)
        Assert.True(Brett.WuerfelBox.Visible)
    End Sub

    <Fact>
    Public Sub J_BeendetNurNachDerFrage_EinGewoehnlicherHinweisBleibt()
        Spielstart(2)
        Dim Hinweis As frm_Hinweis2 = Formulare.frm_Hinweis2
        ' J on an ordinary notice (Tag 1) must leave it open, because J only ends the game after
        ' the quit question.
        Taste(Hinweis, Keys.J)
        Assert.True(Hinweis.Visible)
        Assert.Equal(1, Hinweis.Tag)
    End Sub

    <Fact>
    Public Sub Belohnung_DerErsteUeber150UndDerErsteUeber300BekommenEinenJoker()
        Dim Brett As frm_Main = Hilfen.Brett(2)
        Brett.Player2Punkte.Text = "150"
        ' One Belohnung tick at exactly 150 points puts the joker, code 8, into the second slot of
        ' the player who reached it.
        Tick(Brett.Belohnung)
        Assert.Equal(8, CInt(Brett.Player2Item2.Tag))
        Assert.Equal("Spieler2 wird belohnt und bekommt einen Joker!", Formulare.frm_Hinweis2.Hinweistext.Text)
        Taste(Formulare.frm_Hinweis2, Keys.Enter)

        Brett.Player1Punkte.Text = "200"
        Tick(Brett.Belohnung)
        ' At 200, player 1 gets nothing: only the first player past 150 is rewarded.
        Assert.Equal(0, CInt(Brett.Player1Item2.Tag))

        Brett.Player1Punkte.Text = "300"
        Tick(Brett.Belohnung)
        ' Reaching 300 is a separate reward, so player 1 now gets a joker. Both reward flags are
        ' then set.
        Assert.Equal(8, CInt(Brett.Player1Item2.Tag))
        Assert.True(Brett.Belohnung150 And Brett.Belohnung300)
    End Sub

    <Fact>
    Public Sub Punktebalken_FolgtDenPunktenMalFaktor_BisZumEnde_UndPulsiert()
        Dim Brett As frm_Main = Hilfen.Brett(2)
        Brett.Faktor = 2
        Brett.Player1Punkte.Text = "100"
        ' Bar width is points times Faktor: 100 × 2 = 200.
        Assert.Equal(200, Brett.Player1Fortschritt.Width)
        Brett.Player2Punkte.Text = "176"
        ' 176 × 2 would be 352, but the bar stops at 350, the end of its track.
        Assert.Equal(350, Brett.Player2Fortschritt.Width)

        Tick(Brett.AnimationFarbwechsel)
        Tick(Brett.AnimationFarbwechsel)
        ' Two colour-change ticks are expected to leave the bar's alpha at 56.
        Assert.Equal(56, CInt(Brett.Player1Fortschritt.BackColor.A))
    End Sub

    <Fact>
    Public Sub Leicht_WuerfeltDreiUndVierSowieDieVorherigeZahlMeistNeu()
        Dim Brett As frm_Main = Hilfen.Brett(2)
        ' Leicht compares against VorherigeWurfzahl, so it is fixed at 6 for the second roll in
        ' each pass.
        VorherigeWurfzahl = 6
        Dim Mitte As Integer = 0
        Dim Gleich As Integer = 0
        For i As Integer = 1 To 3000
            Brett.WurfZahl = 3
            Leicht()
            If Brett.WurfZahl = 3 Or Brett.WurfZahl = 4 Then Mitte += 1
            Brett.WurfZahl = 6
            Leicht()
            If Brett.WurfZahl = 6 Then Gleich += 1
        Next
        ' Only upper bounds matter here. Out of 3000 rolls, 3 may stay 3 or 4 at most 2000 times,
        ' and 6 may repeat at most 1500 times.
        Assert.InRange(Mitte, 0, 2000)
        Assert.InRange(Gleich, 0, 1500)
    End Sub

    <Fact>
    Public Sub Fairness_VielePunkteUndGetraenkeWuerfelnDieMitteNeu()
        Dim Brett As frm_Main = Hilfen.Brett(2)
        ' A fresh board lets about two thirds of rolls land on 2 to 5 (a plain die gives 2000 of
        ' 3000), so 1600 to 2400 passes.
        Assert.InRange(MitteNachFairness(Brett), 1600, 2400)

        Brett.AktuellerSpielerPunkte.Text = "300"
        Brett.AktuellerSpielerKurze.Text = "10"
        ' SpielernamenZuweisen runs again after the labels change, before the second sample. With
        ' 300 points and 10 Kurze, the middle numbers must drop to at most 900.
        SpielernamenZuweisen()
        Assert.InRange(MitteNachFairness(Brett), 0, 900)
    End Sub

    ''' <summary>
    ''' How many of 3000 rolls show 2 to 5 after Fairness has shaped them.
    ''' </summary>
    Private Function MitteNachFairness(ByVal Brett As frm_Main) As Integer
        Dim Mitte As Integer = 0
        For i As Integer = 1 To 3000
            ' Each sample first draws a number, then lets Fairness reshape it, the same order the
            ' program's roll uses.
            WurfzahlFestlegen()
            Fairness()
            If Brett.WurfZahl >= 2 And Brett.WurfZahl <= 5 Then Mitte += 1
        Next
        Return Mitte
    End Function

    Private Function Spielerin() As Media.SoundPlayer
        ' Audio is read as Object so that its private field Spieler can be fetched by name.
        ' Renaming that field breaks this lookup.
        Dim Audio As Object = WindowsApplication2.My.MyProject.Computer.Audio
        Return Audio.GetType().GetField("Spieler", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(Audio)
    End Function

End Class
