<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Haftung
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Haftung))
        Me.Hinweistext = New System.Windows.Forms.Label
        Me.HftBox = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.HftBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'Hinweistext
        '
        Me.Hinweistext.BackColor = System.Drawing.Color.Black
        Me.Hinweistext.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hinweistext.ForeColor = System.Drawing.Color.White
        Me.Hinweistext.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Hinweistext.Location = New System.Drawing.Point(18, 25)
        Me.Hinweistext.Name = "Hinweistext"
        Me.Hinweistext.Size = New System.Drawing.Size(739, 63)
        Me.Hinweistext.TabIndex = 10
        Me.Hinweistext.Text = "Bitte trinken Sie verantwortungsvoll"
        Me.Hinweistext.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HftBox
        '
        Me.HftBox.Controls.Add(Me.Label1)
        Me.HftBox.Controls.Add(Me.Label11)
        Me.HftBox.Controls.Add(Me.Hinweistext)
        Me.HftBox.Location = New System.Drawing.Point(38, 169)
        Me.HftBox.Name = "HftBox"
        Me.HftBox.Size = New System.Drawing.Size(795, 262)
        Me.HftBox.TabIndex = 11
        Me.HftBox.TabStop = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1.Location = New System.Drawing.Point(683, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(25, 63)
        Me.Label1.TabIndex = 40
        Me.Label1.Text = "!"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(92, 88)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(585, 159)
        Me.Label11.TabIndex = 39
        Me.Label11.Text = resources.GetString("Label11.Text")
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frm_Haftung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(833, 594)
        Me.Controls.Add(Me.HftBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frm_Haftung"
        Me.ShowInTaskbar = False
        Me.Text = "frm_Haftung"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.HftBox.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Hinweistext As System.Windows.Forms.Label
    Friend WithEvents HftBox As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
