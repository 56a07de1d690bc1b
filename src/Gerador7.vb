''' <summary>
''' Builds add_state, or remove_state when Adicionar is unchecked, for actor NumericUpDown1 with the
''' id in NumericUpDown2.
''' </summary>
Public Class Gerador7

    Protected Overrides Function Gerar() As String
        ' Example: "$game_actors[1].add_state(3)".
        Return "$game_actors[" & NumericUpDown1.Value.ToString & "]." & If(Adicionar.Checked, "add", "remove") & _
            "_state(" & NumericUpDown2.Value.ToString & ")"
    End Function
End Class
