Public Class Gerador26

    Protected Overrides Function Gerar() As String
        ' Example: Desativar gives "$game_system.encounter_disabled = true".
        Return "$game_system.encounter_disabled = " & If(Desativar.Checked, "true", "false")
    End Function
End Class
