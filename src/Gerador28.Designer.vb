<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Gerador28
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label3 = New Label()
        Me.ComboBox1 = New ComboBox()
        Me.Label1 = New Label()
        Me.TextBox2 = New TextBox()
        Me.Label2 = New Label()
        Me.TextBox3 = New TextBox()
        Me.Button1 = New Button()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New Point(12, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Atalho"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList
        Me.ComboBox1.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.ComboBox1.Location = New Point(60, 12)
        Me.ComboBox1.Name = "ComboBox1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New Point(12, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Nome"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Point(60, 39)
        Me.TextBox2.Name = "TextBox2"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New Point(12, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Código"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Point(60, 65)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Size(230, 100)
        '
        'Button1
        '
        Me.Button1.Location = New Point(215, 171)
        Me.Button1.Name = "Button1"
        Me.Button1.Text = "Salvar"
        '
        'Gerador28
        '
        Me.ClientSize = New Size(302, 206)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Button1)
        Me.Name = "Gerador28"
        Me.Text = "Configurar Atalhos"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As Label
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents Button1 As Button
End Class
