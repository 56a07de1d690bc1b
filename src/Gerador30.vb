''' <summary>
''' Builds a start_flash call: the first four boxes, in order, make the Color, and NumericUpDown5
''' gives the last argument, the duration.
''' </summary>
Public Class Gerador30

    Protected Overrides Function Gerar() As String
        ' Example: "$game_screen.start_flash(Color.new(255, 255, 255, 255), 20)", white for 20 frames.
        Return "$game_screen.start_flash(Color.new(" & NumericUpDown1.Value.ToString & ", " & NumericUpDown2.Value.ToString & _
            ", " & NumericUpDown3.Value.ToString & ", " & NumericUpDown4.Value.ToString & "), " & NumericUpDown5.Value.ToString & ")"
    End Function
End Class
