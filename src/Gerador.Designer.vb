<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Gerador
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Código = New GroupBox()
        Me.Button1 = New Button()
        Me.Button2 = New Button()
        Me.TextBox1 = New TextBox()
        Me.Código.SuspendLayout()
        Me.SuspendLayout()
        '
        'Código
        '
        Me.Código.Controls.Add(Me.Button1)
        Me.Código.Controls.Add(Me.Button2)
        Me.Código.Controls.Add(Me.TextBox1)
        Me.Código.Dock = DockStyle.Bottom
        Me.Código.Name = "Código"
        Me.Código.Size = New Size(302, 107)
        Me.Código.Text = "Código"
        '
        'Button1
        '
        Me.Button1.Location = New Point(69, 17)
        Me.Button1.Name = "Button1"
        Me.Button1.Text = "Gerar"
        '
        'Button2
        '
        Me.Button2.Enabled = False
        Me.Button2.Location = New Point(150, 17)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New Size(141, 23)
        Me.Button2.Text = "Adicionar ao script"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Point(69, 46)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = ScrollBars.Vertical
        Me.TextBox1.Size = New Size(222, 54)
        '
        'Gerador
        '
        Me.ClientSize = New Size(302, 304)
        Me.Controls.Add(Me.Código)
        Me.Name = "Gerador"
        Me.Código.ResumeLayout(False)
        Me.Código.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Código As GroupBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents TextBox1 As TextBox
End Class
