<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Gerador21
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New Label()
        Me.Button1 = New Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New Point(12, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Gerador de Scripts"
        '
        'Button1
        '
        Me.Button1.Location = New Point(12, 40)
        Me.Button1.Name = "Button1"
        Me.Button1.Text = "OK"
        '
        'Gerador21
        '
        Me.ClientSize = New Size(200, 75)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Name = "Gerador21"
        Me.Text = "Sobre"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents Button1 As Button
End Class
