Public Class Gerador27

    Protected Overrides Function Gerar() As String
        ' Example: Base (index 2), window hidden gives "message_position = 2", "message_frame = 1".
        Return "$game_system.message_position = " & ComboBox1.SelectedIndex.ToString & ControlChars.CrLf & _
            "$game_system.message_frame = " & If(Mostrar.Checked, "0", "1")
    End Function

    Private Sub Gerador27_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A DropDownList starts with no selection, so this keeps the position from being -1.
        ComboBox1.SelectedIndex = 0
    End Sub
End Class
