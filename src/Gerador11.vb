Public Class Gerador11

    Protected Overrides Function Gerar() As String
        ' Example: SE, "001-System01" gives Audio.se_play("Audio/SE/001-System01", 100, 100).
        Return "Audio." & ComboBox1.Text.ToLower & "_play(""Audio/" & ComboBox1.Text & "/" & TextBox2.Text & """, " & _
            NumericUpDown1.Value.ToString & ", " & NumericUpDown2.Value.ToString & ")"
    End Function

    Private Sub Gerador11_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A DropDownList starts with no selection, so this keeps the kind of sound from being empty.
        ComboBox1.SelectedIndex = 0
    End Sub
End Class
