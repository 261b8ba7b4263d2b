Public Class BrettTests

    <Fact>
    Public Sub Aufbau_NullPunkte_UngenutzteBoxenVersteckt_ErsterSpielerMitHinweis_StartitemsUndWuerfel()
        Spielstart(2)
        Dim Brett As frm_Main = Formulare.frm_Main
        Assert.True(Brett.Visible)
        Assert.Equal(Brett.Width - Brett.Player2Box.Width - 10, Brett.Player2Box.Left)
        Assert.Equal({"0", "0"}, {Brett.Player1Punkte.Text, Brett.Player2Punkte.Text})
        Assert.True(Brett.Player1Box.Visible And Brett.Player2Box.Visible)
        Assert.False(Brett.Player3Box.Visible Or Brett.Player4Box.Visible)
        Assert.InRange(Brett.AktuellerSpieler, 1, 2)
        Assert.True(Formulare.frm_Hinweis2.Visible)
        Assert.Equal(Brett.AktuellerSpielerName & " beginnt!", Formulare.frm_Hinweis2.Hinweistext.Text)
        Assert.Equal({1, 2}, {CInt(Brett.Player1Item1.Tag), CInt(Brett.Player2Item1.Tag)})
        Assert.NotNull(Brett.Player2Item1.Image)
        Assert.Null(Brett.Player2Item2.Image)
        Assert.False(Brett.WuerfelBox.Visible)

        Taste(Formulare.frm_Hinweis2, Keys.Enter)
        Assert.True(Brett.WuerfelBox.Visible)
        Assert.Equal(1, Brett.WuerfelZaehler)
        Assert.True(Brett.a1.Visible)
        Assert.False(Brett.E1.Visible)
    End Sub

    <Fact>
    Public Sub F11UndF12_VerschiebenDieBoxenBisZuIhrenGrenzen()
        Dim Brett As frm_Main = Hilfen.Brett(4)
        Taste(Brett, Keys.F12)
        Assert.Equal(20, Brett.Player1Box.Left)
        Assert.Equal(Brett.Height - Brett.Player4Box.Height - 20, Brett.Player4Box.Top)
        Taste(Brett, Keys.F11)
        Taste(Brett, Keys.F11)
        Taste(Brett, Keys.F11)
        Assert.Equal(0, Brett.Player1Box.Left)
        For i As Integer = 1 To 13
            Taste(Brett, Keys.F12)
        Next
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
        Taste(Brett, Keys.Up)
        Dim Spieler As Media.SoundPlayer = Spielerin()
        Dim Gespielt As IO.MemoryStream = Spieler.Stream
        Dim Datei As New IO.MemoryStream
        GetType(frm_Main).Assembly.GetManifestResourceStream("WindowsApplication2.wurf.wav").CopyTo(Datei)
        Assert.Equal(Datei.ToArray(), Gespielt.ToArray().Take(CInt(Datei.Length)).ToArray())

        Brett.Abspielen("fehlt.wav")
        Assert.Same(Spieler, Spielerin())
    End Sub

    Private Function Spielerin() As Media.SoundPlayer
        Dim Audio As Object = WindowsApplication2.My.MyProject.Computer.Audio
        Return Audio.GetType().GetField("Spieler", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(Audio)
    End Function

End Class
