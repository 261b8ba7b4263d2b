''' <summary>
''' Runs the game's setup screen: it fades in while the intro form is shown, collects the player
''' count, each player's name and starting item, the game length and the difficulty, then hands
''' these values to frm_Main and opens frm_Haftung. Timer2 fires once to start Timer1, whose ticks
''' raise the opacity until the option box and the player-count list appear and intro closes.
''' Choosing a player count reveals B1 to B4 as needed and starts Kontrolle, which keeps polling the
''' inputs and shows Start only when every required player has a name and an item. Each item list
''' maps its index to an image, a rule text and, on Start, a number stored in I1 to I4.
''' </summary>
Public Class frm_Start

    Private Sub frm_Start_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Starts fully transparent so the Timer1 ticks can fade the form in; intro stays open
        ' until the fade ends.
        Me.Opacity = 0
        ' The / operator yields a Double that is rounded when stored in the integer position. For
        ' example, a form width of 801 and a box width of 400 give 400.5 - 200 = 200.5, which is
        ' stored as 200.
        Me.OptBox.Left = (Me.Width / 2) - (Me.OptBox.Width / 2)
        Me.OptBox.Top = (Me.Height / 2) - (Me.OptBox.Height / 2)
        intro.Show()
    End Sub

    Private Sub Timer1_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick adds 0.01, so the fade takes about 100 ticks. The >= test stops it even if the
        ' summed Double never lands exactly on 1.
        Me.Opacity = Me.Opacity + 0.01
        If Me.Opacity >= 1 Then
            ' The controls are revealed only after the fade; closing intro and disabling the timer
            ' make this branch run once.
            OptBox.Visible = True
            SpielerAnzahlAuswahl.Visible = True
            intro.Close()
            Timer1.Enabled = False
        End If
    End Sub

    Private Sub SpielerAnzahlAuswahl_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpielerAnzahlAuswahl.SelectedIndexChanged
        ' Indexes 0, 1 and 2 stand for two, three and four players, as Start_Click's +2 shows. B1
        ' and B2 are always shown, while B3 and B4 follow the count. Choosing a smaller count
        ' again hides the extra ones but keeps whatever was typed in their fields.
        Select Case SpielerAnzahlAuswahl.SelectedIndex
            Case 0
                B1.Visible = True
                B2.Visible = True
                B3.Visible = False
                B4.Visible = False
            Case 1
                B1.Visible = True
                B2.Visible = True
                B3.Visible = True
                B4.Visible = False
            Case 2
                B1.Visible = True
                B2.Visible = True
                B3.Visible = True
                B4.Visible = True
        End Select
        Optionen.Visible = True
        ' Kontrolle starts polling only once a count exists; with no selection, its Case Else
        ' would hide Start anyway.
        Kontrolle.Enabled = True
    End Sub

    Private Sub Spielername1_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Spielername1.TextChanged
        ' The item list stays disabled while the name is empty, so an item, whose rule text embeds
        ' the name, can only be picked after a name is entered. Clearing the name disables the
        ' list again but keeps its selection.
        If Me.Spielername1.Text <> "" Then
            Me.Itemwahl1.Enabled = True
        Else
            Me.Itemwahl1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same rule as for player 1, applied to player 2's name and item list.
    ''' </summary>
    Private Sub Spielername2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Spielername2.TextChanged
        If Me.Spielername2.Text <> "" Then
            Me.Itemwahl2.Enabled = True
        Else
            Me.Itemwahl2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same rule, for player 3.
    ''' </summary>
    Private Sub Spielername3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Spielername3.TextChanged
        If Me.Spielername3.Text <> "" Then
            Me.Itemwahl3.Enabled = True
        Else
            Me.Itemwahl3.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same rule, for player 4.
    ''' </summary>
    Private Sub Spielername4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Spielername4.TextChanged
        If Me.Spielername4.Text <> "" Then
            Me.Itemwahl4.Enabled = True
        Else
            Me.Itemwahl4.Enabled = False
        End If
    End Sub

    Private Sub Kontrolle_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kontrolle.Tick
        ' Polling picks up any change to names or items without extra event handlers. A name
        ' counts as given when it is non-empty, and an item when SelectedIndex is 0 or more, since
        ' -1 means nothing is chosen. The three cases require the first two, three or four players
        ' respectively.
        Select Case SpielerAnzahlAuswahl.SelectedIndex
            Case 0
                ' And, unlike AndAlso, evaluates every test; all of them are plain reads, so the
                ' result is the same either way.
                If (Spielername1.Text <> "") And (Spielername2.Text <> "") And (Itemwahl1.SelectedIndex >= 0) And (Itemwahl2.SelectedIndex >= 0) Then
                    Start.Visible = True
                Else
                    Start.Visible = False
                End If
            Case 1
                If (Spielername3.Text <> "") And (Spielername1.Text <> "") And (Spielername2.Text <> "") And (Itemwahl3.SelectedIndex >= 0) And (Itemwahl1.SelectedIndex >= 0) And (Itemwahl2.SelectedIndex >= 0) Then
                    Start.Visible = True
                Else
                    Start.Visible = False
                End If
            Case 2
                If (Spielername4.Text <> "") And (Spielername3.Text <> "") And (Spielername1.Text <> "") And (Spielername2.Text <> "") And (Itemwahl4.SelectedIndex >= 0) And (Itemwahl3.SelectedIndex >= 0) And (Itemwahl1.SelectedIndex >= 0) And (Itemwahl2.SelectedIndex >= 0) Then
                    Start.Visible = True

                Else
                    Start.Visible = False
                End If
            ' Reached for index -1, when no player count is chosen.
            Case Else
                Start.Visible = False
        End Select
    End Sub

    Private Sub Start_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Start.Click

        ' Index 0 to 2 becomes 2 to 4; for example, index 1 gives SpielerAnzahl = 3.
        frm_Main.SpielerAnzahl = (SpielerAnzahlAuswahl.SelectedIndex + 2)
        frm_Main.Player1Name.Text = Me.Spielername1.Text
        frm_Main.Player2Name.Text = Me.Spielername2.Text
        ' Player 3's data is copied for three or four players (index 1 or 2), and player 4's only
        ' for four. Otherwise Player3Name, Player4Name, I3 and I4 keep whatever values they
        ' already had.
        If SpielerAnzahlAuswahl.SelectedIndex >= 1 Then
            frm_Main.Player3Name.Text = Me.Spielername3.Text
            ' The numbers do not follow the list order: indexes 0, 1, 2, 3 and 4 map to 1, 2, 5, 4
            ' and 7, so index 2 yields 5 and index 3 yields 4. The same table is repeated for each
            ' player, so a change to one block belongs in all four.
            Select Case Itemwahl3.SelectedIndex

                Case 0
                    I3 = 1
                Case 1
                    I3 = 2
                Case 2
                    I3 = 5
                Case 3
                    I3 = 4
                Case 4
                    I3 = 7
            End Select
        End If
        If SpielerAnzahlAuswahl.SelectedIndex = 2 Then
            frm_Main.Player4Name.Text = Me.Spielername4.Text
            Select Case Itemwahl4.SelectedIndex

                Case 0
                    I4 = 1
                Case 1
                    I4 = 2
                Case 2
                    I4 = 5
                Case 3
                    I4 = 4
                Case 4
                    I4 = 7
            End Select

        End If

        ' Players 1 and 2 are always set. Start is only visible once both of their indexes are 0
        ' or more, so a selection is present here.
        Select Case Itemwahl1.SelectedIndex
            Case 0
                I1 = 1
            Case 1
                I1 = 2
            Case 2
                I1 = 5
            Case 3
                I1 = 4
            Case 4
                I1 = 7
        End Select
        Select Case Itemwahl2.SelectedIndex
            Case 0
                I2 = 1
            Case 1
                I2 = 2
            Case 2
                I2 = 5
            Case 3
                I2 = 4
            Case 4
                I2 = 7

        End Select
        ' Index 0 is the option whose Infotext5 describes the 175-point game, and it gives Faktor
        ' 2. Index 1, or no selection at all, gives Faktor 1.
        If Dauer.SelectedIndex = 0 Then
            frm_Main.Faktor = 2
        Else
            frm_Main.Faktor = 1
        End If
        ' Index 0 is the simplified mode described in Infotext6. Any other index, including -1
        ' when nothing is chosen, sets Leichtigkeit to False.
        If Schwierigkeit.SelectedIndex = 0 Then
            frm_Main.Leichtigkeit = True
        Else
            frm_Main.Leichtigkeit = False
        End If
        ' The form is hidden rather than closed, so its instance and control values stay alive.
        frm_Haftung.Show()
        Me.Hide()
    End Sub

    Private Sub Itemwahl1_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Itemwahl1.SelectedIndexChanged

        ' Shows the chosen item's image and rule text. The text takes the player's name as it is
        ' at this moment and is not refreshed if the name is edited later.
        Select Case Itemwahl1.SelectedIndex
            Case 0
                Player1Item1.Image = My.Resources.WC
                Infotext1.Text = "Erlaubt es " + Spielername1.Text + " bei Anwendung eine Toilettenpause zu machen."
            Case 1
                Player1Item1.Image = My.Resources._1bier
                Infotext1.Text = "Erlaubt es " + Spielername1.Text + " bei Anwendung ein Bier an einen beliebigen Spieler zu verteilen, welcher dadurch 10 Punkte erhält"
            Case 2
                Player1Item1.Image = My.Resources.schnaps
                Infotext1.Text = "Erlaubt es " + Spielername1.Text + " bei Anwendung einen Schnaps an einen beliebigen Spieler zu verteilen, welcher dadurch 10 Punkte erhält"
            Case 3
                Player1Item1.Image = My.Resources.dieb
                Infotext1.Text = "Erlaubt es " + Spielername1.Text + " bei Anwendung jedem Spieler 5 Punkte zu klauen, und sich selber 5 Punkte gutzuschreiben"
            Case 4
                Player1Item1.Image = My.Resources.schild
                Infotext1.Text = "Erlaubt es " + Spielername1.Text + " bei Anwendung das nächste erhaltene Getränk abzublocken. Bei der Ablockung erhält der Spieler 5 Punkte."
        End Select
    End Sub

    ''' <summary>
    ''' Same index-to-image and text table as for Itemwahl1, written into player 2's controls.
    ''' </summary>
    Private Sub Itemwahl2_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Itemwahl2.SelectedIndexChanged
        Select Case Itemwahl2.SelectedIndex
            Case 0
                Player2Item1.Image = My.Resources.WC
                Infotext2.Text = "Erlaubt es " + Spielername2.Text + " bei Anwendung eine Toilettenpause zu machen."
            Case 1
                Player2Item1.Image = My.Resources._1bier
                Infotext2.Text = "Erlaubt es " + Spielername2.Text + " bei Anwendung ein Bier an einen beliebigen Spieler zu verteilen, welcher dadurch 10 Punkte erhält"
            Case 2
                Player2Item1.Image = My.Resources.schnaps
                Infotext2.Text = "Erlaubt es " + Spielername2.Text + " bei Anwendung einen Schnaps an einen beliebigen Spieler zu verteilen, welcher dadurch 10 Punkte erhält"
            Case 3
                Player2Item1.Image = My.Resources.dieb
                Infotext2.Text = "Erlaubt es " + Spielername2.Text + " bei Anwendung jedem Spieler 5 Punkte zu klauen, und sich selber 5 Punkte gutzuschreiben"
            Case 4
                Player2Item1.Image = My.Resources.schild
                Infotext2.Text = "Erlaubt es " + Spielername2.Text + " bei Anwendung das nächste erhaltene Getränk abzublocken. Bei der Ablockung erhält der Spieler 5 Punkte."
        End Select
    End Sub

    ''' <summary>
    ''' Same table, written into player 3's controls.
    ''' </summary>
    Private Sub Itemwahl3_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Itemwahl3.SelectedIndexChanged
        Select Case Itemwahl3.SelectedIndex
            Case 0
                Player3Item1.Image = My.Resources.WC
                Infotext3.Text = "Erlaubt es " + Spielername3.Text + " bei Anwendung eine Toilettenpause zu machen."
            Case 1
                Player3Item1.Image = My.Resources._1bier
                Infotext3.Text = "Erlaubt es " + Spielername3.Text + " bei Anwendung ein Bier an einen beliebigen Spieler zu verteilen, welcher dadurch 10 Punkte erhält"
            Case 2
                Player3Item1.Image = My.Resources.schnaps
                Infotext3.Text = "Erlaubt es " + Spielername3.Text + " bei Anwendung einen Schnaps an einen beliebigen Spieler zu verteilen, welcher dadurch 10 Punkte erhält"
            Case 3
                Player3Item1.Image = My.Resources.dieb
                Infotext3.Text = "Erlaubt es " + Spielername3.Text + " bei Anwendung jedem Spieler 5 Punkte zu klauen, und sich selber 5 Punkte gutzuschreiben"
            Case 4
                Player3Item1.Image = My.Resources.schild
                Infotext3.Text = "Erlaubt es " + Spielername3.Text + " bei Anwendung das nächste erhaltene Getränk abzublocken. Bei der Ablockung erhält der Spieler 5 Punkte."
        End Select
    End Sub

    ''' <summary>
    ''' Same table, written into player 4's controls.
    ''' </summary>
    Private Sub Itemwahl4_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Itemwahl4.SelectedIndexChanged
        Select Case Itemwahl4.SelectedIndex
            Case 0
                Player4Item1.Image = My.Resources.WC
                Infotext4.Text = "Erlaubt es " + Spielername4.Text + " bei Anwendung eine Toilettenpause zu machen."
            Case 1
                Player4Item1.Image = My.Resources._1bier
                Infotext4.Text = "Erlaubt es " + Spielername4.Text + " bei Anwendung ein Bier an einen beliebigen Spieler zu verteilen, welcher dadurch 10 Punkte erhält"
            Case 2
                Player4Item1.Image = My.Resources.schnaps
                Infotext4.Text = "Erlaubt es " + Spielername4.Text + " bei Anwendung einen Schnaps an einen beliebigen Spieler zu verteilen, welcher dadurch 10 Punkte erhält"
            Case 3
                Player4Item1.Image = My.Resources.dieb
                Infotext4.Text = "Erlaubt es " + Spielername4.Text + " bei Anwendung jedem Spieler 5 Punkte zu klauen, und sich selber 5 Punkte gutzuschreiben"
            Case 4
                Player4Item1.Image = My.Resources.schild
                Infotext4.Text = "Erlaubt es " + Spielername4.Text + " bei Anwendung das nächste erhaltene Getränk abzublocken. Bei der Ablockung erhält der Spieler 5 Punkte."
        End Select
    End Sub

    Private Sub OptBox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptBox.Enter

    End Sub

    Private Sub HilfeHinweis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HilfeHinweis.Click
        ' Shows frm_info without hiding this form.
        frm_info.Show()
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Acts as a one-shot delay: the first tick starts the fade timer, and disabling Timer2
        ' keeps it from firing again.
        Timer1.Enabled = True
        Timer2.Enabled = False
    End Sub

    Private Sub Dauer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Dauer.SelectedIndexChanged
        ' Only the explanation changes here; Start_Click reads the index again to set Faktor.
        Select Case Dauer.SelectedIndex
            Case 1
                Infotext5.Text = "Das Spiel endet, wenn ein Spieler 350 Punkte erreicht. Die Spieler, die als erstes 150 und 300 Punkte erreichen erhalten einen Joker als Belohnung"
            Case 0
                Infotext5.Text = "Das Spiel endet, wenn ein Spieler 175 Punkte erreicht. Der Spieler, der als erstes 150 Punkte erreicht erhält einen Joker als Belohnung"
        End Select
    End Sub

    Private Sub Infotext5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Infotext5.Click

    End Sub

    Private Sub Schwierigkeit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Schwierigkeit.SelectedIndexChanged
        ' Only the explanation changes here; Start_Click reads the index again to set
        ' Leichtigkeit.
        Select Case Schwierigkeit.SelectedIndex
            Case 1
                Infotext6.Text = "Es gibt keine Vereinfachungen"
            Case 0
                Infotext6.Text = "Der erste Würfel zeigt häufiger eine 1 oder 6, das '?'-Feld verteilt seltener Getränke."
        End Select
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        ' Process.Start with an address hands it to the system's default handler, usually the web
        ' browser.
        Process.Start("http://spieleseite.example/")
    End Sub

    ''' <summary>
    ''' The End statement stops the whole program at once, without raising the usual closing events
    ''' of the open forms.
    ''' </summary>
    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        End
    End Sub


End Class
