''' <summary>
''' Shows a player's result and lets Space time a round before the turn passes on. Space steps
''' through widening the form (only when bierjanein is set), starting the timer, stopping it and
''' closing, while Enter closes at once. Closing restores the narrow layout, keeps the time if it
''' beats the player's stored one, and calls NaechsterSpieler.
''' </summary>
Public Class ErgebnisNaechster

    Public bierjanein As Boolean = False
    Private Stoppuhr As New System.Diagnostics.Stopwatch

    Private Sub ErgebnisNaechster_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Me.Tag = 0
        WuerfelFunktionen.WuerfelNullsetzen()
        frm_Main.WuerfelBox.Visible = True
        Me.Width = 360

        ' A nonzero time replaces the stored one only if lower, so 3.45 replaces 4.10 but 5.00
        ' does not.
        If bierjanein = True And Zeit.Text <> "0.00" And CDbl(Zeit.Text) < CDbl(frm_Main.AktuelleSpielerZeit.text) Then frm_Main.AktuelleSpielerZeit.text = Zeit.Text

        ' Resetting the text and flag lets the Space branches start fresh on the next showing.
        Zeit.Text = "0.00"

        bierjanein = False
        NaechsterSpieler()
    End Sub

    Private Sub ErgebnisNaechster_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyValue
            Case Keys.Space
                ' A width of at most 625 means the form is not yet widened, so this Space widens
                ' instead of timing.
                If Me.Width <= 625 And bierjanein = True And Zeitmessung.Enabled = False Then
                    Erweitern.Enabled = True
                    ' A stored value of 99 shows no best time.
                    If frm_Main.AktuelleSpielerZeit.text <> 99 Then
                        Bestzeit.Text = "Bestzeit: " & frm_Main.AktuelleSpielerZeit.text & " Sek."
                    Else
                        Bestzeit.Text = ""
                    End If
                ElseIf Zeitmessung.Enabled = False And Zeit.Text = "0.00" Then
                    ' Resetting first makes each round count from zero.
                    Stoppuhr.Reset()
                    Zeitmessung.Enabled = True
                ElseIf Zeitmessung.Enabled = True Then
                    ' Stopping freezes the shown time, so the next Space closes the form.
                    Zeitmessung.Enabled = False
                ElseIf Zeitmessung.Enabled = False And Zeit.Text <> "0.00" Then
                    Me.Close()
                End If
            Case Keys.Enter
                Me.Close()
        End Select
    End Sub

    Private Sub ErgebnisNaechster_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
    End Sub

    Private Sub ErgebnisNaechster_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If bierjanein = True Then
            Label4.Visible = True
        Else
            Label4.Visible = False
        End If
    End Sub

    Private Sub Erweitern_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Erweitern.Tick
        If Me.Width <= 625 Then
            ' From 360 in steps of 10 the width reaches 630, and the next tick stops; moving Left
            ' by half keeps the form centred.
            Me.Width += 10
            Me.Left -= 5
        Else
            Erweitern.Enabled = False
        End If
    End Sub

    Private Sub Zeitmessung_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Zeitmessung.Tick
        ' Counts only once the form is fully widened. The ticks only show the time the stopwatch
        ' measures, since they do not arrive every 10 ms.
        If Me.Width >= 625 Then
            Stoppuhr.Start()
            ' Rounds to hundredths, so 2.347 seconds shows as 2.35.
            Zeit.Text = Math.Round(Stoppuhr.Elapsed.TotalSeconds, 2)
        End If
    End Sub

End Class
