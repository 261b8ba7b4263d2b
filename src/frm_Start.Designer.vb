<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Start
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
        Me.components = New System.ComponentModel.Container()
        Me.OptBox = New System.Windows.Forms.GroupBox()
        Me.HilfeHinweis = New System.Windows.Forms.Label()
        Me.B3 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Player3Item1 = New System.Windows.Forms.PictureBox()
        Me.Spielername3 = New System.Windows.Forms.TextBox()
        Me.Itemwahl3 = New System.Windows.Forms.ComboBox()
        Me.Infotext3 = New System.Windows.Forms.Label()
        Me.SpielerAnzahlAuswahl = New System.Windows.Forms.ComboBox()
        Me.B2 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Spielername2 = New System.Windows.Forms.TextBox()
        Me.Player2Item1 = New System.Windows.Forms.PictureBox()
        Me.Infotext2 = New System.Windows.Forms.Label()
        Me.Itemwahl2 = New System.Windows.Forms.ComboBox()
        Me.B1 = New System.Windows.Forms.GroupBox()
        Me.Spielername1 = New System.Windows.Forms.TextBox()
        Me.Player1Name = New System.Windows.Forms.Label()
        Me.Player1Item1 = New System.Windows.Forms.PictureBox()
        Me.Infotext1 = New System.Windows.Forms.Label()
        Me.Itemwahl1 = New System.Windows.Forms.ComboBox()
        Me.Optionen = New System.Windows.Forms.GroupBox()
        Me.Infotext6 = New System.Windows.Forms.Label()
        Me.Infotext5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Schwierigkeit = New System.Windows.Forms.ComboBox()
        Me.Dauer = New System.Windows.Forms.ComboBox()
        Me.Start = New System.Windows.Forms.PictureBox()
        Me.B4 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Itemwahl4 = New System.Windows.Forms.ComboBox()
        Me.Infotext4 = New System.Windows.Forms.Label()
        Me.Player4Item1 = New System.Windows.Forms.PictureBox()
        Me.Spielername4 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Kontrolle = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.OptBox.SuspendLayout()
        Me.B3.SuspendLayout()
        CType(Me.Player3Item1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.B2.SuspendLayout()
        CType(Me.Player2Item1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.B1.SuspendLayout()
        CType(Me.Player1Item1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Optionen.SuspendLayout()
        CType(Me.Start, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.B4.SuspendLayout()
        CType(Me.Player4Item1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OptBox
        '
        Me.OptBox.Controls.Add(Me.Label8)
        Me.OptBox.Controls.Add(Me.Label5)
        Me.OptBox.Controls.Add(Me.HilfeHinweis)
        Me.OptBox.Controls.Add(Me.B3)
        Me.OptBox.Controls.Add(Me.SpielerAnzahlAuswahl)
        Me.OptBox.Controls.Add(Me.B2)
        Me.OptBox.Controls.Add(Me.B1)
        Me.OptBox.Controls.Add(Me.Optionen)
        Me.OptBox.Controls.Add(Me.Start)
        Me.OptBox.Controls.Add(Me.B4)
        Me.OptBox.Controls.Add(Me.Label1)
        Me.OptBox.Location = New System.Drawing.Point(31, 24)
        Me.OptBox.Name = "OptBox"
        Me.OptBox.Size = New System.Drawing.Size(875, 676)
        Me.OptBox.TabIndex = 0
        Me.OptBox.TabStop = False
        Me.OptBox.Visible = False
        '
        'HilfeHinweis
        '
        Me.HilfeHinweis.AutoSize = True
        Me.HilfeHinweis.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HilfeHinweis.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.HilfeHinweis.Location = New System.Drawing.Point(18, 649)
        Me.HilfeHinweis.Name = "HilfeHinweis"
        Me.HilfeHinweis.Size = New System.Drawing.Size(130, 15)
        Me.HilfeHinweis.TabIndex = 35
        Me.HilfeHinweis.Text = "Clicke hier für Hilfe"
        '
        'B3
        '
        Me.B3.Controls.Add(Me.Label3)
        Me.B3.Controls.Add(Me.Player3Item1)
        Me.B3.Controls.Add(Me.Spielername3)
        Me.B3.Controls.Add(Me.Itemwahl3)
        Me.B3.Controls.Add(Me.Infotext3)
        Me.B3.Location = New System.Drawing.Point(19, 308)
        Me.B3.Name = "B3"
        Me.B3.Size = New System.Drawing.Size(841, 79)
        Me.B3.TabIndex = 33
        Me.B3.TabStop = False
        Me.B3.Visible = False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(16, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(129, 44)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "Name:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Player3Item1
        '
        Me.Player3Item1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Player3Item1.Location = New System.Drawing.Point(499, 19)
        Me.Player3Item1.Name = "Player3Item1"
        Me.Player3Item1.Size = New System.Drawing.Size(48, 47)
        Me.Player3Item1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Player3Item1.TabIndex = 20
        Me.Player3Item1.TabStop = False
        Me.Player3Item1.Tag = "0"
        '
        'Spielername3
        '
        Me.Spielername3.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold)
        Me.Spielername3.Location = New System.Drawing.Point(151, 19)
        Me.Spielername3.MaxLength = 7
        Me.Spielername3.Name = "Spielername3"
        Me.Spielername3.Size = New System.Drawing.Size(146, 47)
        Me.Spielername3.TabIndex = 9
        '
        'Itemwahl3
        '
        Me.Itemwahl3.Enabled = False
        Me.Itemwahl3.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold)
        Me.Itemwahl3.FormattingEnabled = True
        Me.Itemwahl3.Items.AddRange(New Object() {"WC", "Bier", "Schnaps", "Diebstahl", "Schild"})
        Me.Itemwahl3.Location = New System.Drawing.Point(309, 19)
        Me.Itemwahl3.Name = "Itemwahl3"
        Me.Itemwahl3.Size = New System.Drawing.Size(184, 47)
        Me.Itemwahl3.TabIndex = 22
        Me.Itemwahl3.Text = "Startitem wählen"
        '
        'Infotext3
        '
        Me.Infotext3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Infotext3.ForeColor = System.Drawing.Color.White
        Me.Infotext3.Location = New System.Drawing.Point(556, 22)
        Me.Infotext3.Name = "Infotext3"
        Me.Infotext3.Size = New System.Drawing.Size(272, 44)
        Me.Infotext3.TabIndex = 21
        '
        'SpielerAnzahlAuswahl
        '
        Me.SpielerAnzahlAuswahl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SpielerAnzahlAuswahl.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold)
        Me.SpielerAnzahlAuswahl.FormattingEnabled = True
        Me.SpielerAnzahlAuswahl.ItemHeight = 39
        Me.SpielerAnzahlAuswahl.Items.AddRange(New Object() {"2 Spieler", "3 Spieler", "4 Spieler"})
        Me.SpielerAnzahlAuswahl.Location = New System.Drawing.Point(23, 33)
        Me.SpielerAnzahlAuswahl.Name = "SpielerAnzahlAuswahl"
        Me.SpielerAnzahlAuswahl.Size = New System.Drawing.Size(546, 47)
        Me.SpielerAnzahlAuswahl.TabIndex = 29
        Me.SpielerAnzahlAuswahl.Text = "Bitte Spieleranzahl auswählen..."
        Me.SpielerAnzahlAuswahl.Visible = False
        '
        'B2
        '
        Me.B2.Controls.Add(Me.Label2)
        Me.B2.Controls.Add(Me.Spielername2)
        Me.B2.Controls.Add(Me.Player2Item1)
        Me.B2.Controls.Add(Me.Infotext2)
        Me.B2.Controls.Add(Me.Itemwahl2)
        Me.B2.Location = New System.Drawing.Point(21, 206)
        Me.B2.Name = "B2"
        Me.B2.Size = New System.Drawing.Size(839, 79)
        Me.B2.TabIndex = 32
        Me.B2.TabStop = False
        Me.B2.Visible = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(14, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(129, 44)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "Name:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Spielername2
        '
        Me.Spielername2.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold)
        Me.Spielername2.Location = New System.Drawing.Point(149, 19)
        Me.Spielername2.MaxLength = 7
        Me.Spielername2.Name = "Spielername2"
        Me.Spielername2.Size = New System.Drawing.Size(146, 47)
        Me.Spielername2.TabIndex = 8
        '
        'Player2Item1
        '
        Me.Player2Item1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Player2Item1.Location = New System.Drawing.Point(497, 19)
        Me.Player2Item1.Name = "Player2Item1"
        Me.Player2Item1.Size = New System.Drawing.Size(48, 47)
        Me.Player2Item1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Player2Item1.TabIndex = 17
        Me.Player2Item1.TabStop = False
        Me.Player2Item1.Tag = "0"
        '
        'Infotext2
        '
        Me.Infotext2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Infotext2.ForeColor = System.Drawing.Color.White
        Me.Infotext2.Location = New System.Drawing.Point(554, 22)
        Me.Infotext2.Name = "Infotext2"
        Me.Infotext2.Size = New System.Drawing.Size(272, 44)
        Me.Infotext2.TabIndex = 18
        '
        'Itemwahl2
        '
        Me.Itemwahl2.Enabled = False
        Me.Itemwahl2.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold)
        Me.Itemwahl2.FormattingEnabled = True
        Me.Itemwahl2.Items.AddRange(New Object() {"WC", "Bier", "Schnaps", "Diebstahl", "Schild"})
        Me.Itemwahl2.Location = New System.Drawing.Point(307, 19)
        Me.Itemwahl2.Name = "Itemwahl2"
        Me.Itemwahl2.Size = New System.Drawing.Size(184, 47)
        Me.Itemwahl2.TabIndex = 19
        Me.Itemwahl2.Text = "Startitem wählen"
        '
        'B1
        '
        Me.B1.Controls.Add(Me.Spielername1)
        Me.B1.Controls.Add(Me.Player1Name)
        Me.B1.Controls.Add(Me.Player1Item1)
        Me.B1.Controls.Add(Me.Infotext1)
        Me.B1.Controls.Add(Me.Itemwahl1)
        Me.B1.Location = New System.Drawing.Point(23, 100)
        Me.B1.Name = "B1"
        Me.B1.Size = New System.Drawing.Size(837, 79)
        Me.B1.TabIndex = 31
        Me.B1.TabStop = False
        Me.B1.Visible = False
        '
        'Spielername1
        '
        Me.Spielername1.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold)
        Me.Spielername1.Location = New System.Drawing.Point(149, 19)
        Me.Spielername1.MaxLength = 7
        Me.Spielername1.Name = "Spielername1"
        Me.Spielername1.Size = New System.Drawing.Size(144, 47)
        Me.Spielername1.TabIndex = 7
        '
        'Player1Name
        '
        Me.Player1Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Player1Name.ForeColor = System.Drawing.Color.White
        Me.Player1Name.Location = New System.Drawing.Point(12, 22)
        Me.Player1Name.Name = "Player1Name"
        Me.Player1Name.Size = New System.Drawing.Size(129, 44)
        Me.Player1Name.TabIndex = 3
        Me.Player1Name.Text = "Name:"
        Me.Player1Name.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Player1Item1
        '
        Me.Player1Item1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Player1Item1.Location = New System.Drawing.Point(495, 19)
        Me.Player1Item1.Name = "Player1Item1"
        Me.Player1Item1.Size = New System.Drawing.Size(48, 47)
        Me.Player1Item1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Player1Item1.TabIndex = 12
        Me.Player1Item1.TabStop = False
        Me.Player1Item1.Tag = "0"
        '
        'Infotext1
        '
        Me.Infotext1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Infotext1.ForeColor = System.Drawing.Color.White
        Me.Infotext1.Location = New System.Drawing.Point(549, 22)
        Me.Infotext1.Name = "Infotext1"
        Me.Infotext1.Size = New System.Drawing.Size(272, 44)
        Me.Infotext1.TabIndex = 15
        '
        'Itemwahl1
        '
        Me.Itemwahl1.Enabled = False
        Me.Itemwahl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold)
        Me.Itemwahl1.FormattingEnabled = True
        Me.Itemwahl1.Items.AddRange(New Object() {"WC", "Bier", "Schnaps", "Diebstahl", "Schild"})
        Me.Itemwahl1.Location = New System.Drawing.Point(308, 19)
        Me.Itemwahl1.Name = "Itemwahl1"
        Me.Itemwahl1.Size = New System.Drawing.Size(181, 47)
        Me.Itemwahl1.TabIndex = 16
        Me.Itemwahl1.Text = "Startitem"
        '
        'Optionen
        '
        Me.Optionen.Controls.Add(Me.Infotext6)
        Me.Optionen.Controls.Add(Me.Infotext5)
        Me.Optionen.Controls.Add(Me.Label7)
        Me.Optionen.Controls.Add(Me.Label6)
        Me.Optionen.Controls.Add(Me.Schwierigkeit)
        Me.Optionen.Controls.Add(Me.Dauer)
        Me.Optionen.Location = New System.Drawing.Point(19, 510)
        Me.Optionen.Name = "Optionen"
        Me.Optionen.Size = New System.Drawing.Size(841, 127)
        Me.Optionen.TabIndex = 34
        Me.Optionen.TabStop = False
        Me.Optionen.Visible = False
        '
        'Infotext6
        '
        Me.Infotext6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Infotext6.ForeColor = System.Drawing.Color.White
        Me.Infotext6.Location = New System.Drawing.Point(433, 74)
        Me.Infotext6.Name = "Infotext6"
        Me.Infotext6.Size = New System.Drawing.Size(395, 44)
        Me.Infotext6.TabIndex = 28
        Me.Infotext6.Text = "Es gibt keine Vereinfachungen"
        '
        'Infotext5
        '
        Me.Infotext5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Infotext5.ForeColor = System.Drawing.Color.White
        Me.Infotext5.Location = New System.Drawing.Point(433, 22)
        Me.Infotext5.Name = "Infotext5"
        Me.Infotext5.Size = New System.Drawing.Size(395, 44)
        Me.Infotext5.TabIndex = 26
        Me.Infotext5.Text = "Das Spiel endet, wenn ein Spieler 350 Punkte erreicht. Die Spieler, die als erstes" & _
            " 150 und 300 Punkte erreichen erhalten einen Joker als Belohnung"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(16, 74)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(255, 44)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "Schwierigkeit:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(16, 21)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(218, 44)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "Spieldauer:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Schwierigkeit
        '
        Me.Schwierigkeit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Schwierigkeit.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold)
        Me.Schwierigkeit.FormattingEnabled = True
        Me.Schwierigkeit.ItemHeight = 39
        Me.Schwierigkeit.Items.AddRange(New Object() {"leicht", "normal"})
        Me.Schwierigkeit.Location = New System.Drawing.Point(270, 74)
        Me.Schwierigkeit.Name = "Schwierigkeit"
        Me.Schwierigkeit.Size = New System.Drawing.Size(157, 47)
        Me.Schwierigkeit.TabIndex = 24
        Me.Schwierigkeit.Text = "normal"
        '
        'Dauer
        '
        Me.Dauer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Dauer.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold)
        Me.Dauer.FormattingEnabled = True
        Me.Dauer.ItemHeight = 39
        Me.Dauer.Items.AddRange(New Object() {"kurz", "normal"})
        Me.Dauer.Location = New System.Drawing.Point(270, 21)
        Me.Dauer.Name = "Dauer"
        Me.Dauer.Size = New System.Drawing.Size(157, 47)
        Me.Dauer.TabIndex = 15
        Me.Dauer.Text = "normal"
        '
        'Start
        '
        Me.Start.Image = My.Resources.go
        Me.Start.Location = New System.Drawing.Point(680, 14)
        Me.Start.Name = "Start"
        Me.Start.Size = New System.Drawing.Size(93, 83)
        Me.Start.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Start.TabIndex = 28
        Me.Start.TabStop = False
        Me.Start.Visible = False
        '
        'B4
        '
        Me.B4.Controls.Add(Me.Label4)
        Me.B4.Controls.Add(Me.Itemwahl4)
        Me.B4.Controls.Add(Me.Infotext4)
        Me.B4.Controls.Add(Me.Player4Item1)
        Me.B4.Controls.Add(Me.Spielername4)
        Me.B4.Location = New System.Drawing.Point(19, 410)
        Me.B4.Name = "B4"
        Me.B4.Size = New System.Drawing.Size(841, 79)
        Me.B4.TabIndex = 30
        Me.B4.TabStop = False
        Me.B4.Visible = False
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(16, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(129, 44)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "Name:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Itemwahl4
        '
        Me.Itemwahl4.Enabled = False
        Me.Itemwahl4.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold)
        Me.Itemwahl4.FormattingEnabled = True
        Me.Itemwahl4.Items.AddRange(New Object() {"WC", "Bier", "Schnaps", "Diebstahl", "Schild"})
        Me.Itemwahl4.Location = New System.Drawing.Point(312, 19)
        Me.Itemwahl4.Name = "Itemwahl4"
        Me.Itemwahl4.Size = New System.Drawing.Size(181, 47)
        Me.Itemwahl4.TabIndex = 25
        Me.Itemwahl4.Text = "Startitem wählen"
        '
        'Infotext4
        '
        Me.Infotext4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Infotext4.ForeColor = System.Drawing.Color.White
        Me.Infotext4.Location = New System.Drawing.Point(553, 22)
        Me.Infotext4.Name = "Infotext4"
        Me.Infotext4.Size = New System.Drawing.Size(272, 44)
        Me.Infotext4.TabIndex = 24
        '
        'Player4Item1
        '
        Me.Player4Item1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Player4Item1.Location = New System.Drawing.Point(499, 19)
        Me.Player4Item1.Name = "Player4Item1"
        Me.Player4Item1.Size = New System.Drawing.Size(48, 47)
        Me.Player4Item1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Player4Item1.TabIndex = 23
        Me.Player4Item1.TabStop = False
        Me.Player4Item1.Tag = "0"
        '
        'Spielername4
        '
        Me.Spielername4.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold)
        Me.Spielername4.Location = New System.Drawing.Point(153, 19)
        Me.Spielername4.MaxLength = 7
        Me.Spielername4.Name = "Spielername4"
        Me.Spielername4.Size = New System.Drawing.Size(144, 47)
        Me.Spielername4.TabIndex = 10
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(87, 57)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "Label1"
        '
        'Kontrolle
        '
        Me.Kontrolle.Enabled = True
        Me.Kontrolle.Interval = 500
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 4000
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(252, 649)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(608, 15)
        Me.Label5.TabIndex = 36
        Me.Label5.Text = "Clicke hier um auf der Webseite die neueste Version herunterzuladen und Feedback " & _
            "zu geben"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(852, 14)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(17, 16)
        Me.Label8.TabIndex = 37
        Me.Label8.Text = "X"
        '
        'frm_Start
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1126, 737)
        Me.Controls.Add(Me.OptBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frm_Start"
        Me.Text = "frm_Start"
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.OptBox.ResumeLayout(False)
        Me.OptBox.PerformLayout()
        Me.B3.ResumeLayout(False)
        Me.B3.PerformLayout()
        CType(Me.Player3Item1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.B2.ResumeLayout(False)
        Me.B2.PerformLayout()
        CType(Me.Player2Item1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.B1.ResumeLayout(False)
        Me.B1.PerformLayout()
        CType(Me.Player1Item1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Optionen.ResumeLayout(False)
        CType(Me.Start, System.ComponentModel.ISupportInitialize).EndInit()
        Me.B4.ResumeLayout(False)
        Me.B4.PerformLayout()
        CType(Me.Player4Item1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OptBox As System.Windows.Forms.GroupBox
    Friend WithEvents B3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Player3Item1 As System.Windows.Forms.PictureBox
    Friend WithEvents Spielername3 As System.Windows.Forms.TextBox
    Friend WithEvents Itemwahl3 As System.Windows.Forms.ComboBox
    Friend WithEvents Infotext3 As System.Windows.Forms.Label
    Friend WithEvents SpielerAnzahlAuswahl As System.Windows.Forms.ComboBox
    Friend WithEvents B2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Spielername2 As System.Windows.Forms.TextBox
    Friend WithEvents Player2Item1 As System.Windows.Forms.PictureBox
    Friend WithEvents Infotext2 As System.Windows.Forms.Label
    Friend WithEvents Itemwahl2 As System.Windows.Forms.ComboBox
    Friend WithEvents B1 As System.Windows.Forms.GroupBox
    Friend WithEvents Spielername1 As System.Windows.Forms.TextBox
    Friend WithEvents Player1Name As System.Windows.Forms.Label
    Friend WithEvents Player1Item1 As System.Windows.Forms.PictureBox
    Friend WithEvents Infotext1 As System.Windows.Forms.Label
    Friend WithEvents Itemwahl1 As System.Windows.Forms.ComboBox
    Friend WithEvents Optionen As System.Windows.Forms.GroupBox
    Friend WithEvents Schwierigkeit As System.Windows.Forms.ComboBox
    Friend WithEvents Dauer As System.Windows.Forms.ComboBox
    Friend WithEvents Start As System.Windows.Forms.PictureBox
    Friend WithEvents B4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Itemwahl4 As System.Windows.Forms.ComboBox
    Friend WithEvents Infotext4 As System.Windows.Forms.Label
    Friend WithEvents Player4Item1 As System.Windows.Forms.PictureBox
    Friend WithEvents Spielername4 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Kontrolle As System.Windows.Forms.Timer
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents HilfeHinweis As System.Windows.Forms.Label
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Infotext5 As System.Windows.Forms.Label
    Friend WithEvents Infotext6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
