''' <summary>
''' A player-selection dialog in which a key from A to D picks who must drink. On load it hides the
''' rows of players who are not playing, based on frm_Main.SpielerAnzahl. In normal mode a choice
''' adds points and a drink count to the player's fields on frm_Main, unless that player's shield is
''' visible, in which case the shield is used up instead. In Strafe mode the choice only adds a beer
''' to the player's field on frm_Ende. Every valid choice hides Auswahl, so the next key press
''' closes the form. Closing shows frm_Main's dice box again, resets Tag and calls
''' frm_Main.Pfeilanimation.
''' </summary>
Public Class frm_Trinkauswahl


    ''' <summary>
    ''' Compared with "einen Schnaps" to choose between the shot counter and the beer counter; any
    ''' other value counts as a beer. It is also inserted verbatim into the message text.
    ''' </summary>
    Public Getränk As String
    ''' <summary>
    ''' Public so it can be set before keys are handled; True sends every choice to the penalty
    ''' branch, which gives no points and ignores shields.
    ''' </summary>
    Public Strafe As Boolean = False

    ''' <summary>
    ''' Runs on every close, whether triggered by the key handler or by the window's close button,
    ''' so frm_Main is restored in both cases.
    ''' </summary>
    Private Sub frm_Trinkauswahl_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        frm_Main.WuerfelBox.Visible = True
        Me.Tag = 0
        frm_Main.Pfeilanimation()

    End Sub

    Private Sub frm_Trinkauswahl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' With 2 players the rows for players 3 and 4 are hidden, with 3 players only row 4 is
        ' hidden, and any other count leaves all four rows visible.
        Select Case frm_Main.SpielerAnzahl
            Case 2
                Spieler3.Visible = False
                Spieler4.Visible = False
                t3.Visible = False
                t4.Visible = False
            Case 3
                Spieler4.Visible = False
                t4.Visible = False
        End Select

    End Sub


    Private Sub frm_Trinkauswahl_PreviewKeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles Me.PreviewKeyDown
        ' Every branch that applies a choice hides Auswahl, so a hidden Auswahl means the choice
        ' is done and any key now closes the form.
        If Auswahl.Visible = False Then
            Me.Close()
        ElseIf Strafe = False Then
            ' KeyValue is the same for the A to D keys with or without Shift.
            Select Case e.KeyValue
                ' Keys other than A to D fall through every case, leaving Auswahl visible so the
                ' player can still choose.
                Case Keys.A
                    ' A visible shield means the player holds one; blocking consumes it instead of
                    ' counting a drink.
                    If frm_Main.Player1Schild.Visible = False Then
                        Aktionstext.Text = Spieler1.Text & " muss " & Getränk & " trinken! (+10 Punkte)"
                        Auswahl.Visible = False
                        ' With late binding, the string is converted to a number before the
                        ' addition, so "20" + 10 gives 30, which is stored back as "30".
                        ' Non-numeric text raises an InvalidCastException.
                        frm_Main.Player1Punkte.Text = frm_Main.Player1Punkte.Text + 10
                        If Getränk = "einen Schnaps" Then
                            ' Int converts the label text to a number and truncates it before
                            ' adding 1, so a counter reading "2" becomes 3.
                            frm_Main.Player1Kurze.Text = Int(frm_Main.Player1Kurze.Text) + 1
                            frm_Main.Abspielen("shooter.wav")
                        Else
                            frm_Main.Player1Biere.Text = Int(frm_Main.Player1Biere.Text) + 1
                            frm_Main.Abspielen("bier1.wav")
                        End If
                        Aktionstext2.Text = "(beliebige Taste zum fortfahren)"
                    Else
                        Aktionstext.Text = Spieler1.Text & " hat das Getränk mit dem Schild geblockt. (+5P)"
                        Auswahl.Visible = False
                        frm_Main.Abspielen("shield.wav")
                        ' The picture changes to the shield image so the block is visible in this
                        ' dialog as well.
                        bild.Image = My.Resources.Resources.schildschwarz
                        ' Hiding the shield uses it up, so the next time this player is chosen the
                        ' drink counts normally.
                        frm_Main.Player1Schild.Visible = False
                        ' A block earns 5 points instead of the 10 points a drink earns.
                        frm_Main.Player1Punkte.Text = frm_Main.Player1Punkte.Text + 5
                        Aktionstext2.Text = "(beliebige Taste zum fortfahren)"
                    End If
                Case Keys.B
                    If frm_Main.Player2Schild.Visible = False Then
                        Aktionstext.Text = Spieler2.Text & " muss " & Getränk & " trinken! (+10 Punkte)"
                        Auswahl.Visible = False
                        frm_Main.Player2Punkte.Text = frm_Main.Player2Punkte.Text + 10
                        If Getränk = "einen Schnaps" Then
                            frm_Main.Player2Kurze.Text = Int(frm_Main.Player2Kurze.Text) + 1
                            frm_Main.Abspielen("shooter.wav")
                        Else
                            frm_Main.Player2Biere.Text = Int(frm_Main.Player2Biere.Text) + 1
                            frm_Main.Abspielen("bier1.wav")
                        End If
                        Aktionstext2.Text = "(beliebige Taste zum fortfahren)"
                    Else
                        Aktionstext.Text = Spieler2.Text & " hat das Getränk mit dem Schild geblockt. (+5P)"
                        Auswahl.Visible = False
                        frm_Main.Abspielen("shield.wav")
                        bild.Image = My.Resources.Resources.schildschwarz
                        frm_Main.Player2Schild.Visible = False
                        frm_Main.Player2Punkte.Text = frm_Main.Player2Punkte.Text + 5
                        Aktionstext2.Text = "(beliebige Taste zum fortfahren)"
                    End If
                Case Keys.C
                    ' With only 2 players, C is ignored and Auswahl stays visible, so the key does
                    ' not count as a choice.
                    If frm_Main.SpielerAnzahl > 2 Then
                        If frm_Main.Player3Schild.Visible = False Then
                            Aktionstext.Text = Spieler3.Text & " muss " & Getränk & " trinken! (+10 Punkte)"
                            Auswahl.Visible = False
                            frm_Main.Player3Punkte.Text = frm_Main.Player3Punkte.Text + 10
                            Aktionstext2.Text = "(beliebige Taste zum fortfahren)"
                            If Getränk = "einen Schnaps" Then
                                frm_Main.Player3Kurze.Text = Int(frm_Main.Player3Kurze.Text) + 1
                                frm_Main.Abspielen("shooter.wav")
                            Else
                                frm_Main.Player3Biere.Text = Int(frm_Main.Player3Biere.Text) + 1
                                frm_Main.Abspielen("bier1.wav")
                            End If
                        Else
                            Aktionstext.Text = Spieler3.Text & " hat das Getränk mit dem Schild geblockt. (+5P)"
                            Auswahl.Visible = False
                            frm_Main.Abspielen("shield.wav")
                            bild.Image = My.Resources.Resources.schildschwarz
                            frm_Main.Player3Schild.Visible = False
                            frm_Main.Player3Punkte.Text = frm_Main.Player3Punkte.Text + 5
                            Aktionstext2.Text = "(beliebige Taste zum fortfahren)"
                        End If
                    End If
                Case Keys.D
                    ' D only counts with 4 players; otherwise the dialog keeps waiting for a valid
                    ' key.
                    If frm_Main.SpielerAnzahl > 3 Then
                        If frm_Main.Player4Schild.Visible = False Then
                            Aktionstext.Text = Spieler4.Text & " muss " & Getränk & " trinken! (+10 Punkte)"
                            Auswahl.Visible = False
                            frm_Main.Player4Punkte.Text = frm_Main.Player4Punkte.Text + 10
                            Aktionstext2.Text = "(beliebige Taste zum fortfahren)"
                            If Getränk = "einen Schnaps" Then
                                frm_Main.Player4Kurze.Text = Int(frm_Main.Player4Kurze.Text) + 1
                                frm_Main.Abspielen("shooter.wav")
                            Else
                                frm_Main.Player4Biere.Text = Int(frm_Main.Player4Biere.Text) + 1
                                frm_Main.Abspielen("bier1.wav")
                            End If
                        Else
                            Aktionstext.Text = Spieler4.Text & " hat das Getränk mit dem Schild geblockt. (+5P)"
                            bild.Image = My.Resources.Resources.schildschwarz
                            Auswahl.Visible = False
                            frm_Main.Abspielen("shield.wav")
                            frm_Main.Player4Schild.Visible = False
                            frm_Main.Player4Punkte.Text = frm_Main.Player4Punkte.Text + 5

                            Aktionstext2.Text = "(beliebige Taste zum fortfahren)"
                        End If
                    End If
            End Select

        ElseIf Strafe = True Then
            ' Penalty mode: the drink is always a beer, no points are added and shields are not
            ' checked. Only the beer count on frm_Ende changes.
            Select Case e.KeyValue
                Case Keys.A
                    Aktionstext.Text = Spieler1.Text & " muss ein Bier trinken!"
                    Auswahl.Visible = False
                    frm_Main.Abspielen("bier1.wav")
                    ' This writes to frm_Ende's counter rather than frm_Main's Player1Biere, so
                    ' penalty beers are tallied separately from the in-game totals.
                    frm_Ende.P1B.Text = Int(frm_Ende.P1B.Text) + 1
                    Aktionstext2.Text = "(beliebige Taste zum fortfahren)"

                Case Keys.B
                    Aktionstext.Text = Spieler2.Text & " muss ein Bier trinken!"
                    Auswahl.Visible = False
                    frm_Main.Abspielen("bier1.wav")
                    frm_Ende.P2B.Text = Int(frm_Ende.P2B.Text) + 1
                    Aktionstext2.Text = "(beliebige Taste zum fortfahren)"

                Case Keys.C
                    ' Like the normal branch, C is ignored unless at least 3 players are playing.
                    If frm_Main.SpielerAnzahl > 2 Then
                        Aktionstext.Text = Spieler3.Text & " muss ein Bier trinken!"
                        Auswahl.Visible = False
                        frm_Main.Abspielen("bier1.wav")
                        frm_Ende.P3B.Text = Int(frm_Ende.P3B.Text) + 1
                        Aktionstext2.Text = "(beliebige Taste zum fortfahren)"
                    End If
                Case Keys.D
                    ' D is ignored unless 4 players are playing, so Auswahl stays visible and the
                    ' form stays open.
                    If frm_Main.SpielerAnzahl > 3 Then
                        Aktionstext.Text = Spieler4.Text & " muss ein Bier trinken!"
                        Auswahl.Visible = False
                        frm_Ende.P4B.Text = Int(frm_Ende.P4B.Text) + 1
                        frm_Main.Abspielen("bier1.wav")
                        Aktionstext2.Text = "(beliebige Taste zum fortfahren)"

                    End If
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Empty handler; entering GroupBox1 has no effect.
    ''' </summary>
    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub


End Class
