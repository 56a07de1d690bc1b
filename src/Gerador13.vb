''' <summary>
''' Builds a snippet setting the player's animation id from NumericUpDown1.
''' </summary>
Public Class Gerador13

    Protected Overrides Function Gerar() As String
        ' Example: "$game_player.animation_id = 7".
        Return "$game_player.animation_id = " & NumericUpDown1.Value.ToString
    End Function
End Class
