''' <summary>
''' Builds a recover_all snippet, for every party actor when Grupo is checked, else for the actor
''' numbered NumericUpDown1.
''' </summary>
Public Class Gerador12

    Protected Overrides Function Gerar() As String
        ' Example: "$game_actors[2].recover_all".
        Return If(Grupo.Checked, "$game_party.actors.each { |actor| actor.recover_all }", _
            "$game_actors[" & NumericUpDown1.Value.ToString & "].recover_all")
    End Function
End Class
