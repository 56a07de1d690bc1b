<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Gerador2
    Inherits Gerador

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New Label()
        Me.NumericUpDown1 = New NumericUpDown()
        Me.ComboBox1 = New ComboBox()
        Me.Constante = New RadioButton()
        Me.NumericUpDown2 = New NumericUpDown()
        Me.Variável = New RadioButton()
        Me.NumericUpDown3 = New NumericUpDown()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New Point(12, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Id da variável"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New Point(100, 12)
        Me.NumericUpDown1.Maximum = 5000
        Me.NumericUpDown1.Minimum = 1
        Me.NumericUpDown1.Name = "NumericUpDown1"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList
        Me.ComboBox1.Items.AddRange(New Object() {"=", "+=", "-=", "*=", "/=", "%="})
        Me.ComboBox1.Location = New Point(12, 40)
        Me.ComboBox1.Name = "ComboBox1"
        '
        'Constante
        '
        Me.Constante.Checked = True
        Me.Constante.Location = New Point(12, 66)
        Me.Constante.Name = "Constante"
        Me.Constante.Text = "Constante"
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New Point(120, 68)
        Me.NumericUpDown2.Maximum = 99999999
        Me.NumericUpDown2.Name = "NumericUpDown2"
        '
        'Variável
        '
        Me.Variável.Location = New Point(12, 90)
        Me.Variável.Name = "Variável"
        Me.Variável.Text = "Variável"
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Location = New Point(120, 92)
        Me.NumericUpDown3.Maximum = 5000
        Me.NumericUpDown3.Minimum = 1
        Me.NumericUpDown3.Name = "NumericUpDown3"
        '
        'Gerador2
        '
        Me.ClientSize = New Size(302, 229)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Constante)
        Me.Controls.Add(Me.NumericUpDown2)
        Me.Controls.Add(Me.Variável)
        Me.Controls.Add(Me.NumericUpDown3)
        Me.Name = "Gerador2"
        Me.Text = "Variáveis"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents NumericUpDown1 As NumericUpDown
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents Constante As RadioButton
    Friend WithEvents NumericUpDown2 As NumericUpDown
    Friend WithEvents Variável As RadioButton
    Friend WithEvents NumericUpDown3 As NumericUpDown
End Class
