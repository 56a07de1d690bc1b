''' <summary>
''' Builds learn_skill, or forget_skill when Aprender is unchecked, for actor NumericUpDown1 with
''' the id in NumericUpDown2.
''' </summary>
Public Class Gerador8

    Protected Overrides Function Gerar() As String
        ' Example: "$game_actors[1].learn_skill(5)".
        Return "$game_actors[" & NumericUpDown1.Value.ToString & "]." & If(Aprender.Checked, "learn", "forget") & _
            "_skill(" & NumericUpDown2.Value.ToString & ")"
    End Function
End Class
