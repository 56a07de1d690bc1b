''' <summary>
''' Builds gain_item when Aumentar is checked, else lose_item, with NumericUpDown1 then
''' NumericUpDown2 as its two arguments.
''' </summary>
Public Class Gerador16

    Protected Overrides Function Gerar() As String
        ' Example: "$game_party.gain_item(1, 3)".
        Return "$game_party." & If(Aumentar.Checked, "gain", "lose") & "_item(" & NumericUpDown1.Value.ToString & _
            ", " & NumericUpDown2.Value.ToString & ")"
    End Function
End Class
