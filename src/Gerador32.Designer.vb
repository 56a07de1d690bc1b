<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Gerador32
    Inherits Gerador

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ComboBox1 = New ComboBox()
        Me.Label1 = New Label()
        Me.NumericUpDown1 = New NumericUpDown()
        Me.NumericUpDown2 = New NumericUpDown()
        Me.SuspendLayout()
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList
        Me.ComboBox1.Items.AddRange(New Object() {"Nenhum", "Chuva", "Tempestade", "Neve"})
        Me.ComboBox1.Location = New Point(12, 12)
        Me.ComboBox1.Name = "ComboBox1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New Point(12, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Força e duração"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New Point(12, 59)
        Me.NumericUpDown1.Maximum = 9
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New Size(74, 20)
        Me.NumericUpDown1.Value = 5
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New Point(92, 59)
        Me.NumericUpDown2.Maximum = 200
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New Size(74, 20)
        Me.NumericUpDown2.Value = 20
        '
        'Gerador32
        '
        Me.ClientSize = New Size(302, 194)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.NumericUpDown2)
        Me.Name = "Gerador32"
        Me.Text = "Mudar Clima"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents NumericUpDown1 As NumericUpDown
    Friend WithEvents NumericUpDown2 As NumericUpDown
End Class
