<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Trinkauswahl
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweix: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Auswahl = New System.Windows.Forms.GroupBox
        Me.t1 = New System.Windows.Forms.Label
        Me.t3 = New System.Windows.Forms.Label
        Me.t2 = New System.Windows.Forms.Label
        Me.t4 = New System.Windows.Forms.Label
        Me.Spieler1 = New System.Windows.Forms.Label
        Me.Spieler2 = New System.Windows.Forms.Label
        Me.Spieler4 = New System.Windows.Forms.Label
        Me.Spieler3 = New System.Windows.Forms.Label
        Me.Aktionstext2 = New System.Windows.Forms.Label
        Me.bild = New System.Windows.Forms.PictureBox
        Me.Aktionstext = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.Auswahl.SuspendLayout()
        CType(Me.bild, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Black
        Me.GroupBox1.Controls.Add(Me.Auswahl)
        Me.GroupBox1.Controls.Add(Me.Aktionstext2)
        Me.GroupBox1.Controls.Add(Me.bild)
        Me.GroupBox1.Controls.Add(Me.Aktionstext)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(350, 343)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        '
        'Auswahl
        '
        Me.Auswahl.Controls.Add(Me.t1)
        Me.Auswahl.Controls.Add(Me.t3)
        Me.Auswahl.Controls.Add(Me.t2)
        Me.Auswahl.Controls.Add(Me.t4)
        Me.Auswahl.Controls.Add(Me.Spieler1)
        Me.Auswahl.Controls.Add(Me.Spieler2)
        Me.Auswahl.Controls.Add(Me.Spieler4)
        Me.Auswahl.Controls.Add(Me.Spieler3)
        Me.Auswahl.Location = New System.Drawing.Point(14, 195)
        Me.Auswahl.Name = "Auswahl"
        Me.Auswahl.Size = New System.Drawing.Size(327, 110)
        Me.Auswahl.TabIndex = 17
        Me.Auswahl.TabStop = False
        '
        't1
        '
        Me.t1.BackColor = System.Drawing.Color.Black
        Me.t1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t1.ForeColor = System.Drawing.Color.White
        Me.t1.Location = New System.Drawing.Point(217, 16)
        Me.t1.Name = "t1"
        Me.t1.Size = New System.Drawing.Size(68, 21)
        Me.t1.TabIndex = 16
        Me.t1.Text = "A"
        Me.t1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        't3
        '
        Me.t3.BackColor = System.Drawing.Color.Black
        Me.t3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t3.ForeColor = System.Drawing.Color.White
        Me.t3.Location = New System.Drawing.Point(217, 58)
        Me.t3.Name = "t3"
        Me.t3.Size = New System.Drawing.Size(68, 21)
        Me.t3.TabIndex = 14
        Me.t3.Text = "C"
        Me.t3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        't2
        '
        Me.t2.BackColor = System.Drawing.Color.Black
        Me.t2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t2.ForeColor = System.Drawing.Color.White
        Me.t2.Location = New System.Drawing.Point(217, 37)
        Me.t2.Name = "t2"
        Me.t2.Size = New System.Drawing.Size(68, 21)
        Me.t2.TabIndex = 15
        Me.t2.Text = "B"
        Me.t2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        't4
        '
        Me.t4.BackColor = System.Drawing.Color.Black
        Me.t4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t4.ForeColor = System.Drawing.Color.White
        Me.t4.Location = New System.Drawing.Point(217, 79)
        Me.t4.Name = "t4"
        Me.t4.Size = New System.Drawing.Size(68, 21)
        Me.t4.TabIndex = 13
        Me.t4.Text = "D"
        Me.t4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Spieler1
        '
        Me.Spieler1.BackColor = System.Drawing.Color.Black
        Me.Spieler1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Spieler1.ForeColor = System.Drawing.Color.White
        Me.Spieler1.Location = New System.Drawing.Point(35, 16)
        Me.Spieler1.Name = "Spieler1"
        Me.Spieler1.Size = New System.Drawing.Size(206, 21)
        Me.Spieler1.TabIndex = 9
        Me.Spieler1.Text = "Punkte für diese Runde"
        Me.Spieler1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Spieler2
        '
        Me.Spieler2.BackColor = System.Drawing.Color.Black
        Me.Spieler2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Spieler2.ForeColor = System.Drawing.Color.White
        Me.Spieler2.Location = New System.Drawing.Point(35, 37)
        Me.Spieler2.Name = "Spieler2"
        Me.Spieler2.Size = New System.Drawing.Size(206, 21)
        Me.Spieler2.TabIndex = 5
        Me.Spieler2.Text = "Getrunkene Biere"
        Me.Spieler2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Spieler4
        '
        Me.Spieler4.BackColor = System.Drawing.Color.Black
        Me.Spieler4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Spieler4.ForeColor = System.Drawing.Color.White
        Me.Spieler4.Location = New System.Drawing.Point(35, 79)
        Me.Spieler4.Name = "Spieler4"
        Me.Spieler4.Size = New System.Drawing.Size(206, 21)
        Me.Spieler4.TabIndex = 10
        Me.Spieler4.Text = "(weiter mit beliebiger Taste)"
        Me.Spieler4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Spieler3
        '
        Me.Spieler3.BackColor = System.Drawing.Color.Black
        Me.Spieler3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Spieler3.ForeColor = System.Drawing.Color.White
        Me.Spieler3.Location = New System.Drawing.Point(35, 58)
        Me.Spieler3.Name = "Spieler3"
        Me.Spieler3.Size = New System.Drawing.Size(206, 21)
        Me.Spieler3.TabIndex = 8
        Me.Spieler3.Text = "Getrunkene Schnäpse"
        Me.Spieler3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Aktionstext2
        '
        Me.Aktionstext2.BackColor = System.Drawing.Color.Black
        Me.Aktionstext2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aktionstext2.ForeColor = System.Drawing.Color.White
        Me.Aktionstext2.Location = New System.Drawing.Point(6, 308)
        Me.Aktionstext2.Name = "Aktionstext2"
        Me.Aktionstext2.Size = New System.Drawing.Size(341, 21)
        Me.Aktionstext2.TabIndex = 12
        Me.Aktionstext2.Text = "(drücke den entsprechenden Buchstaben)"
        Me.Aktionstext2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'bild
        '
        Me.bild.Location = New System.Drawing.Point(129, 22)
        Me.bild.Name = "bild"
        Me.bild.Size = New System.Drawing.Size(97, 88)
        Me.bild.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bild.TabIndex = 7
        Me.bild.TabStop = False
        '
        'Aktionstext
        '
        Me.Aktionstext.BackColor = System.Drawing.Color.Black
        Me.Aktionstext.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aktionstext.ForeColor = System.Drawing.Color.White
        Me.Aktionstext.Location = New System.Drawing.Point(9, 113)
        Me.Aktionstext.Name = "Aktionstext"
        Me.Aktionstext.Size = New System.Drawing.Size(338, 112)
        Me.Aktionstext.TabIndex = 6
        Me.Aktionstext.Text = "Spieler X muss einen Schnaps trinken"
        Me.Aktionstext.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frm_Trinkauswahl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(356, 349)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frm_Trinkauswahl"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm_Trinkauswahl"
        Me.GroupBox1.ResumeLayout(False)
        Me.Auswahl.ResumeLayout(False)
        CType(Me.bild, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents t1 As System.Windows.Forms.Label
    Friend WithEvents t2 As System.Windows.Forms.Label
    Friend WithEvents t3 As System.Windows.Forms.Label
    Friend WithEvents t4 As System.Windows.Forms.Label
    Friend WithEvents Aktionstext2 As System.Windows.Forms.Label
    Friend WithEvents Spieler4 As System.Windows.Forms.Label
    Friend WithEvents Spieler1 As System.Windows.Forms.Label
    Friend WithEvents Spieler3 As System.Windows.Forms.Label
    Friend WithEvents bild As System.Windows.Forms.PictureBox
    Friend WithEvents Aktionstext As System.Windows.Forms.Label
    Friend WithEvents Spieler2 As System.Windows.Forms.Label
    Friend WithEvents Auswahl As System.Windows.Forms.GroupBox
End Class
