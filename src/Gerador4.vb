''' <summary>
''' Builds set_graphic for the actor numbered NumericUpDown1 with the two file names and two fixed 0
''' arguments, then a player refresh line.
''' </summary>
Public Class Gerador4

    Protected Overrides Function Gerar() As String
        ' Example: "$game_actors[1].set_graphic("a", 0, "b", 0)", then the refresh.
        Return "$game_actors[" & NumericUpDown1.Value.ToString & "].set_graphic(""" & TextBox2.Text & """, 0, """ & TextBox3.Text & _
            """, 0)" & ControlChars.CrLf & "$game_player.refresh"
    End Function
End Class
