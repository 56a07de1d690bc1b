<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Gerador16
    Inherits Gerador

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label2 = New Label()
        Me.Label1 = New Label()
        Me.NumericUpDown1 = New NumericUpDown()
        Me.Aumentar = New RadioButton()
        Me.Diminuir = New RadioButton()
        Me.NumericUpDown2 = New NumericUpDown()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New Point(12, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Id do item"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New Point(90, 12)
        Me.NumericUpDown1.Maximum = 999
        Me.NumericUpDown1.Minimum = 1
        Me.NumericUpDown1.Name = "NumericUpDown1"
        '
        'Aumentar
        '
        Me.Aumentar.Checked = True
        Me.Aumentar.Location = New Point(12, 38)
        Me.Aumentar.Name = "Aumentar"
        Me.Aumentar.Text = "Aumentar"
        '
        'Diminuir
        '
        Me.Diminuir.Location = New Point(120, 38)
        Me.Diminuir.Name = "Diminuir"
        Me.Diminuir.Text = "Diminuir"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New Point(12, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Quantidade"
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New Point(90, 66)
        Me.NumericUpDown2.Maximum = 99
        Me.NumericUpDown2.Minimum = 1
        Me.NumericUpDown2.Name = "NumericUpDown2"
        '
        'Gerador16
        '
        Me.ClientSize = New Size(302, 203)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.Aumentar)
        Me.Controls.Add(Me.Diminuir)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.NumericUpDown2)
        Me.Name = "Gerador16"
        Me.Text = "Mudar Itens"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents NumericUpDown1 As NumericUpDown
    Friend WithEvents Aumentar As RadioButton
    Friend WithEvents Diminuir As RadioButton
    Friend WithEvents Label2 As Label
    Friend WithEvents NumericUpDown2 As NumericUpDown
End Class
