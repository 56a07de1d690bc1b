''' <summary>
''' Builds a start_shake call whose three arguments come, in order, from NumericUpDown1,
''' NumericUpDown2 and NumericUpDown3.
''' </summary>
Public Class Gerador20

    Protected Overrides Function Gerar() As String
        ' Example: force 5, speed 5, 20 frames give "$game_screen.start_shake(5, 5, 20)".
        Return "$game_screen.start_shake(" & NumericUpDown1.Value.ToString & ", " & NumericUpDown2.Value.ToString & _
            ", " & NumericUpDown3.Value.ToString & ")"
    End Function
End Class
