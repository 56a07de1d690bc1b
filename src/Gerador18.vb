Public Class Gerador18

    Protected Overrides Function Gerar() As String
        ' Example: name "luz" gives "@luz = Sprite.new", then its bitmap, x and y.
        Dim nome As String = "@" & TextBox2.Text
        Return nome & " = Sprite.new" & ControlChars.CrLf & _
            nome & ".bitmap = RPG::Cache.picture(""" & TextBox3.Text & """)" & ControlChars.CrLf & _
            nome & ".x = " & NumericUpDown1.Value.ToString & ControlChars.CrLf & nome & ".y = " & NumericUpDown2.Value.ToString
    End Function
End Class
