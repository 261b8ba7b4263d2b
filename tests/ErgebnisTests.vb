''' <summary>
''' Checks the result window that follows a round. After a beer result, Space widens the window,
''' starts and stops a timing, and closes it. A faster time replaces the player's best time on the
''' board, and a slower one is ignored. A Kurzer result offers no timing at all.
''' </summary>
Public Class ErgebnisTests

    ''' <summary>
    ''' The result window after one right and one wrong guess: the current player must drink a beer.
    ''' </summary>
    Private Function Bierergebnis(ByVal Brett As frm_Main) As ErgebnisNaechster
        ' The previous number is fixed at 1, so the first guess (Up, landing on 2) is right and
        ' the second (Up, landing on 1) is wrong.
        VorherigeWurfzahl = 1
        Wurf(Brett, Keys.Up, 2)
        Wurf(Brett, Keys.Up, 1)
        ' The Ergebnis tick is what opens the result window after the wrong guess.
        Tick(Brett.Ergebnis)
        Return Formulare.ErgebnisNaechster
    End Function

    ''' <summary>
    ''' Space as the player presses it: widen (until the form is wide), start, let Millisekunden pass
    ''' between two ticks of the clock, stop.
    ''' </summary>
    Private Sub Zeitmessung(ByVal Ergebnis As ErgebnisNaechster, ByVal Millisekunden As Integer)
        Taste(Ergebnis, Keys.Space)
        ' The first Space only widens the window. Erweitern is ticked until it stops, because
        ' timing cannot start while the window is still growing.
        Do While Ergebnis.Erweitern.Enabled
            Tick(Ergebnis.Erweitern)
        Loop
        Taste(Ergebnis, Keys.Space)
        Assert.True(Ergebnis.Zeitmessung.Enabled)
        ' The measurement reads the wall clock. One tick before and one after the sleep leaves at
        ' least the slept time on the display.
        Tick(Ergebnis.Zeitmessung)
        Threading.Thread.Sleep(Millisekunden)
        Tick(Ergebnis.Zeitmessung)
        Taste(Ergebnis, Keys.Space)
        Assert.False(Ergebnis.Zeitmessung.Enabled)
    End Sub

    <Fact>
    Public Sub Bier_LeertasteMisstDieZeit_UndEineSchnellereWirdZurBestzeit()
        Dim Brett As frm_Main = Hilfen.Brett(2)
        Dim Zeit As Label = Brett.AktuelleSpielerZeit
        Dim Ergebnis As ErgebnisNaechster = Bierergebnis(Brett)
        Assert.True(Ergebnis.bierjanein)
        Assert.True(Ergebnis.Label4.Visible)

        Zeitmessung(Ergebnis, 500)
        ' A fully widened window is expected to be wider than 625.
        Assert.True(Ergebnis.Width > 625)
        ' With no earlier time on the board there is no best time to show.
        Assert.Equal("", Ergebnis.Bestzeit.Text)
        Dim Gemessen As String = Ergebnis.Zeit.Text
        ' 500 ms of sleep plus overhead must read between 0.5 and 1.5 seconds.
        Assert.InRange(CDbl(Gemessen), 0.5, 1.5)
        Taste(Ergebnis, Keys.Space)
        Assert.True(Ergebnis.IsDisposed)
        ' Closing with Space writes the new time to the board, because no best time existed yet.
        Assert.Equal(Gemessen, Zeit.Text)
    End Sub

    <Fact>
    Public Sub Bier_EineLangsamereZeitBleibtUnbeachtet_DieBestzeitWirdGezeigt()
        Dim Brett As frm_Main = Hilfen.Brett(2)
        Dim Zeit As Label = Brett.AktuelleSpielerZeit
        Zeit.Text = CStr(0.1)
        Dim Ergebnis As ErgebnisNaechster = Bierergebnis(Brett)
        Zeitmessung(Ergebnis, 300)
        ' An existing 0.1 beats the roughly 0.3 measured here, so the window shows it as the best
        ' time.
        Assert.Equal("Bestzeit: " & CStr(0.1) & " Sek.", Ergebnis.Bestzeit.Text)
        Taste(Ergebnis, Keys.Enter)
        ' After Enter the board keeps 0.1.
        Assert.Equal(CStr(0.1), Zeit.Text)
    End Sub

    <Fact>
    Public Sub Kurzer_KeineZeitmessung_EnterSchliesst()
        Dim Brett As frm_Main = Hilfen.Brett(2)
        Dim Zeit As Label = Brett.AktuelleSpielerZeit
        ' A single guess landing on 1 is expected to give the Kurzer result, which has no beer
        ' line.
        Wurf(Brett, Keys.Up, 1)
        Tick(Brett.Ergebnis)
        Dim Ergebnis As ErgebnisNaechster = Formulare.ErgebnisNaechster
        Assert.False(Ergebnis.Label4.Visible)
        Taste(Ergebnis, Keys.Space)
        ' Space must not start widening for a Kurzer.
        Assert.False(Ergebnis.Erweitern.Enabled)
        Taste(Ergebnis, Keys.Enter)
        Assert.True(Ergebnis.IsDisposed)
        ' Without a timing the board's time label is expected to read 99.
        Assert.Equal("99", Zeit.Text)
    End Sub

End Class
