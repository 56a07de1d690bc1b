''' <summary>
''' Builds a start_tone_change call: the first four boxes, in order, make the Tone, and
''' NumericUpDown5 gives the duration; negative values pass through as typed.
''' </summary>
Public Class Gerador31

    Protected Overrides Function Gerar() As String
        ' Example: "$game_screen.start_tone_change(Tone.new(0, 0, 0, 0), 20)", the normal tone.
        Return "$game_screen.start_tone_change(Tone.new(" & NumericUpDown1.Value.ToString & ", " & NumericUpDown2.Value.ToString & _
            ", " & NumericUpDown3.Value.ToString & ", " & NumericUpDown4.Value.ToString & "), " & NumericUpDown5.Value.ToString & ")"
    End Function
End Class
