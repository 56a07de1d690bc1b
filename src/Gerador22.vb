Public Class Gerador22

    Protected Overrides Function Gerar() As String
        ' Example: "001-Sky01" gives its name line, then the hue line.
        Return "$game_map.panorama_name = """ & TextBox2.Text & """" & ControlChars.CrLf & _
            "$game_map.panorama_hue = " & NumericUpDown1.Value.ToString
    End Function
End Class
