Public Class Gerador28

    Private Sub Gerador28_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A DropDownList starts with no selection, so this shows the first shortcut at once.
        ComboBox1.SelectedIndex = 0
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        TextBox2.Text = My.Settings("Atalho" & ComboBox1.Text)
        TextBox3.Text = My.Settings("Código" & ComboBox1.Text)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        My.Settings("Atalho" & ComboBox1.Text) = TextBox2.Text
        My.Settings("Código" & ComboBox1.Text) = TextBox3.Text
        ' Mono saves a setting left at its default as empty, so each one is set again first.
        For Each valor As Configuration.SettingsPropertyValue In My.Settings.PropertyValues
            valor.PropertyValue = valor.PropertyValue
        Next
        My.Settings.Save()
    End Sub
End Class
