<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Ende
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
        Me.components = New System.ComponentModel.Container()
        Me.EndBox = New System.Windows.Forms.GroupBox()
        Me.Spielzeit = New System.Windows.Forms.Label()
        Me.Hinweistext = New System.Windows.Forms.Label()
        Me.Text2 = New System.Windows.Forms.Label()
        Me.Gesamt = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Player4 = New System.Windows.Forms.GroupBox()
        Me.P4Z = New System.Windows.Forms.Label()
        Me.P4S = New System.Windows.Forms.Label()
        Me.P4B = New System.Windows.Forms.Label()
        Me.P4P = New System.Windows.Forms.Label()
        Me.PN4 = New System.Windows.Forms.Label()
        Me.Player3 = New System.Windows.Forms.GroupBox()
        Me.P3Z = New System.Windows.Forms.Label()
        Me.P3S = New System.Windows.Forms.Label()
        Me.P3B = New System.Windows.Forms.Label()
        Me.P3P = New System.Windows.Forms.Label()
        Me.PN3 = New System.Windows.Forms.Label()
        Me.Player2 = New System.Windows.Forms.GroupBox()
        Me.P2Z = New System.Windows.Forms.Label()
        Me.P2S = New System.Windows.Forms.Label()
        Me.P2B = New System.Windows.Forms.Label()
        Me.P2P = New System.Windows.Forms.Label()
        Me.PN2 = New System.Windows.Forms.Label()
        Me.Player1 = New System.Windows.Forms.GroupBox()
        Me.P1Z = New System.Windows.Forms.Label()
        Me.P1S = New System.Windows.Forms.Label()
        Me.P1B = New System.Windows.Forms.Label()
        Me.P1P = New System.Windows.Forms.Label()
        Me.PN1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Bestrafung = New System.Windows.Forms.Timer(Me.components)
        Me.Einblenden = New System.Windows.Forms.Timer(Me.components)
        Me.EndBox.SuspendLayout()
        Me.Gesamt.SuspendLayout()
        Me.Player4.SuspendLayout()
        Me.Player3.SuspendLayout()
        Me.Player2.SuspendLayout()
        Me.Player1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'EndBox
        '
        Me.EndBox.Controls.Add(Me.Label6)
        Me.EndBox.Controls.Add(Me.Label5)
        Me.EndBox.Controls.Add(Me.Spielzeit)
        Me.EndBox.Controls.Add(Me.Hinweistext)
        Me.EndBox.Controls.Add(Me.Text2)
        Me.EndBox.Controls.Add(Me.Gesamt)
        Me.EndBox.Controls.Add(Me.PictureBox1)
        Me.EndBox.Location = New System.Drawing.Point(19, 12)
        Me.EndBox.Name = "EndBox"
        Me.EndBox.Size = New System.Drawing.Size(913, 589)
        Me.EndBox.TabIndex = 0
        Me.EndBox.TabStop = False
        '
        'Spielzeit
        '
        Me.Spielzeit.BackColor = System.Drawing.Color.Black
        Me.Spielzeit.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Spielzeit.ForeColor = System.Drawing.Color.White
        Me.Spielzeit.Location = New System.Drawing.Point(33, 480)
        Me.Spielzeit.Name = "Spielzeit"
        Me.Spielzeit.Size = New System.Drawing.Size(863, 40)
        Me.Spielzeit.TabIndex = 13
        Me.Spielzeit.Text = "(beenden mit Esc)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Spielzeit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Hinweistext
        '
        Me.Hinweistext.BackColor = System.Drawing.Color.Black
        Me.Hinweistext.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hinweistext.ForeColor = System.Drawing.Color.White
        Me.Hinweistext.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Hinweistext.Location = New System.Drawing.Point(31, 48)
        Me.Hinweistext.Name = "Hinweistext"
        Me.Hinweistext.Size = New System.Drawing.Size(646, 63)
        Me.Hinweistext.TabIndex = 9
        Me.Hinweistext.Text = "Spieler 1 beginnt!"
        Me.Hinweistext.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Text2
        '
        Me.Text2.BackColor = System.Drawing.Color.Black
        Me.Text2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2.ForeColor = System.Drawing.Color.White
        Me.Text2.Location = New System.Drawing.Point(92, 536)
        Me.Text2.Name = "Text2"
        Me.Text2.Size = New System.Drawing.Size(754, 40)
        Me.Text2.TabIndex = 11
        Me.Text2.Text = "(beenden mit Esc)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Text2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Gesamt
        '
        Me.Gesamt.Controls.Add(Me.Player4)
        Me.Gesamt.Controls.Add(Me.Player3)
        Me.Gesamt.Controls.Add(Me.Player2)
        Me.Gesamt.Controls.Add(Me.Player1)
        Me.Gesamt.Controls.Add(Me.Label4)
        Me.Gesamt.Controls.Add(Me.Label3)
        Me.Gesamt.Controls.Add(Me.Label1)
        Me.Gesamt.Controls.Add(Me.Label2)
        Me.Gesamt.Location = New System.Drawing.Point(27, 131)
        Me.Gesamt.Name = "Gesamt"
        Me.Gesamt.Size = New System.Drawing.Size(858, 327)
        Me.Gesamt.TabIndex = 10
        Me.Gesamt.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Black
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(6, 563)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(153, 13)
        Me.Label6.TabIndex = 31
        Me.Label6.Text = "kontakt@trinkspiel.example"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Black
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(6, 550)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(155, 13)
        Me.Label5.TabIndex = 30
        Me.Label5.Text = "http://trinkspiel.example/"
        '
        'Player4
        '
        Me.Player4.Controls.Add(Me.P4Z)
        Me.Player4.Controls.Add(Me.P4S)
        Me.Player4.Controls.Add(Me.P4B)
        Me.Player4.Controls.Add(Me.P4P)
        Me.Player4.Controls.Add(Me.PN4)
        Me.Player4.Location = New System.Drawing.Point(716, 19)
        Me.Player4.Name = "Player4"
        Me.Player4.Size = New System.Drawing.Size(127, 293)
        Me.Player4.TabIndex = 29
        Me.Player4.TabStop = False
        '
        'P4Z
        '
        Me.P4Z.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P4Z.ForeColor = System.Drawing.Color.White
        Me.P4Z.Location = New System.Drawing.Point(6, 198)
        Me.P4Z.Name = "P4Z"
        Me.P4Z.Size = New System.Drawing.Size(116, 44)
        Me.P4Z.TabIndex = 27
        Me.P4Z.Text = "0"
        Me.P4Z.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P4S
        '
        Me.P4S.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P4S.ForeColor = System.Drawing.Color.White
        Me.P4S.Location = New System.Drawing.Point(6, 154)
        Me.P4S.Name = "P4S"
        Me.P4S.Size = New System.Drawing.Size(116, 44)
        Me.P4S.TabIndex = 26
        Me.P4S.Text = "0"
        Me.P4S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P4B
        '
        Me.P4B.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P4B.ForeColor = System.Drawing.Color.White
        Me.P4B.Location = New System.Drawing.Point(5, 110)
        Me.P4B.Name = "P4B"
        Me.P4B.Size = New System.Drawing.Size(116, 44)
        Me.P4B.TabIndex = 25
        Me.P4B.Text = "0"
        Me.P4B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P4P
        '
        Me.P4P.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P4P.ForeColor = System.Drawing.Color.White
        Me.P4P.Location = New System.Drawing.Point(5, 66)
        Me.P4P.Name = "P4P"
        Me.P4P.Size = New System.Drawing.Size(116, 44)
        Me.P4P.TabIndex = 24
        Me.P4P.Text = "0"
        Me.P4P.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PN4
        '
        Me.PN4.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PN4.ForeColor = System.Drawing.Color.White
        Me.PN4.Location = New System.Drawing.Point(6, 16)
        Me.PN4.Name = "PN4"
        Me.PN4.Size = New System.Drawing.Size(116, 44)
        Me.PN4.TabIndex = 23
        Me.PN4.Text = "Punkte:"
        Me.PN4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Player3
        '
        Me.Player3.Controls.Add(Me.P3Z)
        Me.Player3.Controls.Add(Me.P3S)
        Me.Player3.Controls.Add(Me.P3B)
        Me.Player3.Controls.Add(Me.P3P)
        Me.Player3.Controls.Add(Me.PN3)
        Me.Player3.Location = New System.Drawing.Point(573, 19)
        Me.Player3.Name = "Player3"
        Me.Player3.Size = New System.Drawing.Size(127, 293)
        Me.Player3.TabIndex = 28
        Me.Player3.TabStop = False
        '
        'P3Z
        '
        Me.P3Z.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P3Z.ForeColor = System.Drawing.Color.White
        Me.P3Z.Location = New System.Drawing.Point(6, 198)
        Me.P3Z.Name = "P3Z"
        Me.P3Z.Size = New System.Drawing.Size(116, 44)
        Me.P3Z.TabIndex = 27
        Me.P3Z.Text = "0"
        Me.P3Z.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P3S
        '
        Me.P3S.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P3S.ForeColor = System.Drawing.Color.White
        Me.P3S.Location = New System.Drawing.Point(6, 154)
        Me.P3S.Name = "P3S"
        Me.P3S.Size = New System.Drawing.Size(116, 44)
        Me.P3S.TabIndex = 26
        Me.P3S.Text = "0"
        Me.P3S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P3B
        '
        Me.P3B.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P3B.ForeColor = System.Drawing.Color.White
        Me.P3B.Location = New System.Drawing.Point(5, 110)
        Me.P3B.Name = "P3B"
        Me.P3B.Size = New System.Drawing.Size(116, 44)
        Me.P3B.TabIndex = 25
        Me.P3B.Text = "0"
        Me.P3B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P3P
        '
        Me.P3P.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P3P.ForeColor = System.Drawing.Color.White
        Me.P3P.Location = New System.Drawing.Point(5, 66)
        Me.P3P.Name = "P3P"
        Me.P3P.Size = New System.Drawing.Size(116, 44)
        Me.P3P.TabIndex = 24
        Me.P3P.Text = "0"
        Me.P3P.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PN3
        '
        Me.PN3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PN3.ForeColor = System.Drawing.Color.White
        Me.PN3.Location = New System.Drawing.Point(6, 16)
        Me.PN3.Name = "PN3"
        Me.PN3.Size = New System.Drawing.Size(116, 44)
        Me.PN3.TabIndex = 23
        Me.PN3.Text = "Punkte:"
        Me.PN3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Player2
        '
        Me.Player2.Controls.Add(Me.P2Z)
        Me.Player2.Controls.Add(Me.P2S)
        Me.Player2.Controls.Add(Me.P2B)
        Me.Player2.Controls.Add(Me.P2P)
        Me.Player2.Controls.Add(Me.PN2)
        Me.Player2.Location = New System.Drawing.Point(430, 19)
        Me.Player2.Name = "Player2"
        Me.Player2.Size = New System.Drawing.Size(127, 293)
        Me.Player2.TabIndex = 28
        Me.Player2.TabStop = False
        '
        'P2Z
        '
        Me.P2Z.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P2Z.ForeColor = System.Drawing.Color.White
        Me.P2Z.Location = New System.Drawing.Point(6, 198)
        Me.P2Z.Name = "P2Z"
        Me.P2Z.Size = New System.Drawing.Size(116, 44)
        Me.P2Z.TabIndex = 27
        Me.P2Z.Text = "0"
        Me.P2Z.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P2S
        '
        Me.P2S.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P2S.ForeColor = System.Drawing.Color.White
        Me.P2S.Location = New System.Drawing.Point(6, 154)
        Me.P2S.Name = "P2S"
        Me.P2S.Size = New System.Drawing.Size(116, 44)
        Me.P2S.TabIndex = 26
        Me.P2S.Text = "0"
        Me.P2S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P2B
        '
        Me.P2B.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P2B.ForeColor = System.Drawing.Color.White
        Me.P2B.Location = New System.Drawing.Point(5, 110)
        Me.P2B.Name = "P2B"
        Me.P2B.Size = New System.Drawing.Size(116, 44)
        Me.P2B.TabIndex = 25
        Me.P2B.Text = "0"
        Me.P2B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P2P
        '
        Me.P2P.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P2P.ForeColor = System.Drawing.Color.White
        Me.P2P.Location = New System.Drawing.Point(5, 66)
        Me.P2P.Name = "P2P"
        Me.P2P.Size = New System.Drawing.Size(116, 44)
        Me.P2P.TabIndex = 24
        Me.P2P.Text = "0"
        Me.P2P.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PN2
        '
        Me.PN2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PN2.ForeColor = System.Drawing.Color.White
        Me.PN2.Location = New System.Drawing.Point(6, 16)
        Me.PN2.Name = "PN2"
        Me.PN2.Size = New System.Drawing.Size(116, 44)
        Me.PN2.TabIndex = 23
        Me.PN2.Text = "Punkte:"
        Me.PN2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Player1
        '
        Me.Player1.Controls.Add(Me.P1Z)
        Me.Player1.Controls.Add(Me.P1S)
        Me.Player1.Controls.Add(Me.P1B)
        Me.Player1.Controls.Add(Me.P1P)
        Me.Player1.Controls.Add(Me.PN1)
        Me.Player1.Location = New System.Drawing.Point(285, 19)
        Me.Player1.Name = "Player1"
        Me.Player1.Size = New System.Drawing.Size(127, 293)
        Me.Player1.TabIndex = 22
        Me.Player1.TabStop = False
        '
        'P1Z
        '
        Me.P1Z.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P1Z.ForeColor = System.Drawing.Color.White
        Me.P1Z.Location = New System.Drawing.Point(6, 198)
        Me.P1Z.Name = "P1Z"
        Me.P1Z.Size = New System.Drawing.Size(116, 44)
        Me.P1Z.TabIndex = 27
        Me.P1Z.Text = "0"
        Me.P1Z.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P1S
        '
        Me.P1S.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P1S.ForeColor = System.Drawing.Color.White
        Me.P1S.Location = New System.Drawing.Point(6, 154)
        Me.P1S.Name = "P1S"
        Me.P1S.Size = New System.Drawing.Size(116, 44)
        Me.P1S.TabIndex = 26
        Me.P1S.Text = "0"
        Me.P1S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P1B
        '
        Me.P1B.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P1B.ForeColor = System.Drawing.Color.White
        Me.P1B.Location = New System.Drawing.Point(5, 110)
        Me.P1B.Name = "P1B"
        Me.P1B.Size = New System.Drawing.Size(116, 44)
        Me.P1B.TabIndex = 25
        Me.P1B.Text = "0"
        Me.P1B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P1P
        '
        Me.P1P.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P1P.ForeColor = System.Drawing.Color.White
        Me.P1P.Location = New System.Drawing.Point(5, 66)
        Me.P1P.Name = "P1P"
        Me.P1P.Size = New System.Drawing.Size(116, 44)
        Me.P1P.TabIndex = 24
        Me.P1P.Text = "0"
        Me.P1P.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PN1
        '
        Me.PN1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PN1.ForeColor = System.Drawing.Color.White
        Me.PN1.Location = New System.Drawing.Point(6, 16)
        Me.PN1.Name = "PN1"
        Me.PN1.Size = New System.Drawing.Size(116, 44)
        Me.PN1.TabIndex = 23
        Me.PN1.Text = "Punkte:"
        Me.PN1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(6, 217)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(273, 44)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "schnellstes Bier:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(6, 173)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(273, 44)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "getrunkene Schnäpse:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(6, 85)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(221, 44)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Punkte:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(6, 129)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(221, 44)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "getrunkene Biere:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.StartZiel
        Me.PictureBox1.Location = New System.Drawing.Point(559, 34)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(348, 91)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 12
        Me.PictureBox1.TabStop = False
        '
        'Einblenden
        '
        Me.Einblenden.Enabled = True
        Me.Einblenden.Interval = 10
        '
        'frm_Ende
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1118, 715)
        Me.Controls.Add(Me.EndBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frm_Ende"
        Me.Text = "frm_Ende"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.EndBox.ResumeLayout(False)
        Me.EndBox.PerformLayout()
        Me.Gesamt.ResumeLayout(False)
        Me.Player4.ResumeLayout(False)
        Me.Player3.ResumeLayout(False)
        Me.Player2.ResumeLayout(False)
        Me.Player1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents EndBox As System.Windows.Forms.GroupBox
    Friend WithEvents Hinweistext As System.Windows.Forms.Label
    Friend WithEvents Text2 As System.Windows.Forms.Label
    Friend WithEvents Gesamt As System.Windows.Forms.GroupBox
    Friend WithEvents Player4 As System.Windows.Forms.GroupBox
    Friend WithEvents P4Z As System.Windows.Forms.Label
    Friend WithEvents P4S As System.Windows.Forms.Label
    Friend WithEvents P4B As System.Windows.Forms.Label
    Friend WithEvents P4P As System.Windows.Forms.Label
    Friend WithEvents PN4 As System.Windows.Forms.Label
    Friend WithEvents Player3 As System.Windows.Forms.GroupBox
    Friend WithEvents P3Z As System.Windows.Forms.Label
    Friend WithEvents P3S As System.Windows.Forms.Label
    Friend WithEvents P3B As System.Windows.Forms.Label
    Friend WithEvents P3P As System.Windows.Forms.Label
    Friend WithEvents PN3 As System.Windows.Forms.Label
    Friend WithEvents Player2 As System.Windows.Forms.GroupBox
    Friend WithEvents P2Z As System.Windows.Forms.Label
    Friend WithEvents P2S As System.Windows.Forms.Label
    Friend WithEvents P2B As System.Windows.Forms.Label
    Friend WithEvents P2P As System.Windows.Forms.Label
    Friend WithEvents PN2 As System.Windows.Forms.Label
    Friend WithEvents Player1 As System.Windows.Forms.GroupBox
    Friend WithEvents P1Z As System.Windows.Forms.Label
    Friend WithEvents P1S As System.Windows.Forms.Label
    Friend WithEvents P1B As System.Windows.Forms.Label
    Friend WithEvents P1P As System.Windows.Forms.Label
    Friend WithEvents PN1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Bestrafung As System.Windows.Forms.Timer
    Friend WithEvents Einblenden As System.Windows.Forms.Timer
    Friend WithEvents Spielzeit As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
