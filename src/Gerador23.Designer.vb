<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Gerador23
    Inherits Gerador

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New Label()
        Me.TextBox2 = New TextBox()
        Me.Label2 = New Label()
        Me.NumericUpDown1 = New NumericUpDown()
        Me.Label3 = New Label()
        Me.NumericUpDown2 = New NumericUpDown()
        Me.ComboBox1 = New ComboBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New Point(12, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Arquivo"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Point(90, 12)
        Me.TextBox2.Name = "TextBox2"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New Point(12, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Matiz"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New Point(90, 38)
        Me.NumericUpDown1.Maximum = 360
        Me.NumericUpDown1.Name = "NumericUpDown1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New Point(12, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Opacidade"
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New Point(90, 64)
        Me.NumericUpDown2.Maximum = 255
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Value = 64
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList
        Me.ComboBox1.Items.AddRange(New Object() {"Normal", "Adição", "Subtração"})
        Me.ComboBox1.Location = New Point(12, 90)
        Me.ComboBox1.Name = "ComboBox1"
        '
        'Gerador23
        '
        Me.ClientSize = New Size(302, 226)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.NumericUpDown2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Name = "Gerador23"
        Me.Text = "Gráfico da Névoa"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents NumericUpDown1 As NumericUpDown
    Friend WithEvents Label3 As Label
    Friend WithEvents NumericUpDown2 As NumericUpDown
    Friend WithEvents ComboBox1 As ComboBox
End Class
