''' <summary>
''' Shows the end-of-round summary. Load copies the elapsed time and each player's name, points,
''' beers, shots and times from frm_Main's controls into this form's labels, then centers the
''' layout. The form starts transparent and the Einblenden timer fades it in, closing frm_Main once
''' it is opaque. Escape ends the program, and two labels open web pages.
''' </summary>
Public Class frm_Ende
    Private Sub frm_Ende_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' End stops the whole program at once, so no form closing events run.
        If e.KeyValue = Keys.Escape Then End
    End Sub

    Private Sub frm_Ende_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Starts invisible so the Einblenden timer can fade the form in; at 0.01 per tick it takes
        ' about 100 ticks to become opaque.
        Opacity = 0

        ' Under one hour shows minutes and seconds, otherwise hours and minutes, with singular
        ' "Stunde" for exactly 1; a negative count matches no branch and keeps the designer text.
        If frm_Main.Stunden = 0 Then
            Spielzeit.Text = "Die Runde dauerte " & frm_Main.Minuten & " Minuten und " & frm_Main.Sekunden & " Sekunden. Vielen Dank!"
        ElseIf frm_Main.Stunden = 1 Then
            Spielzeit.Text = "Die Runde dauerte " & frm_Main.Stunden & " Stunde und " & frm_Main.Minuten & " Minuten. Vielen Dank!"
        ElseIf frm_Main.Stunden > 1 Then
            Spielzeit.Text = "Die Runde dauerte " & frm_Main.Stunden & " Stunden und " & frm_Main.Minuten & " Minuten. Vielen Dank!"
        End If

        ' Only 2 or 3 players narrow the table; other counts keep the designer width. This must
        ' precede the centering below, which reads Gesamt.Width.
        Select Case frm_Main.SpielerAnzahl
            Case 2 : Gesamt.Width = 571
            Case 3 : Gesamt.Width = 715
        End Select

        '========= Spielername übernehmen =============================

        PN1.Text = frm_Main.Player1Name.Text
        PN2.Text = frm_Main.Player2Name.Text
        PN3.Text = frm_Main.Player3Name.Text
        PN4.Text = frm_Main.Player4Name.Text

        '========= Punkte übernehmen ====================================

        P1P.Text = frm_Main.Player1Punkte.Text
        P2P.Text = frm_Main.Player2Punkte.Text
        P3P.Text = frm_Main.Player3Punkte.Text
        P4P.Text = frm_Main.Player4Punkte.Text

        '========= Getrunkene Biere übernehmen =============================

        P1B.Text = frm_Main.Player1Biere.Text
        P2B.Text = frm_Main.Player2Biere.Text
        P3B.Text = frm_Main.Player3Biere.Text
        P4B.Text = frm_Main.Player4Biere.Text

        '========= Getrunkene Schnäpse übernehmen ==============================

        P1S.Text = frm_Main.Player1Kurze.Text
        P2S.Text = frm_Main.Player2Kurze.Text
        P3S.Text = frm_Main.Player3Kurze.Text
        P4S.Text = frm_Main.Player4Kurze.Text

        '========= Snabbon-Zeiten übernehmen =============================

        P1Z.Text = frm_Main.Player1Zeit1.Text
        P2Z.Text = frm_Main.Player2Zeit1.Text
        P3Z.Text = frm_Main.Player3Zeit1.Text
        P4Z.Text = frm_Main.Player4Zeit1.Text

        '--------------- Snabbon "99-Bug" entfernen---------------------------------------------

        If P1Z.Text = "99" Then P1Z.Text = "kA"
        If P2Z.Text = "99" Then P2Z.Text = "kA"
        If P3Z.Text = "99" Then P3Z.Text = "kA"
        If P4Z.Text = "99" Then P4Z.Text = "kA"

        ' The divisions yield Doubles that are rounded on assignment: Width 800 and EndBox.Width
        ' 301 give 400 - 150.5 = 249.5, stored as 250.
        EndBox.Left = (Width / 2) - (EndBox.Width / 2)      ' Beschriftung zentrieren
        EndBox.Top = (Height / 2) - (EndBox.Height / 2)     ' Beschriftung zentrieren
        Gesamt.Left = (EndBox.Width / 2) - (Gesamt.Width / 2)   'Tabelle zentieren

    End Sub

    Private Sub Einblenden_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Einblenden.Tick
        Opacity = Opacity + 0.01

        ' frm_Main is closed only here, after Load has already copied its values.
        If Opacity = 1 Then
            frm_Main.Close()
            Einblenden.Enabled = False
        End If
    End Sub

    Private Sub Text2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text2.Click

    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        Process.Start("http://trinkspiel.example")
    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        Process.Start("http://trinkspiel.example/programm/feedback/")
    End Sub
End Class
