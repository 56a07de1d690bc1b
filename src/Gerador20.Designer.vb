<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Gerador20
    Inherits Gerador

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New Label()
        Me.NumericUpDown1 = New NumericUpDown()
        Me.NumericUpDown2 = New NumericUpDown()
        Me.NumericUpDown3 = New NumericUpDown()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Força, velocidade e duração"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New Point(12, 30)
        Me.NumericUpDown1.Maximum = 9
        Me.NumericUpDown1.Minimum = 1
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New Size(74, 20)
        Me.NumericUpDown1.Value = 5
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New Point(92, 30)
        Me.NumericUpDown2.Maximum = 9
        Me.NumericUpDown2.Minimum = 1
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New Size(74, 20)
        Me.NumericUpDown2.Value = 5
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Location = New Point(172, 30)
        Me.NumericUpDown3.Maximum = 200
        Me.NumericUpDown3.Minimum = 1
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New Size(74, 20)
        Me.NumericUpDown3.Value = 20
        '
        'Gerador20
        '
        Me.ClientSize = New Size(302, 165)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.NumericUpDown2)
        Me.Controls.Add(Me.NumericUpDown3)
        Me.Name = "Gerador20"
        Me.Text = "Efeito Tremor"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents NumericUpDown1 As NumericUpDown
    Friend WithEvents NumericUpDown2 As NumericUpDown
    Friend WithEvents NumericUpDown3 As NumericUpDown
End Class
