Public Class Gerador3

    Protected Overrides Function Gerar() As String
        ' Example: switch 1 turned on gives "$game_switches[1] = true", then the map refresh.
        Return "$game_switches[" & NumericUpDown1.Value.ToString & "] = " & If(Ligar.Checked, "true", "false") & _
            ControlChars.CrLf & "$game_map.need_refresh = true"
    End Function
End Class
