''' <summary>
''' Checks the start screen. The intro shows until the screen has faded in. The chosen player count
''' reveals its rows, and a name unlocks that player's item choice. The Kontrolle timer shows the
''' Start button only when every shown row is filled. Start hands names, items, duration and
''' difficulty to the board and opens the disclaimer first. Help and the website link are checked as
''' well.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub Start_IntroBleibtBisDasStartbildEingeblendetIst()
        Neustart()
        Dim Start As frm_Start = Formulare.frm_Start
        Start.Show()
        Dim Intro As intro = Formulare.intro
        Assert.True(Intro.Visible)
        ' The start screen begins fully transparent.
        Assert.Equal(0.0, Start.Opacity)

        Tick(Start.Timer2)
        ' Timer2 runs once and switches itself off. Timer1 then raises the opacity.
        Assert.False(Start.Timer2.Enabled)
        For i As Integer = 1 To 200
            If Not Start.Timer1.Enabled Then Exit For
            ' The intro must stay open for every step of the fade. It is disposed once Timer1
            ' stops.
            Assert.False(Intro.IsDisposed)
            Tick(Start.Timer1)
        Next

        Assert.True(Start.Opacity >= 1)
        Assert.True(Intro.IsDisposed)
        Assert.True(Start.OptBox.Visible)
        Assert.True(Start.SpielerAnzahlAuswahl.Visible)
    End Sub

    <Fact>
    Public Sub Spieleranzahl_ZeigtNurDieGewaehltenZeilenUndDieOptionen()
        Dim Start As frm_Start = Startbild()
        Assert.False(Start.Optionen.Visible)

        ' Index 0 means two players. Only rows 1 and 2 show, and the options appear once a count
        ' is chosen.
        Start.SpielerAnzahlAuswahl.SelectedIndex = 0
        Assert.True(Start.B1.Visible And Start.B2.Visible)
        Assert.False(Start.B3.Visible Or Start.B4.Visible)
        Assert.True(Start.Optionen.Visible)

        ' Index 2 means four players and shows all rows.
        Start.SpielerAnzahlAuswahl.SelectedIndex = 2
        Assert.True(Start.B3.Visible And Start.B4.Visible)
    End Sub

    <Fact>
    Public Sub Name_GibtDieItemwahlFrei_UndDasItemZeigtBildUndText()
        Dim Start As frm_Start = Startbild()
        Start.SpielerAnzahlAuswahl.SelectedIndex = 0
        Assert.False(Start.Itemwahl2.Enabled)

        Start.Spielername2.Text = "Ben"
        ' The item choice is enabled only while the name box is not empty.
        Assert.True(Start.Itemwahl2.Enabled)
        Start.Itemwahl2.SelectedIndex = 3
        Assert.NotNull(Start.Player2Item1.Image)
        ' Index 3 is the stealing item. Its text puts the player's name into the sentence.
        Assert.Equal("Erlaubt es Ben bei Anwendung jedem Spieler 5 Punkte zu klauen, und sich selber 5 Punkte gutzuschreiben", Start.Infotext2.Text)

        Start.Spielername2.Text = ""
        Assert.False(Start.Itemwahl2.Enabled)
    End Sub

    <Fact>
    Public Sub DauerUndSchwierigkeit_ZeigenIhreInfotexte()
        Dim Start As frm_Start = Startbild()
        Start.Dauer.SelectedIndex = 0
        ' Duration index 0 ends at 175 points and index 1 at 350. Difficulty index 0 is the easy
        ' mode.
        Assert.StartsWith("Das Spiel endet, wenn ein Spieler 175 Punkte erreicht.", Start.Infotext5.Text)
        Start.Dauer.SelectedIndex = 1
        Assert.StartsWith("Das Spiel endet, wenn ein Spieler 350 Punkte erreicht.", Start.Infotext5.Text)
        Start.Schwierigkeit.SelectedIndex = 0
        Assert.StartsWith("Der erste Würfel zeigt häufiger eine 1 oder 6", Start.Infotext6.Text)
        Start.Schwierigkeit.SelectedIndex = 1
        Assert.Equal("Es gibt keine Vereinfachungen", Start.Infotext6.Text)
    End Sub

    <Fact>
    Public Sub Start_SchreibtDieEinstellungenInsBrett_UndNachDemHinweisOeffnetEsSich()
        Dim Start As frm_Start = Startbild()
        Start.SpielerAnzahlAuswahl.SelectedIndex = 1
        Start.Spielername1.Text = "Anna"
        Start.Spielername2.Text = "Ben"
        Start.Spielername3.Text = "Carla"
        Start.Itemwahl1.SelectedIndex = 2
        Start.Itemwahl2.SelectedIndex = 3
        Tick(Start.Kontrolle)
        ' The third row shown still lacks an item, so Kontrolle keeps Start hidden.
        Assert.False(Start.Start.Visible)

        Start.Itemwahl3.SelectedIndex = 4
        Start.Dauer.SelectedIndex = 0
        Start.Schwierigkeit.SelectedIndex = 0
        Tick(Start.Kontrolle)
        Assert.True(Start.Start.Visible)

        Klick(Start.Start)
        Dim Brett As frm_Main = Formulare.frm_Main
        Assert.Equal(3, Brett.SpielerAnzahl)
        Assert.Equal("Carla", Brett.Player3Name.Text)
        ' List indexes 2, 3 and 4 become codes 5, 4 and 7, so a list position is not its item
        ' code.
        Assert.Equal({5, 4, 7}, {I1, I2, I3})
        ' The short duration gives Faktor 2, and easy difficulty sets Leichtigkeit.
        Assert.Equal(2, Brett.Faktor)
        Assert.True(Brett.Leichtigkeit)
        Assert.True(Formulare.frm_Haftung.Visible)
        Assert.False(Start.Visible)
        ' Start and board stay hidden while the disclaimer shows. Any key on it, here A, opens the
        ' board.
        Assert.False(Brett.Visible)

        Taste(Formulare.frm_Haftung, Keys.A)
        Assert.True(Brett.Visible)
    End Sub

    <Fact>
    Public Sub Start_OhneGewaehlteDauerUndSchwierigkeit_SpieltNormal()
        Dim Start As frm_Start = Startbild()
        Start.SpielerAnzahlAuswahl.SelectedIndex = 0
        Start.Spielername1.Text = "Anna"
        Start.Spielername2.Text = "Ben"
        Start.Itemwahl1.SelectedIndex = 0
        Start.Itemwahl2.SelectedIndex = 1
        ' The click is sent without a Kontrolle tick, so the hidden Start button still runs its
        ' handler.
        Klick(Start.Start)
        ' Indexes 0 and 1 arrive as codes 1 and 2, and the unused third player stays at 0.
        Assert.Equal({1, 2, 0}, {I1, I2, I3})
        Assert.Equal(1, Formulare.frm_Main.Faktor)
        ' Nothing chosen for duration or difficulty gives Faktor 1 and the normal mode.
        Assert.False(Formulare.frm_Main.Leichtigkeit)
    End Sub

    <Fact>
    Public Sub Kontrolle_PrueftNurDieGezeigtenZeilen_UndEinGeloeschterNameSperrtDenStart()
        Dim Start As frm_Start = Startbild()
        Tick(Start.Kontrolle)
        Assert.False(Start.Start.Visible)
        Start.SpielerAnzahlAuswahl.SelectedIndex = 0
        Start.Spielername1.Text = "Anna"
        Start.Spielername2.Text = "Ben"
        Start.Itemwahl1.SelectedIndex = 0
        Start.Itemwahl2.SelectedIndex = 0
        ' Row 4 is outside the two-player count and lacks an item, yet Start appears, so only
        ' shown rows are checked. Both players may pick the same item.
        Start.Spielername4.Text = "Übrig"
        Tick(Start.Kontrolle)
        Assert.True(Start.Start.Visible)

        Start.Spielername2.Text = ""
        Tick(Start.Kontrolle)
        ' Clearing a name in a shown row hides Start again.
        Assert.False(Start.Start.Visible)
    End Sub

    <Fact>
    Public Sub Hilfe_OeffnetDieHilfeUndDieTastenWaehlenDieSeite()
        Dim Start As frm_Start = Startbild()
        Klick(Start.HilfeHinweis)
        Dim Info As frm_info = Formulare.frm_info
        Assert.True(Info.Visible)
        Assert.True(Info.Auswahl.Visible)
        For Each Seite As GroupBox In {Info.Items, Info.Spielweise, Info.Bedienung, Info.Regeln}
            ' All help pages sit at the same place as the selection page.
            Assert.Equal(Info.Auswahl.Location, Seite.Location)
        Next

        ' I, S, B and R show one page at a time and hide the page before. X returns to the
        ' selection, and Escape closes the help.
        Taste(Info, Keys.I)
        Assert.True(Info.Items.Visible)
        Assert.False(Info.Auswahl.Visible)
        Taste(Info, Keys.S)
        Assert.True(Info.Spielweise.Visible)
        Assert.False(Info.Items.Visible)
        Taste(Info, Keys.B)
        Assert.True(Info.Bedienung.Visible)
        Taste(Info, Keys.R)
        Assert.True(Info.Regeln.Visible)
        Assert.False(Info.Bedienung.Visible)
        Taste(Info, Keys.X)
        Assert.True(Info.Auswahl.Visible)
        Assert.False(Info.Regeln.Visible)

        Taste(Info, Keys.Escape)
        Assert.True(Info.IsDisposed)
    End Sub

    <Fact>
    Public Sub Webseite_GibtDieAdresseAnDenBrowserWeiter()
        Dim Browser As String = IO.Path.GetTempFileName()
        Dim Empfangen As String = Browser & ".adresse"
        ' A temporary shell script named in the BROWSER variable writes its first argument, the
        ' address, into a second file.
        IO.File.WriteAllText(Browser, "echo ""$1"" > " & Empfangen & vbLf)
        Environment.SetEnvironmentVariable("BROWSER", "sh " & Browser)
        Klick(Startbild().Label5)
        ' Polls up to 100 times, 100 ms apart, because the browser runs as a separate process.
        For i As Integer = 1 To 100
            If IO.File.Exists(Empfangen) AndAlso IO.File.ReadAllText(Empfangen) <> "" Then Exit For
            Threading.Thread.Sleep(100)
        Next
        ' echo adds a line feed after the address it received.
        Assert.Equal("http://spieleseite.example/" & vbLf, IO.File.ReadAllText(Empfangen))
    End Sub

End Class
