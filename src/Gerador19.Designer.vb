<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Gerador19
    Inherits Gerador

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New Label()
        Me.TextBox2 = New TextBox()
        Me.Label2 = New Label()
        Me.TextBox3 = New TextBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New Point(12, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Nome"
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
        Me.Label2.Text = "Imagem"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Point(90, 38)
        Me.TextBox3.Name = "TextBox3"
        '
        'Gerador19
        '
        Me.ClientSize = New Size(302, 173)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox3)
        Me.Name = "Gerador19"
        Me.Text = "Mudar Imagem"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents TextBox3 As TextBox
End Class
