<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_quiz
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
        Me.Frage = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Antwort1 = New System.Windows.Forms.Label
        Me.Antwort2 = New System.Windows.Forms.Label
        Me.Antwort3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frage
        '
        Me.Frage.BackColor = System.Drawing.Color.Black
        Me.Frage.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frage.ForeColor = System.Drawing.Color.White
        Me.Frage.Location = New System.Drawing.Point(43, 46)
        Me.Frage.Name = "Frage"
        Me.Frage.Size = New System.Drawing.Size(541, 70)
        Me.Frage.TabIndex = 7
        Me.Frage.Text = "Spieler X muss einen Schnaps trinken"
        Me.Frage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(146, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(338, 32)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Quizfrage:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Antwort3)
        Me.GroupBox1.Controls.Add(Me.Antwort2)
        Me.GroupBox1.Controls.Add(Me.Antwort1)
        Me.GroupBox1.Controls.Add(Me.Frage)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(619, 345)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        '
        'Antwort1
        '
        Me.Antwort1.BackColor = System.Drawing.Color.Black
        Me.Antwort1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Antwort1.ForeColor = System.Drawing.Color.White
        Me.Antwort1.Location = New System.Drawing.Point(90, 136)
        Me.Antwort1.Name = "Antwort1"
        Me.Antwort1.Size = New System.Drawing.Size(489, 36)
        Me.Antwort1.TabIndex = 9
        Me.Antwort1.Text = "Antwort 1"
        Me.Antwort1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Antwort2
        '
        Me.Antwort2.BackColor = System.Drawing.Color.Black
        Me.Antwort2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Antwort2.ForeColor = System.Drawing.Color.White
        Me.Antwort2.Location = New System.Drawing.Point(90, 182)
        Me.Antwort2.Name = "Antwort2"
        Me.Antwort2.Size = New System.Drawing.Size(494, 36)
        Me.Antwort2.TabIndex = 10
        Me.Antwort2.Text = "Antwort 1"
        Me.Antwort2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Antwort3
        '
        Me.Antwort3.BackColor = System.Drawing.Color.Black
        Me.Antwort3.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Antwort3.ForeColor = System.Drawing.Color.White
        Me.Antwort3.Location = New System.Drawing.Point(90, 228)
        Me.Antwort3.Name = "Antwort3"
        Me.Antwort3.Size = New System.Drawing.Size(494, 36)
        Me.Antwort3.TabIndex = 11
        Me.Antwort3.Text = "Antwort 1"
        Me.Antwort3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Black
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(37, 136)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 36)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "A:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Black
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(37, 182)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 36)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "B:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Black
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(37, 228)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 36)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "C:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frm_quiz
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(625, 350)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frm_quiz"
        Me.ShowInTaskbar = False
        Me.Text = "frm_quiz"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Frage As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Antwort3 As System.Windows.Forms.Label
    Friend WithEvents Antwort2 As System.Windows.Forms.Label
    Friend WithEvents Antwort1 As System.Windows.Forms.Label
End Class
