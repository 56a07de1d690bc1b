<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Gerador12
    Inherits Gerador

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Grupo = New RadioButton()
        Me.Herói = New RadioButton()
        Me.NumericUpDown1 = New NumericUpDown()
        Me.SuspendLayout()
        '
        'Grupo
        '
        Me.Grupo.Checked = True
        Me.Grupo.Location = New Point(12, 12)
        Me.Grupo.Name = "Grupo"
        Me.Grupo.Text = "Grupo inteiro"
        '
        'Herói
        '
        Me.Herói.Location = New Point(12, 38)
        Me.Herói.Name = "Herói"
        Me.Herói.Text = "Herói"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New Point(120, 40)
        Me.NumericUpDown1.Maximum = 999
        Me.NumericUpDown1.Minimum = 1
        Me.NumericUpDown1.Name = "NumericUpDown1"
        '
        'Gerador12
        '
        Me.ClientSize = New Size(302, 177)
        Me.Controls.Add(Me.Grupo)
        Me.Controls.Add(Me.Herói)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Name = "Gerador12"
        Me.Text = "Recuperar Tudo"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Grupo As RadioButton
    Friend WithEvents Herói As RadioButton
    Friend WithEvents NumericUpDown1 As NumericUpDown
End Class
