<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Gerador9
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
        Me.Label1.Location = New Point(12, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Evento, X, Y"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New Point(90, 12)
        Me.NumericUpDown1.Maximum = 999
        Me.NumericUpDown1.Minimum = 1
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New Size(62, 20)
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New Point(156, 12)
        Me.NumericUpDown2.Maximum = 999
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New Size(62, 20)
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Location = New Point(222, 12)
        Me.NumericUpDown3.Maximum = 999
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New Size(62, 20)
        '
        'Gerador9
        '
        Me.ClientSize = New Size(302, 147)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.NumericUpDown2)
        Me.Controls.Add(Me.NumericUpDown3)
        Me.Name = "Gerador9"
        Me.Text = "Mover Evento"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents NumericUpDown1 As NumericUpDown
    Friend WithEvents NumericUpDown2 As NumericUpDown
    Friend WithEvents NumericUpDown3 As NumericUpDown
End Class
