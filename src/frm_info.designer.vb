<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_info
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_info))
        Me.Items = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.Infotext2 = New System.Windows.Forms.Label
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Player4Item1 = New System.Windows.Forms.PictureBox
        Me.Auswahl = New System.Windows.Forms.GroupBox
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Bedienung = New System.Windows.Forms.GroupBox
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Spielweise = New System.Windows.Forms.GroupBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Regeln = New System.Windows.Forms.GroupBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.PictureBox17 = New System.Windows.Forms.PictureBox
        Me.PictureBox18 = New System.Windows.Forms.PictureBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Items.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Player4Item1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Auswahl.SuspendLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bedienung.SuspendLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Spielweise.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Regeln.SuspendLayout()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Items
        '
        Me.Items.Controls.Add(Me.Label7)
        Me.Items.Controls.Add(Me.PictureBox7)
        Me.Items.Controls.Add(Me.Label6)
        Me.Items.Controls.Add(Me.Label5)
        Me.Items.Controls.Add(Me.Label4)
        Me.Items.Controls.Add(Me.Label3)
        Me.Items.Controls.Add(Me.Label2)
        Me.Items.Controls.Add(Me.Label1)
        Me.Items.Controls.Add(Me.PictureBox6)
        Me.Items.Controls.Add(Me.Infotext2)
        Me.Items.Controls.Add(Me.PictureBox5)
        Me.Items.Controls.Add(Me.PictureBox4)
        Me.Items.Controls.Add(Me.PictureBox3)
        Me.Items.Controls.Add(Me.PictureBox2)
        Me.Items.Controls.Add(Me.PictureBox1)
        Me.Items.Controls.Add(Me.Player4Item1)
        Me.Items.Location = New System.Drawing.Point(39, 33)
        Me.Items.Name = "Items"
        Me.Items.Size = New System.Drawing.Size(714, 725)
        Me.Items.TabIndex = 0
        Me.Items.TabStop = False
        Me.Items.Visible = False
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(109, 577)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(564, 74)
        Me.Label7.TabIndex = 39
        Me.Label7.Text = "Höchste Siegchancen! So lange dieses Item im Inventar ist, erhält der Spieler jed" & _
            "e Runde 5 Extrapunkte. Bei Anwendung erhält der Spieler für die Krone einen eins" & _
            "maligen Bonus von 25 Punkten"
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PictureBox7.Image = My.Resources.Resources.krone_w
        Me.PictureBox7.Location = New System.Drawing.Point(20, 577)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(72, 74)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 38
        Me.PictureBox7.TabStop = False
        Me.PictureBox7.Tag = "0"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(109, 496)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(564, 74)
        Me.Label6.TabIndex = 37
        Me.Label6.Text = "Ausgezeichnet! Bei Anwendung verwandelt sich dieses Item in ein anderes nach Wuns" & _
            "ch. So kann man das Item generieren,welches aktuell benötigt wird. (ausgenommen" & _
            " der Krone)"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(109, 99)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(564, 74)
        Me.Label5.TabIndex = 36
        Me.Label5.Text = "Die gleiche Funktion wie oben stehendes Item, nur mit einem Schnaps anstatt eines" & _
            " Bieres"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(109, 178)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(564, 74)
        Me.Label4.TabIndex = 35
        Me.Label4.Text = "Die Erleichterung! Da Pausen ohne dieses Item viele Punkte kosten können, ist es " & _
            "ein Segen wenn man es hat und die Blase einmal drückt. Bei mehr als 3 Spielern e" & _
            "mpfehlenswert!"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(109, 257)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(580, 74)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "Blockt bei Anwendung das nächste zu trinkende Getränk ab! Wer mal genug vom trink" & _
            "en hat, kann sich damit eine nette Pause verschaffen. Beim Blocken eines Getränk" & _
            "s werden 5 Punkte gutgeschrieben"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(109, 337)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(564, 74)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "Wer ist nicht gerne fieß zu Gegenspielern? Damit klaut man einmalig jedem Spieler" & _
            " 5 Punkte, und schreibt sich selber 5 Punkte gut. Eignet sich besonders gut zum " & _
            "Ausbau eines Punktevorsprungs"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(109, 417)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(564, 74)
        Me.Label1.TabIndex = 32
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PictureBox6.Image = My.Resources.Resources._2Bier
        Me.PictureBox6.Location = New System.Drawing.Point(20, 417)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(72, 74)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 31
        Me.PictureBox6.TabStop = False
        Me.PictureBox6.Tag = "0"
        '
        'Infotext2
        '
        Me.Infotext2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Infotext2.ForeColor = System.Drawing.Color.White
        Me.Infotext2.Location = New System.Drawing.Point(109, 19)
        Me.Infotext2.Name = "Infotext2"
        Me.Infotext2.Size = New System.Drawing.Size(564, 74)
        Me.Infotext2.TabIndex = 30
        Me.Infotext2.Text = "Ein wunderbares Item um jemandem einen reinzuwürgen, oder sich selbst einen Punkt" & _
            "e-Push zu gewährleisten. Bei Anwendung muss der ausgewälte Spieler ein Bier trin" & _
            "ken, und erhält dafür 10 Punkte"
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PictureBox5.Image = My.Resources.Resources.joker
        Me.PictureBox5.Location = New System.Drawing.Point(20, 497)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(72, 74)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 29
        Me.PictureBox5.TabStop = False
        Me.PictureBox5.Tag = "0"
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PictureBox4.Image = My.Resources.Resources.dieb
        Me.PictureBox4.Location = New System.Drawing.Point(20, 337)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(72, 74)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 28
        Me.PictureBox4.TabStop = False
        Me.PictureBox4.Tag = "0"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PictureBox3.Image = My.Resources.Resources.schild
        Me.PictureBox3.Location = New System.Drawing.Point(20, 257)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(72, 74)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 27
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Tag = "0"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PictureBox2.Image = My.Resources.Resources.WC
        Me.PictureBox2.Location = New System.Drawing.Point(20, 178)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(72, 74)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 26
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Tag = "0"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PictureBox1.Image = My.Resources.Resources.schnaps
        Me.PictureBox1.Location = New System.Drawing.Point(20, 99)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(72, 74)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 25
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Tag = "0"
        '
        'Player4Item1
        '
        Me.Player4Item1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Player4Item1.Image = My.Resources.Resources._1bier
        Me.Player4Item1.Location = New System.Drawing.Point(20, 19)
        Me.Player4Item1.Name = "Player4Item1"
        Me.Player4Item1.Size = New System.Drawing.Size(72, 74)
        Me.Player4Item1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Player4Item1.TabIndex = 24
        Me.Player4Item1.TabStop = False
        Me.Player4Item1.Tag = "0"
        '
        'Auswahl
        '
        Me.Auswahl.Controls.Add(Me.PictureBox15)
        Me.Auswahl.Controls.Add(Me.Label9)
        Me.Auswahl.Location = New System.Drawing.Point(20, 12)
        Me.Auswahl.Name = "Auswahl"
        Me.Auswahl.Size = New System.Drawing.Size(714, 725)
        Me.Auswahl.TabIndex = 40
        Me.Auswahl.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.Image = My.Resources.Resources.info
        Me.PictureBox15.Location = New System.Drawing.Point(299, 66)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(124, 128)
        Me.PictureBox15.TabIndex = 38
        Me.PictureBox15.TabStop = False
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(70, 272)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(564, 308)
        Me.Label9.TabIndex = 37
        Me.Label9.Text = "Drücke eine der folgenden Tasten für die gewünschte Information:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "R = Regeln" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "B = Bedienung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "S =" & _
            " Spielweise" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "I = Items" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Esc" & _
            " um dieses Fenster zu schließen)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Bedienung
        '
        Me.Bedienung.Controls.Add(Me.PictureBox14)
        Me.Bedienung.Controls.Add(Me.PictureBox13)
        Me.Bedienung.Controls.Add(Me.PictureBox12)
        Me.Bedienung.Controls.Add(Me.PictureBox11)
        Me.Bedienung.Controls.Add(Me.PictureBox10)
        Me.Bedienung.Controls.Add(Me.Label10)
        Me.Bedienung.Controls.Add(Me.Label8)
        Me.Bedienung.Location = New System.Drawing.Point(75, 6)
        Me.Bedienung.Name = "Bedienung"
        Me.Bedienung.Size = New System.Drawing.Size(714, 725)
        Me.Bedienung.TabIndex = 41
        Me.Bedienung.TabStop = False
        Me.Bedienung.Visible = False
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = My.Resources.Resources.esc
        Me.PictureBox14.Location = New System.Drawing.Point(117, 597)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(75, 63)
        Me.PictureBox14.TabIndex = 43
        Me.PictureBox14.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = My.Resources.Resources.Pause
        Me.PictureBox13.Location = New System.Drawing.Point(117, 405)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(67, 63)
        Me.PictureBox13.TabIndex = 42
        Me.PictureBox13.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = My.Resources.Resources.f11f12
        Me.PictureBox12.Location = New System.Drawing.Point(90, 508)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(128, 63)
        Me.PictureBox12.TabIndex = 41
        Me.PictureBox12.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = My.Resources.Resources.KL
        Me.PictureBox11.Location = New System.Drawing.Point(90, 309)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(128, 63)
        Me.PictureBox11.TabIndex = 40
        Me.PictureBox11.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = My.Resources.Resources.Pfeiltasten
        Me.PictureBox10.Location = New System.Drawing.Point(44, 92)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(218, 156)
        Me.PictureBox10.TabIndex = 39
        Me.PictureBox10.TabStop = False
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(267, 295)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(413, 365)
        Me.Label10.TabIndex = 38
        Me.Label10.Text = "K und L: Das entsprechende Item wird genutzt" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pausetaste: Der aktuelle Spieler macht eine Pause ohne WC-Item" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F11 u" & _
            "nd F12: Einstellen des Abstandes zum Bildschirmrand" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Esc: Beenden"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(268, 47)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(418, 243)
        Me.Label8.TabIndex = 37
        Me.Label8.Text = "Pfeiltaste hoch: Der nächste Würfel wird höher geschätzt" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pfeiltaste runter: Der nächste Würfel wird niedriger ges" & _
            "chätzt" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Peiltaste rechts oder links: Der nächste Würfel wird" & _
            " gleich geschätzt"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Spielweise
        '
        Me.Spielweise.Controls.Add(Me.Label26)
        Me.Spielweise.Controls.Add(Me.Label25)
        Me.Spielweise.Controls.Add(Me.Label24)
        Me.Spielweise.Controls.Add(Me.Label23)
        Me.Spielweise.Controls.Add(Me.Label22)
        Me.Spielweise.Controls.Add(Me.Label21)
        Me.Spielweise.Controls.Add(Me.Label20)
        Me.Spielweise.Controls.Add(Me.Label19)
        Me.Spielweise.Controls.Add(Me.Label18)
        Me.Spielweise.Controls.Add(Me.Label17)
        Me.Spielweise.Controls.Add(Me.Label16)
        Me.Spielweise.Controls.Add(Me.Label15)
        Me.Spielweise.Controls.Add(Me.Label14)
        Me.Spielweise.Controls.Add(Me.Label13)
        Me.Spielweise.Controls.Add(Me.PictureBox9)
        Me.Spielweise.Controls.Add(Me.PictureBox8)
        Me.Spielweise.Controls.Add(Me.Label11)
        Me.Spielweise.Controls.Add(Me.Label12)
        Me.Spielweise.Location = New System.Drawing.Point(14, 115)
        Me.Spielweise.Name = "Spielweise"
        Me.Spielweise.Size = New System.Drawing.Size(714, 725)
        Me.Spielweise.TabIndex = 42
        Me.Spielweise.TabStop = False
        Me.Spielweise.Visible = False
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(15, 544)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(693, 178)
        Me.Label26.TabIndex = 55
        Me.Label26.Text = resources.GetString("Label26.Text")
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(384, 442)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(88, 18)
        Me.Label25.TabIndex = 54
        Me.Label25.Text = "Punkte"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(416, 502)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(88, 18)
        Me.Label24.TabIndex = 53
        Me.Label24.Text = "Items"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(567, 314)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(98, 25)
        Me.Label23.TabIndex = 52
        Me.Label23.Text = "Punkte + Item"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(469, 315)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(98, 24)
        Me.Label22.TabIndex = 51
        Me.Label22.Text = "Punkte"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(367, 317)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(98, 22)
        Me.Label21.TabIndex = 50
        Me.Label21.Text = "Punkte"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(257, 317)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(105, 31)
        Me.Label20.TabIndex = 49
        Me.Label20.Text = "Punkte/Schnaps" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "/Bier"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(161, 322)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(98, 18)
        Me.Label19.TabIndex = 48
        Me.Label19.Text = "1 Bier"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(574, 193)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(91, 18)
        Me.Label18.TabIndex = 47
        Me.Label18.Text = "30 Punkte"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(470, 193)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(97, 18)
        Me.Label17.TabIndex = 46
        Me.Label17.Text = "25 Punkte"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(368, 193)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(97, 18)
        Me.Label16.TabIndex = 45
        Me.Label16.Text = "15 Punkte"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(265, 193)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(97, 18)
        Me.Label15.TabIndex = 44
        Me.Label15.Text = "10/15/20 P"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(161, 193)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(98, 18)
        Me.Label14.TabIndex = 43
        Me.Label14.Text = "15 Punkte"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(57, 193)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(98, 18)
        Me.Label13.TabIndex = 42
        Me.Label13.Text = "10 Punkte"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = My.Resources.Resources.spielererklärung
        Me.PictureBox9.Location = New System.Drawing.Point(228, 423)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(290, 108)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 40
        Me.PictureBox9.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.würfelerklärung
        Me.PictureBox8.Location = New System.Drawing.Point(47, 180)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(632, 175)
        Me.PictureBox8.TabIndex = 39
        Me.PictureBox8.TabStop = False
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(91, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(564, 155)
        Me.Label11.TabIndex = 38
        Me.Label11.Text = resources.GetString("Label11.Text")
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(6, 378)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(702, 22)
        Me.Label12.TabIndex = 41
        Me.Label12.Text = "Ziel des Spiels ist es 350 (175 bei kurzem Spiel) Punkte zu erreichen."
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Regeln
        '
        Me.Regeln.Controls.Add(Me.Label30)
        Me.Regeln.Controls.Add(Me.PictureBox17)
        Me.Regeln.Controls.Add(Me.PictureBox18)
        Me.Regeln.Controls.Add(Me.Label29)
        Me.Regeln.Controls.Add(Me.PictureBox16)
        Me.Regeln.Controls.Add(Me.Label27)
        Me.Regeln.Controls.Add(Me.Label28)
        Me.Regeln.Location = New System.Drawing.Point(26, 0)
        Me.Regeln.Name = "Regeln"
        Me.Regeln.Size = New System.Drawing.Size(714, 725)
        Me.Regeln.TabIndex = 44
        Me.Regeln.TabStop = False
        Me.Regeln.Visible = False
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(134, 557)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(422, 145)
        Me.Label30.TabIndex = 46
        Me.Label30.Text = "Wenn mehr als 4 Spieler gleichzeitig spielen wollen, bildet Teams!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox17
        '
        Me.PictureBox17.Image = My.Resources.Resources.WCpause
        Me.PictureBox17.Location = New System.Drawing.Point(35, 442)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(215, 61)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox17.TabIndex = 45
        Me.PictureBox17.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.Image = My.Resources.Resources.Bierschwarz
        Me.PictureBox18.Location = New System.Drawing.Point(108, 216)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(89, 86)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox18.TabIndex = 41
        Me.PictureBox18.TabStop = False
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(18, 28)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(683, 88)
        Me.Label29.TabIndex = 44
        Me.Label29.Text = "Angezeigte Getränke müssen getrunken werden!"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox16
        '
        Me.PictureBox16.Image = My.Resources.Resources.schnapsschwarz
        Me.PictureBox16.Location = New System.Drawing.Point(102, 309)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(95, 90)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox16.TabIndex = 43
        Me.PictureBox16.TabStop = False
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(273, 142)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(413, 276)
        Me.Label27.TabIndex = 38
        Me.Label27.Text = resources.GetString("Label27.Text")
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(273, 404)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(422, 145)
        Me.Label28.TabIndex = 37
        Me.Label28.Text = "Ein Spieler darf nur dann eine Pause machen, wenn er an der Reihe ist und sein WC" & _
            "-Item benutzt, oder die Pause-Taste aktiviert."
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frm_info
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1189, 780)
        Me.Controls.Add(Me.Items)
        Me.Controls.Add(Me.Regeln)
        Me.Controls.Add(Me.Spielweise)
        Me.Controls.Add(Me.Bedienung)
        Me.Controls.Add(Me.Auswahl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frm_info"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm_info"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Items.ResumeLayout(False)
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Player4Item1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Auswahl.ResumeLayout(False)
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bedienung.ResumeLayout(False)
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Spielweise.ResumeLayout(False)
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Regeln.ResumeLayout(False)
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Items As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Player4Item1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Infotext2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Auswahl As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Bedienung As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Spielweise As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents Regeln As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
End Class
