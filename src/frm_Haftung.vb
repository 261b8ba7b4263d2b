''' <summary>
''' A key press on the form shows frm_Main and closes this form; on load, HftBox is centred using
''' half the form's width and height.
''' </summary>
Public Class frm_Haftung

    Private Sub frm_Haftung_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Call frm_Main.Show()
        Me.Close()

    End Sub

    Private Sub frm_Haftung_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        HftBox.Left = Me.Width / 2 - HftBox.Width / 2
        HftBox.Top = Me.Height / 2 - HftBox.Height / 2

    End Sub
End Class
