''' <summary>
''' Offers an item choice by key press and writes the chosen item code into the current player's
''' item slot on frm_Main. KeyDown stores the code, itemwahlGetroffen refreshes all four players'
''' item displays and closes the form, and FormClosing then hands control back to frm_Main. Tag and
''' the item slots' tags are state shared with frm_Main.
''' </summary>
Public Class frm_Itemwahl

    ''' <summary>
    ''' Runs on every way the form closes, including the early close in KeyDown. It shows WuerfelBox
    ''' again, resets this form's Tag to 0 and starts the arrow animation on frm_Main.
    ''' </summary>
    Private Sub frm_Itemwahl_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        frm_Main.WuerfelBox.Visible = True 'markierung, um anzuzeigen, dass als nächstes frm_Main gewürfelt werden muss 
        Tag = 0
        frm_Main.Pfeilanimation()
    End Sub 'Endesubfunktion des Itemwahlfenster


    'Itemwahlfenster schließen
    Private Sub frm_Itemwahl_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' While Auswahl is hidden, any key closes the form without choosing an item.
        If Auswahl.Visible <> True Then 'damit rettungstütze nicht Fenster beenden
            Me.Close()
            Exit Sub
        End If
        ' Each letter stores a fixed code, so A stores "1" and C stores "5". The code goes into
        ' Item1 only if its tag is "0", otherwise into Item2, overwriting what is there. Keys
        ' other than A to F do nothing.
        Select Case e.KeyValue
            Case Keys.A
                If frm_Main.AktuellerSpielerItem1.tag = "0" Then
                    frm_Main.AktuellerSpielerItem1.tag = "1"
                Else
                    frm_Main.AktuellerSpielerItem2.tag = "1"
                End If
                itemwahlGetroffen()
            Case Keys.B
                If frm_Main.AktuellerSpielerItem1.tag = "0" Then
                    frm_Main.AktuellerSpielerItem1.tag = "2"
                Else
                    frm_Main.AktuellerSpielerItem2.tag = "2"
                End If
                itemwahlGetroffen()
            Case Keys.C
                If frm_Main.AktuellerSpielerItem1.tag = "0" Then
                    frm_Main.AktuellerSpielerItem1.tag = "5"
                Else
                    frm_Main.AktuellerSpielerItem2.tag = "5"
                End If
                itemwahlGetroffen()
            Case Keys.D
                If frm_Main.AktuellerSpielerItem1.tag = "0" Then
                    frm_Main.AktuellerSpielerItem1.tag = "4"
                Else
                    frm_Main.AktuellerSpielerItem2.tag = "4"
                End If
                itemwahlGetroffen()
            Case Keys.E
                If frm_Main.AktuellerSpielerItem1.tag = "0" Then
                    frm_Main.AktuellerSpielerItem1.tag = "7"
                Else
                    frm_Main.AktuellerSpielerItem2.tag = "7"
                End If
                itemwahlGetroffen()
            Case Keys.F
                If frm_Main.AktuellerSpielerItem1.tag = "0" Then
                    frm_Main.AktuellerSpielerItem1.tag = "3"
                Else
                    frm_Main.AktuellerSpielerItem2.tag = "3"
                End If
                itemwahlGetroffen()
        End Select
    End Sub

    ''' <summary>
    ''' Refreshing all four players makes the new tag visible before Close fires FormClosing.
    ''' </summary>
    Private Sub itemwahlGetroffen()
        'nach Itemwahl wieder die beiden Symbole ändern (entweder von itemwahl oder jokerfeld, jenachdem wo Itemwahlfenster herkam
        ItemanzeigeP1()
        ItemanzeigeP2()
        ItemanzeigeP3()
        ItemanzeigeP4()
        Me.Close()
    End Sub

    Private Sub frm_Itemwahl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub


    Private Sub GroupBox1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub
End Class
