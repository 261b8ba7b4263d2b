''' <summary>
''' A help form that shows one of five panels at a time (Auswahl, Items, Spielweise, Bedienung,
''' Regeln) and switches between them on key presses. On load, every panel is placed at the same
''' centred position. Escape returns to Auswahl and closes the form. Closing sets Tag to 0 and then
''' calls frm_Main.Pfeilanimation.
''' </summary>
Public Class frm_info

    Private Sub frm_info_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Tag is reset before frm_Main.Pfeilanimation is called, so that call already sees 0.
        Me.Tag = 0
        frm_Main.Pfeilanimation()

    End Sub

    Private Sub frm_info_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Every branch leaves exactly one panel visible, so the panels never overlap.
        Select Case e.KeyValue
            Case Keys.I
                Items.Visible = True
                Auswahl.Visible = False
                Regeln.Visible = False
                Spielweise.Visible = False
                Bedienung.Visible = False
            Case Keys.S
                Auswahl.Visible = False
                Bedienung.Visible = False
                Items.Visible = False
                Regeln.Visible = False
                Spielweise.Visible = True
            Case Keys.B
                Items.Visible = False
                Auswahl.Visible = False
                Regeln.Visible = False
                Spielweise.Visible = False
                Bedienung.Visible = True
            ' Auswahl is made the visible panel before Close, so the form closes in the same state
            ' as the Else branch.
            Case Keys.Escape
                Items.Visible = False
                Auswahl.Visible = True
                Spielweise.Visible = False
                Regeln.Visible = False
                Bedienung.Visible = False
                Me.Close()
            Case Keys.R
                Items.Visible = False
                Auswahl.Visible = False
                Spielweise.Visible = False
                Bedienung.Visible = False
                Regeln.Visible = True
            ' Any unlisted key, including modifiers such as Shift, falls back to Auswahl.
            Case Else
                Items.Visible = False
                Regeln.Visible = False
                Auswahl.Visible = True
                Spielweise.Visible = False
                Bedienung.Visible = False



        End Select


    End Sub

    ''' <summary>
    ''' Every panel is 714 x 725, so Auswahl's size centres each one on the form. For example, a
    ''' form width of 1189 gives (1189 - 714) / 2 = 237.5, which is stored as 238.
    ''' </summary>
    Private Sub frm_info_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Every panel is positioned from Auswahl's size, not its own, so a panel of a different
        ' size would sit off centre.
        Me.Auswahl.Left = (Me.Width - Auswahl.Width) / 2
        Me.Auswahl.Top = (Me.Height - Auswahl.Height) / 2
        Me.Items.Left = (Me.Width - Auswahl.Width) / 2
        Me.Items.Top = (Me.Height - Auswahl.Height) / 2
        Me.Bedienung.Left = (Me.Width - Auswahl.Width) / 2
        Me.Bedienung.Top = (Me.Height - Auswahl.Height) / 2
        Me.Spielweise.Left = (Me.Width - Auswahl.Width) / 2
        Me.Spielweise.Top = (Me.Height - Auswahl.Height) / 2
        Me.Regeln.Left = (Me.Width - Auswahl.Width) / 2
        Me.Regeln.Top = (Me.Height - Auswahl.Height) / 2
    End Sub
End Class
