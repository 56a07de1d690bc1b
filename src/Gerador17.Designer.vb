<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Gerador17
    Inherits Gerador

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ComboBox1 = New ComboBox()
        Me.Apertar = New RadioButton()
        Me.Segurar = New RadioButton()
        Me.Repetir = New RadioButton()
        Me.SuspendLayout()
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList
        Me.ComboBox1.Items.AddRange(New Object() {"A", "B", "C", "X", "Y", "Z", "L", "R", "DOWN", "LEFT", "RIGHT", "UP", "SHIFT", "CTRL", "ALT", "F5", "F6", "F7", "F8", "F9"})
        Me.ComboBox1.Location = New Point(12, 12)
        Me.ComboBox1.Name = "ComboBox1"
        '
        'Apertar
        '
        Me.Apertar.Checked = True
        Me.Apertar.Location = New Point(150, 12)
        Me.Apertar.Name = "Apertar"
        Me.Apertar.Text = "Apertar"
        '
        'Segurar
        '
        Me.Segurar.Location = New Point(150, 36)
        Me.Segurar.Name = "Segurar"
        Me.Segurar.Text = "Segurar"
        '
        'Repetir
        '
        Me.Repetir.Location = New Point(150, 60)
        Me.Repetir.Name = "Repetir"
        Me.Repetir.Text = "Repetir"
        '
        'Gerador17
        '
        Me.ClientSize = New Size(302, 199)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Apertar)
        Me.Controls.Add(Me.Segurar)
        Me.Controls.Add(Me.Repetir)
        Me.Name = "Gerador17"
        Me.Text = "Apertar Tecla"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents Apertar As RadioButton
    Friend WithEvents Segurar As RadioButton
    Friend WithEvents Repetir As RadioButton
End Class
