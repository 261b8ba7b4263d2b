''' <summary>
''' Enter closes the form; J shows the cursor and ends the whole application, but only while Tag
''' equals 2. Every close, by Enter or any other way, makes frm_Main.WuerfelBox visible, sets Tag
''' back to 0 and then calls frm_Main.Pfeilanimation.
''' </summary>
Public Class frm_Hinweis2

    Private Sub frm_Hinweis2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        frm_Main.WuerfelBox.Visible = True
        Me.Tag = 0
        Call frm_Main.Pfeilanimation()


    End Sub

    Private Sub frm_Hinweis2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyValue
            Case Keys.J
                If Me.Tag = 2 Then
                    Cursor.Show()
                    End
                End If
            Case Keys.Enter
                Me.Close()
        End Select

    End Sub

    Private Sub frm_Hinweis2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Hinweistext2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Hinweistext2.Click

    End Sub
End Class
