Public Class Gerador17

    Protected Overrides Function Gerar() As String
        ' Example: C, Apertar gives "if Input.trigger?(Input::C)", an empty line, "end".
        Return "if Input." & If(Apertar.Checked, "trigger?", If(Segurar.Checked, "press?", "repeat?")) & _
            "(Input::" & ComboBox1.Text & ")" & ControlChars.CrLf & ControlChars.CrLf & "end"
    End Function

    Private Sub Gerador17_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A DropDownList starts with no selection, so this keeps the key from being empty.
        ComboBox1.SelectedIndex = 0
    End Sub
End Class
