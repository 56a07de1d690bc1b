Public Class Gerador23

    Protected Overrides Function Gerar() As String
        ' Example: "001-Fog01" gives its name line, then hue, opacity and blend (Normal, index 0).
        Return "$game_map.fog_name = """ & TextBox2.Text & """" & ControlChars.CrLf & _
            "$game_map.fog_hue = " & NumericUpDown1.Value.ToString & ControlChars.CrLf & _
            "$game_map.fog_opacity = " & NumericUpDown2.Value.ToString & ControlChars.CrLf & _
            "$game_map.fog_blend_type = " & ComboBox1.SelectedIndex.ToString
    End Function

    Private Sub Gerador23_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A DropDownList starts with no selection, so this keeps the blend type from being -1.
        ComboBox1.SelectedIndex = 0
    End Sub
End Class
