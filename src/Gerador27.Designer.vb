<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Gerador27
    Inherits Gerador

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ComboBox1 = New ComboBox()
        Me.Mostrar = New RadioButton()
        Me.Esconder = New RadioButton()
        Me.SuspendLayout()
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList
        Me.ComboBox1.Items.AddRange(New Object() {"Topo", "Meio", "Base"})
        Me.ComboBox1.Location = New Point(12, 12)
        Me.ComboBox1.Name = "ComboBox1"
        '
        'Mostrar
        '
        Me.Mostrar.Checked = True
        Me.Mostrar.Location = New Point(12, 39)
        Me.Mostrar.Name = "Mostrar"
        Me.Mostrar.Text = "Mostrar janela"
        '
        'Esconder
        '
        Me.Esconder.Location = New Point(120, 39)
        Me.Esconder.Name = "Esconder"
        Me.Esconder.Size = New Size(120, 24)
        Me.Esconder.Text = "Esconder janela"
        '
        'Gerador27
        '
        Me.ClientSize = New Size(302, 178)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Mostrar)
        Me.Controls.Add(Me.Esconder)
        Me.Name = "Gerador27"
        Me.Text = "Posição da Mensagem"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents Mostrar As RadioButton
    Friend WithEvents Esconder As RadioButton
End Class
