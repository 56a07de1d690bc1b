''' <summary>
''' Builds a snippet that sets the common event id from NumericUpDown1.
''' </summary>
Public Class Gerador10

    Protected Overrides Function Gerar() As String
        ' Example: "$game_temp.common_event_id = 1".
        Return "$game_temp.common_event_id = " & NumericUpDown1.Value.ToString
    End Function
End Class
