<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Gerador11
    Inherits Gerador

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ComboBox1 = New ComboBox()
        Me.Label1 = New Label()
        Me.TextBox2 = New TextBox()
        Me.Label2 = New Label()
        Me.NumericUpDown1 = New NumericUpDown()
        Me.Label3 = New Label()
        Me.NumericUpDown2 = New NumericUpDown()
        Me.SuspendLayout()
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList
        Me.ComboBox1.Items.AddRange(New Object() {"BGM", "BGS", "ME", "SE"})
        Me.ComboBox1.Location = New Point(12, 12)
        Me.ComboBox1.Name = "ComboBox1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New Point(140, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Arquivo"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Point(190, 12)
        Me.TextBox2.Name = "TextBox2"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New Point(12, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Volume"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New Point(64, 42)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Value = 100
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New Point(12, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Tom"
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New Point(64, 68)
        Me.NumericUpDown2.Maximum = 150
        Me.NumericUpDown2.Minimum = 50
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Value = 100
        '
        'Gerador11
        '
        Me.ClientSize = New Size(302, 203)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.NumericUpDown2)
        Me.Name = "Gerador11"
        Me.Text = "Tocar Som"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents NumericUpDown1 As NumericUpDown
    Friend WithEvents Label3 As Label
    Friend WithEvents NumericUpDown2 As NumericUpDown
End Class
