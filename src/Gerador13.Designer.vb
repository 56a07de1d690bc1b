<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Gerador13
    Inherits Gerador

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New Label()
        Me.NumericUpDown1 = New NumericUpDown()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New Point(12, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Id da animação"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New Point(130, 12)
        Me.NumericUpDown1.Maximum = 999
        Me.NumericUpDown1.Minimum = 1
        Me.NumericUpDown1.Name = "NumericUpDown1"
        '
        'Gerador13
        '
        Me.ClientSize = New Size(302, 147)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Name = "Gerador13"
        Me.Text = "Executar Animação de Batalha"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents NumericUpDown1 As NumericUpDown
End Class
