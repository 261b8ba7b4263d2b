<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Itemwahl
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

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Auswahl = New System.Windows.Forms.GroupBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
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
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.GroupBox1.Location = New System.Drawing.Point(3, 1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(350, 418)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        '
        'Auswahl
        '
        Me.Auswahl.Controls.Add(Me.PictureBox6)
        Me.Auswahl.Controls.Add(Me.Label3)
        Me.Auswahl.Controls.Add(Me.Label4)
        Me.Auswahl.Controls.Add(Me.PictureBox5)
        Me.Auswahl.Controls.Add(Me.PictureBox4)
        Me.Auswahl.Controls.Add(Me.PictureBox3)
        Me.Auswahl.Controls.Add(Me.PictureBox2)
        Me.Auswahl.Controls.Add(Me.PictureBox1)
        Me.Auswahl.Controls.Add(Me.Label2)
        Me.Auswahl.Controls.Add(Me.Label1)
        Me.Auswahl.Controls.Add(Me.t1)
        Me.Auswahl.Controls.Add(Me.t3)
        Me.Auswahl.Controls.Add(Me.t2)
        Me.Auswahl.Controls.Add(Me.t4)
        Me.Auswahl.Controls.Add(Me.Spieler1)
        Me.Auswahl.Controls.Add(Me.Spieler2)
        Me.Auswahl.Controls.Add(Me.Spieler4)
        Me.Auswahl.Controls.Add(Me.Spieler3)
        Me.Auswahl.Location = New System.Drawing.Point(14, 177)
        Me.Auswahl.Name = "Auswahl"
        Me.Auswahl.Size = New System.Drawing.Size(327, 214)
        Me.Auswahl.TabIndex = 17
        Me.Auswahl.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources._2Bier
        Me.PictureBox6.Location = New System.Drawing.Point(158, 177)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(29, 28)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 26
        Me.PictureBox6.TabStop = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Black
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(253, 177)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(68, 21)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "F"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Black
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(35, 177)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(206, 21)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "Runde"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.schild
        Me.PictureBox5.Location = New System.Drawing.Point(158, 146)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(29, 28)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 23
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.dieb
        Me.PictureBox4.Location = New System.Drawing.Point(158, 113)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(29, 28)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 22
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.schnaps
        Me.PictureBox3.Location = New System.Drawing.Point(158, 79)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(29, 28)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 21
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources._1bier
        Me.PictureBox2.Location = New System.Drawing.Point(158, 45)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(29, 28)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 20
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.WC
        Me.PictureBox1.Location = New System.Drawing.Point(158, 11)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(29, 28)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 19
        Me.PictureBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Black
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(253, 146)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 21)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "E"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(35, 146)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(206, 21)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Schild"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        't1
        '
        Me.t1.BackColor = System.Drawing.Color.Black
        Me.t1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t1.ForeColor = System.Drawing.Color.White
        Me.t1.Location = New System.Drawing.Point(253, 16)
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
        Me.t3.Location = New System.Drawing.Point(253, 81)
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
        Me.t2.Location = New System.Drawing.Point(253, 48)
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
        Me.t4.Location = New System.Drawing.Point(253, 114)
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
        Me.Spieler1.Size = New System.Drawing.Size(43, 21)
        Me.Spieler1.TabIndex = 9
        Me.Spieler1.Text = "WC"
        Me.Spieler1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Spieler2
        '
        Me.Spieler2.BackColor = System.Drawing.Color.Black
        Me.Spieler2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Spieler2.ForeColor = System.Drawing.Color.White
        Me.Spieler2.Location = New System.Drawing.Point(35, 48)
        Me.Spieler2.Name = "Spieler2"
        Me.Spieler2.Size = New System.Drawing.Size(206, 21)
        Me.Spieler2.TabIndex = 5
        Me.Spieler2.Text = "Bier"
        Me.Spieler2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Spieler4
        '
        Me.Spieler4.BackColor = System.Drawing.Color.Black
        Me.Spieler4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Spieler4.ForeColor = System.Drawing.Color.White
        Me.Spieler4.Location = New System.Drawing.Point(35, 81)
        Me.Spieler4.Name = "Spieler4"
        Me.Spieler4.Size = New System.Drawing.Size(206, 21)
        Me.Spieler4.TabIndex = 10
        Me.Spieler4.Text = "Schnaps"
        Me.Spieler4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Spieler3
        '
        Me.Spieler3.BackColor = System.Drawing.Color.Black
        Me.Spieler3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Spieler3.ForeColor = System.Drawing.Color.White
        Me.Spieler3.Location = New System.Drawing.Point(35, 114)
        Me.Spieler3.Name = "Spieler3"
        Me.Spieler3.Size = New System.Drawing.Size(206, 21)
        Me.Spieler3.TabIndex = 8
        Me.Spieler3.Text = "Dieb"
        Me.Spieler3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Aktionstext2
        '
        Me.Aktionstext2.BackColor = System.Drawing.Color.Black
        Me.Aktionstext2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aktionstext2.ForeColor = System.Drawing.Color.White
        Me.Aktionstext2.Location = New System.Drawing.Point(6, 394)
        Me.Aktionstext2.Name = "Aktionstext2"
        Me.Aktionstext2.Size = New System.Drawing.Size(341, 21)
        Me.Aktionstext2.TabIndex = 12
        Me.Aktionstext2.Text = "(drücke den entsprechenden Buchstaben)"
        Me.Aktionstext2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'bild
        '
        Me.bild.Image = My.Resources.Resources.jokerschwarz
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
        Me.Aktionstext.Text = "In welches Item soll sich der Joker verwandeln?"
        Me.Aktionstext.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frm_Itemwahl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(358, 420)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frm_Itemwahl"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Itemwahl"
        Me.GroupBox1.ResumeLayout(False)
        Me.Auswahl.ResumeLayout(False)
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bild, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Auswahl As System.Windows.Forms.GroupBox
    Friend WithEvents t1 As System.Windows.Forms.Label
    Friend WithEvents t3 As System.Windows.Forms.Label
    Friend WithEvents t2 As System.Windows.Forms.Label
    Friend WithEvents t4 As System.Windows.Forms.Label
    Friend WithEvents Spieler1 As System.Windows.Forms.Label
    Friend WithEvents Spieler2 As System.Windows.Forms.Label
    Friend WithEvents Spieler4 As System.Windows.Forms.Label
    Friend WithEvents Spieler3 As System.Windows.Forms.Label
    Friend WithEvents Aktionstext2 As System.Windows.Forms.Label
    Friend WithEvents bild As System.Windows.Forms.PictureBox
    Friend WithEvents Aktionstext As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
End Class
