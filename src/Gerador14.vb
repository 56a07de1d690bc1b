''' <summary>
''' Builds a snippet giving the event numbered NumericUpDown1 the animation id in NumericUpDown2.
''' </summary>
Public Class Gerador14

    Protected Overrides Function Gerar() As String
        ' Example: "$game_map.events[1].animation_id = 7".
        Return "$game_map.events[" & NumericUpDown1.Value.ToString & "].animation_id = " & NumericUpDown2.Value.ToString
    End Function
End Class
