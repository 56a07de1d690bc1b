<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Gerador7
    Inherits Gerador

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New Label()
        Me.NumericUpDown1 = New NumericUpDown()
        Me.Label2 = New Label()
        Me.NumericUpDown2 = New NumericUpDown()
        Me.Adicionar = New RadioButton()
        Me.Remover = New RadioButton()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New Point(12, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Id do herói"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New Point(90, 12)
        Me.NumericUpDown1.Maximum = 999
        Me.NumericUpDown1.Minimum = 1
        Me.NumericUpDown1.Name = "NumericUpDown1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New Point(12, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Id do status"
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New Point(90, 38)
        Me.NumericUpDown2.Maximum = 999
        Me.NumericUpDown2.Minimum = 1
        Me.NumericUpDown2.Name = "NumericUpDown2"
        '
        'Adicionar
        '
        Me.Adicionar.Checked = True
        Me.Adicionar.Location = New Point(12, 64)
        Me.Adicionar.Name = "Adicionar"
        Me.Adicionar.Text = "Adicionar"
        '
        'Remover
        '
        Me.Remover.Location = New Point(120, 64)
        Me.Remover.Name = "Remover"
        Me.Remover.Text = "Remover"
        '
        'Gerador7
        '
        Me.ClientSize = New Size(302, 203)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.NumericUpDown2)
        Me.Controls.Add(Me.Adicionar)
        Me.Controls.Add(Me.Remover)
        Me.Name = "Gerador7"
        Me.Text = "Mudar Status"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents NumericUpDown1 As NumericUpDown
    Friend WithEvents Label2 As Label
    Friend WithEvents NumericUpDown2 As NumericUpDown
    Friend WithEvents Adicionar As RadioButton
    Friend WithEvents Remover As RadioButton
End Class
