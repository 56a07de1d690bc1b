Public Class Gerador25

    Protected Overrides Function Gerar() As String
        ' Example: Desativar gives "$game_system.save_disabled = true".
        Return "$game_system.save_disabled = " & If(Desativar.Checked, "true", "false")
    End Function
End Class
