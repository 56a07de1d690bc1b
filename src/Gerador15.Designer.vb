<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Gerador15
    Inherits Gerador

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New Label()
        Me.Aumentar = New RadioButton()
        Me.Diminuir = New RadioButton()
        Me.NumericUpDown1 = New NumericUpDown()
        Me.SuspendLayout()
        '
        'Aumentar
        '
        Me.Aumentar.Checked = True
        Me.Aumentar.Location = New Point(12, 12)
        Me.Aumentar.Name = "Aumentar"
        Me.Aumentar.Text = "Aumentar"
        '
        'Diminuir
        '
        Me.Diminuir.Location = New Point(120, 12)
        Me.Diminuir.Name = "Diminuir"
        Me.Diminuir.Text = "Diminuir"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New Point(12, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Quantia"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New Point(90, 40)
        Me.NumericUpDown1.Maximum = 9999999
        Me.NumericUpDown1.Name = "NumericUpDown1"
        '
        'Gerador15
        '
        Me.ClientSize = New Size(302, 175)
        Me.Controls.Add(Me.Aumentar)
        Me.Controls.Add(Me.Diminuir)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Name = "Gerador15"
        Me.Text = "Mudar Dinheiro"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Aumentar As RadioButton
    Friend WithEvents Diminuir As RadioButton
    Friend WithEvents Label1 As Label
    Friend WithEvents NumericUpDown1 As NumericUpDown
End Class
