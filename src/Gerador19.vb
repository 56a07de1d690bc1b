Public Class Gerador19

    Protected Overrides Function Gerar() As String
        ' Example: name "luz" and image "sol" give "@luz.bitmap = RPG::Cache.picture("sol")".
        Return "@" & TextBox2.Text & ".bitmap = RPG::Cache.picture(""" & TextBox3.Text & """)"
    End Function
End Class
