<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Gerador31
    Inherits Gerador

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New Label()
        Me.NumericUpDown1 = New NumericUpDown()
        Me.NumericUpDown2 = New NumericUpDown()
        Me.NumericUpDown3 = New NumericUpDown()
        Me.NumericUpDown4 = New NumericUpDown()
        Me.NumericUpDown5 = New NumericUpDown()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Vermelho, verde, azul, cinza e duração"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New Point(12, 30)
        Me.NumericUpDown1.Maximum = 255
        Me.NumericUpDown1.Minimum = -255
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New Size(52, 20)
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New Point(68, 30)
        Me.NumericUpDown2.Maximum = 255
        Me.NumericUpDown2.Minimum = -255
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New Size(52, 20)
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Location = New Point(124, 30)
        Me.NumericUpDown3.Maximum = 255
        Me.NumericUpDown3.Minimum = -255
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New Size(52, 20)
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.Location = New Point(180, 30)
        Me.NumericUpDown4.Maximum = 255
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New Size(52, 20)
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.Location = New Point(236, 30)
        Me.NumericUpDown5.Maximum = 200
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New Size(52, 20)
        Me.NumericUpDown5.Value = 20
        '
        'Gerador31
        '
        Me.ClientSize = New Size(302, 165)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.NumericUpDown2)
        Me.Controls.Add(Me.NumericUpDown3)
        Me.Controls.Add(Me.NumericUpDown4)
        Me.Controls.Add(Me.NumericUpDown5)
        Me.Name = "Gerador31"
        Me.Text = "Mudar Tonalidade da Tela"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents NumericUpDown1 As NumericUpDown
    Friend WithEvents NumericUpDown2 As NumericUpDown
    Friend WithEvents NumericUpDown3 As NumericUpDown
    Friend WithEvents NumericUpDown4 As NumericUpDown
    Friend WithEvents NumericUpDown5 As NumericUpDown
End Class
