Public Class Gerador24

    Protected Overrides Function Gerar() As String
        ' Example: Desativar gives "$game_system.menu_disabled = true".
        Return "$game_system.menu_disabled = " & If(Desativar.Checked, "true", "false")
    End Function
End Class
