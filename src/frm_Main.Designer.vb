<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Main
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
        Me.Player1Box = New System.Windows.Forms.GroupBox
        Me.Player1Joker = New System.Windows.Forms.PictureBox
        Me.Player1Schild = New System.Windows.Forms.PictureBox
        Me.Player1Zeit2 = New System.Windows.Forms.Label
        Me.Player1Zeit1 = New System.Windows.Forms.Label
        Me.Player1Kurze = New System.Windows.Forms.Label
        Me.Player1Biere = New System.Windows.Forms.Label
        Me.Player1Punkte = New System.Windows.Forms.Label
        Me.T2 = New System.Windows.Forms.Label
        Me.Player1Fortschritt = New System.Windows.Forms.Label
        Me.T1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Player1Name = New System.Windows.Forms.Label
        Me.Player1Item2 = New System.Windows.Forms.PictureBox
        Me.Player1Item1 = New System.Windows.Forms.PictureBox
        Me.Player2Box = New System.Windows.Forms.GroupBox
        Me.Player2Schild = New System.Windows.Forms.PictureBox
        Me.Player2Zeit2 = New System.Windows.Forms.Label
        Me.Player2Zeit1 = New System.Windows.Forms.Label
        Me.T4 = New System.Windows.Forms.Label
        Me.Player2Kurze = New System.Windows.Forms.Label
        Me.T3 = New System.Windows.Forms.Label
        Me.Player2Biere = New System.Windows.Forms.Label
        Me.Player2Punkte = New System.Windows.Forms.Label
        Me.Player2Fortschritt = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Player2Name = New System.Windows.Forms.Label
        Me.Player2Item2 = New System.Windows.Forms.PictureBox
        Me.Player2Item1 = New System.Windows.Forms.PictureBox
        Me.Player3Box = New System.Windows.Forms.GroupBox
        Me.Player3Schild = New System.Windows.Forms.PictureBox
        Me.Player3Zeit2 = New System.Windows.Forms.Label
        Me.T6 = New System.Windows.Forms.Label
        Me.Player3Zeit1 = New System.Windows.Forms.Label
        Me.T5 = New System.Windows.Forms.Label
        Me.Player3Kurze = New System.Windows.Forms.Label
        Me.Player3Biere = New System.Windows.Forms.Label
        Me.Player3Punkte = New System.Windows.Forms.Label
        Me.Player3Fortschritt = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Player3Name = New System.Windows.Forms.Label
        Me.Player3Item2 = New System.Windows.Forms.PictureBox
        Me.Player3Item1 = New System.Windows.Forms.PictureBox
        Me.Player4Box = New System.Windows.Forms.GroupBox
        Me.Player4Schild = New System.Windows.Forms.PictureBox
        Me.Player4Zeit2 = New System.Windows.Forms.Label
        Me.Player4Zeit1 = New System.Windows.Forms.Label
        Me.T8 = New System.Windows.Forms.Label
        Me.Player4Kurze = New System.Windows.Forms.Label
        Me.T7 = New System.Windows.Forms.Label
        Me.Player4Biere = New System.Windows.Forms.Label
        Me.Player4Punkte = New System.Windows.Forms.Label
        Me.Player4Fortschritt = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Player4Name = New System.Windows.Forms.Label
        Me.Player4Item2 = New System.Windows.Forms.PictureBox
        Me.Player4Item1 = New System.Windows.Forms.PictureBox
        Me.WuerfelBox = New System.Windows.Forms.GroupBox
        Me.E2 = New System.Windows.Forms.PictureBox
        Me.E1 = New System.Windows.Forms.PictureBox
        Me.E5 = New System.Windows.Forms.PictureBox
        Me.E4 = New System.Windows.Forms.PictureBox
        Me.E3 = New System.Windows.Forms.PictureBox
        Me.a4 = New System.Windows.Forms.PictureBox
        Me.a6 = New System.Windows.Forms.PictureBox
        Me.a5 = New System.Windows.Forms.PictureBox
        Me.a3 = New System.Windows.Forms.PictureBox
        Me.a1 = New System.Windows.Forms.PictureBox
        Me.a2 = New System.Windows.Forms.PictureBox
        Me.w6 = New System.Windows.Forms.PictureBox
        Me.w5 = New System.Windows.Forms.PictureBox
        Me.w4 = New System.Windows.Forms.PictureBox
        Me.w3 = New System.Windows.Forms.PictureBox
        Me.w2 = New System.Windows.Forms.PictureBox
        Me.w1 = New System.Windows.Forms.PictureBox
        Me.Wuerfelanimation = New System.Windows.Forms.Timer(Me.components)
        Me.HilfeHinweis = New System.Windows.Forms.Label
        Me.Aktualisierer1000 = New System.Windows.Forms.Timer(Me.components)
        Me.Ergebnis = New System.Windows.Forms.Timer(Me.components)
        Me.AnimationFarbwechsel = New System.Windows.Forms.Timer(Me.components)
        Me.Gewinnprüfer = New System.Windows.Forms.Timer(Me.components)
        Me.Klo = New System.Windows.Forms.Timer(Me.components)
        Me.Pfeilani1 = New System.Windows.Forms.Timer(Me.components)
        Me.Pfeilani2 = New System.Windows.Forms.Timer(Me.components)
        Me.Belohnung = New System.Windows.Forms.Timer(Me.components)
        Me.AuswahlPfeil = New System.Windows.Forms.PictureBox
        Me.Zeit = New System.Windows.Forms.Timer(Me.components)
        Me.Player1Box.SuspendLayout()
        CType(Me.Player1Joker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Player1Schild, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Player1Item2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Player1Item1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Player2Box.SuspendLayout()
        CType(Me.Player2Schild, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Player2Item2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Player2Item1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Player3Box.SuspendLayout()
        CType(Me.Player3Schild, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Player3Item2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Player3Item1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Player4Box.SuspendLayout()
        CType(Me.Player4Schild, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Player4Item2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Player4Item1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WuerfelBox.SuspendLayout()
        CType(Me.E2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.E1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.E5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.E4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.E3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.w6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.w5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.w4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.w3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.w2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.w1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AuswahlPfeil, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Player1Box
        '
        Me.Player1Box.BackColor = System.Drawing.Color.Black
        Me.Player1Box.Controls.Add(Me.Player1Joker)
        Me.Player1Box.Controls.Add(Me.Player1Schild)
        Me.Player1Box.Controls.Add(Me.Player1Zeit2)
        Me.Player1Box.Controls.Add(Me.Player1Zeit1)
        Me.Player1Box.Controls.Add(Me.Player1Kurze)
        Me.Player1Box.Controls.Add(Me.Player1Biere)
        Me.Player1Box.Controls.Add(Me.Player1Punkte)
        Me.Player1Box.Controls.Add(Me.T2)
        Me.Player1Box.Controls.Add(Me.Player1Fortschritt)
        Me.Player1Box.Controls.Add(Me.T1)
        Me.Player1Box.Controls.Add(Me.Label2)
        Me.Player1Box.Controls.Add(Me.Player1Name)
        Me.Player1Box.Controls.Add(Me.Player1Item2)
        Me.Player1Box.Controls.Add(Me.Player1Item1)
        Me.Player1Box.Location = New System.Drawing.Point(12, 2)
        Me.Player1Box.Name = "Player1Box"
        Me.Player1Box.Size = New System.Drawing.Size(367, 140)
        Me.Player1Box.TabIndex = 0
        Me.Player1Box.TabStop = False
        '
        'Player1Joker
        '
        Me.Player1Joker.Image = My.Resources.Resources.jokertransparent
        Me.Player1Joker.Location = New System.Drawing.Point(190, 98)
        Me.Player1Joker.Name = "Player1Joker"
        Me.Player1Joker.Size = New System.Drawing.Size(36, 32)
        Me.Player1Joker.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Player1Joker.TabIndex = 21
        Me.Player1Joker.TabStop = False
        Me.Player1Joker.Tag = "0"
        Me.Player1Joker.Visible = False
        '
        'Player1Schild
        '
        Me.Player1Schild.Image = My.Resources.Resources.schildtransparent
        Me.Player1Schild.Location = New System.Drawing.Point(190, 69)
        Me.Player1Schild.Name = "Player1Schild"
        Me.Player1Schild.Size = New System.Drawing.Size(36, 32)
        Me.Player1Schild.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Player1Schild.TabIndex = 20
        Me.Player1Schild.TabStop = False
        Me.Player1Schild.Visible = False
        '
        'Player1Zeit2
        '
        Me.Player1Zeit2.AutoSize = True
        Me.Player1Zeit2.Location = New System.Drawing.Point(284, 44)
        Me.Player1Zeit2.Name = "Player1Zeit2"
        Me.Player1Zeit2.Size = New System.Drawing.Size(13, 13)
        Me.Player1Zeit2.TabIndex = 19
        Me.Player1Zeit2.Text = "0"
        Me.Player1Zeit2.Visible = False
        '
        'Player1Zeit1
        '
        Me.Player1Zeit1.AutoSize = True
        Me.Player1Zeit1.Location = New System.Drawing.Point(284, 25)
        Me.Player1Zeit1.Name = "Player1Zeit1"
        Me.Player1Zeit1.Size = New System.Drawing.Size(19, 13)
        Me.Player1Zeit1.TabIndex = 18
        Me.Player1Zeit1.Text = "99"
        Me.Player1Zeit1.Visible = False
        '
        'Player1Kurze
        '
        Me.Player1Kurze.AutoSize = True
        Me.Player1Kurze.ForeColor = System.Drawing.Color.White
        Me.Player1Kurze.Location = New System.Drawing.Point(236, 41)
        Me.Player1Kurze.Name = "Player1Kurze"
        Me.Player1Kurze.Size = New System.Drawing.Size(13, 13)
        Me.Player1Kurze.TabIndex = 17
        Me.Player1Kurze.Text = "0"
        Me.Player1Kurze.Visible = False
        '
        'Player1Biere
        '
        Me.Player1Biere.AutoSize = True
        Me.Player1Biere.ForeColor = System.Drawing.Color.White
        Me.Player1Biere.Location = New System.Drawing.Point(236, 24)
        Me.Player1Biere.Name = "Player1Biere"
        Me.Player1Biere.Size = New System.Drawing.Size(13, 13)
        Me.Player1Biere.TabIndex = 16
        Me.Player1Biere.Text = "0"
        Me.Player1Biere.Visible = False
        '
        'Player1Punkte
        '
        Me.Player1Punkte.BackColor = System.Drawing.Color.Black
        Me.Player1Punkte.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Player1Punkte.ForeColor = System.Drawing.Color.White
        Me.Player1Punkte.Location = New System.Drawing.Point(155, 24)
        Me.Player1Punkte.Name = "Player1Punkte"
        Me.Player1Punkte.Size = New System.Drawing.Size(71, 35)
        Me.Player1Punkte.TabIndex = 3
        Me.Player1Punkte.Text = "123"
        Me.Player1Punkte.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T2
        '
        Me.T2.AutoSize = True
        Me.T2.BackColor = System.Drawing.Color.Black
        Me.T2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T2.ForeColor = System.Drawing.Color.White
        Me.T2.Location = New System.Drawing.Point(346, 117)
        Me.T2.Name = "T2"
        Me.T2.Size = New System.Drawing.Size(14, 13)
        Me.T2.TabIndex = 15
        Me.T2.Text = "L"
        '
        'Player1Fortschritt
        '
        Me.Player1Fortschritt.BackColor = System.Drawing.Color.Green
        Me.Player1Fortschritt.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Player1Fortschritt.ForeColor = System.Drawing.Color.White
        Me.Player1Fortschritt.Location = New System.Drawing.Point(10, 16)
        Me.Player1Fortschritt.Name = "Player1Fortschritt"
        Me.Player1Fortschritt.Size = New System.Drawing.Size(51, 50)
        Me.Player1Fortschritt.TabIndex = 5
        Me.Player1Fortschritt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'T1
        '
        Me.T1.AutoSize = True
        Me.T1.BackColor = System.Drawing.Color.Black
        Me.T1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T1.ForeColor = System.Drawing.Color.White
        Me.T1.Location = New System.Drawing.Point(278, 117)
        Me.T1.Name = "T1"
        Me.T1.Size = New System.Drawing.Size(15, 13)
        Me.T1.TabIndex = 6
        Me.T1.Text = "K"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(10, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(350, 50)
        Me.Label2.TabIndex = 4
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Player1Name
        '
        Me.Player1Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 32.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Player1Name.ForeColor = System.Drawing.Color.White
        Me.Player1Name.Location = New System.Drawing.Point(6, 69)
        Me.Player1Name.Name = "Player1Name"
        Me.Player1Name.Size = New System.Drawing.Size(204, 61)
        Me.Player1Name.TabIndex = 2
        Me.Player1Name.Text = "Player1"
        Me.Player1Name.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Player1Item2
        '
        Me.Player1Item2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Player1Item2.Location = New System.Drawing.Point(299, 69)
        Me.Player1Item2.Name = "Player1Item2"
        Me.Player1Item2.Size = New System.Drawing.Size(61, 61)
        Me.Player1Item2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Player1Item2.TabIndex = 1
        Me.Player1Item2.TabStop = False
        Me.Player1Item2.Tag = "4"
        '
        'Player1Item1
        '
        Me.Player1Item1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Player1Item1.Location = New System.Drawing.Point(232, 69)
        Me.Player1Item1.Name = "Player1Item1"
        Me.Player1Item1.Size = New System.Drawing.Size(61, 61)
        Me.Player1Item1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Player1Item1.TabIndex = 0
        Me.Player1Item1.TabStop = False
        Me.Player1Item1.Tag = "1"
        '
        'Player2Box
        '
        Me.Player2Box.Controls.Add(Me.Player2Schild)
        Me.Player2Box.Controls.Add(Me.Player2Zeit2)
        Me.Player2Box.Controls.Add(Me.Player2Zeit1)
        Me.Player2Box.Controls.Add(Me.T4)
        Me.Player2Box.Controls.Add(Me.Player2Kurze)
        Me.Player2Box.Controls.Add(Me.T3)
        Me.Player2Box.Controls.Add(Me.Player2Biere)
        Me.Player2Box.Controls.Add(Me.Player2Punkte)
        Me.Player2Box.Controls.Add(Me.Player2Fortschritt)
        Me.Player2Box.Controls.Add(Me.Label4)
        Me.Player2Box.Controls.Add(Me.Player2Name)
        Me.Player2Box.Controls.Add(Me.Player2Item2)
        Me.Player2Box.Controls.Add(Me.Player2Item1)
        Me.Player2Box.Location = New System.Drawing.Point(583, 12)
        Me.Player2Box.Name = "Player2Box"
        Me.Player2Box.Size = New System.Drawing.Size(367, 140)
        Me.Player2Box.TabIndex = 6
        Me.Player2Box.TabStop = False
        '
        'Player2Schild
        '
        Me.Player2Schild.Image = My.Resources.Resources.schildtransparent
        Me.Player2Schild.Location = New System.Drawing.Point(190, 69)
        Me.Player2Schild.Name = "Player2Schild"
        Me.Player2Schild.Size = New System.Drawing.Size(36, 32)
        Me.Player2Schild.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Player2Schild.TabIndex = 21
        Me.Player2Schild.TabStop = False
        Me.Player2Schild.Visible = False
        '
        'Player2Zeit2
        '
        Me.Player2Zeit2.AutoSize = True
        Me.Player2Zeit2.Location = New System.Drawing.Point(296, 46)
        Me.Player2Zeit2.Name = "Player2Zeit2"
        Me.Player2Zeit2.Size = New System.Drawing.Size(13, 13)
        Me.Player2Zeit2.TabIndex = 23
        Me.Player2Zeit2.Text = "0"
        Me.Player2Zeit2.Visible = False
        '
        'Player2Zeit1
        '
        Me.Player2Zeit1.AutoSize = True
        Me.Player2Zeit1.Location = New System.Drawing.Point(296, 27)
        Me.Player2Zeit1.Name = "Player2Zeit1"
        Me.Player2Zeit1.Size = New System.Drawing.Size(19, 13)
        Me.Player2Zeit1.TabIndex = 22
        Me.Player2Zeit1.Text = "99"
        Me.Player2Zeit1.Visible = False
        '
        'T4
        '
        Me.T4.AutoSize = True
        Me.T4.BackColor = System.Drawing.Color.Black
        Me.T4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T4.ForeColor = System.Drawing.Color.White
        Me.T4.Location = New System.Drawing.Point(346, 117)
        Me.T4.Name = "T4"
        Me.T4.Size = New System.Drawing.Size(14, 13)
        Me.T4.TabIndex = 16
        Me.T4.Text = "L"
        '
        'Player2Kurze
        '
        Me.Player2Kurze.AutoSize = True
        Me.Player2Kurze.ForeColor = System.Drawing.Color.White
        Me.Player2Kurze.Location = New System.Drawing.Point(248, 43)
        Me.Player2Kurze.Name = "Player2Kurze"
        Me.Player2Kurze.Size = New System.Drawing.Size(13, 13)
        Me.Player2Kurze.TabIndex = 21
        Me.Player2Kurze.Text = "0"
        Me.Player2Kurze.Visible = False
        '
        'T3
        '
        Me.T3.AutoSize = True
        Me.T3.BackColor = System.Drawing.Color.Black
        Me.T3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T3.ForeColor = System.Drawing.Color.White
        Me.T3.Location = New System.Drawing.Point(278, 117)
        Me.T3.Name = "T3"
        Me.T3.Size = New System.Drawing.Size(15, 13)
        Me.T3.TabIndex = 16
        Me.T3.Text = "K"
        '
        'Player2Biere
        '
        Me.Player2Biere.AutoSize = True
        Me.Player2Biere.ForeColor = System.Drawing.Color.White
        Me.Player2Biere.Location = New System.Drawing.Point(248, 26)
        Me.Player2Biere.Name = "Player2Biere"
        Me.Player2Biere.Size = New System.Drawing.Size(13, 13)
        Me.Player2Biere.TabIndex = 20
        Me.Player2Biere.Text = "0"
        Me.Player2Biere.Visible = False
        '
        'Player2Punkte
        '
        Me.Player2Punkte.BackColor = System.Drawing.Color.Black
        Me.Player2Punkte.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Player2Punkte.ForeColor = System.Drawing.Color.White
        Me.Player2Punkte.Location = New System.Drawing.Point(155, 24)
        Me.Player2Punkte.Name = "Player2Punkte"
        Me.Player2Punkte.Size = New System.Drawing.Size(71, 35)
        Me.Player2Punkte.TabIndex = 3
        Me.Player2Punkte.Text = "123"
        Me.Player2Punkte.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Player2Fortschritt
        '
        Me.Player2Fortschritt.BackColor = System.Drawing.Color.Green
        Me.Player2Fortschritt.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Player2Fortschritt.ForeColor = System.Drawing.Color.White
        Me.Player2Fortschritt.Location = New System.Drawing.Point(10, 16)
        Me.Player2Fortschritt.Name = "Player2Fortschritt"
        Me.Player2Fortschritt.Size = New System.Drawing.Size(51, 50)
        Me.Player2Fortschritt.TabIndex = 5
        Me.Player2Fortschritt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(10, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(350, 50)
        Me.Label4.TabIndex = 4
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Player2Name
        '
        Me.Player2Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 32.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Player2Name.ForeColor = System.Drawing.Color.White
        Me.Player2Name.Location = New System.Drawing.Point(6, 69)
        Me.Player2Name.Name = "Player2Name"
        Me.Player2Name.Size = New System.Drawing.Size(204, 61)
        Me.Player2Name.TabIndex = 2
        Me.Player2Name.Text = "Player2"
        Me.Player2Name.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Player2Item2
        '
        Me.Player2Item2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Player2Item2.Location = New System.Drawing.Point(299, 69)
        Me.Player2Item2.Name = "Player2Item2"
        Me.Player2Item2.Size = New System.Drawing.Size(61, 61)
        Me.Player2Item2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Player2Item2.TabIndex = 1
        Me.Player2Item2.TabStop = False
        Me.Player2Item2.Tag = "0"
        '
        'Player2Item1
        '
        Me.Player2Item1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Player2Item1.Location = New System.Drawing.Point(232, 69)
        Me.Player2Item1.Name = "Player2Item1"
        Me.Player2Item1.Size = New System.Drawing.Size(61, 61)
        Me.Player2Item1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Player2Item1.TabIndex = 0
        Me.Player2Item1.TabStop = False
        Me.Player2Item1.Tag = "0"
        '
        'Player3Box
        '
        Me.Player3Box.Controls.Add(Me.Player3Schild)
        Me.Player3Box.Controls.Add(Me.Player3Zeit2)
        Me.Player3Box.Controls.Add(Me.T6)
        Me.Player3Box.Controls.Add(Me.Player3Zeit1)
        Me.Player3Box.Controls.Add(Me.T5)
        Me.Player3Box.Controls.Add(Me.Player3Kurze)
        Me.Player3Box.Controls.Add(Me.Player3Biere)
        Me.Player3Box.Controls.Add(Me.Player3Punkte)
        Me.Player3Box.Controls.Add(Me.Player3Fortschritt)
        Me.Player3Box.Controls.Add(Me.Label8)
        Me.Player3Box.Controls.Add(Me.Player3Name)
        Me.Player3Box.Controls.Add(Me.Player3Item2)
        Me.Player3Box.Controls.Add(Me.Player3Item1)
        Me.Player3Box.Location = New System.Drawing.Point(12, 463)
        Me.Player3Box.Name = "Player3Box"
        Me.Player3Box.Size = New System.Drawing.Size(367, 140)
        Me.Player3Box.TabIndex = 7
        Me.Player3Box.TabStop = False
        '
        'Player3Schild
        '
        Me.Player3Schild.Image = My.Resources.Resources.schildtransparent
        Me.Player3Schild.Location = New System.Drawing.Point(190, 69)
        Me.Player3Schild.Name = "Player3Schild"
        Me.Player3Schild.Size = New System.Drawing.Size(36, 32)
        Me.Player3Schild.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Player3Schild.TabIndex = 24
        Me.Player3Schild.TabStop = False
        Me.Player3Schild.Visible = False
        '
        'Player3Zeit2
        '
        Me.Player3Zeit2.AutoSize = True
        Me.Player3Zeit2.Location = New System.Drawing.Point(306, 44)
        Me.Player3Zeit2.Name = "Player3Zeit2"
        Me.Player3Zeit2.Size = New System.Drawing.Size(13, 13)
        Me.Player3Zeit2.TabIndex = 23
        Me.Player3Zeit2.Text = "0"
        Me.Player3Zeit2.Visible = False
        '
        'T6
        '
        Me.T6.AutoSize = True
        Me.T6.BackColor = System.Drawing.Color.Black
        Me.T6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T6.ForeColor = System.Drawing.Color.White
        Me.T6.Location = New System.Drawing.Point(346, 117)
        Me.T6.Name = "T6"
        Me.T6.Size = New System.Drawing.Size(14, 13)
        Me.T6.TabIndex = 17
        Me.T6.Text = "L"
        '
        'Player3Zeit1
        '
        Me.Player3Zeit1.AutoSize = True
        Me.Player3Zeit1.Location = New System.Drawing.Point(306, 25)
        Me.Player3Zeit1.Name = "Player3Zeit1"
        Me.Player3Zeit1.Size = New System.Drawing.Size(19, 13)
        Me.Player3Zeit1.TabIndex = 22
        Me.Player3Zeit1.Text = "99"
        Me.Player3Zeit1.Visible = False
        '
        'T5
        '
        Me.T5.AutoSize = True
        Me.T5.BackColor = System.Drawing.Color.Black
        Me.T5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T5.ForeColor = System.Drawing.Color.White
        Me.T5.Location = New System.Drawing.Point(278, 117)
        Me.T5.Name = "T5"
        Me.T5.Size = New System.Drawing.Size(15, 13)
        Me.T5.TabIndex = 16
        Me.T5.Text = "K"
        '
        'Player3Kurze
        '
        Me.Player3Kurze.AutoSize = True
        Me.Player3Kurze.Location = New System.Drawing.Point(258, 41)
        Me.Player3Kurze.Name = "Player3Kurze"
        Me.Player3Kurze.Size = New System.Drawing.Size(13, 13)
        Me.Player3Kurze.TabIndex = 21
        Me.Player3Kurze.Text = "0"
        Me.Player3Kurze.Visible = False
        '
        'Player3Biere
        '
        Me.Player3Biere.AutoSize = True
        Me.Player3Biere.Location = New System.Drawing.Point(258, 24)
        Me.Player3Biere.Name = "Player3Biere"
        Me.Player3Biere.Size = New System.Drawing.Size(13, 13)
        Me.Player3Biere.TabIndex = 20
        Me.Player3Biere.Text = "0"
        Me.Player3Biere.Visible = False
        '
        'Player3Punkte
        '
        Me.Player3Punkte.BackColor = System.Drawing.Color.Black
        Me.Player3Punkte.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Player3Punkte.ForeColor = System.Drawing.Color.White
        Me.Player3Punkte.Location = New System.Drawing.Point(155, 24)
        Me.Player3Punkte.Name = "Player3Punkte"
        Me.Player3Punkte.Size = New System.Drawing.Size(71, 35)
        Me.Player3Punkte.TabIndex = 3
        Me.Player3Punkte.Text = "123"
        Me.Player3Punkte.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Player3Fortschritt
        '
        Me.Player3Fortschritt.BackColor = System.Drawing.Color.Green
        Me.Player3Fortschritt.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Player3Fortschritt.ForeColor = System.Drawing.Color.White
        Me.Player3Fortschritt.Location = New System.Drawing.Point(10, 16)
        Me.Player3Fortschritt.Name = "Player3Fortschritt"
        Me.Player3Fortschritt.Size = New System.Drawing.Size(51, 50)
        Me.Player3Fortschritt.TabIndex = 5
        Me.Player3Fortschritt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(10, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(350, 50)
        Me.Label8.TabIndex = 4
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Player3Name
        '
        Me.Player3Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 32.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Player3Name.ForeColor = System.Drawing.Color.White
        Me.Player3Name.Location = New System.Drawing.Point(6, 69)
        Me.Player3Name.Name = "Player3Name"
        Me.Player3Name.Size = New System.Drawing.Size(204, 61)
        Me.Player3Name.TabIndex = 2
        Me.Player3Name.Text = "Player3"
        Me.Player3Name.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Player3Item2
        '
        Me.Player3Item2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Player3Item2.Location = New System.Drawing.Point(299, 69)
        Me.Player3Item2.Name = "Player3Item2"
        Me.Player3Item2.Size = New System.Drawing.Size(61, 61)
        Me.Player3Item2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Player3Item2.TabIndex = 1
        Me.Player3Item2.TabStop = False
        Me.Player3Item2.Tag = "2"
        '
        'Player3Item1
        '
        Me.Player3Item1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Player3Item1.Location = New System.Drawing.Point(232, 69)
        Me.Player3Item1.Name = "Player3Item1"
        Me.Player3Item1.Size = New System.Drawing.Size(61, 61)
        Me.Player3Item1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Player3Item1.TabIndex = 0
        Me.Player3Item1.TabStop = False
        Me.Player3Item1.Tag = "0"
        '
        'Player4Box
        '
        Me.Player4Box.Controls.Add(Me.Player4Schild)
        Me.Player4Box.Controls.Add(Me.Player4Zeit2)
        Me.Player4Box.Controls.Add(Me.Player4Zeit1)
        Me.Player4Box.Controls.Add(Me.T8)
        Me.Player4Box.Controls.Add(Me.Player4Kurze)
        Me.Player4Box.Controls.Add(Me.T7)
        Me.Player4Box.Controls.Add(Me.Player4Biere)
        Me.Player4Box.Controls.Add(Me.Player4Punkte)
        Me.Player4Box.Controls.Add(Me.Player4Fortschritt)
        Me.Player4Box.Controls.Add(Me.Label12)
        Me.Player4Box.Controls.Add(Me.Player4Name)
        Me.Player4Box.Controls.Add(Me.Player4Item2)
        Me.Player4Box.Controls.Add(Me.Player4Item1)
        Me.Player4Box.Location = New System.Drawing.Point(525, 463)
        Me.Player4Box.Name = "Player4Box"
        Me.Player4Box.Size = New System.Drawing.Size(367, 140)
        Me.Player4Box.TabIndex = 8
        Me.Player4Box.TabStop = False
        '
        'Player4Schild
        '
        Me.Player4Schild.Image = My.Resources.Resources.schildtransparent
        Me.Player4Schild.Location = New System.Drawing.Point(190, 69)
        Me.Player4Schild.Name = "Player4Schild"
        Me.Player4Schild.Size = New System.Drawing.Size(36, 32)
        Me.Player4Schild.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Player4Schild.TabIndex = 25
        Me.Player4Schild.TabStop = False
        Me.Player4Schild.Visible = False
        '
        'Player4Zeit2
        '
        Me.Player4Zeit2.AutoSize = True
        Me.Player4Zeit2.Location = New System.Drawing.Point(307, 46)
        Me.Player4Zeit2.Name = "Player4Zeit2"
        Me.Player4Zeit2.Size = New System.Drawing.Size(13, 13)
        Me.Player4Zeit2.TabIndex = 23
        Me.Player4Zeit2.Text = "0"
        Me.Player4Zeit2.Visible = False
        '
        'Player4Zeit1
        '
        Me.Player4Zeit1.AutoSize = True
        Me.Player4Zeit1.Location = New System.Drawing.Point(307, 27)
        Me.Player4Zeit1.Name = "Player4Zeit1"
        Me.Player4Zeit1.Size = New System.Drawing.Size(19, 13)
        Me.Player4Zeit1.TabIndex = 22
        Me.Player4Zeit1.Text = "99"
        Me.Player4Zeit1.Visible = False
        '
        'T8
        '
        Me.T8.AutoSize = True
        Me.T8.BackColor = System.Drawing.Color.Black
        Me.T8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T8.ForeColor = System.Drawing.Color.White
        Me.T8.Location = New System.Drawing.Point(346, 117)
        Me.T8.Name = "T8"
        Me.T8.Size = New System.Drawing.Size(14, 13)
        Me.T8.TabIndex = 17
        Me.T8.Text = "L"
        '
        'Player4Kurze
        '
        Me.Player4Kurze.AutoSize = True
        Me.Player4Kurze.Location = New System.Drawing.Point(259, 43)
        Me.Player4Kurze.Name = "Player4Kurze"
        Me.Player4Kurze.Size = New System.Drawing.Size(13, 13)
        Me.Player4Kurze.TabIndex = 21
        Me.Player4Kurze.Text = "0"
        Me.Player4Kurze.Visible = False
        '
        'T7
        '
        Me.T7.AutoSize = True
        Me.T7.BackColor = System.Drawing.Color.Black
        Me.T7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T7.ForeColor = System.Drawing.Color.White
        Me.T7.Location = New System.Drawing.Point(278, 117)
        Me.T7.Name = "T7"
        Me.T7.Size = New System.Drawing.Size(15, 13)
        Me.T7.TabIndex = 17
        Me.T7.Text = "K"
        '
        'Player4Biere
        '
        Me.Player4Biere.AutoSize = True
        Me.Player4Biere.Location = New System.Drawing.Point(259, 26)
        Me.Player4Biere.Name = "Player4Biere"
        Me.Player4Biere.Size = New System.Drawing.Size(13, 13)
        Me.Player4Biere.TabIndex = 20
        Me.Player4Biere.Text = "0"
        Me.Player4Biere.Visible = False
        '
        'Player4Punkte
        '
        Me.Player4Punkte.BackColor = System.Drawing.Color.Black
        Me.Player4Punkte.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Player4Punkte.ForeColor = System.Drawing.Color.White
        Me.Player4Punkte.Location = New System.Drawing.Point(155, 24)
        Me.Player4Punkte.Name = "Player4Punkte"
        Me.Player4Punkte.Size = New System.Drawing.Size(71, 35)
        Me.Player4Punkte.TabIndex = 3
        Me.Player4Punkte.Text = "123"
        Me.Player4Punkte.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Player4Fortschritt
        '
        Me.Player4Fortschritt.BackColor = System.Drawing.Color.Green
        Me.Player4Fortschritt.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Player4Fortschritt.ForeColor = System.Drawing.Color.White
        Me.Player4Fortschritt.Location = New System.Drawing.Point(10, 16)
        Me.Player4Fortschritt.Name = "Player4Fortschritt"
        Me.Player4Fortschritt.Size = New System.Drawing.Size(51, 50)
        Me.Player4Fortschritt.TabIndex = 5
        Me.Player4Fortschritt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(10, 16)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(350, 50)
        Me.Label12.TabIndex = 4
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Player4Name
        '
        Me.Player4Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 32.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Player4Name.ForeColor = System.Drawing.Color.White
        Me.Player4Name.Location = New System.Drawing.Point(6, 69)
        Me.Player4Name.Name = "Player4Name"
        Me.Player4Name.Size = New System.Drawing.Size(204, 61)
        Me.Player4Name.TabIndex = 2
        Me.Player4Name.Text = "1234567"
        Me.Player4Name.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Player4Item2
        '
        Me.Player4Item2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Player4Item2.Location = New System.Drawing.Point(299, 69)
        Me.Player4Item2.Name = "Player4Item2"
        Me.Player4Item2.Size = New System.Drawing.Size(61, 61)
        Me.Player4Item2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Player4Item2.TabIndex = 1
        Me.Player4Item2.TabStop = False
        Me.Player4Item2.Tag = "0"
        '
        'Player4Item1
        '
        Me.Player4Item1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Player4Item1.Location = New System.Drawing.Point(232, 69)
        Me.Player4Item1.Name = "Player4Item1"
        Me.Player4Item1.Size = New System.Drawing.Size(61, 61)
        Me.Player4Item1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Player4Item1.TabIndex = 0
        Me.Player4Item1.TabStop = False
        Me.Player4Item1.Tag = "0"
        '
        'WuerfelBox
        '
        Me.WuerfelBox.Controls.Add(Me.E2)
        Me.WuerfelBox.Controls.Add(Me.E1)
        Me.WuerfelBox.Controls.Add(Me.E5)
        Me.WuerfelBox.Controls.Add(Me.E4)
        Me.WuerfelBox.Controls.Add(Me.E3)
        Me.WuerfelBox.Controls.Add(Me.a4)
        Me.WuerfelBox.Controls.Add(Me.a6)
        Me.WuerfelBox.Controls.Add(Me.a5)
        Me.WuerfelBox.Controls.Add(Me.a3)
        Me.WuerfelBox.Controls.Add(Me.a1)
        Me.WuerfelBox.Controls.Add(Me.a2)
        Me.WuerfelBox.Controls.Add(Me.w6)
        Me.WuerfelBox.Controls.Add(Me.w5)
        Me.WuerfelBox.Controls.Add(Me.w4)
        Me.WuerfelBox.Controls.Add(Me.w3)
        Me.WuerfelBox.Controls.Add(Me.w2)
        Me.WuerfelBox.Controls.Add(Me.w1)
        Me.WuerfelBox.Location = New System.Drawing.Point(27, 158)
        Me.WuerfelBox.Name = "WuerfelBox"
        Me.WuerfelBox.Size = New System.Drawing.Size(1079, 302)
        Me.WuerfelBox.TabIndex = 9
        Me.WuerfelBox.TabStop = False
        Me.WuerfelBox.Visible = False
        '
        'E2
        '
        Me.E2.Image = My.Resources.Resources.hakenweiß
        Me.E2.Location = New System.Drawing.Point(430, 17)
        Me.E2.Name = "E2"
        Me.E2.Size = New System.Drawing.Size(42, 44)
        Me.E2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.E2.TabIndex = 13
        Me.E2.TabStop = False
        Me.E2.Visible = False
        '
        'E1
        '
        Me.E1.Image = My.Resources.Resources.xweiß
        Me.E1.Location = New System.Drawing.Point(255, 17)
        Me.E1.Name = "E1"
        Me.E1.Size = New System.Drawing.Size(42, 44)
        Me.E1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.E1.TabIndex = 12
        Me.E1.TabStop = False
        '
        'E5
        '
        Me.E5.Image = My.Resources.Resources.hakenweiß
        Me.E5.Location = New System.Drawing.Point(966, 17)
        Me.E5.Name = "E5"
        Me.E5.Size = New System.Drawing.Size(42, 44)
        Me.E5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.E5.TabIndex = 16
        Me.E5.TabStop = False
        Me.E5.Visible = False
        '
        'E4
        '
        Me.E4.Image = My.Resources.Resources.hakenweiß
        Me.E4.Location = New System.Drawing.Point(787, 17)
        Me.E4.Name = "E4"
        Me.E4.Size = New System.Drawing.Size(42, 44)
        Me.E4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.E4.TabIndex = 15
        Me.E4.TabStop = False
        Me.E4.Visible = False
        '
        'E3
        '
        Me.E3.Image = My.Resources.Resources.hakenweiß
        Me.E3.Location = New System.Drawing.Point(608, 17)
        Me.E3.Name = "E3"
        Me.E3.Size = New System.Drawing.Size(42, 44)
        Me.E3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.E3.TabIndex = 14
        Me.E3.TabStop = False
        Me.E3.Visible = False
        '
        'a4
        '
        Me.a4.Image = My.Resources.Resources.AnzeigePunkte10
        Me.a4.Location = New System.Drawing.Point(543, 229)
        Me.a4.Name = "a4"
        Me.a4.Size = New System.Drawing.Size(170, 60)
        Me.a4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.a4.TabIndex = 11
        Me.a4.TabStop = False
        '
        'a6
        '
        Me.a6.Image = My.Resources.Resources.AnzeigePunkteItem
        Me.a6.Location = New System.Drawing.Point(898, 229)
        Me.a6.Name = "a6"
        Me.a6.Size = New System.Drawing.Size(170, 60)
        Me.a6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.a6.TabIndex = 10
        Me.a6.TabStop = False
        '
        'a5
        '
        Me.a5.Image = My.Resources.Resources.AnzeigePunkte
        Me.a5.Location = New System.Drawing.Point(720, 229)
        Me.a5.Name = "a5"
        Me.a5.Size = New System.Drawing.Size(170, 60)
        Me.a5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.a5.TabIndex = 9
        Me.a5.TabStop = False
        '
        'a3
        '
        Me.a3.Image = My.Resources.Resources.AnzeigeFragezeichen
        Me.a3.Location = New System.Drawing.Point(367, 229)
        Me.a3.Name = "a3"
        Me.a3.Size = New System.Drawing.Size(170, 60)
        Me.a3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.a3.TabIndex = 8
        Me.a3.TabStop = False
        '
        'a1
        '
        Me.a1.Image = My.Resources.Resources.Anzeige1Schnaps
        Me.a1.Location = New System.Drawing.Point(12, 229)
        Me.a1.Name = "a1"
        Me.a1.Size = New System.Drawing.Size(170, 60)
        Me.a1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.a1.TabIndex = 7
        Me.a1.TabStop = False
        '
        'a2
        '
        Me.a2.Image = My.Resources.Resources.Anzeige1Bier
        Me.a2.Location = New System.Drawing.Point(190, 229)
        Me.a2.Name = "a2"
        Me.a2.Size = New System.Drawing.Size(170, 60)
        Me.a2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.a2.TabIndex = 6
        Me.a2.TabStop = False
        '
        'w6
        '
        Me.w6.Image = My.Resources.Resources._1
        Me.w6.Location = New System.Drawing.Point(897, 67)
        Me.w6.Name = "w6"
        Me.w6.Size = New System.Drawing.Size(171, 161)
        Me.w6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.w6.TabIndex = 5
        Me.w6.TabStop = False
        '
        'w5
        '
        Me.w5.Image = My.Resources.Resources._1
        Me.w5.Location = New System.Drawing.Point(720, 67)
        Me.w5.Name = "w5"
        Me.w5.Size = New System.Drawing.Size(171, 161)
        Me.w5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.w5.TabIndex = 4
        Me.w5.TabStop = False
        '
        'w4
        '
        Me.w4.Image = My.Resources.Resources._1
        Me.w4.Location = New System.Drawing.Point(543, 67)
        Me.w4.Name = "w4"
        Me.w4.Size = New System.Drawing.Size(171, 161)
        Me.w4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.w4.TabIndex = 3
        Me.w4.TabStop = False
        '
        'w3
        '
        Me.w3.Image = My.Resources.Resources._1
        Me.w3.Location = New System.Drawing.Point(366, 67)
        Me.w3.Name = "w3"
        Me.w3.Size = New System.Drawing.Size(171, 161)
        Me.w3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.w3.TabIndex = 2
        Me.w3.TabStop = False
        '
        'w2
        '
        Me.w2.Image = My.Resources.Resources._1
        Me.w2.Location = New System.Drawing.Point(189, 67)
        Me.w2.Name = "w2"
        Me.w2.Size = New System.Drawing.Size(171, 161)
        Me.w2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.w2.TabIndex = 1
        Me.w2.TabStop = False
        '
        'w1
        '
        Me.w1.Image = My.Resources.Resources._1
        Me.w1.Location = New System.Drawing.Point(12, 67)
        Me.w1.Name = "w1"
        Me.w1.Size = New System.Drawing.Size(171, 161)
        Me.w1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.w1.TabIndex = 0
        Me.w1.TabStop = False
        '
        'HilfeHinweis
        '
        Me.HilfeHinweis.AutoSize = True
        Me.HilfeHinweis.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.HilfeHinweis.Location = New System.Drawing.Point(986, 567)
        Me.HilfeHinweis.Name = "HilfeHinweis"
        Me.HilfeHinweis.Size = New System.Drawing.Size(96, 13)
        Me.HilfeHinweis.TabIndex = 12
        Me.HilfeHinweis.Text = "Drücke ""i"" für Hilfe"
        '
        'Aktualisierer1000
        '
        Me.Aktualisierer1000.Enabled = True
        Me.Aktualisierer1000.Interval = 1000
        '
        'Ergebnis
        '
        Me.Ergebnis.Interval = 2200
        '
        'AnimationFarbwechsel
        '
        Me.AnimationFarbwechsel.Enabled = True
        '
        'Gewinnprüfer
        '
        Me.Gewinnprüfer.Enabled = True
        '
        'Klo
        '
        Me.Klo.Interval = 4000
        '
        'Belohnung
        '
        Me.Belohnung.Enabled = True
        Me.Belohnung.Interval = 1000
        '
        'AuswahlPfeil
        '
        Me.AuswahlPfeil.Location = New System.Drawing.Point(434, 2)
        Me.AuswahlPfeil.Name = "AuswahlPfeil"
        Me.AuswahlPfeil.Size = New System.Drawing.Size(120, 200)
        Me.AuswahlPfeil.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.AuswahlPfeil.TabIndex = 14
        Me.AuswahlPfeil.TabStop = False
        Me.AuswahlPfeil.Visible = False
        '
        'Zeit
        '
        Me.Zeit.Enabled = True
        Me.Zeit.Interval = 1000
        '
        'frm_Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1378, 669)
        Me.Controls.Add(Me.AuswahlPfeil)
        Me.Controls.Add(Me.HilfeHinweis)
        Me.Controls.Add(Me.WuerfelBox)
        Me.Controls.Add(Me.Player4Box)
        Me.Controls.Add(Me.Player3Box)
        Me.Controls.Add(Me.Player2Box)
        Me.Controls.Add(Me.Player1Box)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frm_Main"
        Me.Text = "0"
        Me.TransparencyKey = System.Drawing.Color.Pink
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Player1Box.ResumeLayout(False)
        Me.Player1Box.PerformLayout()
        CType(Me.Player1Joker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Player1Schild, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Player1Item2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Player1Item1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Player2Box.ResumeLayout(False)
        Me.Player2Box.PerformLayout()
        CType(Me.Player2Schild, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Player2Item2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Player2Item1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Player3Box.ResumeLayout(False)
        Me.Player3Box.PerformLayout()
        CType(Me.Player3Schild, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Player3Item2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Player3Item1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Player4Box.ResumeLayout(False)
        Me.Player4Box.PerformLayout()
        CType(Me.Player4Schild, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Player4Item2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Player4Item1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WuerfelBox.ResumeLayout(False)
        Me.WuerfelBox.PerformLayout()
        CType(Me.E2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.E1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.E5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.E4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.E3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.w6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.w5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.w4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.w3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.w2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.w1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AuswahlPfeil, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Player1Box As System.Windows.Forms.GroupBox
    Friend WithEvents Player1Item1 As System.Windows.Forms.PictureBox
    Friend WithEvents Player1Item2 As System.Windows.Forms.PictureBox
    Friend WithEvents Player1Name As System.Windows.Forms.Label
    Friend WithEvents Player1Punkte As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Player1Fortschritt As System.Windows.Forms.Label
    Friend WithEvents Player2Box As System.Windows.Forms.GroupBox
    Friend WithEvents Player2Punkte As System.Windows.Forms.Label
    Friend WithEvents Player2Fortschritt As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Player2Name As System.Windows.Forms.Label
    Friend WithEvents Player2Item2 As System.Windows.Forms.PictureBox
    Friend WithEvents Player2Item1 As System.Windows.Forms.PictureBox
    Friend WithEvents Player3Box As System.Windows.Forms.GroupBox
    Friend WithEvents Player3Punkte As System.Windows.Forms.Label
    Friend WithEvents Player3Fortschritt As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Player3Name As System.Windows.Forms.Label
    Friend WithEvents Player3Item2 As System.Windows.Forms.PictureBox
    Friend WithEvents Player3Item1 As System.Windows.Forms.PictureBox
    Friend WithEvents Player4Box As System.Windows.Forms.GroupBox
    Friend WithEvents Player4Punkte As System.Windows.Forms.Label
    Friend WithEvents Player4Fortschritt As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Player4Name As System.Windows.Forms.Label
    Friend WithEvents Player4Item2 As System.Windows.Forms.PictureBox
    Friend WithEvents Player4Item1 As System.Windows.Forms.PictureBox
    Friend WithEvents WuerfelBox As System.Windows.Forms.GroupBox
    Friend WithEvents w1 As System.Windows.Forms.PictureBox
    Friend WithEvents w5 As System.Windows.Forms.PictureBox
    Friend WithEvents w4 As System.Windows.Forms.PictureBox
    Friend WithEvents w3 As System.Windows.Forms.PictureBox
    Friend WithEvents w2 As System.Windows.Forms.PictureBox
    Friend WithEvents Wuerfelanimation As System.Windows.Forms.Timer
    Friend WithEvents w6 As System.Windows.Forms.PictureBox
    Friend WithEvents HilfeHinweis As System.Windows.Forms.Label
    Friend WithEvents AuswahlPfeil As System.Windows.Forms.PictureBox
    Friend WithEvents Aktualisierer1000 As System.Windows.Forms.Timer
    Friend WithEvents a2 As System.Windows.Forms.PictureBox
    Friend WithEvents a6 As System.Windows.Forms.PictureBox
    Friend WithEvents a5 As System.Windows.Forms.PictureBox
    Friend WithEvents a3 As System.Windows.Forms.PictureBox
    Friend WithEvents a1 As System.Windows.Forms.PictureBox
    Friend WithEvents a4 As System.Windows.Forms.PictureBox
    Friend WithEvents Ergebnis As System.Windows.Forms.Timer
    Friend WithEvents AnimationFarbwechsel As System.Windows.Forms.Timer
    Friend WithEvents T1 As System.Windows.Forms.Label
    Friend WithEvents T2 As System.Windows.Forms.Label
    Friend WithEvents T4 As System.Windows.Forms.Label
    Friend WithEvents T3 As System.Windows.Forms.Label
    Friend WithEvents T5 As System.Windows.Forms.Label
    Friend WithEvents T7 As System.Windows.Forms.Label
    Friend WithEvents T6 As System.Windows.Forms.Label
    Friend WithEvents T8 As System.Windows.Forms.Label
    Friend WithEvents E1 As System.Windows.Forms.PictureBox
    Friend WithEvents E5 As System.Windows.Forms.PictureBox
    Friend WithEvents E4 As System.Windows.Forms.PictureBox
    Friend WithEvents E3 As System.Windows.Forms.PictureBox
    Friend WithEvents E2 As System.Windows.Forms.PictureBox
    Friend WithEvents Player1Kurze As System.Windows.Forms.Label
    Friend WithEvents Player1Biere As System.Windows.Forms.Label
    Friend WithEvents Player1Zeit1 As System.Windows.Forms.Label
    Friend WithEvents Player1Zeit2 As System.Windows.Forms.Label
    Friend WithEvents Player2Zeit2 As System.Windows.Forms.Label
    Friend WithEvents Player2Zeit1 As System.Windows.Forms.Label
    Friend WithEvents Player2Kurze As System.Windows.Forms.Label
    Friend WithEvents Player2Biere As System.Windows.Forms.Label
    Friend WithEvents Player3Zeit2 As System.Windows.Forms.Label
    Friend WithEvents Player3Zeit1 As System.Windows.Forms.Label
    Friend WithEvents Player3Kurze As System.Windows.Forms.Label
    Friend WithEvents Player3Biere As System.Windows.Forms.Label
    Friend WithEvents Player4Zeit2 As System.Windows.Forms.Label
    Friend WithEvents Player4Zeit1 As System.Windows.Forms.Label
    Friend WithEvents Player4Kurze As System.Windows.Forms.Label
    Friend WithEvents Player4Biere As System.Windows.Forms.Label
    Friend WithEvents Gewinnprüfer As System.Windows.Forms.Timer
    Friend WithEvents Klo As System.Windows.Forms.Timer
    Friend WithEvents Player1Schild As System.Windows.Forms.PictureBox
    Friend WithEvents Player2Schild As System.Windows.Forms.PictureBox
    Friend WithEvents Player3Schild As System.Windows.Forms.PictureBox
    Friend WithEvents Player4Schild As System.Windows.Forms.PictureBox
    Friend WithEvents Player1Joker As System.Windows.Forms.PictureBox
    Friend WithEvents Pfeilani1 As System.Windows.Forms.Timer
    Friend WithEvents Pfeilani2 As System.Windows.Forms.Timer
    Friend WithEvents Belohnung As System.Windows.Forms.Timer
    Friend WithEvents Zeit As System.Windows.Forms.Timer

End Class
