<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ErgebnisNaechster
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Kronenbonus = New System.Windows.Forms.Label
        Me.rundenPunkte = New System.Windows.Forms.Label
        Me.AnzahlBiere = New System.Windows.Forms.Label
        Me.AnzahlSchaps = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.bild = New System.Windows.Forms.PictureBox
        Me.Aktionstext = New System.Windows.Forms.Label
        Me.AnzahlPils = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Bestzeit = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Zeit = New System.Windows.Forms.Label
        Me.Erweitern = New System.Windows.Forms.Timer(Me.components)
        Me.Zeitmessung = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1.SuspendLayout()
        CType(Me.bild, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Black
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Kronenbonus)
        Me.GroupBox1.Controls.Add(Me.rundenPunkte)
        Me.GroupBox1.Controls.Add(Me.AnzahlBiere)
        Me.GroupBox1.Controls.Add(Me.AnzahlSchaps)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.bild)
        Me.GroupBox1.Controls.Add(Me.Aktionstext)
        Me.GroupBox1.Controls.Add(Me.AnzahlPils)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(350, 343)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Black
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(13, 316)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(331, 21)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "(für eine Zeitmessung Leertaste drücken)"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label4.Visible = False
        '
        'Kronenbonus
        '
        Me.Kronenbonus.BackColor = System.Drawing.Color.Black
        Me.Kronenbonus.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Kronenbonus.ForeColor = System.Drawing.Color.White
        Me.Kronenbonus.Location = New System.Drawing.Point(261, 221)
        Me.Kronenbonus.Name = "Kronenbonus"
        Me.Kronenbonus.Size = New System.Drawing.Size(68, 21)
        Me.Kronenbonus.TabIndex = 16
        Me.Kronenbonus.Text = "0"
        Me.Kronenbonus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rundenPunkte
        '
        Me.rundenPunkte.BackColor = System.Drawing.Color.Black
        Me.rundenPunkte.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rundenPunkte.ForeColor = System.Drawing.Color.White
        Me.rundenPunkte.Location = New System.Drawing.Point(261, 200)
        Me.rundenPunkte.Name = "rundenPunkte"
        Me.rundenPunkte.Size = New System.Drawing.Size(68, 21)
        Me.rundenPunkte.TabIndex = 15
        Me.rundenPunkte.Text = "0"
        Me.rundenPunkte.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AnzahlBiere
        '
        Me.AnzahlBiere.BackColor = System.Drawing.Color.Black
        Me.AnzahlBiere.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnzahlBiere.ForeColor = System.Drawing.Color.White
        Me.AnzahlBiere.Location = New System.Drawing.Point(261, 263)
        Me.AnzahlBiere.Name = "AnzahlBiere"
        Me.AnzahlBiere.Size = New System.Drawing.Size(68, 21)
        Me.AnzahlBiere.TabIndex = 14
        Me.AnzahlBiere.Text = "0"
        Me.AnzahlBiere.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AnzahlSchaps
        '
        Me.AnzahlSchaps.BackColor = System.Drawing.Color.Black
        Me.AnzahlSchaps.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnzahlSchaps.ForeColor = System.Drawing.Color.White
        Me.AnzahlSchaps.Location = New System.Drawing.Point(261, 242)
        Me.AnzahlSchaps.Name = "AnzahlSchaps"
        Me.AnzahlSchaps.Size = New System.Drawing.Size(68, 21)
        Me.AnzahlSchaps.TabIndex = 13
        Me.AnzahlSchaps.Text = "0"
        Me.AnzahlSchaps.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Black
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(65, 295)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(235, 21)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "(weiter mit Entertaste)"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Black
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(9, 221)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(235, 21)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Kronenbonus:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Black
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(9, 200)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(235, 21)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Punkte für diese Runde"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(9, 242)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(235, 21)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Getrunkene Schnäpse"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Aktionstext.Location = New System.Drawing.Point(6, 113)
        Me.Aktionstext.Name = "Aktionstext"
        Me.Aktionstext.Size = New System.Drawing.Size(338, 87)
        Me.Aktionstext.TabIndex = 6
        Me.Aktionstext.Text = "Spieler X muss einen Schnaps trinken"
        Me.Aktionstext.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'AnzahlPils
        '
        Me.AnzahlPils.BackColor = System.Drawing.Color.Black
        Me.AnzahlPils.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnzahlPils.ForeColor = System.Drawing.Color.White
        Me.AnzahlPils.Location = New System.Drawing.Point(9, 263)
        Me.AnzahlPils.Name = "AnzahlPils"
        Me.AnzahlPils.Size = New System.Drawing.Size(235, 21)
        Me.AnzahlPils.TabIndex = 5
        Me.AnzahlPils.Text = "Getrunkene Biere"
        Me.AnzahlPils.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Bestzeit)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Zeit)
        Me.GroupBox2.Location = New System.Drawing.Point(361, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(260, 342)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        '
        'Bestzeit
        '
        Me.Bestzeit.BackColor = System.Drawing.Color.Black
        Me.Bestzeit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bestzeit.ForeColor = System.Drawing.Color.White
        Me.Bestzeit.Location = New System.Drawing.Point(6, 113)
        Me.Bestzeit.Name = "Bestzeit"
        Me.Bestzeit.Size = New System.Drawing.Size(248, 21)
        Me.Bestzeit.TabIndex = 19
        Me.Bestzeit.Text = "Bestzeit:"
        Me.Bestzeit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Black
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(6, 316)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(248, 21)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "Leertaste = Start/Stop"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Zeit
        '
        Me.Zeit.AutoSize = True
        Me.Zeit.Font = New System.Drawing.Font("OCR A Extended", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zeit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Zeit.Location = New System.Drawing.Point(40, 36)
        Me.Zeit.Name = "Zeit"
        Me.Zeit.Size = New System.Drawing.Size(188, 66)
        Me.Zeit.TabIndex = 0
        Me.Zeit.Text = "0.00"
        '
        'Erweitern
        '
        Me.Erweitern.Interval = 10
        '
        'Zeitmessung
        '
        Me.Zeitmessung.Interval = 10
        '
        'ErgebnisNaechster
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(359, 348)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "ErgebnisNaechster"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ErgebnisNaechster"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.bild, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents AnzahlPils As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents bild As System.Windows.Forms.PictureBox
    Friend WithEvents Aktionstext As System.Windows.Forms.Label
    Friend WithEvents rundenPunkte As System.Windows.Forms.Label
    Friend WithEvents AnzahlBiere As System.Windows.Forms.Label
    Friend WithEvents AnzahlSchaps As System.Windows.Forms.Label
    Friend WithEvents Kronenbonus As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Erweitern As System.Windows.Forms.Timer
    Friend WithEvents Zeit As System.Windows.Forms.Label
    Friend WithEvents Zeitmessung As System.Windows.Forms.Timer
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Bestzeit As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
