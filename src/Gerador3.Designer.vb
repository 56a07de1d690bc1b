<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Gerador3
    Inherits Gerador

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New Label()
        Me.NumericUpDown1 = New NumericUpDown()
        Me.Ligar = New RadioButton()
        Me.Desligar = New RadioButton()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New Point(12, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Id do switch"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New Point(90, 12)
        Me.NumericUpDown1.Maximum = 5000
        Me.NumericUpDown1.Minimum = 1
        Me.NumericUpDown1.Name = "NumericUpDown1"
        '
        'Ligar
        '
        Me.Ligar.Checked = True
        Me.Ligar.Location = New Point(12, 40)
        Me.Ligar.Name = "Ligar"
        Me.Ligar.Text = "Ligar"
        '
        'Desligar
        '
        Me.Desligar.Location = New Point(120, 40)
        Me.Desligar.Name = "Desligar"
        Me.Desligar.Text = "Desligar"
        '
        'Gerador3
        '
        Me.ClientSize = New Size(302, 177)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.Ligar)
        Me.Controls.Add(Me.Desligar)
        Me.Name = "Gerador3"
        Me.Text = "Switches"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents NumericUpDown1 As NumericUpDown
    Friend WithEvents Ligar As RadioButton
    Friend WithEvents Desligar As RadioButton
End Class
