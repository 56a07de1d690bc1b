<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Gerador24
    Inherits Gerador

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Desativar = New RadioButton()
        Me.Ativar = New RadioButton()
        Me.SuspendLayout()
        '
        'Desativar
        '
        Me.Desativar.Checked = True
        Me.Desativar.Location = New Point(12, 12)
        Me.Desativar.Name = "Desativar"
        Me.Desativar.Text = "Desativar"
        '
        'Ativar
        '
        Me.Ativar.Location = New Point(120, 12)
        Me.Ativar.Name = "Ativar"
        Me.Ativar.Text = "Ativar"
        '
        'Gerador24
        '
        Me.ClientSize = New Size(302, 151)
        Me.Controls.Add(Me.Desativar)
        Me.Controls.Add(Me.Ativar)
        Me.Name = "Gerador24"
        Me.Text = "Desativar Menu"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Desativar As RadioButton
    Friend WithEvents Ativar As RadioButton
End Class
