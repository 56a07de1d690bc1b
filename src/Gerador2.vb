Public Class Gerador2

    Protected Overrides Function Gerar() As String
        ' Example: 1, "+=", 50 gives "$game_variables[1] += 50", then the map refresh.
        Return "$game_variables[" & NumericUpDown1.Value.ToString & "] " & ComboBox1.Text & " " & _
            If(Constante.Checked, NumericUpDown2.Value.ToString, "$game_variables[" & NumericUpDown3.Value.ToString & "]") & _
            ControlChars.CrLf & "$game_map.need_refresh = true"
    End Function

    Private Sub Gerador2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A DropDownList starts with no selection, so this keeps the operator from being empty.
        ComboBox1.SelectedIndex = 0
    End Sub
End Class
