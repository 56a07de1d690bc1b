''' <summary>
''' Builds gain_gold when Aumentar is checked, else lose_gold, with the amount in NumericUpDown1.
''' </summary>
Public Class Gerador15

    Protected Overrides Function Gerar() As String
        ' Example: "$game_party.gain_gold(100)".
        Return "$game_party." & If(Aumentar.Checked, "gain", "lose") & "_gold(" & NumericUpDown1.Value.ToString & ")"
    End Function
End Class
