Public Class Gerador5

    Protected Overrides Function Gerar() As String
        ' Example: Baixo, index 1, gives direction 2 (the index times 2).
        Return "$game_temp.player_transferring = true" & ControlChars.CrLf & _
            "$game_temp.player_new_map_id = " & NumericUpDown1.Value.ToString & ControlChars.CrLf & _
            "$game_temp.player_new_x = " & NumericUpDown2.Value.ToString & ControlChars.CrLf & _
            "$game_temp.player_new_y = " & NumericUpDown3.Value.ToString & ControlChars.CrLf & _
            "$game_temp.player_new_direction = " & (ComboBox1.SelectedIndex * 2).ToString
    End Function

    Private Sub Gerador5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A DropDownList starts with no selection, so this keeps the direction from being empty.
        ComboBox1.SelectedIndex = 0
    End Sub
End Class
