<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class intro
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
        Me.Hinweistext = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Hinweistext
        '
        Me.Hinweistext.BackColor = System.Drawing.Color.Black
        Me.Hinweistext.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Hinweistext.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hinweistext.ForeColor = System.Drawing.Color.White
        Me.Hinweistext.Name = "Hinweistext"
        Me.Hinweistext.TabIndex = 0
        Me.Hinweistext.Text = "Das Spiel wird geladen ..."
        Me.Hinweistext.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'intro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(588, 230)
        Me.Controls.Add(Me.Hinweistext)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "intro"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "intro"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Hinweistext As System.Windows.Forms.Label
End Class
