<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Gerador13
    Inherits Gerador

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.NumericUpDown1 = New NumericUpDown()
        Me.SuspendLayout()
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New Point(12, 12)
        Me.NumericUpDown1.Maximum = 999
        Me.NumericUpDown1.Minimum = 1
        Me.NumericUpDown1.Name = "NumericUpDown1"
        '
        'Gerador13
        '
        Me.ClientSize = New Size(302, 147)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Name = "Gerador13"
        Me.Text = "Executar Animação de Batalha"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NumericUpDown1 As NumericUpDown
End Class
