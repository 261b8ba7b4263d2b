<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Hinweis2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Hinweis2))
        Me.Hinweistext = New System.Windows.Forms.Label
        Me.Hinweistext2 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Hinweisbild = New System.Windows.Forms.PictureBox
        Me.GroupBox1.SuspendLayout()
        CType(Me.Hinweisbild, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Hinweistext
        '
        Me.Hinweistext.BackColor = System.Drawing.Color.Black
        Me.Hinweistext.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hinweistext.ForeColor = System.Drawing.Color.White
        Me.Hinweistext.Location = New System.Drawing.Point(15, 119)
        Me.Hinweistext.Name = "Hinweistext"
        Me.Hinweistext.Size = New System.Drawing.Size(547, 63)
        Me.Hinweistext.TabIndex = 4
        Me.Hinweistext.Text = "Spieler 1 beginnt!"
        Me.Hinweistext.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Hinweistext2
        '
        Me.Hinweistext2.BackColor = System.Drawing.Color.Black
        Me.Hinweistext2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hinweistext2.ForeColor = System.Drawing.Color.White
        Me.Hinweistext2.Location = New System.Drawing.Point(15, 181)
        Me.Hinweistext2.Name = "Hinweistext2"
        Me.Hinweistext2.Size = New System.Drawing.Size(547, 25)
        Me.Hinweistext2.TabIndex = 5
        Me.Hinweistext2.Text = "(weiter mit Entertaste)"
        Me.Hinweistext2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Black
        Me.GroupBox1.Controls.Add(Me.Hinweisbild)
        Me.GroupBox1.Controls.Add(Me.Hinweistext2)
        Me.GroupBox1.Controls.Add(Me.Hinweistext)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(574, 211)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        '
        'Hinweisbild
        '
        Me.Hinweisbild.Image = CType(resources.GetObject("Hinweisbild.Image"), System.Drawing.Image)
        Me.Hinweisbild.Location = New System.Drawing.Point(125, 19)
        Me.Hinweisbild.Name = "Hinweisbild"
        Me.Hinweisbild.Size = New System.Drawing.Size(333, 98)
        Me.Hinweisbild.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Hinweisbild.TabIndex = 0
        Me.Hinweisbild.TabStop = False
        '
        'frm_Hinweis2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(588, 230)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frm_Hinweis2"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Hinweis1"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.Hinweisbild, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Hinweisbild As System.Windows.Forms.PictureBox
    Friend WithEvents Hinweistext As System.Windows.Forms.Label
    Friend WithEvents Hinweistext2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
End Class
