Public Class Gerador29

    Protected Overrides Function Gerar() As String
        ' Example: "001-Grassland01" sets the map's battleback and the battle's.
        Return "$game_map.battleback_name = """ & TextBox2.Text & """" & ControlChars.CrLf & _
            "$game_temp.battleback_name = """ & TextBox2.Text & """"
    End Function
End Class
