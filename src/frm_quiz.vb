''' <summary>
''' On load, draws a number and fills the question label and the three answer texts for that case,
''' recording in RichtigeAntwort which answer is correct.
''' </summary>
Public Class frm_quiz
    ''' <summary>
    ''' Index of the answer control holding the right text, e.g. 1 means Antwort1.
    ''' </summary>
    Public RichtigeAntwort As Integer
    Private Sub frm_quiz_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Fragegenerieren()
    End Sub
    Public Sub Fragegenerieren()
        Randomize()
        Dim i As Integer
        'mi eine zufällig generierte Zahl zwischen 1 und 40
        i = Int(Rnd() * 40) + 1
        Select Case i
            Case 1
                Frage.Text = "Wieviel Alkoholgehalt hat das stärkste kommerzielle Bier?"
                Antwort1.text = "28%"
                Antwort2.Text = "32%"
                Antwort3.Text = "36%"
                RichtigeAntwort = 1
        End Select
    End Sub
End Class
