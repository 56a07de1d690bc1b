Public Class Gerador32

    Protected Overrides Function Gerar() As String
        ' Example: Chuva (index 1), force 5, 20 frames give "$game_screen.weather(1, 5, 20)".
        Return "$game_screen.weather(" & ComboBox1.SelectedIndex.ToString & ", " & NumericUpDown1.Value.ToString & _
            ", " & NumericUpDown2.Value.ToString & ")"
    End Function

    Private Sub Gerador32_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A DropDownList starts with no selection, so this keeps the weather type from being -1.
        ComboBox1.SelectedIndex = 0
    End Sub
End Class
