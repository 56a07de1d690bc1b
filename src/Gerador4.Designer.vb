<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Gerador4
    Inherits Gerador

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New Label()
        Me.NumericUpDown1 = New NumericUpDown()
        Me.Label2 = New Label()
        Me.TextBox2 = New TextBox()
        Me.Label3 = New Label()
        Me.TextBox3 = New TextBox()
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
        Me.Label2.Text = "Gráfico"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Point(90, 38)
        Me.TextBox2.Name = "TextBox2"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New Point(12, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Batalhador"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Point(90, 64)
        Me.TextBox3.Name = "TextBox3"
        '
        'Gerador4
        '
        Me.ClientSize = New Size(302, 199)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox3)
        Me.Name = "Gerador4"
        Me.Text = "Mudar Gráfico"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents NumericUpDown1 As NumericUpDown
    Friend WithEvents Label2 As Label
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents TextBox3 As TextBox
End Class
