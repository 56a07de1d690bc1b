''' <summary>
''' Builds a moveto call putting the event numbered NumericUpDown1 at x NumericUpDown2 and y
''' NumericUpDown3.
''' </summary>
Public Class Gerador9

    Protected Overrides Function Gerar() As String
        ' Example: "$game_map.events[1].moveto(10, 5)".
        Return "$game_map.events[" & NumericUpDown1.Value.ToString & "].moveto(" & NumericUpDown2.Value.ToString & _
            ", " & NumericUpDown3.Value.ToString & ")"
    End Function
End Class
